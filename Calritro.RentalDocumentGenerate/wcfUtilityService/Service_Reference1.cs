namespace Calritro.RentalDocumentGenerate.wcfUtilityService {
    using System.Runtime.Serialization;
    using System;

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="Channel", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Common"
        )]
    [System.SerializableAttribute()]
    public partial class Channel : Calritro.RentalDocumentGenerate.wcfUtilityService.ModelBase {
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool IsAllowQuickModeSalesField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool IsCheckCreditLimitField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool IsCheckCreditTermsField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool IsConnectAfterDispatchingField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool IsDeliveryItemMandatoryField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool IsDisplayInvoiceDiscountField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool IsIdentityCheckMandatoryField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool IsLoadAllAddressesInSaleField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool IsOrderValidationRequireField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool IsPromptForMarketingPromotionsField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool IsReadTermsAndConditionsMandatoryField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool IsSaleStockAutoAllocateField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private decimal MinimumMarginField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private decimal SaleLimitField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool bAuthorisationMandatoryField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool bOrderValidationRequireField;
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsAllowQuickModeSales {
            get {
                return this.IsAllowQuickModeSalesField;
            }
            set {
                if ((this.IsAllowQuickModeSalesField.Equals(value) != true)) {
                    this.IsAllowQuickModeSalesField = value;
                    this.RaisePropertyChanged("IsAllowQuickModeSales");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsCheckCreditLimit {
            get {
                return this.IsCheckCreditLimitField;
            }
            set {
                if ((this.IsCheckCreditLimitField.Equals(value) != true)) {
                    this.IsCheckCreditLimitField = value;
                    this.RaisePropertyChanged("IsCheckCreditLimit");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsCheckCreditTerms {
            get {
                return this.IsCheckCreditTermsField;
            }
            set {
                if ((this.IsCheckCreditTermsField.Equals(value) != true)) {
                    this.IsCheckCreditTermsField = value;
                    this.RaisePropertyChanged("IsCheckCreditTerms");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsConnectAfterDispatching {
            get {
                return this.IsConnectAfterDispatchingField;
            }
            set {
                if ((this.IsConnectAfterDispatchingField.Equals(value) != true)) {
                    this.IsConnectAfterDispatchingField = value;
                    this.RaisePropertyChanged("IsConnectAfterDispatching");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsDeliveryItemMandatory {
            get {
                return this.IsDeliveryItemMandatoryField;
            }
            set {
                if ((this.IsDeliveryItemMandatoryField.Equals(value) != true)) {
                    this.IsDeliveryItemMandatoryField = value;
                    this.RaisePropertyChanged("IsDeliveryItemMandatory");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsDisplayInvoiceDiscount {
            get {
                return this.IsDisplayInvoiceDiscountField;
            }
            set {
                if ((this.IsDisplayInvoiceDiscountField.Equals(value) != true)) {
                    this.IsDisplayInvoiceDiscountField = value;
                    this.RaisePropertyChanged("IsDisplayInvoiceDiscount");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsIdentityCheckMandatory {
            get {
                return this.IsIdentityCheckMandatoryField;
            }
            set {
                if ((this.IsIdentityCheckMandatoryField.Equals(value) != true)) {
                    this.IsIdentityCheckMandatoryField = value;
                    this.RaisePropertyChanged("IsIdentityCheckMandatory");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsLoadAllAddressesInSale {
            get {
                return this.IsLoadAllAddressesInSaleField;
            }
            set {
                if ((this.IsLoadAllAddressesInSaleField.Equals(value) != true)) {
                    this.IsLoadAllAddressesInSaleField = value;
                    this.RaisePropertyChanged("IsLoadAllAddressesInSale");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsOrderValidationRequire {
            get {
                return this.IsOrderValidationRequireField;
            }
            set {
                if ((this.IsOrderValidationRequireField.Equals(value) != true)) {
                    this.IsOrderValidationRequireField = value;
                    this.RaisePropertyChanged("IsOrderValidationRequire");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsPromptForMarketingPromotions {
            get {
                return this.IsPromptForMarketingPromotionsField;
            }
            set {
                if ((this.IsPromptForMarketingPromotionsField.Equals(value) != true)) {
                    this.IsPromptForMarketingPromotionsField = value;
                    this.RaisePropertyChanged("IsPromptForMarketingPromotions");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsReadTermsAndConditionsMandatory {
            get {
                return this.IsReadTermsAndConditionsMandatoryField;
            }
            set {
                if ((this.IsReadTermsAndConditionsMandatoryField.Equals(value) != true)) {
                    this.IsReadTermsAndConditionsMandatoryField = value;
                    this.RaisePropertyChanged("IsReadTermsAndConditionsMandatory");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsSaleStockAutoAllocate {
            get {
                return this.IsSaleStockAutoAllocateField;
            }
            set {
                if ((this.IsSaleStockAutoAllocateField.Equals(value) != true)) {
                    this.IsSaleStockAutoAllocateField = value;
                    this.RaisePropertyChanged("IsSaleStockAutoAllocate");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public decimal MinimumMargin {
            get {
                return this.MinimumMarginField;
            }
            set {
                if ((this.MinimumMarginField.Equals(value) != true)) {
                    this.MinimumMarginField = value;
                    this.RaisePropertyChanged("MinimumMargin");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public decimal SaleLimit {
            get {
                return this.SaleLimitField;
            }
            set {
                if ((this.SaleLimitField.Equals(value) != true)) {
                    this.SaleLimitField = value;
                    this.RaisePropertyChanged("SaleLimit");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool bAuthorisationMandatory {
            get {
                return this.bAuthorisationMandatoryField;
            }
            set {
                if ((this.bAuthorisationMandatoryField.Equals(value) != true)) {
                    this.bAuthorisationMandatoryField = value;
                    this.RaisePropertyChanged("bAuthorisationMandatory");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool bOrderValidationRequire {
            get {
                return this.bOrderValidationRequireField;
            }
            set {
                if ((this.bOrderValidationRequireField.Equals(value) != true)) {
                    this.bOrderValidationRequireField = value;
                    this.RaisePropertyChanged("bOrderValidationRequire");
                }
            }
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="SystemSettingSearchParams", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.SearchParams"
        )]
    [System.SerializableAttribute()]
    public partial class SystemSettingSearchParams : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        
        [System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int[] SystemSettingIDField;
        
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
        public int[] SystemSettingID {
            get {
                return this.SystemSettingIDField;
            }
            set {
                if ((object.ReferenceEquals(this.SystemSettingIDField, value) != true)) {
                    this.SystemSettingIDField = value;
                    this.RaisePropertyChanged("SystemSettingID");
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
    [System.Runtime.Serialization.DataContractAttribute(Name="ApplicationChannelSettingSearchParams", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.SearchParams"
        )]
    [System.SerializableAttribute()]
    public partial class ApplicationChannelSettingSearchParams : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        
        [System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ApplicationIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ChannelIDField;
        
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
        public int ApplicationID {
            get {
                return this.ApplicationIDField;
            }
            set {
                if ((this.ApplicationIDField.Equals(value) != true)) {
                    this.ApplicationIDField = value;
                    this.RaisePropertyChanged("ApplicationID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ChannelID {
            get {
                return this.ChannelIDField;
            }
            set {
                if ((this.ChannelIDField.Equals(value) != true)) {
                    this.ChannelIDField = value;
                    this.RaisePropertyChanged("ChannelID");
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
