Option Strict On
Option Explicit On


Namespace wsCustomerAPI
    
    ''' <summary>
    ''' XmlSerializer reads and writes every type in this file. Each public read/write property
    ''' becomes an element with exactly the property's name, in the namespace set by XmlType.
    ''' Renaming a property, changing its case or changing that namespace stops the values matching
    ''' what the service sends and expects.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class PaymentVoucher
        Inherits Calritro.View.Common.wsCustomerAPI.ModelBase
        
        ''' <summary>
        ''' Value-type fields have no companion Specified flag, so they are always written. An unset
        ''' ID goes out as 0, so the receiver cannot tell "not set" from a real zero.
        ''' </summary>
        Private trackableItemIDField As Long
        
        ''' <summary>
        ''' VoucherAmount and PaidAmount are separate exact Decimals, and the unpaid part is held
        ''' nowhere in this class. A caller that needs it subtracts PaidAmount from VoucherAmount
        ''' itself: 50.00 minus 20.00 gives 30.00. It must do that again after either value changes.
        ''' </summary>
        Private voucherAmountField As Decimal
        
        ''' <summary>
        ''' With no companion Specified flag, an unassigned PaidAmount is written as 0. A voucher
        ''' with nothing paid and one whose payment was never filled in therefore produce the same
        ''' element.
        ''' </summary>
        Private paidAmountField As Decimal
        
        ''' <summary>
        ''' A Date that is never assigned holds Date.MinValue, which is midnight on day one of year
        ''' one. Any comparison against the current date treats that voucher as long expired,
        ''' because nothing here marks the value as missing.
        ''' </summary>
        Private expiryDateField As Date
        
        ''' <summary>
        ''' The value is written as an xs:long, so anything up to 9,223,372,036,854,775,807
        ''' round-trips. Assigning an Integer needs no conversion under Option Strict, because
        ''' Integer to Long is a widening conversion.
        ''' </summary>
        Public Property TrackableItemID() As Long
            Get
                Return Me.trackableItemIDField
            End Get
            Set
                ' Setters store the value unchanged, with no validation. Range and consistency
                ' rules are left to the code that fills these objects.
                Me.trackableItemIDField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Under Option Strict, a Double or Single cannot be assigned to this Decimal property
        ''' without CDec, because that conversion narrows. Any floating-point source value therefore
        ''' has to be converted explicitly where it is assigned.
        ''' </summary>
        Public Property VoucherAmount() As Decimal
            Get
                Return Me.voucherAmountField
            End Get
            Set
                Me.voucherAmountField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The amount is stored as given. Nothing here limits it to VoucherAmount or keeps it
        ''' non-negative.
        ''' </summary>
        Public Property PaidAmount() As Decimal
            Get
                Return Me.paidAmountField
            End Get
            Set
                Me.paidAmountField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date is written as xs:dateTime, and the value's Kind decides whether a time-zone offset
        ''' is included. A Local and a Utc value for the same moment therefore produce different
        ''' text. An unset date goes out as Date.MinValue.
        ''' </summary>
        Public Property ExpiryDate() As Date
            Get
                ' Date is a structure, so the getter returns a copy. Calling
                ' ExpiryDate.AddDays(30) produces a new value and leaves the stored date unchanged
                ' until that result is assigned back through the setter.
                Return Me.expiryDateField
            End Get
            Set
                Me.expiryDateField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Nothing in this class links the two allocated amounts to the invoice named by InvoiceID or
    ''' to Customer, so any such relation is assembled and checked by callers. DebuggerStepThrough
    ''' makes the debugger step over these property bodies; to see a value arrive, break in the
    ''' calling code.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class PaymentAllocation
        Inherits Calritro.View.Common.wsCustomerAPI.ModelBase
        
        ''' <summary>
        ''' This date is neither compared with nor derived from any invoice date. Left unset, it
        ''' holds Date.MinValue and is still written, because Date has no Specified flag here.
        ''' </summary>
        Private allocationDateField As Date
        
        ''' <summary>
        ''' Site here is typed ReferenceData, not the Site class in this file. It serializes with
        ''' ReferenceData's element layout, not the full Site record.
        ''' </summary>
        Private siteField As Calritro.View.Common.wsCustomerAPI.ReferenceData
        
        ''' <summary>
        ''' A bare Long holds the employee. An unset value is written as 0 and read back as 0, the
        ''' same as an explicit 0.
        ''' </summary>
        Private employeeIDField As Long
        
        ''' <summary>
        ''' AmountAllocatedFrom and AmountAllocatedTo are independent fields. Nothing here requires
        ''' them to be equal, positive or within any invoice's total.
        ''' </summary>
        Private amountAllocatedFromField As Decimal
        
        ''' <summary>
        ''' The two amounts are stored side by side. Setting AmountAllocatedFrom to 100.00 and
        ''' AmountAllocatedTo to 80.00 is kept exactly as given, and no property reports the 20.00
        ''' difference between them.
        ''' </summary>
        Private amountAllocatedToField As Decimal
        
        Private invoiceIDField As Long
        
        ''' <summary>
        ''' The field holds a reference to a Customer object, not a copy. If one Customer instance
        ''' is assigned to several allocations, XmlSerializer writes it in full under each of them,
        ''' and reading the XML back gives separate, unconnected Customer objects.
        ''' </summary>
        Private customerField As Calritro.View.Common.wsCustomerAPI.Customer
        
        ''' <summary>
        ''' When this reference is Nothing, XmlSerializer omits the LedgerType element. When a
        ''' response lacks the element, the field stays Nothing.
        ''' </summary>
        Private ledgerTypeField As Calritro.View.Common.wsCustomerAPI.ReferenceData
        
        Public Property AllocationDate() As Date
            Get
                Return Me.allocationDateField
            End Get
            Set
                Me.allocationDateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The type is spelled out with its full namespace. Inside this class a bare Site would
        ''' bind to this property rather than to the Site class.
        ''' </summary>
        Public Property Site() As Calritro.View.Common.wsCustomerAPI.ReferenceData
            Get
                Return Me.siteField
            End Get
            Set
                ' The setter stores whatever reference it is given, including Nothing. Nothing is
                ' written as an absent element rather than an empty one.
                Me.siteField = value
            End Set
        End Property
        
        ''' <summary>
        ''' PaymentAllocation holds the employee as a bare Long ID, while Invoice holds a
        ''' ReferenceData. Moving a value between the two needs a lookup that this file does not
        ''' make.
        ''' </summary>
        Public Property EmployeeID() As Long
            Get
                Return Me.employeeIDField
            End Get
            Set
                Me.employeeIDField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A negative amount is stored and sent as given, because no sign check exists in this
        ''' setter or anywhere else in the class.
        ''' </summary>
        Public Property AmountAllocatedFrom() As Decimal
            Get
                Return Me.amountAllocatedFromField
            End Get
            Set
                Me.amountAllocatedFromField = value
            End Set
        End Property
        
        Public Property AmountAllocatedTo() As Decimal
            Get
                Return Me.amountAllocatedToField
            End Get
            Set
                Me.amountAllocatedToField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is 0 when unset, and nothing in this class checks that it names an existing
        ''' invoice.
        ''' </summary>
        Public Property InvoiceID() As Long
            Get
                Return Me.invoiceIDField
            End Get
            Set
                Me.invoiceIDField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The getter hands back the stored Customer reference. Changing a member of the returned
        ''' object changes it for every holder of that same instance.
        ''' </summary>
        Public Property Customer() As Calritro.View.Common.wsCustomerAPI.Customer
            Get
                Return Me.customerField
            End Get
            Set
                Me.customerField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This property can return Nothing after a response that omits LedgerType. Reading one of
        ''' its members then throws NullReferenceException unless the caller checks for Nothing
        ''' first.
        ''' </summary>
        Public Property LedgerType() As Calritro.View.Common.wsCustomerAPI.ReferenceData
            Get
                Return Me.ledgerTypeField
            End Get
            Set
                Me.ledgerTypeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A proof document: the file travels as bytes in ProofData, and any captured fields go in
    ''' ProofFieldValues.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Proof
        Inherits Calritro.View.Common.wsCustomerAPI.ModelBase
        
        ''' <summary>
        ''' A Name of Nothing causes the element to be omitted. An empty string is written as an
        ''' empty element and read back as an empty string, not as Nothing.
        ''' </summary>
        Private nameField As String
        
        Private descriptionField As String
        
        ''' <summary>
        ''' ProofType and ProofCategory are independent references. Nothing here checks that a given
        ''' category fits a given type.
        ''' </summary>
        Private proofTypeField As Calritro.View.Common.wsCustomerAPI.ReferenceData
        
        Private proofCategoryField As Calritro.View.Common.wsCustomerAPI.ReferenceData
        
        ''' <summary>
        ''' When this array is Nothing, no ProofData element is written. When a response lacks the
        ''' element, the field stays Nothing, so callers check for Nothing before reading Length.
        ''' </summary>
        Private proofDataField() As Byte
        
        ''' <summary>
        ''' This is written as a wrapper element with one ProofFieldValue element per item. When it
        ''' is absent from a response it stays Nothing rather than an empty array.
        ''' </summary>
        Private proofFieldValuesField() As Calritro.View.Common.wsCustomerAPI.ProofFieldValue
        
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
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
        
        Public Property ProofType() As Calritro.View.Common.wsCustomerAPI.ReferenceData
            Get
                Return Me.proofTypeField
            End Get
            Set
                Me.proofTypeField = value
            End Set
        End Property
        
        Public Property ProofCategory() As Calritro.View.Common.wsCustomerAPI.ReferenceData
            Get
                Return Me.proofCategoryField
            End Get
            Set
                Me.proofCategoryField = value
            End Set
        End Property
        
        ''' <summary>
        ''' DataType base64Binary sends the bytes as base64 text, four characters for every three
        ''' bytes. A 300,000-byte scan becomes 400,000 characters, so large documents make the
        ''' message about a third bigger than the file.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Property ProofData() As Byte()
            Get
                ' The getter returns the stored array itself, not a copy. Changing its bytes after
                ' reading changes this Proof as well.
                Return Me.proofDataField
            End Get
            Set
                ' The setter keeps the caller's array reference rather than copying it. Bytes the
                ' caller changes in that array afterwards also change what this Proof will send.
                Me.proofDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Arrays have a fixed length. To add a field value, a caller builds a longer array, for
        ''' example with Array.Resize on a local copy, and assigns it back through this setter.
        ''' Changing only the local copy leaves this Proof unchanged.
        ''' </summary>
        Public Property ProofFieldValues() As Calritro.View.Common.wsCustomerAPI.ProofFieldValue()
            Get
                Return Me.proofFieldValuesField
            End Get
            Set
                Me.proofFieldValuesField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' FieldValue is always a String, whatever the Field refers to. Any parsing into numbers or
    ''' dates is up to the caller, and an empty string and Nothing are stored as different values.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ProofFieldValue
        Inherits Calritro.View.Common.wsCustomerAPI.ModelBase
        
        ''' <summary>
        ''' Field is a reference, so one ReferenceData instance can be shared by several
        ''' ProofFieldValue items. It is serialized separately under each item.
        ''' </summary>
        Private fieldField As Calritro.View.Common.wsCustomerAPI.ReferenceData
        
        Private fieldValueField As String
        
        Public Property Field() As Calritro.View.Common.wsCustomerAPI.ReferenceData
            Get
                Return Me.fieldField
            End Get
            Set
                Me.fieldField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A number or date stored here is text. Parsing it with the current culture can read
        ''' something like 01/02 differently on different machines, whereas parsing with
        ''' CultureInfo.InvariantCulture gives one result everywhere.
        ''' </summary>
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
    ''' Card data and a postcode for a card address check. Every value is kept exactly as set, and
    ''' no card-number, date or code validation happens in this class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class AddressVerification
        Inherits Calritro.View.Common.wsCustomerAPI.ModelBase
        
        ''' <summary>
        ''' Reference is stored and sent exactly as assigned. No format or uniqueness rule is
        ''' applied in this class.
        ''' </summary>
        Private referenceField As String
        
        ''' <summary>
        ''' Kept as a String so that leading zeros and any spacing survive unchanged. No length,
        ''' digit or check-digit rule is applied here.
        ''' </summary>
        Private cardNumberField As String
        
        ''' <summary>
        ''' These are full Date values. Nothing here orders CardValidFrom before CardValidTo, and an
        ''' unset value is sent as Date.MinValue.
        ''' </summary>
        Private cardValidFromField As Date
        
        ''' <summary>
        ''' A full Date is held even where only a month and year matter to the caller. Two values in
        ''' the same month but on different days therefore compare unequal, so any month-level
        ''' comparison must truncate both dates first.
        ''' </summary>
        Private cardValidToField As Date
        
        ''' <summary>
        ''' IssueNumber and SecurityCode are strings, not numbers. A value such as 012 keeps its
        ''' leading zero, which it would lose as an Integer.
        ''' </summary>
        Private issueNumberField As String
        
        ''' <summary>
        ''' Held as text, this value keeps every character it was given. The strings 123 and " 123"
        ''' are two different security codes here.
        ''' </summary>
        Private securityCodeField As String
        
        ''' <summary>
        ''' This is Nothing until it is set or read from a response. When it is Nothing,
        ''' XmlSerializer omits the element.
        ''' </summary>
        Private cv2AvsCheckResultTypeField As Calritro.View.Common.wsCustomerAPI.ReferenceData
        
        ''' <summary>
        ''' Sent exactly as stored, with no case or space normalisation here. The same postcode
        ''' typed two ways is sent as two different strings.
        ''' </summary>
        Private postCodeField As String
        
        ''' <summary>
        ''' CardType is a separate reference. Nothing here derives it from CardNumber or checks that
        ''' the two agree.
        ''' </summary>
        Private cardTypeField As Calritro.View.Common.wsCustomerAPI.ReferenceData
        
        Public Property Reference() As String
            Get
                Return Me.referenceField
            End Get
            Set
                Me.referenceField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Comparing two card numbers through this property is a plain string comparison, so the
        ''' same digits with and without spaces are unequal.
        ''' </summary>
        Public Property CardNumber() As String
            Get
                Return Me.cardNumberField
            End Get
            Set
                Me.cardNumberField = value
            End Set
        End Property
        
        ''' <summary>
        ''' CardValidFrom and CardValidTo are written as two independent xs:dateTime elements.
        ''' Either can be Date.MinValue while the other holds a real date.
        ''' </summary>
        Public Property CardValidFrom() As Date
            Get
                Return Me.cardValidFromField
            End Get
            Set
                Me.cardValidFromField = value
            End Set
        End Property
        
        Public Property CardValidTo() As Date
            Get
                Return Me.cardValidToField
            End Get
            Set
                Me.cardValidToField = value
            End Set
        End Property
        
        Public Property IssueNumber() As String
            Get
                Return Me.issueNumberField
            End Get
            Set
                Me.issueNumberField = value
            End Set
        End Property
        
        Public Property SecurityCode() As String
            Get
                Return Me.securityCodeField
            End Get
            Set
                Me.securityCodeField = value
            End Set
        End Property
        
        Public Property Cv2AvsCheckResultType() As Calritro.View.Common.wsCustomerAPI.ReferenceData
            Get
                Return Me.cv2AvsCheckResultTypeField
            End Get
            Set
                Me.cv2AvsCheckResultTypeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Even String.Equals with StringComparison.OrdinalIgnoreCase still treats inner spaces as
        ''' significant. Postcodes that differ only in spacing need explicit normalisation by the
        ''' caller before they match.
        ''' </summary>
        Public Property PostCode() As String
            Get
                Return Me.postCodeField
            End Get
            Set
                Me.postCodeField = value
            End Set
        End Property
        
        Public Property CardType() As Calritro.View.Common.wsCustomerAPI.ReferenceData
            Get
                Return Me.cardTypeField
            End Get
            Set
                Me.cardTypeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' InvoiceDetails carries the invoice lines. Each amount is stored exactly as set. No property
    ''' here computes InvoiceTotal, PaidAmount or the foreign-currency figures from the others, so
    ''' whoever fills this object keeps them consistent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Invoice
        Inherits Calritro.View.Common.wsCustomerAPI.ModelBase
        
        ''' <summary>
        ''' InvoiceReference is stored as given. Nothing here prevents two Invoice objects from
        ''' carrying the same reference.
        ''' </summary>
        Private invoiceReferenceField As String
        
        ''' <summary>
        ''' InvoiceDate and DueDate are independent values. An invoice whose DueDate was never set
        ''' has DueDate equal to Date.MinValue, which sorts before any real InvoiceDate.
        ''' </summary>
        Private invoiceDateField As Date
        
        ''' <summary>
        ''' InvoiceSite is typed as the full Site class, unlike PaymentAllocation.Site. Its whole
        ''' record, including any Picture bytes, is therefore written inside every invoice that
        ''' references it.
        ''' </summary>
        Private invoiceSiteField As Calritro.View.Common.wsCustomerAPI.Site
        
        Private saleOrderField As Calritro.View.Common.wsCustomerAPI.SaleOrder
        
        ''' <summary>
        ''' As with PaymentAllocation.Customer, assigning one Customer instance to several invoices
        ''' shares it in memory. XmlSerializer still writes a full copy under each invoice.
        ''' </summary>
        Private customerField As Calritro.View.Common.wsCustomerAPI.Customer
        
        Private invoiceAddressField As Calritro.View.Common.wsCustomerAPI.Address
        
        ''' <summary>
        ''' InvoiceAddress and DeliveryAddress may point to the same Address object, and editing it
        ''' through one property then changes both. It is serialized twice and comes back from XML
        ''' as two separate objects.
        ''' </summary>
        Private deliveryAddressField As Calritro.View.Common.wsCustomerAPI.Address
        
        Private contactPersonField As String
        
        ''' <summary>
        ''' Note is free text with no length limit in this class. A value of Nothing is omitted,
        ''' while an empty string is written as an empty element.
        ''' </summary>
        Private noteField As String
        
        ''' <summary>
        ''' This is a String, not System.Guid. Any text is accepted and compared as text, so getting
        ''' a typed value needs Guid.Parse or TryParse.
        ''' </summary>
        Private gUIDField As String
        
        ''' <summary>
        ''' Currency is a separate reference, and none of the Decimal amounts carry a currency of
        ''' their own. They are bare numbers, whatever Currency holds.
        ''' </summary>
        Private currencyField As Calritro.View.Common.wsCustomerAPI.ReferenceData
        
        ''' <summary>
        ''' PaymentTerm is carried as its full object, not as ReferenceData, so its Name and
        ''' Description travel with every invoice.
        ''' </summary>
        Private paymentTermField As Calritro.View.Common.wsCustomerAPI.PaymentTerm
        
        ''' <summary>
        ''' Decimal amounts are exact base-10 values written as xs:decimal. For example, 0.1 plus
        ''' 0.2 totals exactly 0.3, with no floating-point rounding.
        ''' </summary>
        Private invoiceAmountField As Decimal
        
        ''' <summary>
        ''' InvoiceDiscount accepts any sign. A discount entered as -10.00 or as 10.00 is stored
        ''' exactly as given, and nothing here interprets which one is meant.
        ''' </summary>
        Private invoiceDiscountField As Decimal
        
        Private invoiceTaxField As Decimal
        
        ''' <summary>
        ''' If only InvoiceAmount is set to 100.00 and InvoiceTax to 20.00, InvoiceTotal is still 0
        ''' when the invoice is sent. It holds only what was last assigned to it.
        ''' </summary>
        Private invoiceTotalField As Decimal
        
        ''' <summary>
        ''' Any outstanding figure has to come from the caller: an InvoiceTotal of 120.00 with a
        ''' PaidAmount of 50.00 leaves 70.00. No property here returns that difference.
        ''' </summary>
        Private paidAmountField As Decimal
        
        Private cardProcessingFeeField As Decimal
        
        ''' <summary>
        ''' CardProcessingFee and ShippingFee are stored apart from every total. Raising either fee
        ''' leaves InvoiceTotal and InvoiceAmount as they were.
        ''' </summary>
        Private shippingFeeField As Decimal
        
        ''' <summary>
        ''' InvoiceStatus and InvoicePostingStatus are separate references, and changing one never
        ''' updates the other.
        ''' </summary>
        Private invoiceStatusField As Calritro.View.Common.wsCustomerAPI.ReferenceData
        
        ''' <summary>
        ''' GPEffectiveDate holds Date.MinValue until it is set. It is independent of
        ''' IsNotConsiderForGP, so the date is still written when that flag is True.
        ''' </summary>
        Private gPEffectiveDateField As Date
        
        ''' <summary>
        ''' When Despatch is Nothing, no Despatch element is written. A response without the element
        ''' leaves this field Nothing.
        ''' </summary>
        Private despatchField As Calritro.View.Common.wsCustomerAPI.Despatch
        
        ''' <summary>
        ''' Channel2 is used as it stands and is a plain ReferenceData reference with no link to any
        ''' other member of this class.
        ''' </summary>
        Private channel2Field As Calritro.View.Common.wsCustomerAPI.ReferenceData
        
        Private employeeField As Calritro.View.Common.wsCustomerAPI.ReferenceData
        
        ''' <summary>
        ''' Booleans default to False and are always written, so an invoice built in code without
        ''' touching this flag is sent with it False.
        ''' </summary>
        Private isNotConsiderForGPField As Boolean
        
        Private invoicePostingStatusField As Calritro.View.Common.wsCustomerAPI.ReferenceData
        
        ''' <summary>
        ''' PostingError is a free string, independent of InvoicePostingStatus. An error text can
        ''' remain set whatever status is assigned.
        ''' </summary>
        Private postingErrorField As String
        
        ''' <summary>
        ''' PostingDate and ExportedDate are plain Date, not Nullable. An invoice that has not been
        ''' posted or exported still carries a value here, which is Date.MinValue unless it is set.
        ''' </summary>
        Private postingDateField As Date
        
        ''' <summary>
        ''' IsExportedToGFK and ExportedDate are not tied together. The flag can be True while
        ''' ExportedDate still holds Date.MinValue, or the reverse.
        ''' </summary>
        Private isExportedToGFKField As Boolean
        
        Private exportedDateField As Date
        
        Private isCashBackRedemptionInvoiceField As Boolean
        
        ''' <summary>
        ''' IsPrinted is just stored. Nothing in this class sets it when an invoice is printed.
        ''' </summary>
        Private isPrintedField As Boolean
        
        ''' <summary>
        ''' Left unset, this is sent as 0. This class performs no conversion between the base
        ''' amounts and the foreign-currency amounts.
        ''' </summary>
        Private exchangeRateField As Decimal
        
        Private bMergedInvoiceField As Boolean
        
        ''' <summary>
        ''' DealerTaxRate is stored only. No amount in this class is derived from it, so changing it
        ''' leaves InvoiceTax and every other figure untouched.
        ''' </summary>
        Private dealerTaxRateField As Decimal
        
        Private dealerTaxGroupField As Calritro.View.Common.wsCustomerAPI.ReferenceData
        
        ''' <summary>
        ''' With ExchangeRate at 1.25 and InvoiceAmount at 100.00, InvoiceAmountinForiegnCurrency
        ''' stays 0 unless the caller assigns the converted figure. The same holds for each field in
        ''' this group.
        ''' </summary>
        Private totalinForiegnCurrencyField As Decimal
        
        Private invoiceTaxinForiegnCurrencyField As Decimal
        
        Private invoiceAmountinForiegnCurrencyField As Decimal
        
        Private invoiceDiscountinForiegnCurrencyField As Decimal
        
        Private invoiceRestockingFeeinForiegnCurrencyField As Decimal
        
        ''' <summary>
        ''' IsImportedFromFulfilmentSale and FulFilOrderReference are independent. A reference can
        ''' be present while the flag is False.
        ''' </summary>
        Private isImportedFromFulfilmentSaleField As Boolean
        
        Private companyField As Calritro.View.Common.wsCustomerAPI.Company
        
        Private consigneeField As String
        
        Private isMergedInvoiceField As Boolean
        
        Private fulFilOrderReferenceField As String
        
        Private companyAddressForFormat4Field As Calritro.View.Common.wsCustomerAPI.Address
        
        ''' <summary>
        ''' CompanyAddressForFormat4 and SiteAddressForFormat4 are separate from InvoiceAddress and
        ''' from InvoiceSite's Address. Nothing copies values between them.
        ''' </summary>
        Private siteAddressForFormat4Field As Calritro.View.Common.wsCustomerAPI.Address
        
        Private isPrintInvoicePaymentTermField As Boolean
        
        ''' <summary>
        ''' Both print flags default to False and are sent as false unless set. Whether the payment
        ''' term or the trackable data actually appears is decided outside this class.
        ''' </summary>
        Private isPrintTrackableDataOnInvoiceField As Boolean
        
        ''' <summary>
        ''' DueDate is not computed from InvoiceDate or PaymentTerm. An unset value is written as
        ''' Date.MinValue.
        ''' </summary>
        Private dueDateField As Date
        
        ''' <summary>
        ''' This is written as an InvoiceDetails element wrapping one element per line. When the
        ''' element is absent from a response the field stays Nothing, so check for Nothing before
        ''' looping. An empty wrapper gives a zero-length array.
        ''' </summary>
        Private invoiceDetailsField() As Calritro.View.Common.wsCustomerAPI.InvoiceDetail
        
        Public Property InvoiceReference() As String
            Get
                Return Me.invoiceReferenceField
            End Get
            Set
                Me.invoiceReferenceField = value
            End Set
        End Property
        
        Public Property InvoiceDate() As Date
            Get
                Return Me.invoiceDateField
            End Get
            Set
                Me.invoiceDateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The getter returns the stored Site reference. Editing its members, Picture included,
        ''' changes what every holder of that instance sends.
        ''' </summary>
        Public Property InvoiceSite() As Calritro.View.Common.wsCustomerAPI.Site
            Get
                Return Me.invoiceSiteField
            End Get
            Set
                Me.invoiceSiteField = value
            End Set
        End Property
        
        Public Property SaleOrder() As Calritro.View.Common.wsCustomerAPI.SaleOrder
            Get
                Return Me.saleOrderField
            End Get
            Set
                Me.saleOrderField = value
            End Set
        End Property
        
        Public Property Customer() As Calritro.View.Common.wsCustomerAPI.Customer
            Get
                Return Me.customerField
            End Get
            Set
                Me.customerField = value
            End Set
        End Property
        
        Public Property InvoiceAddress() As Calritro.View.Common.wsCustomerAPI.Address
            Get
                Return Me.invoiceAddressField
            End Get
            Set
                Me.invoiceAddressField = value
            End Set
        End Property
        
        Public Property DeliveryAddress() As Calritro.View.Common.wsCustomerAPI.Address
            Get
                Return Me.deliveryAddressField
            End Get
            Set
                Me.deliveryAddressField = value
            End Set
        End Property
        
        Public Property ContactPerson() As String
            Get
                Return Me.contactPersonField
            End Get
            Set
                Me.contactPersonField = value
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
        
        ''' <summary>
        ''' As text, two GUIDs that differ only in letter case compare unequal with String.Equals,
        ''' while Guid.Parse turns both into the same Guid value. Convert both sides before
        ''' comparing.
        ''' </summary>
        Public Property GUID() As String
            Get
                Return Me.gUIDField
            End Get
            Set
                Me.gUIDField = value
            End Set
        End Property
        
        Public Property Currency() As Calritro.View.Common.wsCustomerAPI.ReferenceData
            Get
                Return Me.currencyField
            End Get
            Set
                Me.currencyField = value
            End Set
        End Property
        
        Public Property PaymentTerm() As Calritro.View.Common.wsCustomerAPI.PaymentTerm
            Get
                Return Me.paymentTermField
            End Get
            Set
                Me.paymentTermField = value
            End Set
        End Property
        
        Public Property InvoiceAmount() As Decimal
            Get
                Return Me.invoiceAmountField
            End Get
            Set
                Me.invoiceAmountField = value
            End Set
        End Property
        
        Public Property InvoiceDiscount() As Decimal
            Get
                Return Me.invoiceDiscountField
            End Get
            Set
                Me.invoiceDiscountField = value
            End Set
        End Property
        
        Public Property InvoiceTax() As Decimal
            Get
                Return Me.invoiceTaxField
            End Get
            Set
                Me.invoiceTaxField = value
            End Set
        End Property
        
        Public Property InvoiceTotal() As Decimal
            Get
                Return Me.invoiceTotalField
            End Get
            Set
                Me.invoiceTotalField = value
            End Set
        End Property
        
        Public Property PaidAmount() As Decimal
            Get
                Return Me.paidAmountField
            End Get
            Set
                Me.paidAmountField = value
            End Set
        End Property
        
        Public Property CardProcessingFee() As Decimal
            Get
                Return Me.cardProcessingFeeField
            End Get
            Set
                Me.cardProcessingFeeField = value
            End Set
        End Property
        
        Public Property ShippingFee() As Decimal
            Get
                Return Me.shippingFeeField
            End Get
            Set
                Me.shippingFeeField = value
            End Set
        End Property
        
        Public Property InvoiceStatus() As Calritro.View.Common.wsCustomerAPI.ReferenceData
            Get
                Return Me.invoiceStatusField
            End Get
            Set
                Me.invoiceStatusField = value
            End Set
        End Property
        
        Public Property GPEffectiveDate() As Date
            Get
                Return Me.gPEffectiveDateField
            End Get
            Set
                Me.gPEffectiveDateField = value
            End Set
        End Property
        
        Public Property Despatch() As Calritro.View.Common.wsCustomerAPI.Despatch
            Get
                Return Me.despatchField
            End Get
            Set
                Me.despatchField = value
            End Set
        End Property
        
        Public Property Channel2() As Calritro.View.Common.wsCustomerAPI.ReferenceData
            Get
                Return Me.channel2Field
            End Get
            Set
                Me.channel2Field = value
            End Set
        End Property
        
        Public Property Employee() As Calritro.View.Common.wsCustomerAPI.ReferenceData
            Get
                Return Me.employeeField
            End Get
            Set
                Me.employeeField = value
            End Set
        End Property
        
        Public Property IsNotConsiderForGP() As Boolean
            Get
                Return Me.isNotConsiderForGPField
            End Get
            Set
                Me.isNotConsiderForGPField = value
            End Set
        End Property
        
        Public Property InvoicePostingStatus() As Calritro.View.Common.wsCustomerAPI.ReferenceData
            Get
                Return Me.invoicePostingStatusField
            End Get
            Set
                Me.invoicePostingStatusField = value
            End Set
        End Property
        
        Public Property PostingError() As String
            Get
                Return Me.postingErrorField
            End Get
            Set
                Me.postingErrorField = value
            End Set
        End Property
        
        Public Property PostingDate() As Date
            Get
                Return Me.postingDateField
            End Get
            Set
                Me.postingDateField = value
            End Set
        End Property
        
        Public Property IsExportedToGFK() As Boolean
            Get
                Return Me.isExportedToGFKField
            End Get
            Set
                Me.isExportedToGFKField = value
            End Set
        End Property
        
        Public Property ExportedDate() As Date
            Get
                Return Me.exportedDateField
            End Get
            Set
                Me.exportedDateField = value
            End Set
        End Property
        
        Public Property IsCashBackRedemptionInvoice() As Boolean
            Get
                Return Me.isCashBackRedemptionInvoiceField
            End Get
            Set
                Me.isCashBackRedemptionInvoiceField = value
            End Set
        End Property
        
        Public Property IsPrinted() As Boolean
            Get
                Return Me.isPrintedField
            End Get
            Set
                Me.isPrintedField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal division by zero throws DivideByZeroException. Code that converts amounts by
        ''' dividing by ExchangeRate must first check for the default 0.
        ''' </summary>
        Public Property ExchangeRate() As Decimal
            Get
                Return Me.exchangeRateField
            End Get
            Set
                Me.exchangeRateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' bMergedInvoice and IsMergedInvoice are separate elements backed by separate fields.
        ''' Setting one never changes the other, and the element name keeps the lowercase b exactly
        ''' as written.
        ''' </summary>
        Public Property bMergedInvoice() As Boolean
            Get
                Return Me.bMergedInvoiceField
            End Get
            Set
                Me.bMergedInvoiceField = value
            End Set
        End Property
        
        Public Property DealerTaxRate() As Decimal
            Get
                Return Me.dealerTaxRateField
            End Get
            Set
                Me.dealerTaxRateField = value
            End Set
        End Property
        
        Public Property DealerTaxGroup() As Calritro.View.Common.wsCustomerAPI.ReferenceData
            Get
                Return Me.dealerTaxGroupField
            End Get
            Set
                Me.dealerTaxGroupField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The element names of the foreign-currency figures use the spelling shown. Changing it in
        ''' the property name changes what is sent and read.
        ''' </summary>
        Public Property TotalinForiegnCurrency() As Decimal
            Get
                Return Me.totalinForiegnCurrencyField
            End Get
            Set
                Me.totalinForiegnCurrencyField = value
            End Set
        End Property
        
        Public Property InvoiceTaxinForiegnCurrency() As Decimal
            Get
                Return Me.invoiceTaxinForiegnCurrencyField
            End Get
            Set
                Me.invoiceTaxinForiegnCurrencyField = value
            End Set
        End Property
        
        Public Property InvoiceAmountinForiegnCurrency() As Decimal
            Get
                Return Me.invoiceAmountinForiegnCurrencyField
            End Get
            Set
                Me.invoiceAmountinForiegnCurrencyField = value
            End Set
        End Property
        
        Public Property InvoiceDiscountinForiegnCurrency() As Decimal
            Get
                Return Me.invoiceDiscountinForiegnCurrencyField
            End Get
            Set
                Me.invoiceDiscountinForiegnCurrencyField = value
            End Set
        End Property
        
        Public Property InvoiceRestockingFeeinForiegnCurrency() As Decimal
            Get
                Return Me.invoiceRestockingFeeinForiegnCurrencyField
            End Get
            Set
                Me.invoiceRestockingFeeinForiegnCurrencyField = value
            End Set
        End Property
        
        Public Property IsImportedFromFulfilmentSale() As Boolean
            Get
                Return Me.isImportedFromFulfilmentSaleField
            End Get
            Set
                Me.isImportedFromFulfilmentSaleField = value
            End Set
        End Property
        
        Public Property Company() As Calritro.View.Common.wsCustomerAPI.Company
            Get
                Return Me.companyField
            End Get
            Set
                Me.companyField = value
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
        
        Public Property IsMergedInvoice() As Boolean
            Get
                Return Me.isMergedInvoiceField
            End Get
            Set
                Me.isMergedInvoiceField = value
            End Set
        End Property
        
        Public Property FulFilOrderReference() As String
            Get
                Return Me.fulFilOrderReferenceField
            End Get
            Set
                Me.fulFilOrderReferenceField = value
            End Set
        End Property
        
        Public Property CompanyAddressForFormat4() As Calritro.View.Common.wsCustomerAPI.Address
            Get
                Return Me.companyAddressForFormat4Field
            End Get
            Set
                Me.companyAddressForFormat4Field = value
            End Set
        End Property
        
        Public Property SiteAddressForFormat4() As Calritro.View.Common.wsCustomerAPI.Address
            Get
                Return Me.siteAddressForFormat4Field
            End Get
            Set
                Me.siteAddressForFormat4Field = value
            End Set
        End Property
        
        Public Property IsPrintInvoicePaymentTerm() As Boolean
            Get
                Return Me.isPrintInvoicePaymentTermField
            End Get
            Set
                Me.isPrintInvoicePaymentTermField = value
            End Set
        End Property
        
        Public Property IsPrintTrackableDataOnInvoice() As Boolean
            Get
                Return Me.isPrintTrackableDataOnInvoiceField
            End Get
            Set
                Me.isPrintTrackableDataOnInvoiceField = value
            End Set
        End Property
        
        Public Property DueDate() As Date
            Get
                Return Me.dueDateField
            End Get
            Set
                Me.dueDateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The getter hands out the stored array. Replacing an element of it changes this invoice's
        ''' lines directly.
        ''' </summary>
        Public Property InvoiceDetails() As Calritro.View.Common.wsCustomerAPI.InvoiceDetail()
            Get
                Return Me.invoiceDetailsField
            End Get
            Set
                ' The setter keeps the caller's array rather than a copy. Adding a line means
                ' building a longer array and assigning it here, because a fixed-length array
                ' cannot grow in place.
                Me.invoiceDetailsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Picture carries image bytes as base64, like Proof.ProofData, so a large logo adds about a
    ''' third of its size to every message that includes the site.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Site
        Inherits Calritro.View.Common.wsCustomerAPI.ModelBase
        
        ''' <summary>
        ''' SiteCode is stored as given, with no case folding, so codes that differ only in case
        ''' count as different values.
        ''' </summary>
        Private siteCodeField As String
        
        Private nameField As String
        
        Private descriptionField As String
        
        Private externalDescriptionField As String
        
        ''' <summary>
        ''' Country and Region are independent references. Nothing here checks that the region
        ''' belongs to the country.
        ''' </summary>
        Private countryField As Calritro.View.Common.wsCustomerAPI.ReferenceData
        
        Private regionField As Calritro.View.Common.wsCustomerAPI.ReferenceData
        
        Private siteTypeField As Calritro.View.Common.wsCustomerAPI.ReferenceData
        
        ''' <summary>
        ''' Address is held by reference, and the same Address object may also be assigned
        ''' elsewhere, for example as an invoice's address. It is serialized separately in each
        ''' place.
        ''' </summary>
        Private addressField As Calritro.View.Common.wsCustomerAPI.Address
        
        Private phoneField As String
        
        ''' <summary>
        ''' Email and Web are plain strings, and no format check is applied to either.
        ''' </summary>
        Private emailField As String
        
        ''' <summary>
        ''' Booleans default to False and are always written. A Site built in code and sent without
        ''' setting this goes out as inactive.
        ''' </summary>
        Private isActiveField As Boolean
        
        Private faxField As String
        
        ''' <summary>
        ''' The three format references are independent. Setting InvoiceFormat says nothing about
        ''' ReceiptFormat or DespatchNoteFormat, and each is omitted when Nothing.
        ''' </summary>
        Private invoiceFormatField As Calritro.View.Common.wsCustomerAPI.ReferenceData
        
        Private receiptFormatField As Calritro.View.Common.wsCustomerAPI.ReferenceData
        
        Private despatchNoteFormatField As Calritro.View.Common.wsCustomerAPI.ReferenceData
        
        Private vatRegNumberField As String
        
        ''' <summary>
        ''' IsUseSiteLogo and Picture are independent. The bytes are stored and sent even when the
        ''' flag is False.
        ''' </summary>
        Private isUseSiteLogoField As Boolean
        
        ''' <summary>
        ''' Base64 text takes four characters for every three bytes, rounded up. A 60,000-byte logo
        ''' becomes 80,000 characters, and a 100,000-byte one becomes 133,336.
        ''' </summary>
        Private pictureField() As Byte
        
        Private webField As String
        
        ''' <summary>
        ''' NameOnInvoice is stored apart from Name. Nothing falls back to Name when it is Nothing
        ''' or empty.
        ''' </summary>
        Private nameOnInvoiceField As String
        
        Private textOnInvoiceField As String
        
        ''' <summary>
        ''' TextOnInvoice and this flag are independent. The text is kept and sent even when the
        ''' flag is False.
        ''' </summary>
        Private isTextAppearOnInvoiceField As Boolean
        
        ''' <summary>
        ''' Location is a separate ReferenceData and is independent of Address.
        ''' </summary>
        Private locationField As Calritro.View.Common.wsCustomerAPI.ReferenceData
        
        Public Property SiteCode() As String
            Get
                Return Me.siteCodeField
            End Get
            Set
                Me.siteCodeField = value
            End Set
        End Property
        
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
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
        
        Public Property ExternalDescription() As String
            Get
                Return Me.externalDescriptionField
            End Get
            Set
                Me.externalDescriptionField = value
            End Set
        End Property
        
        Public Property Country() As Calritro.View.Common.wsCustomerAPI.ReferenceData
            Get
                Return Me.countryField
            End Get
            Set
                Me.countryField = value
            End Set
        End Property
        
        Public Property Region() As Calritro.View.Common.wsCustomerAPI.ReferenceData
            Get
                Return Me.regionField
            End Get
            Set
                Me.regionField = value
            End Set
        End Property
        
        Public Property SiteType() As Calritro.View.Common.wsCustomerAPI.ReferenceData
            Get
                Return Me.siteTypeField
            End Get
            Set
                Me.siteTypeField = value
            End Set
        End Property
        
        Public Property Address() As Calritro.View.Common.wsCustomerAPI.Address
            Get
                Return Me.addressField
            End Get
            Set
                Me.addressField = value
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
        
        Public Property IsActive() As Boolean
            Get
                Return Me.isActiveField
            End Get
            Set
                Me.isActiveField = value
            End Set
        End Property
        
        Public Property Fax() As String
            Get
                Return Me.faxField
            End Get
            Set
                Me.faxField = value
            End Set
        End Property
        
        Public Property InvoiceFormat() As Calritro.View.Common.wsCustomerAPI.ReferenceData
            Get
                Return Me.invoiceFormatField
            End Get
            Set
                Me.invoiceFormatField = value
            End Set
        End Property
        
        Public Property ReceiptFormat() As Calritro.View.Common.wsCustomerAPI.ReferenceData
            Get
                Return Me.receiptFormatField
            End Get
            Set
                Me.receiptFormatField = value
            End Set
        End Property
        
        Public Property DespatchNoteFormat() As Calritro.View.Common.wsCustomerAPI.ReferenceData
            Get
                Return Me.despatchNoteFormatField
            End Get
            Set
                Me.despatchNoteFormatField = value
            End Set
        End Property
        
        Public Property VatRegNumber() As String
            Get
                Return Me.vatRegNumberField
            End Get
            Set
                Me.vatRegNumberField = value
            End Set
        End Property
        
        Public Property IsUseSiteLogo() As Boolean
            Get
                Return Me.isUseSiteLogoField
            End Get
            Set
                Me.isUseSiteLogoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Property Picture() As Byte()
            Get
                ' The getter returns the stored byte array itself. Writing into it changes this
                ' Site's picture for every later read and send.
                Return Me.pictureField
            End Get
            Set
                Me.pictureField = value
            End Set
        End Property
        
        Public Property Web() As String
            Get
                Return Me.webField
            End Get
            Set
                Me.webField = value
            End Set
        End Property
        
        Public Property NameOnInvoice() As String
            Get
                Return Me.nameOnInvoiceField
            End Get
            Set
                Me.nameOnInvoiceField = value
            End Set
        End Property
        
        Public Property TextOnInvoice() As String
            Get
                Return Me.textOnInvoiceField
            End Get
            Set
                Me.textOnInvoiceField = value
            End Set
        End Property
        
        Public Property IsTextAppearOnInvoice() As Boolean
            Get
                Return Me.isTextAppearOnInvoiceField
            End Get
            Set
                Me.isTextAppearOnInvoiceField = value
            End Set
        End Property
        
        Public Property Location() As Calritro.View.Common.wsCustomerAPI.ReferenceData
            Get
                Return Me.locationField
            End Get
            Set
                Me.locationField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds only Name and Description beyond the ModelBase members. No day count is held here, so
    ''' nothing in this file derives Invoice.DueDate from a term.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class PaymentTerm
        Inherits Calritro.View.Common.wsCustomerAPI.ModelBase
        
        ''' <summary>
        ''' Name and Description are the only values held beyond the base members. Either one is
        ''' omitted from the XML when it is Nothing.
        ''' </summary>
        Private nameField As String
        
        Private descriptionField As String
        
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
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
    ''' Only a start date is held; this type has no end date.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Campaign
        Inherits Calritro.View.Common.wsCustomerAPI.ModelBase
        
        Private nameField As String
        
        ''' <summary>
        ''' StartDate defaults to Date.MinValue. A Campaign built without it is still sent with that
        ''' earliest possible date.
        ''' </summary>
        Private startDateField As Date
        
        ''' <summary>
        ''' CampaignCode is stored exactly as assigned, so codes differing only in case or spacing
        ''' are different strings.
        ''' </summary>
        Private campaignCodeField As String
        
        Private categoryField As Calritro.View.Common.wsCustomerAPI.ReferenceData
        
        ''' <summary>
        ''' Category, Group and Channel are independent references. Nothing here checks that they
        ''' belong together.
        ''' </summary>
        Private groupField As Calritro.View.Common.wsCustomerAPI.ReferenceData
        
        Private channelField As Calritro.View.Common.wsCustomerAPI.ReferenceData
        
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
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
        
        Public Property CampaignCode() As String
            Get
                Return Me.campaignCodeField
            End Get
            Set
                Me.campaignCodeField = value
            End Set
        End Property
        
        Public Property Category() As Calritro.View.Common.wsCustomerAPI.ReferenceData
            Get
                Return Me.categoryField
            End Get
            Set
                Me.categoryField = value
            End Set
        End Property
        
        Public Property Group() As Calritro.View.Common.wsCustomerAPI.ReferenceData
            Get
                Return Me.groupField
            End Get
            Set
                Me.groupField = value
            End Set
        End Property
        
        Public Property Channel() As Calritro.View.Common.wsCustomerAPI.ReferenceData
            Get
                Return Me.channelField
            End Get
            Set
                Me.channelField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Figures are stored as received. TotalInvoicesOutstanding is not computed from
    ''' TotalInvoicesAmount minus TotalInvoicesPaid here, so editing one figure leaves the others as
    ''' they were.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class CustomerHistorySummary
        Inherits Calritro.View.Common.wsCustomerAPI.ModelBase
        
        ''' <summary>
        ''' CustomerName and Reference are separate strings, and neither is derived from the other.
        ''' </summary>
        Private customerNameField As String
        
        Private referenceField As String
        
        Private addressField As Calritro.View.Common.wsCustomerAPI.Address
        
        ''' <summary>
        ''' RegisteredDate holds Date.MinValue until it is set or read from a response that includes
        ''' it.
        ''' </summary>
        Private registeredDateField As Date
        
        Private phoneField As String
        
        Private mobileField As String
        
        Private emailField As String
        
        ''' <summary>
        ''' CreditLimit and AccountBalance are not compared here. A limit of 500.00 with a balance
        ''' of 650.00 is stored and sent without any complaint.
        ''' </summary>
        Private creditLimitField As Decimal
        
        Private accountBalanceField As Decimal
        
        Private cashBackBalanceField As Decimal
        
        ''' <summary>
        ''' CashBackBalance and KitFundBalance are independent figures, and no total in this class
        ''' includes them.
        ''' </summary>
        Private kitFundBalanceField As Decimal
        
        ''' <summary>
        ''' TotalGP is used as it stands, as a bare Decimal total that is not computed from any
        ''' other member.
        ''' </summary>
        Private totalGPField As Decimal
        
        Private totalExpectedCommissionField As Decimal
        
        ''' <summary>
        ''' TotalExpectedCommission and TotalReceivedCommission are stored apart, so any pending
        ''' commission is the caller's own subtraction: 300.00 expected and 120.00 received leaves
        ''' 180.00.
        ''' </summary>
        Private totalReceivedCommissionField As Decimal
        
        ''' <summary>
        ''' Counts are Integer and default to 0. A count that was never set is indistinguishable
        ''' from a customer with none.
        ''' </summary>
        Private noOfSalesField As Integer
        
        ''' <summary>
        ''' These counts are written as xs:int. Under Option Strict, assigning a Long count needs
        ''' CInt, which throws OverflowException above 2,147,483,647.
        ''' </summary>
        Private noOfReturnsAndExchangeField As Integer
        
        Private noOfDefectOrdersField As Integer
        
        Private noOfBuyBacksField As Integer
        
        Private noOfLayawaysField As Integer
        
        ''' <summary>
        ''' Each of these arrays is Nothing when its element is absent and zero-length when it is
        ''' present but empty. Callers check for Nothing before reading Length.
        ''' </summary>
        Private connectionTypesField() As Calritro.View.Common.wsCustomerAPI.ReferenceData
        
        Private activitiesField() As Calritro.View.Common.wsCustomerAPI.ReferenceData
        
        ''' <summary>
        ''' Campaigns holds ReferenceData items, not the Campaign class in this file. Each item is
        ''' written with the ReferenceData layout, and no StartDate or CampaignCode travels with it.
        ''' </summary>
        Private campaignsField() As Calritro.View.Common.wsCustomerAPI.ReferenceData
        
        Private totalInvoicesAmountField As Decimal
        
        Private totalInvoicesPaidField As Decimal
        
        ''' <summary>
        ''' With TotalInvoicesAmount at 1,000.00 and TotalInvoicesPaid at 400.00, this field still
        ''' holds whatever was assigned. The 600.00 difference is not filled in automatically.
        ''' </summary>
        Private totalInvoicesOutstandingField As Decimal
        
        Public Property CustomerName() As String
            Get
                Return Me.customerNameField
            End Get
            Set
                Me.customerNameField = value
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
        
        Public Property Address() As Calritro.View.Common.wsCustomerAPI.Address
            Get
                Return Me.addressField
            End Get
            Set
                Me.addressField = value
            End Set
        End Property
        
        Public Property RegisteredDate() As Date
            Get
                Return Me.registeredDateField
            End Get
            Set
                Me.registeredDateField = value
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
        
        Public Property Mobile() As String
            Get
                Return Me.mobileField
            End Get
            Set
                Me.mobileField = value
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
        
        Public Property CreditLimit() As Decimal
            Get
                Return Me.creditLimitField
            End Get
            Set
                Me.creditLimitField = value
            End Set
        End Property
        
        Public Property AccountBalance() As Decimal
            Get
                Return Me.accountBalanceField
            End Get
            Set
                Me.accountBalanceField = value
            End Set
        End Property
        
        Public Property CashBackBalance() As Decimal
            Get
                Return Me.cashBackBalanceField
            End Get
            Set
                Me.cashBackBalanceField = value
            End Set
        End Property
        
        Public Property KitFundBalance() As Decimal
            Get
                Return Me.kitFundBalanceField
            End Get
            Set
                Me.kitFundBalanceField = value
            End Set
        End Property
        
        Public Property TotalGP() As Decimal
            Get
                Return Me.totalGPField
            End Get
            Set
                Me.totalGPField = value
            End Set
        End Property
        
        Public Property TotalExpectedCommission() As Decimal
            Get
                Return Me.totalExpectedCommissionField
            End Get
            Set
                Me.totalExpectedCommissionField = value
            End Set
        End Property
        
        Public Property TotalReceivedCommission() As Decimal
            Get
                Return Me.totalReceivedCommissionField
            End Get
            Set
                Me.totalReceivedCommissionField = value
            End Set
        End Property
        
        Public Property NoOfSales() As Integer
            Get
                Return Me.noOfSalesField
            End Get
            Set
                Me.noOfSalesField = value
            End Set
        End Property
        
        Public Property NoOfReturnsAndExchange() As Integer
            Get
                Return Me.noOfReturnsAndExchangeField
            End Get
            Set
                Me.noOfReturnsAndExchangeField = value
            End Set
        End Property
        
        Public Property NoOfDefectOrders() As Integer
            Get
                Return Me.noOfDefectOrdersField
            End Get
            Set
                Me.noOfDefectOrdersField = value
            End Set
        End Property
        
        Public Property NoOfBuyBacks() As Integer
            Get
                Return Me.noOfBuyBacksField
            End Get
            Set
                Me.noOfBuyBacksField = value
            End Set
        End Property
        
        Public Property NoOfLayaways() As Integer
            Get
                Return Me.noOfLayawaysField
            End Get
            Set
                Me.noOfLayawaysField = value
            End Set
        End Property
        
        Public Property ConnectionTypes() As Calritro.View.Common.wsCustomerAPI.ReferenceData()
            Get
                Return Me.connectionTypesField
            End Get
            Set
                Me.connectionTypesField = value
            End Set
        End Property
        
        Public Property Activities() As Calritro.View.Common.wsCustomerAPI.ReferenceData()
            Get
                Return Me.activitiesField
            End Get
            Set
                Me.activitiesField = value
            End Set
        End Property
        
        Public Property Campaigns() As Calritro.View.Common.wsCustomerAPI.ReferenceData()
            Get
                Return Me.campaignsField
            End Get
            Set
                Me.campaignsField = value
            End Set
        End Property
        
        Public Property TotalInvoicesAmount() As Decimal
            Get
                Return Me.totalInvoicesAmountField
            End Get
            Set
                Me.totalInvoicesAmountField = value
            End Set
        End Property
        
        Public Property TotalInvoicesPaid() As Decimal
            Get
                Return Me.totalInvoicesPaidField
            End Get
            Set
                Me.totalInvoicesPaidField = value
            End Set
        End Property
        
        Public Property TotalInvoicesOutstanding() As Decimal
            Get
                Return Me.totalInvoicesOutstandingField
            End Get
            Set
                Me.totalInvoicesOutstandingField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' LastSalesDate is a non-nullable Date, so it always holds a value, even when
    ''' NoOfPreviousSales is 0. Check the count before showing the date.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class CustomerSalesHistory
        Inherits Calritro.View.Common.wsCustomerAPI.ModelBase
        
        ''' <summary>
        ''' Dates and counts here have defaults of Date.MinValue and 0, and both are always written.
        ''' </summary>
        Private lastSalesDateField As Date
        
        ''' <summary>
        ''' NoOfPreviousSales is an Integer count written as xs:int. Nothing keeps it consistent
        ''' with LastSalesDate.
        ''' </summary>
        Private noOfPreviousSalesField As Integer
        
        Public Property LastSalesDate() As Date
            Get
                Return Me.lastSalesDateField
            End Get
            Set
                Me.lastSalesDateField = value
            End Set
        End Property
        
        Public Property NoOfPreviousSales() As Integer
            Get
                Return Me.noOfPreviousSalesField
            End Get
            Set
                Me.noOfPreviousSalesField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Name and Description are strings that may be Nothing when absent from a response.
    ''' CustomerTypeID is 0 when unset.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ContactCategory
        Inherits Calritro.View.Common.wsCustomerAPI.ModelBase
        
        Private customerTypeIDField As Integer
        
        ''' <summary>
        ''' Name and Description accept any text, including empty strings, which are written as
        ''' empty elements rather than omitted.
        ''' </summary>
        Private nameField As String
        
        Private descriptionField As String
        
        ''' <summary>
        ''' This is Integer, unlike the Long IDs in PaymentVoucher and PaymentAllocation. Under
        ''' Option Strict, copying a Long in needs CInt, which throws OverflowException above
        ''' 2,147,483,647.
        ''' </summary>
        Public Property CustomerTypeID() As Integer
            Get
                Return Me.customerTypeIDField
            End Get
            Set
                Me.customerTypeIDField = value
            End Set
        End Property
        
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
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
    ''' Each balance is stored separately. OutstandingAmount is not summed here from
    ''' OutstandingInvoices, OutstandingCreditNotes or the unallocated amounts, and this class
    ''' enforces no sign on any of them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class CustomerCreditDetails
        Inherits Calritro.View.Common.wsCustomerAPI.ModelBase
        
        ''' <summary>
        ''' Every balance in this class is a Decimal that is always written, so an unset figure goes
        ''' out as 0.
        ''' </summary>
        Private creditLimitField As Decimal
        
        ''' <summary>
        ''' With OutstandingInvoices at 800.00 and OutstandingCreditNotes at 150.00,
        ''' OutstandingAmount keeps its own assigned value. It does not become 650.00 or any other
        ''' sum on its own.
        ''' </summary>
        Private outstandingAmountField As Decimal
        
        Private currentCommissionField As Decimal
        
        ''' <summary>
        ''' CurrentCommission and InvoicedCommission are separate values. Changing one leaves the
        ''' other as it was.
        ''' </summary>
        Private invoicedCommissionField As Decimal
        
        Private outstandingPurchasesField As Decimal
        
        Private outstandingInvoicesField As Decimal
        
        Private outstandingCreditNotesField As Decimal
        
        Private unallocatedPaymentsField As Decimal
        
        ''' <summary>
        ''' UnallocatedPayments, UnallocatedRefunds and UnallocatedAdjustment are separate figures,
        ''' and none of them is netted against another here.
        ''' </summary>
        Private unallocatedRefundsField As Decimal
        
        Private unallocatedAdjustmentField As Decimal
        
        ''' <summary>
        ''' 0 is both the default and a possible real limit. This type cannot express that no limit
        ''' was set.
        ''' </summary>
        Public Property CreditLimit() As Decimal
            Get
                Return Me.creditLimitField
            End Get
            Set
                Me.creditLimitField = value
            End Set
        End Property
        
        Public Property OutstandingAmount() As Decimal
            Get
                Return Me.outstandingAmountField
            End Get
            Set
                Me.outstandingAmountField = value
            End Set
        End Property
        
        Public Property CurrentCommission() As Decimal
            Get
                Return Me.currentCommissionField
            End Get
            Set
                Me.currentCommissionField = value
            End Set
        End Property
        
        Public Property InvoicedCommission() As Decimal
            Get
                Return Me.invoicedCommissionField
            End Get
            Set
                Me.invoicedCommissionField = value
            End Set
        End Property
        
        Public Property OutstandingPurchases() As Decimal
            Get
                Return Me.outstandingPurchasesField
            End Get
            Set
                Me.outstandingPurchasesField = value
            End Set
        End Property
        
        Public Property OutstandingInvoices() As Decimal
            Get
                Return Me.outstandingInvoicesField
            End Get
            Set
                Me.outstandingInvoicesField = value
            End Set
        End Property
        
        Public Property OutstandingCreditNotes() As Decimal
            Get
                Return Me.outstandingCreditNotesField
            End Get
            Set
                Me.outstandingCreditNotesField = value
            End Set
        End Property
        
        Public Property UnallocatedPayments() As Decimal
            Get
                Return Me.unallocatedPaymentsField
            End Get
            Set
                Me.unallocatedPaymentsField = value
            End Set
        End Property
        
        Public Property UnallocatedRefunds() As Decimal
            Get
                Return Me.unallocatedRefundsField
            End Get
            Set
                Me.unallocatedRefundsField = value
            End Set
        End Property
        
        Public Property UnallocatedAdjustment() As Decimal
            Get
                Return Me.unallocatedAdjustmentField
            End Get
            Set
                ' Like every setter in this file, this one stores the value as given. A negative
                ' adjustment is kept and sent unchanged.
                Me.unallocatedAdjustmentField = value
            End Set
        End Property
    End Class
    
End Namespace
