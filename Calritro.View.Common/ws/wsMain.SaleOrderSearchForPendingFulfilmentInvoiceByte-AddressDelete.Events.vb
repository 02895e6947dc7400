Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ws
    
    Partial Public Class wsMain
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Event SaleOrderSearchForPendingFulfilmentInvoiceByteCompleted As SaleOrderSearchForPendingFulfilmentInvoiceByteCompletedEventHandler
        
        '''<remarks/>
        Public Event SaleOrderSearchForFulfilmentInvoiceCompleted As SaleOrderSearchForFulfilmentInvoiceCompletedEventHandler
        
        '''<remarks/>
        Public Event CommissionDiscrepancySummaryCompleted As CommissionDiscrepancySummaryCompletedEventHandler
        
        '''<remarks/>
        Public Event CommissionDiscrepancyAnalysisCompleted As CommissionDiscrepancyAnalysisCompletedEventHandler
        
        '''<remarks/>
        Public Event SaleOrderDetailSaveUndoAllocationCompleted As SaleOrderDetailSaveUndoAllocationCompletedEventHandler
        
        '''<remarks/>
        Public Event SaleOrderDetailUpdateManualAllocationCompleted As SaleOrderDetailUpdateManualAllocationCompletedEventHandler
        
        '''<remarks/>
        Public Event SaleOrderDetailUpdateManualUndoAllocationCompleted As SaleOrderDetailUpdateManualUndoAllocationCompletedEventHandler
        
        '''<remarks/>
        Public Event SaleOrderCreditControlApprovedCompleted As SaleOrderCreditControlApprovedCompletedEventHandler
        
        '''<remarks/>
        Public Event SaleOrderMoveCreditControlCompleted As SaleOrderMoveCreditControlCompletedEventHandler
        
        '''<remarks/>
        Public Event SaleOrderAuthoriseCompleted As SaleOrderAuthoriseCompletedEventHandler
        
        '''<remarks/>
        Public Event SaleOrderValidateCompleted As SaleOrderValidateCompletedEventHandler
        
        '''<remarks/>
        Public Event SaleOrderIdentityCheckCompleted As SaleOrderIdentityCheckCompletedEventHandler
        
        '''<remarks/>
        Public Event SaleOrderRejectCompleted As SaleOrderRejectCompletedEventHandler
        
        '''<remarks/>
        Public Event RejectedOrderListForManagerCompleted As RejectedOrderListForManagerCompletedEventHandler
        
        '''<remarks/>
        Public Event RejectedOrderListForManagerByteCompleted As RejectedOrderListForManagerByteCompletedEventHandler
        
        '''<remarks/>
        Public Event URUProfileListCompleted As URUProfileListCompletedEventHandler
        
        '''<remarks/>
        Public Event URUProfileDeatailListCompleted As URUProfileDeatailListCompletedEventHandler
        
        '''<remarks/>
        Public Event SaleOrderHistoryListCompleted As SaleOrderHistoryListCompletedEventHandler
        
        '''<remarks/>
        Public Event OriginalSaleOrderCompleted As OriginalSaleOrderCompletedEventHandler
        
        '''<remarks/>
        Public Event SalesAndConnectionSummaryLoadLookupCompleted As SalesAndConnectionSummaryLoadLookupCompletedEventHandler
        
        '''<remarks/>
        Public Event SalesAndConnectionSummaryCompleted As SalesAndConnectionSummaryCompletedEventHandler
        
        '''<remarks/>
        Public Event CashBackReportCompleted As CashBackReportCompletedEventHandler
        
        '''<remarks/>
        Public Event CashBackVoucherSearchCompleted As CashBackVoucherSearchCompletedEventHandler
        
        '''<remarks/>
        Public Event CashBackClaimBySaleOrderVoucherSearchCompleted As CashBackClaimBySaleOrderVoucherSearchCompletedEventHandler
        
        '''<remarks/>
        Public Event CashBackVoucherRptCompleted As CashBackVoucherRptCompletedEventHandler
        
        '''<remarks/>
        Public Event CashBackClaimInfoCompleted As CashBackClaimInfoCompletedEventHandler
        
        '''<remarks/>
        Public Event CashBackClaimBySaleOrderInfoCompleted As CashBackClaimBySaleOrderInfoCompletedEventHandler
        
        '''<remarks/>
        Public Event VoucherInfoCompleted As VoucherInfoCompletedEventHandler
        
        '''<remarks/>
        Public Event CashBackClaimSaveCompleted As CashBackClaimSaveCompletedEventHandler
        
        '''<remarks/>
        Public Event CashBackClaimBySaleOrderSaveCompleted As CashBackClaimBySaleOrderSaveCompletedEventHandler
        
        '''<remarks/>
        Public Event CashBackOnStopCompleted As CashBackOnStopCompletedEventHandler
        
        '''<remarks/>
        Public Event CashBackStopHistoryListCompleted As CashBackStopHistoryListCompletedEventHandler
        
        '''<remarks/>
        Public Event CashBackExportLoadLookupsCompleted As CashBackExportLoadLookupsCompletedEventHandler
        
        '''<remarks/>
        Public Event CashBackExportCompleted As CashBackExportCompletedEventHandler
        
        '''<remarks/>
        Public Event CustomerCashBackDetailsCompleted As CustomerCashBackDetailsCompletedEventHandler
        
        '''<remarks/>
        Public Event CustomerCashBackStatementCompleted As CustomerCashBackStatementCompletedEventHandler
        
        '''<remarks/>
        Public Event CustomerCashBackVoucherDetailListCompleted As CustomerCashBackVoucherDetailListCompletedEventHandler
        
        '''<remarks/>
        Public Event CustomerCashBackKitFundDetailListCompleted As CustomerCashBackKitFundDetailListCompletedEventHandler
        
        '''<remarks/>
        Public Event PurchaseOrderStatusTypeListCompleted As PurchaseOrderStatusTypeListCompletedEventHandler
        
        '''<remarks/>
        Public Event PurchaseOrderStatusByCountrySelectCompleted As PurchaseOrderStatusByCountrySelectCompletedEventHandler
        
        '''<remarks/>
        Public Event PurchaseOrderStatusByCountryForTypeSelectCompleted As PurchaseOrderStatusByCountryForTypeSelectCompletedEventHandler
        
        '''<remarks/>
        Public Event PurchaseOrderStatusByCountryUpdateCompleted As PurchaseOrderStatusByCountryUpdateCompletedEventHandler
        
        '''<remarks/>
        Public Event PurchaseOrderSearchByWarehouseStatusCompleted As PurchaseOrderSearchByWarehouseStatusCompletedEventHandler
        
        '''<remarks/>
        Public Event PurchaseOrderSearchByWarehouseStatusByteCompleted As PurchaseOrderSearchByWarehouseStatusByteCompletedEventHandler
        
        '''<remarks/>
        Public Event AddressByObjectTypeListCompleted As AddressByObjectTypeListCompletedEventHandler
        
        '''<remarks/>
        Public Event OwnerAddressByObjectTypeListCompleted As OwnerAddressByObjectTypeListCompletedEventHandler
        
        '''<remarks/>
        Public Event AddressSaveCompleted As AddressSaveCompletedEventHandler
        
        '''<remarks/>
        Public Event AddressDeleteCompleted As AddressDeleteCompletedEventHandler
    End Class
    
End Namespace
