// Stand-in for DevExpress.XtraTreeList (see README.md, Stand-ins): a TreeList shows its nodes, one
// row each, on a Windows Forms DataGridView in virtual mode. Nodes come from the rows of the bound
// DataTable or from AppendNode; the user focuses, multi-selects and edits cells, and the list
// raises FocusedNodeChanged and CellValueChanged. Options and appearances that only style are
// kept as plain values.
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data;
using System.Linq;
using System.Windows.Forms;
using DevExpress.LookAndFeel;
using DevExpress.Utils;
using DevExpress.XtraEditors.Controls;
using DevExpress.XtraTreeList.Columns;
using DevExpress.XtraTreeList.Nodes;

namespace DevExpress.XtraTreeList
{
    public enum DrawFocusRectStyle { None, CellFocus, RowFocus, RowFullFocus }

    public class TreeList : Control, ISupportInitialize
    {
        readonly XtraGrid.GridSurface surface = new XtraGrid.GridSurface();
        readonly Dictionary<DataRow, TreeListNode> rowNodes = new Dictionary<DataRow, TreeListNode>();
        List<TreeListNode> shown = new List<TreeListNode>();
        object dataSource;
        DataView data;
        TreeListNode focused;
        bool initializing, syncing;
        int nextId;

        public TreeList()
        {
            Columns = new TreeListColumnCollection(this);
            Nodes = new TreeListNodes(this, null);
            Selection = new TreeListMultiSelection(this);
            surface.Dock = DockStyle.Fill;
            surface.ReadOnly = false;
            surface.EditMode = DataGridViewEditMode.EditOnKeystrokeOrF2;
            Controls.Add(surface);
            surface.CellValueNeeded += (s, e) => e.Value = CellText(e.RowIndex, e.ColumnIndex);
            surface.CellValuePushed += OnCellValuePushed;
            surface.CellBeginEdit += (s, e) => { var c = (TreeListColumn)surface.Columns[e.ColumnIndex].Tag; e.Cancel = !c.OptionsColumn.AllowEdit || c.OptionsColumn.ReadOnly; };
            surface.CurrentCellChanged += (s, e) =>
            {
                if (syncing) return;
                if (!surface.UserInput) { Resync(); return; }
                if (surface.CurrentCell != null) Focus(Shown(surface.CurrentCell.RowIndex), false);
            };
            surface.SelectionChanged += (s, e) =>
            {
                if (syncing) return;
                if (!surface.UserInput) { Resync(); return; }
                Selection.Take(surface.SelectedRows.Cast<DataGridViewRow>().OrderBy(r => r.Index).Select(r => Shown(r.Index)));
            };
            // A click on the focused row's cell opens its editor.
            surface.CellMouseClick += (s, e) => { if (e.RowIndex >= 0 && e.RowIndex == surface.RowBeforeMouseDown && ModifierKeys == Keys.None) surface.BeginEdit(true); };
            surface.ColumnHeaderMouseClick += (s, e) => SortBy((TreeListColumn)surface.Columns[e.ColumnIndex].Tag);
            surface.DoubleClick += (s, e) => OnDoubleClick(e);
            // Mono's cells take "&" for a mnemonic and drop it ("Doe, John & Jane"): such a text is drawn as it is.
            surface.CellPainting += (s, e) =>
            {
                if (e.RowIndex < 0 || e.ColumnIndex < 0 || !(e.FormattedValue is string t) || t.IndexOf('&') < 0) return;
                e.Paint(e.CellBounds, DataGridViewPaintParts.All & ~DataGridViewPaintParts.ContentForeground);
                var selected = (e.State & DataGridViewElementStates.Selected) != 0;
                TextRenderer.DrawText(e.Graphics, t, e.CellStyle.Font, e.CellBounds, selected ? e.CellStyle.SelectionForeColor : e.CellStyle.ForeColor,
                    TextFormatFlags.VerticalCenter | TextFormatFlags.NoPrefix | TextFormatFlags.EndEllipsis);
                e.Handled = true;
            };
        }

        /// <summary>Puts back the list's focus and selection after the surface moved them by itself.</summary>
        void Resync()
        {
            if (IsHandleCreated) BeginInvoke((Action)ShowFocus); else ShowFocus();
        }

        public TreeListColumnCollection Columns { get; }
        public TreeListNodes Nodes { get; }
        public TreeListMultiSelection Selection { get; }
        /// <summary>
        /// Only a few of these styles reach the grid, in BuildColumns: Row's font, FocusedRow's
        /// colours and Empty's back colour. All other appearances, LookAndFeel and BorderStyle are
        /// kept but change nothing, unlike DevExpress, where they style the painted list.
        /// </summary>
        public TreeListAppearanceCollection Appearance { get; } = new TreeListAppearanceCollection();
        public TreeListOptionsSelection OptionsSelection { get; } = new TreeListOptionsSelection();
        public TreeListOptionsView OptionsView { get; } = new TreeListOptionsView();
        public UserLookAndFeel LookAndFeel { get; } = new UserLookAndFeel(null);
        public BorderStyles BorderStyle { get; set; }

        public event EventHandler<FocusedNodeChangedEventArgs> FocusedNodeChanged;
        public event EventHandler<CellValueChangedEventArgs> CellValueChanged;

        /// <summary>A DataTable (or DataView) whose rows become the nodes.</summary>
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
                LoadRows();
            }
        }

        public void BeginInit() => initializing = true;
        public void EndInit() { initializing = false; BuildColumns(); }

        public TreeListNode FocusedNode { get => focused; set => Focus(value, true); }
        public void SetFocusedNode(TreeListNode node) => Focus(node, true);

        public int TopVisibleNodeIndex
        {
            get => Math.Max(0, surface.FirstDisplayedScrollingRowIndex);
            set { if (surface.RowCount > 0) surface.FirstDisplayedScrollingRowIndex = Math.Max(0, Math.Min(value, surface.RowCount - 1)); }
        }

        public TreeListNode MoveFirst() { Focus(shown.FirstOrDefault(), true); return focused; }
        public TreeListNode MoveLast() { Focus(shown.LastOrDefault(), true); return focused; }
        public TreeListNode MoveNext() { Step(1); return focused; }
        public TreeListNode MovePrev() { Step(-1); return focused; }
        void Step(int by)
        {
            int i = shown.IndexOf(focused) + by;
            if (i >= 0 && i < shown.Count) Focus(shown[i], true);
        }

        /// <summary>Adds a node holding the values, one a column, under parent (Nothing: the root).</summary>
        public TreeListNode AppendNode(object nodeData, TreeListNode parentNode)
        {
            var node = new TreeListNode(this, nextId++, (object[])nodeData);
            (parentNode?.Nodes ?? Nodes).Items.Add(node);
            node.ParentNode = parentNode;
            Reshow();
            return node;
        }

        /// <summary>Removes the node, and its data row when the list is bound.</summary>
        public void DeleteNode(TreeListNode node)
        {
            if (node == null) return;
            if (node.Row != null) { if (node.Row.RowState != DataRowState.Detached && node.Row.RowState != DataRowState.Deleted) node.Row.Delete(); return; }
            (node.ParentNode?.Nodes ?? Nodes).Items.Remove(node);
            Reshow();
        }

        public void EndCurrentEdit() => surface.EndEdit();
        public void ExpandAll() { foreach (var n in All(Nodes)) n.Expanded = true; Reshow(); }

        /// <summary>Makes one column for each column of the bound table.</summary>
        public void PopulateColumns()
        {
            Columns.Clear();
            if (data != null)
                foreach (DataColumn c in data.Table.Columns)
                    Columns.Add(new TreeListColumn { FieldName = c.ColumnName, Caption = c.ColumnName, Visible = true });
        }

        public void BestFitColumns()
        {
            foreach (DataGridViewColumn c in surface.Columns)
            {
                var font = c.DefaultCellStyle.Font ?? surface.Font;
                int w = TextRenderer.MeasureText(c.HeaderText, c.HeaderCell.Style.Font ?? font).Width + 24;
                for (int r = 0; r < shown.Count; r++) w = Math.Max(w, TextRenderer.MeasureText(CellText(r, c.Index), font).Width + 10);
                ((TreeListColumn)c.Tag).SetWidth(w);
            }
            BuildColumns();
        }

        public TreeListNode FindNodeByFieldValue(string fieldName, object value) =>
            All(Nodes).FirstOrDefault(n => Equals(n[fieldName], value));

        static IEnumerable<TreeListNode> All(TreeListNodes nodes) => nodes.SelectMany(n => new[] { n }.Concat(All(n.Nodes)));

        void OnDataChanged(object sender, ListChangedEventArgs e)
        {
            if (e.ListChangedType == ListChangedType.ItemChanged) surface.Invalidate(); else LoadRows();
        }

        /// <summary>Makes the nodes from the bound rows, in the rows' order; Id is the row's place.</summary>
        void LoadRows()
        {
            if (data == null) { Reshow(); return; }
            Nodes.Items.Clear();
            // Every bound row becomes a root node, one after another, because this stub has no
            // KeyFieldName or ParentFieldName. DevExpress nests bound rows into a hierarchy by
            // those fields.
            for (int i = 0; i < data.Count; i++)
            {
                var row = data[i].Row;
                if (!rowNodes.TryGetValue(row, out var node)) rowNodes[row] = node = new TreeListNode(this, i, null) { Row = row };
                node.Id = i;
                Nodes.Items.Add(node);
            }
            foreach (var gone in rowNodes.Keys.Where(r => r.RowState == DataRowState.Detached || r.RowState == DataRowState.Deleted).ToList()) rowNodes.Remove(gone);
            Reshow();
        }

        internal void Reshow()
        {
            int at = Math.Max(0, shown.IndexOf(focused));
            var sorts = Columns.Where(c => c.SortOrder != SortOrder.None).OrderBy(c => c.SortIndex).ToList();
            if (sorts.Count > 0) Nodes.Sort(sorts);
            shown = new List<TreeListNode>();
            Flatten(Nodes);
            syncing = true;
            surface.RowCount = 0;
            surface.RowCount = shown.Count;
            syncing = false;
            if (focused != null && !shown.Contains(focused)) focused = null;
            Selection.Take(Selection.Where(shown.Contains).ToList());
            if (focused == null && shown.Count > 0) Focus(shown[Math.Min(at, shown.Count - 1)], true);
            else ShowFocus();
            surface.Invalidate();
        }

        void Flatten(TreeListNodes nodes)
        {
            foreach (var n in nodes) { shown.Add(n); if (n.Expanded) Flatten(n.Nodes); }
        }

        TreeListNode Shown(int i) => i >= 0 && i < shown.Count ? shown[i] : null;

        /// <summary>Focuses the node; a change made in code also makes it the one selected node.</summary>
        void Focus(TreeListNode node, bool fromCode)
        {
            if (node != null && !shown.Contains(node)) return;
            var old = focused;
            focused = node;
            if (fromCode) { Selection.Take(node == null ? new TreeListNode[0] : new[] { node }); ShowFocus(); }
            if (old != node) FocusedNodeChanged?.Invoke(this, new FocusedNodeChangedEventArgs(old, node));
        }

        /// <summary>Puts the surface's current row and selected rows where the list has them.</summary>
        internal void ShowFocus()
        {
            syncing = true;
            int i = shown.IndexOf(focused);
            if (i < 0) surface.CurrentCell = null;
            else if (surface.ColumnCount > 0 && (surface.CurrentCell == null || surface.CurrentCell.RowIndex != i))
                surface.CurrentCell = surface.Rows[i].Cells[surface.CurrentCell?.ColumnIndex ?? 0];
            for (int r = 0; r < surface.RowCount; r++)
            {
                bool sel = Selection.Contains(shown[r]);
                if (surface.Rows[r].Selected != sel) surface.Rows[r].Selected = sel;
            }
            syncing = false;
        }

        string CellText(int row, int col)
        {
            var node = Shown(row);
            if (node == null || col < 0) return "";
            var c = (TreeListColumn)surface.Columns[col].Tag;
            var text = XtraGrid.GridData.Text(node[c], c.Format);
            // Child levels are shown only as four spaces a level before the first column's text.
            // No tree lines or expand buttons are drawn, so Expanded changes only from code, while
            // DevExpress lets the user expand and collapse nodes with those buttons.
            return col == 0 && node.Level > 0 ? new string(' ', 4 * node.Level) + text : text;
        }

        void OnCellValuePushed(object sender, DataGridViewCellValueEventArgs e)
        {
            var node = Shown(e.RowIndex);
            if (node == null) return;
            var c = (TreeListColumn)surface.Columns[e.ColumnIndex].Tag;
            if (Equals(Convert.ToString(node[c]), Convert.ToString(e.Value))) return;
            node[c] = e.Value;
            CellValueChanged?.Invoke(this, new CellValueChangedEventArgs(node, c, node[c]));
        }

        /// <summary>A header click sorts by that column, ascending first, then descending.</summary>
        void SortBy(TreeListColumn column)
        {
            var order = column.SortOrder == SortOrder.Ascending ? SortOrder.Descending : SortOrder.Ascending;
            foreach (var c in Columns) c.SortOrder = SortOrder.None;
            column.SortOrder = order;
        }

        /// <summary>Builds the surface's columns from the visible columns in VisibleIndex order.</summary>
        internal void BuildColumns()
        {
            if (initializing) return;
            syncing = true;
            surface.Columns.Clear();
            foreach (var c in Columns.Where(c => c.Visible).OrderBy(c => c.VisibleIndex))
            {
                var dc = new DataGridViewTextBoxColumn
                {
                    HeaderText = c.Caption ?? c.FieldName,
                    Tag = c,
                    Width = Math.Max(5, c.Width),
                    FillWeight = Math.Max(1, c.Width),
                    SortMode = DataGridViewColumnSortMode.Programmatic,
                };
                if (c.AppearanceCell.Options.UseFont) dc.DefaultCellStyle.Font = c.AppearanceCell.Font;
                if (c.AppearanceHeader.Options.UseFont) dc.HeaderCell.Style.Font = c.AppearanceHeader.Font;
                if (c.SortOrder != SortOrder.None) dc.HeaderCell.SortGlyphDirection = c.SortOrder;
                surface.Columns.Add(dc);
            }
            surface.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill;
            surface.RowHeadersVisible = OptionsView.ShowIndicator;
            surface.MultiSelect = OptionsSelection.MultiSelect;
            if (Appearance.Row.Options.UseFont) surface.DefaultCellStyle.Font = Appearance.Row.Font;
            if (Appearance.FocusedRow.Options.UseBackColor) surface.DefaultCellStyle.SelectionBackColor = Appearance.FocusedRow.BackColor;
            if (Appearance.FocusedRow.Options.UseForeColor) surface.DefaultCellStyle.SelectionForeColor = Appearance.FocusedRow.ForeColor;
            if (Appearance.Empty.Options.UseBackColor) surface.BackgroundColor = Appearance.Empty.BackColor;
            syncing = false;
            Reshow();
        }
    }

    public class FocusedNodeChangedEventArgs : EventArgs
    {
        public FocusedNodeChangedEventArgs(TreeListNode oldNode, TreeListNode node) { OldNode = oldNode; Node = node; }
        public TreeListNode OldNode { get; }
        public TreeListNode Node { get; }
    }

    public class CellValueChangedEventArgs : EventArgs
    {
        public CellValueChangedEventArgs(TreeListNode node, TreeListColumn column, object value) { Node = node; Column = column; Value = value; }
        public TreeListNode Node { get; }
        public TreeListColumn Column { get; }
        public object Value { get; }
    }

    /// <summary>The nodes the user has selected, in the order they were selected.</summary>
    public class TreeListMultiSelection : IEnumerable<TreeListNode>
    {
        readonly TreeList owner;
        readonly List<TreeListNode> nodes = new List<TreeListNode>();
        internal TreeListMultiSelection(TreeList owner) { this.owner = owner; }

        public int Count => nodes.Count;
        public TreeListNode this[int index] => nodes[index];
        public bool Contains(TreeListNode node) => nodes.Contains(node);
        public void Add(TreeListNode node) { if (node != null && !nodes.Contains(node)) nodes.Add(node); owner.ShowFocus(); }
        public void Add(IEnumerable nodes) { foreach (TreeListNode n in nodes) if (!this.nodes.Contains(n)) this.nodes.Add(n); owner.ShowFocus(); }
        public void Set(TreeListNode node) { nodes.Clear(); Add(node); }
        public void Set(IEnumerable nodes) { this.nodes.Clear(); Add(nodes); }
        public void Remove(TreeListNode node) { nodes.Remove(node); owner.ShowFocus(); }
        public void Clear() { nodes.Clear(); owner.ShowFocus(); }
        internal void Take(IEnumerable<TreeListNode> list) { var l = list.Where(n => n != null).ToList(); nodes.Clear(); nodes.AddRange(l); }
        public IEnumerator<TreeListNode> GetEnumerator() => nodes.GetEnumerator();
        IEnumerator IEnumerable.GetEnumerator() => GetEnumerator();
    }

    public class TreeListAppearanceCollection
    {
        public AppearanceObject CustomizationFormHint { get; } = new AppearanceObject();
        public AppearanceObject Empty { get; } = new AppearanceObject();
        public AppearanceObject EvenRow { get; } = new AppearanceObject();
        public AppearanceObject FixedLine { get; } = new AppearanceObject();
        public AppearanceObject FocusedCell { get; } = new AppearanceObject();
        public AppearanceObject FocusedRow { get; } = new AppearanceObject();
        public AppearanceObject FooterPanel { get; } = new AppearanceObject();
        public AppearanceObject GroupButton { get; } = new AppearanceObject();
        public AppearanceObject GroupFooter { get; } = new AppearanceObject();
        public AppearanceObject HeaderPanel { get; } = new AppearanceObject();
        public AppearanceObject HideSelectionRow { get; } = new AppearanceObject();
        public AppearanceObject HorzLine { get; } = new AppearanceObject();
        public AppearanceObject OddRow { get; } = new AppearanceObject();
        public AppearanceObject Preview { get; } = new AppearanceObject();
        public AppearanceObject Row { get; } = new AppearanceObject();
        public AppearanceObject SelectedRow { get; } = new AppearanceObject();
        public AppearanceObject TreeLine { get; } = new AppearanceObject();
        public AppearanceObject VertLine { get; } = new AppearanceObject();
    }

    public class TreeListOptionsSelection
    {
        /// <summary>
        /// EnableAppearanceFocusedCell is kept but ignored, while in DevExpress it decides whether
        /// the focused cell gets its own appearance. MultiSelect is the only selection option
        /// passed to the grid.
        /// </summary>
        public bool EnableAppearanceFocusedCell { get; set; } = true;
        public bool MultiSelect { get; set; }
    }

    public class TreeListOptionsView
    {
        /// <summary>
        /// FocusRectStyle, ShowIndentAsRowStyle and ShowRoot are kept but change nothing in this
        /// stub, while DevExpress draws the focus frame, indents and root lines by them.
        /// ShowIndicator is the one view option applied, as the grid's row headers.
        /// </summary>
        public DrawFocusRectStyle FocusRectStyle { get; set; } = DrawFocusRectStyle.CellFocus;
        public bool ShowIndentAsRowStyle { get; set; }
        public bool ShowIndicator { get; set; } = true;
        public bool ShowRoot { get; set; } = true;
    }
}

namespace DevExpress.XtraTreeList.Nodes
{
    /// <summary>A row of a tree list: its values (or its bound data row) and its child nodes.</summary>
    public class TreeListNode
    {
        readonly object[] values;

        internal TreeListNode(TreeList owner, int id, object[] values)
        {
            TreeList = owner; Id = id; this.values = values ?? new object[0];
            Nodes = new TreeListNodes(owner, this);
        }

        internal DataRow Row;
        public TreeList TreeList { get; }
        public int Id { get; internal set; }
        public TreeListNodes Nodes { get; }
        public TreeListNode ParentNode { get; internal set; }
        public int Level => ParentNode == null ? 0 : ParentNode.Level + 1;
        public bool Expanded { get; set; } = true;

        public bool Selected
        {
            get => TreeList.Selection.Contains(this);
            set { if (value) TreeList.Selection.Add(this); else TreeList.Selection.Remove(this); }
        }

        /// <summary>The value in a column, given as the column, its index or its field name.</summary>
        public object this[object column]
        {
            get
            {
                if (Row != null)
                {
                    if (Row.RowState == DataRowState.Deleted || Row.RowState == DataRowState.Detached) return DBNull.Value;
                    var f = Field(column);
                    return f != null && Row.Table.Columns.Contains(f) ? Row[f] : column is int i && i < Row.Table.Columns.Count ? Row[i] : null;
                }
                int k = Index(column);
                return k >= 0 && k < values.Length ? values[k] : null;
            }
            set
            {
                if (Row != null)
                {
                    var f = Field(column);
                    Row[f ?? Row.Table.Columns[(int)column].ColumnName] = value ?? DBNull.Value;
                }
                else
                {
                    int k = Index(column);
                    if (k >= 0 && k < values.Length) values[k] = value;
                }
                TreeList.Invalidate(true);
            }
        }

        string Field(object column) =>
            column is TreeListColumn c ? c.FieldName : column is string s ? s : column is int i && i < TreeList.Columns.Count ? TreeList.Columns[i].FieldName : null;

        int Index(object column) =>
            column is TreeListColumn c ? TreeList.Columns.IndexOf(c) : column is string s ? TreeList.Columns.IndexOf(TreeList.Columns.FirstOrDefault(x => x.FieldName == s)) : Convert.ToInt32(column);
    }

    public class TreeListNodes : IEnumerable<TreeListNode>
    {
        readonly TreeList owner;
        internal readonly List<TreeListNode> Items = new List<TreeListNode>();
        internal TreeListNodes(TreeList owner, TreeListNode parent) { this.owner = owner; }

        public int Count => Items.Count;
        public TreeListNode this[int index] => Items[index];

        /// <summary>Removes every node; a bound list loses its data rows too.</summary>
        public void Clear()
        {
            var rows = Items.Where(n => n.Row != null).Select(n => n.Row).ToList();
            Items.Clear();
            foreach (var r in rows) if (r.RowState != DataRowState.Detached && r.RowState != DataRowState.Deleted) r.Delete();
            owner.Reshow();
        }

        internal void Sort(List<TreeListColumn> by)
        {
            var sorted = Items.OrderBy(n => 0);
            foreach (var c in by)
                sorted = c.SortOrder == System.Windows.Forms.SortOrder.Descending
                    ? sorted.ThenByDescending(n => n[c], Comparer<object>.Create(Compare))
                    : sorted.ThenBy(n => n[c], Comparer<object>.Create(Compare));
            var list = sorted.ToList();
            Items.Clear();
            Items.AddRange(list);
            foreach (var n in Items) n.Nodes.Sort(by);
        }

        static int Compare(object a, object b) =>
            a is DBNull || a == null ? (b is DBNull || b == null ? 0 : -1) : b is DBNull || b == null ? 1 : Comparer.Default.Compare(a, b);

        public IEnumerator<TreeListNode> GetEnumerator() => Items.GetEnumerator();
        IEnumerator IEnumerable.GetEnumerator() => GetEnumerator();
    }
}

namespace DevExpress.XtraTreeList.Columns
{
    /// <summary>A column of a tree list: the field it shows, its format and its sorting.</summary>
    public class TreeListColumn
    {
        string fieldName = "", caption;
        int visibleIndex = -1, width = 75, sortIndex = -1;
        SortOrder sortOrder;
        internal TreeList List;

        public string FieldName { get => fieldName; set { fieldName = value ?? ""; Changed(); } }
        public string Caption { get => caption; set { caption = value; Changed(); } }
        public string Name { get; set; }
        public int Width { get => width; set { width = value; Changed(); } }
        internal void SetWidth(int w) => width = w;
        public FormatInfo Format { get; } = new FormatInfo();
        public AppearanceObject AppearanceCell { get; } = new AppearanceObject();
        public AppearanceObject AppearanceHeader { get; } = new AppearanceObject();
        public TreeListOptionsColumn OptionsColumn { get; } = new TreeListOptionsColumn();

        public bool Visible
        {
            get => visibleIndex >= 0;
            set
            {
                if (value == Visible) return;
                visibleIndex = value ? (List == null ? 0 : List.Columns.Count(c => c.Visible)) : -1;
                Changed();
            }
        }
        public int VisibleIndex { get => visibleIndex; set { visibleIndex = value; Changed(); } }

        /// <summary>Sorting a column makes it the last sort column; None takes it out.</summary>
        public SortOrder SortOrder
        {
            get => sortOrder;
            set
            {
                if (value != SortOrder.None && sortIndex < 0) sortIndex = List == null ? 0 : List.Columns.Count(c => c.sortIndex >= 0);
                if (value == SortOrder.None && sortIndex >= 0)
                {
                    if (List != null) foreach (var c in List.Columns) if (c.sortIndex > sortIndex) c.sortIndex--;
                    sortIndex = -1;
                }
                sortOrder = value;
                Changed();
            }
        }
        public int SortIndex => sortIndex;

        void Changed() => List?.BuildColumns();
    }

    public class TreeListColumnCollection : System.Collections.ObjectModel.Collection<TreeListColumn>
    {
        readonly TreeList owner;
        internal TreeListColumnCollection(TreeList owner) { this.owner = owner; }
        public void AddRange(TreeListColumn[] columns) { foreach (var c in columns) { c.List = owner; Items.Add(c); } owner.BuildColumns(); }
        protected override void InsertItem(int index, TreeListColumn item) { item.List = owner; base.InsertItem(index, item); owner.BuildColumns(); }
        protected override void ClearItems() { base.ClearItems(); owner.BuildColumns(); }
    }

    public class TreeListOptionsColumn
    {
        public bool AllowEdit { get; set; } = true;
        /// <summary>
        /// AllowFocus is kept but ignored: the grid still lets such a column's cells become
        /// current, while DevExpress keeps focus off them. AllowEdit and ReadOnly are checked when
        /// an edit begins.
        /// </summary>
        public bool AllowFocus { get; set; } = true;
        public bool ReadOnly { get; set; }
    }
}
