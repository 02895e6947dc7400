namespace Calritro.APP.Utility.wcfSale {
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="Invoice", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Sale")]
    [System.SerializableAttribute()]
    public class Invoice : Calritro.APP.Utility.wcfSale.ModelBase {
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private decimal CardProcessingFeeField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Calritro.APP.Utility.wcfSale.ReferenceData Channel2Field;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Calritro.APP.Utility.wcfSale.Company CompanyField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Calritro.APP.Utility.wcfSale.Address CompanyAddressForFormat4Field;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string ConsigneeField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string ContactPersonField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Calritro.APP.Utility.wcfSale.ReferenceData CurrencyField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Calritro.APP.Utility.wcfSale.Customer CustomerField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Calritro.APP.Utility.wcfSale.ReferenceData DealerTaxGroupField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private decimal DealerTaxRateField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Calritro.APP.Utility.wcfSale.Address DeliveryAddressField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Calritro.APP.Utility.wcfSale.Despatch DespatchField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.DateTime DueDateField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Calritro.APP.Utility.wcfSale.ReferenceData EmployeeField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private decimal ExchangeRateField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.DateTime ExportedDateField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string FulFilOrderReferenceField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.DateTime GPEffectiveDateField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string GUIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Calritro.APP.Utility.wcfSale.Address InvoiceAddressField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private decimal InvoiceAmountField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private decimal InvoiceAmountinForiegnCurrencyField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.DateTime InvoiceDateField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Calritro.APP.Utility.wcfSale.InvoiceDetail[] InvoiceDetailsField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private decimal InvoiceDiscountField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private decimal InvoiceDiscountinForiegnCurrencyField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Calritro.APP.Utility.wcfSale.ReferenceData InvoicePostingStatusField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string InvoiceReferenceField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private decimal InvoiceRestockingFeeinForiegnCurrencyField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Calritro.APP.Utility.wcfSale.Site InvoiceSiteField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Calritro.APP.Utility.wcfSale.ReferenceData InvoiceStatusField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private decimal InvoiceTaxField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private decimal InvoiceTaxinForiegnCurrencyField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private decimal InvoiceTotalField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool IsCashBackRedemptionInvoiceField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool IsExportedToGFKField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool IsImportedFromFulfilmentSaleField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool IsMergedInvoiceField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool IsNotConsiderForGPField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool IsPrintInvoicePaymentTermField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool IsPrintTrackableDataOnInvoiceField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool IsPrintedField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string NoteField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private decimal PaidAmountField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Calritro.APP.Utility.wcfSale.PaymentTerm PaymentTermField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.DateTime PostingDateField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string PostingErrorField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Calritro.APP.Utility.wcfSale.SaleOrder SaleOrderField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private decimal ShippingFeeField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Calritro.APP.Utility.wcfSale.Address SiteAddressForFormat4Field;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private decimal TotalinForiegnCurrencyField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool bMergedInvoiceField;
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public decimal CardProcessingFee {
            get {
                return this.CardProcessingFeeField;
            }
            set {
                if ((this.CardProcessingFeeField.Equals(value) != true)) {
                    this.CardProcessingFeeField = value;
                    this.RaisePropertyChanged("CardProcessingFee");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Calritro.APP.Utility.wcfSale.ReferenceData Channel2 {
            get {
                return this.Channel2Field;
            }
            set {
                if ((object.ReferenceEquals(this.Channel2Field, value) != true)) {
                    this.Channel2Field = value;
                    this.RaisePropertyChanged("Channel2");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Calritro.APP.Utility.wcfSale.Company Company {
            get {
                return this.CompanyField;
            }
            set {
                if ((object.ReferenceEquals(this.CompanyField, value) != true)) {
                    this.CompanyField = value;
                    this.RaisePropertyChanged("Company");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Calritro.APP.Utility.wcfSale.Address CompanyAddressForFormat4 {
            get {
                return this.CompanyAddressForFormat4Field;
            }
            set {
                if ((object.ReferenceEquals(this.CompanyAddressForFormat4Field, value) != true)) {
                    this.CompanyAddressForFormat4Field = value;
                    this.RaisePropertyChanged("CompanyAddressForFormat4");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string Consignee {
            get {
                return this.ConsigneeField;
            }
            set {
                if ((object.ReferenceEquals(this.ConsigneeField, value) != true)) {
                    this.ConsigneeField = value;
                    this.RaisePropertyChanged("Consignee");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ContactPerson {
            get {
                return this.ContactPersonField;
            }
            set {
                if ((object.ReferenceEquals(this.ContactPersonField, value) != true)) {
                    this.ContactPersonField = value;
                    this.RaisePropertyChanged("ContactPerson");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Calritro.APP.Utility.wcfSale.ReferenceData Currency {
            get {
                return this.CurrencyField;
            }
            set {
                if ((object.ReferenceEquals(this.CurrencyField, value) != true)) {
                    this.CurrencyField = value;
                    this.RaisePropertyChanged("Currency");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Calritro.APP.Utility.wcfSale.Customer Customer {
            get {
                return this.CustomerField;
            }
            set {
                if ((object.ReferenceEquals(this.CustomerField, value) != true)) {
                    this.CustomerField = value;
                    this.RaisePropertyChanged("Customer");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Calritro.APP.Utility.wcfSale.ReferenceData DealerTaxGroup {
            get {
                return this.DealerTaxGroupField;
            }
            set {
                if ((object.ReferenceEquals(this.DealerTaxGroupField, value) != true)) {
                    this.DealerTaxGroupField = value;
                    this.RaisePropertyChanged("DealerTaxGroup");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public decimal DealerTaxRate {
            get {
                return this.DealerTaxRateField;
            }
            set {
                if ((this.DealerTaxRateField.Equals(value) != true)) {
                    this.DealerTaxRateField = value;
                    this.RaisePropertyChanged("DealerTaxRate");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Calritro.APP.Utility.wcfSale.Address DeliveryAddress {
            get {
                return this.DeliveryAddressField;
            }
            set {
                if ((object.ReferenceEquals(this.DeliveryAddressField, value) != true)) {
                    this.DeliveryAddressField = value;
                    this.RaisePropertyChanged("DeliveryAddress");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Calritro.APP.Utility.wcfSale.Despatch Despatch {
            get {
                return this.DespatchField;
            }
            set {
                if ((object.ReferenceEquals(this.DespatchField, value) != true)) {
                    this.DespatchField = value;
                    this.RaisePropertyChanged("Despatch");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime DueDate {
            get {
                return this.DueDateField;
            }
            set {
                if ((this.DueDateField.Equals(value) != true)) {
                    this.DueDateField = value;
                    this.RaisePropertyChanged("DueDate");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Calritro.APP.Utility.wcfSale.ReferenceData Employee {
            get {
                return this.EmployeeField;
            }
            set {
                if ((object.ReferenceEquals(this.EmployeeField, value) != true)) {
                    this.EmployeeField = value;
                    this.RaisePropertyChanged("Employee");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public decimal ExchangeRate {
            get {
                return this.ExchangeRateField;
            }
            set {
                if ((this.ExchangeRateField.Equals(value) != true)) {
                    this.ExchangeRateField = value;
                    this.RaisePropertyChanged("ExchangeRate");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime ExportedDate {
            get {
                return this.ExportedDateField;
            }
            set {
                if ((this.ExportedDateField.Equals(value) != true)) {
                    this.ExportedDateField = value;
                    this.RaisePropertyChanged("ExportedDate");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string FulFilOrderReference {
            get {
                return this.FulFilOrderReferenceField;
            }
            set {
                if ((object.ReferenceEquals(this.FulFilOrderReferenceField, value) != true)) {
                    this.FulFilOrderReferenceField = value;
                    this.RaisePropertyChanged("FulFilOrderReference");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime GPEffectiveDate {
            get {
                return this.GPEffectiveDateField;
            }
            set {
                if ((this.GPEffectiveDateField.Equals(value) != true)) {
                    this.GPEffectiveDateField = value;
                    this.RaisePropertyChanged("GPEffectiveDate");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string GUID {
            get {
                return this.GUIDField;
            }
            set {
                if ((object.ReferenceEquals(this.GUIDField, value) != true)) {
                    this.GUIDField = value;
                    this.RaisePropertyChanged("GUID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Calritro.APP.Utility.wcfSale.Address InvoiceAddress {
            get {
                return this.InvoiceAddressField;
            }
            set {
                if ((object.ReferenceEquals(this.InvoiceAddressField, value) != true)) {
                    this.InvoiceAddressField = value;
                    this.RaisePropertyChanged("InvoiceAddress");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public decimal InvoiceAmount {
            get {
                return this.InvoiceAmountField;
            }
            set {
                if ((this.InvoiceAmountField.Equals(value) != true)) {
                    this.InvoiceAmountField = value;
                    this.RaisePropertyChanged("InvoiceAmount");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public decimal InvoiceAmountinForiegnCurrency {
            get {
                return this.InvoiceAmountinForiegnCurrencyField;
            }
            set {
                if ((this.InvoiceAmountinForiegnCurrencyField.Equals(value) != true)) {
                    this.InvoiceAmountinForiegnCurrencyField = value;
                    this.RaisePropertyChanged("InvoiceAmountinForiegnCurrency");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime InvoiceDate {
            get {
                return this.InvoiceDateField;
            }
            set {
                if ((this.InvoiceDateField.Equals(value) != true)) {
                    this.InvoiceDateField = value;
                    this.RaisePropertyChanged("InvoiceDate");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Calritro.APP.Utility.wcfSale.InvoiceDetail[] InvoiceDetails {
            get {
                return this.InvoiceDetailsField;
            }
            set {
                if ((object.ReferenceEquals(this.InvoiceDetailsField, value) != true)) {
                    this.InvoiceDetailsField = value;
                    this.RaisePropertyChanged("InvoiceDetails");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public decimal InvoiceDiscount {
            get {
                return this.InvoiceDiscountField;
            }
            set {
                if ((this.InvoiceDiscountField.Equals(value) != true)) {
                    this.InvoiceDiscountField = value;
                    this.RaisePropertyChanged("InvoiceDiscount");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public decimal InvoiceDiscountinForiegnCurrency {
            get {
                return this.InvoiceDiscountinForiegnCurrencyField;
            }
            set {
                if ((this.InvoiceDiscountinForiegnCurrencyField.Equals(value) != true)) {
                    this.InvoiceDiscountinForiegnCurrencyField = value;
                    this.RaisePropertyChanged("InvoiceDiscountinForiegnCurrency");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Calritro.APP.Utility.wcfSale.ReferenceData InvoicePostingStatus {
            get {
                return this.InvoicePostingStatusField;
            }
            set {
                if ((object.ReferenceEquals(this.InvoicePostingStatusField, value) != true)) {
                    this.InvoicePostingStatusField = value;
                    this.RaisePropertyChanged("InvoicePostingStatus");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string InvoiceReference {
            get {
                return this.InvoiceReferenceField;
            }
            set {
                if ((object.ReferenceEquals(this.InvoiceReferenceField, value) != true)) {
                    this.InvoiceReferenceField = value;
                    this.RaisePropertyChanged("InvoiceReference");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public decimal InvoiceRestockingFeeinForiegnCurrency {
            get {
                return this.InvoiceRestockingFeeinForiegnCurrencyField;
            }
            set {
                if ((this.InvoiceRestockingFeeinForiegnCurrencyField.Equals(value) != true)) {
                    this.InvoiceRestockingFeeinForiegnCurrencyField = value;
                    this.RaisePropertyChanged("InvoiceRestockingFeeinForiegnCurrency");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Calritro.APP.Utility.wcfSale.Site InvoiceSite {
            get {
                return this.InvoiceSiteField;
            }
            set {
                if ((object.ReferenceEquals(this.InvoiceSiteField, value) != true)) {
                    this.InvoiceSiteField = value;
                    this.RaisePropertyChanged("InvoiceSite");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Calritro.APP.Utility.wcfSale.ReferenceData InvoiceStatus {
            get {
                return this.InvoiceStatusField;
            }
            set {
                if ((object.ReferenceEquals(this.InvoiceStatusField, value) != true)) {
                    this.InvoiceStatusField = value;
                    this.RaisePropertyChanged("InvoiceStatus");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public decimal InvoiceTax {
            get {
                return this.InvoiceTaxField;
            }
            set {
                if ((this.InvoiceTaxField.Equals(value) != true)) {
                    this.InvoiceTaxField = value;
                    this.RaisePropertyChanged("InvoiceTax");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public decimal InvoiceTaxinForiegnCurrency {
            get {
                return this.InvoiceTaxinForiegnCurrencyField;
            }
            set {
                if ((this.InvoiceTaxinForiegnCurrencyField.Equals(value) != true)) {
                    this.InvoiceTaxinForiegnCurrencyField = value;
                    this.RaisePropertyChanged("InvoiceTaxinForiegnCurrency");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public decimal InvoiceTotal {
            get {
                return this.InvoiceTotalField;
            }
            set {
                if ((this.InvoiceTotalField.Equals(value) != true)) {
                    this.InvoiceTotalField = value;
                    this.RaisePropertyChanged("InvoiceTotal");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsCashBackRedemptionInvoice {
            get {
                return this.IsCashBackRedemptionInvoiceField;
            }
            set {
                if ((this.IsCashBackRedemptionInvoiceField.Equals(value) != true)) {
                    this.IsCashBackRedemptionInvoiceField = value;
                    this.RaisePropertyChanged("IsCashBackRedemptionInvoice");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsExportedToGFK {
            get {
                return this.IsExportedToGFKField;
            }
            set {
                if ((this.IsExportedToGFKField.Equals(value) != true)) {
                    this.IsExportedToGFKField = value;
                    this.RaisePropertyChanged("IsExportedToGFK");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsImportedFromFulfilmentSale {
            get {
                return this.IsImportedFromFulfilmentSaleField;
            }
            set {
                if ((this.IsImportedFromFulfilmentSaleField.Equals(value) != true)) {
                    this.IsImportedFromFulfilmentSaleField = value;
                    this.RaisePropertyChanged("IsImportedFromFulfilmentSale");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsMergedInvoice {
            get {
                return this.IsMergedInvoiceField;
            }
            set {
                if ((this.IsMergedInvoiceField.Equals(value) != true)) {
                    this.IsMergedInvoiceField = value;
                    this.RaisePropertyChanged("IsMergedInvoice");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsNotConsiderForGP {
            get {
                return this.IsNotConsiderForGPField;
            }
            set {
                if ((this.IsNotConsiderForGPField.Equals(value) != true)) {
                    this.IsNotConsiderForGPField = value;
                    this.RaisePropertyChanged("IsNotConsiderForGP");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsPrintInvoicePaymentTerm {
            get {
                return this.IsPrintInvoicePaymentTermField;
            }
            set {
                if ((this.IsPrintInvoicePaymentTermField.Equals(value) != true)) {
                    this.IsPrintInvoicePaymentTermField = value;
                    this.RaisePropertyChanged("IsPrintInvoicePaymentTerm");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsPrintTrackableDataOnInvoice {
            get {
                return this.IsPrintTrackableDataOnInvoiceField;
            }
            set {
                if ((this.IsPrintTrackableDataOnInvoiceField.Equals(value) != true)) {
                    this.IsPrintTrackableDataOnInvoiceField = value;
                    this.RaisePropertyChanged("IsPrintTrackableDataOnInvoice");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsPrinted {
            get {
                return this.IsPrintedField;
            }
            set {
                if ((this.IsPrintedField.Equals(value) != true)) {
                    this.IsPrintedField = value;
                    this.RaisePropertyChanged("IsPrinted");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string Note {
            get {
                return this.NoteField;
            }
            set {
                if ((object.ReferenceEquals(this.NoteField, value) != true)) {
                    this.NoteField = value;
                    this.RaisePropertyChanged("Note");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public decimal PaidAmount {
            get {
                return this.PaidAmountField;
            }
            set {
                if ((this.PaidAmountField.Equals(value) != true)) {
                    this.PaidAmountField = value;
                    this.RaisePropertyChanged("PaidAmount");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Calritro.APP.Utility.wcfSale.PaymentTerm PaymentTerm {
            get {
                return this.PaymentTermField;
            }
            set {
                if ((object.ReferenceEquals(this.PaymentTermField, value) != true)) {
                    this.PaymentTermField = value;
                    this.RaisePropertyChanged("PaymentTerm");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime PostingDate {
            get {
                return this.PostingDateField;
            }
            set {
                if ((this.PostingDateField.Equals(value) != true)) {
                    this.PostingDateField = value;
                    this.RaisePropertyChanged("PostingDate");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string PostingError {
            get {
                return this.PostingErrorField;
            }
            set {
                if ((object.ReferenceEquals(this.PostingErrorField, value) != true)) {
                    this.PostingErrorField = value;
                    this.RaisePropertyChanged("PostingError");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Calritro.APP.Utility.wcfSale.SaleOrder SaleOrder {
            get {
                return this.SaleOrderField;
            }
            set {
                if ((object.ReferenceEquals(this.SaleOrderField, value) != true)) {
                    this.SaleOrderField = value;
                    this.RaisePropertyChanged("SaleOrder");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public decimal ShippingFee {
            get {
                return this.ShippingFeeField;
            }
            set {
                if ((this.ShippingFeeField.Equals(value) != true)) {
                    this.ShippingFeeField = value;
                    this.RaisePropertyChanged("ShippingFee");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Calritro.APP.Utility.wcfSale.Address SiteAddressForFormat4 {
            get {
                return this.SiteAddressForFormat4Field;
            }
            set {
                if ((object.ReferenceEquals(this.SiteAddressForFormat4Field, value) != true)) {
                    this.SiteAddressForFormat4Field = value;
                    this.RaisePropertyChanged("SiteAddressForFormat4");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public decimal TotalinForiegnCurrency {
            get {
                return this.TotalinForiegnCurrencyField;
            }
            set {
                if ((this.TotalinForiegnCurrencyField.Equals(value) != true)) {
                    this.TotalinForiegnCurrencyField = value;
                    this.RaisePropertyChanged("TotalinForiegnCurrency");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool bMergedInvoice {
            get {
                return this.bMergedInvoiceField;
            }
            set {
                if ((this.bMergedInvoiceField.Equals(value) != true)) {
                    this.bMergedInvoiceField = value;
                    this.RaisePropertyChanged("bMergedInvoice");
                }
            }
        }
    }
}
