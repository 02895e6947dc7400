namespace Calritro.PDFGenarator.ws {
    using System.Web.Services;
    using System.Diagnostics;
    using System.Web.Services.Protocols;
    using System.Xml.Serialization;
    using System.ComponentModel;
    
    
    /// <remarks/>
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <remarks/>
        public event ProductCategoryCashBackPaymentTermDetailsListCompletedEventHandler ProductCategoryCashBackPaymentTermDetailsListCompleted;
        
        /// <remarks/>
        public event ProductClassProductCategoryListCompletedEventHandler ProductClassProductCategoryListCompleted;
        
        /// <remarks/>
        public event ProductClassProductCategoryListByNetworkIDCompletedEventHandler ProductClassProductCategoryListByNetworkIDCompleted;
        
        /// <remarks/>
        public event ProductClassListByNetworkIDCompletedEventHandler ProductClassListByNetworkIDCompleted;
        
        /// <remarks/>
        public event ProductClassProductCategorySaveCompletedEventHandler ProductClassProductCategorySaveCompleted;
        
        /// <remarks/>
        public event GetProductCategoryListByProductClassIDCompletedEventHandler GetProductCategoryListByProductClassIDCompleted;
        
        /// <remarks/>
        public event GetProductClassProductCategoryListByProductClassIDCompletedEventHandler GetProductClassProductCategoryListByProductClassIDCompleted;
        
        /// <remarks/>
        public event BestDealReportCompletedEventHandler BestDealReportCompleted;
        
        /// <remarks/>
        public event HandsetTariffPriceForSynchronizingCompletedEventHandler HandsetTariffPriceForSynchronizingCompleted;
        
        /// <remarks/>
        public event HandsetTariffCommissionForSynchronizingCompletedEventHandler HandsetTariffCommissionForSynchronizingCompleted;
        
        /// <remarks/>
        public event HansetTariffMetrixCompletedEventHandler HansetTariffMetrixCompleted;
        
        /// <remarks/>
        public event HansetTariffMetrixByteCompletedEventHandler HansetTariffMetrixByteCompleted;
        
        /// <remarks/>
        public event HansetTariffMetrixForAddonByteCompletedEventHandler HansetTariffMetrixForAddonByteCompleted;
        
        /// <remarks/>
        public event CalculateGPDailyTotalCompletedEventHandler CalculateGPDailyTotalCompleted;
        
        /// <remarks/>
        public event CancelLayawayCompletedEventHandler CancelLayawayCompleted;
        
        /// <remarks/>
        public event HansetTariffInMetrixCompletedEventHandler HansetTariffInMetrixCompleted;

        /// <remarks/>
        public event HandsetTariffCombinationDetailsCompletedEventHandler HandsetTariffCombinationDetailsCompleted;
        
        /// <remarks/>
        public event HandsetTariffPriceDetailsCompletedEventHandler HandsetTariffPriceDetailsCompleted;
        
        /// <remarks/>
        public event HandsetTariffCashBackDetailsCompletedEventHandler HandsetTariffCashBackDetailsCompleted;
        
        /// <remarks/>
        public event HandsetTariffCommissionDetailsCompletedEventHandler HandsetTariffCommissionDetailsCompleted;
        
        /// <remarks/>
        public event HandsetCostDetailsCompletedEventHandler HandsetCostDetailsCompleted;
        
        /// <remarks/>
        public event HandsetTariffSaveCompletedEventHandler HandsetTariffSaveCompleted;
        
        /// <remarks/>
        public event ProductCodeValidationCompletedEventHandler ProductCodeValidationCompleted;
        
        /// <remarks/>
        public event ProductActiveUpdateCompletedEventHandler ProductActiveUpdateCompleted;
        
        /// <remarks/>
        public event ProductNameValidationCompletedEventHandler ProductNameValidationCompleted;
    }
}

#pragma warning restore 1591
