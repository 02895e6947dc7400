Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ws
    
    Partial Public Class wsMain
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Event CancelSaleOrdersCompleted As CancelSaleOrdersCompletedEventHandler
        
        '''<remarks/>
        Public Event SaleOrderCancelCompleted As SaleOrderCancelCompletedEventHandler
        
        '''<remarks/>
        Public Event SaleOrderCancelValidateCompleted As SaleOrderCancelValidateCompletedEventHandler
        
        '''<remarks/>
        Public Event CorrectSaleOrderStatusCompleted As CorrectSaleOrderStatusCompletedEventHandler
        
        '''<remarks/>
        Public Event SaleMatrixInitialDataListCompleted As SaleMatrixInitialDataListCompletedEventHandler
        
        '''<remarks/>
        Public Event SaleDealMatrixInitialDataListCompleted As SaleDealMatrixInitialDataListCompletedEventHandler
        
        '''<remarks/>
        Public Event SaleHandsetTariffMatrixListCompleted As SaleHandsetTariffMatrixListCompletedEventHandler
        
        '''<remarks/>
        Public Event SaleHandsetTariffMatrixByteListCompleted As SaleHandsetTariffMatrixByteListCompletedEventHandler
        
        '''<remarks/>
        Public Event HandsetTariffMatrixListForPivotCompleted As HandsetTariffMatrixListForPivotCompletedEventHandler
        
        '''<remarks/>
        Public Event RegeneratecombinationsCompleted As RegeneratecombinationsCompletedEventHandler
        
        '''<remarks/>
        Public Event SaleHandsetTariffMatrixByteListWithSupplierCompleted As SaleHandsetTariffMatrixByteListWithSupplierCompletedEventHandler
        
        '''<remarks/>
        Public Event HandsetTariffPriceCommissionCashBackListCompleted As HandsetTariffPriceCommissionCashBackListCompletedEventHandler
        
        '''<remarks/>
        Public Event HandsetTariffPriceCommissionCashBackListRetailCompleted As HandsetTariffPriceCommissionCashBackListRetailCompletedEventHandler
        
        '''<remarks/>
        Public Event SaleHandsetTariffServiceProviderListCompleted As SaleHandsetTariffServiceProviderListCompletedEventHandler
        
        '''<remarks/>
        Public Event CheckSaleOrderAvailabilityCompleted As CheckSaleOrderAvailabilityCompletedEventHandler
        
        '''<remarks/>
        Public Event SaleOrderSearchCompleted As SaleOrderSearchCompletedEventHandler
        
        '''<remarks/>
        Public Event SaleOrderSearchAltCompleted As SaleOrderSearchAltCompletedEventHandler
        
        '''<remarks/>
        Public Event SaleOrderSearchRetailCompleted As SaleOrderSearchRetailCompletedEventHandler
        
        '''<remarks/>
        Public Event SaleOrderSearchForManagerCompleted As SaleOrderSearchForManagerCompletedEventHandler
        
        '''<remarks/>
        Public Event ReturnRejectItemsForManagerCompleted As ReturnRejectItemsForManagerCompletedEventHandler
        
        '''<remarks/>
        Public Event SaleOrderSearchForManagerByteCompleted As SaleOrderSearchForManagerByteCompletedEventHandler
        
        '''<remarks/>
        Public Event SaleOrderSearchForManagerWithTypeCompleted As SaleOrderSearchForManagerWithTypeCompletedEventHandler
        
        '''<remarks/>
        Public Event SaleOrderSearchForManagerByteWithTypeCompleted As SaleOrderSearchForManagerByteWithTypeCompletedEventHandler
        
        '''<remarks/>
        Public Event SaleOrderSearchForManagerImprovedCompleted As SaleOrderSearchForManagerImprovedCompletedEventHandler
        
        '''<remarks/>
        Public Event SaleOrderSearchForManagerImprovedByteCompleted As SaleOrderSearchForManagerImprovedByteCompletedEventHandler
        
        '''<remarks/>
        Public Event SaleOrderSearchForManagerImproved1Completed As SaleOrderSearchForManagerImproved1CompletedEventHandler
        
        '''<remarks/>
        Public Event SaleOrderSearchForManagerImprovedByte1Completed As SaleOrderSearchForManagerImprovedByte1CompletedEventHandler
        
        '''<remarks/>
        Public Event SaleOrderSearchForManagerImprovedByte2Completed As SaleOrderSearchForManagerImprovedByte2CompletedEventHandler
        
        '''<remarks/>
        Public Event SingleInvoiceSaleOrderSearchCompleted As SingleInvoiceSaleOrderSearchCompletedEventHandler
        
        '''<remarks/>
        Public Event SaleOrderSearchByteCompleted As SaleOrderSearchByteCompletedEventHandler
        
        '''<remarks/>
        Public Event SaleOrderSearchByteRetailCompleted As SaleOrderSearchByteRetailCompletedEventHandler
        
        '''<remarks/>
        Public Event ReturnSaleOrderSearchByteRetailCompleted As ReturnSaleOrderSearchByteRetailCompletedEventHandler
        
        '''<remarks/>
        Public Event CustomerListAllCompleted As CustomerListAllCompletedEventHandler
        
        '''<remarks/>
        Public Event CustomerListAll1Completed As CustomerListAll1CompletedEventHandler
        
        '''<remarks/>
        Public Event CustomerListAllWithoutAddressesCompleted As CustomerListAllWithoutAddressesCompletedEventHandler
        
        '''<remarks/>
        Public Event CustomerAccountDetailSelectCompleted As CustomerAccountDetailSelectCompletedEventHandler
        
        '''<remarks/>
        Public Event CustomerAccountDetailSelectForFoerignCustomersCompleted As CustomerAccountDetailSelectForFoerignCustomersCompletedEventHandler
        
        '''<remarks/>
        Public Event AgedDebtorReportSelectCompleted As AgedDebtorReportSelectCompletedEventHandler
        
        '''<remarks/>
        Public Event AgedDebtorReportPrintCompleted As AgedDebtorReportPrintCompletedEventHandler
        
        '''<remarks/>
        Public Event AgedDebtorGridSelectCompleted As AgedDebtorGridSelectCompletedEventHandler
        
        '''<remarks/>
        Public Event CustomerExternalConnectionListCompleted As CustomerExternalConnectionListCompletedEventHandler
        
        '''<remarks/>
        Public Event CustomerExternalConnectionsReportCompleted As CustomerExternalConnectionsReportCompletedEventHandler
        
        '''<remarks/>
        Public Event BandListCompleted As BandListCompletedEventHandler
        
        '''<remarks/>
        Public Event StatusListCompleted As StatusListCompletedEventHandler
        
        '''<remarks/>
        Public Event CustomerAllLookupDataDataLoadCompleted As CustomerAllLookupDataDataLoadCompletedEventHandler
        
        '''<remarks/>
        Public Event LeadAllDataLoadCompleted As LeadAllDataLoadCompletedEventHandler
        
        '''<remarks/>
        Public Event LeadSaveCompleted As LeadSaveCompletedEventHandler
        
        '''<remarks/>
        Public Event LeadDetailLoadCompleted As LeadDetailLoadCompletedEventHandler
        
    End Class
    
End Namespace
