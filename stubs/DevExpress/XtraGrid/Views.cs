// Stand-in for the DevExpress WinForms suite (not the real library), written from 001_ValleVik's
// callers: grid views. A view lays its visible columns out on its GridControl's DataGridView, keeps
// the focused row (row handle = position in the bound list), reads and writes cell values, edits
// cells through their repository items, filters (auto-filter row, ActiveFilterString), sorts,
// selects, raises the events the forms handle, and answers hit tests.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;
using DevExpress.Data;
using DevExpress.Data.Filtering;
using DevExpress.Utils;
using DevExpress.XtraEditors;
using DevExpress.XtraEditors.Repository;
using DevExpress.XtraGrid.Columns;
using DevExpress.XtraGrid.Views.Grid;
using DevExpress.XtraGrid.Views.Grid.ViewInfo;

namespace DevExpress.XtraGrid.Views.Base
{
    public class FocusedRowChangedEventArgs : EventArgs
    {
        public FocusedRowChangedEventArgs(int prevFocusedRowHandle, int focusedRowHandle)
        {
            PrevFocusedRowHandle = prevFocusedRowHandle; FocusedRowHandle = focusedRowHandle;
        }
        public int PrevFocusedRowHandle { get; }
        public int FocusedRowHandle { get; }
    }
    public delegate void FocusedRowChangedEventHandler(object sender, FocusedRowChangedEventArgs e);

    public class CellValueChangedEventArgs : EventArgs
    {
        public CellValueChangedEventArgs(int rowHandle, GridColumn column, object value)
        {
            RowHandle = rowHandle; Column = column; Value = value;
        }
        public int RowHandle { get; }
        public GridColumn Column { get; }
        public object Value { get; }
    }
    public delegate void CellValueChangedEventHandler(object sender, CellValueChangedEventArgs e);

    public class BaseView : Component, ISupportInitialize
    {
        GridControl gridControl;
        int initLevel;

        public string Name { get; set; } = "";

        public GridControl GridControl
        {
            get => gridControl;
            set { gridControl = value; OnGridControlChanged(); }
        }

        public event MouseEventHandler MouseUp;
        public event EventHandler DoubleClick;

        public void BeginInit() { initLevel++; }
        public void EndInit()
        {
            if (initLevel > 0) initLevel--;
            if (initLevel == 0) OnGridControlChanged();
        }

        internal bool Initializing => initLevel > 0;
        internal virtual void OnGridControlChanged() { }
        internal virtual void Detach() { }
        internal void RaiseMouseUp(MouseEventArgs e) => MouseUp?.Invoke(this, e);
        internal void RaiseDoubleClick(EventArgs e) => DoubleClick?.Invoke(this, e);
    }

    public class ColumnViewOptionsBehavior
    {
        internal Action Changed;
        bool editable = true, readOnly;
        public bool Editable { get => editable; set { editable = value; Changed?.Invoke(); } }
        public bool ReadOnly { get => readOnly; set { readOnly = value; Changed?.Invoke(); } }
        /// <summary>
        /// AutoExpandAllGroups is only stored in this stub, which makes no group rows to expand. In
        /// DevExpress, setting it expands every group row.
        /// </summary>
        public bool AutoExpandAllGroups { get; set; }
    }

    public class ColumnViewOptionsSelection
    {
        internal Action Changed;
        bool multiSelect;
        public bool MultiSelect { get => multiSelect; set { multiSelect = value; Changed?.Invoke(); } }
        /// <summary>
        /// EnableAppearanceFocusedCell, EnableAppearanceHideSelection and UseIndicatorForSelection
        /// are only stored in this stub, and nothing reads them. DevExpress uses them when it
        /// paints the focused cell, paints the selection of an unfocused grid and selects rows from
        /// the indicator.
        /// </summary>
        public bool EnableAppearanceFocusedCell { get; set; } = true;
        public bool EnableAppearanceFocusedRow { get; set; } = true;
        public bool EnableAppearanceHideSelection { get; set; } = true;
        public bool UseIndicatorForSelection { get; set; } = true;
    }

    /// <summary>A view of rows and columns: the data side of every grid view.</summary>
    public class ColumnView : BaseView
    {
        internal const int InvalidRowHandle = int.MinValue;
        BindingSource hooked;
        DataGridView hookedGrid;
        int lastFocused = InvalidRowHandle, lastCount = -1;
        string activeFilter = "";
        bool building, sortApplied;
        Control inplaceEditor;

        public ColumnView()
        {
            Columns = new GridColumnCollection(this);
            SortInfo = new GridColumnSortInfoCollection(this);
            OptionsBehavior.Changed = OnLayoutChanged;
            OptionsSelection.Changed = OnLayoutChanged;
        }

        public GridColumnCollection Columns { get; }
        public GridColumnSortInfoCollection SortInfo { get; }
        public ColumnViewOptionsBehavior OptionsBehavior { get; } = new ColumnViewOptionsBehavior();
        public ColumnViewOptionsSelection OptionsSelection { get; } = new ColumnViewOptionsSelection();

        public event FocusedRowChangedEventHandler FocusedRowChanged;
        public event CellValueChangedEventHandler CellValueChanged;
        public event EventHandler ColumnFilterChanged;
        public event EventHandler RowCountChanged;

        internal BindingSource Source => GridControl != null && GridControl.MainView == this ? GridControl.Source : null;
        internal DataGridView Grid => GridControl != null && GridControl.MainView == this ? GridControl.Grid : null;

        // ---- rows and values ----

        public int DataRowCount => Source?.Count ?? 0;

        bool Valid(int rowHandle) => Source != null && rowHandle >= 0 && rowHandle < Source.Count;

        /// <summary>
        /// A row handle here is just the row's index in the BindingSource's list, after its filter
        /// and sort. DevExpress keeps its own handles, with negative handles for group rows, and
        /// this stub makes no group rows.
        /// </summary>
        public int FocusedRowHandle
        {
            get => Source != null && Source.Count > 0 && Source.Position >= 0 ? Source.Position : InvalidRowHandle;
            set
            {
                if (!Valid(value)) return;
                // Mono's DataGridView can fail to follow the position right after a new data source
                // (index out of range); the position is set all the same and the cell is moved below.
                try { Source.Position = value; } catch (ArgumentOutOfRangeException) { }
                var g = Grid;
                if (g != null && value < g.Rows.Count && g.CurrentCell != null && g.CurrentCell.RowIndex != value)
                {
                    var col = g.Columns.Cast<DataGridViewColumn>().FirstOrDefault(c => c.Visible);
                    if (col != null) try { g.CurrentCell = g.Rows[value].Cells[col.Index]; } catch (InvalidOperationException) { }
                }
                CheckFocus();
            }
        }

        internal object GetRow(int rowHandle) => Valid(rowHandle) ? Source[rowHandle] : null;

        public DataRow GetDataRow(int rowHandle)
        {
            var r = GetRow(rowHandle);
            return r is DataRowView v ? v.Row : r as DataRow;
        }

        public DataRow GetFocusedDataRow() => GetDataRow(FocusedRowHandle);

        public object GetRowCellValue(int rowHandle, GridColumn column) => column == null ? null : GetRowCellValue(rowHandle, column.FieldName);
        public object GetRowCellValue(int rowHandle, string fieldName) => StandInData.GetValue(GetRow(rowHandle), fieldName);

        public object GetFocusedRowCellValue(GridColumn column) => GetRowCellValue(FocusedRowHandle, column);
        public object GetFocusedRowCellValue(string fieldName) => GetRowCellValue(FocusedRowHandle, fieldName);

        public string GetFocusedRowCellDisplayText(GridColumn column)
            => column == null ? "" : column.GetDisplayText(GetRowCellValue(FocusedRowHandle, column));
        public string GetFocusedRowCellDisplayText(string fieldName)
        {
            var c = Columns.Find(fieldName);
            var v = GetRowCellValue(FocusedRowHandle, fieldName);
            return c != null ? c.GetDisplayText(v) : StandInData.FormatValue(v, null);
        }

        public void SetRowCellValue(int rowHandle, GridColumn column, object value)
        {
            if (column != null) SetRowCellValue(rowHandle, column.FieldName, value, column);
        }
        public void SetRowCellValue(int rowHandle, string fieldName, object value) => SetRowCellValue(rowHandle, fieldName, value, Columns.Find(fieldName));

        void SetRowCellValue(int rowHandle, string fieldName, object value, GridColumn column)
        {
            var row = GetRow(rowHandle);
            if (row == null) return;
            StandInData.SetValue(row, fieldName, value);
            var g = Grid;
            if (g != null && rowHandle < g.Rows.Count) g.InvalidateRow(rowHandle);
            CellValueChanged?.Invoke(this, new CellValueChangedEventArgs(rowHandle, column, StandInData.GetValue(row, fieldName)));
            UpdateFooter();
        }

        /// <summary>The handle of the first row whose field equals the value, or an invalid handle.</summary>
        public int LocateByValue(string fieldName, object value) => LocateByValue(fieldName, value, 0);

        int LocateByValue(string fieldName, object value, int start)
        {
            for (int i = start; i < DataRowCount; i++)
            {
                var v = GetRowCellValue(i, fieldName);
                if (Equals(v, value) || (v != null && value != null && !(v is DBNull) && StandInData.Compare(v, ConvertLike(value, v)) == 0)) return i;
            }
            return InvalidRowHandle;
        }

        /// <summary>The handle of the first row from startRowHandle on whose column value equals the value.</summary>
        public int LocateByValue(int startRowHandle, GridColumn column, object value)
        {
            if (column == null) return InvalidRowHandle;
            return LocateByValue(column.FieldName, value, Math.Max(0, startRowHandle));
        }

        static object ConvertLike(object value, object sample)
        {
            try { return Convert.ChangeType(value, sample.GetType()); } catch (Exception) { return value; }
        }

        public void DeleteRow(int rowHandle)
        {
            if (!Valid(rowHandle)) return;
            Source.RemoveAt(rowHandle);
            CheckFocus();
        }

        /// <summary>Ends the edit of the current row and writes it to the data source.</summary>
        public bool UpdateCurrentRow()
        {
            PostEditor();
            try { Source?.EndEdit(); } catch (Exception) { return false; }
            return true;
        }

        /// <summary>Writes the value of the open cell editor to the data source.</summary>
        public bool PostEditor()
        {
            if (inplaceEditor != null) CloseInplaceEditor(true);
            var g = Grid;
            if (g != null && g.IsCurrentCellInEditMode) return g.EndEdit();
            return true;
        }

        // ---- selection ----

        public void SelectRow(int rowHandle)
        {
            var g = Grid;
            if (g != null && rowHandle >= 0 && rowHandle < g.Rows.Count) g.Rows[rowHandle].Selected = true;
        }

        public void ClearSelection() => Grid?.ClearSelection();

        public int[] GetSelectedRows()
        {
            var g = Grid;
            if (g == null || (g.Rows.Count == 0 && DataRowCount > 0))
                return FocusedRowHandle >= 0 ? new[] { FocusedRowHandle } : new int[0];
            return g.SelectedRows.Cast<DataGridViewRow>().Select(r => r.Index).OrderBy(i => i).ToArray();
        }

        public int SelectedRowsCount => GetSelectedRows().Length;

        // ---- filter ----

        public string ActiveFilterString
        {
            get => activeFilter;
            set
            {
                value = value ?? "";
                if (value == activeFilter) return;
                activeFilter = value;
                ApplyFilter();
                ColumnFilterChanged?.Invoke(this, EventArgs.Empty);
            }
        }

        /// <summary>The filter in force, or Nothing when the rows are not filtered.</summary>
        public CriteriaOperator ActiveFilterCriteria => activeFilter.Length == 0 ? null : new CriteriaOperator(activeFilter);

        void ApplyFilter()
        {
            var s = Source;
            if (s == null || !s.SupportsFiltering) return;
            var row = GetDataRow(FocusedRowHandle) ?? GetRow(FocusedRowHandle);
            try { s.Filter = activeFilter.Length == 0 ? null : activeFilter; }
            catch (Exception) { }
            // another row left focused on the same handle is focused anew, as with a new data source
            if (!ReferenceEquals(row, GetDataRow(FocusedRowHandle) ?? GetRow(FocusedRowHandle))) lastFocused = InvalidRowHandle;
            CheckFocus();
        }

        /// <summary>
        /// Sorting is handed to BindingSource.Sort as a list such as "Name ASC, Total DESC". Only a
        /// source that supports sorting is sorted, and only fields it exposes count. DevExpress
        /// sorts the rows itself, whatever list is bound.
        /// </summary>
        internal void ApplySort()
        {
            var s = Source;
            if (s == null || !s.SupportsSorting) return;
            var parts = SortInfo.Where(i => i.Column != null && i.SortOrder != ColumnSortOrder.None && HasField(i.Column.FieldName))
                .Select(i => i.Column.FieldName + (i.SortOrder == ColumnSortOrder.Descending ? " DESC" : " ASC")).ToList();
            if (parts.Count == 0) return;
            try { s.Sort = string.Join(", ", parts); sortApplied = true; } catch (Exception) { }
        }

        bool HasField(string field)
        {
            var s = Source;
            if (s == null || string.IsNullOrEmpty(field)) return false;
            try { return s.GetItemProperties(null).Find(field, false) != null; } catch (Exception) { return false; }
        }

        // ---- layout on the DataGridView ----

        /// <summary>The columns shown, in their order.</summary>
        internal virtual List<GridColumn> GetVisibleColumns()
        {
            var list = Columns.Where(c => c.Visible).OrderBy(c => c.VisibleIndex).ToList();
            return list.Count > 0 ? list : Columns.ToList();
        }

        internal override void OnGridControlChanged() => Attach();
        internal void OnLayoutChanged() { if (!building && hookedGrid != null) BuildColumns(); }
        internal void OnDataRefreshed() { UpdateFooter(); CheckFocus(); Grid?.Invalidate(); }

        internal virtual GridView AsGridView => null;

        internal void Attach()
        {
            var gc = GridControl;
            if (gc == null || gc.MainView != this || gc.Initializing || Initializing) return;
            var g = gc.Grid;
            if (hookedGrid != g) HookGrid(g);
            var s = gc.Source;
            if (hooked != s)
            {
                if (hooked != null) Unhook(hooked);
                hooked = s;
                lastFocused = InvalidRowHandle; // a new data source focuses its row anew, though on the same handle
                if (s != null) { s.PositionChanged += OnPosition; s.ListChanged += OnList; }
            }
            if (Columns.Count == 0 && s != null)
            {
                building = true;
                try
                {
                    foreach (PropertyDescriptor pd in s.GetItemProperties(null))
                        if (!typeof(System.Collections.IList).IsAssignableFrom(pd.PropertyType))
                            Columns.Add(new GridColumn { FieldName = pd.Name, Name = "col" + pd.Name, Visible = true });
                }
                finally { building = false; }
            }
            if (!sortApplied) ApplySort();
            if (activeFilter.Length > 0) ApplyFilter();
            BuildColumns();
            if (!ReferenceEquals(g.DataSource, s)) g.DataSource = s;
            lastCount = DataRowCount;
            CheckFocus();
        }

        internal override void Detach()
        {
            if (hooked != null) Unhook(hooked);
            if (hookedGrid != null) UnhookGrid(hookedGrid);
        }

        internal void Unhook(BindingSource s)
        {
            s.PositionChanged -= OnPosition;
            s.ListChanged -= OnList;
            if (hooked == s) hooked = null;
        }

        void OnPosition(object sender, EventArgs e) => CheckFocus();

        void OnList(object sender, ListChangedEventArgs e)
        {
            if (e.ListChangedType == ListChangedType.Reset || e.ListChangedType == ListChangedType.PropertyDescriptorAdded
                || e.ListChangedType == ListChangedType.PropertyDescriptorChanged || e.ListChangedType == ListChangedType.PropertyDescriptorDeleted)
            {
                if (!sortApplied) ApplySort();
                if (Shape(Source?.GetItemProperties(null)) != builtShape) BuildColumns();
            }
            // the next row moved up onto the focused handle of a row deleted is focused anew
            if (e.ListChangedType == ListChangedType.ItemDeleted && e.NewIndex == FocusedRowHandle) lastFocused = InvalidRowHandle;
            CheckFocus();
            int n = DataRowCount;
            if (n != lastCount) { lastCount = n; RowCountChanged?.Invoke(this, EventArgs.Empty); }
            UpdateFooter();
        }

        void CheckFocus()
        {
            int now = FocusedRowHandle;
            if (now == lastFocused) return;
            int prev = lastFocused;
            lastFocused = now;
            FocusedRowChanged?.Invoke(this, new FocusedRowChangedEventArgs(prev, now));
        }

        string builtShape = "";

        /// <summary>The names and types of the bound list's fields, to see when they change.</summary>
        static string Shape(PropertyDescriptorCollection props)
        {
            if (props == null) return "";
            var sb = new System.Text.StringBuilder();
            foreach (PropertyDescriptor pd in props) sb.Append(pd.Name).Append(':').Append(pd.PropertyType.Name).Append(';');
            return sb.ToString();
        }

        internal bool ColumnEditable(GridColumn c)
            => OptionsBehavior.Editable && !OptionsBehavior.ReadOnly && c.OptionsColumn.AllowEdit && !c.OptionsColumn.ReadOnly;

        internal void BuildColumns()
        {
            var g = Grid;
            if (g == null || building) return;
            building = true;
            try
            {
                var gv = AsGridView;
                var cols = GetVisibleColumns();
                var props = Source?.GetItemProperties(null);
                builtShape = Shape(props);
                g.Columns.Clear();
                foreach (var c in cols)
                {
                    DataGridViewColumn dc;
                    var fieldType = props?.Find(c.FieldName, false)?.PropertyType;
                    if (c.ColumnEdit == null && (fieldType == typeof(bool) || fieldType == typeof(bool?)))
                        dc = new DataGridViewCheckBoxColumn();
                    else if (c.ColumnEdit is RepositoryItemCheckEdit chk)
                    {
                        var cc = new DataGridViewCheckBoxColumn { ThreeState = chk.AllowGrayed };
                        var pd = props?.Find(c.FieldName, false);
                        if (pd != null && pd.PropertyType != typeof(bool) && pd.PropertyType != typeof(bool?))
                        {
                            cc.TrueValue = chk.ValueChecked; cc.FalseValue = chk.ValueUnchecked;
                        }
                        dc = cc;
                    }
                    else dc = new DataGridViewTextBoxColumn();
                    dc.Name = string.IsNullOrEmpty(c.Name) ? c.FieldName : c.Name;
                    dc.DataPropertyName = c.FieldName;
                    dc.HeaderText = c.DisplayCaption;
                    dc.Tag = c;
                    dc.Width = Math.Max(20, c.Width);
                    dc.ReadOnly = !ColumnEditable(c);
                    dc.SortMode = c.OptionsColumn.AllowSort && props?.Find(c.FieldName, false) != null && !(dc is DataGridViewCheckBoxColumn)
                        ? DataGridViewColumnSortMode.Automatic : DataGridViewColumnSortMode.NotSortable;
                    ApplyAppearance(c.AppearanceCell, dc.DefaultCellStyle);
                    ApplyAppearance(c.AppearanceHeader, dc.HeaderCell.Style);
                    if (gv != null && gv.OptionsView.ColumnAutoWidth) { dc.AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill; dc.FillWeight = Math.Max(1, c.Width); }
                    g.Columns.Add(dc);
                }
                g.MultiSelect = OptionsSelection.MultiSelect;
                if (gv != null) gv.ApplyViewLayout(g);
                BuildFilterRow();
                UpdateFooter();
            }
            finally { building = false; }
        }

        internal static void ApplyAppearance(AppearanceObject a, DataGridViewCellStyle style)
        {
            if (a == null) return;
            if (a.Options.UseBackColor && !a.BackColor.IsEmpty) style.BackColor = a.BackColor;
            if (a.Options.UseForeColor && !a.ForeColor.IsEmpty) style.ForeColor = a.ForeColor;
            if (a.Options.UseFont && a.Font != null) style.Font = a.Font;
            if (a.Options.UseTextOptions)
            {
                var h = a.TextOptions.HAlignment;
                if (h == HorzAlignment.Center) style.Alignment = DataGridViewContentAlignment.MiddleCenter;
                else if (h == HorzAlignment.Far) style.Alignment = DataGridViewContentAlignment.MiddleRight;
                else if (h == HorzAlignment.Near) style.Alignment = DataGridViewContentAlignment.MiddleLeft;
                if (a.TextOptions.WordWrap == WordWrap.Wrap) style.WrapMode = DataGridViewTriState.True;
            }
        }

        // ---- DataGridView events ----

        void HookGrid(DataGridView g)
        {
            if (hookedGrid != null) UnhookGrid(hookedGrid);
            hookedGrid = g;
            g.CellFormatting += OnCellFormatting;
            g.CellValueChanged += OnGridCellValueChanged;
            g.CurrentCellDirtyStateChanged += OnDirty;
            g.CellBeginEdit += OnCellBeginEdit;
            g.CellClick += OnCellClick;
            g.MouseUp += OnGridMouseUp;
            g.MouseClick += OnGridMouseClick;
            g.DoubleClick += OnGridDoubleClick;
            g.CellPainting += OnCellPainting;
            g.ColumnWidthChanged += OnGridLayout;
            g.Scroll += OnGridScroll;
            g.Resize += OnGridLayout;
            g.RowPostPaint += OnRowPostPaint;
            g.Paint += OnGridLayout;
        }

        void UnhookGrid(DataGridView g)
        {
            g.CellFormatting -= OnCellFormatting;
            g.CellValueChanged -= OnGridCellValueChanged;
            g.CurrentCellDirtyStateChanged -= OnDirty;
            g.CellBeginEdit -= OnCellBeginEdit;
            g.CellClick -= OnCellClick;
            g.MouseUp -= OnGridMouseUp;
            g.MouseClick -= OnGridMouseClick;
            g.DoubleClick -= OnGridDoubleClick;
            g.CellPainting -= OnCellPainting;
            g.ColumnWidthChanged -= OnGridLayout;
            g.Scroll -= OnGridScroll;
            g.Resize -= OnGridLayout;
            g.RowPostPaint -= OnRowPostPaint;
            g.Paint -= OnGridLayout;
            if (hookedGrid == g) hookedGrid = null;
        }

        static GridColumn ColumnOf(DataGridView g, int index)
            => index >= 0 && index < g.Columns.Count ? g.Columns[index].Tag as GridColumn : null;

        void OnCellFormatting(object sender, DataGridViewCellFormattingEventArgs e)
        {
            var g = (DataGridView)sender;
            var c = ColumnOf(g, e.ColumnIndex);
            if (c == null || e.RowIndex < 0) return;
            if (!(g.Columns[e.ColumnIndex] is DataGridViewCheckBoxColumn))
            {
                object v = e.Value ?? GetRowCellValue(e.RowIndex, c);
                e.Value = c.GetDisplayText(v);
                e.FormattingApplied = true;
            }
            AsGridView?.RaiseRowCellStyle(e.RowIndex, c, e.CellStyle);
        }

        void OnDirty(object sender, EventArgs e)
        {
            var g = (DataGridView)sender;
            if (g.IsCurrentCellDirty && g.CurrentCell is DataGridViewCheckBoxCell) g.CommitEdit(DataGridViewDataErrorContexts.Commit);
        }

        void OnGridCellValueChanged(object sender, DataGridViewCellEventArgs e)
        {
            var g = (DataGridView)sender;
            var c = ColumnOf(g, e.ColumnIndex);
            if (c == null || e.RowIndex < 0) return;
            CellValueChanged?.Invoke(this, new CellValueChangedEventArgs(e.RowIndex, c, GetRowCellValue(e.RowIndex, c)));
            UpdateFooter();
        }

        void OnCellBeginEdit(object sender, DataGridViewCellCancelEventArgs e)
        {
            var g = (DataGridView)sender;
            var c = ColumnOf(g, e.ColumnIndex);
            if (c == null) return;
            if (!ColumnEditable(c)) { e.Cancel = true; return; }
            if (c.ColumnEdit != null && !(c.ColumnEdit is RepositoryItemCheckEdit))
            {
                e.Cancel = true;
                ShowInplaceEditor(g, e.RowIndex, e.ColumnIndex, c);
            }
        }

        void OnCellClick(object sender, DataGridViewCellEventArgs e)
        {
            var g = (DataGridView)sender;
            var c = ColumnOf(g, e.ColumnIndex);
            if (c == null || e.RowIndex < 0 || !ColumnEditable(c)) return;
            if (c.ColumnEdit is RepositoryItemCheckEdit || g.Columns[e.ColumnIndex] is DataGridViewCheckBoxColumn) return;
            if (c.ColumnEdit != null) ShowInplaceEditor(g, e.RowIndex, e.ColumnIndex, c);
            else if (!g.IsCurrentCellInEditMode) g.BeginEdit(true);
        }

        void ShowInplaceEditor(DataGridView g, int row, int col, GridColumn c)
        {
            if (inplaceEditor != null) CloseInplaceEditor(true);
            var ed = c.ColumnEdit.CreateEditor();
            if (ed == null) return;
            var rect = g.GetCellDisplayRectangle(col, row, false);
            ed.EditValue = GetRowCellValue(row, c);
            ed.Bounds = rect;
            ed.Tag = new KeyValuePair<int, GridColumn>(row, c);
            inplaceEditor = ed;
            g.Controls.Add(ed);
            ed.Focus();
            ed.Leave += (s, e) =>
            {
                if (inplaceEditor != ed) return;
                // the value is posted at once (a button clicked out of the grid reads it), the editor goes after its Leave
                if (g.IsHandleCreated) { g.BeginInvoke((MethodInvoker)(() => { if (inplaceEditor == ed) CloseInplaceEditor(true); })); PostInplaceEditor(ed); }
                else CloseInplaceEditor(true);
            };
            ed.KeyDown += (s, e) =>
            {
                if (e.KeyCode == Keys.Enter) { CloseInplaceEditor(true); g.Focus(); }
                else if (e.KeyCode == Keys.Escape) { CloseInplaceEditor(false); g.Focus(); }
            };
        }

        void CloseInplaceEditor(bool post)
        {
            var ed = inplaceEditor as BaseEdit;
            inplaceEditor = null;
            if (ed == null) return;
            try
            {
                if (post) PostInplaceEditor(ed);
            }
            finally
            {
                ed.Parent?.Controls.Remove(ed);
                ed.Dispose();
            }
        }

        void PostInplaceEditor(BaseEdit ed)
        {
            var key = (KeyValuePair<int, GridColumn>)ed.Tag;
            var old = GetRowCellValue(key.Key, key.Value);
            var now = ed.EditValue;
            if (!Equals(old, now) && !((old == null || old is DBNull) && (now == null || now is DBNull)))
                SetRowCellValue(key.Key, key.Value, now);
        }

        void OnGridMouseUp(object sender, MouseEventArgs e) => RaiseMouseUp(e);

        void OnGridMouseClick(object sender, MouseEventArgs e)
        {
            var g = (DataGridView)sender;
            var ht = g.HitTest(e.X, e.Y);
            if (ht.RowIndex >= 0 && (ht.Type == DataGridViewHitTestType.Cell || ht.Type == DataGridViewHitTestType.RowHeader))
                AsGridView?.RaiseRowClick(new RowClickEventArgs(e, ht.RowIndex));
        }

        void OnGridDoubleClick(object sender, EventArgs e) => RaiseDoubleClick(e);

        void OnCellPainting(object sender, DataGridViewCellPaintingEventArgs e) => AsGridView?.PaintHeader((DataGridView)sender, e);
        void OnRowPostPaint(object sender, DataGridViewRowPostPaintEventArgs e) => AsGridView?.PaintDetail((DataGridView)sender, e);

        void OnGridScroll(object sender, ScrollEventArgs e) => LayoutFilterRow();
        void OnGridLayout(object sender, EventArgs e) => LayoutFilterRow();

        // ---- auto-filter row and footer ----

        void BuildFilterRow()
        {
            var gc = GridControl;
            var gv = AsGridView;
            if (gc == null) return;
            bool show = gv != null && gv.OptionsView.ShowAutoFilterRow;
            gc.FilterPanel.Visible = show;
            gc.FilterPanel.Controls.Clear();
            if (!show) return;
            foreach (DataGridViewColumn dc in gc.Grid.Columns)
            {
                var c = (GridColumn)dc.Tag;
                var tb = new TextBox { Tag = c, Name = "Filtro" + dc.Name, Text = c.FilterInfo.Text, Enabled = c.OptionsFilter.AllowFilter && c.OptionsFilter.AllowAutoFilter };
                tb.TextChanged += (s, e) =>
                {
                    bool typing = tb.Focused; int tail = tb.TextLength - tb.SelectionStart;
                    OnFilterText(c, tb.Text);
                    // the cell being typed in keeps the keyboard, though a FocusedRowChanged handler took it;
                    // the caret stays before the same tail, after keys typed meanwhile (a handler's DoEvents)
                    if (typing && !tb.Focused) { tb.Focus(); tb.Select(tb.TextLength - tail, 0); }
                };
                gc.FilterPanel.Controls.Add(tb);
            }
            LayoutFilterRow();
        }

        void LayoutFilterRow()
        {
            var gc = GridControl;
            if (gc == null || !gc.FilterPanel.Visible) return;
            var g = gc.Grid;
            foreach (TextBox tb in gc.FilterPanel.Controls)
            {
                var dc = g.Columns.Cast<DataGridViewColumn>().FirstOrDefault(x => x.Tag == tb.Tag);
                if (dc == null) continue;
                var r = g.GetColumnDisplayRectangle(dc.Index, false);
                if (tb.Visible != r.Width > 0) tb.Visible = r.Width > 0;
                if (tb.Bounds != new Rectangle(r.X, 0, r.Width, gc.FilterPanel.Height)) tb.SetBounds(r.X, 0, r.Width, gc.FilterPanel.Height);
            }
        }

        void OnFilterText(GridColumn c, string text)
        {
            c.FilterInfo.Text = text;
            text = (text ?? "").Trim();
            if (text.Length == 0) c.FilterInfo.FilterString = "";
            else
            {
                string esc = text.Replace("'", "''").Replace("[", "[[]").Replace("*", "[*]").Replace("%", "[%]");
                var pd = Source?.GetItemProperties(null).Find(c.FieldName, false);
                bool isText = pd == null || pd.PropertyType == typeof(string);
                c.FilterInfo.FilterString = isText
                    ? string.Format("[{0}] LIKE '%{1}%'", c.FieldName, esc)
                    : string.Format("Convert([{0}], 'System.String') LIKE '%{1}%'", c.FieldName, esc);
            }
            ActiveFilterString = string.Join(" AND ", Columns.Where(x => x.FilterInfo.FilterString.Length > 0).Select(x => x.FilterInfo.FilterString));
        }

        /// <summary>
        /// The footer here is a single label with one "Caption: summary" part for each non-empty
        /// summary of each visible column. DevExpress draws a footer row of cells that sit under
        /// their columns.
        /// </summary>
        void UpdateFooter()
        {
            var gc = GridControl;
            var gv = AsGridView;
            if (gc == null || gc.MainView != this) return;
            bool show = gv != null && gv.OptionsView.ShowFooter;
            gc.Footer.Visible = show;
            if (!show) return;
            var parts = new List<string>();
            foreach (var c in GetVisibleColumns())
                foreach (var s in c.Summary)
                {
                    string t = s.GetDisplayText();
                    if (t.Length > 0) parts.Add(c.DisplayCaption + ": " + t);
                }
            gc.Footer.Text = string.Join("    ", parts);
        }
    }
}

namespace DevExpress.XtraGrid.Views.Grid
{
    using DevExpress.XtraGrid.Views.Base;

    public enum DrawFocusRectStyle { None, CellFocus, RowFocus, RowFullFocus }

    public class RowClickEventArgs : MouseEventArgs
    {
        public RowClickEventArgs(MouseEventArgs e, int rowHandle) : base(e.Button, e.Clicks, e.X, e.Y, e.Delta) { RowHandle = rowHandle; }
        public int RowHandle { get; }
    }
    public delegate void RowClickEventHandler(object sender, RowClickEventArgs e);

    public class RowCellStyleEventArgs : EventArgs
    {
        public RowCellStyleEventArgs(int rowHandle, GridColumn column, AppearanceObject appearance)
        {
            RowHandle = rowHandle; Column = column; Appearance = appearance;
        }
        public int RowHandle { get; }
        public GridColumn Column { get; }
        public AppearanceObject Appearance { get; }
    }
    public delegate void RowCellStyleEventHandler(object sender, RowCellStyleEventArgs e);

    public class GridViewAppearances
    {
        public AppearanceObject Empty { get; } = new AppearanceObject();
        public AppearanceObject EvenRow { get; } = new AppearanceObject();
        public AppearanceObject OddRow { get; } = new AppearanceObject();
        public AppearanceObject FocusedCell { get; } = new AppearanceObject();
        public AppearanceObject FocusedRow { get; } = new AppearanceObject();
        public AppearanceObject SelectedRow { get; } = new AppearanceObject();
        public AppearanceObject HideSelectionRow { get; } = new AppearanceObject();
        public AppearanceObject HeaderPanel { get; } = new AppearanceObject();
    }

    public class GridOptionsView
    {
        internal Action Changed;
        bool showFooter, showAutoFilterRow, columnAutoWidth = true, showIndicator = true, showGroupPanel = true;
        public bool ShowFooter { get => showFooter; set { showFooter = value; Changed?.Invoke(); } }
        public bool ShowAutoFilterRow { get => showAutoFilterRow; set { showAutoFilterRow = value; Changed?.Invoke(); } }
        public bool ColumnAutoWidth { get => columnAutoWidth; set { columnAutoWidth = value; Changed?.Invoke(); } }
        public bool ShowIndicator { get => showIndicator; set { showIndicator = value; Changed?.Invoke(); } }
        public bool ShowGroupPanel { get => showGroupPanel; set { showGroupPanel = value; Changed?.Invoke(); } }
        public bool EnableAppearanceEvenRow { get; set; }
        public bool EnableAppearanceOddRow { get; set; }
        /// <summary>
        /// AllowCellMerge and UseSkinIndents are only stored in this stub. DevExpress merges
        /// adjacent equal cells of a column when AllowCellMerge is set.
        /// </summary>
        public bool AllowCellMerge { get; set; }
        public bool UseSkinIndents { get; set; } = true;
    }

    public class GridView : ColumnView
    {
        readonly HashSet<int> expanded = new HashSet<int>();
        string groupPanelText = "";

        public GridView() { OptionsView.Changed = OnLayoutChanged; }

        public GridViewAppearances Appearance { get; } = new GridViewAppearances();
        public GridOptionsView OptionsView { get; } = new GridOptionsView();
        public DevExpress.XtraEditors.Controls.BorderStyles BorderStyle { get; set; }
        /// <summary>
        /// FocusRectStyle, PaintStyleName and CustomizationFormBounds are only stored and change
        /// nothing here. DevExpress uses them to draw the focus rectangle, choose the paint style
        /// and place the customization form.
        /// </summary>
        public DrawFocusRectStyle FocusRectStyle { get; set; }
        public string PaintStyleName { get; set; } = "";
        public Rectangle CustomizationFormBounds { get; set; }
        /// <summary>
        /// The group panel appears only when ShowGroupPanel is set and this text is not empty, and
        /// it accepts no dragged column headers. DevExpress shows its own prompt when the text is
        /// empty and groups the rows by a header dropped on the panel.
        /// </summary>
        public string GroupPanelText { get => groupPanelText; set { groupPanelText = value ?? ""; OnLayoutChanged(); } }

        /// <summary>How many of the first sorted columns group the rows; the rows stay sorted by them,
        /// one row per data row (no group rows).</summary>
        public int GroupCount { get; set; }

        /// <summary>
        /// Each call builds a new GridViewInfo over the view's Appearance settings, not the layout
        /// and paint data that DevExpress computes for the view.
        /// </summary>
        public GridViewInfo GetViewInfo() => new GridViewInfo(this);

        public event RowClickEventHandler RowClick;
        public event RowCellStyleEventHandler RowCellStyle;

        internal override GridView AsGridView => this;

        internal void RaiseRowClick(RowClickEventArgs e) => RowClick?.Invoke(this, e);

        /// <summary>
        /// Handlers get a new, empty AppearanceObject rather than the cell's current appearance,
        /// which is what DevExpress passes. Only its BackColor, ForeColor and Font are copied back.
        /// The two colours also become the selection colours, so a styled cell keeps them when its
        /// row is selected.
        /// </summary>
        internal void RaiseRowCellStyle(int rowHandle, GridColumn column, DataGridViewCellStyle style)
        {
            if (RowCellStyle == null) return;
            var a = new AppearanceObject();
            RowCellStyle(this, new RowCellStyleEventArgs(rowHandle, column, a));
            if (!a.BackColor.IsEmpty) { style.BackColor = a.BackColor; style.SelectionBackColor = a.BackColor; }
            if (!a.ForeColor.IsEmpty) { style.ForeColor = a.ForeColor; style.SelectionForeColor = a.ForeColor; }
            if (a.Font != null) style.Font = a.Font;
        }

        /// <summary>
        /// Only RowHandle, InRow and Column are filled in. A point on a column header gives the
        /// column but leaves RowHandle at int.MinValue, and InRow false. DevExpress also reports
        /// which part of the view was hit.
        /// </summary>
        public GridHitInfo CalcHitInfo(Point pt)
        {
            var g = Grid;
            var hi = new GridHitInfo();
            if (g == null) return hi;
            var ht = g.HitTest(pt.X, pt.Y);
            if (ht.RowIndex >= 0 && (ht.Type == DataGridViewHitTestType.Cell || ht.Type == DataGridViewHitTestType.RowHeader))
            {
                hi.RowHandle = ht.RowIndex;
                hi.InRow = true;
            }
            if (ht.ColumnIndex >= 0 && ht.ColumnIndex < g.Columns.Count) hi.Column = g.Columns[ht.ColumnIndex].Tag as GridColumn;
            return hi;
        }

        /// <summary>True when the row has no detail rows through its table's relations.</summary>
        public bool IsMasterRowEmpty(int rowHandle) => DetailLines(rowHandle).Count == 0;

        /// <summary>
        /// No detail view opens here. The row grows by one template height for each child row, and
        /// PaintDetail writes each child row as a line of text in that space. DevExpress shows the
        /// detail rows in a nested view below the master row.
        /// </summary>
        public void SetMasterRowExpanded(int rowHandle, bool expand)
        {
            if (expand) expanded.Add(rowHandle); else expanded.Remove(rowHandle);
            var g = Grid;
            if (g == null || rowHandle < 0 || rowHandle >= g.Rows.Count) return;
            int lines = expand ? DetailLines(rowHandle).Count : 0;
            // Mono's rows share one cell style: the expanded row gets its own.
            g.Rows[rowHandle].DefaultCellStyle = new DataGridViewCellStyle(g.Rows[rowHandle].DefaultCellStyle) { Padding = new Padding(0, 0, 0, g.RowTemplate.Height * lines) };
            g.Rows[rowHandle].Height = g.RowTemplate.Height * (1 + lines);
        }

        List<string> DetailLines(int rowHandle)
        {
            var lines = new List<string>();
            var row = GetDataRow(rowHandle);
            if (row == null) return lines;
            // The detail rows are shown through the grid's other view (its level view) when it has one.
            var detail = GridControl?.ViewCollection.OfType<ColumnView>().FirstOrDefault(v => v != this && v.Columns.Count > 0);
            foreach (DataRelation rel in row.Table.ChildRelations)
                foreach (var child in row.GetChildRows(rel))
                {
                    var cols = detail?.GetVisibleColumns().Where(c => child.Table.Columns.Contains(c.FieldName)).ToList();
                    lines.Add(cols != null && cols.Count > 0
                        ? string.Join("  |  ", cols.Select(c => c.GetDisplayText(child[c.FieldName])))
                        : string.Join("  |  ", child.Table.Columns.Cast<DataColumn>()
                            .Where(dc => !rel.ChildColumns.Contains(dc)).Select(dc => Convert.ToString(child[dc]))));
                }
            return lines;
        }

        internal void PaintDetail(DataGridView g, DataGridViewRowPostPaintEventArgs e)
        {
            if (!expanded.Contains(e.RowIndex)) return;
            var lines = DetailLines(e.RowIndex);
            int h = g.RowTemplate.Height;
            for (int i = 0; i < lines.Count; i++)
            {
                var r = new Rectangle(e.RowBounds.X + g.RowHeadersWidth + 16, e.RowBounds.Y + h * (i + 1), e.RowBounds.Width, h);
                TextRenderer.DrawText(e.Graphics, lines[i], g.Font, r, SystemColors.GrayText, TextFormatFlags.VerticalCenter | TextFormatFlags.Left);
            }
        }

        internal virtual void PaintHeader(DataGridView g, DataGridViewCellPaintingEventArgs e) { }

        internal virtual void ApplyViewLayout(DataGridView g)
        {
            g.RowHeadersVisible = OptionsView.ShowIndicator;
            g.AutoSizeColumnsMode = OptionsView.ColumnAutoWidth ? DataGridViewAutoSizeColumnsMode.Fill : DataGridViewAutoSizeColumnsMode.None;
            if (Appearance.Empty.Options.UseBackColor && !Appearance.Empty.BackColor.IsEmpty) g.BackgroundColor = Appearance.Empty.BackColor;
            var focused = Appearance.FocusedRow;
            if (OptionsSelection.EnableAppearanceFocusedRow)
            {
                if (focused.Options.UseBackColor && !focused.BackColor.IsEmpty) g.DefaultCellStyle.SelectionBackColor = focused.BackColor;
                if (focused.Options.UseForeColor && !focused.ForeColor.IsEmpty) g.DefaultCellStyle.SelectionForeColor = focused.ForeColor;
            }
            var odd = OptionsView.EnableAppearanceOddRow ? Appearance.OddRow : null;
            var even = OptionsView.EnableAppearanceEvenRow ? Appearance.EvenRow : null;
            if (even != null && even.Options.UseBackColor && !even.BackColor.IsEmpty) g.RowsDefaultCellStyle.BackColor = even.BackColor;
            if (odd != null && odd.Options.UseBackColor && !odd.BackColor.IsEmpty) g.AlternatingRowsDefaultCellStyle.BackColor = odd.BackColor;
            // Every BorderStyles value other than NoBorder gives the same single-line border.
            // DevExpress draws its flat, 3D and skinned border styles differently.
            g.BorderStyle = BorderStyle == DevExpress.XtraEditors.Controls.BorderStyles.NoBorder ? System.Windows.Forms.BorderStyle.None : System.Windows.Forms.BorderStyle.FixedSingle;
            var gc = GridControl;
            if (gc != null)
            {
                gc.GroupPanel.Text = groupPanelText;
                gc.GroupPanel.Visible = OptionsView.ShowGroupPanel && groupPanelText.Length > 0;
            }
        }
    }
}

namespace DevExpress.XtraGrid.Views.Grid.ViewInfo
{
    using DevExpress.XtraGrid.Views.Grid;

    /// <summary>What the view paints with.</summary>
    public class GridViewInfo
    {
        internal GridViewInfo(GridView view) { PaintAppearance = new GridViewPaintAppearance(view); }
        public GridViewPaintAppearance PaintAppearance { get; }
    }

    public class GridViewPaintAppearance
    {
        readonly GridView view;
        internal GridViewPaintAppearance(GridView view) { this.view = view; }

        /// <summary>The view's appearance of the given name (FocusedRow, SelectedRow, EvenRow...).</summary>
        public AppearanceObject GetAppearance(string name)
        {
            // This returns the view's own Appearance property of that name, or a new empty
            // AppearanceObject for an unknown or null name, so any colour left unset stays empty.
            // In DevExpress the paint appearance already has default and skin colours merged in.
            var p = typeof(GridViewAppearances).GetProperty(name ?? "");
            return p?.GetValue(view.Appearance, null) as AppearanceObject ?? new AppearanceObject();
        }
    }

    public class GridHitInfo
    {
        public int RowHandle { get; internal set; } = int.MinValue;
        public bool InRow { get; internal set; }
        public GridColumn Column { get; internal set; }
    }
}

namespace DevExpress.XtraGrid.Views.BandedGrid
{
    using DevExpress.XtraGrid.Views.Base;

    public class BandedGridColumn : GridColumn
    {
        internal GridBand OwnerBand { get; set; }
    }

    public class GridBandColumnCollection : System.Collections.ObjectModel.Collection<BandedGridColumn>
    {
        readonly GridBand owner;
        internal GridBandColumnCollection(GridBand owner) { this.owner = owner; }
        protected override void InsertItem(int index, BandedGridColumn item)
        {
            base.InsertItem(index, item);
            if (item != null) item.OwnerBand = owner;
            owner.View?.OnLayoutChanged();
        }
    }

    public class GridBand : Component
    {
        string caption = "";
        public GridBand() { Columns = new GridBandColumnCollection(this); }
        public string Name { get; set; } = "";
        public string Caption { get => caption; set { caption = value ?? ""; View?.OnLayoutChanged(); } }
        public AppearanceObject AppearanceHeader { get; } = new AppearanceObject();
        public GridBandColumnCollection Columns { get; }
        internal BandedGridView View;
    }

    public class GridBandCollection : System.Collections.ObjectModel.Collection<GridBand>
    {
        readonly BandedGridView owner;
        internal GridBandCollection(BandedGridView owner) { this.owner = owner; }
        public void AddRange(GridBand[] bands) { if (bands != null) foreach (var b in bands) Add(b); }
        protected override void InsertItem(int index, GridBand item)
        {
            base.InsertItem(index, item);
            if (item != null) item.View = owner;
            owner.OnLayoutChanged();
        }
    }

    public class BandedGridOptionsCustomization
    {
        /// <summary>
        /// AllowChangeBandParent is only stored here. DevExpress lets the user drag a band under
        /// another parent band when it is set.
        /// </summary>
        public bool AllowChangeBandParent { get; set; }
    }

    /// <summary>A grid view whose columns sit under bands; band captions head their columns.</summary>
    public class BandedGridView : GridView
    {
        public BandedGridView() { Bands = new GridBandCollection(this); }
        public GridBandCollection Bands { get; }
        public BandedGridOptionsCustomization OptionsCustomization { get; } = new BandedGridOptionsCustomization();
        public int ColumnPanelRowHeight { get; set; }

        internal override List<GridColumn> GetVisibleColumns()
        {
            var list = new List<GridColumn>();
            foreach (var b in Bands)
                list.AddRange(b.Columns.Where(c => c.Visible && Columns.Contains(c)));
            var loose = Columns.Where(c => c.Visible && !(c is BandedGridColumn bc && bc.OwnerBand != null)).OrderBy(c => c.VisibleIndex);
            list.AddRange(loose);
            return list.Count > 0 ? list : base.GetVisibleColumns();
        }

        internal override void ApplyViewLayout(DataGridView g)
        {
            base.ApplyViewLayout(g);
            if (Bands.Count > 0)
            {
                g.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing;
                // Band captions are painted in the top half of the single header row, so the
                // header is made at least 44 pixels tall, or ColumnPanelRowHeight plus 22 when
                // that is larger. DevExpress draws bands in their own header area above the column
                // headers and uses ColumnPanelRowHeight for the column header row alone.
                g.ColumnHeadersHeight = Math.Max(44, ColumnPanelRowHeight + 22);
            }
        }

        /// <summary>Paints the band caption over the top half of each column header.</summary>
        internal override void PaintHeader(DataGridView g, DataGridViewCellPaintingEventArgs e)
        {
            if (e.RowIndex != -1 || e.ColumnIndex < 0 || Bands.Count == 0) return;
            var col = g.Columns[e.ColumnIndex].Tag as BandedGridColumn;
            var band = col?.OwnerBand;
            e.PaintBackground(e.CellBounds, false);
            var cb = e.CellBounds;
            int half = cb.Height / 2;
            var font = e.CellStyle.Font ?? g.Font;
            if (band != null)
            {
                int x = cb.X;
                for (int i = e.ColumnIndex - 1; i >= 0 && (g.Columns[i].Tag as BandedGridColumn)?.OwnerBand == band; i--)
                    if (g.Columns[i].Visible) x -= g.Columns[i].Width;
                int w = 0;
                for (int i = 0; i < g.Columns.Count; i++)
                    if ((g.Columns[i].Tag as BandedGridColumn)?.OwnerBand == band && g.Columns[i].Visible) w += g.Columns[i].Width;
                var bandRect = new Rectangle(x, cb.Y, w, half);
                var clip = e.Graphics.Clip;
                e.Graphics.SetClip(new Rectangle(cb.X, cb.Y, cb.Width, half));
                var bandFont = band.AppearanceHeader.Options.UseFont && band.AppearanceHeader.Font != null ? band.AppearanceHeader.Font : font;
                TextRenderer.DrawText(e.Graphics, band.Caption, bandFont, bandRect, e.CellStyle.ForeColor, TextFormatFlags.HorizontalCenter | TextFormatFlags.VerticalCenter | TextFormatFlags.EndEllipsis);
                e.Graphics.DrawLine(SystemPens.ControlDark, bandRect.Left, bandRect.Bottom - 1, bandRect.Right, bandRect.Bottom - 1);
                e.Graphics.Clip = clip;
            }
            var colRect = new Rectangle(cb.X + 2, cb.Y + half, cb.Width - 4, cb.Height - half);
            TextRenderer.DrawText(e.Graphics, Convert.ToString(e.FormattedValue), font, colRect, e.CellStyle.ForeColor,
                TextFormatFlags.HorizontalCenter | TextFormatFlags.VerticalCenter | TextFormatFlags.WordBreak | TextFormatFlags.EndEllipsis);
            e.Graphics.DrawLine(SystemPens.ControlDark, cb.Right - 1, cb.Y, cb.Right - 1, cb.Bottom);
            e.Handled = true;
        }
    }
}
