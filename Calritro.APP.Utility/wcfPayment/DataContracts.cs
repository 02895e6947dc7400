// Data contracts of the wcfPayment service reference that its client names and no file held, written from the
// service contract and the callers: members where a caller uses them, else the contract alone (unknown members
// are kept in ExtensionData). Wrapper results (BusinessObjectOutOf...) carry the service's common result shape.
namespace Calritro.APP.Utility.wcfPayment {
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="Address", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Customer")]
    public partial class Address : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="BankAccount", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Customer")]
    public partial class BankAccount : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="Contact", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Customer")]
    public partial class Contact : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="ContactCommunication", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Customer")]
    public partial class ContactCommunication : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="CustomerOpportunity", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Customer")]
    public partial class CustomerOpportunity : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="ModelBase", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    [System.Runtime.Serialization.KnownTypeAttribute(typeof(Customer))]
    public partial class ModelBase : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        /// <summary>
        /// CreatedDate and LastUpdatedDate are non-nullable DateTime, so if the service omits
        /// either element the property keeps default(DateTime), which is DateTime.MinValue, rather
        /// than becoming null.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime CreatedDate { get; set; }
        
        /// <summary>
        /// The user and type identifiers are int, while ObjectID and OwnerID below are long;
        /// assigning a long identifier to one of the int members needs an explicit cast, which
        /// truncates values outside the int range.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int CreatedUserID { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime LastUpdatedDate { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int LastUpdatedUserID { get; set; }
        
        /// <summary>
        /// ModelType and Status hold ReferenceData references that stay null whenever the service
        /// sends no element for them, so read their members only after a null check.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public ReferenceData ModelType { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public long ObjectID { get; set; }
        
        /// <summary>
        /// ObjectState is an enum value type, so an instance that is never assigned carries NONE
        /// (0) on the wire.
        /// </summary>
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
        
        public event System.ComponentModel.PropertyChangedEventHandler PropertyChanged;
        
        protected void RaisePropertyChanged(string propertyName) {
            // Copying the event delegate into a local before testing it means a handler removed on
            // another thread between the null check and the call cannot make the call throw
            // NullReferenceException.
            System.ComponentModel.PropertyChangedEventHandler propertyChanged = this.PropertyChanged;
            if ((propertyChanged != null)) {
                // Handlers receive this instance as sender and the name passed in unchanged; the
                // method does not check the name against the class's properties.
                propertyChanged(this, new System.ComponentModel.PropertyChangedEventArgs(propertyName));
            }
        }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="Proof", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Customer")]
    public partial class Proof : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="ReferenceData", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Common")]
    public partial class ReferenceData : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        /// <summary>
        /// ReferenceData members carry no Order, so they are written alphabetically (DataType, ID,
        /// Name) whatever their order in source; Name is a reference and arrives as null when the
        /// service sends nil or no element.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int DataType { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ID { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string Name { get; set; }
    }

    /// <summary>
    /// Each member carries EnumMemberAttribute with no Value, so it travels by its name (MODIFY,
    /// not 2); a cast such as (ObjectState)5 matches no member, and DataContractSerializer throws
    /// when it tries to write it.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="ObjectState", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public enum ObjectState : int {
        
        /// <summary>
        /// NONE has the value 0, the default of the enum, so it is what ModelBase.ObjectState holds
        /// until something sets it.
        /// </summary>
        [System.Runtime.Serialization.EnumMemberAttribute()]
        NONE = 0,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        NEW = 1,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        MODIFY = 2,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        DELETE = 3,
    }
}
