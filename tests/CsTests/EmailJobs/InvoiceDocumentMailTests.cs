/*
 * Checks that a receipt and an invoice made from an office template reach their recipients as
 * PDFs, and that the text of each PDF carries the filled values.
 */
using System.Linq;
using Xunit;

namespace Calritro.Tests.EmailJobs
{
    public class InvoiceDocumentMailTests
    {
        [Fact]
        public void ReceiptAndOpenOfficeTemplateInvoiceMailsCarryTheirFilledPdfs()
        {
            using (var run = new EmailManagerRun())
            {
                run.Start();

                var receipt = run.MailTo("lucy.grant@example.test").Attachments.Single();
                Assert.Equal("RECIEPT.pdf", receipt.ContentDisposition.FileName);
                // PdfText merges each run of white space into one space, so the phrases below
                // still match if the PDF splits them across lines.
                var text = EmailManagerRun.PdfText(receipt);
                Assert.Contains("Thank you for shopping with us.", text);
                Assert.Contains("2.50", text);

                var invoice = run.MailTo("orders@harbourcafe.example.test");
                Assert.Contains("invoice INV-9103 for your order SO-4520.", invoice.HtmlBody);
                Assert.Equal("INV.pdf", invoice.Attachments.Single().ContentDisposition.FileName);
                text = EmailManagerRun.PdfText(invoice.Attachments.Single());
                Assert.Contains("To: Harbour Cafe, 9 Marina Way, Hull, HU1 2DQ", text);
                // Unit price 12.5 times 2 is 25; adding VAT of 5 gives the total of 30.
                Assert.Contains("2 x Car charger CC-5 at £12.5, VAT £5, total £30", text);

                Assert.Equal(new[] { 2, 2 }, new[] { 109, 110 }.Select(id => run.Status(id)));
            }
        }
    }
}
