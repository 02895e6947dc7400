/*
 * Declares public field-like events on a partial SOAP client class derived from
 * SoapHttpClientProtocol, one per name with a Completed suffix and each typed by its own matching
 * handler delegate. No member here raises them, so this part only lets callers subscribe and
 * unsubscribe. Warning 1591, about public members lacking XML documentation, is disabled for these
 * declarations and restored at the end.
 */
#pragma warning disable 1591

namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    
    
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <summary>
        /// Each event here is field-like, so its backing delegate stays null until a handler is
        /// added, and += or -= combine or remove handlers on it.
        /// </summary>
        public event SelfBillCommissionStatmentElementDetailsRePrintCompletedEventHandler SelfBillCommissionStatmentElementDetailsRePrintCompleted;
        
        public event DBUpdateLockCompletedEventHandler DBUpdateLockCompleted;
        
        public event DealerReturnReceiveSelectCompletedEventHandler DealerReturnReceiveSelectCompleted;
        
        public event ListDealerReturnReceiveDetailCompletedEventHandler ListDealerReturnReceiveDetailCompleted;
        
        public event DealerReturnReceiveOpenSelectedCompletedEventHandler DealerReturnReceiveOpenSelectedCompleted;
        
        /// <summary>
        /// A separate event from the uncompressed one above, so a handler attached there is not
        /// called through this one.
        /// </summary>
        public event DealerReturnReceiveOpenSelectedCompressedCompletedEventHandler DealerReturnReceiveOpenSelectedCompressedCompleted;
        
        public event ListDealerReturnReceiveHeaderAndDetailCompletedEventHandler ListDealerReturnReceiveHeaderAndDetailCompleted;
        
        public event DealerReturnReceiveSaveWithTransactionCompletedEventHandler DealerReturnReceiveSaveWithTransactionCompleted;
        
        public event ListDealerReturnStatusCompletedEventHandler ListDealerReturnStatusCompleted;
        
        public event ListDealerReturnItemSearchCompletedEventHandler ListDealerReturnItemSearchCompleted;
        
        public event ListDealerSimpleCompletedEventHandler ListDealerSimpleCompleted;
        
        public event ListDealerReturnDetailCompletedEventHandler ListDealerReturnDetailCompleted;
        
        public event DealerReturnDeatailSelectCompletedEventHandler DealerReturnDeatailSelectCompleted;
        
        public event DealerReturnDeatailSelectWithDealerInfoCompletedEventHandler DealerReturnDeatailSelectWithDealerInfoCompleted;
        
        /// <summary>
        /// Distinct from the unsuffixed event at the same base name, with its own delegate type and
        /// its own subscriber list.
        /// </summary>
        public event DealerReturnReceiveOpenSelected1CompletedEventHandler DealerReturnReceiveOpenSelected1Completed;
        
        public event ListDealerReturnCompletedEventHandler ListDealerReturnCompleted;
        
        public event ListDealerReturnDetailStatusCompletedEventHandler ListDealerReturnDetailStatusCompleted;
        
        public event DealerReturnSavedDataListCompletedEventHandler DealerReturnSavedDataListCompleted;
        
        public event ListCouriersCompletedEventHandler ListCouriersCompleted;
        
        public event SelectSoldTrackableItemCompletedEventHandler SelectSoldTrackableItemCompleted;
        
        public event DealerDBSchemaUpdateAvailabilityUpdateCompletedEventHandler DealerDBSchemaUpdateAvailabilityUpdateCompleted;
        
        public event DealerNetworkListCompletedEventHandler DealerNetworkListCompleted;
        
        public event SaveDealerNetworkCompletedEventHandler SaveDealerNetworkCompleted;
        
        public event SelfBillingPeriodListCompletedEventHandler SelfBillingPeriodListCompleted;
        
        /// <summary>
        /// Last declaration inside the disabled-warning region, since the restore directive follows
        /// the namespace close.
        /// </summary>
        public event DealersToBePaidPaymentsCompletedEventHandler DealersToBePaidPaymentsCompleted;
    }
}

#pragma warning restore 1591
