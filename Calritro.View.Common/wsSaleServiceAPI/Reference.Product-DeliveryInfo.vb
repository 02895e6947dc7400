' Defines the data shapes that a sale service exchanges as XML: products, suppliers, trackable
' stock items and their numbers, connections and their definitions, despatch lines, sale order
' lines, sale orders and delivery details. Each class is a plain holder whose private fields sit
' behind public read/write properties with no logic, so whatever a caller assigns is exactly what
' XmlSerializer writes out, and what it reads back is stored unchanged. The types form one object
' graph rooted at SaleOrder, which holds its customer, order lines, connections, payments,
' addresses and delivery information. Order lines point at products and trackable items, and
' despatch lines point back at order lines. Nothing here checks, totals or converts values, so
' every rule that ties one field to another rests with the code that fills these objects.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsSaleServiceAPI
    
    ''' <summary>
    ''' Product carries one catalogue item: identity, prices, tax, stock figures, reorder bounds,
    ''' pictures, flags and many ReferenceData classifications. The attributes let XmlSerializer map
    ''' it to an XML type in the namespace named by XmlTypeAttribute, mark it for runtime
    ''' serialization of its fields, and make the debugger step over its accessors. Element names
    ''' are taken from the property names exactly as written, so renaming a property or changing
    ''' that namespace means the XML no longer lines up with what the other side sends or expects.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Product
        Inherits ModelBase
        
        ''' <summary>
        ''' String fields start as Nothing; XmlSerializer leaves a Nothing string out of the output
        ''' entirely, and when an element is absent on read the field simply stays Nothing, so
        ''' readers must allow for it.
        ''' </summary>
        Private productCodeField As String
        
        Private productNameField As String
        
        Private productDescriptionField As String
        
        ''' <summary>
        ''' ReferenceData members are object references: one left as Nothing is omitted from the XML
        ''' and stays Nothing after a read, so code must test it before reaching into its members.
        ''' </summary>
        Private productCategoryField As ReferenceData
        
        Private productDepartmentField As ReferenceData
        
        Private manufacturerField As ReferenceData
        
        Private accountCodeField As String
        
        Private costAccountCodeField As String
        
        ''' <summary>
        ''' The Supplier is written inline as a full child element of the product, including its own
        ''' POAddress, so a product's XML grows with everything reachable from its supplier.
        ''' </summary>
        Private defaultSupplierField As Supplier
        
        ''' <summary>
        ''' Decimal, Boolean and Integer fields have no unset state: a price never assigned holds 0
        ''' and is still written, so the receiver sees an explicit 0 rather than a missing value and
        ''' cannot tell the two apart.
        ''' </summary>
        Private sellingPriceField As Decimal
        
        Private dealerPriceField As Decimal
        
        ''' <summary>
        ''' SellingPrice, DealerPrice and DealerSpecialPrice are stored independently; nothing
        ''' orders or relates them, so values such as 100, 80 and 90 are all kept exactly as given.
        ''' </summary>
        Private dealerSpecialPriceField As Decimal
        
        Private isActiveField As Boolean
        
        ''' <summary>
        ''' The rate is stored as passed and nothing here applies it to SellingPrice or fixes its
        ''' scale, so writers and readers must agree whether a value like 20 or 0.2 is meant.
        ''' </summary>
        Private taxRateField As Decimal
        
        Private taxGroupField As ReferenceData
        
        Private costPriceField As Decimal
        
        ''' <summary>
        ''' QtyInStock and QtyAvailableForSale are separate fields; setting one never adjusts the
        ''' other, so a product can carry 12 in stock and 5 available, or any other pair, exactly as
        ''' assigned.
        ''' </summary>
        Private qtyInStockField As Decimal
        
        Private connectabilityTypeField As ReferenceData
        
        Private isTrackableField As Boolean
        
        Private productCountryField As ReferenceData
        
        Private productClassField As ReferenceData
        
        Private modelField As String
        
        Private makeField As String
        
        ''' <summary>
        ''' Picture bytes are held as arrays; the property attribute makes XmlSerializer write them
        ''' as base64 text rather than as a list of numbers.
        ''' </summary>
        Private basicPictureField() As Byte
        
        Private webPictureField() As Byte
        
        Private isSharerTariffField As Boolean
        
        Private replenishingFormulaField As ReferenceData
        
        Private locationField As ReferenceData
        
        Private siteField As ReferenceData
        
        Private qtyAvailableForSaleField As Decimal
        
        Private handsetOptionField As Integer
        
        Private excludeFromForecastField As Boolean
        
        Private excludeFromKeyIndicatorField As Boolean
        
        ''' <summary>
        ''' ReorderQuantity, MinimumQuantity and MaximumQuantity are never checked against each
        ''' other; a minimum of 10 with a maximum of 5 is stored and sent unchanged.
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
        
        ''' <summary>
        ''' Like every property in this file, the getter returns the field and the setter stores
        ''' value as it arrives, with no validation, trimming or change notification.
        ''' </summary>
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
        ''' Marks the picture for base64 encoding, which writes every 3 bytes as 4 characters: a
        ''' 300-byte picture becomes 400 characters of element text, so large images swell the
        ''' message by about a third.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Property BasicPicture() As Byte()
            Get
                ' Returns the stored array itself, so a caller that writes into the returned bytes
                ' changes this product's picture in place.
                Return Me.basicPictureField
            End Get
            Set
                ' Keeps the caller's array reference; later changes the caller makes to that same
                ' array show up here as well.
                Me.basicPictureField = value
            End Set
        End Property
        
        ''' <summary>
        ''' WebPicture uses the same base64 encoding as BasicPicture but is a separate field;
        ''' setting one never fills or clears the other.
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
        
        ''' <summary>
        ''' Not derived from QtyInStock or from any order; the value is whatever was last assigned
        ''' or read from the XML.
        ''' </summary>
        Public Property QtyAvailableForSale() As Decimal
            Get
                Return Me.qtyAvailableForSaleField
            End Get
            Set
                Me.qtyAvailableForSaleField = value
            End Set
        End Property
        
        Public Property HandsetOption() As Integer
            Get
                Return Me.handsetOptionField
            End Get
            Set
                Me.handsetOptionField = value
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
        
        ''' <summary>
        ''' Assigning a minimum does not clamp or compare against MaximumQuantity; callers must keep
        ''' the two in a sensible order themselves.
        ''' </summary>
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
    End Class
    
    ''' <summary>
    ''' Supplier pairs a reference and a name with an Address and a default flag. A Product holds
    ''' one through DefaultSupplier, and when that product is serialized the whole supplier, address
    ''' included, is written inside the product's element.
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
        
        Private pOAddressField As Address
        
        ''' <summary>
        ''' IsDefault is a plain flag; nothing here ensures that only one supplier in a set has it,
        ''' so several may carry True at once.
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
        
        ''' <summary>
        ''' The element name is POAddress, matching the property spelling; the backing field's
        ''' lower-case first letter has no effect on the XML.
        ''' </summary>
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
    ''' TrackableItem records one tracked batch or unit of stock: its identifying numbers, status,
    ''' batch number and quantity, where it is held, its actual cost and when it was received and
    ''' despatched. SaleOrderDetail lists these in TrackableItems and DespatchItem wraps one, so the
    ''' same in-memory instance can be reached from both an order line and a despatch line.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class TrackableItem
        Inherits ModelBase
        
        ''' <summary>
        ''' Holds any number of TrackableItemNumber entries; XmlSerializer writes a
        ''' TrackableItemNumbers element with one TrackableItemNumber child per entry, and leaves
        ''' the element out when the array is Nothing.
        ''' </summary>
        Private trackableItemNumbersField() As TrackableItemNumber
        
        Private itemStatusField As ReferenceData
        
        Private batchNumberField As String
        
        ''' <summary>
        ''' BatchQuantity is not compared with the length of TrackableItemNumbers; a batch of 5 with
        ''' only 2 numbers is kept as given.
        ''' </summary>
        Private batchQuantityField As Integer
        
        Private siteField As ReferenceData
        
        Private locationField As ReferenceData
        
        Private actualCostField As Decimal
        
        ''' <summary>
        ''' A Date never assigned holds DateTime.MinValue and is still written as that value,
        ''' because a plain DateTime has no empty state; receivers must treat that minimum as not
        ''' yet received.
        ''' </summary>
        Private receivedDateField As Date
        
        ''' <summary>
        ''' No ordering between ReceivedDate and DespatchedDate is enforced, so a despatch date
        ''' earlier than the receipt date is stored without complaint.
        ''' </summary>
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
        
        ''' <summary>
        ''' ActualCost belongs to this item alone and is not read from or written to
        ''' Product.CostPrice.
        ''' </summary>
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
    ''' TrackableItemNumber is one identifier for a trackable item together with a ReferenceData
    ''' describing its format; a TrackableItem may hold several, each written as its own child
    ''' element.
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
        
        ''' <summary>
        ''' The number is not checked against TrackableFormat; any string, including Nothing, is
        ''' accepted.
        ''' </summary>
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
    ''' Connection gathers what a SaleOrder keeps for each entry in its Connections array: provider
    ''' and network, several numbers and references, lifecycle dates, the components that make it
    ''' up, extra commissions, the customer, its ConnectionDefinition, a duration, a dealer and a
    ''' site. Single components sit in their own properties while repeating ones live in arrays, and
    ''' every value is stored as assigned with no cross-checks.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Connection
        Inherits ModelBase
        
        ''' <summary>
        ''' Connection keeps its own ServiceProvider and Network even though ConnectionDefinition
        ''' has properties of the same names; nothing here keeps the two pairs matching.
        ''' </summary>
        Private serviceProviderField As ReferenceData
        
        Private networkField As ReferenceData
        
        ''' <summary>
        ''' ConnectionTypeID is a bare Integer, separate from the ConnectionType ReferenceData on
        ''' ConnectionDefinition; setting one never updates the other.
        ''' </summary>
        Private connectionTypeIDField As Integer
        
        Private phoneNumberField As String
        
        Private pacNumberField As String
        
        ''' <summary>
        ''' Like the other Date fields of this class, an unset value is DateTime.MinValue and is
        ''' still written to the XML.
        ''' </summary>
        Private pacExpiryDateField As Date
        
        Private existingPhoneNumberToPortField As String
        
        Private portEstimatedActivationDateField As Date
        
        Private agreementReferenceField As String
        
        Private alternateAgreementReferenceField As String
        
        Private userNameField As String
        
        Private creditReferenceField As String
        
        Private connectionDateField As Date
        
        Private connectionRenewalDateField As Date
        
        Private billingDateField As Date
        
        ''' <summary>
        ''' There is no separate disconnected flag: a connection whose DisconnectedDate was never
        ''' set still sends DateTime.MinValue, and code reading it must treat that value as no date.
        ''' </summary>
        Private disconnectedDateField As Date
        
        Private commentField As String
        
        ''' <summary>
        ''' HandSet, Tarrif and SimCard each hold at most one ConnectionComponent; TarrifOptions,
        ''' Services and OtherComponents hold lists of the same type.
        ''' </summary>
        Private handSetField As ConnectionComponent
        
        Private tarrifField As ConnectionComponent
        
        Private simCardField As ConnectionComponent
        
        ''' <summary>
        ''' Each ConnectionComponent array is written as a wrapper element named after the property
        ''' with one ConnectionComponent child per entry; a Nothing array is omitted and reads back
        ''' as Nothing.
        ''' </summary>
        Private tarrifOptionsField() As ConnectionComponent
        
        Private servicesField() As ConnectionComponent
        
        Private otherComponentsField() As ConnectionComponent
        
        Private additionalCommissionsField() As Commission
        
        ''' <summary>
        ''' XmlSerializer does not preserve shared references, so if this Customer is the same
        ''' object as the owning SaleOrder's Customer, it is written twice and comes back as two
        ''' separate copies after a round trip.
        ''' </summary>
        Private customerField As Customer
        
        ''' <summary>
        ''' The property is spelled Connectiondefinition with a lower-case d, and XML names are
        ''' case-sensitive, so that exact spelling is the element name on the wire.
        ''' </summary>
        Private connectiondefinitionField As ConnectionDefinition
        
        Private connectionDurationField As Integer
        
        Private dealerIDField As Integer
        
        Private registeredDateField As Date
        
        Private siteField As ReferenceData
        
        Public Property ServiceProvider() As ReferenceData
            Get
                Return Me.serviceProviderField
            End Get
            Set
                Me.serviceProviderField = value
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
        
        Public Property ConnectionTypeID() As Integer
            Get
                Return Me.connectionTypeIDField
            End Get
            Set
                Me.connectionTypeIDField = value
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
        
        Public Property PacNumber() As String
            Get
                Return Me.pacNumberField
            End Get
            Set
                Me.pacNumberField = value
            End Set
        End Property
        
        Public Property PacExpiryDate() As Date
            Get
                Return Me.pacExpiryDateField
            End Get
            Set
                Me.pacExpiryDateField = value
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
        
        Public Property PortEstimatedActivationDate() As Date
            Get
                Return Me.portEstimatedActivationDateField
            End Get
            Set
                Me.portEstimatedActivationDateField = value
            End Set
        End Property
        
        Public Property AgreementReference() As String
            Get
                Return Me.agreementReferenceField
            End Get
            Set
                Me.agreementReferenceField = value
            End Set
        End Property
        
        Public Property AlternateAgreementReference() As String
            Get
                Return Me.alternateAgreementReferenceField
            End Get
            Set
                Me.alternateAgreementReferenceField = value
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
        
        Public Property CreditReference() As String
            Get
                Return Me.creditReferenceField
            End Get
            Set
                Me.creditReferenceField = value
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
        
        Public Property ConnectionRenewalDate() As Date
            Get
                Return Me.connectionRenewalDateField
            End Get
            Set
                Me.connectionRenewalDateField = value
            End Set
        End Property
        
        Public Property BillingDate() As Date
            Get
                Return Me.billingDateField
            End Get
            Set
                Me.billingDateField = value
            End Set
        End Property
        
        Public Property DisconnectedDate() As Date
            Get
                Return Me.disconnectedDateField
            End Get
            Set
                Me.disconnectedDateField = value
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
        
        ''' <summary>
        ''' The element is HandSet with a capital S, as declared, and must match that case exactly
        ''' in incoming XML to be read.
        ''' </summary>
        Public Property HandSet() As ConnectionComponent
            Get
                Return Me.handSetField
            End Get
            Set
                Me.handSetField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Tarrif is used as the element name exactly as spelled; changing the spelling here
        ''' changes the XML element and the value would no longer be read from or sent as before.
        ''' </summary>
        Public Property Tarrif() As ConnectionComponent
            Get
                Return Me.tarrifField
            End Get
            Set
                Me.tarrifField = value
            End Set
        End Property
        
        Public Property SimCard() As ConnectionComponent
            Get
                Return Me.simCardField
            End Get
            Set
                Me.simCardField = value
            End Set
        End Property
        
        Public Property TarrifOptions() As ConnectionComponent()
            Get
                Return Me.tarrifOptionsField
            End Get
            Set
                Me.tarrifOptionsField = value
            End Set
        End Property
        
        Public Property Services() As ConnectionComponent()
            Get
                Return Me.servicesField
            End Get
            Set
                Me.servicesField = value
            End Set
        End Property
        
        Public Property OtherComponents() As ConnectionComponent()
            Get
                Return Me.otherComponentsField
            End Get
            Set
                Me.otherComponentsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The getter hands back the array itself; arrays are fixed in size, so adding a commission
        ''' means building a new array and assigning it through this setter.
        ''' </summary>
        Public Property AdditionalCommissions() As Commission()
            Get
                Return Me.additionalCommissionsField
            End Get
            Set
                Me.additionalCommissionsField = value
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
        
        Public Property Connectiondefinition() As ConnectionDefinition
            Get
                Return Me.connectiondefinitionField
            End Get
            Set
                Me.connectiondefinitionField = value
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
        
        Public Property DealerID() As Integer
            Get
                Return Me.dealerIDField
            End Get
            Set
                Me.dealerIDField = value
            End Set
        End Property
        
        ''' <summary>
        ''' RegisteredDate, ConnectionDate, BillingDate and the other dates are independent; none is
        ''' computed from ConnectionDuration or from another date.
        ''' </summary>
        Public Property RegisteredDate() As Date
            Get
                Return Me.registeredDateField
            End Get
            Set
                Me.registeredDateField = value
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
    End Class
    
    ''' <summary>
    ''' ConnectionDefinition groups four ReferenceData values with a pre-pay flag. It does not
    ''' inherit ModelBase, so only the five properties declared here appear in its XML, unlike the
    ''' classes around it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ConnectionDefinition
        
        Private definitionField As ReferenceData
        
        Private networkField As ReferenceData
        
        Private serviceProviderField As ReferenceData
        
        Private connectionTypeField As ReferenceData
        
        Private bPrePayField As Boolean
        
        Public Property Definition() As ReferenceData
            Get
                Return Me.definitionField
            End Get
            Set
                Me.definitionField = value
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
        
        Public Property ServiceProvider() As ReferenceData
            Get
                Return Me.serviceProviderField
            End Get
            Set
                Me.serviceProviderField = value
            End Set
        End Property
        
        Public Property ConnectionType() As ReferenceData
            Get
                Return Me.connectionTypeField
            End Get
            Set
                Me.connectionTypeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The element name keeps the lower-case leading b of bPrePay, because XmlSerializer uses
        ''' the property name exactly.
        ''' </summary>
        Public Property bPrePay() As Boolean
            Get
                Return Me.bPrePayField
            End Get
            Set
                Me.bPrePayField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' DespatchItem wraps exactly one TrackableItem and is listed in DespatchDetail.DespatchItems.
    ''' Holding the item by reference lets a despatch line and an order line share one instance in
    ''' memory, but after an XML round trip each side gets its own copy.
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
    ''' DespatchDetail is one despatched line: the order line it answers by ID and sequence, the
    ''' product, how many units went out, the tracked items sent, tax, total and discount amounts,
    ''' and a link to its SaleOrderDetail. SaleOrderDetail has a DespatchDetail property pointing
    ''' the other way, and XmlSerializer cannot write an object cycle, so when this graph is
    ''' serialized the two objects must not both point at each other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class DespatchDetail
        Inherits ModelBase
        
        Private orderDetailIDField As Integer
        
        Private orderDetailSequenceField As Integer
        
        Private productField As Product
        
        ''' <summary>
        ''' QuantityDespatched is not compared with the length of DespatchItems or with
        ''' SaleOrderDetail.Quantity; a value of 3 with 2 items is stored as given.
        ''' </summary>
        Private quantityDespatchedField As Integer
        
        Private despatchItemsField() As DespatchItem
        
        Private taxAmountField As Decimal
        
        ''' <summary>
        ''' TotalAmount is not computed from TaxAmount, Discount or any price; for example a tax of
        ''' 2 and a discount of 1 leave the total at 0 until a caller sets it.
        ''' </summary>
        Private totalAmountField As Decimal
        
        Private discountField As Decimal
        
        ''' <summary>
        ''' Setting this link does not set the reverse SaleOrderDetail.DespatchDetail; each
        ''' direction is assigned separately.
        ''' </summary>
        Private saleOrderDetailField As SaleOrderDetail
        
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
        
        Public Property SaleOrderDetail() As SaleOrderDetail
            Get
                Return Me.saleOrderDetailField
            End Get
            Set
                Me.saleOrderDetailField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' SaleOrderDetail is one order line: the product, quantity, unit selling price, discount and
    ''' tax amounts, sequence number, cost, a note, the trackable items assigned to it and the
    ''' DespatchDetail recording how it was sent. SaleOrder holds these in SaleOrderDetails, and
    ''' every amount here is stored, never derived.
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
        
        ''' <summary>
        ''' This price is the line's own field; changing Product.SellingPrice afterwards leaves it
        ''' untouched, and setting it here does not alter the product.
        ''' </summary>
        Private sellingPriceField As Decimal
        
        Private discountAmountField As Decimal
        
        Private taxAmountField As Decimal
        
        ''' <summary>
        ''' SequenceNo is not tied by any code here to DespatchDetail.OrderDetailSequence; keeping
        ''' the two matching is up to the caller.
        ''' </summary>
        Private sequenceNoField As Integer
        
        Private productCostField As Decimal
        
        Private noteField As String
        
        ''' <summary>
        ''' The count of trackable items is not checked against Quantity; a line for 4 units may
        ''' list any number of items, including none or Nothing.
        ''' </summary>
        Private trackableItemsField() As TrackableItem
        
        ''' <summary>
        ''' Setting this does not set DespatchDetail.SaleOrderDetail in return; if both directions
        ''' are filled on the same pair, serialization of the graph hits the cycle described on
        ''' DespatchDetail.
        ''' </summary>
        Private despatchDetailField As DespatchDetail
        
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
    End Class
    
    ''' <summary>
    ''' SaleOrder is the root of an order: references and dates, customer, lines, connections,
    ''' payments, delivery and invoice addresses, totals, a run of status flags, notes, invoice data
    ''' and where and by whom it was taken. Serializing it writes everything reachable from it, so
    ''' each line's product, supplier and items are embedded in full. Totals and flags are plain
    ''' stored values that nothing here keeps in step with the lines.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class SaleOrder
        Inherits ModelBase
        
        Private orderReferenceField As String
        
        Private channelField As ReferenceData
        
        Private currencyField As ReferenceData
        
        Private saleDateField As Date
        
        Private isCreditCheckCompletedField As Boolean
        
        ''' <summary>
        ''' The field has type DeliveryInfo but the property is spelled DeliveryInfomation, and that
        ''' spelling is the element name used in the XML.
        ''' </summary>
        Private deliveryInfomationField As DeliveryInfo
        
        Private customerField As Customer
        
        ''' <summary>
        ''' TotalTax, TotalAmount and TotalDiscount are not summed from these lines: two lines with
        ''' TaxAmount 2 and 3 leave TotalTax at 0 until a caller sets it to 5.
        ''' </summary>
        Private saleOrderDetailsField() As SaleOrderDetail
        
        Private connectionsField() As Connection
        
        Private paymentsField() As Payment
        
        ''' <summary>
        ''' DeliveryAddress and InvoiceAddress are separate references; assigning one Address object
        ''' to both writes it twice and reads back as two independent copies.
        ''' </summary>
        Private deliveryAddressField As Address
        
        Private invoiceAddressField As Address
        
        Private stockAvailabilityField As ReferenceData
        
        Private totalTaxField As Decimal
        
        Private totalAmountField As Decimal
        
        Private totalDiscountField As Decimal
        
        ''' <summary>
        ''' IsRequirementCompleted, IsSaleOrderApproved and IsSaleOrderValidated are independent
        ''' Booleans; no order among them is enforced, so an order can be marked approved while not
        ''' validated.
        ''' </summary>
        Private isRequirementCompletedField As Boolean
        
        Private isSaleOrderApprovedField As Boolean
        
        Private isSaleOrderValidatedField As Boolean
        
        Private pOReferenceField As String
        
        Private pOReferenceProofField As Proof
        
        Private contactPersonField As String
        
        Private customerSaleOrderRefField As String
        
        Private shortNoteField As String
        
        ''' <summary>
        ''' The completed flag and AddressVerificationReference are set separately; True with a
        ''' Nothing reference, or the reverse, is stored as given.
        ''' </summary>
        Private isAddressVerificationCompletedField As Boolean
        
        Private addressVerificationReferenceField As AddressVerification
        
        Private despatchCompletedStatusField As ReferenceData
        
        Private noteField As String
        
        Private internalNoteField As String
        
        Private deliveryInstructionField As String
        
        Private orderValidationNoteField As String
        
        ''' <summary>
        ''' SaleInvoiceID is a Long that is 0 until assigned and is always written; it is not linked
        ''' to InvoiceReference, which is a separate string.
        ''' </summary>
        Private saleInvoiceIDField As Long
        
        ''' <summary>
        ''' IsVATExcluded is only stored; it does not change TotalTax or any line's TaxAmount.
        ''' </summary>
        Private isVATExcludedField As Boolean
        
        Private applicationField As ReferenceData
        
        Private siteField As ReferenceData
        
        Private locationField As ReferenceData
        
        ''' <summary>
        ''' EmployeeID is a bare Long; like the other numeric fields it has no unset state and is
        ''' sent as 0 when never assigned.
        ''' </summary>
        Private employeeIDField As Long
        
        Private isTandCReadField As Boolean
        
        Private invoiceReferenceField As String
        
        ''' <summary>
        ''' TrackableNo is a single string on the order, independent of the TrackableItemNumbers
        ''' held by the items on its lines.
        ''' </summary>
        Private trackableNoField As String
        
        Public Property OrderReference() As String
            Get
                Return Me.orderReferenceField
            End Get
            Set
                Me.orderReferenceField = value
            End Set
        End Property
        
        Public Property Channel() As ReferenceData
            Get
                Return Me.channelField
            End Get
            Set
                Me.channelField = value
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
        
        Public Property SaleDate() As Date
            Get
                Return Me.saleDateField
            End Get
            Set
                Me.saleDateField = value
            End Set
        End Property
        
        Public Property IsCreditCheckCompleted() As Boolean
            Get
                Return Me.isCreditCheckCompletedField
            End Get
            Set
                Me.isCreditCheckCompletedField = value
            End Set
        End Property
        
        Public Property DeliveryInfomation() As DeliveryInfo
            Get
                Return Me.deliveryInfomationField
            End Get
            Set
                Me.deliveryInfomationField = value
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
        
        Public Property SaleOrderDetails() As SaleOrderDetail()
            Get
                Return Me.saleOrderDetailsField
            End Get
            Set
                Me.saleOrderDetailsField = value
            End Set
        End Property
        
        Public Property Connections() As Connection()
            Get
                Return Me.connectionsField
            End Get
            Set
                Me.connectionsField = value
            End Set
        End Property
        
        Public Property Payments() As Payment()
            Get
                Return Me.paymentsField
            End Get
            Set
                Me.paymentsField = value
            End Set
        End Property
        
        Public Property DeliveryAddress() As Address
            Get
                Return Me.deliveryAddressField
            End Get
            Set
                Me.deliveryAddressField = value
            End Set
        End Property
        
        Public Property InvoiceAddress() As Address
            Get
                Return Me.invoiceAddressField
            End Get
            Set
                Me.invoiceAddressField = value
            End Set
        End Property
        
        Public Property StockAvailability() As ReferenceData
            Get
                Return Me.stockAvailabilityField
            End Get
            Set
                Me.stockAvailabilityField = value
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
        
        Public Property TotalAmount() As Decimal
            Get
                Return Me.totalAmountField
            End Get
            Set
                Me.totalAmountField = value
            End Set
        End Property
        
        Public Property TotalDiscount() As Decimal
            Get
                Return Me.totalDiscountField
            End Get
            Set
                Me.totalDiscountField = value
            End Set
        End Property
        
        Public Property IsRequirementCompleted() As Boolean
            Get
                Return Me.isRequirementCompletedField
            End Get
            Set
                Me.isRequirementCompletedField = value
            End Set
        End Property
        
        Public Property IsSaleOrderApproved() As Boolean
            Get
                Return Me.isSaleOrderApprovedField
            End Get
            Set
                Me.isSaleOrderApprovedField = value
            End Set
        End Property
        
        Public Property IsSaleOrderValidated() As Boolean
            Get
                Return Me.isSaleOrderValidatedField
            End Get
            Set
                Me.isSaleOrderValidatedField = value
            End Set
        End Property
        
        Public Property POReference() As String
            Get
                Return Me.pOReferenceField
            End Get
            Set
                Me.pOReferenceField = value
            End Set
        End Property
        
        Public Property POReferenceProof() As Proof
            Get
                Return Me.pOReferenceProofField
            End Get
            Set
                Me.pOReferenceProofField = value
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
        
        Public Property CustomerSaleOrderRef() As String
            Get
                Return Me.customerSaleOrderRefField
            End Get
            Set
                Me.customerSaleOrderRefField = value
            End Set
        End Property
        
        Public Property ShortNote() As String
            Get
                Return Me.shortNoteField
            End Get
            Set
                Me.shortNoteField = value
            End Set
        End Property
        
        Public Property IsAddressVerificationCompleted() As Boolean
            Get
                Return Me.isAddressVerificationCompletedField
            End Get
            Set
                Me.isAddressVerificationCompletedField = value
            End Set
        End Property
        
        Public Property AddressVerificationReference() As AddressVerification
            Get
                Return Me.addressVerificationReferenceField
            End Get
            Set
                Me.addressVerificationReferenceField = value
            End Set
        End Property
        
        Public Property DespatchCompletedStatus() As ReferenceData
            Get
                Return Me.despatchCompletedStatusField
            End Get
            Set
                Me.despatchCompletedStatusField = value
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
        
        Public Property InternalNote() As String
            Get
                Return Me.internalNoteField
            End Get
            Set
                Me.internalNoteField = value
            End Set
        End Property
        
        Public Property DeliveryInstruction() As String
            Get
                Return Me.deliveryInstructionField
            End Get
            Set
                Me.deliveryInstructionField = value
            End Set
        End Property
        
        Public Property OrderValidationNote() As String
            Get
                Return Me.orderValidationNoteField
            End Get
            Set
                Me.orderValidationNoteField = value
            End Set
        End Property
        
        Public Property SaleInvoiceID() As Long
            Get
                Return Me.saleInvoiceIDField
            End Get
            Set
                Me.saleInvoiceIDField = value
            End Set
        End Property
        
        Public Property IsVATExcluded() As Boolean
            Get
                Return Me.isVATExcludedField
            End Get
            Set
                Me.isVATExcludedField = value
            End Set
        End Property
        
        Public Property Application() As ReferenceData
            Get
                Return Me.applicationField
            End Get
            Set
                Me.applicationField = value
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
        
        Public Property EmployeeID() As Long
            Get
                Return Me.employeeIDField
            End Get
            Set
                Me.employeeIDField = value
            End Set
        End Property
        
        Public Property IsTandCRead() As Boolean
            Get
                Return Me.isTandCReadField
            End Get
            Set
                Me.isTandCReadField = value
            End Set
        End Property
        
        Public Property InvoiceReference() As String
            Get
                Return Me.invoiceReferenceField
            End Get
            Set
                Me.invoiceReferenceField = value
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
    End Class
    
    ''' <summary>
    ''' DeliveryInfo holds how an order is delivered: a service code, charge, tax rate and tax
    ''' amount, a tracking number and a delivery method. It does not inherit ModelBase, and no
    ''' member computes another: setting DeliveryCharge to 10 and DeliveryTaxRate to 20 leaves
    ''' DeliveryTaxAmount at 0 until a caller assigns it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class DeliveryInfo
        
        Private deliveryServiceCodeField As String
        
        Private deliveryChargeField As Decimal
        
        Private deliveryTaxRateField As Decimal
        
        Private deliveryTaxAmountField As Decimal
        
        ''' <summary>
        ''' The tracking number is stored as any string, or Nothing, with no format check, and a
        ''' Nothing value is left out of the XML.
        ''' </summary>
        Private trackingNumberField As String
        
        Private deliveryMethodField As ReferenceData
        
        Public Property DeliveryServiceCode() As String
            Get
                Return Me.deliveryServiceCodeField
            End Get
            Set
                Me.deliveryServiceCodeField = value
            End Set
        End Property
        
        Public Property DeliveryCharge() As Decimal
            Get
                Return Me.deliveryChargeField
            End Get
            Set
                Me.deliveryChargeField = value
            End Set
        End Property
        
        Public Property DeliveryTaxRate() As Decimal
            Get
                Return Me.deliveryTaxRateField
            End Get
            Set
                Me.deliveryTaxRateField = value
            End Set
        End Property
        
        Public Property DeliveryTaxAmount() As Decimal
            Get
                Return Me.deliveryTaxAmountField
            End Get
            Set
                Me.deliveryTaxAmountField = value
            End Set
        End Property
        
        Public Property TrackingNumber() As String
            Get
                Return Me.trackingNumberField
            End Get
            Set
                Me.trackingNumberField = value
            End Set
        End Property
        
        ''' <summary>
        ''' DeliveryMethod is a ReferenceData reference like the other classifications in this file,
        ''' so it may be Nothing after reading XML that lacks the element.
        ''' </summary>
        Public Property DeliveryMethod() As ReferenceData
            Get
                Return Me.deliveryMethodField
            End Get
            Set
                Me.deliveryMethodField = value
            End Set
        End Property
    End Class
End Namespace
