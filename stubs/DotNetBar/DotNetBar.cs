// Stand-in for DevComponents DotNetBar (a commercial WinForms control library that can't be had here):
// ButtonX, PanelEx and LabelX as plain WinForms controls, with the members 004_TorreTo sets.
using System.Collections.Generic;
using System.Drawing;
using System.Windows.Forms;

namespace DevComponents.DotNetBar
{
    public enum eButtonColor { Office2007WithBackground, OrangeWithBackground }

    public enum eImagePosition { Left, Right, Top, Bottom }

    public enum eDotNetBarStyle { Office2007 }


    /// <summary>A button; with CustomColorName it takes the colours registered under that name.</summary>
    public class ButtonX : Button
    {
        /// <summary>The custom colour tables by name: text and background, then text and background under the mouse, then the border.</summary>
        public static readonly Dictionary<string, Color[]> CustomColorTables = new Dictionary<string, Color[]>();

        private string _customColorName = "";

        public eButtonColor ColorTable { get; set; }
        public eImagePosition ImagePosition { get; set; }

        public string CustomColorName
        {
            get { return _customColorName; }
            set
            {
                _customColorName = value ?? "";
                Color[] colori;
                if (!CustomColorTables.TryGetValue(_customColorName, out colori)) return;
                FlatStyle = FlatStyle.Flat;
                ForeColor = colori[0];
                BackColor = colori[1];
                FlatAppearance.MouseOverBackColor = colori[3];
                FlatAppearance.BorderColor = colori[4];
            }
        }

        /// <summary>The custom colours win over the designer's ForeColor, as the custom table does.</summary>
        public override Color ForeColor
        {
            get { return base.ForeColor; }
            set
            {
                Color[] colori;
                base.ForeColor = CustomColorTables.TryGetValue(_customColorName, out colori) ? colori[0] : value;
            }
        }
    }

    public class ColorEx
    {
        public Color Color { get; set; }
        public eColorSchemePart ColorSchemePart { get; set; }
    }

    public class ItemStyle
    {
        public StringAlignment Alignment { get; set; }
        public ColorEx BackColor1 { get; } = new ColorEx();
        public ColorEx BackColor2 { get; } = new ColorEx();
        public ColorEx BorderColor { get; } = new ColorEx();
        public ColorEx ForeColor { get; } = new ColorEx();
        public int GradientAngle { get; set; }
    }

    /// <summary>A panel; its background is the parent's where the style's colour is transparent.</summary>
    public class PanelEx : Panel
    {
        public ItemStyle Style { get; } = new ItemStyle();
        public Color CanvasColor { get; set; }
        public eDotNetBarStyle ColorSchemeStyle { get; set; }
    }

    public class LabelX : Label
    {
    }
}
