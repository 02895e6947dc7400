using Calritro.UtilityServices.EmailManagerNew.Models;

namespace Calritro.UtilityServices.EmailManagerNew
{
    /// <summary>
    /// Everything one campaign mail to one prospect is made from: the sender company, the queue
    /// entry, the template and its placeholder values, and the tracking ids.
    /// </summary>
    public class GenerateCampaignEmailParam
    {
        public Calritro.RentalDocumentGenerate.wcfUtilityService.Company CompanyInfo { get; set; }
        public Calritro.RentalDocumentGenerate.wcfExternalUtilityService.PendingEmail EmailQueue { get; set; }
        public string EmailContent { get; set; }
        public string Subject { get; set; }
        public string EmailReceiver { get; set; }
        public string EmailUser { get; set; }
        public string BCCEmail { get; set; }
        public string CompanyName { get; set; }
        public string CompanyAddress { get; set; }
        public string ContactName { get; set; }
        public string ReplyEmail { get; set; }
        public string FromName { get; set; }
        public string ContactTitle { get; set; }
        public string ContactFirstName { get; set; }
        public string ContactMiddleName { get; set; }
        public string ContactLastName { get; set; }
        public bool bUseAmazon { get; set; }
        public string ReferenceId { get; set; }
        public EmailTrackingModel TrackingParam { get; set; }
    }
}
