/*
 * Declares, on the SOAP client proxy class wsMain, one public completion event per asynchronous
 * service operation, from order status correction through the sale order searches and the handset
 * tariff matrix lists. Each one is a field-like event, so the language supplies a hidden delegate
 * field plus add and remove accessors. The matching CompletedEventHandler delegate type fixes the
 * signature a subscriber's handler must have.
 */
namespace Calritro.UtilityServices.EmailManager.wsMainService {
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <summary>
        /// Until a handler is attached, the event's hidden field is null. Adding the same handler
        /// twice makes it run twice, and removing it once takes away only the last copy.
        /// </summary>
        public event CorrectSaleOrderStatusCompletedEventHandler CorrectSaleOrderStatusCompleted;
        
        public event SaleMatrixInitialDataListCompletedEventHandler SaleMatrixInitialDataListCompleted;
        
        public event SaleDealMatrixInitialDataListCompletedEventHandler SaleDealMatrixInitialDataListCompleted;
        
        public event SaleHandsetTariffMatrixListCompletedEventHandler SaleHandsetTariffMatrixListCompleted;
        
        public event SaleHandsetTariffMatrixByteListCompletedEventHandler SaleHandsetTariffMatrixByteListCompleted;
        
        public event HandsetTariffMatrixListForPivotCompletedEventHandler HandsetTariffMatrixListForPivotCompleted;
        
        public event RegeneratecombinationsCompletedEventHandler RegeneratecombinationsCompleted;
        
        public event SaleHandsetTariffMatrixByteListWithSupplierCompletedEventHandler SaleHandsetTariffMatrixByteListWithSupplierCompleted;
        
        public event HandsetTariffPriceCommissionCashBackListCompletedEventHandler HandsetTariffPriceCommissionCashBackListCompleted;
        
        public event HandsetTariffPriceCommissionCashBackListRetailCompletedEventHandler HandsetTariffPriceCommissionCashBackListRetailCompleted;
        
        public event SaleHandsetTariffServiceProviderListCompletedEventHandler SaleHandsetTariffServiceProviderListCompleted;
        
        public event CheckSaleOrderAvailabilityCompletedEventHandler CheckSaleOrderAvailabilityCompleted;
        
        /// <summary>
        /// Each search variant below has its own separate event and delegate type, so a handler
        /// must be attached to the event of the exact variant whose completion it is meant to hear.
        /// </summary>
        public event SaleOrderSearchCompletedEventHandler SaleOrderSearchCompleted;
        
        public event SaleOrderSearchAltCompletedEventHandler SaleOrderSearchAltCompleted;
        
        public event SaleOrderSearchRetailCompletedEventHandler SaleOrderSearchRetailCompleted;
        
        public event SaleOrderSearchForManagerCompletedEventHandler SaleOrderSearchForManagerCompleted;
        
        public event ReturnRejectItemsForManagerCompletedEventHandler ReturnRejectItemsForManagerCompleted;
        
        public event SaleOrderSearchForManagerByteCompletedEventHandler SaleOrderSearchForManagerByteCompleted;
        
        public event SaleOrderSearchForManagerWithTypeCompletedEventHandler SaleOrderSearchForManagerWithTypeCompleted;
        
        public event SaleOrderSearchForManagerByteWithTypeCompletedEventHandler SaleOrderSearchForManagerByteWithTypeCompleted;
        
        public event SaleOrderSearchForManagerImprovedCompletedEventHandler SaleOrderSearchForManagerImprovedCompleted;
        
        public event SaleOrderSearchForManagerImprovedByteCompletedEventHandler SaleOrderSearchForManagerImprovedByteCompleted;
        
        public event SaleOrderSearchForManagerImproved1CompletedEventHandler SaleOrderSearchForManagerImproved1Completed;
        
        /// <summary>
        /// As a field-like event, it can be raised only from code inside wsMain. Outside code can
        /// only add or remove handlers.
        /// </summary>
        public event SaleOrderSearchForManagerImprovedByte1CompletedEventHandler SaleOrderSearchForManagerImprovedByte1Completed;
    }
}
