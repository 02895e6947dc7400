namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    /// <remarks/>
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <remarks/>
        public event ProductListCompletedEventHandler ProductListCompleted;
        
        /// <remarks/>
        public event ProductSiteContainerListCompletedEventHandler ProductSiteContainerListCompleted;
        
        /// <remarks/>
        public event GetProductCompletedEventHandler GetProductCompleted;
        
        /// <remarks/>
        public event EmployeeListCompletedEventHandler EmployeeListCompleted;
        
        /// <remarks/>
        public event EmployeeListLoginCompletedEventHandler EmployeeListLoginCompleted;
        
        /// <remarks/>
        public event LoginAuditListCompletedEventHandler LoginAuditListCompleted;
        
        /// <remarks/>
        public event EmployeeSaveLoginCompletedEventHandler EmployeeSaveLoginCompleted;
        
        /// <remarks/>
        public event EmployeeList1CompletedEventHandler EmployeeList1Completed;
        
        /// <remarks/>
        public event DealerMangerListCompletedEventHandler DealerMangerListCompleted;
        
        /// <remarks/>
        public event DealerMangerList1CompletedEventHandler DealerMangerList1Completed;
        
        /// <remarks/>
        public event DealerManagersForProspectiveRenewalCompletedEventHandler DealerManagersForProspectiveRenewalCompleted;
        
        /// <remarks/>
        public event EmployeeGroupListCompletedEventHandler EmployeeGroupListCompleted;
        
        /// <remarks/>
        public event EmployeeIDsForGroupListCompletedEventHandler EmployeeIDsForGroupListCompleted;
        
        /// <remarks/>
        public event GetEmployeeListCompletedEventHandler GetEmployeeListCompleted;
        
        /// <remarks/>
        public event GetEmployeeCompletedEventHandler GetEmployeeCompleted;
        
        /// <remarks/>
        public event GetEmployeeForGPInfoCompletedEventHandler GetEmployeeForGPInfoCompleted;
        
        /// <remarks/>
        public event GetEmployeeforSetupCompletedEventHandler GetEmployeeforSetupCompleted;
        
        /// <remarks/>
        public event EmployeeSaveCompletedEventHandler EmployeeSaveCompleted;
        
        /// <remarks/>
        public event EmployeeApplicationFunctionListCompletedEventHandler EmployeeApplicationFunctionListCompleted;
        
        /// <remarks/>
        public event EmployeeSearchCompletedEventHandler EmployeeSearchCompleted;
        
        /// <remarks/>
        public event EmployeeSearchAdvanceCompletedEventHandler EmployeeSearchAdvanceCompleted;
        
        /// <remarks/>
        public event EmployeePermissionCompletedEventHandler EmployeePermissionCompleted;
        
        /// <remarks/>
        public event EmployeeRoleCompletedEventHandler EmployeeRoleCompleted;
        
        /// <remarks/>
        public event EmployeeRoleSaveCompletedEventHandler EmployeeRoleSaveCompleted;
        
        /// <remarks/>
        public event EmployeePwdSaveCompletedEventHandler EmployeePwdSaveCompleted;
        
        /// <remarks/>
        public event EmployeePwdSave1CompletedEventHandler EmployeePwdSave1Completed;
        
        /// <remarks/>
        public event EmployeeMenuCompletedEventHandler EmployeeMenuCompleted;
        
        /// <remarks/>
        public event EmployeeMenuDatasetCompletedEventHandler EmployeeMenuDatasetCompleted;
    }
}
