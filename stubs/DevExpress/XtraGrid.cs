// Stand-in for DevExpress XtraGrid (a commercial WinForms grid that can't be had here): a GridControl
// showing its DataSource in a DataGridView through the columns of its GridView, and ExportToXls writing
// those columns and rows to an Excel 97 workbook (through NPOI).
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.IO;
using System.Linq;
using System.Windows.Forms;
using DevExpress.LookAndFeel;
using DevExpress.Utils;
using DevExpress.XtraEditors.Controls;
using DevExpress.XtraGrid.Columns;
using DevExpress.XtraGrid.Views.Base;
using DevExpress.XtraGrid.Views.Grid;
using NPOI.HSSF.UserModel;
using NPOI.SS.UserModel;

namespace DevExpress.Data
{
    public enum SummaryItemType { None, Sum, Min, Max, Count, Average, Custom }
}

namespace DevExpress.XtraGrid.Columns
{
    using DevExpress.Data;

    public class OptionsColumn
    {
        public bool AllowEdit { get; set; } = true;
        public bool AllowMove { get; set; } = true;
        public bool AllowSize { get; set; } = true;
        public bool FixedWidth { get; set; }
    }

    public class OptionsColumnFilter
    {
        public bool AllowFilter { get; set; } = true;
    }

    public class GridSummaryItem
    {
        public string DisplayFormat { get; set; } = "";
        public string FieldName { get; set; } = "";
        public SummaryItemType SummaryType { get; set; }
    }

    public class GridColumn : Component
    {
        public string Caption { get; set; } = "";
        public string FieldName { get; set; } = "";
        public string Name { get; set; } = "";
        public bool Visible { get; set; }
        public int VisibleIndex { get; set; } = -1;
        public int Width { get; set; } = 75;
        public OptionsColumn OptionsColumn { get; } = new OptionsColumn();
        public OptionsColumnFilter OptionsFilter { get; } = new OptionsColumnFilter();
        public GridSummaryItem SummaryItem { get; } = new GridSummaryItem();
    }

    public class GridColumnCollection : CollectionBase
    {
        public GridColumn this[int index] { get { return (GridColumn)List[index]; } }

        public void AddRange(GridColumn[] columns)
        {
            foreach (GridColumn column in columns) List.Add(column);
        }

        /// <summary>The visible columns in their order.</summary>
        internal List<GridColumn> Visibili()
        {
            return List.Cast<GridColumn>().Where(c => c.Visible).OrderBy(c => c.VisibleIndex).ToList();
        }
    }
}

namespace DevExpress.XtraGrid.Views.Base
{
    public enum GridAnimationType { Default, AnimateAllContent, AnimateFocusedItem, NeverAnimate }

    public class BaseView : Component, ISupportInitialize
    {
        public string Name { get; set; } = "";
        public GridControl GridControl { get; set; }

        public void BeginInit() { }
        public void EndInit() { }
    }
}

namespace DevExpress.XtraGrid.Views.Grid
{
    public enum DrawFocusRectStyle { None, CellFocus, RowFocus, RowFullFocus }

    public class GridViewAppearances
    {
        public AppearanceObject ColumnFilterButton { get; } = new AppearanceObject();
        public AppearanceObject ColumnFilterButtonActive { get; } = new AppearanceObject();
        public AppearanceObject CustomizationFormHint { get; } = new AppearanceObject();
        public AppearanceObject DetailTip { get; } = new AppearanceObject();
        public AppearanceObject Empty { get; } = new AppearanceObject();
        public AppearanceObject EvenRow { get; } = new AppearanceObject();
        public AppearanceObject FilterCloseButton { get; } = new AppearanceObject();
        public AppearanceObject FilterPanel { get; } = new AppearanceObject();
        public AppearanceObject FixedLine { get; } = new AppearanceObject();
        public AppearanceObject FocusedCell { get; } = new AppearanceObject();
        public AppearanceObject FocusedRow { get; } = new AppearanceObject();
        public AppearanceObject FooterPanel { get; } = new AppearanceObject();
        public AppearanceObject GroupButton { get; } = new AppearanceObject();
        public AppearanceObject GroupFooter { get; } = new AppearanceObject();
        public AppearanceObject GroupPanel { get; } = new AppearanceObject();
        public AppearanceObject GroupRow { get; } = new AppearanceObject();
        public AppearanceObject HeaderPanel { get; } = new AppearanceObject();
        public AppearanceObject HideSelectionRow { get; } = new AppearanceObject();
        public AppearanceObject HorzLine { get; } = new AppearanceObject();
        public AppearanceObject OddRow { get; } = new AppearanceObject();
        public AppearanceObject Preview { get; } = new AppearanceObject();
        public AppearanceObject Row { get; } = new AppearanceObject();
        public AppearanceObject RowSeparator { get; } = new AppearanceObject();
        public AppearanceObject SelectedRow { get; } = new AppearanceObject();
        public AppearanceObject TopNewRow { get; } = new AppearanceObject();
        public AppearanceObject VertLine { get; } = new AppearanceObject();
    }

    public class GridOptionsBehavior { public bool Editable { get; set; } = true; }

    public class GridOptionsSelection
    {
        public bool EnableAppearanceFocusedCell { get; set; } = true;
        public bool EnableAppearanceHideSelection { get; set; } = true;
    }

    public class GridOptionsView
    {
        public GridAnimationType AnimationType { get; set; }
        public bool ShowDetailButtons { get; set; } = true;
        public bool ShowHorzLines { get; set; } = true;
        public bool ShowIndicator { get; set; } = true;
    }

    public class GridView : BaseView
    {
        public GridViewAppearances Appearance { get; } = new GridViewAppearances();
        public BorderStyles BorderStyle { get; set; }
        public GridColumnCollection Columns { get; } = new GridColumnCollection();
        public DrawFocusRectStyle FocusRectStyle { get; set; }
        public GridOptionsBehavior OptionsBehavior { get; } = new GridOptionsBehavior();
        public GridOptionsSelection OptionsSelection { get; } = new GridOptionsSelection();
        public GridOptionsView OptionsView { get; } = new GridOptionsView();
    }
}

namespace DevExpress.XtraGrid
{
    public class ViewRepositoryCollection : CollectionBase
    {
        public void AddRange(BaseView[] views)
        {
            foreach (BaseView view in views) List.Add(view);
        }
    }

    /// <summary>Shows DataSource's rows through the MainView's visible columns.</summary>
    public class GridControl : UserControl, ISupportInitialize
    {
        private readonly DataGridView _griglia = new DataGridView();
        private object _dataSource;

        public GridControl()
        {
            _griglia.Dock = DockStyle.Fill;
            _griglia.AutoGenerateColumns = false;
            _griglia.AllowUserToAddRows = false;
            _griglia.AllowUserToDeleteRows = false;
            _griglia.EnableHeadersVisualStyles = false;
            _griglia.BackgroundColor = Color.White;
            _griglia.BorderStyle = System.Windows.Forms.BorderStyle.None;
            _griglia.SelectionMode = DataGridViewSelectionMode.FullRowSelect;
            Controls.Add(_griglia);
        }

        public UserLookAndFeel LookAndFeel { get; } = new UserLookAndFeel();
        public BaseView MainView { get; set; }
        public ViewRepositoryCollection ViewCollection { get; } = new ViewRepositoryCollection();

        public object DataSource
        {
            get { return _dataSource; }
            set { _dataSource = value; Collega(); }
        }

        public void BeginInit() { }
        public void EndInit() { Collega(); }

        private List<GridColumn> Colonne()
        {
            GridView vista = MainView as GridView;
            return vista == null ? new List<GridColumn>() : vista.Columns.Visibili();
        }

        private void Collega()
        {
            GridView vista = MainView as GridView;
            _griglia.DataSource = null;
            _griglia.Columns.Clear();
            // Each column's SummaryItem and OptionsFilter are ignored, so no summary footer or
            // filter button appears, unlike XtraGrid.
            foreach (GridColumn colonna in Colonne())
                _griglia.Columns.Add(new DataGridViewTextBoxColumn
                {
                    Name = colonna.Name,
                    HeaderText = colonna.Caption,
                    DataPropertyName = colonna.FieldName,
                    Width = colonna.Width,
                    ReadOnly = vista != null && (!vista.OptionsBehavior.Editable || !colonna.OptionsColumn.AllowEdit)
                });
            if (vista != null)
            {
                _griglia.RowHeadersVisible = vista.OptionsView.ShowIndicator;
                // Only the header panel and row appearances are applied here. Even and odd rows,
                // the focused and selected row, lines and the other GridViewAppearances have no
                // effect, unlike XtraGrid, which paints each of them.
                AppearanceObject testata = vista.Appearance.HeaderPanel, riga = vista.Appearance.Row;
                if (testata.Options.UseBackColor) _griglia.ColumnHeadersDefaultCellStyle.BackColor = testata.BackColor;
                if (testata.Options.UseForeColor) _griglia.ColumnHeadersDefaultCellStyle.ForeColor = testata.ForeColor;
                if (testata.Options.UseFont) _griglia.ColumnHeadersDefaultCellStyle.Font = testata.Font;
                if (riga.Options.UseBackColor) _griglia.DefaultCellStyle.BackColor = riga.BackColor;
                if (riga.Options.UseForeColor) _griglia.DefaultCellStyle.ForeColor = riga.ForeColor;
                if (riga.Options.UseFont) _griglia.DefaultCellStyle.Font = riga.Font;
            }
            _griglia.DataSource = _dataSource;
        }

        /// <summary>Writes the visible columns (captions, then one row a record) to an .xls workbook.</summary>
        public void ExportToXls(string filePath)
        {
            List<GridColumn> colonne = Colonne();
            IList righe = _dataSource == null ? new ArrayList() : ListBindingHelper.GetList(_dataSource) as IList;
            PropertyDescriptorCollection campi = ListBindingHelper.GetListItemProperties(righe);

            // The workbook gets raw field values: numbers as doubles, anything else as its
            // ToString text. There is no display formatting, grouping or appearance, unlike
            // XtraGrid's export, which writes the view as it is shown.
            HSSFWorkbook cartella = new HSSFWorkbook();
            ISheet foglio = cartella.CreateSheet("Sheet");
            IRow intestazione = foglio.CreateRow(0);
            for (int c = 0; c < colonne.Count; c++)
                intestazione.CreateCell(c).SetCellValue(colonne[c].Caption);
            for (int r = 0; r < righe.Count; r++)
            {
                IRow riga = foglio.CreateRow(r + 1);
                for (int c = 0; c < colonne.Count; c++)
                {
                    PropertyDescriptor campo = campi.Find(colonne[c].FieldName, true);
                    object valore = campo == null ? null : campo.GetValue(righe[r]);
                    ICell cella = riga.CreateCell(c);
                    if (valore == null || valore == DBNull.Value)
                        continue;
                    if (valore is IConvertible && !(valore is string) && !(valore is DateTime) && !(valore is bool))
                        cella.SetCellValue(Convert.ToDouble(valore));
                    else
                        cella.SetCellValue(valore.ToString());
                }
            }
            using (FileStream file = new FileStream(filePath, FileMode.Create, FileAccess.Write))
                cartella.Write(file);
        }
    }
}
