namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <remarks/>
        public event SaleOrderSearchChannelByteWithNoteforAllTypesCompletedEventHandler SaleOrderSearchChannelByteWithNoteforAllTypesCompleted;
        
        
        
        
        
        
        
        
        /// <remarks/>
        public event SaleOrderSearchChannelByteforSaleFulFillmentCompletedEventHandler SaleOrderSearchChannelByteforSaleFulFillmentCompleted;
        
        /// <remarks/>
        public event SaleOrderSearchByWarehouseStatusCompletedEventHandler SaleOrderSearchByWarehouseStatusCompleted;
        
        /// <remarks/>
        public event SaleOrderSearchByWarehouseStatusByteCompletedEventHandler SaleOrderSearchByWarehouseStatusByteCompleted;
        
        /// <remarks/>
        public event SaleOrderSearchByWarehouseStatusByte1CompletedEventHandler SaleOrderSearchByWarehouseStatusByte1Completed;
        
        /// <remarks/>
        public event PendingDespathSearchForManagerByteCompletedEventHandler PendingDespathSearchForManagerByteCompleted;
        
        /// <remarks/>
        public event PendingAllocationSearchForManagerByteCompletedEventHandler PendingAllocationSearchForManagerByteCompleted;
        
        /// <remarks/>
        public event PendingPickListSearchForManagerByteCompletedEventHandler PendingPickListSearchForManagerByteCompleted;
        
        /// <remarks/>
        public event PendingFulfillmentDespatchSearchForManagerByteCompletedEventHandler PendingFulfillmentDespatchSearchForManagerByteCompleted;
        
        /// <remarks/>
        public event SaleOrderDetailSaveWarehouseStatusCompletedEventHandler SaleOrderDetailSaveWarehouseStatusCompleted;
        
        /// <remarks/>
        public event SaleOrderPickListPrintBatchUpdateCompletedEventHandler SaleOrderPickListPrintBatchUpdateCompleted;
        
        /// <remarks/>
        public event PickListLocationListCompletedEventHandler PickListLocationListCompleted;
        
        /// <remarks/>
        public event SaleOrderPaymentsCompletedEventHandler SaleOrderPaymentsCompleted;
        
        /// <remarks/>
        public event SaleOrderPaymentsAsApplicationTypeCompletedEventHandler SaleOrderPaymentsAsApplicationTypeCompleted;
        
        /// <remarks/>
        public event SaleOrderDetailCompletedEventHandler SaleOrderDetailCompleted;
    }
}
