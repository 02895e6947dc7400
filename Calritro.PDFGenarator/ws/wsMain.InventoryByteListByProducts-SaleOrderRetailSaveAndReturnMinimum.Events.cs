#pragma warning disable 1591

namespace Calritro.PDFGenarator.ws {
    using System.Web.Services;
    using System.Web.Services.Protocols;
    using System.Xml.Serialization;
    
    
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <remarks/>
        public event InventoryByteListByProductsCompletedEventHandler InventoryByteListByProductsCompleted;

        /// <remarks/>
        public event InventoryListByProductsCompletedEventHandler InventoryListByProductsCompleted;

        /// <remarks/>
        public event DeapatchCollectionPendingEmailDataListCompletedEventHandler DeapatchCollectionPendingEmailDataListCompleted;

        /// <remarks/>
        public event NetworkIntegrationCreditCheckSaveCompletedEventHandler NetworkIntegrationCreditCheckSaveCompleted;

        /// <remarks/>
        public event NetworkIntegrationCreditCheckListCompletedEventHandler NetworkIntegrationCreditCheckListCompleted;

        /// <remarks/>
        public event ListNetworkIntegrationCreditCheckByIDCompletedEventHandler ListNetworkIntegrationCreditCheckByIDCompleted;

        /// <remarks/>
        public event NetworkIntegrationCreditCheckStatusUpdateCompletedEventHandler NetworkIntegrationCreditCheckStatusUpdateCompleted;

        /// <remarks/>
        public event ListCreditResultsCompletedEventHandler ListCreditResultsCompleted;

        /// <remarks/>
        public event NetworkIntegrationCreditCheckList1CompletedEventHandler NetworkIntegrationCreditCheckList1Completed;

        /// <remarks/>
        public event ProductClassSelectByCodeCompletedEventHandler ProductClassSelectByCodeCompleted;

        /// <remarks/>
        public event ProductCategorySelectByCodeCompletedEventHandler ProductCategorySelectByCodeCompleted;

        /// <remarks/>
        public event CustomizableReportListCompletedEventHandler CustomizableReportListCompleted;

        /// <remarks/>
        public event CustomizableReportSetupListCompletedEventHandler CustomizableReportSetupListCompleted;

        /// <remarks/>
        public event CustomizableReportTemplateByCustomizableReportTypeListCompletedEventHandler CustomizableReportTemplateByCustomizableReportTypeListCompleted;

        /// <remarks/>
        public event CustomizableReportTemplateSaveCompletedEventHandler CustomizableReportTemplateSaveCompleted;

        /// <remarks/>
        public event CustomizableReportFieldByCustomizableReportTypeListCompletedEventHandler CustomizableReportFieldByCustomizableReportTypeListCompleted;

        /// <remarks/>
        public event CustomizableReportTemplateByCustomizableReportTemplateIDListCompletedEventHandler CustomizableReportTemplateByCustomizableReportTemplateIDListCompleted;

        /// <remarks/>
        public event CustomizableReportSiteChannelListCompletedEventHandler CustomizableReportSiteChannelListCompleted;

        /// <remarks/>
        public event SaveCustomizableReportSetupCompletedEventHandler SaveCustomizableReportSetupCompleted;

        /// <remarks/>
        public event GetCardTypeListCompletedEventHandler GetCardTypeListCompleted;

        /// <remarks/>
        public event GetLatestInventoryAndTrackableItemsCompletedEventHandler GetLatestInventoryAndTrackableItemsCompleted;

        /// <remarks/>
        public event SaleOrderRetailSaveAndReturnByteCompletedEventHandler SaleOrderRetailSaveAndReturnByteCompleted;

        /// <remarks/>
        public event SaleOrderRetailSaveAndReturnMinimumCompletedEventHandler SaleOrderRetailSaveAndReturnMinimumCompleted;
    }
}

#pragma warning restore 1591
