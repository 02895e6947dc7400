/*
 * Converts HTML to a PNG image or to an A4 PDF with the HtmlRenderer library, and creates the
 * output directory first if it does not exist. For PDF output, the HTML is cut at a fixed
 * page-break marker and each piece is rendered as its own PDF into a temporary file beside the
 * output. The pages of every piece are then copied in order into one document, which is saved at
 * the end.
 */
using System;
using System.IO;
using System.Text.RegularExpressions;
using PdfSharp.Pdf;
using PdfSharp.Pdf.IO;
using TheArtOfDev.HtmlRenderer.PdfSharp;
using TheArtOfDev.HtmlRenderer.WinForms;

namespace Calritro.PDFGenarator
{
    public class TheArtOfDevHTMLProcessor : HTMLProcessor
    {
        public void SaveHTMLToImage(string html, string fileName)
        {
            try
            {
                // fileName must contain a directory part, because that directory is checked and
                // created here.
                if (!Directory.Exists(Path.GetDirectoryName(fileName)))
                {
                    Directory.CreateDirectory(Path.GetDirectoryName(fileName));
                }
                var image = HtmlRender.RenderToImage(html, 0, 0);

                // The image is always written as PNG, whatever extension fileName has.
                image.Save(fileName, System.Drawing.Imaging.ImageFormat.Png);
            }
            catch (Exception ex)
            {

                throw ex;
            }
        }

        public void SaveHTMLToPDF(string html, string fileName, string toolPath = null)
        {
            try
            {
                if (!Directory.Exists(Path.GetDirectoryName(fileName)))
                {
                    Directory.CreateDirectory(Path.GetDirectoryName(fileName));
                }
                // The pattern holds no regex metacharacters, so the marker is matched literally.
                // HTML with no marker gives one piece, and N markers give N+1 pieces.
                var SeparatorSplitter = Regex.Split(html, "<div style='page-break-after: always'><span style='display:none'>&nbsp;</span></div>");
                var FinalDocument = new PdfDocument();

                for (int i = 0; i < SeparatorSplitter.Length; i++)
                {
                    String TempFileName = Path.Combine(Path.GetDirectoryName(fileName), System.Guid.NewGuid().ToString() + ".pdf");
                    var pdf = TheArtOfDev.HtmlRenderer.PdfSharp.PdfGenerator.GeneratePdf(SeparatorSplitter[i], PdfSharp.PageSize.A4);
                    pdf.Save(TempFileName);

                    //Add current Document Pages to Actual Document
                    var TempPdfDoc = PdfReader.Open(TempFileName, PdfDocumentOpenMode.Import);
                    int count = TempPdfDoc.PageCount;
                    for (int idx = 0; idx < count; idx++)
                    {
                        PdfSharp.Pdf.PdfPage page = TempPdfDoc.Pages[idx];
                        // Pages can be added to another document only from one opened in Import
                        // mode, which is why each piece is saved to a temporary file and reopened.
                        FinalDocument.AddPage(page);
                    }
                    File.Delete(TempFileName);
                }
                FinalDocument.Save(fileName);
            }
            catch (Exception ex)
            {
                throw ex;
            }
        }
    }
}
