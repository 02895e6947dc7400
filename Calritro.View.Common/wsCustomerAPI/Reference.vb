' Defines the data types that carry customer records, their contacts and addresses, lookup values,
' customer select and search parameters, and an address result envelope, all read and written as
' XML through XmlSerializer. Customer, Contact and Address inherit ModelBase, which adds identity,
' audit, ownership and state members, so their XML carries those base elements ahead of their own.
' Most descriptive values, such as category, currency or title, are ReferenceData objects pairing
' a numeric ID with a Name and a DataType. Each property stores into one private backing field
' with no checks, so the XML shape follows from the public property names, their types and the
' namespace in each type's XmlType attribute.
Option Strict On
Option Explicit On


Namespace wsCustomerAPI
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class Customer
        Inherits Calritro.View.Common.wsCustomerAPI.ModelBase
        
        ''' <summary>
        ''' Customer holds one customer's account, billing, communication, credit and login data on
        ''' top of the inherited ModelBase members. XmlSerializer writes the ModelBase elements
        ''' first, then these members in the order they are declared, so moving a property changes
        ''' the element order the receiver sees. Reference is a free string: nothing here checks its
        ''' format, length or uniqueness, and a Nothing value is left out of the XML entirely.
        ''' </summary>
        Private referenceField As String
        
        ''' <summary>
        ''' XmlSerializer writes this array as a Contacts wrapper element with one child element per
        ''' Contact. When the array is Nothing the wrapper is left out, and reading XML without the
        ''' wrapper leaves it Nothing, so callers must test for Nothing before using Length or For
        ''' Each, which would throw NullReferenceException.
        ''' </summary>
        Private contactsField() As Calritro.View.Common.wsCustomerAPI.Contact
        
        ''' <summary>
        ''' Lookup members such as this one are ReferenceData objects. A Nothing value produces no
        ''' element at all, so the receiver sees the category as absent rather than as a
        ''' ReferenceData with ID 0.
        ''' </summary>
        Private categoryField As Calritro.View.Common.wsCustomerAPI.ReferenceData
        
        ''' <summary>
        ''' Date is a value type with no matching Specified flag, so this element is always written
        ''' as an xs:dateTime value; if never set it carries Date.MinValue. Reading XML without the
        ''' element also yields Date.MinValue, so "not supplied" and "set to the minimum" cannot be
        ''' told apart.
        ''' </summary>
        Private introductionDateField As Date
        
        ''' <summary>
        ''' Source is the lookup; the free-text SourceNote further down is a separate field, and
        ''' this class never combines or checks one against the other.
        ''' </summary>
        Private sourceField As Calritro.View.Common.wsCustomerAPI.ReferenceData
        
        ''' <summary>
        ''' The main manager is a single ReferenceData while the shared managers live in their own
        ''' array; nothing here stops the same ID appearing in both places.
        ''' </summary>
        Private mainAccountManagerField As Calritro.View.Common.wsCustomerAPI.ReferenceData
        
        ''' <summary>
        ''' An empty array and Nothing serialize differently: an empty array produces an empty
        ''' SharedAccountManagers element, while Nothing produces no element, and the reader gets
        ''' back an empty array or Nothing accordingly.
        ''' </summary>
        Private sharedAccountManagersField() As Calritro.View.Common.wsCustomerAPI.ReferenceData
        
        ''' <summary>
        ''' Boolean flags default to False and are always written as the text true or false, so a
        ''' flag never set still reaches the XML as false rather than being missing.
        ''' </summary>
        Private isActiveField As Boolean
        
        Private isMergeInvoiceField As Boolean
        
        ''' <summary>
        ''' Price type is carried only as a lookup; no price values are stored on Customer.
        ''' </summary>
        Private priceTypeField As Calritro.View.Common.wsCustomerAPI.ReferenceData
        
        ''' <summary>
        ''' Currency appears in four independent members: this ReferenceData plus CurrencyCode,
        ''' Symbol and ExchangeRate further down. None is derived from another here, so code that
        ''' changes one must update the others itself or they will disagree in the XML.
        ''' </summary>
        Private currencyField As Calritro.View.Common.wsCustomerAPI.ReferenceData
        
        Private taxGroupField As Calritro.View.Common.wsCustomerAPI.ReferenceData
        
        ''' <summary>
        ''' IsApproved, ApprovedUser and ApprovedDate are independent fields: setting the flag does
        ''' not fill the user or the date, and an unapproved customer still sends an ApprovedDate
        ''' element, holding Date.MinValue if never set.
        ''' </summary>
        Private isApprovedField As Boolean
        
        Private approvedUserField As Calritro.View.Common.wsCustomerAPI.ReferenceData
        
        Private approvedDateField As Date
        
        ''' <summary>
        ''' The property is named PaymentTerm but typed ReferenceData; the fully qualified type
        ''' names used throughout this class keep it apart from the PaymentTerm type registered on
        ''' ModelBase through XmlInclude.
        ''' </summary>
        Private paymentTermField As Calritro.View.Common.wsCustomerAPI.ReferenceData
        
        Private selfBillingPeriodField As Calritro.View.Common.wsCustomerAPI.ReferenceData
        
        ''' <summary>
        ''' The base64Binary data type on the Logo property makes XmlSerializer write these bytes as
        ''' Base64 text, four characters for every three bytes with padding: a 3-byte array becomes
        ''' 4 characters and a 4-byte array becomes 8. A Nothing array produces no element, while a
        ''' zero-length array produces an empty one.
        ''' </summary>
        Private logoField() As Byte
        
        ''' <summary>
        ''' Mailing, invoice and delivery addresses are three separate Address references. Assigning
        ''' one Address object to two of them makes both properties share that instance, so editing
        ''' it through one changes the other, and XmlSerializer writes its content once under each
        ''' element name.
        ''' </summary>
        Private mailingAddressField As Calritro.View.Common.wsCustomerAPI.Address
        
        Private invoiceAddressField As Calritro.View.Common.wsCustomerAPI.Address
        
        Private deliveryAddressField As Calritro.View.Common.wsCustomerAPI.Address
        
        Private webSiteField As String
        
        ''' <summary>
        ''' Order and despatch confirmation targets are ContactCommunication objects, the same type
        ''' used in Contact.ContactCommunications, but nothing here links them to any entry in a
        ''' contact's list.
        ''' </summary>
        Private orderConfirmationEmailField As Calritro.View.Common.wsCustomerAPI.ContactCommunication
        
        Private despatchConfirmationEmailField As Calritro.View.Common.wsCustomerAPI.ContactCommunication
        
        ''' <summary>
        ''' Outgoing settings are a method lookup, a format lookup and the plain-string SendAddress;
        ''' the receive side has only method and format, with no address member.
        ''' </summary>
        Private sendMethodField As Calritro.View.Common.wsCustomerAPI.ReferenceData
        
        Private sendFormatField As Calritro.View.Common.wsCustomerAPI.ReferenceData
        
        Private sendAddressField As String
        
        Private receiveMethodField As Calritro.View.Common.wsCustomerAPI.ReferenceData
        
        Private receiveFormatField As Calritro.View.Common.wsCustomerAPI.ReferenceData
        
        ''' <summary>
        ''' Turnover, employee count and mobile phone count are held as lookup levels, not as
        ''' numbers, so any band arithmetic must happen on the ID outside this class.
        ''' </summary>
        Private turnOverLevelField As Calritro.View.Common.wsCustomerAPI.ReferenceData
        
        Private employeeCountLevelField As Calritro.View.Common.wsCustomerAPI.ReferenceData
        
        ''' <summary>
        ''' A Nothing bank account writes no element; the BankAccount type itself decides how its
        ''' contents are written.
        ''' </summary>
        Private bankAccountField As Calritro.View.Common.wsCustomerAPI.BankAccount
        
        ''' <summary>
        ''' Proofs follow the same array rules as Contacts: a wrapper element with one child per
        ''' Proof, omitted when the array is Nothing.
        ''' </summary>
        Private proofsField() As Calritro.View.Common.wsCustomerAPI.Proof
        
        ''' <summary>
        ''' Comment, SourceNote and NetworkReferenceNumber are plain strings passed through without
        ''' trimming or length checks.
        ''' </summary>
        Private commentField As String
        
        Private sourceNoteField As String
        
        Private networkReferenceNumberField As String
        
        ''' <summary>
        ''' Company name, registration number and VAT number are kept as separate strings, so
        ''' leading zeros or spaces in a number are preserved exactly as set.
        ''' </summary>
        Private companyNameField As String
        
        Private companyRegistrationNoField As String
        
        Private companyVatNoField As String
        
        Private industryField As Calritro.View.Common.wsCustomerAPI.ReferenceData
        
        Private mobilePhoneCountLevelField As Calritro.View.Common.wsCustomerAPI.ReferenceData
        
        Private tradingAsTypeField As Calritro.View.Common.wsCustomerAPI.ReferenceData
        
        ''' <summary>
        ''' Decimal keeps exact base-10 values, and XmlSerializer writes it with the invariant
        ''' culture, so a value of 1500.50 goes out with a period as separator whatever the
        ''' machine's culture. An unset limit is sent as 0, not left out.
        ''' </summary>
        Private creditLimitField As Decimal
        
        ''' <summary>
        ''' CreditRates is a string, not a number, so this class does no parsing or arithmetic on
        ''' it.
        ''' </summary>
        Private creditRatesField As String
        
        Private creditCategoryField As Calritro.View.Common.wsCustomerAPI.ReferenceData
        
        Private accountCodeField As String
        
        ''' <summary>
        ''' Opportunities follow the same array rules as Contacts and Proofs: omitted when Nothing,
        ''' an empty wrapper when the array has no items.
        ''' </summary>
        Private opportunitiesField() As Calritro.View.Common.wsCustomerAPI.CustomerOpportunity
        
        Private alternativeReferenceField As String
        
        ''' <summary>
        ''' An Integer with no unit stated here and no range check; it is always written, as 0 when
        ''' unset, and stays apart from Contact.MonthDurationWithEmployer.
        ''' </summary>
        Private timeWithEmployerField As Integer
        
        ''' <summary>
        ''' Customer and Contact each have their own DisplayName; setting one never changes the
        ''' other.
        ''' </summary>
        Private displayNameField As String
        
        Private currencyCodeField As String
        
        Private symbolField As String
        
        ''' <summary>
        ''' An unset exchange rate is 0, so code that multiplies by it gets 0 and code that divides
        ''' by it throws DivideByZeroException, since Decimal division by zero raises rather than
        ''' returning infinity.
        ''' </summary>
        Private exchangeRateField As Decimal
        
        ''' <summary>
        ''' OnStop is a plain flag; nothing in this class blocks other members from changing when it
        ''' is True.
        ''' </summary>
        Private onStopField As Boolean
        
        ''' <summary>
        ''' UserName and the two password strings are stored and written like any other string
        ''' member; this class does not compare Password1 with Password2.
        ''' </summary>
        Private userNameField As String
        
        Private password1Field As String
        
        Private password2Field As String
        
        Private emailField As String
        
        Private faxField As String
        
        Private phoneField As String
        
        ''' <summary>
        ''' AvailableToSpend is its own stored value, not computed from CreditLimit and
        ''' AccountBalance here: if a caller raises CreditLimit from 1000 to 2000, AvailableToSpend
        ''' keeps whatever it held until it is set again.
        ''' </summary>
        Private availableToSpendField As Decimal
        
        Private applicationField As Calritro.View.Common.wsCustomerAPI.ReferenceData
        
        ''' <summary>
        ''' Each application ID becomes its own child element inside an AllowedApplicationIDs
        ''' wrapper. When the array is Nothing, calls such as Contains or a For Each loop over it
        ''' throw, so test for Nothing first.
        ''' </summary>
        Private allowedApplicationIDsField() As Integer
        
        ''' <summary>
        ''' LangCode is a free string; no language or culture lookup is done with it here.
        ''' </summary>
        Private langCodeField As String
        
        ''' <summary>
        ''' AccountBalance, like the other Decimal members, is always written and reads back as 0
        ''' when the element is absent.
        ''' </summary>
        Private accountBalanceField As Decimal
        
        '''<remarks/>
        Public Property Reference() As String
            Get
                ' The XML element name comes straight from the property name because no XmlElement
                ' name is given, so renaming this property changes the element the service
                ' receives and reads.
                Return Me.referenceField
            End Get
            Set
                Me.referenceField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Contacts() As Calritro.View.Common.wsCustomerAPI.Contact()
            Get
                ' The getter returns the stored array reference itself, so changing an element of
                ' the returned array changes this customer's data without going through the
                ' setter.
                Return Me.contactsField
            End Get
            Set
                ' The setter keeps the caller's array reference, so later edits the caller makes
                ' to that array also show up in this customer.
                Me.contactsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Category() As Calritro.View.Common.wsCustomerAPI.ReferenceData
            Get
                Return Me.categoryField
            End Get
            Set
                Me.categoryField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IntroductionDate() As Date
            Get
                Return Me.introductionDateField
            End Get
            Set
                Me.introductionDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Source() As Calritro.View.Common.wsCustomerAPI.ReferenceData
            Get
                Return Me.sourceField
            End Get
            Set
                Me.sourceField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property MainAccountManager() As Calritro.View.Common.wsCustomerAPI.ReferenceData
            Get
                Return Me.mainAccountManagerField
            End Get
            Set
                Me.mainAccountManagerField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SharedAccountManagers() As Calritro.View.Common.wsCustomerAPI.ReferenceData()
            Get
                Return Me.sharedAccountManagersField
            End Get
            Set
                Me.sharedAccountManagersField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IsActive() As Boolean
            Get
                Return Me.isActiveField
            End Get
            Set
                Me.isActiveField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IsMergeInvoice() As Boolean
            Get
                Return Me.isMergeInvoiceField
            End Get
            Set
                Me.isMergeInvoiceField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PriceType() As Calritro.View.Common.wsCustomerAPI.ReferenceData
            Get
                Return Me.priceTypeField
            End Get
            Set
                Me.priceTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Currency() As Calritro.View.Common.wsCustomerAPI.ReferenceData
            Get
                Return Me.currencyField
            End Get
            Set
                Me.currencyField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TaxGroup() As Calritro.View.Common.wsCustomerAPI.ReferenceData
            Get
                Return Me.taxGroupField
            End Get
            Set
                Me.taxGroupField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IsApproved() As Boolean
            Get
                Return Me.isApprovedField
            End Get
            Set
                Me.isApprovedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ApprovedUser() As Calritro.View.Common.wsCustomerAPI.ReferenceData
            Get
                Return Me.approvedUserField
            End Get
            Set
                Me.approvedUserField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ApprovedDate() As Date
            Get
                Return Me.approvedDateField
            End Get
            Set
                Me.approvedDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PaymentTerm() As Calritro.View.Common.wsCustomerAPI.ReferenceData
            Get
                Return Me.paymentTermField
            End Get
            Set
                Me.paymentTermField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SelfBillingPeriod() As Calritro.View.Common.wsCustomerAPI.ReferenceData
            Get
                Return Me.selfBillingPeriodField
            End Get
            Set
                Me.selfBillingPeriodField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Property Logo() As Byte()
            Get
                ' Returns the same byte array that was stored; writing into it alters the logo
                ' held here.
                Return Me.logoField
            End Get
            Set
                Me.logoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property MailingAddress() As Calritro.View.Common.wsCustomerAPI.Address
            Get
                Return Me.mailingAddressField
            End Get
            Set
                Me.mailingAddressField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property InvoiceAddress() As Calritro.View.Common.wsCustomerAPI.Address
            Get
                Return Me.invoiceAddressField
            End Get
            Set
                Me.invoiceAddressField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DeliveryAddress() As Calritro.View.Common.wsCustomerAPI.Address
            Get
                Return Me.deliveryAddressField
            End Get
            Set
                Me.deliveryAddressField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property WebSite() As String
            Get
                Return Me.webSiteField
            End Get
            Set
                Me.webSiteField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property OrderConfirmationEmail() As Calritro.View.Common.wsCustomerAPI.ContactCommunication
            Get
                Return Me.orderConfirmationEmailField
            End Get
            Set
                Me.orderConfirmationEmailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DespatchConfirmationEmail() As Calritro.View.Common.wsCustomerAPI.ContactCommunication
            Get
                Return Me.despatchConfirmationEmailField
            End Get
            Set
                Me.despatchConfirmationEmailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SendMethod() As Calritro.View.Common.wsCustomerAPI.ReferenceData
            Get
                Return Me.sendMethodField
            End Get
            Set
                Me.sendMethodField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SendFormat() As Calritro.View.Common.wsCustomerAPI.ReferenceData
            Get
                Return Me.sendFormatField
            End Get
            Set
                Me.sendFormatField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SendAddress() As String
            Get
                Return Me.sendAddressField
            End Get
            Set
                Me.sendAddressField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ReceiveMethod() As Calritro.View.Common.wsCustomerAPI.ReferenceData
            Get
                Return Me.receiveMethodField
            End Get
            Set
                Me.receiveMethodField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ReceiveFormat() As Calritro.View.Common.wsCustomerAPI.ReferenceData
            Get
                Return Me.receiveFormatField
            End Get
            Set
                Me.receiveFormatField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TurnOverLevel() As Calritro.View.Common.wsCustomerAPI.ReferenceData
            Get
                Return Me.turnOverLevelField
            End Get
            Set
                Me.turnOverLevelField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property EmployeeCountLevel() As Calritro.View.Common.wsCustomerAPI.ReferenceData
            Get
                Return Me.employeeCountLevelField
            End Get
            Set
                Me.employeeCountLevelField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property BankAccount() As Calritro.View.Common.wsCustomerAPI.BankAccount
            Get
                Return Me.bankAccountField
            End Get
            Set
                Me.bankAccountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Proofs() As Calritro.View.Common.wsCustomerAPI.Proof()
            Get
                Return Me.proofsField
            End Get
            Set
                Me.proofsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Comment() As String
            Get
                Return Me.commentField
            End Get
            Set
                Me.commentField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SourceNote() As String
            Get
                Return Me.sourceNoteField
            End Get
            Set
                Me.sourceNoteField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NetworkReferenceNumber() As String
            Get
                Return Me.networkReferenceNumberField
            End Get
            Set
                Me.networkReferenceNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CompanyName() As String
            Get
                Return Me.companyNameField
            End Get
            Set
                Me.companyNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CompanyRegistrationNo() As String
            Get
                Return Me.companyRegistrationNoField
            End Get
            Set
                Me.companyRegistrationNoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CompanyVatNo() As String
            Get
                Return Me.companyVatNoField
            End Get
            Set
                Me.companyVatNoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Industry() As Calritro.View.Common.wsCustomerAPI.ReferenceData
            Get
                Return Me.industryField
            End Get
            Set
                Me.industryField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property MobilePhoneCountLevel() As Calritro.View.Common.wsCustomerAPI.ReferenceData
            Get
                Return Me.mobilePhoneCountLevelField
            End Get
            Set
                Me.mobilePhoneCountLevelField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TradingAsType() As Calritro.View.Common.wsCustomerAPI.ReferenceData
            Get
                Return Me.tradingAsTypeField
            End Get
            Set
                Me.tradingAsTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CreditLimit() As Decimal
            Get
                Return Me.creditLimitField
            End Get
            Set
                Me.creditLimitField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CreditRates() As String
            Get
                Return Me.creditRatesField
            End Get
            Set
                Me.creditRatesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CreditCategory() As Calritro.View.Common.wsCustomerAPI.ReferenceData
            Get
                Return Me.creditCategoryField
            End Get
            Set
                Me.creditCategoryField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AccountCode() As String
            Get
                Return Me.accountCodeField
            End Get
            Set
                Me.accountCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Opportunities() As Calritro.View.Common.wsCustomerAPI.CustomerOpportunity()
            Get
                Return Me.opportunitiesField
            End Get
            Set
                Me.opportunitiesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AlternativeReference() As String
            Get
                Return Me.alternativeReferenceField
            End Get
            Set
                Me.alternativeReferenceField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TimeWithEmployer() As Integer
            Get
                Return Me.timeWithEmployerField
            End Get
            Set
                Me.timeWithEmployerField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DisplayName() As String
            Get
                Return Me.displayNameField
            End Get
            Set
                Me.displayNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CurrencyCode() As String
            Get
                Return Me.currencyCodeField
            End Get
            Set
                Me.currencyCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Symbol() As String
            Get
                Return Me.symbolField
            End Get
            Set
                Me.symbolField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ExchangeRate() As Decimal
            Get
                Return Me.exchangeRateField
            End Get
            Set
                Me.exchangeRateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property OnStop() As Boolean
            Get
                Return Me.onStopField
            End Get
            Set
                Me.onStopField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property UserName() As String
            Get
                Return Me.userNameField
            End Get
            Set
                Me.userNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Password1() As String
            Get
                Return Me.password1Field
            End Get
            Set
                Me.password1Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Password2() As String
            Get
                Return Me.password2Field
            End Get
            Set
                Me.password2Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Email() As String
            Get
                Return Me.emailField
            End Get
            Set
                Me.emailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Fax() As String
            Get
                Return Me.faxField
            End Get
            Set
                Me.faxField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Phone() As String
            Get
                Return Me.phoneField
            End Get
            Set
                Me.phoneField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AvailableToSpend() As Decimal
            Get
                Return Me.availableToSpendField
            End Get
            Set
                Me.availableToSpendField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Application() As Calritro.View.Common.wsCustomerAPI.ReferenceData
            Get
                Return Me.applicationField
            End Get
            Set
                Me.applicationField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AllowedApplicationIDs() As Integer()
            Get
                Return Me.allowedApplicationIDsField
            End Get
            Set
                Me.allowedApplicationIDsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LangCode() As String
            Get
                Return Me.langCodeField
            End Get
            Set
                Me.langCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AccountBalance() As Decimal
            Get
                Return Me.accountBalanceField
            End Get
            Set
                Me.accountBalanceField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Contact
        Inherits Calritro.View.Common.wsCustomerAPI.ModelBase
        
        ''' <summary>
        ''' Contact describes one person on top of the ModelBase members, with name parts, personal
        ''' lookups, employment details, marketing flags, its own addresses and communications, and
        ''' an optional login. Its ModelBase elements are written first, then these members in
        ''' declaration order. Title is a lookup, so a Nothing title is omitted from the XML rather
        ''' than sent empty.
        ''' </summary>
        Private titleField As Calritro.View.Common.wsCustomerAPI.ReferenceData
        
        Private firstNameField As String
        
        Private middleNameField As String
        
        ''' <summary>
        ''' DisplayName is stored separately, not built from FirstName, MiddleName and LastName;
        ''' changing a name part leaves DisplayName as it was.
        ''' </summary>
        Private lastNameField As String
        
        Private displayNameField As String
        
        Private jobTitleField As String
        
        Private departmentField As String
        
        ''' <summary>
        ''' Comments here is Contact's own text and has no tie to Customer.Comment.
        ''' </summary>
        Private commentsField As String
        
        Private isActiveField As Boolean
        
        ''' <summary>
        ''' An unset birthday stays Date.MinValue and is still written, so code that works out an
        ''' age from it gets a large figure rather than an error; check for Date.MinValue first.
        ''' </summary>
        Private birthDayField As Date
        
        Private ageGroupField As Calritro.View.Common.wsCustomerAPI.ReferenceData
        
        Private demographicCategoryField As Calritro.View.Common.wsCustomerAPI.ReferenceData
        
        Private secondDemographicCategoryField As Calritro.View.Common.wsCustomerAPI.ReferenceData
        
        ''' <summary>
        ''' Unlike the lookups around it, SexID is a bare Integer rather than ReferenceData, so only
        ''' the number travels, and 0 is sent when it was never set.
        ''' </summary>
        Private sexIDField As Integer
        
        Private maritalStatusField As Calritro.View.Common.wsCustomerAPI.ReferenceData
        
        Private residentialStatusField As Calritro.View.Common.wsCustomerAPI.ReferenceData
        
        ''' <summary>
        ''' Each entry is a ContactCommunication; the array is omitted when Nothing and written as
        ''' an empty wrapper when it has no items.
        ''' </summary>
        Private contactCommunicationsField() As Calritro.View.Common.wsCustomerAPI.ContactCommunication
        
        Private employmentStatusField As Calritro.View.Common.wsCustomerAPI.ReferenceData
        
        Private employmentTypeField As Calritro.View.Common.wsCustomerAPI.ReferenceData
        
        ''' <summary>
        ''' Months with employer is an Integer with no range check, so zero or negative values pass
        ''' through unchanged and are always written.
        ''' </summary>
        Private monthDurationWithEmployerField As Integer
        
        ''' <summary>
        ''' The five marketing flags are separate Booleans that all start False, so a new Contact
        ''' carries False for every channel until each flag is set on its own.
        ''' </summary>
        Private isMarketingByPostField As Boolean
        
        Private isMarketingByMailField As Boolean
        
        Private isMarketingByFaxField As Boolean
        
        Private isMarketingByPhoneField As Boolean
        
        Private isMarketingByTextField As Boolean
        
        ''' <summary>
        ''' Nothing here enforces a single primary contact per customer; several entries in
        ''' Customer.Contacts can carry True, or none at all.
        ''' </summary>
        Private isPrimaryContactField As Boolean
        
        ''' <summary>
        ''' Address objects added here do not get their ContactID filled in by this class; callers
        ''' must set it themselves.
        ''' </summary>
        Private addressesField() As Calritro.View.Common.wsCustomerAPI.Address
        
        Private contactCategoryField As Calritro.View.Common.wsCustomerAPI.ReferenceData
        
        ''' <summary>
        ''' IsAllowedAccessToPortal and UserLogin are independent: the flag can be True while
        ''' UserLogin is Nothing, in which case no UserLogin element is written.
        ''' </summary>
        Private isAllowedAccessToPortalField As Boolean
        
        Private userLoginField As Calritro.View.Common.wsCustomerAPI.UserLogin
        
        '''<remarks/>
        Public Property Title() As Calritro.View.Common.wsCustomerAPI.ReferenceData
            Get
                Return Me.titleField
            End Get
            Set
                Me.titleField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FirstName() As String
            Get
                Return Me.firstNameField
            End Get
            Set
                Me.firstNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property MiddleName() As String
            Get
                Return Me.middleNameField
            End Get
            Set
                Me.middleNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LastName() As String
            Get
                Return Me.lastNameField
            End Get
            Set
                Me.lastNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DisplayName() As String
            Get
                Return Me.displayNameField
            End Get
            Set
                Me.displayNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property JobTitle() As String
            Get
                Return Me.jobTitleField
            End Get
            Set
                Me.jobTitleField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Department() As String
            Get
                Return Me.departmentField
            End Get
            Set
                Me.departmentField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Comments() As String
            Get
                Return Me.commentsField
            End Get
            Set
                Me.commentsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IsActive() As Boolean
            Get
                Return Me.isActiveField
            End Get
            Set
                Me.isActiveField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property BirthDay() As Date
            Get
                Return Me.birthDayField
            End Get
            Set
                Me.birthDayField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AgeGroup() As Calritro.View.Common.wsCustomerAPI.ReferenceData
            Get
                Return Me.ageGroupField
            End Get
            Set
                Me.ageGroupField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DemographicCategory() As Calritro.View.Common.wsCustomerAPI.ReferenceData
            Get
                Return Me.demographicCategoryField
            End Get
            Set
                Me.demographicCategoryField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SecondDemographicCategory() As Calritro.View.Common.wsCustomerAPI.ReferenceData
            Get
                Return Me.secondDemographicCategoryField
            End Get
            Set
                Me.secondDemographicCategoryField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SexID() As Integer
            Get
                Return Me.sexIDField
            End Get
            Set
                Me.sexIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property MaritalStatus() As Calritro.View.Common.wsCustomerAPI.ReferenceData
            Get
                Return Me.maritalStatusField
            End Get
            Set
                Me.maritalStatusField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ResidentialStatus() As Calritro.View.Common.wsCustomerAPI.ReferenceData
            Get
                Return Me.residentialStatusField
            End Get
            Set
                Me.residentialStatusField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ContactCommunications() As Calritro.View.Common.wsCustomerAPI.ContactCommunication()
            Get
                ' Returns the stored array reference, so edits to the returned array change this
                ' contact's communications directly.
                Return Me.contactCommunicationsField
            End Get
            Set
                Me.contactCommunicationsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property EmploymentStatus() As Calritro.View.Common.wsCustomerAPI.ReferenceData
            Get
                Return Me.employmentStatusField
            End Get
            Set
                Me.employmentStatusField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property EmploymentType() As Calritro.View.Common.wsCustomerAPI.ReferenceData
            Get
                Return Me.employmentTypeField
            End Get
            Set
                Me.employmentTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property MonthDurationWithEmployer() As Integer
            Get
                Return Me.monthDurationWithEmployerField
            End Get
            Set
                Me.monthDurationWithEmployerField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IsMarketingByPost() As Boolean
            Get
                Return Me.isMarketingByPostField
            End Get
            Set
                Me.isMarketingByPostField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IsMarketingByMail() As Boolean
            Get
                Return Me.isMarketingByMailField
            End Get
            Set
                Me.isMarketingByMailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IsMarketingByFax() As Boolean
            Get
                Return Me.isMarketingByFaxField
            End Get
            Set
                Me.isMarketingByFaxField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IsMarketingByPhone() As Boolean
            Get
                Return Me.isMarketingByPhoneField
            End Get
            Set
                Me.isMarketingByPhoneField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IsMarketingByText() As Boolean
            Get
                Return Me.isMarketingByTextField
            End Get
            Set
                Me.isMarketingByTextField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IsPrimaryContact() As Boolean
            Get
                Return Me.isPrimaryContactField
            End Get
            Set
                Me.isPrimaryContactField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Addresses() As Calritro.View.Common.wsCustomerAPI.Address()
            Get
                Return Me.addressesField
            End Get
            Set
                Me.addressesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ContactCategory() As Calritro.View.Common.wsCustomerAPI.ReferenceData
            Get
                Return Me.contactCategoryField
            End Get
            Set
                Me.contactCategoryField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IsAllowedAccessToPortal() As Boolean
            Get
                Return Me.isAllowedAccessToPortalField
            End Get
            Set
                Me.isAllowedAccessToPortalField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property UserLogin() As Calritro.View.Common.wsCustomerAPI.UserLogin
            Get
                Return Me.userLoginField
            End Get
            Set
                Me.userLoginField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ReferenceData
        
        ''' <summary>
        ''' ReferenceData is the lookup pair used throughout these types: a numeric ID, a Name and a
        ''' DataType number. It does not inherit ModelBase, so its XML holds only these three
        ''' elements. Because ID is an Integer with no Specified flag, a freshly created
        ''' ReferenceData sends ID 0 rather than leaving the element out.
        ''' </summary>
        Private idField As Integer
        
        ''' <summary>
        ''' Name travels next to the ID, but nothing here keeps the two in step; a receiver may rely
        ''' on either.
        ''' </summary>
        Private nameField As String
        
        ''' <summary>
        ''' DataType is a bare number, written as 0 when unset, with no mapping to named values in
        ''' this class.
        ''' </summary>
        Private dataTypeField As Integer
        
        '''<remarks/>
        Public Property ID() As Integer
            Get
                Return Me.idField
            End Get
            Set
                ' The setter accepts any Integer, including 0 and negatives, without checking it
                ' against a known list.
                Me.idField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DataType() As Integer
            Get
                Return Me.dataTypeField
            End Get
            Set
                Me.dataTypeField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class MerchandiseCustomerSelectParam
        
        ''' <summary>
        ''' Carries the single key for selecting one customer. CustomerID is a Long while
        ''' Address.CustomerID is an Integer, so under Option Strict On, copying this value into
        ''' that property needs an explicit conversion such as CInt, which throws OverflowException
        ''' for values above 2,147,483,647.
        ''' </summary>
        Private customerIDField As Long
        
        '''<remarks/>
        Public Property CustomerID() As Long
            Get
                Return Me.customerIDField
            End Get
            Set
                Me.customerIDField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class MerchandiseCustomerSearchParam
        
        ''' <summary>
        ''' Holds the filters and paging for a customer search. String filters left as Nothing
        ''' produce no element, while the Integer and Boolean members are always written, so an
        ''' unset number reaches the receiver as 0 and an unset flag as false.
        ''' </summary>
        Private codeField As String
        
        Private nameField As String
        
        Private postCodeField As String
        
        ''' <summary>
        ''' AccMgrID and EmployeeID have no Specified flag, so the receiver cannot tell 0 from "not
        ''' supplied"; the value 0 is sent in both cases.
        ''' </summary>
        Private accMgrIDField As Integer
        
        Private employeeIDField As Integer
        
        ''' <summary>
        ''' Nothing here clears Code, Name or PostCode when IsCommonSearch is True, so every member
        ''' that was set is sent together.
        ''' </summary>
        Private isCommonSearchField As Boolean
        
        ''' <summary>
        ''' SearchText is passed through as given, with no trimming or wildcard handling in this
        ''' class.
        ''' </summary>
        Private searchTextField As String
        
        ''' <summary>
        ''' PageIndex and PageSize both start at 0 and are sent without clamping; this class sets no
        ''' base for the index and no upper bound for the size.
        ''' </summary>
        Private pageIndexField As Integer
        
        Private pageSizeField As Integer
        
        '''<remarks/>
        Public Property Code() As String
            Get
                Return Me.codeField
            End Get
            Set
                Me.codeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PostCode() As String
            Get
                Return Me.postCodeField
            End Get
            Set
                Me.postCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AccMgrID() As Integer
            Get
                Return Me.accMgrIDField
            End Get
            Set
                Me.accMgrIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property EmployeeID() As Integer
            Get
                Return Me.employeeIDField
            End Get
            Set
                Me.employeeIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IsCommonSearch() As Boolean
            Get
                Return Me.isCommonSearchField
            End Get
            Set
                Me.isCommonSearchField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SearchText() As String
            Get
                Return Me.searchTextField
            End Get
            Set
                Me.searchTextField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PageIndex() As Integer
            Get
                Return Me.pageIndexField
            End Get
            Set
                Me.pageIndexField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PageSize() As Integer
            Get
                Return Me.pageSizeField
            End Get
            Set
                Me.pageSizeField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class BusinessObjectOutOfAddress
        
        ''' <summary>
        ''' A result envelope for a call that returns addresses: an error flag, code and message
        ''' next to the Address list, a record count and a metadata string. It does not inherit
        ''' ModelBase. Nothing here links IsError to the other members, so a reply can hold an error
        ''' flag and a list at once.
        ''' </summary>
        Private isErrorField As Boolean
        
        ''' <summary>
        ''' ErrorCode is always written and reads back as 0 when absent, so 0 alone does not show
        ''' whether an error code was supplied.
        ''' </summary>
        Private errorCodeField As Integer
        
        Private errorMessageField As String
        
        ''' <summary>
        ''' The list is Nothing when the reply carries no BusinessObjectList element, and an empty
        ''' array when the element is present with no items; check for Nothing before reading
        ''' Length.
        ''' </summary>
        Private businessObjectListField() As Calritro.View.Common.wsCustomerAPI.Address
        
        ''' <summary>
        ''' ActualRecordsCount is a separate Integer, never computed from BusinessObjectList here; a
        ''' list of 10 addresses with ActualRecordsCount 250 is a valid state of this object.
        ''' </summary>
        Private actualRecordsCountField As Integer
        
        ''' <summary>
        ''' MetaData is kept as an opaque string; no parsing happens in this class.
        ''' </summary>
        Private metaDataField As String
        
        '''<remarks/>
        Public Property IsError() As Boolean
            Get
                Return Me.isErrorField
            End Get
            Set
                Me.isErrorField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ErrorCode() As Integer
            Get
                Return Me.errorCodeField
            End Get
            Set
                Me.errorCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ErrorMessage() As String
            Get
                Return Me.errorMessageField
            End Get
            Set
                Me.errorMessageField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property BusinessObjectList() As Calritro.View.Common.wsCustomerAPI.Address()
            Get
                Return Me.businessObjectListField
            End Get
            Set
                Me.businessObjectListField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ActualRecordsCount() As Integer
            Get
                Return Me.actualRecordsCountField
            End Get
            Set
                Me.actualRecordsCountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property MetaData() As String
            Get
                Return Me.metaDataField
            End Get
            Set
                Me.metaDataField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Address
        Inherits Calritro.View.Common.wsCustomerAPI.ModelBase
        
        ''' <summary>
        ''' Address holds one postal address on top of the ModelBase members: five free lines, city,
        ''' state, post code, a country lookup, flags, dates, a sequence number, a full-address
        ''' string and the IDs of the customer and contact it belongs to. All string members pass
        ''' through without trimming.
        ''' </summary>
        Private addressLine1Field As String
        
        Private addressLine2Field As String
        
        Private addressLine3Field As String
        
        Private addressLine4Field As String
        
        Private addressLine5Field As String
        
        Private cityField As String
        
        Private stateField As String
        
        ''' <summary>
        ''' PostCode is stored exactly as given; spaces and letter case are not normalised here.
        ''' </summary>
        Private postCodeField As String
        
        ''' <summary>
        ''' Country is a lookup, so a Nothing value omits the element rather than sending an empty
        ''' country.
        ''' </summary>
        Private countryField As Calritro.View.Common.wsCustomerAPI.ReferenceData
        
        ''' <summary>
        ''' Nothing here enforces a single default address; any number of addresses in a list may
        ''' carry True.
        ''' </summary>
        Private isDefaultField As Boolean
        
        ''' <summary>
        ''' DateSince and DurationFromInMonths are stored separately and neither is computed from
        ''' the other, so an address dated two years back can still carry DurationFromInMonths 0
        ''' until it is set.
        ''' </summary>
        Private dateSinceField As Date
        
        Private durationFromInMonthsField As Integer
        
        Private premisesTypeField As Calritro.View.Common.wsCustomerAPI.ReferenceData
        
        ''' <summary>
        ''' IsUsedForCreditCheck is a plain flag like IsDefault, starting False and always written.
        ''' </summary>
        Private isUsedForCreditCheckField As Boolean
        
        ''' <summary>
        ''' AddressSequence is only stored; no ordering of addresses in an array is done by this
        ''' value here.
        ''' </summary>
        Private addressSequenceField As Integer
        
        ''' <summary>
        ''' FullAddress is not built from the address lines, city or post code; it keeps whatever
        ''' string was assigned, so editing AddressLine1 leaves it unchanged.
        ''' </summary>
        Private fullAddressField As String
        
        Private houseNameField As String
        
        ''' <summary>
        ''' ConsigneeName and PhoneNumber belong to this address alone and are independent of any
        ''' contact's name or communications.
        ''' </summary>
        Private consigneeNameField As String
        
        Private addressCodeField As String
        
        Private phoneNumberField As String
        
        ''' <summary>
        ''' CustomerID and ContactID are Integers that start at 0 and are always written; adding the
        ''' address to a customer or contact does not fill them in.
        ''' </summary>
        Private customerIDField As Integer
        
        Private contactIDField As Integer
        
        '''<remarks/>
        Public Property AddressLine1() As String
            Get
                Return Me.addressLine1Field
            End Get
            Set
                Me.addressLine1Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AddressLine2() As String
            Get
                Return Me.addressLine2Field
            End Get
            Set
                Me.addressLine2Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AddressLine3() As String
            Get
                Return Me.addressLine3Field
            End Get
            Set
                Me.addressLine3Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AddressLine4() As String
            Get
                Return Me.addressLine4Field
            End Get
            Set
                Me.addressLine4Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AddressLine5() As String
            Get
                Return Me.addressLine5Field
            End Get
            Set
                Me.addressLine5Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property City() As String
            Get
                Return Me.cityField
            End Get
            Set
                Me.cityField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property State() As String
            Get
                Return Me.stateField
            End Get
            Set
                Me.stateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PostCode() As String
            Get
                Return Me.postCodeField
            End Get
            Set
                Me.postCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Country() As Calritro.View.Common.wsCustomerAPI.ReferenceData
            Get
                Return Me.countryField
            End Get
            Set
                Me.countryField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IsDefault() As Boolean
            Get
                Return Me.isDefaultField
            End Get
            Set
                Me.isDefaultField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DateSince() As Date
            Get
                Return Me.dateSinceField
            End Get
            Set
                Me.dateSinceField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DurationFromInMonths() As Integer
            Get
                Return Me.durationFromInMonthsField
            End Get
            Set
                Me.durationFromInMonthsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PremisesType() As Calritro.View.Common.wsCustomerAPI.ReferenceData
            Get
                Return Me.premisesTypeField
            End Get
            Set
                Me.premisesTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IsUsedForCreditCheck() As Boolean
            Get
                Return Me.isUsedForCreditCheckField
            End Get
            Set
                Me.isUsedForCreditCheckField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AddressSequence() As Integer
            Get
                Return Me.addressSequenceField
            End Get
            Set
                Me.addressSequenceField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FullAddress() As String
            Get
                Return Me.fullAddressField
            End Get
            Set
                Me.fullAddressField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property HouseName() As String
            Get
                Return Me.houseNameField
            End Get
            Set
                Me.houseNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ConsigneeName() As String
            Get
                Return Me.consigneeNameField
            End Get
            Set
                Me.consigneeNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AddressCode() As String
            Get
                Return Me.addressCodeField
            End Get
            Set
                Me.addressCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PhoneNumber() As String
            Get
                Return Me.phoneNumberField
            End Get
            Set
                Me.phoneNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CustomerID() As Integer
            Get
                Return Me.customerIDField
            End Get
            Set
                Me.customerIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ContactID() As Integer
            Get
                Return Me.contactIDField
            End Get
            Set
                Me.contactIDField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Calritro.View.Common.wsCustomerAPI.Commission)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Calritro.View.Common.wsCustomerAPI.TrackableItemNumber)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Calritro.View.Common.wsCustomerAPI.TrackableItem)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Calritro.View.Common.wsCustomerAPI.InvoiceDetail)),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Calritro.View.Common.wsCustomerAPI.Company)),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Calritro.View.Common.wsCustomerAPI.Customer)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Calritro.View.Common.wsCustomerAPI.Contact)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Calritro.View.Common.wsCustomerAPI.ContactCommunication)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Calritro.View.Common.wsCustomerAPI.Address)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Calritro.View.Common.wsCustomerAPI.UserLogin)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Calritro.View.Common.wsCustomerAPI.BankAccount)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Calritro.View.Common.wsCustomerAPI.Proof)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Calritro.View.Common.wsCustomerAPI.ProofFieldValue)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Calritro.View.Common.wsCustomerAPI.CustomerOpportunity)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Calritro.View.Common.wsCustomerAPI.Statement)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Calritro.View.Common.wsCustomerAPI.CommissionStatementDetail)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Calritro.View.Common.wsCustomerAPI.SelfBill)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Calritro.View.Common.wsCustomerAPI.CustomerCreditDetails)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Calritro.View.Common.wsCustomerAPI.ContactCategory)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Calritro.View.Common.wsCustomerAPI.CustomerSalesHistory)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Calritro.View.Common.wsCustomerAPI.CustomerHistorySummary)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Calritro.View.Common.wsCustomerAPI.SaleOrderDetail)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Calritro.View.Common.wsCustomerAPI.Product)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Calritro.View.Common.wsCustomerAPI.Supplier)),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Calritro.View.Common.wsCustomerAPI.DespatchDetail)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Calritro.View.Common.wsCustomerAPI.DespatchItem)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Calritro.View.Common.wsCustomerAPI.SupplierReturnDetails)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Calritro.View.Common.wsCustomerAPI.SupplierReturnItem)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Calritro.View.Common.wsCustomerAPI.GRN)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Calritro.View.Common.wsCustomerAPI.GRNDetail)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Calritro.View.Common.wsCustomerAPI.PurchaseOrder)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Calritro.View.Common.wsCustomerAPI.Connection)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Calritro.View.Common.wsCustomerAPI.ConnectionComponent)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Calritro.View.Common.wsCustomerAPI.Campaign)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Calritro.View.Common.wsCustomerAPI.Invoice)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Calritro.View.Common.wsCustomerAPI.Site)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Calritro.View.Common.wsCustomerAPI.SaleOrder)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Calritro.View.Common.wsCustomerAPI.Payment)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Calritro.View.Common.wsCustomerAPI.PaymentCard)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Calritro.View.Common.wsCustomerAPI.PaymentVoucher)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Calritro.View.Common.wsCustomerAPI.PaymentAllocation)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Calritro.View.Common.wsCustomerAPI.AddressVerification)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Calritro.View.Common.wsCustomerAPI.PaymentTerm)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Calritro.View.Common.wsCustomerAPI.Despatch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Calritro.View.Common.wsCustomerAPI.SupplierReturn))>  _
    Partial Public MustInherit Class ModelBase
        
        ''' <summary>
        ''' ModelBase is the MustInherit base of Customer, Contact and Address. Because it cannot be
        ''' created with New, XmlSerializer can fill a slot declared as ModelBase only with a
        ''' derived type listed in the XmlInclude attributes above, and it names that type in the
        ''' XML through an xsi:type attribute. A new derived type that must travel in such a slot
        ''' needs its own XmlInclude. Nothing here stamps LastUpdatedDate or CreatedDate; they stay
        ''' Date.MinValue until code sets them.
        ''' </summary>
        Private lastUpdatedDateField As Date
        
        Private createdDateField As Date
        
        ''' <summary>
        ''' CreatedUserID and LastUpdatedUserID are always written and are 0 when unset; nothing
        ''' ties them to the date members.
        ''' </summary>
        Private createdUserIDField As Integer
        
        Private lastUpdatedUserIDField As Integer
        
        ''' <summary>
        ''' ObjectID is a Long, unlike the Integer CustomerID and ContactID on Address, so copying
        ''' it into those needs an explicit conversion under Option Strict On.
        ''' </summary>
        Private objectIDField As Long
        
        ''' <summary>
        ''' TypeID and ModelType are stored independently; nothing here keeps TypeID equal to
        ''' ModelType.ID.
        ''' </summary>
        Private typeIDField As Integer
        
        Private modelTypeField As Calritro.View.Common.wsCustomerAPI.ReferenceData
        
        ''' <summary>
        ''' This class only stores the ObjectState value it is given; how it is written depends on
        ''' the ObjectState type itself.
        ''' </summary>
        Private objectStateField As Calritro.View.Common.wsCustomerAPI.ObjectState
        
        ''' <summary>
        ''' OwnerID is a Long and OwnerTypeID an Integer; they are set and written separately, and
        ''' neither is checked against the other.
        ''' </summary>
        Private ownerIDField As Long
        
        Private ownerTypeIDField As Integer
        
        ''' <summary>
        ''' Status is a lookup shared by every derived type, so Customer, Contact and Address each
        ''' carry their own Status element ahead of their own members.
        ''' </summary>
        Private statusField As Calritro.View.Common.wsCustomerAPI.ReferenceData
        
        '''<remarks/>
        Public Property LastUpdatedDate() As Date
            Get
                Return Me.lastUpdatedDateField
            End Get
            Set
                Me.lastUpdatedDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CreatedDate() As Date
            Get
                Return Me.createdDateField
            End Get
            Set
                Me.createdDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CreatedUserID() As Integer
            Get
                Return Me.createdUserIDField
            End Get
            Set
                Me.createdUserIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LastUpdatedUserID() As Integer
            Get
                Return Me.lastUpdatedUserIDField
            End Get
            Set
                Me.lastUpdatedUserIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ObjectID() As Long
            Get
                Return Me.objectIDField
            End Get
            Set
                Me.objectIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TypeID() As Integer
            Get
                Return Me.typeIDField
            End Get
            Set
                Me.typeIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ModelType() As Calritro.View.Common.wsCustomerAPI.ReferenceData
            Get
                Return Me.modelTypeField
            End Get
            Set
                Me.modelTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ObjectState() As Calritro.View.Common.wsCustomerAPI.ObjectState
            Get
                Return Me.objectStateField
            End Get
            Set
                ' The setter accepts any value without checks, and the change is not recorded
                ' anywhere else in this class.
                Me.objectStateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property OwnerID() As Long
            Get
                Return Me.ownerIDField
            End Get
            Set
                Me.ownerIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property OwnerTypeID() As Integer
            Get
                Return Me.ownerTypeIDField
            End Get
            Set
                Me.ownerTypeIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Status() As Calritro.View.Common.wsCustomerAPI.ReferenceData
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
    End Class
    
End Namespace
