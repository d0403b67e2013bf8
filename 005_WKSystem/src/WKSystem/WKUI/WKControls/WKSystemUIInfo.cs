using System.Drawing;
using DevComponents.DotNetBar;

namespace WKSystem.WKUI.WKControls
{
    /// <summary>The suite's shared look: the named button colour tables the forms' ButtonX take by CustomColorName.</summary>
    public static class WKSystemUIInfo
    {
        /// <summary>
        /// Registers under name the colours of an Office-style button: text and background, text and
        /// background under the mouse, border.
        /// </summary>
        public static void CreateButtonTableSchemaOffice(string name, Color testo, Color sfondo, Color testoMouseOver, Color sfondoMouseOver, Color bordo)
        {
            ButtonX.CustomColorTables[name] = new Color[] { testo, sfondo, testoMouseOver, sfondoMouseOver, bordo };
        }
    }
}
