Imports System.ComponentModel
Imports System.Drawing

<ToolboxBitmapAttribute(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedcrptCreditNotePrePrinted_01
    Inherits ComponentModel.Component
    Implements CrystalDecisions.ReportSource.ICachedReport

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Caching is always on. The setter discards its value, so caching cannot be switched off
    ''' through this property.
    ''' </summary>
    Public Overridable Property IsCacheable() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.IsCacheable
        Get
            Return True
        End Get
        Set(value As Boolean)

        End Set
    End Property

    ''' <summary>
    ''' Always returns False, and assignments are discarded, so database logon info is not shared
    ''' between cached instances of this report.
    ''' </summary>
    Public Overridable Property ShareDBLogonInfo() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.ShareDBLogonInfo
        Get
            Return False
        End Get
        Set(value As Boolean)

        End Set
    End Property

    Public Overridable Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport
        Dim rpt As crptCreditNotePrePrinted_01
        rpt = New crptCreditNotePrePrinted_01
        ' Passes on this component's site so the report gets the same container services as the
        ' wrapper.
        rpt.Site = Me.Site
        Return rpt
    End Function

    Public Overridable Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
        Dim key As String
        'The key is by default derived from all data that would
        'make this report cache instance unique.When name/value
        '(parameter) pairs are used to control
        'cachedreports you can/should use a customized cache key.
        'The most efficient way to create a cache is to
        'use the name/value pair and the logon info to
        'to form a string that will uniquely identify the report
        'instance.This is similar to how the ASP.NET Page class
        'constructs a key based on query string parameters.
        'If do not supply a customized key, CachedReport
        'class will use a default one for you.
        key = Nothing
        Return key
    End Function

    Public Overridable Property CacheTimeOut() As TimeSpan Implements CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut
        Get
            ' The setter discards assignments, so the timeout stays at the library default.
            Return CrystalDecisions.ReportSource.CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set(value As TimeSpan)

        End Set
    End Property

End Class
