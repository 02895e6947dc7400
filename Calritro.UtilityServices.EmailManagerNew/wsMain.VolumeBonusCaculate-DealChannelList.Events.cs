namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    /// <remarks/>
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {

        /// <remarks/>
        public event VolumeBonusCaculateCompletedEventHandler VolumeBonusCaculateCompleted;
        
        /// <remarks/>
        public event VolumeBonusCaculate1CompletedEventHandler VolumeBonusCaculate1Completed;
        
        /// <remarks/>
        public event VolumeBonusCaculateNetworkCompletedEventHandler VolumeBonusCaculateNetworkCompleted;
        
        /// <remarks/>
        public event VolumeBonusGroupListCompletedEventHandler VolumeBonusGroupListCompleted;
        
        /// <remarks/>
        public event VolumeBonusGroupDetailListCompletedEventHandler VolumeBonusGroupDetailListCompleted;
        
        /// <remarks/>
        public event VolumeBonusGroupConnectionTypeListCompletedEventHandler VolumeBonusGroupConnectionTypeListCompleted;
        
        /// <remarks/>
        public event VolumeBonusGroupBusinessTypeListCompletedEventHandler VolumeBonusGroupBusinessTypeListCompleted;
        
        /// <remarks/>
        public event VolumeBonusGroupProductCategoryListCompletedEventHandler VolumeBonusGroupProductCategoryListCompleted;
        
        /// <remarks/>
        public event VolumeBonusGroupSaveCompletedEventHandler VolumeBonusGroupSaveCompleted;
        
        /// <remarks/>
        public event VolumeBonusGroupProductCategorySearchCompletedEventHandler VolumeBonusGroupProductCategorySearchCompleted;
        
        /// <remarks/>
        public event DeliveryProductDetailsCompletedEventHandler DeliveryProductDetailsCompleted;
        
        /// <remarks/>
        public event CourierLinkCompletedEventHandler CourierLinkCompleted;
        
        /// <remarks/>
        public event DeliveryMethodsListCompletedEventHandler DeliveryMethodsListCompleted;
        
        /// <remarks/>
        public event DeliveryMethodWithLabelPrinterListCompletedEventHandler DeliveryMethodWithLabelPrinterListCompleted;
        
        /// <remarks/>
        public event DeliveryMethodsListForSaleFullfimentCompletedEventHandler DeliveryMethodsListForSaleFullfimentCompleted;
        
        /// <remarks/>
        public event DeliveryMethodsSaveCompletedEventHandler DeliveryMethodsSaveCompleted;
        
        /// <remarks/>
        public event ManagerListCompletedEventHandler ManagerListCompleted;
        
        /// <remarks/>
        public event ManagerListForEffectedStatusCompletedEventHandler ManagerListForEffectedStatusCompleted;
        
        /// <remarks/>
        public event ManagerLookUpListCompletedEventHandler ManagerLookUpListCompleted;
        
        /// <remarks/>
        public event ManagerListManagerLookUpListLoadLookupListSiteCompletedEventHandler ManagerListManagerLookUpListLoadLookupListSiteCompleted;
        
        /// <remarks/>
        public event LatestDealListCompletedEventHandler LatestDealListCompleted;
        
        /// <remarks/>
        public event LatestDealListForSupplierCompletedEventHandler LatestDealListForSupplierCompleted;
        
        /// <remarks/>
        public event DealDetailCompletedEventHandler DealDetailCompleted;
        
        /// <remarks/>
        public event DealListCompletedEventHandler DealListCompleted;
        
        /// <remarks/>
        public event DealItemListCompletedEventHandler DealItemListCompleted;
        
        /// <remarks/>
        public event DealChannelListCompletedEventHandler DealChannelListCompleted;
    }
}
