using WKSystem.WKServicesLibrary;

namespace WKSN_Library
{
    /// <summary>The suite's installation settings, from the registry (Notaro98 key, the user's before the machine's).</summary>
    public static class WKSN_Reg
    {
        /// <summary>The installation's main folder (PathMain), the user's key before the machine's.</summary>
        public static string sn_PathMain
        {
            get { return WKRegistry.GetPathMain(); }
        }

        /// <summary>The installation's local folder (LocPathMain), which holds Dati\Temp and Dati\Indice.</summary>
        public static string sn_LocPathMain
        {
            get
            {
                if (WKRegistry.ExistKeyValue(WKRegistry.HCU_RegBaseSN, "LocPathMain"))
                    return WKRegistry.GetKeyValue(WKRegistry.HCU_RegBaseSN, "LocPathMain");
                return WKRegistry.GetKeyValue(WKRegistry.HLM_RegBaseN98, "LocPathMain");
            }
        }
    }
}
