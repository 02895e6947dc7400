using System.Collections.Generic;

namespace Calritro.UtilityServices.EmailManagerNew
{
    /// <summary>
    /// One mail as EmailUtility sends it: sender, recipients, content and the SMTP server and login
    /// it goes through. To, Headers and AttachementPaths start as empty lists, so callers add to
    /// them directly.
    /// </summary>
    public class Email
    {
        public string From { get; set; }
        public string FromName { get; set; }
        public List<string> To { get; set; } = new List<string>();
        public string CC { get; set; }
        public string BCC { get; set; }
        public string ReplyTo { get; set; }
        public List<EmailHeader> Headers { get; set; } = new List<EmailHeader>();
        public string Subject { get; set; }
        public string Body { get; set; }
        public bool IsBodyHtml { get; set; }
        public string Host { get; set; }
        public int Port { get; set; }
        public string Username { get; set; }
        public string Password { get; set; }
        public bool EnableSSL { get; set; }
        public List<string> AttachementPaths { get; set; } = new List<string>();
    }
}
