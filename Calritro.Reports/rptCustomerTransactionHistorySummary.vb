' Wraps the embedded customer transaction history summary .rpt as a typed Crystal Reports class
' and pairs it with a component that lets the report caching service create and cache instances of
' it. rptCustomerTransactionHistorySummary resolves its resource by full manifest name and exposes
' six sections and thirty parameter fields, each fetched by fixed position rather than by name.
' Callers read or set parameter values through these properties, whose indices must match the
' order of parameters defined in the .rpt. The Cached class supplies fixed cache settings and
' builds a new report on each CreateReport call.
Option Strict Off
Option Explicit On

Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System
Imports System.ComponentModel
Imports System.Drawing


''' <summary>
'''	Summary description for rptCustomerTransactionHistorySummary.
''' </summary>
Public Class rptCustomerTransactionHistorySummary
	Inherits ReportClass
	
	''' <summary>
	''' Short resource name of the report file; the setter ignores its value, so changing it means
	''' editing this literal and the embedded file together.
	''' </summary>
	Public Overrides Property ResourceName() As String 
		Get
			Return "rptCustomerTransactionHistorySummary.rpt"
		End Get
		Set
			'Do nothing
		End Set
	End Property
	
	''' <summary>
	''' Fixed at true; the setter drops any value.
	''' </summary>
	Public Overrides Property NewGenerator() As Boolean 
		Get
			Return true
		End Get
		Set 
			'Do nothing
		End Set
	End Property
	
	''' <summary>
	''' Namespace-qualified manifest resource name; it must match the name under which the .rpt is
	''' embedded in the assembly, so renaming the project's root namespace or the file requires
	''' updating this string.
	''' </summary>
	Public Overrides Property FullResourceName() As String 
		Get
			Return "Calritro.Reports.rptCustomerTransactionHistorySummary.rpt"
		End Get
		
		Set
			'Do nothing
		End Set
	End Property
	
	
    '''<summary>
    '''Get a reference to Section1 
    '''</summary>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), Browsable(false)>  _
	Public ReadOnly Property Section1() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			' Sections are fetched by index into the report definition: Section1 is index 0, the
			' report header sits at index 1, and Section2 to Section5 follow at 2 to 5, so any
			' reordering in the .rpt shifts what each property returns.
			Return Me.ReportDefinition.Sections(0)
		End Get
	End Property 
    
    '''<summary>
    '''Get a reference to ReportHeaderSection1 
    '''</summary>
	<Browsable(false), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
	Public ReadOnly Property ReportHeaderSection1() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections(1)
		End Get
	End Property 
    
    '''<summary>
    '''Get a reference to Section2 
    '''</summary>
	<Browsable(false), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
	Public ReadOnly Property Section2() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections(2)
		End Get
	End Property 
    
    '''<summary>
    '''Get a reference to Section3 
    '''</summary>
	<Browsable(false), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
	Public ReadOnly Property Section3() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections(3)
		End Get
	End Property 
    
    '''<summary>
    '''Get a reference to Section4 
    '''</summary>
	<Browsable(false), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
	Public ReadOnly Property Section4() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections(4)
		End Get
	End Property 
    
    '''<summary>
    '''Get a reference to Section5 
    '''</summary>
	<Browsable(false), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
	Public ReadOnly Property Section5() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections(5)
		End Get
	End Property 
    
	''' <summary>
	''' Each parameter property indexes ParameterFields by position; CompanyName is slot 0 and the
	''' chain of thirty properties runs to IsShowGP at 29, so inserting a parameter in the .rpt
	''' shifts every later name onto the wrong field.
	''' </summary>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), Browsable(false)>  _
	Public ReadOnly Property Parameter_CompanyName() As CrystalDecisions.Shared.IParameterField
        Get
			Return Me.DataDefinition.ParameterFields(0)
        End Get
	End Property 
    
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), Browsable(false)>  _
	Public ReadOnly Property Parameter_CompanyAddress() As CrystalDecisions.Shared.IParameterField
        Get
			Return Me.DataDefinition.ParameterFields(1)
        End Get
	End Property 
    
	''' <summary>
	''' VatCompanyRegistrationNumber at slot 2 closes the company block that starts with CompanyName
	''' and CompanyAddress.
	''' </summary>
	<Browsable(false), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
	Public ReadOnly Property Parameter_VatCompanyRegistrationNumber() As CrystalDecisions.Shared.IParameterField
        Get
			Return Me.DataDefinition.ParameterFields(2)
        End Get
	End Property 
    
	''' <summary>
	''' Customer details occupy slots 3 and 4, between the company block at 0 to 2 and Period at 5.
	''' </summary>
	<Browsable(false), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
	Public ReadOnly Property Parameter_Customer() As CrystalDecisions.Shared.IParameterField
        Get
			Return Me.DataDefinition.ParameterFields(3)
        End Get
	End Property 
    
	<Browsable(false), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
	Public ReadOnly Property Parameter_CustomerAddress() As CrystalDecisions.Shared.IParameterField
        Get
			Return Me.DataDefinition.ParameterFields(4)
        End Get
	End Property 
    
	<Browsable(false), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
	Public ReadOnly Property Parameter_Period() As CrystalDecisions.Shared.IParameterField
        Get
			Return Me.DataDefinition.ParameterFields(5)
        End Get
	End Property 

    ''' <summary>
    ''' Slots 6 to 10 hold the currency symbol, registered date and contact fields; each getter
    ''' returns whatever field sits at its index, with no check of the field's name.
    ''' </summary>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), Browsable(false)>  _
    Public ReadOnly Property Parameter_CurrencySymbol() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(6)
        End Get
    End Property

    <Browsable(false), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_SystemRegisteredDate() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(7)
        End Get
    End Property

    <Browsable(false), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_PhoneNo() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(8)
        End Get
    End Property

    <Browsable(false), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_MobileNo() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(9)
        End Get
    End Property

    <Browsable(false), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_Email() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(10)
        End Get
    End Property

    ''' <summary>
    ''' Balance fields fill slots 11 to 13.
    ''' </summary>
    <Browsable(false), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_AccountBalance() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(11)
        End Get
    End Property

    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), Browsable(false)>  _
    Public ReadOnly Property Parameter_CashBackBalance() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(12)
        End Get
    End Property

    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), Browsable(false)>  _
    Public ReadOnly Property Parameter_KitFundBalance() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(13)
        End Get
    End Property

    ''' <summary>
    ''' Slots 14 to 16 hold the GP and commission totals.
    ''' </summary>
    <Browsable(false), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_TotalGP() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(14)
        End Get
    End Property

    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), Browsable(false)>  _
    Public ReadOnly Property Parameter_TotalExpectedCommission() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(15)
        End Get
    End Property

    <Browsable(false), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_TotalReceivedCommission() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(16)
        End Get
    End Property


    ''' <summary>
    ''' Sales, Contracts, Account, Activities and Campaigns take slots 17 to 21; the matching NoOf
    ''' counts follow at 22 to 25 in the same order, except that Account has no count.
    ''' </summary>
    <Browsable(false), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_Sales() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(17)
        End Get
    End Property

    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), Browsable(false)>  _
    Public ReadOnly Property Parameter_Contracts() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(18)
        End Get
    End Property

    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), Browsable(false)>  _
    Public ReadOnly Property Parameter_Account() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(19)
        End Get
    End Property

    <Browsable(false), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_Activities() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(20)
        End Get
    End Property

    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), Browsable(false)>  _
    Public ReadOnly Property Parameter_Campaigns() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(21)
        End Get
    End Property

    ''' <summary>
    ''' The count slots run 22 to 25 in the order Sales, Contracts, Activities, Campaigns.
    ''' </summary>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), Browsable(false)>  _
    Public ReadOnly Property Parameter_NoOfSales() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(22)
        End Get
    End Property

    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), Browsable(false)>  _
    Public ReadOnly Property Parameter_NoOfContracts() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(23)
        End Get
    End Property

    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), Browsable(false)>  _
    Public ReadOnly Property Parameter_NoOfActivities() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(24)
        End Get
    End Property

    <Browsable(false), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_NoOfCampaigns() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(25)
        End Get
    End Property

    ''' <summary>
    ''' Invoice, paid and outstanding totals use slots 26 to 28; they are separate parameters, so
    ''' nothing here ties the outstanding total to invoice minus paid.
    ''' </summary>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), Browsable(false)>  _
    Public ReadOnly Property Parameter_InvoiceTotal() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(26)
        End Get
    End Property

    <Browsable(false), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_PaidTotal() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(27)
        End Get
    End Property

    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), Browsable(false)>  _
    Public ReadOnly Property Parameter_OutstandingTotal() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(28)
        End Get
    End Property


    ''' <summary>
    ''' Last parameter slot, 29; a parameter appended in the .rpt would take index 30 and need a
    ''' property of its own here.
    ''' </summary>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), Browsable(false)>  _
    Public ReadOnly Property Parameter_IsShowGP() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(29)
        End Get
    End Property

End Class

''' <summary>
'''	CachedrptCustomerTransactionHistorySummary
''' </summary>
<ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")>  _
Public Class CachedrptCustomerTransactionHistorySummary
	Inherits Component
	Implements ICachedReport
	
	''' <summary>
	''' Always true, whatever is assigned, so this report is always offered to the caching service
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
	''' Fixed at false; assigned values are discarded.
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
	''' Returns the library's default timeout constant; the setter cannot change it.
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
	''' Builds a new report on each call and copies this component's Site onto it, so the report is
	''' sited in the same container as the caching component.
	''' </summary>
	Public Overridable Function CreateReport() As ReportDocument  Implements ICachedReport.CreateReport
		Dim rpt As rptCustomerTransactionHistorySummary = New rptCustomerTransactionHistorySummary()
		rpt.Site = Me.Site
		Return rpt
	End Function
	
	''' <summary>
	''' The request is never examined, so the key is Nothing for every request and key construction
	''' is left wholly to the caching service.
	''' </summary>
	Public Overridable Function GetCustomizedCacheKey(ByVal request As RequestContext) As String Implements ICachedReport.GetCustomizedCacheKey
		Dim key As String = Nothing
		
		'The following is the default implementation
		'The Caching Service will construct the cache key using action and the report name
		'You can add more information to the key or implement your own way of generating cache keys
		
		Return key
	End Function
	
End Class
