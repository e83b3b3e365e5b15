// Stands in for FarPoint Spread for Windows Forms (FarPoint.Win.Spread), an outside product that cannot be had here.
// The sheet model: cells, rows, columns, headers and cell types, as 002 uses them.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Globalization;

namespace FarPoint.Win.Spread.Model
{
    public enum ReferenceStyle { A1, R1C1 }
}

namespace FarPoint.Win.Spread.CellType
{
    public interface ICellType
    {
        string Format(object value);
        object Parse(string text);
    }

    public class TextCellType : ICellType
    {
        public string Format(object value) => value == null || value is DBNull ? "" : Convert.ToString(value);
        public object Parse(string text) => text;
    }

    public class CurrencyCellType : ICellType
    {
        public int DecimalPlaces { get; set; } = 2;
        public decimal MaximumValue { get; set; } = 99999999999999m;
        public decimal MinimumValue { get; set; } = -99999999999999m;
        public bool ShowCurrencySymbol { get; set; } = true;
        public bool ShowSeparator { get; set; }

        public string Format(object value)
        {
            if (value == null || value is DBNull) return "";
            decimal d;
            if (value is IConvertible && !(value is string)) d = Convert.ToDecimal(value, CultureInfo.InvariantCulture);
            else if (!decimal.TryParse(Convert.ToString(value), NumberStyles.Number, CultureInfo.CurrentCulture, out d)) return Convert.ToString(value);
            string s = d.ToString((ShowSeparator ? "N" : "F") + DecimalPlaces, CultureInfo.CurrentCulture);
            return ShowCurrencySymbol ? CultureInfo.CurrentCulture.NumberFormat.CurrencySymbol + s : s;
        }

        public object Parse(string text)
        {
            text = (text ?? "").Replace(CultureInfo.CurrentCulture.NumberFormat.CurrencySymbol, "").Trim();
            if (text.Length == 0) return null;
            if (!decimal.TryParse(text, NumberStyles.Number, CultureInfo.CurrentCulture, out var d)) return null;
            return Math.Max(MinimumValue, Math.Min(MaximumValue, Math.Round(d, DecimalPlaces)));
        }
    }

    /// <summary>Header drawing settings; kept as set.</summary>
    public class EnhancedColumnHeaderRenderer
    {
        public string Name { get; set; }
        public Color BackColor { get; set; }
        public Color ForeColor { get; set; }
        public Color ActiveBackgroundColor { get; set; }
        public Color SelectedActiveBackgroundColor { get; set; }
        public Color SelectedBackgroundColor { get; set; }
        public Color SelectedGridLineColor { get; set; }
        public Color NormalGridLineColor { get; set; }
        public double TextRotationAngle { get; set; }
    }
}

namespace FarPoint.Win.Spread
{
    using FarPoint.Win.Spread.CellType;

    internal class CellData
    {
        public object Value;
        public ICellType CellType;
        public bool? Locked;
        public Color? BackColor;
        public CellHorizontalAlignment? HAlign;
        public CellVerticalAlignment? VAlign;
        public int ColumnSpan = 1, RowSpan = 1;
    }

    /// <summary>A cell, or a block of cells (Cells(r1, c1, r2, c2)); setting a property sets it on every cell of the block.</summary>
    public class Cell
    {
        readonly Func<int, int, bool, CellData> data;
        readonly Action changed;
        readonly Func<int, int, string> text;
        readonly int r1, c1, r2, c2;
        internal Cell(Func<int, int, bool, CellData> data, Action changed, Func<int, int, string> text, int r1, int c1, int r2, int c2)
        { this.data = data; this.changed = changed; this.text = text; this.r1 = r1; this.c1 = c1; this.r2 = r2; this.c2 = c2; }

        void Set(Action<CellData> a)
        {
            for (int r = r1; r <= r2; r++) for (int c = c1; c <= c2; c++) a(data(r, c, true));
            changed();
        }
        CellData First => data(r1, c1, false);

        public object Value { get => First?.Value; set => Set(d => d.Value = value); }
        public ICellType CellType { get => First?.CellType; set => Set(d => d.CellType = value); }
        public bool Locked { get => First?.Locked ?? false; set => Set(d => d.Locked = value); }
        public Color BackColor { get => First?.BackColor ?? Color.Empty; set => Set(d => d.BackColor = value); }
        public CellHorizontalAlignment HorizontalAlignment { get => First?.HAlign ?? CellHorizontalAlignment.General; set => Set(d => d.HAlign = value); }
        public CellVerticalAlignment VerticalAlignment { get => First?.VAlign ?? CellVerticalAlignment.General; set => Set(d => d.VAlign = value); }
        /// <summary>
        /// On sheet cells a span set here is only stored. Drawing and the editing block go by
        /// AddSpanCell instead, so the cells stay apart, whereas Spread merges them when ColumnSpan
        /// or RowSpan is set. Column header cells do draw these spans.
        /// </summary>
        public int ColumnSpan { get => First?.ColumnSpan ?? 1; set => Set(d => d.ColumnSpan = value); }
        public int RowSpan { get => First?.RowSpan ?? 1; set => Set(d => d.RowSpan = value); }
    }

    public class Cells
    {
        readonly Func<int, int, int, int, Cell> make;
        internal Cells(Func<int, int, int, int, Cell> make) { this.make = make; }
        public Cell Get(int row, int column) => make(row, column, row, column);
        public Cell this[int row, int column, int row2, int column2] => make(row, column, row2, column2);
    }

    public class Row
    {
        internal readonly List<int> Index = new List<int>();
        readonly Action changed;
        readonly Func<int, RowData> data;
        internal Row(Func<int, RowData> data, Action changed, int from, int to) { this.data = data; this.changed = changed; for (int i = from; i <= to; i++) Index.Add(i); }
        public float Height { get => data(Index[0]).Height; set { foreach (var i in Index) data(i).Height = value; changed(); } }
        public bool Visible { get => data(Index[0]).Visible; set { foreach (var i in Index) data(i).Visible = value; changed(); } }
    }

    internal class RowData { public float Height = 20f; public bool Visible = true; }

    internal class ColumnData
    {
        public float Width = 60f;
        public bool Visible = true, Resizable = true;
        public bool? Locked;
        public string Label;
        public ICellType CellType;
        public CellHorizontalAlignment? HAlign;
        public CellVerticalAlignment? VAlign;
    }

    public class Column
    {
        internal readonly ColumnData D;
        readonly Action changed;
        internal Column(ColumnData d, Action changed) { D = d; this.changed = changed; }
        public float Width { get => D.Width; set { D.Width = value; changed(); } }
        /// <summary>
        /// Stored only. The grid never reads this value, so the user can still drag the column's
        /// width, which Spread blocks when Resizable is false.
        /// </summary>
        public bool Resizable { get => D.Resizable; set => D.Resizable = value; }
        public bool Locked { get => D.Locked ?? false; set { D.Locked = value; changed(); } }
        public string Label { get => D.Label; set { D.Label = value; changed(); } }
        public ICellType CellType { get => D.CellType; set { D.CellType = value; changed(); } }
        public CellHorizontalAlignment HorizontalAlignment { get => D.HAlign ?? CellHorizontalAlignment.General; set { D.HAlign = value; changed(); } }
        public CellVerticalAlignment VerticalAlignment { get => D.VAlign ?? CellVerticalAlignment.General; set { D.VAlign = value; changed(); } }
    }

    public class Rows
    {
        readonly Func<int, RowData> data;
        readonly Action changed;
        internal Rows(Func<int, RowData> data, Action changed, RowData def) { this.data = data; this.changed = changed; Default = new Row(i => def, changed, 0, 0); }
        public Row Default { get; }
        public Row Get(int row) => new Row(data, changed, row, row);
        public Row this[int row] => Get(row);
        public Row this[int row, int row2] => new Row(data, changed, row, row2);
    }

    public class Columns
    {
        readonly Func<int, ColumnData> data;
        readonly Action changed;
        internal Columns(Func<int, ColumnData> data, Action changed, ColumnData def) { this.data = data; this.changed = changed; Default = new Column(def, changed); }
        public Column Default { get; }
        public Column Get(int column) => new Column(data(column), changed);
    }

    public class RowHeader
    {
        readonly Action changed;
        bool visible = true;
        int columnCount = 1;
        /// <summary>
        /// Every row-header column index gives this one shared settings object, and no width from
        /// it reaches the grid, whose row header keeps the 40 pixels FpSpread sets. Spread keeps
        /// each row-header column apart and sizes the header from their widths.
        /// </summary>
        internal RowHeader(Action changed) { this.changed = changed; Columns = new Columns(i => def, changed, def); }
        readonly ColumnData def = new ColumnData();
        public bool Visible { get => visible; set { visible = value; changed(); } }
        public int ColumnCount { get => columnCount; set { columnCount = value; changed(); } }
        public Columns Columns { get; }
    }

    public class ColumnHeader
    {
        readonly Action changed;
        readonly Dictionary<long, CellData> cells = new Dictionary<long, CellData>();
        readonly List<RowData> rows = new List<RowData>();
        int rowCount;
        internal ColumnHeader(Action changed)
        {
            this.changed = changed;
            RowCount = 1;
            Cells = new Cells((r1, c1, r2, c2) => new Cell(Cell, changed, null, r1, c1, r2, c2));
            // The Default row given here is a separate object from the rows list, so its height
            // never reaches a header row. In Spread, ColumnHeader.Rows.Default sets the height of
            // header rows that are not set one by one.
            Rows = new Rows(r => rows[r], changed, new RowData());
        }
        internal CellData Cell(int r, int c, bool create)
        {
            long k = ((long)r << 32) | (uint)c;
            if (!cells.TryGetValue(k, out var d) && create) cells[k] = d = new CellData();
            return d;
        }
        internal CellData Data(int r, int c) => Cell(r, c, false);
        internal bool CoveredBy(int r, int c)
        {
            foreach (var kv in cells)
            {
                int ar = (int)(kv.Key >> 32), ac = (int)(kv.Key & 0xffffffff);
                if ((ar != r || ac != c) && r >= ar && r < ar + kv.Value.RowSpan && c >= ac && c < ac + kv.Value.ColumnSpan) return true;
            }
            return false;
        }
        internal bool Visible { get; set; } = true;
        public int RowCount
        {
            get => rowCount;
            set { rowCount = value; while (rows.Count < value) rows.Add(new RowData()); changed(); }
        }
        public Cells Cells { get; }
        public Rows Rows { get; }
    }

    /// <summary>One sheet of a FpSpread.</summary>
    public class SheetView : ISupportInitialize
    {
        /// <summary>
        /// The sheet's shape and fixed contents, as a form's resources hold them (converted from a string, see DocumentModelsConverter).
        /// </summary>
        [TypeConverter(typeof(DocumentModelsConverter))]
        public class DocumentModels
        {
            public int RowCount, ColumnCount;
            public readonly List<string> ColumnLabels = new List<string>();
            public readonly List<float> ColumnWidths = new List<float>();
            public readonly List<Tuple<int, int, string>> Values = new List<Tuple<int, int, string>>();
        }

        /// <summary>
        /// "rows,columns" then optional parts separated by '|': "H:label,label,…" (column header labels), "W:width,…" (column widths),
        /// "R&lt;n&gt;:v,v,…" (row n from column 0), "C&lt;n&gt;:v,v,…" (column n from row 0); an empty item leaves the cell empty.
        /// </summary>
        public class DocumentModelsConverter : TypeConverter
        {
            public override bool CanConvertFrom(ITypeDescriptorContext context, Type sourceType) => sourceType == typeof(string) || base.CanConvertFrom(context, sourceType);
            public override object ConvertFrom(ITypeDescriptorContext context, CultureInfo culture, object value)
            {
                if (!(value is string s)) return base.ConvertFrom(context, culture, value);
                var m = new DocumentModels();
                var parts = s.Split('|');
                var shape = parts[0].Split(',');
                m.RowCount = int.Parse(shape[0].Trim(), CultureInfo.InvariantCulture);
                m.ColumnCount = int.Parse(shape[1].Trim(), CultureInfo.InvariantCulture);
                for (int i = 1; i < parts.Length; i++)
                {
                    int colon = parts[i].IndexOf(':');
                    string key = parts[i].Substring(0, colon).Trim();
                    var items = parts[i].Substring(colon + 1).Split(',');
                    if (key == "H") m.ColumnLabels.AddRange(items);
                    else if (key == "W") foreach (var w in items) m.ColumnWidths.Add(float.Parse(w, CultureInfo.InvariantCulture));
                    else
                    {
                        int n = int.Parse(key.Substring(1), CultureInfo.InvariantCulture);
                        for (int j = 0; j < items.Length; j++)
                            if (items[j].Length > 0) m.Values.Add(key[0] == 'R' ? Tuple.Create(n, j, items[j]) : Tuple.Create(j, n, items[j]));
                    }
                }
                return m;
            }
        }

        readonly Dictionary<long, CellData> cells = new Dictionary<long, CellData>();
        readonly List<RowData> rows = new List<RowData>();
        readonly List<ColumnData> columns = new List<ColumnData>();
        RowData defRow;
        ColumnData defColumn;
        readonly Dictionary<long, System.Drawing.Size> spans = new Dictionary<long, System.Drawing.Size>();
        int rowCount, columnCount, frozenRowCount, initDepth;
        OperationMode operationMode;
        FpSpread owner;

        public SheetView() { Reset(); }

        internal FpSpread Owner { get => owner; set => owner = value; }
        internal bool Initializing => initDepth > 0;
        void Changed() { if (initDepth == 0 && owner != null && owner.ActiveSheet == this) owner.Rebuild(); }
        void Repaint() { if (initDepth == 0 && owner != null && owner.ActiveSheet == this) owner.Invalidate(); }

        public void BeginInit() { initDepth++; }
        public void EndInit() { if (--initDepth == 0) Changed(); }

        /// <summary>Back to an empty sheet of the default size (500 rows, 26 columns).</summary>
        public void Reset()
        {
            initDepth++;
            cells.Clear(); rows.Clear(); columns.Clear(); spans.Clear();
            defRow = new RowData(); defColumn = new ColumnData();
            Rows = new Rows(r => RowAt(r), Changed, defRow);
            Columns = new Columns(c => ColumnAt(c), Changed, defColumn);
            Cells = new Cells((r1, c1, r2, c2) => new Cell(CellAt, Repaint, GetText, r1, c1, r2, c2));
            RowHeader = new RowHeader(Changed);
            ColumnHeader = new ColumnHeader(Changed);
            operationMode = OperationMode.Normal;
            frozenRowCount = 0;
            RowCount = 500;
            ColumnCount = 26;
            initDepth--;
            Changed();
        }

        /// <summary>
        /// Each row copies the default's height and visibility when it is first reached, and Reset
        /// reaches all 500 rows at once. So a later change to Rows.Default touches no existing row,
        /// whereas in Spread the default keeps applying to rows not set one by one.
        /// </summary>
        RowData RowAt(int r) { while (rows.Count <= r) rows.Add(new RowData { Height = defRow.Height, Visible = defRow.Visible }); return rows[r]; }
        /// <summary>
        /// Only the width is copied from the default column. Cell type, lock and alignment lookups
        /// read the per-column data, never the default, so Columns.Default settings other than an
        /// early width never reach the sheet's cells. In Spread they apply to every column not set
        /// on its own.
        /// </summary>
        ColumnData ColumnAt(int c) { while (columns.Count <= c) columns.Add(new ColumnData { Width = defColumn.Width }); return columns[c]; }
        CellData CellAt(int r, int c, bool create)
        {
            long k = ((long)r << 32) | (uint)c;
            if (!cells.TryGetValue(k, out var d) && create) cells[k] = d = new CellData();
            return d;
        }

        public string SheetName { get; set; }
        public Model.ReferenceStyle ReferenceStyle { get; set; }
        public Color SelectionBackColor { get; set; } = SystemColors.Highlight;
        public SelectionStyles SelectionStyle { get; set; }
        public int RowCount { get => rowCount; set { rowCount = value; RowAt(value - 1); Changed(); } }
        public int ColumnCount { get => columnCount; set { columnCount = value; ColumnAt(value - 1); Changed(); } }
        public int FrozenRowCount { get => frozenRowCount; set { frozenRowCount = value; Changed(); } }
        public OperationMode OperationMode { get => operationMode; set { operationMode = value; Changed(); } }
        public Rows Rows { get; private set; }
        public Columns Columns { get; private set; }
        public Cells Cells { get; private set; }
        public RowHeader RowHeader { get; private set; }
        public ColumnHeader ColumnHeader { get; private set; }

        public DocumentModels Models
        {
            set
            {
                if (value == null) return;
                initDepth++;
                RowCount = value.RowCount;
                ColumnCount = value.ColumnCount;
                for (int c = 0; c < value.ColumnLabels.Count; c++) if (value.ColumnLabels[c].Length > 0) ColumnAt(c).Label = value.ColumnLabels[c];
                for (int c = 0; c < value.ColumnWidths.Count; c++) ColumnAt(c).Width = value.ColumnWidths[c];
                foreach (var v in value.Values) CellAt(v.Item1, v.Item2, true).Value = v.Item3;
                initDepth--;
                Changed();
            }
        }

        internal ICellType TypeAt(int r, int c) => CellAt(r, c, false)?.CellType ?? (c < columns.Count ? columns[c].CellType : null);
        internal bool IsNumeric(int r, int c) => TypeAt(r, c) is CurrencyCellType;
        internal bool IsLocked(int r, int c) => CellAt(r, c, false)?.Locked ?? (c < columns.Count ? columns[c].Locked : null) ?? false;
        internal (Color? back, CellHorizontalAlignment h, CellVerticalAlignment v) StyleAt(int r, int c)
        {
            var d = CellAt(r, c, false);
            var col = c < columns.Count ? columns[c] : defColumn;
            return (d?.BackColor, d?.HAlign ?? col.HAlign ?? CellHorizontalAlignment.General, d?.VAlign ?? col.VAlign ?? CellVerticalAlignment.General);
        }
        internal string DefaultLabel(int c)
        {
            if (c < columns.Count && columns[c].Label != null) return columns[c].Label;
            if (ReferenceStyle == Model.ReferenceStyle.R1C1) return (c + 1).ToString(CultureInfo.InvariantCulture);
            string s = "";
            for (int n = c + 1; n > 0; n = (n - 1) / 26) s = (char)('A' + (n - 1) % 26) + s;
            return s;
        }

        public object GetValue(int row, int column) => CellAt(row, column, false)?.Value;
        public void SetValue(int row, int column, object value) { CellAt(row, column, true).Value = value is DBNull ? null : value; Repaint(); }

        /// <summary>The value as its cell type shows it.</summary>
        internal string GetText(int row, int column)
        {
            var v = GetValue(row, column);
            var t = TypeAt(row, column);
            return t != null ? t.Format(v) : Convert.ToString(v, CultureInfo.CurrentCulture) ?? "";
        }

        /// <summary>Sets the cell from text, read as its cell type reads it.</summary>
        public void SetText(int row, int column, string text)
        {
            var t = TypeAt(row, column);
            CellAt(row, column, true).Value = t != null ? t.Parse(text) : text;
            Repaint();
        }

        public void SetRowVisible(int row, bool visible) { RowAt(row).Visible = visible; if (initDepth == 0 && owner != null && owner.ActiveSheet == this) owner.RowChanged(row); }
        public bool GetRowVisible(int row) => RowAt(row).Visible;

        public void AddSpanCell(int row, int column, int rowCount, int columnCount) { spans[((long)row << 32) | (uint)column] = new System.Drawing.Size(columnCount, rowCount); Repaint(); }
        public void RemoveSpanCell(int row, int column) { spans.Remove(((long)row << 32) | (uint)column); Repaint(); }

        internal IEnumerable<KeyValuePair<System.Drawing.Point, System.Drawing.Size>> Spans()
        {
            foreach (var kv in spans) yield return new KeyValuePair<System.Drawing.Point, System.Drawing.Size>(new System.Drawing.Point((int)(kv.Key & 0xffffffff), (int)(kv.Key >> 32)), kv.Value);
        }
        internal System.Drawing.Point? CoveredBy(int r, int c)
        {
            foreach (var kv in spans)
            {
                int ar = (int)(kv.Key >> 32), ac = (int)(kv.Key & 0xffffffff);
                if ((ar != r || ac != c) && r >= ar && r < ar + kv.Value.Height && c >= ac && c < ac + kv.Value.Width) return new System.Drawing.Point(ac, ar);
            }
            return null;
        }
    }
}
