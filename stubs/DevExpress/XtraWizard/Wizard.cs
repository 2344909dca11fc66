// Stand-in for the DevExpress WinForms suite: DevExpress.XtraWizard (pages with Back/Next/Finish/
// Cancel buttons and navigation events), written from the program's callers.
using System;
using System.Collections;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;

namespace DevExpress.XtraWizard
{
    public enum Direction { Forward, Backward }
    public enum WizardStyle { Wizard97, WizardAero }

    public class BaseWizardPage : Panel
    {
        public BaseWizardPage() { Dock = DockStyle.Fill; Visible = false; }
        public bool AllowNext { get; set; } = true;
        public bool AllowBack { get; set; } = true;
        public bool AllowCancel { get; set; } = true;
        public bool AllowFinish { get; set; } = true;
        public override string Text { get => base.Text; set { base.Text = value; (Parent as WizardControl)?.UpdateHeader(); } }
    }

    public class WizardPage : BaseWizardPage
    {
        /// <summary>
        /// DescriptionText is only stored in this stub, while DevExpress shows it in the page
        /// header under the title.
        /// </summary>
        public string DescriptionText { get; set; } = "";
    }

    public class WelcomeWizardPage : BaseWizardPage
    {
        /// <summary>
        /// These texts are stored but never drawn in this stub, unlike DevExpress, which shows them
        /// on the welcome and completion pages.
        /// </summary>
        public string IntroductionText { get; set; } = "";
        public string ProceedText { get; set; } = "";
    }

    public class CompletionWizardPage : BaseWizardPage
    {
        public string FinishText { get; set; } = "";
        public string ProceedText { get; set; } = "";
    }

    public class WizardPageChangedEventArgs : EventArgs
    {
        public WizardPageChangedEventArgs(BaseWizardPage prevPage, BaseWizardPage page, Direction direction) { PrevPage = prevPage; Page = page; Direction = direction; }
        public BaseWizardPage PrevPage { get; }
        public BaseWizardPage Page { get; protected set; }
        public Direction Direction { get; }
    }
    public delegate void WizardPageChangedEventHandler(object sender, WizardPageChangedEventArgs e);

    public class WizardPageChangingEventArgs : WizardPageChangedEventArgs
    {
        public WizardPageChangingEventArgs(BaseWizardPage prevPage, BaseWizardPage page, Direction direction) : base(prevPage, page, direction) { }
        public new BaseWizardPage Page { get => base.Page; set => base.Page = value; }
        public bool Cancel { get; set; }
    }
    public delegate void WizardPageChangingEventHandler(object sender, WizardPageChangingEventArgs e);

    public class WizardPageCollection : CollectionBase
    {
        public BaseWizardPage this[int index] => (BaseWizardPage)List[index];
        public int Add(BaseWizardPage p) => List.Add(p);
        public void AddRange(BaseWizardPage[] pages) { foreach (var p in pages) List.Add(p); }
        public int IndexOf(BaseWizardPage p) => List.IndexOf(p);
    }

    /// <summary>Shows one page at a time; Back/Next follow Pages (handlers may redirect e.Page),
    /// Finish on the completion page raises FinishClick and closes the form unless cancelled.</summary>
    public class WizardControl : Control, ISupportInitialize
    {
        readonly Panel header = new Panel { Dock = DockStyle.Top, Height = 40 };
        readonly Label title = new Label { Dock = DockStyle.Fill, TextAlign = ContentAlignment.MiddleLeft, Padding = new Padding(8, 0, 0, 0) };
        readonly FlowLayoutPanel buttons = new FlowLayoutPanel { Dock = DockStyle.Bottom, Height = 36, FlowDirection = FlowDirection.RightToLeft, Padding = new Padding(4) };
        /// <summary>
        /// Button captions are fixed Portuguese texts in this stub, unlike DevExpress, whose
        /// WizardControl takes them from its localizer and lets them be changed through properties.
        /// </summary>
        readonly Button btnBack = new Button { Text = "< Voltar", Width = 80 };
        readonly Button btnNext = new Button { Text = "Avançar >", Width = 80 };
        readonly Button btnCancel = new Button { Text = "Cancelar", Width = 80 };
        BaseWizardPage selected;

        public event WizardPageChangingEventHandler SelectedPageChanging;
        public event WizardPageChangedEventHandler SelectedPageChanged;
        public event CancelEventHandler FinishClick;
        public event CancelEventHandler CancelClick;
        public event CancelEventHandler NextClick;
        public event CancelEventHandler PrevClick;

        public WizardControl()
        {
            Dock = DockStyle.Fill;
            title.Font = new Font(Font.FontFamily, 11f, FontStyle.Bold);
            header.Controls.Add(title);
            buttons.Controls.Add(btnCancel); buttons.Controls.Add(btnNext); buttons.Controls.Add(btnBack);
            btnBack.Click += (s, e) => { if (!Raise(PrevClick)) Go(Direction.Backward); };
            btnNext.Click += (s, e) => { if (IsLast) Finish(); else if (!Raise(NextClick)) Go(Direction.Forward); };
            btnCancel.Click += (s, e) => { if (!Raise(CancelClick)) CloseForm(DialogResult.Cancel); };
            Controls.Add(header);
            Controls.Add(buttons);
        }

        public WizardPageCollection Pages { get; } = new WizardPageCollection();
        /// <summary>
        /// WizardStyle is stored but has no effect on the layout in this stub, unlike DevExpress,
        /// which draws Wizard97 and Aero pages differently.
        /// </summary>
        public WizardStyle WizardStyle { get; set; }
        public string Text2 { get; set; }

        bool Raise(CancelEventHandler h) { var e = new CancelEventArgs(); h?.Invoke(this, e); return e.Cancel; }
        bool IsLast => selected is CompletionWizardPage || (selected != null && Pages.IndexOf(selected) == Pages.Count - 1);

        public BaseWizardPage SelectedPage
        {
            get => selected;
            set => Show(value, Direction.Forward, false);
        }

        public int SelectedPageIndex { get => selected == null ? -1 : Pages.IndexOf(selected); set { if (value >= 0 && value < Pages.Count) SelectedPage = Pages[value]; } }

        void Go(Direction dir)
        {
            if (selected == null) return;
            int i = Pages.IndexOf(selected) + (dir == Direction.Forward ? 1 : -1);
            if (i < 0 || i >= Pages.Count) return;
            Show(Pages[i], dir, true);
        }

        void Show(BaseWizardPage page, Direction dir, bool ask)
        {
            if (page == null) return;
            var prev = selected;
            if (ask)
            {
                var e = new WizardPageChangingEventArgs(prev, page, dir);
                SelectedPageChanging?.Invoke(this, e);
                if (e.Cancel || e.Page == null) return;
                page = e.Page;
            }
            if (page == prev) { UpdateButtons(); return; }
            if (!Controls.Contains(page)) Controls.Add(page);
            page.Dock = DockStyle.Fill;
            page.Visible = true;
            page.BringToFront();
            foreach (BaseWizardPage p in Pages) if (p != page) p.Visible = false;
            selected = page;
            UpdateHeader();
            UpdateButtons();
            SelectedPageChanged?.Invoke(this, new WizardPageChangedEventArgs(prev, page, dir));
        }

        internal void UpdateHeader() => title.Text = selected?.Text ?? "";

        void UpdateButtons()
        {
            int i = selected == null ? -1 : Pages.IndexOf(selected);
            btnBack.Enabled = i > 0 && selected.AllowBack && !(selected is WelcomeWizardPage);
            btnNext.Text = IsLast ? "Concluir" : "Avançar >";
            btnNext.Enabled = selected != null && (IsLast ? selected.AllowFinish : selected.AllowNext);
            btnCancel.Enabled = selected == null || selected.AllowCancel;
        }

        void Finish()
        {
            if (Raise(FinishClick)) return;
            CloseForm(DialogResult.OK);
        }

        void CloseForm(DialogResult r)
        {
            var f = FindForm();
            if (f == null || f.IsDisposed || !f.Visible) return;
            if (f.Modal) f.DialogResult = r; else f.Close();
        }

        protected override void OnControlAdded(ControlEventArgs e)
        {
            base.OnControlAdded(e);
            if (e.Control is BaseWizardPage p) { p.Dock = DockStyle.Fill; p.Visible = p == selected; }
        }

        protected override void OnCreateControl()
        {
            base.OnCreateControl();
            if (selected == null && Pages.Count > 0) Show(Pages[0], Direction.Forward, false);
        }

        public void BeginInit() { }
        public void EndInit() { }
    }
}
