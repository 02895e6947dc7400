// Data contracts of the wcfConnection service reference that its client names and no file held, written from the
// service contract and the callers: members where a caller uses them, else the contract alone (unknown members
// are kept in ExtensionData). Wrapper results (BusinessObjectOutOf...) carry the service's common result shape.
namespace Calritro.APP.Utility.wcfConnection {
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="Address", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.ConnectionManager")]
    public partial class Address : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// Address declares no data members, so every child element of a received Address is held
        /// here. Sending that same instance back writes the elements out again, while a new
        /// Address() sends an empty element.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="Authentication", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class Authentication : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// This stays null on instances built in code, so only extra elements from a received
        /// Authentication can be echoed.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        /// <summary>
        /// No Order is set, so DataContractSerializer writes these members alphabetically
        /// (DealerCode, Password, UserName), whatever order they are declared in.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string UserName { get; set; }
        
        /// <summary>
        /// IsRequired is left false, so a missing element deserializes to null. EmitDefaultValue is
        /// left true, so a null value is still written, as a nil element.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string Password { get; set; }
        
        /// <summary>
        /// The element takes the property name in the contract's Calritro.Business.Models
        /// namespace. Renaming the property renames the element, and the service would then receive
        /// no DealerCode.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string DealerCode { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="BankAccount", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.ConnectionManager")]
    public partial class BankAccount : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// Like the other member-less ConnectionManager contracts here, BankAccount can't be read
        /// or filled field by field; its content can only move from a reply into a later request
        /// through ExtensionData.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfCommissionProductResultpgt4QQUI", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfCommissionProductResultpgt4QQUI : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// ExtensionData carries no DataMember attribute, so it never becomes an element of its
        /// own; only the elements it holds are written.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        /// <summary>
        /// Nothing here ties this count to BusinessObjectList.Length, and a missing element leaves
        /// 0, so read each value for its own purpose.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// This binds an ArrayOfCommissionProductResult element. An absent or nil list gives null
        /// rather than an empty array, so test for null before using Length or foreach.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public CommissionProductResult[] BusinessObjectList { get; set; }
        
        /// <summary>
        /// This is a plain int with no enum type, so any value the service sends is accepted, and 0
        /// is indistinguishable from an absent element.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ErrorCode { get; set; }
        
        /// <summary>
        /// None of these members is required, so ErrorMessage can be null even when IsError is
        /// true.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ErrorMessage { get; set; }
        
        /// <summary>
        /// A bool left unset deserializes as false, so a reply with no IsError element reads as
        /// success.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsError { get; set; }
        
        /// <summary>
        /// MetaData is kept as an opaque string; no code in this class parses it.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string MetaData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfConnectionActivationFileConfiguration3oed_SuLI", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfConnectionActivationFileConfiguration3oed_SuLI : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// Any extra members the service places in this wrapper are kept here, so passing the
        /// wrapper back on preserves them.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        /// <summary>
        /// Of the six members this one sorts first alphabetically, so it comes first on the wire;
        /// reordering the declarations changes nothing.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// Each ConnectionActivationFileConfiguration declares no fields, so every item keeps all
        /// its content in its own ExtensionData.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public ConnectionActivationFileConfiguration[] BusinessObjectList { get; set; }
        
        /// <summary>
        /// EmitDefaultValue stays true, so an ErrorCode of 0 is still written when this wrapper is
        /// serialized.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ErrorCode { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ErrorMessage { get; set; }
        
        /// <summary>
        /// IsError and ErrorCode are independent members; no code here keeps them consistent.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsError { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string MetaData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfConnectionChanges3oed_SuLI", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfConnectionChanges3oed_SuLI : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// Unknown members land on the wrapper itself, separate from the ExtensionData of each
        /// ConnectionChanges item.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// An empty result arrives as a zero-length array, which is distinct from null for a
        /// missing list, for example ActualRecordsCount 0 with Length 0.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public ConnectionChanges[] BusinessObjectList { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ErrorCode { get; set; }
        
        /// <summary>
        /// ErrorMessage may be null or empty regardless of ErrorCode, so test it before showing or
        /// logging it.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ErrorMessage { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsError { get; set; }
        
        /// <summary>
        /// MetaData can be null when the element is absent, because string members are not
        /// required.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string MetaData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfConnectionComponentProduct3oed_SuLI", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfConnectionComponentProduct3oed_SuLI : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// This ExtensionData belongs to the wrapper, not to the ConnectionComponentProduct items
        /// in the list below.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// Items bind only if the service's item contract is named ConnectionComponentProduct in
        /// the ...Models.ConnectionManager namespace, matching the attribute on that class exactly.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public ConnectionComponentProduct[] BusinessObjectList { get; set; }
        
        /// <summary>
        /// Like every int here, this has no nullable form, so a reply that omits it is read as 0.
        /// </summary>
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
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfConnectionEditInfo3oed_SuLI", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfConnectionEditInfo3oed_SuLI : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// Extra elements sent for this ConnectionEditInfo result shape are held here rather than
        /// dropped.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// Each ConnectionEditInfo item keeps its fields in its own ExtensionData, since that
        /// contract declares none.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public ConnectionEditInfo[] BusinessObjectList { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ErrorCode { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ErrorMessage { get; set; }
        
        /// <summary>
        /// Read IsError before indexing BusinessObjectList; when it is true the list may be null,
        /// and nothing here guarantees otherwise.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsError { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string MetaData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfConnectionM4IKnpqj", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfConnectionM4IKnpqj : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// The wrapper's own unknown elements round-trip through here when the object is serialized
        /// again.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// Connection does not derive from ModelBase in this code, so its items carry none of
        /// ModelBase's audit members.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Connection[] BusinessObjectList { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ErrorCode { get; set; }
        
        /// <summary>
        /// A nil ErrorMessage element and a missing one both give null.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ErrorMessage { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsError { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string MetaData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfConnectionSearchListM4IKnpqj", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfConnectionSearchListM4IKnpqj : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// Extra wrapper members for ConnectionSearchList replies are stored here, not on the list
        /// items.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// The wire element is ArrayOfConnectionSearchList, and each child binds to the
        /// ConnectionSearchList contract.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public ConnectionSearchList[] BusinessObjectList { get; set; }
        
        /// <summary>
        /// Zero is both the default and a possible real code, so the two can't be told apart
        /// without IsError.
        /// </summary>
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
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfConnectionSearchResultM4IKnpqj", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfConnectionSearchResultM4IKnpqj : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// This holds unknown elements of the wrapper for ConnectionSearchResult replies.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// A search that matches nothing may return either null or an empty array here, so handle
        /// both.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public ConnectionSearchResult[] BusinessObjectList { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ErrorCode { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ErrorMessage { get; set; }
        
        /// <summary>
        /// A missing IsError element leaves false.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsError { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string MetaData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfConnectionTrackableItem3oed_SuLI", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfConnectionTrackableItem3oed_SuLI : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// Unknown wrapper elements round-trip through this object, separately from the items.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// Each ConnectionTrackableItem item is opaque here; its data lives in that item's
        /// ExtensionData.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public ConnectionTrackableItem[] BusinessObjectList { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ErrorCode { get; set; }
        
        /// <summary>
        /// ErrorMessage is independent of the other members and may be null.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ErrorMessage { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsError { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string MetaData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfConnectionUploadHistorySummery3oed_SuLI", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfConnectionUploadHistorySummery3oed_SuLI : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// The DataContract Name, ConnectionUploadHistorySummery with its suffix, must match the
        /// service's name character for character, or the reply won't bind.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// The items are ConnectionUploadHistorySummery objects with no declared fields.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public ConnectionUploadHistorySummery[] BusinessObjectList { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ErrorCode { get; set; }
        
        /// <summary>
        /// When IsError is set, ErrorMessage is the one text this wrapper carries back; it may
        /// still be null.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ErrorMessage { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsError { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string MetaData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfFileImportAudit7ZVbTCLX", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfFileImportAudit7ZVbTCLX : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// Unknown elements of the FileImportAudit wrapper are kept here.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// An absent list deserializes to null, not to a zero-length array.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public FileImportAudit[] BusinessObjectList { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ErrorCode { get; set; }
        
        /// <summary>
        /// ErrorMessage is written as nil when null, because EmitDefaultValue is true.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ErrorMessage { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsError { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string MetaData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfFileImportExistingConnectionResult3oed_SuLI", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfFileImportExistingConnectionResult3oed_SuLI : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// The wrapper's own extra members are preserved here across a read and a later write.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// Each FileImportExistingConnectionResult item carries its data only in its ExtensionData.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public FileImportExistingConnectionResult[] BusinessObjectList { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ErrorCode { get; set; }
        
        /// <summary>
        /// ErrorMessage deserializes independently of IsError and ErrorCode.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ErrorMessage { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsError { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string MetaData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfFileImportHistorySearchResult3oed_SuLI", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfFileImportHistorySearchResult3oed_SuLI : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// Extra members of this history result wrapper survive here.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// Items bind to FileImportHistorySearchResult in the ...Models.ConnectionManager
        /// namespace.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public FileImportHistorySearchResult[] BusinessObjectList { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ErrorCode { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ErrorMessage { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsError { get; set; }
        
        /// <summary>
        /// MetaData is optional; a missing element gives null.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string MetaData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfbase64Binary", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfbase64Binary : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// As with the other wrappers, unknown members are held here when this object is
        /// deserialized.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// There is one byte array per item, each carried as xs:base64Binary; a 3-byte item, for
        /// example, travels as 4 base64 characters, and a null inner array is written as nil.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public byte[][] BusinessObjectList { get; set; }
        
        /// <summary>
        /// ErrorCode is still present, as an int defaulting to 0, even for this binary payload.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ErrorCode { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ErrorMessage { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsError { get; set; }
        
        /// <summary>
        /// MetaData travels beside the binary list as a separate string member.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string MetaData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfboolean", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfboolean : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// Unknown elements of the boolean wrapper are retained here.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// There is one flag per item; an error reply may carry a null list, so reading [0] without
        /// checking null and length throws.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool[] BusinessObjectList { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ErrorCode { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ErrorMessage { get; set; }
        
        /// <summary>
        /// The outer IsError is separate from the bool items in BusinessObjectList.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsError { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string MetaData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfint", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfint : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// Unknown elements of the int wrapper are retained here.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// A single-value answer arrives as an array of length 1, and ActualRecordsCount is set
        /// separately.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int[] BusinessObjectList { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ErrorCode { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ErrorMessage { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsError { get; set; }
        
        /// <summary>
        /// MetaData is a plain string, with no link to the int items.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string MetaData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="ConnectionActivationImport", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.ConnectionManager")]
    public partial class ConnectionActivationImport : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// Only a ConnectionActivationImport that came from the service can be sent back with
        /// content; a fresh instance serializes as an empty element.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="ConnectionAgreedCommissionProductSearch", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.ConnectionManager")]
    public partial class ConnectionAgreedCommissionProductSearch : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// This search parameter declares no members, so its criteria exist only as elements
        /// carried in ExtensionData.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="ConnectionChangesSearchParams", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.ConnectionManager")]
    public partial class ConnectionChangesSearchParams : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// ExtensionDataObject has no public API for reading or adding members, so criteria here
        /// can't be set from code.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="ConnectionDashboardSearchParams", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.ConnectionManager")]
    public partial class ConnectionDashboardSearchParams : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// Types that differ only in namespace are distinct contracts, so this one must stay in
        /// ...Models.ConnectionManager.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="ConnectionProductSearchParam", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.ConnectionManager")]
    public partial class ConnectionProductSearchParam : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// The class is partial, so another declaration of it may add DataMember properties, which
        /// then bind those elements instead of ExtensionData.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="ConnectionSaveParam", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.ConnectionManager")]
    public partial class ConnectionSaveParam : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// Assigning ExtensionData from another instance shares the same ExtensionDataObject
        /// reference; it does not copy it.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="ConnectionSelectParam", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.ConnectionManager")]
    public partial class ConnectionSelectParam : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// When ExtensionData is null, serialization writes just the empty ConnectionSelectParam
        /// element.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="ConnectionValidateParam", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.ConnectionManager")]
    public partial class ConnectionValidateParam : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// XML names are case-sensitive, so the contract Name ConnectionValidateParam must match
        /// exactly.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="ConnectionsearchParam", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.ConnectionManager")]
    public partial class ConnectionsearchParam : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// The contract Name is ConnectionsearchParam with a lower-case s, and it has to stay that
        /// way to match; XML would treat ConnectionSearchParam as a different type.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="Contact", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.ConnectionManager")]
    public partial class Contact : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// A Contact received from the service keeps all its fields here, and sending it back
        /// re-emits them.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="ContactCommunication", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.ConnectionManager")]
    public partial class ContactCommunication : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// ContactCommunication declares no members, so its content can't be inspected from code
        /// without serializing it.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="CustomerOpportunity", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.ConnectionManager")]
    public partial class CustomerOpportunity : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// A new CustomerOpportunity() carries no fields at all until ExtensionData is filled from
        /// a received instance.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="FileImportConnectionActivationDownloadParams", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.ConnectionManager")]
    public partial class FileImportConnectionActivationDownloadParams : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// These download parameters are opaque on this side; only an echoed instance carries
        /// values.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="FileImportConnectionActivationSearchParams", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.ConnectionManager")]
    public partial class FileImportConnectionActivationSearchParams : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// The search criteria for activation files live only in ExtensionData.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="FileImportConnectionActivationValidationActionParams", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.ConnectionManager")]
    public partial class FileImportConnectionActivationValidationActionParams : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// FileImportConnectionActivationValidationActionParams has the same shape: it is empty
        /// apart from extension data.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="FileImportErrorRecord", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.ConnectionManager")]
    public partial class FileImportErrorRecord : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// Each FileImportErrorRecord holds its error fields here, which this code can't read
        /// directly.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="FileImportExistingConnectionGetParams", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.ConnectionManager")]
    public partial class FileImportExistingConnectionGetParams : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// A parameter object with null ExtensionData sends no criteria.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="ImportAuditDetailSearchParam", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.ConnectionManager")]
    public partial class ImportAuditDetailSearchParam : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// The DataContract Name and Namespace are the only things this class fixes on the wire.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="ImportConnection", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.ConnectionManager")]
    public partial class ImportConnection : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// ImportConnection round-trips through ExtensionData alone.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="ModelBase", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    [System.Runtime.Serialization.KnownTypeAttribute(typeof(Commission))]
    [System.Runtime.Serialization.KnownTypeAttribute(typeof(ConnectionComponent))]
    [System.Runtime.Serialization.KnownTypeAttribute(typeof(ConnectionDefinition))]
    [System.Runtime.Serialization.KnownTypeAttribute(typeof(Customer))]
    [System.Runtime.Serialization.KnownTypeAttribute(typeof(TrackableItem))]
    [System.Runtime.Serialization.KnownTypeAttribute(typeof(TrackableItemNumber))]
    public partial class ModelBase : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        
        /// <summary>
        /// Being a base contract, ModelBase supplies the one ExtensionData that derived contracts
        /// use as well, since each object has a single extension store.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        /// <summary>
        /// CreatedDate is a non-nullable DateTime, so a missing element leaves DateTime.MinValue
        /// rather than null.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime CreatedDate { get; set; }
        
        /// <summary>
        /// Base members are written before any derived type's members, and within ModelBase in
        /// alphabetical order: CreatedDate, CreatedUserID, LastUpdatedDate, LastUpdatedUserID,
        /// ModelType, ObjectID and so on.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int CreatedUserID { get; set; }
        
        /// <summary>
        /// Nothing here checks that LastUpdatedDate is not earlier than CreatedDate.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime LastUpdatedDate { get; set; }
        
        /// <summary>
        /// The user IDs are int while ObjectID and OwnerID are long, so the two kinds of ID can't
        /// be assigned across without a cast.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int LastUpdatedUserID { get; set; }
        
        /// <summary>
        /// ModelType and Status share the ReferenceData shape (DataType, ID, Name), and either can
        /// be null when its element is absent.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public ReferenceData ModelType { get; set; }
        
        /// <summary>
        /// Values beyond int range, such as 3000000000, fit here, so narrowing ObjectID to int
        /// would overflow.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public long ObjectID { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public ObjectState ObjectState { get; set; }
        
        /// <summary>
        /// OwnerID is long and OwnerTypeID is int, and both default to 0 when absent, so 0 can't be
        /// told apart from missing.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public long OwnerID { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int OwnerTypeID { get; set; }
        
        /// <summary>
        /// Status and ModelType are separate instances; setting one never changes the other.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public ReferenceData Status { get; set; }
        
        /// <summary>
        /// TypeID is a plain int, and nothing here keeps it in step with ModelType.ID.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int TypeID { get; set; }
        
        /// <summary>
        /// The event carries no DataMember, so attached handlers are never serialized and never
        /// travel with the object.
        /// </summary>
        public event System.ComponentModel.PropertyChangedEventHandler PropertyChanged;
        
        /// <summary>
        /// This is protected so derived contracts can announce a change by name, for example
        /// RaisePropertyChanged("Status").
        /// </summary>
        protected void RaisePropertyChanged(string propertyName) {
            // Copying the delegate to a local first means a handler removed on another thread
            // between the null test and the call can't cause a null invocation.
            System.ComponentModel.PropertyChangedEventHandler propertyChanged = this.PropertyChanged;
            // With no subscribers the delegate is null, and nothing happens.
            if ((propertyChanged != null)) {
                // This passes this as the sender; handlers run synchronously on the calling
                // thread, in subscription order.
                propertyChanged(this, new System.ComponentModel.PropertyChangedEventArgs(propertyName));
            }
        }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="MultipleConnectionEditInfo", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.ConnectionManager")]
    public partial class MultipleConnectionEditInfo : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// Only an instance received from the service carries the fields of a multiple-connection
        /// edit.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="MultipleConnectionSaveParam", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.ConnectionManager")]
    public partial class MultipleConnectionSaveParam : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// MultipleConnectionSaveParam has no declared members; a new instance sends an empty
        /// element.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="Product", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.ConnectionManager")]
    public partial class Product : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// Product keeps all its fields in ExtensionData, so product details can't be read from
        /// code here.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="Proof", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.ConnectionManager")]
    public partial class Proof : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// Proof round-trips through ExtensionData only.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="ReferenceData", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Common")]
    public partial class ReferenceData : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// Each ReferenceData instance has its own ExtensionData, so extra fields round-trip per
        /// instance.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        /// <summary>
        /// The wire order here is DataType, ID, Name, the alphabetical order used when no Order is
        /// set.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int DataType { get; set; }
        
        /// <summary>
        /// ID defaults to 0 when its element is absent, so ID 0 alone does not show that an entry
        /// was sent.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ID { get; set; }
        
        /// <summary>
        /// Name becomes null when its element is missing or nil, independently of ID and DataType.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string Name { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="UploadHistorySearchParam", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.ConnectionManager")]
    public partial class UploadHistorySearchParam : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// UploadHistorySearchParam sends criteria only through extension data.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="CommissionProductResult", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.ConnectionManager")]
    public partial class CommissionProductResult : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// Each CommissionProductResult item is opaque here.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="ConnectionActivationFileConfiguration", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.ConnectionManager")]
    public partial class ConnectionActivationFileConfiguration : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// ConnectionActivationFileConfiguration items keep all their settings in extension data.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="ConnectionChanges", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.ConnectionManager")]
    public partial class ConnectionChanges : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// A ConnectionChanges item has no fields that code can read directly.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="ConnectionComponentProduct", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.ConnectionManager")]
    public partial class ConnectionComponentProduct : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// ConnectionComponentProduct stores its content only in ExtensionData.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="ConnectionEditInfo", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.ConnectionManager")]
    public partial class ConnectionEditInfo : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// ConnectionEditInfo must keep this exact Name and Namespace for reply items to bind.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="Connection", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.ConnectionManager")]
    public partial class Connection : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// Connection objects deserialize with all their fields held in ExtensionData.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="ConnectionSearchList", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.ConnectionManager")]
    public partial class ConnectionSearchList : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// ConnectionSearchList items are carried through without any declared members.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="ConnectionSearchResult", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.ConnectionManager")]
    public partial class ConnectionSearchResult : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// ConnectionSearchResult items are opaque, just like the list items above.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="ConnectionTrackableItem", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.ConnectionManager")]
    public partial class ConnectionTrackableItem : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// ConnectionTrackableItem keeps all its element data in ExtensionData.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="ConnectionUploadHistorySummery", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.ConnectionManager")]
    public partial class ConnectionUploadHistorySummery : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// ConnectionUploadHistorySummery items bind only under this exact contract name.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="FileImportAudit", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.ConnectionManager")]
    public partial class FileImportAudit : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// FileImportAudit rows are held whole in ExtensionData.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="FileImportExistingConnectionResult", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.ConnectionManager")]
    public partial class FileImportExistingConnectionResult : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// FileImportExistingConnectionResult items round-trip without being read.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="FileImportHistorySearchResult", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.ConnectionManager")]
    public partial class FileImportHistorySearchResult : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// FileImportHistorySearchResult is the item type of the history wrapper, and its fields
        /// live only in ExtensionData.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }
}
