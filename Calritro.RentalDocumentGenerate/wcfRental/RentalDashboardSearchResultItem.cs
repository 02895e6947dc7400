/*
 * Represents one row of a rental dashboard search result as a data contract in the
 * Calritro.Business.Models.Rental namespace. The row carries a display name, two integer
 * identifiers, six generic string slots and a row number. The change-notification pattern matches
 * the header result type. Each setter compares against the stored value, writes only on a
 * difference, and then raises PropertyChanged by name. The event accessors update
 * PropertyChangedField atomically so subscriptions from several threads do not overwrite each
 * other. ExtensionData preserves elements the contract does not declare, so data sent by a newer
 * peer is written back rather than dropped.
 */
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Diagnostics;
using System.Runtime.Serialization;

namespace Calritro.RentalDocumentGenerate.wcfRental
{
    /// <summary>
    /// Being [Serializable] as well as a data contract, the type can also go through the binary
    /// formatter, which is why the fields carry NonSerialized and OptionalField markers.
    /// </summary>
    [System.SerializableAttribute()]
    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name = "RentalDashboardSearchResultItem", Namespace = "http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Rental")]
    public class RentalDashboardSearchResultItem : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
    {
        /// <summary>
        /// Excluded from [Serializable] formatting; only the data contract serializer fills it,
        /// through the IExtensibleDataObject interface.
        /// </summary>
        [System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;

        /// <summary>
        /// OptionalField on every data field means a [Serializable] stream missing any of them
        /// still loads, with strings left null and integers left 0.
        /// </summary>
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string ListDisNameField;

        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ListIDField;

        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string ListProperty1Field;

        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string ListProperty2Field;

        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string ListProperty3Field;

        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string ListProperty4Field;

        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string ListProperty5Field;

        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string ListProperty6Field;

        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ListTypeIDField;

        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int rowNumField;

        /// <summary>
        /// Multicast delegate behind the PropertyChanged event; null means no subscribers.
        /// </summary>
        private System.ComponentModel.PropertyChangedEventHandler PropertyChangedField;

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
        
        /// <summary>
        /// Element name defaults to the property name, so ListDisName travels exactly as spelled.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ListDisName
        {
            get
            {
                return this.ListDisNameField;
            }
            set
            {
                // Reference comparison, so setting null over null raises nothing, while an equal
                // text in a different string instance raises the event.
                if ((object.ReferenceEquals(this.ListDisNameField, value) != true))
                {
                    this.ListDisNameField = value;
                    this.RaisePropertyChanged("ListDisName");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ListID
        {
            get
            {
                return this.ListIDField;
            }
            set
            {
                // Value comparison for integers: setting 7 when 7 is already held leaves the field
                // alone and notifies no one.
                if ((this.ListIDField.Equals(value) != true))
                {
                    this.ListIDField = value;
                    this.RaisePropertyChanged("ListID");
                }
            }
        }
        
        /// <summary>
        /// ListProperty1 through ListProperty6 share the same shape: a string member whose setter
        /// raises PropertyChanged with its own name.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ListProperty1
        {
            get
            {
                return this.ListProperty1Field;
            }
            set
            {
                if ((object.ReferenceEquals(this.ListProperty1Field, value) != true))
                {
                    this.ListProperty1Field = value;
                    this.RaisePropertyChanged("ListProperty1");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ListProperty2
        {
            get
            {
                return this.ListProperty2Field;
            }
            set
            {
                if ((object.ReferenceEquals(this.ListProperty2Field, value) != true))
                {
                    this.ListProperty2Field = value;
                    this.RaisePropertyChanged("ListProperty2");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ListProperty3
        {
            get
            {
                return this.ListProperty3Field;
            }
            set
            {
                if ((object.ReferenceEquals(this.ListProperty3Field, value) != true))
                {
                    this.ListProperty3Field = value;
                    this.RaisePropertyChanged("ListProperty3");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ListProperty4
        {
            get
            {
                return this.ListProperty4Field;
            }
            set
            {
                if ((object.ReferenceEquals(this.ListProperty4Field, value) != true))
                {
                    this.ListProperty4Field = value;
                    this.RaisePropertyChanged("ListProperty4");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ListProperty5
        {
            get
            {
                return this.ListProperty5Field;
            }
            set
            {
                if ((object.ReferenceEquals(this.ListProperty5Field, value) != true))
                {
                    this.ListProperty5Field = value;
                    this.RaisePropertyChanged("ListProperty5");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ListProperty6
        {
            get
            {
                return this.ListProperty6Field;
            }
            set
            {
                if ((object.ReferenceEquals(this.ListProperty6Field, value) != true))
                {
                    this.ListProperty6Field = value;
                    this.RaisePropertyChanged("ListProperty6");
                }
            }
        }
        
        /// <summary>
        /// Stored and compared like ListID; no range is enforced, so any int including negatives is
        /// accepted.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ListTypeID
        {
            get
            {
                return this.ListTypeIDField;
            }
            set
            {
                if ((this.ListTypeIDField.Equals(value) != true))
                {
                    this.ListTypeIDField = value;
                    this.RaisePropertyChanged("ListTypeID");
                }
            }
        }
        
        /// <summary>
        /// The lower-case member name is the element name on the wire, so it must stay lower case
        /// to match the peer's contract.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int rowNum
        {
            get
            {
                return this.rowNumField;
            }
            set
            {
                if ((this.rowNumField.Equals(value) != true))
                {
                    this.rowNumField = value;
                    this.RaisePropertyChanged("rowNum");
                }
            }
        }
        
        public event System.ComponentModel.PropertyChangedEventHandler PropertyChanged
        {
            add
            {
                // Compare-and-swap loop: the combined delegate replaces the field only if no other
                // thread changed it since it was read. On a race, the value returned by
                // CompareExchange becomes the new snapshot and the loop repeats.
                System.ComponentModel.PropertyChangedEventHandler PropertyChangedHandler = this.PropertyChangedField;
                System.ComponentModel.PropertyChangedEventHandler PropertyChangedHandler2;
                do
                {
                    PropertyChangedHandler2 = PropertyChangedHandler;
                    System.ComponentModel.PropertyChangedEventHandler PropertyChangedHandler3 = ((System.ComponentModel.PropertyChangedEventHandler)(System.Delegate.Combine(PropertyChangedHandler2, value)));
                    PropertyChangedHandler = System.Threading.Interlocked.CompareExchange(ref this.PropertyChangedField, PropertyChangedHandler3, PropertyChangedHandler2);
                }
                while ((PropertyChangedHandler != PropertyChangedHandler2));
            }
            remove
            {
                // Mirrors add using Delegate.Remove. Removing a handler that is not subscribed
                // returns the same list, so the swap succeeds without change.
                System.ComponentModel.PropertyChangedEventHandler PropertyChangedHandler = this.PropertyChangedField;
                System.ComponentModel.PropertyChangedEventHandler PropertyChangedHandler2;
                do
                {
                    PropertyChangedHandler2 = PropertyChangedHandler;
                    System.ComponentModel.PropertyChangedEventHandler PropertyChangedHandler3 = ((System.ComponentModel.PropertyChangedEventHandler)(System.Delegate.Remove(PropertyChangedHandler2, value)));
                    PropertyChangedHandler = System.Threading.Interlocked.CompareExchange(ref this.PropertyChangedField, PropertyChangedHandler3, PropertyChangedHandler2);
                }
                while ((PropertyChangedHandler != PropertyChangedHandler2));
            }
        }
        
        protected void RaisePropertyChanged(string propertyName)
        {
            // The handler is copied to a local first so a concurrent unsubscribe cannot null the
            // field between the check and the call.
            System.ComponentModel.PropertyChangedEventHandler propertyChanged = this.PropertyChangedField;
            if ((propertyChanged != null))
            {
                // Handlers run synchronously after the field is written, so any exception they
                // throw surfaces from the property setter with the new value already kept.
                propertyChanged(this, new System.ComponentModel.PropertyChangedEventArgs(propertyName));
            }
        }
    }
}
