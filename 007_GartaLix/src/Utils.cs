/*
 * Helpers for the report layer. Some set RichTextBox line spacing through a native Win32 message
 * or spread a report label's text over one label per character. Others convert strings to Base64
 * or raw bytes and map flag values and enums to printed marks. The rest read optional child
 * elements of an XmlElement, giving a value plus a flag telling whether the field was found and
 * converted.
 */
using System;
using System.Text;
using DevExpress.XtraReports.UI;
using DevExpress.XtraPrinting;
using System.Drawing;
using System.Windows.Forms;
using System.Xml;

namespace GartaLix
{
    public static class Utils
    {
        // Codici messaggi rtf

        // Identifica il parametro dell'rtf con le proprietà da manipolare
        private const int PFM_SPACEBEFORE = 0x00000040;
        private const int PFM_SPACEAFTER = 0x00000080;
        private const int PFM_LINESPACING = 0x00000100;
        // Identifica la porzioni di testo dell'rtf cui agire
        private const int SCF_SELECTION = 0x0001;
        // Identifica il settaggio dei paragraph format
        private const int EM_SETPARAFORMAT = 0x0447;

        // Chiamata all'api nativa per l'impostazione di paragrafi nelle rtfbox
        [System.Runtime.InteropServices.DllImport("user32", CharSet = System.Runtime.InteropServices.CharSet.Auto)]
        private static extern IntPtr SendMessage(System.Runtime.InteropServices.HandleRef hWnd, int msg, int wParam, ref GartaLix.PARAFORMAT lParam);

        ///<summary>
        ///Imposta la spazio tra le righe.
        ///</summary>      
        public static void RtfSpacedText(RichTextBox pRtb, byte rule, int space)
        {
            GartaLix.PARAFORMAT pf;
            pf = new GartaLix.PARAFORMAT();
            // The control reads cbSize to know which structure it was given, so it must hold the
            // marshalled size before SendMessage.
            pf.cbSize = System.Runtime.InteropServices.Marshal.SizeOf(pf);
            // Only the line-spacing fields are flagged in the mask, so the control ignores the
            // other members of the structure.
            pf.dwMask = PFM_LINESPACING;
            pf.dyLineSpacing = space;
            pf.bLineSpacingRule = rule;

            // SCF_SELECTION makes the message act on the current selection, so selecting
            // everything first applies the spacing to the whole text.
            pRtb.SelectAll();
            SendMessage(new System.Runtime.InteropServices.HandleRef(pRtb, pRtb.Handle), EM_SETPARAFORMAT, SCF_SELECTION, ref pf);
        }

        /// <summary>
        /// Uses a fine-tuning step of 5 characters.
        /// </summary>
        public static void LabelSpaced( BandCollection pBand , BandKind pKind, XRLabel pLabel, string sNameRoot, int pSpace)
        {   
            Utils.LabelSpaced(pBand, pKind, pLabel, sNameRoot, pSpace, 5);       
        }

        /// <summary>
        /// Replaces the label's text with one new label per character, added to the band of kind
        /// pKind and named sNameRoot plus the character index.
        /// </summary>
        public static void LabelSpaced( BandCollection pBand , BandKind pKind, XRLabel pLabel, string sNameRoot, int pSpace, int pTuningFine)
        {
            int nTuningScale = 0;
            string sValToPrint = pLabel.Text;
            // The source label is emptied so only the per-character labels print its text.
            pLabel.Text = string.Empty;
            
            for (int i = 0; i < sValToPrint.Length; i++)
            {                
                XRLabel swapper = new XRLabel();
                swapper.Name = sNameRoot + i.ToString();
                // Every pTuningFine characters the accumulated left shift grows by 2; a
                // pTuningFine of 0 throws DivideByZeroException once a second character is
                // reached.
                if (i > 0 && i % pTuningFine == 0)
                {
                    nTuningScale += 2;
                }
                // With pSpace 20 and pTuningFine 5, characters 0 to 4 sit at Left+0 to Left+80,
                // character 5 at Left+98 and character 10 at Left+196.
                swapper.Left = pLabel.Left + (i * pSpace) - nTuningScale;
                swapper.Top = pLabel.Top;
                swapper.Text = sValToPrint.Substring(i, 1);
                swapper.Font = pLabel.Font;
                swapper.TextAlignment = TextAlignment.MiddleCenter;
                // Each label is sized in pixels to its single character in the source label's
                // font.
                Size sizeInPixels = TextRenderer.MeasureText(swapper.Text, swapper.Font);
                swapper.Width = sizeInPixels.Width;
                pBand[pKind].Controls.Add(swapper);
            }
        }

        /// <summary>
        /// Text is encoded as UTF-8 before Base64, so Base64Decode restores it.
        /// </summary>
        public static string Base64Encode(String plainText)
        {
            byte[] plainTextBytes = System.Text.Encoding.UTF8.GetBytes(plainText);
            return System.Convert.ToBase64String(plainTextBytes);
        }

        public static string Base64Decode(String base64EncodedData)
        {
            byte[] base64EncodedBytes = System.Convert.FromBase64String(base64EncodedData);
            return System.Text.Encoding.UTF8.GetString(base64EncodedBytes);
        }

        // Conversione in byte
        public static byte[] GetBytes(string str)
        {
            // Copies the raw UTF-16 code units, two bytes per char, in the machine's byte order,
            // with no encoding step.
            byte[] bytes = new byte[str.Length * sizeof(char)];
            System.Buffer.BlockCopy(str.ToCharArray(), 0, bytes, 0, bytes.Length);
            return bytes;
        }

        // Conversione in stringa
        public static string GetString(byte[] bytes)
        {
            // Expects an even byte count, as produced by GetBytes; each byte pair becomes one
            // char.
            char[] chars = new char[bytes.Length / sizeof(char)];
            System.Buffer.BlockCopy(bytes, 0, chars, 0, bytes.Length);
            return new string(chars);
        }

        public static string CheckBoolean(sbyte pFieldToTest)
        {
            return CheckBoolean(pFieldToTest, "X", "");
        }

        /// <summary>
        /// Only the value 1 counts as true; 0, negative and any other value give pResultFalse.
        /// </summary>
        public static string CheckBoolean(sbyte pFieldToTest , string pResultTrue, string pResultFalse)
        {
              if (pFieldToTest == (sbyte)1)
                return pResultTrue;
              return pResultFalse;
        }

        /// <summary>
        /// Prints "1" only for NUOVAISTANZA and an empty string for every other value.
        /// </summary>
        public static string CheckBoolean(FrontespizioSUC_TypeTipoDichiarazioneEventiEccezionali pFieldToTest)
        {
            if (pFieldToTest != FrontespizioSUC_TypeTipoDichiarazioneEventiEccezionali.NUOVAISTANZA)
                return "";
            return "1";
        }
        #region Metodi di lettura da file XML

        /// <summary>
        /// When the element has no child with that name and namespace, the lookup yields null and
        /// the resulting exception is swallowed, so the result is null with bSpecified false; an
        /// empty pField skips the lookup.
        /// </summary>
        public static string CheckField(XmlElement el, string pNameSpace , string pField , out bool bSpecified)
        {
            string res = null;
            bool bSpecifiedTmp = false;
            if (pField != string.Empty)
            {
                try
                {
                    res = el[pField , pNameSpace].InnerText;
                    bSpecifiedTmp = true;
                }
                catch { }
            }
            bSpecified = bSpecifiedTmp;
            return res;
        }
        /// <summary>
        /// Text that is missing, not numeric or outside -128..127 gives 0 with bSpecified false.
        /// </summary>
        public static sbyte CheckFieldBool(XmlElement el, string pNameSpace, string pField, out bool bSpecified)
        {
            bool bSpecifiedTmp = false;
            sbyte res = 0;
            if (pField != string.Empty)
            {
                try
                {
                    res = Convert.ToSByte(el[pField , pNameSpace].InnerText);
                    bSpecifiedTmp = true;
                }
                catch { }
            }
            bSpecified = bSpecifiedTmp;
            return res;
        }

        public static T CheckFieldEnum<T>(XmlElement el, string pNameSpace, string pField, out bool bSpecified)
        {
            T res = default(T);
            bool bSpecifiedTmp = false;
            if (pField != string.Empty)
            {
                try
                {
                    // Enum.Parse matches member names case-sensitively; any parse failure leaves
                    // default(T) and bSpecified false.
                    res =  (T)Enum.Parse(typeof(T), el[pField, pNameSpace].InnerText);
                    bSpecifiedTmp = true;
                }
                catch { }
            }
            bSpecified = bSpecifiedTmp;
            return res;
        }

        /// <summary>
        /// Matches the element text against each member's XmlEnum name, ignoring case, instead of
        /// the member name.
        /// </summary>
        public static T CheckFieldEnumAttrib<T>(XmlElement el, string pNameSpace, string pField, out bool bSpecified)
        {
            T res = default(T);
            bool bSpecifiedTmp = false;
            if (pField != string.Empty)
            {
                try
                {
                    foreach (object i in Enum.GetValues(typeof(T)))
                    {
                        T valEnum = (T)i;
                        if (GetXmlAttrNameFromEnumValue(valEnum).Equals(el[pField, pNameSpace].InnerText, StringComparison.OrdinalIgnoreCase))
                        {
                            res = (T)i;
                            break;
                        }
                    }
                    // Set whenever the loop completes, so a present element with no matching
                    // member yields default(T) with bSpecified true.
                    bSpecifiedTmp = true;
                }
                catch { }
            }
            bSpecified = bSpecifiedTmp;
            return res;
        }

        /// <summary>
        /// Reads the XmlEnum attribute on the enum member via reflection; a member without one
        /// makes the [0] index throw, which CheckFieldEnumAttrib catches.
        /// </summary>
        public static string GetXmlAttrNameFromEnumValue<T>(T pEnumVal)
        {            
            Type sType = pEnumVal.GetType();            
            string pEnumValName = Enum.GetName(typeof(T), pEnumVal);                                    
            
            System.Reflection.FieldInfo fi = sType.GetField(pEnumValName);
            
            System.Xml.Serialization.XmlEnumAttribute attrs =
                (System.Xml.Serialization.XmlEnumAttribute)fi.GetCustomAttributes(typeof(System.Xml.Serialization.XmlEnumAttribute), false)[0];                        



            return attrs.Name;
        }
        
        /// <summary>
        /// Members carrying a Description attribute are matched only by that text, the others only
        /// by member name; with no match the result is default(T).
        /// </summary>
        public static T GetValueFromDescription<T>(string description)
        {
            var type = typeof(T);
            if (!type.IsEnum)
            {
                throw new InvalidOperationException();
            }

            foreach (var field in type.GetFields())
            {
                if (Attribute.GetCustomAttribute(field,
                    typeof(System.ComponentModel.DescriptionAttribute)) is System.ComponentModel.DescriptionAttribute attribute)
                {
                    if (attribute.Description == description)
                    {
                        return (T)field.GetValue(null);
                    }
                }
                else
                {
                    if (field.Name == description)
                    {
                        return (T)field.GetValue(null);
                    }
                }
            }

            return default(T);
        }

        #endregion

    }
}
