/*
 * Checks rental mails, whose body and agreement PDF are filled from the booking's print data. The
 * second test checks what happens when that data cannot fill the template.
 */
using System.Linq;
using System.Text;
using Xunit;

namespace Calritro.Tests.EmailJobs
{
    public class RentalMailTests
    {
        [Fact]
        public void EachPendingRentalMailGetsItsBodyAndDocumentsFromThePrintDataAndIsMarkedSent()
        {
            using (var run = new EmailManagerRun())
            {
                run.Start();

                var mail = run.MailTo("rita.renter@example.test");
                Assert.Equal("Your rental agreement", mail.Subject);
                Assert.Contains("Dear Rita Renter,", mail.HtmlBody);
                Assert.Contains("booking RB-8001", mail.HtmlBody);
                var agreement = mail.Attachments.Single();
                Assert.StartsWith("%PDF", Encoding.ASCII.GetString(EmailManagerRun.Content(agreement), 0, 4));
                // Status 2 is the state the test name calls marked sent.
                Assert.Equal(2, run.Status(301));
                // 302 names no recipient in its criteria.
                Assert.Equal(5, run.Status(302));
                // Exactly one rental mail, so entry 302, which has no recipient, sent nothing.
                Assert.Single(run.Mails, m => m.Subject == "Your rental agreement");
            }
        }

        [Fact]
        public void ARentalMailWhoseBodyCannotBeFilledFromThePrintDataIsNotSentAndMarkedFailed()
        {
            using (var run = new EmailManagerRun())
            {
                // The booking's print data lacks the booking reference that the template maps.
                run.Server.Store.Rows("RentalPrintData", "RentalBookingId = 8001 AND TabelIndex = 0")[0]["Cells"] = "Rita Renter";
                // Cells is replaced before Start, so the program reads the shortened print data on
                // its only round.
                run.Start();

                Assert.DoesNotContain(run.Mails, m => m.Subject == "Your rental agreement");
                // Status 4 marks the failure, which is different from the 5 given to entries with
                // no recipient.
                Assert.Equal(4, run.Status(301));
            }
        }
    }
}
