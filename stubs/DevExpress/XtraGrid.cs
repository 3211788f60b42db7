// Stand-in for DevExpress.XtraGrid (see README.md, Stand-ins): GridControl shows its MainView, a
// GridView, on a Windows Forms DataGridView in virtual mode. The rows come from the bound DataTable,
// DataSet member, BindingSource or list, in the order the view's sort columns give; cells are
// painted plainly from the view's appearances after the view's RowCellStyle and CustomDrawCell.
// Export writes a real workbook through ClosedXML.
using System;
using System.Collections;
using System.Collections.Generic;
using System.Collections.ObjectModel;
using System.ComponentModel;
using System.Data;
using System.IO;
using System.Windows.Forms;
using ClosedXML.Excel;
using DevExpress.LookAndFeel;
using DevExpress.Utils;
using DevExpress.XtraGrid.Views.Base;
using DevExpress.XtraGrid.Views.Grid;

namespace DevExpress.XtraGrid
{
    /// <summary>The grid: hosts the surface its main view draws on.</summary>
    public class GridControl : Control, ISupportInitialize
    {
        internal readonly DataGridView Surface = new GridSurface();
        object dataSource;
        string dataMember = "";
        BaseView mainView;

        public GridControl()
        {
            Surface.Dock = DockStyle.Fill;
            Controls.Add(Surface);
            Surface.KeyPress += (s, e) => OnKeyPress(e);
            Surface.GotFocus += (s, e) => OnGotFocus(e);
            Surface.LostFocus += (s, e) => OnLostFocus(e);
            ViewCollection = new ViewCollection(this);
        }

        public object DataSource { get => dataSource; set { dataSource = value; Rebind(); } }
        public string DataMember { get => dataMember; set { dataMember = value ?? ""; Rebind(); } }
        public ViewCollection ViewCollection { get; }
        public ToolTipController ToolTipController { get; set; }
        public UserLookAndFeel LookAndFeel { get; } = new UserLookAndFeel(null);

        /// <summary>The view shown; a plain GridView is made when none was given.</summary>
        public BaseView MainView
        {
            get
            {
                if (mainView == null) MainView = ViewCollection.Count > 0 ? ViewCollection[0] : new GridView();
                return mainView;
            }
            set
            {
                mainView = value;
                if (value != null) { value.GridControl = this; if (!ViewCollection.Contains(value)) ViewCollection.Add(value); }
                Rebind();
            }
        }

        internal bool Initializing;
        public void BeginInit() => Initializing = true;
        public void EndInit() { Initializing = false; Rebind(); }

        internal void Rebind()
        {
            if (!Initializing && mainView != null) mainView.Bind();
        }

        protected override void OnCreateControl()
        {
            base.OnCreateControl();
            if (mainView == null) MainView.Bind();
        }

        public void ExportToXls(string path) => MainView.ExportToXls(path);
        public void ExportToXls(string path, object options) => MainView.ExportToXls(path);
    }

    /// <summary>The views a grid owns.</summary>
    public class ViewCollection : Collection<BaseView>
    {
        readonly GridControl owner;
        internal ViewCollection(GridControl owner) { this.owner = owner; }
        public void AddRange(BaseView[] views) { foreach (var v in views) { if (!Contains(v)) Add(v); v.GridControl = owner; } }
    }

    /// <summary>
    /// The DataGridView the views draw on, double-buffered and in virtual mode. UserInput tells
    /// whether a change of current cell or selection comes from the mouse or keyboard.
    /// </summary>
    internal class GridSurface : DataGridView
    {
        internal bool UserInput;
        internal int RowBeforeMouseDown = -1;

        T ByUser<T>(Func<T> f) { UserInput = true; try { return f(); } finally { UserInput = false; } }
        protected override void OnMouseDown(MouseEventArgs e) { RowBeforeMouseDown = CurrentCell?.RowIndex ?? -1; ByUser(() => { base.OnMouseDown(e); return 0; }); }
        protected override void OnMouseUp(MouseEventArgs e) => ByUser(() => { base.OnMouseUp(e); return 0; });
        protected override void OnMouseMove(MouseEventArgs e) => ByUser(() => { base.OnMouseMove(e); return 0; });
        protected override void OnKeyDown(KeyEventArgs e) => ByUser(() => { base.OnKeyDown(e); return 0; });
        protected override bool ProcessDialogKey(Keys keyData)
        {
            // Enter closes the editor and stays on the row.
            if (keyData == Keys.Enter && IsCurrentCellInEditMode) { EndEdit(); return true; }
            return ByUser(() => base.ProcessDialogKey(keyData));
        }
        protected override bool ProcessDataGridViewKey(KeyEventArgs e) => ByUser(() => base.ProcessDataGridViewKey(e));
        // Mono's DataGridView keeps rows it removed as selected and then fails to dispose.
        protected override void Dispose(bool disposing)
        {
            try { base.Dispose(disposing); } catch (InvalidOperationException) { }
        }

        public GridSurface()
        {
            DoubleBuffered = true;
            VirtualMode = true;
            ReadOnly = true;
            AllowUserToAddRows = false;
            AllowUserToDeleteRows = false;
            AllowUserToResizeRows = false;
            AutoGenerateColumns = false;
            SelectionMode = DataGridViewSelectionMode.FullRowSelect;
            BackgroundColor = System.Drawing.SystemColors.Window;
            ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing;
            RowHeadersWidth = 20;
        }
    }

    /// <summary>Turns a data source and member into the list a view shows.</summary>
    internal static class GridData
    {
        public static IList Resolve(object source, string member)
        {
            if (source is BindingSource bs && string.IsNullOrEmpty(bs.DataMember) && bs.DataSource != null && !(bs.DataSource is Type))
                source = bs.DataSource;
            if (source is DataSet ds)
            {
                var t = string.IsNullOrEmpty(member) ? (ds.Tables.Count > 0 ? ds.Tables[0] : null) : ds.Tables[member];
                return t?.DefaultView;
            }
            if (source is DataTable dt) return dt.DefaultView;
            if (source == null) return null;
            return ListBindingHelper.GetList(source, member) as IList;
        }

        public static string Text(object value, FormatInfo format) =>
            value == null || value is DBNull ? "" : format != null && format.FormatString != "" ? format.GetDisplayText(value) : Convert.ToString(value);

        public static bool IsNumber(object v) => v is decimal || v is double || v is float || v is int || v is long || v is short || v is byte;
    }

    /// <summary>Writes captions and rows into Office Open XML workbooks.</summary>
    internal static class GridExport
    {
        /// <summary>One sheet, written to path whatever its extension (.xls paths get the same format).</summary>
        public static void Write(string path, string sheetName, Action<IXLWorksheet> fill)
        {
            using (var wb = new XLWorkbook())
            {
                fill(wb.Worksheets.Add(sheetName));
                using (var fs = File.Create(path)) wb.SaveAs(fs);
            }
        }

        public static void Fill(IXLWorksheet sheet, IList<string> captions, IEnumerable<object[]> rows)
        {
            for (int c = 0; c < captions.Count; c++) sheet.Cell(1, c + 1).Value = captions[c];
            sheet.Row(1).Style.Font.Bold = true;
            int r = 2;
            foreach (var row in rows)
            {
                for (int c = 0; c < row.Length; c++)
                    if (row[c] != null && !(row[c] is DBNull))
                        sheet.Cell(r, c + 1).Value = row[c] is Enum ? Convert.ToString(row[c]) : XLCellValue.FromObject(row[c]);
                r++;
            }
            sheet.Columns().AdjustToContents();
        }
    }
}
