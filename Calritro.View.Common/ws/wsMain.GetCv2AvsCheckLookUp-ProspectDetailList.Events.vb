' Declares public events on the wsMain SOAP client proxy, one per service operation, covering
' areas such as credit checks, customizable reports, language translation, stock costing and
' prospect calling. Each event is typed by its own delegate, which is named after the operation
' with CompletedEventHandler appended. Callers subscribe with AddHandler or through a WithEvents
' field, and they receive whatever arguments are passed when the event is raised. Subscriptions
' belong to one proxy instance, so handlers must be attached to the same wsMain object that makes
' the call. Option Strict Off applies to this file only and permits late binding and implicit
' narrowing conversions in it.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ws
    
    Partial Public Class wsMain
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each Public Event exposes add and remove for its delegate type. RaiseEvent on an event
        ''' with no subscribers does nothing, so a caller who attaches no handler before the event
        ''' is raised gets nothing.
        ''' </summary>
        Public Event GetCv2AvsCheckLookUpCompleted As GetCv2AvsCheckLookUpCompletedEventHandler
        
        Public Event StockActualCostSummaryWithGrnCompleted As StockActualCostSummaryWithGrnCompletedEventHandler
        
        Public Event StockActualCostDetailWithLocationCompleted As StockActualCostDetailWithLocationCompletedEventHandler
        
        Public Event StockActualCostTrackableLevelDetailCompleted As StockActualCostTrackableLevelDetailCompletedEventHandler
        
        Public Event ProductSearchForChannelsLookUpCompleted As ProductSearchForChannelsLookUpCompletedEventHandler
        
        Public Event CustomerProofNOtherDataLoadCompleted As CustomerProofNOtherDataLoadCompletedEventHandler
        
        Public Event CustomerB2BOtherDataLoadCompleted As CustomerB2BOtherDataLoadCompletedEventHandler
        
        Public Event LanguageListForGridBindingCompleted As LanguageListForGridBindingCompletedEventHandler
        
        Public Event LanguageListForRESXFileCompleted As LanguageListForRESXFileCompletedEventHandler
        
        Public Event LanguageTranslationSaveFileUploadCompleted As LanguageTranslationSaveFileUploadCompletedEventHandler
        
        Public Event ReferenceDataTranslationSelectCompleted As ReferenceDataTranslationSelectCompletedEventHandler
        
        Public Event ReferenceTableListCompleted As ReferenceTableListCompletedEventHandler
        
        Public Event ReferenceDataTranslationSaveCompleted As ReferenceDataTranslationSaveCompletedEventHandler
        
        Public Event CallBackStatusSummaryCompleted As CallBackStatusSummaryCompletedEventHandler
        
        Public Event GetDetailedCallBackStatusCompleted As GetDetailedCallBackStatusCompletedEventHandler
        
        Public Event InventoryByteListByProductsCompleted As InventoryByteListByProductsCompletedEventHandler
        
        Public Event InventoryListByProductsCompleted As InventoryListByProductsCompletedEventHandler
        
        Public Event DeapatchCollectionPendingEmailDataListCompleted As DeapatchCollectionPendingEmailDataListCompletedEventHandler
        
        ''' <summary>
        ''' These credit-check events are separate members. A handler attached to
        ''' NetworkIntegrationCreditCheckListCompleted does not receive
        ''' NetworkIntegrationCreditCheckList1Completed, so each name needs its own subscription.
        ''' </summary>
        Public Event NetworkIntegrationCreditCheckSaveCompleted As NetworkIntegrationCreditCheckSaveCompletedEventHandler
        
        Public Event NetworkIntegrationCreditCheckListCompleted As NetworkIntegrationCreditCheckListCompletedEventHandler
        
        Public Event ListNetworkIntegrationCreditCheckByIDCompleted As ListNetworkIntegrationCreditCheckByIDCompletedEventHandler
        
        Public Event NetworkIntegrationCreditCheckStatusUpdateCompleted As NetworkIntegrationCreditCheckStatusUpdateCompletedEventHandler
        
        Public Event ListCreditResultsCompleted As ListCreditResultsCompletedEventHandler
        
        Public Event NetworkIntegrationCreditCheckList1Completed As NetworkIntegrationCreditCheckList1CompletedEventHandler
        
        Public Event ProductClassSelectByCodeCompleted As ProductClassSelectByCodeCompletedEventHandler
        
        Public Event ProductCategorySelectByCodeCompleted As ProductCategorySelectByCodeCompletedEventHandler
        
        ''' <summary>
        ''' A handler for any customizable report event must be compatible with the delegate type
        ''' named after As, because that type alone fixes the event's parameters.
        ''' </summary>
        Public Event CustomizableReportListCompleted As CustomizableReportListCompletedEventHandler
        
        Public Event CustomizableReportSetupListCompleted As CustomizableReportSetupListCompletedEventHandler
        
        Public Event CustomizableReportTemplateByCustomizableReportTypeListCompleted As CustomizableReportTemplateByCustomizableReportTypeListCompletedEventHandler
        
        Public Event CustomizableReportTemplateSaveCompleted As CustomizableReportTemplateSaveCompletedEventHandler
        
        Public Event CustomizableReportFieldByCustomizableReportTypeListCompleted As CustomizableReportFieldByCustomizableReportTypeListCompletedEventHandler
        
        Public Event CustomizableReportTemplateByCustomizableReportTemplateIDListCompleted As CustomizableReportTemplateByCustomizableReportTemplateIDListCompletedEventHandler
        
        Public Event CustomizableReportSiteChannelListCompleted As CustomizableReportSiteChannelListCompletedEventHandler
        
        Public Event SaveCustomizableReportSetupCompleted As SaveCustomizableReportSetupCompletedEventHandler
        
        Public Event GetCardTypeListCompleted As GetCardTypeListCompletedEventHandler
        
        Public Event GetLatestInventoryAndTrackableItemsCompleted As GetLatestInventoryAndTrackableItemsCompletedEventHandler
        
        ''' <summary>
        ''' The two sale-order save events are distinct, and a handler on one is never called for
        ''' the other. While attached, handlers are referenced by the proxy object and keep their
        ''' targets reachable until RemoveHandler is used or the proxy is released.
        ''' </summary>
        Public Event SaleOrderRetailSaveAndReturnByteCompleted As SaleOrderRetailSaveAndReturnByteCompletedEventHandler
        
        Public Event SaleOrderRetailSaveAndReturnMinimumCompleted As SaleOrderRetailSaveAndReturnMinimumCompletedEventHandler
        
        Public Event CampaignProcessingOrderTypeListCompleted As CampaignProcessingOrderTypeListCompletedEventHandler
        
        Public Event ListCampaignProspectListEmailCompleted As ListCampaignProspectListEmailCompletedEventHandler
        
        Public Event ListCampaignProspectListAllocatedEmailCompleted As ListCampaignProspectListAllocatedEmailCompletedEventHandler
        
        Public Event DeleteCustomizableReportTemplateCompleted As DeleteCustomizableReportTemplateCompletedEventHandler
        
        Public Event SaveAudioSaleCompleted As SaveAudioSaleCompletedEventHandler
        
        Public Event CallListCompleted As CallListCompletedEventHandler
        
        Public Event CallTypeListCompleted As CallTypeListCompletedEventHandler
        
        Public Event CallResultListCompleted As CallResultListCompletedEventHandler
        
        Public Event GetNextProspectToCallCompleted As GetNextProspectToCallCompletedEventHandler
        
        ''' <summary>
        ''' ProspectDetailListCompleted is the last event declared. A new operation's completion
        ''' event follows the same one-line pattern: a Public Event typed by a delegate named after
        ''' the operation with CompletedEventHandler appended.
        ''' </summary>
        Public Event ProspectDetailListCompleted As ProspectDetailListCompletedEventHandler
        
    End Class
    
End Namespace
