' Declares the completion events of a SOAP client proxy class that derives from
' SoapHttpClientProtocol, with one public event per remote operation name. Each event is typed by
' its own delegate, so the handler signature for one operation is set apart from the others. The
' class is Partial, so these declarations join the other parts of wsMain to form one type. Any
' other part that states a base class must name this same base. Option Strict Off permits late
' binding and implicit narrowing conversions within this file.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ws

Partial Public Class wsMain
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

    ''' <summary>
    ''' Events belong to each proxy instance, so code must attach handlers, with AddHandler or a
    ''' WithEvents field, to the same wsMain object it calls through. A handler on one instance
    ''' hears nothing from another, and in Visual Basic raising an event with no handler attached
    ''' does nothing.
    ''' </summary>
    Public Event AccessPermitedCompleted As AccessPermitedCompletedEventHandler

    Public Event AccessPermitedForSaleReturnCompleted As AccessPermitedForSaleReturnCompletedEventHandler

    ''' <summary>
    ''' AccessPermited1Completed is separate from AccessPermitedCompleted and has its own delegate
    ''' type, so a handler on one does not catch completions reported through the other.
    ''' </summary>
    Public Event AccessPermited1Completed As AccessPermited1CompletedEventHandler

    Public Event AccessPermitedFunctionsCompleted As AccessPermitedFunctionsCompletedEventHandler

    Public Event DataForLoadSaleWizardCompleted As DataForLoadSaleWizardCompletedEventHandler

    ''' <summary>
    ''' The ByteList events and the plain events here are distinct, so a caller waiting for one form
    ''' must subscribe to that exact event.
    ''' </summary>
    Public Event DataForLoadSaleByteListCompleted As DataForLoadSaleByteListCompletedEventHandler

    Public Event DataForLoadSaleCompleted As DataForLoadSaleCompletedEventHandler

    Public Event DataForLoadSaleCommonByteListCompleted As DataForLoadSaleCommonByteListCompletedEventHandler

    Public Event DataForLoadSaleCommonCompleted As DataForLoadSaleCommonCompletedEventHandler

    Public Event IsUserNameExistCompleted As IsUserNameExistCompletedEventHandler

    Public Event ListEmployeeListCompleted As ListEmployeeListCompletedEventHandler

    Public Event ListCutomerListCompleted As ListCutomerListCompletedEventHandler

    Public Event ValidateDistributerEmployeeByValCompleted As ValidateDistributerEmployeeByValCompletedEventHandler

    Public Event SaleOrderChangeFulfillMentSiteCompleted As SaleOrderChangeFulfillMentSiteCompletedEventHandler

    Public Event ConnectionKeyIndicatorsForCompanyListCompleted As ConnectionKeyIndicatorsForCompanyListCompletedEventHandler

    Public Event ConnectionKeyIndicatorsForSiteListCompleted As ConnectionKeyIndicatorsForSiteListCompletedEventHandler

    Public Event ConnectionKeyIndicatorsForAccountManagementListCompleted As ConnectionKeyIndicatorsForAccountManagementListCompletedEventHandler

    Public Event ConnectionKeyIndicatorsForEmployeeListCompleted As ConnectionKeyIndicatorsForEmployeeListCompletedEventHandler

    Public Event ConnectionKeyIndicatorsBestSitesCompleted As ConnectionKeyIndicatorsBestSitesCompletedEventHandler

    Public Event ConnectionKeyIndicatorsBestAccountManagementCompleted As ConnectionKeyIndicatorsBestAccountManagementCompletedEventHandler

    Public Event AccountManagementListCompleted As AccountManagementListCompletedEventHandler

    Public Event ConnectionKeyIndicatorsBestEmployeesCompleted As ConnectionKeyIndicatorsBestEmployeesCompletedEventHandler

    Public Event EmployeeImageListCompleted As EmployeeImageListCompletedEventHandler

    Public Event EmployeeTargetListCompleted As EmployeeTargetListCompletedEventHandler

    Public Event EmployeeTargetSaveCompleted As EmployeeTargetSaveCompletedEventHandler

    Public Event EmployeeTargetListWithNamesCompleted As EmployeeTargetListWithNamesCompletedEventHandler

    Public Event DepartmentFunctionsSaveCompleted As DepartmentFunctionsSaveCompletedEventHandler

    Public Event DepartmentFunctionsDeleteCompleted As DepartmentFunctionsDeleteCompletedEventHandler

    Public Event SecurityGroupListCompleted As SecurityGroupListCompletedEventHandler

    ''' <summary>
    ''' Each _Secure event stands apart from its unsuffixed counterpart, such as
    ''' SecurityGroupListCompleted, and needs its own handler.
    ''' </summary>
    Public Event SecurityGroupList_SecureCompleted As SecurityGroupList_SecureCompletedEventHandler

    Public Event SecurityFunctionListCompleted As SecurityFunctionListCompletedEventHandler

    Public Event SecurityGroupSaveCompleted As SecurityGroupSaveCompletedEventHandler

    Public Event SecurityGroupSave_SecureCompleted As SecurityGroupSave_SecureCompletedEventHandler

    Public Event SecurityGroupRightsListCompleted As SecurityGroupRightsListCompletedEventHandler

    Public Event SecurityGroupRightsList_SecureCompleted As SecurityGroupRightsList_SecureCompletedEventHandler

    Public Event SecurityFunctionCategoryListCompleted As SecurityFunctionCategoryListCompletedEventHandler

    Public Event SecurityFunctionCategoryList_SecureCompleted As SecurityFunctionCategoryList_SecureCompletedEventHandler

    Public Event SecurityGroupRightsSaveCompleted As SecurityGroupRightsSaveCompletedEventHandler

    Public Event SearchUserGroupsCompleted As SearchUserGroupsCompletedEventHandler

    Public Event SecurityGroupRightsSave_SecureCompleted As SecurityGroupRightsSave_SecureCompletedEventHandler

    Public Event SecurityIsUserHavingFunctionPermissionCompleted As SecurityIsUserHavingFunctionPermissionCompletedEventHandler

    Public Event EmployeeApplicationMenuXMLCompleted As EmployeeApplicationMenuXMLCompletedEventHandler

    Public Event ProductTypeListCompleted As ProductTypeListCompletedEventHandler

    Public Event ProductTypeSaveCompleted As ProductTypeSaveCompletedEventHandler

    Public Event ProductClassSearchCompleted As ProductClassSearchCompletedEventHandler

    Public Event ProductClassListCompleted As ProductClassListCompletedEventHandler

    ''' <summary>
    ''' ProductClassList, ProductClassList1 and ProductClassList2 are three independent events, each
    ''' with its own delegate type, so one handler cannot receive all three unless it is attached to
    ''' each.
    ''' </summary>
    Public Event ProductClassList1Completed As ProductClassList1CompletedEventHandler

    Public Event ProductClassList2Completed As ProductClassList2CompletedEventHandler

    ''' <summary>
    ''' Handler wiring names these events directly and is checked when compiled, even with Option
    ''' Strict Off, so renaming or removing an event breaks every place that attaches to it.
    ''' </summary>
    Public Event ProductClassListWithLookupDataCompleted As ProductClassListWithLookupDataCompletedEventHandler

End Class

End Namespace
