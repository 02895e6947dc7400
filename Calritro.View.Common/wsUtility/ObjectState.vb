Option Strict Off
Option Explicit On

Namespace wsUtility
    
    ''' <summary>
    ''' The change state of an export command or parameter (frmDataExportRequest sends Create,
    ''' Modify, Delete and None).
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Enum ObjectState
        
        None
        
        Create
        
        Modify
        
        Delete
    End Enum
End Namespace
