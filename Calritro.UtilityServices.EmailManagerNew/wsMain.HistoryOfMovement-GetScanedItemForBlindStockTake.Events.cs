namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    using System.Web.Services;
    using System.Web.Services.Protocols;
    using System.Xml.Serialization;
    
    
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <remarks/>
        public event HistoryOfMovementCompletedEventHandler HistoryOfMovementCompleted;
        
        /// <remarks/>
        public event StockMovementCompletedEventHandler StockMovementCompleted;
        
        /// <remarks/>
        public event MovementDetailsCompletedEventHandler MovementDetailsCompleted;
        
        /// <remarks/>
        public event NextMovementCompletedEventHandler NextMovementCompleted;
        
        /// <remarks/>
        public event DiscrepancyResolvedListCompletedEventHandler DiscrepancyResolvedListCompleted;
        
        /// <remarks/>
        public event DiscrepancyResolvedDetailListCompletedEventHandler DiscrepancyResolvedDetailListCompleted;
        
        /// <remarks/>
        public event DiscrepancyResolveSaveCompletedEventHandler DiscrepancyResolveSaveCompleted;
        
        /// <remarks/>
        public event StockDiscrepancyListCompletedEventHandler StockDiscrepancyListCompleted;
        
        /// <remarks/>
        public event DiscrepancyResolvedListInfoCompletedEventHandler DiscrepancyResolvedListInfoCompleted;
        
        /// <remarks/>
        public event DiscrepancyResolvedDetailListInfoCompletedEventHandler DiscrepancyResolvedDetailListInfoCompleted;
        
        /// <remarks/>
        public event StockDiscrepancyListInfoCompletedEventHandler StockDiscrepancyListInfoCompleted;
        
        /// <remarks/>
        public event StockDiscrepancyDetailListCompletedEventHandler StockDiscrepancyDetailListCompleted;
        
        /// <remarks/>
        public event StockDiscrepancyDetailListInfoCompletedEventHandler StockDiscrepancyDetailListInfoCompleted;
        
        /// <remarks/>
        public event StockDiscrepancySaveCompletedEventHandler StockDiscrepancySaveCompleted;
        
        /// <remarks/>
        public event SaveTrackableItemsForDiscrepancyCompletedEventHandler SaveTrackableItemsForDiscrepancyCompleted;
        
        /// <remarks/>
        public event DiscrepancyResolveCompletedEventHandler DiscrepancyResolveCompleted;
        
        /// <remarks/>
        public event DiscrepancyResolveWithTrackableItemCompletedEventHandler DiscrepancyResolveWithTrackableItemCompleted;
        
        /// <remarks/>
        public event DiscrepancyResolveWithTrackableItemCompressedCompletedEventHandler DiscrepancyResolveWithTrackableItemCompressedCompleted;
        
        /// <remarks/>
        public event DiscrepancyResolveWithTrackableItem1CompletedEventHandler DiscrepancyResolveWithTrackableItem1Completed;
        
        /// <remarks/>
        public event StockTakeListForBindStockTakeCompletedEventHandler StockTakeListForBindStockTakeCompleted;
        
        /// <remarks/>
        public event SaveBlindStockTakeCompletedEventHandler SaveBlindStockTakeCompleted;
        
        /// <remarks/>
        public event BlindStockTakeSearchCompletedEventHandler BlindStockTakeSearchCompleted;
        
        /// <remarks/>
        public event CompleteBlindStockTakeCompletedEventHandler CompleteBlindStockTakeCompleted;
        
        /// <remarks/>
        public event GenerateDiscrepanciesCompletedEventHandler GenerateDiscrepanciesCompleted;
        
        /// <remarks/>
        public event GetScanedItemForBlindStockTakeCompletedEventHandler GetScanedItemForBlindStockTakeCompleted;
    }
}
