namespace Calritro.UtilityServices.EmailManager.wcfUtilityService {
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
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
        
        public Calritro.UtilityServices.EmailManager.wcfUtilityService.BusinessObjectOutOfReferenceDataS1uKbDS_S ReferenceDataSelect(int[] pDataType, Calritro.UtilityServices.EmailManager.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.ReferenceDataSelect(pDataType, pAuthentication);
        }

        public System.Threading.Tasks.Task<Calritro.UtilityServices.EmailManager.wcfUtilityService.BusinessObjectOutOfReferenceDataS1uKbDS_S> ReferenceDataSelectAsync(int[] pDataType, Calritro.UtilityServices.EmailManager.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.ReferenceDataSelectAsync(pDataType, pAuthentication);
        }

        public Calritro.UtilityServices.EmailManager.wcfUtilityService.BusinessObjectOutOfUserRightzoYDJR9s UserPermissionSelect(Calritro.UtilityServices.EmailManager.wcfUtilityService.UserPermissionSelectParams pSelectParams, Calritro.UtilityServices.EmailManager.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.UserPermissionSelect(pSelectParams, pAuthentication);
        }

        public System.Threading.Tasks.Task<Calritro.UtilityServices.EmailManager.wcfUtilityService.BusinessObjectOutOfUserRightzoYDJR9s> UserPermissionSelectAsync(Calritro.UtilityServices.EmailManager.wcfUtilityService.UserPermissionSelectParams pSelectParams, Calritro.UtilityServices.EmailManager.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.UserPermissionSelectAsync(pSelectParams, pAuthentication);
        }

        public Calritro.UtilityServices.EmailManager.wcfUtilityService.BusinessObjectOutOfSystemSettingS1uKbDS_S SystemSettingSearch(Calritro.UtilityServices.EmailManager.wcfUtilityService.SystemSettingSearchParams pSearchParams, Calritro.UtilityServices.EmailManager.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.SystemSettingSearch(pSearchParams, pAuthentication);
        }
    
        public System.Threading.Tasks.Task<Calritro.UtilityServices.EmailManager.wcfUtilityService.BusinessObjectOutOfSystemSettingS1uKbDS_S> SystemSettingSearchAsync(Calritro.UtilityServices.EmailManager.wcfUtilityService.SystemSettingSearchParams pSearchParams, Calritro.UtilityServices.EmailManager.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.SystemSettingSearchAsync(pSearchParams, pAuthentication);
        }
    
        public Calritro.UtilityServices.EmailManager.wcfUtilityService.BusinessObjectOutOfApplicationChannelSettingS1uKbDS_S ApplicationChannelSettingSearch(Calritro.UtilityServices.EmailManager.wcfUtilityService.ApplicationChannelSettingSearchParams pSearchParams, Calritro.UtilityServices.EmailManager.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.ApplicationChannelSettingSearch(pSearchParams, pAuthentication);
        }
    
        public System.Threading.Tasks.Task<Calritro.UtilityServices.EmailManager.wcfUtilityService.BusinessObjectOutOfApplicationChannelSettingS1uKbDS_S> ApplicationChannelSettingSearchAsync(Calritro.UtilityServices.EmailManager.wcfUtilityService.ApplicationChannelSettingSearchParams pSearchParams, Calritro.UtilityServices.EmailManager.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.ApplicationChannelSettingSearchAsync(pSearchParams, pAuthentication);
        }
    
        public Calritro.UtilityServices.EmailManager.wcfUtilityService.BusinessObjectOutOfCompanyS1uKbDS_S CompanyDetailSelect(Calritro.UtilityServices.EmailManager.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.CompanyDetailSelect(pAuthentication);
        }
    
        public System.Threading.Tasks.Task<Calritro.UtilityServices.EmailManager.wcfUtilityService.BusinessObjectOutOfCompanyS1uKbDS_S> CompanyDetailSelectAsync(Calritro.UtilityServices.EmailManager.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.CompanyDetailSelectAsync(pAuthentication);
        }
    
        public Calritro.UtilityServices.EmailManager.wcfUtilityService.BusinessObjectOutOfApplicationS1uKbDS_S ApplicationList(Calritro.UtilityServices.EmailManager.wcfUtilityService.ApplicationSearchParam pSearchParams, Calritro.UtilityServices.EmailManager.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.ApplicationList(pSearchParams, pAuthentication);
        }
    
        public System.Threading.Tasks.Task<Calritro.UtilityServices.EmailManager.wcfUtilityService.BusinessObjectOutOfApplicationS1uKbDS_S> ApplicationListAsync(Calritro.UtilityServices.EmailManager.wcfUtilityService.ApplicationSearchParam pSearchParams, Calritro.UtilityServices.EmailManager.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.ApplicationListAsync(pSearchParams, pAuthentication);
        }
    
        public Calritro.UtilityServices.EmailManager.wcfUtilityService.BusinessObjectOutOfImportExportTemplatesS1uKbDS_S ImportExportTemplateSelect(Calritro.UtilityServices.EmailManager.wcfUtilityService.ImportExportTemplates pImportExportTemplates, Calritro.UtilityServices.EmailManager.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.ImportExportTemplateSelect(pImportExportTemplates, pAuthentication);
        }
    
        public System.Threading.Tasks.Task<Calritro.UtilityServices.EmailManager.wcfUtilityService.BusinessObjectOutOfImportExportTemplatesS1uKbDS_S> ImportExportTemplateSelectAsync(Calritro.UtilityServices.EmailManager.wcfUtilityService.ImportExportTemplates pImportExportTemplates, Calritro.UtilityServices.EmailManager.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.ImportExportTemplateSelectAsync(pImportExportTemplates, pAuthentication);
        }
    
        public Calritro.UtilityServices.EmailManager.wcfUtilityService.BusinessObjectOutOfApplicationSetting_Pj1cVbjE ApplicationSettingsList(Calritro.UtilityServices.EmailManager.wcfUtilityService.ApplicationDataSetUpSearchParam pSearchParam, Calritro.UtilityServices.EmailManager.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.ApplicationSettingsList(pSearchParam, pAuthentication);
        }
    
        public System.Threading.Tasks.Task<Calritro.UtilityServices.EmailManager.wcfUtilityService.BusinessObjectOutOfApplicationSetting_Pj1cVbjE> ApplicationSettingsListAsync(Calritro.UtilityServices.EmailManager.wcfUtilityService.ApplicationDataSetUpSearchParam pSearchParam, Calritro.UtilityServices.EmailManager.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.ApplicationSettingsListAsync(pSearchParam, pAuthentication);
        }
    
        public Calritro.UtilityServices.EmailManager.wcfUtilityService.BusinessObjectOutOfImageSlider_Pj1cVbjE ImageSliderList(Calritro.UtilityServices.EmailManager.wcfUtilityService.ApplicationDataSetUpSearchParam pSearchParam, Calritro.UtilityServices.EmailManager.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.ImageSliderList(pSearchParam, pAuthentication);
        }
    
        public System.Threading.Tasks.Task<Calritro.UtilityServices.EmailManager.wcfUtilityService.BusinessObjectOutOfImageSlider_Pj1cVbjE> ImageSliderListAsync(Calritro.UtilityServices.EmailManager.wcfUtilityService.ApplicationDataSetUpSearchParam pSearchParam, Calritro.UtilityServices.EmailManager.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.ImageSliderListAsync(pSearchParam, pAuthentication);
        }
    
        public Calritro.UtilityServices.EmailManager.wcfUtilityService.BusinessObjectOutOflong GetIDsforObjectNavigation(Calritro.UtilityServices.EmailManager.wcfUtilityService.ObjectNavigSearchParam pSearchParams, Calritro.UtilityServices.EmailManager.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.GetIDsforObjectNavigation(pSearchParams, pAuthentication);
        }
    
        public System.Threading.Tasks.Task<Calritro.UtilityServices.EmailManager.wcfUtilityService.BusinessObjectOutOflong> GetIDsforObjectNavigationAsync(Calritro.UtilityServices.EmailManager.wcfUtilityService.ObjectNavigSearchParam pSearchParams, Calritro.UtilityServices.EmailManager.wcfUtilityService.Authentication pAuthentication) {
            return base.Channel.GetIDsforObjectNavigationAsync(pSearchParams, pAuthentication);
        }
    }
}
