#pragma warning disable 1591

namespace Calritro.RentalDocumentGenerate.wcfUtilityService {
    using System.Runtime.Serialization;
    using System;
    
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="PricebookCombinationCommissionSearchParams", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Commission")]
    public class PricebookCombinationCommissionSearchParams : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        
        [System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ActionTypeField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int BusinessTypeIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int CommissionModelIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string CommissionTypeField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ConnectionCategoryIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ConnectionDurationIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ConnectionTypeIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int EmpIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int HProductCategoryField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int HProductDeparmentIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string HandsetProductIdsField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool IsAdvanceSearchField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool IsAscendingField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int NetworkPriceBookIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int OrderTypeField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int PageIndexField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int PageSizeField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ProductCategoryField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ProductDeparmentIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string ProductNCField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string SearchTextField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int SectionIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string SelectedIDsField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int TProductCategoryField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string TarrifProductIdsField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool bIsSearchField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool bSelectAllField;
        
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
        public int ActionType {
            get {
                return this.ActionTypeField;
            }
            set {
                if ((this.ActionTypeField.Equals(value) != true)) {
                    this.ActionTypeField = value;
                    this.RaisePropertyChanged("ActionType");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int BusinessTypeID {
            get {
                return this.BusinessTypeIDField;
            }
            set {
                if ((this.BusinessTypeIDField.Equals(value) != true)) {
                    this.BusinessTypeIDField = value;
                    this.RaisePropertyChanged("BusinessTypeID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int CommissionModelID {
            get {
                return this.CommissionModelIDField;
            }
            set {
                if ((this.CommissionModelIDField.Equals(value) != true)) {
                    this.CommissionModelIDField = value;
                    this.RaisePropertyChanged("CommissionModelID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string CommissionType {
            get {
                return this.CommissionTypeField;
            }
            set {
                if ((object.ReferenceEquals(this.CommissionTypeField, value) != true)) {
                    this.CommissionTypeField = value;
                    this.RaisePropertyChanged("CommissionType");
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
        public int ConnectionDurationID {
            get {
                return this.ConnectionDurationIDField;
            }
            set {
                if ((this.ConnectionDurationIDField.Equals(value) != true)) {
                    this.ConnectionDurationIDField = value;
                    this.RaisePropertyChanged("ConnectionDurationID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ConnectionTypeID {
            get {
                return this.ConnectionTypeIDField;
            }
            set {
                if ((this.ConnectionTypeIDField.Equals(value) != true)) {
                    this.ConnectionTypeIDField = value;
                    this.RaisePropertyChanged("ConnectionTypeID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int EmpID {
            get {
                return this.EmpIDField;
            }
            set {
                if ((this.EmpIDField.Equals(value) != true)) {
                    this.EmpIDField = value;
                    this.RaisePropertyChanged("EmpID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int HProductCategory {
            get {
                return this.HProductCategoryField;
            }
            set {
                if ((this.HProductCategoryField.Equals(value) != true)) {
                    this.HProductCategoryField = value;
                    this.RaisePropertyChanged("HProductCategory");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int HProductDeparmentID {
            get {
                return this.HProductDeparmentIDField;
            }
            set {
                if ((this.HProductDeparmentIDField.Equals(value) != true)) {
                    this.HProductDeparmentIDField = value;
                    this.RaisePropertyChanged("HProductDeparmentID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string HandsetProductIds {
            get {
                return this.HandsetProductIdsField;
            }
            set {
                if ((object.ReferenceEquals(this.HandsetProductIdsField, value) != true)) {
                    this.HandsetProductIdsField = value;
                    this.RaisePropertyChanged("HandsetProductIds");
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
        public bool IsAscending {
            get {
                return this.IsAscendingField;
            }
            set {
                if ((this.IsAscendingField.Equals(value) != true)) {
                    this.IsAscendingField = value;
                    this.RaisePropertyChanged("IsAscending");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int NetworkPriceBookID {
            get {
                return this.NetworkPriceBookIDField;
            }
            set {
                if ((this.NetworkPriceBookIDField.Equals(value) != true)) {
                    this.NetworkPriceBookIDField = value;
                    this.RaisePropertyChanged("NetworkPriceBookID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int OrderType {
            get {
                return this.OrderTypeField;
            }
            set {
                if ((this.OrderTypeField.Equals(value) != true)) {
                    this.OrderTypeField = value;
                    this.RaisePropertyChanged("OrderType");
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
        public int ProductCategory {
            get {
                return this.ProductCategoryField;
            }
            set {
                if ((this.ProductCategoryField.Equals(value) != true)) {
                    this.ProductCategoryField = value;
                    this.RaisePropertyChanged("ProductCategory");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ProductDeparmentID {
            get {
                return this.ProductDeparmentIDField;
            }
            set {
                if ((this.ProductDeparmentIDField.Equals(value) != true)) {
                    this.ProductDeparmentIDField = value;
                    this.RaisePropertyChanged("ProductDeparmentID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ProductNC {
            get {
                return this.ProductNCField;
            }
            set {
                if ((object.ReferenceEquals(this.ProductNCField, value) != true)) {
                    this.ProductNCField = value;
                    this.RaisePropertyChanged("ProductNC");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string SearchText {
            get {
                return this.SearchTextField;
            }
            set {
                if ((object.ReferenceEquals(this.SearchTextField, value) != true)) {
                    this.SearchTextField = value;
                    this.RaisePropertyChanged("SearchText");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int SectionID {
            get {
                return this.SectionIDField;
            }
            set {
                if ((this.SectionIDField.Equals(value) != true)) {
                    this.SectionIDField = value;
                    this.RaisePropertyChanged("SectionID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string SelectedIDs {
            get {
                return this.SelectedIDsField;
            }
            set {
                if ((object.ReferenceEquals(this.SelectedIDsField, value) != true)) {
                    this.SelectedIDsField = value;
                    this.RaisePropertyChanged("SelectedIDs");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int TProductCategory {
            get {
                return this.TProductCategoryField;
            }
            set {
                if ((this.TProductCategoryField.Equals(value) != true)) {
                    this.TProductCategoryField = value;
                    this.RaisePropertyChanged("TProductCategory");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string TarrifProductIds {
            get {
                return this.TarrifProductIdsField;
            }
            set {
                if ((object.ReferenceEquals(this.TarrifProductIdsField, value) != true)) {
                    this.TarrifProductIdsField = value;
                    this.RaisePropertyChanged("TarrifProductIds");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool bIsSearch {
            get {
                return this.bIsSearchField;
            }
            set {
                if ((this.bIsSearchField.Equals(value) != true)) {
                    this.bIsSearchField = value;
                    this.RaisePropertyChanged("bIsSearch");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool bSelectAll {
            get {
                return this.bSelectAllField;
            }
            set {
                if ((this.bSelectAllField.Equals(value) != true)) {
                    this.bSelectAllField = value;
                    this.RaisePropertyChanged("bSelectAll");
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
    [System.Runtime.Serialization.DataContractAttribute(Name="SaleReportSearchParam", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Report")]
    public class SaleReportSearchParam : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        
        [System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ApplicationIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ChannelIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool CustomerByCriteriaField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private CustomerSearchParams CustomerCriteriaField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string CustomerIDsField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int CustomerTypeIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.DateTime DateFromField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.DateTime DateToField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int DateTypeIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int InvoiceStatusIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int LanguageIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int LoggedUserIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int LoyaltyGroupIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int PageIndexField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int PageSizeField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string ProductIDsField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string PromotionIDsField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int PromotionTypeField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string SalePersonField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool SalePersonByCriteriaField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string SalePersonIDsField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private ReportType SaleReportTypeField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int SiteIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool bBreakdownByLoyaltyField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool bBreakdownByProductField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool bBreakdownByPromotionField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool bBreakdownBySiteField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool bReturnTotalField;
        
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
        public bool CustomerByCriteria {
            get {
                return this.CustomerByCriteriaField;
            }
            set {
                if ((this.CustomerByCriteriaField.Equals(value) != true)) {
                    this.CustomerByCriteriaField = value;
                    this.RaisePropertyChanged("CustomerByCriteria");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public CustomerSearchParams CustomerCriteria {
            get {
                return this.CustomerCriteriaField;
            }
            set {
                if ((object.ReferenceEquals(this.CustomerCriteriaField, value) != true)) {
                    this.CustomerCriteriaField = value;
                    this.RaisePropertyChanged("CustomerCriteria");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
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
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int CustomerTypeID {
            get {
                return this.CustomerTypeIDField;
            }
            set {
                if ((this.CustomerTypeIDField.Equals(value) != true)) {
                    this.CustomerTypeIDField = value;
                    this.RaisePropertyChanged("CustomerTypeID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime DateFrom {
            get {
                return this.DateFromField;
            }
            set {
                if ((this.DateFromField.Equals(value) != true)) {
                    this.DateFromField = value;
                    this.RaisePropertyChanged("DateFrom");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime DateTo {
            get {
                return this.DateToField;
            }
            set {
                if ((this.DateToField.Equals(value) != true)) {
                    this.DateToField = value;
                    this.RaisePropertyChanged("DateTo");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int DateTypeID {
            get {
                return this.DateTypeIDField;
            }
            set {
                if ((this.DateTypeIDField.Equals(value) != true)) {
                    this.DateTypeIDField = value;
                    this.RaisePropertyChanged("DateTypeID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int InvoiceStatusID {
            get {
                return this.InvoiceStatusIDField;
            }
            set {
                if ((this.InvoiceStatusIDField.Equals(value) != true)) {
                    this.InvoiceStatusIDField = value;
                    this.RaisePropertyChanged("InvoiceStatusID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int LanguageID {
            get {
                return this.LanguageIDField;
            }
            set {
                if ((this.LanguageIDField.Equals(value) != true)) {
                    this.LanguageIDField = value;
                    this.RaisePropertyChanged("LanguageID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int LoggedUserID {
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
        public string PromotionIDs {
            get {
                return this.PromotionIDsField;
            }
            set {
                if ((object.ReferenceEquals(this.PromotionIDsField, value) != true)) {
                    this.PromotionIDsField = value;
                    this.RaisePropertyChanged("PromotionIDs");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int PromotionType {
            get {
                return this.PromotionTypeField;
            }
            set {
                if ((this.PromotionTypeField.Equals(value) != true)) {
                    this.PromotionTypeField = value;
                    this.RaisePropertyChanged("PromotionType");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string SalePerson {
            get {
                return this.SalePersonField;
            }
            set {
                if ((object.ReferenceEquals(this.SalePersonField, value) != true)) {
                    this.SalePersonField = value;
                    this.RaisePropertyChanged("SalePerson");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool SalePersonByCriteria {
            get {
                return this.SalePersonByCriteriaField;
            }
            set {
                if ((this.SalePersonByCriteriaField.Equals(value) != true)) {
                    this.SalePersonByCriteriaField = value;
                    this.RaisePropertyChanged("SalePersonByCriteria");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string SalePersonIDs {
            get {
                return this.SalePersonIDsField;
            }
            set {
                if ((object.ReferenceEquals(this.SalePersonIDsField, value) != true)) {
                    this.SalePersonIDsField = value;
                    this.RaisePropertyChanged("SalePersonIDs");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public ReportType SaleReportType {
            get {
                return this.SaleReportTypeField;
            }
            set {
                if ((this.SaleReportTypeField.Equals(value) != true)) {
                    this.SaleReportTypeField = value;
                    this.RaisePropertyChanged("SaleReportType");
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
        public bool bBreakdownByLoyalty {
            get {
                return this.bBreakdownByLoyaltyField;
            }
            set {
                if ((this.bBreakdownByLoyaltyField.Equals(value) != true)) {
                    this.bBreakdownByLoyaltyField = value;
                    this.RaisePropertyChanged("bBreakdownByLoyalty");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool bBreakdownByProduct {
            get {
                return this.bBreakdownByProductField;
            }
            set {
                if ((this.bBreakdownByProductField.Equals(value) != true)) {
                    this.bBreakdownByProductField = value;
                    this.RaisePropertyChanged("bBreakdownByProduct");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool bBreakdownByPromotion {
            get {
                return this.bBreakdownByPromotionField;
            }
            set {
                if ((this.bBreakdownByPromotionField.Equals(value) != true)) {
                    this.bBreakdownByPromotionField = value;
                    this.RaisePropertyChanged("bBreakdownByPromotion");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool bBreakdownBySite {
            get {
                return this.bBreakdownBySiteField;
            }
            set {
                if ((this.bBreakdownBySiteField.Equals(value) != true)) {
                    this.bBreakdownBySiteField = value;
                    this.RaisePropertyChanged("bBreakdownBySite");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool bReturnTotal {
            get {
                return this.bReturnTotalField;
            }
            set {
                if ((this.bReturnTotalField.Equals(value) != true)) {
                    this.bReturnTotalField = value;
                    this.RaisePropertyChanged("bReturnTotal");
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

#pragma warning restore 1591
