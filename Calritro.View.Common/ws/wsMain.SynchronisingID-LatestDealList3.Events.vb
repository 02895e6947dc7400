Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ws
    
    Partial Public Class wsMain
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Event SynchronisingIDCompleted As SynchronisingIDCompletedEventHandler
        
        '''<remarks/>
        Public Event ProductSynchronizingCompleted As ProductSynchronizingCompletedEventHandler
        
        '''<remarks/>
        Public Event Cv2AvsCheckResultListCompleted As Cv2AvsCheckResultListCompletedEventHandler
        
        '''<remarks/>
        Public Event Cv2AvsCheckResultSaveCompleted As Cv2AvsCheckResultSaveCompletedEventHandler
        
        '''<remarks/>
        Public Event ReplenishingFormulaListCompleted As ReplenishingFormulaListCompletedEventHandler
        
        '''<remarks/>
        Public Event ReplenishingFormulaSaveCompleted As ReplenishingFormulaSaveCompletedEventHandler
        
        '''<remarks/>
        Public Event VolumeBonusConnectionTypeListCompleted As VolumeBonusConnectionTypeListCompletedEventHandler
        
        '''<remarks/>
        Public Event VolumeBonusMatrixCompleted As VolumeBonusMatrixCompletedEventHandler
        
        '''<remarks/>
        Public Event VolumeBonusMatrixListCompleted As VolumeBonusMatrixListCompletedEventHandler
        
        '''<remarks/>
        Public Event VolumeBonusMatrixSaveCompleted As VolumeBonusMatrixSaveCompletedEventHandler
        
        '''<remarks/>
        Public Event VolumeBonusMatrixValidationCompleted As VolumeBonusMatrixValidationCompletedEventHandler
        
        '''<remarks/>
        Public Event VolumeBonusListForAcceleratorAndNetworkCompleted As VolumeBonusListForAcceleratorAndNetworkCompletedEventHandler
        
        '''<remarks/>
        Public Event VolumeBonusCaculateNetworkListCompleted As VolumeBonusCaculateNetworkListCompletedEventHandler
        
        '''<remarks/>
        Public Event NetworkVolumeBonusCalculateNetworkDetailsListCompleted As NetworkVolumeBonusCalculateNetworkDetailsListCompletedEventHandler
        
        '''<remarks/>
        Public Event VolumeBonusCaculateDealerListCompleted As VolumeBonusCaculateDealerListCompletedEventHandler
        
        '''<remarks/>
        Public Event VolumeBonusCaculateDealerList1Completed As VolumeBonusCaculateDealerList1CompletedEventHandler
        
        '''<remarks/>
        Public Event VolumeBonusCaculateDealerDetailListCompleted As VolumeBonusCaculateDealerDetailListCompletedEventHandler
        
        '''<remarks/>
        Public Event VolumeBonusCaculateCompleted As VolumeBonusCaculateCompletedEventHandler
        
        '''<remarks/>
        Public Event VolumeBonusCaculate1Completed As VolumeBonusCaculate1CompletedEventHandler
        
        '''<remarks/>
        Public Event VolumeBonusCaculateNetworkCompleted As VolumeBonusCaculateNetworkCompletedEventHandler
        
        '''<remarks/>
        Public Event VolumeBonusGroupListCompleted As VolumeBonusGroupListCompletedEventHandler
        
        '''<remarks/>
        Public Event VolumeBonusGroupDetailListCompleted As VolumeBonusGroupDetailListCompletedEventHandler
        
        '''<remarks/>
        Public Event VolumeBonusGroupConnectionTypeListCompleted As VolumeBonusGroupConnectionTypeListCompletedEventHandler
        
        '''<remarks/>
        Public Event VolumeBonusGroupBusinessTypeListCompleted As VolumeBonusGroupBusinessTypeListCompletedEventHandler
        
        '''<remarks/>
        Public Event VolumeBonusGroupProductCategoryListCompleted As VolumeBonusGroupProductCategoryListCompletedEventHandler
        
        '''<remarks/>
        Public Event VolumeBonusGroupSaveCompleted As VolumeBonusGroupSaveCompletedEventHandler
        
        '''<remarks/>
        Public Event VolumeBonusGroupProductCategorySearchCompleted As VolumeBonusGroupProductCategorySearchCompletedEventHandler
        
        '''<remarks/>
        Public Event DeliveryProductDetailsCompleted As DeliveryProductDetailsCompletedEventHandler
        
        '''<remarks/>
        Public Event CourierLinkCompleted As CourierLinkCompletedEventHandler
        
        '''<remarks/>
        Public Event DeliveryMethodsListCompleted As DeliveryMethodsListCompletedEventHandler
        
        '''<remarks/>
        Public Event DeliveryMethodWithLabelPrinterListCompleted As DeliveryMethodWithLabelPrinterListCompletedEventHandler
        
        '''<remarks/>
        Public Event DeliveryMethodsListForSaleFullfimentCompleted As DeliveryMethodsListForSaleFullfimentCompletedEventHandler
        
        '''<remarks/>
        Public Event DeliveryMethodsSaveCompleted As DeliveryMethodsSaveCompletedEventHandler
        
        '''<remarks/>
        Public Event ManagerListCompleted As ManagerListCompletedEventHandler
        
        '''<remarks/>
        Public Event ManagerListForEffectedStatusCompleted As ManagerListForEffectedStatusCompletedEventHandler
        
        '''<remarks/>
        Public Event ManagerLookUpListCompleted As ManagerLookUpListCompletedEventHandler
        
        '''<remarks/>
        Public Event ManagerListManagerLookUpListLoadLookupListSiteCompleted As ManagerListManagerLookUpListLoadLookupListSiteCompletedEventHandler
        
        '''<remarks/>
        Public Event LatestDealListCompleted As LatestDealListCompletedEventHandler
        
        '''<remarks/>
        Public Event LatestDealListForSupplierCompleted As LatestDealListForSupplierCompletedEventHandler
        
        '''<remarks/>
        Public Event DealDetailCompleted As DealDetailCompletedEventHandler
        
        '''<remarks/>
        Public Event DealListCompleted As DealListCompletedEventHandler
        
        '''<remarks/>
        Public Event DealItemListCompleted As DealItemListCompletedEventHandler
        
        '''<remarks/>
        Public Event DealChannelListCompleted As DealChannelListCompletedEventHandler
        
        '''<remarks/>
        Public Event SaveDealsCompleted As SaveDealsCompletedEventHandler
        
        '''<remarks/>
        Public Event SaveDealItemsCompleted As SaveDealItemsCompletedEventHandler
        
        '''<remarks/>
        Public Event SaveDealChannelsCompleted As SaveDealChannelsCompletedEventHandler
        
        '''<remarks/>
        Public Event LatestDealList1Completed As LatestDealList1CompletedEventHandler
        
        '''<remarks/>
        Public Event LatestDealList2Completed As LatestDealList2CompletedEventHandler
        
        '''<remarks/>
        Public Event LatestDealList3Completed As LatestDealList3CompletedEventHandler
    End Class
    
End Namespace
