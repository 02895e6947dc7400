#pragma warning disable 1591

namespace Calritro.PDFGenarator.ws {
    using System.Web.Services;
    using System.Web.Services.Protocols;
    using System.Xml.Serialization;
    
    
    /// <remarks/>
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <remarks/>
        public event ExistingCustomerCompletedEventHandler ExistingCustomerCompleted;
        
        /// <remarks/>
        public event ExistingCustomerToTheNetworkCompletedEventHandler ExistingCustomerToTheNetworkCompleted;
        
        /// <remarks/>
        public event GetEbusinessProcessAdditionalSettingsCompletedEventHandler GetEbusinessProcessAdditionalSettingsCompleted;
        
        /// <remarks/>
        public event GetNetworkListCompletedEventHandler GetNetworkListCompleted;
        
        /// <remarks/>
        public event GetSystemSettingsOnLoginCompletedEventHandler GetSystemSettingsOnLoginCompleted;
        
        /// <remarks/>
        public event EmployeeLoginWithLockingCompletedEventHandler EmployeeLoginWithLockingCompleted;
        
        /// <remarks/>
        public event InitDataByteListOptimizedCompletedEventHandler InitDataByteListOptimizedCompleted;
        
        /// <remarks/>
        public event SiteListNewCompletedEventHandler SiteListNewCompleted;
        
        /// <remarks/>
        public event GetCustomersforAccManagerCompletedEventHandler GetCustomersforAccManagerCompleted;
        
        /// <remarks/>
        public event CustomerListForSaleWithAddressListCompletedEventHandler CustomerListForSaleWithAddressListCompleted;
        
        /// <remarks/>
        public event GetCv2AvsCheckLookUpCompletedEventHandler GetCv2AvsCheckLookUpCompleted;
        
        /// <remarks/>
        public event StockActualCostSummaryWithGrnCompletedEventHandler StockActualCostSummaryWithGrnCompleted;
        
        /// <remarks/>
        public event StockActualCostDetailWithLocationCompletedEventHandler StockActualCostDetailWithLocationCompleted;
        
        /// <remarks/>
        public event StockActualCostTrackableLevelDetailCompletedEventHandler StockActualCostTrackableLevelDetailCompleted;
        
        /// <remarks/>
        public event ProductSearchForChannelsLookUpCompletedEventHandler ProductSearchForChannelsLookUpCompleted;
        
        /// <remarks/>
        public event CustomerProofNOtherDataLoadCompletedEventHandler CustomerProofNOtherDataLoadCompleted;
        
        /// <remarks/>
        public event CustomerB2BOtherDataLoadCompletedEventHandler CustomerB2BOtherDataLoadCompleted;
        
        /// <remarks/>
        public event LanguageListForGridBindingCompletedEventHandler LanguageListForGridBindingCompleted;
        
        /// <remarks/>
        public event LanguageListForRESXFileCompletedEventHandler LanguageListForRESXFileCompleted;
        
        /// <remarks/>
        public event LanguageTranslationSaveFileUploadCompletedEventHandler LanguageTranslationSaveFileUploadCompleted;
        
        /// <remarks/>
        public event ReferenceDataTranslationSelectCompletedEventHandler ReferenceDataTranslationSelectCompleted;
        
        /// <remarks/>
        public event ReferenceTableListCompletedEventHandler ReferenceTableListCompleted;
        
        /// <remarks/>
        public event ReferenceDataTranslationSaveCompletedEventHandler ReferenceDataTranslationSaveCompleted;
        
        /// <remarks/>
        public event CallBackStatusSummaryCompletedEventHandler CallBackStatusSummaryCompleted;
        
        /// <remarks/>
        public event GetDetailedCallBackStatusCompletedEventHandler GetDetailedCallBackStatusCompleted;
    }
}

#pragma warning restore 1591
