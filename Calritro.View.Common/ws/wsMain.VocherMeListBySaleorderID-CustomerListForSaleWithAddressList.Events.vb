' Declares the completion events for a client proxy that reaches a SOAP web service over HTTP,
' with one event for each remote operation. The operations run from voucher and despatch lookups,
' password and workflow changes, connection and product searches, and proof fields, through to
' login, site and customer lists. Each event has its own delegate type, so a subscriber needs a
' handler whose signature matches that operation's delegate, not one shared shape. The base class
' SoapHttpClientProtocol supplies the URL, timeout and credential settings for calls made through
' the proxy. With Option Strict Off, late binding and implicit narrowing conversions compile in
' this file.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ws
    
    Partial Public Class wsMain
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Subscribers attach with AddHandler or through a WithEvents field. RaiseEvent on an event
        ''' with no handlers does nothing, and several handlers on one event run in the order they
        ''' were attached.
        ''' </summary>
        Public Event VocherMeListBySaleorderIDCompleted As VocherMeListBySaleorderIDCompletedEventHandler
        
        Public Event VocherMeRepostCompleted As VocherMeRepostCompletedEventHandler
        
        Public Event CompanyModernAuthConfigurationListCompleted As CompanyModernAuthConfigurationListCompletedEventHandler
        
        Public Event ModerAuthSendEmailCompleted As ModerAuthSendEmailCompletedEventHandler
        
        Public Event PasswordRefDataSelectCompleted As PasswordRefDataSelectCompletedEventHandler
        
        Public Event DespatchDetailBySaleOrderIDCompleted As DespatchDetailBySaleOrderIDCompletedEventHandler
        
        Public Event ChangePasswordCompleted As ChangePasswordCompletedEventHandler
        
        Public Event GetNetworkIntegratePasswordCompleted As GetNetworkIntegratePasswordCompletedEventHandler
        
        Public Event NetworkChangePasswordRequestSaveCompleted As NetworkChangePasswordRequestSaveCompletedEventHandler
        
        Public Event NetworkChangePasswordRequestListCompleted As NetworkChangePasswordRequestListCompletedEventHandler
        
        Public Event ConnectionForEligibilityCheckCompleted As ConnectionForEligibilityCheckCompletedEventHandler
        
        Public Event ConnectionForEligibilityCheckSaveCompleted As ConnectionForEligibilityCheckSaveCompletedEventHandler
        
        Public Event GetWorkflowCompleted As GetWorkflowCompletedEventHandler
        
        Public Event WorkFlowSaveCompleted As WorkFlowSaveCompletedEventHandler
        
        ''' <summary>
        ''' This event and the other events with Byte in their names are members of their own,
        ''' separate from any similarly named event without Byte.
        ''' </summary>
        Public Event RetailSaleConnectionWizardLookupByteListCompleted As RetailSaleConnectionWizardLookupByteListCompletedEventHandler
        
        Public Event TrackableItemByteListCompleted As TrackableItemByteListCompletedEventHandler
        
        Public Event SaleOrderRetailSaveByteCompleted As SaleOrderRetailSaveByteCompletedEventHandler
        
        ''' <summary>
        ''' InitDataByteListCompleted and InitDataByteListOptimizedCompleted are two events; a
        ''' handler on this one is never called when the optimized one is raised.
        ''' </summary>
        Public Event InitDataByteListCompleted As InitDataByteListCompletedEventHandler
        
        Public Event SaveNetworkIntegTransactionCompleted As SaveNetworkIntegTransactionCompletedEventHandler
        
        ''' <summary>
        ''' This event and SearchEquipmentPendingConnectionsCompleted have distinct delegates, and a
        ''' handler attached to one never runs for the other. Code that switches between the Byte
        ''' and plain variants must move its subscription as well.
        ''' </summary>
        Public Event SearchEquipmentPendingConnectionsByteCompleted As SearchEquipmentPendingConnectionsByteCompletedEventHandler
        
        Public Event SearchEquipmentPendingConnectionsCompleted As SearchEquipmentPendingConnectionsCompletedEventHandler
        
        Public Event UpdateEquipmentPendingStatusCompleted As UpdateEquipmentPendingStatusCompletedEventHandler
        
        Public Event MultipleListProductSupplierCompleted As MultipleListProductSupplierCompletedEventHandler
        
        ''' <summary>
        ''' Same pairing as the equipment search: ProductSearchChannelByteCompleted and
        ''' ProductSearchChannelCompleted need separate handlers with their own signatures.
        ''' </summary>
        Public Event ProductSearchChannelByteCompleted As ProductSearchChannelByteCompletedEventHandler
        
        Public Event ProductSearchChannelCompleted As ProductSearchChannelCompletedEventHandler
        
        Public Event GetNetworkIntegTransactionCompleted As GetNetworkIntegTransactionCompletedEventHandler
        
        Public Event ConnectionProductSearchByConnectionTypeAndPrepayCompleted As ConnectionProductSearchByConnectionTypeAndPrepayCompletedEventHandler
        
        ''' <summary>
        ''' The Byte and plain connection search events are paired here in the same way; subscribe
        ''' to the one matching the operation actually called.
        ''' </summary>
        Public Event SearchConnectionsWithNetworkIntegTransactionByteCompleted As SearchConnectionsWithNetworkIntegTransactionByteCompletedEventHandler
        
        Public Event SearchConnectionsWithNetworkIntegTransactionCompleted As SearchConnectionsWithNetworkIntegTransactionCompletedEventHandler
        
        Public Event GetReferenceDataCompleted As GetReferenceDataCompletedEventHandler
        
        Public Event GetBusinessURLPartCompleted As GetBusinessURLPartCompletedEventHandler
        
        Public Event B2BCustomerSaveCompleted As B2BCustomerSaveCompletedEventHandler
        
        Public Event SaleHandsetTariffMatrixByteListWithGPCompleted As SaleHandsetTariffMatrixByteListWithGPCompletedEventHandler
        
        Public Event ListProofFieldCompleted As ListProofFieldCompletedEventHandler
        
        Public Event ListProofFieldValueCompleted As ListProofFieldValueCompletedEventHandler
        
        Public Event ListProofFieldValueForProofCompleted As ListProofFieldValueForProofCompletedEventHandler
        
        Public Event GetSupplierSiteCodeCompleted As GetSupplierSiteCodeCompletedEventHandler
        
        Public Event ImportAndSaveANSFileCompleted As ImportAndSaveANSFileCompletedEventHandler
        
        Public Event ExistingCustomerCompleted As ExistingCustomerCompletedEventHandler
        
        Public Event ExistingCustomerToTheNetworkCompleted As ExistingCustomerToTheNetworkCompletedEventHandler
        
        Public Event GetEbusinessProcessAdditionalSettingsCompleted As GetEbusinessProcessAdditionalSettingsCompletedEventHandler
        
        Public Event GetNetworkListCompleted As GetNetworkListCompletedEventHandler
        
        Public Event GetSystemSettingsOnLoginCompleted As GetSystemSettingsOnLoginCompletedEventHandler
        
        Public Event EmployeeLoginWithLockingCompleted As EmployeeLoginWithLockingCompletedEventHandler
        
        ''' <summary>
        ''' This event is kept apart from InitDataByteListCompleted, so a handler written for that
        ''' event does not fire here unless it is attached here too.
        ''' </summary>
        Public Event InitDataByteListOptimizedCompleted As InitDataByteListOptimizedCompletedEventHandler
        
        Public Event SiteListNewCompleted As SiteListNewCompletedEventHandler
        
        Public Event GetCustomersforAccManagerCompleted As GetCustomersforAccManagerCompletedEventHandler
        
        ''' <summary>
        ''' Each event is named after its operation plus Completed and typed by that name plus
        ''' EventHandler. An event added to this list compiles only if a delegate with the matching
        ''' name exists.
        ''' </summary>
        Public Event CustomerListForSaleWithAddressListCompleted As CustomerListForSaleWithAddressListCompletedEventHandler
    End Class
    
End Namespace
