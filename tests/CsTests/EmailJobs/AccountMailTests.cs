using System.Linq;
using System.Text;
using Xunit;

namespace Calritro.Tests.EmailJobs
{
    public class AccountMailTests
    {
        [Fact]
        public void StatementAndSelfBillMailsCarryTheirReportsFilledFromTheAccountsData()
        {
            using (var run = new EmailManagerRun())
            {
                // The product value holds a comma and embedded quotes, so the CSV writer has to
                // quote the field and double each quote inside it.
                run.Server.Store.Rows("tblSelfBillDetail", "CustomerName = 'Grace Bell'")[0]["Product"] = "SIM only, 12m \"Saver\"";
                run.Start();

                var statement = run.MailTo("accounts@northwind.example.test");
                Assert.Contains("statement of account for 01/03/2024 to 31/03/2024", statement.HtmlBody);
                // The statement PDF takes its name from the customer's reference, C0002 here. The
                // second test shows that an empty reference gives N_A.pdf instead.
                Assert.Equal("C0002.pdf", statement.Attachments.Single().ContentDisposition.FileName);
                var report = EmailManagerRun.PdfText(statement.Attachments.Single());
                foreach (var value in new[] { "Northwind Traders Ltd", "12 Mill Lane, York, YO1 7HH", "Tel: 0113 496 0000", "INV-8801", "PAY-3302" })
                    Assert.Contains(value, report);
                // The entry of April lies outside the statement's dates; the balance brought forward is left out.
                Assert.DoesNotContain("INV-8890", report);
                Assert.DoesNotContain("Balance b/f", report);

                // The attachments are compared in order: the detail CSV first, then the invoice
                // PDF, then the detail PDF.
                var selfBill = run.MailTo("paul@leedsphones.example.test").Attachments.ToList();
                Assert.Equal(new[] { "SelfBillInvoiceDetail.csv", "SelfBillInvoice.pdf", "SelfBillInvoiceDetail.pdf" }, selfBill.Select(a => a.ContentDisposition.FileName));
                var csv = Encoding.UTF8.GetString(EmailManagerRun.Content(selfBill[0]));
                // Carriage returns are removed, so the check passes whether the CSV ends its lines
                // with CRLF or LF.
                Assert.StartsWith("SelfBillReference,SB-6001\nDealer,Leeds Phone Centre\n", csv.Replace("\r", ""));
                Assert.Contains("Omar Patel,Smart 24m 30GB,", csv);
                // A value holding a comma or quote stays in its own column.
                Assert.Contains("Grace Bell,\"SIM only, 12m \"\"Saver\"\"\",", csv);
                Assert.Contains("150.00", EmailManagerRun.PdfText(selfBill[1]));
                Assert.Contains("Grace Bell", EmailManagerRun.PdfText(selfBill[2]));

                // Both entries, the statement (107) and the self-bill (108), reach status 2, which
                // these tests treat as sent.
                Assert.Equal(new[] { 2, 2 }, new[] { 107, 108 }.Select(id => run.Status(id)));
            }
        }

        [Fact]
        public void AStatementForACustomerWithoutAReferenceIsNamedNA()
        {
            using (var run = new EmailManagerRun())
            {
                // Blanking this customer's reference is the only change from the default data.
                run.Server.Store.Rows("tblCustomer", "CustomerID = 2")[0]["CustomerReference"] = "";
                run.Start();

                Assert.Equal("N_A.pdf", run.MailTo("accounts@northwind.example.test").Attachments.Single().ContentDisposition.FileName);
                Assert.Equal(2, run.Status(107));
            }
        }
    }
}
