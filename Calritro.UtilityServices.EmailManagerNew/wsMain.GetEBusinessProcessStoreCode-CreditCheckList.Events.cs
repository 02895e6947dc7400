#pragma warning disable 1591

namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    using System.Web.Services;
    using System.Diagnostics;
    using System.Web.Services.Protocols;
    using System.Xml.Serialization;
    using System.ComponentModel;



    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <remarks/>
        public event GetEBusinessProcessStoreCodeCompletedEventHandler GetEBusinessProcessStoreCodeCompleted;
        
        /// <remarks/>
        public event EBusinessProcessStoreListCompletedEventHandler EBusinessProcessStoreListCompleted;
        
        /// <remarks/>
        public event EbusinessScheduleTypeListCompletedEventHandler EbusinessScheduleTypeListCompleted;
        
        /// <remarks/>
        public event EbusinessProcessScheduleListCompletedEventHandler EbusinessProcessScheduleListCompleted;
        
        /// <remarks/>
        public event EbusinessProcessScheduleTimeListCompletedEventHandler EbusinessProcessScheduleTimeListCompleted;
        
        /// <remarks/>
        public event SaveEBusinessProcessCompletedEventHandler SaveEBusinessProcessCompleted;
        
        /// <remarks/>
        public event InsuranceSearchCompletedEventHandler InsuranceSearchCompleted;
        
        /// <remarks/>
        public event InsuranceListCompletedEventHandler InsuranceListCompleted;
        
        /// <remarks/>
        public event InsuranceApplicationPrintSelectCompletedEventHandler InsuranceApplicationPrintSelectCompleted;
        
        /// <remarks/>
        public event GetSupplierProductCodeCompletedEventHandler GetSupplierProductCodeCompleted;
        
        /// <remarks/>
        public event InsuranceListForConnectionCompletedEventHandler InsuranceListForConnectionCompleted;
        
        /// <remarks/>
        public event InsuranceGenerateAlternateIDCompletedEventHandler InsuranceGenerateAlternateIDCompleted;
        
        /// <remarks/>
        public event EbusinessProcessStoreActiveListCompletedEventHandler EbusinessProcessStoreActiveListCompleted;
        
        /// <remarks/>
        public event ProofTypeListCompletedEventHandler ProofTypeListCompleted;
        
        /// <remarks/>
        public event ProofListCompletedEventHandler ProofListCompleted;
        
        /// <remarks/>
        public event ProofEntrySaveCompletedEventHandler ProofEntrySaveCompleted;
        
        /// <remarks/>
        public event ProofConnectionSaveCompletedEventHandler ProofConnectionSaveCompleted;
        
        /// <remarks/>
        public event ProofCustomerListCompletedEventHandler ProofCustomerListCompleted;
        
        /// <remarks/>
        public event ProofConnectionListCompletedEventHandler ProofConnectionListCompleted;
        
        /// <remarks/>
        public event ProofNotificationsCompletedEventHandler ProofNotificationsCompleted;
        
        /// <remarks/>
        public event ProofNotificationsDetailsCompletedEventHandler ProofNotificationsDetailsCompleted;
        
        /// <remarks/>
        public event ProofReviewStatusListCompletedEventHandler ProofReviewStatusListCompleted;
        
        /// <remarks/>
        public event ProofQualityListCompletedEventHandler ProofQualityListCompleted;
        
        /// <remarks/>
        public event ProofReviewPendingListCompletedEventHandler ProofReviewPendingListCompleted;
        
        /// <remarks/>
        public event ProofReviewStatusUpdateCompletedEventHandler ProofReviewStatusUpdateCompleted;

        /// <remarks/>
        public event SaveCreditCheckCompletedEventHandler SaveCreditCheckCompleted;

        /// <remarks/>
        public event CreditCheckListCompletedEventHandler CreditCheckListCompleted;
    }
}

#pragma warning restore 1591
