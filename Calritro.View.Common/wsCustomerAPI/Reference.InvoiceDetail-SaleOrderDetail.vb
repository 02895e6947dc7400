' Holds the data shapes that a SOAP client in the wsCustomerAPI namespace sends and receives for
' invoice, sale-order, despatch and supplier-return lines. Every class only stores values: each
' public property reads or writes one private field, with no validation, no derived totals and no
' shared state, so properties can be set in any order. XmlSerializer turns these public read/write
' properties into XML elements, and nested objects and arrays become child elements. InvoiceDetail
' sits at the top and points to a Product, a DespatchDetail and a SaleOrderDetail. DespatchDetail
' and SaleOrderDetail can point back at each other, so callers must keep the graph free of cycles
' before serializing it.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsCustomerAPI
    
    ''' <summary>
    ''' One invoice line as the service sees it. The XmlType attribute places the type in the given
    ''' XML namespace, and Serializable allows runtime serialization of the private fields, which is
    ''' separate from the XML path that goes through the public properties. DebuggerStepThrough
    ''' makes Step Into pass over these accessors. DesignerCategory("code") opens the file in the
    ''' code editor rather than a designer. None of the figures below are computed here; each is
    ''' only what the caller or the service put there.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class InvoiceDetail
        Inherits ModelBase
        
        ''' <summary>
        ''' When this reference is Nothing, XmlSerializer leaves the Product element out, and a
        ''' reply without that element leaves it Nothing. Code that reads Product.ProductCode
        ''' straight after a call therefore needs a Nothing check.
        ''' </summary>
        Private productField As Product
        
        ''' <summary>
        ''' This is a value type, so an unset quantity is still written as 0, and the receiver
        ''' cannot tell "not supplied" from "zero". A value beyond the Int32 range in a reply, such
        ''' as 3000000000, makes deserialization throw instead of truncating.
        ''' </summary>
        Private quantityField As Integer
        
        ''' <summary>
        ''' Decimals travel in invariant-culture form with their scale kept, so 10.50 is written as
        ''' 10.50 and not 10.5, whatever the thread culture is, and a comma in a reply is not read
        ''' as a decimal separator.
        ''' </summary>
        Private priceField As Decimal
        
        Private discountField As Decimal
        
        Private taxField As Decimal
        
        Private taxTotalField As Decimal
        
        Private reverseVatField As Decimal
        
        ''' <summary>
        ''' Total is not derived from Price, Quantity, Discount or Tax. With Price 10, Quantity 3
        ''' and nothing assigned to Total, the line is sent with a Total of 0, so whoever builds the
        ''' line must fill each amount itself.
        ''' </summary>
        Private totalField As Decimal
        
        Private netAmountField As Decimal
        
        Private amountField As Decimal
        
        Private restockingFeeField As Decimal
        
        ''' <summary>
        ''' This nested despatch line can in turn hold a SaleOrderDetail whose own DespatchDetail
        ''' points back here. XmlSerializer throws on such a loop, so at least one link in it must
        ''' be left Nothing before sending.
        ''' </summary>
        Private despatchDetailField As DespatchDetail
        
        Private averageCostField As Decimal
        
        Private actualCostField As Decimal
        
        Private priceProtectionField As Decimal
        
        Private actualAverageCostField As Decimal
        
        ''' <summary>
        ''' TaxGroup and ProductTaxGroup are held apart. Setting one never updates the other, so a
        ''' line can carry a group that differs from the one on its product.
        ''' </summary>
        Private taxGroupField As ReferenceData
        
        ''' <summary>
        ''' A Nothing code omits the element, while an empty string writes an empty element. After a
        ''' round trip these come back as Nothing and "" respectively, so comparisons should treat
        ''' the two cases deliberately.
        ''' </summary>
        Private taxCodeField As String
        
        ''' <summary>
        ''' The rate defaults to 0 and is sent as 0 when left unset. Nothing here stops a zero rate
        ''' from reaching code that later divides by it.
        ''' </summary>
        Private exchangeRateField As Decimal
        
        ''' <summary>
        ''' TaxRate and ProductTaxRate are independent copies. A line whose rate was changed keeps
        ''' the product's own rate alongside it, with nothing holding the two equal.
        ''' </summary>
        Private taxRateField As Decimal
        
        ''' <summary>
        ''' A Boolean is always written as true or false, so leaving it unset sends false rather
        ''' than omitting the element.
        ''' </summary>
        Private isAppliedReverseVATRuleField As Boolean
        
        Private productTaxRateField As Decimal
        
        Private soldPriceField As Decimal
        
        Private exchangeRateDifferenceField As Decimal
        
        Private productTaxGroupField As ReferenceData
        
        ''' <summary>
        ''' The XML element takes the property name exactly as spelled, so renaming this property
        ''' changes the element the service must send and receive.
        ''' </summary>
        Private totalinForiegnCurrencyField As Decimal
        
        ''' <summary>
        ''' This is held as one string, not an array, so any separation of several values inside it
        ''' is left to the code on either side.
        ''' </summary>
        Private trackableFormatsField As String
        
        ''' <summary>
        ''' The element is named after the property, SaleDetail, not after its type,
        ''' SaleOrderDetail. Code that reads the XML directly must look for SaleDetail.
        ''' </summary>
        Private saleDetailField As SaleOrderDetail
        
        ''' <summary>
        ''' The getter returns the stored instance itself, with no copy, so setting fields through
        ''' InvoiceDetail.Product.ProductName changes the product this line holds.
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
        ''' The same DespatchDetail instance can also be reached from SaleDetail.DespatchDetail.
        ''' When it is, XmlSerializer writes it twice, and deserialization produces two separate
        ''' objects, not one shared instance.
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
        ''' The flag and the ReverseVat amount are stored separately. Setting the flag does not
        ''' compute or clear the amount, so both must be set together to stay consistent.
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
        ''' The getter and setter keep the same spelling as the element, so both must change
        ''' together with anything that reads the XML.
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
        
        ''' <summary>
        ''' Setting this does not also set DespatchDetail.SaleOrderDetail or the reverse link, so
        ''' each side of the relation has to be assigned explicitly.
        ''' </summary>
        Public Property SaleDetail() As SaleOrderDetail
            Get
                Return Me.saleDetailField
            End Get
            Set
                Me.saleDetailField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Catalogue entry for one product, reused by every line type in this namespace. All its
    ''' references to ReferenceData and Supplier are optional: each is omitted from the XML when
    ''' Nothing, and each comes back Nothing when the element is absent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Product
        Inherits ModelBase
        
        Private productCodeField As String
        
        Private productNameField As String
        
        Private productDescriptionField As String
        
        Private productCategoryField As ReferenceData
        
        Private productDepartmentField As ReferenceData
        
        Private manufacturerField As ReferenceData
        
        Private accountCodeField As String
        
        Private costAccountCodeField As String
        
        ''' <summary>
        ''' The supplier is nested whole, with its address, inside every product that carries it. A
        ''' product list where each entry sets this therefore repeats the full supplier data once
        ''' per product on the wire.
        ''' </summary>
        Private defaultSupplierField As Supplier
        
        ''' <summary>
        ''' SellingPrice, DealerPrice, DealerSpecialPrice and CostPrice are four unrelated stored
        ''' values. No ordering between them is enforced, so a dealer price above the selling price
        ''' is stored as given.
        ''' </summary>
        Private sellingPriceField As Decimal
        
        Private dealerPriceField As Decimal
        
        Private dealerSpecialPriceField As Decimal
        
        Private isActiveField As Boolean
        
        Private taxRateField As Decimal
        
        Private taxGroupField As ReferenceData
        
        Private costPriceField As Decimal
        
        ''' <summary>
        ''' Stock quantities here are Decimal, while line quantities elsewhere in this namespace are
        ''' Integer. If VB converts 2.5 into one of those Integer fields, it rounds to even, so 2.5
        ''' becomes 2 and 3.5 becomes 4.
        ''' </summary>
        Private qtyInStockField As Decimal
        
        Private connectabilityTypeField As ReferenceData
        
        Private isTrackableField As Boolean
        
        Private productCountryField As ReferenceData
        
        Private productClassField As ReferenceData
        
        Private modelField As String
        
        Private makeField As String
        
        ''' <summary>
        ''' Picture bytes are carried as raw arrays. The getter hands back the same array, so
        ''' writing into it changes this product's picture without going through the setter.
        ''' </summary>
        Private basicPictureField() As Byte
        
        Private webPictureField() As Byte
        
        Private isSharerTariffField As Boolean
        
        Private replenishingFormulaField As ReferenceData
        
        Private locationField As ReferenceData
        
        Private siteField As ReferenceData
        
        Private qtyAvailableForSaleField As Decimal
        
        Private handsetOptionField As Integer
        
        Private handsetOptionValueField As String
        
        Private excludeFromForecastField As Boolean
        
        Private excludeFromKeyIndicatorField As Boolean
        
        ''' <summary>
        ''' The reorder, minimum and maximum quantities are not checked against each other. A
        ''' minimum of 10 with a maximum of 5 is kept exactly as set.
        ''' </summary>
        Private reorderQuantityField As Integer
        
        Private minimumQuantityField As Integer
        
        Private maximumQuantityField As Integer
        
        Private monthlyChargeField As Decimal
        
        Private assessmentCodeField As String
        
        Private assessmentRatingField As String
        
        Private tariffProfitabilityField As ReferenceData
        
        Private bonusBandField As ReferenceData
        
        Private isOwnProductField As Boolean
        
        Private applicationIDField As Integer
        
        Private dealerIDField As Integer
        
        ''' <summary>
        ''' An unset date stays at Date.MinValue and is still written. XmlSerializer writes a
        ''' Local-kind date with its UTC offset and an Unspecified-kind one without an offset, so
        ''' the Kind of the assigned value decides how the service reads the time.
        ''' </summary>
        Private effectiveDateField As Date
        
        Public Property ProductCode() As String
            Get
                Return Me.productCodeField
            End Get
            Set
                Me.productCodeField = value
            End Set
        End Property
        
        Public Property ProductName() As String
            Get
                Return Me.productNameField
            End Get
            Set
                Me.productNameField = value
            End Set
        End Property
        
        Public Property ProductDescription() As String
            Get
                Return Me.productDescriptionField
            End Get
            Set
                Me.productDescriptionField = value
            End Set
        End Property
        
        Public Property ProductCategory() As ReferenceData
            Get
                Return Me.productCategoryField
            End Get
            Set
                Me.productCategoryField = value
            End Set
        End Property
        
        Public Property ProductDepartment() As ReferenceData
            Get
                Return Me.productDepartmentField
            End Get
            Set
                Me.productDepartmentField = value
            End Set
        End Property
        
        Public Property Manufacturer() As ReferenceData
            Get
                Return Me.manufacturerField
            End Get
            Set
                Me.manufacturerField = value
            End Set
        End Property
        
        Public Property AccountCode() As String
            Get
                Return Me.accountCodeField
            End Get
            Set
                Me.accountCodeField = value
            End Set
        End Property
        
        Public Property CostAccountCode() As String
            Get
                Return Me.costAccountCodeField
            End Get
            Set
                Me.costAccountCodeField = value
            End Set
        End Property
        
        Public Property DefaultSupplier() As Supplier
            Get
                Return Me.defaultSupplierField
            End Get
            Set
                Me.defaultSupplierField = value
            End Set
        End Property
        
        Public Property SellingPrice() As Decimal
            Get
                Return Me.sellingPriceField
            End Get
            Set
                Me.sellingPriceField = value
            End Set
        End Property
        
        Public Property DealerPrice() As Decimal
            Get
                Return Me.dealerPriceField
            End Get
            Set
                Me.dealerPriceField = value
            End Set
        End Property
        
        Public Property DealerSpecialPrice() As Decimal
            Get
                Return Me.dealerSpecialPriceField
            End Get
            Set
                Me.dealerSpecialPriceField = value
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
        
        Public Property TaxRate() As Decimal
            Get
                Return Me.taxRateField
            End Get
            Set
                Me.taxRateField = value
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
        
        Public Property CostPrice() As Decimal
            Get
                Return Me.costPriceField
            End Get
            Set
                Me.costPriceField = value
            End Set
        End Property
        
        Public Property QtyInStock() As Decimal
            Get
                Return Me.qtyInStockField
            End Get
            Set
                Me.qtyInStockField = value
            End Set
        End Property
        
        Public Property ConnectabilityType() As ReferenceData
            Get
                Return Me.connectabilityTypeField
            End Get
            Set
                Me.connectabilityTypeField = value
            End Set
        End Property
        
        Public Property IsTrackable() As Boolean
            Get
                Return Me.isTrackableField
            End Get
            Set
                Me.isTrackableField = value
            End Set
        End Property
        
        Public Property ProductCountry() As ReferenceData
            Get
                Return Me.productCountryField
            End Get
            Set
                Me.productCountryField = value
            End Set
        End Property
        
        Public Property ProductClass() As ReferenceData
            Get
                Return Me.productClassField
            End Get
            Set
                Me.productClassField = value
            End Set
        End Property
        
        Public Property Model() As String
            Get
                Return Me.modelField
            End Get
            Set
                Me.modelField = value
            End Set
        End Property
        
        Public Property Make() As String
            Get
                Return Me.makeField
            End Get
            Set
                Me.makeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The base64Binary data type makes XmlSerializer write the bytes as base64 text, so every
        ''' 3 bytes become 4 characters and a 300-byte picture adds 400 characters to the element. A
        ''' Nothing array omits the element, while an empty array writes it with no content.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Property BasicPicture() As Byte()
            Get
                Return Me.basicPictureField
            End Get
            Set
                Me.basicPictureField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The same base64 rule applies here, so a product carrying both pictures pays that size
        ''' cost twice in each message that includes the product.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Property WebPicture() As Byte()
            Get
                Return Me.webPictureField
            End Get
            Set
                Me.webPictureField = value
            End Set
        End Property
        
        Public Property IsSharerTariff() As Boolean
            Get
                Return Me.isSharerTariffField
            End Get
            Set
                Me.isSharerTariffField = value
            End Set
        End Property
        
        Public Property ReplenishingFormula() As ReferenceData
            Get
                Return Me.replenishingFormulaField
            End Get
            Set
                Me.replenishingFormulaField = value
            End Set
        End Property
        
        Public Property Location() As ReferenceData
            Get
                Return Me.locationField
            End Get
            Set
                Me.locationField = value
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
        
        Public Property QtyAvailableForSale() As Decimal
            Get
                Return Me.qtyAvailableForSaleField
            End Get
            Set
                Me.qtyAvailableForSaleField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The Integer and its companion string value are stored independently. Nothing links one
        ''' to the other, so a caller that changes one must also set the other.
        ''' </summary>
        Public Property HandsetOption() As Integer
            Get
                Return Me.handsetOptionField
            End Get
            Set
                Me.handsetOptionField = value
            End Set
        End Property
        
        Public Property HandsetOptionValue() As String
            Get
                Return Me.handsetOptionValueField
            End Get
            Set
                Me.handsetOptionValueField = value
            End Set
        End Property
        
        Public Property ExcludeFromForecast() As Boolean
            Get
                Return Me.excludeFromForecastField
            End Get
            Set
                Me.excludeFromForecastField = value
            End Set
        End Property
        
        Public Property ExcludeFromKeyIndicator() As Boolean
            Get
                Return Me.excludeFromKeyIndicatorField
            End Get
            Set
                Me.excludeFromKeyIndicatorField = value
            End Set
        End Property
        
        Public Property ReorderQuantity() As Integer
            Get
                Return Me.reorderQuantityField
            End Get
            Set
                Me.reorderQuantityField = value
            End Set
        End Property
        
        Public Property MinimumQuantity() As Integer
            Get
                Return Me.minimumQuantityField
            End Get
            Set
                Me.minimumQuantityField = value
            End Set
        End Property
        
        Public Property MaximumQuantity() As Integer
            Get
                Return Me.maximumQuantityField
            End Get
            Set
                Me.maximumQuantityField = value
            End Set
        End Property
        
        Public Property MonthlyCharge() As Decimal
            Get
                Return Me.monthlyChargeField
            End Get
            Set
                Me.monthlyChargeField = value
            End Set
        End Property
        
        Public Property AssessmentCode() As String
            Get
                Return Me.assessmentCodeField
            End Get
            Set
                Me.assessmentCodeField = value
            End Set
        End Property
        
        Public Property AssessmentRating() As String
            Get
                Return Me.assessmentRatingField
            End Get
            Set
                Me.assessmentRatingField = value
            End Set
        End Property
        
        Public Property TariffProfitability() As ReferenceData
            Get
                Return Me.tariffProfitabilityField
            End Get
            Set
                Me.tariffProfitabilityField = value
            End Set
        End Property
        
        Public Property BonusBand() As ReferenceData
            Get
                Return Me.bonusBandField
            End Get
            Set
                Me.bonusBandField = value
            End Set
        End Property
        
        Public Property IsOwnProduct() As Boolean
            Get
                Return Me.isOwnProductField
            End Get
            Set
                Me.isOwnProductField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This ID and DealerID are plain integers, 0 when unset and sent as 0, with no check that
        ''' they refer to anything.
        ''' </summary>
        Public Property ApplicationID() As Integer
            Get
                Return Me.applicationIDField
            End Get
            Set
                Me.applicationIDField = value
            End Set
        End Property
        
        Public Property DealerID() As Integer
            Get
                Return Me.dealerIDField
            End Get
            Set
                Me.dealerIDField = value
            End Set
        End Property
        
        Public Property EffectiveDate() As Date
            Get
                Return Me.effectiveDateField
            End Get
            Set
                Me.effectiveDateField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Supplier summary nested inside Product.DefaultSupplier. Its address is another optional
    ''' nested object, omitted when Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Supplier
        Inherits ModelBase
        
        Private supplierReferenceField As String
        
        Private supplierNameField As String
        
        ''' <summary>
        ''' The field name follows the property, which is why the P and O appear in this form; the
        ''' XML element itself is named POAddress.
        ''' </summary>
        Private pOAddressField As Address
        
        ''' <summary>
        ''' This flag is held per Supplier object, not per product, and nothing here stops more than
        ''' one supplier marked as default from appearing in the same message.
        ''' </summary>
        Private isDefaultField As Boolean
        
        Public Property SupplierReference() As String
            Get
                Return Me.supplierReferenceField
            End Get
            Set
                Me.supplierReferenceField = value
            End Set
        End Property
        
        Public Property SupplierName() As String
            Get
                Return Me.supplierNameField
            End Get
            Set
                Me.supplierNameField = value
            End Set
        End Property
        
        Public Property POAddress() As Address
            Get
                Return Me.pOAddressField
            End Get
            Set
                Me.pOAddressField = value
            End Set
        End Property
        
        Public Property IsDefault() As Boolean
            Get
                Return Me.isDefaultField
            End Get
            Set
                Me.isDefaultField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One despatch line. It links upward to a sale-order line or a supplier return and downward to
    ''' the individual tracked items sent out. Its quantity and its item array are separate values,
    ''' so QuantityDespatched 3 with two DespatchItems is stored without complaint.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class DespatchDetail
        Inherits ModelBase
        
        ''' <summary>
        ''' The numeric IDs sit beside the object references with no link between them, so
        ''' OrderDetailID can point to a different line than the SaleOrderDetail object carried
        ''' here.
        ''' </summary>
        Private orderDetailIDField As Integer
        
        Private orderDetailSequenceField As Integer
        
        Private productField As Product
        
        Private quantityDespatchedField As Integer
        
        ''' <summary>
        ''' XmlSerializer writes this array as a DespatchItems wrapper element holding one
        ''' DespatchItem element per entry. When the array is Nothing, no wrapper is written and
        ''' reading it back gives Nothing. An empty array writes an empty wrapper, which comes back
        ''' as a zero-length array, so loops must handle Nothing first.
        ''' </summary>
        Private despatchItemsField() As DespatchItem
        
        Private taxAmountField As Decimal
        
        Private totalAmountField As Decimal
        
        Private discountField As Decimal
        
        Private supplierReturnDetailField As SupplierReturnDetails
        
        ''' <summary>
        ''' This back-reference to the sale-order line is the usual way to close a loop with
        ''' SaleOrderDetail.DespatchDetail. If both are set to each other, serialization throws
        ''' before anything is sent.
        ''' </summary>
        Private saleOrderDetailField As SaleOrderDetail
        
        ''' <summary>
        ''' The flag is a plain Boolean, so an unset value is sent as false rather than left out.
        ''' </summary>
        Private isCourriorField As Boolean
        
        Public Property OrderDetailID() As Integer
            Get
                Return Me.orderDetailIDField
            End Get
            Set
                Me.orderDetailIDField = value
            End Set
        End Property
        
        Public Property OrderDetailSequence() As Integer
            Get
                Return Me.orderDetailSequenceField
            End Get
            Set
                Me.orderDetailSequenceField = value
            End Set
        End Property
        
        Public Property Product() As Product
            Get
                Return Me.productField
            End Get
            Set
                Me.productField = value
            End Set
        End Property
        
        Public Property QuantityDespatched() As Integer
            Get
                Return Me.quantityDespatchedField
            End Get
            Set
                Me.quantityDespatchedField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The getter returns the stored array itself. Replacing an element in the returned array
        ''' changes this despatch line, while resizing means assigning a new array through the
        ''' setter.
        ''' </summary>
        Public Property DespatchItems() As DespatchItem()
            Get
                Return Me.despatchItemsField
            End Get
            Set
                Me.despatchItemsField = value
            End Set
        End Property
        
        Public Property TaxAmount() As Decimal
            Get
                Return Me.taxAmountField
            End Get
            Set
                Me.taxAmountField = value
            End Set
        End Property
        
        Public Property TotalAmount() As Decimal
            Get
                Return Me.totalAmountField
            End Get
            Set
                Me.totalAmountField = value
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
        
        Public Property SupplierReturnDetail() As SupplierReturnDetails
            Get
                Return Me.supplierReturnDetailField
            End Get
            Set
                Me.supplierReturnDetailField = value
            End Set
        End Property
        
        Public Property SaleOrderDetail() As SaleOrderDetail
            Get
                Return Me.saleOrderDetailField
            End Get
            Set
                Me.saleOrderDetailField = value
            End Set
        End Property
        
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
    ''' A single-field wrapper, so each entry in DespatchDetail.DespatchItems is written as a
    ''' DespatchItem element around one TrackableItem element. An entry whose TrackableItem is
    ''' Nothing is written as an empty DespatchItem element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class DespatchItem
        Inherits ModelBase
        
        Private trackableItemField As TrackableItem
        
        Public Property TrackableItem() As TrackableItem
            Get
                Return Me.trackableItemField
            End Get
            Set
                Me.trackableItemField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One tracked unit or batch, with its identifying numbers, its place in stock and its cost.
    ''' Both the received and despatched dates are value types, so each is always present on the
    ''' wire even when unknown.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class TrackableItem
        Inherits ModelBase
        
        ''' <summary>
        ''' A single tracked item can carry several numbers, each with its own format. This array
        ''' follows the same rules as other arrays here: a TrackableItemNumbers wrapper, Nothing
        ''' when absent and zero-length when empty.
        ''' </summary>
        Private trackableItemNumbersField() As TrackableItemNumber
        
        Private itemStatusField As ReferenceData
        
        Private batchNumberField As String
        
        ''' <summary>
        ''' BatchQuantity is not compared with anything, so a batch number with a quantity of 0 is
        ''' stored and sent as set.
        ''' </summary>
        Private batchQuantityField As Integer
        
        Private siteField As ReferenceData
        
        Private locationField As ReferenceData
        
        Private containerField As ReferenceData
        
        Private actualCostField As Decimal
        
        ''' <summary>
        ''' Both dates default to Date.MinValue, so an item never despatched still sends a
        ''' despatched date, and readers have to treat that minimum value as "none".
        ''' </summary>
        Private receivedDateField As Date
        
        Private despatchedDateField As Date
        
        Public Property TrackableItemNumbers() As TrackableItemNumber()
            Get
                Return Me.trackableItemNumbersField
            End Get
            Set
                Me.trackableItemNumbersField = value
            End Set
        End Property
        
        Public Property ItemStatus() As ReferenceData
            Get
                Return Me.itemStatusField
            End Get
            Set
                Me.itemStatusField = value
            End Set
        End Property
        
        Public Property BatchNumber() As String
            Get
                Return Me.batchNumberField
            End Get
            Set
                Me.batchNumberField = value
            End Set
        End Property
        
        Public Property BatchQuantity() As Integer
            Get
                Return Me.batchQuantityField
            End Get
            Set
                Me.batchQuantityField = value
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
        
        Public Property Location() As ReferenceData
            Get
                Return Me.locationField
            End Get
            Set
                Me.locationField = value
            End Set
        End Property
        
        Public Property Container() As ReferenceData
            Get
                Return Me.containerField
            End Get
            Set
                Me.containerField = value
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
        
        Public Property ReceivedDate() As Date
            Get
                Return Me.receivedDateField
            End Get
            Set
                Me.receivedDateField = value
            End Set
        End Property
        
        Public Property DespatchedDate() As Date
            Get
                Return Me.despatchedDateField
            End Get
            Set
                Me.despatchedDateField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Pairs one number string with its format reference. A Nothing format omits that element,
    ''' leaving the number without a stated format.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class TrackableItemNumber
        Inherits ModelBase
        
        Private trackableNumberField As String
        
        Private trackableFormatField As ReferenceData
        
        Public Property TrackableNumber() As String
            Get
                Return Me.trackableNumberField
            End Get
            Set
                Me.trackableNumberField = value
            End Set
        End Property
        
        Public Property TrackableFormat() As ReferenceData
            Get
                Return Me.trackableFormatField
            End Get
            Set
                Me.trackableFormatField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Header of a return to a supplier for one product, with reference strings, a credit date and
    ''' the individual returned items. CreditedAmount and Value are stored separately and are not
    ''' reconciled with each other or with the item count.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class SupplierReturnDetails
        Inherits ModelBase
        
        Private productField As Product
        
        Private supplierReturnReasonField As ReferenceData
        
        Private quantityField As Integer
        
        ''' <summary>
        ''' The field is named valueField, and its property is called Value, which matters for the
        ''' setter below.
        ''' </summary>
        Private valueField As Decimal
        
        Private noteField As String
        
        Private supplierAuthorisationReferenceField As String
        
        Private supplierCreditNoteReferenceField As String
        
        Private supplierCreditNoteDateField As Date
        
        Private creditedAmountField As Decimal
        
        ''' <summary>
        ''' Items are written inside a SupplierReturnItems wrapper, one SupplierReturnItem element
        ''' each. Quantity in this header is not checked against the array length, so a header
        ''' quantity of 4 with one item in the array is kept as is.
        ''' </summary>
        Private supplierReturnItemsField() As SupplierReturnItem
        
        Public Property Product() As Product
            Get
                Return Me.productField
            End Get
            Set
                Me.productField = value
            End Set
        End Property
        
        Public Property SupplierReturnReason() As ReferenceData
            Get
                Return Me.supplierReturnReasonField
            End Get
            Set
                Me.supplierReturnReasonField = value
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
        
        Public Property Value() As Decimal
            Get
                Return Me.valueField
            End Get
            Set
                ' Inside this setter, value is the implicit setter parameter, not the property
                ' Value, even though VB is not case-sensitive. The assignment therefore stores the
                ' incoming amount rather than reading the current property.
                Me.valueField = value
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
        
        Public Property SupplierAuthorisationReference() As String
            Get
                Return Me.supplierAuthorisationReferenceField
            End Get
            Set
                Me.supplierAuthorisationReferenceField = value
            End Set
        End Property
        
        Public Property SupplierCreditNoteReference() As String
            Get
                Return Me.supplierCreditNoteReferenceField
            End Get
            Set
                Me.supplierCreditNoteReferenceField = value
            End Set
        End Property
        
        Public Property SupplierCreditNoteDate() As Date
            Get
                Return Me.supplierCreditNoteDateField
            End Get
            Set
                Me.supplierCreditNoteDateField = value
            End Set
        End Property
        
        Public Property CreditedAmount() As Decimal
            Get
                Return Me.creditedAmountField
            End Get
            Set
                Me.creditedAmountField = value
            End Set
        End Property
        
        Public Property SupplierReturnItems() As SupplierReturnItem()
            Get
                Return Me.supplierReturnItemsField
            End Get
            Set
                Me.supplierReturnItemsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One returned unit. It refers to its return, despatch line, tracked item, reason and status
    ''' mostly by numeric ID, plus a product object and a status object. The IDs and the objects are
    ''' independent copies that can disagree.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class SupplierReturnItem
        Inherits ModelBase
        
        ''' <summary>
        ''' This is the only Long ID in the namespace, so values above 2,147,483,647 fit here but
        ''' would overflow the Integer IDs beside it.
        ''' </summary>
        Private supplierReturnIDField As Long
        
        Private despatchDetailIDField As Integer
        
        Private productField As Product
        
        Private trackableItemIDField As Integer
        
        Private supplierReturnReasonIDField As Integer
        
        Private supplierAuthorisationReferenceField As String
        
        Private returnCommentField As String
        
        Private quantityField As Integer
        
        Private bReturnedField As Boolean
        
        Private invoiceNumberField As String
        
        ''' <summary>
        ''' The status appears both as an ID and as a ReferenceData object. Setting one leaves the
        ''' other unchanged, so both must be updated together.
        ''' </summary>
        Private supplierReturnStatusIDField As Integer
        
        Private supplierReturnStatusField As ReferenceData
        
        ''' <summary>
        ''' LastUpdated is not stamped automatically; it keeps Date.MinValue until a caller or a
        ''' reply sets it.
        ''' </summary>
        Private lastUpdatedField As Date
        
        Public Property SupplierReturnID() As Long
            Get
                Return Me.supplierReturnIDField
            End Get
            Set
                Me.supplierReturnIDField = value
            End Set
        End Property
        
        Public Property DespatchDetailID() As Integer
            Get
                Return Me.despatchDetailIDField
            End Get
            Set
                Me.despatchDetailIDField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This property name starts with a lower-case letter, so its element is product, not
        ''' Product as in the other classes. XML element names are case-sensitive, so a reply that
        ''' uses Product leaves this field Nothing.
        ''' </summary>
        Public Property product() As Product
            Get
                Return Me.productField
            End Get
            Set
                Me.productField = value
            End Set
        End Property
        
        Public Property TrackableItemID() As Integer
            Get
                Return Me.trackableItemIDField
            End Get
            Set
                Me.trackableItemIDField = value
            End Set
        End Property
        
        Public Property SupplierReturnReasonID() As Integer
            Get
                Return Me.supplierReturnReasonIDField
            End Get
            Set
                Me.supplierReturnReasonIDField = value
            End Set
        End Property
        
        Public Property SupplierAuthorisationReference() As String
            Get
                Return Me.supplierAuthorisationReferenceField
            End Get
            Set
                Me.supplierAuthorisationReferenceField = value
            End Set
        End Property
        
        Public Property ReturnComment() As String
            Get
                Return Me.returnCommentField
            End Get
            Set
                Me.returnCommentField = value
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
        
        ''' <summary>
        ''' The element name is bReturned, exactly as written, and it is always sent, with false
        ''' meaning the item has not been marked returned.
        ''' </summary>
        Public Property bReturned() As Boolean
            Get
                Return Me.bReturnedField
            End Get
            Set
                Me.bReturnedField = value
            End Set
        End Property
        
        Public Property InvoiceNumber() As String
            Get
                Return Me.invoiceNumberField
            End Get
            Set
                Me.invoiceNumberField = value
            End Set
        End Property
        
        Public Property SupplierReturnStatusID() As Integer
            Get
                Return Me.supplierReturnStatusIDField
            End Get
            Set
                Me.supplierReturnStatusIDField = value
            End Set
        End Property
        
        Public Property SupplierReturnStatus() As ReferenceData
            Get
                Return Me.supplierReturnStatusField
            End Get
            Set
                Me.supplierReturnStatusField = value
            End Set
        End Property
        
        Public Property LastUpdated() As Date
            Get
                Return Me.lastUpdatedField
            End Get
            Set
                Me.lastUpdatedField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One sale-order line as the service sees it. It holds the product, prices, tax, connection
    ''' IDs, the tracked items sold and an optional despatch line. Several amounts appear twice
    ''' under different names; each is stored separately and none is computed from the others.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class SaleOrderDetail
        Inherits ModelBase
        
        Private productField As Product
        
        Private quantityField As Integer
        
        Private sellingPriceField As Decimal
        
        Private discountAmountField As Decimal
        
        ''' <summary>
        ''' TaxAmount and TotalTax are separate fields, as are ProductCost and CostPrice further
        ''' down. Setting one of a pair never fills the other, so code that reads either one must
        ''' know which one the service populated.
        ''' </summary>
        Private taxAmountField As Decimal
        
        Private taxRateField As Decimal
        
        Private sequenceNoField As Integer
        
        Private productCostField As Decimal
        
        Private noteField As String
        
        ''' <summary>
        ''' These tracked items sit directly on the sale line, separate from any
        ''' DespatchDetail.DespatchItems. The same TrackableItem placed in both is written twice and
        ''' comes back as two objects.
        ''' </summary>
        Private trackableItemsField() As TrackableItem
        
        ''' <summary>
        ''' Together with DespatchDetail.SaleOrderDetail, this link can form a loop. Only one
        ''' direction should be filled when the object is serialized, otherwise XmlSerializer
        ''' throws.
        ''' </summary>
        Private despatchDetailField As DespatchDetail
        
        Private repairOrderChargeIDField As Integer
        
        Private connectionComponentIDField As Integer
        
        Private connectionIDField As Integer
        
        Private isMandatoryConnectionField As Boolean
        
        Private isSimCardField As Boolean
        
        ''' <summary>
        ''' An ID of 0 is what an unset value looks like on the wire, so the receiving code must
        ''' treat 0 as "no existing line" rather than as a real reference.
        ''' </summary>
        Private existingSaleOrderDetailIDField As Integer
        
        ''' <summary>
        ''' The GRN object is nested whole and is omitted when Nothing. Its contents are not
        ''' described here.
        ''' </summary>
        Private gRNField As GRN
        
        Private exchangeRateField As Decimal
        
        Private dealerPriceField As Decimal
        
        Private costPriceField As Decimal
        
        Private totalTaxField As Decimal
        
        Private restockingFeeField As Decimal
        
        Private isConnectableField As Boolean
        
        Private isAddedByWebField As Boolean
        
        Private isAppliedReverseVATRuleField As Boolean
        
        Private productTaxRateField As Decimal
        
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
        
        Public Property SellingPrice() As Decimal
            Get
                Return Me.sellingPriceField
            End Get
            Set
                Me.sellingPriceField = value
            End Set
        End Property
        
        Public Property DiscountAmount() As Decimal
            Get
                Return Me.discountAmountField
            End Get
            Set
                Me.discountAmountField = value
            End Set
        End Property
        
        Public Property TaxAmount() As Decimal
            Get
                Return Me.taxAmountField
            End Get
            Set
                Me.taxAmountField = value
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
        
        Public Property SequenceNo() As Integer
            Get
                Return Me.sequenceNoField
            End Get
            Set
                Me.sequenceNoField = value
            End Set
        End Property
        
        Public Property ProductCost() As Decimal
            Get
                Return Me.productCostField
            End Get
            Set
                Me.productCostField = value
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
        
        Public Property TrackableItems() As TrackableItem()
            Get
                Return Me.trackableItemsField
            End Get
            Set
                Me.trackableItemsField = value
            End Set
        End Property
        
        Public Property DespatchDetail() As DespatchDetail
            Get
                Return Me.despatchDetailField
            End Get
            Set
                Me.despatchDetailField = value
            End Set
        End Property
        
        Public Property RepairOrderChargeID() As Integer
            Get
                Return Me.repairOrderChargeIDField
            End Get
            Set
                Me.repairOrderChargeIDField = value
            End Set
        End Property
        
        Public Property ConnectionComponentID() As Integer
            Get
                Return Me.connectionComponentIDField
            End Get
            Set
                Me.connectionComponentIDField = value
            End Set
        End Property
        
        Public Property ConnectionID() As Integer
            Get
                Return Me.connectionIDField
            End Get
            Set
                Me.connectionIDField = value
            End Set
        End Property
        
        Public Property IsMandatoryConnection() As Boolean
            Get
                Return Me.isMandatoryConnectionField
            End Get
            Set
                Me.isMandatoryConnectionField = value
            End Set
        End Property
        
        Public Property IsSimCard() As Boolean
            Get
                Return Me.isSimCardField
            End Get
            Set
                Me.isSimCardField = value
            End Set
        End Property
        
        Public Property ExistingSaleOrderDetailID() As Integer
            Get
                Return Me.existingSaleOrderDetailIDField
            End Get
            Set
                Me.existingSaleOrderDetailIDField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The property shares its name with its type, and the element is written as GRN.
        ''' </summary>
        Public Property GRN() As GRN
            Get
                Return Me.gRNField
            End Get
            Set
                Me.gRNField = value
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
        
        Public Property DealerPrice() As Decimal
            Get
                Return Me.dealerPriceField
            End Get
            Set
                Me.dealerPriceField = value
            End Set
        End Property
        
        Public Property CostPrice() As Decimal
            Get
                Return Me.costPriceField
            End Get
            Set
                Me.costPriceField = value
            End Set
        End Property
        
        Public Property TotalTax() As Decimal
            Get
                Return Me.totalTaxField
            End Get
            Set
                Me.totalTaxField = value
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
        
        Public Property IsConnectable() As Boolean
            Get
                Return Me.isConnectableField
            End Get
            Set
                Me.isConnectableField = value
            End Set
        End Property
        
        Public Property IsAddedByWeb() As Boolean
            Get
                Return Me.isAddedByWebField
            End Get
            Set
                Me.isAddedByWebField = value
            End Set
        End Property
        
        Public Property IsAppliedReverseVATRule() As Boolean
            Get
                Return Me.isAppliedReverseVATRuleField
            End Get
            Set
                Me.isAppliedReverseVATRuleField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This rate is kept apart from TaxRate, like the flag just above and its counterparts on
        ''' InvoiceDetail. Copying a SaleOrderDetail into an InvoiceDetail means assigning each of
        ''' these fields by hand, since no shown code maps one class to the other.
        ''' </summary>
        Public Property ProductTaxRate() As Decimal
            Get
                Return Me.productTaxRateField
            End Get
            Set
                Me.productTaxRateField = value
            End Set
        End Property
    End Class
End Namespace
