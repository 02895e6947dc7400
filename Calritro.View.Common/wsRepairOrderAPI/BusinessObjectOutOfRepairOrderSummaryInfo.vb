' Carries a service reply made of an error flag, code and message, an array of
' RepairOrderSummaryInfo results, a record count and a metadata string. It does not inherit
' ModelBase, and every property is a plain field accessor with no checks, so IsError, ErrorCode
' and ErrorMessage can be set in any combination.
Imports System
Imports System.Xml.Serialization

Namespace wsRepairOrderAPI
<Serializable(), _
 XmlType([Namespace]:="http://tempuri.org/"), _
 DebuggerStepThrough(), _
 System.ComponentModel.DesignerCategory("code"), _
 System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.6.1064.2")> _
Public Class BusinessObjectOutOfRepairOrderSummaryInfo

#Region "Variables"
    Private _IsError As Boolean
    Private _ErrorCode As Integer
    Private _ErrorMessage As String
    Private _BusinessObjectList As RepairOrderSummaryInfo()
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
    ''' BusinessObjectList is Nothing until assigned, so callers must test it before reading Length
    ''' or looping over it.
    ''' </summary>
    Public Property BusinessObjectList() As RepairOrderSummaryInfo()
        Get
            Return _BusinessObjectList
        End Get
        Set(ByVal value As RepairOrderSummaryInfo())
            _BusinessObjectList = value
        End Set
    End Property

    ''' <summary>
    ''' ActualRecordsCount is set independently of BusinessObjectList, and nothing here makes it
    ''' equal the array length; a count of 50 beside a 10-element array is possible.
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
