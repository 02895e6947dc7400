#pragma warning disable 1591

namespace Calritro.PDFGenarator.ws {
    using System.Web.Services;
    using System.Web.Services.Protocols;
    using System.Xml.Serialization;
    
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <remarks/>
        public event Cv2AvsCheckResultListCompletedEventHandler Cv2AvsCheckResultListCompleted;
        
        /// <remarks/>
        public event Cv2AvsCheckResultSaveCompletedEventHandler Cv2AvsCheckResultSaveCompleted;
        
        /// <remarks/>
        public event ReplenishingFormulaListCompletedEventHandler ReplenishingFormulaListCompleted;
        
        /// <remarks/>
        public event ReplenishingFormulaSaveCompletedEventHandler ReplenishingFormulaSaveCompleted;
        
        /// <remarks/>
        public event VolumeBonusConnectionTypeListCompletedEventHandler VolumeBonusConnectionTypeListCompleted;
        
        /// <remarks/>
        public event VolumeBonusMatrixCompletedEventHandler VolumeBonusMatrixCompleted;
        
        /// <remarks/>
        public event VolumeBonusMatrixListCompletedEventHandler VolumeBonusMatrixListCompleted;
        
        /// <remarks/>
        public event VolumeBonusMatrixSaveCompletedEventHandler VolumeBonusMatrixSaveCompleted;
        
        /// <remarks/>
        public event VolumeBonusMatrixValidationCompletedEventHandler VolumeBonusMatrixValidationCompleted;
        
        /// <remarks/>
        public event VolumeBonusListForAcceleratorAndNetworkCompletedEventHandler VolumeBonusListForAcceleratorAndNetworkCompleted;
        
        /// <remarks/>
        public event VolumeBonusCaculateNetworkListCompletedEventHandler VolumeBonusCaculateNetworkListCompleted;
        
        /// <remarks/>
        public event NetworkVolumeBonusCalculateNetworkDetailsListCompletedEventHandler NetworkVolumeBonusCalculateNetworkDetailsListCompleted;
        
        /// <remarks/>
        public event VolumeBonusCaculateDealerListCompletedEventHandler VolumeBonusCaculateDealerListCompleted;
        
        /// <remarks/>
        public event VolumeBonusCaculateDealerList1CompletedEventHandler VolumeBonusCaculateDealerList1Completed;
        
        /// <remarks/>
        public event VolumeBonusCaculateDealerDetailListCompletedEventHandler VolumeBonusCaculateDealerDetailListCompleted;
        
        /// <remarks/>
        public event VolumeBonusCaculateCompletedEventHandler VolumeBonusCaculateCompleted;
        
        /// <remarks/>
        public event VolumeBonusCaculate1CompletedEventHandler VolumeBonusCaculate1Completed;
        
        /// <remarks/>
        public event VolumeBonusCaculateNetworkCompletedEventHandler VolumeBonusCaculateNetworkCompleted;
        
        /// <remarks/>
        public event VolumeBonusGroupListCompletedEventHandler VolumeBonusGroupListCompleted;
        
        /// <remarks/>
        public event VolumeBonusGroupDetailListCompletedEventHandler VolumeBonusGroupDetailListCompleted;
        
        /// <remarks/>
        public event VolumeBonusGroupConnectionTypeListCompletedEventHandler VolumeBonusGroupConnectionTypeListCompleted;
        
        /// <remarks/>
        public event VolumeBonusGroupBusinessTypeListCompletedEventHandler VolumeBonusGroupBusinessTypeListCompleted;
        
        /// <remarks/>
        public event VolumeBonusGroupProductCategoryListCompletedEventHandler VolumeBonusGroupProductCategoryListCompleted;
        
        /// <remarks/>
        public event VolumeBonusGroupSaveCompletedEventHandler VolumeBonusGroupSaveCompleted;
    }
}

#pragma warning restore 1591
