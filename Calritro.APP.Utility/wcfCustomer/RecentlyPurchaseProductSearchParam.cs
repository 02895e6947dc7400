/*
 * Holds the three integer criteria of a recently-purchased-products search as a data contract,
 * serialized under the contract name and namespace given above. Each setter stores only a changed
 * value and then raises PropertyChanged with the property's name, while members the serializer
 * does not recognise are kept in ExtensionData so they survive a round trip.
 */
namespace Calritro.APP.Utility.wcfCustomer {
    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [global::System.SerializableAttribute()]
    [global::System.Runtime.Serialization.DataContractAttribute(Name="RecentlyPurchaseProductSearchParam", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.SearchParams" +
        "")]
    [global::System.Diagnostics.DebuggerStepThroughAttribute()]
    public class RecentlyPurchaseProductSearchParam : object, global::System.Runtime.Serialization.IExtensibleDataObject, global::System.ComponentModel.INotifyPropertyChanged {
        
        /// <summary>
        /// NonSerialized leaves this field out of binary serialization, and the data contract
        /// serializer reaches it through ExtensionData instead.
        /// </summary>
        [global::System.NonSerializedAttribute()]
        private global::System.Runtime.Serialization.ExtensionDataObject extensionDataField;
        
        /// <summary>
        /// OptionalField lets a binary stream that lacks this field still deserialize, leaving the
        /// value at 0.
        /// </summary>
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ApplicationIDField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private int CustomerIDField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ResultsCountField;
        
        /// <summary>
        /// Browsable(false) hides this bookkeeping property from designer property grids.
        /// </summary>
        [global::System.ComponentModel.BrowsableAttribute(false)]
        public global::System.Runtime.Serialization.ExtensionDataObject ExtensionData {
            get {
                return this.extensionDataField;
            }
            set {
                this.extensionDataField = value;
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public int ApplicationID {
            get {
                return this.ApplicationIDField;
            }
            set {
                // Because of the Equals check, assigning 5 over an existing 5 raises no event, so
                // listeners hear only about real changes.
                if ((this.ApplicationIDField.Equals(value) != true)) {
                    this.ApplicationIDField = value;
                    this.RaisePropertyChanged("ApplicationID");
                }
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public int CustomerID {
            get {
                return this.CustomerIDField;
            }
            set {
                if ((this.CustomerIDField.Equals(value) != true)) {
                    this.CustomerIDField = value;
                    this.RaisePropertyChanged("CustomerID");
                }
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public int ResultsCount {
            get {
                return this.ResultsCountField;
            }
            set {
                // No range check is made here, so 0 or a negative count is stored and sent
                // unchanged.
                if ((this.ResultsCountField.Equals(value) != true)) {
                    this.ResultsCountField = value;
                    this.RaisePropertyChanged("ResultsCount");
                }
            }
        }
        
        public event global::System.ComponentModel.PropertyChangedEventHandler PropertyChanged;
        
        protected void RaisePropertyChanged(string propertyName) {
            // The handler is copied to a local before the null test, so a subscriber removed
            // between the test and the call cannot cause a null invocation.
            global::System.ComponentModel.PropertyChangedEventHandler propertyChanged = this.PropertyChanged;
            if ((propertyChanged != null)) {
                propertyChanged(this, new global::System.ComponentModel.PropertyChangedEventArgs(propertyName));
            }
        }
    }
}
