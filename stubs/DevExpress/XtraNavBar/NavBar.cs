// Stand-in for the DevExpress WinForms suite: DevExpress.XtraNavBar (groups of links that raise
// LinkClicked), written from the program's callers; drawn as headers with link labels below.
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;
using DevExpress.Utils;

namespace DevExpress.XtraNavBar
{
    /// <summary>An item kept by a NavBarControl (a group or an item).</summary>
    public class ComponentCollectionItem : Component
    {
        string name = "";
        public string Name { get => name; set { name = value ?? ""; OnChanged(); } }
        internal event EventHandler Changed;
        protected void OnChanged() => Changed?.Invoke(this, EventArgs.Empty);
        internal NavBarControl NavBar;
        /// <summary>The caption, or (no caption given) the name without its type prefix.</summary>
        protected string ShownText(string caption, string prefix)
        {
            if (!string.IsNullOrEmpty(caption)) return caption;
            return Name.StartsWith(prefix) && Name.Length > prefix.Length ? Name.Substring(prefix.Length) : Name;
        }
    }

    public class NavElement : ComponentCollectionItem
    {
        string caption = "", hint = "";
        bool visible = true;
        public string Caption { get => caption; set { caption = value ?? ""; OnChanged(); } }
        public string Hint { get => hint; set => hint = value; }
        public bool Visible { get => visible; set { visible = value; OnChanged(); } }
        public Image SmallImage { get; set; }
        public Image LargeImage { get; set; }
        public AppearanceObject Appearance { get; } = new AppearanceObject();
        public object Tag { get; set; }
    }

    public class NavBarItem : NavElement
    {
        bool enabled = true;
        public event NavBarLinkEventHandler LinkClicked;
        public event NavBarLinkEventHandler LinkPressed;
        public bool Enabled { get => enabled; set { enabled = value; OnChanged(); } }
        internal string Shown => ShownText(Caption, "NavBarItem");
        internal void RaiseLinkClicked(NavBarItemLink link)
        {
            if (!enabled) return;
            var e = new NavBarLinkEventArgs(link);
            LinkPressed?.Invoke(this, e);
            LinkClicked?.Invoke(this, e);
            NavBar?.RaiseLinkClicked(e);
        }
    }

    public class NavBarItemLink
    {
        public NavBarItemLink(NavBarItem item) { Item = item; }
        public NavBarItem Item { get; }
        public NavBarGroup Group { get; internal set; }
        public string Caption => Item.Caption;
        public bool Visible => Item.Visible;
        public NavBarControl NavBar => Item.NavBar;
    }

    public class NavBarLinkEventArgs : EventArgs
    {
        public NavBarLinkEventArgs(NavBarItemLink link) { Link = link; }
        public NavBarItemLink Link { get; }
    }
    public delegate void NavBarLinkEventHandler(object sender, NavBarLinkEventArgs e);

    public class NavLinkCollection : CollectionBase
    {
        internal NavBarGroup Group;
        internal event EventHandler Changed;
        public NavBarItemLink this[int index] => (NavBarItemLink)List[index];
        public NavBarItemLink Add(NavBarItem item) { var l = new NavBarItemLink(item) { Group = Group }; List.Add(l); Changed?.Invoke(this, EventArgs.Empty); return l; }
        public void AddRange(NavBarItemLink[] links) { foreach (var l in links) { l.Group = Group; List.Add(l); } Changed?.Invoke(this, EventArgs.Empty); }
    }

    public class NavBarGroup : NavElement
    {
        bool expanded;
        public NavBarGroup() { ItemLinks = new NavLinkCollection { Group = this }; ItemLinks.Changed += (s, e) => OnChanged(); }
        public NavBarGroup(string caption) : this() { Caption = caption; }
        public NavLinkCollection ItemLinks { get; }
        public bool Expanded { get => expanded; set { expanded = value; OnChanged(); } }
        internal string Shown => ShownText(Caption, "NavBarGroup");
    }

    public class NavGroupCollection : CollectionBase
    {
        internal NavBarControl Owner;
        public NavBarGroup this[int index] => (NavBarGroup)List[index];
        public NavBarGroup Add(NavBarGroup g) { List.Add(g); Owner?.Attach(g); return g; }
        public void AddRange(NavBarGroup[] groups) { foreach (var g in groups) { List.Add(g); Owner?.Attach(g); } }
    }

    public class NavItemCollection : CollectionBase
    {
        internal NavBarControl Owner;
        public NavBarItem this[int index] => (NavBarItem)List[index];
        public NavBarItem Add(NavBarItem i) { List.Add(i); Owner?.Attach(i); return i; }
        public void AddRange(NavBarItem[] items) { foreach (var i in items) { List.Add(i); Owner?.Attach(i); } }
    }

    public class OptionsNavPane
    {
        public int ExpandedWidth { get; set; }
    }

    /// <summary>A column of group headers (click to expand/collapse) with their item links.</summary>
    public class NavBarControl : Panel, ISupportInitialize
    {
        bool rebuildPending;
        int init;
        NavBarGroup activeGroup;
        public event NavBarLinkEventHandler LinkClicked;
        public event EventHandler ActiveGroupChanged;

        public NavBarControl()
        {
            Groups = new NavGroupCollection { Owner = this };
            Items = new NavItemCollection { Owner = this };
            AutoScroll = true;
            BackColor = SystemColors.Window;
        }

        public NavGroupCollection Groups { get; }
        public NavItemCollection Items { get; }
        public OptionsNavPane OptionsNavPane { get; } = new OptionsNavPane();
        public string ContentButtonHint { get; set; }
        public AppearanceObject Appearance { get; } = new AppearanceObject();
        public NavBarGroup ActiveGroup
        {
            get => activeGroup;
            set { activeGroup = value; if (value != null && !value.Expanded) value.Expanded = true; ActiveGroupChanged?.Invoke(this, EventArgs.Empty); }
        }

        internal void Attach(ComponentCollectionItem c) { c.NavBar = this; c.Changed -= ItemChanged; c.Changed += ItemChanged; Rebuild(); }
        internal void RaiseLinkClicked(NavBarLinkEventArgs e) => LinkClicked?.Invoke(this, e);
        void ItemChanged(object sender, EventArgs e) => Rebuild();

        void Rebuild()
        {
            if (init > 0 || rebuildPending) return;
            if (IsHandleCreated) { rebuildPending = true; BeginInvoke((Action)(() => { rebuildPending = false; BuildNow(); })); }
            else BuildNow();
        }

        protected override void OnHandleCreated(EventArgs e) { base.OnHandleCreated(e); BuildNow(); }

        void BuildNow()
        {
            SuspendLayout();
            Controls.Clear();
            var flow = new FlowLayoutPanel { FlowDirection = FlowDirection.TopDown, WrapContents = false, AutoSize = true, Dock = DockStyle.Top, Padding = Padding.Empty, Margin = Padding.Empty };
            int w = Math.Max(50, ClientSize.Width - SystemInformation.VerticalScrollBarWidth - 2);
            foreach (NavBarGroup g in Groups)
            {
                if (!g.Visible) continue;
                g.NavBar = this;
                var header = new Button { Text = g.Shown, Width = w, Height = 24, TextAlign = ContentAlignment.MiddleLeft, FlatStyle = FlatStyle.Flat, Margin = new Padding(0, 1, 0, 0), Font = new Font(Font, FontStyle.Bold), BackColor = SystemColors.ControlLight };
                header.Click += (s, e) => { g.Expanded = !g.Expanded; };
                flow.Controls.Add(header);
                if (!g.Expanded) continue;
                foreach (NavBarItemLink link in g.ItemLinks)
                {
                    if (!link.Item.Visible) continue;
                    link.Item.NavBar = this;
                    var l = new LinkLabel { Text = link.Item.Shown, AutoSize = false, Width = w - 12, Height = 20, Margin = new Padding(12, 0, 0, 0), TextAlign = ContentAlignment.MiddleLeft, Enabled = link.Item.Enabled, Image = link.Item.SmallImage, ImageAlign = ContentAlignment.MiddleLeft };
                    l.LinkClicked += (s, e) => link.Item.RaiseLinkClicked(link);
                    flow.Controls.Add(l);
                }
            }
            Controls.Add(flow);
            ResumeLayout();
        }

        protected override void OnResize(EventArgs eventargs) { base.OnResize(eventargs); Rebuild(); }

        public void BeginInit() { init++; }
        public void EndInit() { if (--init <= 0) { init = 0; Rebuild(); } }
    }
}
