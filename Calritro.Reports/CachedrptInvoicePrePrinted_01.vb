' Wraps the pre-printed invoice report for a report cache. It says the report can always be cached
' for the default timeout and that database logon details are never shared. It builds a fresh
' rptInvoicePrePrinted_01 on each request.
Option Strict Off
Option Explicit On

Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System
Imports System.ComponentModel
Imports System.Drawing

<ToolboxBitmap(GetType(ExportOptions), "report.bmp")> _
Public Class CachedrptInvoicePrePrinted_01
Inherits Component
Implements ICachedReport

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' This setter and the other setters in this class discard their value, so each setting stays
    ''' fixed at what its getter returns.
    ''' </summary>
    <Browsable(False)> _
    Public Overridable Property IsCacheable() As Boolean Implements ICachedReport.IsCacheable
        Get
            Return True
        End Get
        Set(ByVal Value As Boolean)
        End Set
    End Property

    <Browsable(False)> _
    Public Overridable Property ShareDBLogonInfo() As Boolean Implements ICachedReport.ShareDBLogonInfo
        Get
            Return False
        End Get
        Set(ByVal Value As Boolean)
        End Set
    End Property

    <Browsable(False)> _
    Public Overridable Property CacheTimeOut() As TimeSpan Implements ICachedReport.CacheTimeOut
        Get
            Return CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set(ByVal Value As TimeSpan)
        End Set
    End Property

    Public Overridable Function CreateReport() As ReportDocument Implements ICachedReport.CreateReport
        ' Each call yields a new report instance, not a shared one; copying Site places it in the
        ' same container as this component.
        Dim rpt As rptInvoicePrePrinted_01 = New rptInvoicePrePrinted_01
        rpt.Site = Site
        Return rpt
    End Function

    Public Overridable Function GetCustomizedCacheKey(ByVal request As RequestContext) As String Implements ICachedReport.GetCustomizedCacheKey
        ' Nothing is returned for every request, so no request-specific cache key is ever supplied
        ' from here.
        Dim key As String = Nothing
        Return key
    End Function

End Class
