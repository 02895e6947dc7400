namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    using System.Diagnostics;
    using System.Web.Services;
    using System.ComponentModel;
    using System.Web.Services.Protocols;
    using System.Xml.Serialization;
    
    
    /// <remarks/>
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        /// <remarks/>
        public event CurrencySaveCompletedEventHandler CurrencySaveCompleted;
        
        /// <remarks/>
        public event CurrencyRatelistCompletedEventHandler CurrencyRatelistCompleted;
        
        /// <remarks/>
        public event CurrencyRatelist1CompletedEventHandler CurrencyRatelist1Completed;
        
        /// <remarks/>
        public event CurrencyRatelist2CompletedEventHandler CurrencyRatelist2Completed;
        
        /// <remarks/>
        public event CurrencyRateSaveCompletedEventHandler CurrencyRateSaveCompleted;
        
        /// <remarks/>
        public event ExchangeCurrencyRateSaveCompletedEventHandler ExchangeCurrencyRateSaveCompleted;
        
        /// <remarks/>
        public event CurrencyLookUpListCompletedEventHandler CurrencyLookUpListCompleted;
        
        /// <remarks/>
        public event CurrencyRateHistoryListCompletedEventHandler CurrencyRateHistoryListCompleted;
        
        /// <remarks/>
        public event CompanyDepartmentListCompletedEventHandler CompanyDepartmentListCompleted;
        
        /// <remarks/>
        public event ListProductCategoryPriceRuleCompletedEventHandler ListProductCategoryPriceRuleCompleted;
        
        /// <remarks/>
        public event CompanyDepartmentFunctionsListCompletedEventHandler CompanyDepartmentFunctionsListCompleted;
        
        /// <remarks/>
        public event PrepayConnectionHistoryCompletedEventHandler PrepayConnectionHistoryCompleted;
        
        /// <remarks/>
        public event PrepayConnectionHistoryDeleteCompletedEventHandler PrepayConnectionHistoryDeleteCompleted;
        
        /// <remarks/>
        public event GroupCompanyDepartmentFunctionListCompletedEventHandler GroupCompanyDepartmentFunctionListCompleted;
        
        /// <remarks/>
        public event DealerReturnSearchForOpenCompletedEventHandler DealerReturnSearchForOpenCompleted;
        
        /// <remarks/>
        public event DepartmentList1CompletedEventHandler DepartmentList1Completed;
        
        /// <remarks/>
        public event DepartmentList2CompletedEventHandler DepartmentList2Completed;
        
        /// <remarks/>
        public event DepartmentSearchCompletedEventHandler DepartmentSearchCompleted;
        
        /// <remarks/>
        public event DepartmentSaveCompletedEventHandler DepartmentSaveCompleted;
        
        /// <remarks/>
        public event CountryListCompletedEventHandler CountryListCompleted;
        
        /// <remarks/>
        public event OperationalCountryListCompletedEventHandler OperationalCountryListCompleted;
        
        /// <remarks/>
        public event CountrySaveCompletedEventHandler CountrySaveCompleted;
        
        /// <remarks/>
        public event SelectedCountryCompletedEventHandler SelectedCountryCompleted;
        
        /// <remarks/>
        public event CountryListForNameCompletedEventHandler CountryListForNameCompleted;
        
        /// <remarks/>
        public event LoadDataCompletedEventHandler LoadDataCompleted;
        
        /// <remarks/>
        public event ListNotificationsCompletedEventHandler ListNotificationsCompleted;
        
        /// <remarks/>
        public event VATRuleWithRateListCompletedEventHandler VATRuleWithRateListCompleted;
    }
}
