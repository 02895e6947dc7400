Option Strict On
Option Explicit On


Namespace wsNetworkIntegration
    
    ''' <summary>
    ''' Upgrade payload. Because it inherits TransactionInfo, the XML serializer writes the eight
    ''' base elements (TransactionID through SaleCode) before the twelve declared here. Serializable
    ''' lets formatter-based serialization copy the private fields. DebuggerStepThrough makes the
    ''' debugger step over these accessors, and DesignerCategory("code") keeps the class from
    ''' opening in a visual designer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18034"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class UpgradeInfo
        Inherits Calritro.View.Common.wsNetworkIntegration.TransactionInfo
        
        ''' <summary>
        ''' Holds the whole customer subtree. While it is Nothing, no Customer element is written,
        ''' and reading XML that lacks one leaves it Nothing, so callers must test it before reading
        ''' the customer's fields.
        ''' </summary>
        Private customerField As Customer
        
        ''' <summary>
        ''' Booleans here have no matching Specified flag, so they are always written. A value that
        ''' was never set goes out as false and cannot be told apart from an explicit false.
        ''' </summary>
        Private isPreAuthenticatedField As Boolean
        
        ''' <summary>
        ''' Plain string with no format check; whatever the caller stores is sent as is, and Nothing
        ''' omits the element.
        ''' </summary>
        Private msisdnField As String
        
        Private banField As String
        
        ''' <summary>
        ''' Stored and serialized as plain text like every other string in this class; nothing here
        ''' masks or clears it after use.
        ''' </summary>
        Private pinField As String
        
        ''' <summary>
        ''' Written as an element named IsEligble, following the property name letter for letter.
        ''' </summary>
        Private isEligbleField As Boolean
        
        ''' <summary>
        ''' Date is a value type, so the element is always written. If it is never assigned, it goes
        ''' out as Date.MinValue (midnight on 1 January of year 1), which a reader has to treat as
        ''' "no date".
        ''' </summary>
        Private eligibleDateField As Date
        
        ''' <summary>
        ''' Billing address is separate from the addresses kept under Customer.Contacts; nothing
        ''' copies or syncs one into the other.
        ''' </summary>
        Private billingAddressField As Address
        
        Private offerField As Offer
        
        ''' <summary>
        ''' Equipment itself extends TransactionInfo, so this nested element can carry its own
        ''' TransactionID and dealer fields, independent of the ones on this UpgradeInfo.
        ''' </summary>
        Private equipmentInfoField As Equipment
        
        ''' <summary>
        ''' Free-text state for the upgrade, unrelated to Address.State and to the ConnectionStatus
        ''' enum inherited from TransactionInfo.
        ''' </summary>
        Private stateField As String
        
        Private handsetOptionField As HandsetOption
        
        ''' <summary>
        ''' Getter and setter hand the same reference back and forth; assigning a Customer stores
        ''' the object, so later edits to it show through this UpgradeInfo.
        ''' </summary>
        Public Property Customer() As Customer
            Get
                Return Me.customerField
            End Get
            Set
                Me.customerField = value
            End Set
        End Property
        
        Public Property IsPreAuthenticated() As Boolean
            Get
                Return Me.isPreAuthenticatedField
            End Get
            Set
                Me.isPreAuthenticatedField = value
            End Set
        End Property
        
        Public Property Msisdn() As String
            Get
                Return Me.msisdnField
            End Get
            Set
                Me.msisdnField = value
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
        
        Public Property Pin() As String
            Get
                Return Me.pinField
            End Get
            Set
                Me.pinField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The property name fixes the XML element name. Renaming it changes the wire contract, and
        ''' XML still using the old name would be skipped on reading, leaving the flag at false.
        ''' </summary>
        Public Property IsEligble() As Boolean
            Get
                Return Me.isEligbleField
            End Get
            Set
                Me.isEligbleField = value
            End Set
        End Property
        
        ''' <summary>
        ''' No EligibleDateSpecified flag exists, so this date is sent even when unset (see the
        ''' field comment on the Date.MinValue default).
        ''' </summary>
        Public Property EligibleDate() As Date
            Get
                Return Me.eligibleDateField
            End Get
            Set
                Me.eligibleDateField = value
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
        
        Public Property Offer() As Offer
            Get
                Return Me.offerField
            End Get
            Set
                Me.offerField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The serializer writes this as an EquipmentInfo element holding Equipment's inherited
        ''' TransactionInfo elements followed by IMEI and SIMSerial.
        ''' </summary>
        Public Property EquipmentInfo() As Equipment
            Get
                Return Me.equipmentInfoField
            End Get
            Set
                Me.equipmentInfoField = value
            End Set
        End Property
        
        Public Property State() As String
            Get
                Return Me.stateField
            End Get
            Set
                Me.stateField = value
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
    End Class
    
    ''' <summary>
    ''' Customer record nested in UpgradeInfo. It holds identity, company, employment, contact,
    ''' proof, bank and connection data. Arrays and object references are omitted from the XML while
    ''' Nothing; value-type fields are always written.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18034"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Customer
        
        ''' <summary>
        ''' Integer identity. An unset customer goes out as 0, so 0 is the only value that marks "no
        ''' ID" on the wire.
        ''' </summary>
        Private customerIDField As Integer
        
        Private customerReferenceField As String
        
        Private externalCustomerReferenceField As String
        
        Private companyField As String
        
        Private companyRegNoField As String
        
        Private companyVATNoField As String
        
        Private commentField As String
        
        ''' <summary>
        ''' Title, TitleID and TitleName are three independent fields; setting one never updates the
        ''' others, so a caller that fills only one sends the rest at their defaults (first enum
        ''' member, 0, Nothing).
        ''' </summary>
        Private titleField As TitleType
        
        Private titleIDField As Integer
        
        Private firstNameField As String
        
        Private middleNameField As String
        
        Private lastNameField As String
        
        ''' <summary>
        ''' Enum fields are written by member name. When reading, a name that the enum does not
        ''' define makes deserialization of the whole message fail.
        ''' </summary>
        Private customerTypeField As CustomerType
        
        ''' <summary>
        ''' Serialized as a Contacts wrapper element with one Contact child per item. Nothing omits
        ''' the wrapper, while an empty array writes an empty wrapper, so readers should test for
        ''' Nothing before looping.
        ''' </summary>
        Private contactsField() As Contact
        
        Private statusField As EmploymentStatusType
        
        Private occupationField As String
        
        ''' <summary>
        ''' Only written when dOBFieldSpecified is True. A DOB of 1980-05-01 with the flag left
        ''' False sends no DOB element at all.
        ''' </summary>
        Private dOBField As Date
        
        ''' <summary>
        ''' Backing field for the serializer's Specified convention. It is set to True when a DOB
        ''' element is read and tells the writer whether to emit DOB.
        ''' </summary>
        Private dOBFieldSpecified As Boolean
        
        ''' <summary>
        ''' Separate data value that is itself written to the XML under the element name
        ''' DOBSpecified; it does not control whether DOB is sent.
        ''' </summary>
        Private dOBSpecified1Field As Boolean
        
        Private phoneField As String
        
        Private emailField As String
        
        Private tradingAsTypeField As TradingAsType
        
        ''' <summary>
        ''' Proof list, written as a Proofs wrapper with CustomerProof children; the same
        ''' Nothing-versus-empty rule as Contacts applies.
        ''' </summary>
        Private proofsField() As CustomerProof
        
        Private isNetworkExistsField As Boolean
        
        ''' <summary>
        ''' Always written like the other Date fields in this class; Date.MinValue is what goes out
        ''' when it is not set.
        ''' </summary>
        Private currentEmploymentDateSinceField As Date
        
        ''' <summary>
        ''' BankAccount is also referenced from Payment. The serializer keeps no object identity, so
        ''' one instance assigned to both is written twice and read back as two separate objects.
        ''' </summary>
        Private bankAccountField As BankAccount
        
        ''' <summary>
        ''' Each Connection carries its own CustomerID and CustomerName strings. Nothing checks them
        ''' against this Customer's Integer CustomerID or its name fields.
        ''' </summary>
        Private connectionsField() As Connection
        
        Private employeeCountIDField As Integer
        
        Private isCreditCardHolderField As Boolean
        
        Private genderField As Gender
        
        Private titleNameField As String
        
        ''' <summary>
        ''' Double, unlike the Decimal amounts in Payment and CashBack, so values such as 0.1 are
        ''' not held exactly; the currency symbol is kept apart in the next field.
        ''' </summary>
        Private creditLimitField As Double
        
        Private creditLimitCurrencySymbolField As String
        
        ''' <summary>
        ''' These three consent-style flags are plain Booleans with no Specified flag, so "not
        ''' asked" and "declined" both travel as false.
        ''' </summary>
        Private contactTextField As Boolean
        
        Private contactEmailField As Boolean
        
        Private contactUsageInfomationField As Boolean
        
        Public Property CustomerID() As Integer
            Get
                Return Me.customerIDField
            End Get
            Set
                Me.customerIDField = value
            End Set
        End Property
        
        Public Property CustomerReference() As String
            Get
                Return Me.customerReferenceField
            End Get
            Set
                Me.customerReferenceField = value
            End Set
        End Property
        
        Public Property ExternalCustomerReference() As String
            Get
                Return Me.externalCustomerReferenceField
            End Get
            Set
                Me.externalCustomerReferenceField = value
            End Set
        End Property
        
        Public Property Company() As String
            Get
                Return Me.companyField
            End Get
            Set
                Me.companyField = value
            End Set
        End Property
        
        Public Property CompanyRegNo() As String
            Get
                Return Me.companyRegNoField
            End Get
            Set
                Me.companyRegNoField = value
            End Set
        End Property
        
        Public Property CompanyVATNo() As String
            Get
                Return Me.companyVATNoField
            End Get
            Set
                Me.companyVATNoField = value
            End Set
        End Property
        
        Public Property Comment() As String
            Get
                Return Me.commentField
            End Get
            Set
                Me.commentField = value
            End Set
        End Property
        
        Public Property Title() As TitleType
            Get
                Return Me.titleField
            End Get
            Set
                Me.titleField = value
            End Set
        End Property
        
        Public Property TitleID() As Integer
            Get
                Return Me.titleIDField
            End Get
            Set
                Me.titleIDField = value
            End Set
        End Property
        
        Public Property FirstName() As String
            Get
                Return Me.firstNameField
            End Get
            Set
                Me.firstNameField = value
            End Set
        End Property
        
        Public Property MiddleName() As String
            Get
                Return Me.middleNameField
            End Get
            Set
                Me.middleNameField = value
            End Set
        End Property
        
        Public Property LastName() As String
            Get
                Return Me.lastNameField
            End Get
            Set
                Me.lastNameField = value
            End Set
        End Property
        
        Public Property CustomerType() As CustomerType
            Get
                Return Me.customerTypeField
            End Get
            Set
                Me.customerTypeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns the stored array itself, not a copy; changing its items through the returned
        ''' reference changes this Customer.
        ''' </summary>
        Public Property Contacts() As Contact()
            Get
                Return Me.contactsField
            End Get
            Set
                Me.contactsField = value
            End Set
        End Property
        
        Public Property Status() As EmploymentStatusType
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        Public Property Occupation() As String
            Get
                Return Me.occupationField
            End Get
            Set
                Me.occupationField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Value is ignored by the writer unless DOBSpecified is True, so set both when sending a
        ''' date of birth.
        ''' </summary>
        Public Property DOB() As Date
            Get
                Return Me.dOBField
            End Get
            Set
                Me.dOBField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML, but the serializer still uses a Boolean member
        ''' named DOBSpecified to decide whether DOB is written and sets it when DOB is read.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DOBSpecified() As Boolean
            Get
                Return Me.dOBFieldSpecified
            End Get
            Set
                Me.dOBFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized as the DOBSpecified element. Because DOBSpecified itself is ignored, the two
        ''' do not clash, but the flag and this data value must be kept apart when setting them.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("DOBSpecified")>  _
        Public Property DOBSpecified1() As Boolean
            Get
                Return Me.dOBSpecified1Field
            End Get
            Set
                Me.dOBSpecified1Field = value
            End Set
        End Property
        
        Public Property Phone() As String
            Get
                Return Me.phoneField
            End Get
            Set
                Me.phoneField = value
            End Set
        End Property
        
        Public Property Email() As String
            Get
                Return Me.emailField
            End Get
            Set
                Me.emailField = value
            End Set
        End Property
        
        Public Property TradingAsType() As TradingAsType
            Get
                Return Me.tradingAsTypeField
            End Get
            Set
                Me.tradingAsTypeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same array handling as Contacts: the reference is shared, not copied, and Nothing omits
        ''' the Proofs element entirely.
        ''' </summary>
        Public Property Proofs() As CustomerProof()
            Get
                Return Me.proofsField
            End Get
            Set
                Me.proofsField = value
            End Set
        End Property
        
        Public Property IsNetworkExists() As Boolean
            Get
                Return Me.isNetworkExistsField
            End Get
            Set
                Me.isNetworkExistsField = value
            End Set
        End Property
        
        Public Property CurrentEmploymentDateSince() As Date
            Get
                Return Me.currentEmploymentDateSinceField
            End Get
            Set
                Me.currentEmploymentDateSinceField = value
            End Set
        End Property
        
        Public Property BankAccount() As BankAccount
            Get
                Return Me.bankAccountField
            End Get
            Set
                Me.bankAccountField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized as a Connections wrapper with one Connection element per item, in array
        ''' order.
        ''' </summary>
        Public Property Connections() As Connection()
            Get
                Return Me.connectionsField
            End Get
            Set
                Me.connectionsField = value
            End Set
        End Property
        
        Public Property EmployeeCountID() As Integer
            Get
                Return Me.employeeCountIDField
            End Get
            Set
                Me.employeeCountIDField = value
            End Set
        End Property
        
        Public Property IsCreditCardHolder() As Boolean
            Get
                Return Me.isCreditCardHolderField
            End Get
            Set
                Me.isCreditCardHolderField = value
            End Set
        End Property
        
        Public Property Gender() As Gender
            Get
                Return Me.genderField
            End Get
            Set
                Me.genderField = value
            End Set
        End Property
        
        Public Property TitleName() As String
            Get
                Return Me.titleNameField
            End Get
            Set
                Me.titleNameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double value written in the serializer's invariant numeric format, independent of the
        ''' current culture's decimal separator.
        ''' </summary>
        Public Property CreditLimit() As Double
            Get
                Return Me.creditLimitField
            End Get
            Set
                Me.creditLimitField = value
            End Set
        End Property
        
        Public Property CreditLimitCurrencySymbol() As String
            Get
                Return Me.creditLimitCurrencySymbolField
            End Get
            Set
                Me.creditLimitCurrencySymbolField = value
            End Set
        End Property
        
        Public Property ContactText() As Boolean
            Get
                Return Me.contactTextField
            End Get
            Set
                Me.contactTextField = value
            End Set
        End Property
        
        Public Property ContactEmail() As Boolean
            Get
                Return Me.contactEmailField
            End Get
            Set
                Me.contactEmailField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The element name follows this property name letter for letter, ContactUsageInfomation,
        ''' so the remote side must use the same spelling.
        ''' </summary>
        Public Property ContactUsageInfomation() As Boolean
            Get
                Return Me.contactUsageInfomationField
            End Get
            Set
                Me.contactUsageInfomationField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Person attached to a Customer, with name parts, communications and addresses. IsPrimary is
    ''' only a per-contact flag; nothing keeps exactly one contact primary within Customer.Contacts.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18034"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Contact
        
        Private contactIDField As Integer
        
        ''' <summary>
        ''' Typed with the same TitleType enum as Customer.Title, but not linked to it; each holds
        ''' its own value.
        ''' </summary>
        Private titleField As TitleType
        
        Private firstNameField As String
        
        Private middleNameField As String
        
        Private lastNameField As String
        
        ''' <summary>
        ''' ContactName is stored separately from First, Middle and LastName and is never built from
        ''' them.
        ''' </summary>
        Private contactNameField As String
        
        ''' <summary>
        ''' Each ContactCommunication pairs a CommunicationType with a free-text value; the array
        ''' goes out as ContactCommunications holding ContactCommunication children.
        ''' </summary>
        Private contactCommunicationsField() As ContactCommunication
        
        ''' <summary>
        ''' A contact may hold several addresses. The IsDelivery and IsInvoice flags on each Address
        ''' mark their use, and nothing limits how many carry either flag.
        ''' </summary>
        Private addressesField() As Address
        
        Private isPrimaryField As Boolean
        
        Public Property ContactID() As Integer
            Get
                Return Me.contactIDField
            End Get
            Set
                Me.contactIDField = value
            End Set
        End Property
        
        Public Property Title() As TitleType
            Get
                Return Me.titleField
            End Get
            Set
                Me.titleField = value
            End Set
        End Property
        
        Public Property FirstName() As String
            Get
                Return Me.firstNameField
            End Get
            Set
                Me.firstNameField = value
            End Set
        End Property
        
        Public Property MiddleName() As String
            Get
                Return Me.middleNameField
            End Get
            Set
                Me.middleNameField = value
            End Set
        End Property
        
        Public Property LastName() As String
            Get
                Return Me.lastNameField
            End Get
            Set
                Me.lastNameField = value
            End Set
        End Property
        
        Public Property ContactName() As String
            Get
                Return Me.contactNameField
            End Get
            Set
                Me.contactNameField = value
            End Set
        End Property
        
        Public Property ContactCommunications() As ContactCommunication()
            Get
                Return Me.contactCommunicationsField
            End Get
            Set
                Me.contactCommunicationsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns the live array; replacing it with Nothing removes the Addresses element from the
        ''' next serialization.
        ''' </summary>
        Public Property Addresses() As Address()
            Get
                Return Me.addressesField
            End Get
            Set
                Me.addressesField = value
            End Set
        End Property
        
        Public Property IsPrimary() As Boolean
            Get
                Return Me.isPrimaryField
            End Get
            Set
                Me.isPrimaryField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One communication entry: the CommunicationType enum tells what kind of value
    ''' CommuncationData holds, and the string is not checked against that kind.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18034"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ContactCommunication
        
        Private contactCommunicationIDField As Integer
        
        Private communicationTypeField As CommunicationType
        
        ''' <summary>
        ''' The backing field and property keep the spelling communcation, so the element on the
        ''' wire is CommuncationData.
        ''' </summary>
        Private communcationDataField As String
        
        Private commentField As String
        
        Public Property ContactCommunicationID() As Integer
            Get
                Return Me.contactCommunicationIDField
            End Get
            Set
                Me.contactCommunicationIDField = value
            End Set
        End Property
        
        Public Property CommunicationType() As CommunicationType
            Get
                Return Me.communicationTypeField
            End Get
            Set
                Me.communicationTypeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Renaming this property renames the XML element; readers using the other spelling would
        ''' leave it Nothing.
        ''' </summary>
        Public Property CommuncationData() As String
            Get
                Return Me.communcationDataField
            End Get
            Set
                Me.communcationDataField = value
            End Set
        End Property
        
        Public Property Comment() As String
            Get
                Return Me.commentField
            End Get
            Set
                Me.commentField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Postal address used for billing and under contacts. DateSince and Status each have the same
    ''' two-flag pattern as Customer.DOB: an XmlIgnore'd Specified flag that gates the value, plus a
    ''' separate Boolean written under the Specified name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18034"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Address
        
        Private addressIDField As Integer
        
        ''' <summary>
        ''' String key kept apart from the Integer AddressID; the two are not derived from each
        ''' other.
        ''' </summary>
        Private addressKeyField As String
        
        Private addressLine1Field As String
        
        Private houseNameField As String
        
        Private addressLine2Field As String
        
        Private addressLine3Field As String
        
        Private addressLine4Field As String
        
        Private addressLine5Field As String
        
        Private cityField As String
        
        Private stateField As String
        
        Private postCodeField As String
        
        Private countryField As String
        
        ''' <summary>
        ''' IsDelivery and IsInvoice are independent; both, either or neither may be True on one
        ''' address.
        ''' </summary>
        Private isDeliveryField As Boolean
        
        Private isInvoiceField As Boolean
        
        ''' <summary>
        ''' Only written when dateSinceFieldSpecified is True; otherwise the element is left out
        ''' whatever the date holds.
        ''' </summary>
        Private dateSinceField As Date
        
        ''' <summary>
        ''' Gates DateSince for the serializer and is set to True when a DateSince element is read.
        ''' </summary>
        Private dateSinceFieldSpecified As Boolean
        
        ''' <summary>
        ''' Ordinary data value sent as an element named DateSinceSpecified; it does not decide
        ''' whether DateSince is written.
        ''' </summary>
        Private dateSinceSpecified1Field As Boolean
        
        ''' <summary>
        ''' Residential status enum, only written when statusFieldSpecified is True. Without the
        ''' gate, an unset status would go out as the enum's first member.
        ''' </summary>
        Private statusField As ResidentialStatusType
        
        ''' <summary>
        ''' Gates Status in the same way dateSinceFieldSpecified gates DateSince.
        ''' </summary>
        Private statusFieldSpecified As Boolean
        
        ''' <summary>
        ''' Ordinary Boolean sent under the element name StatusSpecified.
        ''' </summary>
        Private statusSpecified1Field As Boolean
        
        Public Property AddressID() As Integer
            Get
                Return Me.addressIDField
            End Get
            Set
                Me.addressIDField = value
            End Set
        End Property
        
        Public Property AddressKey() As String
            Get
                Return Me.addressKeyField
            End Get
            Set
                Me.addressKeyField = value
            End Set
        End Property
        
        Public Property AddressLine1() As String
            Get
                Return Me.addressLine1Field
            End Get
            Set
                Me.addressLine1Field = value
            End Set
        End Property
        
        Public Property HouseName() As String
            Get
                Return Me.houseNameField
            End Get
            Set
                Me.houseNameField = value
            End Set
        End Property
        
        Public Property AddressLine2() As String
            Get
                Return Me.addressLine2Field
            End Get
            Set
                Me.addressLine2Field = value
            End Set
        End Property
        
        Public Property AddressLine3() As String
            Get
                Return Me.addressLine3Field
            End Get
            Set
                Me.addressLine3Field = value
            End Set
        End Property
        
        Public Property AddressLine4() As String
            Get
                Return Me.addressLine4Field
            End Get
            Set
                Me.addressLine4Field = value
            End Set
        End Property
        
        Public Property AddressLine5() As String
            Get
                Return Me.addressLine5Field
            End Get
            Set
                Me.addressLine5Field = value
            End Set
        End Property
        
        Public Property City() As String
            Get
                Return Me.cityField
            End Get
            Set
                Me.cityField = value
            End Set
        End Property
        
        Public Property State() As String
            Get
                Return Me.stateField
            End Get
            Set
                Me.stateField = value
            End Set
        End Property
        
        Public Property PostCode() As String
            Get
                Return Me.postCodeField
            End Get
            Set
                Me.postCodeField = value
            End Set
        End Property
        
        Public Property Country() As String
            Get
                Return Me.countryField
            End Get
            Set
                Me.countryField = value
            End Set
        End Property
        
        Public Property IsDelivery() As Boolean
            Get
                Return Me.isDeliveryField
            End Get
            Set
                Me.isDeliveryField = value
            End Set
        End Property
        
        Public Property IsInvoice() As Boolean
            Get
                Return Me.isInvoiceField
            End Get
            Set
                Me.isInvoiceField = value
            End Set
        End Property
        
        Public Property DateSince() As Date
            Get
                Return Me.dateSinceField
            End Get
            Set
                Me.dateSinceField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Ignored as an element but used by the serializer as the DateSince gate, so set it to
        ''' True together with DateSince.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DateSinceSpecified() As Boolean
            Get
                Return Me.dateSinceFieldSpecified
            End Get
            Set
                Me.dateSinceFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Element name is DateSinceSpecified, which does not collide with the ignored gate
        ''' property above.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("DateSinceSpecified")>  _
        Public Property DateSinceSpecified1() As Boolean
            Get
                Return Me.dateSinceSpecified1Field
            End Get
            Set
                Me.dateSinceSpecified1Field = value
            End Set
        End Property
        
        Public Property Status() As ResidentialStatusType
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Set to True with Status when sending one; left False, the Status element is dropped.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property StatusSpecified() As Boolean
            Get
                Return Me.statusFieldSpecified
            End Get
            Set
                Me.statusFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized as the StatusSpecified element; kept separate from the gate it shares a name
        ''' with on the wire.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("StatusSpecified")>  _
        Public Property StatusSpecified1() As Boolean
            Get
                Return Me.statusSpecified1Field
            End Get
            Set
                Me.statusSpecified1Field = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Proof of identity or similar evidence attached to a Customer. ProofType and ProofCategory
    ''' are bare Integers, not enums, so any value passes through unchecked in both directions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18034"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class CustomerProof
        
        Private proofIDField As Integer
        
        Private proofNameField As String
        
        Private proofDescriptionField As String
        
        Private proofTypeField As Integer
        
        Private proofCategoryField As Integer
        
        ''' <summary>
        ''' Always written; Date.MinValue goes out when the caller never assigns it.
        ''' </summary>
        Private lastUpdatedDateField As Date
        
        ''' <summary>
        ''' Detail lines for this proof, written as a ProofDetails wrapper with CustomerProofDetail
        ''' children.
        ''' </summary>
        Private proofDetailsField() As CustomerProofDetail
        
        Public Property ProofID() As Integer
            Get
                Return Me.proofIDField
            End Get
            Set
                Me.proofIDField = value
            End Set
        End Property
        
        Public Property ProofName() As String
            Get
                Return Me.proofNameField
            End Get
            Set
                Me.proofNameField = value
            End Set
        End Property
        
        Public Property ProofDescription() As String
            Get
                Return Me.proofDescriptionField
            End Get
            Set
                Me.proofDescriptionField = value
            End Set
        End Property
        
        Public Property ProofType() As Integer
            Get
                Return Me.proofTypeField
            End Get
            Set
                Me.proofTypeField = value
            End Set
        End Property
        
        Public Property ProofCategory() As Integer
            Get
                Return Me.proofCategoryField
            End Get
            Set
                Me.proofCategoryField = value
            End Set
        End Property
        
        Public Property LastUpdatedDate() As Date
            Get
                Return Me.lastUpdatedDateField
            End Get
            Set
                Me.lastUpdatedDateField = value
            End Set
        End Property
        
        Public Property ProofDetails() As CustomerProofDetail()
            Get
                Return Me.proofDetailsField
            End Get
            Set
                Me.proofDetailsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Key and value pair for one proof: ProofDetailTypeID selects the kind of data and ProofData
    ''' holds it as text.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18034"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class CustomerProofDetail
        
        Private proofDetailTypeIDField As Integer
        
        Private proofDataField As String
        
        Public Property ProofDetailTypeID() As Integer
            Get
                Return Me.proofDetailTypeIDField
            End Get
            Set
                Me.proofDetailTypeIDField = value
            End Set
        End Property
        
        Public Property ProofData() As String
            Get
                Return Me.proofDataField
            End Get
            Set
                Me.proofDataField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Bank account details shared by Customer and Payment. All identifiers are strings, so leading
    ''' zeros in account numbers or sort codes survive the round trip.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18034"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class BankAccount
        
        Private accountNumberField As String
        
        Private accountHolderField As String
        
        Private branchIdentifierField As String
        
        Private bankNameField As String
        
        ''' <summary>
        ''' AccountSince has no Specified flag, so it is always written and is Date.MinValue when
        ''' unknown.
        ''' </summary>
        Private accountSinceField As Date
        
        Private sortCodeField As String
        
        Public Property AccountNumber() As String
            Get
                Return Me.accountNumberField
            End Get
            Set
                Me.accountNumberField = value
            End Set
        End Property
        
        Public Property AccountHolder() As String
            Get
                Return Me.accountHolderField
            End Get
            Set
                Me.accountHolderField = value
            End Set
        End Property
        
        Public Property BranchIdentifier() As String
            Get
                Return Me.branchIdentifierField
            End Get
            Set
                Me.branchIdentifierField = value
            End Set
        End Property
        
        Public Property BankName() As String
            Get
                Return Me.bankNameField
            End Get
            Set
                Me.bankNameField = value
            End Set
        End Property
        
        Public Property AccountSince() As Date
            Get
                Return Me.accountSinceField
            End Get
            Set
                Me.accountSinceField = value
            End Set
        End Property
        
        Public Property SortCode() As String
            Get
                Return Me.sortCodeField
            End Get
            Set
                Me.sortCodeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One phone connection of a customer, with number porting, tariff, dealer and upgrade fields.
    ''' Identifiers are a mix of Integer and String types, so comparing related values (ConnectionNo
    ''' with MainConnectionNo, CustomerID with Customer.CustomerID) needs an explicit conversion
    ''' under Option Strict.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18034"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Connection
        
        Private connectionIDField As Integer
        
        ''' <summary>
        ''' Integer, while mainConnectionNoField is a String; linking a connection to its main
        ''' connection means converting one side.
        ''' </summary>
        Private connectionNoField As Integer
        
        Private serviceProviderField As String
        
        Private networkIDField As Integer
        
        Private connectionTypeField As ConnectionType
        
        Private phoneNumberField As String
        
        ''' <summary>
        ''' Number to be ported in, kept apart from phoneNumberField; the PAC number and expiry
        ''' below go with it, and nothing checks that they are filled together.
        ''' </summary>
        Private existingPhoneNumberToPortField As String
        
        Private pACNumberField As String
        
        ''' <summary>
        ''' Always written; an unset expiry goes out as Date.MinValue rather than being omitted.
        ''' </summary>
        Private pACExpiryDateField As Date
        
        Private noteField As String
        
        Private userNameField As String
        
        Private mainConnectionNoField As String
        
        ''' <summary>
        ''' Integer, not Boolean like UpgradeInfo.IsEligble; values are passed through without
        ''' interpretation here.
        ''' </summary>
        Private eligibleForUpgradeField As Integer
        
        ''' <summary>
        ''' Backs bUpgraded, whose lower-case leading b carries into the element name on the wire.
        ''' </summary>
        Private bUpgradedField As Boolean
        
        Private mainTariffIDField As Integer
        
        Private upgradeEligibleDateField As Date
        
        ''' <summary>
        ''' Component list written as a Components wrapper with ConnectionComponent children;
        ''' Nothing omits it.
        ''' </summary>
        Private componentsField() As ConnectionComponent
        
        Private sendRequestField As String
        
        Private vendorTransactionIDField As String
        
        ''' <summary>
        ''' Renewal, terminated and activated dates have no Specified flags, so each is always sent
        ''' and Date.MinValue stands for "not set".
        ''' </summary>
        Private renewalDateField As Date
        
        Private terminatedDateField As Date
        
        Private activatedDateField As Date
        
        Private statementReferenceField As String
        
        Private tariffNameField As String
        
        Private simSerialField As String
        
        Private dealerIDField As String
        
        Private dealerNameField As String
        
        ''' <summary>
        ''' String here, whereas Customer.CustomerID is Integer; the two are separate fields and are
        ''' never converted automatically.
        ''' </summary>
        Private customerIDField As String
        
        Private customerNameField As String
        
        Private handsetNameField As String
        
        ''' <summary>
        ''' Free-text status, a different type from the NetworkConnectionStatus enum on
        ''' TransactionInfo; the two are not linked.
        ''' </summary>
        Private connectionStatusField As String
        
        Private commentField As String
        
        Public Property ConnectionID() As Integer
            Get
                Return Me.connectionIDField
            End Get
            Set
                Me.connectionIDField = value
            End Set
        End Property
        
        Public Property ConnectionNo() As Integer
            Get
                Return Me.connectionNoField
            End Get
            Set
                Me.connectionNoField = value
            End Set
        End Property
        
        Public Property ServiceProvider() As String
            Get
                Return Me.serviceProviderField
            End Get
            Set
                Me.serviceProviderField = value
            End Set
        End Property
        
        Public Property NetworkID() As Integer
            Get
                Return Me.networkIDField
            End Get
            Set
                Me.networkIDField = value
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
        
        Public Property PhoneNumber() As String
            Get
                Return Me.phoneNumberField
            End Get
            Set
                Me.phoneNumberField = value
            End Set
        End Property
        
        Public Property ExistingPhoneNumberToPort() As String
            Get
                Return Me.existingPhoneNumberToPortField
            End Get
            Set
                Me.existingPhoneNumberToPortField = value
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
        
        Public Property PACExpiryDate() As Date
            Get
                Return Me.pACExpiryDateField
            End Get
            Set
                Me.pACExpiryDateField = value
            End Set
        End Property
        
        Public Property Note() As String
            Get
                Return Me.noteField
            End Get
            Set
                Me.noteField = value
            End Set
        End Property
        
        Public Property UserName() As String
            Get
                Return Me.userNameField
            End Get
            Set
                Me.userNameField = value
            End Set
        End Property
        
        Public Property MainConnectionNo() As String
            Get
                Return Me.mainConnectionNoField
            End Get
            Set
                Me.mainConnectionNoField = value
            End Set
        End Property
        
        Public Property EligibleForUpgrade() As Integer
            Get
                Return Me.eligibleForUpgradeField
            End Get
            Set
                Me.eligibleForUpgradeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Element name is bUpgraded exactly; the property name's casing must not change without
        ''' the remote side changing too.
        ''' </summary>
        Public Property bUpgraded() As Boolean
            Get
                Return Me.bUpgradedField
            End Get
            Set
                Me.bUpgradedField = value
            End Set
        End Property
        
        Public Property MainTariffID() As Integer
            Get
                Return Me.mainTariffIDField
            End Get
            Set
                Me.mainTariffIDField = value
            End Set
        End Property
        
        Public Property UpgradeEligibleDate() As Date
            Get
                Return Me.upgradeEligibleDateField
            End Get
            Set
                Me.upgradeEligibleDateField = value
            End Set
        End Property
        
        Public Property Components() As ConnectionComponent()
            Get
                Return Me.componentsField
            End Get
            Set
                Me.componentsField = value
            End Set
        End Property
        
        Public Property SendRequest() As String
            Get
                Return Me.sendRequestField
            End Get
            Set
                Me.sendRequestField = value
            End Set
        End Property
        
        Public Property VendorTransactionID() As String
            Get
                Return Me.vendorTransactionIDField
            End Get
            Set
                Me.vendorTransactionIDField = value
            End Set
        End Property
        
        Public Property RenewalDate() As Date
            Get
                Return Me.renewalDateField
            End Get
            Set
                Me.renewalDateField = value
            End Set
        End Property
        
        Public Property TerminatedDate() As Date
            Get
                Return Me.terminatedDateField
            End Get
            Set
                Me.terminatedDateField = value
            End Set
        End Property
        
        Public Property ActivatedDate() As Date
            Get
                Return Me.activatedDateField
            End Get
            Set
                Me.activatedDateField = value
            End Set
        End Property
        
        Public Property StatementReference() As String
            Get
                Return Me.statementReferenceField
            End Get
            Set
                Me.statementReferenceField = value
            End Set
        End Property
        
        Public Property TariffName() As String
            Get
                Return Me.tariffNameField
            End Get
            Set
                Me.tariffNameField = value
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
        
        Public Property DealerID() As String
            Get
                Return Me.dealerIDField
            End Get
            Set
                Me.dealerIDField = value
            End Set
        End Property
        
        Public Property DealerName() As String
            Get
                Return Me.dealerNameField
            End Get
            Set
                Me.dealerNameField = value
            End Set
        End Property
        
        Public Property CustomerID() As String
            Get
                Return Me.customerIDField
            End Get
            Set
                Me.customerIDField = value
            End Set
        End Property
        
        Public Property CustomerName() As String
            Get
                Return Me.customerNameField
            End Get
            Set
                Me.customerNameField = value
            End Set
        End Property
        
        Public Property HandsetName() As String
            Get
                Return Me.handsetNameField
            End Get
            Set
                Me.handsetNameField = value
            End Set
        End Property
        
        Public Property ConnectionStatus() As String
            Get
                Return Me.connectionStatusField
            End Get
            Set
                Me.connectionStatusField = value
            End Set
        End Property
        
        Public Property Comment() As String
            Get
                Return Me.commentField
            End Get
            Set
                Me.commentField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Sale order line on a connection with an optional cash-back detail; the detail element is
    ''' omitted while the reference is Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18034"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ConnectionComponent
        
        Private saleOrderDetailNoField As Integer
        
        ''' <summary>
        ''' The field and property keep the spelling Cach, so the element is CachBackDetail.
        ''' </summary>
        Private cachBackDetailField As CashBack
        
        Public Property SaleOrderDetailNo() As Integer
            Get
                Return Me.saleOrderDetailNoField
            End Get
            Set
                Me.saleOrderDetailNoField = value
            End Set
        End Property
        
        Public Property CachBackDetail() As CashBack
            Get
                Return Me.cachBackDetailField
            End Get
            Set
                Me.cachBackDetailField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Cash-back amount with a payment-term ID. Decimal keeps the amount exact, and the term ID is
    ''' an Integer passed through without lookup.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18034"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class CashBack
        
        Private cashBackAmountField As Decimal
        
        Private cashBackPaymentTermIDField As Integer
        
        Public Property CashBackAmount() As Decimal
            Get
                Return Me.cashBackAmountField
            End Get
            Set
                Me.cashBackAmountField = value
            End Set
        End Property
        
        Public Property CashBackPaymentTermID() As Integer
            Get
                Return Me.cashBackPaymentTermIDField
            End Get
            Set
                Me.cashBackPaymentTermIDField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Device identifiers. Because it inherits TransactionInfo and is listed in TransactionInfo's
    ''' XmlInclude set, an Equipment can be sent wherever a TransactionInfo is expected, and its
    ''' base elements come before IMEI and SIMSerial.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18034"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Equipment
        Inherits Calritro.View.Common.wsNetworkIntegration.TransactionInfo
        
        ''' <summary>
        ''' IMEI and SIM serial are strings, so leading zeros and long digit runs are kept exactly;
        ''' no format or check-digit test is done here.
        ''' </summary>
        Private iMEIField As String
        
        Private sIMSerialField As String
        
        Public Property IMEI() As String
            Get
                Return Me.iMEIField
            End Get
            Set
                Me.iMEIField = value
            End Set
        End Property
        
        Public Property SIMSerial() As String
            Get
                Return Me.sIMSerialField
            End Get
            Set
                Me.sIMSerialField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Base for every transaction payload in this namespace. The XmlInclude list tells the
    ''' serializer the derived types up front. Example: an UpgradeInfo passed where TransactionInfo
    ''' is declared is written with xsi:type="UpgradeInfo"; a derived type missing from the list
    ''' makes serialization throw InvalidOperationException.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18034"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DepositInfo)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(UpgradeInfo)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ContractInfo)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Equipment)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(NetworkMessage)),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class TransactionInfo
        
        ''' <summary>
        ''' Local transaction ID, stored next to externalTransactionIDField; nothing here generates
        ''' either value or keeps them in step.
        ''' </summary>
        Private transactionIDField As String
        
        Private externalTransactionIDField As String
        
        ''' <summary>
        ''' Enum written by member name. Reading a status name that NetworkConnectionStatus does not
        ''' define fails the whole deserialization.
        ''' </summary>
        Private connectionStatusField As NetworkConnectionStatus
        
        ''' <summary>
        ''' Dealer, person code, branch, contact name and sale code are independent strings, each
        ''' omitted from the XML while Nothing.
        ''' </summary>
        Private dealerField As String
        
        Private dealerPersonCodeField As String
        
        Private branchCodeField As String
        
        Private dealerContactNameField As String
        
        Private saleCodeField As String
        
        Public Property TransactionID() As String
            Get
                Return Me.transactionIDField
            End Get
            Set
                Me.transactionIDField = value
            End Set
        End Property
        
        Public Property ExternalTransactionID() As String
            Get
                Return Me.externalTransactionIDField
            End Get
            Set
                Me.externalTransactionIDField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Inherited by UpgradeInfo, Equipment and DepositInfo, so a nested Equipment inside an
        ''' UpgradeInfo has its own status separate from its parent's.
        ''' </summary>
        Public Property ConnectionStatus() As NetworkConnectionStatus
            Get
                Return Me.connectionStatusField
            End Get
            Set
                Me.connectionStatusField = value
            End Set
        End Property
        
        Public Property Dealer() As String
            Get
                Return Me.dealerField
            End Get
            Set
                Me.dealerField = value
            End Set
        End Property
        
        Public Property DealerPersonCode() As String
            Get
                Return Me.dealerPersonCodeField
            End Get
            Set
                Me.dealerPersonCodeField = value
            End Set
        End Property
        
        Public Property BranchCode() As String
            Get
                Return Me.branchCodeField
            End Get
            Set
                Me.branchCodeField = value
            End Set
        End Property
        
        Public Property DealerContactName() As String
            Get
                Return Me.dealerContactNameField
            End Get
            Set
                Me.dealerContactNameField = value
            End Set
        End Property
        
        Public Property SaleCode() As String
            Get
                Return Me.saleCodeField
            End Get
            Set
                Me.saleCodeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Deposit payload: TransactionInfo's elements followed by a single paymentInformation element
    ''' holding the Payment.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18034"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class DepositInfo
        Inherits Calritro.View.Common.wsNetworkIntegration.TransactionInfo
        
        ''' <summary>
        ''' While Nothing, the deposit is sent with no payment element at all.
        ''' </summary>
        Private paymentInformationField As Payment
        
        ''' <summary>
        ''' The lower-case leading p carries into the element name, paymentInformation, unlike the
        ''' capitalised names elsewhere.
        ''' </summary>
        Public Property paymentInformation() As Payment
            Get
                Return Me.paymentInformationField
            End Get
            Set
                Me.paymentInformationField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One payment: method, Decimal amount with a separate currency string, and card or bank
    ''' details. Nothing ties PaymentMethod to which of PaymentCardDetail and BankAccount is filled;
    ''' both, one or neither may be present.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18034"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Payment
        
        Private paymentIDField As Integer
        
        ''' <summary>
        ''' Always written; an unset payment date goes out as Date.MinValue.
        ''' </summary>
        Private paymentDateField As Date
        
        Private paymentMethodField As PaymentMethod
        
        ''' <summary>
        ''' Decimal keeps the amount exact, for example 49.99 stays 49.99. No currency conversion
        ''' happens, so Amount only has meaning together with Currency.
        ''' </summary>
        Private amountField As Decimal
        
        Private currencyField As String
        
        Private paymentCardDetailField As PaymentCard
        
        ''' <summary>
        ''' May be the same BankAccount instance as Customer.BankAccount; it is still written out as
        ''' its own copy.
        ''' </summary>
        Private bankAccountField As BankAccount
        
        Public Property PaymentID() As Integer
            Get
                Return Me.paymentIDField
            End Get
            Set
                Me.paymentIDField = value
            End Set
        End Property
        
        Public Property PaymentDate() As Date
            Get
                Return Me.paymentDateField
            End Get
            Set
                Me.paymentDateField = value
            End Set
        End Property
        
        Public Property PaymentMethod() As PaymentMethod
            Get
                Return Me.paymentMethodField
            End Get
            Set
                Me.paymentMethodField = value
            End Set
        End Property
        
        Public Property Amount() As Decimal
            Get
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
            End Set
        End Property
        
        Public Property Currency() As String
            Get
                Return Me.currencyField
            End Get
            Set
                Me.currencyField = value
            End Set
        End Property
        
        Public Property PaymentCardDetail() As PaymentCard
            Get
                Return Me.paymentCardDetailField
            End Get
            Set
                Me.paymentCardDetailField = value
            End Set
        End Property
        
        Public Property BankAccount() As BankAccount
            Get
                Return Me.bankAccountField
            End Get
            Set
                Me.bankAccountField = value
            End Set
        End Property
    End Class
    
End Namespace
