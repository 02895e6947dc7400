/*
 * Declares the public completion events of the wsMain SOAP client proxy, one per service
 * operation, from mail-merge template field configuration through call handling to campaign
 * categories and groups. Each event has its own delegate type, so a handler attached to one
 * operation's event is not called for any other. All are field-like events: their backing delegate
 * is null until something subscribes, and only code inside wsMain can raise them.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    #pragma warning disable 1591

    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <summary>
        /// Because the backing delegate is null with no subscribers, any code that raises this
        /// event must check for null first. Attach the handler before the matching call starts,
        /// since adding one later does not replay a notification that has already fired.
        /// </summary>
        public event SaveMailMergeTemplateFieldConfigurationCompletedEventHandler SaveMailMergeTemplateFieldConfigurationCompleted;
        
        public event GetMailMergeTemplateFieldsCompletedEventHandler GetMailMergeTemplateFieldsCompleted;
        
        public event DeleteMailMergeTemplateFieldsCompletedEventHandler DeleteMailMergeTemplateFieldsCompleted;
        
        public event DeleteMailMergeTemplateCompletedEventHandler DeleteMailMergeTemplateCompleted;
        
        public event MailMergeTemplateSearchForChannelCustomerTypeListCompletedEventHandler MailMergeTemplateSearchForChannelCustomerTypeListCompleted;
        
        public event CustomerCommunocationHistoryListCompletedEventHandler CustomerCommunocationHistoryListCompleted;
        
        public event LeadCommunicationHistoryListCompletedEventHandler LeadCommunicationHistoryListCompleted;
        
        public event CallViewUpdateCompletedEventHandler CallViewUpdateCompleted;
        
        public event CallViewListCompletedEventHandler CallViewListCompleted;
        
        public event CommunicationHistoryListCompletedEventHandler CommunicationHistoryListCompleted;
        
        public event CommunicationHistoryForLeadScreenListCompletedEventHandler CommunicationHistoryForLeadScreenListCompleted;
        
        public event AudioContentListCompletedEventHandler AudioContentListCompleted;
        
        public event SaveCommunicationHistoryCompletedEventHandler SaveCommunicationHistoryCompleted;
        
        public event SaveAudioSaleCompletedEventHandler SaveAudioSaleCompleted;
        
        public event CallListCompletedEventHandler CallListCompleted;
        
        public event CallTypeListCompletedEventHandler CallTypeListCompleted;
        
        public event CallResultListCompletedEventHandler CallResultListCompleted;
        
        public event GetNextProspectToCallCompletedEventHandler GetNextProspectToCallCompleted;
        
        public event ProspectDetailListCompletedEventHandler ProspectDetailListCompleted;
        
        public event CallSaveCompletedEventHandler CallSaveCompleted;
        
        public event SetLeadAsCustomerCompletedEventHandler SetLeadAsCustomerCompleted;
        
        public event ListCallsWithOutAudiosCompletedEventHandler ListCallsWithOutAudiosCompleted;
        
        /// <summary>
        /// This event is separate from ListCallsWithOutAudiosCompleted and has its own handler
        /// type, so a subscriber to one of the two is not notified through the other.
        /// </summary>
        public event ListCallsWithOutAudiosByteCompletedEventHandler ListCallsWithOutAudiosByteCompleted;
        
        public event CampaignCategoryListCompletedEventHandler CampaignCategoryListCompleted;
        
        public event CampaignCategorySaveCompletedEventHandler CampaignCategorySaveCompleted;
        
        /// <summary>
        /// This is the last event in the class, and the suppression of the
        /// missing-XML-documentation warning ends right after it.
        /// </summary>
        public event CampaignGroupListCompletedEventHandler CampaignGroupListCompleted;
    }
#pragma warning restore 1591
}
