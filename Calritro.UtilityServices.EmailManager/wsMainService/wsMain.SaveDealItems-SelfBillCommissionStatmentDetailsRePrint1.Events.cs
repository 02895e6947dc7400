namespace Calritro.UtilityServices.EmailManager.wsMainService {
    using System.Web.Services;
    using System.Web.Services.Protocols;
    using System.Xml.Serialization;
    
    
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        /// <remarks/>
        public event SaveDealItemsCompletedEventHandler SaveDealItemsCompleted;
        
        /// <remarks/>
        public event SaveDealChannelsCompletedEventHandler SaveDealChannelsCompleted;
        
        /// <remarks/>
        public event LatestDealList1CompletedEventHandler LatestDealList1Completed;
        
        /// <remarks/>
        public event LatestDealList2CompletedEventHandler LatestDealList2Completed;
        
        /// <remarks/>
        public event LatestDealList3CompletedEventHandler LatestDealList3Completed;
        
        /// <remarks/>
        public event FulfilmentOrderReferanceValidationCompletedEventHandler FulfilmentOrderReferanceValidationCompleted;
        
        /// <remarks/>
        public event FulFilmentListCompletedEventHandler FulFilmentListCompleted;
        
        /// <remarks/>
        public event FulFilmentListForSeachCompletedEventHandler FulFilmentListForSeachCompleted;
        
        /// <remarks/>
        public event FulFilmentListForSeachwithDealerNameCompletedEventHandler FulFilmentListForSeachwithDealerNameCompleted;
        
        /// <remarks/>
        public event FulFilmentSaveCompletedEventHandler FulFilmentSaveCompleted;
        
        /// <remarks/>
        public event FulFilmentSaleOrderListCompletedEventHandler FulFilmentSaleOrderListCompleted;
        
        /// <remarks/>
        public event SelfbillSearchCompletedEventHandler SelfbillSearchCompleted;
        
        /// <remarks/>
        public event SelfBillTablesListCompletedEventHandler SelfBillTablesListCompleted;
        
        /// <remarks/>
        public event SearchSelfInvoicesForPeriodCompletedEventHandler SearchSelfInvoicesForPeriodCompleted;
        
        /// <remarks/>
        public event SearchSelfInvoicesForPeriod1CompletedEventHandler SearchSelfInvoicesForPeriod1Completed;
        
        /// <remarks/>
        public event SearchSelfInvoicesForPeriod2CompletedEventHandler SearchSelfInvoicesForPeriod2Completed;
        
        /// <remarks/>
        public event SearchSelfInvoicesForFreeTextOnlyCompletedEventHandler SearchSelfInvoicesForFreeTextOnlyCompleted;
        
        /// <remarks/>
        public event SearchSelfInvoicesForFreeTextOnly1CompletedEventHandler SearchSelfInvoicesForFreeTextOnly1Completed;
        
        /// <remarks/>
        public event SelfBillCommissionStatmentDetailsCompletedEventHandler SelfBillCommissionStatmentDetailsCompleted;
        
        /// <remarks/>
        public event SelfBillCommissionStatmentDetails1CompletedEventHandler SelfBillCommissionStatmentDetails1Completed;
        
        /// <remarks/>
        public event SelfBillCommissionStatmentDetailsAF1CompletedEventHandler SelfBillCommissionStatmentDetailsAF1Completed;
        
        /// <remarks/>
        public event SelfBillCommissionStatmentDetailsRePrintAF1CompletedEventHandler SelfBillCommissionStatmentDetailsRePrintAF1Completed;
        
        /// <remarks/>
        public event SelfBillCommissionStatmentDetailsRePrintCompletedEventHandler SelfBillCommissionStatmentDetailsRePrintCompleted;
        
        /// <remarks/>
        public event SelfBillCommissionStatmentDetailsRePrint1CompletedEventHandler SelfBillCommissionStatmentDetailsRePrint1Completed;
    }
}
