Option Strict On
Option Explicit On


Namespace wsRepairOrderAPI
    
    ''' <summary>
    ''' Each class in this file only carries data for XML exchange with the service. Every property
    ''' reads or writes its backing field with no checks or conversion. These classes are
    ''' regenerated with the service reference, so edits here are lost and any behavior belongs in
    ''' other code.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class SupplierReturnDetails
        Inherits ModelBase
        
        ''' <summary>
        ''' Product starts as Nothing and stays so until assigned. A Nothing reference writes no
        ''' Product element, and reading that XML back leaves the property Nothing rather than
        ''' creating an empty Product.
        ''' </summary>
        Private productField As Product
        
        ''' <summary>
        ''' The reason is a whole ReferenceData object here, while each SupplierReturnItem carries
        ''' only an Integer SupplierReturnReasonID. Nothing in either class keeps the header reason
        ''' and the item IDs in agreement.
        ''' </summary>
        Private supplierReturnReasonField As ReferenceData
        
        ''' <summary>
        ''' Quantity is stored as given, so 0 and negative counts are accepted. It is not compared
        ''' with the items: a header Quantity of 5 with two items of 2 each is sent unchanged.
        ''' </summary>
        Private quantityField As Integer
        
        ''' <summary>
        ''' Decimals are written with the invariant culture, so 12.5 always goes out with a dot
        ''' separator whatever the regional settings. A value entered as 12.50D keeps both decimal
        ''' places in the text.
        ''' </summary>
        Private valueField As Decimal
        
        ''' <summary>
        ''' Nothing and an empty string differ in the XML. Nothing writes no Note element at all,
        ''' while an empty string writes an empty element that reads back as an empty string.
        ''' </summary>
        Private noteField As String
        
        ''' <summary>
        ''' No length, format or uniqueness check is made on either reference string, so any value,
        ''' including an empty one, is accepted and sent.
        ''' </summary>
        Private supplierAuthorisationReferenceField As String
        
        ''' <summary>
        ''' The credit note reference, its date and CreditedAmount are three independent properties,
        ''' and assigning one does not fill or clear the others.
        ''' </summary>
        Private supplierCreditNoteReferenceField As String
        
        ''' <summary>
        ''' Date is a value type and is never Nothing. When left unset, it is serialized as
        ''' Date.MinValue, so a receiver cannot tell "no credit note date" from a real value.
        ''' </summary>
        Private supplierCreditNoteDateField As Date
        
        ''' <summary>
        ''' CreditedAmount and Value are separate fields, and neither is derived from the other
        ''' here.
        ''' </summary>
        Private creditedAmountField As Decimal
        
        ''' <summary>
        ''' The getter hands out this array directly. Code that keeps a reference to it and later
        ''' assigns a new array through the setter goes on editing the old one, which is no longer
        ''' serialized.
        ''' </summary>
        Private supplierReturnItemsField() As SupplierReturnItem
        
        ''' <summary>
        ''' Two details given the same Product object share it in memory. Serialization still writes
        ''' a separate copy under each, and deserializing produces distinct Product objects.
        ''' </summary>
        Public Property Product() As Product
            Get
                Return Me.productField
            End Get
            Set
                Me.productField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Assigning Nothing removes the reason element from the XML, and no default reason is
        ''' filled in.
        ''' </summary>
        Public Property SupplierReturnReason() As ReferenceData
            Get
                Return Me.supplierReturnReasonField
            End Get
            Set
                Me.supplierReturnReasonField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Setting Quantity does not touch Value or CreditedAmount. Nothing here recomputes the
        ''' amounts when the count changes.
        ''' </summary>
        Public Property Quantity() As Integer
            Get
                Return Me.quantityField
            End Get
            Set
                Me.quantityField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The property is named Value. Inside Set, the identifier value binds to the implicit
        ''' setter parameter, which shadows the property, so this stores the incoming value and does
        ''' not call the property recursively.
        ''' </summary>
        Public Property Value() As Decimal
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The note is free text. Characters such as &lt; and &amp; are escaped by the serializer
        ''' when written and restored on reading, so the caller does not escape them.
        ''' </summary>
        Public Property Note() As String
            Get
                Return Me.noteField
            End Get
            Set
                Me.noteField = value
            End Set
        End Property
        
        ''' <summary>
        ''' SupplierReturnDetails and SupplierReturnItem each have a SupplierAuthorisationReference,
        ''' and they are set separately. The header value is not copied down to the items.
        ''' </summary>
        Public Property SupplierAuthorisationReference() As String
            Get
                Return Me.supplierAuthorisationReferenceField
            End Get
            Set
                Me.supplierAuthorisationReferenceField = value
            End Set
        End Property
        
        ''' <summary>
        ''' When there is no credit note, leaving this Nothing omits the element, unlike the date
        ''' property beside it, which is always written.
        ''' </summary>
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
        
        ''' <summary>
        ''' CreditedAmount may differ from Value in either direction. For example, Value 100 with
        ''' CreditedAmount 80 is sent as both numbers, and no difference of 20 is stored.
        ''' </summary>
        Public Property CreditedAmount() As Decimal
            Get
                Return Me.creditedAmountField
            End Get
            Set
                Me.creditedAmountField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The getter returns the stored array itself, not a copy, so changing an element through
        ''' it changes this object. Nothing leaves the element out of the XML. A zero-length array
        ''' writes an empty wrapper element, and after deserialization the two cases stay distinct.
        ''' </summary>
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
    ''' One line of a supplier return, held in SupplierReturnDetails.SupplierReturnItems. It carries
    ''' IDs for the reason and status next to a Product and a status object, and it holds no
    ''' reference to the SupplierReturnDetails that contains it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class SupplierReturnItem
        Inherits ModelBase
        
        ''' <summary>
        ''' SupplierReturnID is Long while the other IDs here are Integer. Under Option Strict On,
        ''' copying a Long into an Integer needs CInt, which throws OverflowException above
        ''' 2147483647.
        ''' </summary>
        Private supplierReturnIDField As Long
        
        ''' <summary>
        ''' DespatchDetailID is an Integer that defaults to 0. An item with no despatch line set is
        ''' therefore sent with 0, not with a missing element.
        ''' </summary>
        Private despatchDetailIDField As Integer
        
        ''' <summary>
        ''' This field backs the lower-case product property. Its serialized element name comes from
        ''' the property, not from this field's name.
        ''' </summary>
        Private productField As Product
        
        ''' <summary>
        ''' TrackableItemID sits beside product with nothing linking the two, so an ID that belongs
        ''' to another product is sent unchanged.
        ''' </summary>
        Private trackableItemIDField As Integer
        
        ''' <summary>
        ''' Only the ID is held here. Unlike SupplierReturnDetails, there is no ReferenceData object
        ''' to carry the reason itself.
        ''' </summary>
        Private supplierReturnReasonIDField As Integer
        
        Private supplierAuthorisationReferenceField As String
        
        ''' <summary>
        ''' ReturnComment and the header's Note are separate strings, and neither is copied into the
        ''' other.
        ''' </summary>
        Private returnCommentField As String
        
        ''' <summary>
        ''' Item quantities are not summed into the header's Quantity anywhere in this class, so a
        ''' change to one leaves the other as it was.
        ''' </summary>
        Private quantityField As Integer
        
        ''' <summary>
        ''' Booleans are always serialized, so an unset flag is sent as False, not omitted.
        ''' </summary>
        Private bReturnedField As Boolean
        
        ''' <summary>
        ''' InvoiceNumber is a String, so a value such as 00123 keeps its leading zeros. It has no
        ''' link to PaymentAllocation.InvoiceID, which is a Long.
        ''' </summary>
        Private invoiceNumberField As String
        
        ''' <summary>
        ''' SupplierReturnStatusID and SupplierReturnStatus are serialized independently. Setting
        ''' one does not update the other, so callers must set both consistently.
        ''' </summary>
        Private supplierReturnStatusIDField As Integer
        
        ''' <summary>
        ''' The status object is omitted when Nothing, while the Integer ID beside it is always
        ''' written. An unset pair therefore goes out as an ID of 0 with no status element.
        ''' </summary>
        Private supplierReturnStatusField As ReferenceData
        
        ''' <summary>
        ''' XmlSerializer writes a Date's time zone offset according to its Kind (Local, Utc or
        ''' Unspecified), so the Kind set here decides what the service receives.
        ''' </summary>
        Private lastUpdatedField As Date
        
        ''' <summary>
        ''' The value is written as number text, so any Long is carried, including negative values
        ''' and 0 when unset.
        ''' </summary>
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
        ''' This property is lower-case, so its element is named product. XML names are
        ''' case-sensitive, so this differs from Product elsewhere in this file. VB ignores the
        ''' case, but renaming to match would change the wire format.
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
        
        ''' <summary>
        ''' SupplierReturnReasonID is an Integer that defaults to 0 when unset, because value types
        ''' are always serialized.
        ''' </summary>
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
        ''' bReturned and SupplierReturnStatusID are kept apart, so a True flag is sent with
        ''' whatever status ID was set.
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
        
        ''' <summary>
        ''' The ID has no range check, so any Integer is accepted, including one with no matching
        ''' status.
        ''' </summary>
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
        
        ''' <summary>
        ''' LastUpdated holds only what the caller stores. None of the setters in this class update
        ''' it when another property changes.
        ''' </summary>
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
    ''' A goods-received header that holds its lines in GRNDetails and refers to a PurchaseOrder
    ''' object. The PurchaseOrder is nested in full inside each serialized GRN rather than sent as
    ''' an ID, and the header totals sit beside the lines without being computed from them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class GRN
        Inherits ModelBase
        
        ''' <summary>
        ''' GRNReference is copied as given, and nothing here generates or validates it.
        ''' </summary>
        Private gRNReferenceField As String
        
        ''' <summary>
        ''' Lines are kept and written in array order. Adding a line needs a new, longer array
        ''' assigned through the setter, because an array's length is fixed.
        ''' </summary>
        Private gRNDetailsField() As GRNDetail
        
        ''' <summary>
        ''' Site and Location are separate ReferenceData values on the header, and each GRNDetail
        ''' has its own StoreLocation. None of them is copied into another.
        ''' </summary>
        Private siteField As ReferenceData
        
        ''' <summary>
        ''' Supplier appears on the header and on each GRNDetail. The two are set independently, and
        ''' nothing here checks that they match.
        ''' </summary>
        Private supplierField As Supplier
        
        ''' <summary>
        ''' DateReceived and DateDespatched are independent, so a received date earlier than the
        ''' despatch date is stored and sent as is.
        ''' </summary>
        Private dateReceivedField As Date
        
        Private dateDespatchedField As Date
        
        ''' <summary>
        ''' The full PurchaseOrder, including its totals, is nested in each serialized GRN. Two GRNs
        ''' sharing one PurchaseOrder object each carry their own copy in the XML.
        ''' </summary>
        Private purchaseOrderField As PurchaseOrder
        
        Private noteField As String
        
        ''' <summary>
        ''' DeliveryReference is separate from GRNReference and from PurchaseOrder.POReference, and
        ''' none of them is derived from another.
        ''' </summary>
        Private deliveryReferenceField As String
        
        ''' <summary>
        ''' IsComplete is a plain flag. Setting it does not check that every line is received and
        ''' does not change any line.
        ''' </summary>
        Private isCompleteField As Boolean
        
        ''' <summary>
        ''' EmployeeID is Integer here but Long in PaymentAllocation. Copying from there to here
        ''' needs CInt under Option Strict On and overflows above 2147483647.
        ''' </summary>
        Private employeeIDField As Integer
        
        ''' <summary>
        ''' The tax and value totals are stored as given. This class does not compute them from
        ''' GRNDetails, so they stay as sent even if lines are added or removed.
        ''' </summary>
        Private totalTaxField As Decimal
        
        ''' <summary>
        ''' TotalValue is not tied to TotalTax. For example, tax 20 with value 100 goes out as those
        ''' two numbers, and no sum such as 120 is stored.
        ''' </summary>
        Private totalValueField As Decimal
        
        ''' <summary>
        ''' The element names follow these property spellings exactly. The service matches on them,
        ''' so they must not be corrected here alone.
        ''' </summary>
        Private totalRecievedValueWithTaxField As Decimal
        
        Private totalRejectedValueWithTaxField As Decimal
        
        ''' <summary>
        ''' The received and rejected totals come in with-tax and without-tax pairs. Nothing checks
        ''' that a with-tax figure is at least its without-tax figure, or that received plus
        ''' rejected matches TotalValue.
        ''' </summary>
        Private totalRecievedValueWithOutTaxField As Decimal
        
        Private totalRejectedValueWithOutTaxField As Decimal
        
        Private locationField As ReferenceData
        
        Public Property GRNReference() As String
            Get
                Return Me.gRNReferenceField
            End Get
            Set
                Me.gRNReferenceField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns the stored array, not a copy. Nothing omits the element, and an empty array
        ''' sends an empty wrapper.
        ''' </summary>
        Public Property GRNDetails() As GRNDetail()
            Get
                Return Me.gRNDetailsField
            End Get
            Set
                Me.gRNDetailsField = value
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
        ''' Replacing Supplier here leaves each GRNDetail.Supplier and the nested
        ''' PurchaseOrder.Supplier as they were.
        ''' </summary>
        Public Property Supplier() As Supplier
            Get
                Return Me.supplierField
            End Get
            Set
                Me.supplierField = value
            End Set
        End Property
        
        ''' <summary>
        ''' DateReceived is written as a full date and time, so a value with only a date part goes
        ''' out with a midnight time.
        ''' </summary>
        Public Property DateReceived() As Date
            Get
                Return Me.dateReceivedField
            End Get
            Set
                Me.dateReceivedField = value
            End Set
        End Property
        
        Public Property DateDespatched() As Date
            Get
                Return Me.dateDespatchedField
            End Get
            Set
                Me.dateDespatchedField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Assigning Nothing drops the whole purchase order element from the GRN. The GRNDetail
        ''' lines keep their PurchaseOrderDetailID values.
        ''' </summary>
        Public Property PurchaseOrder() As PurchaseOrder
            Get
                Return Me.purchaseOrderField
            End Get
            Set
                Me.purchaseOrderField = value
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
        
        Public Property DeliveryReference() As String
            Get
                Return Me.deliveryReferenceField
            End Get
            Set
                Me.deliveryReferenceField = value
            End Set
        End Property
        
        Public Property IsComplete() As Boolean
            Get
                Return Me.isCompleteField
            End Get
            Set
                Me.isCompleteField = value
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
        
        Public Property TotalTax() As Decimal
            Get
                Return Me.totalTaxField
            End Get
            Set
                Me.totalTaxField = value
            End Set
        End Property
        
        Public Property TotalValue() As Decimal
            Get
                Return Me.totalValueField
            End Get
            Set
                Me.totalValueField = value
            End Set
        End Property
        
        Public Property TotalRecievedValueWithTax() As Decimal
            Get
                Return Me.totalRecievedValueWithTaxField
            End Get
            Set
                Me.totalRecievedValueWithTaxField = value
            End Set
        End Property
        
        Public Property TotalRejectedValueWithTax() As Decimal
            Get
                Return Me.totalRejectedValueWithTaxField
            End Get
            Set
                Me.totalRejectedValueWithTaxField = value
            End Set
        End Property
        
        Public Property TotalRecievedValueWithOutTax() As Decimal
            Get
                Return Me.totalRecievedValueWithOutTaxField
            End Get
            Set
                Me.totalRecievedValueWithOutTaxField = value
            End Set
        End Property
        
        Public Property TotalRejectedValueWithOutTax() As Decimal
            Get
                Return Me.totalRejectedValueWithOutTaxField
            End Get
            Set
                Me.totalRejectedValueWithOutTaxField = value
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
    End Class
    
    ''' <summary>
    ''' One received line of a GRN. It refers to its purchase order line only by
    ''' PurchaseOrderDetailID and holds no reference to its GRN, so the parent link exists only
    ''' through the GRNDetails array that contains it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class GRNDetail
        Inherits ModelBase
        
        ''' <summary>
        ''' PurchaseOrderDetailID is the only tie from this line to a purchase order line, and it is
        ''' an Integer that defaults to 0.
        ''' </summary>
        Private purchaseOrderDetailIDField As Integer
        
        ''' <summary>
        ''' Product on a received line is independent of any product on the purchase order line it
        ''' names.
        ''' </summary>
        Private productField As Product
        
        Private supplierField As Supplier
        
        ''' <summary>
        ''' StoreLocation is set per line, so lines of one GRN can go to different locations. It is
        ''' not derived from the header Location.
        ''' </summary>
        Private storeLocationField As ReferenceData
        
        ''' <summary>
        ''' QtyReceived is Decimal while quantities elsewhere in this file are Integer. Converting
        ''' with CInt uses banker's rounding, for example CInt(2.5D) = 2 and CInt(3.5D) = 4, and it
        ''' is an explicit conversion under Option Strict On.
        ''' </summary>
        Private qtyReceivedField As Decimal
        
        Private noteField As String
        
        ''' <summary>
        ''' When IsNotInPO is True, PurchaseOrderDetailID is still serialized and is sent as 0 if
        ''' left unset.
        ''' </summary>
        Private isNotInPOField As Boolean
        
        ''' <summary>
        ''' TaxRate and TaxGroup are independent fields. Changing the group does not change the
        ''' rate.
        ''' </summary>
        Private taxRateField As Decimal
        
        ''' <summary>
        ''' TaxGroup may be Nothing while TaxRate still holds a value, and the rate is then sent
        ''' with no group element.
        ''' </summary>
        Private taxGroupField As ReferenceData
        
        ''' <summary>
        ''' No count check links the trackable items to QtyReceived. A line with QtyReceived 3 may
        ''' carry any number of items, including none.
        ''' </summary>
        Private trackableItemsField() As TrackableItem
        
        Public Property PurchaseOrderDetailID() As Integer
            Get
                Return Me.purchaseOrderDetailIDField
            End Get
            Set
                Me.purchaseOrderDetailIDField = value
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
        
        Public Property Supplier() As Supplier
            Get
                Return Me.supplierField
            End Get
            Set
                Me.supplierField = value
            End Set
        End Property
        
        Public Property StoreLocation() As ReferenceData
            Get
                Return Me.storeLocationField
            End Get
            Set
                Me.storeLocationField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Because QtyReceived is Decimal, fractional amounts such as 1.5 are stored and sent
        ''' exactly, with no rounding here.
        ''' </summary>
        Public Property QtyReceived() As Decimal
            Get
                Return Me.qtyReceivedField
            End Get
            Set
                Me.qtyReceivedField = value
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
        
        Public Property IsNotInPO() As Boolean
            Get
                Return Me.isNotInPOField
            End Get
            Set
                Me.isNotInPOField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing here applies the rate to an amount or fixes its scale, so 20 and 0.2 are both
        ''' accepted as given.
        ''' </summary>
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
        
        ''' <summary>
        ''' Same array rules as the other array properties: the stored array is returned directly,
        ''' and Nothing omits the element.
        ''' </summary>
        Public Property TrackableItems() As TrackableItem()
            Get
                Return Me.trackableItemsField
            End Get
            Set
                Me.trackableItemsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A purchase order header with supplier, sites, status, flags and totals. It carries no lines
    ''' of its own, so GRN lines reach purchase order lines only through
    ''' GRNDetail.PurchaseOrderDetailID.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class PurchaseOrder
        Inherits ModelBase
        
        ''' <summary>
        ''' POReference is a String with no link to GRN.GRNReference or GRN.DeliveryReference.
        ''' </summary>
        Private pOReferenceField As String
        
        ''' <summary>
        ''' This Supplier is independent of GRN.Supplier. When a GRN nests this order, both
        ''' suppliers are written, even when they name the same supplier.
        ''' </summary>
        Private supplierField As Supplier
        
        ''' <summary>
        ''' Site, InvoiceSite and ReceivingSite are three separate ReferenceData values, and none
        ''' falls back to another when left Nothing.
        ''' </summary>
        Private siteField As ReferenceData
        
        Private invoiceSiteField As ReferenceData
        
        Private orderDateField As Date
        
        Private noteField As String
        
        ''' <summary>
        ''' The order status is a ReferenceData object holding whatever the caller assigns. The
        ''' IsComplete flag further down is separate, and the status does not drive it.
        ''' </summary>
        Private orderStatusTypeField As ReferenceData
        
        Private receivingSiteField As ReferenceData
        
        ''' <summary>
        ''' IsSystemGenerated is always sent, so an order built without setting it goes out as
        ''' False.
        ''' </summary>
        Private isSystemGeneratedField As Boolean
        
        ''' <summary>
        ''' IsComplete here and GRN.IsComplete are different flags, and completing a GRN does not
        ''' set this one.
        ''' </summary>
        Private isCompleteField As Boolean
        
        ''' <summary>
        ''' IsDeliveryCostAgreed and DeliveryCost are separate. An unset DeliveryCost is sent as 0
        ''' whatever the flag says.
        ''' </summary>
        Private isDeliveryCostAgreedField As Boolean
        
        Private totalTaxAmountField As Decimal
        
        ''' <summary>
        ''' TotalAmount and TotalTaxAmount are carried as sent, and neither is derived from the
        ''' other in this class.
        ''' </summary>
        Private totalAmountField As Decimal
        
        ''' <summary>
        ''' DeliveryCost is not included in TotalAmount by this class. For example, a TotalAmount of
        ''' 100 with DeliveryCost 10 is sent as 100 and 10.
        ''' </summary>
        Private deliveryCostField As Decimal
        
        Public Property POReference() As String
            Get
                Return Me.pOReferenceField
            End Get
            Set
                Me.pOReferenceField = value
            End Set
        End Property
        
        Public Property Supplier() As Supplier
            Get
                Return Me.supplierField
            End Get
            Set
                Me.supplierField = value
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
        
        Public Property InvoiceSite() As ReferenceData
            Get
                Return Me.invoiceSiteField
            End Get
            Set
                Me.invoiceSiteField = value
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
        
        Public Property Note() As String
            Get
                Return Me.noteField
            End Get
            Set
                Me.noteField = value
            End Set
        End Property
        
        Public Property OrderStatusType() As ReferenceData
            Get
                Return Me.orderStatusTypeField
            End Get
            Set
                Me.orderStatusTypeField = value
            End Set
        End Property
        
        Public Property ReceivingSite() As ReferenceData
            Get
                Return Me.receivingSiteField
            End Get
            Set
                Me.receivingSiteField = value
            End Set
        End Property
        
        Public Property IsSystemGenerated() As Boolean
            Get
                Return Me.isSystemGeneratedField
            End Get
            Set
                Me.isSystemGeneratedField = value
            End Set
        End Property
        
        Public Property IsComplete() As Boolean
            Get
                Return Me.isCompleteField
            End Get
            Set
                Me.isCompleteField = value
            End Set
        End Property
        
        Public Property IsDeliveryCostAgreed() As Boolean
            Get
                Return Me.isDeliveryCostAgreedField
            End Get
            Set
                Me.isDeliveryCostAgreedField = value
            End Set
        End Property
        
        Public Property TotalTaxAmount() As Decimal
            Get
                Return Me.totalTaxAmountField
            End Get
            Set
                Me.totalTaxAmountField = value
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
        
        Public Property DeliveryCost() As Decimal
            Get
                Return Me.deliveryCostField
            End Get
            Set
                Me.deliveryCostField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A connection record that bundles single components, arrays of further components and
    ''' commissions, a Customer and a ConnectionDefinition. Each nested object is written out in
    ''' full inside this element, and none of the IDs, dates or references here is derived from
    ''' another.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Connection
        Inherits ModelBase
        
        ''' <summary>
        ''' ServiceProvider and Network here are independent of the same-named members of
        ''' Connectiondefinition. Nothing keeps them in step.
        ''' </summary>
        Private serviceProviderField As ReferenceData
        
        ''' <summary>
        ''' Network and ServiceProvider are omitted when Nothing, even when the nested definition
        ''' names both.
        ''' </summary>
        Private networkField As ReferenceData
        
        Private connectionTypeIDField As Integer
        
        ''' <summary>
        ''' Phone numbers are held as String, so leading zeros and a leading plus sign survive a
        ''' round trip where a numeric type would lose them.
        ''' </summary>
        Private phoneNumberField As String
        
        ''' <summary>
        ''' PacNumber and its expiry date are separate. A PacNumber left Nothing still leaves
        ''' PacExpiryDate written.
        ''' </summary>
        Private pacNumberField As String
        
        ''' <summary>
        ''' Every Date member of this class is always serialized. Unset dates go out as
        ''' Date.MinValue, so for example a live connection shows a DisconnectedDate of
        ''' Date.MinValue rather than none.
        ''' </summary>
        Private pacExpiryDateField As Date
        
        ''' <summary>
        ''' ExistingPhoneNumberToPort is a separate string from PhoneNumber, and nothing copies one
        ''' into the other or compares them.
        ''' </summary>
        Private existingPhoneNumberToPortField As String
        
        Private portEstimatedActivationDateField As Date
        
        ''' <summary>
        ''' AgreementReference and AlternateAgreementReference are two independent strings, and
        ''' neither is used in place of the other when Nothing.
        ''' </summary>
        Private agreementReferenceField As String
        
        Private alternateAgreementReferenceField As String
        
        ''' <summary>
        ''' UserName is carried as given, with no lookup against any employee or customer here.
        ''' </summary>
        Private userNameField As String
        
        Private creditReferenceField As String
        
        ''' <summary>
        ''' ConnectionDate, ConnectionRenewalDate, BillingDate and RegisteredDate are set
        ''' independently. Nothing orders them or derives the renewal date from ConnectionDuration.
        ''' </summary>
        Private connectionDateField As Date
        
        Private connectionRenewalDateField As Date
        
        Private billingDateField As Date
        
        Private disconnectedDateField As Date
        
        Private commentField As String
        
        ''' <summary>
        ''' HandSet, Tarrif and SimCard each hold a single ConnectionComponent and are omitted from
        ''' the XML when Nothing. The arrays that follow hold any further components.
        ''' </summary>
        Private handSetField As ConnectionComponent
        
        Private tarrifField As ConnectionComponent
        
        Private simCardField As ConnectionComponent
        
        Private tarrifOptionsField() As ConnectionComponent
        
        Private servicesField() As ConnectionComponent
        
        Private otherComponentsField() As ConnectionComponent
        
        Private additionalCommissionsField() As Commission
        
        ''' <summary>
        ''' Customer is nested in full in every serialized Connection, so two connections sharing
        ''' one Customer object each carry their own copy.
        ''' </summary>
        Private customerField As Customer
        
        Private connectiondefinitionField As ConnectionDefinition
        
        ''' <summary>
        ''' ConnectionDuration is an Integer with no unit stated in this class, and it is not
        ''' applied to ConnectionDate to produce any other date.
        ''' </summary>
        Private connectionDurationField As Integer
        
        Private dealerIDField As Integer
        
        Private registeredDateField As Date
        
        ''' <summary>
        ''' Site is a whole ReferenceData object, whereas DealerID beside it is an ID only.
        ''' </summary>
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
        
        ''' <summary>
        ''' ConnectionTypeID is an Integer that sits apart from Connectiondefinition.ConnectionType.
        ''' Both are sent as set.
        ''' </summary>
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
        ''' Assigning a component here does not add it to OtherComponents or any other array. A
        ''' component assigned to two slots is written twice.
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
        ''' The element name follows this property spelling exactly, and the same applies to
        ''' TarrifOptions. Both must stay as they are unless the service changes too.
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
        
        ''' <summary>
        ''' TarrifOptions, Services and OtherComponents are arrays and keep their index order in the
        ''' XML. Nothing omits each element, and an empty array sends an empty wrapper.
        ''' </summary>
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
        ''' Commissions added on top of the connection's components. Same array rules as above.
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
        
        ''' <summary>
        ''' The lower-case d in this property name becomes the XML element name, so it must not be
        ''' changed on this side alone.
        ''' </summary>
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
    ''' One component of a Connection, used for the HandSet, Tarrif and SimCard slots and inside its
    ''' component arrays. The same class fills every slot, so the role a component plays is known
    ''' only from the property that holds it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ConnectionComponent
        Inherits ModelBase
        
        ''' <summary>
        ''' Product and TrackableItem are separate references, and nothing checks that the trackable
        ''' item belongs to this product.
        ''' </summary>
        Private productField As Product
        
        Private trackableItemField As TrackableItem
        
        Private orderSequenceNumberField As Integer
        
        Private saleOrderDetailIDField As Long
        
        ''' <summary>
        ''' CommissionProviderID is a plain Integer and is not linked to the Commission objects in
        ''' Connection.AdditionalCommissions.
        ''' </summary>
        Private commissionProviderIDField As Integer
        
        ''' <summary>
        ''' ActivatedDate is stored as given and is not set from Connection.ConnectionDate or any
        ''' other date.
        ''' </summary>
        Private activatedDateField As Date
        
        Private returnOrderDetailIDField As Long
        
        Public Property Product() As Product
            Get
                Return Me.productField
            End Get
            Set
                Me.productField = value
            End Set
        End Property
        
        Public Property TrackableItem() As TrackableItem
            Get
                Return Me.trackableItemField
            End Get
            Set
                Me.trackableItemField = value
            End Set
        End Property
        
        ''' <summary>
        ''' OrderSequenceNumber is a separate value from the component's position in any array.
        ''' Array order and this number are not tied together here.
        ''' </summary>
        Public Property OrderSequenceNumber() As Integer
            Get
                Return Me.orderSequenceNumberField
            End Get
            Set
                Me.orderSequenceNumberField = value
            End Set
        End Property
        
        ''' <summary>
        ''' SaleOrderDetailID and ReturnOrderDetailID are Long and are sent as 0 when unset.
        ''' </summary>
        Public Property SaleOrderDetailID() As Long
            Get
                Return Me.saleOrderDetailIDField
            End Get
            Set
                Me.saleOrderDetailIDField = value
            End Set
        End Property
        
        Public Property CommissionProviderID() As Integer
            Get
                Return Me.commissionProviderIDField
            End Get
            Set
                Me.commissionProviderIDField = value
            End Set
        End Property
        
        Public Property ActivatedDate() As Date
            Get
                Return Me.activatedDateField
            End Get
            Set
                Me.activatedDateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A component may carry a sale and a return order detail ID at once, and nothing here
        ''' makes them exclusive.
        ''' </summary>
        Public Property ReturnOrderDetailID() As Long
            Get
                Return Me.returnOrderDetailIDField
            End Get
            Set
                Me.returnOrderDetailIDField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One extra commission entry, held in Connection.AdditionalCommissions. Its type and rule are
    ''' ReferenceData objects, and its reference, name and margin are plain values.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Commission
        Inherits ModelBase
        
        ''' <summary>
        ''' CommisionType and CommisionName are spelled differently from CommissionReference and
        ''' CommissionRule. Each element name follows its own property exactly, so the spellings
        ''' must be kept as they are.
        ''' </summary>
        Private commisionTypeField As ReferenceData
        
        ''' <summary>
        ''' CommissionReference is carried as given, with no uniqueness check across the array it
        ''' sits in.
        ''' </summary>
        Private commissionReferenceField As String
        
        Private commisionNameField As String
        
        ''' <summary>
        ''' CommissionRule and CommisionType are two separate ReferenceData values, and neither is
        ''' derived from the other.
        ''' </summary>
        Private commissionRuleField As ReferenceData
        
        ''' <summary>
        ''' Margin is stored as given, and nothing here relates it to any other amount.
        ''' </summary>
        Private marginField As Decimal
        
        Public Property CommisionType() As ReferenceData
            Get
                Return Me.commisionTypeField
            End Get
            Set
                Me.commisionTypeField = value
            End Set
        End Property
        
        Public Property CommissionReference() As String
            Get
                Return Me.commissionReferenceField
            End Get
            Set
                Me.commissionReferenceField = value
            End Set
        End Property
        
        Public Property CommisionName() As String
            Get
                Return Me.commisionNameField
            End Get
            Set
                Me.commisionNameField = value
            End Set
        End Property
        
        Public Property CommissionRule() As ReferenceData
            Get
                Return Me.commissionRuleField
            End Get
            Set
                Me.commissionRuleField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Margin accepts negative and zero values unchanged.
        ''' </summary>
        Public Property Margin() As Decimal
            Get
                Return Me.marginField
            End Get
            Set
                Me.marginField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Unlike every other class in this file, ConnectionDefinition does not inherit ModelBase, so
    ''' its XML holds only the five properties declared here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ConnectionDefinition
        
        ''' <summary>
        ''' Definition is a ReferenceData value kept beside Network, ServiceProvider and
        ''' ConnectionType, and none of those is derived from it.
        ''' </summary>
        Private definitionField As ReferenceData
        
        Private networkField As ReferenceData
        
        Private serviceProviderField As ReferenceData
        
        Private connectionTypeField As ReferenceData
        
        ''' <summary>
        ''' The b prefix is part of the element name and must stay.
        ''' </summary>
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
        ''' A definition created without setting bPrePay is sent as False.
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
    ''' A payment header with its amount, currency and rate, flags, optional card or voucher details
    ''' and an array of PaymentAllocation records. No total, sign or currency rule ties these
    ''' together in this class, so each value reaches the service exactly as the caller set it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Payment
        Inherits ModelBase
        
        ''' <summary>
        ''' PaymentDate is independent of each allocation's AllocationDate, so an allocation dated
        ''' before the payment is sent as is.
        ''' </summary>
        Private paymentDateField As Date
        
        ''' <summary>
        ''' PaymentMethod, PaymentType and PaymentLedgerType are three separate ReferenceData
        ''' values, and setting one does not fill the others.
        ''' </summary>
        Private paymentMethodField As ReferenceData
        
        ''' <summary>
        ''' Amount is not computed from PaymentAllocations or checked against them. A payment of 100
        ''' with allocations of 60 and 30 is sent with all three figures.
        ''' </summary>
        Private amountField As Decimal
        
        ''' <summary>
        ''' PaymentReference and ExternalReference are independent strings, each omitted when
        ''' Nothing.
        ''' </summary>
        Private paymentReferenceField As String
        
        ''' <summary>
        ''' Currency and ExchangeRate are not linked, and this class does not convert Amount with
        ''' the rate. Amount 100 at a rate of 1.2 is still sent as 100.
        ''' </summary>
        Private currencyField As ReferenceData
        
        ''' <summary>
        ''' An unset ExchangeRate is serialized as 0, not 1, because Decimal defaults to 0.
        ''' </summary>
        Private exchangeRateField As Decimal
        
        ''' <summary>
        ''' IsRefund and IsDeposit are always sent and are False when unset.
        ''' </summary>
        Private isRefundField As Boolean
        
        Private externalReferenceField As String
        
        ''' <summary>
        ''' SaleOrderID is an Integer that defaults to 0, so a payment left without an order ID goes
        ''' out with 0.
        ''' </summary>
        Private saleOrderIDField As Integer
        
        Private siteField As ReferenceData
        
        Private paymentTypeField As ReferenceData
        
        Private commentField As String
        
        Private paymentLedgerTypeField As ReferenceData
        
        ''' <summary>
        ''' IsDeposit and IsRefund are independent, so both can be True at once.
        ''' </summary>
        Private isDepositField As Boolean
        
        ''' <summary>
        ''' ShiftID and WorkstationID default to 0 and have no link to Site or Location here.
        ''' </summary>
        Private shiftIDField As Integer
        
        Private workstationIDField As Integer
        
        ''' <summary>
        ''' PaymentCardInfo and PaymentVoucherInfo are omitted from the XML when Nothing. Both may
        ''' be set at once, and nothing here limits a payment to one of them.
        ''' </summary>
        Private paymentCardInfoField As PaymentCard
        
        Private paymentVoucherInfoField As PaymentVoucher
        
        ''' <summary>
        ''' Returns the stored array itself. Nothing omits the element, and an empty array sends an
        ''' empty wrapper.
        ''' </summary>
        Private paymentAllocationsField() As PaymentAllocation
        
        ''' <summary>
        ''' Location and Site are separate ReferenceData values on the payment, as they are on GRN.
        ''' </summary>
        Private locationField As ReferenceData
        
        Private applicationField As ReferenceData
        
        Public Property PaymentDate() As Date
            Get
                Return Me.paymentDateField
            End Get
            Set
                Me.paymentDateField = value
            End Set
        End Property
        
        Public Property PaymentMethod() As ReferenceData
            Get
                Return Me.paymentMethodField
            End Get
            Set
                Me.paymentMethodField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The sign of Amount is not tied to IsRefund. A refund given as a positive or a negative
        ''' Amount is sent unchanged.
        ''' </summary>
        Public Property Amount() As Decimal
            Get
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
            End Set
        End Property
        
        Public Property PaymentReference() As String
            Get
                Return Me.paymentReferenceField
            End Get
            Set
                Me.paymentReferenceField = value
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
        
        Public Property ExchangeRate() As Decimal
            Get
                Return Me.exchangeRateField
            End Get
            Set
                Me.exchangeRateField = value
            End Set
        End Property
        
        Public Property IsRefund() As Boolean
            Get
                Return Me.isRefundField
            End Get
            Set
                Me.isRefundField = value
            End Set
        End Property
        
        Public Property ExternalReference() As String
            Get
                Return Me.externalReferenceField
            End Get
            Set
                Me.externalReferenceField = value
            End Set
        End Property
        
        Public Property SaleOrderID() As Integer
            Get
                Return Me.saleOrderIDField
            End Get
            Set
                Me.saleOrderIDField = value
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
        
        Public Property PaymentType() As ReferenceData
            Get
                Return Me.paymentTypeField
            End Get
            Set
                Me.paymentTypeField = value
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
        
        Public Property PaymentLedgerType() As ReferenceData
            Get
                Return Me.paymentLedgerTypeField
            End Get
            Set
                Me.paymentLedgerTypeField = value
            End Set
        End Property
        
        Public Property IsDeposit() As Boolean
            Get
                Return Me.isDepositField
            End Get
            Set
                Me.isDepositField = value
            End Set
        End Property
        
        Public Property ShiftID() As Integer
            Get
                Return Me.shiftIDField
            End Get
            Set
                Me.shiftIDField = value
            End Set
        End Property
        
        Public Property WorkstationID() As Integer
            Get
                Return Me.workstationIDField
            End Get
            Set
                Me.workstationIDField = value
            End Set
        End Property
        
        Public Property PaymentCardInfo() As PaymentCard
            Get
                Return Me.paymentCardInfoField
            End Get
            Set
                Me.paymentCardInfoField = value
            End Set
        End Property
        
        Public Property PaymentVoucherInfo() As PaymentVoucher
            Get
                Return Me.paymentVoucherInfoField
            End Get
            Set
                Me.paymentVoucherInfoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Allocations are written in array order as PaymentAllocation child elements inside a
        ''' PaymentAllocations wrapper.
        ''' </summary>
        Public Property PaymentAllocations() As PaymentAllocation()
            Get
                Return Me.paymentAllocationsField
            End Get
            Set
                Me.paymentAllocationsField = value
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
    ''' Card details for a Payment, reached through Payment.PaymentCardInfo. The class holds each
    ''' value as given and runs no card checks of its own.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class PaymentCard
        Inherits ModelBase
        
        ''' <summary>
        ''' CardTypeID is an Integer ID only and is not checked against the card number.
        ''' </summary>
        Private cardTypeIDField As Integer
        
        ''' <summary>
        ''' The card fields are Strings, so leading zeros in numbers and codes are preserved exactly
        ''' as given.
        ''' </summary>
        Private cardNumberField As String
        
        Private holdersNameField As String
        
        ''' <summary>
        ''' StartDate and ExpiryDate are full Date values that are always serialized, with
        ''' Date.MinValue sent when unset.
        ''' </summary>
        Private startDateField As Date
        
        ''' <summary>
        ''' ExpiryDate is a full date and time. A card expiry known only as a month and year has to
        ''' be turned into a specific day before it is stored here.
        ''' </summary>
        Private expiryDateField As Date
        
        ''' <summary>
        ''' IssueNumber is a String, so a blank issue number can be sent as Nothing, which writes no
        ''' element, or as an empty element.
        ''' </summary>
        Private issueNumberField As String
        
        ''' <summary>
        ''' SecurityCode is written as element text whenever it is not Nothing, the same way as
        ''' every other string in this class.
        ''' </summary>
        Private securityCodeField As String
        
        ''' <summary>
        ''' AuthCode is stored as given, with no link to PaymentTransactionID.
        ''' </summary>
        Private authCodeField As String
        
        ''' <summary>
        ''' This key is a plain String with no format or uniqueness check here.
        ''' </summary>
        Private calritroUniqueKeyField As String
        
        ''' <summary>
        ''' PaymentTransactionID is a String, unlike the numeric IDs elsewhere, so any format the
        ''' service uses passes through unchanged.
        ''' </summary>
        Private paymentTransactionIDField As String
        
        Public Property CardTypeID() As Integer
            Get
                Return Me.cardTypeIDField
            End Get
            Set
                Me.cardTypeIDField = value
            End Set
        End Property
        
        Public Property CardNumber() As String
            Get
                Return Me.cardNumberField
            End Get
            Set
                Me.cardNumberField = value
            End Set
        End Property
        
        Public Property HoldersName() As String
            Get
                Return Me.holdersNameField
            End Get
            Set
                Me.holdersNameField = value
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
        
        Public Property ExpiryDate() As Date
            Get
                Return Me.expiryDateField
            End Get
            Set
                Me.expiryDateField = value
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
        
        Public Property AuthCode() As String
            Get
                Return Me.authCodeField
            End Get
            Set
                Me.authCodeField = value
            End Set
        End Property
        
        Public Property CalritroUniqueKey() As String
            Get
                Return Me.calritroUniqueKeyField
            End Get
            Set
                Me.calritroUniqueKeyField = value
            End Set
        End Property
        
        Public Property PaymentTransactionID() As String
            Get
                Return Me.paymentTransactionIDField
            End Get
            Set
                Me.paymentTransactionIDField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Voucher details for a Payment, reached through Payment.PaymentVoucherInfo. The voucher is
    ''' identified by TrackableItemID, and its amounts and expiry are stored as given.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class PaymentVoucher
        Inherits ModelBase
        
        ''' <summary>
        ''' TrackableItemID is Long here but Integer in SupplierReturnItem. Copying from here to
        ''' there needs CInt under Option Strict On and overflows above 2147483647.
        ''' </summary>
        Private trackableItemIDField As Long
        
        ''' <summary>
        ''' VoucherAmount and PaidAmount are independent, and nothing here keeps PaidAmount within
        ''' VoucherAmount.
        ''' </summary>
        Private voucherAmountField As Decimal
        
        ''' <summary>
        ''' PaidAmount is not subtracted from VoucherAmount anywhere here. A voucher of 50 with 20
        ''' paid is sent as 50 and 20, and no remaining 30 is stored.
        ''' </summary>
        Private paidAmountField As Decimal
        
        ''' <summary>
        ''' This ExpiryDate belongs to the voucher and is separate from PaymentCard.ExpiryDate.
        ''' </summary>
        Private expiryDateField As Date
        
        Public Property TrackableItemID() As Long
            Get
                Return Me.trackableItemIDField
            End Get
            Set
                Me.trackableItemIDField = value
            End Set
        End Property
        
        Public Property VoucherAmount() As Decimal
            Get
                Return Me.voucherAmountField
            End Get
            Set
                Me.voucherAmountField = value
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
        
        Public Property ExpiryDate() As Date
            Get
                Return Me.expiryDateField
            End Get
            Set
                Me.expiryDateField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One allocation of a payment, held in Payment.PaymentAllocations. It carries its own date,
    ''' site, employee, amounts, invoice ID, customer and ledger type, and it has no reference back
    ''' to its Payment.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class PaymentAllocation
        Inherits ModelBase
        
        Private allocationDateField As Date
        
        Private siteField As ReferenceData
        
        Private employeeIDField As Long
        
        ''' <summary>
        ''' AmountAllocatedFrom and AmountAllocatedTo are separate Decimals, and this class does not
        ''' require them to be equal.
        ''' </summary>
        Private amountAllocatedFromField As Decimal
        
        ''' <summary>
        ''' The class stores no rate between the two amounts, so an allocation of 100 from and 120
        ''' to is sent exactly as given.
        ''' </summary>
        Private amountAllocatedToField As Decimal
        
        ''' <summary>
        ''' InvoiceID and EmployeeID are Long and are sent as 0 when unset.
        ''' </summary>
        Private invoiceIDField As Long
        
        ''' <summary>
        ''' Each allocation nests its own Customer, so several allocations to one Customer object
        ''' each repeat that customer in full in the XML.
        ''' </summary>
        Private customerField As Customer
        
        ''' <summary>
        ''' LedgerType here is independent of Payment.PaymentLedgerType on the parent payment.
        ''' </summary>
        Private ledgerTypeField As ReferenceData
        
        Public Property AllocationDate() As Date
            Get
                Return Me.allocationDateField
            End Get
            Set
                Me.allocationDateField = value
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
        
        Public Property EmployeeID() As Long
            Get
                Return Me.employeeIDField
            End Get
            Set
                Me.employeeIDField = value
            End Set
        End Property
        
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
        
        Public Property InvoiceID() As Long
            Get
                Return Me.invoiceIDField
            End Get
            Set
                Me.invoiceIDField = value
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
        
        Public Property LedgerType() As ReferenceData
            Get
                Return Me.ledgerTypeField
            End Get
            Set
                Me.ledgerTypeField = value
            End Set
        End Property
    End Class

End Namespace
