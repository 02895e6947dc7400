Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsNetworkIntegration
    
    ''' <summary>
    ''' Holds one card's details as plain strings plus a CardType reference and a Boolean flag.
    ''' XmlTypeAttribute puts the XML type in the namespace named in its argument, so changing that
    ''' argument changes how instances are qualified and they stop matching a peer that expects the
    ''' old namespace. SerializableAttribute lets runtime serializers copy the private fields,
    ''' DebuggerStepThroughAttribute makes the debugger step over these accessors, and
    ''' DesignerCategoryAttribute("code") keeps the designer from opening the class as a component.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18034"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class PaymentCard
        
        Private holderNameField As String
        
        ''' <summary>
        ''' CardType is a separate type held by reference; it stays Nothing until set, and a Nothing
        ''' reference is left out of the XML rather than written as an empty element.
        ''' </summary>
        Private cardTypeDetailsField As CardType
        
        Private cardNumberField As String
        
        Private validFromField As String
        
        Private validToField As String
        
        Private issueNumberField As String
        
        Private cV2Field As String
        
        Private cardNameField As String
        
        ''' <summary>
        ''' A Boolean defaults to False, so a card whose flag was never assigned reads False and is
        ''' indistinguishable from one explicitly marked False.
        ''' </summary>
        Private cardVerifiedField As Boolean
        
        ''' <summary>
        ''' The element name in the XML is taken from the property name, so renaming HolderName or
        ''' any sibling property changes the wire format as well as the API.
        ''' </summary>
        Public Property HolderName() As String
            Get
                Return Me.holderNameField
            End Get
            Set
                Me.holderNameField = value
            End Set
        End Property
        
        Public Property CardTypeDetails() As CardType
            Get
                Return Me.cardTypeDetailsField
            End Get
            Set
                Me.cardTypeDetailsField = value
            End Set
        End Property
        
        Public Property CardNumber() As String
            Get
                Return Me.cardNumberField
            End Get
            Set
                Me.cardNumberField = value
            End Set
        End Property
        
        ''' <summary>
        ''' ValidFrom and ValidTo are Strings, not Dates, so no parsing or format check happens
        ''' here; whatever text the caller assigns, in whatever layout, is sent unchanged.
        ''' </summary>
        Public Property ValidFrom() As String
            Get
                Return Me.validFromField
            End Get
            Set
                Me.validFromField = value
            End Set
        End Property
        
        Public Property ValidTo() As String
            Get
                Return Me.validToField
            End Get
            Set
                Me.validToField = value
            End Set
        End Property
        
        ''' <summary>
        ''' IssueNumber is text, so a value such as "01" keeps its leading zero, which an Integer
        ''' property would drop.
        ''' </summary>
        Public Property IssueNumber() As String
            Get
                Return Me.issueNumberField
            End Get
            Set
                Me.issueNumberField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The setter stores the value exactly as given; nothing in this class trims, pads, masks
        ''' or checks the length of CV2 before it is serialized.
        ''' </summary>
        Public Property CV2() As String
            Get
                Return Me.cV2Field
            End Get
            Set
                Me.cV2Field = value
            End Set
        End Property
        
        Public Property CardName() As String
            Get
                Return Me.cardNameField
            End Get
            Set
                Me.cardNameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Being a value type with no companion Specified member, CardVerified is always written by
        ''' the XML serializer, even when never assigned, in which case False is sent.
        ''' </summary>
        Public Property CardVerified() As Boolean
            Get
                Return Me.cardVerifiedField
            End Get
            Set
                Me.cardVerifiedField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Adds a timestamp and a text to whatever TransactionInfo carries; when an instance is
    ''' serialized, the public members inherited from TransactionInfo are written alongside these
    ''' two.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18034"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class NetworkMessage
        Inherits TransactionInfo
        
        ''' <summary>
        ''' Date is a value type, so an unassigned MessageDate holds Date.MinValue rather than
        ''' Nothing and is still written out; callers that need "no date" must check for
        ''' Date.MinValue themselves.
        ''' </summary>
        Private messageDateField As Date
        
        Private messageField As String
        
        Public Property MessageDate() As Date
            Get
                Return Me.messageDateField
            End Get
            Set
                Me.messageDateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This Message is a String on NetworkMessage; ContractInfo.Message is a different property
        ''' whose type is NetworkMessage itself, so contract.Message.Message reaches this text.
        ''' </summary>
        Public Property Message() As String
            Get
                Return Me.messageField
            End Get
            Set
                Me.messageField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Aggregates the data of one contract record on top of TransactionInfo: applicant, current and
    ''' previous addresses, payment details, a NetworkMessage, a ConnectionInfo array, porting,
    ''' credit-check and company details, offers and several scalar identifiers and flags.
    ''' ConnectionType, HandsetOption, ConnectionReference and Ban appear both here and on each
    ''' ConnectionInfo, and nothing keeps the two levels in step, so code reading one level must not
    ''' assume the other matches.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18034"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ContractInfo
        Inherits TransactionInfo
        
        ''' <summary>
        ''' This count is independent of the ConnectionInfo array; for example ConnectionsRequested
        ''' can be 2 while ConnectionInfo holds one entry or is Nothing, and no code here reconciles
        ''' them.
        ''' </summary>
        Private connectionsRequestedField As Integer
        
        Private consumerTypeField As CustomerType
        
        Private optOutField As Boolean
        
        ''' <summary>
        ''' Applicant, CurrentAddress and the other object-typed fields start as Nothing; the
        ''' serializer omits a Nothing reference, so the matching element simply does not appear.
        ''' </summary>
        Private applicantField As Customer
        
        Private currentAddressField As Address
        
        ''' <summary>
        ''' An array field defaults to Nothing. When serialized, a Nothing array is omitted, while
        ''' an empty array still produces an empty wrapper element, so Nothing and a zero-length
        ''' array can look different on the wire.
        ''' </summary>
        Private previousAddressesField() As Address
        
        Private tradingAsField As String
        
        Private paymentInformationField As Payment
        
        Private banField As String
        
        ''' <summary>
        ''' Holds a whole NetworkMessage object, which carries TransactionInfo members as well as
        ''' MessageDate and Message text.
        ''' </summary>
        Private messageField As NetworkMessage
        
        Private connectionInfoField() As ConnectionInfo
        
        Private portingInfoField As PortingInfo
        
        Private creditCheckField As CreditCheck
        
        Private companyInfoField As CompanyInfo
        
        Private connectionTypeField As ConnectionType
        
        Private handsetOptionField As HandsetOption
        
        Private connectionReferenceField As String
        
        ''' <summary>
        ''' Offers is an array of Offer; as with the other arrays here, the property hands out the
        ''' stored array itself, so changing an element through the getter changes this object's
        ''' data.
        ''' </summary>
        Private offersField() As Offer
        
        Private connectionPhoneNoField As String
        
        ''' <summary>
        ''' MaxMRCThreshold is a Decimal, while the switch in applyMRCThresholdField is a String
        ''' rather than a Boolean; nothing in this class reads one to interpret the other.
        ''' </summary>
        Private maxMRCThresholdField As Decimal
        
        Private applyMRCThresholdField As String
        
        Private currentStackIdField As String
        
        Private upgradeEligibilityStatusField As String
        
        Private migrationCTNField As String
        
        Private existingMobileField As String
        
        ''' <summary>
        ''' The three fields from here down keep their b and m prefixes in the property names too,
        ''' so those prefixes appear in the XML element names.
        ''' </summary>
        Private bSharerConnectionField As Boolean
        
        Private bExistingCustomerField As Boolean
        
        Private mPreviousNetworkIDField As String
        
        ''' <summary>
        ''' An Integer property is always serialized; an unset count therefore goes out as 0.
        ''' </summary>
        Public Property ConnectionsRequested() As Integer
            Get
                Return Me.connectionsRequestedField
            End Get
            Set
                Me.connectionsRequestedField = value
            End Set
        End Property
        
        Public Property ConsumerType() As CustomerType
            Get
                Return Me.consumerTypeField
            End Get
            Set
                Me.consumerTypeField = value
            End Set
        End Property
        
        Public Property OptOut() As Boolean
            Get
                Return Me.optOutField
            End Get
            Set
                Me.optOutField = value
            End Set
        End Property
        
        Public Property Applicant() As Customer
            Get
                Return Me.applicantField
            End Get
            Set
                Me.applicantField = value
            End Set
        End Property
        
        Public Property CurrentAddress() As Address
            Get
                Return Me.currentAddressField
            End Get
            Set
                Me.currentAddressField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The getter returns the stored array reference, not a copy, so adding to a collection
        ''' built from it does not change this object, but assigning an element does.
        ''' </summary>
        Public Property PreviousAddresses() As Address()
            Get
                Return Me.previousAddressesField
            End Get
            Set
                Me.previousAddressesField = value
            End Set
        End Property
        
        Public Property TradingAs() As String
            Get
                Return Me.tradingAsField
            End Get
            Set
                Me.tradingAsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike its siblings this property starts with a lower-case letter, and the serializer
        ''' uses the name as written, so the element is "paymentInformation"; capitalising it would
        ''' change the XML the peer receives.
        ''' </summary>
        Public Property paymentInformation() As Payment
            Get
                Return Me.paymentInformationField
            End Get
            Set
                Me.paymentInformationField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Ban here is the contract-level value; each ConnectionInfo has its own Ban that is stored
        ''' separately.
        ''' </summary>
        Public Property Ban() As String
            Get
                Return Me.banField
            End Get
            Set
                Me.banField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Setting this replaces the reference; the previous NetworkMessage object is not changed
        ''' or copied.
        ''' </summary>
        Public Property Message() As NetworkMessage
            Get
                Return Me.messageField
            End Get
            Set
                Me.messageField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Property and element type share the name ConnectionInfo; the array may be Nothing, empty
        ''' or of any length regardless of ConnectionsRequested.
        ''' </summary>
        Public Property ConnectionInfo() As ConnectionInfo()
            Get
                Return Me.connectionInfoField
            End Get
            Set
                Me.connectionInfoField = value
            End Set
        End Property
        
        Public Property PortingInfo() As PortingInfo
            Get
                Return Me.portingInfoField
            End Get
            Set
                Me.portingInfoField = value
            End Set
        End Property
        
        Public Property CreditCheck() As CreditCheck
            Get
                Return Me.creditCheckField
            End Get
            Set
                Me.creditCheckField = value
            End Set
        End Property
        
        Public Property CompanyInfo() As CompanyInfo
            Get
                Return Me.companyInfoField
            End Get
            Set
                Me.companyInfoField = value
            End Set
        End Property
        
        Public Property ConnectionType() As ConnectionType
            Get
                Return Me.connectionTypeField
            End Get
            Set
                Me.connectionTypeField = value
            End Set
        End Property
        
        Public Property HandsetOption() As HandsetOption
            Get
                Return Me.handsetOptionField
            End Get
            Set
                Me.handsetOptionField = value
            End Set
        End Property
        
        Public Property ConnectionReference() As String
            Get
                Return Me.connectionReferenceField
            End Get
            Set
                Me.connectionReferenceField = value
            End Set
        End Property
        
        Public Property Offers() As Offer()
            Get
                Return Me.offersField
            End Get
            Set
                Me.offersField = value
            End Set
        End Property
        
        Public Property ConnectionPhoneNo() As String
            Get
                Return Me.connectionPhoneNoField
            End Get
            Set
                Me.connectionPhoneNoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A Decimal defaults to 0 and is always written, so an unassigned threshold is sent as 0
        ''' and cannot be told apart from an explicit zero.
        ''' </summary>
        Public Property MaxMRCThreshold() As Decimal
            Get
                Return Me.maxMRCThresholdField
            End Get
            Set
                Me.maxMRCThresholdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The value is free text; nothing here restricts it to particular words or parses it as a
        ''' Boolean.
        ''' </summary>
        Public Property ApplyMRCThreshold() As String
            Get
                Return Me.applyMRCThresholdField
            End Get
            Set
                Me.applyMRCThresholdField = value
            End Set
        End Property
        
        Public Property CurrentStackId() As String
            Get
                Return Me.currentStackIdField
            End Get
            Set
                Me.currentStackIdField = value
            End Set
        End Property
        
        Public Property UpgradeEligibilityStatus() As String
            Get
                Return Me.upgradeEligibilityStatusField
            End Get
            Set
                Me.upgradeEligibilityStatusField = value
            End Set
        End Property
        
        Public Property MigrationCTN() As String
            Get
                Return Me.migrationCTNField
            End Get
            Set
                Me.migrationCTNField = value
            End Set
        End Property
        
        Public Property ExistingMobile() As String
            Get
                Return Me.existingMobileField
            End Get
            Set
                Me.existingMobileField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The element name is bSharerConnection with the prefix; a rename on this side without the
        ''' same change on the peer breaks the match.
        ''' </summary>
        Public Property bSharerConnection() As Boolean
            Get
                Return Me.bSharerConnectionField
            End Get
            Set
                Me.bSharerConnectionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Defaults to False; like other Boolean properties here it is always written.
        ''' </summary>
        Public Property bExistingCustomer() As Boolean
            Get
                Return Me.bExistingCustomerField
            End Get
            Set
                Me.bExistingCustomerField = value
            End Set
        End Property
        
        ''' <summary>
        ''' mPreviousNetworkID is a String, whereas ConnectionInfo.UpgradingNetworkID is an Integer,
        ''' so comparing the two needs an explicit conversion.
        ''' </summary>
        Public Property mPreviousNetworkID() As String
            Get
                Return Me.mPreviousNetworkIDField
            End Get
            Set
                Me.mPreviousNetworkIDField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Describes one entry of ContractInfo.ConnectionInfo: identifiers, status, dates, service
    ''' options, price plan, handset and connection type, payment types and a monthly charge. The
    ''' attribute order differs from the classes above, but attribute order has no effect on
    ''' serialization.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18034"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ConnectionInfo
        
        Private connectionIDField As String
        
        Private mSISDNField As String
        
        Private iMEINoField As String
        
        Private simSerialField As String
        
        Private tarrifField As String
        
        ''' <summary>
        ''' Status is a ConnectionStatusType value; as a value-typed field it would read its default
        ''' when unset, and the serializer writes it regardless.
        ''' </summary>
        Private statusField As ConnectionStatusType
        
        Private pACNumberField As String
        
        ''' <summary>
        ''' ActivationDate holds Date.MinValue until assigned and is always serialized, so an unset
        ''' activation goes out as that minimum value.
        ''' </summary>
        Private activationDateField As Date
        
        ''' <summary>
        ''' ServiceOptions and SOCS are separate arrays; nothing ties an element of one to an
        ''' element of the other or keeps their lengths equal.
        ''' </summary>
        Private serviceOptionsField() As ServiceOption
        
        Private sOCSField() As String
        
        Private banField As String
        
        Private networkVendorTransactionIDField As String
        
        ''' <summary>
        ''' ConnectionDuration is an Integer with no unit recorded in this class; an unset value is
        ''' 0.
        ''' </summary>
        Private connectionDurationField As Integer
        
        Private pricePlanField As PricePlan
        
        Private handsetOptionField As HandsetOption
        
        Private connectionTypeField As ConnectionType
        
        Private connectionReferenceField As String
        
        Private portingMSISDNField As String
        
        ''' <summary>
        ''' Recurring and usage payment types are two independent NetworkPayType values and may
        ''' differ on the same connection.
        ''' </summary>
        Private recurringPaymentTypeField As NetworkPayType
        
        Private usagePaymentTypeField As NetworkPayType
        
        Private upgradingNetworkIDField As Integer
        
        ''' <summary>
        ''' The charge is a Double, not a Decimal, so a value such as 10.1 is held as the nearest
        ''' binary fraction; comparing it with the Decimal ContractInfo.MaxMRCThreshold mixes
        ''' numeric types and should convert explicitly.
        ''' </summary>
        Private monthlyRecurringChargeField As Double
        
        ''' <summary>
        ''' The currency symbol is kept apart from the amount; the amount itself carries no
        ''' currency, so formatting must combine the two.
        ''' </summary>
        Private monthlyRecurringChargeCurrencySymbolField As String
        
        Private simSwapDelayField As String
        
        Public Property ConnectionID() As String
            Get
                Return Me.connectionIDField
            End Get
            Set
                Me.connectionIDField = value
            End Set
        End Property
        
        ''' <summary>
        ''' MSISDN on a connection and PortingMSISDN further down are separate strings; setting one
        ''' does not set the other.
        ''' </summary>
        Public Property MSISDN() As String
            Get
                Return Me.mSISDNField
            End Get
            Set
                Me.mSISDNField = value
            End Set
        End Property
        
        Public Property IMEINo() As String
            Get
                Return Me.iMEINoField
            End Get
            Set
                Me.iMEINoField = value
            End Set
        End Property
        
        Public Property SimSerial() As String
            Get
                Return Me.simSerialField
            End Get
            Set
                Me.simSerialField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The property name keeps its spelling Tarrif, and that spelling is the XML element name.
        ''' </summary>
        Public Property Tarrif() As String
            Get
                Return Me.tarrifField
            End Get
            Set
                Me.tarrifField = value
            End Set
        End Property
        
        Public Property Status() As ConnectionStatusType
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        Public Property PACNumber() As String
            Get
                Return Me.pACNumberField
            End Get
            Set
                Me.pACNumberField = value
            End Set
        End Property
        
        Public Property ActivationDate() As Date
            Get
                Return Me.activationDateField
            End Get
            Set
                Me.activationDateField = value
            End Set
        End Property
        
        Public Property ServiceOptions() As ServiceOption()
            Get
                Return Me.serviceOptionsField
            End Get
            Set
                Me.serviceOptionsField = value
            End Set
        End Property
        
        Public Property SOCS() As String()
            Get
                Return Me.sOCSField
            End Get
            Set
                Me.sOCSField = value
            End Set
        End Property
        
        Public Property Ban() As String
            Get
                Return Me.banField
            End Get
            Set
                Me.banField = value
            End Set
        End Property
        
        Public Property NetworkVendorTransactionID() As String
            Get
                Return Me.networkVendorTransactionIDField
            End Get
            Set
                Me.networkVendorTransactionIDField = value
            End Set
        End Property
        
        Public Property ConnectionDuration() As Integer
            Get
                Return Me.connectionDurationField
            End Get
            Set
                Me.connectionDurationField = value
            End Set
        End Property
        
        ''' <summary>
        ''' PricePlan is held by reference; the same PricePlan object can be assigned to several
        ''' connections, and a change through one connection is then seen by all of them.
        ''' </summary>
        Public Property PricePlan() As PricePlan
            Get
                Return Me.pricePlanField
            End Get
            Set
                Me.pricePlanField = value
            End Set
        End Property
        
        Public Property HandsetOption() As HandsetOption
            Get
                Return Me.handsetOptionField
            End Get
            Set
                Me.handsetOptionField = value
            End Set
        End Property
        
        Public Property ConnectionType() As ConnectionType
            Get
                Return Me.connectionTypeField
            End Get
            Set
                Me.connectionTypeField = value
            End Set
        End Property
        
        Public Property ConnectionReference() As String
            Get
                Return Me.connectionReferenceField
            End Get
            Set
                Me.connectionReferenceField = value
            End Set
        End Property
        
        Public Property PortingMSISDN() As String
            Get
                Return Me.portingMSISDNField
            End Get
            Set
                Me.portingMSISDNField = value
            End Set
        End Property
        
        Public Property RecurringPaymentType() As NetworkPayType
            Get
                Return Me.recurringPaymentTypeField
            End Get
            Set
                Me.recurringPaymentTypeField = value
            End Set
        End Property
        
        Public Property UsagePaymentType() As NetworkPayType
            Get
                Return Me.usagePaymentTypeField
            End Get
            Set
                Me.usagePaymentTypeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' UpgradingNetworkID defaults to 0 and is always written, so 0 is also what an unset value
        ''' sends.
        ''' </summary>
        Public Property UpgradingNetworkID() As Integer
            Get
                Return Me.upgradingNetworkIDField
            End Get
            Set
                Me.upgradingNetworkIDField = value
            End Set
        End Property
        
        Public Property MonthlyRecurringCharge() As Double
            Get
                Return Me.monthlyRecurringChargeField
            End Get
            Set
                Me.monthlyRecurringChargeField = value
            End Set
        End Property
        
        Public Property MonthlyRecurringChargeCurrencySymbol() As String
            Get
                Return Me.monthlyRecurringChargeCurrencySymbolField
            End Get
            Set
                Me.monthlyRecurringChargeCurrencySymbolField = value
            End Set
        End Property
        
        ''' <summary>
        ''' SimSwapDelay is text, so any unit or format it carries is decided by whoever sets it.
        ''' </summary>
        Public Property SimSwapDelay() As String
            Get
                Return Me.simSwapDelayField
            End Get
            Set
                Me.simSwapDelayField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds details for moving a number: porting and delivery dates, a pre-validation flag, number
    ''' and code identifiers, an external transaction identifier, and an IsValid/Description pair.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18034"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class PortingInfo
        
        ''' <summary>
        ''' Both date fields default to Date.MinValue and are always serialized, so an object filled
        ''' only with MSISDN still sends two minimum dates.
        ''' </summary>
        Private portingDateField As Date
        
        Private deliveryDateField As Date
        
        ''' <summary>
        ''' PreValidated and IsValid are independent Booleans; setting one never changes the other.
        ''' </summary>
        Private preValidatedField As Boolean
        
        Private mSISDNField As String
        
        Private pACNumberField As String
        
        Private externalTransactionIDField As String
        
        Private isValidField As Boolean
        
        Private descriptionField As String
        
        ''' <summary>
        ''' PortingDate and DeliveryDate are not compared here; nothing stops a DeliveryDate that is
        ''' later than PortingDate or vice versa.
        ''' </summary>
        Public Property PortingDate() As Date
            Get
                Return Me.portingDateField
            End Get
            Set
                Me.portingDateField = value
            End Set
        End Property
        
        Public Property DeliveryDate() As Date
            Get
                Return Me.deliveryDateField
            End Get
            Set
                Me.deliveryDateField = value
            End Set
        End Property
        
        Public Property PreValidated() As Boolean
            Get
                Return Me.preValidatedField
            End Get
            Set
                Me.preValidatedField = value
            End Set
        End Property
        
        Public Property MSISDN() As String
            Get
                Return Me.mSISDNField
            End Get
            Set
                Me.mSISDNField = value
            End Set
        End Property
        
        Public Property PACNumber() As String
            Get
                Return Me.pACNumberField
            End Get
            Set
                Me.pACNumberField = value
            End Set
        End Property
        
        ''' <summary>
        ''' ExternalTransactionID is a plain string with no format check.
        ''' </summary>
        Public Property ExternalTransactionID() As String
            Get
                Return Me.externalTransactionIDField
            End Get
            Set
                Me.externalTransactionIDField = value
            End Set
        End Property
        
        Public Property IsValid() As Boolean
            Get
                Return Me.isValidField
            End Get
            Set
                Me.isValidField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Description is free text and stays Nothing until set, in which case it is omitted from
        ''' the XML.
        ''' </summary>
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds a deposit amount and reference, a credit reference, a credit class and explanatory
    ''' reason and description strings.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18034"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class CreditCheck
        
        ''' <summary>
        ''' DepositAmount is a Decimal that defaults to 0, so a CreditCheck with no deposit set and
        ''' one with an explicit zero deposit serialize the same.
        ''' </summary>
        Private depositAmountField As Decimal
        
        Private depositReferenceField As String
        
        Private creditReferenceField As String
        
        ''' <summary>
        ''' CreditClass is a String, so any ordering between classes has to be imposed by the code
        ''' that reads it.
        ''' </summary>
        Private creditClassField As String
        
        Private reasonField As String
        
        Private descriptionField As String
        
        Public Property DepositAmount() As Decimal
            Get
                Return Me.depositAmountField
            End Get
            Set
                Me.depositAmountField = value
            End Set
        End Property
        
        Public Property DepositReference() As String
            Get
                Return Me.depositReferenceField
            End Get
            Set
                Me.depositReferenceField = value
            End Set
        End Property
        
        Public Property CreditReference() As String
            Get
                Return Me.creditReferenceField
            End Get
            Set
                Me.creditReferenceField = value
            End Set
        End Property
        
        Public Property CreditClass() As String
            Get
                Return Me.creditClassField
            End Get
            Set
                Me.creditClassField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reason and Description are separate strings; neither is derived from the other.
        ''' </summary>
        Public Property Reason() As String
            Get
                Return Me.reasonField
            End Get
            Set
                Me.reasonField = value
            End Set
        End Property
        
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds a company's name, number, a further identifier and two addresses.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18034"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class CompanyInfo
        
        Private companyNameField As String
        
        Private companyNumberField As String
        
        Private dunnAndBradStreetNumberField As String
        
        ''' <summary>
        ''' RegisteredAddress and BillingAddress are separate references; assigning one Address
        ''' object to both makes them share it, so a change through either property shows through
        ''' the other.
        ''' </summary>
        Private registeredAddressField As Address
        
        Private billingAddressField As Address
        
        Public Property CompanyName() As String
            Get
                Return Me.companyNameField
            End Get
            Set
                Me.companyNameField = value
            End Set
        End Property
        
        Public Property CompanyNumber() As String
            Get
                Return Me.companyNumberField
            End Get
            Set
                Me.companyNumberField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The property name is kept exactly as spelled, since it is also the XML element name.
        ''' </summary>
        Public Property DunnAndBradStreetNumber() As String
            Get
                Return Me.dunnAndBradStreetNumberField
            End Get
            Set
                Me.dunnAndBradStreetNumberField = value
            End Set
        End Property
        
        Public Property RegisteredAddress() As Address
            Get
                Return Me.registeredAddressField
            End Get
            Set
                Me.registeredAddressField = value
            End Set
        End Property
        
        Public Property BillingAddress() As Address
            Get
                Return Me.billingAddressField
            End Get
            Set
                Me.billingAddressField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Response envelope for calls that return contracts: an error flag, status and message text, a
    ''' numeric error code and an array of ContractInfo. Six of the completed-event classes below
    ''' expose this type as their Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18034"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class BusinessObjectOutOfContractInfo
        
        ''' <summary>
        ''' IsError and ErrorCode are stored independently; nothing here sets one from the other, so
        ''' a reader should check both rather than infer one.
        ''' </summary>
        Private isErrorField As Boolean
        
        Private statusField As String
        
        Private messageField As String
        
        ''' <summary>
        ''' The list may be Nothing, empty or hold several ContractInfo objects; callers indexing
        ''' element 0 must check its length first.
        ''' </summary>
        Private businessObjectListField() As ContractInfo
        
        ''' <summary>
        ''' ErrorCode defaults to 0, which is also what an envelope with no code assigned reports.
        ''' </summary>
        Private errorCodeField As Integer
        
        Public Property IsError() As Boolean
            Get
                Return Me.isErrorField
            End Get
            Set
                Me.isErrorField = value
            End Set
        End Property
        
        Public Property Status() As String
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        Public Property Message() As String
            Get
                Return Me.messageField
            End Get
            Set
                Me.messageField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The getter returns the stored array itself, so changing an element through it changes
        ''' this envelope.
        ''' </summary>
        Public Property BusinessObjectList() As ContractInfo()
            Get
                Return Me.businessObjectListField
            End Get
            Set
                Me.businessObjectListField = value
            End Set
        End Property
        
        Public Property ErrorCode() As Integer
            Get
                Return Me.errorCodeField
            End Get
            Set
                Me.errorCodeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Same envelope shape as BusinessObjectOutOfContractInfo but with an array of Authentication;
    ''' ChangePasswordCompletedEventArgs exposes it as its Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18034"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class BusinessObjectOutOfAuthentication
        
        Private isErrorField As Boolean
        
        Private statusField As String
        
        Private messageField As String
        
        ''' <summary>
        ''' Authentication is held only by array reference here; the array may be Nothing or empty.
        ''' </summary>
        Private businessObjectListField() As Authentication
        
        Private errorCodeField As Integer
        
        Public Property IsError() As Boolean
            Get
                Return Me.isErrorField
            End Get
            Set
                Me.isErrorField = value
            End Set
        End Property
        
        Public Property Status() As String
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        Public Property Message() As String
            Get
                Return Me.messageField
            End Get
            Set
                Me.messageField = value
            End Set
        End Property
        
        Public Property BusinessObjectList() As Authentication()
            Get
                Return Me.businessObjectListField
            End Get
            Set
                Me.businessObjectListField = value
            End Set
        End Property
        
        Public Property ErrorCode() As Integer
            Get
                Return Me.errorCodeField
            End Get
            Set
                Me.errorCodeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Carries the outcome of the asynchronous password-change call; it derives from
    ''' AsyncCompletedEventArgs, which supplies Error, Cancelled and UserState.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ChangePasswordCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The results array is kept as the same reference passed in, not copied; only element 0 is
        ''' ever read.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code inside this assembly can create instances; handlers receive them
        ''' ready-made.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base constructor stores the exception, cancellation flag and user state; these
            ' are what RaiseExceptionIfNecessary later checks.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As BusinessObjectOutOfAuthentication
            Get
                ' RaiseExceptionIfNecessary throws a TargetInvocationException wrapping Error when
                ' Error is set, and an InvalidOperationException when Cancelled is True, so
                ' reading Result on a failed or cancelled call throws instead of returning;
                ' handlers should test e.Error and e.Cancelled first.
                Me.RaiseExceptionIfNecessary
                ' CType turns element 0 into the envelope type; a Nothing element yields Nothing,
                ' an element of another type raises InvalidCastException, and a zero-length array
                ' raises IndexOutOfRangeException.
                Return CType(Me.results(0),BusinessObjectOutOfAuthentication)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for the consumer-vetting call, returning a BusinessObjectOutOfContractInfo
    ''' envelope.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class VetConsumerCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Stores the array exactly as passed, so the results the call produced are the ones Result
        ''' reads.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As BusinessObjectOutOfContractInfo
            Get
                ' Failure and cancellation are checked before the array is touched, so a failed
                ' call never reaches the cast.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),BusinessObjectOutOfContractInfo)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for the status-query call; same layout, with a contract envelope as the
    ''' first result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class QueryStatusCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Each read of Result repeats the error check and the cast; nothing is cached between
        ''' reads.
        ''' </summary>
        Public ReadOnly Property Result() As BusinessObjectOutOfContractInfo
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),BusinessObjectOutOfContractInfo)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for the deposit-confirmation call, also returning a contract envelope.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ConfirmDepositCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As BusinessObjectOutOfContractInfo
            Get
                ' A call that failed with an exception surfaces it here wrapped as the inner
                ' exception of a TargetInvocationException, not as the original type.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),BusinessObjectOutOfContractInfo)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for the information-update call, returning a contract envelope.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class UpdateInfoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Any elements after index 0 in the results array are ignored by this property.
        ''' </summary>
        Public ReadOnly Property Result() As BusinessObjectOutOfContractInfo
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),BusinessObjectOutOfContractInfo)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for the connect call, returning a contract envelope whose BusinessObjectList
    ''' holds the resulting ContractInfo records.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ConnectCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' UserState is whatever object the caller supplied when starting the call, handed back
        ''' unchanged so a handler can tell concurrent calls apart.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As BusinessObjectOutOfContractInfo
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),BusinessObjectOutOfContractInfo)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for the cancel-connect call; it reports cancellation of the web call itself
    ''' through Cancelled, separately from whatever the envelope says.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CancelConnectCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As BusinessObjectOutOfContractInfo
            Get
                ' If the asynchronous operation was cancelled, this throws
                ' InvalidOperationException even when a results array was supplied.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),BusinessObjectOutOfContractInfo)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for fetching an upgrade consumer, returning a
    ''' BusinessObjectOutOfUpgradeInfo; five classes below and here expose that same envelope type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetUpgradeConsumerCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As BusinessObjectOutOfUpgradeInfo
            Get
                Me.RaiseExceptionIfNecessary
                ' The cast target is BusinessObjectOutOfUpgradeInfo, so the first element must be
                ' that type for Result to succeed.
                Return CType(Me.results(0),BusinessObjectOutOfUpgradeInfo)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for the upgrade call, returning an upgrade envelope.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class UpgradeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Instances are created only inside this assembly; the results array is held without
        ''' copying.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As BusinessObjectOutOfUpgradeInfo
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),BusinessObjectOutOfUpgradeInfo)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for the upgrade-status query, returning an upgrade envelope.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class QueryUpgradeStatusCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As BusinessObjectOutOfUpgradeInfo
            Get
                ' The error check runs on every read, so a handler catching the exception once
                ' will see it again on the next read.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),BusinessObjectOutOfUpgradeInfo)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for the set-equipment call, returning an upgrade envelope.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SetEquipmentCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As BusinessObjectOutOfUpgradeInfo
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),BusinessObjectOutOfUpgradeInfo)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for validating port-in details, returning a BusinessObjectOutOfStatus
    ''' envelope, a type used by no other class here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ValidatePortinDetailsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As BusinessObjectOutOfStatus
            Get
                Me.RaiseExceptionIfNecessary
                ' A Nothing first element is passed through as Nothing, so a successful call can
                ' still yield no envelope and the caller must check for it.
                Return CType(Me.results(0),BusinessObjectOutOfStatus)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for the available-services call, returning a
    ''' BusinessObjectOutOfServiceOption envelope.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetAvailableServicesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As BusinessObjectOutOfServiceOption
            Get
                Me.RaiseExceptionIfNecessary
                ' Element 0 is cast to the service-option envelope; any other type raises
                ' InvalidCastException.
                Return CType(Me.results(0),BusinessObjectOutOfServiceOption)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for the offers call, returning a BusinessObjectOutOfOffer envelope.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetOffersCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As BusinessObjectOutOfOffer
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),BusinessObjectOutOfOffer)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for the available-plans call, returning a BusinessObjectOutOfPricePlan
    ''' envelope.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetAvailablePlansCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As BusinessObjectOutOfPricePlan
            Get
                Me.RaiseExceptionIfNecessary
                ' The cast happens only after the error and cancellation checks pass.
                Return CType(Me.results(0),BusinessObjectOutOfPricePlan)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for the upgrade-price call, returning the same upgrade envelope type as the
    ''' other upgrade calls.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetUpgradePriceCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As BusinessObjectOutOfUpgradeInfo
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),BusinessObjectOutOfUpgradeInfo)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for the EU fees call, returning a BusinessObjectOutOfEUFees envelope.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ProcessEUFeesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' As with every completion class here, the constructor only stores its arguments; no
        ''' validation of the results array happens until Result is read.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As BusinessObjectOutOfEUFees
            Get
                Me.RaiseExceptionIfNecessary
                ' Element 0 becomes the EU fees envelope; with an empty results array this index
                ' raises IndexOutOfRangeException instead.
                Return CType(Me.results(0),BusinessObjectOutOfEUFees)
            End Get
        End Property
    End Class
End Namespace
