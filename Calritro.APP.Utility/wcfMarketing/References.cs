namespace Calritro.APP.Utility.wcfMarketing {
    
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="EmailTrackingDetailSearchParam", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Marketing")]
    public class EmailTrackingDetailSearchParam : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int campaignProspectListIdField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int contactCommunicationIdField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int trackingTypeIdField;
        
        [System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;
        
        [System.ComponentModel.BrowsableAttribute(false)]
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData {
            get {
                return this.extensionDataField;
            }
            set {
                this.extensionDataField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int CampaignProspectListId {
            get {
                return this.campaignProspectListIdField;
            }
            set {
                if ((this.campaignProspectListIdField.Equals(value) != true)) {
                    this.campaignProspectListIdField = value;
                    this.RaisePropertyChanged("CampaignProspectListId");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ContactCommunicationId {
            get {
                return this.contactCommunicationIdField;
            }
            set {
                if ((this.contactCommunicationIdField.Equals(value) != true)) {
                    this.contactCommunicationIdField = value;
                    this.RaisePropertyChanged("ContactCommunicationId");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int TrackingTypeId {
            get {
                return this.trackingTypeIdField;
            }
            set {
                if ((this.trackingTypeIdField.Equals(value) != true)) {
                    this.trackingTypeIdField = value;
                    this.RaisePropertyChanged("TrackingTypeId");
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
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="EmailTrackingSearchResult", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Marketing")]
    public class EmailTrackingSearchResult : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string addressField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private CampaignEmailTemplate campaignEmailField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string companyNameField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string contactPersonField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string senderEmailField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string senderNameField;
        
        [System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;
        
        [System.ComponentModel.BrowsableAttribute(false)]
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData {
            get {
                return this.extensionDataField;
            }
            set {
                this.extensionDataField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string Address {
            get {
                return this.addressField;
            }
            set {
                if ((object.ReferenceEquals(this.addressField, value) != true)) {
                    this.addressField = value;
                    this.RaisePropertyChanged("Address");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public CampaignEmailTemplate CampaignEmail {
            get {
                return this.campaignEmailField;
            }
            set {
                if ((object.ReferenceEquals(this.campaignEmailField, value) != true)) {
                    this.campaignEmailField = value;
                    this.RaisePropertyChanged("CampaignEmail");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string CompanyName {
            get {
                return this.companyNameField;
            }
            set {
                if ((object.ReferenceEquals(this.companyNameField, value) != true)) {
                    this.companyNameField = value;
                    this.RaisePropertyChanged("CompanyName");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ContactPerson {
            get {
                return this.contactPersonField;
            }
            set {
                if ((object.ReferenceEquals(this.contactPersonField, value) != true)) {
                    this.contactPersonField = value;
                    this.RaisePropertyChanged("ContactPerson");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string SenderEmail {
            get {
                return this.senderEmailField;
            }
            set {
                if ((object.ReferenceEquals(this.senderEmailField, value) != true)) {
                    this.senderEmailField = value;
                    this.RaisePropertyChanged("SenderEmail");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string SenderName {
            get {
                return this.senderNameField;
            }
            set {
                if ((object.ReferenceEquals(this.senderNameField, value) != true)) {
                    this.senderNameField = value;
                    this.RaisePropertyChanged("SenderName");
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
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="MarketingDasBoardSearchParams", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Marketing")]
    public class MarketingDasBoardSearchParams : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int beginMonthField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int beginYearField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int campaignIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int endMonthField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int endYearField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int sectionIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int[] sectionIDsField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int sectionSearchIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int summaryTypeIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int trendTypeIDField;
        
        [System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;
        
        [System.ComponentModel.BrowsableAttribute(false)]
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData {
            get {
                return this.extensionDataField;
            }
            set {
                this.extensionDataField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int BeginMonth {
            get {
                return this.beginMonthField;
            }
            set {
                if ((this.beginMonthField.Equals(value) != true)) {
                    this.beginMonthField = value;
                    this.RaisePropertyChanged("BeginMonth");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int BeginYear {
            get {
                return this.beginYearField;
            }
            set {
                if ((this.beginYearField.Equals(value) != true)) {
                    this.beginYearField = value;
                    this.RaisePropertyChanged("BeginYear");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int CampaignID {
            get {
                return this.campaignIDField;
            }
            set {
                if ((this.campaignIDField.Equals(value) != true)) {
                    this.campaignIDField = value;
                    this.RaisePropertyChanged("CampaignID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int EndMonth {
            get {
                return this.endMonthField;
            }
            set {
                if ((this.endMonthField.Equals(value) != true)) {
                    this.endMonthField = value;
                    this.RaisePropertyChanged("EndMonth");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int EndYear {
            get {
                return this.endYearField;
            }
            set {
                if ((this.endYearField.Equals(value) != true)) {
                    this.endYearField = value;
                    this.RaisePropertyChanged("EndYear");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int SectionID {
            get {
                return this.sectionIDField;
            }
            set {
                if ((this.sectionIDField.Equals(value) != true)) {
                    this.sectionIDField = value;
                    this.RaisePropertyChanged("SectionID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int[] SectionIDs {
            get {
                return this.sectionIDsField;
            }
            set {
                if ((object.ReferenceEquals(this.sectionIDsField, value) != true)) {
                    this.sectionIDsField = value;
                    this.RaisePropertyChanged("SectionIDs");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int SectionSearchID {
            get {
                return this.sectionSearchIDField;
            }
            set {
                if ((this.sectionSearchIDField.Equals(value) != true)) {
                    this.sectionSearchIDField = value;
                    this.RaisePropertyChanged("SectionSearchID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int SummaryTypeID {
            get {
                return this.summaryTypeIDField;
            }
            set {
                if ((this.summaryTypeIDField.Equals(value) != true)) {
                    this.summaryTypeIDField = value;
                    this.RaisePropertyChanged("SummaryTypeID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int TrendTypeID {
            get {
                return this.trendTypeIDField;
            }
            set {
                if ((this.trendTypeIDField.Equals(value) != true)) {
                    this.trendTypeIDField = value;
                    this.RaisePropertyChanged("TrendTypeID");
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
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="MarketingDashBoardModel", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Marketing")]
    public class MarketingDashBoardModel : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private DashBoardAnalysisModel dashBoardAnalysisField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private DashBoardCompModel dashBoardSCompField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private MarketingDasBoardSearchParams dashBoardSewarchParamsField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private DashBoardSummeryModel dashBoardSummeryField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private DashBoardTrendModel dashBoardTrendField;
        
        [System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;
        
        [System.ComponentModel.BrowsableAttribute(false)]
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData {
            get {
                return this.extensionDataField;
            }
            set {
                this.extensionDataField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public DashBoardAnalysisModel DashBoardAnalysis {
            get {
                return this.dashBoardAnalysisField;
            }
            set {
                if ((object.ReferenceEquals(this.dashBoardAnalysisField, value) != true)) {
                    this.dashBoardAnalysisField = value;
                    this.RaisePropertyChanged("DashBoardAnalysis");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public DashBoardCompModel DashBoardSComp {
            get {
                return this.dashBoardSCompField;
            }
            set {
                if ((object.ReferenceEquals(this.dashBoardSCompField, value) != true)) {
                    this.dashBoardSCompField = value;
                    this.RaisePropertyChanged("DashBoardSComp");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public MarketingDasBoardSearchParams DashBoardSewarchParams {
            get {
                return this.dashBoardSewarchParamsField;
            }
            set {
                if ((object.ReferenceEquals(this.dashBoardSewarchParamsField, value) != true)) {
                    this.dashBoardSewarchParamsField = value;
                    this.RaisePropertyChanged("DashBoardSewarchParams");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public DashBoardSummeryModel DashBoardSummery {
            get {
                return this.dashBoardSummeryField;
            }
            set {
                if ((object.ReferenceEquals(this.dashBoardSummeryField, value) != true)) {
                    this.dashBoardSummeryField = value;
                    this.RaisePropertyChanged("DashBoardSummery");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public DashBoardTrendModel DashBoardTrend {
            get {
                return this.dashBoardTrendField;
            }
            set {
                if ((object.ReferenceEquals(this.dashBoardTrendField, value) != true)) {
                    this.dashBoardTrendField = value;
                    this.RaisePropertyChanged("DashBoardTrend");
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
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="DashBoardAnalysisModel", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Marketing")]
    public class DashBoardAnalysisModel : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        
        [System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;

        [System.ComponentModel.BrowsableAttribute(false)]
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData {
            get {
                return this.extensionDataField;
            }
            set {
                this.extensionDataField = value;
            }
        }
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private decimal budgetField;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public decimal Budget {
            get {
                return this.budgetField;
            }
            set {
                if ((this.budgetField.Equals(value) != true)) {
                    this.budgetField = value;
                    this.RaisePropertyChanged("Budget");
                }
            }
        }
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int callsField;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public int Calls {
            get {
                return this.callsField;
            }
            set {
                if ((this.callsField.Equals(value) != true)) {
                    this.callsField = value;
                    this.RaisePropertyChanged("Calls");
                }
            }
        }
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string campaignGroupField;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string CampaignGroup {
            get {
                return this.campaignGroupField;
            }
            set {
                if ((object.ReferenceEquals(this.campaignGroupField, value) != true)) {
                    this.campaignGroupField = value;
                    this.RaisePropertyChanged("CampaignGroup");
                }
            }
        }
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int campaignIDField;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public int CampaignID {
            get {
                return this.campaignIDField;
            }
            set {
                if ((this.campaignIDField.Equals(value) != true)) {
                    this.campaignIDField = value;
                    this.RaisePropertyChanged("CampaignID");
                }
            }
        }
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string campaignNameField;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string CampaignName {
            get {
                return this.campaignNameField;
            }
            set {
                if ((object.ReferenceEquals(this.campaignNameField, value) != true)) {
                    this.campaignNameField = value;
                    this.RaisePropertyChanged("CampaignName");
                }
            }
        }
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private CampaignAnalysisRef[] campaignRefListField;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public CampaignAnalysisRef[] CampaignRefList {
            get {
                return this.campaignRefListField;
            }
            set {
                if ((object.ReferenceEquals(this.campaignRefListField, value) != true)) {
                    this.campaignRefListField = value;
                    this.RaisePropertyChanged("CampaignRefList");
                }
            }
        }
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string campaignTypeField;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string CampaignType {
            get {
                return this.campaignTypeField;
            }
            set {
                if ((object.ReferenceEquals(this.campaignTypeField, value) != true)) {
                    this.campaignTypeField = value;
                    this.RaisePropertyChanged("CampaignType");
                }
            }
        }
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string categoryField;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string Category {
            get {
                return this.categoryField;
            }
            set {
                if ((object.ReferenceEquals(this.categoryField, value) != true)) {
                    this.categoryField = value;
                    this.RaisePropertyChanged("Category");
                }
            }
        }
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private decimal conversionRateField;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public decimal ConversionRate {
            get {
                return this.conversionRateField;
            }
            set {
                if ((this.conversionRateField.Equals(value) != true)) {
                    this.conversionRateField = value;
                    this.RaisePropertyChanged("ConversionRate");
                }
            }
        }
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private decimal costField;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public decimal Cost {
            get {
                return this.costField;
            }
            set {
                if ((this.costField.Equals(value) != true)) {
                    this.costField = value;
                    this.RaisePropertyChanged("Cost");
                }
            }
        }
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string durationField;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string Duration {
            get {
                return this.durationField;
            }
            set {
                if ((object.ReferenceEquals(this.durationField, value) != true)) {
                    this.durationField = value;
                    this.RaisePropertyChanged("Duration");
                }
            }
        }
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int emailsField;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public int Emails {
            get {
                return this.emailsField;
            }
            set {
                if ((this.emailsField.Equals(value) != true)) {
                    this.emailsField = value;
                    this.RaisePropertyChanged("Emails");
                }
            }
        }
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<System.DateTime> endDateField;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<System.DateTime> EndDate {
            get {
                return this.endDateField;
            }
            set {
                if ((this.endDateField.Equals(value) != true)) {
                    this.endDateField = value;
                    this.RaisePropertyChanged("EndDate");
                }
            }
        }
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string inChargeField;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string InCharge {
            get {
                return this.inChargeField;
            }
            set {
                if ((object.ReferenceEquals(this.inChargeField, value) != true)) {
                    this.inChargeField = value;
                    this.RaisePropertyChanged("InCharge");
                }
            }
        }
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int newConnectionsField;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public int NewConnections {
            get {
                return this.newConnectionsField;
            }
            set {
                if ((this.newConnectionsField.Equals(value) != true)) {
                    this.newConnectionsField = value;
                    this.RaisePropertyChanged("NewConnections");
                }
            }
        }
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int newCustomersField;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public int NewCustomers {
            get {
                return this.newCustomersField;
            }
            set {
                if ((this.newCustomersField.Equals(value) != true)) {
                    this.newCustomersField = value;
                    this.RaisePropertyChanged("NewCustomers");
                }
            }
        }
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int noOfSalesField;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public int NoOfSales {
            get {
                return this.noOfSalesField;
            }
            set {
                if ((this.noOfSalesField.Equals(value) != true)) {
                    this.noOfSalesField = value;
                    this.RaisePropertyChanged("NoOfSales");
                }
            }
        }
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private decimal profitField;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public decimal Profit {
            get {
                return this.profitField;
            }
            set {
                if ((this.profitField.Equals(value) != true)) {
                    this.profitField = value;
                    this.RaisePropertyChanged("Profit");
                }
            }
        }
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string promoCodeField;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string PromoCode {
            get {
                return this.promoCodeField;
            }
            set {
                if ((object.ReferenceEquals(this.promoCodeField, value) != true)) {
                    this.promoCodeField = value;
                    this.RaisePropertyChanged("PromoCode");
                }
            }
        }
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int proposalsField;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public int Proposals {
            get {
                return this.proposalsField;
            }
            set {
                if ((this.proposalsField.Equals(value) != true)) {
                    this.proposalsField = value;
                    this.RaisePropertyChanged("Proposals");
                }
            }
        }
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<System.DateTime> startDateField;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<System.DateTime> StartDate {
            get {
                return this.startDateField;
            }
            set {
                if ((this.startDateField.Equals(value) != true)) {
                    this.startDateField = value;
                    this.RaisePropertyChanged("StartDate");
                }
            }
        }
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int totalProspectsField;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public int TotalProspects {
            get {
                return this.totalProspectsField;
            }
            set {
                if ((this.totalProspectsField.Equals(value) != true)) {
                    this.totalProspectsField = value;
                    this.RaisePropertyChanged("TotalProspects");
                }
            }
        }
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private decimal totalSalesField;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public decimal TotalSales {
            get {
                return this.totalSalesField;
            }
            set {
                if ((this.totalSalesField.Equals(value) != true)) {
                    this.totalSalesField = value;
                    this.RaisePropertyChanged("TotalSales");
                }
            }
        }
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int upgradesField;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public int Upgrades {
            get {
                return this.upgradesField;
            }
            set {
                if ((this.upgradesField.Equals(value) != true)) {
                    this.upgradesField = value;
                    this.RaisePropertyChanged("Upgrades");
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
