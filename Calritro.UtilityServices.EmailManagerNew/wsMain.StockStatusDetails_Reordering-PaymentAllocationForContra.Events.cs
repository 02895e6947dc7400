#pragma warning disable 1591

namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    using System.Web.Services;
    using System.CodeDom.Compiler;
    using System.Xml.Serialization;


    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <remarks/>
        public event StockStatusDetails_ReorderingCompletedEventHandler StockStatusDetails_ReorderingCompleted;
        
        /// <remarks/>
        public event StockStatusDetails_ValuationCompletedEventHandler StockStatusDetails_ValuationCompleted;
        
        /// <remarks/>
        public event StockStatusDetails_ValuationForOldDaysCompletedEventHandler StockStatusDetails_ValuationForOldDaysCompleted;
        
        /// <remarks/>
        public event StockStatusDetails_AgeCompletedEventHandler StockStatusDetails_AgeCompleted;
        
        /// <remarks/>
        public event StockStatusDetails_AgeItemsCompletedEventHandler StockStatusDetails_AgeItemsCompleted;
        
        /// <remarks/>
        public event InventoryHistoryUpdateCompletedEventHandler InventoryHistoryUpdateCompleted;
        
        /// <remarks/>
        public event RestockItemUpdateCompletedEventHandler RestockItemUpdateCompleted;
        
        /// <remarks/>
        public event InternalTransferItemUpdateCompletedEventHandler InternalTransferItemUpdateCompleted;
        
        /// <remarks/>
        public event InternalTransferItemUpdateByteCompletedEventHandler InternalTransferItemUpdateByteCompleted;
        
        /// <remarks/>
        public event ListInventoryAllReportCompletedEventHandler ListInventoryAllReportCompleted;

        /// <remarks/>
        public event StockInventorySearchCompletedEventHandler StockInventorySearchCompleted;
        
        /// <remarks/>
        public event StockInventoryDetailSearchCompletedEventHandler StockInventoryDetailSearchCompleted;
        
        /// <remarks/>
        public event PaymentTermListCompletedEventHandler PaymentTermListCompleted;
        
        /// <remarks/>
        public event PaymentTermsSaveCompletedEventHandler PaymentTermsSaveCompleted;
        
        /// <remarks/>
        public event PaymentTermScheduleListCompletedEventHandler PaymentTermScheduleListCompleted;
        
        /// <remarks/>
        public event PaymentTermScheduleSaveCompletedEventHandler PaymentTermScheduleSaveCompleted;
        
        /// <remarks/>
        public event PaymentTermTypeListCompletedEventHandler PaymentTermTypeListCompleted;
        
        /// <remarks/>
        public event PaymentTermNewListCompletedEventHandler PaymentTermNewListCompleted;
        
        /// <remarks/>
        public event PaymentListCompletedEventHandler PaymentListCompleted;
        
        /// <remarks/>
        public event PaymentListForSaleFulfilmentCompletedEventHandler PaymentListForSaleFulfilmentCompleted;
        
        /// <remarks/>
        public event PaymentMethodListCompletedEventHandler PaymentMethodListCompleted;
        
        /// <remarks/>
        public event PaymentUpdateCompletedEventHandler PaymentUpdateCompleted;
        
        /// <remarks/>
        public event PaymentUpdateForDealerPaymentsCompletedEventHandler PaymentUpdateForDealerPaymentsCompleted;
        
        /// <remarks/>
        public event ReceiveMakeBatchPaymentsValidateCompletedEventHandler ReceiveMakeBatchPaymentsValidateCompleted;
        
        /// <remarks/>
        public event PaymentUpdateWithOutAllocationCompletedEventHandler PaymentUpdateWithOutAllocationCompleted;
        
        /// <remarks/>
        public event PaymentAllocationForContraCompletedEventHandler PaymentAllocationForContraCompleted;
    }
}

#pragma warning restore 1591
