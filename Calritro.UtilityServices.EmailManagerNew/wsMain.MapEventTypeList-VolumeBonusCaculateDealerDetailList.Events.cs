/*
 * Extends a SOAP client proxy, which inherits SoapHttpClientProtocol to call a web service over
 * HTTP, with one public event per service operation for map event types, product imports, proof
 * categories, sale and lead sources, Cv2Avs check results, replenishing formulas and volume bonus
 * matrices and calculations. Each is a field-like C# event typed by its own delegate, so callers
 * attach handlers with += and detach them with -=. No handler is attached here, and an event with
 * no subscribers holds null.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    using System.Web.Services;
    using System.Web.Services.Protocols;
    using System.Xml.Serialization;
    
    
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <summary>
        /// Raising a field-like event while no handler is attached throws NullReferenceException,
        /// so any code that raises it must check for null first.
        /// </summary>
        public event MapEventTypeListCompletedEventHandler MapEventTypeListCompleted;

        public event ProductImportListCompletedEventHandler ProductImportListCompleted;

        public event ProductImportSaveCompletedEventHandler ProductImportSaveCompleted;

        public event SelectProductImportCompletedEventHandler SelectProductImportCompleted;

        public event ProofCategoryListCompletedEventHandler ProofCategoryListCompleted;

        public event ProofCategorySaveCompletedEventHandler ProofCategorySaveCompleted;

        public event ProofCategoryListAndProofFieldValuesCompletedEventHandler ProofCategoryListAndProofFieldValuesCompleted;

        /// <summary>
        /// The List and Save events are separate, so a subscriber that needs both results must
        /// attach to each one.
        /// </summary>
        public event SaleSourceListCompletedEventHandler SaleSourceListCompleted;

        public event SaleSourceSaveCompletedEventHandler SaleSourceSaveCompleted;

        public event LeadSourceListCompletedEventHandler LeadSourceListCompleted;

        public event LeadSourceSaveCompletedEventHandler LeadSourceSaveCompleted;

        public event Cv2AvsCheckResultListCompletedEventHandler Cv2AvsCheckResultListCompleted;

        public event Cv2AvsCheckResultSaveCompletedEventHandler Cv2AvsCheckResultSaveCompleted;

        public event ReplenishingFormulaListCompletedEventHandler ReplenishingFormulaListCompleted;

        public event ReplenishingFormulaSaveCompletedEventHandler ReplenishingFormulaSaveCompleted;

        public event VolumeBonusConnectionTypeListCompletedEventHandler VolumeBonusConnectionTypeListCompleted;

        public event VolumeBonusMatrixCompletedEventHandler VolumeBonusMatrixCompleted;

        public event VolumeBonusMatrixListCompletedEventHandler VolumeBonusMatrixListCompleted;

        public event VolumeBonusMatrixSaveCompletedEventHandler VolumeBonusMatrixSaveCompleted;

        public event VolumeBonusMatrixValidationCompletedEventHandler VolumeBonusMatrixValidationCompleted;

        public event VolumeBonusListForAcceleratorAndNetworkCompletedEventHandler VolumeBonusListForAcceleratorAndNetworkCompleted;

        public event VolumeBonusCaculateNetworkListCompletedEventHandler VolumeBonusCaculateNetworkListCompleted;

        public event NetworkVolumeBonusCalculateNetworkDetailsListCompletedEventHandler NetworkVolumeBonusCalculateNetworkDetailsListCompleted;

        public event VolumeBonusCaculateDealerListCompletedEventHandler VolumeBonusCaculateDealerListCompleted;

        /// <summary>
        /// This event and VolumeBonusCaculateDealerListCompleted are distinct events with distinct
        /// delegate types, so a handler attached to one is not called for the other.
        /// </summary>
        public event VolumeBonusCaculateDealerList1CompletedEventHandler VolumeBonusCaculateDealerList1Completed;

        public event VolumeBonusCaculateDealerDetailListCompletedEventHandler VolumeBonusCaculateDealerDetailListCompleted;
    }
}
