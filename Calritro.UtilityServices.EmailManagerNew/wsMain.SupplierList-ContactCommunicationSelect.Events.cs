/*
 * Adds public events to the partial wsMain SOAP client class, one per named operation, each typed
 * by its own delegate. Because they are field-like events, a handler added with += stays attached
 * until removed with -=, and an event with no handlers is null. Each delegate type fixes which
 * event-args type its subscribers receive.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <summary>
        /// The delegate type is separate per event, so a handler written for one operation cannot
        /// be attached to another without matching its signature.
        /// </summary>
        public event SupplierListCompletedEventHandler SupplierListCompleted;
        
        public event SupplierListForSetUpCompletedEventHandler SupplierListForSetUpCompleted;
        
        public event ActiveSupplierListCompletedEventHandler ActiveSupplierListCompleted;
        
        public event HandsetTariffSupplierListCompletedEventHandler HandsetTariffSupplierListCompleted;
        
        public event SupplierForSyncronisingIDCompletedEventHandler SupplierForSyncronisingIDCompleted;
        
        public event SupplierForGlobalIDCompletedEventHandler SupplierForGlobalIDCompleted;
        
        public event SupplierSaveCompletedEventHandler SupplierSaveCompleted;
        
        /// <summary>
        /// Event names are used as they stand; a subscriber has to spell them exactly, including
        /// the Transection and Syncronising forms above.
        /// </summary>
        public event SupplierSaveWithTransectionCompletedEventHandler SupplierSaveWithTransectionCompleted;
        
        public event SupplierSetupSaveWithTransectionCompletedEventHandler SupplierSetupSaveWithTransectionCompleted;
        
        public event SupplierContactWithAddressSaveCompletedEventHandler SupplierContactWithAddressSaveCompleted;
        
        public event SupplierSearchCompletedEventHandler SupplierSearchCompleted;
        
        public event SupplierSearchForSetupCompletedEventHandler SupplierSearchForSetupCompleted;
        
        public event SupplierTypeListCompletedEventHandler SupplierTypeListCompleted;
        
        public event SupplierSiteListCompletedEventHandler SupplierSiteListCompleted;
        
        public event SupplierTypeSaveCompletedEventHandler SupplierTypeSaveCompleted;
        
        public event SupplierAddressListCompletedEventHandler SupplierAddressListCompleted;
        
        public event SupplierContactListCompletedEventHandler SupplierContactListCompleted;
        
        public event SupplierListForeBusinessProcessCompletedEventHandler SupplierListForeBusinessProcessCompleted;
        
        public event EBusinessProcessListWithSupplierTypeCompletedEventHandler EBusinessProcessListWithSupplierTypeCompleted;
        
        public event UpfrontSubsidyClaimServiceProviderListCompletedEventHandler UpfrontSubsidyClaimServiceProviderListCompleted;
        
        public event CheckDuplicateSupplierReferenceCompletedEventHandler CheckDuplicateSupplierReferenceCompleted;
        
        public event EmployeeCategoryListCompletedEventHandler EmployeeCategoryListCompleted;
        
        public event EmployeeCategorySaveCompletedEventHandler EmployeeCategorySaveCompleted;
        
        public event SupplierCategoryListCompletedEventHandler SupplierCategoryListCompleted;
        
        public event SupplierCategorySaveCompletedEventHandler SupplierCategorySaveCompleted;
        
        /// <summary>
        /// Each event here is multicast: several handlers may subscribe, and they run in the order
        /// they were added.
        /// </summary>
        public event ContactCommunicationSelectCompletedEventHandler ContactCommunicationSelectCompleted;
    }
}
