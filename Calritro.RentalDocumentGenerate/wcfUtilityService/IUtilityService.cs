namespace Calritro.RentalDocumentGenerate.wcfUtilityService {
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ServiceModel.ServiceContractAttribute(ConfigurationName="wcfUtilityService.IUtilityService")]
    public interface IUtilityService {
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IUtilityService/GetData", ReplyAction="http://tempuri.org/IUtilityService/GetDataResponse")]
        Calritro.RentalDocumentGenerate.wcfUtilityService.CustomerData[] GetData();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IUtilityService/GetData", ReplyAction="http://tempuri.org/IUtilityService/GetDataResponse")]
        System.Threading.Tasks.Task<Calritro.RentalDocumentGenerate.wcfUtilityService.CustomerData[]> GetDataAsync();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IUtilityService/UpdateData", ReplyAction="http://tempuri.org/IUtilityService/UpdateDataResponse")]
        bool UpdateData();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IUtilityService/UpdateData", ReplyAction="http://tempuri.org/IUtilityService/UpdateDataResponse")]
        System.Threading.Tasks.Task<bool> UpdateDataAsync();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IUtilityService/AddData", ReplyAction="http://tempuri.org/IUtilityService/AddDataResponse")]
        bool AddData();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IUtilityService/AddData", ReplyAction="http://tempuri.org/IUtilityService/AddDataResponse")]
        System.Threading.Tasks.Task<bool> AddDataAsync();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IUtilityService/DeleteData", ReplyAction="http://tempuri.org/IUtilityService/DeleteDataResponse")]
        bool DeleteData();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IUtilityService/DeleteData", ReplyAction="http://tempuri.org/IUtilityService/DeleteDataResponse")]
        System.Threading.Tasks.Task<bool> DeleteDataAsync();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IUtilityService/ReferenceDataSelect", ReplyAction="http://tempuri.org/IUtilityService/ReferenceDataSelectResponse")]
        Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfReferenceDataS1uKbDS_S ReferenceDataSelect(int[] pDataType, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IUtilityService/ReferenceDataSelect", ReplyAction="http://tempuri.org/IUtilityService/ReferenceDataSelectResponse")]
        System.Threading.Tasks.Task<Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfReferenceDataS1uKbDS_S> ReferenceDataSelectAsync(int[] pDataType, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IUtilityService/UserPermissionSelect", ReplyAction="http://tempuri.org/IUtilityService/UserPermissionSelectResponse")]
        Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfUserRightzoYDJR9s UserPermissionSelect(Calritro.RentalDocumentGenerate.wcfUtilityService.UserPermissionSelectParams pSelectParams, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IUtilityService/UserPermissionSelect", ReplyAction="http://tempuri.org/IUtilityService/UserPermissionSelectResponse")]
        System.Threading.Tasks.Task<Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfUserRightzoYDJR9s> UserPermissionSelectAsync(Calritro.RentalDocumentGenerate.wcfUtilityService.UserPermissionSelectParams pSelectParams, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IUtilityService/SystemSettingSearch", ReplyAction="http://tempuri.org/IUtilityService/SystemSettingSearchResponse")]
        Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfSystemSettingS1uKbDS_S SystemSettingSearch(Calritro.RentalDocumentGenerate.wcfUtilityService.SystemSettingSearchParams pSearchParams, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IUtilityService/SystemSettingSearch", ReplyAction="http://tempuri.org/IUtilityService/SystemSettingSearchResponse")]
        System.Threading.Tasks.Task<Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfSystemSettingS1uKbDS_S> SystemSettingSearchAsync(Calritro.RentalDocumentGenerate.wcfUtilityService.SystemSettingSearchParams pSearchParams, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IUtilityService/ApplicationChannelSettingSearch", ReplyAction="http://tempuri.org/IUtilityService/ApplicationChannelSettingSearchResponse")]
        Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfApplicationChannelSettingS1uKbDS_S ApplicationChannelSettingSearch(Calritro.RentalDocumentGenerate.wcfUtilityService.ApplicationChannelSettingSearchParams pSearchParams, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IUtilityService/ApplicationChannelSettingSearch", ReplyAction="http://tempuri.org/IUtilityService/ApplicationChannelSettingSearchResponse")]
        System.Threading.Tasks.Task<Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfApplicationChannelSettingS1uKbDS_S> ApplicationChannelSettingSearchAsync(Calritro.RentalDocumentGenerate.wcfUtilityService.ApplicationChannelSettingSearchParams pSearchParams, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IUtilityService/CompanyDetailSelect", ReplyAction="http://tempuri.org/IUtilityService/CompanyDetailSelectResponse")]
        Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfCompanyS1uKbDS_S CompanyDetailSelect(Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IUtilityService/CompanyDetailSelect", ReplyAction="http://tempuri.org/IUtilityService/CompanyDetailSelectResponse")]
        System.Threading.Tasks.Task<Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfCompanyS1uKbDS_S> CompanyDetailSelectAsync(Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IUtilityService/ApplicationList", ReplyAction="http://tempuri.org/IUtilityService/ApplicationListResponse")]
        Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfApplicationS1uKbDS_S ApplicationList(Calritro.RentalDocumentGenerate.wcfUtilityService.ApplicationSearchParam pSearchParams, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IUtilityService/ApplicationList", ReplyAction="http://tempuri.org/IUtilityService/ApplicationListResponse")]
        System.Threading.Tasks.Task<Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfApplicationS1uKbDS_S> ApplicationListAsync(Calritro.RentalDocumentGenerate.wcfUtilityService.ApplicationSearchParam pSearchParams, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IUtilityService/ImportExportTemplateSelect", ReplyAction="http://tempuri.org/IUtilityService/ImportExportTemplateSelectResponse")]
        Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfImportExportTemplatesS1uKbDS_S ImportExportTemplateSelect(Calritro.RentalDocumentGenerate.wcfUtilityService.ImportExportTemplates pImportExportTemplates, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IUtilityService/ImportExportTemplateSelect", ReplyAction="http://tempuri.org/IUtilityService/ImportExportTemplateSelectResponse")]
        System.Threading.Tasks.Task<Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfImportExportTemplatesS1uKbDS_S> ImportExportTemplateSelectAsync(Calritro.RentalDocumentGenerate.wcfUtilityService.ImportExportTemplates pImportExportTemplates, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IUtilityService/ApplicationSettingsList", ReplyAction="http://tempuri.org/IUtilityService/ApplicationSettingsListResponse")]
        Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfApplicationSetting_Pj1cVbjE ApplicationSettingsList(Calritro.RentalDocumentGenerate.wcfUtilityService.ApplicationDataSetUpSearchParam pSearchParam, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IUtilityService/ApplicationSettingsList", ReplyAction="http://tempuri.org/IUtilityService/ApplicationSettingsListResponse")]
        System.Threading.Tasks.Task<Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfApplicationSetting_Pj1cVbjE> ApplicationSettingsListAsync(Calritro.RentalDocumentGenerate.wcfUtilityService.ApplicationDataSetUpSearchParam pSearchParam, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IUtilityService/ImageSliderList", ReplyAction="http://tempuri.org/IUtilityService/ImageSliderListResponse")]
        Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfImageSlider_Pj1cVbjE ImageSliderList(Calritro.RentalDocumentGenerate.wcfUtilityService.ApplicationDataSetUpSearchParam pSearchParam, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IUtilityService/ImageSliderList", ReplyAction="http://tempuri.org/IUtilityService/ImageSliderListResponse")]
        System.Threading.Tasks.Task<Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfImageSlider_Pj1cVbjE> ImageSliderListAsync(Calritro.RentalDocumentGenerate.wcfUtilityService.ApplicationDataSetUpSearchParam pSearchParam, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IUtilityService/GetIDsforObjectNavigation", ReplyAction="http://tempuri.org/IUtilityService/GetIDsforObjectNavigationResponse")]
        Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOflong GetIDsforObjectNavigation(Calritro.RentalDocumentGenerate.wcfUtilityService.ObjectNavigSearchParam pSearchParams, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IUtilityService/GetIDsforObjectNavigation", ReplyAction="http://tempuri.org/IUtilityService/GetIDsforObjectNavigationResponse")]
        System.Threading.Tasks.Task<Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOflong> GetIDsforObjectNavigationAsync(Calritro.RentalDocumentGenerate.wcfUtilityService.ObjectNavigSearchParam pSearchParams, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IUtilityService/CacheKeyList", ReplyAction="http://tempuri.org/IUtilityService/CacheKeyListResponse")]
        Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfCacheItemModel_Pj1cVbjE CacheKeyList(Calritro.RentalDocumentGenerate.wcfUtilityService.ApplicationDataSetUpSearchParam pSearchParam, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IUtilityService/CacheKeyList", ReplyAction="http://tempuri.org/IUtilityService/CacheKeyListResponse")]
        System.Threading.Tasks.Task<Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfCacheItemModel_Pj1cVbjE> CacheKeyListAsync(Calritro.RentalDocumentGenerate.wcfUtilityService.ApplicationDataSetUpSearchParam pSearchParam, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IUtilityService/LanguageList", ReplyAction="http://tempuri.org/IUtilityService/LanguageListResponse")]
        Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfLanguageS1uKbDS_S LanguageList(Calritro.RentalDocumentGenerate.wcfUtilityService.LanguageSearchParams pSearchParams, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IUtilityService/LanguageList", ReplyAction="http://tempuri.org/IUtilityService/LanguageListResponse")]
        System.Threading.Tasks.Task<Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfLanguageS1uKbDS_S> LanguageListAsync(Calritro.RentalDocumentGenerate.wcfUtilityService.LanguageSearchParams pSearchParams, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IUtilityService/LicenceControlSelect", ReplyAction="http://tempuri.org/IUtilityService/LicenceControlSelectResponse")]
        Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfLicenseControlS1uKbDS_S LicenceControlSelect(Calritro.RentalDocumentGenerate.wcfUtilityService.LicenseControl pSearchParams, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentications);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IUtilityService/LicenceControlSelect", ReplyAction="http://tempuri.org/IUtilityService/LicenceControlSelectResponse")]
        System.Threading.Tasks.Task<Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfLicenseControlS1uKbDS_S> LicenceControlSelectAsync(Calritro.RentalDocumentGenerate.wcfUtilityService.LicenseControl pSearchParams, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentications);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IUtilityService/GetServiceProviderList", ReplyAction="http://tempuri.org/IUtilityService/GetServiceProviderListResponse")]
        Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfServiceProviderS1uKbDS_S GetServiceProviderList(Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IUtilityService/GetServiceProviderList", ReplyAction="http://tempuri.org/IUtilityService/GetServiceProviderListResponse")]
        System.Threading.Tasks.Task<Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfServiceProviderS1uKbDS_S> GetServiceProviderListAsync(Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IUtilityService/NetworkList", ReplyAction="http://tempuri.org/IUtilityService/NetworkListResponse")]
        Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfNetworkS1uKbDS_S NetworkList(Calritro.RentalDocumentGenerate.wcfUtilityService.NetworkSetupSearchParam pSearchParams, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IUtilityService/NetworkList", ReplyAction="http://tempuri.org/IUtilityService/NetworkListResponse")]
        System.Threading.Tasks.Task<Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfNetworkS1uKbDS_S> NetworkListAsync(Calritro.RentalDocumentGenerate.wcfUtilityService.NetworkSetupSearchParam pSearchParams, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IUtilityService/ConnectionDurationList", ReplyAction="http://tempuri.org/IUtilityService/ConnectionDurationListResponse")]
        Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfConnectionDurationS1uKbDS_S ConnectionDurationList(Calritro.RentalDocumentGenerate.wcfUtilityService.ConnectionDurationSearchParams pSearchParams, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IUtilityService/ConnectionDurationList", ReplyAction="http://tempuri.org/IUtilityService/ConnectionDurationListResponse")]
        System.Threading.Tasks.Task<Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfConnectionDurationS1uKbDS_S> ConnectionDurationListAsync(Calritro.RentalDocumentGenerate.wcfUtilityService.ConnectionDurationSearchParams pSearchParams, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IUtilityService/ImportExportTemplatesSelect", ReplyAction="http://tempuri.org/IUtilityService/ImportExportTemplatesSelectResponse")]
        Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfImportExportTemplatesS1uKbDS_S ImportExportTemplatesSelect(Calritro.RentalDocumentGenerate.wcfUtilityService.ImportExportTemplates pImportExportTemplates, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IUtilityService/ImportExportTemplatesSelect", ReplyAction="http://tempuri.org/IUtilityService/ImportExportTemplatesSelectResponse")]
        System.Threading.Tasks.Task<Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfImportExportTemplatesS1uKbDS_S> ImportExportTemplatesSelectAsync(Calritro.RentalDocumentGenerate.wcfUtilityService.ImportExportTemplates pImportExportTemplates, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IUtilityService/GetScreenFields", ReplyAction="http://tempuri.org/IUtilityService/GetScreenFieldsResponse")]
        Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfScreenFieldsS1uKbDS_S GetScreenFields(int ScreenID, int SectionID, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IUtilityService/GetScreenFields", ReplyAction="http://tempuri.org/IUtilityService/GetScreenFieldsResponse")]
        System.Threading.Tasks.Task<Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfScreenFieldsS1uKbDS_S> GetScreenFieldsAsync(int ScreenID, int SectionID, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IUtilityService/UpdateScreenFields", ReplyAction="http://tempuri.org/IUtilityService/UpdateScreenFieldsResponse")]
        Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfint UpdateScreenFields(Calritro.RentalDocumentGenerate.wcfUtilityService.ScreenFields pReqData, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IUtilityService/UpdateScreenFields", ReplyAction="http://tempuri.org/IUtilityService/UpdateScreenFieldsResponse")]
        System.Threading.Tasks.Task<Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfint> UpdateScreenFieldsAsync(Calritro.RentalDocumentGenerate.wcfUtilityService.ScreenFields pReqData, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IUtilityService/IntegrationServiceDetailGet", ReplyAction="http://tempuri.org/IUtilityService/IntegrationServiceDetailGetResponse")]
        Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfIntergrationServiceModelS1uKbDS_S IntegrationServiceDetailGet(Calritro.RentalDocumentGenerate.wcfUtilityService.IntergrationServiceModel pSearchParams, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IUtilityService/IntegrationServiceDetailGet", ReplyAction="http://tempuri.org/IUtilityService/IntegrationServiceDetailGetResponse")]
        System.Threading.Tasks.Task<Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfIntergrationServiceModelS1uKbDS_S> IntegrationServiceDetailGetAsync(Calritro.RentalDocumentGenerate.wcfUtilityService.IntergrationServiceModel pSearchParams, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IUtilityService/GetConnectionCategoryWiseNetworkServiceProviderList" +
            "", ReplyAction="http://tempuri.org/IUtilityService/GetConnectionCategoryWiseNetworkServiceProviderListRes" +
            "ponse")]
        Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfConnectionCategoryNetworkServiceProviderpgt4QQUI GetConnectionCategoryWiseNetworkServiceProviderList(Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IUtilityService/GetConnectionCategoryWiseNetworkServiceProviderList" +
            "", ReplyAction="http://tempuri.org/IUtilityService/GetConnectionCategoryWiseNetworkServiceProviderListRes" +
            "ponse")]
        System.Threading.Tasks.Task<Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfConnectionCategoryNetworkServiceProviderpgt4QQUI> GetConnectionCategoryWiseNetworkServiceProviderListAsync(Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IUtilityService/GetAppointmentStausListB2b", ReplyAction="http://tempuri.org/IUtilityService/GetAppointmentStausListB2bResponse")]
        Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfAppointmentStatusModelS1uKbDS_S GetAppointmentStausListB2b(Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IUtilityService/GetAppointmentStausListB2b", ReplyAction="http://tempuri.org/IUtilityService/GetAppointmentStausListB2bResponse")]
        System.Threading.Tasks.Task<Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfAppointmentStatusModelS1uKbDS_S> GetAppointmentStausListB2bAsync(Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IUtilityService/GetEmployeeSiteList", ReplyAction="http://tempuri.org/IUtilityService/GetEmployeeSiteListResponse")]
        Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfSiteS1uKbDS_S GetEmployeeSiteList(int EmployeeID, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IUtilityService/GetEmployeeSiteList", ReplyAction="http://tempuri.org/IUtilityService/GetEmployeeSiteListResponse")]
        System.Threading.Tasks.Task<Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfSiteS1uKbDS_S> GetEmployeeSiteListAsync(int EmployeeID, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IUtilityService/GetChannelInfo", ReplyAction="http://tempuri.org/IUtilityService/GetChannelInfoResponse")]
        Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfChannelS1uKbDS_S GetChannelInfo(int channelID, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IUtilityService/GetChannelInfo", ReplyAction="http://tempuri.org/IUtilityService/GetChannelInfoResponse")]
        System.Threading.Tasks.Task<Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfChannelS1uKbDS_S> GetChannelInfoAsync(int channelID, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IUtilityService/HtmlTemplateList", ReplyAction="http://tempuri.org/IUtilityService/HtmlTemplateListResponse")]
        Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfCustoziableReportTemplateComplexS1uKbDS_S HtmlTemplateList(Calritro.RentalDocumentGenerate.wcfUtilityService.CustoziableReportTemplateSearchParams searchParams, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IUtilityService/HtmlTemplateList", ReplyAction="http://tempuri.org/IUtilityService/HtmlTemplateListResponse")]
        System.Threading.Tasks.Task<Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfCustoziableReportTemplateComplexS1uKbDS_S> HtmlTemplateListAsync(Calritro.RentalDocumentGenerate.wcfUtilityService.CustoziableReportTemplateSearchParams searchParams, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IUtilityService/EmailContentSelect", ReplyAction="http://tempuri.org/IUtilityService/EmailContentSelectResponse")]
        Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfEmailDetailsS1uKbDS_S EmailContentSelect(int MailID, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IUtilityService/EmailContentSelect", ReplyAction="http://tempuri.org/IUtilityService/EmailContentSelectResponse")]
        System.Threading.Tasks.Task<Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfEmailDetailsS1uKbDS_S> EmailContentSelectAsync(int MailID, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IUtilityService/SaveCustomizableReportTemplate", ReplyAction="http://tempuri.org/IUtilityService/SaveCustomizableReportTemplateResponse")]
        Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfCustoziableReportTemplateS1uKbDS_S SaveCustomizableReportTemplate(Calritro.RentalDocumentGenerate.wcfUtilityService.CustoziableReportTemplate saveParams, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IUtilityService/SaveCustomizableReportTemplate", ReplyAction="http://tempuri.org/IUtilityService/SaveCustomizableReportTemplateResponse")]
        System.Threading.Tasks.Task<Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfCustoziableReportTemplateS1uKbDS_S> SaveCustomizableReportTemplateAsync(Calritro.RentalDocumentGenerate.wcfUtilityService.CustoziableReportTemplate saveParams, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IUtilityService/CustomizableReportTemplateGet", ReplyAction="http://tempuri.org/IUtilityService/CustomizableReportTemplateGetResponse")]
        Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfCustoziableReportTemplateS1uKbDS_S CustomizableReportTemplateGet(Calritro.RentalDocumentGenerate.wcfUtilityService.CustoziableReportTemplateSearchParams searchParams, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IUtilityService/CustomizableReportTemplateGet", ReplyAction="http://tempuri.org/IUtilityService/CustomizableReportTemplateGetResponse")]
        System.Threading.Tasks.Task<Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfCustoziableReportTemplateS1uKbDS_S> CustomizableReportTemplateGetAsync(Calritro.RentalDocumentGenerate.wcfUtilityService.CustoziableReportTemplateSearchParams searchParams, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IUtilityService/GetCustomizablePageContent", ReplyAction="http://tempuri.org/IUtilityService/GetCustomizablePageContentResponse")]
        Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfCustomizableReportTemplateDetailS1uKbDS_S GetCustomizablePageContent(Calritro.RentalDocumentGenerate.wcfUtilityService.CustoziableReportTemplateSearchParams searchParam, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IUtilityService/GetCustomizablePageContent", ReplyAction="http://tempuri.org/IUtilityService/GetCustomizablePageContentResponse")]
        System.Threading.Tasks.Task<Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfCustomizableReportTemplateDetailS1uKbDS_S> GetCustomizablePageContentAsync(Calritro.RentalDocumentGenerate.wcfUtilityService.CustoziableReportTemplateSearchParams searchParam, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IUtilityService/SaveWebSesssionData", ReplyAction="http://tempuri.org/IUtilityService/SaveWebSesssionDataResponse")]
        Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfWebSessionDataModelS1uKbDS_S SaveWebSesssionData(Calritro.RentalDocumentGenerate.wcfUtilityService.WebSessionDataModel mdl, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IUtilityService/SaveWebSesssionData", ReplyAction="http://tempuri.org/IUtilityService/SaveWebSesssionDataResponse")]
        System.Threading.Tasks.Task<Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfWebSessionDataModelS1uKbDS_S> SaveWebSesssionDataAsync(Calritro.RentalDocumentGenerate.wcfUtilityService.WebSessionDataModel mdl, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IUtilityService/WebSessionDatGet", ReplyAction="http://tempuri.org/IUtilityService/WebSessionDatGetResponse")]
        Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfWebSessionDataModelS1uKbDS_S WebSessionDatGet(Calritro.RentalDocumentGenerate.wcfUtilityService.WebSessionDataModel mdl, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IUtilityService/WebSessionDatGet", ReplyAction="http://tempuri.org/IUtilityService/WebSessionDatGetResponse")]
        System.Threading.Tasks.Task<Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfWebSessionDataModelS1uKbDS_S> WebSessionDatGetAsync(Calritro.RentalDocumentGenerate.wcfUtilityService.WebSessionDataModel mdl, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IUtilityService/SaveEmail", ReplyAction="http://tempuri.org/IUtilityService/SaveEmailResponse")]
        Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfboolean SaveEmail(Calritro.RentalDocumentGenerate.wcfUtilityService.EmailSaveModel emailSave, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IUtilityService/SaveEmail", ReplyAction="http://tempuri.org/IUtilityService/SaveEmailResponse")]
        System.Threading.Tasks.Task<Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfboolean> SaveEmailAsync(Calritro.RentalDocumentGenerate.wcfUtilityService.EmailSaveModel emailSave, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IUtilityService/ProspectSentDetailsGet", ReplyAction="http://tempuri.org/IUtilityService/ProspectSentDetailsGetResponse")]
        Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfEmailSaveModelS1uKbDS_S ProspectSentDetailsGet(Calritro.RentalDocumentGenerate.wcfUtilityService.EmailSaveModel details, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IUtilityService/ProspectSentDetailsGet", ReplyAction="http://tempuri.org/IUtilityService/ProspectSentDetailsGetResponse")]
        System.Threading.Tasks.Task<Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfEmailSaveModelS1uKbDS_S> ProspectSentDetailsGetAsync(Calritro.RentalDocumentGenerate.wcfUtilityService.EmailSaveModel details, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IUtilityService/DashBoardEmailGet", ReplyAction="http://tempuri.org/IUtilityService/DashBoardEmailGetResponse")]
        Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfEmailListReturnModelgTURdkBP DashBoardEmailGet(Calritro.RentalDocumentGenerate.wcfUtilityService.EmailListSearchParams searchParams, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IUtilityService/DashBoardEmailGet", ReplyAction="http://tempuri.org/IUtilityService/DashBoardEmailGetResponse")]
        System.Threading.Tasks.Task<Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfEmailListReturnModelgTURdkBP> DashBoardEmailGetAsync(Calritro.RentalDocumentGenerate.wcfUtilityService.EmailListSearchParams searchParams, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IUtilityService/DashBoardGetNextProspectToCall", ReplyAction="http://tempuri.org/IUtilityService/DashBoardGetNextProspectToCallResponse")]
        Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfDashBoardCampainProspectgTURdkBP DashBoardGetNextProspectToCall(Calritro.RentalDocumentGenerate.wcfUtilityService.DashBoardCampainGetNextProspectToCall searchParams, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IUtilityService/DashBoardGetNextProspectToCall", ReplyAction="http://tempuri.org/IUtilityService/DashBoardGetNextProspectToCallResponse")]
        System.Threading.Tasks.Task<Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfDashBoardCampainProspectgTURdkBP> DashBoardGetNextProspectToCallAsync(Calritro.RentalDocumentGenerate.wcfUtilityService.DashBoardCampainGetNextProspectToCall searchParams, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IUtilityService/DashBoardEmailActions", ReplyAction="http://tempuri.org/IUtilityService/DashBoardEmailActionsResponse")]
        Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfEmailActionResultgTURdkBP DashBoardEmailActions(Calritro.RentalDocumentGenerate.wcfUtilityService.EmailListSearchParams searchParams, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IUtilityService/DashBoardEmailActions", ReplyAction="http://tempuri.org/IUtilityService/DashBoardEmailActionsResponse")]
        System.Threading.Tasks.Task<Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfEmailActionResultgTURdkBP> DashBoardEmailActionsAsync(Calritro.RentalDocumentGenerate.wcfUtilityService.EmailListSearchParams searchParams, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IUtilityService/DashBoardNotificationCountGet", ReplyAction="http://tempuri.org/IUtilityService/DashBoardNotificationCountGetResponse")]
        Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfDashBoardNotificationModelgTURdkBP DashBoardNotificationCountGet(int loggedUserID, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IUtilityService/DashBoardNotificationCountGet", ReplyAction="http://tempuri.org/IUtilityService/DashBoardNotificationCountGetResponse")]
        System.Threading.Tasks.Task<Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfDashBoardNotificationModelgTURdkBP> DashBoardNotificationCountGetAsync(int loggedUserID, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IUtilityService/GetDetailsForNotificationAreaDetails", ReplyAction="http://tempuri.org/IUtilityService/GetDetailsForNotificationAreaDetailsResponse")]
        Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfDashBoardNotificationModelDetailItemgTURdkBP GetDetailsForNotificationAreaDetails(Calritro.RentalDocumentGenerate.wcfUtilityService.NotificationSearchParams sp, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IUtilityService/GetDetailsForNotificationAreaDetails", ReplyAction="http://tempuri.org/IUtilityService/GetDetailsForNotificationAreaDetailsResponse")]
        System.Threading.Tasks.Task<Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfDashBoardNotificationModelDetailItemgTURdkBP> GetDetailsForNotificationAreaDetailsAsync(Calritro.RentalDocumentGenerate.wcfUtilityService.NotificationSearchParams sp, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IUtilityService/DashBoardTaskGet", ReplyAction="http://tempuri.org/IUtilityService/DashBoardTaskGetResponse")]
        Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfTaskListReturnModelgTURdkBP DashBoardTaskGet(Calritro.RentalDocumentGenerate.wcfUtilityService.TaskListSearchParams searchParams, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IUtilityService/DashBoardTaskGet", ReplyAction="http://tempuri.org/IUtilityService/DashBoardTaskGetResponse")]
        System.Threading.Tasks.Task<Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfTaskListReturnModelgTURdkBP> DashBoardTaskGetAsync(Calritro.RentalDocumentGenerate.wcfUtilityService.TaskListSearchParams searchParams, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IUtilityService/DashBoardTaskSelect", ReplyAction="http://tempuri.org/IUtilityService/DashBoardTaskSelectResponse")]
        Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfTaskListItemgTURdkBP DashBoardTaskSelect(Calritro.RentalDocumentGenerate.wcfUtilityService.TaskListSearchParams searchParams, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IUtilityService/DashBoardTaskSelect", ReplyAction="http://tempuri.org/IUtilityService/DashBoardTaskSelectResponse")]
        System.Threading.Tasks.Task<Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfTaskListItemgTURdkBP> DashBoardTaskSelectAsync(Calritro.RentalDocumentGenerate.wcfUtilityService.TaskListSearchParams searchParams, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IUtilityService/DashBoardTaskSave", ReplyAction="http://tempuri.org/IUtilityService/DashBoardTaskSaveResponse")]
        Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfint DashBoardTaskSave(Calritro.RentalDocumentGenerate.wcfUtilityService.TaskItemForSave saveParams, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IUtilityService/DashBoardTaskSave", ReplyAction="http://tempuri.org/IUtilityService/DashBoardTaskSaveResponse")]
        System.Threading.Tasks.Task<Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfint> DashBoardTaskSaveAsync(Calritro.RentalDocumentGenerate.wcfUtilityService.TaskItemForSave saveParams, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IUtilityService/EmployeeDetailsGet", ReplyAction="http://tempuri.org/IUtilityService/EmployeeDetailsGetResponse")]
        Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfEmployeeEnityDataS1uKbDS_S EmployeeDetailsGet(Calritro.RentalDocumentGenerate.wcfUtilityService.EmployeeEnityData searchParams, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IUtilityService/EmployeeDetailsGet", ReplyAction="http://tempuri.org/IUtilityService/EmployeeDetailsGetResponse")]
        System.Threading.Tasks.Task<Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfEmployeeEnityDataS1uKbDS_S> EmployeeDetailsGetAsync(Calritro.RentalDocumentGenerate.wcfUtilityService.EmployeeEnityData searchParams, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IUtilityService/EmployeeTimeLineDataGet", ReplyAction="http://tempuri.org/IUtilityService/EmployeeTimeLineDataGetResponse")]
        Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfTimeLineS1uKbDS_S EmployeeTimeLineDataGet(Calritro.RentalDocumentGenerate.wcfUtilityService.TimeLineSearchParam searchParams, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IUtilityService/EmployeeTimeLineDataGet", ReplyAction="http://tempuri.org/IUtilityService/EmployeeTimeLineDataGetResponse")]
        System.Threading.Tasks.Task<Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfTimeLineS1uKbDS_S> EmployeeTimeLineDataGetAsync(Calritro.RentalDocumentGenerate.wcfUtilityService.TimeLineSearchParam searchParams, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IUtilityService/EmployeeTimeLineDataDelete", ReplyAction="http://tempuri.org/IUtilityService/EmployeeTimeLineDataDeleteResponse")]
        Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfboolean EmployeeTimeLineDataDelete(Calritro.RentalDocumentGenerate.wcfUtilityService.TimeLineSearchParam searchParams, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IUtilityService/EmployeeTimeLineDataDelete", ReplyAction="http://tempuri.org/IUtilityService/EmployeeTimeLineDataDeleteResponse")]
        System.Threading.Tasks.Task<Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfboolean> EmployeeTimeLineDataDeleteAsync(Calritro.RentalDocumentGenerate.wcfUtilityService.TimeLineSearchParam searchParams, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IUtilityService/TimeLineStatusGet", ReplyAction="http://tempuri.org/IUtilityService/TimeLineStatusGetResponse")]
        Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfint TimeLineStatusGet(Calritro.RentalDocumentGenerate.wcfUtilityService.TimeLineSearchParam searchParams, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IUtilityService/TimeLineStatusGet", ReplyAction="http://tempuri.org/IUtilityService/TimeLineStatusGetResponse")]
        System.Threading.Tasks.Task<Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfint> TimeLineStatusGetAsync(Calritro.RentalDocumentGenerate.wcfUtilityService.TimeLineSearchParam searchParams, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IUtilityService/ExcelDataExport", ReplyAction="http://tempuri.org/IUtilityService/ExcelDataExportResponse")]
        Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfbase64Binary ExcelDataExport(Calritro.RentalDocumentGenerate.wcfUtilityService.ExportFileSearchParams pSearchParams, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IUtilityService/ExcelDataExport", ReplyAction="http://tempuri.org/IUtilityService/ExcelDataExportResponse")]
        System.Threading.Tasks.Task<Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfbase64Binary> ExcelDataExportAsync(Calritro.RentalDocumentGenerate.wcfUtilityService.ExportFileSearchParams pSearchParams, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IUtilityService/DashBoardScheduleGet", ReplyAction="http://tempuri.org/IUtilityService/DashBoardScheduleGetResponse")]
        Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfScheduleListReturnModelgTURdkBP DashBoardScheduleGet(Calritro.RentalDocumentGenerate.wcfUtilityService.ScheduleListSearchParams searchParams, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IUtilityService/DashBoardScheduleGet", ReplyAction="http://tempuri.org/IUtilityService/DashBoardScheduleGetResponse")]
        System.Threading.Tasks.Task<Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfScheduleListReturnModelgTURdkBP> DashBoardScheduleGetAsync(Calritro.RentalDocumentGenerate.wcfUtilityService.ScheduleListSearchParams searchParams, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IUtilityService/GetReverseVatData", ReplyAction="http://tempuri.org/IUtilityService/GetReverseVatDataResponse")]
        Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfReverseVatS1uKbDS_S GetReverseVatData(Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IUtilityService/GetReverseVatData", ReplyAction="http://tempuri.org/IUtilityService/GetReverseVatDataResponse")]
        System.Threading.Tasks.Task<Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfReverseVatS1uKbDS_S> GetReverseVatDataAsync(Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IUtilityService/GetRentalAgreementTemplates", ReplyAction="http://tempuri.org/IUtilityService/GetRentalAgreementTemplatesResponse")]
        Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfAgreementTemplateResultS1uKbDS_S GetRentalAgreementTemplates(Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IUtilityService/GetRentalAgreementTemplates", ReplyAction="http://tempuri.org/IUtilityService/GetRentalAgreementTemplatesResponse")]
        System.Threading.Tasks.Task<Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfAgreementTemplateResultS1uKbDS_S> GetRentalAgreementTemplatesAsync(Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication);
    }
}
