Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ws
    
    Partial Public Class wsMain
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Event ProductSearchRetail3Completed As ProductSearchRetail3CompletedEventHandler
        
        '''<remarks/>
        Public Event ProductSearchRetailByte3Completed As ProductSearchRetailByte3CompletedEventHandler
        
        '''<remarks/>
        Public Event ProductSearchChannelForNetDelaersCompleted As ProductSearchChannelForNetDelaersCompletedEventHandler
        
        '''<remarks/>
        Public Event ProductSearchWithFCColumnCompleted As ProductSearchWithFCColumnCompletedEventHandler
        
        '''<remarks/>
        Public Event ProductSearchChannel1Completed As ProductSearchChannel1CompletedEventHandler
        
        '''<remarks/>
        Public Event ProductSearchChannel2Completed As ProductSearchChannel2CompletedEventHandler
        
        '''<remarks/>
        Public Event ProductSearchChannelByConnectionTypeCompleted As ProductSearchChannelByConnectionTypeCompletedEventHandler
        
        '''<remarks/>
        Public Event ProductSearchWithFCColumn1Completed As ProductSearchWithFCColumn1CompletedEventHandler
        
        '''<remarks/>
        Public Event ProductSearchChannelForNetDelaers1Completed As ProductSearchChannelForNetDelaers1CompletedEventHandler
        
        '''<remarks/>
        Public Event ProductSearchChannelByte1Completed As ProductSearchChannelByte1CompletedEventHandler
        
        '''<remarks/>
        Public Event ProductSearchChannelByte2Completed As ProductSearchChannelByte2CompletedEventHandler
        
        '''<remarks/>
        Public Event ProductSearchChannelByConnectionTypeByteCompleted As ProductSearchChannelByConnectionTypeByteCompletedEventHandler
        
        '''<remarks/>
        Public Event ListProductsInFulfillemtSiteCompleted As ListProductsInFulfillemtSiteCompletedEventHandler
        
        '''<remarks/>
        Public Event ProductSupplierSearchAltCompleted As ProductSupplierSearchAltCompletedEventHandler
        
        '''<remarks/>
        Public Event ConnectionProductSearchCompleted As ConnectionProductSearchCompletedEventHandler
        
        '''<remarks/>
        Public Event ConnectionProductSearchByConnectionTypeCompleted As ConnectionProductSearchByConnectionTypeCompletedEventHandler
        
        '''<remarks/>
        Public Event ProductSearchSaleCompleted As ProductSearchSaleCompletedEventHandler
        
        '''<remarks/>
        Public Event ProductSearchByBarcodeCompleted As ProductSearchByBarcodeCompletedEventHandler
        
        '''<remarks/>
        Public Event ProductListAddOnCompleted As ProductListAddOnCompletedEventHandler
        
        '''<remarks/>
        Public Event GetProductCompleted As GetProductCompletedEventHandler
        
        '''<remarks/>
        Public Event EmployeeListCompleted As EmployeeListCompletedEventHandler
        
        '''<remarks/>
        Public Event EmployeeListLoginCompleted As EmployeeListLoginCompletedEventHandler
        
        '''<remarks/>
        Public Event LoginAuditListCompleted As LoginAuditListCompletedEventHandler
        
        '''<remarks/>
        Public Event EmployeeSaveLoginCompleted As EmployeeSaveLoginCompletedEventHandler
        
        '''<remarks/>
        Public Event EmployeeList1Completed As EmployeeList1CompletedEventHandler
        
        '''<remarks/>
        Public Event DealerMangerListCompleted As DealerMangerListCompletedEventHandler
        
        '''<remarks/>
        Public Event DealerMangerList1Completed As DealerMangerList1CompletedEventHandler
        
        '''<remarks/>
        Public Event DealerManagersForProspectiveRenewalCompleted As DealerManagersForProspectiveRenewalCompletedEventHandler
        
        '''<remarks/>
        Public Event EmployeeGroupListCompleted As EmployeeGroupListCompletedEventHandler
        
        '''<remarks/>
        Public Event EmployeeIDsForGroupListCompleted As EmployeeIDsForGroupListCompletedEventHandler
        
        '''<remarks/>
        Public Event GetEmployeeListCompleted As GetEmployeeListCompletedEventHandler
        
        '''<remarks/>
        Public Event GetEmployeeCompleted As GetEmployeeCompletedEventHandler
        
        '''<remarks/>
        Public Event GetEmployeeForGPInfoCompleted As GetEmployeeForGPInfoCompletedEventHandler
        
        '''<remarks/>
        Public Event GetEmployeeforSetupCompleted As GetEmployeeforSetupCompletedEventHandler
        
        '''<remarks/>
        Public Event EmployeeSaveCompleted As EmployeeSaveCompletedEventHandler
        
        '''<remarks/>
        Public Event EmployeeApplicationFunctionListCompleted As EmployeeApplicationFunctionListCompletedEventHandler
        
        '''<remarks/>
        Public Event EmployeeSearchCompleted As EmployeeSearchCompletedEventHandler
        
        '''<remarks/>
        Public Event EmployeeSearchAdvanceCompleted As EmployeeSearchAdvanceCompletedEventHandler
        
        '''<remarks/>
        Public Event EmployeePermissionCompleted As EmployeePermissionCompletedEventHandler
        
        '''<remarks/>
        Public Event EmployeeRoleCompleted As EmployeeRoleCompletedEventHandler
        
        '''<remarks/>
        Public Event EmployeeRoleSaveCompleted As EmployeeRoleSaveCompletedEventHandler
        
        '''<remarks/>
        Public Event EmployeePwdSaveCompleted As EmployeePwdSaveCompletedEventHandler
        
        '''<remarks/>
        Public Event EmployeePwdSave1Completed As EmployeePwdSave1CompletedEventHandler
        
        '''<remarks/>
        Public Event EmployeeMenuCompleted As EmployeeMenuCompletedEventHandler
        
        '''<remarks/>
        Public Event EmployeeMenuDatasetCompleted As EmployeeMenuDatasetCompletedEventHandler
        
        '''<remarks/>
        Public Event EmployeeMenuForFunctionCompleted As EmployeeMenuForFunctionCompletedEventHandler
        
        '''<remarks/>
        Public Event FunctionListCompleted As FunctionListCompletedEventHandler
        
        '''<remarks/>
        Public Event EmployeeFunctionListCompleted As EmployeeFunctionListCompletedEventHandler
        
        '''<remarks/>
        Public Event EmployeeLoginCompleted As EmployeeLoginCompletedEventHandler
        
        '''<remarks/>
        Public Event EmployeeLogoutUpdateCompleted As EmployeeLogoutUpdateCompletedEventHandler
        
    End Class
    
End Namespace
