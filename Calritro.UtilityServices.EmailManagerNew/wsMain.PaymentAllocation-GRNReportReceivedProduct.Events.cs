/*
 * Declares the completion events of the partial SOAP client class wsMain, which derives from
 * SoapHttpClientProtocol, each typed by its own delegate. Code inside wsMain can raise them, while
 * other classes can only add or remove handlers with += and -=. Subscribing needs no particular
 * order.
 */
using System.Web.Services.Protocols;

namespace Calritro.UtilityServices.EmailManagerNew.wsMainService
{
    public partial class wsMain : SoapHttpClientProtocol
    {
        /// <summary>
        /// Because this is a field-like event, its delegate stays null until the first handler is
        /// added, so code raising it must check for null first.
        /// </summary>
        public event PaymentAllocationCompletedEventHandler PaymentAllocationCompleted;

        public event PaymentAllocationForDealerBatchCompletedEventHandler PaymentAllocationForDealerBatchCompleted;

        public event UnMatchAllocationCompletedEventHandler UnMatchAllocationCompleted;

        public event ReverseAllocationCompletedEventHandler ReverseAllocationCompleted;

        public event ReceiveMakePaymentsCompletedEventHandler ReceiveMakePaymentsCompleted;

        /// <summary>
        /// The lower-case name stands as written, and subscribers must match it exactly, since C#
        /// names are case-sensitive.
        /// </summary>
        public event getAccountBalanceListCompletedEventHandler getAccountBalanceListCompleted;

        public event ShowHistoryCompletedEventHandler ShowHistoryCompleted;

        public event ShowHistoryForContraCompletedEventHandler ShowHistoryForContraCompleted;

        public event PaymentReportListCompletedEventHandler PaymentReportListCompleted;

        /// <summary>
        /// Handlers run in the order they were added, and an exception from one stops the rest of
        /// that invocation.
        /// </summary>
        public event PaymentSaveWithCv2AvsCheckCompletedEventHandler PaymentSaveWithCv2AvsCheckCompleted;

        public event SearchVoucherCompletedEventHandler SearchVoucherCompleted;

        public event GiftVoucherSummaryReportCompletedEventHandler GiftVoucherSummaryReportCompleted;

        public event GiftVoucherDetailReportCompletedEventHandler GiftVoucherDetailReportCompleted;

        public event PaymentAllocationListCompletedEventHandler PaymentAllocationListCompleted;

        public event InvoiceListCompletedEventHandler InvoiceListCompleted;

        public event InvoiceListWithSODetailsCompletedEventHandler InvoiceListWithSODetailsCompleted;

        public event SaveGRNInvoicePaymentUpdateCompletedEventHandler SaveGRNInvoicePaymentUpdateCompleted;

        public event GRNReceivableProductListCompletedEventHandler GRNReceivableProductListCompleted;

        public event GRNDetailListCompletedEventHandler GRNDetailListCompleted;

        public event GRNDetailSaveCompletedEventHandler GRNDetailSaveCompleted;

        public event GRNSearchCompletedEventHandler GRNSearchCompleted;

        public event GRNSearchByGRNRefCompletedEventHandler GRNSearchByGRNRefCompleted;

        public event GRNSearchByteCompletedEventHandler GRNSearchByteCompleted;

        public event PendingSupplierInvoiceSearchCompletedEventHandler PendingSupplierInvoiceSearchCompleted;

        public event GRNProductClassTrackingDataCompletedEventHandler GRNProductClassTrackingDataCompleted;

        public event GRNReceivedProductCompletedEventHandler GRNReceivedProductCompleted;

        /// <summary>
        /// Each event holds its own multicast delegate, so a handler added here never fires for
        /// another event, and removing a handler that was never added does nothing.
        /// </summary>
        public event GRNReportReceivedProductCompletedEventHandler GRNReportReceivedProductCompleted;
    }
}
