// Stand-in for the HtmlRenderer (TheArtOfDev) engine, which is not served: the HTML is written
// to a temporary file (UTF-8) and rendered by Debian's wkhtmltopdf / wkhtmltoimage, found on the PATH.
using System;
using System.Diagnostics;
using System.IO;

namespace TheArtOfDev.HtmlRenderer
{
    internal static class WkhtmlTool
    {
        /// <summary>
        /// Renders the HTML with the named tool and returns the bytes of the file it wrote.
        /// </summary>
        internal static byte[] Render(string tool, string html, string options, string extension)
        {
            string basePath = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString());
            string htmlPath = basePath + ".html";
            string outPath = basePath + extension;
            File.WriteAllText(htmlPath, html ?? string.Empty);
            try
            {
                ProcessStartInfo startInfo = new ProcessStartInfo(tool, "-q --encoding utf-8 " + options + " \"" + htmlPath + "\" \"" + outPath + "\"");
                startInfo.UseShellExecute = false;
                startInfo.RedirectStandardError = true;
                using (Process process = Process.Start(startInfo))
                {
                    string error = process.StandardError.ReadToEnd();
                    process.WaitForExit();
                    if (!File.Exists(outPath))
                        throw new InvalidOperationException(tool + " failed: " + error);
                }
                return File.ReadAllBytes(outPath);
            }
            finally
            {
                File.Delete(htmlPath);
                File.Delete(outPath);
            }
        }
    }
}
