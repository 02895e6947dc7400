using System;
using System.Collections.Generic;
using System.Diagnostics;
using System.IO;
using System.Linq;
using System.Text.RegularExpressions;
using BusinessServer;
using MimeKit;

namespace Calritro.Tests.EmailJobs
{
    /// <summary>
    /// Starts the email manager (010's program, from its own build folder) as a user does, against the
    /// stand-in business server and SMTP receiver, and reads what it left in the outbox and the server's store.
    /// </summary>
    sealed class EmailManagerRun : IDisposable
    {
        public static readonly string ProgramDir = Path.Combine(Root(), "Calritro.UtilityServices.EmailManager", "bin", "Debug");
        readonly string outbox = Path.Combine(Path.GetTempPath(), "emailjobs-" + Guid.NewGuid().ToString("N"));
        public Server Server { get; private set; }

        public EmailManagerRun()
        {
            Server = Server.Start(outbox, ProgramDir);
        }

        /// <summary>One start of the program: its first round of rental, general and campaign mail, then "quit".</summary>
        public void Start()
        {
            StartAndQuit();
        }

        /// <summary>Starts the program, types "quit" and returns what it printed once it has ended.</summary>
        public static string StartAndQuit()
        {
            var start = new ProcessStartInfo("mono", "\"" + Path.Combine(ProgramDir, "Calritro.UtilityServices.EmailManager.exe") + "\"")
            {
                WorkingDirectory = ProgramDir,
                UseShellExecute = false,
                RedirectStandardInput = true,
                RedirectStandardOutput = true
            };
            start.EnvironmentVariables["MONO_IOMAP"] = "all";
            using (var program = Process.Start(start))
            {
                var output = program.StandardOutput.ReadToEndAsync();
                program.StandardInput.WriteLine("quit");
                if (!program.WaitForExit(300000))
                {
                    program.Kill();
                    throw new TimeoutException("the email manager did not finish its round");
                }
                return output.Result;
            }
        }

        public List<MimeMessage> Mails
        {
            get { return Directory.GetFiles(outbox, "*.eml").OrderBy(f => f).Select(f => MimeMessage.Load(f)).ToList(); }
        }

        public MimeMessage MailTo(string address)
        {
            return Mails.Single(m => m.To.Mailboxes.Any(b => b.Address == address));
        }

        public int Status(long pendingEmailId)
        {
            return (int)Server.Store.Rows("PendingEmail", "ObjectID = " + pendingEmailId)[0]["ProccessingStatusID"];
        }

        public static byte[] Content(MimeEntity attachment)
        {
            var bytes = new MemoryStream();
            ((MimePart)attachment).Content.DecodeTo(bytes);
            return bytes.ToArray();
        }

        /// <summary>The text of a PDF attachment as poppler's pdftotext reads it, its white space runs made single spaces.</summary>
        public static string PdfText(MimeEntity attachment)
        {
            var file = Path.GetTempFileName();
            try
            {
                File.WriteAllBytes(file, Content(attachment));
                using (var pdftotext = Process.Start(new ProcessStartInfo("pdftotext", "\"" + file + "\" -") { UseShellExecute = false, RedirectStandardOutput = true }))
                    return Regex.Replace(pdftotext.StandardOutput.ReadToEnd(), @"\s+", " ");
            }
            finally
            {
                File.Delete(file);
            }
        }

        public void Dispose()
        {
            Server.Dispose();
            Directory.Delete(outbox, true);
        }

        static string Root()
        {
            for (var d = new DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory); d != null; d = d.Parent)
                if (File.Exists(Path.Combine(d.FullName, "Calritro.sln"))) return d.FullName;
            throw new DirectoryNotFoundException("Calritro.sln");
        }
    }
}
