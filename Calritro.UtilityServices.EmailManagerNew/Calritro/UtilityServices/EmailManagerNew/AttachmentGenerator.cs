/*
 * Builds email attachment files: CSV exports for self-bills and despatches, Crystal Reports PDFs
 * for self-bill invoices, invoices, account statements and receipts, and template-driven documents
 * produced through CommonFunc or GenaratePDF. The constructor fetches channel and site-channel
 * lists from the main service and keeps the company and site tables, which later methods read for
 * names, addresses, VAT numbers, currencies and logos. Each generator reads system settings by
 * ObjectID, fetches its rows from the service, writes files into the given directory and returns
 * their paths. Failures are logged and yield null, an empty string or an empty list, and finally
 * blocks dispose reports and delete temporary templates.
 */
namespace Calritro.UtilityServices.EmailManagerNew
{
    using Calritro.RentalDocumentGenerate.wcfUtilityService;
    using System;
    using System.Collections.Generic;
    using System.Data;
    using System.IO;
    using System.Linq;
    using System.Text;
    using Calritro.Reports;
    using CrystalDecisions.Shared;
    using CrystalDecisions.CrystalReports.Engine;
    using Calritro.UtilityServices.AddonCommon;
    using Calritro.PDFGenarator;

    /// <summary>
    /// Holds one dealer's service connection, settings and base tables for its lifetime, so one
    /// instance can serve many attachment calls; the generator methods read the shared fields but
    /// never assign them after the constructor.
    /// </summary>
    public class AttachmentGenerator
    {
        /// <summary>
        /// Used only by the constructor, to write a line to the text log when the base DataSet is
        /// missing.
        /// </summary>
        WinServiceLog wsLog = new WinServiceLog();
        /// <summary>
        /// Company rows from the base DataSet; only the first row is read, for trading name,
        /// addresses, VAT and registration numbers. It starts as an empty table, so when the
        /// constructor returns early, the lookups find no company row.
        /// </summary>
        DataTable CompanyInfo = new DataTable();
        /// <summary>
        /// Site rows, looked up by SiteID in the invoice, statement and receipt methods. If the
        /// constructor returns early, this stays an empty table and each lookup yields null.
        /// </summary>
        DataTable Sites = new DataTable();

        /// <summary>
        /// Searched by ObjectID with SingleOrDefault, so two settings with the same ObjectID make
        /// the lookup throw. An absent setting leaves the calling method's default in place.
        /// </summary>
        SystemSetting[] sysSettings = null;
        emlServiceAuthentication emailAuth = null;
        DataSet dataS = new DataSet();
        /// <summary>
        /// Channel list for the dealer; Invoice reads bDisplayInvoiceDiscount from its first table
        /// to choose the discount report layouts.
        /// </summary>
        DataSet dsChannel = new DataSet();
        /// <summary>
        /// Mapping of site and channel to templates; Invoice searches its
        /// tblCustomizableReportSiteChannel table when no template ID is passed in.
        /// </summary>
        DataSet dsSiteChanel = new DataSet();
        /// <summary>
        /// Only the constructor uses its path, profile name and file name, for the failure line
        /// written through wsLog.
        /// </summary>
        LogRelatedData logData = null;
        /// <summary>
        /// Gives the methods MainService for every service call and DealerCode for the dealer
        /// argument.
        /// </summary>
        ServiceUtility serUtil = null;
        AttachmentGenerator attGen = null;
        EmailUtility emUtil = null;
        /// <summary>
        /// All logging in the generator methods goes through LogConsoleErrorWithData, including
        /// start and end markers, which are wrapped in new Exception objects and carry the record
        /// ID as data.
        /// </summary>
        Calritro.APP.Utility.LogManagerNew logMan = null;


        /// <summary>
        /// serUtil is built from EmailAuth before any service call, and the channel and
        /// site-channel lists are fetched before the base DataSet is checked. Those two calls
        /// therefore run even when construction then stops with the failure log line.
        /// </summary>
        public AttachmentGenerator(emlServiceAuthentication EmailAuth, SystemSetting[] SysSettings, DataSet DataS, LogRelatedData LogData)
        {
            emailAuth = EmailAuth;
            sysSettings = SysSettings;
            dataS = DataS;
            logData = LogData;
            serUtil = new ServiceUtility(emailAuth);
            emUtil = new EmailUtility(emailAuth.apiDealerCode);
            dsChannel = serUtil.MainService.ChannelList(emailAuth.apiDealerCode);
            logMan = new Calritro.APP.Utility.LogManagerNew(emailAuth.apiDealerCode);
            dsSiteChanel = serUtil.MainService.CustomizableReportSiteChannelList(0, emailAuth.apiDealerCode);

            // A null DataS, null Tables or zero tables ends construction here, with the empty
            // default tables left in CompanyInfo and Sites.
            if (dataS == null || dataS.Tables == null || dataS.Tables.Count == 0)
            {
                wsLog.SaveTextToFile("Failed base info ... ", logData.FullPath, logData.ProfileName, logData.LogFileName);
                return;
            }

            // A table name that is not in DataS returns null, so CompanyInfo or Sites can be null
            // after these lines. The methods that read them then throw inside their try blocks and
            // log the error.
            CompanyInfo = dataS.Tables["tblCompany"];
            Sites = dataS.Tables["tblSite"];
        }


        /// <summary>
        /// One CSV field: a value holding a comma, quote or line break is put in quotes, with its
        /// quotes doubled, so it stays in its own column.
        /// </summary>
        static string CsvField(object value)
        {
            // Convert.ToString turns both null and DBNull into an empty string, so an empty cell
            // comes out as nothing between two commas.
            string text = Convert.ToString(value);
            // For example, the text Say "hi", Bob becomes "Say ""hi"", Bob", while plain text
            // passes unchanged. Numbers are formatted in the current culture, so a culture with a
            // comma decimal separator produces quoted values.
            return text.IndexOfAny(new[] { ',', '"', '\r', '\n' }) < 0 ? text : "\"" + text.Replace("\"", "\"\"") + "\"";
        }

        /// <summary>
        /// Writes the first table of SelfBillExport as SelfBillInvoiceDetail.csv and returns its
        /// path. A result with no tables, or any exception, is logged and the method returns null.
        /// </summary>
        public string SelfBillCSV(int SelfBillID, string dir)
        {
            try
            {
                // Writes a start marker through the error logger, tagged with the self-bill ID.
                logMan.LogConsoleErrorWithData(new Calritro.APP.Utility.Models.LogDetail { Exception = new Exception("SelfBill Start"), Message = "SelfBillCSV" }, SelfBillID);
                StringBuilder csv = new StringBuilder();
                string dealerCode = serUtil.DealerCode;
                DataSet dsSelfBills = serUtil.MainService.SelfBillExport(dealerCode, SelfBillID);
                // A first table with no rows still produces an empty file and returns its path.
                if (dsSelfBills != null && dsSelfBills.Tables != null && dsSelfBills.Tables.Count > 0)
                {
                    for (int i = 0; i < dsSelfBills.Tables[0].Rows.Count; i++)
                    {
                        DataRow dr = dsSelfBills.Tables[0].Rows[i];
                        // Only the first row shapes the header. Its columns 0 and 1 become
                        // Name,value lines, and the names of the remaining columns go on one line.
                        // For columns A, B, C, D and a first row 1, 2, x, y the file reads A,1
                        // then B,2 then C,D, then x,y, and each later row adds only its values
                        // from column 2 on, so columns 0 and 1 of later rows are never written.
                        if (i == 0)
                        {
                            for (int c = 0; c < dsSelfBills.Tables[0].Columns.Count; c++)
                            {
                                DataColumn dc = dsSelfBills.Tables[0].Columns[c];
                                // Column names are written as they are; only the values pass
                                // through CsvField.
                                if (c < 2)
                                    csv.AppendLine(dc.ColumnName + "," + CsvField(dr[dc.ColumnName]));
                                else
                                    csv.Append(dc.ColumnName + ",");
                            }
                        }
                        // This AppendLine ends the column-name line on the first row and the
                        // previous values line on later rows, so the file has no line break after
                        // its last row.
                        csv.AppendLine();
                        for (int c = 2; c < dsSelfBills.Tables[0].Columns.Count; c++)
                        {
                            DataColumn dc = dsSelfBills.Tables[0].Columns[c];
                            // Each value is followed by a comma, so every line ends with a
                            // trailing comma. Values are quoted where CsvField needs it.
                            csv.Append(CsvField(dr[dc.ColumnName]) + ",");
                        }
                    }
                    // The fixed name means a later call with the same dir overwrites the file,
                    // since File.WriteAllText replaces an existing one. An empty dir gives a path
                    // relative to the process's current directory.
                    string attachmentPath = (string.IsNullOrEmpty(dir) ? "SelfBillInvoiceDetail.csv" : dir + "\\SelfBillInvoiceDetail.csv");
                    File.WriteAllText(attachmentPath, csv.ToString());
                    return attachmentPath;
                }
            }
            catch (Exception e)
            {
                logMan.LogConsoleErrorWithData(new Calritro.APP.Utility.Models.LogDetail { Exception = e, Message = "SelfBillCSV" }, SelfBillID);
            }
            return null;
        }

        /// <summary>
        /// Writes the tblDespatchedTrackableNumbers table from the DespatchList result as
        /// DespatchedTrackables.csv and returns the path. It logs "No Attachment" and returns null
        /// when the table is absent or empty. A null DataSet from the service throws, and the catch
        /// logs it.
        /// </summary>
        public string DespatchCSV(int DespatchID, string dir)
        {
            try
            {
                logMan.LogConsoleErrorWithData(new Calritro.APP.Utility.Models.LogDetail { Exception = new Exception("Despatch Start"), Message = "DespatchCSV" }, DespatchID);

                StringBuilder csv = new StringBuilder();
                DataSet dsDespatched = serUtil.MainService.DespatchList(DespatchID, 0, (int)VSPGenraterFile.F2, serUtil.DealerCode);
                // Looked up by name, so a result without this table gives null here rather than an
                // exception.
                DataTable dt = dsDespatched.Tables["tblDespatchedTrackableNumbers"];
                if (dt != null && dt.Rows != null && dt.Rows.Count > 0)
                {
                    for (int col = 0; col < dt.Columns.Count; col++)
                    {
                        // Column names are written raw, not through CsvField, each followed by a
                        // comma.
                        csv.Append(dt.Columns[col].ColumnName + ",");
                    }
                    csv.AppendLine();
                    // For columns Serial and Code and one row ABC, 7, the file reads Serial,Code,
                    // then ABC,7, and each line ends with a line break.
                    for (int row = 0; row < dt.Rows.Count; row++)
                    {
                        DataRow dr = dt.Rows[row];
                        for (int col = 0; col < dt.Columns.Count; col++)
                        {
                            csv.Append(CsvField(dr[dt.Columns[col].ColumnName]) + ",");
                        }
                        csv.AppendLine();
                    }

                    // As in SelfBillCSV, the fixed file name is overwritten by the next call for
                    // the same dir.
                    string attachmentPath = (string.IsNullOrEmpty(dir) ? "DespatchedTrackables.csv" : dir + "\\DespatchedTrackables.csv");
                    File.WriteAllText(attachmentPath, csv.ToString());
                    return attachmentPath;
                }
                // Reached only when the table is missing or has no rows; the null return below
                // follows this log entry.
                logMan.LogConsoleErrorWithData(new Calritro.APP.Utility.Models.LogDetail { Exception = new Exception("Despatch"), Message = "No Attachment" }, DespatchID);
            }
            catch (Exception e)
            {
                logMan.LogConsoleErrorWithData(new Calritro.APP.Utility.Models.LogDetail { Exception = e, Message = "DespatchCSV" }, DespatchID);
            }

            return null;
        }

        /// <summary>
        /// Exports a self-bill as a PDF. ExportInvoiceToPDF fills rptSelfBilledInvoice or its
        /// AlternateFormat1 variant, and ExportInvoiceDetailsToPDF fills
        /// rptCommissionStatmentDetails with a company-logo subreport. Both the service call that
        /// supplies the data and the invoice layout follow the Use_A_F1_Invoice_Format setting. Any
        /// other option, or the absence of a company row, returns null without writing a file.
        /// </summary>
        public string SelfBillInvoice(int SelfBillId, ReportOption RptOption, int SiteID, bool isfreeTex, string dir)
        {
            DataSet dsSelfBilled = null;
            // 0 selects the standard service call and report; any other parsed value selects the
            // AF1 call and the AlternateFormat1 report.
            int alternateFormat = 0;
            int PrintAlwaysRecepient = 1;

            string siteAddr = "";
            string vatRegNO = "";
            string siteName = "";
            string sitecurrency = "";
            bool applyVAT = false;
            bool IsPrintSite = false;
            string vatPer = "";
            // Starts as VAT and may have the VAT percentage appended further down.
            string vatText = "VAT";

            DataRow dr = null;
            DataRow drSite = null;
            // Created before the try, so the finally block can always close and dispose it, even
            // on the ExportInvoiceToPDF path where it is not used.
            CrystalDecisions.CrystalReports.Engine.ReportDocument rptCompany = new rptCommissionStatmentDetails();
            CrystalDecisions.CrystalReports.Engine.ReportDocument rptSelfBillInvoice = null;

            try
            {
                SystemSetting setting = null;
                // Each lookup keeps its default when the setting is absent. int.Parse and
                // Convert.ToBoolean throw on text they cannot read, which sends control to the
                // catch, and the method returns null.
                setting = sysSettings.Select(s => s).Where(s => s.ObjectID == (int)SysName.Use_A_F1_Invoice_Format).SingleOrDefault();
                if (setting != null) alternateFormat = (string.IsNullOrEmpty(setting.Value) ? 0 : int.Parse(setting.Value));
                setting = sysSettings.Select(s => s).Where(s => s.ObjectID == (int)SysName.Print_Always_Recepient).SingleOrDefault();
                if (setting != null) PrintAlwaysRecepient = (string.IsNullOrEmpty(setting.Value) ? 1 : int.Parse(setting.Value));
                // Maps a stored 0 to 1, so PrintAlwaysRecepient is never 0 after this line.
                PrintAlwaysRecepient = PrintAlwaysRecepient == 0 ? 1 : PrintAlwaysRecepient;
                setting = sysSettings.Select(s => s).Where(s => s.ObjectID == (int)SysName.Display_Vatreg_Number).SingleOrDefault();
                // Display_Vatreg_Number decides whether the site's VAT number is tried before the
                // company's.
                if (setting != null) applyVAT = (string.IsNullOrEmpty(setting.Value) ? false : Convert.ToBoolean(setting.Value));
                setting = sysSettings.Select(s => s).Where(s => s.ObjectID == (int)SysName.Apply_VAT_percentage).SingleOrDefault();
                if (setting != null) vatPer = (string.IsNullOrEmpty(setting.Value) ? "" : setting.Value);

                setting = sysSettings.Select(s => s).Where(s => s.ObjectID == (int)SysName.DisplaySiteAddressInDocuments).SingleOrDefault();
                if (setting != null) IsPrintSite = (string.IsNullOrEmpty(setting.Value) ? false : Convert.ToBoolean(setting.Value));

                logMan.LogConsoleErrorWithData(new Calritro.APP.Utility.Models.LogDetail { Exception = new Exception("SelfBillInvoice Attachement"), Message = "Start" }, SelfBillId);

                if (alternateFormat == 0)
                    dsSelfBilled = serUtil.MainService.SelfBillCommissionStatmentDetailsRePrint(serUtil.DealerCode, SelfBillId, 0, new DateTime(1900, 01, 01));
                else
                    dsSelfBilled = serUtil.MainService.SelfBillCommissionStatmentDetailsRePrintAF1(serUtil.DealerCode, SelfBillId, 0, new DateTime(1900, 01, 01));

                // SingleOrDefault gives null when no site has this SiteID and throws when two do;
                // Field<int> also throws on a DBNull SiteID.
                drSite = Sites.AsEnumerable().Select(s => s).Where(s => s.Field<int>("SiteID") == SiteID).SingleOrDefault();

                DataTable dt = CompanyInfo;
                // Only the first company row is used; without one, the whole report block is
                // skipped and null is returned.
                dr = dt != null && dt.Rows.Count > 0 ? dt.Rows[0] : null;
                if (dr != null)
                {
                    if (drSite != null)
                    {
                        // The site address is read only when DisplaySiteAddressInDocuments is on;
                        // otherwise siteAddr stays empty and the SiteAddress parameter is blank.
                        if (IsPrintSite) siteAddr = Convert.IsDBNull(drSite["SiteAddress"]) ? "" : drSite["SiteAddress"].ToString();
                        if (applyVAT) vatRegNO = Convert.IsDBNull(drSite["VatRegNumber"]) ? "" : drSite["VatRegNumber"].ToString();
                        siteName = Convert.IsDBNull(drSite["Name"]) ? "" : drSite["Name"].ToString();
                        sitecurrency = Convert.IsDBNull(drSite["DefaultCurrencySymbol"]) ? "" : drSite["DefaultCurrencySymbol"].ToString();
                    }

                    // Falls back to the company's VAT number when the setting is off, when no site
                    // row was found, or when the site value is empty or DBNull.
                    if (string.IsNullOrEmpty(vatRegNO))
                        vatRegNO = Convert.IsDBNull(dr["VatRegNumber"]) ? "" : dr["VatRegNumber"].ToString();

                    // For example, an Apply_VAT_percentage value of 20 gives VAT 20%, and an empty
                    // value leaves just VAT.
                    vatText += (string.IsNullOrEmpty(vatPer) ? "" : " " + vatPer + "%");

                    rptSelfBillInvoice = null;

                    if (alternateFormat == 0)
                        rptSelfBillInvoice = new rptSelfBilledInvoice();
                    else
                        rptSelfBillInvoice = new rptSelfBilledInvoiceAlternateFormat1();

                    // The two options use different reports and parameter sets. The invoice report
                    // gets VatPer, IsFreeTextOnly and VatText; the details report gets the
                    // registration details, SiteName and CreateName instead.
                    if (RptOption == ReportOption.ExportInvoiceToPDF)
                    {
                        // The data source here is the SelfBilledInvoice table found by name, while
                        // the details report below takes the first table by position.
                        rptSelfBillInvoice.SetDataSource(dsSelfBilled.Tables["SelfBilledInvoice"]);
                        rptSelfBillInvoice.SetParameterValue("CompanyName", Convert.IsDBNull(dr["TradingName"]) ? "" : dr["TradingName"]);
                        rptSelfBillInvoice.SetParameterValue("CompanyAddress", Convert.IsDBNull(dr["FullAddressLines"]) ? "" : dr["FullAddressLines"].ToString());
                        rptSelfBillInvoice.SetParameterValue("VatRegNO", vatRegNO);
                        rptSelfBillInvoice.SetParameterValue("InvoiceDate", "1");
                        rptSelfBillInvoice.SetParameterValue("CustomCurrencySymbol", sitecurrency);
                        rptSelfBillInvoice.SetParameterValue("PriodEnd", "1");
                        rptSelfBillInvoice.SetParameterValue("VatPer", 0);
                        rptSelfBillInvoice.SetParameterValue("Copy", "Duplicate Copy");
                        rptSelfBillInvoice.SetParameterValue("IsFreeTextOnly", isfreeTex);
                        rptSelfBillInvoice.SetParameterValue("VatText", vatText);
                        rptSelfBillInvoice.SetParameterValue("SiteAddress", siteAddr);

                        // A relative name when dir is empty, otherwise joined to dir with a
                        // backslash.
                        string attachmentPath = ("SelfBillInvoice.pdf");
                        if (!string.IsNullOrEmpty(dir))
                        {
                            attachmentPath = dir + "\\" + attachmentPath;
                        }
                        rptSelfBillInvoice.ExportToDisk(ExportFormatType.PortableDocFormat, attachmentPath);
                        return attachmentPath;
                    }
                    else if (RptOption == ReportOption.ExportInvoiceDetailsToPDF)
                    {
                        // The logo subreport takes the whole company table, while the parameters
                        // below read only its first row.
                        rptCompany.OpenSubreport("crptInvoiceCompanyLogoSub.rpt").SetDataSource(dt);
                        rptCompany.SetDataSource(dsSelfBilled.Tables[0]);
                        rptCompany.SetParameterValue("CompanyName", Convert.IsDBNull(dr["TradingName"]) ? "" : dr["TradingName"]);
                        rptCompany.SetParameterValue("CompanyAddress", Convert.IsDBNull(dr["FullAddressLines"]) ? "" : dr["FullAddressLines"].ToString());
                        rptCompany.SetParameterValue("VatRegNO", vatRegNO);
                        rptCompany.SetParameterValue("InvoiceDate", "1");
                        rptCompany.SetParameterValue("CustomCurrencySymbol", sitecurrency);
                        rptCompany.SetParameterValue("PriodEnd", "1");
                        rptCompany.SetParameterValue("Copy", "Duplicate Copy");
                        rptCompany.SetParameterValue("CompanyRegNumber", Convert.IsDBNull(dr["CompanyRegNumber"]) ? "" : dr["CompanyRegNumber"]);
                        // Joins RegisteredName and FullAddress with a space; a DBNull part becomes
                        // empty, which leaves a leading or trailing space.
                        rptCompany.SetParameterValue("CompanyRegistration", (Convert.IsDBNull(dr["RegisteredName"]) ? "" : dr["RegisteredName"]) + " " + (Convert.IsDBNull(dr["FullAddress"]) ? "" : dr["FullAddress"]));
                        rptCompany.SetParameterValue("SiteName", siteName);
                        rptCompany.SetParameterValue("CreateName", "");
                        rptCompany.SetParameterValue("SiteAddress", siteAddr);

                        string attachmentPath = "SelfBillInvoiceDetail.pdf";
                        if (!string.IsNullOrEmpty(dir))
                        {
                            attachmentPath = dir + "\\" + attachmentPath;
                        }
                        rptCompany.ExportToDisk(ExportFormatType.PortableDocFormat, attachmentPath);
                        return attachmentPath;
                    }
                    // Reached only when RptOption matches neither export, so no file is written
                    // and the method returns null.
                    logMan.LogConsoleErrorWithData(new Calritro.APP.Utility.Models.LogDetail { Exception = new Exception("SelfBillInvoice Attachement"), Message = "End" }, SelfBillId);
                }
            }
            catch (Exception e)
            {
                logMan.LogConsoleErrorWithData(new Calritro.APP.Utility.Models.LogDetail { Exception = e, Message = "SelfBillInvoice" }, SelfBillId);
            }
            finally
            {
                // rptSelfBillInvoice is still null when the code never reached the report choice,
                // so it is checked first; rptCompany always exists.
                if (rptSelfBillInvoice != null)
                {
                    rptSelfBillInvoice.Close();
                    rptSelfBillInvoice.Dispose();
                }
                rptCompany.Close();
                rptCompany.Dispose();
            }
            return null;
        }

        /// <summary>
        /// Produces invoice attachments and returns their paths. The output is either a
        /// customizable template rendered through CommonFunc or a Crystal Reports PDF named
        /// INV.pdf, CRN.pdf or DOC.pdf. A template ID of zero triggers a lookup in the site-channel
        /// mapping, and a template found there or passed in selects the template path. When the
        /// invoice currency differs from the site default, the money columns are first scaled by
        /// each row's ExchangeRate.
        /// </summary>
        public List<string> Invoice(int invoiceID, int CustomizableReportTemplateID, int intCustomizableReportDocTypeID, int SiteID, bool pdfGen, bool htmlGen, string ReportPrinter, string dir)
        {
            // Holds the full path of the temporary template so finally can delete it; on the
            // Crystal path it stays empty.
            string fullFileName = "";
            CrystalDecisions.CrystalReports.Engine.ReportDocument rptInvoice = null;
            List<string> retundFile = new List<string>();
            try
            {
                logMan.LogConsoleErrorWithData(new Calritro.APP.Utility.Models.LogDetail { Exception = new Exception("Invoice Attachement"), Message = "Start" }, invoiceID);

                // Both paths read this result. Its first table needs at least one row and must be
                // named tblInvoice, since the channel lookup and the template path read it by that
                // name.
                DataSet dsInvoiceCustomizable = serUtil.MainService.InvoicePrinting(invoiceID, serUtil.DealerCode);
                // drSite supplies the default currency here and, on the report path, the VAT
                // number, site name and logo fields.
                DataRow drSite = Sites.AsEnumerable().Select(s => s).Where(s => s.Field<int>("SiteID") == SiteID).SingleOrDefault();

                int currencyID = 0;
                int PrintAlwaysRecepient = 1;
                string currencySymbol = "";
                CommonFunc comFnC = new CommonFunc();
                SystemSetting ss = null;
                // With no matching site, currencyID stays 0 and the symbol stays empty, so any
                // invoice whose currency ID is not 0 is treated as differing below.
                if (drSite != null)
                {
                    currencyID = Convert.IsDBNull(drSite["DefaultCurrencyID"]) ? 0 : int.Parse(drSite["DefaultCurrencyID"].ToString());
                    currencySymbol = Convert.IsDBNull(drSite["DefaultCurrencySymbol"]) ? "" : drSite["DefaultCurrencySymbol"].ToString();
                }
                ss = sysSettings.Select(s => s).Where(s => s.ObjectID == (int)SysName.Print_Always_Recepient).SingleOrDefault();
                if (ss != null) PrintAlwaysRecepient = (string.IsNullOrEmpty(ss.Value) ? 1 : int.Parse(ss.Value));
                // A stored 0 again becomes 1 before it is passed to the template printers.
                PrintAlwaysRecepient = PrintAlwaysRecepient == 0 ? 1 : PrintAlwaysRecepient;

                if (dsInvoiceCustomizable != null && dsInvoiceCustomizable.Tables != null && dsInvoiceCustomizable.Tables.Count > 0)
                {
                    // The first invoice row supplies the currency and channel for the whole
                    // invoice.
                    int invoiceCurrencyID = Convert.IsDBNull(dsInvoiceCustomizable.Tables[0].Rows[0]["CurrencyID"]) ? 0 : int.Parse(dsInvoiceCustomizable.Tables[0].Rows[0]["CurrencyID"].ToString());
                    string invoiceCurrencySymbol = Convert.IsDBNull(dsInvoiceCustomizable.Tables[0].Rows[0]["CurrenySymBol"]) ? "" : dsInvoiceCustomizable.Tables[0].Rows[0]["CurrenySymBol"].ToString();
                    int channelID = Convert.IsDBNull(dsInvoiceCustomizable.Tables["tblInvoice"].Rows[0]["ChannelID2"]) ? 0 : int.Parse(dsInvoiceCustomizable.Tables[0].Rows[0]["ChannelID2"].ToString());

                    // Each row uses its own ExchangeRate. With site currency 1, invoice currency
                    // 2, ProductPrice 10 and ExchangeRate 1.2, that row's ProductPrice becomes 12.
                    // The rows are changed in the service result itself, which both paths then
                    // read.
                    if (currencyID != invoiceCurrencyID)
                    {
                        currencySymbol = invoiceCurrencySymbol;
                        foreach (DataRow r in dsInvoiceCustomizable.Tables[0].Rows)
                        {
                            double exRate = Convert.ToDouble(r["ExchangeRate"]);
                            r["ProductPrice"] = Convert.ToDouble(r["ProductPrice"]) * exRate;
                            r["LineDiscount"] = (Convert.ToDouble(r["LineDiscount"]) * exRate);
                            r["LineTax"] = (Convert.ToDouble(r["LineTax"]) * exRate);
                            r["LineAmount"] = (Convert.ToDouble(r["LineAmount"]) * exRate);
                            r["PaidAmount"] = (Convert.ToDouble(r["PaidAmount"]) * exRate);
                            r["LineRestockingFee"] = (Convert.ToDouble(r["LineRestockingFee"]) * exRate);
                            r["CreditLimit"] = (Convert.ToDouble(r["CreditLimit"]) * exRate);
                        }
                    }
                    // Customizable -> check CustomizableReportSiteChannel
                    if (CustomizableReportTemplateID == 0)
                    {
                        // Builds a DataTable.Select filter by joining the IDs, for example
                        // ChannelID = 5 and SiteID=2 and CustomizableReportTypeID followed by the
                        // numeric value of ReportType.Invoice. Only the first match is used.
                        var drcids = dsSiteChanel.Tables["tblCustomizableReportSiteChannel"].Select("ChannelID = " + channelID + " and SiteID=" + SiteID + " and CustomizableReportTypeID = " + (int)ReportType.Invoice);
                        if (drcids.Length > 0)
                        {
                            // A found mapping overrides both the template ID and the document
                            // type. A DBNull in either field gives 0, and a template ID of 0 still
                            // leads to the report path.
                            CustomizableReportTemplateID = Convert.IsDBNull(drcids[0]["CustomizableReportTemplateID"]) ? 0 : int.Parse(drcids[0]["CustomizableReportTemplateID"].ToString());
                            intCustomizableReportDocTypeID = Convert.IsDBNull(drcids[0]["CustomizableReportDocTypeID"]) ? 0 : int.Parse(drcids[0]["CustomizableReportDocTypeID"].ToString());
                        }
                    }

                    if (CustomizableReportTemplateID > 0)
                    {
                        logMan.LogConsoleErrorWithData(new Calritro.APP.Utility.Models.LogDetail { Exception = new Exception("Invoice Attachement "), Message = "Customizable" }, invoiceID);
                        // If this lookup returns no rows, nothing is written and the list stays
                        // empty; there is no fallback to the Crystal report.
                        DataSet ds = serUtil.MainService.CustomizableReportTemplateByCustomizableReportTemplateIDList(CustomizableReportTemplateID, serUtil.DealerCode);
                        if (ds != null && ds.Tables != null && ds.Tables.Count > 0 && ds.Tables[0].Rows.Count > 0)
                        {
                            // Field<byte[]> returns null for DBNull, and File.WriteAllBytes throws
                            // on a null array, which ends in the catch.
                            byte[] b = ds.Tables[0].Rows[0].Field<byte[]>("CustomizableReportDocument");
                            // Always named .docx whatever the document type. The template ID in
                            // the name keeps different templates in different files.
                            string tempFileName = ("ReportTemplate" + CustomizableReportTemplateID + ".docx");
                            if (!string.IsNullOrEmpty(dir))
                            {
                                tempFileName = dir + "\\" + tempFileName;
                            }
                            File.WriteAllBytes(tempFileName, b);
                            // The full path is kept so that finally deletes the template even when
                            // printing fails.
                            fullFileName = Path.GetFullPath(tempFileName);
                            DataSet data = new DataSet();
                            DataTable dtTemp = dsInvoiceCustomizable.Tables[0];

                            DataTable dtTempLogoDataType = dsInvoiceCustomizable.Tables[1];

                            // Merge copies the invoice table into data, and the copy is then
                            // renamed tblMain. The rename needs the source table to be called
                            // tblInvoice; otherwise the indexer returns null and the line throws.
                            // The second table, read by position, is merged next under its own
                            // name.
                            data.Merge(dtTemp);
                            data.Tables["tblInvoice"].TableName = "tblMain";
                            data.Merge(dtTempLogoDataType);

                            string fileNameXl = "";
                            string fileNameDoc = "";

                            // MS_WORD goes to MSWordPrint; every other document type goes to
                            // OpenOfficePrint, which is the only one that also takes
                            // ReportPrinter.
                            if (intCustomizableReportDocTypeID == (int)Calritro.UtilityServices.AddonCommon.ReportDocType.MS_WORD)
                                comFnC.MSWordPrint(data, fullFileName, PrintAlwaysRecepient, pdfGen, ref fileNameXl, currencySymbol, htmlGen, ref fileNameDoc);
                            else
                                comFnC.OpenOfficePrint(data, fullFileName, PrintAlwaysRecepient, pdfGen, ref fileNameXl, currencySymbol, htmlGen, ref fileNameDoc, ReportPrinter);
                            // Both paths report their output files through the two ref arguments.
                            if (!string.IsNullOrEmpty(fileNameDoc))
                                retundFile.Add(fileNameDoc);
                            // The list holds the document file first, then the fileNameXl output.
                            if (!string.IsNullOrEmpty(fileNameXl))
                                retundFile.Add(fileNameXl);
                        }
                    }
                    else
                    {
                        logMan.LogConsoleErrorWithData(new Calritro.APP.Utility.Models.LogDetail { Exception = new Exception("Invoice Attachement "), Message = "Report" }, invoiceID);
                        // Stays 1 when no alternative-format setting applies, which includes every
                        // invoice type other than Invoice and CreditNote.
                        int alternateFormat = 1;
                        int InvoiceType = Convert.IsDBNull(dsInvoiceCustomizable.Tables["tblInvoice"].Rows[0]["InvoiceTypeID"]) ? 0 : int.Parse(dsInvoiceCustomizable.Tables["tblInvoice"].Rows[0]["InvoiceTypeID"].ToString());
                        string siteAddr = "";
                        string vatRegNO = "";
                        bool IsPrintSite = false;
                        bool bPaymentTerms = false;
                        bool bLogoNotRequired = false;


                        rptInvoice = null;

                        DataRow dr = CompanyInfo != null && CompanyInfo.Rows.Count > 0 ? CompanyInfo.Rows[0] : null;
                        DataRow row = dr;
                        string reportFileName = "";

                        // InvoiceTypeID picks both the setting that chooses the layout and the
                        // output name: Invoice gives INV.pdf, CreditNote gives CRN.pdf, and any
                        // other type gives DOC.pdf.
                        if (InvoiceType == (int)CustomerPaymentSource.Invoice)
                        {
                            ss = sysSettings.Select(s => s).Where(s => s.ObjectID == (int)SysName.Use_Alternative_Invoice).SingleOrDefault();
                            // An empty setting value also falls back to 1.
                            if (ss != null) alternateFormat = (string.IsNullOrEmpty(ss.Value) ? 1 : int.Parse(ss.Value));
                            reportFileName = "INV.pdf";
                        }
                        else if (InvoiceType == (int)CustomerPaymentSource.CreditNote)
                        {
                            ss = sysSettings.Select(s => s).Where(s => s.ObjectID == (int)SysName.Use_Alternative_CreditNote).SingleOrDefault();
                            if (ss != null) alternateFormat = (string.IsNullOrEmpty(ss.Value) ? 1 : int.Parse(ss.Value));
                            reportFileName = "CRN.pdf";
                        }
                        else
                            reportFileName = "DOC.pdf";


                        // Print_Site_Address_On_Invoice only matters for the Alternate format, as
                        // the address choice below shows.
                        ss = sysSettings.Select(s => s).Where(s => s.ObjectID == (int)SysName.Print_Site_Address_On_Invoice).SingleOrDefault();
                        if (ss != null) IsPrintSite = (string.IsNullOrEmpty(ss.Value) ? false : Convert.ToBoolean(ss.Value));

                        bool UseSiteVatRegNumber = false;
                        ss = sysSettings.Select(s => s).Where(s => s.ObjectID == (int)SysName.Display_Vatreg_Number).SingleOrDefault();
                        if (ss != null) UseSiteVatRegNumber = (string.IsNullOrEmpty(ss.Value) ? false : Convert.ToBoolean(ss.Value));
                        // When Display_Vatreg_Number is on, the site row's VAT number is tried
                        // first; an empty result falls back to the company's first row.
                        if (UseSiteVatRegNumber)
                            vatRegNO = Convert.IsDBNull(drSite["VatRegNumber"]) ? "" : drSite["VatRegNumber"].ToString();

                        if (string.IsNullOrEmpty(vatRegNO))
                            vatRegNO = Convert.IsDBNull(row["VatRegNumber"]) ? "" : row["VatRegNumber"].ToString();


                        ss = sysSettings.Select(s => s).Where(s => s.ObjectID == (int)SysName.DisplayPaymentTermsOnInvoice).SingleOrDefault();
                        if (ss != null) bPaymentTerms = (string.IsNullOrEmpty(ss.Value) ? false : Convert.ToBoolean(ss.Value));

                        ss = sysSettings.Select(s => s).Where(s => s.ObjectID == (int)SysName.LogoNotRequired).SingleOrDefault();
                        if (ss != null) bLogoNotRequired = (string.IsNullOrEmpty(ss.Value) ? false : Convert.ToBoolean(ss.Value));


                        // siteAddr goes into the CompanyRegistration parameter. It is the
                        // invoice's SiteAddress for the Alternate format with site printing on,
                        // and the company's FullAddressLines in every other case.
                        if (alternateFormat == (int)InvoiceAlternateFomat.Alternate && IsPrintSite)
                            siteAddr = Convert.IsDBNull(dsInvoiceCustomizable.Tables[0].Rows[0]["SiteAddress"]) ? "" : dsInvoiceCustomizable.Tables[0].Rows[0]["SiteAddress"].ToString();
                        else
                            siteAddr = Convert.IsDBNull(row["FullAddressLines"]) ? "" : row["FullAddressLines"].ToString();

                        bool drChannel = false;
                        if (dsChannel != null)
                        {
                            // Searches by channel ID. No match or a DBNull flag leaves drChannel
                            // false, which selects the layouts without discount.
                            var chn = dsChannel.Tables[0].Select("ChannelID = " + channelID);
                            if (chn != null && chn.Length > 0)
                            {
                                drChannel = Convert.IsDBNull(chn[0]["bDisplayInvoiceDiscount"]) ? false : Convert.ToBoolean(chn[0]["bDisplayInvoiceDiscount"]);
                            }
                        }

                        // Each case creates one report class; Default, Alternate and Alternate2
                        // have discount variants chosen by drChannel. A value that no case names
                        // leaves rptInvoice null, so its next use throws, the catch logs it, and
                        // an empty list is returned.
                        switch (alternateFormat)
                        {
                            case (int)InvoiceAlternateFomat.Default:
                                if (drChannel) rptInvoice = new rptInvoiceWithDiscount();
                                else rptInvoice = new rptInvoice();
                                // The restocking box and text start hidden and are shown only when
                                // at least one line has a negative Quantity, for example a line
                                // with Quantity -1.
                                ReportObject secRestockFeeBox = rptInvoice.ReportDefinition.Sections["Section2"].ReportObjects["boxRestocking"];
                                ReportObject secRestockFeeText = rptInvoice.ReportDefinition.Sections["Section2"].ReportObjects["txtRestocking"];
                                secRestockFeeBox.ObjectFormat.EnableSuppress = true;
                                secRestockFeeText.ObjectFormat.EnableSuppress = true;
                                var restockFeeLineCount = dsInvoiceCustomizable.Tables[0].Select("Quantity < 0");
                                if (restockFeeLineCount.Length > 0)
                                {
                                    secRestockFeeBox.ObjectFormat.EnableSuppress = false;
                                    secRestockFeeText.ObjectFormat.EnableSuppress = false;
                                }
                                break;
                            case (int)InvoiceAlternateFomat.Alternate:
                                if (drChannel) rptInvoice = new rptInvoiceWithDiscountAlternateFormat1();
                                else rptInvoice = new rptInvoiceAlternateFormat1();
                                // Applies the same negative-Quantity rule as the Default case to
                                // the two restocking lines of this layout.
                                ReportObject lineRestock1T1 = rptInvoice.ReportDefinition.Sections["Section2"].ReportObjects["lnRestok1"];
                                ReportObject lineRestock2T1 = rptInvoice.ReportDefinition.Sections["Section2"].ReportObjects["lnRestok2"];
                                lineRestock1T1.ObjectFormat.EnableSuppress = true;
                                lineRestock2T1.ObjectFormat.EnableSuppress = true;
                                var restockFeeLineT1 = dsInvoiceCustomizable.Tables[0].Select("Quantity < 0");
                                if (restockFeeLineT1.Length > 0)
                                {
                                    lineRestock1T1.ObjectFormat.EnableSuppress = false;
                                    lineRestock2T1.ObjectFormat.EnableSuppress = false;
                                }
                                break;
                            case (int)InvoiceAlternateFomat.PrePrinted_01:
                                rptInvoice = new rptInvoicePrePrinted_01();
                                break;
                            case (int)InvoiceAlternateFomat.PrePrinted_02:
                                // PrePrinted_02 switches to the credit-note layout for any invoice
                                // type other than Invoice.
                                if (InvoiceType == (int)CustomerPaymentSource.Invoice)
                                    rptInvoice = new rptInvoicePrePrinted_02();
                                else
                                    rptInvoice = new crptCreditNotePrePrinted_01();
                                break;
                            case (int)InvoiceAlternateFomat.Alternate2:
                                if (drChannel) rptInvoice = new rptInvoiceWithDiscountAlternateFormat2();
                                else rptInvoice = new rptInvoiceAlternateFormat2();
                                ReportObject lineRestock1T2 = rptInvoice.ReportDefinition.Sections["Section2"].ReportObjects["lnRestok1"];
                                ReportObject lineRestock2T2 = rptInvoice.ReportDefinition.Sections["Section2"].ReportObjects["lnRestok2"];
                                lineRestock1T2.ObjectFormat.EnableSuppress = true;
                                lineRestock2T2.ObjectFormat.EnableSuppress = true;
                                if (dsInvoiceCustomizable.Tables[0].Select("Quantity < 0").Length > 0)
                                {
                                    lineRestock1T2.ObjectFormat.EnableSuppress = false;
                                    lineRestock2T2.ObjectFormat.EnableSuppress = false;
                                }
                                break;
                            case (int)InvoiceAlternateFomat.Alternate3:
                                rptInvoice = new rptInvoiceAlternateFormat4();
                                break;
                        }

                        // dtLogo is a copy, so the two columns added below do not appear in
                        // CompanyInfo.
                        DataTable dtLogo = CompanyInfo.Copy();
                        DataSet ds = new DataSet();
                        // Merging the site row creates a one-table DataSet holding that row. It
                        // supplies the logo flag and picture and, for Alternate3, serves as the
                        // subreport source.
                        ds.Merge(new DataRow[] { drSite });

                        dtLogo.Columns.Add("bUseSiteLogo");
                        dtLogo.Columns.Add("SiteLogo", Type.GetType("System.Byte[]"));

                        foreach (DataRow rowCom in dtLogo.Rows)
                        {
                            // The test compares against null, so a DBNull flag takes the else
                            // branch and is copied as it is, together with the site Picture.
                            if (ds.Tables[0].Rows[0]["bUseSiteLogoInDespatchDocuments"] == null)
                            {
                                rowCom["bUseSiteLogo"] = false;
                                rowCom["SiteLogo"] = DBNull.Value;
                            }
                            else
                            {
                                rowCom["bUseSiteLogo"] = ds.Tables[0].Rows[0]["bUseSiteLogoInDespatchDocuments"];
                                rowCom["SiteLogo"] = ds.Tables[0].Rows[0]["Picture"];
                            }
                        }

                        // The logo subreport name depends on the layout. PrePrinted_01 has no case
                        // here and gets no logo data source.
                        switch (alternateFormat)
                        {
                            case (int)InvoiceAlternateFomat.Default:
                                rptInvoice.OpenSubreport("crptInvoiceCompanyLogoSubDefault.rpt").SetDataSource(dtLogo);
                                break;
                            case (int)InvoiceAlternateFomat.Alternate:
                            case (int)InvoiceAlternateFomat.PrePrinted_02:
                            case (int)InvoiceAlternateFomat.Alternate2:
                                rptInvoice.OpenSubreport("crptInvoiceCompanyLogoSub.rpt").SetDataSource(dtLogo);
                                break;
                            case (int)InvoiceAlternateFomat.Alternate3:
                                rptInvoice.OpenSubreport("crptInvoiceSiteLogoSub.rpt").SetDataSource(ds);
                                rptInvoice.OpenSubreport("crptInvoiceSiteFooterLogoSub.rpt").SetDataSource(ds);
                                break;
                        }
                        // The main data source is the first invoice table, including any currency
                        // scaling done above.
                        rptInvoice.SetDataSource(dsInvoiceCustomizable.Tables[0]);

                        rptInvoice.SetParameterValue("CompanyName", Convert.IsDBNull(row["TradingName"]) ? "" : row["TradingName"]);


                        // CompanyRegistration receives the address chosen above; the registration
                        // number is passed separately as CompanyRegNumber.
                        rptInvoice.SetParameterValue("CompanyRegistration", siteAddr);

                        rptInvoice.SetParameterValue("SiteName", Convert.IsDBNull(drSite["SiteName"]) ? "" : drSite["SiteName"]);

                        rptInvoice.SetParameterValue("ApplicationName", "calritro connect");
                        rptInvoice.SetParameterValue("CustomCurrencySymbol", currencySymbol);
                        rptInvoice.SetParameterValue("VatRegNumber", vatRegNO);
                        rptInvoice.SetParameterValue("CompanyRegNumber", row["CompanyRegNumber"] == DBNull.Value ? "" : row["CompanyRegNumber"].ToString());
                        rptInvoice.SetParameterValue("VatText", "VAT");

                        rptInvoice.SetParameterValue("bDisplayPaymentTermsOnInvoice", bPaymentTerms);
                        // bLogoNotRequired is set for Alternate2 only; the other layouts get no
                        // value for it.
                        if (alternateFormat == (int)InvoiceAlternateFomat.Alternate2)
                            rptInvoice.SetParameterValue("bLogoNotRequired", bLogoNotRequired);

                        // SetImageSize takes the report as an object by ref, together with a
                        // DataSet that holds dtLogo.
                        object obj = rptInvoice;
                        DataSet dsCommons = new DataSet(); dsCommons.Tables.Add(dtLogo);
                        comFnC.SetImageSize(ref obj, dsCommons);
                        // dir is joined only now, after the invoice type has fixed the INV, CRN or
                        // DOC name.
                        if (!string.IsNullOrEmpty(dir))
                        {
                            reportFileName = dir + "\\" + reportFileName;
                        }

                        // The export runs before the path is added, so a failed export leaves the
                        // list empty.
                        rptInvoice.ExportToDisk(ExportFormatType.PortableDocFormat, reportFileName);
                        retundFile.Add(reportFileName);
                    }
                    logMan.LogConsoleErrorWithData(new Calritro.APP.Utility.Models.LogDetail { Exception = new Exception("Invoice Attachement"), Message = "End" }, invoiceID);
                }
            }
            catch (Exception e)
            {
                logMan.LogConsoleErrorWithData(new Calritro.APP.Utility.Models.LogDetail { Exception = e, Message = "SelfBillInvoice" }, invoiceID);
            }
            finally
            {
                if (rptInvoice != null)
                {
                    rptInvoice.Close();
                    rptInvoice.Dispose();
                }
                // Deletes the temporary template on every exit, success or exception; on the
                // report path fullFileName is empty and nothing is deleted.
                if (!string.IsNullOrEmpty(fullFileName) && File.Exists(fullFileName))
                {
                    File.Delete(fullFileName);
                }
            }
            return retundFile;
        }

        /// <summary>
        /// Renders an account statement through a customizable template and returns the files
        /// produced. The caller supplies the statement rows in dsReady. The method swaps their
        /// credit and debit columns, adds totals, dates, customer code and name and the closing
        /// balance to every row, and passes the result to MSWordPrint or OpenOfficePrint. The
        /// template's own document type overrides intCustomizableReportDocTypeID.
        /// </summary>
        public List<string> AccountStatement_Customizable(int cusID, DataSet dsReady, bool isOutstanding, bool useCusCurrency, DateTime fromDate, DateTime ToDate, bool isDealer, int CustomizableReportTemplateID, int intCustomizableReportDocTypeID, int SiteID, bool pdfGen, bool htmlGen, string ReportPrinter, string dir)
        {
            string fullFileName = "";
            List<string> retundFile = new List<string>();

            try
            {
                DataRow drSite = Sites.AsEnumerable().Select(s => s).Where(s => s.Field<int>("SiteID") == SiteID).SingleOrDefault();
                int currencyID = 0;
                int PrintAlwaysRecepient = 1;
                string currencySymbol = "";
                string code = "";
                string name = "";
                DataRow drCustomer = null;
                SystemSetting ss = null;
                ss = sysSettings.Select(s => s).Where(s => s.ObjectID == (int)SysName.Print_Always_Recepient).SingleOrDefault();
                if (ss != null) PrintAlwaysRecepient = (string.IsNullOrEmpty(ss.Value) ? 1 : int.Parse(ss.Value));
                PrintAlwaysRecepient = PrintAlwaysRecepient == 0 ? 1 : PrintAlwaysRecepient;

                logMan.LogConsoleErrorWithData(new Calritro.APP.Utility.Models.LogDetail { Exception = new Exception("AccountStatement Customizable Attachement"), Message = "Start" }, cusID);

                if (drSite != null)
                {
                    currencyID = Convert.IsDBNull(drSite["DefaultCurrencyID"]) ? 0 : int.Parse(drSite["DefaultCurrencyID"].ToString());
                    currencySymbol = Convert.IsDBNull(drSite["DefaultCurrencySymbol"]) ? "" : drSite["DefaultCurrencySymbol"].ToString();
                }

                // CustomerList must return at least one row in its first table, since Rows[0] is
                // read without a check; with no tables, code and name stay empty.
                DataSet ds = serUtil.MainService.CustomerList(cusID, serUtil.DealerCode);
                if (ds != null && ds.Tables != null && ds.Tables.Count > 0)
                {
                    drCustomer = ds.Tables[0].Rows[0];
                    // An empty or DBNull CustomerReference becomes N/A.
                    code = (!Convert.IsDBNull(drCustomer["CustomerReference"]) && !(drCustomer["CustomerReference"].ToString() == "") ? drCustomer["CustomerReference"].ToString() : "N/A");
                    // The customer's currency symbol replaces the site's when useCusCurrency is
                    // set or when the site gave no symbol.
                    if (useCusCurrency || string.IsNullOrEmpty(currencySymbol))
                        currencySymbol = drCustomer["CurrencySymbol"].ToString();
                    if (isDealer)
                        name = drCustomer["Organisationname"].ToString();
                    else
                        name = drCustomer["CustomerDispayname"].ToString();
                }

                ds = serUtil.MainService.CustomizableReportTemplateByCustomizableReportTemplateIDList(CustomizableReportTemplateID, serUtil.DealerCode);
                if (ds != null && ds.Tables != null && ds.Tables.Count > 0 && ds.Tables[0].Rows.Count > 0)
                {
                    // The document type comes from the template row and replaces the value passed
                    // in.
                    intCustomizableReportDocTypeID = ds.Tables[0].Rows[0].Field<int>("CustomizableReportDocTypeID");
                    byte[] b = ds.Tables[0].Rows[0].Field<byte[]>("CustomizableReportDocument");
                    string tempFileName = ("ReportTemplate" + CustomizableReportTemplateID + ".docx");
                    if (!string.IsNullOrEmpty(dir))
                    {
                        tempFileName = dir + "\\" + tempFileName;
                    }
                    // The temporary .docx is handled as in Invoice: written here and deleted in
                    // finally.
                    File.WriteAllBytes(tempFileName, b);
                    fullFileName = Path.GetFullPath(tempFileName);

                    // A null or empty dsReady skips printing, but the template file is still
                    // written and then deleted, and the End marker is still logged.
                    if (dsReady != null && dsReady.Tables != null && dsReady.Tables.Count > 0)
                    {
                        // Swaps the names of CreditAmount and DebitAmount through TempColumn,
                        // because two columns cannot share a name at any step. This changes the
                        // caller's table in place. Passing the same dsReady again swaps the names
                        // back, and the Columns.Add calls below then throw because the names
                        // already exist.
                        dsReady.Tables[0].Columns["CreditAmount"].ColumnName = "TempColumn";
                        dsReady.Tables[0].Columns["DebitAmount"].ColumnName = "CreditAmount";
                        dsReady.Tables[0].Columns["TempColumn"].ColumnName = "DebitAmount";

                        DataSet data = new DataSet();

                        // Both variables point to the same table, so the columns and values set
                        // through dtArBalTemp are also present in dtMainTemp.
                        DataTable dtArBalTemp = dsReady.Tables[0];
                        DataTable dtMainTemp = dsReady.Tables[0];
                        decimal dclClosingBalance = 0;


                        // The closing balance is the sum of OutstandingAmount plus the opening
                        // balance from the first row: OutstandingAmount values 100 and 50 with
                        // OpenBalForOutStanding 25 give 175. Compute returns DBNull for a table
                        // with no rows, and Convert.ToDecimal then throws.
                        if (isOutstanding)
                            dclClosingBalance = Convert.ToDecimal(dsReady.Tables[0].Compute("sum(OutstandingAmount)", "")) + (Convert.IsDBNull(dsReady.Tables[0].Rows[0]["OpenBalForOutStanding"]) ? 0 : Convert.ToDecimal(dsReady.Tables[0].Rows[0]["OpenBalForOutStanding"]));
                        else
                            dclClosingBalance = Convert.ToDecimal(dsReady.Tables[0].Compute("sum(OutstandingAmount)", "")) + (Convert.IsDBNull(dsReady.Tables[0].Rows[0]["OpeningBal"]) ? 0 : Convert.ToDecimal(dsReady.Tables[0].Rows[0]["OpeningBal"]));


                        // These columns are added to the caller's table, so none of the names may
                        // already exist in it.
                        dtArBalTemp.Columns.Add("FromDate", Type.GetType("System.DateTime"));
                        dtArBalTemp.Columns.Add("ToDate", Type.GetType("System.DateTime"));
                        dtArBalTemp.Columns.Add("AccountCode", Type.GetType("System.String"));
                        dtArBalTemp.Columns.Add("CustomerName", Type.GetType("System.String"));
                        dtArBalTemp.Columns.Add("TotalCredit", Type.GetType("System.String"));
                        dtArBalTemp.Columns.Add("TotalDebit", Type.GetType("System.String"));

                        decimal TotalCredit = 0;
                        decimal TotalDebit = 0;
                        // After the swap, TotalCredit sums the values that arrived as DebitAmount,
                        // and TotalDebit sums those that arrived as CreditAmount.
                        if (dtArBalTemp.Columns.Contains("CreditAmount"))
                            TotalCredit = Convert.ToDecimal(dtArBalTemp.Compute("sum(CreditAmount)", ""));
                        if (dtArBalTemp.Columns.Contains("DebitAmount"))
                            TotalDebit = Convert.ToDecimal(dtArBalTemp.Compute("sum(DebitAmount)", ""));

                        foreach (DataRow rowtemp in dtArBalTemp.Rows)
                        {
                            // Every row gets the same closing balance, dates, code, name and
                            // totals. For outstanding-only statements, each row's OpeningBal is
                            // also replaced by its OpenBalForOutStanding.
                            rowtemp["ClosingBal"] = dclClosingBalance;
                            if (isOutstanding)
                            {
                                rowtemp["Criteria"] = "Only Outstanding";
                                rowtemp["OpeningBal"] = rowtemp["OpenBalForOutStanding"];
                            }
                            else
                            {
                                rowtemp["Criteria"] = "ALL";
                            }
                            rowtemp["FromDate"] = fromDate;
                            rowtemp["ToDate"] = ToDate;
                            rowtemp["AccountCode"] = code;
                            rowtemp["CustomerName"] = name;
                            // The totals become text; for example, symbol $ and a total of 10.456
                            // give $10.46.
                            rowtemp["TotalCredit"] = currencySymbol + Math.Round(TotalCredit, 2);
                            rowtemp["TotalDebit"] = currencySymbol + Math.Round(TotalDebit, 2);
                        }

                        // data receives the table twice. The first copy is renamed tblMain, and
                        // because data then has no table with the source name, the second Merge
                        // adds another copy under that name.
                        data.Merge(dtArBalTemp);
                        data.Tables[0].TableName = "tblMain";
                        data.Merge(dtMainTemp);
                        string fileNameXl = "";
                        string fileNameDoc = "";
                        CommonFunc comFnC = new CommonFunc();


                        // The printer choice is the same as in Invoice: MS_WORD goes to
                        // MSWordPrint, and every other type goes to OpenOfficePrint with
                        // ReportPrinter.
                        if (intCustomizableReportDocTypeID == (int)Calritro.UtilityServices.AddonCommon.ReportDocType.MS_WORD)
                            comFnC.MSWordPrint(data, fullFileName, PrintAlwaysRecepient, pdfGen, ref fileNameXl, currencySymbol, htmlGen, ref fileNameDoc);
                        else
                            comFnC.OpenOfficePrint(data, fullFileName, PrintAlwaysRecepient, pdfGen, ref fileNameXl, currencySymbol, htmlGen, ref fileNameDoc, ReportPrinter);
                        if (!string.IsNullOrEmpty(fileNameDoc))
                            retundFile.Add(fileNameDoc);
                        if (!string.IsNullOrEmpty(fileNameXl))
                            retundFile.Add(fileNameXl);
                    }
                    // Logged only when a template row was found.
                    logMan.LogConsoleErrorWithData(new Calritro.APP.Utility.Models.LogDetail { Exception = new Exception("AccountStatement Customizable Attachement"), Message = "End" }, cusID);
                }
            }
            catch (Exception e)
            {
                logMan.LogConsoleErrorWithData(new Calritro.APP.Utility.Models.LogDetail { Exception = e, Message = "AccountStatement_Customizable" }, cusID);
            }
            finally
            {
                // Removes the temporary template on every exit, success or exception.
                if (!string.IsNullOrEmpty(fullFileName) && File.Exists(fullFileName))
                {
                    File.Delete(fullFileName);
                }
            }
            return retundFile;
        }

        /// <summary>
        /// Exports an account statement as a Crystal Reports PDF named after the customer reference
        /// and returns its path, or an empty string after logging a failure. ReportData holds the
        /// statement rows. The balance figures and CalculateClosingBalance come from the caller and
        /// pass to the report unchanged, while company, site and customer details are looked up
        /// here.
        /// </summary>
        public string AccountStatement_ByReport(int cusID, DataSet ReportData, int SiteID, DateTime fromDate, DateTime ToDate, bool isOutstanding, bool useCusCurrency, bool isDealer, decimal SalesLedgerBalance, decimal PurchLedgerBalance, decimal OutstandingBalance, decimal mClosingBalance, bool CalculateClosingBalance, string dir)
        {
            CrystalDecisions.CrystalReports.Engine.ReportDocument rptAccountStatment = null;
            try
            {
                DataRow drSite = Sites.AsEnumerable().Select(s => s).Where(s => s.Field<int>("SiteID") == SiteID).SingleOrDefault();
                // Stays 0 only when the Use_A_F1_StatementFormat setting is absent; an empty value
                // gives 1. A value of 1 selects rptAccountStatment, and any other value, 0
                // included, selects the AternateFormat1 layout.
                int alternateFormat = 0;
                int PrintAlwaysRecepient = 1;
                int currencyID = 0;
                string siteAddr = "";
                string vatRegNO = "";
                string siteName = "";
                string sitecurrency = "";
                bool applyVAT = false;
                string vatPer = "";
                string vatText = "VAT";
                string companyNo = "";
                string customerCurrency = "";
                string dealerName = "";
                bool isHidecreditLimit = false;
                string companyRegNumber = "";
                string companyRegistration = "";
                decimal creditLimit = 0;
                DataRow dr = null;
                DataRow drCustomer = null;
                SystemSetting ss = null;
                ss = sysSettings.Select(s => s).Where(s => s.ObjectID == (int)SysName.Print_Always_Recepient).SingleOrDefault();
                if (ss != null) PrintAlwaysRecepient = (string.IsNullOrEmpty(ss.Value) ? 1 : int.Parse(ss.Value));
                PrintAlwaysRecepient = PrintAlwaysRecepient == 0 ? 1 : PrintAlwaysRecepient;

                ss = sysSettings.Select(s => s).Where(s => s.ObjectID == (int)SysName.Use_A_F1_StatementFormat).SingleOrDefault();//use A F1 for Account Statement format
                if (ss != null) alternateFormat = (string.IsNullOrEmpty(ss.Value) ? 1 : int.Parse(ss.Value));

                ss = sysSettings.Select(s => s).Where(s => s.ObjectID == (int)SysName.HideCreditLimit).SingleOrDefault(); //hide credit limit on statement
                if (ss != null) isHidecreditLimit = (string.IsNullOrEmpty(ss.Value) ? false : Convert.ToBoolean(ss.Value));


                rptAccountStatment = null;

                DataTable dt = CompanyInfo;
                dr = dt != null && dt.Rows.Count > 0 ? dt.Rows[0] : null;

                if (dr != null)
                {
                    if (drSite != null)
                    {

                        // Here the site address is read whenever a site row exists; no setting
                        // controls it.
                        siteAddr = Convert.IsDBNull(drSite["SiteAddress"]) ? "" : drSite["SiteAddress"].ToString();
                        if (applyVAT) vatRegNO = Convert.IsDBNull(drSite["VatRegNumber"]) ? "" : drSite["VatRegNumber"].ToString();
                        siteName = Convert.IsDBNull(drSite["Name"]) ? "" : drSite["Name"].ToString();
                        sitecurrency = Convert.IsDBNull(drSite["DefaultCurrencySymbol"]) ? "" : drSite["DefaultCurrencySymbol"].ToString();
                        // The site's default currency ID is compared below with the statement's
                        // currency.
                        currencyID = Convert.IsDBNull(drSite["DefaultCurrencyID"]) ? 0 : int.Parse(drSite["DefaultCurrencyID"].ToString());
                    }

                    if (string.IsNullOrEmpty(vatRegNO))
                        vatRegNO = Convert.IsDBNull(dr["VatRegNumber"]) ? "" : dr["VatRegNumber"].ToString();

                    vatText += (string.IsNullOrEmpty(vatPer) ? "" : " " + vatPer + "%");
                    companyRegNumber = Convert.IsDBNull(dr["CompanyRegNumber"]) ? "" : dr["CompanyRegNumber"].ToString();
                    // The conditional covers the whole concatenation, so a DBNull FullAddress
                    // gives an empty value and drops the phone too. Otherwise the value is
                    // FullAddress, three spaces, then Tel: and the Phone, with the Tel part left
                    // out when Phone is DBNull.
                    companyRegistration = Convert.IsDBNull(dr["FullAddress"]) ? "" : dr["FullAddress"].ToString() + "   " + (Convert.IsDBNull(dr["Phone"]) ? "" : "Tel: " + dr["Phone"].ToString());
                }



                // IsFCcustomer is true only when the first statement row's CurrencyID equals the
                // site's default currency and useCusCurrency is set. Field<int> throws on a DBNull
                // CurrencyID, and Rows[0] throws when ReportData has no rows.
                bool tempCurrency = DataRowExtensions.Field<int>(ReportData.Tables[0].Rows[0], "CurrencyID") == currencyID ? useCusCurrency : false;



                logMan.LogConsoleErrorWithData(new Calritro.APP.Utility.Models.LogDetail { Exception = new Exception("AccountStatement Report Attachement"), Message = "Start" }, cusID);
                DataSet ds = serUtil.MainService.CustomerList(cusID, serUtil.DealerCode);
                if (ds != null && ds.Tables != null && ds.Tables.Count > 0)
                {
                    drCustomer = ds.Tables[0].Rows[0];
                    // A DBNull or empty reference becomes N/A, which the file name below then
                    // uses.
                    companyNo = (!Convert.IsDBNull(drCustomer["CustomerReference"]) && !(drCustomer["CustomerReference"].ToString() == "") ? drCustomer["CustomerReference"].ToString() : "N/A");
                    if (useCusCurrency || string.IsNullOrEmpty(customerCurrency))
                        customerCurrency = drCustomer["CurrencySymbol"].ToString();
                    if (isDealer)
                        dealerName = drCustomer["Organisationname"].ToString();
                    else
                        dealerName = drCustomer["CustomerDispayname"].ToString();
                    // A DBNull credit limit is passed to the report as 0.
                    creditLimit = Convert.IsDBNull(drCustomer["CreditLimit"]) ? 0 : Convert.ToDecimal(drCustomer["CreditLimit"]);
                }


                if (alternateFormat == 1)
                    rptAccountStatment = new rptAccountStatment();
                else
                    rptAccountStatment = new rptAccountStatmentAternateFormat1();

                // The main data source is the first ReportData table, and the logo subreport takes
                // the whole company table.
                rptAccountStatment.SetDataSource(ReportData.Tables[0]);
                rptAccountStatment.OpenSubreport("crptInvoiceCompanyLogoSub.rpt").SetDataSource(dt);
                // Joins both numbers into one text: VAT Number : and the VAT number, then
                // Registration Number : and the company number.
                rptAccountStatment.SetParameterValue("Vat&CompanyRegistrationNumber", "VAT Number : " + vatRegNO + " Registration Number : " + companyRegNumber);
                rptAccountStatment.SetParameterValue("CreditLimit", creditLimit);
                rptAccountStatment.SetParameterValue("CustomerAccountBalance", 0);
                rptAccountStatment.SetParameterValue("SalesLeadgerBalance", SalesLedgerBalance);
                rptAccountStatment.SetParameterValue("PurchLedgerBalance", PurchLedgerBalance);
                rptAccountStatment.SetParameterValue("OutStandingPaymentReceive", OutstandingBalance);
                rptAccountStatment.SetParameterValue("Dealer", dealerName);
                rptAccountStatment.SetParameterValue("DateFrom", fromDate);
                rptAccountStatment.SetParameterValue("CutOffDate", ToDate);
                rptAccountStatment.SetParameterValue("ToDate", ToDate);
                rptAccountStatment.SetParameterValue("AccountCode", companyNo);
                rptAccountStatment.SetParameterValue("CurrencySymbol", sitecurrency);
                rptAccountStatment.SetParameterValue("Criteria", "All");
                rptAccountStatment.SetParameterValue("ClosingBalance", mClosingBalance);
                rptAccountStatment.SetParameterValue("CalculateClosingBalance", CalculateClosingBalance);
                rptAccountStatment.SetParameterValue("CustomerAddress", ReportData.Tables[0].Rows[0]["CustomerAddress"]);
                // Reads the company row without a check, so with no company row this line throws
                // and the method returns an empty string.
                rptAccountStatment.SetParameterValue("CompanyName", Convert.IsDBNull(dr["TradingName"]) ? "" : dr["TradingName"]);
                rptAccountStatment.SetParameterValue("CompanyAddress", companyRegistration);
                rptAccountStatment.SetParameterValue("IsFCcustomer", tempCurrency);
                rptAccountStatment.SetParameterValue("bShowOutStandingAmount", OutstandingBalance); //hide outstanding amount on account statement
                rptAccountStatment.SetParameterValue("IsHideCreditLimit", isHidecreditLimit);//hide credit limit on statement




                // This name is kept only when CustomerList returned no tables, because then
                // companyNo stays empty.
                string attachmentPath = ("AcctSttmt.pdf");
                // When a customer was found, companyNo is never empty, since it falls back to
                // "N/A". The file is then named after the reference, with characters not allowed
                // in a file name replaced by "_", for example "N_A.pdf".
                if (!string.IsNullOrEmpty(companyNo))
                    attachmentPath = string.Join("_", companyNo.Split(Path.GetInvalidFileNameChars())) + ".pdf";
                if (!string.IsNullOrEmpty(dir))
                {
                    attachmentPath = dir + "\\" + attachmentPath;
                }
                rptAccountStatment.ExportToDisk(ExportFormatType.PortableDocFormat, attachmentPath);

                return attachmentPath;
            }
            catch (Exception e)
            {

                logMan.LogConsoleErrorWithData(new Calritro.APP.Utility.Models.LogDetail { Exception = e, Message = "AccountStatement_ByReport" }, cusID);
            }
            finally
            {
                if (rptAccountStatment != null)
                {
                    rptAccountStatment.Close();
                    rptAccountStatment.Dispose();
                }
            }

            // Returned after a logged failure; callers get an empty string here, not null.
            return "";
        }

        /// <summary>
        /// Exports a receipt PDF, RECIEPT.pdf in dirName, from the invoice printing data with a
        /// payments subreport. It returns a list holding that path, or an empty list when the
        /// invoice has no rows or a step fails.
        /// </summary>
        internal List<string> Receipt(int InvoiceID, int siteID, string dirName)
        {
            CrystalDecisions.CrystalReports.Engine.ReportDocument rptInvoicePrinting = null;
            DataSet dsInvoicePrinting = new DataSet();
            int PrintAlwaysRecepient = 1;
            List<string> fileName = new List<string>();
            try
            {
                SystemSetting ss = null;
                ss = sysSettings.Select(s => s).Where(s => s.ObjectID == (int)SysName.Print_Always_Recepient).SingleOrDefault();
                if (ss != null) PrintAlwaysRecepient = (string.IsNullOrEmpty(ss.Value) ? 1 : int.Parse(ss.Value));
                PrintAlwaysRecepient = PrintAlwaysRecepient == 0 ? 1 : PrintAlwaysRecepient;

                // Copy gives a separate DataSet, so the report reads a copy of the service result.
                dsInvoicePrinting = serUtil.MainService.InvoicePrinting(InvoiceID, serUtil.DealerCode).Copy();
                if (dsInvoicePrinting != null)
                {
                    if (dsInvoicePrinting.Tables[0].Rows.Count > 0)
                    {
                        DataSet dsInvoicePayments = new DataSet();
                        // Six discrete values filled in order: company name, site currency symbol,
                        // VAT number, greeting, VAT text and promotion discount. Indexes 0 to 5 go
                        // to the matching parameters below.
                        ParameterDiscreteValue[] parameterObject = new ParameterDiscreteValue[6];
                        string CompanyName = "";
                        string VatNumber = "";
                        string ReceiptGreeting = "";
                        bool applyVAT = false;
                        DataRow dr = CompanyInfo != null && CompanyInfo.Rows.Count > 0 ? CompanyInfo.Rows[0] : null;
                        DataRow drSite = Sites.AsEnumerable().Select(s => s).Where(s => s.Field<int>("SiteID") == siteID).SingleOrDefault();
                        if (dr != null)
                        {
                            CompanyName = Convert.IsDBNull(dr["TradingName"]) ? "" : dr["TradingName"].ToString();
                            ss = sysSettings.Select(s => s).Where(s => s.ObjectID == (int)SysName.Display_Vatreg_Number).SingleOrDefault();
                            if (ss != null) applyVAT = (string.IsNullOrEmpty(ss.Value) ? false : Convert.ToBoolean(ss.Value));
                            // The site's VAT number is tried only when Display_Vatreg_Number is
                            // on, and the company's number is used when that gives nothing.
                            if (applyVAT)
                                VatNumber = Convert.IsDBNull(drSite["VatRegNumber"]) ? "" : drSite["VatRegNumber"].ToString();

                            if (string.IsNullOrEmpty(VatNumber))
                                VatNumber = Convert.IsDBNull(dr["VatRegNumber"]) ? "" : dr["VatRegNumber"].ToString();
                            ReceiptGreeting = Convert.IsDBNull(dr["ReceiptGreeting"]) ? "" : dr["ReceiptGreeting"].ToString();
                        }
                        parameterObject[0] = new ParameterDiscreteValue();
                        parameterObject[1] = new ParameterDiscreteValue();
                        parameterObject[2] = new ParameterDiscreteValue();
                        parameterObject[3] = new ParameterDiscreteValue();
                        parameterObject[4] = new ParameterDiscreteValue();
                        parameterObject[5] = new ParameterDiscreteValue();

                        parameterObject[0].Value = CompanyName;
                        parameterObject[1].Value = Convert.IsDBNull(drSite["DefaultCurrencySymbol"]) ? "" : drSite["DefaultCurrencySymbol"].ToString();
                        parameterObject[2].Value = VatNumber;
                        parameterObject[3].Value = ReceiptGreeting;
                        parameterObject[4].Value = "VAT";
                        parameterObject[5].Value = string.Format("{0:0.00}", Convert.ToDouble(dsInvoicePrinting.Tables[0].Rows[0]["PromotionDiscount"]));

                        rptInvoicePrinting = new rptInvoicePrinting();

                        dsInvoicePayments = serUtil.MainService.InvoicePayments(InvoiceID, serUtil.DealerCode);


                        // The payments subreport takes the first table from InvoicePayments, which
                        // is fetched only once the report exists.
                        rptInvoicePrinting.OpenSubreport("InvoicePayments").SetDataSource(dsInvoicePayments.Tables[0]);
                        rptInvoicePrinting.SetDataSource(dsInvoicePrinting.Tables[0]);

                        rptInvoicePrinting.SetParameterValue("CompanyName", parameterObject[0]);
                        rptInvoicePrinting.SetParameterValue("Currency", parameterObject[1]);
                        rptInvoicePrinting.SetParameterValue("VatNumber", parameterObject[2]);
                        rptInvoicePrinting.SetParameterValue("ReceiptGreeting", parameterObject[3]);
                        rptInvoicePrinting.SetParameterValue("VatText", parameterObject[4]);

                        // This overload sets CurrencySub inside the InvoicePayments subreport,
                        // using the same site symbol as the main Currency parameter.
                        rptInvoicePrinting.SetParameterValue("CurrencySub", Convert.IsDBNull(drSite["DefaultCurrencySymbol"]) ? "" : drSite["DefaultCurrencySymbol"].ToString(), "InvoicePayments");


                        rptInvoicePrinting.SetParameterValue("PromotionDiscount", parameterObject[5]);


                        // dirName is always joined with a backslash, with no empty check. An
                        // existing file is deleted first, so each call replaces the previous
                        // receipt.
                        string fullFileName = dirName + "\\RECIEPT.pdf";

                        if (File.Exists(fullFileName))
                        {
                            File.Delete(fullFileName);
                        }

                        rptInvoicePrinting.ExportToDisk(ExportFormatType.PortableDocFormat, fullFileName);
                        fileName.Add(fullFileName);
                    }
                }
            }
            catch (Exception e)
            {
                logMan.LogConsoleErrorWithData(new Calritro.APP.Utility.Models.LogDetail { Exception = e, Message = "EmailReceipt" }, InvoiceID);
            }
            finally
            {
                if (rptInvoicePrinting != null)
                {
                    rptInvoicePrinting.Close();
                    rptInvoicePrinting.Dispose();
                }
            }
            return fileName;
        }

        /// <summary>
        /// Builds the welcome letter files for a sale order through GenaratePDF and returns every
        /// path that Generate reports. On an exception it logs the error and returns an empty list.
        /// </summary>
        internal List<string> WelcomeLetter(int SaleOrderID, int siteID, string dirName)
        {
            DataSet dsWelcomeLetterReport = new DataSet();
            int PrintAlwaysRecepient = 0;
            List<string> fileName = new List<string>();


            try
            {
                // Removes any RECIEPT.pdf in dirName before generating; this is the same name that
                // Receipt writes.
                string fullFileName = dirName + "\\RECIEPT.pdf";
                if (File.Exists(fullFileName))
                {
                    File.Delete(fullFileName);
                }
                GenaratePDF generateC = new GenaratePDF();

                // The sale order ID is passed as text both to the service and to Generate; the
                // false argument passes through as it is.
                DataSet saleInformation = serUtil.MainService.LoadWelcomeLetterSaleDetails(serUtil.DealerCode, SaleOrderID.ToString());
                List<string> dirs = generateC.Generate(dirName, false, SaleOrderID.ToString(), saleInformation);
                foreach (string d in dirs)
                {
                    fileName.Add(d);
                }
            }
            catch (Exception e)
            {
                logMan.LogConsoleErrorWithData(new Calritro.APP.Utility.Models.LogDetail { Exception = e, Message = "EmailWelcomeLetter" }, SaleOrderID);
            }
            return fileName;
        }
    }
}
