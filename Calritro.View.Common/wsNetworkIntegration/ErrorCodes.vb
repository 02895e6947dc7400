Option Strict Off
Option Explicit On

Namespace wsNetworkIntegration
    
    ''' <summary>
    ''' Values of a reply's ErrorCode. PartialSuccess is 8: the code with which Connect reports its
    ''' per-connection results when not every line connected, the value the other Connect and
    ''' Upgrade callers test as a literal 8.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18034"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Enum ErrorCodeType
        
        PartialSuccess = 8
    End Enum
    
    ''' <summary>
    ''' Network-side values of a reply's ErrorCode. BusinessObjectOOCExists marks a Connect reply
    ''' that carries out-of-contract connection results; like PartialSuccess it is the code under
    ''' which Connect returns per-connection results.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18034"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Enum NetworkErrorCode
        
        BusinessObjectOOCExists = 8
    End Enum
End Namespace
