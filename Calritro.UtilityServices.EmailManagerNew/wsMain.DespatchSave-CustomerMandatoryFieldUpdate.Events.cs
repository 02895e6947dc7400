/*
 * Declares completion events on a partial SOAP HTTP client proxy class. The events cover despatch
 * saving, finalising, printing, listing and lookup loading, plus sale despatch lookups, a customer
 * delivery-method list and a customer mandatory-field update. Each event has its own delegate
 * type, and its backing field stays null until a handler is attached with +=. A handler receives
 * only the notifications raised after it was attached.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        /// <summary>
        /// As a field-like event, the compiler generates synchronized add and remove accessors, so
        /// handlers attached from several threads are not lost.
        /// </summary>
        public event DespatchSaveCompletedEventHandler DespatchSaveCompleted;
        
        public event DespatchSaveByteCompletedEventHandler DespatchSaveByteCompleted;
        
        public event SaleDespatchSaveCompletedEventHandler SaleDespatchSaveCompleted;
        
        public event UpdateDespatchStatusForCancelCompletedEventHandler UpdateDespatchStatusForCancelCompleted;
        
        public event DespatchDetailSaveCompletedEventHandler DespatchDetailSaveCompleted;
        
        public event DespatchFinaliseCompletedEventHandler DespatchFinaliseCompleted;
        
        /// <summary>
        /// This event is separate from DespatchFinaliseCompleted, so a handler on one is never
        /// invoked by raising the other.
        /// </summary>
        public event DespatchFinaliseForDSIntegrationCompletedEventHandler DespatchFinaliseForDSIntegrationCompleted;
        
        public event DespatchPrintSelectCompletedEventHandler DespatchPrintSelectCompleted;
        
        public event DespatchedTrackableNumbersListCompletedEventHandler DespatchedTrackableNumbersListCompleted;
        
        public event DespatchedBatchListCompletedEventHandler DespatchedBatchListCompleted;
        
        public event DespatchPrintLoadDataCompletedEventHandler DespatchPrintLoadDataCompleted;
        
        public event DespatchListBySaleOrderIDCompletedEventHandler DespatchListBySaleOrderIDCompleted;
        
        /// <summary>
        /// A handler here must match this event's own delegate type, because each event in the
        /// class uses a distinct handler type.
        /// </summary>
        public event DespatchListBySaleOrderIDLockSaleOrderForDespatchCompletedEventHandler DespatchListBySaleOrderIDLockSaleOrderForDespatchCompleted;
        
        public event DespatchConnectionListCompletedEventHandler DespatchConnectionListCompleted;
        
        public event DespatchConnectionListBySaleOrderIDCompletedEventHandler DespatchConnectionListBySaleOrderIDCompleted;
        
        public event DespatchLoadDataCompletedEventHandler DespatchLoadDataCompleted;
        
        public event DespatchLoadDataNewCompletedEventHandler DespatchLoadDataNewCompleted;
        
        public event SaleOrderDataListForDespatchCompletedEventHandler SaleOrderDataListForDespatchCompleted;
        
        public event DespatchLoadLookupsCompletedEventHandler DespatchLoadLookupsCompleted;
        
        public event DespatchLoadLookupsInventoryListBySaleOrderIDGetNextReferenceCompletedEventHandler DespatchLoadLookupsInventoryListBySaleOrderIDGetNextReferenceCompleted;

        public event CustomerListAllDeliveryMethodWithLabelPrinterListCompletedEventHandler CustomerListAllDeliveryMethodWithLabelPrinterListCompleted;
        
        public event SaleDespatchLookupListCompletedEventHandler SaleDespatchLookupListCompleted;
        
        public event SaleDespatchLookupLoadDataNewLoadLookupsCompletedEventHandler SaleDespatchLookupLoadDataNewLoadLookupsCompleted;
        
        /// <summary>
        /// As with every event here, removing with -= a handler that was never added leaves the
        /// invocation list unchanged.
        /// </summary>
        public event CustomerMandatoryFieldUpdateCompletedEventHandler CustomerMandatoryFieldUpdateCompleted;
    }
}
