namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    using System.Web.Services;
    using System.Web.Services.Protocols;
    using System.Xml.Serialization;
    
    
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {

        /// <remarks/>
        public event ProductSearchChannelWithPriceBookByteCompletedEventHandler ProductSearchChannelWithPriceBookByteCompleted;

        /// <remarks/>
        public event ListDealerReturnItemWithTrackableRangeByteCompletedEventHandler ListDealerReturnItemWithTrackableRangeByteCompleted;

        /// <remarks/>
        public event SaveDealerReturnByteWithTransactionCompletedEventHandler SaveDealerReturnByteWithTransactionCompleted;

        /// <remarks/>
        public event CallResultSaveCompletedEventHandler CallResultSaveCompleted;

        /// <remarks/>
        public event ActivityTypeSaveCompletedEventHandler ActivityTypeSaveCompleted;

        /// <remarks/>
        public event ActivityTypeListCompletedEventHandler ActivityTypeListCompleted;

        /// <remarks/>
        public event TaskListCompletedEventHandler TaskListCompleted;

        /// <remarks/>
        public event TaskList1CompletedEventHandler TaskList1Completed;

        /// <remarks/>
        public event TaskUpdateCompletedEventHandler TaskUpdateCompleted;

        /// <remarks/>
        public event TaskUpdate1CompletedEventHandler TaskUpdate1Completed;

        /// <remarks/>
        public event TaskUpdate2CompletedEventHandler TaskUpdate2Completed;

        /// <remarks/>
        public event StockTakeRequestJobListCompletedEventHandler StockTakeRequestJobListCompleted;

        /// <remarks/>
        public event StockTakeNotificationsCompletedEventHandler StockTakeNotificationsCompleted;

        /// <remarks/>
        public event StockTakeRequestListCompletedEventHandler StockTakeRequestListCompleted;

        /// <remarks/>
        public event StockTakeRequestSaveCompletedEventHandler StockTakeRequestSaveCompleted;

        /// <remarks/>
        public event ContractRenewalProgressReportCompletedEventHandler ContractRenewalProgressReportCompleted;

        /// <remarks/>
        public event CreditCategoryListCompletedEventHandler CreditCategoryListCompleted;

        /// <remarks/>
        public event ProductSiteLevelStockSearchCompletedEventHandler ProductSiteLevelStockSearchCompleted;

        /// <remarks/>
        public event ProductSiteLevelStockUpdateCompletedEventHandler ProductSiteLevelStockUpdateCompleted;

        /// <remarks/>
        public event FulfillmentSupplierOrderStatusListCompletedEventHandler FulfillmentSupplierOrderStatusListCompleted;

        /// <remarks/>
        public event FulfillmentDespatchpendingUpdateCompletedEventHandler FulfillmentDespatchpendingUpdateCompleted;

        /// <remarks/>
        public event FulfillmentOrderProductReceivedReportCompletedEventHandler FulfillmentOrderProductReceivedReportCompleted;

        /// <remarks/>
        public event SaveFulfilmentDespatchImportCompletedEventHandler SaveFulfilmentDespatchImportCompleted;

        /// <remarks/>
        public event FulfilmentDespatchImportEmptyListCompletedEventHandler FulfilmentDespatchImportEmptyListCompleted;

        /// <remarks/>
        public event ProcessFulfillmentDespatchOrdersCompletedEventHandler ProcessFulfillmentDespatchOrdersCompleted;

        /// <remarks/>
        public event ProcessFulfillmentDespatchOrdersUBLCompletedEventHandler ProcessFulfillmentDespatchOrdersUBLCompleted;

    }
}
