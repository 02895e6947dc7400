namespace Calritro.APP.Utility.wcfCustomer {


    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="ProspectUpdateData", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Customer")]
    public partial class ProspectUpdateData : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        
        [System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;

        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<int> AccountManagerIDField;

        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private string AccountManagerNameField;

        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool ActiveField;

        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool ActiveInCampaignOnlyField;

        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private string AddressField;

        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private string AlternativeRefField;

        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ApplicationIDField;

        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private int AssignedToField;

        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<int> CampaignAssignIDField;

        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<int> CampaignIDField;

        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private int CampaignProspectStatusField;

        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<int> CampaignTypeIDField;

        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private string CompanyNameField;

        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private string ContactEmailField;

        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private string ContactNameField;

        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private string ContactPersonField;

        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private string ContactPhoneField;

        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<System.DateTime> CreatedDateFromField;

        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<System.DateTime> CreatedDateToField;

        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private int CreatedDateValueField;

        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<int> CustomerCategoryIDField;

        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private string CustomerIDsField;

        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private long EmployeeLoginIDField;

        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<decimal> ExpectedRevenueGreaterThanField;

        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<decimal> ExpectedRevenueLessThanField;

        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<int> IndustyIDField;

        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool IsAcendingField;

        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool IsApprovedField;

        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private string LeadIDsField;

        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<int> LoggedInUserIDField;

        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private int LoggingSiteIDField;

        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private int LoyaltyGroupIDField;

        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool MarketingAllowedOnlyField;

        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private string NetworkDealerCodeField;

        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private int OrderByIDField;

        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private string PhoneAllField;

        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<double> PotentialRevenueField;

        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<System.DateTime> PotentialRevenueMonthField;

        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ProspectRatingIDField;

        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<int> ProspectTypeIDField;

        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private string ReferenceField;

        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<System.DateTime> RenewalDateFromField;

        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<System.DateTime> RenewalDateToField;

        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private int RenewalDateValueField;

        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<int> RevenueIDField;

        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private int SAccountManagerIDField;

        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private int SCampaignIDField;

        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private int SCustomerCategoryIDField;

        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private int SProspectTypeField;

        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private string SearchStringField;

        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private int SearchTypeIDField;

        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private string SourceField;

        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<int> SourceIDField;

        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private int StatusField;

        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private string VATNumberField;

        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool bAllField;

        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool bMarketingAllowField;

        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool bPotentialRevenueUpdateField;

        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool bVerifiedField;
        
        [global::System.ComponentModel.BrowsableAttribute(false)]
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData {
            get {
                return this.extensionDataField;
            }
            set {
                this.extensionDataField = value;
            }
        }

        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<int> AccountManagerID {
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

        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string AccountManagerName {
            get {
                return this.AccountManagerNameField;
            }
            set {
                if ((object.ReferenceEquals(this.AccountManagerNameField, value) != true)) {
                    this.AccountManagerNameField = value;
                    this.RaisePropertyChanged("AccountManagerName");
                }
            }
        }

        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public bool Active {
            get {
                return this.ActiveField;
            }
            set {
                if ((this.ActiveField.Equals(value) != true)) {
                    this.ActiveField = value;
                    this.RaisePropertyChanged("Active");
                }
            }
        }

        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public bool ActiveInCampaignOnly {
            get {
                return this.ActiveInCampaignOnlyField;
            }
            set {
                if ((this.ActiveInCampaignOnlyField.Equals(value) != true)) {
                    this.ActiveInCampaignOnlyField = value;
                    this.RaisePropertyChanged("ActiveInCampaignOnly");
                }
            }
        }

        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string Address {
            get {
                return this.AddressField;
            }
            set {
                if ((object.ReferenceEquals(this.AddressField, value) != true)) {
                    this.AddressField = value;
                    this.RaisePropertyChanged("Address");
                }
            }
        }

        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string AlternativeRef {
            get {
                return this.AlternativeRefField;
            }
            set {
                if ((object.ReferenceEquals(this.AlternativeRefField, value) != true)) {
                    this.AlternativeRefField = value;
                    this.RaisePropertyChanged("AlternativeRef");
                }
            }
        }

        [global::System.Runtime.Serialization.DataMemberAttribute()]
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

        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public int AssignedTo {
            get {
                return this.AssignedToField;
            }
            set {
                if ((this.AssignedToField.Equals(value) != true)) {
                    this.AssignedToField = value;
                    this.RaisePropertyChanged("AssignedTo");
                }
            }
        }

        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<int> CampaignAssignID {
            get {
                return this.CampaignAssignIDField;
            }
            set {
                if ((this.CampaignAssignIDField.Equals(value) != true)) {
                    this.CampaignAssignIDField = value;
                    this.RaisePropertyChanged("CampaignAssignID");
                }
            }
        }

        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<int> CampaignID {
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

        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public int CampaignProspectStatus {
            get {
                return this.CampaignProspectStatusField;
            }
            set {
                if ((this.CampaignProspectStatusField.Equals(value) != true)) {
                    this.CampaignProspectStatusField = value;
                    this.RaisePropertyChanged("CampaignProspectStatus");
                }
            }
        }

        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<int> CampaignTypeID {
            get {
                return this.CampaignTypeIDField;
            }
            set {
                if ((this.CampaignTypeIDField.Equals(value) != true)) {
                    this.CampaignTypeIDField = value;
                    this.RaisePropertyChanged("CampaignTypeID");
                }
            }
        }

        [global::System.Runtime.Serialization.DataMemberAttribute()]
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

        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string ContactEmail {
            get {
                return this.ContactEmailField;
            }
            set {
                if ((object.ReferenceEquals(this.ContactEmailField, value) != true)) {
                    this.ContactEmailField = value;
                    this.RaisePropertyChanged("ContactEmail");
                }
            }
        }

        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string ContactName {
            get {
                return this.ContactNameField;
            }
            set {
                if ((object.ReferenceEquals(this.ContactNameField, value) != true)) {
                    this.ContactNameField = value;
                    this.RaisePropertyChanged("ContactName");
                }
            }
        }

        [global::System.Runtime.Serialization.DataMemberAttribute()]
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

        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string ContactPhone {
            get {
                return this.ContactPhoneField;
            }
            set {
                if ((object.ReferenceEquals(this.ContactPhoneField, value) != true)) {
                    this.ContactPhoneField = value;
                    this.RaisePropertyChanged("ContactPhone");
                }
            }
        }

        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<System.DateTime> CreatedDateFrom {
            get {
                return this.CreatedDateFromField;
            }
            set {
                if ((this.CreatedDateFromField.Equals(value) != true)) {
                    this.CreatedDateFromField = value;
                    this.RaisePropertyChanged("CreatedDateFrom");
                }
            }
        }

        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<System.DateTime> CreatedDateTo {
            get {
                return this.CreatedDateToField;
            }
            set {
                if ((this.CreatedDateToField.Equals(value) != true)) {
                    this.CreatedDateToField = value;
                    this.RaisePropertyChanged("CreatedDateTo");
                }
            }
        }

        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public int CreatedDateValue {
            get {
                return this.CreatedDateValueField;
            }
            set {
                if ((this.CreatedDateValueField.Equals(value) != true)) {
                    this.CreatedDateValueField = value;
                    this.RaisePropertyChanged("CreatedDateValue");
                }
            }
        }

        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<int> CustomerCategoryID {
            get {
                return this.CustomerCategoryIDField;
            }
            set {
                if ((this.CustomerCategoryIDField.Equals(value) != true)) {
                    this.CustomerCategoryIDField = value;
                    this.RaisePropertyChanged("CustomerCategoryID");
                }
            }
        }

        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string CustomerIDs {
            get {
                return this.CustomerIDsField;
            }
            set {
                if ((object.ReferenceEquals(this.CustomerIDsField, value) != true)) {
                    this.CustomerIDsField = value;
                    this.RaisePropertyChanged("CustomerIDs");
                }
            }
        }

        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public long EmployeeLoginID {
            get {
                return this.EmployeeLoginIDField;
            }
            set {
                if ((this.EmployeeLoginIDField.Equals(value) != true)) {
                    this.EmployeeLoginIDField = value;
                    this.RaisePropertyChanged("EmployeeLoginID");
                }
            }
        }

        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<decimal> ExpectedRevenueGreaterThan {
            get {
                return this.ExpectedRevenueGreaterThanField;
            }
            set {
                if ((this.ExpectedRevenueGreaterThanField.Equals(value) != true)) {
                    this.ExpectedRevenueGreaterThanField = value;
                    this.RaisePropertyChanged("ExpectedRevenueGreaterThan");
                }
            }
        }

        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<decimal> ExpectedRevenueLessThan {
            get {
                return this.ExpectedRevenueLessThanField;
            }
            set {
                if ((this.ExpectedRevenueLessThanField.Equals(value) != true)) {
                    this.ExpectedRevenueLessThanField = value;
                    this.RaisePropertyChanged("ExpectedRevenueLessThan");
                }
            }
        }

        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<int> IndustyID {
            get {
                return this.IndustyIDField;
            }
            set {
                if ((this.IndustyIDField.Equals(value) != true)) {
                    this.IndustyIDField = value;
                    this.RaisePropertyChanged("IndustyID");
                }
            }
        }

        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsAcending {
            get {
                return this.IsAcendingField;
            }
            set {
                if ((this.IsAcendingField.Equals(value) != true)) {
                    this.IsAcendingField = value;
                    this.RaisePropertyChanged("IsAcending");
                }
            }
        }

        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsApproved {
            get {
                return this.IsApprovedField;
            }
            set {
                if ((this.IsApprovedField.Equals(value) != true)) {
                    this.IsApprovedField = value;
                    this.RaisePropertyChanged("IsApproved");
                }
            }
        }

        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string LeadIDs {
            get {
                return this.LeadIDsField;
            }
            set {
                if ((object.ReferenceEquals(this.LeadIDsField, value) != true)) {
                    this.LeadIDsField = value;
                    this.RaisePropertyChanged("LeadIDs");
                }
            }
        }

        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<int> LoggedInUserID {
            get {
                return this.LoggedInUserIDField;
            }
            set {
                if ((this.LoggedInUserIDField.Equals(value) != true)) {
                    this.LoggedInUserIDField = value;
                    this.RaisePropertyChanged("LoggedInUserID");
                }
            }
        }

        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public int LoggingSiteID {
            get {
                return this.LoggingSiteIDField;
            }
            set {
                if ((this.LoggingSiteIDField.Equals(value) != true)) {
                    this.LoggingSiteIDField = value;
                    this.RaisePropertyChanged("LoggingSiteID");
                }
            }
        }

        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public int LoyaltyGroupID {
            get {
                return this.LoyaltyGroupIDField;
            }
            set {
                if ((this.LoyaltyGroupIDField.Equals(value) != true)) {
                    this.LoyaltyGroupIDField = value;
                    this.RaisePropertyChanged("LoyaltyGroupID");
                }
            }
        }

        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public bool MarketingAllowedOnly {
            get {
                return this.MarketingAllowedOnlyField;
            }
            set {
                if ((this.MarketingAllowedOnlyField.Equals(value) != true)) {
                    this.MarketingAllowedOnlyField = value;
                    this.RaisePropertyChanged("MarketingAllowedOnly");
                }
            }
        }

        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string NetworkDealerCode {
            get {
                return this.NetworkDealerCodeField;
            }
            set {
                if ((object.ReferenceEquals(this.NetworkDealerCodeField, value) != true)) {
                    this.NetworkDealerCodeField = value;
                    this.RaisePropertyChanged("NetworkDealerCode");
                }
            }
        }

        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public int OrderByID {
            get {
                return this.OrderByIDField;
            }
            set {
                if ((this.OrderByIDField.Equals(value) != true)) {
                    this.OrderByIDField = value;
                    this.RaisePropertyChanged("OrderByID");
                }
            }
        }

        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string PhoneAll {
            get {
                return this.PhoneAllField;
            }
            set {
                if ((object.ReferenceEquals(this.PhoneAllField, value) != true)) {
                    this.PhoneAllField = value;
                    this.RaisePropertyChanged("PhoneAll");
                }
            }
        }

        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<double> PotentialRevenue {
            get {
                return this.PotentialRevenueField;
            }
            set {
                if ((this.PotentialRevenueField.Equals(value) != true)) {
                    this.PotentialRevenueField = value;
                    this.RaisePropertyChanged("PotentialRevenue");
                }
            }
        }

        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<System.DateTime> PotentialRevenueMonth {
            get {
                return this.PotentialRevenueMonthField;
            }
            set {
                if ((this.PotentialRevenueMonthField.Equals(value) != true)) {
                    this.PotentialRevenueMonthField = value;
                    this.RaisePropertyChanged("PotentialRevenueMonth");
                }
            }
        }

        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public int ProspectRatingID {
            get {
                return this.ProspectRatingIDField;
            }
            set {
                if ((this.ProspectRatingIDField.Equals(value) != true)) {
                    this.ProspectRatingIDField = value;
                    this.RaisePropertyChanged("ProspectRatingID");
                }
            }
        }

        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<int> ProspectTypeID {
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

        [global::System.Runtime.Serialization.DataMemberAttribute()]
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

        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<System.DateTime> RenewalDateFrom {
            get {
                return this.RenewalDateFromField;
            }
            set {
                if ((this.RenewalDateFromField.Equals(value) != true)) {
                    this.RenewalDateFromField = value;
                    this.RaisePropertyChanged("RenewalDateFrom");
                }
            }
        }

        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<System.DateTime> RenewalDateTo {
            get {
                return this.RenewalDateToField;
            }
            set {
                if ((this.RenewalDateToField.Equals(value) != true)) {
                    this.RenewalDateToField = value;
                    this.RaisePropertyChanged("RenewalDateTo");
                }
            }
        }

        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public int RenewalDateValue {
            get {
                return this.RenewalDateValueField;
            }
            set {
                if ((this.RenewalDateValueField.Equals(value) != true)) {
                    this.RenewalDateValueField = value;
                    this.RaisePropertyChanged("RenewalDateValue");
                }
            }
        }

        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<int> RevenueID {
            get {
                return this.RevenueIDField;
            }
            set {
                if ((this.RevenueIDField.Equals(value) != true)) {
                    this.RevenueIDField = value;
                    this.RaisePropertyChanged("RevenueID");
                }
            }
        }

        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public int SAccountManagerID {
            get {
                return this.SAccountManagerIDField;
            }
            set {
                if ((this.SAccountManagerIDField.Equals(value) != true)) {
                    this.SAccountManagerIDField = value;
                    this.RaisePropertyChanged("SAccountManagerID");
                }
            }
        }

        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public int SCampaignID {
            get {
                return this.SCampaignIDField;
            }
            set {
                if ((this.SCampaignIDField.Equals(value) != true)) {
                    this.SCampaignIDField = value;
                    this.RaisePropertyChanged("SCampaignID");
                }
            }
        }

        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public int SCustomerCategoryID {
            get {
                return this.SCustomerCategoryIDField;
            }
            set {
                if ((this.SCustomerCategoryIDField.Equals(value) != true)) {
                    this.SCustomerCategoryIDField = value;
                    this.RaisePropertyChanged("SCustomerCategoryID");
                }
            }
        }

        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public int SProspectType {
            get {
                return this.SProspectTypeField;
            }
            set {
                if ((this.SProspectTypeField.Equals(value) != true)) {
                    this.SProspectTypeField = value;
                    this.RaisePropertyChanged("SProspectType");
                }
            }
        }

        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string SearchString {
            get {
                return this.SearchStringField;
            }
            set {
                if ((object.ReferenceEquals(this.SearchStringField, value) != true)) {
                    this.SearchStringField = value;
                    this.RaisePropertyChanged("SearchString");
                }
            }
        }

        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public int SearchTypeID {
            get {
                return this.SearchTypeIDField;
            }
            set {
                if ((this.SearchTypeIDField.Equals(value) != true)) {
                    this.SearchTypeIDField = value;
                    this.RaisePropertyChanged("SearchTypeID");
                }
            }
        }

        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string Source {
            get {
                return this.SourceField;
            }
            set {
                if ((object.ReferenceEquals(this.SourceField, value) != true)) {
                    this.SourceField = value;
                    this.RaisePropertyChanged("Source");
                }
            }
        }

        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<int> SourceID {
            get {
                return this.SourceIDField;
            }
            set {
                if ((this.SourceIDField.Equals(value) != true)) {
                    this.SourceIDField = value;
                    this.RaisePropertyChanged("SourceID");
                }
            }
        }

        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public int Status {
            get {
                return this.StatusField;
            }
            set {
                if ((this.StatusField.Equals(value) != true)) {
                    this.StatusField = value;
                    this.RaisePropertyChanged("Status");
                }
            }
        }

        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string VATNumber {
            get {
                return this.VATNumberField;
            }
            set {
                if ((object.ReferenceEquals(this.VATNumberField, value) != true)) {
                    this.VATNumberField = value;
                    this.RaisePropertyChanged("VATNumber");
                }
            }
        }

        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public bool bAll {
            get {
                return this.bAllField;
            }
            set {
                if ((this.bAllField.Equals(value) != true)) {
                    this.bAllField = value;
                    this.RaisePropertyChanged("bAll");
                }
            }
        }

        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public bool bMarketingAllow {
            get {
                return this.bMarketingAllowField;
            }
            set {
                if ((this.bMarketingAllowField.Equals(value) != true)) {
                    this.bMarketingAllowField = value;
                    this.RaisePropertyChanged("bMarketingAllow");
                }
            }
        }

        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public bool bPotentialRevenueUpdate {
            get {
                return this.bPotentialRevenueUpdateField;
            }
            set {
                if ((this.bPotentialRevenueUpdateField.Equals(value) != true)) {
                    this.bPotentialRevenueUpdateField = value;
                    this.RaisePropertyChanged("bPotentialRevenueUpdate");
                }
            }
        }

        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public bool bVerified {
            get {
                return this.bVerifiedField;
            }
            set {
                if ((this.bVerifiedField.Equals(value) != true)) {
                    this.bVerifiedField = value;
                    this.RaisePropertyChanged("bVerified");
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
