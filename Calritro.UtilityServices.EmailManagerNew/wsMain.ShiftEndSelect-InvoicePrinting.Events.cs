/*
 * Exposes completion events on a SOAP client proxy built on SoapHttpClientProtocol, so callers can
 * attach handlers for shift, petty cash, commission, reconciliation and invoice operations. Each
 * is a field-like event whose delegate type determines the handler signature, and none is raised
 * within these lines.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService
{
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol
    {
        /// <summary>
        /// A field-like event stays null until the first handler is added, so any code raising it
        /// must check for null before invoking.
        /// </summary>
        public event ShiftEndSelectCompletedEventHandler ShiftEndSelectCompleted;

        public event ShiftEndSelect_AuCompletedEventHandler ShiftEndSelect_AuCompleted;

        public event ShiftLastSelectCompletedEventHandler ShiftLastSelectCompleted;

        public event ShiftLastestIDSelectCompletedEventHandler ShiftLastestIDSelectCompleted;

        /// <summary>
        /// Handlers run in the order they were added, adding the same handler twice makes it run
        /// twice, and removing one that was never added does nothing.
        /// </summary>
        public event ShiftOpenUpdateCompletedEventHandler ShiftOpenUpdateCompleted;

        public event ShiftEndUpdateCompletedEventHandler ShiftEndUpdateCompleted;

        public event ShiftReportSelectCompletedEventHandler ShiftReportSelectCompleted;

        public event ShiftReprintSelectCompletedEventHandler ShiftReprintSelectCompleted;

        public event ShiftPettyCashListCompletedEventHandler ShiftPettyCashListCompleted;

        public event ShiftPettyCashListForShiftPettyCashIDCompletedEventHandler ShiftPettyCashListForShiftPettyCashIDCompleted;

        /// <summary>
        /// If one handler throws, handlers added after it are not called for that raise.
        /// </summary>
        public event ShiftPettyCashSaveCompletedEventHandler ShiftPettyCashSaveCompleted;

        public event ExpectedCommissionReportCompletedEventHandler ExpectedCommissionReportCompleted;

        public event CommissionStatementSearchCompletedEventHandler CommissionStatementSearchCompleted;

        public event CommissionRecentStatementSearchCompletedEventHandler CommissionRecentStatementSearchCompleted;

        public event CommissionStatementWithNetworkListCompletedEventHandler CommissionStatementWithNetworkListCompleted;

        public event CommissionStatementSaveCompletedEventHandler CommissionStatementSaveCompleted;

        public event ListCommissionDisputeSummaryCompletedEventHandler ListCommissionDisputeSummaryCompleted;

        public event CommissionStatementListByCommissionPaymentIDCompletedEventHandler CommissionStatementListByCommissionPaymentIDCompleted;

        public event ReverseCommissionStatementCompletedEventHandler ReverseCommissionStatementCompleted;

        public event QuickReverseCommissionStatementCompletedEventHandler QuickReverseCommissionStatementCompleted;

        public event ReconciliationSearchCompletedEventHandler ReconciliationSearchCompleted;

        public event ReconciliationDisputesSearchCompletedEventHandler ReconciliationDisputesSearchCompleted;

        public event ReconciliationDisputesSearchByteListCompletedEventHandler ReconciliationDisputesSearchByteListCompleted;

        public event ReconciliationDisputesSearchByteList1CompletedEventHandler ReconciliationDisputesSearchByteList1Completed;

        public event MarkInvoiceCompletedSaleOrdersCompletedEventHandler MarkInvoiceCompletedSaleOrdersCompleted;

        /// <summary>
        /// An attached handler keeps its subscriber reachable for as long as this proxy is, so
        /// subscribers should detach with -= once they no longer need the notification.
        /// </summary>
        public event InvoicePrintingCompletedEventHandler InvoicePrintingCompleted;
    }
}
