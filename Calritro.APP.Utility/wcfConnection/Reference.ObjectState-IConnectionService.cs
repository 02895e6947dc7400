namespace Calritro.APP.Utility.wcfConnection {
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
    [System.ServiceModel.ServiceContractAttribute(ConfigurationName="wcfConnection.IConnectionService")]
    public interface IConnectionService {
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IConnectionService/ConnectionSearchAdvance", ReplyAction="http://tempuri.org/IConnectionService/ConnectionSearchAdvanceResponse")]
        Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfConnectionSearchResultM4IKnpqj ConnectionSearchAdvance(Calritro.APP.Utility.wcfConnection.ConnectionsearchParam pSearchParams, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IConnectionService/ConnectionSearchAdvance", ReplyAction="http://tempuri.org/IConnectionService/ConnectionSearchAdvanceResponse")]
        System.Threading.Tasks.Task<Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfConnectionSearchResultM4IKnpqj> ConnectionSearchAdvanceAsync(Calritro.APP.Utility.wcfConnection.ConnectionsearchParam pSearchParams, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IConnectionService/ConnectionSearchSimple", ReplyAction="http://tempuri.org/IConnectionService/ConnectionSearchSimpleResponse")]
        Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfConnectionSearchResultM4IKnpqj ConnectionSearchSimple(Calritro.APP.Utility.wcfConnection.ConnectionsearchParam pSearchParams, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IConnectionService/ConnectionSearchSimple", ReplyAction="http://tempuri.org/IConnectionService/ConnectionSearchSimpleResponse")]
        System.Threading.Tasks.Task<Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfConnectionSearchResultM4IKnpqj> ConnectionSearchSimpleAsync(Calritro.APP.Utility.wcfConnection.ConnectionsearchParam pSearchParams, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IConnectionService/ConnectionSelectForApplication", ReplyAction="http://tempuri.org/IConnectionService/ConnectionSelectForApplicationResponse")]
        Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfConnectionM4IKnpqj ConnectionSelectForApplication(Calritro.APP.Utility.wcfConnection.ConnectionsearchParam pSearchParams, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IConnectionService/ConnectionSelectForApplication", ReplyAction="http://tempuri.org/IConnectionService/ConnectionSelectForApplicationResponse")]
        System.Threading.Tasks.Task<Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfConnectionM4IKnpqj> ConnectionSelectForApplicationAsync(Calritro.APP.Utility.wcfConnection.ConnectionsearchParam pSearchParams, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IConnectionService/ConnectionSelectForConnectionView", ReplyAction="http://tempuri.org/IConnectionService/ConnectionSelectForConnectionViewResponse")]
        Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfConnectionEditInfo3oed_SuLI ConnectionSelectForConnectionView(Calritro.APP.Utility.wcfConnection.ConnectionsearchParam pSearchParams, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IConnectionService/ConnectionSelectForConnectionView", ReplyAction="http://tempuri.org/IConnectionService/ConnectionSelectForConnectionViewResponse")]
        System.Threading.Tasks.Task<Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfConnectionEditInfo3oed_SuLI> ConnectionSelectForConnectionViewAsync(Calritro.APP.Utility.wcfConnection.ConnectionsearchParam pSearchParams, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IConnectionService/ConnectionExport", ReplyAction="http://tempuri.org/IConnectionService/ConnectionExportResponse")]
        Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfbase64Binary ConnectionExport(Calritro.APP.Utility.wcfConnection.ConnectionsearchParam pSearchParam, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IConnectionService/ConnectionExport", ReplyAction="http://tempuri.org/IConnectionService/ConnectionExportResponse")]
        System.Threading.Tasks.Task<Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfbase64Binary> ConnectionExportAsync(Calritro.APP.Utility.wcfConnection.ConnectionsearchParam pSearchParam, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IConnectionService/ConnectionExportForB2B", ReplyAction="http://tempuri.org/IConnectionService/ConnectionExportForB2BResponse")]
        Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfbase64Binary ConnectionExportForB2B(Calritro.APP.Utility.wcfConnection.ConnectionsearchParam pSearchParam, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IConnectionService/ConnectionExportForB2B", ReplyAction="http://tempuri.org/IConnectionService/ConnectionExportForB2BResponse")]
        System.Threading.Tasks.Task<Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfbase64Binary> ConnectionExportForB2BAsync(Calritro.APP.Utility.wcfConnection.ConnectionsearchParam pSearchParam, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IConnectionService/ConnectionSearchForWeb", ReplyAction="http://tempuri.org/IConnectionService/ConnectionSearchForWebResponse")]
        Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfConnectionSearchListM4IKnpqj ConnectionSearchForWeb(Calritro.APP.Utility.wcfConnection.ConnectionsearchParam pSearchParam, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IConnectionService/ConnectionSearchForWeb", ReplyAction="http://tempuri.org/IConnectionService/ConnectionSearchForWebResponse")]
        System.Threading.Tasks.Task<Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfConnectionSearchListM4IKnpqj> ConnectionSearchForWebAsync(Calritro.APP.Utility.wcfConnection.ConnectionsearchParam pSearchParam, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IConnectionService/ConnectionDetailsGetForEdit", ReplyAction="http://tempuri.org/IConnectionService/ConnectionDetailsGetForEditResponse")]
        Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfConnectionEditInfo3oed_SuLI ConnectionDetailsGetForEdit(Calritro.APP.Utility.wcfConnection.ConnectionSelectParam pSearchParam, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IConnectionService/ConnectionDetailsGetForEdit", ReplyAction="http://tempuri.org/IConnectionService/ConnectionDetailsGetForEditResponse")]
        System.Threading.Tasks.Task<Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfConnectionEditInfo3oed_SuLI> ConnectionDetailsGetForEditAsync(Calritro.APP.Utility.wcfConnection.ConnectionSelectParam pSearchParam, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IConnectionService/MultipleConnectionDetailsGetForEdit", ReplyAction="http://tempuri.org/IConnectionService/MultipleConnectionDetailsGetForEditResponse")]
        Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfMultipleConnectionEditInfo3oed_SuLI MultipleConnectionDetailsGetForEdit(Calritro.APP.Utility.wcfConnection.MultipleConnectionSelectParam pSearchParam, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IConnectionService/MultipleConnectionDetailsGetForEdit", ReplyAction="http://tempuri.org/IConnectionService/MultipleConnectionDetailsGetForEditResponse")]
        System.Threading.Tasks.Task<Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfMultipleConnectionEditInfo3oed_SuLI> MultipleConnectionDetailsGetForEditAsync(Calritro.APP.Utility.wcfConnection.MultipleConnectionSelectParam pSearchParam, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IConnectionService/ImportAndValidateConnection", ReplyAction="http://tempuri.org/IConnectionService/ImportAndValidateConnectionResponse")]
        Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfint ImportAndValidateConnection(Calritro.APP.Utility.wcfConnection.ImportConnection pSearchParam, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IConnectionService/ImportAndValidateConnection", ReplyAction="http://tempuri.org/IConnectionService/ImportAndValidateConnectionResponse")]
        System.Threading.Tasks.Task<Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfint> ImportAndValidateConnectionAsync(Calritro.APP.Utility.wcfConnection.ImportConnection pSearchParam, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IConnectionService/ConnectionProductDetailsByCustomer", ReplyAction="http://tempuri.org/IConnectionService/ConnectionProductDetailsByCustomerResponse")]
        Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfConnectionComponentProduct3oed_SuLI ConnectionProductDetailsByCustomer(Calritro.APP.Utility.wcfConnection.ConnectionProductSearchParam pSearchParam, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IConnectionService/ConnectionProductDetailsByCustomer", ReplyAction="http://tempuri.org/IConnectionService/ConnectionProductDetailsByCustomerResponse")]
        System.Threading.Tasks.Task<Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfConnectionComponentProduct3oed_SuLI> ConnectionProductDetailsByCustomerAsync(Calritro.APP.Utility.wcfConnection.ConnectionProductSearchParam pSearchParam, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IConnectionService/ConnectionTrackableDetailsByCustomer", ReplyAction="http://tempuri.org/IConnectionService/ConnectionTrackableDetailsByCustomerResponse")]
        Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfConnectionTrackableItem3oed_SuLI ConnectionTrackableDetailsByCustomer(Calritro.APP.Utility.wcfConnection.ConnectionProductSearchParam pSearchParam, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IConnectionService/ConnectionTrackableDetailsByCustomer", ReplyAction="http://tempuri.org/IConnectionService/ConnectionTrackableDetailsByCustomerResponse")]
        System.Threading.Tasks.Task<Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfConnectionTrackableItem3oed_SuLI> ConnectionTrackableDetailsByCustomerAsync(Calritro.APP.Utility.wcfConnection.ConnectionProductSearchParam pSearchParam, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IConnectionService/ConnectionUploadHistoryList", ReplyAction="http://tempuri.org/IConnectionService/ConnectionUploadHistoryListResponse")]
        Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfConnectionUploadHistorySummery3oed_SuLI ConnectionUploadHistoryList(Calritro.APP.Utility.wcfConnection.UploadHistorySearchParam pSearchParam, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IConnectionService/ConnectionUploadHistoryList", ReplyAction="http://tempuri.org/IConnectionService/ConnectionUploadHistoryListResponse")]
        System.Threading.Tasks.Task<Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfConnectionUploadHistorySummery3oed_SuLI> ConnectionUploadHistoryListAsync(Calritro.APP.Utility.wcfConnection.UploadHistorySearchParam pSearchParam, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IConnectionService/ConnectionDetailsSave", ReplyAction="http://tempuri.org/IConnectionService/ConnectionDetailsSaveResponse")]
        Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfConnectionEditInfo3oed_SuLI ConnectionDetailsSave(Calritro.APP.Utility.wcfConnection.ConnectionSaveParam pSearchParam, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IConnectionService/ConnectionDetailsSave", ReplyAction="http://tempuri.org/IConnectionService/ConnectionDetailsSaveResponse")]
        System.Threading.Tasks.Task<Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfConnectionEditInfo3oed_SuLI> ConnectionDetailsSaveAsync(Calritro.APP.Utility.wcfConnection.ConnectionSaveParam pSearchParam, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IConnectionService/MultipleConnectionDetailsSave", ReplyAction="http://tempuri.org/IConnectionService/MultipleConnectionDetailsSaveResponse")]
        Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfMultipleConnectionEditInfo3oed_SuLI MultipleConnectionDetailsSave(Calritro.APP.Utility.wcfConnection.MultipleConnectionSaveParam pSearchParam, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IConnectionService/MultipleConnectionDetailsSave", ReplyAction="http://tempuri.org/IConnectionService/MultipleConnectionDetailsSaveResponse")]
        System.Threading.Tasks.Task<Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfMultipleConnectionEditInfo3oed_SuLI> MultipleConnectionDetailsSaveAsync(Calritro.APP.Utility.wcfConnection.MultipleConnectionSaveParam pSearchParam, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IConnectionService/GetFileImportConnetionDetail", ReplyAction="http://tempuri.org/IConnectionService/GetFileImportConnetionDetailResponse")]
        Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfbase64Binary GetFileImportConnetionDetail(int FileImportConnectionID, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IConnectionService/GetFileImportConnetionDetail", ReplyAction="http://tempuri.org/IConnectionService/GetFileImportConnetionDetailResponse")]
        System.Threading.Tasks.Task<Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfbase64Binary> GetFileImportConnetionDetailAsync(int FileImportConnectionID, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IConnectionService/ValidateConnectionInfo", ReplyAction="http://tempuri.org/IConnectionService/ValidateConnectionInfoResponse")]
        Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfint ValidateConnectionInfo(Calritro.APP.Utility.wcfConnection.ConnectionValidateParam pSearchParam, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IConnectionService/ValidateConnectionInfo", ReplyAction="http://tempuri.org/IConnectionService/ValidateConnectionInfoResponse")]
        System.Threading.Tasks.Task<Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfint> ValidateConnectionInfoAsync(Calritro.APP.Utility.wcfConnection.ConnectionValidateParam pSearchParam, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IConnectionService/GetConnectionActivationConfigurationDetail", ReplyAction="http://tempuri.org/IConnectionService/GetConnectionActivationConfigurationDetailRespon" +
            "se")]
        Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfConnectionActivationFileConfiguration3oed_SuLI GetConnectionActivationConfigurationDetail(int configurationID, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IConnectionService/GetConnectionActivationConfigurationDetail", ReplyAction="http://tempuri.org/IConnectionService/GetConnectionActivationConfigurationDetailRespon" +
            "se")]
        System.Threading.Tasks.Task<Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfConnectionActivationFileConfiguration3oed_SuLI> GetConnectionActivationConfigurationDetailAsync(int configurationID, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IConnectionService/ConnectionActivationInfoUpload", ReplyAction="http://tempuri.org/IConnectionService/ConnectionActivationInfoUploadResponse")]
        Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfint ConnectionActivationInfoUpload(Calritro.APP.Utility.wcfConnection.ConnectionActivationImport connectionActivationImport, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IConnectionService/ConnectionActivationInfoUpload", ReplyAction="http://tempuri.org/IConnectionService/ConnectionActivationInfoUploadResponse")]
        System.Threading.Tasks.Task<Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfint> ConnectionActivationInfoUploadAsync(Calritro.APP.Utility.wcfConnection.ConnectionActivationImport connectionActivationImport, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IConnectionService/FileImportConnectionActivationValidateReferenceExists" +
            "", ReplyAction="http://tempuri.org/IConnectionService/FileImportConnectionActivationValidateReferenceExis" +
            "tsResponse")]
        Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfboolean FileImportConnectionActivationValidateReferenceExists(string FileReference, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IConnectionService/FileImportConnectionActivationValidateReferenceExists" +
            "", ReplyAction="http://tempuri.org/IConnectionService/FileImportConnectionActivationValidateReferenceExis" +
            "tsResponse")]
        System.Threading.Tasks.Task<Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfboolean> FileImportConnectionActivationValidateReferenceExistsAsync(string FileReference, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IConnectionService/FileImportConnectionActivationResolveError", ReplyAction="http://tempuri.org/IConnectionService/FileImportConnectionActivationResolveErrorResponse" +
            "")]
        Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfboolean FileImportConnectionActivationResolveError(Calritro.APP.Utility.wcfConnection.FileImportErrorRecord errorParams, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IConnectionService/FileImportConnectionActivationResolveError", ReplyAction="http://tempuri.org/IConnectionService/FileImportConnectionActivationResolveErrorResponse" +
            "")]
        System.Threading.Tasks.Task<Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfboolean> FileImportConnectionActivationResolveErrorAsync(Calritro.APP.Utility.wcfConnection.FileImportErrorRecord errorParams, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IConnectionService/ConnectionActivationImportHistory", ReplyAction="http://tempuri.org/IConnectionService/ConnectionActivationImportHistoryResponse")]
        Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfFileImportHistorySearchResult3oed_SuLI ConnectionActivationImportHistory(Calritro.APP.Utility.wcfConnection.FileImportConnectionActivationSearchParams searchParams, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IConnectionService/ConnectionActivationImportHistory", ReplyAction="http://tempuri.org/IConnectionService/ConnectionActivationImportHistoryResponse")]
        System.Threading.Tasks.Task<Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfFileImportHistorySearchResult3oed_SuLI> ConnectionActivationImportHistoryAsync(Calritro.APP.Utility.wcfConnection.FileImportConnectionActivationSearchParams searchParams, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IConnectionService/FileImportConnectionActivationExistingConnectionGe" +
            "t", ReplyAction="http://tempuri.org/IConnectionService/FileImportConnectionActivationExistingConnectionGe" +
            "tResponse")]
        Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfFileImportExistingConnectionResult3oed_SuLI FileImportConnectionActivationExistingConnectionGet(Calritro.APP.Utility.wcfConnection.FileImportExistingConnectionGetParams searchParams, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IConnectionService/FileImportConnectionActivationExistingConnectionGe" +
            "t", ReplyAction="http://tempuri.org/IConnectionService/FileImportConnectionActivationExistingConnectionGe" +
            "tResponse")]
        System.Threading.Tasks.Task<Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfFileImportExistingConnectionResult3oed_SuLI> FileImportConnectionActivationExistingConnectionGetAsync(Calritro.APP.Utility.wcfConnection.FileImportExistingConnectionGetParams searchParams, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IConnectionService/FileImportConnectionActivationExistingConnectionMu" +
            "ltipleIgnoreError", ReplyAction="http://tempuri.org/IConnectionService/FileImportConnectionActivationExistingConnectionMu" +
            "ltipleIgnoreErrorResponse")]
        Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfint FileImportConnectionActivationExistingConnectionMultipleIgnoreError(Calritro.APP.Utility.wcfConnection.FileImportExistingConnectionGetParams searchParams, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IConnectionService/FileImportConnectionActivationExistingConnectionMu" +
            "ltipleIgnoreError", ReplyAction="http://tempuri.org/IConnectionService/FileImportConnectionActivationExistingConnectionMu" +
            "ltipleIgnoreErrorResponse")]
        System.Threading.Tasks.Task<Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfint> FileImportConnectionActivationExistingConnectionMultipleIgnoreErrorAsync(Calritro.APP.Utility.wcfConnection.FileImportExistingConnectionGetParams searchParams, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IConnectionService/ConnectionActivationValidationSummary", ReplyAction="http://tempuri.org/IConnectionService/ConnectionActivationValidationSummaryResponse")]
        Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfFileImportConnectionActivationValidationSummery3oed_SuLI ConnectionActivationValidationSummary(int fileImportConnectionActivationID, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IConnectionService/ConnectionActivationValidationSummary", ReplyAction="http://tempuri.org/IConnectionService/ConnectionActivationValidationSummaryResponse")]
        System.Threading.Tasks.Task<Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfFileImportConnectionActivationValidationSummery3oed_SuLI> ConnectionActivationValidationSummaryAsync(int fileImportConnectionActivationID, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IConnectionService/FileImportConnectionActivationGetDetailsForFileDo" +
            "wnload", ReplyAction="http://tempuri.org/IConnectionService/FileImportConnectionActivationGetDetailsForFileDo" +
            "wnloadResponse")]
        Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfbase64Binary FileImportConnectionActivationGetDetailsForFileDownload(Calritro.APP.Utility.wcfConnection.FileImportConnectionActivationDownloadParams downParams, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IConnectionService/FileImportConnectionActivationGetDetailsForFileDo" +
            "wnload", ReplyAction="http://tempuri.org/IConnectionService/FileImportConnectionActivationGetDetailsForFileDo" +
            "wnloadResponse")]
        System.Threading.Tasks.Task<Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfbase64Binary> FileImportConnectionActivationGetDetailsForFileDownloadAsync(Calritro.APP.Utility.wcfConnection.FileImportConnectionActivationDownloadParams downParams, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IConnectionService/FileImportConnectionActivationValidationActio" +
            "n", ReplyAction="http://tempuri.org/IConnectionService/FileImportConnectionActivationValidationActio" +
            "nResponse")]
        Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfboolean FileImportConnectionActivationValidationAction(Calritro.APP.Utility.wcfConnection.FileImportConnectionActivationValidationActionParams activationParams, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IConnectionService/FileImportConnectionActivationValidationActio" +
            "n", ReplyAction="http://tempuri.org/IConnectionService/FileImportConnectionActivationValidationActio" +
            "nResponse")]
        System.Threading.Tasks.Task<Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfboolean> FileImportConnectionActivationValidationActionAsync(Calritro.APP.Utility.wcfConnection.FileImportConnectionActivationValidationActionParams activationParams, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IConnectionService/ConnectionActivationAuditSummary", ReplyAction="http://tempuri.org/IConnectionService/ConnectionActivationAuditSummaryResponse")]
        Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfFileImportAudit7ZVbTCLX ConnectionActivationAuditSummary(Calritro.APP.Utility.wcfConnection.ImportAuditDetailSearchParam pParam, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IConnectionService/ConnectionActivationAuditSummary", ReplyAction="http://tempuri.org/IConnectionService/ConnectionActivationAuditSummaryResponse")]
        System.Threading.Tasks.Task<Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfFileImportAudit7ZVbTCLX> ConnectionActivationAuditSummaryAsync(Calritro.APP.Utility.wcfConnection.ImportAuditDetailSearchParam pParam, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IConnectionService/GetConnectionsForDashboard", ReplyAction="http://tempuri.org/IConnectionService/GetConnectionsForDashboardResponse")]
        Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfConnectionDashboard3oed_SuLI GetConnectionsForDashboard(Calritro.APP.Utility.wcfConnection.ConnectionDashboardSearchParams pParam, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IConnectionService/GetConnectionsForDashboard", ReplyAction="http://tempuri.org/IConnectionService/GetConnectionsForDashboardResponse")]
        System.Threading.Tasks.Task<Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfConnectionDashboard3oed_SuLI> GetConnectionsForDashboardAsync(Calritro.APP.Utility.wcfConnection.ConnectionDashboardSearchParams pParam, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IConnectionService/ConnectionTrackableValidateForEdit", ReplyAction="http://tempuri.org/IConnectionService/ConnectionTrackableValidateForEditResponse")]
        Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfint ConnectionTrackableValidateForEdit(Calritro.APP.Utility.wcfConnection.TrackableValidateParam pSearchParam, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IConnectionService/ConnectionTrackableValidateForEdit", ReplyAction="http://tempuri.org/IConnectionService/ConnectionTrackableValidateForEditResponse")]
        System.Threading.Tasks.Task<Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfint> ConnectionTrackableValidateForEditAsync(Calritro.APP.Utility.wcfConnection.TrackableValidateParam pSearchParam, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IConnectionService/LoadConnectionAuditInfo", ReplyAction="http://tempuri.org/IConnectionService/LoadConnectionAuditInfoResponse")]
        Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfConnectionChanges3oed_SuLI LoadConnectionAuditInfo(Calritro.APP.Utility.wcfConnection.ConnectionChangesSearchParams ConnectionID, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IConnectionService/LoadConnectionAuditInfo", ReplyAction="http://tempuri.org/IConnectionService/LoadConnectionAuditInfoResponse")]
        System.Threading.Tasks.Task<Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfConnectionChanges3oed_SuLI> LoadConnectionAuditInfoAsync(Calritro.APP.Utility.wcfConnection.ConnectionChangesSearchParams ConnectionID, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IConnectionService/LoadCommissionProducts", ReplyAction="http://tempuri.org/IConnectionService/LoadCommissionProductsResponse")]
        Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfCommissionProductResultpgt4QQUI LoadCommissionProducts(Calritro.APP.Utility.wcfConnection.ConnectionAgreedCommissionProductSearch searchParams, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IConnectionService/LoadCommissionProducts", ReplyAction="http://tempuri.org/IConnectionService/LoadCommissionProductsResponse")]
        System.Threading.Tasks.Task<Calritro.APP.Utility.wcfConnection.BusinessObjectOutOfCommissionProductResultpgt4QQUI> LoadCommissionProductsAsync(Calritro.APP.Utility.wcfConnection.ConnectionAgreedCommissionProductSearch searchParams, Calritro.APP.Utility.wcfConnection.Authentication pAuthentication);
    }
}
