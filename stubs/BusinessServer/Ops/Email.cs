// Part of the stand-in business server (see Server.cs): the operations the email manager calls (010 Program,
// 011 EmailGenerator/AttachmentGenerator/BasicData, 009 RentalAttachmentGenerator/CompanyDetailAccess), answered
// from the store. Pending emails are pending while ProccessingStatusID is 1; the status calls change it.
using System;
using System.Collections.Generic;
using System.Data;
using System.Globalization;
using System.IO;
using System.IO.Compression;
using System.Linq;
using System.Runtime.Serialization.Formatters.Binary;

namespace BusinessServer.Ops
{
    static class Email
    {
        const int Pending = 1;

        // Base data (010 Program.LoadBasicData, 011 BasicData and AttachmentGenerator, 009 CompanyDetailAccess)

        [Op("wsMain/GetBaseDataForEmail")]
        static object GetBaseDataForEmail(Call c)
        {
            return c.Store.Copy("tblCompany", "tblSite");
        }

        [Op("wsMain/ChannelList")]
        static object ChannelList(Call c)
        {
            return c.Store.Copy("tblChannel");
        }

        [Op("wsMain/CustomizableReportSiteChannelList")]
        static object CustomizableReportSiteChannelList(Call c)
        {
            int site = c.Int("iSiteID");
            return c.Store.CopyWhere("tblCustomizableReportSiteChannel", site == 0 ? null : "SiteID = " + site);
        }

        [Op("IUtilityService/SystemSettingSearch")]
        static object SystemSettingSearch(Call c)
        {
            var ids = (int[])c.Arg("pSearchParams.SystemSettingID") ?? new int[0];
            return Call.Ok(c.Store.Rows("SystemSetting").Where(r => ids.Length == 0 || ids.Contains(Convert.ToInt32(r["ObjectID"]))));
        }

        // The pending email queue and its templates (ExternalUtilityService)

        [Op("IExternalUtilityService/EmailPendingList")]
        static object EmailPendingList(Call c)
        {
            return Call.Ok(c.Store.Rows("PendingEmail", "EmailCategoryID = " + c.Int("EmailType") + " AND ProccessingStatusID = " + Pending));
        }

        [Op("IExternalUtilityService/EmailTemplateList")]
        static object EmailTemplateList(Call c)
        {
            return Call.Ok(c.Store.Rows("EmailTemplate"));
        }

        [Op("IExternalUtilityService/EmailTemplateListByEmailType")]
        static object EmailTemplateListByEmailType(Call c)
        {
            return Call.Ok(c.Store.Rows("EmailTemplate", "EmailCategoryID = " + c.Int("EmailType")));
        }

        [Op("IExternalUtilityService/GetEmailDynamicData")]
        static object GetEmailDynamicData(Call c)
        {
            return Call.Ok(c.Store.Rows("EmailDynamicData", "OwnerID = " + c.Int("pSearchParams.OwnerID") + " AND EmailTypeID = " + c.Int("pSearchParams.EmailTypeID"))
                .Select(r => (string)r["Data"]).ToArray());
        }

        [Op("IExternalUtilityService/UpdatePendingEmailStatus")]
        static object UpdatePendingEmailStatus(Call c)
        {
            foreach (var r in c.Store.Rows("PendingEmail", "ObjectID = " + c.Int("pSearchParams.PendingEmailQueueID")))
                r["ProccessingStatusID"] = c.Int("pSearchParams.ProccessingStatusID");
            return null;
        }

        // Campaigns (ExternalUtilityService, MarketingService)

        [Op("IExternalUtilityService/CampaignEmailTemplateList")]
        static object CampaignEmailTemplateList(Call c)
        {
            return Call.Ok(c.Store.Rows("CampaignEmailTemplate", "CampaignID = " + c.Int("CampaignEmailID")));
        }

        /// <summary>The next batch of the campaign's prospects that have no mail yet, and how many such prospects there are.</summary>
        [Op("IExternalUtilityService/LoadProspectByCampaign")]
        static object LoadProspectByCampaign(Call c)
        {
            var pending = c.Store.Rows("CampaignProspect", "CampaignID = " + c.Int("pSearchParam.CampaignID") + " AND CampaignEmailStatus = 0");
            int batch = c.Int("pSearchParam.BatchSize");
            return Call.Ok(new { Prospects = pending.Take(batch > 0 ? batch : pending.Length), PendingProspectCount = pending.Length });
        }

        [Op("IMarketingService/AddMarketingEmailtoCommunicationHistory")]
        static object AddMarketingEmailtoCommunicationHistory(Call c)
        {
            var history = c.Store.Table("CustomerCommunicationHistory");
            var row = history.NewRow();
            foreach (DataColumn col in history.Columns)
                row[col] = Shape.To(col.DataType, c.Arg("SaveParam." + col.ColumnName)) ?? DBNull.Value;
            history.Rows.Add(row);
            foreach (var p in c.Store.Rows("CampaignProspect", "CampaignProspectListID = " + c.Int("SaveParam.CampaignProspectListID")))
                p["CampaignEmailStatus"] = c.Int("SaveParam.CampaignEmailStatus");
            return Call.Ok(true);
        }

        /// <summary>The campaign's queue entry takes the status once none of its prospects waits for a mail.</summary>
        [Op("IMarketingService/CompleteQueueMarketingCampaign")]
        static object CompleteQueueMarketingCampaign(Call c)
        {
            int campaign = c.Int("pSaveParam.CampaignId");
            if (c.Store.Rows("CampaignProspect", "CampaignID = " + campaign + " AND CampaignEmailStatus = 0").Length == 0)
            {
                foreach (var r in c.Store.Rows("PendingEmail", "ObjectID = " + c.Int("pSaveParam.PendingEmailQueueId")))
                    r["ProccessingStatusID"] = c.Int("pSaveParam.ProcessingStatusId");
                foreach (var r in c.Store.Rows("Campaign", "CampaignID = " + campaign))
                    r["bCompleted"] = true;
            }
            return null;
        }

        [Op("IExternalUtilityService/UpdateEmailStatusForAmazon")]
        static object UpdateEmailStatusForAmazon(Call c)
        {
            foreach (var r in c.Store.Rows("Campaign", "CampaignID = " + c.Int("pSaveParam.OwnerId")))
                r["AmazonActionTypeID"] = c.Int("pSaveParam.ActionTypeId");
            return null;
        }

        // Rental documents (RentalService, ExternalUtilityService)

        /// <summary>The templates and tag mapping of a rental document type; type 0 gives the mapping of every type.</summary>
        [Op("IRentalService/GetRentalDocumentPrintConfigurationDetails")]
        static object GetRentalDocumentPrintConfigurationDetails(Call c)
        {
            int type = c.Int("searchParam.CustomizableReportTypeId");
            string filter = type == 0 ? null : "CustomizableReportTypeId = " + type;
            return Call.Ok(new
            {
                MappingDetails = c.Store.Rows("RentalDocumentMapping", filter),
                TemplateContent = c.Store.Rows("RentalDocumentTemplate", filter)
            });
        }

        /// <summary>A booking's print data as the rental service sends it: a GZip'd BinaryFormatter List&lt;string[,]&gt;, table 0 the header fields, later tables the section rows.</summary>
        [Op("IRentalService/GetRentalDocumentPrintDetails")]
        static object GetRentalDocumentPrintDetails(Call c)
        {
            var rows = c.Store.Rows("RentalPrintData", "RentalBookingId = " + c.Int("searchParam.RentalBookingId"));
            if (rows.Length == 0) return Call.Ok(new object[0]);
            var tables = new List<string[,]>();
            foreach (var table in rows.GroupBy(r => Convert.ToInt32(r["TabelIndex"])).OrderBy(g => g.Key))
            {
                var cells = table.Select(r => ((string)r["Cells"]).Split('|')).ToArray();
                var data = new string[cells.Length, cells.Max(x => x.Length)];
                for (int i = 0; i < cells.Length; i++)
                    for (int j = 0; j < cells[i].Length; j++) data[i, j] = cells[i][j];
                tables.Add(data);
            }
            var bytes = new MemoryStream();
            using (var zip = new GZipStream(bytes, CompressionMode.Compress))
                new BinaryFormatter().Serialize(zip, tables);
            return Call.Ok(new { DocumentData = bytes.ToArray() });
        }

        [Op("IRentalService/GetRentalOrderPrintAddtionalDocuments")]
        static object GetRentalOrderPrintAddtionalDocuments(Call c)
        {
            var ids = c.Str("searchParam.RentalDetailIDs").Split(',').Where(s => s.Trim() != "").Select(s => s.Trim());
            return Call.Ok(new { Documents = c.Store.Rows("RentalAdditionalDocument").Where(r => ids.Contains(Convert.ToString(r["RentalDetailID"]))) });
        }

        [Op("IExternalUtilityService/GetRentalSimSwapDetails")]
        [Op("IExternalUtilityService/GetRentalDIDDetails")]
        static object GetRentalEmailDetails(Call c)
        {
            return Call.Ok(c.Store.Rows("RentalEmailDetails", "RentalBookingDetailId = " + c.Int("rentalEmailDetailsParams.RentalBookingDetailId")));
        }

        // Attachments of the general mails (wsMain)

        [Op("wsMain/InvoicePrinting")]
        static object InvoicePrinting(Call c)
        {
            var ds = c.Store.CopyWhere("tblInvoice", "InvoiceID = " + c.Int("iInvoiceID"));
            var header = c.Store.Table("tblCompanyLogo").Copy();
            // Beside the logo, the invoice's site, template (none: the invoice report) and reference.
            if (ds.Tables[0].Rows.Count > 0)
            {
                DataRow invoice = ds.Tables[0].Rows[0];
                header.Columns.Add("InvoiceSiteID", typeof(int)).DefaultValue = invoice["SiteID"];
                header.Columns.Add("CustomizableReportTemplateID", typeof(int)).DefaultValue = 0;
                header.Columns.Add("InvoiceReference").DefaultValue = invoice["InvoiceNumber"];
                foreach (DataRow row in header.Rows)
                    foreach (var col in new[] { "InvoiceSiteID", "CustomizableReportTemplateID", "InvoiceReference" })
                        row[col] = header.Columns[col].DefaultValue;
            }
            ds.Tables.Add(header);
            return ds;
        }

        [Op("wsMain/InvoicePayments")]
        static object InvoicePayments(Call c)
        {
            return c.Store.CopyWhere("tblInvoicePayments", "InvoiceID = " + c.Int("iInvoiceID"));
        }

        [Op("wsMain/CustomizableReportTemplateByCustomizableReportTemplateIDList")]
        static object CustomizableReportTemplateByCustomizableReportTemplateIDList(Call c)
        {
            return c.Store.CopyWhere("tblCustomizableReportTemplate", "CustomizableReportTemplateID = " + c.Int("intCustomizableReportTemplateID"));
        }

        [Op("wsMain/LoadWelcomeLetterSaleDetails")]
        static object LoadWelcomeLetterSaleDetails(Call c)
        {
            var sale = "SaleOrderID = " + c.Int("SaleOrderID");
            var ds = c.Store.CopyWhere("tblWelcomeLetterConnectionDetails", sale);
            ds.Merge(c.Store.CopyWhere("tblWelcomeLetterCustomerDetails", sale));
            ds.Merge(c.Store.Copy("tblWelcomeLetterTemplateDetails"));
            return ds;
        }

        [Op("wsMain/DespatchList")]
        static object DespatchList(Call c)
        {
            return c.Store.CopyWhere("tblDespatchedTrackableNumbers", "DespatchID = " + c.Int("DespatchID"));
        }

        [Op("wsMain/CustomerList")]
        static object CustomerList(Call c)
        {
            return c.Store.CopyWhere("tblCustomer", "CustomerID = " + c.Int("iID"));
        }

        /// <summary>The customer's account entries dated FromDate to ToDate; only those still outstanding when bOnlyUnallocated.</summary>
        [Op("wsMain/CustomerAccountDetailSelectForFoerignCustomers")]
        static object CustomerAccountDetailSelectForFoerignCustomers(Call c)
        {
            Func<string, string> date = name => "#" + ((DateTime)c.Arg(name)).ToString("MM/dd/yyyy", CultureInfo.InvariantCulture) + "#";
            return c.Store.CopyWhere("tblCustomerAccountDetail", "CustomerID = " + c.Int("CustomerID") + " AND TransactionDate >= " + date("FromDate")
                + " AND TransactionDate <= " + date("ToDate") + ((bool)c.Arg("bOnlyUnallocated") ? " AND OutstandingAmount <> 0" : ""));
        }

        /// <summary>A self-bill's lines for its CSV: each led by the bill's reference and its dealer's name.</summary>
        [Op("wsMain/SelfBillExport")]
        static object SelfBillExport(Call c)
        {
            return SelfBillLines(c, 0);
        }

        /// <summary>A self-bill's commission lines (of the dealer DealerID, 0 any) and, as table SelfBilledInvoice, its totals.</summary>
        [Op("wsMain/SelfBillCommissionStatmentDetailsRePrint")]
        static object SelfBillCommissionStatmentDetailsRePrint(Call c)
        {
            var ds = SelfBillLines(c, c.Int("DealerID"));
            if (ds.Tables.Count == 0 || ds.Tables[0].Rows.Count == 0) return ds;
            DataTable lines = ds.Tables[0], invoice = ds.Tables.Add("SelfBilledInvoice");
            invoice.Columns.Add("SelfBillReference");
            invoice.Columns.Add("Dealer");
            foreach (var col in new[] { "NetAmount", "VatAmount", "GrossAmount" }) invoice.Columns.Add(col, typeof(decimal));
            decimal net = Convert.ToDecimal(lines.Compute("Sum(Commission)", "")), vat = Convert.ToDecimal(lines.Compute("Sum(VatAmount)", ""));
            invoice.Rows.Add(lines.Rows[0]["SelfBillReference"], lines.Rows[0]["Dealer"], net, vat, net + vat);
            return ds;
        }

        static DataSet SelfBillLines(Call c, int dealer)
        {
            int id = c.Int("SelfBillID");
            var bill = c.Store.Rows("tblSelfBill", "SelfBillID = " + id + (dealer > 0 ? " AND DealerID = " + dealer : "")).FirstOrDefault();
            if (bill == null) return new DataSet("NewDataSet");
            var ds = c.Store.CopyWhere("tblSelfBillDetail", "SelfBillID = " + id);
            var lines = ds.Tables[0];
            lines.Columns.Add("SelfBillReference").SetOrdinal(0);
            lines.Columns.Add("Dealer").SetOrdinal(1);
            var name = c.Store.Rows("tblCustomer", "CustomerID = " + bill["DealerID"]).Select(r => r["OrganisationName"]).FirstOrDefault();
            foreach (DataRow r in lines.Rows)
            {
                r["SelfBillReference"] = bill["SelfBillReference"];
                r["Dealer"] = name;
            }
            lines.Columns.Remove("SelfBillID");
            return ds;
        }
    }
}
