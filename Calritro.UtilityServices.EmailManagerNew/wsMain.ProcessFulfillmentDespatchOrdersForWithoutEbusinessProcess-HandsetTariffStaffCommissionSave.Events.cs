/*
 * Declares public field-like events on the wsMain SOAP client class, one for each web method name,
 * each typed by its own delegate. Code outside the class can only add or remove handlers with +=
 * and -=, while only code inside wsMain can raise them. An event with no handlers holds a null
 * delegate, so raising code has to check for null before invoking it.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <summary>
        /// Handlers run in the order they were added. Adding the same handler twice makes it run
        /// twice, and removing it takes off one instance.
        /// </summary>
        public event ProcessFulfillmentDespatchOrdersForWithoutEbusinessProcessCompletedEventHandler ProcessFulfillmentDespatchOrdersForWithoutEbusinessProcessCompleted;
        
        public event FulfilmentSaleRuleListCompletedEventHandler FulfilmentSaleRuleListCompleted;
        
        public event FulfilmentSaleRuleUpdateCompletedEventHandler FulfilmentSaleRuleUpdateCompleted;
        
        /// <summary>
        /// The spelling Datail is part of the member name, so subscribers must write it exactly as
        /// declared. The same holds for the Insert event below.
        /// </summary>
        public event FulfilmentSaleRuleDatailListCompletedEventHandler FulfilmentSaleRuleDatailListCompleted;
        
        public event FulfilmentSaleRuleDatailInsertCompletedEventHandler FulfilmentSaleRuleDatailInsertCompleted;
        
        public event FulfilmentSaleRuleActiveListCompletedEventHandler FulfilmentSaleRuleActiveListCompleted;
        
        public event URUProfileRuleListCompletedEventHandler URUProfileRuleListCompleted;
        
        public event URUConnectionTypeListCompletedEventHandler URUConnectionTypeListCompleted;
        
        public event URUProfileRuleSetupSaveCompletedEventHandler URUProfileRuleSetupSaveCompleted;
        
        public event CommissionAccountableReportCompletedEventHandler CommissionAccountableReportCompleted;
        
        /// <summary>
        /// Existency is likewise spelled as declared and must be matched exactly when subscribing.
        /// </summary>
        public event CheckCardNumberExistencyCompletedEventHandler CheckCardNumberExistencyCompleted;
        
        public event SaveCardNumberAccessLogCompletedEventHandler SaveCardNumberAccessLogCompleted;
        
        public event CreditCardAccessLogListCompletedEventHandler CreditCardAccessLogListCompleted;
        
        public event ReturnsDetailListCompletedEventHandler ReturnsDetailListCompleted;
        
        public event CustomerSearchAllCompletedEventHandler CustomerSearchAllCompleted;
        
        public event PaymentAllocationSaveCompletedEventHandler PaymentAllocationSaveCompleted;
        
        /// <summary>
        /// The casing CalriTro is part of the member name and must be matched exactly by
        /// subscribers.
        /// </summary>
        public event CheckCalriTroFileStoreExistsCompletedEventHandler CheckCalriTroFileStoreExistsCompleted;
        
        public event FileStoreSettingsListCompletedEventHandler FileStoreSettingsListCompleted;
        
        public event SaveCustomerCommunicationHistoryFileStoreJobCompletedEventHandler SaveCustomerCommunicationHistoryFileStoreJobCompleted;
        
        public event FileStoreSettingsSaveCompletedEventHandler FileStoreSettingsSaveCompleted;
        
        public event ProductStaffCommissionListCompletedEventHandler ProductStaffCommissionListCompleted;
        
        public event ProductStaffCommissionSaveCompletedEventHandler ProductStaffCommissionSaveCompleted;
        
        public event HandsetTariffStaffCommissionListCompletedEventHandler HandsetTariffStaffCommissionListCompleted;
        
        public event HandsetTariffStaffCommissionDetailListCompletedEventHandler HandsetTariffStaffCommissionDetailListCompleted;
        
        /// <summary>
        /// As with every event here, a subscriber whose handler is never removed stays referenced
        /// by this client instance for as long as the instance lives.
        /// </summary>
        public event HandsetTariffStaffCommissionSaveCompletedEventHandler HandsetTariffStaffCommissionSaveCompleted;
    }
}
