' Declares the three completion-handler delegates of the reports service. Each is a Sub taking an
' Object sender and the matching report's completed-event argument.
Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsReports
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub GPbyTariffCategoryReportCompletedEventHandler(ByVal sender As Object, ByVal e As GPbyTariffCategoryReportCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub StaffCommissionGPBreakDownReportCompletedEventHandler(ByVal sender As Object, ByVal e As StaffCommissionGPBreakDownReportCompletedEventArgs)
    
    ''' <summary>
    ''' wsReportTest keeps its lower-case first letter in both the delegate name and the argument
    ''' type name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub wsReportTestCompletedEventHandler(ByVal sender As Object, ByVal e As wsReportTestCompletedEventArgs)
    
End Namespace
