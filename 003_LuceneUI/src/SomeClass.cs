/*
 * Holds a single shared tray icon with a two-item context menu, built on the first read of
 * Instance and reused on every later read. The private constructor creates the NotifyIcon, takes
 * its icon from the resources of frmIndex and makes it visible at once, so the icon shows in the
 * notification area as soon as Instance is first accessed. Attivo is a plain settable flag.
 */
using System.Collections.Generic;
using System.ComponentModel;
using System.Windows.Forms;
using System.Drawing;

namespace LuceneUI
{
	public class SomeClass
	{
		private static SomeClass instance;
        public bool Attivo { get; set; }

        public static SomeClass Instance
        {
            
            get
            {
                // instance is created only on the first read and is never reset in this class, so
                // the tray icon and menu are built once.
                if (instance == null)
                {
                    instance = new SomeClass();

                }
                return instance;
            }
        }

        private NotifyIcon notifyIcon1;
        /// <summary>
        /// Resources are looked up through frmIndex's type, so the "notifyIcon1.Icon" entry is read
        /// from that form's resources rather than this class's.
        /// </summary>
        private ComponentResourceManager resources = new ComponentResourceManager(typeof(frmIndex));

        private ContextMenuStrip contextMenuStrip1;
        private ToolStripMenuItem indicizzaToolStripMenuItem;
        private ToolStripMenuItem fermaToolStripMenuItem;

        private ControlContainer container = new ControlContainer();

        private SomeClass() 
        {
        
            // Passing container to the NotifyIcon constructor adds the icon to that container.
            notifyIcon1 = new System.Windows.Forms.NotifyIcon(container);
            this.contextMenuStrip1 = new System.Windows.Forms.ContextMenuStrip();
            this.indicizzaToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            this.fermaToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            this.notifyIcon1.BalloonTipText = "Indicizzazione";
            this.notifyIcon1.ContextMenuStrip = this.contextMenuStrip1;
            this.notifyIcon1.Icon = ((System.Drawing.Icon)resources.GetObject("notifyIcon1.Icon"));
            this.notifyIcon1.Text = "Indicizzazione";
            this.notifyIcon1.Visible = true;

            // Items appear in array order, Indicizza above Ferma.
            this.contextMenuStrip1.Items.AddRange(new System.Windows.Forms.ToolStripItem[] {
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
            // 
            // fermaToolStripMenuItem
            // 
            this.fermaToolStripMenuItem.Name = "fermaToolStripMenuItem";
            this.fermaToolStripMenuItem.Size = new System.Drawing.Size(126, 22);
            this.fermaToolStripMenuItem.Text = "Ferma";
        }
	}
}
