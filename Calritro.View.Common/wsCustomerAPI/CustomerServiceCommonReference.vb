' Holds the data shapes exchanged with the customer web service: entity records such as self
' bills, statements, bank accounts and user logins; search-parameter objects sent with requests;
' and BusinessObjectOutOf wrappers that return a typed array together with error fields. Every
' class is a plain holder whose properties read and write a private backing field, with no
' validation, defaults or cross-field logic, so whatever the service or caller supplies is kept as
' given. XmlSerializer maps each public property to an XML element of the same name in the type's
' declared namespace, so property names, types and order form the wire contract. The entity
' classes derive from ModelBase, while the parameter and wrapper classes have no base class here.
' No class needs its properties set in any order, and nested references such as Customer or
' ReferenceData stay Nothing until assigned.
Namespace wsCustomerAPI
    
    ''' <summary>
    ''' Carries one self-bill record. The same attribute set appears on every class:
    ''' SerializableAttribute permits runtime serialization of the private fields,
    ''' DebuggerStepThroughAttribute makes the debugger step over these accessors,
    ''' DesignerCategoryAttribute("code") keeps the file opening as code rather than in a designer,
    ''' and XmlTypeAttribute qualifies the type's elements with the service's XML namespace. If that
    ''' namespace no longer matches the incoming message, XmlSerializer treats the elements as
    ''' unknown and the properties keep their defaults.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class SelfBill
        Inherits ModelBase
        
        ''' <summary>
        ''' Holds a reference to a Customer object. The setter stores the instance passed in, so
        ''' later changes made through that instance also show here. It is Nothing until assigned,
        ''' and XmlSerializer leaves the element out of the XML while it is Nothing.
        ''' </summary>
        Private customerField As Customer
        
        Private selfBillReferenceField As String
        
        ''' <summary>
        ''' Date is a value type, so an unset SelfBillDate reads as Date.MinValue rather than
        ''' Nothing. XmlSerializer always writes it, default included.
        ''' </summary>
        Private selfBillDateField As Date
        
        ''' <summary>
        ''' Decimal holds the amount exactly, so a value such as 12.10 is not approximated as it
        ''' would be in a Double. An absent element leaves it at 0.
        ''' </summary>
        Private totalField As Decimal
        
        ''' <summary>
        ''' This is a read/write property because XmlSerializer only maps public members that it can
        ''' both read and write. Removing the setter would drop Customer from the XML in both
        ''' directions.
        ''' </summary>
        Public Property Customer() As Customer
            Get
                Return Me.customerField
            End Get
            Set
                Me.customerField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The text is stored exactly as supplied, with no format or length check. Nothing and an
        ''' empty string serialize differently: the first omits the element and the second writes an
        ''' empty one.
        ''' </summary>
        Public Property SelfBillReference() As String
            Get
                Return Me.selfBillReferenceField
            End Get
            Set
                Me.selfBillReferenceField = value
            End Set
        End Property
        
        Public Property SelfBillDate() As Date
            Get
                Return Me.selfBillDateField
            End Get
            Set
                Me.selfBillDateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing here sums amounts from other records, so Total is whatever value was last
        ''' assigned or deserialized.
        ''' </summary>
        Public Property Total() As Decimal
            Get
                Return Me.totalField
            End Get
            Set
                Me.totalField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Describes one line of a commission statement: the connection date, user, handset and SIM
    ''' details, tariff text, commission name and the amount earned, plus the provider's name. As
    ''' with the other entities, the values are only stored, and the type builds no totals across
    ''' lines.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class CommissionStatementDetail
        Inherits ModelBase
        
        ''' <summary>
        ''' An unset date reads as Date.MinValue. Because the field has no nullable form, that value
        ''' is the only way to tell a missing date from a real one.
        ''' </summary>
        Private connectionDateField As Date
        
        Private userNameField As String
        
        ''' <summary>
        ''' The IMEI is kept as a String rather than a number, so leading zeros and long digit runs
        ''' survive the round trip unchanged.
        ''' </summary>
        Private iMEIField As String
        
        Private handSetModelField As String
        
        Private phoneNumberField As String
        
        ''' <summary>
        ''' This is a String for the same reason as the IMEI field: the value passes through as text
        ''' with no numeric conversion.
        ''' </summary>
        Private simSerialField As String
        
        ''' <summary>
        ''' The field is spelled commssionNameField to pair with the CommssionName property. Runtime
        ''' serialization records private field names, so renaming the field changes that serialized
        ''' form.
        ''' </summary>
        Private commssionNameField As String
        
        Private tarrifField As String
        
        ''' <summary>
        ''' This is the only numeric value on a line. Decimal keeps an amount such as 3.75 exact,
        ''' and the field reads 0 when the service omits it.
        ''' </summary>
        Private commissionAmountField As Decimal
        
        Private serviceProviderNameField As String
        
        Public Property ConnectionDate() As Date
            Get
                Return Me.connectionDateField
            End Get
            Set
                Me.connectionDateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is plain text with no link to a UserLogin object, so it holds only the name as
        ''' sent.
        ''' </summary>
        Public Property UserName() As String
            Get
                Return Me.userNameField
            End Get
            Set
                Me.userNameField = value
            End Set
        End Property
        
        Public Property IMEI() As String
            Get
                Return Me.iMEIField
            End Get
            Set
                Me.iMEIField = value
            End Set
        End Property
        
        Public Property HandSetModel() As String
            Get
                Return Me.handSetModelField
            End Get
            Set
                Me.handSetModelField = value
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
        
        Public Property SimSerial() As String
            Get
                Return Me.simSerialField
            End Get
            Set
                Me.simSerialField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The XML element name comes from this property name. Correcting the spelling to
        ''' CommissionName would stop it matching the incoming element, and the value would then
        ''' stay Nothing without any error.
        ''' </summary>
        Public Property CommssionName() As String
            Get
                Return Me.commssionNameField
            End Get
            Set
                Me.commssionNameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Tarrif follows the same rule: the spelling is part of the element name and has to stay
        ''' in step with the message.
        ''' </summary>
        Public Property Tarrif() As String
            Get
                Return Me.tarrifField
            End Get
            Set
                Me.tarrifField = value
            End Set
        End Property
        
        Public Property CommissionAmount() As Decimal
            Get
                Return Me.commissionAmountField
            End Get
            Set
                Me.commissionAmountField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The provider is held as plain text, and this type keeps no link to any reference record
        ''' for it.
        ''' </summary>
        Public Property ServiceProviderName() As String
            Get
                Return Me.serviceProviderNameField
            End Get
            Set
                Me.serviceProviderNameField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Represents one ledger entry on a customer statement, with separate debit, credit and
    ''' outstanding amounts plus a numeric type and its display name. Each value is independent in
    ''' this class, and none is computed from another.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Statement
        Inherits ModelBase
        
        Private statementDateField As Date
        
        Private referenceField As String
        
        ''' <summary>
        ''' An integer type code stored next to StatementTypeName. Nothing keeps the two in step, so
        ''' setting one leaves the other unchanged.
        ''' </summary>
        Private statementTypeIDField As Integer
        
        Private statementTypeNameField As String
        
        ''' <summary>
        ''' Debit, credit and outstanding are three separate Decimal fields. For example, an entry
        ''' read with DebitAmount 100 and CreditAmount 40 keeps whatever OutstandingAmount the
        ''' service sent, not 60, because no arithmetic happens here.
        ''' </summary>
        Private debitAmountField As Decimal
        
        Private creditAmountField As Decimal
        
        Private outstandingAmountField As Decimal
        
        ''' <summary>
        ''' The Customer reference is Nothing until set. Because the setter stores the reference
        ''' itself, several Statement objects can share one Customer instance.
        ''' </summary>
        Private customerField As Customer
        
        ''' <summary>
        ''' An unset ledger type reads as 0, which cannot be told apart from a real code of 0
        ''' because Integer has no empty state.
        ''' </summary>
        Private adjustmentLedgerTypeIDField As Integer
        
        Public Property StatementDate() As Date
            Get
                Return Me.statementDateField
            End Get
            Set
                Me.statementDateField = value
            End Set
        End Property
        
        Public Property Reference() As String
            Get
                Return Me.referenceField
            End Get
            Set
                Me.referenceField = value
            End Set
        End Property
        
        Public Property StatementTypeID() As Integer
            Get
                Return Me.statementTypeIDField
            End Get
            Set
                Me.statementTypeIDField = value
            End Set
        End Property
        
        Public Property StatementTypeName() As String
            Get
                Return Me.statementTypeNameField
            End Get
            Set
                Me.statementTypeNameField = value
            End Set
        End Property
        
        Public Property DebitAmount() As Decimal
            Get
                Return Me.debitAmountField
            End Get
            Set
                Me.debitAmountField = value
            End Set
        End Property
        
        Public Property CreditAmount() As Decimal
            Get
                Return Me.creditAmountField
            End Get
            Set
                Me.creditAmountField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is a stored value and not a calculation. Changing DebitAmount or CreditAmount does
        ''' not update it.
        ''' </summary>
        Public Property OutstandingAmount() As Decimal
            Get
                Return Me.outstandingAmountField
            End Get
            Set
                Me.outstandingAmountField = value
            End Set
        End Property
        
        Public Property Customer() As Customer
            Get
                Return Me.customerField
            End Get
            Set
                Me.customerField = value
            End Set
        End Property
        
        Public Property AdjustmentLedgerTypeID() As Integer
            Get
                Return Me.adjustmentLedgerTypeIDField
            End Get
            Set
                Me.adjustmentLedgerTypeIDField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds a sales opportunity for one phone number: the current handset and tariff, spend and
    ''' fee, network and band as reference-data objects, the dates that track connection, renewal
    ''' and contact, and a comment. All four Date fields default to Date.MinValue, so any date
    ''' comparison needs to treat that value as unset.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class CustomerOpportunity
        Inherits ModelBase
        
        Private phoneNumberField As String
        
        Private handSetField As String
        
        Private tarrifField As String
        
        ''' <summary>
        ''' Monthly spend is held as a Decimal. An absent element leaves it at 0, the same as a
        ''' genuine zero spend.
        ''' </summary>
        Private monthlyExpenditureField As Decimal
        
        Private feeField As Decimal
        
        ''' <summary>
        ''' Network and Band are ReferenceData objects rather than plain IDs. Each stays Nothing
        ''' until assigned and is left out of the XML while Nothing.
        ''' </summary>
        Private networkField As ReferenceData
        
        Private bandField As ReferenceData
        
        Private connectionDateField As Date
        
        Private renewalDateField As Date
        
        Private lastContactedDateField As Date
        
        ''' <summary>
        ''' A Date carries the time of day as well as the date, and XmlSerializer writes both. A
        ''' call-back time set here therefore round-trips with its hours and minutes.
        ''' </summary>
        Private calledBackDateTimeField As Date
        
        ''' <summary>
        ''' Free text with no length limit applied by this type.
        ''' </summary>
        Private commentField As String
        
        Public Property PhoneNumber() As String
            Get
                Return Me.phoneNumberField
            End Get
            Set
                Me.phoneNumberField = value
            End Set
        End Property
        
        Public Property HandSet() As String
            Get
                Return Me.handSetField
            End Get
            Set
                Me.handSetField = value
            End Set
        End Property
        
        Public Property Tarrif() As String
            Get
                Return Me.tarrifField
            End Get
            Set
                Me.tarrifField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The getter returns the stored Decimal unchanged, with no rounding to currency precision.
        ''' </summary>
        Public Property MonthlyExpenditure() As Decimal
            Get
                Return Me.monthlyExpenditureField
            End Get
            Set
                Me.monthlyExpenditureField = value
            End Set
        End Property
        
        Public Property Fee() As Decimal
            Get
                Return Me.feeField
            End Get
            Set
                Me.feeField = value
            End Set
        End Property
        
        Public Property Network() As ReferenceData
            Get
                Return Me.networkField
            End Get
            Set
                Me.networkField = value
            End Set
        End Property
        
        Public Property Band() As ReferenceData
            Get
                Return Me.bandField
            End Get
            Set
                Me.bandField = value
            End Set
        End Property
        
        Public Property ConnectionDate() As Date
            Get
                Return Me.connectionDateField
            End Get
            Set
                Me.connectionDateField = value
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
        
        Public Property LastContactedDate() As Date
            Get
                Return Me.lastContactedDateField
            End Get
            Set
                Me.lastContactedDateField = value
            End Set
        End Property
        
        Public Property CalledBackDateTime() As Date
            Get
                Return Me.calledBackDateTimeField
            End Get
            Set
                Me.calledBackDateTimeField = value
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
    ''' Holds a customer's bank details: the bank's name, branch and address, the sort code and
    ''' account number, the holder and phone, the account age, BBMNumber and a validation flag. It
    ''' only stores these values, and nothing here checks the sort code or account number.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class BankAccount
        Inherits ModelBase
        
        ''' <summary>
        ''' The Address object is Nothing until assigned, and its element is omitted from the XML
        ''' while Nothing.
        ''' </summary>
        Private bankAddressField As Address
        
        Private bankNameField As String
        
        Private branchNameField As String
        
        ''' <summary>
        ''' SortCode and AccountNumber are strings, so leading zeros and any separators are kept
        ''' exactly as entered. Converting them to numbers would drop the leading zeros.
        ''' </summary>
        Private sortCodeField As String
        
        Private accountNumberField As String
        
        Private accountHolderField As String
        
        Private phoneNumberField As String
        
        ''' <summary>
        ''' This is an Integer, so a missing value reads as 0. This type does not fix the unit of
        ''' the age.
        ''' </summary>
        Private accountAgeField As Integer
        
        ''' <summary>
        ''' Stored as a 32-bit Integer, so a number above Integer.MaxValue cannot be held, and
        ''' deserializing one raises an error instead of truncating it.
        ''' </summary>
        Private bBMNumberField As Integer
        
        ''' <summary>
        ''' This is a stored flag only. Editing SortCode or AccountNumber leaves it untouched, so it
        ''' reflects just the last value assigned to it.
        ''' </summary>
        Private isValidatedField As Boolean
        
        Public Property BankAddress() As Address
            Get
                Return Me.bankAddressField
            End Get
            Set
                Me.bankAddressField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is a plain string and is separate from BankAddress, so nothing keeps the name and
        ''' the address object in agreement.
        ''' </summary>
        Public Property BankName() As String
            Get
                Return Me.bankNameField
            End Get
            Set
                Me.bankNameField = value
            End Set
        End Property
        
        Public Property BranchName() As String
            Get
                Return Me.branchNameField
            End Get
            Set
                Me.branchNameField = value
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
        
        Public Property PhoneNumber() As String
            Get
                Return Me.phoneNumberField
            End Get
            Set
                Me.phoneNumberField = value
            End Set
        End Property
        
        Public Property AccountAge() As Integer
            Get
                Return Me.accountAgeField
            End Get
            Set
                Me.accountAgeField = value
            End Set
        End Property
        
        Public Property BBMNumber() As Integer
            Get
                Return Me.bBMNumberField
            End Get
            Set
                Me.bBMNumberField = value
            End Set
        End Property
        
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
    ''' Carries a user's login and profile: credentials, name parts, contact numbers, title, default
    ''' site and stock location, and three Integer arrays of application, group and right IDs. The
    ''' values are held independently; for example, FullName is its own field and is not built from
    ''' FirstName, MiddleName and LastName.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class UserLogin
        Inherits ModelBase
        
        Private userNameField As String
        
        ''' <summary>
        ''' This is serialized like every other public property, so whatever string is assigned is
        ''' written into the XML message as given.
        ''' </summary>
        Private passwordField As String
        
        Private firstNameField As String
        
        Private lastNameField As String
        
        Private middleNameField As String
        
        ''' <summary>
        ''' FullName is stored separately from the name parts, so changing FirstName leaves FullName
        ''' as it was.
        ''' </summary>
        Private fullNameField As String
        
        ''' <summary>
        ''' This defaults to False, so an account whose element is missing from the message reads as
        ''' inactive.
        ''' </summary>
        Private isActiveField As Boolean
        
        Private dateJoinedField As Date
        
        Private titleField As ReferenceData
        
        Private emailField As String
        
        Private workPhoneField As String
        
        Private extentionField As String
        
        Private homePhoneField As String
        
        Private mobileField As String
        
        Private stockLocationField As ReferenceData
        
        Private defaultSiteField As ReferenceData
        
        ''' <summary>
        ''' Integer arrays are written as a wrapper element holding one int element per item. A
        ''' missing wrapper leaves the field Nothing, while an empty wrapper gives a zero-length
        ''' array, so code reading it has to handle both.
        ''' </summary>
        Private allowedApplicationIDsField() As Integer
        
        Private designationField As String
        
        Private groupIDListField() As Integer
        
        Private userRightListField() As Integer
        
        Public Property UserName() As String
            Get
                Return Me.userNameField
            End Get
            Set
                Me.userNameField = value
            End Set
        End Property
        
        Public Property Password() As String
            Get
                Return Me.passwordField
            End Get
            Set
                Me.passwordField = value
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
        
        Public Property LastName() As String
            Get
                Return Me.lastNameField
            End Get
            Set
                Me.lastNameField = value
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
        
        Public Property FullName() As String
            Get
                Return Me.fullNameField
            End Get
            Set
                Me.fullNameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' IsActive is a value type and so is always serialized. Leaving it unset sends False
        ''' rather than omitting it.
        ''' </summary>
        Public Property IsActive() As Boolean
            Get
                Return Me.isActiveField
            End Get
            Set
                Me.isActiveField = value
            End Set
        End Property
        
        Public Property DateJoined() As Date
            Get
                Return Me.dateJoinedField
            End Get
            Set
                Me.dateJoinedField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The title is a ReferenceData object and not text. Reading a display value from it goes
        ''' through that object, which is Nothing when unset.
        ''' </summary>
        Public Property Title() As ReferenceData
            Get
                Return Me.titleField
            End Get
            Set
                Me.titleField = value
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
        
        Public Property WorkPhone() As String
            Get
                Return Me.workPhoneField
            End Get
            Set
                Me.workPhoneField = value
            End Set
        End Property
        
        Public Property Extention() As String
            Get
                Return Me.extentionField
            End Get
            Set
                Me.extentionField = value
            End Set
        End Property
        
        Public Property HomePhone() As String
            Get
                Return Me.homePhoneField
            End Get
            Set
                Me.homePhoneField = value
            End Set
        End Property
        
        Public Property Mobile() As String
            Get
                Return Me.mobileField
            End Get
            Set
                Me.mobileField = value
            End Set
        End Property
        
        ''' <summary>
        ''' StockLocation and DefaultSite are independent ReferenceData references. Assigning the
        ''' same instance to both makes them share it.
        ''' </summary>
        Public Property StockLocation() As ReferenceData
            Get
                Return Me.stockLocationField
            End Get
            Set
                Me.stockLocationField = value
            End Set
        End Property
        
        Public Property DefaultSite() As ReferenceData
            Get
                Return Me.defaultSiteField
            End Get
            Set
                Me.defaultSiteField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns the stored array itself, not a copy, so changing an element through the returned
        ''' array also changes this object's data.
        ''' </summary>
        Public Property AllowedApplicationIDs() As Integer()
            Get
                Return Me.allowedApplicationIDsField
            End Get
            Set
                Me.allowedApplicationIDsField = value
            End Set
        End Property
        
        Public Property Designation() As String
            Get
                Return Me.designationField
            End Get
            Set
                Me.designationField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The same array rules as AllowedApplicationIDs apply. Nothing, empty arrays and duplicate
        ''' IDs are all kept as given, since no de-duplication happens here.
        ''' </summary>
        Public Property GroupIDList() As Integer()
            Get
                Return Me.groupIDListField
            End Get
            Set
                Me.groupIDListField = value
            End Set
        End Property
        
        Public Property UserRightList() As Integer()
            Get
                Return Me.userRightListField
            End Get
            Set
                Me.userRightListField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds one contact method: its data text, comments, whether it is preferred, and its type as
    ''' a ReferenceData object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ContactCommunication
        Inherits ModelBase
        
        ''' <summary>
        ''' Stored as plain text, with no format check whatever CommunicationType is set.
        ''' </summary>
        Private communicationDataField As String
        
        Private commentsField As String
        
        ''' <summary>
        ''' This is a Boolean on each record, so nothing here stops several communications for one
        ''' contact from all being marked preferred.
        ''' </summary>
        Private isPreferredMediumField As Boolean
        
        Private communicationTypeField As ReferenceData
        
        Public Property CommunicationData() As String
            Get
                Return Me.communicationDataField
            End Get
            Set
                Me.communicationDataField = value
            End Set
        End Property
        
        Public Property Comments() As String
            Get
                Return Me.commentsField
            End Get
            Set
                Me.commentsField = value
            End Set
        End Property
        
        Public Property IsPreferredMedium() As Boolean
            Get
                Return Me.isPreferredMediumField
            End Get
            Set
                Me.isPreferredMediumField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The type is Nothing until assigned. A communication with no type still serializes, just
        ''' without this element.
        ''' </summary>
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
    ''' Search criteria for a customer's addresses, with paging. Unlike the entity classes it has no
    ''' ModelBase base class, and every field defaults to 0 or Nothing when not set.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class CustomerAddressSearchParam
        
        ''' <summary>
        ''' This defaults to 0 when unset, and this type gives 0 no special meaning.
        ''' </summary>
        Private customerIDField As Integer
        
        ''' <summary>
        ''' String criteria stay Nothing until assigned and are left out of the XML while Nothing.
        ''' An unset criterion and an empty string therefore reach the service differently.
        ''' </summary>
        Private consigneeField As String
        
        Private buildingNoField As String
        
        Private streetNameField As String
        
        Private postCodeField As String
        
        ''' <summary>
        ''' Paging values are plain Integers with no range check, so zero or negative values pass
        ''' through. For example, PageSize 20 with PageIndex 2 is sent as exactly those two numbers,
        ''' and this type does not fix whether index counting starts at 0 or 1.
        ''' </summary>
        Private pageSizeField As Integer
        
        Private pageIndexField As Integer
        
        Public Property CustomerID() As Integer
            Get
                Return Me.customerIDField
            End Get
            Set
                Me.customerIDField = value
            End Set
        End Property
        
        Public Property Consignee() As String
            Get
                Return Me.consigneeField
            End Get
            Set
                Me.consigneeField = value
            End Set
        End Property
        
        Public Property BuildingNo() As String
            Get
                Return Me.buildingNoField
            End Get
            Set
                Me.buildingNoField = value
            End Set
        End Property
        
        Public Property StreetName() As String
            Get
                Return Me.streetNameField
            End Get
            Set
                Me.streetNameField = value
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
        
        ''' <summary>
        ''' Both paging properties are always written, because Integer cannot be omitted. Leaving
        ''' them unset sends 0 for each.
        ''' </summary>
        Public Property PageSize() As Integer
            Get
                Return Me.pageSizeField
            End Get
            Set
                Me.pageSizeField = value
            End Set
        End Property
        
        Public Property PageIndex() As Integer
            Get
                Return Me.pageIndexField
            End Get
            Set
                Me.pageIndexField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Wraps a service response whose payload is a list of byte arrays, together with error fields,
    ''' a record count and a metadata string. Each BusinessObjectOutOf class in this namespace has
    ''' these same six properties and differs only in the element type of BusinessObjectList.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class BusinessObjectOutOfArrayOfByte
        
        ''' <summary>
        ''' This defaults to False, so a response that omits the flag reads as a success.
        ''' </summary>
        Private isErrorField As Boolean
        
        ''' <summary>
        ''' This defaults to 0 when unset, and the type attaches no meaning to particular codes.
        ''' </summary>
        Private errorCodeField As Integer
        
        Private errorMessageField As String
        
        ''' <summary>
        ''' This is a jagged array: each inner Byte() is written as base64 text in its own child
        ''' element. The outer array can be Nothing or empty, or it can hold Nothing entries.
        ''' </summary>
        Private businessObjectListField()() As Byte
        
        ''' <summary>
        ''' The count is held apart from BusinessObjectList, so nothing keeps it equal to the
        ''' array's length. For example, it can read 250 while the list holds 20 items.
        ''' </summary>
        Private actualRecordsCountField As Integer
        
        ''' <summary>
        ''' A free-form string returned beside the data. This type does not parse it.
        ''' </summary>
        Private metaDataField As String
        
        Public Property IsError() As Boolean
            Get
                Return Me.isErrorField
            End Get
            Set
                Me.isErrorField = value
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
        
        Public Property ErrorMessage() As String
            Get
                Return Me.errorMessageField
            End Get
            Set
                Me.errorMessageField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns the stored jagged array itself, so edits made to an inner array through this
        ''' getter change the wrapped payload.
        ''' </summary>
        Public Property BusinessObjectList() As Byte()()
            Get
                Return Me.businessObjectListField
            End Get
            Set
                Me.businessObjectListField = value
            End Set
        End Property
        
        Public Property ActualRecordsCount() As Integer
            Get
                Return Me.actualRecordsCountField
            End Get
            Set
                Me.actualRecordsCountField = value
            End Set
        End Property
        
        Public Property MetaData() As String
            Get
                Return Me.metaDataField
            End Get
            Set
                Me.metaDataField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A response wrapper whose list holds Invoice objects. The error and count fields behave as in
    ''' BusinessObjectOutOfArrayOfByte.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class BusinessObjectOutOfInvoice
        
        Private isErrorField As Boolean
        
        Private errorCodeField As Integer
        
        Private errorMessageField As String
        
        Private businessObjectListField() As Invoice
        
        Private actualRecordsCountField As Integer
        
        Private metaDataField As String
        
        Public Property IsError() As Boolean
            Get
                Return Me.isErrorField
            End Get
            Set
                Me.isErrorField = value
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
        
        Public Property ErrorMessage() As String
            Get
                Return Me.errorMessageField
            End Get
            Set
                Me.errorMessageField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A missing list element leaves this Nothing, so a loop over the invoices needs a Nothing
        ''' check first.
        ''' </summary>
        Public Property BusinessObjectList() As Invoice()
            Get
                Return Me.businessObjectListField
            End Get
            Set
                Me.businessObjectListField = value
            End Set
        End Property
        
        Public Property ActualRecordsCount() As Integer
            Get
                Return Me.actualRecordsCountField
            End Get
            Set
                Me.actualRecordsCountField = value
            End Set
        End Property
        
        Public Property MetaData() As String
            Get
                Return Me.metaDataField
            End Get
            Set
                Me.metaDataField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A response wrapper carrying Campaign objects, with the same error, count and metadata fields
    ''' as the other wrappers.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class BusinessObjectOutOfCampaign
        
        Private isErrorField As Boolean
        
        Private errorCodeField As Integer
        
        Private errorMessageField As String
        
        Private businessObjectListField() As Campaign
        
        Private actualRecordsCountField As Integer
        
        Private metaDataField As String
        
        Public Property IsError() As Boolean
            Get
                Return Me.isErrorField
            End Get
            Set
                Me.isErrorField = value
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
        
        Public Property ErrorMessage() As String
            Get
                Return Me.errorMessageField
            End Get
            Set
                Me.errorMessageField = value
            End Set
        End Property
        
        Public Property BusinessObjectList() As Campaign()
            Get
                Return Me.businessObjectListField
            End Get
            Set
                Me.businessObjectListField = value
            End Set
        End Property
        
        Public Property ActualRecordsCount() As Integer
            Get
                Return Me.actualRecordsCountField
            End Get
            Set
                Me.actualRecordsCountField = value
            End Set
        End Property
        
        Public Property MetaData() As String
            Get
                Return Me.metaDataField
            End Get
            Set
                Me.metaDataField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A response wrapper carrying Connection objects. IsError, ErrorCode and ErrorMessage are
    ''' independent fields, so an ErrorMessage can be present while IsError is False.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class BusinessObjectOutOfConnection
        
        Private isErrorField As Boolean
        
        Private errorCodeField As Integer
        
        Private errorMessageField As String
        
        Private businessObjectListField() As Connection
        
        Private actualRecordsCountField As Integer
        
        Private metaDataField As String
        
        Public Property IsError() As Boolean
            Get
                Return Me.isErrorField
            End Get
            Set
                Me.isErrorField = value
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
        
        Public Property ErrorMessage() As String
            Get
                Return Me.errorMessageField
            End Get
            Set
                Me.errorMessageField = value
            End Set
        End Property
        
        Public Property BusinessObjectList() As Connection()
            Get
                Return Me.businessObjectListField
            End Get
            Set
                Me.businessObjectListField = value
            End Set
        End Property
        
        Public Property ActualRecordsCount() As Integer
            Get
                Return Me.actualRecordsCountField
            End Get
            Set
                Me.actualRecordsCountField = value
            End Set
        End Property
        
        Public Property MetaData() As String
            Get
                Return Me.metaDataField
            End Get
            Set
                Me.metaDataField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A response wrapper carrying SaleOrderDetail objects alongside the shared error and count
    ''' fields.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class BusinessObjectOutOfSaleOrderDetail
        
        Private isErrorField As Boolean
        
        Private errorCodeField As Integer
        
        Private errorMessageField As String
        
        Private businessObjectListField() As SaleOrderDetail
        
        Private actualRecordsCountField As Integer
        
        Private metaDataField As String
        
        Public Property IsError() As Boolean
            Get
                Return Me.isErrorField
            End Get
            Set
                Me.isErrorField = value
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
        
        Public Property ErrorMessage() As String
            Get
                Return Me.errorMessageField
            End Get
            Set
                Me.errorMessageField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The array can arrive with data even when IsError is True, because this class does not
        ''' clear one when the other is set.
        ''' </summary>
        Public Property BusinessObjectList() As SaleOrderDetail()
            Get
                Return Me.businessObjectListField
            End Get
            Set
                Me.businessObjectListField = value
            End Set
        End Property
        
        Public Property ActualRecordsCount() As Integer
            Get
                Return Me.actualRecordsCountField
            End Get
            Set
                Me.actualRecordsCountField = value
            End Set
        End Property
        
        Public Property MetaData() As String
            Get
                Return Me.metaDataField
            End Get
            Set
                Me.metaDataField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A response wrapper carrying CustomerHistorySummary objects alongside the shared error and
    ''' count fields.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class BusinessObjectOutOfCustomerHistorySummary
        
        Private isErrorField As Boolean
        
        Private errorCodeField As Integer
        
        Private errorMessageField As String
        
        Private businessObjectListField() As CustomerHistorySummary
        
        Private actualRecordsCountField As Integer
        
        Private metaDataField As String
        
        Public Property IsError() As Boolean
            Get
                Return Me.isErrorField
            End Get
            Set
                Me.isErrorField = value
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
        
        Public Property ErrorMessage() As String
            Get
                Return Me.errorMessageField
            End Get
            Set
                Me.errorMessageField = value
            End Set
        End Property
        
        Public Property BusinessObjectList() As CustomerHistorySummary()
            Get
                Return Me.businessObjectListField
            End Get
            Set
                Me.businessObjectListField = value
            End Set
        End Property
        
        Public Property ActualRecordsCount() As Integer
            Get
                Return Me.actualRecordsCountField
            End Get
            Set
                Me.actualRecordsCountField = value
            End Set
        End Property
        
        Public Property MetaData() As String
            Get
                Return Me.metaDataField
            End Get
            Set
                Me.metaDataField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Criteria for a customer history query: the customer, a date range, an employee, and a flag
    ''' for whether basic customer data is wanted.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class CustomerHistorySearchParams
        
        Private customerIDField As Integer
        
        ''' <summary>
        ''' This is False unless set, so leaving it unset sends False.
        ''' </summary>
        Private isCustomerBasicDataNeededField As Boolean
        
        ''' <summary>
        ''' StartDate and EndDate are stored as given, with no check on their order. Each unset
        ''' bound reads as Date.MinValue and is still written into the XML, so an unset range goes
        ''' out as two Date.MinValue values rather than as missing elements.
        ''' </summary>
        Private startDateField As Date
        
        Private endDateField As Date
        
        ''' <summary>
        ''' This is 0 when unset, and it is always serialized because Integer cannot be left out.
        ''' </summary>
        Private employeeIDField As Integer
        
        Public Property CustomerID() As Integer
            Get
                Return Me.customerIDField
            End Get
            Set
                Me.customerIDField = value
            End Set
        End Property
        
        Public Property IsCustomerBasicDataNeeded() As Boolean
            Get
                Return Me.isCustomerBasicDataNeededField
            End Get
            Set
                Me.isCustomerBasicDataNeededField = value
            End Set
        End Property
        
        Public Property StartDate() As Date
            Get
                Return Me.startDateField
            End Get
            Set
                Me.startDateField = value
            End Set
        End Property
        
        Public Property EndDate() As Date
            Get
                Return Me.endDateField
            End Get
            Set
                Me.endDateField = value
            End Set
        End Property
        
        Public Property EmployeeID() As Integer
            Get
                Return Me.employeeIDField
            End Get
            Set
                Me.employeeIDField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A response wrapper carrying CustomerSalesHistory objects alongside the shared error and
    ''' count fields.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class BusinessObjectOutOfCustomerSalesHistory
        
        Private isErrorField As Boolean
        
        Private errorCodeField As Integer
        
        Private errorMessageField As String
        
        Private businessObjectListField() As CustomerSalesHistory
        
        Private actualRecordsCountField As Integer
        
        Private metaDataField As String
        
        Public Property IsError() As Boolean
            Get
                Return Me.isErrorField
            End Get
            Set
                Me.isErrorField = value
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
        
        Public Property ErrorMessage() As String
            Get
                Return Me.errorMessageField
            End Get
            Set
                Me.errorMessageField = value
            End Set
        End Property
        
        Public Property BusinessObjectList() As CustomerSalesHistory()
            Get
                Return Me.businessObjectListField
            End Get
            Set
                Me.businessObjectListField = value
            End Set
        End Property
        
        Public Property ActualRecordsCount() As Integer
            Get
                Return Me.actualRecordsCountField
            End Get
            Set
                Me.actualRecordsCountField = value
            End Set
        End Property
        
        Public Property MetaData() As String
            Get
                Return Me.metaDataField
            End Get
            Set
                Me.metaDataField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A parameter object with only a customer ID. An unset ID is sent as 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class CustomerSaleHistoryParams
        
        Private customerIDField As Integer
        
        Public Property CustomerID() As Integer
            Get
                Return Me.customerIDField
            End Get
            Set
                Me.customerIDField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A response wrapper carrying ContactCategory objects alongside the shared error and count
    ''' fields.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class BusinessObjectOutOfContactCategory
        
        Private isErrorField As Boolean
        
        Private errorCodeField As Integer
        
        Private errorMessageField As String
        
        Private businessObjectListField() As ContactCategory
        
        Private actualRecordsCountField As Integer
        
        Private metaDataField As String
        
        Public Property IsError() As Boolean
            Get
                Return Me.isErrorField
            End Get
            Set
                Me.isErrorField = value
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
        
        Public Property ErrorMessage() As String
            Get
                Return Me.errorMessageField
            End Get
            Set
                Me.errorMessageField = value
            End Set
        End Property
        
        Public Property BusinessObjectList() As ContactCategory()
            Get
                Return Me.businessObjectListField
            End Get
            Set
                Me.businessObjectListField = value
            End Set
        End Property
        
        Public Property ActualRecordsCount() As Integer
            Get
                Return Me.actualRecordsCountField
            End Get
            Set
                Me.actualRecordsCountField = value
            End Set
        End Property
        
        Public Property MetaData() As String
            Get
                Return Me.metaDataField
            End Get
            Set
                Me.metaDataField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A response wrapper carrying CustomerCreditDetails objects alongside the shared error and
    ''' count fields.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class BusinessObjectOutOfCustomerCreditDetails
        
        Private isErrorField As Boolean
        
        Private errorCodeField As Integer
        
        Private errorMessageField As String
        
        Private businessObjectListField() As CustomerCreditDetails
        
        Private actualRecordsCountField As Integer
        
        Private metaDataField As String
        
        Public Property IsError() As Boolean
            Get
                Return Me.isErrorField
            End Get
            Set
                Me.isErrorField = value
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
        
        Public Property ErrorMessage() As String
            Get
                Return Me.errorMessageField
            End Get
            Set
                Me.errorMessageField = value
            End Set
        End Property
        
        Public Property BusinessObjectList() As CustomerCreditDetails()
            Get
                Return Me.businessObjectListField
            End Get
            Set
                Me.businessObjectListField = value
            End Set
        End Property
        
        Public Property ActualRecordsCount() As Integer
            Get
                Return Me.actualRecordsCountField
            End Get
            Set
                Me.actualRecordsCountField = value
            End Set
        End Property
        
        Public Property MetaData() As String
            Get
                Return Me.metaDataField
            End Get
            Set
                Me.metaDataField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A parameter object holding only the customer ID for a credit-details request. When the ID is
    ''' not set, 0 is sent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class CustomerCreditDetailsSearchParams
        
        Private customerIDField As Integer
        
        Public Property CustomerID() As Integer
            Get
                Return Me.customerIDField
            End Get
            Set
                Me.customerIDField = value
            End Set
        End Property
    End Class
    
End Namespace
