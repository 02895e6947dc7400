Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ws
    
    Partial Public Class wsMain
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Event StockDiscrepancyListCompleted As StockDiscrepancyListCompletedEventHandler
        
        '''<remarks/>
        Public Event DiscrepancyResolvedListInfoCompleted As DiscrepancyResolvedListInfoCompletedEventHandler
        
        '''<remarks/>
        Public Event DiscrepancyResolvedDetailListInfoCompleted As DiscrepancyResolvedDetailListInfoCompletedEventHandler
        
        '''<remarks/>
        Public Event StockDiscrepancyListInfoCompleted As StockDiscrepancyListInfoCompletedEventHandler
        
        '''<remarks/>
        Public Event StockDiscrepancyDetailListCompleted As StockDiscrepancyDetailListCompletedEventHandler
        
        '''<remarks/>
        Public Event StockDiscrepancyDetailListInfoCompleted As StockDiscrepancyDetailListInfoCompletedEventHandler
        
        '''<remarks/>
        Public Event StockDiscrepancySaveCompleted As StockDiscrepancySaveCompletedEventHandler
        
        '''<remarks/>
        Public Event SaveTrackableItemsForDiscrepancyCompleted As SaveTrackableItemsForDiscrepancyCompletedEventHandler
        
        '''<remarks/>
        Public Event DiscrepancyResolveCompleted As DiscrepancyResolveCompletedEventHandler
        
        '''<remarks/>
        Public Event DiscrepancyResolveWithTrackableItemCompleted As DiscrepancyResolveWithTrackableItemCompletedEventHandler
        
        '''<remarks/>
        Public Event DiscrepancyResolveWithTrackableItemCompressedCompleted As DiscrepancyResolveWithTrackableItemCompressedCompletedEventHandler
        
        '''<remarks/>
        Public Event DiscrepancyResolveWithTrackableItem1Completed As DiscrepancyResolveWithTrackableItem1CompletedEventHandler
        
        '''<remarks/>
        Public Event StockTakeListForBindStockTakeCompleted As StockTakeListForBindStockTakeCompletedEventHandler
        
        '''<remarks/>
        Public Event SaveBlindStockTakeCompleted As SaveBlindStockTakeCompletedEventHandler
        
        '''<remarks/>
        Public Event BlindStockTakeSearchCompleted As BlindStockTakeSearchCompletedEventHandler
        
        '''<remarks/>
        Public Event CompleteBlindStockTakeCompleted As CompleteBlindStockTakeCompletedEventHandler
        
        '''<remarks/>
        Public Event GenerateDiscrepanciesCompleted As GenerateDiscrepanciesCompletedEventHandler
        
        '''<remarks/>
        Public Event GetScanedItemForBlindStockTakeCompleted As GetScanedItemForBlindStockTakeCompletedEventHandler
        
        '''<remarks/>
        Public Event StockTakeStatusListCompleted As StockTakeStatusListCompletedEventHandler
        
        '''<remarks/>
        Public Event BlindStockTakeExportListCompleted As BlindStockTakeExportListCompletedEventHandler
        
        '''<remarks/>
        Public Event PendingStockTakeListCompleted As PendingStockTakeListCompletedEventHandler
        
        '''<remarks/>
        Public Event StockTakeFileImportDetailSaveCompleted As StockTakeFileImportDetailSaveCompletedEventHandler
        
        '''<remarks/>
        Public Event StockDetailForProductCompleted As StockDetailForProductCompletedEventHandler
        
        '''<remarks/>
        Public Event ListStockTakingReportCompleted As ListStockTakingReportCompletedEventHandler
        
        '''<remarks/>
        Public Event ListStockTakesCompleted As ListStockTakesCompletedEventHandler
        
        '''<remarks/>
        Public Event LatestStockTakeListCompleted As LatestStockTakeListCompletedEventHandler
        
        '''<remarks/>
        Public Event SaveStockTakeCompleted As SaveStockTakeCompletedEventHandler
        
        '''<remarks/>
        Public Event StockTransferStatusTypeListCompleted As StockTransferStatusTypeListCompletedEventHandler
        
        '''<remarks/>
        Public Event TransactionTypeListCompleted As TransactionTypeListCompletedEventHandler
        
        '''<remarks/>
        Public Event InternalTransferProductListCompleted As InternalTransferProductListCompletedEventHandler
        
        '''<remarks/>
        Public Event StockTransferSearchCompleted As StockTransferSearchCompletedEventHandler
        
        '''<remarks/>
        Public Event GoodsInTransitReportCompleted As GoodsInTransitReportCompletedEventHandler
        
        '''<remarks/>
        Public Event RptStockTransferListCompleted As RptStockTransferListCompletedEventHandler
        
        '''<remarks/>
        Public Event StockTransferSelectCompleted As StockTransferSelectCompletedEventHandler
        
        '''<remarks/>
        Public Event StockTransferUpdateCompleted As StockTransferUpdateCompletedEventHandler
        
        '''<remarks/>
        Public Event StockTransferDetailProductSearchCompleted As StockTransferDetailProductSearchCompletedEventHandler
        
        '''<remarks/>
        Public Event StockTransferDetailProductSearchForWelsaNoCompleted As StockTransferDetailProductSearchForWelsaNoCompletedEventHandler
        
        '''<remarks/>
        Public Event StockTransferLocationUpdateCompleted As StockTransferLocationUpdateCompletedEventHandler
        
        '''<remarks/>
        Public Event ExternalSupplierListCompleted As ExternalSupplierListCompletedEventHandler
        
        '''<remarks/>
        Public Event SaveExternalSupplierCompleted As SaveExternalSupplierCompletedEventHandler
        
        '''<remarks/>
        Public Event CompanyListCompleted As CompanyListCompletedEventHandler
        
        '''<remarks/>
        Public Event CompanySaveCompleted As CompanySaveCompletedEventHandler
        
        '''<remarks/>
        Public Event LicenseModuleListCompleted As LicenseModuleListCompletedEventHandler
        
        '''<remarks/>
        Public Event LicenseModuleSaveCompleted As LicenseModuleSaveCompletedEventHandler
        
        '''<remarks/>
        Public Event CompanySupplierListCompleted As CompanySupplierListCompletedEventHandler
        
        '''<remarks/>
        Public Event CompanySupplierAddressListCompleted As CompanySupplierAddressListCompletedEventHandler
        
        '''<remarks/>
        Public Event CompanyCustomerAddressListCompleted As CompanyCustomerAddressListCompletedEventHandler
        
        '''<remarks/>
        Public Event CompanySupplierSaveCompleted As CompanySupplierSaveCompletedEventHandler
        
        '''<remarks/>
        Public Event CompanyCustomerListCompleted As CompanyCustomerListCompletedEventHandler
    End Class
    
End Namespace
