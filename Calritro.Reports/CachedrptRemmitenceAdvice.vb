Option Strict On
Option Explicit On


<Global.System.Drawing.ToolboxBitmapAttribute(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedrptRemmitenceAdvice
    Inherits System.ComponentModel.Component
    Implements CrystalDecisions.ReportSource.ICachedReport


    Public Sub New()
        MyBase.New()
    End Sub


    ''' <summary>
    ''' The setter discards its value, so caching stays on whatever a caller assigns.
    ''' </summary>
    Public Overridable Property IsCacheable() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.IsCacheable
        Get
            Return True
        End Get
        Set(ByVal value As Boolean)
        End Set
    End Property


    ''' <summary>
    ''' Always False and assignments are dropped, so logon sharing cannot be switched on here.
    ''' </summary>
    Public Overridable Property ShareDBLogonInfo() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.ShareDBLogonInfo
        Get
            Return False
        End Get
        Set(ByVal value As Boolean)
        End Set
    End Property


    Public Overridable Property CacheTimeOut() As TimeSpan Implements CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut
        Get
            Return CrystalDecisions.ReportSource.CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set(ByVal value As TimeSpan)
        End Set
    End Property

    ' Note:  
    ' DO NOT MODIFY THE CONTENTS OF THIS FUNCTION WITH THE CODE EDITOR.
    ' THIS FUNCTION CONTENTS IS GENERATED BASED ON A REPORT'S DEFAULT INSTANCE

    Public Overridable Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport
        ' A fresh report is built on every call; it takes this component's Site, which is Nothing
        ' when the wrapper is not sited.
        Dim oRpt As New rptRemmitenceAdvice
        oRpt.Site = Site
        Return oRpt
    End Function

    ''' <summary>
    ''' Any non-Nothing key replaces the parameter-based default, so a custom key must still tell
    ''' apart requests with different parameters.
    ''' </summary>
    Public Overridable Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey

        Dim key As String
        key = Nothing

        Return key

        'NOTE:If you return Nothing (in C#, null)then the key used will be the 
        'internally generated key(default, rpx name(or ID in the EPS case)+ all the parameters)

    End Function

End Class
