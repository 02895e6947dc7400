/*
 * Declares public events on the partial wsMain SOAP client, which derives from
 * SoapHttpClientProtocol: one event per named service operation, each typed by its own handler
 * delegate. As field-like events, each one is null until a subscriber attaches, so code that
 * raises one must check for null first. A subscriber should attach with += before the matching
 * operation is started, because a handler added after an event has been raised is not called for
 * that earlier raise.
 */
namespace Calritro.UtilityServices.EmailManager.wsMainService {
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <summary>
        /// Removing a handler with -= that was never added leaves the event unchanged and does not
        /// throw, which holds for every event here.
        /// </summary>
        public event ConnectionViewListCompletedEventHandler ConnectionViewListCompleted;
        
        public event ConnectionViewSearchCompletedEventHandler ConnectionViewSearchCompleted;
        
        public event ConnectionViewHistoryCompletedEventHandler ConnectionViewHistoryCompleted;
        
        public event ConnectionExportLoadLookupsCompletedEventHandler ConnectionExportLoadLookupsCompleted;
        
        public event ConnectionDetailsForExportingCompletedEventHandler ConnectionDetailsForExportingCompleted;
        
        public event ConnectionComponentDetailsForExportingCompletedEventHandler ConnectionComponentDetailsForExportingCompleted;
        
        public event ConnectionUpdateExportedFlagCompletedEventHandler ConnectionUpdateExportedFlagCompleted;
        
        public event ConnectionDetailsForDirectExportingCompletedEventHandler ConnectionDetailsForDirectExportingCompleted;
        
        public event SaleDespatchGetAvailableQtyCompletedEventHandler SaleDespatchGetAvailableQtyCompleted;
        
        public event LockSaleOrderForDespatchCompletedEventHandler LockSaleOrderForDespatchCompleted;
        
        public event CouriorTrackingNumbrsExportSearchCompletedEventHandler CouriorTrackingNumbrsExportSearchCompleted;
        
        public event CustomerDeliveryStatusUpdateCompletedEventHandler CustomerDeliveryStatusUpdateCompleted;
        
        public event TrackItemsListCompletedEventHandler TrackItemsListCompleted;
        
        public event TrackableNumberRowsCompletedEventHandler TrackableNumberRowsCompleted;
        
        public event TrackableNumberListForTrackableItemIDCompletedEventHandler TrackableNumberListForTrackableItemIDCompleted;
        
        public event TrackableItemListForIDCompletedEventHandler TrackableItemListForIDCompleted;
        
        /// <summary>
        /// This event and the two below have near-identical names but are separate events, so a
        /// handler attached to one is not called when either of the others is raised.
        /// </summary>
        public event IsTrackableItemExistCompletedEventHandler IsTrackableItemExistCompleted;
        
        public event IsTrackableItemExist1CompletedEventHandler IsTrackableItemExist1Completed;
        
        public event IsTrackableItemExist2CompletedEventHandler IsTrackableItemExist2Completed;
        
        public event TrackableItemListWithTrackablesCompletedEventHandler TrackableItemListWithTrackablesCompleted;
        
        public event TrackableItemListWithTrackableCompletedEventHandler TrackableItemListWithTrackableCompleted;
        
        public event TrackableItemListForInternalTransferCompletedEventHandler TrackableItemListForInternalTransferCompleted;
        
        public event TrackableItemListCompletedEventHandler TrackableItemListCompleted;
        
        public event SimCardTrackableItemListForProductCompletedEventHandler SimCardTrackableItemListForProductCompleted;
        
        public event SimCardTrackableItemListCompletedEventHandler SimCardTrackableItemListCompleted;
        
        /// <summary>
        /// Declaration order sets no order of raising, so each event fires independently of the
        /// others.
        /// </summary>
        public event PINTrackableItemListCompletedEventHandler PINTrackableItemListCompleted;
    }
}
