namespace Calritro.PDFGenarator.ws {
    using System.Web.Services;
    using System.Web.Services.Protocols;
    using System.Xml.Serialization;
    
    
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {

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

        /// <remarks/>
        public event ProcessFulfillmentDespatchOrdersForWithoutEbusinessProcessCompletedEventHandler ProcessFulfillmentDespatchOrdersForWithoutEbusinessProcessCompleted;

        /// <remarks/>
        public event FulfilmentSaleRuleListCompletedEventHandler FulfilmentSaleRuleListCompleted;

        /// <remarks/>
        public event FulfilmentSaleRuleUpdateCompletedEventHandler FulfilmentSaleRuleUpdateCompleted;

        /// <remarks/>
        public event FulfilmentSaleRuleDatailListCompletedEventHandler FulfilmentSaleRuleDatailListCompleted;

        /// <remarks/>
        public event FulfilmentSaleRuleDatailInsertCompletedEventHandler FulfilmentSaleRuleDatailInsertCompleted;

        /// <remarks/>
        public event FulfilmentSaleRuleActiveListCompletedEventHandler FulfilmentSaleRuleActiveListCompleted;

        /// <remarks/>
        public event URUProfileRuleListCompletedEventHandler URUProfileRuleListCompleted;

        /// <remarks/>
        public event URUConnectionTypeListCompletedEventHandler URUConnectionTypeListCompleted;

        /// <remarks/>
        public event URUProfileRuleSetupSaveCompletedEventHandler URUProfileRuleSetupSaveCompleted;

        /// <remarks/>
        public event CommissionAccountableReportCompletedEventHandler CommissionAccountableReportCompleted;

        /// <remarks/>
        public event CheckCardNumberExistencyCompletedEventHandler CheckCardNumberExistencyCompleted;

        /// <remarks/>
        public event SaveCardNumberAccessLogCompletedEventHandler SaveCardNumberAccessLogCompleted;

        /// <remarks/>
        public event CreditCardAccessLogListCompletedEventHandler CreditCardAccessLogListCompleted;
    }
}
