namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    using System.Web.Services;
    using System.Web.Services.Protocols;
    using System.Xml.Serialization;
    
    
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <remarks/>
        public event ConnectionDateChangeCompletedEventHandler ConnectionDateChangeCompleted;
        
        /// <remarks/>
        public event ConnectionViewListCompletedEventHandler ConnectionViewListCompleted;
        
        /// <remarks/>
        public event ConnectionViewSearchCompletedEventHandler ConnectionViewSearchCompleted;
        
        /// <remarks/>
        public event ConnectionViewHistoryCompletedEventHandler ConnectionViewHistoryCompleted;
        
        /// <remarks/>
        public event ConnectionExportLoadLookupsCompletedEventHandler ConnectionExportLoadLookupsCompleted;
        
        /// <remarks/>
        public event ConnectionDetailsForExportingCompletedEventHandler ConnectionDetailsForExportingCompleted;
        
        /// <remarks/>
        public event ConnectionComponentDetailsForExportingCompletedEventHandler ConnectionComponentDetailsForExportingCompleted;
        
        /// <remarks/>
        public event ConnectionUpdateExportedFlagCompletedEventHandler ConnectionUpdateExportedFlagCompleted;
        
        /// <remarks/>
        public event ConnectionDetailsForDirectExportingCompletedEventHandler ConnectionDetailsForDirectExportingCompleted;
        
        /// <remarks/>
        public event SaleDespatchGetAvailableQtyCompletedEventHandler SaleDespatchGetAvailableQtyCompleted;
        
        /// <remarks/>
        public event LockSaleOrderForDespatchCompletedEventHandler LockSaleOrderForDespatchCompleted;
        
        /// <remarks/>
        public event CouriorTrackingNumbrsExportSearchCompletedEventHandler CouriorTrackingNumbrsExportSearchCompleted;
        
        /// <remarks/>
        public event CustomerDeliveryStatusUpdateCompletedEventHandler CustomerDeliveryStatusUpdateCompleted;
        
        /// <remarks/>
        public event TrackItemsListCompletedEventHandler TrackItemsListCompleted;
        
        /// <remarks/>
        public event TrackableNumberRowsCompletedEventHandler TrackableNumberRowsCompleted;
        
        /// <remarks/>
        public event TrackableNumberListForTrackableItemIDCompletedEventHandler TrackableNumberListForTrackableItemIDCompleted;
        
        /// <remarks/>
        public event TrackableItemListForIDCompletedEventHandler TrackableItemListForIDCompleted;
        
        /// <remarks/>
        public event IsTrackableItemExistCompletedEventHandler IsTrackableItemExistCompleted;
        
        /// <remarks/>
        public event IsTrackableItemExist1CompletedEventHandler IsTrackableItemExist1Completed;
        
        /// <remarks/>
        public event IsTrackableItemExist2CompletedEventHandler IsTrackableItemExist2Completed;
        
        /// <remarks/>
        public event TrackableItemListWithTrackablesCompletedEventHandler TrackableItemListWithTrackablesCompleted;
        
        /// <remarks/>
        public event TrackableItemListWithTrackableCompletedEventHandler TrackableItemListWithTrackableCompleted;
        
        /// <remarks/>
        public event TrackableItemListForInternalTransferCompletedEventHandler TrackableItemListForInternalTransferCompleted;
        
        /// <remarks/>
        public event TrackableItemListCompletedEventHandler TrackableItemListCompleted;
        
        /// <remarks/>
        public event SimCardTrackableItemListForProductCompletedEventHandler SimCardTrackableItemListForProductCompleted;
    }
}
