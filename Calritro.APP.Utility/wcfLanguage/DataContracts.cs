// Data contracts of the wcfLanguage service reference that its client names and no file held, written from the
// service contract and the callers: members where a caller uses them, else the contract alone (unknown members
// are kept in ExtensionData). Wrapper results (BusinessObjectOutOf...) carry the service's common result shape.
namespace Calritro.APP.Utility.wcfLanguage {
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="Authentication", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class Authentication : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// DataContractSerializer puts any element it cannot match to a declared member into this
        /// object when reading, and writes those elements back when the instance is serialized
        /// again. An Authentication that is received and then sent back therefore keeps members
        /// that this class does not declare. Setting this to null drops them.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        /// <summary>
        /// No Name or Order is given, so each member is written under its property name, and the
        /// members go out in alphabetical order: DealerCode, Password, UserName. Renaming a
        /// property changes the XML element name, and the service would no longer match it.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string UserName { get; set; }
        
        /// <summary>
        /// IsRequired is left false, so a message without this element still deserializes and
        /// leaves the property null. EmitDefaultValue stays true, so a null value is written as a
        /// nil element rather than left out.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string Password { get; set; }
        
        /// <summary>
        /// Serialized like the other two strings. All three are independent, and nothing in this
        /// class checks them against each other.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string DealerCode { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfLanguageCompileInfoS1uKbDS_S", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfLanguageCompileInfoS1uKbDS_S : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// Each result wrapper below repeats this same pass-through of unknown elements. A member
        /// the service adds to its result shape survives a read-and-resend, even though no property
        /// exposes it.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        /// <summary>
        /// This is read straight from the message and is not computed from BusinessObjectList. For
        /// example, a reply with three LanguageCompileInfo items and a count of 10 gives an array
        /// of length 3 while this property reads 10.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// If the element is absent, the serializer leaves this null rather than an empty array, so
        /// loops over it need a null check. LanguageCompileInfo declares no members, so each item's
        /// content is reachable only through that item's ExtensionData.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public LanguageCompileInfo[] BusinessObjectList { get; set; }
        
        /// <summary>
        /// An int that defaults to 0 when the element is missing. A reply that omits it looks the
        /// same as one that sends 0.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ErrorCode { get; set; }
        
        /// <summary>
        /// Null when absent. Its value is not tied to IsError or ErrorCode by anything in this
        /// class.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ErrorMessage { get; set; }
        
        /// <summary>
        /// Set only by the incoming message. Because false is also the default, a reply that leaves
        /// this out reads as no error.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsError { get; set; }
        
        /// <summary>
        /// Carried as an opaque string. The serializer does not parse it.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string MetaData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfLanguageFileS1uKbDS_S", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfLanguageFileS1uKbDS_S : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// Same wrapper shape as the compile-info result, but the list holds LanguageFile items.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// Each LanguageFile keeps its whole element content in ExtensionData, because the class
        /// declares no readable members.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public LanguageFile[] BusinessObjectList { get; set; }
        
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
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfLanguageResourceFileS1uKbDS_S", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfLanguageResourceFileS1uKbDS_S : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// Same wrapper shape, with LanguageResourceFile items in the list.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// Null when the element is absent. When present, its length comes only from the items in
        /// the message, not from ActualRecordsCount.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public LanguageResourceFile[] BusinessObjectList { get; set; }
        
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
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfLanguageTranslationS1uKbDS_S", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfLanguageTranslationS1uKbDS_S : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// Same wrapper shape, with LanguageTranslation items in the list.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// Item content stays in each item's ExtensionData. Sending these items back through a save
        /// call re-emits that content unchanged.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public LanguageTranslation[] BusinessObjectList { get; set; }
        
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
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfReferenceDataTranslationS1uKbDS_S", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfReferenceDataTranslationS1uKbDS_S : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// Same wrapper shape, with ReferenceDataTranslation items in the list.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// Null when absent, like the other lists. The items expose no members beyond
        /// ExtensionData.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public ReferenceDataTranslation[] BusinessObjectList { get; set; }
        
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
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfbase64Binary", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfbase64Binary : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// The same result shape, specialised to raw binary payloads instead of business objects.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// Each inner byte array is its own base64Binary element in the XML. A reply with two
        /// payloads therefore gives an outer array of length 2, and each entry holds the decoded
        /// bytes.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public byte[][] BusinessObjectList { get; set; }
        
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
        /// The same result shape, specialised to boolean values.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// A missing element gives null, not an empty array. An entry the message leaves empty
        /// cannot be told apart from false once deserialized.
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
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfdateTime", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfdateTime : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// The same result shape, specialised to DateTime values.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// Each value travels as xs:dateTime. A Utc value is written with a Z suffix. A Local value
        /// is written with its offset and read back converted to local time. An Unspecified value
        /// carries no zone at all, so callers comparing times across machines should keep the Kind
        /// in mind.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime[] BusinessObjectList { get; set; }
        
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
    [System.Runtime.Serialization.DataContractAttribute(Name="LanguageFile", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Common")]
    public partial class LanguageFile : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// This declares no data members, so every child element of a LanguageFile lands in
        /// ExtensionData. Callers can pass an instance along, but they cannot read its fields
        /// without adding members that match the service's names and namespace.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="LanguageResourceFile", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Common")]
    public partial class LanguageResourceFile : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// Same member-less pattern as LanguageFile. Its namespace ends in Models.Common, unlike
        /// the wrappers, and it must stay that way for the serializer to match the service's
        /// element.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="LanguageSearchParams", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Common")]
    public partial class LanguageSearchParams : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// Used as a request argument. A freshly constructed instance has nothing in ExtensionData,
        /// so it serializes as an empty element. Content only travels when it is copied over from
        /// an instance that was deserialized earlier.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="LanguageTranslation", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Common")]
    public partial class LanguageTranslation : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// Holds translation content only in ExtensionData. Its field values survive a round trip
        /// but are not visible as properties.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="LanguageTraslationSaveParams", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Common")]
    public partial class LanguageTraslationSaveParams : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// The explicit Name pins the wire name to LanguageTraslationSaveParams exactly as spelled.
        /// Renaming the class would not change what the service sees, but editing this Name string
        /// would break matching. Like LanguageSearchParams, a new instance sends an empty element.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="ReferenceDataTranslation", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Common")]
    public partial class ReferenceDataTranslation : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// Member-less like the other Common types, so all of its data rides in ExtensionData.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="LanguageCompileInfo", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Common")]
    public partial class LanguageCompileInfo : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// Same pattern: the compile-info items in the wrapper list carry their content only
        /// through this property.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }
}
