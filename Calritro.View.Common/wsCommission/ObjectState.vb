Option Strict Off
Option Explicit On

Namespace wsCommission
    
    ''' <summary>
    ''' The change state of a commission object sent to the service, named as in the ObjectState of
    ''' the other API references.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Enum ObjectState
        
        NONE
        
        [NEW]
        
        MODIFY
        
        DELETE
    End Enum
End Namespace
