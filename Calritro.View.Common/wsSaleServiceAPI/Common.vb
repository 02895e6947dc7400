' Defines the XML-serializable data classes for customers, contacts, communications, bank
' accounts, proofs, opportunities, payments, commissions and connection components. Each class
' inherits ModelBase and wraps every private field in a public read/write property with no logic.
' XmlSerializer therefore writes each property as an element named after it, while runtime
' serialization under Serializable copies the private fields. Customer sits at the top of the
' object graph: it holds Contact, Proof and CustomerOpportunity arrays, a BankAccount and two
' ContactCommunication values. Each Contact holds its own ContactCommunication array, and each
' Proof holds ProofFieldValue entries. No call order is required, and nothing links related
' properties, so callers must keep those values consistent.
Option Strict On
Option Explicit On

Namespace wsSaleServiceAPI
    ''' <summary>
    ''' Customer is the root record, and its attributes apply the same way to every class in this
    ''' namespace. XmlTypeAttribute ties the XML type to the namespace the service expects, so
    ''' changing it stops incoming elements from matching. DebuggerStepThrough makes the debugger
    ''' step over these accessors, and DesignerCategory("code") opens the file in the code editor.
    ''' Any public read/write members that ModelBase declares are serialized before the properties
    ''' declared here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")> _
    Public Class Customer
        Inherits ModelBase

        ''' <summary>
        ''' Reference, AlternativeReference, AccountCode and NetworkReferenceNumber are four
        ''' separate strings. Setting one never fills or checks the others, and no format or
        ''' uniqueness rule is applied here.
        ''' </summary>
        Private referenceField As String

        ''' <summary>
        ''' The setter stores whatever array reference it is given without copying it. A caller who
        ''' changes the elements of that array afterwards also changes this customer, and the
        ''' reverse holds for arrays read from the getter.
        ''' </summary>
        Private contactsField() As Contact

        ''' <summary>
        ''' Every ReferenceData member starts as Nothing. XmlSerializer writes no element for a
        ''' Nothing value, and on reading, a missing element leaves the field as Nothing, so
        ''' consumers must check for Nothing before dereferencing.
        ''' </summary>
        Private categoryField As ReferenceData

        ''' <summary>
        ''' Date is a value type with no matching Specified flag, so it is always written. An unset
        ''' value goes out as DateTime.MinValue, and a missing element reads back as MinValue too,
        ''' so "not supplied" and MinValue look the same.
        ''' </summary>
        Private introductionDateField As Date

        Private sourceField As ReferenceData

        Private mainAccountManagerField As ReferenceData

        Private sharedAccountManagersField() As ReferenceData

        ''' <summary>
        ''' Booleans are always serialized, and a missing element deserializes as False. A customer
        ''' read from XML without this element therefore appears inactive rather than unknown.
        ''' </summary>
        Private isActiveField As Boolean

        Private isMergeInvoiceField As Boolean

        Private priceTypeField As ReferenceData

        Private currencyField As ReferenceData

        Private taxGroupField As ReferenceData

        ''' <summary>
        ''' The approval flag is independent of ApprovedUser and ApprovedDate. Setting IsApproved to
        ''' True fills in neither of them, and clearing it does not reset them.
        ''' </summary>
        Private isApprovedField As Boolean

        Private approvedUserField As ReferenceData

        Private approvedDateField As Date

        Private paymentTermField As ReferenceData

        Private selfBillingPeriodField As ReferenceData

        ''' <summary>
        ''' Holds raw image bytes that XmlSerializer writes as base64 text, as the attribute on Logo
        ''' requires. Nothing limits the size of the array.
        ''' </summary>
        Private logoField() As Byte

        ''' <summary>
        ''' The three address fields are separate references. Assigning one Address instance to all
        ''' three is allowed, but XmlSerializer does not track references. It writes three full
        ''' copies, and deserialization produces three independent objects, so a later edit to one
        ''' does not reach the others.
        ''' </summary>
        Private mailingAddressField As Address

        Private invoiceAddressField As Address

        Private deliveryAddressField As Address

        Private webSiteField As String

        ''' <summary>
        ''' Both confirmation emails are whole ContactCommunication objects rather than plain
        ''' strings. Each one carries its own type, preferred flag and comments and may be Nothing.
        ''' </summary>
        Private orderConfirmationEmailField As ContactCommunication

        Private despatchConfirmationEmailField As ContactCommunication

        Private sendMethodField As ReferenceData

        Private sendFormatField As ReferenceData

        Private sendAddressField As String

        Private receiveMethodField As ReferenceData

        Private receiveFormatField As ReferenceData

        Private turnOverLevelField As ReferenceData

        Private employeeCountLevelField As ReferenceData

        Private bankAccountField As BankAccount

        Private proofsField() As Proof

        Private commentField As String

        Private sourceNoteField As String

        Private networkReferenceNumberField As String

        Private companyNameField As String

        Private companyRegistrationNoField As String

        Private companyVatNoField As String

        Private industryField As ReferenceData

        Private mobilePhoneCountLevelField As ReferenceData

        Private tradingAsTypeField As ReferenceData

        ''' <summary>
        ''' Decimal keeps exact base-10 values and is written with invariant formatting, so 1500.50
        ''' travels as "1500.50" whatever the local culture is. No lower or upper bound is enforced.
        ''' </summary>
        Private creditLimitField As Decimal

        ''' <summary>
        ''' CreditRates is free text beside the numeric CreditLimit. No parsing or range check
        ''' happens in this class.
        ''' </summary>
        Private creditRatesField As String

        Private creditCategoryField As ReferenceData

        Private accountCodeField As String

        ''' <summary>
        ''' Same handling as Contacts. Nothing means the element was absent, and a zero-length array
        ''' means an empty wrapper element was present.
        ''' </summary>
        Private opportunitiesField() As CustomerOpportunity

        Private alternativeReferenceField As String

        ''' <summary>
        ''' TimeWithEmployer is an Integer with no rule attached. It is unrelated to
        ''' Contact.MonthDurationWithEmployer, and neither value is copied to or checked against the
        ''' other.
        ''' </summary>
        Private timeWithEmployerField As Integer

        ''' <summary>
        ''' DisplayName is stored, not computed. Changing CompanyName or a contact's names does not
        ''' update it, and callers must set it themselves if it should follow them.
        ''' </summary>
        Private displayNameField As String

        Public Property Reference() As String
            Get
                Return Me.referenceField
            End Get
            Set(value As String)
                ' Every setter in these classes is a bare assignment with no validation, change
                ' notification or trimming. Nothing, empty strings and any numeric value are all
                ' accepted as given.
                Me.referenceField = value
            End Set
        End Property

        ''' <summary>
        ''' The XML element name comes from the property name, so renaming it changes the wire
        ''' format. XmlSerializer ignores unknown elements on reading, so a renamed property
        ''' silently stays at its default. Two contacts serialize as a Contacts wrapper holding two
        ''' Contact child elements.
        ''' </summary>
        Public Property Contacts() As Contact()
            Get
                Return Me.contactsField
            End Get
            Set(value As Contact())
                Me.contactsField = value
            End Set
        End Property

        Public Property Category() As ReferenceData
            Get
                Return Me.categoryField
            End Get
            Set(value As ReferenceData)
                Me.categoryField = value
            End Set
        End Property

        ''' <summary>
        ''' Because of the MinValue default, a caller showing this date should treat 0001-01-01 as
        ''' "not set" if the service can leave it unset.
        ''' </summary>
        Public Property IntroductionDate() As Date
            Get
                Return Me.introductionDateField
            End Get
            Set(value As Date)
                Me.introductionDateField = value
            End Set
        End Property

        Public Property Source() As ReferenceData
            Get
                Return Me.sourceField
            End Get
            Set(value As ReferenceData)
                Me.sourceField = value
            End Set
        End Property

        Public Property MainAccountManager() As ReferenceData
            Get
                Return Me.mainAccountManagerField
            End Get
            Set(value As ReferenceData)
                Me.mainAccountManagerField = value
            End Set
        End Property

        ''' <summary>
        ''' SharedAccountManagers is independent of MainAccountManager. Nothing stops the main
        ''' manager from also appearing in this array, or the same entry from appearing twice.
        ''' </summary>
        Public Property SharedAccountManagers() As ReferenceData()
            Get
                Return Me.sharedAccountManagersField
            End Get
            Set(value As ReferenceData())
                Me.sharedAccountManagersField = value
            End Set
        End Property

        Public Property IsActive() As Boolean
            Get
                Return Me.isActiveField
            End Get
            Set(value As Boolean)
                Me.isActiveField = value
            End Set
        End Property

        Public Property IsMergeInvoice() As Boolean
            Get
                Return Me.isMergeInvoiceField
            End Get
            Set(value As Boolean)
                Me.isMergeInvoiceField = value
            End Set
        End Property

        Public Property PriceType() As ReferenceData
            Get
                Return Me.priceTypeField
            End Get
            Set(value As ReferenceData)
                Me.priceTypeField = value
            End Set
        End Property

        Public Property Currency() As ReferenceData
            Get
                Return Me.currencyField
            End Get
            Set(value As ReferenceData)
                Me.currencyField = value
            End Set
        End Property

        Public Property TaxGroup() As ReferenceData
            Get
                Return Me.taxGroupField
            End Get
            Set(value As ReferenceData)
                Me.taxGroupField = value
            End Set
        End Property

        ''' <summary>
        ''' Read together with ApprovedUser and ApprovedDate. Those two fields can hold values while
        ''' this flag is False, because no member here keeps them in step.
        ''' </summary>
        Public Property IsApproved() As Boolean
            Get
                Return Me.isApprovedField
            End Get
            Set(value As Boolean)
                Me.isApprovedField = value
            End Set
        End Property

        Public Property ApprovedUser() As ReferenceData
            Get
                Return Me.approvedUserField
            End Get
            Set(value As ReferenceData)
                Me.approvedUserField = value
            End Set
        End Property

        Public Property ApprovedDate() As Date
            Get
                Return Me.approvedDateField
            End Get
            Set(value As Date)
                Me.approvedDateField = value
            End Set
        End Property

        Public Property PaymentTerm() As ReferenceData
            Get
                Return Me.paymentTermField
            End Get
            Set(value As ReferenceData)
                Me.paymentTermField = value
            End Set
        End Property

        Public Property SelfBillingPeriod() As ReferenceData
            Get
                Return Me.selfBillingPeriodField
            End Get
            Set(value As ReferenceData)
                Me.selfBillingPeriodField = value
            End Set
        End Property

        ''' <summary>
        ''' The base64Binary data type makes XmlSerializer encode the bytes as base64 text, which
        ''' turns each 3 bytes into 4 characters. A 10-byte logo therefore becomes 16 characters,
        ''' and output is roughly a third larger than the raw bytes.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>
        Public Property Logo() As Byte()
            Get
                Return Me.logoField
            End Get
            Set(value As Byte())
                Me.logoField = value
            End Set
        End Property

        ''' <summary>
        ''' Mailing, invoice and delivery addresses are read and written independently. Leaving
        ''' InvoiceAddress as Nothing does not make it fall back to MailingAddress in this class.
        ''' </summary>
        Public Property MailingAddress() As Address
            Get
                Return Me.mailingAddressField
            End Get
            Set(value As Address)
                Me.mailingAddressField = value
            End Set
        End Property

        Public Property InvoiceAddress() As Address
            Get
                Return Me.invoiceAddressField
            End Get
            Set(value As Address)
                Me.invoiceAddressField = value
            End Set
        End Property

        Public Property DeliveryAddress() As Address
            Get
                Return Me.deliveryAddressField
            End Get
            Set(value As Address)
                Me.deliveryAddressField = value
            End Set
        End Property

        Public Property WebSite() As String
            Get
                Return Me.webSiteField
            End Get
            Set(value As String)
                Me.webSiteField = value
            End Set
        End Property

        ''' <summary>
        ''' OrderConfirmationEmail and DespatchConfirmationEmail are separate objects, and neither
        ''' has to appear in any contact's ContactCommunications array.
        ''' </summary>
        Public Property OrderConfirmationEmail() As ContactCommunication
            Get
                Return Me.orderConfirmationEmailField
            End Get
            Set(value As ContactCommunication)
                Me.orderConfirmationEmailField = value
            End Set
        End Property

        Public Property DespatchConfirmationEmail() As ContactCommunication
            Get
                Return Me.despatchConfirmationEmailField
            End Get
            Set(value As ContactCommunication)
                Me.despatchConfirmationEmailField = value
            End Set
        End Property

        Public Property SendMethod() As ReferenceData
            Get
                Return Me.sendMethodField
            End Get
            Set(value As ReferenceData)
                Me.sendMethodField = value
            End Set
        End Property

        Public Property SendFormat() As ReferenceData
            Get
                Return Me.sendFormatField
            End Get
            Set(value As ReferenceData)
                Me.sendFormatField = value
            End Set
        End Property

        ''' <summary>
        ''' SendAddress is a plain string, unlike the Address-typed members. It sits beside
        ''' SendMethod and SendFormat without any check that the string suits the chosen method.
        ''' </summary>
        Public Property SendAddress() As String
            Get
                Return Me.sendAddressField
            End Get
            Set(value As String)
                Me.sendAddressField = value
            End Set
        End Property

        Public Property ReceiveMethod() As ReferenceData
            Get
                Return Me.receiveMethodField
            End Get
            Set(value As ReferenceData)
                Me.receiveMethodField = value
            End Set
        End Property

        Public Property ReceiveFormat() As ReferenceData
            Get
                Return Me.receiveFormatField
            End Get
            Set(value As ReferenceData)
                Me.receiveFormatField = value
            End Set
        End Property

        Public Property TurnOverLevel() As ReferenceData
            Get
                Return Me.turnOverLevelField
            End Get
            Set(value As ReferenceData)
                Me.turnOverLevelField = value
            End Set
        End Property

        Public Property EmployeeCountLevel() As ReferenceData
            Get
                Return Me.employeeCountLevelField
            End Get
            Set(value As ReferenceData)
                Me.employeeCountLevelField = value
            End Set
        End Property

        ''' <summary>
        ''' The property shares its name with the BankAccount type, so the serialized element is
        ''' also named BankAccount. A value of Nothing omits the whole bank block from the XML.
        ''' </summary>
        Public Property BankAccount() As BankAccount
            Get
                Return Me.bankAccountField
            End Get
            Set(value As BankAccount)
                Me.bankAccountField = value
            End Set
        End Property

        ''' <summary>
        ''' Each Proof may carry a large ProofData byte array, so a customer with many proofs can
        ''' produce a large message. No count limit exists here.
        ''' </summary>
        Public Property Proofs() As Proof()
            Get
                Return Me.proofsField
            End Get
            Set(value As Proof())
                Me.proofsField = value
            End Set
        End Property

        Public Property Comment() As String
            Get
                Return Me.commentField
            End Get
            Set(value As String)
                Me.commentField = value
            End Set
        End Property

        Public Property SourceNote() As String
            Get
                Return Me.sourceNoteField
            End Get
            Set(value As String)
                Me.sourceNoteField = value
            End Set
        End Property

        Public Property NetworkReferenceNumber() As String
            Get
                Return Me.networkReferenceNumberField
            End Get
            Set(value As String)
                Me.networkReferenceNumberField = value
            End Set
        End Property

        Public Property CompanyName() As String
            Get
                Return Me.companyNameField
            End Get
            Set(value As String)
                Me.companyNameField = value
            End Set
        End Property

        Public Property CompanyRegistrationNo() As String
            Get
                Return Me.companyRegistrationNoField
            End Get
            Set(value As String)
                Me.companyRegistrationNoField = value
            End Set
        End Property

        Public Property CompanyVatNo() As String
            Get
                Return Me.companyVatNoField
            End Get
            Set(value As String)
                Me.companyVatNoField = value
            End Set
        End Property

        Public Property Industry() As ReferenceData
            Get
                Return Me.industryField
            End Get
            Set(value As ReferenceData)
                Me.industryField = value
            End Set
        End Property

        Public Property MobilePhoneCountLevel() As ReferenceData
            Get
                Return Me.mobilePhoneCountLevelField
            End Get
            Set(value As ReferenceData)
                Me.mobilePhoneCountLevelField = value
            End Set
        End Property

        Public Property TradingAsType() As ReferenceData
            Get
                Return Me.tradingAsTypeField
            End Get
            Set(value As ReferenceData)
                Me.tradingAsTypeField = value
            End Set
        End Property

        ''' <summary>
        ''' No rule ties CreditLimit to CreditCategory or CreditRates. A customer can carry a limit
        ''' of 0 with any category.
        ''' </summary>
        Public Property CreditLimit() As Decimal
            Get
                Return Me.creditLimitField
            End Get
            Set(value As Decimal)
                Me.creditLimitField = value
            End Set
        End Property

        Public Property CreditRates() As String
            Get
                Return Me.creditRatesField
            End Get
            Set(value As String)
                Me.creditRatesField = value
            End Set
        End Property

        Public Property CreditCategory() As ReferenceData
            Get
                Return Me.creditCategoryField
            End Get
            Set(value As ReferenceData)
                Me.creditCategoryField = value
            End Set
        End Property

        Public Property AccountCode() As String
            Get
                Return Me.accountCodeField
            End Get
            Set(value As String)
                Me.accountCodeField = value
            End Set
        End Property

        ''' <summary>
        ''' Opportunities are stored in a separate array from Contacts, and nothing links an
        ''' opportunity to a particular contact.
        ''' </summary>
        Public Property Opportunities() As CustomerOpportunity()
            Get
                Return Me.opportunitiesField
            End Get
            Set(value As CustomerOpportunity())
                Me.opportunitiesField = value
            End Set
        End Property

        Public Property AlternativeReference() As String
            Get
                Return Me.alternativeReferenceField
            End Get
            Set(value As String)
                Me.alternativeReferenceField = value
            End Set
        End Property

        Public Property TimeWithEmployer() As Integer
            Get
                Return Me.timeWithEmployerField
            End Get
            Set(value As Integer)
                Me.timeWithEmployerField = value
            End Set
        End Property

        ''' <summary>
        ''' Contact has its own DisplayName with the same stored-not-computed behaviour. The two are
        ''' unrelated values.
        ''' </summary>
        Public Property DisplayName() As String
            Get
                Return Me.displayNameField
            End Get
            Set(value As String)
                Me.displayNameField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Contact describes one person attached to a Customer and carries the same class attributes
    ''' and inheritance as Customer. Its marketing flags, demographic fields and communications are
    ''' all independent stored values.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")> _
    Public Class Contact
        Inherits ModelBase

        Private titleField As ReferenceData

        Private firstNameField As String

        Private middleNameField As String

        Private lastNameField As String

        ''' <summary>
        ''' The display name is kept apart from FirstName, MiddleName and LastName. If FirstName is
        ''' "Ann" and DisplayName is never set, DisplayName stays Nothing.
        ''' </summary>
        Private displayNameField As String

        Private jobTitleField As String

        Private departmentField As String

        Private commentsField As String

        Private isActiveField As Boolean

        ''' <summary>
        ''' BirthDay and AgeGroup are stored separately. Changing BirthDay does not recompute
        ''' AgeGroup, and an unset BirthDay serializes as DateTime.MinValue.
        ''' </summary>
        Private birthDayField As Date

        Private ageGroupField As ReferenceData

        Private demographicCategoryField As ReferenceData

        Private secondDemographicCategoryField As ReferenceData

        ''' <summary>
        ''' SexID is a bare Integer rather than ReferenceData, so its allowed values are not
        ''' described here. A missing element reads back as 0.
        ''' </summary>
        Private sexIDField As Integer

        Private maritalStatusField As ReferenceData

        Private residentialStatusField As ReferenceData

        ''' <summary>
        ''' These communication entries belong to the contact only. Customer's confirmation emails
        ''' are held separately.
        ''' </summary>
        Private contactCommunicationsField() As ContactCommunication

        Private employmentStatusField As ReferenceData

        Private employmentTypeField As ReferenceData

        ''' <summary>
        ''' MonthDurationWithEmployer is an Integer that defaults to 0, so a missing element cannot
        ''' be told apart from zero months.
        ''' </summary>
        Private monthDurationWithEmployerField As Integer

        ''' <summary>
        ''' The five marketing consent flags are independent Booleans. Each defaults to False when
        ''' absent from the XML, so missing data reads as "no consent" for every channel.
        ''' </summary>
        Private isMarketingByPostField As Boolean

        Private isMarketingByMailField As Boolean

        Private isMarketingByFaxField As Boolean

        Private isMarketingByPhoneField As Boolean

        Private isMarketingByTextField As Boolean

        ''' <summary>
        ''' Nothing here keeps only one contact per customer marked primary. Several or none may
        ''' carry True, and consumers that need a single primary must choose one themselves.
        ''' </summary>
        Private isPrimaryContactField As Boolean

        ''' <summary>
        ''' Addresses is a separate array from the Customer's three address fields. The same Address
        ''' object placed in both is written twice and comes back as two copies.
        ''' </summary>
        Private addressesField() As Address

        Public Property Title() As ReferenceData
            Get
                Return Me.titleField
            End Get
            Set(value As ReferenceData)
                Me.titleField = value
            End Set
        End Property

        Public Property FirstName() As String
            Get
                Return Me.firstNameField
            End Get
            Set(value As String)
                Me.firstNameField = value
            End Set
        End Property

        Public Property MiddleName() As String
            Get
                Return Me.middleNameField
            End Get
            Set(value As String)
                Me.middleNameField = value
            End Set
        End Property

        Public Property LastName() As String
            Get
                Return Me.lastNameField
            End Get
            Set(value As String)
                Me.lastNameField = value
            End Set
        End Property

        Public Property DisplayName() As String
            Get
                Return Me.displayNameField
            End Get
            Set(value As String)
                Me.displayNameField = value
            End Set
        End Property

        Public Property JobTitle() As String
            Get
                Return Me.jobTitleField
            End Get
            Set(value As String)
                Me.jobTitleField = value
            End Set
        End Property

        Public Property Department() As String
            Get
                Return Me.departmentField
            End Get
            Set(value As String)
                Me.departmentField = value
            End Set
        End Property

        Public Property Comments() As String
            Get
                Return Me.commentsField
            End Get
            Set(value As String)
                Me.commentsField = value
            End Set
        End Property

        Public Property IsActive() As Boolean
            Get
                Return Me.isActiveField
            End Get
            Set(value As Boolean)
                Me.isActiveField = value
            End Set
        End Property

        ''' <summary>
        ''' BirthDay has the same MinValue behaviour as the other Date members, so an age calculated
        ''' from an unset value would span about two thousand years.
        ''' </summary>
        Public Property BirthDay() As Date
            Get
                Return Me.birthDayField
            End Get
            Set(value As Date)
                Me.birthDayField = value
            End Set
        End Property

        Public Property AgeGroup() As ReferenceData
            Get
                Return Me.ageGroupField
            End Get
            Set(value As ReferenceData)
                Me.ageGroupField = value
            End Set
        End Property

        Public Property DemographicCategory() As ReferenceData
            Get
                Return Me.demographicCategoryField
            End Get
            Set(value As ReferenceData)
                Me.demographicCategoryField = value
            End Set
        End Property

        Public Property SecondDemographicCategory() As ReferenceData
            Get
                Return Me.secondDemographicCategoryField
            End Get
            Set(value As ReferenceData)
                Me.secondDemographicCategoryField = value
            End Set
        End Property

        Public Property SexID() As Integer
            Get
                Return Me.sexIDField
            End Get
            Set(value As Integer)
                Me.sexIDField = value
            End Set
        End Property

        Public Property MaritalStatus() As ReferenceData
            Get
                Return Me.maritalStatusField
            End Get
            Set(value As ReferenceData)
                Me.maritalStatusField = value
            End Set
        End Property

        Public Property ResidentialStatus() As ReferenceData
            Get
                Return Me.residentialStatusField
            End Get
            Set(value As ReferenceData)
                Me.residentialStatusField = value
            End Set
        End Property

        Public Property ContactCommunications() As ContactCommunication()
            Get
                Return Me.contactCommunicationsField
            End Get
            Set(value As ContactCommunication())
                Me.contactCommunicationsField = value
            End Set
        End Property

        Public Property EmploymentStatus() As ReferenceData
            Get
                Return Me.employmentStatusField
            End Get
            Set(value As ReferenceData)
                Me.employmentStatusField = value
            End Set
        End Property

        Public Property EmploymentType() As ReferenceData
            Get
                Return Me.employmentTypeField
            End Get
            Set(value As ReferenceData)
                Me.employmentTypeField = value
            End Set
        End Property

        Public Property MonthDurationWithEmployer() As Integer
            Get
                Return Me.monthDurationWithEmployerField
            End Get
            Set(value As Integer)
                Me.monthDurationWithEmployerField = value
            End Set
        End Property

        Public Property IsMarketingByPost() As Boolean
            Get
                Return Me.isMarketingByPostField
            End Get
            Set(value As Boolean)
                Me.isMarketingByPostField = value
            End Set
        End Property

        Public Property IsMarketingByMail() As Boolean
            Get
                Return Me.isMarketingByMailField
            End Get
            Set(value As Boolean)
                Me.isMarketingByMailField = value
            End Set
        End Property

        Public Property IsMarketingByFax() As Boolean
            Get
                Return Me.isMarketingByFaxField
            End Get
            Set(value As Boolean)
                Me.isMarketingByFaxField = value
            End Set
        End Property

        Public Property IsMarketingByPhone() As Boolean
            Get
                Return Me.isMarketingByPhoneField
            End Get
            Set(value As Boolean)
                Me.isMarketingByPhoneField = value
            End Set
        End Property

        Public Property IsMarketingByText() As Boolean
            Get
                Return Me.isMarketingByTextField
            End Get
            Set(value As Boolean)
                Me.isMarketingByTextField = value
            End Set
        End Property

        ''' <summary>
        ''' Setting this flag to True does not clear the flag on other contacts of the same
        ''' customer.
        ''' </summary>
        Public Property IsPrimaryContact() As Boolean
            Get
                Return Me.isPrimaryContactField
            End Get
            Set(value As Boolean)
                Me.isPrimaryContactField = value
            End Set
        End Property

        Public Property Addresses() As Address()
            Get
                Return Me.addressesField
            End Get
            Set(value As Address())
                Me.addressesField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' ContactCommunication is one communication entry, such as an email or phone entry, and is
    ''' used both in Contact.ContactCommunications and in Customer's two confirmation properties. It
    ''' carries the same attributes and ModelBase inheritance as the other classes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")> _
    Public Class ContactCommunication
        Inherits ModelBase

        ''' <summary>
        ''' CommunicationData is a free string whose meaning depends on CommunicationType. No format
        ''' check ties the two together.
        ''' </summary>
        Private communicationDataField As String

        Private commentsField As String

        ''' <summary>
        ''' IsPreferredMedium is not kept unique. Several entries in one contact's array may all be
        ''' True.
        ''' </summary>
        Private isPreferredMediumField As Boolean

        Private communicationTypeField As ReferenceData

        Public Property CommunicationData() As String
            Get
                Return Me.communicationDataField
            End Get
            Set(value As String)
                Me.communicationDataField = value
            End Set
        End Property

        Public Property Comments() As String
            Get
                Return Me.commentsField
            End Get
            Set(value As String)
                Me.commentsField = value
            End Set
        End Property

        Public Property IsPreferredMedium() As Boolean
            Get
                Return Me.isPreferredMediumField
            End Get
            Set(value As Boolean)
                Me.isPreferredMediumField = value
            End Set
        End Property

        Public Property CommunicationType() As ReferenceData
            Get
                Return Me.communicationTypeField
            End Get
            Set(value As ReferenceData)
                Me.communicationTypeField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' BankAccount holds bank details for a Customer. Every field is a plain stored value, and it
    ''' is attached through Customer.BankAccount.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")> _
    Public Class BankAccount
        Inherits ModelBase

        Private bankAddressField As Address

        Private bankNameField As String

        Private branchNameField As String

        ''' <summary>
        ''' The sort code and account number are strings, so leading zeros are kept exactly. A
        ''' numeric type would turn a leading 0 into a shorter number.
        ''' </summary>
        Private sortCodeField As String

        Private accountNumberField As String

        Private accountHolderField As String

        Private phoneNumberField As String

        ''' <summary>
        ''' AccountAge is an Integer with default 0, so "not supplied" and zero read the same after
        ''' deserialization.
        ''' </summary>
        Private accountAgeField As Integer

        ''' <summary>
        ''' The element name comes from the property BBMNumber, not from this field, so renaming the
        ''' property changes the XML even though the field stays the same.
        ''' </summary>
        Private bBMNumberField As Integer

        ''' <summary>
        ''' IsValidated only stores a flag. Setting it to True performs no validation of the sort
        ''' code, account number or any other field.
        ''' </summary>
        Private isValidatedField As Boolean

        Public Property BankAddress() As Address
            Get
                Return Me.bankAddressField
            End Get
            Set(value As Address)
                Me.bankAddressField = value
            End Set
        End Property

        Public Property BankName() As String
            Get
                Return Me.bankNameField
            End Get
            Set(value As String)
                Me.bankNameField = value
            End Set
        End Property

        Public Property BranchName() As String
            Get
                Return Me.branchNameField
            End Get
            Set(value As String)
                Me.branchNameField = value
            End Set
        End Property

        Public Property SortCode() As String
            Get
                Return Me.sortCodeField
            End Get
            Set(value As String)
                Me.sortCodeField = value
            End Set
        End Property

        Public Property AccountNumber() As String
            Get
                Return Me.accountNumberField
            End Get
            Set(value As String)
                Me.accountNumberField = value
            End Set
        End Property

        Public Property AccountHolder() As String
            Get
                Return Me.accountHolderField
            End Get
            Set(value As String)
                Me.accountHolderField = value
            End Set
        End Property

        Public Property PhoneNumber() As String
            Get
                Return Me.phoneNumberField
            End Get
            Set(value As String)
                Me.phoneNumberField = value
            End Set
        End Property

        Public Property AccountAge() As Integer
            Get
                Return Me.accountAgeField
            End Get
            Set(value As Integer)
                Me.accountAgeField = value
            End Set
        End Property

        Public Property BBMNumber() As Integer
            Get
                Return Me.bBMNumberField
            End Get
            Set(value As Integer)
                Me.bBMNumberField = value
            End Set
        End Property

        Public Property IsValidated() As Boolean
            Get
                Return Me.isValidatedField
            End Get
            Set(value As Boolean)
                Me.isValidatedField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Proof is one supporting document attached to a Customer, pairing raw bytes with typed field
    ''' values. Serializable() is the short form of the same SerializableAttribute the other classes
    ''' spell out.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"), _
     Serializable(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")> _
    Public Class Proof
        Inherits ModelBase

        Private nameField As String

        Private descriptionField As String

        Private proofTypeField As ReferenceData

        Private proofCategoryField As ReferenceData

        ''' <summary>
        ''' ProofData holds the document content as bytes. It is base64-encoded on the wire through
        ''' the attribute on ProofData, and can be Nothing when only field values are sent.
        ''' </summary>
        Private proofDataField() As Byte

        ''' <summary>
        ''' Each ProofFieldValue pairs a ReferenceData field with a string value. Duplicates of the
        ''' same field are not prevented.
        ''' </summary>
        Private proofFieldValuesField() As ProofFieldValue

        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set(value As String)
                Me.nameField = value
            End Set
        End Property

        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set(value As String)
                Me.descriptionField = value
            End Set
        End Property

        Public Property ProofType() As ReferenceData
            Get
                Return Me.proofTypeField
            End Get
            Set(value As ReferenceData)
                Me.proofTypeField = value
            End Set
        End Property

        Public Property ProofCategory() As ReferenceData
            Get
                Return Me.proofCategoryField
            End Get
            Set(value As ReferenceData)
                Me.proofCategoryField = value
            End Set
        End Property

        ''' <summary>
        ''' Same encoding rule as Customer.Logo: a 3,000-byte document becomes 4,000 base64
        ''' characters.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> _
        Public Property ProofData() As Byte()
            Get
                Return Me.proofDataField
            End Get
            Set(value As Byte())
                Me.proofDataField = value
            End Set
        End Property

        Public Property ProofFieldValues() As ProofFieldValue()
            Get
                Return Me.proofFieldValuesField
            End Get
            Set(value As ProofFieldValue())
                Me.proofFieldValuesField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' ProofFieldValue is a single name/value pair inside a Proof. It carries the same attributes
    ''' and base class as the other classes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")> _
    Public Class ProofFieldValue
        Inherits ModelBase

        Private fieldField As ReferenceData

        ''' <summary>
        ''' The value is always a string, whatever kind of data the referenced field stands for. Any
        ''' conversion to numbers or dates is left to the code reading it.
        ''' </summary>
        Private fieldValueField As String

        Public Property Field() As ReferenceData
            Get
                Return Me.fieldField
            End Get
            Set(value As ReferenceData)
                Me.fieldField = value
            End Set
        End Property

        Public Property FieldValue() As String
            Get
                Return Me.fieldValueField
            End Get
            Set(value As String)
                Me.fieldValueField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' CustomerOpportunity is one opportunity record in Customer.Opportunities. Every member is an
    ''' independent stored value with the same serialization behaviour as the other classes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")> _
    Public Class CustomerOpportunity
        Inherits ModelBase

        ''' <summary>
        ''' The phone number is a string, so leading zeros and any punctuation are kept as given.
        ''' </summary>
        Private phoneNumberField As String

        Private handSetField As String

        ''' <summary>
        ''' The element is named after the Tarrif property exactly as spelled. Renaming the property
        ''' would change the XML element, and incoming data under the old name would then be
        ''' ignored.
        ''' </summary>
        Private tarrifField As String

        ''' <summary>
        ''' MonthlyExpenditure and Fee are separate Decimals. Neither is derived from the other, and
        ''' both default to 0 when missing.
        ''' </summary>
        Private monthlyExpenditureField As Decimal

        Private feeField As Decimal

        Private networkField As ReferenceData

        Private bandField As ReferenceData

        ''' <summary>
        ''' All four Date members are always serialized and default to DateTime.MinValue. An
        ''' opportunity with no renewal date still sends 0001-01-01 rather than omitting the
        ''' element.
        ''' </summary>
        Private connectionDateField As Date

        Private renewalDateField As Date

        Private lastContactedDateField As Date

        ''' <summary>
        ''' Although only this name mentions time, every Date member here carries both date and time
        ''' of day.
        ''' </summary>
        Private calledBackDateTimeField As Date

        Private commentField As String

        Public Property PhoneNumber() As String
            Get
                Return Me.phoneNumberField
            End Get
            Set(value As String)
                Me.phoneNumberField = value
            End Set
        End Property

        Public Property HandSet() As String
            Get
                Return Me.handSetField
            End Get
            Set(value As String)
                Me.handSetField = value
            End Set
        End Property

        Public Property Tarrif() As String
            Get
                Return Me.tarrifField
            End Get
            Set(value As String)
                Me.tarrifField = value
            End Set
        End Property

        Public Property MonthlyExpenditure() As Decimal
            Get
                Return Me.monthlyExpenditureField
            End Get
            Set(value As Decimal)
                Me.monthlyExpenditureField = value
            End Set
        End Property

        Public Property Fee() As Decimal
            Get
                Return Me.feeField
            End Get
            Set(value As Decimal)
                Me.feeField = value
            End Set
        End Property

        Public Property Network() As ReferenceData
            Get
                Return Me.networkField
            End Get
            Set(value As ReferenceData)
                Me.networkField = value
            End Set
        End Property

        Public Property Band() As ReferenceData
            Get
                Return Me.bandField
            End Get
            Set(value As ReferenceData)
                Me.bandField = value
            End Set
        End Property

        Public Property ConnectionDate() As Date
            Get
                Return Me.connectionDateField
            End Get
            Set(value As Date)
                Me.connectionDateField = value
            End Set
        End Property

        Public Property RenewalDate() As Date
            Get
                Return Me.renewalDateField
            End Get
            Set(value As Date)
                Me.renewalDateField = value
            End Set
        End Property

        Public Property LastContactedDate() As Date
            Get
                Return Me.lastContactedDateField
            End Get
            Set(value As Date)
                Me.lastContactedDateField = value
            End Set
        End Property

        Public Property CalledBackDateTime() As Date
            Get
                Return Me.calledBackDateTimeField
            End Get
            Set(value As Date)
                Me.calledBackDateTimeField = value
            End Set
        End Property

        Public Property Comment() As String
            Get
                Return Me.commentField
            End Get
            Set(value As String)
                Me.commentField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Payment records one payment or refund tied to a sale order through SaleOrderID. It carries
    ''' the same attributes and ModelBase inheritance as the other classes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"), _
     Serializable(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")> _
    Public Class Payment
        Inherits ModelBase

        Private paymentDateField As Date

        Private paymentMethodField As ReferenceData

        ''' <summary>
        ''' Amount's sign is not enforced and is not linked to IsRefund. Whether a refund arrives as
        ''' a positive amount with the flag set or as a negative amount is left to the caller.
        ''' </summary>
        Private amountField As Decimal

        Private paymentReferenceField As String

        Private currencyField As ReferenceData

        Private isRefundField As Boolean

        Private externalReferenceField As String

        ''' <summary>
        ''' SaleOrderID is a plain Integer. A missing element reads back as 0, and no order lookup
        ''' happens here.
        ''' </summary>
        Private saleOrderIDField As Integer

        Private siteField As ReferenceData

        Private paymentTypeField As ReferenceData

        Private commentField As String

        Private paymentLedgerTypeField As ReferenceData

        ''' <summary>
        ''' PaymentAllocations is stored as given. No check here compares it with Amount or requires
        ''' it to be present.
        ''' </summary>
        Private paymentAllocationsField() As PaymentAllocation

        Private locationField As ReferenceData

        Public Property PaymentDate() As Date
            Get
                Return Me.paymentDateField
            End Get
            Set(value As Date)
                Me.paymentDateField = value
            End Set
        End Property

        Public Property PaymentMethod() As ReferenceData
            Get
                Return Me.paymentMethodField
            End Get
            Set(value As ReferenceData)
                Me.paymentMethodField = value
            End Set
        End Property

        ''' <summary>
        ''' Amount is an exact Decimal, so a value such as 19.99 is not rounded before it is sent,
        ''' and it is written with a period as the decimal separator.
        ''' </summary>
        Public Property Amount() As Decimal
            Get
                Return Me.amountField
            End Get
            Set(value As Decimal)
                Me.amountField = value
            End Set
        End Property

        Public Property PaymentReference() As String
            Get
                Return Me.paymentReferenceField
            End Get
            Set(value As String)
                Me.paymentReferenceField = value
            End Set
        End Property

        Public Property Currency() As ReferenceData
            Get
                Return Me.currencyField
            End Get
            Set(value As ReferenceData)
                Me.currencyField = value
            End Set
        End Property

        Public Property IsRefund() As Boolean
            Get
                Return Me.isRefundField
            End Get
            Set(value As Boolean)
                Me.isRefundField = value
            End Set
        End Property

        Public Property ExternalReference() As String
            Get
                Return Me.externalReferenceField
            End Get
            Set(value As String)
                Me.externalReferenceField = value
            End Set
        End Property

        Public Property SaleOrderID() As Integer
            Get
                Return Me.saleOrderIDField
            End Get
            Set(value As Integer)
                Me.saleOrderIDField = value
            End Set
        End Property

        Public Property Site() As ReferenceData
            Get
                Return Me.siteField
            End Get
            Set(value As ReferenceData)
                Me.siteField = value
            End Set
        End Property

        Public Property PaymentType() As ReferenceData
            Get
                Return Me.paymentTypeField
            End Get
            Set(value As ReferenceData)
                Me.paymentTypeField = value
            End Set
        End Property

        Public Property Comment() As String
            Get
                Return Me.commentField
            End Get
            Set(value As String)
                Me.commentField = value
            End Set
        End Property

        Public Property PaymentLedgerType() As ReferenceData
            Get
                Return Me.paymentLedgerTypeField
            End Get
            Set(value As ReferenceData)
                Me.paymentLedgerTypeField = value
            End Set
        End Property

        Public Property PaymentAllocations() As PaymentAllocation()
            Get
                Return Me.paymentAllocationsField
            End Get
            Set(value As PaymentAllocation())
                Me.paymentAllocationsField = value
            End Set
        End Property

        Public Property Location() As ReferenceData
            Get
                Return Me.locationField
            End Get
            Set(value As ReferenceData)
                Me.locationField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Commission describes one commission entry and carries the same attributes and base class as
    ''' the other classes. Its properties are independent stored values.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")> _
    Public Class Commission
        Inherits ModelBase

        ''' <summary>
        ''' The element names CommisionType and CommisionName follow the property names exactly as
        ''' spelled. Renaming either property changes the XML element it reads and writes.
        ''' </summary>
        Private commisionTypeField As ReferenceData

        Private commissionReferenceField As String

        Private commisionNameField As String

        Private commissionRuleField As ReferenceData

        ''' <summary>
        ''' Margin is a Decimal that defaults to 0 when missing. Nothing in this class computes it
        ''' from CommissionRule.
        ''' </summary>
        Private marginField As Decimal

        Public Property CommisionType() As ReferenceData
            Get
                Return Me.commisionTypeField
            End Get
            Set(value As ReferenceData)
                Me.commisionTypeField = value
            End Set
        End Property

        Public Property CommissionReference() As String
            Get
                Return Me.commissionReferenceField
            End Get
            Set(value As String)
                Me.commissionReferenceField = value
            End Set
        End Property

        Public Property CommisionName() As String
            Get
                Return Me.commisionNameField
            End Get
            Set(value As String)
                Me.commisionNameField = value
            End Set
        End Property

        Public Property CommissionRule() As ReferenceData
            Get
                Return Me.commissionRuleField
            End Get
            Set(value As ReferenceData)
                Me.commissionRuleField = value
            End Set
        End Property

        Public Property Margin() As Decimal
            Get
                Return Me.marginField
            End Get
            Set(value As Decimal)
                Me.marginField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' ConnectionComponent links a Product and a TrackableItem to one line of a sale order. It
    ''' carries the same attributes and ModelBase inheritance as the other classes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"), _
     Serializable(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")> _
    Public Class ConnectionComponent
        Inherits ModelBase

        ''' <summary>
        ''' Product and TrackableItem are separate references that may each be Nothing. Nothing
        ''' requires the item to belong to the product.
        ''' </summary>
        Private productField As Product

        Private trackableItemField As TrackableItem

        ''' <summary>
        ''' OrderSequenceNumber is a stored Integer with no uniqueness or ordering check across
        ''' components.
        ''' </summary>
        Private orderSequenceNumberField As Integer

        ''' <summary>
        ''' Long allows values above 2,147,483,647. Under Option Strict, assigning this to an
        ''' Integer requires an explicit conversion such as CInt, which throws OverflowException for
        ''' a value like 3,000,000,000.
        ''' </summary>
        Private saleOrderDetailIDField As Long

        ''' <summary>
        ''' CommissionProviderID is a plain Integer id that defaults to 0 when the element is
        ''' missing.
        ''' </summary>
        Private commissionProviderIDField As Integer

        ''' <summary>
        ''' ActivatedDate follows the same rule as every other Date member: when it is unset,
        ''' DateTime.MinValue is still serialized.
        ''' </summary>
        Private activatedDateField As Date

        Public Property Product() As Product
            Get
                Return Me.productField
            End Get
            Set(value As Product)
                Me.productField = value
            End Set
        End Property

        Public Property TrackableItem() As TrackableItem
            Get
                Return Me.trackableItemField
            End Get
            Set(value As TrackableItem)
                Me.trackableItemField = value
            End Set
        End Property

        Public Property OrderSequenceNumber() As Integer
            Get
                Return Me.orderSequenceNumberField
            End Get
            Set(value As Integer)
                Me.orderSequenceNumberField = value
            End Set
        End Property

        ''' <summary>
        ''' SaleOrderDetailID is a Long, unlike Payment.SaleOrderID, which is an Integer. The two
        ''' ids are different fields, and code moving values between them must convert explicitly.
        ''' </summary>
        Public Property SaleOrderDetailID() As Long
            Get
                Return Me.saleOrderDetailIDField
            End Get
            Set(value As Long)
                Me.saleOrderDetailIDField = value
            End Set
        End Property

        Public Property CommissionProviderID() As Integer
            Get
                Return Me.commissionProviderIDField
            End Get
            Set(value As Integer)
                Me.commissionProviderIDField = value
            End Set
        End Property

        Public Property ActivatedDate() As Date
            Get
                Return Me.activatedDateField
            End Get
            Set(value As Date)
                Me.activatedDateField = value
            End Set
        End Property
    End Class
End Namespace
