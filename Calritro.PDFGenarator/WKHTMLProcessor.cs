/*
 * Converts HTML to PDF by running the external wkhtmltopdf executable. The HTML is written to a
 * uniquely named file beside the output, and the tool runs hidden with that file and the output
 * path as quoted arguments. The temporary HTML file is deleted once the process has ended. Image
 * output is not supported and throws NotSupportedException.
 */
using System;
using System.Diagnostics;
using System.Drawing.Imaging;
using System.IO;
using TheArtOfDev.HtmlRenderer.PdfSharp;
using TheArtOfDev.HtmlRenderer.WinForms;
using PdfSharp.Pdf;
using PdfSharp.Pdf.IO;

namespace Calritro.PDFGenarator
{
    public class WKHTMLProcessor : HTMLProcessor
    {
        public void SaveHTMLToImage(string html, string fileName)
        {
            throw new NotSupportedException();
        }

        public void SaveHTMLToPDF(string html, string fileName, string toolPath = null)
        {
            string sErrorOut = string.Empty;
            string sOut = string.Empty;
            string sFileName = string.Empty;

            try
            {

                if (!Directory.Exists(Path.GetDirectoryName(fileName)))
                {
                    Directory.CreateDirectory(Path.GetDirectoryName(fileName));
                }


                String guid = System.Guid.NewGuid().ToString();
                String htmlPath = Path.Combine(Path.GetDirectoryName(fileName), guid + ".html");
                File.WriteAllText(htmlPath, html);

                // toolPath must be the directory that holds wkhtmltopdf.exe. Path.Combine throws
                // on null, so callers of this class must pass it rather than rely on the default.
                sFileName = Path.Combine(toolPath, "wkhtmltopdf.exe");

                Process oHTMLToPDFProc;
                Process oProcess = new Process();
                oProcess.StartInfo.FileName = sFileName;
                oProcess.StartInfo.Arguments = "\"" + htmlPath + "\" \"" + fileName + "\"";
                oProcess.StartInfo.UseShellExecute = false;
                oProcess.StartInfo.RedirectStandardOutput = true;
                oProcess.StartInfo.RedirectStandardError = true;
                oProcess.StartInfo.RedirectStandardInput = true;
                oProcess.StartInfo.WindowStyle = ProcessWindowStyle.Hidden;
                oProcess.StartInfo.CreateNoWindow = true;
                oProcess.StartInfo.WorkingDirectory = Path.GetDirectoryName(fileName);
                oHTMLToPDFProc = oProcess;
                oHTMLToPDFProc.Start();
                // Standard error is drained asynchronously while standard output is read to the
                // end, so neither redirected pipe can fill up and stall the child process.
                System.Threading.Tasks.Task<string> errorTask = oHTMLToPDFProc.StandardError.ReadToEndAsync();
                sOut = oHTMLToPDFProc.StandardOutput.ReadToEnd();
                sErrorOut = errorTask.Result;
                oHTMLToPDFProc.WaitForExit(60000);
                int status = oHTMLToPDFProc.ExitCode;
                oHTMLToPDFProc.Close();
                File.Delete(htmlPath);
                // A non-zero exit counts as failure only when no output file exists, so a run that
                // reports errors but still writes the PDF is treated as success.
                if (status != 0 && !File.Exists(fileName))
                {
                    throw new InvalidOperationException("wkhtmltopdf exited with code " + status + ": " + sErrorOut);
                }
            }
            catch (Exception ex)
            {

                throw ex;
            }
        }
    }
}
