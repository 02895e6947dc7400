namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    using System.Diagnostics;
    using System.Web.Services;
    using System.ComponentModel;
    using System.Web.Services.Protocols;
    using System.Xml.Serialization;
    
    
    /// <remarks/>
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <remarks/>
        public event URUCheckLogInsertCompletedEventHandler URUCheckLogInsertCompleted;
        
        /// <remarks/>
        public event IdentityCheckResultListCompletedEventHandler IdentityCheckResultListCompleted;
        
        /// <remarks/>
        public event IdentityCheckResultInsertCompletedEventHandler IdentityCheckResultInsertCompleted;
        
        /// <remarks/>
        public event SaleOrderValidateForDuplicateDataCompletedEventHandler SaleOrderValidateForDuplicateDataCompleted;
        
        /// <remarks/>
        public event SaleOrderURUCheckCompletedEventHandler SaleOrderURUCheckCompleted;
        
        /// <remarks/>
        public event ChangeSaleEmployeeCompletedEventHandler ChangeSaleEmployeeCompleted;
        
        /// <remarks/>
        public event ChangeSaleAdminCompletedEventHandler ChangeSaleAdminCompleted;
        
        /// <remarks/>
        public event WebSaleImportDetailsListCompletedEventHandler WebSaleImportDetailsListCompleted;
        
        /// <remarks/>
        public event ProcessWebSalesCompletedEventHandler ProcessWebSalesCompleted;
        
        /// <remarks/>
        public event WebSaleImportAllInsertCompletedEventHandler WebSaleImportAllInsertCompleted;
        
        /// <remarks/>
        public event SaleOrderListCompletedEventHandler SaleOrderListCompleted;
        
        /// <remarks/>
        public event SaleOrderListByDealerCompletedEventHandler SaleOrderListByDealerCompleted;
        
        /// <remarks/>
        public event SaleOrderDetailListCompletedEventHandler SaleOrderDetailListCompleted;
        
        /// <remarks/>
        public event SaleOrderItemViaExSaleOrderDtlIDListCompletedEventHandler SaleOrderItemViaExSaleOrderDtlIDListCompleted;
        
        /// <remarks/>
        public event SaleOrderItemListCompletedEventHandler SaleOrderItemListCompleted;
        
        /// <remarks/>
        public event SaleOrderLayawayListCompletedEventHandler SaleOrderLayawayListCompleted;
        
        /// <remarks/>
        public event SaleOrderSaveByteCompletedEventHandler SaleOrderSaveByteCompleted;
        
        /// <remarks/>
        public event SaleOrderSaveCompletedEventHandler SaleOrderSaveCompleted;
        
        /// <remarks/>
        public event SaleOrderSaveWithWorkstationCompletedEventHandler SaleOrderSaveWithWorkstationCompleted;
        
        /// <remarks/>
        public event SaleOrderSaveWithTransactionCompletedEventHandler SaleOrderSaveWithTransactionCompleted;
        
        /// <remarks/>
        public event DealerReturnSaleOrderSaveWithTransactionCompletedEventHandler DealerReturnSaleOrderSaveWithTransactionCompleted;
        
        /// <remarks/>
        public event DealerReturnSaleOrderSaveWithTransactionByteCompletedEventHandler DealerReturnSaleOrderSaveWithTransactionByteCompleted;
        
        /// <remarks/>
        public event UpdatePOReferenceCompletedEventHandler UpdatePOReferenceCompleted;
        
        /// <remarks/>
        public event SaleOrderItemUpdateCompletedEventHandler SaleOrderItemUpdateCompleted;
        
        /// <remarks/>
        public event SaleOrderRetailSaveCompletedEventHandler SaleOrderRetailSaveCompleted;
    }
}
