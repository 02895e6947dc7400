Option Strict On
Option Explicit On


<Global.System.Drawing.ToolboxBitmapAttribute(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedrptSaleAnalysis
    Inherits System.ComponentModel.Component
    Implements CrystalDecisions.ReportSource.ICachedReport


    Public Sub New()
        MyBase.New()
    End Sub


    Public Overridable Property IsCacheable() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.IsCacheable
        Get
            ' The setter discards its value, so caching cannot be disabled through this property.
            Return True
        End Get
        Set(ByVal value As Boolean)
        End Set
    End Property


    Public Overridable Property ShareDBLogonInfo() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.ShareDBLogonInfo
        Get
            ' Always False regardless of assignment, so logon sharing cannot be switched on here.
            Return False
        End Get
        Set(ByVal value As Boolean)
        End Set
    End Property


    Public Overridable Property CacheTimeOut() As TimeSpan Implements CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut
        Get
            ' Fixed to the library default; assigning a different timeout has no effect.
            Return CrystalDecisions.ReportSource.CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set(ByVal value As TimeSpan)
        End Set
    End Property

    ' Note:  
    ' DO NOT MODIFY THE CONTENTS OF THIS FUNCTION WITH THE CODE EDITOR.
    ' THIS FUNCTION CONTENTS IS GENERATED BASED ON A REPORT'S DEFAULT INSTANCE

    Public Overridable Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport
        Dim oRpt As New rptSaleAnalysis
        oRpt.Site = Site
        Return oRpt
    End Function

    ''' <summary>
    ''' A non-Nothing key replaces the default built from the report name and parameters, and
    ''' requests with equal keys share one cached report.
    ''' </summary>
    Public Overridable Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey

        Dim key As String
        key = Nothing

        Return key

        'NOTE:If you return Nothing (in C#, null)then the key used will be the 
        'internally generated key(default, rpx name(or ID in the EPS case)+ all the parameters)

    End Function

End Class
