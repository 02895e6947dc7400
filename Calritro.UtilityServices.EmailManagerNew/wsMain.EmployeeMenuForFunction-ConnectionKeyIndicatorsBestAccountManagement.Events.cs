/*
 * Declares the completion events of the wsMain SOAP client, one for each asynchronous operation. A
 * caller subscribes a handler and then starts the matching Async method. When the request
 * finishes, a private On...OperationCompleted method raises the event with the results, error,
 * cancellation flag and the caller's state, wrapped in an operation-specific args object. If
 * nothing is subscribed when the call completes, the outcome is discarded, so handlers must be
 * attached before the call finishes.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    using System.Web.Services;
    using System.Diagnostics;
    using System.Web.Services.Protocols;
    using System.Xml.Serialization;
    using System.ComponentModel;

    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <summary>
        /// Raised by OnEmployeeMenuForFunctionOperationCompleted after EmployeeMenuForFunctionAsync
        /// finishes; the handler gets the DataSet reply or the error inside its args.
        /// </summary>
        public event EmployeeMenuForFunctionCompletedEventHandler EmployeeMenuForFunctionCompleted;
        
        public event FunctionListCompletedEventHandler FunctionListCompleted;
        
        public event EmployeeFunctionListCompletedEventHandler EmployeeFunctionListCompleted;
        
        /// <summary>
        /// Raised when EmployeeLoginAsync completes; because the async login takes employeeID by
        /// value, this event's results are the only place the service's returned ID reaches the
        /// caller.
        /// </summary>
        public event EmployeeLoginCompletedEventHandler EmployeeLoginCompleted;
        
        public event EmployeeLogoutUpdateCompletedEventHandler EmployeeLogoutUpdateCompleted;
        
        /// <summary>
        /// Shared by both AccessPermitedAsync overloads, so one handler sees every plain permission
        /// check and must tell calls apart by their user state.
        /// </summary>
        public event AccessPermitedCompletedEventHandler AccessPermitedCompleted;
        
        public event AccessPermitedForSaleReturnCompletedEventHandler AccessPermitedForSaleReturnCompleted;
        
        /// <summary>
        /// Belongs to the override-aware AccessPermited overload, whose message name is
        /// AccessPermited1. It is therefore a different event from AccessPermitedCompleted, and
        /// subscribing to one does not report calls of the other.
        /// </summary>
        public event AccessPermited1CompletedEventHandler AccessPermited1Completed;
        
        /// <summary>
        /// Raised for the AccessPermitedFunctions operation; its handler receives an args object of
        /// its own type.
        /// </summary>
        public event AccessPermitedFunctionsCompletedEventHandler AccessPermitedFunctionsCompleted;
        
        public event DataForLoadSaleWizardCompletedEventHandler DataForLoadSaleWizardCompleted;
        
        public event DataForLoadSaleByteListCompletedEventHandler DataForLoadSaleByteListCompleted;
        
        public event DataForLoadSaleCompletedEventHandler DataForLoadSaleCompleted;
        
        public event DataForLoadSaleCommonByteListCompletedEventHandler DataForLoadSaleCommonByteListCompleted;
        
        public event DataForLoadSaleCommonCompletedEventHandler DataForLoadSaleCommonCompleted;
        
        public event IsUserNameExistCompletedEventHandler IsUserNameExistCompleted;
        
        public event ListEmployeeListCompletedEventHandler ListEmployeeListCompleted;
        
        public event ListCutomerListCompletedEventHandler ListCutomerListCompleted;
        
        public event ValidateDistributerEmployeeByValCompletedEventHandler ValidateDistributerEmployeeByValCompleted;
        
        public event SaleOrderChangeFulfillMentSiteCompletedEventHandler SaleOrderChangeFulfillMentSiteCompleted;
        
        public event ConnectionKeyIndicatorsForCompanyListCompletedEventHandler ConnectionKeyIndicatorsForCompanyListCompleted;
        
        public event ConnectionKeyIndicatorsForSiteListCompletedEventHandler ConnectionKeyIndicatorsForSiteListCompleted;
        
        public event ConnectionKeyIndicatorsForAccountManagementListCompletedEventHandler ConnectionKeyIndicatorsForAccountManagementListCompleted;
        
        public event ConnectionKeyIndicatorsForEmployeeListCompletedEventHandler ConnectionKeyIndicatorsForEmployeeListCompleted;
        
        public event ConnectionKeyIndicatorsBestSitesCompletedEventHandler ConnectionKeyIndicatorsBestSitesCompleted;
        
        public event ConnectionKeyIndicatorsBestAccountManagementCompletedEventHandler ConnectionKeyIndicatorsBestAccountManagementCompleted;
    }
}
