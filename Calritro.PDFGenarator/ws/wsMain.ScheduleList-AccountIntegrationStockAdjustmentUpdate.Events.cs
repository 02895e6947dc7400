namespace Calritro.PDFGenarator.ws {
    using System.Web.Services;
    using System.Web.Services.Protocols;
    using System.Xml.Serialization;
    
    
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <remarks/>
        public event ScheduleListCompletedEventHandler ScheduleListCompleted;
        
        /// <remarks/>
        public event ScheduleSaveCompletedEventHandler ScheduleSaveCompleted;
        
        /// <remarks/>
        public event SaleOrderTypeListCompletedEventHandler SaleOrderTypeListCompleted;
        
        /// <remarks/>
        public event AccountIntegrationInvoiceDetailListCompletedEventHandler AccountIntegrationInvoiceDetailListCompleted;
        
        /// <remarks/>
        public event AccountIntegrationInvoiceSaveCompletedEventHandler AccountIntegrationInvoiceSaveCompleted;
        
        /// <remarks/>
        public event AccountIntegrationCustomerSaveCompletedEventHandler AccountIntegrationCustomerSaveCompleted;
        
        /// <remarks/>
        public event AccountIntegrationProductInvoiceDetailCompletedEventHandler AccountIntegrationProductInvoiceDetailCompleted;
        
        /// <remarks/>
        public event AccountIntegrationProductCashBackPaymentDetailListCompletedEventHandler AccountIntegrationProductCashBackPaymentDetailListCompleted;
        
        /// <remarks/>
        public event AccountIntegrationCashBackPaymentDetailListCompletedEventHandler AccountIntegrationCashBackPaymentDetailListCompleted;
        
        /// <remarks/>
        public event AccountIntegrationCashBackPaymentSaveCompletedEventHandler AccountIntegrationCashBackPaymentSaveCompleted;
        
        /// <remarks/>
        public event AccountIntegrationRejectedCashBackDetailListCompletedEventHandler AccountIntegrationRejectedCashBackDetailListCompleted;
        
        /// <remarks/>
        public event AccountIntegrationRejectedCashBackSaveCompletedEventHandler AccountIntegrationRejectedCashBackSaveCompleted;
        
        /// <remarks/>
        public event AccountIntegrationCustomerDetailListCompletedEventHandler AccountIntegrationCustomerDetailListCompleted;
        
        /// <remarks/>
        public event AccountIntegrationContraDetailListCompletedEventHandler AccountIntegrationContraDetailListCompleted;
        
        /// <remarks/>
        public event AccountIntegrationExchangeDiffDetailListCompletedEventHandler AccountIntegrationExchangeDiffDetailListCompleted;
        
        /// <remarks/>
        public event AccountIntegrationContraSaveCompletedEventHandler AccountIntegrationContraSaveCompleted;
        
        /// <remarks/>
        public event AccountIntegrationExchangeDiffDetailSaveCompletedEventHandler AccountIntegrationExchangeDiffDetailSaveCompleted;
        
        /// <remarks/>
        public event AccountIntegrationReturnPoolChangesListCompletedEventHandler AccountIntegrationReturnPoolChangesListCompleted;
        
        /// <remarks/>
        public event AccountIntegrationReturnPoolChangesSaveCompletedEventHandler AccountIntegrationReturnPoolChangesSaveCompleted;
        
        /// <remarks/>
        public event AccountIntegrationStockAdjustmentDetailListCompletedEventHandler AccountIntegrationStockAdjustmentDetailListCompleted;
        
        /// <remarks/>
        public event AccountIntegrationNetworkCommissionDetailListCompletedEventHandler AccountIntegrationNetworkCommissionDetailListCompleted;
        
        /// <remarks/>
        public event AccountIntegrationNetworkCommissionUpdateCompletedEventHandler AccountIntegrationNetworkCommissionUpdateCompleted;
        
        /// <remarks/>
        public event AccountIntegrationStockAdjustmentUpdateCompletedEventHandler AccountIntegrationStockAdjustmentUpdateCompleted;
    }
}
