' Declares the completion-handler delegates for the stock API's product, category, department,
' manufacturer and inventory calls, plus its ObjectState enum. Each delegate is a Sub receiving an
' Object sender and the operation's own completed-event argument.
Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsStockAPI
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
    Public Delegate Sub ApplicationProductImageListCompletedEventHandler(ByVal sender As Object, ByVal e As ApplicationProductImageListCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
    Public Delegate Sub ApplicationProductListCompletedEventHandler(ByVal sender As Object, ByVal e As ApplicationProductListCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
    Public Delegate Sub InventorySelectCompletedEventHandler(ByVal sender As Object, ByVal e As InventorySelectCompletedEventArgs)
    
    ''' <summary>
    ''' The import operations for manufacturers, categories, departments and products each get a
    ''' separate handler type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
    Public Delegate Sub ManufacturerImportCompletedEventHandler(ByVal sender As Object, ByVal e As ManufacturerImportCompletedEventArgs)
    
    ''' <summary>
    ''' NONE = 0, NEW = 1, MODIFY = 2, DELETE = 3. Despite the similar namespace name, this is not
    ''' wsStock.ObjectState, whose members are Unchanged, Added, Modified and Deleted.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0")>  _
    Public Enum ObjectState
        
        NONE
        
        [NEW]
        
        MODIFY
        
        DELETE
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
    Public Delegate Sub ProductCategoryImportCompletedEventHandler(ByVal sender As Object, ByVal e As ProductCategoryImportCompletedEventArgs)
    
    ''' <summary>
    ''' ProductCategoryList and ProductDepartmentList also exist in wsStock as separate delegate
    ''' types. An unqualified name is ambiguous when both namespaces are imported.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
    Public Delegate Sub ProductCategoryListCompletedEventHandler(ByVal sender As Object, ByVal e As ProductCategoryListCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
    Public Delegate Sub ProductDepartmentImportCompletedEventHandler(ByVal sender As Object, ByVal e As ProductDepartmentImportCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
    Public Delegate Sub ProductDepartmentListCompletedEventHandler(ByVal sender As Object, ByVal e As ProductDepartmentListCompletedEventArgs)
    
    ''' <summary>
    ''' ProductImport, the last handler type, takes a ProductImportCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
    Public Delegate Sub ProductImportCompletedEventHandler(ByVal sender As Object, ByVal e As ProductImportCompletedEventArgs)
    
End Namespace
