// Stand-in for the DevExpress WinForms suite: DevExpress.XtraTab (tab control and pages) and
// DevExpress.XtraTabbedMdi (MDI children shown as tabs), written from the program's callers.
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;
using DevExpress.LookAndFeel;
using DevExpress.Utils;

namespace DevExpress.XtraTab
{
    public enum ClosePageButtonShowMode { Default, InActiveTabPageHeader, InAllTabPageHeaders, InAllTabPagesAndTabControlHeader, InActiveTabPageAndTabControlHeader, InTabControlHeader }
    public enum TabButtonShowMode { Default, Always, WhenNeeded, Never }
    public enum TabOrientation { Default, Horizontal, Vertical }
    [Flags] public enum TabButtons { None = 0, Prev = 1, Next = 2, Close = 4, Default = 8 }

    public class TabPageChangedEventArgs : EventArgs
    {
        public TabPageChangedEventArgs(XtraTabPage prevPage, XtraTabPage page) { PrevPage = prevPage; Page = page; }
        public XtraTabPage PrevPage { get; }
        public XtraTabPage Page { get; }
    }
    public delegate void TabPageChangedEventHandler(object sender, TabPageChangedEventArgs e);

    public class TabPageChangingEventArgs : TabPageChangedEventArgs
    {
        public TabPageChangingEventArgs(XtraTabPage prevPage, XtraTabPage page) : base(prevPage, page) { }
        public bool Cancel { get; set; }
    }
    public delegate void TabPageChangingEventHandler(object sender, TabPageChangingEventArgs e);

    /// <summary>A page of an XtraTabControl; PageVisible hides its tab.</summary>
    public class XtraTabPage : TabPage
    {
        bool pageVisible = true;
        internal XtraTabControl Owner;
        public XtraTabPage() { UseVisualStyleBackColor = true; }
        public AppearanceObject Appearance { get; } = new AppearanceObject();
        /// <summary>
        /// Hiding a page takes it out of the owner's TabPages in this stub, so Count and indexes
        /// there skip hidden pages. DevExpress keeps hidden pages in TabPages and only drops their
        /// headers.
        /// </summary>
        public bool PageVisible
        {
            get => pageVisible;
            set { if (pageVisible == value) return; pageVisible = value; Owner?.UpdatePageVisibility(this); }
        }
        public bool PageEnabled { get => Enabled; set => Enabled = value; }
        /// <summary>
        /// The image is only stored. Headers in this stub show no image, while DevExpress draws it
        /// on the tab.
        /// </summary>
        public Image Image { get; set; }
        public string Tooltip { get => ToolTipText; set => ToolTipText = value; }
        public XtraTabControl TabControl => Owner;
    }

    /// <summary>A tab control on TabControl.</summary>
    public class XtraTabControl : TabControl, ISupportInitialize
    {
        readonly List<XtraTabPage> allPages = new List<XtraTabPage>();
        XtraTabPage lastSelected;
        int hiding;

        public event TabPageChangedEventHandler SelectedPageChanged;
        public event TabPageChangingEventHandler SelectedPageChanging;

        public UserLookAndFeel LookAndFeel { get; } = new UserLookAndFeel(null);
        public AppearanceObject Appearance { get; } = new AppearanceObject();
        DefaultBoolean multiLine = DefaultBoolean.Default;
        public new DefaultBoolean MultiLine { get => multiLine; set { multiLine = value; base.Multiline = value == DefaultBoolean.True; } }
        /// <summary>
        /// These header settings are only stored. The stub's tabs look like a plain TabControl's,
        /// whereas DevExpress shows close and scroll buttons on the headers as these settings ask.
        /// </summary>
        public ClosePageButtonShowMode ClosePageButtonShowMode { get; set; }
        public TabButtons HeaderButtons { get; set; }
        public TabButtonShowMode HeaderButtonsShowMode { get; set; }
        public TabOrientation HeaderOrientation { get; set; }

        public new XtraTabPage SelectedTab { get => SelectedTabPage; set => SelectedTabPage = value; }
        public XtraTabPage SelectedTabPage
        {
            get => base.SelectedTab as XtraTabPage;
            set { if (value != null && TabPages.Contains(value)) base.SelectedTab = value; }
        }
        public int SelectedTabPageIndex
        {
            get => SelectedIndex;
            set { if (value >= 0 && value < TabPages.Count) SelectedIndex = value; }
        }

        protected override void OnControlAdded(ControlEventArgs e)
        {
            base.OnControlAdded(e);
            if (e.Control is XtraTabPage p)
            {
                p.Owner = this;
                if (!allPages.Contains(p)) allPages.Add(p);
                if (lastSelected == null) lastSelected = SelectedTabPage ?? (p.PageVisible ? p : null);
                if (!p.PageVisible && hiding == 0) BeginInvokeSafe(() => UpdatePageVisibility(p));
            }
        }

        protected override void OnControlRemoved(ControlEventArgs e)
        {
            base.OnControlRemoved(e);
            if (hiding == 0 && e.Control is XtraTabPage p) { allPages.Remove(p); p.Owner = null; }
        }

        void BeginInvokeSafe(Action a) { if (IsHandleCreated) BeginInvoke(a); else a(); }

        /// <summary>Takes a hidden page's tab out and puts it back in its place when shown.</summary>
        internal void UpdatePageVisibility(XtraTabPage page)
        {
            hiding++;
            try
            {
                if (!page.PageVisible) { if (TabPages.Contains(page)) TabPages.Remove(page); }
                else if (!TabPages.Contains(page))
                {
                    int idx = 0;
                    foreach (var p in allPages) { if (p == page) break; if (TabPages.Contains(p)) idx++; }
                    TabPages.Insert(Math.Min(idx, TabPages.Count), page);
                }
            }
            finally { hiding--; }
        }

        protected override void OnSelecting(TabControlCancelEventArgs e)
        {
            base.OnSelecting(e);
            if (hiding > 0 || e.Cancel) return;
            var a = new TabPageChangingEventArgs(lastSelected, e.TabPage as XtraTabPage);
            SelectedPageChanging?.Invoke(this, a);
            e.Cancel = a.Cancel;
        }

        protected override void OnSelectedIndexChanged(EventArgs e)
        {
            base.OnSelectedIndexChanged(e);
            var now = SelectedTabPage;
            if (now == lastSelected) return;
            var prev = lastSelected;
            lastSelected = now;
            SelectedPageChanged?.Invoke(this, new TabPageChangedEventArgs(prev, now));
        }

        public void BeginInit() { }
        public void EndInit() { foreach (var p in allPages.ToArray()) if (!p.PageVisible) UpdatePageVisibility(p); lastSelected = SelectedTabPage ?? lastSelected; }
    }
}

namespace DevExpress.XtraTabbedMdi
{
    using DevExpress.XtraTab;

    public enum CloseTabOnMiddleClick { Never, OnMouseDown, OnMouseUp }
    public enum FloatPageDragMode { Default, Preview, FullWindow }

    /// <summary>The tab of one MDI child.</summary>
    public class XtraMdiTabPage
    {
        internal XtraMdiTabPage(XtraTabbedMdiManager manager, Form child, TabPage tab) { Manager = manager; MdiChild = child; Tab = tab; }
        internal TabPage Tab { get; }
        public XtraTabbedMdiManager Manager { get; }
        public Form MdiChild { get; }
        public string Text { get => Tab.Text; set => Tab.Text = value; }
        public Image Image { get; set; }
        public string Tooltip { get => Tab.ToolTipText; set => Tab.ToolTipText = value; }
        public bool PageEnabled { get => Tab.Enabled; set => Tab.Enabled = value; }
        /// <summary>The tab strip this page's header sits on.</summary>
        public XtraTabControl TabControl => Manager.TabStrip;
    }

    public class XtraMdiTabPageCollection : IEnumerable
    {
        readonly List<XtraMdiTabPage> list = new List<XtraMdiTabPage>();
        public int Count => list.Count;
        public XtraMdiTabPage this[int index] => list[index];
        public XtraMdiTabPage this[Form child] => list.Find(p => p.MdiChild == child);
        internal void Add(XtraMdiTabPage p) => list.Add(p);
        internal void Remove(XtraMdiTabPage p) => list.Remove(p);
        public int IndexOf(XtraMdiTabPage p) => list.IndexOf(p);
        public IEnumerator GetEnumerator() => list.GetEnumerator();
    }

    public class MdiTabPageEventArgs : EventArgs
    {
        public MdiTabPageEventArgs(XtraMdiTabPage page) { Page = page; }
        public XtraMdiTabPage Page { get; }
    }
    public delegate void MdiTabPageEventHandler(object sender, MdiTabPageEventArgs e);

    /// <summary>Shows the MDI children of MdiParent maximized, each with a tab bearing its caption;
    /// clicking a tab activates its window, the close button or a middle click closes it.</summary>
    public class XtraTabbedMdiManager : Component, ISupportInitialize
    {
        Form mdiParent;
        MdiClient client;
        Panel strip;
        internal XtraTabControl TabStrip;
        Button closeButton;
        int syncing;

        public event EventHandler SelectedPageChanged;
        public event MdiTabPageEventHandler PageAdded;
        public event MdiTabPageEventHandler PageRemoved;

        public XtraTabbedMdiManager() { }
        public XtraTabbedMdiManager(IContainer container) { container?.Add(this); }

        public XtraMdiTabPageCollection Pages { get; } = new XtraMdiTabPageCollection();
        public ClosePageButtonShowMode ClosePageButtonShowMode { get; set; }
        public CloseTabOnMiddleClick CloseTabOnMiddleClick { get; set; } = CloseTabOnMiddleClick.OnMouseDown;
        /// <summary>
        /// The float settings here are only stored. Pages in this stub never float out as separate
        /// windows, unlike DevExpress, where a double click or a drag can float a page.
        /// </summary>
        public DefaultBoolean FloatOnDoubleClick { get; set; }
        public DefaultBoolean FloatOnDrag { get; set; }
        public FloatPageDragMode FloatPageDragMode { get; set; }
        public TabButtons HeaderButtons { get; set; }
        public TabButtonShowMode HeaderButtonsShowMode { get; set; }
        public TabOrientation HeaderOrientation { get; set; }
        public DefaultBoolean ShowFloatingDropHint { get; set; }
        public DefaultBoolean ShowHeaderFocus { get; set; }
        public DefaultBoolean ShowToolTips { get; set; }
        public DefaultBoolean UseDocumentSelector { get; set; }
        public UserLookAndFeel LookAndFeel { get; } = new UserLookAndFeel(null);

        public Form MdiParent
        {
            get => mdiParent;
            set
            {
                if (mdiParent == value) return;
                mdiParent = value;
                if (value == null) return;
                value.ControlAdded += (s, e) => { if (e.Control is MdiClient mc) Attach(mc); };
                value.MdiChildActivate += (s, e) => SyncSelection();
                foreach (Control c in value.Controls) if (c is MdiClient mc) Attach(mc);
            }
        }

        void Attach(MdiClient mc)
        {
            if (client == mc) return;
            client = mc;
            if (strip == null)
            {
                strip = new Panel { Dock = DockStyle.Top, Height = 24 };
                TabStrip = new XtraTabControl { Dock = DockStyle.Fill };
                TabStrip.SelectedPageChanged += (s, e) => ActivateFromTab();
                // Both OnMouseDown and OnMouseUp close the child on mouse up in this stub, and
                // only Never turns middle-click closing off. DevExpress closes on the button press
                // or release that the setting names.
                TabStrip.MouseUp += (s, e) =>
                {
                    if (e.Button != MouseButtons.Middle || CloseTabOnMiddleClick == CloseTabOnMiddleClick.Never) return;
                    for (int i = 0; i < TabStrip.TabCount; i++) if (TabStrip.GetTabRect(i).Contains(e.Location)) { PageOf(TabStrip.TabPages[i])?.MdiChild.Close(); break; }
                };
                closeButton = new Button { Dock = DockStyle.Right, Width = 24, Text = "X", FlatStyle = FlatStyle.Flat, TabStop = false };
                closeButton.Click += (s, e) => SelectedPage?.MdiChild.Close();
                strip.Controls.Add(TabStrip);
                strip.Controls.Add(closeButton);
                strip.Visible = false;
                mdiParent.Controls.Add(strip);
            }
            // the strip sits just above the MDI client area
            int ci = mdiParent.Controls.GetChildIndex(mc);
            mdiParent.Controls.SetChildIndex(strip, ci);
            mc.ControlAdded += (s, e) => { if (e.Control is Form f) AddChild(f); };
            mc.ControlRemoved += (s, e) => { if (e.Control is Form f) RemoveChild(f); };
            foreach (Control c in mc.Controls) if (c is Form f) AddChild(f);
        }

        XtraMdiTabPage PageOf(TabPage tab) { foreach (XtraMdiTabPage p in Pages) if (p.Tab == tab) return p; return null; }

        void AddChild(Form f)
        {
            if (Pages[f] != null) return;
            var tab = new XtraTabPage { Text = f.Text };
            var page = new XtraMdiTabPage(this, f, tab);
            Pages.Add(page);
            syncing++;
            try { TabStrip.TabPages.Add(tab); TabStrip.SelectedTabPage = tab; } finally { syncing--; }
            strip.Visible = true;
            f.TextChanged += ChildTextChanged;
            f.FormBorderStyle = FormBorderStyle.None;
            f.ControlBox = false;
            f.WindowState = FormWindowState.Maximized;
            PageAdded?.Invoke(this, new MdiTabPageEventArgs(page));
        }

        void ChildTextChanged(object sender, EventArgs e) { var p = Pages[(Form)sender]; if (p != null) p.Text = ((Form)sender).Text; }

        void RemoveChild(Form f)
        {
            var p = Pages[f];
            if (p == null) return;
            f.TextChanged -= ChildTextChanged;
            Pages.Remove(p);
            syncing++;
            try { TabStrip.TabPages.Remove(p.Tab); } finally { syncing--; }
            strip.Visible = Pages.Count > 0;
            PageRemoved?.Invoke(this, new MdiTabPageEventArgs(p));
            SyncSelection();
        }

        void ActivateFromTab()
        {
            if (syncing > 0) return;
            var p = PageOf(TabStrip.SelectedTab);
            if (p != null) { p.MdiChild.Activate(); p.MdiChild.BringToFront(); }
            SelectedPageChanged?.Invoke(this, EventArgs.Empty);
        }

        void SyncSelection()
        {
            if (mdiParent == null || TabStrip == null) return;
            var child = mdiParent.ActiveMdiChild;
            var p = child == null ? null : Pages[child];
            if (p == null || TabStrip.SelectedTab == p.Tab) return;
            syncing++;
            try { TabStrip.SelectedTabPage = (XtraTabPage)p.Tab; } finally { syncing--; }
            SelectedPageChanged?.Invoke(this, EventArgs.Empty);
        }

        public XtraMdiTabPage SelectedPage
        {
            get => TabStrip == null ? null : PageOf(TabStrip.SelectedTab);
            set
            {
                if (value == null || TabStrip == null) return;
                TabStrip.SelectedTabPage = (XtraTabPage)value.Tab;
                value.MdiChild.Activate();
                value.MdiChild.BringToFront();
            }
        }

        public void LayoutChanged() => strip?.PerformLayout();
        public void BeginInit() { }
        public void EndInit() { }
    }
}
