namespace Calritro.PDFGenarator.ws {
    
    
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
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
        
        /// <remarks/>
        public event BACSpaymentListCompletedEventHandler BACSpaymentListCompleted;
        
        /// <remarks/>
        public event GetReportDataSourceCompletedEventHandler GetReportDataSourceCompleted;
        
        /// <remarks/>
        public event DealerAccountManagerPerformanceReportByGroupCompletedEventHandler DealerAccountManagerPerformanceReportByGroupCompleted;
        
        /// <remarks/>
        public event DealerReturnSearchForManagerCompletedEventHandler DealerReturnSearchForManagerCompleted;
        
        /// <remarks/>
        public event DealerAccountManagerPerformanceReportCompletedEventHandler DealerAccountManagerPerformanceReportCompleted;
        
        /// <remarks/>
        public event CheckForIncompleteDealerReturnsCompletedEventHandler CheckForIncompleteDealerReturnsCompleted;
        
        /// <remarks/>
        public event DealerReturnDetailStatusUpdateCompletedEventHandler DealerReturnDetailStatusUpdateCompleted;
        
        /// <remarks/>
        public event GetSalesToExportCompletedEventHandler GetSalesToExportCompleted;
        
        /// <remarks/>
        public event SaveDealerReturnCompletedEventHandler SaveDealerReturnCompleted;
    }
}
