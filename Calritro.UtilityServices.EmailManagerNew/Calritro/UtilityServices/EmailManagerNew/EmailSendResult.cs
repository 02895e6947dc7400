namespace Calritro.UtilityServices.EmailManagerNew
{
    /// <summary>
    /// The outcome of one campaign mail: the Amazon SES message id when it went through SES, or
    /// the error message when it failed.
    /// </summary>
    public class EmailSendResult
    {
        public bool IsSuccess { get; set; }
        public string ErrorMessage { get; set; }
        public string AmazonMessageId { get; set; }
    }
}
