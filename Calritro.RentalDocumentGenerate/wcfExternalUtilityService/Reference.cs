namespace Calritro.RentalDocumentGenerate.wcfExternalUtilityService {
    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="RentalDocumentEmailSendDetailResult", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.External")]
    [System.SerializableAttribute()]
    public class RentalDocumentEmailSendDetailResult : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        
        [System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;

        [global::System.ComponentModel.BrowsableAttribute(false)]
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData {
            get {
                return this.extensionDataField;
            }
            set {
                this.extensionDataField = value;
            }
        }
        
        /// <remarks/>
        public event System.ComponentModel.PropertyChangedEventHandler PropertyChanged;
        
        protected void RaisePropertyChanged(string propertyName) {
            System.ComponentModel.PropertyChangedEventHandler propertyChanged = this.PropertyChanged;
            if ((propertyChanged != null)) {
                propertyChanged(this, new System.ComponentModel.PropertyChangedEventArgs(propertyName));
            }
        }
    }
}

namespace Calritro.RentalDocumentGenerate.wcfExternalUtilityService {
    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    public class ExternalUtilityServiceClient : System.ServiceModel.ClientBase<Calritro.RentalDocumentGenerate.wcfExternalUtilityService.IExternalUtilityService>, Calritro.RentalDocumentGenerate.wcfExternalUtilityService.IExternalUtilityService {
        
        /// <remarks/>
        public ExternalUtilityServiceClient() {
        }
        
        /// <remarks/>
        public ExternalUtilityServiceClient(string endpointConfigurationName) : 
                base(endpointConfigurationName) {
        }
        
        /// <remarks/>
        public ExternalUtilityServiceClient(string endpointConfigurationName, string remoteAddress) : 
                base(endpointConfigurationName, remoteAddress) {
        }
        
        /// <remarks/>
        public ExternalUtilityServiceClient(string endpointConfigurationName, System.ServiceModel.EndpointAddress remoteAddress) : 
                base(endpointConfigurationName, remoteAddress) {
        }
        
        /// <remarks/>
        public ExternalUtilityServiceClient(System.ServiceModel.Channels.Binding binding, System.ServiceModel.EndpointAddress remoteAddress) : 
                base(binding, remoteAddress) {
        }
        
        /// <remarks/>
        public Calritro.RentalDocumentGenerate.wcfExternalUtilityService.BusinessObjectOutOfPendingEmailt2eLgMXP EmailPendingList(Calritro.RentalDocumentGenerate.wcfExternalUtilityService.Authentication pAuthentication, int EmailType) {
            return base.Channel.EmailPendingList(pAuthentication, EmailType);
        }
        
        /// <remarks/>
        public System.Threading.Tasks.Task<Calritro.RentalDocumentGenerate.wcfExternalUtilityService.BusinessObjectOutOfPendingEmailt2eLgMXP> EmailPendingListAsync(Calritro.RentalDocumentGenerate.wcfExternalUtilityService.Authentication pAuthentication, int EmailType) {
            return base.Channel.EmailPendingListAsync(pAuthentication, EmailType);
        }
        
        /// <remarks/>
        public Calritro.RentalDocumentGenerate.wcfExternalUtilityService.BusinessObjectOutOfPendingEmailt2eLgMXP EmailPendingInsert(Calritro.RentalDocumentGenerate.wcfExternalUtilityService.PendingEmail pSaveParams, Calritro.RentalDocumentGenerate.wcfExternalUtilityService.Authentication pAuthentication) {
            return base.Channel.EmailPendingInsert(pSaveParams, pAuthentication);
        }
        
        /// <remarks/>
        public System.Threading.Tasks.Task<Calritro.RentalDocumentGenerate.wcfExternalUtilityService.BusinessObjectOutOfPendingEmailt2eLgMXP> EmailPendingInsertAsync(Calritro.RentalDocumentGenerate.wcfExternalUtilityService.PendingEmail pSaveParams, Calritro.RentalDocumentGenerate.wcfExternalUtilityService.Authentication pAuthentication) {
            return base.Channel.EmailPendingInsertAsync(pSaveParams, pAuthentication);
        }
        
        /// <remarks/>
        public Calritro.RentalDocumentGenerate.wcfExternalUtilityService.BusinessObjectOutOfstring GetEmailDynamicData(Calritro.RentalDocumentGenerate.wcfExternalUtilityService.ExternalUtilitySearchParams pSearchParams, Calritro.RentalDocumentGenerate.wcfExternalUtilityService.Authentication pAuthentication) {
            return base.Channel.GetEmailDynamicData(pSearchParams, pAuthentication);
        }
        
        /// <remarks/>
        public System.Threading.Tasks.Task<Calritro.RentalDocumentGenerate.wcfExternalUtilityService.BusinessObjectOutOfstring> GetEmailDynamicDataAsync(Calritro.RentalDocumentGenerate.wcfExternalUtilityService.ExternalUtilitySearchParams pSearchParams, Calritro.RentalDocumentGenerate.wcfExternalUtilityService.Authentication pAuthentication) {
            return base.Channel.GetEmailDynamicDataAsync(pSearchParams, pAuthentication);
        }
        
        /// <remarks/>
        public Calritro.RentalDocumentGenerate.wcfExternalUtilityService.BusinessObjectOutOfEmailTemplatet2eLgMXP EmailTemplateList(Calritro.RentalDocumentGenerate.wcfExternalUtilityService.Authentication pAuthentication) {
            return base.Channel.EmailTemplateList(pAuthentication);
        }
        
        /// <remarks/>
        public System.Threading.Tasks.Task<Calritro.RentalDocumentGenerate.wcfExternalUtilityService.BusinessObjectOutOfEmailTemplatet2eLgMXP> EmailTemplateListAsync(Calritro.RentalDocumentGenerate.wcfExternalUtilityService.Authentication pAuthentication) {
            return base.Channel.EmailTemplateListAsync(pAuthentication);
        }
        
        /// <remarks/>
        public Calritro.RentalDocumentGenerate.wcfExternalUtilityService.BusinessObjectOutOfEmailTemplatet2eLgMXP EmailTemplateListByEmailType(Calritro.RentalDocumentGenerate.wcfExternalUtilityService.Authentication pAuthentication, int EmailType) {
            return base.Channel.EmailTemplateListByEmailType(pAuthentication, EmailType);
        }
        
        /// <remarks/>
        public System.Threading.Tasks.Task<Calritro.RentalDocumentGenerate.wcfExternalUtilityService.BusinessObjectOutOfEmailTemplatet2eLgMXP> EmailTemplateListByEmailTypeAsync(Calritro.RentalDocumentGenerate.wcfExternalUtilityService.Authentication pAuthentication, int EmailType) {
            return base.Channel.EmailTemplateListByEmailTypeAsync(pAuthentication, EmailType);
        }
        
        /// <remarks/>
        public void UpdatePendingEmailStatus(Calritro.RentalDocumentGenerate.wcfExternalUtilityService.ExternalUtilitySearchParams pSearchParams, Calritro.RentalDocumentGenerate.wcfExternalUtilityService.Authentication pAuthentication) {
            base.Channel.UpdatePendingEmailStatus(pSearchParams, pAuthentication);
        }
        
        /// <remarks/>
        public System.Threading.Tasks.Task UpdatePendingEmailStatusAsync(Calritro.RentalDocumentGenerate.wcfExternalUtilityService.ExternalUtilitySearchParams pSearchParams, Calritro.RentalDocumentGenerate.wcfExternalUtilityService.Authentication pAuthentication) {
            return base.Channel.UpdatePendingEmailStatusAsync(pSearchParams, pAuthentication);
        }
        
        /// <remarks/>
        public Calritro.RentalDocumentGenerate.wcfExternalUtilityService.BusinessObjectOutOfExternalProcessS1uKbDS_S ExternalProcessesList(Calritro.RentalDocumentGenerate.wcfExternalUtilityService.ExternalUtilitySearchParams searchParam, Calritro.RentalDocumentGenerate.wcfExternalUtilityService.Authentication pAuthentication) {
            return base.Channel.ExternalProcessesList(searchParam, pAuthentication);
        }
        
        /// <remarks/>
        public System.Threading.Tasks.Task<Calritro.RentalDocumentGenerate.wcfExternalUtilityService.BusinessObjectOutOfExternalProcessS1uKbDS_S> ExternalProcessesListAsync(Calritro.RentalDocumentGenerate.wcfExternalUtilityService.ExternalUtilitySearchParams searchParam, Calritro.RentalDocumentGenerate.wcfExternalUtilityService.Authentication pAuthentication) {
            return base.Channel.ExternalProcessesListAsync(searchParam, pAuthentication);
        }
        
        /// <remarks/>
        public Calritro.RentalDocumentGenerate.wcfExternalUtilityService.BusinessObjectOutOfint NewEmailProcesser(int empID, Calritro.RentalDocumentGenerate.wcfExternalUtilityService.Authentication pAuthentication) {
            return base.Channel.NewEmailProcesser(empID, pAuthentication);
        }
        
        /// <remarks/>
        public System.Threading.Tasks.Task<Calritro.RentalDocumentGenerate.wcfExternalUtilityService.BusinessObjectOutOfint> NewEmailProcesserAsync(int empID, Calritro.RentalDocumentGenerate.wcfExternalUtilityService.Authentication pAuthentication) {
            return base.Channel.NewEmailProcesserAsync(empID, pAuthentication);
        }
        
        /// <remarks/>
        public Calritro.RentalDocumentGenerate.wcfExternalUtilityService.BusinessObjectOutOfCampaignEmailTemplatet2eLgMXP CampaignEmailTemplateList(int CampaignEmailID, Calritro.RentalDocumentGenerate.wcfExternalUtilityService.Authentication pAuthentication) {
            return base.Channel.CampaignEmailTemplateList(CampaignEmailID, pAuthentication);
        }
        
        /// <remarks/>
        public System.Threading.Tasks.Task<Calritro.RentalDocumentGenerate.wcfExternalUtilityService.BusinessObjectOutOfCampaignEmailTemplatet2eLgMXP> CampaignEmailTemplateListAsync(int CampaignEmailID, Calritro.RentalDocumentGenerate.wcfExternalUtilityService.Authentication pAuthentication) {
            return base.Channel.CampaignEmailTemplateListAsync(CampaignEmailID, pAuthentication);
        }
        
        /// <remarks/>
        public Calritro.RentalDocumentGenerate.wcfExternalUtilityService.BusinessObjectOutOfEmaiCampaignProspectResultt2eLgMXP LoadProspectByCampaign(Calritro.RentalDocumentGenerate.wcfExternalUtilityService.CampaignEmailSendSearchParam pSearchParam, Calritro.RentalDocumentGenerate.wcfExternalUtilityService.Authentication pAuthentication) {
            return base.Channel.LoadProspectByCampaign(pSearchParam, pAuthentication);
        }
        
        /// <remarks/>
        public System.Threading.Tasks.Task<Calritro.RentalDocumentGenerate.wcfExternalUtilityService.BusinessObjectOutOfEmaiCampaignProspectResultt2eLgMXP> LoadProspectByCampaignAsync(Calritro.RentalDocumentGenerate.wcfExternalUtilityService.CampaignEmailSendSearchParam pSearchParam, Calritro.RentalDocumentGenerate.wcfExternalUtilityService.Authentication pAuthentication) {
            return base.Channel.LoadProspectByCampaignAsync(pSearchParam, pAuthentication);
        }
        
        /// <remarks/>
        public Calritro.RentalDocumentGenerate.wcfExternalUtilityService.BusinessObjectOutOfRentalEmailDetailsDbrSBaXy GetRentalSimSwapDetails(Calritro.RentalDocumentGenerate.wcfExternalUtilityService.RentalEmailDetailsParams rentalEmailDetailsParams, Calritro.RentalDocumentGenerate.wcfExternalUtilityService.Authentication pAuthentication) {
            return base.Channel.GetRentalSimSwapDetails(rentalEmailDetailsParams, pAuthentication);
        }
        
        /// <remarks/>
        public System.Threading.Tasks.Task<Calritro.RentalDocumentGenerate.wcfExternalUtilityService.BusinessObjectOutOfRentalEmailDetailsDbrSBaXy> GetRentalSimSwapDetailsAsync(Calritro.RentalDocumentGenerate.wcfExternalUtilityService.RentalEmailDetailsParams rentalEmailDetailsParams, Calritro.RentalDocumentGenerate.wcfExternalUtilityService.Authentication pAuthentication) {
            return base.Channel.GetRentalSimSwapDetailsAsync(rentalEmailDetailsParams, pAuthentication);
        }
        
        /// <remarks/>
        public Calritro.RentalDocumentGenerate.wcfExternalUtilityService.BusinessObjectOutOfRentalEmailDetailsDbrSBaXy GetRentalDIDDetails(Calritro.RentalDocumentGenerate.wcfExternalUtilityService.RentalEmailDetailsParams rentalEmailDetailsParams, Calritro.RentalDocumentGenerate.wcfExternalUtilityService.Authentication pAuthentication) {
            return base.Channel.GetRentalDIDDetails(rentalEmailDetailsParams, pAuthentication);
        }
        
        /// <remarks/>
        public System.Threading.Tasks.Task<Calritro.RentalDocumentGenerate.wcfExternalUtilityService.BusinessObjectOutOfRentalEmailDetailsDbrSBaXy> GetRentalDIDDetailsAsync(Calritro.RentalDocumentGenerate.wcfExternalUtilityService.RentalEmailDetailsParams rentalEmailDetailsParams, Calritro.RentalDocumentGenerate.wcfExternalUtilityService.Authentication pAuthentication) {
            return base.Channel.GetRentalDIDDetailsAsync(rentalEmailDetailsParams, pAuthentication);
        }
        
        /// <remarks/>
        public Calritro.RentalDocumentGenerate.wcfExternalUtilityService.BusinessObjectOutOfRentalDocumentEmailSendDetailResultt2eLgMXP GetRentalDocumentEmailSendDetails(Calritro.RentalDocumentGenerate.wcfExternalUtilityService.RentalDocumentEmailSendDetailSearchParam searchParam, Calritro.RentalDocumentGenerate.wcfExternalUtilityService.Authentication pAuthentication) {
            return base.Channel.GetRentalDocumentEmailSendDetails(searchParam, pAuthentication);
        }
        
        /// <remarks/>
        public System.Threading.Tasks.Task<Calritro.RentalDocumentGenerate.wcfExternalUtilityService.BusinessObjectOutOfRentalDocumentEmailSendDetailResultt2eLgMXP> GetRentalDocumentEmailSendDetailsAsync(Calritro.RentalDocumentGenerate.wcfExternalUtilityService.RentalDocumentEmailSendDetailSearchParam searchParam, Calritro.RentalDocumentGenerate.wcfExternalUtilityService.Authentication pAuthentication) {
            return base.Channel.GetRentalDocumentEmailSendDetailsAsync(searchParam, pAuthentication);
        }
        
        /// <remarks/>
        public void UpdateEmailStatusForAmazon(Calritro.RentalDocumentGenerate.wcfExternalUtilityService.AmazonEmailSendSaveParam pSaveParam, Calritro.RentalDocumentGenerate.wcfExternalUtilityService.Authentication pAuthentication) {
            base.Channel.UpdateEmailStatusForAmazon(pSaveParam, pAuthentication);
        }
    }
}
