' Wraps the embedded Crystal Reports layout rptAccountStatment.rpt in a strongly typed ReportClass
' and pairs it with a component that a Crystal report source can use to build and cache it. The
' report class exposes seven sections and twenty-one parameter fields by position alone: each
' property reads ReportDefinition.Sections or DataDefinition.ParameterFields at a fixed index.
' These properties stay correct only while the .rpt keeps that section and parameter order. The
' cached wrapper's CreateReport makes a new report object on every call and gives it the
' component's Site. Its caching settings are fixed values, and their setters discard whatever is
' assigned.
Option Explicit On
Option Strict On

Imports System
Imports System.ComponentModel
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System.Drawing

''' <summary>
''' Summary description for rptAccountStatment.
''' </summary>
Public Class rptAccountStatment
  Inherits ReportClass

  ''' <summary>
  ''' ReportClass uses this name to find the embedded .rpt resource to load, so it must match the
  ''' layout file's resource name exactly. The set accessor is empty, so assigning a different name
  ''' has no effect.
  ''' </summary>
  Public Overrides Property ResourceName() As String
    Get
      Return "rptAccountStatment.rpt"
    End Get
    Set(ByVal value As String)
      ' Do nothing
    End Set
  End Property

  ''' <summary>
  ''' Browsable(False) hides the property from the designer's property grid, and the Hidden
  ''' serialization setting stops the designer from writing it into generated code. Every accessor
  ''' below carries the same pair. Sections(0) is the first section in the .rpt's layout order. If
  ''' sections are added or reordered in the layout, each property returns a different Section
  ''' without raising any error.
  ''' </summary>
  <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property Section1() As CrystalDecisions.CrystalReports.Engine.Section
    Get
      Return Me.ReportDefinition.Sections(0)
    End Get
  End Property

  <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property ReportHeaderSection1() As CrystalDecisions.CrystalReports.Engine.Section
    Get
      ' ReportHeaderSection1 and ReportHeaderSection2 sit at positions 1 and 2, between Section1
      ' and Section2. The numbers in the property names therefore do not match the indices. For
      ' example, Section2 reads index 3.
      Return Me.ReportDefinition.Sections(1)
    End Get
  End Property

  <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property ReportHeaderSection2() As CrystalDecisions.CrystalReports.Engine.Section
    Get
      Return Me.ReportDefinition.Sections(2)
    End Get
  End Property

  <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property Section2() As CrystalDecisions.CrystalReports.Engine.Section
    Get
      Return Me.ReportDefinition.Sections(3)
    End Get
  End Property

  <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property Section3() As CrystalDecisions.CrystalReports.Engine.Section
    Get
      Return Me.ReportDefinition.Sections(4)
    End Get
  End Property

  <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property Section4() As CrystalDecisions.CrystalReports.Engine.Section
    Get
      Return Me.ReportDefinition.Sections(5)
    End Get
  End Property

  <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property Section5() As CrystalDecisions.CrystalReports.Engine.Section
    Get
      ' Index 6 is the last section this class exposes, so it assumes the layout has at least
      ' seven sections.
      Return Me.ReportDefinition.Sections(6)
    End Get
  End Property


  ''' <summary>
  ''' Each parameter property looks up the parameter by its position in ParameterFields, not by its
  ''' name. Here that position is 0. If the .rpt adds, removes or reorders parameters, these
  ''' properties return whichever field now sits at that index.
  ''' </summary>
  <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property Parameter_CustomerAccountBalance() As CrystalDecisions.Shared.IParameterField
    Get
      Return Me.DataDefinition.ParameterFields(0)
    End Get
  End Property

  <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property Parameter_SalesLeadgerBalance() As CrystalDecisions.Shared.IParameterField
    Get
      Return Me.DataDefinition.ParameterFields(1)
    End Get
  End Property



  <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property Parameter_PurchLedgerBalance() As CrystalDecisions.Shared.IParameterField
    Get
      Return Me.DataDefinition.ParameterFields(2)
    End Get
  End Property

  <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property Parameter_OutStandingPaymentReceive() As CrystalDecisions.Shared.IParameterField
    Get
      ' Index 3 is the fourth parameter. Counting from zero, the position is always one less than
      ' the field's ordinal place in the report definition.
      Return Me.DataDefinition.ParameterFields(3)
    End Get
  End Property

  <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property Parameter_Dealer() As CrystalDecisions.Shared.IParameterField
    Get
      Return Me.DataDefinition.ParameterFields(4)
    End Get
  End Property

  <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property Parameter_DateFrom() As CrystalDecisions.Shared.IParameterField
    Get
      Return Me.DataDefinition.ParameterFields(5)
    End Get
  End Property

  <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property Parameter_ToDate() As CrystalDecisions.Shared.IParameterField
    Get
      Return Me.DataDefinition.ParameterFields(6)
    End Get
  End Property

  <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property Parameter_AccountCode() As CrystalDecisions.Shared.IParameterField
    Get
      Return Me.DataDefinition.ParameterFields(7)
    End Get
  End Property

  <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property Parameter_CurrencySymbol() As CrystalDecisions.Shared.IParameterField
    Get
      Return Me.DataDefinition.ParameterFields(8)
    End Get
  End Property

  <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property Parameter_Criteria() As CrystalDecisions.Shared.IParameterField
    Get
      Return Me.DataDefinition.ParameterFields(9)
    End Get
  End Property

  <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property Parameter_CutOffDate() As CrystalDecisions.Shared.IParameterField
    Get
      ' Parameter_CutOffDate reads index 10, which is the eleventh field. Indices 0 through 20
      ' cover the twenty-one parameters this class exposes.
      Return Me.DataDefinition.ParameterFields(10)
    End Get
  End Property

  <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property Parameter_CalculateClosingBalance() As CrystalDecisions.Shared.IParameterField
    Get
      Return Me.DataDefinition.ParameterFields(11)
    End Get
  End Property

  <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property Parameter_ClosingBalance() As CrystalDecisions.Shared.IParameterField
    Get
      Return Me.DataDefinition.ParameterFields(12)
    End Get
  End Property

  <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property Parameter_CustomerAddress() As CrystalDecisions.Shared.IParameterField
    Get
      Return Me.DataDefinition.ParameterFields(13)
    End Get
  End Property

  <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property Parameter_CompanyName() As CrystalDecisions.Shared.IParameterField
    Get
      Return Me.DataDefinition.ParameterFields(14)
    End Get
  End Property

  <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property Parameter_CompanyAddress() As CrystalDecisions.Shared.IParameterField
    Get
      Return Me.DataDefinition.ParameterFields(15)
    End Get
  End Property

  <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property Parameter_CreditLimit() As CrystalDecisions.Shared.IParameterField
    Get
      Return Me.DataDefinition.ParameterFields(16)
    End Get
  End Property

  <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property Parameter_IsFCcustomer() As CrystalDecisions.Shared.IParameterField
    Get
      Return Me.DataDefinition.ParameterFields(17)
    End Get
  End Property

  <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property Parameter_IsHideCreditLimit() As CrystalDecisions.Shared.IParameterField
    Get
      ' In this class, positions 18, 19 and 20 are IsHideCreditLimit, VatCompanyRegistrationNumber
      ' and bShowOutStandingAmount. rptAccountStatmentAternateFormat1 puts bShowOutStandingAmount
      ' at 18 instead. Code that fills either report by index therefore cannot share one index map
      ' between the two.
      Return Me.DataDefinition.ParameterFields(18)
    End Get
  End Property

  <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property Parameter_VatCompanyRegistrationNumber() As CrystalDecisions.Shared.IParameterField
    Get
      Return Me.DataDefinition.ParameterFields(19)
    End Get
  End Property

  <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property Parameter_bShowOutStandingAmount() As CrystalDecisions.Shared.IParameterField
    Get
      Return Me.DataDefinition.ParameterFields(20)
    End Get
  End Property

End Class

''' <summary>
''' ToolboxBitmap shows the report.bmp image, embedded beside ExportOptions, as this component's
''' toolbox icon. The class implements ICachedReport so a report source can ask it for
''' rptAccountStatment instances and read its caching settings.
''' </summary>
<ToolboxBitmap(GetType(ExportOptions), "report.bmp")> _
Public Class CachedrptAccountStatment
  Inherits Component
  Implements ICachedReport

  ''' <summary>
  ''' Each call builds a separate report object, so parameter values set on one instance do not
  ''' carry over to the next. The report receives the component's Site so it belongs to the same
  ''' container as the component.
  ''' </summary>
  Public Overridable Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport
    Dim rpt As rptAccountStatment = New rptAccountStatment
    rpt.Site = Me.Site
    Return rpt
  End Function

  ''' <summary>
  ''' Always returns True. The setter ignores the value, so the only way to turn caching off is to
  ''' override this property in a subclass.
  ''' </summary>
  Public Overridable Property IsCacheable() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.IsCacheable
    Get
      Return True
    End Get
    Set(ByVal Value As Boolean)
    End Set
  End Property

  ''' <summary>
  ''' Returns False, which tells the cache not to share database logon information. Assignments are
  ''' discarded here too.
  ''' </summary>
  Public Overridable Property ShareDBLogonInfo() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.ShareDBLogonInfo
    Get
      Return False
    End Get
    Set(ByVal Value As Boolean)
    End Set
  End Property

  ''' <summary>
  ''' Returns the library's default timeout constant. Because the setter is empty, a different
  ''' timeout needs an override.
  ''' </summary>
  Public Overridable Property CacheTimeOut() As TimeSpan Implements CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut
    Get
      Return CachedReportConstants.DEFAULT_TIMEOUT
    End Get
    Set(ByVal Value As TimeSpan)
    End Set
  End Property

  ''' <summary>
  ''' Returns Nothing for every request, so no customised cache key is supplied. The request
  ''' argument is never read.
  ''' </summary>
  Public Overridable Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
    Dim key As String = Nothing
    Return key
  End Function

End Class
