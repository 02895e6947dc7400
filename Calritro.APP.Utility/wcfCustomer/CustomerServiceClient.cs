namespace Calritro.APP.Utility.wcfCustomer {
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    public class CustomerServiceClient : System.ServiceModel.ClientBase<Calritro.APP.Utility.wcfCustomer.ICustomerService>, Calritro.APP.Utility.wcfCustomer.ICustomerService {
        
        public CustomerServiceClient() {
        }
        
        public CustomerServiceClient(string endpointConfigurationName) : 
                base(endpointConfigurationName) {
        }
        
        public CustomerServiceClient(string endpointConfigurationName, string remoteAddress) : 
                base(endpointConfigurationName, remoteAddress) {
        }
        
        public CustomerServiceClient(string endpointConfigurationName, System.ServiceModel.EndpointAddress remoteAddress) : 
                base(endpointConfigurationName, remoteAddress) {
        }
        
        public CustomerServiceClient(System.ServiceModel.Channels.Binding binding, System.ServiceModel.EndpointAddress remoteAddress) : 
                base(binding, remoteAddress) {
        }
        
        public Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfProductZJqFUgk_P RecentlyPurchaseProductList(Calritro.APP.Utility.wcfCustomer.RecentlyPurchaseProductSearchParam pSearchParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication) {
            return base.Channel.RecentlyPurchaseProductList(pSearchParams, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfProductZJqFUgk_P> RecentlyPurchaseProductListAsync(Calritro.APP.Utility.wcfCustomer.RecentlyPurchaseProductSearchParam pSearchParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication) {
            return base.Channel.RecentlyPurchaseProductListAsync(pSearchParams, pAuthentication);
        }
        
        public Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfCustomerx2l2pLDs CustomerSearch(Calritro.APP.Utility.wcfCustomer.CustomerSearchParams pSearchParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication) {
            return base.Channel.CustomerSearch(pSearchParams, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfCustomerx2l2pLDs> CustomerSearchAsync(Calritro.APP.Utility.wcfCustomer.CustomerSearchParams pSearchParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication) {
            return base.Channel.CustomerSearchAsync(pSearchParams, pAuthentication);
        }
        
        public Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfCustomerx2l2pLDs CustomerSelect(Calritro.APP.Utility.wcfCustomer.CustomerSelectParams pSelectParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication) {
            return base.Channel.CustomerSelect(pSelectParams, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfCustomerx2l2pLDs> CustomerSelectAsync(Calritro.APP.Utility.wcfCustomer.CustomerSelectParams pSelectParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication) {
            return base.Channel.CustomerSelectAsync(pSelectParams, pAuthentication);
        }
        
        public Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfAddressS1uKbDS_S AddressSearch(Calritro.APP.Utility.wcfCustomer.AddressSearchParam pSearchParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication) {
            return base.Channel.AddressSearch(pSearchParams, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfAddressS1uKbDS_S> AddressSearchAsync(Calritro.APP.Utility.wcfCustomer.AddressSearchParam pSearchParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication) {
            return base.Channel.AddressSearchAsync(pSearchParams, pAuthentication);
        }
        
        public Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfCustomerx2l2pLDs CustomerSave(Calritro.APP.Utility.wcfCustomer.Customer pCustomer, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication) {
            return base.Channel.CustomerSave(pCustomer, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfCustomerx2l2pLDs> CustomerSaveAsync(Calritro.APP.Utility.wcfCustomer.Customer pCustomer, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication) {
            return base.Channel.CustomerSaveAsync(pCustomer, pAuthentication);
        }
        
        public Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfCustomerx2l2pLDs CustomerOrderPlaceInfoGet(Calritro.APP.Utility.wcfCustomer.CustomerSearchParams pSearchParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication) {
            return base.Channel.CustomerOrderPlaceInfoGet(pSearchParams, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfCustomerx2l2pLDs> CustomerOrderPlaceInfoGetAsync(Calritro.APP.Utility.wcfCustomer.CustomerSearchParams pSearchParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication) {
            return base.Channel.CustomerOrderPlaceInfoGetAsync(pSearchParams, pAuthentication);
        }
        
        public Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfAddressS1uKbDS_S AddressSave(Calritro.APP.Utility.wcfCustomer.Address pAddress, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication) {
            return base.Channel.AddressSave(pAddress, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfAddressS1uKbDS_S> AddressSaveAsync(Calritro.APP.Utility.wcfCustomer.Address pAddress, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication) {
            return base.Channel.AddressSaveAsync(pAddress, pAuthentication);
        }
        
        public Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfdecimal CustomerAvailableToSpendAmountGet(Calritro.APP.Utility.wcfCustomer.CustomerSearchParams pSearchParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication) {
            return base.Channel.CustomerAvailableToSpendAmountGet(pSearchParams, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfdecimal> CustomerAvailableToSpendAmountGetAsync(Calritro.APP.Utility.wcfCustomer.CustomerSearchParams pSearchParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication) {
            return base.Channel.CustomerAvailableToSpendAmountGetAsync(pSearchParams, pAuthentication);
        }
        
        public Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfAddressS1uKbDS_S AddressSelect(Calritro.APP.Utility.wcfCustomer.AddressSelectParam pSelectParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication) {
            return base.Channel.AddressSelect(pSelectParams, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfAddressS1uKbDS_S> AddressSelectAsync(Calritro.APP.Utility.wcfCustomer.AddressSelectParam pSelectParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication) {
            return base.Channel.AddressSelectAsync(pSelectParams, pAuthentication);
        }
        
        public Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfContactS1uKbDS_S ContactList(Calritro.APP.Utility.wcfCustomer.ContactSearchParam pSearchParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication) {
            return base.Channel.ContactList(pSearchParams, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfContactS1uKbDS_S> ContactListAsync(Calritro.APP.Utility.wcfCustomer.ContactSearchParam pSearchParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication) {
            return base.Channel.ContactListAsync(pSearchParams, pAuthentication);
        }
        
        public Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfContactS1uKbDS_S ContactSelect(Calritro.APP.Utility.wcfCustomer.ContactSearchParam pSelectParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication) {
            return base.Channel.ContactSelect(pSelectParams, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfContactS1uKbDS_S> ContactSelectAsync(Calritro.APP.Utility.wcfCustomer.ContactSearchParam pSelectParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication) {
            return base.Channel.ContactSelectAsync(pSelectParams, pAuthentication);
        }
        
        public Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfContactS1uKbDS_S ContactSave(Calritro.APP.Utility.wcfCustomer.Contact pSaveParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication) {
            return base.Channel.ContactSave(pSaveParams, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfContactS1uKbDS_S> ContactSaveAsync(Calritro.APP.Utility.wcfCustomer.Contact pSaveParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication) {
            return base.Channel.ContactSaveAsync(pSaveParams, pAuthentication);
        }
        
        public Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfUserGroupCmiVVeNi UserGroupList(Calritro.APP.Utility.wcfCustomer.UserGroupSearchParam pSearchParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication) {
            return base.Channel.UserGroupList(pSearchParams, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfUserGroupCmiVVeNi> UserGroupListAsync(Calritro.APP.Utility.wcfCustomer.UserGroupSearchParam pSearchParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication) {
            return base.Channel.UserGroupListAsync(pSearchParams, pAuthentication);
        }
        
        public Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfboolean UserNameValidate(Calritro.APP.Utility.wcfCustomer.UserLogin pSearchParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication) {
            return base.Channel.UserNameValidate(pSearchParams, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfboolean> UserNameValidateAsync(Calritro.APP.Utility.wcfCustomer.UserLogin pSearchParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication) {
            return base.Channel.UserNameValidateAsync(pSearchParams, pAuthentication);
        }
        
        public Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfCustomerx2l2pLDs CustomerAccountBalanceGet(Calritro.APP.Utility.wcfCustomer.CustomerCreditDetailsSearchParams pSearchParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication) {
            return base.Channel.CustomerAccountBalanceGet(pSearchParams, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfCustomerx2l2pLDs> CustomerAccountBalanceGetAsync(Calritro.APP.Utility.wcfCustomer.CustomerCreditDetailsSearchParams pSearchParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication) {
            return base.Channel.CustomerAccountBalanceGetAsync(pSearchParams, pAuthentication);
        }
        
        public Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfint CustomerDefaultCountry(int CustomerID, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication) {
            return base.Channel.CustomerDefaultCountry(CustomerID, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfint> CustomerDefaultCountryAsync(int CustomerID, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication) {
            return base.Channel.CustomerDefaultCountryAsync(CustomerID, pAuthentication);
        }
        
        public Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfCustomerNotificationCEE1WaCJ GetCustomerNotificationList(Calritro.APP.Utility.wcfCustomer.CustomerNotificationSearchParams searchParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication) {
            return base.Channel.GetCustomerNotificationList(searchParams, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfCustomerNotificationCEE1WaCJ> GetCustomerNotificationListAsync(Calritro.APP.Utility.wcfCustomer.CustomerNotificationSearchParams searchParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication) {
            return base.Channel.GetCustomerNotificationListAsync(searchParams, pAuthentication);
        }
        
        public Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfCustomerNotificationSummeryCEE1WaCJ GetCustomerNotificationSummery(Calritro.APP.Utility.wcfCustomer.CustomerNotificationSearchParams searchParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication) {
            return base.Channel.GetCustomerNotificationSummery(searchParams, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfCustomerNotificationSummeryCEE1WaCJ> GetCustomerNotificationSummeryAsync(Calritro.APP.Utility.wcfCustomer.CustomerNotificationSearchParams searchParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication) {
            return base.Channel.GetCustomerNotificationSummeryAsync(searchParams, pAuthentication);
        }
        
        public Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfCustomerSearchResultForB2BCEE1WaCJ CustomerSearchforB2B(Calritro.APP.Utility.wcfCustomer.CustomerSearchParams pSearchParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication) {
            return base.Channel.CustomerSearchforB2B(pSearchParams, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfCustomerSearchResultForB2BCEE1WaCJ> CustomerSearchforB2BAsync(Calritro.APP.Utility.wcfCustomer.CustomerSearchParams pSearchParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication) {
            return base.Channel.CustomerSearchforB2BAsync(pSearchParams, pAuthentication);
        }
        
        public Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfCustomerSearchResultCountForB2BCEE1WaCJ CustomerSearchCountforB2B(Calritro.APP.Utility.wcfCustomer.CustomerSearchParams pSearchParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication) {
            return base.Channel.CustomerSearchCountforB2B(pSearchParams, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfCustomerSearchResultCountForB2BCEE1WaCJ> CustomerSearchCountforB2BAsync(Calritro.APP.Utility.wcfCustomer.CustomerSearchParams pSearchParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication) {
            return base.Channel.CustomerSearchCountforB2BAsync(pSearchParams, pAuthentication);
        }
        
        public Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfB2BCustomerx2l2pLDs CustomerDetailsForB2b(Calritro.APP.Utility.wcfCustomer.B2BCustomerSearchParam pSearchParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication) {
            return base.Channel.CustomerDetailsForB2b(pSearchParams, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfB2BCustomerx2l2pLDs> CustomerDetailsForB2bAsync(Calritro.APP.Utility.wcfCustomer.B2BCustomerSearchParam pSearchParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication) {
            return base.Channel.CustomerDetailsForB2bAsync(pSearchParams, pAuthentication);
        }
        
        public Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfProspectUpdateDatax2l2pLDs GetProspectUpdateData(Calritro.APP.Utility.wcfCustomer.ProspectSearchParam pSearchParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication) {
            return base.Channel.GetProspectUpdateData(pSearchParams, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfProspectUpdateDatax2l2pLDs> GetProspectUpdateDataAsync(Calritro.APP.Utility.wcfCustomer.ProspectSearchParam pSearchParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication) {
            return base.Channel.GetProspectUpdateDataAsync(pSearchParams, pAuthentication);
        }
        
        public Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfboolean ProspectDataUpdate(Calritro.APP.Utility.wcfCustomer.ProspectUpdateData pSearchParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication) {
            return base.Channel.ProspectDataUpdate(pSearchParams, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfboolean> ProspectDataUpdateAsync(Calritro.APP.Utility.wcfCustomer.ProspectUpdateData pSearchParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication) {
            return base.Channel.ProspectDataUpdateAsync(pSearchParams, pAuthentication);
        }
        
        public Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfB2BCustomerOpportunitySummeryx2l2pLDs CustomerOpportunitySummeryGetB2b(Calritro.APP.Utility.wcfCustomer.B2BCustomerSearchParam searchParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication) {
            return base.Channel.CustomerOpportunitySummeryGetB2b(searchParams, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfB2BCustomerOpportunitySummeryx2l2pLDs> CustomerOpportunitySummeryGetB2bAsync(Calritro.APP.Utility.wcfCustomer.B2BCustomerSearchParam searchParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication) {
            return base.Channel.CustomerOpportunitySummeryGetB2bAsync(searchParams, pAuthentication);
        }
        
        public Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfB2BCustomerSetupDatax2l2pLDs CustomerSetupDetailsForB2bGet(Calritro.APP.Utility.wcfCustomer.B2BCustomerSearchParam searchParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication) {
            return base.Channel.CustomerSetupDetailsForB2bGet(searchParams, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfB2BCustomerSetupDatax2l2pLDs> CustomerSetupDetailsForB2bGetAsync(Calritro.APP.Utility.wcfCustomer.B2BCustomerSearchParam searchParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication) {
            return base.Channel.CustomerSetupDetailsForB2bGetAsync(searchParams, pAuthentication);
        }
        
        public Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfint AddEditCustomerSetupDetailsForB2b(Calritro.APP.Utility.wcfCustomer.B2BCustomerSetupDataList[] lst, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication) {
            return base.Channel.AddEditCustomerSetupDetailsForB2b(lst, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfint> AddEditCustomerSetupDetailsForB2bAsync(Calritro.APP.Utility.wcfCustomer.B2BCustomerSetupDataList[] lst, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication) {
            return base.Channel.AddEditCustomerSetupDetailsForB2bAsync(lst, pAuthentication);
        }
        
        public Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfB2bCustomerNavigationDetailsx2l2pLDs GetCustomerNavigationDetails(Calritro.APP.Utility.wcfCustomer.CustomerSearchParams cobject, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication) {
            return base.Channel.GetCustomerNavigationDetails(cobject, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfB2bCustomerNavigationDetailsx2l2pLDs> GetCustomerNavigationDetailsAsync(Calritro.APP.Utility.wcfCustomer.CustomerSearchParams cobject, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication) {
            return base.Channel.GetCustomerNavigationDetailsAsync(cobject, pAuthentication);
        }
        
        public Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfboolean CustomerOpportunityRemove(Calritro.APP.Utility.wcfCustomer.B2BCustomerSetupData searchParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication) {
            return base.Channel.CustomerOpportunityRemove(searchParams, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfboolean> CustomerOpportunityRemoveAsync(Calritro.APP.Utility.wcfCustomer.B2BCustomerSetupData searchParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication) {
            return base.Channel.CustomerOpportunityRemoveAsync(searchParams, pAuthentication);
        }
        
        public Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfboolean CustomerContactCommunicationRemove(Calritro.APP.Utility.wcfCustomer.B2BCustomerContactCommunication searchParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication) {
            return base.Channel.CustomerContactCommunicationRemove(searchParams, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfboolean> CustomerContactCommunicationRemoveAsync(Calritro.APP.Utility.wcfCustomer.B2BCustomerContactCommunication searchParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication) {
            return base.Channel.CustomerContactCommunicationRemoveAsync(searchParams, pAuthentication);
        }
        
        public Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfB2bCustomerActivityHistoryDetailsx2l2pLDs CustomerActivityHistoryDetailsGet(Calritro.APP.Utility.wcfCustomer.ActivityHistorySearchParam searchParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication) {
            return base.Channel.CustomerActivityHistoryDetailsGet(searchParams, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfB2bCustomerActivityHistoryDetailsx2l2pLDs> CustomerActivityHistoryDetailsGetAsync(Calritro.APP.Utility.wcfCustomer.ActivityHistorySearchParam searchParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication) {
            return base.Channel.CustomerActivityHistoryDetailsGetAsync(searchParams, pAuthentication);
        }
        
        public Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfConnectionUsageImportx2l2pLDs ConnectionUsageInfoUpload(Calritro.APP.Utility.wcfCustomer.ConnectionUsageImport connectionUsageImport, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication) {
            return base.Channel.ConnectionUsageInfoUpload(connectionUsageImport, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfConnectionUsageImportx2l2pLDs> ConnectionUsageInfoUploadAsync(Calritro.APP.Utility.wcfCustomer.ConnectionUsageImport connectionUsageImport, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication) {
            return base.Channel.ConnectionUsageInfoUploadAsync(connectionUsageImport, pAuthentication);
        }
        
        public Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfUsageAndCommissionDetailsx2l2pLDs GetUsageAndCommission(Calritro.APP.Utility.wcfCustomer.UsageAndCommissionSearchParams searchParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication) {
            return base.Channel.GetUsageAndCommission(searchParams, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfUsageAndCommissionDetailsx2l2pLDs> GetUsageAndCommissionAsync(Calritro.APP.Utility.wcfCustomer.UsageAndCommissionSearchParams searchParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication) {
            return base.Channel.GetUsageAndCommissionAsync(searchParams, pAuthentication);
        }
        
        public Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfProofAndDocumentx2l2pLDs GetProofAndDocumentDetailes(Calritro.APP.Utility.wcfCustomer.ProofAndDocumentSearchParams searchParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication) {
            return base.Channel.GetProofAndDocumentDetailes(searchParams, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfProofAndDocumentx2l2pLDs> GetProofAndDocumentDetailesAsync(Calritro.APP.Utility.wcfCustomer.ProofAndDocumentSearchParams searchParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication) {
            return base.Channel.GetProofAndDocumentDetailesAsync(searchParams, pAuthentication);
        }
        
        public Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfboolean RemoveProofDetailes(Calritro.APP.Utility.wcfCustomer.RemoveProof removeProof, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication) {
            return base.Channel.RemoveProofDetailes(removeProof, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfboolean> RemoveProofDetailesAsync(Calritro.APP.Utility.wcfCustomer.RemoveProof removeProof, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication) {
            return base.Channel.RemoveProofDetailesAsync(removeProof, pAuthentication);
        }
        
        public Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfCustomerSearchResultForB2BCEE1WaCJ PersonalCustomerSearch(Calritro.APP.Utility.wcfCustomer.CustomerSearchParams pSearchParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication) {
            return base.Channel.PersonalCustomerSearch(pSearchParams, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfCustomerSearchResultForB2BCEE1WaCJ> PersonalCustomerSearchAsync(Calritro.APP.Utility.wcfCustomer.CustomerSearchParams pSearchParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication) {
            return base.Channel.PersonalCustomerSearchAsync(pSearchParams, pAuthentication);
        }
        
        public Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfB2BCustomerx2l2pLDs PersonalCustomerDetails(Calritro.APP.Utility.wcfCustomer.B2BCustomerSearchParam pSearchParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication) {
            return base.Channel.PersonalCustomerDetails(pSearchParams, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfB2BCustomerx2l2pLDs> PersonalCustomerDetailsAsync(Calritro.APP.Utility.wcfCustomer.B2BCustomerSearchParam pSearchParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication) {
            return base.Channel.PersonalCustomerDetailsAsync(pSearchParams, pAuthentication);
        }
        
        public Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfboolean UpdatePersonalProspectData(Calritro.APP.Utility.wcfCustomer.ProspectUpdateData pSearchParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication) {
            return base.Channel.UpdatePersonalProspectData(pSearchParams, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfboolean> UpdatePersonalProspectDataAsync(Calritro.APP.Utility.wcfCustomer.ProspectUpdateData pSearchParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication) {
            return base.Channel.UpdatePersonalProspectDataAsync(pSearchParams, pAuthentication);
        }
    }
}
