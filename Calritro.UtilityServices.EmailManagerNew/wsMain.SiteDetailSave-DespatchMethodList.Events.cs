/*
 * Declares a set of public events on the wsMain client class that other code can subscribe to with
 * += and unsubscribe from with -=. Each event is typed by its own delegate, so handlers for
 * different events need not share a signature. Nothing in this part raises the events; they join
 * the members of the other parts of the partial class.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <summary>
        /// A field-like event such as this one holds no handler, and so is null, until something
        /// subscribes; code that raises it has to allow for that.
        /// </summary>
        public event SiteDetailSaveCompletedEventHandler SiteDetailSaveCompleted;

        public event LocationDeleteValidateCompletedEventHandler LocationDeleteValidateCompleted;

        public event SiteTypeCompletedEventHandler SiteTypeCompleted;

        public event SiteSearchCompletedEventHandler SiteSearchCompleted;

        public event SiteLocationListCompletedEventHandler SiteLocationListCompleted;

        /// <summary>
        /// This is a separate event from SiteLocationListCompleted, so a handler attached to one is
        /// not called for the other.
        /// </summary>
        public event SiteLocationList1CompletedEventHandler SiteLocationList1Completed;

        public event SiteLocationSaveCompletedEventHandler SiteLocationSaveCompleted;

        public event SiteVatRegistrationNumberCompletedEventHandler SiteVatRegistrationNumberCompleted;

        public event SiteChannelTargetListCompletedEventHandler SiteChannelTargetListCompleted;

        public event SiteChannelTargetListWithSiteNamesCompletedEventHandler SiteChannelTargetListWithSiteNamesCompleted;

        public event SiteChannelTargetSaveCompletedEventHandler SiteChannelTargetSaveCompleted;

        public event SiteTargetListCompletedEventHandler SiteTargetListCompleted;

        public event SiteTargetSaveCompletedEventHandler SiteTargetSaveCompleted;

        public event WorkigDayListCompletedEventHandler WorkigDayListCompleted;

        public event TargetSaveCompletedEventHandler TargetSaveCompleted;

        public event DashBoardListCompletedEventHandler DashBoardListCompleted;

        public event EmployeePerformanceCompletedEventHandler EmployeePerformanceCompleted;

        public event StageListCompletedEventHandler StageListCompleted;

        public event ChannelListCompletedEventHandler ChannelListCompleted;

        public event ChannelSaveCompletedEventHandler ChannelSaveCompleted;

        public event ChannelTermsAndConditionSaveCompletedEventHandler ChannelTermsAndConditionSaveCompleted;

        public event DocumentPrintLoadDataCompletedEventHandler DocumentPrintLoadDataCompleted;

        public event SaleDispatchesDocumentPrintingUpdateCompletedEventHandler SaleDispatchesDocumentPrintingUpdateCompleted;

        public event DespatchDetailConfirmationListCompletedEventHandler DespatchDetailConfirmationListCompleted;

        public event OrderDespatchConfirmationUpdateCompletedEventHandler OrderDespatchConfirmationUpdateCompleted;

        public event UpdateDespatchTrakingNoCompletedEventHandler UpdateDespatchTrakingNoCompleted;

        public event DespatchMethodListCompletedEventHandler DespatchMethodListCompleted;
    }
}
