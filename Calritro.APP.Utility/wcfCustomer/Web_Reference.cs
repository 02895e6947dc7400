namespace Calritro.APP.Utility.wcfCustomer {
    using System.Diagnostics;
    using System.Xml.Serialization;
    using System;
    using System.Web.Services.Protocols;
    using System.ComponentModel;
    using System.Web.Services;
    using System.Runtime.Serialization;
    
    
    [System.Runtime.Serialization.DataContractAttribute(Name="B2bCustomerActivityHistory", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Customer")]
    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    public class B2bCustomerActivityHistory : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        
        [System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string DataDateField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int DataIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string DataValField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int TypeIDField;
        
        private System.ComponentModel.PropertyChangedEventHandler PropertyChanged1;
        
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
        public string DataDate {
            get {
                return this.DataDateField;
            }
            set {
                if ((object.ReferenceEquals(this.DataDateField, value) != true)) {
                    this.DataDateField = value;
                    this.RaisePropertyChanged("DataDate");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int DataID {
            get {
                return this.DataIDField;
            }
            set {
                if ((this.DataIDField.Equals(value) != true)) {
                    this.DataIDField = value;
                    this.RaisePropertyChanged("DataID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string DataVal {
            get {
                return this.DataValField;
            }
            set {
                if ((object.ReferenceEquals(this.DataValField, value) != true)) {
                    this.DataValField = value;
                    this.RaisePropertyChanged("DataVal");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int TypeID {
            get {
                return this.TypeIDField;
            }
            set {
                if ((this.TypeIDField.Equals(value) != true)) {
                    this.TypeIDField = value;
                    this.RaisePropertyChanged("TypeID");
                }
            }
        }
        
        public event System.ComponentModel.PropertyChangedEventHandler PropertyChanged {
            add {
                System.ComponentModel.PropertyChangedEventHandler propertyChanged1 = this.PropertyChanged1;
                System.ComponentModel.PropertyChangedEventHandler propertyChanged2;
                do {
                    propertyChanged2 = propertyChanged1;
                    System.ComponentModel.PropertyChangedEventHandler propertyChanged3 = ((System.ComponentModel.PropertyChangedEventHandler)(System.Delegate.Combine(propertyChanged2, value)));
                    propertyChanged1 = System.Threading.Interlocked.CompareExchange(ref this.PropertyChanged1, propertyChanged3, propertyChanged2);
                }
                while ((propertyChanged1 != propertyChanged2));
            }
            remove {
                System.ComponentModel.PropertyChangedEventHandler propertyChanged1 = this.PropertyChanged1;
                System.ComponentModel.PropertyChangedEventHandler propertyChanged2;
                do {
                    propertyChanged2 = propertyChanged1;
                    System.ComponentModel.PropertyChangedEventHandler propertyChanged3 = ((System.ComponentModel.PropertyChangedEventHandler)(System.Delegate.Remove(propertyChanged2, value)));
                    propertyChanged1 = System.Threading.Interlocked.CompareExchange(ref this.PropertyChanged1, propertyChanged3, propertyChanged2);
                }
                while ((propertyChanged1 != propertyChanged2));
            }
        }
        
        protected void RaisePropertyChanged(string propertyName) {
            System.ComponentModel.PropertyChangedEventHandler propertyChanged = this.PropertyChanged1;
            if ((propertyChanged != null)) {
                propertyChanged(this, new System.ComponentModel.PropertyChangedEventArgs(propertyName));
            }
        }
    }
    
    [System.Runtime.Serialization.DataContractAttribute(Name="B2bCustomerProposeDeal", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Customer")]
    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    public class B2bCustomerProposeDeal : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        
        [System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string ConnectionCategoriesField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ConnectionCountField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int CustomerDealIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int CustomerDealStatusField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string DealNameField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string DealStatusNameField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string NetworksField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int SaleOrderIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string SaleOrderRefField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private double SubTotalField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private double TotalKITFundField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private double TotalMRCField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private double TotalValueField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool bProposalSentField;
        
        private System.ComponentModel.PropertyChangedEventHandler PropertyChanged1;
        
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
        public string ConnectionCategories {
            get {
                return this.ConnectionCategoriesField;
            }
            set {
                if ((object.ReferenceEquals(this.ConnectionCategoriesField, value) != true)) {
                    this.ConnectionCategoriesField = value;
                    this.RaisePropertyChanged("ConnectionCategories");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ConnectionCount {
            get {
                return this.ConnectionCountField;
            }
            set {
                if ((this.ConnectionCountField.Equals(value) != true)) {
                    this.ConnectionCountField = value;
                    this.RaisePropertyChanged("ConnectionCount");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int CustomerDealID {
            get {
                return this.CustomerDealIDField;
            }
            set {
                if ((this.CustomerDealIDField.Equals(value) != true)) {
                    this.CustomerDealIDField = value;
                    this.RaisePropertyChanged("CustomerDealID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int CustomerDealStatus {
            get {
                return this.CustomerDealStatusField;
            }
            set {
                if ((this.CustomerDealStatusField.Equals(value) != true)) {
                    this.CustomerDealStatusField = value;
                    this.RaisePropertyChanged("CustomerDealStatus");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string DealName {
            get {
                return this.DealNameField;
            }
            set {
                if ((object.ReferenceEquals(this.DealNameField, value) != true)) {
                    this.DealNameField = value;
                    this.RaisePropertyChanged("DealName");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string DealStatusName {
            get {
                return this.DealStatusNameField;
            }
            set {
                if ((object.ReferenceEquals(this.DealStatusNameField, value) != true)) {
                    this.DealStatusNameField = value;
                    this.RaisePropertyChanged("DealStatusName");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string Networks {
            get {
                return this.NetworksField;
            }
            set {
                if ((object.ReferenceEquals(this.NetworksField, value) != true)) {
                    this.NetworksField = value;
                    this.RaisePropertyChanged("Networks");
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
        public string SaleOrderRef {
            get {
                return this.SaleOrderRefField;
            }
            set {
                if ((object.ReferenceEquals(this.SaleOrderRefField, value) != true)) {
                    this.SaleOrderRefField = value;
                    this.RaisePropertyChanged("SaleOrderRef");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public double SubTotal {
            get {
                return this.SubTotalField;
            }
            set {
                if ((this.SubTotalField.Equals(value) != true)) {
                    this.SubTotalField = value;
                    this.RaisePropertyChanged("SubTotal");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public double TotalKITFund {
            get {
                return this.TotalKITFundField;
            }
            set {
                if ((this.TotalKITFundField.Equals(value) != true)) {
                    this.TotalKITFundField = value;
                    this.RaisePropertyChanged("TotalKITFund");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public double TotalMRC {
            get {
                return this.TotalMRCField;
            }
            set {
                if ((this.TotalMRCField.Equals(value) != true)) {
                    this.TotalMRCField = value;
                    this.RaisePropertyChanged("TotalMRC");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public double TotalValue {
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
        public bool bProposalSent {
            get {
                return this.bProposalSentField;
            }
            set {
                if ((this.bProposalSentField.Equals(value) != true)) {
                    this.bProposalSentField = value;
                    this.RaisePropertyChanged("bProposalSent");
                }
            }
        }
        
        public event System.ComponentModel.PropertyChangedEventHandler PropertyChanged {
            add {
                System.ComponentModel.PropertyChangedEventHandler propertyChanged1 = this.PropertyChanged1;
                System.ComponentModel.PropertyChangedEventHandler propertyChanged2;
                do {
                    propertyChanged2 = propertyChanged1;
                    System.ComponentModel.PropertyChangedEventHandler propertyChanged3 = ((System.ComponentModel.PropertyChangedEventHandler)(System.Delegate.Combine(propertyChanged2, value)));
                    propertyChanged1 = System.Threading.Interlocked.CompareExchange(ref this.PropertyChanged1, propertyChanged3, propertyChanged2);
                }
                while ((propertyChanged1 != propertyChanged2));
            }
            remove {
                System.ComponentModel.PropertyChangedEventHandler propertyChanged1 = this.PropertyChanged1;
                System.ComponentModel.PropertyChangedEventHandler propertyChanged2;
                do {
                    propertyChanged2 = propertyChanged1;
                    System.ComponentModel.PropertyChangedEventHandler propertyChanged3 = ((System.ComponentModel.PropertyChangedEventHandler)(System.Delegate.Remove(propertyChanged2, value)));
                    propertyChanged1 = System.Threading.Interlocked.CompareExchange(ref this.PropertyChanged1, propertyChanged3, propertyChanged2);
                }
                while ((propertyChanged1 != propertyChanged2));
            }
        }
        
        protected void RaisePropertyChanged(string propertyName) {
            System.ComponentModel.PropertyChangedEventHandler propertyChanged = this.PropertyChanged1;
            if ((propertyChanged != null)) {
                propertyChanged(this, new System.ComponentModel.PropertyChangedEventArgs(propertyName));
            }
        }
    }
    
    [System.Runtime.Serialization.DataContractAttribute(Name="ProspectSearchParam", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.SearchParams")]
    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    public class ProspectSearchParam : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        
        [System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ProspectIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ProspectTypeIDField;
        
        private System.ComponentModel.PropertyChangedEventHandler PropertyChanged1;
        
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
        public int ProspectID {
            get {
                return this.ProspectIDField;
            }
            set {
                if ((this.ProspectIDField.Equals(value) != true)) {
                    this.ProspectIDField = value;
                    this.RaisePropertyChanged("ProspectID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ProspectTypeID {
            get {
                return this.ProspectTypeIDField;
            }
            set {
                if ((this.ProspectTypeIDField.Equals(value) != true)) {
                    this.ProspectTypeIDField = value;
                    this.RaisePropertyChanged("ProspectTypeID");
                }
            }
        }
        
        public event System.ComponentModel.PropertyChangedEventHandler PropertyChanged {
            add {
                System.ComponentModel.PropertyChangedEventHandler propertyChanged1 = this.PropertyChanged1;
                System.ComponentModel.PropertyChangedEventHandler propertyChanged2;
                do {
                    propertyChanged2 = propertyChanged1;
                    System.ComponentModel.PropertyChangedEventHandler propertyChanged3 = ((System.ComponentModel.PropertyChangedEventHandler)(System.Delegate.Combine(propertyChanged2, value)));
                    propertyChanged1 = System.Threading.Interlocked.CompareExchange(ref this.PropertyChanged1, propertyChanged3, propertyChanged2);
                }
                while ((propertyChanged1 != propertyChanged2));
            }
            remove {
                System.ComponentModel.PropertyChangedEventHandler propertyChanged1 = this.PropertyChanged1;
                System.ComponentModel.PropertyChangedEventHandler propertyChanged2;
                do {
                    propertyChanged2 = propertyChanged1;
                    System.ComponentModel.PropertyChangedEventHandler propertyChanged3 = ((System.ComponentModel.PropertyChangedEventHandler)(System.Delegate.Remove(propertyChanged2, value)));
                    propertyChanged1 = System.Threading.Interlocked.CompareExchange(ref this.PropertyChanged1, propertyChanged3, propertyChanged2);
                }
                while ((propertyChanged1 != propertyChanged2));
            }
        }
        
        protected void RaisePropertyChanged(string propertyName) {
            System.ComponentModel.PropertyChangedEventHandler propertyChanged = this.PropertyChanged1;
            if ((propertyChanged != null)) {
                propertyChanged(this, new System.ComponentModel.PropertyChangedEventArgs(propertyName));
            }
        }
    }
    
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfProspectUpdateDatax2l2pLDs", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    public class BusinessObjectOutOfProspectUpdateDatax2l2pLDs : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        
        [System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ActualRecordsCountField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private ProspectUpdateData[] BusinessObjectListField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ErrorCodeField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string ErrorMessageField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool IsErrorField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string MetaDataField;
        
        private System.ComponentModel.PropertyChangedEventHandler PropertyChanged1;
        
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
        public int ActualRecordsCount {
            get {
                return this.ActualRecordsCountField;
            }
            set {
                if ((this.ActualRecordsCountField.Equals(value) != true)) {
                    this.ActualRecordsCountField = value;
                    this.RaisePropertyChanged("ActualRecordsCount");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public ProspectUpdateData[] BusinessObjectList {
            get {
                return this.BusinessObjectListField;
            }
            set {
                if ((object.ReferenceEquals(this.BusinessObjectListField, value) != true)) {
                    this.BusinessObjectListField = value;
                    this.RaisePropertyChanged("BusinessObjectList");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ErrorCode {
            get {
                return this.ErrorCodeField;
            }
            set {
                if ((this.ErrorCodeField.Equals(value) != true)) {
                    this.ErrorCodeField = value;
                    this.RaisePropertyChanged("ErrorCode");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ErrorMessage {
            get {
                return this.ErrorMessageField;
            }
            set {
                if ((object.ReferenceEquals(this.ErrorMessageField, value) != true)) {
                    this.ErrorMessageField = value;
                    this.RaisePropertyChanged("ErrorMessage");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsError {
            get {
                return this.IsErrorField;
            }
            set {
                if ((this.IsErrorField.Equals(value) != true)) {
                    this.IsErrorField = value;
                    this.RaisePropertyChanged("IsError");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string MetaData {
            get {
                return this.MetaDataField;
            }
            set {
                if ((object.ReferenceEquals(this.MetaDataField, value) != true)) {
                    this.MetaDataField = value;
                    this.RaisePropertyChanged("MetaData");
                }
            }
        }
        
        public event System.ComponentModel.PropertyChangedEventHandler PropertyChanged {
            add {
                System.ComponentModel.PropertyChangedEventHandler propertyChanged1 = this.PropertyChanged1;
                System.ComponentModel.PropertyChangedEventHandler propertyChanged2;
                do {
                    propertyChanged2 = propertyChanged1;
                    System.ComponentModel.PropertyChangedEventHandler propertyChanged3 = ((System.ComponentModel.PropertyChangedEventHandler)(System.Delegate.Combine(propertyChanged2, value)));
                    propertyChanged1 = System.Threading.Interlocked.CompareExchange(ref this.PropertyChanged1, propertyChanged3, propertyChanged2);
                }
                while ((propertyChanged1 != propertyChanged2));
            }
            remove {
                System.ComponentModel.PropertyChangedEventHandler propertyChanged1 = this.PropertyChanged1;
                System.ComponentModel.PropertyChangedEventHandler propertyChanged2;
                do {
                    propertyChanged2 = propertyChanged1;
                    System.ComponentModel.PropertyChangedEventHandler propertyChanged3 = ((System.ComponentModel.PropertyChangedEventHandler)(System.Delegate.Remove(propertyChanged2, value)));
                    propertyChanged1 = System.Threading.Interlocked.CompareExchange(ref this.PropertyChanged1, propertyChanged3, propertyChanged2);
                }
                while ((propertyChanged1 != propertyChanged2));
            }
        }
        
        protected void RaisePropertyChanged(string propertyName) {
            System.ComponentModel.PropertyChangedEventHandler propertyChanged = this.PropertyChanged1;
            if ((propertyChanged != null)) {
                propertyChanged(this, new System.ComponentModel.PropertyChangedEventArgs(propertyName));
            }
        }
    }
}
