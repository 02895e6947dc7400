'''<summary>
''' Cached crystal report class.
'''</summary>
<System.Drawing.ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedcrptBACSprintPaymentList
	Inherits Global.System.ComponentModel.Component
	Implements Global.CrystalDecisions.ReportSource.ICachedReport
	''' <summary>
	''' Specifies whether to use cached instances of the report or always create a new 
	''' instance of the report
	''' </summary>
	Public Overridable Property IsCacheable() As Boolean Implements Global.CrystalDecisions.ReportSource.ICachedReport.IsCacheable
		Get
			' The setter discards its value, so caching stays switched on for this report whatever
			' a caller assigns.
			Return True
		End Get
		Set(ByVal value As Boolean)
		End Set
	End Property
	''' <summary>
	''' returns True if the cached object has been set to use the same ReportDocument instance throughout
	''' the appdomain.
	''' </summary>
	Public Overridable Property ShareDBLogonInfo() As Boolean Implements Global.CrystalDecisions.ReportSource.ICachedReport.ShareDBLogonInfo
		Get
			' Always False, and assignments are ignored, so this wrapper never asks for database
			' logon information to be shared.
			Return False
		End Get
		Set(ByVal value As Boolean)
		End Set
	End Property
	''' <summary>
	''' The timespan after last use that the cached report will use to determine if the 
	''' report is stale and needs to be recreated. 
	''' </summary>
	Public Overridable Property CacheTimeOut() As Global.System.TimeSpan Implements Global.CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut
		Get
			' Fixed to the library default timeout; a value assigned here is dropped.
			Return Global.CrystalDecisions.ReportSource.CachedReportConstants.DEFAULT_TIMEOUT
		End Get
		Set(ByVal value As Global.System.TimeSpan)
		End Set
	End Property
	''' <summary>
	''' Each call builds a new crptBACSprintPaymentList and copies this component's Site, so the
	''' report sits in the same container as its wrapper.
	''' </summary>
	Public Overridable Function CreateReport() As Global.CrystalDecisions.CrystalReports.Engine.ReportDocument Implements Global.CrystalDecisions.ReportSource.ICachedReport.CreateReport
		Dim retVal As New crptBACSprintPaymentList
		retVal.Site = Me.Site
		Return retVal
	End Function
	''' <summary>
	''' Returning Nothing contributes no request-specific part to the cache key.
	''' </summary>
	Public Overridable Function GetCustomizedCacheKey(ByVal request As Global.CrystalDecisions.Shared.RequestContext) As String Implements Global.CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
		Dim key As String = Nothing
		Return key
	End Function
End Class
