Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ws
    
    Partial Public Class wsMain
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Event DespatchSearchWithEmployeeCompleted As DespatchSearchWithEmployeeCompletedEventHandler
        
        '''<remarks/>
        Public Event DespatchSearchCompleted As DespatchSearchCompletedEventHandler
        
        '''<remarks/>
        Public Event DespatchSearch1Completed As DespatchSearch1CompletedEventHandler
        
        '''<remarks/>
        Public Event DespatchSearchForAPICompleted As DespatchSearchForAPICompletedEventHandler
        
        '''<remarks/>
        Public Event DespatchSearchAltCompleted As DespatchSearchAltCompletedEventHandler
        
        '''<remarks/>
        Public Event DespatchSearchByWarehouseStatusCompleted As DespatchSearchByWarehouseStatusCompletedEventHandler
        
        '''<remarks/>
        Public Event DespatchSearchByWarehouseStatusByteCompleted As DespatchSearchByWarehouseStatusByteCompletedEventHandler
        
        '''<remarks/>
        Public Event PendingDespatchCollectionForManagerByteCompleted As PendingDespatchCollectionForManagerByteCompletedEventHandler
        
        '''<remarks/>
        Public Event PendingDespatchCollectionForManagerCompleted As PendingDespatchCollectionForManagerCompletedEventHandler
        
        '''<remarks/>
        Public Event PendingCustomerReceiveForManagerByteCompleted As PendingCustomerReceiveForManagerByteCompletedEventHandler
        
        '''<remarks/>
        Public Event PendingDocumentPrintForManagerByteCompleted As PendingDocumentPrintForManagerByteCompletedEventHandler
        
        '''<remarks/>
        Public Event PendingDespatchDeliveryForManagerByteCompleted As PendingDespatchDeliveryForManagerByteCompletedEventHandler
        
        '''<remarks/>
        Public Event DespatchDetailListCompleted As DespatchDetailListCompletedEventHandler
        
        '''<remarks/>
        Public Event DespatchProductListCompleted As DespatchProductListCompletedEventHandler
        
        '''<remarks/>
        Public Event DespatchProductListWithSupplierCompleted As DespatchProductListWithSupplierCompletedEventHandler
        
        '''<remarks/>
        Public Event ValidateSupplierRestrictionOfDespatchItemsCompleted As ValidateSupplierRestrictionOfDespatchItemsCompletedEventHandler
        
        '''<remarks/>
        Public Event DespatchSaveCompleted As DespatchSaveCompletedEventHandler
        
        '''<remarks/>
        Public Event DespatchSaveByteCompleted As DespatchSaveByteCompletedEventHandler
        
        '''<remarks/>
        Public Event SaleDespatchSaveCompleted As SaleDespatchSaveCompletedEventHandler
        
        '''<remarks/>
        Public Event UpdateDespatchStatusForCancelCompleted As UpdateDespatchStatusForCancelCompletedEventHandler
        
        '''<remarks/>
        Public Event DespatchDetailSaveCompleted As DespatchDetailSaveCompletedEventHandler
        
        '''<remarks/>
        Public Event DespatchFinaliseCompleted As DespatchFinaliseCompletedEventHandler
        
        '''<remarks/>
        Public Event DespatchFinaliseForDSIntegrationCompleted As DespatchFinaliseForDSIntegrationCompletedEventHandler
        
        '''<remarks/>
        Public Event DespatchPrintSelectCompleted As DespatchPrintSelectCompletedEventHandler
        
        '''<remarks/>
        Public Event DespatchedTrackableNumbersListCompleted As DespatchedTrackableNumbersListCompletedEventHandler
        
        '''<remarks/>
        Public Event DespatchedBatchListCompleted As DespatchedBatchListCompletedEventHandler
        
        '''<remarks/>
        Public Event DespatchPrintLoadDataCompleted As DespatchPrintLoadDataCompletedEventHandler
        
        '''<remarks/>
        Public Event DespatchListBySaleOrderIDCompleted As DespatchListBySaleOrderIDCompletedEventHandler
        
        '''<remarks/>
        Public Event DespatchListBySaleOrderIDLockSaleOrderForDespatchCompleted As DespatchListBySaleOrderIDLockSaleOrderForDespatchCompletedEventHandler
        
        '''<remarks/>
        Public Event DespatchConnectionListCompleted As DespatchConnectionListCompletedEventHandler
        
        '''<remarks/>
        Public Event DespatchConnectionListBySaleOrderIDCompleted As DespatchConnectionListBySaleOrderIDCompletedEventHandler
        
        '''<remarks/>
        Public Event SystemSettingListCompleted As SystemSettingListCompletedEventHandler
        
        '''<remarks/>
        Public Event SystemSettingListWithEmployeeListCompleted As SystemSettingListWithEmployeeListCompletedEventHandler
        
        '''<remarks/>
        Public Event SystemSettingUpdateCompleted As SystemSettingUpdateCompletedEventHandler
        
        '''<remarks/>
        Public Event CustomerMandatoryFieldListCompleted As CustomerMandatoryFieldListCompletedEventHandler
        
        '''<remarks/>
        Public Event CustomerMandatoryFieldUpdateCompleted As CustomerMandatoryFieldUpdateCompletedEventHandler
        
        '''<remarks/>
        Public Event CompanyChannelTargetListCompleted As CompanyChannelTargetListCompletedEventHandler
        
        '''<remarks/>
        Public Event CompanyChannelTargetSaveCompleted As CompanyChannelTargetSaveCompletedEventHandler
        
        '''<remarks/>
        Public Event UpdateBankingCompleted As UpdateBankingCompletedEventHandler
        
        '''<remarks/>
        Public Event BankingListCompleted As BankingListCompletedEventHandler
        
        '''<remarks/>
        Public Event LastBankingForSiteCompleted As LastBankingForSiteCompletedEventHandler
        
        '''<remarks/>
        Public Event BankingCashDetailListCompleted As BankingCashDetailListCompletedEventHandler
        
        '''<remarks/>
        Public Event BankingChequeDetailListCompleted As BankingChequeDetailListCompletedEventHandler
        
        '''<remarks/>
        Public Event BankingDepositsListCompleted As BankingDepositsListCompletedEventHandler
        
        '''<remarks/>
        Public Event StockAvailabilityOptionsListCompleted As StockAvailabilityOptionsListCompletedEventHandler
        
        '''<remarks/>
        Public Event Cv2AvsCheckResultTypeListCompleted As Cv2AvsCheckResultTypeListCompletedEventHandler
        
        '''<remarks/>
        Public Event SalesOrderStatusSelectCompleted As SalesOrderStatusSelectCompletedEventHandler
        
        '''<remarks/>
        Public Event ListDealerUserNameExistsCompleted As ListDealerUserNameExistsCompletedEventHandler
        
        '''<remarks/>
        Public Event DealerListCompleted As DealerListCompletedEventHandler
        
    End Class
    
End Namespace
