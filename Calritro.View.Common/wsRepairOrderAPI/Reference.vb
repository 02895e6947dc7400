' Defines the XML-serializable data classes of the wsRepairOrderAPI namespace. They cover a
' customer record with its contacts, communication entries, bank account, proofs and
' opportunities, plus sale order lines and the despatch records tied to them. Every class follows
' one pattern: a private backing field per value and a public read/write property that returns or
' stores it unchanged, with no validation, defaults or computed values. Objects nest by reference,
' so a Customer reaches Contact, Address, BankAccount, Proof and CustomerOpportunity instances,
' and SaleOrderDetail and DespatchDetail can each point at the other. XmlSerializer reads and
' writes the public properties, so property names and declaration order shape the XML.
Imports Calritro.View.Common.wsRepairOrderAPI

Namespace wsRepairOrderAPI

''' <summary>
''' XmlSerializer works on the public properties below, while the Serializable attribute lets
''' field-based formatters work on the private fields. Renaming a property therefore changes its XML
''' element name, whereas renaming a field only affects field-based formats. DebuggerStepThrough
''' makes Step Into pass over the accessors, and the DesignerCategory value keeps the file out of
''' the visual designer.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class Customer
    Inherits ModelBase

    ''' <summary>
    ''' The class has no constructor or initializers, so each backing field starts as Nothing,
    ''' False, 0 or Date.MinValue. A Customer read from XML that lacks an element keeps that default
    ''' for the matching property.
    ''' </summary>
    Private referenceField As String

    ''' <summary>
    ''' The setter stores the array reference as given and makes no copy, so later changes the
    ''' caller makes to that array show up here too. When this is Nothing, no Contacts element is
    ''' written at all.
    ''' </summary>
    Private contactsField() As Contact

    Private categoryField As ReferenceData

    ''' <summary>
    ''' Date is a value type and has no Specified companion, so XmlSerializer always writes it. An
    ''' unset introduction date goes out as 0001-01-01T00:00:00, and a reader cannot tell it apart
    ''' from a real minimum date.
    ''' </summary>
    Private introductionDateField As Date

    Private sourceField As ReferenceData

    Private mainAccountManagerField As ReferenceData

    ''' <summary>
    ''' Unlike MainAccountManager, this holds a list. On read, an empty wrapper element yields a
    ''' zero-length array while a missing element leaves Nothing, so code walking it has to handle
    ''' both cases.
    ''' </summary>
    Private sharedAccountManagersField() As ReferenceData

    ''' <summary>
    ''' Boolean flags such as IsActive, IsMergeInvoice, IsApproved and OnStop are always serialized
    ''' as true or false, so an unset flag goes out as false.
    ''' </summary>
    Private isActiveField As Boolean

    Private isMergeInvoiceField As Boolean

    Private priceTypeField As ReferenceData

    Private currencyField As ReferenceData

    Private taxGroupField As ReferenceData

    ''' <summary>
    ''' IsApproved, ApprovedUser and ApprovedDate are three independent values. Setting one neither
    ''' fills nor clears the others, so they can disagree.
    ''' </summary>
    Private isApprovedField As Boolean

    Private approvedUserField As ReferenceData

    Private approvedDateField As Date

    Private paymentTermField As ReferenceData

    Private selfBillingPeriodField As ReferenceData

    ''' <summary>
    ''' These raw bytes are written as base64 text because of the attribute on Logo, which makes the
    ''' XML about a third larger. For example, the bytes 01 02 03 become the four characters AQID,
    ''' and a 300,000-byte image becomes 400,000 characters.
    ''' </summary>
    Private logoField() As Byte

    ''' <summary>
    ''' Mailing, invoice and delivery addresses are three separate references. One Address object
    ''' may be assigned to several of them, and XmlSerializer then writes its full content under
    ''' each element.
    ''' </summary>
    Private mailingAddressField As Address

    Private invoiceAddressField As Address

    Private deliveryAddressField As Address

    ''' <summary>
    ''' The web site is free text with no format check; Nothing omits the element and an empty
    ''' string writes an empty one.
    ''' </summary>
    Private webSiteField As String

    ''' <summary>
    ''' Order and despatch confirmation addresses are ContactCommunication objects rather than plain
    ''' strings. Each one therefore carries its own CommunicationType, preferred flag and comments.
    ''' </summary>
    Private orderConfirmationEmailField As ContactCommunication

    Private despatchConfirmationEmailField As ContactCommunication

    Private sendMethodField As ReferenceData

    Private sendFormatField As ReferenceData

    ''' <summary>
    ''' SendAddress is plain text beside the ReferenceData values for send method and format, and
    ''' nothing here checks it against them.
    ''' </summary>
    Private sendAddressField As String

    Private receiveMethodField As ReferenceData

    Private receiveFormatField As ReferenceData

    Private turnOverLevelField As ReferenceData

    Private employeeCountLevelField As ReferenceData

    ''' <summary>
    ''' A single BankAccount, whose element is left out when this is Nothing; the account nests a
    ''' further Address of its own through BankAddress.
    ''' </summary>
    Private bankAccountField As BankAccount

    ''' <summary>
    ''' Proofs nest two levels deep: each Proof may hold a byte payload and an array of
    ''' ProofFieldValue entries. A Customer with many proofs can therefore produce a large document.
    ''' </summary>
    Private proofsField() As Proof

    Private commentField As String

    Private sourceNoteField As String

    Private networkReferenceNumberField As String

    ''' <summary>
    ''' CompanyName, CompanyRegistrationNo and CompanyVatNo are stored exactly as assigned. No
    ''' trimming, case change or format check happens in the setters.
    ''' </summary>
    Private companyNameField As String

    Private companyRegistrationNoField As String

    Private companyVatNoField As String

    Private industryField As ReferenceData

    Private mobilePhoneCountLevelField As ReferenceData

    Private tradingAsTypeField As ReferenceData

    ''' <summary>
    ''' CreditLimit, ExchangeRate and AvailableToSpend are Decimal values that default to 0 and are
    ''' always written. XmlSerializer formats them invariantly, so 1500.5 goes out as 1500.5
    ''' whatever the machine culture.
    ''' </summary>
    Private creditLimitField As Decimal

    ''' <summary>
    ''' CreditRates is text rather than a number, and nothing ties it to CreditLimit or
    ''' CreditCategory.
    ''' </summary>
    Private creditRatesField As String

    Private creditCategoryField As ReferenceData

    ''' <summary>
    ''' AccountCode and AlternativeReference are independent strings beside Reference, and none is
    ''' checked for uniqueness or derived from another.
    ''' </summary>
    Private accountCodeField As String

    ''' <summary>
    ''' The getter hands back the same array instance that was stored, so changing an opportunity
    ''' reached through it changes this customer's data.
    ''' </summary>
    Private opportunitiesField() As CustomerOpportunity

    Private alternativeReferenceField As String

    ''' <summary>
    ''' TimeWithEmployer is a bare Integer whose unit is not stated in this class. Contact keeps its
    ''' own MonthDurationWithEmployer, and the two are not kept in step.
    ''' </summary>
    Private timeWithEmployerField As Integer

    ''' <summary>
    ''' The customer's DisplayName is stored, not built from CompanyName or any contact name, so
    ''' editing those leaves it unchanged.
    ''' </summary>
    Private displayNameField As String

    ''' <summary>
    ''' CurrencyCode, Symbol and ExchangeRate sit beside the Currency ReferenceData but are stored
    ''' independently. No setter updates the others, so they can disagree.
    ''' </summary>
    Private currencyCodeField As String

    Private symbolField As String

    ''' <summary>
    ''' An unset rate stays 0. Any conversion that divides by it must run after the rate is set,
    ''' because dividing a Decimal by 0 throws DivideByZeroException.
    ''' </summary>
    Private exchangeRateField As Decimal

    Private onStopField As Boolean

    ''' <summary>
    ''' UserName, Password1 and Password2 are ordinary String properties, and each is written into
    ''' the XML as a text element like any other value.
    ''' </summary>
    Private userNameField As String

    Private password1Field As String

    Private password2Field As String

    Private emailField As String

    Private faxField As String

    Private phoneField As String

    ''' <summary>
    ''' AvailableToSpend is stored, not derived. No code here subtracts from CreditLimit, so it
    ''' holds whatever value was last assigned or read.
    ''' </summary>
    Private availableToSpendField As Decimal

    ''' <summary>
    ''' Application is declared last, so it is the last Customer element XmlSerializer writes.
    ''' Inserting a property earlier in the class shifts the element sequence.
    ''' </summary>
    Private applicationField As ReferenceData

    '''<remarks/>
    Public Property Reference() As String
        Get
            ' Every getter in this file returns its backing field directly with no lazy creation.
            ' Reading an unset reference-type property therefore yields Nothing rather than an
            ' empty object.
            Return Me.referenceField
        End Get
        Set
            ' Every setter in this file stores value without checks, so Nothing, empty strings and
            ' out-of-range numbers are all accepted and kept.
            Me.referenceField = value
        End Set
    End Property

    '''<remarks/>
    Public Property Contacts() As Contact()
        Get
            Return Me.contactsField
        End Get
        Set
            Me.contactsField = value
        End Set
    End Property

    '''<remarks/>
    Public Property Category() As ReferenceData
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
    Public Property Source() As ReferenceData
        Get
            Return Me.sourceField
        End Get
        Set
            Me.sourceField = value
        End Set
    End Property

    '''<remarks/>
    Public Property MainAccountManager() As ReferenceData
        Get
            Return Me.mainAccountManagerField
        End Get
        Set
            Me.mainAccountManagerField = value
        End Set
    End Property

    '''<remarks/>
    Public Property SharedAccountManagers() As ReferenceData()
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
    Public Property PriceType() As ReferenceData
        Get
            Return Me.priceTypeField
        End Get
        Set
            Me.priceTypeField = value
        End Set
    End Property

    '''<remarks/>
    Public Property Currency() As ReferenceData
        Get
            Return Me.currencyField
        End Get
        Set
            Me.currencyField = value
        End Set
    End Property

    '''<remarks/>
    Public Property TaxGroup() As ReferenceData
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
    Public Property ApprovedUser() As ReferenceData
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
    Public Property PaymentTerm() As ReferenceData
        Get
            Return Me.paymentTermField
        End Get
        Set
            Me.paymentTermField = value
        End Set
    End Property

    '''<remarks/>
    Public Property SelfBillingPeriod() As ReferenceData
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
            ' Returns the stored byte array itself, so writing into the returned array alters the
            ' logo held by this customer.
            Return Me.logoField
        End Get
        Set
            Me.logoField = value
        End Set
    End Property

    '''<remarks/>
    Public Property MailingAddress() As Address
        Get
            Return Me.mailingAddressField
        End Get
        Set
            Me.mailingAddressField = value
        End Set
    End Property

    '''<remarks/>
    Public Property InvoiceAddress() As Address
        Get
            Return Me.invoiceAddressField
        End Get
        Set
            Me.invoiceAddressField = value
        End Set
    End Property

    '''<remarks/>
    Public Property DeliveryAddress() As Address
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
    Public Property OrderConfirmationEmail() As ContactCommunication
        Get
            Return Me.orderConfirmationEmailField
        End Get
        Set
            Me.orderConfirmationEmailField = value
        End Set
    End Property

    '''<remarks/>
    Public Property DespatchConfirmationEmail() As ContactCommunication
        Get
            Return Me.despatchConfirmationEmailField
        End Get
        Set
            Me.despatchConfirmationEmailField = value
        End Set
    End Property

    '''<remarks/>
    Public Property SendMethod() As ReferenceData
        Get
            Return Me.sendMethodField
        End Get
        Set
            Me.sendMethodField = value
        End Set
    End Property

    '''<remarks/>
    Public Property SendFormat() As ReferenceData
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
    Public Property ReceiveMethod() As ReferenceData
        Get
            Return Me.receiveMethodField
        End Get
        Set
            Me.receiveMethodField = value
        End Set
    End Property

    '''<remarks/>
    Public Property ReceiveFormat() As ReferenceData
        Get
            Return Me.receiveFormatField
        End Get
        Set
            Me.receiveFormatField = value
        End Set
    End Property

    '''<remarks/>
    Public Property TurnOverLevel() As ReferenceData
        Get
            Return Me.turnOverLevelField
        End Get
        Set
            Me.turnOverLevelField = value
        End Set
    End Property

    '''<remarks/>
    Public Property EmployeeCountLevel() As ReferenceData
        Get
            Return Me.employeeCountLevelField
        End Get
        Set
            Me.employeeCountLevelField = value
        End Set
    End Property

    '''<remarks/>
    Public Property BankAccount() As BankAccount
        Get
            Return Me.bankAccountField
        End Get
        Set
            Me.bankAccountField = value
        End Set
    End Property

    '''<remarks/>
    Public Property Proofs() As Proof()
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
    Public Property Industry() As ReferenceData
        Get
            Return Me.industryField
        End Get
        Set
            Me.industryField = value
        End Set
    End Property

    '''<remarks/>
    Public Property MobilePhoneCountLevel() As ReferenceData
        Get
            Return Me.mobilePhoneCountLevelField
        End Get
        Set
            Me.mobilePhoneCountLevelField = value
        End Set
    End Property

    '''<remarks/>
    Public Property TradingAsType() As ReferenceData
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
    Public Property CreditCategory() As ReferenceData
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
    Public Property Opportunities() As CustomerOpportunity()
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
    Public Property Application() As ReferenceData
        Get
            Return Me.applicationField
        End Get
        Set
            Me.applicationField = value
        End Set
    End Property

End Class

''' <summary>
''' Describes one person reached through Customer.Contacts, with name parts, demographic and
''' employment details, communication entries, addresses and per-channel marketing flags. It carries
''' the same serializer attributes as Customer, so the same element naming and default rules apply.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class Contact
    Inherits ModelBase

    ''' <summary>
    ''' Title, like the other ReferenceData members, stays Nothing until set. While it is Nothing,
    ''' its element is omitted from the XML rather than written empty.
    ''' </summary>
    Private titleField As ReferenceData

    Private firstNameField As String

    Private middleNameField As String

    Private lastNameField As String

    ''' <summary>
    ''' DisplayName is stored, not built from FirstName, MiddleName and LastName, so changing a name
    ''' part leaves it as it was.
    ''' </summary>
    Private displayNameField As String

    Private jobTitleField As String

    Private departmentField As String

    Private commentsField As String

    Private isActiveField As Boolean

    ''' <summary>
    ''' An unset birthday comes through as 0001-01-01, so age logic that reads BirthDay without
    ''' checking would treat the person as born in year 1.
    ''' </summary>
    Private birthDayField As Date

    ''' <summary>
    ''' AgeGroup is held separately from BirthDay and is not recomputed when the date changes.
    ''' </summary>
    Private ageGroupField As ReferenceData

    Private demographicCategoryField As ReferenceData

    Private secondDemographicCategoryField As ReferenceData

    ''' <summary>
    ''' SexID is a bare Integer rather than ReferenceData. Since 0 is both the default and a
    ''' possible value, this field cannot show whether it was ever set.
    ''' </summary>
    Private sexIDField As Integer

    Private maritalStatusField As ReferenceData

    Private residentialStatusField As ReferenceData

    ''' <summary>
    ''' Each ContactCommunication carries its own IsPreferredMedium flag. Nothing stops several
    ''' entries in this array from being marked preferred, or none of them.
    ''' </summary>
    Private contactCommunicationsField() As ContactCommunication

    Private employmentStatusField As ReferenceData

    Private employmentTypeField As ReferenceData

    ''' <summary>
    ''' MonthDurationWithEmployer defaults to 0 and accepts any Integer, including negative values.
    ''' </summary>
    Private monthDurationWithEmployerField As Integer

    ''' <summary>
    ''' Five independent consent flags, one per channel, each reading False until set. Changing one
    ''' leaves the other four untouched.
    ''' </summary>
    Private isMarketingByPostField As Boolean

    Private isMarketingByMailField As Boolean

    Private isMarketingByFaxField As Boolean

    Private isMarketingByPhoneField As Boolean

    Private isMarketingByTextField As Boolean

    ''' <summary>
    ''' IsPrimaryContact is held per contact, so a Customer's Contacts array may hold several
    ''' contacts with it set, or none; no code here enforces a single primary.
    ''' </summary>
    Private isPrimaryContactField As Boolean

    ''' <summary>
    ''' These addresses belong to the contact and are separate from the Customer's mailing, invoice
    ''' and delivery addresses.
    ''' </summary>
    Private addressesField() As Address

    '''<remarks/>
    Public Property Title() As ReferenceData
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
    Public Property AgeGroup() As ReferenceData
        Get
            Return Me.ageGroupField
        End Get
        Set
            Me.ageGroupField = value
        End Set
    End Property

    '''<remarks/>
    Public Property DemographicCategory() As ReferenceData
        Get
            Return Me.demographicCategoryField
        End Get
        Set
            Me.demographicCategoryField = value
        End Set
    End Property

    '''<remarks/>
    Public Property SecondDemographicCategory() As ReferenceData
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
    Public Property MaritalStatus() As ReferenceData
        Get
            Return Me.maritalStatusField
        End Get
        Set
            Me.maritalStatusField = value
        End Set
    End Property

    '''<remarks/>
    Public Property ResidentialStatus() As ReferenceData
        Get
            Return Me.residentialStatusField
        End Get
        Set
            Me.residentialStatusField = value
        End Set
    End Property

    '''<remarks/>
    Public Property ContactCommunications() As ContactCommunication()
        Get
            Return Me.contactCommunicationsField
        End Get
        Set
            Me.contactCommunicationsField = value
        End Set
    End Property

    '''<remarks/>
    Public Property EmploymentStatus() As ReferenceData
        Get
            Return Me.employmentStatusField
        End Get
        Set
            Me.employmentStatusField = value
        End Set
    End Property

    '''<remarks/>
    Public Property EmploymentType() As ReferenceData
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
    Public Property Addresses() As Address()
        Get
            Return Me.addressesField
        End Get
        Set
            Me.addressesField = value
        End Set
    End Property

End Class

''' <summary>
''' Holds a single communication entry, used both inside Contact.ContactCommunications and for the
''' Customer's order and despatch confirmation emails. CommunicationData holds the raw text and
''' CommunicationType classifies it through ReferenceData.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class ContactCommunication
    Inherits ModelBase

    ''' <summary>
    ''' Free text with no format check; the same field serves whatever medium CommunicationType
    ''' names.
    ''' </summary>
    Private communicationDataField As String

    Private commentsField As String

    ''' <summary>
    ''' Defaults to False and is written whether or not it was set.
    ''' </summary>
    Private isPreferredMediumField As Boolean

    Private communicationTypeField As ReferenceData

    '''<remarks/>
    Public Property CommunicationData() As String
        Get
            Return Me.communicationDataField
        End Get
        Set
            Me.communicationDataField = value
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
    Public Property IsPreferredMedium() As Boolean
        Get
            Return Me.isPreferredMediumField
        End Get
        Set
            Me.isPreferredMediumField = value
        End Set
    End Property

    '''<remarks/>
    Public Property CommunicationType() As ReferenceData
        Get
            Return Me.communicationTypeField
        End Get
        Set
            Me.communicationTypeField = value
        End Set
    End Property

End Class

''' <summary>
''' Holds the bank details attached to a Customer, with every value stored as given. IsValidated is
''' only a flag set by callers, not the outcome of any check made here.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class BankAccount
    Inherits ModelBase

    ''' <summary>
    ''' BankAddress is an Address nested inside the account, so a Customer's XML can hold an address
    ''' four levels down (Customer, BankAccount, BankAddress).
    ''' </summary>
    Private bankAddressField As Address

    Private bankNameField As String

    Private branchNameField As String

    ''' <summary>
    ''' SortCode and AccountNumber are Strings, so leading zeros survive. For example, 012345 stays
    ''' six characters instead of becoming 12345 as it would in a number.
    ''' </summary>
    Private sortCodeField As String

    Private accountNumberField As String

    Private accountHolderField As String

    Private phoneNumberField As String

    ''' <summary>
    ''' AccountAge is an Integer with no unit defined here, and it defaults to 0.
    ''' </summary>
    Private accountAgeField As Integer

    ''' <summary>
    ''' BBMNumber is an Integer, so unlike SortCode it cannot keep leading zeros, and an unset value
    ''' is 0.
    ''' </summary>
    Private bBMNumberField As Integer

    ''' <summary>
    ''' IsValidated does not change when SortCode, AccountNumber or any other value here is later
    ''' altered; editing them leaves the flag as it was.
    ''' </summary>
    Private isValidatedField As Boolean

    '''<remarks/>
    Public Property BankAddress() As Address
        Get
            Return Me.bankAddressField
        End Get
        Set
            Me.bankAddressField = value
        End Set
    End Property

    '''<remarks/>
    Public Property BankName() As String
        Get
            Return Me.bankNameField
        End Get
        Set
            Me.bankNameField = value
        End Set
    End Property

    '''<remarks/>
    Public Property BranchName() As String
        Get
            Return Me.branchNameField
        End Get
        Set
            Me.branchNameField = value
        End Set
    End Property

    '''<remarks/>
    Public Property SortCode() As String
        Get
            Return Me.sortCodeField
        End Get
        Set
            Me.sortCodeField = value
        End Set
    End Property

    '''<remarks/>
    Public Property AccountNumber() As String
        Get
            Return Me.accountNumberField
        End Get
        Set
            Me.accountNumberField = value
        End Set
    End Property

    '''<remarks/>
    Public Property AccountHolder() As String
        Get
            Return Me.accountHolderField
        End Get
        Set
            Me.accountHolderField = value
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
    Public Property AccountAge() As Integer
        Get
            Return Me.accountAgeField
        End Get
        Set
            Me.accountAgeField = value
        End Set
    End Property

    '''<remarks/>
    Public Property BBMNumber() As Integer
        Get
            Return Me.bBMNumberField
        End Get
        Set
            Me.bBMNumberField = value
        End Set
    End Property

    '''<remarks/>
    Public Property IsValidated() As Boolean
        Get
            Return Me.isValidatedField
        End Get
        Set
            Me.isValidatedField = value
        End Set
    End Property

End Class

''' <summary>
''' Represents a supporting record for a Customer, holding a name and description, two ReferenceData
''' classifiers, raw bytes and a list of ProofFieldValue entries.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class Proof
    Inherits ModelBase

    ''' <summary>
    ''' Name and Description are free text, and neither is checked for uniqueness among a customer's
    ''' proofs.
    ''' </summary>
    Private nameField As String

    Private descriptionField As String

    Private proofTypeField As ReferenceData

    Private proofCategoryField As ReferenceData

    ''' <summary>
    ''' Nothing limits the payload's size. An empty array writes an empty element, while Nothing
    ''' omits the element entirely.
    ''' </summary>
    Private proofDataField() As Byte

    ''' <summary>
    ''' Each entry pairs a ReferenceData key with a String value. Two entries with the same key are
    ''' not prevented.
    ''' </summary>
    Private proofFieldValuesField() As ProofFieldValue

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
    Public Property Description() As String
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
        End Set
    End Property

    '''<remarks/>
    Public Property ProofType() As ReferenceData
        Get
            Return Me.proofTypeField
        End Get
        Set
            Me.proofTypeField = value
        End Set
    End Property

    '''<remarks/>
    Public Property ProofCategory() As ReferenceData
        Get
            Return Me.proofCategoryField
        End Get
        Set
            Me.proofCategoryField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public Property ProofData() As Byte()
        Get
            ' Hands back the stored array itself, so code that clears or reuses that buffer
            ' afterwards changes this Proof.
            Return Me.proofDataField
        End Get
        Set
            Me.proofDataField = value
        End Set
    End Property

    '''<remarks/>
    Public Property ProofFieldValues() As ProofFieldValue()
        Get
            Return Me.proofFieldValuesField
        End Get
        Set
            Me.proofFieldValuesField = value
        End Set
    End Property

End Class

''' <summary>
''' Holds one key-value pair of a Proof. The value is always text, so any number or date stored here
''' uses whatever string formatting the caller chose.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class ProofFieldValue
    Inherits ModelBase

    Private fieldField As ReferenceData

    Private fieldValueField As String

    '''<remarks/>
    Public Property Field() As ReferenceData
        Get
            Return Me.fieldField
        End Get
        Set
            Me.fieldField = value
        End Set
    End Property

    '''<remarks/>
    Public Property FieldValue() As String
        Get
            Return Me.fieldValueField
        End Get
        Set
            Me.fieldValueField = value
        End Set
    End Property

End Class

''' <summary>
''' Represents one entry in Customer.Opportunities: a phone number with its handset, Tarrif, network
''' and band, two money amounts, four dates and a comment. Like the rest of this file, it only
''' stores values.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class CustomerOpportunity
    Inherits ModelBase

    ''' <summary>
    ''' PhoneNumber is a String, so a leading zero or plus sign is kept exactly as entered.
    ''' </summary>
    Private phoneNumberField As String

    Private handSetField As String

    ''' <summary>
    ''' The property name Tarrif is also its XML element name, so renaming the property would rename
    ''' the element too.
    ''' </summary>
    Private tarrifField As String

    ''' <summary>
    ''' MonthlyExpenditure and Fee are Decimal, so a value such as 19.99 stays exact instead of
    ''' picking up binary rounding as a Double would.
    ''' </summary>
    Private monthlyExpenditureField As Decimal

    Private feeField As Decimal

    Private networkField As ReferenceData

    Private bandField As ReferenceData

    ''' <summary>
    ''' None of the four dates is optional, so each unset one serializes as 0001-01-01T00:00:00. A
    ''' set value carries a time-zone suffix that depends on its Kind: Z for Utc, an offset for
    ''' Local and none for Unspecified.
    ''' </summary>
    Private connectionDateField As Date

    Private renewalDateField As Date

    Private lastContactedDateField As Date

    ''' <summary>
    ''' All four members share the Date type and keep whatever time part they are given, whether or
    ''' not the name mentions a time.
    ''' </summary>
    Private calledBackDateTimeField As Date

    Private commentField As String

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
    Public Property HandSet() As String
        Get
            Return Me.handSetField
        End Get
        Set
            Me.handSetField = value
        End Set
    End Property

    '''<remarks/>
    Public Property Tarrif() As String
        Get
            Return Me.tarrifField
        End Get
        Set
            Me.tarrifField = value
        End Set
    End Property

    '''<remarks/>
    Public Property MonthlyExpenditure() As Decimal
        Get
            Return Me.monthlyExpenditureField
        End Get
        Set
            Me.monthlyExpenditureField = value
        End Set
    End Property

    '''<remarks/>
    Public Property Fee() As Decimal
        Get
            Return Me.feeField
        End Get
        Set
            Me.feeField = value
        End Set
    End Property

    '''<remarks/>
    Public Property Network() As ReferenceData
        Get
            Return Me.networkField
        End Get
        Set
            Me.networkField = value
        End Set
    End Property

    '''<remarks/>
    Public Property Band() As ReferenceData
        Get
            Return Me.bandField
        End Get
        Set
            Me.bandField = value
        End Set
    End Property

    '''<remarks/>
    Public Property ConnectionDate() As Date
        Get
            Return Me.connectionDateField
        End Get
        Set
            Me.connectionDateField = value
        End Set
    End Property

    '''<remarks/>
    Public Property RenewalDate() As Date
        Get
            Return Me.renewalDateField
        End Get
        Set
            Me.renewalDateField = value
        End Set
    End Property

    '''<remarks/>
    Public Property LastContactedDate() As Date
        Get
            Return Me.lastContactedDateField
        End Get
        Set
            Me.lastContactedDateField = value
        End Set
    End Property

    '''<remarks/>
    Public Property CalledBackDateTime() As Date
        Get
            Return Me.calledBackDateTimeField
        End Get
        Set
            Me.calledBackDateTimeField = value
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

End Class

''' <summary>
''' Represents one sale order line: the Product and quantity, prices, discount and tax figures,
''' integer links to related records, and the related DespatchDetail and GRN objects. Every money
''' value is stored exactly as set, and this class computes no totals.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class SaleOrderDetail
    Inherits ModelBase

    ''' <summary>
    ''' A Product reference held separately from the one in DespatchDetail, so the two may point at
    ''' different objects.
    ''' </summary>
    Private productField As Product

    ''' <summary>
    ''' Quantity is an Integer with no lower bound, so 0 or a negative count is accepted and
    ''' serialized as given.
    ''' </summary>
    Private quantityField As Integer

    ''' <summary>
    ''' SellingPrice, DiscountAmount, TaxAmount and TotalTax are independent fields. For example,
    ''' changing Quantity from 1 to 2 leaves TaxAmount and TotalTax at their old values until the
    ''' caller sets them again.
    ''' </summary>
    Private sellingPriceField As Decimal

    Private discountAmountField As Decimal

    Private taxAmountField As Decimal

    ''' <summary>
    ''' TaxRate and ProductTaxRate are separate Decimal values, and IsAppliedReverseVATRule alters
    ''' neither; no rule connecting them is applied here.
    ''' </summary>
    Private taxRateField As Decimal

    ''' <summary>
    ''' SequenceNo is not checked for uniqueness or order across an order's lines, so two lines may
    ''' carry the same number.
    ''' </summary>
    Private sequenceNoField As Integer

    Private productCostField As Decimal

    Private noteField As String

    ''' <summary>
    ''' A TrackableItem instance may also be reached through DespatchDetail and DespatchItem.
    ''' XmlSerializer writes a shared instance in full under each place it appears rather than
    ''' linking them.
    ''' </summary>
    Private trackableItemsField() As TrackableItem

    ''' <summary>
    ''' SaleOrderDetail points to a DespatchDetail, and DespatchDetail has a SaleOrderDetail
    ''' property. If both are set to each other, XmlSerializer throws InvalidOperationException
    ''' reporting a circular reference, so only one direction may be filled when the object is
    ''' serialized.
    ''' </summary>
    Private despatchDetailField As DespatchDetail

    ''' <summary>
    ''' RepairOrderChargeID, ConnectionComponentID, ConnectionID and ExistingSaleOrderDetailID are
    ''' plain Integers that default to 0. In the XML, a line with no link and a line linked to
    ''' record 0 look the same.
    ''' </summary>
    Private repairOrderChargeIDField As Integer

    Private connectionComponentIDField As Integer

    Private connectionIDField As Integer

    ''' <summary>
    ''' IsMandatoryConnection, IsSimCard and IsConnectable are independent, so setting one changes
    ''' none of the others.
    ''' </summary>
    Private isMandatoryConnectionField As Boolean

    Private isSimCardField As Boolean

    Private existingSaleOrderDetailIDField As Integer

    Private gRNField As GRN

    ''' <summary>
    ''' This per-line rate is not read from the Customer's ExchangeRate, so a line and its customer
    ''' can carry different rates.
    ''' </summary>
    Private exchangeRateField As Decimal

    ''' <summary>
    ''' DealerPrice, CostPrice and ProductCost are three separate amounts, all defaulting to 0, and
    ''' none is derived from another.
    ''' </summary>
    Private dealerPriceField As Decimal

    Private costPriceField As Decimal

    Private totalTaxField As Decimal

    ''' <summary>
    ''' RestockingFee defaults to 0 and is written even when it was never set.
    ''' </summary>
    Private restockingFeeField As Decimal

    Private isConnectableField As Boolean

    ''' <summary>
    ''' IsAddedByWeb is a stored flag only, and nothing in this class sets it automatically.
    ''' </summary>
    Private isAddedByWebField As Boolean

    Private isAppliedReverseVATRuleField As Boolean

    Private productTaxRateField As Decimal

    '''<remarks/>
    Public Property Product() As Product
        Get
            Return Me.productField
        End Get
        Set
            Me.productField = value
        End Set
    End Property

    '''<remarks/>
    Public Property Quantity() As Integer
        Get
            Return Me.quantityField
        End Get
        Set
            Me.quantityField = value
        End Set
    End Property

    '''<remarks/>
    Public Property SellingPrice() As Decimal
        Get
            Return Me.sellingPriceField
        End Get
        Set
            Me.sellingPriceField = value
        End Set
    End Property

    '''<remarks/>
    Public Property DiscountAmount() As Decimal
        Get
            Return Me.discountAmountField
        End Get
        Set
            Me.discountAmountField = value
        End Set
    End Property

    '''<remarks/>
    Public Property TaxAmount() As Decimal
        Get
            Return Me.taxAmountField
        End Get
        Set
            Me.taxAmountField = value
        End Set
    End Property

    '''<remarks/>
    Public Property TaxRate() As Decimal
        Get
            Return Me.taxRateField
        End Get
        Set
            Me.taxRateField = value
        End Set
    End Property

    '''<remarks/>
    Public Property SequenceNo() As Integer
        Get
            Return Me.sequenceNoField
        End Get
        Set
            Me.sequenceNoField = value
        End Set
    End Property

    '''<remarks/>
    Public Property ProductCost() As Decimal
        Get
            Return Me.productCostField
        End Get
        Set
            Me.productCostField = value
        End Set
    End Property

    '''<remarks/>
    Public Property Note() As String
        Get
            Return Me.noteField
        End Get
        Set
            Me.noteField = value
        End Set
    End Property

    '''<remarks/>
    Public Property TrackableItems() As TrackableItem()
        Get
            Return Me.trackableItemsField
        End Get
        Set
            Me.trackableItemsField = value
        End Set
    End Property

    '''<remarks/>
    Public Property DespatchDetail() As DespatchDetail
        Get
            Return Me.despatchDetailField
        End Get
        Set
            Me.despatchDetailField = value
        End Set
    End Property

    '''<remarks/>
    Public Property RepairOrderChargeID() As Integer
        Get
            Return Me.repairOrderChargeIDField
        End Get
        Set
            Me.repairOrderChargeIDField = value
        End Set
    End Property

    '''<remarks/>
    Public Property ConnectionComponentID() As Integer
        Get
            Return Me.connectionComponentIDField
        End Get
        Set
            Me.connectionComponentIDField = value
        End Set
    End Property

    '''<remarks/>
    Public Property ConnectionID() As Integer
        Get
            Return Me.connectionIDField
        End Get
        Set
            Me.connectionIDField = value
        End Set
    End Property

    '''<remarks/>
    Public Property IsMandatoryConnection() As Boolean
        Get
            Return Me.isMandatoryConnectionField
        End Get
        Set
            Me.isMandatoryConnectionField = value
        End Set
    End Property

    '''<remarks/>
    Public Property IsSimCard() As Boolean
        Get
            Return Me.isSimCardField
        End Get
        Set
            Me.isSimCardField = value
        End Set
    End Property

    '''<remarks/>
    Public Property ExistingSaleOrderDetailID() As Integer
        Get
            Return Me.existingSaleOrderDetailIDField
        End Get
        Set
            Me.existingSaleOrderDetailIDField = value
        End Set
    End Property

    '''<remarks/>
    Public Property GRN() As GRN
        Get
            Return Me.gRNField
        End Get
        Set
            Me.gRNField = value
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
    Public Property DealerPrice() As Decimal
        Get
            Return Me.dealerPriceField
        End Get
        Set
            Me.dealerPriceField = value
        End Set
    End Property

    '''<remarks/>
    Public Property CostPrice() As Decimal
        Get
            Return Me.costPriceField
        End Get
        Set
            Me.costPriceField = value
        End Set
    End Property

    '''<remarks/>
    Public Property TotalTax() As Decimal
        Get
            Return Me.totalTaxField
        End Get
        Set
            Me.totalTaxField = value
        End Set
    End Property

    '''<remarks/>
    Public Property RestockingFee() As Decimal
        Get
            Return Me.restockingFeeField
        End Get
        Set
            Me.restockingFeeField = value
        End Set
    End Property

    '''<remarks/>
    Public Property IsConnectable() As Boolean
        Get
            Return Me.isConnectableField
        End Get
        Set
            Me.isConnectableField = value
        End Set
    End Property

    '''<remarks/>
    Public Property IsAddedByWeb() As Boolean
        Get
            Return Me.isAddedByWebField
        End Get
        Set
            Me.isAddedByWebField = value
        End Set
    End Property

    '''<remarks/>
    Public Property IsAppliedReverseVATRule() As Boolean
        Get
            Return Me.isAppliedReverseVATRuleField
        End Get
        Set
            Me.isAppliedReverseVATRuleField = value
        End Set
    End Property

    '''<remarks/>
    Public Property ProductTaxRate() As Decimal
        Get
            Return Me.productTaxRateField
        End Get
        Set
            Me.productTaxRateField = value
        End Set
    End Property

End Class

''' <summary>
''' Holds a despatch record for one order line: the line's number and sequence, the product and
''' quantity sent, the individual DespatchItem entries, money amounts, and optional links to a
''' SupplierReturnDetails and back to a SaleOrderDetail.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class DespatchDetail
    Inherits ModelBase

    ''' <summary>
    ''' OrderDetailID and OrderDetailSequence identify the order line by number, independently of
    ''' the SaleOrderDetail reference below. Setting one does not fill the other.
    ''' </summary>
    Private orderDetailIDField As Integer

    Private orderDetailSequenceField As Integer

    ''' <summary>
    ''' This Product reference is separate from SaleOrderDetail.Product and is not kept in sync with
    ''' it.
    ''' </summary>
    Private productField As Product

    ''' <summary>
    ''' QuantityDespatched is not compared with the number of DespatchItems or with the line's
    ''' Quantity. For example, 3 despatched alongside 2 items is accepted.
    ''' </summary>
    Private quantityDespatchedField As Integer

    Private despatchItemsField() As DespatchItem

    ''' <summary>
    ''' TaxAmount, TotalAmount and Discount are stored, not computed, so TotalAmount is not
    ''' recalculated when either of the others changes.
    ''' </summary>
    Private taxAmountField As Decimal

    Private totalAmountField As Decimal

    Private discountField As Decimal

    Private supplierReturnDetailField As SupplierReturnDetails

    ''' <summary>
    ''' This back-reference is the other half of the link described at
    ''' SaleOrderDetail.DespatchDetail; filling both halves in a graph being serialized triggers the
    ''' circular-reference exception.
    ''' </summary>
    Private saleOrderDetailField As SaleOrderDetail

    ''' <summary>
    ''' IsCourrior defaults to False and is always written, under an element named exactly as the
    ''' property.
    ''' </summary>
    Private isCourriorField As Boolean

    '''<remarks/>
    Public Property OrderDetailID() As Integer
        Get
            Return Me.orderDetailIDField
        End Get
        Set
            Me.orderDetailIDField = value
        End Set
    End Property

    '''<remarks/>
    Public Property OrderDetailSequence() As Integer
        Get
            Return Me.orderDetailSequenceField
        End Get
        Set
            Me.orderDetailSequenceField = value
        End Set
    End Property

    '''<remarks/>
    Public Property Product() As Product
        Get
            Return Me.productField
        End Get
        Set
            Me.productField = value
        End Set
    End Property

    '''<remarks/>
    Public Property QuantityDespatched() As Integer
        Get
            Return Me.quantityDespatchedField
        End Get
        Set
            Me.quantityDespatchedField = value
        End Set
    End Property

    '''<remarks/>
    Public Property DespatchItems() As DespatchItem()
        Get
            Return Me.despatchItemsField
        End Get
        Set
            Me.despatchItemsField = value
        End Set
    End Property

    '''<remarks/>
    Public Property TaxAmount() As Decimal
        Get
            Return Me.taxAmountField
        End Get
        Set
            Me.taxAmountField = value
        End Set
    End Property

    '''<remarks/>
    Public Property TotalAmount() As Decimal
        Get
            Return Me.totalAmountField
        End Get
        Set
            Me.totalAmountField = value
        End Set
    End Property

    '''<remarks/>
    Public Property Discount() As Decimal
        Get
            Return Me.discountField
        End Get
        Set
            Me.discountField = value
        End Set
    End Property

    '''<remarks/>
    Public Property SupplierReturnDetail() As SupplierReturnDetails
        Get
            Return Me.supplierReturnDetailField
        End Get
        Set
            Me.supplierReturnDetailField = value
        End Set
    End Property

    '''<remarks/>
    Public Property SaleOrderDetail() As SaleOrderDetail
        Get
            Return Me.saleOrderDetailField
        End Get
        Set
            Me.saleOrderDetailField = value
        End Set
    End Property

    '''<remarks/>
    Public Property IsCourrior() As Boolean
        Get
            Return Me.isCourriorField
        End Get
        Set
            Me.isCourriorField = value
        End Set
    End Property

End Class

''' <summary>
''' Wraps exactly one TrackableItem so that a DespatchDetail can list the items sent as an array.
''' When TrackableItem is Nothing, the DespatchItem is written with no inner element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class DespatchItem
    Inherits ModelBase

    Private trackableItemField As TrackableItem

    '''<remarks/>
    Public Property TrackableItem() As TrackableItem
        Get
            ' Returns the stored TrackableItem reference itself, so the same object may also sit
            ' in a SaleOrderDetail's TrackableItems array.
            Return Me.trackableItemField
        End Get
        Set
            Me.trackableItemField = value
        End Set
    End Property

End Class

End Namespace
