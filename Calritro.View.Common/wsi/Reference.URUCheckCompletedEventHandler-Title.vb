' Declares the callback signatures a SOAP client uses to report the end of asynchronous
' web-service calls, and an enumeration of honorifics that XML serialization writes and reads by
' member name. Option Strict Off allows implicit narrowing conversions and late binding
' throughout.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsi
    
    ''' <summary>
    ''' Handlers receive URUCheckCompletedEventArgs for the finished call, and sender is the object
    ''' that raised the event.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub URUCheckCompletedEventHandler(ByVal sender As Object, ByVal e As URUCheckCompletedEventArgs)
    
    ''' <summary>
    ''' The base AsyncCompletedEventArgs gives handlers only the error, the cancelled flag and the
    ''' user state, with no result value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub UpdateFulfillmentSaleOrderStatusCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' With no XmlEnumAttribute on any member, each value goes on the wire as its exact name, so
    ''' renaming a member changes the XML, while reordering changes the implicit integers, which
    ''' start at zero.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/calritroservices_1/wsIntegration")>  _
    Public Enum Title
        
        '''<remarks/>
        Baroness
        
        '''<remarks/>
        Baronet
        
        '''<remarks/>
        Captain
        
        '''<remarks/>
        Colonel
        
        '''<remarks/>
        Commander
        
        '''<remarks/>
        Count
        
        '''<remarks/>
        Countess
        
        '''<remarks/>
        Dr
        
        '''<remarks/>
        Duke
        
        '''<remarks/>
        Earl
        
        '''<remarks/>
        Inspector
        
        '''<remarks/>
        Lady
        
        '''<remarks/>
        Lieutenant
        
        '''<remarks/>
        Lord
        
        '''<remarks/>
        LtColonel
        
        '''<remarks/>
        Major
        
        '''<remarks/>
        Marquess
        
        '''<remarks/>
        Mr
        
        '''<remarks/>
        Mrs
        
        '''<remarks/>
        Ms
        
        '''<remarks/>
        Miss
        
        '''<remarks/>
        Prince
        
        '''<remarks/>
        Princess
        
        '''<remarks/>
        Professor
        
        '''<remarks/>
        Reverend
        
        '''<remarks/>
        Reverendd
        
        '''<remarks/>
        RtHon
        
        '''<remarks/>
        RtHonSir
        
        '''<remarks/>
        Sheik
        
        '''<remarks/>
        Sir
        
        '''<remarks/>
        Viscount
    End Enum
End Namespace
