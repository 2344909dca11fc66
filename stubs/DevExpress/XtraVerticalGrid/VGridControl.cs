// Stand-in for the DevExpress WinForms suite (not the real library), written from 001_ValleVik's
// callers: a vertical grid. Category rows head their editor rows; each editor row shows its caption
// and its value, which the user edits in place (through the row's repository item when it has one).
// With a DataSource, a row with a FieldName shows and edits that field of the current record.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;
using DevExpress.Data;
using DevExpress.XtraEditors;
using DevExpress.XtraEditors.Repository;
using DevExpress.XtraVerticalGrid.Rows;

namespace DevExpress.XtraVerticalGrid.Rows
{
    public class RowProperties
    {
        internal Action Changed;
        internal BaseRow Row;
        string caption = "", fieldName = "";
        object value;
        public string Caption { get => caption; set { caption = value ?? ""; Changed?.Invoke(); } }
        public string FieldName { get => fieldName; set { fieldName = value ?? ""; Changed?.Invoke(); } }

        /// <summary>The row's value: the field of the grid's current record when bound, else its own.</summary>
        public object Value
        {
            get
            {
                var g = Row?.Grid;
                return g != null && g.IsBound && fieldName.Length > 0 ? g.GetFieldValue(fieldName) : value;
            }
            set
            {
                var g = Row?.Grid;
                if (g != null && g.IsBound && fieldName.Length > 0) g.SetFieldValue(fieldName, value);
                else this.value = value;
                Changed?.Invoke();
            }
        }
        public RepositoryItem RowEdit { get; set; }
        public UnboundColumnType UnboundType { get; set; }
    }

    public class BaseRow
    {
        internal VGridRows Owner;
        public BaseRow()
        {
            ChildRows = new VGridRows(this);
            Properties.Row = this;
            Properties.Changed = () => Grid?.UpdateRow(this);
        }
        public string Name { get; set; } = "";
        public RowProperties Properties { get; } = new RowProperties();
        public VGridRows ChildRows { get; }
        internal VGridControl Grid => Owner?.Grid;
    }

    public class CategoryRow : BaseRow
    {
        public CategoryRow() { }
        public CategoryRow(string caption) { Properties.Caption = caption; }
    }

    public class EditorRow : BaseRow { }

    public class VGridRows : System.Collections.ObjectModel.Collection<BaseRow>
    {
        readonly BaseRow parent;
        internal VGridControl OwnerGrid;
        internal VGridRows(BaseRow parent) { this.parent = parent; }
        internal VGridRows(VGridControl grid) { OwnerGrid = grid; }
        internal VGridControl Grid => OwnerGrid ?? parent?.Grid;
        public void AddRange(BaseRow[] rows) { if (rows != null) foreach (var r in rows) Add(r); }
        protected override void InsertItem(int index, BaseRow item)
        {
            base.InsertItem(index, item);
            if (item != null) item.Owner = this;
            Grid?.RefreshRows();
        }
    }
}

namespace DevExpress.XtraVerticalGrid
{
    /// <summary>Caption/value rows in a two-column table.</summary>
    public class VGridControl : UserControl, ISupportInitialize
    {
        readonly DataGridView table;
        Control editor;
        int initLevel;

        public VGridControl()
        {
            Rows = new VGridRows(this);
            // In this stub the rows are drawn by a standard WinForms DataGridView with one caption
            // column and one value column, not by DevExpress's own painted grid.
            table = new DataGridView
            {
                Dock = DockStyle.Fill,
                AllowUserToAddRows = false,
                AllowUserToDeleteRows = false,
                AllowUserToResizeRows = false,
                RowHeadersVisible = false,
                ColumnHeadersVisible = false,
                SelectionMode = DataGridViewSelectionMode.CellSelect,
                MultiSelect = false,
                BackgroundColor = SystemColors.Window,
                AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill,
                EditMode = DataGridViewEditMode.EditOnEnter,
                Name = "Linhas"
            };
            table.Columns.Add(new DataGridViewTextBoxColumn { Name = "Legenda", ReadOnly = true, FillWeight = 45 });
            table.Columns.Add(new DataGridViewTextBoxColumn { Name = "Valor", FillWeight = 55 });
            table.CellBeginEdit += OnBeginEdit;
            table.CellEndEdit += OnEndEdit;
            Controls.Add(table);
        }

        public void BeginInit() { initLevel++; }
        public void EndInit() { if (initLevel > 0) initLevel--; RefreshRows(); }

        public VGridRows Rows { get; }

        object dataSource;
        BindingSource source;

        /// <summary>The records shown; the rows show the current one (the list's position).</summary>
        public object DataSource
        {
            get => dataSource;
            set
            {
                if (source != null) { source.PositionChanged -= OnRecord; source.ListChanged -= OnRecord; }
                dataSource = value;
                source = value == null ? null : value as BindingSource ?? new BindingSource(value, "");
                if (source != null) { source.PositionChanged += OnRecord; source.ListChanged += OnRecord; }
                RefreshRows();
            }
        }

        internal bool IsBound => source != null;
        /// <summary>
        /// Only the current record of the bound list feeds the rows in this stub, unlike
        /// DevExpress's VGridControl, which can lay out several records side by side as columns.
        /// </summary>
        object Current => source != null && source.Count > 0 && source.Position >= 0 ? source[source.Position] : null;
        internal object GetFieldValue(string field) => StandInData.GetValue(Current, field);
        internal void SetFieldValue(string field, object value) => StandInData.SetValue(Current, field, value);
        void OnRecord(object sender, EventArgs e) { foreach (var r in AllRows(Rows)) UpdateRow(r); }

        static IEnumerable<BaseRow> AllRows(VGridRows rows)
        {
            foreach (var r in rows)
            {
                yield return r;
                foreach (var c in AllRows(r.ChildRows)) yield return c;
            }
        }

        internal void RefreshRows()
        {
            if (initLevel > 0 || editor != null) return;
            table.Rows.Clear();
            foreach (var r in Rows) AddRow(r, 0);
        }

        internal void UpdateRow(BaseRow r)
        {
            foreach (DataGridViewRow row in table.Rows)
            {
                if (row.Tag != r) continue;
                string caption = Convert.ToString(row.Cells[0].Value) ?? "";
                row.Cells[0].Value = caption.Substring(0, caption.Length - caption.TrimStart(' ').Length) + r.Properties.Caption;
                if (r is EditorRow && !(table.IsCurrentCellInEditMode && table.CurrentCell.RowIndex == row.Index)) row.Cells[1].Value = Display(r);
            }
        }

        void AddRow(BaseRow r, int depth)
        {
            // In this stub child rows always appear under their category, indented three spaces
            // per level, unlike DevExpress, where a category row can be collapsed to hide them.
            int i = table.Rows.Add(new string(' ', depth * 3) + r.Properties.Caption, r is EditorRow ? Display(r) : "");
            var row = table.Rows[i];
            row.Tag = r;
            if (r is CategoryRow)
            {
                row.ReadOnly = true;
                row.DefaultCellStyle.BackColor = SystemColors.ControlLight;
                row.DefaultCellStyle.Font = new Font(Font, FontStyle.Bold);
            }
            foreach (var c in r.ChildRows) AddRow(c, depth + 1);
        }

        static string Display(BaseRow r)
        {
            var v = r.Properties.Value;
            return r.Properties.RowEdit != null ? r.Properties.RowEdit.GetDisplayText(v) : StandInData.FormatValue(v, null);
        }

        void OnBeginEdit(object sender, DataGridViewCellCancelEventArgs e)
        {
            var r = table.Rows[e.RowIndex].Tag as EditorRow;
            if (r == null || e.ColumnIndex != 1) { e.Cancel = true; return; }
            var item = r.Properties.RowEdit;
            if (item == null || item.ReadOnly) { if (item != null) e.Cancel = true; return; }
            e.Cancel = true;
            var ed = item.CreateEditor();
            if (ed == null) return;
            ed.EditValue = r.Properties.Value;
            ed.Bounds = table.GetCellDisplayRectangle(1, e.RowIndex, false);
            editor = ed;
            table.Controls.Add(ed);
            ed.Focus();
            ed.Leave += (s, a) =>
            {
                if (table.IsHandleCreated) table.BeginInvoke((MethodInvoker)(() => CloseEditor(ed, r, true)));
                else CloseEditor(ed, r, true);
            };
            ed.KeyDown += (s, a) =>
            {
                if (a.KeyCode == Keys.Enter) { CloseEditor(ed, r, true); table.Focus(); }
                else if (a.KeyCode == Keys.Escape) { CloseEditor(ed, r, false); table.Focus(); }
            };
        }

        void CloseEditor(BaseEdit ed, EditorRow r, bool post)
        {
            if (editor != ed) return;
            editor = null;
            if (post) try { r.Properties.Value = ed.EditValue; } catch (Exception) { UpdateRow(r); }
            table.Controls.Remove(ed);
            ed.Dispose();
        }

        void OnEndEdit(object sender, DataGridViewCellEventArgs e)
        {
            var r = table.Rows[e.RowIndex].Tag as EditorRow;
            if (r == null || e.ColumnIndex != 1) return;
            object text = table.Rows[e.RowIndex].Cells[1].Value;
            object v = text;
            try
            {
                if (r.Properties.UnboundType == UnboundColumnType.Integer) v = Convert.ToInt32(text);
                else if (r.Properties.UnboundType == UnboundColumnType.Decimal) v = Convert.ToDecimal(text);
                else if (r.Properties.UnboundType == UnboundColumnType.DateTime) v = Convert.ToDateTime(text);
                else if (r.Properties.UnboundType == UnboundColumnType.Boolean) v = Convert.ToBoolean(text);
            }
            catch (Exception) { v = r.Properties.Value; }
            try { r.Properties.Value = v; }
            catch (Exception) { UpdateRow(r); }
        }
    }
}
