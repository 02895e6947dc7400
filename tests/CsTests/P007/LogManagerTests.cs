/*
 * Checks that three logging paths write both the message and the exception text to a per-dealer
 * log file under the logs folder.
 */
using System;
using System.IO;
using Calritro.APP.Utility;
using Calritro.APP.Utility.Models;
using Xunit;

namespace Calritro.Tests.P007
{
    public class LogManagerTests
    {
        static string LogOf(string dealer)
        {
            string path = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "logs", "General." + dealer + ".log");
            // A missing log file reads as empty, so the checks below fail on missing text instead
            // of throwing.
            return File.Exists(path) ? File.ReadAllText(path) : "";
        }

        [Fact]
        public void ErrorsAreWrittenWithMessageAndExceptionToTheDealersLog()
        {
            // A fresh id in every message keeps these checks apart from lines left in the same log
            // files by earlier runs.
            string id = Guid.NewGuid().ToString("N");
            LogManager.LogError(new LogDetail { Message = "send " + id, Exception = new InvalidOperationException("smtp down " + id) });
            LogManager.LogConsoleErrorWithData(new LogDetail { Message = "attach " + id, Exception = new IOException("no file " + id) }, new { SaleOrderID = 42 });
            new LogManagerNew("DLR7").LogError(new LogDetail { Message = "campaign " + id, Exception = new TimeoutException("quota " + id) });

            string demo = LogOf("DEMO");
            Assert.Contains("DEMO::send " + id + ":::smtp down " + id, demo);
            Assert.Contains("DEMO::attach " + id + ":::no file " + id, demo);
            // The extra data object appears in the log as JSON next to its entry.
            Assert.Contains("\"SaleOrderID\":42", demo);
            Assert.Contains("DLR7::campaign " + id + ":::quota " + id, LogOf("DLR7"));
            // LogManagerNew writes to its own dealer's file only, so DEMO's log must not contain
            // its line.
            Assert.DoesNotContain("campaign " + id, demo);
        }
    }
}
