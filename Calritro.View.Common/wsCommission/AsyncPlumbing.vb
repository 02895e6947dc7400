' Generated from the wsStaffCommission pieces beside it: the completion delegates that the pieces use
' and none of them declares. Regenerate rather than edit.
Option Strict Off
Option Explicit On

Namespace wsCommission
    
    ''' <summary>
    ''' Every delegate in this namespace pairs an Object sender with an argument type of its own, so
    ''' the type of the second parameter tells which call's completion a handler receives.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub CalculateSaleOrderStaffCommissionCompletedEventHandler(ByVal sender As Object, ByVal e As CalculateSaleOrderStaffCommissionCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub HandsetTariffStaffCommissionListCompletedEventHandler(ByVal sender As Object, ByVal e As HandsetTariffStaffCommissionListCompletedEventArgs)
    
    ''' <summary>
    ''' ListSearch and List are separate delegates with separate argument types, so subscribing to
    ''' both takes a handler for each signature.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub HandsetTariffStaffCommissionListSearchCompletedEventHandler(ByVal sender As Object, ByVal e As HandsetTariffStaffCommissionListSearchCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub HandsetTariffStaffCommissionSaveCompletedEventHandler(ByVal sender As Object, ByVal e As HandsetTariffStaffCommissionSaveCompletedEventArgs)
    
    ''' <summary>
    ''' The product List and Save delegates follow the handset tariff ones, and each is keyed to its
    ''' own argument type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ProductStaffCommissionListCompletedEventHandler(ByVal sender As Object, ByVal e As ProductStaffCommissionListCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ProductStaffCommissionSaveCompletedEventHandler(ByVal sender As Object, ByVal e As ProductStaffCommissionSaveCompletedEventArgs)
    
    ''' <summary>
    ''' Because sender is typed Object, a handler that needs the calling client must cast it before
    ''' use.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub StaffCommissionTestCompletedEventHandler(ByVal sender As Object, ByVal e As StaffCommissionTestCompletedEventArgs)
End Namespace
