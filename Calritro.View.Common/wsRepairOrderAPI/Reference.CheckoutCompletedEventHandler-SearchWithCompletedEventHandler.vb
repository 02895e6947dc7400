' Declares the completion-handler delegates for the repair-order service and its own four-member
' ObjectState enum. Each delegate is a Sub whose handlers get an Object sender and the operation's
' completed-event argument.
Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsRepairOrderAPI
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub CheckoutCompletedEventHandler(ByVal sender As Object, ByVal e As CheckoutCompletedEventArgs)
    
    ''' <summary>
    ''' NONE = 0, NEW = 1, MODIFY = 2, DELETE = 3. An unset ObjectState field reads as NONE, and the
    ''' XML carries the names, not these numbers.
    ''' </summary>
    <Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2")>  _
    Public Enum ObjectState
        
        NONE
        
        [NEW]
        
        MODIFY
        
        DELETE
    End Enum
    
    ''' <summary>
    ''' The RepairOrderList, Select, StatusUpdate and SummaryInfoSelect operations each have their
    ''' own handler type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub RepairOrderListCompletedEventHandler(ByVal sender As Object, ByVal e As RepairOrderListCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub RepairOrderSelectCompletedEventHandler(ByVal sender As Object, ByVal e As RepairOrderSelectCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub RepairOrderStatusUpdateCompletedEventHandler(ByVal sender As Object, ByVal e As RepairOrderStatusUpdateCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub RepairOrderSummaryInfoSelectCompletedEventHandler(ByVal sender As Object, ByVal e As RepairOrderSummaryInfoSelectCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub SaleOrderWithItemListCompletedEventHandler(ByVal sender As Object, ByVal e As SaleOrderWithItemListCompletedEventArgs)
    
    ''' <summary>
    ''' SaveCompletedEventHandler and SearchWithCompletedEventHandler have short names. Inside this
    ''' namespace they refer to this service's Save and SearchWith argument types, and an
    ''' unqualified use elsewhere depends on the imports in scope.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub SaveCompletedEventHandler(ByVal sender As Object, ByVal e As SaveCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub SearchWithCompletedEventHandler(ByVal sender As Object, ByVal e As SearchWithCompletedEventArgs)
    
End Namespace
