#pragma warning disable 1591

namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    using System.Web.Services;
    using System.Web.Services.Protocols;
    using System.Xml.Serialization;


    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <remarks/>
        public event SaleOrderSearchForManagerImprovedByteCompletedEventHandler SaleOrderSearchForManagerImprovedByteCompleted;
        
        /// <remarks/>
        public event SaleOrderSearchForManagerImproved1CompletedEventHandler SaleOrderSearchForManagerImproved1Completed;
        
        /// <remarks/>
        public event SaleOrderSearchForManagerImprovedByte1CompletedEventHandler SaleOrderSearchForManagerImprovedByte1Completed;
        
        /// <remarks/>
        public event SaleOrderSearchForManagerImprovedByte2CompletedEventHandler SaleOrderSearchForManagerImprovedByte2Completed;
        
        /// <remarks/>
        public event SingleInvoiceSaleOrderSearchCompletedEventHandler SingleInvoiceSaleOrderSearchCompleted;
        
        /// <remarks/>
        public event SaleOrderSearchByteCompletedEventHandler SaleOrderSearchByteCompleted;
        
        /// <remarks/>
        public event SaleOrderSearchByteRetailCompletedEventHandler SaleOrderSearchByteRetailCompleted;
        
        /// <remarks/>
        public event ReturnSaleOrderSearchByteRetailCompletedEventHandler ReturnSaleOrderSearchByteRetailCompleted;
        
        /// <remarks/>
        public event SaleOrderSearchForCustomerCompletedEventHandler SaleOrderSearchForCustomerCompleted;
        
        /// <remarks/>
        public event SaleOrderSearchForCustomer1CompletedEventHandler SaleOrderSearchForCustomer1Completed;
        
        /// <remarks/>
        public event SaleOrderSearchForChannelCompletedEventHandler SaleOrderSearchForChannelCompleted;
        
        /// <remarks/>
        public event CustomerAccountDetailSelectCompletedEventHandler CustomerAccountDetailSelectCompleted;
        
        /// <remarks/>
        public event CustomerAccountDetailSelectForFoerignCustomersCompletedEventHandler CustomerAccountDetailSelectForFoerignCustomersCompleted;
        
        /// <remarks/>
        public event AgedDebtorReportSelectCompletedEventHandler AgedDebtorReportSelectCompleted;
        
        /// <remarks/>
        public event AgedDebtorReportPrintCompletedEventHandler AgedDebtorReportPrintCompleted;
        
        /// <remarks/>
        public event AgedDebtorGridSelectCompletedEventHandler AgedDebtorGridSelectCompleted;
        
        /// <remarks/>
        public event CustomerExternalConnectionListCompletedEventHandler CustomerExternalConnectionListCompleted;
        
        /// <remarks/>
        public event CustomerExternalConnectionsReportCompletedEventHandler CustomerExternalConnectionsReportCompleted;
        
        /// <remarks/>
        public event BandListCompletedEventHandler BandListCompleted;
        
        /// <remarks/>
        public event StatusListCompletedEventHandler StatusListCompleted;
        
        /// <remarks/>
        public event CustomerAllLookupDataDataLoadCompletedEventHandler CustomerAllLookupDataDataLoadCompleted;
        
        /// <remarks/>
        public event LeadAllDataLoadCompletedEventHandler LeadAllDataLoadCompleted;
        
        /// <remarks/>
        public event LeadSaveCompletedEventHandler LeadSaveCompleted;
        
        /// <remarks/>
        public event LeadDetailLoadCompletedEventHandler LeadDetailLoadCompleted;
        
        /// <remarks/>
        public event LeadAddressListCompletedEventHandler LeadAddressListCompleted;
    }
}

#pragma warning restore 1591
