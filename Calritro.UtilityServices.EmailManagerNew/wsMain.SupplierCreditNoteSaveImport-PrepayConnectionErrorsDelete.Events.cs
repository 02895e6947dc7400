#pragma warning disable 1591

namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    /// <remarks/>
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <remarks/>
        public event SupplierCreditNoteSaveImportCompletedEventHandler SupplierCreditNoteSaveImportCompleted;
        
        /// <remarks/>
        public event SupplierCreditNoteReferenceValidationCompletedEventHandler SupplierCreditNoteReferenceValidationCompleted;
        
        /// <remarks/>
        public event SupplierCreditNotePrintSelectCompletedEventHandler SupplierCreditNotePrintSelectCompleted;
        
        /// <remarks/>
        public event MessageComposeSelect_SecureCompletedEventHandler MessageComposeSelect_SecureCompleted;
        
        /// <remarks/>
        public event MessageSearchSelectCompletedEventHandler MessageSearchSelectCompleted;
        
        /// <remarks/>
        public event MessageReadSelectCompletedEventHandler MessageReadSelectCompleted;
        
        /// <remarks/>
        public event MessageComposeUpdateCompletedEventHandler MessageComposeUpdateCompleted;
        
        /// <remarks/>
        public event MessageSearchUpdateCompletedEventHandler MessageSearchUpdateCompleted;
        
        /// <remarks/>
        public event DealerReturnSelectCompletedEventHandler DealerReturnSelectCompleted;
        
        /// <remarks/>
        public event DealerReturnReceivedItemListCompletedEventHandler DealerReturnReceivedItemListCompleted;
        
        /// <remarks/>
        public event DealerReturnListForManagerByteCompletedEventHandler DealerReturnListForManagerByteCompleted;
        
        /// <remarks/>
        public event DealerReturnListForManagerCompletedEventHandler DealerReturnListForManagerCompleted;
        
        /// <remarks/>
        public event DealerReturnCompleteCompletedEventHandler DealerReturnCompleteCompleted;
        
        /// <remarks/>
        public event DealerReturnUpdateStatusCompletedEventHandler DealerReturnUpdateStatusCompleted;
        
        /// <remarks/>
        public event DealerConnectionReturnDetailCompletedEventHandler DealerConnectionReturnDetailCompleted;
        
        /// <remarks/>
        public event DealerConnectionReturnSaveCompletedEventHandler DealerConnectionReturnSaveCompleted;
        
        /// <remarks/>
        public event PriceProtectionLookupListCompletedEventHandler PriceProtectionLookupListCompleted;
        
        /// <remarks/>
        public event PriceProtectionReportCompletedEventHandler PriceProtectionReportCompleted;
        
        /// <remarks/>
        public event ListDealerReturnItemsCompletedEventHandler ListDealerReturnItemsCompleted;
        
        /// <remarks/>
        public event DealerConnetionsErrorUpdateCompletedEventHandler DealerConnetionsErrorUpdateCompleted;
        
        /// <remarks/>
        public event UpdateConnectionDirectCompletedEventHandler UpdateConnectionDirectCompleted;
        
        /// <remarks/>
        public event UpdateConnectionCompletedEventHandler UpdateConnectionCompleted;
        
        /// <remarks/>
        public event ProductByTrackableListCompletedEventHandler ProductByTrackableListCompleted;
        
        /// <remarks/>
        public event PrepayConnectionImportServiceCompletedEventHandler PrepayConnectionImportServiceCompleted;
        
        /// <remarks/>
        public event PrepayConnectionUpdateCompletedEventHandler PrepayConnectionUpdateCompleted;
        
        /// <remarks/>
        public event PrepayConnectionErrorsDeleteCompletedEventHandler PrepayConnectionErrorsDeleteCompleted;
    }
}

#pragma warning restore 1591
