Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ws
    
    Partial Public Class wsMain
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        Public Event AccountIntegrationProductCashBackPaymentDetailListCompleted As AccountIntegrationProductCashBackPaymentDetailListCompletedEventHandler
        
        ''' <summary>
        ''' Each event here is typed by its own delegate, so a handler must match that delegate's
        ''' signature exactly. Visual Basic allows RaiseEvent only inside the declaring class, so
        ''' other code can subscribe with AddHandler or WithEvents, but only wsMain's own code can
        ''' fire these events.
        ''' </summary>
        Public Event AccountIntegrationCashBackPaymentDetailListCompleted As AccountIntegrationCashBackPaymentDetailListCompletedEventHandler
        
        ''' <summary>
        ''' Subscribing the same handler twice adds it twice to the multicast delegate, so it runs
        ''' twice on each raise; each RemoveHandler call takes away one copy at a time.
        ''' </summary>
        Public Event AccountIntegrationCashBackPaymentSaveCompleted As AccountIntegrationCashBackPaymentSaveCompletedEventHandler
        
        Public Event AccountIntegrationRejectedCashBackDetailListCompleted As AccountIntegrationRejectedCashBackDetailListCompletedEventHandler
        
        ''' <summary>
        ''' When an event has no subscribers, Visual Basic's RaiseEvent checks for a Nothing
        ''' delegate and calls nothing, so raising an event that no one handles does not throw.
        ''' </summary>
        Public Event AccountIntegrationRejectedCashBackSaveCompleted As AccountIntegrationRejectedCashBackSaveCompletedEventHandler
        
        Public Event AccountIntegrationCustomerDetailListCompleted As AccountIntegrationCustomerDetailListCompletedEventHandler
        
        Public Event AccountIntegrationContraDetailListCompleted As AccountIntegrationContraDetailListCompletedEventHandler
        
        Public Event AccountIntegrationExchangeDiffDetailListCompleted As AccountIntegrationExchangeDiffDetailListCompletedEventHandler
        
        ''' <summary>
        ''' Handlers of one event run one after another, on the thread that raises it, in the order
        ''' they were added. A handler that throws stops the later handlers from running and passes
        ''' the exception back to the code that raised the event.
        ''' </summary>
        Public Event AccountIntegrationContraSaveCompleted As AccountIntegrationContraSaveCompletedEventHandler
        
        Public Event AccountIntegrationExchangeDiffDetailSaveCompleted As AccountIntegrationExchangeDiffDetailSaveCompletedEventHandler
        
        Public Event AccountIntegrationReturnPoolChangesListCompleted As AccountIntegrationReturnPoolChangesListCompletedEventHandler
        
        Public Event AccountIntegrationReturnPoolChangesSaveCompleted As AccountIntegrationReturnPoolChangesSaveCompletedEventHandler
        
        Public Event AccountIntegrationStockAdjustmentDetailListCompleted As AccountIntegrationStockAdjustmentDetailListCompletedEventHandler
        
        Public Event AccountIntegrationNetworkCommissionDetailListCompleted As AccountIntegrationNetworkCommissionDetailListCompletedEventHandler
        
        Public Event AccountIntegrationNetworkCommissionUpdateCompleted As AccountIntegrationNetworkCommissionUpdateCompletedEventHandler
        
        Public Event AccountIntegrationStockAdjustmentUpdateCompleted As AccountIntegrationStockAdjustmentUpdateCompletedEventHandler
        
        Public Event AccountIntegrationSupplierReturnDetailListCompleted As AccountIntegrationSupplierReturnDetailListCompletedEventHandler
        
        Public Event AccountIntegrationPostPostSupplierReturnUpdateCompleted As AccountIntegrationPostPostSupplierReturnUpdateCompletedEventHandler
        
        Public Event AccountIntegrationSelfBillDetailListCompleted As AccountIntegrationSelfBillDetailListCompletedEventHandler
        
        Public Event AccountIntegrationSelfBillUpdateCompleted As AccountIntegrationSelfBillUpdateCompletedEventHandler
        
        Public Event AccountIntegrationPaymentDetailListCompleted As AccountIntegrationPaymentDetailListCompletedEventHandler
        
        Public Event AccountIntegrationPaymentUpdateCompleted As AccountIntegrationPaymentUpdateCompletedEventHandler
        
        Public Event AccountIntegrationGRNDetailListCompleted As AccountIntegrationGRNDetailListCompletedEventHandler
        
        Public Event AccountIntegrationGRNUpdateCompleted As AccountIntegrationGRNUpdateCompletedEventHandler
        
        ''' <summary>
        ''' A public event holds a reference to each subscribed handler's target object, so
        ''' subscribers stay reachable for as long as the wsMain instance lives, unless they are
        ''' detached with RemoveHandler.
        ''' </summary>
        Public Event AccountIntegrationInvalidTransactionsCompleted As AccountIntegrationInvalidTransactionsCompletedEventHandler
        
        ''' <summary>
        ''' Because wsMain is Partial, these declarations merge with the class's other parts at
        ''' compile time, and each event name must be unique across all of them; a duplicate name
        ''' added here fails to compile.
        ''' </summary>
        Public Event SaleOrderPaymentCompleted As SaleOrderPaymentCompletedEventHandler
        
        Public Event ValidateDistributerEmplayeeCompleted As ValidateDistributerEmplayeeCompletedEventHandler
        
        Public Event ListEmployeeCompleted As ListEmployeeCompletedEventHandler
        
        Public Event ValidateEmployeeforSupplierCompleted As ValidateEmployeeforSupplierCompletedEventHandler
        
        Public Event GetUnderWarrantyReturnlistCompleted As GetUnderWarrantyReturnlistCompletedEventHandler
        
        Public Event ListInvoiceStatusCompleted As ListInvoiceStatusCompletedEventHandler
        
        Public Event CheckInventoryContainerCompleted As CheckInventoryContainerCompletedEventHandler
        
        Public Event InventoryContainerListCompleted As InventoryContainerListCompletedEventHandler
        
        Public Event ListPriceHistoryCompleted As ListPriceHistoryCompletedEventHandler
        
        Public Event ProductSiteContainerListForGRNCompleted As ProductSiteContainerListForGRNCompletedEventHandler
        
        Public Event ItemReceivingMapFieldsListCompleted As ItemReceivingMapFieldsListCompletedEventHandler
        
        ''' <summary>
        ''' Declaring an event with As and a delegate type, rather than with its own parameter list,
        ''' gives it exactly that delegate's signature. Changing the delegate's parameters therefore
        ''' changes what every handler of this event must accept.
        ''' </summary>
        Public Event SaveCustomerAudioCompleted As SaveCustomerAudioCompletedEventHandler
        
        Public Event SaveSaleAndCustomerAudioCompleted As SaveSaleAndCustomerAudioCompletedEventHandler
        
        Public Event SaveSaleAudioOnlyCompleted As SaveSaleAudioOnlyCompletedEventHandler
        
        Public Event ListAudioCompleted As ListAudioCompletedEventHandler
        
        Public Event ListCustomerAudioCompleted As ListCustomerAudioCompletedEventHandler
        
        Public Event ListSaleAudioCompleted As ListSaleAudioCompletedEventHandler
        
        Public Event SaveMailMergeDocumentCompleted As SaveMailMergeDocumentCompletedEventHandler
        
        Public Event SaveMailMergeFeildsCompleted As SaveMailMergeFeildsCompletedEventHandler
        
        Public Event GetTemplateDocumentCompleted As GetTemplateDocumentCompletedEventHandler
        
        Public Event GetTemplateFieldsCompleted As GetTemplateFieldsCompletedEventHandler
        
        ''' <summary>
        ''' A new event follows the same shape: declare it with a delegate type that exists in this
        ''' namespace, then raise it from wsMain code with arguments that match that delegate.
        ''' </summary>
        Public Event DeleteTemplateFieldsCompleted As DeleteTemplateFieldsCompletedEventHandler
        
    End Class
    
End Namespace
