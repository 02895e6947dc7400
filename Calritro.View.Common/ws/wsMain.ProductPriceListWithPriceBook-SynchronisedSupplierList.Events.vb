Option Strict On
Option Explicit On


Namespace ws
    
    Partial Public Class wsMain
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Event ProductPriceListWithPriceBookCompleted As ProductPriceListWithPriceBookCompletedEventHandler
        
        '''<remarks/>
        Public Event PrePayTariffsCompleted As PrePayTariffsCompletedEventHandler
        
        '''<remarks/>
        Public Event ProductPriceDetailListCompleted As ProductPriceDetailListCompletedEventHandler
        
        '''<remarks/>
        Public Event ProductPriceWithCommissionListCompleted As ProductPriceWithCommissionListCompletedEventHandler
        
        '''<remarks/>
        Public Event ProductListForGlobalIDCompleted As ProductListForGlobalIDCompletedEventHandler
        
        '''<remarks/>
        Public Event ProductListForGlobalListIDCompleted As ProductListForGlobalListIDCompletedEventHandler
        
        '''<remarks/>
        Public Event ProductListForSyncronisingIDCompleted As ProductListForSyncronisingIDCompletedEventHandler
        
        '''<remarks/>
        Public Event ProductListwithLookupDataCompleted As ProductListwithLookupDataCompletedEventHandler
        
        '''<remarks/>
        Public Event AttributeListForProductCompleted As AttributeListForProductCompletedEventHandler
        
        '''<remarks/>
        Public Event AttributeListForProductTypeCompleted As AttributeListForProductTypeCompletedEventHandler
        
        '''<remarks/>
        Public Event ProductSaveCompleted As ProductSaveCompletedEventHandler
        
        '''<remarks/>
        Public Event ProductListForAddOnCompleted As ProductListForAddOnCompletedEventHandler
        
        '''<remarks/>
        Public Event ProductSaveFromAddOnCompleted As ProductSaveFromAddOnCompletedEventHandler
        
        '''<remarks/>
        Public Event ProductsSaveByCategoryCompleted As ProductsSaveByCategoryCompletedEventHandler
        
        '''<remarks/>
        Public Event ProductAttributeListCompleted As ProductAttributeListCompletedEventHandler
        
        '''<remarks/>
        Public Event productdeleteCompleted As productdeleteCompletedEventHandler
        
        '''<remarks/>
        Public Event ProductCommissionCountryforSynchronizingCompleted As ProductCommissionCountryforSynchronizingCompletedEventHandler
        
        '''<remarks/>
        Public Event DispatchedItemDetailsCompleted As DispatchedItemDetailsCompletedEventHandler
        
        '''<remarks/>
        Public Event ProductCommissionCountryListForIDCompleted As ProductCommissionCountryListForIDCompletedEventHandler
        
        '''<remarks/>
        Public Event ProductCommissionCountryListForIDandEffectiveDateCompleted As ProductCommissionCountryListForIDandEffectiveDateCompletedEventHandler
        
        '''<remarks/>
        Public Event ProductCommissionCountryListCompleted As ProductCommissionCountryListCompletedEventHandler
        
        '''<remarks/>
        Public Event ListProductCommissionCountryCompleted As ListProductCommissionCountryCompletedEventHandler
        
        '''<remarks/>
        Public Event SaveProductCommissionCountryForSynchronizingCompleted As SaveProductCommissionCountryForSynchronizingCompletedEventHandler
        
        '''<remarks/>
        Public Event SaveProductCommissionCountryCompleted As SaveProductCommissionCountryCompletedEventHandler
        
        '''<remarks/>
        Public Event ProductCommissionCountrySaveCompleted As ProductCommissionCountrySaveCompletedEventHandler
        
        '''<remarks/>
        Public Event ProductCommissionCountryDeleteCompleted As ProductCommissionCountryDeleteCompletedEventHandler
        
        '''<remarks/>
        Public Event ProductBarCodeSaveCompleted As ProductBarCodeSaveCompletedEventHandler
        
        '''<remarks/>
        Public Event ProductBarCodeListCompleted As ProductBarCodeListCompletedEventHandler
        
        '''<remarks/>
        Public Event ProductClassTaxRateListCompleted As ProductClassTaxRateListCompletedEventHandler
        
        '''<remarks/>
        Public Event ProductPriceSetUpListCompleted As ProductPriceSetUpListCompletedEventHandler
        
        '''<remarks/>
        Public Event ProductPriceCheckEffectiveDateCompleted As ProductPriceCheckEffectiveDateCompletedEventHandler
        
        '''<remarks/>
        Public Event ProductPriceCheckEffectiveDateServerCompleted As ProductPriceCheckEffectiveDateServerCompletedEventHandler
        
        '''<remarks/>
        Public Event ProductSearchByTrackableNumberCompleted As ProductSearchByTrackableNumberCompletedEventHandler
        
        '''<remarks/>
        Public Event ProductSearchFullTextCompleted As ProductSearchFullTextCompletedEventHandler
        
        '''<remarks/>
        Public Event GetTariffDetailsCompleted As GetTariffDetailsCompletedEventHandler
        
        '''<remarks/>
        Public Event TariffProductListCompleted As TariffProductListCompletedEventHandler
        
        '''<remarks/>
        Public Event TariffProductFindProductClassCompleted As TariffProductFindProductClassCompletedEventHandler
        
        '''<remarks/>
        Public Event TariffProductSaveCompleted As TariffProductSaveCompletedEventHandler
        
        '''<remarks/>
        Public Event AdditionalCommissionProductListCompleted As AdditionalCommissionProductListCompletedEventHandler
        
        '''<remarks/>
        Public Event LastRepositorySynchronisedDetailsCompleted As LastRepositorySynchronisedDetailsCompletedEventHandler
        
        '''<remarks/>
        Public Event LastSynchronisedDetailsCompleted As LastSynchronisedDetailsCompletedEventHandler
        
        '''<remarks/>
        Public Event SynchronisedListCompleted As SynchronisedListCompletedEventHandler
        
        '''<remarks/>
        Public Event ProductDownLoadScheduleListCompleted As ProductDownLoadScheduleListCompletedEventHandler
        
        '''<remarks/>
        Public Event ProductDownLoadScheduleList1Completed As ProductDownLoadScheduleList1CompletedEventHandler
        
        '''<remarks/>
        Public Event ProductDownLoadScheduleSaveCompleted As ProductDownLoadScheduleSaveCompletedEventHandler
        
        '''<remarks/>
        Public Event ProductDownLoadScheduleSearchCompleted As ProductDownLoadScheduleSearchCompletedEventHandler
        
        '''<remarks/>
        Public Event ProductDownLoadScheduleDeleteCompleted As ProductDownLoadScheduleDeleteCompletedEventHandler
        
        '''<remarks/>
        Public Event SynchronisingSaveCompleted As SynchronisingSaveCompletedEventHandler
        
        '''<remarks/>
        Public Event SynchronisedSupplierListCompleted As SynchronisedSupplierListCompletedEventHandler
        
    End Class
    
End Namespace
