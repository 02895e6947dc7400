' Declares a block of completion events on wsMain, a client proxy class that inherits
' SoapHttpClientProtocol and so exchanges SOAP messages over HTTP. Each event is typed by its own
' handler delegate, so a subscribing method must match that delegate's signature, and any number
' of subscribers can attach through AddHandler or a WithEvents field with Handles clauses. Because
' the class is Partial, these declarations merge at compile time with the class's other parts into
' one type. Option Strict Off lets code in this file use late binding and implicit narrowing
' conversions.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ws
    
    Partial Public Class wsMain
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' In Visual Basic, raising an event that has no attached handlers does nothing, so a
        ''' caller sees a completion only if a handler is attached to the matching event before that
        ''' event is raised.
        ''' </summary>
        Public Event HandsetTariffStaffCommissionListCompleted As HandsetTariffStaffCommissionListCompletedEventHandler
        
        Public Event HandsetTariffStaffCommissionDetailListCompleted As HandsetTariffStaffCommissionDetailListCompletedEventHandler
        
        Public Event HandsetTariffStaffCommissionSaveCompleted As HandsetTariffStaffCommissionSaveCompletedEventHandler
        
        Public Event StaffCommissionDetailListCompleted As StaffCommissionDetailListCompletedEventHandler
        
        Public Event StaffCommissionDetailSaveCompleted As StaffCommissionDetailSaveCompletedEventHandler
        
        Public Event StaffCommissionGPBreakDownReportCompleted As StaffCommissionGPBreakDownReportCompletedEventHandler
        
        Public Event CalculateSaleOrderStaffCommissionCompleted As CalculateSaleOrderStaffCommissionCompletedEventHandler
        
        ''' <summary>
        ''' Any number of handlers can be attached to one event, and in Visual Basic they run one
        ''' after another on the thread that raises it; a slow handler delays the ones after it.
        ''' </summary>
        Public Event UserAuthenticateCompleted As UserAuthenticateCompletedEventHandler
        
        Public Event GPbyTariffCategoryReportCompleted As GPbyTariffCategoryReportCompletedEventHandler
        
        Public Event ImportFieldListCompleted As ImportFieldListCompletedEventHandler
        
        Public Event ImportFieldConfigurationListCompleted As ImportFieldConfigurationListCompletedEventHandler
        
        Public Event ImportFieldMappingGetCompleted As ImportFieldMappingGetCompletedEventHandler
        
        Public Event ImportFieldMappingSaveCompleted As ImportFieldMappingSaveCompletedEventHandler
        
        Public Event ImportFieldAuditSaveCompleted As ImportFieldAuditSaveCompletedEventHandler
        
        ''' <summary>
        ''' Event names are part of the class's public surface, so renaming any of them, this one
        ''' included, breaks every Handles clause and AddHandler statement that refers to the old
        ''' name.
        ''' </summary>
        Public Event ImportAndSaveCustmorAddressCompleted As ImportAndSaveCustmorAddressCompletedEventHandler
        
        Public Event DepartmentListCompleted As DepartmentListCompletedEventHandler
        
        Public Event ProductCategoryListByProductTypeCompleted As ProductCategoryListByProductTypeCompletedEventHandler
        
        Public Event ExportDataCommandListCompleted As ExportDataCommandListCompletedEventHandler
        
        Public Event ExportDataParamListCompleted As ExportDataParamListCompletedEventHandler
        
        Public Event ExportDataParamSelectCompleted As ExportDataParamSelectCompletedEventHandler
        
        Public Event ExportDataParamTypeListCompleted As ExportDataParamTypeListCompletedEventHandler
        
        Public Event ExportDataCommandSaveCompleted As ExportDataCommandSaveCompletedEventHandler
        
        Public Event ExportDataAuditDetailSaveCompleted As ExportDataAuditDetailSaveCompletedEventHandler
        
        Public Event GetExportedDataCompleted As GetExportedDataCompletedEventHandler
        
        Public Event GetExportedDataCompressedCompleted As GetExportedDataCompressedCompletedEventHandler
        
        Public Event ExportDataLookupsListCompleted As ExportDataLookupsListCompletedEventHandler
        
        Public Event NetworkIntegrationLogSaveCompleted As NetworkIntegrationLogSaveCompletedEventHandler
        
        Public Event EPaymentIntegrationLogSaveCompleted As EPaymentIntegrationLogSaveCompletedEventHandler
        
        Public Event EPaymentIntegrationSaveCompleted As EPaymentIntegrationSaveCompletedEventHandler
        
        Public Event EPaymentIntegrationGetCompleted As EPaymentIntegrationGetCompletedEventHandler
        
        Public Event SaleBasePickListPrintAllowCompleted As SaleBasePickListPrintAllowCompletedEventHandler
        
        ''' <summary>
        ''' Handles clauses can bind to these events only through a field declared WithEvents of
        ''' type wsMain; a local variable must use AddHandler instead.
        ''' </summary>
        Public Event SaleOrderDesPatchAndInvoiceUpdatetCompleted As SaleOrderDesPatchAndInvoiceUpdatetCompletedEventHandler
        
        Public Event GetContraDetailsCompleted As GetContraDetailsCompletedEventHandler
        
        Public Event CommissionNameCompleted As CommissionNameCompletedEventHandler
        
        Public Event ElementTypeListCompleted As ElementTypeListCompletedEventHandler
        
        Public Event ProductCategoryListForSupplier_NetworkCheckForTariffCompleted As ProductCategoryListForSupplier_NetworkCheckForTariffCompletedEventHandler
        
        Public Event SearchMasterDataForSynchronzeCompleted As SearchMasterDataForSynchronzeCompletedEventHandler
        
        Public Event UpdateSaleOrderSupplierResponseCompleted As UpdateSaleOrderSupplierResponseCompletedEventHandler
        
        Public Event SupplierRespondStatusListCompleted As SupplierRespondStatusListCompletedEventHandler
        
        Public Event ReturnRejectUpdateCompleted As ReturnRejectUpdateCompletedEventHandler
        
        Public Event ReturnRejectConfirmCompleted As ReturnRejectConfirmCompletedEventHandler
        
        Public Event ScheduleListCompleted As ScheduleListCompletedEventHandler
        
        Public Event ScheduleSaveCompleted As ScheduleSaveCompletedEventHandler
        
        Public Event SaleOrderTypeListCompleted As SaleOrderTypeListCompletedEventHandler
        
        Public Event AccountIntegrationInvoiceDetailListCompleted As AccountIntegrationInvoiceDetailListCompletedEventHandler
        
        Public Event AccountIntegrationInvoiceSaveCompleted As AccountIntegrationInvoiceSaveCompletedEventHandler
        
        Public Event AccountIntegrationCustomerSaveCompleted As AccountIntegrationCustomerSaveCompletedEventHandler
        
        ''' <summary>
        ''' A handler attached with AddHandler stays referenced by the proxy, which keeps the
        ''' handler's target object alive as long as the proxy lives, so detach it with
        ''' RemoveHandler when it is no longer needed.
        ''' </summary>
        Public Event AccountIntegrationProductInvoiceDetailCompleted As AccountIntegrationProductInvoiceDetailCompletedEventHandler
        
    End Class
    
End Namespace
