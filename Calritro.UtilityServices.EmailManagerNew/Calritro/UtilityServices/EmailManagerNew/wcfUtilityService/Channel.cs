namespace Calritro.UtilityServices.EmailManagerNew.wcfUtilityService {
    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Runtime.Serialization.DataContractAttribute(Name="Channel", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Common")]
    public class Channel : ModelBase {
        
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
        
        /// <remarks/>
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
        
        /// <remarks/>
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
        
        /// <remarks/>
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
        
        /// <remarks/>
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
        
        /// <remarks/>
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
        
        /// <remarks/>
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
        
        /// <remarks/>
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
        
        /// <remarks/>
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
        
        /// <remarks/>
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
        
        /// <remarks/>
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
        
        /// <remarks/>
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
        
        /// <remarks/>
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
        
        /// <remarks/>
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
        
        /// <remarks/>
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
        
        /// <remarks/>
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
        
        /// <remarks/>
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
}
