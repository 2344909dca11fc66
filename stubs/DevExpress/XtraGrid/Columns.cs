// Stand-in for the DevExpress WinForms suite (not the real library), written from 001_ValleVik's
// callers: grid columns (field, caption, visibility, in-place editor, display format, look, options,
// summaries, sort and filter state) and the summary items of their footers.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Linq;
using DevExpress.Data;
using DevExpress.Utils;
using DevExpress.XtraEditors.Repository;
using DevExpress.XtraGrid.Columns;
using DevExpress.XtraGrid.Views.Base;

namespace DevExpress.XtraGrid
{
    public enum ColumnSortMode { Default, Value, DisplayText, Custom }

    public class GridSummaryItem
    {
        public GridSummaryItem() { }
        public GridSummaryItem(SummaryItemType summaryType, string fieldName, string displayFormat)
        {
            SummaryType = summaryType; FieldName = fieldName ?? ""; DisplayFormat = displayFormat ?? "";
        }
        public SummaryItemType SummaryType { get; set; } = SummaryItemType.None;
        public string FieldName { get; set; } = "";
        public string DisplayFormat { get; set; } = "";
        internal GridColumn Column;

        /// <summary>The summary of the field over the rows the view shows now.</summary>
        public object SummaryValue
        {
            get
            {
                var view = Column?.View;
                if (view == null || SummaryType == SummaryItemType.None) return null;
                string name = string.IsNullOrEmpty(FieldName) ? Column.FieldName : FieldName;
                var values = new List<object>();
                for (int i = 0; i < view.DataRowCount; i++) values.Add(view.GetRowCellValue(i, name));
                if (SummaryType == SummaryItemType.Count) return values.Count;
                var nums = values.Where(v => v != null && !(v is DBNull)).Select(v =>
                {
                    try { return (decimal?)Convert.ToDecimal(v); } catch (Exception) { return null; }
                }).Where(d => d.HasValue).Select(d => d.Value).ToList();
                switch (SummaryType)
                {
                    case SummaryItemType.Sum: return nums.Sum();
                    case SummaryItemType.Average: return nums.Count == 0 ? (object)null : nums.Average();
                    case SummaryItemType.Min: return nums.Count == 0 ? (object)null : nums.Min();
                    case SummaryItemType.Max: return nums.Count == 0 ? (object)null : nums.Max();
                    default: return null;
                }
            }
        }

        internal string GetDisplayText()
        {
            var v = SummaryValue;
            if (v == null) return "";
            return StandInData.FormatValue(v, string.IsNullOrEmpty(DisplayFormat) ? "{0}" : DisplayFormat);
        }
    }

    public class GridColumnSummaryItem : GridSummaryItem
    {
        public GridColumnSummaryItem() { }
        public GridColumnSummaryItem(SummaryItemType summaryType) : base(summaryType, "", "") { }
        public GridColumnSummaryItem(SummaryItemType summaryType, string fieldName, string displayFormat)
            : base(summaryType, fieldName, displayFormat) { }
    }
}

namespace DevExpress.XtraGrid.Columns
{
    public class OptionsColumn
    {
        public bool AllowEdit { get; set; } = true;
        public bool ReadOnly { get; set; }
        public bool AllowSort { get; set; } = true;
        public bool AllowMove { get; set; } = true;
        public bool AllowMerge { get; set; } = true;
        public bool AllowShowHide { get; set; } = true;
        public bool FixedWidth { get; set; }
        public bool ShowInCustomizationForm { get; set; } = true;
    }

    public class OptionsColumnFilter
    {
        public bool AllowFilter { get; set; } = true;
        public bool AllowAutoFilter { get; set; } = true;
    }

    /// <summary>The filter a column has from the auto-filter row, as RowFilter text.</summary>
    public class ColumnFilterInfo
    {
        public string FilterString { get; internal set; } = "";
        /// <summary>The text typed in the column's filter cell, shown again when the cells are built anew.</summary>
        internal string Text { get; set; } = "";
    }

    public class GridColumnSummaryItemCollection : System.Collections.ObjectModel.Collection<GridSummaryItem>
    {
        readonly GridColumn owner;
        internal GridColumnSummaryItemCollection(GridColumn owner) { this.owner = owner; }
        public void AddRange(GridSummaryItem[] items) { if (items != null) foreach (var i in items) Add(i); }
        protected override void InsertItem(int index, GridSummaryItem item)
        {
            base.InsertItem(index, item);
            if (item != null) item.Column = owner;
            owner.View?.OnLayoutChanged();
        }
    }

    public class GridColumn : Component
    {
        string caption = "", fieldName = "";
        bool visible;
        int visibleIndex = -1, width = 75;
        RepositoryItem columnEdit;
        GridColumnSummaryItem defaultSummary;

        public GridColumn()
        {
            Summary = new GridColumnSummaryItemCollection(this);
        }

        public string Name { get; set; } = "";
        public string Caption { get => caption; set { caption = value ?? ""; View?.OnLayoutChanged(); } }
        public string FieldName { get => fieldName; set { fieldName = value ?? ""; View?.OnLayoutChanged(); } }
        public bool Visible
        {
            get => visible;
            set
            {
                if (visible == value) return;
                visible = value;
                if (value && visibleIndex < 0) visibleIndex = View == null ? 0 : View.Columns.Count(c => c.visible && c != this);
                if (!value) visibleIndex = -1;
                View?.OnLayoutChanged();
            }
        }
        public int VisibleIndex
        {
            get => visibleIndex;
            set { visibleIndex = value; visible = value >= 0; View?.OnLayoutChanged(); }
        }
        public int Width { get => width; set { width = value; View?.OnLayoutChanged(); } }
        public RepositoryItem ColumnEdit { get => columnEdit; set { columnEdit = value; View?.OnLayoutChanged(); } }
        public FormatInfo DisplayFormat { get; } = new FormatInfo();
        public AppearanceObject AppearanceCell { get; } = new AppearanceObject();
        public AppearanceObject AppearanceHeader { get; } = new AppearanceObject();
        public OptionsColumn OptionsColumn { get; } = new OptionsColumn();
        public OptionsColumnFilter OptionsFilter { get; } = new OptionsColumnFilter();
        public ColumnFilterInfo FilterInfo { get; } = new ColumnFilterInfo();
        public GridColumnSummaryItemCollection Summary { get; }
        public GridColumnSummaryItem SummaryItem
        {
            get
            {
                foreach (var s in Summary) if (s is GridColumnSummaryItem c) return c;
                return defaultSummary ?? (defaultSummary = new GridColumnSummaryItem { Column = this });
            }
        }
        public ColumnSortMode SortMode { get; set; }
        public ColumnSortOrder SortOrder { get; set; }
        public UnboundColumnType UnboundType { get; set; }

        /// <summary>The view the column belongs to.</summary>
        public ColumnView View { get; internal set; }

        internal string DisplayCaption => !string.IsNullOrEmpty(caption) ? caption : fieldName;

        internal string GetDisplayText(object value)
        {
            if (columnEdit != null && !(columnEdit is RepositoryItemCheckEdit)) return columnEdit.GetDisplayText(value);
            if (DisplayFormat.FormatType != FormatType.None && !string.IsNullOrEmpty(DisplayFormat.FormatString))
                return DisplayFormat.GetDisplayText(value);
            if (columnEdit != null) return columnEdit.GetDisplayText(value);
            return value == null || value is DBNull ? "" : Convert.ToString(value);
        }
    }

    public class GridColumnCollection : System.Collections.ObjectModel.Collection<GridColumn>
    {
        readonly ColumnView owner;
        internal GridColumnCollection(ColumnView owner) { this.owner = owner; }
        public void AddRange(GridColumn[] columns) { if (columns != null) foreach (var c in columns) Add(c); }
        internal GridColumn Find(string fieldName) => this.FirstOrDefault(c => c.FieldName == fieldName);
        protected override void InsertItem(int index, GridColumn item)
        {
            base.InsertItem(index, item);
            if (item != null) item.View = owner;
            owner.OnLayoutChanged();
        }
        protected override void RemoveItem(int index)
        {
            this[index].View = null;
            base.RemoveItem(index);
            owner.OnLayoutChanged();
        }
        protected override void ClearItems()
        {
            foreach (var c in this) c.View = null;
            base.ClearItems();
            owner.OnLayoutChanged();
        }
    }

    public class GridColumnSortInfo
    {
        public GridColumnSortInfo(GridColumn column, ColumnSortOrder sortOrder) { Column = column; SortOrder = sortOrder; }
        public GridColumn Column { get; }
        public ColumnSortOrder SortOrder { get; }
    }

    public class GridColumnSortInfoCollection : System.Collections.ObjectModel.Collection<GridColumnSortInfo>
    {
        readonly ColumnView owner;
        internal GridColumnSortInfoCollection(ColumnView owner) { this.owner = owner; }
        public void AddRange(GridColumnSortInfo[] infos)
        {
            if (infos != null) foreach (var i in infos) { Add(i); i.Column.SortOrder = i.SortOrder; }
            owner.ApplySort();
        }
    }
}
