namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    using System;
    using System.Web.Services;
    using System.Diagnostics;
    using System.Web.Services.Protocols;
    using System.Xml.Serialization;
    using System.ComponentModel;
    using Calritro.APP.Utility;
    
    
    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Web.Services.WebServiceBindingAttribute(Name="wsMainSoap", Namespace="http://tempuri.org/calritroservices/wsMain")]
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        private LeadDataListCompletedEventHandler LeadDataListCompletedEvent;
        
        private LeadContactCommunicationListCompletedEventHandler LeadContactCommunicationListCompletedEvent;
        
        private LeadOpportunitySelectCompletedEventHandler LeadOpportunitySelectCompletedEvent;
        
        private SearchLeadForDisplayingCompletedEventHandler SearchLeadForDisplayingCompletedEvent;
        
        private LeadDeleteAsMarkCompletedEventHandler LeadDeleteAsMarkCompletedEvent;
        
        private CustomerAllDataLoadCompletedEventHandler CustomerAllDataLoadCompletedEvent;
        
        private CustomerAllDataLoadByteCompletedEventHandler CustomerAllDataLoadByteCompletedEvent;
        
        private LeadAllDataLoadByteCompletedEventHandler LeadAllDataLoadByteCompletedEvent;
        
        private CustomerB2BAllLookupDataDataLoadCompletedEventHandler CustomerB2BAllLookupDataDataLoadCompletedEvent;
        
        private CustomerB2BAllDataLoadCompletedEventHandler CustomerB2BAllDataLoadCompletedEvent;
        
        private CustomerB2BAllDataLoadByteCompletedEventHandler CustomerB2BAllDataLoadByteCompletedEvent;
        
        private DealerAllLookupDataDataLoadCompletedEventHandler DealerAllLookupDataDataLoadCompletedEvent;
        
        private DealerAllDataLoadCompletedEventHandler DealerAllDataLoadCompletedEvent;
        
        private DealerAllDataLoadByteCompletedEventHandler DealerAllDataLoadByteCompletedEvent;
        
        private DirectAccessDealerConnectionsCompletedEventHandler DirectAccessDealerConnectionsCompletedEvent;
        
        private CheckCustomerTransactionsCompletedEventHandler CheckCustomerTransactionsCompletedEvent;
        
        private ContactCommunicationDataUpdateCompletedEventHandler ContactCommunicationDataUpdateCompletedEvent;
        
        private ContactCommunicationDataUpdatesCompletedEventHandler ContactCommunicationDataUpdatesCompletedEvent;
        
        private CustomerConnectionListCompletedEventHandler CustomerConnectionListCompletedEvent;
        
        private GetCustomerLatestContractEndDateCompletedEventHandler GetCustomerLatestContractEndDateCompletedEvent;
        
        private GetCustomerLatestContractEndDate1CompletedEventHandler GetCustomerLatestContractEndDate1CompletedEvent;
        
        private CustomerInitialByteListCompletedEventHandler CustomerInitialByteListCompletedEvent;
        
        private ConnectionDefinitionSearchCompletedEventHandler ConnectionDefinitionSearchCompletedEvent;
        
        private ListConnectionDefinitionForServiceProviderCompletedEventHandler ListConnectionDefinitionForServiceProviderCompletedEvent;
        
        private ListConnectionDefinitionForSychronisingIDCompletedEventHandler ListConnectionDefinitionForSychronisingIDCompletedEvent;
        
        /// <remarks/>
        public event LeadDataListCompletedEventHandler LeadDataListCompleted {
            add {
                LeadDataListCompletedEventHandler handler2;
                LeadDataListCompletedEventHandler handler = this.LeadDataListCompletedEvent;
                do {
                    handler2 = handler;
                    LeadDataListCompletedEventHandler handler3 = ((LeadDataListCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.LeadDataListCompletedEvent, handler3, handler2);
                }
                while ((object.ReferenceEquals(handler, handler2) == false));
            }
            remove {
                LeadDataListCompletedEventHandler handler2;
                LeadDataListCompletedEventHandler handler = this.LeadDataListCompletedEvent;
                do {
                    handler2 = handler;
                    LeadDataListCompletedEventHandler handler3 = ((LeadDataListCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.LeadDataListCompletedEvent, handler3, handler2);
                }
                while ((object.ReferenceEquals(handler, handler2) == false));
            }
        }
        
        /// <remarks/>
        public event LeadContactCommunicationListCompletedEventHandler LeadContactCommunicationListCompleted {
            add {
                LeadContactCommunicationListCompletedEventHandler handler2;
                LeadContactCommunicationListCompletedEventHandler handler = this.LeadContactCommunicationListCompletedEvent;
                do {
                    handler2 = handler;
                    LeadContactCommunicationListCompletedEventHandler handler3 = ((LeadContactCommunicationListCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.LeadContactCommunicationListCompletedEvent, handler3, handler2);
                }
                while ((object.ReferenceEquals(handler, handler2) == false));
            }
            remove {
                LeadContactCommunicationListCompletedEventHandler handler2;
                LeadContactCommunicationListCompletedEventHandler handler = this.LeadContactCommunicationListCompletedEvent;
                do {
                    handler2 = handler;
                    LeadContactCommunicationListCompletedEventHandler handler3 = ((LeadContactCommunicationListCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.LeadContactCommunicationListCompletedEvent, handler3, handler2);
                }
                while ((object.ReferenceEquals(handler, handler2) == false));
            }
        }
        
        /// <remarks/>
        public event LeadOpportunitySelectCompletedEventHandler LeadOpportunitySelectCompleted {
            add {
                LeadOpportunitySelectCompletedEventHandler handler2;
                LeadOpportunitySelectCompletedEventHandler handler = this.LeadOpportunitySelectCompletedEvent;
                do {
                    handler2 = handler;
                    LeadOpportunitySelectCompletedEventHandler handler3 = ((LeadOpportunitySelectCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.LeadOpportunitySelectCompletedEvent, handler3, handler2);
                }
                while ((object.ReferenceEquals(handler, handler2) == false));
            }
            remove {
                LeadOpportunitySelectCompletedEventHandler handler2;
                LeadOpportunitySelectCompletedEventHandler handler = this.LeadOpportunitySelectCompletedEvent;
                do {
                    handler2 = handler;
                    LeadOpportunitySelectCompletedEventHandler handler3 = ((LeadOpportunitySelectCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.LeadOpportunitySelectCompletedEvent, handler3, handler2);
                }
                while ((object.ReferenceEquals(handler, handler2) == false));
            }
        }
        
        /// <remarks/>
        public event SearchLeadForDisplayingCompletedEventHandler SearchLeadForDisplayingCompleted {
            add {
                SearchLeadForDisplayingCompletedEventHandler handler2;
                SearchLeadForDisplayingCompletedEventHandler handler = this.SearchLeadForDisplayingCompletedEvent;
                do {
                    handler2 = handler;
                    SearchLeadForDisplayingCompletedEventHandler handler3 = ((SearchLeadForDisplayingCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.SearchLeadForDisplayingCompletedEvent, handler3, handler2);
                }
                while ((object.ReferenceEquals(handler, handler2) == false));
            }
            remove {
                SearchLeadForDisplayingCompletedEventHandler handler2;
                SearchLeadForDisplayingCompletedEventHandler handler = this.SearchLeadForDisplayingCompletedEvent;
                do {
                    handler2 = handler;
                    SearchLeadForDisplayingCompletedEventHandler handler3 = ((SearchLeadForDisplayingCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.SearchLeadForDisplayingCompletedEvent, handler3, handler2);
                }
                while ((object.ReferenceEquals(handler, handler2) == false));
            }
        }
        
        /// <remarks/>
        public event LeadDeleteAsMarkCompletedEventHandler LeadDeleteAsMarkCompleted {
            add {
                LeadDeleteAsMarkCompletedEventHandler handler2;
                LeadDeleteAsMarkCompletedEventHandler handler = this.LeadDeleteAsMarkCompletedEvent;
                do {
                    handler2 = handler;
                    LeadDeleteAsMarkCompletedEventHandler handler3 = ((LeadDeleteAsMarkCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.LeadDeleteAsMarkCompletedEvent, handler3, handler2);
                }
                while ((object.ReferenceEquals(handler, handler2) == false));
            }
            remove {
                LeadDeleteAsMarkCompletedEventHandler handler2;
                LeadDeleteAsMarkCompletedEventHandler handler = this.LeadDeleteAsMarkCompletedEvent;
                do {
                    handler2 = handler;
                    LeadDeleteAsMarkCompletedEventHandler handler3 = ((LeadDeleteAsMarkCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.LeadDeleteAsMarkCompletedEvent, handler3, handler2);
                }
                while ((object.ReferenceEquals(handler, handler2) == false));
            }
        }
        
        /// <remarks/>
        public event CustomerAllDataLoadCompletedEventHandler CustomerAllDataLoadCompleted {
            add {
                CustomerAllDataLoadCompletedEventHandler handler2;
                CustomerAllDataLoadCompletedEventHandler handler = this.CustomerAllDataLoadCompletedEvent;
                do {
                    handler2 = handler;
                    CustomerAllDataLoadCompletedEventHandler handler3 = ((CustomerAllDataLoadCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.CustomerAllDataLoadCompletedEvent, handler3, handler2);
                }
                while ((object.ReferenceEquals(handler, handler2) == false));
            }
            remove {
                CustomerAllDataLoadCompletedEventHandler handler2;
                CustomerAllDataLoadCompletedEventHandler handler = this.CustomerAllDataLoadCompletedEvent;
                do {
                    handler2 = handler;
                    CustomerAllDataLoadCompletedEventHandler handler3 = ((CustomerAllDataLoadCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.CustomerAllDataLoadCompletedEvent, handler3, handler2);
                }
                while ((object.ReferenceEquals(handler, handler2) == false));
            }
        }
        
        /// <remarks/>
        public event CustomerAllDataLoadByteCompletedEventHandler CustomerAllDataLoadByteCompleted {
            add {
                CustomerAllDataLoadByteCompletedEventHandler handler2;
                CustomerAllDataLoadByteCompletedEventHandler handler = this.CustomerAllDataLoadByteCompletedEvent;
                do {
                    handler2 = handler;
                    CustomerAllDataLoadByteCompletedEventHandler handler3 = ((CustomerAllDataLoadByteCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.CustomerAllDataLoadByteCompletedEvent, handler3, handler2);
                }
                while ((object.ReferenceEquals(handler, handler2) == false));
            }
            remove {
                CustomerAllDataLoadByteCompletedEventHandler handler2;
                CustomerAllDataLoadByteCompletedEventHandler handler = this.CustomerAllDataLoadByteCompletedEvent;
                do {
                    handler2 = handler;
                    CustomerAllDataLoadByteCompletedEventHandler handler3 = ((CustomerAllDataLoadByteCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.CustomerAllDataLoadByteCompletedEvent, handler3, handler2);
                }
                while ((object.ReferenceEquals(handler, handler2) == false));
            }
        }
        
        /// <remarks/>
        public event LeadAllDataLoadByteCompletedEventHandler LeadAllDataLoadByteCompleted {
            add {
                LeadAllDataLoadByteCompletedEventHandler handler2;
                LeadAllDataLoadByteCompletedEventHandler handler = this.LeadAllDataLoadByteCompletedEvent;
                do {
                    handler2 = handler;
                    LeadAllDataLoadByteCompletedEventHandler handler3 = ((LeadAllDataLoadByteCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.LeadAllDataLoadByteCompletedEvent, handler3, handler2);
                }
                while ((object.ReferenceEquals(handler, handler2) == false));
            }
            remove {
                LeadAllDataLoadByteCompletedEventHandler handler2;
                LeadAllDataLoadByteCompletedEventHandler handler = this.LeadAllDataLoadByteCompletedEvent;
                do {
                    handler2 = handler;
                    LeadAllDataLoadByteCompletedEventHandler handler3 = ((LeadAllDataLoadByteCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.LeadAllDataLoadByteCompletedEvent, handler3, handler2);
                }
                while ((object.ReferenceEquals(handler, handler2) == false));
            }
        }
        
        /// <remarks/>
        public event CustomerB2BAllLookupDataDataLoadCompletedEventHandler CustomerB2BAllLookupDataDataLoadCompleted {
            add {
                CustomerB2BAllLookupDataDataLoadCompletedEventHandler handler2;
                CustomerB2BAllLookupDataDataLoadCompletedEventHandler handler = this.CustomerB2BAllLookupDataDataLoadCompletedEvent;
                do {
                    handler2 = handler;
                    CustomerB2BAllLookupDataDataLoadCompletedEventHandler handler3 = ((CustomerB2BAllLookupDataDataLoadCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.CustomerB2BAllLookupDataDataLoadCompletedEvent, handler3, handler2);
                }
                while ((object.ReferenceEquals(handler, handler2) == false));
            }
            remove {
                CustomerB2BAllLookupDataDataLoadCompletedEventHandler handler2;
                CustomerB2BAllLookupDataDataLoadCompletedEventHandler handler = this.CustomerB2BAllLookupDataDataLoadCompletedEvent;
                do {
                    handler2 = handler;
                    CustomerB2BAllLookupDataDataLoadCompletedEventHandler handler3 = ((CustomerB2BAllLookupDataDataLoadCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.CustomerB2BAllLookupDataDataLoadCompletedEvent, handler3, handler2);
                }
                while ((object.ReferenceEquals(handler, handler2) == false));
            }
        }
        
        /// <remarks/>
        public event CustomerB2BAllDataLoadCompletedEventHandler CustomerB2BAllDataLoadCompleted {
            add {
                CustomerB2BAllDataLoadCompletedEventHandler handler2;
                CustomerB2BAllDataLoadCompletedEventHandler handler = this.CustomerB2BAllDataLoadCompletedEvent;
                do {
                    handler2 = handler;
                    CustomerB2BAllDataLoadCompletedEventHandler handler3 = ((CustomerB2BAllDataLoadCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.CustomerB2BAllDataLoadCompletedEvent, handler3, handler2);
                }
                while ((object.ReferenceEquals(handler, handler2) == false));
            }
            remove {
                CustomerB2BAllDataLoadCompletedEventHandler handler2;
                CustomerB2BAllDataLoadCompletedEventHandler handler = this.CustomerB2BAllDataLoadCompletedEvent;
                do {
                    handler2 = handler;
                    CustomerB2BAllDataLoadCompletedEventHandler handler3 = ((CustomerB2BAllDataLoadCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.CustomerB2BAllDataLoadCompletedEvent, handler3, handler2);
                }
                while ((object.ReferenceEquals(handler, handler2) == false));
            }
        }
        
        /// <remarks/>
        public event CustomerB2BAllDataLoadByteCompletedEventHandler CustomerB2BAllDataLoadByteCompleted {
            add {
                CustomerB2BAllDataLoadByteCompletedEventHandler handler2;
                CustomerB2BAllDataLoadByteCompletedEventHandler handler = this.CustomerB2BAllDataLoadByteCompletedEvent;
                do {
                    handler2 = handler;
                    CustomerB2BAllDataLoadByteCompletedEventHandler handler3 = ((CustomerB2BAllDataLoadByteCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.CustomerB2BAllDataLoadByteCompletedEvent, handler3, handler2);
                }
                while ((object.ReferenceEquals(handler, handler2) == false));
            }
            remove {
                CustomerB2BAllDataLoadByteCompletedEventHandler handler2;
                CustomerB2BAllDataLoadByteCompletedEventHandler handler = this.CustomerB2BAllDataLoadByteCompletedEvent;
                do {
                    handler2 = handler;
                    CustomerB2BAllDataLoadByteCompletedEventHandler handler3 = ((CustomerB2BAllDataLoadByteCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.CustomerB2BAllDataLoadByteCompletedEvent, handler3, handler2);
                }
                while ((object.ReferenceEquals(handler, handler2) == false));
            }
        }
        
        /// <remarks/>
        public event DealerAllLookupDataDataLoadCompletedEventHandler DealerAllLookupDataDataLoadCompleted {
            add {
                DealerAllLookupDataDataLoadCompletedEventHandler handler2;
                DealerAllLookupDataDataLoadCompletedEventHandler handler = this.DealerAllLookupDataDataLoadCompletedEvent;
                do {
                    handler2 = handler;
                    DealerAllLookupDataDataLoadCompletedEventHandler handler3 = ((DealerAllLookupDataDataLoadCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.DealerAllLookupDataDataLoadCompletedEvent, handler3, handler2);
                }
                while ((object.ReferenceEquals(handler, handler2) == false));
            }
            remove {
                DealerAllLookupDataDataLoadCompletedEventHandler handler2;
                DealerAllLookupDataDataLoadCompletedEventHandler handler = this.DealerAllLookupDataDataLoadCompletedEvent;
                do {
                    handler2 = handler;
                    DealerAllLookupDataDataLoadCompletedEventHandler handler3 = ((DealerAllLookupDataDataLoadCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.DealerAllLookupDataDataLoadCompletedEvent, handler3, handler2);
                }
                while ((object.ReferenceEquals(handler, handler2) == false));
            }
        }
        
        /// <remarks/>
        public event DealerAllDataLoadCompletedEventHandler DealerAllDataLoadCompleted {
            add {
                DealerAllDataLoadCompletedEventHandler handler2;
                DealerAllDataLoadCompletedEventHandler handler = this.DealerAllDataLoadCompletedEvent;
                do {
                    handler2 = handler;
                    DealerAllDataLoadCompletedEventHandler handler3 = ((DealerAllDataLoadCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.DealerAllDataLoadCompletedEvent, handler3, handler2);
                }
                while ((object.ReferenceEquals(handler, handler2) == false));
            }
            remove {
                DealerAllDataLoadCompletedEventHandler handler2;
                DealerAllDataLoadCompletedEventHandler handler = this.DealerAllDataLoadCompletedEvent;
                do {
                    handler2 = handler;
                    DealerAllDataLoadCompletedEventHandler handler3 = ((DealerAllDataLoadCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.DealerAllDataLoadCompletedEvent, handler3, handler2);
                }
                while ((object.ReferenceEquals(handler, handler2) == false));
            }
        }
        
        /// <remarks/>
        public event DealerAllDataLoadByteCompletedEventHandler DealerAllDataLoadByteCompleted {
            add {
                DealerAllDataLoadByteCompletedEventHandler handler2;
                DealerAllDataLoadByteCompletedEventHandler handler = this.DealerAllDataLoadByteCompletedEvent;
                do {
                    handler2 = handler;
                    DealerAllDataLoadByteCompletedEventHandler handler3 = ((DealerAllDataLoadByteCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.DealerAllDataLoadByteCompletedEvent, handler3, handler2);
                }
                while ((object.ReferenceEquals(handler, handler2) == false));
            }
            remove {
                DealerAllDataLoadByteCompletedEventHandler handler2;
                DealerAllDataLoadByteCompletedEventHandler handler = this.DealerAllDataLoadByteCompletedEvent;
                do {
                    handler2 = handler;
                    DealerAllDataLoadByteCompletedEventHandler handler3 = ((DealerAllDataLoadByteCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.DealerAllDataLoadByteCompletedEvent, handler3, handler2);
                }
                while ((object.ReferenceEquals(handler, handler2) == false));
            }
        }
        
        /// <remarks/>
        public event DirectAccessDealerConnectionsCompletedEventHandler DirectAccessDealerConnectionsCompleted {
            add {
                DirectAccessDealerConnectionsCompletedEventHandler handler2;
                DirectAccessDealerConnectionsCompletedEventHandler handler = this.DirectAccessDealerConnectionsCompletedEvent;
                do {
                    handler2 = handler;
                    DirectAccessDealerConnectionsCompletedEventHandler handler3 = ((DirectAccessDealerConnectionsCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.DirectAccessDealerConnectionsCompletedEvent, handler3, handler2);
                }
                while ((object.ReferenceEquals(handler, handler2) == false));
            }
            remove {
                DirectAccessDealerConnectionsCompletedEventHandler handler2;
                DirectAccessDealerConnectionsCompletedEventHandler handler = this.DirectAccessDealerConnectionsCompletedEvent;
                do {
                    handler2 = handler;
                    DirectAccessDealerConnectionsCompletedEventHandler handler3 = ((DirectAccessDealerConnectionsCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.DirectAccessDealerConnectionsCompletedEvent, handler3, handler2);
                }
                while ((object.ReferenceEquals(handler, handler2) == false));
            }
        }
        
        /// <remarks/>
        public event CheckCustomerTransactionsCompletedEventHandler CheckCustomerTransactionsCompleted {
            add {
                CheckCustomerTransactionsCompletedEventHandler handler2;
                CheckCustomerTransactionsCompletedEventHandler handler = this.CheckCustomerTransactionsCompletedEvent;
                do {
                    handler2 = handler;
                    CheckCustomerTransactionsCompletedEventHandler handler3 = ((CheckCustomerTransactionsCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.CheckCustomerTransactionsCompletedEvent, handler3, handler2);
                }
                while ((object.ReferenceEquals(handler, handler2) == false));
            }
            remove {
                CheckCustomerTransactionsCompletedEventHandler handler2;
                CheckCustomerTransactionsCompletedEventHandler handler = this.CheckCustomerTransactionsCompletedEvent;
                do {
                    handler2 = handler;
                    CheckCustomerTransactionsCompletedEventHandler handler3 = ((CheckCustomerTransactionsCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.CheckCustomerTransactionsCompletedEvent, handler3, handler2);
                }
                while ((object.ReferenceEquals(handler, handler2) == false));
            }
        }
        
        /// <remarks/>
        public event ContactCommunicationDataUpdateCompletedEventHandler ContactCommunicationDataUpdateCompleted {
            add {
                ContactCommunicationDataUpdateCompletedEventHandler handler2;
                ContactCommunicationDataUpdateCompletedEventHandler handler = this.ContactCommunicationDataUpdateCompletedEvent;
                do {
                    handler2 = handler;
                    ContactCommunicationDataUpdateCompletedEventHandler handler3 = ((ContactCommunicationDataUpdateCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.ContactCommunicationDataUpdateCompletedEvent, handler3, handler2);
                }
                while ((object.ReferenceEquals(handler, handler2) == false));
            }
            remove {
                ContactCommunicationDataUpdateCompletedEventHandler handler2;
                ContactCommunicationDataUpdateCompletedEventHandler handler = this.ContactCommunicationDataUpdateCompletedEvent;
                do {
                    handler2 = handler;
                    ContactCommunicationDataUpdateCompletedEventHandler handler3 = ((ContactCommunicationDataUpdateCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.ContactCommunicationDataUpdateCompletedEvent, handler3, handler2);
                }
                while ((object.ReferenceEquals(handler, handler2) == false));
            }
        }
        
        /// <remarks/>
        public event ContactCommunicationDataUpdatesCompletedEventHandler ContactCommunicationDataUpdatesCompleted {
            add {
                ContactCommunicationDataUpdatesCompletedEventHandler handler2;
                ContactCommunicationDataUpdatesCompletedEventHandler handler = this.ContactCommunicationDataUpdatesCompletedEvent;
                do {
                    handler2 = handler;
                    ContactCommunicationDataUpdatesCompletedEventHandler handler3 = ((ContactCommunicationDataUpdatesCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.ContactCommunicationDataUpdatesCompletedEvent, handler3, handler2);
                }
                while ((object.ReferenceEquals(handler, handler2) == false));
            }
            remove {
                ContactCommunicationDataUpdatesCompletedEventHandler handler2;
                ContactCommunicationDataUpdatesCompletedEventHandler handler = this.ContactCommunicationDataUpdatesCompletedEvent;
                do {
                    handler2 = handler;
                    ContactCommunicationDataUpdatesCompletedEventHandler handler3 = ((ContactCommunicationDataUpdatesCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.ContactCommunicationDataUpdatesCompletedEvent, handler3, handler2);
                }
                while ((object.ReferenceEquals(handler, handler2) == false));
            }
        }
        
        /// <remarks/>
        public event CustomerConnectionListCompletedEventHandler CustomerConnectionListCompleted {
            add {
                CustomerConnectionListCompletedEventHandler handler2;
                CustomerConnectionListCompletedEventHandler handler = this.CustomerConnectionListCompletedEvent;
                do {
                    handler2 = handler;
                    CustomerConnectionListCompletedEventHandler handler3 = ((CustomerConnectionListCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.CustomerConnectionListCompletedEvent, handler3, handler2);
                }
                while ((object.ReferenceEquals(handler, handler2) == false));
            }
            remove {
                CustomerConnectionListCompletedEventHandler handler2;
                CustomerConnectionListCompletedEventHandler handler = this.CustomerConnectionListCompletedEvent;
                do {
                    handler2 = handler;
                    CustomerConnectionListCompletedEventHandler handler3 = ((CustomerConnectionListCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.CustomerConnectionListCompletedEvent, handler3, handler2);
                }
                while ((object.ReferenceEquals(handler, handler2) == false));
            }
        }
        
        /// <remarks/>
        public event GetCustomerLatestContractEndDateCompletedEventHandler GetCustomerLatestContractEndDateCompleted {
            add {
                GetCustomerLatestContractEndDateCompletedEventHandler handler2;
                GetCustomerLatestContractEndDateCompletedEventHandler handler = this.GetCustomerLatestContractEndDateCompletedEvent;
                do {
                    handler2 = handler;
                    GetCustomerLatestContractEndDateCompletedEventHandler handler3 = ((GetCustomerLatestContractEndDateCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.GetCustomerLatestContractEndDateCompletedEvent, handler3, handler2);
                }
                while ((object.ReferenceEquals(handler, handler2) == false));
            }
            remove {
                GetCustomerLatestContractEndDateCompletedEventHandler handler2;
                GetCustomerLatestContractEndDateCompletedEventHandler handler = this.GetCustomerLatestContractEndDateCompletedEvent;
                do {
                    handler2 = handler;
                    GetCustomerLatestContractEndDateCompletedEventHandler handler3 = ((GetCustomerLatestContractEndDateCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.GetCustomerLatestContractEndDateCompletedEvent, handler3, handler2);
                }
                while ((object.ReferenceEquals(handler, handler2) == false));
            }
        }
        
        /// <remarks/>
        public event GetCustomerLatestContractEndDate1CompletedEventHandler GetCustomerLatestContractEndDate1Completed {
            add {
                GetCustomerLatestContractEndDate1CompletedEventHandler handler2;
                GetCustomerLatestContractEndDate1CompletedEventHandler handler = this.GetCustomerLatestContractEndDate1CompletedEvent;
                do {
                    handler2 = handler;
                    GetCustomerLatestContractEndDate1CompletedEventHandler handler3 = ((GetCustomerLatestContractEndDate1CompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.GetCustomerLatestContractEndDate1CompletedEvent, handler3, handler2);
                }
                while ((object.ReferenceEquals(handler, handler2) == false));
            }
            remove {
                GetCustomerLatestContractEndDate1CompletedEventHandler handler2;
                GetCustomerLatestContractEndDate1CompletedEventHandler handler = this.GetCustomerLatestContractEndDate1CompletedEvent;
                do {
                    handler2 = handler;
                    GetCustomerLatestContractEndDate1CompletedEventHandler handler3 = ((GetCustomerLatestContractEndDate1CompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.GetCustomerLatestContractEndDate1CompletedEvent, handler3, handler2);
                }
                while ((object.ReferenceEquals(handler, handler2) == false));
            }
        }
        
        /// <remarks/>
        public event CustomerInitialByteListCompletedEventHandler CustomerInitialByteListCompleted {
            add {
                CustomerInitialByteListCompletedEventHandler handler2;
                CustomerInitialByteListCompletedEventHandler handler = this.CustomerInitialByteListCompletedEvent;
                do {
                    handler2 = handler;
                    CustomerInitialByteListCompletedEventHandler handler3 = ((CustomerInitialByteListCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.CustomerInitialByteListCompletedEvent, handler3, handler2);
                }
                while ((object.ReferenceEquals(handler, handler2) == false));
            }
            remove {
                CustomerInitialByteListCompletedEventHandler handler2;
                CustomerInitialByteListCompletedEventHandler handler = this.CustomerInitialByteListCompletedEvent;
                do {
                    handler2 = handler;
                    CustomerInitialByteListCompletedEventHandler handler3 = ((CustomerInitialByteListCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.CustomerInitialByteListCompletedEvent, handler3, handler2);
                }
                while ((object.ReferenceEquals(handler, handler2) == false));
            }
        }
        
        /// <remarks/>
        public event ConnectionDefinitionSearchCompletedEventHandler ConnectionDefinitionSearchCompleted {
            add {
                ConnectionDefinitionSearchCompletedEventHandler handler2;
                ConnectionDefinitionSearchCompletedEventHandler handler = this.ConnectionDefinitionSearchCompletedEvent;
                do {
                    handler2 = handler;
                    ConnectionDefinitionSearchCompletedEventHandler handler3 = ((ConnectionDefinitionSearchCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.ConnectionDefinitionSearchCompletedEvent, handler3, handler2);
                }
                while ((object.ReferenceEquals(handler, handler2) == false));
            }
            remove {
                ConnectionDefinitionSearchCompletedEventHandler handler2;
                ConnectionDefinitionSearchCompletedEventHandler handler = this.ConnectionDefinitionSearchCompletedEvent;
                do {
                    handler2 = handler;
                    ConnectionDefinitionSearchCompletedEventHandler handler3 = ((ConnectionDefinitionSearchCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.ConnectionDefinitionSearchCompletedEvent, handler3, handler2);
                }
                while ((object.ReferenceEquals(handler, handler2) == false));
            }
        }
        
        /// <remarks/>
        public event ListConnectionDefinitionForServiceProviderCompletedEventHandler ListConnectionDefinitionForServiceProviderCompleted {
            add {
                ListConnectionDefinitionForServiceProviderCompletedEventHandler handler2;
                ListConnectionDefinitionForServiceProviderCompletedEventHandler handler = this.ListConnectionDefinitionForServiceProviderCompletedEvent;
                do {
                    handler2 = handler;
                    ListConnectionDefinitionForServiceProviderCompletedEventHandler handler3 = ((ListConnectionDefinitionForServiceProviderCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.ListConnectionDefinitionForServiceProviderCompletedEvent, handler3, handler2);
                }
                while ((object.ReferenceEquals(handler, handler2) == false));
            }
            remove {
                ListConnectionDefinitionForServiceProviderCompletedEventHandler handler2;
                ListConnectionDefinitionForServiceProviderCompletedEventHandler handler = this.ListConnectionDefinitionForServiceProviderCompletedEvent;
                do {
                    handler2 = handler;
                    ListConnectionDefinitionForServiceProviderCompletedEventHandler handler3 = ((ListConnectionDefinitionForServiceProviderCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.ListConnectionDefinitionForServiceProviderCompletedEvent, handler3, handler2);
                }
                while ((object.ReferenceEquals(handler, handler2) == false));
            }
        }
        
        /// <remarks/>
        public event ListConnectionDefinitionForSychronisingIDCompletedEventHandler ListConnectionDefinitionForSychronisingIDCompleted {
            add {
                ListConnectionDefinitionForSychronisingIDCompletedEventHandler handler2;
                ListConnectionDefinitionForSychronisingIDCompletedEventHandler handler = this.ListConnectionDefinitionForSychronisingIDCompletedEvent;
                do {
                    handler2 = handler;
                    ListConnectionDefinitionForSychronisingIDCompletedEventHandler handler3 = ((ListConnectionDefinitionForSychronisingIDCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.ListConnectionDefinitionForSychronisingIDCompletedEvent, handler3, handler2);
                }
                while ((object.ReferenceEquals(handler, handler2) == false));
            }
            remove {
                ListConnectionDefinitionForSychronisingIDCompletedEventHandler handler2;
                ListConnectionDefinitionForSychronisingIDCompletedEventHandler handler = this.ListConnectionDefinitionForSychronisingIDCompletedEvent;
                do {
                    handler2 = handler;
                    ListConnectionDefinitionForSychronisingIDCompletedEventHandler handler3 = ((ListConnectionDefinitionForSychronisingIDCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.ListConnectionDefinitionForSychronisingIDCompletedEvent, handler3, handler2);
                }
                while ((object.ReferenceEquals(handler, handler2) == false));
            }
        }
    }
}
