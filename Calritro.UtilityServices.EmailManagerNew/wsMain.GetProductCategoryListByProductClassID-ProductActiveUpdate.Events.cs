/*
 * Declares completion events on a SOAP client proxy built on SoapHttpClientProtocol, one public
 * event for each operation name, such as ProductActiveUpdate or CancelLayaway. Callers subscribe
 * with += to get notified when that operation completes. Each is a field-like event, so it stays
 * null until a handler is attached, and several handlers on one event run in the order they were
 * added.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <summary>
        /// Code that raises this event has to check for null first, since the event holds no
        /// delegate while nothing is subscribed.
        /// </summary>
        public event GetProductCategoryListByProductClassIDCompletedEventHandler GetProductCategoryListByProductClassIDCompleted;
        
        public event GetProductClassProductCategoryListByProductClassIDCompletedEventHandler GetProductClassProductCategoryListByProductClassIDCompleted;
        
        public event BestDealReportCompletedEventHandler BestDealReportCompleted;
        
        public event HandsetTariffPriceForSynchronizingCompletedEventHandler HandsetTariffPriceForSynchronizingCompleted;
        
        public event HandsetTariffCommissionForSynchronizingCompletedEventHandler HandsetTariffCommissionForSynchronizingCompleted;
        
        /// <summary>
        /// HansetTariffMetrix, HansetTariffMetrixByte and HansetTariffMetrixForAddonByte are
        /// separate events, so a handler attached to one is never called for the others.
        /// </summary>
        public event HansetTariffMetrixCompletedEventHandler HansetTariffMetrixCompleted;
        
        public event HansetTariffMetrixByteCompletedEventHandler HansetTariffMetrixByteCompleted;
        
        public event HansetTariffMetrixForAddonByteCompletedEventHandler HansetTariffMetrixForAddonByteCompleted;
        
        public event CalculateGPDailyTotalCompletedEventHandler CalculateGPDailyTotalCompleted;
        
        public event CancelLayawayCompletedEventHandler CancelLayawayCompleted;
        
        public event HansetTariffInMetrixCompletedEventHandler HansetTariffInMetrixCompleted;
        
        public event HandsetTariffCombinationDetailsCompletedEventHandler HandsetTariffCombinationDetailsCompleted;
        
        public event HandsetTariffPriceDetailsCompletedEventHandler HandsetTariffPriceDetailsCompleted;
        
        public event HandsetTariffCashBackDetailsCompletedEventHandler HandsetTariffCashBackDetailsCompleted;
        
        public event HandsetTariffCommissionDetailsCompletedEventHandler HandsetTariffCommissionDetailsCompleted;
        
        public event HandsetCostDetailsCompletedEventHandler HandsetCostDetailsCompleted;
        
        public event HandsetTariffSaveCompletedEventHandler HandsetTariffSaveCompleted;
        
        public event ProductCodeValidationCompletedEventHandler ProductCodeValidationCompleted;
        
        /// <summary>
        /// Detaching with -= removes the most recently added matching handler, and removing a
        /// handler that was never attached leaves the event unchanged.
        /// </summary>
        public event ProductActiveUpdateCompletedEventHandler ProductActiveUpdateCompleted;
        
        
        
        
        
        
        
    }
}
