namespace Calritro.APP.Utility.wcfSale {
    using System.Runtime.Serialization;

    [System.SerializableAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="SaleOrder", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Sale")]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    public class SaleOrder : Calritro.APP.Utility.wcfSale.ModelBase
    {
        [System.Runtime.Serialization.OptionalField()]
        private Calritro.APP.Utility.wcfSale.AddressVerification AddressVerificationReferenceField;
        
        [System.Runtime.Serialization.OptionalField()]
        private Calritro.APP.Utility.wcfSale.CustomerDealCommission[] AgreedCommissionListField;
        
        [System.Runtime.Serialization.OptionalField()]
        private Calritro.APP.Utility.wcfSale.ReferenceData ApplicationField;
        
        [System.Runtime.Serialization.OptionalField()]
        private int AuthorizedEmployeeIDField;
        
        [System.Runtime.Serialization.OptionalField()]
        private int CampaignCodeIDField;
        
        [System.Runtime.Serialization.OptionalField()]
        private int CashBackPaymentTermIDField;
        
        [System.Runtime.Serialization.OptionalField()]
        private Calritro.APP.Utility.wcfSale.ReferenceData ChannelField;
        
        [System.Runtime.Serialization.OptionalField()]
        private int ChannelIDField;
        
        [System.Runtime.Serialization.OptionalField()]
        private int ConnectionCompletedIDField;
        
        [System.Runtime.Serialization.OptionalField()]
        private Calritro.APP.Utility.wcfSale.Connection[] ConnectionsField;
        
        [System.Runtime.Serialization.OptionalField()]
        private string ContactPersonField;
        
        [System.Runtime.Serialization.OptionalField()]
        private Calritro.APP.Utility.wcfSale.ReferenceData CurrencyField;
        
        [System.Runtime.Serialization.OptionalField()]
        private Calritro.APP.Utility.wcfSale.Customer CustomerField;
        
        [System.Runtime.Serialization.OptionalField()]
        private string CustomerSaleOrderRefField;
        
        [System.Runtime.Serialization.OptionalField()]
        private int Cv2AvsApprovedIDField;
        
        [System.Runtime.Serialization.OptionalField()]
        private int Cv2AvsCheckResultIDField;
        
        [System.Runtime.Serialization.OptionalField()]
        private int DealIDField;
        
        [System.Runtime.Serialization.OptionalField()]
        private Calritro.APP.Utility.wcfSale.Address DeliveryAddressField;
        
        [System.Runtime.Serialization.OptionalField()]
        private Calritro.APP.Utility.wcfSale.DeliveryInfo DeliveryInfomationField;
        
        [System.Runtime.Serialization.OptionalField()]
        private string DeliveryInstructionField;
        
        [System.Runtime.Serialization.OptionalField()]
        private Calritro.APP.Utility.wcfSale.ReferenceData DespatchCompletedStatusField;
        
        [System.Runtime.Serialization.OptionalField()]
        private System.DateTime DespatchDateField;
        
        [System.Runtime.Serialization.OptionalField()]
        private int DuplicateCheckingIDField;
        
        [System.Runtime.Serialization.OptionalField()]
        private long EmployeeIDField;
        
        [System.Runtime.Serialization.OptionalField()]
        private System.DateTime EstimatedDeliveryDateField;
        
        [System.Runtime.Serialization.OptionalField()]
        private decimal ExchangeRateField;
        
        [System.Runtime.Serialization.OptionalField()]
        private int IdentityCheckApprovedIDField;
        
        [System.Runtime.Serialization.OptionalField()]
        private string InternalNoteField;
        
        [System.Runtime.Serialization.OptionalField()]
        private Calritro.APP.Utility.wcfSale.Address InvoiceAddressField;
        
        [System.Runtime.Serialization.OptionalField()]
        private int InvoiceIDField;
        
        [System.Runtime.Serialization.OptionalField()]
        private Calritro.APP.Utility.wcfSale.Invoice[] InvoiceRefField;
        
        [System.Runtime.Serialization.OptionalField()]
        private string InvoiceReferenceField;
        
        [System.Runtime.Serialization.OptionalField()]
        private bool IsAddressVerificationCompletedField;
        
        [System.Runtime.Serialization.OptionalField()]
        private bool IsAllocateKitFundDiscountFromPreBalanceField;
        
        [System.Runtime.Serialization.OptionalField()]
        private bool IsBackOrderedField;
        
        [System.Runtime.Serialization.OptionalField()]
        private bool IsCancelRemainderField;
        
        [System.Runtime.Serialization.OptionalField()]
        private bool IsCreditApprovedField;
        
        [System.Runtime.Serialization.OptionalField()]
        private bool IsCreditCheckCompletedField;
        
        [System.Runtime.Serialization.OptionalField()]
        private bool IsMergeInvoiceField;
        
        [System.Runtime.Serialization.OptionalField()]
        private bool IsMinimumMarginApprovedField;
        
        [System.Runtime.Serialization.OptionalField()]
        private bool IsOnlyCreditApprovalField;
        
        [System.Runtime.Serialization.OptionalField()]
        private bool IsPartialDeliveryAcceptedField;
        
        [System.Runtime.Serialization.OptionalField()]
        private bool IsPickListNotRequiredField;
        
        [System.Runtime.Serialization.OptionalField()]
        private bool IsRequirementCompletedField;
        
        [System.Runtime.Serialization.OptionalField()]
        private bool IsSaleOrderApprovedField;
        
        [System.Runtime.Serialization.OptionalField()]
        private bool IsSaleOrderValidatedField;
        
        [System.Runtime.Serialization.OptionalField()]
        private bool IsTandCReadField;
        
        [System.Runtime.Serialization.OptionalField()]
        private bool IsVATExcludedField;
        
        [System.Runtime.Serialization.OptionalField()]
        private bool IsWithoutVatField;
        
        [System.Runtime.Serialization.OptionalField()]
        private decimal KitFundBalanceField;
        
        [System.Runtime.Serialization.OptionalField()]
        private string LangCodeField;
        
        [System.Runtime.Serialization.OptionalField()]
        private Calritro.APP.Utility.wcfSale.ReferenceData LocationField;
        
        [System.Runtime.Serialization.OptionalField()]
        private long LoggedUserIDField;
        
        [System.Runtime.Serialization.OptionalField()]
        private string NoteField;
        
        [System.Runtime.Serialization.OptionalField()]
        private string OrderReferenceField;
        
        [System.Runtime.Serialization.OptionalField()]
        private int OrderStatusTypeIDField;
        
        [System.Runtime.Serialization.OptionalField()]
        private int OrderValidateIDField;
        
        [System.Runtime.Serialization.OptionalField()]
        private string OrderValidationNoteField;
        
        [System.Runtime.Serialization.OptionalField()]
        private int POReceivedIDField;
        
        [System.Runtime.Serialization.OptionalField()]
        private string POReferenceField;
        
        [System.Runtime.Serialization.OptionalField()]
        private Calritro.APP.Utility.wcfSale.Proof POReferenceProofField;
        
        [System.Runtime.Serialization.OptionalField()]
        private int PacNumberReceivedIDField;
        
        [System.Runtime.Serialization.OptionalField()]
        private decimal PaidAmountField;
        
        [System.Runtime.Serialization.OptionalField()]
        private Calritro.APP.Utility.wcfSale.Payment[] PaymentsField;
        
        [System.Runtime.Serialization.OptionalField()]
        private int SaleAdminEmployeeIDField;
        
        [System.Runtime.Serialization.OptionalField()]
        private System.DateTime SaleDateField;
        
        [System.Runtime.Serialization.OptionalField()]
        private long SaleInvoiceIDField;
        
        [System.Runtime.Serialization.OptionalField()]
        private Calritro.APP.Utility.wcfSale.SaleOrderDetail[] SaleOrderDetailsField;
        
        [System.Runtime.Serialization.OptionalField()]
        private string SaleOrderStatusField;
        
        [System.Runtime.Serialization.OptionalField()]
        private int SaleOrderStatusIDField;
        
        [System.Runtime.Serialization.OptionalField()]
        private string ShortNoteField;
        
        [System.Runtime.Serialization.OptionalField()]
        private Calritro.APP.Utility.wcfSale.ReferenceData SiteField;
        
        [System.Runtime.Serialization.OptionalField()]
        private Calritro.APP.Utility.wcfSale.ReferenceData StockAvailabilityField;
        
        [System.Runtime.Serialization.OptionalField()]
        private Calritro.APP.Utility.wcfSale.Supplier SupplierField;
        
        [System.Runtime.Serialization.OptionalField()]
        private decimal TotalAmountField;
        
        [System.Runtime.Serialization.OptionalField()]
        private decimal TotalDiscountField;
        
        [System.Runtime.Serialization.OptionalField()]
        private decimal TotalInForiegnCurrencyField;
        
        [System.Runtime.Serialization.OptionalField()]
        private decimal TotalKitFundAmountField;
        
        [System.Runtime.Serialization.OptionalField()]
        private decimal TotalStaffCommissionField;
        
        [System.Runtime.Serialization.OptionalField()]
        private decimal TotalTaxField;
        
        [System.Runtime.Serialization.OptionalField()]
        private int TrackableItemIDField;
        
        [System.Runtime.Serialization.OptionalField()]
        private string TrackableNoField;
        
        [System.Runtime.Serialization.OptionalField()]
        private decimal UtilizedKitFundDiscountFromCurrentSaleKitFundField;
        
        [System.Runtime.Serialization.OptionalField()]
        private decimal UtilizedKitFundDiscountFromPreviousKitFundField;
        
        [System.Runtime.Serialization.OptionalField()]
        private string WarrantyNoteField;
        
        [System.Runtime.Serialization.OptionalField()]
        private bool bSaleOrderReveseVatField;
        
        [System.Runtime.Serialization.OptionalField()]
        private bool bSingleInvoiceField;
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Calritro.APP.Utility.wcfSale.AddressVerification AddressVerificationReference {
            get {
                return this.AddressVerificationReferenceField;
            }
            set {
                if ((object.ReferenceEquals(this.AddressVerificationReferenceField, value) != true)) {
                    this.AddressVerificationReferenceField = value;
                    this.RaisePropertyChanged("AddressVerificationReference");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Calritro.APP.Utility.wcfSale.CustomerDealCommission[] AgreedCommissionList {
            get {
                return this.AgreedCommissionListField;
            }
            set {
                if ((object.ReferenceEquals(this.AgreedCommissionListField, value) != true)) {
                    this.AgreedCommissionListField = value;
                    this.RaisePropertyChanged("AgreedCommissionList");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Calritro.APP.Utility.wcfSale.ReferenceData Application {
            get {
                return this.ApplicationField;
            }
            set {
                if ((object.ReferenceEquals(this.ApplicationField, value) != true)) {
                    this.ApplicationField = value;
                    this.RaisePropertyChanged("Application");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int AuthorizedEmployeeID {
            get {
                return this.AuthorizedEmployeeIDField;
            }
            set {
                if ((this.AuthorizedEmployeeIDField.Equals(value) != true)) {
                    this.AuthorizedEmployeeIDField = value;
                    this.RaisePropertyChanged("AuthorizedEmployeeID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int CampaignCodeID {
            get {
                return this.CampaignCodeIDField;
            }
            set {
                if ((this.CampaignCodeIDField.Equals(value) != true)) {
                    this.CampaignCodeIDField = value;
                    this.RaisePropertyChanged("CampaignCodeID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int CashBackPaymentTermID {
            get {
                return this.CashBackPaymentTermIDField;
            }
            set {
                if ((this.CashBackPaymentTermIDField.Equals(value) != true)) {
                    this.CashBackPaymentTermIDField = value;
                    this.RaisePropertyChanged("CashBackPaymentTermID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Calritro.APP.Utility.wcfSale.ReferenceData Channel {
            get {
                return this.ChannelField;
            }
            set {
                if ((object.ReferenceEquals(this.ChannelField, value) != true)) {
                    this.ChannelField = value;
                    this.RaisePropertyChanged("Channel");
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
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ConnectionCompletedID {
            get {
                return this.ConnectionCompletedIDField;
            }
            set {
                if ((this.ConnectionCompletedIDField.Equals(value) != true)) {
                    this.ConnectionCompletedIDField = value;
                    this.RaisePropertyChanged("ConnectionCompletedID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Calritro.APP.Utility.wcfSale.Connection[] Connections {
            get {
                return this.ConnectionsField;
            }
            set {
                if ((object.ReferenceEquals(this.ConnectionsField, value) != true)) {
                    this.ConnectionsField = value;
                    this.RaisePropertyChanged("Connections");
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
        public string CustomerSaleOrderRef {
            get {
                return this.CustomerSaleOrderRefField;
            }
            set {
                if ((object.ReferenceEquals(this.CustomerSaleOrderRefField, value) != true)) {
                    this.CustomerSaleOrderRefField = value;
                    this.RaisePropertyChanged("CustomerSaleOrderRef");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int Cv2AvsApprovedID {
            get {
                return this.Cv2AvsApprovedIDField;
            }
            set {
                if ((this.Cv2AvsApprovedIDField.Equals(value) != true)) {
                    this.Cv2AvsApprovedIDField = value;
                    this.RaisePropertyChanged("Cv2AvsApprovedID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int Cv2AvsCheckResultID {
            get {
                return this.Cv2AvsCheckResultIDField;
            }
            set {
                if ((this.Cv2AvsCheckResultIDField.Equals(value) != true)) {
                    this.Cv2AvsCheckResultIDField = value;
                    this.RaisePropertyChanged("Cv2AvsCheckResultID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int DealID {
            get {
                return this.DealIDField;
            }
            set {
                if ((this.DealIDField.Equals(value) != true)) {
                    this.DealIDField = value;
                    this.RaisePropertyChanged("DealID");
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
        public Calritro.APP.Utility.wcfSale.DeliveryInfo DeliveryInfomation {
            get {
                return this.DeliveryInfomationField;
            }
            set {
                if ((object.ReferenceEquals(this.DeliveryInfomationField, value) != true)) {
                    this.DeliveryInfomationField = value;
                    this.RaisePropertyChanged("DeliveryInfomation");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string DeliveryInstruction {
            get {
                return this.DeliveryInstructionField;
            }
            set {
                if ((object.ReferenceEquals(this.DeliveryInstructionField, value) != true)) {
                    this.DeliveryInstructionField = value;
                    this.RaisePropertyChanged("DeliveryInstruction");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Calritro.APP.Utility.wcfSale.ReferenceData DespatchCompletedStatus {
            get {
                return this.DespatchCompletedStatusField;
            }
            set {
                if ((object.ReferenceEquals(this.DespatchCompletedStatusField, value) != true)) {
                    this.DespatchCompletedStatusField = value;
                    this.RaisePropertyChanged("DespatchCompletedStatus");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime DespatchDate {
            get {
                return this.DespatchDateField;
            }
            set {
                if ((this.DespatchDateField.Equals(value) != true)) {
                    this.DespatchDateField = value;
                    this.RaisePropertyChanged("DespatchDate");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int DuplicateCheckingID {
            get {
                return this.DuplicateCheckingIDField;
            }
            set {
                if ((this.DuplicateCheckingIDField.Equals(value) != true)) {
                    this.DuplicateCheckingIDField = value;
                    this.RaisePropertyChanged("DuplicateCheckingID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public long EmployeeID {
            get {
                return this.EmployeeIDField;
            }
            set {
                if ((this.EmployeeIDField.Equals(value) != true)) {
                    this.EmployeeIDField = value;
                    this.RaisePropertyChanged("EmployeeID");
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
        public int IdentityCheckApprovedID {
            get {
                return this.IdentityCheckApprovedIDField;
            }
            set {
                if ((this.IdentityCheckApprovedIDField.Equals(value) != true)) {
                    this.IdentityCheckApprovedIDField = value;
                    this.RaisePropertyChanged("IdentityCheckApprovedID");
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
        public int InvoiceID {
            get {
                return this.InvoiceIDField;
            }
            set {
                if ((this.InvoiceIDField.Equals(value) != true)) {
                    this.InvoiceIDField = value;
                    this.RaisePropertyChanged("InvoiceID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Calritro.APP.Utility.wcfSale.Invoice[] InvoiceRef {
            get {
                return this.InvoiceRefField;
            }
            set {
                if ((object.ReferenceEquals(this.InvoiceRefField, value) != true)) {
                    this.InvoiceRefField = value;
                    this.RaisePropertyChanged("InvoiceRef");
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
        public bool IsAddressVerificationCompleted {
            get {
                return this.IsAddressVerificationCompletedField;
            }
            set {
                if ((this.IsAddressVerificationCompletedField.Equals(value) != true)) {
                    this.IsAddressVerificationCompletedField = value;
                    this.RaisePropertyChanged("IsAddressVerificationCompleted");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsAllocateKitFundDiscountFromPreBalance {
            get {
                return this.IsAllocateKitFundDiscountFromPreBalanceField;
            }
            set {
                if ((this.IsAllocateKitFundDiscountFromPreBalanceField.Equals(value) != true)) {
                    this.IsAllocateKitFundDiscountFromPreBalanceField = value;
                    this.RaisePropertyChanged("IsAllocateKitFundDiscountFromPreBalance");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsBackOrdered {
            get {
                return this.IsBackOrderedField;
            }
            set {
                if ((this.IsBackOrderedField.Equals(value) != true)) {
                    this.IsBackOrderedField = value;
                    this.RaisePropertyChanged("IsBackOrdered");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsCancelRemainder {
            get {
                return this.IsCancelRemainderField;
            }
            set {
                if ((this.IsCancelRemainderField.Equals(value) != true)) {
                    this.IsCancelRemainderField = value;
                    this.RaisePropertyChanged("IsCancelRemainder");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsCreditApproved {
            get {
                return this.IsCreditApprovedField;
            }
            set {
                if ((this.IsCreditApprovedField.Equals(value) != true)) {
                    this.IsCreditApprovedField = value;
                    this.RaisePropertyChanged("IsCreditApproved");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsCreditCheckCompleted {
            get {
                return this.IsCreditCheckCompletedField;
            }
            set {
                if ((this.IsCreditCheckCompletedField.Equals(value) != true)) {
                    this.IsCreditCheckCompletedField = value;
                    this.RaisePropertyChanged("IsCreditCheckCompleted");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsMergeInvoice {
            get {
                return this.IsMergeInvoiceField;
            }
            set {
                if ((this.IsMergeInvoiceField.Equals(value) != true)) {
                    this.IsMergeInvoiceField = value;
                    this.RaisePropertyChanged("IsMergeInvoice");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsMinimumMarginApproved {
            get {
                return this.IsMinimumMarginApprovedField;
            }
            set {
                if ((this.IsMinimumMarginApprovedField.Equals(value) != true)) {
                    this.IsMinimumMarginApprovedField = value;
                    this.RaisePropertyChanged("IsMinimumMarginApproved");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsOnlyCreditApproval {
            get {
                return this.IsOnlyCreditApprovalField;
            }
            set {
                if ((this.IsOnlyCreditApprovalField.Equals(value) != true)) {
                    this.IsOnlyCreditApprovalField = value;
                    this.RaisePropertyChanged("IsOnlyCreditApproval");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsPartialDeliveryAccepted {
            get {
                return this.IsPartialDeliveryAcceptedField;
            }
            set {
                if ((this.IsPartialDeliveryAcceptedField.Equals(value) != true)) {
                    this.IsPartialDeliveryAcceptedField = value;
                    this.RaisePropertyChanged("IsPartialDeliveryAccepted");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsPickListNotRequired {
            get {
                return this.IsPickListNotRequiredField;
            }
            set {
                if ((this.IsPickListNotRequiredField.Equals(value) != true)) {
                    this.IsPickListNotRequiredField = value;
                    this.RaisePropertyChanged("IsPickListNotRequired");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsRequirementCompleted {
            get {
                return this.IsRequirementCompletedField;
            }
            set {
                if ((this.IsRequirementCompletedField.Equals(value) != true)) {
                    this.IsRequirementCompletedField = value;
                    this.RaisePropertyChanged("IsRequirementCompleted");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsSaleOrderApproved {
            get {
                return this.IsSaleOrderApprovedField;
            }
            set {
                if ((this.IsSaleOrderApprovedField.Equals(value) != true)) {
                    this.IsSaleOrderApprovedField = value;
                    this.RaisePropertyChanged("IsSaleOrderApproved");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsSaleOrderValidated {
            get {
                return this.IsSaleOrderValidatedField;
            }
            set {
                if ((this.IsSaleOrderValidatedField.Equals(value) != true)) {
                    this.IsSaleOrderValidatedField = value;
                    this.RaisePropertyChanged("IsSaleOrderValidated");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsTandCRead {
            get {
                return this.IsTandCReadField;
            }
            set {
                if ((this.IsTandCReadField.Equals(value) != true)) {
                    this.IsTandCReadField = value;
                    this.RaisePropertyChanged("IsTandCRead");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsVATExcluded {
            get {
                return this.IsVATExcludedField;
            }
            set {
                if ((this.IsVATExcludedField.Equals(value) != true)) {
                    this.IsVATExcludedField = value;
                    this.RaisePropertyChanged("IsVATExcluded");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsWithoutVat {
            get {
                return this.IsWithoutVatField;
            }
            set {
                if ((this.IsWithoutVatField.Equals(value) != true)) {
                    this.IsWithoutVatField = value;
                    this.RaisePropertyChanged("IsWithoutVat");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public decimal KitFundBalance {
            get {
                return this.KitFundBalanceField;
            }
            set {
                if ((this.KitFundBalanceField.Equals(value) != true)) {
                    this.KitFundBalanceField = value;
                    this.RaisePropertyChanged("KitFundBalance");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string LangCode {
            get {
                return this.LangCodeField;
            }
            set {
                if ((object.ReferenceEquals(this.LangCodeField, value) != true)) {
                    this.LangCodeField = value;
                    this.RaisePropertyChanged("LangCode");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Calritro.APP.Utility.wcfSale.ReferenceData Location {
            get {
                return this.LocationField;
            }
            set {
                if ((object.ReferenceEquals(this.LocationField, value) != true)) {
                    this.LocationField = value;
                    this.RaisePropertyChanged("Location");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public long LoggedUserID {
            get {
                return this.LoggedUserIDField;
            }
            set {
                if ((this.LoggedUserIDField.Equals(value) != true)) {
                    this.LoggedUserIDField = value;
                    this.RaisePropertyChanged("LoggedUserID");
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
        public string OrderReference {
            get {
                return this.OrderReferenceField;
            }
            set {
                if ((object.ReferenceEquals(this.OrderReferenceField, value) != true)) {
                    this.OrderReferenceField = value;
                    this.RaisePropertyChanged("OrderReference");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int OrderStatusTypeID {
            get {
                return this.OrderStatusTypeIDField;
            }
            set {
                if ((this.OrderStatusTypeIDField.Equals(value) != true)) {
                    this.OrderStatusTypeIDField = value;
                    this.RaisePropertyChanged("OrderStatusTypeID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int OrderValidateID {
            get {
                return this.OrderValidateIDField;
            }
            set {
                if ((this.OrderValidateIDField.Equals(value) != true)) {
                    this.OrderValidateIDField = value;
                    this.RaisePropertyChanged("OrderValidateID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string OrderValidationNote {
            get {
                return this.OrderValidationNoteField;
            }
            set {
                if ((object.ReferenceEquals(this.OrderValidationNoteField, value) != true)) {
                    this.OrderValidationNoteField = value;
                    this.RaisePropertyChanged("OrderValidationNote");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int POReceivedID {
            get {
                return this.POReceivedIDField;
            }
            set {
                if ((this.POReceivedIDField.Equals(value) != true)) {
                    this.POReceivedIDField = value;
                    this.RaisePropertyChanged("POReceivedID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string POReference {
            get {
                return this.POReferenceField;
            }
            set {
                if ((object.ReferenceEquals(this.POReferenceField, value) != true)) {
                    this.POReferenceField = value;
                    this.RaisePropertyChanged("POReference");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Calritro.APP.Utility.wcfSale.Proof POReferenceProof {
            get {
                return this.POReferenceProofField;
            }
            set {
                if ((object.ReferenceEquals(this.POReferenceProofField, value) != true)) {
                    this.POReferenceProofField = value;
                    this.RaisePropertyChanged("POReferenceProof");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int PacNumberReceivedID {
            get {
                return this.PacNumberReceivedIDField;
            }
            set {
                if ((this.PacNumberReceivedIDField.Equals(value) != true)) {
                    this.PacNumberReceivedIDField = value;
                    this.RaisePropertyChanged("PacNumberReceivedID");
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
        public Calritro.APP.Utility.wcfSale.Payment[] Payments {
            get {
                return this.PaymentsField;
            }
            set {
                if ((object.ReferenceEquals(this.PaymentsField, value) != true)) {
                    this.PaymentsField = value;
                    this.RaisePropertyChanged("Payments");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int SaleAdminEmployeeID {
            get {
                return this.SaleAdminEmployeeIDField;
            }
            set {
                if ((this.SaleAdminEmployeeIDField.Equals(value) != true)) {
                    this.SaleAdminEmployeeIDField = value;
                    this.RaisePropertyChanged("SaleAdminEmployeeID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime SaleDate {
            get {
                return this.SaleDateField;
            }
            set {
                if ((this.SaleDateField.Equals(value) != true)) {
                    this.SaleDateField = value;
                    this.RaisePropertyChanged("SaleDate");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public long SaleInvoiceID {
            get {
                return this.SaleInvoiceIDField;
            }
            set {
                if ((this.SaleInvoiceIDField.Equals(value) != true)) {
                    this.SaleInvoiceIDField = value;
                    this.RaisePropertyChanged("SaleInvoiceID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Calritro.APP.Utility.wcfSale.SaleOrderDetail[] SaleOrderDetails {
            get {
                return this.SaleOrderDetailsField;
            }
            set {
                if ((object.ReferenceEquals(this.SaleOrderDetailsField, value) != true)) {
                    this.SaleOrderDetailsField = value;
                    this.RaisePropertyChanged("SaleOrderDetails");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string SaleOrderStatus {
            get {
                return this.SaleOrderStatusField;
            }
            set {
                if ((object.ReferenceEquals(this.SaleOrderStatusField, value) != true)) {
                    this.SaleOrderStatusField = value;
                    this.RaisePropertyChanged("SaleOrderStatus");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int SaleOrderStatusID {
            get {
                return this.SaleOrderStatusIDField;
            }
            set {
                if ((this.SaleOrderStatusIDField.Equals(value) != true)) {
                    this.SaleOrderStatusIDField = value;
                    this.RaisePropertyChanged("SaleOrderStatusID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ShortNote {
            get {
                return this.ShortNoteField;
            }
            set {
                if ((object.ReferenceEquals(this.ShortNoteField, value) != true)) {
                    this.ShortNoteField = value;
                    this.RaisePropertyChanged("ShortNote");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Calritro.APP.Utility.wcfSale.ReferenceData Site {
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
        public Calritro.APP.Utility.wcfSale.ReferenceData StockAvailability {
            get {
                return this.StockAvailabilityField;
            }
            set {
                if ((object.ReferenceEquals(this.StockAvailabilityField, value) != true)) {
                    this.StockAvailabilityField = value;
                    this.RaisePropertyChanged("StockAvailability");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Calritro.APP.Utility.wcfSale.Supplier Supplier {
            get {
                return this.SupplierField;
            }
            set {
                if ((object.ReferenceEquals(this.SupplierField, value) != true)) {
                    this.SupplierField = value;
                    this.RaisePropertyChanged("Supplier");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public decimal TotalAmount {
            get {
                return this.TotalAmountField;
            }
            set {
                if ((this.TotalAmountField.Equals(value) != true)) {
                    this.TotalAmountField = value;
                    this.RaisePropertyChanged("TotalAmount");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public decimal TotalDiscount {
            get {
                return this.TotalDiscountField;
            }
            set {
                if ((this.TotalDiscountField.Equals(value) != true)) {
                    this.TotalDiscountField = value;
                    this.RaisePropertyChanged("TotalDiscount");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public decimal TotalInForiegnCurrency {
            get {
                return this.TotalInForiegnCurrencyField;
            }
            set {
                if ((this.TotalInForiegnCurrencyField.Equals(value) != true)) {
                    this.TotalInForiegnCurrencyField = value;
                    this.RaisePropertyChanged("TotalInForiegnCurrency");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public decimal TotalKitFundAmount {
            get {
                return this.TotalKitFundAmountField;
            }
            set {
                if ((this.TotalKitFundAmountField.Equals(value) != true)) {
                    this.TotalKitFundAmountField = value;
                    this.RaisePropertyChanged("TotalKitFundAmount");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public decimal TotalStaffCommission {
            get {
                return this.TotalStaffCommissionField;
            }
            set {
                if ((this.TotalStaffCommissionField.Equals(value) != true)) {
                    this.TotalStaffCommissionField = value;
                    this.RaisePropertyChanged("TotalStaffCommission");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public decimal TotalTax {
            get {
                return this.TotalTaxField;
            }
            set {
                if ((this.TotalTaxField.Equals(value) != true)) {
                    this.TotalTaxField = value;
                    this.RaisePropertyChanged("TotalTax");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int TrackableItemID {
            get {
                return this.TrackableItemIDField;
            }
            set {
                if ((this.TrackableItemIDField.Equals(value) != true)) {
                    this.TrackableItemIDField = value;
                    this.RaisePropertyChanged("TrackableItemID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string TrackableNo {
            get {
                return this.TrackableNoField;
            }
            set {
                if ((object.ReferenceEquals(this.TrackableNoField, value) != true)) {
                    this.TrackableNoField = value;
                    this.RaisePropertyChanged("TrackableNo");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public decimal UtilizedKitFundDiscountFromCurrentSaleKitFund {
            get {
                return this.UtilizedKitFundDiscountFromCurrentSaleKitFundField;
            }
            set {
                if ((this.UtilizedKitFundDiscountFromCurrentSaleKitFundField.Equals(value) != true)) {
                    this.UtilizedKitFundDiscountFromCurrentSaleKitFundField = value;
                    this.RaisePropertyChanged("UtilizedKitFundDiscountFromCurrentSaleKitFund");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public decimal UtilizedKitFundDiscountFromPreviousKitFund {
            get {
                return this.UtilizedKitFundDiscountFromPreviousKitFundField;
            }
            set {
                if ((this.UtilizedKitFundDiscountFromPreviousKitFundField.Equals(value) != true)) {
                    this.UtilizedKitFundDiscountFromPreviousKitFundField = value;
                    this.RaisePropertyChanged("UtilizedKitFundDiscountFromPreviousKitFund");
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
        public bool bSaleOrderReveseVat {
            get {
                return this.bSaleOrderReveseVatField;
            }
            set {
                if ((this.bSaleOrderReveseVatField.Equals(value) != true)) {
                    this.bSaleOrderReveseVatField = value;
                    this.RaisePropertyChanged("bSaleOrderReveseVat");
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
    }
}
