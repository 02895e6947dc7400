using System;
using System.IO;
using System.Collections.Generic;
using System.Text.RegularExpressions;
using System.Linq;
using System.Diagnostics;
using System.Drawing.Imaging;
using Calritro.APP.Utility;
using Models = Calritro.APP.Utility.Models;
using Calritro.UtilityServices;
namespace Calritro.RentalDocumentGenerate
{
    /// <summary>
    /// Renders HTML to PDF by running wkhtmltopdf.exe from the given tool folder on temporary files
    /// written beside the output file.
    /// </summary>
    public class WKHTMLProcessorRental : HTMLProcessorRental
    {
        public void SaveHTMLToPDF(string html, string fileName, string toolPath = null, RentalDocOrientation orientation = RentalDocOrientation.Portrait)
        {
            string outputWK = string.Empty;
            string errorWK = string.Empty;
            string wkPath = string.Empty;
            try
            {
                // The path goes to an outside program, so callers' "\" separators are turned into
                // this system's own (no change on Windows).
                fileName = fileName.Replace('\\', Path.DirectorySeparatorChar);
                if (!Directory.Exists(Path.GetDirectoryName(fileName)))
                {
                    Directory.CreateDirectory(Path.GetDirectoryName(fileName));
                }
                string footer = null;
                string footerFilePath = null;
                // A footer runs from the start marker to the first following end marker; every
                // such block is removed from the body, but only the first becomes the page footer.
                List<string> footers = MatchWithTagAll(html, "<!--FooterStart-->", "FooterEnd-->");

                if (footers.Count() > 0)
                {
                    foreach (var h in footers)
                        html = html.Replace(h, "");

                    // The footer is written as its own standalone HTML page because the tool loads
                    // it from a file passed via --footer-html.
                    footer = "<!doctype html><html><head><script></script></head><body>" + footers.First().ToString() + "</body></html>";
                    footerFilePath = Path.Combine(Path.GetDirectoryName(fileName), Guid.NewGuid().ToString() + "_footer.html");
                    File.WriteAllText(footerFilePath, footer);
                }

                // A fresh GUID name keeps concurrent calls writing to the same folder from
                // clobbering each other's body file; the footer file gets its own GUID name too.
                var id = Guid.NewGuid().ToString();
                string htmlFilePath = Path.Combine(Path.GetDirectoryName(fileName), id + ".html");
                 File.WriteAllText(htmlFilePath, html);

                // toolPath must be given; Path.Combine throws on null, so the default value only
                // reaches the catch block.
                wkPath = Path.Combine(toolPath, "wkhtmltopdf.exe");
                string arg = "";


                arg += footer != null ? " --footer-html \"" + footerFilePath + "\" " : "";

                // Orientation is lowercased to match the tool's option values, e.g. Landscape
                // becomes "landscape"; -B 20 sets the bottom margin.
                arg += "-B 20 -O " + orientation.ToString().ToLower() + " \"" + htmlFilePath + "\" \"" + fileName + "\"";

                Process process1 = new Process()
                {
                    StartInfo = new ProcessStartInfo()
                    {
                        FileName = wkPath,
                        Arguments = arg,
                        UseShellExecute = false,
                        RedirectStandardOutput = true,
                        RedirectStandardError = true,
                        RedirectStandardInput = true,
                        WorkingDirectory = Path.GetDirectoryName(fileName)
                    }
                };
                process1.Start();
                // Standard error is read in the background while standard output is read to the end,
                // and both are kept so they appear in the error log if a later step throws.
                var errorTaskWK = process1.StandardError.ReadToEndAsync();
                outputWK = process1.StandardOutput.ReadToEnd();
                errorWK = errorTaskWK.Result;
                // The wait is capped at 60 seconds; a non-zero exit code raises when no PDF was
                // written.
                process1.WaitForExit(60000);
                int exitCodeWK = process1.ExitCode;
                process1.Close();
                File.Delete(htmlFilePath);
                if (footer != null)
                    File.Delete(footerFilePath);
                if (exitCodeWK != 0 && !File.Exists(fileName))
                {
                    throw new InvalidOperationException("wkhtmltopdf exited with code " + exitCodeWK + ": " + errorWK);
                }
            }
            catch (Exception ex)
            {
                LogManager.LogErrorWithData(new Models.LogDetail() { Exception = ex, Message = "WKHTMLProcessor.SaveHTMLToPDF" }, new { html, fileName, outputWK, errorWK });
                throw ex;
            }          
        }
        private List<string> MatchWithTagAll(string input, string start, string end)
        {
            List<string> list = new List<string>();
            // The lazy quantifier stops each match at the nearest end marker; the marker strings
            // are used as regex patterns without escaping.
            Regex regex = new Regex(start + "[0-9a-zA-Z\\w\\W\\s\\d\\D, \\n\\r\\t]+?" +  end);
            MatchCollection mc = regex.Matches(input);
            foreach (var item in mc)
            {
                list.Add(item.ToString());
            }
            return list;
        }
    }
}
