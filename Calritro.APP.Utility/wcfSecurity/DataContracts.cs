// Data contracts of the wcfSecurity service reference that its client names and no file held, written from the
// service contract and the callers: members where a caller uses them, else the contract alone (unknown members
// are kept in ExtensionData). Wrapper results (BusinessObjectOutOf...) carry the service's common result shape.
namespace Calritro.APP.Utility.wcfSecurity {
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="Address", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Customer")]
    public partial class Address : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// Address declares no data members, so DataContractSerializer puts every child element it
        /// reads into this property and writes them back out when the same instance is serialized
        /// again. An instance built with new has an empty ExtensionData, so it goes out as an empty
        /// element.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="Authentication", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class Authentication : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// Authentication uses the Calritro.Business.Models contract namespace, not the .Customer
        /// one that Address uses. Changing the Namespace changes the qualified element names the
        /// serializer expects, and a mismatch on read leaves every member at its default.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        /// <summary>
        /// No Order is given, so the serializer writes members alphabetically: DealerCode,
        /// Password, UserName. Reordering these properties changes nothing on the wire, but
        /// renaming one changes its element name.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string UserName { get; set; }
        
        /// <summary>
        /// IsRequired defaults to false, so a received message without this element leaves it null.
        /// Nothing in this class rejects a null or empty value before sending.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string Password { get; set; }
        
        /// <summary>
        /// DealerCode travels as a sibling element of UserName and Password inside the one
        /// Authentication element.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string DealerCode { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="BankAccount", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Customer")]
    public partial class BankAccount : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// BankAccount has no typed members, so any fields the service sends live only in
        /// ExtensionData. Reading them in code means adding data members whose names and namespace
        /// match the incoming elements.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfAuthenticationzoYDJR9s", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfAuthenticationzoYDJR9s : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// The contract Name, trailing characters included, must equal the service's name exactly,
        /// because the serializer matches on it; the CLR class name can change freely as long as
        /// the attribute stays.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        /// <summary>
        /// The members are already declared in alphabetical order, which is the order they are
        /// serialized: ActualRecordsCount, BusinessObjectList, ErrorCode, ErrorMessage, IsError,
        /// MetaData.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// An absent element leaves this null, and an empty one gives a zero-length array. Check
        /// both before indexing: BusinessObjectList[0] throws NullReferenceException on the first
        /// and IndexOutOfRangeException on the second.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Authentication[] BusinessObjectList { get; set; }
        
        /// <summary>
        /// This falls back to 0 when the element is missing, and nothing in this class ties its
        /// value to IsError.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ErrorCode { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ErrorMessage { get; set; }
        
        /// <summary>
        /// IsError falls back to false when the element is missing, so a reply without it reads as
        /// success.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsError { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string MetaData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfCustomerx2l2pLDs", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfCustomerx2l2pLDs : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// This has the same six-member shape, but the list holds the Customer contract. The
        /// ModelBase attribute lets the serializer resolve Customer where ModelBase is declared.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// The serializer builds each array element as a Customer. When Customer derives from
        /// ModelBase, the ModelBase members are read before its own.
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
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfUserLoginzoYDJR9s", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfUserLoginzoYDJR9s : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// UserLogin declares no members, so entries in this list expose their data only through
        /// ExtensionData.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public UserLogin[] BusinessObjectList { get; set; }
        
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
        /// The result comes as a bool[] rather than a single bool. A null or empty list carries no
        /// value at all, so it is not the same as a list holding false.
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
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfstring", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfstring : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// Strings inside the array may themselves be null if the service sends nil entries, in
        /// addition to the array being null or empty.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string[] BusinessObjectList { get; set; }
        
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
    [System.Runtime.Serialization.DataContractAttribute(Name="Contact", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Customer")]
    public partial class Contact : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// Contact carries no typed members; whatever the service sends for it is kept only in
        /// ExtensionData for round-tripping.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="ContactCommunication", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Customer")]
    public partial class ContactCommunication : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// As with Contact, a new ContactCommunication serializes as an empty element in the
        /// .Customer namespace.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="CustomerAuthSearchParam", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Customer")]
    public partial class CustomerAuthSearchParam : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// A search parameter with no members means a freshly built instance sends no criteria.
        /// Only an instance that was deserialized earlier, with its ExtensionData, carries field
        /// values back.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="CustomerOpportunity", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Customer")]
    public partial class CustomerOpportunity : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// CustomerOpportunity can be read and re-sent intact through ExtensionData, but none of
        /// its fields are reachable as properties.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="ModelBase", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    [System.Runtime.Serialization.KnownTypeAttribute(typeof(Customer))]
    public partial class ModelBase : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        
        /// <summary>
        /// KnownType(typeof(Customer)) lets the serializer accept a Customer wherever ModelBase is
        /// declared. It writes and reads an xsi:type attribute to tell which one the element holds.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        /// <summary>
        /// The base members are written alphabetically, CreatedDate, CreatedUserID,
        /// LastUpdatedDate, LastUpdatedUserID, ModelType, ObjectID, ObjectState, OwnerID,
        /// OwnerTypeID, Status, TypeID, and a derived contract's members follow them. A missing
        /// date element leaves DateTime.MinValue.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime CreatedDate { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int CreatedUserID { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime LastUpdatedDate { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int LastUpdatedUserID { get; set; }
        
        /// <summary>
        /// ModelType and Status are reference-typed and stay null when their elements are absent,
        /// unlike the int and long members, which fall back to 0.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public ReferenceData ModelType { get; set; }
        
        /// <summary>
        /// ObjectID and OwnerID are long while the user and type IDs are int. Copying one of them
        /// into an int needs a checked cast to catch values beyond Int32.MaxValue.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public long ObjectID { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public ObjectState ObjectState { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public long OwnerID { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int OwnerTypeID { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public ReferenceData Status { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int TypeID { get; set; }
        
        /// <summary>
        /// This event is raised through RaisePropertyChanged below; the auto-properties in this
        /// declaration do not call it.
        /// </summary>
        public event System.ComponentModel.PropertyChangedEventHandler PropertyChanged;
        
        /// <summary>
        /// This builds a PropertyChangedEventArgs carrying propertyName and passes this object as
        /// the sender.
        /// </summary>
        protected void RaisePropertyChanged(string propertyName) {
            // The delegate is copied to a local first, so a handler removed on another thread
            // between the null check and the call cannot turn the invocation into a
            // NullReferenceException.
            System.ComponentModel.PropertyChangedEventHandler propertyChanged = this.PropertyChanged;
            // With no subscribers, the method does nothing.
            if ((propertyChanged != null)) {
                propertyChanged(this, new System.ComponentModel.PropertyChangedEventArgs(propertyName));
            }
        }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="Proof", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Customer")]
    public partial class Proof : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// Proof exposes nothing through typed members; reading its content means adding matching
        /// data members to this partial class.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="UserAuthSearchParam", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Customer")]
    public partial class UserAuthSearchParam : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// Like CustomerAuthSearchParam, a new instance sends an empty element in the .Customer
        /// namespace.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="UserLogin", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Customer")]
    public partial class UserLogin : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// UserLogin is the element type of the UserLogin result list; its fields survive only in
        /// ExtensionData.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }
}
