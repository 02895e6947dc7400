' Declares, on the SOAP client proxy class wsMain, one Completed event per remote operation,
' covering product category commissions, product classes, handset tariffs, product validation and
' product searches. A caller subscribes a handler to the event that matches an operation, and that
' handler's signature must match the delegate type named on the event's declaration. Only code
' inside wsMain can raise these events, and that includes its other partial parts. Option Strict
' Off lets code in this file use late binding and implicit narrowing conversions, while Option
' Explicit On still requires every variable to be declared.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ws
    
    Partial Public Class wsMain
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' As with every event here, a caller attaches a handler with AddHandler or with a
        ''' WithEvents field and a Handles clause. If nothing is subscribed when the event is
        ''' raised, RaiseEvent does nothing and throws no error.
        ''' </summary>
        Public Event ProductCategoryCommissionInfoCompleted As ProductCategoryCommissionInfoCompletedEventHandler
        
        Public Event ProductCategoryCommissionForSynchronizingCompleted As ProductCategoryCommissionForSynchronizingCompletedEventHandler
        
        Public Event ProductCategoryCommissionListForCategoryCompleted As ProductCategoryCommissionListForCategoryCompletedEventHandler
        
        Public Event ProductCategoryCommissionElementListCompleted As ProductCategoryCommissionElementListCompletedEventHandler
        
        Public Event ProductCategoryCommissionElementListForIDCompleted As ProductCategoryCommissionElementListForIDCompletedEventHandler
        
        ''' <summary>
        ''' Handlers run in the order they were attached. If one handler throws, the later handlers
        ''' for that same raise are not called.
        ''' </summary>
        Public Event ProductCategoryCommissionSaveCompleted As ProductCategoryCommissionSaveCompletedEventHandler
        
        Public Event ListProductCategoryCommissionRuleCompleted As ListProductCategoryCommissionRuleCompletedEventHandler
        
        Public Event ProductCategoryCommissionDetailListCompleted As ProductCategoryCommissionDetailListCompletedEventHandler
        
        Public Event ProductCategoryCommissionListByProductCompleted As ProductCategoryCommissionListByProductCompletedEventHandler
        
        Public Event ProductCategoryCashBackPaymentTermDetailsListCompleted As ProductCategoryCashBackPaymentTermDetailsListCompletedEventHandler
        
        Public Event ProductClassProductCategoryListCompleted As ProductClassProductCategoryListCompletedEventHandler
        
        Public Event ProductClassProductCategoryListByNetworkIDCompleted As ProductClassProductCategoryListByNetworkIDCompletedEventHandler
        
        Public Event ProductClassListByNetworkIDCompleted As ProductClassListByNetworkIDCompletedEventHandler
        
        Public Event ProductClassProductCategorySaveCompleted As ProductClassProductCategorySaveCompletedEventHandler
        
        ''' <summary>
        ''' Every Handles clause and AddHandler call refers to the event by this exact name, so
        ''' renaming it means updating each of those references too.
        ''' </summary>
        Public Event HansetTariffInMetrixCompleted As HansetTariffInMetrixCompletedEventHandler
        
        Public Event HandsetTariffCombinationDetailsCompleted As HandsetTariffCombinationDetailsCompletedEventHandler
        
        Public Event HandsetTariffPriceDetailsCompleted As HandsetTariffPriceDetailsCompletedEventHandler
        
        Public Event HandsetTariffCashBackDetailsCompleted As HandsetTariffCashBackDetailsCompletedEventHandler
        
        Public Event HandsetTariffCommissionDetailsCompleted As HandsetTariffCommissionDetailsCompletedEventHandler
        
        Public Event HandsetCostDetailsCompleted As HandsetCostDetailsCompletedEventHandler
        
        Public Event HandsetTariffSaveCompleted As HandsetTariffSaveCompletedEventHandler
        
        Public Event ProductCodeValidationCompleted As ProductCodeValidationCompletedEventHandler
        
        Public Event ProductActiveUpdateCompleted As ProductActiveUpdateCompletedEventHandler
        
        Public Event ProductNameValidationCompleted As ProductNameValidationCompletedEventHandler
        
        Public Event ProductSearchCompleted As ProductSearchCompletedEventHandler
        
        Public Event ProductSearchForProductSetupCompleted As ProductSearchForProductSetupCompletedEventHandler
        
        Public Event ProductSearchForRepairProductsCompleted As ProductSearchForRepairProductsCompletedEventHandler
        
        Public Event GPAnalysisByRepairOrderCompleted As GPAnalysisByRepairOrderCompletedEventHandler
        
        Public Event ProductSynchronisingSearchCompleted As ProductSynchronisingSearchCompletedEventHandler
        
        ''' <summary>
        ''' An event with a numeric suffix is a separate event from its unsuffixed counterpart. A
        ''' handler attached to ProductSearchForProductSetupCompleted is not notified when this
        ''' event is raised.
        ''' </summary>
        Public Event ProductSearchForProductSetup1Completed As ProductSearchForProductSetup1CompletedEventHandler
        
        Public Event ProductSearchForSaleOrderPOCompleted As ProductSearchForSaleOrderPOCompletedEventHandler
        
        Public Event ExportFileColumnListCompleted As ExportFileColumnListCompletedEventHandler
        
        Public Event ProductSynchronisingSearch1Completed As ProductSynchronisingSearch1CompletedEventHandler
        
        Public Event ProductSynchronisingSearchForServiceCompleted As ProductSynchronisingSearchForServiceCompletedEventHandler
        
        Public Event ProductSearchRetailCompleted As ProductSearchRetailCompletedEventHandler
        
        Public Event ProductSearchRetail2Completed As ProductSearchRetail2CompletedEventHandler
        
        Public Event ProductSearchRetailByteCompleted As ProductSearchRetailByteCompletedEventHandler
        
        ''' <summary>
        ''' Each declaration of the form Public Event Name As DelegateType gets a hidden backing
        ''' delegate field from the compiler. The compiler also generates the add and remove
        ''' accessors, so no storage for subscribers has to be written by hand.
        ''' </summary>
        Public Event ProductSearchRetailByte2Completed As ProductSearchRetailByte2CompletedEventHandler
        
    End Class
    
End Namespace
