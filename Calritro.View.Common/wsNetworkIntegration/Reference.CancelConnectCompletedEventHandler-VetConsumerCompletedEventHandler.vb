' Holds the completion-handler delegates and enums shared by the network-integration service
' calls. Every delegate here is a Sub taking the raising object and an operation-specific
' completed-event argument, so a handler receives results only through that argument. No enum
' member has an explicit value, so members count up from 0 in declaration order. XmlSerializer,
' steered by the XmlType namespace, writes each value by its member name. Inserting a member
' shifts every later integer but leaves the XML names alone, so stored or compared integers are
' what move.
Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsNetworkIntegration
    
    ''' <summary>
    ''' A handler bound with AddressOf or Handles must accept an Object and a
    ''' CancelConnectCompletedEventArgs. Visual Basic relaxed delegate conversion also accepts a Sub
    ''' with no parameters at all.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub CancelConnectCompletedEventHandler(ByVal sender As Object, ByVal e As CancelConnectCompletedEventArgs)
    
    ''' <summary>
    ''' The values run None = 0, then Visa = 1 through Electron = 10. A zero-initialised field or
    ''' array element reads as None, so a value never set is distinct from every real card member.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18034")>  _
    Public Enum CardType
        
        None
        
        Visa
        
        MasterCard
        
        AmericanExpress
        
        Diners
        
        Delta
        
        Solo
        
        DebitMastercard
        
        Laser
        
        Maestro
        
        Electron
    End Enum
    
    ''' <summary>
    ''' Because this handler type is a Sub, it returns nothing to the raiser, and any outcome of the
    ''' call is read from the ChangePasswordCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub ChangePasswordCompletedEventHandler(ByVal sender As Object, ByVal e As ChangePasswordCompletedEventArgs)
    
    ''' <summary>
    ''' None = 0, Phone = 1, Mobile = 2, Email = 3, Fax = 4. These are single choices, not bit
    ''' flags: the type has no Flags attribute, and Mobile (2) Or Email (3) gives 3, which is just
    ''' Email.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18034")>  _
    Public Enum CommunicationType
        
        None
        
        Phone
        
        Mobile
        
        Email
        
        Fax
    End Enum
    
    ''' <summary>
    ''' Handler signature for the deposit-confirmation completion: the sender first, then a
    ''' ConfirmDepositCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub ConfirmDepositCompletedEventHandler(ByVal sender As Object, ByVal e As ConfirmDepositCompletedEventArgs)
    
    ''' <summary>
    ''' Handler signature for the Connect completion, the counterpart of CancelConnect above, with
    ''' its own ConnectCompletedEventArgs argument.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub ConnectCompletedEventHandler(ByVal sender As Object, ByVal e As ConnectCompletedEventArgs)
    
    ''' <summary>
    ''' Values run from None = 0 to Reserved = 12, then the states the screens use. Connected is 3
    ''' here but 8 in NetworkConnectionStatus, so convert between the two by name, never by casting
    ''' the integer.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18034")>  _
    Public Enum ConnectionStatusType
        
        None
        
        Incomplete
        
        PendingConnection
        
        Connected
        
        ''' <summary>
        ''' Terminated = 4, DealerClawedBack = 5 and ClawedBack = 6 are separate members, so a test
        ''' against ClawedBack does not match DealerClawedBack.
        ''' </summary>
        Terminated
        
        DealerClawedBack
        
        ClawedBack
        
        CreditCheckPending
        
        ProofPending
        
        PACNumberPending
        
        ''' <summary>
        ''' Cancelled = 10 and SuspendedConnection = 11 sit just before Reserved.
        ''' </summary>
        Cancelled
        
        SuspendedConnection
        
        Reserved
        
        ''' <summary>
        ''' Processing = 13 is the first value past Reserved. It is followed by ToBeActivated 14,
        ''' Activated 15, Active 16, Live 17, OutOfContractChange 18, TransactSuccess 19 and
        ''' VendorConnected 20.
        ''' </summary>
        Processing
        
        ToBeActivated
        
        Activated
        
        Active
        
        Live
        
        OutOfContractChange
        
        TransactSuccess
        
        VendorConnected
    End Enum
    
    ''' <summary>
    ''' Values run from None = 0 to PrePayReplacement = 22. PrePay (4) and Pre_Pay (9) are distinct
    ''' members with distinct XML names, as are New_Connection (10) and NewConnection (20), so a
    ''' test against one spelling misses the other.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18034")>  _
    Public Enum ConnectionType
        
        None
        
        Standard
        
        Upgrade
        
        Migration
        
        PrePay
        
        TMoboleToEEMigration
        
        EEtoEEMigration
        
        OrangeToEEMigration
        
        VasOnly
        
        Pre_Pay
        
        New_Connection
        
        Sim_Only
        
        Tariff_Upgrade
        
        Additional
        
        ExistingPAYG
        
        LesseeUpgrade
        
        HSIM
        
        MVNA
        
        MVNO
        
        MVNE
        
        NewConnection
        
        Replacement
        
        PrePayReplacement
    End Enum
    
    ''' <summary>
    ''' None = 0, Lead = 1, Sharer = 2, Standard = 3. Standard here is 3 while
    ''' ConnectionType.Standard is 1, so members that share a name across these enums do not share a
    ''' number.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18034")>  _
    Public Enum ContactType
        
        None
        
        Lead
        
        Sharer
        
        Standard
    End Enum
    
    ''' <summary>
    ''' None = 0, Personal = 1, Corporate = 2, SubDealer = 3, Distributor = 4, Agent = 5, Dealer =
    ''' 6. Comparing with &lt; or &gt; compares only these declaration positions.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18034")>  _
    Public Enum CustomerType
        
        None
        
        Personal
        
        Corporate
        
        SubDealer
        
        Distributor
        
        Agent
        
        Dealer
    End Enum
    
    ''' <summary>
    ''' None = 0 through ArmedForces = 11, with Other = 10 and ArmedForces declared after it. A
    ''' range check such as value &lt;= Other therefore leaves ArmedForces out.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18034")>  _
    Public Enum EmploymentStatusType
        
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
    ''' This delegate and the two Fetch delegates below share one shape: an Object sender and the
    ''' operation's own completed-event argument, which is where any result is read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub FetchAvailableSOCsForUpgradeCompletedEventHandler(ByVal sender As Object, ByVal e As FetchAvailableSOCsForUpgradeCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub FetchCTNUsageCompletedEventHandler(ByVal sender As Object, ByVal e As FetchCTNUsageCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub FetchSharerInfoCompletedEventHandler(ByVal sender As Object, ByVal e As FetchSharerInfoCompletedEventArgs)
    
    ''' <summary>
    ''' Female = 0 and Male = 1, with no None member. An unassigned Gender field or array element
    ''' therefore reads as Female rather than as an unset value.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18034")>  _
    Public Enum Gender
        
        Female
        
        Male
    End Enum
    
    ''' <summary>
    ''' The five Get delegates from here down differ only in name and in the argument type each
    ''' handler receives.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetAvailablePlansCompletedEventHandler(ByVal sender As Object, ByVal e As GetAvailablePlansCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetAvailableServicesCompletedEventHandler(ByVal sender As Object, ByVal e As GetAvailableServicesCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetOffersCompletedEventHandler(ByVal sender As Object, ByVal e As GetOffersCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetUpgradeConsumerCompletedEventHandler(ByVal sender As Object, ByVal e As GetUpgradeConsumerCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetUpgradePriceCompletedEventHandler(ByVal sender As Object, ByVal e As GetUpgradePriceCompletedEventArgs)
    
    ''' <summary>
    ''' None = 0 through WithHandSet = 10, with SimOnly = 2 and UnSubsidised = 3. The XmlSerializer
    ''' matches names case-sensitively, so UnSubsidised and WithHandSet must keep their capital S
    ''' for the XML to match.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18034")>  _
    Public Enum HandsetOption
        
        None
        
        Subsidised
        
        SimOnly
        
        UnSubsidised
        
        Obtain
        
        Keep
        
        BYOD
        
        TMobile
        
        CN
        
        S1
        
        WithHandSet
    End Enum
    
    ''' <summary>
    ''' Values run from None = 0 to MultipleAddressesPrevoius = 11, then the statuses the screens
    ''' test; Connected is 8.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18034")>  _
    Public Enum NetworkConnectionStatus
        
        None
        
        Accepted
        
        AcceptedConditional
        
        ''' <summary>
        ''' Declined = 3 lies between AcceptedConditional (2) and RequestDeposit (4), so a numeric
        ''' range over the accepted states cannot be written as value &lt;= Declined.
        ''' </summary>
        Declined
        
        RequestDeposit
        
        RequestInfo
        
        Pending
        
        Refer
        
        Connected
        
        NotFound
        
        MultipleAddressesCurrent
        
        MultipleAddressesPrevoius
        
        ''' <summary>
        ''' Approved = 12 is the first value past MultipleAddressesPrevoius. ReferralOk = 13,
        ''' BPO_Star_Referral = 14, and the two long members are 15 and 16.
        ''' </summary>
        Approved
        
        ReferralOk
        
        BPO_Star_Referral
        
        ''' <summary>
        ''' This long member name is also its XML text, which XmlSerializer writes and reads back
        ''' character for character.
        ''' </summary>
        MultipleTransactions_Current_Address_Found_MoveOn_Or_Change_Unknown_CreditStatus
        
        MultiAddressSearchReturnMAXMtellKeys_Please_select_the_previous_Address_key_to_continue
    End Enum
    
    ''' <summary>
    ''' None = 0, Pre = 1, Post = 2, Both = 3. Both is its own member; with no Flags attribute on
    ''' the type, Pre Or Post equals Both only numerically.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18034")>  _
    Public Enum NetworkPayType
        
        None
        
        Pre
        
        Post
        
        Both
    End Enum
    
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18034")>  _
    Public Enum OfferType
        
        ''' <summary>
        ''' None = 0, Upgrade = 1, Blended = 2, AirTime = 3, Retention = 4, buyout_retention = 5.
        ''' </summary>
        None
        
        Upgrade
        
        Blended
        
        AirTime
        
        Retention
        
        ''' <summary>
        ''' The XmlSerializer writes member names as declared, so buyout_retention keeps its
        ''' lower-case, underscored spelling in the XML.
        ''' </summary>
        buyout_retention
    End Enum
    
    ''' <summary>
    ''' None = 0, Cash = 1, Cheque = 2, DebitCard = 3, CreditCard = 4, DirectDebit = 5. DebitCard
    ''' and CreditCard are separate values, so a test against one card member does not match the
    ''' other.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18034")>  _
    Public Enum PaymentMethod
        
        None
        
        Cash
        
        Cheque
        
        DebitCard
        
        CreditCard
        
        DirectDebit
    End Enum
    
    ''' <summary>
    ''' Payment = 0 and Refund = 1, with no None member, so an unset PaymentMode field reads as
    ''' Payment.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18034")>  _
    Public Enum PaymentMode
        
        Payment
        
        Refund
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub ProcessEUFeesCompletedEventHandler(ByVal sender As Object, ByVal e As ProcessEUFeesCompletedEventArgs)
    
    ''' <summary>
    ''' QueryStatus and QueryUpgradeStatus have separate handler types and argument types. One
    ''' handler method can serve both only if its second parameter accepts both argument types.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub QueryStatusCompletedEventHandler(ByVal sender As Object, ByVal e As QueryStatusCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub QueryUpgradeStatusCompletedEventHandler(ByVal sender As Object, ByVal e As QueryUpgradeStatusCompletedEventArgs)
    
    ''' <summary>
    ''' None = 0 through Other = 8, with Tenant = 6 and JointOwner = 7. Other is 8 here but 10 in
    ''' EmploymentStatusType, so a shared member name does not mean a shared number.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18034")>  _
    Public Enum ResidentialStatusType
        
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
    
    ''' <summary>
    ''' Handler signature for the SetEquipment completion, receiving a
    ''' SetEquipmentCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub SetEquipmentCompletedEventHandler(ByVal sender As Object, ByVal e As SetEquipmentCompletedEventArgs)
    
    ''' <summary>
    ''' Values run from None = 0 to Sir = 9, then Blank, Unknown and NA; Ms (5) comes after Dr, not next to Mrs.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18034")>  _
    Public Enum TitleType
        
        None
        
        Mr
        
        Mrs
        
        Miss
        
        Dr
        
        Ms
        
        Lady
        
        Rev
        
        Prof
        
        Sir
        
        ''' <summary>
        ''' Blank = 10, Unknown = 11 and NA = 12 are distinct values, each written to XML under its
        ''' own name.
        ''' </summary>
        Blank
        
        Unknown
        
        NA
    End Enum
    
    ''' <summary>
    ''' None = 0, Consumer = 1, HomeSoleTrader = 2, OfficeSoleTrader = 3, LimitedCompany = 4,
    ''' PartnerShip = 5. The XML name is PartnerShip, with a capital S.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18034")>  _
    Public Enum TradingAsType
        
        None
        
        Consumer
        
        HomeSoleTrader
        
        OfficeSoleTrader
        
        LimitedCompany
        
        PartnerShip
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub UpdateInfoCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateInfoCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub UpgradeCompletedEventHandler(ByVal sender As Object, ByVal e As UpgradeCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub ValidatePortinDetailsCompletedEventHandler(ByVal sender As Object, ByVal e As ValidatePortinDetailsCompletedEventArgs)
    
    ''' <summary>
    ''' Like every delegate here, this one names only a signature. An event of this type can hold
    ''' several handlers, which are called in the order they were added.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub VetConsumerCompletedEventHandler(ByVal sender As Object, ByVal e As VetConsumerCompletedEventArgs)
    
End Namespace
