namespace Calritro.UtilityServices.EmailManager.wsMainService {
    using System.Web.Services;
    using System.Diagnostics;
    using System.Web.Services.Protocols;
    using System.Xml.Serialization;
    using System.ComponentModel;
    
    
    /// <remarks/>
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        /// <remarks/>
        public event SelfBillCommissionStatmentElementDetailsRePrintCompletedEventHandler SelfBillCommissionStatmentElementDetailsRePrintCompleted;
        
        /// <remarks/>
        public event DBUpdateLockCompletedEventHandler DBUpdateLockCompleted;
        
        /// <remarks/>
        public event DealerReturnReceiveSelectCompletedEventHandler DealerReturnReceiveSelectCompleted;
        
        /// <remarks/>
        public event ListDealerReturnReceiveDetailCompletedEventHandler ListDealerReturnReceiveDetailCompleted;
        
        /// <remarks/>
        public event DealerReturnReceiveOpenSelectedCompletedEventHandler DealerReturnReceiveOpenSelectedCompleted;
        
        /// <remarks/>
        public event DealerReturnReceiveOpenSelectedCompressedCompletedEventHandler DealerReturnReceiveOpenSelectedCompressedCompleted;
        
        /// <remarks/>
        public event ListDealerReturnReceiveHeaderAndDetailCompletedEventHandler ListDealerReturnReceiveHeaderAndDetailCompleted;
        
        /// <remarks/>
        public event DealerReturnReceiveSaveWithTransactionCompletedEventHandler DealerReturnReceiveSaveWithTransactionCompleted;
        
        /// <remarks/>
        public event ListDealerReturnStatusCompletedEventHandler ListDealerReturnStatusCompleted;
        
        /// <remarks/>
        public event ListDealerReturnItemSearchCompletedEventHandler ListDealerReturnItemSearchCompleted;
        
        /// <remarks/>
        public event ListDealerSimpleCompletedEventHandler ListDealerSimpleCompleted;
        
        /// <remarks/>
        public event ListDealerReturnDetailCompletedEventHandler ListDealerReturnDetailCompleted;
        
        /// <remarks/>
        public event DealerReturnDeatailSelectCompletedEventHandler DealerReturnDeatailSelectCompleted;
        
        /// <remarks/>
        public event DealerReturnDeatailSelectWithDealerInfoCompletedEventHandler DealerReturnDeatailSelectWithDealerInfoCompleted;
        
        /// <remarks/>
        public event DealerReturnReceiveOpenSelected1CompletedEventHandler DealerReturnReceiveOpenSelected1Completed;
        
        /// <remarks/>
        public event ListDealerReturnCompletedEventHandler ListDealerReturnCompleted;
        
        /// <remarks/>
        public event ListDealerReturnDetailStatusCompletedEventHandler ListDealerReturnDetailStatusCompleted;
        
        /// <remarks/>
        public event DealerReturnSavedDataListCompletedEventHandler DealerReturnSavedDataListCompleted;
        
        /// <remarks/>
        public event ListCouriersCompletedEventHandler ListCouriersCompleted;
        
        /// <remarks/>
        public event SelectSoldTrackableItemCompletedEventHandler SelectSoldTrackableItemCompleted;
        
        /// <remarks/>
        public event DealerDBSchemaUpdateAvailabilityUpdateCompletedEventHandler DealerDBSchemaUpdateAvailabilityUpdateCompleted;
        
        /// <remarks/>
        public event DealerNetworkListCompletedEventHandler DealerNetworkListCompleted;
        
        /// <remarks/>
        public event SaveDealerNetworkCompletedEventHandler SaveDealerNetworkCompleted;
        
        /// <remarks/>
        public event SelfBillingPeriodListCompletedEventHandler SelfBillingPeriodListCompleted;
        
        /// <remarks/>
        public event DealersToBePaidPaymentsCompletedEventHandler DealersToBePaidPaymentsCompleted;
    }
}
