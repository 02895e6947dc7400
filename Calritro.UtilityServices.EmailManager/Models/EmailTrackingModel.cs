namespace Calritro.UtilityServices.EmailManagerNew.Models
{
    /// <summary>
    /// Holds the identifiers that link a sent campaign e-mail to its dealer, prospect list,
    /// prospect, contact and communication record.
    /// </summary>
    public class EmailTrackingModel
    {
        /// <summary>
        /// Backing field for DealerCode. The getter and setter pass the value through unchanged,
        /// with no validation.
        /// </summary>
        private string dealerCode;
        /// <summary>
        /// Gets or sets to Tenant Code
        /// </summary>
        public string DealerCode
        {
            get
            {
                return this.dealerCode;
            }
            set
            {
                this.dealerCode = value;
            }
        }
        /// <summary>
        /// The int id properties that follow default to 0 until they are set.
        /// </summary>
        private int campaignProspectListId;
        /// <summary>
        /// Gets or sets the CampaignProspectListId.
        /// </summary>
        public int CampaignProspectListId
        {
            get
            {
                return this.campaignProspectListId;
            }
            set
            {
                this.campaignProspectListId = value;
            }
        }
        private int prospectId;
        /// <summary>
        /// Gets or sets the ProspectId.
        /// </summary>
        public int ProspectId
        {
            get
            {
                return this.prospectId;
            }
            set
            {
                this.prospectId = value;
            }
        }
        private int contactId;
        /// <summary>
        /// Gets or sets the ContactId.
        /// </summary>
        public int ContactId
        {
            get
            {
                return this.contactId;
            }
            set
            {
                this.contactId = value;
            }
        }
        private int contactCommunicationId;
        /// <summary>
        /// Gets or sets the ContactCommunicationId.
        /// </summary>
        public int ContactCommunicationId
        {
            get
            {
                return this.contactCommunicationId;
            }
            set
            {
                this.contactCommunicationId = value;
            }
        }

    }
}
