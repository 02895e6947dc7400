' Defines plain data classes for card checks, invoices, sites, payment terms, despatches, supplier
' returns and company settings, each exchanged as XML. Every class is a set of private fields, and
' each field is exposed through a public read/write property whose getter returns it and whose
' setter stores the value as given, with no validation and no derived values. XmlSerializer reads
' and writes these properties as child elements in the namespace set by each class's
' XmlTypeAttribute. Where a property has a class type, it nests that object, so an Invoice carries
' a Site, a Despatch, a PaymentTerm and a Company, and a Despatch carries a SupplierReturn. No
' state is shared between instances and no call order is required: properties may be set in any
' order before serialization.
Option Strict On
Option Explicit On


Namespace wsRepairOrderAPI
    
    ''' <summary>
    ''' This attribute set is repeated on every class below. SerializableAttribute lets runtime
    ''' formatters copy the private fields. DebuggerStepThroughAttribute makes the debugger step
    ''' over the trivial accessors instead of stopping in them. DesignerCategoryAttribute("code")
    ''' makes the IDE open the file as code rather than in a designer. XmlTypeAttribute places the
    ''' XML type in the given namespace, so incoming elements must carry that namespace to bind.
    ''' Because the class inherits ModelBase, XmlSerializer writes the base class's public members
    ''' ahead of the ones declared here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class AddressVerification
        Inherits ModelBase
        
        ''' <summary>
        ''' Each field holds the only copy of its property's value; nothing else in the class reads
        ''' or changes it, so the property accessors are the single path in and out.
        ''' </summary>
        Private referenceField As String
        
        ''' <summary>
        ''' The card number is held as text, so digits, spaces and leading zeros survive exactly as
        ''' set; no length or checksum test runs here, and a value of Nothing is simply left out of
        ''' the XML.
        ''' </summary>
        Private cardNumberField As String
        
        ''' <summary>
        ''' A Date field starts at Date.MinValue. Nothing marks it optional, so XmlSerializer still
        ''' writes that value when the caller never set it, and a reader cannot tell an unset field
        ''' from one explicitly set to that value.
        ''' </summary>
        Private cardValidFromField As Date
        
        ''' <summary>
        ''' Nothing requires CardValidTo to be later than CardValidFrom; both are stored
        ''' independently, so a pair set the wrong way round still serializes without complaint.
        ''' </summary>
        Private cardValidToField As Date
        
        ''' <summary>
        ''' Kept as String, so an issue number given as 01 stays two characters; an Integer field
        ''' would have turned it into 1.
        ''' </summary>
        Private issueNumberField As String
        
        ''' <summary>
        ''' The getter returns exactly what the setter stored, and XmlSerializer writes it as
        ''' ordinary element text like any other String property.
        ''' </summary>
        Private securityCodeField As String
        
        ''' <summary>
        ''' ReferenceData is a reference type, so this field is Nothing until assigned;
        ''' XmlSerializer then omits the element, and after deserialization callers must test for
        ''' Nothing before reading its members.
        ''' </summary>
        Private cv2AvsCheckResultTypeField As ReferenceData
        
        ''' <summary>
        ''' Stored verbatim, with no trimming or case change, so two post codes that differ only in
        ''' spacing or letter case are kept as different values.
        ''' </summary>
        Private postCodeField As String
        
        ''' <summary>
        ''' CardType and Cv2AvsCheckResultType are separate references. Assigning the same object to
        ''' both makes XmlSerializer write it twice, and reading the XML back yields two unrelated
        ''' objects.
        ''' </summary>
        Private cardTypeField As ReferenceData
        
        ''' <summary>
        ''' Every property in this file has this shape: the getter returns the backing field and the
        ''' setter assigns it directly, raising no event. Because both accessors are public,
        ''' XmlSerializer includes the property; making either accessor non-public would drop it
        ''' from the XML.
        ''' </summary>
        Public Property Reference() As String
            Get
                Return Me.referenceField
            End Get
            Set(value As String)
                Me.referenceField = value
            End Set
        End Property
        
        Public Property CardNumber() As String
            Get
                Return Me.cardNumberField
            End Get
            Set(value As String)
                Me.cardNumberField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlSerializer writes Date values as xs:dateTime text including the time of day, so a
        ''' valid-from set to a bare day still goes out with a midnight time part.
        ''' </summary>
        Public Property CardValidFrom() As Date
            Get
                Return Me.cardValidFromField
            End Get
            Set(value As Date)
                Me.cardValidFromField = value
            End Set
        End Property
        
        Public Property CardValidTo() As Date
            Get
                Return Me.cardValidToField
            End Get
            Set(value As Date)
                Me.cardValidToField = value
            End Set
        End Property
        
        Public Property IssueNumber() As String
            Get
                Return Me.issueNumberField
            End Get
            Set(value As String)
                Me.issueNumberField = value
            End Set
        End Property
        
        Public Property SecurityCode() As String
            Get
                Return Me.securityCodeField
            End Get
            Set(value As String)
                Me.securityCodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A stored value only: nothing in this class computes or checks it, so it holds whatever
        ''' the caller or the incoming XML supplied.
        ''' </summary>
        Public Property Cv2AvsCheckResultType() As ReferenceData
            Get
                Return Me.cv2AvsCheckResultTypeField
            End Get
            Set(value As ReferenceData)
                Me.cv2AvsCheckResultTypeField = value
            End Set
        End Property
        
        Public Property PostCode() As String
            Get
                Return Me.postCodeField
            End Get
            Set(value As String)
                Me.postCodeField = value
            End Set
        End Property
        
        Public Property CardType() As ReferenceData
            Get
                Return Me.cardTypeField
            End Get
            Set(value As ReferenceData)
                Me.cardTypeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Invoice is the widest class in the file and reaches most of the others: Site, PaymentTerm,
    ''' Despatch and Company here, plus types declared elsewhere. XmlSerializer writes that whole
    ''' graph as nested elements, so one serialized invoice can contain its site's Picture bytes and
    ''' its company's Logo bytes as base64 text.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Invoice
        Inherits ModelBase
        
        ''' <summary>
        ''' Free text with no uniqueness check here; two Invoice objects may carry the same
        ''' reference.
        ''' </summary>
        Private invoiceReferenceField As String
        
        Private invoiceDateField As Date
        
        ''' <summary>
        ''' An object reference: when serialized, all of the Site's properties, including its
        ''' Picture, are nested under this element.
        ''' </summary>
        Private invoiceSiteField As Site
        
        Private saleOrderField As SaleOrder
        
        Private customerField As Customer
        
        ''' <summary>
        ''' InvoiceAddress and DeliveryAddress are independent references. If both hold the same
        ''' Address object, the XML carries two copies, and after reading back the two properties
        ''' hold separate objects, so editing one no longer changes the other.
        ''' </summary>
        Private invoiceAddressField As Address
        
        Private deliveryAddressField As Address
        
        Private contactPersonField As String
        
        Private noteField As String
        
        ''' <summary>
        ''' Held as a String rather than System.Guid, so no format check runs and any text,
        ''' including Nothing, is accepted.
        ''' </summary>
        Private gUIDField As String
        
        Private currencyField As ReferenceData
        
        ''' <summary>
        ''' The PaymentTerm class below holds only a name and a description, with no day count, so
        ''' nothing in this file can derive DueDate from it.
        ''' </summary>
        Private paymentTermField As PaymentTerm
        
        ''' <summary>
        ''' The amount fields are stored separately and never recomputed. Setting InvoiceAmount to
        ''' 100 and InvoiceTax to 20 leaves InvoiceTotal at 0 until it is assigned too, and it
        ''' serializes as 0.
        ''' </summary>
        Private invoiceAmountField As Decimal
        
        Private invoiceDiscountField As Decimal
        
        Private invoiceTaxField As Decimal
        
        Private invoiceTotalField As Decimal
        
        ''' <summary>
        ''' Not compared with InvoiceTotal anywhere in this class, so a paid amount above the total
        ''' is stored as given.
        ''' </summary>
        Private paidAmountField As Decimal
        
        ''' <summary>
        ''' CardProcessingFee and ShippingFee are not folded into InvoiceTotal here; a fee of 5
        ''' leaves the total unchanged unless the caller adds it.
        ''' </summary>
        Private cardProcessingFeeField As Decimal
        
        Private shippingFeeField As Decimal
        
        ''' <summary>
        ''' InvoiceStatus and InvoicePostingStatus are separate ReferenceData values; changing one
        ''' leaves the other untouched.
        ''' </summary>
        Private invoiceStatusField As ReferenceData
        
        ''' <summary>
        ''' Like every Date field here, this serializes as Date.MinValue when never set, because no
        ''' companion flag tells XmlSerializer to skip it.
        ''' </summary>
        Private gPEffectiveDateField As Date
        
        ''' <summary>
        ''' A Despatch carries its own SaleOrder reference. If the same SaleOrder object is also set
        ''' on this invoice, the XML holds two copies and deserialization yields two distinct
        ''' SaleOrder instances.
        ''' </summary>
        Private despatchField As Despatch
        
        Private channel2Field As ReferenceData
        
        Private employeeField As ReferenceData
        
        ''' <summary>
        ''' Boolean fields default to False and are always written, so an untouched flag reads back
        ''' as an explicit False.
        ''' </summary>
        Private isNotConsiderForGPField As Boolean
        
        Private invoicePostingStatusField As ReferenceData
        
        Private postingErrorField As String
        
        ''' <summary>
        ''' PostingDate is stored independently of InvoicePostingStatus; setting a status does not
        ''' stamp this date.
        ''' </summary>
        Private postingDateField As Date
        
        ''' <summary>
        ''' IsExportedToGFK and ExportedDate are not kept in step: setting the flag to True leaves
        ''' ExportedDate at Date.MinValue unless it is assigned as well.
        ''' </summary>
        Private isExportedToGFKField As Boolean
        
        Private exportedDateField As Date
        
        Private isCashBackRedemptionInvoiceField As Boolean
        
        Private isPrintedField As Boolean
        
        ''' <summary>
        ''' ExchangeRate defaults to 0 and drives nothing. The foreign-currency fields below are
        ''' stored, not derived, so ExchangeRate 1.5 with InvoiceTotal 200 still leaves
        ''' TotalinForiegnCurrency at 0 unless the caller sets it to 300.
        ''' </summary>
        Private exchangeRateField As Decimal
        
        ''' <summary>
        ''' bMergedInvoice and IsMergedInvoice are two unrelated Boolean fields, each with its own
        ''' XML element; setting one leaves the other at its previous value.
        ''' </summary>
        Private bMergedInvoiceField As Boolean
        
        ''' <summary>
        ''' A plain Decimal with no range check; nothing here applies it to InvoiceTax or checks it
        ''' against DealerTaxGroup.
        ''' </summary>
        Private dealerTaxRateField As Decimal
        
        Private dealerTaxGroupField As ReferenceData
        
        Private totalinForiegnCurrencyField As Decimal
        
        Private invoiceTaxinForiegnCurrencyField As Decimal
        
        Private invoiceAmountinForiegnCurrencyField As Decimal
        
        Private invoiceDiscountinForiegnCurrencyField As Decimal
        
        ''' <summary>
        ''' The restocking fee exists only in this foreign-currency form; there is no home-currency
        ''' restocking field in this class to convert it from.
        ''' </summary>
        Private invoiceRestockingFeeinForiegnCurrencyField As Decimal
        
        Private isImportedFromFulfilmentSaleField As Boolean
        
        ''' <summary>
        ''' Nests the whole Company object, including its Logo bytes and all its settings, each time
        ''' an invoice is serialized.
        ''' </summary>
        Private companyField As Company
        
        Private consigneeField As String
        
        Private isMergedInvoiceField As Boolean
        
        Private fulFilOrderReferenceField As String
        
        ''' <summary>
        ''' The two Format4 addresses are separate from Company.CompanyAddress and
        ''' InvoiceSite.Address; nothing copies between them, so they stay Nothing unless assigned
        ''' directly.
        ''' </summary>
        Private companyAddressForFormat4Field As Address
        
        Private siteAddressForFormat4Field As Address
        
        ''' <summary>
        ''' Stored print options only; nothing in this class reads them.
        ''' </summary>
        Private isPrintInvoicePaymentTermField As Boolean
        
        Private isPrintTrackableDataOnInvoiceField As Boolean
        
        ''' <summary>
        ''' Not derived from InvoiceDate or PaymentTerm; an unset due date serializes as
        ''' Date.MinValue.
        ''' </summary>
        Private dueDateField As Date
        
        ''' <summary>
        ''' The array starts as Nothing, not as an empty array, so code that loops over
        ''' InvoiceDetails must check for Nothing first.
        ''' </summary>
        Private invoiceDetailsField() As InvoiceDetail
        
        Public Property InvoiceReference() As String
            Get
                Return Me.invoiceReferenceField
            End Get
            Set(value As String)
                Me.invoiceReferenceField = value
            End Set
        End Property
        
        Public Property InvoiceDate() As Date
            Get
                Return Me.invoiceDateField
            End Get
            Set(value As Date)
                Me.invoiceDateField = value
            End Set
        End Property
        
        Public Property InvoiceSite() As Site
            Get
                Return Me.invoiceSiteField
            End Get
            Set(value As Site)
                Me.invoiceSiteField = value
            End Set
        End Property
        
        Public Property SaleOrder() As SaleOrder
            Get
                Return Me.saleOrderField
            End Get
            Set(value As SaleOrder)
                Me.saleOrderField = value
            End Set
        End Property
        
        Public Property Customer() As Customer
            Get
                Return Me.customerField
            End Get
            Set(value As Customer)
                Me.customerField = value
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
        
        Public Property ContactPerson() As String
            Get
                Return Me.contactPersonField
            End Get
            Set(value As String)
                Me.contactPersonField = value
            End Set
        End Property
        
        Public Property Note() As String
            Get
                Return Me.noteField
            End Get
            Set(value As String)
                Me.noteField = value
            End Set
        End Property
        
        Public Property GUID() As String
            Get
                Return Me.gUIDField
            End Get
            Set(value As String)
                Me.gUIDField = value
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
        
        Public Property PaymentTerm() As PaymentTerm
            Get
                Return Me.paymentTermField
            End Get
            Set(value As PaymentTerm)
                Me.paymentTermField = value
            End Set
        End Property
        
        Public Property InvoiceAmount() As Decimal
            Get
                Return Me.invoiceAmountField
            End Get
            Set(value As Decimal)
                Me.invoiceAmountField = value
            End Set
        End Property
        
        Public Property InvoiceDiscount() As Decimal
            Get
                Return Me.invoiceDiscountField
            End Get
            Set(value As Decimal)
                Me.invoiceDiscountField = value
            End Set
        End Property
        
        Public Property InvoiceTax() As Decimal
            Get
                Return Me.invoiceTaxField
            End Get
            Set(value As Decimal)
                Me.invoiceTaxField = value
            End Set
        End Property
        
        Public Property InvoiceTotal() As Decimal
            Get
                Return Me.invoiceTotalField
            End Get
            Set(value As Decimal)
                Me.invoiceTotalField = value
            End Set
        End Property
        
        Public Property PaidAmount() As Decimal
            Get
                Return Me.paidAmountField
            End Get
            Set(value As Decimal)
                Me.paidAmountField = value
            End Set
        End Property
        
        Public Property CardProcessingFee() As Decimal
            Get
                Return Me.cardProcessingFeeField
            End Get
            Set(value As Decimal)
                Me.cardProcessingFeeField = value
            End Set
        End Property
        
        Public Property ShippingFee() As Decimal
            Get
                Return Me.shippingFeeField
            End Get
            Set(value As Decimal)
                Me.shippingFeeField = value
            End Set
        End Property
        
        Public Property InvoiceStatus() As ReferenceData
            Get
                Return Me.invoiceStatusField
            End Get
            Set(value As ReferenceData)
                Me.invoiceStatusField = value
            End Set
        End Property
        
        Public Property GPEffectiveDate() As Date
            Get
                Return Me.gPEffectiveDateField
            End Get
            Set(value As Date)
                Me.gPEffectiveDateField = value
            End Set
        End Property
        
        Public Property Despatch() As Despatch
            Get
                Return Me.despatchField
            End Get
            Set(value As Despatch)
                Me.despatchField = value
            End Set
        End Property
        
        Public Property Channel2() As ReferenceData
            Get
                Return Me.channel2Field
            End Get
            Set(value As ReferenceData)
                Me.channel2Field = value
            End Set
        End Property
        
        Public Property Employee() As ReferenceData
            Get
                Return Me.employeeField
            End Get
            Set(value As ReferenceData)
                Me.employeeField = value
            End Set
        End Property
        
        Public Property IsNotConsiderForGP() As Boolean
            Get
                Return Me.isNotConsiderForGPField
            End Get
            Set(value As Boolean)
                Me.isNotConsiderForGPField = value
            End Set
        End Property
        
        Public Property InvoicePostingStatus() As ReferenceData
            Get
                Return Me.invoicePostingStatusField
            End Get
            Set(value As ReferenceData)
                Me.invoicePostingStatusField = value
            End Set
        End Property
        
        Public Property PostingError() As String
            Get
                Return Me.postingErrorField
            End Get
            Set(value As String)
                Me.postingErrorField = value
            End Set
        End Property
        
        Public Property PostingDate() As Date
            Get
                Return Me.postingDateField
            End Get
            Set(value As Date)
                Me.postingDateField = value
            End Set
        End Property
        
        Public Property IsExportedToGFK() As Boolean
            Get
                Return Me.isExportedToGFKField
            End Get
            Set(value As Boolean)
                Me.isExportedToGFKField = value
            End Set
        End Property
        
        Public Property ExportedDate() As Date
            Get
                Return Me.exportedDateField
            End Get
            Set(value As Date)
                Me.exportedDateField = value
            End Set
        End Property
        
        Public Property IsCashBackRedemptionInvoice() As Boolean
            Get
                Return Me.isCashBackRedemptionInvoiceField
            End Get
            Set(value As Boolean)
                Me.isCashBackRedemptionInvoiceField = value
            End Set
        End Property
        
        Public Property IsPrinted() As Boolean
            Get
                Return Me.isPrintedField
            End Get
            Set(value As Boolean)
                Me.isPrintedField = value
            End Set
        End Property
        
        Public Property ExchangeRate() As Decimal
            Get
                Return Me.exchangeRateField
            End Get
            Set(value As Decimal)
                Me.exchangeRateField = value
            End Set
        End Property
        
        Public Property bMergedInvoice() As Boolean
            Get
                Return Me.bMergedInvoiceField
            End Get
            Set(value As Boolean)
                Me.bMergedInvoiceField = value
            End Set
        End Property
        
        Public Property DealerTaxRate() As Decimal
            Get
                Return Me.dealerTaxRateField
            End Get
            Set(value As Decimal)
                Me.dealerTaxRateField = value
            End Set
        End Property
        
        Public Property DealerTaxGroup() As ReferenceData
            Get
                Return Me.dealerTaxGroupField
            End Get
            Set(value As ReferenceData)
                Me.dealerTaxGroupField = value
            End Set
        End Property
        
        Public Property TotalinForiegnCurrency() As Decimal
            Get
                Return Me.totalinForiegnCurrencyField
            End Get
            Set(value As Decimal)
                Me.totalinForiegnCurrencyField = value
            End Set
        End Property
        
        Public Property InvoiceTaxinForiegnCurrency() As Decimal
            Get
                Return Me.invoiceTaxinForiegnCurrencyField
            End Get
            Set(value As Decimal)
                Me.invoiceTaxinForiegnCurrencyField = value
            End Set
        End Property
        
        Public Property InvoiceAmountinForiegnCurrency() As Decimal
            Get
                Return Me.invoiceAmountinForiegnCurrencyField
            End Get
            Set(value As Decimal)
                Me.invoiceAmountinForiegnCurrencyField = value
            End Set
        End Property
        
        Public Property InvoiceDiscountinForiegnCurrency() As Decimal
            Get
                Return Me.invoiceDiscountinForiegnCurrencyField
            End Get
            Set(value As Decimal)
                Me.invoiceDiscountinForiegnCurrencyField = value
            End Set
        End Property
        
        Public Property InvoiceRestockingFeeinForiegnCurrency() As Decimal
            Get
                Return Me.invoiceRestockingFeeinForiegnCurrencyField
            End Get
            Set(value As Decimal)
                Me.invoiceRestockingFeeinForiegnCurrencyField = value
            End Set
        End Property
        
        Public Property IsImportedFromFulfilmentSale() As Boolean
            Get
                Return Me.isImportedFromFulfilmentSaleField
            End Get
            Set(value As Boolean)
                Me.isImportedFromFulfilmentSaleField = value
            End Set
        End Property
        
        Public Property Company() As Company
            Get
                Return Me.companyField
            End Get
            Set(value As Company)
                Me.companyField = value
            End Set
        End Property
        
        Public Property Consignee() As String
            Get
                Return Me.consigneeField
            End Get
            Set(value As String)
                Me.consigneeField = value
            End Set
        End Property
        
        Public Property IsMergedInvoice() As Boolean
            Get
                Return Me.isMergedInvoiceField
            End Get
            Set(value As Boolean)
                Me.isMergedInvoiceField = value
            End Set
        End Property
        
        Public Property FulFilOrderReference() As String
            Get
                Return Me.fulFilOrderReferenceField
            End Get
            Set(value As String)
                Me.fulFilOrderReferenceField = value
            End Set
        End Property
        
        Public Property CompanyAddressForFormat4() As Address
            Get
                Return Me.companyAddressForFormat4Field
            End Get
            Set(value As Address)
                Me.companyAddressForFormat4Field = value
            End Set
        End Property
        
        Public Property SiteAddressForFormat4() As Address
            Get
                Return Me.siteAddressForFormat4Field
            End Get
            Set(value As Address)
                Me.siteAddressForFormat4Field = value
            End Set
        End Property
        
        Public Property IsPrintInvoicePaymentTerm() As Boolean
            Get
                Return Me.isPrintInvoicePaymentTermField
            End Get
            Set(value As Boolean)
                Me.isPrintInvoicePaymentTermField = value
            End Set
        End Property
        
        Public Property IsPrintTrackableDataOnInvoice() As Boolean
            Get
                Return Me.isPrintTrackableDataOnInvoiceField
            End Get
            Set(value As Boolean)
                Me.isPrintTrackableDataOnInvoiceField = value
            End Set
        End Property
        
        Public Property DueDate() As Date
            Get
                Return Me.dueDateField
            End Get
            Set(value As Date)
                Me.dueDateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlSerializer writes the array as an InvoiceDetails element wrapping one child element
        ''' per item; if that wrapper is absent when reading, the property stays Nothing. The getter
        ''' hands out the stored array itself, so changing an item through it changes this invoice's
        ''' data.
        ''' </summary>
        Public Property InvoiceDetails() As InvoiceDetail()
            Get
                Return Me.invoiceDetailsField
            End Get
            Set(value As InvoiceDetail())
                Me.invoiceDetailsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Site holds only stored values, one of them the Picture byte array, which is carried along
    ''' wherever a Site is nested, as in Invoice.InvoiceSite.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Site
        Inherits ModelBase
        
        ''' <summary>
        ''' Free text with no uniqueness check here.
        ''' </summary>
        Private siteCodeField As String
        
        Private nameField As String
        
        Private descriptionField As String
        
        Private externalDescriptionField As String
        
        ''' <summary>
        ''' Country and Region are independent; nothing checks that the region belongs to the
        ''' country.
        ''' </summary>
        Private countryField As ReferenceData
        
        Private regionField As ReferenceData
        
        Private siteTypeField As ReferenceData
        
        ''' <summary>
        ''' Nested as a full Address element when serialized; Nothing omits it.
        ''' </summary>
        Private addressField As Address
        
        Private phoneField As String
        
        Private emailField As String
        
        ''' <summary>
        ''' Defaults to False, so a newly created Site reads as inactive until the caller sets this
        ''' flag.
        ''' </summary>
        Private isActiveField As Boolean
        
        Private faxField As String
        
        ''' <summary>
        ''' InvoiceFormat, ReceiptFormat and DespatchNoteFormat are stored choices only; nothing in
        ''' this class acts on them.
        ''' </summary>
        Private invoiceFormatField As ReferenceData
        
        Private receiptFormatField As ReferenceData
        
        Private despatchNoteFormatField As ReferenceData
        
        Private vatRegNumberField As String
        
        ''' <summary>
        ''' IsUseSiteLogo and Picture are independent: the flag can be True while Picture is
        ''' Nothing, so a caller that reads both must handle that pairing.
        ''' </summary>
        Private isUseSiteLogoField As Boolean
        
        ''' <summary>
        ''' Starts as Nothing; serialized as base64 text through the attribute on the Picture
        ''' property.
        ''' </summary>
        Private pictureField() As Byte
        
        Private webField As String
        
        Private nameOnInvoiceField As String
        
        Private textOnInvoiceField As String
        
        ''' <summary>
        ''' TextOnInvoice and IsTextAppearOnInvoice are stored separately; turning the flag off does
        ''' not clear the text, and setting text does not turn the flag on.
        ''' </summary>
        Private isTextAppearOnInvoiceField As Boolean
        
        Private locationField As ReferenceData
        
        Public Property SiteCode() As String
            Get
                Return Me.siteCodeField
            End Get
            Set(value As String)
                Me.siteCodeField = value
            End Set
        End Property
        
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
        
        Public Property ExternalDescription() As String
            Get
                Return Me.externalDescriptionField
            End Get
            Set(value As String)
                Me.externalDescriptionField = value
            End Set
        End Property
        
        Public Property Country() As ReferenceData
            Get
                Return Me.countryField
            End Get
            Set(value As ReferenceData)
                Me.countryField = value
            End Set
        End Property
        
        Public Property Region() As ReferenceData
            Get
                Return Me.regionField
            End Get
            Set(value As ReferenceData)
                Me.regionField = value
            End Set
        End Property
        
        Public Property SiteType() As ReferenceData
            Get
                Return Me.siteTypeField
            End Get
            Set(value As ReferenceData)
                Me.siteTypeField = value
            End Set
        End Property
        
        Public Property Address() As Address
            Get
                Return Me.addressField
            End Get
            Set(value As Address)
                Me.addressField = value
            End Set
        End Property
        
        Public Property Phone() As String
            Get
                Return Me.phoneField
            End Get
            Set(value As String)
                Me.phoneField = value
            End Set
        End Property
        
        Public Property Email() As String
            Get
                Return Me.emailField
            End Get
            Set(value As String)
                Me.emailField = value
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
        
        Public Property Fax() As String
            Get
                Return Me.faxField
            End Get
            Set(value As String)
                Me.faxField = value
            End Set
        End Property
        
        Public Property InvoiceFormat() As ReferenceData
            Get
                Return Me.invoiceFormatField
            End Get
            Set(value As ReferenceData)
                Me.invoiceFormatField = value
            End Set
        End Property
        
        Public Property ReceiptFormat() As ReferenceData
            Get
                Return Me.receiptFormatField
            End Get
            Set(value As ReferenceData)
                Me.receiptFormatField = value
            End Set
        End Property
        
        Public Property DespatchNoteFormat() As ReferenceData
            Get
                Return Me.despatchNoteFormatField
            End Get
            Set(value As ReferenceData)
                Me.despatchNoteFormatField = value
            End Set
        End Property
        
        Public Property VatRegNumber() As String
            Get
                Return Me.vatRegNumberField
            End Get
            Set(value As String)
                Me.vatRegNumberField = value
            End Set
        End Property
        
        Public Property IsUseSiteLogo() As Boolean
            Get
                Return Me.isUseSiteLogoField
            End Get
            Set(value As Boolean)
                Me.isUseSiteLogoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' base64Binary makes XmlSerializer write the bytes as base64 text, which grows their size
        ''' by about a third: a 3,000-byte picture becomes 4,000 characters of XML. An array of
        ''' Nothing is left out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Property Picture() As Byte()
            Get
                Return Me.pictureField
            End Get
            Set(value As Byte())
                Me.pictureField = value
            End Set
        End Property
        
        Public Property Web() As String
            Get
                Return Me.webField
            End Get
            Set(value As String)
                Me.webField = value
            End Set
        End Property
        
        Public Property NameOnInvoice() As String
            Get
                Return Me.nameOnInvoiceField
            End Get
            Set(value As String)
                Me.nameOnInvoiceField = value
            End Set
        End Property
        
        Public Property TextOnInvoice() As String
            Get
                Return Me.textOnInvoiceField
            End Get
            Set(value As String)
                Me.textOnInvoiceField = value
            End Set
        End Property
        
        Public Property IsTextAppearOnInvoice() As Boolean
            Get
                Return Me.isTextAppearOnInvoiceField
            End Get
            Set(value As Boolean)
                Me.isTextAppearOnInvoiceField = value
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
    ''' Holds only a name and a description, with no numeric term.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class PaymentTerm
        Inherits ModelBase
        
        Private nameField As String
        
        Private descriptionField As String
        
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
    End Class
    
    ''' <summary>
    ''' Despatch links a SaleOrder, its line details and an optional SupplierReturn, together with
    ''' its own totals and status flags.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Despatch
        Inherits ModelBase
        
        Private referenceField As String
        
        Private saleOrderField As SaleOrder
        
        ''' <summary>
        ''' DespatchedDate and CustomerReceivedDate are unrelated stores; nothing checks that
        ''' receipt comes after despatch.
        ''' </summary>
        Private despatchedDateField As Date
        
        Private deliveryInfoField As DeliveryInfo
        
        Private commentField As String
        
        Private sendingSiteField As ReferenceData
        
        Private customerReceivedDateField As Date
        
        ''' <summary>
        ''' A plain Decimal; no unit conversion or lower bound is applied, so a negative weight is
        ''' stored as given.
        ''' </summary>
        Private weightInKiloGramField As Decimal
        
        Private customerDeliveryStatusField As ReferenceData
        
        ''' <summary>
        ''' Starts as Nothing; TotalAmount, TotalTaxAmount and TotalDiscount are not summed from
        ''' these lines anywhere in this class.
        ''' </summary>
        Private despatchDetailsField() As DespatchDetail
        
        Private courierTrackingNumberField As String
        
        ''' <summary>
        ''' A plain Integer defaulting to 0, so an unset ID and an explicit 0 look the same in the
        ''' XML. Invoice carries its employee as ReferenceData instead, so the two classes hold
        ''' employee data in different shapes.
        ''' </summary>
        Private employeeIDField As Integer
        
        ''' <summary>
        ''' IsComplete, IsDelivered and IsDocumentPrintingPending are independent flags; setting
        ''' IsDelivered to True does not fill CustomerReceivedDate.
        ''' </summary>
        Private isCompleteField As Boolean
        
        Private isDeliveredField As Boolean
        
        Private isDocumentPrintingPendingField As Boolean
        
        ''' <summary>
        ''' Only a stored flag; nothing in this class creates anything when it changes.
        ''' </summary>
        Private isAutomaticGRNCreatedField As Boolean
        
        Private noteField As String
        
        ''' <summary>
        ''' Nothing unless set; when set, the whole SupplierReturn, with its detail lines, is nested
        ''' inside this despatch in the XML.
        ''' </summary>
        Private supplierReturnField As SupplierReturn
        
        ''' <summary>
        ''' The totals are stored values: a despatch with TotalAmount 50 and TotalTaxAmount 10 keeps
        ''' exactly those figures, whatever its detail lines hold.
        ''' </summary>
        Private totalAmountField As Decimal
        
        Private totalTaxAmountField As Decimal
        
        Private totalDiscountField As Decimal
        
        ''' <summary>
        ''' A plain String, not an Invoice reference, so it never pulls an invoice graph into the
        ''' XML, and nothing keeps it equal to the related Invoice.InvoiceReference.
        ''' </summary>
        Private invoiceRefField As String
        
        Public Property Reference() As String
            Get
                Return Me.referenceField
            End Get
            Set(value As String)
                Me.referenceField = value
            End Set
        End Property
        
        Public Property SaleOrder() As SaleOrder
            Get
                Return Me.saleOrderField
            End Get
            Set(value As SaleOrder)
                Me.saleOrderField = value
            End Set
        End Property
        
        Public Property DespatchedDate() As Date
            Get
                Return Me.despatchedDateField
            End Get
            Set(value As Date)
                Me.despatchedDateField = value
            End Set
        End Property
        
        Public Property DeliveryInfo() As DeliveryInfo
            Get
                Return Me.deliveryInfoField
            End Get
            Set(value As DeliveryInfo)
                Me.deliveryInfoField = value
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
        
        Public Property SendingSite() As ReferenceData
            Get
                Return Me.sendingSiteField
            End Get
            Set(value As ReferenceData)
                Me.sendingSiteField = value
            End Set
        End Property
        
        Public Property CustomerReceivedDate() As Date
            Get
                Return Me.customerReceivedDateField
            End Get
            Set(value As Date)
                Me.customerReceivedDateField = value
            End Set
        End Property
        
        Public Property WeightInKiloGram() As Decimal
            Get
                Return Me.weightInKiloGramField
            End Get
            Set(value As Decimal)
                Me.weightInKiloGramField = value
            End Set
        End Property
        
        Public Property CustomerDeliveryStatus() As ReferenceData
            Get
                Return Me.customerDeliveryStatusField
            End Get
            Set(value As ReferenceData)
                Me.customerDeliveryStatusField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized as a DespatchDetails wrapper holding one child element per item; an absent
        ''' wrapper leaves the property Nothing after reading.
        ''' </summary>
        Public Property DespatchDetails() As DespatchDetail()
            Get
                Return Me.despatchDetailsField
            End Get
            Set(value As DespatchDetail())
                Me.despatchDetailsField = value
            End Set
        End Property
        
        Public Property CourierTrackingNumber() As String
            Get
                Return Me.courierTrackingNumberField
            End Get
            Set(value As String)
                Me.courierTrackingNumberField = value
            End Set
        End Property
        
        Public Property EmployeeID() As Integer
            Get
                Return Me.employeeIDField
            End Get
            Set(value As Integer)
                Me.employeeIDField = value
            End Set
        End Property
        
        Public Property IsComplete() As Boolean
            Get
                Return Me.isCompleteField
            End Get
            Set(value As Boolean)
                Me.isCompleteField = value
            End Set
        End Property
        
        Public Property IsDelivered() As Boolean
            Get
                Return Me.isDeliveredField
            End Get
            Set(value As Boolean)
                Me.isDeliveredField = value
            End Set
        End Property
        
        Public Property IsDocumentPrintingPending() As Boolean
            Get
                Return Me.isDocumentPrintingPendingField
            End Get
            Set(value As Boolean)
                Me.isDocumentPrintingPendingField = value
            End Set
        End Property
        
        Public Property IsAutomaticGRNCreated() As Boolean
            Get
                Return Me.isAutomaticGRNCreatedField
            End Get
            Set(value As Boolean)
                Me.isAutomaticGRNCreatedField = value
            End Set
        End Property
        
        Public Property Note() As String
            Get
                Return Me.noteField
            End Get
            Set(value As String)
                Me.noteField = value
            End Set
        End Property
        
        Public Property SupplierReturn() As SupplierReturn
            Get
                Return Me.supplierReturnField
            End Get
            Set(value As SupplierReturn)
                Me.supplierReturnField = value
            End Set
        End Property
        
        Public Property TotalAmount() As Decimal
            Get
                Return Me.totalAmountField
            End Get
            Set(value As Decimal)
                Me.totalAmountField = value
            End Set
        End Property
        
        Public Property TotalTaxAmount() As Decimal
            Get
                Return Me.totalTaxAmountField
            End Get
            Set(value As Decimal)
                Me.totalTaxAmountField = value
            End Set
        End Property
        
        Public Property TotalDiscount() As Decimal
            Get
                Return Me.totalDiscountField
            End Get
            Set(value As Decimal)
                Me.totalDiscountField = value
            End Set
        End Property
        
        Public Property InvoiceRef() As String
            Get
                Return Me.invoiceRefField
            End Get
            Set(value As String)
                Me.invoiceRefField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' SupplierReturn is a stored record only; its totals, statuses and detail lines are set by
    ''' callers and never reconciled here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class SupplierReturn
        Inherits ModelBase
        
        Private referenceField As String
        
        ''' <summary>
        ''' Exposed through the bracketed Date property below; unset, it serializes as
        ''' Date.MinValue.
        ''' </summary>
        Private dateField As Date
        
        Private supplierField As Supplier
        
        Private siteField As ReferenceData
        
        Private employeeField As ReferenceData
        
        Private courierField As ReferenceData
        
        Private noteField As String
        
        Private courierTrackingNumberField As String
        
        ''' <summary>
        ''' TotalValue and SupplierCreditNoteTotal are independent; a credit note total that differs
        ''' from TotalValue is kept as is.
        ''' </summary>
        Private totalValueField As Decimal
        
        Private supplierReturnStatusField As ReferenceData
        
        Private supplierAuthorisationReferenceField As String
        
        ''' <summary>
        ''' SupplierReturnStatus and PostReturnStatus are separate ReferenceData values; updating
        ''' one leaves the other unchanged.
        ''' </summary>
        Private postReturnStatusField As ReferenceData
        
        Private supplierCreditNoteReferenceField As String
        
        Private supplierCreditNoteTotalField As Decimal
        
        ''' <summary>
        ''' A plain Integer whose values are not interpreted in this class; it defaults to 0 and is
        ''' always written.
        ''' </summary>
        Private sendMethodField As Integer
        
        ''' <summary>
        ''' AuthorizedBy and AuthorizedDate are not tied together: setting the name leaves the date
        ''' at Date.MinValue unless it is assigned too.
        ''' </summary>
        Private authorizedByField As String
        
        Private authorizedDateField As Date
        
        ''' <summary>
        ''' Not included in TotalValue here; a delivery cost of 15 leaves TotalValue unchanged.
        ''' </summary>
        Private deliveryCostField As Decimal
        
        ''' <summary>
        ''' Defaults to False; not derived from SupplierReturnStatus.
        ''' </summary>
        Private bCompleteField As Boolean
        
        ''' <summary>
        ''' The element type is itself named SupplierReturnDetails, so this field is an array of
        ''' that type; it starts as Nothing.
        ''' </summary>
        Private supplierReturnDetailsField() As SupplierReturnDetails
        
        Public Property Reference() As String
            Get
                Return Me.referenceField
            End Get
            Set(value As String)
                Me.referenceField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date is a Visual Basic keyword, so the property name is bracketed; XmlSerializer still
        ''' uses the plain name Date for the element.
        ''' </summary>
        Public Property [Date]() As Date
            Get
                Return Me.dateField
            End Get
            Set(value As Date)
                Me.dateField = value
            End Set
        End Property
        
        Public Property Supplier() As Supplier
            Get
                Return Me.supplierField
            End Get
            Set(value As Supplier)
                Me.supplierField = value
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
        
        Public Property Employee() As ReferenceData
            Get
                Return Me.employeeField
            End Get
            Set(value As ReferenceData)
                Me.employeeField = value
            End Set
        End Property
        
        Public Property Courier() As ReferenceData
            Get
                Return Me.courierField
            End Get
            Set(value As ReferenceData)
                Me.courierField = value
            End Set
        End Property
        
        Public Property Note() As String
            Get
                Return Me.noteField
            End Get
            Set(value As String)
                Me.noteField = value
            End Set
        End Property
        
        Public Property CourierTrackingNumber() As String
            Get
                Return Me.courierTrackingNumberField
            End Get
            Set(value As String)
                Me.courierTrackingNumberField = value
            End Set
        End Property
        
        Public Property TotalValue() As Decimal
            Get
                Return Me.totalValueField
            End Get
            Set(value As Decimal)
                Me.totalValueField = value
            End Set
        End Property
        
        Public Property SupplierReturnStatus() As ReferenceData
            Get
                Return Me.supplierReturnStatusField
            End Get
            Set(value As ReferenceData)
                Me.supplierReturnStatusField = value
            End Set
        End Property
        
        Public Property SupplierAuthorisationReference() As String
            Get
                Return Me.supplierAuthorisationReferenceField
            End Get
            Set(value As String)
                Me.supplierAuthorisationReferenceField = value
            End Set
        End Property
        
        Public Property PostReturnStatus() As ReferenceData
            Get
                Return Me.postReturnStatusField
            End Get
            Set(value As ReferenceData)
                Me.postReturnStatusField = value
            End Set
        End Property
        
        Public Property SupplierCreditNoteReference() As String
            Get
                Return Me.supplierCreditNoteReferenceField
            End Get
            Set(value As String)
                Me.supplierCreditNoteReferenceField = value
            End Set
        End Property
        
        Public Property SupplierCreditNoteTotal() As Decimal
            Get
                Return Me.supplierCreditNoteTotalField
            End Get
            Set(value As Decimal)
                Me.supplierCreditNoteTotalField = value
            End Set
        End Property
        
        Public Property SendMethod() As Integer
            Get
                Return Me.sendMethodField
            End Get
            Set(value As Integer)
                Me.sendMethodField = value
            End Set
        End Property
        
        Public Property AuthorizedBy() As String
            Get
                Return Me.authorizedByField
            End Get
            Set(value As String)
                Me.authorizedByField = value
            End Set
        End Property
        
        Public Property AuthorizedDate() As Date
            Get
                Return Me.authorizedDateField
            End Get
            Set(value As Date)
                Me.authorizedDateField = value
            End Set
        End Property
        
        Public Property DeliveryCost() As Decimal
            Get
                Return Me.deliveryCostField
            End Get
            Set(value As Decimal)
                Me.deliveryCostField = value
            End Set
        End Property
        
        Public Property bComplete() As Boolean
            Get
                Return Me.bCompleteField
            End Get
            Set(value As Boolean)
                Me.bCompleteField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The property shares its name with its element type; XmlSerializer writes a
        ''' SupplierReturnDetails wrapper element holding one child per item.
        ''' </summary>
        Public Property SupplierReturnDetails() As SupplierReturnDetails()
            Get
                Return Me.supplierReturnDetailsField
            End Get
            Set(value As SupplierReturnDetails())
                Me.supplierReturnDetailsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Company holds naming, contact, bank, mail-server and post-code lookup settings as plain
    ''' stored values, with no behaviour attached.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Company
        Inherits ModelBase
        
        ''' <summary>
        ''' TradingName and RegisteredName are independent; neither falls back to the other when
        ''' empty.
        ''' </summary>
        Private tradingNameField As String
        
        Private registeredNameField As String
        
        ''' <summary>
        ''' OutgoingServer, EmailSender, Password and IsSSLEnabled are stored settings only; nothing
        ''' in this class uses them to connect.
        ''' </summary>
        Private outgoingServerField As String
        
        Private emailSenderField As String
        
        Private passwordField As String
        
        Private emailField As String
        
        Private phoneField As String
        
        Private faxField As String
        
        Private webField As String
        
        ''' <summary>
        ''' Held as text, so leading zeros and separators in the sort code and account number
        ''' survive exactly as set.
        ''' </summary>
        Private bankSortCodeField As String
        
        Private accountNumberField As String
        
        Private companyAddressField As Address
        
        ''' <summary>
        ''' A stored display option only; it does not alter the Logo bytes.
        ''' </summary>
        Private isLogoinActualSizeField As Boolean
        
        Private companyRegNumberField As String
        
        ''' <summary>
        ''' Starts as Nothing; serialized as base64 text through the attribute on Logo, and carried
        ''' inside every Invoice that nests this Company.
        ''' </summary>
        Private logoField() As Byte
        
        Private isSSLEnabledField As Boolean
        
        ''' <summary>
        ''' The domestic and international lookup flags are independent; each pairs with its own
        ''' service address, account code and licence number below, and nothing checks that those
        ''' strings are filled when a flag is True.
        ''' </summary>
        Private isUsePostCodeAutomationField As Boolean
        
        Private isUsePostCodeInternationalAutomationField As Boolean
        
        ''' <summary>
        ''' Stored as given, with no format check; the international set below is kept separately
        ''' and is never copied from these.
        ''' </summary>
        Private postCodeServiceAddressField As String
        
        Private postCodeAccountCodeField As String
        
        Private postCodeLicenceNumberField As String
        
        Private postCodeInternationalServiceAddressField As String
        
        Private postCodeInternationalAccountCodeField As String
        
        Private postCodeInternationalLicenceNumberField As String
        
        Public Property TradingName() As String
            Get
                Return Me.tradingNameField
            End Get
            Set(value As String)
                Me.tradingNameField = value
            End Set
        End Property
        
        Public Property RegisteredName() As String
            Get
                Return Me.registeredNameField
            End Get
            Set(value As String)
                Me.registeredNameField = value
            End Set
        End Property
        
        Public Property OutgoingServer() As String
            Get
                Return Me.outgoingServerField
            End Get
            Set(value As String)
                Me.outgoingServerField = value
            End Set
        End Property
        
        Public Property EmailSender() As String
            Get
                Return Me.emailSenderField
            End Get
            Set(value As String)
                Me.emailSenderField = value
            End Set
        End Property
        
        Public Property Password() As String
            Get
                Return Me.passwordField
            End Get
            Set(value As String)
                Me.passwordField = value
            End Set
        End Property
        
        Public Property Email() As String
            Get
                Return Me.emailField
            End Get
            Set(value As String)
                Me.emailField = value
            End Set
        End Property
        
        Public Property Phone() As String
            Get
                Return Me.phoneField
            End Get
            Set(value As String)
                Me.phoneField = value
            End Set
        End Property
        
        Public Property Fax() As String
            Get
                Return Me.faxField
            End Get
            Set(value As String)
                Me.faxField = value
            End Set
        End Property
        
        Public Property Web() As String
            Get
                Return Me.webField
            End Get
            Set(value As String)
                Me.webField = value
            End Set
        End Property
        
        Public Property BankSortCode() As String
            Get
                Return Me.bankSortCodeField
            End Get
            Set(value As String)
                Me.bankSortCodeField = value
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
        
        Public Property CompanyAddress() As Address
            Get
                Return Me.companyAddressField
            End Get
            Set(value As Address)
                Me.companyAddressField = value
            End Set
        End Property
        
        Public Property IsLogoinActualSize() As Boolean
            Get
                Return Me.isLogoinActualSizeField
            End Get
            Set(value As Boolean)
                Me.isLogoinActualSizeField = value
            End Set
        End Property
        
        Public Property CompanyRegNumber() As String
            Get
                Return Me.companyRegNumberField
            End Get
            Set(value As String)
                Me.companyRegNumberField = value
            End Set
        End Property
        
        ''' <summary>
        ''' As with Site.Picture, the bytes are written as base64 text; an array of Nothing is left
        ''' out of the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Property Logo() As Byte()
            Get
                Return Me.logoField
            End Get
            Set(value As Byte())
                Me.logoField = value
            End Set
        End Property
        
        Public Property IsSSLEnabled() As Boolean
            Get
                Return Me.isSSLEnabledField
            End Get
            Set(value As Boolean)
                Me.isSSLEnabledField = value
            End Set
        End Property
        
        Public Property IsUsePostCodeAutomation() As Boolean
            Get
                Return Me.isUsePostCodeAutomationField
            End Get
            Set(value As Boolean)
                Me.isUsePostCodeAutomationField = value
            End Set
        End Property
        
        Public Property IsUsePostCodeInternationalAutomation() As Boolean
            Get
                Return Me.isUsePostCodeInternationalAutomationField
            End Get
            Set(value As Boolean)
                Me.isUsePostCodeInternationalAutomationField = value
            End Set
        End Property
        
        Public Property PostCodeServiceAddress() As String
            Get
                Return Me.postCodeServiceAddressField
            End Get
            Set(value As String)
                Me.postCodeServiceAddressField = value
            End Set
        End Property
        
        Public Property PostCodeAccountCode() As String
            Get
                Return Me.postCodeAccountCodeField
            End Get
            Set(value As String)
                Me.postCodeAccountCodeField = value
            End Set
        End Property
        
        Public Property PostCodeLicenceNumber() As String
            Get
                Return Me.postCodeLicenceNumberField
            End Get
            Set(value As String)
                Me.postCodeLicenceNumberField = value
            End Set
        End Property
        
        Public Property PostCodeInternationalServiceAddress() As String
            Get
                Return Me.postCodeInternationalServiceAddressField
            End Get
            Set(value As String)
                Me.postCodeInternationalServiceAddressField = value
            End Set
        End Property
        
        Public Property PostCodeInternationalAccountCode() As String
            Get
                Return Me.postCodeInternationalAccountCodeField
            End Get
            Set(value As String)
                Me.postCodeInternationalAccountCodeField = value
            End Set
        End Property
        
        Public Property PostCodeInternationalLicenceNumber() As String
            Get
                Return Me.postCodeInternationalLicenceNumberField
            End Get
            Set(value As String)
                Me.postCodeInternationalLicenceNumberField = value
            End Set
        End Property
    End Class
    
End Namespace
