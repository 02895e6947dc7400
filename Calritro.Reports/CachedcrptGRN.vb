Imports System.ComponentModel
Imports System.Drawing

<ToolboxBitmapAttribute(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedcrptGRN
    Inherits ComponentModel.Component
    Implements CrystalDecisions.ReportSource.ICachedReport

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Always True. Values assigned here are dropped by the empty setter.
    ''' </summary>
    Public Overridable Property IsCacheable() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.IsCacheable
        Get
            Return True
        End Get
        Set(value As Boolean)

        End Set
    End Property

    ''' <summary>
    ''' Returns False whatever is assigned, so cached instances of this report do not share database
    ''' logon info.
    ''' </summary>
    Public Overridable Property ShareDBLogonInfo() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.ShareDBLogonInfo
        Get
            Return False
        End Get
        Set(value As Boolean)

        End Set
    End Property

    Public Overridable Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport
        Dim rpt As crptGRN
        rpt = New crptGRN
        ' A new crptGRN is built on every call and given this component's site, so it shares the
        ' wrapper's container services.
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
            ' Assignments are ignored, which keeps the timeout fixed at the library default.
            Return CrystalDecisions.ReportSource.CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set(value As TimeSpan)

        End Set
    End Property

End Class
