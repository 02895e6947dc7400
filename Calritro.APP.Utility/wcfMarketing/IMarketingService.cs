namespace Calritro.APP.Utility.wcfMarketing {
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ServiceModel.ServiceContractAttribute(ConfigurationName="wcfMarketing.IMarketingService")]
    public interface IMarketingService {
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/CallSave", ReplyAction="http://tempuri.org/IMarketingService/CallSaveResponse")]
        BusinessObjectOutOfCallVWK3ioZ5 CallSave(Call pCall, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/CallSave", ReplyAction="http://tempuri.org/IMarketingService/CallSaveResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfCallVWK3ioZ5> CallSaveAsync(Call pCall, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/GetCallDetailsforB2B", ReplyAction="http://tempuri.org/IMarketingService/GetCallDetailsforB2BResponse")]
        BusinessObjectOutOfCallVWK3ioZ5 GetCallDetailsforB2B(Call pCall, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/GetCallDetailsforB2B", ReplyAction="http://tempuri.org/IMarketingService/GetCallDetailsforB2BResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfCallVWK3ioZ5> GetCallDetailsforB2BAsync(Call pCall, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/GetCallResultList", ReplyAction="http://tempuri.org/IMarketingService/GetCallResultListResponse")]
        BusinessObjectOutOfCallResultVWK3ioZ5 GetCallResultList(int CallResultID, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/GetCallResultList", ReplyAction="http://tempuri.org/IMarketingService/GetCallResultListResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfCallResultVWK3ioZ5> GetCallResultListAsync(int CallResultID, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/GetCustomerAppointmentforB2b", ReplyAction="http://tempuri.org/IMarketingService/GetCustomerAppointmentforB2bResponse")]
        BusinessObjectOutOfApointmentB2bVWK3ioZ5 GetCustomerAppointmentforB2b(B2BCustomerSearchParam searchParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/GetCustomerAppointmentforB2b", ReplyAction="http://tempuri.org/IMarketingService/GetCustomerAppointmentforB2bResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfApointmentB2bVWK3ioZ5> GetCustomerAppointmentforB2bAsync(B2BCustomerSearchParam searchParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/CustomerApointmentInsert", ReplyAction="http://tempuri.org/IMarketingService/CustomerApointmentInsertResponse")]
        BusinessObjectOutOfApointSaveResultVWK3ioZ5 CustomerApointmentInsert(ApointSaveParams saveParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/CustomerApointmentInsert", ReplyAction="http://tempuri.org/IMarketingService/CustomerApointmentInsertResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfApointSaveResultVWK3ioZ5> CustomerApointmentInsertAsync(ApointSaveParams saveParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/AppointmentForCalendarGet", ReplyAction="http://tempuri.org/IMarketingService/AppointmentForCalendarGetResponse")]
        BusinessObjectOutOfApointmentB2bVWK3ioZ5 AppointmentForCalendarGet(ApointSearchParams searchParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/AppointmentForCalendarGet", ReplyAction="http://tempuri.org/IMarketingService/AppointmentForCalendarGetResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfApointmentB2bVWK3ioZ5> AppointmentForCalendarGetAsync(ApointSearchParams searchParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/AppointmentGet", ReplyAction="http://tempuri.org/IMarketingService/AppointmentGetResponse")]
        BusinessObjectOutOfApointSaveParamsVWK3ioZ5 AppointmentGet(ApointSearchParams searchParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/AppointmentGet", ReplyAction="http://tempuri.org/IMarketingService/AppointmentGetResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfApointSaveParamsVWK3ioZ5> AppointmentGetAsync(ApointSearchParams searchParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/AppointmentStatusGet", ReplyAction="http://tempuri.org/IMarketingService/AppointmentStatusGetResponse")]
        BusinessObjectOutOfApointStatusVWK3ioZ5 AppointmentStatusGet(Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/AppointmentStatusGet", ReplyAction="http://tempuri.org/IMarketingService/AppointmentStatusGetResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfApointStatusVWK3ioZ5> AppointmentStatusGetAsync(Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/AppointmentStatusEdit", ReplyAction="http://tempuri.org/IMarketingService/AppointmentStatusEditResponse")]
        BusinessObjectOutOfboolean AppointmentStatusEdit(ApointStatus[] searchParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/AppointmentStatusEdit", ReplyAction="http://tempuri.org/IMarketingService/AppointmentStatusEditResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfboolean> AppointmentStatusEditAsync(ApointStatus[] searchParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/CallResultGet", ReplyAction="http://tempuri.org/IMarketingService/CallResultGetResponse")]
        BusinessObjectOutOfCallResultVWK3ioZ5 CallResultGet(Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/CallResultGet", ReplyAction="http://tempuri.org/IMarketingService/CallResultGetResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfCallResultVWK3ioZ5> CallResultGetAsync(Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/CallResultEdit", ReplyAction="http://tempuri.org/IMarketingService/CallResultEditResponse")]
        BusinessObjectOutOfboolean CallResultEdit(CallResult[] searchParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/CallResultEdit", ReplyAction="http://tempuri.org/IMarketingService/CallResultEditResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfboolean> CallResultEditAsync(CallResult[] searchParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/CallGet", ReplyAction="http://tempuri.org/IMarketingService/CallGetResponse")]
        BusinessObjectOutOfCallVWK3ioZ5 CallGet(Call searchParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/CallGet", ReplyAction="http://tempuri.org/IMarketingService/CallGetResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfCallVWK3ioZ5> CallGetAsync(Call searchParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/CommunicationHistoryForAppointmentInsert", ReplyAction="http://tempuri.org/IMarketingService/CommunicationHistoryForAppointmentInsertR" +
            "esponse")]
        BusinessObjectOutOfboolean CommunicationHistoryForAppointmentInsert(ApointSaveParams searchParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/CommunicationHistoryForAppointmentInsert", ReplyAction="http://tempuri.org/IMarketingService/CommunicationHistoryForAppointmentInsertR" +
            "esponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfboolean> CommunicationHistoryForAppointmentInsertAsync(ApointSaveParams searchParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/ApointmentEmailDataInsert", ReplyAction="http://tempuri.org/IMarketingService/ApointmentEmailDataInsertResponse")]
        BusinessObjectOutOfboolean ApointmentEmailDataInsert(ApointSaveParams searchParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/ApointmentEmailDataInsert", ReplyAction="http://tempuri.org/IMarketingService/ApointmentEmailDataInsertResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfboolean> ApointmentEmailDataInsertAsync(ApointSaveParams searchParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/EmployeesGet", ReplyAction="http://tempuri.org/IMarketingService/EmployeesGetResponse")]
        BusinessObjectOutOfEmployeeDataVWK3ioZ5 EmployeesGet(Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/EmployeesGet", ReplyAction="http://tempuri.org/IMarketingService/EmployeesGetResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfEmployeeDataVWK3ioZ5> EmployeesGetAsync(Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/CustomerEmailGet", ReplyAction="http://tempuri.org/IMarketingService/CustomerEmailGetResponse")]
        BusinessObjectOutOfEmailLstVWK3ioZ5 CustomerEmailGet(EmailLst FilterParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/CustomerEmailGet", ReplyAction="http://tempuri.org/IMarketingService/CustomerEmailGetResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfEmailLstVWK3ioZ5> CustomerEmailGetAsync(EmailLst FilterParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/EmailtoCommunicationHistoryAdd", ReplyAction="http://tempuri.org/IMarketingService/EmailtoCommunicationHistoryAddResponse")]
        BusinessObjectOutOfboolean EmailtoCommunicationHistoryAdd(CustomerCommunicationHistory[] SaveParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/EmailtoCommunicationHistoryAdd", ReplyAction="http://tempuri.org/IMarketingService/EmailtoCommunicationHistoryAddResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfboolean> EmailtoCommunicationHistoryAddAsync(CustomerCommunicationHistory[] SaveParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/AppointmentsGet", ReplyAction="http://tempuri.org/IMarketingService/AppointmentsGetResponse")]
        BusinessObjectOutOfAppointmentEmailDataVWK3ioZ5 AppointmentsGet(Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/AppointmentsGet", ReplyAction="http://tempuri.org/IMarketingService/AppointmentsGetResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfAppointmentEmailDataVWK3ioZ5> AppointmentsGetAsync(Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/EmailStatusUpdate", ReplyAction="http://tempuri.org/IMarketingService/EmailStatusUpdateResponse")]
        BusinessObjectOutOfboolean EmailStatusUpdate(AppointmentEmailData[] SaveParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/EmailStatusUpdate", ReplyAction="http://tempuri.org/IMarketingService/EmailStatusUpdateResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfboolean> EmailStatusUpdateAsync(AppointmentEmailData[] SaveParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/EmployeeFetchedDateUpdate", ReplyAction="http://tempuri.org/IMarketingService/EmployeeFetchedDateUpdateResponse")]
        BusinessObjectOutOfboolean EmployeeFetchedDateUpdate(EmployeeData[] SaveParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/EmployeeFetchedDateUpdate", ReplyAction="http://tempuri.org/IMarketingService/EmployeeFetchedDateUpdateResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfboolean> EmployeeFetchedDateUpdateAsync(EmployeeData[] SaveParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/EmployeeLastNotificationsGet", ReplyAction="http://tempuri.org/IMarketingService/EmployeeLastNotificationsGetResponse")]
        BusinessObjectOutOfEmployeeNotificationVWK3ioZ5 EmployeeLastNotificationsGet(NotificationSearchParam searchParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/EmployeeLastNotificationsGet", ReplyAction="http://tempuri.org/IMarketingService/EmployeeLastNotificationsGetResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfEmployeeNotificationVWK3ioZ5> EmployeeLastNotificationsGetAsync(NotificationSearchParam searchParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/LatestNotificationsForEmployeesGet", ReplyAction="http://tempuri.org/IMarketingService/LatestNotificationsForEmployeesGetResponse")]
        BusinessObjectOutOfEmployeeNotificationVWK3ioZ5 LatestNotificationsForEmployeesGet(Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/LatestNotificationsForEmployeesGet", ReplyAction="http://tempuri.org/IMarketingService/LatestNotificationsForEmployeesGetResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfEmployeeNotificationVWK3ioZ5> LatestNotificationsForEmployeesGetAsync(Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/SummeryDetailsGet", ReplyAction="http://tempuri.org/IMarketingService/SummeryDetailsGetResponse")]
        BusinessObjectOutOfDashBoardSummeryComplexModelVWK3ioZ5 SummeryDetailsGet(DashBoardSummerySearchParams searchParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/SummeryDetailsGet", ReplyAction="http://tempuri.org/IMarketingService/SummeryDetailsGetResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfDashBoardSummeryComplexModelVWK3ioZ5> SummeryDetailsGetAsync(DashBoardSummerySearchParams searchParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/CustomerCommunicationHistoryRecoredGet", ReplyAction="http://tempuri.org/IMarketingService/CustomerCommunicationHistoryRecoredGetResponse")]
        BusinessObjectOutOfCustomerCommunicationHistoryVWK3ioZ5 CustomerCommunicationHistoryRecoredGet(CustomerCommunicationHistory searchParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/CustomerCommunicationHistoryRecoredGet", ReplyAction="http://tempuri.org/IMarketingService/CustomerCommunicationHistoryRecoredGetResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfCustomerCommunicationHistoryVWK3ioZ5> CustomerCommunicationHistoryRecoredGetAsync(CustomerCommunicationHistory searchParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/CustomerCommunicationAttachmentDetailGet", ReplyAction="http://tempuri.org/IMarketingService/CustomerCommunicationAttachmentDetailGetResponse" +
            "")]
        BusinessObjectOutOfCustomerCommunicationHistoryAttachmentS1uKbDS_S CustomerCommunicationAttachmentDetailGet(CustomerCommunicationHistoryAttachment searchParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/CustomerCommunicationAttachmentDetailGet", ReplyAction="http://tempuri.org/IMarketingService/CustomerCommunicationAttachmentDetailGetResponse" +
            "")]
        System.Threading.Tasks.Task<BusinessObjectOutOfCustomerCommunicationHistoryAttachmentS1uKbDS_S> CustomerCommunicationAttachmentDetailGetAsync(CustomerCommunicationHistoryAttachment searchParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/CloseOpportunity", ReplyAction="http://tempuri.org/IMarketingService/CloseOpportunityResponse")]
        BusinessObjectOutOfboolean CloseOpportunity(OpportunityActions searchParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/CloseOpportunity", ReplyAction="http://tempuri.org/IMarketingService/CloseOpportunityResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfboolean> CloseOpportunityAsync(OpportunityActions searchParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/TimelineLatestNotificationsGet", ReplyAction="http://tempuri.org/IMarketingService/TimelineLatestNotificationsGetResponse")]
        BusinessObjectOutOfEmployeeNotificationVWK3ioZ5 TimelineLatestNotificationsGet(Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/TimelineLatestNotificationsGet", ReplyAction="http://tempuri.org/IMarketingService/TimelineLatestNotificationsGetResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfEmployeeNotificationVWK3ioZ5> TimelineLatestNotificationsGetAsync(Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/SaveCampaignConfiguration", ReplyAction="http://tempuri.org/IMarketingService/SaveCampaignConfigurationResponse")]
        BusinessObjectOutOfint SaveCampaignConfiguration(CampaignTemplateConfigSaveParams lst, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/SaveCampaignConfiguration", ReplyAction="http://tempuri.org/IMarketingService/SaveCampaignConfigurationResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfint> SaveCampaignConfigurationAsync(CampaignTemplateConfigSaveParams lst, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/SearchCampaignConfiguration", ReplyAction="http://tempuri.org/IMarketingService/SearchCampaignConfigurationResponse")]
        BusinessObjectOutOfCampaignTemplateConfigurationsVWK3ioZ5 SearchCampaignConfiguration(CampaignConfigurationSearchParams pSearchParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/SearchCampaignConfiguration", ReplyAction="http://tempuri.org/IMarketingService/SearchCampaignConfigurationResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfCampaignTemplateConfigurationsVWK3ioZ5> SearchCampaignConfigurationAsync(CampaignConfigurationSearchParams pSearchParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/LoadCampaignConfigurationTemplate", ReplyAction="http://tempuri.org/IMarketingService/LoadCampaignConfigurationTemplateResponse")]
        BusinessObjectOutOfCampaignConfigurationTemplateVWK3ioZ5 LoadCampaignConfigurationTemplate(CampaignConfigurationTemplateParams CampaignTemplateDetails, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/LoadCampaignConfigurationTemplate", ReplyAction="http://tempuri.org/IMarketingService/LoadCampaignConfigurationTemplateResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfCampaignConfigurationTemplateVWK3ioZ5> LoadCampaignConfigurationTemplateAsync(CampaignConfigurationTemplateParams CampaignTemplateDetails, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/PerformCampaignConfigurationAction", ReplyAction="http://tempuri.org/IMarketingService/PerformCampaignConfigurationActionResponse")]
        BusinessObjectOutOfint PerformCampaignConfigurationAction(ConfigurationActionParams ConfigurationActionDetails, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/PerformCampaignConfigurationAction", ReplyAction="http://tempuri.org/IMarketingService/PerformCampaignConfigurationActionResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfint> PerformCampaignConfigurationActionAsync(ConfigurationActionParams ConfigurationActionDetails, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/SearchCampaignForMarketing", ReplyAction="http://tempuri.org/IMarketingService/SearchCampaignForMarketingResponse")]
        BusinessObjectOutOfCamaignListSearchResultVWK3ioZ5 SearchCampaignForMarketing(CampaignSearchParams pSearchParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/SearchCampaignForMarketing", ReplyAction="http://tempuri.org/IMarketingService/SearchCampaignForMarketingResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfCamaignListSearchResultVWK3ioZ5> SearchCampaignForMarketingAsync(CampaignSearchParams pSearchParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/PerformActionOnCampaign", ReplyAction="http://tempuri.org/IMarketingService/PerformActionOnCampaignResponse")]
        BusinessObjectOutOfCampaignActionResultVWK3ioZ5 PerformActionOnCampaign(CampaignActionParams actionParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/PerformActionOnCampaign", ReplyAction="http://tempuri.org/IMarketingService/PerformActionOnCampaignResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfCampaignActionResultVWK3ioZ5> PerformActionOnCampaignAsync(CampaignActionParams actionParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/LoadCampaignDetailForMarketing", ReplyAction="http://tempuri.org/IMarketingService/LoadCampaignDetailForMarketingResponse")]
        BusinessObjectOutOfCampaignPanelResultBusinessModelVWK3ioZ5 LoadCampaignDetailForMarketing(CampaignPanelSearchParam pSearchParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/LoadCampaignDetailForMarketing", ReplyAction="http://tempuri.org/IMarketingService/LoadCampaignDetailForMarketingResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfCampaignPanelResultBusinessModelVWK3ioZ5> LoadCampaignDetailForMarketingAsync(CampaignPanelSearchParam pSearchParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/SaveCampaignForMarketing", ReplyAction="http://tempuri.org/IMarketingService/SaveCampaignForMarketingResponse")]
        BusinessObjectOutOfCampaignSaveResultVWK3ioZ5 SaveCampaignForMarketing(CampaignBusinessModel pSearchParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/SaveCampaignForMarketing", ReplyAction="http://tempuri.org/IMarketingService/SaveCampaignForMarketingResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfCampaignSaveResultVWK3ioZ5> SaveCampaignForMarketingAsync(CampaignBusinessModel pSearchParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/CompleteQueueMarketingCampaign", ReplyAction="http://tempuri.org/IMarketingService/CompleteQueueMarketingCampaignResponse")]
        void CompleteQueueMarketingCampaign(QueueCampaignActionParam pSaveParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/CompleteQueueMarketingCampaign", ReplyAction="http://tempuri.org/IMarketingService/CompleteQueueMarketingCampaignResponse")]
        System.Threading.Tasks.Task CompleteQueueMarketingCampaignAsync(QueueCampaignActionParam pSaveParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/SearchQueryForMarketing", ReplyAction="http://tempuri.org/IMarketingService/SearchQueryForMarketingResponse")]
        BusinessObjectOutOfQueryListSearchResultVWK3ioZ5 SearchQueryForMarketing(QueryBusinessSearchParams pSearchParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/SearchQueryForMarketing", ReplyAction="http://tempuri.org/IMarketingService/SearchQueryForMarketingResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfQueryListSearchResultVWK3ioZ5> SearchQueryForMarketingAsync(QueryBusinessSearchParams pSearchParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/PerformActionOnQuery", ReplyAction="http://tempuri.org/IMarketingService/PerformActionOnQueryResponse")]
        BusinessObjectOutOfQueryActionResultVWK3ioZ5 PerformActionOnQuery(QueryActionParams actionParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/PerformActionOnQuery", ReplyAction="http://tempuri.org/IMarketingService/PerformActionOnQueryResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfQueryActionResultVWK3ioZ5> PerformActionOnQueryAsync(QueryActionParams actionParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/SaveMarketingQuery", ReplyAction="http://tempuri.org/IMarketingService/SaveMarketingQueryResponse")]
        BusinessObjectOutOfQuerySaveResultVWK3ioZ5 SaveMarketingQuery(QuerySaveBusinessModel sParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/SaveMarketingQuery", ReplyAction="http://tempuri.org/IMarketingService/SaveMarketingQueryResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfQuerySaveResultVWK3ioZ5> SaveMarketingQueryAsync(QuerySaveBusinessModel sParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/EditMarketingQuery", ReplyAction="http://tempuri.org/IMarketingService/EditMarketingQueryResponse")]
        BusinessObjectOutOfEditQueryResultBuisnessModelVWK3ioZ5 EditMarketingQuery(EditQuerySearchBusinessModel sParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/EditMarketingQuery", ReplyAction="http://tempuri.org/IMarketingService/EditMarketingQueryResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfEditQueryResultBuisnessModelVWK3ioZ5> EditMarketingQueryAsync(EditQuerySearchBusinessModel sParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/QueryBuilderHeaderDataGet", ReplyAction="http://tempuri.org/IMarketingService/QueryBuilderHeaderDataGetResponse")]
        BusinessObjectOutOfArrayOfOutputHeadersS1uKbDS_S QueryBuilderHeaderDataGet(Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/QueryBuilderHeaderDataGet", ReplyAction="http://tempuri.org/IMarketingService/QueryBuilderHeaderDataGetResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfArrayOfOutputHeadersS1uKbDS_S> QueryBuilderHeaderDataGetAsync(Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/LoadQueryBuilderDetailResult", ReplyAction="http://tempuri.org/IMarketingService/LoadQueryBuilderDetailResultResponse")]
        BusinessObjectOutOfQueryExecuteDetailResultVWK3ioZ5 LoadQueryBuilderDetailResult(QueryResultSearchBusinessModel sParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/LoadQueryBuilderDetailResult", ReplyAction="http://tempuri.org/IMarketingService/LoadQueryBuilderDetailResultResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfQueryExecuteDetailResultVWK3ioZ5> LoadQueryBuilderDetailResultAsync(QueryResultSearchBusinessModel sParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/SynchronizeCampaignQuery", ReplyAction="http://tempuri.org/IMarketingService/SynchronizeCampaignQueryResponse")]
        BusinessObjectOutOfQuerySynchronizeResultBusinessModelVWK3ioZ5 SynchronizeCampaignQuery(QuerySynchronizeBusinessModel sParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/SynchronizeCampaignQuery", ReplyAction="http://tempuri.org/IMarketingService/SynchronizeCampaignQueryResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfQuerySynchronizeResultBusinessModelVWK3ioZ5> SynchronizeCampaignQueryAsync(QuerySynchronizeBusinessModel sParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/LoadProspectAllocationDetail", ReplyAction="http://tempuri.org/IMarketingService/LoadProspectAllocationDetailResponse")]
        BusinessObjectOutOfProspectAllocationSearchBusinessResultVWK3ioZ5 LoadProspectAllocationDetail(ProspectAllocationSearchBusinessModel sParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/LoadProspectAllocationDetail", ReplyAction="http://tempuri.org/IMarketingService/LoadProspectAllocationDetailResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfProspectAllocationSearchBusinessResultVWK3ioZ5> LoadProspectAllocationDetailAsync(ProspectAllocationSearchBusinessModel sParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/SaveProspectAllocation", ReplyAction="http://tempuri.org/IMarketingService/SaveProspectAllocationResponse")]
        BusinessObjectOutOfProspectAllocationSaveResultBusinessModelVWK3ioZ5 SaveProspectAllocation(ProspectAllocationSaveBusinessModel sParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/SaveProspectAllocation", ReplyAction="http://tempuri.org/IMarketingService/SaveProspectAllocationResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfProspectAllocationSaveResultBusinessModelVWK3ioZ5> SaveProspectAllocationAsync(ProspectAllocationSaveBusinessModel sParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/PerformProspectAllocationAction", ReplyAction="http://tempuri.org/IMarketingService/PerformProspectAllocationActionResponse")]
        BusinessObjectOutOfProspectActionResultBusinessModelVWK3ioZ5 PerformProspectAllocationAction(ProspectActionParamBusinessModel sParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/PerformProspectAllocationAction", ReplyAction="http://tempuri.org/IMarketingService/PerformProspectAllocationActionResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfProspectActionResultBusinessModelVWK3ioZ5> PerformProspectAllocationActionAsync(ProspectActionParamBusinessModel sParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/LoadReAllocateDetail", ReplyAction="http://tempuri.org/IMarketingService/LoadReAllocateDetailResponse")]
        BusinessObjectOutOfReAllocateResultBusinessModelVWK3ioZ5 LoadReAllocateDetail(ReAllocateSearchParamsBusinessModel sParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/LoadReAllocateDetail", ReplyAction="http://tempuri.org/IMarketingService/LoadReAllocateDetailResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfReAllocateResultBusinessModelVWK3ioZ5> LoadReAllocateDetailAsync(ReAllocateSearchParamsBusinessModel sParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/LoadAllocationRefDataForProspectAllocation", ReplyAction="http://tempuri.org/IMarketingService/LoadAllocationRefDataForProspectAllocationResponse" +
            "")]
        BusinessObjectOutOfProspectAllocationOptionResultBusinessModelVWK3ioZ5 LoadAllocationRefDataForProspectAllocation(ProspectAllocationOptionSearchBusinessModel sParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/LoadAllocationRefDataForProspectAllocation", ReplyAction="http://tempuri.org/IMarketingService/LoadAllocationRefDataForProspectAllocationResponse" +
            "")]
        System.Threading.Tasks.Task<BusinessObjectOutOfProspectAllocationOptionResultBusinessModelVWK3ioZ5> LoadAllocationRefDataForProspectAllocationAsync(ProspectAllocationOptionSearchBusinessModel sParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/ProspectAllocationOptionChange", ReplyAction="http://tempuri.org/IMarketingService/ProspectAllocationOptionChangeResponse")]
        BusinessObjectOutOfProspectAllocationOptionChangeResultVWK3ioZ5 ProspectAllocationOptionChange(PAOptionChangeSearchBusinessModel sParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/ProspectAllocationOptionChange", ReplyAction="http://tempuri.org/IMarketingService/ProspectAllocationOptionChangeResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfProspectAllocationOptionChangeResultVWK3ioZ5> ProspectAllocationOptionChangeAsync(PAOptionChangeSearchBusinessModel sParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/SearchLoyaltyGroupsForList", ReplyAction="http://tempuri.org/IMarketingService/SearchLoyaltyGroupsForListResponse")]
        BusinessObjectOutOfLoyaltyGroupListSearchResultVWK3ioZ5 SearchLoyaltyGroupsForList(LoyaltyGroupBusinessSearchParams pSearchParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/SearchLoyaltyGroupsForList", ReplyAction="http://tempuri.org/IMarketingService/SearchLoyaltyGroupsForListResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfLoyaltyGroupListSearchResultVWK3ioZ5> SearchLoyaltyGroupsForListAsync(LoyaltyGroupBusinessSearchParams pSearchParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/DeleteLoyaltyGroup", ReplyAction="http://tempuri.org/IMarketingService/DeleteLoyaltyGroupResponse")]
        BusinessObjectOutOfLoyaltyGroupListSearchResultVWK3ioZ5 DeleteLoyaltyGroup(int LoyaltyGroupID, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/DeleteLoyaltyGroup", ReplyAction="http://tempuri.org/IMarketingService/DeleteLoyaltyGroupResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfLoyaltyGroupListSearchResultVWK3ioZ5> DeleteLoyaltyGroupAsync(int LoyaltyGroupID, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/SaveLoyaltyGroup", ReplyAction="http://tempuri.org/IMarketingService/SaveLoyaltyGroupResponse")]
        BusinessObjectOutOfLoyaltyGroupSaveResultVWK3ioZ5 SaveLoyaltyGroup(LoyaltyGroupSaveParams LoyaltyGroup, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/SaveLoyaltyGroup", ReplyAction="http://tempuri.org/IMarketingService/SaveLoyaltyGroupResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfLoyaltyGroupSaveResultVWK3ioZ5> SaveLoyaltyGroupAsync(LoyaltyGroupSaveParams LoyaltyGroup, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/LoadLoyaltyGroup", ReplyAction="http://tempuri.org/IMarketingService/LoadLoyaltyGroupResponse")]
        BusinessObjectOutOfLoyaltyGroupSaveParamsVWK3ioZ5 LoadLoyaltyGroup(int loyaltyGroupID, bool RefreshCustomerCount, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/LoadLoyaltyGroup", ReplyAction="http://tempuri.org/IMarketingService/LoadLoyaltyGroupResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfLoyaltyGroupSaveParamsVWK3ioZ5> LoadLoyaltyGroupAsync(int loyaltyGroupID, bool RefreshCustomerCount, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/AddMarketingEmailtoCommunicationHistory", ReplyAction="http://tempuri.org/IMarketingService/AddMarketingEmailtoCommunicationHistoryRespon" +
            "se")]
        BusinessObjectOutOfboolean AddMarketingEmailtoCommunicationHistory(CustomerCommunicationHistory SaveParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/AddMarketingEmailtoCommunicationHistory", ReplyAction="http://tempuri.org/IMarketingService/AddMarketingEmailtoCommunicationHistoryRespon" +
            "se")]
        System.Threading.Tasks.Task<BusinessObjectOutOfboolean> AddMarketingEmailtoCommunicationHistoryAsync(CustomerCommunicationHistory SaveParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/CampaignAnalysisDetailGet", ReplyAction="http://tempuri.org/IMarketingService/CampaignAnalysisDetailGetResponse")]
        BusinessObjectOutOfCampaignAnalysisResultBusinessModelVWK3ioZ5 CampaignAnalysisDetailGet(CampaignAnalysisSearchBusinessModel sParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/CampaignAnalysisDetailGet", ReplyAction="http://tempuri.org/IMarketingService/CampaignAnalysisDetailGetResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfCampaignAnalysisResultBusinessModelVWK3ioZ5> CampaignAnalysisDetailGetAsync(CampaignAnalysisSearchBusinessModel sParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/LoadCampaignSetupDetails", ReplyAction="http://tempuri.org/IMarketingService/LoadCampaignSetupDetailsResponse")]
        BusinessObjectOutOfMarketingSetupResultListVWK3ioZ5 LoadCampaignSetupDetails(MarketingSetupSearchParams pSearchParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/LoadCampaignSetupDetails", ReplyAction="http://tempuri.org/IMarketingService/LoadCampaignSetupDetailsResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfMarketingSetupResultListVWK3ioZ5> LoadCampaignSetupDetailsAsync(MarketingSetupSearchParams pSearchParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/SaveCampaignSetupDetail", ReplyAction="http://tempuri.org/IMarketingService/SaveCampaignSetupDetailResponse")]
        BusinessObjectOutOfint SaveCampaignSetupDetail(MarketingSetupSaveParams marketingSetupList, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/SaveCampaignSetupDetail", ReplyAction="http://tempuri.org/IMarketingService/SaveCampaignSetupDetailResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfint> SaveCampaignSetupDetailAsync(MarketingSetupSaveParams marketingSetupList, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/CampaignAnalysisStatusGet", ReplyAction="http://tempuri.org/IMarketingService/CampaignAnalysisStatusGetResponse")]
        BusinessObjectOutOfCampaignAnalysisStatusBusinessModelVWK3ioZ5 CampaignAnalysisStatusGet(CampaignAnalysisSearchBusinessModel sParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/CampaignAnalysisStatusGet", ReplyAction="http://tempuri.org/IMarketingService/CampaignAnalysisStatusGetResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfCampaignAnalysisStatusBusinessModelVWK3ioZ5> CampaignAnalysisStatusGetAsync(CampaignAnalysisSearchBusinessModel sParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/DeleteCampaignSetupDetail", ReplyAction="http://tempuri.org/IMarketingService/DeleteCampaignSetupDetailResponse")]
        BusinessObjectOutOfint DeleteCampaignSetupDetail(MarketingSetupDeleteParams marketingSetupDetails, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/DeleteCampaignSetupDetail", ReplyAction="http://tempuri.org/IMarketingService/DeleteCampaignSetupDetailResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfint> DeleteCampaignSetupDetailAsync(MarketingSetupDeleteParams marketingSetupDetails, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/SearchPromotionList", ReplyAction="http://tempuri.org/IMarketingService/SearchPromotionListResponse")]
        BusinessObjectOutOfPromotionListSearchBusinessResultVWK3ioZ5 SearchPromotionList(PromotionSearchParamsBusinessModel sParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/SearchPromotionList", ReplyAction="http://tempuri.org/IMarketingService/SearchPromotionListResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfPromotionListSearchBusinessResultVWK3ioZ5> SearchPromotionListAsync(PromotionSearchParamsBusinessModel sParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/PerformActionOnPromotionList", ReplyAction="http://tempuri.org/IMarketingService/PerformActionOnPromotionListResponse")]
        BusinessObjectOutOfPromotionListActionBusinessResultVWK3ioZ5 PerformActionOnPromotionList(PromotionListActionParamsBusinessModel sParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/PerformActionOnPromotionList", ReplyAction="http://tempuri.org/IMarketingService/PerformActionOnPromotionListResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfPromotionListActionBusinessResultVWK3ioZ5> PerformActionOnPromotionListAsync(PromotionListActionParamsBusinessModel sParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/SavePromotion", ReplyAction="http://tempuri.org/IMarketingService/SavePromotionResponse")]
        BusinessObjectOutOfPromotionSaveResultBusinessModelVWK3ioZ5 SavePromotion(PromotionSaveParamsBusinessModel sParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/SavePromotion", ReplyAction="http://tempuri.org/IMarketingService/SavePromotionResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfPromotionSaveResultBusinessModelVWK3ioZ5> SavePromotionAsync(PromotionSaveParamsBusinessModel sParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/GetPromotionDetail", ReplyAction="http://tempuri.org/IMarketingService/GetPromotionDetailResponse")]
        BusinessObjectOutOfPromotionGetResultBusinessModelVWK3ioZ5 GetPromotionDetail(PromotionSearchBusinessModel sParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/GetPromotionDetail", ReplyAction="http://tempuri.org/IMarketingService/GetPromotionDetailResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfPromotionGetResultBusinessModelVWK3ioZ5> GetPromotionDetailAsync(PromotionSearchBusinessModel sParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/SearchPromotionItems", ReplyAction="http://tempuri.org/IMarketingService/SearchPromotionItemsResponse")]
        BusinessObjectOutOfPromotionItemSearchResultBusinessModelVWK3ioZ5 SearchPromotionItems(PromotionItemSearchBusinessModel sParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/SearchPromotionItems", ReplyAction="http://tempuri.org/IMarketingService/SearchPromotionItemsResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfPromotionItemSearchResultBusinessModelVWK3ioZ5> SearchPromotionItemsAsync(PromotionItemSearchBusinessModel sParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/GetPromotionItemDetail", ReplyAction="http://tempuri.org/IMarketingService/GetPromotionItemDetailResponse")]
        BusinessObjectOutOfPromotionDetailResultBusinessModelVWK3ioZ5 GetPromotionItemDetail(PromotionItemDetailSearchBusinessModel sParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/GetPromotionItemDetail", ReplyAction="http://tempuri.org/IMarketingService/GetPromotionItemDetailResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfPromotionDetailResultBusinessModelVWK3ioZ5> GetPromotionItemDetailAsync(PromotionItemDetailSearchBusinessModel sParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/PerformPromotionSetupAction", ReplyAction="http://tempuri.org/IMarketingService/PerformPromotionSetupActionResponse")]
        BusinessObjectOutOfPromotionSetupActionResultVWK3ioZ5 PerformPromotionSetupAction(PromotionSetupActionParamBusinessModel sParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/PerformPromotionSetupAction", ReplyAction="http://tempuri.org/IMarketingService/PerformPromotionSetupActionResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfPromotionSetupActionResultVWK3ioZ5> PerformPromotionSetupActionAsync(PromotionSetupActionParamBusinessModel sParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/SaveCampaignTrackingDetails", ReplyAction="http://tempuri.org/IMarketingService/SaveCampaignTrackingDetailsResponse")]
        BusinessObjectOutOfEmailTrackingSaveResultModelVWK3ioZ5 SaveCampaignTrackingDetails(EmailTrackingSaveModel sParam, string dealerCode);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/SaveCampaignTrackingDetails", ReplyAction="http://tempuri.org/IMarketingService/SaveCampaignTrackingDetailsResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfEmailTrackingSaveResultModelVWK3ioZ5> SaveCampaignTrackingDetailsAsync(EmailTrackingSaveModel sParam, string dealerCode);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/GetCampaignEmailTrackingDetails", ReplyAction="http://tempuri.org/IMarketingService/GetCampaignEmailTrackingDetailsResponse")]
        BusinessObjectOutOfEmailTrackingSearchResultVWK3ioZ5 GetCampaignEmailTrackingDetails(EmailTrackingDetailSearchParam sParam, string dealerCode);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/GetCampaignEmailTrackingDetails", ReplyAction="http://tempuri.org/IMarketingService/GetCampaignEmailTrackingDetailsResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfEmailTrackingSearchResultVWK3ioZ5> GetCampaignEmailTrackingDetailsAsync(EmailTrackingDetailSearchParam sParam, string dealerCode);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/MarketingGetDashBoard", ReplyAction="http://tempuri.org/IMarketingService/MarketingGetDashBoardResponse")]
        BusinessObjectOutOfMarketingDashBoardModelVWK3ioZ5 MarketingGetDashBoard(MarketingDasBoardSearchParams sParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/MarketingGetDashBoard", ReplyAction="http://tempuri.org/IMarketingService/MarketingGetDashBoardResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfMarketingDashBoardModelVWK3ioZ5> MarketingGetDashBoardAsync(MarketingDasBoardSearchParams sParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/CampaignAuditGet", ReplyAction="http://tempuri.org/IMarketingService/CampaignAuditGetResponse")]
        BusinessObjectOutOfCampaignAuditVWK3ioZ5 CampaignAuditGet(CampaignAuditParm campaignAuditParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/CampaignAuditGet", ReplyAction="http://tempuri.org/IMarketingService/CampaignAuditGetResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfCampaignAuditVWK3ioZ5> CampaignAuditGetAsync(CampaignAuditParm campaignAuditParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/UpdateCampaignBatchTime", ReplyAction="http://tempuri.org/IMarketingService/UpdateCampaignBatchTimeResponse")]
        BusinessObjectOutOfint UpdateCampaignBatchTime(CampaignEmailQueueUpdateParam campaignAuditParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/UpdateCampaignBatchTime", ReplyAction="http://tempuri.org/IMarketingService/UpdateCampaignBatchTimeResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfint> UpdateCampaignBatchTimeAsync(CampaignEmailQueueUpdateParam campaignAuditParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/SaveCampaignClickTrackingDetails", ReplyAction="http://tempuri.org/IMarketingService/SaveCampaignClickTrackingDetailsResponse")]
        BusinessObjectOutOfEmailTrackingSaveResultModelVWK3ioZ5 SaveCampaignClickTrackingDetails(EmailTrackingSaveModel sParam, string dealerCode);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/SaveCampaignClickTrackingDetails", ReplyAction="http://tempuri.org/IMarketingService/SaveCampaignClickTrackingDetailsResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfEmailTrackingSaveResultModelVWK3ioZ5> SaveCampaignClickTrackingDetailsAsync(EmailTrackingSaveModel sParam, string dealerCode);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/GetEmailTrackingCustomerDetails", ReplyAction="http://tempuri.org/IMarketingService/GetEmailTrackingCustomerDetailsResponse")]
        BusinessObjectOutOfEmailTrackingCustomerResultVWK3ioZ5 GetEmailTrackingCustomerDetails(EmailTrackingCustomerSearchParam sParam, string dealerCode);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IMarketingService/GetEmailTrackingCustomerDetails", ReplyAction="http://tempuri.org/IMarketingService/GetEmailTrackingCustomerDetailsResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfEmailTrackingCustomerResultVWK3ioZ5> GetEmailTrackingCustomerDetailsAsync(EmailTrackingCustomerSearchParam sParam, string dealerCode);
    }
}
