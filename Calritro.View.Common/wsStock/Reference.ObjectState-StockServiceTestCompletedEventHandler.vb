' Declares the stock service's ObjectState enum and three completion-handler delegates, each
' taking an Object sender and an operation-specific argument.
Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsStock
    
    ''' <summary>
    ''' Unchanged = 0, Added = 1, Modified = 2, Deleted = 3. These match the positions of the
    ''' NONE/NEW/MODIFY/DELETE enums elsewhere but not their names. A by-name Enum.Parse between
    ''' them therefore fails, while an integer cast maps Added to NEW.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2")>  _
    Public Enum ObjectState
        
        Unchanged
        
        Added
        
        Modified
        
        Deleted
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ProductCategoryListCompletedEventHandler(ByVal sender As Object, ByVal e As ProductCategoryListCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ProductDepartmentListCompletedEventHandler(ByVal sender As Object, ByVal e As ProductDepartmentListCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub StockServiceTestCompletedEventHandler(ByVal sender As Object, ByVal e As StockServiceTestCompletedEventArgs)
    
End Namespace
