namespace Calritro.UtilityServices.EmailManagerNew
{
    /// <summary>
    /// A header line added to an outgoing mail.
    /// </summary>
    public class EmailHeader
    {
        public string Name { get; set; }
        public string Value { get; set; }
    }
}
