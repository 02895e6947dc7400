/*
 * Declares the completion events that callers of the wsMain SOAP client can subscribe to, one per
 * named operation, each typed by its own handler delegate. The code only declares these events and
 * raises none of them, so nothing here fixes when they fire or with what arguments. Each is a
 * field-like event: its handler list stays null until the first handler is added with +=, and
 * removing the last handler with -= makes it null again.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        public event GRNListCompletedEventHandler GRNListCompleted;
        
        /// <summary>
        /// GRNSave and GRNSaveByte have separate events and delegate types, so a handler attached
        /// to one is never called for the other.
        /// </summary>
        public event GRNSaveCompletedEventHandler GRNSaveCompleted;
        
        public event GRNSaveByteCompletedEventHandler GRNSaveByteCompleted;
        
        /// <summary>
        /// The purchase order events below each take their own delegate type, so a handler must
        /// match the signature of the exact event it joins.
        /// </summary>
        public event PurchaseOrderBatchDetailsSearchCompletedEventHandler PurchaseOrderBatchDetailsSearchCompleted;
        
        public event PurchaseOrderAdvancedSearchCompletedEventHandler PurchaseOrderAdvancedSearchCompleted;
        
        public event PurchaseOrderSelectCompletedEventHandler PurchaseOrderSelectCompleted;
        
        public event PurchaseOrderSelectForMailCompletedEventHandler PurchaseOrderSelectForMailCompleted;
        
        public event EmployeeListWithoutSoapHeaderCompletedEventHandler EmployeeListWithoutSoapHeaderCompleted;
        
        public event PurchaseOrderLoadCompletedEventHandler PurchaseOrderLoadCompleted;
        
        public event PurchaseOrderCancelCompletedEventHandler PurchaseOrderCancelCompleted;
        
        public event PurchaseOrderUpdateCompletedEventHandler PurchaseOrderUpdateCompleted;
        
        public event PurchaseOrderInternalNoteUpdateCompletedEventHandler PurchaseOrderInternalNoteUpdateCompleted;
        
        public event PurchaseOrderDetailProductSearchCompletedEventHandler PurchaseOrderDetailProductSearchCompleted;
        
        /// <summary>
        /// The Byte variant again stands apart from its non-Byte counterpart above; subscribers
        /// wanting both must attach to each.
        /// </summary>
        public event PurchaseOrderDetailProductSearchByteCompletedEventHandler PurchaseOrderDetailProductSearchByteCompleted;
        
        public event ListPurchaseOrderReportCompletedEventHandler ListPurchaseOrderReportCompleted;
        
        public event PurchaseOrderDetailsForManualAllocationCompletedEventHandler PurchaseOrderDetailsForManualAllocationCompleted;
        
        public event DespatchPendingReservedPOListByteCompletedEventHandler DespatchPendingReservedPOListByteCompleted;
        
        public event DespatchPendingReservedPOListCompletedEventHandler DespatchPendingReservedPOListCompleted;
        
        public event ReverseReservedPOCompletedEventHandler ReverseReservedPOCompleted;
        
        public event GlobalPurchaseOrderDetailListCompletedEventHandler GlobalPurchaseOrderDetailListCompleted;
        
        public event GlobalPurchaseOrderDetailListForSOCompletedEventHandler GlobalPurchaseOrderDetailListForSOCompleted;
        
        public event GlobalPurchaseOrderScanItemDetailListCompletedEventHandler GlobalPurchaseOrderScanItemDetailListCompleted;
        
        /// <summary>
        /// The name GlobalPurchaseOrderpdateCompleted must be used exactly as spelled when
        /// subscribing.
        /// </summary>
        public event GlobalPurchaseOrderpdateCompletedEventHandler GlobalPurchaseOrderpdateCompleted;
        
        public event StockInventoryLocationSearchCompletedEventHandler StockInventoryLocationSearchCompleted;
        
        /// <summary>
        /// Adding an event here requires its matching delegate type to exist in this namespace.
        /// </summary>
        public event StockHistoryReportCompletedEventHandler StockHistoryReportCompleted;
    }
}
