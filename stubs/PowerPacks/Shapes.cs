// Stand-in for the Visual Basic PowerPacks shapes (not the real library): a ShapeContainer control
// that draws the RectangleShape and LineShape objects added to it, with only the members that
// 001_ValleVik uses (frmTelemetriaClassificacao, FrmTimeLine.2.vb), written from those callers.
using System.Collections.ObjectModel;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;

namespace Microsoft.VisualBasic.PowerPacks
{
    /// <summary>A shape drawn by the ShapeContainer it belongs to.</summary>
    public abstract class Shape : Component
    {
        private Color borderColor = SystemColors.WindowText;
        private int borderWidth = 1;
        private bool visible = true;

        public string Name { get; set; }
        /// <summary>
        /// Only ShapeCollection sets Parent in this stub, when a shape is inserted or removed. In
        /// PowerPacks the setter is public, and assigning a container to it adds the shape to that
        /// container's Shapes.
        /// </summary>
        public ShapeContainer Parent { get; internal set; }

        public Color BorderColor { get { return borderColor; } set { borderColor = value; Invalidate(); } }
        public int BorderWidth { get { return borderWidth; } set { borderWidth = value; Invalidate(); } }
        public bool Visible { get { return visible; } set { visible = value; Invalidate(); } }

        public void Invalidate()
        {
            if (Parent != null) Parent.Invalidate();
        }

        internal abstract void Draw(Graphics g);
    }

    /// <summary>A rectangle outline, filled when FillColor is not transparent.</summary>
    public class RectangleShape : Shape
    {
        private Rectangle bounds = new Rectangle(0, 0, 75, 23);
        private Color fillColor = Color.Transparent;

        public Point Location { get { return bounds.Location; } set { bounds.Location = value; Invalidate(); } }
        public Size Size { get { return bounds.Size; } set { bounds.Size = value; Invalidate(); } }
        public int Left { get { return bounds.X; } set { bounds.X = value; Invalidate(); } }
        public int Top { get { return bounds.Y; } set { bounds.Y = value; Invalidate(); } }
        public int Width { get { return bounds.Width; } set { bounds.Width = value; Invalidate(); } }
        public int Height { get { return bounds.Height; } set { bounds.Height = value; Invalidate(); } }
        public Color FillColor { get { return fillColor; } set { fillColor = value; Invalidate(); } }

        internal override void Draw(Graphics g)
        {
            // Here the rectangle is filled whenever FillColor's alpha is above zero. In
            // PowerPacks, RectangleShape shows FillColor only when FillStyle is not Transparent,
            // which is its default. This stub has no FillStyle, BackColor or BackStyle.
            if (fillColor.A > 0)
                using (var b = new SolidBrush(fillColor)) g.FillRectangle(b, bounds);
            if (BorderWidth > 0)
                using (var p = new Pen(BorderColor, BorderWidth)) g.DrawRectangle(p, bounds);
        }
    }

    /// <summary>A line from (X1, Y1) to (X2, Y2).</summary>
    public class LineShape : Shape
    {
        private int x1, y1, x2 = 100, y2;

        public int X1 { get { return x1; } set { x1 = value; Invalidate(); } }
        public int Y1 { get { return y1; } set { y1 = value; Invalidate(); } }
        public int X2 { get { return x2; } set { x2 = value; Invalidate(); } }
        public int Y2 { get { return y2; } set { y2 = value; Invalidate(); } }

        internal override void Draw(Graphics g)
        {
            if (BorderWidth > 0)
                using (var p = new Pen(BorderColor, BorderWidth)) g.DrawLine(p, x1, y1, x2, y2);
        }
    }

    /// <summary>The shapes of a ShapeContainer; adding one makes the container its parent.</summary>
    public class ShapeCollection : Collection<Shape>
    {
        private readonly ShapeContainer owner;

        internal ShapeCollection(ShapeContainer owner) { this.owner = owner; }

        public void AddRange(Shape[] shapes)
        {
            foreach (var s in shapes) Add(s);
        }

        protected override void InsertItem(int index, Shape item)
        {
            item.Parent = owner;
            base.InsertItem(index, item);
            owner.Invalidate();
        }

        protected override void RemoveItem(int index)
        {
            this[index].Parent = null;
            base.RemoveItem(index);
            owner.Invalidate();
        }
    }

    /// <summary>A transparent control that draws its shapes.</summary>
    public class ShapeContainer : UserControl
    {
        public ShapeContainer()
        {
            SetStyle(ControlStyles.SupportsTransparentBackColor | ControlStyles.ResizeRedraw, true);
            BackColor = Color.Transparent;
            Shapes = new ShapeCollection(this);
        }

        public ShapeCollection Shapes { get; private set; }

        protected override void OnPaint(PaintEventArgs e)
        {
            base.OnPaint(e);
            foreach (var s in Shapes)
                if (s.Visible) s.Draw(e.Graphics);
        }
    }
}
