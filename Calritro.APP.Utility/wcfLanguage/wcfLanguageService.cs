namespace Calritro.APP.Utility.wcfLanguage {
    using System.Runtime.Serialization;
    using System;
    
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ServiceModel.ServiceContractAttribute(ConfigurationName="wcfLanguage.ILanguageService")]
    public interface ILanguageService {
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ILanguageService/LanguageResourceFileSave", ReplyAction="http://tempuri.org/ILanguageService/LanguageResourceFileSaveResponse")]
        BusinessObjectOutOfdateTime LanguageResourceFileSave(LanguageResourceFile pSaveParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ILanguageService/LanguageResourceFileSave", ReplyAction="http://tempuri.org/ILanguageService/LanguageResourceFileSaveResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfdateTime> LanguageResourceFileSaveAsync(LanguageResourceFile pSaveParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ILanguageService/LanguageResourceFileSelect", ReplyAction="http://tempuri.org/ILanguageService/LanguageResourceFileSelectResponse")]
        BusinessObjectOutOfLanguageResourceFileS1uKbDS_S LanguageResourceFileSelect(LanguageSearchParams pSearchParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ILanguageService/LanguageResourceFileSelect", ReplyAction="http://tempuri.org/ILanguageService/LanguageResourceFileSelectResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfLanguageResourceFileS1uKbDS_S> LanguageResourceFileSelectAsync(LanguageSearchParams pSearchParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ILanguageService/LanguageTranslationsList", ReplyAction="http://tempuri.org/ILanguageService/LanguageTranslationsListResponse")]
        BusinessObjectOutOfLanguageTranslationS1uKbDS_S LanguageTranslationsList(LanguageSearchParams pSearchParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ILanguageService/LanguageTranslationsList", ReplyAction="http://tempuri.org/ILanguageService/LanguageTranslationsListResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfLanguageTranslationS1uKbDS_S> LanguageTranslationsListAsync(LanguageSearchParams pSearchParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ILanguageService/LanguageTranslationSave", ReplyAction="http://tempuri.org/ILanguageService/LanguageTranslationSaveResponse")]
        BusinessObjectOutOfLanguageTranslationS1uKbDS_S LanguageTranslationSave(LanguageTranslation[] pSaveParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ILanguageService/LanguageTranslationSave", ReplyAction="http://tempuri.org/ILanguageService/LanguageTranslationSaveResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfLanguageTranslationS1uKbDS_S> LanguageTranslationSaveAsync(LanguageTranslation[] pSaveParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ILanguageService/ReferenceDataTranslationList", ReplyAction="http://tempuri.org/ILanguageService/ReferenceDataTranslationListResponse")]
        BusinessObjectOutOfReferenceDataTranslationS1uKbDS_S ReferenceDataTranslationList(ReferenceDataTranslation pSearchParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ILanguageService/ReferenceDataTranslationList", ReplyAction="http://tempuri.org/ILanguageService/ReferenceDataTranslationListResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfReferenceDataTranslationS1uKbDS_S> ReferenceDataTranslationListAsync(ReferenceDataTranslation pSearchParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ILanguageService/ReferenceDataTranslationSave", ReplyAction="http://tempuri.org/ILanguageService/ReferenceDataTranslationSaveResponse")]
        BusinessObjectOutOfboolean ReferenceDataTranslationSave(ReferenceDataTranslation[] pSaveParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ILanguageService/ReferenceDataTranslationSave", ReplyAction="http://tempuri.org/ILanguageService/ReferenceDataTranslationSaveResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfboolean> ReferenceDataTranslationSaveAsync(ReferenceDataTranslation[] pSaveParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ILanguageService/LanguageTranslationsImport", ReplyAction="http://tempuri.org/ILanguageService/LanguageTranslationsImportResponse")]
        BusinessObjectOutOfboolean LanguageTranslationsImport(LanguageTraslationSaveParams pSaveParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ILanguageService/LanguageTranslationsImport", ReplyAction="http://tempuri.org/ILanguageService/LanguageTranslationsImportResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfboolean> LanguageTranslationsImportAsync(LanguageTraslationSaveParams pSaveParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ILanguageService/LanguageTranslationsExport", ReplyAction="http://tempuri.org/ILanguageService/LanguageTranslationsExportResponse")]
        BusinessObjectOutOfbase64Binary LanguageTranslationsExport(LanguageSearchParams pSearchParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ILanguageService/LanguageTranslationsExport", ReplyAction="http://tempuri.org/ILanguageService/LanguageTranslationsExportResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfbase64Binary> LanguageTranslationsExportAsync(LanguageSearchParams pSearchParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ILanguageService/LanguageFileList", ReplyAction="http://tempuri.org/ILanguageService/LanguageFileListResponse")]
        BusinessObjectOutOfLanguageFileS1uKbDS_S LanguageFileList(Authentication pAuthentication, int ApplicationID);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ILanguageService/LanguageFileList", ReplyAction="http://tempuri.org/ILanguageService/LanguageFileListResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfLanguageFileS1uKbDS_S> LanguageFileListAsync(Authentication pAuthentication, int ApplicationID);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ILanguageService/LanguageResourceFileUpdatedDate", ReplyAction="http://tempuri.org/ILanguageService/LanguageResourceFileUpdatedDateResponse")]
        BusinessObjectOutOfLanguageCompileInfoS1uKbDS_S LanguageResourceFileUpdatedDate(LanguageSearchParams param, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ILanguageService/LanguageResourceFileUpdatedDate", ReplyAction="http://tempuri.org/ILanguageService/LanguageResourceFileUpdatedDateResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfLanguageCompileInfoS1uKbDS_S> LanguageResourceFileUpdatedDateAsync(LanguageSearchParams param, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ILanguageService/ReferenceDataForExport", ReplyAction="http://tempuri.org/ILanguageService/ReferenceDataForExportResponse")]
        BusinessObjectOutOfReferenceDataTranslationS1uKbDS_S ReferenceDataForExport(Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ILanguageService/ReferenceDataForExport", ReplyAction="http://tempuri.org/ILanguageService/ReferenceDataForExportResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfReferenceDataTranslationS1uKbDS_S> ReferenceDataForExportAsync(Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ILanguageService/SetDefaultLanguage", ReplyAction="http://tempuri.org/ILanguageService/SetDefaultLanguageResponse")]
        BusinessObjectOutOfboolean SetDefaultLanguage(int LanguageID, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ILanguageService/SetDefaultLanguage", ReplyAction="http://tempuri.org/ILanguageService/SetDefaultLanguageResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfboolean> SetDefaultLanguageAsync(int LanguageID, Authentication pAuthentication);
    }
    
    /// <summary>
    /// Represents the different states an object can have.
    /// </summary>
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
}
