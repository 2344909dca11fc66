// Stand-in for the DevExpress WinForms suite (not the real library), written from 001_ValleVik's
// callers: the data enums of its grids, and filter criteria kept as DataView RowFilter text.
using System;

namespace DevExpress.Data
{
    public enum ColumnSortOrder { None, Ascending, Descending }

    public enum UnboundColumnType { Bound, Integer, Decimal, DateTime, String, Boolean, Object }

    public enum SummaryItemType { Sum, Min, Max, Count, Average, Custom, None }
}

namespace DevExpress.Data.Filtering
{
    /// <summary>A filter condition; held as the DataView RowFilter expression it stands for.</summary>
    public class CriteriaOperator
    {
        internal CriteriaOperator(string rowFilter) { RowFilter = rowFilter ?? ""; }
        internal string RowFilter { get; }
        public override string ToString() => RowFilter;
    }

    public static class CriteriaToWhereClauseHelper
    {
        /// <summary>The criteria as a DataView RowFilter expression.</summary>
        public static string GetDataSetWhere(CriteriaOperator criteria) => criteria == null ? "" : criteria.RowFilter;
    }
}
