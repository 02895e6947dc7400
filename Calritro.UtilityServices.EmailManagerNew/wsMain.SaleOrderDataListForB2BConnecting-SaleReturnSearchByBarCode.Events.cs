namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    using System.Web.Services;
    using System.Web.Services.Protocols;
    using System.Xml.Serialization;
    
    
    /// <remarks/>
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <remarks/>
        public event SaleOrderDataListForB2BConnectingCompletedEventHandler SaleOrderDataListForB2BConnectingCompleted;
        
        /// <remarks/>
        public event SaleOrderDataByteList1CompletedEventHandler SaleOrderDataByteList1Completed;
        
        /// <remarks/>
        public event SaleOrderDataList1CompletedEventHandler SaleOrderDataList1Completed;
        
        /// <remarks/>
        public event InitialisationRetailListCompletedEventHandler InitialisationRetailListCompleted;
        
        /// <remarks/>
        public event InitialisationRetailPrimaryListCompletedEventHandler InitialisationRetailPrimaryListCompleted;
        
        /// <remarks/>
        public event InitialisationRetailPrimaryByteListCompletedEventHandler InitialisationRetailPrimaryByteListCompleted;
        
        /// <remarks/>
        public event InitialisationRetailSecondaryListCompletedEventHandler InitialisationRetailSecondaryListCompleted;
        
        /// <remarks/>
        public event InitialisationRetailSecondaryByteListCompletedEventHandler InitialisationRetailSecondaryByteListCompleted;
        
        /// <remarks/>
        public event DBReadNewUpdatesCompletedEventHandler DBReadNewUpdatesCompleted;
        
        /// <remarks/>
        public event DBUpdateAvailableCompletedEventHandler DBUpdateAvailableCompleted;
        
        /// <remarks/>
        public event DBUpdateAvailableWithDetailsCompletedEventHandler DBUpdateAvailableWithDetailsCompleted;
        
        /// <remarks/>
        public event DealerBusinessURLCompletedEventHandler DealerBusinessURLCompleted;
        
        /// <remarks/>
        public event DBUpdateCompletedEventHandler DBUpdateCompleted;
        
        /// <remarks/>
        public event DBVersionListCompletedEventHandler DBVersionListCompleted;
        
        /// <remarks/>
        public event ConnectionSearchForConnectAfterDispatchCompleteCompletedEventHandler ConnectionSearchForConnectAfterDispatchCompleteCompleted;
        
        /// <remarks/>
        public event ConnectionSearchForConnectWhenDispatchingCompletedEventHandler ConnectionSearchForConnectWhenDispatchingCompleted;
        
        /// <remarks/>
        public event GetSamePhoneNumberInActiveConnectionsCompletedEventHandler GetSamePhoneNumberInActiveConnectionsCompleted;
        
        /// <remarks/>
        public event GetConnectionStatusListCompletedEventHandler GetConnectionStatusListCompleted;
        
        /// <remarks/>
        public event TempProductIDInsertCompletedEventHandler TempProductIDInsertCompleted;
        
        /// <remarks/>
        public event SaleReturnSearchByInvoiceRefForRetailCompletedEventHandler SaleReturnSearchByInvoiceRefForRetailCompleted;
        
        /// <remarks/>
        public event DealerReturnReceiveLookupCompletedEventHandler DealerReturnReceiveLookupCompleted;
        
        /// <remarks/>
        public event SaleReturnSearchByInvoiceRefCompletedEventHandler SaleReturnSearchByInvoiceRefCompleted;
        
        /// <remarks/>
        public event RetailSaleReturnSearchByInvoiceRefCompletedEventHandler RetailSaleReturnSearchByInvoiceRefCompleted;
        
        /// <remarks/>
        public event RetailSaleReturnSearchByInvoiceIdCompletedEventHandler RetailSaleReturnSearchByInvoiceIdCompleted;
        
        /// <remarks/>
        public event SaleReturnSearchByBarCodeCompletedEventHandler SaleReturnSearchByBarCodeCompleted;
    }
}
