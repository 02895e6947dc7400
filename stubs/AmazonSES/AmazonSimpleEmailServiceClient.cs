// Stand-in for Amazon.SimpleEmail.AmazonSimpleEmailServiceClient (AWSSDK.SimpleEmail, not served).
// Instead of Amazon SES it hands each message to the SMTP server named by the appSettings
// AmazonSESSmtpHost and AmazonSESSmtpPort (the local mail receiver), with a Message-ID made here,
// and returns that id as SES returns its message id; a message with no recipient, or with an empty address, is
// refused, as SES refuses it.
// The credentials and region are not checked.
using System;
using System.Configuration;
using System.Net.Mail;
using Amazon.Runtime;
using Amazon.SimpleEmail.Model;

namespace Amazon.SimpleEmail
{
    public class AmazonSimpleEmailServiceClient : IDisposable
    {
        private readonly SmtpClient smtp;

        public AmazonSimpleEmailServiceClient(BasicAWSCredentials credentials, RegionEndpoint region)
        {
            smtp = new SmtpClient(ConfigurationManager.AppSettings["AmazonSESSmtpHost"], int.Parse(ConfigurationManager.AppSettings["AmazonSESSmtpPort"]));
        }

        public SendEmailResponse SendEmail(SendEmailRequest request)
        {
            string messageId = Guid.NewGuid().ToString();
            using (MailMessage mail = new MailMessage())
            {
                mail.From = new MailAddress(request.Source);
                request.Destination.ToAddresses.ForEach(a => mail.To.Add(a));
                request.Destination.CcAddresses.ForEach(a => mail.CC.Add(a));
                request.Destination.BccAddresses.ForEach(a => mail.Bcc.Add(a));
                if (mail.To.Count + mail.CC.Count + mail.Bcc.Count == 0)
                    throw new InvalidOperationException("The message must include at least one recipient email address.");
                mail.Subject = request.Message.Subject.Data;
                mail.IsBodyHtml = request.Message.Body.Html != null;
                mail.Body = (request.Message.Body.Html ?? request.Message.Body.Text).Data;
                mail.Headers.Add("Message-ID", "<" + messageId + "@ses.stand-in>");
                smtp.Send(mail);
            }
            return new SendEmailResponse { MessageId = messageId };
        }

        public void Dispose()
        {
            smtp.Dispose();
        }
    }
}
