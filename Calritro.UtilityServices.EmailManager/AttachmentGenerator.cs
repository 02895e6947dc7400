/*
 * Builds email attachment files for self-bills, despatches, invoices, account statements, receipts
 * and welcome letters, and returns the paths written. Each static method reads the settings,
 * sites, company and channel tables cached on Program, fetches its rows through
 * ServiceUtility.MainService, and writes a CSV file, a Crystal Reports PDF, or a document filled
 * from a stored template through CommonFunc. Those Program tables must be loaded before any call,
 * because the methods read them without checking first. Failures inside each method are caught and
 * logged through LogManager with the record ID. The caller then gets null, an empty string or an
 * empty list instead of an exception. Each output file has a fixed name per document type inside
 * the given directory, so two calls that share a directory replace each other's files.
 */
using Calritro.APP.Utility;
using Calritro.APP.Utility.Models;
using Calritro.PDFGenarator;
using Calritro.Reports;
using System;
using System.Collections.Generic;
using System.Data;
using System.Data.SqlClient;
using System.IO;
using System.Linq;
using System.Text;
using CrystalDecisions.CrystalReports.Engine;
using Calritro.UtilityServices.EmailManager.wcfUtilityService;
using Calritro.UtilityServices.AddonCommon;

namespace Calritro.UtilityServices.EmailManager
{
    /// <summary>
    /// Holds no fields. Its only state is what Program and ServiceUtility expose. Invoice changes
    /// the amounts in its freshly fetched dataset, and AccountStatement_Customizable changes the
    /// dataset its caller passes in.
    /// </summary>
    public class AttachmentGenerator
    {
        /// <summary>
        /// One CSV field: a value holding a comma, quote or line break is put in quotes, with its
        /// quotes doubled, so it stays in its own column.
        /// </summary>
        static string CsvField(object value)
        {
            string text = Convert.ToString(value);
            // Values are quoted only when needed. For example, a,b becomes "a,b", and say "hi"
            // becomes "say ""hi""" with the inner quotes doubled; a plain 42 stays 42.
            return text.IndexOfAny(new[] { ',', '"', '\r', '\n' }) < 0 ? text : "\"" + text.Replace("\"", "\"\"") + "\"";
        }

        /// <summary>
        /// Writes the self-bill export as SelfBillInvoiceDetail.csv and returns its path, or null
        /// when no table comes back or anything throws. The first two columns are written once, as
        /// "name,value" lines taken from the first row. The remaining columns form a table: a
        /// header row, then one line per data row. Tracing columns A, B, C and D over two rows
        /// gives "A,a1", "B,b1", "C,D,", "c1,d1," and "c2,d2,", with no line break after the last
        /// row.
        /// </summary>
        public static string SelfBillCSV(int SelfBillID, string dir)
        {
            try
            {
                // The start marker is logged through the error logger by wrapping a message in a
                // new Exception, tagged with the self-bill ID. The other methods in this class log
                // their start and end points the same way.
                LogManager.LogConsoleErrorWithData(new LogDetail() { Exception = new Exception("SelfBill Start"), Message = "SelfBillCSV" }, SelfBillID);
                StringBuilder sb = new StringBuilder();
                string dealerCode = ServiceUtility.DealerCode;
                // Only the first table of the returned set is read, so any further tables from
                // SelfBillExport are ignored.
                DataSet ds = ServiceUtility.MainService.SelfBillExport(dealerCode, SelfBillID);
                // When no table comes back, no file is written and the method returns null. A
                // first table with no rows still gets a file, which is empty, and its path is
                // returned.
                if (ds != null && ds.Tables != null && ds.Tables.Count > 0)
                {
                    for (Int32 i = 0; i < ds.Tables[0].Rows.Count; i++)
                    {
                        DataRow dr = ds.Tables[0].Rows[i];
                        // The first row does double duty. It supplies the values for the two
                        // leading name/value lines, and its pass also emits the header cells for
                        // columns 2 onward.
                        if (i == 0)
                        {
                            for (Int32 j = 0; j < ds.Tables[0].Columns.Count; j++)
                            {
                                DataColumn dc = ds.Tables[0].Columns[j];

                                if (j < 2)
                                    sb.AppendLine(dc.ColumnName + "," + CsvField(dr[dc.ColumnName]));
                                else
                                    sb.Append((dc.ColumnName) + ",");
                            }
                        }
                        // This line break ends the header row on the first pass and the previous
                        // data row on later passes. Because of that ordering, the file never ends
                        // with a line break.
                        sb.AppendLine();
                        // Starts at column 2 because the first two columns went into the
                        // name/value lines. Every value is followed by a comma, so each data row
                        // ends with a trailing comma, matching the header row.
                        for (Int32 j = 2; j < ds.Tables[0].Columns.Count; j++)
                        {
                            DataColumn dc = ds.Tables[0].Columns[j];
                            // Values are written with ToString, quoted where CsvField needs it.
                            // DBNull becomes an empty field.
                            sb.Append(CsvField(dr[dc.ColumnName]) + ",");
                        }
                    }

                    // With an empty dir the name is relative and lands in the process working
                    // directory. Otherwise it is joined with a backslash, for example dir "C:\out"
                    // gives "C:\out\SelfBillInvoiceDetail.csv".
                    string filepath = string.IsNullOrEmpty(dir) ? "SelfBillInvoiceDetail.csv" : dir + "\\" + "SelfBillInvoiceDetail.csv";
                    // WriteAllText replaces an existing file of the same name, so the latest
                    // export wins.
                    File.WriteAllText(filepath, sb.ToString());
                    return filepath;
                }
            }
            catch (Exception ex)
            {
                // A failure at any step, including the data call or the file write, ends here and
                // null is returned. An earlier write may already have left a file behind.
                LogManager.LogConsoleErrorWithData(new LogDetail() { Exception = ex, Message = "SelfBillCSV" }, SelfBillID);
            }
            return null;
        }
        /// <summary>
        /// Writes the tblDespatchedTrackableNumbers table of a despatch as DespatchedTrackables.csv
        /// and returns its path. It returns null when that table is missing, has no rows, or
        /// anything throws. Unlike SelfBillCSV, every column goes into one plain table: a header
        /// line, then one line per row, each field followed by a comma.
        /// </summary>
        public static string DespatchCSV(int DespatchID, string dir)
        {
            try
            {
                LogManager.LogConsoleErrorWithData(new LogDetail() { Exception = new Exception("Despatch Start"), Message = "DespatchCSV" }, DespatchID);
                StringBuilder sb = new StringBuilder();
                // The numeric arguments are passed to DespatchList as they stand. A null dataset
                // makes the next line throw, and the catch logs that as a failure rather than as
                // "No Attachment".
                DataSet ds = ServiceUtility.MainService.DespatchList(DespatchID, 0, 2, ServiceUtility.DealerCode);
                DataTable dataTable = ds.Tables["tblDespatchedTrackableNumbers"];

                // DataTableCollection's string indexer returns null for an unknown table name, so
                // a missing table and an empty one both take the "No Attachment" branch.
                if (dataTable != null && dataTable.Rows != null && dataTable.Rows.Count > 0)
                {
                    // Column names are written unquoted, each followed by a comma. Column order
                    // comes straight from the returned table.
                    for (int i = 0; i < dataTable.Columns.Count; i++)
                    {
                        sb.Append(dataTable.Columns[i].ColumnName + ",");
                    }

                    sb.AppendLine();
                    // One line per row. For columns Serial and Product with a single row, the
                    // result is "Serial,Product," then "S1,P1,", and each line ends with a line
                    // break, the last one included.
                    for (int i = 0; i < dataTable.Rows.Count; i++)
                    {
                        DataRow row = dataTable.Rows[i];
                        for (int j = 0; j < dataTable.Columns.Count; j++)
                        {
                            sb.Append(CsvField(row[dataTable.Columns[j].ColumnName]) + ",");
                        }
                        sb.AppendLine();
                    }

                    // Same fixed-name rule as the self-bill CSV, so a second despatch written to
                    // the same directory replaces the first.
                    string filepath = string.IsNullOrEmpty(dir) ? "DespatchedTrackables.csv" : dir + "\\" + "DespatchedTrackables.csv";
                    File.WriteAllText(filepath, sb.ToString());
                    return filepath;
                }
                else
                    LogManager.LogConsoleErrorWithData(new LogDetail() { Exception = new Exception("Despatch"), Message = "No Attachment" }, DespatchID);
            }
            catch (Exception ex)
            {
                LogManager.LogConsoleErrorWithData(new LogDetail() { Exception = ex, Message = "DespatchCSV" }, DespatchID);
            }
            return null;
        }
        /// <summary>
        /// Exports either the self-billed invoice or its statement details to PDF, depending on
        /// RptOption, and returns the file path. It returns null when there is no company row, when
        /// RptOption is neither export option, or on any failure. The Alternative_Invoice_Formats
        /// setting picks both the data call and the invoice report class, and site and company rows
        /// supply the header fields.
        /// </summary>
        public static string SelfBillInvoice(int SelfBillId, ReportOption RptOption, int SiteID, bool isfreeTex, string dir)
        {
            DataSet ds = null;
            int iAFormat = 0;
            int SelfBillInvConfgType = 1;
            string VatRegNo = "";
            string ABN = "";
            string siteCompanyName = "";
            string CreateBy = "";
            string CurrentSymbol = "";
            bool inCludeInvoice = false;
            bool bUseSiteAdress = false;
            string IntVat = "";
            string strVatText = "VAT";
            DataRow drSite = null;
            DataRow dr = null;
            // The details report is created before the try so the finally block can always close
            // it. The invoice report is only created once a company row exists, which is why the
            // finally block checks it for null.
            Reports.ReportClass rptDetails = new Reports.rptCommissionStatmentDetails();
            Reports.ReportClass rptDocument = null;

            SystemSetting[] sysSettingAry = Program.sysSettings;
            SystemSetting sysSetting = null;

            try
            {
                // Each setting lookup uses SingleOrDefault. A missing ObjectID gives null and
                // leaves the default in place, while two settings with the same ObjectID throw.
                // int.Parse on non-numeric text also throws; either way the catch logs it and null
                // is returned.
                sysSetting = sysSettingAry.Select(s => s).Where(s => s.ObjectID == (int)Enums.SystemSetting.Alternative_Invoice_Formats).SingleOrDefault();
                if (sysSetting != null)
                    iAFormat = string.IsNullOrEmpty(sysSetting.Value) ? 0 : int.Parse(sysSetting.Value);

                sysSetting = sysSettingAry.Select(s => s).Where(s => s.ObjectID == (int)Enums.SystemSetting.SelfBillInvoiceCradited).SingleOrDefault();
                if (sysSetting != null)
                    SelfBillInvConfgType = string.IsNullOrEmpty(sysSetting.Value) ? 1 : int.Parse(sysSetting.Value);
                SelfBillInvConfgType = SelfBillInvConfgType == 0 ? 1 : SelfBillInvConfgType;

                sysSetting = sysSettingAry.Select(s => s).Where(s => s.ObjectID == (int)Enums.SystemSetting.CalVatForSelfBillInvoice).SingleOrDefault();
                // Convert.ToBoolean accepts "True" or "False" in any case. Other text, such as "1"
                // or "yes", throws FormatException, which ends the whole method through the catch.
                if (sysSetting != null)
                    inCludeInvoice = (string.IsNullOrEmpty(sysSetting.Value) || !Convert.ToBoolean(sysSetting.Value)) ? false : true;

                // The VAT rate is kept as text and is used only to build the VAT label below.
                sysSetting = sysSettingAry.Select(s => s).Where(s => s.ObjectID == (int)Enums.SystemSetting.VATRate).SingleOrDefault();
                if (sysSetting != null)
                    IntVat = string.IsNullOrEmpty(sysSetting.Value) ? "" : sysSetting.Value;

                sysSetting = sysSettingAry.Select(s => s).Where(s => s.ObjectID == (int)Enums.SystemSetting.Header_Address_on_Finance_Invoices).SingleOrDefault();
                if (sysSetting != null)
                    bUseSiteAdress = (string.IsNullOrEmpty(sysSetting.Value) || !Convert.ToBoolean(sysSetting.Value)) ? false : true;

                LogManager.LogConsoleErrorWithData(new LogDetail() { Exception = new Exception("SelfBillInvoice Attachement"), Message = "Start" }, SelfBillId);

                // This data call and the report class chosen further down follow the same iAFormat
                // test, so they must be changed together or the report gets data in the wrong
                // shape.
                if (iAFormat == 0)
                    ds = ServiceUtility.MainService.SelfBillCommissionStatmentDetailsRePrint(ServiceUtility.DealerCode, SelfBillId, 0, new DateTime(1900, 1, 1));
                else
                    ds = ServiceUtility.MainService.SelfBillCommissionStatmentDetailsRePrintAF1(ServiceUtility.DealerCode, SelfBillId, 0, new DateTime(1900, 1, 1));

                // Finds the site by SiteID. A missing site gives null and skips the site fields,
                // while duplicate SiteIDs make SingleOrDefault throw.
                drSite = Program.Sites.AsEnumerable().Select(s => s).Where(s => s.Field<int>("SiteID") == SiteID).SingleOrDefault();

                // Company details come from the first CompanyInfo row. With no row, the report
                // block is skipped and the method returns null without writing a file.
                DataRow drCompany = (Program.CompanyInfo != null && Program.CompanyInfo.Rows.Count > 0) ? Program.CompanyInfo.Rows[0] : null;
                dr = drCompany;

                if (dr != null)
                {
                    if (drSite != null)
                    {
                        // The site address is filled only when Header_Address_on_Finance_Invoices
                        // is true. Otherwise the SiteAddress parameter is an empty string.
                        if (bUseSiteAdress)
                            siteCompanyName = Convert.IsDBNull(drSite["SiteAddress"]) ? "" : drSite["SiteAddress"].ToString();

                        // The site's VAT number is used only when CalVatForSelfBillInvoice is
                        // true. When it is false, or the site has none, the company's VAT number
                        // is used a few lines below.
                        if (inCludeInvoice)
                            VatRegNo = Convert.IsDBNull(drSite["VatRegNumber"]) ? "" : drSite["VatRegNumber"].ToString();

                        // The site's Name goes into ABN, which reaches the details report as the
                        // SiteName parameter.
                        ABN = Convert.IsDBNull(drSite["Name"]) ? "" : drSite["Name"].ToString();
                        CurrentSymbol = Convert.IsDBNull(drSite["DefaultCurrencySymbol"]) ? "" : drSite["DefaultCurrencySymbol"].ToString();
                    }

                    if (string.IsNullOrEmpty(VatRegNo))
                        VatRegNo = Convert.IsDBNull(dr["VatRegNumber"]) ? "" : dr["VatRegNumber"].ToString();

                    // Builds the VAT label. For example, a rate setting of "20" gives "VAT 20%",
                    // and an empty or missing setting leaves plain "VAT".
                    strVatText += (string.IsNullOrEmpty(IntVat) ? "" : " " + IntVat + "%");

                    if (iAFormat == 0)
                        rptDocument = new Reports.rptSelfBilledInvoice();
                    else
                        rptDocument = new Reports.rptSelfBilledInvoiceAlternateFormat1();

                    // Invoice option: binds the SelfBilledInvoice table and returns from inside
                    // the try. The finally block still runs, so both reports are closed after the
                    // export.
                    if (RptOption == ReportOption.ExportInvoiceToPDF)
                    {
                        rptDocument.SetDataSource(ds.Tables["SelfBilledInvoice"]);
                        rptDocument.SetParameterValue("CompanyName", Convert.IsDBNull(dr["TradingName"]) ? "" : dr["TradingName"]);
                        rptDocument.SetParameterValue("CompanyAddress", (Convert.IsDBNull(dr["FullAddressLines"]) ? "" : dr["FullAddressLines"].ToString()));
                        rptDocument.SetParameterValue("VatRegNO", VatRegNo);
                        rptDocument.SetParameterValue("InvoiceDate", "1");
                        rptDocument.SetParameterValue("CustomCurrencySymbol", CurrentSymbol);
                        rptDocument.SetParameterValue("PriodEnd", "1");
                        rptDocument.SetParameterValue("VatPer", 0);
                        rptDocument.SetParameterValue("Copy", "Duplicate Copy");
                        rptDocument.SetParameterValue("IsFreeTextOnly", isfreeTex);
                        rptDocument.SetParameterValue("VatText", strVatText);
                        rptDocument.SetParameterValue("SiteAddress", siteCompanyName);

                        // The fixed name means repeated exports into one directory replace each
                        // other. An empty dir writes to the working directory.
                        string dirName = "SelfBillInvoice.pdf";
                        if (!string.IsNullOrEmpty(dir))
                        {
                            dirName = dir + "\\" + dirName;
                        }
                        rptDocument.ExportToDisk(CrystalDecisions.Shared.ExportFormatType.PortableDocFormat, dirName);
                        return dirName;

                    }

                    // Details option: the logo subreport is bound to the whole CompanyInfo table
                    // and the main report to the first returned table, not the SelfBilledInvoice
                    // table.
                    if (RptOption == ReportOption.ExportInvoiceDetailsToPDF)
                    {
                        rptDetails.OpenSubreport("crptInvoiceCompanyLogoSub.rpt").SetDataSource(Program.CompanyInfo);

                        rptDetails.SetDataSource(ds.Tables[0]);
                        rptDetails.SetParameterValue("CompanyName", Convert.IsDBNull(dr["TradingName"]) ? "" : dr["TradingName"]);
                        rptDetails.SetParameterValue("CompanyAddress", (Convert.IsDBNull(dr["FullAddressLines"]) ? "" : dr["FullAddressLines"].ToString()));
                        rptDetails.SetParameterValue("VatRegNO", VatRegNo);
                        rptDetails.SetParameterValue("InvoiceDate", "1");
                        rptDetails.SetParameterValue("CustomCurrencySymbol", CurrentSymbol);
                        rptDetails.SetParameterValue("PriodEnd", "1");
                        rptDetails.SetParameterValue("Copy", "Duplicate Copy");
                        rptDetails.SetParameterValue("CompanyRegNumber", Convert.IsDBNull(dr["CompanyRegNumber"]) ? "" : dr["CompanyRegNumber"]);
                        // Joins the registered name and full address with one space. If either is
                        // DBNull it becomes empty, so a lone space can remain.
                        rptDetails.SetParameterValue("CompanyRegistration", ((Convert.IsDBNull(dr["RegisteredName"]) ? "" : dr["RegisteredName"]) + " " + (Convert.IsDBNull(dr["FullAddress"]) ? "" : dr["FullAddress"])));
                        rptDetails.SetParameterValue("SiteName", ABN);
                        rptDetails.SetParameterValue("CreateName", CreateBy);
                        rptDetails.SetParameterValue("SiteAddress", siteCompanyName);

                        string dirName = "SelfBillInvoiceDetail.pdf";
                        if (!string.IsNullOrEmpty(dir))
                        {
                            dirName = dir + "\\" + dirName;
                        }
                        rptDetails.ExportToDisk(CrystalDecisions.Shared.ExportFormatType.PortableDocFormat, dirName);
                        return dirName;
                    }
                    // Reached only when RptOption matches neither export. The end marker is logged
                    // and the method falls through to return null.
                    LogManager.LogConsoleErrorWithData(new LogDetail() { Exception = new Exception("SelfBillInvoice Attachement"), Message = "End" }, SelfBillId);
                }
            }
            catch (Exception ex)
            {
                LogManager.LogConsoleErrorWithData(new LogDetail() { Exception = ex, Message = "SelfBillInvoice" }, SelfBillId);
            }
            finally
            {
                // Releases the Crystal report engine on every path, including the early returns
                // inside the try.
                rptDetails.Close();
                rptDetails.Dispose();
                if (rptDocument != null)
                {
                    rptDocument.Close();
                    rptDocument.Dispose();
                }
            }
            return null;

        }
        /// <summary>
        /// Produces the invoice attachments and returns their paths; the list is empty on failure.
        /// If no template ID is given, one is looked up for the invoice's site and channel. A
        /// template found this way is written to a temporary .docx, filled through CommonFunc and
        /// deleted afterwards. Otherwise a Crystal report is chosen from the invoice type, format
        /// setting and channel discount flag, then exported as INV.pdf, CRN.pdf or DOC.pdf.
        /// </summary>
        public static List<string> Invoice
            (int invoiceID, int CustomizableReportTemplateID, int intCustomizableReportDocTypeID, int SiteID, bool pdfGen, bool htmlGen, string ReportPrinter, string dir)
        {
            List<string> AttachmentPaths = new List<string>();
            string ReportTemplateFile = "";
            ReportDocument crystal = null;
            try
            {
                LogManager.LogConsoleErrorWithData(new LogDetail() { Exception = new Exception("Invoice Attachement"), Message = "Start" }, invoiceID);

                // The first table of the invoice data must hold at least one row, and it is also
                // read by the name tblInvoice. An empty table throws on the Rows[0] reads below,
                // which the catch turns into an empty list.
                DataSet dsReady = ServiceUtility.MainService.InvoicePrinting(invoiceID, ServiceUtility.DealerCode);

                DataRow dr = Program.Sites.AsEnumerable().Select(s => s).Where(s => s.Field<int>("SiteID") == SiteID).SingleOrDefault();

                int currencyID = 0;
                int documentCurrencyID = 0;
                string currencySymbol = "";

                 CommonFunc objCommonFunc = new CommonFunc();
                 SystemSetting[] sysSettingAry = Program.sysSettings;

                 SystemSetting sysSetting = null;
                
                // documentCurrencyID comes from the SelfBillInvoiceCradited setting. An empty
                // value gives 1, a missing setting gives 0, which the next line turns into 1. It
                // is only passed on to MSWordPrint or OpenOfficePrint.
                sysSetting = sysSettingAry.Select(s => s).Where(s => s.ObjectID == (int)Enums.SystemSetting.SelfBillInvoiceCradited).SingleOrDefault();
                if (sysSetting != null)
                    documentCurrencyID = string.IsNullOrEmpty(sysSetting.Value) ? 1 : int.Parse(sysSetting.Value);
                documentCurrencyID = documentCurrencyID == 0 ? 1 : documentCurrencyID;

                //Site base currency
                if (dr != null)
                {
                    // The site's default currency. With no site row, currencyID stays 0 and the
                    // symbol stays empty.
                    currencyID = Convert.IsDBNull(dr["DefaultCurrencyID"]) ? 0 : int.Parse(dr["DefaultCurrencyID"].ToString());
                    currencySymbol = Convert.IsDBNull(dr["DefaultCurrencySymbol"]) ? "" : dr["DefaultCurrencySymbol"].ToString();
                }

                if (dsReady != null && dsReady.Tables != null && dsReady.Tables.Count > 0)
                {
                    // The invoice's currency is read from the first row only. All rows are assumed
                    // to share it.
                    int invoiceCurrencyID = Convert.IsDBNull(dsReady.Tables[0].Rows[0]["CurrencyID"]) ? 0 : int.Parse(dsReady.Tables[0].Rows[0]["CurrencyID"].ToString());
                    string invoiceCurrencySymbol = Convert.IsDBNull(dsReady.Tables[0].Rows[0]["CurrenySymBol"]) ? "" : dsReady.Tables[0].Rows[0]["CurrenySymBol"].ToString();
                    int channelID = Convert.IsDBNull(dsReady.Tables["tblInvoice"].Rows[0]["ChannelID2"]) ? 0 : int.Parse(dsReady.Tables[0].Rows[0]["ChannelID2"].ToString());

                   

                    if (currencyID != invoiceCurrencyID)
                    {
                        currencySymbol = invoiceCurrencySymbol;
                        foreach (DataRow tblRow in dsReady.Tables[0].Rows)
                        {
                            double exchangeRate = Convert.ToDouble(tblRow["ExchangeRate"]);
                            tblRow["ProductPrice"] = Convert.ToDouble(tblRow["ProductPrice"]) * exchangeRate;
                            tblRow["LineDiscount"] = Convert.ToDouble(tblRow["LineDiscount"]) * exchangeRate;
                            tblRow["LineTax"] = Convert.ToDouble(tblRow["LineTax"]) * exchangeRate;
                            tblRow["LineAmount"] = Convert.ToDouble(tblRow["LineAmount"]) * exchangeRate;
                            tblRow["PaidAmount"] = Convert.ToDouble(tblRow["PaidAmount"]) * exchangeRate;
                            tblRow["LineRestockingFee"] = Convert.ToDouble(tblRow["LineRestockingFee"]) * exchangeRate;
                            tblRow["CreditLimit"] = Convert.ToDouble(tblRow["CreditLimit"]) * exchangeRate;
                        }
                    }

                    // Template ID 0 means "find one". The filter reads like "ChannelID = 3 and
                    // SiteID=2 and CustomizableReportTypeID = 1", and when several rows match, the
                    // first one wins. Finding a template also replaces the doc type argument.
                    if (CustomizableReportTemplateID == 0)
                    {
                        DataRow[] drReportTemplates = Program.dsSiteChanel.Tables["tblCustomizableReportSiteChannel"].Select("ChannelID = " + channelID + " and SiteID=" + SiteID + " and CustomizableReportTypeID = " + 1);
                        if (drReportTemplates.Length > 0)
                        {
                            CustomizableReportTemplateID = Convert.IsDBNull(drReportTemplates[0]["CustomizableReportTemplateID"]) ? 0 : int.Parse(drReportTemplates[0]["CustomizableReportTemplateID"].ToString());
                            intCustomizableReportDocTypeID = Convert.IsDBNull(drReportTemplates[0]["CustomizableReportDocTypeID"]) ? 0 : int.Parse(drReportTemplates[0]["CustomizableReportDocTypeID"].ToString());
                        }
                    }

                    // Any positive template ID takes the template path. Otherwise the Crystal
                    // report path further down is used.
                    if (CustomizableReportTemplateID > 0)
                    {
                        LogManager.LogConsoleErrorWithData(new LogDetail() { Exception = new Exception("Invoice Attachement "), Message = "Customizable" }, invoiceID);

                        DataSet ds = ServiceUtility.MainService.CustomizableReportTemplateByCustomizableReportTemplateIDList(CustomizableReportTemplateID, ServiceUtility.DealerCode);
                        if (ds != null && ds.Tables != null && ds.Tables.Count > 0 && ds.Tables[0].Rows.Count > 0)
                        {
                            // Field<byte[]> gives null for a DBNull document, and
                            // File.WriteAllBytes then throws ArgumentNullException, so no
                            // attachment is produced.
                            byte[] bCustomReportTempl = ds.Tables[0].Rows[0].Field<byte[]>("CustomizableReportDocument");

                            // For example, template 7 with dir "C:\out" is written to
                            // "C:\out\ReportTemplate7.docx". Its full path is kept so the finally
                            // block can delete it.
                            string fileName = "ReportTemplate" + CustomizableReportTemplateID + ".docx";
                            if (!string.IsNullOrEmpty(dir))
                            {
                                fileName = dir + "\\" + fileName;
                            }
                            File.WriteAllBytes(fileName, bCustomReportTempl);

                            ReportTemplateFile = Path.GetFullPath(fileName);

                            DataSet dsN = new DataSet();
                            DataTable dt = dsReady.Tables[0];
                            DataTable dt2 = dsReady.Tables[0];

                            // The first merge copies the invoice table into dsN. The rename then
                            // requires that table to be called tblInvoice, or it throws. After the
                            // rename, the second merge finds no table with the original name and
                            // adds another copy, so the template sees the rows both as tblMain and
                            // under their own name.
                            dsN.Merge(dt);
                            dsN.Tables["tblInvoice"].TableName = "tblMain";
                            dsN.Merge(dt2);

                            string PDFPath = "";
                            string HTMLPath = "";


                            // Doc type 1 uses MSWordPrint, and any HTML path it returns is added
                            // before the PDF path. Other types use OpenOfficePrint with the
                            // printer name; the paths it fills are not added to the list here.
                            if (intCustomizableReportDocTypeID == 1)
                            {
                                objCommonFunc.MSWordPrint(dsN, ReportTemplateFile, documentCurrencyID, pdfGen, ref PDFPath, invoiceCurrencySymbol, htmlGen, ref HTMLPath);

                                if (!string.IsNullOrEmpty(HTMLPath))
                                    AttachmentPaths.Add(HTMLPath);
                                if (!string.IsNullOrEmpty(PDFPath))
                                    AttachmentPaths.Add(PDFPath);
                            }
                            else
                            {
                                objCommonFunc.OpenOfficePrint(dsN, ReportTemplateFile, documentCurrencyID, pdfGen, ref PDFPath, invoiceCurrencySymbol, htmlGen, ref HTMLPath, ReportPrinter);
                            }
                        }
                    }
                    else
                    {
                        LogManager.LogConsoleErrorWithData(new LogDetail() { Exception = new Exception("Invoice Attachement "), Message = "Report" }, invoiceID);
                        // Crystal path. Permission is the invoice format number; it starts at 1
                        // and is replaced only for invoices and credit notes.
                        int mInvoiceTypeVal = 0;
                        int Permission = 1;
                        mInvoiceTypeVal = Convert.IsDBNull(dsReady.Tables["tblInvoice"].Rows[0]["InvoiceTypeID"]) ? 0 : int.Parse(dsReady.Tables["tblInvoice"].Rows[0]["InvoiceTypeID"].ToString());
                        string siteNameString = "";
                        string sVatnumber = "";
                        bool InvoiceVatReMPermisson = false;
                        bool IsFreeTextOnly = false;
                        bool HideVat = false;

                        crystal = null;
                        // dr1 is the first CompanyInfo row. With no company row, it is null, and
                        // the first read of it throws, which the catch logs.
                        DataRow drComp = (Program.CompanyInfo != null && Program.CompanyInfo.Rows.Count > 0) ? Program.CompanyInfo.Rows[0] : null;
                        DataRow drCompany = drComp;
                        DataRow dr1 = drCompany;
                        string fileName = "";
                        // The output name follows the invoice type. Invoices read Invoice_Type and
                        // credit notes read Credit_Note_Type, while any other type keeps format 1
                        // and is named DOC.pdf.
                        if (mInvoiceTypeVal == (int)Enums.InvoiceType.Invoice)
                        {
                            sysSetting = sysSettingAry.Select(s => s).Where(s => s.ObjectID == (int)Enums.SystemSetting.Invoice_Type).SingleOrDefault();
                            if (sysSetting != null)
                                Permission = string.IsNullOrEmpty(sysSetting.Value) ? 1 : int.Parse(sysSetting.Value);

                            fileName = "INV.pdf";
                        }
                        else if (mInvoiceTypeVal == (int)Enums.InvoiceType.Credit_Note)
                        {
                            sysSetting = sysSettingAry.Select(s => s).Where(s => s.ObjectID == (int)Enums.SystemSetting.Credit_Note_Type).SingleOrDefault();
                            if (sysSetting != null)
                                Permission = string.IsNullOrEmpty(sysSetting.Value) ? 1 : int.Parse(sysSetting.Value);
                            
                            fileName = "CRN.pdf";
                        }
                        else
                        {
                            fileName = "DOC.pdf";
                        }

                        // When true, this flag and format 2 together switch the address below to
                        // the invoice's own SiteAddress.
                        sysSetting = sysSettingAry.Select(s => s).Where(s => s.ObjectID == (int)Enums.SystemSetting.Use_Site_Address_On_Invoice).SingleOrDefault();
                        if (sysSetting != null)
                            InvoiceVatReMPermisson = (string.IsNullOrEmpty(sysSetting.Value) || !Convert.ToBoolean(sysSetting.Value)) ? false : true;

                        bool ShowEnvelopes = false;
                        // When CalVatForSelfBillInvoice is true, the VAT number comes from the
                        // site row, so that row must exist. An empty result falls back to the
                        // company's VAT number.
                        sysSetting = sysSettingAry.Select(s => s).Where(s => s.ObjectID == (int)Enums.SystemSetting.CalVatForSelfBillInvoice).SingleOrDefault();
                        if (sysSetting != null)
                            ShowEnvelopes = (string.IsNullOrEmpty(sysSetting.Value) || !Convert.ToBoolean(sysSetting.Value)) ? false : true;

                        if (ShowEnvelopes)
                            sVatnumber = Convert.IsDBNull(dr["VatRegNumber"]) ? "" : dr["VatRegNumber"].ToString();

                        if (string.IsNullOrEmpty(sVatnumber))
                            sVatnumber = Convert.IsDBNull(dr1["VatRegNumber"]) ? "" : dr1["VatRegNumber"].ToString();
                        
                        // Passed to the report unchanged as the bDisplayPaymentTermsOnInvoice
                        // parameter.
                        sysSetting = sysSettingAry.Select(s => s).Where(s => s.ObjectID == (int)Enums.SystemSetting.bDisplayPaymentTermsOnInvoice).SingleOrDefault();
                        if (sysSetting != null)
                            IsFreeTextOnly = (string.IsNullOrEmpty(sysSetting.Value) || !Convert.ToBoolean(sysSetting.Value)) ? false : true;

                        sysSetting = sysSettingAry.Select(s => s).Where(s => s.ObjectID == (int)Enums.SystemSetting.Hide_Vat_Details).SingleOrDefault();
                        if (sysSetting != null)
                            HideVat = (string.IsNullOrEmpty(sysSetting.Value) || !Convert.ToBoolean(sysSetting.Value)) ? false : true;

                        // With format 2 and the site-address flag, the address comes from the
                        // invoice's first row. Otherwise the company's address lines are used.
                        // Either value goes into the CompanyRegistration parameter.
                        if (Permission == 2 && InvoiceVatReMPermisson)
                        {
                            siteNameString = Convert.IsDBNull(dsReady.Tables[0].Rows[0]["SiteAddress"]) ? "" : dsReady.Tables[0].Rows[0]["SiteAddress"].ToString();
                        }
                        else
                        {
                            siteNameString = Convert.IsDBNull(dr1["FullAddressLines"]) ? "" : dr1["FullAddressLines"].ToString();
                        }

                        bool HideInvoiceDiscounts = false;

                        // Only the first channel row matching ChannelID is read. A true
                        // bDisplayInvoiceDiscount selects the WithDiscount report classes below.
                        if (Program.dsChannel != null)
                        {
                            DataRow[] drChanel = Program.dsChannel.Tables[0].Select("ChannelID = " + channelID);
                            if (drChanel != null && drChanel.Length > 0)
                            {
                                HideInvoiceDiscounts = (Convert.IsDBNull(drChanel[0]["bDisplayInvoiceDiscount"]) ||
                                       !Convert.ToBoolean(drChanel[0]["bDisplayInvoiceDiscount"])) ? false : true;
                            }
                        }

                        // Picks the report class by format. A format value with no case leaves
                        // crystal null, so the first call on it throws and the list comes back
                        // empty.
                        switch (Permission)
                        {
                            case (int)Enums.InvoiceFormats.Default:

                                if (HideInvoiceDiscounts)
                                    crystal = new Reports.rptInvoiceWithDiscount();
                                else
                                    crystal = new Reports.rptInvoice();

                                // The restocking box and text start hidden and are shown when any
                                // line has a negative quantity. For example, quantities 2 and -1
                                // show them, while 2 and 1 keep them hidden. The report must
                                // contain these objects in Section2.
                                ReportObject boxRestocking = crystal.ReportDefinition.Sections["Section2"].ReportObjects["boxRestocking"];
                                ReportObject txtRestocking = crystal.ReportDefinition.Sections["Section2"].ReportObjects["txtRestocking"];
                                boxRestocking.ObjectFormat.EnableSuppress = true;
                                txtRestocking.ObjectFormat.EnableSuppress = true;

                                DataRow[] dtrow = dsReady.Tables[0].Select("Quantity < 0");
                                if (dtrow.Length > 0)
                                {
                                    boxRestocking.ObjectFormat.EnableSuppress = false;
                                    txtRestocking.ObjectFormat.EnableSuppress = false;
                                }
                                break;
                            case (int)Enums.InvoiceFormats.Alternate_Format_1:
                                if (HideInvoiceDiscounts)
                                    crystal = new Reports.rptInvoiceWithDiscountAlternateFormat1();
                                else
                                    crystal = new Reports.rptInvoiceAlternateFormat1();


                                ReportObject lnRestok1 = crystal.ReportDefinition.Sections["Section2"].ReportObjects["lnRestok1"];
                                ReportObject lnRestok2 = crystal.ReportDefinition.Sections["Section2"].ReportObjects["lnRestok2"];
                                lnRestok1.ObjectFormat.EnableSuppress = true;
                                lnRestok2.ObjectFormat.EnableSuppress = true;

                                DataRow[] dtrow1 = dsReady.Tables[0].Select("Quantity < 0");
                                if (dtrow1.Length > 0)
                                {
                                    lnRestok1.ObjectFormat.EnableSuppress = false;
                                    lnRestok2.ObjectFormat.EnableSuppress = false;
                                }
                                break;
                            // The single-part pre-printed layout has no restocking handling here,
                            // and the logo switch below binds no subreport for it.
                            case (int)Enums.InvoiceFormats.Pre_Printed_Single_Part:
                                crystal = new Reports.rptInvoicePrePrinted_01();
                                break;
                            // In the two-part pre-printed format, anything that is not an invoice,
                            // credit notes included, gets the credit-note layout.
                            case (int)Enums.InvoiceFormats.Pre_Printed_2_Part:
                                if (mInvoiceTypeVal == (int)Enums.InvoiceType.Invoice)
                                    crystal = new Reports.rptInvoicePrePrinted_02();
                                else
                                    crystal = new Reports.crptCreditNotePrePrinted_01();
                                break;
                            case (int)Enums.InvoiceFormats.Alternate_Format_2:

                                if (HideInvoiceDiscounts)
                                    crystal = new Reports.rptInvoiceWithDiscountAlternateFormat2();
                                else
                                    crystal = new Reports.rptInvoiceAlternateFormat2();

                                ReportObject lnRestok11 = crystal.ReportDefinition.Sections["Section2"].ReportObjects["lnRestok1"];
                                ReportObject lnRestok21 = crystal.ReportDefinition.Sections["Section2"].ReportObjects["lnRestok2"];
                                lnRestok11.ObjectFormat.EnableSuppress = true;
                                lnRestok21.ObjectFormat.EnableSuppress = true;

                                if (dsReady.Tables[0].Select("Quantity < 0").Length > 0)
                                {
                                    lnRestok11.ObjectFormat.EnableSuppress = false;
                                    lnRestok21.ObjectFormat.EnableSuppress = false;
                                }

                                break;
                            case (int)Enums.InvoiceFormats.Alternate_Format_3:
                                crystal = new Reports.rptInvoiceAlternateFormat4();
                                break;

                        }
                        // Works on a copy, so Program.CompanyInfo keeps its shape. ds1 receives a
                        // copy of the site row as its own table; merging a null site row throws.
                        // The site's logo flag and picture are then copied into every company row.
                        DataTable table = Program.CompanyInfo.Copy();
                        DataSet ds1 = new DataSet();
                        ds1.Merge(new DataRow[1] { dr });
                        table.Columns.Add("bUseSiteLogo");
                        table.Columns.Add("SiteLogo", Type.GetType("System.Byte[]"));
                        foreach (DataRow row in table.Rows)
                        {
                            if (ds1.Tables[0].Rows[0]["bUseSiteLogoInDespatchDocuments"] == null)
                            {
                                row["bUseSiteLogo"] = false;
                                row["SiteLogo"] = DBNull.Value;
                            }
                            else
                            {
                                row["bUseSiteLogo"] = ds1.Tables[0].Rows[0]["bUseSiteLogoInDespatchDocuments"];
                                row["SiteLogo"] = ds1.Tables[0].Rows[0]["Picture"];
                            }
                        }
                        // The logo subreport depends on the format: a default one, a shared one
                        // for three formats, and site header and footer subreports fed from ds1
                        // for Alternate_Format_3.
                        switch (Permission)
                        {
                            case (int)Enums.InvoiceFormats.Default:
                                crystal.OpenSubreport("crptInvoiceCompanyLogoSubDefault.rpt").SetDataSource(table);
                                break;
                            case (int)Enums.InvoiceFormats.Alternate_Format_1:
                            case (int)Enums.InvoiceFormats.Pre_Printed_2_Part:
                            case (int)Enums.InvoiceFormats.Alternate_Format_2:
                                crystal.OpenSubreport("crptInvoiceCompanyLogoSub.rpt").SetDataSource(table);
                                break;
                            case (int)Enums.InvoiceFormats.Alternate_Format_3:
                                crystal.OpenSubreport("crptInvoiceSiteLogoSub.rpt").SetDataSource(ds1);
                                crystal.OpenSubreport("crptInvoiceSiteFooterLogoSub.rpt").SetDataSource(ds1);
                                break;
                        }

                        // Prices in this table have already been converted when the currencies
                        // differ, and currencySymbol was switched to match.
                        crystal.SetDataSource(dsReady.Tables[0]);
                        crystal.SetParameterValue("CompanyName", Convert.IsDBNull(dr1["TradingName"]) ? "" : dr1["TradingName"]);
                        crystal.SetParameterValue("CompanyRegistration", siteNameString);
                        crystal.SetParameterValue("SiteName", Convert.IsDBNull(dr["SiteName"]) ? "" : dr["SiteName"]);
                        crystal.SetParameterValue("ApplicationName", "calritro connect");
                        crystal.SetParameterValue("CustomCurrencySymbol", currencySymbol);
                        crystal.SetParameterValue("VatRegNumber", sVatnumber);
                        crystal.SetParameterValue("CompanyRegNumber", Convert.IsDBNull(dr1["CompanyRegNumber"]) ? "" : dr1["CompanyRegNumber"].ToString());
                        crystal.SetParameterValue("VatText", "VAT");
                        crystal.SetParameterValue("bDisplayPaymentTermsOnInvoice", IsFreeTextOnly);

                        // The Hide_Vat_Details flag is sent, as bLogoNotRequired, only to
                        // Alternate_Format_2, since only that branch sets it.
                        if (Permission == (int)Enums.InvoiceFormats.Alternate_Format_2)
                            crystal.SetParameterValue("bLogoNotRequired", HideVat);

                        // SetImageSize receives the report as an object by reference and a dataset
                        // holding the logo table. The copied table belongs to no other DataSet, so
                        // adding it here is allowed.
                        object sender = crystal;
                        DataSet args1 = new DataSet();
                        args1.Tables.Add(table);
                        objCommonFunc.SetImageSize(ref sender, args1);

                        // The directory is joined only now, after the type-based name was chosen.
                        // An empty dir leaves a name relative to the working directory.
                        if (!string.IsNullOrEmpty(dir))
                        {
                            fileName = dir + "\\" + fileName;
                        }
                        crystal.ExportToDisk(CrystalDecisions.Shared.ExportFormatType.PortableDocFormat, fileName);
                        AttachmentPaths.Add(fileName);

                    }
                    LogManager.LogConsoleErrorWithData(new LogDetail() { Exception = new Exception("Invoice Attachement"), Message = "End" }, invoiceID);
                }
            }
            catch (Exception ex)
            {
                // Any failure ends here with the invoice ID. Paths added before the failure stay
                // in the returned list.
                LogManager.LogConsoleErrorWithData(new LogDetail() { Exception = ex, Message = "SelfBillInvoice" }, invoiceID);
            }
            finally
            {
                if (crystal != null)
                {
                    crystal.Close();
                    crystal.Dispose();
                }
                // The temporary template is removed whether or not filling it succeeded. Files
                // written by MSWordPrint, OpenOfficePrint and the Crystal export are left for the
                // caller.
                if (!string.IsNullOrEmpty(ReportTemplateFile) && File.Exists(ReportTemplateFile))
                {
                    File.Delete(ReportTemplateFile);
                }
            }

            return AttachmentPaths;

        }

        /// <summary>
        /// Fills a stored statement template from the caller's dsReady and returns the HTML and PDF
        /// paths it yields. The list is empty when the template is missing, dsReady is empty, or
        /// anything throws. Customer and site details supply the account code, name and currency
        /// symbol. Totals and closing balance are worked out here and copied onto every row, after
        /// the credit and debit columns are swapped. The passed table is changed in place.
        /// </summary>
        public static List<string> AccountStatement_Customizable(int cusID, DataSet dsReady, bool isOutstanding, bool useCusCurrency, DateTime fromDate, DateTime ToDate, bool isDealer, int CustomizableReportTemplateID, int intCustomizableReportDocTypeID, int SiteID, bool pdfGen, bool htmlGen, string ReportPrinter, string dir)
        {
            List<string> AttachmentPaths = new List<string>();
            string ReportTemplateFile = "";
            try
            {

                // Finds the site by SiteID. A missing site leaves currency ID 0 and an empty
                // symbol.
                DataRow dr = Program.Sites.AsEnumerable().Select(s => s).Where(s => s.Field<int>("SiteID") == SiteID).SingleOrDefault();

                int currencyID = 0;
                int documentCurrencyID = 0;
                string currencySymbol = "";
                string endCustomerReference = "";
                string endCustomer = "";
                DataRow drcus = null;

                SystemSetting[] sysSettingAry = Program.sysSettings;

                SystemSetting sysSetting = null;

                sysSetting = sysSettingAry.Select(s => s).Where(s => s.ObjectID == (int)Enums.SystemSetting.SelfBillInvoiceCradited).SingleOrDefault();
                if (sysSetting != null)
                    documentCurrencyID = string.IsNullOrEmpty(sysSetting.Value) ? 1 : int.Parse(sysSetting.Value);
                documentCurrencyID = documentCurrencyID == 0 ? 1 : documentCurrencyID;

                LogManager.LogConsoleErrorWithData(new LogDetail() { Exception = new Exception("AccountStatement Customizable Attachement"), Message = "Start" }, cusID);

                //Site base currency
                if (dr != null)
                {
                    currencyID = Convert.IsDBNull(dr["DefaultCurrencyID"]) ? 0 : int.Parse(dr["DefaultCurrencyID"].ToString());
                    currencySymbol = Convert.IsDBNull(dr["DefaultCurrencySymbol"]) ? "" : dr["DefaultCurrencySymbol"].ToString();
                }

                // The first customer row is required. An empty customer table throws, and no
                // statement is produced.
                DataSet ds = ServiceUtility.MainService.CustomerList(cusID, ServiceUtility.DealerCode);

                if (ds != null && ds.Tables != null && ds.Tables.Count > 0)
                {
                    drcus = ds.Tables[0].Rows[0];
                    // An empty or DBNull reference becomes "N/A".
                    endCustomerReference = (!Convert.IsDBNull(drcus["CustomerReference"]) && drcus["CustomerReference"].ToString() != "") ? drcus["CustomerReference"].ToString() : "N/A";
                    // The customer's currency symbol is used when the caller asks for it or the
                    // site has none. isDealer picks Organisationname over CustomerDispayname.
                    if (useCusCurrency || string.IsNullOrEmpty(currencySymbol))
                        currencySymbol = drcus["CurrencySymbol"].ToString();
                    if (isDealer)
                        endCustomer = drcus["Organisationname"].ToString();
                    else
                        endCustomer = drcus["CustomerDispayname"].ToString();

                }

                // The template is looked up by the given ID. Its own doc type replaces the
                // argument, and Field<int> throws if that column is DBNull.
                DataSet dsCustomizableReportTemplate = ServiceUtility.MainService.CustomizableReportTemplateByCustomizableReportTemplateIDList(CustomizableReportTemplateID, ServiceUtility.DealerCode);
                if (dsCustomizableReportTemplate != null && dsCustomizableReportTemplate.Tables != null && dsCustomizableReportTemplate.Tables.Count > 0 && dsCustomizableReportTemplate.Tables[0].Rows.Count > 0)
                {
                    intCustomizableReportDocTypeID = dsCustomizableReportTemplate.Tables[0].Rows[0].Field<int>("CustomizableReportDocTypeID");
                    byte[] bCustomReportTempl = dsCustomizableReportTemplate.Tables[0].Rows[0].Field<byte[]>("CustomizableReportDocument");

                    string fileName = "ReportTemplate" + CustomizableReportTemplateID + ".docx";
                    if (!string.IsNullOrEmpty(dir))
                    {
                        fileName = dir + "\\" + fileName;
                    }
                    File.WriteAllBytes(fileName, bCustomReportTempl);

                    ReportTemplateFile = Path.GetFullPath(fileName);

                    // Without statement data, the template is written and later deleted, nothing
                    // is produced, and an empty list is returned.
                    if (dsReady != null && dsReady.Tables != null && dsReady.Tables.Count > 0)
                    {
                        // Swaps the CreditAmount and DebitAmount names. Two columns cannot share a
                        // name even briefly, so TempColumn holds one name during the swap.
                        dsReady.Tables[0].Columns["CreditAmount"].ColumnName = "TempColumn";
                        dsReady.Tables[0].Columns["DebitAmount"].ColumnName = "CreditAmount";
                        dsReady.Tables[0].Columns["TempColumn"].ColumnName = "DebitAmount";

                        // dt and dt2 are the same table as dsReady.Tables[0], so every change
                        // below lands in the caller's dataset.
                        DataSet dsN = new DataSet();
                        DataTable dt = dsReady.Tables[0];
                        DataTable dt2 = dsReady.Tables[0];

                        decimal ClosingBal = 0.0m;

                        // The closing balance is the sum of OutstandingAmount plus the first row's
                        // opening figure, with DBNull counted as 0. For example, outstanding 100
                        // and 50 with an opening 25 gives 175. Which opening figure is used
                        // depends on isOutstanding. An empty table makes the sum DBNull, which
                        // Convert.ToDecimal rejects.
                        if (isOutstanding)
                            ClosingBal = Convert.ToDecimal(dsReady.Tables[0].Compute("sum(OutstandingAmount)", "")) + (Convert.IsDBNull(dsReady.Tables[0].Rows[0]["OpenBalForOutStanding"]) ? 0.0m : Convert.ToDecimal(dsReady.Tables[0].Rows[0]["OpenBalForOutStanding"]));
                        else
                            ClosingBal = Convert.ToDecimal(dsReady.Tables[0].Compute("sum(OutstandingAmount)", "")) + (Convert.IsDBNull(dsReady.Tables[0].Rows[0]["OpeningBal"]) ? 0.0m : Convert.ToDecimal(dsReady.Tables[0].Rows[0]["OpeningBal"]));


                        // Adding these columns twice throws DuplicateNameException, so the same
                        // dsReady cannot be passed in a second time. The table must already have
                        // ClosingBal, Criteria, OpeningBal and OpenBalForOutStanding.
                        dt.Columns.Add("FromDate", Type.GetType("System.DateTime"));
                        dt.Columns.Add("ToDate", Type.GetType("System.DateTime"));
                        dt.Columns.Add("AccountCode", Type.GetType("System.String"));
                        dt.Columns.Add("CustomerName", Type.GetType("System.String"));
                        dt.Columns.Add("TotalCredit", Type.GetType("System.String"));
                        dt.Columns.Add("TotalDebit", Type.GetType("System.String"));
                        decimal decCredit = 0.0m;
                        decimal decDebit = 0.0m;
                        // These sums use the swapped names. TotalCredit therefore adds up the
                        // values that arrived as DebitAmount, and TotalDebit adds up those that
                        // arrived as CreditAmount.
                        if (dt.Columns.Contains("CreditAmount"))
                            decCredit = Convert.ToDecimal(dt.Compute("sum(CreditAmount)", ""));
                        if (dt.Columns.Contains("DebitAmount"))
                            decDebit = Convert.ToDecimal(dt.Compute("sum(DebitAmount)", ""));
                        // Every row gets the same header values. In outstanding mode, each row's
                        // OpeningBal is replaced by its OpenBalForOutStanding.
                        foreach (DataRow drTemp in dt.Rows)
                        {
                            drTemp["ClosingBal"] = ClosingBal;
                            if (isOutstanding)
                            {
                                drTemp["Criteria"] = "Only Outstanding";
                                drTemp["OpeningBal"] = drTemp["OpenBalForOutStanding"];
                            }
                            else
                            {
                                drTemp["Criteria"] = "ALL";
                            }
                            drTemp["FromDate"] = fromDate;
                            drTemp["ToDate"] = ToDate;
                            drTemp["AccountCode"] = endCustomerReference;
                            drTemp["CustomerName"] = endCustomer;
                            // Math.Round defaults to rounding halves to even, so 10.125 gives
                            // 10.12. With symbol "$" and 1234.567, the text is "$1234.57".
                            drTemp["TotalCredit"] = currencySymbol + Math.Round(decCredit, 2);
                            drTemp["TotalDebit"] = currencySymbol + Math.Round(decDebit, 2);
                        }

                        // Merge, rename and merge again, the same way as in Invoice. dsN ends with
                        // tblMain and a second copy under the table's own name.
                        dsN.Merge(dt);
                        dsN.Tables[0].TableName = "tblMain";
                        dsN.Merge(dt2);

                        string PDFPath = "";
                        string HTMLPath = "";
                        CommonFunc objCommonFunc = new CommonFunc();

                        // Doc type 1 collects the HTML path, then the PDF path. The other branch
                        // passes the printer name, and the paths it fills are not added to the
                        // list.
                        if (intCustomizableReportDocTypeID == 1)
                        {
                            objCommonFunc.MSWordPrint(dsN, ReportTemplateFile, documentCurrencyID, pdfGen, ref PDFPath, currencySymbol, htmlGen, ref HTMLPath);

                            if (!string.IsNullOrEmpty(HTMLPath))
                                AttachmentPaths.Add(HTMLPath);
                            if (!string.IsNullOrEmpty(PDFPath))
                                AttachmentPaths.Add(PDFPath);
                        }
                        else
                        {
                            objCommonFunc.OpenOfficePrint(dsN, ReportTemplateFile, documentCurrencyID, pdfGen, ref PDFPath, currencySymbol, htmlGen, ref HTMLPath, ReportPrinter);
                        }
                    }
                    // Logged only when the template was found, even if dsReady was empty.
                    LogManager.LogConsoleErrorWithData(new LogDetail() { Exception = new Exception("AccountStatement Customizable Attachement"), Message = "End" }, cusID);
                }
            }
            catch (Exception ex)
            {
                LogManager.LogConsoleErrorWithData(new LogDetail() { Exception = ex, Message = "AccountStatement_Customizable" }, cusID);
            }
            finally
            {
                // The temporary template is deleted on every path once it has been written.
                if (!string.IsNullOrEmpty(ReportTemplateFile) && File.Exists(ReportTemplateFile))
                {
                    File.Delete(ReportTemplateFile);
                }
            }

            return AttachmentPaths;

        }

        /// <summary>
        /// Exports the caller's statement rows through a Crystal account-statement report, named
        /// after the customer reference. It returns the PDF path, or an empty string on failure.
        /// The ledger, outstanding and closing balances are passed straight through as report
        /// parameters. The site and company rows supply the address, VAT and registration numbers.
        /// The first statement row supplies the currency check and the customer address.
        /// </summary>
        public static string AccountStatement_ByReport(int cusID, DataSet ReportData, int SiteID, DateTime fromDate, DateTime ToDate, bool isOutstanding, bool useCusCurrency, bool isDealer, decimal SalesLedgerBalance, decimal PurchLedgerBalance, decimal OutstandingBalance, decimal mClosingBalance, bool CalculateClosingBalance, string dir)
        {
             string attachmentPath = "";
             Reports.ReportClass crystal = null;
             try
             {
                 int intAFormat = 0;
                 int currencyID = 0;
                 int documentCurrencyID = 0;

                 string endCustomerReference = "";
                 string endCustomer = "";
                 bool bShowVat = false;

                 string IntVat = "";
                 string intVat = "VAT";
                 string siteADD = "";
                 string siteCompanyName = "";
                 string vatCompanyReg = "";
                 string stComAdr = "";
                 string siteCurrency = "";
                 string acctCurrency = "";
                 bool isCust = false;
                 decimal CreditLimit = 0;
                 bool HideCreditLimit = false;

                 DataRow drCus = null;
                 SystemSetting[] sysSettingAry = Program.sysSettings;
                 SystemSetting sysSetting = null;

                 sysSetting = sysSettingAry.Select(s => s).Where(s => s.ObjectID == (int)Enums.SystemSetting.SelfBillInvoiceCradited).SingleOrDefault();
                 if (sysSetting != null)
                     documentCurrencyID = string.IsNullOrEmpty(sysSetting.Value) ? 1 : int.Parse(sysSetting.Value);
                 documentCurrencyID = documentCurrencyID == 0 ? 1 : documentCurrencyID;

                 // A missing setting leaves 0 and an empty value gives 1. Any value other than
                 // StatementFormats.Default selects the alternate statement report.
                 sysSetting = sysSettingAry.Select(s => s).Where(s => s.ObjectID == (int)Enums.SystemSetting.Alternative_Statement_Formats).SingleOrDefault();
                 if (sysSetting != null)
                     intAFormat = string.IsNullOrEmpty(sysSetting.Value) ? 1 : int.Parse(sysSetting.Value);

                 sysSetting = sysSettingAry.Select(s => s).Where(s => s.ObjectID == (int)Enums.SystemSetting.HideCreditLimitOnReports).SingleOrDefault();
                 // Read the same way as the other true/false settings, and passed on as
                 // IsHideCreditLimit.
                 if (sysSetting != null)
                     HideCreditLimit = (string.IsNullOrEmpty(sysSetting.Value) || !Convert.ToBoolean(sysSetting.Value)) ? false : true;

                 DataRow drSite = Program.Sites.AsEnumerable().Select(s => s).Where(s => s.Field<int>("SiteID") == SiteID).SingleOrDefault();
                 DataRow drComp = (Program.CompanyInfo != null && Program.CompanyInfo.Rows.Count > 0) ? Program.CompanyInfo.Rows[0] : null;
                 // With no company row, this block is skipped, but drComp is still read below,
                 // which throws, and the method returns an empty string.
                 if (drComp != null)
                 {
                     if (drSite != null)
                     {
                         siteADD = Convert.IsDBNull(drSite["SiteAddress"]) ? "" : drSite["SiteAddress"].ToString();
                         if (bShowVat)
                             siteCompanyName = Convert.IsDBNull(drSite["VatRegNumber"]) ? "" : drSite["VatRegNumber"].ToString();

                         siteCurrency = Convert.IsDBNull(drSite["DefaultCurrencySymbol"]) ? "" : drSite["DefaultCurrencySymbol"].ToString();
                         currencyID = Convert.IsDBNull(drSite["DefaultCurrencyID"]) ? 0 : int.Parse(drSite["DefaultCurrencyID"].ToString());
                     }

                     // siteCompanyName ends up holding a VAT number, taken from the company row
                     // when the site gives none.
                     if (string.IsNullOrEmpty(siteCompanyName))
                         siteCompanyName = Convert.IsDBNull(drComp["VatRegNumber"]) ? "" : drComp["VatRegNumber"].ToString();

                     intVat += string.IsNullOrEmpty(IntVat) ? "" : " " + IntVat + "%";
                     vatCompanyReg = Convert.IsDBNull(drComp["CompanyRegNumber"]) ? "" : drComp["CompanyRegNumber"].ToString();
                     // The conditional covers the whole concatenation, so a DBNull FullAddress
                     // empties the line. The phone then appears only with an address, as in "1
                     // High St   Tel: 0123".
                     stComAdr = Convert.IsDBNull(drComp["FullAddress"]) ? "" : drComp["FullAddress"].ToString() + "   " + (Convert.IsDBNull(drComp["Phone"]) ? "" : "Tel: " + drComp["Phone"].ToString());

                 }

                 // If current currency no not the same as customer currency , so, force to use current currecny 
                 if (currencyID == Convert.ToInt32(ReportData.Tables[0].Rows[0].Field<int>("CurrencyID")))
                     isCust = useCusCurrency;

                 LogManager.LogConsoleErrorWithData(new LogDetail() { Exception = new Exception("AccountStatement Report Attachement"), Message = "Start" }, cusID);
                 // The first customer row is required. With no rows, the Rows[0] read throws, and
                 // an empty string is returned.
                 DataSet ds = ServiceUtility.MainService.CustomerList(cusID, ServiceUtility.DealerCode);
                 if (ds != null && ds.Tables != null && ds.Tables.Count > 0)
                 {
                     drCus = ds.Tables[0].Rows[0];
                     endCustomerReference = (!Convert.IsDBNull(drCus["CustomerReference"]) && drCus["CustomerReference"].ToString() != "") ? drCus["CustomerReference"].ToString() : "N/A";
                     if (useCusCurrency || string.IsNullOrEmpty(acctCurrency))
                         acctCurrency = drCus["CurrencySymbol"].ToString();
                     if (isDealer)
                         endCustomer = drCus["Organisationname"].ToString();
                     else
                         endCustomer = drCus["CustomerDispayname"].ToString();

                     // A DBNull credit limit is passed as 0.
                     CreditLimit = Convert.IsDBNull(drCus["CreditLimit"]) ? 0.0m : Convert.ToDecimal(drCus["CreditLimit"]);
                 }

                 if (intAFormat == (int)Enums.StatementFormats.Default)
                     crystal = new Reports.rptAccountStatment();
                 else
                     crystal = new Reports.rptAccountStatmentAternateFormat1();

                 // ReportData's first table feeds the report. Its first row must exist, since
                 // CurrencyID and CustomerAddress are read from it.
                 crystal.SetDataSource(ReportData.Tables[0]);
                 crystal.OpenSubreport("crptInvoiceCompanyLogoSub.rpt").SetDataSource(Program.CompanyInfo);
                 // Builds one line such as "VAT Number : X Registration Number : Y", where either
                 // number may be empty.
                 crystal.SetParameterValue("Vat&CompanyRegistrationNumber", "VAT Number : " + siteCompanyName + " Registration Number : " + vatCompanyReg);
                 crystal.SetParameterValue("CreditLimit", CreditLimit);
                 crystal.SetParameterValue("CustomerAccountBalance", 0);
                 crystal.SetParameterValue("SalesLeadgerBalance", SalesLedgerBalance);
                 crystal.SetParameterValue("PurchLedgerBalance", PurchLedgerBalance);
                 crystal.SetParameterValue("OutStandingPaymentReceive", OutstandingBalance);
                 crystal.SetParameterValue("Dealer", endCustomer);
                 crystal.SetParameterValue("DateFrom", fromDate);
                 crystal.SetParameterValue("CutOffDate", ToDate);
                 crystal.SetParameterValue("ToDate", ToDate);
                 crystal.SetParameterValue("AccountCode", endCustomerReference);
                 crystal.SetParameterValue("CurrencySymbol", siteCurrency);
                 crystal.SetParameterValue("Criteria", "All");
                 // The closing balance is passed as given. CalculateClosingBalance is passed
                 // alongside it for the report to use.
                 crystal.SetParameterValue("ClosingBalance", mClosingBalance);
                 crystal.SetParameterValue("CalculateClosingBalance", CalculateClosingBalance);
                 crystal.SetParameterValue("CustomerAddress", ReportData.Tables[0].Rows[0]["CustomerAddress"]);
                 crystal.SetParameterValue("CompanyName", Convert.IsDBNull(drComp["TradingName"]) ? "" : drComp["TradingName"]);
                 crystal.SetParameterValue("CompanyAddress", stComAdr);
                 crystal.SetParameterValue("IsFCcustomer", isCust);
                 crystal.SetParameterValue("bShowOutStandingAmount", OutstandingBalance);
                 crystal.SetParameterValue("IsHideCreditLimit", HideCreditLimit);

                 // AcctSttmt.pdf remains only if no customer table came back. Otherwise the
                 // reference is at least "N/A", which then names the file.
                 string fileName = "AcctSttmt.pdf";
                 // Statements with the same reference in the same directory overwrite each other.
                 // Characters not allowed in a file name become "_", so "N/A" gives "N_A.pdf".
                 if (!string.IsNullOrEmpty(endCustomerReference))
                     fileName = string.Join("_", endCustomerReference.Split(Path.GetInvalidFileNameChars())) + ".pdf";

                 if (!string.IsNullOrEmpty(dir))
                 {
                     fileName = dir + "\\" + fileName;
                 }
                 // A successful export returns from inside the try, and the finally block still
                 // closes the report.
                 crystal.ExportToDisk(CrystalDecisions.Shared.ExportFormatType.PortableDocFormat, fileName);
                 return fileName;
             }
             catch (Exception ex)
             {
                 LogManager.LogConsoleErrorWithData(new LogDetail() { Exception = ex, Message = "AccountStatement_ByReport" }, cusID);
             }
             finally
             {
                 if (crystal != null)
                 {
                     crystal.Close();
                     crystal.Dispose();
                 }
             }

             // attachmentPath is never reassigned, so every failure path returns an empty string
             // rather than null.
             return attachmentPath;
         }
        /// <summary>
        /// Exports a receipt PDF for an invoice, with its payments in a subreport, and returns a
        /// one-item list. The list is empty when the invoice has no rows or anything fails.
        /// Company, site and the invoice's first row supply the header, currency, VAT number,
        /// greeting and promotion discount.
        /// </summary>
        internal static List<string> Receipt(int InvoiceID, int siteID, string dirName)
        {
            DataSet ds = new DataSet();
            Reports.ReportClass rptClass = null;
            int invoicePrinting = 0;
            List<string> attchfileList = new List<string>();
            try
            {
                SystemSetting[] sysSettingAry = Program.sysSettings;
                SystemSetting sysSetting = null;
                sysSetting = sysSettingAry.Select(s => s).Where(s => s.ObjectID == (int)Enums.SystemSetting.Receipt_Format).SingleOrDefault();
                if (sysSetting != null)
                    invoicePrinting = string.IsNullOrEmpty(sysSetting.Value) ? 1 : int.Parse(sysSetting.Value);
                //Default Receipt
                invoicePrinting = invoicePrinting == 0 ? 1 : invoicePrinting;
                // Works on a copy of the invoice data. An invoice with no rows skips the export
                // and returns an empty list.
                ds = ServiceUtility.MainService.InvoicePrinting(InvoiceID, ServiceUtility.DealerCode).Copy();
                if (ds != null)
                {
                    if (ds.Tables[0].Rows.Count > 0)
                    {
                        DataSet dsdatasourse = new DataSet();
                        // Six values, in the order they are assigned below: company name, currency
                        // symbol, VAT number, greeting, VAT label and formatted discount.
                        CrystalDecisions.Shared.ParameterDiscreteValue[] parameterValue = new CrystalDecisions.Shared.ParameterDiscreteValue[6];
                        string companyName = "";
                        string vatNum = "";
                        string ReciptGreting = "";
                        bool showVat = false;
                        DataRow drComp = (Program.CompanyInfo != null && Program.CompanyInfo.Rows.Count > 0) ? Program.CompanyInfo.Rows[0] : null;
                        DataRow drCompany = drComp;
                        DataRow dr = drCompany;
                        // The site row is read even when the company row is missing. A missing
                        // site throws on the DefaultCurrencySymbol read, and no receipt is
                        // produced.
                        DataRow drFilterSite = Program.Sites.AsEnumerable().Select(s => s).Where(s => s.Field<int>("SiteID") == siteID).SingleOrDefault();

                        if (dr != null)
                        {
                            companyName = Convert.IsDBNull(dr["TradingName"]) ? "" : dr["TradingName"].ToString();
                            
                            sysSetting = sysSettingAry.Select(s => s).Where(s => s.ObjectID == (int)Enums.SystemSetting.CalVatForSelfBillInvoice).SingleOrDefault();
                            if (sysSetting != null)
                                showVat = (string.IsNullOrEmpty(sysSetting.Value) || !Convert.ToBoolean(sysSetting.Value)) ? false : true;

                            // With the VAT flag on, the site's VAT number is preferred, and an
                            // empty one falls back to the company's.
                            if (showVat)
                                vatNum = Convert.IsDBNull(drFilterSite["VatRegNumber"]) ? "" : drFilterSite["VatRegNumber"].ToString();

                            if (string.IsNullOrEmpty(vatNum))
                                vatNum = Convert.IsDBNull(dr["VatRegNumber"]) ? "" : dr["VatRegNumber"].ToString();

                            ReciptGreting = Convert.IsDBNull(dr["ReceiptGreeting"]) ? "" : dr["ReceiptGreeting"].ToString();
                        }
                        parameterValue[0] = new CrystalDecisions.Shared.ParameterDiscreteValue();
                        parameterValue[1] = new CrystalDecisions.Shared.ParameterDiscreteValue();
                        parameterValue[2] = new CrystalDecisions.Shared.ParameterDiscreteValue();
                        parameterValue[3] = new CrystalDecisions.Shared.ParameterDiscreteValue();
                        parameterValue[4] = new CrystalDecisions.Shared.ParameterDiscreteValue();
                        parameterValue[5] = new CrystalDecisions.Shared.ParameterDiscreteValue();
                        parameterValue[0].Value = companyName;
                        parameterValue[1].Value = Convert.IsDBNull(drFilterSite["DefaultCurrencySymbol"]) ? "" : drFilterSite["DefaultCurrencySymbol"].ToString();
                        parameterValue[2].Value = vatNum;
                        parameterValue[3].Value = ReciptGreting;
                        parameterValue[4].Value = "VAT";
                        parameterValue[5].Value = string.Format("{0:0.00}", Convert.ToDouble(ds.Tables[0].Rows[0]["PromotionDiscount"]));
                        rptClass = new Reports.rptInvoicePrinting();
                        // The subreport gets the first table of the invoice's payments. Its
                        // currency parameter is set separately through the overload that names the
                        // subreport.
                        dsdatasourse = ServiceUtility.MainService.InvoicePayments(InvoiceID, ServiceUtility.DealerCode);
                        rptClass.OpenSubreport("InvoicePayments").SetDataSource(dsdatasourse.Tables[0]);
                        rptClass.SetDataSource(ds.Tables[0]);
                        rptClass.SetParameterValue("CompanyName", parameterValue[0]);
                        rptClass.SetParameterValue("Currency", parameterValue[1]);
                        rptClass.SetParameterValue("VatNumber", parameterValue[2]);
                        rptClass.SetParameterValue("ReceiptGreeting", parameterValue[3]);
                        rptClass.SetParameterValue("VatText", parameterValue[4]);
                        rptClass.SetParameterValue("CurrencySub", Convert.IsDBNull(drFilterSite["DefaultCurrencySymbol"]) ? "" : drFilterSite["DefaultCurrencySymbol"].ToString(), "InvoicePayments");
                        rptClass.SetParameterValue("PromotionDiscount", parameterValue[5]);
                        // There is no empty-directory fallback here. An empty dirName yields
                        // "\RECIEPT.pdf", a path rooted at the current drive.
                        string pdfPath = dirName + "\\RECIEPT.pdf";
                        // An existing receipt with the same fixed name is removed first, so each
                        // export starts from a fresh file.
                        if (File.Exists(pdfPath))
                        {
                            File.Delete(pdfPath);
                        }
                        rptClass.ExportToDisk(CrystalDecisions.Shared.ExportFormatType.PortableDocFormat, pdfPath);
                        attchfileList.Add(pdfPath);
                    }
                }
            }
            catch (Exception ex)
            {
                LogManager.LogConsoleErrorWithData(new LogDetail() { Exception = ex, Message = "EmailReceipt" }, InvoiceID);
            }
            finally
            {
                if (rptClass != null)
                {
                    rptClass.Close();
                    rptClass.Dispose();
                }
            }
            return attchfileList;
        }

        /// <summary>
        /// Generates welcome letter PDFs for a sale order through GenaratePDF and returns the paths
        /// it reports. The list is empty on failure.
        /// </summary>
        internal static List<string> WelcomeLetter(int SaleOrderID, int siteID, string dirName)
        {
            DataSet ds = new DataSet();
            int invoicePrinting = 0;
            List<string> attchfileList = new List<string>();
            try
            {
                SystemSetting[] sysSettingAry = Program.sysSettings;
                // Removes any RECIEPT.pdf left in the same folder before the letters are
                // generated.
                string pdfPath = dirName + "\\RECIEPT.pdf";
                if (File.Exists(pdfPath))
                {
                    File.Delete(pdfPath);
                }
                GenaratePDF welcomeLetter = new GenaratePDF();
                DataSet dsWelcomeLetter = ServiceUtility.MainService.LoadWelcomeLetterSaleDetails(ServiceUtility.DealerCode, SaleOrderID.ToString());
                // The order ID is passed as text, along with the dataset loaded just above. A null
                // list from Generate makes the foreach throw, and an empty list is returned.
                List<string> pdfFileList = welcomeLetter.Generate(dirName, false, SaleOrderID.ToString(), dsWelcomeLetter);
                foreach (string wlFile in pdfFileList)
                {
                    attchfileList.Add(wlFile);
                    
                }
            }
            catch (Exception ex)
            {
                LogManager.LogConsoleErrorWithData(new LogDetail() { Exception = ex, Message = "EmailWelcomeLetter" }, SaleOrderID);
            }
            return attchfileList;
        }
    }
}
