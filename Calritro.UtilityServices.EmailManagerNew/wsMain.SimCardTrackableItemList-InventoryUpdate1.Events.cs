namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    using System.Diagnostics;
    using System.Web.Services;
    using System.ComponentModel;
    using System.Web.Services.Protocols;
    
    
    /// <remarks/>
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <remarks/>
        public event SimCardTrackableItemListCompletedEventHandler SimCardTrackableItemListCompleted;
        
        /// <remarks/>
        public event PINTrackableItemListCompletedEventHandler PINTrackableItemListCompleted;
        
        /// <remarks/>
        public event TrackableItemListForSiteDispatchCompletedEventHandler TrackableItemListForSiteDispatchCompleted;
        
        /// <remarks/>
        public event ListWithNumberCompletedEventHandler ListWithNumberCompleted;
        
        /// <remarks/>
        public event TrackableItemListForConnectionCompletedEventHandler TrackableItemListForConnectionCompleted;
        
        /// <remarks/>
        public event TrackableItemList1CompletedEventHandler TrackableItemList1Completed;
        
        /// <remarks/>
        public event TrackableItemList2CompletedEventHandler TrackableItemList2Completed;
        
        /// <remarks/>
        public event TrackableItemListLargeStockCompletedEventHandler TrackableItemListLargeStockCompleted;
        
        /// <remarks/>
        public event TrackableItemList3CompletedEventHandler TrackableItemList3Completed;
        
        /// <remarks/>
        public event ProductAvailabilityListCompletedEventHandler ProductAvailabilityListCompleted;
        
        /// <remarks/>
        public event TrackableItemList4CompletedEventHandler TrackableItemList4Completed;
        
        /// <remarks/>
        public event TrackableItemByLocationListCompletedEventHandler TrackableItemByLocationListCompleted;
        
        /// <remarks/>
        public event TrackableItemSaveCompletedEventHandler TrackableItemSaveCompleted;
        
        /// <remarks/>
        public event TrackableItemListForRestockCompletedEventHandler TrackableItemListForRestockCompleted;
        
        /// <remarks/>
        public event TrackableItemListForPOReservedSaleOrdersCompletedEventHandler TrackableItemListForPOReservedSaleOrdersCompleted;
        
        /// <remarks/>
        public event TrackableItemListForPOReservedSaleOrders1CompletedEventHandler TrackableItemListForPOReservedSaleOrders1Completed;
        
        /// <remarks/>
        public event TrackableItemListForRejectReturnCompletedEventHandler TrackableItemListForRejectReturnCompleted;
        
        /// <remarks/>
        public event InventoryListCompletedEventHandler InventoryListCompleted;
        
        /// <remarks/>
        public event InventoryListBySaleOrderIDCompletedEventHandler InventoryListBySaleOrderIDCompleted;
        
        /// <remarks/>
        public event InventoryListWithAuditCompletedEventHandler InventoryListWithAuditCompleted;
        
        /// <remarks/>
        public event InventoryListByteCompletedEventHandler InventoryListByteCompleted;
        
        /// <remarks/>
        public event InventoryListforSiteDispatchCompletedEventHandler InventoryListforSiteDispatchCompleted;
        
        /// <remarks/>
        public event InventoryByteListCompletedEventHandler InventoryByteListCompleted;
        
        /// <remarks/>
        public event InventoryListBySiteCompletedEventHandler InventoryListBySiteCompleted;
        
        /// <remarks/>
        public event InventoryListByLocationCompletedEventHandler InventoryListByLocationCompleted;
        
        /// <remarks/>
        public event InventoryUpdateCompletedEventHandler InventoryUpdateCompleted;
        
        /// <remarks/>
        public event InventoryUpdate1CompletedEventHandler InventoryUpdate1Completed;
    }
}
