/*
 * Reads queued emails from an external utility service and sends them in three separate runs:
 * general business emails, campaign mailings and rental document emails. Each public send method
 * loads the pending queue for one category and picks an English template for each entry. It builds
 * the body with an XSLT transform for general emails, or with placeholder replacement for campaign
 * and rental emails, attaches generated documents and then writes a processing status back to the
 * queue. The constructor captures the company mail settings once from the first row of the base
 * data's company table, and every send reads them from there. The dirName field holds the per-run
 * attachment folder that the general and rental runs create and delete, and campaign batches run
 * on worker threads that share this instance's helpers.
 */
using Calritro.UtilityServices.EmailManagerNew.Models;
using System;
using System.Collections.Generic;
using System.Configuration;
using System.Data;
using System.IO;
using System.Linq;
using System.Text;
using System.Text.RegularExpressions;
using System.Threading;
using System.Xml;
using System.Xml.Linq;
using System.Xml.Xsl;
using wcfExternalUtility = Calritro.RentalDocumentGenerate.wcfExternalUtilityService;
using wcfUtilityService = Calritro.RentalDocumentGenerate.wcfUtilityService;

namespace Calritro.UtilityServices.EmailManagerNew
{
    /// <summary>
    /// It manage all email trigger requests related functionalities  
    /// </summary>
    public class EmailGenerator
    {
        #region "Variable Declaration"

        /// <summary>
        /// Text log writer. Every progress and error line in this class is written through it,
        /// together with the profile name, the log path and a category label such as General,
        /// Campaign or Rental.
        /// </summary>
        WinServiceLog wsLog = new WinServiceLog();
        /// <summary>
        /// Per-run attachment folder that every attachment generator call receives as its output
        /// location. It starts empty and is set by sendPendingEmails or SendRentalEmail. No code in
        /// this class sets it back to empty, so a run that creates no folder still passes on the
        /// value left by an earlier run on the same instance.
        /// </summary>
        public string dirName = "";
        /// <summary>
        /// Company table taken from the base data in the constructor. It stays null when no base
        /// data was given, and every later read of its first row then fails.
        /// </summary>
        private DataTable CompanyInfo = null;
        /// <summary>
        /// System settings handed in by the caller. Besides being passed to the attachment
        /// generator, this class reads only setting 1040, which chooses Amazon SES for campaign
        /// mail.
        /// </summary>
        private wcfUtilityService.SystemSetting[] sysSettings = null;
        /// <summary>
        /// Authentication for the dealer. Its dealer code scopes the email utility and the log
        /// manager, and the service helper is built from it.
        /// </summary>
        private emlServiceAuthentication emailAuth = null;
        /// <summary>
        /// Base data for the dealer. The constructor replaces this initial empty DataSet with the
        /// caller's data, which may be null.
        /// </summary>
        private DataSet dataS = new DataSet();
        /// <summary>
        /// Log location details (full path, profile name and log file name). Every text log call in
        /// this class reads them, so a null value would make logging itself throw.
        /// </summary>
        private LogRelatedData logData = null;
        /// <summary>
        /// Service helper that owns the service clients and credentials used for every queue,
        /// template, status, marketing and rental call.
        /// </summary>
        ServiceUtility serUtil = null;
        /// <summary>
        /// Builds the attachment files for the general email types. It shares the constructor's
        /// settings and base data.
        /// </summary>
        AttachmentGenerator attGen = null;
        /// <summary>
        /// Sends the finished emails over SMTP or Amazon SES.
        /// </summary>
        EmailUtility emUtil = null;
        APP.Utility.LogManagerNew logMan = null;
        /// <summary>
        /// Used by the rental content generators to decompress the gzip print data.
        /// </summary>
        AppUtility appUtil = null;

        #endregion

        #region "Constructor"
        /// <summary>
        /// Constructor
        /// </summary>
        /// <param name="EmailAuth"></param>
        /// <param name="SysSettings"></param>
        /// <param name="DataS"></param>
        /// <param name="LogData"></param>
        public EmailGenerator(emlServiceAuthentication EmailAuth, wcfUtilityService.SystemSetting[] SysSettings, DataSet DataS, LogRelatedData LogData)
        {
            // The four arguments are stored as given, without copying or validation, and the
            // helpers built below receive the same objects.
            emailAuth = EmailAuth;
            sysSettings = SysSettings;
            dataS = DataS;
            logData = LogData;

            // All helpers share the same authentication, settings and base data, so they act for
            // the same dealer.
            attGen = new AttachmentGenerator(emailAuth, sysSettings, dataS, logData);
            // ServiceUtility is the single gateway to the remote services. The queue, template,
            // dynamic data, status, marketing and rental calls in this class all go through it.
            serUtil = new ServiceUtility(emailAuth);
            // The dealer code from the authentication is passed to the email utility and to the
            // log manager, so their output is tied to this dealer.
            emUtil = new EmailUtility(emailAuth.apiDealerCode);
            logMan = new APP.Utility.LogManagerNew(emailAuth.apiDealerCode);
            // One shared AppUtility instance serves every rental content generator in this object.
            appUtil = new AppUtility();

            // Without base data the company table stays null, and every later send fails when it
            // reads the company row.
            if (dataS == null || dataS.Tables == null || dataS.Tables.Count == 0)
            {
                // The missing base data is only logged. The constructor still completes and does
                // not throw.
                logMan.LogError(new APP.Utility.Models.LogDetail() { Exception = new Exception("Log"), Message = "Failed base info ..." });
                wsLog.SaveTextToFile("Failed base info ... ", logData.FullPath, logData.ProfileName, logData.LogFileName);
            }
            else
            {
                // Sender, server, port, SSL and Amazon settings are all read from the first row of
                // tblCompany.
                CompanyInfo = dataS.Tables["tblCompany"];
            }
        }
        #endregion

        #region "Public Methods"

        #region General Email Methods
        /// <summary>
        /// sendPendingEmails
        /// </summary>
        /// <param name="EmailCat"></param>
        public void sendPendingEmails(EmailCategory EmailCat)
        {
            // Errors from loading the queue or the templates, and from deleting the run folder at
            // the end, reach the outer catch. Errors inside a single entry are handled by the
            // inner catch and do not.
            try
            {
                // Stays empty when the queue call succeeds but returns no entries. The loop below
                // then does nothing, and no templates or folder are loaded.
                List<wcfExternalUtility.PendingEmail> pendingEmailDets = new List<wcfExternalUtility.PendingEmail>();
                List<wcfExternalUtility.EmailTemplate> emailTemplateList = new List<wcfExternalUtility.EmailTemplate>();
                wcfUtilityService.Company cmpinfo = new wcfUtilityService.Company();

                // The email category selects which queue is read. The result carries an error
                // flag, an error message and the list of pending entries.
                wcfExternalUtility.BusinessObjectOutOfPendingEmailt2eLgMXP tempres = serUtil.ExternalUtility.EmailPendingList(serUtil.ExternalUtilityAuthentication, (int)EmailCat);
                // Type 16 entries are campaign mails and are handled by sendCampaignPendingEmails,
                // so they are excluded here.
                if (!tempres.IsError && tempres.BusinessObjectList.Count() > 0) pendingEmailDets = tempres.BusinessObjectList.Where(e => e.EmailTypeID != 16).ToList();
                else if (tempres.IsError) { /* Error loading data */ wsLog.SaveTextToFileEmailTypewise(logData.ProfileName + " - Error : " + tempres.ErrorMessage, logData.FullPath, logData.ProfileName, logData.LogFileName, "General"); throw new Exception(tempres.ErrorMessage); }

                // Templates and the attachment folder are loaded only when there is work. With an
                // empty queue, dirName keeps whatever value it already had.
                if (pendingEmailDets.Count > 0)
                {
                    // All templates are fetched once per run and filtered for each entry in
                    // memory. A failed template load throws, so the run stops before any entry is
                    // sent.
                    wcfExternalUtility.BusinessObjectOutOfEmailTemplatet2eLgMXP etres = serUtil.ExternalUtility.EmailTemplateList(serUtil.ExternalUtilityAuthentication);
                    if (!etres.IsError && etres.BusinessObjectList.Count() > 0) emailTemplateList = etres.BusinessObjectList.ToList();
                    else if (etres.IsError) { /* Error loading data */ wsLog.SaveTextToFileEmailTypewise(logData.ProfileName + " - Error : " + etres.ErrorMessage, logData.FullPath, logData.ProfileName, logData.LogFileName, "General"); throw new Exception(etres.ErrorMessage); }

                    // A failure to create the folder is logged and does not stop the run. The
                    // attachment generators then receive whatever dirName already held.
                    try
                    {
                        // FolderCreationPath returns the base folder for General emails under this
                        // profile's log path. The minute-stamped subfolder is appended to it with
                        // a backslash.
                        String folderPath = wsLog.FolderCreationPath(logData.FullPath, logData.ProfileName, "General");
                        // The per-run attachment folder is named by the minute, for example
                        // 20240305_1412. dirName stays unchanged if creation fails.
                        String userPath = folderPath + "\\" + DateTime.Now.ToString("yyyyMMdd_HHmm");
                        // Directory.CreateDirectory does nothing when the folder already exists,
                        // so two runs that start in the same minute share one folder.
                        Directory.CreateDirectory(userPath);
                        if (Directory.Exists(userPath)) dirName = userPath;
                    }
                    catch (Exception ex) { logMan.LogConsoleErrorWithData(new APP.Utility.Models.LogDetail() { Exception = ex, Message = "Error in Folder create" }, null); wsLog.SaveTextToFileEmailTypewise(logData.ProfileName + " - Error in Folder create : " + ex.Message.ToString() + Environment.NewLine, logData.FullPath, logData.ProfileName, logData.LogFileName, "General"); }
                }

                // A start marker is written on every run, even when the queue was empty.
                logMan.LogError(new APP.Utility.Models.LogDetail() { Exception = null, Message = "Email sending process start" });

                // Each entry has its own try block. An exception on one entry is logged and the
                // loop moves on, and the entry's status is not updated.
                foreach (var emailQ in pendingEmailDets)
                {
                    try
                    {
                        logMan.LogConsoleErrorWithData(new APP.Utility.Models.LogDetail() { Exception = new Exception("Log"), Message = "Generating Email ..." }, emailQ);

                        // Only English templates are used. When several match, the one for the
                        // queue entry's application is preferred if it exists. Otherwise the first
                        // in the list is used.
                        List<wcfExternalUtility.EmailTemplate> tempEmailTemplate = emailTemplateList.Select(s => s).Where(s => s.EmailTypeID == emailQ.EmailTypeID && s.LangCode == "en").ToList();

                        if (tempEmailTemplate.Count > 1)
                        {
                            // When none of the several English templates matches the entry's
                            // application, the full list is kept and the first template in it is
                            // used.
                            if (tempEmailTemplate.Exists(s => s.ApplicationID == emailQ.ApplicationID))
                                tempEmailTemplate = tempEmailTemplate.Select(s => s).Where(s => s.ApplicationID == emailQ.ApplicationID).ToList();
                        }

                        // An entry with no English template for its type gets status 5, and no
                        // dynamic data is requested for it.
                        if (tempEmailTemplate != null && tempEmailTemplate.Count > 0)
                        {
                            // OwnerID is later passed to the type-specific send as the record ID:
                            // the self-bill ID for type 6, the invoice ID for types 7 and 9, the
                            // customer ID for type 8 and the despatch ID for type 10.
                            wcfExternalUtility.ExternalUtilitySearchParams param = new wcfExternalUtility.ExternalUtilitySearchParams()
                            {
                                OwnerID = (int)emailQ.OwnerID,
                                EmailTypeID = emailQ.EmailTypeID
                            };
                            // The service returns the entry's dynamic data as an XML string in the
                            // first list element. The same string feeds the address lookups below
                            // and the XSLT transform in GenerateEmail.
                            wcfExternalUtility.BusinessObjectOutOfstring emailDataRes = serUtil.ExternalUtility.GetEmailDynamicData(param, serUtil.ExternalUtilityAuthentication);
                            // When the call succeeds but returns an empty list, neither branch
                            // runs. Nothing is logged and the entry's status is not updated.
                            if (!emailDataRes.IsError && emailDataRes.BusinessObjectList.Count() > 0)
                            {
                                string emailDynamicData = "";
                                // Only the first string in the result is used, even if the service
                                // returns more.
                                emailDynamicData = emailDataRes.BusinessObjectList[0];

                                XmlDocument doc = new XmlDocument();
                                // Setting the resolver to null stops the XML loader from fetching
                                // external entities or DTDs.
                                doc.XmlResolver = null;
                                // Empty data skips sending. Unlike the template and load failures,
                                // this path leaves the entry's status unchanged.
                                if (!string.IsNullOrEmpty(emailDynamicData))
                                {
                                    // LoadXml throws on malformed data. The per-entry catch below
                                    // logs that and does not update the status.
                                    doc.LoadXml(emailDynamicData);
                                    // Only the first Receiver, UserEmail and ReferenceNO found at
                                    // depth three are read. A missing node gives an empty string.
                                    XmlNodeList receiverNodes = doc.SelectNodes("/*/*/Receiver[1]");
                                    XmlNodeList userEmailNodes = doc.SelectNodes("/*/*/UserEmail[1]");
                                    XmlNodeList referenceNoNodes = doc.SelectNodes("/*/*/ReferenceNO[1]");
                                    // Each value is trimmed. For example, a first Receiver whose
                                    // text is padded with spaces and line breaks gives just the
                                    // address text, and a data set with no Receiver gives an empty
                                    // string.
                                    string emailReceiver = receiverNodes != null && receiverNodes.Count > 0 ? receiverNodes[0].InnerText.Trim() : "";
                                    string emailSender = userEmailNodes != null && userEmailNodes.Count > 0 ? userEmailNodes[0].InnerText.Trim() : "";
                                    string referenceNo = referenceNoNodes != null && referenceNoNodes.Count > 0 ? referenceNoNodes[0].InnerText.Trim() : "";

                                    // Receipt (17) and welcome letter (18) emails can take their
                                    // recipient from the EmailAddress entry in the criteria when
                                    // the data has none.
                                    if (string.IsNullOrEmpty(emailReceiver) && (emailQ.EmailTypeID == 17 || emailQ.EmailTypeID == 18))
                                    {
                                        string receiverEmail = "";
                                        // Criteria is split on every comma, so no criteria value
                                        // can itself contain a comma. A null Criteria throws and
                                        // is caught by the per-entry handler.
                                        string[] criterias = emailQ.Criteria.Split(',');
                                        var receiver = criterias.FirstOrDefault(s => s.StartsWith("EmailAddress|"));
                                        // Replace removes every occurrence of the prefix text, not
                                        // just the leading one. For an ordinary entry such as
                                        // EmailAddress| followed by an address, only the address
                                        // is left.
                                        receiverEmail = receiver != null ? receiver.Replace("EmailAddress|", "").Trim() : "";
                                        emailReceiver = !string.IsNullOrEmpty(receiverEmail) ? receiverEmail : "";
                                    }

                                    // The email goes ahead if either address is present.
                                    // GenerateEmail falls back to the sender address as the
                                    // recipient when there is no receiver.
                                    if (!string.IsNullOrEmpty(emailReceiver) || !string.IsNullOrEmpty(emailSender))
                                    {
                                        // Only the first of the selected templates is used. Its
                                        // XSLT content, subject and BCC address are passed on
                                        // together with the addresses and the reference read from
                                        // the data.
                                        bool isSuc = GenerateEmail(emailQ, emailDynamicData, tempEmailTemplate[0].TemplateContent, tempEmailTemplate[0].EmailSubject, emailReceiver, emailSender, referenceNo, tempEmailTemplate[0].BccEmail);

                                        logMan.LogConsoleErrorWithData(new APP.Utility.Models.LogDetail() { Exception = new Exception("Status"), Message = "Email Sending Status" }, isSuc);

                                        if (isSuc)
                                        {
                                            // Status 2 marks the entry as sent, 4 as failed to
                                            // send, and 5 as not sendable (no recipient or no
                                            // template).
                                            UpdatePendingEmailStatus((int)emailQ.ObjectID, 2);
                                            wsLog.SaveTextToFileEmailTypewise(logData.ProfileName + " - General Email Sending Successed | Owner ID : " + ((int)emailQ.OwnerID).ToString() + " | Email Sender : " + emailSender.ToString() + " | Email Receiver : " + emailReceiver.ToString(), logData.FullPath, logData.ProfileName, logData.LogFileName, "General");
                                        }
                                        else
                                        {
                                            // A false result covers every failure inside
                                            // GenerateEmail, including a missing sender address,
                                            // an unparsable template and an exception while
                                            // building attachments.
                                            UpdatePendingEmailStatus((int)emailQ.ObjectID, 4);
                                            wsLog.SaveTextToFileEmailTypewise(logData.ProfileName + " - General Email Sending Failed - Owner ID " + ((int)emailQ.OwnerID).ToString() + " | Email Sender : " + emailSender.ToString() + " | Email Receiver : " + emailReceiver.ToString(), logData.FullPath, logData.ProfileName, logData.LogFileName, "General");
                                        }
                                    }
                                    else
                                    {
                                        UpdatePendingEmailStatus((int)emailQ.ObjectID, 5);
                                        logMan.LogConsoleErrorWithData(new APP.Utility.Models.LogDetail() { Exception = new Exception("Failed"), Message = "sendPendingEmails:receiver email not set" }, emailQ);
                                        wsLog.SaveTextToFileEmailTypewise(logData.ProfileName + " - General Email Sending Failed - Receiver Email Not Set - Owner ID " + ((int)emailQ.OwnerID).ToString() + " | Email Sender : " + emailSender.ToString() + " | Email Receiver : " + emailReceiver.ToString(), logData.FullPath, logData.ProfileName, logData.LogFileName, "General");
                                    }
                                }
                                else
                                {
                                    logMan.LogConsoleErrorWithData(new APP.Utility.Models.LogDetail() { Exception = new Exception("Failed"), Message = "sendPendingEmails:Dynamic Data nulll" }, emailDynamicData);
                                    wsLog.SaveTextToFileEmailTypewise(logData.ProfileName + " - General Email Sending Failed - Receiver Email Not Set - Dynamic Data Null ", logData.FullPath, logData.ProfileName, logData.LogFileName, "General");
                                }
                            }
                            else if (emailDataRes.IsError)
                            {
                                // A data-load error marks the entry as failed (4) rather than not
                                // sendable (5).
                                logMan.LogConsoleErrorWithData(new APP.Utility.Models.LogDetail() { Exception = new Exception("Failed"), Message = "sendPendingEmails:Error in Loading data" }, param);
                                UpdatePendingEmailStatus((int)emailQ.ObjectID, 4);
                                wsLog.SaveTextToFileEmailTypewise(logData.ProfileName + " - General Email Sending Failed - Error in loading data", logData.FullPath, logData.ProfileName, logData.LogFileName, "General");
                            }
                        }
                        else
                        {
                            UpdatePendingEmailStatus((int)emailQ.ObjectID, 5);
                            logMan.LogConsoleErrorWithData(new APP.Utility.Models.LogDetail() { Exception = new Exception("Failed"), Message = "sendPendingEmails:Email template not found" }, emailQ);
                            wsLog.SaveTextToFileEmailTypewise(logData.ProfileName + " - General Email Sending Failed - Email template not found", logData.FullPath, logData.ProfileName, logData.LogFileName, "General");
                        }
                    }
                    catch (Exception ex)
                    {
                        logMan.LogConsoleErrorWithData(new APP.Utility.Models.LogDetail() { Exception = ex, Message = "Error At Email Send" }, emailQ);
                        wsLog.SaveTextToFileEmailTypewise(logData.ProfileName + " - General Emails - Error At Email Send", logData.FullPath, logData.ProfileName, logData.LogFileName, "General");
                    }
                }

                // DirectoryInfo.Delete without the recursive flag removes only an empty folder. It
                // throws if attachment files are still in it, and that error goes to the outer
                // catch.
                if (!string.IsNullOrEmpty(dirName))
                {
                    DirectoryInfo deleteFolder = new DirectoryInfo(dirName);
                    deleteFolder.Delete();
                }
            }
            catch (Exception exx)
            {
                // The failure is logged to the General text log and rethrown, so the caller sees
                // that the run stopped. Entries already sent keep the statuses written for them.
                wsLog.SaveTextToFileEmailTypewise(logData.ProfileName + " - sendPendingEmails Error : " + exx.Message.ToString() + Environment.NewLine, logData.FullPath, logData.ProfileName, logData.LogFileName, "General");
                throw exx;
            }
        }
        /// <summary>
        /// GenerateEmail
        /// </summary>
        /// <param name="emailQ"></param>
        /// <param name="xmlString"></param>
        /// <param name="xsltContent"></param>
        /// <param name="subject"></param>
        /// <param name="emailReceiver"></param>
        /// <param name="emailUser"></param>
        /// <param name="reference"></param>
        /// <param name="bccEmail"></param>
        /// <returns></returns>
        private bool GenerateEmail(wcfExternalUtility.PendingEmail emailQ, string xmlString, string xsltContent, string subject, string emailReceiver, string emailUser, string reference, string bccEmail)
        {
            // The result is true only when the type-specific send reports success. Every other
            // path, exceptions included, ends at the final return false.
            try
            {
                // CompDet is null when the company table is missing or empty. Indexing it then
                // throws, and the method returns false through the catch.
                DataRow CompDet = CompanyInfo != null && CompanyInfo.Rows.Count > 0 ? CompanyInfo.Rows[0] : null;
                // Null columns become empty strings, and SSL is on only when bSSL is non-null and
                // converts to true. A company row without one of these columns throws, and the
                // method returns false.
                wcfUtilityService.Company cmpinfo = new wcfUtilityService.Company()
                {
                    IsSSLEnabled = !Convert.IsDBNull(CompDet["bSSL"]) && Convert.ToBoolean(CompDet["bSSL"]),
                    EmailSender = Convert.IsDBNull(CompDet["EmailSender"]) ? "" : CompDet["EmailSender"].ToString(),
                    OutgoingServer = Convert.IsDBNull(CompDet["OutgoingServer"]) ? "" : CompDet["OutgoingServer"].ToString(),
                    Password = Convert.IsDBNull(CompDet["Password"]) ? "" : CompDet["Password"].ToString(),
                    TradingName = Convert.IsDBNull(CompDet["TradingName"]) ? "" : CompDet["TradingName"].ToString()
                };

                // The port defaults to 25 only when parsing throws. A DBNull port gives 0.
                int port = 25;
                // A bad port value is logged and sending goes on with the default.
                try { port = int.Parse(Convert.IsDBNull(CompDet["Port"]) ? "0" : CompDet["Port"].ToString()); } catch (Exception ex) { wsLog.SaveTextToFileEmailTypewise(logData.ProfileName + " - " + ex.Message.ToString() + Environment.NewLine, logData.FullPath, logData.ProfileName, logData.LogFileName, "General"); }
                // This check always holds when the method is called from sendPendingEmails, which
                // tests the same two addresses before calling it.
                if (!string.IsNullOrEmpty(emailReceiver) || !string.IsNullOrEmpty(emailUser))
                {
                    // The template content is XSLT. Load throws on invalid XSLT, and the outer
                    // catch turns that into a false result.
                    XslCompiledTransform t = new XslCompiledTransform();
                    using (var reader = new StringReader(xsltContent))
                    using (XmlReader xr = XmlReader.Create(reader))
                    {
                        t.Load(xr);
                    }

                    // The transform output is collected in this builder and later becomes the HTML
                    // body of the email.
                    StringBuilder strbDealersData = new StringBuilder();

                    using (var writer = new StringWriter(strbDealersData))
                    {
                        // The body is built by running the XSLT template over the queue's XML
                        // data. For statement emails (type 8), the date criteria are added to that
                        // data first.
                        string tempXmlStr = customerizeEmailDataBasedOnCriteria(emailQ, xmlString);
                        using (var reader = new StringReader(tempXmlStr))
                        {
                            // XElement.Load parses the data, including any statement dates added
                            // for type 8. The transform then reads it through a reader created
                            // from that element and gets no argument list.
                            var document = XElement.Load(reader);
                            t.Transform(document.CreateReader(), null, writer);
                        }
                    }

                    // Without a configured sender address nothing is sent, and the method returns
                    // false.
                    if (cmpinfo != null && !string.IsNullOrEmpty(cmpinfo.EmailSender))
                    {
                        // The SMTP login uses the sender address as the username, together with
                        // the company password. To holds one address, the receiver, or the sender
                        // address when there is no receiver.
                        Email email = new Email()
                        {
                            Body = strbDealersData.ToString(),
                            EnableSSL = cmpinfo.IsSSLEnabled,
                            From = cmpinfo.EmailSender,
                            Host = cmpinfo.OutgoingServer,
                            IsBodyHtml = true,
                            Password = cmpinfo.Password,
                            Port = port,
                            Subject = subject,
                            To = new List<string>() { string.IsNullOrEmpty(emailReceiver) ? emailUser : emailReceiver },
                            Username = cmpinfo.EmailSender,
                            BCC = bccEmail
                        };

                        // The sender address is copied only when it is not already the To address,
                        // so a fallback recipient is not sent two copies.
                        if (!string.IsNullOrEmpty(emailUser) && !email.To.Contains(emailUser)) email.CC = emailUser;

                        // The raw data string is parsed again, without the statement dates added
                        // for the transform, to read the first SaleOrderReference for the subject.
                        XmlDocument doc = new XmlDocument();
                        doc.XmlResolver = null;
                        doc.LoadXml(xmlString);
                        XmlNodeList saleOrderReferenceNodes = doc.SelectNodes("/*/*/SaleOrderReference[1]");
                        // When there is no SaleOrderReference node, #SALEREF# is replaced with an
                        // empty string.
                        string soReference = saleOrderReferenceNodes != null && saleOrderReferenceNodes.Count > 0 ? saleOrderReferenceNodes[0].InnerText.Trim() : "";
                        // The first pass fills in the #COMPANY#, #REF# and #SALEREF# placeholders.
                        // The second pass blanks any that are still present, for example when a
                        // filled value itself contained a placeholder.
                        email.Subject = email.Subject.Replace("#COMPANY#", cmpinfo.TradingName).Replace("#REF#", reference).Replace("#SALEREF#", soReference);
                        // For example, a subject of "#COMPANY# invoice #REF#" with trading name
                        // Acme and reference INV1 becomes "Acme invoice INV1".
                        email.Subject = email.Subject.Replace("#COMPANY#", "").Replace("#REF#", "").Replace("#SALEREF#", "");

                        // Email type selects the attachment path: 6 self-bill, 7 and 9 invoice, 17
                        // receipt, 18 welcome letter, 8 account statement, 10 despatch. Any other
                        // type is sent without attachments.
                        if (emailQ.EmailTypeID == 6)
                        {
                            // OwnerID is passed as the self-bill ID. The criteria carry the CSV
                            // and PDF options, and the reference is used only for error logging.
                            return SendSelfBillEmail(email, (int)emailQ.OwnerID, emailQ.Criteria, reference);
                        }
                        else if (emailQ.EmailTypeID == 7 || emailQ.EmailTypeID == 9)
                        {
                            // Types 7 and 9 share the invoice path, with OwnerID passed as the
                            // invoice ID.
                            return SendInvoiceEmail(email, (int)emailQ.OwnerID, emailQ.Criteria, reference);
                        }
                        else if (emailQ.EmailTypeID == 17)
                        {
                            // The ##NewLine## marker is turned into an HTML line break because the
                            // body is sent as HTML.
                            email.Body = email.Body.Replace("##NewLine##", "<br>");
                            // For receipts, OwnerID is passed as the invoice ID, and an
                            // EmailAddress in the criteria can replace the recipient inside
                            // SendReceiptEmail.
                            return SendReceiptEmail(email, (int)emailQ.OwnerID, emailQ.Criteria, reference);
                        }
                        else if (emailQ.EmailTypeID == 18)
                        {
                            email.Body = email.Body.Replace("##NewLine##", "<br>");
                            // For welcome letters, OwnerID is passed as the sale order ID.
                            return SendWelcomeLetterEmail(email, (int)emailQ.OwnerID, emailQ.Criteria, reference);
                        }
                        else if (emailQ.EmailTypeID == 8)
                        {
                            // For statements, OwnerID is passed as the customer ID. The criteria
                            // supply the date range, the filters and the balances.
                            return SendAccountStatementEmail(email, (int)emailQ.OwnerID, emailQ.Criteria, reference);
                        }
                        else if (emailQ.EmailTypeID == 10)
                        {
                            // The despatch path gets only OwnerID. The criteria and the reference
                            // are not passed on.
                            return SendDespatchConfirmEmail(email, (int)emailQ.OwnerID);
                        }
                        else
                        {
                            // Every type not listed above is sent with the transformed body only,
                            // and the result of SendEmail is returned directly.
                            return emUtil.SendEmail(email);
                        }
                    }
                    else
                    {
                        // The missing sender is written only to the log manager, not to the text
                        // log. The method then ends at return false.
                        logMan.LogError(new APP.Utility.Models.LogDetail() { Exception = null, Message = "Sender Email is not found" });
                    }
                }
            }
            catch (Exception ex)
            {
                // Exceptions from parsing, the transform or building the email are logged together
                // with the raw data string.
                logMan.LogConsoleErrorWithData(new APP.Utility.Models.LogDetail() { Exception = ex, Message = "GenerateEmail" }, xmlString);
                wsLog.SaveTextToFileEmailTypewise(logData.ProfileName + " - GenerateEmail Error " + ex.Message.ToString() + Environment.NewLine, logData.FullPath, logData.ProfileName, logData.LogFileName, "General");
            }

            return false;
        }
        /// <summary>
        /// Send SelfBill Email
        /// </summary>
        private bool SendSelfBillEmail(Email em, int SelfBillID, string criteria, string selfBillRef)
        {
            // Criteria is a comma-separated list of name|value pairs, for example
            // "isDetail|1,siteID|3". Flags are true only for the value "1".
            bool isHideTime = false, isDetail = false, isSummary = false;
            // Stays 0 when the criteria have no siteID entry. The value is passed to both PDF
            // reports.
            int siteID = 0;

            // The split runs before the try block. A null criteria string therefore throws out of
            // this method into GenerateEmail's catch, which returns false.
            string[] Criteria = criteria.Split(',');

            try
            {
                logMan.LogConsoleErrorWithData(new APP.Utility.Models.LogDetail() { Exception = new Exception("SendSelfBillEmail"), Message = "Start" }, new { SelfBillID, criteria });
                
                // FirstOrDefault takes the first entry that starts with the name, so a repeated
                // entry is ignored after its first occurrence.
                var temp = Criteria.FirstOrDefault(s => s.StartsWith("freeTex|"));
                if (temp != null)
                {
                    temp = temp.Replace("freeTex|", "").Trim();
                    // For example, freeTex|1 sets hide-time, while freeTex|0, freeTex|yes or an
                    // empty value leave it false.
                    isHideTime = !string.IsNullOrEmpty(temp) && temp == "1" ? true : false;
                }

                temp = Criteria.FirstOrDefault(s => s.StartsWith("isDetail|"));
                if (temp != null)
                {
                    temp = temp.Replace("isDetail|", "").Trim();
                    isDetail = !string.IsNullOrEmpty(temp) && temp == "1" ? true : false;
                }

                temp = Criteria.FirstOrDefault(s => s.StartsWith("isSummary|"));
                if (temp != null)
                {
                    temp = temp.Replace("isSummary|", "").Trim();
                    isSummary = !string.IsNullOrEmpty(temp) && temp == "1" ? true : false;
                }

                temp = Criteria.FirstOrDefault(s => s.StartsWith("siteID|"));
                if (temp != null)
                {
                    temp = temp.Replace("siteID|", "").Trim();
                    // A non-numeric siteID throws, and the email is reported as not sent.
                    siteID = !string.IsNullOrEmpty(temp) ? int.Parse(temp) : 0;
                }

                List<System.Net.Mail.Attachment> attachments = new List<System.Net.Mail.Attachment>();

                // The freeTex flag suppresses the CSV attachment and is also passed to the PDF
                // reports as the hide-time option.
                if (!isHideTime)
                {
                    // The CSV is written to the per-run folder. An empty path means nothing was
                    // produced, and the email goes on without it.
                    string filePath = attGen.SelfBillCSV(SelfBillID, dirName);
                    if (!string.IsNullOrEmpty(filePath))
                    {
                        em.AttachementPaths.Add(filePath);
                    }
                }

                if (isSummary)
                {
                    // The summary PDF uses the invoice export option. Both PDFs receive the same
                    // site and hide-time values.
                    string filePath = attGen.SelfBillInvoice(SelfBillID, ReportOption.ExportInvoiceToPDF, siteID, isHideTime, dirName);
                    if (!string.IsNullOrEmpty(filePath))
                    {
                        em.AttachementPaths.Add(filePath);
                    }
                }

                if (isDetail)
                {
                    // Detail and summary are independent of each other. For example,
                    // isDetail|1,isSummary|1 attaches two PDFs plus the CSV, unless freeTex is 1,
                    // which drops the CSV.
                    string filePath = attGen.SelfBillInvoice(SelfBillID, ReportOption.ExportInvoiceDetailsToPDF, siteID, isHideTime, dirName);
                    if (!string.IsNullOrEmpty(filePath))
                    {
                        em.AttachementPaths.Add(filePath);
                    }
                }

                // The second argument is true, which asks SendEmailWithAttachment to delete the
                // generated files.
                return emUtil.SendEmailWithAttachment(em, true);
            }
            catch (Exception ex)
            {
                logMan.LogConsoleErrorWithData(new APP.Utility.Models.LogDetail() { Exception = ex, Message = "SendSelfBillEmail" }, new { criteria, SelfBillID, selfBillRef });
                wsLog.SaveTextToFileEmailTypewise(logData.ProfileName + " - SendSelfBillEmail Error " + ex.Message.ToString() + Environment.NewLine, logData.FullPath, logData.ProfileName, logData.LogFileName, "General");
            }
            // Reached only after an exception. The normal path returns the result of the send.
            return false;
        }
        /// <summary>
        /// Send Invoice Email
        /// </summary>
        private bool SendInvoiceEmail(Email em, int InvoiceID, string criteria, string InvoiceRef)
        {
            // Numeric options stay 0 and flags stay false when their entries are missing from the
            // criteria.
            int CuzReportTemlID = 0, DocType = 0, siteID = 0;
            bool isPDF = false, isHtml = false;
            // As in the self-bill path, the split runs outside the try, so a null criteria string
            // surfaces in GenerateEmail's catch.
            string[] Criteria = criteria.Split(',');
            string ReportPrinter = "";

            try
            {
                logMan.LogConsoleErrorWithData(new APP.Utility.Models.LogDetail() { Exception = new Exception("SendInvoiceEmail"), Message = "Start" }, new { InvoiceID, criteria });
                
                var temp = Criteria.FirstOrDefault(s => s.StartsWith("siteID|"));
                if (temp != null)
                {
                    temp = temp.Replace("siteID|", "").Trim();
                    // int.Parse throws on a non-numeric site ID. That is caught below and reported
                    // as a failed send.
                    siteID = !string.IsNullOrEmpty(temp) ? int.Parse(temp) : 0;
                }

                temp = Criteria.FirstOrDefault(s => s.StartsWith("CuzReportTemlID|"));
                if (temp != null)
                {
                    temp = temp.Replace("CuzReportTemlID|", "").Trim();
                    // The template ID, document type, site, PDF and HTML flags and the printer
                    // name are all passed to the invoice generator unchanged.
                    CuzReportTemlID = !string.IsNullOrEmpty(temp) ? int.Parse(temp) : 0;
                }

                temp = Criteria.FirstOrDefault(s => s.StartsWith("DocType|"));
                if (temp != null)
                {
                    temp = temp.Replace("DocType|", "").Trim();
                    DocType = !string.IsNullOrEmpty(temp) ? int.Parse(temp) : 0;
                }

                temp = Criteria.FirstOrDefault(s => s.StartsWith("isPDF|"));
                if (temp != null)
                {
                    temp = temp.Replace("isPDF|", "").Trim();
                    isPDF = !string.IsNullOrEmpty(temp) && temp == "1" ? true : false;
                }

                temp = Criteria.FirstOrDefault(s => s.StartsWith("isHtml|"));
                if (temp != null)
                {
                    temp = temp.Replace("isHtml|", "").Trim();
                    isHtml = !string.IsNullOrEmpty(temp) && temp == "1" ? true : false;
                }

                temp = Criteria.FirstOrDefault(s => s.StartsWith("ReportPrinter|"));
                if (temp != null)
                {
                    temp = temp.Replace("ReportPrinter|", "").Trim();
                    ReportPrinter = string.IsNullOrEmpty(temp) ? "" : temp.ToString();
                }

                List<System.Net.Mail.Attachment> attachments = new List<System.Net.Mail.Attachment>();
                // Empty paths returned by the generator are skipped, so the email may go out with
                // fewer attachments or none.
                List<string> path = attGen.Invoice(InvoiceID, CuzReportTemlID, DocType, siteID, isPDF, isHtml, ReportPrinter, dirName);
                foreach (string p in path)
                {
                    if (!string.IsNullOrEmpty(p))
                        em.AttachementPaths.Add(p);
                }

                // The true argument is passed for every invoice send, as in the self-bill path.
                return emUtil.SendEmailWithAttachment(em, true);
            }
            catch (Exception ex)
            {
                // Failures here are written only to the text log, not to the log manager.
                wsLog.SaveTextToFileEmailTypewise(logData.ProfileName + " - SendSelfBillEmail Error " + ex.Message.ToString() + Environment.NewLine, logData.FullPath, logData.ProfileName, logData.LogFileName, "General");
            }
            return false;
        }
        /// <summary>
        /// Send Receipt Email
        /// </summary>
        private bool SendReceiptEmail(Email em, int InvoiceID, string criteria, string InvoiceRef)
        {
            int CuzReportTemlID = 0, DocType = 0, siteID = 0;
            bool isPDF = false, isHtml = false;
            string emailAddress = "";
            // The split again runs before the try, so a null criteria string is caught by
            // GenerateEmail instead.
            string[] Criteria = criteria.Split(',');
            string ReportPrinter = "";

            try
            {
                logMan.LogConsoleErrorWithData(new APP.Utility.Models.LogDetail() { Exception = new Exception("SendReceiptEmail"), Message = "Start" }, new { InvoiceID, criteria });
                
                var temp = Criteria.FirstOrDefault(s => s.StartsWith("siteID|"));
                if (temp != null)
                {
                    temp = temp.Replace("siteID|", "").Trim();
                    siteID = !string.IsNullOrEmpty(temp) ? int.Parse(temp) : 0;
                }

                // The EmailAddress entry is used twice: sendPendingEmails took it as the receiver
                // when the data had none, and here it replaces the To list outright.
                temp = Criteria.FirstOrDefault(s => s.StartsWith("EmailAddress|"));
                if (temp != null)
                {
                    temp = temp.Replace("EmailAddress|", "").Trim();
                    emailAddress = !string.IsNullOrEmpty(temp) ? temp : "";
                }

                temp = Criteria.FirstOrDefault(s => s.StartsWith("DocType|"));
                if (temp != null)
                {
                    temp = temp.Replace("DocType|", "").Trim();
                    DocType = !string.IsNullOrEmpty(temp) ? int.Parse(temp) : 0;
                }

                temp = Criteria.FirstOrDefault(s => s.StartsWith("isPDF|"));
                if (temp != null)
                {
                    temp = temp.Replace("isPDF|", "").Trim();
                    isPDF = !string.IsNullOrEmpty(temp) && temp == "1" ? true : false;
                }

                temp = Criteria.FirstOrDefault(s => s.StartsWith("isHtml|"));
                if (temp != null)
                {
                    temp = temp.Replace("isHtml|", "").Trim();
                    isHtml = !string.IsNullOrEmpty(temp) && temp == "1" ? true : false;
                }

                temp = Criteria.FirstOrDefault(s => s.StartsWith("ReportPrinter|"));
                if (temp != null)
                {
                    temp = temp.Replace("ReportPrinter|", "").Trim();
                    ReportPrinter = string.IsNullOrEmpty(temp) ? "" : temp.ToString();
                }

                List<System.Net.Mail.Attachment> attachments = new List<System.Net.Mail.Attachment>();
                // The receipt generator gets the OwnerID, passed in as InvoiceID, together with
                // the site and the run folder. Empty paths in its result are skipped.
                List<string> path = attGen.Receipt(InvoiceID, siteID, dirName);
                foreach (string p in path)
                {
                    if (!string.IsNullOrEmpty(p))
                        em.AttachementPaths.Add(p);
                }

                // An EmailAddress in the criteria overrides the recipient chosen from the template
                // data.
                if (emailAddress != "")
                {
                    // Replacing To leaves CC untouched. A sender address copied in GenerateEmail
                    // is still copied, but when the sender was the fallback To address it was
                    // never put in CC, so after this replacement it receives nothing.
                    em.To = new List<string>() { emailAddress };
                }

                return emUtil.SendEmailWithAttachment(em, true);
            }
            catch (Exception ex)
            {
                logMan.LogConsoleErrorWithData(new APP.Utility.Models.LogDetail() { Exception = ex, Message = "SendRecieptEmail" }, new { criteria, InvoiceID, InvoiceRef });
                wsLog.SaveTextToFileEmailTypewise(logData.ProfileName + " - SendRecieptEmail Error " + ex.Message.ToString() + Environment.NewLine, logData.FullPath, logData.ProfileName, logData.LogFileName, "General");
            }
            return false;
        }
        /// <summary>
        /// Send Welcome Letter Email
        /// </summary>
        private bool SendWelcomeLetterEmail(Email em, int SaleOrderID, string criteria, string InvoiceRef)
        {
            string emailAddress = "";
            int siteID = 0;
            // The split runs outside the try here as well.
            string[] Criteria = criteria.Split(',');

            try
            {
                logMan.LogConsoleErrorWithData(new APP.Utility.Models.LogDetail() { Exception = new Exception("SendWelcomeLetterEmail"), Message = "Start" }, new { SaleOrderID, criteria });
                
                var temp = Criteria.FirstOrDefault(s => s.StartsWith("siteID|"));
                if (temp != null)
                {
                    temp = temp.Replace("siteID|", "").Trim();
                    siteID = !string.IsNullOrEmpty(temp) ? int.Parse(temp) : 0;
                }

                temp = Criteria.FirstOrDefault(s => s.StartsWith("EmailAddress|"));
                if (temp != null)
                {
                    temp = temp.Replace("EmailAddress|", "").Trim();
                    emailAddress = !string.IsNullOrEmpty(temp) ? temp : "";
                }

                List<System.Net.Mail.Attachment> attachments = new List<System.Net.Mail.Attachment>();
                // The welcome letter is generated from the OwnerID, passed in as SaleOrderID,
                // together with the site and the run folder.
                List<string> path = attGen.WelcomeLetter(SaleOrderID, siteID, dirName);
                foreach (string p in path)
                {
                    if (!string.IsNullOrEmpty(p))
                        em.AttachementPaths.Add(p);
                }

                // An EmailAddress in the criteria overrides the recipient chosen from the template
                // data.
                if (emailAddress != "")
                {
                    em.To = new List<string>() { emailAddress };
                }

                return emUtil.SendEmailWithAttachment(em, true);
            }
            catch (Exception ex)
            {
                logMan.LogConsoleErrorWithData(new APP.Utility.Models.LogDetail() { Exception = ex, Message = "SendWelcomeLetterEmail" }, new { criteria, SaleOrderID, InvoiceRef });
                wsLog.SaveTextToFileEmailTypewise(logData.ProfileName + " - SendWelcomeLetterEmail Error " + ex.Message.ToString() + Environment.NewLine, logData.FullPath, logData.ProfileName, logData.LogFileName, "General");
            }
            return false;
        }
        /// <summary>
        /// Send AccountStatement Email
        /// </summary>
        private bool SendAccountStatementEmail(Email em, int cusID, string criteria, string reference)
        {
            int CuzReportTemlID = 0, DocType = 0, siteID = 0;
            bool isPDF = false, isHtml = false;
            string ReportPrinter = "";

            string fromDate = "";
            string toDate = "";
            string cutoffDate = "";

            // These 1800 defaults are passed unchanged to the account query and to both statement
            // generators when the criteria have no date.
            DateTime fromDateTemp = new DateTime(1800, 1, 1);
            DateTime toDateTemp = new DateTime(1800, 1, 1);
            DateTime cutoffDateTemp = new DateTime(1800, 1, 1);

            // Each of these flags is true only for the criteria value 1.
            bool isAll = false;
            bool bPurchase = false;
            bool bSale = false;
            bool cusCurrency = false;
            bool isDealer = false;

            // The four balances are passed only to the report-based statement. The customizable
            // statement does not receive them.
            decimal SalesBalance = 0;
            decimal PurchBalance = 0;
            decimal OutstndBalance = 0;
            decimal ClosingBalance = 0;
            bool CalClosingBalance = true;

            try
            {
                logMan.LogConsoleErrorWithData(new APP.Utility.Models.LogDetail() { Exception = new Exception("SendAccountStatementEmail"), Message = "Start" }, new { cusID, criteria });

                // Unlike the other send methods, the split runs inside the try here, so a null
                // criteria string is caught and logged by this method.
                string[] Criteria = criteria.Split(',');
                
                var temp = Criteria.FirstOrDefault(s => s.StartsWith("siteID|"));
                if (temp != null)
                {
                    temp = temp.Replace("siteID|", "").Trim();
                    siteID = !string.IsNullOrEmpty(temp) ? int.Parse(temp) : 0;
                }

                temp = Criteria.FirstOrDefault(s => s.StartsWith("CuzReportTemlID|"));
                if (temp != null)
                {
                    temp = temp.Replace("CuzReportTemlID|", "").Trim();
                    CuzReportTemlID = !string.IsNullOrEmpty(temp) ? int.Parse(temp) : 0;
                }

                temp = Criteria.FirstOrDefault(s => s.StartsWith("DocType|"));
                if (temp != null)
                {
                    temp = temp.Replace("DocType|", "").Trim();
                    DocType = !string.IsNullOrEmpty(temp) ? int.Parse(temp) : 0;
                }

                temp = Criteria.FirstOrDefault(s => s.StartsWith("isDealer|"));
                if (temp != null)
                {
                    temp = temp.Replace("isDealer|", "").Trim();
                    isDealer = !string.IsNullOrEmpty(temp) && temp == "1" ? true : false;
                }

                temp = Criteria.FirstOrDefault(s => s.StartsWith("isPDF|"));
                if (temp != null)
                {
                    temp = temp.Replace("isPDF|", "").Trim();
                    isPDF = !string.IsNullOrEmpty(temp) && temp == "1" ? true : false;
                }

                temp = Criteria.FirstOrDefault(s => s.StartsWith("isHtml|"));
                if (temp != null)
                {
                    temp = temp.Replace("isHtml|", "").Trim();
                    isHtml = !string.IsNullOrEmpty(temp) && temp == "1" ? true : false;
                }

                temp = Criteria.FirstOrDefault(s => s.StartsWith("Unallocated|"));
                if (temp != null)
                {
                    temp = temp.Replace("Unallocated|", "").Trim();
                    isAll = !string.IsNullOrEmpty(temp) && temp == "1" ? true : false;
                }

                temp = Criteria.FirstOrDefault(s => s.StartsWith("Purchase|"));
                if (temp != null)
                {
                    temp = temp.Replace("Purchase|", "").Trim();
                    bPurchase = !string.IsNullOrEmpty(temp) && temp == "1" ? true : false;
                }

                temp = Criteria.FirstOrDefault(s => s.StartsWith("Sale|"));
                if (temp != null)
                {
                    temp = temp.Replace("Sale|", "").Trim();
                    bSale = !string.IsNullOrEmpty(temp) && temp == "1" ? true : false;
                }

                temp = Criteria.FirstOrDefault(s => s.StartsWith("CusCurrency|"));
                if (temp != null)
                {
                    temp = temp.Replace("CusCurrency|", "").Trim();
                    cusCurrency = !string.IsNullOrEmpty(temp) && temp == "1" ? true : false;
                }

                temp = Criteria.FirstOrDefault(s => s.StartsWith("ReportPrinter|"));
                if (temp != null)
                {
                    temp = temp.Replace("ReportPrinter|", "").Trim();
                    ReportPrinter = string.IsNullOrEmpty(temp) ? "" : temp.ToString();
                }

                temp = Criteria.FirstOrDefault(s => s.StartsWith("fromDate|"));
                if (temp != null)
                {
                    temp = temp.Replace("fromDate|", "").Trim();
                    fromDate = string.IsNullOrEmpty(temp) ? "" : temp.ToString();
                }

                temp = Criteria.FirstOrDefault(s => s.StartsWith("toDate|"));
                if (temp != null)
                {
                    temp = temp.Replace("toDate|", "").Trim();
                    toDate = string.IsNullOrEmpty(temp) ? "" : temp.ToString();
                }

                temp = Criteria.FirstOrDefault(s => s.StartsWith("cutOffDate|"));
                if (temp != null)
                {
                    temp = temp.Replace("cutOffDate|", "").Trim();
                    cutoffDate = string.IsNullOrEmpty(temp) ? "" : temp.ToString();
                }

                temp = Criteria.FirstOrDefault(s => s.StartsWith("SalesBalance|"));
                if (temp != null)
                {
                    temp = temp.Replace("SalesBalance|", "").Trim();
                    // Convert.ToDecimal uses the server's current culture, so the decimal
                    // separator in the criteria must match that culture's settings.
                    SalesBalance = string.IsNullOrEmpty(temp) ? 0 : Convert.ToDecimal(temp);
                }

                temp = Criteria.FirstOrDefault(s => s.StartsWith("PurchBalance|"));
                if (temp != null)
                {
                    temp = temp.Replace("PurchBalance|", "").Trim();
                    PurchBalance = string.IsNullOrEmpty(temp) ? 0 : Convert.ToDecimal(temp);
                }

                temp = Criteria.FirstOrDefault(s => s.StartsWith("OutstndBalance|"));
                if (temp != null)
                {
                    temp = temp.Replace("OutstndBalance|", "").Trim();
                    OutstndBalance = string.IsNullOrEmpty(temp) ? 0 : Convert.ToDecimal(temp);
                }

                temp = Criteria.FirstOrDefault(s => s.StartsWith("ClosingBalance|"));
                if (temp != null)
                {
                    temp = temp.Replace("ClosingBalance|", "").Trim();
                    ClosingBalance = string.IsNullOrEmpty(temp) ? 0 : Convert.ToDecimal(temp);
                }

                temp = Criteria.FirstOrDefault(s => s.StartsWith("CalClosingBalance|"));
                if (temp != null)
                {
                    temp = temp.Replace("CalClosingBalance|", "").Trim();
                    // CalClosingBalance defaults to true and is false only when the criteria value
                    // is exactly "0".
                    CalClosingBalance = !string.IsNullOrEmpty(temp) && temp == "0" ? false : true;
                }

                if (!string.IsNullOrEmpty(fromDate))
                {
                    // Criteria dates must be in dd/MM/yyyy form, for example "05/03/2024" is 5
                    // March. Any other form throws, and the statement is not sent. A missing date
                    // stays at 1 January 1800.
                    fromDateTemp = DateTime.ParseExact(fromDate, "dd/MM/yyyy", System.Globalization.CultureInfo.InvariantCulture);
                }

                if (!string.IsNullOrEmpty(toDate))
                {
                    toDateTemp = DateTime.ParseExact(toDate, "dd/MM/yyyy", System.Globalization.CultureInfo.InvariantCulture);
                }

                if (!string.IsNullOrEmpty(cutoffDate))
                {
                    cutoffDateTemp = DateTime.ParseExact(cutoffDate, "dd/MM/yyyy", System.Globalization.CultureInfo.InvariantCulture);
                }

                DataSet dsAccount = new DataSet();
                // The main service returns the customer's account lines for the parsed date range,
                // filtered by the unallocated, purchase, sale and customer-currency flags.
                DataSet temAccount = serUtil.MainService.CustomerAccountDetailSelectForFoerignCustomers(cusID, fromDateTemp, toDateTemp, isAll, bPurchase, bSale, cusCurrency, serUtil.DealerCode);//customer account details
                // When no tables come back, dsAccount stays an empty DataSet, and the statement
                // generators receive it unchanged.
                if (temAccount != null && temAccount.Tables != null && temAccount.Tables.Count > 0)
                {
                    DataSet dsFilter = new DataSet();
                    // Rows with payment type -9 or -8 (balance brought and carried forward) are
                    // dropped. Merge puts the remaining rows into a table with the source table's
                    // name, which the loop below reads by name.
                    dsFilter.Merge(temAccount.Tables[0].Select("PaymentTypeID not in(-9,-8)"));//balance b/y, balance c/y records removed
                    if (dsFilter.Tables != null && dsFilter.Tables.Count > 0)
                    {
                        foreach (DataRow dr in dsFilter.Tables["tblCustomerAccountDetail"].Rows)
                        {
                            // For payment types 2, 4, 6 and 7 the outstanding amount's sign is
                            // flipped. The WR and FCR outstanding amounts are flipped for every
                            // row.
                            switch (dr.Field<int>("PaymentTypeID"))
                            {
                                case 2:
                                case 4:
                                case 7:
                                case 6:
                                    // For example, a payment type 4 row with OutstandingAmount 120
                                    // becomes -120, while a type 1 row keeps 120.
                                    dr["OutstandingAmount"] = -1 * Convert.ToDouble(dr["OutstandingAmount"]);
                                    break;
                                default:
                                    break;
                            }

                            dr["WROutstandingAmount"] = -1 * Convert.ToDouble(dr["WROutstandingAmount"]);
                            dr["FCROutstandingAmount"] = -1 * Convert.ToDouble(dr["FCROutstandingAmount"]);
                        }
                    }
                    // When Unallocated is set, only rows with a non-zero outstanding amount go
                    // into the statement. Otherwise every filtered row is used.
                    if (isAll)
                        dsAccount.Merge(dsFilter.Tables[0].Select("OutstandingAmount <> 0"));
                    else
                        dsAccount = dsFilter;
                }

                // A positive customizable template ID selects the template-based statement, which
                // can produce several files. Otherwise a single report file is produced.
                if (CuzReportTemlID > 0)
                {
                    // Only this path receives the template ID, the document type, the output flags
                    // and the printer name. It does not receive the balances.
                    List<String> path = attGen.AccountStatement_Customizable(cusID, dsAccount, isAll, cusCurrency, fromDateTemp, toDateTemp, isDealer, CuzReportTemlID, DocType, siteID, isPDF, isHtml, ReportPrinter, dirName);

                    foreach (string p in path)
                    {
                        if (!string.IsNullOrEmpty(p))
                            em.AttachementPaths.Add(p);
                    }
                }
                else
                {
                    // The report path takes the filtered account data together with the four
                    // balances and the CalClosingBalance flag parsed from the criteria.
                    string path = attGen.AccountStatement_ByReport(cusID, dsAccount, siteID, fromDateTemp, toDateTemp, isAll, cusCurrency, isDealer, SalesBalance, PurchBalance, OutstndBalance, ClosingBalance, CalClosingBalance, dirName);
                    if (!string.IsNullOrEmpty(path))
                        em.AttachementPaths.Add(path);
                }

                return emUtil.SendEmailWithAttachment(em, true);
            }
            catch (Exception ex)
            {
                logMan.LogConsoleErrorWithData(new APP.Utility.Models.LogDetail() { Exception = ex, Message = "SendAccountStatementEmail" }, new { criteria, cusID });
                wsLog.SaveTextToFileEmailTypewise(logData.ProfileName + " - SendAccountStatementEmail Error " + ex.Message.ToString() + Environment.NewLine, logData.FullPath, logData.ProfileName, logData.LogFileName, "General");
            }
            return false;
        }
        /// <summary>
        /// Send Despatch Confirm Email
        /// </summary>
        private bool SendDespatchConfirmEmail(Email em, int DespatchID)
        {
            try
            {
                logMan.LogConsoleErrorWithData(new APP.Utility.Models.LogDetail() { Exception = new Exception("SendDespatchConfirmEmail"), Message = "Start" }, DespatchID);
                
                // The despatch CSV is attached only when a path is returned. Otherwise the email
                // is sent without an attachment.
                string path = attGen.DespatchCSV(DespatchID, dirName);
                // A failed or empty CSV result still lets the confirmation email go out.
                if (!string.IsNullOrEmpty(path))
                {
                    em.AttachementPaths.Add(path);
                }

                return emUtil.SendEmailWithAttachment(em, true);
            }
            catch (Exception ex)
            {
                logMan.LogConsoleErrorWithData(new APP.Utility.Models.LogDetail() { Exception = ex, Message = "SendDespatchConfirmEmail" }, DespatchID);
                wsLog.SaveTextToFileEmailTypewise(logData.ProfileName + " - SendDespatchConfirmEmail Error " + ex.Message.ToString() + Environment.NewLine, logData.FullPath, logData.ProfileName, logData.LogFileName, "General");
            }
            return false;
        }
        /// <summary>
        /// Customize Email Data Based On Criteria
        /// </summary>
        private string customerizeEmailDataBasedOnCriteria(wcfExternalUtility.PendingEmail emailQ, string xmlString)
        {
            // Only statement emails (type 8) are changed. Every other type gets the data string
            // back unchanged.
            if (emailQ.EmailTypeID == 8)
            {
                string fromDate = "";
                string toDate = "";
                string cutoffDate = "";

                // A null Criteria throws here. GenerateEmail's catch turns that into a failed
                // send.
                string[] Criteria = emailQ.Criteria.Split(',');

                var temp = Criteria.FirstOrDefault(s => s.StartsWith("fromDate|"));
                if (temp != null)
                {
                    temp = temp.Replace("fromDate|", "").Trim();
                    fromDate = string.IsNullOrEmpty(temp) ? "" : temp.ToString();
                }

                temp = Criteria.FirstOrDefault(s => s.StartsWith("toDate|"));
                if (temp != null)
                {
                    temp = temp.Replace("toDate|", "").Trim();
                    toDate = string.IsNullOrEmpty(temp) ? "" : temp.ToString();
                }

                temp = Criteria.FirstOrDefault(s => s.StartsWith("cutOffDate|"));
                if (temp != null)
                {
                    temp = temp.Replace("cutOffDate|", "").Trim();
                    cutoffDate = string.IsNullOrEmpty(temp) ? "" : temp.ToString();
                }

                // XDocument.ToString re-serializes the data with indentation, so the returned
                // string can differ in layout from the input while holding the same content.
                XDocument xDoc = XDocument.Parse(xmlString);
                // This expects the root element EmailContent with a child EmailDetail; if either
                // is missing, this throws. StartDate and EndDate are always added, even when
                // empty, but CutOffDate only when it is given.
                xDoc.Element("EmailContent").Element("EmailDetail").Add(new XElement("StartDate", fromDate));
                xDoc.Element("EmailContent").Element("EmailDetail").Add(new XElement("EndDate", toDate));
                if (!string.IsNullOrEmpty(cutoffDate)) xDoc.Element("EmailContent").Element("EmailDetail").Add(new XElement("CutOffDate", cutoffDate));

                // The dates are added exactly as written in the criteria, not parsed, so the
                // template sees the same text that was queued.
                return xDoc.ToString();
            }

            return xmlString;
        }
        #endregion

        #region Campaign Email methods
        /// <summary>
        /// Sends Campaign Pending Emails
        /// </summary>
        /// <param name="EmailCat"></param>
        public void sendCampaignPendingEmails(EmailCategory EmailCat)
        {
            try
            {
                List<wcfExternalUtility.PendingEmail> pendingEmailDets = new List<wcfExternalUtility.PendingEmail>();
                List<wcfExternalUtility.EmailTemplate> emailTemplateList = new List<wcfExternalUtility.EmailTemplate>();

                bool useamazon = false;
                // System setting 1040 selects Amazon SES over SMTP. A missing or unparsable value
                // means SMTP.
                var setting = sysSettings.Where(x => x.ObjectID == 1040).FirstOrDefault();
                // bool.TryParse ignores case, so True and TRUE also enable SES. Any other value
                // leaves useamazon false.
                bool.TryParse(setting == null ? "false" : setting.Value, out useamazon);

                // The general run reads the same queue call. The two runs split its entries by
                // type, with 16 handled here.
                wcfExternalUtility.BusinessObjectOutOfPendingEmailt2eLgMXP tempres = serUtil.ExternalUtility.EmailPendingList(serUtil.ExternalUtilityAuthentication, (int)EmailCat);
                // Only type 16 (campaign) entries are processed here.
                if (!tempres.IsError && tempres.BusinessObjectList.Count() > 0)
                    pendingEmailDets = tempres.BusinessObjectList.Where(p => p.EmailTypeID == 16).ToList();
                else if (tempres.IsError) { /* Error loading data */ wsLog.SaveTextToFileEmailTypewise(logData.ProfileName + " - Error : " + tempres.ErrorMessage, logData.FullPath, logData.ProfileName, logData.LogFileName, "Campaign"); throw new Exception(tempres.ErrorMessage); }

                if (pendingEmailDets.Count > 0)
                {
                    // After the filter above this test always holds, so every loaded entry is
                    // processed.
                    if (pendingEmailDets.Where(e => e.EmailTypeID == 16).ToList().Count() > 0)
                        foreach (var emailQ in pendingEmailDets)
                        {
                            // Entries are handled one after another. The multi-thread branch
                            // finishes its threads before the next entry, but a batch below
                            // BatchSize runs on a thread that is not waited for and may still be
                            // sending when the next entry starts.
                            wcfExternalUtility.ExternalUtilitySearchParams param = new wcfExternalUtility.ExternalUtilitySearchParams()
                            {
                                OwnerID = (int)emailQ.OwnerID,
                                EmailTypeID = emailQ.EmailTypeID
                            };
                            // The campaign template is looked up by the queue entry's OwnerID,
                            // which is the campaign ID.
                            var emailTempResults = serUtil.ExternalUtility.CampaignEmailTemplateList(param.OwnerID, serUtil.ExternalUtilityAuthentication);
                            // A missing or empty template list marks the entry 5. IsError is not
                            // checked, so an error result with no list takes the same path.
                            if (emailTempResults != null && emailTempResults.BusinessObjectList != null && emailTempResults.BusinessObjectList.Count() > 0)
                            {
                                // Only the first template returned for the campaign is used.
                                wcfExternalUtility.CampaignEmailTemplate CampaignTempDetails = emailTempResults.BusinessObjectList[0];

                                // The batch size caps how many prospects are loaded per run. A
                                // missing template leaves it at 0.
                                int BatchSize = 0;
                                if (CampaignTempDetails != null)
                                {
                                    BatchSize = CampaignTempDetails.BatchSize;
                                }

                                // The prospect load uses the campaign ID and the template's batch
                                // size. Its first result element carries the prospects to send now
                                // and the number still pending.
                                var prospects = serUtil.ExternalUtility.LoadProspectByCampaign(
                                    new wcfExternalUtility.CampaignEmailSendSearchParam()
                                    {
                                        BatchSize = BatchSize,
                                        CampaignID = (int)emailQ.OwnerID
                                    }, serUtil.ExternalUtilityAuthentication);

                                // When the prospect load fails or returns nothing, no email is
                                // sent and the entry's status is not updated here.
                                if (!prospects.IsError && prospects.BusinessObjectList != null && prospects.BusinessObjectList.Count() > 0)
                                {
                                    wcfExternalUtility.EmaiCampaignProspectResult businessres = prospects.BusinessObjectList[0];
                                    int prospectCount = businessres.Prospects.Count();
                                    bool isthreadRunning = true;
                                    // MaximumNumberOfThreads must be an integer when present. A
                                    // non-numeric value throws and ends the whole campaign run
                                    // through the outer catch.
                                    string thrNumStr = ConfigurationManager.AppSettings["MaximumNumberOfThreads"];
                                    // A configured value of 0 makes the chunk-size division below
                                    // throw, which also ends the run.
                                    int thrNum = 10;
                                    if (thrNumStr != null)
                                    {
                                        thrNum = Convert.ToInt32(thrNumStr);
                                    }

                                    List<wcfExternalUtility.ProspectDetails> EmailProspects = null;

                                    EmailProspects = businessres.Prospects.ToList();

                                    // Without a company row CompDet is null and the initializer
                                    // below throws, ending the campaign run.
                                    DataRow CompDet = CompanyInfo != null && CompanyInfo.Rows.Count > 0 ? CompanyInfo.Rows[0] : null;
                                    // When the template names a sending employee (FromEmployeeId >
                                    // 0), that employee's address and decrypted password replace
                                    // the company sender. The server, SSL setting and trading name
                                    // still come from the company row.
                                    wcfUtilityService.Company cmpinfo = new wcfUtilityService.Company()
                                    {
                                        IsSSLEnabled = !Convert.IsDBNull(CompDet["bSSL"]) && Convert.ToBoolean(CompDet["bSSL"]),
                                        EmailSender = CampaignTempDetails.FromEmployeeId > 0 ? CampaignTempDetails.FromEmailAddress : Convert.IsDBNull(CompDet["EmailSender"]) ? "" : CompDet["EmailSender"].ToString(),
                                        OutgoingServer = Convert.IsDBNull(CompDet["OutgoingServer"]) ? "" : CompDet["OutgoingServer"].ToString(),
                                        Password = CampaignTempDetails.FromEmployeeId > 0 ? new APP.Utility.EncryptionManager().DecryptString(CampaignTempDetails.FromEmailPassword) : Convert.IsDBNull(CompDet["Password"]) ? "" : CompDet["Password"].ToString(),
                                        TradingName = Convert.IsDBNull(CompDet["TradingName"]) ? "" : CompDet["TradingName"].ToString()
                                    };

                                    // When there are fewer prospects than the batch size, they are
                                    // sent on a single background thread that is not awaited.
                                    // Otherwise the list is split across up to
                                    // MaximumNumberOfThreads threads, which default to 10.
                                    if (EmailProspects.Count < BatchSize)
                                    {
                                        // The single thread gets the whole prospect list and the
                                        // pending count reported by the service. With BatchSize 0
                                        // the test above is never true, so those prospects always
                                        // take the multi-thread branch.
                                        var usebatchthread = new Thread(() => ManageCampaignBatchEmails(EmailProspects, cmpinfo, emailQ, CampaignTempDetails, useamazon, businessres.PendingProspectCount));
                                        usebatchthread.Start();
                                    }
                                    else
                                    {
                                        // Prospects are split into equal chunks, one per thread,
                                        // rounded up so that no prospect is left over. For
                                        // example, 95 prospects with 10 threads gives chunks of
                                        // 10: nine full chunks and a last chunk of 5.
                                        int threadCustomerCount = (int)Math.Ceiling((decimal)EmailProspects.Count() / thrNum);
                                        List<Thread> threads = new List<Thread>();
                                        // Running offset into the prospect list. It grows by one
                                        // chunk for each thread started.
                                        int totalProDownloaded = 0;

                                        for (int indx = 0; indx < thrNum; indx++)
                                        {
                                            // For example, 7 prospects and 10 threads give a chunk
                                            // size of 1, so seven threads start and the loop stops
                                            // at the eighth, which finds no prospects.
                                            List<wcfExternalUtility.ProspectDetails> threadprospects = EmailProspects.Skip(totalProDownloaded).Take(threadCustomerCount).ToList();

                                            // Stops early once the list runs out, so fewer threads
                                            // than thrNum are created when there are fewer
                                            // prospects than threads times chunk size.
                                            if (threadprospects.Count == 0)
                                                break;

                                            // The offset advances by the full chunk size, so each
                                            // thread gets a slice that does not overlap any other.
                                            totalProDownloaded += threadCustomerCount;
                                            // threadprospects is declared inside the loop, so each
                                            // lambda captures its own slice rather than the last
                                            // one.
                                            var batchthread = new Thread(() => ManageCampaignBatchEmails(threadprospects, cmpinfo, emailQ, CampaignTempDetails, useamazon, businessres.PendingProspectCount));
                                            batchthread.Start();

                                            // Only started threads are collected. The list is
                                            // empty only when there were no prospects at all.
                                            threads.Add(batchthread);
                                        }
                                        if (threads.Count > 0)
                                            threads.WaitAll();
                                    }
                                }
                            }
                            else
                            {
                                // A campaign without a template is marked not sendable (5), like a
                                // general entry without a recipient.
                                UpdatePendingEmailStatus((int)emailQ.ObjectID, 5);
                                logMan.LogConsoleErrorWithData(new APP.Utility.Models.LogDetail() { Exception = new Exception("Failed"), Message = "sendCampaignPendingEmails:receiver email not set" }, emailQ);
                                wsLog.SaveTextToFileEmailTypewise(logData.ProfileName + " - sendCampaignPendingEmails - Receiver Email Not Set - Owner ID " + ((int)emailQ.OwnerID).ToString(), logData.FullPath, logData.ProfileName, logData.LogFileName, "Campaign");
                            }
                        }
                }

                if (!string.IsNullOrEmpty(dirName))
                {
                    DirectoryInfo deleteFolder = new DirectoryInfo(dirName);
                    deleteFolder.Delete();
                }
            }
            catch (Exception ex)
            {
                logMan.LogConsoleErrorWithData(new APP.Utility.Models.LogDetail() { Exception = ex, Message = "sendCampaignPendingEmails" }, null);
                wsLog.SaveTextToFileEmailTypewise(logData.ProfileName + " - sendCampaignPendingEmails Error " + ex.Message.ToString() + Environment.NewLine, logData.FullPath, logData.ProfileName, logData.LogFileName, "General");
                // The exception is rethrown so that the caller sees the failure after it has been
                // logged.
                throw ex;
            }
        }
        /// <summary>
        /// Generates Campaign Email
        /// </summary>
        private bool GenerateCampaignEmailOld(wcfExternalUtility.PendingEmail emailQ, string emailContent, string subject, string emailReceiver, string emailUser, string bccEmail, string companyName, string companyAddress, string contactName, string ReplyEmail, EmailTrackingModel etrackModel, string FromName, string contactTitle, string contactFirstName, string contactMiddleName, string contactLastName, wcfUtilityService.Company cmpInfo, bool useamazon, string referenceid, out string amazonmessageid)
        {
            // The out value stays null unless the SES branch runs and returns an ID.
            amazonmessageid = null;

            try
            {
                DataRow CompDet = CompanyInfo != null && CompanyInfo.Rows.Count > 0 ? CompanyInfo.Rows[0] : null;

                int port = 25;
                try { port = int.Parse(Convert.IsDBNull(CompDet["Port"]) ? "0" : CompDet["Port"].ToString()); } catch (Exception ex) { wsLog.SaveTextToFileEmailTypewise(logData.ProfileName + " - " + ex.Message.ToString() + Environment.NewLine, logData.FullPath, logData.ProfileName, logData.LogFileName, "Campaign"); }
                string unsubscriptionText = "";
                string forwardText = "";
                string text = "";
                string url = "";
                List<string> emHeaderStrings = new List<string>();
                // Tracking is added only when a tracking model is given. Without it, the body gets
                // no open pixel or reply marker, and the header carries only the empty tag pair.
                if (etrackModel != null)
                {
                    StringBuilder strBuilder = new StringBuilder();
                    strBuilder.Append(emailContent);
                    // CentralLoginURL is used as a prefix with no separator added, so a base URL
                    // ending in a slash gives paths such as Email/Open directly after it.
                    string CentralLoginURL = Convert.IsDBNull(CompDet["CentralLoginURL"]) ? "" : CompDet["CentralLoginURL"].ToString();
                    // Tracking links carry dealer code, campaign prospect list, prospect, contact
                    // and communication IDs as query values, concatenated without URL encoding.
                    string eread_al = CentralLoginURL + "Email/Open?dcode=" + serUtil.DealerCode + "&cpid=" + etrackModel.CampaignProspectListId + "&pid=" + etrackModel.ProspectId + "&cntctid=" + etrackModel.ContactId + "&ccomid=" + etrackModel.ContactCommunicationId;
                    // The open-tracking pixel is a hidden 1x1 image whose source is the Email/Open
                    // link built above.
                    string img = "<img id=\"img_eread\" src=\"" + eread_al + "\" style=\"display: none\" width=\"1\" height=\"1\" border=\"0\"/>";

                    // The unsubscribe and click links also carry the receiver address. The forward
                    // link carries the contact name instead.
                    string unsubscr = CentralLoginURL + "Email/Unsubscribe?dcode=" + serUtil.DealerCode + "&cpid=" + etrackModel.CampaignProspectListId + "&pid=" + etrackModel.ProspectId + "&cntctid=" + etrackModel.ContactId + "&ccomid=" + etrackModel.ContactCommunicationId + "&email=" + emailReceiver;

                    unsubscriptionText = "<a href=\"" + unsubscr + "\">Unsubscribe</a>";

                    string forward = CentralLoginURL + "Email/Forward?dcode=" + serUtil.DealerCode + "&cpid=" + etrackModel.CampaignProspectListId + "&pid=" + etrackModel.ProspectId + "&cntctid=" + etrackModel.ContactId + "&ccomid=" + etrackModel.ContactCommunicationId + "&contactName=" + contactName;
                    forwardText = "<a href=\"" + forward + "\">Forward</a>";

                    url = CentralLoginURL + "Email/LinkClick?dcode=" + serUtil.DealerCode + "&cpid=" + etrackModel.CampaignProspectListId + "&pid=" + etrackModel.ProspectId + "&cntctid=" + etrackModel.ContactId + "&ccomid=" + etrackModel.ContactCommunicationId + "&email=" + emailReceiver;

                    // Both hidden images are appended after the template content, each followed by
                    // a line break.
                    strBuilder.AppendLine(img);

                    // The hidden reply marker embeds the same four tracking IDs between _reply_
                    // tags.
                    strBuilder.AppendLine("<img id=\"_reply_" + etrackModel.CampaignProspectListId.ToString() + "_" + etrackModel.ProspectId.ToString() + "_" + etrackModel.ContactId.ToString() + "_" + etrackModel.ContactCommunicationId.ToString() + "_reply_\" src=\"#\" style=\"display: none\" width=\"1\" height=\"1\" border=\"0\"/>");

                    emailContent = strBuilder.ToString();
                    // Header parts are added in this order: dealer code, campaign prospect list,
                    // prospect, contact and communication. Joined with '#', dealer DC and IDs 11,
                    // 22, 33 and 44 read DC#11#22#33#44.
                    emHeaderStrings.Add(serUtil.DealerCode);
                    emHeaderStrings.Add(etrackModel.CampaignProspectListId.ToString());
                    emHeaderStrings.Add(etrackModel.ProspectId.ToString());
                    emHeaderStrings.Add(etrackModel.ContactId.ToString());
                    emHeaderStrings.Add(etrackModel.ContactCommunicationId.ToString());
                }

                if (cmpInfo != null && !string.IsNullOrEmpty(cmpInfo.EmailSender))
                {
                    // The subject supports company name, first, middle, last and main contact
                    // name. Title, CompanyAddress and Date are replaced only in the body.
                    string subject2 = subject.Replace("@@CompanyName()@@", companyName).Replace("@@FirstName()@@", contactFirstName).Replace("@@MiddleName()@@", contactMiddleName).Replace("@@LastName()@@", contactLastName).Replace("@@MainContactName()@@", contactName);

                    // Unlike general emails, campaign mail carries a display name and a reply-to
                    // address from the campaign template.
                    Email email = new Email()
                    {
                        Body = emailContent,
                        EnableSSL = cmpInfo.IsSSLEnabled,
                        From = cmpInfo.EmailSender,
                        FromName = FromName,
                        Host = cmpInfo.OutgoingServer,
                        IsBodyHtml = true,
                        Password = cmpInfo.Password,
                        Port = port,
                        Subject = subject2,
                        To = new List<string>() { string.IsNullOrEmpty(emailReceiver) ? emailUser : emailReceiver },
                        Username = cmpInfo.EmailSender,
                        BCC = bccEmail,
                        ReplyTo = ReplyEmail,
                    };
                    // The header name and value both hold the tracking IDs joined with '#'. The
                    // list is empty when there is no tracking model.
                    email.Headers.Add(new EmailHeader()
                    {
                        Name = "<emailcampaigndata>" + string.Join("#", emHeaderStrings) + "</emailcampaigndata>",
                        Value = string.Join("#", emHeaderStrings)
                    });

                    if (!string.IsNullOrEmpty(emailUser) && !email.To.Contains(emailUser)) email.CC = emailUser;

                    email.Body = email.Body.Replace("@@CompanyName()@@", companyName);
                    email.Body = email.Body.Replace("@@CompanyAddress()@@", companyAddress);
                    email.Body = email.Body.Replace("@@MainContactName()@@", contactName);
                    // Today's date is written as dd/MMM/yyyy, with the month as an abbreviated
                    // name in the current culture.
                    email.Body = email.Body.Replace("@@Date()@@", DateTime.Today.Date.ToString("dd/MMM/yyyy"));
                    email.Body = email.Body.Replace("@@Title()@@", contactTitle);
                    email.Body = email.Body.Replace("@@FirstName()@@", contactFirstName);
                    email.Body = email.Body.Replace("@@MiddleName()@@", contactMiddleName);
                    email.Body = email.Body.Replace("@@LastName()@@", contactLastName);
                    // Without tracking, the @@Unsubscribe()@@ and @@Forward()@@ placeholders stay
                    // in the body as literal text.
                    if (etrackModel != null && unsubscriptionText.Length > 0)
                    {
                        email.Body = email.Body.Replace("@@Unsubscribe()@@", unsubscriptionText);
                    }

                    if (etrackModel != null && forwardText.Length > 0)
                    {
                        email.Body = email.Body.Replace("@@Forward()@@", forwardText);
                    }

                    // Link placeholders look like @@url(#tag,name,link#)@@. Only the first #...#
                    // group is read, and it must split into exactly three comma parts or the
                    // placeholder is left as is.
                    var matches = Regex.Matches(email.Body, "@@url\\((.*?)\\)@@", RegexOptions.IgnoreCase);
                    // For example, @@url(#promo,View offer,target#)@@ becomes a link labelled View
                    // offer that points to the click URL with statusTag=promo, redirectUrl=target
                    // and refid appended.
                    foreach (Match match in matches)
                    {
                        string message = match.Value;
                        // Each match starts again from the base click URL, so query values from an
                        // earlier link do not carry over.
                        string url1 = url;
                        var matches1 = Regex.Matches(message, "#(.*?)#", RegexOptions.IgnoreCase);
                        if (matches1.Count > 0)
                        {
                            string urlParams = matches1[0].Groups[1].Value;
                            string[] urlStrings = urlParams.Split(',');
                            if (urlStrings.Length == 3)
                            {
                                string urlTag = urlStrings[0];
                                string urlName = urlStrings[1];
                                string urlLink = urlStrings[2];
                                url1 += "&statusTag=" + urlTag + "&redirectUrl=" + urlLink + "&refid=" + referenceid;
                                text = "<a href=\"" + url1 + "\">" + urlName + "</a>";
                                // Replace swaps every occurrence of the matched text, so identical
                                // placeholders all become the same link.
                                email.Body = email.Body.Replace(message, text);
                            }
                        }
                    }

                    if (useamazon)
                    {
                        string accessKey = "";
                        string secretKey = "";
                        string regionEndpoint = "";

                        DataRow r = CompanyInfo != null && CompanyInfo.Rows.Count > 0 ? CompanyInfo.Rows[0] : null;

                        // The Amazon credentials come from the first company row.
                        if (CompDet != null)
                        {
                            accessKey = Convert.ToString(r["AmazonAccessKey"]);
                            secretKey = Convert.ToString(r["AmazonSecretKey"]);
                            regionEndpoint = Convert.ToString(r["RegionEndPoint"]);
                        }

                        // The SES call returns a message ID, which is passed out to the caller
                        // through the out parameter.
                        var result = emUtil.SendAmazonEmail(email, accessKey, secretKey, regionEndpoint);
                        amazonmessageid = result;
                        // A null message ID is treated as a failed send.
                        return result != null;
                    }
                    else
                    {
                        return emUtil.SendEmail(email);
                    }

                }
            }
            catch (Exception ex)
            {
                logMan.LogConsoleErrorWithData(new APP.Utility.Models.LogDetail() { Exception = ex, Message = "GenerateCampaignEmail" }, emailContent);
                wsLog.SaveTextToFileEmailTypewise(logData.ProfileName + " - GenerateCampaignEmail Error " + ex.Message.ToString() + Environment.NewLine, logData.FullPath, logData.ProfileName, logData.LogFileName, "Campaign");
            }

            // Reached after an exception or when there is no sender address.
            return false;
        }
        /// <summary>
        /// This method does manage those batch email sending process record to record         
        /// </summary>
        /// <param name="prospectslist"></param>
        /// <param name="cmpinfo"></param>
        /// <param name="emailQ"></param>
        /// <param name="CampaignTempDetails"></param>
        /// <param name="useamazon"></param>
        /// <param name="pendingProspectCount"></param>
        private void ManageCampaignBatchEmails(List<wcfExternalUtility.ProspectDetails> prospectslist, wcfUtilityService.Company cmpinfo, wcfExternalUtility.PendingEmail emailQ, wcfExternalUtility.CampaignEmailTemplate CampaignTempDetails, bool useamazon, int pendingProspectCount)
        {
            try
            {
                // The count is taken once, so the index decrement below can repeat a prospect
                // without the loop bound changing.
                int prospectcount = prospectslist.Count();
                // Prospects are sent one at a time, in list order, on whichever thread runs this
                // method.
                for (int index = 0; index < prospectcount; index++)
                {
                    // A new reference ID per prospect ties the click-tracking links to the history
                    // record written below.
                    string referenceid = Guid.NewGuid().ToString();
                    // A fresh parameter object is built for each prospect. The company settings,
                    // queue entry and campaign template are shared by all of them, and only the
                    // prospect fields and the reference ID change.
                    GenerateCampaignEmailParam param = new GenerateCampaignEmailParam()
                    {
                        CompanyInfo = cmpinfo,
                        EmailQueue = emailQ,
                        EmailContent = CampaignTempDetails.TemplateContent,
                        Subject = CampaignTempDetails.EmailSubject,
                        EmailReceiver = prospectslist[index].Receiver,
                        BCCEmail = CampaignTempDetails.BccEmail,
                        CompanyName = prospectslist[index].CompanyName,
                        CompanyAddress = prospectslist[index].Address,
                        ContactName = prospectslist[index].ContactPerson,
                        ReplyEmail = CampaignTempDetails.ReplyTo,
                        FromName = CampaignTempDetails.FromName,
                        ContactTitle = prospectslist[index].ContactTitle,
                        ContactFirstName = prospectslist[index].ContactFirstName,
                        bUseAmazon = useamazon,
                        ReferenceId = referenceid,
                        TrackingParam = new EmailTrackingModel()
                        {
                            DealerCode = serUtil.DealerCode,
                            CampaignProspectListId = prospectslist[index].CampaignProspectListID,
                            ProspectId = prospectslist[index].CustomerID,
                            ContactId = prospectslist[index].ContactID,
                            ContactCommunicationId = prospectslist[index].ContactCommunicationID
                        }
                    };
                    // The parameter is never null here, so the result is always a result object
                    // with at least a success flag.
                    var emailRes = GenerateCampaignEmail(param);
                    // A history record is written for every prospect: campaign status 5 on
                    // success, -1 on failure. Rate-limit retries and quota stops write none.
                    APP.Utility.wcfMarketing.CustomerCommunicationHistory CustomerComHistory = new APP.Utility.wcfMarketing.CustomerCommunicationHistory();

                    if (emailRes.IsSuccess)
                    {
                        CustomerComHistory.CampaignProspectEmailStatusId = prospectslist[index].CampaignProspectEmailStatusId;
                        CustomerComHistory.CustomerID = prospectslist[index].CustomerID;
                        CustomerComHistory.CampaignProspectListID = prospectslist[index].CampaignProspectListID;
                        CustomerComHistory.ContactID = prospectslist[index].ContactID;
                        CustomerComHistory.ReceiverAddress = prospectslist[index].Receiver;
                        CustomerComHistory.CreatedDate = DateTime.Now;
                        CustomerComHistory.CampaignID = (int)emailQ.OwnerID;
                        CustomerComHistory.ProspectTypeID = prospectslist[index].ProspectTypeID;
                        CustomerComHistory.ActivityTypeID = 4;
                        CustomerComHistory.CampaignEmailStatus = 5;
                        CustomerComHistory.DealerCode = serUtil.DealerCode;
                        CustomerComHistory.ContactCommunicationId = prospectslist[index].ContactCommunicationID;
                        CustomerComHistory.AmazonMessageId = useamazon ? emailRes.AmazonMessageId : null;
                        CustomerComHistory.ReferenceId = referenceid;
                        // The history call is not checked for errors. An exception from it ends
                        // this thread's batch through the catch below.
                        serUtil.MarketingUtility.AddMarketingEmailtoCommunicationHistory(CustomerComHistory, serUtil.MarketingUtilityAuthentication);
                    }
                    else
                    {
                        // The error text is matched exactly. A daily quota stop updates the
                        // campaign's Amazon status and ends this thread's batch, so the remaining
                        // prospects are not sent and the queue is not completed from this thread.
                        if (emailRes.ErrorMessage == "Daily message quota exceeded.")
                        {
                            UpdateEmailStatusForAmazon((int)emailQ.OwnerID, 1);
                            return;
                        }
                        else if (emailRes.ErrorMessage == "Maximum sending rate exceeded.")
                        {
                            // Decrementing the index makes the loop retry the same prospect on its
                            // next pass, so a rate-limited send is retried rather than recorded as
                            // failed.
                            index--;
                        }
                        else
                        {
                            CustomerComHistory.CampaignProspectEmailStatusId = prospectslist[index].CampaignProspectEmailStatusId;
                            CustomerComHistory.CustomerID = prospectslist[index].CustomerID;
                            CustomerComHistory.CampaignProspectListID = prospectslist[index].CampaignProspectListID;
                            CustomerComHistory.ContactID = prospectslist[index].ContactID;
                            CustomerComHistory.ReceiverAddress = prospectslist[index].Receiver;
                            CustomerComHistory.CreatedDate = DateTime.Now;
                            CustomerComHistory.CampaignID = (int)emailQ.OwnerID;
                            CustomerComHistory.ProspectTypeID = prospectslist[index].ProspectTypeID;
                            CustomerComHistory.ActivityTypeID = 4;
                            CustomerComHistory.CampaignEmailStatus = -1;
                            CustomerComHistory.DealerCode = serUtil.DealerCode;
                            CustomerComHistory.ContactCommunicationId = prospectslist[index].ContactCommunicationID;
                            CustomerComHistory.AmazonMessageId = useamazon ? emailRes.AmazonMessageId : null;
                            CustomerComHistory.ReferenceId = referenceid;
                            serUtil.MarketingUtility.AddMarketingEmailtoCommunicationHistory(CustomerComHistory, serUtil.MarketingUtilityAuthentication);
                        }
                    }
                }

                // The queue entry is marked complete only when the service reported prospects
                // still pending, and only after every prospect in this batch was attempted.
                if (pendingProspectCount > 0)
                    CompleteQueueMarketingCampaign((int)emailQ.ObjectID, (int)emailQ.OwnerID, 2);
            }
            catch (Exception ex)
            {
                // An exception ends this thread's remaining prospects and is only logged, because
                // nothing awaits the thread.
                APP.Utility.LogManager.LogConsoleErrorWithData(new APP.Utility.Models.LogDetail() { Exception = ex, Message = "ManageCampaignBatchEmails" }, null);
            }
        }
        /// <summary>
        /// Generates Campaign Email
        /// </summary>
        /// <param name="param"></param>
        /// <returns></returns>
        private EmailSendResult GenerateCampaignEmail(GenerateCampaignEmailParam param)
        {
            try
            {
                // A null parameter returns null rather than a result object. The caller reads
                // IsSuccess on the result.
                if (param == null)
                    return null;

                // Port and the tracking base URL come from the shared company row. The sender,
                // password, server and SSL flag come from param.CompanyInfo instead.
                DataRow CompDet = CompanyInfo != null && CompanyInfo.Rows.Count > 0 ? CompanyInfo.Rows[0] : null;

                int port = 25;
                // A bad port value is ignored here without logging.
                try { port = int.Parse(Convert.IsDBNull(CompDet["Port"]) ? "0" : CompDet["Port"].ToString()); } catch (Exception) { }
                string unsubscriptionText = "";
                string forwardText = "";
                string text = "";
                string url = "";
                List<string> emHeaderStrings = new List<string>();
                if (param.TrackingParam != null)
                {
                    StringBuilder strBuilder = new StringBuilder();
                    strBuilder.Append(param.EmailContent);
                    string CentralLoginURL = Convert.IsDBNull(CompDet["CentralLoginURL"]) ? "" : CompDet["CentralLoginURL"].ToString();
                    // The four tracking IDs come from param.TrackingParam, but the dealer code in
                    // the links is read from serUtil, not from the tracking model.
                    string eread_al = CentralLoginURL + "Email/Open?dcode=" + serUtil.DealerCode + "&cpid=" + param.TrackingParam.CampaignProspectListId + "&pid=" + param.TrackingParam.ProspectId + "&cntctid=" + param.TrackingParam.ContactId + "&ccomid=" + param.TrackingParam.ContactCommunicationId;
                    string img = "<img id=\"img_eread\" src=\"" + eread_al + "\" style=\"display: none\" width=\"1\" height=\"1\" border=\"0\"/>";

                    string unsubscr = CentralLoginURL + "Email/Unsubscribe?dcode=" + serUtil.DealerCode + "&cpid=" + param.TrackingParam.CampaignProspectListId + "&pid=" + param.TrackingParam.ProspectId + "&cntctid=" + param.TrackingParam.ContactId + "&ccomid=" + param.TrackingParam.ContactCommunicationId + "&email=" + param.EmailReceiver;

                    unsubscriptionText = "<a href=\"" + unsubscr + "\">Unsubscribe</a>";

                    string forward = CentralLoginURL + "Email/Forward?dcode=" + serUtil.DealerCode + "&cpid=" + param.TrackingParam.CampaignProspectListId + "&pid=" + param.TrackingParam.ProspectId + "&cntctid=" + param.TrackingParam.ContactId + "&ccomid=" + param.TrackingParam.ContactCommunicationId + "&contactName=" + param.ContactName;
                    forwardText = "<a href=\"" + forward + "\">Forward</a>";

                    url = CentralLoginURL + "Email/LinkClick?dcode=" + serUtil.DealerCode + "&cpid=" + param.TrackingParam.CampaignProspectListId + "&pid=" + param.TrackingParam.ProspectId + "&cntctid=" + param.TrackingParam.ContactId + "&ccomid=" + param.TrackingParam.ContactCommunicationId + "&email=" + param.EmailReceiver;

                    strBuilder.AppendLine(img);

                    strBuilder.AppendLine("<img id=\"_reply_" + param.TrackingParam.CampaignProspectListId.ToString() + "_" + param.TrackingParam.ProspectId.ToString() + "_" + param.TrackingParam.ContactId.ToString() + "_" + param.TrackingParam.ContactCommunicationId.ToString() + "_reply_\" src=\"#\" style=\"display: none\" width=\"1\" height=\"1\" border=\"0\"/>");

                    // The content with the tracking images replaces param.EmailContent on the
                    // parameter object before the email is built from it.
                    param.EmailContent = strBuilder.ToString();
                    emHeaderStrings.Add(serUtil.DealerCode);
                    emHeaderStrings.Add(param.TrackingParam.CampaignProspectListId.ToString());
                    emHeaderStrings.Add(param.TrackingParam.ProspectId.ToString());
                    emHeaderStrings.Add(param.TrackingParam.ContactId.ToString());
                    emHeaderStrings.Add(param.TrackingParam.ContactCommunicationId.ToString());
                }

                // Without a sender address, sending is skipped and the method falls through to the
                // failure result at the end.
                if (param.CompanyInfo != null && !string.IsNullOrEmpty(param.CompanyInfo.EmailSender))
                {
                    string subject2 = param.Subject.Replace("@@CompanyName()@@", param.CompanyName).Replace("@@FirstName()@@", param.ContactFirstName).Replace("@@MiddleName()@@", param.ContactMiddleName).Replace("@@LastName()@@", param.ContactLastName).Replace("@@MainContactName()@@", param.ContactName);

                    Email email = new Email()
                    {
                        Body = param.EmailContent,
                        EnableSSL = param.CompanyInfo.IsSSLEnabled,
                        From = param.CompanyInfo.EmailSender,
                        FromName = param.FromName,
                        Host = param.CompanyInfo.OutgoingServer,
                        IsBodyHtml = true,
                        Password = param.CompanyInfo.Password,
                        Port = port,
                        Subject = subject2,
                        To = new List<string>() { string.IsNullOrEmpty(param.EmailReceiver) ? param.EmailUser : param.EmailReceiver },
                        Username = param.CompanyInfo.EmailSender,
                        BCC = param.BCCEmail,
                        ReplyTo = param.ReplyEmail,
                    };
                    // The header name wraps the '#'-joined tracking IDs in emailcampaigndata tags,
                    // and the value holds the same IDs without the tags.
                    email.Headers.Add(new EmailHeader()
                    {
                        Name = "<emailcampaigndata>" + string.Join("#", emHeaderStrings) + "</emailcampaigndata>",
                        Value = string.Join("#", emHeaderStrings)
                    });

                    // The CC address is added only when EmailUser is set and differs from the To
                    // address.
                    if (!string.IsNullOrEmpty(param.EmailUser) && !email.To.Contains(param.EmailUser)) email.CC = param.EmailUser;

                    email.Body = email.Body.Replace("@@CompanyName()@@", param.CompanyName);
                    email.Body = email.Body.Replace("@@CompanyAddress()@@", param.CompanyAddress);
                    email.Body = email.Body.Replace("@@MainContactName()@@", param.ContactName);
                    email.Body = email.Body.Replace("@@Date()@@", DateTime.Today.Date.ToString("dd/MMM/yyyy"));
                    email.Body = email.Body.Replace("@@Title()@@", param.ContactTitle);
                    email.Body = email.Body.Replace("@@FirstName()@@", param.ContactFirstName);
                    email.Body = email.Body.Replace("@@MiddleName()@@", param.ContactMiddleName);
                    email.Body = email.Body.Replace("@@LastName()@@", param.ContactLastName);
                    if (param.TrackingParam != null && unsubscriptionText.Length > 0)
                    {
                        email.Body = email.Body.Replace("@@Unsubscribe()@@", unsubscriptionText);
                    }

                    if (param.TrackingParam != null && forwardText.Length > 0)
                    {
                        email.Body = email.Body.Replace("@@Forward()@@", forwardText);
                    }

                    var matches = Regex.Matches(email.Body, "@@url\\((.*?)\\)@@", RegexOptions.IgnoreCase);
                    foreach (Match match in matches)
                    {
                        string message = match.Value;
                        string url1 = url;
                        var matches1 = Regex.Matches(message, "#(.*?)#", RegexOptions.IgnoreCase);
                        if (matches1.Count > 0)
                        {
                            string urlParams = matches1[0].Groups[1].Value;
                            string[] urlStrings = urlParams.Split(',');
                            if (urlStrings.Length == 3)
                            {
                                string urlTag = urlStrings[0];
                                string urlName = urlStrings[1];
                                string urlLink = urlStrings[2];
                                url1 += "&statusTag=" + urlTag + "&redirectUrl=" + urlLink + "&refid=" + param.ReferenceId;
                                text = "<a href=\"" + url1 + "\">" + urlName + "</a>";
                                email.Body = email.Body.Replace(message, text);
                            }
                        }
                    }

                    // With SES the result carries the message ID and any error text that the batch
                    // loop checks for quota and rate limits.
                    if (param.bUseAmazon)
                    {
                        // This SES call receives the whole company table rather than separate
                        // keys. Its result, including the error text, is returned as is to the
                        // batch loop.
                        var result = emUtil.SendAmazonEmail(email, CompanyInfo);
                        return result;
                    }
                    else
                    {
                        // An SMTP send reports only success or failure, with no error text.
                        return new EmailSendResult() { IsSuccess = emUtil.SendEmail(email) };
                    }

                }
            }
            catch (Exception ex)
            {
                // param is non-null whenever this catch runs, because a null param returns before
                // any line that can throw.
                APP.Utility.LogManager.LogConsoleErrorWithData(new APP.Utility.Models.LogDetail() { Exception = ex, Message = "GenerateCampaignEmail" }, param.EmailContent);
            }

            // This is also reached when there is no sender address.
            return new EmailSendResult() { IsSuccess = false };
        }
        #endregion

        #region Status Update Methods
        /// <summary>
        /// Updates the processing status of a pending email
        /// </summary>
        /// <param name="id"></param>
        /// <param name="status"></param>
        private void UpdatePendingEmailStatus(int id, int status)
        {
            try
            {
                // The queue entry ID and the new processing status are sent to the external
                // service. A failure is logged and not rethrown, so callers go on as if the status
                // had been updated.
                wcfExternalUtility.ExternalUtilitySearchParams param = new wcfExternalUtility.ExternalUtilitySearchParams() { PendingEmailQueueID = id, ProccessingStatusID = status };
                serUtil.ExternalUtility.UpdatePendingEmailStatus(param, serUtil.ExternalUtilityAuthentication);
            }
            catch (Exception ex)
            {
                APP.Utility.LogManager.LogConsoleErrorWithData(new APP.Utility.Models.LogDetail() { Exception = ex, Message = "UpdatePendingEmailStatus" }, null);
            }
        }
        /// <summary>
        /// Completes a queued marketing campaign
        /// </summary>
        /// <param name="pendingQueueId"></param>
        /// <param name="campaignId"></param>
        /// <param name="status"></param>
        private void CompleteQueueMarketingCampaign(int pendingQueueId, int campaignId, int status)
        {
            try
            {
                // Marks the campaign's queue entry with the given status. A failure is logged
                // only.
                APP.Utility.wcfMarketing.QueueCampaignActionParam param = new APP.Utility.wcfMarketing.QueueCampaignActionParam() { PendingEmailQueueId = pendingQueueId, CampaignId = campaignId, ProcessingStatusId = status };
                // The batch loop passes status 2 when it completes a campaign queue entry.
                serUtil.MarketingUtility.CompleteQueueMarketingCampaign(param, serUtil.MarketingUtilityAuthentication);
            }
            catch (Exception ex)
            {
                APP.Utility.LogManager.LogConsoleErrorWithData(new APP.Utility.Models.LogDetail() { Exception = ex, Message = "UpdatePendingEmailStatus" }, null);
            }
        }
        /// <summary>
        /// Updates the email status after an Amazon sending limit
        /// </summary>
        /// <param name="id"></param>
        /// <param name="type"></param>
        private void UpdateEmailStatusForAmazon(int id, int type)
        {
            try
            {
                // OwnerId is the campaign ID, and the action type tells the service which limit
                // was hit. Type 1 is sent when the daily quota is exceeded.
                wcfExternalUtility.AmazonEmailSendSaveParam param = new wcfExternalUtility.AmazonEmailSendSaveParam() { OwnerId = id, ActionTypeId = type };
                serUtil.ExternalUtility.UpdateEmailStatusForAmazon(param, serUtil.ExternalUtilityAuthentication);
            }
            catch (Exception ex)
            {
                APP.Utility.LogManager.LogConsoleErrorWithData(new APP.Utility.Models.LogDetail() { Exception = ex, Message = "UpdateEmailStatusForAmazon" }, null);
            }
        }
        #endregion

        #region Rental Email Methods
        
        /// <summary>
        /// SendRentalEmail
        /// </summary>
        /// <param name="emailCat"></param>
        public void SendRentalEmail(EmailCategory emailCat)
        {
            try
            {
                List<wcfExternalUtility.PendingEmail> pendingEmailDets = new List<wcfExternalUtility.PendingEmail>();
                List<wcfExternalUtility.EmailTemplate> emailTemplateList = new List<wcfExternalUtility.EmailTemplate>();
                wcfUtilityService.Company cmpinfo = new wcfUtilityService.Company();

                wcfExternalUtility.BusinessObjectOutOfPendingEmailt2eLgMXP tempres = serUtil.ExternalUtility.EmailPendingList(serUtil.ExternalUtilityAuthentication, (int)emailCat);
                // Every entry of the category is processed, with no type filter.
                if (!tempres.IsError && tempres.BusinessObjectList.Count() > 0) pendingEmailDets = tempres.BusinessObjectList.ToList();
                else if (tempres.IsError) { /* Error loading data */ wsLog.SaveTextToFileEmailTypewise(logData.ProfileName + " - Error : " + tempres.ErrorMessage + Environment.NewLine, logData.FullPath, logData.ProfileName, logData.LogFileName, "Rental"); throw new Exception(tempres.ErrorMessage); }

                // The folder and templates are loaded only when entries exist. The print
                // configuration below is fetched on every run, even an empty one.
                if (pendingEmailDets.Count > 0)
                {
                    // Rental templates are loaded by category, not as the full template list.
                    wcfExternalUtility.BusinessObjectOutOfEmailTemplatet2eLgMXP etres = serUtil.ExternalUtility.EmailTemplateListByEmailType(serUtil.ExternalUtilityAuthentication, (int)emailCat);
                    // A template load error stops the run before the print configuration is
                    // fetched and before any entry is sent.
                    if (!etres.IsError && etres.BusinessObjectList.Count() > 0) emailTemplateList = etres.BusinessObjectList.ToList();
                    else if (etres.IsError) { /* Error loading data */ wsLog.SaveTextToFileEmailTypewise(logData.ProfileName + " - Error : " + etres.ErrorMessage + Environment.NewLine, logData.FullPath, logData.ProfileName, logData.LogFileName, "Rental"); throw new Exception(etres.ErrorMessage); }

                    try
                    {
                        String folderPath = wsLog.FolderCreationPath(logData.FullPath, logData.ProfileName, "Rental");
                        String userPath = folderPath + "\\" + DateTime.Now.ToString("yyyyMMdd_HHmm");
                        Directory.CreateDirectory(userPath);
                        // This run folder is set as dirName, but the rental documents are written
                        // under RentalOrderDocuments in the Rental folder by SendEmailForRental.
                        if (Directory.Exists(userPath)) dirName = userPath;
                    }
                    catch (Exception ex)
                    {
                        wsLog.SaveTextToFileEmailTypewise(logData.ProfileName + " - Error in Folder create " + ex.Message.ToString(), logData.FullPath, logData.ProfileName, logData.LogFileName, "Rental");
                    }
                }

                List<Calritro.RentalDocumentGenerate.wcfRental.RentalDocumentConfigurationMapModel> documentMapModel = null;

                // Report type 0 asks for the print configuration. The mapping from the first
                // result is shared by all rental emails in this run. It stays null if the call
                // fails or returns nothing.
                RentalDocumentGenerate.wcfRental.RentalDocumentConfigurationSearchParam searchParams = new RentalDocumentGenerate.wcfRental.RentalDocumentConfigurationSearchParam() { CustomizableReportTypeId = 0 };
                // An exception from this call is not caught per entry. It reaches the outer catch
                // and stops the run.
                RentalDocumentGenerate.wcfRental.BusinessObjectOutOfRentalDocumentConfigurationResultfmXGsXf8 configRes = serUtil.RentalUtility.GetRentalDocumentPrintConfigurationDetails(searchParams, serUtil.RentalUtilityAuthentication);

                // An error result leaves documentMapModel null, and the content generators for
                // types 19 to 22 and 26 then receive null mapping data.
                if (!configRes.IsError)
                {
                    RentalDocumentGenerate.wcfRental.RentalDocumentConfigurationResult[] resultData = configRes.BusinessObjectList;
                    if (resultData != null && resultData.Count() > 0)
                    {
                        RentalDocumentGenerate.wcfRental.RentalDocumentConfigurationResult configResult = resultData[0];
                        // Each mapping entry is copied field by field into the map model type that
                        // the template processor takes.
                        documentMapModel = configResult.MappingDetails.Select(x => new Calritro.RentalDocumentGenerate.wcfRental.RentalDocumentConfigurationMapModel
                        {
                            CustomizableDataMappingId = x.CustomizableDataMappingId,
                            CustomizableReportTypeId = x.CustomizableReportTypeId,
                            DataColumn = x.DataColumn,
                            ReplaceTag = x.ReplaceTag,
                            TabelIndex = x.TabelIndex,
                            TagParent = x.TagParent
                        }).ToList();
                    }
                }

                logMan.LogError(new APP.Utility.Models.LogDetail() { Exception = null, Message = "Email sending process start" });

                // Entries of any type are processed. A type without a case in the switch below is
                // sent with the template HTML unchanged.
                foreach (var emailQ in pendingEmailDets)
                {
                    try
                    {
                        logMan.LogConsoleErrorWithData(new APP.Utility.Models.LogDetail() { Exception = new Exception("Log"), Message = "Generating Email ..." }, emailQ);

                        // Template selection follows the same rule as the general run: English
                        // only, preferring the entry's application when several match.
                        List<wcfExternalUtility.EmailTemplate> tempEmailTemplate = emailTemplateList.Select(s => s).Where(s => s.EmailTypeID == emailQ.EmailTypeID && s.LangCode == "en").ToList();

                        if (tempEmailTemplate.Count > 1)
                        {
                            if (tempEmailTemplate.Exists(s => s.ApplicationID == emailQ.ApplicationID))
                                tempEmailTemplate = tempEmailTemplate.Select(s => s).Where(s => s.ApplicationID == emailQ.ApplicationID).ToList();
                        }

                        if (tempEmailTemplate != null && tempEmailTemplate.Count > 0)
                        {
                            // A null template body is treated as empty. The entry is then skipped,
                            // and its status is not updated.
                            string htmlContent = (tempEmailTemplate[0].TemplateContent) == null ? "" : tempEmailTemplate[0].TemplateContent;
                            if (!string.IsNullOrEmpty(htmlContent))
                            {
                                string emailReceiver = "";
                                string emailSender = "";
                                string subject = tempEmailTemplate[0].EmailSubject;
                                string receiverEmail = "";
                                // Rental recipients come only from the EmailAddress entry in the
                                // criteria. The sender is always empty here.
                                string[] criterias = emailQ.Criteria.Split(',');
                                var receiver = criterias.FirstOrDefault(s => s.StartsWith("EmailAddress|"));
                                receiverEmail = receiver != null ? receiver.Replace("EmailAddress|", "").Trim() : "";
                                emailReceiver = !string.IsNullOrEmpty(receiverEmail) ? receiverEmail : "";

                                // The sender is always empty here, so this test comes down to
                                // whether the criteria named an EmailAddress.
                                if (!string.IsNullOrEmpty(emailReceiver) || !string.IsNullOrEmpty(emailSender))
                                {
                                    // Each rental type fills its template from booking data. Types
                                    // 19 to 22 and 26 to 28 return null or an empty string on
                                    // failure; such an email is not sent and is marked failed.
                                    switch (emailQ.EmailTypeID)
                                    {
                                        case 19: //Agreement
                                            // Types 19 to 22 and 26 fetch the booking's print data
                                            // and merge it into the template. Types 27 and 28 fill
                                            // named placeholders from the criteria and a details
                                            // lookup.
                                            htmlContent = GenerateEmailContentForAgreement(htmlContent, (int)emailQ.OwnerID, emailQ.Criteria, documentMapModel);
                                            break;
                                        case 20:  //Payment Note
                                            htmlContent = GenerateEmailContentForPaymentNote(htmlContent, (int)emailQ.OwnerID, emailQ.Criteria, documentMapModel);
                                            break;
                                        case 21:  //Outbound Note
                                            htmlContent = GenerateEmailContentForDispatchNote(htmlContent, (int)emailQ.OwnerID, emailQ.Criteria, documentMapModel);
                                            break;
                                        case 22:  //Inbound Note
                                            htmlContent = GenerateEmailContentForReturnNote(htmlContent, (int)emailQ.OwnerID, emailQ.Criteria, documentMapModel);
                                            break;
                                        case 26:  //Invoice
                                            htmlContent = GenerateEmailContentForInvoice(htmlContent, (int)emailQ.OwnerID, emailQ.Criteria, documentMapModel);
                                            break;
                                        case 27:// Sim Swap
                                            htmlContent = GenerateEmailContentForRentalSimSwap(htmlContent, (int)emailQ.OwnerID, emailQ.Criteria);
                                            break;
                                        case 28: //DID
                                            htmlContent = GenerateEmailContentForRentalDID(htmlContent, (int)emailQ.OwnerID, emailQ.Criteria);
                                            break;
                                    }

                                    // When content generation produced nothing, SendEmailForRental
                                    // is not called. The template subject is used as it stands,
                                    // and OwnerID doubles as the rental booking ID for the
                                    // attachments.
                                    bool isSuc = !string.IsNullOrEmpty(htmlContent) && SendEmailForRental(emailQ, htmlContent, tempEmailTemplate[0].EmailSubject, emailReceiver, emailSender, tempEmailTemplate[0].BccEmail, emailQ.Criteria, (int)emailQ.OwnerID);

                                    logMan.LogConsoleErrorWithData(new APP.Utility.Models.LogDetail() { Exception = new Exception("Status"), Message = "Email Sending Status" }, isSuc);

                                    wsLog.SaveTextToFileEmailTypewise(logData.ProfileName + " - Rental Email Sending " + (isSuc ? "Successed" : "Failed") + " | Owner ID : " + ((int)emailQ.OwnerID).ToString() + " | Email Sender : " + emailSender.ToString() + " | Email Receiver : " + emailReceiver.ToString(), logData.FullPath, logData.ProfileName, logData.LogFileName, "Rental");

                                    if (isSuc)
                                        UpdatePendingEmailStatus((int)emailQ.ObjectID, 2);
                                    else
                                        UpdatePendingEmailStatus((int)emailQ.ObjectID, 4);

                                }
                                else
                                {
                                    UpdatePendingEmailStatus((int)emailQ.ObjectID, 5);
                                    logMan.LogConsoleErrorWithData(new APP.Utility.Models.LogDetail() { Exception = new Exception("Failed"), Message = "RentalEmails:receiver email not set" }, emailQ);
                                    wsLog.SaveTextToFileEmailTypewise(logData.ProfileName + " - Rental Email Sending Failed - Receiver Email Not Set | Owner ID : " + ((int)emailQ.OwnerID).ToString() + " | Email Sender : " + emailSender.ToString(), logData.FullPath, logData.ProfileName, logData.LogFileName, "Rental");
                                }
                            }
                            else
                            {
                                logMan.LogConsoleErrorWithData(new APP.Utility.Models.LogDetail() { Exception = new Exception("Failed"), Message = "RentalEmails:Dynamic Data nulll" }, htmlContent);
                                wsLog.SaveTextToFileEmailTypewise(logData.ProfileName + " - Rental Email Sending Failed - Dynamic Data Null | Owner ID : " + ((int)emailQ.OwnerID).ToString(), logData.FullPath, logData.ProfileName, logData.LogFileName, "Rental");
                            }
                        }
                        else
                        {
                            UpdatePendingEmailStatus((int)emailQ.ObjectID, 5);
                            logMan.LogConsoleErrorWithData(new APP.Utility.Models.LogDetail() { Exception = new Exception("Failed"), Message = "RentalEmails:Email template not found" }, emailQ);
                            wsLog.SaveTextToFileEmailTypewise(logData.ProfileName + " - Rental Email Sending Failed - Email Template Not Found | Owner ID : " + ((int)emailQ.OwnerID).ToString(), logData.FullPath, logData.ProfileName, logData.LogFileName, "Rental");
                        }
                    }
                    catch (Exception ex)
                    {
                        wsLog.SaveTextToFileEmailTypewise(logData.ProfileName + " - " + ex.Message.ToString(), logData.FullPath, logData.ProfileName, logData.LogFileName, "Rental");
                        // Unlike the general mails, any error on one rental entry stops the whole
                        // run, and the remaining entries wait for the next run.
                        throw ex;
                    }
                }

                // Delete without the recursive flag throws if files remain in the folder.
                if (!string.IsNullOrEmpty(dirName))
                {
                    DirectoryInfo deleteFolder = new DirectoryInfo(dirName);
                    deleteFolder.Delete();
                }
            }
            catch (Exception exx)
            {
                wsLog.SaveTextToFileEmailTypewise(logData.ProfileName + " - sendPendingEmails Error " + exx.Message.ToString() + Environment.NewLine, logData.FullPath, logData.ProfileName, logData.LogFileName, "Rental");
                throw exx;
            }
        }
        /// <summary>
        /// SendEmailForRental
        /// </summary>
        /// <param name="emailQ"></param>
        /// <param name="htmlContent"></param>
        /// <param name="subject"></param>
        /// <param name="emailReceiver"></param>
        /// <param name="emailUser"></param>
        /// <param name="bccEmail"></param>
        /// <param name="criteria"></param>
        /// <param name="rentalbookingid"></param>
        /// <returns></returns>
        private bool SendEmailForRental(wcfExternalUtility.PendingEmail emailQ, string htmlContent, string subject, string emailReceiver, string emailUser, string bccEmail, string criteria, int rentalbookingid)
        {
            try
            {
                // Company settings are read the same way as in GenerateEmail. A missing company
                // row throws, and the method returns false.
                DataRow CompDet = CompanyInfo != null && CompanyInfo.Rows.Count > 0 ? CompanyInfo.Rows[0] : null;
                wcfUtilityService.Company cmpinfo = new wcfUtilityService.Company()
                {
                    IsSSLEnabled = !Convert.IsDBNull(CompDet["bSSL"]) && Convert.ToBoolean(CompDet["bSSL"]),
                    EmailSender = Convert.IsDBNull(CompDet["EmailSender"]) ? "" : CompDet["EmailSender"].ToString(),
                    OutgoingServer = Convert.IsDBNull(CompDet["OutgoingServer"]) ? "" : CompDet["OutgoingServer"].ToString(),
                    Password = Convert.IsDBNull(CompDet["Password"]) ? "" : CompDet["Password"].ToString(),
                    TradingName = Convert.IsDBNull(CompDet["TradingName"]) ? "" : CompDet["TradingName"].ToString()
                };

                int port = 25;
                try { port = int.Parse(Convert.IsDBNull(CompDet["Port"]) ? "0" : CompDet["Port"].ToString()); } catch (Exception ex) { wsLog.SaveTextToFileEmailTypewise(logData.ProfileName + " - " + ex.Message.ToString() + Environment.NewLine, logData.FullPath, logData.ProfileName, logData.LogFileName, "Rental"); }
                // This always holds when called from SendRentalEmail, which checks the receiver
                // before calling.
                if (!string.IsNullOrEmpty(emailReceiver) || !string.IsNullOrEmpty(emailUser))
                {
                    if (cmpinfo != null && !string.IsNullOrEmpty(cmpinfo.EmailSender))
                    {
                        // The rental email has no display name and no reply-to. To holds the
                        // single receiver taken from the criteria.
                        Email email = new Email()
                        {
                            Body = htmlContent,
                            EnableSSL = cmpinfo.IsSSLEnabled,
                            From = cmpinfo.EmailSender,
                            Host = cmpinfo.OutgoingServer,
                            IsBodyHtml = true,
                            Password = cmpinfo.Password,
                            Port = port,
                            Subject = subject,
                            To = new List<string>() { string.IsNullOrEmpty(emailReceiver) ? emailUser : emailReceiver },
                            Username = cmpinfo.EmailSender,
                            BCC = bccEmail
                        };
                        if (!string.IsNullOrEmpty(emailUser) && !email.To.Contains(emailUser)) email.CC = emailUser;

                        Calritro.RentalDocumentGenerate.RentalAttachmentGenerator rentalGen = new Calritro.RentalDocumentGenerate.RentalAttachmentGenerator();

                        // Rental documents are kept under the Rental folder for the profile, not
                        // under the run's dirName.
                        String folderPath = wsLog.FolderCreationPath(logData.FullPath, logData.ProfileName, "Rental");
                        // The folder of the running executable is the base for the wkhtmltopdf
                        // path.
                        String appPath = System.Reflection.Assembly.GetExecutingAssembly().Location;
                        appPath = Path.GetDirectoryName(appPath);

                        List<string> attPaths = new List<string>();

                        // HTMLProcessorType selects how the HTML is turned into PDF. A non-numeric
                        // value leaves it 0, and then no wkhtmltopdf path is set.
                        string str_htmltopdftype = ConfigurationManager.AppSettings["HTMLProcessorType"];
                        int htmlProcessorType = 0;
                        string str_wkhtmltopdfpath = "";

                        if (str_htmltopdftype != null)
                        {
                            int.TryParse(ConfigurationManager.AppSettings["HTMLProcessorType"].ToString(), out htmlProcessorType);
                            // Processor type 2 uses the wkhtmltopdf copy under ThirdParty next to
                            // the service executable.
                            if (htmlProcessorType == 2)
                            {
                                str_wkhtmltopdfpath = appPath + "/ThirdParty/wkhtmltopdf/";
                            }
                        }

                        // ObjectId, DocumentTypeID, DetailIDs and EmployeeID from the criteria
                        // fill these values. Missing entries leave 0 or an empty string.
                        int rentalDocType = 0, printType = 0, employeeId = 0;
                        string detailIDs = "";

                        string[] Criteria = criteria.Split(',');

                        var objId = Criteria.FirstOrDefault(s => s.StartsWith("ObjectId|"));
                        var docTypeId = Criteria.FirstOrDefault(s => s.StartsWith("DocumentTypeID|"));
                        var detailIds = Criteria.FirstOrDefault(s => s.StartsWith("DetailIDs|"));
                        var emplyeeId = Criteria.FirstOrDefault(s => s.StartsWith("EmployeeID|"));

                        // The ObjectId value in the criteria becomes the report's ObjectId. A
                        // non-numeric value throws and the email is not sent.
                        if (objId != null)
                            printType = Convert.ToInt32(objId.Replace("ObjectId|", "").Trim());

                        if (docTypeId != null)
                            rentalDocType = Convert.ToInt32(docTypeId.Replace("DocumentTypeID|", "").Trim());

                        // Detail IDs arrive separated by '-' and are sent comma separated, with a
                        // trailing comma removed. For example, 12-15- becomes 12,15.
                        if (detailIds != null)
                            detailIDs = detailIds.Replace("DetailIDs|", "").Trim().Replace('-', ',').TrimEnd(',');

                        if (emplyeeId != null)
                            employeeId = Convert.ToInt32(emplyeeId.Replace("EmployeeID|", "").Trim());

                        String path = folderPath + "\\RentalOrderDocuments";
                        // The day folder is named by the four-digit year followed by two-digit
                        // month and day from the local clock, with no separators.
                        string currentDate = DateTime.Now.Year.ToString("00") + DateTime.Now.Month.ToString("00") + DateTime.Now.Day.ToString("00");
                        string todaydocpath = path + "\\" + currentDate;
                        string mainCopyPath = todaydocpath + "\\Main";
                        string addtionalCopyPath = todaydocpath + "\\Additional";

                        // CreateDirectory succeeds without change when the base folder already
                        // exists.
                        System.IO.Directory.CreateDirectory(path);

                        // On the first email of a new day, all earlier day folders under
                        // RentalOrderDocuments are deleted recursively, so files are kept for the
                        // current day only.
                        if (!Directory.Exists(todaydocpath))
                        {
                            DirectoryInfo dir = new DirectoryInfo(path);

                            // Get all directories
                            DirectoryInfo[] subdirs = dir.GetDirectories();

                            // Iterate each subdirectory.
                            foreach (DirectoryInfo subdir in subdirs)
                            {
                                // Delete(true) removes each old day folder together with its
                                // files. An IO error here, such as a locked file, ends in this
                                // method's catch and a failed send.
                                subdir.Delete(true);
                            }

                            // Only Main is created here. The Additional folder is created later,
                            // and only for outbound notes that have extra documents.
                            System.IO.Directory.CreateDirectory(mainCopyPath);
                        }

                        // A tick-based subfolder keeps each email's generated PDFs apart, so a
                        // folder scan picks up only this email's files.
                        string unid = System.DateTime.Now.Ticks.ToString();
                        // Per-email folders: Main holds the generated report and Additional holds
                        // the stored extra documents.
                        string mainPath = path + "\\" + currentDate + "\\Main\\" + unid;
                        string addPath = path + "\\" + currentDate + "\\Additional\\" + unid;


                        System.IO.Directory.CreateDirectory(mainPath);

                        // Types 19 to 22 and 26 each generate a report into the Main folder, and
                        // type 21 also fetches stored documents. Types 27 and 28, and any other
                        // type, get no attachment.
                        if (emailQ.EmailTypeID == 26)
                        {
                            // The report generator receives the booking ID, the print object, the
                            // report type and the detail IDs, along with the API credentials,
                            // dealer code, base URL and employee ID.
                            Calritro.RentalDocumentGenerate.GenerateRentalReportParam rdParams = new Calritro.RentalDocumentGenerate.GenerateRentalReportParam() { HtmlProcessorType = htmlProcessorType, wkhtmltopdfpath = str_wkhtmltopdfpath, Document = new Calritro.RentalDocumentGenerate.RentalOrderDocumentModel() { SavePath = mainPath, RentalBookingId = rentalbookingid, ObjectId = printType, ReportType = (Calritro.RentalDocumentGenerate.RentalDocumentType)rentalDocType, DetailIDs = detailIDs }, Username = serUtil.APIUserName, Password = serUtil.APIPassword, DealerCode = serUtil.DealerCode, BaseServiceURL = serUtil.APIBaseUrl, EmployeeId = employeeId };
                            // A false result leaves the email without attachments, but it is still
                            // sent through the plain send below.
                            bool results = rentalGen.GenerateRentalReport(rdParams);
                            if (results)
                            {
                                DirectoryInfo invoicecopyoriginalDir = new DirectoryInfo(mainPath);
                                // Every PDF in the per-email folder is attached, however many the
                                // generator wrote.
                                var files = invoicecopyoriginalDir.GetFiles("*.pdf");

                                foreach (System.IO.FileInfo file in files)
                                {
                                    // Paths go into attPaths as well. That list only decides
                                    // whether the attachment-sending call is used.
                                    attPaths.Add(file.FullName);
                                    email.AttachementPaths.Add(file.FullName);
                                }
                            }
                        }
                        else if (emailQ.EmailTypeID == 19) //Agreement
                        {
                            Calritro.RentalDocumentGenerate.GenerateRentalReportParam rdParams = new Calritro.RentalDocumentGenerate.GenerateRentalReportParam() { HtmlProcessorType = htmlProcessorType, wkhtmltopdfpath = str_wkhtmltopdfpath, Document = new Calritro.RentalDocumentGenerate.RentalOrderDocumentModel() { SavePath = mainPath, RentalBookingId = rentalbookingid, ObjectId = printType, ReportType = (Calritro.RentalDocumentGenerate.RentalDocumentType)rentalDocType, DetailIDs = detailIDs }, Username = serUtil.APIUserName, Password = serUtil.APIPassword, DealerCode = serUtil.DealerCode, BaseServiceURL = serUtil.APIBaseUrl, EmployeeId = employeeId };
                            bool results = rentalGen.GenerateRentalReport(rdParams);
                            if (results)
                            {
                                DirectoryInfo invoicecopyoriginalDir = new DirectoryInfo(mainPath);
                                var files = invoicecopyoriginalDir.GetFiles("*.pdf");

                                foreach (System.IO.FileInfo file in files)
                                {
                                    attPaths.Add(file.FullName);
                                    email.AttachementPaths.Add(file.FullName);
                                }
                            }
                        }
                        else if (emailQ.EmailTypeID == 21) //Out Bound
                        {
                            Calritro.RentalDocumentGenerate.GenerateRentalReportParam rdParams = new Calritro.RentalDocumentGenerate.GenerateRentalReportParam() { HtmlProcessorType = htmlProcessorType, wkhtmltopdfpath = str_wkhtmltopdfpath, Document = new Calritro.RentalDocumentGenerate.RentalOrderDocumentModel() { SavePath = mainPath, RentalBookingId = rentalbookingid, ObjectId = printType, ReportType = (Calritro.RentalDocumentGenerate.RentalDocumentType)rentalDocType, DetailIDs = detailIDs.Replace("-", ",").TrimEnd(',') }, Username = serUtil.APIUserName, Password = serUtil.APIPassword, DealerCode = serUtil.DealerCode, BaseServiceURL = serUtil.APIBaseUrl, EmployeeId = employeeId };
                            bool results = rentalGen.GenerateRentalReport(rdParams);
                            if (results)
                            {
                                DirectoryInfo invoicecopyoriginalDir = new DirectoryInfo(mainPath);
                                var files = invoicecopyoriginalDir.GetFiles("*.pdf");

                                foreach (System.IO.FileInfo file in files)
                                {
                                    attPaths.Add(file.FullName);
                                    email.AttachementPaths.Add(file.FullName);
                                }

                                // For outbound notes, extra stored documents for the same detail
                                // lines are written out as PDFs named by ticks and attached as
                                // well.
                                RentalDocumentGenerate.wcfRental.RentalDocAddtionalDocumentSearchParam searchParams = new RentalDocumentGenerate.wcfRental.RentalDocAddtionalDocumentSearchParam() { RentalDetailIDs = detailIDs.Replace("-", ",").TrimEnd(',') };
                                // The extra documents arrive as byte arrays for the same detail
                                // lines. An error result or an empty list leaves only the
                                // generated report attached.
                                RentalDocumentGenerate.wcfRental.BusinessObjectOutOfRentalDocAdditionalDocumentResultfmXGsXf8 res = serUtil.RentalUtility.GetRentalOrderPrintAddtionalDocuments(searchParams, serUtil.RentalUtilityAuthentication);
                                if (!res.IsError)
                                {
                                    if (res.BusinessObjectList != null && res.BusinessObjectList.Count() > 0)
                                    {
                                        // Only the documents of the first result element are
                                        // written out.
                                        RentalDocumentGenerate.wcfRental.RentalDocAdditionalDocumentResult result = res.BusinessObjectList[0];
                                        if (result.Documents != null)
                                        {
                                            AppUtility appUtil = new AppUtility();
                                            Directory.CreateDirectory(addPath);
                                            foreach (RentalDocumentGenerate.wcfRental.RentalDocument md in result.Documents)
                                            {
                                                // Each extra document gets a new GUID file name, so
                                                // names cannot collide within the folder.
                                                String pdfPath = addPath + "\\" + Guid.NewGuid().ToString() + ".pdf";
                                                File.WriteAllBytes(pdfPath, md.RentalDocumentPath);
                                                attPaths.Add(pdfPath);
                                                email.AttachementPaths.Add(pdfPath);
                                            }
                                        }
                                    }
                                }
                            }

                        }
                        else if (emailQ.EmailTypeID == 22) //Inbound
                        {
                            Calritro.RentalDocumentGenerate.GenerateRentalReportParam rdParams = new Calritro.RentalDocumentGenerate.GenerateRentalReportParam() { HtmlProcessorType = htmlProcessorType, wkhtmltopdfpath = str_wkhtmltopdfpath, Document = new Calritro.RentalDocumentGenerate.RentalOrderDocumentModel() { SavePath = mainPath, RentalBookingId = rentalbookingid, ObjectId = printType, ReportType = (Calritro.RentalDocumentGenerate.RentalDocumentType)rentalDocType, DetailIDs = detailIDs }, Username = serUtil.APIUserName, Password = serUtil.APIPassword, DealerCode = serUtil.DealerCode, BaseServiceURL = serUtil.APIBaseUrl, EmployeeId = employeeId };
                            // Inbound notes attach only the generated report, with no extra
                            // documents.
                            bool results = rentalGen.GenerateRentalReport(rdParams);
                            if (results)
                            {
                                DirectoryInfo invoicecopyoriginalDir = new DirectoryInfo(mainPath);
                                var files = invoicecopyoriginalDir.GetFiles("*.pdf");

                                foreach (System.IO.FileInfo file in files)
                                {
                                    attPaths.Add(file.FullName);
                                    email.AttachementPaths.Add(file.FullName);
                                }
                            }
                        }
                        else if (emailQ.EmailTypeID == 20) //Payment
                        {
                            Calritro.RentalDocumentGenerate.GenerateRentalReportParam rdParams = new Calritro.RentalDocumentGenerate.GenerateRentalReportParam() { HtmlProcessorType = htmlProcessorType, wkhtmltopdfpath = str_wkhtmltopdfpath, Document = new Calritro.RentalDocumentGenerate.RentalOrderDocumentModel() { SavePath = mainPath, RentalBookingId = rentalbookingid, ObjectId = printType, ReportType = (Calritro.RentalDocumentGenerate.RentalDocumentType)rentalDocType, DetailIDs = detailIDs }, Username = serUtil.APIUserName, Password = serUtil.APIPassword, DealerCode = serUtil.DealerCode, BaseServiceURL = serUtil.APIBaseUrl, EmployeeId = employeeId };
                            bool results = rentalGen.GenerateRentalReport(rdParams);
                            if (results)
                            {
                                DirectoryInfo invoicecopyoriginalDir = new DirectoryInfo(mainPath);
                                var files = invoicecopyoriginalDir.GetFiles("*.pdf");

                                foreach (System.IO.FileInfo file in files)
                                {
                                    attPaths.Add(file.FullName);
                                    email.AttachementPaths.Add(file.FullName);
                                }
                            }
                        }

                        // Generated files are deleted after sending only when the
                        // DeleteAttachments setting is "true", in any letter case.
                        if (attPaths.Count > 0)
                        {
                            // Any value other than true, in any letter case, keeps the generated
                            // files after sending.
                            string deleteAtts = ConfigurationManager.AppSettings["DeleteAttachments"];
                            bool bDeleteAtts = deleteAtts != null && deleteAtts.ToLower() == "true" ? true : false;
                            return emUtil.SendEmailWithAttachment(email, bDeleteAtts);
                        }
                        else
                        {
                            // With no attachment paths, the email goes out as HTML only through
                            // SendEmail.
                            return emUtil.SendEmail(email);
                        }
                    }
                    else
                    {
                        wsLog.SaveTextToFileEmailTypewise(logData.ProfileName + " - Rental Sender Email is not found " + Environment.NewLine, logData.FullPath, logData.ProfileName, logData.LogFileName, "Rental");
                    }
                }
            }
            catch (Exception ex)
            {
                // Errors are logged with the exception message only, and the method returns false.
                wsLog.SaveTextToFileEmailTypewise(logData.ProfileName + " - " + ex.Message.ToString() + Environment.NewLine, logData.FullPath, logData.ProfileName, logData.LogFileName, "Rental");
            }
            return false;
        }
        /// <summary>
        /// GenerateEmailContentForRentalSimSwap
        /// </summary>
        /// <param name="htmlContent"></param>
        /// <param name="RentalBookingDetailID"></param>
        /// <param name="Criteria"></param>
        /// <returns></returns>
        private string GenerateEmailContentForRentalSimSwap(string htmlContent, int RentalBookingDetailID, string Criteria)
        {
            // This method has no try block. A null Criteria or a missing entry throws into
            // SendRentalEmail's loop, which rethrows and stops the whole rental run.
            string[] criterias = Criteria.Split(',');
            string NewSerialNumber = criterias.FirstOrDefault(s => s.StartsWith("NewSerialNumber|"));
            // Each of these criteria entries must be present. A missing one throws, and the
            // exception escapes to SendRentalEmail's loop.
            NewSerialNumber = NewSerialNumber.Replace("NewSerialNumber|", "").Trim();
            string OldSerialNumber = criterias.FirstOrDefault(s => s.StartsWith("OldSerialNumber|"));
            OldSerialNumber = OldSerialNumber.Replace("OldSerialNumber|", "").Trim();
            string Requested = criterias.FirstOrDefault(s => s.StartsWith("Requested|"));
            Requested = Requested.Replace("Requested|", "").Trim();
            string CreatedDate = criterias.FirstOrDefault(s => s.StartsWith("CreatedDate|"));
            CreatedDate = CreatedDate.Replace("CreatedDate|", "").Trim();

            // An empty CreatedDate skips the formatting and fills @@SimSwapDateTime@@ with an
            // empty string.
            if (CreatedDate != "")
            {
                // The created date is parsed with the current culture and shown as, for example,
                // 05/Mar/2024 02:30 PM.
                CreatedDate = Convert.ToDateTime(CreatedDate).ToString("dd/MMM/yyyy hh:mm tt");
            }

            wcfExternalUtility.RentalEmailDetailsParams param = new wcfExternalUtility.RentalEmailDetailsParams();
            param.RentalBookingDetailId = RentalBookingDetailID;
            // The details are looked up by booking detail ID, which SendRentalEmail passes in from
            // the entry's OwnerID.
            wcfExternalUtility.BusinessObjectOutOfRentalEmailDetailsDbrSBaXy tempRes = serUtil.ExternalUtility.GetRentalSimSwapDetails(param, serUtil.ExternalUtilityAuthentication);

            if (!tempRes.IsError && tempRes.BusinessObjectList.Count() > 0)
            {
                wcfExternalUtility.RentalEmailDetails rentalDetails = tempRes.BusinessObjectList[0];
                // The Requested value from the criteria fills @@CustmorName@@. The product, phone
                // number and site come from the lookup.
                htmlContent = htmlContent.Replace("@@ProductName@@", rentalDetails.ProductName).Replace("@@SimSwpPhoneNumber@@", rentalDetails.SimSwpPhoneNumber).Replace("@@OldSerialNumber@@", OldSerialNumber).Replace("@@NewSerialNumber@@", NewSerialNumber).Replace("@@CustmorName@@", Requested).Replace("@@SimSwpSite@@", rentalDetails.SimSwpSite).Replace("@@SimSwapDateTime@@", CreatedDate);
                return htmlContent;
            }
            // An empty string is returned when the details lookup fails or returns nothing.
            return "";
        }
        /// <summary>
        /// GenerateEmailContentForRentalDID
        /// </summary>
        /// <param name="htmlContent"></param>
        /// <param name="RentalBookingDetailID"></param>
        /// <param name="Criteria"></param>
        /// <returns></returns>
        private string GenerateEmailContentForRentalDID(string htmlContent, int RentalBookingDetailID, string Criteria)
        {
            wcfExternalUtility.RentalEmailDetailsParams param = new wcfExternalUtility.RentalEmailDetailsParams();
            param.RentalBookingDetailId = RentalBookingDetailID;
            wcfExternalUtility.BusinessObjectOutOfRentalEmailDetailsDbrSBaXy tempRes = serUtil.ExternalUtility.GetRentalDIDDetails(param, serUtil.ExternalUtilityAuthentication);

            // NewDIDNumber is read only after a successful lookup, so a failed lookup returns an
            // empty string even when the criteria lack that entry.
            if (!tempRes.IsError && tempRes.BusinessObjectList.Count() > 0)
            {
                string[] criterias = Criteria.Split(',');
                string DIDNumber = criterias.FirstOrDefault(s => s.StartsWith("NewDIDNumber|"));
                // NewDIDNumber must be present in the criteria, or this throws.
                DIDNumber = DIDNumber.Replace("NewDIDNumber|", "").Trim();

                wcfExternalUtility.RentalEmailDetails rentalDetails = tempRes.BusinessObjectList[0];
                // Here @@CustmorName@@ comes from the lookup, not from the criteria as in the SIM
                // swap email.
                htmlContent = htmlContent.Replace("@@CustmorName@@", rentalDetails.CustmorName).Replace("@@Address@@", rentalDetails.Address).Replace("@@PhoneNumber@@", rentalDetails.PhoneNumber).Replace("@@Email@@", rentalDetails.Email).Replace("@@DIDPhoneNumber@@", rentalDetails.DIDPhoneNumber).Replace("@@DIDSerial@@", rentalDetails.DIDSerial).Replace("@@DIDNewNumber@@", DIDNumber).Replace("@@RentalPeriod@@", rentalDetails.RentalPeriod).Replace("@@TravalLocation@@", rentalDetails.TravalLocation).Replace("@@TravalPeriod@@", rentalDetails.TravalPeriod);
                return htmlContent;
            }

            return "";
        }
        /// <summary>
        /// GenerateEmailContentForInvoice
        /// </summary>
        /// <param name="htmltemplate"></param>
        /// <param name="rentalbookingid"></param>
        /// <param name="criteria"></param>
        /// <param name="mappingdata"></param>
        /// <returns></returns>
        private string GenerateEmailContentForInvoice(string htmltemplate, int rentalbookingid, string criteria, List<Calritro.RentalDocumentGenerate.wcfRental.RentalDocumentConfigurationMapModel> mappingdata)
        {
            try
            {
                // Stays empty when the print lookup fails or returns nothing, so the caller gets
                // an empty string. After an exception it gets null.
                string content = "";
                int paymentId = 0, CustomizableReportTypeId = 0, employeeId = 0;
                string detailIDs = "";
                string[] Criteria = criteria.Split(',');

                var payId = Criteria.FirstOrDefault(s => s.StartsWith("ObjectId|"));
                var docTypeId = Criteria.FirstOrDefault(s => s.StartsWith("DocumentTypeID|"));
                var detailIds = Criteria.FirstOrDefault(s => s.StartsWith("DetailIDs|"));
                var emplyeeId = Criteria.FirstOrDefault(s => s.StartsWith("EmployeeID|"));

                if (payId != null)
                    paymentId = Convert.ToInt32(payId.Replace("ObjectId|", "").Trim());

                if (docTypeId != null)
                    CustomizableReportTypeId = Convert.ToInt32(docTypeId.Replace("DocumentTypeID|", "").Trim());

                if (detailIds != null)
                    detailIDs = detailIds.Replace("DetailIDs|", "").Trim();

                if (emplyeeId != null)
                    employeeId = Convert.ToInt32(emplyeeId.Replace("EmployeeID|", "").Trim());
                // The ObjectId from the criteria is sent as the PaymentId. The lookup always uses
                // RentalDocTypeId 0 and bReprint false, whatever the criteria hold.
                RentalDocumentGenerate.wcfRental.RentalDocumentPrintSearchParam searchParams = new RentalDocumentGenerate.wcfRental.RentalDocumentPrintSearchParam() { RentalBookingId = rentalbookingid, RentalDocTypeId = 0, PaymentId = paymentId, bReprint = false, EmployeeId = employeeId, DetailIDs = detailIDs.Replace('-', ',').TrimEnd(',') };
                RentalDocumentGenerate.wcfRental.BusinessObjectOutOfRentaDocumentPrintResultfmXGsXf8 res = serUtil.RentalUtility.GetRentalDocumentPrintDetails(searchParams, serUtil.RentalUtilityAuthentication);
                if (!res.IsError)
                {
                    if (res.BusinessObjectList != null && res.BusinessObjectList.Count() > 0)
                    {
                        RentalDocumentGenerate.wcfRental.RentaDocumentPrintResult[] resultData = res.BusinessObjectList;
                        foreach (RentalDocumentGenerate.wcfRental.RentaDocumentPrintResult rd in resultData)
                        {
                            byte[] document = rd.DocumentData;
                            // The print data is a gzip-compressed list of string tables. If there
                            // are several results, only the last one's content is kept.
                            List<string[,]> dt = (List<string[,]>)appUtil.Decompress_Gzip(document);
                            Calritro.RentalDocumentGenerate.RentalAttachmentGenerator rentalGen = new Calritro.RentalDocumentGenerate.RentalAttachmentGenerator();
                            // The template processor receives a single template model that wraps
                            // the HTML, together with the mapping list and the decompressed
                            // tables.
                            content = rentalGen.ProcessDocumentTemplateHtml(new List<Calritro.RentalDocumentGenerate.wcfRental.RentalCustomizableReportTemplateModel> { new Calritro.RentalDocumentGenerate.wcfRental.RentalCustomizableReportTemplateModel { TemplateContent = htmltemplate } }, mappingdata, dt);
                        }
                    }
                }

                return content;
            }
            catch (Exception ex)
            {
                // Exceptions here include a non-numeric criteria value, a failed print lookup call
                // and a decompression failure. Each one leads to the null result below.
                logMan.LogConsoleErrorWithData(new APP.Utility.Models.LogDetail() { Exception = ex, Message = "GenerateEmailContentForInvoice" }, null);
                wsLog.SaveTextToFileEmailTypewise(logData.ProfileName + " - GenerateEmailContentForInvoice Error : " + ex.Message.ToString() + Environment.NewLine, logData.FullPath, logData.ProfileName, logData.LogFileName, "General");
            }

            // On an exception, null is returned and the rental email is not sent.
            return null;
        }
        /// <summary>
        /// GenerateEmailContentForAgreement
        /// </summary>
        /// <param name="htmltemplate"></param>
        /// <param name="rentalbookingid"></param>
        /// <param name="criteria"></param>
        /// <param name="mappingdata"></param>
        /// <returns></returns>
        private string GenerateEmailContentForAgreement(string htmltemplate, int rentalbookingid, string criteria, List<Calritro.RentalDocumentGenerate.wcfRental.RentalDocumentConfigurationMapModel> mappingdata)
        {
            try
            {
                string content = "";
                // This method reads the same criteria and sends the same print request as the
                // invoice version. Only its log label differs.
                int paymentId = 0, CustomizableReportTypeId = 0, employeeId = 0;
                string detailIDs = "";
                string[] Criteria = criteria.Split(',');

                var payId = Criteria.FirstOrDefault(s => s.StartsWith("ObjectId|"));
                var docTypeId = Criteria.FirstOrDefault(s => s.StartsWith("DocumentTypeID|"));
                var detailIds = Criteria.FirstOrDefault(s => s.StartsWith("DetailIDs|"));
                var emplyeeId = Criteria.FirstOrDefault(s => s.StartsWith("EmployeeID|"));

                if (payId != null)
                    paymentId = Convert.ToInt32(payId.Replace("ObjectId|", "").Trim());

                if (docTypeId != null)
                    CustomizableReportTypeId = Convert.ToInt32(docTypeId.Replace("DocumentTypeID|", "").Trim());

                if (detailIds != null)
                    detailIDs = detailIds.Replace("DetailIDs|", "").Trim();

                if (emplyeeId != null)
                    employeeId = Convert.ToInt32(emplyeeId.Replace("EmployeeID|", "").Trim());
                
                RentalDocumentGenerate.wcfRental.RentalDocumentPrintSearchParam searchParams = new RentalDocumentGenerate.wcfRental.RentalDocumentPrintSearchParam() { RentalBookingId = rentalbookingid, RentalDocTypeId = 0, PaymentId = paymentId, bReprint = false, EmployeeId = employeeId, DetailIDs = detailIDs.Replace('-', ',').TrimEnd(',') };
                RentalDocumentGenerate.wcfRental.BusinessObjectOutOfRentaDocumentPrintResultfmXGsXf8 res = serUtil.RentalUtility.GetRentalDocumentPrintDetails(searchParams, serUtil.RentalUtilityAuthentication);
                if (!res.IsError)
                {
                    if (res.BusinessObjectList != null && res.BusinessObjectList.Count() > 0)
                    {
                        RentalDocumentGenerate.wcfRental.RentaDocumentPrintResult[] resultData = res.BusinessObjectList;
                        foreach (RentalDocumentGenerate.wcfRental.RentaDocumentPrintResult rd in resultData)
                        {
                            byte[] document = rd.DocumentData;
                            // The print data is a gzip-compressed list of string tables. If there
                            // are several results, only the last one's content is kept.
                            List<string[,]> dt = (List<string[,]>)appUtil.Decompress_Gzip(document);

                            Calritro.RentalDocumentGenerate.RentalAttachmentGenerator rentalGen = new Calritro.RentalDocumentGenerate.RentalAttachmentGenerator();

                            // A null DocumentData or mapping list is handed to the decompressor
                            // and the processor as is. Any exception they raise ends in the catch
                            // below.
                            content = rentalGen.ProcessDocumentTemplateHtml(new List<Calritro.RentalDocumentGenerate.wcfRental.RentalCustomizableReportTemplateModel> { new Calritro.RentalDocumentGenerate.wcfRental.RentalCustomizableReportTemplateModel { TemplateContent = htmltemplate } }, mappingdata, dt);
                        }
                    }
                }

                return content;
            }
            catch (Exception ex)
            {
                logMan.LogConsoleErrorWithData(new APP.Utility.Models.LogDetail() { Exception = ex, Message = "GenerateEmailContentForAgreement" }, null);
                wsLog.SaveTextToFileEmailTypewise(logData.ProfileName + " - GenerateEmailContentForAgreement Error : " + ex.Message.ToString() + Environment.NewLine, logData.FullPath, logData.ProfileName, logData.LogFileName, "General");
            }

            return null;
        }
        /// <summary>
        /// GenerateEmailContentForDispatchNote
        /// </summary>
        /// <param name="htmltemplate"></param>
        /// <param name="rentalbookingid"></param>
        /// <param name="criteria"></param>
        /// <param name="mappingdata"></param>
        /// <returns></returns>
        private string GenerateEmailContentForDispatchNote(string htmltemplate, int rentalbookingid, string criteria, List<Calritro.RentalDocumentGenerate.wcfRental.RentalDocumentConfigurationMapModel> mappingdata)
        {
            try
            {
                string content = "";
                // The same criteria parsing and print request as the invoice and agreement
                // versions, logged under its own label.
                int paymentId = 0, CustomizableReportTypeId = 0, employeeId = 0;
                string detailIDs = "";
                string[] Criteria = criteria.Split(',');

                var payId = Criteria.FirstOrDefault(s => s.StartsWith("ObjectId|"));
                var docTypeId = Criteria.FirstOrDefault(s => s.StartsWith("DocumentTypeID|"));
                var detailIds = Criteria.FirstOrDefault(s => s.StartsWith("DetailIDs|"));
                var emplyeeId = Criteria.FirstOrDefault(s => s.StartsWith("EmployeeID|"));

                if (payId != null)
                    paymentId = Convert.ToInt32(payId.Replace("ObjectId|", "").Trim());

                if (docTypeId != null)
                    CustomizableReportTypeId = Convert.ToInt32(docTypeId.Replace("DocumentTypeID|", "").Trim());

                if (detailIds != null)
                    detailIDs = detailIds.Replace("DetailIDs|", "").Trim();

                if (emplyeeId != null)
                    employeeId = Convert.ToInt32(emplyeeId.Replace("EmployeeID|", "").Trim());
                // Detail IDs are converted from '-' to ',' separators here, as in the other rental
                // content methods.
                RentalDocumentGenerate.wcfRental.RentalDocumentPrintSearchParam searchParams = new RentalDocumentGenerate.wcfRental.RentalDocumentPrintSearchParam() { RentalBookingId = rentalbookingid, RentalDocTypeId = 0, PaymentId = paymentId, bReprint = false, EmployeeId = employeeId, DetailIDs = detailIDs.Replace('-', ',').TrimEnd(',') };
                RentalDocumentGenerate.wcfRental.BusinessObjectOutOfRentaDocumentPrintResultfmXGsXf8 res = serUtil.RentalUtility.GetRentalDocumentPrintDetails(searchParams, serUtil.RentalUtilityAuthentication);
                if (!res.IsError)
                {
                    if (res.BusinessObjectList != null && res.BusinessObjectList.Count() > 0)
                    {
                        RentalDocumentGenerate.wcfRental.RentaDocumentPrintResult[] resultData = res.BusinessObjectList;
                        foreach (RentalDocumentGenerate.wcfRental.RentaDocumentPrintResult rd in resultData)
                        {
                            byte[] document = rd.DocumentData;
                            // The print data is a gzip-compressed list of string tables. If there
                            // are several results, only the last one's content is kept.
                            List<string[,]> dt = (List<string[,]>)appUtil.Decompress_Gzip(document);

                            Calritro.RentalDocumentGenerate.RentalAttachmentGenerator rentalGen = new Calritro.RentalDocumentGenerate.RentalAttachmentGenerator();

                            content = rentalGen.ProcessDocumentTemplateHtml(new List<Calritro.RentalDocumentGenerate.wcfRental.RentalCustomizableReportTemplateModel> { new Calritro.RentalDocumentGenerate.wcfRental.RentalCustomizableReportTemplateModel { TemplateContent = htmltemplate } }, mappingdata, dt);
                        }
                    }
                }

                return content;
            }
            catch (Exception ex)
            {
                logMan.LogConsoleErrorWithData(new APP.Utility.Models.LogDetail() { Exception = ex, Message = "GenerateEmailContentForDispatchNote" }, null);
                wsLog.SaveTextToFileEmailTypewise(logData.ProfileName + " - GenerateEmailContentForDispatchNote Error : " + ex.Message.ToString() + Environment.NewLine, logData.FullPath, logData.ProfileName, logData.LogFileName, "General");
            }

            return null;
        }
        /// <summary>
        /// GenerateEmailContentForReturnNote
        /// </summary>
        /// <param name="htmltemplate"></param>
        /// <param name="rentalbookingid"></param>
        /// <param name="criteria"></param>
        /// <param name="mappingdata"></param>
        /// <returns></returns>
        private string GenerateEmailContentForReturnNote(string htmltemplate, int rentalbookingid, string criteria, List<Calritro.RentalDocumentGenerate.wcfRental.RentalDocumentConfigurationMapModel> mappingdata)
        {
            try
            {
                string content = "";
                // The same parsing and print request as the other rental content methods. A
                // non-numeric ObjectId, DocumentTypeID or EmployeeID throws and returns null.
                int paymentId = 0, CustomizableReportTypeId = 0, employeeId = 0;
                string detailIDs = "";
                string[] Criteria = criteria.Split(',');

                var payId = Criteria.FirstOrDefault(s => s.StartsWith("ObjectId|"));
                var docTypeId = Criteria.FirstOrDefault(s => s.StartsWith("DocumentTypeID|"));
                var detailIds = Criteria.FirstOrDefault(s => s.StartsWith("DetailIDs|"));
                var emplyeeId = Criteria.FirstOrDefault(s => s.StartsWith("EmployeeID|"));

                if (payId != null)
                    paymentId = Convert.ToInt32(payId.Replace("ObjectId|", "").Trim());

                if (docTypeId != null)
                    CustomizableReportTypeId = Convert.ToInt32(docTypeId.Replace("DocumentTypeID|", "").Trim());

                if (detailIds != null)
                    detailIDs = detailIds.Replace("DetailIDs|", "").Trim();

                if (emplyeeId != null)
                    employeeId = Convert.ToInt32(emplyeeId.Replace("EmployeeID|", "").Trim());
                RentalDocumentGenerate.wcfRental.RentalDocumentPrintSearchParam searchParams = new RentalDocumentGenerate.wcfRental.RentalDocumentPrintSearchParam() { RentalBookingId = rentalbookingid, RentalDocTypeId = 0, PaymentId = paymentId, bReprint = false, EmployeeId = employeeId, DetailIDs = detailIDs.Replace('-', ',').TrimEnd(',') };
                RentalDocumentGenerate.wcfRental.BusinessObjectOutOfRentaDocumentPrintResultfmXGsXf8 res = serUtil.RentalUtility.GetRentalDocumentPrintDetails(searchParams, serUtil.RentalUtilityAuthentication);
                if (!res.IsError)
                {
                    if (res.BusinessObjectList != null && res.BusinessObjectList.Count() > 0)
                    {
                        RentalDocumentGenerate.wcfRental.RentaDocumentPrintResult[] resultData = res.BusinessObjectList;
                        foreach (RentalDocumentGenerate.wcfRental.RentaDocumentPrintResult rd in resultData)
                        {
                            byte[] document = rd.DocumentData;
                            // The print data is a gzip-compressed list of string tables. If there
                            // are several results, only the last one's content is kept.
                            List<string[,]> dt = (List<string[,]>)appUtil.Decompress_Gzip(document);
                            Calritro.RentalDocumentGenerate.RentalAttachmentGenerator rentalGen = new Calritro.RentalDocumentGenerate.RentalAttachmentGenerator();

                            content = rentalGen.ProcessDocumentTemplateHtml(new List<Calritro.RentalDocumentGenerate.wcfRental.RentalCustomizableReportTemplateModel> { new Calritro.RentalDocumentGenerate.wcfRental.RentalCustomizableReportTemplateModel { TemplateContent = htmltemplate } }, mappingdata, dt);
                        }
                    }
                }

                return content;
            }
            catch (Exception ex)
            {
                logMan.LogConsoleErrorWithData(new APP.Utility.Models.LogDetail() { Exception = ex, Message = "GenerateEmailContentForReturnNote" }, null);
                wsLog.SaveTextToFileEmailTypewise(logData.ProfileName + " - GenerateEmailContentForReturnNote Error : " + ex.Message.ToString() + Environment.NewLine, logData.FullPath, logData.ProfileName, logData.LogFileName, "General");
            }

            return null;
        }
        /// <summary>
        /// GenerateEmailContentForPaymentNote
        /// </summary>
        /// <param name="htmltemplate"></param>
        /// <param name="rentalbookingid"></param>
        /// <param name="criteria"></param>
        /// <param name="mappingdata"></param>
        /// <returns></returns>
        private string GenerateEmailContentForPaymentNote(string htmltemplate, int rentalbookingid, string criteria, List<Calritro.RentalDocumentGenerate.wcfRental.RentalDocumentConfigurationMapModel> mappingdata)
        {
            try
            {
                string content = "";
                // The same parsing and print request as the other rental content methods, used for
                // payment notes (type 20).
                int paymentId = 0, CustomizableReportTypeId = 0, employeeId = 0;
                string detailIDs = "";
                string[] Criteria = criteria.Split(',');

                var payId = Criteria.FirstOrDefault(s => s.StartsWith("ObjectId|"));
                var docTypeId = Criteria.FirstOrDefault(s => s.StartsWith("DocumentTypeID|"));
                var detailIds = Criteria.FirstOrDefault(s => s.StartsWith("DetailIDs|"));
                var emplyeeId = Criteria.FirstOrDefault(s => s.StartsWith("EmployeeID|"));

                if (payId != null)
                    paymentId = Convert.ToInt32(payId.Replace("ObjectId|", "").Trim());

                if (docTypeId != null)
                    CustomizableReportTypeId = Convert.ToInt32(docTypeId.Replace("DocumentTypeID|", "").Trim());

                if (detailIds != null)
                    detailIDs = detailIds.Replace("DetailIDs|", "").Trim();

                if (emplyeeId != null)
                    employeeId = Convert.ToInt32(emplyeeId.Replace("EmployeeID|", "").Trim());
                RentalDocumentGenerate.wcfRental.RentalDocumentPrintSearchParam searchParams = new RentalDocumentGenerate.wcfRental.RentalDocumentPrintSearchParam() { RentalBookingId = rentalbookingid, RentalDocTypeId = 0, PaymentId = paymentId, bReprint = false, EmployeeId = employeeId, DetailIDs = detailIDs.Replace('-', ',').TrimEnd(',') };
                RentalDocumentGenerate.wcfRental.BusinessObjectOutOfRentaDocumentPrintResultfmXGsXf8 res = serUtil.RentalUtility.GetRentalDocumentPrintDetails(searchParams, serUtil.RentalUtilityAuthentication);
                if (!res.IsError)
                {
                    if (res.BusinessObjectList != null && res.BusinessObjectList.Count() > 0)
                    {
                        RentalDocumentGenerate.wcfRental.RentaDocumentPrintResult[] resultData = res.BusinessObjectList;
                        foreach (RentalDocumentGenerate.wcfRental.RentaDocumentPrintResult rd in resultData)
                        {
                            byte[] document = rd.DocumentData;
                            // The print data is a gzip-compressed list of string tables. If there
                            // are several results, only the last one's content is kept.
                            List<string[,]> dt = (List<string[,]>)appUtil.Decompress_Gzip(document);
                            Calritro.RentalDocumentGenerate.RentalAttachmentGenerator rentalGen = new Calritro.RentalDocumentGenerate.RentalAttachmentGenerator();

                            // When several print results come back, each one is processed in turn
                            // and only the last content is returned.
                            content = rentalGen.ProcessDocumentTemplateHtml(new List<Calritro.RentalDocumentGenerate.wcfRental.RentalCustomizableReportTemplateModel> { new Calritro.RentalDocumentGenerate.wcfRental.RentalCustomizableReportTemplateModel { TemplateContent = htmltemplate } }, mappingdata, dt);
                        }
                    }
                }

                return content;
            }
            catch (Exception ex)
            {
                logMan.LogConsoleErrorWithData(new APP.Utility.Models.LogDetail() { Exception = ex, Message = "GenerateEmailContentForPaymentNote" }, null);
                wsLog.SaveTextToFileEmailTypewise(logData.ProfileName + " - GenerateEmailContentForPaymentNote Error : " + ex.Message.ToString() + Environment.NewLine, logData.FullPath, logData.ProfileName, logData.LogFileName, "General");
            }

            return null;
        }
        #endregion

        #endregion
    }
}
