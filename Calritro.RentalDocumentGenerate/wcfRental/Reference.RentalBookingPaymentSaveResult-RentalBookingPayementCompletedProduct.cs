/*
 * Carries the result of saving a rental booking payment from the rental service to this client, as
 * two serializable data contracts: a save result with payment identifiers, a completion flag and
 * an array of per-product entries, and the product entry type. The data contract serializer sets
 * each member through its public property, matching members by the contract names and namespace in
 * the attributes. Each setter stores a value only when it differs from the current one, then
 * raises PropertyChanged, so bound listeners get one notification per real change. Neither class
 * does more than store values and send change notifications.
 */
namespace Calritro.RentalDocumentGenerate.wcfRental {
    
    
    /// <remarks/>
    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [global::System.Diagnostics.DebuggerStepThroughAttribute()]
    [global::System.Runtime.Serialization.DataContractAttribute(Name="RentalBookingPaymentSaveResult", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Rental.Booking")]
    [global::System.SerializableAttribute()]
    public class RentalBookingPaymentSaveResult : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        
        /// <summary>
        /// Holds members of the service message that this contract does not declare, so they can be
        /// sent back on a later round trip; NonSerialized keeps it out of binary formatter output,
        /// and the data contract serializer reaches it through ExtensionData instead.
        /// </summary>
        [global::System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;
        
        /// <summary>
        /// OptionalField lets binary deserialization succeed when a stream lacks this field,
        /// leaving it null; the other fields marked this way behave the same, with value types left
        /// at zero or false.
        /// </summary>
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private wcfRental.RentalBookingPayementCompletedProduct[] CompletedListField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private string PaymentDateField;

        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private int PaymentIDField;

        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private string PaymentReferenceField;
        
        /// <summary>
        /// DataMember on bBookingComplete gives no explicit Name, so the wire member name comes
        /// from the property name, and renaming that property changes the contract the service must
        /// match.
        /// </summary>
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool bBookingCompleteField;
        
        /// <remarks/>
        [global::System.ComponentModel.BrowsableAttribute(false)]
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData {
            get {
                return this.extensionDataField;
            }
            set {
                this.extensionDataField = value;
            }
        }
        
        /// <remarks/>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public wcfRental.RentalBookingPayementCompletedProduct[] CompletedList {
            get {
                return this.CompletedListField;
            }
            set {
                // Arrays are compared by reference, so assigning a different array with the same
                // elements still raises the event, while changing elements of the current array
                // raises nothing.
                if ((object.ReferenceEquals(this.CompletedListField, value) != true)) {
                    this.CompletedListField = value;
                    this.RaisePropertyChanged("CompletedList");
                }
            }
        }
        
        /// <remarks/>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string PaymentDate {
            get {
                return this.PaymentDateField;
            }
            set {
                // Strings are also compared by reference, not by text, so a separately built
                // string equal to the current one still counts as a change and notifies listeners.
                if ((object.ReferenceEquals(this.PaymentDateField, value) != true)) {
                    this.PaymentDateField = value;
                    this.RaisePropertyChanged("PaymentDate");
                }
            }
        }
        
        /// <remarks/>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public int PaymentID {
            get {
                return this.PaymentIDField;
            }
            set {
                // Value types are compared by value, so setting PaymentID to 5 when it already
                // holds 5 skips both the store and the event.
                if ((this.PaymentIDField.Equals(value) != true)) {
                    this.PaymentIDField = value;
                    this.RaisePropertyChanged("PaymentID");
                }
            }
        }
        
        /// <remarks/>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string PaymentReference {
            get {
                return this.PaymentReferenceField;
            }
            set {
                if ((object.ReferenceEquals(this.PaymentReferenceField, value) != true)) {
                    this.PaymentReferenceField = value;
                    this.RaisePropertyChanged("PaymentReference");
                }
            }
        }
        
        /// <remarks/>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public bool bBookingComplete {
            get {
                return this.bBookingCompleteField;
            }
            set {
                if ((this.bBookingCompleteField.Equals(value) != true)) {
                    this.bBookingCompleteField = value;
                    this.RaisePropertyChanged("bBookingComplete");
                }
            }
        }
        
        /// <summary>
        /// Every property setter raises this after its field changes; the ExtensionData setter does
        /// not.
        /// </summary>
        public event System.ComponentModel.PropertyChangedEventHandler PropertyChanged;
        
        protected void RaisePropertyChanged(string propertyName) {
            // Copying the handler to a local first means that if a subscriber is removed on
            // another thread between the null check and the call, the code never invokes a null
            // delegate.
            System.ComponentModel.PropertyChangedEventHandler propertyChanged = this.PropertyChanged;
            if ((propertyChanged != null)) {
                propertyChanged(this, new System.ComponentModel.PropertyChangedEventArgs(propertyName));
            }
        }
    }

    /// <remarks/>
    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [global::System.Diagnostics.DebuggerStepThroughAttribute()]
    [global::System.Runtime.Serialization.DataContractAttribute(Name="RentalBookingPayementCompletedProduct", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Rental.Booking")]
    [global::System.SerializableAttribute()]
    public class RentalBookingPayementCompletedProduct : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        
        /// <summary>
        /// Same extension store as in the save result; product entries arrive inside CompletedList,
        /// and each element keeps its own unknown members.
        /// </summary>
        [global::System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;
        
        /// <summary>
        /// All three identifiers stay at zero when the service omits them, so a zero here cannot be
        /// told apart from a missing value.
        /// </summary>
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private int RentalBookingDetailIdField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private int RentalBookingIdField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private int RentalBookingProductStatusIdField;
        
        /// <remarks/>
        [global::System.ComponentModel.BrowsableAttribute(false)]
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData {
            get {
                return this.extensionDataField;
            }
            set {
                this.extensionDataField = value;
            }
        }
        
        /// <remarks/>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public int RentalBookingDetailId {
            get {
                return this.RentalBookingDetailIdField;
            }
            set {
                // Same check as the save result's int properties: an equal value leaves the field
                // and the listeners untouched.
                if ((this.RentalBookingDetailIdField.Equals(value) != true)) {
                    this.RentalBookingDetailIdField = value;
                    this.RaisePropertyChanged("RentalBookingDetailId");
                }
            }
        }
        
        /// <remarks/>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public int RentalBookingId {
            get {
                return this.RentalBookingIdField;
            }
            set {
                if ((this.RentalBookingIdField.Equals(value) != true)) {
                    this.RentalBookingIdField = value;
                    this.RaisePropertyChanged("RentalBookingId");
                }
            }
        }
        
        /// <remarks/>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public int RentalBookingProductStatusId {
            get {
                return this.RentalBookingProductStatusIdField;
            }
            set {
                if ((this.RentalBookingProductStatusIdField.Equals(value) != true)) {
                    this.RentalBookingProductStatusIdField = value;
                    this.RaisePropertyChanged("RentalBookingProductStatusId");
                }
            }
        }
        
        public event System.ComponentModel.PropertyChangedEventHandler PropertyChanged;
        
        protected void RaisePropertyChanged(string propertyName) {
            // Mirrors the save result's helper: it is protected, so only this class or a subclass
            // can raise notifications, and with no subscribers it does nothing.
            System.ComponentModel.PropertyChangedEventHandler propertyChanged = this.PropertyChanged;
            if ((propertyChanged != null)) {
                propertyChanged(this, new System.ComponentModel.PropertyChangedEventArgs(propertyName));
            }
        }
    }
}
