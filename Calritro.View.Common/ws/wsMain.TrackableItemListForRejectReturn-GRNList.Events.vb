' Declares, as one part of the wsMain SOAP client class, the public events that consumers of this
' proxy can subscribe to for inventory, stock status, payment term, payment, allocation and GRN
' operations. Each event is typed by its own delegate, so a handler must match that delegate's
' signature before it can be attached. Callers attach handlers with AddHandler, or through a
' WithEvents variable and Handles clause. Only code inside wsMain, in any of its partial parts,
' can raise these events.
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ws

    Partial Public Class wsMain
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        ''' <summary>
        ''' In Visual Basic, RaiseEvent does nothing when no handler is attached, so raising this
        ''' event or any of the others below needs no subscriber check.
        ''' </summary>
        Public Event TrackableItemListForRejectReturnCompleted As TrackableItemListForRejectReturnCompletedEventHandler

        Public Event InventoryListCompleted As InventoryListCompletedEventHandler

        Public Event InventoryListBySaleOrderIDCompleted As InventoryListBySaleOrderIDCompletedEventHandler

        Public Event InventoryListWithAuditCompleted As InventoryListWithAuditCompletedEventHandler

        Public Event InventoryListByteCompleted As InventoryListByteCompletedEventHandler

        Public Event InventoryListforSiteDispatchCompleted As InventoryListforSiteDispatchCompletedEventHandler

        Public Event InventoryByteListCompleted As InventoryByteListCompletedEventHandler

        Public Event InventoryListBySiteCompleted As InventoryListBySiteCompletedEventHandler

        Public Event InventoryListByLocationCompleted As InventoryListByLocationCompletedEventHandler

        Public Event InventoryUpdateCompleted As InventoryUpdateCompletedEventHandler

        ''' <summary>
        ''' InventoryUpdate1Completed is a separate event from InventoryUpdateCompleted, with its
        ''' own delegate type, so a handler attached to one is never called when the other is
        ''' raised.
        ''' </summary>
        Public Event InventoryUpdate1Completed As InventoryUpdate1CompletedEventHandler

        Public Event StockStatusDetails_ReorderingCompleted As StockStatusDetails_ReorderingCompletedEventHandler

        Public Event StockStatusDetails_ValuationCompleted As StockStatusDetails_ValuationCompletedEventHandler

        Public Event StockStatusDetails_ValuationForOldDaysCompleted As StockStatusDetails_ValuationForOldDaysCompletedEventHandler

        Public Event StockStatusDetails_AgeCompleted As StockStatusDetails_AgeCompletedEventHandler

        Public Event StockStatusDetails_AgeItemsCompleted As StockStatusDetails_AgeItemsCompletedEventHandler

        Public Event InventoryHistoryUpdateCompleted As InventoryHistoryUpdateCompletedEventHandler

        Public Event RestockItemUpdateCompleted As RestockItemUpdateCompletedEventHandler

        Public Event InternalTransferItemUpdateCompleted As InternalTransferItemUpdateCompletedEventHandler

        Public Event InternalTransferItemUpdateByteCompleted As InternalTransferItemUpdateByteCompletedEventHandler

        Public Event ListInventoryAllReportCompleted As ListInventoryAllReportCompletedEventHandler

        Public Event StockInventorySearchCompleted As StockInventorySearchCompletedEventHandler

        ''' <summary>
        ''' The same separation holds for StockInventorySearchForAPICompleted and
        ''' StockInventorySearchCompleted: code that needs both notifications must subscribe to each
        ''' event on its own.
        ''' </summary>
        Public Event StockInventorySearchForAPICompleted As StockInventorySearchForAPICompletedEventHandler

        Public Event StockInventoryDetailSearchCompleted As StockInventoryDetailSearchCompletedEventHandler

        Public Event PaymentTermListCompleted As PaymentTermListCompletedEventHandler

        Public Event PaymentTermsSaveCompleted As PaymentTermsSaveCompletedEventHandler

        Public Event PaymentTermScheduleListCompleted As PaymentTermScheduleListCompletedEventHandler

        Public Event PaymentTermScheduleSaveCompleted As PaymentTermScheduleSaveCompletedEventHandler

        Public Event PaymentTermTypeListCompleted As PaymentTermTypeListCompletedEventHandler

        Public Event PaymentTermNewListCompleted As PaymentTermNewListCompletedEventHandler

        Public Event PaymentListCompleted As PaymentListCompletedEventHandler

        Public Event PaymentListForSaleFulfilmentCompleted As PaymentListForSaleFulfilmentCompletedEventHandler

        Public Event PaymentMethodListCompleted As PaymentMethodListCompletedEventHandler

        Public Event PaymentUpdateCompleted As PaymentUpdateCompletedEventHandler

        Public Event PaymentUpdateForDealerPaymentsCompleted As PaymentUpdateForDealerPaymentsCompletedEventHandler

        Public Event ReceiveMakeBatchPaymentsValidateCompleted As ReceiveMakeBatchPaymentsValidateCompletedEventHandler

        Public Event PaymentUpdateWithOutAllocationCompleted As PaymentUpdateWithOutAllocationCompletedEventHandler

        Public Event PaymentAllocationForContraCompleted As PaymentAllocationForContraCompletedEventHandler

        Public Event PaymentAllocationCompleted As PaymentAllocationCompletedEventHandler

        Public Event PaymentAllocationForDealerBatchCompleted As PaymentAllocationForDealerBatchCompletedEventHandler

        Public Event UnMatchAllocationCompleted As UnMatchAllocationCompletedEventHandler

        Public Event ReverseAllocationCompleted As ReverseAllocationCompletedEventHandler

        Public Event ReceiveMakePaymentsCompleted As ReceiveMakePaymentsCompletedEventHandler

        ''' <summary>
        ''' Visual Basic names are case-insensitive, so the lower-case
        ''' getAccountBalanceListCompleted still clashes with any other wsMain member, in any
        ''' partial part, that is spelled the same apart from case.
        ''' </summary>
        Public Event getAccountBalanceListCompleted As getAccountBalanceListCompletedEventHandler

        Public Event ShowHistoryCompleted As ShowHistoryCompletedEventHandler

        Public Event SaveInventoryAuditWithAuditDetailsCompleted As SaveInventoryAuditWithAuditDetailsCompletedEventHandler

        Public Event GRNBatchNumbersCompleted As GRNBatchNumbersCompletedEventHandler

        Public Event GRNStatusListCompleted As GRNStatusListCompletedEventHandler

        Public Event PurchaseOrderGRNListCompleted As PurchaseOrderGRNListCompletedEventHandler

        ''' <summary>
        ''' Each event declaration also creates a hidden delegate field named after the event with
        ''' "Event" appended, for example GRNListCompletedEvent. Declaring a member with such a name
        ''' anywhere in wsMain therefore causes a conflict.
        ''' </summary>
        Public Event GRNListCompleted As GRNListCompletedEventHandler

    End Class

End Namespace
