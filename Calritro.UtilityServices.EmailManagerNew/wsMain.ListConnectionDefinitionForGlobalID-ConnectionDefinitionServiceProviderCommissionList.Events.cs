#pragma warning disable 1591

namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        /// <remarks/>
        public event ListConnectionDefinitionForGlobalIDCompletedEventHandler ListConnectionDefinitionForGlobalIDCompleted;
        
        /// <remarks/>
        public event ConnectioDefinitionListCompletedEventHandler ConnectioDefinitionListCompleted;
        
        /// <remarks/>
        public event ConnectioDefinitionAttributeListCompletedEventHandler ConnectioDefinitionAttributeListCompleted;
        
        /// <remarks/>
        public event ConnectioDefinitionCommisionListCompletedEventHandler ConnectioDefinitionCommisionListCompleted;
        
        /// <remarks/>
        public event ConnectioDefinitionListWithLookUpDataCompletedEventHandler ConnectioDefinitionListWithLookUpDataCompleted;
        
        /// <remarks/>
        public event ConnectionDefinitionSaveCompletedEventHandler ConnectionDefinitionSaveCompleted;
        
        /// <remarks/>
        public event ConnectionDefinitionDeleteCompletedEventHandler ConnectionDefinitionDeleteCompleted;
        
        /// <remarks/>
        public event ConnectionDefinitionCommissionSaveCompletedEventHandler ConnectionDefinitionCommissionSaveCompleted;
        
        /// <remarks/>
        public event ListConnectionDefinitionComponentForComponentIDCompletedEventHandler ListConnectionDefinitionComponentForComponentIDCompleted;
        
        /// <remarks/>
        public event ConnectionDefinitionComponetListCompletedEventHandler ConnectionDefinitionComponetListCompleted;
        
        /// <remarks/>
        public event ConnectionDefinitionComponetProductClassListCompletedEventHandler ConnectionDefinitionComponetProductClassListCompleted;
        
        /// <remarks/>
        public event ConnectionDefinitionComponentCommissionListCompletedEventHandler ConnectionDefinitionComponentCommissionListCompleted;
        
        /// <remarks/>
        public event ConnectionDefinitionComponentCommissionSaveCompletedEventHandler ConnectionDefinitionComponentCommissionSaveCompleted;
        
        /// <remarks/>
        public event ConnectionDefinitionComponentListWithLookupCompletedEventHandler ConnectionDefinitionComponentListWithLookupCompleted;
        
        /// <remarks/>
        public event ConnectiondefinitionComponentAndLinkTablesSaveCompletedEventHandler ConnectiondefinitionComponentAndLinkTablesSaveCompleted;
        
        /// <remarks/>
        public event ConnectiondefinitionComponentSaveCompletedEventHandler ConnectiondefinitionComponentSaveCompleted;
        
        /// <remarks/>
        public event ConnectionDefinitionComponentDeleteCompletedEventHandler ConnectionDefinitionComponentDeleteCompleted;
        
        /// <remarks/>
        public event ConnectionDefinitionServiceProviderListCompletedEventHandler ConnectionDefinitionServiceProviderListCompleted;
        
        /// <remarks/>
        public event ConnectionDefinitionServiceProviderListWithLookUpDataCompletedEventHandler ConnectionDefinitionServiceProviderListWithLookUpDataCompleted;
        
        /// <remarks/>
        public event ConnectionDefinitionServiceProviderSaveCompletedEventHandler ConnectionDefinitionServiceProviderSaveCompleted;
        
        /// <remarks/>
        public event ConnectionDefinitionServiceProviderDeleteCompletedEventHandler ConnectionDefinitionServiceProviderDeleteCompleted;
        
        /// <remarks/>
        public event ConnectionDefinitionServiceProviderCommissionListCompletedEventHandler ConnectionDefinitionServiceProviderCommissionListCompleted;
    }
}

#pragma warning restore 1591
