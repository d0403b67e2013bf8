/*
 * Runs an index monitor that shows only a tray icon. Start shows the icon, applies the change
 * queue once, starts a one-minute timer, then blocks in ShowDialog until the "Ferma" item closes
 * the form. While it waits, each timer tick and each "Indicizza" click calls GestisciCoda, which
 * applies the queue through a new IndexFiles. After the dialog returns, the timer stops and the
 * icon is hidden. The icon, menu and timer share one container that is disposed with the form.
 */
using System;
using System.ComponentModel;
using System.Windows.Forms;
using WKSystem.WKServicesLibrary;
using WKSystem.WKSearch.Index;

namespace LuceneUI
{
    /// <summary>
    /// The index monitor: a tray icon "Indicizzazione" whose menu applies the change queue (FileToIndex)
    /// to the index ("Indicizza") or ends the monitor ("Ferma"). Start() blocks until "Ferma"; the queue
    /// is applied when the monitor starts and then every minute.
    /// </summary>
    public class frmIndex : Form
    {
        private IContainer components;
        private NotifyIcon notifyIcon1;
        private ContextMenuStrip contextMenuStrip1;
        private ToolStripMenuItem indicizzaToolStripMenuItem;
        private ToolStripMenuItem fermaToolStripMenuItem;
        private Timer timer1;

        public frmIndex()
        {
            InitializeComponent();
        }

        #region Windows Form Designer generated code
        private void InitializeComponent()
        {
            this.components = new ControlContainer();
            ComponentResourceManager resources = new ComponentResourceManager(typeof(frmIndex));
            this.notifyIcon1 = new NotifyIcon(this.components);
            this.contextMenuStrip1 = new ContextMenuStrip(this.components);
            this.indicizzaToolStripMenuItem = new ToolStripMenuItem();
            this.fermaToolStripMenuItem = new ToolStripMenuItem();
            this.timer1 = new Timer(this.components);
            this.contextMenuStrip1.SuspendLayout();
            this.SuspendLayout();
            // 
            // notifyIcon1
            // 
            this.notifyIcon1.BalloonTipText = "Indicizzazione";
            this.notifyIcon1.ContextMenuStrip = this.contextMenuStrip1;
            this.notifyIcon1.Icon = ((System.Drawing.Icon)(resources.GetObject("notifyIcon1.Icon")));
            this.notifyIcon1.Text = "Indicizzazione";
            // 
            // contextMenuStrip1
            // 
            this.contextMenuStrip1.Items.AddRange(new ToolStripItem[] {
            this.indicizzaToolStripMenuItem,
            this.fermaToolStripMenuItem});
            this.contextMenuStrip1.Name = "contextMenuStrip1";
            this.contextMenuStrip1.ShowImageMargin = false;
            this.contextMenuStrip1.Size = new System.Drawing.Size(127, 48);
            // 
            // indicizzaToolStripMenuItem
            // 
            this.indicizzaToolStripMenuItem.Name = "indicizzaToolStripMenuItem";
            this.indicizzaToolStripMenuItem.Size = new System.Drawing.Size(126, 22);
            this.indicizzaToolStripMenuItem.Text = "Indicizza";
            this.indicizzaToolStripMenuItem.Click += new EventHandler(this.indicizzaToolStripMenuItem_Click);
            // 
            // fermaToolStripMenuItem
            // 
            this.fermaToolStripMenuItem.Name = "fermaToolStripMenuItem";
            this.fermaToolStripMenuItem.Size = new System.Drawing.Size(126, 22);
            this.fermaToolStripMenuItem.Text = "Ferma";
            this.fermaToolStripMenuItem.Click += new EventHandler(this.fermaToolStripMenuItem_Click);
            // 
            // timer1
            // 
            this.timer1.Interval = 60000;
            this.timer1.Tick += new EventHandler(this.timer1_Tick);
            // 
            // frmIndex
            // 
            this.ClientSize = new System.Drawing.Size(120, 40);
            this.FormBorderStyle = FormBorderStyle.FixedToolWindow;
            this.Name = "frmIndex";
            this.ShowInTaskbar = false;
            this.Text = "Indicizzazione";
            this.WindowState = FormWindowState.Minimized;
            this.contextMenuStrip1.ResumeLayout(false);
            this.ResumeLayout(false);
        }
        #endregion

        /// <summary>Shows the tray icon, applies the queue, and stays until "Ferma".</summary>
        public void Start()
        {
            WKLogService.WriteLog("LUCENEUI->frmIndex.Start() --> ", "INIZIO");
            notifyIcon1.Visible = true;
            GestisciCoda();
            // The timer starts only after the first pass. Its first tick comes 60000 ms later.
            timer1.Start();
            // The dialog's message loop dispatches ticks and menu clicks on this thread until
            // Close runs.
            this.ShowDialog();
            // Stopping the timer here means no pass runs after the dialog has returned.
            timer1.Stop();
            notifyIcon1.Visible = false;
            WKLogService.WriteLog("LUCENEUI->frmIndex.Start() --> ", "FINE");
        }

        /// <summary>Applies the FileToIndex queue to the index: additions, changes and removals.</summary>
        private void GestisciCoda()
        {
            try
            {
                new IndexFiles().GestisciLista();
            }
            catch (Exception exc)
            {
                // Only the message is logged and the exception is swallowed, so a failed pass
                // keeps the monitor alive and the next tick calls again.
                WKLogService.WriteLog("LUCENEUI->frmIndex.GestisciCoda() --> ", exc.Message);
            }
        }

        private void indicizzaToolStripMenuItem_Click(object sender, EventArgs e)
        {
            GestisciCoda();
        }

        private void fermaToolStripMenuItem_Click(object sender, EventArgs e)
        {
            // Closing the modal form makes ShowDialog in Start return.
            this.Close();
        }

        private void timer1_Tick(object sender, EventArgs e)
        {
            GestisciCoda();
        }

        protected override void Dispose(bool disposing)
        {
            if (disposing && components != null)
                components.Dispose();
            base.Dispose(disposing);
        }
    }
}
