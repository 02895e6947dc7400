namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    using System.Web.Services;
    using System.Web.Services.Protocols;
    using System.Xml.Serialization;


    /// <remarks/>
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {

        /// <remarks/>
        public event ProductsSaveByCategoryCompletedEventHandler ProductsSaveByCategoryCompleted;

        /// <remarks/>
        public event ProductAttributeListCompletedEventHandler ProductAttributeListCompleted;
        
        /// <remarks/>
        public event productdeleteCompletedEventHandler productdeleteCompleted;

        /// <remarks/>
        public event ProductCommissionCountryforSynchronizingCompletedEventHandler ProductCommissionCountryforSynchronizingCompleted;

        /// <remarks/>
        public event DispatchedItemDetailsCompletedEventHandler DispatchedItemDetailsCompleted;
        
        /// <remarks/>
        public event ProductCommissionCountryListForIDCompletedEventHandler ProductCommissionCountryListForIDCompleted;

        /// <remarks/>
        public event ProductCommissionCountryListForIDandEffectiveDateCompletedEventHandler ProductCommissionCountryListForIDandEffectiveDateCompleted;

        /// <remarks/>
        public event ProductCommissionCountryListCompletedEventHandler ProductCommissionCountryListCompleted;
        
        /// <remarks/>
        public event ListProductCommissionCountryCompletedEventHandler ListProductCommissionCountryCompleted;
        
        /// <remarks/>
        public event SaveProductCommissionCountryForSynchronizingCompletedEventHandler SaveProductCommissionCountryForSynchronizingCompleted;

        /// <remarks/>
        public event SaveProductCommissionCountryCompletedEventHandler SaveProductCommissionCountryCompleted;

        /// <remarks/>
        public event ProductCommissionCountrySaveCompletedEventHandler ProductCommissionCountrySaveCompleted;

        /// <remarks/>
        public event ProductCommissionCountryDeleteCompletedEventHandler ProductCommissionCountryDeleteCompleted;
        
        /// <remarks/>
        public event ProductBarCodeSaveCompletedEventHandler ProductBarCodeSaveCompleted;
        
        /// <remarks/>
        public event ProductBarCodeListCompletedEventHandler ProductBarCodeListCompleted;

        /// <remarks/>
        public event ProductClassTaxRateListCompletedEventHandler ProductClassTaxRateListCompleted;
        
        /// <remarks/>
        public event ProductPriceSetUpListCompletedEventHandler ProductPriceSetUpListCompleted;
        
        /// <remarks/>
        public event ProductPriceCheckEffectiveDateCompletedEventHandler ProductPriceCheckEffectiveDateCompleted;
        
        /// <remarks/>
        public event ProductPriceCheckEffectiveDateServerCompletedEventHandler ProductPriceCheckEffectiveDateServerCompleted;

        /// <remarks/>
        public event ProductSearchByTrackableNumberCompletedEventHandler ProductSearchByTrackableNumberCompleted;
        
        /// <remarks/>
        public event ProductSearchFullTextCompletedEventHandler ProductSearchFullTextCompleted;
        
        /// <remarks/>
        public event GetTariffDetailsCompletedEventHandler GetTariffDetailsCompleted;
        
        /// <remarks/>
        public event TariffProductListCompletedEventHandler TariffProductListCompleted;
        
        /// <remarks/>
        public event TariffProductFindProductClassCompletedEventHandler TariffProductFindProductClassCompleted;
        
        /// <remarks/>
        public event TariffProductSaveCompletedEventHandler TariffProductSaveCompleted;
        
        /// <remarks/>
        public event AdditionalCommissionProductListCompletedEventHandler AdditionalCommissionProductListCompleted;
    }
}
