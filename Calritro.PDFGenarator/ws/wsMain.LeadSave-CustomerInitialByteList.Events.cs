#pragma warning disable 1591

namespace Calritro.PDFGenarator.ws {
    using System.Web.Services;
    using System.Diagnostics;
    using System.Web.Services.Protocols;
    using System.ComponentModel;
    using System.Xml.Serialization;

    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {

        /// <summary>
        /// Field-like event: the hidden delegate stays null until the first handler is attached,
        /// and handlers run in the order they were attached.
        /// </summary>
        public event LeadSaveCompletedEventHandler LeadSaveCompleted;

        public event LeadDetailLoadCompletedEventHandler LeadDetailLoadCompleted;

        public event LeadAddressListCompletedEventHandler LeadAddressListCompleted;

        public event LeadDataListCompletedEventHandler LeadDataListCompleted;

        public event LeadContactCommunicationListCompletedEventHandler LeadContactCommunicationListCompleted;

        public event LeadOpportunitySelectCompletedEventHandler LeadOpportunitySelectCompleted;

        public event SearchLeadForDisplayingCompletedEventHandler SearchLeadForDisplayingCompleted;

        public event LeadDeleteAsMarkCompletedEventHandler LeadDeleteAsMarkCompleted;

        public event CustomerAllDataLoadCompletedEventHandler CustomerAllDataLoadCompleted;

        /// <summary>
        /// Each Byte-suffixed event is separate from its plain counterpart, such as
        /// CustomerAllDataLoadCompleted just above. A handler attached to one is never called for
        /// the other's operation.
        /// </summary>
        public event CustomerAllDataLoadByteCompletedEventHandler CustomerAllDataLoadByteCompleted;

        public event LeadAllDataLoadByteCompletedEventHandler LeadAllDataLoadByteCompleted;

        public event CustomerB2BAllLookupDataDataLoadCompletedEventHandler CustomerB2BAllLookupDataDataLoadCompleted;

        public event CustomerB2BAllDataLoadCompletedEventHandler CustomerB2BAllDataLoadCompleted;

        public event CustomerB2BAllDataLoadByteCompletedEventHandler CustomerB2BAllDataLoadByteCompleted;

        public event DealerAllLookupDataDataLoadCompletedEventHandler DealerAllLookupDataDataLoadCompleted;

        public event DealerAllDataLoadCompletedEventHandler DealerAllDataLoadCompleted;

        public event DealerAllDataLoadByteCompletedEventHandler DealerAllDataLoadByteCompleted;

        public event DirectAccessDealerConnectionsCompletedEventHandler DirectAccessDealerConnectionsCompleted;

        public event CheckCustomerTransactionsCompletedEventHandler CheckCustomerTransactionsCompleted;

        public event ContactCommunicationDataUpdateCompletedEventHandler ContactCommunicationDataUpdateCompleted;

        /// <summary>
        /// ContactCommunicationDataUpdatesCompleted differs from
        /// ContactCommunicationDataUpdateCompleted above by one letter only, so check the spelling
        /// when subscribing.
        /// </summary>
        public event ContactCommunicationDataUpdatesCompletedEventHandler ContactCommunicationDataUpdatesCompleted;

        public event CustomerConnectionListCompletedEventHandler CustomerConnectionListCompleted;

        public event GetCustomerLatestContractEndDateCompletedEventHandler GetCustomerLatestContractEndDateCompleted;

        /// <summary>
        /// This is a distinct event from GetCustomerLatestContractEndDateCompleted. Subscribers
        /// must pick the one that matches the operation they start.
        /// </summary>
        public event GetCustomerLatestContractEndDate1CompletedEventHandler GetCustomerLatestContractEndDate1Completed;

        /// <summary>
        /// Attaching a handler after its operation has already completed does not replay the
        /// earlier result.
        /// </summary>
        public event CustomerInitialByteListCompletedEventHandler CustomerInitialByteListCompleted;
    }
}

#pragma warning restore 1591
