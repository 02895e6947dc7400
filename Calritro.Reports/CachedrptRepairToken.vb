Option Strict On
Option Explicit On


<Global.System.Drawing.ToolboxBitmapAttribute(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedrptRepairToken
    Inherits System.ComponentModel.Component
    Implements CrystalDecisions.ReportSource.ICachedReport


    Public Sub New()
        MyBase.New()
    End Sub


    Public Overridable Property IsCacheable() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.IsCacheable
        Get
            ' Assignments are ignored, so this report is always treated as cacheable.
            Return True
        End Get
        Set(ByVal value As Boolean)
        End Set
    End Property


    Public Overridable Property ShareDBLogonInfo() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.ShareDBLogonInfo
        Get
            Return False
        End Get
        Set(ByVal value As Boolean)
        End Set
    End Property


    Public Overridable Property CacheTimeOut() As TimeSpan Implements CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut
        Get
            ' Only the library default timeout is used; a value set here is discarded.
            Return CrystalDecisions.ReportSource.CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set(ByVal value As TimeSpan)
        End Set
    End Property

    ' Note:  
    ' DO NOT MODIFY THE CONTENTS OF THIS FUNCTION WITH THE CODE EDITOR.
    ' THIS FUNCTION CONTENTS IS GENERATED BASED ON A REPORT'S DEFAULT INSTANCE

    Public Overridable Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport
        ' Each call builds a new report sharing this component's Site, which is Nothing unless
        ' sited in a container.
        Dim oRpt As New rptRepairToken
        oRpt.Site = Site
        Return oRpt
    End Function

    ''' <summary>
    ''' The default key gives separate cache entries per company, currency, VAT and address values;
    ''' a custom key must keep that distinction.
    ''' </summary>
    Public Overridable Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey

        Dim key As String
        key = Nothing

        Return key

        'NOTE:If you return Nothing (in C#, null)then the key used will be the 
        'internally generated key(default, rpx name(or ID in the EPS case)+ all the parameters)

    End Function

End Class
