' Holds a supplier's name, reference, purchase-order Address and default flag on top of the
' members inherited from ModelBase, each through a plain field accessor with no checks.
Imports System
Imports System.Xml.Serialization
Namespace wsRepairOrderAPI
<Serializable(), _
 System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.6.1064.2"), _
 DebuggerStepThrough(), _
 XmlType([Namespace]:="http://tempuri.org/"), _
 System.ComponentModel.DesignerCategory("code")> _
Public Class Supplier
    Inherits ModelBase

    'Begin Private Variables.

    Private _pOAddress As Address

    Private _supplierName As String

    Private _supplierReference As String

    Private _isDefault As Boolean

    'END Private Variables.

    <DebuggerNonUserCode()> _
    Public Sub New()
    End Sub

    'Begin Public Properties.

#Region "Properties"

    Public Property SupplierReference() As String
        Get
            Return _supplierReference
        End Get
        Set(ByVal Value As String)
            _supplierReference = Value
        End Set
    End Property

    Public Property SupplierName() As String
        Get
            Return _supplierName
        End Get
        Set(ByVal Value As String)
            _supplierName = Value
        End Set
    End Property

    ''' <summary>
    ''' Stores the Address reference it is given, so the supplier and any other holder of that
    ''' Address see the same changes. It is Nothing until set.
    ''' </summary>
    Public Property POAddress() As Address
        Get
            Return _pOAddress
        End Get
        Set(ByVal value As Address)
            _pOAddress = value
        End Set
    End Property

    ''' <summary>
    ''' The supplier's own default flag, separate from the IsDefault on its POAddress; setting one
    ''' leaves the other unchanged.
    ''' </summary>
    Public Property IsDefault() As Boolean
        Get
            Return _isDefault
        End Get
        Set(ByVal value As Boolean)
            _isDefault = value
        End Set
    End Property

#End Region
End Class
End Namespace
