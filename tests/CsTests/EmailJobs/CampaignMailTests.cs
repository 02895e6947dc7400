/*
 * Runs the email manager twice over one campaign. It checks that the batch size splits sending
 * across rounds, and that the round which sends the last prospect writes history and completes the
 * campaign.
 */
using System.Data;
using System.Linq;
using Xunit;

namespace Calritro.Tests.EmailJobs
{
    public class CampaignMailTests
    {
        [Fact]
        public void ACampaignIsSentInBatchesWrittenToHistoryAndCompleted()
        {
            using (var run = new EmailManagerRun())
            {
                run.Start();
                // The campaign's batch size is 2 of its 3 prospects: the queue entry waits for the rest.
                Assert.Equal(2, run.Mails.Count(m => m.Subject.StartsWith("Spring offers")));
                // After the first round the entry is still at status 1, because one prospect has
                // not been sent yet.
                Assert.Equal(1, run.Status(201));

                // The next round sends the last prospect through the Amazon SES stand-in (system setting 1040).
                run.Server.Store.Rows("SystemSetting", "ObjectID = 1040")[0]["Value"] = "true";
                run.Start();

                var cara = run.MailTo("cara@contoso.example.test");
                Assert.Equal("Spring offers for Contoso Ltd", cara.Subject);
                Assert.Contains("Hello Cara,", cara.HtmlBody);
                Assert.Equal(3, run.Mails.Count(m => m.Subject.StartsWith("Spring offers")));

                var history = run.Server.Store.Rows("CustomerCommunicationHistory");
                // There is exactly one history row per prospect across both rounds, so the first
                // batch was not sent a second time.
                Assert.Equal(new[] { 401, 402, 403 }, history.Select(r => (int)r["CampaignProspectListID"]).OrderBy(i => i));
                Assert.All(history, r => Assert.Equal(5, (int)r["CampaignEmailStatus"]));
                // Only the prospect sent after setting 1040 was turned on is checked for a stored
                // message id.
                Assert.False(history.Single(r => (int)r["CampaignProspectListID"] == 403).IsNull("AmazonMessageId"));
                Assert.Equal(2, run.Status(201));
                Assert.True((bool)run.Server.Store.Rows("Campaign", "CampaignID = 40")[0]["bCompleted"]);
            }
        }
    }
}
