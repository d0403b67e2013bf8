using System;
using DevExpress.XtraReports.UI;
using System.Drawing;
using System.Windows.Forms;

namespace GartaLix
{
    public static class PrintUtils
    {
        public static XRControlStyle StyleBlackNormal()
        {
            XRControlStyle styleLabel = new XRControlStyle();
            styleLabel.Font = new Font("Arial", 12, FontStyle.Bold);
            return styleLabel;
        }

        public static string ValoreQuota(string pValore)
        {
            string retVal = string.Empty;
            if (pValore != string.Empty)
            {
                string[] tmpRet = pValore.Split(',');
                retVal = string.Format("{0}  {1}  {2}", tmpRet[0], tmpRet[1][0], tmpRet[1][1]);
            }

            return retVal;
        }
    }
}
