// Stand-in for the DevExpress WinForms suite: forms, labels, buttons and panels of
// DevExpress.XtraEditors, written from the program's callers, each on its WinForms twin.
using System;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;
using DevExpress.LookAndFeel;
using DevExpress.Utils;
using DevExpress.XtraEditors.Controls;

namespace DevExpress.XtraEditors
{
    public enum ImageLocation { Default, TopCenter, TopLeft, TopRight, MiddleCenter, MiddleLeft, MiddleRight, BottomCenter, BottomLeft, BottomRight }
    public enum LabelLineOrientation { Default, Horizontal, Vertical }
    public enum LabelAutoSizeMode { Default, None, Horizontal, Vertical }
    public enum SplitFixedPanel { None, Panel1, Panel2 }
    public enum SplitPanelVisibility { Both, Panel1, Panel2 }
    public enum NavigatorButtonsTextLocation { None, Begin, Center, End }

    /// <summary>A form of the suite: a plain Form with a look-and-feel that changes nothing.</summary>
    public class XtraForm : Form
    {
        public UserLookAndFeel LookAndFeel { get; } = new UserLookAndFeel(null);
        public AppearanceObject Appearance { get; } = new AppearanceObject();
        public XtraForm()
        {
            Appearance.Changed += (s, e) => Appearance.ApplyTo(this);
        }
    }

    /// <summary>A control with an Appearance, a look-and-feel and a border style.</summary>
    public class BaseStyleControl : Control, ISupportInitialize
    {
        public BaseStyleControl()
        {
            Appearance = CreateAppearance();
            Appearance.Changed += (s, e) => ApplyAppearance();
        }
        protected virtual AppearanceObject CreateAppearance() => new AppearanceObject();
        public AppearanceObject Appearance { get; }
        public UserLookAndFeel LookAndFeel { get; } = new UserLookAndFeel(null);
        BorderStyles borderStyle;
        /// <summary>
        /// BorderStyle only triggers a repaint here; no border is drawn for any value. DevExpress
        /// draws the chosen border.
        /// </summary>
        public BorderStyles BorderStyle { get => borderStyle; set { borderStyle = value; Invalidate(); } }
        public string ToolTip { get; set; }
        protected virtual void ApplyAppearance() => Appearance.ApplyTo(this);
        public void BeginInit() { }
        public void EndInit() { }
    }

    public class LabelControlAppearanceObject : AppearanceObject
    {
        Image pressed, hover, disabled;
        public Image PressedImage { get => pressed; set { pressed = value; OnChanged(); } }
        public Image HoverImage { get => hover; set { hover = value; OnChanged(); } }
        public Image DisabledImage { get => disabled; set { disabled = value; OnChanged(); } }
    }

    /// <summary>A label on Label; LineVisible/LineOrientation draw a separator line.</summary>
    public class LabelControl : Label
    {
        public LabelControl()
        {
            // Mono sizes an auto-sized label to its text's bare height unless it renders text the
            // compatible way, too low (less its border) for libgdiplus to draw the text at all.
            UseCompatibleTextRendering = true;
            AutoSize = true;
            Appearance.Changed += (s, e) => ApplyAppearance();
        }
        public LabelControlAppearanceObject Appearance { get; } = new LabelControlAppearanceObject();
        public UserLookAndFeel LookAndFeel { get; } = new UserLookAndFeel(null);
        LabelAutoSizeMode autoSizeMode = LabelAutoSizeMode.Default;
        /// <summary>
        /// Vertical turns auto-size off and restores the size asked for. DevExpress instead keeps
        /// the width and grows the height to fit the wrapped text.
        /// </summary>
        public new LabelAutoSizeMode AutoSizeMode { get => autoSizeMode; set { autoSizeMode = value; var s = asked; AutoSize = value == LabelAutoSizeMode.Default || value == LabelAutoSizeMode.Horizontal; if (!AutoSize) Size = s; } }
        // Mono's auto-sized label takes its text's size in place of one set while it has a parent
        // (the designer sets Size before AutoSizeMode); the size asked is kept for when it stops.
        Size asked;
        protected override void SetBoundsCore(int x, int y, int width, int height, BoundsSpecified specified)
        {
            if ((specified & BoundsSpecified.Size) != 0) asked = new Size(width, height);
            base.SetBoundsCore(x, y, width, height, specified);
        }
        public LabelLineOrientation LineOrientation { get; set; }
        public bool LineVisible { get; set; }
        BorderStyles borderStyle;
        public new BorderStyles BorderStyle { get => borderStyle; set { borderStyle = value; base.BorderStyle = value == BorderStyles.Simple || value == BorderStyles.Flat ? System.Windows.Forms.BorderStyle.FixedSingle : value == BorderStyles.Style3D ? System.Windows.Forms.BorderStyle.Fixed3D : System.Windows.Forms.BorderStyle.None; } }
        /// <summary>
        /// AllowHtmlString is only stored, so tags in Text are shown as typed. DevExpress renders
        /// them as formatting.
        /// </summary>
        public bool AllowHtmlString { get; set; }
        /// <summary>
        /// ImageAlignToText is never read, and the image is placed by Label.ImageAlign alone.
        /// DevExpress places the image beside the text on the chosen side.
        /// </summary>
        public ImageLocation ImageAlignToText { get; set; }

        void ApplyAppearance()
        {
            Appearance.ApplyTo(this);
            if (Appearance.Image != null) { Image = Appearance.Image; }
            if (Appearance.Options.UseTextOptions || Appearance.TextOptions.HAlignment != HorzAlignment.Default || Appearance.TextOptions.VAlignment != VertAlignment.Default)
                TextAlign = Appearance.TextOptions.ToContentAlignment();
            if (Appearance.TextOptions.WordWrap == WordWrap.Wrap && autoSizeMode == LabelAutoSizeMode.Default) AutoSize = false;
        }

        protected override void OnPaint(PaintEventArgs e)
        {
            base.OnPaint(e);
            if (LineVisible || LineOrientation == LabelLineOrientation.Vertical && string.IsNullOrEmpty(Text))
            {
                using (var pen = new Pen(SystemColors.ControlDark))
                {
                    if (LineOrientation == LabelLineOrientation.Vertical) e.Graphics.DrawLine(pen, Width / 2, 0, Width / 2, Height);
                    else
                    {
                        int x = string.IsNullOrEmpty(Text) ? 0 : TextRenderer.MeasureText(Text, Font).Width + 4;
                        if (x < Width) e.Graphics.DrawLine(pen, x, Height / 2, Width, Height / 2);
                    }
                }
            }
        }
    }

    /// <summary>A push button on Button.</summary>
    public class SimpleButton : Button
    {
        public SimpleButton()
        {
            Appearance.Changed += (s, e) => Appearance.ApplyTo(this);
        }
        public new AppearanceObject Appearance { get; } = new AppearanceObject();
        public UserLookAndFeel LookAndFeel { get; } = new UserLookAndFeel(null);
        ImageLocation imageLocation;
        public ImageLocation ImageLocation
        {
            get => imageLocation;
            set
            {
                imageLocation = value;
                switch (value)
                {
                    case ImageLocation.MiddleCenter: ImageAlign = ContentAlignment.MiddleCenter; TextImageRelation = TextImageRelation.Overlay; break;
                    case ImageLocation.TopLeft: ImageAlign = ContentAlignment.TopLeft; break;
                    case ImageLocation.TopRight: ImageAlign = ContentAlignment.TopRight; break;
                    case ImageLocation.TopCenter: ImageAlign = ContentAlignment.TopCenter; TextImageRelation = TextImageRelation.ImageAboveText; break;
                    case ImageLocation.MiddleRight: ImageAlign = ContentAlignment.MiddleRight; TextImageRelation = TextImageRelation.TextBeforeImage; break;
                    default: ImageAlign = ContentAlignment.MiddleLeft; TextImageRelation = TextImageRelation.ImageBeforeText; break;
                }
            }
        }
        /// <summary>
        /// ButtonStyle is stored but never read, so the button keeps the plain WinForms look. In
        /// DevExpress it changes how the button's border is painted.
        /// </summary>
        public BorderStyles ButtonStyle { get; set; }
        public bool AllowFocus { get => GetStyle(ControlStyles.Selectable); set => SetStyle(ControlStyles.Selectable, value); }
        public string ToolTip { get; set; }
        /// <summary>
        /// AllowHtmlDraw is only stored, so tags in Text show as typed. DevExpress renders them as
        /// formatting.
        /// </summary>
        public bool AllowHtmlDraw { get; set; }
    }

    /// <summary>A button with a drop-down part that shows DropDownControl.</summary>
    public class DropDownButton : SimpleButton
    {
        public DropDownButton() { TextImageRelation = TextImageRelation.TextBeforeImage; }
        /// <summary>
        /// Only a PopupControlContainer opens from here, and any other object, such as a popup
        /// menu, is ignored. DevExpress also shows menus assigned to DropDownControl.
        /// </summary>
        public object DropDownControl { get; set; }
        public object MenuManager { get; set; }
        public bool ActAsDropDown { get; set; }
        public bool IsOpened => (DropDownControl as DevExpress.XtraBars.PopupControlContainer)?.IsOpen == true;

        protected override void OnPaint(PaintEventArgs pe)
        {
            base.OnPaint(pe);
            int x = Width - 14, y = Height / 2 - 2;
            pe.Graphics.FillPolygon(SystemBrushes.ControlText, new[] { new Point(x, y), new Point(x + 7, y), new Point(x + 3, y + 4) });
        }

        bool arrowClicked;

        protected override void OnMouseUp(MouseEventArgs mevent)
        {
            arrowClicked = mevent.Button == MouseButtons.Left && mevent.X >= Width - 18 && !ActAsDropDown;
            base.OnMouseUp(mevent);
            if (arrowClicked) { arrowClicked = false; ShowDropDown(); }
        }

        /// <summary>A click on the arrow part opens the drop-down and raises no Click (Mono raises
        /// the click inside base.OnMouseUp).</summary>
        protected override void OnClick(EventArgs e)
        {
            if (arrowClicked) return;
            base.OnClick(e);
            if (ActAsDropDown) ShowDropDown();
        }

        public void ShowDropDown()
        {
            var p = PointToScreen(new Point(0, Height));
            // the click that closed the drop-down (outside it, on this button) does not reopen it
            if (DropDownControl is DevExpress.XtraBars.PopupControlContainer pc && (DateTime.Now - pc.ClosedAt).TotalMilliseconds > 300) pc.ShowPopup(p);
        }

        public void HideDropDown()
        {
            if (DropDownControl is DevExpress.XtraBars.PopupControlContainer pc) pc.HidePopup();
        }
    }

    /// <summary>A panel with a border style; the base of the panels of the suite.</summary>
    public class PanelControl : Panel, ISupportInitialize
    {
        public PanelControl()
        {
            Appearance.Changed += (s, e) => Appearance.ApplyTo(this);
        }
        public AppearanceObject Appearance { get; } = new AppearanceObject();
        public UserLookAndFeel LookAndFeel { get; } = new UserLookAndFeel(null);
        BorderStyles borderStyle = BorderStyles.Default;
        public new BorderStyles BorderStyle
        {
            get => borderStyle;
            set { borderStyle = value; base.BorderStyle = value == BorderStyles.NoBorder ? System.Windows.Forms.BorderStyle.None : value == BorderStyles.Style3D ? System.Windows.Forms.BorderStyle.Fixed3D : System.Windows.Forms.BorderStyle.FixedSingle; }
        }
        public void BeginInit() { }
        public void EndInit() { }
    }

    /// <summary>A panel with a caption bar (ShowCaption) that shows Text.</summary>
    public class GroupControl : PanelControl
    {
        const int CaptionHeight = 20;
        bool showCaption = true;
        public GroupControl()
        {
            AppearanceCaption.Changed += (s, e) => { PerformLayout(); Invalidate(); };
            SetStyle(ControlStyles.ResizeRedraw, true);
            ((Panel)this).BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
        }
        public AppearanceObject AppearanceCaption { get; } = new AppearanceObject();
        public bool ShowCaption { get => showCaption; set { showCaption = value; PerformLayout(); Invalidate(); } }
        /// <summary>
        /// CaptionLocation is never read, so the caption is always a bar across the top. DevExpress
        /// can place the caption on any side of the group.
        /// </summary>
        public HorzAlignment CaptionLocation { get; set; }

        public override Rectangle DisplayRectangle
        {
            get
            {
                var r = base.DisplayRectangle;
                if (showCaption) { r.Y += CaptionHeight; r.Height = Math.Max(0, r.Height - CaptionHeight); }
                return r;
            }
        }

        protected override void OnTextChanged(EventArgs e) { base.OnTextChanged(e); Invalidate(); }

        protected override void OnPaint(PaintEventArgs e)
        {
            base.OnPaint(e);
            if (!showCaption) return;
            var r = new Rectangle(0, 0, ClientSize.Width, CaptionHeight);
            var back = AppearanceCaption.BackColor.IsEmpty ? SystemColors.ControlLight : AppearanceCaption.BackColor;
            using (var b = new SolidBrush(back)) e.Graphics.FillRectangle(b, r);
            var font = AppearanceCaption.Font ?? new Font(Font, FontStyle.Bold);
            var fore = AppearanceCaption.ForeColor.IsEmpty ? SystemColors.ControlText : AppearanceCaption.ForeColor;
            var flags = TextFormatFlags.VerticalCenter | TextFormatFlags.EndEllipsis |
                (AppearanceCaption.TextOptions.HAlignment == HorzAlignment.Center ? TextFormatFlags.HorizontalCenter : AppearanceCaption.TextOptions.HAlignment == HorzAlignment.Far ? TextFormatFlags.Right : TextFormatFlags.Left);
            r.Inflate(-4, 0);
            TextRenderer.DrawText(e.Graphics, Text, font, r, fore, flags);
        }
    }

    /// <summary>One side of a SplitContainerControl.</summary>
    public class SplitGroupPanel : PanelControl
    {
        /// <summary>
        /// ShowCaption is only stored, so a split panel never draws a caption. DevExpress shows the
        /// panel's Text in a caption bar when it is set.
        /// </summary>
        public bool ShowCaption { get; set; }
    }

    /// <summary>Two panels with a splitter, on SplitContainer.</summary>
    public class SplitContainerControl : Control, ISupportInitialize
    {
        readonly SplitContainer split = new SplitContainer { Dock = DockStyle.Fill, Orientation = Orientation.Vertical };
        SplitFixedPanel fixedPanel = SplitFixedPanel.Panel1;
        int splitterPosition = -1;
        bool initialising;

        public event EventHandler SplitterPositionChanged;
        public event EventHandler SplitGroupPanelCollapsed;

        public SplitContainerControl()
        {
            Panel1 = new SplitGroupPanel { Dock = DockStyle.Fill, BorderStyle = BorderStyles.NoBorder };
            Panel2 = new SplitGroupPanel { Dock = DockStyle.Fill, BorderStyle = BorderStyles.NoBorder };
            split.Panel1.Controls.Add(Panel1);
            split.Panel2.Controls.Add(Panel2);
            split.SplitterMoved += (s, e) => { if (!initialising) { splitterPosition = CurrentPosition(); SplitterPositionChanged?.Invoke(this, EventArgs.Empty); } };
            Controls.Add(split);
            Size = new Size(400, 200);
        }

        public SplitGroupPanel Panel1 { get; }
        public SplitGroupPanel Panel2 { get; }
        /// <summary>
        /// Changing this Appearance reaches neither the panels nor the splitter, because no handler
        /// is attached to it. In DevExpress it styles the control.
        /// </summary>
        public AppearanceObject Appearance { get; } = new AppearanceObject();
        public UserLookAndFeel LookAndFeel { get; } = new UserLookAndFeel(null);

        /// <summary>True: panels side by side (vertical splitter); False: one above the other.</summary>
        public bool Horizontal { get => split.Orientation == Orientation.Vertical; set { split.Orientation = value ? Orientation.Vertical : Orientation.Horizontal; ApplyPosition(); } }

        public SplitFixedPanel FixedPanel
        {
            get => fixedPanel;
            set { fixedPanel = value; split.FixedPanel = value == SplitFixedPanel.Panel1 ? System.Windows.Forms.FixedPanel.Panel1 : value == SplitFixedPanel.Panel2 ? System.Windows.Forms.FixedPanel.Panel2 : System.Windows.Forms.FixedPanel.None; ApplyPosition(); }
        }

        /// <summary>The size of the fixed panel (Panel1 unless FixedPanel is Panel2).</summary>
        public int SplitterPosition
        {
            get => splitterPosition >= 0 ? splitterPosition : CurrentPosition();
            set { splitterPosition = value; ApplyPosition(); SplitterPositionChanged?.Invoke(this, EventArgs.Empty); }
        }

        int Total => split.Orientation == Orientation.Vertical ? split.Width : split.Height;

        int CurrentPosition() => fixedPanel == SplitFixedPanel.Panel2 ? Total - split.SplitterDistance - split.SplitterWidth : split.SplitterDistance;

        void ApplyPosition()
        {
            if (splitterPosition < 0) return;
            int total = Total;
            int d = fixedPanel == SplitFixedPanel.Panel2 ? total - splitterPosition - split.SplitterWidth : splitterPosition;
            d = Math.Max(split.Panel1MinSize, Math.Min(d, total - split.Panel2MinSize - split.SplitterWidth));
            if (d <= 0 || total <= 0) return;
            initialising = true;
            try { split.SplitterDistance = d; } catch (Exception) { } finally { initialising = false; }
        }

        protected override void OnLayout(LayoutEventArgs levent)
        {
            base.OnLayout(levent);
            ApplyPosition();
        }

        // The designer sizes this control while its layout is suspended and then places the panels'
        // anchored children, so the inner split follows the size at once.
        protected override void OnSizeChanged(EventArgs e)
        {
            split.Size = ClientSize;
            ApplyPosition();
            base.OnSizeChanged(e);
        }

        public SplitPanelVisibility PanelVisibility
        {
            get => split.Panel1Collapsed ? SplitPanelVisibility.Panel2 : split.Panel2Collapsed ? SplitPanelVisibility.Panel1 : SplitPanelVisibility.Both;
            set { split.Panel1Collapsed = value == SplitPanelVisibility.Panel2; split.Panel2Collapsed = value == SplitPanelVisibility.Panel1; }
        }

        public bool Collapsed
        {
            get => fixedPanel == SplitFixedPanel.Panel2 ? split.Panel2Collapsed : split.Panel1Collapsed;
            set
            {
                if (fixedPanel == SplitFixedPanel.Panel2) split.Panel2Collapsed = value; else split.Panel1Collapsed = value;
                SplitGroupPanelCollapsed?.Invoke(this, EventArgs.Empty);
            }
        }

        public bool IsSplitterFixed { get => split.IsSplitterFixed; set => split.IsSplitterFixed = value; }
        public void BeginInit() { }
        public void EndInit() => ApplyPosition();
    }
}
