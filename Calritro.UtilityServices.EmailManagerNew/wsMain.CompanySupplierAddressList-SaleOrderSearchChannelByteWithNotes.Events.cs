/*
 * Declares public events on the wsMain SOAP client proxy, one per named operation, each typed by
 * its own completion delegate. Callers attach handlers with += and detach them with -=. A handler
 * added after an event has fired misses that notification. Each is a field-like event, so it holds
 * null until the first handler is added, and any code raising it must check for null first.
 * Because wsMain is partial, these members join the rest of the class and belong to the same
 * instance.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <summary>
        /// Handlers run one after another in the order they were added; if one throws, the handlers
        /// after it do not run for that raise.
        /// </summary>
        public event CompanySupplierAddressListCompletedEventHandler CompanySupplierAddressListCompleted;
        
        public event CompanyCustomerAddressListCompletedEventHandler CompanyCustomerAddressListCompleted;
        
        public event CompanySupplierSaveCompletedEventHandler CompanySupplierSaveCompleted;
        
        public event CompanyCustomerListCompletedEventHandler CompanyCustomerListCompleted;
        
        public event CompanyCustomerSaveCompletedEventHandler CompanyCustomerSaveCompleted;
        
        public event CompanySupplierTypesListCompletedEventHandler CompanySupplierTypesListCompleted;
        
        public event CompanySupplierTypesSaveCompletedEventHandler CompanySupplierTypesSaveCompleted;
        
        public event SystemSettingListCompletedEventHandler SystemSettingListCompleted;
        
        public event SystemSettingListWithEmployeeListCompletedEventHandler SystemSettingListWithEmployeeListCompleted;
        
        public event SystemSettingUpdateCompletedEventHandler SystemSettingUpdateCompleted;
        
        public event CustomerMandatoryFieldListCompletedEventHandler CustomerMandatoryFieldListCompleted;
        
        public event SaleOrderSearchForCustomerWithNoteCompletedEventHandler SaleOrderSearchForCustomerWithNoteCompleted;
        
        public event SaleOrderSearchForCustomerWithNotesCompletedEventHandler SaleOrderSearchForCustomerWithNotesCompleted;
        
        /// <summary>
        /// This is a separate event from SaleOrderSearchForCustomerWithNoteCompleted and has its
        /// own delegate type, so a handler attached to one is never called for the other.
        /// </summary>
        public event SaleOrderSearchForCustomerWithNote1CompletedEventHandler SaleOrderSearchForCustomerWithNote1Completed;
        
        public event SaleOrderSearchForCustomerWithNotes1CompletedEventHandler SaleOrderSearchForCustomerWithNotes1Completed;
        
        public event SaleOrderSearchForCustomerWithNotewithInvoiceDtlFlagCompletedEventHandler SaleOrderSearchForCustomerWithNotewithInvoiceDtlFlagCompleted;
        
        public event SaleOrderSearchForCustomerWithNotewithInvoiceDtlFlag1CompletedEventHandler SaleOrderSearchForCustomerWithNotewithInvoiceDtlFlag1Completed;
        
        public event SaleOrderSearchChannelByteforSaleFulFillmentWithNoteCompletedEventHandler SaleOrderSearchChannelByteforSaleFulFillmentWithNoteCompleted;
        
        public event SaleOrderSearchChannelByteforSaleFulFillmentWithNotesCompletedEventHandler SaleOrderSearchChannelByteforSaleFulFillmentWithNotesCompleted;
        
        public event SaleOrderSearchForChannelReturnableOnlyWithNoteCompletedEventHandler SaleOrderSearchForChannelReturnableOnlyWithNoteCompleted;
        
        public event SaleOrderSearchForChannelReturnableOnlyWithNotesCompletedEventHandler SaleOrderSearchForChannelReturnableOnlyWithNotesCompleted;
        
        public event SaleOrderSearchChannelByteWithNoteCompletedEventHandler SaleOrderSearchChannelByteWithNoteCompleted;
        
        /// <summary>
        /// This is the plural counterpart of the event above. The two are distinct members, so
        /// subscribing to one does not subscribe to the other.
        /// </summary>
        public event SaleOrderSearchChannelByteWithNotesCompletedEventHandler SaleOrderSearchChannelByteWithNotesCompleted;
    }
}
