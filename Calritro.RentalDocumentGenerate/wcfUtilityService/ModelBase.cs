/*
 * Base data contract shared by the service models. It carries audit dates and user numbers, an
 * object number and state, owner and type numbers, and two ReferenceData members. It also supplies
 * the PropertyChanged event that every derived setter raises through RaisePropertyChanged, so all
 * notifications in these models flow through one protected method. The KnownType list names the
 * thirteen types the serializer accepts where a ModelBase is declared, and a new model type sent
 * in such a slot has to be known to the serializer in the same way. ExtensionData holds members
 * this side has no property for, so they survive a read and resend.
 */
namespace Calritro.RentalDocumentGenerate.wcfUtilityService {
    
    
    /// <summary>
    /// ModelBase
    /// </summary>
    [global::System.Runtime.Serialization.DataContractAttribute(Name="ModelBase", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    [global::System.Runtime.Serialization.KnownTypeAttribute(typeof(Calritro.RentalDocumentGenerate.wcfUtilityService.ApplicationSetting))]
    [global::System.Runtime.Serialization.KnownTypeAttribute(typeof(Calritro.RentalDocumentGenerate.wcfUtilityService.Address))]
    [global::System.Runtime.Serialization.KnownTypeAttribute(typeof(Calritro.RentalDocumentGenerate.wcfUtilityService.ImportExportTemplates))]
    [global::System.Runtime.Serialization.KnownTypeAttribute(typeof(Calritro.RentalDocumentGenerate.wcfUtilityService.UserRight))]
    [global::System.Runtime.Serialization.KnownTypeAttribute(typeof(Calritro.RentalDocumentGenerate.wcfUtilityService.ImageSlider))]
    [global::System.Runtime.Serialization.KnownTypeAttribute(typeof(Calritro.RentalDocumentGenerate.wcfUtilityService.SystemSetting))]
    [global::System.Runtime.Serialization.KnownTypeAttribute(typeof(Calritro.RentalDocumentGenerate.wcfUtilityService.Company))]
    [global::System.Runtime.Serialization.KnownTypeAttribute(typeof(Calritro.RentalDocumentGenerate.wcfUtilityService.Language))]
    [global::System.Runtime.Serialization.KnownTypeAttribute(typeof(Calritro.RentalDocumentGenerate.wcfUtilityService.LicenseControl))]
    [global::System.Runtime.Serialization.KnownTypeAttribute(typeof(Calritro.RentalDocumentGenerate.wcfUtilityService.Network))]
    [global::System.Runtime.Serialization.KnownTypeAttribute(typeof(Calritro.RentalDocumentGenerate.wcfUtilityService.ConnectionDuration))]
    [global::System.Runtime.Serialization.KnownTypeAttribute(typeof(Calritro.RentalDocumentGenerate.wcfUtilityService.Site))]
    [global::System.Runtime.Serialization.KnownTypeAttribute(typeof(Calritro.RentalDocumentGenerate.wcfUtilityService.Channel))]
    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [global::System.SerializableAttribute()]
    [global::System.Diagnostics.DebuggerStepThroughAttribute()]
    public class ModelBase : object, global::System.Runtime.Serialization.IExtensibleDataObject, global::System.ComponentModel.INotifyPropertyChanged {
        
        // NonSerialized keeps the extension data out of the Serializable formatter. It is filled
        // only by the data contract serializer, which stores members it found on the wire but has
        // no property for, then writes them back out when this object is serialized again.
        [global::System.NonSerializedAttribute()]
        private global::System.Runtime.Serialization.ExtensionDataObject extensionDataField;
        
        // Members left out of a message keep their defaults: DateTime.MinValue for dates, zero for
        // numbers and null for ReferenceData.
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.DateTime CreatedDateField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private int CreatedUserIDField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.DateTime LastUpdatedDateField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private int LastUpdatedUserIDField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private Calritro.RentalDocumentGenerate.wcfUtilityService.ReferenceData ModelTypeField;
        
        // ObjectID and OwnerID are long while the user numbers are int, so a value above the int
        // range fits here but not in CreatedUserID or LastUpdatedUserID.
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private long ObjectIDField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private Calritro.RentalDocumentGenerate.wcfUtilityService.ObjectState ObjectStateField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private long OwnerIDField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private int OwnerTypeIDField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private Calritro.RentalDocumentGenerate.wcfUtilityService.ReferenceData StatusField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private int TypeIDField;
        
        // Browsable(false) hides this member from property grids. It carries no DataMember because
        // the serializer reaches it through IExtensibleDataObject.
        [global::System.ComponentModel.BrowsableAttribute(false)]
        public global::System.Runtime.Serialization.ExtensionDataObject ExtensionData {
            get {
                return this.extensionDataField;
            }
            set {
                // Assigned directly, with no change check and no PropertyChanged, unlike every
                // other property here.
                this.extensionDataField = value;
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime CreatedDate {
            get {
                return this.CreatedDateField;
            }
            set {
                // DateTime.Equals compares ticks only and ignores Kind. For example, if 10:00
                // Local is held and 10:00 Utc is assigned, Equals is true, nothing is stored, no
                // event fires, and the field keeps Kind Local.
                if ((this.CreatedDateField.Equals(value) != true)) {
                    this.CreatedDateField = value;
                    this.RaisePropertyChanged("CreatedDate");
                }
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public int CreatedUserID {
            get {
                return this.CreatedUserIDField;
            }
            set {
                if ((this.CreatedUserIDField.Equals(value) != true)) {
                    this.CreatedUserIDField = value;
                    this.RaisePropertyChanged("CreatedUserID");
                }
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime LastUpdatedDate {
            get {
                return this.LastUpdatedDateField;
            }
            set {
                if ((this.LastUpdatedDateField.Equals(value) != true)) {
                    this.LastUpdatedDateField = value;
                    this.RaisePropertyChanged("LastUpdatedDate");
                }
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public int LastUpdatedUserID {
            get {
                return this.LastUpdatedUserIDField;
            }
            set {
                if ((this.LastUpdatedUserIDField.Equals(value) != true)) {
                    this.LastUpdatedUserIDField = value;
                    this.RaisePropertyChanged("LastUpdatedUserID");
                }
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public Calritro.RentalDocumentGenerate.wcfUtilityService.ReferenceData ModelType {
            get {
                return this.ModelTypeField;
            }
            set {
                // ModelType and Status hold ReferenceData by reference, so changing a member of
                // the held object raises nothing here. Only assigning another instance or null
                // notifies.
                if ((object.ReferenceEquals(this.ModelTypeField, value) != true)) {
                    this.ModelTypeField = value;
                    this.RaisePropertyChanged("ModelType");
                }
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public long ObjectID {
            get {
                return this.ObjectIDField;
            }
            set {
                if ((this.ObjectIDField.Equals(value) != true)) {
                    this.ObjectIDField = value;
                    this.RaisePropertyChanged("ObjectID");
                }
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public Calritro.RentalDocumentGenerate.wcfUtilityService.ObjectState ObjectState {
            get {
                return this.ObjectStateField;
            }
            set {
                // ObjectState is compared with Equals like the numeric members, so reassigning the
                // same state does nothing.
                if ((this.ObjectStateField.Equals(value) != true)) {
                    this.ObjectStateField = value;
                    this.RaisePropertyChanged("ObjectState");
                }
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public long OwnerID {
            get {
                return this.OwnerIDField;
            }
            set {
                if ((this.OwnerIDField.Equals(value) != true)) {
                    this.OwnerIDField = value;
                    this.RaisePropertyChanged("OwnerID");
                }
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public int OwnerTypeID {
            get {
                return this.OwnerTypeIDField;
            }
            set {
                if ((this.OwnerTypeIDField.Equals(value) != true)) {
                    this.OwnerTypeIDField = value;
                    this.RaisePropertyChanged("OwnerTypeID");
                }
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public Calritro.RentalDocumentGenerate.wcfUtilityService.ReferenceData Status {
            get {
                return this.StatusField;
            }
            set {
                if ((object.ReferenceEquals(this.StatusField, value) != true)) {
                    this.StatusField = value;
                    this.RaisePropertyChanged("Status");
                }
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public int TypeID {
            get {
                return this.TypeIDField;
            }
            set {
                if ((this.TypeIDField.Equals(value) != true)) {
                    this.TypeIDField = value;
                    this.RaisePropertyChanged("TypeID");
                }
            }
        }
        
        // Every derived setter raises this after storing its new value, so a handler that reads
        // the property sees the updated value.
        public event global::System.ComponentModel.PropertyChangedEventHandler PropertyChanged;
        
        // Protected so only this class and its subclasses raise the event. The name passed must
        // match a property name exactly for listeners that filter by name to pick it up.
        protected void RaisePropertyChanged(string propertyName) {
            // Copying the delegate into a local first means a handler removed on another thread
            // between the null check and the call cannot cause a null invocation.
            global::System.ComponentModel.PropertyChangedEventHandler propertyChanged = this.PropertyChanged;
            if ((propertyChanged != null)) {
                // A new PropertyChangedEventArgs is built per call, and handlers run synchronously
                // on the calling thread in the order they subscribed.
                propertyChanged(this, new global::System.ComponentModel.PropertyChangedEventArgs(propertyName));
            }
        }
    }
}
