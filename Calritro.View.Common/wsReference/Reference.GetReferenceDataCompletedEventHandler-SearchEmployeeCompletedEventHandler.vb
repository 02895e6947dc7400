' Declares the completion-handler delegates for the reference-data service, plus the
' ReferenceDataType enum. The enum's 73 members run from None = 0 to LoyaltyGroups = 72 in
' declaration order. Each delegate is a Sub taking an Object sender and its own completed-event
' argument, so any result reaches the handler through that argument.
Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsReference
    
    ''' <summary>
    ''' Handler type for the GetReferenceData completion, whose argument type is
    ''' GetReferenceDataCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0")>  _
    Public Delegate Sub GetReferenceDataCompletedEventHandler(ByVal sender As Object, ByVal e As GetReferenceDataCompletedEventArgs)
    
    ''' <summary>
    ''' The five ImportField delegates from here down each pair one operation with its own argument
    ''' type: audit save, configuration list, configuration save, field list and mapping select.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0")>  _
    Public Delegate Sub ImportFieldAuditSaveCompletedEventHandler(ByVal sender As Object, ByVal e As ImportFieldAuditSaveCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0")>  _
    Public Delegate Sub ImportFieldConfigurationListCompletedEventHandler(ByVal sender As Object, ByVal e As ImportFieldConfigurationListCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0")>  _
    Public Delegate Sub ImportFieldConfigurationSaveCompletedEventHandler(ByVal sender As Object, ByVal e As ImportFieldConfigurationSaveCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0")>  _
    Public Delegate Sub ImportFieldListCompletedEventHandler(ByVal sender As Object, ByVal e As ImportFieldListCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0")>  _
    Public Delegate Sub ImportFieldMappingSelectCompletedEventHandler(ByVal sender As Object, ByVal e As ImportFieldMappingSelectCompletedEventArgs)
    
    ''' <summary>
    ''' Handler signature for the InitializeService completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0")>  _
    Public Delegate Sub InitializeServiceCompletedEventHandler(ByVal sender As Object, ByVal e As InitializeServiceCompletedEventArgs)
    
    ''' <summary>
    ''' Members carry no explicit values, so adding one anywhere but the end renumbers every later
    ''' member. For example, inserting a member just before CardType (33) moves CardType to 34,
    ''' while its XML name stays CardType.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2")>  _
    Public Enum ReferenceDataType
        
        None
        
        ''' <summary>
        ''' SaleOrderStatus = 1 is the first named kind, since None = 0 is what an unset field
        ''' holds.
        ''' </summary>
        SaleOrderStatus
        
        MaritalStatus
        
        EmploymentStatus
        
        EmploymentType
        
        ResidentialStatus
        
        CommunicationType
        
        SupplierRespondStatusID
        
        SaleOrderType
        
        Employee
        
        InvoiceStatus
        
        Title
        
        SendMethod
        
        PaymentTerm
        
        AgeGroup
        
        CustomerCategory
        
        DemographicCategory
        
        EmployeeCountLevel
        
        IndustryCategory
        
        MobilePhoneCountLevel
        
        CustomerSource
        
        TurnoverLevel
        
        AddressType
        
        ProofType
        
        ProofCategory
        
        TradingType
        
        TradingTypeCorporate
        
        Supplier
        
        ConnectionStatus
        
        CreditCheckStatus
        
        DealerCategory
        
        AccountManager
        
        PurchaseOrderStatus
        
        ''' <summary>
        ''' CardType = 33 is only a member name here; it has no tie to the CardType enum of the
        ''' network-integration namespace.
        ''' </summary>
        CardType
        
        SelfbillType
        
        ProductCategory
        
        ProductDepartment
        
        ProductManufacturer
        
        ConnectabilityType
        
        ProductClass
        
        ReplenishingFormula
        
        PaymentMethod
        
        CountryList
        
        PremisesType
        
        CurrencyList
        
        TaxGroupList
        
        SelfBillingPeriod
        
        CreditCategory
        
        NetworkList
        
        Band
        
        SiteList
        
        LocationList
        
        Cv2AvsCheckResultType
        
        ConnectionDefinition
        
        ''' <summary>
        ''' ConnectionType = 54 and CustomerType = 65 are likewise only member names within this
        ''' enum.
        ''' </summary>
        ConnectionType
        
        DeliveryMethod
        
        Channel
        
        StockAvailabilityOptions
        
        TrackableFormat
        
        FileFormat
        
        ProductCategoryCommissionRule
        
        ElementType
        
        ProofField
        
        CampaignProspectStatus
        
        CampaignProspectType
        
        CustomerType
        
        BusinessType
        
        PriceType
        
        DealerReturnStatus
        
        CustomizableReportType
        
        HistoryType
        
        ConnectionCategories
        
        ''' <summary>
        ''' LoyaltyGroups = 72 is the last member, so 72 is the largest defined value.
        ''' </summary>
        LoyaltyGroups
    End Enum
    
    ''' <summary>
    ''' Handler signature for the SearchEmployee completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0")>  _
    Public Delegate Sub SearchEmployeeCompletedEventHandler(ByVal sender As Object, ByVal e As SearchEmployeeCompletedEventArgs)
    
End Namespace
