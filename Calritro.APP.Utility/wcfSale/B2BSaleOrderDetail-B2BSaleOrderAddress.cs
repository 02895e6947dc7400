namespace Calritro.APP.Utility.wcfSale {
    using System.Runtime.Serialization;
    
    
    [System.Runtime.Serialization.DataContractAttribute(Name="B2BSaleOrderDetail", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Sale")]
    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    public class B2BSaleOrderDetail : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        
        [System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private decimal AccountBalanceField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int AccountManagerIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int CampaignCountField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int CampaignIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private decimal CashBackTotalField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string CompanyEmailField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string CompanyNameField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string CompanyPhoneField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int CreditCheckStatusIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string CreditReferenceField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int CustomerIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string CustomerRefField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private B2BSaleOrderAddress DelAddressField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int DelAddressIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int DeliveryMethodIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string DeliveryMethodNameField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string DeliveryNoteField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int DespatchOpenedByField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.DateTime EstimatedDeliveryDateField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string InternalNoteField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private B2BSaleOrderAddress InvAddressField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int InvAddressIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string InvoiceNoteField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private byte[] LastUpdatedField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string MainContactField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.DateTime OrderDateField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private double OrderValueField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private decimal OutstandingAmountField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int POFileIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string POFileNameField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string PORefField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private B2BSaleOrderDetailProduct[] ProductListField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int SaleAdminIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int SaleOrderIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int SalePersonIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string SaleRefField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string CalritroComapanyNameField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private ReferenceData SiteField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private B2BSaleOrderAddress SiteAddressField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int StockAvailOptField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string StockAvailOptNameField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private decimal TotalCommissionField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private decimal TotalKitFundOfSaleField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private decimal TotalKitFundOfSaleWithoutCashBackField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private decimal UtilizedKitFundField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool VatExemptedField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string WarrantyNoteField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string WorkFlowStatusField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string WorkFlowStatusIDsField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool bReverseVATField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool bSingleInvoiceField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool bWithoutVatField;
        
        private System.ComponentModel.PropertyChangedEventHandler propertyChangedHandler;
        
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
        public decimal AccountBalance {
            get {
                return this.AccountBalanceField;
            }
            set {
                if ((this.AccountBalanceField.Equals(value) != true)) {
                    this.AccountBalanceField = value;
                    this.RaisePropertyChanged("AccountBalance");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int AccountManagerID {
            get {
                return this.AccountManagerIDField;
            }
            set {
                if ((this.AccountManagerIDField.Equals(value) != true)) {
                    this.AccountManagerIDField = value;
                    this.RaisePropertyChanged("AccountManagerID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int CampaignCount {
            get {
                return this.CampaignCountField;
            }
            set {
                if ((this.CampaignCountField.Equals(value) != true)) {
                    this.CampaignCountField = value;
                    this.RaisePropertyChanged("CampaignCount");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int CampaignID {
            get {
                return this.CampaignIDField;
            }
            set {
                if ((this.CampaignIDField.Equals(value) != true)) {
                    this.CampaignIDField = value;
                    this.RaisePropertyChanged("CampaignID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public decimal CashBackTotal {
            get {
                return this.CashBackTotalField;
            }
            set {
                if ((this.CashBackTotalField.Equals(value) != true)) {
                    this.CashBackTotalField = value;
                    this.RaisePropertyChanged("CashBackTotal");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string CompanyEmail {
            get {
                return this.CompanyEmailField;
            }
            set {
                if ((object.ReferenceEquals(this.CompanyEmailField, value) != true)) {
                    this.CompanyEmailField = value;
                    this.RaisePropertyChanged("CompanyEmail");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string CompanyName {
            get {
                return this.CompanyNameField;
            }
            set {
                if ((object.ReferenceEquals(this.CompanyNameField, value) != true)) {
                    this.CompanyNameField = value;
                    this.RaisePropertyChanged("CompanyName");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string CompanyPhone {
            get {
                return this.CompanyPhoneField;
            }
            set {
                if ((object.ReferenceEquals(this.CompanyPhoneField, value) != true)) {
                    this.CompanyPhoneField = value;
                    this.RaisePropertyChanged("CompanyPhone");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int CreditCheckStatusID {
            get {
                return this.CreditCheckStatusIDField;
            }
            set {
                if ((this.CreditCheckStatusIDField.Equals(value) != true)) {
                    this.CreditCheckStatusIDField = value;
                    this.RaisePropertyChanged("CreditCheckStatusID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string CreditReference {
            get {
                return this.CreditReferenceField;
            }
            set {
                if ((object.ReferenceEquals(this.CreditReferenceField, value) != true)) {
                    this.CreditReferenceField = value;
                    this.RaisePropertyChanged("CreditReference");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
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
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string CustomerRef {
            get {
                return this.CustomerRefField;
            }
            set {
                if ((object.ReferenceEquals(this.CustomerRefField, value) != true)) {
                    this.CustomerRefField = value;
                    this.RaisePropertyChanged("CustomerRef");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public B2BSaleOrderAddress DelAddress {
            get {
                return this.DelAddressField;
            }
            set {
                if ((object.ReferenceEquals(this.DelAddressField, value) != true)) {
                    this.DelAddressField = value;
                    this.RaisePropertyChanged("DelAddress");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int DelAddressID {
            get {
                return this.DelAddressIDField;
            }
            set {
                if ((this.DelAddressIDField.Equals(value) != true)) {
                    this.DelAddressIDField = value;
                    this.RaisePropertyChanged("DelAddressID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int DeliveryMethodID {
            get {
                return this.DeliveryMethodIDField;
            }
            set {
                if ((this.DeliveryMethodIDField.Equals(value) != true)) {
                    this.DeliveryMethodIDField = value;
                    this.RaisePropertyChanged("DeliveryMethodID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string DeliveryMethodName {
            get {
                return this.DeliveryMethodNameField;
            }
            set {
                if ((object.ReferenceEquals(this.DeliveryMethodNameField, value) != true)) {
                    this.DeliveryMethodNameField = value;
                    this.RaisePropertyChanged("DeliveryMethodName");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string DeliveryNote {
            get {
                return this.DeliveryNoteField;
            }
            set {
                if ((object.ReferenceEquals(this.DeliveryNoteField, value) != true)) {
                    this.DeliveryNoteField = value;
                    this.RaisePropertyChanged("DeliveryNote");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int DespatchOpenedBy {
            get {
                return this.DespatchOpenedByField;
            }
            set {
                if ((this.DespatchOpenedByField.Equals(value) != true)) {
                    this.DespatchOpenedByField = value;
                    this.RaisePropertyChanged("DespatchOpenedBy");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime EstimatedDeliveryDate {
            get {
                return this.EstimatedDeliveryDateField;
            }
            set {
                if ((this.EstimatedDeliveryDateField.Equals(value) != true)) {
                    this.EstimatedDeliveryDateField = value;
                    this.RaisePropertyChanged("EstimatedDeliveryDate");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string InternalNote {
            get {
                return this.InternalNoteField;
            }
            set {
                if ((object.ReferenceEquals(this.InternalNoteField, value) != true)) {
                    this.InternalNoteField = value;
                    this.RaisePropertyChanged("InternalNote");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public B2BSaleOrderAddress InvAddress {
            get {
                return this.InvAddressField;
            }
            set {
                if ((object.ReferenceEquals(this.InvAddressField, value) != true)) {
                    this.InvAddressField = value;
                    this.RaisePropertyChanged("InvAddress");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int InvAddressID {
            get {
                return this.InvAddressIDField;
            }
            set {
                if ((this.InvAddressIDField.Equals(value) != true)) {
                    this.InvAddressIDField = value;
                    this.RaisePropertyChanged("InvAddressID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string InvoiceNote {
            get {
                return this.InvoiceNoteField;
            }
            set {
                if ((object.ReferenceEquals(this.InvoiceNoteField, value) != true)) {
                    this.InvoiceNoteField = value;
                    this.RaisePropertyChanged("InvoiceNote");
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
        public string MainContact {
            get {
                return this.MainContactField;
            }
            set {
                if ((object.ReferenceEquals(this.MainContactField, value) != true)) {
                    this.MainContactField = value;
                    this.RaisePropertyChanged("MainContact");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime OrderDate {
            get {
                return this.OrderDateField;
            }
            set {
                if ((this.OrderDateField.Equals(value) != true)) {
                    this.OrderDateField = value;
                    this.RaisePropertyChanged("OrderDate");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public double OrderValue {
            get {
                return this.OrderValueField;
            }
            set {
                if ((this.OrderValueField.Equals(value) != true)) {
                    this.OrderValueField = value;
                    this.RaisePropertyChanged("OrderValue");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public decimal OutstandingAmount {
            get {
                return this.OutstandingAmountField;
            }
            set {
                if ((this.OutstandingAmountField.Equals(value) != true)) {
                    this.OutstandingAmountField = value;
                    this.RaisePropertyChanged("OutstandingAmount");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int POFileID {
            get {
                return this.POFileIDField;
            }
            set {
                if ((this.POFileIDField.Equals(value) != true)) {
                    this.POFileIDField = value;
                    this.RaisePropertyChanged("POFileID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string POFileName {
            get {
                return this.POFileNameField;
            }
            set {
                if ((object.ReferenceEquals(this.POFileNameField, value) != true)) {
                    this.POFileNameField = value;
                    this.RaisePropertyChanged("POFileName");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string PORef {
            get {
                return this.PORefField;
            }
            set {
                if ((object.ReferenceEquals(this.PORefField, value) != true)) {
                    this.PORefField = value;
                    this.RaisePropertyChanged("PORef");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public B2BSaleOrderDetailProduct[] ProductList {
            get {
                return this.ProductListField;
            }
            set {
                if ((object.ReferenceEquals(this.ProductListField, value) != true)) {
                    this.ProductListField = value;
                    this.RaisePropertyChanged("ProductList");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int SaleAdminID {
            get {
                return this.SaleAdminIDField;
            }
            set {
                if ((this.SaleAdminIDField.Equals(value) != true)) {
                    this.SaleAdminIDField = value;
                    this.RaisePropertyChanged("SaleAdminID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int SaleOrderID {
            get {
                return this.SaleOrderIDField;
            }
            set {
                if ((this.SaleOrderIDField.Equals(value) != true)) {
                    this.SaleOrderIDField = value;
                    this.RaisePropertyChanged("SaleOrderID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int SalePersonID {
            get {
                return this.SalePersonIDField;
            }
            set {
                if ((this.SalePersonIDField.Equals(value) != true)) {
                    this.SalePersonIDField = value;
                    this.RaisePropertyChanged("SalePersonID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string SaleRef {
            get {
                return this.SaleRefField;
            }
            set {
                if ((object.ReferenceEquals(this.SaleRefField, value) != true)) {
                    this.SaleRefField = value;
                    this.RaisePropertyChanged("SaleRef");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string CalritroComapanyName {
            get {
                return this.CalritroComapanyNameField;
            }
            set {
                if ((object.ReferenceEquals(this.CalritroComapanyNameField, value) != true)) {
                    this.CalritroComapanyNameField = value;
                    this.RaisePropertyChanged("CalritroComapanyName");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public ReferenceData Site {
            get {
                return this.SiteField;
            }
            set {
                if ((object.ReferenceEquals(this.SiteField, value) != true)) {
                    this.SiteField = value;
                    this.RaisePropertyChanged("Site");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public B2BSaleOrderAddress SiteAddress {
            get {
                return this.SiteAddressField;
            }
            set {
                if ((object.ReferenceEquals(this.SiteAddressField, value) != true)) {
                    this.SiteAddressField = value;
                    this.RaisePropertyChanged("SiteAddress");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int StockAvailOpt {
            get {
                return this.StockAvailOptField;
            }
            set {
                if ((this.StockAvailOptField.Equals(value) != true)) {
                    this.StockAvailOptField = value;
                    this.RaisePropertyChanged("StockAvailOpt");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string StockAvailOptName {
            get {
                return this.StockAvailOptNameField;
            }
            set {
                if ((object.ReferenceEquals(this.StockAvailOptNameField, value) != true)) {
                    this.StockAvailOptNameField = value;
                    this.RaisePropertyChanged("StockAvailOptName");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public decimal TotalCommission {
            get {
                return this.TotalCommissionField;
            }
            set {
                if ((this.TotalCommissionField.Equals(value) != true)) {
                    this.TotalCommissionField = value;
                    this.RaisePropertyChanged("TotalCommission");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public decimal TotalKitFundOfSale {
            get {
                return this.TotalKitFundOfSaleField;
            }
            set {
                if ((this.TotalKitFundOfSaleField.Equals(value) != true)) {
                    this.TotalKitFundOfSaleField = value;
                    this.RaisePropertyChanged("TotalKitFundOfSale");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public decimal TotalKitFundOfSaleWithoutCashBack {
            get {
                return this.TotalKitFundOfSaleWithoutCashBackField;
            }
            set {
                if ((this.TotalKitFundOfSaleWithoutCashBackField.Equals(value) != true)) {
                    this.TotalKitFundOfSaleWithoutCashBackField = value;
                    this.RaisePropertyChanged("TotalKitFundOfSaleWithoutCashBack");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public decimal UtilizedKitFund {
            get {
                return this.UtilizedKitFundField;
            }
            set {
                if ((this.UtilizedKitFundField.Equals(value) != true)) {
                    this.UtilizedKitFundField = value;
                    this.RaisePropertyChanged("UtilizedKitFund");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool VatExempted {
            get {
                return this.VatExemptedField;
            }
            set {
                if ((this.VatExemptedField.Equals(value) != true)) {
                    this.VatExemptedField = value;
                    this.RaisePropertyChanged("VatExempted");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string WarrantyNote {
            get {
                return this.WarrantyNoteField;
            }
            set {
                if ((object.ReferenceEquals(this.WarrantyNoteField, value) != true)) {
                    this.WarrantyNoteField = value;
                    this.RaisePropertyChanged("WarrantyNote");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string WorkFlowStatus {
            get {
                return this.WorkFlowStatusField;
            }
            set {
                if ((object.ReferenceEquals(this.WorkFlowStatusField, value) != true)) {
                    this.WorkFlowStatusField = value;
                    this.RaisePropertyChanged("WorkFlowStatus");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string WorkFlowStatusIDs {
            get {
                return this.WorkFlowStatusIDsField;
            }
            set {
                if ((object.ReferenceEquals(this.WorkFlowStatusIDsField, value) != true)) {
                    this.WorkFlowStatusIDsField = value;
                    this.RaisePropertyChanged("WorkFlowStatusIDs");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool bReverseVAT {
            get {
                return this.bReverseVATField;
            }
            set {
                if ((this.bReverseVATField.Equals(value) != true)) {
                    this.bReverseVATField = value;
                    this.RaisePropertyChanged("bReverseVAT");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool bSingleInvoice {
            get {
                return this.bSingleInvoiceField;
            }
            set {
                if ((this.bSingleInvoiceField.Equals(value) != true)) {
                    this.bSingleInvoiceField = value;
                    this.RaisePropertyChanged("bSingleInvoice");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool bWithoutVat {
            get {
                return this.bWithoutVatField;
            }
            set {
                if ((this.bWithoutVatField.Equals(value) != true)) {
                    this.bWithoutVatField = value;
                    this.RaisePropertyChanged("bWithoutVat");
                }
            }
        }
        
        public event System.ComponentModel.PropertyChangedEventHandler PropertyChanged {
            add {
                System.ComponentModel.PropertyChangedEventHandler current = this.propertyChangedHandler;
                System.ComponentModel.PropertyChangedEventHandler expected;
                do {
                    expected = current;
                    System.ComponentModel.PropertyChangedEventHandler combined = ((System.ComponentModel.PropertyChangedEventHandler)(System.Delegate.Combine(expected, value)));
                    current = System.Threading.Interlocked.CompareExchange(ref this.propertyChangedHandler, combined, expected);
                } while (((object)current != (object)expected));
            }
            remove {
                System.ComponentModel.PropertyChangedEventHandler current = this.propertyChangedHandler;
                System.ComponentModel.PropertyChangedEventHandler expected;
                do {
                    expected = current;
                    System.ComponentModel.PropertyChangedEventHandler reduced = ((System.ComponentModel.PropertyChangedEventHandler)(System.Delegate.Remove(expected, value)));
                    current = System.Threading.Interlocked.CompareExchange(ref this.propertyChangedHandler, reduced, expected);
                } while (((object)current != (object)expected));
            }
        }
        
        protected void RaisePropertyChanged(string propertyName) {
            System.ComponentModel.PropertyChangedEventHandler handler = this.propertyChangedHandler;
            if ((handler != null)) {
                handler(this, new System.ComponentModel.PropertyChangedEventArgs(propertyName));
            }
        }
    }
    
    [System.Runtime.Serialization.DataContractAttribute(Name="B2BSaleOrderAddress", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Sale")]
    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    public class B2BSaleOrderAddress : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        
        [System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string AddressLine1Field;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string AddressLine2Field;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string AddressLine3Field;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string FullAddressField;
        
        private System.ComponentModel.PropertyChangedEventHandler propertyChangedHandler;
        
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
        public string AddressLine1 {
            get {
                return this.AddressLine1Field;
            }
            set {
                if ((object.ReferenceEquals(this.AddressLine1Field, value) != true)) {
                    this.AddressLine1Field = value;
                    this.RaisePropertyChanged("AddressLine1");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string AddressLine2 {
            get {
                return this.AddressLine2Field;
            }
            set {
                if ((object.ReferenceEquals(this.AddressLine2Field, value) != true)) {
                    this.AddressLine2Field = value;
                    this.RaisePropertyChanged("AddressLine2");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string AddressLine3 {
            get {
                return this.AddressLine3Field;
            }
            set {
                if ((object.ReferenceEquals(this.AddressLine3Field, value) != true)) {
                    this.AddressLine3Field = value;
                    this.RaisePropertyChanged("AddressLine3");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string FullAddress {
            get {
                return this.FullAddressField;
            }
            set {
                if ((object.ReferenceEquals(this.FullAddressField, value) != true)) {
                    this.FullAddressField = value;
                    this.RaisePropertyChanged("FullAddress");
                }
            }
        }
        
        public event System.ComponentModel.PropertyChangedEventHandler PropertyChanged {
            add {
                System.ComponentModel.PropertyChangedEventHandler current = this.propertyChangedHandler;
                System.ComponentModel.PropertyChangedEventHandler expected;
                do {
                    expected = current;
                    System.ComponentModel.PropertyChangedEventHandler combined = ((System.ComponentModel.PropertyChangedEventHandler)(System.Delegate.Combine(expected, value)));
                    current = System.Threading.Interlocked.CompareExchange(ref this.propertyChangedHandler, combined, expected);
                } while (((object)current != (object)expected));
            }
            remove {
                System.ComponentModel.PropertyChangedEventHandler current = this.propertyChangedHandler;
                System.ComponentModel.PropertyChangedEventHandler expected;
                do {
                    expected = current;
                    System.ComponentModel.PropertyChangedEventHandler reduced = ((System.ComponentModel.PropertyChangedEventHandler)(System.Delegate.Remove(expected, value)));
                    current = System.Threading.Interlocked.CompareExchange(ref this.propertyChangedHandler, reduced, expected);
                } while (((object)current != (object)expected));
            }
        }
        
        protected void RaisePropertyChanged(string propertyName) {
            System.ComponentModel.PropertyChangedEventHandler handler = this.propertyChangedHandler;
            if ((handler != null)) {
                handler(this, new System.ComponentModel.PropertyChangedEventArgs(propertyName));
            }
        }
    }
}
