Option Strict Off
Option Explicit On

Namespace wsCustomer
    
    ''' <summary>
    ''' The type of a Connection returned by GetCustomerConnectionList; its members are those of
    ''' the same enum in the network integration reference.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Enum ConnectionType
        
        None
        
        Standard
        
        Upgrade
        
        Migration
        
        PrePay
        
        TMoboleToEEMigration
        
        EEtoEEMigration
        
        OrangeToEEMigration
    End Enum
End Namespace
