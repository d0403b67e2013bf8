/*
 * Builds a bold 12-point Arial report style and formats a comma-decimal number string for
 * printing, with its integer part and two decimal digits spread out by double spaces.
 */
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
            if (!string.IsNullOrEmpty(pValore))
            {
                string[] tmpRet = pValore.Split(',');
                // The fraction is padded to at least two digits and only its first two are
                // printed: "12,5" gives "12  5  0"; "7" gives "7  0  0".
                string decimali = (tmpRet.Length > 1 ? tmpRet[1] : "").PadRight(2, '0');
                retVal = string.Format("{0}  {1}  {2}", tmpRet[0], decimali[0], decimali[1]);
            }

            return retVal;
        }
    }
}
