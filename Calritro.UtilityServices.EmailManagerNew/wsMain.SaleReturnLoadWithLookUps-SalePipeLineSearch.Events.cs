namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <remarks/>
        public event SaleReturnLoadWithLookUpsCompletedEventHandler SaleReturnLoadWithLookUpsCompleted;
        
        /// <remarks/>
        public event SaleReturnLoadWithAllLookUpsCompletedEventHandler SaleReturnLoadWithAllLookUpsCompleted;
        
        /// <remarks/>
        public event SaleReturnListExistingSaleOrderCompletedEventHandler SaleReturnListExistingSaleOrderCompleted;
        
        /// <remarks/>
        public event SaleReturnListExistingSaleOrderBySaleOrderDetailIDCompletedEventHandler SaleReturnListExistingSaleOrderBySaleOrderDetailIDCompleted;
        
        /// <remarks/>
        public event SaleReturnLoadEmptySaleCompletedEventHandler SaleReturnLoadEmptySaleCompleted;
        
        /// <remarks/>
        public event SaleReturnProductCodeSearchCompletedEventHandler SaleReturnProductCodeSearchCompleted;
        
        /// <remarks/>
        public event SaleReturnQuantityReturnedCheckCompletedEventHandler SaleReturnQuantityReturnedCheckCompleted;
        
        /// <remarks/>
        public event SaleReturnConnectionListCompletedEventHandler SaleReturnConnectionListCompleted;
        
        /// <remarks/>
        public event SaleReturnCachBackPaidCheckCompletedEventHandler SaleReturnCachBackPaidCheckCompleted;
        
        /// <remarks/>
        public event SaleReturnProductListCompletedEventHandler SaleReturnProductListCompleted;
        
        /// <remarks/>
        public event ListProductForSaleFulfilmentCompletedEventHandler ListProductForSaleFulfilmentCompleted;
        
        /// <remarks/>
        public event SaleReturnSearchCompletedEventHandler SaleReturnSearchCompleted;
        
        /// <remarks/>
        public event SaleReturnsSearchCompletedEventHandler SaleReturnsSearchCompleted;
        
        /// <remarks/>
        public event IncompleteReturnOrderSearchforManagerCompletedEventHandler IncompleteReturnOrderSearchforManagerCompleted;
        
        /// <remarks/>
        public event SaleReturnSearchByteCompletedEventHandler SaleReturnSearchByteCompleted;
        
        /// <remarks/>
        public event SaleReturnsSearchByteCompletedEventHandler SaleReturnsSearchByteCompleted;
        
        /// <remarks/>
        public event SaleExchangeTrackableItemListCompletedEventHandler SaleExchangeTrackableItemListCompleted;
        
        /// <remarks/>
        public event SaleReturnSaleReturnNonTrackableCheckCompletedEventHandler SaleReturnSaleReturnNonTrackableCheckCompleted;
        
        /// <remarks/>
        public event SaleAnalysisReportCompletedEventHandler SaleAnalysisReportCompleted;
        
        /// <remarks/>
        public event UpdateSaleNoteCompletedEventHandler UpdateSaleNoteCompleted;
        
        /// <remarks/>
        public event ReturnReasonListCompletedEventHandler ReturnReasonListCompleted;
        
        /// <remarks/>
        public event ReturnReasonSaveCompletedEventHandler ReturnReasonSaveCompleted;
        
        /// <remarks/>
        public event ClawbackReasonListCompletedEventHandler ClawbackReasonListCompleted;
        
        /// <remarks/>
        public event ClawbackReasonSaveCompletedEventHandler ClawbackReasonSaveCompleted;
        
        /// <remarks/>
        public event SalePipeLineSearchCompletedEventHandler SalePipeLineSearchCompleted;
    }
}
