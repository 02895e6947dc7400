' Defines the data shapes exchanged with a sale service as XML. These include a result envelope
' that carries error details and a list of deals, and a shared base type that holds audit,
' identity, ownership and status data. The remaining types are deals, despatch requests, sale
' order requests, addresses, card checks and payment allocations. Every type here only holds data:
' each getter returns its backing field and each setter overwrites it, with no validation,
' defaulting or recomputation. XmlSerializer reads and writes these types through their public
' properties and maps each property to an element of the same name, so property names and types
' form the wire contract. Requests nest as trees: a sale order holds detail lines and two
' addresses, and a despatch holds detail lines, which hold items, which hold trackable numbers.
Option Strict On
Option Explicit On

Imports System


Namespace wsSaleServiceAPI
    
    ''' <summary>
    ''' Response envelope that pairs an error report with a payload of Deal objects. IsError,
    ''' ErrorCode and ErrorMessage are stored independently, so nothing here forces ErrorCode to be
    ''' non-zero when IsError is True, or the list to be empty on error, and a reader has to check
    ''' each one. The XmlType attribute places the type in the service's XML namespace, Serializable
    ''' lets the runtime serializers copy its fields, and DebuggerStepThrough makes the debugger
    ''' step over these accessors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class BusinessObjectOutOfDeal
        
        ''' <summary>
        ''' Defaults to False, so an envelope read from XML that lacks the IsError element reads as
        ''' a success.
        ''' </summary>
        Private isErrorField As Boolean
        
        ''' <summary>
        ''' Integer defaults to 0 when the element is absent, so a missing code cannot be told apart
        ''' from an explicit code of 0.
        ''' </summary>
        Private errorCodeField As Integer
        
        ''' <summary>
        ''' Reference type: it stays Nothing when the element is missing, and XmlSerializer leaves
        ''' the element out entirely while this is Nothing.
        ''' </summary>
        Private errorMessageField As String
        
        ''' <summary>
        ''' Serialized as a BusinessObjectList wrapper element holding one Deal element per entry.
        ''' An absent wrapper leaves this Nothing, while an empty wrapper gives a zero-length array,
        ''' so code that loops over it must handle both cases.
        ''' </summary>
        Private businessObjectListField() As Deal
        
        ''' <summary>
        ''' Because the property is public and read/write, XmlSerializer maps it to an IsError
        ''' element; reading it has no side effects.
        ''' </summary>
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
        ''' The setter keeps the caller's array reference itself, not a copy, so later changes to
        ''' that array's elements show through this property; assign a fresh array to detach from
        ''' it.
        ''' </summary>
        Public Property BusinessObjectList() As Deal()
            Get
                Return Me.businessObjectListField
            End Get
            Set
                Me.businessObjectListField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Deal record built on ModelBase. XML for a Deal carries the inherited ModelBase properties
    ''' first, followed by the properties below in declaration order. Because ModelBase lists Deal
    ''' in its XmlInclude attributes, a Deal stored in a ModelBase-typed member is written with an
    ''' xsi:type marker and read back as a Deal.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Deal
        Inherits ModelBase
        
        ''' <summary>
        ''' Integer, while ModelBase.ObjectID is Long; the two are separate fields, and nothing here
        ''' keeps them equal.
        ''' </summary>
        Private dealIDField As Integer
        
        Private connectionDefinitionIDField As Integer
        
        Private nameField As String
        
        Private descriptionField As String
        
        ''' <summary>
        ''' Decimal keeps base-10 amounts exact, so 0.10 plus 0.20 gives exactly 0.30 rather than a
        ''' binary approximation.
        ''' </summary>
        Private totalField As Decimal
        
        ''' <summary>
        ''' Independent of totalField: setting Total does not change TotalCommission, and no
        ''' relation between the two is checked.
        ''' </summary>
        Private totalCommissionField As Decimal
        
        ''' <summary>
        ''' DateTime is a value type, so when the element is missing this stays DateTime.MinValue
        ''' rather than Nothing; compare against MinValue to detect an unset date.
        ''' </summary>
        Private fromDateField As DateTime
        
        ''' <summary>
        ''' Never compared with fromDateField, so a range whose end comes before its start is stored
        ''' as given.
        ''' </summary>
        Private todateField As DateTime
        
        Private activeField As Boolean
        
        ''' <summary>
        ''' Backs bHotDeal; the XML element carries that exact name, lowercase b included, because
        ''' element names follow property names.
        ''' </summary>
        Private bHotDealField As Boolean
        
        ''' <summary>
        ''' Separate from nameField; neither is derived from the other, so they can differ.
        ''' </summary>
        Private displayNameField As String
        
        ''' <summary>
        ''' NetworkID and ServiceProviderID are plain integers; 0 is both the default and the value
        ''' read when the element is absent.
        ''' </summary>
        Private networkIDField As Integer
        
        Private serviceProviderIDField As Integer
        
        Public Property DealID() As Integer
            Get
                Return Me.dealIDField
            End Get
            Set
                Me.dealIDField = value
            End Set
        End Property
        
        Public Property ConnectionDefinitionID() As Integer
            Get
                Return Me.connectionDefinitionIDField
            End Get
            Set
                Me.connectionDefinitionIDField = value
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
        
        Public Property Total() As Decimal
            Get
                Return Me.totalField
            End Get
            Set
                Me.totalField = value
            End Set
        End Property
        
        Public Property TotalCommission() As Decimal
            Get
                Return Me.totalCommissionField
            End Get
            Set
                Me.totalCommissionField = value
            End Set
        End Property
        
        Public Property FromDate() As DateTime
            Get
                Return Me.fromDateField
            End Get
            Set
                Me.fromDateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The property's casing becomes the XML element name, so renaming it to ToDate would
        ''' change the element and stop matching XML written under the old name.
        ''' </summary>
        Public Property Todate() As DateTime
            Get
                Return Me.todateField
            End Get
            Set
                Me.todateField = value
            End Set
        End Property
        
        Public Property Active() As Boolean
            Get
                Return Me.activeField
            End Get
            Set
                Me.activeField = value
            End Set
        End Property
        
        Public Property bHotDeal() As Boolean
            Get
                Return Me.bHotDealField
            End Get
            Set
                Me.bHotDealField = value
            End Set
        End Property
        
        Public Property DisplayName() As String
            Get
                Return Me.displayNameField
            End Get
            Set
                Me.displayNameField = value
            End Set
        End Property
        
        Public Property NetworkID() As Integer
            Get
                Return Me.networkIDField
            End Get
            Set
                Me.networkIDField = value
            End Set
        End Property
        
        Public Property ServiceProviderID() As Integer
            Get
                Return Me.serviceProviderIDField
            End Get
            Set
                Me.serviceProviderIDField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Base for the entity and request types. MustInherit means it cannot be created directly, so
    ''' XML for a ModelBase-typed member must name a concrete subtype. Each XmlInclude attribute
    ''' registers one derived type with XmlSerializer; when a ModelBase-typed member holds, for
    ''' example, an Address, the output carries xsi:type naming Address and the reader rebuilds an
    ''' Address. A subtype missing from this list makes XmlSerializer raise
    ''' InvalidOperationException when it meets that type through a ModelBase member.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Deal)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Product)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DespatchRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SaleOrder)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Customer)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Contact)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ContactCommunication)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Address)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(BankAccount)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Proof)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ProofFieldValue)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CustomerOpportunity)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SaleOrderDetail)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Supplier)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TrackableItem)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TrackableItemNumber)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DespatchDetail)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DespatchItem)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Connection)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ConnectionComponent)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Commission)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Payment)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PaymentAllocation)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(AddressVerification)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SaleOrderRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SaleOrderDetailRequest)),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public MustInherit Class ModelBase
        
        ''' <summary>
        ''' An audit stamp that nothing here sets automatically: an object built in code keeps
        ''' DateTime.MinValue until a caller assigns a value.
        ''' </summary>
        Private lastUpdatedDateField As DateTime
        
        ''' <summary>
        ''' Not tied to lastUpdatedDateField; no check keeps CreatedDate at or before
        ''' LastUpdatedDate.
        ''' </summary>
        Private createdDateField As DateTime
        
        ''' <summary>
        ''' Integer user ID, while PaymentAllocation keeps its EmployeeID as Long; under Option
        ''' Strict, moving values between them needs CLng in one direction and CInt in the other.
        ''' </summary>
        Private createdUserIDField As Integer
        
        Private lastUpdatedUserIDField As Integer
        
        ''' <summary>
        ''' A 64-bit Long, so copying it into an Integer field such as Deal.DealID needs CInt, which
        ''' throws OverflowException above 2,147,483,647.
        ''' </summary>
        Private objectIDField As Long
        
        ''' <summary>
        ''' Held alongside modelTypeField but separate from it; nothing keeps TypeID equal to
        ''' ModelType.ID.
        ''' </summary>
        Private typeIDField As Integer
        
        ''' <summary>
        ''' ReferenceData reference that is Nothing until assigned and omitted from XML while
        ''' Nothing, so read ModelType.ID only after a null check.
        ''' </summary>
        Private modelTypeField As ReferenceData
        
        Private objectStateField As ObjectState
        
        ''' <summary>
        ''' OwnerID and OwnerTypeID both default to 0 and are stored independently, so a non-zero
        ''' OwnerID with OwnerTypeID 0 is accepted as it stands.
        ''' </summary>
        Private ownerIDField As Long
        
        Private ownerTypeIDField As Integer
        
        ''' <summary>
        ''' A second ReferenceData member on every subtype; it is separate from ModelType and can be
        ''' Nothing while ModelType is set, or the other way round.
        ''' </summary>
        Private statusField As ReferenceData
        
        Public Property LastUpdatedDate() As DateTime
            Get
                Return Me.lastUpdatedDateField
            End Get
            Set
                Me.lastUpdatedDateField = value
            End Set
        End Property
        
        Public Property CreatedDate() As DateTime
            Get
                Return Me.createdDateField
            End Get
            Set
                Me.createdDateField = value
            End Set
        End Property
        
        Public Property CreatedUserID() As Integer
            Get
                Return Me.createdUserIDField
            End Get
            Set
                Me.createdUserIDField = value
            End Set
        End Property
        
        Public Property LastUpdatedUserID() As Integer
            Get
                Return Me.lastUpdatedUserIDField
            End Get
            Set
                Me.lastUpdatedUserIDField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Renaming any property in these types renames its XML element, because no XmlElement
        ''' attribute fixes the names.
        ''' </summary>
        Public Property ObjectID() As Long
            Get
                Return Me.objectIDField
            End Get
            Set
                Me.objectIDField = value
            End Set
        End Property
        
        Public Property TypeID() As Integer
            Get
                Return Me.typeIDField
            End Get
            Set
                Me.typeIDField = value
            End Set
        End Property
        
        Public Property ModelType() As ReferenceData
            Get
                Return Me.modelTypeField
            End Get
            Set
                Me.modelTypeField = value
            End Set
        End Property
        
        Public Property ObjectState() As ObjectState
            Get
                Return Me.objectStateField
            End Get
            Set
                Me.objectStateField = value
            End Set
        End Property
        
        Public Property OwnerID() As Long
            Get
                Return Me.ownerIDField
            End Get
            Set
                Me.ownerIDField = value
            End Set
        End Property
        
        Public Property OwnerTypeID() As Integer
            Get
                Return Me.ownerTypeIDField
            End Get
            Set
                Me.ownerTypeIDField = value
            End Set
        End Property
        
        Public Property Status() As ReferenceData
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Small record of an ID, a Name and an Integer DataType, used as the type of several members:
    ''' ModelBase.ModelType and Status, Address.Country and PremisesType, the AddressVerification
    ''' result and card type, and PaymentAllocation's Site and LedgerType. It does not derive from
    ''' ModelBase, so it carries no audit or identity fields of its own.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ReferenceData
        
        ''' <summary>
        ''' 0 is both the default and the value read when the element is missing, so an instance
        ''' with ID 0 may simply never have been filled in.
        ''' </summary>
        Private idField As Integer
        
        Private nameField As String
        
        ''' <summary>
        ''' An Integer code whose meaning is not defined in these types; it is stored and sent
        ''' unchanged.
        ''' </summary>
        Private dataTypeField As Integer
        
        Public Property ID() As Integer
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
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
        
        Public Property DataType() As Integer
            Get
                Return Me.dataTypeField
            End Get
            Set
                Me.dataTypeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Despatch header derived from ModelBase. It owns an array of DespatchDetailRequest lines;
    ''' each line owns DespatchItemRequest entries, and each item owns TrackableNumberRequest
    ''' entries, giving four levels of nesting in the XML. The header's TotalTax, TotalAmount and
    ''' TotalDiscount are set independently of the lines' TaxAmount, TotalAmount and Discount: with
    ''' two lines of 10.00 and 5.50, TotalAmount stays whatever the caller assigned rather than
    ''' 15.50.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class DespatchRequest
        Inherits ModelBase
        
        ''' <summary>
        ''' Omitted from XML while Nothing, whereas an empty string writes an empty element, so the
        ''' receiver can tell the two cases apart.
        ''' </summary>
        Private despatchReferenceField As String
        
        ''' <summary>
        ''' DateTime.MinValue until assigned, and always written to XML because it is a value type,
        ''' so an unset date is sent as that minimum value.
        ''' </summary>
        Private despatchDateField As DateTime
        
        Private courierIDField As Integer
        
        ''' <summary>
        ''' Stored apart from courierIDField; nothing checks that a tracking number is present when
        ''' a courier is set.
        ''' </summary>
        Private courierTrackingNumberField As String
        
        Private noteField As String
        
        ''' <summary>
        ''' Integer here, unlike PaymentAllocation.EmployeeID, which is Long.
        ''' </summary>
        Private employeeIDField As Integer
        
        ''' <summary>
        ''' Decimal with no range check, so zero or negative weights are stored as given.
        ''' </summary>
        Private weightInKiloGramField As Decimal
        
        ''' <summary>
        ''' Serialized as a DespatchDetail wrapper holding one DespatchDetailRequest element per
        ''' entry, in array order; while this is Nothing, the wrapper is left out.
        ''' </summary>
        Private despatchDetailField() As DespatchDetailRequest
        
        ''' <summary>
        ''' IsAutomaticGRNCreated, IsComplete, IsDelivered and IsDocumentPrintPending are
        ''' independent flags defaulting to False; setting one never changes another, so
        ''' combinations such as delivered but not complete are accepted.
        ''' </summary>
        Private isAutomaticGRNCreatedField As Boolean
        
        ''' <summary>
        ''' Integer code stored next to isDeliveredField but not kept in step with it.
        ''' </summary>
        Private customerDeliveryStatusIDField As Integer
        
        Private isCompleteField As Boolean
        
        Private isDeliveredField As Boolean
        
        Private isDocumentPrintPendingField As Boolean
        
        Private totalTaxField As Decimal
        
        Private totalAmountField As Decimal
        
        Private totalDiscountField As Decimal
        
        Public Property DespatchReference() As String
            Get
                Return Me.despatchReferenceField
            End Get
            Set
                Me.despatchReferenceField = value
            End Set
        End Property
        
        Public Property DespatchDate() As DateTime
            Get
                Return Me.despatchDateField
            End Get
            Set
                Me.despatchDateField = value
            End Set
        End Property
        
        Public Property CourierID() As Integer
            Get
                Return Me.courierIDField
            End Get
            Set
                Me.courierIDField = value
            End Set
        End Property
        
        Public Property CourierTrackingNumber() As String
            Get
                Return Me.courierTrackingNumberField
            End Get
            Set
                Me.courierTrackingNumberField = value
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
        
        Public Property EmployeeID() As Integer
            Get
                Return Me.employeeIDField
            End Get
            Set
                Me.employeeIDField = value
            End Set
        End Property
        
        Public Property WeightInKiloGram() As Decimal
            Get
                Return Me.weightInKiloGramField
            End Get
            Set
                Me.weightInKiloGramField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The singular name holds an array: the XML wrapper element is named DespatchDetail, and
        ''' each entry inside it is a DespatchDetailRequest element.
        ''' </summary>
        Public Property DespatchDetail() As DespatchDetailRequest()
            Get
                Return Me.despatchDetailField
            End Get
            Set
                Me.despatchDetailField = value
            End Set
        End Property
        
        Public Property IsAutomaticGRNCreated() As Boolean
            Get
                Return Me.isAutomaticGRNCreatedField
            End Get
            Set
                Me.isAutomaticGRNCreatedField = value
            End Set
        End Property
        
        Public Property CustomerDeliveryStatusID() As Integer
            Get
                Return Me.customerDeliveryStatusIDField
            End Get
            Set
                Me.customerDeliveryStatusIDField = value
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
        
        Public Property IsDelivered() As Boolean
            Get
                Return Me.isDeliveredField
            End Get
            Set
                Me.isDeliveredField = value
            End Set
        End Property
        
        Public Property IsDocumentPrintPending() As Boolean
            Get
                Return Me.isDocumentPrintPendingField
            End Get
            Set
                Me.isDocumentPrintPendingField = value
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
    End Class
    
    ''' <summary>
    ''' One product line of a despatch. It does not derive from ModelBase, so it has no ObjectID or
    ''' audit fields and is identified only by its content and SequenceNumber. It nests
    ''' DespatchItemRequest entries.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class DespatchDetailRequest
        
        ''' <summary>
        ''' ProductID and ProductCode are both carried and never checked against each other, so a
        ''' line can name one product by ID and a different one by code.
        ''' </summary>
        Private productIDField As Integer
        
        Private productCodeField As String
        
        ''' <summary>
        ''' Not compared with the length of despatchItemsField; a quantity of 3 with two items is
        ''' stored as given.
        ''' </summary>
        Private despatchedQuantityField As Integer
        
        ''' <summary>
        ''' Set by the caller, and neither duplicates nor gaps are prevented. XML keeps array order,
        ''' so lines are serialized in their array order whatever their SequenceNumber.
        ''' </summary>
        Private sequenceNumberField As Integer
        
        Private despatchItemsField() As DespatchItemRequest
        
        ''' <summary>
        ''' TaxAmount, TotalAmount and Discount are stored independently; TotalAmount is not
        ''' computed from the other two.
        ''' </summary>
        Private taxAmountField As Decimal
        
        Private totalAmountField As Decimal
        
        Private discountField As Decimal
        
        Public Property ProductID() As Integer
            Get
                Return Me.productIDField
            End Get
            Set
                Me.productIDField = value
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
        
        Public Property DespatchedQuantity() As Integer
            Get
                Return Me.despatchedQuantityField
            End Get
            Set
                Me.despatchedQuantityField = value
            End Set
        End Property
        
        Public Property SequenceNumber() As Integer
            Get
                Return Me.sequenceNumberField
            End Get
            Set
                Me.sequenceNumberField = value
            End Set
        End Property
        
        Public Property DespatchItems() As DespatchItemRequest()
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
    End Class
    
    ''' <summary>
    ''' Holds only an array of trackable numbers; an item whose TrackableNumbers is Nothing
    ''' serializes as an empty DespatchItemRequest element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class DespatchItemRequest
        
        Private trackableNumbersField() As TrackableNumberRequest
        
        Public Property TrackableNumbers() As TrackableNumberRequest()
            Get
                Return Me.trackableNumbersField
            End Get
            Set
                Me.trackableNumbersField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Pairs a number string with the Integer ID of its format; the string is not checked against
    ''' that format here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class TrackableNumberRequest
        
        Private trackableNumberFormatIDField As Integer
        
        ''' <summary>
        ''' A string rather than a number, so leading zeros and letters survive the XML round trip
        ''' unchanged.
        ''' </summary>
        Private trackableNumberField As String
        
        Public Property TrackableNumberFormatID() As Integer
            Get
                Return Me.trackableNumberFormatIDField
            End Get
            Set
                Me.trackableNumberFormatIDField = value
            End Set
        End Property
        
        Public Property TrackableNumber() As String
            Get
                Return Me.trackableNumberField
            End Get
            Set
                Me.trackableNumberField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One line of a sale order. Unlike despatch lines, it derives from ModelBase and is in
    ''' ModelBase's XmlInclude list, so it also carries identity and audit fields. Pricing fields
    ''' are stored separately and never combined: with Quantity 2, SellingPrice 5.00 and
    ''' DiscountAmount 1.00, no property yields 9.00, and any line total has to be worked out by the
    ''' caller.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class SaleOrderDetailRequest
        Inherits ModelBase
        
        Private productIDField As Integer
        
        Private productCodeField As String
        
        Private productNameField As String
        
        ''' <summary>
        ''' Integer, so fractional quantities cannot be expressed; there is no sign check, so
        ''' negative quantities are stored as given.
        ''' </summary>
        Private quantityField As Integer
        
        Private sellingPriceField As Decimal
        
        ''' <summary>
        ''' Kept alongside sellingPriceField, with no check that cost stays below price.
        ''' </summary>
        Private costField As Decimal
        
        Private discountAmountField As Decimal
        
        ''' <summary>
        ''' Integer code stored apart from discountAmountField; a category of 0 with a non-zero
        ''' amount is accepted.
        ''' </summary>
        Private discountCategoryIDField As Integer
        
        Private totalTaxField As Decimal
        
        Private noteField As String
        
        ''' <summary>
        ''' TaxGroupID, TaxCode and TaxRate are three separate fields; none is looked up from
        ''' another, and TotalTax is not derived from TaxRate.
        ''' </summary>
        Private taxGroupIDField As Integer
        
        Private taxCodeField As String
        
        Private taxRateField As Decimal
        
        Private sequenceNumberField As Integer
        
        Public Property ProductID() As Integer
            Get
                Return Me.productIDField
            End Get
            Set
                Me.productIDField = value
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
        
        Public Property ProductName() As String
            Get
                Return Me.productNameField
            End Get
            Set
                Me.productNameField = value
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
        
        Public Property Cost() As Decimal
            Get
                Return Me.costField
            End Get
            Set
                Me.costField = value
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
        
        Public Property DiscountCategoryID() As Integer
            Get
                Return Me.discountCategoryIDField
            End Get
            Set
                Me.discountCategoryIDField = value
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
        
        Public Property Note() As String
            Get
                Return Me.noteField
            End Get
            Set
                Me.noteField = value
            End Set
        End Property
        
        Public Property TaxGroupID() As Integer
            Get
                Return Me.taxGroupIDField
            End Get
            Set
                Me.taxGroupIDField = value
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
        
        Public Property TaxRate() As Decimal
            Get
                Return Me.taxRateField
            End Get
            Set
                Me.taxRateField = value
            End Set
        End Property
        
        Public Property SequenceNumber() As Integer
            Get
                Return Me.sequenceNumberField
            End Get
            Set
                Me.sequenceNumberField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Top-level sale order request derived from ModelBase. It holds customer and site IDs, notes,
    ''' totals, flags, an array of SaleOrderDetailRequest lines and two Address objects. Header
    ''' totals are not summed from the lines, and the flags and status IDs are independent values.
    ''' Assigning one Address instance to both InvoiceAddress and DeliveryAddress makes them the
    ''' same object in memory, so editing one edits the other; after an XML round trip they come
    ''' back as two separate objects.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class SaleOrderRequest
        Inherits ModelBase
        
        Private orderReferenceField As String
        
        Private siteIDField As Integer
        
        ''' <summary>
        ''' Stored beside customerReferenceField and customerAlternateReferenceField without any
        ''' cross-check, so an ID and a reference that name different customers are both kept.
        ''' </summary>
        Private customerIDField As Integer
        
        Private customerReferenceField As String
        
        Private customerAlternateReferenceField As String
        
        ''' <summary>
        ''' SaleOrderTypeID and SaleOrderStatusID are plain Integer codes; changing the status here
        ''' is just an assignment, with no transition rules.
        ''' </summary>
        Private saleOrderTypeIDField As Integer
        
        Private saleOrderStatusIDField As Integer
        
        Private employeeIDField As Integer
        
        Private channelIDField As Integer
        
        ''' <summary>
        ''' InternalNote, InvoiceNote, OrderValidationNote and DeliveryInstruction are separate
        ''' strings; each is omitted from XML while Nothing, and an empty string writes an empty
        ''' element.
        ''' </summary>
        Private internalNoteField As String
        
        Private invoiceNoteField As String
        
        Private orderValidationNoteField As String
        
        Private deliveryInstructionField As String
        
        ''' <summary>
        ''' Stays DateTime.MinValue unless set, and is still written to XML because DateTime is a
        ''' value type.
        ''' </summary>
        Private saleDateField As DateTime
        
        Private totalTaxField As Decimal
        
        Private totalDiscountField As Decimal
        
        Private totalAmountField As Decimal
        
        Private deliveryMethodIDField As Integer
        
        ''' <summary>
        ''' Defaults to False, so a request that never sets it is sent with the flag off.
        ''' </summary>
        Private isTAndCReadField As Boolean
        
        ''' <summary>
        ''' Integer code kept separate from AddressVerification.Cv2AvsCheckResultType, which is a
        ''' ReferenceData; copying from that member means taking its ID after checking that it is
        ''' not Nothing.
        ''' </summary>
        Private cV2AVSResultIDField As Integer
        
        ''' <summary>
        ''' Independent of saleOrderStatusIDField; setting IsApproved does not change the status
        ''' code.
        ''' </summary>
        Private isApprovedField As Boolean
        
        Private externalSaleOrderReferenceField As String
        
        Private contactPersonField As String
        
        Private applicationIDField As Integer
        
        ''' <summary>
        ''' Serialized in array order inside a SaleOrderDetails wrapper. Because each
        ''' SaleOrderDetailRequest derives from ModelBase, every line can carry its own ObjectID and
        ''' Status.
        ''' </summary>
        Private saleOrderDetailsField() As SaleOrderDetailRequest
        
        ''' <summary>
        ''' InvoiceAddress and DeliveryAddress are references; Nothing omits the element, and an
        ''' absent element leaves the property Nothing after deserialization.
        ''' </summary>
        Private invoiceAddressField As Address
        
        Private deliveryAddressField As Address
        
        ''' <summary>
        ''' One currency code for the whole order; the detail lines have no currency field of their
        ''' own.
        ''' </summary>
        Private currencyIDField As Integer
        
        Public Property OrderReference() As String
            Get
                Return Me.orderReferenceField
            End Get
            Set
                Me.orderReferenceField = value
            End Set
        End Property
        
        Public Property SiteID() As Integer
            Get
                Return Me.siteIDField
            End Get
            Set
                Me.siteIDField = value
            End Set
        End Property
        
        Public Property CustomerID() As Integer
            Get
                Return Me.customerIDField
            End Get
            Set
                Me.customerIDField = value
            End Set
        End Property
        
        Public Property CustomerReference() As String
            Get
                Return Me.customerReferenceField
            End Get
            Set
                Me.customerReferenceField = value
            End Set
        End Property
        
        Public Property CustomerAlternateReference() As String
            Get
                Return Me.customerAlternateReferenceField
            End Get
            Set
                Me.customerAlternateReferenceField = value
            End Set
        End Property
        
        Public Property SaleOrderTypeID() As Integer
            Get
                Return Me.saleOrderTypeIDField
            End Get
            Set
                Me.saleOrderTypeIDField = value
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
        
        Public Property EmployeeID() As Integer
            Get
                Return Me.employeeIDField
            End Get
            Set
                Me.employeeIDField = value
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
        
        Public Property InternalNote() As String
            Get
                Return Me.internalNoteField
            End Get
            Set
                Me.internalNoteField = value
            End Set
        End Property
        
        Public Property InvoiceNote() As String
            Get
                Return Me.invoiceNoteField
            End Get
            Set
                Me.invoiceNoteField = value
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
        
        Public Property DeliveryInstruction() As String
            Get
                Return Me.deliveryInstructionField
            End Get
            Set
                Me.deliveryInstructionField = value
            End Set
        End Property
        
        Public Property SaleDate() As DateTime
            Get
                Return Me.saleDateField
            End Get
            Set
                Me.saleDateField = value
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
        
        Public Property TotalDiscount() As Decimal
            Get
                Return Me.totalDiscountField
            End Get
            Set
                Me.totalDiscountField = value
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
        
        Public Property DeliveryMethodID() As Integer
            Get
                Return Me.deliveryMethodIDField
            End Get
            Set
                Me.deliveryMethodIDField = value
            End Set
        End Property
        
        Public Property IsTAndCRead() As Boolean
            Get
                Return Me.isTAndCReadField
            End Get
            Set
                Me.isTAndCReadField = value
            End Set
        End Property
        
        Public Property CV2AVSResultID() As Integer
            Get
                Return Me.cV2AVSResultIDField
            End Get
            Set
                Me.cV2AVSResultIDField = value
            End Set
        End Property
        
        Public Property IsApproved() As Boolean
            Get
                Return Me.isApprovedField
            End Get
            Set
                Me.isApprovedField = value
            End Set
        End Property
        
        Public Property ExternalSaleOrderReference() As String
            Get
                Return Me.externalSaleOrderReferenceField
            End Get
            Set
                Me.externalSaleOrderReferenceField = value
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
        
        Public Property ApplicationID() As Integer
            Get
                Return Me.applicationIDField
            End Get
            Set
                Me.applicationIDField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The setter stores the caller's array reference, so adding or replacing entries in that
        ''' array afterwards changes the lines this order will send.
        ''' </summary>
        Public Property SaleOrderDetails() As SaleOrderDetailRequest()
            Get
                Return Me.saleOrderDetailsField
            End Get
            Set
                Me.saleOrderDetailsField = value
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
        
        Public Property DeliveryAddress() As Address
            Get
                Return Me.deliveryAddressField
            End Get
            Set
                Me.deliveryAddressField = value
            End Set
        End Property
        
        Public Property CurrencyID() As Integer
            Get
                Return Me.currencyIDField
            End Get
            Set
                Me.currencyIDField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Postal address derived from ModelBase, with five free-text lines plus city, state and post
    ''' code, a Country and PremisesType as ReferenceData, and residency data. FullAddress is stored
    ''' separately and not assembled from the lines, so changing AddressLine1 leaves FullAddress
    ''' unchanged.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Address
        Inherits ModelBase
        
        Private addressLine1Field As String
        
        Private addressLine2Field As String
        
        Private addressLine3Field As String
        
        Private addressLine4Field As String
        
        Private addressLine5Field As String
        
        Private cityField As String
        
        Private stateField As String
        
        Private postCodeField As String
        
        ''' <summary>
        ''' A ReferenceData object, not a string; it is Nothing until assigned, so read Country.ID
        ''' or Country.Name only after a null check.
        ''' </summary>
        Private countryField As ReferenceData
        
        ''' <summary>
        ''' Per-address flag; nothing here prevents two addresses from both being marked as default.
        ''' </summary>
        Private isDefaultField As Boolean
        
        ''' <summary>
        ''' Not linked to durationFromInMonthsField: setting DateSince to 24 months back leaves
        ''' DurationFromInMonths at 0 until that is set as well.
        ''' </summary>
        Private dateSinceField As DateTime
        
        Private durationFromInMonthsField As Integer
        
        Private premisesTypeField As ReferenceData
        
        Private isUsedForCreditCheckField As Boolean
        
        ''' <summary>
        ''' Integer ordering value set by the caller; uniqueness is not enforced.
        ''' </summary>
        Private addressSequenceField As Integer
        
        Private fullAddressField As String
        
        Public Property AddressLine1() As String
            Get
                Return Me.addressLine1Field
            End Get
            Set
                Me.addressLine1Field = value
            End Set
        End Property
        
        Public Property AddressLine2() As String
            Get
                Return Me.addressLine2Field
            End Get
            Set
                Me.addressLine2Field = value
            End Set
        End Property
        
        Public Property AddressLine3() As String
            Get
                Return Me.addressLine3Field
            End Get
            Set
                Me.addressLine3Field = value
            End Set
        End Property
        
        Public Property AddressLine4() As String
            Get
                Return Me.addressLine4Field
            End Get
            Set
                Me.addressLine4Field = value
            End Set
        End Property
        
        Public Property AddressLine5() As String
            Get
                Return Me.addressLine5Field
            End Get
            Set
                Me.addressLine5Field = value
            End Set
        End Property
        
        Public Property City() As String
            Get
                Return Me.cityField
            End Get
            Set
                Me.cityField = value
            End Set
        End Property
        
        Public Property State() As String
            Get
                Return Me.stateField
            End Get
            Set
                Me.stateField = value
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
        
        Public Property Country() As ReferenceData
            Get
                Return Me.countryField
            End Get
            Set
                Me.countryField = value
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
        
        Public Property DateSince() As DateTime
            Get
                Return Me.dateSinceField
            End Get
            Set
                Me.dateSinceField = value
            End Set
        End Property
        
        Public Property DurationFromInMonths() As Integer
            Get
                Return Me.durationFromInMonthsField
            End Get
            Set
                Me.durationFromInMonthsField = value
            End Set
        End Property
        
        Public Property PremisesType() As ReferenceData
            Get
                Return Me.premisesTypeField
            End Get
            Set
                Me.premisesTypeField = value
            End Set
        End Property
        
        Public Property IsUsedForCreditCheck() As Boolean
            Get
                Return Me.isUsedForCreditCheckField
            End Get
            Set
                Me.isUsedForCreditCheckField = value
            End Set
        End Property
        
        Public Property AddressSequence() As Integer
            Get
                Return Me.addressSequenceField
            End Get
            Set
                Me.addressSequenceField = value
            End Set
        End Property
        
        Public Property FullAddress() As String
            Get
                Return Me.fullAddressField
            End Get
            Set
                Me.fullAddressField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Card and post-code details for a CV2/AVS check, derived from ModelBase. Card number, issue
    ''' number and security code are held as strings, so leading zeros survive, and the setters
    ''' store them unchanged with no format or length check. The check result and card type are
    ''' ReferenceData objects that stay Nothing until assigned.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class AddressVerification
        Inherits ModelBase
        
        Private referenceField As String
        
        Private cardNumberField As String
        
        ''' <summary>
        ''' CardValidFrom and CardValidTo default to DateTime.MinValue and are never compared, so an
        ''' end date before the start date is accepted.
        ''' </summary>
        Private cardValidFromField As DateTime
        
        Private cardValidToField As DateTime
        
        Private issueNumberField As String
        
        Private securityCodeField As String
        
        Private cv2AvsCheckResultTypeField As ReferenceData
        
        ''' <summary>
        ''' Separate from Address.PostCode; nothing here compares the two.
        ''' </summary>
        Private postCodeField As String
        
        Private cardTypeField As ReferenceData
        
        Public Property Reference() As String
            Get
                Return Me.referenceField
            End Get
            Set
                Me.referenceField = value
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
        
        Public Property CardValidFrom() As DateTime
            Get
                Return Me.cardValidFromField
            End Get
            Set
                Me.cardValidFromField = value
            End Set
        End Property
        
        Public Property CardValidTo() As DateTime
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
        
        Public Property Cv2AvsCheckResultType() As ReferenceData
            Get
                Return Me.cv2AvsCheckResultTypeField
            End Get
            Set
                Me.cv2AvsCheckResultTypeField = value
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
        
        Public Property CardType() As ReferenceData
            Get
                Return Me.cardTypeField
            End Get
            Set
                Me.cardTypeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Links an invoice ID, a Customer and a ledger type with two amounts, a site and an employee,
    ''' on top of ModelBase. EmployeeID here is Long, unlike the Integer EmployeeID of
    ''' DespatchRequest and SaleOrderRequest; under Option Strict, copying this one into those needs
    ''' CInt, which throws OverflowException for values above 2,147,483,647.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class PaymentAllocation
        Inherits ModelBase
        
        Private allocationDateField As DateTime
        
        ''' <summary>
        ''' Site is a ReferenceData object rather than the Integer SiteID used by SaleOrderRequest,
        ''' so matching the two means comparing Site.ID after a null check.
        ''' </summary>
        Private siteField As ReferenceData
        
        Private employeeIDField As Long
        
        ''' <summary>
        ''' AmountAllocatedFrom and AmountAllocatedTo are independent Decimals with no requirement
        ''' to match, so 100.00 from and 80.00 to are both stored as given.
        ''' </summary>
        Private amountAllocatedFromField As Decimal
        
        Private amountAllocatedToField As Decimal
        
        ''' <summary>
        ''' Long, while most other IDs in these types are Integer; 0 is both the default and the
        ''' value read when the element is absent.
        ''' </summary>
        Private invoiceIDField As Long
        
        ''' <summary>
        ''' Holds a Customer object reference rather than an ID; it is Nothing until assigned and
        ''' omitted from XML while Nothing.
        ''' </summary>
        Private customerField As Customer
        
        ''' <summary>
        ''' ReferenceData that may be Nothing; read LedgerType.ID only after a null check.
        ''' </summary>
        Private ledgerTypeField As ReferenceData
        
        Public Property AllocationDate() As DateTime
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
