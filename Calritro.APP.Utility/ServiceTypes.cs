namespace Calritro.APP.Utility
{
    /// <summary>
    /// The business services the API base URL serves; ConnectionManager maps each to its .svc name.
    /// </summary>
    public enum ServiceTypes
    {
        Stock,
        Utility,
        Security,
        Customer,
        Sale,
        Payment,
        WareHouse,
        ProductSetup
    }
}
