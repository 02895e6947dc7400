' Has the same reply shape as BusinessObjectOutOfRepairOrderSummaryInfo, but with an array of
' Boolean results: an error flag, code and message, the results, a record count and a metadata
' string, each kept in its own field with no checks. The three error members are set separately,
' so nothing stops IsError being False while ErrorMessage holds text.
Imports System.Xml.Serialization

Namespace wsRepairOrderAPI
<Serializable(), _
 System.ComponentModel.DesignerCategory("code"), _
 System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.6.1064.2"), _
 XmlType([Namespace]:="http://tempuri.org/"), _
 DebuggerStepThrough()> _
Public Class BusinessObjectOutOfBoolean
#Region "Variables"
    Private _IsError As Boolean
    Private _ErrorCode As Integer
    Private _ErrorMessage As String
    Private _BusinessObjectList As Boolean()
    Private _ActualRecordsCount As Integer
    Private _MetaData As String
#End Region

    <DebuggerNonUserCode()> _
    Public Sub New()
    End Sub

#Region "Properties"    
    Public Property IsError() As Boolean
        Get
            Return _IsError
        End Get
        Set(ByVal value As Boolean)
            _IsError = value
        End Set
    End Property

    Public Property ErrorCode() As Integer
        Get
            Return _ErrorCode
        End Get
        Set(ByVal value As Integer)
            _ErrorCode = value
        End Set
    End Property

    Public Property ErrorMessage() As String
        Get
            Return _ErrorMessage
        End Get
        Set(ByVal value As String)
            _ErrorMessage = value
        End Set
    End Property

    ''' <summary>
    ''' Nothing until assigned. An empty array and Nothing are different states: XmlSerializer omits
    ''' the element entirely for Nothing.
    ''' </summary>
    Public Property BusinessObjectList() As Boolean()
        Get
            Return _BusinessObjectList
        End Get
        Set(ByVal value As Boolean())
            _BusinessObjectList = value
        End Set
    End Property

    ''' <summary>
    ''' Not derived from the length of BusinessObjectList; it holds whatever was last assigned.
    ''' </summary>
    Public Property ActualRecordsCount() As Integer
        Get
            Return _ActualRecordsCount
        End Get
        Set(ByVal value As Integer)
            _ActualRecordsCount = value
        End Set
    End Property

    Public Property MetaData() As String
        Get
            Return _MetaData
        End Get
        Set(ByVal value As String)
            _MetaData = value
        End Set
    End Property
#End Region
End Class
End Namespace
