namespace Calritro.RentalDocumentGenerate.wcfExternalUtilityService {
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
    [System.ServiceModel.ServiceContractAttribute(ConfigurationName="wcfExternalUtilityService.IExternalUtilityService")]
    public interface IExternalUtilityService {
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IExternalUtilityService/EmailPendingList", ReplyAction="http://tempuri.org/IExternalUtilityService/EmailPendingListResponse")]
        BusinessObjectOutOfPendingEmailt2eLgMXP EmailPendingList(Authentication pAuthentication, int EmailType);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IExternalUtilityService/EmailPendingList", ReplyAction="http://tempuri.org/IExternalUtilityService/EmailPendingListResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfPendingEmailt2eLgMXP> EmailPendingListAsync(Authentication pAuthentication, int EmailType);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IExternalUtilityService/EmailPendingInsert", ReplyAction="http://tempuri.org/IExternalUtilityService/EmailPendingInsertResponse")]
        BusinessObjectOutOfPendingEmailt2eLgMXP EmailPendingInsert(PendingEmail pSaveParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IExternalUtilityService/EmailPendingInsert", ReplyAction="http://tempuri.org/IExternalUtilityService/EmailPendingInsertResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfPendingEmailt2eLgMXP> EmailPendingInsertAsync(PendingEmail pSaveParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IExternalUtilityService/GetEmailDynamicData", ReplyAction="http://tempuri.org/IExternalUtilityService/GetEmailDynamicDataResponse")]
        BusinessObjectOutOfstring GetEmailDynamicData(ExternalUtilitySearchParams pSearchParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IExternalUtilityService/GetEmailDynamicData", ReplyAction="http://tempuri.org/IExternalUtilityService/GetEmailDynamicDataResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfstring> GetEmailDynamicDataAsync(ExternalUtilitySearchParams pSearchParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IExternalUtilityService/EmailTemplateList", ReplyAction="http://tempuri.org/IExternalUtilityService/EmailTemplateListResponse")]
        BusinessObjectOutOfEmailTemplatet2eLgMXP EmailTemplateList(Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IExternalUtilityService/EmailTemplateList", ReplyAction="http://tempuri.org/IExternalUtilityService/EmailTemplateListResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfEmailTemplatet2eLgMXP> EmailTemplateListAsync(Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IExternalUtilityService/EmailTemplateListByEmailType", ReplyAction="http://tempuri.org/IExternalUtilityService/EmailTemplateListByEmailTypeResponse")]
        BusinessObjectOutOfEmailTemplatet2eLgMXP EmailTemplateListByEmailType(Authentication pAuthentication, int EmailType);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IExternalUtilityService/EmailTemplateListByEmailType", ReplyAction="http://tempuri.org/IExternalUtilityService/EmailTemplateListByEmailTypeResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfEmailTemplatet2eLgMXP> EmailTemplateListByEmailTypeAsync(Authentication pAuthentication, int EmailType);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IExternalUtilityService/UpdatePendingEmailStatus", ReplyAction="http://tempuri.org/IExternalUtilityService/UpdatePendingEmailStatusResponse")]
        void UpdatePendingEmailStatus(ExternalUtilitySearchParams pSearchParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IExternalUtilityService/UpdatePendingEmailStatus", ReplyAction="http://tempuri.org/IExternalUtilityService/UpdatePendingEmailStatusResponse")]
        System.Threading.Tasks.Task UpdatePendingEmailStatusAsync(ExternalUtilitySearchParams pSearchParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IExternalUtilityService/ExternalProcessesList", ReplyAction="http://tempuri.org/IExternalUtilityService/ExternalProcessesListResponse")]
        BusinessObjectOutOfExternalProcessS1uKbDS_S ExternalProcessesList(ExternalUtilitySearchParams searchParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IExternalUtilityService/ExternalProcessesList", ReplyAction="http://tempuri.org/IExternalUtilityService/ExternalProcessesListResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfExternalProcessS1uKbDS_S> ExternalProcessesListAsync(ExternalUtilitySearchParams searchParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IExternalUtilityService/NewEmailProcesser", ReplyAction="http://tempuri.org/IExternalUtilityService/NewEmailProcesserResponse")]
        BusinessObjectOutOfint NewEmailProcesser(int empID, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IExternalUtilityService/NewEmailProcesser", ReplyAction="http://tempuri.org/IExternalUtilityService/NewEmailProcesserResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfint> NewEmailProcesserAsync(int empID, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IExternalUtilityService/CampaignEmailTemplateList", ReplyAction="http://tempuri.org/IExternalUtilityService/CampaignEmailTemplateListResponse")]
        BusinessObjectOutOfCampaignEmailTemplatet2eLgMXP CampaignEmailTemplateList(int CampaignEmailID, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IExternalUtilityService/CampaignEmailTemplateList", ReplyAction="http://tempuri.org/IExternalUtilityService/CampaignEmailTemplateListResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfCampaignEmailTemplatet2eLgMXP> CampaignEmailTemplateListAsync(int CampaignEmailID, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IExternalUtilityService/LoadProspectByCampaign", ReplyAction="http://tempuri.org/IExternalUtilityService/LoadProspectByCampaignResponse")]
        BusinessObjectOutOfEmaiCampaignProspectResultt2eLgMXP LoadProspectByCampaign(CampaignEmailSendSearchParam pSearchParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IExternalUtilityService/LoadProspectByCampaign", ReplyAction="http://tempuri.org/IExternalUtilityService/LoadProspectByCampaignResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfEmaiCampaignProspectResultt2eLgMXP> LoadProspectByCampaignAsync(CampaignEmailSendSearchParam pSearchParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IExternalUtilityService/GetRentalSimSwapDetails", ReplyAction="http://tempuri.org/IExternalUtilityService/GetRentalSimSwapDetailsResponse")]
        BusinessObjectOutOfRentalEmailDetailsDbrSBaXy GetRentalSimSwapDetails(RentalEmailDetailsParams rentalEmailDetailsParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IExternalUtilityService/GetRentalSimSwapDetails", ReplyAction="http://tempuri.org/IExternalUtilityService/GetRentalSimSwapDetailsResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfRentalEmailDetailsDbrSBaXy> GetRentalSimSwapDetailsAsync(RentalEmailDetailsParams rentalEmailDetailsParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IExternalUtilityService/GetRentalDIDDetails", ReplyAction="http://tempuri.org/IExternalUtilityService/GetRentalDIDDetailsResponse")]
        BusinessObjectOutOfRentalEmailDetailsDbrSBaXy GetRentalDIDDetails(RentalEmailDetailsParams rentalEmailDetailsParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IExternalUtilityService/GetRentalDIDDetails", ReplyAction="http://tempuri.org/IExternalUtilityService/GetRentalDIDDetailsResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfRentalEmailDetailsDbrSBaXy> GetRentalDIDDetailsAsync(RentalEmailDetailsParams rentalEmailDetailsParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IExternalUtilityService/GetRentalDocumentEmailSendDetails", ReplyAction="http://tempuri.org/IExternalUtilityService/GetRentalDocumentEmailSendDetailsResponse")]
        BusinessObjectOutOfRentalDocumentEmailSendDetailResultt2eLgMXP GetRentalDocumentEmailSendDetails(RentalDocumentEmailSendDetailSearchParam searchParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IExternalUtilityService/GetRentalDocumentEmailSendDetails", ReplyAction="http://tempuri.org/IExternalUtilityService/GetRentalDocumentEmailSendDetailsResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfRentalDocumentEmailSendDetailResultt2eLgMXP> GetRentalDocumentEmailSendDetailsAsync(RentalDocumentEmailSendDetailSearchParam searchParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IExternalUtilityService/UpdateEmailStatusForAmazon", ReplyAction="http://tempuri.org/IExternalUtilityService/UpdateEmailStatusForAmazonResponse")]
        void UpdateEmailStatusForAmazon(AmazonEmailSendSaveParam pSaveParam, Authentication pAuthentication);
    }
}
