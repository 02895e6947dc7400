Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ws
    
    Partial Public Class wsMain
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Event CallListAllocationOptionListCompleted As CallListAllocationOptionListCompletedEventHandler
        
        '''<remarks/>
        Public Event AllocationOptionListForOriginatingSiteAndAccountManagerCompleted As AllocationOptionListForOriginatingSiteAndAccountManagerCompletedEventHandler
        
        '''<remarks/>
        Public Event CampaignAttachmentListCompleted As CampaignAttachmentListCompletedEventHandler
        
        '''<remarks/>
        Public Event SaveCommunicationHistoryForMarketingCampaignCompleted As SaveCommunicationHistoryForMarketingCampaignCompletedEventHandler
        
        '''<remarks/>
        Public Event BuiltQueryListCompleted As BuiltQueryListCompletedEventHandler
        
        '''<remarks/>
        Public Event BuiltQueryListByIdCompleted As BuiltQueryListByIdCompletedEventHandler
        
        '''<remarks/>
        Public Event BuiltQueryListByCampaignIdCompleted As BuiltQueryListByCampaignIdCompletedEventHandler
        
        '''<remarks/>
        Public Event CheckQueryNameExistencyCompleted As CheckQueryNameExistencyCompletedEventHandler
        
        '''<remarks/>
        Public Event SaveBuiltQueryCompleted As SaveBuiltQueryCompletedEventHandler
        
        '''<remarks/>
        Public Event CountQueryResultCompleted As CountQueryResultCompletedEventHandler
        
        '''<remarks/>
        Public Event BuiltQueryConfigurationListCompleted As BuiltQueryConfigurationListCompletedEventHandler
        
        '''<remarks/>
        Public Event SaveBuiltQueryConfigurationCompleted As SaveBuiltQueryConfigurationCompletedEventHandler
        
        '''<remarks/>
        Public Event BaseQueryListCompleted As BaseQueryListCompletedEventHandler
        
        '''<remarks/>
        Public Event QueryFilterFieldListCompleted As QueryFilterFieldListCompletedEventHandler
        
        '''<remarks/>
        Public Event ExecuteLookUpQueryCompleted As ExecuteLookUpQueryCompletedEventHandler
        
        '''<remarks/>
        Public Event ExecuteLookUpQueryStringCompleted As ExecuteLookUpQueryStringCompletedEventHandler
        
        '''<remarks/>
        Public Event DataTypeOperatorListByFieldIdCompleted As DataTypeOperatorListByFieldIdCompletedEventHandler
        
        '''<remarks/>
        Public Event QueryResultFieldListCompleted As QueryResultFieldListCompletedEventHandler
        
        '''<remarks/>
        Public Event GetProspectQueryResultCompleted As GetProspectQueryResultCompletedEventHandler
        
        '''<remarks/>
        Public Event GetProspectQueryCountCompleted As GetProspectQueryCountCompletedEventHandler
        
        '''<remarks/>
        Public Event CampaignProspectListSaveCompleted As CampaignProspectListSaveCompletedEventHandler
        
        '''<remarks/>
        Public Event CampaignProspectListCompleted As CampaignProspectListCompletedEventHandler
        
        '''<remarks/>
        Public Event CampaignProspectStatusListCompleted As CampaignProspectStatusListCompletedEventHandler
        
        '''<remarks/>
        Public Event ProspecTypeListCompleted As ProspecTypeListCompletedEventHandler
        
        '''<remarks/>
        Public Event PendingCallsNotificationsCompleted As PendingCallsNotificationsCompletedEventHandler
        
        '''<remarks/>
        Public Event UnAllocatedRenewalsCompleted As UnAllocatedRenewalsCompletedEventHandler
        
        '''<remarks/>
        Public Event JobListCompleted As JobListCompletedEventHandler
        
        '''<remarks/>
        Public Event GetJobStatusCompleted As GetJobStatusCompletedEventHandler
        
        '''<remarks/>
        Public Event SaveJobCompleted As SaveJobCompletedEventHandler
        
        '''<remarks/>
        Public Event CampaignJobScheduleListCompleted As CampaignJobScheduleListCompletedEventHandler
        
        '''<remarks/>
        Public Event SaveCampaignJobScheduleCompleted As SaveCampaignJobScheduleCompletedEventHandler
        
        '''<remarks/>
        Public Event StartJobScheduleCompleted As StartJobScheduleCompletedEventHandler
        
        '''<remarks/>
        Public Event PreSalesPipelineSearchCompleted As PreSalesPipelineSearchCompletedEventHandler
        
        '''<remarks/>
        Public Event PreSalesPipelineHeaderCompleted As PreSalesPipelineHeaderCompletedEventHandler
        
        '''<remarks/>
        Public Event PreSalesPipelineBodyCompleted As PreSalesPipelineBodyCompletedEventHandler
        
        '''<remarks/>
        Public Event PreSalePipelineDetailsListCompleted As PreSalePipelineDetailsListCompletedEventHandler
        
        '''<remarks/>
        Public Event PreSalePipelineSaleOrderDetailListCompleted As PreSalePipelineSaleOrderDetailListCompletedEventHandler
        
        '''<remarks/>
        Public Event OutboundCallListCompleted As OutboundCallListCompletedEventHandler
        
        '''<remarks/>
        Public Event LeadImportFieldListCompleted As LeadImportFieldListCompletedEventHandler
        
        '''<remarks/>
        Public Event LeadImportFieldListLeadImport_DuplicateValidationRuleListCompleted As LeadImportFieldListLeadImport_DuplicateValidationRuleListCompletedEventHandler
        
        '''<remarks/>
        Public Event LeadImportFieldConfigurationListCompleted As LeadImportFieldConfigurationListCompletedEventHandler
        
        '''<remarks/>
        Public Event LeadImportFieldConfigurationInsertCompleted As LeadImportFieldConfigurationInsertCompletedEventHandler
        
        '''<remarks/>
        Public Event LeadImportFieldConfigurationDetailInsertCompleted As LeadImportFieldConfigurationDetailInsertCompletedEventHandler
        
        '''<remarks/>
        Public Event LeadImportFieldConfigurationDetailListCompleted As LeadImportFieldConfigurationDetailListCompletedEventHandler
        
        '''<remarks/>
        Public Event LeadImportListCompleted As LeadImportListCompletedEventHandler
        
        '''<remarks/>
        Public Event LeadImportSaveCompleted As LeadImportSaveCompletedEventHandler
        
        '''<remarks/>
        Public Event LeadImportDetailListCompleted As LeadImportDetailListCompletedEventHandler
        
        '''<remarks/>
        Public Event LeadImportDetailSaveCompleted As LeadImportDetailSaveCompletedEventHandler
        
        '''<remarks/>
        Public Event ImportedLeadDetailSearchCompleted As ImportedLeadDetailSearchCompletedEventHandler
        
    End Class
    
End Namespace
