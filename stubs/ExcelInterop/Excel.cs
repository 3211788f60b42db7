// Stand-in for Microsoft.Office.Interop.Excel (see README.md, Stand-ins): the members the program calls
// to open a workbook in a hidden Excel, name and format its sheets and save it. The file work is handed
// on to ClosedXML.
using System.Collections;
using System.Collections.Generic;
using System.Linq;
using ClosedXML.Excel;

namespace Microsoft.Office.Interop.Excel
{
    public class Application
    {
        public Workbooks Workbooks { get; } = new Workbooks();
        public bool DisplayAlerts { get; set; } = true;

        public void Quit()
        {
            foreach (var wb in Workbooks.Open_.ToList()) wb.Close();
        }
    }

    public class Workbooks
    {
        internal readonly List<Workbook> Open_ = new List<Workbook>();

        public Workbook Open(string Filename)
        {
            var wb = new Workbook(new XLWorkbook(Filename), this);
            Open_.Add(wb);
            return wb;
        }
    }

    public class Workbook
    {
        readonly XLWorkbook book;
        readonly Workbooks owner;

        internal Workbook(XLWorkbook book, Workbooks owner)
        {
            this.book = book;
            this.owner = owner;
            Sheets = new Sheets(book);
        }

        public Sheets Sheets { get; }

        public void Save() => book.Save();

        public void Close()
        {
            book.Dispose();
            owner.Open_.Remove(this);
        }
    }

    public class Sheets : IEnumerable
    {
        readonly XLWorkbook book;

        internal Sheets(XLWorkbook book) { this.book = book; }

        /// <summary>A sheet by its name or by its 1-based position, as Excel counts them.</summary>
        public object this[object Index] =>
            new Worksheet(Index is string name ? book.Worksheet(name) : book.Worksheet(System.Convert.ToInt32(Index)));

        public IEnumerator GetEnumerator() =>
            book.Worksheets.OrderBy(s => s.Position).Select(s => new Worksheet(s)).ToList().GetEnumerator();
    }

    public interface _Worksheet
    {
        void Select();
    }

    public class Worksheet : _Worksheet
    {
        readonly IXLWorksheet sheet;

        internal Worksheet(IXLWorksheet sheet) { this.sheet = sheet; }

        public string Name
        {
            get => sheet.Name;
            set => sheet.Name = value;
        }

        /// <summary>Every cell of the sheet.</summary>
        public Range Cells => new Range(sheet, null);

        /// <summary>The sheet's columns; indexed with a span such as "E:BE".</summary>
        public Range Columns => new Range(sheet, null);

        /// <summary>Makes this the active sheet, the one shown when the workbook is opened.</summary>
        public void Select()
        {
            foreach (var s in sheet.Workbook.Worksheets) s.TabSelected = false;
            sheet.SetTabActive();
            sheet.TabSelected = true;
        }
    }

    /// <summary>The whole sheet (span null), a span of columns, or all the sheet's columns or rows.</summary>
    public class Range
    {
        readonly IXLWorksheet sheet;
        readonly string span;
        readonly bool rows;

        internal Range(IXLWorksheet sheet, string span, bool rows = false)
        {
            this.sheet = sheet;
            this.span = span;
            this.rows = rows;
        }

        public Range this[object span] => new Range(sheet, (string)span);

        public Range EntireColumn => new Range(sheet, span);

        public Range EntireRow => new Range(sheet, span, true);

        public object NumberFormat
        {
            set => sheet.Columns(span).Style.NumberFormat.Format = (string)value;
        }

        public void ClearFormats() => sheet.Clear(XLClearOptions.AllFormats);

        /// <summary>Sizes the used columns to their widest text, or the used rows to their tallest.</summary>
        public void AutoFit()
        {
            if (rows) sheet.RowsUsed().AdjustToContents();
            else sheet.ColumnsUsed().AdjustToContents();
        }
    }
}
