// Tests of 009 Calritro.RentalDocumentGenerate: rental documents made from the rental service's print data and
// templates (against the stand-in business server), and the merge of generated PDFs.
using System;
using System.Collections.Generic;
using System.Data;
using System.Diagnostics;
using System.IO;
using System.Linq;
using BusinessServer;
using Calritro.RentalDocumentGenerate;
using Calritro.RentalDocumentGenerate.wcfRental;
using PdfSharp.Pdf;
using PdfSharp.Pdf.IO;
using Xunit;

namespace Calritro.Tests.P009
{
    /// <summary>
    /// Each test calls the generator or the PDF merger directly and checks the files it writes,
    /// with the renter data served by the business server started in the test.
    /// </summary>
    public class RentalDocumentTests
    {
        /// <summary>
        /// Shared by every test in the class and unique per run, since the Guid in "N" format is 32
        /// hex digits with no hyphens, so runs never reuse each other's output folders.
        /// </summary>
        static readonly string Dir = Path.Combine(Path.GetTempPath(), "P009_" + Guid.NewGuid().ToString("N"));

        /// <summary>Asks for one document of booking 8001.</summary>
        static bool Generate(RentalDocumentType type, string savePath, int objectId = 0)
        {
            // Every call uses booking 8001, dealer D001, the same credentials and detail IDs 11
            // and 12. It returns the generator's own success flag, and the wkhtmltopdf folder is
            // looked up beside the test binaries.
            return new RentalAttachmentGenerator().GenerateRentalReport(new GenerateRentalReportParam
            {
                HtmlProcessorType = 2,
                wkhtmltopdfpath = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ThirdParty", "wkhtmltopdf"),
                Username = "api",
                Password = "api-pass",
                DealerCode = "D001",
                BaseServiceURL = Server.Prefix,
                Document = new RentalOrderDocumentModel { ReportType = type, RentalBookingId = 8001, ObjectId = objectId, DetailIDs = "11,12", SavePath = savePath }
            });
        }

        static string Text(string pdf)
        {
            // pdftotext must be on the PATH. Its output argument "-" sends the text to standard
            // output, which is read to the end. The path is quoted so that spaces in the temp
            // folder survive.
            return Process.Start(new ProcessStartInfo("pdftotext", "\"" + pdf + "\" -") { UseShellExecute = false, RedirectStandardOutput = true }).StandardOutput.ReadToEnd();
        }

        [Fact]
        public void ProcessDocumentTemplateHtml_fills_the_header_tags_and_repeats_the_section_per_row()
        {
            // Tags take the form @@Name()@@, and a repeated section sits between Start and End
            // markers written as HTML comments.
            var template = new List<RentalCustomizableReportTemplateModel> { new RentalCustomizableReportTemplateModel { TemplateContent =
                "<h1>@@BookingRef()@@</h1><table><!--@@ProductsStart()@@--><tr><td>@@ProductName()@@</td><td>@@Qty()@@</td></tr><!--@@ProductsEnd()@@--></table><p>@@Unmapped()@@</p>" } };
            // TabelIndex picks the data array and DataColumn a zero-based column, so BookingRef
            // reads column 1 of table 0, "RB-8001". TagParent ties a tag to the Products section,
            // so it is filled once per row of table 1.
            var mapping = new List<RentalDocumentConfigurationMapModel>
            {
                new RentalDocumentConfigurationMapModel { ReplaceTag = "BookingRef", TabelIndex = 0, DataColumn = 1 },
                new RentalDocumentConfigurationMapModel { ReplaceTag = "ProductName", TabelIndex = 1, DataColumn = 3, TagParent = "Products" },
                new RentalDocumentConfigurationMapModel { ReplaceTag = "Qty", TabelIndex = 1, DataColumn = 4, TagParent = "Products" }
            };
            var data = new List<string[,]>
            {
                new[,] { { "Rita Renter", "RB-8001" } },
                new[,] { { "11", "0", "0", "Satellite phone", "2" }, { "12", "0", "0", "Travel charger", "1" } }
            };

            string html = new RentalAttachmentGenerator().ProcessDocumentTemplateHtml(template, mapping, data);

            // The section markers are dropped and each repeated row ends in "\n". A tag with no
            // mapping becomes an empty string.
            Assert.Equal("<h1>RB-8001</h1><table><tr><td>Satellite phone</td><td>2</td></tr>\n<tr><td>Travel charger</td><td>1</td></tr>\n</table><p></p>", html);
        }

        [Fact]
        public void GenerateRentalReport_writes_each_rental_document_of_the_booking_as_a_pdf()
        {
            // Disposing the server at the end of the using block stops it after all the documents
            // are made.
            using (var server = Server.Start(Path.Combine(Dir, "outbox")))
            {
                // The dispatch, return and payment notes take the agreement's layout here.
                foreach (var table in new[] { "RentalDocumentTemplate", "RentalDocumentMapping" })
                    foreach (DataRow row in server.Store.Rows(table, "CustomizableReportTypeId = 7"))
                        foreach (var type in new[] { 8, 9, 10 })
                            server.Store.Table(table).Rows.Add(row.ItemArray)["CustomizableReportTypeId"] = type;

                foreach (var type in new[] { RentalDocumentType.RentalAgreement, RentalDocumentType.RentalDispatchNote, RentalDocumentType.RentalReturnNote, RentalDocumentType.RentalPaymentNote })
                {
                    string savePath = Path.Combine(Dir, type.ToString());
                    Assert.True(Generate(type, savePath));
                    // Directory.GetFiles throws if the folder is missing, so the generator must
                    // create it. Single also asserts that exactly one PDF was written per type.
                    string pdf = Directory.GetFiles(savePath, "*.pdf").Single();
                    // Import mode is enough to read the page size.
                    PdfPage page = PdfReader.Open(pdf, PdfDocumentOpenMode.Import).Pages[0];
                    // Dispatch and return notes are printed landscape.
                    Assert.Equal(type == RentalDocumentType.RentalDispatchNote || type == RentalDocumentType.RentalReturnNote, page.Width.Point > page.Height.Point);
                    string text = Text(pdf);
                    Assert.Contains("Rita Renter", text);
                    // "Travel charger" comes from the second detail row, so a pass shows that more
                    // than the first row was printed.
                    Assert.Contains("Travel charger", text);
                }

                // The invoice's print data names no customizable template, so it is made by the invoice report.
                string invoicePath = Path.Combine(Dir, "Invoice");
                // The folder is created up front here, whereas the other types relied on the
                // generator to create theirs.
                Directory.CreateDirectory(invoicePath);
                // ObjectId 9001 becomes the invoice number in the file name checked below.
                Assert.True(Generate(RentalDocumentType.Invoice, invoicePath, 9001));
                Assert.Contains("Calritro Demo Ltd", Text(Path.Combine(invoicePath, "INV-9001.pdf")));
            }
        }

        [Fact]
        public void GenerateRentalReport_fails_without_a_pdf_for_a_document_type_it_has_no_layout_for()
        {
            string savePath = Path.Combine(Dir, "unknown");

            // A mail's criteria may name any DocumentTypeID; 11 is none of the rental documents.
            Assert.False(Generate((RentalDocumentType)11, savePath));
            // Returning false with no folder shows the failure comes before anything is written.
            Assert.False(Directory.Exists(savePath));
        }

        [Fact]
        public void MergeGenaratedPDF_appends_the_pages_of_each_pdf_in_list_order()
        {
            // Needed when this test runs before any other has created the shared folder.
            Directory.CreateDirectory(Dir);
            var files = new List<string>();
            // The first file has pages 100 and 150 points wide and the second a single 200-point
            // page.
            foreach (var widths in new[] { new[] { 100, 150 }, new[] { 200 } })
            {
                var doc = new PdfDocument();
                foreach (var width in widths)
                    doc.AddPage().Width = PdfSharp.Drawing.XUnit.FromPoint(width);
                // The count is read before Add, so the files are named 0.pdf and 1.pdf.
                files.Add(Path.Combine(Dir, files.Count + ".pdf"));
                doc.Save(files.Last());
            }

            string merged = new PdfProcessorRental().MergeGenaratedPDF(files, Dir, "merged");

            // Widths 100, 150, 200 in that order prove both the file order and the page order
            // inside each file are kept.
            Assert.Equal(new[] { 100.0, 150.0, 200.0 }, PdfReader.Open(merged, PdfDocumentOpenMode.Import).Pages.Cast<PdfPage>().Select(p => p.Width.Point));
        }
    }
}
