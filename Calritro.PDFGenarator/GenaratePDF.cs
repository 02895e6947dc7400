/*
 * Builds welcome-letter PDFs from HTML templates. Sale-order data arrives as a DataSet, as
 * gzip-compressed serialized bytes, or from a database connection string, and a populate step
 * turns its customer, connection and template tables into the shared oSaleOrder field. Each
 * generate method then walks oSaleOrder.ConnectionDetails, fills each template page through
 * GetMergedContent using the entry's list position, joins pages with page-break divs and hands the
 * HTML to an HTMLProcessor that writes a PDF. The populate step must run first, since
 * GetMergedContent reads oSaleOrder. On request the per-entry PDFs are combined with PdfSharp and
 * the originals deleted.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using System.Text;
using System.Data;
using System.IO;
using System.Configuration;
using System.Runtime.Serialization.Formatters.Binary;
using System.IO.Compression;
using System.Windows.Forms;

namespace Calritro.PDFGenarator
{
    /// <summary>
    /// Holds one sale order at a time in oSaleOrder. Every public generate call repopulates that
    /// field, so concurrent calls on one instance would share and overwrite the same state.
    /// </summary>
    public class GenaratePDF
    {
        /// <summary>
        /// State shared by the populate methods and GetMergedContent. ConnectionDetails is replaced
        /// on every populate call. Customer is created on first use and afterwards only has its
        /// fields overwritten, so values from an earlier call remain until a later row replaces
        /// them.
        /// </summary>
        cSaleOrder oSaleOrder = new cSaleOrder();

        public GenaratePDF()
        {
        }

        /// <summary>
        /// Builds one PDF per connection entry from an already loaded DataSet and returns their
        /// paths in entry order. When MeargeAllFiles is true it instead returns a one-item list
        /// holding the combined file, after the per-entry files have been removed.
        /// </summary>
        public List<string> Generate(string ExportPath, bool MeargeAllFiles, string OwnerID, DataSet ds)
        {
            // Must come first: it rebuilds oSaleOrder.ConnectionDetails, which the loop below
            // walks and GetMergedContent reads.
            PopulateSaleOrderDetails(ds, OwnerID);
            cTemplateHeader ChosenHeader = new cTemplateHeader();
            List<string> ls = new List<string>();
            foreach (cConnectionDetails oConnectionDetails in oSaleOrder.ConnectionDetails)
            {
                // In this method the header only supplies the output file name below.
                ChosenHeader = oConnectionDetails.WelcomeLetterTemplate.TemplateHeader;
                string strExportPath = ExportPath;
                string strContent = string.Empty;
                int DocID = 0;
                // Position of this entry in ConnectionDetails. GetMergedContent uses it to pick
                // the tariff, phone and handset values for this letter, e.g. the third entry in
                // the list gives 2.
                DocID = oSaleOrder.ConnectionDetails.IndexOf(oConnectionDetails);
                try
                {
                    int i;
                    // Visits the template pages in the order they were added, which is the order
                    // Select returned the rows. PageNumber is stored but is not used for sorting
                    // here.
                    for (i = 0; i <= oConnectionDetails.WelcomeLetterTemplate.TemplateDetails.Count - 1; i++)
                    {
                        string strvalue = oConnectionDetails.WelcomeLetterTemplate.TemplateDetails[i].TemplateContent;
                        // Turns root-relative src attributes into absolute addresses on the local
                        // host. Only double-quoted src values that start with a slash are
                        // affected.
                        strvalue = strvalue.Replace("src=\"/", "src=\"http://localhost/");
                        // Each filled page is followed by a div that forces a page break, so every
                        // template page begins a new PDF page.
                        strContent = strContent + GetMergedContent(strvalue, DocID) + "<div style='page-break-after: always'><span style='display:none'>&nbsp;</span></div>";
                    }
                    // Trims the one separator left after the last page, so pages A, B and C become
                    // A sep B sep C. The Count check matters: with no pages the string is empty,
                    // LastIndexOf returns -1, and Remove(-1) would throw.
                    if (oConnectionDetails.WelcomeLetterTemplate.TemplateDetails.Count > 0)
                    {
                        strContent = strContent.Remove(strContent.LastIndexOf("<div style='page-break-after: always'><span style='display:none'>&nbsp;</span></div>"));
                    }
                    string strphoneNumber = "";
                    // A phone number adds an underscore suffix. For example, template name Welcome
                    // with phone 123 gives Welcome_123.pdf under ExportPath, while an entry
                    // without a phone gives Welcome.pdf.
                    if (!string.IsNullOrEmpty(oConnectionDetails.PhoneNumber)) strphoneNumber = "_" + oConnectionDetails.PhoneNumber;
                    strExportPath = strExportPath + "\\" + ChosenHeader.Name.ToString() + strphoneNumber + ".pdf";

                    HTMLProcessor HTMLProcessorObj = new TheArtOfDevHTMLProcessor();

                    // Tool location is taken from the running Windows Forms application's startup
                    // folder, so this overload depends on where that process runs from.
                    string _ToolPath = System.Windows.Forms.Application.StartupPath + "\\ThirdParty\\wkhtmltopdf\\";

                    HTMLProcessorObj = new WKHTMLProcessor();

                    if (ConfigurationManager.AppSettings["HTMLProcessorType"] != null)
                    {
                        int ProcessorType = 0;
                        int.TryParse(ConfigurationManager.AppSettings["HTMLProcessorType"].ToString(), out ProcessorType);
                        if (ProcessorType == 2)
                        {
                            HTMLProcessorObj = new WKHTMLProcessor();
                        }
                    }

                    // Renders the joined HTML to the file path built above, using the tool folder
                    // resolved earlier.
                    HTMLProcessorObj.SaveHTMLToPDF(strContent, strExportPath, _ToolPath);

                    // Paths are collected in entry order, which also becomes the page order of the
                    // merged file.
                    ls.Add(strExportPath);

                }
                catch (Exception)
                {
                    throw;
                }
            }

            // Merging is given the export folder itself, and the combined file is written there
            // under a new GUID name.
            if (MeargeAllFiles == true)
            {
                return MergeGenaratedPDF(ls, ExportPath);
            }
            else
                return ls;
        }

        /// <summary>
        /// Fills oSaleOrder from three named tables. Customer rows set the shared Customer and,
        /// when they carry no connection, add a letter entry that has only a template. Each
        /// connection row adds an entry with tariff fields and its own template. Customer-table
        /// entries are therefore added before connection-table entries, which fixes the DocID each
        /// one gets. A null DataSet or missing tables leave the list empty, and Generate then
        /// produces nothing.
        /// </summary>
        private void PopulateSaleOrderDetails(DataSet dsSaleOrderDetails, string OwnerID)
        {
            oSaleOrder.ConnectionDetails = new List<cConnectionDetails>();
            if (dsSaleOrderDetails != null)
            {
                if (dsSaleOrderDetails.Tables.Contains("tblWelcomeLetterCustomerDetails"))
                {
                    foreach (DataRow dr in dsSaleOrderDetails.Tables["tblWelcomeLetterCustomerDetails"].Rows)
                    {
                        if (oSaleOrder.Customer == null)
                        {
                            oSaleOrder.Customer = new cCustomer();
                        }
                        // Every customer row writes into the same Customer object, so with several
                        // rows the last row's values are the ones merged into all letters.
                        oSaleOrder.Customer.CustomerName = dr["CustomerName"].ToString();
                        oSaleOrder.Customer.AddressLine_1 = dr["AddressLine1"].ToString();
                        oSaleOrder.Customer.AddressLine_2 = dr["AddressLine2"].ToString();
                        oSaleOrder.Customer.AddressLine_3 = dr["AddressLine3"].ToString();
                        oSaleOrder.Customer.City = dr["City"].ToString();
                        oSaleOrder.Customer.PostCode = dr["PostCode"].ToString();
                        oSaleOrder.Customer.MobileNumber = dr["MobileNumber"].ToString();
                        oSaleOrder.Customer.SaleOrderReference = dr["SaleOrderRef"].ToString();
                        oSaleOrder.Customer.Phrase = dr["Phrase"].ToString();

                        // An empty or zero ConnectionID marks a customer-level letter. Its entry
                        // gets a template but no tariff, phone or handset values, and so no phone
                        // suffix in its file name.
                        if (dr["ConnectionID"].ToString() == "" || dr["ConnectionID"].ToString() == "0")
                        {
                            string CustomizableReportTemplateID = dr["CustomizableReportTemplateID"].ToString();
                            cTemplate oTemplate = new cTemplate();
                            oTemplate.TemplateHeader = new cTemplateHeader();
                            DataRow[] Templaterow;
                            // An empty template ID leaves the template with no pages. The entry is
                            // still added and later yields empty HTML.
                            if (!string.IsNullOrEmpty(CustomizableReportTemplateID))
                            {
                                // The filter places the ID text directly after the equals sign,
                                // e.g. ID 7 gives CustomizableReportTemplateID =7. Each matching
                                // row is one page of that template.
                                Templaterow = dsSaleOrderDetails.Tables["tblWelcomeLetterTemplateDetails"].Select("CustomizableReportTemplateID =" + CustomizableReportTemplateID);
                                for (int i = 0; i < Templaterow.Length; i++)
                                {
                                    DataRow dr1 = Templaterow[i];
                                    // Header fields are rewritten by each matching row, so the
                                    // last row's bDefault and Name are kept. bool.Parse accepts
                                    // only true or false text, and int.Parse below needs an
                                    // integer; any other value makes the whole populate call
                                    // throw.
                                    oTemplate.TemplateHeader.bDefault = bool.Parse(dr1["bDefault"].ToString());
                                    oTemplate.TemplateHeader.Name = dr1["Name"].ToString();
                                    oTemplate.TemplateDetails.Add(new cTemplateDetails
                                    {
                                        PageNumber = int.Parse(dr1["PageNumber"].ToString()),
                                        TemplateContent = dr1["TemplateContent"].ToString()
                                    });
                                }
                            }
                            // Template-only entry: tariff, phone and handset are not set here, so
                            // their tokens receive whatever values cConnectionDetails starts with.
                            oSaleOrder.ConnectionDetails.Add(new cConnectionDetails
                            {
                                WelcomeLetterTemplate = oTemplate
                            });
                        }
                    }
                }

                // Each connection row adds exactly one entry, whether or not a template is found.
                // The template table's presence is checked before it is queried.
                if (dsSaleOrderDetails.Tables.Contains("tblWelcomeLetterConnectionDetails"))
                {
                    foreach (DataRow drConnectionDetails in dsSaleOrderDetails.Tables["tblWelcomeLetterConnectionDetails"].Rows)
                    {
                        // A new template is created for each row, so entries never share a
                        // template object, even when they use the same template ID.
                        cTemplate oTemplate = new cTemplate();
                        oTemplate.TemplateHeader = new cTemplateHeader();
                        if (dsSaleOrderDetails.Tables.Contains("tblWelcomeLetterTemplateDetails"))
                        {
                            string CustomizableReportTemplateID = drConnectionDetails["CustomizableReportTemplateID"].ToString();
                            if (!string.IsNullOrEmpty(CustomizableReportTemplateID))
                            {
                                DataRow[] Templaterow = dsSaleOrderDetails.Tables["tblWelcomeLetterTemplateDetails"].Select("CustomizableReportTemplateID =" + CustomizableReportTemplateID);
                                for (int i = 0; i < Templaterow.Length; i++)
                                {
                                    DataRow dr1 = Templaterow[i];
                                    oTemplate.TemplateHeader.bDefault = bool.Parse(dr1["bDefault"].ToString());
                                    oTemplate.TemplateHeader.Name = dr1["Name"].ToString();
                                    oTemplate.TemplateDetails.Add(new cTemplateDetails
                                    {
                                        PageNumber = int.Parse(dr1["PageNumber"].ToString()),
                                        TemplateContent = dr1["TemplateContent"].ToString()
                                    });
                                }
                            }
                        }
                        // Every value is kept as the column's ToString text, so numbers and dates
                        // reach the letter in whatever form those values print.
                        oSaleOrder.ConnectionDetails.Add(new cConnectionDetails
                        {
                            TariffName = drConnectionDetails["Name"].ToString(),
                            MonthlyCost = drConnectionDetails["MonthlyCharge"].ToString(),
                            NumberOfMinutes = drConnectionDetails["NoOfMinutes"].ToString(),
                            NumberOFTexts = drConnectionDetails["NoOfTexts"].ToString(),
                            NumberOfData = drConnectionDetails["MobileDataAmount"].ToString(),
                            ContractDuration = drConnectionDetails["ConnectionDuration"].ToString(),
                            RolloverMonths = drConnectionDetails["RollOverMonths"].ToString(),
                            ContractStartDate = drConnectionDetails["ActivatedDate"].ToString(),
                            HandSet = drConnectionDetails["HandSet"].ToString(),
                            WelcomeLetterTemplate = oTemplate,
                            PhoneNumber = drConnectionDetails["PhoneNumber"].ToString()
                        });
                    }
                }
            }
        }


        /// <summary>
        /// Web variant. Data comes as gzip-compressed serialized DataSet bytes, each entry becomes
        /// its own PDF, and no merge is offered. Each PDF is written to toolPathIn joined to
        /// strExportPath, but the list receives strExportPath alone, so the returned paths are
        /// relative to toolPathIn.
        /// </summary>
        public List<string> GeneratePdfWeb(string ExportPath, string toolPathIn, int salesOrderID, byte[] data)
        {
            // Replaces ConnectionDetails from the bytes before the loop reads them; as in
            // Generate, each entry's list position becomes its DocID.
            PopulateSaleOrderDetailsByID(data);
            cTemplateHeader ChosenHeader = new cTemplateHeader();
            List<string> ls = new List<string>();
            foreach (cConnectionDetails oConnectionDetails in oSaleOrder.ConnectionDetails)
            {
                ChosenHeader = oConnectionDetails.WelcomeLetterTemplate.TemplateHeader;
                string strExportPath = ExportPath;
                string strContent = string.Empty;
                int DocID = 0;
                DocID = oSaleOrder.ConnectionDetails.IndexOf(oConnectionDetails);
                try
                {
                    int i;
                    for (i = 0; i <= oConnectionDetails.WelcomeLetterTemplate.TemplateDetails.Count - 1; i++)
                    {
                        string strvalue1 = oConnectionDetails.WelcomeLetterTemplate.TemplateDetails[i].TemplateContent;
                        strvalue1 = strvalue1.Replace("src=\"/", "src=\"http://localhost/");
                        strContent = strContent + GetMergedContent(strvalue1, DocID) + "<div style='page-break-after: always'><span style='display:none'>&nbsp;</span></div>";
                    }
                    if (oConnectionDetails.WelcomeLetterTemplate.TemplateDetails.Count > 0)
                    {
                        strContent = strContent.Remove(strContent.LastIndexOf("<div style='page-break-after: always'><span style='display:none'>&nbsp;</span></div>"));
                    }
                    // The file name is salesOrderID followed directly by a GUID with no separator,
                    // e.g. 42 then the GUID text, then .pdf.
                    strExportPath = strExportPath + "\\" + salesOrderID + Guid.NewGuid().ToString() + ".pdf";

                    HTMLProcessor HTMLProcessorObj = new TheArtOfDevHTMLProcessor();

                    // toolPathIn serves both as the base of the tool folder and as the prefix of
                    // the output path used below.
                    string _ToolPath = toolPathIn + "\\ThirdParty\\wkhtmltopdf\\";

                    HTMLProcessorObj = new WKHTMLProcessor();

                    if (ConfigurationManager.AppSettings["HTMLProcessorType"] != null)
                    {
                        int ProcessorType = 0;
                        int.TryParse(ConfigurationManager.AppSettings["HTMLProcessorType"].ToString(), out ProcessorType);
                        if (ProcessorType == 2)
                        {
                            HTMLProcessorObj = new WKHTMLProcessor();
                        }
                    }

                    // Writes to toolPathIn followed by strExportPath. For example, toolPathIn
                    // C:\site and ExportPath \pdf give C:\site\pdf\42<guid>.pdf, so ExportPath
                    // needs a leading separator to form a valid path.
                    HTMLProcessorObj.SaveHTMLToPDF(strContent, toolPathIn + strExportPath, _ToolPath);
                    ls.Add(strExportPath);
                }
                catch (Exception)
                {
                    throw;
                }
            }
            return ls;
        }



        /// <summary>
        /// Unpacks the bytes in two steps, gzip decompression and then binary deserialization
        /// limited by DataSetBinder. It then names the tables by position and fills oSaleOrder with
        /// the same rules as the DataSet overload. The payload must hold at least three tables, in
        /// the order connections, customers, templates; with fewer, the renaming throws.
        /// </summary>
        private void PopulateSaleOrderDetailsByID(byte[] data)
        {
            oSaleOrder.ConnectionDetails = new List<cConnectionDetails>();
            DataSet dsSaleOrderDetails = new DataSet();
            byte[] bufferData;
            // Disposing the GZipStream also closes the MemoryStream that wraps data.
            using (GZipStream zipStream = new GZipStream(new MemoryStream(data), CompressionMode.Decompress))
            {
                const int size = 4096;
                byte[] buffer = new byte[size];
                using (MemoryStream memory = new MemoryStream())
                {
                    int count = 0;
                    // Reads in 4096-byte chunks until Read returns 0, since a single Read can
                    // return fewer bytes than the full output. For example, 10000 decompressed
                    // bytes arrive as 4096, 4096 and 1808.
                    do
                    {
                        count = zipStream.Read(buffer, 0, size);
                        if (count > 0)
                        {
                            memory.Write(buffer, 0, count);
                        }
                    }
                    while (count > 0);
                    // ToArray copies the collected bytes out before the MemoryStream is disposed.
                    bufferData = memory.ToArray();
                }
            }
            using (MemoryStream rawDataStream = new MemoryStream(bufferData))
            {
                BinaryFormatter bf = new BinaryFormatter();
                // The binder has to be assigned before Deserialize so that it governs every type
                // the payload asks for.
                bf.Binder = new DataSetBinder();
                // Because the binder also admits Version, a payload whose root is not a DataSet
                // fails at this cast with InvalidCastException.
                dsSaleOrderDetails = (DataSet)bf.Deserialize(rawDataStream);
                rawDataStream.Close();
            }
            
            if (dsSaleOrderDetails != null)
            {
                // Positional renaming: table 1 becomes the customer table, table 0 the connection
                // table and table 2 the template table. Once these lines run, the Contains checks
                // below always succeed.
                dsSaleOrderDetails.Tables[1].TableName = "tblWelcomeLetterCustomerDetails";
                dsSaleOrderDetails.Tables[0].TableName = "tblWelcomeLetterConnectionDetails";
                dsSaleOrderDetails.Tables[2].TableName = "tblWelcomeLetterTemplateDetails";
                if (dsSaleOrderDetails.Tables.Contains("tblWelcomeLetterCustomerDetails"))
                {
                    foreach (DataRow dr in dsSaleOrderDetails.Tables["tblWelcomeLetterCustomerDetails"].Rows)
                    {
                        if (oSaleOrder.Customer == null)
                        {
                            oSaleOrder.Customer = new cCustomer();
                        }
                        oSaleOrder.Customer.CustomerName = dr["CustomerName"].ToString();
                        oSaleOrder.Customer.AddressLine_1 = dr["AddressLine1"].ToString();
                        oSaleOrder.Customer.AddressLine_2 = dr["AddressLine2"].ToString();
                        oSaleOrder.Customer.AddressLine_3 = dr["AddressLine3"].ToString();
                        oSaleOrder.Customer.City = dr["City"].ToString();
                        oSaleOrder.Customer.PostCode = dr["PostCode"].ToString();
                        oSaleOrder.Customer.MobileNumber = dr["MobileNumber"].ToString();
                        oSaleOrder.Customer.SaleOrderReference = dr["SaleOrderRef"].ToString();
                        oSaleOrder.Customer.Phrase = dr["Phrase"].ToString();

                        // Same customer-level letter rule as the DataSet overload: an empty or
                        // zero ConnectionID yields a template-only entry.
                        if (dr["ConnectionID"].ToString() == "" || dr["ConnectionID"].ToString() == "0")
                        {
                            string CustomizableReportTemplateID = dr["CustomizableReportTemplateID"].ToString();
                            cTemplate oTemplate = new cTemplate();
                            oTemplate.TemplateHeader = new cTemplateHeader();
                            DataRow[] Templaterow;
                            if (!string.IsNullOrEmpty(CustomizableReportTemplateID))
                            {
                                Templaterow = dsSaleOrderDetails.Tables["tblWelcomeLetterTemplateDetails"].Select("CustomizableReportTemplateID =" + CustomizableReportTemplateID);
                                for (int i = 0; i < Templaterow.Length; i++)
                                {
                                    DataRow dr1 = Templaterow[i];
                                    oTemplate.TemplateHeader.bDefault = bool.Parse(dr1["bDefault"].ToString());
                                    oTemplate.TemplateHeader.Name = dr1["Name"].ToString();
                                    oTemplate.TemplateDetails.Add(new cTemplateDetails
                                    {
                                        PageNumber = int.Parse(dr1["PageNumber"].ToString()),
                                        TemplateContent = dr1["TemplateContent"].ToString()
                                    });
                                }
                            }
                            oSaleOrder.ConnectionDetails.Add(new cConnectionDetails
                            {
                                WelcomeLetterTemplate = oTemplate
                            });
                        }
                    }
                }

                if (dsSaleOrderDetails.Tables.Contains("tblWelcomeLetterConnectionDetails"))
                {
                    foreach (DataRow drConnectionDetails in dsSaleOrderDetails.Tables["tblWelcomeLetterConnectionDetails"].Rows)
                    {
                        cTemplate oTemplate = new cTemplate();
                        oTemplate.TemplateHeader = new cTemplateHeader();
                        if (dsSaleOrderDetails.Tables.Contains("tblWelcomeLetterTemplateDetails"))
                        {
                            string CustomizableReportTemplateID = drConnectionDetails["CustomizableReportTemplateID"].ToString();
                            if (!string.IsNullOrEmpty(CustomizableReportTemplateID))
                            {
                                // Uses the same filter as the other populate paths, so each
                                // matching template row becomes one page.
                                DataRow[] Templaterow = dsSaleOrderDetails.Tables["tblWelcomeLetterTemplateDetails"].Select("CustomizableReportTemplateID =" + CustomizableReportTemplateID);
                                for (int i = 0; i < Templaterow.Length; i++)
                                {
                                    DataRow dr1 = Templaterow[i];
                                    oTemplate.TemplateHeader.bDefault = bool.Parse(dr1["bDefault"].ToString());
                                    oTemplate.TemplateHeader.Name = dr1["Name"].ToString();
                                    oTemplate.TemplateDetails.Add(new cTemplateDetails
                                    {
                                        PageNumber = int.Parse(dr1["PageNumber"].ToString()),
                                        TemplateContent = dr1["TemplateContent"].ToString()
                                    });
                                }
                            }
                        }
                        oSaleOrder.ConnectionDetails.Add(new cConnectionDetails
                        {
                            TariffName = drConnectionDetails["Name"].ToString(),
                            MonthlyCost = drConnectionDetails["MonthlyCharge"].ToString(),
                            NumberOfMinutes = drConnectionDetails["NoOfMinutes"].ToString(),
                            NumberOFTexts = drConnectionDetails["NoOfTexts"].ToString(),
                            NumberOfData = drConnectionDetails["MobileDataAmount"].ToString(),
                            ContractDuration = drConnectionDetails["ConnectionDuration"].ToString(),
                            RolloverMonths = drConnectionDetails["RollOverMonths"].ToString(),
                            ContractStartDate = drConnectionDetails["ActivatedDate"].ToString(),
                            HandSet = drConnectionDetails["HandSet"].ToString(),
                            WelcomeLetterTemplate = oTemplate,
                            PhoneNumber = drConnectionDetails["PhoneNumber"].ToString()
                        });
                    }
                }
            }
        }

        /// <summary>
        /// Loads the order through cWelcomeLetter using OwnerID, then builds one PDF per entry
        /// named from OwnerID plus a new GUID, so repeated calls get distinct names. With
        /// MeargeAllFiles true, the per-entry files are combined and removed.
        /// </summary>
        public List<string> Generate(string ConnectionString, string ExportPath, bool MeargeAllFiles, string OwnerID, string _ToolPath)
        {
            // Selects the overload that queries the database, not the one that reads a DataSet.
            PopulateSaleOrderDetails(ConnectionString, OwnerID);
            cTemplateHeader ChosenHeader = new cTemplateHeader();
            List<string> ls = new List<string>();
            foreach (cConnectionDetails oConnectionDetails in oSaleOrder.ConnectionDetails)
            {
                ChosenHeader = oConnectionDetails.WelcomeLetterTemplate.TemplateHeader;
                string strExportPath = ExportPath;
                string strContent = string.Empty;
                int DocID = 0;
                DocID = oSaleOrder.ConnectionDetails.IndexOf(oConnectionDetails);
                try
                {
                    int i;
                    for (i = 0; i <= oConnectionDetails.WelcomeLetterTemplate.TemplateDetails.Count - 1; i++)
                    {
                        string strvalue = oConnectionDetails.WelcomeLetterTemplate.TemplateDetails[i].TemplateContent;
                        strvalue = strvalue.Replace("src=\"/", "src=\"http://localhost/");
                        strContent = strContent + GetMergedContent(strvalue, DocID) + "<div style='page-break-after: always'><span style='display:none'>&nbsp;</span></div>";
                    }
                    if (oConnectionDetails.WelcomeLetterTemplate.TemplateDetails.Count > 0)
                    {
                        strContent = strContent.Remove(strContent.LastIndexOf("<div style='page-break-after: always'><span style='display:none'>&nbsp;</span></div>"));
                    }
                    // For example, OwnerID 15 gives ExportPath\15<guid>.pdf, with no separator
                    // between the ID and the GUID.
                    strExportPath = strExportPath + "\\" + OwnerID + Guid.NewGuid().ToString() + ".pdf";

                    HTMLProcessor HTMLProcessorObj = new TheArtOfDevHTMLProcessor();

                    // The tool folder is resolved under the caller's _ToolPath. Unlike in
                    // GeneratePdfWeb, the output path here is used exactly as built.
                    string _ToolPath1 = _ToolPath + "\\ThirdParty\\wkhtmltopdf\\";

                    HTMLProcessorObj = new WKHTMLProcessor();

                    if (ConfigurationManager.AppSettings["HTMLProcessorType"] != null)
                    {
                        int ProcessorType = 0;
                        int.TryParse(ConfigurationManager.AppSettings["HTMLProcessorType"].ToString(), out ProcessorType);
                        if (ProcessorType == 2)
                        {
                            HTMLProcessorObj = new WKHTMLProcessor();
                        }
                    }

                    HTMLProcessorObj.SaveHTMLToPDF(strContent, strExportPath, _ToolPath1);

                    ls.Add(strExportPath);

                }
                catch (Exception)
                {
                    throw;
                }
            }

            if (MeargeAllFiles == true)
            {
                return MergeGenaratedPDF(ls, ExportPath);
            }
            else
                return ls;
        }

        /// <summary>
        /// Copies every page of each input file, in list order, into one new PdfSharp document and
        /// returns a one-item list with its path. Inputs are opened in Import mode, which PdfSharp
        /// requires before their pages can be added to another document. Sources are deleted only
        /// after the save succeeds, so a failed open or save propagates and leaves them on disk.
        /// </summary>
        private List<string> MergeGenaratedPDF(List<string> files, string ExportPath)
        {
            List<string> ls = new List<string>();
            try
            {
                PdfSharp.Pdf.PdfDocument outputDocument = new PdfSharp.Pdf.PdfDocument();
                foreach (string file in files)
                {
                    PdfSharp.Pdf.PdfDocument inputDocument = PdfSharp.Pdf.IO.PdfReader.Open(file, PdfSharp.Pdf.IO.PdfDocumentOpenMode.Import);
                    int count = inputDocument.PageCount;
                    for (int idx = 0; idx < count; idx++)
                    {
                        PdfSharp.Pdf.PdfPage page = inputDocument.Pages[idx];
                        // Pages are appended, so files 1, 2 and 3 with 2, 1 and 3 pages fill pages
                        // 1-2, 3 and 4-6 of the output.
                        outputDocument.AddPage(page);
                    }
                }
                // Saved beside the sources, e.g. ExportPath C:\out gives C:\out\<guid>.pdf.
                string CompletePdf = ExportPath + "\\" + Guid.NewGuid().ToString() + ".pdf";
                outputDocument.Save(CompletePdf);
                ls.Add(CompletePdf);

                // Cleanup failures are swallowed so that a file that cannot be deleted does not
                // discard the merged result. Any file left undeleted stays on disk.
                try
                {
                    foreach (string file in files)
                    {
                        if (System.IO.File.Exists(file))
                        {
                            System.IO.File.Delete(file);
                        }
                    }
                }
                catch (Exception)
                {

                }
            }
            catch (Exception)
            {
                throw;
            }

            return ls;
        }

        /// <summary>
        /// Builds a single PDF holding every entry's pages in one HTML string, named from OwnerID
        /// plus a GUID, and returns its path. It returns an empty list when no content was gathered
        /// or when rendering failed. It reads oSaleOrder as it stands, so a populate method has to
        /// run first.
        /// </summary>
        private List<string> GenerateMergedPDF(string OwnerID, string ExportPath, string _ToolPath)
        {
            List<string> ls = new List<string>();
            cTemplateHeader ChosenHeader = new cTemplateHeader();
            string strExportPath = ExportPath;
            // Declared outside the loop, so the content of every entry accumulates into this one
            // string.
            string strContent = string.Empty;
            foreach (cConnectionDetails oConnectionDetails in oSaleOrder.ConnectionDetails)
            {
                ChosenHeader = oConnectionDetails.WelcomeLetterTemplate.TemplateHeader;
                int DocID = 0;
                DocID = oSaleOrder.ConnectionDetails.IndexOf(oConnectionDetails);
                // An exception while filling an entry is swallowed. Pages already appended stay,
                // and the remaining pages of that entry are skipped.
                try
                {
                    int i;
                    for (i = 0; i <= oConnectionDetails.WelcomeLetterTemplate.TemplateDetails.Count - 1; i++)
                    {
                        string strvalue = oConnectionDetails.WelcomeLetterTemplate.TemplateDetails[i].TemplateContent;
                        strvalue = strvalue.Replace("src=\"/", "src=\"http://localhost/");
                        strContent = strContent + GetMergedContent(strvalue, DocID) + "<div style='page-break-after: always'><span style='display:none'>&nbsp;</span></div>";
                    }
                    if (oConnectionDetails.WelcomeLetterTemplate.TemplateDetails.Count > 0)
                    {
                        strContent = strContent.Remove(strContent.LastIndexOf("<div style='page-break-after: always'><span style='display:none'>&nbsp;</span></div>"));
                    }
                }
                catch (Exception)
                {
                }
            }
            try
            {
                strExportPath = strExportPath + "\\" + OwnerID + Guid.NewGuid().ToString() + ".pdf";

                HTMLProcessor HTMLProcessorObj = new TheArtOfDevHTMLProcessor();

                string _ToolPath1 = _ToolPath + "\\ThirdParty\\wkhtmltopdf\\";

                HTMLProcessorObj = new WKHTMLProcessor();

                if (ConfigurationManager.AppSettings["HTMLProcessorType"] != null)
                {
                    int ProcessorType = 0;
                    int.TryParse(ConfigurationManager.AppSettings["HTMLProcessorType"].ToString(), out ProcessorType);
                    if (ProcessorType == 2)
                    {
                        HTMLProcessorObj = new WKHTMLProcessor();
                    }
                }

                // Rendering is skipped when nothing was gathered, e.g. when no entry had template
                // pages, so the returned list stays empty.
                if (strContent.Length > 0)
                {
                    HTMLProcessorObj.SaveHTMLToPDF(strContent, strExportPath, _ToolPath1);
                    ls.Add(strExportPath);
                }
            }
            catch (Exception)
            {

            }

            return ls;
        }

        /// <summary>
        /// Fetches the DataSet through cWelcomeLetter for OwnerID and applies the table rules of
        /// the DataSet overload. Two differences appear here: customer rows do not set Phrase, and
        /// connection entries also carry their own SaleOrderReference.
        /// </summary>
        private void PopulateSaleOrderDetails(string ConnectionString, string OwnerID)
        {
            oSaleOrder.ConnectionDetails = new List<cConnectionDetails>();
            cWelcomeLetter ocWelcomeLetter = new cWelcomeLetter(ConnectionString);
            // The empty DataSet created here is replaced by the call result. A null result leaves
            // ConnectionDetails empty.
            DataSet dsSaleOrderDetails = new DataSet();
            dsSaleOrderDetails = ocWelcomeLetter.GetSaleOrderDetails(OwnerID);
            if (dsSaleOrderDetails != null)
            {
                if (dsSaleOrderDetails.Tables.Contains("tblWelcomeLetterCustomerDetails"))
                {
                    foreach (DataRow dr in dsSaleOrderDetails.Tables["tblWelcomeLetterCustomerDetails"].Rows)
                    {
                        if (oSaleOrder.Customer == null)
                        {
                            oSaleOrder.Customer = new cCustomer();
                        }
                        oSaleOrder.Customer.CustomerName = dr["CustomerName"].ToString();
                        oSaleOrder.Customer.AddressLine_1 = dr["AddressLine1"].ToString();
                        oSaleOrder.Customer.AddressLine_2 = dr["AddressLine2"].ToString();
                        oSaleOrder.Customer.AddressLine_3 = dr["AddressLine3"].ToString();
                        oSaleOrder.Customer.City = dr["City"].ToString();
                        oSaleOrder.Customer.PostCode = dr["PostCode"].ToString();
                        oSaleOrder.Customer.MobileNumber = dr["MobileNumber"].ToString();
                        oSaleOrder.Customer.SaleOrderReference = dr["SaleOrderRef"].ToString();
                        // Customer-level letter rule as elsewhere. Because Phrase is not assigned
                        // above, the consents token gets whatever Customer.Phrase already held.
                        if (dr["ConnectionID"].ToString() == "" || dr["ConnectionID"].ToString() == "0")
                        {
                            string CustomizableReportTemplateID = dr["CustomizableReportTemplateID"].ToString();
                            cTemplate oTemplate = new cTemplate();
                            oTemplate.TemplateHeader = new cTemplateHeader();
                            DataRow[] Templaterow;
                            if (!string.IsNullOrEmpty(CustomizableReportTemplateID))
                            {
                                Templaterow = dsSaleOrderDetails.Tables["tblWelcomeLetterTemplateDetails"].Select("CustomizableReportTemplateID =" + CustomizableReportTemplateID);
                                for (int i = 0; i < Templaterow.Length; i++)
                                {
                                    DataRow dr1 = Templaterow[i];
                                    oTemplate.TemplateHeader.bDefault = bool.Parse(dr1["bDefault"].ToString());
                                    oTemplate.TemplateHeader.Name = dr1["Name"].ToString();
                                    oTemplate.TemplateDetails.Add(new cTemplateDetails
                                    {
                                        PageNumber = int.Parse(dr1["PageNumber"].ToString()),
                                        TemplateContent = dr1["TemplateContent"].ToString()
                                    });
                                }
                            }
                            oSaleOrder.ConnectionDetails.Add(new cConnectionDetails
                            {
                                WelcomeLetterTemplate = oTemplate
                            });
                        }
                    }
                }

                if (dsSaleOrderDetails.Tables.Contains("tblWelcomeLetterConnectionDetails"))
                {
                    foreach (DataRow drConnectionDetails in dsSaleOrderDetails.Tables["tblWelcomeLetterConnectionDetails"].Rows)
                    {
                        cTemplate oTemplate = new cTemplate();
                        oTemplate.TemplateHeader = new cTemplateHeader();
                        if (dsSaleOrderDetails.Tables.Contains("tblWelcomeLetterTemplateDetails"))
                        {
                            string CustomizableReportTemplateID = drConnectionDetails["CustomizableReportTemplateID"].ToString();
                            if (!string.IsNullOrEmpty(CustomizableReportTemplateID))
                            {
                                DataRow[] Templaterow = dsSaleOrderDetails.Tables["tblWelcomeLetterTemplateDetails"].Select("CustomizableReportTemplateID =" + CustomizableReportTemplateID);
                                for (int i = 0; i < Templaterow.Length; i++)
                                {
                                    DataRow dr1 = Templaterow[i];
                                    oTemplate.TemplateHeader.bDefault = bool.Parse(dr1["bDefault"].ToString());
                                    oTemplate.TemplateHeader.Name = dr1["Name"].ToString();
                                    oTemplate.TemplateDetails.Add(new cTemplateDetails
                                    {
                                        PageNumber = int.Parse(dr1["PageNumber"].ToString()),
                                        TemplateContent = dr1["TemplateContent"].ToString()
                                    });
                                }
                            }
                        }
                        // SaleOrderReference is stored on the entry, but GetMergedContent fills
                        // its token from Customer, so this value does not reach the letter.
                        oSaleOrder.ConnectionDetails.Add(new cConnectionDetails
                        {
                            TariffName = drConnectionDetails["Name"].ToString(),
                            MonthlyCost = drConnectionDetails["MonthlyCharge"].ToString(),
                            NumberOfMinutes = drConnectionDetails["NoOfMinutes"].ToString(),
                            NumberOFTexts = drConnectionDetails["NoOfTexts"].ToString(),
                            NumberOfData = drConnectionDetails["MobileDataAmount"].ToString(),
                            ContractDuration = drConnectionDetails["ConnectionDuration"].ToString(),
                            RolloverMonths = drConnectionDetails["RollOverMonths"].ToString(),
                            ContractStartDate = drConnectionDetails["ActivatedDate"].ToString(),
                            HandSet = drConnectionDetails["HandSet"].ToString(),
                            SaleOrderReference = drConnectionDetails["SaleOrderRef"].ToString(),
                            PhoneNumber = drConnectionDetails["PhoneNumber"].ToString(),
                            WelcomeLetterTemplate = oTemplate
                        });
                    }
                }
            }
        }


        public string GetMergedContent(string content, int exportindex)
        {
            System.Text.StringBuilder strContent = new System.Text.StringBuilder(content);
            // Nothing is replaced unless Customer is set, at least one entry exists and content is
            // non-empty. For example, when no customer rows were read, every template keeps its
            // raw tokens, connection tokens included.
            if ((oSaleOrder != null && oSaleOrder.Customer != null && oSaleOrder.ConnectionDetails.Count > 0) && content.Length > 0)
            {
                // Each check builds a fresh string from the builder. The check only avoids a
                // Replace call and does not change the result, since Replace with no match leaves
                // the builder unchanged.
                if (strContent.ToString().Contains("@@CustomerName()@@"))
                {
                    strContent.Replace("@@CustomerName()@@", oSaleOrder.Customer.CustomerName);
                }
                if (strContent.ToString().Contains("@@AddressLine_1()@@"))
                {
                    strContent.Replace("@@AddressLine_1()@@", oSaleOrder.Customer.AddressLine_1);
                }
                if (strContent.ToString().Contains("@@AddressLine_2()@@"))
                {
                    strContent.Replace("@@AddressLine_2()@@", oSaleOrder.Customer.AddressLine_2);
                }
                if (strContent.ToString().Contains("@@AddressLine_3()@@"))
                {
                    strContent.Replace("@@AddressLine_3()@@", oSaleOrder.Customer.AddressLine_3);
                }
                if (strContent.ToString().Contains("@@City()@@"))
                {
                    strContent.Replace("@@City()@@", oSaleOrder.Customer.City);
                }
                if (strContent.ToString().Contains("@@Postcode()@@"))
                {
                    strContent.Replace("@@Postcode()@@", oSaleOrder.Customer.PostCode);
                }
                if (strContent.ToString().Contains("@@CustomerMobile()@@"))
                {
                    strContent.Replace("@@CustomerMobile()@@", oSaleOrder.Customer.MobileNumber);
                }
                // Connection values are read through exportindex, so each letter shows its own
                // tariff even though customer fields are shared.
                if (strContent.ToString().Contains("@@TariffName()@@"))
                {
                    strContent.Replace("@@TariffName()@@", oSaleOrder.ConnectionDetails[exportindex].TariffName);
                }
                if (strContent.ToString().Contains("@@MonthlyCost()@@"))
                {
                    strContent.Replace("@@MonthlyCost()@@", oSaleOrder.ConnectionDetails[exportindex].MonthlyCost);
                }
                if (strContent.ToString().Contains("@@InclusiveMinutes()@@"))
                {
                    strContent.Replace("@@InclusiveMinutes()@@", oSaleOrder.ConnectionDetails[exportindex].NumberOfMinutes);
                }
                if (strContent.ToString().Contains("@@InclusiveTexts()@@"))
                {
                    strContent.Replace("@@InclusiveTexts()@@", oSaleOrder.ConnectionDetails[exportindex].NumberOFTexts);
                }
                if (strContent.ToString().Contains("@@InclusiveData()@@"))
                {
                    strContent.Replace("@@InclusiveData()@@", oSaleOrder.ConnectionDetails[exportindex].NumberOfData);
                }
                if (strContent.ToString().Contains("@@ContractLength()@@"))
                {
                    strContent.Replace("@@ContractLength()@@", oSaleOrder.ConnectionDetails[exportindex].ContractDuration);
                }
                if (strContent.ToString().Contains("@@RolloverMonths()@@"))
                {
                    strContent.Replace("@@RolloverMonths()@@", oSaleOrder.ConnectionDetails[exportindex].RolloverMonths);
                }
                if (strContent.ToString().Contains("@@ContractStartDate()@@"))
                {
                    strContent.Replace("@@ContractStartDate()@@", oSaleOrder.ConnectionDetails[exportindex].ContractStartDate);
                }
                if (strContent.ToString().Contains("@@Handset()@@"))
                {
                    strContent.Replace("@@Handset()@@", oSaleOrder.ConnectionDetails[exportindex].HandSet);
                }
                // The reference comes from Customer rather than from the entry, so every letter of
                // the order shows the same value.
                if (strContent.ToString().Contains("@@SaleOrderReference()@@"))
                {
                    strContent.Replace("@@SaleOrderReference()@@", oSaleOrder.Customer.SaleOrderReference);
                }
                if (strContent.ToString().Contains("@@PhoneNumber()@@"))
                {
                    strContent.Replace("@@PhoneNumber()@@", oSaleOrder.ConnectionDetails[exportindex].PhoneNumber);
                }
                // Filled with the local current date as a two-digit day, the month abbreviation in
                // the current culture and a four-digit year, separated by the culture's date
                // separator.
                if (strContent.ToString().Contains("@@Date()@@"))
                {
                    strContent.Replace("@@Date()@@", System.DateTime.Now.ToString("dd/MMM/yyyy"));
                }
                // Consents come from Customer.Phrase, which only the DataSet and byte-array
                // populate paths set.
                if (strContent.ToString().Contains("@@Consents()@@"))
                {
                    strContent.Replace("@@Consents()@@", oSaleOrder.Customer.Phrase);
                }
            }
            return strContent.ToString();
        }

        /// <summary>
        /// Lets the caller's bytes make only a DataSet, in its default (XML) remoting form, which records the
        /// Version of that form; any other type is refused.
        /// </summary>
        sealed class DataSetBinder : System.Runtime.Serialization.SerializationBinder
        {
            /// <summary>
            /// Matching uses the full type name only; the assembly name is ignored.
            /// </summary>
            public override Type BindToType(string assemblyName, string typeName)
            {
                if (typeName == typeof(DataSet).FullName) return typeof(DataSet);
                if (typeName == typeof(Version).FullName) return typeof(Version);
                // Throwing here stops Deserialize. PopulateSaleOrderDetailsByID then fails before
                // any table is renamed, with ConnectionDetails already reset to an empty list.
                throw new System.Runtime.Serialization.SerializationException("Unexpected type " + typeName);
            }
        }
    }
}
