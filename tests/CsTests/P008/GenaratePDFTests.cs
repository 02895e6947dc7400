/*
 * Checks that GenaratePDF turns welcome letter data into PDF files in two ways: from a DataSet
 * handed in directly, and from the gzip-compressed BinaryFormatter bytes that the web entry point
 * takes. It also checks that empty data gives no file. Each test builds its tables with Table and
 * uses template placeholders of the form @@Name()@@. The resulting PDFs are read back with
 * poppler's pdftotext.
 */
using System;
using System.Data;
using System.Diagnostics;
using System.IO;
using System.IO.Compression;
using System.Runtime.Serialization.Formatters.Binary;
using System.Windows.Forms;
using Calritro.PDFGenarator;
using Xunit;

namespace Calritro.Tests.P008
{
    public class GenaratePDFTests
    {
        /// <summary>
        /// Each test gets its own temporary folder, so tests running in parallel never see each
        /// other's letters.
        /// </summary>
        static string NewFolder()
        {
            string dir = Path.Combine(Path.GetTempPath(), "p008-" + Guid.NewGuid().ToString("N"));
            Directory.CreateDirectory(dir);
            return dir;
        }

        /// <summary>
        /// Adds a table called name to ds, with one string-typed column per comma-separated name
        /// and one row per array. Each array must hold as many values as there are columns, in the
        /// same order.
        /// </summary>
        static DataTable Table(DataSet ds, string name, string columns, params object[][] rows)
        {
            DataTable table = ds.Tables.Add(name);
            foreach (string column in columns.Split(','))
                table.Columns.Add(column);
            foreach (object[] row in rows)
                table.Rows.Add(row);
            return table;
        }

        [Fact]
        public void WelcomeLetterComesOutAsPdfWithTheCustomersNameAndAddress()
        {
            DataSet ds = new DataSet();
            // AddressLine3 is empty, and the expected address text below leaves it out because the
            // template has no placeholder for it.
            Table(ds, "tblWelcomeLetterCustomerDetails", "CustomerName,AddressLine1,AddressLine2,AddressLine3,City,PostCode,MobileNumber,SaleOrderRef,Phrase,ConnectionID,CustomizableReportTemplateID",
                new object[] { "Ada Lovelace", "12 Analytical Row", "Engine House", "", "London", "NW1 2AB", "07700900001", "SO-1001", "", "5", "" });
            Table(ds, "tblWelcomeLetterConnectionDetails", "Name,MonthlyCharge,NoOfMinutes,NoOfTexts,MobileDataAmount,ConnectionDuration,RollOverMonths,ActivatedDate,HandSet,PhoneNumber,CustomizableReportTemplateID",
                new object[] { "Unlimited 24", "25.00", "1000", "500", "5GB", "24", "0", "01/01/2024", "Phone X", "07700900123", "3" });
            // The placeholder names differ from the column names: AddressLine_1 for AddressLine1,
            // Postcode for PostCode, and TariffName for the connection's Name. The expected text
            // below therefore also checks how the program maps one to the other.
            Table(ds, "tblWelcomeLetterTemplateDetails", "CustomizableReportTemplateID,bDefault,Name,PageNumber,TemplateContent",
                new object[] { "3", "True", "Welcome", "1", "<html><body><p>Dear @@CustomerName()@@</p><p>@@AddressLine_1()@@, @@AddressLine_2()@@, @@City()@@ @@Postcode()@@</p><p>Tariff @@TariffName()@@ on @@PhoneNumber()@@</p></body></html>" });
            string dir = NewFolder();

            var files = new GenaratePDF().Generate(dir, false, "1001", ds);

            Assert.Single(files);
            // The file is named from the template name and the connection's phone number: Welcome
            // and 07700900123 give Welcome_07700900123.pdf. Backslashes are turned into slashes so
            // the comparison still holds if the returned path uses them.
            Assert.Equal(Path.Combine(dir, "Welcome_07700900123.pdf"), files[0].Replace('\\', '/'));
            Process pdftotext = Process.Start(new ProcessStartInfo("pdftotext", "\"" + files[0].Replace('\\', '/') + "\" -") { UseShellExecute = false, RedirectStandardOutput = true });
            string text = pdftotext.StandardOutput.ReadToEnd();
            // All output is read before waiting for exit, so pdftotext cannot block on a full
            // output pipe.
            pdftotext.WaitForExit();
            Assert.Contains("Dear Ada Lovelace", text);
            Assert.Contains("12 Analytical Row, Engine House, London NW1 2AB", text);
            Assert.Contains("Tariff Unlimited 24 on 07700900123", text);
            Directory.Delete(dir, true);
        }

        [Fact]
        public void WebLetterComesOutAsPdfFromTheCallersCompressedDataSet()
        {
            // The web caller's data set, gzip'd by BinaryFormatter: connection details, customer details, template.
            DataSet ds = new DataSet();
            Table(ds, "Table", "Name,MonthlyCharge,NoOfMinutes,NoOfTexts,MobileDataAmount,ConnectionDuration,RollOverMonths,ActivatedDate,HandSet,PhoneNumber,CustomizableReportTemplateID",
                new object[] { "Unlimited 24", "25.00", "1000", "500", "5GB", "24", "0", "01/01/2024", "Phone X", "07700900123", "3" });
            Table(ds, "Table1", "CustomerName,AddressLine1,AddressLine2,AddressLine3,City,PostCode,MobileNumber,SaleOrderRef,Phrase,ConnectionID,CustomizableReportTemplateID",
                new object[] { "Ada Lovelace", "12 Analytical Row", "Engine House", "", "London", "NW1 2AB", "07700900001", "SO-1001", "", "5", "" });
            Table(ds, "Table2", "CustomizableReportTemplateID,bDefault,Name,PageNumber,TemplateContent",
                new object[] { "3", "True", "Welcome", "1", "<html><body><p>Dear @@CustomerName()@@</p><p>Tariff @@TariffName()@@ on @@PhoneNumber()@@</p></body></html>" });
            MemoryStream zipped = new MemoryStream();
            // The GZipStream is disposed before ToArray so that its final block is flushed into
            // zipped. MemoryStream.ToArray still works after the stream has been closed.
            using (GZipStream zip = new GZipStream(zipped, CompressionMode.Compress))
                new BinaryFormatter().Serialize(zip, ds);
            // site is the test's base folder with no trailing slash, and folder begins with a
            // backslash. The program is therefore given a Windows-style folder to join to the site
            // root.
            string site = AppDomain.CurrentDomain.BaseDirectory.TrimEnd('/'), folder = "\\p008-" + Guid.NewGuid().ToString("N");

            var files = new GenaratePDF().GeneratePdfWeb(folder, site, 1001, zipped.ToArray());

            Assert.Single(files);
            // The returned path is relative to site, so it is prefixed with site and its
            // backslashes turned into slashes before pdftotext opens it.
            Process pdftotext = Process.Start(new ProcessStartInfo("pdftotext", "\"" + (site + files[0]).Replace('\\', '/') + "\" -") { UseShellExecute = false, RedirectStandardOutput = true });
            string text = pdftotext.StandardOutput.ReadToEnd();
            pdftotext.WaitForExit();
            Assert.Contains("Dear Ada Lovelace", text);
            Assert.Contains("Tariff Unlimited 24 on 07700900123", text);
            // The letter's folder is removed by building the same path: site plus folder, with
            // slashes.
            Directory.Delete(site + folder.Replace('\\', '/'), true);
        }

        [Fact]
        public void EmptyDataSetGivesNoLetter()
        {
            string dir = NewFolder();
            // An empty DataSet has none of the letter tables, and Generate is expected to return
            // an empty list.
            Assert.Empty(new GenaratePDF().Generate(dir, false, "1001", new DataSet()));
            // The folder must stay empty as well, so no file is written for missing data.
            Assert.Empty(Directory.GetFiles(dir));
            // A non-recursive Delete also fails if any file was left behind.
            Directory.Delete(dir);
        }
    }
}
