' Gives the commission discrepancy subreport layout the same typed wrapper and caching component
' that the main report has. The caching component's CreateReport builds a new
' rptCommissionDescrepencySub, whose fixed ResourceName names the embedded layout. Its five
' section properties read ReportDefinition.Sections by position on each access. No parameter
' properties are declared here. The main report's class exposes the prefixed parameters at
' positions 14 and 15.
Imports System.ComponentModel

'''<summary>
'''The report class for the report rptCommissionDescrepencySub.rpt.
'''</summary>
Public Class rptCommissionDescrepencySub
    Inherits ReportClass

    ''' <summary>
    ''' The setter discards assignments, so reading always returns
    ''' "rptCommissionDescrepencySub.rpt". This string must match the name of the embedded subreport
    ''' layout.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            Return "rptCommissionDescrepencySub.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property

#Region "Sections' variable declarations"
    ''' <summary>
    ''' The five sections map in order to positions 0 through 4, and their numbered names line up
    ''' with position plus one. Reordering sections in the .rpt changes what each property returns.
    ''' </summary>
    <Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden), Global.System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property Section1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(0)
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden), Global.System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property Section2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(1)
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden), Global.System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property Section3() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(2)
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden), Global.System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property Section4() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(3)
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden), Global.System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property Section5() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Position 4 is the last one mapped, so the layout is expected to have at least five
            ' sections.
            Return Me.ReportDefinition.Sections(4)
        End Get
    End Property
#End Region

End Class

''' <summary>
''' This companion mirrors the main report's caching component: constant cacheability, no shared
''' logon info and the library's default timeout.
''' </summary>
<Global.System.Drawing.ToolboxBitmapAttribute(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedrptCommissionDescrepencySub
    Inherits Component
    Implements CrystalDecisions.ReportSource.ICachedReport

#Region " Constructors "
    Public Sub New()
    End Sub
#End Region

#Region " Properties "
    <Browsable(False)> _
    Public Overridable Property IsCacheable() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.IsCacheable
        Get
            Return True
        End Get
        Set(ByVal Value As Boolean)
        End Set
    End Property

    <Browsable(False)> _
    Public Overridable Property ShareDBLogonInfo() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.ShareDBLogonInfo
        Get
            Return False
        End Get
        Set(ByVal Value As Boolean)
        End Set
    End Property

    <Browsable(False)> _
    Public Overridable Property CacheTimeOut() As System.TimeSpan Implements CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut
        Get
            Return CrystalDecisions.ReportSource.CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set(ByVal Value As System.TimeSpan)
        End Set
    End Property
#End Region

#Region " Methods "
    ''' <summary>
    ''' Each call returns a new subreport object that shares this component's Site, which is Nothing
    ''' if the component is not sited.
    ''' </summary>
    Public Overridable Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport
        Dim rpt As rptCommissionDescrepencySub = New rptCommissionDescrepencySub
        rpt.Site = Me.Site
        Return rpt
    End Function

    ''' <summary>
    ''' Returns Nothing without inspecting request, so no request-specific key is produced.
    ''' </summary>
    Public Overridable Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
        Dim key As String = Nothing
        Return key
    End Function
#End Region

End Class
