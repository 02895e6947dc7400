Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System.ComponentModel
Imports System.Drawing


Public Class rptSupplierCreditNote
    Inherits ReportClass
    
    Public Overrides Property ResourceName() As String
        Get
            Return "rptSupplierCreditNote.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property
    
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden),  _
     Browsable(false)>  _
    Public ReadOnly Property Section1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(0)
        End Get
    End Property
    
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden),  _
     Browsable(false)>  _
    Public ReadOnly Property Section2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(1)
        End Get
    End Property
    
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden),  _
     Browsable(false)>  _
    Public ReadOnly Property GroupHeaderSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(2)
        End Get
    End Property
    
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden),  _
     Browsable(false)>  _
    Public ReadOnly Property Section3() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(3)
        End Get
    End Property
    
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden),  _
     Browsable(false)>  _
    Public ReadOnly Property GroupFooterSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(4)
        End Get
    End Property
    
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden),  _
     Browsable(false)>  _
    Public ReadOnly Property Section4() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(5)
        End Get
    End Property
    
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden),  _
     Browsable(false)>  _
    Public ReadOnly Property Section5() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(6)
        End Get
    End Property
    
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden),  _
     Browsable(false)>  _
    Public ReadOnly Property Parameter_CompanyName() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(0)
        End Get
    End Property
    
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden),  _
     Browsable(false)>  _
    Public ReadOnly Property Parameter_CompanyAddress() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(1)
        End Get
    End Property
    
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden),  _
     Browsable(false)>  _
    Public ReadOnly Property Parameter_CompanyRegistration() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(2)
        End Get
    End Property
    
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden),  _
     Browsable(false)>  _
    Public ReadOnly Property Parameter_Version() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(3)
        End Get
    End Property
    
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden),  _
     Browsable(false)>  _
    Public ReadOnly Property Parameter_Currency() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(4)
        End Get
    End Property
    
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden),  _
     Browsable(false)>  _
    Public ReadOnly Property Parameter_SupplierCreditNoteID() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(5)
        End Get
    End Property
End Class

<ToolboxBitmapAttribute(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")>  _
Public Class CachedrptSupplierCreditNote
    Inherits Component
    Implements ICachedReport
    
    Public Overridable Property IsCacheable() As Boolean Implements ICachedReport.IsCacheable
        Get
            Return true
        End Get
        Set
            'Do nothing
        End Set
    End Property
    
    Public Overridable Property ShareDBLogonInfo() As Boolean Implements ICachedReport.ShareDBLogonInfo
        Get
            Return false
        End Get
        Set
            'Do nothing
        End Set
    End Property
    
    Public Overridable Property CacheTimeOut() As TimeSpan Implements ICachedReport.CacheTimeOut
        Get
            Return CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set
            'Do nothing
        End Set
    End Property
    
    Public Overridable Function CreateReport() As ReportDocument Implements ICachedReport.CreateReport
        Dim rpt As rptSupplierCreditNote = New rptSupplierCreditNote()
        rpt.Site = Me.Site
        Return rpt
    End Function
    
    Public Overridable Function GetCustomizedCacheKey(ByVal request As RequestContext) As String Implements ICachedReport.GetCustomizedCacheKey
        Dim key As String = CType(nothing,String)
        'The key will default to the rpt filename, plus all of the record selection formulas and 
        'parameter values, that are passed in or default as part of the report.  The logon information
        'is not part of this key. 
        'When using your own cache key, you must overwite all of what is being passed in
        'This means supplying your own record selction and parameter field information 
        Return key
    End Function
End Class
