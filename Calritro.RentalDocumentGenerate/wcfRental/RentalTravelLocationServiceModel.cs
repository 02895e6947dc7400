/*
 * Carries one travel location of a rental booking across a WCF data contract: a location name, two
 * ids, a from/to date range and an array of booked products. The data contract serializer reads
 * and writes the private fields through the DataMember properties. Each setter stores a value only
 * when it differs from the current one, then raises PropertyChanged with the property's name, so
 * bound listeners hear only real changes. Members the receiving side does not know are kept in
 * ExtensionData and written back on re-serialization, so a round trip does not drop them.
 */
namespace Calritro.RentalDocumentGenerate.wcfRental {
    [global::System.Serializable()]
    [global::System.Diagnostics.DebuggerStepThroughAttribute()]
    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [global::System.Runtime.Serialization.DataContractAttribute(Name="RentalTravelLocationServiceModel", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Rental.Booking")]
    public class RentalTravelLocationServiceModel : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        /// <summary>
        /// Skipped by [Serializable]-style formatters; the data contract serializer fills it
        /// through IExtensibleDataObject instead.
        /// </summary>
        [global::System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;
        
        /// <summary>
        /// Lets a [Serializable]-style stream without this field still deserialize; the date then
        /// stays default(DateTime), which is DateTime.MinValue.
        /// </summary>
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.DateTime FromDateField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private string LocationNameField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private int RentalBookingTravelDetailIdField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private int RentalTravelLocationIdField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.DateTime ToDateField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private RentalBookingProductServiceModel[] TravelProductsField;

        [global::System.ComponentModel.BrowsableAttribute(false)]
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData {
            get {
                return this.extensionDataField;
            }
            set {
                this.extensionDataField = value;
            }
        }
        
        /// <summary>
        /// With no Name given, the contract element takes the property name, so renaming the
        /// property changes the wire format.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime FromDate {
            get {
                return this.FromDateField;
            }
            set {
                // DateTime.Equals compares ticks only and ignores Kind, so assigning the same
                // instant with a different Kind neither stores it nor notifies.
                if ((this.FromDateField.Equals(value) != true)) {
                    this.FromDateField = value;
                    this.RaisePropertyChanged("FromDate");
                }
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string LocationName {
            get {
                return this.LocationNameField;
            }
            set {
                // Strings are compared by reference, so a different instance with the same text is
                // stored and still raises a notification, while null over null raises nothing.
                if ((object.ReferenceEquals(this.LocationNameField, value) != true)) {
                    this.LocationNameField = value;
                    this.RaisePropertyChanged("LocationName");
                }
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public int RentalBookingTravelDetailId {
            get {
                return this.RentalBookingTravelDetailIdField;
            }
            set {
                if ((this.RentalBookingTravelDetailIdField.Equals(value) != true)) {
                    this.RentalBookingTravelDetailIdField = value;
                    this.RaisePropertyChanged("RentalBookingTravelDetailId");
                }
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public int RentalTravelLocationId {
            get {
                return this.RentalTravelLocationIdField;
            }
            set {
                if ((this.RentalTravelLocationIdField.Equals(value) != true)) {
                    this.RentalTravelLocationIdField = value;
                    this.RaisePropertyChanged("RentalTravelLocationId");
                }
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime ToDate {
            get {
                return this.ToDateField;
            }
            set {
                if ((this.ToDateField.Equals(value) != true)) {
                    this.ToDateField = value;
                    this.RaisePropertyChanged("ToDate");
                }
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public RentalBookingProductServiceModel[] TravelProducts {
            get {
                return this.TravelProductsField;
            }
            set {
                // Only replacing the whole array counts as a change; editing its elements in place
                // raises no notification.
                if ((object.ReferenceEquals(this.TravelProductsField, value) != true)) {
                    this.TravelProductsField = value;
                    this.RaisePropertyChanged("TravelProducts");
                }
            }
        }
        
        public event global::System.ComponentModel.PropertyChangedEventHandler PropertyChanged;
        
        /// <summary>
        /// Protected so that derived classes can raise notifications for their own properties.
        /// </summary>
        protected void RaisePropertyChanged(string propertyName) {
            // Copying the delegate to a local first keeps a handler removed on another thread
            // between the null check and the call from causing a NullReferenceException.
            global::System.ComponentModel.PropertyChangedEventHandler propertyChanged = this.PropertyChanged;
            if ((propertyChanged != null)) {
                propertyChanged(this, new global::System.ComponentModel.PropertyChangedEventArgs(propertyName));
            }
        }
    }
}
