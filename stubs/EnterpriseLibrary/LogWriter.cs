// Stand-in for Enterprise Library's LogWriter (Microsoft.Practices.EnterpriseLibrary.Logging), which is not served:
// each entry goes, as one timestamped line, to the flat files of the listeners that the loggingConfiguration section
// gives its category (else the default category). An entry that starts with a dealer code ("CODE::...", as
// LogManager and LogManagerNew write them) goes to that dealer's own file: "General.log" becomes "General.CODE.log".
using System;
using System.Configuration;
using System.IO;
using System.Text.RegularExpressions;
using Microsoft.Practices.EnterpriseLibrary.Logging.Configuration;

namespace Microsoft.Practices.EnterpriseLibrary.Logging
{
    public class LogWriter
    {
        private static readonly object fileLock = new object();
        private readonly LoggingSettings settings = ConfigurationManager.GetSection("loggingConfiguration") as LoggingSettings;

        /// <summary>
        /// Logging is on when the application's configuration has a loggingConfiguration section.
        /// </summary>
        public bool IsLoggingEnabled()
        {
            return settings != null;
        }

        public void Write(object message, string category)
        {
            if (settings == null)
                return;
            string text = Convert.ToString(message);
            Match dealer = Regex.Match(text, @"^([^\s:{}\[\]""]+)::");
            string line = DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss") + " " + category + " " + text + Environment.NewLine;
            foreach (string fileName in settings.FileNames(category))
            {
                string path = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, Environment.ExpandEnvironmentVariables(fileName));
                if (dealer.Success)
                    path = Path.Combine(Path.GetDirectoryName(path), Path.GetFileNameWithoutExtension(path) + "." + dealer.Groups[1].Value + Path.GetExtension(path));
                lock (fileLock)
                {
                    Directory.CreateDirectory(Path.GetDirectoryName(path));
                    File.AppendAllText(path, line);
                }
            }
        }
    }
}
