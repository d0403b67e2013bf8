namespace TorreTo
{
    using System;
    using System.Windows.Forms;
    using System.Drawing;


    partial class frmCDGDBAnalisiCubi
    {
        /// <summary>
        /// Variabile di progettazione necessaria.
        /// </summary>
        private System.ComponentModel.IContainer components = null;

        /// <summary>
        /// Pulire le risorse in uso.
        /// </summary>
        /// <param name="disposing">ha valore true se le risorse gestite devono essere eliminate, false in caso contrario.</param>
		protected override void Dispose( bool disposing )
		{
			if ( disposing && ( components != null ) )
			{
				_DestroyRegistryEntries( );

                Conn = null;
                ManagedConnection = null;

                components.Dispose( );
            }

            base.Dispose( disposing );
        }



        #region Codice generato da Progettazione componenti

		/// <summary>
		/// Metodo necessario per il supporto della finestra di progettazione. Non modificare
		/// il contenuto del metodo con l'editor di codice.
		/// </summary>
		private void InitializeComponent( )
		{
            this.components = new System.ComponentModel.Container();
            System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(frmCDGDBAnalisiCubi));
            this.label1 = new System.Windows.Forms.Label();
            this.label2 = new System.Windows.Forms.Label();
            this.marqueeProgressBarControl1 = new DevExpress.XtraEditors.MarqueeProgressBarControl();
            this.btnAggiorna = new DevComponents.DotNetBar.ButtonX();
            this.btnEsci = new DevComponents.DotNetBar.ButtonX();
            this.rdButtons = new DevExpress.XtraEditors.RadioGroup();
            this.backgroundWorker1 = new System.ComponentModel.BackgroundWorker();
            this.timerDoEvent = new System.Windows.Forms.Timer(this.components);
            this.panelcontrols.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.marqueeProgressBarControl1.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.rdButtons.Properties)).BeginInit();
            this.SuspendLayout();
            // 
            // panelcontrols
            // 
            this.panelcontrols.BackColor = System.Drawing.Color.White;
            this.panelcontrols.Controls.Add(this.label1);
            this.panelcontrols.Controls.Add(this.rdButtons);
            this.panelcontrols.Controls.Add(this.btnEsci);
            this.panelcontrols.Controls.Add(this.btnAggiorna);
            this.panelcontrols.Controls.Add(this.marqueeProgressBarControl1);
            this.panelcontrols.Controls.Add(this.label2);
            this.panelcontrols.Location = new System.Drawing.Point(3, 36);
            this.panelcontrols.Size = new System.Drawing.Size(594, 410);
            // 
            // label1
            // 
            this.label1.Anchor = ((System.Windows.Forms.AnchorStyles)(((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Left) 
            | System.Windows.Forms.AnchorStyles.Right)));
            this.label1.Location = new System.Drawing.Point(14, 261);
            this.label1.Name = "label1";
            this.label1.Size = new System.Drawing.Size(569, 24);
            this.label1.TabIndex = 3;
            this.label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.label1.UseCompatibleTextRendering = true;
            this.label1.Visible = false;
            // 
            // label2
            // 
            this.label2.Anchor = ((System.Windows.Forms.AnchorStyles)(((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Left) 
            | System.Windows.Forms.AnchorStyles.Right)));
            this.label2.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(128)))), ((int)(((byte)(0)))));
            this.label2.Font = new System.Drawing.Font("Microsoft Sans Serif", 12F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.label2.ForeColor = System.Drawing.Color.White;
            this.label2.Location = new System.Drawing.Point(14, 4);
            this.label2.Name = "label2";
            this.label2.Size = new System.Drawing.Size(569, 146);
            this.label2.TabIndex = 4;
            this.label2.Text = resources.GetString("label2.Text");
            this.label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.label2.UseCompatibleTextRendering = true;
            // 
            // marqueeProgressBarControl1
            // 
            this.marqueeProgressBarControl1.Anchor = ((System.Windows.Forms.AnchorStyles)(((System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Left)
                | System.Windows.Forms.AnchorStyles.Right)));
            this.marqueeProgressBarControl1.EditValue = "";
            this.marqueeProgressBarControl1.Location = new System.Drawing.Point(14, 288);
            this.marqueeProgressBarControl1.Name = "marqueeProgressBarControl1";
            this.marqueeProgressBarControl1.Properties.Appearance.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.marqueeProgressBarControl1.Properties.Appearance.Options.UseFont = true;
            this.marqueeProgressBarControl1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple;
            this.marqueeProgressBarControl1.Properties.EndColor = System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(128)))), ((int)(((byte)(0)))));
            this.marqueeProgressBarControl1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat;
            this.marqueeProgressBarControl1.Properties.LookAndFeel.UseDefaultLookAndFeel = false;
            this.marqueeProgressBarControl1.Properties.ShowTitle = true;
            this.marqueeProgressBarControl1.Properties.StartColor = System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(128)))), ((int)(((byte)(0)))));
            this.marqueeProgressBarControl1.Size = new System.Drawing.Size(569, 20);
            this.marqueeProgressBarControl1.TabIndex = 5;
            this.marqueeProgressBarControl1.Visible = false;
            // 
            // btnAggiorna
            // 
            this.btnAggiorna.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton;
            this.btnAggiorna.Anchor = ((System.Windows.Forms.AnchorStyles)(((System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Left) 
            | System.Windows.Forms.AnchorStyles.Right)));
            this.btnAggiorna.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground;
            this.btnAggiorna.CustomColorName = "ColoreBottoneAggiornamentoArchivi";
            this.btnAggiorna.Font = new System.Drawing.Font("Microsoft Sans Serif", 14.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.btnAggiorna.ForeColor = System.Drawing.Color.Black;
            this.btnAggiorna.ImagePosition = DevComponents.DotNetBar.eImagePosition.Right;
            this.btnAggiorna.Location = new System.Drawing.Point(297, 358);
            this.btnAggiorna.Name = "btnAggiorna";
            this.btnAggiorna.Size = new System.Drawing.Size(141, 38);
            this.btnAggiorna.TabIndex = 16;
            this.btnAggiorna.Text = "Avanti";
            this.btnAggiorna.Click += new System.EventHandler(this.btnAggiorna_Click);
            // 
            // btnEsci
            // 
            this.btnEsci.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton;
            this.btnEsci.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Right)));
            this.btnEsci.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground;
            this.btnEsci.CustomColorName = "ColoreBottoneAggiornamentoArchivi";
            this.btnEsci.Font = new System.Drawing.Font("Microsoft Sans Serif", 14.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.btnEsci.ForeColor = System.Drawing.Color.Black;
            this.btnEsci.ImagePosition = DevComponents.DotNetBar.eImagePosition.Right;
            this.btnEsci.Location = new System.Drawing.Point(448, 359);
            this.btnEsci.Name = "btnEsci";
            this.btnEsci.Size = new System.Drawing.Size(135, 38);
            this.btnEsci.TabIndex = 17;
            this.btnEsci.Text = "Chiudi";
            this.btnEsci.Click += new System.EventHandler(this.btnEsci_Click);
            // 
            // rdButtons
            // 
            this.rdButtons.Anchor = ((System.Windows.Forms.AnchorStyles)(((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Left) 
            | System.Windows.Forms.AnchorStyles.Right)));
            this.rdButtons.Location = new System.Drawing.Point(14, 165);
            this.rdButtons.Name = "rdButtons";
            this.rdButtons.Properties.Appearance.Font = new System.Drawing.Font("Microsoft Sans Serif", 14.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.rdButtons.Properties.Appearance.Options.UseFont = true;
            this.rdButtons.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat;
            this.rdButtons.Properties.EnableFocusRect = true;
            this.rdButtons.Properties.Items.AddRange(new DevExpress.XtraEditors.Controls.RadioGroupItem[] {
            new DevExpress.XtraEditors.Controls.RadioGroupItem(0, "STORICO"),
            new DevExpress.XtraEditors.Controls.RadioGroupItem(1, "PROIEZIONE")});
            this.rdButtons.Properties.LookAndFeel.SkinName = "Blue";
            this.rdButtons.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat;
            this.rdButtons.Properties.LookAndFeel.UseDefaultLookAndFeel = false;
            this.rdButtons.Size = new System.Drawing.Size(569, 90);
            this.rdButtons.TabIndex = 18;
            this.rdButtons.SelectedIndexChanged += new System.EventHandler(this.rdButtons_SelectedIndexChanged);
            // 
            // backgroundWorker1
            // 
            this.backgroundWorker1.DoWork += new System.ComponentModel.DoWorkEventHandler(this.backgroundWorker1_DoWork);
            this.backgroundWorker1.RunWorkerCompleted += new System.ComponentModel.RunWorkerCompletedEventHandler(this.backgroundWorker1_RunWorkerCompleted);
            this.backgroundWorker1.ProgressChanged += new System.ComponentModel.ProgressChangedEventHandler(this.backgroundWorker1_ProgressChanged);
            // 
            // timerDoEvent
            // 
            this.timerDoEvent.Interval = 1500;
            this.timerDoEvent.Tick += new System.EventHandler(this.timerDoEvent_Tick);
            // 
            // frmCDGDBAnalisiCubi
            // 
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None;
            this.ClientSize = new System.Drawing.Size(600, 450);
            this.Font = new System.Drawing.Font("Microsoft Sans Serif", 11.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.HeaderBackColor = System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(128)))), ((int)(((byte)(0)))));
            this.HeaderForeColor = System.Drawing.Color.White;
            this.HeaderIcon = global::TorreTo.Properties.Resources.positive_dynamic;
            this.Margin = new System.Windows.Forms.Padding(3, 5, 3, 5);
            this.MaximizeBox = false;
            this.MaximumSize = new System.Drawing.Size(1866, 1123);
            this.Name = "frmCDGDBAnalisiCubi";
            this.Padding = new System.Windows.Forms.Padding(3, 4, 3, 4);
            this.ShowIcon = false;
            this.Text = "Aggiornamento Archivi";
            this.panelcontrols.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.marqueeProgressBarControl1.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.rdButtons.Properties)).EndInit();
            this.ResumeLayout(false);

		}

        #endregion

        private string internalDataBase = "";
        private string internalServer = "";
        private string internalPWD = "";
        private string internalWSID = "";

        private string CDGDataBase = "";
        private string CDGServer = "";
        private string CDGPWD = "";
        private string CDGWSID = "";

        private string PathCDG = System.IO.Path.Combine(WKSN_Library.WKSN_Reg.sn_PathMain + "\\Suite Notaro", "CDG") + System.IO.Path.DirectorySeparatorChar;
        private string PathCubi = System.IO.Path.Combine(WKSN_Library.WKSN_Reg.sn_PathMain + "\\Suite Notaro", "CDG") + System.IO.Path.DirectorySeparatorChar + "Cubi";
        private string PathLog = System.IO.Path.Combine(WKSN_Library.WKSN_Reg.sn_PathMain, "CDG") + "\\Logs\\" + System.Environment.UserName + "_CDG.log";
        private string m_Prodotto = "ABACO";

        DevExpress.XtraEditors.MarqueeProgressBarControl marqueeProgressBarControl1;
        private DevComponents.DotNetBar.ButtonX btnAggiorna;
        private DevComponents.DotNetBar.ButtonX btnEsci;
        private System.Windows.Forms.Label label1;
        private DevExpress.XtraEditors.RadioGroup rdButtons;
        private System.Windows.Forms.Label label2;
        private System.ComponentModel.BackgroundWorker backgroundWorker1;
        private System.Windows.Forms.Timer timerDoEvent;
    }
}
