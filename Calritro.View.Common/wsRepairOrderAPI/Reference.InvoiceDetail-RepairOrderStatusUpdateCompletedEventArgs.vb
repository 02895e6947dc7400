' Defines the data classes exchanged as XML with the repair-order web service, together with the
' event-argument classes that carry results from its asynchronous calls. Callers fill the
' parameter classes (the search, select and authentication classes) and pass them out. Responses
' arrive as envelope classes that hold an error flag, code and message beside an array of
' InvoiceDetail-bearing RepairOrder or SaleOrder objects. Each completed-event class keeps the raw
' results array and, on reading Result, first rethrows any failure or cancellation and then casts
' the first element. Option Strict On forbids implicit narrowing conversions, so every type change
' in this file is written out with CType.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsRepairOrderAPI
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class InvoiceDetail
        Inherits ModelBase
        
        ''' <summary>
        ''' Left as Nothing when the XML holds no element for it, so code reading members of Product
        ''' must test for Nothing first.
        ''' </summary>
        Private productField As Product
        
        ''' <summary>
        ''' Integer, so a fractional quantity in the incoming XML makes deserialization fail rather
        ''' than being rounded.
        ''' </summary>
        Private quantityField As Integer
        
        ''' <summary>
        ''' None of the amount fields is computed from another here. Each property just stores what
        ''' it is given, so a caller that changes one must set any dependent amounts itself. For
        ''' example, with Price set to 10 and Quantity to 3, Total stays at whatever was last
        ''' assigned and does not become 30.
        ''' </summary>
        Private priceField As Decimal
        
        ''' <summary>
        ''' A Decimal that defaults to 0 when the element is absent, so a zero discount can't be
        ''' told apart from a missing one.
        ''' </summary>
        Private discountField As Decimal
        
        Private taxField As Decimal
        
        ''' <summary>
        ''' Held apart from Tax; assigning either leaves the other unchanged.
        ''' </summary>
        Private taxTotalField As Decimal
        
        ''' <summary>
        ''' Kept independent of IsAppliedReverseVATRule: setting the flag does not alter this
        ''' amount, and a nonzero amount does not set the flag.
        ''' </summary>
        Private reverseVatField As Decimal
        
        Private totalField As Decimal
        
        Private netAmountField As Decimal
        
        ''' <summary>
        ''' Amount, NetAmount and Total are three separate stored values. No relation between them
        ''' is checked or kept here.
        ''' </summary>
        Private amountField As Decimal
        
        ''' <summary>
        ''' Like the other Decimal amounts, it carries no sign check, so a negative value passes
        ''' through serialization unchanged.
        ''' </summary>
        Private restockingFeeField As Decimal
        
        Private despatchDetailField As DespatchDetail
        
        ''' <summary>
        ''' AverageCost, ActualCost and ActualAverageCost are stored separately, and none of them is
        ''' derived from the others or from Price.
        ''' </summary>
        Private averageCostField As Decimal
        
        Private actualCostField As Decimal
        
        Private priceProtectionField As Decimal
        
        Private actualAverageCostField As Decimal
        
        ''' <summary>
        ''' TaxGroup and ProductTaxGroup hold two separate ReferenceData objects; either may be
        ''' Nothing independently of the other.
        ''' </summary>
        Private taxGroupField As ReferenceData
        
        ''' <summary>
        ''' Stays Nothing unless it is assigned or present in the XML. No format or length check is
        ''' made on it.
        ''' </summary>
        Private taxCodeField As String
        
        ''' <summary>
        ''' Defaults to 0 when absent, so any code that divides by this rate has to handle zero.
        ''' </summary>
        Private exchangeRateField As Decimal
        
        Private taxRateField As Decimal
        
        Private isAppliedReverseVATRuleField As Boolean
        
        ''' <summary>
        ''' Stored separately from TaxRate; neither value is copied into the other.
        ''' </summary>
        Private productTaxRateField As Decimal
        
        Private soldPriceField As Decimal
        
        ''' <summary>
        ''' A stored value only; it is not recomputed when ExchangeRate changes.
        ''' </summary>
        Private exchangeRateDifferenceField As Decimal
        
        Private productTaxGroupField As ReferenceData
        
        ''' <summary>
        ''' The misspelled name doubles as the XML element name, because no XmlElement attribute
        ''' overrides it. Renaming the property would change the element the serializer reads and
        ''' writes, and the data would no longer match what the service sends.
        ''' </summary>
        Private totalinForiegnCurrencyField As Decimal
        
        ''' <summary>
        ''' A plain string kept exactly as assigned; nothing in this class parses or splits it.
        ''' </summary>
        Private trackableFormatsField As String
        
        Private saleDetailField As SaleOrderDetail
        
        ''' <summary>
        ''' Like every property in these data classes, the getter and setter only read and write the
        ''' backing field, with no validation, events or lazy loading. Serialization goes through
        ''' these public properties, not through the private fields.
        ''' </summary>
        Public Property Product() As Product
            Get
                Return Me.productField
            End Get
            Set
                Me.productField = value
            End Set
        End Property
        
        Public Property Quantity() As Integer
            Get
                Return Me.quantityField
            End Get
            Set
                Me.quantityField = value
            End Set
        End Property
        
        Public Property Price() As Decimal
            Get
                Return Me.priceField
            End Get
            Set
                Me.priceField = value
            End Set
        End Property
        
        Public Property Discount() As Decimal
            Get
                Return Me.discountField
            End Get
            Set
                Me.discountField = value
            End Set
        End Property
        
        Public Property Tax() As Decimal
            Get
                Return Me.taxField
            End Get
            Set
                Me.taxField = value
            End Set
        End Property
        
        Public Property TaxTotal() As Decimal
            Get
                Return Me.taxTotalField
            End Get
            Set
                Me.taxTotalField = value
            End Set
        End Property
        
        Public Property ReverseVat() As Decimal
            Get
                Return Me.reverseVatField
            End Get
            Set
                Me.reverseVatField = value
            End Set
        End Property
        
        Public Property Total() As Decimal
            Get
                Return Me.totalField
            End Get
            Set
                Me.totalField = value
            End Set
        End Property
        
        Public Property NetAmount() As Decimal
            Get
                Return Me.netAmountField
            End Get
            Set
                Me.netAmountField = value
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
        
        Public Property RestockingFee() As Decimal
            Get
                Return Me.restockingFeeField
            End Get
            Set
                Me.restockingFeeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The property has the same name as its type, which VB permits; the XML element is named
        ''' after the property.
        ''' </summary>
        Public Property DespatchDetail() As DespatchDetail
            Get
                Return Me.despatchDetailField
            End Get
            Set
                Me.despatchDetailField = value
            End Set
        End Property
        
        Public Property AverageCost() As Decimal
            Get
                Return Me.averageCostField
            End Get
            Set
                Me.averageCostField = value
            End Set
        End Property
        
        Public Property ActualCost() As Decimal
            Get
                Return Me.actualCostField
            End Get
            Set
                Me.actualCostField = value
            End Set
        End Property
        
        Public Property PriceProtection() As Decimal
            Get
                Return Me.priceProtectionField
            End Get
            Set
                Me.priceProtectionField = value
            End Set
        End Property
        
        Public Property ActualAverageCost() As Decimal
            Get
                Return Me.actualAverageCostField
            End Get
            Set
                Me.actualAverageCostField = value
            End Set
        End Property
        
        Public Property TaxGroup() As ReferenceData
            Get
                Return Me.taxGroupField
            End Get
            Set
                Me.taxGroupField = value
            End Set
        End Property
        
        Public Property TaxCode() As String
            Get
                Return Me.taxCodeField
            End Get
            Set
                Me.taxCodeField = value
            End Set
        End Property
        
        Public Property ExchangeRate() As Decimal
            Get
                Return Me.exchangeRateField
            End Get
            Set
                Me.exchangeRateField = value
            End Set
        End Property
        
        Public Property TaxRate() As Decimal
            Get
                Return Me.taxRateField
            End Get
            Set
                Me.taxRateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A Boolean that defaults to False when the element is missing, so missing and explicit
        ''' False look the same.
        ''' </summary>
        Public Property IsAppliedReverseVATRule() As Boolean
            Get
                Return Me.isAppliedReverseVATRuleField
            End Get
            Set
                Me.isAppliedReverseVATRuleField = value
            End Set
        End Property
        
        Public Property ProductTaxRate() As Decimal
            Get
                Return Me.productTaxRateField
            End Get
            Set
                Me.productTaxRateField = value
            End Set
        End Property
        
        Public Property SoldPrice() As Decimal
            Get
                Return Me.soldPriceField
            End Get
            Set
                Me.soldPriceField = value
            End Set
        End Property
        
        Public Property ExchangeRateDifference() As Decimal
            Get
                Return Me.exchangeRateDifferenceField
            End Get
            Set
                Me.exchangeRateDifferenceField = value
            End Set
        End Property
        
        Public Property ProductTaxGroup() As ReferenceData
            Get
                Return Me.productTaxGroupField
            End Get
            Set
                Me.productTaxGroupField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Renaming this property would break the element-name match with the service, for the
        ''' reason given on its field.
        ''' </summary>
        Public Property TotalinForiegnCurrency() As Decimal
            Get
                Return Me.totalinForiegnCurrencyField
            End Get
            Set
                Me.totalinForiegnCurrencyField = value
            End Set
        End Property
        
        Public Property TrackableFormats() As String
            Get
                Return Me.trackableFormatsField
            End Get
            Set
                Me.trackableFormatsField = value
            End Set
        End Property
        
        Public Property SaleDetail() As SaleOrderDetail
            Get
                Return Me.saleDetailField
            End Get
            Set
                Me.saleDetailField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class RepairOrder
        Inherits ModelBase
        
        ''' <summary>
        ''' OrderReference is a plain string; no uniqueness or format rule is kept here.
        ''' </summary>
        Private orderReferenceField As String
        
        Private siteField As ReferenceData
        
        Private currencyField As ReferenceData
        
        ''' <summary>
        ''' A Date, which can't be Nothing; an absent element leaves Date.MinValue, which callers
        ''' should treat as unset.
        ''' </summary>
        Private orderDateField As Date
        
        Private customerField As Customer
        
        ''' <summary>
        ''' Declared Long here, while Authentication.EmployeeID is Integer. Moving a value from this
        ''' field to that one needs an explicit CType under Option Strict, and it overflows above
        ''' Integer.MaxValue.
        ''' </summary>
        Private employeeIDField As Long
        
        ''' <summary>
        ''' May be Nothing when the element is missing, or an empty array, so loops over it must
        ''' handle both cases.
        ''' </summary>
        Private repairOrderItemsField() As RepairOrderItem
        
        ''' <summary>
        ''' Not tied to the length of RepairOrderItems. An order holding three items with NoOFItems
        ''' at 0 can be represented, because nothing here keeps the two in step.
        ''' </summary>
        Private noOFItemsField As Integer
        
        Private employeeNameField As String
        
        ''' <summary>
        ''' Like RepairOrderItems, this may be Nothing or empty, and either case has to be handled
        ''' before indexing.
        ''' </summary>
        Private repairOrderChargesField() As RepairOrderCharge
        
        Private saleOrderField As SaleOrder
        
        ''' <summary>
        ''' DipositPayment and ReturnDipositPayment are separate Payment references; either, both or
        ''' neither may be Nothing. The spelling is the serialized element name and has to stay.
        ''' </summary>
        Private dipositPaymentField As Payment
        
        Private returnDipositPaymentField As Payment
        
        ''' <summary>
        ''' Settable like any other field; nothing here stops it from going back from True to False.
        ''' </summary>
        Private isCheckedOutOnceField As Boolean
        
        ''' <summary>
        ''' Stored independently of the tax fields on each InvoiceDetail; setting it does not change
        ''' any line amount.
        ''' </summary>
        Private isExcludeVATField As Boolean
        
        Public Property OrderReference() As String
            Get
                Return Me.orderReferenceField
            End Get
            Set
                Me.orderReferenceField = value
            End Set
        End Property
        
        Public Property Site() As ReferenceData
            Get
                Return Me.siteField
            End Get
            Set
                Me.siteField = value
            End Set
        End Property
        
        Public Property Currency() As ReferenceData
            Get
                Return Me.currencyField
            End Get
            Set
                Me.currencyField = value
            End Set
        End Property
        
        Public Property OrderDate() As Date
            Get
                Return Me.orderDateField
            End Get
            Set
                Me.orderDateField = value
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
        
        Public Property EmployeeID() As Long
            Get
                Return Me.employeeIDField
            End Get
            Set
                Me.employeeIDField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The setter stores the array reference it is given, so later changes to that array's
        ''' elements show through this property.
        ''' </summary>
        Public Property RepairOrderItems() As RepairOrderItem()
            Get
                Return Me.repairOrderItemsField
            End Get
            Set
                Me.repairOrderItemsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads and writes only the stored count; it does not inspect RepairOrderItems.
        ''' </summary>
        Public Property NoOFItems() As Integer
            Get
                Return Me.noOFItemsField
            End Get
            Set
                Me.noOFItemsField = value
            End Set
        End Property
        
        Public Property EmployeeName() As String
            Get
                Return Me.employeeNameField
            End Get
            Set
                Me.employeeNameField = value
            End Set
        End Property
        
        Public Property RepairOrderCharges() As RepairOrderCharge()
            Get
                Return Me.repairOrderChargesField
            End Get
            Set
                Me.repairOrderChargesField = value
            End Set
        End Property
        
        Public Property SaleOrder() As SaleOrder
            Get
                Return Me.saleOrderField
            End Get
            Set
                Me.saleOrderField = value
            End Set
        End Property
        
        Public Property DipositPayment() As Payment
            Get
                Return Me.dipositPaymentField
            End Get
            Set
                Me.dipositPaymentField = value
            End Set
        End Property
        
        Public Property ReturnDipositPayment() As Payment
            Get
                Return Me.returnDipositPaymentField
            End Get
            Set
                Me.returnDipositPaymentField = value
            End Set
        End Property
        
        Public Property IsCheckedOutOnce() As Boolean
            Get
                Return Me.isCheckedOutOnceField
            End Get
            Set
                Me.isCheckedOutOnceField = value
            End Set
        End Property
        
        Public Property IsExcludeVAT() As Boolean
            Get
                Return Me.isExcludeVATField
            End Get
            Set
                Me.isExcludeVATField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class RepairOrderSummaryInfoSearchParam
        
        ''' <summary>
        ''' Its only field is an Integer, so it is always sent, as 0 if never set. Unlike
        ''' InvoiceDetail and RepairOrder, this class has no base type.
        ''' </summary>
        Private trackableItemIDField As Integer
        
        Public Property TrackableItemID() As Integer
            Get
                Return Me.trackableItemIDField
            End Get
            Set
                Me.trackableItemIDField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class RepairOrderSelectParam
        
        ''' <summary>
        ''' RepairOrderID and OrderReference can both be filled in or both left empty; this class
        ''' does not require either one or give one priority.
        ''' </summary>
        Private repairOrderIDField As Integer
        
        Private orderReferenceField As String
        
        ''' <summary>
        ''' The four bGet flags all default to False and are serialized independently. No
        ''' combination is required or rejected here, so a caller must set each part it wants.
        ''' </summary>
        Private bGetRepairOrderField As Boolean
        
        Private bGetRepairOrderItemField As Boolean
        
        Private bGetRepairOrderChargesField As Boolean
        
        Private bGetSaleOrderDetailsField As Boolean
        
        Public Property RepairOrderID() As Integer
            Get
                Return Me.repairOrderIDField
            End Get
            Set
                Me.repairOrderIDField = value
            End Set
        End Property
        
        Public Property OrderReference() As String
            Get
                Return Me.orderReferenceField
            End Get
            Set
                Me.orderReferenceField = value
            End Set
        End Property
        
        Public Property bGetRepairOrder() As Boolean
            Get
                Return Me.bGetRepairOrderField
            End Get
            Set
                Me.bGetRepairOrderField = value
            End Set
        End Property
        
        Public Property bGetRepairOrderItem() As Boolean
            Get
                Return Me.bGetRepairOrderItemField
            End Get
            Set
                Me.bGetRepairOrderItemField = value
            End Set
        End Property
        
        Public Property bGetRepairOrderCharges() As Boolean
            Get
                Return Me.bGetRepairOrderChargesField
            End Get
            Set
                Me.bGetRepairOrderChargesField = value
            End Set
        End Property
        
        Public Property bGetSaleOrderDetails() As Boolean
            Get
                Return Me.bGetSaleOrderDetailsField
            End Get
            Set
                Me.bGetSaleOrderDetailsField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class RepairOrderSearchParam
        
        ''' <summary>
        ''' Integer filters default to 0, and string filters default to Nothing, which the
        ''' serializer leaves out. On the wire, then, an unset Integer filter looks the same as one
        ''' set to 0.
        ''' </summary>
        Private siteIDField As Integer
        
        ''' <summary>
        ''' StartDate and EndDate default to Date.MinValue. Nothing here checks that StartDate is on
        ''' or before EndDate.
        ''' </summary>
        Private startDateField As Date
        
        Private endDateField As Date
        
        Private customerNameField As String
        
        Private customerCodeField As String
        
        Private orderReferenceField As String
        
        Private externalOrderReferenceField As String
        
        ''' <summary>
        ''' StatusID, ApplicationID and SalePersonID are plain integers with no range check, and
        ''' each is sent as 0 when not set.
        ''' </summary>
        Private statusIDField As Integer
        
        Private applicationIDField As Integer
        
        Private invoiceNoField As String
        
        Private mobileNoField As String
        
        Private trackableNoField As String
        
        Private productCodeField As String
        
        Private salePersonIDField As Integer
        
        ''' <summary>
        ''' IsEmployeeNameStartWith and bStartWith are two separate flags; setting one leaves the
        ''' other as it was.
        ''' </summary>
        Private isEmployeeNameStartWithField As Boolean
        
        ''' <summary>
        ''' A Boolean like the others, False unless set; it is sent on every request whatever its
        ''' value.
        ''' </summary>
        Private isShowAllField As Boolean
        
        ''' <summary>
        ''' A free-text filter kept as given; no trimming or case change happens here.
        ''' </summary>
        Private defectNoteField As String
        
        Private bStartWithField As Boolean
        
        Public Property SiteID() As Integer
            Get
                Return Me.siteIDField
            End Get
            Set
                Me.siteIDField = value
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
        
        Public Property CustomerName() As String
            Get
                Return Me.customerNameField
            End Get
            Set
                Me.customerNameField = value
            End Set
        End Property
        
        Public Property CustomerCode() As String
            Get
                Return Me.customerCodeField
            End Get
            Set
                Me.customerCodeField = value
            End Set
        End Property
        
        Public Property OrderReference() As String
            Get
                Return Me.orderReferenceField
            End Get
            Set
                Me.orderReferenceField = value
            End Set
        End Property
        
        Public Property ExternalOrderReference() As String
            Get
                Return Me.externalOrderReferenceField
            End Get
            Set
                Me.externalOrderReferenceField = value
            End Set
        End Property
        
        Public Property StatusID() As Integer
            Get
                Return Me.statusIDField
            End Get
            Set
                Me.statusIDField = value
            End Set
        End Property
        
        Public Property ApplicationID() As Integer
            Get
                Return Me.applicationIDField
            End Get
            Set
                Me.applicationIDField = value
            End Set
        End Property
        
        Public Property InvoiceNo() As String
            Get
                Return Me.invoiceNoField
            End Get
            Set
                Me.invoiceNoField = value
            End Set
        End Property
        
        Public Property MobileNo() As String
            Get
                Return Me.mobileNoField
            End Get
            Set
                Me.mobileNoField = value
            End Set
        End Property
        
        Public Property TrackableNo() As String
            Get
                Return Me.trackableNoField
            End Get
            Set
                Me.trackableNoField = value
            End Set
        End Property
        
        Public Property ProductCode() As String
            Get
                Return Me.productCodeField
            End Get
            Set
                Me.productCodeField = value
            End Set
        End Property
        
        Public Property SalePersonID() As Integer
            Get
                Return Me.salePersonIDField
            End Get
            Set
                Me.salePersonIDField = value
            End Set
        End Property
        
        Public Property IsEmployeeNameStartWith() As Boolean
            Get
                Return Me.isEmployeeNameStartWithField
            End Get
            Set
                Me.isEmployeeNameStartWithField = value
            End Set
        End Property
        
        Public Property IsShowAll() As Boolean
            Get
                Return Me.isShowAllField
            End Get
            Set
                Me.isShowAllField = value
            End Set
        End Property
        
        Public Property DefectNote() As String
            Get
                Return Me.defectNoteField
            End Get
            Set
                Me.defectNoteField = value
            End Set
        End Property
        
        Public Property bStartWith() As Boolean
            Get
                Return Me.bStartWithField
            End Get
            Set
                Me.bStartWithField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class BusinessObjectOutOfRepairOrder
        
        ''' <summary>
        ''' IsError, ErrorCode and ErrorMessage are stored independently. IsError False with a
        ''' nonzero ErrorCode, or IsError True with no message, can both be represented, so callers
        ''' should decide from IsError alone.
        ''' </summary>
        Private isErrorField As Boolean
        
        Private errorCodeField As Integer
        
        Private errorMessageField As String
        
        ''' <summary>
        ''' May be Nothing or empty, whether or not IsError is set; test it before indexing.
        ''' </summary>
        Private businessObjectListField() As RepairOrder
        
        ''' <summary>
        ''' A separate count, not the array length. For example, a list of 20 orders alongside a
        ''' count of 150 can be represented, and nothing here compares the two.
        ''' </summary>
        Private actualRecordsCountField As Integer
        
        ''' <summary>
        ''' A string carried through untouched; this class gives it no structure.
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
        
        Public Property BusinessObjectList() As RepairOrder()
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class BusinessObjectOutOfSaleOrder
        
        ''' <summary>
        ''' Has the same member shape as BusinessObjectOutOfRepairOrder but shares no base type with
        ''' it here, so code handling both envelopes has to treat each type separately.
        ''' </summary>
        Private isErrorField As Boolean
        
        Private errorCodeField As Integer
        
        Private errorMessageField As String
        
        ''' <summary>
        ''' Holds SaleOrder elements; like the repair-order list, it may be Nothing or empty.
        ''' </summary>
        Private businessObjectListField() As SaleOrder
        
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
        
        Public Property BusinessObjectList() As SaleOrder()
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class Authentication
        
        ''' <summary>
        ''' Every credential field is a plain string serialized as assigned; this class does no
        ''' hashing, trimming or checking.
        ''' </summary>
        Private userNameField As String
        
        Private passwordField As String
        
        Private dealerCodeField As String
        
        Private passwordLevel2Field As String
        
        ''' <summary>
        ''' Just a settable Boolean; nothing in this class computes or verifies it.
        ''' </summary>
        Private isAuthenticatedField As Boolean
        
        ''' <summary>
        ''' Kept apart from Password; assigning one leaves the other unchanged.
        ''' </summary>
        Private newPasswordField As String
        
        ''' <summary>
        ''' Integer here, unlike the Long EmployeeID on RepairOrder; see the note there about
        ''' converting between them.
        ''' </summary>
        Private employeeIDField As Integer
        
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
        
        Public Property DealerCode() As String
            Get
                Return Me.dealerCodeField
            End Get
            Set
                Me.dealerCodeField = value
            End Set
        End Property
        
        Public Property PasswordLevel2() As String
            Get
                Return Me.passwordLevel2Field
            End Get
            Set
                Me.passwordLevel2Field = value
            End Set
        End Property
        
        Public Property IsAuthenticated() As Boolean
            Get
                Return Me.isAuthenticatedField
            End Get
            Set
                Me.isAuthenticatedField = value
            End Set
        End Property
        
        Public Property NewPassword() As String
            Get
                Return Me.newPasswordField
            End Get
            Set
                Me.newPasswordField = value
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class SaleOrderWithItemListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the whole response array. Result reads only its first element.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in the same assembly can create these arguments. The base
        ''' constructor stores the exception, the cancelled flag and the caller's state object that
        ''' RaiseExceptionIfNecessary later checks.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stores the array reference itself, not a copy.
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As BusinessObjectOutOfSaleOrder
            Get
                ' Throws a TargetInvocationException that wraps Error when the call failed, and
                ' otherwise an InvalidOperationException when it was cancelled. Result therefore
                ' never returns data from a failed or cancelled call.
                Me.RaiseExceptionIfNecessary
                ' Throws NullReferenceException if results is Nothing, IndexOutOfRangeException if
                ' it is empty, and InvalidCastException if the first element is of another type. A
                ' Nothing element is returned as Nothing.
                Return CType(Me.results(0),BusinessObjectOutOfSaleOrder)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class SaveCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Follows the same pattern as the sale-order completion arguments: the base class records
        ''' error, cancellation and state, and the array is kept for Result.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Gives back the same envelope type as Checkout, RepairOrderList, RepairOrderSelect and
        ''' SearchWith, so one routine can process the Result of all five.
        ''' </summary>
        Public ReadOnly Property Result() As BusinessObjectOutOfRepairOrder
            Get
                ' Must run before the cast, because results may hold no valid value after an error
                ' or cancellation.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),BusinessObjectOutOfRepairOrder)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class CheckoutCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Created only inside this assembly; the results array is stored as given.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As BusinessObjectOutOfRepairOrder
            Get
                ' Reading Result after a failed checkout raises the wrapped error here instead of
                ' returning a stale or missing envelope.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),BusinessObjectOutOfRepairOrder)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class RepairOrderListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The arguments are kept unchanged; nothing is validated until Result is read.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As BusinessObjectOutOfRepairOrder
            Get
                Me.RaiseExceptionIfNecessary
                ' A service-side error that the envelope reports through IsError does not throw
                ' here. Only transport failures and cancellation do, so the envelope's IsError
                ' must still be checked.
                Return CType(Me.results(0),BusinessObjectOutOfRepairOrder)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class RepairOrderSelectCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Same construction as the other completion classes; the array reference is kept as
        ''' passed.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Each read of Result checks again and casts again; nothing is cached.
        ''' </summary>
        Public ReadOnly Property Result() As BusinessObjectOutOfRepairOrder
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),BusinessObjectOutOfRepairOrder)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class RepairOrderSummaryInfoSelectCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Unlike most of these classes, it casts to BusinessObjectOutOfRepairOrderSummaryInfo, so
        ''' a handler written for the repair-order envelope can't be reused for it.
        ''' </summary>
        Public ReadOnly Property Result() As BusinessObjectOutOfRepairOrderSummaryInfo
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),BusinessObjectOutOfRepairOrderSummaryInfo)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class SearchWithCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns the repair-order envelope after the same error and cancellation check as the
        ''' other completion classes.
        ''' </summary>
        Public ReadOnly Property Result() As BusinessObjectOutOfRepairOrder
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),BusinessObjectOutOfRepairOrder)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class RepairOrderStatusUpdateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Casts the first result to BusinessObjectOutOfBoolean, which is a different envelope from
        ''' the repair-order one, so its handler needs its own processing.
        ''' </summary>
        Public ReadOnly Property Result() As BusinessObjectOutOfBoolean
            Get
                ' Any failure or cancellation of the status update surfaces here, when Result is
                ' read, not when the event is raised.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),BusinessObjectOutOfBoolean)
            End Get
        End Property
    End Class
End Namespace
