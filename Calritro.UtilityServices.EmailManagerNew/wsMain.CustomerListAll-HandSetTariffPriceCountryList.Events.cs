namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    using System.Xml.Serialization;
    using System.Web.Services.Protocols;
    using System.Web.Services;
    
    
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <remarks/>
        public event CustomerListAllCompletedEventHandler CustomerListAllCompleted;
        
        /// <remarks/>
        public event CustomerListAll1CompletedEventHandler CustomerListAll1Completed;
        
        /// <remarks/>
        public event CustomerListAllWithoutAddressesCompletedEventHandler CustomerListAllWithoutAddressesCompleted;
        
        /// <remarks/>
        public event SuppliersProductListCompletedEventHandler SuppliersProductListCompleted;
        
        /// <remarks/>
        public event ListActiveProductSupplierCompletedEventHandler ListActiveProductSupplierCompleted;
        
        /// <remarks/>
        public event ProductSupplierCostForSynchronizingCompletedEventHandler ProductSupplierCostForSynchronizingCompleted;
        
        /// <remarks/>
        public event ProductSupplierCostListForIDCompletedEventHandler ProductSupplierCostListForIDCompleted;
        
        /// <remarks/>
        public event LatestSupplierProductCostListCompletedEventHandler LatestSupplierProductCostListCompleted;
        
        /// <remarks/>
        public event ProductSupplierCostListCompletedEventHandler ProductSupplierCostListCompleted;
        
        /// <remarks/>
        public event ProductSupplierCostListForSetUpCompletedEventHandler ProductSupplierCostListForSetUpCompleted;
        
        /// <remarks/>
        public event SaveProductSupplierCompletedEventHandler SaveProductSupplierCompleted;
        
        /// <remarks/>
        public event ProductSupplierCostSaveCompletedEventHandler ProductSupplierCostSaveCompleted;
        
        /// <remarks/>
        public event ProductSupplierCostSaveBySyncronizingCompletedEventHandler ProductSupplierCostSaveBySyncronizingCompleted;
        
        /// <remarks/>
        public event ProductSupplierSaveCompletedEventHandler ProductSupplierSaveCompleted;
        
        /// <remarks/>
        public event ProductPriceProtectionListForIDCompletedEventHandler ProductPriceProtectionListForIDCompleted;
        
        /// <remarks/>
        public event ProductPriceProtectionListCompletedEventHandler ProductPriceProtectionListCompleted;
        
        /// <remarks/>
        public event ProductPriceProtectionSetupSaveCompletedEventHandler ProductPriceProtectionSetupSaveCompleted;
        
        /// <remarks/>
        public event ListProductPriceProtectionCompletedEventHandler ListProductPriceProtectionCompleted;
        
        /// <remarks/>
        public event SaveProductPriceProtectionCompletedEventHandler SaveProductPriceProtectionCompleted;
        
        /// <remarks/>
        public event ProductPriceProtectionSaveCompletedEventHandler ProductPriceProtectionSaveCompleted;
        
        /// <remarks/>
        public event ProductCountryAverageCostListCompletedEventHandler ProductCountryAverageCostListCompleted;
        
        /// <remarks/>
        public event ProductCountryAverageCostListForMultipleProductsCompletedEventHandler ProductCountryAverageCostListForMultipleProductsCompleted;
        
        /// <remarks/>
        public event ProductCountryAverageCostSaveCompletedEventHandler ProductCountryAverageCostSaveCompleted;
        
        /// <remarks/>
        public event ProductPriceHistoryListCompletedEventHandler ProductPriceHistoryListCompleted;
        
        /// <remarks/>
        public event HandSetTariffPriceCountryListCompletedEventHandler HandSetTariffPriceCountryListCompleted;
    }
}
