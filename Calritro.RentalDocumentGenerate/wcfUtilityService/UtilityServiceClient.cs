#pragma warning disable 1591

namespace Calritro.RentalDocumentGenerate.wcfUtilityService {
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    public class UtilityServiceClient : System.ServiceModel.ClientBase<IUtilityService>, IUtilityService {
        
        public UtilityServiceClient() {
        }
        
        public UtilityServiceClient(string endpointConfigurationName) : 
                base(endpointConfigurationName) {
        }
        
        public UtilityServiceClient(string endpointConfigurationName, string remoteAddress) : 
                base(endpointConfigurationName, remoteAddress) {
        }
        
        public UtilityServiceClient(string endpointConfigurationName, System.ServiceModel.EndpointAddress remoteAddress) : 
                base(endpointConfigurationName, remoteAddress) {
        }
        
        public UtilityServiceClient(System.ServiceModel.Channels.Binding binding, System.ServiceModel.EndpointAddress remoteAddress) : 
                base(binding, remoteAddress) {
        }
        
        public Calritro.RentalDocumentGenerate.wcfUtilityService.CustomerData[] GetData() {
            return base.Channel.GetData();
        }
        
        public System.Threading.Tasks.Task<Calritro.RentalDocumentGenerate.wcfUtilityService.CustomerData[]> GetDataAsync() {
            return base.Channel.GetDataAsync();
        }
        
        public bool UpdateData() {
            return base.Channel.UpdateData();
        }
        
        public System.Threading.Tasks.Task<bool> UpdateDataAsync() {
            return base.Channel.UpdateDataAsync();
        }
        
        public bool AddData() {
            return base.Channel.AddData();
        }
        
        public System.Threading.Tasks.Task<bool> AddDataAsync() {
            return base.Channel.AddDataAsync();
        }
        
        public bool DeleteData() {
            return base.Channel.DeleteData();
        }
        
        public System.Threading.Tasks.Task<bool> DeleteDataAsync() {
            return base.Channel.DeleteDataAsync();
        }
        
        public Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfReferenceDataS1uKbDS_S ReferenceDataSelect(int[] pDataType, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.ReferenceDataSelect(pDataType, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfReferenceDataS1uKbDS_S> ReferenceDataSelectAsync(int[] pDataType, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.ReferenceDataSelectAsync(pDataType, pAuthentication);
        }
        
        public Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfUserRightzoYDJR9s UserPermissionSelect(Calritro.RentalDocumentGenerate.wcfUtilityService.UserPermissionSelectParams pSelectParams, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.UserPermissionSelect(pSelectParams, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfUserRightzoYDJR9s> UserPermissionSelectAsync(Calritro.RentalDocumentGenerate.wcfUtilityService.UserPermissionSelectParams pSelectParams, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.UserPermissionSelectAsync(pSelectParams, pAuthentication);
        }
        
        public Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfSystemSettingS1uKbDS_S SystemSettingSearch(Calritro.RentalDocumentGenerate.wcfUtilityService.SystemSettingSearchParams pSearchParams, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.SystemSettingSearch(pSearchParams, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfSystemSettingS1uKbDS_S> SystemSettingSearchAsync(Calritro.RentalDocumentGenerate.wcfUtilityService.SystemSettingSearchParams pSearchParams, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.SystemSettingSearchAsync(pSearchParams, pAuthentication);
        }
        
        public Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfApplicationChannelSettingS1uKbDS_S ApplicationChannelSettingSearch(Calritro.RentalDocumentGenerate.wcfUtilityService.ApplicationChannelSettingSearchParams pSearchParams, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.ApplicationChannelSettingSearch(pSearchParams, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfApplicationChannelSettingS1uKbDS_S> ApplicationChannelSettingSearchAsync(Calritro.RentalDocumentGenerate.wcfUtilityService.ApplicationChannelSettingSearchParams pSearchParams, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.ApplicationChannelSettingSearchAsync(pSearchParams, pAuthentication);
        }
        
        public Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfCompanyS1uKbDS_S CompanyDetailSelect(Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.CompanyDetailSelect(pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfCompanyS1uKbDS_S> CompanyDetailSelectAsync(Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.CompanyDetailSelectAsync(pAuthentication);
        }
        
        public Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfApplicationS1uKbDS_S ApplicationList(Calritro.RentalDocumentGenerate.wcfUtilityService.ApplicationSearchParam pSearchParams, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.ApplicationList(pSearchParams, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfApplicationS1uKbDS_S> ApplicationListAsync(Calritro.RentalDocumentGenerate.wcfUtilityService.ApplicationSearchParam pSearchParams, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.ApplicationListAsync(pSearchParams, pAuthentication);
        }
        
        public Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfImportExportTemplatesS1uKbDS_S ImportExportTemplateSelect(Calritro.RentalDocumentGenerate.wcfUtilityService.ImportExportTemplates pImportExportTemplates, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.ImportExportTemplateSelect(pImportExportTemplates, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfImportExportTemplatesS1uKbDS_S> ImportExportTemplateSelectAsync(Calritro.RentalDocumentGenerate.wcfUtilityService.ImportExportTemplates pImportExportTemplates, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.ImportExportTemplateSelectAsync(pImportExportTemplates, pAuthentication);
        }
        
        public Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfApplicationSetting_Pj1cVbjE ApplicationSettingsList(Calritro.RentalDocumentGenerate.wcfUtilityService.ApplicationDataSetUpSearchParam pSearchParam, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.ApplicationSettingsList(pSearchParam, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfApplicationSetting_Pj1cVbjE> ApplicationSettingsListAsync(Calritro.RentalDocumentGenerate.wcfUtilityService.ApplicationDataSetUpSearchParam pSearchParam, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.ApplicationSettingsListAsync(pSearchParam, pAuthentication);
        }
        
        public Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfImageSlider_Pj1cVbjE ImageSliderList(Calritro.RentalDocumentGenerate.wcfUtilityService.ApplicationDataSetUpSearchParam pSearchParam, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.ImageSliderList(pSearchParam, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfImageSlider_Pj1cVbjE> ImageSliderListAsync(Calritro.RentalDocumentGenerate.wcfUtilityService.ApplicationDataSetUpSearchParam pSearchParam, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.ImageSliderListAsync(pSearchParam, pAuthentication);
        }
        
        public Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOflong GetIDsforObjectNavigation(Calritro.RentalDocumentGenerate.wcfUtilityService.ObjectNavigSearchParam pSearchParams, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.GetIDsforObjectNavigation(pSearchParams, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOflong> GetIDsforObjectNavigationAsync(Calritro.RentalDocumentGenerate.wcfUtilityService.ObjectNavigSearchParam pSearchParams, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.GetIDsforObjectNavigationAsync(pSearchParams, pAuthentication);
        }
        
        public Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfCacheItemModel_Pj1cVbjE CacheKeyList(Calritro.RentalDocumentGenerate.wcfUtilityService.ApplicationDataSetUpSearchParam pSearchParam, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.CacheKeyList(pSearchParam, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfCacheItemModel_Pj1cVbjE> CacheKeyListAsync(Calritro.RentalDocumentGenerate.wcfUtilityService.ApplicationDataSetUpSearchParam pSearchParam, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.CacheKeyListAsync(pSearchParam, pAuthentication);
        }
        
        public Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfLanguageS1uKbDS_S LanguageList(Calritro.RentalDocumentGenerate.wcfUtilityService.LanguageSearchParams pSearchParams, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.LanguageList(pSearchParams, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfLanguageS1uKbDS_S> LanguageListAsync(Calritro.RentalDocumentGenerate.wcfUtilityService.LanguageSearchParams pSearchParams, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.LanguageListAsync(pSearchParams, pAuthentication);
        }
        
        public Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfLicenseControlS1uKbDS_S LicenceControlSelect(Calritro.RentalDocumentGenerate.wcfUtilityService.LicenseControl pSearchParams, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentications) {
            return base.Channel.LicenceControlSelect(pSearchParams, pAuthentications);
        }
        
        public System.Threading.Tasks.Task<Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfLicenseControlS1uKbDS_S> LicenceControlSelectAsync(Calritro.RentalDocumentGenerate.wcfUtilityService.LicenseControl pSearchParams, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentications) {
            return base.Channel.LicenceControlSelectAsync(pSearchParams, pAuthentications);
        }
        
        public Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfServiceProviderS1uKbDS_S GetServiceProviderList(Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.GetServiceProviderList(pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfServiceProviderS1uKbDS_S> GetServiceProviderListAsync(Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.GetServiceProviderListAsync(pAuthentication);
        }
        
        public Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfNetworkS1uKbDS_S NetworkList(Calritro.RentalDocumentGenerate.wcfUtilityService.NetworkSetupSearchParam pSearchParams, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.NetworkList(pSearchParams, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfNetworkS1uKbDS_S> NetworkListAsync(Calritro.RentalDocumentGenerate.wcfUtilityService.NetworkSetupSearchParam pSearchParams, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.NetworkListAsync(pSearchParams, pAuthentication);
        }
        
        public Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfConnectionDurationS1uKbDS_S ConnectionDurationList(Calritro.RentalDocumentGenerate.wcfUtilityService.ConnectionDurationSearchParams pSearchParams, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.ConnectionDurationList(pSearchParams, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfConnectionDurationS1uKbDS_S> ConnectionDurationListAsync(Calritro.RentalDocumentGenerate.wcfUtilityService.ConnectionDurationSearchParams pSearchParams, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.ConnectionDurationListAsync(pSearchParams, pAuthentication);
        }
        
        public Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfImportExportTemplatesS1uKbDS_S ImportExportTemplatesSelect(Calritro.RentalDocumentGenerate.wcfUtilityService.ImportExportTemplates pImportExportTemplates, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.ImportExportTemplatesSelect(pImportExportTemplates, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfImportExportTemplatesS1uKbDS_S> ImportExportTemplatesSelectAsync(Calritro.RentalDocumentGenerate.wcfUtilityService.ImportExportTemplates pImportExportTemplates, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.ImportExportTemplatesSelectAsync(pImportExportTemplates, pAuthentication);
        }
        
        public Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfScreenFieldsS1uKbDS_S GetScreenFields(int ScreenID, int SectionID, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.GetScreenFields(ScreenID, SectionID, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfScreenFieldsS1uKbDS_S> GetScreenFieldsAsync(int ScreenID, int SectionID, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.GetScreenFieldsAsync(ScreenID, SectionID, pAuthentication);
        }
        
        public Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfint UpdateScreenFields(Calritro.RentalDocumentGenerate.wcfUtilityService.ScreenFields pReqData, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.UpdateScreenFields(pReqData, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfint> UpdateScreenFieldsAsync(Calritro.RentalDocumentGenerate.wcfUtilityService.ScreenFields pReqData, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.UpdateScreenFieldsAsync(pReqData, pAuthentication);
        }
        
        public Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfIntergrationServiceModelS1uKbDS_S IntegrationServiceDetailGet(Calritro.RentalDocumentGenerate.wcfUtilityService.IntergrationServiceModel pSearchParams, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.IntegrationServiceDetailGet(pSearchParams, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfIntergrationServiceModelS1uKbDS_S> IntegrationServiceDetailGetAsync(Calritro.RentalDocumentGenerate.wcfUtilityService.IntergrationServiceModel pSearchParams, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.IntegrationServiceDetailGetAsync(pSearchParams, pAuthentication);
        }
        
        public Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfConnectionCategoryNetworkServiceProviderpgt4QQUI GetConnectionCategoryWiseNetworkServiceProviderList(Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.GetConnectionCategoryWiseNetworkServiceProviderList(pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfConnectionCategoryNetworkServiceProviderpgt4QQUI> GetConnectionCategoryWiseNetworkServiceProviderListAsync(Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.GetConnectionCategoryWiseNetworkServiceProviderListAsync(pAuthentication);
        }
        
        public Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfAppointmentStatusModelS1uKbDS_S GetAppointmentStausListB2b(Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.GetAppointmentStausListB2b(pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfAppointmentStatusModelS1uKbDS_S> GetAppointmentStausListB2bAsync(Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.GetAppointmentStausListB2bAsync(pAuthentication);
        }
        
        public Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfSiteS1uKbDS_S GetEmployeeSiteList(int EmployeeID, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.GetEmployeeSiteList(EmployeeID, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfSiteS1uKbDS_S> GetEmployeeSiteListAsync(int EmployeeID, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.GetEmployeeSiteListAsync(EmployeeID, pAuthentication);
        }
        
        public Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfChannelS1uKbDS_S GetChannelInfo(int channelID, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.GetChannelInfo(channelID, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfChannelS1uKbDS_S> GetChannelInfoAsync(int channelID, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.GetChannelInfoAsync(channelID, pAuthentication);
        }
        
        public Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfCustoziableReportTemplateComplexS1uKbDS_S HtmlTemplateList(Calritro.RentalDocumentGenerate.wcfUtilityService.CustoziableReportTemplateSearchParams searchParams, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.HtmlTemplateList(searchParams, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfCustoziableReportTemplateComplexS1uKbDS_S> HtmlTemplateListAsync(Calritro.RentalDocumentGenerate.wcfUtilityService.CustoziableReportTemplateSearchParams searchParams, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.HtmlTemplateListAsync(searchParams, pAuthentication);
        }
        
        public Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfEmailDetailsS1uKbDS_S EmailContentSelect(int MailID, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.EmailContentSelect(MailID, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfEmailDetailsS1uKbDS_S> EmailContentSelectAsync(int MailID, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.EmailContentSelectAsync(MailID, pAuthentication);
        }
        
        public Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfCustoziableReportTemplateS1uKbDS_S SaveCustomizableReportTemplate(Calritro.RentalDocumentGenerate.wcfUtilityService.CustoziableReportTemplate saveParams, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.SaveCustomizableReportTemplate(saveParams, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfCustoziableReportTemplateS1uKbDS_S> SaveCustomizableReportTemplateAsync(Calritro.RentalDocumentGenerate.wcfUtilityService.CustoziableReportTemplate saveParams, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.SaveCustomizableReportTemplateAsync(saveParams, pAuthentication);
        }
        
        public Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfCustoziableReportTemplateS1uKbDS_S CustomizableReportTemplateGet(Calritro.RentalDocumentGenerate.wcfUtilityService.CustoziableReportTemplateSearchParams searchParams, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.CustomizableReportTemplateGet(searchParams, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfCustoziableReportTemplateS1uKbDS_S> CustomizableReportTemplateGetAsync(Calritro.RentalDocumentGenerate.wcfUtilityService.CustoziableReportTemplateSearchParams searchParams, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.CustomizableReportTemplateGetAsync(searchParams, pAuthentication);
        }
        
        public Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfCustomizableReportTemplateDetailS1uKbDS_S GetCustomizablePageContent(Calritro.RentalDocumentGenerate.wcfUtilityService.CustoziableReportTemplateSearchParams searchParam, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.GetCustomizablePageContent(searchParam, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfCustomizableReportTemplateDetailS1uKbDS_S> GetCustomizablePageContentAsync(Calritro.RentalDocumentGenerate.wcfUtilityService.CustoziableReportTemplateSearchParams searchParam, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.GetCustomizablePageContentAsync(searchParam, pAuthentication);
        }
        
        public Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfWebSessionDataModelS1uKbDS_S SaveWebSesssionData(Calritro.RentalDocumentGenerate.wcfUtilityService.WebSessionDataModel mdl, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.SaveWebSesssionData(mdl, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfWebSessionDataModelS1uKbDS_S> SaveWebSesssionDataAsync(Calritro.RentalDocumentGenerate.wcfUtilityService.WebSessionDataModel mdl, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.SaveWebSesssionDataAsync(mdl, pAuthentication);
        }
        
        public Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfWebSessionDataModelS1uKbDS_S WebSessionDatGet(Calritro.RentalDocumentGenerate.wcfUtilityService.WebSessionDataModel mdl, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.WebSessionDatGet(mdl, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfWebSessionDataModelS1uKbDS_S> WebSessionDatGetAsync(Calritro.RentalDocumentGenerate.wcfUtilityService.WebSessionDataModel mdl, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.WebSessionDatGetAsync(mdl, pAuthentication);
        }
        
        public Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfboolean SaveEmail(Calritro.RentalDocumentGenerate.wcfUtilityService.EmailSaveModel emailSave, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.SaveEmail(emailSave, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfboolean> SaveEmailAsync(Calritro.RentalDocumentGenerate.wcfUtilityService.EmailSaveModel emailSave, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.SaveEmailAsync(emailSave, pAuthentication);
        }
        
        public Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfEmailSaveModelS1uKbDS_S ProspectSentDetailsGet(Calritro.RentalDocumentGenerate.wcfUtilityService.EmailSaveModel details, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.ProspectSentDetailsGet(details, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfEmailSaveModelS1uKbDS_S> ProspectSentDetailsGetAsync(Calritro.RentalDocumentGenerate.wcfUtilityService.EmailSaveModel details, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.ProspectSentDetailsGetAsync(details, pAuthentication);
        }
        
        public Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfEmailListReturnModelgTURdkBP DashBoardEmailGet(Calritro.RentalDocumentGenerate.wcfUtilityService.EmailListSearchParams searchParams, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.DashBoardEmailGet(searchParams, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfEmailListReturnModelgTURdkBP> DashBoardEmailGetAsync(Calritro.RentalDocumentGenerate.wcfUtilityService.EmailListSearchParams searchParams, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.DashBoardEmailGetAsync(searchParams, pAuthentication);
        }
        
        public Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfDashBoardCampainProspectgTURdkBP DashBoardGetNextProspectToCall(Calritro.RentalDocumentGenerate.wcfUtilityService.DashBoardCampainGetNextProspectToCall searchParams, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.DashBoardGetNextProspectToCall(searchParams, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfDashBoardCampainProspectgTURdkBP> DashBoardGetNextProspectToCallAsync(Calritro.RentalDocumentGenerate.wcfUtilityService.DashBoardCampainGetNextProspectToCall searchParams, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.DashBoardGetNextProspectToCallAsync(searchParams, pAuthentication);
        }
        
        public Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfEmailActionResultgTURdkBP DashBoardEmailActions(Calritro.RentalDocumentGenerate.wcfUtilityService.EmailListSearchParams searchParams, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.DashBoardEmailActions(searchParams, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfEmailActionResultgTURdkBP> DashBoardEmailActionsAsync(Calritro.RentalDocumentGenerate.wcfUtilityService.EmailListSearchParams searchParams, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.DashBoardEmailActionsAsync(searchParams, pAuthentication);
        }
        
        public Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfDashBoardNotificationModelgTURdkBP DashBoardNotificationCountGet(int loggedUserID, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.DashBoardNotificationCountGet(loggedUserID, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfDashBoardNotificationModelgTURdkBP> DashBoardNotificationCountGetAsync(int loggedUserID, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.DashBoardNotificationCountGetAsync(loggedUserID, pAuthentication);
        }
        
        public Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfDashBoardNotificationModelDetailItemgTURdkBP GetDetailsForNotificationAreaDetails(Calritro.RentalDocumentGenerate.wcfUtilityService.NotificationSearchParams sp, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.GetDetailsForNotificationAreaDetails(sp, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfDashBoardNotificationModelDetailItemgTURdkBP> GetDetailsForNotificationAreaDetailsAsync(Calritro.RentalDocumentGenerate.wcfUtilityService.NotificationSearchParams sp, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.GetDetailsForNotificationAreaDetailsAsync(sp, pAuthentication);
        }
        
        public Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfTaskListReturnModelgTURdkBP DashBoardTaskGet(Calritro.RentalDocumentGenerate.wcfUtilityService.TaskListSearchParams searchParams, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.DashBoardTaskGet(searchParams, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfTaskListReturnModelgTURdkBP> DashBoardTaskGetAsync(Calritro.RentalDocumentGenerate.wcfUtilityService.TaskListSearchParams searchParams, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.DashBoardTaskGetAsync(searchParams, pAuthentication);
        }
        
        public Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfTaskListItemgTURdkBP DashBoardTaskSelect(Calritro.RentalDocumentGenerate.wcfUtilityService.TaskListSearchParams searchParams, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.DashBoardTaskSelect(searchParams, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfTaskListItemgTURdkBP> DashBoardTaskSelectAsync(Calritro.RentalDocumentGenerate.wcfUtilityService.TaskListSearchParams searchParams, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.DashBoardTaskSelectAsync(searchParams, pAuthentication);
        }
        
        public Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfint DashBoardTaskSave(Calritro.RentalDocumentGenerate.wcfUtilityService.TaskItemForSave saveParams, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.DashBoardTaskSave(saveParams, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfint> DashBoardTaskSaveAsync(Calritro.RentalDocumentGenerate.wcfUtilityService.TaskItemForSave saveParams, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.DashBoardTaskSaveAsync(saveParams, pAuthentication);
        }
        
        public Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfEmployeeEnityDataS1uKbDS_S EmployeeDetailsGet(Calritro.RentalDocumentGenerate.wcfUtilityService.EmployeeEnityData searchParams, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.EmployeeDetailsGet(searchParams, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfEmployeeEnityDataS1uKbDS_S> EmployeeDetailsGetAsync(Calritro.RentalDocumentGenerate.wcfUtilityService.EmployeeEnityData searchParams, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.EmployeeDetailsGetAsync(searchParams, pAuthentication);
        }
        
        public Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfTimeLineS1uKbDS_S EmployeeTimeLineDataGet(Calritro.RentalDocumentGenerate.wcfUtilityService.TimeLineSearchParam searchParams, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.EmployeeTimeLineDataGet(searchParams, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfTimeLineS1uKbDS_S> EmployeeTimeLineDataGetAsync(Calritro.RentalDocumentGenerate.wcfUtilityService.TimeLineSearchParam searchParams, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.EmployeeTimeLineDataGetAsync(searchParams, pAuthentication);
        }
        
        public Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfboolean EmployeeTimeLineDataDelete(Calritro.RentalDocumentGenerate.wcfUtilityService.TimeLineSearchParam searchParams, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.EmployeeTimeLineDataDelete(searchParams, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfboolean> EmployeeTimeLineDataDeleteAsync(Calritro.RentalDocumentGenerate.wcfUtilityService.TimeLineSearchParam searchParams, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.EmployeeTimeLineDataDeleteAsync(searchParams, pAuthentication);
        }
        
        public Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfint TimeLineStatusGet(Calritro.RentalDocumentGenerate.wcfUtilityService.TimeLineSearchParam searchParams, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.TimeLineStatusGet(searchParams, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfint> TimeLineStatusGetAsync(Calritro.RentalDocumentGenerate.wcfUtilityService.TimeLineSearchParam searchParams, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.TimeLineStatusGetAsync(searchParams, pAuthentication);
        }
        
        public Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfbase64Binary ExcelDataExport(Calritro.RentalDocumentGenerate.wcfUtilityService.ExportFileSearchParams pSearchParams, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.ExcelDataExport(pSearchParams, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfbase64Binary> ExcelDataExportAsync(Calritro.RentalDocumentGenerate.wcfUtilityService.ExportFileSearchParams pSearchParams, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.ExcelDataExportAsync(pSearchParams, pAuthentication);
        }
        
        public Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfScheduleListReturnModelgTURdkBP DashBoardScheduleGet(Calritro.RentalDocumentGenerate.wcfUtilityService.ScheduleListSearchParams searchParams, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.DashBoardScheduleGet(searchParams, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfScheduleListReturnModelgTURdkBP> DashBoardScheduleGetAsync(Calritro.RentalDocumentGenerate.wcfUtilityService.ScheduleListSearchParams searchParams, Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.DashBoardScheduleGetAsync(searchParams, pAuthentication);
        }
        
        public Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfReverseVatS1uKbDS_S GetReverseVatData(Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.GetReverseVatData(pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfReverseVatS1uKbDS_S> GetReverseVatDataAsync(Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.GetReverseVatDataAsync(pAuthentication);
        }
        
        public Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfAgreementTemplateResultS1uKbDS_S GetRentalAgreementTemplates(Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.GetRentalAgreementTemplates(pAuthentication);
        }
        
        public System.Threading.Tasks.Task<Calritro.RentalDocumentGenerate.wcfUtilityService.BusinessObjectOutOfAgreementTemplateResultS1uKbDS_S> GetRentalAgreementTemplatesAsync(Calritro.RentalDocumentGenerate.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.GetRentalAgreementTemplatesAsync(pAuthentication);
        }
    }
}

#pragma warning restore 1591
