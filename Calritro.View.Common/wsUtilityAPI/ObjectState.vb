Option Strict Off
Option Explicit On

Namespace wsUtilityAPI
    
    ''' <summary>
    ''' The change state of a ModelBase object; frmQuickLinkSetup sends Add for a new quick link and
    ''' Update for an existing one. None is the state of an object left unchanged.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Enum ObjectState
        
        None
        
        Add
        
        Update
    End Enum
End Namespace
