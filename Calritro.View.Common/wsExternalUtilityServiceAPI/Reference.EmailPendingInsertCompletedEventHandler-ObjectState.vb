' Declares three completion-handler delegates for the email-pending and template-list calls. It
' also declares an ObjectState enum whose four members take the values 0 to 3 in declaration
' order.
Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsExternalUtilityServiceAPI
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub EmailPendingInsertCompletedEventHandler(ByVal sender As Object, ByVal e As EmailPendingInsertCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub EmailPendingListInsertCompletedEventHandler(ByVal sender As Object, ByVal e As EmailPendingListInsertCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub EmailTemplateListCompletedEventHandler(ByVal sender As Object, ByVal e As EmailTemplateListCompletedEventArgs)
    
    ''' <summary>
    ''' NONE = 0, NEW = 1, MODIFY = 2, DELETE = 3. XmlSerializer writes the member name, so renaming
    ''' a member changes the XML, while reordering changes only the integers.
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
    
End Namespace
