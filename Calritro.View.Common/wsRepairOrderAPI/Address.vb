' Holds one address as a set of independent properties, each reading and writing its own private
' field with no checks, conversion or computed values. Because it inherits ModelBase, every
' instance also carries the identity, audit, owner and status members declared there. ModelBase
' lists it with XmlInclude, so XmlSerializer recognises it where a ModelBase is expected, and
' Supplier refers to it through POAddress. Members left unset keep their type defaults: Nothing
' for strings and ReferenceData, False, 0, and Date.MinValue for DateSince.
Imports System
Imports System.Xml.Serialization
Namespace wsRepairOrderAPI
''' <summary>
''' Serializable lets the runtime serializer copy the private fields. XmlType puts the type in the
''' XML namespace shared by every class in this set, so changing it on one class alone would stop
''' that class matching the others. DebuggerStepThrough makes the debugger step over these
''' accessors.
''' </summary>
<Serializable(), _
 System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.6.1064.2"), _
 XmlType([Namespace]:="http://tempuri.org/"), _
 System.ComponentModel.DesignerCategory("code"), _
 DebuggerStepThrough()> _
Public Class Address
    Inherits ModelBase

    'Begin Private Variables
    Private _addressLine1 As String
    ''' <summary>
    ''' Named with a capital A, unlike its sibling fields; only AddressLine2 reads or writes it.
    ''' </summary>
    Private _AddressLine2 As String
    Private _addressLine3 As String
    Private _addressLine4 As String
    Private _addressLine5 As String
    Private _city As String
    Private _state As String
    Private _postCode As String
    Private _country As ReferenceData
    Private _isDefault As Boolean
    Private _dateSince As Date
    Private _durationFromInMonths As Integer
    Private _premisesType As ReferenceData
    Private _isUsedForCreditCheck As Boolean
    Private _addressSequence As Integer
    Private _fullAddress As String
    Private _houseName As String
    Private _consigneeName As String
    Private _customerId As Integer
    Private _contactId As Integer
    'END Private Variables

    <DebuggerNonUserCode()> _
    Public Sub New()
    End Sub

    'Begin Public Properties

#Region "Properties"

    Public Property AddressLine1() As String
        Get
            Return _addressLine1
        End Get
        Set(ByVal Value As String)
            _addressLine1 = Value
        End Set
    End Property

    Public Property AddressLine2() As String
        Get
            Return _AddressLine2
        End Get
        Set(ByVal Value As String)
            _AddressLine2 = Value
        End Set
    End Property

    Public Property AddressLine3() As String
        Get
            Return _addressLine3
        End Get
        Set(ByVal Value As String)
            _addressLine3 = Value
        End Set
    End Property

    Public Property AddressLine4() As String
        Get
            Return _addressLine4
        End Get
        Set(ByVal Value As String)
            _addressLine4 = Value
        End Set
    End Property

    Public Property AddressLine5() As String
        Get
            Return _addressLine5
        End Get
        Set(ByVal Value As String)
            _addressLine5 = Value
        End Set
    End Property

    Public Property City() As String
        Get
            Return _city
        End Get
        Set(ByVal Value As String)
            _city = Value
        End Set
    End Property

    Public Property State() As String
        Get
            Return _state
        End Get
        Set(ByVal Value As String)
            _state = Value
        End Set
    End Property

    Public Property PostCode() As String
        Get
            Return _postCode
        End Get
        Set(ByVal Value As String)
            _postCode = Value
        End Set
    End Property

    ''' <summary>
    ''' The setter stores the reference it receives, so later changes made to that ReferenceData
    ''' object are seen through this Address. Nothing is accepted, and XmlSerializer then omits the
    ''' element.
    ''' </summary>
    Public Property Country() As ReferenceData
        Get
            Return _country
        End Get
        Set(ByVal value As ReferenceData)
            _country = value
        End Set
    End Property

    Public Property IsDefault() As Boolean
        Get
            Return _isDefault
        End Get
        Set(ByVal value As Boolean)
            _isDefault = value
        End Set
    End Property

    ''' <summary>
    ''' DateSince is a value type, so an address that never had it set still holds Date.MinValue,
    ''' and XmlSerializer writes that date rather than leaving the element out.
    ''' </summary>
    Public Property DateSince() As Date
        Get
            Return _dateSince
        End Get
        Set(ByVal value As Date)
            _dateSince = value
        End Set
    End Property

    Public Property DurationFromInMonths() As Integer
        Get
            Return _durationFromInMonths
        End Get
        Set(ByVal value As Integer)
            _durationFromInMonths = value
        End Set
    End Property

    Public Property PremisesType() As ReferenceData
        Get
            Return _premisesType
        End Get
        Set(ByVal value As ReferenceData)
            _premisesType = value
        End Set
    End Property

    Public Property IsUsedForCreditCheck() As Boolean
        Get
            Return _isUsedForCreditCheck
        End Get
        Set(ByVal value As Boolean)
            _isUsedForCreditCheck = value
        End Set
    End Property

    Public Property AddressSequence() As Integer
        Get
            Return _addressSequence
        End Get
        Set(ByVal value As Integer)
            _addressSequence = value
        End Set
    End Property

    ''' <summary>
    ''' FullAddress is stored on its own and is not built from AddressLine1 to AddressLine5, City,
    ''' State or PostCode. Changing any of those leaves FullAddress as it was until it is set again.
    ''' </summary>
    Public Property FullAddress() As String
        Get
            Return _fullAddress
        End Get
        Set(ByVal value As String)
            _fullAddress = value
        End Set
    End Property

    Public Property HouseName() As String
        Get
            Return _houseName
        End Get
        Set(ByVal value As String)
            _houseName = value
        End Set
    End Property

    Public Property ConsigneeName() As String
        Get
            Return _consigneeName
        End Get
        Set(ByVal value As String)
            _consigneeName = value
        End Set
    End Property
    ''' <summary>
    ''' CustomerID and ContactID are plain Integers, separate from the Int64 OwnerID inherited from
    ''' ModelBase; nothing here keeps them in step.
    ''' </summary>
    Public Property CustomerID() As Integer
        Get
            Return _customerId
        End Get
        Set(ByVal value As Integer)
            _customerId = value
        End Set
    End Property
    Public Property ContactID() As Integer
        Get
            Return _contactId
        End Get
        Set(ByVal value As Integer)
            _contactId = value
        End Set
    End Property
#End Region
End Class
End Namespace
