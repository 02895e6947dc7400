' Base class for the members every derived model shares: creation and last-update dates and user
' IDs, an Int64 object ID, a type ID and ReferenceData model type, an ObjectState value, an owner
' ID and owner type ID, and a ReferenceData status. It is MustInherit with a Protected
' constructor, so only subclasses such as Address, Supplier and RepairOrderCharge are created, and
' their public parameterless constructors are what XmlSerializer uses. The properties are plain
' field accessors with no checks or change tracking.
Imports System
Imports System.Xml.Serialization

Namespace wsRepairOrderAPI
''' <summary>
''' Each XmlInclude names a type that XmlSerializer must know about when a member declared as
''' ModelBase holds a subtype, so it can write and read the xsi:type marker. A new subclass sent
''' that way needs its own entry here, or serialization fails with a type-not-expected error.
''' </summary>
<Serializable(), _
 XmlInclude(GetType(PaymentTerm)), _
 XmlInclude(GetType(RepairOrderCharge)), _
 XmlInclude(GetType(RepairOrderSummaryInfo)), _
 XmlInclude(GetType(PaymentCard)), _
 XmlInclude(GetType(Commission)), _
 XmlInclude(GetType(Payment)), _
 XmlInclude(GetType(Connection)), _
 System.ComponentModel.DesignerCategory("code"), _
 DebuggerStepThrough(), _
 System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.6.1064.2"), _
 XmlInclude(GetType(SaleOrder)), _
 XmlInclude(GetType(PurchaseOrder)), _
 XmlInclude(GetType(RepairOrderStatusChange)), _
 XmlInclude(GetType(ContactCommunication)), _
 XmlInclude(GetType(Address)), _
 XmlInclude(GetType(BankAccount)), _
 XmlInclude(GetType(Proof)), _
 XmlInclude(GetType(ProofFieldValue)), _
 XmlInclude(GetType(CustomerOpportunity)), _
 XmlInclude(GetType(SaleOrderDetail)), _
 XmlInclude(GetType(Product)), _
 XmlInclude(GetType(Supplier)), _
 XmlInclude(GetType(TrackableItem)), _
 XmlInclude(GetType(TrackableItemNumber)), _
 XmlInclude(GetType(DespatchDetail)), _
 XmlInclude(GetType(DespatchItem)), _
 XmlInclude(GetType(SupplierReturnDetails)), _
 XmlInclude(GetType(SupplierReturnItem)), _
 XmlInclude(GetType(GRN)), _
 XmlInclude(GetType(GRNDetail)), _
 XmlInclude(GetType(Contact)), _
 XmlInclude(GetType(ConnectionComponent)), _
 XmlType([Namespace]:="http://tempuri.org/"), _
 XmlInclude(GetType(Customer)), _
 XmlInclude(GetType(PaymentVoucher)), _
 XmlInclude(GetType(PaymentAllocation)), _
 XmlInclude(GetType(AddressVerification)), _
 XmlInclude(GetType(Invoice)), _
 XmlInclude(GetType(Site)), _
 XmlInclude(GetType(Despatch)), _
 XmlInclude(GetType(SupplierReturn)), _
 XmlInclude(GetType(Company)), _
 XmlInclude(GetType(InvoiceDetail)), _
 XmlInclude(GetType(RepairOrder)), _
 XmlInclude(GetType(RepairOrderItem))> _
Public MustInherit Class ModelBase

#Region "Variables"
    ''' <summary>
    ''' Both dates are value types, so an object never given them holds Date.MinValue, and
    ''' XmlSerializer still writes that value.
    ''' </summary>
    Private _LastUpdatedDate As Date
    Private _CreatedDate As Date
    Private _CreatedUserID As Integer
    Private _LastUpdatedUserID As Integer
    ''' <summary>
    ''' ObjectID and OwnerID are Int64, while TypeID, OwnerTypeID and the user IDs are Integer.
    ''' Converting ObjectID to an Integer throws OverflowException once it exceeds Integer.MaxValue
    ''' (2147483647).
    ''' </summary>
    Private _ObjectID As Int64
    Private _TypeID As Integer
    Private _ModelType As ReferenceData
    Private _ObjectState As ObjectState
    Private _OwnerID As Int64
    Private _OwnerTypeID As Integer
    Private _Status As ReferenceData
#End Region

    <DebuggerNonUserCode()> _
    Protected Sub New()
    End Sub

#Region "Properties"
    Public Property LastUpdatedDate() As Date
        Get
            Return _LastUpdatedDate
        End Get
        Set(ByVal value As Date)
            _LastUpdatedDate = value
        End Set
    End Property

    Public Property CreatedDate() As Date
        Get
            Return _CreatedDate
        End Get
        Set(ByVal value As Date)
            _CreatedDate = value
        End Set
    End Property

    Public Property CreatedUserID() As Integer
        Get
            Return _CreatedUserID
        End Get
        Set(ByVal value As Integer)
            _CreatedUserID = value
        End Set
    End Property

    Public Property LastUpdatedUserID() As Integer
        Get
            Return _LastUpdatedUserID
        End Get
        Set(ByVal value As Integer)
            _LastUpdatedUserID = value
        End Set
    End Property

    Public Property ObjectID() As Int64
        Get
            Return _ObjectID
        End Get
        Set(ByVal value As Int64)
            _ObjectID = value
        End Set
    End Property

    Public Property TypeID() As Integer
        Get
            Return _TypeID
        End Get
        Set(ByVal value As Integer)
            _TypeID = value
        End Set
    End Property

    ''' <summary>
    ''' ModelType and Status are separate ReferenceData references, both Nothing until set. TypeID
    ''' is not derived from ModelType.ID, so the two can disagree.
    ''' </summary>
    Public Property ModelType() As ReferenceData
        Get
            Return _ModelType
        End Get
        Set(ByVal value As ReferenceData)
            _ModelType = value
        End Set
    End Property

    Public Property ObjectState() As ObjectState
        Get
            Return _ObjectState
        End Get
        Set(ByVal value As ObjectState)
            _ObjectState = value
        End Set
    End Property

    Public Property OwnerID() As Int64
        Get
            Return _OwnerID
        End Get
        Set(ByVal value As Int64)
            _OwnerID = value
        End Set
    End Property

    Public Property OwnerTypeID() As Integer
        Get
            Return _OwnerTypeID
        End Get
        Set(ByVal value As Integer)
            _OwnerTypeID = value
        End Set
    End Property

    Public Property Status() As ReferenceData
        Get
            Return _Status
        End Get
        Set(ByVal value As ReferenceData)
            _Status = value
        End Set
    End Property
#End Region
End Class
End Namespace
