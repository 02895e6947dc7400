/*
 * Adds field-like events to the wsMain SOAP client proxy, one for each remote operation, which
 * callers subscribe to so they are told when that operation's call finishes. Each event has its
 * own delegate type, so a handler written for one operation cannot be attached to another's event.
 * An event holds no handler until one is attached, so the code that raises it has to allow for
 * that.
 */
namespace Calritro.PDFGenarator.ws {
    using System.Web.Services;
    using System.Web.Services.Protocols;
    using System.Xml.Serialization;
    
    
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <summary>
        /// Attached handlers are combined in the order they were added, and all of them run when
        /// the event is raised. Removing a handler that was never attached leaves the list
        /// unchanged.
        /// </summary>
        public event TrackableNumberValidationForGRNFileImportWithSaveCompletedEventHandler TrackableNumberValidationForGRNFileImportWithSaveCompleted;
        
        /// <summary>
        /// This event is separate from the file-import-with-save event above, so a subscriber to
        /// one is not notified by the other.
        /// </summary>
        public event TrackableNumberValidationForGRNCompletedEventHandler TrackableNumberValidationForGRNCompleted;
        
        public event ListTrackableNumberForSaleOrderCompletedEventHandler ListTrackableNumberForSaleOrderCompleted;
        
        public event UpfrontSubsidyClaimReportListCompletedEventHandler UpfrontSubsidyClaimReportListCompleted;
        
        public event UpfrontSubsidyClaimReportUpdateCompletedEventHandler UpfrontSubsidyClaimReportUpdateCompleted;
        
        public event SiteNumberSeriesUpdateCompletedEventHandler SiteNumberSeriesUpdateCompleted;
        
        public event GetNextReferenceCompletedEventHandler GetNextReferenceCompleted;
        
        public event RptDespatchListCompletedEventHandler RptDespatchListCompleted;
        
        public event DespatchListCompletedEventHandler DespatchListCompleted;
        
        public event DespatchLookupListCompletedEventHandler DespatchLookupListCompleted;
        
        public event SupplierDespatchLookupListCompletedEventHandler SupplierDespatchLookupListCompleted;
        
        public event DespatchSearchWithEmployeeCompletedEventHandler DespatchSearchWithEmployeeCompleted;
        
        public event DespatchSearchCompletedEventHandler DespatchSearchCompleted;
        
        /// <summary>
        /// DespatchSearch, DespatchSearch1 and DespatchSearchAlt each have their own event, and a
        /// handler attached to one hears nothing from the others.
        /// </summary>
        public event DespatchSearch1CompletedEventHandler DespatchSearch1Completed;
        
        public event DespatchSearchAltCompletedEventHandler DespatchSearchAltCompleted;
        
        public event DespatchSearchByWarehouseStatusCompletedEventHandler DespatchSearchByWarehouseStatusCompleted;
        
        /// <summary>
        /// The Byte variant is its own event with its own delegate type, apart from the one above,
        /// and needs its own subscription.
        /// </summary>
        public event DespatchSearchByWarehouseStatusByteCompletedEventHandler DespatchSearchByWarehouseStatusByteCompleted;
        
        public event PendingDespatchCollectionForManagerByteCompletedEventHandler PendingDespatchCollectionForManagerByteCompleted;
        
        public event PendingDespatchCollectionForManagerCompletedEventHandler PendingDespatchCollectionForManagerCompleted;
        
        public event PendingCustomerReceiveForManagerByteCompletedEventHandler PendingCustomerReceiveForManagerByteCompleted;
        
        public event PendingDocumentPrintForManagerByteCompletedEventHandler PendingDocumentPrintForManagerByteCompleted;
        
        public event PendingDespatchDeliveryForManagerByteCompletedEventHandler PendingDespatchDeliveryForManagerByteCompleted;
        
        public event DespatchDetailListCompletedEventHandler DespatchDetailListCompleted;
        
        public event DespatchProductListCompletedEventHandler DespatchProductListCompleted;
        
        /// <summary>
        /// This event is separate from DespatchProductListCompleted, so code that needs both
        /// results must attach a handler to each.
        /// </summary>
        public event DespatchProductListWithSupplierCompletedEventHandler DespatchProductListWithSupplierCompleted;
    }
}
