namespace Calritro.RentalDocumentGenerate.wcfRental {
    using System.Runtime.Serialization;
    using System;
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Serializable()]
    [System.Runtime.Serialization.DataContractAttribute(Name="RentalProductSaveParamBM", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Rental")]
    public class RentalProductSaveParamBM : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        
        [System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ApplicationProductIdField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int DIDTypeField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string DIDValueField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int DataTypeField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string DataValueField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string DeletedIDsField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private decimal DepositAmountField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int EmployeeIdField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int IDDTypeField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string IDDValueField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private byte[] LastUpdatedField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int MinutesTypeField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string MinutesValueField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int PriceRuleSelectOptionIdField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Calritro.RentalDocumentGenerate.wcfRental.RentalProductPriceRuleBM[] PriceRulesField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int RentalTravelLocationIdField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private decimal ReplacementChargeField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int TextTypeField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string TextValueField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool bAvailableForRentField;
        
        [global::System.ComponentModel.BrowsableAttribute(false)]
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData {
            get {
                return this.extensionDataField;
            }
            set {
                this.extensionDataField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ApplicationProductId {
            get {
                return this.ApplicationProductIdField;
            }
            set {
                if ((this.ApplicationProductIdField.Equals(value) != true)) {
                    this.ApplicationProductIdField = value;
                    this.RaisePropertyChanged("ApplicationProductId");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int DIDType {
            get {
                return this.DIDTypeField;
            }
            set {
                if ((this.DIDTypeField.Equals(value) != true)) {
                    this.DIDTypeField = value;
                    this.RaisePropertyChanged("DIDType");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string DIDValue {
            get {
                return this.DIDValueField;
            }
            set {
                if ((object.ReferenceEquals(this.DIDValueField, value) != true)) {
                    this.DIDValueField = value;
                    this.RaisePropertyChanged("DIDValue");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int DataType {
            get {
                return this.DataTypeField;
            }
            set {
                if ((this.DataTypeField.Equals(value) != true)) {
                    this.DataTypeField = value;
                    this.RaisePropertyChanged("DataType");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string DataValue {
            get {
                return this.DataValueField;
            }
            set {
                if ((object.ReferenceEquals(this.DataValueField, value) != true)) {
                    this.DataValueField = value;
                    this.RaisePropertyChanged("DataValue");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string DeletedIDs {
            get {
                return this.DeletedIDsField;
            }
            set {
                if ((object.ReferenceEquals(this.DeletedIDsField, value) != true)) {
                    this.DeletedIDsField = value;
                    this.RaisePropertyChanged("DeletedIDs");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public decimal DepositAmount {
            get {
                return this.DepositAmountField;
            }
            set {
                if ((this.DepositAmountField.Equals(value) != true)) {
                    this.DepositAmountField = value;
                    this.RaisePropertyChanged("DepositAmount");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int EmployeeId {
            get {
                return this.EmployeeIdField;
            }
            set {
                if ((this.EmployeeIdField.Equals(value) != true)) {
                    this.EmployeeIdField = value;
                    this.RaisePropertyChanged("EmployeeId");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int IDDType {
            get {
                return this.IDDTypeField;
            }
            set {
                if ((this.IDDTypeField.Equals(value) != true)) {
                    this.IDDTypeField = value;
                    this.RaisePropertyChanged("IDDType");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string IDDValue {
            get {
                return this.IDDValueField;
            }
            set {
                if ((object.ReferenceEquals(this.IDDValueField, value) != true)) {
                    this.IDDValueField = value;
                    this.RaisePropertyChanged("IDDValue");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public byte[] LastUpdated {
            get {
                return this.LastUpdatedField;
            }
            set {
                if ((object.ReferenceEquals(this.LastUpdatedField, value) != true)) {
                    this.LastUpdatedField = value;
                    this.RaisePropertyChanged("LastUpdated");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int MinutesType {
            get {
                return this.MinutesTypeField;
            }
            set {
                if ((this.MinutesTypeField.Equals(value) != true)) {
                    this.MinutesTypeField = value;
                    this.RaisePropertyChanged("MinutesType");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string MinutesValue {
            get {
                return this.MinutesValueField;
            }
            set {
                if ((object.ReferenceEquals(this.MinutesValueField, value) != true)) {
                    this.MinutesValueField = value;
                    this.RaisePropertyChanged("MinutesValue");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int PriceRuleSelectOptionId {
            get {
                return this.PriceRuleSelectOptionIdField;
            }
            set {
                if ((this.PriceRuleSelectOptionIdField.Equals(value) != true)) {
                    this.PriceRuleSelectOptionIdField = value;
                    this.RaisePropertyChanged("PriceRuleSelectOptionId");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Calritro.RentalDocumentGenerate.wcfRental.RentalProductPriceRuleBM[] PriceRules {
            get {
                return this.PriceRulesField;
            }
            set {
                if ((object.ReferenceEquals(this.PriceRulesField, value) != true)) {
                    this.PriceRulesField = value;
                    this.RaisePropertyChanged("PriceRules");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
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
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public decimal ReplacementCharge {
            get {
                return this.ReplacementChargeField;
            }
            set {
                if ((this.ReplacementChargeField.Equals(value) != true)) {
                    this.ReplacementChargeField = value;
                    this.RaisePropertyChanged("ReplacementCharge");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int TextType {
            get {
                return this.TextTypeField;
            }
            set {
                if ((this.TextTypeField.Equals(value) != true)) {
                    this.TextTypeField = value;
                    this.RaisePropertyChanged("TextType");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string TextValue {
            get {
                return this.TextValueField;
            }
            set {
                if ((object.ReferenceEquals(this.TextValueField, value) != true)) {
                    this.TextValueField = value;
                    this.RaisePropertyChanged("TextValue");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool bAvailableForRent {
            get {
                return this.bAvailableForRentField;
            }
            set {
                if ((this.bAvailableForRentField.Equals(value) != true)) {
                    this.bAvailableForRentField = value;
                    this.RaisePropertyChanged("bAvailableForRent");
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
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Serializable()]
    [System.Runtime.Serialization.DataContractAttribute(Name="RentalProductSaveResult", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Rental")]
    public class RentalProductSaveResult : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        
        [System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int SaveStatusField;
        
        [global::System.ComponentModel.BrowsableAttribute(false)]
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData {
            get {
                return this.extensionDataField;
            }
            set {
                this.extensionDataField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int SaveStatus {
            get {
                return this.SaveStatusField;
            }
            set {
                if ((this.SaveStatusField.Equals(value) != true)) {
                    this.SaveStatusField = value;
                    this.RaisePropertyChanged("SaveStatus");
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
