namespace Calritro.APP.Utility.wcfSale {
    using System.Runtime.Serialization;
    using System;
    
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.SerializableAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="PurchaseOrder", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Warehouse")]
    public class PurchaseOrder : ModelBase {
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private decimal DeliveryCostField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private ReferenceData InvoiceSiteField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool IsCompleteField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool IsDeliveryCostAgreedField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool IsSystemGeneratedField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string NoteField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.DateTime OrderDateField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private ReferenceData OrderStatusTypeField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string POReferenceField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private ReferenceData ReceivingSiteField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private ReferenceData SiteField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Supplier SupplierField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private decimal TotalAmountField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private decimal TotalTaxAmountField;
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public decimal DeliveryCost {
            get {
                return this.DeliveryCostField;
            }
            set {
                if ((this.DeliveryCostField.Equals(value) != true)) {
                    this.DeliveryCostField = value;
                    this.RaisePropertyChanged("DeliveryCost");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public ReferenceData InvoiceSite {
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
        public bool IsComplete {
            get {
                return this.IsCompleteField;
            }
            set {
                if ((this.IsCompleteField.Equals(value) != true)) {
                    this.IsCompleteField = value;
                    this.RaisePropertyChanged("IsComplete");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsDeliveryCostAgreed {
            get {
                return this.IsDeliveryCostAgreedField;
            }
            set {
                if ((this.IsDeliveryCostAgreedField.Equals(value) != true)) {
                    this.IsDeliveryCostAgreedField = value;
                    this.RaisePropertyChanged("IsDeliveryCostAgreed");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsSystemGenerated {
            get {
                return this.IsSystemGeneratedField;
            }
            set {
                if ((this.IsSystemGeneratedField.Equals(value) != true)) {
                    this.IsSystemGeneratedField = value;
                    this.RaisePropertyChanged("IsSystemGenerated");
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
        public ReferenceData OrderStatusType {
            get {
                return this.OrderStatusTypeField;
            }
            set {
                if ((object.ReferenceEquals(this.OrderStatusTypeField, value) != true)) {
                    this.OrderStatusTypeField = value;
                    this.RaisePropertyChanged("OrderStatusType");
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
        public ReferenceData ReceivingSite {
            get {
                return this.ReceivingSiteField;
            }
            set {
                if ((object.ReferenceEquals(this.ReceivingSiteField, value) != true)) {
                    this.ReceivingSiteField = value;
                    this.RaisePropertyChanged("ReceivingSite");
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
        public Supplier Supplier {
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
        public decimal TotalTaxAmount {
            get {
                return this.TotalTaxAmountField;
            }
            set {
                if ((this.TotalTaxAmountField.Equals(value) != true)) {
                    this.TotalTaxAmountField = value;
                    this.RaisePropertyChanged("TotalTaxAmount");
                }
            }
        }
    }
    [System.Runtime.Serialization.DataContractAttribute(Name="SupplierReturnDetails", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Warehouse")]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.SerializableAttribute()]
    public class SupplierReturnDetails : ModelBase {
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private decimal CreditedAmountField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string NoteField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Product ProductField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int QuantityField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string SupplierAuthorisationReferenceField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.DateTime SupplierCreditNoteDateField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string SupplierCreditNoteReferenceField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private SupplierReturnItem[] SupplierReturnItemsField;

        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private ReferenceData SupplierReturnReasonField;

        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private decimal ValueField;
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public decimal CreditedAmount {
            get {
                return this.CreditedAmountField;
            }
            set {
                if ((this.CreditedAmountField.Equals(value) != true)) {
                    this.CreditedAmountField = value;
                    this.RaisePropertyChanged("CreditedAmount");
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
        public Product Product {
            get {
                return this.ProductField;
            }
            set {
                if ((object.ReferenceEquals(this.ProductField, value) != true)) {
                    this.ProductField = value;
                    this.RaisePropertyChanged("Product");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int Quantity {
            get {
                return this.QuantityField;
            }
            set {
                if ((this.QuantityField.Equals(value) != true)) {
                    this.QuantityField = value;
                    this.RaisePropertyChanged("Quantity");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string SupplierAuthorisationReference {
            get {
                return this.SupplierAuthorisationReferenceField;
            }
            set {
                if ((object.ReferenceEquals(this.SupplierAuthorisationReferenceField, value) != true)) {
                    this.SupplierAuthorisationReferenceField = value;
                    this.RaisePropertyChanged("SupplierAuthorisationReference");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime SupplierCreditNoteDate {
            get {
                return this.SupplierCreditNoteDateField;
            }
            set {
                if ((this.SupplierCreditNoteDateField.Equals(value) != true)) {
                    this.SupplierCreditNoteDateField = value;
                    this.RaisePropertyChanged("SupplierCreditNoteDate");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string SupplierCreditNoteReference {
            get {
                return this.SupplierCreditNoteReferenceField;
            }
            set {
                if ((object.ReferenceEquals(this.SupplierCreditNoteReferenceField, value) != true)) {
                    this.SupplierCreditNoteReferenceField = value;
                    this.RaisePropertyChanged("SupplierCreditNoteReference");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public SupplierReturnItem[] SupplierReturnItems {
            get {
                return this.SupplierReturnItemsField;
            }
            set {
                if ((object.ReferenceEquals(this.SupplierReturnItemsField, value) != true)) {
                    this.SupplierReturnItemsField = value;
                    this.RaisePropertyChanged("SupplierReturnItems");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public ReferenceData SupplierReturnReason {
            get {
                return this.SupplierReturnReasonField;
            }
            set {
                if ((object.ReferenceEquals(this.SupplierReturnReasonField, value) != true)) {
                    this.SupplierReturnReasonField = value;
                    this.RaisePropertyChanged("SupplierReturnReason");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public decimal Value {
            get {
                return this.ValueField;
            }
            set {
                if ((this.ValueField.Equals(value) != true)) {
                    this.ValueField = value;
                    this.RaisePropertyChanged("Value");
                }
            }
        }
    }
    [System.Runtime.Serialization.DataContractAttribute(Name="SupplierReturnItem", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Warehouse")]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.SerializableAttribute()]
    public class SupplierReturnItem : ModelBase {
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int DespatchDetailIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string InvoiceNumberField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.DateTime LastUpdatedField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int QuantityField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string ReturnCommentField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string SupplierAuthorisationReferenceField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private long SupplierReturnIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int SupplierReturnReasonIDField;

        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private ReferenceData SupplierReturnStatusField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int SupplierReturnStatusIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int TrackableItemIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool bReturnedField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Product productField;
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int DespatchDetailID {
            get {
                return this.DespatchDetailIDField;
            }
            set {
                if ((this.DespatchDetailIDField.Equals(value) != true)) {
                    this.DespatchDetailIDField = value;
                    this.RaisePropertyChanged("DespatchDetailID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string InvoiceNumber {
            get {
                return this.InvoiceNumberField;
            }
            set {
                if ((object.ReferenceEquals(this.InvoiceNumberField, value) != true)) {
                    this.InvoiceNumberField = value;
                    this.RaisePropertyChanged("InvoiceNumber");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime LastUpdated {
            get {
                return this.LastUpdatedField;
            }
            set {
                if ((this.LastUpdatedField.Equals(value) != true)) {
                    this.LastUpdatedField = value;
                    this.RaisePropertyChanged("LastUpdated");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int Quantity {
            get {
                return this.QuantityField;
            }
            set {
                if ((this.QuantityField.Equals(value) != true)) {
                    this.QuantityField = value;
                    this.RaisePropertyChanged("Quantity");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ReturnComment {
            get {
                return this.ReturnCommentField;
            }
            set {
                if ((object.ReferenceEquals(this.ReturnCommentField, value) != true)) {
                    this.ReturnCommentField = value;
                    this.RaisePropertyChanged("ReturnComment");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string SupplierAuthorisationReference {
            get {
                return this.SupplierAuthorisationReferenceField;
            }
            set {
                if ((object.ReferenceEquals(this.SupplierAuthorisationReferenceField, value) != true)) {
                    this.SupplierAuthorisationReferenceField = value;
                    this.RaisePropertyChanged("SupplierAuthorisationReference");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public long SupplierReturnID {
            get {
                return this.SupplierReturnIDField;
            }
            set {
                if ((this.SupplierReturnIDField.Equals(value) != true)) {
                    this.SupplierReturnIDField = value;
                    this.RaisePropertyChanged("SupplierReturnID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int SupplierReturnReasonID {
            get {
                return this.SupplierReturnReasonIDField;
            }
            set {
                if ((this.SupplierReturnReasonIDField.Equals(value) != true)) {
                    this.SupplierReturnReasonIDField = value;
                    this.RaisePropertyChanged("SupplierReturnReasonID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public ReferenceData SupplierReturnStatus {
            get {
                return this.SupplierReturnStatusField;
            }
            set {
                if ((object.ReferenceEquals(this.SupplierReturnStatusField, value) != true)) {
                    this.SupplierReturnStatusField = value;
                    this.RaisePropertyChanged("SupplierReturnStatus");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int SupplierReturnStatusID {
            get {
                return this.SupplierReturnStatusIDField;
            }
            set {
                if ((this.SupplierReturnStatusIDField.Equals(value) != true)) {
                    this.SupplierReturnStatusIDField = value;
                    this.RaisePropertyChanged("SupplierReturnStatusID");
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
        public bool bReturned {
            get {
                return this.bReturnedField;
            }
            set {
                if ((this.bReturnedField.Equals(value) != true)) {
                    this.bReturnedField = value;
                    this.RaisePropertyChanged("bReturned");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Product product {
            get {
                return this.productField;
            }
            set {
                if ((object.ReferenceEquals(this.productField, value) != true)) {
                    this.productField = value;
                    this.RaisePropertyChanged("product");
                }
            }
        }
    }
    [System.Runtime.Serialization.DataContractAttribute(Name="SupplierReturn", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Warehouse")]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.SerializableAttribute()]
    public class SupplierReturn : ModelBase {
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string AuthorizedByField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.DateTime AuthorizedDateField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private ReferenceData CourierField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string CourierTrackingNumberField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.DateTime DateField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private decimal DeliveryCostField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private ReferenceData EmployeeField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string NoteField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private ReferenceData PostReturnStatusField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string ReferenceField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int SendMethodField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private ReferenceData SiteField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Supplier SupplierField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string SupplierAuthorisationReferenceField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string SupplierCreditNoteReferenceField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private decimal SupplierCreditNoteTotalField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private SupplierReturnDetails[] SupplierReturnDetailsField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private ReferenceData SupplierReturnStatusField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private decimal TotalValueField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool bCompleteField;
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string AuthorizedBy {
            get {
                return this.AuthorizedByField;
            }
            set {
                if ((object.ReferenceEquals(this.AuthorizedByField, value) != true)) {
                    this.AuthorizedByField = value;
                    this.RaisePropertyChanged("AuthorizedBy");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime AuthorizedDate {
            get {
                return this.AuthorizedDateField;
            }
            set {
                if ((this.AuthorizedDateField.Equals(value) != true)) {
                    this.AuthorizedDateField = value;
                    this.RaisePropertyChanged("AuthorizedDate");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public ReferenceData Courier {
            get {
                return this.CourierField;
            }
            set {
                if ((object.ReferenceEquals(this.CourierField, value) != true)) {
                    this.CourierField = value;
                    this.RaisePropertyChanged("Courier");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string CourierTrackingNumber {
            get {
                return this.CourierTrackingNumberField;
            }
            set {
                if ((object.ReferenceEquals(this.CourierTrackingNumberField, value) != true)) {
                    this.CourierTrackingNumberField = value;
                    this.RaisePropertyChanged("CourierTrackingNumber");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime Date {
            get {
                return this.DateField;
            }
            set {
                if ((this.DateField.Equals(value) != true)) {
                    this.DateField = value;
                    this.RaisePropertyChanged("Date");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public decimal DeliveryCost {
            get {
                return this.DeliveryCostField;
            }
            set {
                if ((this.DeliveryCostField.Equals(value) != true)) {
                    this.DeliveryCostField = value;
                    this.RaisePropertyChanged("DeliveryCost");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public ReferenceData Employee {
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
        public ReferenceData PostReturnStatus {
            get {
                return this.PostReturnStatusField;
            }
            set {
                if ((object.ReferenceEquals(this.PostReturnStatusField, value) != true)) {
                    this.PostReturnStatusField = value;
                    this.RaisePropertyChanged("PostReturnStatus");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string Reference {
            get {
                return this.ReferenceField;
            }
            set {
                if ((object.ReferenceEquals(this.ReferenceField, value) != true)) {
                    this.ReferenceField = value;
                    this.RaisePropertyChanged("Reference");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int SendMethod {
            get {
                return this.SendMethodField;
            }
            set {
                if ((this.SendMethodField.Equals(value) != true)) {
                    this.SendMethodField = value;
                    this.RaisePropertyChanged("SendMethod");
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
        public Supplier Supplier {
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
        public string SupplierAuthorisationReference {
            get {
                return this.SupplierAuthorisationReferenceField;
            }
            set {
                if ((object.ReferenceEquals(this.SupplierAuthorisationReferenceField, value) != true)) {
                    this.SupplierAuthorisationReferenceField = value;
                    this.RaisePropertyChanged("SupplierAuthorisationReference");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string SupplierCreditNoteReference {
            get {
                return this.SupplierCreditNoteReferenceField;
            }
            set {
                if ((object.ReferenceEquals(this.SupplierCreditNoteReferenceField, value) != true)) {
                    this.SupplierCreditNoteReferenceField = value;
                    this.RaisePropertyChanged("SupplierCreditNoteReference");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public decimal SupplierCreditNoteTotal {
            get {
                return this.SupplierCreditNoteTotalField;
            }
            set {
                if ((this.SupplierCreditNoteTotalField.Equals(value) != true)) {
                    this.SupplierCreditNoteTotalField = value;
                    this.RaisePropertyChanged("SupplierCreditNoteTotal");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public SupplierReturnDetails[] SupplierReturnDetails {
            get {
                return this.SupplierReturnDetailsField;
            }
            set {
                if ((object.ReferenceEquals(this.SupplierReturnDetailsField, value) != true)) {
                    this.SupplierReturnDetailsField = value;
                    this.RaisePropertyChanged("SupplierReturnDetails");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public ReferenceData SupplierReturnStatus {
            get {
                return this.SupplierReturnStatusField;
            }
            set {
                if ((object.ReferenceEquals(this.SupplierReturnStatusField, value) != true)) {
                    this.SupplierReturnStatusField = value;
                    this.RaisePropertyChanged("SupplierReturnStatus");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public decimal TotalValue {
            get {
                return this.TotalValueField;
            }
            set {
                if ((this.TotalValueField.Equals(value) != true)) {
                    this.TotalValueField = value;
                    this.RaisePropertyChanged("TotalValue");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool bComplete {
            get {
                return this.bCompleteField;
            }
            set {
                if ((this.bCompleteField.Equals(value) != true)) {
                    this.bCompleteField = value;
                    this.RaisePropertyChanged("bComplete");
                }
            }
        }
    }
}
