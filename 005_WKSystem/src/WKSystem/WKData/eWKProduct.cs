namespace WKSystem.WKData
{
    /// <summary>The products whose database a WKConnection opens; each reads its settings from its own registry key.</summary>
    public enum eWKProduct
    {
        SuiteNotaro,
        suite_notaro,
        suite_notaro_temporary,
        ManagedNET,
        WKSuiteOLAP,
        CdG,
        base_,
        DocsPaWeb,
        Protesti,
        Console,
        Notaro
    }

    public enum eWKDataProvider
    {
        SQLServer,
        SQL,
        OLEDB,
        Access
    }

    public class WKAccount
    {
        public string UserName { get; set; } = "";
        public string Password { get; set; } = "";
    }
}
