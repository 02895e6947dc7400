' Declares the completion events of a SOAP web service client class, one public event for each
' service operation. The operations cover customer saves, supplier type lists and saves, many sale
' order search variants, warehouse status and manager pending searches, print details, payments,
' sale order detail and connection lists. Each event is typed by its own delegate, and that
' delegate alone fixes the handler signature. SoapHttpClientProtocol, which the class inherits,
' supplies the HTTP transport and SOAP message handling. No fields or methods appear here, so
' these declarations hold no state and need no call order.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ws
    
    Partial Public Class wsMain
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Because the event is declared As a named delegate, any handler must match
        ''' CompanyCustomerSaveCompletedEventHandler exactly. Attach it with AddHandler, or with a
        ''' Handles clause on a WithEvents field of type wsMain.
        ''' </summary>
        Public Event CompanyCustomerSaveCompleted As CompanyCustomerSaveCompletedEventHandler
        
        Public Event CompanySupplierTypesListCompleted As CompanySupplierTypesListCompletedEventHandler
        
        Public Event CompanySupplierTypesSaveCompleted As CompanySupplierTypesSaveCompletedEventHandler
        
        ''' <summary>
        ''' SaleOrderSearchForCustomer and SaleOrderSearchForCustomer1 are separate events with
        ''' separate delegate types. A handler subscribed to one is never invoked through the other,
        ''' so subscribe to the one that matches the operation called.
        ''' </summary>
        Public Event SaleOrderSearchForCustomerCompleted As SaleOrderSearchForCustomerCompletedEventHandler
        
        Public Event SaleOrderSearchForCustomer1Completed As SaleOrderSearchForCustomer1CompletedEventHandler
        
        Public Event SaleOrderSearchForChannelCompleted As SaleOrderSearchForChannelCompletedEventHandler
        
        ''' <summary>
        ''' The WithNote, WithNotes, WithNote1 and WithNotes1 names below differ by only a letter or
        ''' digit. Check the exact event name when subscribing, because a handler on a neighbouring
        ''' event compiles but is not called for this one.
        ''' </summary>
        Public Event SaleOrderSearchForCustomerWithNoteCompleted As SaleOrderSearchForCustomerWithNoteCompletedEventHandler
        
        Public Event SaleOrderSearchForCustomerWithNotesCompleted As SaleOrderSearchForCustomerWithNotesCompletedEventHandler
        
        Public Event SaleOrderSearchForCustomerWithNote1Completed As SaleOrderSearchForCustomerWithNote1CompletedEventHandler
        
        Public Event SaleOrderSearchForCustomerWithNotes1Completed As SaleOrderSearchForCustomerWithNotes1CompletedEventHandler
        
        Public Event SaleOrderSearchForCustomerWithNotewithInvoiceDtlFlagCompleted As SaleOrderSearchForCustomerWithNotewithInvoiceDtlFlagCompletedEventHandler
        
        Public Event SaleOrderSearchForCustomerWithNotewithInvoiceDtlFlag1Completed As SaleOrderSearchForCustomerWithNotewithInvoiceDtlFlag1CompletedEventHandler
        
        ''' <summary>
        ''' The Byte-suffixed events are declared like the others. Their handler signatures come
        ''' only from their own delegate types, not from the plain search events with similar names.
        ''' </summary>
        Public Event SaleOrderSearchChannelByteforSaleFulFillmentWithNoteCompleted As SaleOrderSearchChannelByteforSaleFulFillmentWithNoteCompletedEventHandler
        
        Public Event SaleOrderSearchChannelByteforSaleFulFillmentWithNotesCompleted As SaleOrderSearchChannelByteforSaleFulFillmentWithNotesCompletedEventHandler
        
        Public Event SaleOrderSearchForChannelReturnableOnlyWithNoteCompleted As SaleOrderSearchForChannelReturnableOnlyWithNoteCompletedEventHandler
        
        Public Event SaleOrderSearchForChannelReturnableOnlyWithNotesCompleted As SaleOrderSearchForChannelReturnableOnlyWithNotesCompletedEventHandler
        
        Public Event SaleOrderSearchChannelByteWithNoteCompleted As SaleOrderSearchChannelByteWithNoteCompletedEventHandler
        
        Public Event SaleOrderSearchChannelByteWithNotesCompleted As SaleOrderSearchChannelByteWithNotesCompletedEventHandler
        
        Public Event SaleOrderSearchChannelByteWithNoteforAllTypesCompleted As SaleOrderSearchChannelByteWithNoteforAllTypesCompletedEventHandler
        
        Public Event SaleOrderSearchChannelByteWithNoteforAllTypeCompleted As SaleOrderSearchChannelByteWithNoteforAllTypeCompletedEventHandler
        
        Public Event SaleOrderSearchForChannelWithNoteCompleted As SaleOrderSearchForChannelWithNoteCompletedEventHandler
        
        Public Event SaleOrderSearchForChannelWithNotesCompleted As SaleOrderSearchForChannelWithNotesCompletedEventHandler
        
        Public Event SaleOrderSearchForChannelWithNoteforAllTypesCompleted As SaleOrderSearchForChannelWithNoteforAllTypesCompletedEventHandler
        
        Public Event SaleOrderSearchForChannelWithNoteforAllTypeCompleted As SaleOrderSearchForChannelWithNoteforAllTypeCompletedEventHandler
        
        Public Event SaleOrderSearchForChannelReturnableOnlyCompleted As SaleOrderSearchForChannelReturnableOnlyCompletedEventHandler
        
        ''' <summary>
        ''' InsertPrintDetailsCompleted is placed among the search events, but declaration order
        ''' inside the class has no effect on how or when any event can be raised or handled.
        ''' </summary>
        Public Event InsertPrintDetailsCompleted As InsertPrintDetailsCompletedEventHandler
        
        Public Event SaleOrderSearchChannelByteCompleted As SaleOrderSearchChannelByteCompletedEventHandler
        
        Public Event SaleOrderSearchChannelByteforSaleFulFillmentCompleted As SaleOrderSearchChannelByteforSaleFulFillmentCompletedEventHandler
        
        Public Event SaleOrderSearchByWarehouseStatusCompleted As SaleOrderSearchByWarehouseStatusCompletedEventHandler
        
        Public Event SaleOrderSearchByWarehouseStatusByteCompleted As SaleOrderSearchByWarehouseStatusByteCompletedEventHandler
        
        Public Event SaleOrderSearchByWarehouseStatusByte1Completed As SaleOrderSearchByWarehouseStatusByte1CompletedEventHandler
        
        ''' <summary>
        ''' These four manager searches each have their own event. A screen that reacts to several
        ''' of them needs one subscription per event.
        ''' </summary>
        Public Event PendingDespathSearchForManagerByteCompleted As PendingDespathSearchForManagerByteCompletedEventHandler
        
        Public Event PendingAllocationSearchForManagerByteCompleted As PendingAllocationSearchForManagerByteCompletedEventHandler
        
        Public Event PendingPickListSearchForManagerByteCompleted As PendingPickListSearchForManagerByteCompletedEventHandler
        
        Public Event PendingFulfillmentDespatchSearchForManagerByteCompleted As PendingFulfillmentDespatchSearchForManagerByteCompletedEventHandler
        
        ''' <summary>
        ''' The save and batch update completions are events like the searches. A handler that
        ''' updates the display should subscribe before the matching operation is started, since
        ''' unsubscribed handlers receive nothing.
        ''' </summary>
        Public Event SaleOrderDetailSaveWarehouseStatusCompleted As SaleOrderDetailSaveWarehouseStatusCompletedEventHandler
        
        Public Event SaleOrderPickListPrintBatchUpdateCompleted As SaleOrderPickListPrintBatchUpdateCompletedEventHandler
        
        Public Event PickListLocationListCompleted As PickListLocationListCompletedEventHandler
        
        Public Event SaleOrderPaymentsCompleted As SaleOrderPaymentsCompletedEventHandler
        
        Public Event SaleOrderPaymentsAsApplicationTypeCompleted As SaleOrderPaymentsAsApplicationTypeCompletedEventHandler
        
        Public Event SaleOrderDetailCompleted As SaleOrderDetailCompletedEventHandler
        
        Public Event SaleOrderConnectionListCompleted As SaleOrderConnectionListCompletedEventHandler
        
        Public Event SaleOrderConnectionListForReconciliationCompleted As SaleOrderConnectionListForReconciliationCompletedEventHandler
        
        ''' <summary>
        ''' Renaming or removing any event in this class breaks every Handles clause and AddHandler
        ''' statement that names it. A new operation's completion event needs its own declaration
        ''' here with its own delegate type.
        ''' </summary>
        Public Event SaleOrderSearchForPendingFulfilmentInvoiceCompleted As SaleOrderSearchForPendingFulfilmentInvoiceCompletedEventHandler
    End Class
    
End Namespace
