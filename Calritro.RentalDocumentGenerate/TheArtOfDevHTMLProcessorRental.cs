/*
 * Renders HTML into a PNG image or an A4 PDF with the HtmlRenderer library. For a PDF, the HTML is
 * cut at a fixed page-break marker and each piece is rendered to its own temporary PDF beside the
 * target. That file's pages are copied into one combined document, and the file is then deleted.
 * The combined document is saved under the requested name. Both methods first create the target
 * folder if it is missing. On any error they log the input HTML and file name, then rethrow.
 */
using System;
using System.IO;
using System.Drawing.Imaging;
using TheArtOfDev.HtmlRenderer.PdfSharp;
using TheArtOfDev.HtmlRenderer.WinForms;
using Calritro.APP.Utility;
using Models = Calritro.APP.Utility.Models;
using System.Text.RegularExpressions;
using Calritro.UtilityServices;
namespace Calritro.RentalDocumentGenerate
{
    public class TheArtOfDevHTMLProcessorRental : HTMLProcessorRental
    {
        public void SaveHTMLToImage(string html, string fileName)
        {
            try
            {
                // fileName must contain a folder part, because that folder is what gets created
                // here.
                if (!Directory.Exists(Path.GetDirectoryName(fileName)))
                {
                    Directory.CreateDirectory(Path.GetDirectoryName(fileName));
                }
                var image = HtmlRender.RenderToImage(html);
                image.Save(fileName, ImageFormat.Png);
            }
            catch (Exception ex)
            {
                LogManager.LogErrorWithData(new Models.LogDetail() { Exception = ex, Message = "TheArtOfDevHTMLProcessor.SaveToImage" }, new { html, fileName });
                throw ex;
            }
        }
        public void SaveHTMLToPDF(string html, string fileName, string toolPath = null, RentalDocOrientation orientation = RentalDocOrientation.Portrait)
        {
            try
            {
                if (!Directory.Exists(Path.GetDirectoryName(fileName)))
                {
                    Directory.CreateDirectory(Path.GetDirectoryName(fileName));
                }
                // Only this exact marker text splits the HTML. A page break written any other way
                // stays inside a piece. With no marker, the array holds one element: the whole
                // HTML.
                var htmls= Regex.Split(html, "<div style='page-break-after: always'><span style='display:none'>&nbsp;</span></div>");

                PdfSharp.Pdf.PdfDocument pdfs = new PdfSharp.Pdf.PdfDocument();
                for (int i = 0; i < htmls.Length; i++)
                {
                    // A GUID name keeps temporary files from separate pieces or concurrent calls
                    // from colliding in the shared folder.
                    string fullpath = Path.Combine(Path.GetDirectoryName(fileName), Guid.NewGuid().ToString() + ".pdf");
                    // Each piece begins on a fresh A4 page with a margin of 20, so every marker
                    // forces a new page in the output.
                    var pdf = PdfGenerator.GeneratePdf(htmls[i], PdfSharp.PageSize.A4, 20);
                    pdf.Save(fullpath);
                    // Reopening the saved piece in Import mode lets its pages be added to the
                    // combined document.
                    PdfSharp.Pdf.PdfDocument inputDocument = PdfSharp.Pdf.IO.PdfReader.Open(fullpath, PdfSharp.Pdf.IO.PdfDocumentOpenMode.Import);
                    int count = inputDocument.PageCount;
                    for (int k = 0; k < count; k++)
                    {
                        PdfSharp.Pdf.PdfPage page = inputDocument.Pages[k];
                        pdfs.AddPage(page);
                    }
                    // This runs only after the copy loop, so an exception earlier in the iteration
                    // leaves the temporary file on disk.
                    File.Delete(fullpath);
                }
                pdfs.Save(fileName);
            }
            catch (Exception ex)
            {
                LogManager.LogErrorWithData(new Models.LogDetail() { Exception = ex, Message = "TheArtOfDevHTMLProcessor.SaveHTMLToPDF" }, new { html, fileName });
                throw ex;
            }
        }
    }
}
