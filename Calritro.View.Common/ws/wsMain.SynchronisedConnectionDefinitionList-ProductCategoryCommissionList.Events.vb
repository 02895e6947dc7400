' Declares public events on the wsMain SOAP client class, one per operation it names, from
' synchronised connection definition lists through product category commission lists. Each event
' is typed by its own handler delegate, and each wsMain instance keeps a separate handler list for
' every event. Because the class is partial, these declarations join the other parts of wsMain
' when compiled, and only code inside wsMain can raise them. A subscriber must attach its handler
' before an event is raised, or it will not see that raise.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ws
    
    Partial Public Class wsMain
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each event takes its signature from its declared delegate type, so a handler's
        ''' parameters must match that delegate exactly; attach one with AddHandler, or with Handles
        ''' on a WithEvents field of type wsMain.
        ''' </summary>
        Public Event SynchronisedConnectionDefinitionListCompleted As SynchronisedConnectionDefinitionListCompletedEventHandler
        
        Public Event SynchronisedProductListCompleted As SynchronisedProductListCompletedEventHandler
        
        Public Event SupplierSynchronisingSaveCompleted As SupplierSynchronisingSaveCompletedEventHandler
        
        Public Event ConnectionDefinitionSynchronisingSaveCompleted As ConnectionDefinitionSynchronisingSaveCompletedEventHandler
        
        Public Event ProductSynchronisingSaveCompleted As ProductSynchronisingSaveCompletedEventHandler
        
        ''' <summary>
        ''' Raising an event that has no attached handlers does nothing, so a caller that never
        ''' subscribes here gets no notification rather than an error.
        ''' </summary>
        Public Event DbVersionCompleted As DbVersionCompletedEventHandler
        
        Public Event CountryProductTypeListCompleted As CountryProductTypeListCompletedEventHandler
        
        Public Event ProductPriceCountryListCompleted As ProductPriceCountryListCompletedEventHandler
        
        Public Event ProductPriceCountryListForSetupCompleted As ProductPriceCountryListForSetupCompletedEventHandler
        
        Public Event ProductPriceCountryForSynchronizingCompleted As ProductPriceCountryForSynchronizingCompletedEventHandler
        
        ''' <summary>
        ''' Event names are matched exactly as declared, so this Syncronizing spelling and the
        ''' Synchronizing spelling of the event above are different members, and a handler bound by
        ''' name must follow each one.
        ''' </summary>
        Public Event ProductCashBackForSyncronizingCompleted As ProductCashBackForSyncronizingCompletedEventHandler
        
        Public Event ProductCashBackListCompleted As ProductCashBackListCompletedEventHandler
        
        Public Event ProductCashBackSetUpListCompleted As ProductCashBackSetUpListCompletedEventHandler
        
        Public Event CommissionCalculationForProductCommissionCompleted As CommissionCalculationForProductCommissionCompletedEventHandler
        
        Public Event ProductPriceCountrySaveCompleted As ProductPriceCountrySaveCompletedEventHandler
        
        ''' <summary>
        ''' This EffectiveFromNow event and the plain ProductPriceCountrySave event have separate
        ''' handler lists, so a handler attached to one is not called when the other is raised.
        ''' </summary>
        Public Event ProductPriceCountrySaveEffectiveFromNowCompleted As ProductPriceCountrySaveEffectiveFromNowCompletedEventHandler
        
        Public Event SaleOrderDetailPriceUpdateCompleted As SaleOrderDetailPriceUpdateCompletedEventHandler
        
        Public Event ProductPriceCountrySaveBySyncronizingCompleted As ProductPriceCountrySaveBySyncronizingCompletedEventHandler
        
        Public Event ProductCashBackSaveCompleted As ProductCashBackSaveCompletedEventHandler
        
        Public Event ProductKitFundListCompleted As ProductKitFundListCompletedEventHandler
        
        Public Event ProductKitFundSaveCompleted As ProductKitFundSaveCompletedEventHandler
        
        ''' <summary>
        ''' When several handlers are attached to one event, they run in the order they were
        ''' attached, and an exception thrown by one stops the rest from running for that raise.
        ''' </summary>
        Public Event CustomerKitFundSummaryCompleted As CustomerKitFundSummaryCompletedEventHandler
        
        Public Event CustomerKitFundStatementCompleted As CustomerKitFundStatementCompletedEventHandler
        
        Public Event KitFundCreditNoteSaveCompleted As KitFundCreditNoteSaveCompletedEventHandler
        
        Public Event ProductCashBackSaveBySyncronizingCompleted As ProductCashBackSaveBySyncronizingCompletedEventHandler
        
        Public Event ProductSupplierListForSynchronizingCompleted As ProductSupplierListForSynchronizingCompletedEventHandler
        
        Public Event ProductSupplierListCompleted As ProductSupplierListCompletedEventHandler
        
        Public Event ProductSupplierListAltCompleted As ProductSupplierListAltCompletedEventHandler
        
        Public Event ProductSupplierSearchCompleted As ProductSupplierSearchCompletedEventHandler
        
        Public Event ListProductwithProductSupplierCompleted As ListProductwithProductSupplierCompletedEventHandler
        
        Public Event ProductClassTrackingListCompleted As ProductClassTrackingListCompletedEventHandler
        
        Public Event ProductClassTrackingListForClassCompleted As ProductClassTrackingListForClassCompletedEventHandler
        
        Public Event ProductPriceCommissionCashBackListCompleted As ProductPriceCommissionCashBackListCompletedEventHandler
        
        Public Event ProductCategoryListCompleted As ProductCategoryListCompletedEventHandler
        
        Public Event ProductCategoryListforTransferCompleted As ProductCategoryListforTransferCompletedEventHandler
        
        Public Event ProductCategoryListForSupplier_NetworkCompleted As ProductCategoryListForSupplier_NetworkCompletedEventHandler
        
        Public Event ProductCategoryTangibleListCompleted As ProductCategoryTangibleListCompletedEventHandler
        
        ''' <summary>
        ''' The ProductCategoryTangibleList, ProductCategoryTangibleList1 and
        ''' ProductCategoryTangibleListByte events are independent, each with its own delegate type
        ''' and handler list.
        ''' </summary>
        Public Event ProductCategoryTangibleList1Completed As ProductCategoryTangibleList1CompletedEventHandler
        
        Public Event ReconciliationTypeListCompleted As ReconciliationTypeListCompletedEventHandler
        
        Public Event ProductCategoryTangibleListByteCompleted As ProductCategoryTangibleListByteCompletedEventHandler
        
        Public Event ProductCategoryListForSupplierCompleted As ProductCategoryListForSupplierCompletedEventHandler
        
        Public Event ProductCategorySearchCompleted As ProductCategorySearchCompletedEventHandler
        
        Public Event ProductCategorySaveCompleted As ProductCategorySaveCompletedEventHandler
        
        Public Event ProductCategorySaveAndReturnCompleted As ProductCategorySaveAndReturnCompletedEventHandler
        
        Public Event ProductCategoryCashBackPaymentTermListCompleted As ProductCategoryCashBackPaymentTermListCompletedEventHandler
        
        Public Event ProductCategoryCashBackPaymentTermSaveCompleted As ProductCategoryCashBackPaymentTermSaveCompletedEventHandler
        
        Public Event ProductCategoryCommissionSearchCompleted As ProductCategoryCommissionSearchCompletedEventHandler
        
        ''' <summary>
        ''' Because handler lists are per instance, handlers attached to one wsMain object are not
        ''' called when another instance raises the same event. Call RemoveHandler before discarding
        ''' a long-lived subscriber so the proxy no longer holds a reference to it.
        ''' </summary>
        Public Event ProductCategoryCommissionListCompleted As ProductCategoryCommissionListCompletedEventHandler
        
    End Class
    
End Namespace
