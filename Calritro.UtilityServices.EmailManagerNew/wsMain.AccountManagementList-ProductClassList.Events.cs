namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    using System.Web.Services;
    using System.Web.Services.Protocols;
    using System.Xml.Serialization;
    
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        public event AccountManagementListCompletedEventHandler AccountManagementListCompleted;
        
        public event ConnectionKeyIndicatorsBestEmployeesCompletedEventHandler ConnectionKeyIndicatorsBestEmployeesCompleted;
        
        public event EmployeeImageListCompletedEventHandler EmployeeImageListCompleted;
        
        public event EmployeeTargetListCompletedEventHandler EmployeeTargetListCompleted;
        
        public event EmployeeTargetSaveCompletedEventHandler EmployeeTargetSaveCompleted;
        
        public event EmployeeTargetListWithNamesCompletedEventHandler EmployeeTargetListWithNamesCompleted;
        
        public event DepartmentFunctionsSaveCompletedEventHandler DepartmentFunctionsSaveCompleted;
        
        public event DepartmentFunctionsDeleteCompletedEventHandler DepartmentFunctionsDeleteCompleted;
        
        public event SecurityGroupListCompletedEventHandler SecurityGroupListCompleted;
        
        public event SecurityGroupList_SecureCompletedEventHandler SecurityGroupList_SecureCompleted;
        
        public event SecurityFunctionListCompletedEventHandler SecurityFunctionListCompleted;
        
        public event SecurityGroupSaveCompletedEventHandler SecurityGroupSaveCompleted;
        
        public event SecurityGroupSave_SecureCompletedEventHandler SecurityGroupSave_SecureCompleted;
        
        public event SecurityGroupRightsListCompletedEventHandler SecurityGroupRightsListCompleted;
        
        public event SecurityGroupRightsList_SecureCompletedEventHandler SecurityGroupRightsList_SecureCompleted;
        
        public event SecurityFunctionCategoryListCompletedEventHandler SecurityFunctionCategoryListCompleted;
        
        public event SecurityFunctionCategoryList_SecureCompletedEventHandler SecurityFunctionCategoryList_SecureCompleted;
        
        public event SecurityGroupRightsSaveCompletedEventHandler SecurityGroupRightsSaveCompleted;
        
        public event SearchUserGroupsCompletedEventHandler SearchUserGroupsCompleted;
        
        public event SecurityGroupRightsSave_SecureCompletedEventHandler SecurityGroupRightsSave_SecureCompleted;
        
        public event SecurityIsUserHavingFunctionPermissionCompletedEventHandler SecurityIsUserHavingFunctionPermissionCompleted;
        
        public event EmployeeApplicationMenuXMLCompletedEventHandler EmployeeApplicationMenuXMLCompleted;
        
        public event ProductTypeListCompletedEventHandler ProductTypeListCompleted;
        
        public event ProductTypeSaveCompletedEventHandler ProductTypeSaveCompleted;
        
        public event ProductClassSearchCompletedEventHandler ProductClassSearchCompleted;
        
        public event ProductClassListCompletedEventHandler ProductClassListCompleted;
    }
}
