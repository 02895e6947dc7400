/*
 * Declares completion events on the wsMain SOAP client, one for each web-service operation from
 * the banking lists through the attachment of products to a connection definition, so callers can
 * subscribe before starting the matching asynchronous call. Every event here is field-like, so the
 * compiler supplies both the hidden delegate field and add and remove accessors that update it
 * with a compare-and-swap loop.
 */
namespace Calritro.PDFGenarator.ws {
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <summary>
        /// The hidden delegate stays null until the first += subscription, so any code that raises
        /// the event must test it for null first. Subscribing the same handler twice makes it run
        /// twice on each raise.
        /// </summary>
        public event BankingListCompletedEventHandler BankingListCompleted;
        
        public event LastBankingForSiteCompletedEventHandler LastBankingForSiteCompleted;
        
        public event BankingCashDetailListCompletedEventHandler BankingCashDetailListCompleted;
        
        public event BankingChequeDetailListCompletedEventHandler BankingChequeDetailListCompleted;
        
        public event BankingDepositsListCompletedEventHandler BankingDepositsListCompleted;
        
        public event StockAvailabilityOptionsListCompletedEventHandler StockAvailabilityOptionsListCompleted;
        
        public event Cv2AvsCheckResultTypeListCompletedEventHandler Cv2AvsCheckResultTypeListCompleted;
        
        public event SalesOrderStatusSelectCompletedEventHandler SalesOrderStatusSelectCompleted;
        
        public event ListDealerUserNameExistsCompletedEventHandler ListDealerUserNameExistsCompleted;
        
        public event DealerListCompletedEventHandler DealerListCompleted;
        
        public event DealerSupplierInfoCompletedEventHandler DealerSupplierInfoCompleted;
        
        public event DealerInfoCompletedEventHandler DealerInfoCompleted;
        
        /// <summary>
        /// A -= with a handler that was never attached leaves the list unchanged and throws
        /// nothing. Removing the last handler sets the hidden field back to null.
        /// </summary>
        public event InsuranceStatusListCompletedEventHandler InsuranceStatusListCompleted;
        
        public event CurrencyDenominationListCompletedEventHandler CurrencyDenominationListCompleted;
        
        public event DiscrepancyResolveTypeListCompletedEventHandler DiscrepancyResolveTypeListCompleted;
        
        public event DiscrepancyTypeListCompletedEventHandler DiscrepancyTypeListCompleted;
        
        public event DiscrepancySourceListCompletedEventHandler DiscrepancySourceListCompleted;
        
        public event TrackableFormatTypeListCompletedEventHandler TrackableFormatTypeListCompleted;
        
        public event ConnectionDurationListCompletedEventHandler ConnectionDurationListCompleted;
        
        public event ConnectionCategoryListCompletedEventHandler ConnectionCategoryListCompleted;
        
        public event SupplierInfoGlobalToLocalMapCompletedEventHandler SupplierInfoGlobalToLocalMapCompleted;
        
        public event ConnectionDefinitionDurationListCompletedEventHandler ConnectionDefinitionDurationListCompleted;
        
        public event ConnectionDurationSaveCompletedEventHandler ConnectionDurationSaveCompleted;
        
        public event ConnectionCategorySaveCompletedEventHandler ConnectionCategorySaveCompleted;
        
        public event ConnectionDefinitionDurationSaveCompletedEventHandler ConnectionDefinitionDurationSaveCompleted;
        
        /// <summary>
        /// The event holds strong references to its subscribers, so an attached object stays
        /// reachable for as long as this client instance does unless it unsubscribes with -=.
        /// </summary>
        public event AttachProductsToConnectiondefinitionProcessCompletedEventHandler AttachProductsToConnectiondefinitionProcessCompleted;
    }
}
