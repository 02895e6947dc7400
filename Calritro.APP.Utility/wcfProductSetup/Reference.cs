#pragma warning disable 1591

namespace Calritro.APP.Utility.wcfProductSetup {
    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="DeliveryMethodSearchParams", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.ProductSetUp")]
    [System.SerializableAttribute()]
    public class DeliveryMethodSearchParams : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        
        [System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string DeliverymethodCodeField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string DeliverymethodNameField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool IsActiveField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool IsSearchField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int PageNoField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int PageSizeField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string ProductCategoryField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ProductCategoryIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int SupplierField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string SupplierCodeField;
        
        private System.ComponentModel.PropertyChangedEventHandler PropertyChangedEvent;
        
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
        public string DeliverymethodCode {
            get {
                return this.DeliverymethodCodeField;
            }
            set {
                if ((object.ReferenceEquals(this.DeliverymethodCodeField, value) != true)) {
                    this.DeliverymethodCodeField = value;
                    this.RaisePropertyChanged("DeliverymethodCode");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string DeliverymethodName {
            get {
                return this.DeliverymethodNameField;
            }
            set {
                if ((object.ReferenceEquals(this.DeliverymethodNameField, value) != true)) {
                    this.DeliverymethodNameField = value;
                    this.RaisePropertyChanged("DeliverymethodName");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsActive {
            get {
                return this.IsActiveField;
            }
            set {
                if ((this.IsActiveField.Equals(value) != true)) {
                    this.IsActiveField = value;
                    this.RaisePropertyChanged("IsActive");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsSearch {
            get {
                return this.IsSearchField;
            }
            set {
                if ((this.IsSearchField.Equals(value) != true)) {
                    this.IsSearchField = value;
                    this.RaisePropertyChanged("IsSearch");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int PageNo {
            get {
                return this.PageNoField;
            }
            set {
                if ((this.PageNoField.Equals(value) != true)) {
                    this.PageNoField = value;
                    this.RaisePropertyChanged("PageNo");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int PageSize {
            get {
                return this.PageSizeField;
            }
            set {
                if ((this.PageSizeField.Equals(value) != true)) {
                    this.PageSizeField = value;
                    this.RaisePropertyChanged("PageSize");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ProductCategory {
            get {
                return this.ProductCategoryField;
            }
            set {
                if ((object.ReferenceEquals(this.ProductCategoryField, value) != true)) {
                    this.ProductCategoryField = value;
                    this.RaisePropertyChanged("ProductCategory");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ProductCategoryID {
            get {
                return this.ProductCategoryIDField;
            }
            set {
                if ((this.ProductCategoryIDField.Equals(value) != true)) {
                    this.ProductCategoryIDField = value;
                    this.RaisePropertyChanged("ProductCategoryID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int Supplier {
            get {
                return this.SupplierField;
            }
            set {
                if ((this.SupplierField.Equals(value) != true)) {
                    this.SupplierField = value;
                    this.RaisePropertyChanged("Supplier");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string SupplierCode {
            get {
                return this.SupplierCodeField;
            }
            set {
                if ((object.ReferenceEquals(this.SupplierCodeField, value) != true)) {
                    this.SupplierCodeField = value;
                    this.RaisePropertyChanged("SupplierCode");
                }
            }
        }
        
        public event System.ComponentModel.PropertyChangedEventHandler PropertyChanged {
            add {
                System.ComponentModel.PropertyChangedEventHandler PropertyChangedEvent2 = this.PropertyChangedEvent;
                System.ComponentModel.PropertyChangedEventHandler PropertyChangedEvent3;
                do {
                    PropertyChangedEvent3 = PropertyChangedEvent2;
                    System.ComponentModel.PropertyChangedEventHandler PropertyChangedEvent4 = ((System.ComponentModel.PropertyChangedEventHandler)(System.Delegate.Combine(PropertyChangedEvent3, value)));
                    PropertyChangedEvent2 = System.Threading.Interlocked.CompareExchange(ref this.PropertyChangedEvent, PropertyChangedEvent4, PropertyChangedEvent3);
                }
                while ((PropertyChangedEvent2 != PropertyChangedEvent3));
            }
            remove {
                System.ComponentModel.PropertyChangedEventHandler PropertyChangedEvent2 = this.PropertyChangedEvent;
                System.ComponentModel.PropertyChangedEventHandler PropertyChangedEvent3;
                do {
                    PropertyChangedEvent3 = PropertyChangedEvent2;
                    System.ComponentModel.PropertyChangedEventHandler PropertyChangedEvent4 = ((System.ComponentModel.PropertyChangedEventHandler)(System.Delegate.Remove(PropertyChangedEvent3, value)));
                    PropertyChangedEvent2 = System.Threading.Interlocked.CompareExchange(ref this.PropertyChangedEvent, PropertyChangedEvent4, PropertyChangedEvent3);
                }
                while ((PropertyChangedEvent2 != PropertyChangedEvent3));
            }
        }
        
        protected void RaisePropertyChanged(string propertyName) {
            System.ComponentModel.PropertyChangedEventHandler propertyChanged = this.PropertyChangedEvent;
            if ((propertyChanged != null)) {
                propertyChanged(this, new System.ComponentModel.PropertyChangedEventArgs(propertyName));
            }
        }
    }
    
    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfDelivaryMethodDataeSG3RqeT", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    [System.SerializableAttribute()]
    public class BusinessObjectOutOfDelivaryMethodDataeSG3RqeT : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        
        [System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ActualRecordsCountField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private DelivaryMethodData[] BusinessObjectListField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ErrorCodeField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string ErrorMessageField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool IsErrorField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string MetaDataField;
        
        private System.ComponentModel.PropertyChangedEventHandler PropertyChangedEvent;
        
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
        public DelivaryMethodData[] BusinessObjectList {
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
                System.ComponentModel.PropertyChangedEventHandler PropertyChangedEvent2 = this.PropertyChangedEvent;
                System.ComponentModel.PropertyChangedEventHandler PropertyChangedEvent3;
                do {
                    PropertyChangedEvent3 = PropertyChangedEvent2;
                    System.ComponentModel.PropertyChangedEventHandler PropertyChangedEvent4 = ((System.ComponentModel.PropertyChangedEventHandler)(System.Delegate.Combine(PropertyChangedEvent3, value)));
                    PropertyChangedEvent2 = System.Threading.Interlocked.CompareExchange(ref this.PropertyChangedEvent, PropertyChangedEvent4, PropertyChangedEvent3);
                }
                while ((PropertyChangedEvent2 != PropertyChangedEvent3));
            }
            remove {
                System.ComponentModel.PropertyChangedEventHandler PropertyChangedEvent2 = this.PropertyChangedEvent;
                System.ComponentModel.PropertyChangedEventHandler PropertyChangedEvent3;
                do {
                    PropertyChangedEvent3 = PropertyChangedEvent2;
                    System.ComponentModel.PropertyChangedEventHandler PropertyChangedEvent4 = ((System.ComponentModel.PropertyChangedEventHandler)(System.Delegate.Remove(PropertyChangedEvent3, value)));
                    PropertyChangedEvent2 = System.Threading.Interlocked.CompareExchange(ref this.PropertyChangedEvent, PropertyChangedEvent4, PropertyChangedEvent3);
                }
                while ((PropertyChangedEvent2 != PropertyChangedEvent3));
            }
        }
        
        protected void RaisePropertyChanged(string propertyName) {
            System.ComponentModel.PropertyChangedEventHandler propertyChanged = this.PropertyChangedEvent;
            if ((propertyChanged != null)) {
                propertyChanged(this, new System.ComponentModel.PropertyChangedEventArgs(propertyName));
            }
        }
    }
    
    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="DelivaryMethodData", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.ProductSetUp")]
    [System.SerializableAttribute()]
    public class DelivaryMethodData : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        
        [System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private DeliveryMethodGridData[] DelivaryMethodDataListField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int RecordCountField;
        
        private System.ComponentModel.PropertyChangedEventHandler PropertyChangedEvent;
        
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
        public DeliveryMethodGridData[] DelivaryMethodDataList {
            get {
                return this.DelivaryMethodDataListField;
            }
            set {
                if ((object.ReferenceEquals(this.DelivaryMethodDataListField, value) != true)) {
                    this.DelivaryMethodDataListField = value;
                    this.RaisePropertyChanged("DelivaryMethodDataList");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int RecordCount {
            get {
                return this.RecordCountField;
            }
            set {
                if ((this.RecordCountField.Equals(value) != true)) {
                    this.RecordCountField = value;
                    this.RaisePropertyChanged("RecordCount");
                }
            }
        }
        
        public event System.ComponentModel.PropertyChangedEventHandler PropertyChanged {
            add {
                System.ComponentModel.PropertyChangedEventHandler PropertyChangedEvent2 = this.PropertyChangedEvent;
                System.ComponentModel.PropertyChangedEventHandler PropertyChangedEvent3;
                do {
                    PropertyChangedEvent3 = PropertyChangedEvent2;
                    System.ComponentModel.PropertyChangedEventHandler PropertyChangedEvent4 = ((System.ComponentModel.PropertyChangedEventHandler)(System.Delegate.Combine(PropertyChangedEvent3, value)));
                    PropertyChangedEvent2 = System.Threading.Interlocked.CompareExchange(ref this.PropertyChangedEvent, PropertyChangedEvent4, PropertyChangedEvent3);
                }
                while ((PropertyChangedEvent2 != PropertyChangedEvent3));
            }
            remove {
                System.ComponentModel.PropertyChangedEventHandler PropertyChangedEvent2 = this.PropertyChangedEvent;
                System.ComponentModel.PropertyChangedEventHandler PropertyChangedEvent3;
                do {
                    PropertyChangedEvent3 = PropertyChangedEvent2;
                    System.ComponentModel.PropertyChangedEventHandler PropertyChangedEvent4 = ((System.ComponentModel.PropertyChangedEventHandler)(System.Delegate.Remove(PropertyChangedEvent3, value)));
                    PropertyChangedEvent2 = System.Threading.Interlocked.CompareExchange(ref this.PropertyChangedEvent, PropertyChangedEvent4, PropertyChangedEvent3);
                }
                while ((PropertyChangedEvent2 != PropertyChangedEvent3));
            }
        }
        
        protected void RaisePropertyChanged(string propertyName) {
            System.ComponentModel.PropertyChangedEventHandler propertyChanged = this.PropertyChangedEvent;
            if ((propertyChanged != null)) {
                propertyChanged(this, new System.ComponentModel.PropertyChangedEventArgs(propertyName));
            }
        }
    }
    
    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="DeliveryMethodGridData", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.ProductSetUp")]
    [System.SerializableAttribute()]
    public class DeliveryMethodGridData : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        
        [System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string CreatedDateField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string DeliveryMethodNameField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string DeliverymethodCodeField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int DeliverymethodIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string SupplierNameField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string UserNameField;
        
        private System.ComponentModel.PropertyChangedEventHandler PropertyChangedEvent;
        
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
        public string CreatedDate {
            get {
                return this.CreatedDateField;
            }
            set {
                if ((object.ReferenceEquals(this.CreatedDateField, value) != true)) {
                    this.CreatedDateField = value;
                    this.RaisePropertyChanged("CreatedDate");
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
        public string DeliverymethodCode {
            get {
                return this.DeliverymethodCodeField;
            }
            set {
                if ((object.ReferenceEquals(this.DeliverymethodCodeField, value) != true)) {
                    this.DeliverymethodCodeField = value;
                    this.RaisePropertyChanged("DeliverymethodCode");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int DeliverymethodID {
            get {
                return this.DeliverymethodIDField;
            }
            set {
                if ((this.DeliverymethodIDField.Equals(value) != true)) {
                    this.DeliverymethodIDField = value;
                    this.RaisePropertyChanged("DeliverymethodID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string SupplierName {
            get {
                return this.SupplierNameField;
            }
            set {
                if ((object.ReferenceEquals(this.SupplierNameField, value) != true)) {
                    this.SupplierNameField = value;
                    this.RaisePropertyChanged("SupplierName");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string UserName {
            get {
                return this.UserNameField;
            }
            set {
                if ((object.ReferenceEquals(this.UserNameField, value) != true)) {
                    this.UserNameField = value;
                    this.RaisePropertyChanged("UserName");
                }
            }
        }

        public event System.ComponentModel.PropertyChangedEventHandler PropertyChanged {
            add {
                System.ComponentModel.PropertyChangedEventHandler PropertyChangedEvent2 = this.PropertyChangedEvent;
                System.ComponentModel.PropertyChangedEventHandler PropertyChangedEvent3;
                do {
                    PropertyChangedEvent3 = PropertyChangedEvent2;
                    System.ComponentModel.PropertyChangedEventHandler PropertyChangedEvent4 = ((System.ComponentModel.PropertyChangedEventHandler)(System.Delegate.Combine(PropertyChangedEvent3, value)));
                    PropertyChangedEvent2 = System.Threading.Interlocked.CompareExchange(ref this.PropertyChangedEvent, PropertyChangedEvent4, PropertyChangedEvent3);
                }
                while ((PropertyChangedEvent2 != PropertyChangedEvent3));
            }
            remove {
                System.ComponentModel.PropertyChangedEventHandler PropertyChangedEvent2 = this.PropertyChangedEvent;
                System.ComponentModel.PropertyChangedEventHandler PropertyChangedEvent3;
                do {
                    PropertyChangedEvent3 = PropertyChangedEvent2;
                    System.ComponentModel.PropertyChangedEventHandler PropertyChangedEvent4 = ((System.ComponentModel.PropertyChangedEventHandler)(System.Delegate.Remove(PropertyChangedEvent3, value)));
                    PropertyChangedEvent2 = System.Threading.Interlocked.CompareExchange(ref this.PropertyChangedEvent, PropertyChangedEvent4, PropertyChangedEvent3);
                }
                while ((PropertyChangedEvent2 != PropertyChangedEvent3));
            }
        }
        
        protected void RaisePropertyChanged(string propertyName) {
            System.ComponentModel.PropertyChangedEventHandler propertyChanged = this.PropertyChangedEvent;
            if ((propertyChanged != null)) {
                propertyChanged(this, new System.ComponentModel.PropertyChangedEventArgs(propertyName));
            }
        }

    }
    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="ProductCategoryValidation", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.ProductSetUp")]
    [System.SerializableAttribute()]
    public class ProductCategoryValidation : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        
        [System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ProductCategoryIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ProductIDField;
        
        private System.ComponentModel.PropertyChangedEventHandler PropertyChangedEvent;
        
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
        public int ProductCategoryID {
            get {
                return this.ProductCategoryIDField;
            }
            set {
                if ((this.ProductCategoryIDField.Equals(value) != true)) {
                    this.ProductCategoryIDField = value;
                    this.RaisePropertyChanged("ProductCategoryID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ProductID {
            get {
                return this.ProductIDField;
            }
            set {
                if ((this.ProductIDField.Equals(value) != true)) {
                    this.ProductIDField = value;
                    this.RaisePropertyChanged("ProductID");
                }
            }
        }
        
        public event System.ComponentModel.PropertyChangedEventHandler PropertyChanged {
            add {
                System.ComponentModel.PropertyChangedEventHandler PropertyChangedEvent2 = this.PropertyChangedEvent;
                System.ComponentModel.PropertyChangedEventHandler PropertyChangedEvent3;
                do {
                    PropertyChangedEvent3 = PropertyChangedEvent2;
                    System.ComponentModel.PropertyChangedEventHandler PropertyChangedEvent4 = ((System.ComponentModel.PropertyChangedEventHandler)(System.Delegate.Combine(PropertyChangedEvent3, value)));
                    PropertyChangedEvent2 = System.Threading.Interlocked.CompareExchange(ref this.PropertyChangedEvent, PropertyChangedEvent4, PropertyChangedEvent3);
                }
                while ((PropertyChangedEvent2 != PropertyChangedEvent3));
            }
            remove {
                System.ComponentModel.PropertyChangedEventHandler PropertyChangedEvent2 = this.PropertyChangedEvent;
                System.ComponentModel.PropertyChangedEventHandler PropertyChangedEvent3;
                do {
                    PropertyChangedEvent3 = PropertyChangedEvent2;
                    System.ComponentModel.PropertyChangedEventHandler PropertyChangedEvent4 = ((System.ComponentModel.PropertyChangedEventHandler)(System.Delegate.Remove(PropertyChangedEvent3, value)));
                    PropertyChangedEvent2 = System.Threading.Interlocked.CompareExchange(ref this.PropertyChangedEvent, PropertyChangedEvent4, PropertyChangedEvent3);
                }
                while ((PropertyChangedEvent2 != PropertyChangedEvent3));
            }
        }
        
        protected void RaisePropertyChanged(string propertyName) {
            System.ComponentModel.PropertyChangedEventHandler propertyChanged = this.PropertyChangedEvent;
            if ((propertyChanged != null)) {
                propertyChanged(this, new System.ComponentModel.PropertyChangedEventArgs(propertyName));
            }
        }
    }
}

namespace Calritro.APP.Utility.wcfProductSetup {
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    public class ProductSetupServiceClient : System.ServiceModel.ClientBase<IProductSetupService>, IProductSetupService {
        
        public ProductSetupServiceClient() {
        }
        
        public ProductSetupServiceClient(string endpointConfigurationName) : 
                base(endpointConfigurationName) {
        }
        
        public ProductSetupServiceClient(string endpointConfigurationName, string remoteAddress) : 
                base(endpointConfigurationName, remoteAddress) {
        }
        
        public ProductSetupServiceClient(string endpointConfigurationName, System.ServiceModel.EndpointAddress remoteAddress) : 
                base(endpointConfigurationName, remoteAddress) {
        }
        
        public ProductSetupServiceClient(System.ServiceModel.Channels.Binding binding, System.ServiceModel.EndpointAddress remoteAddress) : 
                base(binding, remoteAddress) {
        }
        
        public BusinessObjectOutOfproductSetupSearchResultCEE1WaCJ ProductSearchForSetup(ProductSetupSearchParam pSearchParams, Authentication pAuthentication) {
            return base.Channel.ProductSearchForSetup(pSearchParams, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfproductSetupSearchResultCEE1WaCJ> ProductSearchForSetupAsync(ProductSetupSearchParam pSearchParams, Authentication pAuthentication) {
            return base.Channel.ProductSearchForSetupAsync(pSearchParams, pAuthentication);
        }
        
        public BusinessObjectOutOfproductUploadHistorySearchResultCEE1WaCJ ProductUploadHistorySearch(ProductSetupSearchParam pSearchParams, Authentication pAuthentication) {
            return base.Channel.ProductUploadHistorySearch(pSearchParams, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfproductUploadHistorySearchResultCEE1WaCJ> ProductUploadHistorySearchAsync(ProductSetupSearchParam pSearchParams, Authentication pAuthentication) {
            return base.Channel.ProductUploadHistorySearchAsync(pSearchParams, pAuthentication);
        }
        
        public BusinessObjectOutOfProductDashBoardDetailZJqFUgk_P ProductDetailsGetForDashBoard(ProductSetupSearchParam pSearchParams, Authentication pAuthentication) {
            return base.Channel.ProductDetailsGetForDashBoard(pSearchParams, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfProductDashBoardDetailZJqFUgk_P> ProductDetailsGetForDashBoardAsync(ProductSetupSearchParam pSearchParams, Authentication pAuthentication) {
            return base.Channel.ProductDetailsGetForDashBoardAsync(pSearchParams, pAuthentication);
        }
        
        public BusinessObjectOutOfProductDownloadZJqFUgk_P ProductDetailsDownload(ProductSetupSearchParam pSearchParams, Authentication pAuthentication) {
            return base.Channel.ProductDetailsDownload(pSearchParams, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfProductDownloadZJqFUgk_P> ProductDetailsDownloadAsync(ProductSetupSearchParam pSearchParams, Authentication pAuthentication) {
            return base.Channel.ProductDetailsDownloadAsync(pSearchParams, pAuthentication);
        }
        
        public BusinessObjectOutOfProductUploadResultZJqFUgk_P ProductDetailsImport(ProductDownload pSearchParams, Authentication pAuthentication) {
            return base.Channel.ProductDetailsImport(pSearchParams, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfProductUploadResultZJqFUgk_P> ProductDetailsImportAsync(ProductDownload pSearchParams, Authentication pAuthentication) {
            return base.Channel.ProductDetailsImportAsync(pSearchParams, pAuthentication);
        }
        
        public BusinessObjectOutOfProductSetupSaveResponeeSG3RqeT AddEditSetupForProduct(ProductSetupDataList[] lst, Authentication pAuthentication) {
            return base.Channel.AddEditSetupForProduct(lst, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfProductSetupSaveResponeeSG3RqeT> AddEditSetupForProductAsync(ProductSetupDataList[] lst, Authentication pAuthentication) {
            return base.Channel.AddEditSetupForProductAsync(lst, pAuthentication);
        }
        
        public BusinessObjectOutOfProductSetUpDataeSG3RqeT ProductSetupDetailesForProduct(ProductSetUpData productSetup, Authentication pAuthentication) {
            return base.Channel.ProductSetupDetailesForProduct(productSetup, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfProductSetUpDataeSG3RqeT> ProductSetupDetailesForProductAsync(ProductSetUpData productSetup, Authentication pAuthentication) {
            return base.Channel.ProductSetupDetailesForProductAsync(productSetup, pAuthentication);
        }
        
        public BusinessObjectOutOfProductTangibleVieweSG3RqeT ProductDetailesForView(ProductTangibleSearchParam searchParams, Authentication pAuthentication) {
            return base.Channel.ProductDetailesForView(searchParams, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfProductTangibleVieweSG3RqeT> ProductDetailesForViewAsync(ProductTangibleSearchParam searchParams, Authentication pAuthentication) {
            return base.Channel.ProductDetailesForViewAsync(searchParams, pAuthentication);
        }
        
        public BusinessObjectOutOfProductTangibleVieweSG3RqeT productDetailesForPopulateGraph(ProductTangibleSearchParam searchParams, Authentication pAuthentication) {
            return base.Channel.productDetailesForPopulateGraph(searchParams, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfProductTangibleVieweSG3RqeT> productDetailesForPopulateGraphAsync(ProductTangibleSearchParam searchParams, Authentication pAuthentication) {
            return base.Channel.productDetailesForPopulateGraphAsync(searchParams, pAuthentication);
        }
        
        public BusinessObjectOutOfProductTangibleVieweSG3RqeT ProductDetailesForpriceList(ProductTangibleSearchParam searchParams, Authentication pAuthentication) {
            return base.Channel.ProductDetailesForpriceList(searchParams, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfProductTangibleVieweSG3RqeT> ProductDetailesForpriceListAsync(ProductTangibleSearchParam searchParams, Authentication pAuthentication) {
            return base.Channel.ProductDetailesForpriceListAsync(searchParams, pAuthentication);
        }
        
        public BusinessObjectOutOfint ValidateServiceProvider(ProductSetUpData productSetupData, Authentication pAuthentication) {
            return base.Channel.ValidateServiceProvider(productSetupData, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfint> ValidateServiceProviderAsync(ProductSetUpData productSetupData, Authentication pAuthentication) {
            return base.Channel.ValidateServiceProviderAsync(productSetupData, pAuthentication);
        }
        
        public BusinessObjectOutOfDelivaryMethodDataeSG3RqeT DeliveryMethodList(DeliveryMethodSearchParams pSearchParams, Authentication pAuthentication) {
            return base.Channel.DeliveryMethodList(pSearchParams, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfDelivaryMethodDataeSG3RqeT> DeliveryMethodListAsync(DeliveryMethodSearchParams pSearchParams, Authentication pAuthentication) {
            return base.Channel.DeliveryMethodListAsync(pSearchParams, pAuthentication);
        }
        
        public BusinessObjectOutOfint ValidaeProductCategoryCommission(ProductCategoryValidation vData, Authentication pAuthentication) {
            return base.Channel.ValidaeProductCategoryCommission(vData, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfint> ValidaeProductCategoryCommissionAsync(ProductCategoryValidation vData, Authentication pAuthentication) {
            return base.Channel.ValidaeProductCategoryCommissionAsync(vData, pAuthentication);
        }
    }
}
#pragma warning restore 1591
