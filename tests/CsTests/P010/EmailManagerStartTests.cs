// Tests of 010's start: the email manager console (Program.Main) run as a program, against the stand-in business
// server and without it; its round goes through 011's EmailGenerator.
using System;
using System.IO;
using BusinessServer;
using Calritro.Tests.EmailJobs;
using Xunit;

namespace Calritro.Tests.P010
{
    public class EmailManagerStartTests
    {
        [Fact]
        public void Start_loads_the_base_data_sends_one_round_of_each_category_and_ends_on_quit()
        {
            string outbox = Path.Combine(Path.GetTempPath(), "P010_" + Guid.NewGuid().ToString("N"));
            using (var server = Server.Start(outbox, EmailManagerRun.ProgramDir))
            {
                Assert.Contains("loaded data", EmailManagerRun.StartAndQuit());
                // Every general and rental queue entry was taken up, and the campaign's prospects were mailed.
                Assert.Empty(server.Store.Rows("PendingEmail", "ProccessingStatusID = 1 AND EmailCategoryID IN (1, 3)"));
                Assert.NotEmpty(server.Store.Rows("CustomerCommunicationHistory"));
            }
            Directory.Delete(outbox, true);
        }

        [Fact]
        public void Start_without_the_server_logs_the_failure_and_stops_before_any_send()
        {
            string log = Path.Combine(EmailManagerRun.ProgramDir, "Logs", "General.D001.log");
            long before = File.Exists(log) ? new FileInfo(log).Length : 0;

            Assert.Contains("Base data not loaded, stopping", EmailManagerRun.StartAndQuit());

            string written;
            using (var reader = new StreamReader(log))
            {
                reader.BaseStream.Seek(before, SeekOrigin.Begin);
                written = reader.ReadToEnd();
            }
            Assert.Contains("LoadBasicData", written);
            Assert.DoesNotContain("Program.Send", written);
        }
    }
}
