// Stand-in for DevExpress.XtraGrid.Views (Base, Grid, Grid.ViewInfo) and XtraGrid.Columns (see
// README.md, Stand-ins): a GridView shows the rows of its grid's data source in its visible columns
// on the grid's DataGridView and raises the row and cell events the program handles. Options and
// appearances that only style are kept as plain values.
using System;
using System.Collections;
using System.Collections.ObjectModel;
using System.ComponentModel;
using System.Data;
using System.Drawing;
using System.Drawing.Drawing2D;
using System.Linq;
using System.Windows.Forms;
using ClosedXML.Excel;
using DevExpress.Utils;
using DevExpress.Utils.Drawing;
using DevExpress.XtraGrid.Columns;
using DevExpress.XtraGrid.Views.Grid;
using DevExpress.XtraGrid.Views.Grid.ViewInfo;

namespace DevExpress.XtraGrid.Views.Base
{
    /// <summary>
    /// Imitates the DevExpress grid view classes on a WinForms DataGridView. Once a GridView is its
    /// GridControl's main view, Bind takes the grid's data source and, for a DataView, keeps a
    /// private DataView for sorting and filtering. It builds surface columns from the visible
    /// GridColumns and answers the surface's CellValueNeeded, CellPainting and mouse events with
    /// its own values, merged appearances and events. Column setters call back into the view, so
    /// editing a column rebuilds the surface columns or re-sorts. Most option classes only hold
    /// values that this file never reads.
    /// </summary>
    public enum ScrollVisibility { Auto, Always, Never }
    public enum GridAnimationType { Default, AnimateAllContent, AnimateFocusedItem, NeverAnimate }
    public enum ShowFilterPanelMode { Default, ShowAlways, Never }
    public enum ShowButtonModeEnum { Default, ShowAlways, ShowForFocusedRow, ShowForFocusedCell, ShowOnlyInEditor }

    /// <summary>A view of a grid's data: the mouse events it passes on from the grid.</summary>
    public abstract class BaseView : Component, ISupportInitialize
    {
        GridControl grid;

        public string Name { get; set; }
        public object Tag { get; set; }
        public GridControl GridControl
        {
            get => grid;
            set { if (grid == value) return; grid = value; value?.ViewCollection.AddRange(new[] { this }); }
        }

        public event MouseEventHandler MouseMove;
        public event EventHandler MouseEnter;
        public event EventHandler MouseLeave;
        public event EventHandler DoubleClick;

        internal bool IsShown => grid != null && grid.MainView == this;
        internal bool Initializing;
        public void BeginInit() => Initializing = true;
        public void EndInit() { Initializing = false; if (IsShown) Bind(); }

        /// <summary>Takes the grid's data source and shows it.</summary>
        internal abstract void Bind();
        public abstract void ExportToXls(string path);
        public virtual void Invalidate() => grid?.Surface.Invalidate();

        internal void OnMouseMove(MouseEventArgs e) => MouseMove?.Invoke(this, e);
        internal void OnMouseEnter() => MouseEnter?.Invoke(this, EventArgs.Empty);
        internal void OnMouseLeave() => MouseLeave?.Invoke(this, EventArgs.Empty);
        internal void OnDoubleClick() => DoubleClick?.Invoke(this, EventArgs.Empty);
    }

    /// <summary>One cell about to be painted: set Handled after painting it yourself.</summary>
    public class RowCellCustomDrawEventArgs : EventArgs
    {
        internal RowCellCustomDrawEventArgs(Graphics g, Rectangle bounds, AppearanceObject appearance, int rowHandle, GridColumn column, object value, string text)
        {
            Graphics = g; Cache = new GraphicsCache(g); Bounds = bounds; Appearance = appearance;
            RowHandle = rowHandle; Column = column; CellValue = value; DisplayText = text;
        }
        public Graphics Graphics { get; }
        public GraphicsCache Cache { get; }
        public Rectangle Bounds { get; }
        public AppearanceObject Appearance { get; }
        public int RowHandle { get; }
        public GridColumn Column { get; }
        public object CellValue { get; }
        public string DisplayText { get; set; }
        public bool Handled { get; set; }
    }
}

namespace DevExpress.XtraGrid.Views.Grid
{
    using DevExpress.XtraGrid.Views.Base;

    public enum DrawFocusRectStyle { None, CellFocus, RowFocus, RowFullFocus }
    [Flags] public enum ScrollStyleFlags { None = 0, LiveVertScroll = 1, LiveHorzScroll = 2 }

    /// <summary>
    /// Rows of the grid's data source in columns. A row handle is the row's place in the view's
    /// order (the source order, sorted by the columns that have a SortIndex).
    /// </summary>
    public class GridView : BaseView
    {
        // Read by reflection in the program (MmbPicker.GetGridViewInfo).
        GridViewInfo fViewInfo = new GridViewInfo();
        IList list;
        DataView view;
        PropertyDescriptorCollection props;
        DataGridView surface;
        bool activeFilterEnabled = true;
        string activeFilterString = "";
        int rowHeight = -1, columnPanelRowHeight = -1;

        public GridView() { Columns = new GridColumnCollection(this); }

        public GridColumnCollection Columns { get; }
        public GridViewAppearances Appearance { get; } = new GridViewAppearances();
        public GridOptionsBehavior OptionsBehavior { get; } = new GridOptionsBehavior();
        public GridOptionsCustomization OptionsCustomization { get; } = new GridOptionsCustomization();
        public GridOptionsFilter OptionsFilter { get; } = new GridOptionsFilter();
        public GridOptionsFind OptionsFind { get; } = new GridOptionsFind();
        public GridOptionsHint OptionsHint { get; } = new GridOptionsHint();
        public GridOptionsMenu OptionsMenu { get; } = new GridOptionsMenu();
        public GridOptionsPrint OptionsPrint { get; } = new GridOptionsPrint();
        public GridOptionsSelection OptionsSelection { get; } = new GridOptionsSelection();
        public GridOptionsView OptionsView { get; } = new GridOptionsView();
        /// <summary>
        /// Each read returns a new object whose only member is ClearSorting, whereas DevExpress's
        /// SortInfo is a collection of the sorted columns.
        /// </summary>
        public GridSortInfo SortInfo => new GridSortInfo(this);
        public DrawFocusRectStyle FocusRectStyle { get; set; } = DrawFocusRectStyle.CellFocus;
        public ScrollVisibility HorzScrollVisibility { get; set; }
        public ScrollVisibility VertScrollVisibility { get; set; }
        public ScrollStyleFlags ScrollStyle { get; set; }
        public XtraEditors.Controls.BorderStyles BorderStyle { get; set; }
        public int BestFitMaxRowCount { get; set; } = -1;
        public int PreviewLineCount { get; set; } = -1;
        public object Images { get; set; }
        public int RowHeight { get => rowHeight; set { rowHeight = value; ApplyLayout(); } }
        public int ColumnPanelRowHeight { get => columnPanelRowHeight; set { columnPanelRowHeight = value; ApplyLayout(); } }

        public event EventHandler<RowCellCustomDrawEventArgs> CustomDrawCell;
        public event EventHandler<RowCellStyleEventArgs> RowCellStyle;
        public event EventHandler<RowCellClickEventArgs> RowCellClick;

        /// <summary>Whether ActiveFilterString limits the rows.</summary>
        public bool ActiveFilterEnabled { get => activeFilterEnabled; set { activeFilterEnabled = value; Resort(); } }
        /// <summary>
        /// The string is applied as a DataView RowFilter expression, not in DevExpress criteria
        /// language. One that throws EvaluateException or SyntaxErrorException clears the filter
        /// instead of being kept.
        /// </summary>
        public string ActiveFilterString { get => activeFilterString; set { activeFilterString = value ?? ""; Resort(); } }

        public int RowCount => list?.Count ?? 0;
        public int TopRowIndex
        {
            get => surface == null ? 0 : Math.Max(0, surface.FirstDisplayedScrollingRowIndex);
            set { if (surface != null && surface.RowCount > 0 && surface.Height > 0) surface.FirstDisplayedScrollingRowIndex = Math.Max(0, Math.Min(value, surface.RowCount - 1)); }
        }

        public DataRow GetDataRow(int rowHandle) => IsDataRow(rowHandle) ? (list[rowHandle] as DataRowView)?.Row : null;
        public int GetDataSourceRowIndex(int rowHandle) => GetDataRow(rowHandle) is DataRow row ? row.Table.Rows.IndexOf(row) : -1;
        public int GetVisibleIndex(int rowHandle) => IsDataRow(rowHandle) ? rowHandle : -1;
        bool IsDataRow(int rowHandle) => rowHandle >= 0 && rowHandle < RowCount;

        internal object GetValue(int rowHandle, GridColumn column)
        {
            if (!IsDataRow(rowHandle) || column == null || props == null) return null;
            var p = props.Find(column.FieldName ?? "", true);
            return p?.GetValue(list[rowHandle]);
        }

        public GridHitInfo CalcHitInfo(Point pt)
        {
            var info = new GridHitInfo();
            if (surface == null) return info;
            var h = surface.HitTest(pt.X, pt.Y);
            if (h.ColumnIndex >= 0) info.Column = surface.Columns[h.ColumnIndex].Tag as GridColumn;
            if (h.Type == DataGridViewHitTestType.Cell && IsDataRow(h.RowIndex)) { info.HitTest = GridHitTest.RowCell; info.RowHandle = h.RowIndex; }
            else if (h.Type == DataGridViewHitTestType.ColumnHeader) info.HitTest = GridHitTest.Column;
            else info.Column = null;
            return info;
        }

        public void InvalidateRowCell(int rowHandle, GridColumn column)
        {
            if (surface == null || column == null || rowHandle < 0 || rowHandle >= surface.RowCount) return;
            foreach (DataGridViewColumn c in surface.Columns)
                if (c.Tag == column) surface.InvalidateCell(c.Index, rowHandle);
        }

        public void InvalidateRows() => surface?.Invalidate();
        public override void Invalidate() { ApplyLayout(); base.Invalidate(); }
        /// <summary>
        /// BestFitMaxRowCount is ignored and every cell is measured, whereas DevExpress limits best
        /// fit to that many rows.
        /// </summary>
        public void BestFitColumns() => surface?.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.AllCells);

        internal override void Bind()
        {
            var grid = GridControl;
            if (grid == null || grid.Initializing || Initializing || !IsShown) return;
            if (list is IBindingList old) old.ListChanged -= OnListChanged;
            view?.Dispose();
            var source = GridData.Resolve(grid.DataSource, grid.DataMember);
            if (source is DataView dv)
            {
                view = new DataView(dv.Table);
                list = view;
                props = ((ITypedList)view).GetItemProperties(null);
            }
            else
            {
                view = null;
                list = source;
                props = source == null ? null : ListBindingHelper.GetListItemProperties(source);
            }
            if (Columns.Count == 0 && props != null)
                foreach (PropertyDescriptor p in props)
                    Columns.Add(new GridColumn { FieldName = p.Name, Caption = p.Name, Visible = true });
            if (list is IBindingList bl) bl.ListChanged += OnListChanged;
            Attach(grid.Surface);
            Resort();
            BuildColumns();
        }

        /// <summary>Puts the sort columns and the active filter onto the rows.</summary>
        internal void Resort()
        {
            // Sorting and filtering take effect only when the source resolves to a DataView; any
            // other list keeps its source order and all its rows, unlike DevExpress, which sorts
            // and filters any bound list.
            if (view == null) return;
            view.Sort = string.Join(", ", Columns.Where(c => c.SortIndex >= 0 && view.Table.Columns.Contains(c.FieldName))
                .OrderBy(c => c.SortIndex).Select(c => "[" + c.FieldName + "]"));
            try { view.RowFilter = activeFilterEnabled ? activeFilterString : ""; }
            catch (Exception ex) when (ex is EvaluateException || ex is SyntaxErrorException) { view.RowFilter = ""; }
            SyncRows();
        }

        void OnListChanged(object sender, ListChangedEventArgs e)
        {
            if (e.ListChangedType == ListChangedType.PropertyDescriptorChanged) props = ListBindingHelper.GetListItemProperties(list);
            SyncRows();
        }

        void SyncRows()
        {
            if (surface == null || !IsShown) return;
            if (surface.RowCount != RowCount) surface.RowCount = RowCount;
            surface.Invalidate();
        }

        void Attach(DataGridView s)
        {
            if (surface == s) return;
            surface = s;
            s.CellValueNeeded += (o, e) => { if (IsShown) e.Value = CellText(e.RowIndex, e.ColumnIndex); };
            s.CellPainting += OnCellPainting;
            s.CellMouseClick += (o, e) =>
            {
                if (!IsShown || !IsDataRow(e.RowIndex) || e.ColumnIndex < 0) return;
                var col = (GridColumn)s.Columns[e.ColumnIndex].Tag;
                var cell = s.GetCellDisplayRectangle(e.ColumnIndex, e.RowIndex, false);
                RowCellClick?.Invoke(this, new RowCellClickEventArgs(e.Button, e.Clicks, cell.X + e.X, cell.Y + e.Y, e.RowIndex, col, GetValue(e.RowIndex, col)));
            };
            s.DoubleClick += (o, e) => { if (IsShown) OnDoubleClick(); };
            s.MouseMove += (o, e) => { if (IsShown) OnMouseMove(e); };
            s.MouseEnter += (o, e) => { if (IsShown) OnMouseEnter(); };
            s.MouseLeave += (o, e) => { if (IsShown) OnMouseLeave(); };
        }

        string CellText(int row, int col)
        {
            if (!IsDataRow(row) || col < 0) return "";
            var c = (GridColumn)surface.Columns[col].Tag;
            return GridData.Text(GetValue(row, c), c.DisplayFormat);
        }

        /// <summary>Builds the surface's columns from the visible columns in VisibleIndex order.</summary>
        internal void BuildColumns()
        {
            if (surface == null || !IsShown || Initializing || GridControl.Initializing) return;
            surface.Columns.Clear();
            foreach (var c in Columns.Where(c => c.Visible).OrderBy(c => c.VisibleIndex))
            {
                // Headers are made unsortable, so a header click never sorts, whereas DevExpress
                // sorts on a header click by default; AllowSort and the other OptionsCustomization
                // flags are not read.
                var dc = new DataGridViewTextBoxColumn
                {
                    HeaderText = c.Caption ?? c.FieldName,
                    Name = c.Name ?? c.FieldName,
                    Tag = c,
                    SortMode = DataGridViewColumnSortMode.NotSortable,
                    MinimumWidth = Math.Max(2, c.MinWidth),
                    Width = Math.Max(Math.Max(2, c.MinWidth), c.Width),
                    FillWeight = Math.Max(1, c.Width),
                };
                var h = c.AppearanceHeader.Options.UseFont ? c.AppearanceHeader : Appearance.HeaderPanel;
                if (h.Options.UseFont) dc.HeaderCell.Style.Font = h.Font;
                if (c.AppearanceHeader.TextOptions.HAlignment == HorzAlignment.Center || Appearance.HeaderPanel.TextOptions.HAlignment == HorzAlignment.Center)
                    dc.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter;
                if (Appearance.HeaderPanel.TextOptions.WordWrap == WordWrap.Wrap) dc.HeaderCell.Style.WrapMode = DataGridViewTriState.True;
                surface.Columns.Add(dc);
            }
            ApplyLayout();
            SyncRows();
        }

        void ApplyLayout()
        {
            if (surface == null || !IsShown) return;
            var s = surface;
            s.AutoSizeColumnsMode = OptionsView.ColumnAutoWidth ? DataGridViewAutoSizeColumnsMode.Fill : DataGridViewAutoSizeColumnsMode.None;
            s.RowHeadersVisible = OptionsView.ShowIndicator;
            s.MultiSelect = OptionsSelection.MultiSelect;
            s.ColumnHeadersHeight = Math.Max(columnPanelRowHeight, s.Font.Height + 9);
            int h = Math.Max(rowHeight, s.Font.Height + 4);
            if (s.RowTemplate.Height != h) { s.RowTemplate.Height = h; foreach (DataGridViewRow r in s.Rows) r.Height = h; }
            s.ScrollBars = (HorzScrollVisibility == ScrollVisibility.Never ? ScrollBars.None : ScrollBars.Horizontal)
                         | (VertScrollVisibility == ScrollVisibility.Never ? ScrollBars.None : ScrollBars.Vertical);
            if (Appearance.Empty.Options.UseBackColor) s.BackgroundColor = Appearance.Empty.BackColor;
        }

        void OnCellPainting(object sender, DataGridViewCellPaintingEventArgs e)
        {
            if (!IsShown || !IsDataRow(e.RowIndex) || e.ColumnIndex < 0) return;
            var col = (GridColumn)surface.Columns[e.ColumnIndex].Tag;
            var a = new AppearanceObject();
            Merge(a, Appearance.Row);
            Merge(a, col.AppearanceCell);
            // Every selected surface row gets the FocusedRow colours, whereas DevExpress applies
            // FocusedRow to the one focused row. EvenRow and OddRow are never merged.
            if (OptionsSelection.EnableAppearanceFocusedRow && surface.Rows[e.RowIndex].Selected)
            {
                a.BackColor = SystemColors.Highlight; a.BackColor2 = Color.Empty; a.ForeColor = SystemColors.HighlightText;
                Merge(a, Appearance.FocusedRow);
            }
            var value = GetValue(e.RowIndex, col);
            RowCellStyle?.Invoke(this, new RowCellStyleEventArgs(e.RowIndex, col, a));
            var state = e.Graphics.Save();
            e.Graphics.SetClip(e.CellBounds);
            var args = new RowCellCustomDrawEventArgs(e.Graphics, e.CellBounds, a, e.RowIndex, col, value, GridData.Text(value, col.DisplayFormat));
            CustomDrawCell?.Invoke(this, args);
            if (!args.Handled) DrawCell(args);
            e.Graphics.Restore(state);
            e.Handled = true;
        }

        void DrawCell(RowCellCustomDrawEventArgs e)
        {
            var a = e.Appearance;
            var r = e.Bounds;
            var g = e.Graphics;
            var back = a.Options.UseBackColor ? a.BackColor : SystemColors.Window;
            if (!a.BackColor2.IsEmpty && r.Width > 0 && r.Height > 0)
                using (var b = new LinearGradientBrush(r, back, a.BackColor2, a.GradientMode)) g.FillRectangle(b, r);
            else
                using (var b = new SolidBrush(back)) g.FillRectangle(b, r);
            var sf = a.GetStringFormat();
            if (a.TextOptions.HAlignment == HorzAlignment.Default && GridData.IsNumber(e.CellValue)) sf.Alignment = StringAlignment.Far;
            using (var fb = new SolidBrush(a.Options.UseForeColor ? a.ForeColor : SystemColors.ControlText))
                g.DrawString(e.DisplayText, a.Font, fb, Rectangle.Inflate(r, -2, 0), sf);
            using (var p = new Pen(Color.LightGray))
            {
                if (OptionsView.ShowHorizontalLines != DefaultBoolean.False) g.DrawLine(p, r.Left, r.Bottom - 1, r.Right - 1, r.Bottom - 1);
                if (OptionsView.ShowVerticalLines != DefaultBoolean.False) g.DrawLine(p, r.Right - 1, r.Top, r.Right - 1, r.Bottom - 1);
            }
        }

        internal static void Merge(AppearanceObject to, AppearanceObject from)
        {
            if (from.Options.UseBackColor) to.BackColor = from.BackColor;
            if (!from.BackColor2.IsEmpty) { to.BackColor2 = from.BackColor2; to.GradientMode = from.GradientMode; }
            if (from.Options.UseForeColor) to.ForeColor = from.ForeColor;
            if (from.Options.UseFont) to.Font = from.Font;
            if (from.Options.UseTextOptions || from.TextOptions.HAlignment != HorzAlignment.Default)
            {
                to.TextOptions.HAlignment = from.TextOptions.HAlignment;
                to.TextOptions.VAlignment = from.TextOptions.VAlignment;
                to.TextOptions.WordWrap = from.TextOptions.WordWrap;
            }
        }

        /// <summary>The visible columns' captions and the rows' values, as on screen.</summary>
        internal void FillSheet(IXLWorksheet sheet)
        {
            var cols = Columns.Where(c => c.Visible).OrderBy(c => c.VisibleIndex).ToList();
            GridExport.Fill(sheet, cols.Select(c => c.Caption ?? c.FieldName).ToList(),
                Enumerable.Range(0, RowCount).Select(r => cols.Select(c => GetValue(r, c)).ToArray()));
        }

        /// <summary>
        /// The sheet is filled through ClosedXML, which writes an xlsx workbook, whereas DevExpress
        /// ExportToXls writes the older binary XLS format.
        /// </summary>
        public override void ExportToXls(string path) => GridExport.Write(path, Name ?? "Sheet1", FillSheet);
    }

    public class GridSortInfo
    {
        readonly GridView view;
        internal GridSortInfo(GridView view) { this.view = view; }
        public void ClearSorting()
        {
            foreach (var c in view.Columns) c.SortIndex = -1;
        }
    }

    public class RowCellClickEventArgs : DXMouseEventArgs
    {
        internal RowCellClickEventArgs(MouseButtons button, int clicks, int x, int y, int rowHandle, GridColumn column, object value)
            : base(button, clicks, x, y, 0) { RowHandle = rowHandle; Column = column; CellValue = value; }
        public int RowHandle { get; }
        public GridColumn Column { get; }
        public object CellValue { get; }
    }

    public class RowCellStyleEventArgs : EventArgs
    {
        internal RowCellStyleEventArgs(int rowHandle, GridColumn column, AppearanceObject appearance) { RowHandle = rowHandle; Column = column; Appearance = appearance; }
        public int RowHandle { get; }
        public GridColumn Column { get; }
        public AppearanceObject Appearance { get; }
    }

    /// <summary>The appearances of a grid view's parts (the cells' ones are used in painting).</summary>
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
        public AppearanceObject ViewCaption { get; } = new AppearanceObject();
    }

    public class GridOptionsBehavior
    {
        public DefaultBoolean AllowAddRows { get; set; }
        public DefaultBoolean AllowDeleteRows { get; set; }
        public DefaultBoolean AllowFixedGroups { get; set; }
        public bool Editable { get; set; } = true;
        public bool ReadOnly { get; set; }
    }

    public class GridOptionsCustomization
    {
        public bool AllowColumnMoving { get; set; } = true;
        public bool AllowColumnResizing { get; set; } = true;
        public bool AllowFilter { get; set; } = true;
        public bool AllowGroup { get; set; } = true;
        public bool AllowQuickHideColumns { get; set; } = true;
        public bool AllowRowSizing { get; set; }
        public bool AllowSort { get; set; } = true;
    }

    public class GridOptionsFilter
    {
        public bool AllowColumnMRUFilterList { get; set; } = true;
        public bool AllowFilterEditor { get; set; } = true;
        public bool AllowFilterIncrementalSearch { get; set; } = true;
        public bool AllowMRUFilterList { get; set; } = true;
        public bool AllowMultiSelectInCheckedFilterPopup { get; set; } = true;
    }

    public class GridOptionsFind
    {
        public bool AllowFindPanel { get; set; } = true;
        public bool ShowClearButton { get; set; } = true;
        public bool ShowCloseButton { get; set; } = true;
        public bool ShowFindButton { get; set; } = true;
    }

    public class GridOptionsHint
    {
        public bool ShowCellHints { get; set; } = true;
        public bool ShowColumnHeaderHints { get; set; } = true;
        public bool ShowFooterHints { get; set; } = true;
    }

    public class GridOptionsMenu
    {
        public bool EnableColumnMenu { get; set; } = true;
        public bool EnableFooterMenu { get; set; } = true;
        public bool EnableGroupPanelMenu { get; set; } = true;
        public DefaultBoolean ShowAddNewSummaryItem { get; set; }
        public bool ShowAutoFilterRowItem { get; set; } = true;
        public bool ShowDateTimeGroupIntervalItems { get; set; } = true;
        public bool ShowGroupSortSummaryItems { get; set; } = true;
    }

    public class GridOptionsPrint
    {
        public bool UsePrintStyles { get; set; } = true;
    }

    public class GridOptionsSelection
    {
        public bool EnableAppearanceFocusedCell { get; set; } = true;
        public bool EnableAppearanceFocusedRow { get; set; } = true;
        public bool EnableAppearanceHideSelection { get; set; } = true;
        public bool MultiSelect { get; set; }
        public bool UseIndicatorForSelection { get; set; } = true;
    }

    public class GridOptionsView
    {
        public GridAnimationType AnimationType { get; set; }
        public bool AutoCalcPreviewLineCount { get; set; }
        public bool ColumnAutoWidth { get; set; } = true;
        public bool RowAutoHeight { get; set; }
        public bool ShowAutoFilterRow { get; set; }
        public ShowButtonModeEnum ShowButtonMode { get; set; }
        public ShowFilterPanelMode ShowFilterPanelMode { get; set; }
        /// <summary>
        /// Defaults to true as in DevExpress, but this stub draws no group panel and offers no
        /// grouping.
        /// </summary>
        public bool ShowGroupPanel { get; set; } = true;
        public DefaultBoolean ShowHorizontalLines { get; set; }
        public bool ShowIndicator { get; set; } = true;
        public DefaultBoolean ShowVerticalLines { get; set; }
    }
}

namespace DevExpress.XtraGrid.Views.Grid.ViewInfo
{
    /// <summary>
    /// CalcHitInfo yields only None, Column and RowCell, whereas DevExpress reports many more hit
    /// areas, such as the row indicator.
    /// </summary>
    public enum GridHitTest { None, Column, RowCell, EmptyRow }

    /// <summary>What lies under a point of a grid view.</summary>
    public class GridHitInfo
    {
        public GridHitTest HitTest { get; internal set; }
        public int RowHandle { get; internal set; } = int.MinValue;
        public GridColumn Column { get; internal set; }
    }

    /// <summary>A grid view's layout, kept where the program looks for it; it holds nothing.</summary>
    public class GridViewInfo { }
}

namespace DevExpress.XtraGrid.Columns
{
    /// <summary>A column of a grid view: the data field it shows and how.</summary>
    public class GridColumn
    {
        string fieldName = "", caption, name;
        int visibleIndex = -1, width = 75, sortIndex = -1;
        internal GridView View;

        public string FieldName { get => fieldName; set { fieldName = value ?? ""; Changed(); } }
        public string Caption { get => caption; set { caption = value; Changed(); } }
        public string Name { get => name; set { name = value; Changed(); } }
        public int Width { get => width; set { width = value; Changed(); } }
        public int MinWidth { get; set; } = 20;
        public int MaxWidth { get; set; }
        public int ImageIndex { get; set; } = -1;
        public StringAlignment ImageAlignment { get; set; }
        public int ColumnHandle => View?.Columns.IndexOf(this) ?? -1;
        public FormatInfo DisplayFormat { get; } = new FormatInfo();
        public AppearanceObject AppearanceCell { get; } = new AppearanceObject();
        public AppearanceObject AppearanceHeader { get; } = new AppearanceObject();
        public OptionsColumn OptionsColumn { get; } = new OptionsColumn();
        public OptionsColumnFilter OptionsFilter { get; } = new OptionsColumnFilter();

        /// <summary>Showing a column puts it last; hiding it gives it VisibleIndex -1.</summary>
        public bool Visible
        {
            get => visibleIndex >= 0;
            set
            {
                if (value == Visible) return;
                visibleIndex = value ? (View == null ? 0 : View.Columns.Count(c => c.Visible)) : -1;
                Changed();
            }
        }
        public int VisibleIndex { get => visibleIndex; set { visibleIndex = value; Changed(); } }

        /// <summary>The place of this column among the view's sort columns, -1 when it doesn't sort.</summary>
        public int SortIndex { get => sortIndex; set { sortIndex = value; View?.Resort(); } }

        void Changed() => View?.BuildColumns();
    }

    public class GridColumnCollection : Collection<GridColumn>
    {
        readonly GridView view;
        internal GridColumnCollection(GridView view) { this.view = view; }

        /// <summary>The column bound to the field, or Nothing.</summary>
        public GridColumn this[string fieldName] => this.FirstOrDefault(c => c.FieldName == fieldName);

        public void AddRange(GridColumn[] columns)
        {
            foreach (var c in columns) Items.Add(Own(c));
            view.BuildColumns();
        }

        GridColumn Own(GridColumn c) { c.View = view; return c; }
        protected override void InsertItem(int index, GridColumn item) { base.InsertItem(index, Own(item)); view.BuildColumns(); }
    }

    public class OptionsColumn
    {
        public bool AllowEdit { get; set; } = true;
        public bool AllowFocus { get; set; } = true;
        public DefaultBoolean AllowGroup { get; set; }
        public bool AllowIncrementalSearch { get; set; } = true;
        public DefaultBoolean AllowMerge { get; set; }
        public bool AllowMove { get; set; } = true;
        public bool ReadOnly { get; set; }
    }

    public class OptionsColumnFilter
    {
        public bool AllowAutoFilter { get; set; } = true;
        public bool AllowFilter { get; set; } = true;
    }
}
