/*
 * Declares the completion events of the wsMain SOAP-over-HTTP client, one for each remote
 * operation, from the statement-details update and customer name and postcode check to a long
 * series of lookup lists. Because wsMain is partial, these events join its members declared
 * elsewhere into one class. Each event has its own handler delegate type, so a subscriber must
 * match that type's signature. Being field-like events, each holds a null delegate until a handler
 * is attached with +=.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    using System.Web.Services;
    using System.Web.Services.Protocols;
    using System.Xml.Serialization;
    
    
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        /// <summary>
        /// Code that raises this or any event below must test the delegate for null first, since
        /// invoking it with no subscriber would throw a NullReferenceException.
        /// </summary>
        public event UpdateCustomerLastAccountStatmentDetailsCompletedEventHandler UpdateCustomerLastAccountStatmentDetailsCompleted;
        
        public event CustomerNameAndPostCodeValidateCompletedEventHandler CustomerNameAndPostCodeValidateCompleted;
        
        public event ApplicationMenuListCompletedEventHandler ApplicationMenuListCompleted;
        
        public event OverReceivePolicyListCompletedEventHandler OverReceivePolicyListCompleted;
        
        public event PasswordPolicyListCompletedEventHandler PasswordPolicyListCompleted;
        
        public event LicensingModelListCompletedEventHandler LicensingModelListCompleted;
        
        public event AgeGroupListCompletedEventHandler AgeGroupListCompleted;
        
        public event DespatchStatusListCompletedEventHandler DespatchStatusListCompleted;
        
        public event ContactCategoryListCompletedEventHandler ContactCategoryListCompleted;
        
        public event DemographicCategoryListCompletedEventHandler DemographicCategoryListCompleted;
        
        public event IndustryCategoryListCompletedEventHandler IndustryCategoryListCompleted;
        
        public event TurnoverLevelListCompletedEventHandler TurnoverLevelListCompleted;
        
        public event EmployeeCountLevelListCompletedEventHandler EmployeeCountLevelListCompleted;
        
        public event MobilePhoneCountLevelListCompletedEventHandler MobilePhoneCountLevelListCompleted;
        
        public event ServiceLevelListCompletedEventHandler ServiceLevelListCompleted;
        
        public event TariffProfitabilityListCompletedEventHandler TariffProfitabilityListCompleted;
        
        public event BonusBandListCompletedEventHandler BonusBandListCompleted;
        
        /// <summary>
        /// Distinct from BonusBandListCompleted: a handler attached to one is never invoked through
        /// the other, so code that needs both outcomes must subscribe to each.
        /// </summary>
        public event BonusBandListNewCompletedEventHandler BonusBandListNewCompleted;
        
        public event ListCustomerSharedAccountManagerCompletedEventHandler ListCustomerSharedAccountManagerCompleted;
        
        public event ListPremisesTypeCompletedEventHandler ListPremisesTypeCompleted;
        
        public event CustomerHistoryListCompletedEventHandler CustomerHistoryListCompleted;
        
        public event CustomerHistorySaveCompletedEventHandler CustomerHistorySaveCompleted;
        
        public event ListDealerEmailCompletedEventHandler ListDealerEmailCompleted;
        
        public event ItemStatusListCompletedEventHandler ItemStatusListCompleted;
        
        public event ChannelCountryCardTypeListCompletedEventHandler ChannelCountryCardTypeListCompleted;
        
        public event ReconciliationStatusListCompletedEventHandler ReconciliationStatusListCompleted;
        
        /// <summary>
        /// Separate from ReconciliationStatusListCompleted; the two events share no subscribers.
        /// </summary>
        public event ReconciliationStatusDisputeListCompletedEventHandler ReconciliationStatusDisputeListCompleted;
    }
}
