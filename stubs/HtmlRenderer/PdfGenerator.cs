// Stand-in for TheArtOfDev.HtmlRenderer.PdfSharp.PdfGenerator (not served): wkhtmltopdf renders
// the HTML, and the result comes back as a PDFsharp document.
using System.IO;
using PdfSharp;
using PdfSharp.Pdf;
using PdfSharp.Pdf.IO;

namespace TheArtOfDev.HtmlRenderer.PdfSharp
{
    public static class PdfGenerator
    {
        /// <summary>
        /// Lays the HTML out on pages of the given size, with the margin in points on every side.
        /// </summary>
        public static PdfDocument GeneratePdf(string html, PageSize pageSize, int margin = 20)
        {
            string options = "-s " + pageSize + " -T " + margin + "pt -B " + margin + "pt -L " + margin + "pt -R " + margin + "pt";
            byte[] pdf = WkhtmlTool.Render("wkhtmltopdf", html, options, ".pdf");
            return PdfReader.Open(new MemoryStream(pdf), PdfDocumentOpenMode.Modify);
        }
    }
}
