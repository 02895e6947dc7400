Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ws
    
    Partial Public Class wsMain
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Event CustomerListForSaleCompleted As CustomerListForSaleCompletedEventHandler
        
        '''<remarks/>
        Public Event CustomerListForSale1Completed As CustomerListForSale1CompletedEventHandler
        
        '''<remarks/>
        Public Event CustomerSearchSaleAdvancedCompleted As CustomerSearchSaleAdvancedCompletedEventHandler
        
        '''<remarks/>
        Public Event CustomerSearchSaleForIDCompleted As CustomerSearchSaleForIDCompletedEventHandler
        
        '''<remarks/>
        Public Event CustomerSearchSaleForID1Completed As CustomerSearchSaleForID1CompletedEventHandler
        
        '''<remarks/>
        Public Event CustomerTypeList1Completed As CustomerTypeList1CompletedEventHandler
        
        '''<remarks/>
        Public Event CustomerConnectionSelectCompleted As CustomerConnectionSelectCompletedEventHandler
        
        '''<remarks/>
        Public Event CustomerListForEmailingCompleted As CustomerListForEmailingCompletedEventHandler
        
        '''<remarks/>
        Public Event ListSuppliersWithSuppliedProductCompleted As ListSuppliersWithSuppliedProductCompletedEventHandler
        
        '''<remarks/>
        Public Event ProductCommissionBySupplierListCompleted As ProductCommissionBySupplierListCompletedEventHandler
        
        '''<remarks/>
        Public Event SuppliersProductListCompleted As SuppliersProductListCompletedEventHandler
        
        '''<remarks/>
        Public Event ListActiveProductSupplierCompleted As ListActiveProductSupplierCompletedEventHandler
        
        '''<remarks/>
        Public Event ProductSupplierCostForSynchronizingCompleted As ProductSupplierCostForSynchronizingCompletedEventHandler
        
        '''<remarks/>
        Public Event ProductSupplierCostListForIDCompleted As ProductSupplierCostListForIDCompletedEventHandler
        
        '''<remarks/>
        Public Event LatestSupplierProductCostListCompleted As LatestSupplierProductCostListCompletedEventHandler
        
        '''<remarks/>
        Public Event ProductSupplierCostListCompleted As ProductSupplierCostListCompletedEventHandler
        
        '''<remarks/>
        Public Event ProductSupplierCostListForSetUpCompleted As ProductSupplierCostListForSetUpCompletedEventHandler
        
        '''<remarks/>
        Public Event SaveProductSupplierCompleted As SaveProductSupplierCompletedEventHandler
        
        '''<remarks/>
        Public Event ProductSupplierCostSaveCompleted As ProductSupplierCostSaveCompletedEventHandler
        
        '''<remarks/>
        Public Event ProductSupplierCostSaveBySyncronizingCompleted As ProductSupplierCostSaveBySyncronizingCompletedEventHandler
        
        '''<remarks/>
        Public Event ProductSupplierSaveCompleted As ProductSupplierSaveCompletedEventHandler
        
        '''<remarks/>
        Public Event ProductPriceProtectionListForIDCompleted As ProductPriceProtectionListForIDCompletedEventHandler
        
        '''<remarks/>
        Public Event ProductPriceProtectionListCompleted As ProductPriceProtectionListCompletedEventHandler
        
        '''<remarks/>
        Public Event ProductPriceProtectionSetupSaveCompleted As ProductPriceProtectionSetupSaveCompletedEventHandler
        
        '''<remarks/>
        Public Event ListProductPriceProtectionCompleted As ListProductPriceProtectionCompletedEventHandler
        
        '''<remarks/>
        Public Event SaveProductPriceProtectionCompleted As SaveProductPriceProtectionCompletedEventHandler
        
        '''<remarks/>
        Public Event ProductPriceProtectionSaveCompleted As ProductPriceProtectionSaveCompletedEventHandler
        
        '''<remarks/>
        Public Event ProductCountryAverageCostListCompleted As ProductCountryAverageCostListCompletedEventHandler
        
        '''<remarks/>
        Public Event ProductCountryAverageCostListForMultipleProductsCompleted As ProductCountryAverageCostListForMultipleProductsCompletedEventHandler
        
        '''<remarks/>
        Public Event ProductCountryAverageCostSaveCompleted As ProductCountryAverageCostSaveCompletedEventHandler
        
        '''<remarks/>
        Public Event ProductPriceHistoryListCompleted As ProductPriceHistoryListCompletedEventHandler
        
        '''<remarks/>
        Public Event HandSetTariffPriceCountryListCompleted As HandSetTariffPriceCountryListCompletedEventHandler
        
        '''<remarks/>
        Public Event HandSetTariffPriceCheckEffectiveDateServerCompleted As HandSetTariffPriceCheckEffectiveDateServerCompletedEventHandler
        
        '''<remarks/>
        Public Event HandSetTariffCommissionSaveAddonCompleted As HandSetTariffCommissionSaveAddonCompletedEventHandler
        
        '''<remarks/>
        Public Event HandSetTariffPriceSaveAddonCompleted As HandSetTariffPriceSaveAddonCompletedEventHandler
        
        '''<remarks/>
        Public Event HandSetTariffCashBackSaveAddonCompleted As HandSetTariffCashBackSaveAddonCompletedEventHandler
        
        '''<remarks/>
        Public Event HandSetTariffPriceSaveCompleted As HandSetTariffPriceSaveCompletedEventHandler
        
        '''<remarks/>
        Public Event HandSetTariffPriceSaveEffectiveFromNowCompleted As HandSetTariffPriceSaveEffectiveFromNowCompletedEventHandler
        
        '''<remarks/>
        Public Event HandSetTariffCashBackListCompleted As HandSetTariffCashBackListCompletedEventHandler
        
        '''<remarks/>
        Public Event HandSetTariffCashBackSaveCompleted As HandSetTariffCashBackSaveCompletedEventHandler
        
        '''<remarks/>
        Public Event HandsetTariffCommissionListCompleted As HandsetTariffCommissionListCompletedEventHandler
        
        '''<remarks/>
        Public Event HandSetTariffCommissionSaveForSynchronizingCompleted As HandSetTariffCommissionSaveForSynchronizingCompletedEventHandler
        
        '''<remarks/>
        Public Event HandSetTariffCommissionSaveCompleted As HandSetTariffCommissionSaveCompletedEventHandler
        
        '''<remarks/>
        Public Event HandSetTariffCommissionDeleteCompleted As HandSetTariffCommissionDeleteCompletedEventHandler
        
        '''<remarks/>
        Public Event TitleListCompleted As TitleListCompletedEventHandler
        
        '''<remarks/>
        Public Event TitleSaveCompleted As TitleSaveCompletedEventHandler
        
        '''<remarks/>
        Public Event SiteCategoryListCompleted As SiteCategoryListCompletedEventHandler
        
        '''<remarks/>
        Public Event SiteCategorySaveCompleted As SiteCategorySaveCompletedEventHandler
        
    End Class
    
End Namespace
