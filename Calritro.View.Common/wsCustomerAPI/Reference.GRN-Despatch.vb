' Holds plain data classes that carry goods-received notes and their lines, purchase orders,
' company settings, supplier returns and despatches as XML between this program and a web service.
' Each class keeps private fields behind public read/write properties with no logic, and
' XmlSerializer reads and writes those properties by name under the namespace set on each type.
' Objects nest by reference, so a GRN holds GRNDetail lines and a PurchaseOrder, and a Despatch
' can hold a SupplierReturn, and a whole document travels as one tree. No setter validates, copies
' or derives anything, so every total, flag and date is exactly what the caller or the service
' supplied. Option Strict Off lets code in this file use implicit narrowing conversions and late
' binding, and Option Explicit On still requires every variable to be declared.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsCustomerAPI
    
    ''' <summary>
    ''' Serializable lets runtime serializers copy the private fields, DebuggerStepThrough makes the
    ''' debugger step over the property bodies, and DesignerCategory("code") makes Visual Studio
    ''' open the file as code instead of a designer. XmlSerializer writes only public read/write
    ''' properties, so the private fields never appear in the XML. Each property name becomes an
    ''' element name, so adding, renaming or removing a property changes the XML shape the service
    ''' sees. Serializable public members inherited from ModelBase, if there are any, are written
    ''' along with the ones declared here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class GRN
        Inherits ModelBase
        
        ''' <summary>
        ''' A reference-type property that holds Nothing is left out of the XML. When an element is
        ''' missing on read, the property stays Nothing, so code that reads GRNReference must allow
        ''' for Nothing as well as an empty string.
        ''' </summary>
        Private gRNReferenceField As String
        
        ''' <summary>
        ''' The array is written as a GRNDetails wrapper element with one GRNDetail child per item.
        ''' Nothing leaves the wrapper out, and a zero-length array gives an empty wrapper, so on
        ''' read the two cases come back as Nothing and as an empty array.
        ''' </summary>
        Private gRNDetailsField() As GRNDetail
        
        ''' <summary>
        ''' Site and Location are separate ReferenceData references. If the same instance is
        ''' assigned to both, XmlSerializer writes it twice, and reading the XML back produces two
        ''' distinct objects, so identity is not kept across the wire.
        ''' </summary>
        Private siteField As ReferenceData
        
        ''' <summary>
        ''' The GRN and each of its GRNDetail lines carry their own Supplier, and nothing in these
        ''' classes keeps them consistent. A line can name a different supplier from its header.
        ''' </summary>
        Private supplierField As Supplier
        
        ''' <summary>
        ''' Date is a value type that defaults to #1/1/0001#, so it is always written, and an unset
        ''' value goes out as 0001-01-01T00:00:00 instead of being omitted. To detect "not set",
        ''' callers must compare against Date.MinValue.
        ''' </summary>
        Private dateReceivedField As Date
        
        ''' <summary>
        ''' Nothing enforces any order between DateDespatched and DateReceived. Either can be later
        ''' than the other, or still hold the default minimum date.
        ''' </summary>
        Private dateDespatchedField As Date
        
        ''' <summary>
        ''' The whole PurchaseOrder object is nested here, not only its reference. XmlSerializer
        ''' cannot write an object graph that loops back on itself, so a PurchaseOrder reachable
        ''' from here must not lead back to this GRN.
        ''' </summary>
        Private purchaseOrderField As PurchaseOrder
        
        Private noteField As String
        
        Private deliveryReferenceField As String
        
        ''' <summary>
        ''' Boolean defaults to False and is always written, so a reader cannot tell an unset flag
        ''' from an explicit False.
        ''' </summary>
        Private isCompleteField As Boolean
        
        ''' <summary>
        ''' EmployeeID is a plain Integer that is 0 when unset. It is not a ReferenceData like Site,
        ''' so only the number travels with the GRN.
        ''' </summary>
        Private employeeIDField As Integer
        
        ''' <summary>
        ''' The totals are Decimal, so base-ten amounts stay exact: 0.1 + 0.2 gives exactly 0.3,
        ''' where Double would not. No code here adds up GRNDetails into these totals, so changing a
        ''' line's QtyReceived or TaxRate leaves every total unchanged until the caller sets it
        ''' again.
        ''' </summary>
        Private totalTaxField As Decimal
        
        Private totalValueField As Decimal
        
        ''' <summary>
        ''' The received and rejected totals come in with-tax and without-tax pairs that are stored
        ''' independently. Setting TotalRecievedValueWithTax to 120.00 does not change
        ''' TotalRecievedValueWithOutTax, and nothing checks that the pair differs by TotalTax.
        ''' </summary>
        Private totalRecievedValueWithTaxField As Decimal
        
        Private totalRejectedValueWithTaxField As Decimal
        
        Private totalRecievedValueWithOutTaxField As Decimal
        
        Private totalRejectedValueWithOutTaxField As Decimal
        
        ''' <summary>
        ''' Location is a separate ReferenceData from Site. Each GRNDetail also has its own
        ''' StoreLocation, and nothing here relates the header location to the line locations.
        ''' </summary>
        Private locationField As ReferenceData
        
        '''<remarks/>
        Public Property GRNReference() As String
            Get
                Return Me.gRNReferenceField
            End Get
            Set
                Me.gRNReferenceField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property GRNDetails() As GRNDetail()
            Get
                ' The getter returns the stored array itself, not a copy. A caller that replaces
                ' an element of the returned array is changing this GRN's lines directly.
                Return Me.gRNDetailsField
            End Get
            Set
                ' The setter keeps the caller's array reference. Later changes to that array show
                ' through this property, and they are serialized the next time the GRN is written.
                Me.gRNDetailsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Site() As ReferenceData
            Get
                Return Me.siteField
            End Get
            Set
                Me.siteField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Supplier() As Supplier
            Get
                Return Me.supplierField
            End Get
            Set
                Me.supplierField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DateReceived() As Date
            Get
                Return Me.dateReceivedField
            End Get
            Set
                Me.dateReceivedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DateDespatched() As Date
            Get
                Return Me.dateDespatchedField
            End Get
            Set
                Me.dateDespatchedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PurchaseOrder() As PurchaseOrder
            Get
                Return Me.purchaseOrderField
            End Get
            Set
                Me.purchaseOrderField = value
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
        Public Property DeliveryReference() As String
            Get
                Return Me.deliveryReferenceField
            End Get
            Set
                Me.deliveryReferenceField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IsComplete() As Boolean
            Get
                Return Me.isCompleteField
            End Get
            Set
                Me.isCompleteField = value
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
        Public Property TotalTax() As Decimal
            Get
                Return Me.totalTaxField
            End Get
            Set
                Me.totalTaxField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TotalValue() As Decimal
            Get
                Return Me.totalValueField
            End Get
            Set
                Me.totalValueField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TotalRecievedValueWithTax() As Decimal
            Get
                Return Me.totalRecievedValueWithTaxField
            End Get
            Set
                Me.totalRecievedValueWithTaxField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TotalRejectedValueWithTax() As Decimal
            Get
                Return Me.totalRejectedValueWithTaxField
            End Get
            Set
                Me.totalRejectedValueWithTaxField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TotalRecievedValueWithOutTax() As Decimal
            Get
                Return Me.totalRecievedValueWithOutTaxField
            End Get
            Set
                Me.totalRecievedValueWithOutTaxField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TotalRejectedValueWithOutTax() As Decimal
            Get
                Return Me.totalRejectedValueWithOutTaxField
            End Get
            Set
                Me.totalRejectedValueWithOutTaxField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Location() As ReferenceData
            Get
                Return Me.locationField
            End Get
            Set
                Me.locationField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class GRNDetail
        Inherits ModelBase
        
        ''' <summary>
        ''' PurchaseOrderDetailID links this line to a purchase-order line only by number, and it is
        ''' 0 when unset. Nothing checks that the number belongs to the PurchaseOrder on the owning
        ''' GRN.
        ''' </summary>
        Private purchaseOrderDetailIDField As Integer
        
        ''' <summary>
        ''' Product is nested by reference like the other objects. If several lines share one
        ''' Product instance, each line writes its own copy, and reading the XML back gives separate
        ''' instances.
        ''' </summary>
        Private productField As Product
        
        Private supplierField As Supplier
        
        Private storeLocationField As ReferenceData
        
        ''' <summary>
        ''' QtyReceived is Decimal, so fractional quantities such as 2.5 are kept exactly. No sign
        ''' or range check is made, so zero and negative values pass through unchanged.
        ''' </summary>
        Private qtyReceivedField As Decimal
        
        Private noteField As String
        
        ''' <summary>
        ''' IsNotInPO is stored independently of PurchaseOrderDetailID. A line can have the flag set
        ''' and still carry a non-zero detail ID, and neither value adjusts the other.
        ''' </summary>
        Private isNotInPOField As Boolean
        
        ''' <summary>
        ''' TaxRate is a bare Decimal with no scale fixed by this code. The value is sent exactly as
        ''' given, and nothing here applies it to QtyReceived or to any total.
        ''' </summary>
        Private taxRateField As Decimal
        
        ''' <summary>
        ''' TaxGroup and TaxRate are separate members. Changing the group does not update the rate,
        ''' so callers that change one must set the other themselves.
        ''' </summary>
        Private taxGroupField As ReferenceData
        
        ''' <summary>
        ''' TrackableItems follows the same array rules as GRN.GRNDetails. It goes out as a wrapper
        ''' with one TrackableItem child per entry, Nothing is omitted, and the stored array is
        ''' shared with the caller.
        ''' </summary>
        Private trackableItemsField() As TrackableItem
        
        '''<remarks/>
        Public Property PurchaseOrderDetailID() As Integer
            Get
                Return Me.purchaseOrderDetailIDField
            End Get
            Set
                Me.purchaseOrderDetailIDField = value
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
        Public Property Supplier() As Supplier
            Get
                Return Me.supplierField
            End Get
            Set
                Me.supplierField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property StoreLocation() As ReferenceData
            Get
                Return Me.storeLocationField
            End Get
            Set
                Me.storeLocationField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property QtyReceived() As Decimal
            Get
                Return Me.qtyReceivedField
            End Get
            Set
                Me.qtyReceivedField = value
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
        Public Property IsNotInPO() As Boolean
            Get
                Return Me.isNotInPOField
            End Get
            Set
                Me.isNotInPOField = value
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
        Public Property TaxGroup() As ReferenceData
            Get
                Return Me.taxGroupField
            End Get
            Set
                Me.taxGroupField = value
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
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class PurchaseOrder
        Inherits ModelBase
        
        ''' <summary>
        ''' POReference is the string reference of the order. The order's numeric identity, if it
        ''' has one, comes from ModelBase and not from a member declared here.
        ''' </summary>
        Private pOReferenceField As String
        
        Private supplierField As Supplier
        
        ''' <summary>
        ''' Site, InvoiceSite and ReceivingSite are three independent ReferenceData values. Nothing
        ''' makes them equal or different, and a shared instance is written once for each property.
        ''' </summary>
        Private siteField As ReferenceData
        
        Private invoiceSiteField As ReferenceData
        
        ''' <summary>
        ''' OrderDate defaults to the minimum Date and is always written, in the same way as the GRN
        ''' dates.
        ''' </summary>
        Private orderDateField As Date
        
        Private noteField As String
        
        ''' <summary>
        ''' OrderStatusType and IsComplete are stored separately, and no code here keeps them in
        ''' step. A reader should decide which of the two it trusts rather than assume they agree.
        ''' </summary>
        Private orderStatusTypeField As ReferenceData
        
        Private receivingSiteField As ReferenceData
        
        ''' <summary>
        ''' IsSystemGenerated is carried only as a flag. Nothing in this class behaves differently
        ''' when it is True.
        ''' </summary>
        Private isSystemGeneratedField As Boolean
        
        Private isCompleteField As Boolean
        
        ''' <summary>
        ''' IsDeliveryCostAgreed does not lock DeliveryCost. The cost can still be changed through
        ''' its setter while the flag is True.
        ''' </summary>
        Private isDeliveryCostAgreedField As Boolean
        
        ''' <summary>
        ''' TotalTaxAmount, TotalAmount and DeliveryCost are independent Decimals. Whether
        ''' TotalAmount includes tax or delivery cost is not decided by this code; for example,
        ''' setting DeliveryCost to 15.00 leaves TotalAmount where it was.
        ''' </summary>
        Private totalTaxAmountField As Decimal
        
        Private totalAmountField As Decimal
        
        Private deliveryCostField As Decimal
        
        '''<remarks/>
        Public Property POReference() As String
            Get
                Return Me.pOReferenceField
            End Get
            Set
                Me.pOReferenceField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Supplier() As Supplier
            Get
                Return Me.supplierField
            End Get
            Set
                Me.supplierField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Site() As ReferenceData
            Get
                Return Me.siteField
            End Get
            Set
                Me.siteField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property InvoiceSite() As ReferenceData
            Get
                Return Me.invoiceSiteField
            End Get
            Set
                Me.invoiceSiteField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property OrderDate() As Date
            Get
                Return Me.orderDateField
            End Get
            Set
                Me.orderDateField = value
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
        Public Property OrderStatusType() As ReferenceData
            Get
                Return Me.orderStatusTypeField
            End Get
            Set
                Me.orderStatusTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ReceivingSite() As ReferenceData
            Get
                Return Me.receivingSiteField
            End Get
            Set
                Me.receivingSiteField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IsSystemGenerated() As Boolean
            Get
                Return Me.isSystemGeneratedField
            End Get
            Set
                Me.isSystemGeneratedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IsComplete() As Boolean
            Get
                Return Me.isCompleteField
            End Get
            Set
                Me.isCompleteField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IsDeliveryCostAgreed() As Boolean
            Get
                Return Me.isDeliveryCostAgreedField
            End Get
            Set
                Me.isDeliveryCostAgreedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TotalTaxAmount() As Decimal
            Get
                Return Me.totalTaxAmountField
            End Get
            Set
                Me.totalTaxAmountField = value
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
        Public Property DeliveryCost() As Decimal
            Get
                Return Me.deliveryCostField
            End Get
            Set
                Me.deliveryCostField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Company
        Inherits ModelBase
        
        ''' <summary>
        ''' TradingName and RegisteredName are separate strings. Either can be Nothing, and in that
        ''' case it is left out of the XML.
        ''' </summary>
        Private tradingNameField As String
        
        Private registeredNameField As String
        
        Private outgoingServerField As String
        
        Private emailSenderField As String
        
        Private passwordField As String
        
        Private emailField As String
        
        Private phoneField As String
        
        Private faxField As String
        
        Private webField As String
        
        Private bankSortCodeField As String
        
        Private accountNumberField As String
        
        ''' <summary>
        ''' CompanyAddress nests a whole Address object. It is omitted from the XML when it is
        ''' Nothing.
        ''' </summary>
        Private companyAddressField As Address
        
        ''' <summary>
        ''' IsLogoinActualSize is only a flag carried alongside Logo. This class does not resize or
        ''' inspect the image bytes.
        ''' </summary>
        Private isLogoinActualSizeField As Boolean
        
        Private companyRegNumberField As String
        
        ''' <summary>
        ''' Because of the base64Binary data type, the logo bytes are written as base64 text, which
        ''' takes four characters for every three bytes. For example, a 30,000-byte logo becomes
        ''' 40,000 characters. A Logo of Nothing is omitted.
        ''' </summary>
        Private logoField() As Byte
        
        ''' <summary>
        ''' IsSSLEnabled is stored next to the mail server settings, but no code in this class reads
        ''' it.
        ''' </summary>
        Private isSSLEnabledField As Boolean
        
        ''' <summary>
        ''' Each automation flag sits beside its own service address, account code and licence
        ''' number strings. Nothing requires those strings to be filled in when a flag is True, so
        ''' consumers must handle a True flag with Nothing settings.
        ''' </summary>
        Private isUsePostCodeAutomationField As Boolean
        
        Private isUsePostCodeInternationalAutomationField As Boolean
        
        Private postCodeServiceAddressField As String
        
        Private postCodeAccountCodeField As String
        
        Private postCodeLicenceNumberField As String
        
        Private postCodeInternationalServiceAddressField As String
        
        Private postCodeInternationalAccountCodeField As String
        
        Private postCodeInternationalLicenceNumberField As String
        
        '''<remarks/>
        Public Property TradingName() As String
            Get
                Return Me.tradingNameField
            End Get
            Set
                Me.tradingNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RegisteredName() As String
            Get
                Return Me.registeredNameField
            End Get
            Set
                Me.registeredNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property OutgoingServer() As String
            Get
                Return Me.outgoingServerField
            End Get
            Set
                Me.outgoingServerField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property EmailSender() As String
            Get
                Return Me.emailSenderField
            End Get
            Set
                Me.emailSenderField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Password() As String
            Get
                Return Me.passwordField
            End Get
            Set
                Me.passwordField = value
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
        Public Property Phone() As String
            Get
                Return Me.phoneField
            End Get
            Set
                Me.phoneField = value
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
        Public Property Web() As String
            Get
                Return Me.webField
            End Get
            Set
                Me.webField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property BankSortCode() As String
            Get
                Return Me.bankSortCodeField
            End Get
            Set
                Me.bankSortCodeField = value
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
        Public Property CompanyAddress() As Address
            Get
                Return Me.companyAddressField
            End Get
            Set
                Me.companyAddressField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IsLogoinActualSize() As Boolean
            Get
                Return Me.isLogoinActualSizeField
            End Get
            Set
                Me.isLogoinActualSizeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CompanyRegNumber() As String
            Get
                Return Me.companyRegNumberField
            End Get
            Set
                Me.companyRegNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Property Logo() As Byte()
            Get
                ' The getter hands out the stored byte array directly. Changing bytes in the
                ' returned array changes this Company's logo without calling the setter.
                Return Me.logoField
            End Get
            Set
                Me.logoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IsSSLEnabled() As Boolean
            Get
                Return Me.isSSLEnabledField
            End Get
            Set
                Me.isSSLEnabledField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IsUsePostCodeAutomation() As Boolean
            Get
                Return Me.isUsePostCodeAutomationField
            End Get
            Set
                Me.isUsePostCodeAutomationField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IsUsePostCodeInternationalAutomation() As Boolean
            Get
                Return Me.isUsePostCodeInternationalAutomationField
            End Get
            Set
                Me.isUsePostCodeInternationalAutomationField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PostCodeServiceAddress() As String
            Get
                Return Me.postCodeServiceAddressField
            End Get
            Set
                Me.postCodeServiceAddressField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PostCodeAccountCode() As String
            Get
                Return Me.postCodeAccountCodeField
            End Get
            Set
                Me.postCodeAccountCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PostCodeLicenceNumber() As String
            Get
                Return Me.postCodeLicenceNumberField
            End Get
            Set
                Me.postCodeLicenceNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PostCodeInternationalServiceAddress() As String
            Get
                Return Me.postCodeInternationalServiceAddressField
            End Get
            Set
                Me.postCodeInternationalServiceAddressField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PostCodeInternationalAccountCode() As String
            Get
                Return Me.postCodeInternationalAccountCodeField
            End Get
            Set
                Me.postCodeInternationalAccountCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PostCodeInternationalLicenceNumber() As String
            Get
                Return Me.postCodeInternationalLicenceNumberField
            End Get
            Set
                Me.postCodeInternationalLicenceNumberField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class SupplierReturn
        Inherits ModelBase
        
        Private referenceField As String
        
        ''' <summary>
        ''' The property is written as [Date] because Date is a Visual Basic keyword. The brackets
        ''' only escape the keyword, so the XML element is still named Date.
        ''' </summary>
        Private dateField As Date
        
        Private supplierField As Supplier
        
        Private siteField As ReferenceData
        
        ''' <summary>
        ''' Here the employee is a ReferenceData object. GRN and Despatch carry a plain Integer
        ''' EmployeeID instead, so code that copies between them must convert between the two forms.
        ''' </summary>
        Private employeeField As ReferenceData
        
        ''' <summary>
        ''' Courier is a ReferenceData here, while Despatch keeps a plain CourierName string.
        ''' Nothing maps one to the other.
        ''' </summary>
        Private courierField As ReferenceData
        
        Private noteField As String
        
        Private courierTrackingNumberField As String
        
        ''' <summary>
        ''' TotalValue and SupplierCreditNoteTotal are independent. A credit note total of 80.00
        ''' against a TotalValue of 100.00 is stored as given, with no difference worked out.
        ''' </summary>
        Private totalValueField As Decimal
        
        ''' <summary>
        ''' SupplierReturnStatus and PostReturnStatus are two separate ReferenceData values, and
        ''' bComplete is a third, separate state. No code ties any of them together.
        ''' </summary>
        Private supplierReturnStatusField As ReferenceData
        
        Private supplierAuthorisationReferenceField As String
        
        Private postReturnStatusField As ReferenceData
        
        Private supplierCreditNoteReferenceField As String
        
        Private supplierCreditNoteTotalField As Decimal
        
        ''' <summary>
        ''' SendMethod is a bare Integer that defaults to 0. No enumeration is applied in this
        ''' class, so any value the caller supplies is sent unchanged.
        ''' </summary>
        Private sendMethodField As Integer
        
        Private authorizedByField As String
        
        ''' <summary>
        ''' AuthorizedDate defaults to the minimum Date. An unauthorised return therefore still
        ''' sends a date, and only AuthorizedBy being Nothing keeps that element out.
        ''' </summary>
        Private authorizedDateField As Date
        
        Private deliveryCostField As Decimal
        
        ''' <summary>
        ''' The field backs the property bComplete, and the XML element is named bComplete exactly
        ''' as spelled.
        ''' </summary>
        Private bCompleteField As Boolean
        
        ''' <summary>
        ''' The property and the item type share the name SupplierReturnDetails. On the wire this
        ''' gives a wrapper element of that name with child elements of the same name, one per item.
        ''' </summary>
        Private supplierReturnDetailsField() As SupplierReturnDetails
        
        '''<remarks/>
        Public Property Reference() As String
            Get
                Return Me.referenceField
            End Get
            Set
                Me.referenceField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property [Date]() As Date
            Get
                Return Me.dateField
            End Get
            Set
                Me.dateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Supplier() As Supplier
            Get
                Return Me.supplierField
            End Get
            Set
                Me.supplierField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Site() As ReferenceData
            Get
                Return Me.siteField
            End Get
            Set
                Me.siteField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Employee() As ReferenceData
            Get
                Return Me.employeeField
            End Get
            Set
                Me.employeeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Courier() As ReferenceData
            Get
                Return Me.courierField
            End Get
            Set
                Me.courierField = value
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
        Public Property CourierTrackingNumber() As String
            Get
                Return Me.courierTrackingNumberField
            End Get
            Set
                Me.courierTrackingNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TotalValue() As Decimal
            Get
                Return Me.totalValueField
            End Get
            Set
                Me.totalValueField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SupplierReturnStatus() As ReferenceData
            Get
                Return Me.supplierReturnStatusField
            End Get
            Set
                Me.supplierReturnStatusField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SupplierAuthorisationReference() As String
            Get
                Return Me.supplierAuthorisationReferenceField
            End Get
            Set
                Me.supplierAuthorisationReferenceField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PostReturnStatus() As ReferenceData
            Get
                Return Me.postReturnStatusField
            End Get
            Set
                Me.postReturnStatusField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SupplierCreditNoteReference() As String
            Get
                Return Me.supplierCreditNoteReferenceField
            End Get
            Set
                Me.supplierCreditNoteReferenceField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SupplierCreditNoteTotal() As Decimal
            Get
                Return Me.supplierCreditNoteTotalField
            End Get
            Set
                Me.supplierCreditNoteTotalField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SendMethod() As Integer
            Get
                Return Me.sendMethodField
            End Get
            Set
                Me.sendMethodField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AuthorizedBy() As String
            Get
                Return Me.authorizedByField
            End Get
            Set
                Me.authorizedByField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AuthorizedDate() As Date
            Get
                Return Me.authorizedDateField
            End Get
            Set
                Me.authorizedDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DeliveryCost() As Decimal
            Get
                Return Me.deliveryCostField
            End Get
            Set
                Me.deliveryCostField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property bComplete() As Boolean
            Get
                Return Me.bCompleteField
            End Get
            Set
                Me.bCompleteField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SupplierReturnDetails() As SupplierReturnDetails()
            Get
                Return Me.supplierReturnDetailsField
            End Get
            Set
                Me.supplierReturnDetailsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Despatch
        Inherits ModelBase
        
        Private referenceField As String
        
        ''' <summary>
        ''' SaleOrder is nested as a whole object. The rule about looping graphs applies to it, as
        ''' it does to GRN.PurchaseOrder.
        ''' </summary>
        Private saleOrderField As SaleOrder
        
        ''' <summary>
        ''' DespatchedDate and CustomerReceivedDate both default to the minimum Date. A despatch not
        ''' yet received by the customer still sends 0001-01-01T00:00:00 for CustomerReceivedDate.
        ''' </summary>
        Private despatchedDateField As Date
        
        Private deliveryInfoField As DeliveryInfo
        
        Private commentField As String
        
        Private sendingSiteField As ReferenceData
        
        Private customerReceivedDateField As Date
        
        ''' <summary>
        ''' The weight is a Decimal with no unit conversion or range check. For example, a value of
        ''' 0.750 is sent exactly as given.
        ''' </summary>
        Private weightInKiloGramField As Decimal
        
        ''' <summary>
        ''' CustomerDeliveryStatus and IsDelivered are set separately. Setting IsDelivered to True
        ''' does not change the status object, and it does not fill in CustomerReceivedDate.
        ''' </summary>
        Private customerDeliveryStatusField As ReferenceData
        
        ''' <summary>
        ''' DespatchDetails uses the same array handling as the other detail arrays. Nothing is
        ''' omitted, an empty array gives an empty wrapper, and the setter keeps the caller's array.
        ''' </summary>
        Private despatchDetailsField() As DespatchDetail
        
        Private courierTrackingNumberField As String
        
        ''' <summary>
        ''' EmployeeID is 0 when unset. It is a plain number, unlike SupplierReturn.Employee.
        ''' </summary>
        Private employeeIDField As Integer
        
        Private isCompleteField As Boolean
        
        ''' <summary>
        ''' IsComplete, IsDelivered and IsDocumentPrintingPending are independent Booleans. Each is
        ''' always written, and False is the default.
        ''' </summary>
        Private isDeliveredField As Boolean
        
        Private isDocumentPrintingPendingField As Boolean
        
        ''' <summary>
        ''' IsAutomaticGRNCreated is only a flag. This class holds no link to a GRN object, so the
        ''' flag alone does not identify which GRN was created.
        ''' </summary>
        Private isAutomaticGRNCreatedField As Boolean
        
        Private noteField As String
        
        ''' <summary>
        ''' A Despatch can carry a whole SupplierReturn. SupplierReturn declares no member of type
        ''' Despatch, so this link alone cannot create a loop, although the nested return's own
        ''' objects are still written in full.
        ''' </summary>
        Private supplierReturnField As SupplierReturn
        
        ''' <summary>
        ''' TotalAmount, TotalTaxAmount and TotalDiscount are stored separately and are not summed
        ''' from DespatchDetails. With 100.00, 20.00 and 5.00, nothing here works out a net figure;
        ''' a consumer must combine them itself.
        ''' </summary>
        Private totalAmountField As Decimal
        
        Private totalTaxAmountField As Decimal
        
        Private totalDiscountField As Decimal
        
        ''' <summary>
        ''' InvoiceRef is a free string with no link to an invoice object. It is omitted from the
        ''' XML when it is Nothing.
        ''' </summary>
        Private invoiceRefField As String
        
        ''' <summary>
        ''' CourierName is text here, while CourierTrackingNumber is a separate string. Neither is
        ''' checked against the other or against any courier list.
        ''' </summary>
        Private courierNameField As String
        
        '''<remarks/>
        Public Property Reference() As String
            Get
                Return Me.referenceField
            End Get
            Set
                Me.referenceField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SaleOrder() As SaleOrder
            Get
                Return Me.saleOrderField
            End Get
            Set
                Me.saleOrderField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DespatchedDate() As Date
            Get
                Return Me.despatchedDateField
            End Get
            Set
                Me.despatchedDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DeliveryInfo() As DeliveryInfo
            Get
                Return Me.deliveryInfoField
            End Get
            Set
                Me.deliveryInfoField = value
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
        Public Property SendingSite() As ReferenceData
            Get
                Return Me.sendingSiteField
            End Get
            Set
                Me.sendingSiteField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CustomerReceivedDate() As Date
            Get
                Return Me.customerReceivedDateField
            End Get
            Set
                Me.customerReceivedDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property WeightInKiloGram() As Decimal
            Get
                Return Me.weightInKiloGramField
            End Get
            Set
                Me.weightInKiloGramField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CustomerDeliveryStatus() As ReferenceData
            Get
                Return Me.customerDeliveryStatusField
            End Get
            Set
                Me.customerDeliveryStatusField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DespatchDetails() As DespatchDetail()
            Get
                Return Me.despatchDetailsField
            End Get
            Set
                ' The setter stores the caller's array reference. Lines added to or replaced in
                ' that array later appear in this despatch's XML the next time it is written.
                Me.despatchDetailsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CourierTrackingNumber() As String
            Get
                Return Me.courierTrackingNumberField
            End Get
            Set
                Me.courierTrackingNumberField = value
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
        Public Property IsComplete() As Boolean
            Get
                Return Me.isCompleteField
            End Get
            Set
                Me.isCompleteField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IsDelivered() As Boolean
            Get
                Return Me.isDeliveredField
            End Get
            Set
                Me.isDeliveredField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IsDocumentPrintingPending() As Boolean
            Get
                Return Me.isDocumentPrintingPendingField
            End Get
            Set
                Me.isDocumentPrintingPendingField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IsAutomaticGRNCreated() As Boolean
            Get
                Return Me.isAutomaticGRNCreatedField
            End Get
            Set
                Me.isAutomaticGRNCreatedField = value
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
        Public Property SupplierReturn() As SupplierReturn
            Get
                Return Me.supplierReturnField
            End Get
            Set
                Me.supplierReturnField = value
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
        Public Property TotalTaxAmount() As Decimal
            Get
                Return Me.totalTaxAmountField
            End Get
            Set
                Me.totalTaxAmountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TotalDiscount() As Decimal
            Get
                Return Me.totalDiscountField
            End Get
            Set
                Me.totalDiscountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property InvoiceRef() As String
            Get
                Return Me.invoiceRefField
            End Get
            Set
                Me.invoiceRefField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CourierName() As String
            Get
                Return Me.courierNameField
            End Get
            Set
                Me.courierNameField = value
            End Set
        End Property
    End Class
    
End Namespace
