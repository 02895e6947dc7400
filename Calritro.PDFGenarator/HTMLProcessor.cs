namespace Calritro.PDFGenarator
{
    /// <summary>
    /// Turns merged welcome-letter HTML into a PDF or an image; GenaratePDF picks the processor.
    /// </summary>
    public interface HTMLProcessor
    {
        void SaveHTMLToImage(string html, string fileName);

        void SaveHTMLToPDF(string html, string fileName, string toolPath = null);
    }
}
