// Stand-in for DevExpress.XtraReports (see README.md, Stand-ins): a plain report renderer. CreateDocument
// lays the bands out from their controls' places and sizes: group headers (outer level first), the Detail
// band once per row of the DataMember table (sorted and grouped by the GroupFields), group footers, page
// header and footer on every page, subreports inline; labels take their text from their bindings.
using System;
using System.Collections;
using System.Collections.Generic;
using System.Collections.ObjectModel;
using System.ComponentModel;
using System.Data;
using System.Drawing;
using System.Drawing.Drawing2D;
using System.Drawing.Printing;
using System.IO;
using System.Linq;
using DevExpress.LookAndFeel;
using DevExpress.Utils;
using DevExpress.XtraPrinting;
using DevExpress.XtraPrinting.Drawing;
using DevExpress.XtraPrinting.Preview;

namespace DevExpress.XtraReports
{
    public interface IReport
    {
        void Print();
    }

    /// <summary>
    /// Only VisualBasic is defined here, while DevExpress's ScriptLanguage also offers CSharp and
    /// JScript.
    /// </summary>
    public enum ScriptLanguage { VisualBasic }
}

namespace DevExpress.XtraReports.UI
{
    public enum XRColumnSortOrder { Ascending, Descending }
    /// <summary>
    /// Only two values exist here, while DevExpress's PageBreak also has BeforeBand, AfterBand and
    /// AfterBandExceptLastEntry; Writer.Place acts only on BeforeBandExceptFirstEntry.
    /// </summary>
    public enum PageBreak { None, BeforeBandExceptFirstEntry }
    /// <summary>
    /// Only two directions exist here, while DevExpress's LineDirection also has Vertical and
    /// Slant; XRLine.Render draws BackSlant corner to corner and anything else across the middle.
    /// </summary>
    public enum LineDirection { Horizontal, BackSlant }
    /// <summary>
    /// DevExpress's VerticalAnchorStyles also has Bottom and Both, and there a band that grows
    /// moves or stretches anchored controls, but this stub never reads AnchorVertical during
    /// layout.
    /// </summary>
    [Flags] public enum VerticalAnchorStyles { None = 0, Top = 1 }

    public class GroupField
    {
        public GroupField(string fieldName, XRColumnSortOrder sortOrder) { FieldName = fieldName; SortOrder = sortOrder; }
        public string FieldName { get; }
        public XRColumnSortOrder SortOrder { get; }
    }

    /// <summary>Binds a control property to "table.column" of a data source, optionally through a format.</summary>
    public class XRBinding
    {
        public XRBinding(string propertyName, object dataSource, string dataMember) : this(propertyName, dataSource, dataMember, null) { }
        public XRBinding(string propertyName, object dataSource, string dataMember, string formatString)
        {
            PropertyName = propertyName; DataSource = dataSource; DataMember = dataMember; FormatString = formatString;
        }
        public string PropertyName { get; }
        public object DataSource { get; }
        public string DataMember { get; }
        public string FormatString { get; }
    }

    public class XRControlStyle
    {
        public bool UseTextAlignment { get; set; } = true;
        public bool UseFont { get; set; } = true;
        public bool UsePadding { get; set; } = true;
        public bool UseBorderWidth { get; set; } = true;
    }

    public class XRControlCollection : Collection<XRControl>
    {
        readonly XRControl owner;
        internal XRControlCollection(XRControl owner) { this.owner = owner; }
        public void AddRange(IEnumerable<XRControl> controls) { foreach (var c in controls) Add(c); }
        protected override void InsertItem(int index, XRControl item) { item.Parent = owner; base.InsertItem(index, item); }
    }

    public class XRControl : IEnumerable
    {
        Font font;

        public XRControl() { Controls = new XRControlCollection(this); }

        public event PrintEventHandler BeforePrint;

        public string Name { get; set; }
        public string Text { get; set; } = "";
        public XRControl Parent { get; internal set; }
        public XRControlCollection Controls { get; }
        public List<XRBinding> DataBindings { get; } = new List<XRBinding>();
        public XRControlStyle StylePriority { get; } = new XRControlStyle();
        public Font Font { get => font ?? Parent?.Font ?? ReportOf?.Font ?? new Font("Arial", 9.75f); set => font = value; }
        public Color ForeColor { get; set; } = Color.Black;
        public Color BackColor { get; set; } = Color.Transparent;
        public PaddingInfo Padding { get; set; }
        public TextAlignment TextAlignment { get; set; }
        public BorderSide Borders { get; set; }
        public float BorderWidth { get; set; } = 1;
        public bool CanGrow { get; set; } = true;
        public bool KeepTogether { get; set; }
        public bool Multiline { get; set; }
        public bool Visible { get; set; } = true;
        public VerticalAnchorStyles AnchorVertical { get; set; }
        public PointFloat LocationFloat { get => new PointFloat(Bounds.X, Bounds.Y); set => Bounds.Location = new PointF(value.X, value.Y); }
        public Point Location { get => Point.Round(Bounds.Location); set => Bounds.Location = value; }
        public SizeF SizeF { get => Bounds.Size; set => Bounds.Size = value; }
        public float HeightF { get => Bounds.Height; set => Bounds.Height = value; }
        public int Height { get => (int)Math.Round(HeightF); set => HeightF = value; }
        public int Width { get => (int)Math.Round(Bounds.Width); set => Bounds.Width = value; }
        public IEnumerator GetEnumerator() => Controls.GetEnumerator();

        internal RectangleF Bounds;

        internal XtraReport ReportOf => this is Band b ? b.Report : Parent?.ReportOf;

        internal void OnBeforePrint() => BeforePrint?.Invoke(this, new PrintEventArgs());

        /// <summary>The text to print: the bound column's value through the format, else Text.</summary>
        internal string PrintText()
        {
            var binding = DataBindings.FirstOrDefault(b => b.PropertyName == "Text");
            if (binding == null || ReportOf == null) return Text;
            object value = ReportOf.BoundValue(binding);
            if (value == null || value is DBNull) return "";
            return string.IsNullOrEmpty(binding.FormatString) ? Convert.ToString(value) : string.Format(binding.FormatString, value);
        }

        /// <summary>Adds this control's bricks at the band origin; returns the bottom it reaches.</summary>
        internal virtual float Render(List<Brick> bricks, PointF origin)
        {
            var r = new RectangleF(origin.X + Bounds.X, origin.Y + Bounds.Y, Bounds.Width, Bounds.Height);
            var brick = new TextBrick
            {
                Text = PrintText(), Font = Font, ForeColor = ForeColor, BackColor = BackColor, Alignment = TextAlignment,
                Borders = Borders, BorderWidth = BorderWidth, Padding = Padding, Rect = r,
            };
            if (this is XRPageInfo info) brick.PageFormat = info.Format;
            if (CanGrow && brick.PageFormat == null)
            {
                float need = GdiCanvas.Measuring.Wrap(brick.Text, brick.Font, brick.Inner.Width).Count * Canvas.LineHeight(brick.Font) + Padding.Top + Padding.Bottom;
                if (need > r.Height) brick.Rect.Height = need;
            }
            bricks.Add(brick);
            return brick.Rect.Bottom;
        }
    }

    public class XRLabel : XRControl { }

    public class XRPageInfo : XRControl
    {
        public string Format { get; set; } = "{0}";
    }

    public class XRLine : XRControl
    {
        public LineDirection LineDirection { get; set; }
        public int LineWidth { get; set; } = 1;
        public DashStyle LineStyle { get; set; }

        internal override float Render(List<Brick> bricks, PointF origin)
        {
            var r = new RectangleF(origin.X + Bounds.X, origin.Y + Bounds.Y, Bounds.Width, Bounds.Height);
            var line = new LineBrick { Color = ForeColor, Width = LineWidth, Style = LineStyle, Rect = r };
            if (LineDirection == LineDirection.BackSlant) { line.From = r.Location; line.To = new PointF(r.Right, r.Bottom); }
            else { line.From = new PointF(r.Left, r.Top + r.Height / 2); line.To = new PointF(r.Right, r.Top + r.Height / 2); }
            bricks.Add(line);
            return r.Bottom;
        }
    }

    public class XRPictureBox : XRControl
    {
        public Image Image { get; set; }
        public ImageSizeMode Sizing { get; set; }

        /// <summary>
        /// Sizing is not handed to the brick, so the image is given the control's whole rectangle,
        /// whereas in DevExpress Sizing decides whether the image is clipped, stretched, zoomed or
        /// centred.
        /// </summary>
        internal override float Render(List<Brick> bricks, PointF origin)
        {
            var r = new RectangleF(origin.X + Bounds.X, origin.Y + Bounds.Y, Bounds.Width, Bounds.Height);
            if (Image != null) bricks.Add(new ImageBrick { Image = Image, Rect = r });
            return r.Bottom;
        }
    }

    /// <summary>Prints another report's bands in place, within the band that holds it.</summary>
    public class XRSubreport : XRControl
    {
        public XtraReport ReportSource { get; set; }
    }

    public class Band : XRControl
    {
        public PageBreak PageBreak { get; set; }
        internal XtraReport Report;
        internal int Entries;
    }

    public class TopMarginBand : Band { }
    public class BottomMarginBand : Band { }
    public class PageHeaderBand : Band { }
    public class PageFooterBand : Band { }

    public class DetailBand : Band
    {
        public List<GroupField> SortFields { get; } = new List<GroupField>();
    }

    public class GroupHeaderBand : Band
    {
        public int Level { get; set; }
        public List<GroupField> GroupFields { get; } = new List<GroupField>();
    }

    public class GroupFooterBand : Band
    {
        public int Level { get; set; }
    }

    public class BandCollection : Collection<Band>
    {
        readonly XtraReport report;
        internal BandCollection(XtraReport report) { this.report = report; }
        public Band this[string name] => this.FirstOrDefault(b => b.Name == name);
        public void AddRange(IEnumerable<Band> bands) { foreach (var b in bands) Add(b); }
        protected override void InsertItem(int index, Band item) { item.Report = report; base.InsertItem(index, item); }
    }

    /// <summary>A report: bands over a DataSource's DataMember table, laid out into a PrintingSystem's pages.</summary>
    public class XtraReport : Component, IEnumerable, ISupportInitialize, IReport
    {
        PrintingSystem printingSystem;
        List<DataRow> rows = new List<DataRow>();
        int current;
        bool created;

        public XtraReport() { Bands = new BandCollection(this); }

        public event PrintEventHandler BeforePrint;

        public BandCollection Bands { get; }
        public string Name { get; set; }
        public object DataSource { get; set; }
        public string DataMember { get; set; } = "";
        public string DataSourceSchema { get; set; }
        /// <summary>
        /// The filter goes to DataTable.Select, so it must use ADO.NET expression syntax and a bad
        /// expression throws there, while DevExpress parses FilterString in its own criteria
        /// language.
        /// </summary>
        public string FilterString { get; set; } = "";
        public Margins Margins { get; set; } = new Margins(100, 100, 100, 100);
        public string Version { get; set; }
        public Font Font { get; set; } = new Font("Arial", 9.75f);
        public ScriptLanguage ScriptLanguage { get; set; }
        public Watermark Watermark { get; } = new Watermark();
        public PrintingSystem PrintingSystem => printingSystem ?? (printingSystem = new PrintingSystem { Watermark = Watermark });
        public PageList Pages => PrintingSystem.Pages;

        public IEnumerator GetEnumerator() => Bands.GetEnumerator();
        public void BeginInit() { }
        public void EndInit() { }

        /// <summary>The named column of the row being printed (the first row outside printing).</summary>
        public object GetCurrentColumnValue(string columnName)
        {
            if (rows.Count == 0) rows = LoadRows();
            var row = current < rows.Count ? rows[current] : null;
            return row != null && row.Table.Columns.Contains(columnName) ? row[columnName] : null;
        }

        DataTable Table => DataSource is DataTable t ? t : DataSource is DataSet ds ? (string.IsNullOrEmpty(DataMember) ? ds.Tables.Cast<DataTable>().FirstOrDefault() : ds.Tables[DataMember]) : null;

        /// <summary>The rows to print: filtered, then sorted by the group fields (outer group first) and the Detail's sort fields.</summary>
        List<DataRow> LoadRows()
        {
            var table = Table;
            if (table == null) return new List<DataRow>();
            var fields = Bands.OfType<GroupHeaderBand>().OrderByDescending(b => b.Level).SelectMany(b => b.GroupFields)
                .Concat(Bands.OfType<DetailBand>().SelectMany(b => b.SortFields)).Where(f => table.Columns.Contains(f.FieldName)).ToList();
            IEnumerable<DataRow> list = string.IsNullOrEmpty(FilterString) ? table.Select() : table.Select(FilterString);
            IOrderedEnumerable<DataRow> sorted = null;
            foreach (var f in fields)
            {
                Func<DataRow, object> key = r => r[f.FieldName] is DBNull ? null : r[f.FieldName];
                bool down = f.SortOrder == XRColumnSortOrder.Descending;
                sorted = sorted == null ? (down ? list.OrderByDescending(key, Comparer<object>.Default) : list.OrderBy(key, Comparer<object>.Default))
                    : (down ? sorted.ThenByDescending(key, Comparer<object>.Default) : sorted.ThenBy(key, Comparer<object>.Default));
            }
            return (sorted ?? list).ToList();
        }

        /// <summary>A binding's value: the current row for this report's table, else the named table's first row.</summary>
        internal object BoundValue(XRBinding binding)
        {
            string member = binding.DataMember ?? "";
            int dot = member.LastIndexOf('.');
            string table = dot < 0 ? "" : member.Substring(0, dot), column = member.Substring(dot + 1);
            var row = table == "" || table == DataMember || table == Table?.TableName ? (current < rows.Count ? rows[current] : null)
                : (DataSource as DataSet)?.Tables[table]?.Rows.Cast<DataRow>().FirstOrDefault();
            return row != null && row.Table.Columns.Contains(column) ? row[column] : null;
        }

        public void CreateDocument()
        {
            var writer = new Writer(this);
            Pages.Clear();
            PrintBody(writer, 0);
            writer.Finish();
            for (int i = 0; i < Pages.Count; i++) { Pages[i].Number = i + 1; Pages[i].Total = Pages.Count; }
            created = true;
        }

        internal void EnsureDocument() { if (!created) CreateDocument(); }

        public void ExportToPdf(string path)
        {
            using (var stream = File.Create(path)) ExportToPdf(stream);
        }

        public void ExportToPdf(Stream stream)
        {
            EnsureDocument();
            PrintingSystem.ExportToPdf(stream);
        }

        public void Print()
        {
            EnsureDocument();
            PrintingSystem.Print();
        }

        /// <summary>Prints the report's bands through the writer at left offset x: as a subreport its page
        /// header and footer print once, before and after.</summary>
        internal void PrintBody(Writer w, float x)
        {
            BeforePrint?.Invoke(this, new PrintEventArgs());
            foreach (var b in Bands) b.Entries = 0;
            rows = LoadRows();
            current = 0;
            bool sub = w.Report != this;
            if (sub) foreach (var b in Bands.OfType<PageHeaderBand>()) w.Place(b, x);
            var headers = Bands.OfType<GroupHeaderBand>().OrderByDescending(b => b.Level).ToList();
            var footers = Bands.OfType<GroupFooterBand>().OrderBy(b => b.Level).ToList();
            var detail = Bands.OfType<DetailBand>().FirstOrDefault();
            Func<int, int, string> key = (level, i) => string.Join("\u0001", headers.Where(h => h.Level >= level)
                .SelectMany(h => h.GroupFields).Select(f => rows[i].Table.Columns.Contains(f.FieldName) ? Convert.ToString(rows[i][f.FieldName]) : ""));
            foreach (var h in headers) w.Place(h, x);
            for (int i = 0; i < rows.Count; i++)
            {
                if (i > 0)
                {
                    // The outermost level whose group changed: every group from there inwards closes and opens again.
                    var changed = headers.Select(h => h.Level).Concat(footers.Select(f => f.Level)).Distinct()
                        .Where(l => key(l, i) != key(l, i - 1)).DefaultIfEmpty(-1).Max();
                    current = i - 1;
                    foreach (var f in footers.Where(f => f.Level <= changed)) w.Place(f, x);
                    current = i;
                    foreach (var h in headers.Where(h => h.Level <= changed)) w.Place(h, x);
                }
                if (detail != null) w.Place(detail, x);
            }
            current = Math.Max(rows.Count - 1, 0);
            foreach (var f in footers) w.Place(f, x);
            if (sub) foreach (var b in Bands.OfType<PageFooterBand>()) w.Place(b, x);
            current = 0;
        }

        /// <summary>The visible band of type T: the page header or footer of a top report.</summary>
        internal Band PageBand<T>() where T : Band => Bands.OfType<T>().FirstOrDefault(b => b.Visible);
    }

    /// <summary>Fills the top report's pages: a page opens with its page header, bands go down it until the next
    /// does not fit, and the page footer closes it at the bottom.</summary>
    internal class Writer
    {
        internal readonly XtraReport Report;
        Page page;
        float y, bottom;
        bool fresh;
        /// <summary>
        /// Every page is Letter in hundredths of an inch (850 by 1100) whatever the report sets,
        /// while DevExpress takes the size from the report's paper kind, custom page size and
        /// orientation.
        /// </summary>
        readonly SizeF size = new SizeF(850, 1100);

        internal Writer(XtraReport report) { Report = report; }

        void NewPage()
        {
            Finish();
            page = new Page { Size = size };
            Report.Pages.Add(page);
            y = Report.Margins.Top;
            var header = Report.PageBand<PageHeaderBand>();
            if (header != null) { header.OnBeforePrint(); y = Render(header, page.Bricks, new PointF(Report.Margins.Left, y)); }
            var footer = Report.PageBand<PageFooterBand>();
            bottom = size.Height - Report.Margins.Bottom - (footer?.HeightF ?? 0);
            fresh = true;
        }

        internal void Finish()
        {
            var footer = Report.PageBand<PageFooterBand>();
            if (page != null && footer != null) { footer.OnBeforePrint(); Render(footer, page.Bricks, new PointF(Report.Margins.Left, bottom)); }
            page = null;
        }

        /// <summary>Renders a band's controls (not subreports) at origin; returns the band's bottom.</summary>
        static float Render(Band band, List<Brick> bricks, PointF origin)
        {
            float end = origin.Y + band.HeightF;
            foreach (var c in band.Controls.Where(c => c.Visible && !(c is XRSubreport))) end = Math.Max(end, c.Render(bricks, origin));
            return end;
        }

        /// <summary>Places one band: breaks the page when asked or when the band does not fit, and lets
        /// a subreport flow over as many pages as it needs.</summary>
        internal void Place(Band band, float x)
        {
            band.OnBeforePrint();
            if (!band.Visible || (band.HeightF <= 0 && !band.Controls.Any(c => c.Visible))) return;
            if (page == null || (band.PageBreak == PageBreak.BeforeBandExceptFirstEntry && band.Entries > 0 && !fresh)) NewPage();
            band.Entries++;
            var bricks = new List<Brick>();
            float left = Report.Margins.Left + x, height = Render(band, bricks, new PointF(left, 0));
            var sub = band.Controls.OfType<XRSubreport>().FirstOrDefault(s => s.Visible && s.ReportSource != null);
            if (sub == null && y + height > bottom && !fresh) NewPage();
            foreach (var b in bricks) { b.Rect.Y += y; if (b is LineBrick l) { l.From.Y += y; l.To.Y += y; } page.Bricks.Add(b); }
            if (sub == null) { y += height; fresh = false; return; }
            var start = page;
            float top = y;
            y += sub.Bounds.Y;
            sub.ReportSource.PrintBody(this, x + sub.Bounds.X);
            // The band's height below the subreport pads the page; what does not fit ends it.
            float end = y + Math.Max(band.HeightF - sub.Bounds.Bottom, 0);
            if (page == start) end = Math.Max(end, top + height);
            y = Math.Min(end, bottom);
            fresh = false;
        }
    }

    /// <summary>Shows a report's pages in the preview window.</summary>
    public class ReportPrintTool : IDisposable
    {
        public ReportPrintTool(XtraReport report)
        {
            report.EnsureDocument();
            PreviewForm = new PrintPreviewFormEx(report.PrintingSystem);
        }

        public PrintPreviewFormEx PreviewForm { get; }

        public void ShowPreviewDialog(System.Windows.Forms.IWin32Window owner, UserLookAndFeel lookAndFeel)
        {
            PreviewForm.LookAndFeel.SetSkinStyle(lookAndFeel.SkinName);
            PreviewForm.ShowDialog(owner);
        }

        public void Dispose() => PreviewForm.Dispose();
    }
}
