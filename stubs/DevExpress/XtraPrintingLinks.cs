// Stand-in for DevExpress.XtraPrintingLinks (see README.md, Stand-ins): a link made of other links. Its
// xlsx export writes the data behind each link's control (DataSource and DataMember) through ClosedXML,
// a worksheet per link when each link has its own page.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data;
using System.Linq;
using ClosedXML.Excel;
using DevExpress.XtraPrinting;

namespace DevExpress.XtraPrintingLinks
{
    public class CompositeLink : IDisposable
    {
        bool pagePerLink;

        public CompositeLink(PrintingSystem ps) { PrintingSystem = ps; }

        public PrintingSystem PrintingSystem { get; }
        public List<PrintableComponentLink> Links { get; } = new List<PrintableComponentLink>();

        public void CreatePageForEachLink() => pagePerLink = true;

        /// <summary>
        /// Only each link control's bound columns go to the workbook, as caption rows and raw cell
        /// values with no fonts, borders or band layout, whereas DevExpress exports the link's
        /// laid-out document with its formatting.
        /// </summary>
        public void ExportToXlsx(string path, XlsxExportOptions options)
        {
            using (var book = new XLWorkbook())
            {
                IXLWorksheet sheet = null;
                int row = 1;
                foreach (var link in Links)
                {
                    if (sheet == null || (pagePerLink && options.ExportMode == XlsxExportMode.SingleFilePageByPage))
                    {
                        sheet = book.Worksheets.Add("Sheet" + (book.Worksheets.Count + 1));
                        sheet.ShowGridLines = options.ShowGridLines;
                        row = 1;
                    }
                    var table = DataOf(link.Component);
                    if (table == null) continue;
                    for (int c = 0; c < table.Columns.Count; c++) sheet.Cell(row, c + 1).Value = table.Columns[c].Caption;
                    foreach (DataRow r in table.Rows)
                    {
                        row++;
                        for (int c = 0; c < table.Columns.Count; c++)
                            if (!(r[c] is DBNull)) sheet.Cell(row, c + 1).Value = r[c] is Enum ? r[c].ToString() : XLCellValue.FromObject(r[c]);
                    }
                    row += 2;
                }
                if (sheet == null) book.Worksheets.Add("Sheet1");
                book.SaveAs(path);
            }
        }

        /// <summary>The table a control shows: its DataSource, or the DataMember table of a DataSet.</summary>
        static DataTable DataOf(IComponent component)
        {
            var props = TypeDescriptor.GetProperties(component);
            object source = props["DataSource"]?.GetValue(component);
            string member = props["DataMember"]?.GetValue(component) as string;
            if (source is DataView view) return view.Table;
            if (source is DataSet ds) return string.IsNullOrEmpty(member) ? ds.Tables.Cast<DataTable>().FirstOrDefault() : ds.Tables[member];
            return source as DataTable;
        }

        public void Dispose() { }
    }
}
