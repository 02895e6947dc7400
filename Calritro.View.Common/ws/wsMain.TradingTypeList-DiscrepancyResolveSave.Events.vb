' Declares the completion events that wsMain, a SOAP HTTP client proxy built on
' SoapHttpClientProtocol, exposes for its web service operations, covering lookup lists, price
' types, inventory audits, purchase orders, stock movement and discrepancy resolution. Because
' wsMain is a Partial class, these events merge at compile time with its other parts into one
' type, and any base class named in another part must be this same one. Consumers attach handlers
' with AddHandler or a WithEvents field. Visual Basic lets only the declaring class raise an
' event, so every notification on these events comes from inside wsMain itself.
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ws
    
    Partial Public Class wsMain
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each event is typed by its own handler delegate, so an attached method must be
        ''' compatible with that delegate's signature. RaiseEvent on an event that has no handlers
        ''' attached does nothing, so callers that never subscribe are unaffected.
        ''' </summary>
        Public Event TradingTypeListCompleted As TradingTypeListCompletedEventHandler
        
        Public Event ResidentialStatusListCompleted As ResidentialStatusListCompletedEventHandler
        
        Public Event AcceleratorTypeListCompleted As AcceleratorTypeListCompletedEventHandler
        
        ''' <summary>
        ''' The get and update concurrency checks are separate events with separate invocation
        ''' lists, so code that needs both results must subscribe to each, and a handler on one
        ''' never hears about the other.
        ''' </summary>
        Public Event ConcurrencyCheckGetLastUpdateCompleted As ConcurrencyCheckGetLastUpdateCompletedEventHandler
        
        Public Event ConcurrencyCheckUpdateLastUpdateCompleted As ConcurrencyCheckUpdateLastUpdateCompletedEventHandler
        
        Public Event SendMethodListCompleted As SendMethodListCompletedEventHandler
        
        Public Event SelfBillTypeListCompleted As SelfBillTypeListCompletedEventHandler
        
        Public Event LoadLookupListCompleted As LoadLookupListCompletedEventHandler
        
        Public Event CustomerDeliveryStatusTypeListCompleted As CustomerDeliveryStatusTypeListCompletedEventHandler
        
        Public Event PriceTypeListCompleted As PriceTypeListCompletedEventHandler
        
        Public Event PriceTypeSaveCompleted As PriceTypeSaveCompletedEventHandler
        
        Public Event InventoryAuditWithAuditDetailListCompleted As InventoryAuditWithAuditDetailListCompletedEventHandler
        
        Public Event InventoryAuditListCompleted As InventoryAuditListCompletedEventHandler
        
        Public Event InventoryAuditDetailListCompleted As InventoryAuditDetailListCompletedEventHandler
        
        Public Event SaveInventoryAuditCompleted As SaveInventoryAuditCompletedEventHandler
        
        Public Event SaveInventoryAuditDetailCompleted As SaveInventoryAuditDetailCompletedEventHandler
        
        ''' <summary>
        ''' Events whose names end in Byte are members distinct from their plain-named counterparts,
        ''' such as DespatchPendingReservedPOListByteCompleted and
        ''' DespatchPendingReservedPOListCompleted, so subscribing to one gives no notification for
        ''' the other.
        ''' </summary>
        Public Event DistributionInvoicePendingListByteCompleted As DistributionInvoicePendingListByteCompletedEventHandler
        
        Public Event PurchaseOrderSearchCompleted As PurchaseOrderSearchCompletedEventHandler
        
        ''' <summary>
        ''' PurchaseOrderSearch1Completed is a separate member from PurchaseOrderSearchCompleted,
        ''' each with its own delegate type, so handlers attached to one are not called for the
        ''' other.
        ''' </summary>
        Public Event PurchaseOrderSearch1Completed As PurchaseOrderSearch1CompletedEventHandler
        
        Public Event PurchaseOrderBatchSearchCompleted As PurchaseOrderBatchSearchCompletedEventHandler
        
        Public Event PurchaseOrderBatchDetailsSearchCompleted As PurchaseOrderBatchDetailsSearchCompletedEventHandler
        
        Public Event PurchaseOrderAdvancedSearchCompleted As PurchaseOrderAdvancedSearchCompletedEventHandler
        
        Public Event PurchaseOrderSelectCompleted As PurchaseOrderSelectCompletedEventHandler
        
        Public Event PurchaseOrderSelectForMailCompleted As PurchaseOrderSelectForMailCompletedEventHandler
        
        Public Event EmployeeListWithoutSoapHeaderCompleted As EmployeeListWithoutSoapHeaderCompletedEventHandler
        
        Public Event PurchaseOrderLoadCompleted As PurchaseOrderLoadCompletedEventHandler
        
        Public Event PurchaseOrderCancelCompleted As PurchaseOrderCancelCompletedEventHandler
        
        Public Event PurchaseOrderUpdateCompleted As PurchaseOrderUpdateCompletedEventHandler
        
        Public Event PurchaseOrderInternalNoteUpdateCompleted As PurchaseOrderInternalNoteUpdateCompletedEventHandler
        
        Public Event PurchaseOrderDetailProductSearchCompleted As PurchaseOrderDetailProductSearchCompletedEventHandler
        
        Public Event PurchaseOrderDetailProductSearchByteCompleted As PurchaseOrderDetailProductSearchByteCompletedEventHandler
        
        Public Event ListPurchaseOrderReportCompleted As ListPurchaseOrderReportCompletedEventHandler
        
        Public Event PurchaseOrderDetailsForManualAllocationCompleted As PurchaseOrderDetailsForManualAllocationCompletedEventHandler
        
        Public Event DespatchPendingReservedPOListByteCompleted As DespatchPendingReservedPOListByteCompletedEventHandler
        
        Public Event DespatchPendingReservedPOListCompleted As DespatchPendingReservedPOListCompletedEventHandler
        
        Public Event ReverseReservedPOCompleted As ReverseReservedPOCompletedEventHandler
        
        Public Event GlobalPurchaseOrderDetailListCompleted As GlobalPurchaseOrderDetailListCompletedEventHandler
        
        Public Event GlobalPurchaseOrderDetailListForSOCompleted As GlobalPurchaseOrderDetailListForSOCompletedEventHandler
        
        Public Event GlobalPurchaseOrderScanItemDetailListCompleted As GlobalPurchaseOrderScanItemDetailListCompletedEventHandler
        
        Public Event GlobalPurchaseOrderpdateCompleted As GlobalPurchaseOrderpdateCompletedEventHandler
        
        Public Event StockInventoryLocationSearchCompleted As StockInventoryLocationSearchCompletedEventHandler
        
        Public Event StockHistoryReportCompleted As StockHistoryReportCompletedEventHandler
        
        Public Event HistoryOfMovementCompleted As HistoryOfMovementCompletedEventHandler
        
        Public Event StockMovementCompleted As StockMovementCompletedEventHandler
        
        Public Event MovementDetailsCompleted As MovementDetailsCompletedEventHandler
        
        Public Event NextMovementCompleted As NextMovementCompletedEventHandler
        
        Public Event DiscrepancyResolvedListCompleted As DiscrepancyResolvedListCompletedEventHandler
        
        Public Event DiscrepancyResolvedDetailListCompleted As DiscrepancyResolvedDetailListCompletedEventHandler
        
        ''' <summary>
        ''' A new completion event follows the same pattern of a Public Event typed by a matching
        ''' delegate, and its name must be unique across every partial file of wsMain, since all
        ''' parts compile into one class and a duplicate member name is a compile error.
        ''' </summary>
        Public Event DiscrepancyResolveSaveCompleted As DiscrepancyResolveSaveCompletedEventHandler
        
    End Class
    
End Namespace
