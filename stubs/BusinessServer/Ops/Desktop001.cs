// Part of the stand-in business server (see Server.cs): the operations that 001's Common and cMail call
// (reference data for the session cache, email templates, the company with its mail settings, the customer a
// mail goes to, delivery methods), answered from the store, and cMail's modern-authentication sends.
using System;
using System.Data;
using System.IO;
using System.Linq;
using System.Net.Mail;

namespace BusinessServer.Ops
{
    static class Desktop001
    {
        // wsReference (SOAPAction http://tempuri.org/GetReferenceData): Common.GetReferenceData
        [Op("GetReferenceData")]
        static object GetReferenceData(Call c)
        {
            var types = ((Array)c.Arg("DataTypes") ?? new int[0]).Cast<object>().Select(Convert.ToInt32).ToArray();
            return Call.Ok(c.Store.Rows("ReferenceData").Where(r => types.Contains((int)r["DataType"])));
        }

        // ExternalUtilityService.asmx (SOAPAction http://tempuri.org/EmailTemplateList): mCommon.GetEmailTemplateList
        [Op("tempuri.org/EmailTemplateList")]
        static object EmailTemplateList(Call c)
        {
            return Call.Ok(c.Store.Rows("EmailTemplate"));
        }

        // wsMain: cMail and the session's company data
        [Op("wsMain/CompanyList")]
        static object CompanyList(Call c)
        {
            return c.Store.Copy("tblCompany");
        }

        [Op("wsMain/CustomerListForEmailing")]
        static object CustomerListForEmailing(Call c)
        {
            return c.Store.CopyWhere("tblCustomer", "CustomerID = " + c.Int("CustomerID"));
        }

        [Op("wsMain/DeliveryMethodsList")]
        static object DeliveryMethodsList(Call c)
        {
            return c.Store.CopyWhere("tblDeliverymethod", "DeliveryMethodID = " + c.Int("DeliveryMethodID"));
        }

        // wsMain: cMail's sends when the company's bUseModernAuth is set. The server sends through the company's
        // mail account with its client settings; here the mail goes to the SMTP receiver, with the Base64
        // attachment when there is one.
        [Op("wsMain/CompanyModernAuthConfigurationList")]
        static object CompanyModernAuthConfigurationList(Call c)
        {
            var ds = new DataSet();
            var t = ds.Tables.Add("tblCompanyModernAuthConfiguration");
            foreach (var col in new[] { "ClientId", "ClientSecret", "Tenant" }) t.Columns.Add(col);
            t.Rows.Add("demo-client", "demo-secret", "demo-tenant");
            return ds;
        }

        [Op("wsMain/ModerAuthSendEmail")]
        static object ModerAuthSendEmail(Call c)
        {
            using (var msg = new MailMessage(c.Str("EmailFrom"), c.Str("EmailTo"), c.Str("Subject"), c.Str("Body")) { IsBodyHtml = true })
            using (var smtp = new SmtpClient("127.0.0.1", SmtpReceiver.Port))
            {
                foreach (var cc in (string[])c.Arg("cc") ?? new string[0])
                    if (!string.IsNullOrEmpty(cc)) msg.CC.Add(cc);
                if (!string.IsNullOrEmpty(c.Str("strAttachmentPath")))
                    msg.Attachments.Add(new Attachment(new MemoryStream(Convert.FromBase64String(c.Str("strAttachmentPath"))), c.Str("strFileName")));
                smtp.Send(msg);
            }
            return true;
        }
    }
}
