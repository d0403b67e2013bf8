/*
 * Draws a window whose top 36 pixels are painted by hand as a coloured strip with an optional icon
 * and the form's caption, over a child panel that fills the rest. Setting the header colours or
 * icon, or changing Text, invalidates the form, so the next OnPaint redraws the strip from the
 * stored fields. Derived forms put their controls in panelcontrols.
 */
using System;
using System.Drawing;
using System.Windows.Forms;

namespace WKSystem.WKUI
{
    /// <summary>
    /// The suite's flat window: a header strip 36 pixels high in HeaderBackColor, with HeaderIcon and the
    /// form's Text in HeaderForeColor, and under it panelcontrols, the panel the derived forms fill.
    /// </summary>
    public class WKFlatForm : Form
    {
        private const int AltezzaTestata = 36;
        private Color _headerBackColor = SystemColors.Highlight;
        private Color _headerForeColor = SystemColors.HighlightText;
        private Image _headerIcon;

        protected Panel panelcontrols;

        public WKFlatForm()
        {
            // Double buffering avoids flicker on repaint; ResizeRedraw repaints the whole client
            // area on resize, so the strip widens with the window.
            SetStyle(ControlStyles.OptimizedDoubleBuffer | ControlStyles.ResizeRedraw, true);
            BackColor = Color.White;
            panelcontrols = new Panel();
            panelcontrols.Name = "panelcontrols";
            panelcontrols.Location = new Point(3, AltezzaTestata);
            // Sized from the client area at construction, with 3-pixel margins left, right and
            // bottom: a 300x200 client gives a 294x161 panel. The anchors then keep those margins.
            panelcontrols.Size = new Size(ClientSize.Width - 6, ClientSize.Height - AltezzaTestata - 3);
            panelcontrols.Anchor = AnchorStyles.Top | AnchorStyles.Bottom | AnchorStyles.Left | AnchorStyles.Right;
            Controls.Add(panelcontrols);
        }

        public Color HeaderBackColor
        {
            get { return _headerBackColor; }
            set { _headerBackColor = value; Invalidate(); }
        }

        public Color HeaderForeColor
        {
            get { return _headerForeColor; }
            set { _headerForeColor = value; Invalidate(); }
        }

        public Image HeaderIcon
        {
            get { return _headerIcon; }
            set { _headerIcon = value; Invalidate(); }
        }

        protected override void OnTextChanged(EventArgs e)
        {
            base.OnTextChanged(e);
            Invalidate();
        }

        protected override void OnPaint(PaintEventArgs e)
        {
            base.OnPaint(e);
            Rectangle testata = new Rectangle(0, 0, ClientSize.Width, AltezzaTestata);
            using (SolidBrush sfondo = new SolidBrush(_headerBackColor))
                e.Graphics.FillRectangle(sfondo, testata);
            // The caption starts 8 pixels in; an icon drawn from 8 to 32 pushes it to 38.
            int x = 8;
            if (_headerIcon != null)
            {
                e.Graphics.DrawImage(_headerIcon, new Rectangle(x, 6, 24, 24));
                x += 30;
            }
            // The caption is vertically centred in the strip and ends in an ellipsis when it is
            // too wide.
            using (Font carattere = new Font(Font.FontFamily, 12F, FontStyle.Bold))
                TextRenderer.DrawText(e.Graphics, Text, carattere, new Rectangle(x, 0, testata.Width - x, AltezzaTestata),
                                      _headerForeColor, TextFormatFlags.VerticalCenter | TextFormatFlags.Left | TextFormatFlags.EndEllipsis);
        }
    }
}
