' Generated from the wsCustomer pieces beside it: the completion delegates that the pieces use
' and none of them declares. Regenerate rather than edit.
Option Strict Off
Option Explicit On

Namespace wsCustomer
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub CustomerLatestContractEndDateGetCompletedEventHandler(ByVal sender As Object, ByVal e As CustomerLatestContractEndDateGetCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub CustomerLatestContractEndDateGetWithConnectionCompletedEventHandler(ByVal sender As Object, ByVal e As CustomerLatestContractEndDateGetWithConnectionCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub GetCustomerConnectionListCompletedEventHandler(ByVal sender As Object, ByVal e As GetCustomerConnectionListCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ImportAndSaveCustomerAddressCompletedEventHandler(ByVal sender As Object, ByVal e As ImportAndSaveCustomerAddressCompletedEventArgs)
End Namespace
