/*
 * Adds twenty-five public completion events to the partial wsMain SOAP client class, each a
 * field-like event typed by its own handler delegate. Warning 1591, about publicly visible members
 * without XML comments, is turned off for these declarations and restored after the namespace
 * closes. No code here raises the events or reads their handler lists.
 */
#pragma warning disable 1591

namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    using System.Web.Services;
    using System.Diagnostics;
    using System.Xml.Serialization;
    using System.ComponentModel;
    
    
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <summary>
        /// Field-like event: outside code can only add or remove handlers with += and -=, while
        /// reading or raising the handler list is limited to wsMain's own code.
        /// </summary>
        public event StockActualCostSummaryWithGrnCompletedEventHandler StockActualCostSummaryWithGrnCompleted;
        
        public event StockActualCostDetailWithLocationCompletedEventHandler StockActualCostDetailWithLocationCompleted;
        
        public event StockActualCostTrackableLevelDetailCompletedEventHandler StockActualCostTrackableLevelDetailCompleted;
        
        public event ProductSearchForChannelsLookUpCompletedEventHandler ProductSearchForChannelsLookUpCompleted;
        
        /// <summary>
        /// CustomerProofNOtherDataLoadCompleted and CustomerB2BOtherDataLoadCompleted are distinct
        /// events with distinct handler types, so subscribing to one adds nothing to the other.
        /// </summary>
        public event CustomerProofNOtherDataLoadCompletedEventHandler CustomerProofNOtherDataLoadCompleted;
        
        public event CustomerB2BOtherDataLoadCompletedEventHandler CustomerB2BOtherDataLoadCompleted;
        
        public event LanguageListForGridBindingCompletedEventHandler LanguageListForGridBindingCompleted;
        
        public event LanguageListForRESXFileCompletedEventHandler LanguageListForRESXFileCompleted;
        
        public event LanguageTranslationSaveFileUploadCompletedEventHandler LanguageTranslationSaveFileUploadCompleted;
        
        public event ReferenceDataTranslationSelectCompletedEventHandler ReferenceDataTranslationSelectCompleted;
        
        public event ReferenceTableListCompletedEventHandler ReferenceTableListCompleted;
        
        public event ReferenceDataTranslationSaveCompletedEventHandler ReferenceDataTranslationSaveCompleted;
        
        public event CallBackStatusSummaryCompletedEventHandler CallBackStatusSummaryCompleted;
        
        public event GetDetailedCallBackStatusCompletedEventHandler GetDetailedCallBackStatusCompleted;
        
        /// <summary>
        /// InventoryByteListByProductsCompleted and the next event are separate members, so a
        /// handler has to be attached to each event it should be in.
        /// </summary>
        public event InventoryByteListByProductsCompletedEventHandler InventoryByteListByProductsCompleted;
        
        public event InventoryListByProductsCompletedEventHandler InventoryListByProductsCompleted;
        
        public event DeapatchCollectionPendingEmailDataListCompletedEventHandler DeapatchCollectionPendingEmailDataListCompleted;
        
        public event NetworkIntegrationCreditCheckSaveCompletedEventHandler NetworkIntegrationCreditCheckSaveCompleted;
        
        /// <summary>
        /// The List and List1 events below each keep their own subscriber list, and a handler added
        /// to one is not in the other's.
        /// </summary>
        public event NetworkIntegrationCreditCheckListCompletedEventHandler NetworkIntegrationCreditCheckListCompleted;
        
        public event NetworkIntegrationCreditCheckList1CompletedEventHandler NetworkIntegrationCreditCheckList1Completed;
        
        public event ProductClassSelectByCodeCompletedEventHandler ProductClassSelectByCodeCompleted;
        
        public event ProductCategorySelectByCodeCompletedEventHandler ProductCategorySelectByCodeCompleted;
        
        public event CustomizableReportListCompletedEventHandler CustomizableReportListCompleted;
        
        public event CustomizableReportSetupListCompletedEventHandler CustomizableReportSetupListCompleted;
        
        /// <summary>
        /// Adding the same handler twice subscribes it twice, and removing it once takes out only
        /// one copy.
        /// </summary>
        public event CustomizableReportTemplateByCustomizableReportTypeListCompletedEventHandler CustomizableReportTemplateByCustomizableReportTypeListCompleted;
    }
}

#pragma warning restore 1591
