namespace Calritro.RentalDocumentGenerate
{
    /// <summary>
    /// Page orientation of a rendered rental document; its lower-cased name is the value of
    /// wkhtmltopdf's -O option.
    /// </summary>
    public enum RentalDocOrientation
    {
        Portrait,
        Landscape
    }
}
