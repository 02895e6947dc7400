// Data contracts of the wcfMarketing service reference that its client names and no file held, written from the
// service contract and the callers: members where a caller uses them, else the contract alone (unknown members
// are kept in ExtensionData). Wrapper results (BusinessObjectOutOf...) carry the service's common result shape.
namespace Calritro.APP.Utility.wcfMarketing {
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="ApointSaveParams", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Marketing")]
    public partial class ApointSaveParams : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="ApointSearchParams", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Marketing")]
    public partial class ApointSearchParams : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="ApointStatus", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Marketing")]
    public partial class ApointStatus : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="AppointmentEmailData", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Marketing")]
    public partial class AppointmentEmailData : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="Authentication", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class Authentication : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string UserName { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string Password { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string DealerCode { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="B2BCustomerSearchParam", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Marketing")]
    public partial class B2BCustomerSearchParam : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfApointSaveParamsVWK3ioZ5", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfApointSaveParamsVWK3ioZ5 : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// BusinessObjectOutOfApointSaveParamsVWK3ioZ5 is the first of the wrapper contracts below,
        /// and all of them share this member layout. None of its six data members sets Order, so
        /// the serializer writes them in ordinal name order: ActualRecordsCount,
        /// BusinessObjectList, ErrorCode, ErrorMessage, IsError, MetaData. The declaration order
        /// here is that same order. When reading, the serializer expects that order too, so an
        /// element that arrives out of sequence is not bound to its property.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        /// <summary>
        /// This is an int, so a reply that leaves the element out reads as 0, the same as a
        /// reported zero. Nothing in this class keeps it equal to BusinessObjectList.Length, so
        /// read each value separately.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// This is null when the reply has no BusinessObjectList element or sends it as nil. It is
        /// an empty array when the element is present with no children, so code that indexes it
        /// must handle both null and zero length. Each item is read as an element named
        /// ApointSaveParams in the Marketing namespace, so the item's DataContract Name decides
        /// what binds.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public ApointSaveParams[] BusinessObjectList { get; set; }
        
        /// <summary>
        /// The default is 0 when the element is absent. The numbers mean something only to the
        /// service, and nothing in this class maps or checks them.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ErrorCode { get; set; }
        
        /// <summary>
        /// This is null when the element is absent or nil, and otherwise it holds the service's
        /// text unchanged.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ErrorMessage { get; set; }
        
        /// <summary>
        /// A bool defaults to false, so a reply without this element reads the same as a reply
        /// reporting success. IsError, ErrorCode and ErrorMessage are independent members, and
        /// nothing here forces them to agree.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsError { get; set; }
        
        /// <summary>
        /// The serializer moves this string as-is, and nothing in this class parses it. It is null
        /// when absent.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string MetaData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfApointSaveResultVWK3ioZ5", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfApointSaveResultVWK3ioZ5 : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// This wrapper has the same layout and member order as the one above, but its contract
        /// Name must stay exactly as written, trailing segment included, because the serializer
        /// matches the reply's type by Name and Namespace.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// The items are ApointSaveResult, a Marketing-namespace contract with no declared members,
        /// so each saved result reaches callers only through that item's extension data.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public ApointSaveResult[] BusinessObjectList { get; set; }
        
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
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfApointStatusVWK3ioZ5", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfApointStatusVWK3ioZ5 : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// The wrapper sits in the Calritro.Business.Models namespace while its items sit in the
        /// Marketing child namespace, so a single reply mixes two XML namespaces and both must
        /// match the service.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// Each ApointStatus item declares nothing, so a status value can be inspected only through
        /// its ExtensionData. Expect null when the list element is absent and an empty array when
        /// it is present but empty.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public ApointStatus[] BusinessObjectList { get; set; }
        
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
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfApointmentB2bVWK3ioZ5", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfApointmentB2bVWK3ioZ5 : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// The class is a plain holder with no validation or constructor logic.
        /// DataContractSerializer creates it without running a constructor, so property
        /// initializers added later would not run on deserialized instances.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// The items bind under the element name ApointmentB2b, spelled exactly as the item's
        /// DataContract Name. Correcting that spelling in one place only would stop the items from
        /// binding.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public ApointmentB2b[] BusinessObjectList { get; set; }
        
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
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfAppointmentEmailDataVWK3ioZ5", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfAppointmentEmailDataVWK3ioZ5 : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// As with every class here, equality is reference equality because nothing overrides
        /// Equals. Two separately deserialized copies of the same reply compare unequal.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// The AppointmentEmailData items carry no declared members. A caller that needs a field
        /// from them has to read ExtensionData until a matching DataMember with the service's
        /// element name is declared on AppointmentEmailData.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public AppointmentEmailData[] BusinessObjectList { get; set; }
        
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
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfArrayOfOutputHeadersS1uKbDS_S", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfArrayOfOutputHeadersS1uKbDS_S : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// This wrapper's contract Name ends in a different trailing segment from most of the
        /// others. It has to match the service's name character for character, so it cannot be
        /// normalized to look like its neighbours.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// This is a jagged array: each outer item is its own OutputHeaders array, written as an
        /// ArrayOfOutputHeaders element, which is where the wrapper's contract Name comes from. An
        /// inner entry can be null or empty independently of the others, so check both levels
        /// before indexing, for example BusinessObjectList[0] and then BusinessObjectList[0][i].
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public OutputHeaders[][] BusinessObjectList { get; set; }
        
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
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfCallResultVWK3ioZ5", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfCallResultVWK3ioZ5 : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// The DebuggerStepThrough attribute makes the debugger step over the auto-property
        /// accessors of this class, so breakpoints belong in the calling code rather than here.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// The items are CallResult instances, which are bound by the Name CallResult in the
        /// Marketing namespace and carry their content only as extension data.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public CallResult[] BusinessObjectList { get; set; }
        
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
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfCallVWK3ioZ5", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfCallVWK3ioZ5 : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// This wrapper has the same member set as its neighbours, and it differs from the previous
        /// one only in its contract Name and item type. Swapping the two Name strings would
        /// silently bind replies to the wrong class.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// Call items deserialize with no declared members. A list with three Call elements gives
        /// Length 3, with every record's content held in its ExtensionData.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Call[] BusinessObjectList { get; set; }
        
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
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfCamaignListSearchResultVWK3ioZ5", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfCamaignListSearchResultVWK3ioZ5 : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// The contract Name embeds the spelling CamaignListSearchResult. That exact text is part
        /// of the wire name, so it has to stay as written even though it differs from the Campaign
        /// spelling used elsewhere.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// Each CamaignListSearchResult item is matched under that spelling. A reply that named its
        /// items CampaignListSearchResult would leave this array without those items.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public CamaignListSearchResult[] BusinessObjectList { get; set; }
        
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
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfCampaignActionResultVWK3ioZ5", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfCampaignActionResultVWK3ioZ5 : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// The six members are ordinary mutable auto-properties. Callers share the
        /// BusinessObjectList array by reference, so changing an item changes it for everyone
        /// holding this wrapper.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// The items are CampaignActionResult elements from the Marketing namespace. An empty array
        /// and a null array can both mean that no action results came back.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public CampaignActionResult[] BusinessObjectList { get; set; }
        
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
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfCampaignAnalysisResultBusinessModelVWK3ioZ5", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfCampaignAnalysisResultBusinessModelVWK3ioZ5 : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// This wrapper's contract Name and C# name match exactly. The explicit Name argument still
        /// decides the wire name, so renaming only the class would be harmless.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// Each item binds as CampaignAnalysisResultBusinessModel. Because the item class declares
        /// no DataMember, each analysis value arrives in the item's extension data.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public CampaignAnalysisResultBusinessModel[] BusinessObjectList { get; set; }
        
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
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfCampaignAnalysisStatusBusinessModelVWK3ioZ5", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfCampaignAnalysisStatusBusinessModelVWK3ioZ5 : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// This wrapper is read the same way as its siblings: check IsError first, then treat
        /// BusinessObjectList as possibly null.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// The CampaignAnalysisStatusBusinessModel items bind by that Name in the Marketing
        /// namespace, and no member of this wrapper counts or validates them.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public CampaignAnalysisStatusBusinessModel[] BusinessObjectList { get; set; }
        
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
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfCampaignAuditVWK3ioZ5", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfCampaignAuditVWK3ioZ5 : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// The class is partial, so members for it can be declared in another partial declaration
        /// of the same class without editing this one.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// The items are CampaignAudit records. Their order in the array is the order of the
        /// elements in the reply, because the serializer appends items as it reads them.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public CampaignAudit[] BusinessObjectList { get; set; }
        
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
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfCampaignConfigurationTemplateVWK3ioZ5", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfCampaignConfigurationTemplateVWK3ioZ5 : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// The wrapper's Name must be matched exactly, while its Namespace argument is the same
        /// Models namespace shared by every wrapper here.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// The items are CampaignConfigurationTemplate elements, whose member content the
        /// serializer does not bind to any property and so keeps apart from them.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public CampaignConfigurationTemplate[] BusinessObjectList { get; set; }
        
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
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfCampaignPanelResultBusinessModelVWK3ioZ5", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfCampaignPanelResultBusinessModelVWK3ioZ5 : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// ActualRecordsCount and the array length here are independent values supplied by the
        /// service. Deriving one from the other in calling code would assume a rule that this class
        /// does not enforce.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// Each CampaignPanelResultBusinessModel item deserializes with only ExtensionData
        /// populated. A null array means the element was absent or nil.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public CampaignPanelResultBusinessModel[] BusinessObjectList { get; set; }
        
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
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfCampaignSaveResultVWK3ioZ5", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfCampaignSaveResultVWK3ioZ5 : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// This wrapper follows the same member order as the others. Adding a data member with a
        /// name such as Count would place it ahead of ErrorCode in the ordinal sort, and the
        /// service's element order would then need to match.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// The items are typed CampaignSaveResult and bind under that contract Name. Nothing in
        /// this wrapper inspects them.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public CampaignSaveResult[] BusinessObjectList { get; set; }
        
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
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfCampaignTemplateConfigurationsVWK3ioZ5", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfCampaignTemplateConfigurationsVWK3ioZ5 : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// The plural CampaignTemplateConfigurations in the contract Name is the wire name, and it
        /// has to stay plural.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// The array's element type is CampaignTemplateConfigurations. It is still an array of
        /// those objects, and each one is read from its own element.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public CampaignTemplateConfigurations[] BusinessObjectList { get; set; }
        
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
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfCustomerCommunicationHistoryAttachmentS1uKbDS_S", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfCustomerCommunicationHistoryAttachmentS1uKbDS_S : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// This wrapper shares its trailing Name segment with the OutputHeaders wrapper rather than
        /// with the majority. That segment is copied as the service declares it.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// The items are CustomerCommunicationHistoryAttachment elements, which declare no members.
        /// Any attachment data therefore sits only in each item's extension data.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public CustomerCommunicationHistoryAttachment[] BusinessObjectList { get; set; }
        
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
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfCustomerCommunicationHistoryVWK3ioZ5", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfCustomerCommunicationHistoryVWK3ioZ5 : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// This is one of the few wrappers whose item type declares real data members, so its items
        /// expose typed values directly.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// Each CustomerCommunicationHistory item fills the fourteen declared members from elements
        /// in the Marketing namespace. Any element the class does not declare stays in that item's
        /// extension data.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public CustomerCommunicationHistory[] BusinessObjectList { get; set; }
        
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
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfDashBoardSummeryComplexModelVWK3ioZ5", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfDashBoardSummeryComplexModelVWK3ioZ5 : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// Summery is part of the contract Name as the service spells it, so it cannot be corrected
        /// here alone.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// The DashBoardSummeryComplexModel items are read with no declared members. Dashboard
        /// figures inside them are reachable only through ExtensionData.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public DashBoardSummeryComplexModel[] BusinessObjectList { get; set; }
        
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
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfEditQueryResultBuisnessModelVWK3ioZ5", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfEditQueryResultBuisnessModelVWK3ioZ5 : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// Buisness in the contract Name is the service's wire spelling and has to match exactly
        /// for replies to bind.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// The items bind under the name EditQueryResultBuisnessModel, including its spelling, in
        /// the Marketing namespace.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public EditQueryResultBuisnessModel[] BusinessObjectList { get; set; }
        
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
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfEmailLstVWK3ioZ5", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfEmailLstVWK3ioZ5 : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// The contract Name ends in EmailLst, and the class name matches it. Both the wrapper Name
        /// and the item Name have to stay aligned with the service.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// The items are EmailLst elements. Each one carries its content in ExtensionData, and the
        /// array is null when the element is absent.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public EmailLst[] BusinessObjectList { get; set; }
        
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
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfEmailTrackingCustomerResultVWK3ioZ5", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfEmailTrackingCustomerResultVWK3ioZ5 : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// This wrapper is read like the rest: the error fields and the list are independent
        /// members of one reply.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// The items are EmailTrackingCustomerResult elements, and their count is the array length,
        /// which can differ from ActualRecordsCount.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public EmailTrackingCustomerResult[] BusinessObjectList { get; set; }
        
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
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfEmailTrackingSaveResultModelVWK3ioZ5", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfEmailTrackingSaveResultModelVWK3ioZ5 : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// The wrapper's Name embeds EmailTrackingSaveResultModel, which has to equal the item
        /// contract's own Name in the service's naming.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// The items are EmailTrackingSaveResultModel objects. A save reply with no items still
        /// deserializes, leaving the array null or empty.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public EmailTrackingSaveResultModel[] BusinessObjectList { get; set; }
        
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
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfEmailTrackingSearchResultVWK3ioZ5", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfEmailTrackingSearchResultVWK3ioZ5 : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// This wrapper has the standard six members, with defaults of 0, null and false for
        /// anything absent in the reply.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// The items are typed EmailTrackingSearchResult and are bound by that Name.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public EmailTrackingSearchResult[] BusinessObjectList { get; set; }
        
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
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfEmployeeDataVWK3ioZ5", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfEmployeeDataVWK3ioZ5 : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// A reply for this wrapper is distinguished from the others only by the contract Name and
        /// the item element names.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// The items are EmployeeData elements with no declared members. An EmployeeData taken from
        /// here can be passed back to the service with its extension data intact.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public EmployeeData[] BusinessObjectList { get; set; }
        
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
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfEmployeeNotificationVWK3ioZ5", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfEmployeeNotificationVWK3ioZ5 : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// This wrapper has the same layout as its siblings. When the element is absent, IsError
        /// defaults to false.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// The items are EmployeeNotification elements bound by that Name in the Marketing
        /// namespace, and their content is held only as extension data.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public EmployeeNotification[] BusinessObjectList { get; set; }
        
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
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfLoyaltyGroupListSearchResultVWK3ioZ5", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfLoyaltyGroupListSearchResultVWK3ioZ5 : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// The wrapper Name has to match the service exactly, including the ListSearchResult part.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// The items are LoyaltyGroupListSearchResult elements. The array keeps the reply's order
        /// and has no sorting or filtering applied.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public LoyaltyGroupListSearchResult[] BusinessObjectList { get; set; }
        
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
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfLoyaltyGroupSaveParamsVWK3ioZ5", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfLoyaltyGroupSaveParamsVWK3ioZ5 : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// This wrapper returns parameter objects rather than results. Its items can be sent back
        /// to the service as received.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// Each LoyaltyGroupSaveParams item keeps its received content in ExtensionData, and
        /// reusing it in a later request writes that content out again unchanged.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public LoyaltyGroupSaveParams[] BusinessObjectList { get; set; }
        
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
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfLoyaltyGroupSaveResultVWK3ioZ5", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfLoyaltyGroupSaveResultVWK3ioZ5 : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// This wrapper has the standard layout. Its Name pairs with the LoyaltyGroupSaveResult
        /// item contract.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// The items are LoyaltyGroupSaveResult elements, whose fields appear only in each item's
        /// ExtensionData.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public LoyaltyGroupSaveResult[] BusinessObjectList { get; set; }
        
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
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfMarketingDashBoardModelVWK3ioZ5", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfMarketingDashBoardModelVWK3ioZ5 : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// The contract Name uses DashBoard with a capital B, matching the service's spelling.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// The items are typed MarketingDashBoardModel and are bound under that Name. A null array
        /// means none were returned.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public MarketingDashBoardModel[] BusinessObjectList { get; set; }
        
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
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfMarketingSetupResultListVWK3ioZ5", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfMarketingSetupResultListVWK3ioZ5 : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// The item type is itself named ...List, yet this wrapper still returns an array of those
        /// objects, one per element.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// Each MarketingSetupResultList item is a separate object. The reply's elements map
        /// one-to-one onto array entries.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public MarketingSetupResultList[] BusinessObjectList { get; set; }
        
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
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfPromotionDetailResultBusinessModelVWK3ioZ5", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfPromotionDetailResultBusinessModelVWK3ioZ5 : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// This wrapper has the standard six members. A failed call may still fill
        /// BusinessObjectList, because nothing here clears it when IsError is true.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// The items are PromotionDetailResultBusinessModel elements from the Marketing namespace,
        /// with their content kept in extension data.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public PromotionDetailResultBusinessModel[] BusinessObjectList { get; set; }
        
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
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfPromotionGetResultBusinessModelVWK3ioZ5", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfPromotionGetResultBusinessModelVWK3ioZ5 : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// The Name and Namespace both take part in matching this wrapper to the service's reply
        /// type.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// The items are PromotionGetResultBusinessModel elements, and they are present only when
        /// the reply includes them.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public PromotionGetResultBusinessModel[] BusinessObjectList { get; set; }
        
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
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfPromotionItemSearchResultBusinessModelVWK3ioZ5", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfPromotionItemSearchResultBusinessModelVWK3ioZ5 : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// This wrapper follows the shared layout. The ordinal member order applies to it exactly
        /// as described above.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// Each PromotionItemSearchResultBusinessModel item binds by Name. Its search-result data
        /// arrives as extension data.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public PromotionItemSearchResultBusinessModel[] BusinessObjectList { get; set; }
        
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
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfPromotionListActionBusinessResultVWK3ioZ5", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfPromotionListActionBusinessResultVWK3ioZ5 : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// The contract Name ends BusinessResult rather than ResultBusinessModel. Each wrapper's
        /// Name follows the service's own wording.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// The items are PromotionListActionBusinessResult elements. The array is null or empty
        /// when no actions are reported.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public PromotionListActionBusinessResult[] BusinessObjectList { get; set; }
        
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
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfPromotionListSearchBusinessResultVWK3ioZ5", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfPromotionListSearchBusinessResultVWK3ioZ5 : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// This is the standard wrapper, paired with the PromotionListSearchBusinessResult item
        /// contract.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// The items are typed PromotionListSearchBusinessResult and are bound by that Name in the
        /// Marketing namespace.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public PromotionListSearchBusinessResult[] BusinessObjectList { get; set; }
        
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
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfPromotionSaveResultBusinessModelVWK3ioZ5", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfPromotionSaveResultBusinessModelVWK3ioZ5 : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// The Name must stay exactly as written here for replies from the promotion save operation
        /// to deserialize into this class.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// The items are PromotionSaveResultBusinessModel elements, whose declared members are
        /// empty. Their data sits in ExtensionData.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public PromotionSaveResultBusinessModel[] BusinessObjectList { get; set; }
        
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
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfPromotionSetupActionResultVWK3ioZ5", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfPromotionSetupActionResultVWK3ioZ5 : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// This wrapper has the shared shape. IsError, ErrorCode and ErrorMessage read as false, 0
        /// and null when the reply omits them.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// The items are PromotionSetupActionResult elements in reply order, with one array entry
        /// per element.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public PromotionSetupActionResult[] BusinessObjectList { get; set; }
        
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
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfProspectActionResultBusinessModelVWK3ioZ5", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfProspectActionResultBusinessModelVWK3ioZ5 : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// This wrapper has the standard layout and pairs with the
        /// ProspectActionResultBusinessModel item contract.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// The items are typed ProspectActionResultBusinessModel and are bound under that Name. An
        /// absent list element leaves this null.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public ProspectActionResultBusinessModel[] BusinessObjectList { get; set; }
        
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
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfProspectAllocationOptionChangeResultVWK3ioZ5", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfProspectAllocationOptionChangeResultVWK3ioZ5 : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// The wrapper Name includes OptionChangeResult, which has to match the service's item
        /// naming.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// The items are ProspectAllocationOptionChangeResult elements with no declared members, so
        /// their content is in ExtensionData.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public ProspectAllocationOptionChangeResult[] BusinessObjectList { get; set; }
        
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
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfProspectAllocationOptionResultBusinessModelVWK3ioZ5", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfProspectAllocationOptionResultBusinessModelVWK3ioZ5 : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// This is the standard wrapper, and its Name pairs with the
        /// ProspectAllocationOptionResultBusinessModel items.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// Each ProspectAllocationOptionResultBusinessModel item is read from its own element in
        /// the Marketing namespace.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public ProspectAllocationOptionResultBusinessModel[] BusinessObjectList { get; set; }
        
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
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfProspectAllocationSaveResultBusinessModelVWK3ioZ5", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfProspectAllocationSaveResultBusinessModelVWK3ioZ5 : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// This wrapper has the shared layout for the prospect allocation save reply. Its Name has
        /// to match exactly.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// The items are typed ProspectAllocationSaveResultBusinessModel. Zero items can come back
        /// as null or as an empty array.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public ProspectAllocationSaveResultBusinessModel[] BusinessObjectList { get; set; }
        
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
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfProspectAllocationSearchBusinessResultVWK3ioZ5", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfProspectAllocationSearchBusinessResultVWK3ioZ5 : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// This wrapper is the standard one, and its item contract name ends SearchBusinessResult.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// The items are ProspectAllocationSearchBusinessResult elements, kept in the order
        /// received.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public ProspectAllocationSearchBusinessResult[] BusinessObjectList { get; set; }
        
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
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfQueryActionResultVWK3ioZ5", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfQueryActionResultVWK3ioZ5 : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// This wrapper follows the shared member order. A reply must list its members in that
        /// order for all of them to bind.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// The items are QueryActionResult elements, whose content is held only in each item's
        /// extension data.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public QueryActionResult[] BusinessObjectList { get; set; }
        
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
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfQueryExecuteDetailResultVWK3ioZ5", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfQueryExecuteDetailResultVWK3ioZ5 : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// This wrapper has the standard layout and pairs with QueryExecuteDetailResult items.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// The items are typed QueryExecuteDetailResult and are bound by that Name. Check the array
        /// for null before reading its length.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public QueryExecuteDetailResult[] BusinessObjectList { get; set; }
        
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
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfQueryListSearchResultVWK3ioZ5", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfQueryListSearchResultVWK3ioZ5 : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// This is the standard wrapper whose Name pairs with QueryListSearchResult.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// The items are QueryListSearchResult elements from the Marketing namespace.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public QueryListSearchResult[] BusinessObjectList { get; set; }
        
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
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfQuerySaveResultVWK3ioZ5", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfQuerySaveResultVWK3ioZ5 : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// This wrapper has the shared shape, and its Name pairs with the QuerySaveResult item
        /// contract.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// The items are QuerySaveResult elements with no declared members. Each saved query's data
        /// sits in ExtensionData.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public QuerySaveResult[] BusinessObjectList { get; set; }
        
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
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfQuerySynchronizeResultBusinessModelVWK3ioZ5", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfQuerySynchronizeResultBusinessModelVWK3ioZ5 : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// This wrapper has the standard layout. Its item type also appears in MarketingBase's
        /// known-type list.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// The items are typed QuerySynchronizeResultBusinessModel and are bound by that contract
        /// Name.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public QuerySynchronizeResultBusinessModel[] BusinessObjectList { get; set; }
        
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
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfReAllocateResultBusinessModelVWK3ioZ5", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfReAllocateResultBusinessModelVWK3ioZ5 : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// This wrapper has the shared layout, with a Name ending in ReAllocateResultBusinessModel
        /// and a capital A as the service spells it.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// The items are ReAllocateResultBusinessModel elements, with one entry per element
        /// received.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public ReAllocateResultBusinessModel[] BusinessObjectList { get; set; }
        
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
        
        /// <summary>
        /// The contract Name uses the lowercase primitive name boolean, and it has to stay
        /// lowercase to match.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// This is an array of bool values rather than contract objects, so each item is a
        /// serializer primitive element named boolean. It differs from IsError: a reply can report
        /// IsError false and still return [false] here.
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
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfint", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfint : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// The lowercase int in the contract Name is part of the wire name and has to match
        /// exactly.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// Each item is a primitive int element. A reply of [0] differs from an empty array, even
        /// though both sum to zero.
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
    [System.Runtime.Serialization.DataContractAttribute(Name="Call", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Marketing")]
    public partial class Call : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// Call declares no data members, so a Call built with new serializes as an empty element.
        /// A Call taken from a reply keeps its received content here.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="CallResult", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Marketing")]
    public partial class CallResult : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// CallResult has no declared members. Everything the service sends for it is stored here
        /// and written back if the object is reused.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="CampaignActionParams", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Marketing")]
    public partial class CampaignActionParams : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// A CampaignActionParams created with new carries no content. Any field for the service
        /// has to arrive through ExtensionData or a newly declared DataMember.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="CampaignAnalysisRef", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Marketing")]
    public partial class CampaignAnalysisRef : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// CampaignAnalysisRef is a Marketing-namespace contract with no declared members, matched
        /// by its Name.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="CampaignAnalysisSearchBusinessModel", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Marketing")]
    public partial class CampaignAnalysisSearchBusinessModel : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// These search parameters declare no members, so a fresh instance sends the service an
        /// empty element.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="CampaignAuditParm", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Marketing")]
    public partial class CampaignAuditParm : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// Parm in the contract Name is the service's spelling and has to match exactly.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="CampaignBusinessModel", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Marketing")]
    public partial class CampaignBusinessModel : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// CampaignBusinessModel declares no members. Its Name and Marketing namespace are the only
        /// things that identify it on the wire.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="CampaignConfigurationSearchParams", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Marketing")]
    public partial class CampaignConfigurationSearchParams : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// This parameter object starts empty, and new instances carry no search criteria.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="CampaignConfigurationTemplateParams", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Marketing")]
    public partial class CampaignConfigurationTemplateParams : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// CampaignConfigurationTemplateParams is an empty contract that serializes to a bare
        /// element unless ExtensionData was filled from a reply.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="CampaignEmailQueueUpdateParam", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Marketing")]
    public partial class CampaignEmailQueueUpdateParam : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// This update parameter declares no members, so nothing beyond its ExtensionData content
        /// reaches the service.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="CampaignEmailTemplate", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Marketing")]
    public partial class CampaignEmailTemplate : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// CampaignEmailTemplate keeps whatever template content the service sends in
        /// ExtensionData, with no typed access.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="CampaignPanelSearchParam", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Marketing")]
    public partial class CampaignPanelSearchParam : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// CampaignPanelSearchParam has no members. It is matched by its singular Name, which has
        /// no trailing s.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="CampaignSearchParams", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Marketing")]
    public partial class CampaignSearchParams : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// A new instance of these search parameters serializes as an empty element in the
        /// Marketing namespace.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="CampaignTemplateConfigSaveParams", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Marketing")]
    public partial class CampaignTemplateConfigSaveParams : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// CampaignTemplateConfigSaveParams declares nothing to send. A newly constructed instance
        /// writes no child elements.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="ConfigurationActionParams", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Marketing")]
    public partial class ConfigurationActionParams : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// ConfigurationActionParams is an empty Marketing contract matched by Name and Namespace.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="CustomerCommunicationHistory", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Marketing")]
    public partial class CustomerCommunicationHistory : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// CustomerCommunicationHistory declares fourteen members, and their declaration order
        /// already matches the ordinal sort the serializer uses, from ActivityTypeID to
        /// ReferenceId. A renamed member can move in that order, and the service's element sequence
        /// must still follow it.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        /// <summary>
        /// This is an int id that defaults to 0 when absent, which is indistinguishable from a
        /// reported 0.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActivityTypeID { get; set; }
        
        /// <summary>
        /// This is a string, and it is null when the reply omits it. Nothing in this class checks
        /// its format.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string AmazonMessageId { get; set; }
        
        /// <summary>
        /// The status is carried as a raw int. Nothing in this class maps its values to meanings,
        /// and an absent element gives 0.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int CampaignEmailStatus { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int CampaignID { get; set; }
        
        /// <summary>
        /// Named with a trailing Id rather than ID, and that exact casing is the element name.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int CampaignProspectEmailStatusId { get; set; }
        
        /// <summary>
        /// This int is 0 if the reply omits it. In the ordinal sort it sits between
        /// CampaignProspectEmailStatusId and ContactCommunicationId.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int CampaignProspectListID { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ContactCommunicationId { get; set; }
        
        /// <summary>
        /// An int whose element name is spelled ContactID, with the same ID casing as CampaignID.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ContactID { get; set; }
        
        /// <summary>
        /// DateTime is not nullable, so an absent element leaves DateTime.MinValue. The serializer
        /// keeps the Kind through the value's written form: Utc gets a Z suffix, Local gets an
        /// offset and Unspecified gets neither.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime CreatedDate { get; set; }
        
        /// <summary>
        /// This int is 0 when absent, like every int member here.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int CustomerID { get; set; }
        
        /// <summary>
        /// This string is null when absent. It shares its name and type with
        /// Authentication.DealerCode, but the two contracts are independent.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string DealerCode { get; set; }
        
        /// <summary>
        /// The type is a raw int with no mapping in this class, and it defaults to 0.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ProspectTypeID { get; set; }
        
        /// <summary>
        /// This string is passed through unchanged and is null when absent.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ReceiverAddress { get; set; }
        
        /// <summary>
        /// A string, unlike the int ids above, so leading zeros and non-numeric text survive
        /// intact.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ReferenceId { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="CustomerCommunicationHistoryAttachment", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Marketing")]
    public partial class CustomerCommunicationHistoryAttachment : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// CustomerCommunicationHistoryAttachment declares no members. Attachment content is
        /// reachable only through this property.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="DashBoardCompModel", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Marketing")]
    public partial class DashBoardCompModel : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// DashBoardCompModel is an empty Marketing contract identified by its exact Name.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="DashBoardSummeryModel", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Marketing")]
    public partial class DashBoardSummeryModel : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// DashBoardSummeryModel keeps the service's Summery spelling in its Name and has no
        /// declared members.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="DashBoardSummerySearchParams", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Marketing")]
    public partial class DashBoardSummerySearchParams : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// This search parameter object is empty when constructed and sends a bare element.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="DashBoardTrendModel", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Marketing")]
    public partial class DashBoardTrendModel : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// DashBoardTrendModel holds any trend data only in ExtensionData.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="EditQuerySearchBusinessModel", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Marketing")]
    public partial class EditQuerySearchBusinessModel : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// EditQuerySearchBusinessModel has no members, and a new instance carries no search input.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="EmailLst", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Marketing")]
    public partial class EmailLst : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// EmailLst items keep all received content here, as the class declares no members.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="EmailTrackingCustomerSearchParam", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Marketing")]
    public partial class EmailTrackingCustomerSearchParam : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// EmailTrackingCustomerSearchParam sends nothing beyond ExtensionData content.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="EmailTrackingSaveModel", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Marketing")]
    public partial class EmailTrackingSaveModel : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// EmailTrackingSaveModel declares nothing to save, so a fresh instance writes no child
        /// elements.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="EmployeeData", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Marketing")]
    public partial class EmployeeData : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// EmployeeData keeps its employee fields only in ExtensionData, so they have no typed
        /// properties.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="LoyaltyGroupBusinessSearchParams", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Marketing")]
    public partial class LoyaltyGroupBusinessSearchParams : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// These LoyaltyGroup search parameters form an empty contract in the Marketing namespace.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="LoyaltyGroupSaveParams", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Marketing")]
    public partial class LoyaltyGroupSaveParams : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// LoyaltyGroupSaveParams keeps received content here and writes it back when the same
        /// instance is resent.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="MarketingBase", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Marketing")]
    [System.Runtime.Serialization.KnownTypeAttribute(typeof(ProspectActionParamBusinessModel))]
    [System.Runtime.Serialization.KnownTypeAttribute(typeof(ProspectAllocationSaveBusinessModel))]
    [System.Runtime.Serialization.KnownTypeAttribute(typeof(QuerySynchronizeBusinessModel))]
    [System.Runtime.Serialization.KnownTypeAttribute(typeof(QuerySynchronizeResultBusinessModel))]
    public partial class MarketingBase : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        
        /// <summary>
        /// MarketingBase is the only class here that implements INotifyPropertyChanged. The
        /// KnownType list on it lets the serializer accept ProspectActionParamBusinessModel,
        /// ProspectAllocationSaveBusinessModel, QuerySynchronizeBusinessModel and
        /// QuerySynchronizeResultBusinessModel, identified by xsi:type, wherever a MarketingBase is
        /// declared. Any other type in that position is rejected.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        /// <summary>
        /// The event is not a data member, so subscribers never travel over the wire. On a
        /// deserialized instance it starts with no handlers because no constructor runs.
        /// </summary>
        public event System.ComponentModel.PropertyChangedEventHandler PropertyChanged;
        
        /// <summary>
        /// propertyName is passed into the event args without checks. By the INotifyPropertyChanged
        /// convention, null or an empty string means that all properties changed. The method is
        /// protected, so only this class and its subclasses can raise the event.
        /// </summary>
        protected void RaisePropertyChanged(string propertyName) {
            // The handler is copied to a local first, so that a handler removed on another thread
            // between the null test and the call cannot leave the invocation with a null delegate.
            System.ComponentModel.PropertyChangedEventHandler propertyChanged = this.PropertyChanged;
            // With no subscribers the method returns without allocating event args.
            if ((propertyChanged != null)) {
                // Handlers run synchronously on the calling thread, in subscription order. If one
                // throws, the later handlers do not run and the exception reaches the caller of
                // RaisePropertyChanged.
                propertyChanged(this, new System.ComponentModel.PropertyChangedEventArgs(propertyName));
            }
        }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="MarketingSetupDeleteParams", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Marketing")]
    public partial class MarketingSetupDeleteParams : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// MarketingSetupDeleteParams declares no members, so what is deleted depends entirely on
        /// ExtensionData content.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="MarketingSetupSaveParams", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Marketing")]
    public partial class MarketingSetupSaveParams : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// MarketingSetupSaveParams is an empty contract that serializes bare unless it was filled
        /// from a reply.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="MarketingSetupSearchParams", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Marketing")]
    public partial class MarketingSetupSearchParams : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// These MarketingSetup search parameters send an empty element when newly constructed.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="NotificationSearchParam", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Marketing")]
    public partial class NotificationSearchParam : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// NotificationSearchParam has no members and is matched by its singular Name.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="OpportunityActions", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Marketing")]
    public partial class OpportunityActions : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// OpportunityActions declares nothing. The plural is part of its contract Name.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="PAOptionChangeSearchBusinessModel", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Marketing")]
    public partial class PAOptionChangeSearchBusinessModel : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// PAOptionChangeSearchBusinessModel is an empty Marketing contract whose Name has to match
        /// the service exactly.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="PromotionItemDetailSearchBusinessModel", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Marketing")]
    public partial class PromotionItemDetailSearchBusinessModel : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// PromotionItemDetailSearchBusinessModel carries no search fields of its own.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="PromotionItemSearchBusinessModel", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Marketing")]
    public partial class PromotionItemSearchBusinessModel : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// PromotionItemSearchBusinessModel is empty when constructed and sends a bare element.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="PromotionListActionParamsBusinessModel", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Marketing")]
    public partial class PromotionListActionParamsBusinessModel : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// PromotionListActionParamsBusinessModel has no members, and its content lives only in
        /// ExtensionData.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="PromotionSaveParamsBusinessModel", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Marketing")]
    public partial class PromotionSaveParamsBusinessModel : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// PromotionSaveParamsBusinessModel writes no child elements unless ExtensionData was
        /// populated from a reply.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="PromotionSearchBusinessModel", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Marketing")]
    public partial class PromotionSearchBusinessModel : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// PromotionSearchBusinessModel and PromotionSearchParamsBusinessModel below are separate
        /// contracts with separate Names, so neither can stand in for the other.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="PromotionSearchParamsBusinessModel", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Marketing")]
    public partial class PromotionSearchParamsBusinessModel : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// PromotionSearchParamsBusinessModel is empty, and it is distinct from
        /// PromotionSearchBusinessModel by Name.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="PromotionSetupActionParamBusinessModel", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Marketing")]
    public partial class PromotionSetupActionParamBusinessModel : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// PromotionSetupActionParamBusinessModel has no declared members, and a new instance sends
        /// no data.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="ProspectAllocationOptionSearchBusinessModel", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Marketing")]
    public partial class ProspectAllocationOptionSearchBusinessModel : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// ProspectAllocationOptionSearchBusinessModel is an empty search contract in the Marketing
        /// namespace.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="QueryResultSearchBusinessModel", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Marketing")]
    public partial class QueryResultSearchBusinessModel : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// QueryResultSearchBusinessModel carries no declared search criteria.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="QuerySaveBusinessModel", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Marketing")]
    public partial class QuerySaveBusinessModel : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// QuerySaveBusinessModel keeps any query content only in ExtensionData.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="ReAllocateSearchParamsBusinessModel", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Marketing")]
    public partial class ReAllocateSearchParamsBusinessModel : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// ReAllocateSearchParamsBusinessModel keeps the service's capital A in its Name and has no
        /// members.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="ApointSaveResult", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Marketing")]
    public partial class ApointSaveResult : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// ApointSaveResult is the item type of its wrapper's list, and each result's content sits
        /// here.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="ApointmentB2b", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Marketing")]
    public partial class ApointmentB2b : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// ApointmentB2b items expose no typed fields, and their data is held here.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="OutputHeaders", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Marketing")]
    public partial class OutputHeaders : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// OutputHeaders appears only inside the jagged list of its wrapper. Each instance keeps
        /// its content here.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="CamaignListSearchResult", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Marketing")]
    public partial class CamaignListSearchResult : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// CamaignListSearchResult keeps the service's spelling, and each item's content is held
        /// here.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="CampaignActionResult", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Marketing")]
    public partial class CampaignActionResult : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// CampaignActionResult declares no members, so action outcomes are reachable only through
        /// ExtensionData.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="CampaignAnalysisResultBusinessModel", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Marketing")]
    public partial class CampaignAnalysisResultBusinessModel : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// CampaignAnalysisResultBusinessModel keeps its analysis fields here, with no typed
        /// access.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="CampaignAnalysisStatusBusinessModel", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Marketing")]
    public partial class CampaignAnalysisStatusBusinessModel : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// CampaignAnalysisStatusBusinessModel is an item contract whose content arrives only as
        /// extension data.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="CampaignAudit", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Marketing")]
    public partial class CampaignAudit : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// CampaignAudit items keep every audit field here, because the class declares none.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="CampaignConfigurationTemplate", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Marketing")]
    public partial class CampaignConfigurationTemplate : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// CampaignConfigurationTemplate holds its template content only in ExtensionData.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="CampaignPanelResultBusinessModel", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Marketing")]
    public partial class CampaignPanelResultBusinessModel : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// CampaignPanelResultBusinessModel is an empty item contract matched by Name in the
        /// Marketing namespace.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="CampaignTemplateConfigurations", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Marketing")]
    public partial class CampaignTemplateConfigurations : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// CampaignTemplateConfigurations keeps the plural in its Name, and its content stays here.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="DashBoardSummeryComplexModel", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Marketing")]
    public partial class DashBoardSummeryComplexModel : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// DashBoardSummeryComplexModel has no typed members, so summary figures stay in
        /// ExtensionData.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="EditQueryResultBuisnessModel", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Marketing")]
    public partial class EditQueryResultBuisnessModel : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// EditQueryResultBuisnessModel keeps the service's Buisness spelling, and its data sits
        /// here.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="EmailTrackingCustomerResult", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Marketing")]
    public partial class EmailTrackingCustomerResult : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// EmailTrackingCustomerResult exposes nothing typed, so each result's fields are held
        /// here.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="EmailTrackingSaveResultModel", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Marketing")]
    public partial class EmailTrackingSaveResultModel : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// EmailTrackingSaveResultModel is an empty item contract whose content is retained here.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="EmployeeNotification", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Marketing")]
    public partial class EmployeeNotification : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// EmployeeNotification declares no members, so notification data is reachable only through
        /// this property.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="LoyaltyGroupListSearchResult", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Marketing")]
    public partial class LoyaltyGroupListSearchResult : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// LoyaltyGroupListSearchResult items keep their fields here.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="LoyaltyGroupSaveResult", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Marketing")]
    public partial class LoyaltyGroupSaveResult : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// LoyaltyGroupSaveResult is an empty result contract, and everything the service returns
        /// for it lands here.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="MarketingSetupResultList", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Marketing")]
    public partial class MarketingSetupResultList : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// MarketingSetupResultList is a single object despite the List in its name, and its
        /// content is held here.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="PromotionDetailResultBusinessModel", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Marketing")]
    public partial class PromotionDetailResultBusinessModel : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// PromotionDetailResultBusinessModel keeps its detail fields only in ExtensionData.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="PromotionGetResultBusinessModel", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Marketing")]
    public partial class PromotionGetResultBusinessModel : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// PromotionGetResultBusinessModel has no typed members, and its data is held here.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="PromotionItemSearchResultBusinessModel", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Marketing")]
    public partial class PromotionItemSearchResultBusinessModel : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// PromotionItemSearchResultBusinessModel is an empty item contract whose content sits
        /// here.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="PromotionListActionBusinessResult", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Marketing")]
    public partial class PromotionListActionBusinessResult : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// PromotionListActionBusinessResult declares nothing, so action results are reachable here
        /// only.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="PromotionListSearchBusinessResult", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Marketing")]
    public partial class PromotionListSearchBusinessResult : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// PromotionListSearchBusinessResult items keep every received field in this property.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="PromotionSaveResultBusinessModel", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Marketing")]
    public partial class PromotionSaveResultBusinessModel : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// PromotionSaveResultBusinessModel has no typed access to save outcomes, which stay here.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="PromotionSetupActionResult", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Marketing")]
    public partial class PromotionSetupActionResult : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// PromotionSetupActionResult is an empty result contract whose data sits here.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="ProspectAllocationOptionChangeResult", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Marketing")]
    public partial class ProspectAllocationOptionChangeResult : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// ProspectAllocationOptionChangeResult keeps its fields only in ExtensionData.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="ProspectAllocationOptionResultBusinessModel", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Marketing")]
    public partial class ProspectAllocationOptionResultBusinessModel : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// ProspectAllocationOptionResultBusinessModel declares no members, so its content is held
        /// here.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="QueryActionResult", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Marketing")]
    public partial class QueryActionResult : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// QueryActionResult items expose nothing typed, and each action result stays here.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="QuerySaveResult", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Marketing")]
    public partial class QuerySaveResult : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// QuerySaveResult keeps whatever the service returns for a saved query in this property.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="ReAllocateResultBusinessModel", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Marketing")]
    public partial class ReAllocateResultBusinessModel : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// ReAllocateResultBusinessModel is the last item contract here, and like the others it
        /// holds its content only in ExtensionData.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }
}
