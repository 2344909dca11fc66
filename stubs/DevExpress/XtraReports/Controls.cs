// Stand-in for the DevExpress WinForms suite (not the real library), written from 001_ValleVik's
// callers: the report controls (labels, tables, lines, panels, page info, pictures, charts) that the
// Rpt* designers build, with the settings they give them. Report.cs lays them out and prints them.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Drawing.Printing;
using DevExpress.Utils;
using DevExpress.XtraPrinting;

namespace DevExpress.XtraReports
{
    public enum ScriptLanguage { CSharp, VisualBasic, JScript }
}

namespace DevExpress.XtraReports.UI
{
    public enum ReportUnit { HundredthsOfAnInch, TenthsOfAMillimeter, Pixels }
    public enum LineDirection { Horizontal, Vertical, Slant, BackSlant }
    public enum SummaryRunning { None, Group, Page, Report }
    public enum XRColumnSortOrder { None, Ascending, Descending }
    public enum PageBreak { None, BeforeBand, BeforeBandExceptFirstEntry, AfterBand, AfterBandExceptLastEntry }

    public class StylePriority
    {
        public bool UseFont { get; set; } = true;
        public bool UseForeColor { get; set; } = true;
        public bool UseBackColor { get; set; } = true;
        public bool UseBorderColor { get; set; } = true;
        public bool UseBorders { get; set; } = true;
        public bool UseBorderWidth { get; set; } = true;
        public bool UseTextAlignment { get; set; } = true;
        public bool UsePadding { get; set; } = true;
    }

    /// <summary>Binds a property of a control (Text) to a field of the report's data.</summary>
    public class XRBinding
    {
        public XRBinding(string propertyName, object dataSource, string dataMember)
            : this(propertyName, dataSource, dataMember, "") { }
        public XRBinding(string propertyName, object dataSource, string dataMember, string formatString)
        {
            PropertyName = propertyName; DataSource = dataSource; DataMember = dataMember ?? ""; FormatString = formatString ?? "";
        }
        public string PropertyName { get; }
        public object DataSource { get; }
        public string DataMember { get; }
        public string FormatString { get; set; }
    }

    public class XRBindingCollection : System.Collections.ObjectModel.Collection<XRBinding>
    {
        public void AddRange(XRBinding[] bindings) { if (bindings != null) foreach (var b in bindings) Add(b); }
        public XRBinding this[string propertyName]
        {
            get { foreach (var b in this) if (b.PropertyName == propertyName) return b; return null; }
        }
    }

    public class XRControlCollection : System.Collections.ObjectModel.Collection<XRControl>
    {
        readonly XRControl owner;
        internal XRControlCollection(XRControl owner) { this.owner = owner; }
        public void AddRange(XRControl[] controls) { if (controls != null) foreach (var c in controls) Add(c); }
        protected override void InsertItem(int index, XRControl item)
        {
            base.InsertItem(index, item);
            if (item != null) item.Parent = owner;
        }
    }

    /// <summary>Base of every report element: place, look, data bindings, children, BeforePrint.</summary>
    public class XRControl : Component
    {
        public XRControl()
        {
            Controls = new XRControlCollection(this);
        }

        public string Name { get; set; } = "";
        public virtual string Text { get; set; } = "";
        public bool Visible { get; set; } = true;
        public object Tag { get; set; }
        public float Dpi { get; set; } = 100f;
        public PointFloat LocationFloat { get; set; }
        public SizeF SizeF { get; set; }
        public virtual float HeightF { get => SizeF.Height; set => SizeF = new SizeF(SizeF.Width, value); }
        public Font Font { get; set; }
        public Color ForeColor { get; set; } = Color.Empty;
        public Color BackColor { get; set; } = Color.Empty;
        public Color BorderColor { get; set; } = Color.Empty;
        public float BorderWidth { get; set; } = 1f;
        public BorderSide Borders { get; set; } = BorderSide.None;
        public PaddingInfo Padding { get; set; }
        public TextAlignment TextAlignment { get; set; } = TextAlignment.TopLeft;
        public StylePriority StylePriority { get; } = new StylePriority();
        public XRBindingCollection DataBindings { get; } = new XRBindingCollection();
        public XRControlCollection Controls { get; }
        internal XRControl Parent { get; set; }

        public event PrintEventHandler BeforePrint;

        /// <summary>Raises BeforePrint; false when a handler cancelled printing.</summary>
        internal bool RaiseBeforePrint()
        {
            var e = new PrintEventArgs();
            BeforePrint?.Invoke(this, e);
            return !e.Cancel;
        }

        internal Font EffectiveFont => Font ?? Parent?.EffectiveFont ?? DefaultFont;
        internal Color EffectiveForeColor => !ForeColor.IsEmpty ? ForeColor : Parent?.EffectiveForeColor ?? Color.Black;
        internal Color EffectiveBorderColor => !BorderColor.IsEmpty ? BorderColor : Parent?.EffectiveBorderColor ?? Color.Black;
        internal static readonly Font DefaultFont = new Font("Times New Roman", 9.75f);
    }

    public class XRSummary
    {
        readonly List<object> values = new List<object>();
        public SummaryRunning Running { get; set; }
        public bool IgnoreNullValues { get; set; }

        internal void Reset() => values.Clear();
        internal void Add(object value)
        {
            if ((value == null || value is DBNull) && IgnoreNullValues) return;
            values.Add(value);
        }

        /// <summary>The sum of the values gathered so far (the running group, page or report).</summary>
        public object GetResult()
        {
            decimal r = 0;
            foreach (var v in values)
            {
                if (v == null || v is DBNull) continue;
                try { r += Convert.ToDecimal(v); } catch (Exception) { }
            }
            return r;
        }
    }

    public class XRLabel : XRControl
    {
        public bool CanGrow { get; set; } = true;
        public bool AutoSize { get; set; }
        public bool Multiline { get; set; }
        public string NavigateUrl { get; set; } = "";
        public XRSummary Summary { get; set; }
    }

    public class XRTableCell : XRLabel
    {
        public double Weight { get; set; } = 1;
    }

    public class XRTableCellCollection : System.Collections.ObjectModel.Collection<XRTableCell>
    {
        readonly XRTableRow owner;
        internal XRTableCellCollection(XRTableRow owner) { this.owner = owner; }
        public void AddRange(XRTableCell[] cells) { if (cells != null) foreach (var c in cells) Add(c); }
        protected override void InsertItem(int index, XRTableCell item)
        {
            base.InsertItem(index, item);
            if (item != null) item.Parent = owner;
        }
    }

    public class XRTableRow : XRControl
    {
        public XRTableRow() { Cells = new XRTableCellCollection(this); }
        public XRTableCellCollection Cells { get; }
        public double Weight { get; set; } = 1;
    }

    public class XRTableRowCollection : System.Collections.ObjectModel.Collection<XRTableRow>
    {
        readonly XRTable owner;
        internal XRTableRowCollection(XRTable owner) { this.owner = owner; }
        public void AddRange(XRTableRow[] rows) { if (rows != null) foreach (var r in rows) Add(r); }
        protected override void InsertItem(int index, XRTableRow item)
        {
            base.InsertItem(index, item);
            if (item != null) item.Parent = owner;
        }
    }

    public class XRTable : XRControl, ISupportInitialize
    {
        public XRTable() { Rows = new XRTableRowCollection(this); }
        public void BeginInit() { }
        public void EndInit() { }
        public XRTableRowCollection Rows { get; }
    }

    public class XRLine : XRControl
    {
        public LineDirection LineDirection { get; set; }
        public int LineWidth { get; set; } = 1;
    }

    public class XRPanel : XRControl { }

    public class XRPageInfo : XRLabel
    {
        public PageInfo PageInfo { get; set; } = PageInfo.NumberOfTotal;
        public string Format { get; set; } = "";
    }

    public class XRPictureBox : XRControl
    {
        public Image Image { get; set; }
        public ImageSizeMode Sizing { get; set; }
    }

    public class XRControlStyle
    {
        public string Name { get; set; } = "";
        public PaddingInfo Padding { get; set; }
    }

    public class XRControlStyleSheet : System.Collections.ObjectModel.Collection<XRControlStyle>
    {
        public void AddRange(XRControlStyle[] styles) { if (styles != null) foreach (var s in styles) Add(s); }
    }

    /// <summary>A chart inside a report; drawn from its data at the moment it prints.</summary>
    public class XRChart : XRControl, ISupportInitialize
    {
        internal readonly XtraCharts.ChartCore Core = new XtraCharts.ChartCore();
        public void BeginInit() { }
        public void EndInit() { }
        public object DataSource { get => Core.DataSource; set => Core.DataSource = value; }
        public string DataMember { get => Core.DataMember; set => Core.DataMember = value ?? ""; }
        public XtraCharts.Legend Legend => Core.Legend;
        public XtraCharts.SeriesCollection Series => Core.Series;
        public XtraCharts.Series[] SeriesSerializable
        {
            get { var a = new XtraCharts.Series[Core.Series.Count]; Core.Series.CopyTo(a, 0); return a; }
            set { Core.Series.Clear(); if (value != null) foreach (var s in value) Core.Series.Add(s); }
        }
        public XtraCharts.SeriesBase SeriesTemplate => Core.SeriesTemplate;
    }
}
