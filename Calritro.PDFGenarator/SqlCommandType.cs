namespace Calritro.PDFGenarator
{
    /// <summary>
    /// Names the shared cData command (or pair of commands) a parameter or command text goes to.
    /// </summary>
    public enum SqlCommandType
    {
        Select,
        Insert,
        Update,
        Delete,
        InsertUpdate,
        SelectDelete,
        UpdateDelete
    }
}
