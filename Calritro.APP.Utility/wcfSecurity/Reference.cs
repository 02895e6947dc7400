namespace Calritro.APP.Utility.wcfSecurity {
    
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ServiceModel.ServiceContractAttribute(ConfigurationName="wcfSecurity.ISecurityService")]
    public interface ISecurityService {
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ISecurityService/CustomerAuthentication", ReplyAction="http://tempuri.org/ISecurityService/CustomerAuthenticationResponse")]
        BusinessObjectOutOfCustomerx2l2pLDs CustomerAuthentication(CustomerAuthSearchParam pSearchParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ISecurityService/CustomerAuthentication", ReplyAction="http://tempuri.org/ISecurityService/CustomerAuthenticationResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfCustomerx2l2pLDs> CustomerAuthenticationAsync(CustomerAuthSearchParam pSearchParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ISecurityService/UserAuthentication", ReplyAction="http://tempuri.org/ISecurityService/UserAuthenticationResponse")]
        BusinessObjectOutOfUserLoginzoYDJR9s UserAuthentication(UserAuthSearchParam pSearchParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ISecurityService/UserAuthentication", ReplyAction="http://tempuri.org/ISecurityService/UserAuthenticationResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfUserLoginzoYDJR9s> UserAuthenticationAsync(UserAuthSearchParam pSearchParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ISecurityService/CustomerAuthenticationSecondary", ReplyAction="http://tempuri.org/ISecurityService/CustomerAuthenticationSecondaryResponse")]
        BusinessObjectOutOfboolean CustomerAuthenticationSecondary(CustomerAuthSearchParam pSearchParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ISecurityService/CustomerAuthenticationSecondary", ReplyAction="http://tempuri.org/ISecurityService/CustomerAuthenticationSecondaryResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfboolean> CustomerAuthenticationSecondaryAsync(CustomerAuthSearchParam pSearchParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ISecurityService/TestAPIConection", ReplyAction="http://tempuri.org/ISecurityService/TestAPIConectionResponse")]
        BusinessObjectOutOfAuthenticationzoYDJR9s TestAPIConection(Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ISecurityService/TestAPIConection", ReplyAction="http://tempuri.org/ISecurityService/TestAPIConectionResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfAuthenticationzoYDJR9s> TestAPIConectionAsync(Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ISecurityService/PasswordChange", ReplyAction="http://tempuri.org/ISecurityService/PasswordChangeResponse")]
        BusinessObjectOutOfboolean PasswordChange(Authentication pCustomerLoginDetails, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ISecurityService/PasswordChange", ReplyAction="http://tempuri.org/ISecurityService/PasswordChangeResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfboolean> PasswordChangeAsync(Authentication pCustomerLoginDetails, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ISecurityService/PasswordChangeForEmail", ReplyAction="http://tempuri.org/ISecurityService/PasswordChangeForEmailResponse")]
        BusinessObjectOutOfboolean PasswordChangeForEmail(Authentication pCustomerLoginDetails, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ISecurityService/PasswordChangeForEmail", ReplyAction="http://tempuri.org/ISecurityService/PasswordChangeForEmailResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfboolean> PasswordChangeForEmailAsync(Authentication pCustomerLoginDetails, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ISecurityService/PasswordEncryptForEmail", ReplyAction="http://tempuri.org/ISecurityService/PasswordEncryptForEmailResponse")]
        BusinessObjectOutOfstring PasswordEncryptForEmail(string eMailPwd, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ISecurityService/PasswordEncryptForEmail", ReplyAction="http://tempuri.org/ISecurityService/PasswordEncryptForEmailResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfstring> PasswordEncryptForEmailAsync(string eMailPwd, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ISecurityService/PasswordDecryptForEmail", ReplyAction="http://tempuri.org/ISecurityService/PasswordDecryptForEmailResponse")]
        BusinessObjectOutOfstring PasswordDecryptForEmail(string eMailPwd, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ISecurityService/PasswordDecryptForEmail", ReplyAction="http://tempuri.org/ISecurityService/PasswordDecryptForEmailResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfstring> PasswordDecryptForEmailAsync(string eMailPwd, Authentication pAuthentication);
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="ObjectState", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public enum ObjectState {
        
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
