' Declares the completion-handler delegates for the sale-order service and this service's
' ObjectState enum. Every delegate is a Sub with an Object sender and an argument type named after
' its operation.
Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsSaleServiceAPI
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub HotDealsListCompletedEventHandler(ByVal sender As Object, ByVal e As HotDealsListCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub InvoiceEmailCompletedEventHandler(ByVal sender As Object, ByVal e As InvoiceEmailCompletedEventArgs)
    
    ''' <summary>
    ''' This enum has the same members and values (0 to 3) as the other NONE/NEW/MODIFY/DELETE
    ''' enums, yet it is a distinct type in this namespace. Values therefore move between namespaces
    ''' only by cast or by name.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2")>  _
    Public Enum ObjectState
        
        NONE
        
        [NEW]
        
        MODIFY
        
        DELETE
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub SaleOrderCancelCompletedEventHandler(ByVal sender As Object, ByVal e As SaleOrderCancelCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub SaleOrderListCompletedEventHandler(ByVal sender As Object, ByVal e As SaleOrderListCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for generating the next sale-order reference; any result travels in the
    ''' argument.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub SaleOrderNextReferenceGenerateCompletedEventHandler(ByVal sender As Object, ByVal e As SaleOrderNextReferenceGenerateCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub SaleOrderSaveCompletedEventHandler(ByVal sender As Object, ByVal e As SaleOrderSaveCompletedEventArgs)
    
    ''' <summary>
    ''' SaleOrderSaveWithDespatch has its own handler type, apart from SaleOrderSave above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub SaleOrderSaveWithDespatchCompletedEventHandler(ByVal sender As Object, ByVal e As SaleOrderSaveWithDespatchCompletedEventArgs)
    
    ''' <summary>
    ''' Handler signature for the SaleOrderSelect completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub SaleOrderSelectCompletedEventHandler(ByVal sender As Object, ByVal e As SaleOrderSelectCompletedEventArgs)
    
End Namespace
