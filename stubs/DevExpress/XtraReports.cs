/*
 * Stand-in for the commercial DevExpress XtraReports engine (DevExpress.XtraReports.UI): reports made of
 * bands holding labels, page breaks and subreports, with positions and sizes in 1/100 inch. Only the
 * members the suite calls. CreateDocument lays the bands out on pages (XtraPrinting.cs), which are
 * previewed in a plain window or exported to PDF.
 */
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Drawing.Printing;
using DevExpress.XtraPrinting;

namespace DevExpress.XtraReports.UI
{
    public enum BandKind { TopMargin, ReportHeader, PageHeader, GroupHeader, Detail, GroupFooter, ReportFooter, PageFooter, BottomMargin }

    public enum ValueSuppressType { Leave, Suppress, SuppressAndShrink, MergeByValue }

    [Flags]
    public enum VerticalAnchorStyles { None = 0, Top = 1, Bottom = 2, Both = 3 }

    public class StylePriority
    {
        public bool UseFont = true;
        public bool UseForeColor = true;
        public bool UseTextAlignment = true;
    }

    public class XRControlStyle : Component
    {
        public string Name { get; set; }
        public Font Font { get; set; }
        public Color ForeColor { get; set; } = Color.Empty;
        public PaddingInfo Padding { get; set; }
    }

    public class XRControlStyleSheet
    {
        private readonly List<XRControlStyle> m_stili = new List<XRControlStyle>();

        public void AddRange(XRControlStyle[] styles) { m_stili.AddRange(styles); }

        public XRControlStyle this[string name]
        {
            get { return m_stili.Find(s => s.Name == name); }
        }
    }

    public class XRControl : Component
    {
        private XRControlCollection m_controls;
        private Font m_font;
        private Color m_foreColor = Color.Empty;
        private TextAlignment? m_textAlignment;
        private string m_text = string.Empty;

        public XRControl Parent { get; internal set; }
        /// <summary>Never null, as in the engine: null sets "".</summary>
        public virtual string Text { get { return m_text; } set { m_text = value ?? string.Empty; } }
        public string Name { get; set; }
        public PaddingInfo Padding { get; set; }
        public int Left { get; set; }
        public int Top { get; set; }
        public virtual int Width { get; set; } = 100;
        public virtual int Height { get; set; } = 25;
        public bool WordWrap { get; set; } = true;
        public bool CanGrow { get; set; } = true;
        public bool CanShrink { get; set; }
        public bool KeepTogether { get; set; }
        public virtual bool Visible { get; set; } = true;
        public VerticalAnchorStyles AnchorVertical { get; set; }
        public string StyleName { get; set; }
        public StylePriority StylePriority { get; } = new StylePriority();

        public XRControlCollection Controls
        {
            get { return m_controls ?? (m_controls = new XRControlCollection(this)); }
        }

        public Point Location
        {
            get { return new Point(Left, Top); }
            set { Left = value.X; Top = value.Y; }
        }

        public Size Size
        {
            get { return new Size(Width, Height); }
            set { Width = value.Width; Height = value.Height; }
        }

        public Font Font
        {
            get { return m_font ?? Parent?.Font ?? new Font("Times New Roman", 9.75F); }
            set { m_font = value; }
        }

        public Color ForeColor
        {
            get { return m_foreColor.IsEmpty ? (Parent != null ? Parent.ForeColor : Color.Black) : m_foreColor; }
            set { m_foreColor = value; }
        }

        public TextAlignment TextAlignment
        {
            get { return m_textAlignment ?? (Parent != null ? Parent.TextAlignment : TextAlignment.TopLeft); }
            set { m_textAlignment = value; }
        }

        /// <summary>The report the control belongs to, for its style sheet.</summary>
        internal XtraReport RootReport
        {
            get
            {
                for (XRControl c = this; c != null; c = c.Parent)
                    if (c is XtraReport report) return report;
                return null;
            }
        }

        internal XRControlStyle Style
        {
            get { return string.IsNullOrEmpty(StyleName) ? null : RootReport?.StyleSheet[StyleName]; }
        }

        /// <summary>Font used in print: the style's one unless the control keeps its own.</summary>
        internal Font FontStampa
        {
            get
            {
                XRControlStyle style = Style;
                return style != null && style.Font != null && StylePriority.UseFont ? style.Font : Font;
            }
        }

        internal Color ColoreStampa
        {
            get
            {
                XRControlStyle style = Style;
                // Only a style's font and colour reach print here; a style's Padding is never
                // applied, unlike XtraReports, which takes padding from the style too.
                return style != null && !style.ForeColor.IsEmpty && StylePriority.UseForeColor ? style.ForeColor : ForeColor;
            }
        }
    }

    public class XRControlCollection : IEnumerable
    {
        private readonly XRControl m_owner;
        private readonly List<XRControl> m_items = new List<XRControl>();

        internal XRControlCollection(XRControl owner) { m_owner = owner; }

        public int Count { get { return m_items.Count; } }
        public XRControl this[int index] { get { return m_items[index]; } }

        public void Add(XRControl control)
        {
            control.Parent = m_owner;
            m_items.Add(control);
        }

        public void AddRange(XRControl[] controls)
        {
            foreach (XRControl c in controls) Add(c);
        }

        public void RemoveAt(int index)
        {
            m_items[index].Parent = null;
            m_items.RemoveAt(index);
        }

        public IEnumerator GetEnumerator() { return m_items.GetEnumerator(); }
        internal List<XRControl> Items { get { return m_items; } }
    }

    public class XRLabel : XRControl
    {
        public bool Multiline { get; set; }
        public ValueSuppressType ProcessNullValues { get; set; }
    }

    /// <summary>Starts a new page at its position.</summary>
    public class XRPageBreak : XRControl
    {
        public XRPageBreak() { Height = 2; }
    }

    /// <summary>Prints another report in place, its content flowing over as many pages as it needs.</summary>
    public class XRSubreport : XRControl
    {
        public XtraReport ReportSource { get; set; }
    }

    public abstract class Band : XRControl
    {
        public abstract BandKind Kind { get; }
    }

    public class DetailBand : Band { public override BandKind Kind { get { return BandKind.Detail; } } }
    public class PageHeaderBand : Band { public override BandKind Kind { get { return BandKind.PageHeader; } } }
    public class PageFooterBand : Band { public override BandKind Kind { get { return BandKind.PageFooter; } } }
    public class ReportHeaderBand : Band { public override BandKind Kind { get { return BandKind.ReportHeader; } } }

    public class BandCollection : IEnumerable
    {
        private readonly XtraReport m_report;
        private readonly List<Band> m_bands = new List<Band>();

        internal BandCollection(XtraReport report) { m_report = report; }

        /// <summary>The report's band of that kind, or null.</summary>
        public Band this[BandKind kind] { get { return m_bands.Find(b => b.Kind == kind); } }

        public void Add(Band band)
        {
            band.Parent = m_report;
            m_bands.Add(band);
        }

        public void AddRange(Band[] bands)
        {
            foreach (Band b in bands) Add(b);
        }

        public IEnumerator GetEnumerator() { return m_bands.GetEnumerator(); }
    }

    public class XtraReport : Band, ISupportInitialize
    {
        private PrintingSystem m_printingSystem;

        public XtraReport()
        {
            Bands = new BandCollection(this);
        }

        public override BandKind Kind { get { return BandKind.Detail; } }
        public BandCollection Bands { get; }
        public XRControlStyleSheet StyleSheet { get; } = new XRControlStyleSheet();
        public Margins Margins { get; set; } = new Margins(100, 100, 100, 100);
        public string Version { get; set; }
        public object DataSource { get; set; }
        /// <summary>
        /// Not read anywhere here, so the preview never draws margin lines, unlike XtraReports.
        /// </summary>
        public bool ShowPreviewMarginLines { get; set; } = true;

        public event PrintEventHandler BeforePrint;
        public event EventHandler AfterPrint;

        public PrintingSystem PrintingSystem
        {
            get { return m_printingSystem ?? (m_printingSystem = new PrintingSystem()); }
        }

        void ISupportInitialize.BeginInit() { }
        void ISupportInitialize.EndInit() { }

        /// <summary>Takes the report's margins, runs BeforePrint, lays the bands out on the printing system's pages, then runs AfterPrint.</summary>
        public void CreateDocument()
        {
            XtraPageSettings impostazioni = PrintingSystem.PageSettings;
            impostazioni.LeftMargin = Margins.Left;
            impostazioni.RightMargin = Margins.Right;
            impostazioni.TopMargin = Margins.Top;
            impostazioni.BottomMargin = Margins.Bottom;
            // Setting Cancel on the event arguments is ignored and the bands are laid out anyway,
            // unlike XtraReports, where cancelling BeforePrint stops the report from printing.
            BeforePrint?.Invoke(this, new PrintEventArgs());
            PrintingSystem.Pages.Clear();
            new ImpaginatoreReport(this, PrintingSystem).Impagina();
            AfterPrint?.Invoke(this, EventArgs.Empty);
        }

        /// <summary>Shows the document in the preview window and waits for it to be closed.</summary>
        public void ShowPreviewDialog()
        {
            if (PrintingSystem.Pages.Count == 0) CreateDocument();
            PrintingSystem.PreviewFormEx.ShowDialog();
        }

        /// <summary>Shows the document in the preview window and returns.</summary>
        public void ShowPreview()
        {
            if (PrintingSystem.Pages.Count == 0) CreateDocument();
            PrintingSystem.PreviewFormEx.Show();
        }

        public void ExportToPdf(string path)
        {
            if (PrintingSystem.Pages.Count == 0) CreateDocument();
            PrintingSystem.ExportToPdf(path);
        }

        protected override void Dispose(bool disposing)
        {
            if (disposing && m_printingSystem != null)
            {
                m_printingSystem.Dispose();
                m_printingSystem = null;
            }
            base.Dispose(disposing);
        }
    }
}
