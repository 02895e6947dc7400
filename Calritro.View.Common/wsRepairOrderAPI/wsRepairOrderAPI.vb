' Defines data classes that carry repair-order and sale-order records as XML for the web service
' code in this namespace. The classes are shaped by System.Xml.Serialization attributes and are
' read and written by XmlSerializer. RepairOrderItem is the outermost record shown here. It points
' to a TrackableItem, which holds an array of TrackableItemNumber, and to a SaleOrder, which holds
' a DeliveryInfo. It also points to Product, Supplier, ReferenceData and Invoice objects defined
' elsewhere. Each property returns or stores its private backing field directly, with no checks
' and no value derived from another, so callers may set properties in any order and must keep
' related flags, amounts and references consistent themselves.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsRepairOrderAPI
    
    ''' <summary>
    ''' The XmlType attribute puts this class in the XML namespace it names and keeps the class name
    ''' as the XML type name, so renaming the class changes the schema type the service sees. The
    ''' Serializable attribute lets formatter-based serialization copy the private fields, which
    ''' works only if ModelBase and every referenced type are also marked serializable.
    ''' DebuggerStepThrough makes the debugger step over these accessors, and
    ''' DesignerCategory("code") makes the designer open the file as code. The repair order records
    ''' a customer's item through receipt, loan phone, replacement, refund or credit, in-house or
    ''' external repair, and supplier return.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class RepairOrderItem
        Inherits ModelBase
        
        ''' <summary>
        ''' XML serialization reads and writes the public properties, while formatter serialization
        ''' stores these private fields by name. Renaming a field therefore changes
        ''' binary-serialized data but not the XML, and renaming a property does the opposite.
        ''' </summary>
        Private orderReferenceField As String
        
        ''' <summary>
        ''' Date is a value type, so an unset or absent repair order date holds Date.MinValue
        ''' (midnight, 1 January of year 1) instead of Nothing. XmlSerializer still writes that
        ''' value out, so any "no date" check has to compare against Date.MinValue.
        ''' </summary>
        Private repairOrderDateField As Date
        
        ''' <summary>
        ''' Product is used by four properties of this class: this one, LoanPhoneProduct,
        ''' CustomerItemReplacedProduct and SupplierItemReplacedProduct. A property holding Nothing
        ''' is left out of the XML and stays Nothing when its element is absent on input.
        ''' </summary>
        Private productField As Product
        
        ''' <summary>
        ''' TrackableItem is likewise used by four properties: this one, LoanPhoneTrackableItem,
        ''' CustomerItemReplacedTrackableItem and SupplierItemReplacedTrackableItem. If one instance
        ''' is assigned to two of them, XmlSerializer writes it twice and reads back two separate
        ''' objects, so shared identity does not survive a round trip.
        ''' </summary>
        Private trackableItemField As TrackableItem
        
        ''' <summary>
        ''' A set SaleOrder brings its whole graph into this record's XML, including details,
        ''' connections, payments, addresses and invoices. A populated order can make the message
        ''' much larger than the repair fields alone.
        ''' </summary>
        Private saleOrderField As SaleOrder
        
        ''' <summary>
        ''' Supplier and ExternalRepairSupplier are separate references. Nothing here links them, so
        ''' setting one leaves the other as it was.
        ''' </summary>
        Private supplierField As Supplier
        
        Private defectDescriptionField As String
        
        Private notesField As String
        
        ''' <summary>
        ''' Booleans default to False and are always written by XmlSerializer, because no matching
        ''' Specified member exists. A missing element and an explicit False therefore deserialize
        ''' the same way.
        ''' </summary>
        Private isItemNotExpectedFromCustomerField As Boolean
        
        ''' <summary>
        ''' Note strings are stored without length or content checks. Nothing is left out of the
        ''' XML, while an empty string is written as an empty element and read back as an empty
        ''' string, so the two values stay distinct across a round trip.
        ''' </summary>
        Private itemNotExpectedFromCustomerNotesField As String
        
        Private isItemReceivedFromCustomerField As Boolean
        
        ''' <summary>
        ''' Location and container come as a pair of ReferenceData values, and five stages have
        ''' their own pair: customer receipt, loan phone receipt, in-house repair, item move and
        ''' supplier replacement move. No code here keeps a pair consistent or copies one pair into
        ''' another.
        ''' </summary>
        Private customerItemReceivedLocationField As ReferenceData
        
        Private customerItemReceivedContainerField As ReferenceData
        
        Private isCustomerItemAllBoxItemReceivedField As Boolean
        
        ''' <summary>
        ''' The flag and ItemReturedDateToCustomer are independent. Setting this True does not stamp
        ''' a date, so the date stays Date.MinValue until it is assigned.
        ''' </summary>
        Private isItemReturedToCustomerField As Boolean
        
        Private itemReturedDateToCustomerField As Date
        
        ''' <summary>
        ''' The loan phone fields are the issue flag, product, trackable item, deposit and paid
        ''' flag, then the return flag, receive location and container, returned deposit and its
        ''' paid flag. No setter checks another, so IsLoanPhoneIssued can be True while
        ''' LoanPhoneProduct is Nothing; any such rule lies with the code that fills this object.
        ''' </summary>
        Private isLoanPhoneIssuedField As Boolean
        
        Private loanPhoneProductField As Product
        
        Private loanPhoneTrackableItemField As TrackableItem
        
        ''' <summary>
        ''' Decimal keeps exact base-10 amounts, so 49.99 stored and read back compares equal to
        ''' 49.99. Left unset it reads 0, which cannot be told apart from a genuine zero deposit.
        ''' LoanPhoneReturnDeposit is not derived from it: a 50.00 deposit with 30.00 returned
        ''' leaves the 20.00 difference uncomputed in this class.
        ''' </summary>
        Private loanPhoneDepositField As Decimal
        
        Private isDepositPaidField As Boolean
        
        Private isLoanPhoneReturnedField As Boolean
        
        Private loanPhoneReceiveLocationField As ReferenceData
        
        Private loanPhoneReceiveContainerField As ReferenceData
        
        Private loanPhoneReturnDepositField As Decimal
        
        Private isDepositReturnPaidField As Boolean
        
        Private isLoanPhoneNotExpectedField As Boolean
        
        ''' <summary>
        ''' Replacing the customer's item uses a flag, a Product and a TrackableItem, plus an
        ''' invoiced flag. The Product and TrackableItem may stay Nothing while the flag is True,
        ''' since nothing here ties them together.
        ''' </summary>
        Private isCustomerItemReplacedField As Boolean
        
        Private customerItemReplacedProductField As Product
        
        Private customerItemReplacedTrackableItemField As TrackableItem
        
        Private isInvoicedForCustomerItemReplacedField As Boolean
        
        ''' <summary>
        ''' IsCustomerRefunded and IsCustomerRefundIssued are two separate flags, and
        ''' CustomerRefundedAmount and CustomerCreditedAmount are two separate amounts. None of the
        ''' four is computed from the others, and each amount reads 0 until it is set.
        ''' </summary>
        Private isCustomerRefundedField As Boolean
        
        Private isCustomerRefundIssuedField As Boolean
        
        Private customerRefundedAmountField As Decimal
        
        Private isCustomerCreditIssuedField As Boolean
        
        Private customerCreditedAmountField As Decimal
        
        ''' <summary>
        ''' IsRepairInHouse and IsExternalRepair are independent Booleans, so both, either or
        ''' neither may be True. Nothing here makes them exclusive.
        ''' </summary>
        Private isRepairInHouseField As Boolean
        
        Private repairInHouseLocationField As ReferenceData
        
        Private repairInHouseContainerField As ReferenceData
        
        ''' <summary>
        ''' RepairCost is a Decimal that defaults to 0 and is always serialized, so an order with no
        ''' cost entered still sends 0.
        ''' </summary>
        Private repairCostField As Decimal
        
        Private isItemRepairedField As Boolean
        
        Private itemMovedLocationField As ReferenceData
        
        Private itemMovedContainerField As ReferenceData
        
        Private repairNotesField As String
        
        ''' <summary>
        ''' IsItemNotRepaired is kept apart from IsItemRepaired. Both can be False, for an undecided
        ''' item, or both True, since no setter clears the other.
        ''' </summary>
        Private isItemNotRepairedField As Boolean
        
        Private isExternalRepairField As Boolean
        
        Private externalRepairSupplierField As Supplier
        
        Private isSupplierItemReplacedField As Boolean
        
        Private supplierItemReplacedProductField As Product
        
        Private supplierItemReplacedTrackableItemField As TrackableItem
        
        Private supplierItemReplacedMovedLocationField As ReferenceData
        
        Private supplierItemReplacedMovedContainerField As ReferenceData
        
        Private isSupplierCreditedField As Boolean
        
        ''' <summary>
        ''' The supplier credit appears three ways: as an Invoice object, as the two reference
        ''' strings below and as SupplierCreditedAmount. They are stored independently and are not
        ''' reconciled here.
        ''' </summary>
        Private supplierCreditNoteField As Invoice
        
        Private supplierReturnDespatchRefField As String
        
        Private supplierReturnCreditNoteRefField As String
        
        Private supplierCreditedAmountField As Decimal
        
        ''' <summary>
        ''' The last two flags are plain Booleans like the others. They default to False and are
        ''' always sent, so a receiver sees False even when a caller never touched them.
        ''' </summary>
        Private isAllowToIssueNewLoanItemField As Boolean
        
        Private isCheckOutAfterCustomerActionTakenField As Boolean
        
        ''' <summary>
        ''' No XmlElement attribute renames any property, so each property name is its XML element
        ''' name. Renaming OrderReference, or any other property, changes the element this side
        ''' writes and expects to read.
        ''' </summary>
        Public Property OrderReference() As String
            Get
                Return Me.orderReferenceField
            End Get
            Set
                Me.orderReferenceField = value
            End Set
        End Property
        
        Public Property RepairOrderDate() As Date
            Get
                Return Me.repairOrderDateField
            End Get
            Set
                Me.repairOrderDateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A property and its type may share a name, as Product does here. Inside this class, an
        ''' unqualified Product can refer to either the property or the type depending on context.
        ''' </summary>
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
        
        Public Property SaleOrder() As SaleOrder
            Get
                Return Me.saleOrderField
            End Get
            Set
                Me.saleOrderField = value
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
        
        Public Property DefectDescription() As String
            Get
                Return Me.defectDescriptionField
            End Get
            Set
                Me.defectDescriptionField = value
            End Set
        End Property
        
        Public Property Notes() As String
            Get
                Return Me.notesField
            End Get
            Set
                Me.notesField = value
            End Set
        End Property
        
        Public Property IsItemNotExpectedFromCustomer() As Boolean
            Get
                Return Me.isItemNotExpectedFromCustomerField
            End Get
            Set
                Me.isItemNotExpectedFromCustomerField = value
            End Set
        End Property
        
        Public Property ItemNotExpectedFromCustomerNotes() As String
            Get
                Return Me.itemNotExpectedFromCustomerNotesField
            End Get
            Set
                Me.itemNotExpectedFromCustomerNotesField = value
            End Set
        End Property
        
        Public Property IsItemReceivedFromCustomer() As Boolean
            Get
                Return Me.isItemReceivedFromCustomerField
            End Get
            Set
                Me.isItemReceivedFromCustomerField = value
            End Set
        End Property
        
        Public Property CustomerItemReceivedLocation() As ReferenceData
            Get
                Return Me.customerItemReceivedLocationField
            End Get
            Set
                Me.customerItemReceivedLocationField = value
            End Set
        End Property
        
        Public Property CustomerItemReceivedContainer() As ReferenceData
            Get
                Return Me.customerItemReceivedContainerField
            End Get
            Set
                Me.customerItemReceivedContainerField = value
            End Set
        End Property
        
        Public Property IsCustomerItemAllBoxItemReceived() As Boolean
            Get
                Return Me.isCustomerItemAllBoxItemReceivedField
            End Get
            Set
                Me.isCustomerItemAllBoxItemReceivedField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The XML element is spelled exactly as this property. XmlSerializer matches element names
        ''' case-sensitively, so an incoming element spelled any other way is ignored and the flag
        ''' stays False.
        ''' </summary>
        Public Property IsItemReturedToCustomer() As Boolean
            Get
                Return Me.isItemReturedToCustomerField
            End Get
            Set
                Me.isItemReturedToCustomerField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns Date.MinValue until a return date is assigned, even when IsItemReturedToCustomer
        ''' is True.
        ''' </summary>
        Public Property ItemReturedDateToCustomer() As Date
            Get
                Return Me.itemReturedDateToCustomerField
            End Get
            Set
                Me.itemReturedDateToCustomerField = value
            End Set
        End Property
        
        Public Property IsLoanPhoneIssued() As Boolean
            Get
                Return Me.isLoanPhoneIssuedField
            End Get
            Set
                Me.isLoanPhoneIssuedField = value
            End Set
        End Property
        
        Public Property LoanPhoneProduct() As Product
            Get
                Return Me.loanPhoneProductField
            End Get
            Set
                Me.loanPhoneProductField = value
            End Set
        End Property
        
        Public Property LoanPhoneTrackableItem() As TrackableItem
            Get
                Return Me.loanPhoneTrackableItemField
            End Get
            Set
                Me.loanPhoneTrackableItemField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The getter returns the stored Decimal. Values such as 10.5 and 10.50 are equal but keep
        ''' their scale when written, so the XML can show either form.
        ''' </summary>
        Public Property LoanPhoneDeposit() As Decimal
            Get
                Return Me.loanPhoneDepositField
            End Get
            Set
                Me.loanPhoneDepositField = value
            End Set
        End Property
        
        Public Property IsDepositPaid() As Boolean
            Get
                Return Me.isDepositPaidField
            End Get
            Set
                Me.isDepositPaidField = value
            End Set
        End Property
        
        Public Property IsLoanPhoneReturned() As Boolean
            Get
                Return Me.isLoanPhoneReturnedField
            End Get
            Set
                Me.isLoanPhoneReturnedField = value
            End Set
        End Property
        
        Public Property LoanPhoneReceiveLocation() As ReferenceData
            Get
                Return Me.loanPhoneReceiveLocationField
            End Get
            Set
                Me.loanPhoneReceiveLocationField = value
            End Set
        End Property
        
        Public Property LoanPhoneReceiveContainer() As ReferenceData
            Get
                Return Me.loanPhoneReceiveContainerField
            End Get
            Set
                Me.loanPhoneReceiveContainerField = value
            End Set
        End Property
        
        Public Property LoanPhoneReturnDeposit() As Decimal
            Get
                Return Me.loanPhoneReturnDepositField
            End Get
            Set
                Me.loanPhoneReturnDepositField = value
            End Set
        End Property
        
        Public Property IsDepositReturnPaid() As Boolean
            Get
                Return Me.isDepositReturnPaidField
            End Get
            Set
                Me.isDepositReturnPaidField = value
            End Set
        End Property
        
        Public Property IsLoanPhoneNotExpected() As Boolean
            Get
                Return Me.isLoanPhoneNotExpectedField
            End Get
            Set
                Me.isLoanPhoneNotExpectedField = value
            End Set
        End Property
        
        Public Property IsCustomerItemReplaced() As Boolean
            Get
                Return Me.isCustomerItemReplacedField
            End Get
            Set
                Me.isCustomerItemReplacedField = value
            End Set
        End Property
        
        Public Property CustomerItemReplacedProduct() As Product
            Get
                Return Me.customerItemReplacedProductField
            End Get
            Set
                Me.customerItemReplacedProductField = value
            End Set
        End Property
        
        Public Property CustomerItemReplacedTrackableItem() As TrackableItem
            Get
                Return Me.customerItemReplacedTrackableItemField
            End Get
            Set
                Me.customerItemReplacedTrackableItemField = value
            End Set
        End Property
        
        Public Property IsInvoicedForCustomerItemReplaced() As Boolean
            Get
                Return Me.isInvoicedForCustomerItemReplacedField
            End Get
            Set
                Me.isInvoicedForCustomerItemReplacedField = value
            End Set
        End Property
        
        Public Property IsCustomerRefunded() As Boolean
            Get
                Return Me.isCustomerRefundedField
            End Get
            Set
                Me.isCustomerRefundedField = value
            End Set
        End Property
        
        Public Property IsCustomerRefundIssued() As Boolean
            Get
                Return Me.isCustomerRefundIssuedField
            End Get
            Set
                Me.isCustomerRefundIssuedField = value
            End Set
        End Property
        
        Public Property CustomerRefundedAmount() As Decimal
            Get
                Return Me.customerRefundedAmountField
            End Get
            Set
                Me.customerRefundedAmountField = value
            End Set
        End Property
        
        Public Property IsCustomerCreditIssued() As Boolean
            Get
                Return Me.isCustomerCreditIssuedField
            End Get
            Set
                Me.isCustomerCreditIssuedField = value
            End Set
        End Property
        
        Public Property CustomerCreditedAmount() As Decimal
            Get
                Return Me.customerCreditedAmountField
            End Get
            Set
                Me.customerCreditedAmountField = value
            End Set
        End Property
        
        Public Property IsRepairInHouse() As Boolean
            Get
                Return Me.isRepairInHouseField
            End Get
            Set
                Me.isRepairInHouseField = value
            End Set
        End Property
        
        Public Property RepairInHouseLocation() As ReferenceData
            Get
                Return Me.repairInHouseLocationField
            End Get
            Set
                Me.repairInHouseLocationField = value
            End Set
        End Property
        
        Public Property RepairInHouseContainer() As ReferenceData
            Get
                Return Me.repairInHouseContainerField
            End Get
            Set
                Me.repairInHouseContainerField = value
            End Set
        End Property
        
        Public Property RepairCost() As Decimal
            Get
                Return Me.repairCostField
            End Get
            Set
                Me.repairCostField = value
            End Set
        End Property
        
        Public Property IsItemRepaired() As Boolean
            Get
                Return Me.isItemRepairedField
            End Get
            Set
                Me.isItemRepairedField = value
            End Set
        End Property
        
        Public Property ItemMovedLocation() As ReferenceData
            Get
                Return Me.itemMovedLocationField
            End Get
            Set
                Me.itemMovedLocationField = value
            End Set
        End Property
        
        Public Property ItemMovedContainer() As ReferenceData
            Get
                Return Me.itemMovedContainerField
            End Get
            Set
                Me.itemMovedContainerField = value
            End Set
        End Property
        
        Public Property RepairNotes() As String
            Get
                Return Me.repairNotesField
            End Get
            Set
                Me.repairNotesField = value
            End Set
        End Property
        
        Public Property IsItemNotRepaired() As Boolean
            Get
                Return Me.isItemNotRepairedField
            End Get
            Set
                Me.isItemNotRepairedField = value
            End Set
        End Property
        
        Public Property IsExternalRepair() As Boolean
            Get
                Return Me.isExternalRepairField
            End Get
            Set
                Me.isExternalRepairField = value
            End Set
        End Property
        
        Public Property ExternalRepairSupplier() As Supplier
            Get
                Return Me.externalRepairSupplierField
            End Get
            Set
                Me.externalRepairSupplierField = value
            End Set
        End Property
        
        Public Property IsSupplierItemReplaced() As Boolean
            Get
                Return Me.isSupplierItemReplacedField
            End Get
            Set
                Me.isSupplierItemReplacedField = value
            End Set
        End Property
        
        Public Property SupplierItemReplacedProduct() As Product
            Get
                Return Me.supplierItemReplacedProductField
            End Get
            Set
                Me.supplierItemReplacedProductField = value
            End Set
        End Property
        
        Public Property SupplierItemReplacedTrackableItem() As TrackableItem
            Get
                Return Me.supplierItemReplacedTrackableItemField
            End Get
            Set
                Me.supplierItemReplacedTrackableItemField = value
            End Set
        End Property
        
        Public Property SupplierItemReplacedMovedLocation() As ReferenceData
            Get
                Return Me.supplierItemReplacedMovedLocationField
            End Get
            Set
                Me.supplierItemReplacedMovedLocationField = value
            End Set
        End Property
        
        Public Property SupplierItemReplacedMovedContainer() As ReferenceData
            Get
                Return Me.supplierItemReplacedMovedContainerField
            End Get
            Set
                Me.supplierItemReplacedMovedContainerField = value
            End Set
        End Property
        
        Public Property IsSupplierCredited() As Boolean
            Get
                Return Me.isSupplierCreditedField
            End Get
            Set
                Me.isSupplierCreditedField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The credit note uses the Invoice type, so it serializes with the full Invoice structure
        ''' rather than as a reference string.
        ''' </summary>
        Public Property SupplierCreditNote() As Invoice
            Get
                Return Me.supplierCreditNoteField
            End Get
            Set
                Me.supplierCreditNoteField = value
            End Set
        End Property
        
        Public Property SupplierReturnDespatchRef() As String
            Get
                Return Me.supplierReturnDespatchRefField
            End Get
            Set
                Me.supplierReturnDespatchRefField = value
            End Set
        End Property
        
        Public Property SupplierReturnCreditNoteRef() As String
            Get
                Return Me.supplierReturnCreditNoteRefField
            End Get
            Set
                Me.supplierReturnCreditNoteRefField = value
            End Set
        End Property
        
        Public Property SupplierCreditedAmount() As Decimal
            Get
                Return Me.supplierCreditedAmountField
            End Get
            Set
                Me.supplierCreditedAmountField = value
            End Set
        End Property
        
        Public Property IsAllowToIssueNewLoanItem() As Boolean
            Get
                Return Me.isAllowToIssueNewLoanItemField
            End Get
            Set
                Me.isAllowToIssueNewLoanItemField = value
            End Set
        End Property
        
        Public Property IsCheckOutAfterCustomerActionTaken() As Boolean
            Get
                Return Me.isCheckOutAfterCustomerActionTakenField
            End Get
            Set
                Me.isCheckOutAfterCustomerActionTakenField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' TrackableItem describes one stock unit or batch. It holds identifying numbers, status, batch
    ''' number and quantity, site, location and container, actual cost, and received and despatched
    ''' dates. It carries the same serialization attributes as RepairOrderItem and derives from
    ''' ModelBase, so any public members ModelBase exposes are serialized with it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class TrackableItem
        Inherits ModelBase
        
        ''' <summary>
        ''' XmlSerializer writes this array as a TrackableItemNumbers element wrapping one
        ''' TrackableItemNumber element per entry. A Nothing array is left out, and an absent
        ''' wrapper reads back as Nothing, so code looping over it must handle Nothing. The getter
        ''' returns the stored array itself, so changing an element through it changes this object.
        ''' </summary>
        Private trackableItemNumbersField() As TrackableItemNumber
        
        Private itemStatusField As ReferenceData
        
        Private batchNumberField As String
        
        ''' <summary>
        ''' An Integer that defaults to 0. Nothing here relates it to BatchNumber or to the count of
        ''' TrackableItemNumbers; an item with three numbers can still report a quantity of 0.
        ''' </summary>
        Private batchQuantityField As Integer
        
        Private siteField As ReferenceData
        
        ''' <summary>
        ''' Site, Location and Container are separate ReferenceData references with no check that
        ''' they belong together.
        ''' </summary>
        Private locationField As ReferenceData
        
        Private containerField As ReferenceData
        
        ''' <summary>
        ''' ActualCost reads 0 when never set, which cannot be told apart from a zero-cost item.
        ''' </summary>
        Private actualCostField As Decimal
        
        ''' <summary>
        ''' Both dates default to Date.MinValue, and no ordering between them is enforced; a
        ''' despatch date earlier than the received date is stored as given.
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
    ''' TrackableItemNumber pairs one number string with a ReferenceData describing its format, so a
    ''' unit may carry several numbers of different formats in its TrackableItems array. It has the
    ''' same attributes as the other classes and derives from ModelBase.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class TrackableItemNumber
        Inherits ModelBase
        
        ''' <summary>
        ''' The number is kept as a string, so leading zeros and letters are preserved. No format
        ''' check is made against TrackableFormat.
        ''' </summary>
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
    ''' SaleOrder holds the order header: channel, currency, dates, customer, addresses, delivery
    ''' details, notes, approval and check flags, status and ID fields, totals and kit fund amounts.
    ''' It also holds arrays of details, connections, payments and invoices. Like the others it only
    ''' stores values: totals, balances and statuses are passed in, not computed from the arrays.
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
        ''' The XML element is named DeliveryInfomation, spelled as this property. A DeliveryInfo
        ''' object is serialized inline here whenever the reference is not Nothing.
        ''' </summary>
        Private deliveryInfomationField As DeliveryInfo
        
        Private customerField As Customer
        
        ''' <summary>
        ''' Details, connections and payments are arrays written as wrapper elements, one child per
        ''' entry. Each is Nothing until assigned, and the getters return the stored arrays, so
        ''' edits made through them change this order.
        ''' </summary>
        Private saleOrderDetailsField() As SaleOrderDetail
        
        Private connectionsField() As Connection
        
        Private paymentsField() As Payment
        
        ''' <summary>
        ''' DeliveryAddress and InvoiceAddress are separate Address references. If both point to one
        ''' instance, it is written twice and comes back as two distinct objects after
        ''' deserialization.
        ''' </summary>
        Private deliveryAddressField As Address
        
        Private invoiceAddressField As Address
        
        Private stockAvailabilityField As ReferenceData
        
        ''' <summary>
        ''' TotalTax, TotalAmount and TotalDiscount are stored values. Changing SaleOrderDetails
        ''' does not update them: an order whose lines add up to 120.00 keeps whatever TotalAmount
        ''' was last set, even 0.
        ''' </summary>
        Private totalTaxField As Decimal
        
        Private totalAmountField As Decimal
        
        Private totalDiscountField As Decimal
        
        Private isRequirementCompletedField As Boolean
        
        Private isSaleOrderApprovedField As Boolean
        
        Private isSaleOrderValidatedField As Boolean
        
        Private pOReferenceField As String
        
        Private pOReferenceProofField As Proof
        
        Private contactPersonField As String
        
        Private customerSaleOrderRefField As String
        
        Private shortNoteField As String
        
        Private isAddressVerificationCompletedField As Boolean
        
        Private addressVerificationReferenceField As AddressVerification
        
        Private despatchCompletedStatusField As ReferenceData
        
        Private noteField As String
        
        Private internalNoteField As String
        
        Private warrantyNoteField As String
        
        Private deliveryInstructionField As String
        
        Private orderValidationNoteField As String
        
        ''' <summary>
        ''' The invoice is represented four ways: SaleInvoiceID (Long), InvoiceID (Integer),
        ''' InvoiceReference (String) and the InvoiceRef array. Nothing here keeps them in step.
        ''' </summary>
        Private saleInvoiceIDField As Long
        
        ''' <summary>
        ''' IsVATExcluded and IsWithoutVat are two independent Booleans. Setting one leaves the
        ''' other unchanged, so readers may find them disagreeing.
        ''' </summary>
        Private isVATExcludedField As Boolean
        
        Private applicationField As ReferenceData
        
        Private siteField As ReferenceData
        
        Private locationField As ReferenceData
        
        ''' <summary>
        ''' EmployeeID is a Long while AuthorizedEmployeeID and SaleAdminEmployeeID are Integers.
        ''' Under Option Strict Off, copying this value into one of those compiles, but a value
        ''' above 2,147,483,647, such as 3,000,000,000, throws OverflowException at run time.
        ''' </summary>
        Private employeeIDField As Long
        
        Private isTandCReadField As Boolean
        
        Private invoiceReferenceField As String
        
        ''' <summary>
        ''' TrackableNo (a string) and TrackableItemID (an Integer) are stored separately. Neither
        ''' is looked up from the other, and neither is tied to a TrackableItem object.
        ''' </summary>
        Private trackableNoField As String
        
        Private trackableItemIDField As Integer
        
        Private supplierField As Supplier
        
        Private invoiceIDField As Integer
        
        Private channelIDField As Integer
        
        Private despatchDateField As Date
        
        ''' <summary>
        ''' SaleOrderStatus holds status text while SaleOrderStatusID and OrderStatusTypeID hold
        ''' numbers. Setting one does not update the others.
        ''' </summary>
        Private saleOrderStatusField As String
        
        Private paidAmountField As Decimal
        
        Private invoiceRefField() As Invoice
        
        Private saleOrderStatusIDField As Integer
        
        Private orderStatusTypeIDField As Integer
        
        Private isWithoutVatField As Boolean
        
        Private isCreditApprovedField As Boolean
        
        Private isPickListNotRequiredField As Boolean
        
        Private isOnlyCreditApprovalField As Boolean
        
        Private isMergeInvoiceField As Boolean
        
        Private isAllocateKitFundDiscountFromPreBalanceField As Boolean
        
        Private isMinimumMarginApprovedField As Boolean
        
        ''' <summary>
        ''' These Integer ID fields default to 0 and are always serialized. A 0 sent to the service
        ''' cannot be told apart from a value that was never set.
        ''' </summary>
        Private cv2AvsCheckResultIDField As Integer
        
        Private pacNumberReceivedIDField As Integer
        
        Private connectionCompletedIDField As Integer
        
        Private pOReceivedIDField As Integer
        
        Private authorizedEmployeeIDField As Integer
        
        Private saleAdminEmployeeIDField As Integer
        
        Private orderValidateIDField As Integer
        
        Private duplicateCheckingIDField As Integer
        
        Private cv2AvsApprovedIDField As Integer
        
        Private identityCheckApprovedIDField As Integer
        
        ''' <summary>
        ''' ExchangeRate defaults to 0, not 1. An amount of 100.00 multiplied by an unset rate gives
        ''' 0, so any conversion has to check that the rate was filled in.
        ''' </summary>
        Private exchangeRateField As Decimal
        
        Private totalStaffCommissionField As Decimal
        
        ''' <summary>
        ''' The kit fund amounts are independent Decimals. With TotalKitFundAmount at 100 and 30 and
        ''' 20 recorded as utilized, KitFundBalance still holds whatever it was last set to rather
        ''' than 50.
        ''' </summary>
        Private totalKitFundAmountField As Decimal
        
        Private kitFundBalanceField As Decimal
        
        Private utilizedKitFundDiscountFromPreviousKitFundField As Decimal
        
        Private utilizedKitFundDiscountFromCurrentSaleKitFundField As Decimal
        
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
        
        ''' <summary>
        ''' The property name fixes the element name. An incoming element named with any other
        ''' spelling is ignored, and the property stays Nothing.
        ''' </summary>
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
        
        Public Property WarrantyNote() As String
            Get
                Return Me.warrantyNoteField
            End Get
            Set
                Me.warrantyNoteField = value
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
        
        ''' <summary>
        ''' EmployeeID is a Long; see the overflow case noted at its field when copying it into the
        ''' Integer employee IDs.
        ''' </summary>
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
        
        Public Property TrackableItemID() As Integer
            Get
                Return Me.trackableItemIDField
            End Get
            Set
                Me.trackableItemIDField = value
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
        
        Public Property InvoiceID() As Integer
            Get
                Return Me.invoiceIDField
            End Get
            Set
                Me.invoiceIDField = value
            End Set
        End Property
        
        Public Property ChannelID() As Integer
            Get
                Return Me.channelIDField
            End Get
            Set
                Me.channelIDField = value
            End Set
        End Property
        
        Public Property DespatchDate() As Date
            Get
                Return Me.despatchDateField
            End Get
            Set
                Me.despatchDateField = value
            End Set
        End Property
        
        Public Property SaleOrderStatus() As String
            Get
                Return Me.saleOrderStatusField
            End Get
            Set
                Me.saleOrderStatusField = value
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
        
        ''' <summary>
        ''' Serialized as an InvoiceRef wrapper element holding one Invoice element per entry.
        ''' Nothing means the wrapper is left out, and the getter hands back the stored array
        ''' itself.
        ''' </summary>
        Public Property InvoiceRef() As Invoice()
            Get
                Return Me.invoiceRefField
            End Get
            Set
                Me.invoiceRefField = value
            End Set
        End Property
        
        Public Property SaleOrderStatusID() As Integer
            Get
                Return Me.saleOrderStatusIDField
            End Get
            Set
                Me.saleOrderStatusIDField = value
            End Set
        End Property
        
        Public Property OrderStatusTypeID() As Integer
            Get
                Return Me.orderStatusTypeIDField
            End Get
            Set
                Me.orderStatusTypeIDField = value
            End Set
        End Property
        
        Public Property IsWithoutVat() As Boolean
            Get
                Return Me.isWithoutVatField
            End Get
            Set
                Me.isWithoutVatField = value
            End Set
        End Property
        
        Public Property IsCreditApproved() As Boolean
            Get
                Return Me.isCreditApprovedField
            End Get
            Set
                Me.isCreditApprovedField = value
            End Set
        End Property
        
        Public Property IsPickListNotRequired() As Boolean
            Get
                Return Me.isPickListNotRequiredField
            End Get
            Set
                Me.isPickListNotRequiredField = value
            End Set
        End Property
        
        Public Property IsOnlyCreditApproval() As Boolean
            Get
                Return Me.isOnlyCreditApprovalField
            End Get
            Set
                Me.isOnlyCreditApprovalField = value
            End Set
        End Property
        
        Public Property IsMergeInvoice() As Boolean
            Get
                Return Me.isMergeInvoiceField
            End Get
            Set
                Me.isMergeInvoiceField = value
            End Set
        End Property
        
        Public Property IsAllocateKitFundDiscountFromPreBalance() As Boolean
            Get
                Return Me.isAllocateKitFundDiscountFromPreBalanceField
            End Get
            Set
                Me.isAllocateKitFundDiscountFromPreBalanceField = value
            End Set
        End Property
        
        Public Property IsMinimumMarginApproved() As Boolean
            Get
                Return Me.isMinimumMarginApprovedField
            End Get
            Set
                Me.isMinimumMarginApprovedField = value
            End Set
        End Property
        
        Public Property Cv2AvsCheckResultID() As Integer
            Get
                Return Me.cv2AvsCheckResultIDField
            End Get
            Set
                Me.cv2AvsCheckResultIDField = value
            End Set
        End Property
        
        Public Property PacNumberReceivedID() As Integer
            Get
                Return Me.pacNumberReceivedIDField
            End Get
            Set
                Me.pacNumberReceivedIDField = value
            End Set
        End Property
        
        Public Property ConnectionCompletedID() As Integer
            Get
                Return Me.connectionCompletedIDField
            End Get
            Set
                Me.connectionCompletedIDField = value
            End Set
        End Property
        
        Public Property POReceivedID() As Integer
            Get
                Return Me.pOReceivedIDField
            End Get
            Set
                Me.pOReceivedIDField = value
            End Set
        End Property
        
        Public Property AuthorizedEmployeeID() As Integer
            Get
                Return Me.authorizedEmployeeIDField
            End Get
            Set
                Me.authorizedEmployeeIDField = value
            End Set
        End Property
        
        Public Property SaleAdminEmployeeID() As Integer
            Get
                Return Me.saleAdminEmployeeIDField
            End Get
            Set
                Me.saleAdminEmployeeIDField = value
            End Set
        End Property
        
        Public Property OrderValidateID() As Integer
            Get
                Return Me.orderValidateIDField
            End Get
            Set
                Me.orderValidateIDField = value
            End Set
        End Property
        
        Public Property DuplicateCheckingID() As Integer
            Get
                Return Me.duplicateCheckingIDField
            End Get
            Set
                Me.duplicateCheckingIDField = value
            End Set
        End Property
        
        Public Property Cv2AvsApprovedID() As Integer
            Get
                Return Me.cv2AvsApprovedIDField
            End Get
            Set
                Me.cv2AvsApprovedIDField = value
            End Set
        End Property
        
        Public Property IdentityCheckApprovedID() As Integer
            Get
                Return Me.identityCheckApprovedIDField
            End Get
            Set
                Me.identityCheckApprovedIDField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns 0 until set; see the field note on using an unset rate.
        ''' </summary>
        Public Property ExchangeRate() As Decimal
            Get
                Return Me.exchangeRateField
            End Get
            Set
                Me.exchangeRateField = value
            End Set
        End Property
        
        Public Property TotalStaffCommission() As Decimal
            Get
                Return Me.totalStaffCommissionField
            End Get
            Set
                Me.totalStaffCommissionField = value
            End Set
        End Property
        
        Public Property TotalKitFundAmount() As Decimal
            Get
                Return Me.totalKitFundAmountField
            End Get
            Set
                Me.totalKitFundAmountField = value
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
        
        Public Property UtilizedKitFundDiscountFromPreviousKitFund() As Decimal
            Get
                Return Me.utilizedKitFundDiscountFromPreviousKitFundField
            End Get
            Set
                Me.utilizedKitFundDiscountFromPreviousKitFundField = value
            End Set
        End Property
        
        Public Property UtilizedKitFundDiscountFromCurrentSaleKitFund() As Decimal
            Get
                Return Me.utilizedKitFundDiscountFromCurrentSaleKitFundField
            End Get
            Set
                Me.utilizedKitFundDiscountFromCurrentSaleKitFundField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' DeliveryInfo holds delivery service code, charge, tax rate and amount, tracking number and
    ''' method for a SaleOrder. Unlike the other classes here, it does not derive from ModelBase, so
    ''' none of ModelBase's members are serialized with it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class DeliveryInfo
        
        Private deliveryServiceCodeField As String
        
        Private deliveryChargeField As Decimal
        
        ''' <summary>
        ''' DeliveryTaxRate and DeliveryTaxAmount are stored separately. Setting DeliveryCharge or
        ''' DeliveryTaxRate leaves DeliveryTaxAmount unchanged, so the caller supplies all three.
        ''' </summary>
        Private deliveryTaxRateField As Decimal
        
        Private deliveryTaxAmountField As Decimal
        
        Private trackingNumberField As String
        
        ''' <summary>
        ''' DeliveryMethod is a ReferenceData reference, left out of the XML when it is Nothing.
        ''' </summary>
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
        ''' Like every property here, DeliveryMethod is serialized under its own name. A renamed
        ''' property would change the element the service reads.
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
