namespace Calritro.APP.Utility.wcfConnection {
    using System.Runtime.Serialization;
    using System;
    
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="ExistingConnectionDetails", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.ConnectionManager")]
    [System.SerializableAttribute()]
    public class ExistingConnectionDetails : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        
        [System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string FileActivatedDateField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string FileDealerCodeField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string FileDisconectedDateField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string FileHandsetCodeField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string FileHandsetTrackableDetailField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int FileImportConnectionActivationDetailIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int FileImportConnectionActivationErrorIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string FileNetworkField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string FileSimCodeField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string FileSimTrackableDetailField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string FileTarrifCodeField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string FileUserNameField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string PhoneNumberField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int SystemConnectionIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string SystemDealerCodeField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string SystemDisconectedDateField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string SystemHandsetTrackableDetailField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string SystemNetworkField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string SystemSimTrackableDetailField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string SystemUserNameField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string SytemHandsetCodeField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string SytemSimCodeField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string SytemTariffCodeField;
        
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
        public string FileActivatedDate {
            get {
                return this.FileActivatedDateField;
            }
            set {
                if ((object.ReferenceEquals(this.FileActivatedDateField, value) != true)) {
                    this.FileActivatedDateField = value;
                    this.RaisePropertyChanged("FileActivatedDate");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string FileDealerCode {
            get {
                return this.FileDealerCodeField;
            }
            set {
                if ((object.ReferenceEquals(this.FileDealerCodeField, value) != true)) {
                    this.FileDealerCodeField = value;
                    this.RaisePropertyChanged("FileDealerCode");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string FileDisconectedDate {
            get {
                return this.FileDisconectedDateField;
            }
            set {
                if ((object.ReferenceEquals(this.FileDisconectedDateField, value) != true)) {
                    this.FileDisconectedDateField = value;
                    this.RaisePropertyChanged("FileDisconectedDate");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string FileHandsetCode {
            get {
                return this.FileHandsetCodeField;
            }
            set {
                if ((object.ReferenceEquals(this.FileHandsetCodeField, value) != true)) {
                    this.FileHandsetCodeField = value;
                    this.RaisePropertyChanged("FileHandsetCode");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string FileHandsetTrackableDetail {
            get {
                return this.FileHandsetTrackableDetailField;
            }
            set {
                if ((object.ReferenceEquals(this.FileHandsetTrackableDetailField, value) != true)) {
                    this.FileHandsetTrackableDetailField = value;
                    this.RaisePropertyChanged("FileHandsetTrackableDetail");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int FileImportConnectionActivationDetailID {
            get {
                return this.FileImportConnectionActivationDetailIDField;
            }
            set {
                if ((this.FileImportConnectionActivationDetailIDField.Equals(value) != true)) {
                    this.FileImportConnectionActivationDetailIDField = value;
                    this.RaisePropertyChanged("FileImportConnectionActivationDetailID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int FileImportConnectionActivationErrorID {
            get {
                return this.FileImportConnectionActivationErrorIDField;
            }
            set {
                if ((this.FileImportConnectionActivationErrorIDField.Equals(value) != true)) {
                    this.FileImportConnectionActivationErrorIDField = value;
                    this.RaisePropertyChanged("FileImportConnectionActivationErrorID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string FileNetwork {
            get {
                return this.FileNetworkField;
            }
            set {
                if ((object.ReferenceEquals(this.FileNetworkField, value) != true)) {
                    this.FileNetworkField = value;
                    this.RaisePropertyChanged("FileNetwork");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string FileSimCode {
            get {
                return this.FileSimCodeField;
            }
            set {
                if ((object.ReferenceEquals(this.FileSimCodeField, value) != true)) {
                    this.FileSimCodeField = value;
                    this.RaisePropertyChanged("FileSimCode");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string FileSimTrackableDetail {
            get {
                return this.FileSimTrackableDetailField;
            }
            set {
                if ((object.ReferenceEquals(this.FileSimTrackableDetailField, value) != true)) {
                    this.FileSimTrackableDetailField = value;
                    this.RaisePropertyChanged("FileSimTrackableDetail");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string FileTarrifCode {
            get {
                return this.FileTarrifCodeField;
            }
            set {
                if ((object.ReferenceEquals(this.FileTarrifCodeField, value) != true)) {
                    this.FileTarrifCodeField = value;
                    this.RaisePropertyChanged("FileTarrifCode");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string FileUserName {
            get {
                return this.FileUserNameField;
            }
            set {
                if ((object.ReferenceEquals(this.FileUserNameField, value) != true)) {
                    this.FileUserNameField = value;
                    this.RaisePropertyChanged("FileUserName");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string PhoneNumber {
            get {
                return this.PhoneNumberField;
            }
            set {
                if ((object.ReferenceEquals(this.PhoneNumberField, value) != true)) {
                    this.PhoneNumberField = value;
                    this.RaisePropertyChanged("PhoneNumber");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int SystemConnectionID {
            get {
                return this.SystemConnectionIDField;
            }
            set {
                if ((this.SystemConnectionIDField.Equals(value) != true)) {
                    this.SystemConnectionIDField = value;
                    this.RaisePropertyChanged("SystemConnectionID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string SystemDealerCode {
            get {
                return this.SystemDealerCodeField;
            }
            set {
                if ((object.ReferenceEquals(this.SystemDealerCodeField, value) != true)) {
                    this.SystemDealerCodeField = value;
                    this.RaisePropertyChanged("SystemDealerCode");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string SystemDisconectedDate {
            get {
                return this.SystemDisconectedDateField;
            }
            set {
                if ((object.ReferenceEquals(this.SystemDisconectedDateField, value) != true)) {
                    this.SystemDisconectedDateField = value;
                    this.RaisePropertyChanged("SystemDisconectedDate");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string SystemHandsetTrackableDetail {
            get {
                return this.SystemHandsetTrackableDetailField;
            }
            set {
                if ((object.ReferenceEquals(this.SystemHandsetTrackableDetailField, value) != true)) {
                    this.SystemHandsetTrackableDetailField = value;
                    this.RaisePropertyChanged("SystemHandsetTrackableDetail");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string SystemNetwork {
            get {
                return this.SystemNetworkField;
            }
            set {
                if ((object.ReferenceEquals(this.SystemNetworkField, value) != true)) {
                    this.SystemNetworkField = value;
                    this.RaisePropertyChanged("SystemNetwork");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string SystemSimTrackableDetail {
            get {
                return this.SystemSimTrackableDetailField;
            }
            set {
                if ((object.ReferenceEquals(this.SystemSimTrackableDetailField, value) != true)) {
                    this.SystemSimTrackableDetailField = value;
                    this.RaisePropertyChanged("SystemSimTrackableDetail");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string SystemUserName {
            get {
                return this.SystemUserNameField;
            }
            set {
                if ((object.ReferenceEquals(this.SystemUserNameField, value) != true)) {
                    this.SystemUserNameField = value;
                    this.RaisePropertyChanged("SystemUserName");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string SytemHandsetCode {
            get {
                return this.SytemHandsetCodeField;
            }
            set {
                if ((object.ReferenceEquals(this.SytemHandsetCodeField, value) != true)) {
                    this.SytemHandsetCodeField = value;
                    this.RaisePropertyChanged("SytemHandsetCode");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string SytemSimCode {
            get {
                return this.SytemSimCodeField;
            }
            set {
                if ((object.ReferenceEquals(this.SytemSimCodeField, value) != true)) {
                    this.SytemSimCodeField = value;
                    this.RaisePropertyChanged("SytemSimCode");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string SytemTariffCode {
            get {
                return this.SytemTariffCodeField;
            }
            set {
                if ((object.ReferenceEquals(this.SytemTariffCodeField, value) != true)) {
                    this.SytemTariffCodeField = value;
                    this.RaisePropertyChanged("SytemTariffCode");
                }
            }
        }
        
        public event global::System.ComponentModel.PropertyChangedEventHandler PropertyChanged;
        
        protected void RaisePropertyChanged(string propertyName) {
            global::System.ComponentModel.PropertyChangedEventHandler propertyChanged = this.PropertyChanged;
            if ((propertyChanged != null)) {
                propertyChanged(this, new global::System.ComponentModel.PropertyChangedEventArgs(propertyName));
            }
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfFileImportConnectionActivationValidationSummery3oed_SuLI", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    [System.SerializableAttribute()]
    public class BusinessObjectOutOfFileImportConnectionActivationValidationSummery3oed_SuLI : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        
        [System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ActualRecordsCountField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private FileImportConnectionActivationValidationSummery[] BusinessObjectListField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ErrorCodeField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string ErrorMessageField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool IsErrorField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string MetaDataField;
        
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
        public FileImportConnectionActivationValidationSummery[] BusinessObjectList {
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
        
        public event global::System.ComponentModel.PropertyChangedEventHandler PropertyChanged;
        
        protected void RaisePropertyChanged(string propertyName) {
            global::System.ComponentModel.PropertyChangedEventHandler propertyChanged = this.PropertyChanged;
            if ((propertyChanged != null)) {
                propertyChanged(this, new global::System.ComponentModel.PropertyChangedEventArgs(propertyName));
            }
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="FileImportConnectionActivationValidationSummery", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.ConnectionManager" +
        "")]
    [System.SerializableAttribute()]
    public class FileImportConnectionActivationValidationSummery : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        
        [System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ConnectionRuleErrorCountField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int DealerNotFoundErrorCountField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string DescriptionField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ExistingConnectionErrorCountField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int FileImportConnectionActivationIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string FileNameField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string FileReferenceField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string ImportedDateField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool IsScheduledField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int MandatoryDataErrorCountField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int NumberOfActivationsField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int NumberOfConnectionsReadyToImportField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int NumberOfConnectionsWithErrorsField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int NumberOfDesconectionsField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int NumberOfImportedConnectionsField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int OtherErrorCountField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ProductCodeErrorCountField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string ScheduledDateField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string ScheduledTimeField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int SiteIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string StatusField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int StatusIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string UploadedByField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool bDirectField;
        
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
        public int ConnectionRuleErrorCount {
            get {
                return this.ConnectionRuleErrorCountField;
            }
            set {
                if ((this.ConnectionRuleErrorCountField.Equals(value) != true)) {
                    this.ConnectionRuleErrorCountField = value;
                    this.RaisePropertyChanged("ConnectionRuleErrorCount");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int DealerNotFoundErrorCount {
            get {
                return this.DealerNotFoundErrorCountField;
            }
            set {
                if ((this.DealerNotFoundErrorCountField.Equals(value) != true)) {
                    this.DealerNotFoundErrorCountField = value;
                    this.RaisePropertyChanged("DealerNotFoundErrorCount");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string Description {
            get {
                return this.DescriptionField;
            }
            set {
                if ((object.ReferenceEquals(this.DescriptionField, value) != true)) {
                    this.DescriptionField = value;
                    this.RaisePropertyChanged("Description");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ExistingConnectionErrorCount {
            get {
                return this.ExistingConnectionErrorCountField;
            }
            set {
                if ((this.ExistingConnectionErrorCountField.Equals(value) != true)) {
                    this.ExistingConnectionErrorCountField = value;
                    this.RaisePropertyChanged("ExistingConnectionErrorCount");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int FileImportConnectionActivationID {
            get {
                return this.FileImportConnectionActivationIDField;
            }
            set {
                if ((this.FileImportConnectionActivationIDField.Equals(value) != true)) {
                    this.FileImportConnectionActivationIDField = value;
                    this.RaisePropertyChanged("FileImportConnectionActivationID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string FileName {
            get {
                return this.FileNameField;
            }
            set {
                if ((object.ReferenceEquals(this.FileNameField, value) != true)) {
                    this.FileNameField = value;
                    this.RaisePropertyChanged("FileName");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string FileReference {
            get {
                return this.FileReferenceField;
            }
            set {
                if ((object.ReferenceEquals(this.FileReferenceField, value) != true)) {
                    this.FileReferenceField = value;
                    this.RaisePropertyChanged("FileReference");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ImportedDate {
            get {
                return this.ImportedDateField;
            }
            set {
                if ((object.ReferenceEquals(this.ImportedDateField, value) != true)) {
                    this.ImportedDateField = value;
                    this.RaisePropertyChanged("ImportedDate");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsScheduled {
            get {
                return this.IsScheduledField;
            }
            set {
                if ((this.IsScheduledField.Equals(value) != true)) {
                    this.IsScheduledField = value;
                    this.RaisePropertyChanged("IsScheduled");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int MandatoryDataErrorCount {
            get {
                return this.MandatoryDataErrorCountField;
            }
            set {
                if ((this.MandatoryDataErrorCountField.Equals(value) != true)) {
                    this.MandatoryDataErrorCountField = value;
                    this.RaisePropertyChanged("MandatoryDataErrorCount");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int NumberOfActivations {
            get {
                return this.NumberOfActivationsField;
            }
            set {
                if ((this.NumberOfActivationsField.Equals(value) != true)) {
                    this.NumberOfActivationsField = value;
                    this.RaisePropertyChanged("NumberOfActivations");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int NumberOfConnectionsReadyToImport {
            get {
                return this.NumberOfConnectionsReadyToImportField;
            }
            set {
                if ((this.NumberOfConnectionsReadyToImportField.Equals(value) != true)) {
                    this.NumberOfConnectionsReadyToImportField = value;
                    this.RaisePropertyChanged("NumberOfConnectionsReadyToImport");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int NumberOfConnectionsWithErrors {
            get {
                return this.NumberOfConnectionsWithErrorsField;
            }
            set {
                if ((this.NumberOfConnectionsWithErrorsField.Equals(value) != true)) {
                    this.NumberOfConnectionsWithErrorsField = value;
                    this.RaisePropertyChanged("NumberOfConnectionsWithErrors");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int NumberOfDesconections {
            get {
                return this.NumberOfDesconectionsField;
            }
            set {
                if ((this.NumberOfDesconectionsField.Equals(value) != true)) {
                    this.NumberOfDesconectionsField = value;
                    this.RaisePropertyChanged("NumberOfDesconections");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int NumberOfImportedConnections {
            get {
                return this.NumberOfImportedConnectionsField;
            }
            set {
                if ((this.NumberOfImportedConnectionsField.Equals(value) != true)) {
                    this.NumberOfImportedConnectionsField = value;
                    this.RaisePropertyChanged("NumberOfImportedConnections");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int OtherErrorCount {
            get {
                return this.OtherErrorCountField;
            }
            set {
                if ((this.OtherErrorCountField.Equals(value) != true)) {
                    this.OtherErrorCountField = value;
                    this.RaisePropertyChanged("OtherErrorCount");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ProductCodeErrorCount {
            get {
                return this.ProductCodeErrorCountField;
            }
            set {
                if ((this.ProductCodeErrorCountField.Equals(value) != true)) {
                    this.ProductCodeErrorCountField = value;
                    this.RaisePropertyChanged("ProductCodeErrorCount");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ScheduledDate {
            get {
                return this.ScheduledDateField;
            }
            set {
                if ((object.ReferenceEquals(this.ScheduledDateField, value) != true)) {
                    this.ScheduledDateField = value;
                    this.RaisePropertyChanged("ScheduledDate");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ScheduledTime {
            get {
                return this.ScheduledTimeField;
            }
            set {
                if ((object.ReferenceEquals(this.ScheduledTimeField, value) != true)) {
                    this.ScheduledTimeField = value;
                    this.RaisePropertyChanged("ScheduledTime");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int SiteID {
            get {
                return this.SiteIDField;
            }
            set {
                if ((this.SiteIDField.Equals(value) != true)) {
                    this.SiteIDField = value;
                    this.RaisePropertyChanged("SiteID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string Status {
            get {
                return this.StatusField;
            }
            set {
                if ((object.ReferenceEquals(this.StatusField, value) != true)) {
                    this.StatusField = value;
                    this.RaisePropertyChanged("Status");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int StatusID {
            get {
                return this.StatusIDField;
            }
            set {
                if ((this.StatusIDField.Equals(value) != true)) {
                    this.StatusIDField = value;
                    this.RaisePropertyChanged("StatusID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string UploadedBy {
            get {
                return this.UploadedByField;
            }
            set {
                if ((object.ReferenceEquals(this.UploadedByField, value) != true)) {
                    this.UploadedByField = value;
                    this.RaisePropertyChanged("UploadedBy");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool bDirect {
            get {
                return this.bDirectField;
            }
            set {
                if ((this.bDirectField.Equals(value) != true)) {
                    this.bDirectField = value;
                    this.RaisePropertyChanged("bDirect");
                }
            }
        }
        
        public event global::System.ComponentModel.PropertyChangedEventHandler PropertyChanged;
        
        protected void RaisePropertyChanged(string propertyName) {
            global::System.ComponentModel.PropertyChangedEventHandler propertyChanged = this.PropertyChanged;
            if ((propertyChanged != null)) {
                propertyChanged(this, new global::System.ComponentModel.PropertyChangedEventArgs(propertyName));
            }
        }
    }
}
