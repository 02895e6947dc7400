/*
 * Extends the SOAP client class wsMain, whose HTTP and SOAP transport comes from
 * SoapHttpClientProtocol, with public events named after its operations: trackable-number checks,
 * subsidy claim reports, number series and references, and despatch listing, searching and
 * pending-work queries. This part adds no methods or other state. Each field-like event stays null
 * until a handler is attached, so code raising one must check for subscribers first.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    using System.Web.Services;
    using System.Web.Services.Protocols;
    using System.Xml.Serialization;
    
    
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <summary>
        /// Callers subscribe with += and unsubscribe with -=. For field-like events the
        /// compiler-generated accessors update the delegate atomically, so concurrent subscriptions
        /// do not overwrite each other.
        /// </summary>
        public event TrackableNumberValidationForGRNCompletedEventHandler TrackableNumberValidationForGRNCompleted;
        
        public event ListTrackableNumberForSaleOrderCompletedEventHandler ListTrackableNumberForSaleOrderCompleted;
        
        public event UpfrontSubsidyClaimReportListCompletedEventHandler UpfrontSubsidyClaimReportListCompleted;
        
        public event UpfrontSubsidyClaimReportUpdateCompletedEventHandler UpfrontSubsidyClaimReportUpdateCompleted;
        
        public event SiteNumberSeriesUpdateCompletedEventHandler SiteNumberSeriesUpdateCompleted;
        
        /// <summary>
        /// Each event has its own delegate type, so a handler written for one event cannot be
        /// attached to another.
        /// </summary>
        public event GetNextReferenceCompletedEventHandler GetNextReferenceCompleted;
        
        public event RptDespatchListCompletedEventHandler RptDespatchListCompleted;
        
        public event DespatchListCompletedEventHandler DespatchListCompleted;
        
        public event DespatchLookupListCompletedEventHandler DespatchLookupListCompleted;
        
        public event SupplierDespatchLookupListCompletedEventHandler SupplierDespatchLookupListCompleted;
        
        public event DespatchSearchWithEmployeeCompletedEventHandler DespatchSearchWithEmployeeCompleted;
        
        public event DespatchSearchCompletedEventHandler DespatchSearchCompleted;
        
        /// <summary>
        /// DespatchSearch1Completed is a separate event from DespatchSearchCompleted, so a handler
        /// attached to one never receives the other's notifications.
        /// </summary>
        public event DespatchSearch1CompletedEventHandler DespatchSearch1Completed;
        
        public event DespatchSearchAltCompletedEventHandler DespatchSearchAltCompleted;
        
        public event DespatchSearchByWarehouseStatusCompletedEventHandler DespatchSearchByWarehouseStatusCompleted;
        
        /// <summary>
        /// The Byte-suffixed events here and below are distinct from their plain counterparts, such
        /// as PendingDespatchCollectionForManagerCompleted, and need their own subscriptions.
        /// </summary>
        public event DespatchSearchByWarehouseStatusByteCompletedEventHandler DespatchSearchByWarehouseStatusByteCompleted;
        
        public event PendingDespatchCollectionForManagerByteCompletedEventHandler PendingDespatchCollectionForManagerByteCompleted;
        
        public event PendingDespatchCollectionForManagerCompletedEventHandler PendingDespatchCollectionForManagerCompleted;
        
        public event PendingCustomerReceiveForManagerByteCompletedEventHandler PendingCustomerReceiveForManagerByteCompleted;
        
        public event PendingDocumentPrintForManagerByteCompletedEventHandler PendingDocumentPrintForManagerByteCompleted;
        
        public event PendingDespatchDeliveryForManagerByteCompletedEventHandler PendingDespatchDeliveryForManagerByteCompleted;
        
        public event DespatchDetailListCompletedEventHandler DespatchDetailListCompleted;
        
        public event DespatchProductListCompletedEventHandler DespatchProductListCompleted;
        
        public event DespatchProductListWithSupplierCompletedEventHandler DespatchProductListWithSupplierCompleted;
        
        /// <summary>
        /// This event is independent of DespatchProductListWithSupplierCompleted even though both
        /// names mention suppliers.
        /// </summary>
        public event ValidateSupplierRestrictionOfDespatchItemsCompletedEventHandler ValidateSupplierRestrictionOfDespatchItemsCompleted;
    }
}
