// Stand-in for the DevExpress WinForms suite: DevExpress.XtraBars (bar manager, its dock areas and the
// popup container) and DevExpress.XtraBars.Docking, written from the program's callers.
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;
using DevExpress.XtraEditors;
using DevExpress.XtraEditors.Controls;

namespace DevExpress.XtraBars
{
    /// <summary>Owns the form's dock areas; the program puts no bars in them, only popups use it.</summary>
    public class BarManager : Component, ISupportInitialize
    {
        public BarManager() { }
        public BarManager(IContainer container) { container?.Add(this); }
        public Control Form { get; set; }
        public int MaxItemId { get; set; }
        public DevExpress.XtraBars.Docking.DockManager DockManager { get; set; }
        public BarDockControlCollection DockControls { get; } = new BarDockControlCollection();
        public void BeginInit() { }
        public void EndInit() { }
    }

    public class BarDockControlCollection : CollectionBase
    {
        public BarDockControl this[int index] => (BarDockControl)List[index];
        public int Add(BarDockControl c) => List.Add(c);
    }

    /// <summary>A dock area of a BarManager; empty, so it takes no room.</summary>
    public class BarDockControl : Control
    {
        public BarDockControl() { Size = Size.Empty; SetStyle(ControlStyles.Selectable, false); }
        public DevExpress.Utils.AppearanceObject Appearance { get; } = new DevExpress.Utils.AppearanceObject();
    }

    /// <summary>A panel that pops up below a button (DropDownButton.DropDownControl) and raises Popup.</summary>
    public class PopupControlContainer : PanelControl
    {
        ToolStripDropDown dropDown;
        Control savedParent;
        public event EventHandler Popup;
        public event EventHandler CloseUp;

        public PopupControlContainer() { Visible = false; }
        public PopupControlContainer(IContainer container) : this() { }
        public BarManager Manager { get; set; }
        public bool CloseOnOuterMouseClick { get; set; } = true;
        public bool ShowCloseButton { get; set; }
        /// <summary>
        /// CloseOnLostFocus reads and writes CloseOnOuterMouseClick in this stub, so setting one
        /// changes both. In DevExpress they are two separate settings.
        /// </summary>
        public bool CloseOnLostFocus { get => CloseOnOuterMouseClick; set => CloseOnOuterMouseClick = value; }
        /// <summary>
        /// ShowCloseButton and ShowSizeGrip are only stored, so the drop-down never shows a close
        /// button or a size grip. DevExpress adds them to the popup when they are set.
        /// </summary>
        public bool ShowSizeGrip { get; set; }
        public bool IsOpen => dropDown != null;
        internal DateTime ClosedAt = DateTime.MinValue;

        public void ShowPopup(Point screenLocation) => ShowPopup(Manager, screenLocation);

        public void ShowPopup(BarManager manager, Point screenLocation)
        {
            HidePopup();
            Popup?.Invoke(this, EventArgs.Empty);
            var size = Size;
            savedParent = Parent;
            if (savedParent != null) savedParent.Controls.Remove(this);
            Visible = true;
            var host = new ToolStripControlHost(this) { AutoSize = false, Size = size, Margin = Padding.Empty, Padding = Padding.Empty };
            var dd = new ToolStripDropDown { Padding = Padding.Empty, AutoClose = CloseOnOuterMouseClick };
            dd.Items.Add(host);
            dd.Closed += (s, e) =>
            {
                dd.Items.Clear();
                Visible = false;
                if (savedParent != null && !savedParent.IsDisposed) savedParent.Controls.Add(this);
                if (dropDown == dd) dropDown = null;
                if (e.CloseReason == ToolStripDropDownCloseReason.AppClicked) ClosedAt = DateTime.Now;
                CloseUp?.Invoke(this, EventArgs.Empty);
            };
            dropDown = dd;
            dd.Show(screenLocation);
        }

        public void HidePopup()
        {
            if (dropDown != null) { dropDown.Close(); dropDown = null; }
        }
    }
}

namespace DevExpress.XtraBars.Docking
{
    public enum DockingStyle { Float, Top, Bottom, Left, Right, Fill }
    public enum DockVisibility { Visible, Hidden, AutoHide }

    public class DockingOptions
    {
        public bool FloatOnDblClick { get; set; } = true;
        public bool ShowAutoHideButton { get; set; } = true;
        public bool ShowCloseButton { get; set; } = true;
        public bool ShowMaximizeButton { get; set; } = true;
    }

    public class AutoHideContainerCollection : CollectionBase
    {
        public AutoHideContainer this[int index] => (AutoHideContainer)List[index];
        public void AddRange(AutoHideContainer[] items) { foreach (var i in items) List.Add(i); }
    }

    /// <summary>Keeps the form's dock panels.</summary>
    public class DockManager : Component, ISupportInitialize
    {
        public DockManager() { }
        public DockManager(IContainer container) { container?.Add(this); }
        public Control Form { get; set; }
        public object MenuManager { get; set; }
        /// <summary>
        /// These options are stored but never read. A double click floats nothing, and no panel
        /// shows auto-hide, close or maximize buttons, unlike DevExpress dock panels, whose
        /// captions carry those buttons.
        /// </summary>
        public DockingOptions DockingOptions { get; } = new DockingOptions();
        public AutoHideContainerCollection AutoHideContainers { get; } = new AutoHideContainerCollection();
        public System.Collections.Specialized.StringCollection TopZIndexControls { get; } = new System.Collections.Specialized.StringCollection();
        public void BeginInit() { }
        public void EndInit() { }
    }

    /// <summary>The edge strip that holds auto-hidden panels: a tab per panel that slides it in and out.</summary>
    public class AutoHideContainer : Panel
    {
        public AutoHideContainer() { Dock = DockStyle.Left; Width = 22; }

        protected override void OnControlAdded(ControlEventArgs e)
        {
            base.OnControlAdded(e);
            if (e.Control is DockPanel p) p.Strip = this;
        }

        internal void Fit()
        {
            int w = 22;
            foreach (Control c in Controls) if (c is DockPanel p && p.Expanded) w = Math.Max(w, p.OriginalSize.Width + 22);
            Width = w;
        }
    }

    /// <summary>A dock panel; an auto-hide one collapses to a tab bearing its Text.</summary>
    public class DockPanel : Panel
    {
        readonly Button tab;
        DockingStyle dock = DockingStyle.Left;
        DockVisibility visibility = DockVisibility.Visible;
        internal AutoHideContainer Strip;
        internal bool Expanded = true;

        public DockPanel()
        {
            tab = new Button { Dock = DockStyle.Left, Width = 22, FlatStyle = FlatStyle.Flat, TabStop = false };
            tab.Click += (s, e) => { if (Expanded) HideSliding(); else ShowSliding(); };
            Controls.Add(tab);
            base.Dock = System.Windows.Forms.DockStyle.Fill;
        }

        /// <summary>
        /// Dock only stores the side here, and the panel keeps filling its parent. A DevExpress
        /// dock panel docks to that side of the form.
        /// </summary>
        public new DockingStyle Dock { get => dock; set => dock = value; }
        public bool FloatVertical { get; set; }
        public Guid ID { get; set; }
        public Size OriginalSize { get; set; } = new Size(200, 200);
        public DockingStyle SavedDock { get; set; }
        public int SavedIndex { get; set; }
        public ControlContainer ControlContainer { get { foreach (Control c in Controls) if (c is ControlContainer cc) return cc; return null; } }

        public DockVisibility Visibility
        {
            get => visibility;
            set { visibility = value; Visible = value != DockVisibility.Hidden; if (value == DockVisibility.AutoHide) HideSliding(); else { Expanded = true; Strip?.Fit(); } }
        }


        protected override void OnControlAdded(ControlEventArgs e)
        {
            base.OnControlAdded(e);
            if (e.Control is ControlContainer cc) { cc.Dock = System.Windows.Forms.DockStyle.Fill; cc.BringToFront(); }
        }

        public void ShowSliding()
        {
            Expanded = true;
            var cc = ControlContainer; if (cc != null) cc.Visible = true;
            tab.Text = "<";
            Strip?.Fit();
        }

        public void HideSliding()
        {
            Expanded = false;
            var cc = ControlContainer; if (cc != null) cc.Visible = false;
            tab.Text = ">";
            Strip?.Fit();
        }

        public void Show() { Visibility = DockVisibility.Visible; }
        public void Close() { Visibility = DockVisibility.Hidden; }
    }

    /// <summary>The client area of a DockPanel.</summary>
    public class ControlContainer : Panel { }
}
