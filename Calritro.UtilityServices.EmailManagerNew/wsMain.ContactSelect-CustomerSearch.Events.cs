namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    using System.Web.Services;
    using System.Diagnostics;
    using System.Web.Services.Protocols;
    using System.Xml.Serialization;
    
    
    /// <remarks/>
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        /// <remarks/>
        public event ContactSelectCompletedEventHandler ContactSelectCompleted;
        
        /// <remarks/>
        public event ContactListCompletedEventHandler ContactListCompleted;
        
        /// <remarks/>
        public event ContactSelectAllWithoutPrimaryContactCompletedEventHandler ContactSelectAllWithoutPrimaryContactCompleted;
        
        /// <remarks/>
        public event ContactSelectAllCompletedEventHandler ContactSelectAllCompleted;
        
        /// <remarks/>
        public event ContactUpdateCompletedEventHandler ContactUpdateCompleted;
        
        /// <remarks/>
        public event ContactCommunicationForOwnerCompletedEventHandler ContactCommunicationForOwnerCompleted;
        
        /// <remarks/>
        public event ContactWithMarketingFalgsUpdateCompletedEventHandler ContactWithMarketingFalgsUpdateCompleted;
        
        /// <remarks/>
        public event CommunicationTypeListCompletedEventHandler CommunicationTypeListCompleted;
        
        /// <remarks/>
        public event FileFormatListCompletedEventHandler FileFormatListCompleted;
        
        /// <remarks/>
        public event CustomerCategoryListCompletedEventHandler CustomerCategoryListCompleted;
        
        /// <remarks/>
        public event CustomerCategorySaveCompletedEventHandler CustomerCategorySaveCompleted;
        
        /// <remarks/>
        public event CustomerReportCompletedEventHandler CustomerReportCompleted;
        
        /// <remarks/>
        public event CustomerOutstandingAmountDetailCompletedEventHandler CustomerOutstandingAmountDetailCompleted;
        
        /// <remarks/>
        public event ExistingBankDetailsForCompletedEventHandler ExistingBankDetailsForCompleted;
        
        /// <remarks/>
        public event ListCustomerBankAccountCompletedEventHandler ListCustomerBankAccountCompleted;
        
        /// <remarks/>
        public event CustomerBankAccountSaveCompletedEventHandler CustomerBankAccountSaveCompleted;
        
        /// <remarks/>
        public event CustomerListWithAccountSummaryCompletedEventHandler CustomerListWithAccountSummaryCompleted;
        
        /// <remarks/>
        public event CustomerOpportunitySelectCompletedEventHandler CustomerOpportunitySelectCompleted;
        
        /// <remarks/>
        public event AccountBalanceCompletedEventHandler AccountBalanceCompleted;
        
        /// <remarks/>
        public event CustomerListCompletedEventHandler CustomerListCompleted;
        
        /// <remarks/>
        public event CustomerList1CompletedEventHandler CustomerList1Completed;
        
        /// <remarks/>
        public event CustomerListHeaderOnlyCompletedEventHandler CustomerListHeaderOnlyCompleted;
        
        /// <remarks/>
        public event CustomerSaveCompletedEventHandler CustomerSaveCompleted;
        
        /// <remarks/>
        public event CustomerSavewithTransectionCompletedEventHandler CustomerSavewithTransectionCompleted;
        
        /// <remarks/>
        public event RetailCustomerSaveCompletedEventHandler RetailCustomerSaveCompleted;
        
        /// <remarks/>
        public event RetailCustomerSaveOnceCompletedEventHandler RetailCustomerSaveOnceCompleted;
        
        /// <remarks/>
        public event CustomerSearchCompletedEventHandler CustomerSearchCompleted;
    }
}
