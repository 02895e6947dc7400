namespace Calritro.RentalDocumentGenerate
{
    /// <summary>
    /// Renders an HTML document to a PDF file.
    /// </summary>
    public interface HTMLProcessorRental
    {
        void SaveHTMLToPDF(string html, string fileName, string toolPath = null, RentalDocOrientation orientation = RentalDocOrientation.Portrait);
    }
}
