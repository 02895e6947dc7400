namespace Calritro.RentalDocumentGenerate
{
    /// <summary>
    /// The child rows gathered for one parent row while a repeated section of a rental template
    /// is filled: Content is the rows' HTML, Template the parent's marked block it goes into.
    /// </summary>
    public class DocSectionContainer
    {
        public int ParentId { get; set; }
        public string Content { get; set; }
        public string Template { get; set; }
        public string OriginalTemplate { get; set; }
        public string ParentTag { get; set; }
    }
}
