/*
 * Declares public events on the SOAP client class wsMain, one for each remote operation name:
 * query building and lookups, prospects, campaign jobs and schedules, and pre-sales pipeline
 * views. Each event is typed by its own handler delegate, so a subscriber gets arguments specific
 * to that operation. A handler sees only raises that happen after it is attached.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <summary>
        /// This is a field-like event: its backing delegate is null until a handler is attached, so
        /// code raising it must check for null. Outside the class only += and -= are allowed.
        /// </summary>
        public event CountQueryResultCompletedEventHandler CountQueryResultCompleted;
        
        public event BuiltQueryConfigurationListCompletedEventHandler BuiltQueryConfigurationListCompleted;
        
        public event SaveBuiltQueryConfigurationCompletedEventHandler SaveBuiltQueryConfigurationCompleted;
        
        public event BaseQueryListCompletedEventHandler BaseQueryListCompleted;
        
        public event QueryFilterFieldListCompletedEventHandler QueryFilterFieldListCompleted;
        
        public event ExecuteLookUpQueryCompletedEventHandler ExecuteLookUpQueryCompleted;
        
        public event ExecuteLookUpQueryStringCompletedEventHandler ExecuteLookUpQueryStringCompleted;
        
        public event DataTypeOperatorListByFieldIdCompletedEventHandler DataTypeOperatorListByFieldIdCompleted;
        
        public event QueryResultFieldListCompletedEventHandler QueryResultFieldListCompleted;
        
        public event GetProspectQueryResultCompletedEventHandler GetProspectQueryResultCompleted;
        
        public event GetProspectQueryCountCompletedEventHandler GetProspectQueryCountCompleted;
        
        public event CampaignProspectListSaveCompletedEventHandler CampaignProspectListSaveCompleted;
        
        public event CampaignProspectListCompletedEventHandler CampaignProspectListCompleted;
        
        public event CampaignProspectStatusListCompletedEventHandler CampaignProspectStatusListCompleted;
        
        /// <summary>
        /// Subscribers must use the spelling ProspecTypeListCompleted exactly; renaming it stops
        /// every attachment that uses it from compiling.
        /// </summary>
        public event ProspecTypeListCompletedEventHandler ProspecTypeListCompleted;
        
        public event PendingCallsNotificationsCompletedEventHandler PendingCallsNotificationsCompleted;
        
        public event UnAllocatedRenewalsCompletedEventHandler UnAllocatedRenewalsCompleted;
        
        public event JobListCompletedEventHandler JobListCompleted;
        
        public event GetJobStatusCompletedEventHandler GetJobStatusCompleted;
        
        public event SaveJobCompletedEventHandler SaveJobCompleted;
        
        public event CampaignJobScheduleListCompletedEventHandler CampaignJobScheduleListCompleted;
        
        public event SaveCampaignJobScheduleCompletedEventHandler SaveCampaignJobScheduleCompleted;
        
        public event StartJobScheduleCompletedEventHandler StartJobScheduleCompleted;
        
        public event PreSalesPipelineSearchCompletedEventHandler PreSalesPipelineSearchCompleted;
        
        public event PreSalesPipelineHeaderCompletedEventHandler PreSalesPipelineHeaderCompleted;
        
        public event PreSalesPipelineBodyCompletedEventHandler PreSalesPipelineBodyCompleted;
        
        /// <summary>
        /// As with every event here, raising it runs the attached handlers synchronously, in the
        /// order they were attached.
        /// </summary>
        public event PreSalePipelineDetailsListCompletedEventHandler PreSalePipelineDetailsListCompleted;
    }
}
