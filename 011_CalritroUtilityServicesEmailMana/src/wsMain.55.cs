namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Web.Services.WebServiceBindingAttribute(Name="wsMainSoap", Namespace="http://tempuri.org/calritroservices/wsMain")]
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        public event SiteAddressListwithDefualtCompletedEventHandler SiteAddressListwithDefualtCompleted;
        public event AgedDebtorReportSelectWithFCCompletedEventHandler AgedDebtorReportSelectWithFCCompleted;
        public event CustomerAddressListCompletedEventHandler CustomerAddressListCompleted;
        public event CustomerAddressListCompressedCompletedEventHandler CustomerAddressListCompressedCompleted;
        public event CustomerAddressListCompressed1CompletedEventHandler CustomerAddressListCompressed1Completed;
        public event CustomerAddressByteListCompletedEventHandler CustomerAddressByteListCompleted;
        public event CustomerAddressByteListForSaleCompletedEventHandler CustomerAddressByteListForSaleCompleted;
        public event CustomerTypeListCompletedEventHandler CustomerTypeListCompleted;
        public event CustomerContactListCompletedEventHandler CustomerContactListCompleted;
        public event CustomerContactListCompressedCompletedEventHandler CustomerContactListCompressedCompleted;
        public event CustomerSearchSaleCompletedEventHandler CustomerSearchSaleCompleted;
        public event DealerListForSaleCompletedEventHandler DealerListForSaleCompleted;
        public event DealerListForSale1CompletedEventHandler DealerListForSale1Completed;
        public event DealerSearchForDisplayCompletedEventHandler DealerSearchForDisplayCompleted;
        public event DealerSearchWithVatNumberForDistributionCompletedEventHandler DealerSearchWithVatNumberForDistributionCompleted;
        public event DealerSearchWithVatNumberForDisplayCompletedEventHandler DealerSearchWithVatNumberForDisplayCompleted;
        public event CustomerSearchForDisplayWithEmailCompletedEventHandler CustomerSearchForDisplayWithEmailCompleted;
        public event CustomerSearchForDisplayCompletedEventHandler CustomerSearchForDisplayCompleted;
        public event CustomerSearchForDisplay1CompletedEventHandler CustomerSearchForDisplay1Completed;
        public event CustomerListForSaleCompletedEventHandler CustomerListForSaleCompleted;
        public event CustomerListForSale1CompletedEventHandler CustomerListForSale1Completed;
        public event CustomerSearchSaleAdvancedCompletedEventHandler CustomerSearchSaleAdvancedCompleted;
        public event CustomerSearchSaleForIDCompletedEventHandler CustomerSearchSaleForIDCompleted;
        public event CustomerSearchSaleForID1CompletedEventHandler CustomerSearchSaleForID1Completed;
        public event CustomerTypeList1CompletedEventHandler CustomerTypeList1Completed;
        public event CustomerConnectionSelectCompletedEventHandler CustomerConnectionSelectCompleted;
    }
}
