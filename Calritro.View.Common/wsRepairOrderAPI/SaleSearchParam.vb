' Bundles search criteria and paging settings into one object of independent properties: site,
' date range, customer, order, invoice, phone, trackable and product text, several status and user
' IDs, page size and page number, and flags. It does not inherit ModelBase and does no validation
' or normalising, so whatever a caller sets is passed on as is. Members left unset keep their type
' defaults: Nothing for strings, 0 for integers, False for flags and Date.MinValue for dates.
Imports System.Xml.Serialization

Namespace wsRepairOrderAPI
<Serializable(), _
 XmlType([Namespace]:="http://tempuri.org/"), _
 DebuggerStepThrough(), _
 System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.6.1064.2"), _
 System.ComponentModel.DesignerCategory("code")> _
Public Class SaleSearchParam
#Region "Variables"
    Private _SiteID As Integer
    ''' <summary>
    ''' StartDate and EndDate are never compared here, so a start later than the end is accepted. An
    ''' unset date is Date.MinValue, which XmlSerializer still writes as a real date rather than
    ''' leaving out.
    ''' </summary>
    Private _StartDate As Date
    Private _EndDate As Date
    ''' <summary>
    ''' Text criteria are stored untrimmed and unchanged. An unset string is Nothing and
    ''' XmlSerializer omits it, while an empty string is written as an empty element, so the two
    ''' reach the receiver differently.
    ''' </summary>
    Private _CustomerName As String
    Private _CustomerCode As String
    Private _OrderReference As String
    Private _ExternalOrderReference As String
    Private _StatusID As Integer
    Private _ApplicationID As Integer
    Private _InvoiceNo As String
    Private _MobileNo As String
    Private _TrackableNo As String
    Private _ProductCode As String
    Private _SalePersonID As Integer
    Private _CustomerID As Integer
    Private _ScanText As String
    Private _ProductName As String
    Private _ResultCount As Integer
    Private _OrderStatus As Integer
    Private _PageSize As Integer
    Private _Page As Integer
    Private _LoginUser As Integer
    Private _IsCount As Boolean
    Private _IsEmployeeNameStartWith As Boolean
    Private _IsShowAll As Boolean
    Private _DateValue As Integer
#End Region

    <DebuggerNonUserCode()> _
    Public Sub New()
    End Sub

#Region "Properties"
    ''' <summary>
    ''' Reads 0 when unset, like every Integer criterion here, so a caller cannot tell an unset site
    ''' from site 0.
    ''' </summary>
    Public Property SiteID() As Integer
        Get
            Return _SiteID
        End Get
        Set(ByVal value As Integer)
            _SiteID = value
        End Set
    End Property

    Public Property StartDate() As Date
        Get
            Return _StartDate
        End Get
        Set(ByVal value As Date)
            _StartDate = value
        End Set
    End Property

    Public Property EndDate() As Date
        Get
            Return _EndDate
        End Get
        Set(ByVal value As Date)
            _EndDate = value
        End Set
    End Property

    Public Property CustomerName() As String
        Get
            Return _CustomerName
        End Get
        Set(ByVal value As String)
            _CustomerName = value
        End Set
    End Property

    Public Property CustomerCode() As String
        Get
            Return _CustomerCode
        End Get
        Set(ByVal value As String)
            _CustomerCode = value
        End Set
    End Property

    Public Property OrderReference() As String
        Get
            Return _OrderReference
        End Get
        Set(ByVal value As String)
            _OrderReference = value
        End Set
    End Property

    Public Property ExternalOrderReference() As String
        Get
            Return _ExternalOrderReference
        End Get
        Set(ByVal value As String)
            _ExternalOrderReference = value
        End Set
    End Property

    ''' <summary>
    ''' StatusID and OrderStatus are two separate Integer fields; nothing here relates them, and
    ''' both read 0 when unset.
    ''' </summary>
    Public Property StatusID() As Integer
        Get
            Return _StatusID
        End Get
        Set(ByVal value As Integer)
            _StatusID = value
        End Set
    End Property

    Public Property ApplicationID() As Integer
        Get
            Return _ApplicationID
        End Get
        Set(ByVal value As Integer)
            _ApplicationID = value
        End Set
    End Property

    Public Property InvoiceNo() As String
        Get
            Return _InvoiceNo
        End Get
        Set(ByVal value As String)
            _InvoiceNo = value
        End Set
    End Property

    Public Property MobileNo() As String
        Get
            Return _MobileNo
        End Get
        Set(ByVal value As String)
            _MobileNo = value
        End Set
    End Property

    Public Property TrackableNo() As String
        Get
            Return _TrackableNo
        End Get
        Set(ByVal value As String)
            _TrackableNo = value
        End Set
    End Property

    Public Property ProductCode() As String
        Get
            Return _ProductCode
        End Get
        Set(ByVal value As String)
            _ProductCode = value
        End Set
    End Property

    Public Property SalePersonID() As Integer
        Get
            Return _SalePersonID
        End Get
        Set(ByVal value As Integer)
            _SalePersonID = value
        End Set
    End Property

    Public Property CustomerID() As Integer
        Get
            Return _CustomerID
        End Get
        Set(ByVal value As Integer)
            _CustomerID = value
        End Set
    End Property

    Public Property ScanText() As String
        Get
            Return _ScanText
        End Get
        Set(ByVal value As String)
            _ScanText = value
        End Set
    End Property

    Public Property ProductName() As String
        Get
            Return _ProductName
        End Get
        Set(ByVal value As String)
            _ProductName = value
        End Set
    End Property

    ''' <summary>
    ''' ResultCount is a settable Integer like the criteria around it; nothing in this class fills
    ''' it from a search.
    ''' </summary>
    Public Property ResultCount() As Integer
        Get
            Return _ResultCount
        End Get
        Set(ByVal value As Integer)
            _ResultCount = value
        End Set
    End Property

    Public Property OrderStatus() As Integer
        Get
            Return _OrderStatus
        End Get
        Set(ByVal value As Integer)
            _OrderStatus = value
        End Set
    End Property

    ''' <summary>
    ''' PageSize and Page are stored without range checks, so 0 or negative values are accepted.
    ''' Turning, say, Page 3 and PageSize 20 into a starting record is left to the code that reads
    ''' them.
    ''' </summary>
    Public Property PageSize() As Integer
        Get
            Return _PageSize
        End Get
        Set(ByVal value As Integer)
            _PageSize = value
        End Set
    End Property

    Public Property Page() As Integer
        Get
            Return _Page
        End Get
        Set(ByVal value As Integer)
            _Page = value
        End Set
    End Property

    ''' <summary>
    ''' LoginUser is an Integer ID stored without any lookup, separate from SalePersonID and
    ''' CustomerID.
    ''' </summary>
    Public Property LoginUser() As Integer
        Get
            Return _LoginUser
        End Get
        Set(ByVal value As Integer)
            _LoginUser = value
        End Set
    End Property

    ''' <summary>
    ''' IsCount, IsEmployeeNameStartWith and IsShowAll are Boolean value types, so they are always
    ''' serialized and read False when not set.
    ''' </summary>
    Public Property IsCount() As Boolean
        Get
            Return _IsCount
        End Get
        Set(ByVal value As Boolean)
            _IsCount = value
        End Set
    End Property

    Public Property IsEmployeeNameStartWith() As Boolean
        Get
            Return _IsEmployeeNameStartWith
        End Get
        Set(ByVal value As Boolean)
            _IsEmployeeNameStartWith = value
        End Set
    End Property

    Public Property IsShowAll() As Boolean
        Get
            Return _IsShowAll
        End Get
        Set(ByVal value As Boolean)
            _IsShowAll = value
        End Set
    End Property

    ''' <summary>
    ''' DateValue is an Integer kept apart from StartDate and EndDate; setting it changes neither
    ''' date.
    ''' </summary>
    Public Property DateValue() As Integer
        Get
            Return _DateValue
        End Get
        Set(ByVal value As Integer)
            _DateValue = value
        End Set
    End Property
#End Region
End Class
End Namespace
