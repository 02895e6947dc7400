namespace Calritro.PDFGenarator.ws {
    using System.Web.Services;
    using System.Diagnostics;
    using System.Web.Services.Protocols;
    using System.ComponentModel;
    using System.Xml.Serialization;
    
    
    /// <remarks/>
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        /// <remarks/>
        public event ValidateSupplierRestrictionOfDespatchItemsCompletedEventHandler ValidateSupplierRestrictionOfDespatchItemsCompleted;
        
        /// <remarks/>
        public event DespatchSaveCompletedEventHandler DespatchSaveCompleted;
        
        /// <remarks/>
        public event DespatchSaveByteCompletedEventHandler DespatchSaveByteCompleted;
        
        /// <remarks/>
        public event SaleDespatchSaveCompletedEventHandler SaleDespatchSaveCompleted;
        
        /// <remarks/>
        public event UpdateDespatchStatusForCancelCompletedEventHandler UpdateDespatchStatusForCancelCompleted;
        
        /// <remarks/>
        public event DespatchDetailSaveCompletedEventHandler DespatchDetailSaveCompleted;
        
        /// <remarks/>
        public event DespatchFinaliseCompletedEventHandler DespatchFinaliseCompleted;
        
        /// <remarks/>
        public event DespatchFinaliseForDSIntegrationCompletedEventHandler DespatchFinaliseForDSIntegrationCompleted;
        
        /// <remarks/>
        public event DespatchPrintSelectCompletedEventHandler DespatchPrintSelectCompleted;
        
        /// <remarks/>
        public event DespatchedTrackableNumbersListCompletedEventHandler DespatchedTrackableNumbersListCompleted;
        
        /// <remarks/>
        public event DespatchedBatchListCompletedEventHandler DespatchedBatchListCompleted;
        
        /// <remarks/>
        public event DespatchPrintLoadDataCompletedEventHandler DespatchPrintLoadDataCompleted;
        
        /// <remarks/>
        public event DespatchListBySaleOrderIDCompletedEventHandler DespatchListBySaleOrderIDCompleted;
        
        /// <remarks/>
        public event DespatchListBySaleOrderIDLockSaleOrderForDespatchCompletedEventHandler DespatchListBySaleOrderIDLockSaleOrderForDespatchCompleted;
        
        /// <remarks/>
        public event DespatchConnectionListCompletedEventHandler DespatchConnectionListCompleted;
        
        /// <remarks/>
        public event DespatchConnectionListBySaleOrderIDCompletedEventHandler DespatchConnectionListBySaleOrderIDCompleted;
        
        /// <remarks/>
        public event DespatchLoadDataCompletedEventHandler DespatchLoadDataCompleted;
        
        /// <remarks/>
        public event DespatchLoadDataNewCompletedEventHandler DespatchLoadDataNewCompleted;
        
        /// <remarks/>
        public event SystemSettingListWithEmployeeListCompletedEventHandler SystemSettingListWithEmployeeListCompleted;
        
        /// <remarks/>
        public event SystemSettingUpdateCompletedEventHandler SystemSettingUpdateCompleted;
        
        /// <remarks/>
        public event CustomerMandatoryFieldListCompletedEventHandler CustomerMandatoryFieldListCompleted;
        
        /// <remarks/>
        public event CustomerMandatoryFieldUpdateCompletedEventHandler CustomerMandatoryFieldUpdateCompleted;
        
        /// <remarks/>
        public event CompanyChannelTargetListCompletedEventHandler CompanyChannelTargetListCompleted;
        
        /// <remarks/>
        public event CompanyChannelTargetSaveCompletedEventHandler CompanyChannelTargetSaveCompleted;
        
        /// <remarks/>
        public event UpdateBankingCompletedEventHandler UpdateBankingCompleted;
    }
}
