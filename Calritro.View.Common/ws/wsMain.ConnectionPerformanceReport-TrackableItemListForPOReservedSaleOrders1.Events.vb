Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ws
    
    Partial Public Class wsMain
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Event ConnectionPerformanceReportCompleted As ConnectionPerformanceReportCompletedEventHandler
        
        '''<remarks/>
        Public Event NettConnectionReportCompleted As NettConnectionReportCompletedEventHandler
        
        '''<remarks/>
        Public Event ConnectionAnalysisReportCompleted As ConnectionAnalysisReportCompletedEventHandler
        
        '''<remarks/>
        Public Event ConnectionRenewalReportCompleted As ConnectionRenewalReportCompletedEventHandler
        
        '''<remarks/>
        Public Event ConnectionListCompleted As ConnectionListCompletedEventHandler
        
        '''<remarks/>
        Public Event ConnectionListForCustomerCompleted As ConnectionListForCustomerCompletedEventHandler
        
        '''<remarks/>
        Public Event ConnectionListByConnectionIDCompleted As ConnectionListByConnectionIDCompletedEventHandler
        
        '''<remarks/>
        Public Event ConnectionComponentListCompleted As ConnectionComponentListCompletedEventHandler
        
        '''<remarks/>
        Public Event ConnectionDisconnectCompleted As ConnectionDisconnectCompletedEventHandler
        
        '''<remarks/>
        Public Event DespatchLoadDataCompleted As DespatchLoadDataCompletedEventHandler
        
        '''<remarks/>
        Public Event DespatchLoadDataNewCompleted As DespatchLoadDataNewCompletedEventHandler
        
        '''<remarks/>
        Public Event SaleOrderDataListForDespatchCompleted As SaleOrderDataListForDespatchCompletedEventHandler
        
        '''<remarks/>
        Public Event DespatchLoadLookupsCompleted As DespatchLoadLookupsCompletedEventHandler
        
        '''<remarks/>
        Public Event DespatchLoadLookupsInventoryListBySaleOrderIDGetNextReferenceCompleted As DespatchLoadLookupsInventoryListBySaleOrderIDGetNextReferenceCompletedEventHandler
        
        '''<remarks/>
        Public Event CustomerListAllDeliveryMethodWithLabelPrinterListCompleted As CustomerListAllDeliveryMethodWithLabelPrinterListCompletedEventHandler
        
        '''<remarks/>
        Public Event SaleDespatchLookupListCompleted As SaleDespatchLookupListCompletedEventHandler
        
        '''<remarks/>
        Public Event SaleDespatchLookupLoadDataNewLoadLookupsCompleted As SaleDespatchLookupLoadDataNewLoadLookupsCompletedEventHandler
        
        '''<remarks/>
        Public Event SaleDespatchGetAvailableQtyCompleted As SaleDespatchGetAvailableQtyCompletedEventHandler
        
        '''<remarks/>
        Public Event LockSaleOrderForDespatchCompleted As LockSaleOrderForDespatchCompletedEventHandler
        
        '''<remarks/>
        Public Event CouriorTrackingNumbrsExportSearchCompleted As CouriorTrackingNumbrsExportSearchCompletedEventHandler
        
        '''<remarks/>
        Public Event CustomerDeliveryStatusUpdateCompleted As CustomerDeliveryStatusUpdateCompletedEventHandler
        
        '''<remarks/>
        Public Event TrackItemsListCompleted As TrackItemsListCompletedEventHandler
        
        '''<remarks/>
        Public Event TrackableNumberRowsCompleted As TrackableNumberRowsCompletedEventHandler
        
        '''<remarks/>
        Public Event TrackableNumberListForTrackableItemIDCompleted As TrackableNumberListForTrackableItemIDCompletedEventHandler
        
        '''<remarks/>
        Public Event TrackableItemListForIDCompleted As TrackableItemListForIDCompletedEventHandler
        
        '''<remarks/>
        Public Event IsTrackableItemExistCompleted As IsTrackableItemExistCompletedEventHandler
        
        '''<remarks/>
        Public Event IsTrackableItemExist1Completed As IsTrackableItemExist1CompletedEventHandler
        
        '''<remarks/>
        Public Event IsTrackableItemExist2Completed As IsTrackableItemExist2CompletedEventHandler
        
        '''<remarks/>
        Public Event TrackableItemListWithTrackablesCompleted As TrackableItemListWithTrackablesCompletedEventHandler
        
        '''<remarks/>
        Public Event TrackableItemListWithTrackableCompleted As TrackableItemListWithTrackableCompletedEventHandler
        
        '''<remarks/>
        Public Event TrackableItemListForInternalTransferCompleted As TrackableItemListForInternalTransferCompletedEventHandler
        
        '''<remarks/>
        Public Event TrackableItemListCompleted As TrackableItemListCompletedEventHandler
        
        '''<remarks/>
        Public Event SimCardTrackableItemListForProductCompleted As SimCardTrackableItemListForProductCompletedEventHandler
        
        '''<remarks/>
        Public Event SimCardTrackableItemListCompleted As SimCardTrackableItemListCompletedEventHandler
        
        '''<remarks/>
        Public Event PINTrackableItemListCompleted As PINTrackableItemListCompletedEventHandler
        
        '''<remarks/>
        Public Event TrackableItemListForSiteDispatchCompleted As TrackableItemListForSiteDispatchCompletedEventHandler
        
        '''<remarks/>
        Public Event ListWithNumberCompleted As ListWithNumberCompletedEventHandler
        
        '''<remarks/>
        Public Event TrackableItemListForConnectionCompleted As TrackableItemListForConnectionCompletedEventHandler
        
        '''<remarks/>
        Public Event TrackableItemList1Completed As TrackableItemList1CompletedEventHandler
        
        '''<remarks/>
        Public Event TrackableItemList2Completed As TrackableItemList2CompletedEventHandler
        
        '''<remarks/>
        Public Event TrackableItemListLargeStockCompleted As TrackableItemListLargeStockCompletedEventHandler
        
        '''<remarks/>
        Public Event TrackableItemList3Completed As TrackableItemList3CompletedEventHandler
        
        '''<remarks/>
        Public Event ProductAvailabilityListCompleted As ProductAvailabilityListCompletedEventHandler
        
        '''<remarks/>
        Public Event TrackableItemList4Completed As TrackableItemList4CompletedEventHandler
        
        '''<remarks/>
        Public Event TrackableItemByLocationListCompleted As TrackableItemByLocationListCompletedEventHandler
        
        '''<remarks/>
        Public Event TrackableItemSaveCompleted As TrackableItemSaveCompletedEventHandler
        
        '''<remarks/>
        Public Event TrackableItemListForRestockCompleted As TrackableItemListForRestockCompletedEventHandler
        
        '''<remarks/>
        Public Event TrackableItemListForPOReservedSaleOrdersCompleted As TrackableItemListForPOReservedSaleOrdersCompletedEventHandler
        
        '''<remarks/>
        Public Event TrackableItemListForPOReservedSaleOrders1Completed As TrackableItemListForPOReservedSaleOrders1CompletedEventHandler
        
    End Class
    
End Namespace
