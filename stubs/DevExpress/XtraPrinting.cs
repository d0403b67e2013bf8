/*
 * Stand-in for the commercial DevExpress XtraPrinting renderer: the printing system of a report, its
 * pages (labels laid out in 1/100 inch over an optional watermark image), the export of the pages to
 * PDF through iTextSharp.LGPLv2.Core, and a plain preview window whose toolbar is a BarManager
 * (XtraBars.cs). Only the members the suite calls.
 */
using System;
using System.Collections;
using System.Collections.Generic;
using System.Drawing;
using System.Drawing.Imaging;
using System.IO;
using System.Linq;
using System.Windows.Forms;
using DevExpress.XtraBars;
using DevExpress.XtraPrinting.Drawing;
using DevExpress.XtraPrinting.Preview;
using DevExpress.XtraReports.UI;

namespace DevExpress.XtraPrinting
{
    public enum TextAlignment { TopLeft, TopCenter, TopRight, MiddleLeft, MiddleCenter, MiddleRight, BottomLeft, BottomCenter, BottomRight }

    public struct PaddingInfo
    {
        public PaddingInfo(int left, int right, int top, int bottom, float dpi)
        {
            Left = left; Right = right; Top = top; Bottom = bottom; Dpi = dpi;
        }

        public int Left { get; set; }
        public int Right { get; set; }
        public int Top { get; set; }
        public int Bottom { get; set; }
        public float Dpi { get; set; }
    }

    public class PdfExportOptions
    {
        /// <summary>Pages to export, numbered from 1: "3", "1-10"; empty for all.</summary>
        public string PageRange { get; set; } = string.Empty;
    }

    /// <summary>Page size and margins in 1/100 inch (A4).</summary>
    public class XtraPageSettings
    {
        public int TopMargin { get; set; }
        public int BottomMargin { get; set; }
        public int RightMargin { get; set; }
        internal int LeftMargin { get; set; }
        /// <summary>
        /// The page is always A4 portrait, unlike XtraPrinting, whose page size follows the paper
        /// kind and orientation set for the report.
        /// </summary>
        internal int PageWidth { get { return 827; } }
        internal int PageHeight { get { return 1169; } }
    }

    /// <summary>A label as placed on a page: bounds in 1/100 inch from the page's top left corner.</summary>
    internal class ElementoStampa
    {
        public RectangleF Area;
        public string Testo;
        public Font Font;
        public Color Colore;
        public TextAlignment Allineamento;
        public bool ACapo;
        public PaddingInfo Padding;
    }

    public class Page
    {
        internal readonly List<ElementoStampa> Elementi = new List<ElementoStampa>();
        internal Watermark Watermark { get; private set; }

        public void AssignWatermark(Watermark watermark) { Watermark = watermark; }
    }

    public class PageList : IEnumerable
    {
        private readonly List<Page> m_pagine = new List<Page>();

        public int Count { get { return m_pagine.Count; } }
        public Page this[int index] { get { return m_pagine[index]; } }
        internal void Add(Page page) { m_pagine.Add(page); }
        internal void Clear() { m_pagine.Clear(); }
        public IEnumerator GetEnumerator() { return m_pagine.GetEnumerator(); }
    }

    public class PrintingSystem : IDisposable
    {
        private PrintPreviewFormEx m_preview;

        public XtraPageSettings PageSettings { get; } = new XtraPageSettings();
        public PageList Pages { get; } = new PageList();

        public PrintPreviewFormEx PreviewFormEx
        {
            get { return m_preview ?? (m_preview = new PrintPreviewFormEx(this)); }
        }

        public void ExportToPdf(string path)
        {
            ExportToPdf(path, new PdfExportOptions());
        }

        public void ExportToPdf(string path, PdfExportOptions options)
        {
            ScrittorePdf.Scrivi(this, path, PagineRichieste(options.PageRange));
        }

        /// <summary>Indexes (from 0) of the pages a range such as "1-10" names; all pages when it is empty.</summary>
        internal List<int> PagineRichieste(string range)
        {
            // Only one page number or one dash range is read. A list such as "1,3,5-7", which
            // XtraPrinting accepts, splits into "1,3,5" and "7", and int.Parse then throws a
            // FormatException.
            string[] estremi = string.IsNullOrWhiteSpace(range) ? new[] { "1", Pages.Count.ToString() } : range.Split('-');
            int da = int.Parse(estremi[0].Trim());
            int a = estremi.Length > 1 ? int.Parse(estremi[1].Trim()) : da;
            List<int> pagine = new List<int>();
            for (int n = Math.Max(da, 1); n <= Math.Min(a, Pages.Count); n++) pagine.Add(n - 1);
            return pagine;
        }

        /// <summary>Draws a page on a bitmap, scale pixels per 1/100 inch.</summary>
        internal Bitmap DisegnaPagina(int index, float scala)
        {
            Page pagina = Pages[index];
            Bitmap bmp = new Bitmap((int)(PageSettings.PageWidth * scala), (int)(PageSettings.PageHeight * scala));
            bmp.SetResolution(100 * scala, 100 * scala);
            using (Graphics g = Graphics.FromImage(bmp))
            {
                g.Clear(Color.White);
                Watermark w = pagina.Watermark;
                if (w != null && w.Image != null) g.DrawImage(w.Image, 0, 0, bmp.Width, bmp.Height);
                g.ScaleTransform(scala, scala);
                foreach (ElementoStampa e in pagina.Elementi)
                {
                    RectangleF r = new RectangleF(e.Area.X + e.Padding.Left, e.Area.Y + e.Padding.Top,
                        e.Area.Width - e.Padding.Left - e.Padding.Right, e.Area.Height - e.Padding.Top - e.Padding.Bottom);
                    using (StringFormat sf = new StringFormat())
                    using (Brush b = new SolidBrush(e.Colore))
                    {
                        int a = (int)e.Allineamento;
                        sf.Alignment = (StringAlignment)(a % 3);
                        sf.LineAlignment = (StringAlignment)(a / 3);
                        if (!e.ACapo) sf.FormatFlags = StringFormatFlags.NoWrap;
                        // Font sizes are in points: 100 units of the page are 72 points.
                        using (Font f = new Font(e.Font.FontFamily, e.Font.SizeInPoints * 100f / 72f, e.Font.Style, GraphicsUnit.Pixel))
                            g.DrawString(e.Testo, f, b, r, sf);
                    }
                }
            }
            return bmp;
        }

        public void Dispose()
        {
            if (m_preview != null)
            {
                m_preview.Close();
                m_preview.Dispose();
                m_preview = null;
            }
        }
    }

    /// <summary>Writes pages to a PDF file with iTextSharp: watermark image stretched over the page, then the labels.</summary>
    internal static class ScrittorePdf
    {
        private const float PuntiPerCentesimo = 0.72f;

        public static void Scrivi(PrintingSystem ps, string path, List<int> pagine)
        {
            float larghezza = ps.PageSettings.PageWidth * PuntiPerCentesimo;
            float altezza = ps.PageSettings.PageHeight * PuntiPerCentesimo;
            using (FileStream fs = new FileStream(path, FileMode.Create))
            {
                iTextSharp.text.Document doc = new iTextSharp.text.Document(new iTextSharp.text.Rectangle(larghezza, altezza), 0, 0, 0, 0);
                iTextSharp.text.pdf.PdfWriter writer = iTextSharp.text.pdf.PdfWriter.GetInstance(doc, fs);
                doc.Open();
                foreach (int index in pagine)
                {
                    Page pagina = ps.Pages[index];
                    iTextSharp.text.pdf.PdfContentByte cb = writer.DirectContent;
                    Watermark w = pagina.Watermark;
                    if (w != null && w.Image != null) Sfondo(cb, w.Image, larghezza, altezza);
                    foreach (ElementoStampa e in pagina.Elementi) Testo(cb, e, altezza);
                    writer.PageEmpty = false;
                    doc.NewPage();
                }
                if (pagine.Count == 0)
                {
                    writer.PageEmpty = false;
                    doc.NewPage();
                }
                doc.Close();
            }
        }

        private static void Sfondo(iTextSharp.text.pdf.PdfContentByte cb, Image immagine, float larghezza, float altezza)
        {
            using (MemoryStream ms = new MemoryStream())
            {
                immagine.Save(ms, ImageFormat.Jpeg);
                iTextSharp.text.Image img = iTextSharp.text.Image.GetInstance(ms.ToArray());
                img.ScaleAbsolute(larghezza, altezza);
                img.SetAbsolutePosition(0, 0);
                cb.AddImage(img);
            }
        }

        private static iTextSharp.text.pdf.BaseFont FontPdf(Font font)
        {
            string nome = font.Name.IndexOf("Courier", StringComparison.OrdinalIgnoreCase) >= 0 ? "Courier"
                : font.Name.IndexOf("Times", StringComparison.OrdinalIgnoreCase) >= 0 ? "Times" : "Helvetica";
            bool grassetto = font.Bold, corsivo = font.Italic;
            string stile = nome == "Times"
                ? (grassetto && corsivo ? "-BoldItalic" : grassetto ? "-Bold" : corsivo ? "-Italic" : "-Roman")
                : (grassetto && corsivo ? "-BoldOblique" : grassetto ? "-Bold" : corsivo ? "-Oblique" : "");
            // Only the PDF standard Helvetica, Times and Courier faces are used, unembedded and in
            // CP1252, so any other family falls back to one of them. XtraPrinting instead embeds
            // the report's own fonts.
            return iTextSharp.text.pdf.BaseFont.CreateFont(nome + stile, iTextSharp.text.pdf.BaseFont.CP1252, iTextSharp.text.pdf.BaseFont.NOT_EMBEDDED);
        }

        private static void Testo(iTextSharp.text.pdf.PdfContentByte cb, ElementoStampa e, float altezzaPagina)
        {
            if (string.IsNullOrEmpty(e.Testo) || e.Testo.Trim().Length == 0) return;
            iTextSharp.text.pdf.BaseFont bf = FontPdf(e.Font);
            float dimensione = e.Font.SizeInPoints;
            float sinistra = (e.Area.X + e.Padding.Left) * PuntiPerCentesimo;
            float larghezza = (e.Area.Width - e.Padding.Left - e.Padding.Right) * PuntiPerCentesimo;
            float alto = altezzaPagina - (e.Area.Y + e.Padding.Top) * PuntiPerCentesimo;
            float altezza = (e.Area.Height - e.Padding.Top - e.Padding.Bottom) * PuntiPerCentesimo;

            List<string> righe = new List<string>();
            foreach (string riga in e.Testo.Replace("\r\n", "\n").Split('\n'))
            {
                if (!e.ACapo) { righe.Add(riga); continue; }
                string corrente = string.Empty;
                foreach (string parola in riga.Split(' '))
                {
                    string prova = corrente.Length == 0 ? parola : corrente + " " + parola;
                    if (corrente.Length > 0 && bf.GetWidthPoint(prova, dimensione) > larghezza)
                    {
                        righe.Add(corrente);
                        corrente = parola;
                    }
                    else corrente = prova;
                }
                righe.Add(corrente);
            }

            float interlinea = dimensione * 1.15f;
            float altezzaTesto = righe.Count * interlinea;
            int verticale = (int)e.Allineamento / 3, orizzontale = (int)e.Allineamento % 3;
            float inizio = verticale == 0 ? alto : verticale == 1 ? alto - (altezza - altezzaTesto) / 2 : alto - altezza + altezzaTesto;
            if (inizio > alto) inizio = alto;
            float ascendente = bf.GetFontDescriptor(iTextSharp.text.pdf.BaseFont.ASCENT, dimensione);

            cb.BeginText();
            cb.SetFontAndSize(bf, dimensione);
            cb.SetColorFill(new iTextSharp.text.BaseColor(e.Colore.R, e.Colore.G, e.Colore.B));
            for (int i = 0; i < righe.Count; i++)
            {
                float x = orizzontale == 0 ? sinistra : orizzontale == 1 ? sinistra + larghezza / 2 : sinistra + larghezza;
                int allinea = orizzontale == 0 ? iTextSharp.text.pdf.PdfContentByte.ALIGN_LEFT
                    : orizzontale == 1 ? iTextSharp.text.pdf.PdfContentByte.ALIGN_CENTER : iTextSharp.text.pdf.PdfContentByte.ALIGN_RIGHT;
                float y = inizio - (interlinea - dimensione) / 2 - ascendente - i * interlinea;
                cb.ShowTextAligned(allinea, righe[i], x, y, 0);
            }
            cb.EndText();
        }
    }

    /// <summary>
    /// Lays a report out on pages. Bands print in the order report header, page header, detail; a page
    /// footer goes to the bottom of the page where its report ends. Labels are placed at their band's
    /// position plus their own; a subreport prints its report in place and pushes what follows by the
    /// space it took; a page break moves to the top of a new page (or of the current one when nothing
    /// is printed on it yet); a band that does not fit in what is left of a page starts a new one.
    /// </summary>
    internal class ImpaginatoreReport
    {
        private readonly XtraReport m_report;
        private readonly PrintingSystem m_ps;
        private Page m_pagina;
        private float m_y;
        private float m_alto, m_basso;

        public ImpaginatoreReport(XtraReport report, PrintingSystem ps)
        {
            m_report = report;
            m_ps = ps;
        }

        public void Impagina()
        {
            XtraPageSettings s = m_ps.PageSettings;
            m_alto = s.TopMargin;
            m_basso = s.PageHeight - s.BottomMargin;
            m_y = m_alto;
            StampaReport(m_report, s.LeftMargin);
        }

        private bool PaginaConContenuto { get { return m_pagina != null && m_pagina.Elementi.Count > 0; } }

        private Page Pagina
        {
            get
            {
                if (m_pagina == null)
                {
                    m_pagina = new Page();
                    m_ps.Pages.Add(m_pagina);
                }
                return m_pagina;
            }
        }

        private void NuovaPagina()
        {
            if (PaginaConContenuto) m_pagina = null;
            m_y = m_alto;
        }

        private void StampaReport(XtraReport report, float x0)
        {
            // The page header prints once, where the report starts, and the detail band prints
            // once whatever the report's DataSource holds. XtraReports repeats the page header on
            // every page and the detail band for each record. Group, report footer and margin
            // bands are never printed here.
            foreach (BandKind kind in new[] { BandKind.ReportHeader, BandKind.PageHeader, BandKind.Detail })
            {
                Band band = report.Bands[kind];
                if (band != null && band.Visible) StampaBanda(band, x0);
            }
            Band piede = report.Bands[BandKind.PageFooter];
            if (piede != null && piede.Visible)
            {
                Page corrente = Pagina;
                foreach (XRControl c in piede.Controls.Items.Where(c => c.Visible && c is XRLabel))
                    Etichetta(corrente, c, x0, m_basso - piede.Height);
            }
        }

        private void StampaBanda(Band band, float x0)
        {
            List<XRControl> controlli = band.Controls.Items.Where(c => c.Visible).OrderBy(c => c.Top).ToList();
            bool fluisce = controlli.Any(c => c is XRPageBreak || c is XRSubreport);
            if (!fluisce && PaginaConContenuto && m_y + band.Height > m_basso) NuovaPagina();

            float origine = m_y;
            float fine = m_y + band.Height;
            foreach (XRControl c in controlli)
            {
                if (c is XRPageBreak)
                {
                    NuovaPagina();
                    origine = m_y - c.Top;
                    fine = m_y;
                }
                else if (c is XRSubreport sub)
                {
                    m_y = Math.Max(m_y, origine + sub.Top);
                    if (sub.ReportSource != null) StampaReport(sub.ReportSource, x0 + sub.Left);
                    origine = m_y - sub.Top - sub.Height;
                    fine = m_y;
                }
                else if (c is XRLabel)
                {
                    ElementoStampa e = Etichetta(Pagina, c, x0, origine);
                    fine = Math.Max(fine, e.Area.Bottom);
                }
            }
            m_y = Math.Max(m_y, fine);
        }

        private static ElementoStampa Etichetta(Page pagina, XRControl c, float x0, float y0)
        {
            // Labels keep their designed size: CanGrow, CanShrink, KeepTogether and AnchorVertical
            // are not applied, unlike XtraReports, where a growing label enlarges its band.
            ElementoStampa e = new ElementoStampa
            {
                Area = new RectangleF(x0 + c.Left, y0 + c.Top, c.Width, c.Height),
                Testo = c.Text ?? string.Empty,
                Font = c.FontStampa,
                Colore = c.ColoreStampa,
                Allineamento = c.TextAlignment,
                ACapo = c.WordWrap,
                Padding = c.Padding,
            };
            pagina.Elementi.Add(e);
            return e;
        }
    }
}

namespace DevExpress.XtraPrinting.Drawing
{
    public enum ImageViewMode { Clip, Stretch, Zoom }

    /// <summary>A page's background image; the stand-in stretches it over the whole page, behind the labels.</summary>
    public class Watermark
    {
        public Image Image { get; set; }
        /// <summary>
        /// Neither this nor ShowBehind is read by the preview drawing or the PDF export, unlike
        /// XtraPrinting, which clips, zooms or draws the watermark in front as they say.
        /// </summary>
        public ImageViewMode ImageViewMode { get; set; }
        public bool ShowBehind { get; set; } = true;
    }
}

namespace DevExpress.XtraPrinting.Preview
{
    /// <summary>Plain preview window: a toolbar made from PrintBarManager.Bars[0] and one page at a time.</summary>
    public class PrintPreviewFormEx : Form
    {
        private readonly PrintingSystem m_ps;
        private readonly ToolStrip m_barra = new ToolStrip();
        private readonly Panel m_pannello = new Panel();
        private readonly PictureBox m_immagine = new PictureBox();
        private int m_pagina;

        public PrintPreviewFormEx(PrintingSystem ps)
        {
            m_ps = ps;
            Text = "Anteprima di stampa";
            Size = new Size(900, 1000);
            StartPosition = FormStartPosition.CenterScreen;
            m_pannello.Dock = DockStyle.Fill;
            m_pannello.AutoScroll = true;
            m_immagine.SizeMode = PictureBoxSizeMode.AutoSize;
            m_pannello.Controls.Add(m_immagine);
            Controls.Add(m_pannello);
            Controls.Add(m_barra);

            PrintBarManager = new BarManager();
            Bar barra = new Bar();
            PrintBarManager.Bars.Add(barra);
            barra.AddItem(new BarButtonItem(PrintBarManager, "<<")).Item.ItemClick += (s, e) => MostraPagina(0);
            barra.AddItem(new BarButtonItem(PrintBarManager, "<")).Item.ItemClick += (s, e) => MostraPagina(m_pagina - 1);
            // This button and the next three have no click handler, so they do nothing. The
            // XtraPrinting preview prints, prints directly, and opens page and header/footer setup
            // from them.
            barra.AddItem(new BarButtonItem(PrintBarManager, "Stampa"));
            barra.AddItem(new BarButtonItem(PrintBarManager, "Stampa diretta"));
            barra.AddItem(new BarButtonItem(PrintBarManager, "Imposta pagina"));
            barra.AddItem(new BarButtonItem(PrintBarManager, "Intestazione e piè di pagina"));
            barra.AddItem(new BarButtonItem(PrintBarManager, ">")).Item.ItemClick += (s, e) => MostraPagina(m_pagina + 1);
            barra.AddItem(new BarButtonItem(PrintBarManager, ">>")).Item.ItemClick += (s, e) => MostraPagina(m_ps.Pages.Count - 1);
            barra.AddItem(new BarButtonItem(PrintBarManager, "Chiudi")).Item.ItemClick += (s, e) => Close();
            barra.Changed += (s, e) => CreaBarra();
            CreaBarra();
        }

        public BarManager PrintBarManager { get; }

        private void CreaBarra()
        {
            m_barra.Items.Clear();
            foreach (BarItemLink link in PrintBarManager.Bars[0].ItemLinks)
                m_barra.Items.Add(new ToolStripButton(link.Item.Caption, null, (s, e) => link.Item.PerformClick()));
        }

        protected override void OnLoad(EventArgs e)
        {
            base.OnLoad(e);
            MostraPagina(0);
        }

        private void MostraPagina(int index)
        {
            if (m_ps.Pages.Count == 0) return;
            m_pagina = Math.Max(0, Math.Min(index, m_ps.Pages.Count - 1));
            Image vecchia = m_immagine.Image;
            m_immagine.Image = m_ps.DisegnaPagina(m_pagina, 1f);
            vecchia?.Dispose();
            Text = string.Format("Anteprima di stampa - pagina {0} di {1}", m_pagina + 1, m_ps.Pages.Count);
        }
    }
}
