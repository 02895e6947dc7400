namespace Calritro.RentalDocumentGenerate.wcfUtilityService {

    /// <summary>
    /// TimeLineData  Class.
    /// </summary>
    [System.Diagnostics.DebuggerStepThrough()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.SerializableAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name = "TimeLineData", Namespace = "http://schemas.datacontract.org/2004/07/Calritro.Business.Models.C" +
        "ommon")]
    public partial class TimeLineData : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {

        [System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;

        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int DataTypeIDField;

        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string DataValueField;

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
        public int DataTypeID {
            get {
                return this.DataTypeIDField;
            }
            set {
                if ((this.DataTypeIDField.Equals(value) != true)) {
                    this.DataTypeIDField = value;
                    this.RaisePropertyChanged("DataTypeID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string DataValue {
            get {
                return this.DataValueField;
            }
            set {
                if ((object.ReferenceEquals(this.DataValueField, value) != true)) {
                    this.DataValueField = value;
                    this.RaisePropertyChanged("DataValue");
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
    
    /// <summary>
    /// ExportFileSearchParams  Class.
    /// </summary>
    [System.Diagnostics.DebuggerStepThrough()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.SerializableAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name = "ExportFileSearchParams", Namespace = "http://schemas.datacontract.org/2004/07/Calritro.Business.Models.C" +
        "ommon")]
    public partial class ExportFileSearchParams : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        
        [System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int AdvActivationDateTypeField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string AdvActivationEndDateField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string AdvActivationStartDateField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int AdvDisconnectionDateTypeField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string AdvDisconnectionEndDateField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string AdvDisconnectionStartDateField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int AdvMismatchTypeField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int AdvNetworkIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int AdvPhoneNoField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ApplicationIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string BasicSearchTextField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool ByCommissionTypeField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool ByMonthField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool ByPhoneNoField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Calritro.RentalDocumentGenerate.wcfUtilityService.CampaignAnalysisReportDataSearchParams CampaignAnalysisReportSearchParamField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Calritro.RentalDocumentGenerate.wcfUtilityService.PricebookCombinationCommissionSearchParams CombSearchParamsField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int CustomerExternalConnectionIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ExportFileTypeField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int FileImportB2BLeadIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int FileImportConnectionActivationIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int FileImportMissingCodeTypeField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string FileNameField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool IsAdvanceSearchField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool IsAllSelectedField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool IsLeadField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool IsSelectedErrorDownLoadField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string LanguageCodeField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Calritro.RentalDocumentGenerate.wcfUtilityService.SaleReportSearchParam LoyaltySaleReportExportParamField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int MonthField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int PageIndexField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int PageSizeField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Calritro.RentalDocumentGenerate.wcfUtilityService.PricebookProductCommissionSearchParams PbSearchParamsField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int PeriodField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string ProductIDsField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Calritro.RentalDocumentGenerate.wcfUtilityService.QueryResultExportSearchParamBM QueryResultSearchParamField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string SelectedDetailIDsField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int TypeField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ValidationErrorTypeIDField;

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
        public int AdvActivationDateType {
            get {
                return this.AdvActivationDateTypeField;
            }
            set {
                if ((this.AdvActivationDateTypeField.Equals(value) != true)) {
                    this.AdvActivationDateTypeField = value;
                    this.RaisePropertyChanged("AdvActivationDateType");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string AdvActivationEndDate {
            get {
                return this.AdvActivationEndDateField;
            }
            set {
                if ((object.ReferenceEquals(this.AdvActivationEndDateField, value) != true)) {
                    this.AdvActivationEndDateField = value;
                    this.RaisePropertyChanged("AdvActivationEndDate");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string AdvActivationStartDate {
            get {
                return this.AdvActivationStartDateField;
            }
            set {
                if ((object.ReferenceEquals(this.AdvActivationStartDateField, value) != true)) {
                    this.AdvActivationStartDateField = value;
                    this.RaisePropertyChanged("AdvActivationStartDate");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int AdvDisconnectionDateType {
            get {
                return this.AdvDisconnectionDateTypeField;
            }
            set {
                if ((this.AdvDisconnectionDateTypeField.Equals(value) != true)) {
                    this.AdvDisconnectionDateTypeField = value;
                    this.RaisePropertyChanged("AdvDisconnectionDateType");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string AdvDisconnectionEndDate {
            get {
                return this.AdvDisconnectionEndDateField;
            }
            set {
                if ((object.ReferenceEquals(this.AdvDisconnectionEndDateField, value) != true)) {
                    this.AdvDisconnectionEndDateField = value;
                    this.RaisePropertyChanged("AdvDisconnectionEndDate");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string AdvDisconnectionStartDate {
            get {
                return this.AdvDisconnectionStartDateField;
            }
            set {
                if ((object.ReferenceEquals(this.AdvDisconnectionStartDateField, value) != true)) {
                    this.AdvDisconnectionStartDateField = value;
                    this.RaisePropertyChanged("AdvDisconnectionStartDate");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int AdvMismatchType {
            get {
                return this.AdvMismatchTypeField;
            }
            set {
                if ((this.AdvMismatchTypeField.Equals(value) != true)) {
                    this.AdvMismatchTypeField = value;
                    this.RaisePropertyChanged("AdvMismatchType");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int AdvNetworkID {
            get {
                return this.AdvNetworkIDField;
            }
            set {
                if ((this.AdvNetworkIDField.Equals(value) != true)) {
                    this.AdvNetworkIDField = value;
                    this.RaisePropertyChanged("AdvNetworkID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int AdvPhoneNo {
            get {
                return this.AdvPhoneNoField;
            }
            set {
                if ((this.AdvPhoneNoField.Equals(value) != true)) {
                    this.AdvPhoneNoField = value;
                    this.RaisePropertyChanged("AdvPhoneNo");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ApplicationID {
            get {
                return this.ApplicationIDField;
            }
            set {
                if ((this.ApplicationIDField.Equals(value) != true)) {
                    this.ApplicationIDField = value;
                    this.RaisePropertyChanged("ApplicationID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string BasicSearchText {
            get {
                return this.BasicSearchTextField;
            }
            set {
                if ((object.ReferenceEquals(this.BasicSearchTextField, value) != true)) {
                    this.BasicSearchTextField = value;
                    this.RaisePropertyChanged("BasicSearchText");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool ByCommissionType {
            get {
                return this.ByCommissionTypeField;
            }
            set {
                if ((this.ByCommissionTypeField.Equals(value) != true)) {
                    this.ByCommissionTypeField = value;
                    this.RaisePropertyChanged("ByCommissionType");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool ByMonth {
            get {
                return this.ByMonthField;
            }
            set {
                if ((this.ByMonthField.Equals(value) != true)) {
                    this.ByMonthField = value;
                    this.RaisePropertyChanged("ByMonth");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool ByPhoneNo {
            get {
                return this.ByPhoneNoField;
            }
            set {
                if ((this.ByPhoneNoField.Equals(value) != true)) {
                    this.ByPhoneNoField = value;
                    this.RaisePropertyChanged("ByPhoneNo");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Calritro.RentalDocumentGenerate.wcfUtilityService.CampaignAnalysisReportDataSearchParams CampaignAnalysisReportSearchParam {
            get {
                return this.CampaignAnalysisReportSearchParamField;
            }
            set {
                if ((object.ReferenceEquals(this.CampaignAnalysisReportSearchParamField, value) != true)) {
                    this.CampaignAnalysisReportSearchParamField = value;
                    this.RaisePropertyChanged("CampaignAnalysisReportSearchParam");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Calritro.RentalDocumentGenerate.wcfUtilityService.PricebookCombinationCommissionSearchParams CombSearchParams {
            get {
                return this.CombSearchParamsField;
            }
            set {
                if ((object.ReferenceEquals(this.CombSearchParamsField, value) != true)) {
                    this.CombSearchParamsField = value;
                    this.RaisePropertyChanged("CombSearchParams");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int CustomerExternalConnectionID {
            get {
                return this.CustomerExternalConnectionIDField;
            }
            set {
                if ((this.CustomerExternalConnectionIDField.Equals(value) != true)) {
                    this.CustomerExternalConnectionIDField = value;
                    this.RaisePropertyChanged("CustomerExternalConnectionID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ExportFileType {
            get {
                return this.ExportFileTypeField;
            }
            set {
                if ((this.ExportFileTypeField.Equals(value) != true)) {
                    this.ExportFileTypeField = value;
                    this.RaisePropertyChanged("ExportFileType");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int FileImportB2BLeadID {
            get {
                return this.FileImportB2BLeadIDField;
            }
            set {
                if ((this.FileImportB2BLeadIDField.Equals(value) != true)) {
                    this.FileImportB2BLeadIDField = value;
                    this.RaisePropertyChanged("FileImportB2BLeadID");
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
        public int FileImportMissingCodeType {
            get {
                return this.FileImportMissingCodeTypeField;
            }
            set {
                if ((this.FileImportMissingCodeTypeField.Equals(value) != true)) {
                    this.FileImportMissingCodeTypeField = value;
                    this.RaisePropertyChanged("FileImportMissingCodeType");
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
        public bool IsAdvanceSearch {
            get {
                return this.IsAdvanceSearchField;
            }
            set {
                if ((this.IsAdvanceSearchField.Equals(value) != true)) {
                    this.IsAdvanceSearchField = value;
                    this.RaisePropertyChanged("IsAdvanceSearch");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsAllSelected {
            get {
                return this.IsAllSelectedField;
            }
            set {
                if ((this.IsAllSelectedField.Equals(value) != true)) {
                    this.IsAllSelectedField = value;
                    this.RaisePropertyChanged("IsAllSelected");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsLead {
            get {
                return this.IsLeadField;
            }
            set {
                if ((this.IsLeadField.Equals(value) != true)) {
                    this.IsLeadField = value;
                    this.RaisePropertyChanged("IsLead");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsSelectedErrorDownLoad {
            get {
                return this.IsSelectedErrorDownLoadField;
            }
            set {
                if ((this.IsSelectedErrorDownLoadField.Equals(value) != true)) {
                    this.IsSelectedErrorDownLoadField = value;
                    this.RaisePropertyChanged("IsSelectedErrorDownLoad");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string LanguageCode {
            get {
                return this.LanguageCodeField;
            }
            set {
                if ((object.ReferenceEquals(this.LanguageCodeField, value) != true)) {
                    this.LanguageCodeField = value;
                    this.RaisePropertyChanged("LanguageCode");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Calritro.RentalDocumentGenerate.wcfUtilityService.SaleReportSearchParam LoyaltySaleReportExportParam {
            get {
                return this.LoyaltySaleReportExportParamField;
            }
            set {
                if ((object.ReferenceEquals(this.LoyaltySaleReportExportParamField, value) != true)) {
                    this.LoyaltySaleReportExportParamField = value;
                    this.RaisePropertyChanged("LoyaltySaleReportExportParam");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int Month {
            get {
                return this.MonthField;
            }
            set {
                if ((this.MonthField.Equals(value) != true)) {
                    this.MonthField = value;
                    this.RaisePropertyChanged("Month");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int PageIndex {
            get {
                return this.PageIndexField;
            }
            set {
                if ((this.PageIndexField.Equals(value) != true)) {
                    this.PageIndexField = value;
                    this.RaisePropertyChanged("PageIndex");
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
        public Calritro.RentalDocumentGenerate.wcfUtilityService.PricebookProductCommissionSearchParams PbSearchParams {
            get {
                return this.PbSearchParamsField;
            }
            set {
                if ((object.ReferenceEquals(this.PbSearchParamsField, value) != true)) {
                    this.PbSearchParamsField = value;
                    this.RaisePropertyChanged("PbSearchParams");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int Period {
            get {
                return this.PeriodField;
            }
            set {
                if ((this.PeriodField.Equals(value) != true)) {
                    this.PeriodField = value;
                    this.RaisePropertyChanged("Period");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ProductIDs {
            get {
                return this.ProductIDsField;
            }
            set {
                if ((object.ReferenceEquals(this.ProductIDsField, value) != true)) {
                    this.ProductIDsField = value;
                    this.RaisePropertyChanged("ProductIDs");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Calritro.RentalDocumentGenerate.wcfUtilityService.QueryResultExportSearchParamBM QueryResultSearchParam {
            get {
                return this.QueryResultSearchParamField;
            }
            set {
                if ((object.ReferenceEquals(this.QueryResultSearchParamField, value) != true)) {
                    this.QueryResultSearchParamField = value;
                    this.RaisePropertyChanged("QueryResultSearchParam");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string SelectedDetailIDs {
            get {
                return this.SelectedDetailIDsField;
            }
            set {
                if ((object.ReferenceEquals(this.SelectedDetailIDsField, value) != true)) {
                    this.SelectedDetailIDsField = value;
                    this.RaisePropertyChanged("SelectedDetailIDs");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int Type {
            get {
                return this.TypeField;
            }
            set {
                if ((this.TypeField.Equals(value) != true)) {
                    this.TypeField = value;
                    this.RaisePropertyChanged("Type");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ValidationErrorTypeID {
            get {
                return this.ValidationErrorTypeIDField;
            }
            set {
                if ((this.ValidationErrorTypeIDField.Equals(value) != true)) {
                    this.ValidationErrorTypeIDField = value;
                    this.RaisePropertyChanged("ValidationErrorTypeID");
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
    
    /// <summary>
    /// CampaignAnalysisReportDataSearchParams  Class.
    /// </summary>
    [System.Diagnostics.DebuggerStepThrough()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.SerializableAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name = "CampaignAnalysisReportDataSearchParams", Namespace = "http://schemas.datacontract.org/2004/07/Calritro.Business.Models.M" +
        "arketing")]
    public partial class CampaignAnalysisReportDataSearchParams : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        
        [System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int CampaignIdField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ReportTypeIdField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int StatusIdField;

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
        public int CampaignId {
            get {
                return this.CampaignIdField;
            }
            set {
                if ((this.CampaignIdField.Equals(value) != true)) {
                    this.CampaignIdField = value;
                    this.RaisePropertyChanged("CampaignId");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ReportTypeId {
            get {
                return this.ReportTypeIdField;
            }
            set {
                if ((this.ReportTypeIdField.Equals(value) != true)) {
                    this.ReportTypeIdField = value;
                    this.RaisePropertyChanged("ReportTypeId");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int StatusId {
            get {
                return this.StatusIdField;
            }
            set {
                if ((this.StatusIdField.Equals(value) != true)) {
                    this.StatusIdField = value;
                    this.RaisePropertyChanged("StatusId");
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
}
