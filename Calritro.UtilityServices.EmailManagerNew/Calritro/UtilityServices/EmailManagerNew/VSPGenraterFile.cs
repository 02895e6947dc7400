namespace Calritro.UtilityServices.EmailManagerNew
{
    /// <summary>
    /// The despatch export file format asked of DespatchList.
    /// </summary>
    public enum VSPGenraterFile
    {
        F2 = 2
    }
}
