namespace Calritro.APP.Utility.wcfConnection {
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.SerializableAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="ProductCommissionElements", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.DealBuilder")]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    public class ProductCommissionElements : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        
        [System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int CommissionElementIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private decimal CommissionValueField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string ElementNameField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ElementTypeIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool IsAgreedField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ProductIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string ProductNameField;
        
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
        public int CommissionElementID {
            get {
                return this.CommissionElementIDField;
            }
            set {
                if ((this.CommissionElementIDField.Equals(value) != true)) {
                    this.CommissionElementIDField = value;
                    this.RaisePropertyChanged("CommissionElementID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public decimal CommissionValue {
            get {
                return this.CommissionValueField;
            }
            set {
                if ((this.CommissionValueField.Equals(value) != true)) {
                    this.CommissionValueField = value;
                    this.RaisePropertyChanged("CommissionValue");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ElementName {
            get {
                return this.ElementNameField;
            }
            set {
                if ((object.ReferenceEquals(this.ElementNameField, value) != true)) {
                    this.ElementNameField = value;
                    this.RaisePropertyChanged("ElementName");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ElementTypeID {
            get {
                return this.ElementTypeIDField;
            }
            set {
                if ((this.ElementTypeIDField.Equals(value) != true)) {
                    this.ElementTypeIDField = value;
                    this.RaisePropertyChanged("ElementTypeID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsAgreed {
            get {
                return this.IsAgreedField;
            }
            set {
                if ((this.IsAgreedField.Equals(value) != true)) {
                    this.IsAgreedField = value;
                    this.RaisePropertyChanged("IsAgreed");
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
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ProductName {
            get {
                return this.ProductNameField;
            }
            set {
                if ((object.ReferenceEquals(this.ProductNameField, value) != true)) {
                    this.ProductNameField = value;
                    this.RaisePropertyChanged("ProductName");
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
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    public class ConnectionServiceClient : System.ServiceModel.ClientBase<IConnectionService>, IConnectionService {
        public ConnectionServiceClient() {
        }

        public ConnectionServiceClient(string endpointConfigurationName) : 
                base(endpointConfigurationName) {
        }

        public ConnectionServiceClient(string endpointConfigurationName, string remoteAddress) : 
                base(endpointConfigurationName, remoteAddress) {
        }

        public ConnectionServiceClient(string endpointConfigurationName, System.ServiceModel.EndpointAddress remoteAddress) : 
                base(endpointConfigurationName, remoteAddress) {
        }

        public ConnectionServiceClient(System.ServiceModel.Channels.Binding binding, System.ServiceModel.EndpointAddress remoteAddress) : 
                base(binding, remoteAddress) {
        }
        
        public Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfConnectionSearchResultM4IKnpqj ConnectionSearchAdvance(Calritro.APP.Utility.wcfConnection.ConnectionsearchParam pSearchParams, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication) {
            return base.Channel.ConnectionSearchAdvance(pSearchParams, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfConnectionSearchResultM4IKnpqj> ConnectionSearchAdvanceAsync(Calritro.APP.Utility.wcfConnection.ConnectionsearchParam pSearchParams, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication) {
            return base.Channel.ConnectionSearchAdvanceAsync(pSearchParams, pAuthentication);
        }
        
        public Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfConnectionSearchResultM4IKnpqj ConnectionSearchSimple(Calritro.APP.Utility.wcfConnection.ConnectionsearchParam pSearchParams, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication) {
            return base.Channel.ConnectionSearchSimple(pSearchParams, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfConnectionSearchResultM4IKnpqj> ConnectionSearchSimpleAsync(Calritro.APP.Utility.wcfConnection.ConnectionsearchParam pSearchParams, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication) {
            return base.Channel.ConnectionSearchSimpleAsync(pSearchParams, pAuthentication);
        }
        
        public Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfConnectionM4IKnpqj ConnectionSelectForApplication(Calritro.APP.Utility.wcfConnection.ConnectionsearchParam pSearchParams, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication) {
            return base.Channel.ConnectionSelectForApplication(pSearchParams, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfConnectionM4IKnpqj> ConnectionSelectForApplicationAsync(Calritro.APP.Utility.wcfConnection.ConnectionsearchParam pSearchParams, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication) {
            return base.Channel.ConnectionSelectForApplicationAsync(pSearchParams, pAuthentication);
        }
        
        public Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfConnectionEditInfo3oed_SuLI ConnectionSelectForConnectionView(Calritro.APP.Utility.wcfConnection.ConnectionsearchParam pSearchParams, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication) {
            return base.Channel.ConnectionSelectForConnectionView(pSearchParams, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfConnectionEditInfo3oed_SuLI> ConnectionSelectForConnectionViewAsync(Calritro.APP.Utility.wcfConnection.ConnectionsearchParam pSearchParams, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication) {
            return base.Channel.ConnectionSelectForConnectionViewAsync(pSearchParams, pAuthentication);
        }
        
        public Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfbase64Binary ConnectionExport(Calritro.APP.Utility.wcfConnection.ConnectionsearchParam pSearchParam, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication) {
            return base.Channel.ConnectionExport(pSearchParam, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfbase64Binary> ConnectionExportAsync(Calritro.APP.Utility.wcfConnection.ConnectionsearchParam pSearchParam, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication) {
            return base.Channel.ConnectionExportAsync(pSearchParam, pAuthentication);
        }
        
        public Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfbase64Binary ConnectionExportForB2B(Calritro.APP.Utility.wcfConnection.ConnectionsearchParam pSearchParam, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication) {
            return base.Channel.ConnectionExportForB2B(pSearchParam, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfbase64Binary> ConnectionExportForB2BAsync(Calritro.APP.Utility.wcfConnection.ConnectionsearchParam pSearchParam, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication) {
            return base.Channel.ConnectionExportForB2BAsync(pSearchParam, pAuthentication);
        }
        
        public Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfConnectionSearchListM4IKnpqj ConnectionSearchForWeb(Calritro.APP.Utility.wcfConnection.ConnectionsearchParam pSearchParam, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication) {
            return base.Channel.ConnectionSearchForWeb(pSearchParam, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfConnectionSearchListM4IKnpqj> ConnectionSearchForWebAsync(Calritro.APP.Utility.wcfConnection.ConnectionsearchParam pSearchParam, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication) {
            return base.Channel.ConnectionSearchForWebAsync(pSearchParam, pAuthentication);
        }
        
        public Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfConnectionEditInfo3oed_SuLI ConnectionDetailsGetForEdit(Calritro.APP.Utility.wcfConnection.ConnectionSelectParam pSearchParam, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication) {
            return base.Channel.ConnectionDetailsGetForEdit(pSearchParam, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfConnectionEditInfo3oed_SuLI> ConnectionDetailsGetForEditAsync(Calritro.APP.Utility.wcfConnection.ConnectionSelectParam pSearchParam, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication) {
            return base.Channel.ConnectionDetailsGetForEditAsync(pSearchParam, pAuthentication);
        }
        
        public Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfMultipleConnectionEditInfo3oed_SuLI MultipleConnectionDetailsGetForEdit(Calritro.APP.Utility.wcfConnection.MultipleConnectionSelectParam pSearchParam, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication) {
            return base.Channel.MultipleConnectionDetailsGetForEdit(pSearchParam, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfMultipleConnectionEditInfo3oed_SuLI> MultipleConnectionDetailsGetForEditAsync(Calritro.APP.Utility.wcfConnection.MultipleConnectionSelectParam pSearchParam, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication) {
            return base.Channel.MultipleConnectionDetailsGetForEditAsync(pSearchParam, pAuthentication);
        }
        
        public Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfint ImportAndValidateConnection(Calritro.APP.Utility.wcfConnection.ImportConnection pSearchParam, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication) {
            return base.Channel.ImportAndValidateConnection(pSearchParam, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfint> ImportAndValidateConnectionAsync(Calritro.APP.Utility.wcfConnection.ImportConnection pSearchParam, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication) {
            return base.Channel.ImportAndValidateConnectionAsync(pSearchParam, pAuthentication);
        }
        
        public Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfConnectionComponentProduct3oed_SuLI ConnectionProductDetailsByCustomer(Calritro.APP.Utility.wcfConnection.ConnectionProductSearchParam pSearchParam, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication) {
            return base.Channel.ConnectionProductDetailsByCustomer(pSearchParam, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfConnectionComponentProduct3oed_SuLI> ConnectionProductDetailsByCustomerAsync(Calritro.APP.Utility.wcfConnection.ConnectionProductSearchParam pSearchParam, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication) {
            return base.Channel.ConnectionProductDetailsByCustomerAsync(pSearchParam, pAuthentication);
        }
        
        public Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfConnectionTrackableItem3oed_SuLI ConnectionTrackableDetailsByCustomer(Calritro.APP.Utility.wcfConnection.ConnectionProductSearchParam pSearchParam, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication) {
            return base.Channel.ConnectionTrackableDetailsByCustomer(pSearchParam, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfConnectionTrackableItem3oed_SuLI> ConnectionTrackableDetailsByCustomerAsync(Calritro.APP.Utility.wcfConnection.ConnectionProductSearchParam pSearchParam, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication) {
            return base.Channel.ConnectionTrackableDetailsByCustomerAsync(pSearchParam, pAuthentication);
        }
        
        public Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfConnectionUploadHistorySummery3oed_SuLI ConnectionUploadHistoryList(Calritro.APP.Utility.wcfConnection.UploadHistorySearchParam pSearchParam, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication) {
            return base.Channel.ConnectionUploadHistoryList(pSearchParam, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfConnectionUploadHistorySummery3oed_SuLI> ConnectionUploadHistoryListAsync(Calritro.APP.Utility.wcfConnection.UploadHistorySearchParam pSearchParam, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication) {
            return base.Channel.ConnectionUploadHistoryListAsync(pSearchParam, pAuthentication);
        }
        
        public Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfConnectionEditInfo3oed_SuLI ConnectionDetailsSave(Calritro.APP.Utility.wcfConnection.ConnectionSaveParam pSearchParam, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication) {
            return base.Channel.ConnectionDetailsSave(pSearchParam, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfConnectionEditInfo3oed_SuLI> ConnectionDetailsSaveAsync(Calritro.APP.Utility.wcfConnection.ConnectionSaveParam pSearchParam, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication) {
            return base.Channel.ConnectionDetailsSaveAsync(pSearchParam, pAuthentication);
        }
        
        public Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfMultipleConnectionEditInfo3oed_SuLI MultipleConnectionDetailsSave(Calritro.APP.Utility.wcfConnection.MultipleConnectionSaveParam pSearchParam, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication) {
            return base.Channel.MultipleConnectionDetailsSave(pSearchParam, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfMultipleConnectionEditInfo3oed_SuLI> MultipleConnectionDetailsSaveAsync(Calritro.APP.Utility.wcfConnection.MultipleConnectionSaveParam pSearchParam, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication) {
            return base.Channel.MultipleConnectionDetailsSaveAsync(pSearchParam, pAuthentication);
        }
        
        public Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfbase64Binary GetFileImportConnetionDetail(int FileImportConnectionID, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication) {
            return base.Channel.GetFileImportConnetionDetail(FileImportConnectionID, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfbase64Binary> GetFileImportConnetionDetailAsync(int FileImportConnectionID, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication) {
            return base.Channel.GetFileImportConnetionDetailAsync(FileImportConnectionID, pAuthentication);
        }
        
        public Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfint ValidateConnectionInfo(Calritro.APP.Utility.wcfConnection.ConnectionValidateParam pSearchParam, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication) {
            return base.Channel.ValidateConnectionInfo(pSearchParam, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfint> ValidateConnectionInfoAsync(Calritro.APP.Utility.wcfConnection.ConnectionValidateParam pSearchParam, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication) {
            return base.Channel.ValidateConnectionInfoAsync(pSearchParam, pAuthentication);
        }
        
        public Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfConnectionActivationFileConfiguration3oed_SuLI GetConnectionActivationConfigurationDetail(int configurationID, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication) {
            return base.Channel.GetConnectionActivationConfigurationDetail(configurationID, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfConnectionActivationFileConfiguration3oed_SuLI> GetConnectionActivationConfigurationDetailAsync(int configurationID, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication) {
            return base.Channel.GetConnectionActivationConfigurationDetailAsync(configurationID, pAuthentication);
        }
        
        public Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfint ConnectionActivationInfoUpload(Calritro.APP.Utility.wcfConnection.ConnectionActivationImport connectionActivationImport, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication) {
            return base.Channel.ConnectionActivationInfoUpload(connectionActivationImport, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfint> ConnectionActivationInfoUploadAsync(Calritro.APP.Utility.wcfConnection.ConnectionActivationImport connectionActivationImport, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication) {
            return base.Channel.ConnectionActivationInfoUploadAsync(connectionActivationImport, pAuthentication);
        }
        
        public Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfboolean FileImportConnectionActivationValidateReferenceExists(string FileReference, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication) {
            return base.Channel.FileImportConnectionActivationValidateReferenceExists(FileReference, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfboolean> FileImportConnectionActivationValidateReferenceExistsAsync(string FileReference, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication) {
            return base.Channel.FileImportConnectionActivationValidateReferenceExistsAsync(FileReference, pAuthentication);
        }
        
        public Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfboolean FileImportConnectionActivationResolveError(Calritro.APP.Utility.wcfConnection.FileImportErrorRecord errorParams, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication) {
            return base.Channel.FileImportConnectionActivationResolveError(errorParams, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfboolean> FileImportConnectionActivationResolveErrorAsync(Calritro.APP.Utility.wcfConnection.FileImportErrorRecord errorParams, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication) {
            return base.Channel.FileImportConnectionActivationResolveErrorAsync(errorParams, pAuthentication);
        }

        public Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfFileImportHistorySearchResult3oed_SuLI ConnectionActivationImportHistory(Calritro.APP.Utility.wcfConnection.FileImportConnectionActivationSearchParams searchParams, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication) {
            return base.Channel.ConnectionActivationImportHistory(searchParams, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfFileImportHistorySearchResult3oed_SuLI> ConnectionActivationImportHistoryAsync(Calritro.APP.Utility.wcfConnection.FileImportConnectionActivationSearchParams searchParams, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication) {
            return base.Channel.ConnectionActivationImportHistoryAsync(searchParams, pAuthentication);
        }
        
        public Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfFileImportExistingConnectionResult3oed_SuLI FileImportConnectionActivationExistingConnectionGet(Calritro.APP.Utility.wcfConnection.FileImportExistingConnectionGetParams searchParams, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication) {
            return base.Channel.FileImportConnectionActivationExistingConnectionGet(searchParams, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfFileImportExistingConnectionResult3oed_SuLI> FileImportConnectionActivationExistingConnectionGetAsync(Calritro.APP.Utility.wcfConnection.FileImportExistingConnectionGetParams searchParams, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication) {
            return base.Channel.FileImportConnectionActivationExistingConnectionGetAsync(searchParams, pAuthentication);
        }
        
        public Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfint FileImportConnectionActivationExistingConnectionMultipleIgnoreError(Calritro.APP.Utility.wcfConnection.FileImportExistingConnectionGetParams searchParams, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication) {
            return base.Channel.FileImportConnectionActivationExistingConnectionMultipleIgnoreError(searchParams, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfint> FileImportConnectionActivationExistingConnectionMultipleIgnoreErrorAsync(Calritro.APP.Utility.wcfConnection.FileImportExistingConnectionGetParams searchParams, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication) {
            return base.Channel.FileImportConnectionActivationExistingConnectionMultipleIgnoreErrorAsync(searchParams, pAuthentication);
        }
        
        public Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfFileImportConnectionActivationValidationSummery3oed_SuLI ConnectionActivationValidationSummary(int fileImportConnectionActivationID, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication) {
            return base.Channel.ConnectionActivationValidationSummary(fileImportConnectionActivationID, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfFileImportConnectionActivationValidationSummery3oed_SuLI> ConnectionActivationValidationSummaryAsync(int fileImportConnectionActivationID, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication) {
            return base.Channel.ConnectionActivationValidationSummaryAsync(fileImportConnectionActivationID, pAuthentication);
        }
        
        public Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfbase64Binary FileImportConnectionActivationGetDetailsForFileDownload(Calritro.APP.Utility.wcfConnection.FileImportConnectionActivationDownloadParams downParams, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication) {
            return base.Channel.FileImportConnectionActivationGetDetailsForFileDownload(downParams, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfbase64Binary> FileImportConnectionActivationGetDetailsForFileDownloadAsync(Calritro.APP.Utility.wcfConnection.FileImportConnectionActivationDownloadParams downParams, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication) {
            return base.Channel.FileImportConnectionActivationGetDetailsForFileDownloadAsync(downParams, pAuthentication);
        }
        
        public Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfboolean FileImportConnectionActivationValidationAction(Calritro.APP.Utility.wcfConnection.FileImportConnectionActivationValidationActionParams activationParams, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication) {
            return base.Channel.FileImportConnectionActivationValidationAction(activationParams, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfboolean> FileImportConnectionActivationValidationActionAsync(Calritro.APP.Utility.wcfConnection.FileImportConnectionActivationValidationActionParams activationParams, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication) {
            return base.Channel.FileImportConnectionActivationValidationActionAsync(activationParams, pAuthentication);
        }
        
        public Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfFileImportAudit7ZVbTCLX ConnectionActivationAuditSummary(Calritro.APP.Utility.wcfConnection.ImportAuditDetailSearchParam pParam, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication) {
            return base.Channel.ConnectionActivationAuditSummary(pParam, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfFileImportAudit7ZVbTCLX> ConnectionActivationAuditSummaryAsync(Calritro.APP.Utility.wcfConnection.ImportAuditDetailSearchParam pParam, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication) {
            return base.Channel.ConnectionActivationAuditSummaryAsync(pParam, pAuthentication);
        }
        
        public Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfConnectionDashboard3oed_SuLI GetConnectionsForDashboard(Calritro.APP.Utility.wcfConnection.ConnectionDashboardSearchParams pParam, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication) {
            return base.Channel.GetConnectionsForDashboard(pParam, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfConnectionDashboard3oed_SuLI> GetConnectionsForDashboardAsync(Calritro.APP.Utility.wcfConnection.ConnectionDashboardSearchParams pParam, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication) {
            return base.Channel.GetConnectionsForDashboardAsync(pParam, pAuthentication);
        }
        
        public Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfint ConnectionTrackableValidateForEdit(Calritro.APP.Utility.wcfConnection.TrackableValidateParam pSearchParam, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication) {
            return base.Channel.ConnectionTrackableValidateForEdit(pSearchParam, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfint> ConnectionTrackableValidateForEditAsync(Calritro.APP.Utility.wcfConnection.TrackableValidateParam pSearchParam, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication) {
            return base.Channel.ConnectionTrackableValidateForEditAsync(pSearchParam, pAuthentication);
        }
        
        public Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfConnectionChanges3oed_SuLI LoadConnectionAuditInfo(Calritro.APP.Utility.wcfConnection.ConnectionChangesSearchParams ConnectionID, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication) {
            return base.Channel.LoadConnectionAuditInfo(ConnectionID, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfConnectionChanges3oed_SuLI> LoadConnectionAuditInfoAsync(Calritro.APP.Utility.wcfConnection.ConnectionChangesSearchParams ConnectionID, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication) {
            return base.Channel.LoadConnectionAuditInfoAsync(ConnectionID, pAuthentication);
        }
        
        public Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfCommissionProductResultpgt4QQUI LoadCommissionProducts(Calritro.APP.Utility.wcfConnection.ConnectionAgreedCommissionProductSearch searchParams, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication) {
            return base.Channel.LoadCommissionProducts(searchParams, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfCommissionProductResultpgt4QQUI> LoadCommissionProductsAsync(Calritro.APP.Utility.wcfConnection.ConnectionAgreedCommissionProductSearch searchParams, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication) {
            return base.Channel.LoadCommissionProductsAsync(searchParams, pAuthentication);
        }
    }
}
