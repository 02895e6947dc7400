/*
 * Carries one booking product document across a WCF data contract: a document name plus three
 * integer identifiers, with unknown incoming members kept in ExtensionData so they are written
 * back out on a round trip. Each property setter stores its value and raises PropertyChanged
 * through RaisePropertyChanged only when the new value differs from the stored one.
 */
namespace Calritro.RentalDocumentGenerate.wcfRental {
    /// <summary>
    /// Represents BookingProductDocumentServiceModel data structure in service interface.
    /// </summary>
    [global::System.Runtime.Serialization.DataContractAttribute(Name="BookingProductDocumentServiceModel", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Rental.Booking")]
    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [global::System.SerializableAttribute()]
    [global::System.Diagnostics.DebuggerStepThroughAttribute()]
    public class BookingProductDocumentServiceModel : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {

        /// <summary>
        /// NonSerialized keeps this out of binary serialization; under the data contract serializer
        /// it holds members the contract does not declare.
        /// </summary>
        [global::System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;

        /// <summary>
        /// OptionalField lets binary-serialized data that lacks this field still deserialize,
        /// leaving null here and 0 in the integer fields below.
        /// </summary>
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private string DocumentNameField;

        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private int RentalBookingDetailIdField;

        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private int RentalBookingProductDocumentIdField;

        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private int RentalDocumentIdField;

        /// <summary>
        /// Hidden from designers and property grids by Browsable(false); it exists to satisfy
        /// IExtensibleDataObject and is not a data member itself.
        /// </summary>
        [global::System.ComponentModel.BrowsableAttribute(false)]
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData
        {
            get
            {
                return this.extensionDataField;
            }
            set
            {
                this.extensionDataField = value;
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string DocumentName
        {
            get
            {
                return this.DocumentNameField;
            }
            set
            {
                // This is a reference comparison, not a content comparison, so assigning an equal
                // string held in a different instance still replaces the field and raises the
                // event.
                if ((object.ReferenceEquals(this.DocumentNameField, value) != true))
                {
                    this.DocumentNameField = value;
                    this.RaisePropertyChanged("DocumentName");
                }
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public int RentalBookingDetailId
        {
            get
            {
                return this.RentalBookingDetailIdField;
            }
            set
            {
                // Integer Equals compares by value, so setting 42 when the field already holds 42
                // raises no event.
                if ((this.RentalBookingDetailIdField.Equals(value) != true))
                {
                    this.RentalBookingDetailIdField = value;
                    this.RaisePropertyChanged("RentalBookingDetailId");
                }
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public int RentalBookingProductDocumentId
        {
            get
            {
                return this.RentalBookingProductDocumentIdField;
            }
            set
            {
                if ((this.RentalBookingProductDocumentIdField.Equals(value) != true))
                {
                    this.RentalBookingProductDocumentIdField = value;
                    this.RaisePropertyChanged("RentalBookingProductDocumentId");
                }
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public int RentalDocumentId
        {
            get
            {
                return this.RentalDocumentIdField;
            }
            set
            {
                if ((this.RentalDocumentIdField.Equals(value) != true))
                {
                    this.RentalDocumentIdField = value;
                    this.RaisePropertyChanged("RentalDocumentId");
                }
            }
        }
        
        /// <summary>
        /// Occurs when a property value changes.
        /// </summary>
        public event System.ComponentModel.PropertyChangedEventHandler PropertyChanged;
        
        /// <summary>
        /// Method raises the given event if it is not null
        /// </summary>
        protected void RaisePropertyChanged(string propertyName)
        {
            // Copying the delegate to a local means a handler unsubscribing on another thread
            // between the null check and the call cannot cause a null dereference.
            System.ComponentModel.PropertyChangedEventHandler propertyChanged = this.PropertyChanged;
            if ((propertyChanged != null))
            {
                // The sender is this instance and the argument carries the literal property name
                // passed by the setter, so those names must match the property names for
                // listeners.
                propertyChanged(this, new System.ComponentModel.PropertyChangedEventArgs(propertyName));
            }
        }
    }
}
