Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ws

    Partial Public Class wsMain
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        ''' <summary>
        ''' Screens bind to these events by exact name through Handles clauses or AddHandler, so
        ''' renaming one, even to correct its spelling, breaks every subscriber; the names stay as
        ''' written.
        ''' </summary>
        Public Event FulfilmentOrderReferanceValidationCompleted As FulfilmentOrderReferanceValidationCompletedEventHandler

        ''' <summary>
        ''' Declaring an event only adds a notification point; nothing fires unless code raises it,
        ''' and raising an event with no subscribers does nothing.
        ''' </summary>
        Public Event FulFilmentListCompleted As FulFilmentListCompletedEventHandler

        ''' <summary>
        ''' None of these events is Shared, so a handler attached to one wsMain instance hears only
        ''' that instance; a screen that creates a second client must attach its handlers again.
        ''' </summary>
        Public Event FulFilmentListForSeachCompleted As FulFilmentListForSeachCompletedEventHandler

        ''' <summary>
        ''' The WithDealerName variant has its own delegate type, so a handler written for
        ''' FulFilmentListForSeachCompleted can be attached here only if its parameters also fit
        ''' FulFilmentListForSeachwithDealerNameCompletedEventHandler.
        ''' </summary>
        Public Event FulFilmentListForSeachwithDealerNameCompleted As FulFilmentListForSeachwithDealerNameCompletedEventHandler

        Public Event FulFilmentSaveCompleted As FulFilmentSaveCompletedEventHandler

        Public Event FulFilmentSaleOrderListCompleted As FulFilmentSaleOrderListCompletedEventHandler

        ''' <summary>
        ''' Visual Basic identifiers ignore case, so the Selfbill and SelfBill spellings can be
        ''' typed in any casing in a Handles clause or AddHandler; only the letters themselves must
        ''' match.
        ''' </summary>
        Public Event SelfbillSearchCompleted As SelfbillSearchCompletedEventHandler

        Public Event SelfBillTablesListCompleted As SelfBillTablesListCompletedEventHandler

        ''' <summary>
        ''' The numbered variants are independent events, so a handler attached to Period1 is not
        ''' called when Period2 completes, and the reverse.
        ''' </summary>
        Public Event SearchSelfInvoicesForPeriod1Completed As SearchSelfInvoicesForPeriod1CompletedEventHandler

        Public Event SearchSelfInvoicesForPeriod2Completed As SearchSelfInvoicesForPeriod2CompletedEventHandler

        Public Event InitialisationRetailSecondaryByteListCompleted As InitialisationRetailSecondaryByteListCompletedEventHandler

        ''' <summary>
        ''' A Handles clause needs a WithEvents field of type wsMain; a local variable or plain
        ''' field needs AddHandler instead.
        ''' </summary>
        Public Event DBReadNewUpdatesCompleted As DBReadNewUpdatesCompletedEventHandler

        Public Event DBUpdateAvailableCompleted As DBUpdateAvailableCompletedEventHandler

        ''' <summary>
        ''' DBUpdateAvailableWithDetailsCompleted and DBUpdateAvailableCompleted are separate
        ''' events, so a screen needing both results must subscribe to each.
        ''' </summary>
        Public Event DBUpdateAvailableWithDetailsCompleted As DBUpdateAvailableWithDetailsCompletedEventHandler

        Public Event DealerBusinessURLCompleted As DealerBusinessURLCompletedEventHandler

        Public Event DBUpdateCompleted As DBUpdateCompletedEventHandler

        Public Event DBVersionListCompleted As DBVersionListCompletedEventHandler

        ''' <summary>
        ''' AddHandler makes the wsMain instance hold a reference to the handler's target until
        ''' RemoveHandler runs, so a screen that never detaches stays reachable for as long as the
        ''' client object does.
        ''' </summary>
        Public Event DBUpdateLockCompleted As DBUpdateLockCompletedEventHandler

        Public Event DealerReturnReceiveSelectCompleted As DealerReturnReceiveSelectCompletedEventHandler

        Public Event ListDealerReturnReceiveDetailCompleted As ListDealerReturnReceiveDetailCompletedEventHandler

        Public Event DealerReturnReceiveOpenSelectedCompleted As DealerReturnReceiveOpenSelectedCompletedEventHandler

        ''' <summary>
        ''' The compressed variant has its own event, so a screen listening only to
        ''' DealerReturnReceiveOpenSelectedCompleted never hears about compressed calls.
        ''' </summary>
        Public Event DealerReturnReceiveOpenSelectedCompressedCompleted As DealerReturnReceiveOpenSelectedCompressedCompletedEventHandler

        Public Event ListDealerReturnReceiveHeaderAndDetailCompleted As ListDealerReturnReceiveHeaderAndDetailCompletedEventHandler

        ''' <summary>
        ''' Attaching the same handler twice with AddHandler makes it run twice each time the event
        ''' is raised, so a screen that re-subscribes on every load must detach first.
        ''' </summary>
        Public Event DealerReturnReceiveSaveWithTransactionCompleted As DealerReturnReceiveSaveWithTransactionCompletedEventHandler

        Public Event ListDealerReturnStatusCompleted As ListDealerReturnStatusCompletedEventHandler

        Public Event ListDealerReturnItemSearchCompleted As ListDealerReturnItemSearchCompletedEventHandler

        Public Event ListDealerSimpleCompleted As ListDealerSimpleCompletedEventHandler

        Public Event ListDealerReturnDetailCompleted As ListDealerReturnDetailCompletedEventHandler

        Public Event DealerReturnDeatailSelectCompleted As DealerReturnDeatailSelectCompletedEventHandler

        ''' <summary>
        ''' DealerReturnDeatailSelectWithDealerInfoCompleted is separate from
        ''' DealerReturnDeatailSelectCompleted, so a handler on one never sees the other's result.
        ''' </summary>
        Public Event DealerReturnDeatailSelectWithDealerInfoCompleted As DealerReturnDeatailSelectWithDealerInfoCompletedEventHandler

        ''' <summary>
        ''' DealerReturnReceiveOpenSelected1Completed is distinct from
        ''' DealerReturnReceiveOpenSelectedCompleted; each needs its own handler.
        ''' </summary>
        Public Event DealerReturnReceiveOpenSelected1Completed As DealerReturnReceiveOpenSelected1CompletedEventHandler

        Public Event ListDealerReturnCompleted As ListDealerReturnCompletedEventHandler

        Public Event ListDealerReturnDetailStatusCompleted As ListDealerReturnDetailStatusCompletedEventHandler

        Public Event DealerReturnSavedDataListCompleted As DealerReturnSavedDataListCompletedEventHandler

        Public Event ListCouriersCompleted As ListCouriersCompletedEventHandler

        ''' <summary>
        ''' When an event is raised, its handlers run synchronously, one after another, on the
        ''' raising thread, so a slow handler delays every handler after it.
        ''' </summary>
        Public Event SelectSoldTrackableItemCompleted As SelectSoldTrackableItemCompletedEventHandler

        Public Event DealerDBSchemaUpdateAvailabilityUpdateCompleted As DealerDBSchemaUpdateAvailabilityUpdateCompletedEventHandler

        Public Event DealerNetworkListCompleted As DealerNetworkListCompletedEventHandler

        Public Event SaveDealerNetworkCompleted As SaveDealerNetworkCompletedEventHandler

        Public Event SelfBillingPeriodListCompleted As SelfBillingPeriodListCompletedEventHandler

        ''' <summary>
        ''' Each event's delegate type fixes the argument list its handlers receive, so changing
        ''' that delegate's signature forces every subscriber of this event to change as well.
        ''' </summary>
        Public Event DealersToBePaidPaymentsCompleted As DealersToBePaidPaymentsCompletedEventHandler

        Public Event BACSpaymentListCompleted As BACSpaymentListCompletedEventHandler

        Public Event GetReportDataSourceCompleted As GetReportDataSourceCompletedEventHandler

        Public Event DealerAccountManagerPerformanceReportByGroupCompleted As DealerAccountManagerPerformanceReportByGroupCompletedEventHandler

        Public Event DealerReturnSearchForManagerCompleted As DealerReturnSearchForManagerCompletedEventHandler

        Public Event DealerAccountManagerPerformanceReportCompleted As DealerAccountManagerPerformanceReportCompletedEventHandler

        Public Event CheckForIncompleteDealerReturnsCompleted As CheckForIncompleteDealerReturnsCompletedEventHandler

        ''' <summary>
        ''' DealerReturnDetailStatusUpdateCompleted and ListDealerReturnDetailStatusCompleted are
        ''' independent events, so a screen that updates a detail status and then lists statuses
        ''' needs a handler on each.
        ''' </summary>
        Public Event DealerReturnDetailStatusUpdateCompleted As DealerReturnDetailStatusUpdateCompletedEventHandler

    End Class

End Namespace
