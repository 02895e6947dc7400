// Stand-in for the request and response types of Amazon.SimpleEmail.Model (AWSSDK.SimpleEmail, not
// served): the members the email manager sets and reads.
using System.Collections.Generic;

namespace Amazon.SimpleEmail.Model
{
    public class SendEmailRequest
    {
        public string Source { get; set; }
        public Destination Destination { get; set; }
        public Message Message { get; set; }
    }

    public class Destination
    {
        public List<string> ToAddresses { get; set; } = new List<string>();
        public List<string> CcAddresses { get; set; } = new List<string>();
        public List<string> BccAddresses { get; set; } = new List<string>();
    }

    public class Message
    {
        public Content Subject { get; set; }
        public Body Body { get; set; }
    }

    public class Body
    {
        public Content Html { get; set; }
        public Content Text { get; set; }
    }

    public class Content
    {
        public string Data { get; set; }
    }

    public class SendEmailResponse
    {
        public string MessageId { get; set; }
    }
}
