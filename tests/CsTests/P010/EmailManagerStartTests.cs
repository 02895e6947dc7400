// Test of 010's start: the email manager console (Program.Main) run as a program against the stand-in business
// server; its first round goes through 011's EmailGenerator.
using System;
using System.Diagnostics;
using System.IO;
using BusinessServer;
using Xunit;

namespace Calritro.Tests.P010
{
    public class EmailManagerStartTests
    {
        [Fact]
        public void Start_loads_the_base_data_sends_one_round_of_each_category_and_ends_on_quit()
        {
            var root = new DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory);
            while (!File.Exists(Path.Combine(root.FullName, "Calritro.sln")))
                root = root.Parent;
            string exe = Path.Combine(root.FullName, "010_CalritroUtilityServicesEmailMana", "src", "bin", "Debug", "Calritro.UtilityServices.EmailManager.exe");

            using (var server = Server.Start(Path.Combine(Path.GetTempPath(), "P010_" + Guid.NewGuid().ToString("N"))))
            {
                var program = Process.Start(new ProcessStartInfo("mono", "\"" + exe + "\"") { UseShellExecute = false, RedirectStandardInput = true, RedirectStandardOutput = true });
                program.StandardInput.WriteLine("quit");
                string output = program.StandardOutput.ReadToEnd();

                Assert.True(program.WaitForExit(120000));
                Assert.Contains("loaded data", output);
                // Every general and rental queue entry was taken up, and the campaign's prospects were mailed.
                Assert.Empty(server.Store.Rows("PendingEmail", "ProccessingStatusID = 1 AND EmailCategoryID IN (1, 3)"));
                Assert.NotEmpty(server.Store.Rows("CustomerCommunicationHistory"));
            }
        }
    }
}
