/*
 * Carries one search response for the rental dashboard header. It holds an array of
 * RentalDashboardHeaderSearchResult items, an integer record count, error details (flag, code and
 * message) and a free-form metadata string, all exchanged through DataContractSerializer under the
 * Calritro.Business.Models namespace. Every data member setter stores a new value only when it
 * differs from the current one, then calls RaisePropertyChanged. RaisePropertyChanged invokes the
 * delegate held in PropertyChangedField, which the event's add and remove accessors update with
 * lock-free compare-and-swap loops. ExtensionData keeps any unknown elements read during
 * deserialization so they survive a round trip.
 */
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Diagnostics;
using System.Runtime.Serialization;

namespace Calritro.RentalDocumentGenerate.wcfRental
{
    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name = "BusinessObjectOutOfRentalDashboardHeaderSearchResultN4ogI4lK", Namespace = "http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public class BusinessObjectOutOfRentalDashboardHeaderSearchResultN4ogI4lK : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
    {
        
        /// <summary>
        /// Marked NonSerialized so the [Serializable] formatter skips it; the data contract
        /// serializer reaches it through IExtensibleDataObject instead.
        /// </summary>
        [System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;
        
        /// <summary>
        /// OptionalField lets [Serializable] deserialization of a stream lacking this field
        /// succeed, leaving the default of 0.
        /// </summary>
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ActualRecordsCountField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private RentalDashboardHeaderSearchResult[] BusinessObjectListField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ErrorCodeField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string ErrorMessageField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool IsErrorField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string MetaDataField;
        
        /// <summary>
        /// Backing delegate for PropertyChanged; it stays null until the first handler subscribes
        /// and returns to null once all are removed.
        /// </summary>
        private System.ComponentModel.PropertyChangedEventHandler PropertyChangedField;
        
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
        /// With no Name given, the element name on the wire is the property name, so renaming the
        /// property changes the contract.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount {
            get {
                return this.ActualRecordsCountField;
            }
            set {
                // Value comparison: assigning the value already held, for example 25 over 25,
                // stores nothing and raises no event.
                if ((this.ActualRecordsCountField.Equals(value) != true)) {
                    this.ActualRecordsCountField = value;
                    this.RaisePropertyChanged("ActualRecordsCount");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public RentalDashboardHeaderSearchResult[] BusinessObjectList {
            get {
                return this.BusinessObjectListField;
            }
            set {
                // Reference comparison: a new array with identical contents still raises the
                // event, while changing elements inside the current array raises nothing.
                if ((object.ReferenceEquals(this.BusinessObjectListField, value) != true)) {
                    this.BusinessObjectListField = value;
                    this.RaisePropertyChanged("BusinessObjectList");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ErrorCode {
            get {
                return this.ErrorCodeField;
            }
            set {
                if ((this.ErrorCodeField.Equals(value) != true)) {
                    this.ErrorCodeField = value;
                    this.RaisePropertyChanged("ErrorCode");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ErrorMessage {
            get {
                return this.ErrorMessageField;
            }
            set {
                // Strings are compared by reference here, so an equal string held in a different
                // instance still counts as a change and raises the event.
                if ((object.ReferenceEquals(this.ErrorMessageField, value) != true)) {
                    this.ErrorMessageField = value;
                    this.RaisePropertyChanged("ErrorMessage");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsError {
            get {
                return this.IsErrorField;
            }
            set {
                if ((this.IsErrorField.Equals(value) != true)) {
                    this.IsErrorField = value;
                    this.RaisePropertyChanged("IsError");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string MetaData {
            get {
                return this.MetaDataField;
            }
            set {
                if ((object.ReferenceEquals(this.MetaDataField, value) != true)) {
                    this.MetaDataField = value;
                    this.RaisePropertyChanged("MetaData");
                }
            }
        }
        
        public event System.ComponentModel.PropertyChangedEventHandler PropertyChanged {
            add {
                // Optimistic loop: combine the handler with the snapshot, then install the result
                // only if the field still equals that snapshot. Otherwise CompareExchange returns
                // the newer value and the loop retries, so a concurrent subscriber is not lost.
                System.ComponentModel.PropertyChangedEventHandler PropertyChangedHandler = this.PropertyChangedField;
                System.ComponentModel.PropertyChangedEventHandler PropertyChangedHandler2;
                do {
                    PropertyChangedHandler2 = PropertyChangedHandler;
                    System.ComponentModel.PropertyChangedEventHandler PropertyChangedHandler3 = ((System.ComponentModel.PropertyChangedEventHandler)(System.Delegate.Combine(PropertyChangedHandler2, value)));
                    PropertyChangedHandler = System.Threading.Interlocked.CompareExchange(ref this.PropertyChangedField, PropertyChangedHandler3, PropertyChangedHandler2);
                }
                while ((PropertyChangedHandler != PropertyChangedHandler2));
            }
            remove {
                // Same retry pattern as add. Delegate.Remove returns the list unchanged when the
                // handler was never subscribed, so that case just writes back the same value.
                System.ComponentModel.PropertyChangedEventHandler PropertyChangedHandler = this.PropertyChangedField;
                System.ComponentModel.PropertyChangedEventHandler PropertyChangedHandler2;
                do {
                    PropertyChangedHandler2 = PropertyChangedHandler;
                    System.ComponentModel.PropertyChangedEventHandler PropertyChangedHandler3 = ((System.ComponentModel.PropertyChangedEventHandler)(System.Delegate.Remove(PropertyChangedHandler2, value)));
                    PropertyChangedHandler = System.Threading.Interlocked.CompareExchange(ref this.PropertyChangedField, PropertyChangedHandler3, PropertyChangedHandler2);
                }
                while ((PropertyChangedHandler != PropertyChangedHandler2));
            }
        }
        
        protected void RaisePropertyChanged(string propertyName) {
            // Reading the field once into a local means an unsubscribe on another thread between
            // the null check and the call cannot cause a null invocation.
            System.ComponentModel.PropertyChangedEventHandler propertyChanged = this.PropertyChangedField;
            if ((propertyChanged != null)) {
                // Handlers run synchronously on the setter's thread after the field is already
                // updated, so an exception from a handler escapes the setter with the new value
                // kept.
                propertyChanged(this, new System.ComponentModel.PropertyChangedEventArgs(propertyName));
            }
        }
    }
}
