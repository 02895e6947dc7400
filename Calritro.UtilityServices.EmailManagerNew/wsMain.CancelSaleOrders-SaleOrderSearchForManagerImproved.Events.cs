/*
 * Declares the events of the partial wsMain SOAP client class, one event per delegate type, with
 * names for sale order cancellation, order status correction, handset tariff matrix lists and sale
 * order searches. Because the class is partial, these events join the rest of wsMain into one
 * type. Each event is null until a handler is attached with +=.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    using System.Web.Services;
    using System.Web.Services.Protocols;
    using System.Xml.Serialization;
    
    
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        /// <summary>
        /// These are field-like events, so callers can only attach or detach handlers. Only wsMain
        /// itself can invoke them, and it must check for null first because the delegate is null
        /// while nothing is attached.
        /// </summary>
        public event CancelSaleOrdersCompletedEventHandler CancelSaleOrdersCompleted;
        public event SaleOrderCancelCompletedEventHandler SaleOrderCancelCompleted;
        public event SaleOrderCancelValidateCompletedEventHandler SaleOrderCancelValidateCompleted;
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
        /// Each search variant has its own event. A handler attached here does not receive
        /// completions from the Alt, Retail or ForManager variants below.
        /// </summary>
        public event SaleOrderSearchCompletedEventHandler SaleOrderSearchCompleted;
        public event SaleOrderSearchAltCompletedEventHandler SaleOrderSearchAltCompleted;
        public event SaleOrderSearchRetailCompletedEventHandler SaleOrderSearchRetailCompleted;
        public event SaleOrderSearchForManagerCompletedEventHandler SaleOrderSearchForManagerCompleted;
        public event ReturnRejectItemsForManagerCompletedEventHandler ReturnRejectItemsForManagerCompleted;
        public event SaleOrderSearchForManagerByteCompletedEventHandler SaleOrderSearchForManagerByteCompleted;
        public event SaleOrderSearchForManagerWithTypeCompletedEventHandler SaleOrderSearchForManagerWithTypeCompleted;
        public event SaleOrderSearchForManagerByteWithTypeCompletedEventHandler SaleOrderSearchForManagerByteWithTypeCompleted;
        /// <summary>
        /// As with every event above, a caller that wants to hear about several operations must
        /// attach a handler to each of them separately.
        /// </summary>
        public event SaleOrderSearchForManagerImprovedCompletedEventHandler SaleOrderSearchForManagerImprovedCompleted;
    }
}
