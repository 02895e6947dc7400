' Wraps the report class rptCustomerTransactionHistoryDetailByCampaigns as a component that
' implements ICachedReport. It reports fixed caching settings, and CreateReport hands out a new
' report instance that carries this component's Site.
Option Strict Off
Option Explicit On

Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System
Imports System.ComponentModel
Imports System.Drawing
<ToolboxBitmapAttribute(GetType(ExportOptions), "report.bmp")> _
Public Class CachedrptCustomerTransactionHistoryDetailByCampaigns
    Inherits Component
    Implements ICachedReport


    ''' <summary>
    ''' Assigning this has no effect, so every read returns True.
    ''' </summary>
    Public Overridable Property IsCacheable() As Boolean Implements ICachedReport.IsCacheable
        Get
            Return True
        End Get
        Set(ByVal Value As Boolean)
            ' Do nothing
        End Set
    End Property

    ''' <summary>
    ''' Fixed at False, because the setter stores nothing.
    ''' </summary>
    Public Overridable Property ShareDBLogonInfo() As Boolean Implements ICachedReport.ShareDBLogonInfo
        Get
            Return False
        End Get
        Set(ByVal Value As Boolean)
            ' Do nothing
        End Set
    End Property


    ''' <summary>
    ''' Always reads CachedReportConstants.DEFAULT_TIMEOUT, and any value assigned here is dropped.
    ''' </summary>
    Public Overridable Property CacheTimeOut() As TimeSpan Implements ICachedReport.CacheTimeOut
        Get
            Return CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set(ByVal Value As TimeSpan)
            ' Do nothing
        End Set
    End Property

    Public Overridable Function CreateReport() As ReportDocument Implements ICachedReport.CreateReport

        Dim report As rptCustomerTransactionHistoryDetailByCampaigns
        report = New rptCustomerTransactionHistoryDetailByCampaigns

        ' A new report is made on every call and given the same site as this component.
        report.Site = Me.Site

        Return report
    End Function

    Public Overridable Function GetCustomizedCacheKey(ByVal request As RequestContext) As String Implements ICachedReport.GetCustomizedCacheKey
        Dim key As String

        ' The following is the default cache key
        '      ***** DO NOT MODIFY UNLESS NECESSARY ******
        key = Nothing

        ' Returns Nothing for any request, because the argument is unused.
        Return key
    End Function

End Class
