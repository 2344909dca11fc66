// Stand-in for the DevExpress WinForms suite (not the real library), written from 001_ValleVik's
// callers: the grid control. It reaches its DataSource/DataMember through a BindingSource and shows
// it in a DataGridView laid out by its MainView (Views.cs): visible columns, focused row, editing,
// filter row and footer. ShowPrintPreview/Print print the rows the view shows.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;
using DevExpress.Utils;
using DevExpress.XtraEditors.Repository;
using DevExpress.XtraGrid.Views.Base;
using DevExpress.XtraPrinting;

namespace DevExpress.XtraGrid
{
    /// <summary>The navigator bar of a grid; its settings come from resources and show nothing.</summary>
    public class GridControlNavigator : Control
    {
        public DefaultBoolean AllowHtmlTextInToolTip { get; set; }
        public DevExpress.XtraEditors.NavigatorButtonsTextLocation TextLocation { get; set; }
        public string ToolTip { get; set; } = "";
        public ToolTipIconType ToolTipIconType { get; set; }
        public string ToolTipTitle { get; set; } = "";
    }

    public class ViewRepositoryCollection : System.Collections.ObjectModel.Collection<BaseView>
    {
        readonly GridControl owner;
        internal ViewRepositoryCollection(GridControl owner) { this.owner = owner; }
        public void AddRange(BaseView[] views) { if (views != null) foreach (var v in views) Add(v); }
        protected override void InsertItem(int index, BaseView item)
        {
            base.InsertItem(index, item);
            if (item != null && item.GridControl == null) item.GridControl = owner;
        }
    }

    public class GridControl : UserControl, ISupportInitialize
    {
        object dataSource;
        BaseView mainView;
        int initLevel;
        bool ownsSource;

        internal readonly DataGridView Grid;
        internal readonly Panel FilterPanel;
        internal readonly Label Footer;
        internal readonly Label GroupPanel;
        internal BindingSource Source;

        public GridControl()
        {
            Grid = new StandInDataGridView
            {
                Dock = DockStyle.Fill,
                AutoGenerateColumns = false,
                AllowUserToAddRows = false,
                AllowUserToDeleteRows = false,
                AllowUserToResizeRows = false,
                RowHeadersWidth = 24,
                SelectionMode = DataGridViewSelectionMode.FullRowSelect,
                MultiSelect = false,
                BackgroundColor = SystemColors.Window,
                BorderStyle = BorderStyle.None,
                EditMode = DataGridViewEditMode.EditOnKeystrokeOrF2,
                Name = "Grade"
            };
            FilterPanel = new Panel { Dock = DockStyle.Top, Height = 22, Visible = false, Name = "LinhaFiltro" };
            Footer = new Label { Dock = DockStyle.Bottom, Height = 20, Visible = false, TextAlign = ContentAlignment.MiddleLeft, BorderStyle = BorderStyle.FixedSingle, Name = "Rodape" };
            GroupPanel = new Label { Dock = DockStyle.Top, Height = 24, Visible = false, TextAlign = ContentAlignment.MiddleLeft, BackColor = SystemColors.ControlDark, ForeColor = SystemColors.ControlLightLight, Name = "PainelGrupo" };
            Controls.Add(Grid);
            Controls.Add(FilterPanel);
            Controls.Add(Footer);
            Controls.Add(GroupPanel);
            ViewCollection = new ViewRepositoryCollection(this);
            LookAndFeel = new DevExpress.LookAndFeel.UserLookAndFeel(this);
        }

        public void BeginInit() { initLevel++; }
        public void EndInit()
        {
            if (initLevel > 0) initLevel--;
            if (initLevel == 0) Rebind();
        }

        public object DataSource { get => dataSource; set { dataSource = value; Rebind(); } }

        public BaseView MainView
        {
            get => mainView;
            set
            {
                if (mainView == value) return;
                mainView?.Detach();
                mainView = value;
                if (value != null) value.GridControl = this;
                Rebind();
            }
        }

        public ViewRepositoryCollection ViewCollection { get; }
        public RepositoryItemCollection RepositoryItems { get; } = new RepositoryItemCollection();
        public GridControlNavigator EmbeddedNavigator { get; } = new GridControlNavigator();
        public DefaultBoolean AllowRestoreSelectionAndFocusedRow { get; set; } = DefaultBoolean.Default;
        public DevExpress.LookAndFeel.UserLookAndFeel LookAndFeel { get; }

        /// <summary>Binds now, even before the control is shown.</summary>
        public void ForceInitialize() => Rebind();

        /// <summary>Shows the data source's current rows again.</summary>
        public void RefreshDataSource()
        {
            if (Source == null) { Rebind(); return; }
            Source.ResetBindings(false);
            (mainView as ColumnView)?.OnDataRefreshed();
        }

        internal bool Initializing => initLevel > 0;

        /// <summary>Whether the caller is off the thread of the grid's window or, before it is made (a tab page
        /// not shown yet), of its nearest parent's, as .NET answers (Mono answers No until the grid's own window
        /// is made, and a worker thread then changed its rows itself).</summary>
        public new bool InvokeRequired { get { Control c = this; while (!c.IsHandleCreated && c.Parent != null) c = c.Parent; return c.InvokeRequired; } }

        void Rebind()
        {
            if (initLevel > 0) return;
            var old = Source;
            BindingSource next = null;
            if (dataSource is BindingSource bs) { next = bs; }
            else if (dataSource != null)
            {
                object src = dataSource;
                if (src is DataSet ds && ds.Tables.Count > 0) src = ds.Tables[0];
                string rowFilter = (src as DataView)?.RowFilter;
                next = new BindingSource(src, "");
                // A new BindingSource clears a DataView's own RowFilter: it stays as the source's filter.
                if (!string.IsNullOrEmpty(rowFilter)) next.Filter = rowFilter;
            }
            if (old != null && old != next)
            {
                (mainView as ColumnView)?.Unhook(old);
                if (ownsSource) { Grid.DataSource = null; old.Dispose(); }
            }
            ownsSource = next != null && next != dataSource;
            Source = next;
            (mainView as ColumnView)?.Attach();
        }

        StandInDocument CreateDocument()
        {
            var view = mainView as ColumnView;
            var doc = new StandInDocument { Title = Name, Landscape = true, PageSize = new SizeF(1169, 827) };
            if (view == null) return doc;
            var cols = view.GetVisibleColumns();
            var rows = new List<string[]>();
            for (int i = 0; i < view.DataRowCount; i++)
                rows.Add(cols.Select(c => c.GetDisplayText(view.GetRowCellValue(i, c))).ToArray());
            var heads = cols.Select(c => c.DisplayCaption).ToArray();
            float margin = 40, rowH = 18, width = doc.PageSize.Width - 2 * margin;
            float total = Math.Max(1, cols.Sum(c => Math.Max(20, c.Width)));
            var widths = cols.Select(c => Math.Max(20, c.Width) * width / total).ToArray();
            int perPage = Math.Max(1, (int)((doc.PageSize.Height - 2 * margin - rowH - 20) / rowH));
            int pagesCount = Math.Max(1, (rows.Count + perPage - 1) / perPage);
            var font = Font;
            for (int p = 0; p < pagesCount; p++)
            {
                int start = p * perPage;
                var part = rows.Skip(start).Take(perPage).ToList();
                doc.Pages.Add((g, n, c) =>
                {
                    using (var bold = new Font(font, FontStyle.Bold))
                    using (var sf = new StringFormat { Trimming = StringTrimming.EllipsisCharacter, FormatFlags = StringFormatFlags.NoWrap, LineAlignment = StringAlignment.Center })
                    {
                        float x = margin, y = margin;
                        for (int k = 0; k < heads.Length; k++)
                        {
                            var r = new RectangleF(x, y, widths[k], rowH);
                            g.FillRectangle(Brushes.Gainsboro, r);
                            g.DrawRectangle(Pens.Gray, r.X, r.Y, r.Width, r.Height);
                            g.DrawString(heads[k], bold, Brushes.Black, r, sf);
                            x += widths[k];
                        }
                        y += rowH;
                        foreach (var row in part)
                        {
                            x = margin;
                            for (int k = 0; k < row.Length; k++)
                            {
                                var r = new RectangleF(x, y, widths[k], rowH);
                                g.DrawRectangle(Pens.LightGray, r.X, r.Y, r.Width, r.Height);
                                g.DrawString(row[k], font, Brushes.Black, r, sf);
                                x += widths[k];
                            }
                            y += rowH;
                        }
                        g.DrawString(string.Format("Página {0} de {1}", n, c), font, Brushes.Black, margin, doc.PageSize.Height - margin);
                    }
                });
            }
            return doc;
        }

        public void ShowPrintPreview() => CreateDocument().ShowPreview(FindForm(), true);
        public void Print() => CreateDocument().Print();

        /// <summary>A DataGridView that lets the view see mouse events on it as the grid's own.</summary>
        sealed class StandInDataGridView : DataGridView
        {
            protected override void OnDataError(bool displayErrorDialogIfNoHandler, DataGridViewDataErrorEventArgs e)
            {
                e.ThrowException = false;
                base.OnDataError(false, e);
            }

            /// <summary>A click on a row's indicator focuses the row, as a click on its cells does;
            /// Ctrl+click adds the row to the selection or takes it out (Mono's grid moves the
            /// focus with a cleared selection first, then toggles the row off).</summary>
            protected override void OnMouseDown(MouseEventArgs e)
            {
                var ht = HitTest(e.X, e.Y);
                bool inRow = ht.RowIndex >= 0 && (ht.Type == DataGridViewHitTestType.Cell || ht.Type == DataGridViewHitTestType.RowHeader);
                bool ctrl = inRow && MultiSelect && (ModifierKeys & Keys.Control) != 0;
                var keep = ctrl ? SelectedRows.Cast<DataGridViewRow>().Where(r => r.Index != ht.RowIndex).ToList() : null;
                bool add = ctrl && !Rows[ht.RowIndex].Selected;
                var col = Columns.Cast<DataGridViewColumn>().FirstOrDefault(c => c.Visible);
                if (inRow && ht.Type == DataGridViewHitTestType.RowHeader && col != null && CurrentCell?.RowIndex != ht.RowIndex)
                    CurrentCell = Rows[ht.RowIndex].Cells[col.Index];
                base.OnMouseDown(e);
                if (!ctrl) return;
                foreach (var r in keep) r.Selected = true;
                Rows[ht.RowIndex].Selected = add;
            }

            /// <summary>A check box clicked puts its new value in the row at once (Mono's grid
            /// toggles it in the cell's edit and writes it only when the row is left).</summary>
            protected override void OnMouseClick(MouseEventArgs e)
            {
                base.OnMouseClick(e);
                if (CurrentCell is DataGridViewCheckBoxCell && IsCurrentCellInEditMode) EndEdit();
            }
        }
    }
}
