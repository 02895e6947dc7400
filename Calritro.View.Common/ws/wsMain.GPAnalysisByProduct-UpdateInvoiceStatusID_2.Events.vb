' Declares the completion events of the wsMain SOAP client class, which inherits request handling
' from the .NET SoapHttpClientProtocol base. There is one event per remote operation, covering
' gross-profit analysis, shifts, petty cash, commission, payments, gift vouchers and invoices.
' Callers attach handlers with AddHandler or through a WithEvents field. Each delegate type is
' named after its event with EventHandler appended, and that delegate fixes the arguments a
' handler receives. Visual Basic permits RaiseEvent only inside the declaring class, so only
' wsMain's own code can fire these events.
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ws

    Partial Public Class wsMain
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        ''' <summary>
        ''' Each event is an instance member, so a handler attached to one wsMain object is never
        ''' called for an event raised by another wsMain object. Handlers must therefore be attached
        ''' to the same proxy instance whose code raises the event.
        ''' </summary>
        Public Event GPAnalysisByProductCompleted As GPAnalysisByProductCompletedEventHandler

        ''' <summary>
        ''' Raising an event that has no handlers attached does nothing in Visual Basic, so
        ''' subscribing to any of these events is optional.
        ''' </summary>
        Public Event GPAnalysisConnectionComponentElementsCompleted As GPAnalysisConnectionComponentElementsCompletedEventHandler

        Public Event GPAnalysisByCustomerSourceCompleted As GPAnalysisByCustomerSourceCompletedEventHandler

        Public Event ChequeToBeBankedCompleted As ChequeToBeBankedCompletedEventHandler

        Public Event ShiftToBeBankedCompleted As ShiftToBeBankedCompletedEventHandler

        Public Event ShiftOpenSelectCompleted As ShiftOpenSelectCompletedEventHandler

        Public Event ShiftEndSelectCompleted As ShiftEndSelectCompletedEventHandler

        ''' <summary>
        ''' This is a separate event from ShiftEndSelectCompleted. A handler attached to one of the
        ''' pair is not called when the other is raised.
        ''' </summary>
        Public Event ShiftEndSelect_AuCompleted As ShiftEndSelect_AuCompletedEventHandler

        Public Event ShiftLastSelectCompleted As ShiftLastSelectCompletedEventHandler

        ''' <summary>
        ''' The name is spelled ShiftLastestIDSelectCompleted, and handler code must use that exact
        ''' spelling to bind to this event.
        ''' </summary>
        Public Event ShiftLastestIDSelectCompleted As ShiftLastestIDSelectCompletedEventHandler

        Public Event ShiftOpenUpdateCompleted As ShiftOpenUpdateCompletedEventHandler

        Public Event ShiftEndUpdateCompleted As ShiftEndUpdateCompletedEventHandler

        Public Event ShiftReportSelectCompleted As ShiftReportSelectCompletedEventHandler

        Public Event ShiftReprintSelectCompleted As ShiftReprintSelectCompletedEventHandler

        Public Event ShiftPettyCashListCompleted As ShiftPettyCashListCompletedEventHandler

        Public Event ShiftPettyCashListForShiftPettyCashIDCompleted As ShiftPettyCashListForShiftPettyCashIDCompletedEventHandler

        Public Event ShiftPettyCashSaveCompleted As ShiftPettyCashSaveCompletedEventHandler

        Public Event ExpectedCommissionReportCompleted As ExpectedCommissionReportCompletedEventHandler

        Public Event CommissionStatementSearchCompleted As CommissionStatementSearchCompletedEventHandler

        Public Event CommissionRecentStatementSearchCompleted As CommissionRecentStatementSearchCompletedEventHandler

        Public Event ShowHistoryForContraCompleted As ShowHistoryForContraCompletedEventHandler

        Public Event PaymentReportListCompleted As PaymentReportListCompletedEventHandler

        Public Event PaymentSaveWithCv2AvsCheckCompleted As PaymentSaveWithCv2AvsCheckCompletedEventHandler

        Public Event SearchVoucherCompleted As SearchVoucherCompletedEventHandler

        Public Event GiftVoucherSummaryReportCompleted As GiftVoucherSummaryReportCompletedEventHandler

        Public Event GiftVoucherDetailReportCompleted As GiftVoucherDetailReportCompletedEventHandler

        Public Event PaymentAllocationListCompleted As PaymentAllocationListCompletedEventHandler

        Public Event InvoiceListCompleted As InvoiceListCompletedEventHandler

        Public Event InvoiceListWithSODetailsCompleted As InvoiceListWithSODetailsCompletedEventHandler

        Public Event MarkInvoiceCompletedSaleOrdersCompleted As MarkInvoiceCompletedSaleOrdersCompletedEventHandler

        Public Event InvoicePrintingCompleted As InvoicePrintingCompletedEventHandler

        Public Event InvoicePaymentsCompleted As InvoicePaymentsCompletedEventHandler

        Public Event InvoiceSaveCompleted As InvoiceSaveCompletedEventHandler

        ''' <summary>
        ''' This event and DistributionInvoiceSaveCompleted below have different delegate types, so
        ''' their handlers are not interchangeable.
        ''' </summary>
        Public Event DistributionInvoiceSaveDataSetCompleted As DistributionInvoiceSaveDataSetCompletedEventHandler

        Public Event DistributionInvoiceSaveCompleted As DistributionInvoiceSaveCompletedEventHandler

        ''' <summary>
        ''' This is distinct from InvoiceSaveCompleted. Code that watches both save paths needs a
        ''' handler on each event.
        ''' </summary>
        Public Event InvoiceSaveWithOutAllocationCompleted As InvoiceSaveWithOutAllocationCompletedEventHandler

        Public Event SearchPendingInvoiceCompleted As SearchPendingInvoiceCompletedEventHandler

        Public Event SearchPrintPendingInvoiceCompleted As SearchPrintPendingInvoiceCompletedEventHandler

        Public Event SearchInvoiceCompleted As SearchInvoiceCompletedEventHandler

        Public Event SearchInvoicewithSaleNoteCompleted As SearchInvoicewithSaleNoteCompletedEventHandler

        Public Event SearchInvoiceWithOrderRefCompleted As SearchInvoiceWithOrderRefCompletedEventHandler

        Public Event SearchInvoiceWithOrderRefForAPICompleted As SearchInvoiceWithOrderRefForAPICompletedEventHandler

        Public Event PendingInvoiceCreditNotePrintForManagerCompleted As PendingInvoiceCreditNotePrintForManagerCompletedEventHandler

        Public Event PendingInvoiceCreditNoteCompleteForManagerCompleted As PendingInvoiceCreditNoteCompleteForManagerCompletedEventHandler

        Public Event InvoicePendingListByteCompleted As InvoicePendingListByteCompletedEventHandler

        Public Event InvoicePrintPendingListByteCompleted As InvoicePrintPendingListByteCompletedEventHandler

        ''' <summary>
        ''' This event, UpdateInvoicePrintedStatusCompleted and UpdateInvoiceStatusID_2Completed are
        ''' three independent events. Subscribing to one does not catch completions reported through
        ''' the others.
        ''' </summary>
        Public Event UpdateInvoiceStatusIDCompleted As UpdateInvoiceStatusIDCompletedEventHandler

        Public Event UpdateInvoicePrintedStatusCompleted As UpdateInvoicePrintedStatusCompletedEventHandler

        ''' <summary>
        ''' A handler written for UpdateInvoiceStatusIDCompleted compiles here only if its signature
        ''' also matches UpdateInvoiceStatusID_2CompletedEventHandler.
        ''' </summary>
        Public Event UpdateInvoiceStatusID_2Completed As UpdateInvoiceStatusID_2CompletedEventHandler

    End Class

End Namespace
