using System;
using System.IO;
using Calritro.APP.Utility.wcfMarketing;
using Xunit;

namespace Calritro.Tests.P007
{
    public class MarketingServiceClientTests
    {
        [Fact]
        public void CommunicationHistoryReachesTheMarketingServiceWithTheLogin()
        {
            // A new GUID used as ReferenceId lets this row be found among the store's other
            // history rows.
            string reference = Guid.NewGuid().ToString();
            string outbox = Path.Combine(Path.GetTempPath(), "p007-" + reference);
            using (var server = BusinessServer.Server.Start(outbox))
            {
                var client = new MarketingServiceClient();
                var employee = server.Store.Rows("tblEmployee")[0];
                // The login is built from the store's first employee, so the credentials match
                // what the server holds.
                var login = new Authentication { UserName = (string)employee["UserName"], Password = (string)employee["Password"], DealerCode = "DEMO" };

                var result = client.AddMarketingEmailtoCommunicationHistory(new CustomerCommunicationHistory
                {
                    CampaignID = 40, CampaignProspectListID = 401, CampaignEmailStatus = 5, ReceiverAddress = "ann@example.test", ReferenceId = reference
                }, login);

                // ErrorMessage is passed as the failure text, so a refused call reports its
                // reason.
                Assert.False(result.IsError, result.ErrorMessage);
                var row = server.Store.Rows("CustomerCommunicationHistory", "ReferenceId = '" + reference + "'");
                Assert.Equal("ann@example.test", Assert.Single(row)["ReceiverAddress"]);
            }
            // The outbox folder is deleted only after the server that was started on it has been
            // disposed.
            Directory.Delete(outbox, true);
        }
    }
}
