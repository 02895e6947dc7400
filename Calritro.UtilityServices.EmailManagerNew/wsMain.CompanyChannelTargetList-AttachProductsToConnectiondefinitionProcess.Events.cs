/*
 * Declares a set of field-like events on the partial SOAP client class wsMain, one for each of
 * several remote operations, and each is typed by its own delegate so a handler's signature has to
 * match that operation. An event's backing delegate stays null until a handler is added, so code
 * that raises one must check for null first. Adding the same handler twice makes it run twice per
 * raise, and removing it once drops only one of those copies.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        public event CompanyChannelTargetListCompletedEventHandler CompanyChannelTargetListCompleted;
        
        public event CompanyChannelTargetSaveCompletedEventHandler CompanyChannelTargetSaveCompleted;
        
        /// <summary>
        /// Each banking event below keeps its own separate handler list, so a handler attached to
        /// one of them is never called when another is raised.
        /// </summary>
        public event UpdateBankingCompletedEventHandler UpdateBankingCompleted;
        
        public event BankingListCompletedEventHandler BankingListCompleted;
        
        public event LastBankingForSiteCompletedEventHandler LastBankingForSiteCompleted;
        
        public event BankingCashDetailListCompletedEventHandler BankingCashDetailListCompleted;
        
        public event BankingChequeDetailListCompletedEventHandler BankingChequeDetailListCompleted;
        
        public event BankingDepositsListCompletedEventHandler BankingDepositsListCompleted;
        
        /// <summary>
        /// These lookup list events are independent of one another, so a caller that needs several
        /// of them has to subscribe to each.
        /// </summary>
        public event StockAvailabilityOptionsListCompletedEventHandler StockAvailabilityOptionsListCompleted;
        
        public event Cv2AvsCheckResultTypeListCompletedEventHandler Cv2AvsCheckResultTypeListCompleted;
        
        public event SalesOrderStatusSelectCompletedEventHandler SalesOrderStatusSelectCompleted;
        
        public event ListDealerUserNameExistsCompletedEventHandler ListDealerUserNameExistsCompleted;
        
        public event DealerListCompletedEventHandler DealerListCompleted;
        
        public event DealerSupplierInfoCompletedEventHandler DealerSupplierInfoCompleted;
        
        public event DealerInfoCompletedEventHandler DealerInfoCompleted;
        
        public event InsuranceStatusListCompletedEventHandler InsuranceStatusListCompleted;
        
        public event CurrencyDenominationListCompletedEventHandler CurrencyDenominationListCompleted;
        
        public event DiscrepancyResolveTypeListCompletedEventHandler DiscrepancyResolveTypeListCompleted;
        
        public event DiscrepancyTypeListCompletedEventHandler DiscrepancyTypeListCompleted;
        
        public event DiscrepancySourceListCompletedEventHandler DiscrepancySourceListCompleted;
        
        public event TrackableFormatTypeListCompletedEventHandler TrackableFormatTypeListCompleted;
        
        /// <summary>
        /// The list and save events for durations come separately for connections and for
        /// connection definitions, so a subscriber must attach to the exact event it needs.
        /// </summary>
        public event ConnectionDurationListCompletedEventHandler ConnectionDurationListCompleted;
        
        public event ConnectionDefinitionDurationListCompletedEventHandler ConnectionDefinitionDurationListCompleted;
        
        public event ConnectionDurationSaveCompletedEventHandler ConnectionDurationSaveCompleted;
        
        public event ConnectionDefinitionDurationSaveCompletedEventHandler ConnectionDefinitionDurationSaveCompleted;
        
        public event AttachProductsToConnectiondefinitionProcessCompletedEventHandler AttachProductsToConnectiondefinitionProcessCompleted;
    }
}
