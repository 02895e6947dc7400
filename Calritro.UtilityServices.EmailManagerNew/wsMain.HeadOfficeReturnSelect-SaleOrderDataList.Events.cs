namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    using System.Web.Services;
    using System.Web.Services.Protocols;
    using System.Xml.Serialization;
    
    
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        
        
        
        
        
        
        
        /// <remarks/>
        public event HeadOfficeReturnSelectCompletedEventHandler HeadOfficeReturnSelectCompleted;
        
        /// <remarks/>
        public event HeadOfficeReturnUpdateCompletedEventHandler HeadOfficeReturnUpdateCompleted;
        
        /// <remarks/>
        public event HeadOfficeReturnDetailProductSearchCompletedEventHandler HeadOfficeReturnDetailProductSearchCompleted;
        
        /// <remarks/>
        public event StockReturnGRNStatusListCompletedEventHandler StockReturnGRNStatusListCompleted;
        
        /// <remarks/>
        public event StockReturnGRNReasonListCompletedEventHandler StockReturnGRNReasonListCompleted;
        
        /// <remarks/>
        public event StockReturnOutstandingSearchCompletedEventHandler StockReturnOutstandingSearchCompleted;
        
        /// <remarks/>
        public event StockReturnGRNSearchCompletedEventHandler StockReturnGRNSearchCompleted;
        
        /// <remarks/>
        public event StockReturnGRNAdvancedSearchCompletedEventHandler StockReturnGRNAdvancedSearchCompleted;

        /// <remarks/>
        public event StockReturnGRNSelectCompletedEventHandler StockReturnGRNSelectCompleted;
        
        /// <remarks/>
        public event StockReturnGRNUpdateCompletedEventHandler StockReturnGRNUpdateCompleted;
        
        /// <remarks/>
        public event StockReturnGRNDetailProductSearchCompletedEventHandler StockReturnGRNDetailProductSearchCompleted;
        
        /// <remarks/>
        public event LoginLookupListCompletedEventHandler LoginLookupListCompleted;
        
        /// <remarks/>
        public event SaleInitialDataListCompletedEventHandler SaleInitialDataListCompleted;
        
        /// <remarks/>
        public event SaleProductDataByteListCompletedEventHandler SaleProductDataByteListCompleted;
        
        /// <remarks/>
        public event SaleInitialDataByteListCompletedEventHandler SaleInitialDataByteListCompleted;
        
        /// <remarks/>
        public event SaleOrderDataListForRetailReturnCompletedEventHandler SaleOrderDataListForRetailReturnCompleted;
        
        /// <remarks/>
        public event SaleOrderDataByteListCompletedEventHandler SaleOrderDataByteListCompleted;
        
        /// <remarks/>
        public event SaleOrderDataListCompletedEventHandler SaleOrderDataListCompleted;
    }
}
