/*
 * Turns a rental document request into PDF files on disk. GenerateRentalReport sets up the service
 * connection, loads company data if needed and routes by document type. Invoices go through
 * GenerateInvoice, which parses a criteria string and calls Invoice to render either a stored
 * Word/OpenOffice template or a Crystal Reports layout. Agreements, dispatch, payment and return
 * notes go through GeneratePrintDocument, which fetches HTML templates, tag mappings and
 * compressed table data from the rental API. ProcessDocumentTemplateHtml and its regex helpers
 * fill those templates, and GeneratePdf writes each result. Shared state sits in
 * ServiceAccessUtility and CompanyDetailAccess, which are prepared at the start of
 * GenerateRentalReport before any generation step reads them.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using System.Text;
using System.Text.RegularExpressions;
using System.Data;
using System.IO;

using Calritro.UtilityServices.AddonCommon;
using CrystalDecisions.CrystalReports.Engine;
using Calritro.RentalDocumentGenerate.ServiceAccess;
using Calritro.APP.Utility;
using Calritro.Reports;
using CrystalDecisions.Shared;
using Calritro.RentalDocumentGenerate.wcfUtilityService;
using Calritro.RentalDocumentGenerate.wcfRental;

namespace Calritro.RentalDocumentGenerate
{
public class RentalAttachmentGenerator
{
/// <summary>
/// Entry point. Returns false when Document is null, when ReportType matches none of the five
/// cases, or when an exception is caught and logged here; otherwise it returns the chosen
/// generator's result.
/// </summary>
public bool GenerateRentalReport(GenerateRentalReportParam sParam)
{
	try
	{
		// Runs first so the later service calls (MainService, the rental API) and the company data
		// load see the caller's credentials, dealer code and base URL.
		ServiceAccessUtility.InitialiseService(sParam.Username, sParam.Password, sParam.DealerCode, sParam.BaseServiceURL);
		// Company data is loaded only while CompanyInfo is still null, so later calls reuse what
		// the first call loaded.
		if (CompanyDetailAccess.CompanyInfo == null)
		{
			CompanyDetailAccess.LoadBasicData();
		}
		if (sParam.Document != null)
		{
                RentalOrderDocumentModel doc = sParam.Document;
                switch (doc.ReportType)
                {
                    ////Invoice
                    case RentalDocumentType.Invoice:
                        // Fixed criteria for rental invoices: site 0 and template 0 (both may be
                        // replaced from the invoice data in Invoice), doc type 1, PDF on, HTML
                        // off, printer "s". For invoices, ObjectId is the invoice ID.
                        string invCriteria = "siteID|0,CuzReportTemlID|0,DocType|1,isPDF|1,isHtml|0,ReportPrinter|s";
                        return GenerateInvoice(doc.ObjectId, invCriteria, doc.SavePath);
                    ////Agreement
                    case RentalDocumentType.RentalAgreement:
                        return GeneratePrintDocument(doc.ReportType, doc.RentalBookingId, doc.SavePath, sParam.HtmlProcessorType, sParam.wkhtmltopdfpath, doc.ObjectId, sParam.bReprint, sParam.EmployeeId, doc.DetailIDs);
                    // Dispatch and return notes pass true for the landscape argument. Agreements
                    // and payment notes keep the default portrait.
                    case RentalDocumentType.RentalDispatchNote:
                        return GeneratePrintDocument(doc.ReportType, doc.RentalBookingId, doc.SavePath, sParam.HtmlProcessorType, sParam.wkhtmltopdfpath, doc.ObjectId, sParam.bReprint, sParam.EmployeeId, doc.DetailIDs, true);
                    case RentalDocumentType.RentalPaymentNote:
                        return GeneratePrintDocument(doc.ReportType, doc.RentalBookingId, doc.SavePath, sParam.HtmlProcessorType, sParam.wkhtmltopdfpath, doc.ObjectId, sParam.bReprint, sParam.EmployeeId, doc.DetailIDs);
                    case RentalDocumentType.RentalReturnNote:
                        return GeneratePrintDocument(doc.ReportType, doc.RentalBookingId, doc.SavePath, sParam.HtmlProcessorType, sParam.wkhtmltopdfpath, doc.ObjectId, sParam.bReprint, sParam.EmployeeId, doc.DetailIDs,true);
                }
            }
	}
	catch (Exception ex)
	{
		LogManager.LogConsoleErrorWithData(new Calritro.APP.Utility.Models.LogDetail
		{
			Exception = ex,
			Message = "GenerateRentalReport"
		}, null);
	}
	return false;
}

/// <summary>
/// Parses criteria into typed values and hands them to Invoice. Each key is optional; a missing key
/// or empty value keeps the default set above.
/// </summary>
private bool GenerateInvoice(int InvoiceID, string criteria, string DocumentPath)
{
	int cuzReporTemlID = 0;
	int intDocType = 0;
	int siteID = 0;
	bool isPDF = false;
	bool isHtml = false;
	// Entries look like "key|value" joined by commas, e.g. "siteID|0,DocType|1". A non-numeric
	// value for an integer key makes int.Parse throw, which the catch below turns into false.
	string[] arrCriteria = criteria.Split(new char[]
	{
		','
	});
	string ReportPrinter = "";
	try
	{
		LogManager.LogConsoleErrorWithData(new Calritro.APP.Utility.Models.LogDetail
		{
			Exception = new Exception("Rental Email "),
			Message = "Start"
		}, new
		{
			InvoiceID = InvoiceID,
			criteria = criteria
		});
		// FirstOrDefault takes the first entry with the prefix, so a duplicated key uses its first
		// value.
		string siteIdEntry = arrCriteria.FirstOrDefault((string s) => s.StartsWith("siteID|"));
		if (siteIdEntry != null)
		{
			string siteIdValue = siteIdEntry.Replace("siteID|", "").Trim();
			siteID = ((!string.IsNullOrEmpty(siteIdValue)) ? int.Parse(siteIdValue) : 0);
		}
		string templateEntry = arrCriteria.FirstOrDefault((string s) => s.StartsWith("CuzReportTemlID|"));
		if (templateEntry != null)
		{
			string templateValue = templateEntry.Replace("CuzReportTemlID|", "").Trim();
			cuzReporTemlID = ((!string.IsNullOrEmpty(templateValue)) ? int.Parse(templateValue) : 0);
		}
		string docTypeEntry = arrCriteria.FirstOrDefault((string s) => s.StartsWith("DocType|"));
		if (docTypeEntry != null)
		{
			string docTypeValue = docTypeEntry.Replace("DocType|", "").Trim();
			intDocType = ((!string.IsNullOrEmpty(docTypeValue)) ? int.Parse(docTypeValue) : 0);
		}
		string pdfEntry = arrCriteria.FirstOrDefault((string s) => s.StartsWith("isPDF|"));
		if (pdfEntry != null)
		{
			string pdfValue = pdfEntry.Replace("isPDF|", "").Trim();
			// Only the exact text "1" turns the flag on; "true" or "yes" leave it false.
			isPDF = (!string.IsNullOrEmpty(pdfValue) && pdfValue == "1");
		}
		string htmlEntry = arrCriteria.FirstOrDefault((string s) => s.StartsWith("isHtml|"));
		if (htmlEntry != null)
		{
			string htmlValue = htmlEntry.Replace("isHtml|", "").Trim();
			isHtml = (!string.IsNullOrEmpty(htmlValue) && htmlValue == "1");
		}
		string printerEntry = arrCriteria.FirstOrDefault((string s) => s.StartsWith("ReportPrinter|"));
		if (printerEntry != null)
		{
			string printerValue = printerEntry.Replace("ReportPrinter|", "").Trim();
			ReportPrinter = ((!string.IsNullOrEmpty(printerValue)) ? printerValue.ToString() : "");
		}
		Invoice(InvoiceID, cuzReporTemlID, intDocType, siteID, isPDF, isHtml, ReportPrinter, DocumentPath);
		// True only means no exception escaped. Invoice logs and rethrows its errors, and the file
		// list it returns is discarded.
		return true;
	}
	catch (Exception ex)
	{
		LogManager.LogConsoleErrorWithData(new Calritro.APP.Utility.Models.LogDetail
		{
			Exception = ex,
			Message = "RentalAttachmentGenerator"
		}, new
		{
			criteria = criteria,
			DocID = InvoiceID
		});
		return false;
	}
}

/// <summary>
/// Builds the invoice PDF into dir and returns the file names that were added. Errors are logged
/// and rethrown.
/// </summary>
private List<string> Invoice(int invoiceID, int CustomizableReportTemplateID, int intCustomizableReportDocTypeID, int SiteID, bool pdfGen, bool htmlGen, string ReportPrinter, string dir)
{
	// Collects the output files the caller may attach. Only the Word path and the Crystal path add
	// to it; the OpenOffice path adds nothing.
	List<string> filenamelist = new List<string>();
	string templateNameFull = "";
	List<string> result;
	// Declared outside the try so the finally block can close and dispose whatever report was
	// created.
	ReportDocument rptDoc = null;
	try
	{
		LogManager.LogConsoleErrorWithData(new Calritro.APP.Utility.Models.LogDetail
		{
			Exception = new Exception(" Rental Invoice Attachement"),
			Message = "Start"
		}, invoiceID);
		// The returned set is expected to hold invoice lines in table 0, also named "tblInvoice",
		// and an optional header table at index 1.
		DataSet invoiceData = ServiceAccessUtility.MainService.InvoicePrinting(invoiceID, ServiceAccessUtility.DealerCode);
		string invoiceDoc = "";
		if (invoiceData != null && invoiceData.Tables != null && invoiceData.Tables.Count > 0)
		{
			// When the header table exists, its first row replaces the site and template IDs
			// passed in. This is why the zeros in the fixed criteria from GenerateInvoice can
			// still resolve to a real template.
			if (invoiceData.Tables.Count > 1)
			{
				DataRow invTable = invoiceData.Tables[1].Rows[0];
				SiteID = Convert.ToInt32(invTable["InvoiceSiteID"]);
				CustomizableReportTemplateID = Convert.ToInt32(invTable["CustomizableReportTemplateID"]);
				invoiceDoc = Convert.ToString(invTable["InvoiceReference"]);
				// Slashes are removed so the reference can be used as a file name, e.g. "INV/0012"
				// becomes "INV0012" and later "INV0012.pdf".
				invoiceDoc = invoiceDoc.Replace("/", "");
			}
		}
		// SingleOrDefault gives null when no site row matches and throws when two rows share the
		// SiteID. A null site is tolerated for currency but dereferenced later on the Crystal
		// path.
		DataRow imgSite = (from s in CompanyDetailAccess.Sites.AsEnumerable()
		where s.Field<int>("SiteID") == SiteID
		select s).SingleOrDefault<DataRow>();
		int vatCurr = 0;
		int invoiceHTMLTemplateId = 0;
		string CurrSymbol = "";
		CommonFunc CF = new CommonFunc();
		SystemSetting[] sysSettings = CompanyDetailAccess.sysSettings;
		SystemSetting test = null;
		// The HTML template ID comes from the system setting with ObjectID 6. A missing setting,
		// empty value or zero all end up as 1 after the next line.
		test = (sysSettings.Select(s=>s).Where(s => s.ObjectID == 6L).SingleOrDefault<SystemSetting>());
		if (test != null)
		{
			invoiceHTMLTemplateId = (string.IsNullOrEmpty(test.Value) ? 1 : int.Parse(test.Value));
		}
		invoiceHTMLTemplateId = ((invoiceHTMLTemplateId == 0) ? 1 : invoiceHTMLTemplateId);
		if (imgSite != null)
		{
			// The site's default currency and symbol are the baseline; they are compared with the
			// invoice currency below.
			vatCurr = (Convert.IsDBNull(imgSite["DefaultCurrencyID"]) ? 0 : int.Parse(imgSite["DefaultCurrencyID"].ToString()));
			CurrSymbol = (Convert.IsDBNull(imgSite["DefaultCurrencySymbol"]) ? "" : imgSite["DefaultCurrencySymbol"].ToString());
		}
		if (invoiceData != null && invoiceData.Tables != null && invoiceData.Tables.Count > 0)
		{
			int invCurrency = Convert.IsDBNull(invoiceData.Tables[0].Rows[0]["CurrencyID"]) ? 0 : int.Parse(invoiceData.Tables[0].Rows[0]["CurrencyID"].ToString());
			string invoiceCurrencySymbol = Convert.IsDBNull(invoiceData.Tables[0].Rows[0]["CurrenySymBol"]) ? "" : invoiceData.Tables[0].Rows[0]["CurrenySymBol"].ToString();
			int Channel = Convert.IsDBNull(invoiceData.Tables["tblInvoice"].Rows[0]["ChannelID2"]) ? 0 : int.Parse(invoiceData.Tables[0].Rows[0]["ChannelID2"].ToString());
			// When the invoice currency differs from the site default, the invoice symbol is used
			// and each line's money columns are converted in place. For example, ProductPrice 10
			// with ExchangeRate 1.2 becomes 12. The converted rows feed both rendering paths.
			if (vatCurr != invCurrency)
			{
				CurrSymbol = invoiceCurrencySymbol;
				foreach (DataRow dr in invoiceData.Tables[0].Rows)
				{
						double exchangeRate = Convert.ToDouble(dr["ExchangeRate"]);
						dr["ProductPrice"] = Convert.ToDouble(dr["ProductPrice"]) * exchangeRate;
						dr["LineDiscount"] = Convert.ToDouble(dr["LineDiscount"]) * exchangeRate;
						dr["LineTax"] = Convert.ToDouble(dr["LineTax"]) * exchangeRate;
						dr["LineAmount"] = Convert.ToDouble(dr["LineAmount"]) * exchangeRate;
						dr["PaidAmount"] = Convert.ToDouble(dr["PaidAmount"]) * exchangeRate;
						dr["LineRestockingFee"] = Convert.ToDouble(dr["LineRestockingFee"]) * exchangeRate;
						dr["CreditLimit"] = Convert.ToDouble(dr["CreditLimit"]) * exchangeRate;
				}
			}
			// With no template from the header row, the site-channel mapping for this channel and
			// site, with report type 1, can supply a template and doc type. The first matching row
			// wins.
			if (CustomizableReportTemplateID == 0)
			{
				DataRow[] arr = CompanyDetailAccess.dsSiteChanel.Tables["tblCustomizableReportSiteChannel"].Select("ChannelID = " + Channel + " and SiteID=" + SiteID + " and CustomizableReportTypeID = " + 1);
				if (arr.Length > 0)
				{
					CustomizableReportTemplateID = (Convert.IsDBNull(arr[0]["CustomizableReportTemplateID"]) ? 0 : int.Parse(arr[0]["CustomizableReportTemplateID"].ToString()));
					intCustomizableReportDocTypeID = (Convert.IsDBNull(arr[0]["CustomizableReportDocTypeID"]) ? 0 : int.Parse(arr[0]["CustomizableReportDocTypeID"].ToString()));
				}
			}
			// A positive template ID selects the customizable document path. Zero or less falls
			// through to the built-in Crystal Reports layouts.
			if (CustomizableReportTemplateID > 0)
			{
				LogManager.LogConsoleErrorWithData(new Calritro.APP.Utility.Models.LogDetail
				{
					Exception = new Exception("Invoice Attachement "),
					Message = "Customizable"
				}, invoiceID);
				DataSet siteReport = ServiceAccessUtility.MainService.CustomizableReportTemplateByCustomizableReportTemplateIDList(CustomizableReportTemplateID, ServiceAccessUtility.DealerCode);
				if (siteReport != null && siteReport.Tables != null && siteReport.Tables.Count > 0 && siteReport.Tables[0].Rows.Count > 0)
				{
					// The template is stored as bytes. It is written to dir (or the working
					// directory when dir is empty) as ReportTemplate{id}.docx, and the finally
					// block deletes it.
					byte[] buffer = siteReport.Tables[0].Rows[0].Field<byte[]>("CustomizableReportDocument");
					templateNameFull = "ReportTemplate" + CustomizableReportTemplateID + ".docx";
					if (!string.IsNullOrEmpty(dir))
					{
						templateNameFull = dir + "\\" + templateNameFull;
					}
					File.WriteAllBytes(templateNameFull, buffer);
					templateNameFull = Path.GetFullPath(templateNameFull);
					// The invoice table is merged into a new set and its copy renamed "tblMain",
					// presumably the name the template expects; the second Merge adds the same
					// table's rows again under its original name.
					DataSet mergedDS = new DataSet();
					DataTable dt1 = invoiceData.Tables[0];
					DataTable dt2 = invoiceData.Tables[0];
					mergedDS.Merge(dt1);
					mergedDS.Tables["tblInvoice"].TableName = "tblMain";
					mergedDS.Merge(dt2);
					string fileName = "";
					string htmlFileName = "";
					// Doc type 1 renders through Word and records the produced file names. Any
					// other doc type renders through OpenOffice with the printer name, and nothing
					// is added to the list.
					if (intCustomizableReportDocTypeID == 1)
					{
						CF.MSWordPrint(mergedDS, templateNameFull, invoiceHTMLTemplateId, pdfGen, ref fileName, CurrSymbol, htmlGen, ref htmlFileName);
						if (!string.IsNullOrEmpty(htmlFileName))
						{
							filenamelist.Add(htmlFileName);
						}
						if (!string.IsNullOrEmpty(fileName))
						{
							filenamelist.Add(fileName);
						}
					}
					else
					{
						CF.OpenOfficePrint(mergedDS, templateNameFull, invoiceHTMLTemplateId, pdfGen, ref fileName, CurrSymbol, htmlGen, ref htmlFileName, ReportPrinter);
					}
					// Either renderer is expected to leave dir\INV.pdf. It is renamed to the
					// invoice reference, and any earlier file of that name is deleted first
					// because File.Move throws when the target exists. File.Delete does nothing
					// when the file is missing.
					string templateNameFull2 = dir + "\\" + invoiceDoc + ".pdf";
					string templateNameFull3 = dir + "\\INV.pdf";
					File.Delete(templateNameFull2);
					File.Move(templateNameFull3, templateNameFull2);
				}
			}
			else
			{
				LogManager.LogConsoleErrorWithData(new Calritro.APP.Utility.Models.LogDetail
				{
					Exception = new Exception("Invoice Attachement "),
					Message = "Report"
				}, invoiceID);
				int invPrePrinted = 0;
				int InvoiceReportTemp = 1;
				// InvoiceTypeID picks the output name and which setting chooses the layout. Type 1
				// uses setting 48 and writes "{reference}.pdf", type 2 uses setting 81 and writes
				// "CRN.pdf", and any other type keeps layout 1 and writes "DOC.pdf".
				invPrePrinted = (Convert.IsDBNull(invoiceData.Tables["tblInvoice"].Rows[0]["InvoiceTypeID"]) ? 0 : int.Parse(invoiceData.Tables["tblInvoice"].Rows[0]["InvoiceTypeID"].ToString()));
				string siteAddressLine = "";
				string vatReg = "";
				bool bShowSiteAddress = false;
				bool bLogoRequired = false;
				bool bShowPaymentTerms = false;
				rptDoc = null;
				// First company row, used for trading name, registration and VAT fallbacks below.
				// The code indexes it directly, so company data with no rows would throw there.
				DataRow cmSettings = ((CompanyDetailAccess.CompanyInfo != null && CompanyDetailAccess.CompanyInfo.Rows.Count > 0) ? CompanyDetailAccess.CompanyInfo.Rows[0] : null);
				DataRow companySetting = cmSettings;
				string reportName = "";
				if (invPrePrinted == 1)
				{
					test = (sysSettings.Select(s => s).Where(s => s.ObjectID == 48L).SingleOrDefault<SystemSetting>());
					if (test != null)
					{
						InvoiceReportTemp = (string.IsNullOrEmpty(test.Value) ? 1 : int.Parse(test.Value));
					}
					reportName = invoiceDoc + ".pdf";
				}
				else if (invPrePrinted == 2)
				{
					test = (sysSettings.Select(s => s).Where(s => s.ObjectID == 81L).SingleOrDefault<SystemSetting>());
					if (test != null)
					{
						InvoiceReportTemp = (string.IsNullOrEmpty(test.Value) ? 1 : int.Parse(test.Value));
					}
					reportName = "CRN.pdf";
				}
				else
				{
					reportName = "DOC.pdf";
				}
				// Setting 63 controls whether layout 2 prints the invoice's own site address
				// instead of the company address.
				test = (sysSettings.Select(s => s).Where(s => s.ObjectID == 63L).SingleOrDefault<SystemSetting>());
				if (test != null)
				{
					bShowSiteAddress = (!string.IsNullOrEmpty(test.Value) && Convert.ToBoolean(test.Value));
				}
				bool bvat = false;
				// With setting 53 on, the site's VAT number is tried first. The company VAT number
				// is used whenever the site value is missing or empty.
				test = (sysSettings.Select(s => s).Where(s => s.ObjectID == 53L).SingleOrDefault<SystemSetting>());
				if (test != null)
				{
					bvat = (!string.IsNullOrEmpty(test.Value) && (Convert.ToBoolean(test.Value) == true));
				}
				if (bvat)
				{
					vatReg = (Convert.IsDBNull(imgSite["VatRegNumber"]) ? "" : imgSite["VatRegNumber"].ToString());
				}
				if (string.IsNullOrEmpty(vatReg))
				{
					vatReg = (Convert.IsDBNull(companySetting["VatRegNumber"]) ? "" : companySetting["VatRegNumber"].ToString());
				}
				test = (sysSettings.Select(s => s).Where(s => s.ObjectID == 120L).SingleOrDefault<SystemSetting>());
				if (test != null)
				{
					bShowPaymentTerms = (!string.IsNullOrEmpty(test.Value) && Convert.ToBoolean(test.Value));
				}
				test = (sysSettings.Select(s => s).Where(s => s.ObjectID == 116L).SingleOrDefault<SystemSetting>());
				if (test != null)
				{
					bLogoRequired = (!string.IsNullOrEmpty(test.Value) && Convert.ToBoolean(test.Value));
				}
				// The site address is used only when layout 2 and setting 63 are both on. Every
				// other combination prints the company's full address lines.
				if (InvoiceReportTemp == 2 && bShowSiteAddress)
				{
					siteAddressLine = (Convert.IsDBNull(invoiceData.Tables[0].Rows[0]["SiteAddress"]) ? "" : invoiceData.Tables[0].Rows[0]["SiteAddress"].ToString());
				}
				else
				{
					siteAddressLine = (Convert.IsDBNull(companySetting["FullAddressLines"]) ? "" : companySetting["FullAddressLines"].ToString());
				}
				bool displayDisc = false;
				// The channel's bDisplayInvoiceDiscount flag chooses the discount variant of
				// layouts 1, 2 and 5.
				if (CompanyDetailAccess.dsChannel != null)
				{
					DataRow[] arr2 = CompanyDetailAccess.dsChannel.Tables[0].Select("ChannelID = " + Channel);
					if (arr2 != null && arr2.Length > 0)
					{
						displayDisc = (!Convert.IsDBNull(arr2[0]["bDisplayInvoiceDiscount"]) && Convert.ToBoolean(arr2[0]["bDisplayInvoiceDiscount"]));
					}
				}
				// Maps the layout number to a report class. Layouts 1, 2 and 5 also hide
				// restocking objects by default.
				switch (InvoiceReportTemp)
				{
				case 1:
				{
					if (displayDisc)
					{
						rptDoc = new rptInvoiceWithDiscount();
					}
					else
					{
						rptDoc = new rptInvoice();
					}
					ReportObject reportObject = rptDoc.ReportDefinition.Sections["Section2"].ReportObjects["boxRestocking"];
					ReportObject reportObject2 = rptDoc.ReportDefinition.Sections["Section2"].ReportObjects["txtRestocking"];
					reportObject.ObjectFormat.EnableSuppress = true;
					reportObject2.ObjectFormat.EnableSuppress = true;
					// The restocking box and text are shown again only when at least one line has
					// a negative quantity, which the code treats as a returned item.
					string sRest = "Quantity < 0";
					DataRow[] arrRest = invoiceData.Tables[0].Select(sRest);
					if (arrRest.Length > 0)
					{
						reportObject.ObjectFormat.EnableSuppress = false;
						reportObject2.ObjectFormat.EnableSuppress = false;
					}
					break;
				}
				case 2:
				{
					if (displayDisc)
					{
						rptDoc = new rptInvoiceWithDiscountAlternateFormat1();
					}
					else
					{
						rptDoc = new rptInvoiceAlternateFormat1();
					}
					ReportObject reportObject3 = rptDoc.ReportDefinition.Sections["Section2"].ReportObjects["lnRestok1"];
					ReportObject reportObject4 = rptDoc.ReportDefinition.Sections["Section2"].ReportObjects["lnRestok2"];
					reportObject3.ObjectFormat.EnableSuppress = true;
					reportObject4.ObjectFormat.EnableSuppress = true;
					string sRest2 = "Quantity < 0";
					DataRow[] arrRest2 = invoiceData.Tables[0].Select(sRest2);
					if (arrRest2.Length > 0)
					{
						reportObject3.ObjectFormat.EnableSuppress = false;
						reportObject4.ObjectFormat.EnableSuppress = false;
					}
					break;
				}
				case 3:
				{
					rptDoc = new rptInvoicePrePrinted_01();
					break;
				}
				// Layout 4 gives an invoice form for invoice type 1 and a credit note form for
				// every other type.
				case 4:
				{
					if (invPrePrinted == 1)
					{
						rptDoc = new rptInvoicePrePrinted_02();
					}
					else
					{
						rptDoc = new crptCreditNotePrePrinted_01();
					}
					break;
				}
				case 5:
				{
					if (displayDisc)
					{
						rptDoc = new rptInvoiceWithDiscountAlternateFormat2();
					}
					else
					{
						rptDoc = new rptInvoiceAlternateFormat2();
					}
					ReportObject reportObject5 = rptDoc.ReportDefinition.Sections["Section2"].ReportObjects["lnRestok1"];
					ReportObject reportObject6 = rptDoc.ReportDefinition.Sections["Section2"].ReportObjects["lnRestok2"];
					reportObject5.ObjectFormat.EnableSuppress = true;
					reportObject6.ObjectFormat.EnableSuppress = true;
					string sRest3 = "Quantity < 0";
					DataRow[] arrRest3 = invoiceData.Tables[0].Select(sRest3);
					if (arrRest3.Length > 0)
					{
						reportObject5.ObjectFormat.EnableSuppress = false;
						reportObject6.ObjectFormat.EnableSuppress = false;
					}
					break;
				}
				case 6:
				{
					rptDoc = new rptInvoiceAlternateFormat4();
					break;
				}
				}
				// A copy is used so the added logo columns do not change the cached company table
				// shared through CompanyDetailAccess.
				DataTable ccCompanyInfo = CompanyDetailAccess.CompanyInfo.Copy();
				DataSet sitesDS = new DataSet();
				// The single site row is merged into its own DataSet, so sitesDS.Tables[0].Rows[0]
				// below is that site.
				sitesDS.Merge(new DataRow[]
				{
					imgSite
				});
				ccCompanyInfo.Columns.Add("bUseSiteLogo");
				ccCompanyInfo.Columns.Add("SiteLogo", Type.GetType("System.Byte[]"));
				foreach (DataRow dr2 in ccCompanyInfo.Rows)
				{
						// Every company row gets the site's logo choice and picture. When the flag
						// column holds null, the logo is turned off and the picture cleared.
						if (sitesDS.Tables[0].Rows[0]["bUseSiteLogoInDespatchDocuments"] == null)
						{
							dr2["bUseSiteLogo"] = false;
							dr2["SiteLogo"] = DBNull.Value;
						}
						else
						{
							dr2["bUseSiteLogo"] = sitesDS.Tables[0].Rows[0]["bUseSiteLogoInDespatchDocuments"];
							dr2["SiteLogo"] = sitesDS.Tables[0].Rows[0]["Picture"];
						}
				}
				// Each layout binds its logo subreport to the matching source. Layouts 1, 2, 4 and
				// 5 use the company copy, and layout 6 uses the site set for both header and
				// footer. Layout 3 binds no logo subreport.
				switch (InvoiceReportTemp)
				{
				case 1:
				{
					rptDoc.OpenSubreport("crptInvoiceCompanyLogoSubDefault.rpt").SetDataSource(ccCompanyInfo);
					break;
				}
				case 2:
				case 4:
				case 5:
				{
					rptDoc.OpenSubreport("crptInvoiceCompanyLogoSub.rpt").SetDataSource(ccCompanyInfo);
					break;
				}
				case 6:
				{
					rptDoc.OpenSubreport("crptInvoiceSiteLogoSub.rpt").SetDataSource(sitesDS);
					rptDoc.OpenSubreport("crptInvoiceSiteFooterLogoSub.rpt").SetDataSource(sitesDS);
					break;
				}
				}
				// Invoice lines, after any currency conversion, are the main data source. The
				// parameters below fill header text such as the company name, address line, site
				// name, symbol and VAT number.
				rptDoc.SetDataSource(invoiceData.Tables[0]);
				rptDoc.SetParameterValue("CompanyName", Convert.IsDBNull(companySetting["TradingName"]) ? "" : companySetting["TradingName"]);
				rptDoc.SetParameterValue("CompanyRegistration", siteAddressLine);
				rptDoc.SetParameterValue("SiteName", (Convert.IsDBNull(imgSite["SiteName"]) ? "" : imgSite["SiteName"]));
				rptDoc.SetParameterValue("ApplicationName", "calritro connect");
				rptDoc.SetParameterValue("CustomCurrencySymbol", CurrSymbol);
				rptDoc.SetParameterValue("VatRegNumber", vatReg);
				rptDoc.SetParameterValue("CompanyRegNumber", (Convert.IsDBNull(companySetting["CompanyRegNumber"]) ? "" : companySetting["CompanyRegNumber"].ToString()));
				rptDoc.SetParameterValue("VatText", "VAT");
				rptDoc.SetParameterValue("bDisplayPaymentTermsOnInvoice", bShowPaymentTerms);
				// Only layout 5 receives this parameter; it takes the value of setting 116.
				if (InvoiceReportTemp == 5)
				{
					rptDoc.SetParameterValue("bLogoNotRequired", bLogoRequired);
				}
				// SetImageSize takes the report as an object by reference, together with a set
				// holding the company copy with its logo columns.
				object ss = rptDoc;
				DataSet ds = new DataSet();
				ds.Tables.Add(ccCompanyInfo);
				CF.SetImageSize(ref ss, ds);
				// The PDF goes to dir when one is given; otherwise the bare name is relative to
				// the working directory.
				if (!string.IsNullOrEmpty(dir))
				{
					reportName = dir + "\\" + reportName;
				}
				rptDoc.ExportToDisk(ExportFormatType.PortableDocFormat, reportName);
				filenamelist.Add(reportName);
			}
			LogManager.LogConsoleErrorWithData(new Calritro.APP.Utility.Models.LogDetail
			{
				Exception = new Exception("Invoice Attachement"),
				Message = "End"
			}, invoiceID);
		}
	}
	catch (Exception ex)
	{
		LogManager.LogConsoleErrorWithData(new Calritro.APP.Utility.Models.LogDetail
		{
			Exception = ex,
			Message = "SelfBillInvoice"
		}, invoiceID);
		throw;
	}
	finally
	{
		// Runs on success and failure alike, so the Crystal report is released and the temporary
		// .docx template never remains on disk.
		if (rptDoc != null)
		{
			rptDoc.Close();
			rptDoc.Dispose();
		}
		if (!string.IsNullOrEmpty(templateNameFull) && File.Exists(templateNameFull))
		{
			File.Delete(templateNameFull);
		}
	}
	result  = filenamelist;
	return result ;
}
/// <summary>
/// Builds HTML print documents for one rental booking. Print configuration is fetched first, then
/// the document data; either call reporting an error or returning no objects gives false. Each
/// returned data object becomes its own PDF in savepath.
/// </summary>
private bool GeneratePrintDocument(RentalDocumentType doctype, int rentalbookingid, string savepath, int processorType, string wkhtmltopdfpath, int objectid,bool bReprint,int employeeid,string detailids, bool landscape=false)
{
    try
    {
        RentalDocOrientation orientation = landscape ? RentalDocOrientation.Landscape : RentalDocOrientation.Portrait;
        var param = new RentalDocumentConfigurationSearchParam { CustomizableReportTypeId = (int)doctype, RentalBookingId = rentalbookingid };
        var result = new RentalAPIService().GetRentalDocumentPrintConfigurationDetails(param);
        // Only the first configuration object is used. It provides the tag mappings and the
        // ordered template pages.
        if (result.IsError == false)
        {
            var lstobj = result.BusinessObjectList;
            if (lstobj != null && lstobj.Count() > 0)
            {
                var data = lstobj[0];
                var mapdata = data.MappingDetails.ToList();
                var tmpldata = data.TemplateContent.ToList();
                // objectid is passed as PaymentId for every HTML document type, along with the
                // reprint flag, employee and detail IDs.
                var printparam= new RentalDocumentPrintSearchParam { RentalBookingId = rentalbookingid, RentalDocTypeId = (int)doctype,PaymentId= objectid,bReprint= bReprint,EmployeeId= employeeid,DetailIDs= detailids };
                var printresult = new RentalAPIService().GetRentalDocumentPrintDetails(printparam);
                if (printresult.IsError==false)
                {
                    if (printresult.BusinessObjectList != null && printresult.BusinessObjectList.Count() > 0)
                    {
                        bool allGenerated = true;
                        foreach (var objprintresult in printresult.BusinessObjectList)
                        {
                            byte[] obj = objprintresult.DocumentData;
                         
                            // Each payload is gzip data that decompresses to a list of string
                            // tables. Table 0 holds header values and later tables hold repeating
                            // rows, which is the shape ProcessDocumentTemplateHtml expects.
                            var cresult =(List<string[,]>) DocumentGenerateUtility.Decompress_Gzip(obj);
                            var finalcontent = this.ProcessDocumentTemplateHtml(tmpldata, mapdata, cresult);
                            // An empty fill result counts as a failure, but the loop continues, so
                            // every payload is still attempted.
                            if (string.IsNullOrEmpty(finalcontent) || !GeneratePdf(finalcontent, savepath, processorType, wkhtmltopdfpath, orientation))
                            {
                                allGenerated = false;
                            }
                        }

                        // True is returned only when every requested document produced a PDF.
                        return allGenerated;
                    }
                }
            }
        }
    }
    catch (Exception ex)
    {
        LogManager.LogConsoleErrorWithData(new Calritro.APP.Utility.Models.LogDetail
        {
            Exception = ex,
            Message = "GenerateAgreementPrintDocument"
        }, rentalbookingid);
        return false;
    }
    return false;
}
public string ProcessDocumentTemplateHtml(List<RentalCustomizableReportTemplateModel> 
    template, List<RentalDocumentConfigurationMapModel> mappingdata, List<string[,]> contentdata)
{
    try
    {
        if (template != null && mappingdata != null && contentdata != null)
        {
            StringBuilder htm = new StringBuilder();
            var lstTemplate = template.Select(x => x.TemplateContent).ToList();
            var htmlcontent= "";
            // Pages are joined with a page-break div after each one. The following Remove cuts
            // from the last break to the end, so for pages A and B the result is "A<break>B".
            for (int i = 0; i < lstTemplate.Count(); i++)
            {
                htmlcontent = htmlcontent + lstTemplate[i] + "<div style='page-break-after: always'><span style='display:none'>&nbsp;</span></div>";
            }
            if (lstTemplate.Count() > 0)
            {
                htmlcontent= htmlcontent.Remove(htmlcontent.LastIndexOf("<div style='page-break-after: always'><span style='display:none'>&nbsp;</span></div>"));
            }
            htm.Append(htmlcontent);
            // The mappings are copied before the tags are rewritten, so the caller's list keeps
            // its bare tag names.
            var cDelegation = mappingdata.Select(x => new RentalDocumentConfigurationMapModel
            { CustomizableDataMappingId = x.CustomizableDataMappingId,
              CustomizableReportTypeId = x.CustomizableReportTypeId,
              ReplaceTag = x.ReplaceTag,
              TagParent = x.TagParent,
              TabelIndex = x.TabelIndex,
              DataColumn = x.DataColumn }).ToList();
            // A tag "Name" becomes "@@Name()@@", the exact text searched for in the template.
            cDelegation.ForEach(x => x.ReplaceTag = "@@" + x.ReplaceTag + "()@@");
            var topData = cDelegation.Where(x => x.TabelIndex == 0).ToList();
            // Mappings with table index 0 are filled from row 0 of the first table only, and each
            // replacement applies everywhere the tag appears.
            var rowtopData = contentdata[0];
            foreach (var para in topData)
            {
                htm = htm.Replace(para.ReplaceTag, rowtopData[0, para.DataColumn]);
            }

            var ilength = contentdata.Count();
            // For each later table, its mappings name the section marker, and each row becomes one
            // filled copy of that section's inner template. Column 0 is the row ID, column 1 is
            // its parent row ID, and column 2 is the parent's table index.
            for (int i = 1; i < ilength; i++)
            {
                var rowData = cDelegation.Where(x => x.TabelIndex == i).ToList();
                string ptmplt = "";
                string ptgtoremove = "";
                // The first mapping's TagParent names the section. With no mappings for this
                // table, ptmplt stays empty and rows are filled from an empty template.
                var rfrsttag = rowData.FirstOrDefault();
                if (rfrsttag != null)
                {
                    string tmpsectionstart1 = "<!--@@" + rfrsttag.TagParent.ToString() + "Start\\(\\)@@-->";
                    string tmpsectionend1 = "<!--@@" + rfrsttag.TagParent.ToString() + "End\\(\\)@@-->";
                    // ptmplt is the section's inner HTML without markers; ptgtoremove is the whole
                    // section including both markers, which is the text later replaced.
                    ptmplt = MatchContent(htm.ToString(), tmpsectionstart1, tmpsectionend1);
                    ptgtoremove = MatchWithTag(htm.ToString(), tmpsectionstart1, tmpsectionend1);
                }
                var rawdata = contentdata[i];
                int rowcount =0;
                int colcount = 0;
                rowcount = rawdata.GetLength(0);
                colcount = rawdata.GetLength(1);
                var tmpaddreplace = ptmplt;
                StringBuilder matchedResult = new StringBuilder();
                var htm3 = "";
                List<DocSectionContainer> lstsection = new List<DocSectionContainer>();
                for (int index = 0; index < rowcount; index++)
                {
                    var parentid = 0;
                    // Each filled row is wrapped in unique markers so a child table can find it
                    // later. For example, table 1, row ID 7 gives "{{SECTION_START_1_7_START}}".
                    var tmpstr = "{{SECTION_START_" + i + "_" + rawdata[index, 0] + "_START}}";
                    var tmpstr2 = "{{SECTION_END_" + i + "_" + rawdata[index, 0] + "_END}}";

                    var htm2 = tmpstr + "{{SECTION_CONTENT}}" + tmpstr2 + "\n";
                    var lstAdd = tmpaddreplace;
                    foreach (var para in rowData)
                    {
                        // Each mapping's DataColumn picks the cell in this row; the text must also
                        // fit the table's column count.
                        lstAdd = lstAdd.Replace(para.ReplaceTag, rawdata[index, para.DataColumn]);
                    }
                    htm2 = htm2.Replace("{{SECTION_CONTENT}}", lstAdd);
                    // Column 1 must parse as an integer. Zero or less means a top-level row whose
                    // copies replace the whole section; a positive value nests the row under that
                    // parent row.
                    parentid = Convert.ToInt32(rawdata[index, 1]);
                    if (parentid > 0)
                    {
                        var i2 = Convert.ToInt32(rawdata[index, 2]);
                        var tmpsectionstart = "{{SECTION_START_" + i2 + "_" + rawdata[index, 1] + "_START}}";
                        var tmpsectionend = "{{SECTION_END_" + i2 + "_" + rawdata[index, 1] + "_END}}";
                        // Finds the parent's wrapped copy in the current HTML, using the parent's
                        // table index and row ID from columns 2 and 1.
                        htm3 = MatchWithTag(htm.ToString(), tmpsectionstart, tmpsectionend);
                        // Child rows are grouped by parent, so all children of one parent row are
                        // joined in row order into a single block.
                        var existingsection = lstsection.Where(x => x.ParentId == parentid).FirstOrDefault();
                        if (existingsection != null)
                        {
                            existingsection.Content = existingsection.Content + htm2;
                        }
                        else
                        {
                            lstsection.Add(new DocSectionContainer { ParentId = parentid, Content = htm2,Template= htm3, OriginalTemplate= htm3, ParentTag = ptgtoremove });
                        }
                    }
                    else
                    {
                        // Top-level copies are collected in order and later replace the section,
                        // markers included.
                        matchedResult.Append(htm2);
                    }
                }
                // When any row in this table has a parent, only the grouped child blocks are
                // written; the collected top-level rows are used only when no row has a parent.
                if (lstsection.Count() > 0)
                {
                    foreach (var item in lstsection)
                    {
                        if(!string.IsNullOrEmpty(item.Content))
                            item.Content = item.Content.TrimEnd('\r', '\n');
                        var tmpval = "";
                        if (!string.IsNullOrEmpty(item.ParentTag) && !string.IsNullOrEmpty(item.Content))
                            tmpval = item.Template.Replace(item.ParentTag, item.Content);
                        if (!string.IsNullOrEmpty(item.OriginalTemplate) && !string.IsNullOrEmpty(tmpval))
                            htm = htm.Replace(item.OriginalTemplate, tmpval);
                    }
                }
                else
                {
                    // Skipped when the section was not found or no rows were produced, so the
                    // original section and markers remain until cleanup.
                    if (!string.IsNullOrEmpty(ptmplt) && !string.IsNullOrEmpty(matchedResult.ToString()))
                        htm = htm.Replace(ptgtoremove, matchedResult.ToString());
                }
            }


            // Matches are collected before any removal. Section wrappers are removed first, then
            // comment-marked blocks, then any "@@...()@@" placeholder no table filled.
            var startTags = MatchWithTagAll(htm.ToString(), "{{SECTION_START_", "_START}}");
            var endTags = MatchWithTagAll(htm.ToString(), "{{SECTION_END_", "_END}}");
            // Each match runs from a Start comment to the next End comment, contents included, so
            // a section that never received data is dropped entirely.
            var lstTags = MatchWithTagAll(htm.ToString(), "<!--@@.*Start\\(\\)@@-->", "End\\(\\)@@-->");
            var lstParentTags = MatchWithTagAll(htm.ToString(), "@@", "\\(\\)@@");
            foreach (var para in startTags)
            {
                htm = htm.Replace(para, "");
            }

            foreach (var para in endTags)
            {
                htm = htm.Replace(para, "");
            }
            foreach (var para in lstTags)
            {
                htm = htm.Replace(para, "");
            }
            foreach (var para in lstParentTags)
            {
                htm = htm.Replace(para, "");
            }

            return htm.ToString();
        }

    }
    catch (Exception ex)
    {
        LogManager.LogConsoleErrorWithData(new Calritro.APP.Utility.Models.LogDetail
        {
            Exception = ex,
            Message = "ProcessDocumentTemplateHtml"
        }, template);
    }
    // An empty string is returned on any failure or null input.
    return "";
}
/// <summary>
/// Writes one HTML string to a PDF in path under a unique name. Returns true once the processor
/// finishes without throwing; any exception is logged and gives false.
/// </summary>
public bool GeneratePdf(string htmlcontent, string path, int processorType, string wkhtmltopdfpath, RentalDocOrientation orientation)
{
    try
    {
        // The default processor is used for every processorType except 2, which switches to the
        // wkhtmltopdf-based processor. Both receive the wkhtmltopdf path.
        HTMLProcessorRental HTMLProcessorUtility =new TheArtOfDevHTMLProcessorRental();
        // DateTime ticks make each file name distinct, so several documents for one booking do not
        // overwrite each other.
        string filename = "RENTALORDER_DOCUMENT_" + DateTime.Now.Ticks.ToString() + ".pdf";
        if (processorType == 2)
        {
            HTMLProcessorUtility = new WKHTMLProcessorRental();
        }
        var pathname = path + "\\" + filename;
        HTMLProcessorUtility.SaveHTMLToPDF(htmlcontent, pathname, wkhtmltopdfpath, orientation);
        return true;
    }
    catch (Exception ex)
    {
        LogManager.LogConsoleErrorWithData(new Calritro.APP.Utility.Models.LogDetail
        {
            Exception = ex,
            Message = "GeneratePdf"
        },null);
        return false;
    }
}

public bool TempGenerate(int rentalbookingid, string savepath)
{
    try
    {
    }
    catch (Exception err)
    {
        LogManager.LogConsoleErrorWithData(new Calritro.APP.Utility.Models.LogDetail
        {
            Exception = err,
            Message = "GenerateAgreementDocument"
        }, null);
        return false;
    }
    return false;
}


/// <summary>
/// Returns the text strictly between the first start and end match, without the markers, or "" when
/// there is no match. start and end are regex patterns, which is why callers escape the parentheses
/// in comment markers.
/// </summary>
private string MatchContent(string input, string start, string end)
{
    // The character class includes \w and \W, so it matches any character including line breaks.
    // The lazy +? stops at the nearest end marker and needs at least one character, so an empty
    // section yields no match.
    Regex r = new Regex(@"(?<=" + start + @")[0-9a-zA-Z\w\W\s\d\D, \n\r\t]+?(?=" + end + ")");
    Match match = r.Match(input);
    string res = match.Groups[0].ToString();
    return res.ToString();
}

/// <summary>
/// Same match as MatchContent but the returned text includes both markers. Callers use this form
/// for text that will be replaced as a whole.
/// </summary>
private string MatchWithTag(string input, string start, string end)
{
    Regex r = new Regex(start + @"[0-9a-zA-Z\w\W\s\d\D, \n\r\t]+?" + end);
    Match match = r.Match(input);
    string res = match.Groups[0].ToString();
    return res.ToString();
}

/// <summary>
/// Returns every non-overlapping marker-to-marker match in document order, markers included. The
/// list is empty when nothing matches.
/// </summary>
private List<string> MatchWithTagAll(string input, string start, string end)
{
    List<string> Structure = new List<string>();
    Regex r = new Regex(start + @"[0-9a-zA-Z\w\W\s\d\D, \n\r\t]+?" + end);
    MatchCollection matchs = r.Matches(input);
    foreach (var item in matchs)
    {
        Structure.Add(item.ToString());
    }
    return Structure;
}

}
}
