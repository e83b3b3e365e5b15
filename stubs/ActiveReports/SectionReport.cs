// Stands in for GrapeCity ActiveReports' SectionReport (an outside product that cannot be had here): the report
// object the suite's report classes derive from, and Run(), which fires the report's events, binds rows and
// lays the printed sections out on the pages of Document.
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data;
using System.Globalization;
using GrapeCity.ActiveReports.SectionReportModel;
using GrapeCity.ActiveReports.Toolkit.CssStylesheet;
using SectionDocument = GrapeCity.ActiveReports.Document.SectionDocument;

namespace GrapeCity.ActiveReports
{
    public class Field
    {
        public string Name { get; }
        public object Value { get; set; }
        public Field(string name) { Name = name; }
    }

    /// <summary>The report's fields by name; a name not yet known is added empty (as for unbound fields).</summary>
    public class FieldCollection : IEnumerable
    {
        private readonly Dictionary<string, Field> m_fields = new Dictionary<string, Field>(StringComparer.OrdinalIgnoreCase);
        public int Count => m_fields.Count;
        public Field this[string name]
        {
            get
            {
                if (!m_fields.TryGetValue(name, out Field f)) { f = new Field(name); m_fields.Add(name, f); }
                return f;
            }
        }
        public void Add(string name) { _ = this[name]; }
        internal bool Contains(string name) => m_fields.ContainsKey(name);
        internal Dictionary<string, object> Snapshot()
        {
            var d = new Dictionary<string, object>(StringComparer.OrdinalIgnoreCase);
            foreach (var f in m_fields.Values) d[f.Name] = f.Value;
            return d;
        }
        internal void Restore(Dictionary<string, object> values)
        {
            foreach (var kv in values) this[kv.Key].Value = kv.Value;
        }
        public IEnumerator GetEnumerator() => m_fields.Values.GetEnumerator();
    }

    public class SectionReport : Component, ISupportInitialize
    {
        public class FetchEventArgs : EventArgs
        {
            public bool EOF { get; set; }
        }
        public delegate void FetchEventHandler(object sender, FetchEventArgs eArgs);

        public event EventHandler ReportStart;
        public event EventHandler ReportEnd;
        public event EventHandler NoData;
        public event EventHandler PageStart;
        public event EventHandler PageEnd;
        public event FetchEventHandler FetchData;

        public SectionCollection Sections { get; } = new SectionCollection();
        public StyleSheet StyleSheet { get; } = new StyleSheet();
        public Document.Section.PageSettings PageSettings { get; } = new Document.Section.PageSettings();
        public FieldCollection Fields { get; } = new FieldCollection();
        public SectionDocument Document { get; } = new SectionDocument();
        public object DataSource { get; set; }
        public string DataMember { get; set; }
        public bool MasterReport { get; set; }
        public float PrintWidth { get; set; }
        /// <summary>
        /// ScriptLanguage is only stored here and no report script ever runs, unlike ActiveReports,
        /// which runs the report's script in this language.
        /// </summary>
        public string ScriptLanguage { get; set; }
        /// <summary>The number of the page being laid out (1 based) while Run() works.</summary>
        public int PageNumber { get; internal set; }

        public void BeginInit() { }
        public void EndInit() { }

        public void Run() => Run(false);

        public void Run(bool keepLastPage)
        {
            // keepLastPage is ignored in this stub: the pages are always cleared and the last page
            // is always closed. In ActiveReports, the argument keeps the last page open so that
            // more can be added to it.
            Document.Pages.Clear();
            new ReportEngine(this).Run();
        }

        internal void OnReportStart() => ReportStart?.Invoke(this, EventArgs.Empty);
        internal void OnReportEnd() => ReportEnd?.Invoke(this, EventArgs.Empty);
        internal void OnNoData() => NoData?.Invoke(this, EventArgs.Empty);
        internal void OnPageStart() => PageStart?.Invoke(this, EventArgs.Empty);
        internal void OnPageEnd() => PageEnd?.Invoke(this, EventArgs.Empty);
        internal void OnFetchData(FetchEventArgs e) => FetchData?.Invoke(this, e);
    }

    /// <summary>
    /// One run of a report. Rows come from DataSource (DataTable, DataView or DataSet) into Fields, and FetchData
    /// is raised for each with EOF telling whether a row was there; an unbound report prints a detail while its
    /// handler clears EOF. When the handler clears EOF after the last row of a bound report, one more detail with
    /// empty fields is printed (a blank padding slip) and FetchData is raised again.
    /// </summary>
    internal class ReportEngine
    {
        private readonly SectionReport m_rpt;
        private readonly List<DataRow> m_rows = new List<DataRow>();
        private readonly List<DataColumn> m_columns = new List<DataColumn>();
        private bool m_bound;
        private ReportHeader m_rh; private ReportFooter m_rf;
        private PageHeader m_ph; private PageFooter m_pf; private Detail m_detail;
        private readonly List<GroupHeader> m_gh = new List<GroupHeader>();
        private readonly List<GroupFooter> m_gf = new List<GroupFooter>();
        private readonly List<TextBox> m_summaries = new List<TextBox>();
        private readonly Dictionary<TextBox, double> m_accAll = new Dictionary<TextBox, double>();
        private readonly Dictionary<TextBox, double> m_accGroup = new Dictionary<TextBox, double>();
        private readonly List<Document.Page.Item> m_totalPageItems = new List<Document.Page.Item>();
        private readonly string m_normalStyle;

        private float m_pageW, m_pageH, m_mL, m_mR, m_mT, m_mB;
        private Document.Page m_page;
        private float m_y, m_contentTop, m_colTop, m_colMaxY;
        private int m_col;
        private bool m_inColumns, m_newPagePending, m_groupsOpen, m_printingGroupHeaders;

        public ReportEngine(SectionReport rpt)
        {
            m_rpt = rpt;
            var st = rpt.StyleSheet["Normal"];
            m_normalStyle = st?.Style ?? "";
            foreach (Section s in rpt.Sections)
            {
                switch (s)
                {
                    case ReportHeader rh: m_rh = rh; break;
                    case ReportFooter rf: m_rf = rf; break;
                    case PageHeader ph: m_ph = ph; break;
                    case PageFooter pf: m_pf = pf; break;
                    case Detail d: m_detail = d; break;
                    case GroupHeader gh: m_gh.Add(gh); break;
                    case GroupFooter gf: m_gf.Insert(0, gf); break; // footers come innermost first
                }
                foreach (ARControl c in s.Controls)
                    if (c is TextBox tb && tb.SummaryType != SummaryType.None) m_summaries.Add(tb);
            }
            var ps = rpt.PageSettings;
            bool land = ps.Orientation == Document.Section.PageOrientation.Landscape;
            m_pageW = land ? ps.PaperHeight : ps.PaperWidth;
            m_pageH = land ? ps.PaperWidth : ps.PaperHeight;
            m_mL = ps.Margins.Left; m_mR = ps.Margins.Right; m_mT = ps.Margins.Top; m_mB = ps.Margins.Bottom;
        }

        /// <summary>Rows of DataSource as it stands after ReportStart (reports set it there).</summary>
        private void LoadRows()
        {
            DataTable table = null;
            switch (m_rpt.DataSource)
            {
                case DataTable dt: table = dt; m_rows.AddRange(dt.Rows.Cast()); break;
                case DataView dv: table = dv.Table; foreach (DataRowView r in dv) m_rows.Add(r.Row); break;
                case DataSet ds:
                    table = string.IsNullOrEmpty(m_rpt.DataMember) ? (ds.Tables.Count > 0 ? ds.Tables[0] : null) : ds.Tables[m_rpt.DataMember];
                    if (table != null) m_rows.AddRange(table.Rows.Cast());
                    break;
            }
            m_bound = table != null;
            if (table != null) foreach (DataColumn c in table.Columns) m_columns.Add(c);

        }

        public void Run()
        {
            var rpt = m_rpt;
            rpt.PageNumber = 0;
            rpt.OnReportStart();
            LoadRows();
            foreach (var c in m_columns) rpt.Fields.Add(c.ColumnName);

            int rowIndex = 0;
            bool anyDetail = false;
            object[] keys = null;
            while (true)
            {
                var previous = rpt.Fields.Snapshot();
                bool hasRow = rowIndex < m_rows.Count;
                if (m_bound)
                    foreach (var c in m_columns) rpt.Fields[c.ColumnName].Value = hasRow ? m_rows[rowIndex][c] : DBNull.Value;
                var e = new SectionReport.FetchEventArgs { EOF = !hasRow };
                rpt.OnFetchData(e);
                if (e.EOF) { if (m_bound && !hasRow) rpt.Fields.Restore(previous); break; }
                if (hasRow) rowIndex++;

                var newKeys = new object[m_gh.Count];
                for (int i = 0; i < m_gh.Count; i++) newKeys[i] = GroupKey(m_gh[i]);
                int level = 0;
                if (keys != null)
                {
                    level = m_gh.Count;
                    for (int i = 0; i < m_gh.Count; i++)
                        if (!Equals(keys[i], newKeys[i])) { level = i; break; }
                    if (level < m_gh.Count)
                    {
                        var current = rpt.Fields.Snapshot();
                        rpt.Fields.Restore(previous);
                        PrintGroupFooters(level);
                        rpt.Fields.Restore(current);
                    }
                }
                keys = newKeys;
                if (level < m_gh.Count) PrintGroupHeaders(level);
                m_groupsOpen = true;

                foreach (var tb in m_summaries) Accumulate(tb);
                Place(m_detail, true);
                anyDetail = true;
            }

            if (!anyDetail)
            {
                rpt.OnNoData();
                rpt.OnReportEnd();
                return;
            }
            PrintGroupFooters(0);
            m_groupsOpen = false;
            Place(m_rf, false);
            EndPage();
            int total = rpt.Document.Pages.Count;
            foreach (var item in m_totalPageItems) item.Text = TextBox.FormatValue(total, item.Format);
            rpt.OnReportEnd();
        }

        private object GroupKey(GroupHeader gh) =>
            string.IsNullOrEmpty(gh.DataField) ? null : NormalizeKey(Evaluate(gh.DataField));

        private static object NormalizeKey(object v) => v is DBNull ? null : v;

        private void PrintGroupFooters(int level)
        {
            // footers are innermost first; the footer of group i sits at index (count - 1 - i)
            for (int i = m_gh.Count - 1; i >= level; i--)
            {
                int fi = m_gh.Count - 1 - i;
                if (fi < m_gf.Count)
                {
                    Place(m_gf[fi], false);
                    if (m_gf[fi].NewPage == SectionReportModel.NewPage.After || m_gf[fi].NewPage == SectionReportModel.NewPage.BeforeAfter) m_newPagePending = true;
                }
            }
        }

        private void PrintGroupHeaders(int level)
        {
            for (int i = level; i < m_gh.Count; i++)
                foreach (var tb in m_summaries)
                    if (GroupLevel(tb) >= i) m_accGroup[tb] = 0;
            m_printingGroupHeaders = true;
            for (int i = level; i < m_gh.Count; i++) Place(m_gh[i], false);
            m_printingGroupHeaders = false;
        }

        private int GroupLevel(TextBox tb)
        {
            if (!string.IsNullOrEmpty(tb.SummaryGroup))
                for (int i = 0; i < m_gh.Count; i++) if (m_gh[i].Name == tb.SummaryGroup) return i;
            return m_gh.Count - 1;
        }

        private static bool UsesGroup(TextBox tb) =>
            tb.SummaryRunning == SummaryRunning.Group || (tb.SummaryType == SummaryType.SubTotal && tb.SummaryRunning == SummaryRunning.None);

        private void Accumulate(TextBox tb)
        {
            if (tb.SummaryType == SummaryType.PageCount) return;
            object v = string.IsNullOrEmpty(tb.DataField) ? null : Evaluate(tb.DataField);
            double add;
            if (tb.SummaryFunc == SummaryFunc.Count) add = string.IsNullOrEmpty(tb.DataField) || (v != null && !(v is DBNull)) ? 1 : 0;
            else add = ToDouble(v);
            m_accAll.TryGetValue(tb, out double a); m_accAll[tb] = a + add;
            m_accGroup.TryGetValue(tb, out double g); m_accGroup[tb] = g + add;
        }

        /// <summary>Bound text boxes take their field (or "=a+b" expression) value; summaries their total so far.</summary>
        private void Bind(Section s)
        {
            foreach (ARControl c in s.Controls)
            {
                if (!(c is TextBox tb)) continue;
                if (tb.SummaryType == SummaryType.PageCount)
                {
                    if (tb.SummaryRunning != SummaryRunning.None) tb.Value = m_rpt.PageNumber;
                }
                else if (tb.SummaryType != SummaryType.None)
                {
                    var acc = UsesGroup(tb) ? m_accGroup : m_accAll;
                    acc.TryGetValue(tb, out double v);
                    tb.Value = v;
                }
                else if (!string.IsNullOrEmpty(tb.DataField) && (tb.DataField.StartsWith("=") || m_rpt.Fields.Contains(tb.DataField)))
                    tb.Value = Evaluate(tb.DataField);
            }
        }

        private void NewPage()
        {
            if (m_page != null) EndPage();
            m_rpt.PageNumber++;
            m_page = new Document.Page(m_pageW, m_pageH);
            m_rpt.Document.Pages.Add(m_page);
            m_rpt.OnPageStart();
            m_y = m_mT;
            m_inColumns = false; m_col = 0;
            if (m_rpt.PageNumber == 1 && m_rh != null) Emit(m_rh, false);
            if (m_ph != null) Emit(m_ph, false);
            if (m_groupsOpen && !m_printingGroupHeaders)
                foreach (var gh in m_gh)
                    if (gh.RepeatStyle == RepeatStyle.OnPage || gh.RepeatStyle == RepeatStyle.All) Emit(gh, false);
            m_contentTop = m_y;
        }

        private void EndPage()
        {
            if (m_page == null) return;
            if (m_pf != null)
            {
                Bind(m_pf);
                m_pf.OnFormat();
                if (m_pf.Visible) AddItems(m_pf, m_mL, m_pageH - m_mB - m_pf.Height);
            }
            m_rpt.OnPageEnd();
            m_page = null;
        }

        private float Bottom => m_pageH - m_mB - (m_pf != null ? m_pf.Height : 0);

        private void Place(Section s, bool isDetail)
        {
            if (s == null) return;
            if (m_page == null || m_newPagePending) { m_newPagePending = false; NewPage(); }
            if (s == m_rh) return; // printed at the top of the first page
            Emit(s, isDetail);
        }

        /// <summary>Binds and formats the section, then puts its controls at the current position (a new page when it does not fit).</summary>
        private void Emit(Section s, bool isDetail)
        {
            Bind(s);
            s.OnFormat();
            if (!s.Visible) return;
            float h = s.Height;
            int columns = isDetail ? Math.Max(1, m_detail.ColumnCount) : 1;
            // Columns never overlap: a detail wider than one column prints one record across the page.
            foreach (ARControl c in s.Controls) if (columns > 1 && c.Left + c.Width > m_rpt.PrintWidth / columns + 0.001f) columns = 1;
            if (!isDetail && m_inColumns) { m_y = Math.Max(m_y, m_colMaxY); m_inColumns = false; m_col = 0; }
            if (isDetail && columns > 1 && !m_inColumns) { m_inColumns = true; m_col = 0; m_colTop = m_y; m_colMaxY = m_y; }
            if (m_y + h > Bottom + 0.0001f && m_y > m_contentTop + 0.0001f && s != m_ph && s != m_rh)
            {
                if (isDetail && columns > 1 && m_col < columns - 1) { m_col++; m_y = m_colTop; }
                else
                {
                    NewPage();
                    if (isDetail && columns > 1) { m_inColumns = true; m_col = 0; m_colTop = m_y; m_colMaxY = m_y; }
                }
            }
            float colWidth = columns > 1 ? m_rpt.PrintWidth / columns : 0;
            AddItems(s, m_mL + m_col * colWidth, m_y);
            m_y += h;
            if (m_inColumns) m_colMaxY = Math.Max(m_colMaxY, m_y);
        }

        private void AddItems(Section s, float x, float y)
        {
            if (s.BackColor.A != 0)
                m_page.Items.Add(new Document.Page.Item { Kind = Document.Page.ItemKind.Rectangle, Bounds = new System.Drawing.RectangleF(x, y, m_rpt.PrintWidth, s.Height), BackColor = s.BackColor, LineWeight = 0 });
            foreach (ARControl c in s.Controls)
            {
                if (!c.Visible) continue;
                var item = Document.Page.Item.From(c, x, y, m_normalStyle);
                if (item == null) continue;
                m_page.Items.Add(item);
                if (c is TextBox tb && tb.SummaryType == SummaryType.PageCount && tb.SummaryRunning == SummaryRunning.None)
                {
                    item.Format = tb.OutputFormat;
                    m_totalPageItems.Add(item);
                }
            }
        }

        private object Evaluate(string dataField)
        {
            if (dataField.StartsWith("=")) return new Expression(dataField.Substring(1), m_rpt.Fields).Evaluate();
            return m_rpt.Fields.Contains(dataField) ? m_rpt.Fields[dataField].Value : null;
        }

        internal static double ToDouble(object v)
        {
            if (v == null || v is DBNull) return 0;
            if (v is string s) return double.TryParse(s, NumberStyles.Any, CultureInfo.CurrentCulture, out double d) ? d : 0;
            if (v is IConvertible) try { return Convert.ToDouble(v, CultureInfo.InvariantCulture); } catch (FormatException) { return 0; }
            return 0;
        }

        /// <summary>"=a+b*(c-1)": + - * / and parentheses over field names and numbers.</summary>
        private class Expression
        {
            private readonly string m_s; private readonly FieldCollection m_fields; private int m_p;
            public Expression(string s, FieldCollection fields) { m_s = s; m_fields = fields; }
            public object Evaluate() { m_p = 0; return Sum(); }
            private void Skip() { while (m_p < m_s.Length && char.IsWhiteSpace(m_s[m_p])) m_p++; }
            private double Sum()
            {
                double v = Product();
                for (Skip(); m_p < m_s.Length && (m_s[m_p] == '+' || m_s[m_p] == '-'); Skip())
                { char op = m_s[m_p++]; double r = Product(); v = op == '+' ? v + r : v - r; }
                return v;
            }
            private double Product()
            {
                double v = Atom();
                for (Skip(); m_p < m_s.Length && (m_s[m_p] == '*' || m_s[m_p] == '/'); Skip())
                { char op = m_s[m_p++]; double r = Atom(); v = op == '*' ? v * r : v / r; }
                return v;
            }
            private double Atom()
            {
                Skip();
                if (m_p >= m_s.Length) return 0;
                if (m_s[m_p] == '(') { m_p++; double v = Sum(); Skip(); if (m_p < m_s.Length && m_s[m_p] == ')') m_p++; return v; }
                if (m_s[m_p] == '-') { m_p++; return -Atom(); }
                int start = m_p;
                while (m_p < m_s.Length && "+-*/() \t".IndexOf(m_s[m_p]) < 0) m_p++;
                string token = m_s.Substring(start, m_p - start).Trim('[', ']');
                if (double.TryParse(token, NumberStyles.Float, CultureInfo.InvariantCulture, out double n)) return n;
                return ToDouble(m_fields[token].Value);
            }
        }
    }

    internal static class RowExtensions
    {
        public static IEnumerable<DataRow> Cast(this DataRowCollection rows)
        {
            foreach (DataRow r in rows) yield return r;
        }
    }
}
