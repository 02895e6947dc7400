namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    using System.Diagnostics;
    using System.Web.Services;
    using System.ComponentModel;
    using System.Web.Services.Protocols;
    using System.Xml.Serialization;
    
    
    /// <remarks/>
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <remarks/>
        public event DespatchMethodSaveCompletedEventHandler DespatchMethodSaveCompleted;
        
        /// <remarks/>
        public event DespatchStatusUpdateCompletedEventHandler DespatchStatusUpdateCompleted;
        
        /// <remarks/>
        public event DespatchStatusUpdate1CompletedEventHandler DespatchStatusUpdate1Completed;
        
        /// <remarks/>
        public event CustomerDeliveryStatusListCompletedEventHandler CustomerDeliveryStatusListCompleted;
        
        /// <remarks/>
        public event AutoDespatchCompletedEventHandler AutoDespatchCompleted;
        
        /// <remarks/>
        public event GetMenuCompletedEventHandler GetMenuCompleted;
        
        /// <remarks/>
        public event GetMenuDataSetCompletedEventHandler GetMenuDataSetCompleted;
        
        /// <remarks/>
        public event GetMenu1CompletedEventHandler GetMenu1Completed;
        
        /// <remarks/>
        public event ServiceProviderListCompletedEventHandler ServiceProviderListCompleted;
        
        /// <remarks/>
        public event ActiveServiceProviderListCompletedEventHandler ActiveServiceProviderListCompleted;
        
        /// <remarks/>
        public event ProductByTypeListCompletedEventHandler ProductByTypeListCompleted;
        
        /// <remarks/>
        public event ProductByTypeListForNetworkCompletedEventHandler ProductByTypeListForNetworkCompleted;
        
        /// <remarks/>
        public event ProductByTypeByteListCompletedEventHandler ProductByTypeByteListCompleted;
        
        /// <remarks/>
        public event ProductPriceListCompletedEventHandler ProductPriceListCompleted;
        
        /// <remarks/>
        public event ProductPriceListWithPriceBookCompletedEventHandler ProductPriceListWithPriceBookCompleted;
        
        /// <remarks/>
        public event PrePayTariffsCompletedEventHandler PrePayTariffsCompleted;
        
        /// <remarks/>
        public event ProductPriceDetailListCompletedEventHandler ProductPriceDetailListCompleted;
        
        /// <remarks/>
        public event ProductPriceWithCommissionListCompletedEventHandler ProductPriceWithCommissionListCompleted;
        
        /// <remarks/>
        public event ProductListForGlobalIDCompletedEventHandler ProductListForGlobalIDCompleted;
        
        /// <remarks/>
        public event ProductListForGlobalListIDCompletedEventHandler ProductListForGlobalListIDCompleted;
        
        /// <remarks/>
        public event ProductListForSyncronisingIDCompletedEventHandler ProductListForSyncronisingIDCompleted;
        
        /// <remarks/>
        public event ProductListwithLookupDataCompletedEventHandler ProductListwithLookupDataCompleted;
        
        /// <remarks/>
        public event AttributeListForProductCompletedEventHandler AttributeListForProductCompleted;
        
        /// <remarks/>
        public event AttributeListForProductTypeCompletedEventHandler AttributeListForProductTypeCompleted;
        
        /// <remarks/>
        public event ProductSaveCompletedEventHandler ProductSaveCompleted;
        
        /// <remarks/>
        public event ProductListForAddOnCompletedEventHandler ProductListForAddOnCompleted;
        
        /// <remarks/>
        public event ProductSaveFromAddOnCompletedEventHandler ProductSaveFromAddOnCompleted;
    }
}
