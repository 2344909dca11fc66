// Stand-in for the DevExpress WinForms suite: GridLookUpEdit, a lookup whose drop-down is a grid
// (Properties.View shown in a GridControl over Properties.DataSource), written from the program's callers.
using System;
using System.Drawing;
using System.Windows.Forms;
using DevExpress.XtraEditors.Controls;
using DevExpress.XtraEditors.Repository;
using DevExpress.XtraGrid;
using DevExpress.XtraGrid.Views.Grid;

namespace DevExpress.XtraEditors.Repository
{
    public class RepositoryItemGridLookUpEdit : RepositoryItemLookUpEditBase
    {
        GridView view;
        public GridView View { get => view; set { view = value; OnPropertiesChanged(); } }
        public int PopupFormMinSize { get; set; }
        protected override BaseEdit CreateEditorCore() => new GridLookUpEdit();
    }
}

namespace DevExpress.XtraEditors
{
    /// <summary>Shows the DisplayMember of the row whose ValueMember equals EditValue; its button drops
    /// down the grid of Properties.View, and a click on a row chooses it. The view stays bound to the
    /// data, its focused row following EditValue.</summary>
    public class GridLookUpEdit : ButtonEdit
    {
        GridControl grid;
        ToolStripDropDown dropDown;
        public event EventHandler Popup;
        public event EventHandler Closed;

        public GridLookUpEdit()
        {
            if (TextBox != null) TextBox.Click += (s, e) => ShowPopup();
        }
        protected override RepositoryItem CreateRepositoryItem() => new RepositoryItemGridLookUpEdit();
        public new RepositoryItemGridLookUpEdit Properties => (RepositoryItemGridLookUpEdit)PropertiesCore;

        protected override void ApplyProperties()
        {
            var p = Properties;
            if (p.View != null)
            {
                if (grid == null)
                {
                    grid = new GridControl { Size = new Size(Math.Max(Width, 300), 250) };
                    grid.DoubleClick += (s, e) => ChooseFocused();
                }
                if (grid.MainView != p.View)
                {
                    grid.MainView = p.View;
                    p.View.RowClick += (s, e) => { if (dropDown != null) ChooseFocused(); };
                }
                if (!ReferenceEquals(grid.DataSource, p.DataSource)) grid.DataSource = p.DataSource;
            }
            base.ApplyProperties();
            if (TextBox != null) TextBox.ReadOnly = true;
        }

        internal void ChooseFocused()
        {
            var v = Properties.View;
            if (v == null) return;
            int h = v.FocusedRowHandle;
            if (h < 0) return;
            EditValue = v.GetRowCellValue(h, Properties.ValueMember);
            ClosePopup();
        }

        static bool Same(object a, object b)
        {
            if (a is DBNull) a = null; if (b is DBNull) b = null;
            return Equals(a, b) || (a != null && b != null && a.ToString() == b.ToString());
        }

        protected override void UpdateInnerCore()
        {
            var p = Properties;
            object display = null;
            foreach (var row in LookUpEditBase.RowsOf(p.DataSource))
                if (EditValue != null && Same(LookUpEditBase.ValueOf(row, p.ValueMember), EditValue)) { display = LookUpEditBase.ValueOf(row, p.DisplayMember); break; }
            TextBox.Text = display == null || display is DBNull ? (EditValue == null ? "" : p.NullText) : p.DisplayFormat.GetDisplayText(display);
            var v = p.View;
            if (v != null && EditValue != null)
                for (int h = 0; h < v.DataRowCount; h++)
                    if (Same(v.GetRowCellValue(h, p.ValueMember), EditValue)) { if (v.FocusedRowHandle != h) v.FocusedRowHandle = h; break; }
        }

        protected override void OnClickButton(ButtonPressedEventArgs e)
        {
            base.OnClickButton(e);
            ShowPopup();
        }

        public void ShowPopup()
        {
            if (grid == null || Properties.ReadOnly) return;
            if (!Properties.RaiseQueryPopUp(this)) return;
            ClosePopup();
            grid.Size = new Size(Math.Max(Width, 300), 250);
            var host = new ToolStripControlHost(grid) { AutoSize = false, Size = grid.Size, Margin = Padding.Empty, Padding = Padding.Empty };
            var dd = new ToolStripDropDown { Padding = Padding.Empty };
            dd.Items.Add(host);
            dd.Closed += (s, e) => { dd.Items.Clear(); if (dropDown == dd) dropDown = null; Closed?.Invoke(this, EventArgs.Empty); Properties.RaiseClosed(this); };
            dropDown = dd;
            Popup?.Invoke(this, EventArgs.Empty);
            Properties.RaisePopup(this);
            dd.Show(this, new Point(0, Height));
            UpdateInner();
        }

        public void ClosePopup()
        {
            if (dropDown != null) { var d = dropDown; dropDown = null; d.Close(); }
        }

        public object GetSelectedDataRow()
        {
            var v = Properties.View;
            // This stub gives the view's focused row through GetDataRow, or null when no row is
            // focused, unlike DevExpress, where the row returned is the data-source row that
            // matches EditValue.
            return v == null || v.FocusedRowHandle < 0 ? null : v.GetDataRow(v.FocusedRowHandle);
        }
    }
}
