// Stand-in for the DevExpress WinForms suite (not the real library), written from 001_ValleVik's
// callers: a report binds its DataSource/DataMember, fills its bands row by row (groups, detail
// reports over relations, running summaries), runs the BeforePrint handlers, lays the bands out on
// pages and shows them in a simple preview or prints them.
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data;
using System.Drawing;
using System.Drawing.Drawing2D;
using System.Drawing.Printing;
using System.Linq;
using System.Windows.Forms;
using DevExpress.Data;
using DevExpress.XtraPrinting;

namespace DevExpress.XtraReports.UI
{
    public class Band : XRControl
    {
        float height;
        public override float HeightF { get => height; set => height = value; }
        public PageBreak PageBreak { get; set; }
    }

    public class DetailBand : Band { }
    public class PageHeaderBand : Band { }
    public class PageFooterBand : Band { }
    public class ReportHeaderBand : Band { }
    public class ReportFooterBand : Band { }
    public class TopMarginBand : Band { }
    public class BottomMarginBand : Band { }

    public class GroupField
    {
        public GroupField(string fieldName, XRColumnSortOrder sortOrder) { FieldName = fieldName; SortOrder = sortOrder; }
        public string FieldName { get; set; }
        public XRColumnSortOrder SortOrder { get; set; }
    }

    public class GroupFieldCollection : System.Collections.ObjectModel.Collection<GroupField>
    {
        public void AddRange(GroupField[] fields) { if (fields != null) foreach (var f in fields) Add(f); }
    }

    public class GroupHeaderBand : Band
    {
        public GroupFieldCollection GroupFields { get; } = new GroupFieldCollection();
        public int Level { get; set; }
    }

    public class GroupFooterBand : Band
    {
        public int Level { get; set; }
    }

    public class BandCollection : System.Collections.ObjectModel.Collection<Band>
    {
        readonly XRControl owner;
        internal BandCollection(XRControl owner) { this.owner = owner; }
        public void AddRange(Band[] bands) { if (bands != null) foreach (var b in bands) Add(b); }
        protected override void InsertItem(int index, Band item)
        {
            base.InsertItem(index, item);
            if (item != null) item.Parent = owner;
        }
    }

    /// <summary>A band with its own data and bands (the report itself, or a detail report).</summary>
    public class XtraReportBase : Band
    {
        public XtraReportBase() { Bands = new BandCollection(this); }
        public BandCollection Bands { get; }
        public object DataSource { get; set; }
        public string DataMember { get; set; } = "";
    }

    public class DetailReportBand : XtraReportBase
    {
        public int Level { get; set; }
    }

    public class XtraReport : XtraReportBase, ISupportInitialize
    {
        public void BeginInit() { }
        public void EndInit() { }

        public Margins Margins { get; set; } = new Margins(100, 100, 100, 100);
        public int PageWidth { get; set; } = 850;
        public int PageHeight { get; set; } = 1100;
        public PaperKind PaperKind { get; set; } = PaperKind.Letter;
        public bool Landscape { get; set; }
        public ReportUnit ReportUnit { get; set; } = ReportUnit.HundredthsOfAnInch;
        public bool DrawGrid { get; set; } = true;
        public float SnapGridSize { get; set; }
        public string Version { get; set; } = "";
        public ScriptLanguage ScriptLanguage { get; set; }
        /// <summary>Whether the preview asks for parameter values first; this report has none to ask.</summary>
        public bool RequestParameters { get; set; } = true;
        public XRControlStyleSheet StyleSheet { get; } = new XRControlStyleSheet();

        internal ReportEngine Engine;

        /// <summary>The value of a field in the row being printed.</summary>
        public object GetCurrentColumnValue(string columnName) => Engine?.CurrentValue(this, columnName);

        internal StandInDocument CreateStandInDocument() => new ReportEngine(this).Run();

        public void ShowPreview() => CreateStandInDocument().ShowPreview(null, false);
    }

    /// <summary>Fills and lays out a report's bands on pages (units: the report's own, Dpi per inch).</summary>
    internal sealed class ReportEngine
    {
        sealed class Context
        {
            public XtraReportBase Owner;
            public string Member;
            public object Row;
        }

        readonly XtraReport report;
        readonly StandInDocument doc = new StandInDocument();
        readonly List<Context> contexts = new List<Context>();
        readonly float dpi, pageW, pageH, left, top, bottom;
        List<PageDrawer> pageItems;
        readonly List<List<PageDrawer>> pages = new List<List<PageDrawer>>();
        float y;

        public ReportEngine(XtraReport report)
        {
            this.report = report;
            dpi = report.Dpi > 0 ? report.Dpi : report.ReportUnit == ReportUnit.TenthsOfAMillimeter ? 254f : 100f;
            pageW = report.PageWidth; pageH = report.PageHeight;
            var m = report.Margins ?? new Margins(0, 0, 0, 0);
            left = m.Left; top = m.Top; bottom = m.Bottom;
            doc.Landscape = report.Landscape;
            doc.PageSize = new SizeF(pageW * 100f / dpi, pageH * 100f / dpi);
            doc.Title = report.Name;
        }

        public StandInDocument Run()
        {
            report.Engine = this;
            try
            {
                NewPage();
                PrintLevel(report, null);
                PrintBands<ReportFooterBand>(report);
                FinishPage();
            }
            finally { report.Engine = null; }
            foreach (var list in pages)
            {
                var items = list.ToArray();
                doc.Pages.Add((g, n, c) => { foreach (var d in items) d(g, n, c); });
            }
            return doc;
        }

        public object CurrentValue(XtraReportBase owner, string field)
        {
            for (int i = contexts.Count - 1; i >= 0; i--)
                if (contexts[i].Owner == owner) return StandInData.GetValue(contexts[i].Row, field);
            return null;
        }

        object ValueForPath(string path)
        {
            Context best = null;
            foreach (var c in contexts)
                if (!string.IsNullOrEmpty(c.Member) && (path == c.Member || path.StartsWith(c.Member + ".", StringComparison.Ordinal))
                    && (best == null || c.Member.Length >= best.Member.Length)) best = c;
            if (best != null)
                return StandInData.GetValue(best.Row, path.Length > best.Member.Length ? path.Substring(best.Member.Length + 1) : path);
            for (int i = contexts.Count - 1; i >= 0; i--)
                if (StandInData.HasField(contexts[i].Row, path) || StandInData.HasField(contexts[i].Row, StandInData.LastPart(path)))
                    return StandInData.GetValue(contexts[i].Row, path);
            return null;
        }

        // ---- data ----

        IList RowsOf(XtraReportBase level, object parentRow, string parentMember)
        {
            string member = level.DataMember ?? "";
            if (level is DetailReportBand && parentRow != null && !string.IsNullOrEmpty(parentMember)
                && member.StartsWith(parentMember + ".", StringComparison.Ordinal))
            {
                DataRow pr = parentRow is DataRowView v ? v.Row : parentRow as DataRow;
                string relation = member.Substring(parentMember.Length + 1).Split('.')[0];
                if (pr != null && pr.Table.ChildRelations.Contains(relation))
                    return pr.GetChildRows(relation);
                return new object[0];
            }
            return StandInData.GetList(level.DataSource ?? report.DataSource, member);
        }

        IEnumerable<XRLabel> SummaryControls(XtraReportBase level)
        {
            foreach (var b in level.Bands)
                if (!(b is XtraReportBase))
                    foreach (var c in Flatten(b))
                        if (c is XRLabel l && l.Summary != null) yield return l;
        }

        static IEnumerable<XRControl> Flatten(XRControl c)
        {
            foreach (var child in Children(c))
            {
                yield return child;
                foreach (var d in Flatten(child)) yield return d;
            }
        }

        static IEnumerable<XRControl> Children(XRControl c)
        {
            foreach (var x in c.Controls) yield return x;
            if (c is XRTable t) foreach (var r in t.Rows) yield return r;
            if (c is XRTableRow tr) foreach (var cell in tr.Cells) yield return cell;
        }

        void PrintLevel(XtraReportBase level, Context parent)
        {
            var rows = RowsOf(level, parent?.Row, parent?.Member);
            var ctx = new Context { Owner = level, Member = level.DataMember ?? "" };
            contexts.Add(ctx);
            try
            {
                var summaries = SummaryControls(level).ToList();
                foreach (var s in summaries) s.Summary.Reset();
                // Report header and footer bands print only for the report itself. In this stub,
                // ones inside a DetailReportBand are skipped, whereas DevExpress prints them
                // before and after each detail report's rows.
                if (level is XtraReport) PrintBands<ReportHeaderBand>(level);
                var headers = level.Bands.OfType<GroupHeaderBand>().OrderBy(h => h.Level).ToList();
                var footers = level.Bands.OfType<GroupFooterBand>().OrderBy(f => f.Level).ToList();
                var list = rows == null ? new List<object> { null } : rows.Cast<object>().ToList();
                var fields = headers.SelectMany(h => h.GroupFields).ToList();
                if (fields.Count > 0)
                {
                    var keyed = list.Select((r, i) => new { r, i }).ToList();
                    keyed.Sort((a, b) =>
                    {
                        foreach (var f in fields)
                        {
                            int c = StandInData.Compare(StandInData.GetValue(a.r, f.FieldName), StandInData.GetValue(b.r, f.FieldName));
                            if (f.SortOrder == XRColumnSortOrder.Descending) c = -c;
                            if (c != 0) return c;
                        }
                        return a.i.CompareTo(b.i);
                    });
                    list = keyed.Select(k => k.r).ToList();
                }
                string[] openKeys = null;
                object lastRow = null;
                bool firstFooter = true;
                for (int i = 0; i < list.Count; i++)
                {
                    var row = list[i];
                    var keys = headers.Select(h => string.Join("\u0001", h.GroupFields.Select(f => Convert.ToString(StandInData.GetValue(row, f.FieldName))))).ToArray();
                    int changed = openKeys == null ? 0 : FirstChange(openKeys, keys);
                    if (openKeys != null && changed >= 0)
                    {
                        ctx.Row = lastRow;
                        for (int h = footers.Count - 1; h >= 0; h--)
                            if (footers[h].Level >= changed) PrintFooter(footers[h], ref firstFooter);
                    }
                    ctx.Row = row;
                    if (openKeys == null || changed >= 0)
                    {
                        int from = openKeys == null ? 0 : changed;
                        // Only Group running summaries restart here. Page running summaries are
                        // never reset at a page break in this stub, whereas DevExpress restarts
                        // them on each page.
                        foreach (var s in summaries) if (s.Summary.Running == SummaryRunning.Group) s.Summary.Reset();
                        for (int h = from; h < headers.Count; h++) PrintBand(headers[h]);
                    }
                    openKeys = keys;
                    foreach (var s in summaries)
                    {
                        var b = s.DataBindings["Text"];
                        if (b != null) s.Summary.Add(ValueForPath(b.DataMember));
                    }
                    PrintBands<DetailBand>(level);
                    foreach (var sub in level.Bands.OfType<DetailReportBand>().OrderBy(d => d.Level))
                        PrintLevel(sub, ctx);
                    lastRow = row;
                }
                if (openKeys != null)
                {
                    ctx.Row = lastRow;
                    for (int h = footers.Count - 1; h >= 0; h--) PrintFooter(footers[h], ref firstFooter);
                }
            }
            finally { contexts.Remove(ctx); }
        }

        static int FirstChange(string[] a, string[] b)
        {
            for (int i = 0; i < a.Length; i++) if (a[i] != b[i]) return i;
            return -1;
        }

        void PrintFooter(GroupFooterBand f, ref bool first)
        {
            if (f.PageBreak == PageBreak.BeforeBand || (f.PageBreak == PageBreak.BeforeBandExceptFirstEntry && !first))
            { FinishPage(); NewPage(); }
            first = false;
            PrintBand(f);
            if (f.PageBreak == PageBreak.AfterBand) { FinishPage(); NewPage(); }
        }

        void PrintBands<T>(XtraReportBase level) where T : Band
        {
            foreach (var b in level.Bands.OfType<T>()) PrintBand(b);
        }

        // ---- pages ----

        void NewPage()
        {
            pageItems = new List<PageDrawer>();
            pages.Add(pageItems);
            foreach (var b in report.Bands.OfType<TopMarginBand>()) { y = Math.Max(0, top - b.HeightF); Place(b); }
            y = top;
            foreach (var b in report.Bands.OfType<PageHeaderBand>()) Place(b);
        }

        void FinishPage()
        {
            float footH = report.Bands.OfType<PageFooterBand>().Sum(b => b.Visible ? b.HeightF : 0);
            y = pageH - bottom - footH;
            foreach (var b in report.Bands.OfType<PageFooterBand>()) Place(b);
            y = pageH - bottom;
            foreach (var b in report.Bands.OfType<BottomMarginBand>()) Place(b);
        }

        float Available()
        {
            float footH = report.Bands.OfType<PageFooterBand>().Sum(b => b.Visible ? b.HeightF : 0);
            return pageH - bottom - footH - y;
        }

        void PrintBand(Band band)
        {
            // Group footers get their breaks in PrintFooter. Other bands honor only BeforeBand, so
            // AfterBand and BeforeBandExceptFirstEntry on a detail or group header band do nothing
            // in this stub, while DevExpress breaks the page for them too.
            if (band.PageBreak == PageBreak.BeforeBand && !(band is GroupFooterBand)) { FinishPage(); NewPage(); }
            if (!band.Visible) return;
            if (!Prepare(band)) return;
            if (band.HeightF > Available() && y > top + 1) { FinishPage(); NewPage(); }
            Place(band, false);
        }

        void Place(Band band) => Place(band, true);

        /// <summary>Puts the band's controls on the current page at y, then moves y down.</summary>
        void Place(Band band, bool prepare)
        {
            if (!band.Visible) return;
            if (prepare && !Prepare(band)) return;
            foreach (var c in band.Controls) Emit(c, left, y);
            y += band.HeightF;
        }

        /// <summary>Fills bound texts and runs the BeforePrint handlers of the band and its controls.</summary>
        bool Prepare(XRControl c)
        {
            hidden.Remove(c);
            if (!c.RaiseBeforePrint()) { hidden.Add(c); return false; }
            foreach (var child in Children(c))
            {
                Bind(child);
                if (!Prepare(child)) hidden.Add(child);
            }
            return true;
        }

        readonly HashSet<XRControl> hidden = new HashSet<XRControl>();

        void Bind(XRControl c)
        {
            var b = c.DataBindings["Text"];
            if (c is XRLabel l && l.Summary != null)
            {
                c.Text = StandInData.FormatValue(l.Summary.GetResult(), b?.FormatString);
                return;
            }
            if (contexts.Count == 0) return;
            if (b != null) { c.Text = StandInData.FormatValue(ValueForPath(b.DataMember), b.FormatString); return; }
            // A text with [Field] or [Field!format] in it shows the current row's values there.
            if (!templates.TryGetValue(c, out var template))
            {
                template = c.Text != null && FieldPattern.IsMatch(c.Text) ? c.Text : null;
                templates[c] = template;
            }
            if (template == null) return;
            c.Text = FieldPattern.Replace(template, m =>
            {
                var v = ValueForPath(m.Groups[1].Value);
                return StandInData.FormatValue(v, m.Groups[2].Success ? m.Groups[2].Value : null);
            });
        }

        static readonly System.Text.RegularExpressions.Regex FieldPattern =
            new System.Text.RegularExpressions.Regex(@"\[([A-Za-z_][\w.]*)(?:!([^\]]*))?\]");
        readonly Dictionary<XRControl, string> templates = new Dictionary<XRControl, string>();

        RectangleF ToDoc(RectangleF r) => new RectangleF(r.X * 100f / dpi, r.Y * 100f / dpi, r.Width * 100f / dpi, r.Height * 100f / dpi);

        void Emit(XRControl c, float ox, float oy)
        {
            if (!c.Visible || hidden.Contains(c)) return;
            var r = new RectangleF(ox + c.LocationFloat.X, oy + c.LocationFloat.Y, c.SizeF.Width, c.SizeF.Height);
            if (c is XRTable t) { EmitTable(t, r); return; }
            EmitBox(c, r);
            if (c is XRLine line) { EmitLine(line, r); }
            else if (c is XRChart chart) { var draw = chart.Core.Snapshot(); var dr = ToDoc(r); pageItems.Add((g, n, cnt) => draw(g, dr)); }
            else if (c is XRPictureBox pic) { EmitPicture(pic, r); }
            else if (c is XRLabel lbl) EmitText(lbl, r);
            foreach (var child in c.Controls) Emit(child, r.X, r.Y);
        }

        void EmitTable(XRTable t, RectangleF r)
        {
            EmitBox(t, r);
            double totalRowW = t.Rows.Sum(x => x.Weight);
            float ry = r.Y;
            foreach (var row in t.Rows)
            {
                float rh = t.Rows.Count == 0 ? 0 : (float)(r.Height * (totalRowW > 0 ? row.Weight / totalRowW : 1.0 / t.Rows.Count));
                var rr = new RectangleF(r.X, ry, r.Width, rh);
                ry += rh;
                if (!row.Visible || hidden.Contains(row)) continue;
                EmitBox(row, rr);
                double totalW = row.Cells.Sum(x => x.Weight);
                float cx = r.X;
                foreach (var cell in row.Cells)
                {
                    float cw = (float)(r.Width * (totalW > 0 ? cell.Weight / totalW : 1.0 / row.Cells.Count));
                    var cr = new RectangleF(cx, ry - rh, cw, rh);
                    cx += cw;
                    if (!cell.Visible || hidden.Contains(cell)) continue;
                    EmitBox(cell, cr);
                    EmitText(cell, cr);
                    foreach (var child in cell.Controls) Emit(child, cr.X, cr.Y);
                }
            }
        }

        void EmitBox(XRControl c, RectangleF r)
        {
            var dr = ToDoc(r);
            var back = c.BackColor;
            var sides = c.Borders;
            var color = c.EffectiveBorderColor;
            float width = Math.Max(0.5f, c.BorderWidth);
            if ((back.IsEmpty || back.A == 0) && sides == BorderSide.None) return;
            pageItems.Add((g, n, cnt) =>
            {
                if (!back.IsEmpty && back.A > 0) using (var b = new SolidBrush(back)) g.FillRectangle(b, dr);
                using (var p = new Pen(color, width))
                {
                    if ((sides & BorderSide.Left) != 0) g.DrawLine(p, dr.Left, dr.Top, dr.Left, dr.Bottom);
                    if ((sides & BorderSide.Top) != 0) g.DrawLine(p, dr.Left, dr.Top, dr.Right, dr.Top);
                    if ((sides & BorderSide.Right) != 0) g.DrawLine(p, dr.Right, dr.Top, dr.Right, dr.Bottom);
                    if ((sides & BorderSide.Bottom) != 0) g.DrawLine(p, dr.Left, dr.Bottom, dr.Right, dr.Bottom);
                }
            });
        }

        void EmitLine(XRLine line, RectangleF r)
        {
            var dr = ToDoc(r);
            var color = line.EffectiveForeColor;
            float w = Math.Max(0.5f, line.LineWidth * 100f / dpi);
            var dir = line.LineDirection;
            pageItems.Add((g, n, c) =>
            {
                using (var p = new Pen(color, w))
                {
                    float my = dr.Top + dr.Height / 2, mx = dr.Left + dr.Width / 2;
                    switch (dir)
                    {
                        case LineDirection.Vertical: g.DrawLine(p, mx, dr.Top, mx, dr.Bottom); break;
                        case LineDirection.Slant: g.DrawLine(p, dr.Left, dr.Bottom, dr.Right, dr.Top); break;
                        case LineDirection.BackSlant: g.DrawLine(p, dr.Left, dr.Top, dr.Right, dr.Bottom); break;
                        default: g.DrawLine(p, dr.Left, my, dr.Right, my); break;
                    }
                }
            });
        }

        void EmitPicture(XRPictureBox pic, RectangleF r)
        {
            var img = pic.Image;
            if (img == null) return;
            var dr = ToDoc(r);
            var mode = pic.Sizing;
            pageItems.Add((g, n, c) =>
            {
                var target = dr;
                if (mode == ImageSizeMode.ZoomImage || mode == ImageSizeMode.Squeeze)
                {
                    float s = Math.Min(dr.Width / img.Width, dr.Height / img.Height);
                    target = new RectangleF(dr.X + (dr.Width - img.Width * s) / 2, dr.Y + (dr.Height - img.Height * s) / 2, img.Width * s, img.Height * s);
                }
                g.DrawImage(img, target);
            });
        }

        void EmitText(XRLabel lbl, RectangleF r)
        {
            var pad = lbl.Padding;
            float pdpi = pad.Dpi > 0 ? pad.Dpi : dpi;
            var inner = new RectangleF(r.X + pad.Left * dpi / pdpi, r.Y + pad.Top * dpi / pdpi,
                Math.Max(0, r.Width - (pad.Left + pad.Right) * dpi / pdpi), Math.Max(0, r.Height - (pad.Top + pad.Bottom) * dpi / pdpi));
            var dr = ToDoc(inner);
            var font = lbl.EffectiveFont;
            var color = lbl.EffectiveForeColor;
            var align = lbl.TextAlignment;
            // CanGrow only turns on wrapping here, and the label and its band keep their set
            // height. DevExpress grows the control to fit its text and pushes the band's height
            // down with it.
            bool wrap = lbl.Multiline || lbl is XRTableCell || lbl.CanGrow;
            if (lbl is XRPageInfo pi)
            {
                var kind = pi.PageInfo;
                string format = pi.Format;
                var now = DateTime.Now;
                pageItems.Add((g, n, c) => DrawText(g, PageInfoText(kind, format, n, c, now), font, color, dr, align, false));
                return;
            }
            string text = lbl.Text;
            if (string.IsNullOrEmpty(text)) return;
            pageItems.Add((g, n, c) => DrawText(g, text, font, color, dr, align, wrap));
        }

        static string PageInfoText(PageInfo kind, string format, int page, int count, DateTime now)
        {
            try
            {
                switch (kind)
                {
                    case PageInfo.DateTime: return string.IsNullOrEmpty(format) ? now.ToString() : string.Format(format, now);
                    case PageInfo.Number: return string.IsNullOrEmpty(format) ? page.ToString() : string.Format(format, page);
                    case PageInfo.NumberOfTotal: return string.IsNullOrEmpty(format) ? page + " / " + count : string.Format(format, page, count);
                    default: return "";
                }
            }
            catch (FormatException) { return format; }
        }

        static void DrawText(Graphics g, string text, Font font, Color color, RectangleF r, TextAlignment align, bool wrap)
        {
            using (var sf = StandInDocument.FormatFor(align, wrap))
            using (var b = new SolidBrush(color))
                g.DrawString(text, font, b, r, sf);
        }
    }
}
