''' <summary>
''' Lets the Crystal Reports cache manage instances of the purchase-order signature report through
''' ICachedReport. The cache checks the fixed policy values in IsCacheable, ShareDBLogonInfo and
''' CacheTimeOut, and assignments to any of them are silently dropped. CreateReport builds a new
''' report whenever the cache asks for one, and GetCustomizedCacheKey supplies the same empty answer
''' for every request.
''' </summary>
<Global.System.Drawing.ToolboxBitmapAttribute(GetType(Global.CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedcrptPurchaseOrderSignatureSub
    Inherits System.ComponentModel.Component
    Implements Global.CrystalDecisions.ReportSource.ICachedReport

    Public Sub New()
        MyBase.New()
    End Sub

    Public Overridable Property IsCacheable() As Boolean Implements Global.CrystalDecisions.ReportSource.ICachedReport.IsCacheable
        Get
            Return true
        End Get
        Set(ByVal value As Boolean)

        End Set
    End Property

    Public Overridable Property ShareDBLogonInfo() As Boolean Implements Global.CrystalDecisions.ReportSource.ICachedReport.ShareDBLogonInfo
        Get
                Return false
        End Get
        Set(ByVal value As Boolean)

        End Set
    End Property

    Public Overridable Property CacheTimeOut() As System.TimeSpan Implements Global.CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut
        Get
            Return Global.CrystalDecisions.ReportSource.CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set(ByVal value As System.TimeSpan)

        End Set
End Property

Public Overridable Function CreateReport() As Global.CrystalDecisions.CrystalReports.Engine.ReportDocument Implements Global.CrystalDecisions.ReportSource.ICachedReport.CreateReport
    Dim report As New crptPurchaseOrderSignatureSub()
    ' Copying Site ties the created report to whatever container holds this wrapper.
    report.Site = Me.Site
    Return report
End Function

Public Overridable Function [GetCustomizedCacheKey](ByVal request As Global.CrystalDecisions.Shared.RequestContext) As String Implements Global.CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
    ' No part of the request feeds the key, and the result is always Nothing.
    Dim key As String = Nothing

    Return key
End Function
End Class
