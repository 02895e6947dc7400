// Data contracts of the wcfCustomer service reference that its client names and no file held, written from the
// service contract and the callers: members where a caller uses them, else the contract alone (unknown members
// are kept in ExtensionData). Wrapper results (BusinessObjectOutOf...) carry the service's common result shape.
namespace Calritro.APP.Utility.wcfCustomer {
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="ActivityHistorySearchParam", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Customer")]
    public partial class ActivityHistorySearchParam : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// Every contract here is marked DebuggerStepThrough, so the debugger steps over these
        /// accessors. This type binds no data members. When DataContractSerializer reads one, each
        /// child element is stored here as opaque data and written back unchanged if the same
        /// instance is sent again. A newly constructed instance has this null and goes out as an
        /// empty element.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="Address", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Customer")]
    public partial class Address : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// Address values reach callers through the BusinessObjectList of the address result
        /// wrapper. Their content is held only in this store, so a received Address passed back to
        /// the service re-emits what it carried. To read or change a field, add a DataMember
        /// property whose name matches the service's element; that element is then bound to the
        /// property instead of landing here.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="AddressSearchParam", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Customer")]
    public partial class AddressSearchParam : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// Built on the client, an instance starts with nothing here and no members of its own. The
        /// element sent for it is therefore empty unless ExtensionData was copied over from a
        /// deserialized instance.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="AddressSelectParam", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Customer")]
    public partial class AddressSelectParam : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// The same opaque round-trip rule applies. Anything kept here belongs to the instance it
        /// was read into, and is emitted again only when that instance is serialized.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="Authentication", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class Authentication : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// Besides its three bound members, this contract keeps any further elements the service
        /// sends for it here, so a received Authentication round-trips fields this class does not
        /// name.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        /// <summary>
        /// Members without an Order are serialized in ordinal alphabetical order, not source order,
        /// so on the wire these go DealerCode, Password, UserName. The element name is the property
        /// name, so renaming a property changes the contract.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string UserName { get; set; }
        
        /// <summary>
        /// Sent as a plain string element like the other two. EmitDefaultValue is left at its
        /// default, so a null value is written as a nil element rather than left out.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string Password { get; set; }
        
        /// <summary>
        /// Declared last but written first because of the alphabetical rule. An incoming element
        /// that arrives out of the expected order is not bound to its property.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string DealerCode { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="B2BCustomerContactCommunication", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Customer")]
    public partial class B2BCustomerContactCommunication : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// Binds no members, so a communication record keeps all of its content in this opaque
        /// store between receive and send.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="B2BCustomerSearchParam", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Customer")]
    public partial class B2BCustomerSearchParam : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// A search parameter built here is sent empty unless it carries ExtensionData taken from a
        /// deserialized instance.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="B2BCustomerSetupData", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Customer")]
    public partial class B2BCustomerSetupData : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// All setup content read into this type stays opaque here. Only the same instance re-emits
        /// it.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="B2BCustomerSetupDataList", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Customer")]
    public partial class B2BCustomerSetupDataList : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// Only this store is bound. Serializing an instance writes back exactly what was read into
        /// it, or nothing for a new instance.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="BankAccount", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Customer")]
    public partial class BankAccount : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// Bank account content is kept opaque here. Code can pass it along but cannot inspect
        /// individual fields through this class.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfAddressS1uKbDS_S", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfAddressS1uKbDS_S : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// This is the first of the BusinessObjectOutOf... wrappers, which all carry the same six
        /// members and differ only in the element type of BusinessObjectList. The Name and
        /// Namespace on each contract are what the serializer matches against the service's XML, so
        /// they must stay exactly as the service publishes them. Elements beyond the six are kept
        /// here.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        /// <summary>
        /// Wire order is alphabetical: ActualRecordsCount, BusinessObjectList, ErrorCode,
        /// ErrorMessage, IsError, MetaData. This is an independent int from the reply, and nothing
        /// here ties it to BusinessObjectList.Length. If the element is absent it reads as 0,
        /// because unset members keep their CLR default.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// Read as an XML array of Address. An absent element leaves the property null, while an
        /// empty array element gives a zero-length array, so iteration must allow for both.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Address[] BusinessObjectList { get; set; }
        
        /// <summary>
        /// Reads as 0 when the reply omits it. No code in these classes gives its values a meaning.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ErrorCode { get; set; }
        
        /// <summary>
        /// Null when the element is absent or nil. An empty element gives an empty string instead.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ErrorMessage { get; set; }
        
        /// <summary>
        /// Defaults to false when the element is absent. After deserialization, an omitted flag
        /// cannot be told apart from an explicit false.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsError { get; set; }
        
        /// <summary>
        /// Carried through as a raw string. Nothing in these classes parses or checks it.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string MetaData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfB2BCustomerx2l2pLDs", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfB2BCustomerx2l2pLDs : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// Same six-member result shape as the address wrapper, with unknown elements kept here.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// Each B2BCustomer binds no members, so everything inside one array element ends up in
        /// that instance's own ExtensionData.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public B2BCustomer[] BusinessObjectList { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ErrorCode { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ErrorMessage { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsError { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string MetaData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfB2bCustomerActivityHistoryDetailsx2l2pLDs", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfB2bCustomerActivityHistoryDetailsx2l2pLDs : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        /// <summary>
        /// Like every wrapper here, this count stays 0 when absent and is not checked against the
        /// array.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// Each history entry is an opaque B2bCustomerActivityHistoryDetails. Array position is the
        /// only ordering information kept on the client.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public B2bCustomerActivityHistoryDetails[] BusinessObjectList { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ErrorCode { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ErrorMessage { get; set; }
        
        /// <summary>
        /// False both when the service sets it false and when it sends nothing.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsError { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string MetaData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfB2bCustomerNavigationDetailsx2l2pLDs", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfB2bCustomerNavigationDetailsx2l2pLDs : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// Navigation entries arrive as opaque objects. A null array and a zero-length array mean
        /// different things on the wire: an absent element versus an empty one.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public B2bCustomerNavigationDetails[] BusinessObjectList { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ErrorCode { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ErrorMessage { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsError { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string MetaData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfConnectionUsageImportx2l2pLDs", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfConnectionUsageImportx2l2pLDs : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// ConnectionUsageImport binds no members, so an imported usage row can only be forwarded,
        /// not read field by field, through this class.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public ConnectionUsageImport[] BusinessObjectList { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ErrorCode { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ErrorMessage { get; set; }
        
        /// <summary>
        /// The error members here follow the same defaults: 0, null and false when omitted.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsError { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string MetaData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfContactS1uKbDS_S", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfContactS1uKbDS_S : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// Each Contact carries its content opaquely in its own ExtensionData.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Contact[] BusinessObjectList { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ErrorCode { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ErrorMessage { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsError { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string MetaData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfCustomerNotificationCEE1WaCJ", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfCustomerNotificationCEE1WaCJ : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// Notifications are opaque CustomerNotification objects, in the order the serializer read
        /// them.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public CustomerNotification[] BusinessObjectList { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ErrorCode { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ErrorMessage { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsError { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string MetaData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfCustomerNotificationSummeryCEE1WaCJ", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfCustomerNotificationSummeryCEE1WaCJ : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// Each summary element becomes one CustomerNotificationSummery, keeping the type's
        /// spelling, which must match the service's contract name exactly.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public CustomerNotificationSummery[] BusinessObjectList { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ErrorCode { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ErrorMessage { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsError { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string MetaData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfCustomerSearchResultCountForB2BCEE1WaCJ", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfCustomerSearchResultCountForB2BCEE1WaCJ : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// A count result still arrives as an array of CustomerSearchResultCountForB2B rather than
        /// as a bare number. The counts themselves sit inside each element's ExtensionData.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public CustomerSearchResultCountForB2B[] BusinessObjectList { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ErrorCode { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ErrorMessage { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsError { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string MetaData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfCustomerSearchResultForB2BCEE1WaCJ", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfCustomerSearchResultForB2BCEE1WaCJ : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// The search rows are opaque. ActualRecordsCount in this wrapper is a separate value and
        /// may differ from this array's Length.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public CustomerSearchResultForB2B[] BusinessObjectList { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ErrorCode { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ErrorMessage { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsError { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string MetaData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfCustomerx2l2pLDs", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfCustomerx2l2pLDs : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// Customer is listed as a known type of ModelBase, so the serializer can accept a Customer
        /// wherever a ModelBase is declared.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Customer[] BusinessObjectList { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ErrorCode { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ErrorMessage { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsError { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string MetaData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfProductZJqFUgk_P", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfProductZJqFUgk_P : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// Product elements are kept opaque. A null array means the element was absent.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Product[] BusinessObjectList { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ErrorCode { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ErrorMessage { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsError { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string MetaData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfProofAndDocumentx2l2pLDs", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfProofAndDocumentx2l2pLDs : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// Each ProofAndDocument element is read into its own instance with content held in
        /// ExtensionData.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public ProofAndDocument[] BusinessObjectList { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ErrorCode { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ErrorMessage { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsError { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string MetaData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfUsageAndCommissionDetailsx2l2pLDs", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfUsageAndCommissionDetailsx2l2pLDs : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// Usage and commission rows are opaque here. Totals must come from fields the service
        /// places inside each element.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public UsageAndCommissionDetails[] BusinessObjectList { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ErrorCode { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ErrorMessage { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsError { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string MetaData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfUserGroupCmiVVeNi", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfUserGroupCmiVVeNi : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// UserGroup entries bind no members, so group data is reachable only as raw extension
        /// data.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public UserGroup[] BusinessObjectList { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ErrorCode { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ErrorMessage { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsError { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string MetaData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfboolean", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfboolean : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// A boolean outcome arrives as an array of primitives, so element i maps straight to index
        /// i. For example, a reply with one true item gives new[] { true }, Length 1. An absent
        /// list gives null, not false.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool[] BusinessObjectList { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ErrorCode { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ErrorMessage { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsError { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string MetaData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfdecimal", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfdecimal : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// decimal maps to the XML decimal type and keeps its exact digits; for example 0.1 reads
        /// back as exactly 0.1m. An empty list gives Length 0 and an absent one gives null.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public decimal[] BusinessObjectList { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ErrorCode { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ErrorMessage { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsError { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string MetaData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfint", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfint : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// An int result comes wrapped in this array. A reply holding the single value 5 yields
        /// new[] { 5 }, so a single result is read as BusinessObjectList[0] after checking for null
        /// and Length.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int[] BusinessObjectList { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ErrorCode { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ErrorMessage { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsError { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string MetaData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="ConnectionUsageImport", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Customer")]
    public partial class ConnectionUsageImport : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// Import rows bind no members, so everything read for one stays opaque here.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="Contact", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Customer")]
    public partial class Contact : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// Contact content stays opaque and is re-emitted only by the instance that received it.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="ContactCommunication", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Customer")]
    public partial class ContactCommunication : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// Binds no members, so a new instance is sent as an empty element.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="ContactSearchParam", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Customer")]
    public partial class ContactSearchParam : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// Search criteria cannot be set through this class. Only data copied from a received
        /// instance is emitted.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="CustomerCreditDetailsSearchParams", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Customer")]
    public partial class CustomerCreditDetailsSearchParams : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// Same opaque rule: a client-built instance serializes empty.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="CustomerNotificationSearchParams", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Customer")]
    public partial class CustomerNotificationSearchParams : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// Unknown elements of a received instance are kept here and sent back unchanged.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="CustomerOpportunity", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Customer")]
    public partial class CustomerOpportunity : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// Opportunity data received into this type is reachable only as extension data.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="CustomerSearchParams", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Customer")]
    public partial class CustomerSearchParams : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// A new CustomerSearchParams carries nothing, so whatever the service does with an empty
        /// criteria element decides the result.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="CustomerSelectParams", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Customer")]
    public partial class CustomerSelectParams : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// Select parameters are opaque here. ExtensionData is null until the serializer fills it.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="ModelBase", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    [System.Runtime.Serialization.KnownTypeAttribute(typeof(Customer))]
    public partial class ModelBase : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        
        /// <summary>
        /// Unknown elements found at the ModelBase level are kept here. Through its KnownType entry
        /// the serializer may create a Customer where ModelBase is declared.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        /// <summary>
        /// Members are written alphabetically: CreatedDate, CreatedUserID, LastUpdatedDate,
        /// LastUpdatedUserID, ModelType, ObjectID, ObjectState, OwnerID, OwnerTypeID, Status,
        /// TypeID. A missing date reads as DateTime.MinValue. The DateTime kind is written with the
        /// value and restored on reading.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime CreatedDate { get; set; }
        
        /// <summary>
        /// A 32-bit user id that reads as 0 when absent, the same as an explicit 0.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int CreatedUserID { get; set; }
        
        /// <summary>
        /// Kept apart from CreatedDate, and nothing here orders the two. A reply can hold any pair,
        /// including MinValue for either.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime LastUpdatedDate { get; set; }
        
        /// <summary>
        /// Same 0 default as CreatedUserID. There is no link to the date beside it.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int LastUpdatedUserID { get; set; }
        
        /// <summary>
        /// A nested ReferenceData. This element uses ModelBase's namespace, while its DataType, ID
        /// and Name children use the ReferenceData contract namespace. Null when absent.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public ReferenceData ModelType { get; set; }
        
        /// <summary>
        /// A 64-bit id, so values beyond int.MaxValue fit here. For example, 3000000000 would
        /// overflow the int-typed CreatedUserID but not this property.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public long ObjectID { get; set; }
        
        /// <summary>
        /// The property shares its type's name. C# resolves ObjectState as the type or the property
        /// depending on how it is used, so both readings are valid inside this class.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public ObjectState ObjectState { get; set; }
        
        /// <summary>
        /// A 64-bit owner id paired with the int OwnerTypeID below. Both default to 0 when the
        /// reply leaves them out.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public long OwnerID { get; set; }
        
        /// <summary>
        /// A 32-bit int, unlike the long OwnerID. Nothing here checks the two together.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int OwnerTypeID { get; set; }
        
        /// <summary>
        /// A second ReferenceData, serialized the same way as ModelType and null when absent.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public ReferenceData Status { get; set; }
        
        /// <summary>
        /// An int kept separately from ModelType. Nothing in this class keeps TypeID and
        /// ModelType.ID equal.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int TypeID { get; set; }
        
        /// <summary>
        /// This event is not a data member, so subscriptions are neither written nor restored, and
        /// a deserialized instance starts with no handlers. The auto-properties above do not call
        /// RaisePropertyChanged, so handlers run only when code calls it by name.
        /// </summary>
        public event System.ComponentModel.PropertyChangedEventHandler PropertyChanged;
        
        /// <summary>
        /// Protected, so types built on ModelBase can announce a change by property name. It passes
        /// this instance as the sender.
        /// </summary>
        protected void RaisePropertyChanged(string propertyName) {
            // The delegate is copied to a local first. A handler removed on another thread between
            // the null check and the call then cannot cause a null dereference.
            System.ComponentModel.PropertyChangedEventHandler propertyChanged = this.PropertyChanged;
            // With no subscribers the method returns without allocating anything.
            if ((propertyChanged != null)) {
                // Each call builds a new PropertyChangedEventArgs, and the name passes through
                // unchecked. By INotifyPropertyChanged convention, a null or empty name means all
                // properties changed.
                propertyChanged(this, new System.ComponentModel.PropertyChangedEventArgs(propertyName));
            }
        }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="Proof", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Customer")]
    public partial class Proof : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// Proof binds no members, so proof content stays opaque here.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="ProofAndDocumentSearchParams", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Customer")]
    public partial class ProofAndDocumentSearchParams : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// Search parameters for proofs and documents send an empty element unless built from a
        /// received instance.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="ReferenceData", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Common")]
    public partial class ReferenceData : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// Besides its three bound members, further elements sent by the service for a
        /// ReferenceData are kept here.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        /// <summary>
        /// The wire order DataType, ID, Name matches source order because these names are already
        /// alphabetical. An absent DataType reads as 0.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int DataType { get; set; }
        
        /// <summary>
        /// An absent ID and an explicit 0 both give 0 after deserialization.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ID { get; set; }
        
        /// <summary>
        /// Null when absent or nil, and an empty string for an empty element. Callers comparing
        /// names must allow for both.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string Name { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="RemoveProof", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Customer")]
    public partial class RemoveProof : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// A RemoveProof built here has no bound fields, so only copied extension data would
        /// identify anything when it is sent.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="UsageAndCommissionSearchParams", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Customer")]
    public partial class UsageAndCommissionSearchParams : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// Same opaque rule: a client-built instance is sent as an empty element.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="UserGroupSearchParam", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Customer")]
    public partial class UserGroupSearchParam : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// Group search criteria cannot be set through this class. ExtensionData starts null.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="UserLogin", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Customer")]
    public partial class UserLogin : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// Login data read into this type stays opaque and is re-emitted only by that instance.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="B2BCustomer", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Customer")]
    public partial class B2BCustomer : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// Used as the element type of the B2BCustomer result wrapper. Each entry keeps all of its
        /// content here.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="B2bCustomerActivityHistoryDetails", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Customer")]
    public partial class B2bCustomerActivityHistoryDetails : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// Each history entry's fields live only in this store.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="B2bCustomerNavigationDetails", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Customer")]
    public partial class B2bCustomerNavigationDetails : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// Navigation details are opaque to the client and round-trip unchanged.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="CustomerNotification", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Customer")]
    public partial class CustomerNotification : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// Notification content is held here and is not reachable as typed properties.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="CustomerNotificationSummery", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Customer")]
    public partial class CustomerNotificationSummery : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// Summary data is kept opaque, under the type name spelled exactly as the service defines
        /// it.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="CustomerSearchResultCountForB2B", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Customer")]
    public partial class CustomerSearchResultCountForB2B : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// Count data sits inside this store, so no typed count field is available.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="CustomerSearchResultForB2B", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Customer")]
    public partial class CustomerSearchResultForB2B : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// Search result rows keep their fields in this opaque store.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="Product", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Customer")]
    public partial class Product : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// Product content is only reachable through this store.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="ProofAndDocument", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Customer")]
    public partial class ProofAndDocument : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// Each proof-and-document entry is held opaquely and re-emitted unchanged.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="UsageAndCommissionDetails", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Customer")]
    public partial class UsageAndCommissionDetails : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// Usage and commission figures stay inside this store and have no typed members here.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="UserGroup", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Customer")]
    public partial class UserGroup : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// UserGroup content round-trips through this store. A new instance serializes as an empty
        /// element.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }
}
