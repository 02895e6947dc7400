namespace Calritro.RentalDocumentGenerate.wcfRental {
    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="CommonSerchParam", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Rental")]
    [System.Runtime.Serialization.KnownTypeAttribute(typeof(Calritro.RentalDocumentGenerate.wcfRental.RentalProductPaRam))]
    [System.Runtime.Serialization.KnownTypeAttribute(typeof(Calritro.RentalDocumentGenerate.wcfRental.RentalListPaRam))]
    [System.Runtime.Serialization.KnownTypeAttribute(typeof(Calritro.RentalDocumentGenerate.wcfRental.RentalSetupParam))]
    [System.SerializableAttribute()]
    public class CommonSerchParam : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        
        [System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool IsAdvnceSearchField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool IsAscendingField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool IsTotcountField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int OrderTypeIdField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int PageIndexField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int PageSizeField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string SearchTextField;

        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool bIsAscendingField;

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
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsAdvnceSearch {
            get {
                return this.IsAdvnceSearchField;
            }
            set {
                if ((this.IsAdvnceSearchField.Equals(value) != true)) {
                    this.IsAdvnceSearchField = value;
                    this.RaisePropertyChanged("IsAdvnceSearch");
                }
            }
        }
        
        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsAscending {
            get {
                return this.IsAscendingField;
            }
            set {
                if ((this.IsAscendingField.Equals(value) != true)) {
                    this.IsAscendingField = value;
                    this.RaisePropertyChanged("IsAscending");
                }
            }
        }
        
        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsTotcount {
            get {
                return this.IsTotcountField;
            }
            set {
                if ((this.IsTotcountField.Equals(value) != true)) {
                    this.IsTotcountField = value;
                    this.RaisePropertyChanged("IsTotcount");
                }
            }
        }
        
        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int OrderTypeId {
            get {
                return this.OrderTypeIdField;
            }
            set {
                if ((this.OrderTypeIdField.Equals(value) != true)) {
                    this.OrderTypeIdField = value;
                    this.RaisePropertyChanged("OrderTypeId");
                }
            }
        }
        
        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int PageIndex {
            get {
                return this.PageIndexField;
            }
            set {
                if ((this.PageIndexField.Equals(value) != true)) {
                    this.PageIndexField = value;
                    this.RaisePropertyChanged("PageIndex");
                }
            }
        }
        
        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int PageSize {
            get {
                return this.PageSizeField;
            }
            set {
                if ((this.PageSizeField.Equals(value) != true)) {
                    this.PageSizeField = value;
                    this.RaisePropertyChanged("PageSize");
                }
            }
        }
        
        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string SearchText {
            get {
                return this.SearchTextField;
            }
            set {
                if ((object.ReferenceEquals(this.SearchTextField, value) != true)) {
                    this.SearchTextField = value;
                    this.RaisePropertyChanged("SearchText");
                }
            }
        }
        
        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool bIsAscending {
            get {
                return this.bIsAscendingField;
            }
            set {
                if ((this.bIsAscendingField.Equals(value) != true)) {
                    this.bIsAscendingField = value;
                    this.RaisePropertyChanged("bIsAscending");
                }
            }
        }
        
        /// <remarks/>
        public event System.ComponentModel.PropertyChangedEventHandler PropertyChanged;
        
        protected void RaisePropertyChanged(string propertyName) {
            System.ComponentModel.PropertyChangedEventHandler propertyChanged = this.PropertyChanged;
            if ((propertyChanged != null)) {
                propertyChanged(this, new System.ComponentModel.PropertyChangedEventArgs(propertyName));
            }
        }
    }
}
