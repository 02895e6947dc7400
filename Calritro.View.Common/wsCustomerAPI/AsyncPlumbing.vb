' Generated from the CustomerService pieces beside it: the completion delegates that the pieces use
' and none of them declares. Regenerate rather than edit.
Option Strict Off
Option Explicit On

Namespace wsCustomerAPI
    
    ''' <summary>
    ''' Each delegate here receives an Object sender and an argument type named after its call, so
    ''' the second parameter of a handler decides which completion it can be attached to.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub AccountStatementListCompletedEventHandler(ByVal sender As Object, ByVal e As AccountStatementListCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub CommissionStatementDetailListCompletedEventHandler(ByVal sender As Object, ByVal e As CommissionStatementDetailListCompletedEventArgs)
    
    ''' <summary>
    ''' The commission statement list and detail list delegates likewise take distinct argument
    ''' types, one for each call.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub CommissionStatementListCompletedEventHandler(ByVal sender As Object, ByVal e As CommissionStatementListCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub CustomerListCompletedEventHandler(ByVal sender As Object, ByVal e As CustomerListCompletedEventArgs)
    
    ''' <summary>
    ''' CustomerSave and the select delegates are separate types even though all of them take the
    ''' sender as Object; only the type of e differs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub CustomerSaveCompletedEventHandler(ByVal sender As Object, ByVal e As CustomerSaveCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub CustomerSelectCompletedEventHandler(ByVal sender As Object, ByVal e As CustomerSelectCompletedEventArgs)
    
    ''' <summary>
    ''' CustomerSelectV2 has an argument type apart from that of CustomerSelect, so the two are
    ''' subscribed with separate handler signatures.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub CustomerSelectV2CompletedEventHandler(ByVal sender As Object, ByVal e As CustomerSelectV2CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub SelfBillListCompletedEventHandler(ByVal sender As Object, ByVal e As SelfBillListCompletedEventArgs)
    
    ''' <summary>
    ''' Like the other delegates, this one gives the sender only as Object, so a handler must cast
    ''' it to reach the calling client.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub SelfBillSelectCompletedEventHandler(ByVal sender As Object, ByVal e As SelfBillSelectCompletedEventArgs)
End Namespace
