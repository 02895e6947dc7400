#pragma warning disable 1591

namespace Calritro.UtilityServices.EmailManager.wsMainService {
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {

        /// <summary>
        /// As a field-like event, this holds null until a handler is added, so any code raising it
        /// must test for subscribers first. Handlers added with += accumulate, and each of them
        /// runs when the event is raised.
        /// </summary>
        public event AccountIntegrationCustomerDetailListCompletedEventHandler AccountIntegrationCustomerDetailListCompleted;

        public event AccountIntegrationContraDetailListCompletedEventHandler AccountIntegrationContraDetailListCompleted;

        public event AccountIntegrationExchangeDiffDetailListCompletedEventHandler AccountIntegrationExchangeDiffDetailListCompleted;

        public event AccountIntegrationContraSaveCompletedEventHandler AccountIntegrationContraSaveCompleted;

        public event AccountIntegrationExchangeDiffDetailSaveCompletedEventHandler AccountIntegrationExchangeDiffDetailSaveCompleted;

        public event AccountIntegrationReturnPoolChangesListCompletedEventHandler AccountIntegrationReturnPoolChangesListCompleted;

        public event AccountIntegrationReturnPoolChangesSaveCompletedEventHandler AccountIntegrationReturnPoolChangesSaveCompleted;

        public event AccountIntegrationStockAdjustmentDetailListCompletedEventHandler AccountIntegrationStockAdjustmentDetailListCompleted;

        public event AccountIntegrationNetworkCommissionDetailListCompletedEventHandler AccountIntegrationNetworkCommissionDetailListCompleted;

        public event AccountIntegrationNetworkCommissionUpdateCompletedEventHandler AccountIntegrationNetworkCommissionUpdateCompleted;

        public event AccountIntegrationStockAdjustmentUpdateCompletedEventHandler AccountIntegrationStockAdjustmentUpdateCompleted;

        public event AccountIntegrationSupplierReturnDetailListCompletedEventHandler AccountIntegrationSupplierReturnDetailListCompleted;

        public event AccountIntegrationPostPostSupplierReturnUpdateCompletedEventHandler AccountIntegrationPostPostSupplierReturnUpdateCompleted;

        public event AccountIntegrationSelfBillDetailListCompletedEventHandler AccountIntegrationSelfBillDetailListCompleted;

        public event AccountIntegrationSelfBillUpdateCompletedEventHandler AccountIntegrationSelfBillUpdateCompleted;

        public event AccountIntegrationPaymentDetailListCompletedEventHandler AccountIntegrationPaymentDetailListCompleted;

        public event AccountIntegrationPaymentUpdateCompletedEventHandler AccountIntegrationPaymentUpdateCompleted;

        public event AccountIntegrationGRNDetailListCompletedEventHandler AccountIntegrationGRNDetailListCompleted;

        public event AccountIntegrationGRNUpdateCompletedEventHandler AccountIntegrationGRNUpdateCompleted;

        public event AccountIntegrationInvalidTransactionsCompletedEventHandler AccountIntegrationInvalidTransactionsCompleted;

        /// <summary>
        /// As with every event in this class, removing a handler with -= that was never added
        /// leaves the handler list unchanged rather than failing.
        /// </summary>
        public event SaleOrderPaymentCompletedEventHandler SaleOrderPaymentCompleted;

        public event ValidateDistributerEmplayeeCompletedEventHandler ValidateDistributerEmplayeeCompleted;

        /// <summary>
        /// Events are instance members, so a handler attached here only hears from this one client
        /// object, not from other wsMain instances.
        /// </summary>
        public event ListEmployeeCompletedEventHandler ListEmployeeCompleted;
    }
}

#pragma warning restore 1591
