' Defines plain data classes for a sale order and its parts, set up for XML and binary
' serialization. SaleOrder holds delivery details, connections, payments, totals and status
' values; each Connection holds ConnectionComponent items, Commission entries and a
' ConnectionDefinition; each Payment can hold a PaymentCard. Every property only copies a value
' into or out of a private backing field, with no validation, conversion or side effects, so no
' call order is needed and each property can be set or read on its own. Related values such as
' totals, IDs and their matching objects are never recomputed or kept in step here, so whoever
' fills an object must keep them consistent.
Imports Calritro.View.Common.wsCustomerAPI

Namespace wsCustomerAPI
''' <summary>
''' SaleOrder is the root of the graph and derives from ModelBase. Its XmlType attribute gives it
''' the same XML namespace as every other class here, so all eight types serialize under one
''' namespace. The Serializable attribute lets binary serialization store its private fields by
''' name.
''' </summary>
<Serializable(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")> _
Public Class SaleOrder
    Inherits ModelBase
    ''' <summary>
    ''' Until set, each backing field holds its type default: Nothing for strings, objects and
    ''' arrays, 0 for Decimal, Int32 and Long, False for Boolean and Date.MinValue for Date. Binary
    ''' serialization records these field names, so renaming a field stops older binary data from
    ''' loading, while XML element names follow the property names.
    ''' </summary>
    Private orderReferenceField As String
    ''' <summary>
    ''' Kept apart from channelIDField, so setting the Channel object leaves ChannelID unchanged,
    ''' and the reverse is also true.
    ''' </summary>
    Private channelField As ReferenceData
    Private currencyField As ReferenceData
    ''' <summary>
    ''' No time-zone rule is applied, so the value keeps whatever DateTime Kind the caller gave it.
    ''' </summary>
    Private saleDateField As Date
    Private isCreditCheckCompletedField As Boolean
    Private deliveryInfomationField As DeliveryInfo
    Private customerField As Customer
    ''' <summary>
    ''' The order's three child arrays (details, connections, payments) and invoiceRefField stay
    ''' Nothing until assigned, because no empty array is created here. Any loop over them must
    ''' check for Nothing first.
    ''' </summary>
    Private saleOrderDetailsField() As SaleOrderDetail
    Private connectionsField() As Connection
    Private paymentsField() As Payment
    Private deliveryAddressField As Address
    Private invoiceAddressField As Address
    Private stockAvailabilityField As ReferenceData
    ''' <summary>
    ''' The three totals are stored values, not sums. Assigning details with lines of 40 and 60
    ''' leaves totalAmountField at its last set value, or 0 if it was never set.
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
    ''' This ID is a Long while invoiceIDField is an Int32, and the two are stored separately.
    ''' Converting a SaleInvoiceID above 2147483647 with CInt to fill InvoiceID raises an
    ''' OverflowException.
    ''' </summary>
    Private saleInvoiceIDField As Long
    ''' <summary>
    ''' Stored independently of isWithoutVatField further down, and nothing here makes the two flags
    ''' agree.
    ''' </summary>
    Private isVATExcludedField As Boolean
    Private applicationField As ReferenceData
    Private siteField As ReferenceData
    Private locationField As ReferenceData
    ''' <summary>
    ''' This ID is a Long, but authorizedEmployeeIDField and saleAdminEmployeeIDField are Int32.
    ''' Copying an EmployeeID of 3000000000 into either with CInt raises an OverflowException.
    ''' </summary>
    Private employeeIDField As Long
    Private isTandCReadField As Boolean
    Private invoiceReferenceField As String
    Private trackableNoField As String
    Private trackableItemIDField As Int32
    Private supplierField As Supplier
    Private invoiceIDField As Int32
    Private channelIDField As Int32
    Private despatchDateField As Date
    ''' <summary>
    ''' The status text, saleOrderStatusIDField and orderStatusTypeIDField are three separate
    ''' values. Changing one leaves the other two as they were.
    ''' </summary>
    Private saleOrderStatusField As String
    ''' <summary>
    ''' Not derived from paymentsField. Payments of 30 and 20 do not make this 50 unless a caller
    ''' sets it.
    ''' </summary>
    Private paidAmountField As Decimal
    Private invoiceRefField() As Invoice
    Private saleOrderStatusIDField As Int32
    Private orderStatusTypeIDField As Int32
    Private isWithoutVatField As Boolean
    Private isCreditApprovedField As Boolean
    Private isPickListNotRequiredField As Boolean
    Private isOnlyCreditApprovalField As Boolean
    Private isMergeInvoiceField As Boolean
    Private isAllocateKitFundDiscountFromPreBalanceField As Boolean
    Private isMinimumMarginApprovedField As Boolean
    ''' <summary>
    ''' These Int32 result and approval IDs all default to 0. Whether 0 means unset or is a real
    ''' value is decided nowhere in this file.
    ''' </summary>
    Private cv2AvsCheckResultIDField As Int32
    Private pacNumberReceivedIDField As Int32
    Private connectionCompletedIDField As Int32
    Private pOReceivedIDField As Int32
    Private authorizedEmployeeIDField As Int32
    Private saleAdminEmployeeIDField As Int32
    Private orderValidateIDField As Int32
    Private duplicateCheckingIDField As Int32
    Private cv2AvsApprovedIDField As Int32
    Private identityCheckApprovedIDField As Int32
    ''' <summary>
    ''' Never applied to any amount here. A TotalAmount of 100 with a rate of 1.5 still reads back
    ''' as 100. The rate defaults to 0, so Decimal division by an unset rate raises
    ''' DivideByZeroException.
    ''' </summary>
    Private exchangeRateField As Decimal
    Private totalStaffCommissionField As Decimal
    ''' <summary>
    ''' The kit fund total, the balance and the two utilized amounts are independent. Recording 30
    ''' used from the previous fund and 20 from the current sale does not reduce KitFundBalance.
    ''' </summary>
    Private totalKitFundAmountField As Decimal
    Private kitFundBalanceField As Decimal
    Private utilizedKitFundDiscountFromPreviousKitFundField As Decimal
    Private utilizedKitFundDiscountFromCurrentSaleKitFundField As Decimal
    ''' <summary>
    ''' Held exactly as given, with no check on its format or length.
    ''' </summary>
    Private langCodeField As String
    ''' <remarks/>
    Public Property OrderReference() As String
        Get
            ' Like every getter in this file, it returns the stored field directly, with no lazy
            ' creation or substituted default, so an unset string reads back as Nothing.
            Return Me.orderReferenceField
        End Get
        Set(ByVal value As String)
            ' Like every setter in this file, it stores the value as given, including Nothing or
            ' an empty string, with no trimming, length check or event raised.
            Me.orderReferenceField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property Channel() As ReferenceData
        Get
            ' Returns whatever was last assigned. The ChannelID integer is not consulted.
            Return Me.channelField
        End Get
        Set(ByVal value As ReferenceData)
            ' Does not update ChannelID, so code that reads both must set both.
            Me.channelField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property Currency() As ReferenceData
        Get
            Return Me.currencyField
        End Get
        Set(ByVal value As ReferenceData)
            Me.currencyField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property SaleDate() As Date
        Get
            ' An unset sale date reads back as Date.MinValue rather than Nothing, so callers
            ' should test for that value when deciding whether a date was supplied.
            Return Me.saleDateField
        End Get
        Set(ByVal value As Date)
            Me.saleDateField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property IsCreditCheckCompleted() As Boolean
        Get
            Return Me.isCreditCheckCompletedField
        End Get
        Set(ByVal value As Boolean)
            Me.isCreditCheckCompletedField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property DeliveryInfomation() As DeliveryInfo
        Get
            ' DeliveryInfo is a class, so this returns the shared instance. Editing DeliveryCharge
            ' through the result changes this order's delivery data, and two orders given the same
            ' instance stay linked.
            Return Me.deliveryInfomationField
        End Get
        Set(ByVal value As DeliveryInfo)
            ' Accepts Nothing, after which code that reads members such as DeliveryCharge through
            ' this property raises a NullReferenceException.
            Me.deliveryInfomationField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property Customer() As Customer
        Get
            ' Separate from each Connection's own Customer, so an order and its connections can
            ' hold different Customer values.
            Return Me.customerField
        End Get
        Set(ByVal value As Customer)
            Me.customerField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property SaleOrderDetails() As SaleOrderDetail()
        Get
            ' Returns the array itself, not a copy, so replacing an element in the result changes
            ' this order's details.
            Return Me.saleOrderDetailsField
        End Get
        Set(ByVal value As SaleOrderDetail())
            ' Keeps the caller's array reference. Later changes the caller makes to that array
            ' show through this order, and TotalAmount, TotalTax and TotalDiscount are not
            ' recalculated.
            Me.saleOrderDetailsField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property Connections() As Connection()
        Get
            ' Returns the live array of Connection objects. Each element is a class instance, so
            ' editing one edits it for every holder of the same reference.
            Return Me.connectionsField
        End Get
        Set(ByVal value As Connection())
            ' Stores the array reference as given. Each Connection keeps its own Site and
            ' Customer, which this assignment does not align with the order's.
            Me.connectionsField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property Payments() As Payment()
        Get
            ' Returns the live Payment array, and nothing here totals it into PaidAmount.
            Return Me.paymentsField
        End Get
        Set(ByVal value As Payment())
            ' Adding payments here does not set each Payment's SaleOrderID, and it leaves
            ' PaidAmount unchanged.
            Me.paymentsField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property DeliveryAddress() As Address
        Get
            ' The delivery and invoice addresses are stored separately, and nothing copies one
            ' into the other when the other is unset.
            Return Me.deliveryAddressField
        End Get
        Set(ByVal value As Address)
            Me.deliveryAddressField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property InvoiceAddress() As Address
        Get
            Return Me.invoiceAddressField
        End Get
        Set(ByVal value As Address)
            ' Assigning an invoice address has no effect on DeliveryAddress.
            Me.invoiceAddressField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property StockAvailability() As ReferenceData
        Get
            Return Me.stockAvailabilityField
        End Get
        Set(ByVal value As ReferenceData)
            Me.stockAvailabilityField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property TotalTax() As Decimal
        Get
            ' Nothing here records whether this tax is included in TotalAmount. The caller's
            ' convention decides it.
            Return Me.totalTaxField
        End Get
        Set(ByVal value As Decimal)
            Me.totalTaxField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property TotalAmount() As Decimal
        Get
            ' Set by callers only. A TotalDiscount of 10 does not reduce a TotalAmount of 120,
            ' which still reads back as 120.
            Return Me.totalAmountField
        End Get
        Set(ByVal value As Decimal)
            Me.totalAmountField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property TotalDiscount() As Decimal
        Get
            Return Me.totalDiscountField
        End Get
        Set(ByVal value As Decimal)
            ' Any Decimal is accepted, including negative values and values larger than
            ' TotalAmount.
            Me.totalDiscountField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property IsRequirementCompleted() As Boolean
        Get
            ' The requirement, approval and validation flags are independent. IsSaleOrderApproved
            ' can be True while IsSaleOrderValidated is False.
            Return Me.isRequirementCompletedField
        End Get
        Set(ByVal value As Boolean)
            Me.isRequirementCompletedField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property IsSaleOrderApproved() As Boolean
        Get
            Return Me.isSaleOrderApprovedField
        End Get
        Set(ByVal value As Boolean)
            ' Setting approval does not set or check the validation or credit flags.
            Me.isSaleOrderApprovedField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property IsSaleOrderValidated() As Boolean
        Get
            Return Me.isSaleOrderValidatedField
        End Get
        Set(ByVal value As Boolean)
            Me.isSaleOrderValidatedField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property POReference() As String
        Get
            Return Me.pOReferenceField
        End Get
        Set(ByVal value As String)
            ' The reference text is stored apart from POReferenceProof and POReceivedID, and
            ' neither is updated when it changes.
            Me.pOReferenceField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property POReferenceProof() As Proof
        Get
            Return Me.pOReferenceProofField
        End Get
        Set(ByVal value As Proof)
            ' Accepts Nothing even when POReference holds text, because no pairing is enforced.
            Me.pOReferenceProofField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property ContactPerson() As String
        Get
            Return Me.contactPersonField
        End Get
        Set(ByVal value As String)
            Me.contactPersonField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property CustomerSaleOrderRef() As String
        Get
            Return Me.customerSaleOrderRefField
        End Get
        Set(ByVal value As String)
            Me.customerSaleOrderRefField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property ShortNote() As String
        Get
            Return Me.shortNoteField
        End Get
        Set(ByVal value As String)
            Me.shortNoteField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property IsAddressVerificationCompleted() As Boolean
        Get
            Return Me.isAddressVerificationCompletedField
        End Get
        Set(ByVal value As Boolean)
            ' Stored apart from AddressVerificationReference, so the flag can be True while the
            ' reference is Nothing.
            Me.isAddressVerificationCompletedField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property AddressVerificationReference() As AddressVerification
        Get
            Return Me.addressVerificationReferenceField
        End Get
        Set(ByVal value As AddressVerification)
            Me.addressVerificationReferenceField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property DespatchCompletedStatus() As ReferenceData
        Get
            ' Returns the stored despatch status object. DespatchDate is kept separately and is
            ' not derived from it.
            Return Me.despatchCompletedStatusField
        End Get
        Set(ByVal value As ReferenceData)
            Me.despatchCompletedStatusField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property Note() As String
        Get
            ' Note, InternalNote, WarrantyNote, DeliveryInstruction, OrderValidationNote and
            ' ShortNote are six unrelated strings. Writing one leaves the others untouched.
            Return Me.noteField
        End Get
        Set(ByVal value As String)
            Me.noteField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property InternalNote() As String
        Get
            Return Me.internalNoteField
        End Get
        Set(ByVal value As String)
            Me.internalNoteField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property WarrantyNote() As String
        Get
            Return Me.warrantyNoteField
        End Get
        Set(ByVal value As String)
            Me.warrantyNoteField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property DeliveryInstruction() As String
        Get
            Return Me.deliveryInstructionField
        End Get
        Set(ByVal value As String)
            Me.deliveryInstructionField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property OrderValidationNote() As String
        Get
            Return Me.orderValidationNoteField
        End Get
        Set(ByVal value As String)
            ' Stored as given, with no length limit applied here.
            Me.orderValidationNoteField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property SaleInvoiceID() As Long
        Get
            Return Me.saleInvoiceIDField
        End Get
        Set(ByVal value As Long)
            ' Accepts any Long, including 0 and negative values, and does not update InvoiceID or
            ' InvoiceRef.
            Me.saleInvoiceIDField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property IsVATExcluded() As Boolean
        Get
            Return Me.isVATExcludedField
        End Get
        Set(ByVal value As Boolean)
            ' Setting this flag does not change IsWithoutVat or any total.
            Me.isVATExcludedField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property Application() As ReferenceData
        Get
            Return Me.applicationField
        End Get
        Set(ByVal value As ReferenceData)
            Me.applicationField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property Site() As ReferenceData
        Get
            ' The order's Site, Application and Location are stored apart from the Site,
            ' Application and Location held by each Connection or Payment.
            Return Me.siteField
        End Get
        Set(ByVal value As ReferenceData)
            Me.siteField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property Location() As ReferenceData
        Get
            Return Me.locationField
        End Get
        Set(ByVal value As ReferenceData)
            Me.locationField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property EmployeeID() As Long
        Get
            Return Me.employeeIDField
        End Get
        Set(ByVal value As Long)
            ' Accepts the full Long range, which is wider than the Int32 range used by the other
            ' employee IDs in this class.
            Me.employeeIDField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property IsTandCRead() As Boolean
        Get
            Return Me.isTandCReadField
        End Get
        Set(ByVal value As Boolean)
            ' Defaults to False, so an order built without setting it reads as not read.
            Me.isTandCReadField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property InvoiceReference() As String
        Get
            ' This single string is independent of the InvoiceRef array and of both numeric
            ' invoice IDs.
            Return Me.invoiceReferenceField
        End Get
        Set(ByVal value As String)
            Me.invoiceReferenceField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property TrackableNo() As String
        Get
            Return Me.trackableNoField
        End Get
        Set(ByVal value As String)
            ' The trackable number text and TrackableItemID are separate, so setting one does not
            ' look up or change the other.
            Me.trackableNoField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property TrackableItemID() As Int32
        Get
            Return Me.trackableItemIDField
        End Get
        Set(ByVal value As Int32)
            Me.trackableItemIDField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property Supplier() As Supplier
        Get
            Return Me.supplierField
        End Get
        Set(ByVal value As Supplier)
            Me.supplierField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property InvoiceID() As Int32
        Get
            ' An Int32 kept apart from the Long SaleInvoiceID.
            Return Me.invoiceIDField
        End Get
        Set(ByVal value As Int32)
            Me.invoiceIDField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property ChannelID() As Int32
        Get
            Return Me.channelIDField
        End Get
        Set(ByVal value As Int32)
            ' Updating the numeric channel leaves the Channel object unchanged.
            Me.channelIDField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property DespatchDate() As Date
        Get
            ' No order against SaleDate is enforced, so a despatch date earlier than the sale date
            ' is accepted.
            Return Me.despatchDateField
        End Get
        Set(ByVal value As Date)
            Me.despatchDateField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property SaleOrderStatus() As String
        Get
            Return Me.saleOrderStatusField
        End Get
        Set(ByVal value As String)
            ' Changing the text does not touch SaleOrderStatusID or OrderStatusTypeID.
            Me.saleOrderStatusField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property PaidAmount() As Decimal
        Get
            ' Any balance due, such as TotalAmount 120 minus PaidAmount 50 leaving 70, is not
            ' computed anywhere in this class.
            Return Me.paidAmountField
        End Get
        Set(ByVal value As Decimal)
            Me.paidAmountField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property InvoiceRef() As Invoice()
        Get
            ' Returns the live Invoice array, or Nothing if none was assigned.
            Return Me.invoiceRefField
        End Get
        Set(ByVal value As Invoice())
            ' Stores the caller's array without copying it. InvoiceID and SaleInvoiceID are not
            ' updated from it.
            Me.invoiceRefField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property SaleOrderStatusID() As Int32
        Get
            Return Me.saleOrderStatusIDField
        End Get
        Set(ByVal value As Int32)
            ' Any Int32 is accepted, and the matching status text is not refreshed.
            Me.saleOrderStatusIDField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property OrderStatusTypeID() As Int32
        Get
            Return Me.orderStatusTypeIDField
        End Get
        Set(ByVal value As Int32)
            Me.orderStatusTypeIDField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property IsWithoutVat() As Boolean
        Get
            Return Me.isWithoutVatField
        End Get
        Set(ByVal value As Boolean)
            ' Kept separate from IsVATExcluded, so the two flags can disagree.
            Me.isWithoutVatField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property IsCreditApproved() As Boolean
        Get
            Return Me.isCreditApprovedField
        End Get
        Set(ByVal value As Boolean)
            ' Independent of IsCreditCheckCompleted and IsOnlyCreditApproval. No combination of
            ' the three is rejected.
            Me.isCreditApprovedField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property IsPickListNotRequired() As Boolean
        Get
            Return Me.isPickListNotRequiredField
        End Get
        Set(ByVal value As Boolean)
            ' Defaults to False, so an order that never sets it reads as needing a pick list.
            Me.isPickListNotRequiredField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property IsOnlyCreditApproval() As Boolean
        Get
            Return Me.isOnlyCreditApprovalField
        End Get
        Set(ByVal value As Boolean)
            Me.isOnlyCreditApprovalField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property IsMergeInvoice() As Boolean
        Get
            Return Me.isMergeInvoiceField
        End Get
        Set(ByVal value As Boolean)
            ' Only stored here, and no invoices are merged by this class.
            Me.isMergeInvoiceField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property IsAllocateKitFundDiscountFromPreBalance() As Boolean
        Get
            Return Me.isAllocateKitFundDiscountFromPreBalanceField
        End Get
        Set(ByVal value As Boolean)
            ' The flag is only recorded here. No kit fund amounts are moved between the previous
            ' balance and the current sale.
            Me.isAllocateKitFundDiscountFromPreBalanceField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property IsMinimumMarginApproved() As Boolean
        Get
            Return Me.isMinimumMarginApprovedField
        End Get
        Set(ByVal value As Boolean)
            ' Stored without any check against margin or commission values.
            Me.isMinimumMarginApprovedField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property Cv2AvsCheckResultID() As Int32
        Get
            Return Me.cv2AvsCheckResultIDField
        End Get
        Set(ByVal value As Int32)
            ' Each of these check and approval IDs is a bare Int32 with no allowed range. Both 0
            ' and negative values are kept as given.
            Me.cv2AvsCheckResultIDField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property PacNumberReceivedID() As Int32
        Get
            Return Me.pacNumberReceivedIDField
        End Get
        Set(ByVal value As Int32)
            Me.pacNumberReceivedIDField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property ConnectionCompletedID() As Int32
        Get
            Return Me.connectionCompletedIDField
        End Get
        Set(ByVal value As Int32)
            Me.connectionCompletedIDField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property POReceivedID() As Int32
        Get
            Return Me.pOReceivedIDField
        End Get
        Set(ByVal value As Int32)
            Me.pOReceivedIDField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property AuthorizedEmployeeID() As Int32
        Get
            Return Me.authorizedEmployeeIDField
        End Get
        Set(ByVal value As Int32)
            ' Int32 here, while EmployeeID is a Long, so values are not interchangeable without a
            ' range check.
            Me.authorizedEmployeeIDField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property SaleAdminEmployeeID() As Int32
        Get
            Return Me.saleAdminEmployeeIDField
        End Get
        Set(ByVal value As Int32)
            Me.saleAdminEmployeeIDField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property OrderValidateID() As Int32
        Get
            Return Me.orderValidateIDField
        End Get
        Set(ByVal value As Int32)
            Me.orderValidateIDField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property DuplicateCheckingID() As Int32
        Get
            Return Me.duplicateCheckingIDField
        End Get
        Set(ByVal value As Int32)
            ' Stored only; no duplicate order detection runs in this class.
            Me.duplicateCheckingIDField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property Cv2AvsApprovedID() As Int32
        Get
            Return Me.cv2AvsApprovedIDField
        End Get
        Set(ByVal value As Int32)
            Me.cv2AvsApprovedIDField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property IdentityCheckApprovedID() As Int32
        Get
            Return Me.identityCheckApprovedIDField
        End Get
        Set(ByVal value As Int32)
            Me.identityCheckApprovedIDField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property ExchangeRate() As Decimal
        Get
            Return Me.exchangeRateField
        End Get
        Set(ByVal value As Decimal)
            ' Accepts 0 and negative rates.
            Me.exchangeRateField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property TotalStaffCommission() As Decimal
        Get
            Return Me.totalStaffCommissionField
        End Get
        Set(ByVal value As Decimal)
            ' A stored figure; it is not summed from any commissions in Connections.
            Me.totalStaffCommissionField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property TotalKitFundAmount() As Decimal
        Get
            Return Me.totalKitFundAmountField
        End Get
        Set(ByVal value As Decimal)
            Me.totalKitFundAmountField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property KitFundBalance() As Decimal
        Get
            Return Me.kitFundBalanceField
        End Get
        Set(ByVal value As Decimal)
            ' Updating the balance does not adjust either utilized amount, and the reverse is also
            ' true.
            Me.kitFundBalanceField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property UtilizedKitFundDiscountFromPreviousKitFund() As Decimal
        Get
            Return Me.utilizedKitFundDiscountFromPreviousKitFundField
        End Get
        Set(ByVal value As Decimal)
            Me.utilizedKitFundDiscountFromPreviousKitFundField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property UtilizedKitFundDiscountFromCurrentSaleKitFund() As Decimal
        Get
            Return Me.utilizedKitFundDiscountFromCurrentSaleKitFundField
        End Get
        Set(ByVal value As Decimal)
            ' Any Decimal is accepted, so this amount may exceed TotalKitFundAmount with nothing
            ' here rejecting it.
            Me.utilizedKitFundDiscountFromCurrentSaleKitFundField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property LangCode() As String
        Get
            Return Me.langCodeField
        End Get
        Set(ByVal value As String)
            ' Kept apart from each Payment's own LangCode.
            Me.langCodeField = value
        End Set
    End Property
End Class

''' <remarks/>
<Serializable(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")> _
Public Class DeliveryInfo
    ''' <summary>
    ''' DeliveryInfo does not derive from ModelBase. In this file it is reached only through
    ''' SaleOrder.DeliveryInfomation, so an order that never sets that property has no delivery data
    ''' at all.
    ''' </summary>
    Private deliveryServiceCodeField As String
    ''' <summary>
    ''' The charge, tax rate and tax amount are stored independently. A charge of 10 with a rate of
    ''' 20 leaves the tax amount at 0 unless a caller sets it.
    ''' </summary>
    Private deliveryChargeField As Decimal
    ''' <summary>
    ''' Nothing here fixes whether the rate is a percentage such as 20 or a fraction such as 0.2.
    ''' Both are accepted unchanged.
    ''' </summary>
    Private deliveryTaxRateField As Decimal
    Private deliveryTaxAmountField As Decimal
    ''' <summary>
    ''' Unrelated to SaleOrder.TrackableNo, and neither value is copied into the other.
    ''' </summary>
    Private trackingNumberField As String
    ''' <summary>
    ''' The method object and DeliveryServiceCode are not kept in step.
    ''' </summary>
    Private deliveryMethodField As ReferenceData
    ''' <remarks/>
    Public Property DeliveryServiceCode() As String
        Get
            Return Me.deliveryServiceCodeField
        End Get
        Set(ByVal value As String)
            Me.deliveryServiceCodeField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property DeliveryCharge() As Decimal
        Get
            Return Me.deliveryChargeField
        End Get
        Set(ByVal value As Decimal)
            ' Accepts negative and zero charges without complaint.
            Me.deliveryChargeField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property DeliveryTaxRate() As Decimal
        Get
            Return Me.deliveryTaxRateField
        End Get
        Set(ByVal value As Decimal)
            Me.deliveryTaxRateField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property DeliveryTaxAmount() As Decimal
        Get
            Return Me.deliveryTaxAmountField
        End Get
        Set(ByVal value As Decimal)
            ' Not derived from DeliveryCharge times DeliveryTaxRate, so a stale value remains if
            ' the charge changes later.
            Me.deliveryTaxAmountField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property TrackingNumber() As String
        Get
            Return Me.trackingNumberField
        End Get
        Set(ByVal value As String)
            Me.trackingNumberField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property DeliveryMethod() As ReferenceData
        Get
            Return Me.deliveryMethodField
        End Get
        Set(ByVal value As ReferenceData)
            Me.deliveryMethodField = value
        End Set
    End Property
End Class

''' <remarks/>
<Serializable(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")> _
Public Class Connection
    Inherits ModelBase
    ''' <summary>
    ''' Connection derives from ModelBase and appears in SaleOrder.Connections. Its ServiceProvider
    ''' and Network are stored apart from the matching values inside Connectiondefinition, so the
    ''' two can differ.
    ''' </summary>
    Private serviceProviderField As ReferenceData
    Private networkField As ReferenceData
    ''' <summary>
    ''' A bare Int32 that is not tied to Connectiondefinition.ConnectionType.
    ''' </summary>
    Private connectionTypeIDField As Int32
    ''' <summary>
    ''' The phone and PAC strings are kept exactly as given, so a number starting with 0 keeps its
    ''' leading zero, which an integer type would drop.
    ''' </summary>
    Private phoneNumberField As String
    Private pacNumberField As String
    ''' <summary>
    ''' Defaults to Date.MinValue. No check compares it with PortEstimatedActivationDate or
    ''' ConnectionDate.
    ''' </summary>
    Private pacExpiryDateField As Date
    Private existingPhoneNumberToPortField As String
    Private portEstimatedActivationDateField As Date
    Private agreementReferenceField As String
    Private alternateAgreementReferenceField As String
    Private userNameField As String
    Private creditReferenceField As String
    ''' <summary>
    ''' The connection, renewal, billing and disconnection dates are independent. A disconnection
    ''' date earlier than the connection date is accepted.
    ''' </summary>
    Private connectionDateField As Date
    Private connectionRenewalDateField As Date
    Private billingDateField As Date
    Private disconnectedDateField As Date
    Private commentField As String
    ''' <summary>
    ''' HandSet, Tarrif and SimCard each hold one ConnectionComponent, while the three arrays below
    ''' hold any number. One instance may appear in several slots, since nothing prevents sharing.
    ''' </summary>
    Private handSetField As ConnectionComponent
    Private tarrifField As ConnectionComponent
    Private simCardField As ConnectionComponent
    ''' <summary>
    ''' These three component arrays and the commission array stay Nothing until assigned, so
    ''' callers must check before looping.
    ''' </summary>
    Private tarrifOptionsField() As ConnectionComponent
    Private servicesField() As ConnectionComponent
    Private otherComponentsField() As ConnectionComponent
    Private additionalCommissionsField() As Commission
    ''' <summary>
    ''' Separate from the parent SaleOrder's Customer.
    ''' </summary>
    Private customerField As Customer
    Private connectiondefinitionField As ConnectionDefinition
    ''' <summary>
    ''' Any Int32 is accepted, including 0 and negative values. No unit is enforced here.
    ''' </summary>
    Private connectionDurationField As Int32
    Private dealerIDField As Int32
    Private registeredDateField As Date
    Private siteField As ReferenceData
    ''' <remarks/>
    Public Property ServiceProvider() As ReferenceData
        Get
            ' Returns the stored provider, which may differ from
            ' Connectiondefinition.ServiceProvider.
            Return Me.serviceProviderField
        End Get
        Set(ByVal value As ReferenceData)
            Me.serviceProviderField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property Network() As ReferenceData
        Get
            Return Me.networkField
        End Get
        Set(ByVal value As ReferenceData)
            Me.networkField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property ConnectionTypeID() As Int32
        Get
            Return Me.connectionTypeIDField
        End Get
        Set(ByVal value As Int32)
            Me.connectionTypeIDField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property PhoneNumber() As String
        Get
            Return Me.phoneNumberField
        End Get
        Set(ByVal value As String)
            Me.phoneNumberField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property PacNumber() As String
        Get
            Return Me.pacNumberField
        End Get
        Set(ByVal value As String)
            Me.pacNumberField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property PacExpiryDate() As Date
        Get
            Return Me.pacExpiryDateField
        End Get
        Set(ByVal value As Date)
            ' Setting an expiry date does not check that PacNumber is present.
            Me.pacExpiryDateField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property ExistingPhoneNumberToPort() As String
        Get
            Return Me.existingPhoneNumberToPortField
        End Get
        Set(ByVal value As String)
            Me.existingPhoneNumberToPortField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property PortEstimatedActivationDate() As Date
        Get
            Return Me.portEstimatedActivationDateField
        End Get
        Set(ByVal value As Date)
            Me.portEstimatedActivationDateField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property AgreementReference() As String
        Get
            Return Me.agreementReferenceField
        End Get
        Set(ByVal value As String)
            Me.agreementReferenceField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property AlternateAgreementReference() As String
        Get
            Return Me.alternateAgreementReferenceField
        End Get
        Set(ByVal value As String)
            Me.alternateAgreementReferenceField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property UserName() As String
        Get
            Return Me.userNameField
        End Get
        Set(ByVal value As String)
            Me.userNameField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property CreditReference() As String
        Get
            Return Me.creditReferenceField
        End Get
        Set(ByVal value As String)
            Me.creditReferenceField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property ConnectionDate() As Date
        Get
            Return Me.connectionDateField
        End Get
        Set(ByVal value As Date)
            Me.connectionDateField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property ConnectionRenewalDate() As Date
        Get
            Return Me.connectionRenewalDateField
        End Get
        Set(ByVal value As Date)
            Me.connectionRenewalDateField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property BillingDate() As Date
        Get
            Return Me.billingDateField
        End Get
        Set(ByVal value As Date)
            Me.billingDateField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property DisconnectedDate() As Date
        Get
            Return Me.disconnectedDateField
        End Get
        Set(ByVal value As Date)
            ' Stored as given. Setting it does not clear or change ConnectionDate or
            ' ConnectionRenewalDate.
            Me.disconnectedDateField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property Comment() As String
        Get
            Return Me.commentField
        End Get
        Set(ByVal value As String)
            Me.commentField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property HandSet() As ConnectionComponent
        Get
            ' ConnectionComponent is a class, so this returns the shared instance, and edits to
            ' its Product show wherever the same instance is referenced.
            Return Me.handSetField
        End Get
        Set(ByVal value As ConnectionComponent)
            Me.handSetField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property Tarrif() As ConnectionComponent
        Get
            Return Me.tarrifField
        End Get
        Set(ByVal value As ConnectionComponent)
            Me.tarrifField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property SimCard() As ConnectionComponent
        Get
            Return Me.simCardField
        End Get
        Set(ByVal value As ConnectionComponent)
            Me.simCardField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property TarrifOptions() As ConnectionComponent()
        Get
            ' Returns the live array, whose element order is whatever the caller supplied.
            Return Me.tarrifOptionsField
        End Get
        Set(ByVal value As ConnectionComponent())
            ' Stores the caller's array, and OrderSequenceNumber values on its elements are not
            ' renumbered to match positions.
            Me.tarrifOptionsField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property Services() As ConnectionComponent()
        Get
            Return Me.servicesField
        End Get
        Set(ByVal value As ConnectionComponent())
            Me.servicesField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property OtherComponents() As ConnectionComponent()
        Get
            Return Me.otherComponentsField
        End Get
        Set(ByVal value As ConnectionComponent())
            Me.otherComponentsField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property AdditionalCommissions() As Commission()
        Get
            ' Returns the live Commission array, or Nothing.
            Return Me.additionalCommissionsField
        End Get
        Set(ByVal value As Commission())
            Me.additionalCommissionsField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property Customer() As Customer
        Get
            Return Me.customerField
        End Get
        Set(ByVal value As Customer)
            Me.customerField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property Connectiondefinition() As ConnectionDefinition
        Get
            Return Me.connectiondefinitionField
        End Get
        Set(ByVal value As ConnectionDefinition)
            ' Replacing the definition does not update this connection's Network, ServiceProvider
            ' or ConnectionTypeID.
            Me.connectiondefinitionField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property ConnectionDuration() As Int32
        Get
            Return Me.connectionDurationField
        End Get
        Set(ByVal value As Int32)
            Me.connectionDurationField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property DealerID() As Int32
        Get
            Return Me.dealerIDField
        End Get
        Set(ByVal value As Int32)
            ' Any Int32 is accepted. Defaults to 0 when unset.
            Me.dealerIDField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property RegisteredDate() As Date
        Get
            Return Me.registeredDateField
        End Get
        Set(ByVal value As Date)
            Me.registeredDateField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property Site() As ReferenceData
        Get
            Return Me.siteField
        End Get
        Set(ByVal value As ReferenceData)
            ' Kept separate from SaleOrder.Site and Payment.Site.
            Me.siteField = value
        End Set
    End Property
End Class

''' <remarks/>
<Serializable(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")> _
Public Class ConnectionComponent
    Inherits ModelBase
    ''' <summary>
    ''' ConnectionComponent derives from ModelBase and fills both the single slots and the arrays of
    ''' Connection. It refers to its order line only by the number in saleOrderDetailIDField, not by
    ''' an object reference.
    ''' </summary>
    Private productField As Product
    Private trackableItemField As TrackableItem
    ''' <summary>
    ''' No uniqueness or position rule is enforced, so two components in one array can both hold
    ''' sequence number 1.
    ''' </summary>
    Private orderSequenceNumberField As Int32
    ''' <summary>
    ''' This Long ID is not checked against the SaleOrderDetails array, and 0 is the unset default.
    ''' </summary>
    Private saleOrderDetailIDField As Long
    Private commissionProviderIDField As Int32
    ''' <summary>
    ''' Defaults to Date.MinValue for a component that was never activated.
    ''' </summary>
    Private activatedDateField As Date
    ''' <summary>
    ''' A Long like SaleOrderDetailID, and also unset at 0.
    ''' </summary>
    Private returnOrderDetailIDField As Long
    ''' <remarks/>
    Public Property Product() As Product
        Get
            Return Me.productField
        End Get
        Set(ByVal value As Product)
            ' Accepts Nothing, and TrackableItem is not cleared or validated along with it.
            Me.productField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property TrackableItem() As TrackableItem
        Get
            Return Me.trackableItemField
        End Get
        Set(ByVal value As TrackableItem)
            Me.trackableItemField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property OrderSequenceNumber() As Int32
        Get
            Return Me.orderSequenceNumberField
        End Get
        Set(ByVal value As Int32)
            ' The value is stored only, and the owning array is not reordered.
            Me.orderSequenceNumberField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property SaleOrderDetailID() As Long
        Get
            Return Me.saleOrderDetailIDField
        End Get
        Set(ByVal value As Long)
            Me.saleOrderDetailIDField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property CommissionProviderID() As Int32
        Get
            Return Me.commissionProviderIDField
        End Get
        Set(ByVal value As Int32)
            Me.commissionProviderIDField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property ActivatedDate() As Date
        Get
            Return Me.activatedDateField
        End Get
        Set(ByVal value As Date)
            Me.activatedDateField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property ReturnOrderDetailID() As Long
        Get
            Return Me.returnOrderDetailIDField
        End Get
        Set(ByVal value As Long)
            Me.returnOrderDetailIDField = value
        End Set
    End Property
End Class

''' <remarks/>
<Serializable(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")> _
Public Class Commission
    Inherits ModelBase
    ''' <summary>
    ''' Commission derives from ModelBase and appears only in Connection.AdditionalCommissions here.
    ''' Its type and rule are ReferenceData values stored independently of one another.
    ''' </summary>
    Private commisionTypeField As ReferenceData
    Private commissionReferenceField As String
    Private commisionNameField As String
    Private commissionRuleField As ReferenceData
    ''' <summary>
    ''' Any Decimal is accepted, negative included. Nothing here sums margins into
    ''' SaleOrder.TotalStaffCommission.
    ''' </summary>
    Private marginField As Decimal
    ''' <remarks/>
    Public Property CommisionType() As ReferenceData
        Get
            Return Me.commisionTypeField
        End Get
        Set(ByVal value As ReferenceData)
            Me.commisionTypeField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property CommissionReference() As String
        Get
            Return Me.commissionReferenceField
        End Get
        Set(ByVal value As String)
            Me.commissionReferenceField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property CommisionName() As String
        Get
            Return Me.commisionNameField
        End Get
        Set(ByVal value As String)
            ' The name text is stored apart from CommissionReference, and neither is derived from
            ' the other.
            Me.commisionNameField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property CommissionRule() As ReferenceData
        Get
            Return Me.commissionRuleField
        End Get
        Set(ByVal value As ReferenceData)
            Me.commissionRuleField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property Margin() As Decimal
        Get
            Return Me.marginField
        End Get
        Set(ByVal value As Decimal)
            ' Stored unchanged, with no rounding applied.
            Me.marginField = value
        End Set
    End Property
End Class

''' <remarks/>
<Serializable(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")> _
Public Class ConnectionDefinition
    ''' <summary>
    ''' ConnectionDefinition does not derive from ModelBase. Its Network and ServiceProvider are
    ''' kept separately from the same-named values on the Connection that holds it.
    ''' </summary>
    Private definitionField As ReferenceData
    Private networkField As ReferenceData
    Private serviceProviderField As ReferenceData
    Private connectionTypeField As ReferenceData
    ''' <summary>
    ''' Defaults to False and is not tied to connectionTypeField.
    ''' </summary>
    Private bPrePayField As Boolean
    ''' <remarks/>
    Public Property Definition() As ReferenceData
        Get
            Return Me.definitionField
        End Get
        Set(ByVal value As ReferenceData)
            Me.definitionField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property Network() As ReferenceData
        Get
            Return Me.networkField
        End Get
        Set(ByVal value As ReferenceData)
            Me.networkField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property ServiceProvider() As ReferenceData
        Get
            Return Me.serviceProviderField
        End Get
        Set(ByVal value As ReferenceData)
            Me.serviceProviderField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property ConnectionType() As ReferenceData
        Get
            Return Me.connectionTypeField
        End Get
        Set(ByVal value As ReferenceData)
            Me.connectionTypeField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property bPrePay() As Boolean
        Get
            Return Me.bPrePayField
        End Get
        Set(ByVal value As Boolean)
            ' Setting this flag does not change ConnectionType.
            Me.bPrePayField = value
        End Set
    End Property
End Class

''' <remarks/>
<Serializable(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")> _
Public Class Payment
    Inherits ModelBase
    ''' <summary>
    ''' Payment derives from ModelBase and is held in SaleOrder.Payments. It points back to its
    ''' order only by the number in saleOrderIDField, which adding it to an order does not set.
    ''' </summary>
    Private paymentDateField As Date
    Private paymentMethodField As ReferenceData
    ''' <summary>
    ''' The sign is not normalized against isRefundField. A refund of 25 may be stored as 25 or as
    ''' -25, and nothing here decides which.
    ''' </summary>
    Private amountField As Decimal
    Private paymentReferenceField As String
    ''' <summary>
    ''' Currency and ExchangeRate belong to this payment and are not copied from or checked against
    ''' the order's.
    ''' </summary>
    Private currencyField As ReferenceData
    Private exchangeRateField As Decimal
    Private isRefundField As Boolean
    ''' <summary>
    ''' externalReferenceField and externalRefField are two separate strings, so writing one leaves
    ''' the other as it was.
    ''' </summary>
    Private externalReferenceField As String
    Private saleOrderIDField As Int32
    Private siteField As ReferenceData
    Private paymentTypeField As ReferenceData
    Private commentField As String
    Private paymentLedgerTypeField As ReferenceData
    ''' <summary>
    ''' Independent of IsRefund, so both flags can be True at once.
    ''' </summary>
    Private isDepositField As Boolean
    Private shiftIDField As Int32
    Private workstationIDField As Int32
    ''' <summary>
    ''' Card and voucher details are separate fields, and both may be set on the same payment.
    ''' </summary>
    Private paymentCardInfoField As PaymentCard
    Private paymentVoucherInfoField As PaymentVoucher
    ''' <summary>
    ''' Nothing until assigned. Allocation amounts are not checked against Amount, so allocations of
    ''' 30 and 30 under an Amount of 50 are accepted.
    ''' </summary>
    Private paymentAllocationsField() As PaymentAllocation
    Private locationField As ReferenceData
    Private applicationField As ReferenceData
    ''' <summary>
    ''' Stored apart from PaymentCardInfo.AuthCode, and neither is copied into the other.
    ''' </summary>
    Private authCodeField As String
    ''' <summary>
    ''' Available-to-spend and account balance are stored figures that Amount never adjusts.
    ''' </summary>
    Private availableToSpendField As Decimal
    Private externalRefField As String
    Private langCodeField As String
    Private accountBalanceField As Decimal
    ''' <remarks/>
    Public Property PaymentDate() As Date
        Get
            Return Me.paymentDateField
        End Get
        Set(ByVal value As Date)
            Me.paymentDateField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property PaymentMethod() As ReferenceData
        Get
            Return Me.paymentMethodField
        End Get
        Set(ByVal value As ReferenceData)
            Me.paymentMethodField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property Amount() As Decimal
        Get
            Return Me.amountField
        End Get
        Set(ByVal value As Decimal)
            ' Any Decimal is accepted, and no payment totals on the order are updated.
            Me.amountField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property PaymentReference() As String
        Get
            Return Me.paymentReferenceField
        End Get
        Set(ByVal value As String)
            Me.paymentReferenceField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property Currency() As ReferenceData
        Get
            Return Me.currencyField
        End Get
        Set(ByVal value As ReferenceData)
            Me.currencyField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property ExchangeRate() As Decimal
        Get
            Return Me.exchangeRateField
        End Get
        Set(ByVal value As Decimal)
            ' A rate of 0 is accepted, so callers dividing by it must guard against
            ' DivideByZeroException.
            Me.exchangeRateField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property IsRefund() As Boolean
        Get
            Return Me.isRefundField
        End Get
        Set(ByVal value As Boolean)
            Me.isRefundField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property ExternalReference() As String
        Get
            Return Me.externalReferenceField
        End Get
        Set(ByVal value As String)
            Me.externalReferenceField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property SaleOrderID() As Int32
        Get
            Return Me.saleOrderIDField
        End Get
        Set(ByVal value As Int32)
            ' Setting this ID does not add the payment to any order's Payments array.
            Me.saleOrderIDField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property Site() As ReferenceData
        Get
            Return Me.siteField
        End Get
        Set(ByVal value As ReferenceData)
            Me.siteField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property PaymentType() As ReferenceData
        Get
            Return Me.paymentTypeField
        End Get
        Set(ByVal value As ReferenceData)
            Me.paymentTypeField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property Comment() As String
        Get
            Return Me.commentField
        End Get
        Set(ByVal value As String)
            Me.commentField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property PaymentLedgerType() As ReferenceData
        Get
            Return Me.paymentLedgerTypeField
        End Get
        Set(ByVal value As ReferenceData)
            Me.paymentLedgerTypeField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property IsDeposit() As Boolean
        Get
            Return Me.isDepositField
        End Get
        Set(ByVal value As Boolean)
            Me.isDepositField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property ShiftID() As Int32
        Get
            Return Me.shiftIDField
        End Get
        Set(ByVal value As Int32)
            Me.shiftIDField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property WorkstationID() As Int32
        Get
            Return Me.workstationIDField
        End Get
        Set(ByVal value As Int32)
            Me.workstationIDField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property PaymentCardInfo() As PaymentCard
        Get
            Return Me.paymentCardInfoField
        End Get
        Set(ByVal value As PaymentCard)
            ' PaymentCard is a class, so the stored instance is shared with the caller, and later
            ' edits to it show here.
            Me.paymentCardInfoField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property PaymentVoucherInfo() As PaymentVoucher
        Get
            Return Me.paymentVoucherInfoField
        End Get
        Set(ByVal value As PaymentVoucher)
            Me.paymentVoucherInfoField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property PaymentAllocations() As PaymentAllocation()
        Get
            Return Me.paymentAllocationsField
        End Get
        Set(ByVal value As PaymentAllocation())
            ' Keeps the caller's array reference without copying it.
            Me.paymentAllocationsField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property Location() As ReferenceData
        Get
            Return Me.locationField
        End Get
        Set(ByVal value As ReferenceData)
            Me.locationField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property Application() As ReferenceData
        Get
            Return Me.applicationField
        End Get
        Set(ByVal value As ReferenceData)
            Me.applicationField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property AuthCode() As String
        Get
            Return Me.authCodeField
        End Get
        Set(ByVal value As String)
            Me.authCodeField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property AvailableToSpend() As Decimal
        Get
            Return Me.availableToSpendField
        End Get
        Set(ByVal value As Decimal)
            Me.availableToSpendField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property ExternalRef() As String
        Get
            Return Me.externalRefField
        End Get
        Set(ByVal value As String)
            ' Writing ExternalRef does not change ExternalReference.
            Me.externalRefField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property LangCode() As String
        Get
            Return Me.langCodeField
        End Get
        Set(ByVal value As String)
            Me.langCodeField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property AccountBalance() As Decimal
        Get
            Return Me.accountBalanceField
        End Get
        Set(ByVal value As Decimal)
            Me.accountBalanceField = value
        End Set
    End Property
End Class

''' <remarks/>
<Serializable(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")> _
Public Class PaymentCard
    Inherits ModelBase
    ''' <summary>
    ''' PaymentCard derives from ModelBase and is reached through Payment.PaymentCardInfo. All its
    ''' text fields are held exactly as entered, with no format checks, and like every other field
    ''' they are included when the object is serialized.
    ''' </summary>
    Private cardTypeIDField As Int32
    Private cardNumberField As String
    Private holdersNameField As String
    ''' <summary>
    ''' Start and expiry dates are not compared, so an expiry earlier than the start is accepted.
    ''' </summary>
    Private startDateField As Date
    Private expiryDateField As Date
    ''' <summary>
    ''' IssueNumber and SecurityCode are strings, so a code such as 012 keeps its leading zero.
    ''' </summary>
    Private issueNumberField As String
    Private securityCodeField As String
    Private authCodeField As String
    Private calritroUniqueKeyField As String
    ''' <summary>
    ''' Unlike the Int32 IDs elsewhere in this file, this ID is a String. Letters are accepted, and
    ''' copying it into an integer field needs parsing.
    ''' </summary>
    Private paymentTransactionIDField As String
    ''' <remarks/>
    Public Property CardTypeID() As Int32
        Get
            Return Me.cardTypeIDField
        End Get
        Set(ByVal value As Int32)
            Me.cardTypeIDField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property CardNumber() As String
        Get
            Return Me.cardNumberField
        End Get
        Set(ByVal value As String)
            ' Spaces and separators inside the number are kept, because no formatting or length
            ' check runs here.
            Me.cardNumberField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property HoldersName() As String
        Get
            Return Me.holdersNameField
        End Get
        Set(ByVal value As String)
            Me.holdersNameField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property StartDate() As Date
        Get
            Return Me.startDateField
        End Get
        Set(ByVal value As Date)
            Me.startDateField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property ExpiryDate() As Date
        Get
            Return Me.expiryDateField
        End Get
        Set(ByVal value As Date)
            Me.expiryDateField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property IssueNumber() As String
        Get
            Return Me.issueNumberField
        End Get
        Set(ByVal value As String)
            Me.issueNumberField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property SecurityCode() As String
        Get
            Return Me.securityCodeField
        End Get
        Set(ByVal value As String)
            Me.securityCodeField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property AuthCode() As String
        Get
            Return Me.authCodeField
        End Get
        Set(ByVal value As String)
            ' Stored apart from Payment.AuthCode, so the two can hold different values.
            Me.authCodeField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property CalritroUniqueKey() As String
        Get
            Return Me.calritroUniqueKeyField
        End Get
        Set(ByVal value As String)
            ' Held exactly as given, with no check on its format or uniqueness.
            Me.calritroUniqueKeyField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property PaymentTransactionID() As String
        Get
            Return Me.paymentTransactionIDField
        End Get
        Set(ByVal value As String)
            Me.paymentTransactionIDField = value
        End Set
    End Property
End Class

End Namespace
