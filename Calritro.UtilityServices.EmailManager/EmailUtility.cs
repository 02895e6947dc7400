/*
 * Builds a mail message from an Email model and sends it over SMTP with System.Net.Mail, or builds
 * a SendEmailRequest and sends it through the Amazon SES client. Each send method catches every
 * exception, logs it with LogManager along with the Email, and reports failure as false, null or a
 * failed EmailSendResult instead of throwing. The SMTP senders follow the same steps: sender, To
 * list, one CC, comma-split BCC, subject, body and high priority, then an SmtpClient made from the
 * Email's host, port, credentials and SSL flag. The string overload for SES packs its keys into a
 * one-row DataTable, so both SES paths read credentials the same way.
 */
using System;
using System.Collections.Generic;
using System.Data;
using System.Linq;
using System.Text;
using System.IO;
using System.IO.Compression;
using System.Net;
using System.Net.Mail;
using Calritro.APP.Utility;
using Calritro.APP.Utility.Models;
using Calritro.PDFGenarator;

namespace Calritro.UtilityServices.EmailManagerNew
{
    /// <summary>
    /// Email Servie Utility
    /// 
    /// Implements the call the mail server service to send the email
    /// </summary>
    public class EmailUtility
    {
        /// <summary>
        /// The dealer whose mail this instance sends.
        /// </summary>
        public string DealerCode { get; private set; }

        public EmailUtility(string dealerCode)
        {
            DealerCode = dealerCode;
        }

        /// <summary>
        ///SEND EMAILS
        /// </summary>
        /// <param name="em">Email</param>
        /// <returns>true or false</returns>
        /// <seealso cref="Email">Email</seealso>
        public bool SendEmail(Email em)
        {
            try
            {
                // Collects every recipient for the success log line; for To a,b and BCC c it ends
                // as "a,b,BCC Uses:c,".
                var emailTo = "";
                var mail = new MailMessage();
                mail.BodyEncoding = Encoding.UTF8;
                // Only a null FromName picks the bare-address overload; an empty string still goes
                // through the display-name overload.
                if (em.FromName != null)
                    mail.From = new MailAddress(em.From, em.FromName);
                else
                    mail.From = new MailAddress(em.From);
                // Any address that MailAddressCollection cannot parse throws here, and the catch
                // turns that into false before anything is sent.
                for (var i = 0; i < em.To.Count; i++)
                {
                    mail.To.Add(em.To[i]);
                    emailTo += em.To[i] + ",";
                }
                // CC goes into a single MailAddress, so it must hold exactly one address, unlike
                // BCC.
                if (!string.IsNullOrEmpty(em.CC))
                {
                    mail.CC.Add(new MailAddress(em.CC));
                    emailTo += em.CC + ",";
                }
                if (!string.IsNullOrEmpty(em.BCC))
                {
                    var array = em.BCC.Split(new [] {','}, StringSplitOptions.RemoveEmptyEntries);
                    emailTo += "BCC Uses:";
                    for (var j = 0; j < array.Length; j++)
                    {
                        mail.Bcc.Add(new MailAddress(array[j]));
                        emailTo += array[j] + ",";
                    }
                }
                if (em.Headers != null && em.Headers.Count > 0)
                {
                    foreach (var emailheader in em.Headers)
                    {
                        mail.Headers.Add(emailheader.Name, emailheader.Value);
                    }
                }
                mail.Subject = em.Subject;
                mail.Body = em.Body;
                mail.Priority = MailPriority.High;
                mail.IsBodyHtml = em.IsBodyHtml;
                // Asks the server for delivery status reports on both success and failure.
                mail.DeliveryNotificationOptions = DeliveryNotificationOptions.OnSuccess
                                                   | DeliveryNotificationOptions.OnFailure;
                // The client is built per call from the Email, so each message can use a different
                // server and login.
                var smtp = new SmtpClient
                               {
                                   Port = em.Port,
                                   Host = em.Host,
                                   Credentials = new NetworkCredential(em.Username, em.Password),
                                   EnableSsl = em.EnableSSL
                               };
                smtp.Send(mail);
                // Success goes through the error logger with a made-up exception naming the
                // method, the recipient list as the message and only the subject as data.
                LogManager.LogConsoleErrorWithData(new LogDetail {Exception = new Exception("SendEmail"), Message = emailTo }, new { mailSubject = em.Subject });
                return true;
            }
            catch (Exception ex)
            {
                LogManager.LogConsoleErrorWithData(new LogDetail { Exception = ex, Message = "EmailUtility.SendEmail" },em);
                return false;
            }
        }
        /// <summary>
        /// Sends with attachments the caller has already built. This overload sets no BCC, headers,
        /// display name or delivery notification, and logs nothing on success. A null att list
        /// throws inside the try, so the method returns false.
        /// </summary>
        public bool SendEmailWithAttachment(Email em, List<Attachment> att)
        {
            try
            {
                var mail = new MailMessage();
                mail.BodyEncoding = Encoding.UTF8;
                mail.From = new MailAddress(em.From);
                for (var i = 0; i < em.To.Count; i++)
                    mail.To.Add(em.To[i]);
                if (!string.IsNullOrEmpty(em.CC))
                    mail.CC.Add(new MailAddress(em.CC));
                mail.Subject = em.Subject;
                mail.Body = em.Body;
                mail.Priority = MailPriority.High;
                mail.IsBodyHtml = em.IsBodyHtml;
                var smtp = new SmtpClient
                               {
                                   Port = em.Port,
                                   Host = em.Host,
                                   Credentials = new NetworkCredential(em.Username, em.Password),
                                   EnableSsl = em.EnableSSL
                               };
                att.ForEach(s => mail.Attachments.Add(s));
                smtp.Send(mail);
                return true;
            }
            catch (Exception ex)
            {
                LogManager.LogConsoleErrorWithData(new LogDetail { Exception = ex, Message = "EmailUtility.SendEmail" }, em);
                return false;
            }
        }

        /// <summary>
        /// Attaches the files named in em.AttachementPaths. When deleteaftersend is true, those
        /// files are removed in the finally block whether the send succeeded or failed.
        /// </summary>
        public bool SendEmailWithAttachment(Email em, bool deleteaftersend = true)
        {
            // Declared outside the try so the finally block can dispose it even when building the
            // message throws.
            var mail = new MailMessage();
            try
            {
                var emailTo = "";
                mail.BodyEncoding = Encoding.UTF8;
                mail.From = new MailAddress(em.From);
                for (var i = 0; i < em.To.Count; i++)
                {
                    mail.To.Add(em.To[i]);
                    emailTo += em.To[i] + ",";
                }
                if(!string.IsNullOrEmpty(em.CC))
                {
                    mail.CC.Add(new MailAddress(em.CC));
                    emailTo += em.CC + ",";
                }
                if (!string.IsNullOrEmpty(em.BCC))
                {
                    var array = em.BCC.Split(new [] {','}, StringSplitOptions.RemoveEmptyEntries);
                    emailTo += "BCC Uses:";
                    for (var j = 0; j < array.Length; j++)
                    {
                        mail.Bcc.Add(new MailAddress(array[j]));
                        emailTo += array[j] + ",";
                    }
                }
                mail.Subject = em.Subject;
                mail.Body = em.Body;
                mail.Priority = MailPriority.High;
                mail.IsBodyHtml = em.IsBodyHtml;
                var smtp = new SmtpClient
                {
                    Port = em.Port,
                    Host = em.Host,
                    Credentials = new NetworkCredential(em.Username, em.Password),
                    EnableSsl = em.EnableSSL
                };
                if (em.AttachementPaths != null && em.AttachementPaths.Count > 0)
                    (em.AttachementPaths).ForEach(att => mail.Attachments.Add(new Attachment(att)));
                smtp.Send(mail);
                LogManager.LogConsoleErrorWithData(new LogDetail { Exception = new Exception("SendEmailWithAttachment"), Message = emailTo }, new { mailSubject = em.Subject });
                return true;
            }
            catch (Exception ex)
            {
                LogManager.LogConsoleErrorWithData(new LogDetail { Exception = ex, Message = "EmailUtility.SendEmail" }, em);
                return false;
            }
            finally
            {
                // Disposing first closes the attachment file streams, so the files below are no
                // longer held open when they are deleted. An exception thrown by the deletion loop
                // is not caught in this method.
                mail.Dispose();
                if (deleteaftersend && em.AttachementPaths != null)
                {
                    foreach (string attachementPath in em.AttachementPaths)
                    {
                        // Skips paths that no longer exist, so a second call or a failed file
                        // creation does not throw here.
                        if (File.Exists(attachementPath))
                        {
                            File.Delete(attachementPath);
                        }
                    }
                }
            }

        }

        /// <summary>
        /// Sends through Amazon SES with the given credentials and region. It returns the SES
        /// message id, or null on any failure.
        /// </summary>
        public string SendAmazonEmail(Email em, string accessKey, string secretKey, string regionEndpoint)
        {
            // Uses the same three column names that the DataTable overload reads from row 0.
            var companyInfo = new DataTable();
            companyInfo.Columns.Add("AmazonAccessKey");
            companyInfo.Columns.Add("AmazonSecretKey");
            companyInfo.Columns.Add("RegionEndPoint");
            companyInfo.Rows.Add(accessKey, secretKey, regionEndpoint);
            // On failure the result sets only IsSuccess and ErrorMessage, so this returns null.
            return SendAmazonEmail(em, companyInfo).AmazonMessageId;
        }

        /// <summary>
        /// Sends through Amazon SES with credentials and region read from the first CompanyInfo
        /// row. It returns the SES message id, or the error message on any failure.
        /// </summary>
        public EmailSendResult SendAmazonEmail(Email em, DataTable CompanyInfo)
        {
            try
            {
                var accessKey = "";
                var secretKey = "";
                var regionEndpoint = "";
                // When no company data was loaded, the keys and region stay empty strings. The
                // send then fails and the result carries the error.
                var dr = CompanyInfo != null && CompanyInfo.Rows.Count > 0
                    ? CompanyInfo.Rows[0]
                    : null;
                // Only the first row is read; any further rows are ignored.
                if (dr != null)
                {
                    accessKey = Convert.ToString(dr["AmazonAccessKey"]);
                    secretKey = Convert.ToString(dr["AmazonSecretKey"]);
                    regionEndpoint = Convert.ToString(dr["RegionEndPoint"]);
                }
                var regionName = Amazon.RegionEndpoint.GetBySystemName(regionEndpoint);
                var awsCredentials = new Amazon.Runtime.BasicAWSCredentials(accessKey, secretKey);
                using (
                    var client = new Amazon.SimpleEmail.AmazonSimpleEmailServiceClient(awsCredentials, regionName))
                {
                    // The SES sender address is em.Username; em.From and em.FromName are not read
                    // on this path. The body is always sent as HTML whatever IsBodyHtml says.
                    var emSendRequest = new Amazon.SimpleEmail.Model.SendEmailRequest
                    {
                        Source = em.Username,
                        Destination = new Amazon.SimpleEmail.Model.Destination
                        {
                            ToAddresses = em.To.ToList(),
                            CcAddresses = string.IsNullOrEmpty(em.CC) ? new List<string>() : new List<string> { em.CC },
                            BccAddresses = string.IsNullOrEmpty(em.BCC) ? new List<string>() : new List<string> { em.BCC }
                        },
                        Message = new Amazon.SimpleEmail.Model.Message
                        {
                            Body = new Amazon.SimpleEmail.Model.Body { Html = new Amazon.SimpleEmail.Model.Content { Data = em.Body } },
                            Subject = new Amazon.SimpleEmail.Model.Content { Data = em.Subject }
                        }
                    };
                    // The call is synchronous. Credential, region or address errors from SES come
                    // back as exceptions and reach the catch below.
                    var result = client.SendEmail(emSendRequest);
                    string messageId = result.MessageId;
                    return new EmailSendResult { IsSuccess = true, AmazonMessageId = messageId };
                }
            }
            catch (Exception ex)
            {
                LogManager.LogConsoleErrorWithData(new LogDetail { Exception = ex, Message = "EmailUtility.SendAmazonEmail" }, em);
                // The caller gets the exception text in ErrorMessage; the full exception only
                // reaches the log.
                return new EmailSendResult { IsSuccess = false, ErrorMessage = ex.Message };
            }
        }

    }
}
