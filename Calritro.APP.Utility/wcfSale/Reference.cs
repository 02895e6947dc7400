namespace Calritro.APP.Utility.wcfSale {
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="B2BSaleAction", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.SearchParams")]
    public enum B2BSaleAction {
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        NotSet = 0,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        Authorize_Order = 1,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        Validate_Order = 2,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        Send_to_Credit_Control = 3,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        Approve_Credit = 4,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        Reject_Order = 5,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        Cancel_Order = 6,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        CancelRemainder_Order = 7,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        Undo_Complete = 8,
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="B2BProductType", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.SearchParams")]
    public enum B2BProductType {
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        NotSet = 0,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        Tariff = 1,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        TariffOption = 2,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        Handset = 3,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        SIM = 4,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        Other = 5,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        Insurance = 6,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        DeliveryMethod = 7,
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ServiceModel.ServiceContractAttribute(ConfigurationName="wcfSale.ISaleService")]
    public interface ISaleService {
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ISaleService/SaleSearchForApplication", ReplyAction="http://tempuri.org/ISaleService/SaleSearchForApplicationResponse")]
        BusinessObjectOutOfSaleOrderM4IKnpqj SaleSearchForApplication(SaleSearchParam pSearchParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ISaleService/SaleSearchForApplication", ReplyAction="http://tempuri.org/ISaleService/SaleSearchForApplicationResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfSaleOrderM4IKnpqj> SaleSearchForApplicationAsync(SaleSearchParam pSearchParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ISaleService/SaleSelectForApplication", ReplyAction="http://tempuri.org/ISaleService/SaleSelectForApplicationResponse")]
        BusinessObjectOutOfSaleOrderM4IKnpqj SaleSelectForApplication(SaleSelectParam pSelectParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ISaleService/SaleSelectForApplication", ReplyAction="http://tempuri.org/ISaleService/SaleSelectForApplicationResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfSaleOrderM4IKnpqj> SaleSelectForApplicationAsync(SaleSelectParam pSelectParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ISaleService/SaleOrderSaveForApplication", ReplyAction="http://tempuri.org/ISaleService/SaleOrderSaveForApplicationResponse")]
        BusinessObjectOutOfSaleOrderM4IKnpqj SaleOrderSaveForApplication(SaleOrder pSaveParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ISaleService/SaleOrderSaveForApplication", ReplyAction="http://tempuri.org/ISaleService/SaleOrderSaveForApplicationResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfSaleOrderM4IKnpqj> SaleOrderSaveForApplicationAsync(SaleOrder pSaveParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ISaleService/ValidatePOReference", ReplyAction="http://tempuri.org/ISaleService/ValidatePOReferenceResponse")]
        BusinessObjectOutOfboolean ValidatePOReference(SaleSearchParam pSearchParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ISaleService/ValidatePOReference", ReplyAction="http://tempuri.org/ISaleService/ValidatePOReferenceResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfboolean> ValidatePOReferenceAsync(SaleSearchParam pSearchParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ISaleService/SaleOrderCancelForApplication", ReplyAction="http://tempuri.org/ISaleService/SaleOrderCancelForApplicationResponse")]
        BusinessObjectOutOfboolean SaleOrderCancelForApplication(SaleSelectParam pSelectParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ISaleService/SaleOrderCancelForApplication", ReplyAction="http://tempuri.org/ISaleService/SaleOrderCancelForApplicationResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfboolean> SaleOrderCancelForApplicationAsync(SaleSelectParam pSelectParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ISaleService/SaleStockAllocate", ReplyAction="http://tempuri.org/ISaleService/SaleStockAllocateResponse")]
        BusinessObjectOutOfSaleStockAllocateResultM4IKnpqj SaleStockAllocate(SaleStockAllocateRequest pRequest, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ISaleService/SaleStockAllocate", ReplyAction="http://tempuri.org/ISaleService/SaleStockAllocateResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfSaleStockAllocateResultM4IKnpqj> SaleStockAllocateAsync(SaleStockAllocateRequest pRequest, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ISaleService/SaleSearchForB2B", ReplyAction="http://tempuri.org/ISaleService/SaleSearchForB2BResponse")]
        BusinessObjectOutOfB2BSaleOrderM4IKnpqj SaleSearchForB2B(B2BSaleSearchParam pSearchParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ISaleService/SaleSearchForB2B", ReplyAction="http://tempuri.org/ISaleService/SaleSearchForB2BResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfB2BSaleOrderM4IKnpqj> SaleSearchForB2BAsync(B2BSaleSearchParam pSearchParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ISaleService/SaleSearchForB2BNavigation", ReplyAction="http://tempuri.org/ISaleService/SaleSearchForB2BNavigationResponse")]
        BusinessObjectOutOfB2BSaleOrderNavigationM4IKnpqj SaleSearchForB2BNavigation(B2BSaleSearchParam pSearchParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ISaleService/SaleSearchForB2BNavigation", ReplyAction="http://tempuri.org/ISaleService/SaleSearchForB2BNavigationResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfB2BSaleOrderNavigationM4IKnpqj> SaleSearchForB2BNavigationAsync(B2BSaleSearchParam pSearchParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ISaleService/SaleDetailsGetForB2b", ReplyAction="http://tempuri.org/ISaleService/SaleDetailsGetForB2bResponse")]
        BusinessObjectOutOfB2BSaleOrderDetailM4IKnpqj SaleDetailsGetForB2b(B2BSaleSelectParam pSelectParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ISaleService/SaleDetailsGetForB2b", ReplyAction="http://tempuri.org/ISaleService/SaleDetailsGetForB2bResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfB2BSaleOrderDetailM4IKnpqj> SaleDetailsGetForB2bAsync(B2BSaleSelectParam pSelectParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ISaleService/KitFundAndCashBackDataGet", ReplyAction="http://tempuri.org/ISaleService/KitFundAndCashBackDataGetResponse")]
        BusinessObjectOutOfKitFundAndCashBackInfoM4IKnpqj KitFundAndCashBackDataGet(B2BSaleSelectParam pSelectParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ISaleService/KitFundAndCashBackDataGet", ReplyAction="http://tempuri.org/ISaleService/KitFundAndCashBackDataGetResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfKitFundAndCashBackInfoM4IKnpqj> KitFundAndCashBackDataGetAsync(B2BSaleSelectParam pSelectParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ISaleService/UpdateStausForB2B", ReplyAction="http://tempuri.org/ISaleService/UpdateStausForB2BResponse")]
        BusinessObjectOutOfstring UpdateStausForB2B(B2BSaleSearchParam pSearchParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ISaleService/UpdateStausForB2B", ReplyAction="http://tempuri.org/ISaleService/UpdateStausForB2BResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfstring> UpdateStausForB2BAsync(B2BSaleSearchParam pSearchParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ISaleService/SaleAddionalCommissionGetForB2B", ReplyAction="http://tempuri.org/ISaleService/SaleAddionalCommissionGetForB2BResponse")]
        BusinessObjectOutOfB2BSaleAdditionalCommissionM4IKnpqj SaleAddionalCommissionGetForB2B(B2BSaleSelectParam pSelectParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ISaleService/SaleAddionalCommissionGetForB2B", ReplyAction="http://tempuri.org/ISaleService/SaleAddionalCommissionGetForB2BResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfB2BSaleAdditionalCommissionM4IKnpqj> SaleAddionalCommissionGetForB2BAsync(B2BSaleSelectParam pSelectParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ISaleService/SaleOrderSaveForB2B", ReplyAction="http://tempuri.org/ISaleService/SaleOrderSaveForB2BResponse")]
        BusinessObjectOutOfSaleOrderM4IKnpqj SaleOrderSaveForB2B(B2BSaleSaveParam pSaveParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ISaleService/SaleOrderSaveForB2B", ReplyAction="http://tempuri.org/ISaleService/SaleOrderSaveForB2BResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfSaleOrderM4IKnpqj> SaleOrderSaveForB2BAsync(B2BSaleSaveParam pSaveParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ISaleService/ProofDetailGet", ReplyAction="http://tempuri.org/ISaleService/ProofDetailGetResponse")]
        BusinessObjectOutOfB2BProofDocumentM4IKnpqj ProofDetailGet(int ProofID, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ISaleService/ProofDetailGet", ReplyAction="http://tempuri.org/ISaleService/ProofDetailGetResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfB2BProofDocumentM4IKnpqj> ProofDetailGetAsync(int ProofID, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ISaleService/GetProductCommission", ReplyAction="http://tempuri.org/ISaleService/GetProductCommissionResponse")]
        BusinessObjectOutOfProductCommissionResultpgt4QQUI GetProductCommission(ProductAgreedCommissionSearchParams pSearchParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ISaleService/GetProductCommission", ReplyAction="http://tempuri.org/ISaleService/GetProductCommissionResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfProductCommissionResultpgt4QQUI> GetProductCommissionAsync(ProductAgreedCommissionSearchParams pSearchParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ISaleService/GetWelcomeLetterByRef", ReplyAction="http://tempuri.org/ISaleService/GetWelcomeLetterByRefResponse")]
        BusinessObjectOutOfbase64Binary GetWelcomeLetterByRef(WelcomeLetterSearchParam pSearchParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ISaleService/GetWelcomeLetterByRef", ReplyAction="http://tempuri.org/ISaleService/GetWelcomeLetterByRefResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfbase64Binary> GetWelcomeLetterByRefAsync(WelcomeLetterSearchParam pSearchParam, Authentication pAuthentication);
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
