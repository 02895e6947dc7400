namespace Calritro.APP.Utility.wcfMarketing {
    using System.Diagnostics;
    using System.Web.Services;
    using System.Web.Services.Protocols;
    using System.Xml.Serialization;
    
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    public class MarketingServiceClient : System.ServiceModel.ClientBase<IMarketingService>, IMarketingService {
        
        public MarketingServiceClient() {
        }
        
        public MarketingServiceClient(string endpointConfigurationName) : 
                base(endpointConfigurationName) {
        }
        
        public MarketingServiceClient(string endpointConfigurationName, string remoteAddress) : 
                base(endpointConfigurationName, remoteAddress) {
        }
        
        public MarketingServiceClient(string endpointConfigurationName, System.ServiceModel.EndpointAddress remoteAddress) : 
                base(endpointConfigurationName, remoteAddress) {
        }
        
        public MarketingServiceClient(System.ServiceModel.Channels.Binding binding, System.ServiceModel.EndpointAddress remoteAddress) : 
                base(binding, remoteAddress) {
        }

        public BusinessObjectOutOfCallVWK3ioZ5 CallSave(Call pCall, Authentication pAuthentication) {
            return base.Channel.CallSave(pCall, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfCallVWK3ioZ5> CallSaveAsync(Call pCall, Authentication pAuthentication) {
            return base.Channel.CallSaveAsync(pCall, pAuthentication);
        }
        
        public BusinessObjectOutOfCallVWK3ioZ5 GetCallDetailsforB2B(Call pCall, Authentication pAuthentication) {
            return base.Channel.GetCallDetailsforB2B(pCall, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfCallVWK3ioZ5> GetCallDetailsforB2BAsync(Call pCall, Authentication pAuthentication) {
            return base.Channel.GetCallDetailsforB2BAsync(pCall, pAuthentication);
        }
        
        public BusinessObjectOutOfCallResultVWK3ioZ5 GetCallResultList(int CallResultID, Authentication pAuthentication) {
            return base.Channel.GetCallResultList(CallResultID, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfCallResultVWK3ioZ5> GetCallResultListAsync(int CallResultID, Authentication pAuthentication) {
            return base.Channel.GetCallResultListAsync(CallResultID, pAuthentication);
        }
        
        public BusinessObjectOutOfApointmentB2bVWK3ioZ5 GetCustomerAppointmentforB2b(B2BCustomerSearchParam searchParam, Authentication pAuthentication) {
            return base.Channel.GetCustomerAppointmentforB2b(searchParam, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfApointmentB2bVWK3ioZ5> GetCustomerAppointmentforB2bAsync(B2BCustomerSearchParam searchParam, Authentication pAuthentication) {
            return base.Channel.GetCustomerAppointmentforB2bAsync(searchParam, pAuthentication);
        }
        
        public BusinessObjectOutOfApointSaveResultVWK3ioZ5 CustomerApointmentInsert(ApointSaveParams saveParams, Authentication pAuthentication) {
            return base.Channel.CustomerApointmentInsert(saveParams, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfApointSaveResultVWK3ioZ5> CustomerApointmentInsertAsync(ApointSaveParams saveParams, Authentication pAuthentication) {
            return base.Channel.CustomerApointmentInsertAsync(saveParams, pAuthentication);
        }
        
        public BusinessObjectOutOfApointmentB2bVWK3ioZ5 AppointmentForCalendarGet(ApointSearchParams searchParam, Authentication pAuthentication) {
            return base.Channel.AppointmentForCalendarGet(searchParam, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfApointmentB2bVWK3ioZ5> AppointmentForCalendarGetAsync(ApointSearchParams searchParam, Authentication pAuthentication) {
            return base.Channel.AppointmentForCalendarGetAsync(searchParam, pAuthentication);
        }
        
        public BusinessObjectOutOfApointSaveParamsVWK3ioZ5 AppointmentGet(ApointSearchParams searchParam, Authentication pAuthentication) {
            return base.Channel.AppointmentGet(searchParam, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfApointSaveParamsVWK3ioZ5> AppointmentGetAsync(ApointSearchParams searchParam, Authentication pAuthentication) {
            return base.Channel.AppointmentGetAsync(searchParam, pAuthentication);
        }
        
        public BusinessObjectOutOfApointStatusVWK3ioZ5 AppointmentStatusGet(Authentication pAuthentication) {
            return base.Channel.AppointmentStatusGet(pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfApointStatusVWK3ioZ5> AppointmentStatusGetAsync(Authentication pAuthentication) {
            return base.Channel.AppointmentStatusGetAsync(pAuthentication);
        }
        
        public BusinessObjectOutOfboolean AppointmentStatusEdit(ApointStatus[] searchParam, Authentication pAuthentication) {
            return base.Channel.AppointmentStatusEdit(searchParam, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfboolean> AppointmentStatusEditAsync(ApointStatus[] searchParam, Authentication pAuthentication) {
            return base.Channel.AppointmentStatusEditAsync(searchParam, pAuthentication);
        }
        
        public BusinessObjectOutOfCallResultVWK3ioZ5 CallResultGet(Authentication pAuthentication) {
            return base.Channel.CallResultGet(pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfCallResultVWK3ioZ5> CallResultGetAsync(Authentication pAuthentication) {
            return base.Channel.CallResultGetAsync(pAuthentication);
        }
        
        public BusinessObjectOutOfboolean CallResultEdit(CallResult[] searchParam, Authentication pAuthentication) {
            return base.Channel.CallResultEdit(searchParam, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfboolean> CallResultEditAsync(CallResult[] searchParam, Authentication pAuthentication) {
            return base.Channel.CallResultEditAsync(searchParam, pAuthentication);
        }
        
        public BusinessObjectOutOfCallVWK3ioZ5 CallGet(Call searchParam, Authentication pAuthentication) {
            return base.Channel.CallGet(searchParam, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfCallVWK3ioZ5> CallGetAsync(Call searchParam, Authentication pAuthentication) {
            return base.Channel.CallGetAsync(searchParam, pAuthentication);
        }
        
        public BusinessObjectOutOfboolean CommunicationHistoryForAppointmentInsert(ApointSaveParams searchParam, Authentication pAuthentication) {
            return base.Channel.CommunicationHistoryForAppointmentInsert(searchParam, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfboolean> CommunicationHistoryForAppointmentInsertAsync(ApointSaveParams searchParam, Authentication pAuthentication) {
            return base.Channel.CommunicationHistoryForAppointmentInsertAsync(searchParam, pAuthentication);
        }
        
        public BusinessObjectOutOfboolean ApointmentEmailDataInsert(ApointSaveParams searchParam, Authentication pAuthentication) {
            return base.Channel.ApointmentEmailDataInsert(searchParam, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfboolean> ApointmentEmailDataInsertAsync(ApointSaveParams searchParam, Authentication pAuthentication) {
            return base.Channel.ApointmentEmailDataInsertAsync(searchParam, pAuthentication);
        }
        
        public BusinessObjectOutOfEmployeeDataVWK3ioZ5 EmployeesGet(Authentication pAuthentication) {
            return base.Channel.EmployeesGet(pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfEmployeeDataVWK3ioZ5> EmployeesGetAsync(Authentication pAuthentication) {
            return base.Channel.EmployeesGetAsync(pAuthentication);
        }
        
        public BusinessObjectOutOfEmailLstVWK3ioZ5 CustomerEmailGet(EmailLst FilterParam, Authentication pAuthentication) {
            return base.Channel.CustomerEmailGet(FilterParam, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfEmailLstVWK3ioZ5> CustomerEmailGetAsync(EmailLst FilterParam, Authentication pAuthentication) {
            return base.Channel.CustomerEmailGetAsync(FilterParam, pAuthentication);
        }
        
        public BusinessObjectOutOfboolean EmailtoCommunicationHistoryAdd(CustomerCommunicationHistory[] SaveParam, Authentication pAuthentication) {
            return base.Channel.EmailtoCommunicationHistoryAdd(SaveParam, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfboolean> EmailtoCommunicationHistoryAddAsync(CustomerCommunicationHistory[] SaveParam, Authentication pAuthentication) {
            return base.Channel.EmailtoCommunicationHistoryAddAsync(SaveParam, pAuthentication);
        }
        
        public BusinessObjectOutOfAppointmentEmailDataVWK3ioZ5 AppointmentsGet(Authentication pAuthentication) {
            return base.Channel.AppointmentsGet(pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfAppointmentEmailDataVWK3ioZ5> AppointmentsGetAsync(Authentication pAuthentication) {
            return base.Channel.AppointmentsGetAsync(pAuthentication);
        }
        
        public BusinessObjectOutOfboolean EmailStatusUpdate(AppointmentEmailData[] SaveParam, Authentication pAuthentication) {
            return base.Channel.EmailStatusUpdate(SaveParam, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfboolean> EmailStatusUpdateAsync(AppointmentEmailData[] SaveParam, Authentication pAuthentication) {
            return base.Channel.EmailStatusUpdateAsync(SaveParam, pAuthentication);
        }
        
        public BusinessObjectOutOfboolean EmployeeFetchedDateUpdate(EmployeeData[] SaveParam, Authentication pAuthentication) {
            return base.Channel.EmployeeFetchedDateUpdate(SaveParam, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfboolean> EmployeeFetchedDateUpdateAsync(EmployeeData[] SaveParam, Authentication pAuthentication) {
            return base.Channel.EmployeeFetchedDateUpdateAsync(SaveParam, pAuthentication);
        }
        
        public BusinessObjectOutOfEmployeeNotificationVWK3ioZ5 EmployeeLastNotificationsGet(NotificationSearchParam searchParam, Authentication pAuthentication) {
            return base.Channel.EmployeeLastNotificationsGet(searchParam, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfEmployeeNotificationVWK3ioZ5> EmployeeLastNotificationsGetAsync(NotificationSearchParam searchParam, Authentication pAuthentication) {
            return base.Channel.EmployeeLastNotificationsGetAsync(searchParam, pAuthentication);
        }
        
        public BusinessObjectOutOfEmployeeNotificationVWK3ioZ5 LatestNotificationsForEmployeesGet(Authentication pAuthentication) {
            return base.Channel.LatestNotificationsForEmployeesGet(pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfEmployeeNotificationVWK3ioZ5> LatestNotificationsForEmployeesGetAsync(Authentication pAuthentication) {
            return base.Channel.LatestNotificationsForEmployeesGetAsync(pAuthentication);
        }
        
        public BusinessObjectOutOfDashBoardSummeryComplexModelVWK3ioZ5 SummeryDetailsGet(DashBoardSummerySearchParams searchParams, Authentication pAuthentication) {
            return base.Channel.SummeryDetailsGet(searchParams, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfDashBoardSummeryComplexModelVWK3ioZ5> SummeryDetailsGetAsync(DashBoardSummerySearchParams searchParams, Authentication pAuthentication) {
            return base.Channel.SummeryDetailsGetAsync(searchParams, pAuthentication);
        }
        
        public BusinessObjectOutOfCustomerCommunicationHistoryVWK3ioZ5 CustomerCommunicationHistoryRecoredGet(CustomerCommunicationHistory searchParams, Authentication pAuthentication) {
            return base.Channel.CustomerCommunicationHistoryRecoredGet(searchParams, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfCustomerCommunicationHistoryVWK3ioZ5> CustomerCommunicationHistoryRecoredGetAsync(CustomerCommunicationHistory searchParams, Authentication pAuthentication) {
            return base.Channel.CustomerCommunicationHistoryRecoredGetAsync(searchParams, pAuthentication);
        }
        
        public BusinessObjectOutOfCustomerCommunicationHistoryAttachmentS1uKbDS_S CustomerCommunicationAttachmentDetailGet(CustomerCommunicationHistoryAttachment searchParams, Authentication pAuthentication) {
            return base.Channel.CustomerCommunicationAttachmentDetailGet(searchParams, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfCustomerCommunicationHistoryAttachmentS1uKbDS_S> CustomerCommunicationAttachmentDetailGetAsync(CustomerCommunicationHistoryAttachment searchParams, Authentication pAuthentication) {
            return base.Channel.CustomerCommunicationAttachmentDetailGetAsync(searchParams, pAuthentication);
        }
        
        public BusinessObjectOutOfboolean CloseOpportunity(OpportunityActions searchParams, Authentication pAuthentication) {
            return base.Channel.CloseOpportunity(searchParams, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfboolean> CloseOpportunityAsync(OpportunityActions searchParams, Authentication pAuthentication) {
            return base.Channel.CloseOpportunityAsync(searchParams, pAuthentication);
        }
        
        public BusinessObjectOutOfEmployeeNotificationVWK3ioZ5 TimelineLatestNotificationsGet(Authentication pAuthentication) {
            return base.Channel.TimelineLatestNotificationsGet(pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfEmployeeNotificationVWK3ioZ5> TimelineLatestNotificationsGetAsync(Authentication pAuthentication) {
            return base.Channel.TimelineLatestNotificationsGetAsync(pAuthentication);
        }
        
        public BusinessObjectOutOfint SaveCampaignConfiguration(CampaignTemplateConfigSaveParams lst, Authentication pAuthentication) {
            return base.Channel.SaveCampaignConfiguration(lst, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfint> SaveCampaignConfigurationAsync(CampaignTemplateConfigSaveParams lst, Authentication pAuthentication) {
            return base.Channel.SaveCampaignConfigurationAsync(lst, pAuthentication);
        }
        
        public BusinessObjectOutOfCampaignTemplateConfigurationsVWK3ioZ5 SearchCampaignConfiguration(CampaignConfigurationSearchParams pSearchParam, Authentication pAuthentication) {
            return base.Channel.SearchCampaignConfiguration(pSearchParam, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfCampaignTemplateConfigurationsVWK3ioZ5> SearchCampaignConfigurationAsync(CampaignConfigurationSearchParams pSearchParam, Authentication pAuthentication) {
            return base.Channel.SearchCampaignConfigurationAsync(pSearchParam, pAuthentication);
        }
        
        public BusinessObjectOutOfCampaignConfigurationTemplateVWK3ioZ5 LoadCampaignConfigurationTemplate(CampaignConfigurationTemplateParams CampaignTemplateDetails, Authentication pAuthentication) {
            return base.Channel.LoadCampaignConfigurationTemplate(CampaignTemplateDetails, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfCampaignConfigurationTemplateVWK3ioZ5> LoadCampaignConfigurationTemplateAsync(CampaignConfigurationTemplateParams CampaignTemplateDetails, Authentication pAuthentication) {
            return base.Channel.LoadCampaignConfigurationTemplateAsync(CampaignTemplateDetails, pAuthentication);
        }
        
        public BusinessObjectOutOfint PerformCampaignConfigurationAction(ConfigurationActionParams ConfigurationActionDetails, Authentication pAuthentication) {
            return base.Channel.PerformCampaignConfigurationAction(ConfigurationActionDetails, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfint> PerformCampaignConfigurationActionAsync(ConfigurationActionParams ConfigurationActionDetails, Authentication pAuthentication) {
            return base.Channel.PerformCampaignConfigurationActionAsync(ConfigurationActionDetails, pAuthentication);
        }
        
        public BusinessObjectOutOfCamaignListSearchResultVWK3ioZ5 SearchCampaignForMarketing(CampaignSearchParams pSearchParams, Authentication pAuthentication) {
            return base.Channel.SearchCampaignForMarketing(pSearchParams, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfCamaignListSearchResultVWK3ioZ5> SearchCampaignForMarketingAsync(CampaignSearchParams pSearchParams, Authentication pAuthentication) {
            return base.Channel.SearchCampaignForMarketingAsync(pSearchParams, pAuthentication);
        }
        
        public BusinessObjectOutOfCampaignActionResultVWK3ioZ5 PerformActionOnCampaign(CampaignActionParams actionParams, Authentication pAuthentication) {
            return base.Channel.PerformActionOnCampaign(actionParams, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfCampaignActionResultVWK3ioZ5> PerformActionOnCampaignAsync(CampaignActionParams actionParams, Authentication pAuthentication) {
            return base.Channel.PerformActionOnCampaignAsync(actionParams, pAuthentication);
        }
        
        public BusinessObjectOutOfCampaignPanelResultBusinessModelVWK3ioZ5 LoadCampaignDetailForMarketing(CampaignPanelSearchParam pSearchParams, Authentication pAuthentication) {
            return base.Channel.LoadCampaignDetailForMarketing(pSearchParams, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfCampaignPanelResultBusinessModelVWK3ioZ5> LoadCampaignDetailForMarketingAsync(CampaignPanelSearchParam pSearchParams, Authentication pAuthentication) {
            return base.Channel.LoadCampaignDetailForMarketingAsync(pSearchParams, pAuthentication);
        }
        
        public BusinessObjectOutOfCampaignSaveResultVWK3ioZ5 SaveCampaignForMarketing(CampaignBusinessModel pSearchParams, Authentication pAuthentication) {
            return base.Channel.SaveCampaignForMarketing(pSearchParams, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfCampaignSaveResultVWK3ioZ5> SaveCampaignForMarketingAsync(CampaignBusinessModel pSearchParams, Authentication pAuthentication) {
            return base.Channel.SaveCampaignForMarketingAsync(pSearchParams, pAuthentication);
        }
        
        public void CompleteQueueMarketingCampaign(QueueCampaignActionParam pSaveParam, Authentication pAuthentication) {
            base.Channel.CompleteQueueMarketingCampaign(pSaveParam, pAuthentication);
        }
        
        public System.Threading.Tasks.Task CompleteQueueMarketingCampaignAsync(QueueCampaignActionParam pSaveParam, Authentication pAuthentication) {
            return base.Channel.CompleteQueueMarketingCampaignAsync(pSaveParam, pAuthentication);
        }
        
        public BusinessObjectOutOfQueryListSearchResultVWK3ioZ5 SearchQueryForMarketing(QueryBusinessSearchParams pSearchParams, Authentication pAuthentication) {
            return base.Channel.SearchQueryForMarketing(pSearchParams, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfQueryListSearchResultVWK3ioZ5> SearchQueryForMarketingAsync(QueryBusinessSearchParams pSearchParams, Authentication pAuthentication) {
            return base.Channel.SearchQueryForMarketingAsync(pSearchParams, pAuthentication);
        }
        
        public BusinessObjectOutOfQueryActionResultVWK3ioZ5 PerformActionOnQuery(QueryActionParams actionParams, Authentication pAuthentication) {
            return base.Channel.PerformActionOnQuery(actionParams, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfQueryActionResultVWK3ioZ5> PerformActionOnQueryAsync(QueryActionParams actionParams, Authentication pAuthentication) {
            return base.Channel.PerformActionOnQueryAsync(actionParams, pAuthentication);
        }
        
        public BusinessObjectOutOfQuerySaveResultVWK3ioZ5 SaveMarketingQuery(QuerySaveBusinessModel sParam, Authentication pAuthentication) {
            return base.Channel.SaveMarketingQuery(sParam, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfQuerySaveResultVWK3ioZ5> SaveMarketingQueryAsync(QuerySaveBusinessModel sParam, Authentication pAuthentication) {
            return base.Channel.SaveMarketingQueryAsync(sParam, pAuthentication);
        }
        
        public BusinessObjectOutOfEditQueryResultBuisnessModelVWK3ioZ5 EditMarketingQuery(EditQuerySearchBusinessModel sParam, Authentication pAuthentication) {
            return base.Channel.EditMarketingQuery(sParam, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfEditQueryResultBuisnessModelVWK3ioZ5> EditMarketingQueryAsync(EditQuerySearchBusinessModel sParam, Authentication pAuthentication) {
            return base.Channel.EditMarketingQueryAsync(sParam, pAuthentication);
        }
        
        public BusinessObjectOutOfArrayOfOutputHeadersS1uKbDS_S QueryBuilderHeaderDataGet(Authentication pAuthentication) {
            return base.Channel.QueryBuilderHeaderDataGet(pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfArrayOfOutputHeadersS1uKbDS_S> QueryBuilderHeaderDataGetAsync(Authentication pAuthentication) {
            return base.Channel.QueryBuilderHeaderDataGetAsync(pAuthentication);
        }
        
        public BusinessObjectOutOfQueryExecuteDetailResultVWK3ioZ5 LoadQueryBuilderDetailResult(QueryResultSearchBusinessModel sParam, Authentication pAuthentication) {
            return base.Channel.LoadQueryBuilderDetailResult(sParam, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfQueryExecuteDetailResultVWK3ioZ5> LoadQueryBuilderDetailResultAsync(QueryResultSearchBusinessModel sParam, Authentication pAuthentication) {
            return base.Channel.LoadQueryBuilderDetailResultAsync(sParam, pAuthentication);
        }
        
        public BusinessObjectOutOfQuerySynchronizeResultBusinessModelVWK3ioZ5 SynchronizeCampaignQuery(QuerySynchronizeBusinessModel sParam, Authentication pAuthentication) {
            return base.Channel.SynchronizeCampaignQuery(sParam, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfQuerySynchronizeResultBusinessModelVWK3ioZ5> SynchronizeCampaignQueryAsync(QuerySynchronizeBusinessModel sParam, Authentication pAuthentication) {
            return base.Channel.SynchronizeCampaignQueryAsync(sParam, pAuthentication);
        }
        
        public BusinessObjectOutOfProspectAllocationSearchBusinessResultVWK3ioZ5 LoadProspectAllocationDetail(ProspectAllocationSearchBusinessModel sParam, Authentication pAuthentication) {
            return base.Channel.LoadProspectAllocationDetail(sParam, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfProspectAllocationSearchBusinessResultVWK3ioZ5> LoadProspectAllocationDetailAsync(ProspectAllocationSearchBusinessModel sParam, Authentication pAuthentication) {
            return base.Channel.LoadProspectAllocationDetailAsync(sParam, pAuthentication);
        }
        
        public BusinessObjectOutOfProspectAllocationSaveResultBusinessModelVWK3ioZ5 SaveProspectAllocation(ProspectAllocationSaveBusinessModel sParam, Authentication pAuthentication) {
            return base.Channel.SaveProspectAllocation(sParam, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfProspectAllocationSaveResultBusinessModelVWK3ioZ5> SaveProspectAllocationAsync(ProspectAllocationSaveBusinessModel sParam, Authentication pAuthentication) {
            return base.Channel.SaveProspectAllocationAsync(sParam, pAuthentication);
        }
        
        public BusinessObjectOutOfProspectActionResultBusinessModelVWK3ioZ5 PerformProspectAllocationAction(ProspectActionParamBusinessModel sParam, Authentication pAuthentication) {
            return base.Channel.PerformProspectAllocationAction(sParam, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfProspectActionResultBusinessModelVWK3ioZ5> PerformProspectAllocationActionAsync(ProspectActionParamBusinessModel sParam, Authentication pAuthentication) {
            return base.Channel.PerformProspectAllocationActionAsync(sParam, pAuthentication);
        }
        
        public BusinessObjectOutOfReAllocateResultBusinessModelVWK3ioZ5 LoadReAllocateDetail(ReAllocateSearchParamsBusinessModel sParam, Authentication pAuthentication) {
            return base.Channel.LoadReAllocateDetail(sParam, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfReAllocateResultBusinessModelVWK3ioZ5> LoadReAllocateDetailAsync(ReAllocateSearchParamsBusinessModel sParam, Authentication pAuthentication) {
            return base.Channel.LoadReAllocateDetailAsync(sParam, pAuthentication);
        }
        
        public BusinessObjectOutOfProspectAllocationOptionResultBusinessModelVWK3ioZ5 LoadAllocationRefDataForProspectAllocation(ProspectAllocationOptionSearchBusinessModel sParam, Authentication pAuthentication) {
            return base.Channel.LoadAllocationRefDataForProspectAllocation(sParam, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfProspectAllocationOptionResultBusinessModelVWK3ioZ5> LoadAllocationRefDataForProspectAllocationAsync(ProspectAllocationOptionSearchBusinessModel sParam, Authentication pAuthentication) {
            return base.Channel.LoadAllocationRefDataForProspectAllocationAsync(sParam, pAuthentication);
        }
        
        public BusinessObjectOutOfProspectAllocationOptionChangeResultVWK3ioZ5 ProspectAllocationOptionChange(PAOptionChangeSearchBusinessModel sParam, Authentication pAuthentication) {
            return base.Channel.ProspectAllocationOptionChange(sParam, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfProspectAllocationOptionChangeResultVWK3ioZ5> ProspectAllocationOptionChangeAsync(PAOptionChangeSearchBusinessModel sParam, Authentication pAuthentication) {
            return base.Channel.ProspectAllocationOptionChangeAsync(sParam, pAuthentication);
        }
        
        public BusinessObjectOutOfLoyaltyGroupListSearchResultVWK3ioZ5 SearchLoyaltyGroupsForList(LoyaltyGroupBusinessSearchParams pSearchParams, Authentication pAuthentication) {
            return base.Channel.SearchLoyaltyGroupsForList(pSearchParams, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfLoyaltyGroupListSearchResultVWK3ioZ5> SearchLoyaltyGroupsForListAsync(LoyaltyGroupBusinessSearchParams pSearchParams, Authentication pAuthentication) {
            return base.Channel.SearchLoyaltyGroupsForListAsync(pSearchParams, pAuthentication);
        }
        
        public BusinessObjectOutOfLoyaltyGroupListSearchResultVWK3ioZ5 DeleteLoyaltyGroup(int LoyaltyGroupID, Authentication pAuthentication) {
            return base.Channel.DeleteLoyaltyGroup(LoyaltyGroupID, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfLoyaltyGroupListSearchResultVWK3ioZ5> DeleteLoyaltyGroupAsync(int LoyaltyGroupID, Authentication pAuthentication) {
            return base.Channel.DeleteLoyaltyGroupAsync(LoyaltyGroupID, pAuthentication);
        }
        
        public BusinessObjectOutOfLoyaltyGroupSaveResultVWK3ioZ5 SaveLoyaltyGroup(LoyaltyGroupSaveParams LoyaltyGroup, Authentication pAuthentication) {
            return base.Channel.SaveLoyaltyGroup(LoyaltyGroup, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfLoyaltyGroupSaveResultVWK3ioZ5> SaveLoyaltyGroupAsync(LoyaltyGroupSaveParams LoyaltyGroup, Authentication pAuthentication) {
            return base.Channel.SaveLoyaltyGroupAsync(LoyaltyGroup, pAuthentication);
        }
        
        public BusinessObjectOutOfLoyaltyGroupSaveParamsVWK3ioZ5 LoadLoyaltyGroup(int loyaltyGroupID, bool RefreshCustomerCount, Authentication pAuthentication) {
            return base.Channel.LoadLoyaltyGroup(loyaltyGroupID, RefreshCustomerCount, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfLoyaltyGroupSaveParamsVWK3ioZ5> LoadLoyaltyGroupAsync(int loyaltyGroupID, bool RefreshCustomerCount, Authentication pAuthentication) {
            return base.Channel.LoadLoyaltyGroupAsync(loyaltyGroupID, RefreshCustomerCount, pAuthentication);
        }
        
        public BusinessObjectOutOfboolean AddMarketingEmailtoCommunicationHistory(CustomerCommunicationHistory SaveParam, Authentication pAuthentication) {
            return base.Channel.AddMarketingEmailtoCommunicationHistory(SaveParam, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfboolean> AddMarketingEmailtoCommunicationHistoryAsync(CustomerCommunicationHistory SaveParam, Authentication pAuthentication) {
            return base.Channel.AddMarketingEmailtoCommunicationHistoryAsync(SaveParam, pAuthentication);
        }
        
        public BusinessObjectOutOfCampaignAnalysisResultBusinessModelVWK3ioZ5 CampaignAnalysisDetailGet(CampaignAnalysisSearchBusinessModel sParam, Authentication pAuthentication) {
            return base.Channel.CampaignAnalysisDetailGet(sParam, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfCampaignAnalysisResultBusinessModelVWK3ioZ5> CampaignAnalysisDetailGetAsync(CampaignAnalysisSearchBusinessModel sParam, Authentication pAuthentication) {
            return base.Channel.CampaignAnalysisDetailGetAsync(sParam, pAuthentication);
        }
        
        public BusinessObjectOutOfMarketingSetupResultListVWK3ioZ5 LoadCampaignSetupDetails(MarketingSetupSearchParams pSearchParams, Authentication pAuthentication) {
            return base.Channel.LoadCampaignSetupDetails(pSearchParams, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfMarketingSetupResultListVWK3ioZ5> LoadCampaignSetupDetailsAsync(MarketingSetupSearchParams pSearchParams, Authentication pAuthentication) {
            return base.Channel.LoadCampaignSetupDetailsAsync(pSearchParams, pAuthentication);
        }
        
        public BusinessObjectOutOfint SaveCampaignSetupDetail(MarketingSetupSaveParams marketingSetupList, Authentication pAuthentication) {
            return base.Channel.SaveCampaignSetupDetail(marketingSetupList, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfint> SaveCampaignSetupDetailAsync(MarketingSetupSaveParams marketingSetupList, Authentication pAuthentication) {
            return base.Channel.SaveCampaignSetupDetailAsync(marketingSetupList, pAuthentication);
        }
        
        public BusinessObjectOutOfCampaignAnalysisStatusBusinessModelVWK3ioZ5 CampaignAnalysisStatusGet(CampaignAnalysisSearchBusinessModel sParam, Authentication pAuthentication) {
            return base.Channel.CampaignAnalysisStatusGet(sParam, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfCampaignAnalysisStatusBusinessModelVWK3ioZ5> CampaignAnalysisStatusGetAsync(CampaignAnalysisSearchBusinessModel sParam, Authentication pAuthentication) {
            return base.Channel.CampaignAnalysisStatusGetAsync(sParam, pAuthentication);
        }
        
        public BusinessObjectOutOfint DeleteCampaignSetupDetail(MarketingSetupDeleteParams marketingSetupDetails, Authentication pAuthentication) {
            return base.Channel.DeleteCampaignSetupDetail(marketingSetupDetails, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfint> DeleteCampaignSetupDetailAsync(MarketingSetupDeleteParams marketingSetupDetails, Authentication pAuthentication) {
            return base.Channel.DeleteCampaignSetupDetailAsync(marketingSetupDetails, pAuthentication);
        }
        
        public BusinessObjectOutOfPromotionListSearchBusinessResultVWK3ioZ5 SearchPromotionList(PromotionSearchParamsBusinessModel sParam, Authentication pAuthentication) {
            return base.Channel.SearchPromotionList(sParam, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfPromotionListSearchBusinessResultVWK3ioZ5> SearchPromotionListAsync(PromotionSearchParamsBusinessModel sParam, Authentication pAuthentication) {
            return base.Channel.SearchPromotionListAsync(sParam, pAuthentication);
        }
        
        public BusinessObjectOutOfPromotionListActionBusinessResultVWK3ioZ5 PerformActionOnPromotionList(PromotionListActionParamsBusinessModel sParam, Authentication pAuthentication) {
            return base.Channel.PerformActionOnPromotionList(sParam, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfPromotionListActionBusinessResultVWK3ioZ5> PerformActionOnPromotionListAsync(PromotionListActionParamsBusinessModel sParam, Authentication pAuthentication) {
            return base.Channel.PerformActionOnPromotionListAsync(sParam, pAuthentication);
        }
        
        public BusinessObjectOutOfPromotionSaveResultBusinessModelVWK3ioZ5 SavePromotion(PromotionSaveParamsBusinessModel sParam, Authentication pAuthentication) {
            return base.Channel.SavePromotion(sParam, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfPromotionSaveResultBusinessModelVWK3ioZ5> SavePromotionAsync(PromotionSaveParamsBusinessModel sParam, Authentication pAuthentication) {
            return base.Channel.SavePromotionAsync(sParam, pAuthentication);
        }
        
        public BusinessObjectOutOfPromotionGetResultBusinessModelVWK3ioZ5 GetPromotionDetail(PromotionSearchBusinessModel sParam, Authentication pAuthentication) {
            return base.Channel.GetPromotionDetail(sParam, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfPromotionGetResultBusinessModelVWK3ioZ5> GetPromotionDetailAsync(PromotionSearchBusinessModel sParam, Authentication pAuthentication) {
            return base.Channel.GetPromotionDetailAsync(sParam, pAuthentication);
        }
        
        public BusinessObjectOutOfPromotionItemSearchResultBusinessModelVWK3ioZ5 SearchPromotionItems(PromotionItemSearchBusinessModel sParam, Authentication pAuthentication) {
            return base.Channel.SearchPromotionItems(sParam, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfPromotionItemSearchResultBusinessModelVWK3ioZ5> SearchPromotionItemsAsync(PromotionItemSearchBusinessModel sParam, Authentication pAuthentication) {
            return base.Channel.SearchPromotionItemsAsync(sParam, pAuthentication);
        }
        
        public BusinessObjectOutOfPromotionDetailResultBusinessModelVWK3ioZ5 GetPromotionItemDetail(PromotionItemDetailSearchBusinessModel sParam, Authentication pAuthentication) {
            return base.Channel.GetPromotionItemDetail(sParam, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfPromotionDetailResultBusinessModelVWK3ioZ5> GetPromotionItemDetailAsync(PromotionItemDetailSearchBusinessModel sParam, Authentication pAuthentication) {
            return base.Channel.GetPromotionItemDetailAsync(sParam, pAuthentication);
        }
        
        public BusinessObjectOutOfPromotionSetupActionResultVWK3ioZ5 PerformPromotionSetupAction(PromotionSetupActionParamBusinessModel sParam, Authentication pAuthentication) {
            return base.Channel.PerformPromotionSetupAction(sParam, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfPromotionSetupActionResultVWK3ioZ5> PerformPromotionSetupActionAsync(PromotionSetupActionParamBusinessModel sParam, Authentication pAuthentication) {
            return base.Channel.PerformPromotionSetupActionAsync(sParam, pAuthentication);
        }
        
        public BusinessObjectOutOfEmailTrackingSaveResultModelVWK3ioZ5 SaveCampaignTrackingDetails(EmailTrackingSaveModel sParam, string dealerCode) {
            return base.Channel.SaveCampaignTrackingDetails(sParam, dealerCode);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfEmailTrackingSaveResultModelVWK3ioZ5> SaveCampaignTrackingDetailsAsync(EmailTrackingSaveModel sParam, string dealerCode) {
            return base.Channel.SaveCampaignTrackingDetailsAsync(sParam, dealerCode);
        }
        
        public BusinessObjectOutOfEmailTrackingSearchResultVWK3ioZ5 GetCampaignEmailTrackingDetails(EmailTrackingDetailSearchParam sParam, string dealerCode) {
            return base.Channel.GetCampaignEmailTrackingDetails(sParam, dealerCode);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfEmailTrackingSearchResultVWK3ioZ5> GetCampaignEmailTrackingDetailsAsync(EmailTrackingDetailSearchParam sParam, string dealerCode) {
            return base.Channel.GetCampaignEmailTrackingDetailsAsync(sParam, dealerCode);
        }
        
        public BusinessObjectOutOfMarketingDashBoardModelVWK3ioZ5 MarketingGetDashBoard(MarketingDasBoardSearchParams sParam, Authentication pAuthentication) {
            return base.Channel.MarketingGetDashBoard(sParam, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfMarketingDashBoardModelVWK3ioZ5> MarketingGetDashBoardAsync(MarketingDasBoardSearchParams sParam, Authentication pAuthentication) {
            return base.Channel.MarketingGetDashBoardAsync(sParam, pAuthentication);
        }
        
        public BusinessObjectOutOfCampaignAuditVWK3ioZ5 CampaignAuditGet(CampaignAuditParm campaignAuditParams, Authentication pAuthentication) {
            return base.Channel.CampaignAuditGet(campaignAuditParams, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfCampaignAuditVWK3ioZ5> CampaignAuditGetAsync(CampaignAuditParm campaignAuditParams, Authentication pAuthentication) {
            return base.Channel.CampaignAuditGetAsync(campaignAuditParams, pAuthentication);
        }
        
        public BusinessObjectOutOfint UpdateCampaignBatchTime(CampaignEmailQueueUpdateParam campaignAuditParams, Authentication pAuthentication) {
            return base.Channel.UpdateCampaignBatchTime(campaignAuditParams, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfint> UpdateCampaignBatchTimeAsync(CampaignEmailQueueUpdateParam campaignAuditParams, Authentication pAuthentication) {
            return base.Channel.UpdateCampaignBatchTimeAsync(campaignAuditParams, pAuthentication);
        }
        
        public BusinessObjectOutOfEmailTrackingSaveResultModelVWK3ioZ5 SaveCampaignClickTrackingDetails(EmailTrackingSaveModel sParam, string dealerCode) {
            return base.Channel.SaveCampaignClickTrackingDetails(sParam, dealerCode);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfEmailTrackingSaveResultModelVWK3ioZ5> SaveCampaignClickTrackingDetailsAsync(EmailTrackingSaveModel sParam, string dealerCode) {
            return base.Channel.SaveCampaignClickTrackingDetailsAsync(sParam, dealerCode);
        }
        
        public BusinessObjectOutOfEmailTrackingCustomerResultVWK3ioZ5 GetEmailTrackingCustomerDetails(EmailTrackingCustomerSearchParam sParam, string dealerCode) {
            return base.Channel.GetEmailTrackingCustomerDetails(sParam, dealerCode);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfEmailTrackingCustomerResultVWK3ioZ5> GetEmailTrackingCustomerDetailsAsync(EmailTrackingCustomerSearchParam sParam, string dealerCode) {
            return base.Channel.GetEmailTrackingCustomerDetailsAsync(sParam, dealerCode);
        }
    }
}
