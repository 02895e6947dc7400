namespace Calritro.APP.Utility.wcfConnection {
    #pragma warning disable 1591
    
    [System.Runtime.Serialization.DataContractAttribute(Name="TrackableItem", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Stock")]
    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    public class TrackableItem : Calritro.APP.Utility.wcfConnection.ModelBase {
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private decimal ActualCostField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string BatchNumberField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int BatchQuantityField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Calritro.APP.Utility.wcfConnection.ReferenceData ContainerField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.DateTime DespatchedDateField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Calritro.APP.Utility.wcfConnection.ReferenceData ItemStatusField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Calritro.APP.Utility.wcfConnection.ReferenceData LocationField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.DateTime ReceivedDateField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Calritro.APP.Utility.wcfConnection.ReferenceData SiteField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int TempIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Calritro.APP.Utility.wcfConnection.TrackableItemNumber[] TrackableItemNumbersField;
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public decimal ActualCost {
            get {
                return this.ActualCostField;
            }
            set {
                if ((this.ActualCostField.Equals(value) != true)) {
                    this.ActualCostField = value;
                    this.RaisePropertyChanged("ActualCost");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string BatchNumber {
            get {
                return this.BatchNumberField;
            }
            set {
                if ((object.ReferenceEquals(this.BatchNumberField, value) != true)) {
                    this.BatchNumberField = value;
                    this.RaisePropertyChanged("BatchNumber");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int BatchQuantity {
            get {
                return this.BatchQuantityField;
            }
            set {
                if ((this.BatchQuantityField.Equals(value) != true)) {
                    this.BatchQuantityField = value;
                    this.RaisePropertyChanged("BatchQuantity");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Calritro.APP.Utility.wcfConnection.ReferenceData Container {
            get {
                return this.ContainerField;
            }
            set {
                if ((object.ReferenceEquals(this.ContainerField, value) != true)) {
                    this.ContainerField = value;
                    this.RaisePropertyChanged("Container");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime DespatchedDate {
            get {
                return this.DespatchedDateField;
            }
            set {
                if ((this.DespatchedDateField.Equals(value) != true)) {
                    this.DespatchedDateField = value;
                    this.RaisePropertyChanged("DespatchedDate");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Calritro.APP.Utility.wcfConnection.ReferenceData ItemStatus {
            get {
                return this.ItemStatusField;
            }
            set {
                if ((object.ReferenceEquals(this.ItemStatusField, value) != true)) {
                    this.ItemStatusField = value;
                    this.RaisePropertyChanged("ItemStatus");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Calritro.APP.Utility.wcfConnection.ReferenceData Location {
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
        public System.DateTime ReceivedDate {
            get {
                return this.ReceivedDateField;
            }
            set {
                if ((this.ReceivedDateField.Equals(value) != true)) {
                    this.ReceivedDateField = value;
                    this.RaisePropertyChanged("ReceivedDate");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Calritro.APP.Utility.wcfConnection.ReferenceData Site {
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
        public int TempID {
            get {
                return this.TempIDField;
            }
            set {
                if ((this.TempIDField.Equals(value) != true)) {
                    this.TempIDField = value;
                    this.RaisePropertyChanged("TempID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Calritro.APP.Utility.wcfConnection.TrackableItemNumber[] TrackableItemNumbers {
            get {
                return this.TrackableItemNumbersField;
            }
            set {
                if ((object.ReferenceEquals(this.TrackableItemNumbersField, value) != true)) {
                    this.TrackableItemNumbersField = value;
                    this.RaisePropertyChanged("TrackableItemNumbers");
                }
            }
        }
    }

    [System.Runtime.Serialization.DataContractAttribute(Name="TrackableItemNumber", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Stock")]
    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    public class TrackableItemNumber : Calritro.APP.Utility.wcfConnection.ModelBase {
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ProductTypeIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Calritro.APP.Utility.wcfConnection.ReferenceData TrackableFormatField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string TrackableNumberField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ValidationResultField;
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ProductTypeID {
            get {
                return this.ProductTypeIDField;
            }
            set {
                if ((this.ProductTypeIDField.Equals(value) != true)) {
                    this.ProductTypeIDField = value;
                    this.RaisePropertyChanged("ProductTypeID");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public Calritro.APP.Utility.wcfConnection.ReferenceData TrackableFormat {
            get {
                return this.TrackableFormatField;
            }
            set {
                if ((object.ReferenceEquals(this.TrackableFormatField, value) != true)) {
                    this.TrackableFormatField = value;
                    this.RaisePropertyChanged("TrackableFormat");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string TrackableNumber {
            get {
                return this.TrackableNumberField;
            }
            set {
                if ((object.ReferenceEquals(this.TrackableNumberField, value) != true)) {
                    this.TrackableNumberField = value;
                    this.RaisePropertyChanged("TrackableNumber");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ValidationResult {
            get {
                return this.ValidationResultField;
            }
            set {
                if ((this.ValidationResultField.Equals(value) != true)) {
                    this.ValidationResultField = value;
                    this.RaisePropertyChanged("ValidationResult");
                }
            }
        }
    }

    [System.Runtime.Serialization.DataContractAttribute(Name="Commission", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Sale")]
    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    public class Commission : Calritro.APP.Utility.wcfConnection.ModelBase {
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string CommisionNameField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Calritro.APP.Utility.wcfConnection.ReferenceData CommisionTypeField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string CommissionReferenceField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Calritro.APP.Utility.wcfConnection.ReferenceData CommissionRuleField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private decimal MarginField;
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string CommisionName {
            get {
                return this.CommisionNameField;
            }
            set {
                if ((object.ReferenceEquals(this.CommisionNameField, value) != true)) {
                    this.CommisionNameField = value;
                    this.RaisePropertyChanged("CommisionName");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Calritro.APP.Utility.wcfConnection.ReferenceData CommisionType {
            get {
                return this.CommisionTypeField;
            }
            set {
                if ((object.ReferenceEquals(this.CommisionTypeField, value) != true)) {
                    this.CommisionTypeField = value;
                    this.RaisePropertyChanged("CommisionType");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string CommissionReference {
            get {
                return this.CommissionReferenceField;
            }
            set {
                if ((object.ReferenceEquals(this.CommissionReferenceField, value) != true)) {
                    this.CommissionReferenceField = value;
                    this.RaisePropertyChanged("CommissionReference");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Calritro.APP.Utility.wcfConnection.ReferenceData CommissionRule {
            get {
                return this.CommissionRuleField;
            }
            set {
                if ((object.ReferenceEquals(this.CommissionRuleField, value) != true)) {
                    this.CommissionRuleField = value;
                    this.RaisePropertyChanged("CommissionRule");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public decimal Margin {
            get {
                return this.MarginField;
            }
            set {
                if ((this.MarginField.Equals(value) != true)) {
                    this.MarginField = value;
                    this.RaisePropertyChanged("Margin");
                }
            }
        }
    }

    [System.Runtime.Serialization.DataContractAttribute(Name="ConnectionDefinition", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Sale")]
    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    public class ConnectionDefinition : Calritro.APP.Utility.wcfConnection.ModelBase {
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int AltConnectionReferenceFormatField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool AltConnectionReferenceFormatMandatoryField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ConnectionAgreementFormatIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ConnectionCategoryIDField;

        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ConnectionReferenceFormatField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool ConnectionReferenceFormatMandatoryField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Calritro.APP.Utility.wcfConnection.ReferenceData ConnectionTypeField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool CreditCheckMandatoryField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Calritro.APP.Utility.wcfConnection.ReferenceData DefinitionField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Calritro.APP.Utility.wcfConnection.ReferenceData NetworkField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int NoofAddressProofsField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int NoofIdentityProofsField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool RANumberMandatoryField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Calritro.APP.Utility.wcfConnection.ReferenceData ServiceProviderField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool bActiveField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool bPrePayField;
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int AltConnectionReferenceFormat {
            get {
                return this.AltConnectionReferenceFormatField;
            }
            set {
                if ((this.AltConnectionReferenceFormatField.Equals(value) != true)) {
                    this.AltConnectionReferenceFormatField = value;
                    this.RaisePropertyChanged("AltConnectionReferenceFormat");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool AltConnectionReferenceFormatMandatory {
            get {
                return this.AltConnectionReferenceFormatMandatoryField;
            }
            set {
                if ((this.AltConnectionReferenceFormatMandatoryField.Equals(value) != true)) {
                    this.AltConnectionReferenceFormatMandatoryField = value;
                    this.RaisePropertyChanged("AltConnectionReferenceFormatMandatory");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ConnectionAgreementFormatID {
            get {
                return this.ConnectionAgreementFormatIDField;
            }
            set {
                if ((this.ConnectionAgreementFormatIDField.Equals(value) != true)) {
                    this.ConnectionAgreementFormatIDField = value;
                    this.RaisePropertyChanged("ConnectionAgreementFormatID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ConnectionCategoryID {
            get {
                return this.ConnectionCategoryIDField;
            }
            set {
                if ((this.ConnectionCategoryIDField.Equals(value) != true)) {
                    this.ConnectionCategoryIDField = value;
                    this.RaisePropertyChanged("ConnectionCategoryID");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ConnectionReferenceFormat {
            get {
                return this.ConnectionReferenceFormatField;
            }
            set {
                if ((this.ConnectionReferenceFormatField.Equals(value) != true)) {
                    this.ConnectionReferenceFormatField = value;
                    this.RaisePropertyChanged("ConnectionReferenceFormat");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool ConnectionReferenceFormatMandatory {
            get {
                return this.ConnectionReferenceFormatMandatoryField;
            }
            set {
                if ((this.ConnectionReferenceFormatMandatoryField.Equals(value) != true)) {
                    this.ConnectionReferenceFormatMandatoryField = value;
                    this.RaisePropertyChanged("ConnectionReferenceFormatMandatory");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Calritro.APP.Utility.wcfConnection.ReferenceData ConnectionType {
            get {
                return this.ConnectionTypeField;
            }
            set {
                if ((object.ReferenceEquals(this.ConnectionTypeField, value) != true)) {
                    this.ConnectionTypeField = value;
                    this.RaisePropertyChanged("ConnectionType");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool CreditCheckMandatory {
            get {
                return this.CreditCheckMandatoryField;
            }
            set {
                if ((this.CreditCheckMandatoryField.Equals(value) != true)) {
                    this.CreditCheckMandatoryField = value;
                    this.RaisePropertyChanged("CreditCheckMandatory");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Calritro.APP.Utility.wcfConnection.ReferenceData Definition {
            get {
                return this.DefinitionField;
            }
            set {
                if ((object.ReferenceEquals(this.DefinitionField, value) != true)) {
                    this.DefinitionField = value;
                    this.RaisePropertyChanged("Definition");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Calritro.APP.Utility.wcfConnection.ReferenceData Network {
            get {
                return this.NetworkField;
            }
            set {
                if ((object.ReferenceEquals(this.NetworkField, value) != true)) {
                    this.NetworkField = value;
                    this.RaisePropertyChanged("Network");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int NoofAddressProofs {
            get {
                return this.NoofAddressProofsField;
            }
            set {
                if ((this.NoofAddressProofsField.Equals(value) != true)) {
                    this.NoofAddressProofsField = value;
                    this.RaisePropertyChanged("NoofAddressProofs");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int NoofIdentityProofs {
            get {
                return this.NoofIdentityProofsField;
            }
            set {
                if ((this.NoofIdentityProofsField.Equals(value) != true)) {
                    this.NoofIdentityProofsField = value;
                    this.RaisePropertyChanged("NoofIdentityProofs");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool RANumberMandatory {
            get {
                return this.RANumberMandatoryField;
            }
            set {
                if ((this.RANumberMandatoryField.Equals(value) != true)) {
                    this.RANumberMandatoryField = value;
                    this.RaisePropertyChanged("RANumberMandatory");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Calritro.APP.Utility.wcfConnection.ReferenceData ServiceProvider {
            get {
                return this.ServiceProviderField;
            }
            set {
                if ((object.ReferenceEquals(this.ServiceProviderField, value) != true)) {
                    this.ServiceProviderField = value;
                    this.RaisePropertyChanged("ServiceProvider");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool bActive {
            get {
                return this.bActiveField;
            }
            set {
                if ((this.bActiveField.Equals(value) != true)) {
                    this.bActiveField = value;
                    this.RaisePropertyChanged("bActive");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool bPrePay {
            get {
                return this.bPrePayField;
            }
            set {
                if ((this.bPrePayField.Equals(value) != true)) {
                    this.bPrePayField = value;
                    this.RaisePropertyChanged("bPrePay");
                }
            }
        }
    }

    [System.Runtime.Serialization.DataContractAttribute(Name="ConnectionComponent", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Sale")]
    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    public class ConnectionComponent : Calritro.APP.Utility.wcfConnection.ModelBase {
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.DateTime ActivatedDateField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int CommissionProviderIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int OrderSequenceNumberField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Calritro.APP.Utility.wcfConnection.Product ProductField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private long ReturnOrderDetailIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private long SaleOrderDetailIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Calritro.APP.Utility.wcfConnection.TrackableItem TrackableItemField;
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime ActivatedDate {
            get {
                return this.ActivatedDateField;
            }
            set {
                if ((this.ActivatedDateField.Equals(value) != true)) {
                    this.ActivatedDateField = value;
                    this.RaisePropertyChanged("ActivatedDate");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int CommissionProviderID {
            get {
                return this.CommissionProviderIDField;
            }
            set {
                if ((this.CommissionProviderIDField.Equals(value) != true)) {
                    this.CommissionProviderIDField = value;
                    this.RaisePropertyChanged("CommissionProviderID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int OrderSequenceNumber {
            get {
                return this.OrderSequenceNumberField;
            }
            set {
                if ((this.OrderSequenceNumberField.Equals(value) != true)) {
                    this.OrderSequenceNumberField = value;
                    this.RaisePropertyChanged("OrderSequenceNumber");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Calritro.APP.Utility.wcfConnection.Product Product {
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
        public long ReturnOrderDetailID {
            get {
                return this.ReturnOrderDetailIDField;
            }
            set {
                if ((this.ReturnOrderDetailIDField.Equals(value) != true)) {
                    this.ReturnOrderDetailIDField = value;
                    this.RaisePropertyChanged("ReturnOrderDetailID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public long SaleOrderDetailID {
            get {
                return this.SaleOrderDetailIDField;
            }
            set {
                if ((this.SaleOrderDetailIDField.Equals(value) != true)) {
                    this.SaleOrderDetailIDField = value;
                    this.RaisePropertyChanged("SaleOrderDetailID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Calritro.APP.Utility.wcfConnection.TrackableItem TrackableItem {
            get {
                return this.TrackableItemField;
            }
            set {
                if ((object.ReferenceEquals(this.TrackableItemField, value) != true)) {
                    this.TrackableItemField = value;
                    this.RaisePropertyChanged("TrackableItem");
                }
            }
        }
    }
    
    #pragma warning restore 1591
}
