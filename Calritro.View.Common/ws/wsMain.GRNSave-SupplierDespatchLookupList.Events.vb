Option Strict On
Option Explicit On


Namespace ws
    
    Partial Public Class wsMain
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each event below reports the end of one background request to the service. A handler
        ''' must be attached before the request finishes, because RaiseEvent does nothing when no
        ''' handler is registered, so a late subscriber never hears of that completion.
        ''' </summary>
        Public Event GRNSaveCompleted As GRNSaveCompletedEventHandler
        
        ''' <summary>
        ''' GRNSaveByteCompleted has its own handler type, unlike GRNSaveCompleted, so a handler
        ''' attached here hears nothing of GRNSaveCompleted completions, and the reverse also holds.
        ''' </summary>
        Public Event GRNSaveByteCompleted As GRNSaveByteCompletedEventHandler
        
        Public Event SaveGRNInvoicePaymentUpdateCompleted As SaveGRNInvoicePaymentUpdateCompletedEventHandler
        
        Public Event GRNReceivableProductListCompleted As GRNReceivableProductListCompletedEventHandler
        
        Public Event GRNDetailListCompleted As GRNDetailListCompletedEventHandler
        
        Public Event GRNDetailSaveCompleted As GRNDetailSaveCompletedEventHandler
        
        ''' <summary>
        ''' Only code inside wsMain can raise these events; outside code can only attach and detach
        ''' handlers, through AddHandler and RemoveHandler or a Handles clause on a WithEvents field
        ''' of type wsMain.
        ''' </summary>
        Public Event GRNSearchCompleted As GRNSearchCompletedEventHandler
        
        Public Event GRNSearchByGRNRefCompleted As GRNSearchByGRNRefCompletedEventHandler
        
        Public Event GRNSearchByteCompleted As GRNSearchByteCompletedEventHandler
        
        Public Event PendingSupplierInvoiceSearchCompleted As PendingSupplierInvoiceSearchCompletedEventHandler
        
        Public Event GRNProductClassTrackingDataCompleted As GRNProductClassTrackingDataCompletedEventHandler
        
        Public Event GRNReceivedProductCompleted As GRNReceivedProductCompletedEventHandler
        
        Public Event GRNReportReceivedProductCompleted As GRNReportReceivedProductCompletedEventHandler
        
        Public Event GRNDetailProductSearchCompleted As GRNDetailProductSearchCompletedEventHandler
        
        ''' <summary>
        ''' Attaching the same handler twice makes it run twice for each completion; RemoveHandler
        ''' takes off one registration at a time and does nothing for a handler that was never
        ''' attached.
        ''' </summary>
        Public Event GetNotRemovableQtyForDeallocateCompleted As GetNotRemovableQtyForDeallocateCompletedEventHandler
        
        Public Event CheckIsRemovableForDeallocationCompleted As CheckIsRemovableForDeallocationCompletedEventHandler
        
        Public Event GetGRNReportCompleted As GetGRNReportCompletedEventHandler
        
        Public Event GetStockWriteOffReportDetailsCompleted As GetStockWriteOffReportDetailsCompletedEventHandler
        
        Public Event GetGRNSupplierInvoiceCompleted As GetGRNSupplierInvoiceCompletedEventHandler
        
        ''' <summary>
        ''' When several handlers are attached they run one after another in the order they were
        ''' added, and an exception thrown by one stops the handlers after it from running.
        ''' </summary>
        Public Event DespatchlistForGRNCompleted As DespatchlistForGRNCompletedEventHandler
        
        Public Event DespatchProductListforGRNCompleted As DespatchProductListforGRNCompletedEventHandler
        
        Public Event InternalGRNSaveCompleted As InternalGRNSaveCompletedEventHandler
        
        Public Event DespatchReceivedproductListCompleted As DespatchReceivedproductListCompletedEventHandler
        
        Public Event OutstandingDeliveriesSearchCompleted As OutstandingDeliveriesSearchCompletedEventHandler
        
        Public Event GRNOutstandingCheckCompleted As GRNOutstandingCheckCompletedEventHandler
        
        ''' <summary>
        ''' Each attached handler is held by this event, so a wsMain instance that outlives a form
        ''' or page also keeps that subscriber alive until RemoveHandler is called.
        ''' </summary>
        Public Event TrackableItemListForIDListCompleted As TrackableItemListForIDListCompletedEventHandler
        
        Public Event PickTrackableItemCompleted As PickTrackableItemCompletedEventHandler
        
        Public Event TrackableItemListForGRNCompleted As TrackableItemListForGRNCompletedEventHandler
        
        Public Event TrackableNumberListCompleted As TrackableNumberListCompletedEventHandler
        
        ''' <summary>
        ''' TrackableNumberList1Completed is a separate event from TrackableNumberListCompleted,
        ''' with its own handler type. A handler on one is never called for the other.
        ''' </summary>
        Public Event TrackableNumberList1Completed As TrackableNumberList1CompletedEventHandler
        
        ''' <summary>
        ''' TrackableNumberListForNoCompleted is distinct again from both TrackableNumberList events
        ''' above; the handler type named in each declaration fixes the signature that any handler
        ''' for it must have.
        ''' </summary>
        Public Event TrackableNumberListForNoCompleted As TrackableNumberListForNoCompletedEventHandler
        
        Public Event ListTrackableNumberforEditCompleted As ListTrackableNumberforEditCompletedEventHandler
        
        Public Event TrackableNumberEditCompleted As TrackableNumberEditCompletedEventHandler
        
        Public Event TrackableNumberUpdateCompleted As TrackableNumberUpdateCompletedEventHandler
        
        Public Event CheckTrackableNumberCompleted As CheckTrackableNumberCompletedEventHandler
        
        Public Event IsTrackableNumberExistCompleted As IsTrackableNumberExistCompletedEventHandler
        
        ''' <summary>
        ''' A handler method must fit the parameter list of the delegate named here; with Option
        ''' Strict On, the compiler rejects a handler whose parameters would need a narrowing
        ''' conversion to fit.
        ''' </summary>
        Public Event TrackableNumberValidationForGRNFileImportCompleted As TrackableNumberValidationForGRNFileImportCompletedEventHandler
        
        ''' <summary>
        ''' The same applies to TrackableNumberValidationForGRNFileImport1Completed and the WithSave
        ''' variant below. Each of the three import-validation events fires only for its own
        ''' request.
        ''' </summary>
        Public Event TrackableNumberValidationForGRNFileImport1Completed As TrackableNumberValidationForGRNFileImport1CompletedEventHandler
        
        Public Event TrackableNumberValidationForGRNFileImportWithSaveCompleted As TrackableNumberValidationForGRNFileImportWithSaveCompletedEventHandler
        
        ''' <summary>
        ''' TrackableNumberValidationForGRNCompleted is separate from the three import-validation
        ''' events, so a handler for it is not told when a file-import validation finishes.
        ''' </summary>
        Public Event TrackableNumberValidationForGRNCompleted As TrackableNumberValidationForGRNCompletedEventHandler
        
        Public Event ListTrackableNumberForSaleOrderCompleted As ListTrackableNumberForSaleOrderCompletedEventHandler
        
        Public Event UpfrontSubsidyClaimReportListCompleted As UpfrontSubsidyClaimReportListCompletedEventHandler
        
        Public Event UpfrontSubsidyClaimReportUpdateCompleted As UpfrontSubsidyClaimReportUpdateCompletedEventHandler
        
        Public Event SiteNumberSeriesUpdateCompleted As SiteNumberSeriesUpdateCompletedEventHandler
        
        ''' <summary>
        ''' Attaching a handler to GetNextReferenceCompleted starts no request by itself; the event
        ''' can only report completions of requests begun elsewhere.
        ''' </summary>
        Public Event GetNextReferenceCompleted As GetNextReferenceCompletedEventHandler
        
        Public Event RptDespatchListCompleted As RptDespatchListCompletedEventHandler
        
        ''' <summary>
        ''' DespatchListCompleted, RptDespatchListCompleted, DespatchLookupListCompleted and
        ''' SupplierDespatchLookupListCompleted are four separate events, each with its own handler
        ''' type, so code that needs all four completions must attach to each one.
        ''' </summary>
        Public Event DespatchListCompleted As DespatchListCompletedEventHandler
        
        Public Event DespatchLookupListCompleted As DespatchLookupListCompletedEventHandler
        
        ''' <summary>
        ''' Events declared this way cannot be raised from outside wsMain, so even a class derived
        ''' from wsMain cannot use RaiseEvent on SupplierDespatchLookupListCompleted directly.
        ''' </summary>
        Public Event SupplierDespatchLookupListCompleted As SupplierDespatchLookupListCompletedEventHandler
        
    End Class
    
End Namespace
