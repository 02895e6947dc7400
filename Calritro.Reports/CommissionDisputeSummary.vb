' Wraps one embedded Crystal Reports layout as a typed report object. It inherits the project's
' ReportClass, so printing and exporting go through that class's text translation first. The
' resource-name properties tell the engine which embedded layout to load. Their setters discard
' assigned values, so the layout cannot be switched. Section and parameter properties fetch items
' purely by position, so they stay correct only while the layout keeps its sections and parameters
' in the same order.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System.ComponentModel

Public Class CommissionDisputeSummary
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            ' Short file name of the layout, paired with FullResourceName below to identify the
            ' embedded resource; the empty setter keeps it fixed.
            Return "CommissionDisputeSummary.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property

    Public Overrides Property NewGenerator() As Boolean
        Get
            Return True
        End Get
        Set(ByVal value As Boolean)
            ' Do nothing
        End Set
    End Property

    Public Overrides Property FullResourceName() As String
        Get
            ' The namespace-qualified form of the same resource: the project namespace followed by
            ' the file name, matching how embedded resources are named in the assembly manifest.
            Return "Calritro.Reports.CommissionDisputeSummary.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Indices 0 to 6 follow the layout's section order, with the group header at index 2
            ' and the group footer at index 4; reading index 6 below needs a layout with at least
            ' seven sections.
            Return Me.ReportDefinition.Sections(0)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(1)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property GroupHeaderSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(2)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section3() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(3)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property GroupFooterSection1() As CrystalDecisions.CrystalReports.Engine.Section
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
            Return Me.ReportDefinition.Sections(6)
        End Get
    End Property

#Region "Parameter Properties"

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_CurrancySymbol() As IParameterField
        Get
            ' Returns the layout's first parameter field by position (index 0), whatever that
            ' parameter is called in the .rpt.
            Return Me.DataDefinition.ParameterFields(0)
        End Get
    End Property

#End Region

End Class
