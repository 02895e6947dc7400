/*
 * Checks the general mails of one run: an order mail with no attachment, an invoice PDF, a letter
 * PDF and a despatch CSV. It also checks the status each pending entry ends at, including two
 * entries that cannot be sent.
 */
using System.Linq;
using System.Text;
using Xunit;

namespace Calritro.Tests.EmailJobs
{
    public class GeneralMailTests
    {
        [Fact]
        public void EachPendingGeneralMailIsRenderedSentWithItsAttachmentAndMarkedSent()
        {
            using (var run = new EmailManagerRun())
            {
                run.Start();

                var order = run.MailTo("jane.smith@example.test");
                Assert.Equal("Your order SO-5001 with Calritro Demo Ltd", order.Subject);
                Assert.Contains("Dear Jane Smith,", order.HtmlBody);
                // The order mail carries only its rendered body.
                Assert.Empty(order.Attachments);

                var invoice = run.MailTo("accounts@acme.example.test").Attachments.Single();
                Assert.Equal("INV.pdf", invoice.ContentDisposition.FileName);
                // A PDF file begins with the bytes %PDF, so this confirms the attachment is a PDF
                // without reading its text.
                Assert.StartsWith("%PDF", Encoding.ASCII.GetString(EmailManagerRun.Content(invoice), 0, 4));

                var letter = run.MailTo("sam.new@example.test").Attachments.Single();
                Assert.StartsWith("%PDF", Encoding.ASCII.GetString(EmailManagerRun.Content(letter), 0, 4));

                var despatch = run.MailTo("stores@acme.example.test").Attachments.Single();
                Assert.Equal("DespatchedTrackables.csv", despatch.ContentDisposition.FileName);
                Assert.Contains("356938035643817", Encoding.UTF8.GetString(EmailManagerRun.Content(despatch)));

                Assert.Equal(new[] { 2, 2, 2, 2 }, new[] { 101, 102, 103, 104 }.Select(id => run.Status(id)));
                // 105 has no recipient in its data, 106 has no template: both are marked not sendable.
                Assert.Equal(new[] { 5, 5 }, new[] { 105, 106 }.Select(id => run.Status(id)));
                // Every mail that is neither a campaign nor a rental mail is counted. That gives 4
                // mails from entries 101 to 104, 2 account mails (107, 108) and 2 invoice document
                // mails (109, 110), with 105 and 106 adding none: 8 in all.
                Assert.Equal(8, run.Mails.Count(m => !m.Subject.StartsWith("Spring offers") && m.Subject != "Your rental agreement"));
            }
        }
    }
}
