// Stand-in for the office-document-to-PDF converter library (CalritroOpenOfficePrintPDF.ExportToPdf) that 001 and
// 003 call and that is not here: it hands the document on to LibreOffice, `soffice --headless --convert-to pdf`.
using System;
using System.Diagnostics;
using System.IO;

namespace CalritroOpenOfficePrintPDF
{
    public class ExportToPdf
    {
        /// <summary>Writes the PDF of the office document sourceFile to pdfFile.</summary>
        public void ConvertToPdf(string sourceFile, string pdfFile)
        {
            string outDir = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"));
            Directory.CreateDirectory(outDir);
            try
            {
                // Its own profile, so a LibreOffice the user has open does not take the job over.
                string profile = new Uri(Path.Combine(Path.GetTempPath(), "CalritroOpenOfficePrintPDF")).AbsoluteUri;
                var start = new ProcessStartInfo("soffice", string.Format(
                    "-env:UserInstallation={0} --headless --convert-to pdf --outdir \"{1}\" \"{2}\"", profile, outDir, Path.GetFullPath(sourceFile)))
                {
                    UseShellExecute = false,
                    RedirectStandardOutput = true,
                    RedirectStandardError = true
                };
                string output;
                using (Process soffice = Process.Start(start))
                {
                    output = soffice.StandardOutput.ReadToEnd() + soffice.StandardError.ReadToEnd();
                    soffice.WaitForExit();
                }
                string made = Path.Combine(outDir, Path.GetFileNameWithoutExtension(sourceFile) + ".pdf");
                if (!File.Exists(made))
                    throw new IOException("LibreOffice made no PDF of " + sourceFile + ": " + output.Trim());
                if (File.Exists(pdfFile)) File.Delete(pdfFile);
                File.Move(made, pdfFile);
            }
            finally
            {
                Directory.Delete(outDir, true);
            }
        }
    }
}
