// Stand-in for DevExpress.XtraPivotGrid (see README.md, Stand-ins): an owner-drawn Windows Forms
// control that groups the rows of its DataTable by the values of its row and column fields and
// shows the data field's summary in each cell. The user clicks cells (CellClick), drags field
// headers between the row and column areas (FieldAreaChanged) and picks a field's shown values from
// its header menu (FieldFilterChanged); every cell goes through CustomDrawCell. The layout is kept
// in a non-public ViewInfo. Options and appearances that only style are kept as plain values.
using System;
using System.Collections;
using System.Collections.Generic;
using System.Collections.ObjectModel;
using System.ComponentModel;
using System.Data;
using System.Drawing;
using System.Drawing.Printing;
using System.Linq;
using System.Windows.Forms;
using DevExpress.Data.PivotGrid;
using DevExpress.Utils;
using DevExpress.Utils.Drawing;
using DevExpress.XtraPivotGrid.ViewInfo;

namespace DevExpress.XtraPivotGrid
{
    public enum PivotArea { RowArea, ColumnArea, FilterArea, DataArea }
    [Flags] public enum PivotGridAllowedAreas { RowArea = 1, ColumnArea = 2, FilterArea = 4, DataArea = 8, All = 15 }
    public enum PivotSortMode { Default, Value, DisplayText, Custom, Key, None }
    public enum AllowHideFieldsType { Never, Always, WhenCustomizationFormVisible }

    public class PivotGridControl : ScrollableControl, ISupportInitialize
    {
        const int HeaderHeight = 22;
        DataView data;
        object dataSource;
        PivotLayout layout;
        PivotGridField dragged;
        Point downAt;

        public PivotGridControl()
        {
            SetStyle(ControlStyles.AllPaintingInWmPaint | ControlStyles.OptimizedDoubleBuffer | ControlStyles.ResizeRedraw | ControlStyles.Selectable | ControlStyles.UserPaint, true);
            BackColor = SystemColors.Window;
            AutoScroll = true;
            Fields = new PivotGridFieldCollection(this);
            Cells = new PivotGridCells(this);
        }

        public PivotGridFieldCollection Fields { get; }
        public PivotGridCells Cells { get; }
        public PivotGridAppearances Appearance { get; } = new PivotGridAppearances();
        public PivotGridOptionsBehavior OptionsBehavior { get; } = new PivotGridOptionsBehavior();
        public PivotGridOptionsChartDataSource OptionsChartDataSource { get; } = new PivotGridOptionsChartDataSource();
        public PivotGridOptionsCustomization OptionsCustomization { get; } = new PivotGridOptionsCustomization();
        public PivotGridOptionsData OptionsData { get; } = new PivotGridOptionsData();
        public PivotGridOptionsDataField OptionsDataField { get; } = new PivotGridOptionsDataField();
        public PivotGridOptionsMenu OptionsMenu { get; } = new PivotGridOptionsMenu();
        public PivotGridOptionsPrint OptionsPrint { get; } = new PivotGridOptionsPrint();
        public PivotGridOptionsSelection OptionsSelection { get; } = new PivotGridOptionsSelection();
        public PivotGridOptionsView OptionsView { get; } = new PivotGridOptionsView();
        public ToolTipController ToolTipController { get; set; }
        public object ValueImages { get; set; }

        public event EventHandler<PivotCellEventArgs> CellClick;
        public event EventHandler<PivotCustomDrawCellEventArgs> CustomDrawCell;
        public event EventHandler<PivotFieldEventArgs> FieldAreaChanged;
        public event EventHandler<PivotFieldEventArgs> FieldFilterChanged;

        /// <summary>A DataTable (or DataView) whose rows are summarised.</summary>
        public object DataSource
        {
            get => dataSource;
            set
            {
                if (data != null) { data.ListChanged -= OnDataChanged; data.Dispose(); }
                dataSource = value;
                var table = value as DataTable ?? (value as DataView)?.Table;
                data = table == null ? null : new DataView(table);
                if (data != null) data.ListChanged += OnDataChanged;
                Relayout();
            }
        }

        public void BeginInit() { }
        public void EndInit() => Relayout();

        void OnDataChanged(object sender, ListChangedEventArgs e) => Relayout();

        /// <summary>Drops the layout; it is worked out again when next needed.</summary>
        internal void Relayout() { layout = null; Invalidate(); }

        internal PivotLayout Layout
        {
            get
            {
                if (layout == null)
                {
                    layout = new PivotLayout(this, data, Font);
                    AutoScrollMinSize = layout.Size;
                }
                return layout;
            }
        }

        // Read by the program through reflection (Quote_Inputs_Universal.fixGridHeight).
        PivotGridViewInfo ViewInfo
        {
            get
            {
                var l = Layout;
                return new PivotGridViewInfo(l, HorizontalScroll.Visible, VerticalScroll.Visible);
            }
        }

        public void ExportToXlsx(string path) =>
            XtraGrid.GridExport.Write(path, "Sheet1", sheet =>
            {
                var l = Layout;
                int top = Math.Max(1, l.ColumnFields.Count);
                for (int c = 0; c < l.ColumnTuples.Count; c++)
                    for (int k = 0; k < l.ColumnFields.Count; k++)
                        sheet.Cell(k + 1, l.RowFields.Count + c + 1).Value = l.ColumnFields[k].ValueText(l.ColumnTuples[c][k]);
                for (int k = 0; k < l.RowFields.Count; k++) sheet.Cell(top, k + 1).Value = l.RowFields[k].Caption;
                if (l.ColumnFields.Count == 0 && l.DataField != null) sheet.Cell(top, l.RowFields.Count + 1).Value = l.DataField.Caption;
                for (int r = 0; r < l.RowTuples.Count; r++)
                {
                    for (int k = 0; k < l.RowFields.Count; k++) sheet.Cell(top + r + 1, k + 1).Value = l.RowFields[k].ValueText(l.RowTuples[r][k]);
                    for (int c = 0; c < l.ColumnTuples.Count; c++)
                        if (l.Value(c, r) is object v) sheet.Cell(top + r + 1, l.RowFields.Count + c + 1).Value = Convert.ToDouble(v);
                }
                sheet.Columns().AdjustToContents();
            });

        protected override void OnPaint(PaintEventArgs e)
        {
            base.OnPaint(e);
            var l = Layout;
            var g = e.Graphics;
            g.TranslateTransform(AutoScrollPosition.X, AutoScrollPosition.Y);
            var headerFont = Appearance.FieldHeader.Options.UseFont ? Appearance.FieldHeader.Font : Font;
            var valueFont = Appearance.FieldValue.Options.UseFont ? Appearance.FieldValue.Font : Font;
            foreach (var h in l.Headers) DrawBox(g, h.Value, h.Key.Caption + "  \u25BE", headerFont, SystemColors.Control, h.Key.FilterValues.Count > 0);
            if (l.ColumnFields.Count == 0)
                DrawBox(g, new Rectangle(l.Cells.X, l.ColumnValues.Y, l.Cells.Width, l.RowHeight), l.DataField?.Caption ?? "", valueFont, SystemColors.ControlLight, false);
            for (int k = 0; k < l.ColumnFields.Count; k++)
                foreach (var span in l.Spans(l.ColumnTuples, k))
                    DrawBox(g, new Rectangle(l.ColumnX(span.Item1), l.ColumnValues.Y + k * l.RowHeight, l.ColumnX(span.Item2) - l.ColumnX(span.Item1), l.RowHeight),
                        l.ColumnFields[k].ValueText(l.ColumnTuples[span.Item1][k]), valueFont, SystemColors.ControlLight, false);
            if (l.RowFields.Count == 0)
                DrawBox(g, new Rectangle(0, l.Cells.Y, l.RowValues.Width, l.Cells.Height), "Grand Total", valueFont, SystemColors.ControlLight, false);
            for (int k = 0; k < l.RowFields.Count; k++)
                foreach (var span in l.Spans(l.RowTuples, k))
                    DrawBox(g, new Rectangle(l.RowFieldX(k), l.Cells.Y + span.Item1 * l.RowHeight, l.RowFields[k].Width, (span.Item2 - span.Item1) * l.RowHeight),
                        l.RowFields[k].ValueText(l.RowTuples[span.Item1][k]), valueFont, SystemColors.ControlLight, false);
            for (int r = 0; r < l.RowTuples.Count; r++)
                for (int c = 0; c < l.ColumnTuples.Count; c++)
                {
                    var bounds = l.CellBounds(c, r);
                    if (!e.ClipRectangle.IntersectsWith(new Rectangle(bounds.X + AutoScrollPosition.X, bounds.Y + AutoScrollPosition.Y, bounds.Width, bounds.Height))) continue;
                    DrawCell(g, c, r, bounds);
                }
        }

        void DrawCell(Graphics g, int c, int r, Rectangle bounds)
        {
            var a = new AppearanceObject();
            XtraGrid.Views.Grid.GridView.Merge(a, Appearance.Cell);
            if (a.TextOptions.HAlignment == HorzAlignment.Default) a.TextOptions.HAlignment = HorzAlignment.Far;
            var args = new PivotCustomDrawCellEventArgs(this, c, r, bounds, g, a);
            var state = g.Save();
            g.SetClip(bounds);
            CustomDrawCell?.Invoke(this, args);
            if (!args.Handled)
            {
                using (var b = new SolidBrush(a.Options.UseBackColor ? a.BackColor : SystemColors.Window)) g.FillRectangle(b, bounds);
                using (var b = new SolidBrush(a.Options.UseForeColor ? a.ForeColor : SystemColors.ControlText))
                    g.DrawString(args.DisplayText, a.Font, b, Rectangle.Inflate(bounds, -3, 0), a.GetStringFormat());
                if (OptionsView.DrawFocusedCellRect && Cells.FocusedCell == new Point(c, r)) ControlPaint.DrawFocusRectangle(g, Rectangle.Inflate(bounds, -1, -1));
            }
            g.Restore(state);
            g.DrawRectangle(Pens.LightGray, bounds.X, bounds.Y, bounds.Width - 1, bounds.Height - 1);
        }

        static void DrawBox(Graphics g, Rectangle r, string text, Font font, Color back, bool bold)
        {
            using (var b = new SolidBrush(back)) g.FillRectangle(b, r);
            g.DrawRectangle(SystemPens.ControlDark, r.X, r.Y, r.Width - 1, r.Height - 1);
            using (var f = bold ? new Font(font, FontStyle.Bold) : null)
                TextRenderer.DrawText(g, text, f ?? font, Rectangle.Inflate(r, -3, 0), SystemColors.ControlText,
                    TextFormatFlags.VerticalCenter | TextFormatFlags.EndEllipsis | TextFormatFlags.NoPrefix);
        }

        Point Content(Point p) => new Point(p.X - AutoScrollPosition.X, p.Y - AutoScrollPosition.Y);

        protected override void OnMouseDown(MouseEventArgs e)
        {
            base.OnMouseDown(e);
            Focus();
            downAt = Content(e.Location);
            dragged = Layout.HeaderAt(downAt);
        }

        /// <summary>
        /// A click on a cell focuses it and raises CellClick; a field header dragged onto the other
        /// area moves the field there; a right click on a header, or a click on its arrow, opens its
        /// filter menu.
        /// </summary>
        protected override void OnMouseUp(MouseEventArgs e)
        {
            base.OnMouseUp(e);
            var p = Content(e.Location);
            var l = Layout;
            var field = dragged;
            dragged = null;
            if (field != null)
            {
                if (Math.Abs(p.X - downAt.X) + Math.Abs(p.Y - downAt.Y) > 4) { MoveField(field, p); return; }
                if (e.Button == MouseButtons.Right || l.Headers.TryGetValue(field, out var h) && p.X > h.Right - 16) ShowFilterMenu(field, e.Location);
                return;
            }
            var cell = l.CellAt(p);
            if (cell.X < 0 || e.Button != MouseButtons.Left) return;
            Cells.FocusedCell = cell;
            Invalidate();
            CellClick?.Invoke(this, new PivotCellEventArgs(this, cell.X, cell.Y));
        }

        /// <summary>What lies at a point of the control: a cell, or nothing.</summary>
        public PivotGridHitInfo CalcHitInfo(Point hitPoint)
        {
            var cell = Layout.CellAt(Content(hitPoint));
            return new PivotGridHitInfo(cell.X < 0 ? null : new PivotCellEventArgs(this, cell.X, cell.Y));
        }

        void MoveField(PivotGridField field, Point p)
        {
            var l = Layout;
            // A drop left of the cells' right edge of the row area lands in the row area, and
            // anywhere else in the column area. Dragging never reaches the filter or data area,
            // unlike DevExpress, which also lets fields be dragged there.
            var area = p.X < l.RowValues.Right ? PivotArea.RowArea : PivotArea.ColumnArea;
            var allowed = area == PivotArea.RowArea ? PivotGridAllowedAreas.RowArea : PivotGridAllowedAreas.ColumnArea;
            if ((field.AllowedAreas & allowed) == 0) return;
            var others = l.Headers.Where(h => h.Key != field && h.Key.Area == area).ToList();
            int index = others.Count(h => h.Value.X + h.Value.Width / 2 < p.X);
            if (field.Area == area && field.AreaIndex == index) return;
            foreach (var h in others) h.Key.SetAreaIndex(others.IndexOf(h) < index ? others.IndexOf(h) : others.IndexOf(h) + 1);
            field.SetArea(area, index);
            Relayout();
            FieldAreaChanged?.Invoke(this, new PivotFieldEventArgs(field));
        }

        void ShowFilterMenu(PivotGridField field, Point at)
        {
            var menu = new ContextMenuStrip();
            foreach (var v in Layout.AllValues(field))
            {
                var text = Convert.ToString(v);
                var item = new ToolStripMenuItem(field.ValueText(v)) { Checked = !field.FilterValues.Contains(text), CheckOnClick = true };
                item.CheckedChanged += (s, e) =>
                {
                    field.FilterValues.Set(text, !item.Checked);
                    Relayout();
                    FieldFilterChanged?.Invoke(this, new PivotFieldEventArgs(field));
                };
                menu.Items.Add(item);
            }
            menu.Show(this, at);
        }
    }

    /// <summary>A field of the pivot grid: the data column it takes, the area it lies in and its formats.</summary>
    public class PivotGridField : Component
    {
        PivotArea area;
        int areaIndex = -1;
        string fieldName = "";
        internal PivotGridControl Owner;

        public PivotGridField() { FilterValues = new PivotGridFieldFilterValues(this); }

        public string Name { get; set; }
        public string Caption { get; set; } = "";
        public string FieldName { get => fieldName; set { fieldName = value ?? ""; Owner?.Relayout(); } }
        public PivotGridAllowedAreas AllowedAreas { get; set; } = PivotGridAllowedAreas.All;
        public PivotSummaryType SummaryType { get; set; } = PivotSummaryType.Sum;
        public PivotSortMode SortMode { get; set; }
        public PivotGridFieldSortBySummaryInfo SortBySummaryInfo { get; } = new PivotGridFieldSortBySummaryInfo();
        public PivotGridFieldFilterValues FilterValues { get; }
        public int Width { get; set; } = 100;
        public int MinWidth { get; set; } = 20;
        public FormatInfo CellFormat { get; } = new FormatInfo();
        public FormatInfo TotalCellFormat { get; } = new FormatInfo();
        public FormatInfo TotalValueFormat { get; } = new FormatInfo();
        public FormatInfo ValueFormat { get; } = new FormatInfo();

        /// <summary>Moving a field to another area puts it last there.</summary>
        public PivotArea Area { get => area; set { if (area != value) SetArea(value, int.MaxValue); } }
        public int AreaIndex { get => areaIndex; set => SetAreaIndex(value); }

        internal void SetArea(PivotArea a, int index) { area = a; areaIndex = index; Owner?.Relayout(); }
        internal void SetAreaIndex(int index) { areaIndex = index; Owner?.Relayout(); }
        internal void SetIndexQuietly(int index) => areaIndex = index;

        internal string ValueText(object v) => XtraGrid.GridData.Text(v, ValueFormat);

        /// <summary>Widens the field to its caption and the texts it shows.</summary>
        public void BestFit()
        {
            if (Owner == null) return;
            var l = Owner.Layout;
            var texts = area == PivotArea.DataArea ? l.CellTexts() : l.AllValues(this).Select(ValueText);
            int w = texts.Concat(new[] { Caption + "  \u25BE" }).Select(t => TextRenderer.MeasureText(t ?? "", Owner.Font).Width + 12).DefaultIfEmpty(0).Max();
            Width = Math.Max(MinWidth, w);
            Owner.Relayout();
        }
    }

    public class PivotGridFieldCollection : Collection<PivotGridField>
    {
        readonly PivotGridControl owner;
        internal PivotGridFieldCollection(PivotGridControl owner) { this.owner = owner; }
        public void AddRange(PivotGridField[] fields) { foreach (var f in fields) Add(f); }
        protected override void InsertItem(int index, PivotGridField item)
        {
            item.Owner = owner;
            base.InsertItem(index, item);
            owner.Relayout();
        }
        protected override void ClearItems() { base.ClearItems(); owner.Relayout(); }
    }

    public class PivotGridFieldSortBySummaryInfo
    {
        /// <summary>The data column whose values order this field's values.</summary>
        public string FieldName { get; set; } = "";
    }

    /// <summary>The values of a field that the user has filtered out.</summary>
    public class PivotGridFieldFilterValues
    {
        readonly PivotGridField field;
        readonly List<string> excluded = new List<string>();
        internal PivotGridFieldFilterValues(PivotGridField field) { this.field = field; }
        public int Count => excluded.Count;
        public object[] Values => excluded.ToArray<object>();
        internal bool Contains(string text) => excluded.Contains(text);
        internal void Set(string text, bool exclude)
        {
            excluded.Remove(text);
            if (exclude) excluded.Add(text);
        }
    }

    /// <summary>The cells of the grid: their layout, the focused one and their details.</summary>
    public class PivotGridCells
    {
        readonly PivotGridControl owner;
        Point focused;
        internal PivotGridCells(PivotGridControl owner) { this.owner = owner; }

        public int ColumnCount => owner.Layout.ColumnTuples.Count;
        public int RowCount => owner.Layout.RowTuples.Count;
        public Point FocusedCell { get => focused; set { focused = value; owner.Invalidate(); } }

        /// <summary>The cell at (column, row), or Nothing outside the grid.</summary>
        public PivotCellEventArgs GetCellInfo(int columnIndex, int rowIndex) =>
            columnIndex >= 0 && rowIndex >= 0 && columnIndex < ColumnCount && rowIndex < RowCount ? new PivotCellEventArgs(owner, columnIndex, rowIndex) : null;

        public PivotCellEventArgs GetFocusedCellInfo() => GetCellInfo(focused.X, focused.Y);
    }

    /// <summary>A cell: its place, value, fields and the data rows under it.</summary>
    public class PivotCellBaseEventArgs : EventArgs
    {
        readonly PivotGridControl owner;
        internal PivotCellBaseEventArgs(PivotGridControl owner, int column, int row) { this.owner = owner; ColumnIndex = column; RowIndex = row; }

        public int ColumnIndex { get; }
        public int RowIndex { get; }
        public PivotGridField DataField => owner.Layout.DataField;
        public object Value => owner.Layout.Value(ColumnIndex, RowIndex);
        public PivotGridField[] GetColumnFields() => owner.Layout.ColumnFields.ToArray();
        public PivotGridField[] GetRowFields() => owner.Layout.RowFields.ToArray();

        public PivotDrillDownDataSource CreateDrillDownDataSource() => new PivotDrillDownDataSource(owner.Layout.RowsOf(ColumnIndex, RowIndex));
    }

    /// <summary>
    /// Only None and Cell exist in this stub, whereas DevExpress distinguishes headers, field
    /// values and other parts of the grid.
    /// </summary>
    public enum PivotGridHitTest { None, Cell }

    public class PivotGridHitInfo
    {
        internal PivotGridHitInfo(PivotCellEventArgs cell) { CellInfo = cell; }
        public PivotCellEventArgs CellInfo { get; }
        public PivotGridHitTest HitTest => CellInfo == null ? PivotGridHitTest.None : PivotGridHitTest.Cell;
    }

    public class PivotCellEventArgs : PivotCellBaseEventArgs
    {
        internal PivotCellEventArgs(PivotGridControl owner, int column, int row) : base(owner, column, row) { }
    }

    public class PivotCustomDrawCellEventArgs : PivotCellBaseEventArgs
    {
        internal PivotCustomDrawCellEventArgs(PivotGridControl owner, int column, int row, Rectangle bounds, Graphics g, AppearanceObject appearance)
            : base(owner, column, row)
        {
            Bounds = bounds; Graphics = g; GraphicsCache = new GraphicsCache(g); Appearance = appearance;
            DisplayText = XtraGrid.GridData.Text(Value, DataField?.CellFormat);
        }
        public Rectangle Bounds { get; }
        public Graphics Graphics { get; }
        public GraphicsCache GraphicsCache { get; }
        public AppearanceObject Appearance { get; }
        public string DisplayText { get; set; }
        public bool Handled { get; set; }
    }

    public class PivotFieldEventArgs : EventArgs
    {
        public PivotFieldEventArgs(PivotGridField field) { Field = field; }
        public PivotGridField Field { get; }
    }

    /// <summary>The data rows under a cell, with the data source's columns.</summary>
    public class PivotDrillDownDataSource : ITypedList
    {
        readonly List<DataRow> rows;
        readonly PropertyDescriptorCollection props;

        internal PivotDrillDownDataSource(List<DataRow> rows)
        {
            this.rows = rows;
            var cols = rows.Count > 0 ? rows[0].Table.Columns.Cast<DataColumn>() : Enumerable.Empty<DataColumn>();
            props = new PropertyDescriptorCollection(cols.Select(c => (PropertyDescriptor)new PivotDrillDownPropertyDescriptor(c)).ToArray());
        }

        public int RowCount => rows.Count;
        public PivotDrillDownDataRow this[int index] => new PivotDrillDownDataRow(rows[index]);
        public PropertyDescriptorCollection GetItemProperties(PropertyDescriptor[] listAccessors) => props;
        public string GetListName(PropertyDescriptor[] listAccessors) => "";
    }

    public class PivotDrillDownDataRow
    {
        internal readonly DataRow Row;
        internal PivotDrillDownDataRow(DataRow row) { Row = row; }
        public object this[int index] => Row[index];
        public object this[string fieldName] => Row[fieldName];
    }

    public class PivotDrillDownPropertyDescriptor : PropertyDescriptor
    {
        readonly DataColumn column;
        internal PivotDrillDownPropertyDescriptor(DataColumn column) : base(column.ColumnName, null) { this.column = column; }
        public override Type ComponentType => typeof(PivotDrillDownDataRow);
        public override bool IsReadOnly => true;
        public override Type PropertyType => column.DataType;
        public override bool CanResetValue(object component) => false;
        public override object GetValue(object component) => ((PivotDrillDownDataRow)component).Row[column];
        public override void ResetValue(object component) { }
        public override void SetValue(object component, object value) { }
        public override bool ShouldSerializeValue(object component) => false;
    }

    /// <summary>
    /// The grouping and the geometry of a pivot grid: the value tuples of the row and column
    /// fields (at least one each, so cell (0, 0) always exists), the rows under each cell and the
    /// rectangles of every part.
    /// </summary>
    internal class PivotLayout
    {
        public readonly List<PivotGridField> RowFields, ColumnFields;
        public readonly PivotGridField DataField;
        /// <summary>
        /// Tuples hold only the distinct value combinations. No subtotal or grand-total rows or
        /// columns are built, so ShowRowTotals, ShowColumnGrandTotals and the like change nothing
        /// here, whereas DevExpress adds total rows and columns by default.
        /// </summary>
        public readonly List<object[]> RowTuples = new List<object[]>(), ColumnTuples = new List<object[]>();
        public readonly Dictionary<PivotGridField, Rectangle> Headers = new Dictionary<PivotGridField, Rectangle>();
        public readonly int RowHeight;
        public Rectangle FilterArea, HeaderArea, ColumnValues, RowValues, Cells;
        readonly List<DataRow> rows = new List<DataRow>();
        readonly Dictionary<long, List<DataRow>> cellRows = new Dictionary<long, List<DataRow>>();
        readonly int cellWidth;

        public PivotLayout(PivotGridControl grid, DataView data, Font font)
        {
            var fields = grid.Fields.ToList();
            foreach (var area in new[] { PivotArea.RowArea, PivotArea.ColumnArea, PivotArea.DataArea, PivotArea.FilterArea })
            {
                var inArea = fields.Where(f => f.Area == area).OrderBy(f => f.AreaIndex).ThenBy(fields.IndexOf).ToList();
                for (int i = 0; i < inArea.Count; i++) inArea[i].SetIndexQuietly(i);
            }
            RowFields = Area(fields, PivotArea.RowArea);
            ColumnFields = Area(fields, PivotArea.ColumnArea);
            // Only the first data-area field is summarised. DevExpress shows one summary per data
            // field when several lie in the data area.
            DataField = Area(fields, PivotArea.DataArea).FirstOrDefault();
            var table = data?.Table;
            if (data != null)
                foreach (DataRowView v in data)
                    if (!fields.Any(f => f.Area != PivotArea.DataArea && f.FilterValues.Count > 0 && f.FilterValues.Contains(Convert.ToString(Get(v.Row, f.FieldName)))))
                        rows.Add(v.Row);
            var rowIndex = Group(RowFields, RowTuples, table);
            var colIndex = Group(ColumnFields, ColumnTuples, table);
            for (int i = 0; i < rows.Count; i++)
            {
                long key = (long)rowIndex[i] * ColumnTuples.Count + colIndex[i];
                if (!cellRows.TryGetValue(key, out var list)) cellRows[key] = list = new List<DataRow>();
                list.Add(rows[i]);
            }

            RowHeight = font.Height + 8;
            cellWidth = Math.Max(DataField?.Width ?? 100, ColumnFields.Count > 0 ? ColumnFields.Last().Width : 0);
            int rowAreaWidth = RowFields.Count == 0 ? 100 : RowFields.Sum(f => f.Width);
            // With ShowFilterHeaders the strip is only reserved. Filter-area fields get no headers
            // here, and neither do data-area fields, whereas DevExpress draws field headers in its
            // filter and data header areas.
            FilterArea = new Rectangle(0, 0, 0, grid.OptionsView.ShowFilterHeaders ? HeaderHeight : 0);
            HeaderArea = new Rectangle(0, FilterArea.Bottom, 0, HeaderHeight);
            ColumnValues = new Rectangle(rowAreaWidth, HeaderArea.Bottom, ColumnTuples.Count * cellWidth, Math.Max(1, ColumnFields.Count) * RowHeight);
            Cells = new Rectangle(rowAreaWidth, ColumnValues.Bottom, ColumnTuples.Count * cellWidth, RowTuples.Count * RowHeight);
            RowValues = new Rectangle(0, Cells.Y, rowAreaWidth, Cells.Height);
            HeaderArea.Width = FilterArea.Width = Cells.Right;
            for (int k = 0; k < RowFields.Count; k++) Headers[RowFields[k]] = new Rectangle(RowFieldX(k), HeaderArea.Y, RowFields[k].Width, HeaderHeight);
            int x = Cells.X;
            foreach (var f in ColumnFields)
            {
                int w = Math.Max(f.Width, TextRenderer.MeasureText(f.Caption + "  \u25BE", font).Width + 12);
                Headers[f] = new Rectangle(x, HeaderArea.Y, w, HeaderHeight);
                x += w;
            }
            Size = new Size(Math.Max(Cells.Right, x), Cells.Bottom);
        }

        const int HeaderHeight = 22;
        public readonly Size Size;

        static List<PivotGridField> Area(List<PivotGridField> fields, PivotArea area) => fields.Where(f => f.Area == area).OrderBy(f => f.AreaIndex).ToList();
        static object Get(DataRow r, string field) => r.Table.Columns.Contains(field) ? r[field] : null;

        /// <summary>
        /// Fills tuples with the distinct value combinations of the fields, ordered field by field:
        /// by the field's SortBySummaryInfo column where the data has it, else by first appearance
        /// when SortMode is None, else by value. Returns each row's tuple index.
        /// </summary>
        int[] Group(List<PivotGridField> fields, List<object[]> tuples, DataTable table)
        {
            var order = fields.Select(f => Order(f, table)).ToList();
            var byKey = new Dictionary<string, object[]>();
            var keys = new string[rows.Count];
            for (int i = 0; i < rows.Count; i++)
            {
                var values = fields.Select(f => Get(rows[i], f.FieldName)).ToArray();
                keys[i] = string.Join("\u0001", values.Select(Convert.ToString));
                if (!byKey.ContainsKey(keys[i])) byKey[keys[i]] = values;
            }
            var sorted = byKey.ToList();
            sorted.Sort((a, b) =>
            {
                for (int k = 0; k < fields.Count; k++)
                {
                    int c = order[k](a.Value[k], b.Value[k]);
                    if (c != 0) return c;
                }
                return 0;
            });
            if (sorted.Count == 0) sorted.Add(new KeyValuePair<string, object[]>("", new object[fields.Count]));
            var index = new Dictionary<string, int>();
            foreach (var kv in sorted) { index[kv.Key] = tuples.Count; tuples.Add(kv.Value); }
            return keys.Select(k => index[k]).ToArray();
        }

        Comparison<object> Order(PivotGridField f, DataTable table)
        {
            var rank = Rank(f, rows, table);
            if (rank == null) return (a, b) => Comparer.Default.Compare(a is DBNull ? null : a, b is DBNull ? null : b);
            return (a, b) => Lookup(rank, a).CompareTo(Lookup(rank, b));
        }

        static double Lookup(Dictionary<string, double> rank, object v) => rank.TryGetValue(Convert.ToString(v), out var r) ? r : double.MaxValue;

        /// <summary>Each value's rank, or Nothing when the field sorts by value.</summary>
        static Dictionary<string, double> Rank(PivotGridField f, IEnumerable<DataRow> source, DataTable table)
        {
            var by = f.SortBySummaryInfo.FieldName;
            bool bySummary = table != null && by != "" && table.Columns.Contains(by);
            if (!bySummary && f.SortMode != PivotSortMode.None) return null;
            var rank = new Dictionary<string, double>();
            foreach (var row in source)
            {
                var key = Convert.ToString(Get(row, f.FieldName));
                double r = bySummary ? (row[by] is DBNull ? 0 : Convert.ToDouble(row[by])) : rank.Count;
                if (!rank.TryGetValue(key, out var old) || (bySummary && r < old)) rank[key] = r;
            }
            return rank;
        }

        /// <summary>Runs of equal values at level k (and above) across the tuples, as [start, end).</summary>
        public IEnumerable<Tuple<int, int>> Spans(List<object[]> tuples, int k)
        {
            int start = 0;
            for (int i = 1; i <= tuples.Count; i++)
                if (i == tuples.Count || Enumerable.Range(0, k + 1).Any(j => !Equals(tuples[i][j], tuples[start][j])))
                {
                    yield return Tuple.Create(start, i);
                    start = i;
                }
        }

        public int ColumnX(int column) => Cells.X + column * cellWidth;
        public int RowFieldX(int k) => RowFields.Take(k).Sum(f => f.Width);
        public Rectangle CellBounds(int c, int r) => new Rectangle(ColumnX(c), Cells.Y + r * RowHeight, cellWidth, RowHeight);

        public List<DataRow> RowsOf(int c, int r) =>
            c >= 0 && r >= 0 && cellRows.TryGetValue((long)r * ColumnTuples.Count + c, out var list) ? list : new List<DataRow>();

        /// <summary>The data field's summary over the cell's rows; Nothing for an empty cell.</summary>
        public object Value(int c, int r)
        {
            var list = RowsOf(c, r);
            if (DataField == null || list.Count == 0) return null;
            if (DataField.SummaryType == PivotSummaryType.Count) return list.Count;
            var values = list.Select(x => Get(x, DataField.FieldName)).Where(v => v != null && !(v is DBNull)).Select(Convert.ToDecimal).ToList();
            if (values.Count == 0) return null;
            switch (DataField.SummaryType)
            {
                case PivotSummaryType.Min: return values.Min();
                case PivotSummaryType.Max: return values.Max();
                case PivotSummaryType.Average: return values.Average();
                // Any other summary type gives the sum here, unlike DevExpress, which computes
                // each summary type.
                default: return values.Sum();
            }
        }

        public IEnumerable<string> CellTexts() =>
            from r in Enumerable.Range(0, RowTuples.Count) from c in Enumerable.Range(0, ColumnTuples.Count)
            select XtraGrid.GridData.Text(Value(c, r), DataField?.CellFormat);

        /// <summary>The field's distinct values in the data, filtered-out ones included, in field order.</summary>
        public IEnumerable<object> AllValues(PivotGridField f)
        {
            var table = (f.Owner?.DataSource as DataTable) ?? (f.Owner?.DataSource as DataView)?.Table;
            if (table == null || !table.Columns.Contains(f.FieldName)) return Enumerable.Empty<object>();
            var all = table.Rows.Cast<DataRow>().Where(r => r.RowState != DataRowState.Deleted).ToList();
            var rank = Rank(f, all, table);
            var seen = all.Select(r => r[f.FieldName]).GroupBy(Convert.ToString).Select(g => g.First());
            return rank == null ? seen.OrderBy(v => v is DBNull ? null : v, Comparer<object>.Create(Comparer.Default.Compare)).ToList()
                                : seen.OrderBy(v => Lookup(rank, v)).ToList();
        }

        public PivotGridField HeaderAt(Point p) => Headers.FirstOrDefault(h => h.Value.Contains(p)).Key;

        public Point CellAt(Point p) =>
            Cells.Contains(p) ? new Point((p.X - Cells.X) / cellWidth, (p.Y - Cells.Y) / RowHeight) : new Point(-1, -1);
    }
}

namespace DevExpress.XtraPivotGrid
{
    /// <summary>
    /// Of these, only Cell (merged in DrawCell) and the fonts of FieldHeader and FieldValue are
    /// used. The rest are stored only, though DevExpress paints totals, the focused cell, headers
    /// and areas with them.
    /// </summary>
    public class PivotGridAppearances
    {
        public AppearanceObject Cell { get; } = new AppearanceObject();
        public AppearanceObject ColumnHeaderArea { get; } = new AppearanceObject();
        public AppearanceObject CustomTotalCell { get; } = new AppearanceObject();
        public AppearanceObject DataHeaderArea { get; } = new AppearanceObject();
        public AppearanceObject Empty { get; } = new AppearanceObject();
        public AppearanceObject ExpandButton { get; } = new AppearanceObject();
        public AppearanceObject FieldHeader { get; } = new AppearanceObject();
        public AppearanceObject FieldValue { get; } = new AppearanceObject();
        public AppearanceObject FieldValueGrandTotal { get; } = new AppearanceObject();
        public AppearanceObject FieldValueTotal { get; } = new AppearanceObject();
        public AppearanceObject FilterHeaderArea { get; } = new AppearanceObject();
        public AppearanceObject FilterSeparator { get; } = new AppearanceObject();
        public AppearanceObject FocusedCell { get; } = new AppearanceObject();
        public AppearanceObject GrandTotalCell { get; } = new AppearanceObject();
        public AppearanceObject HeaderArea { get; } = new AppearanceObject();
        public AppearanceObject HeaderFilterButton { get; } = new AppearanceObject();
        public AppearanceObject HeaderFilterButtonActive { get; } = new AppearanceObject();
        public AppearanceObject HeaderGroupLine { get; } = new AppearanceObject();
        public AppearanceObject Lines { get; } = new AppearanceObject();
        public AppearanceObject PrefilterPanel { get; } = new AppearanceObject();
        public AppearanceObject RowHeaderArea { get; } = new AppearanceObject();
        public AppearanceObject SelectedCell { get; } = new AppearanceObject();
        public AppearanceObject TotalCell { get; } = new AppearanceObject();
    }

    public class PivotGridOptionsBehavior
    {
        public bool ApplyBestFitOnFieldDragging { get; set; }
        public bool CopyToClipboardWithFieldValues { get; set; }
    }

    public class PivotGridOptionsChartDataSource
    {
        public bool ProvideDataByColumns { get; set; } = true;
        public bool SelectionOnly { get; set; } = true;
    }

    public class PivotGridOptionsCustomization
    {
        /// <summary>
        /// AllowExpand is only stored. Field values here have no expand buttons and nothing
        /// collapses, unlike DevExpress, where outer field values can be expanded and collapsed.
        /// </summary>
        public bool AllowExpand { get; set; } = true;
        public AllowHideFieldsType AllowHideFields { get; set; } = AllowHideFieldsType.Always;
        public bool AllowPrefilter { get; set; } = true;
        public bool AllowSort { get; set; } = true;
        public bool AllowSortBySummary { get; set; } = true;
    }

    public class PivotGridOptionsData
    {
        public bool AllowCrossGroupVariation { get; set; } = true;
    }

    public class PivotGridOptionsDataField
    {
        public int RowHeaderWidth { get; set; } = 100;
    }

    public class PivotGridOptionsMenu
    {
        public bool EnableFieldValueMenu { get; set; } = true;
        public bool EnableHeaderAreaMenu { get; set; } = true;
        public bool EnableHeaderMenu { get; set; } = true;
    }

    public class PivotGridOptionsPrint
    {
        public PivotGridPageSettings PageSettings { get; } = new PivotGridPageSettings();
        public DefaultBoolean PrintColumnHeaders { get; set; }
        public DefaultBoolean PrintFilterHeaders { get; set; }
        public bool PrintHeadersOnEveryPage { get; set; }
        public DefaultBoolean PrintRowHeaders { get; set; }
        public bool UsePrintAppearance { get; set; }
    }

    public class PivotGridPageSettings
    {
        public bool Landscape { get; set; }
        public Margins Margins { get; set; } = new Margins(100, 100, 100, 100);
    }

    public class PivotGridOptionsSelection
    {
        /// <summary>
        /// Cell selection is only stored. A click focuses one cell and no range can be selected,
        /// unlike DevExpress, where cells can be selected by dragging across them.
        /// </summary>
        public bool CellSelection { get; set; } = true;
        public bool MultiSelect { get; set; } = true;
    }

    public class PivotGridOptionsView
    {
        public bool DrawFocusedCellRect { get; set; } = true;
        public int FilterSeparatorBarPadding { get; set; }
        public XtraEditors.Controls.FilterButtonShowMode HeaderFilterButtonShowMode { get; set; }
        public int HeaderHeightOffset { get; set; }
        public int HeaderWidthOffset { get; set; }
        public bool ShowColumnGrandTotals { get; set; } = true;
        public bool ShowColumnTotals { get; set; } = true;
        public bool ShowDataHeaders { get; set; } = true;
        public bool ShowFilterHeaders { get; set; } = true;
        public bool ShowFilterSeparatorBar { get; set; } = true;
        public bool ShowRowGrandTotals { get; set; } = true;
        public bool ShowRowTotals { get; set; } = true;
    }
}

namespace DevExpress.XtraPivotGrid.ViewInfo
{
    /// <summary>The rectangles of a pivot grid's parts, as the program reads them by reflection.</summary>
    public class PivotGridViewInfo
    {
        internal PivotGridViewInfo(PivotLayout l, bool hScroll, bool vScroll)
        {
            FilterHeaders = new PivotViewInfoPart(l.FilterArea);
            ColumnHeaders = new PivotViewInfoPart(l.HeaderArea);
            ColumnAreaFields = new PivotViewInfoPart(l.ColumnValues);
            RowAreaFields = new PivotViewInfoPart(l.RowValues);
            CellsArea = new PivotViewInfoPart(l.Cells);
            IsHScrollBarVisible = hScroll;
            IsVScrollBarVisible = vScroll;
        }
        public PivotViewInfoPart FilterHeaders { get; }
        public PivotViewInfoPart ColumnHeaders { get; }
        public PivotViewInfoPart ColumnAreaFields { get; }
        public PivotViewInfoPart RowAreaFields { get; }
        public PivotViewInfoPart CellsArea { get; }
        public bool IsHScrollBarVisible { get; }
        public bool IsVScrollBarVisible { get; }
        public Size ScrollBarSize => new Size(SystemInformation.VerticalScrollBarWidth, SystemInformation.HorizontalScrollBarHeight);
    }

    public class PivotViewInfoPart
    {
        internal PivotViewInfoPart(Rectangle bounds) { Bounds = bounds; }
        public Rectangle Bounds { get; }
    }
}
