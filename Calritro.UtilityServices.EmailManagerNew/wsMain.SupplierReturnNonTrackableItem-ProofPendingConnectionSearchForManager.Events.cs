/*
 * Declares the public completion events for asynchronous calls on this SOAP client, covering
 * supplier returns and their printing, credit notes, despatch, retail version checks, previous
 * phone numbers and connection searches. Each event has its own handler delegate type, so a
 * handler written for one call cannot be attached to another. An event with no subscriber stays
 * null. In the completion methods shown for other operations, a null event means the finished
 * call's result and error are dropped, so handlers must be attached before the asynchronous call
 * starts.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        /// <summary>
        /// Events are instance members, so a handler attached here hears only about calls started
        /// on this client object.
        /// </summary>
        public event SupplierReturnNonTrackableItemCompletedEventHandler SupplierReturnNonTrackableItemCompleted;
        
        public event SupplierCreditNoteNotificationsCompletedEventHandler SupplierCreditNoteNotificationsCompleted;
        
        public event SupplierReturnReasonListCompletedEventHandler SupplierReturnReasonListCompleted;
        
        public event SupplierReturnSearchCompletedEventHandler SupplierReturnSearchCompleted;
        
        public event SupplierReturnAdvancedSearchCompletedEventHandler SupplierReturnAdvancedSearchCompleted;
        
        public event SupplierReturnSelectCompletedEventHandler SupplierReturnSelectCompleted;
        
        public event SupplierReturnUpdateCompletedEventHandler SupplierReturnUpdateCompleted;
        
        /// <summary>
        /// Kept apart from SupplierReturnUpdateCompleted above, so a subscriber to one update does
        /// not see completions of the other.
        /// </summary>
        public event SupplierReturnUpdateWithTransactionCompletedEventHandler SupplierReturnUpdateWithTransactionCompleted;
        
        /// <summary>
        /// A separate event from SupplierReturnUpdateWithTransactionCompleted: subscribing to one
        /// does not catch completions of the other.
        /// </summary>
        public event SupplierReturnUpdateWithTransactionByteCompletedEventHandler SupplierReturnUpdateWithTransactionByteCompleted;
        
        public event SupplierReturnDetailProductSearchCompletedEventHandler SupplierReturnDetailProductSearchCompleted;
        
        public event SupplierReturnDetailProductSearchWithStartingIDCompletedEventHandler SupplierReturnDetailProductSearchWithStartingIDCompleted;
        
        public event SupplierReturnDetailProductSearchWithStartingIDWithItemsCompletedEventHandler SupplierReturnDetailProductSearchWithStartingIDWithItemsCompleted;
        
        public event SupplierReturnNotificationsCompletedEventHandler SupplierReturnNotificationsCompleted;
        
        public event SupplierReturnPrintSelectCompletedEventHandler SupplierReturnPrintSelectCompleted;
        
        public event HeadOfficeReturnPrintSelectCompletedEventHandler HeadOfficeReturnPrintSelectCompleted;
        
        public event ReturnReceivedPrintSelectCompletedEventHandler ReturnReceivedPrintSelectCompleted;
        
        public event SupplierDespatchSearchPendingCompletedEventHandler SupplierDespatchSearchPendingCompleted;

        public event SupplierReturnCheckCurrentItemStatusCompletedEventHandler SupplierReturnCheckCurrentItemStatusCompleted;

        public event SupplierReturnExportToExcelCompletedEventHandler SupplierReturnExportToExcelCompleted;
        
        public event RetailLatestVersionCompletedEventHandler RetailLatestVersionCompleted;
        
        /// <summary>
        /// Distinct from RetailLatestVersionCompleted, with its own delegate type, so each version
        /// call needs its own subscription.
        /// </summary>
        public event RetailLatestVersionNewCompletedEventHandler RetailLatestVersionNewCompleted;
        
        public event PreviousPhoneNumberListCompletedEventHandler PreviousPhoneNumberListCompleted;
        
        public event SearchConnectionsByteCompletedEventHandler SearchConnectionsByteCompleted;
        
        public event ProofPendingConnectionSearchForManagerCompletedEventHandler ProofPendingConnectionSearchForManagerCompleted;
    }
}
