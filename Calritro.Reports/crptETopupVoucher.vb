' Wraps the embedded crptETopupVoucher.rpt report definition as a typed Crystal Reports class and
' pairs it with a component that hands out fresh instances of it for caching. crptETopupVoucher
' exposes the report's five sections and five parameter fields by fixed position, so callers can
' read or set parameter values through named properties. CachedcrptETopupVoucher implements
' ICachedReport: the caching service reads its fixed settings and calls CreateReport to obtain
' each report instance it caches.
Option Strict Off
Option Explicit On

Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System
Imports System.ComponentModel
Imports System.Drawing


''' <summary>
'''	Summary description for crptETopupVoucher.
''' </summary>
Public Class crptETopupVoucher
	Inherits ReportClass
	
	''' <summary>
	''' Names the .rpt resource that the ReportClass base loads; the setter discards any assigned
	''' value, so the name can only change here, together with the embedded file.
	''' </summary>
	Public Overrides Property ResourceName() As String 
		Get
			Return "crptETopupVoucher.rpt"
		End Get
		Set
			'Do nothing
		End Set
	End Property
	
	
    '''<summary>
    '''Get a reference to Section1 
    '''</summary>
	<Browsable(false), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
	Public ReadOnly Property Section1() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			' Sections are taken by position in the report definition, so Section1 to Section5 map
			' to indices 0 to 4; reordering or removing sections in the .rpt shifts which section
			' each property returns.
			Return Me.ReportDefinition.Sections(0)
		End Get
	End Property 
    
    '''<summary>
    '''Get a reference to Section2 
    '''</summary>
	<Browsable(false), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
	Public ReadOnly Property Section2() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections(1)
		End Get
	End Property 
    
    '''<summary>
    '''Get a reference to Section3 
    '''</summary>
	<Browsable(false), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
	Public ReadOnly Property Section3() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections(2)
		End Get
	End Property 
    
    '''<summary>
    '''Get a reference to Section4 
    '''</summary>
	<Browsable(false), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
	Public ReadOnly Property Section4() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections(3)
		End Get
	End Property 
    
    '''<summary>
    '''Get a reference to Section5 
    '''</summary>
	<Browsable(false), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
	Public ReadOnly Property Section5() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections(4)
		End Get
	End Property 
    
	''' <summary>
	''' Parameters are looked up by position, not by name: companyName is slot 0, address 1, SO 2,
	''' content 3 and SaleDate 4, so the report's parameter order must stay in step with these
	''' indices.
	''' </summary>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), Browsable(false)>  _
	Public ReadOnly Property Parameter_companyName() As CrystalDecisions.Shared.IParameterField
        Get
			Return Me.DataDefinition.ParameterFields(0)
        End Get
	End Property 
    
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), Browsable(false)>  _
	Public ReadOnly Property Parameter_address() As CrystalDecisions.Shared.IParameterField
        Get
			Return Me.DataDefinition.ParameterFields(1)
        End Get
	End Property 
    
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), Browsable(false)>  _
	Public ReadOnly Property Parameter_SO() As CrystalDecisions.Shared.IParameterField
        Get
			Return Me.DataDefinition.ParameterFields(2)
        End Get
	End Property 
    
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), Browsable(false)>  _
	Public ReadOnly Property Parameter_content() As CrystalDecisions.Shared.IParameterField
        Get
			Return Me.DataDefinition.ParameterFields(3)
        End Get
	End Property 
    
	<Browsable(false), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
	Public ReadOnly Property Parameter_SaleDate() As CrystalDecisions.Shared.IParameterField
        Get
			Return Me.DataDefinition.ParameterFields(4)
        End Get
	End Property 
    
End Class

''' <summary>
'''	CachedcrptETopupVoucher
''' </summary>
<ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")>  _
Public Class CachedcrptETopupVoucher
	Inherits Component
	Implements ICachedReport
	
	''' <summary>
	''' Always returns true and ignores assignment, so the caching service always sees this report
	''' as cacheable.
	''' </summary>
	Public Overridable Property IsCacheable() As Boolean  Implements ICachedReport.IsCacheable
		Get
			Return true
		End Get
		
		Set 
			'Do nothing
		End Set
	End Property
	
	''' <summary>
	''' Fixed at false; assigning a value has no effect.
	''' </summary>
	Public Overridable Property ShareDBLogonInfo() As Boolean  Implements ICachedReport.ShareDBLogonInfo
		Get
			Return false
		End Get
		
		Set 
			'Do nothing
		End Set
	End Property
	
	''' <summary>
	''' Uses the library's default timeout constant; assignments are dropped.
	''' </summary>
	Public Overridable Property CacheTimeOut() As TimeSpan  Implements ICachedReport.CacheTimeOut
		Get
			Return CachedReportConstants.DEFAULT_TIMEOUT
		End Get
		
		Set 
			'Do nothing
		End Set
	End Property
	
	''' <summary>
	''' Each call builds a new report instance and gives it this component's Site, so the report is
	''' sited in the same container as the cached component.
	''' </summary>
	Public Overridable Function CreateReport() As ReportDocument  Implements ICachedReport.CreateReport
		Dim rpt As crptETopupVoucher = New crptETopupVoucher()
		rpt.Site = Me.Site
		Return rpt
	End Function
	
	''' <summary>
	''' The request argument is never read, so every request gets the same Nothing key.
	''' </summary>
	Public Overridable Function GetCustomizedCacheKey(ByVal request As RequestContext) As String Implements ICachedReport.GetCustomizedCacheKey
		Dim key As String = Nothing
		
		'The following is the default implementation
		'The Caching Service will construct the cache key using action and the report name
		'You can add more information to the key or implement your own way of generating cache keys
		
		Return key
	End Function
	
End Class
