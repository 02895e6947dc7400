' Declares the handler signature for the GetPrePaidCard completion event: an Object sender and a
' GetPrePaidCardCompletedEventArgs.
Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsEPayment
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0")>  _
    Public Delegate Sub GetPrePaidCardCompletedEventHandler(ByVal sender As Object, ByVal e As GetPrePaidCardCompletedEventArgs)
    
End Namespace
