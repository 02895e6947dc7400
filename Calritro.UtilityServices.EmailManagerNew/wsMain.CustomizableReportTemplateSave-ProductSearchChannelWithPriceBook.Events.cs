namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    using System.Web.Services;
    using System.Web.Services.Protocols;
    using System.Xml.Serialization;
    
    
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        /// <remarks/>
        public event CustomizableReportTemplateSaveCompletedEventHandler CustomizableReportTemplateSaveCompleted
;
        
        /// <remarks/>
        public event CustomizableReportFieldByCustomizableReportTypeListCompletedEventHandler CustomizableReportFieldByCustomizableReportTypeListCompleted
;
        
        /// <remarks/>
        public event CustomizableReportTemplateByCustomizableReportTemplateIDListCompletedEventHandler CustomizableReportTemplateByCustomizableReportTemplateIDListCompleted
;
        
        /// <remarks/>
        public event CustomizableReportSiteChannelListCompletedEventHandler CustomizableReportSiteChannelListCompleted
;
        
        /// <remarks/>
        public event SaveCustomizableReportSetupCompletedEventHandler SaveCustomizableReportSetupCompleted
;
        
        /// <remarks/>
        public event GetCardTypeListCompletedEventHandler GetCardTypeListCompleted
;
        
        /// <remarks/>
        public event GetLatestInventoryAndTrackableItemsCompletedEventHandler GetLatestInventoryAndTrackableItemsCompleted
;
        
        /// <remarks/>
        public event SaleOrderRetailSaveAndReturnByteCompletedEventHandler SaleOrderRetailSaveAndReturnByteCompleted
;
        
        /// <remarks/>
        public event SaleOrderRetailSaveAndReturnMinimumCompletedEventHandler SaleOrderRetailSaveAndReturnMinimumCompleted
;
        
        /// <remarks/>
        public event CampaignProcessingOrderTypeListCompletedEventHandler CampaignProcessingOrderTypeListCompleted
;
        
        /// <remarks/>
        public event ListCampaignProspectListEmailCompletedEventHandler ListCampaignProspectListEmailCompleted
;
        
        /// <remarks/>
        public event ListCampaignProspectListAllocatedEmailCompletedEventHandler ListCampaignProspectListAllocatedEmailCompleted
;
        
        /// <remarks/>
        public event DeleteCustomizableReportTemplateCompletedEventHandler DeleteCustomizableReportTemplateCompleted
;
        
        /// <remarks/>
        public event CustomerCreditReferencesListCompletedEventHandler CustomerCreditReferencesListCompleted
;
        
        /// <remarks/>
        public event GetSaleOrderListForPOCompletedEventHandler GetSaleOrderListForPOCompleted
;
        
        /// <remarks/>
        public event RepairOrderSelectForTokenCompletedEventHandler RepairOrderSelectForTokenCompleted
;
        
        /// <remarks/>
        public event RepairItemRecievingPendingSearchForManagerCompletedEventHandler RepairItemRecievingPendingSearchForManagerCompleted
;
        
        /// <remarks/>
        public event RepairItemInspectionPendingSearchForManagerCompletedEventHandler RepairItemInspectionPendingSearchForManagerCompleted
;
        
        /// <remarks/>
        public event RepairInprogressSearchForManagerCompletedEventHandler RepairInprogressSearchForManagerCompleted
;
        
        /// <remarks/>
        public event LoanPhoneReturnPendingSearchForManagerCompletedEventHandler LoanPhoneReturnPendingSearchForManagerCompleted
;
        
        /// <remarks/>
        public event RepairItemCheckOutSearchForManagerCompletedEventHandler RepairItemCheckOutSearchForManagerCompleted
;
        
        /// <remarks/>
        public event TrackableItemListForDespatchWithRangeCompletedEventHandler TrackableItemListForDespatchWithRangeCompleted
;
        
        /// <remarks/>
        public event ProductSearchChannelWithPriceBookCompletedEventHandler ProductSearchChannelWithPriceBookCompleted
;
    }
}
