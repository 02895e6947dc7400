Option Strict Off
Option Explicit On

Imports System.Xml.Serialization

Namespace ws
    
    ''' <summary>
    ''' Return type of EmployeePwdSave. No caller reads a member of it, so it maps none.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain")>  _
    Partial Public Class PasswordUpdateResult
    End Class
End Namespace
