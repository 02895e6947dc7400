Option Strict Off
Option Explicit On

Namespace wsi
    
    ''' <summary>
    ''' Base of UKAddress. No member of its own is read or written by the client.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(UKAddress)),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/calritroservices_1/wsIntegration")>  _
    Partial Public Class BillableAddress
    End Class
    
    ''' <summary>
    ''' Type of Customer's timeWithEmployer and timeWithBank; no caller sets or reads a member of it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/calritroservices_1/wsIntegration")>  _
    Partial Public Class Duration
    End Class
    
    ''' <summary>
    ''' Result of the supplier order operations; no caller reads a member of it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/calritroservices_1/wsIntegration")>  _
    Partial Public Class SupplierRespond
    End Class
    
    ''' <summary>
    ''' Customer's employmentStatus, with the members of EmploymentStatusType in the network
    ''' integration reference.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/calritroservices_1/wsIntegration")>  _
    Public Enum EmploymentStatus
        
        None
        
        FullTime
        
        LongTerm
        
        SelfEmpl
        
        Student
        
        HousePrsn
        
        Retired
        
        PartTime
        
        ShortTerm
        
        Unemployed
        
        Other
        
        ArmedForces
    End Enum
    
    ''' <summary>
    ''' Customer's employmentType. No caller sets it and no reference lists its values, so it holds
    ''' only the zero value None.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/calritroservices_1/wsIntegration")>  _
    Public Enum EmploymentType
        
        None
    End Enum
    
    ''' <summary>
    ''' Customer's gender, with the members of Gender in the network integration reference.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/calritroservices_1/wsIntegration")>  _
    Public Enum Gender
        
        Female
        
        Male
    End Enum
    
    ''' <summary>
    ''' Customer's maritalStatus. No caller sets it and no reference lists its values, so it holds
    ''' only the zero value None.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/calritroservices_1/wsIntegration")>  _
    Public Enum MaritalStatus
        
        None
    End Enum
    
    ''' <summary>
    ''' Customer's residentialStatus, with the members of ResidentialStatusType in the network
    ''' integration reference.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/calritroservices_1/wsIntegration")>  _
    Public Enum ResidentialStatus
        
        None
        
        Owner
        
        Council
        
        Parents
        
        Furnished
        
        Unfurnished
        
        Tenant
        
        JointOwner
        
        Other
    End Enum
End Namespace
