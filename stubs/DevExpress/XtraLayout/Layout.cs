// Stand-in for the DevExpress WinForms suite: DevExpress.XtraLayout (a control that places its
// child controls by the items of its Root group), written from the program's callers. Items keep
// their designed rectangles; the layout scales them to the control's size.
using System;
using System.Collections;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;
using DevExpress.Utils;

namespace DevExpress.XtraLayout
{
    public enum LayoutVisibility { Always, Never, OnlyInCustomization, OnlyInRuntime }

    public class BaseLayoutItem : Component, ISupportInitialize
    {
        LayoutVisibility visibility;
        internal LayoutControl Owner;
        public string Name { get; set; }
        public string Text { get; set; } = "";
        public bool TextVisible { get; set; } = true;
        public Point Location { get; set; }
        public Size Size { get; set; }
        public Size TextSize { get; set; }
        public int TextToControlDistance { get; set; }
        public AppearanceObject AppearanceItemCaption { get; } = new AppearanceObject();
        public LayoutVisibility Visibility { get => visibility; set { visibility = value; Owner?.PerformLayout(); } }
        public void BeginInit() { }
        public void EndInit() { }
    }

    public class LayoutControlItem : BaseLayoutItem
    {
        public Control Control { get; set; }
    }

    public class OptionsItemText
    {
        public int TextToControlDistance { get; set; }
    }

    public class BaseLayoutItemCollection : CollectionBase
    {
        public BaseLayoutItem this[int index] => (BaseLayoutItem)List[index];
        public void AddRange(BaseLayoutItem[] items) { foreach (var i in items) List.Add(i); }
        public int Add(BaseLayoutItem item) => List.Add(item);
    }

    public class LayoutControlGroup : BaseLayoutItem
    {
        public BaseLayoutItemCollection Items { get; } = new BaseLayoutItemCollection();
        public bool GroupBordersVisible { get; set; } = true;
        public DefaultBoolean EnableIndentsWithoutBorders { get; set; }
        public OptionsItemText OptionsItemText { get; } = new OptionsItemText();
    }

    public class OptionsView
    {
        public bool UseSkinIndents { get; set; } = true;
    }

    public class LayoutControl : Control, ISupportInitialize
    {
        LayoutControlGroup root;
        public OptionsView OptionsView { get; } = new OptionsView();
        public LayoutControlGroup Root { get => root; set { root = value; PerformLayout(); } }
        public void BeginInit() { }
        public void EndInit() => PerformLayout();

        protected override void OnLayout(LayoutEventArgs levent)
        {
            base.OnLayout(levent);
            if (root == null) return;
            var rs = root.Size;
            if (rs.Width <= 0 || rs.Height <= 0) return;
            double sx = (double)ClientSize.Width / rs.Width, sy = (double)ClientSize.Height / rs.Height;
            Place(root, sx, sy);
        }

        void Place(LayoutControlGroup g, double sx, double sy)
        {
            foreach (BaseLayoutItem it in g.Items)
            {
                it.Owner = this;
                if (it is LayoutControlGroup sub) { Place(sub, sx, sy); continue; }
                if (it is LayoutControlItem li && li.Control != null)
                {
                    bool shown = it.Visibility == LayoutVisibility.Always || it.Visibility == LayoutVisibility.OnlyInRuntime;
                    li.Control.Visible = shown;
                    if (!shown) continue;
                    int x = (int)Math.Round(it.Location.X * sx), y = (int)Math.Round(it.Location.Y * sy);
                    int r = (int)Math.Round((it.Location.X + it.Size.Width) * sx), b = (int)Math.Round((it.Location.Y + it.Size.Height) * sy);
                    li.Control.Bounds = new Rectangle(x + 2, y + 2, Math.Max(0, r - x - 4), Math.Max(0, b - y - 4));
                }
            }
        }
    }
}
