// Stand-in for the DevExpress WinForms suite (not the real library), written from 001_ValleVik's
// callers: a chart holds series whose points come from Points or from its DataSource
// (ArgumentDataMember / ValueDataMembers, DataFilters), and draws them plainly: lines, bars or a pie.
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Drawing.Drawing2D;
using System.Linq;
using System.Windows.Forms;
using DevExpress.Data;
using DevExpress.Utils;
using DevExpress.XtraPrinting;

namespace DevExpress.XtraCharts
{
    public enum ScaleType { Qualitative, Numerical, DateTime, Auto }
    public enum SortingMode { None, Ascending, Descending }
    public enum ConjunctionTypes { And, Or }
    public enum DataFilterCondition { Equal, NotEqual, GreaterThan, GreaterThanOrEqual, LessThan, LessThanOrEqual }

    /// <summary>Base of the chart parts the designer code initialises.</summary>
    public abstract class ChartElement : ISupportInitialize
    {
        public void BeginInit() { }
        public void EndInit() { }
    }

    public class SeriesLabelBase : ChartElement
    {
        public bool LineVisible { get; set; }
        public DefaultBoolean LineVisibility { get; set; } = DefaultBoolean.Default;
        public DefaultBoolean EnableAntialiasing { get; set; } = DefaultBoolean.Default;
        public string TextPattern { get; set; } = "";
    }
    public class PointSeriesLabel : SeriesLabelBase { }
    public class SideBySideBarSeriesLabel : SeriesLabelBase { }
    public class PieSeriesLabel : SeriesLabelBase { }

    public class SeriesViewBase : ChartElement
    {
        public Color Color { get; set; } = Color.Empty;
    }
    public class LineSeriesView : SeriesViewBase { }
    public class SplineSeriesView : LineSeriesView { }
    public class PieSeriesView : SeriesViewBase { }

    public class SeriesPoint
    {
        public SeriesPoint(object argument, double[] values)
        {
            Argument = argument;
            Values = values ?? new double[0];
        }
        public object Argument { get; }
        public double[] Values { get; }
    }

    public class SeriesPointCollection : System.Collections.ObjectModel.Collection<SeriesPoint> { }

    public class DataFilter
    {
        public DataFilter(string columnName, string dataType, DataFilterCondition condition, object value)
        {
            ColumnName = columnName; DataType = dataType; Condition = condition; Value = value;
        }
        public string ColumnName { get; set; }
        public string DataType { get; set; }
        public DataFilterCondition Condition { get; set; }
        public object Value { get; set; }

        internal bool Matches(object row)
        {
            object v = StandInData.GetValue(row, ColumnName);
            int c;
            try { c = StandInData.Compare(v, Value is string && !(v is string) && v != null && !(v is DBNull) ? Convert.ChangeType(Value, v.GetType()) : Value); }
            catch (Exception) { c = string.Compare(Convert.ToString(v), Convert.ToString(Value), StringComparison.CurrentCulture); }
            switch (Condition)
            {
                case DataFilterCondition.Equal: return c == 0;
                case DataFilterCondition.NotEqual: return c != 0;
                case DataFilterCondition.GreaterThan: return c > 0;
                case DataFilterCondition.GreaterThanOrEqual: return c >= 0;
                case DataFilterCondition.LessThan: return c < 0;
                default: return c <= 0;
            }
        }
    }

    public class DataFilterCollection : System.Collections.ObjectModel.Collection<DataFilter>
    {
        public void ClearAndAddRange(DataFilter[] filters)
        {
            Clear();
            if (filters != null) foreach (var f in filters) Add(f);
        }
    }

    public class Series : ChartElement
    {
        public Series() { }
        public string Name { get; set; } = "";
        public object DataSource { get; set; }
        public string ArgumentDataMember { get; set; } = "";
        /// <summary>
        /// ArgumentScaleType is stored but never read. Arguments always become text, so numerical
        /// or date arguments are laid out as evenly spaced labelled categories. DevExpress scales
        /// them on a numeric or time axis.
        /// </summary>
        public ScaleType ArgumentScaleType { get; set; }
        public string ValueDataMembersSerializable { get; set; } = "";
        public DataFilterCollection DataFilters { get; } = new DataFilterCollection();
        public ConjunctionTypes DataFiltersConjunctionMode { get; set; }
        public SortingMode SeriesPointsSorting { get; set; }
        public SeriesLabelBase Label { get; set; }
        public DefaultBoolean LabelsVisibility { get; set; } = DefaultBoolean.Default;
        public string LegendTextPattern { get; set; } = "";
        public bool ShowInLegend { get; set; } = true;
        public SeriesViewBase View { get; set; }
        public SeriesPointCollection Points { get; } = new SeriesPointCollection();

        /// <summary>The points to draw: the added ones, else those built from the bound rows.</summary>
        internal List<KeyValuePair<string, double>> GetPoints(object chartDataSource, string chartDataMember)
        {
            var result = new List<KeyValuePair<string, double>>();
            if (Points.Count > 0 || string.IsNullOrEmpty(ValueDataMembersSerializable))
            {
                foreach (var p in Points)
                    result.Add(new KeyValuePair<string, double>(Convert.ToString(p.Argument), p.Values.Length > 0 ? p.Values[0] : 0));
                return result;
            }
            var list = StandInData.GetList(DataSource ?? chartDataSource, chartDataMember);
            if (list == null) return result;
            string valueMember = ValueDataMembersSerializable.Split(';')[0];
            foreach (var row in list)
            {
                if (DataFilters.Count > 0)
                {
                    bool ok = DataFiltersConjunctionMode == ConjunctionTypes.And
                        ? DataFilters.All(f => f.Matches(row)) : DataFilters.Any(f => f.Matches(row));
                    if (!ok) continue;
                }
                object v = StandInData.GetValue(row, valueMember);
                double d = 0;
                if (v != null && !(v is DBNull)) double.TryParse(Convert.ToString(v), out d);
                result.Add(new KeyValuePair<string, double>(Convert.ToString(StandInData.GetValue(row, ArgumentDataMember)), d));
            }
            if (SeriesPointsSorting != SortingMode.None)
            {
                // Sorting compares argument text in the current culture, so 10 sorts before 9,
                // because "1" comes before "9". DevExpress sorts numerical arguments by their
                // value.
                var sorted = result.OrderBy(p => p.Key, StringComparer.CurrentCulture).ToList();
                if (SeriesPointsSorting == SortingMode.Descending) sorted.Reverse();
                result = sorted;
            }
            return result;
        }
    }

    public class SeriesCollection : System.Collections.ObjectModel.Collection<Series>
    {
        public Series this[string name] => this.FirstOrDefault(s => s.Name == name);
    }

    /// <summary>Settings of a series built from a template; kept, not used for drawing.</summary>
    public class SeriesBase
    {
        public SeriesLabelBase Label { get; set; }
        public SeriesViewBase View { get; set; }
    }

    public class ChartTitle : ChartElement
    {
        public string Text { get; set; } = "";
    }

    public class ChartTitleCollection : System.Collections.ObjectModel.Collection<ChartTitle>
    {
        public void AddRange(ChartTitle[] titles) { if (titles != null) foreach (var t in titles) Add(t); }
    }

    public class Legend
    {
        public bool Antialiasing { get; set; }
        public DefaultBoolean EnableAntialiasing { get; set; } = DefaultBoolean.Default;
    }

    public class ScrollingRange
    {
        public bool SideMarginsEnabled { get; set; }
    }
    public class AxisRange
    {
        public bool SideMarginsEnabled { get; set; }
        public ScrollingRange ScrollingRange { get; } = new ScrollingRange();
    }
    public class Axis
    {
        public AxisRange Range { get; } = new AxisRange();
        public string VisibleInPanesSerializable { get; set; } = "";
    }

    public class Diagram : ChartElement { }

    public class XYDiagram : Diagram
    {
        /// <summary>
        /// The axes, their ranges and the pane settings are kept for callers, but Draw never reads
        /// them. The value axis is always drawn from the data, unlike DevExpress, where these
        /// settings shape it.
        /// </summary>
        public Axis AxisX { get; } = new Axis();
        public Axis AxisY { get; } = new Axis();
    }

    /// <summary>What a chart control and a report chart share: its series, titles and drawing.</summary>
    internal sealed class ChartCore
    {
        public readonly SeriesCollection Series = new SeriesCollection();
        public readonly ChartTitleCollection Titles = new ChartTitleCollection();
        public readonly SeriesBase SeriesTemplate = new SeriesBase();
        public readonly Legend Legend = new Legend();
        public object DataSource;
        public string DataMember = "";
        public Diagram Diagram;

        static readonly Color[] Palette =
        {
            Color.SteelBlue, Color.OrangeRed, Color.SeaGreen, Color.Goldenrod, Color.MediumPurple,
            Color.Teal, Color.IndianRed, Color.OliveDrab, Color.SlateGray, Color.Chocolate
        };

        /// <summary>Takes the points as they are now and returns a drawer of them.</summary>
        public Action<Graphics, RectangleF> Snapshot()
        {
            var data = Series.Select((s, i) => new SeriesData
            {
                Name = s.Name,
                Color = s.View != null && !s.View.Color.IsEmpty ? s.View.Color : Palette[i % Palette.Length],
                Kind = s.View is PieSeriesView ? 2 : s.View is LineSeriesView ? 1 : 0,
                InLegend = s.ShowInLegend,
                Labels = s.LabelsVisibility != DefaultBoolean.False && s.Label != null,
                Percent = s.Label != null && (s.Label.TextPattern ?? "").Contains("P"),
                Points = s.GetPoints(DataSource, DataMember)
            }).ToList();
            string title = string.Join(" ", Titles.Select(t => t.Text).Where(t => !string.IsNullOrEmpty(t)));
            return (g, r) => Draw(g, r, title, data);
        }

        sealed class SeriesData
        {
            public string Name; public Color Color; public int Kind; public bool InLegend, Labels, Percent;
            public List<KeyValuePair<string, double>> Points;
        }

        static void Draw(Graphics g, RectangleF r, string title, List<SeriesData> data)
        {
            using (var font = new Font("Tahoma", 8f))
            using (var titleFont = new Font("Tahoma", 11f, FontStyle.Bold))
            {
                if (!string.IsNullOrEmpty(title))
                {
                    var ts = g.MeasureString(title, titleFont, (int)Math.Max(1, r.Width));
                    g.DrawString(title, titleFont, Brushes.Black, new RectangleF(r.X, r.Y + 2, r.Width, ts.Height),
                        new StringFormat { Alignment = StringAlignment.Center });
                    r = new RectangleF(r.X, r.Y + ts.Height + 6, r.Width, r.Height - ts.Height - 6);
                }
                var pie = data.FirstOrDefault(d => d.Kind == 2);
                // If any series is a pie, only the first pie is drawn, and every other series and
                // the legend are dropped. DevExpress draws one pie for each pie series.
                if (pie != null) { DrawPie(g, r, font, pie); return; }

                var legend = data.Where(d => d.InLegend && !string.IsNullOrEmpty(d.Name)).ToList();
                if (legend.Count > 0)
                {
                    float lw = legend.Max(d => g.MeasureString(d.Name, font).Width) + 24;
                    float ly = r.Y + 4;
                    foreach (var d in legend)
                    {
                        using (var b = new SolidBrush(d.Color)) g.FillRectangle(b, r.Right - lw, ly + 2, 10, 10);
                        g.DrawString(d.Name, font, Brushes.Black, r.Right - lw + 14, ly);
                        ly += font.Height + 2;
                    }
                    r = new RectangleF(r.X, r.Y, r.Width - lw - 6, r.Height);
                }
                DrawXY(g, r, font, data);
            }
        }

        static void DrawXY(Graphics g, RectangleF r, Font font, List<SeriesData> data)
        {
            var args = new List<string>();
            foreach (var d in data) foreach (var p in d.Points) if (!args.Contains(p.Key)) args.Add(p.Key);
            double max = 0, min = 0;
            foreach (var d in data) foreach (var p in d.Points) { max = Math.Max(max, p.Value); min = Math.Min(min, p.Value); }
            if (max == min) max = min + 1;
            float left = r.X + g.MeasureString(max.ToString("0.##"), font).Width + 6, bottom = r.Bottom - font.Height - 6;
            var plot = new RectangleF(left, r.Y + 6, Math.Max(1, r.Right - left - 6), Math.Max(1, bottom - r.Y - 6));
            g.DrawLine(Pens.Gray, plot.Left, plot.Top, plot.Left, plot.Bottom);
            g.DrawLine(Pens.Gray, plot.Left, plot.Bottom, plot.Right, plot.Bottom);
            for (int i = 0; i <= 4; i++)
            {
                double v = min + (max - min) * i / 4;
                float y = (float)(plot.Bottom - plot.Height * i / 4);
                g.DrawLine(Pens.Gainsboro, plot.Left, y, plot.Right, y);
                var s = v.ToString("0.##");
                g.DrawString(s, font, Brushes.Black, plot.Left - g.MeasureString(s, font).Width - 2, y - font.Height / 2);
            }
            if (args.Count == 0) return;
            float step = plot.Width / args.Count;
            int labelEvery = Math.Max(1, (int)Math.Ceiling(args.Count * 60f / Math.Max(1, plot.Width)));
            for (int i = 0; i < args.Count; i += labelEvery)
                g.DrawString(args[i], font, Brushes.Black, new RectangleF(plot.Left + step * i, plot.Bottom + 2, step * labelEvery, font.Height + 2),
                    new StringFormat { Alignment = StringAlignment.Center, FormatFlags = StringFormatFlags.NoWrap });
            Func<double, float> Y = v => (float)(plot.Bottom - (v - min) / (max - min) * plot.Height);
            var bars = data.Where(d => d.Kind == 0).ToList();
            for (int b = 0; b < bars.Count; b++)
            {
                float bw = step * 0.8f / bars.Count;
                using (var brush = new SolidBrush(bars[b].Color))
                    foreach (var p in bars[b].Points)
                    {
                        int i = args.IndexOf(p.Key);
                        float x = plot.Left + step * i + step * 0.1f + bw * b, y = Y(Math.Max(p.Value, 0)), y0 = Y(Math.Min(p.Value, 0));
                        g.FillRectangle(brush, x, y, Math.Max(1, bw - 1), Math.Max(1, y0 - y));
                        if (bars[b].Labels) g.DrawString(p.Value.ToString("0.##"), font, Brushes.Black, x, y - font.Height);
                    }
            }
            foreach (var d in data.Where(d => d.Kind == 1))
            {
                var pts = d.Points.Select(p => new PointF(plot.Left + step * args.IndexOf(p.Key) + step / 2, Y(p.Value))).ToArray();
                using (var pen = new Pen(d.Color, 2))
                {
                    if (pts.Length > 1) g.DrawLines(pen, pts);
                    else if (pts.Length == 1) g.FillEllipse(new SolidBrush(d.Color), pts[0].X - 2, pts[0].Y - 2, 4, 4);
                }
            }
        }

        static void DrawPie(Graphics g, RectangleF r, Font font, SeriesData d)
        {
            double total = d.Points.Sum(p => Math.Max(0, p.Value));
            float size = Math.Max(1, Math.Min(r.Width * 0.55f, r.Height - 8));
            var pr = new RectangleF(r.X + 8, r.Y + (r.Height - size) / 2, size, size);
            float start = -90;
            float ly = r.Y + 8;
            for (int i = 0; i < d.Points.Count; i++)
            {
                var p = d.Points[i];
                float sweep = total > 0 ? (float)(Math.Max(0, p.Value) / total * 360) : 0;
                using (var b = new SolidBrush(Palette[i % Palette.Length]))
                {
                    if (sweep > 0) g.FillPie(b, pr.X, pr.Y, pr.Width, pr.Height, start, sweep);
                    g.FillRectangle(b, pr.Right + 16, ly + 2, 10, 10);
                }
                string text = d.Percent && total > 0 ? (p.Value / total).ToString("P0") : p.Value.ToString("0.##");
                g.DrawString(p.Key + ": " + text, font, Brushes.Black, pr.Right + 30, ly);
                ly += font.Height + 2;
                start += sweep;
            }
            g.DrawEllipse(Pens.Gray, pr);
        }
    }

    public class ChartOptionsPrint
    {
        public Printing.PrintSizeMode SizeMode { get; set; }
    }

    /// <summary>A chart on a form: draws its series and prints them on one page.</summary>
    public class ChartControl : Control, ISupportInitialize
    {
        readonly ChartCore core = new ChartCore();

        public ChartControl()
        {
            SetStyle(ControlStyles.AllPaintingInWmPaint | ControlStyles.OptimizedDoubleBuffer | ControlStyles.ResizeRedraw | ControlStyles.UserPaint, true);
            BackColor = Color.White;
        }

        public void BeginInit() { }
        public void EndInit() { Invalidate(); }

        public object DataSource { get => core.DataSource; set { core.DataSource = value; Invalidate(); } }
        public Diagram Diagram { get => core.Diagram; set => core.Diagram = value; }
        public Legend Legend => core.Legend;
        public SeriesCollection Series => core.Series;
        public Series[] SeriesSerializable
        {
            get => core.Series.ToArray();
            set
            {
                core.Series.Clear();
                if (value != null) foreach (var s in value) core.Series.Add(s);
                Invalidate();
            }
        }
        public SeriesBase SeriesTemplate => core.SeriesTemplate;
        public ChartTitleCollection Titles => core.Titles;
        public ChartOptionsPrint OptionsPrint { get; } = new ChartOptionsPrint();

        protected override void OnPaint(PaintEventArgs e)
        {
            base.OnPaint(e);
            e.Graphics.SmoothingMode = SmoothingMode.AntiAlias;
            core.Snapshot()(e.Graphics, new RectangleF(4, 4, Width - 8, Height - 8));
        }

        StandInDocument CreateDocument()
        {
            var doc = new StandInDocument { Title = Name, Landscape = true };
            doc.PageSize = new SizeF(1169, 827);
            var draw = core.Snapshot();
            float w = Width, h = Height;
            var mode = OptionsPrint.SizeMode;
            doc.Pages.Add((g, n, c) =>
            {
                var area = new RectangleF(50, 50, doc.PageSize.Width - 100, doc.PageSize.Height - 100);
                if (mode == Printing.PrintSizeMode.None && w > 0 && h > 0)
                    area = new RectangleF(50, 50, Math.Min(area.Width, w), Math.Min(area.Height, h));
                else if (mode == Printing.PrintSizeMode.Zoom && w > 0 && h > 0)
                {
                    float s = Math.Min(area.Width / w, area.Height / h);
                    area = new RectangleF(50, 50, w * s, h * s);
                }
                draw(g, area);
            });
            return doc;
        }

        public void ShowPrintPreview() => CreateDocument().ShowPreview(FindForm(), true);
        public void Print() => CreateDocument().Print();
    }
}

namespace DevExpress.XtraCharts.Printing
{
    public enum PrintSizeMode { None, Stretch, Zoom }
}
