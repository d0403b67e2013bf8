/*
 * Loads pricing rows from the database into a read-only grid, with a legend and buttons to export
 * the grid or hide the form. Initialize must be called after construction and before the form is
 * shown. It first counts the distinct sede codes; when the count is two, it restricts the main
 * query to 'SEDE_ND' rows. The rows joined with their reference descriptions go into a DataTable
 * whose bound columns are text, so that numeric markers can be replaced by symbols, and the table
 * is then bound to gcDettaglio. The export handler writes that grid to an .xls file and opens it
 * with the shell; its errors are ignored, while Initialize logs its errors.
 */
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data;
using System.Diagnostics;
using System.Drawing;
using System.IO;
using System.Windows.Forms;
using DevComponents.DotNetBar;
using DevExpress.XtraEditors;
using DevExpress.XtraGrid.Columns;
using WKSystem.WKData;
using WKSystem.WKServicesLibrary;
using WKSystem.WKUI;

namespace TorreTo
{
    public class frmDettaglioPricing : WKSystem.WKUI.WKFlatForm
    {
        #region Dichaziorazioni
        private System.ComponentModel.IContainer components;
        internal PanelEx pnTitle;
        private LabelX lblDettaglio;
        internal PanelEx pnLegenda;
        /// <summary>
        /// Legend text explaining the "*" and "**" markers that Initialize writes into the bound
        /// columns.
        /// </summary>
        private System.Windows.Forms.Label label2;
        internal PanelEx pnGrid;
        internal PanelEx pnButtons;
        private SimpleButton btnChiudi;
        private SimpleButton simpleButtonExport;
        /// <summary>
        /// Receives the DataTable in Initialize and is the source that the export handler writes to
        /// the .xls file.
        /// </summary>
        private DevExpress.XtraGrid.GridControl gcDettaglio;
        private DevExpress.XtraGrid.Views.Grid.GridView gvCosto;
        private GridColumn gridColumnRiferimento;
        private GridColumn gridColumnArea;
        private GridColumn gridColumnAnno;
        private GridColumn gridColumnValoreInizialeScaglione;
        private GridColumn gridColumnValoreFinaleScaglione;
        private GridColumn gridColumnPricing;
        private GridColumn gridColumnValoreTotaleAtti;
        private GridColumn gridColumnNumeroTotaleAtti;
        private GridColumn gridColumnMediaValori;
        private GridColumn gridColumnSede;
        #endregion

        #region Form
        public frmDettaglioPricing()
        {
            InitializeComponent();
        }
        /// <summary>
        /// Dopo la dichiarazione del costruttore e prima di mostrare il form legge i dati da caricare e li carica
        /// </summary>
        public void Initialize()
        {
            WKLogService.WriteLog("frmDettaglioPricing->Initialize()", "INIZIO");

            // A failure in Connect is only logged, and the method then goes on to the queries.
            WKConnection connection = new WKConnection(eWKProduct.CdG);
            Boolean connectionOk = true;

            //Provo a connettermi al database
            try
            {
                connection.Connect();
            }
            catch (Exception exception)
            {
                WKLogService.WriteLog("frmDettaglioPricing->Initialize()", "Errore alla connessione al database = " + exception.Message);
            }

            if (connectionOk == true)
            {
                try
                {
                    Int32 numeroSedi = 0;
                    // The count comes back under the alias totSedi, which is the name the reader
                    // fetches below.
                    String sqlString = "SELECT COUNT(DISTINCT cpc_CodSede) AS totSedi FROM cdapricing ";
                    String sqlWhereClause = "";

                    //Si verifica il numero di sedi presenti nel datbase
                    WKDR dr = connection.OpenDR(sqlString);
                    if (dr != null)
                    {
                        while (!dr.eof())
                        {
                            numeroSedi = (Int32)dr.Field("totSedi");
                        }

                        dr.Close();
                        dr.Dispose();
                    }
                    dr = null;

                    //Se per caso il valore è 2, 1 delle quali "ND", le sedi effettive sono 0, quindi si imposta la clausola where
                    if (numeroSedi == 2)
                    {
                        // With any count other than two, for example three codes, the clause stays
                        // empty and every sede is listed.
                        sqlWhereClause = " WHERE (cpc_CodSede = 'SEDE_ND') ";
                    }

                    //Infine si eseguie la query, si scorrono i dati della query per trasformare i campi "min" e "max" in un campo di formattato xx - yy ai fini della visualizzazione
                    sqlString = "SELECT   opRiferimenti.rif_Descrizione as Riferimento, cdaPricing.cpc_DescrASA as Area," +
                                "  cdaPricing.cpc_Anno as Anno, cdaPricing.cpc_DescrSede as Sede, cdaPricing.cpc_ValoreDa as ValoreInizialeScaglione," +
                                "  cdaPricing.cpc_ValoreA as ValoreFinaleScaglione, cdaPricing.cpc_ValorePricing as Pricing," +
                                "  cdaPricing.cpc_TotaleValori as ValoreTotaleAtti,cdaPricing.cpc_TotaleAtti as NumeroTotaliAtto," +
                                "  cdaPricing.cpc_Valore as MediaValore" +
                                "  FROM  cdaPricing INNER JOIN  opRiferimenti ON cdaPricing.cpc_IDRiferimento = opRiferimenti.rif_ID " +
                                 sqlWhereClause + " ORDER BY Riferimento, Area, Anno, ValoreInizialeScaglione, ValoreFinaleScaglione ";

                    // The two bound columns are declared as String before Fill. Their values then
                    // arrive as text, and the loop below can overwrite them with markers such as
                    // "*". Fill adds the remaining query columns itself.
                    DataTable tableFilter = new DataTable("pricing");
                    tableFilter.Columns.Add("ValoreInizialeScaglione", typeof(System.String));
                    tableFilter.Columns.Add("ValoreFinaleScaglione", typeof(System.String));
                    SqlServerStandIn.OleDbDataAdapter adapterFilter = new SqlServerStandIn.OleDbDataAdapter(sqlString, connection.OleDbConnection);
                    adapterFilter.Fill(tableFilter);

                    // Markers are matched on the text of both bounds together. A row with 0 and 0
                    // becomes "*". A row with -1 and -1 gets fixed bounds in the "societario" and
                    // "vari" areas and "**" in any other area. A row where only one bound is 0,
                    // such as 0 and 5000, is left unchanged.
                    foreach (DataRow row in tableFilter.Rows)
                    {
                        if (row["ValoreInizialeScaglione"].ToString() == "0" &&
                            row["ValoreFinaleScaglione"].ToString() == "0")
                        {
                            row["ValoreInizialeScaglione"] = "*";
                            row["ValoreFinaleScaglione"] = "*";
                        }
                        else if (row["ValoreInizialeScaglione"].ToString() == "-1" &&
                                 row["ValoreFinaleScaglione"].ToString() == "-1")
                        {
                            // The comparison lowercases the area first, so "Societario" and "VARI"
                            // also match.
                            if (row["Area"].ToString().ToLower() == "societario" ||
                                row["Area"].ToString().ToLower() == "vari")
                            {
                                row["ValoreInizialeScaglione"] = "37001";
                                row["ValoreFinaleScaglione"] = "4650000";
                            }
                            else
                            {
                                row["ValoreInizialeScaglione"] = "**";
                                row["ValoreFinaleScaglione"] = "**";
                            }
                        }
                    }

                    // The filled DataTable keeps its rows after the adapter is released, so it can
                    // still be bound below.
                    adapterFilter.Dispose();
                    adapterFilter = null;

                    // Grid columns pick their data by FieldName, so each alias in the query must
                    // match one. For example, NumeroTotaliAtto feeds gridColumnNumeroTotaleAtti.
                    gcDettaglio.DataSource = tableFilter;
                }
                catch (Exception exception)
                {
                    // On any error the grid's DataSource is not assigned, and the form shows
                    // whatever it had before.
                    WKLogService.WriteLog("frmDettaglioPricing->Initialize()", "Errore = " + exception.Message);
                }
                connection.Dispose();
            }
            connection.Dispose();
            connection = null;

            WKLogService.WriteLog("frmDettaglioPricing->Initialize()", "FINE");
        }
        #endregion

        #region Eventi
        /// <summary>
        /// pulsante Chiudi
        /// </summary>
        /// <param name="sender"></param>
        /// <param name="e"></param>
        private void btnChiudi_Click(object sender, EventArgs e)
        {
            // Hiding, rather than closing, keeps this instance and its loaded data, so the form
            // can be shown again.
            this.Hide();
        }
        /// <summary>
        /// Esporta su excel
        /// </summary>
        private void simpleButtonExport_Click(object sender, EventArgs e)
        {
            // Any error from the dialog, the export or the launch is swallowed, and the user sees
            // no message.
            try
            {
                string fileName = "";
                // Apre Save Dialog per nome file
                SaveFileDialog FD1 = new SaveFileDialog();
                FD1.Filter = "File XLS (*.xls)|*.xls";
                FD1.FileName = "Pricing";
                try
                {
                    // The folder is CDG\Export beside the startup folder. For example, a startup
                    // path of C:\App\bin gives C:\App\CDG\Export. If building the path fails, the
                    // dialog keeps its default folder.
                    FD1.InitialDirectory = Directory.GetParent(System.Windows.Forms.Application.StartupPath).FullName + "\\CDG\\Export";
                }
                catch
                { }
                if (FD1.ShowDialog() == DialogResult.OK) {
                    fileName = FD1.FileName;

                    // Writes the grid's current view content to the chosen file.
                    gcDettaglio.ExportToXls(fileName);

                    ProcessStartInfo ProcInfo = new ProcessStartInfo(fileName);
                    ProcInfo.RedirectStandardError = false;
                    ProcInfo.RedirectStandardOutput = false;
                    // Shell execute opens the file with the application the system associates with
                    // .xls. Redirection has to stay off for shell execute to be allowed.
                    ProcInfo.UseShellExecute = true;
                    System.Diagnostics.Process exportProcess = new System.Diagnostics.Process();
                    exportProcess.StartInfo = ProcInfo;
                    exportProcess.Start();
                }
            }
            catch
            {
            }
        }
        #endregion

        #region InitializeComponent
        /// <summary>
        ///Clean up any resources being used.
        /// </summary>
        protected override void Dispose(bool disposing)
        {
            // The components container is disposed only on an explicit Dispose, not from the
            // finalizer.
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        /// <summary>
        /// Builds the layout: the title panel docked at the top, the anchored grid panel in the
        /// middle, and the legend panel docked at the bottom, holding the legend label and the
        /// button strip. The grid view is not editable. The FieldName of each column must match an
        /// alias in the Initialize query, or the column stays empty.
        /// </summary>
        private void InitializeComponent()
        {
            this.pnTitle = new DevComponents.DotNetBar.PanelEx();
            this.lblDettaglio = new DevComponents.DotNetBar.LabelX();
            this.pnGrid = new DevComponents.DotNetBar.PanelEx();
            this.gcDettaglio = new DevExpress.XtraGrid.GridControl();
            this.gvCosto = new DevExpress.XtraGrid.Views.Grid.GridView();
            this.gridColumnRiferimento = new DevExpress.XtraGrid.Columns.GridColumn();
            this.gridColumnArea = new DevExpress.XtraGrid.Columns.GridColumn();
            this.gridColumnAnno = new DevExpress.XtraGrid.Columns.GridColumn();
            this.gridColumnSede = new DevExpress.XtraGrid.Columns.GridColumn();
            this.gridColumnValoreInizialeScaglione = new DevExpress.XtraGrid.Columns.GridColumn();
            this.gridColumnValoreFinaleScaglione = new DevExpress.XtraGrid.Columns.GridColumn();
            this.gridColumnPricing = new DevExpress.XtraGrid.Columns.GridColumn();
            this.gridColumnValoreTotaleAtti = new DevExpress.XtraGrid.Columns.GridColumn();
            this.gridColumnNumeroTotaleAtti = new DevExpress.XtraGrid.Columns.GridColumn();
            this.gridColumnMediaValori = new DevExpress.XtraGrid.Columns.GridColumn();
            this.pnLegenda = new DevComponents.DotNetBar.PanelEx();
            this.pnButtons = new DevComponents.DotNetBar.PanelEx();
            this.btnChiudi = new DevExpress.XtraEditors.SimpleButton();
            this.simpleButtonExport = new DevExpress.XtraEditors.SimpleButton();
            this.label2 = new System.Windows.Forms.Label();
            this.panelcontrols.SuspendLayout();
            this.pnTitle.SuspendLayout();
            this.pnGrid.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.gcDettaglio)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.gvCosto)).BeginInit();
            this.pnLegenda.SuspendLayout();
            this.pnButtons.SuspendLayout();
            this.SuspendLayout();
            // 
            // panelcontrols
            // 
            this.panelcontrols.BackColor = System.Drawing.Color.White;
            this.panelcontrols.Controls.Add(this.pnLegenda);
            this.panelcontrols.Controls.Add(this.pnGrid);
            this.panelcontrols.Controls.Add(this.pnTitle);
            this.panelcontrols.Size = new System.Drawing.Size(1144, 562);
            // 
            // pnTitle
            // 
            this.pnTitle.Style.Alignment = System.Drawing.StringAlignment.Center;
            this.pnTitle.Style.BackColor1.Color = System.Drawing.Color.Transparent;
            this.pnTitle.Style.BackColor2.Color = System.Drawing.Color.Transparent;
            this.pnTitle.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder;
            this.pnTitle.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarText;
            this.pnTitle.Style.GradientAngle = 90;
            this.pnTitle.CanvasColor = System.Drawing.SystemColors.Control;
            this.pnTitle.Controls.Add(this.lblDettaglio);
            this.pnTitle.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007;
            this.pnTitle.Dock = System.Windows.Forms.DockStyle.Top;
            this.pnTitle.Location = new System.Drawing.Point(0, 0);
            this.pnTitle.Name = "pnTitle";
            this.pnTitle.Size = new System.Drawing.Size(1144, 46);
            this.pnTitle.TabIndex = 145;
            // 
            // lblDettaglio
            // 
            this.lblDettaglio.Font = new System.Drawing.Font("Microsoft Sans Serif", 18F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.lblDettaglio.ForeColor = System.Drawing.Color.FromArgb(((int)(((byte)(8)))), ((int)(((byte)(125)))), ((int)(((byte)(206)))));
            this.lblDettaglio.Location = new System.Drawing.Point(7, 0);
            this.lblDettaglio.Name = "lblDettaglio";
            this.lblDettaglio.Size = new System.Drawing.Size(1029, 46);
            this.lblDettaglio.TabIndex = 83;
            this.lblDettaglio.Text = "Dettaglio del pricing";
            // 
            // pnGrid
            // 
            this.pnGrid.Anchor = ((System.Windows.Forms.AnchorStyles)((((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Bottom) 
            | System.Windows.Forms.AnchorStyles.Left) 
            | System.Windows.Forms.AnchorStyles.Right)));
            this.pnGrid.Style.Alignment = System.Drawing.StringAlignment.Center;
            this.pnGrid.Style.BackColor1.Color = System.Drawing.Color.Transparent;
            this.pnGrid.Style.BackColor2.Color = System.Drawing.Color.Transparent;
            this.pnGrid.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder;
            this.pnGrid.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarText;
            this.pnGrid.Style.GradientAngle = 90;
            this.pnGrid.CanvasColor = System.Drawing.SystemColors.Control;
            this.pnGrid.Controls.Add(this.gcDettaglio);
            this.pnGrid.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007;
            this.pnGrid.Location = new System.Drawing.Point(0, 46);
            this.pnGrid.Name = "pnGrid";
            this.pnGrid.Size = new System.Drawing.Size(1144, 415);
            this.pnGrid.TabIndex = 146;
            // 
            // gcDettaglio
            // 
            this.gcDettaglio.Anchor = ((System.Windows.Forms.AnchorStyles)((((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Bottom) 
            | System.Windows.Forms.AnchorStyles.Left) 
            | System.Windows.Forms.AnchorStyles.Right)));
            this.gcDettaglio.Location = new System.Drawing.Point(3, 0);
            this.gcDettaglio.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat;
            this.gcDettaglio.LookAndFeel.UseDefaultLookAndFeel = false;
            this.gcDettaglio.MainView = this.gvCosto;
            this.gcDettaglio.Name = "gcDettaglio";
            this.gcDettaglio.Size = new System.Drawing.Size(1138, 412);
            this.gcDettaglio.TabIndex = 81;
            this.gcDettaglio.ViewCollection.AddRange(new DevExpress.XtraGrid.Views.Base.BaseView[] {
            this.gvCosto});
            // 
            // gvCosto
            // 
            this.gvCosto.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.White;
            this.gvCosto.Appearance.ColumnFilterButton.Options.UseBackColor = true;
            this.gvCosto.Appearance.ColumnFilterButton.Options.UseBorderColor = true;
            this.gvCosto.Appearance.ColumnFilterButton.Options.UseImage = true;
            this.gvCosto.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.White;
            this.gvCosto.Appearance.ColumnFilterButtonActive.Options.UseBackColor = true;
            this.gvCosto.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = true;
            this.gvCosto.Appearance.ColumnFilterButtonActive.Options.UseImage = true;
            this.gvCosto.Appearance.CustomizationFormHint.BorderColor = System.Drawing.Color.White;
            this.gvCosto.Appearance.CustomizationFormHint.Options.UseBackColor = true;
            this.gvCosto.Appearance.CustomizationFormHint.Options.UseBorderColor = true;
            this.gvCosto.Appearance.DetailTip.BorderColor = System.Drawing.Color.White;
            this.gvCosto.Appearance.DetailTip.Options.UseBackColor = true;
            this.gvCosto.Appearance.DetailTip.Options.UseBorderColor = true;
            this.gvCosto.Appearance.Empty.BorderColor = System.Drawing.Color.WhiteSmoke;
            this.gvCosto.Appearance.Empty.Options.UseBorderColor = true;
            this.gvCosto.Appearance.EvenRow.BorderColor = System.Drawing.Color.White;
            this.gvCosto.Appearance.EvenRow.Options.UseBackColor = true;
            this.gvCosto.Appearance.EvenRow.Options.UseBorderColor = true;
            this.gvCosto.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.White;
            this.gvCosto.Appearance.FilterCloseButton.Options.UseBackColor = true;
            this.gvCosto.Appearance.FilterCloseButton.Options.UseBorderColor = true;
            this.gvCosto.Appearance.FilterPanel.BorderColor = System.Drawing.Color.White;
            this.gvCosto.Appearance.FilterPanel.Options.UseBackColor = true;
            this.gvCosto.Appearance.FilterPanel.Options.UseBorderColor = true;
            this.gvCosto.Appearance.FixedLine.BackColor = System.Drawing.Color.White;
            this.gvCosto.Appearance.FixedLine.BackColor2 = System.Drawing.Color.White;
            this.gvCosto.Appearance.FixedLine.BorderColor = System.Drawing.Color.White;
            this.gvCosto.Appearance.FixedLine.Options.UseBackColor = true;
            this.gvCosto.Appearance.FixedLine.Options.UseBorderColor = true;
            this.gvCosto.Appearance.FocusedCell.BorderColor = System.Drawing.Color.White;
            this.gvCosto.Appearance.FocusedCell.Options.UseBackColor = true;
            this.gvCosto.Appearance.FocusedCell.Options.UseBorderColor = true;
            this.gvCosto.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(222)))), ((int)(((byte)(232)))), ((int)(((byte)(243)))));
            this.gvCosto.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.FromArgb(((int)(((byte)(222)))), ((int)(((byte)(232)))), ((int)(((byte)(243)))));
            this.gvCosto.Appearance.FocusedRow.BorderColor = System.Drawing.Color.White;
            this.gvCosto.Appearance.FocusedRow.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F);
            this.gvCosto.Appearance.FocusedRow.ForeColor = System.Drawing.Color.FromArgb(((int)(((byte)(60)))), ((int)(((byte)(60)))), ((int)(((byte)(60)))));
            this.gvCosto.Appearance.FocusedRow.Options.UseBackColor = true;
            this.gvCosto.Appearance.FocusedRow.Options.UseBorderColor = true;
            this.gvCosto.Appearance.FocusedRow.Options.UseFont = true;
            this.gvCosto.Appearance.FocusedRow.Options.UseForeColor = true;
            this.gvCosto.Appearance.FooterPanel.BackColor = System.Drawing.Color.White;
            this.gvCosto.Appearance.FooterPanel.BackColor2 = System.Drawing.Color.White;
            this.gvCosto.Appearance.FooterPanel.BorderColor = System.Drawing.Color.FromArgb(((int)(((byte)(178)))), ((int)(((byte)(178)))), ((int)(((byte)(178)))));
            this.gvCosto.Appearance.FooterPanel.Options.UseBackColor = true;
            this.gvCosto.Appearance.FooterPanel.Options.UseBorderColor = true;
            this.gvCosto.Appearance.GroupButton.BackColor = System.Drawing.Color.White;
            this.gvCosto.Appearance.GroupButton.BackColor2 = System.Drawing.Color.White;
            this.gvCosto.Appearance.GroupButton.BorderColor = System.Drawing.Color.White;
            this.gvCosto.Appearance.GroupButton.Font = new System.Drawing.Font("Tahoma", 9.75F);
            this.gvCosto.Appearance.GroupButton.Options.UseBackColor = true;
            this.gvCosto.Appearance.GroupButton.Options.UseBorderColor = true;
            this.gvCosto.Appearance.GroupButton.Options.UseFont = true;
            this.gvCosto.Appearance.GroupFooter.BorderColor = System.Drawing.Color.White;
            this.gvCosto.Appearance.GroupFooter.Options.UseBorderColor = true;
            this.gvCosto.Appearance.GroupPanel.BackColor = System.Drawing.Color.White;
            this.gvCosto.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White;
            this.gvCosto.Appearance.GroupPanel.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F);
            this.gvCosto.Appearance.GroupPanel.Options.UseBackColor = true;
            this.gvCosto.Appearance.GroupPanel.Options.UseFont = true;
            this.gvCosto.Appearance.GroupRow.BackColor = System.Drawing.Color.White;
            this.gvCosto.Appearance.GroupRow.BackColor2 = System.Drawing.Color.White;
            this.gvCosto.Appearance.GroupRow.BorderColor = System.Drawing.Color.White;
            this.gvCosto.Appearance.GroupRow.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F);
            this.gvCosto.Appearance.GroupRow.ForeColor = System.Drawing.Color.FromArgb(((int)(((byte)(60)))), ((int)(((byte)(60)))), ((int)(((byte)(60)))));
            this.gvCosto.Appearance.GroupRow.Options.UseBackColor = true;
            this.gvCosto.Appearance.GroupRow.Options.UseBorderColor = true;
            this.gvCosto.Appearance.GroupRow.Options.UseFont = true;
            this.gvCosto.Appearance.GroupRow.Options.UseForeColor = true;
            this.gvCosto.Appearance.HeaderPanel.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(0)))), ((int)(((byte)(122)))), ((int)(((byte)(192)))));
            this.gvCosto.Appearance.HeaderPanel.BackColor2 = System.Drawing.Color.FromArgb(((int)(((byte)(0)))), ((int)(((byte)(122)))), ((int)(((byte)(192)))));
            this.gvCosto.Appearance.HeaderPanel.Font = new System.Drawing.Font("Microsoft Sans Serif", 12F);
            this.gvCosto.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.White;
            this.gvCosto.Appearance.HeaderPanel.Options.UseBackColor = true;
            this.gvCosto.Appearance.HeaderPanel.Options.UseFont = true;
            this.gvCosto.Appearance.HeaderPanel.Options.UseForeColor = true;
            this.gvCosto.Appearance.HeaderPanel.Options.UseTextOptions = true;
            this.gvCosto.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near;
            this.gvCosto.Appearance.HideSelectionRow.BorderColor = System.Drawing.Color.White;
            this.gvCosto.Appearance.HideSelectionRow.Options.UseBackColor = true;
            this.gvCosto.Appearance.HideSelectionRow.Options.UseBorderColor = true;
            this.gvCosto.Appearance.HorzLine.BorderColor = System.Drawing.Color.White;
            this.gvCosto.Appearance.HorzLine.Options.UseBackColor = true;
            this.gvCosto.Appearance.HorzLine.Options.UseBorderColor = true;
            this.gvCosto.Appearance.OddRow.BorderColor = System.Drawing.Color.White;
            this.gvCosto.Appearance.OddRow.Options.UseBackColor = true;
            this.gvCosto.Appearance.OddRow.Options.UseBorderColor = true;
            this.gvCosto.Appearance.Preview.BorderColor = System.Drawing.Color.White;
            this.gvCosto.Appearance.Preview.Options.UseBackColor = true;
            this.gvCosto.Appearance.Preview.Options.UseBorderColor = true;
            this.gvCosto.Appearance.Row.BackColor = System.Drawing.Color.WhiteSmoke;
            this.gvCosto.Appearance.Row.BackColor2 = System.Drawing.Color.WhiteSmoke;
            this.gvCosto.Appearance.Row.BorderColor = System.Drawing.Color.White;
            this.gvCosto.Appearance.Row.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F);
            this.gvCosto.Appearance.Row.ForeColor = System.Drawing.Color.FromArgb(((int)(((byte)(60)))), ((int)(((byte)(60)))), ((int)(((byte)(60)))));
            this.gvCosto.Appearance.Row.Options.UseBackColor = true;
            this.gvCosto.Appearance.Row.Options.UseBorderColor = true;
            this.gvCosto.Appearance.Row.Options.UseFont = true;
            this.gvCosto.Appearance.Row.Options.UseForeColor = true;
            this.gvCosto.Appearance.RowSeparator.BackColor = System.Drawing.Color.White;
            this.gvCosto.Appearance.RowSeparator.BackColor2 = System.Drawing.Color.White;
            this.gvCosto.Appearance.RowSeparator.BorderColor = System.Drawing.Color.White;
            this.gvCosto.Appearance.RowSeparator.Options.UseBackColor = true;
            this.gvCosto.Appearance.RowSeparator.Options.UseBorderColor = true;
            this.gvCosto.Appearance.SelectedRow.BackColor = System.Drawing.Color.LightGray;
            this.gvCosto.Appearance.SelectedRow.BackColor2 = System.Drawing.Color.LightGray;
            this.gvCosto.Appearance.SelectedRow.BorderColor = System.Drawing.Color.White;
            this.gvCosto.Appearance.SelectedRow.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F);
            this.gvCosto.Appearance.SelectedRow.ForeColor = System.Drawing.Color.FromArgb(((int)(((byte)(60)))), ((int)(((byte)(60)))), ((int)(((byte)(60)))));
            this.gvCosto.Appearance.SelectedRow.Options.UseBackColor = true;
            this.gvCosto.Appearance.SelectedRow.Options.UseBorderColor = true;
            this.gvCosto.Appearance.SelectedRow.Options.UseFont = true;
            this.gvCosto.Appearance.SelectedRow.Options.UseForeColor = true;
            this.gvCosto.Appearance.TopNewRow.BorderColor = System.Drawing.Color.White;
            this.gvCosto.Appearance.TopNewRow.Options.UseBackColor = true;
            this.gvCosto.Appearance.TopNewRow.Options.UseBorderColor = true;
            this.gvCosto.Appearance.VertLine.BackColor = System.Drawing.Color.White;
            this.gvCosto.Appearance.VertLine.BackColor2 = System.Drawing.Color.White;
            this.gvCosto.Appearance.VertLine.BorderColor = System.Drawing.Color.White;
            this.gvCosto.Appearance.VertLine.Options.UseBackColor = true;
            this.gvCosto.Appearance.VertLine.Options.UseBorderColor = true;
            this.gvCosto.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder;
            this.gvCosto.Columns.AddRange(new DevExpress.XtraGrid.Columns.GridColumn[] {
            this.gridColumnRiferimento,
            this.gridColumnArea,
            this.gridColumnAnno,
            this.gridColumnSede,
            this.gridColumnValoreInizialeScaglione,
            this.gridColumnValoreFinaleScaglione,
            this.gridColumnPricing,
            this.gridColumnValoreTotaleAtti,
            this.gridColumnNumeroTotaleAtti,
            this.gridColumnMediaValori});
            this.gvCosto.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus;
            this.gvCosto.GridControl = this.gcDettaglio;
            this.gvCosto.Name = "gvCosto";
            this.gvCosto.OptionsBehavior.Editable = false;
            this.gvCosto.OptionsSelection.EnableAppearanceFocusedCell = false;
            this.gvCosto.OptionsSelection.EnableAppearanceHideSelection = false;
            this.gvCosto.OptionsView.AnimationType = DevExpress.XtraGrid.Views.Base.GridAnimationType.AnimateAllContent;
            this.gvCosto.OptionsView.ShowDetailButtons = false;
            this.gvCosto.OptionsView.ShowHorzLines = false;
            this.gvCosto.OptionsView.ShowIndicator = false;
            // 
            // gridColumnRiferimento
            // 
            this.gridColumnRiferimento.Caption = "Riferimento";
            this.gridColumnRiferimento.FieldName = "Riferimento";
            this.gridColumnRiferimento.Name = "gridColumnRiferimento";
            this.gridColumnRiferimento.OptionsColumn.AllowEdit = false;
            this.gridColumnRiferimento.OptionsColumn.AllowMove = false;
            this.gridColumnRiferimento.Visible = true;
            this.gridColumnRiferimento.VisibleIndex = 0;
            this.gridColumnRiferimento.Width = 155;
            // 
            // gridColumnArea
            // 
            this.gridColumnArea.Caption = "Area";
            this.gridColumnArea.FieldName = "Area";
            this.gridColumnArea.Name = "gridColumnArea";
            this.gridColumnArea.OptionsColumn.AllowEdit = false;
            this.gridColumnArea.OptionsColumn.AllowMove = false;
            this.gridColumnArea.Visible = true;
            this.gridColumnArea.VisibleIndex = 1;
            this.gridColumnArea.Width = 93;
            // 
            // gridColumnAnno
            // 
            this.gridColumnAnno.Caption = "Anno";
            this.gridColumnAnno.FieldName = "Anno";
            this.gridColumnAnno.Name = "gridColumnAnno";
            this.gridColumnAnno.OptionsColumn.AllowEdit = false;
            this.gridColumnAnno.OptionsColumn.AllowMove = false;
            this.gridColumnAnno.Visible = true;
            this.gridColumnAnno.VisibleIndex = 2;
            this.gridColumnAnno.Width = 66;
            // 
            // gridColumnSede
            // 
            this.gridColumnSede.Caption = "Sede";
            this.gridColumnSede.FieldName = "Sede";
            this.gridColumnSede.Name = "gridColumnSede";
            this.gridColumnSede.OptionsColumn.AllowEdit = false;
            this.gridColumnSede.Visible = true;
            this.gridColumnSede.VisibleIndex = 3;
            this.gridColumnSede.Width = 106;
            // 
            // gridColumnValoreInizialeScaglione
            // 
            this.gridColumnValoreInizialeScaglione.Caption = "Inizio Scaglione";
            this.gridColumnValoreInizialeScaglione.FieldName = "ValoreInizialeScaglione";
            this.gridColumnValoreInizialeScaglione.Name = "gridColumnValoreInizialeScaglione";
            this.gridColumnValoreInizialeScaglione.OptionsColumn.AllowEdit = false;
            this.gridColumnValoreInizialeScaglione.OptionsColumn.AllowMove = false;
            this.gridColumnValoreInizialeScaglione.OptionsColumn.AllowSize = false;
            this.gridColumnValoreInizialeScaglione.OptionsColumn.FixedWidth = true;
            this.gridColumnValoreInizialeScaglione.SummaryItem.DisplayFormat = "{0:F0}";
            this.gridColumnValoreInizialeScaglione.SummaryItem.FieldName = "Percentuale";
            this.gridColumnValoreInizialeScaglione.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum;
            this.gridColumnValoreInizialeScaglione.Visible = true;
            this.gridColumnValoreInizialeScaglione.VisibleIndex = 4;
            this.gridColumnValoreInizialeScaglione.Width = 121;
            // 
            // gridColumnValoreFinaleScaglione
            // 
            this.gridColumnValoreFinaleScaglione.Caption = "Fine Scaglione";
            this.gridColumnValoreFinaleScaglione.FieldName = "ValoreFinaleScaglione";
            this.gridColumnValoreFinaleScaglione.Name = "gridColumnValoreFinaleScaglione";
            this.gridColumnValoreFinaleScaglione.OptionsColumn.AllowEdit = false;
            this.gridColumnValoreFinaleScaglione.OptionsColumn.AllowMove = false;
            this.gridColumnValoreFinaleScaglione.OptionsFilter.AllowFilter = false;
            this.gridColumnValoreFinaleScaglione.Visible = true;
            this.gridColumnValoreFinaleScaglione.VisibleIndex = 5;
            this.gridColumnValoreFinaleScaglione.Width = 116;
            // 
            // gridColumnPricing
            // 
            this.gridColumnPricing.Caption = "Pricing";
            this.gridColumnPricing.FieldName = "Pricing";
            this.gridColumnPricing.Name = "gridColumnPricing";
            this.gridColumnPricing.OptionsColumn.AllowEdit = false;
            this.gridColumnPricing.OptionsColumn.AllowMove = false;
            this.gridColumnPricing.OptionsFilter.AllowFilter = false;
            this.gridColumnPricing.Visible = true;
            this.gridColumnPricing.VisibleIndex = 6;
            this.gridColumnPricing.Width = 106;
            // 
            // gridColumnValoreTotaleAtti
            // 
            this.gridColumnValoreTotaleAtti.Caption = "Valori Tot. Atti";
            this.gridColumnValoreTotaleAtti.FieldName = "ValoreTotaleAtti";
            this.gridColumnValoreTotaleAtti.Name = "gridColumnValoreTotaleAtti";
            this.gridColumnValoreTotaleAtti.OptionsColumn.AllowEdit = false;
            this.gridColumnValoreTotaleAtti.OptionsColumn.AllowMove = false;
            this.gridColumnValoreTotaleAtti.OptionsFilter.AllowFilter = false;
            this.gridColumnValoreTotaleAtti.Visible = true;
            this.gridColumnValoreTotaleAtti.VisibleIndex = 7;
            this.gridColumnValoreTotaleAtti.Width = 121;
            // 
            // gridColumnNumeroTotaleAtti
            // 
            this.gridColumnNumeroTotaleAtti.Caption = "Nr Tot. Atti";
            this.gridColumnNumeroTotaleAtti.FieldName = "NumeroTotaliAtto";
            this.gridColumnNumeroTotaleAtti.Name = "gridColumnNumeroTotaleAtti";
            this.gridColumnNumeroTotaleAtti.OptionsColumn.AllowEdit = false;
            this.gridColumnNumeroTotaleAtti.OptionsColumn.AllowMove = false;
            this.gridColumnNumeroTotaleAtti.OptionsFilter.AllowFilter = false;
            this.gridColumnNumeroTotaleAtti.Visible = true;
            this.gridColumnNumeroTotaleAtti.VisibleIndex = 8;
            this.gridColumnNumeroTotaleAtti.Width = 110;
            // 
            // gridColumnMediaValori
            // 
            this.gridColumnMediaValori.Caption = "Media Valori";
            this.gridColumnMediaValori.FieldName = "MediaValore";
            this.gridColumnMediaValori.Name = "gridColumnMediaValori";
            this.gridColumnMediaValori.Visible = true;
            this.gridColumnMediaValori.VisibleIndex = 9;
            this.gridColumnMediaValori.Width = 144;
            // 
            // pnLegenda
            // 
            this.pnLegenda.Style.Alignment = System.Drawing.StringAlignment.Center;
            this.pnLegenda.Style.BackColor1.Color = System.Drawing.Color.Transparent;
            this.pnLegenda.Style.BackColor2.Color = System.Drawing.Color.Transparent;
            this.pnLegenda.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder;
            this.pnLegenda.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarText;
            this.pnLegenda.Style.GradientAngle = 90;
            this.pnLegenda.CanvasColor = System.Drawing.SystemColors.Control;
            this.pnLegenda.Controls.Add(this.pnButtons);
            this.pnLegenda.Controls.Add(this.label2);
            this.pnLegenda.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007;
            this.pnLegenda.Dock = System.Windows.Forms.DockStyle.Bottom;
            this.pnLegenda.Location = new System.Drawing.Point(0, 467);
            this.pnLegenda.Name = "pnLegenda";
            this.pnLegenda.Size = new System.Drawing.Size(1144, 95);
            this.pnLegenda.TabIndex = 147;
            // 
            // pnButtons
            // 
            this.pnButtons.Style.Alignment = System.Drawing.StringAlignment.Center;
            this.pnButtons.Style.BackColor1.Color = System.Drawing.Color.Transparent;
            this.pnButtons.Style.BackColor2.Color = System.Drawing.Color.Transparent;
            this.pnButtons.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder;
            this.pnButtons.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarText;
            this.pnButtons.Style.GradientAngle = 90;
            this.pnButtons.CanvasColor = System.Drawing.SystemColors.Control;
            this.pnButtons.Controls.Add(this.btnChiudi);
            this.pnButtons.Controls.Add(this.simpleButtonExport);
            this.pnButtons.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007;
            this.pnButtons.Dock = System.Windows.Forms.DockStyle.Bottom;
            this.pnButtons.Location = new System.Drawing.Point(0, 42);
            this.pnButtons.Name = "pnButtons";
            this.pnButtons.Size = new System.Drawing.Size(1144, 53);
            this.pnButtons.TabIndex = 147;
            // 
            // btnChiudi
            // 
            this.btnChiudi.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Right)));
            this.btnChiudi.Appearance.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(0)))), ((int)(((byte)(122)))), ((int)(((byte)(192)))));
            this.btnChiudi.Appearance.BackColor2 = System.Drawing.Color.FromArgb(((int)(((byte)(0)))), ((int)(((byte)(122)))), ((int)(((byte)(192)))));
            this.btnChiudi.Appearance.Font = new System.Drawing.Font("Microsoft Sans Serif", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.btnChiudi.Appearance.ForeColor = System.Drawing.Color.White;
            this.btnChiudi.Appearance.Options.UseBackColor = true;
            this.btnChiudi.Appearance.Options.UseFont = true;
            this.btnChiudi.Appearance.Options.UseForeColor = true;
            this.btnChiudi.Location = new System.Drawing.Point(1012, 10);
            this.btnChiudi.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat;
            this.btnChiudi.LookAndFeel.UseDefaultLookAndFeel = false;
            this.btnChiudi.Name = "btnChiudi";
            this.btnChiudi.Size = new System.Drawing.Size(125, 33);
            this.btnChiudi.TabIndex = 85;
            this.btnChiudi.Text = "Chiudi";
            this.btnChiudi.Click += new System.EventHandler(this.btnChiudi_Click);
            // 
            // simpleButtonExport
            // 
            this.simpleButtonExport.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Left)));
            this.simpleButtonExport.Appearance.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(0)))), ((int)(((byte)(122)))), ((int)(((byte)(192)))));
            this.simpleButtonExport.Appearance.BackColor2 = System.Drawing.Color.FromArgb(((int)(((byte)(0)))), ((int)(((byte)(122)))), ((int)(((byte)(192)))));
            this.simpleButtonExport.Appearance.Font = new System.Drawing.Font("Microsoft Sans Serif", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.simpleButtonExport.Appearance.ForeColor = System.Drawing.Color.White;
            this.simpleButtonExport.Appearance.Options.UseBackColor = true;
            this.simpleButtonExport.Appearance.Options.UseFont = true;
            this.simpleButtonExport.Appearance.Options.UseForeColor = true;
            this.simpleButtonExport.Location = new System.Drawing.Point(3, 10);
            this.simpleButtonExport.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat;
            this.simpleButtonExport.LookAndFeel.UseDefaultLookAndFeel = false;
            this.simpleButtonExport.Name = "simpleButtonExport";
            this.simpleButtonExport.Size = new System.Drawing.Size(125, 33);
            this.simpleButtonExport.TabIndex = 84;
            this.simpleButtonExport.Text = "Esporta";
            this.simpleButtonExport.Click += new System.EventHandler(this.simpleButtonExport_Click);
            // 
            // label2
            // 
            this.label2.BackColor = System.Drawing.Color.White;
            this.label2.Dock = System.Windows.Forms.DockStyle.Top;
            this.label2.Font = new System.Drawing.Font("Microsoft Sans Serif", 11F);
            this.label2.ForeColor = System.Drawing.SystemColors.ControlText;
            this.label2.Location = new System.Drawing.Point(0, 0);
            this.label2.Name = "label2";
            this.label2.Size = new System.Drawing.Size(1144, 42);
            this.label2.TabIndex = 85;
            this.label2.Text = "(*) = Repertori con valore a zero\n(**) = Repertori con valore e onorario a zero";
            this.label2.UseCompatibleTextRendering = true;
            // 
            // frmDettaglioPricing
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(8F, 16F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.ClientSize = new System.Drawing.Size(1150, 600);
            this.HeaderBackColor = System.Drawing.Color.FromArgb(((int)(((byte)(8)))), ((int)(((byte)(125)))), ((int)(((byte)(206)))));
            this.HeaderForeColor = System.Drawing.Color.White;
            this.MaximumSize = new System.Drawing.Size(2194, 988);
            this.Name = "frmDettaglioPricing";
            this.Text = "Pricing";
            this.panelcontrols.ResumeLayout(false);
            this.pnTitle.ResumeLayout(false);
            this.pnGrid.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.gcDettaglio)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.gvCosto)).EndInit();
            this.pnLegenda.ResumeLayout(false);
            this.pnButtons.ResumeLayout(false);
            this.ResumeLayout(false);
        }
        #endregion
    }
}
