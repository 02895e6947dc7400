namespace Calritro.APP.Utility.wcfCustomer {
    using System.Runtime.Serialization;
    using System;
    
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="ObjectState", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public enum ObjectState : int {
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        NONE = 0,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        NEW = 1,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        MODIFY = 2,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        DELETE = 3,
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ServiceModel.ServiceContractAttribute(ConfigurationName="wcfCustomer.ICustomerService")]
    public interface ICustomerService {
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ICustomerService/RecentlyPurchaseProductList", ReplyAction="http://tempuri.org/ICustomerService/RecentlyPurchaseProductListResponse")]
        Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfProductZJqFUgk_P RecentlyPurchaseProductList(Calritro.APP.Utility.wcfCustomer.RecentlyPurchaseProductSearchParam pSearchParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ICustomerService/RecentlyPurchaseProductList", ReplyAction="http://tempuri.org/ICustomerService/RecentlyPurchaseProductListResponse")]
        System.Threading.Tasks.Task<Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfProductZJqFUgk_P> RecentlyPurchaseProductListAsync(Calritro.APP.Utility.wcfCustomer.RecentlyPurchaseProductSearchParam pSearchParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ICustomerService/CustomerSearch", ReplyAction="http://tempuri.org/ICustomerService/CustomerSearchResponse")]
        Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfCustomerx2l2pLDs CustomerSearch(Calritro.APP.Utility.wcfCustomer.CustomerSearchParams pSearchParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ICustomerService/CustomerSearch", ReplyAction="http://tempuri.org/ICustomerService/CustomerSearchResponse")]
        System.Threading.Tasks.Task<Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfCustomerx2l2pLDs> CustomerSearchAsync(Calritro.APP.Utility.wcfCustomer.CustomerSearchParams pSearchParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ICustomerService/CustomerSelect", ReplyAction="http://tempuri.org/ICustomerService/CustomerSelectResponse")]
        Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfCustomerx2l2pLDs CustomerSelect(Calritro.APP.Utility.wcfCustomer.CustomerSelectParams pSelectParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ICustomerService/CustomerSelect", ReplyAction="http://tempuri.org/ICustomerService/CustomerSelectResponse")]
        System.Threading.Tasks.Task<Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfCustomerx2l2pLDs> CustomerSelectAsync(Calritro.APP.Utility.wcfCustomer.CustomerSelectParams pSelectParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ICustomerService/AddressSearch", ReplyAction="http://tempuri.org/ICustomerService/AddressSearchResponse")]
        Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfAddressS1uKbDS_S AddressSearch(Calritro.APP.Utility.wcfCustomer.AddressSearchParam pSearchParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ICustomerService/AddressSearch", ReplyAction="http://tempuri.org/ICustomerService/AddressSearchResponse")]
        System.Threading.Tasks.Task<Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfAddressS1uKbDS_S> AddressSearchAsync(Calritro.APP.Utility.wcfCustomer.AddressSearchParam pSearchParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ICustomerService/CustomerSave", ReplyAction="http://tempuri.org/ICustomerService/CustomerSaveResponse")]
        Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfCustomerx2l2pLDs CustomerSave(Calritro.APP.Utility.wcfCustomer.Customer pCustomer, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ICustomerService/CustomerSave", ReplyAction="http://tempuri.org/ICustomerService/CustomerSaveResponse")]
        System.Threading.Tasks.Task<Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfCustomerx2l2pLDs> CustomerSaveAsync(Calritro.APP.Utility.wcfCustomer.Customer pCustomer, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ICustomerService/CustomerOrderPlaceInfoGet", ReplyAction="http://tempuri.org/ICustomerService/CustomerOrderPlaceInfoGetResponse")]
        Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfCustomerx2l2pLDs CustomerOrderPlaceInfoGet(Calritro.APP.Utility.wcfCustomer.CustomerSearchParams pSearchParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ICustomerService/CustomerOrderPlaceInfoGet", ReplyAction="http://tempuri.org/ICustomerService/CustomerOrderPlaceInfoGetResponse")]
        System.Threading.Tasks.Task<Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfCustomerx2l2pLDs> CustomerOrderPlaceInfoGetAsync(Calritro.APP.Utility.wcfCustomer.CustomerSearchParams pSearchParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ICustomerService/AddressSave", ReplyAction="http://tempuri.org/ICustomerService/AddressSaveResponse")]
        Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfAddressS1uKbDS_S AddressSave(Calritro.APP.Utility.wcfCustomer.Address pAddress, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ICustomerService/AddressSave", ReplyAction="http://tempuri.org/ICustomerService/AddressSaveResponse")]
        System.Threading.Tasks.Task<Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfAddressS1uKbDS_S> AddressSaveAsync(Calritro.APP.Utility.wcfCustomer.Address pAddress, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ICustomerService/CustomerAvailableToSpendAmountGet", ReplyAction="http://tempuri.org/ICustomerService/CustomerAvailableToSpendAmountGetResponse")]
        Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfdecimal CustomerAvailableToSpendAmountGet(Calritro.APP.Utility.wcfCustomer.CustomerSearchParams pSearchParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ICustomerService/CustomerAvailableToSpendAmountGet", ReplyAction="http://tempuri.org/ICustomerService/CustomerAvailableToSpendAmountGetResponse")]
        System.Threading.Tasks.Task<Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfdecimal> CustomerAvailableToSpendAmountGetAsync(Calritro.APP.Utility.wcfCustomer.CustomerSearchParams pSearchParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ICustomerService/AddressSelect", ReplyAction="http://tempuri.org/ICustomerService/AddressSelectResponse")]
        Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfAddressS1uKbDS_S AddressSelect(Calritro.APP.Utility.wcfCustomer.AddressSelectParam pSelectParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ICustomerService/AddressSelect", ReplyAction="http://tempuri.org/ICustomerService/AddressSelectResponse")]
        System.Threading.Tasks.Task<Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfAddressS1uKbDS_S> AddressSelectAsync(Calritro.APP.Utility.wcfCustomer.AddressSelectParam pSelectParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ICustomerService/ContactList", ReplyAction="http://tempuri.org/ICustomerService/ContactListResponse")]
        Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfContactS1uKbDS_S ContactList(Calritro.APP.Utility.wcfCustomer.ContactSearchParam pSearchParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ICustomerService/ContactList", ReplyAction="http://tempuri.org/ICustomerService/ContactListResponse")]
        System.Threading.Tasks.Task<Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfContactS1uKbDS_S> ContactListAsync(Calritro.APP.Utility.wcfCustomer.ContactSearchParam pSearchParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ICustomerService/ContactSelect", ReplyAction="http://tempuri.org/ICustomerService/ContactSelectResponse")]
        Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfContactS1uKbDS_S ContactSelect(Calritro.APP.Utility.wcfCustomer.ContactSearchParam pSelectParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ICustomerService/ContactSelect", ReplyAction="http://tempuri.org/ICustomerService/ContactSelectResponse")]
        System.Threading.Tasks.Task<Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfContactS1uKbDS_S> ContactSelectAsync(Calritro.APP.Utility.wcfCustomer.ContactSearchParam pSelectParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ICustomerService/ContactSave", ReplyAction="http://tempuri.org/ICustomerService/ContactSaveResponse")]
        Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfContactS1uKbDS_S ContactSave(Calritro.APP.Utility.wcfCustomer.Contact pSaveParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ICustomerService/ContactSave", ReplyAction="http://tempuri.org/ICustomerService/ContactSaveResponse")]
        System.Threading.Tasks.Task<Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfContactS1uKbDS_S> ContactSaveAsync(Calritro.APP.Utility.wcfCustomer.Contact pSaveParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ICustomerService/UserGroupList", ReplyAction="http://tempuri.org/ICustomerService/UserGroupListResponse")]
        Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfUserGroupCmiVVeNi UserGroupList(Calritro.APP.Utility.wcfCustomer.UserGroupSearchParam pSearchParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ICustomerService/UserGroupList", ReplyAction="http://tempuri.org/ICustomerService/UserGroupListResponse")]
        System.Threading.Tasks.Task<Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfUserGroupCmiVVeNi> UserGroupListAsync(Calritro.APP.Utility.wcfCustomer.UserGroupSearchParam pSearchParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ICustomerService/UserNameValidate", ReplyAction="http://tempuri.org/ICustomerService/UserNameValidateResponse")]
        Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfboolean UserNameValidate(Calritro.APP.Utility.wcfCustomer.UserLogin pSearchParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ICustomerService/UserNameValidate", ReplyAction="http://tempuri.org/ICustomerService/UserNameValidateResponse")]
        System.Threading.Tasks.Task<Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfboolean> UserNameValidateAsync(Calritro.APP.Utility.wcfCustomer.UserLogin pSearchParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ICustomerService/CustomerAccountBalanceGet", ReplyAction="http://tempuri.org/ICustomerService/CustomerAccountBalanceGetResponse")]
        Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfCustomerx2l2pLDs CustomerAccountBalanceGet(Calritro.APP.Utility.wcfCustomer.CustomerCreditDetailsSearchParams pSearchParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ICustomerService/CustomerAccountBalanceGet", ReplyAction="http://tempuri.org/ICustomerService/CustomerAccountBalanceGetResponse")]
        System.Threading.Tasks.Task<Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfCustomerx2l2pLDs> CustomerAccountBalanceGetAsync(Calritro.APP.Utility.wcfCustomer.CustomerCreditDetailsSearchParams pSearchParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ICustomerService/CustomerDefaultCountry", ReplyAction="http://tempuri.org/ICustomerService/CustomerDefaultCountryResponse")]
        Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfint CustomerDefaultCountry(int CustomerID, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ICustomerService/CustomerDefaultCountry", ReplyAction="http://tempuri.org/ICustomerService/CustomerDefaultCountryResponse")]
        System.Threading.Tasks.Task<Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfint> CustomerDefaultCountryAsync(int CustomerID, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ICustomerService/GetCustomerNotificationList", ReplyAction="http://tempuri.org/ICustomerService/GetCustomerNotificationListResponse")]
        Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfCustomerNotificationCEE1WaCJ GetCustomerNotificationList(Calritro.APP.Utility.wcfCustomer.CustomerNotificationSearchParams searchParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ICustomerService/GetCustomerNotificationList", ReplyAction="http://tempuri.org/ICustomerService/GetCustomerNotificationListResponse")]
        System.Threading.Tasks.Task<Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfCustomerNotificationCEE1WaCJ> GetCustomerNotificationListAsync(Calritro.APP.Utility.wcfCustomer.CustomerNotificationSearchParams searchParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ICustomerService/GetCustomerNotificationSummery", ReplyAction="http://tempuri.org/ICustomerService/GetCustomerNotificationSummeryResponse")]
        Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfCustomerNotificationSummeryCEE1WaCJ GetCustomerNotificationSummery(Calritro.APP.Utility.wcfCustomer.CustomerNotificationSearchParams searchParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ICustomerService/GetCustomerNotificationSummery", ReplyAction="http://tempuri.org/ICustomerService/GetCustomerNotificationSummeryResponse")]
        System.Threading.Tasks.Task<Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfCustomerNotificationSummeryCEE1WaCJ> GetCustomerNotificationSummeryAsync(Calritro.APP.Utility.wcfCustomer.CustomerNotificationSearchParams searchParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ICustomerService/CustomerSearchforB2B", ReplyAction="http://tempuri.org/ICustomerService/CustomerSearchforB2BResponse")]
        Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfCustomerSearchResultForB2BCEE1WaCJ CustomerSearchforB2B(Calritro.APP.Utility.wcfCustomer.CustomerSearchParams pSearchParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ICustomerService/CustomerSearchforB2B", ReplyAction="http://tempuri.org/ICustomerService/CustomerSearchforB2BResponse")]
        System.Threading.Tasks.Task<Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfCustomerSearchResultForB2BCEE1WaCJ> CustomerSearchforB2BAsync(Calritro.APP.Utility.wcfCustomer.CustomerSearchParams pSearchParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ICustomerService/CustomerSearchCountforB2B", ReplyAction="http://tempuri.org/ICustomerService/CustomerSearchCountforB2BResponse")]
        Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfCustomerSearchResultCountForB2BCEE1WaCJ CustomerSearchCountforB2B(Calritro.APP.Utility.wcfCustomer.CustomerSearchParams pSearchParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ICustomerService/CustomerSearchCountforB2B", ReplyAction="http://tempuri.org/ICustomerService/CustomerSearchCountforB2BResponse")]
        System.Threading.Tasks.Task<Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfCustomerSearchResultCountForB2BCEE1WaCJ> CustomerSearchCountforB2BAsync(Calritro.APP.Utility.wcfCustomer.CustomerSearchParams pSearchParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ICustomerService/CustomerDetailsForB2b", ReplyAction="http://tempuri.org/ICustomerService/CustomerDetailsForB2bResponse")]
        Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfB2BCustomerx2l2pLDs CustomerDetailsForB2b(Calritro.APP.Utility.wcfCustomer.B2BCustomerSearchParam pSearchParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ICustomerService/CustomerDetailsForB2b", ReplyAction="http://tempuri.org/ICustomerService/CustomerDetailsForB2bResponse")]
        System.Threading.Tasks.Task<Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfB2BCustomerx2l2pLDs> CustomerDetailsForB2bAsync(Calritro.APP.Utility.wcfCustomer.B2BCustomerSearchParam pSearchParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ICustomerService/GetProspectUpdateData", ReplyAction="http://tempuri.org/ICustomerService/GetProspectUpdateDataResponse")]
        Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfProspectUpdateDatax2l2pLDs GetProspectUpdateData(Calritro.APP.Utility.wcfCustomer.ProspectSearchParam pSearchParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ICustomerService/GetProspectUpdateData", ReplyAction="http://tempuri.org/ICustomerService/GetProspectUpdateDataResponse")]
        System.Threading.Tasks.Task<Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfProspectUpdateDatax2l2pLDs> GetProspectUpdateDataAsync(Calritro.APP.Utility.wcfCustomer.ProspectSearchParam pSearchParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ICustomerService/ProspectDataUpdate", ReplyAction="http://tempuri.org/ICustomerService/ProspectDataUpdateResponse")]
        Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfboolean ProspectDataUpdate(Calritro.APP.Utility.wcfCustomer.ProspectUpdateData pSearchParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ICustomerService/ProspectDataUpdate", ReplyAction="http://tempuri.org/ICustomerService/ProspectDataUpdateResponse")]
        System.Threading.Tasks.Task<Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfboolean> ProspectDataUpdateAsync(Calritro.APP.Utility.wcfCustomer.ProspectUpdateData pSearchParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ICustomerService/CustomerOpportunitySummeryGetB2b", ReplyAction="http://tempuri.org/ICustomerService/CustomerOpportunitySummeryGetB2bResponse")]
        Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfB2BCustomerOpportunitySummeryx2l2pLDs CustomerOpportunitySummeryGetB2b(Calritro.APP.Utility.wcfCustomer.B2BCustomerSearchParam searchParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ICustomerService/CustomerOpportunitySummeryGetB2b", ReplyAction="http://tempuri.org/ICustomerService/CustomerOpportunitySummeryGetB2bResponse")]
        System.Threading.Tasks.Task<Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfB2BCustomerOpportunitySummeryx2l2pLDs> CustomerOpportunitySummeryGetB2bAsync(Calritro.APP.Utility.wcfCustomer.B2BCustomerSearchParam searchParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ICustomerService/CustomerSetupDetailsForB2bGet", ReplyAction="http://tempuri.org/ICustomerService/CustomerSetupDetailsForB2bGetResponse")]
        Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfB2BCustomerSetupDatax2l2pLDs CustomerSetupDetailsForB2bGet(Calritro.APP.Utility.wcfCustomer.B2BCustomerSearchParam searchParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ICustomerService/CustomerSetupDetailsForB2bGet", ReplyAction="http://tempuri.org/ICustomerService/CustomerSetupDetailsForB2bGetResponse")]
        System.Threading.Tasks.Task<Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfB2BCustomerSetupDatax2l2pLDs> CustomerSetupDetailsForB2bGetAsync(Calritro.APP.Utility.wcfCustomer.B2BCustomerSearchParam searchParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ICustomerService/AddEditCustomerSetupDetailsForB2b", ReplyAction="http://tempuri.org/ICustomerService/AddEditCustomerSetupDetailsForB2bResponse")]
        Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfint AddEditCustomerSetupDetailsForB2b(Calritro.APP.Utility.wcfCustomer.B2BCustomerSetupDataList[] lst, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ICustomerService/AddEditCustomerSetupDetailsForB2b", ReplyAction="http://tempuri.org/ICustomerService/AddEditCustomerSetupDetailsForB2bResponse")]
        System.Threading.Tasks.Task<Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfint> AddEditCustomerSetupDetailsForB2bAsync(Calritro.APP.Utility.wcfCustomer.B2BCustomerSetupDataList[] lst, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ICustomerService/GetCustomerNavigationDetails", ReplyAction="http://tempuri.org/ICustomerService/GetCustomerNavigationDetailsResponse")]
        Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfB2bCustomerNavigationDetailsx2l2pLDs GetCustomerNavigationDetails(Calritro.APP.Utility.wcfCustomer.CustomerSearchParams cobject, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ICustomerService/GetCustomerNavigationDetails", ReplyAction="http://tempuri.org/ICustomerService/GetCustomerNavigationDetailsResponse")]
        System.Threading.Tasks.Task<Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfB2bCustomerNavigationDetailsx2l2pLDs> GetCustomerNavigationDetailsAsync(Calritro.APP.Utility.wcfCustomer.CustomerSearchParams cobject, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ICustomerService/CustomerOpportunityRemove", ReplyAction="http://tempuri.org/ICustomerService/CustomerOpportunityRemoveResponse")]
        Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfboolean CustomerOpportunityRemove(Calritro.APP.Utility.wcfCustomer.B2BCustomerSetupData searchParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ICustomerService/CustomerOpportunityRemove", ReplyAction="http://tempuri.org/ICustomerService/CustomerOpportunityRemoveResponse")]
        System.Threading.Tasks.Task<Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfboolean> CustomerOpportunityRemoveAsync(Calritro.APP.Utility.wcfCustomer.B2BCustomerSetupData searchParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ICustomerService/CustomerContactCommunicationRemove", ReplyAction="http://tempuri.org/ICustomerService/CustomerContactCommunicationRemoveResponse")]
        Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfboolean CustomerContactCommunicationRemove(Calritro.APP.Utility.wcfCustomer.B2BCustomerContactCommunication searchParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ICustomerService/CustomerContactCommunicationRemove", ReplyAction="http://tempuri.org/ICustomerService/CustomerContactCommunicationRemoveResponse")]
        System.Threading.Tasks.Task<Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfboolean> CustomerContactCommunicationRemoveAsync(Calritro.APP.Utility.wcfCustomer.B2BCustomerContactCommunication searchParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ICustomerService/CustomerActivityHistoryDetailsGet", ReplyAction="http://tempuri.org/ICustomerService/CustomerActivityHistoryDetailsGetResponse")]
        Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfB2bCustomerActivityHistoryDetailsx2l2pLDs CustomerActivityHistoryDetailsGet(Calritro.APP.Utility.wcfCustomer.ActivityHistorySearchParam searchParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ICustomerService/CustomerActivityHistoryDetailsGet", ReplyAction="http://tempuri.org/ICustomerService/CustomerActivityHistoryDetailsGetResponse")]
        System.Threading.Tasks.Task<Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfB2bCustomerActivityHistoryDetailsx2l2pLDs> CustomerActivityHistoryDetailsGetAsync(Calritro.APP.Utility.wcfCustomer.ActivityHistorySearchParam searchParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ICustomerService/ConnectionUsageInfoUpload", ReplyAction="http://tempuri.org/ICustomerService/ConnectionUsageInfoUploadResponse")]
        Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfConnectionUsageImportx2l2pLDs ConnectionUsageInfoUpload(Calritro.APP.Utility.wcfCustomer.ConnectionUsageImport connectionUsageImport, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ICustomerService/ConnectionUsageInfoUpload", ReplyAction="http://tempuri.org/ICustomerService/ConnectionUsageInfoUploadResponse")]
        System.Threading.Tasks.Task<Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfConnectionUsageImportx2l2pLDs> ConnectionUsageInfoUploadAsync(Calritro.APP.Utility.wcfCustomer.ConnectionUsageImport connectionUsageImport, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ICustomerService/GetUsageAndCommission", ReplyAction="http://tempuri.org/ICustomerService/GetUsageAndCommissionResponse")]
        Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfUsageAndCommissionDetailsx2l2pLDs GetUsageAndCommission(Calritro.APP.Utility.wcfCustomer.UsageAndCommissionSearchParams searchParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ICustomerService/GetUsageAndCommission", ReplyAction="http://tempuri.org/ICustomerService/GetUsageAndCommissionResponse")]
        System.Threading.Tasks.Task<Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfUsageAndCommissionDetailsx2l2pLDs> GetUsageAndCommissionAsync(Calritro.APP.Utility.wcfCustomer.UsageAndCommissionSearchParams searchParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ICustomerService/GetProofAndDocumentDetailes", ReplyAction="http://tempuri.org/ICustomerService/GetProofAndDocumentDetailesResponse")]
        Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfProofAndDocumentx2l2pLDs GetProofAndDocumentDetailes(Calritro.APP.Utility.wcfCustomer.ProofAndDocumentSearchParams searchParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ICustomerService/GetProofAndDocumentDetailes", ReplyAction="http://tempuri.org/ICustomerService/GetProofAndDocumentDetailesResponse")]
        System.Threading.Tasks.Task<Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfProofAndDocumentx2l2pLDs> GetProofAndDocumentDetailesAsync(Calritro.APP.Utility.wcfCustomer.ProofAndDocumentSearchParams searchParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ICustomerService/RemoveProofDetailes", ReplyAction="http://tempuri.org/ICustomerService/RemoveProofDetailesResponse")]
        Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfboolean RemoveProofDetailes(Calritro.APP.Utility.wcfCustomer.RemoveProof removeProof, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ICustomerService/RemoveProofDetailes", ReplyAction="http://tempuri.org/ICustomerService/RemoveProofDetailesResponse")]
        System.Threading.Tasks.Task<Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfboolean> RemoveProofDetailesAsync(Calritro.APP.Utility.wcfCustomer.RemoveProof removeProof, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ICustomerService/PersonalCustomerSearch", ReplyAction="http://tempuri.org/ICustomerService/PersonalCustomerSearchResponse")]
        Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfCustomerSearchResultForB2BCEE1WaCJ PersonalCustomerSearch(Calritro.APP.Utility.wcfCustomer.CustomerSearchParams pSearchParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ICustomerService/PersonalCustomerSearch", ReplyAction="http://tempuri.org/ICustomerService/PersonalCustomerSearchResponse")]
        System.Threading.Tasks.Task<Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfCustomerSearchResultForB2BCEE1WaCJ> PersonalCustomerSearchAsync(Calritro.APP.Utility.wcfCustomer.CustomerSearchParams pSearchParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ICustomerService/PersonalCustomerDetails", ReplyAction="http://tempuri.org/ICustomerService/PersonalCustomerDetailsResponse")]
        Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfB2BCustomerx2l2pLDs PersonalCustomerDetails(Calritro.APP.Utility.wcfCustomer.B2BCustomerSearchParam pSearchParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ICustomerService/PersonalCustomerDetails", ReplyAction="http://tempuri.org/ICustomerService/PersonalCustomerDetailsResponse")]
        System.Threading.Tasks.Task<Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfB2BCustomerx2l2pLDs> PersonalCustomerDetailsAsync(Calritro.APP.Utility.wcfCustomer.B2BCustomerSearchParam pSearchParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ICustomerService/UpdatePersonalProspectData", ReplyAction="http://tempuri.org/ICustomerService/UpdatePersonalProspectDataResponse")]
        Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfboolean UpdatePersonalProspectData(Calritro.APP.Utility.wcfCustomer.ProspectUpdateData pSearchParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ICustomerService/UpdatePersonalProspectData", ReplyAction="http://tempuri.org/ICustomerService/UpdatePersonalProspectDataResponse")]
        System.Threading.Tasks.Task<Calritro.APP.Utility.wcfCustomer.BusinessObjectOutOfboolean> UpdatePersonalProspectDataAsync(Calritro.APP.Utility.wcfCustomer.ProspectUpdateData pSearchParams, Calritro.APP.Utility.wcfCustomer.Authentication pAuthentication);
    }
}
