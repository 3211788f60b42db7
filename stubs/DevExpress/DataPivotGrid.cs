// Stand-in for DevExpress.Data.PivotGrid (see README.md, Stand-ins): how a pivot data field sums
// the rows under a cell.
namespace DevExpress.Data.PivotGrid
{
    public enum PivotSummaryType { Count, Sum, Min, Max, Average }
}
