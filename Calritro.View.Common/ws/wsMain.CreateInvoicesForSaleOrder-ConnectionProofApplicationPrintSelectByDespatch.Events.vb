' Declares the completion events of the wsMain SOAP client class, which derives from
' SoapHttpClientProtocol. Each event is typed by a delegate named after the event with
' EventHandler appended, and that delegate fixes the handler signature. Code outside the class can
' only attach or detach handlers, with AddHandler, RemoveHandler or a WithEvents field. Only
' wsMain's own members can fire these events with RaiseEvent. Option Strict Off lets this file use
' late binding and implicit narrowing conversions, while Option Explicit On still requires every
' variable to be declared.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ws
    
    Partial Public Class wsMain
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' RaiseEvent does nothing when an event has no subscribers, so starting an operation with
        ''' no handler attached brings neither a notification nor an error. A handler attached twice
        ''' runs twice, in the order the handlers were added.
        ''' </summary>
        Public Event CreateInvoicesForSaleOrderCompleted As CreateInvoicesForSaleOrderCompletedEventHandler
        
        ''' <summary>
        ''' Although the names overlap, this is a separate event from
        ''' CreateInvoicesForSaleOrderCompleted, so a handler on one is never called when the other
        ''' fires.
        ''' </summary>
        Public Event CreateInvoicesAndPrintForSaleOrderCompleted As CreateInvoicesAndPrintForSaleOrderCompletedEventHandler
        
        Public Event InvoiceReportCompleted As InvoiceReportCompletedEventHandler
        
        Public Event ChangeSaleEmployeeInInvoiceCompleted As ChangeSaleEmployeeInInvoiceCompletedEventHandler
        
        Public Event InvoiceDateUpdateCompleted As InvoiceDateUpdateCompletedEventHandler
        
        Public Event SupplierReturnStatusListCompleted As SupplierReturnStatusListCompletedEventHandler
        
        Public Event SupplierReturnLookupListCompleted As SupplierReturnLookupListCompletedEventHandler
        
        Public Event SupplierReturnTrackableItemCompleted As SupplierReturnTrackableItemCompletedEventHandler
        
        Public Event SupplierReturnNonTrackableItemCompleted As SupplierReturnNonTrackableItemCompletedEventHandler
        
        Public Event SupplierCreditNoteNotificationsCompleted As SupplierCreditNoteNotificationsCompletedEventHandler
        
        Public Event SupplierReturnReasonListCompleted As SupplierReturnReasonListCompletedEventHandler
        
        Public Event SupplierReturnSearchCompleted As SupplierReturnSearchCompletedEventHandler
        
        Public Event SupplierReturnAdvancedSearchCompleted As SupplierReturnAdvancedSearchCompletedEventHandler
        
        Public Event SupplierReturnSelectCompleted As SupplierReturnSelectCompletedEventHandler
        
        Public Event SupplierReturnUpdateCompleted As SupplierReturnUpdateCompletedEventHandler
        
        ''' <summary>
        ''' The WithTransaction and WithTransactionByte variants are distinct events with distinct
        ''' delegate types. A listener must subscribe to the exact variant whose call it started.
        ''' </summary>
        Public Event SupplierReturnUpdateWithTransactionCompleted As SupplierReturnUpdateWithTransactionCompletedEventHandler
        
        Public Event SupplierReturnUpdateWithTransactionByteCompleted As SupplierReturnUpdateWithTransactionByteCompletedEventHandler
        
        Public Event SupplierReturnDetailProductSearchCompleted As SupplierReturnDetailProductSearchCompletedEventHandler
        
        ''' <summary>
        ''' The WithStartingID and WithStartingIDWithItems search events are likewise separate from
        ''' SupplierReturnDetailProductSearchCompleted, each with its own handler delegate.
        ''' </summary>
        Public Event SupplierReturnDetailProductSearchWithStartingIDCompleted As SupplierReturnDetailProductSearchWithStartingIDCompletedEventHandler
        
        Public Event SupplierReturnDetailProductSearchWithStartingIDWithItemsCompleted As SupplierReturnDetailProductSearchWithStartingIDWithItemsCompletedEventHandler
        
        Public Event SupplierReturnNotificationsCompleted As SupplierReturnNotificationsCompletedEventHandler
        
        Public Event SupplierReturnPrintSelectCompleted As SupplierReturnPrintSelectCompletedEventHandler
        
        Public Event HeadOfficeReturnPrintSelectCompleted As HeadOfficeReturnPrintSelectCompletedEventHandler
        
        Public Event ReturnReceivedPrintSelectCompleted As ReturnReceivedPrintSelectCompletedEventHandler
        
        Public Event SupplierDespatchSearchPendingCompleted As SupplierDespatchSearchPendingCompletedEventHandler
        
        Public Event SupplierReturnCheckCurrentItemStatusCompleted As SupplierReturnCheckCurrentItemStatusCompletedEventHandler
        
        Public Event SupplierReturnExportToExcelCompleted As SupplierReturnExportToExcelCompletedEventHandler
        
        Public Event RetailLatestVersionCompleted As RetailLatestVersionCompletedEventHandler
        
        ''' <summary>
        ''' The New variant has its own delegate type, so its handler signature can differ from that
        ''' of RetailLatestVersionCompleted.
        ''' </summary>
        Public Event RetailLatestVersionNewCompleted As RetailLatestVersionNewCompletedEventHandler
        
        Public Event PreviousPhoneNumberListCompleted As PreviousPhoneNumberListCompletedEventHandler
        
        ''' <summary>
        ''' The Byte search event and SearchConnectionsCompleted are unrelated members, so
        ''' subscribing to one does not deliver results of the other.
        ''' </summary>
        Public Event SearchConnectionsByteCompleted As SearchConnectionsByteCompletedEventHandler
        
        ''' <summary>
        ''' The four PendingConnectionSearchForManager events are declared independently, so each
        ''' needs its own subscription.
        ''' </summary>
        Public Event ProofPendingConnectionSearchForManagerCompleted As ProofPendingConnectionSearchForManagerCompletedEventHandler
        
        Public Event PACNumberPendingConnectionSearchForManagerCompleted As PACNumberPendingConnectionSearchForManagerCompletedEventHandler
        
        Public Event CreditCheckPendingConnectionSearchForManagerCompleted As CreditCheckPendingConnectionSearchForManagerCompletedEventHandler
        
        Public Event ConnectionPendingConnectionSearchForManagerCompleted As ConnectionPendingConnectionSearchForManagerCompletedEventHandler
        
        Public Event SearchConnectionsCompleted As SearchConnectionsCompletedEventHandler
        
        ''' <summary>
        ''' The WithEmployee dealer search completes through this event rather than through
        ''' DealerConnectionSearchCompleted.
        ''' </summary>
        Public Event DealerConnectionSearchWithEmployeeCompleted As DealerConnectionSearchWithEmployeeCompletedEventHandler
        
        Public Event DealerConnectionSearchCompleted As DealerConnectionSearchCompletedEventHandler
        
        Public Event ConnectionComponentCommissionListCompleted As ConnectionComponentCommissionListCompletedEventHandler
        
        Public Event ConnectionComponentCommissionListForComponentCompleted As ConnectionComponentCommissionListForComponentCompletedEventHandler
        
        Public Event ListConnectionDetailCompleted As ListConnectionDetailCompletedEventHandler
        
        Public Event SaveConnectionOnlyCompleted As SaveConnectionOnlyCompletedEventHandler
        
        Public Event ReconnectConnectionCompleted As ReconnectConnectionCompletedEventHandler
        
        Public Event CallConnectionCommissionCalculationCompleted As CallConnectionCommissionCalculationCompletedEventHandler
        
        Public Event PenetrationReportCompleted As PenetrationReportCompletedEventHandler
        
        Public Event ConnectionProofApplicationPrintSelectCompleted As ConnectionProofApplicationPrintSelectCompletedEventHandler
        
        ''' <summary>
        ''' The ByDespatch print selection completes through its own event, separate from
        ''' ConnectionProofApplicationPrintSelectCompleted.
        ''' </summary>
        Public Event ConnectionProofApplicationPrintSelectByDespatchCompleted As ConnectionProofApplicationPrintSelectByDespatchCompletedEventHandler
    End Class
    
End Namespace
