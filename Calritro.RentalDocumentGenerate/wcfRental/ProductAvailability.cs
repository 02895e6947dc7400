#pragma warning disable 1591

namespace Calritro.RentalDocumentGenerate.wcfRental {
    /// <remarks/>
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="ProductAvailability", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Rental")]
    [System.SerializableAttribute()]
    public class ProductAvailability : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        
        [System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int AllocatedCountField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Calritro.RentalDocumentGenerate.wcfRental.AvailbleProduct[] AnyTypOfProductListField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int AvailbilityCountField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int AvilbleDetailCountField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int OverDueCountField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Calritro.RentalDocumentGenerate.wcfRental.AvailbleProduct[] ProductAllocatedListField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Calritro.RentalDocumentGenerate.wcfRental.AvailbleProduct[] ProductAvailbilityListField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string ProductCodeField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string ProductNameField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Calritro.RentalDocumentGenerate.wcfRental.AvailbleProduct[] ProductOverDueListField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Calritro.RentalDocumentGenerate.wcfRental.AvailbleProduct[] ProductsReturnDueListField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ReturndueCountField;

        /// <remarks/>
        [System.ComponentModel.Browsable(false)]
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
        public int AllocatedCount {
            get {
                return this.AllocatedCountField;
            }
            set {
                if ((this.AllocatedCountField.Equals(value) != true)) {
                    this.AllocatedCountField = value;
                    this.RaisePropertyChanged("AllocatedCount");
                }
            }
        }

        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Calritro.RentalDocumentGenerate.wcfRental.AvailbleProduct[] AnyTypOfProductList {
            get {
                return this.AnyTypOfProductListField;
            }
            set {
                if ((object.ReferenceEquals(this.AnyTypOfProductListField, value) != true)) {
                    this.AnyTypOfProductListField = value;
                    this.RaisePropertyChanged("AnyTypOfProductList");
                }
            }
        }

        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int AvailbilityCount {
            get {
                return this.AvailbilityCountField;
            }
            set {
                if ((this.AvailbilityCountField.Equals(value) != true)) {
                    this.AvailbilityCountField = value;
                    this.RaisePropertyChanged("AvailbilityCount");
                }
            }
        }

        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int AvilbleDetailCount {
            get {
                return this.AvilbleDetailCountField;
            }
            set {
                if ((this.AvilbleDetailCountField.Equals(value) != true)) {
                    this.AvilbleDetailCountField = value;
                    this.RaisePropertyChanged("AvilbleDetailCount");
                }
            }
        }

        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int OverDueCount {
            get {
                return this.OverDueCountField;
            }
            set {
                if ((this.OverDueCountField.Equals(value) != true)) {
                    this.OverDueCountField = value;
                    this.RaisePropertyChanged("OverDueCount");
                }
            }
        }

        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Calritro.RentalDocumentGenerate.wcfRental.AvailbleProduct[] ProductAllocatedList {
            get {
                return this.ProductAllocatedListField;
            }
            set {
                if ((object.ReferenceEquals(this.ProductAllocatedListField, value) != true)) {
                    this.ProductAllocatedListField = value;
                    this.RaisePropertyChanged("ProductAllocatedList");
                }
            }
        }

        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Calritro.RentalDocumentGenerate.wcfRental.AvailbleProduct[] ProductAvailbilityList {
            get {
                return this.ProductAvailbilityListField;
            }
            set {
                if ((object.ReferenceEquals(this.ProductAvailbilityListField, value) != true)) {
                    this.ProductAvailbilityListField = value;
                    this.RaisePropertyChanged("ProductAvailbilityList");
                }
            }
        }

        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ProductCode {
            get {
                return this.ProductCodeField;
            }
            set {
                if ((object.ReferenceEquals(this.ProductCodeField, value) != true)) {
                    this.ProductCodeField = value;
                    this.RaisePropertyChanged("ProductCode");
                }
            }
        }

        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ProductName {
            get {
                return this.ProductNameField;
            }
            set {
                if ((object.ReferenceEquals(this.ProductNameField, value) != true)) {
                    this.ProductNameField = value;
                    this.RaisePropertyChanged("ProductName");
                }
            }
        }

        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Calritro.RentalDocumentGenerate.wcfRental.AvailbleProduct[] ProductOverDueList {
            get {
                return this.ProductOverDueListField;
            }
            set {
                if ((object.ReferenceEquals(this.ProductOverDueListField, value) != true)) {
                    this.ProductOverDueListField = value;
                    this.RaisePropertyChanged("ProductOverDueList");
                }
            }
        }

        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Calritro.RentalDocumentGenerate.wcfRental.AvailbleProduct[] ProductsReturnDueList {
            get {
                return this.ProductsReturnDueListField;
            }
            set {
                if ((object.ReferenceEquals(this.ProductsReturnDueListField, value) != true)) {
                    this.ProductsReturnDueListField = value;
                    this.RaisePropertyChanged("ProductsReturnDueList");
                }
            }
        }

        /// <remarks/>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ReturndueCount {
            get {
                return this.ReturndueCountField;
            }
            set {
                if ((this.ReturndueCountField.Equals(value) != true)) {
                    this.ReturndueCountField = value;
                    this.RaisePropertyChanged("ReturndueCount");
                }
            }
        }
        
        public event System.ComponentModel.PropertyChangedEventHandler PropertyChanged;
        
        protected void RaisePropertyChanged(string propertyName) {
            System.ComponentModel.PropertyChangedEventHandler propertyChanged = this.PropertyChanged;
            if ((propertyChanged != null)) {
                propertyChanged(this, new System.ComponentModel.PropertyChangedEventArgs(propertyName));
            }
        }
    }
}

#pragma warning restore 1591
