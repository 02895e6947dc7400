namespace Calritro.RentalDocumentGenerate
{
    /// <summary>
    /// One request to RentalAttachmentGenerator.GenerateRentalReport: the document to make, the
    /// HTML-to-PDF renderer (2 = wkhtmltopdf from wkhtmltopdfpath, any other value the built-in
    /// renderer) and the login and base address of the services the data comes from.
    /// </summary>
    public class GenerateRentalReportParam
    {
        public int HtmlProcessorType { get; set; }
        public string wkhtmltopdfpath { get; set; }
        public RentalOrderDocumentModel Document { get; set; }
        public string Username { get; set; }
        public string Password { get; set; }
        public string DealerCode { get; set; }
        public string BaseServiceURL { get; set; }
        public int EmployeeId { get; set; }
        public bool bReprint { get; set; }
    }
}
