' Declares, for the SOAP client proxy wsMain, one public completion event per service operation,
' from DeleteTemplate through CallListAllocationList, each typed by its own matching
' CompletedEventHandler delegate. Only declarations live here, and VB lets only the declaring
' class raise its events, so any RaiseEvent for these must sit in another part of the partial
' wsMain. Callers outside subscribe with AddHandler or through a WithEvents field. Option Strict
' and Option Explicit apply to this file alone, so narrowing conversions, late binding and
' undeclared variables are compile errors here.
Option Strict On
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Namespace ws
    
    Partial Public Class wsMain
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' A subscriber's method must match the signature of DeleteTemplateCompletedEventHandler.
        ''' The same holds for every event below, each paired with the delegate named after it. When
        ''' an event has no subscribers, raising it in VB does nothing, so no Nothing check is
        ''' needed before RaiseEvent.
        ''' </summary>
        Public Event DeleteTemplateCompleted As DeleteTemplateCompletedEventHandler
        
        ''' <summary>
        ''' The mail merge events run from here through DeleteMailMergeTemplateCompleted.
        ''' DeleteMailMergeTemplateCompleted is a separate event from DeleteTemplateCompleted, so a
        ''' handler attached to one is not called when the other is raised.
        ''' </summary>
        Public Event UpdateMailMergeDocumentCompleted As UpdateMailMergeDocumentCompletedEventHandler
        
        Public Event SearchMailMergeDocumentsCompleted As SearchMailMergeDocumentsCompletedEventHandler
        
        Public Event SearchMailMergeDocumentsListCompleted As SearchMailMergeDocumentsListCompletedEventHandler
        
        Public Event CheckTemplateNameCompleted As CheckTemplateNameCompletedEventHandler
        
        Public Event MailMergeTypeListCompleted As MailMergeTypeListCompletedEventHandler
        
        Public Event MailMergeFieldListCompleted As MailMergeFieldListCompletedEventHandler
        
        Public Event SaveMailMergeTemplateFieldConfigurationCompleted As SaveMailMergeTemplateFieldConfigurationCompletedEventHandler
        
        Public Event GetMailMergeTemplateFieldsCompleted As GetMailMergeTemplateFieldsCompletedEventHandler
        
        Public Event DeleteMailMergeTemplateFieldsCompleted As DeleteMailMergeTemplateFieldsCompletedEventHandler
        
        Public Event DeleteMailMergeTemplateCompleted As DeleteMailMergeTemplateCompletedEventHandler
        
        ''' <summary>
        ''' The delegate type must match the event name exactly, character for character, so
        ''' renaming either one means renaming both.
        ''' </summary>
        Public Event MailMergeTemplateSearchForChannelCustomerTypeListCompleted As MailMergeTemplateSearchForChannelCustomerTypeListCompletedEventHandler
        
        ''' <summary>
        ''' The name is used exactly as it stands, including its spelling. Code that subscribes with
        ''' AddHandler refers to this exact name, so any rename must also change every subscriber.
        ''' </summary>
        Public Event CustomerCommunocationHistoryListCompleted As CustomerCommunocationHistoryListCompletedEventHandler
        
        Public Event LeadCommunicationHistoryListCompleted As LeadCommunicationHistoryListCompletedEventHandler
        
        Public Event CallViewUpdateCompleted As CallViewUpdateCompletedEventHandler
        
        Public Event CallViewListCompleted As CallViewListCompletedEventHandler
        
        Public Event CommunicationHistoryListCompleted As CommunicationHistoryListCompletedEventHandler
        
        Public Event CommunicationHistoryForLeadScreenListCompleted As CommunicationHistoryForLeadScreenListCompletedEventHandler
        
        Public Event AudioContentListCompleted As AudioContentListCompletedEventHandler
        
        ''' <summary>
        ''' Handlers attached to one event run in the order they were added, on the thread that
        ''' raises it. They run one after another in that single call, so a slow handler delays the
        ''' ones after it.
        ''' </summary>
        Public Event SaveCommunicationHistoryCompleted As SaveCommunicationHistoryCompletedEventHandler
        
        Public Event ProductImportListCompleted As ProductImportListCompletedEventHandler
        
        Public Event ProductImportSaveCompleted As ProductImportSaveCompletedEventHandler
        
        Public Event SelectProductImportCompleted As SelectProductImportCompletedEventHandler
        
        Public Event ProofCategoryListCompleted As ProofCategoryListCompletedEventHandler
        
        Public Event ProofCategorySaveCompleted As ProofCategorySaveCompletedEventHandler
        
        Public Event ProofCategoryListAndProofFieldValuesCompleted As ProofCategoryListAndProofFieldValuesCompletedEventHandler
        
        Public Event SaleSourceListCompleted As SaleSourceListCompletedEventHandler
        
        Public Event SaleSourceSaveCompleted As SaleSourceSaveCompletedEventHandler
        
        Public Event LeadSourceListCompleted As LeadSourceListCompletedEventHandler
        
        Public Event LeadSourceSaveCompleted As LeadSourceSaveCompletedEventHandler
        
        Public Event CampaignCategoryListCompleted As CampaignCategoryListCompletedEventHandler
        
        Public Event CampaignCategorySaveCompleted As CampaignCategorySaveCompletedEventHandler
        
        Public Event CampaignGroupListCompleted As CampaignGroupListCompletedEventHandler
        
        Public Event CampaignGroupSaveCompleted As CampaignGroupSaveCompletedEventHandler
        
        Public Event CampaignListCompleted As CampaignListCompletedEventHandler
        
        Public Event SaveCampaignForPreviousCustomerCompleted As SaveCampaignForPreviousCustomerCompletedEventHandler
        
        Public Event SaveCampaignCompleted As SaveCampaignCompletedEventHandler
        
        ''' <summary>
        ''' SaveCampaignCompressedCompleted is a distinct event from SaveCampaignCompleted, so code
        ''' that waits for a campaign save must subscribe to whichever event matches the operation
        ''' it called.
        ''' </summary>
        Public Event SaveCampaignCompressedCompleted As SaveCampaignCompressedCompletedEventHandler
        
        Public Event CampaignSearchCompleted As CampaignSearchCompletedEventHandler
        
        ''' <summary>
        ''' The three validation events are independent of each other. A handler for code validation
        ''' is not called when the code-and-name or name-only validation event is raised.
        ''' </summary>
        Public Event CampaignCodeValidationCompleted As CampaignCodeValidationCompletedEventHandler
        
        Public Event CampaignCodeAndNameValidationCompleted As CampaignCodeAndNameValidationCompletedEventHandler
        
        Public Event CampaignNameValidationCompleted As CampaignNameValidationCompletedEventHandler
        
        Public Event CampaignProspectAccountManagerListCompleted As CampaignProspectAccountManagerListCompletedEventHandler
        
        Public Event ListCampaignProspectListCompleted As ListCampaignProspectListCompletedEventHandler
        
        Public Event CampaignProspectListByCustomerLeadIDCompleted As CampaignProspectListByCustomerLeadIDCompletedEventHandler
        
        Public Event CampaignProspectListAdvancedAllocationDetailListCompleted As CampaignProspectListAdvancedAllocationDetailListCompletedEventHandler
        
        Public Event CampaignLookUpListCompleted As CampaignLookUpListCompletedEventHandler
        
        Public Event CampaignChannelListCompleted As CampaignChannelListCompletedEventHandler
        
        Public Event CampaignStatusListCompleted As CampaignStatusListCompletedEventHandler
        
        ''' <summary>
        ''' New operations are added in the same way: declare the event here, alongside a delegate
        ''' named after it with EventHandler appended.
        ''' </summary>
        Public Event CallListAllocationListCompleted As CallListAllocationListCompletedEventHandler
        
    End Class
    
End Namespace
