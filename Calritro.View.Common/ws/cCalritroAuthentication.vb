Option Strict Off
Option Explicit On

Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ws
    
    ''' <summary>
    ''' The SOAP header that the wsMain operations marked with SoapHeaderAttribute("cCalritroAuthenticationValue")
    ''' send: the caller's user name and password, set on wsMain.cCalritroAuthenticationValue before the call.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", IsNullable:=false)>  _
    Partial Public Class cCalritroAuthentication
        Inherits System.Web.Services.Protocols.SoapHeader
        
        ''' <summary>
        ''' Backing store for UserName. XmlSerializer writes the public property, not this private
        ''' field, so the header element is named UserName.
        ''' </summary>
        Private userNameField As String
        
        ''' <summary>
        ''' Backing store for Password, kept exactly as the caller set it.
        ''' </summary>
        Private passwordField As String
        
        Public Property UserName() As String
            Get
                Return Me.userNameField
            End Get
            Set
                ' Stores the value as given, with no trimming or check, so an empty or null name
                ' reaches the serializer unchanged.
                Me.userNameField = value
            End Set
        End Property
        
        Public Property Password() As String
            Get
                Return Me.passwordField
            End Get
            Set
                ' Like the UserName setter, this does no trimming or validation.
                Me.passwordField = value
            End Set
        End Property
    End Class
End Namespace
