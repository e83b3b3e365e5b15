// Stands in for FarPoint Spread for Windows Forms (FarPoint.Win.Spread), an outside product that cannot be had here.
// Only the members that 002 (SLY9200_保険率所得税率マスタ) calls, built on a Windows Forms DataGridView.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Globalization;
using System.Windows.Forms;

namespace FarPoint.Win.Spread
{
    public enum CellHorizontalAlignment { General, Left, Center, Right }
    public enum CellVerticalAlignment { General, Top, Center, Bottom }
    public enum ScrollBarPolicy { AsNeeded, Always, Never }
    public enum SelectionStyles { None, SelectionColors }
    public enum OperationMode { Normal, ReadOnly, RowMode, SingleSelect, MultiSelect, ExtendedSelect }
    public enum InputMapMode { WhenFocused, WhenAncestorOfFocused }

    public class CustomFocusIndicatorRenderer
    {
        public Bitmap Image { get; }
        public int Thickness { get; }
        public CustomFocusIndicatorRenderer(Bitmap image, int thickness) { Image = image; Thickness = thickness; }
    }

    public sealed class Keystroke
    {
        public Keys KeyCode { get; }
        public Keys Modifiers { get; }
        public Keystroke(Keys keyCode, Keys modifiers) { KeyCode = keyCode; Modifiers = modifiers; }
        public override bool Equals(object o) => o is Keystroke k && k.KeyCode == KeyCode && k.Modifiers == Modifiers;
        public override int GetHashCode() => (int)KeyCode ^ ((int)Modifiers << 1);
    }

    public enum SpreadActions { MoveToNextRow }

    public class InputMap
    {
        readonly Dictionary<Keystroke, object> map = new Dictionary<Keystroke, object>();
        public void Put(Keystroke k, object action) { map[k] = action; }
        public object Get(Keystroke k) => map.TryGetValue(k, out var a) ? a : null;
    }

    public class ChangeEventArgs : EventArgs
    {
        public int Row { get; }
        /// <summary>
        /// Carries only the row, unlike Spread's ChangeEventArgs, which also gives the column and
        /// the view.
        /// </summary>
        public ChangeEventArgs(int row) { Row = row; }
    }
    public delegate void ChangeEventHandler(object sender, ChangeEventArgs e);

    public class SheetViewCollection
    {
        readonly FpSpread owner;
        readonly List<SheetView> list = new List<SheetView>();
        internal SheetViewCollection(FpSpread owner) { this.owner = owner; }
        public int Count => list.Count;
        public SheetView this[int i] => list[i];
        public void Add(SheetView s) { list.Add(s); s.Owner = owner; if (list.Count == 1) owner.ActiveSheet = s; }
        public void AddRange(SheetView[] sheets) { foreach (var s in sheets) Add(s); }
    }

    /// <summary>The grid control: shows its active sheet, raises Change when the user edits a cell.</summary>
    public class FpSpread : DataGridView
    {
        SheetView active;
        readonly Dictionary<InputMapMode, InputMap> inputMaps = new Dictionary<InputMapMode, InputMap>();
        ScrollBarPolicy hPolicy = ScrollBarPolicy.AsNeeded, vPolicy = ScrollBarPolicy.AsNeeded;
        int topRow;

        public event ChangeEventHandler Change;

        public FpSpread()
        {
            Sheets = new SheetViewCollection(this);
            VirtualMode = true;
            AllowUserToAddRows = false;
            AllowUserToDeleteRows = false;
            AllowUserToResizeRows = false;
            AllowUserToOrderColumns = false;
            SelectionMode = DataGridViewSelectionMode.CellSelect;
            ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing;
            RowHeadersWidthSizeMode = DataGridViewRowHeadersWidthSizeMode.DisableResizing;
            RowHeadersWidth = 40;
            EditMode = DataGridViewEditMode.EditOnKeystrokeOrF2;
            DefaultCellStyle.SelectionForeColor = Color.Black;
            foreach (InputMapMode m in Enum.GetValues(typeof(InputMapMode))) inputMaps[m] = new InputMap();
        }

        public SheetViewCollection Sheets { get; }
        public SheetView ActiveSheet { get => active; set { active = value; if (value != null) { value.Owner = this; if (!value.Initializing) Rebuild(); } } }
        public bool EditModeReplace { get; set; }
        /// <summary>
        /// Stored only; nothing here draws with it, whereas Spread draws the focus indicator with
        /// the given renderer.
        /// </summary>
        public CustomFocusIndicatorRenderer FocusRenderer { get; set; }
        public ScrollBarPolicy HorizontalScrollBarPolicy { get => hPolicy; set { hPolicy = value; SetScrollBars(); } }
        public ScrollBarPolicy VerticalScrollBarPolicy { get => vPolicy; set { vPolicy = value; SetScrollBars(); } }
        public InputMap GetInputMap(InputMapMode mode) => inputMaps[mode];
        public void SetViewportTopRow(int rowViewport, int columnViewport, int row) { topRow = row; ShowTopRow(); }
        /// <summary>
        /// Does nothing here, unlike Spread, which makes the given viewport the active one.
        /// </summary>
        public void SetActiveViewport(int rowViewport, int columnViewport, int row) { }

        void SetScrollBars()
        {
            // AsNeeded and Always both give a bar that the grid shows only when the content
            // overflows, whereas Spread keeps an Always bar on screen.
            bool h = hPolicy != ScrollBarPolicy.Never, v = vPolicy != ScrollBarPolicy.Never;
            ScrollBars = h && v ? ScrollBars.Both : h ? ScrollBars.Horizontal : v ? ScrollBars.Vertical : ScrollBars.None;
        }

        void ShowTopRow()
        {
            try { if (IsHandleCreated && topRow < RowCount && Rows[topRow].Visible && !Rows[topRow].Frozen) FirstDisplayedScrollingRowIndex = topRow; }
            catch (InvalidOperationException) { }
        }

        int HeaderHeight()
        {
            if (active == null || !active.ColumnHeader.Visible) return 0;
            int h = 0;
            for (int r = 0; r < active.ColumnHeader.RowCount; r++) h += (int)active.ColumnHeader.Rows.Get(r).Height;
            return Math.Max(h, 4);
        }

        /// <summary>Brings the grid in line with the active sheet's shape (rows, columns, sizes, visibility).</summary>
        internal void Rebuild()
        {
            if (active == null) return;
            var s = active;
            if (ColumnCount != s.ColumnCount || RowCount != s.RowCount)
            {
                Rows.Clear();
                if (ColumnCount != s.ColumnCount)
                {
                    Columns.Clear();
                    for (int c = 0; c < s.ColumnCount; c++)
                        Columns.Add(new DataGridViewTextBoxColumn { SortMode = DataGridViewColumnSortMode.NotSortable });
                }
                if (s.RowCount > 0) RowCount = s.RowCount;
            }
            for (int c = 0; c < s.ColumnCount; c++)
            {
                var col = s.Columns.Get(c);
                Columns[c].Width = Math.Max(2, (int)col.Width);
            }
            int frozen = Math.Min(s.FrozenRowCount, s.RowCount);
            for (int r = 0; r < s.RowCount; r++)
            {
                var row = s.Rows.Get(r);
                var gr = Rows[r];
                gr.Height = Math.Max(3, (int)row.Height);
                gr.Frozen = r < frozen;
                SyncVisible(r, row.Visible);
                if (RowHeadersVisible) gr.HeaderCell.Value = (r + 1).ToString();
            }
            ColumnHeadersVisible = s.ColumnHeader.Visible;
            if (ColumnHeadersVisible) ColumnHeadersHeight = HeaderHeight();
            RowHeadersVisible = s.RowHeader.Visible && s.RowHeader.ColumnCount > 0;
            // Of the operation modes, only ReadOnly has an effect. RowMode and the select modes
            // leave the grid in cell selection, whereas in Spread they change how rows are
            // selected and whether cells can be edited.
            ReadOnly = s.OperationMode == OperationMode.ReadOnly;
            if (s.SelectionStyle == SelectionStyles.SelectionColors) DefaultCellStyle.SelectionBackColor = s.SelectionBackColor;
            ShowTopRow();
            Invalidate();
        }

        void SyncVisible(int r, bool visible)
        {
            if (Rows[r].Visible == visible) return;
            if (!visible && CurrentCellAddress.Y == r) CurrentCell = null;
            Rows[r].Visible = visible;
        }

        internal void RowChanged(int r) { if (active != null && r < RowCount) SyncVisible(r, active.GetRowVisible(r)); }

        protected override void OnHandleCreated(EventArgs e) { base.OnHandleCreated(e); ShowTopRow(); }

        protected override void OnCellValueNeeded(DataGridViewCellValueEventArgs e)
        {
            if (active != null && e.RowIndex < active.RowCount && e.ColumnIndex < active.ColumnCount) e.Value = active.GetText(e.RowIndex, e.ColumnIndex);
            base.OnCellValueNeeded(e);
        }

        protected override void OnCellValuePushed(DataGridViewCellValueEventArgs e)
        {
            base.OnCellValuePushed(e);
            if (active == null) return;
            active.SetText(e.RowIndex, e.ColumnIndex, Convert.ToString(e.Value, CultureInfo.CurrentCulture) ?? "");
            Change?.Invoke(this, new ChangeEventArgs(e.RowIndex));
        }

        protected override void OnCellBeginEdit(DataGridViewCellCancelEventArgs e)
        {
            if (active == null || active.OperationMode == OperationMode.ReadOnly || active.IsLocked(e.RowIndex, e.ColumnIndex) || active.CoveredBy(e.RowIndex, e.ColumnIndex) != null) e.Cancel = true;
            base.OnCellBeginEdit(e);
        }

        protected override void OnEditingControlShowing(DataGridViewEditingControlShowingEventArgs e)
        {
            base.OnEditingControlShowing(e);
            if (EditModeReplace && e.Control is TextBox tb) tb.SelectAll();
        }

        protected override void OnCellFormatting(DataGridViewCellFormattingEventArgs e)
        {
            base.OnCellFormatting(e);
            if (active == null || e.RowIndex < 0 || e.ColumnIndex < 0) return;
            var st = active.StyleAt(e.RowIndex, e.ColumnIndex);
            if (st.back.HasValue) e.CellStyle.BackColor = st.back.Value;
            e.CellStyle.Alignment = Align(st.h, st.v, active.IsNumeric(e.RowIndex, e.ColumnIndex));
        }

        static DataGridViewContentAlignment Align(CellHorizontalAlignment h, CellVerticalAlignment v, bool numeric)
        {
            if (h == CellHorizontalAlignment.General) h = numeric ? CellHorizontalAlignment.Right : CellHorizontalAlignment.Left;
            int col = h == CellHorizontalAlignment.Center ? 1 : h == CellHorizontalAlignment.Right ? 2 : 0;
            int row = v == CellVerticalAlignment.Top ? 0 : v == CellVerticalAlignment.Bottom ? 2 : 1;
            return (DataGridViewContentAlignment)(1 << (row * 4 + col));
        }

        // Spanned cells: the covered cells paint nothing, the anchor's span is drawn over them in OnPaint.
        protected override void OnCellPainting(DataGridViewCellPaintingEventArgs e)
        {
            if (active == null) { base.OnCellPainting(e); return; }
            if (e.RowIndex == -1 && e.ColumnIndex >= 0) { e.Handled = true; return; } // drawn in OnPaint
            if (e.RowIndex >= 0 && e.ColumnIndex >= 0 && active.CoveredBy(e.RowIndex, e.ColumnIndex) != null) { e.Handled = true; return; }
            base.OnCellPainting(e);
        }

        void PaintSpans(Graphics g)
        {
            foreach (var sp in active.Spans())
            {
                int r = sp.Key.Y, c0 = sp.Key.X;
                if (r >= RowCount || c0 >= ColumnCount || !Rows[r].Visible) continue;
                Rectangle rect = Rectangle.Empty;
                // Only the anchor row is drawn over, because a span's height is ignored here.
                // Cells covered in the rows below paint nothing, while Spread draws the merged
                // block across all its rows.
                for (int c = c0; c < c0 + sp.Value.Width && c < ColumnCount; c++)
                {
                    var cr = GetCellDisplayRectangle(c, r, false);
                    if (cr.Width > 0) rect = rect.IsEmpty ? cr : Rectangle.Union(rect, cr);
                }
                if (rect.IsEmpty) continue;
                var cell = this[c0, r];
                var style = cell.InheritedStyle;
                var fe = new DataGridViewCellFormattingEventArgs(c0, r, active.GetText(r, c0), typeof(string), style.Clone());
                OnCellFormatting(fe);
                bool sel = cell.Selected;
                using (var b = new SolidBrush(sel ? fe.CellStyle.SelectionBackColor : fe.CellStyle.BackColor)) g.FillRectangle(b, rect.X, rect.Y, rect.Width - 1, rect.Height - 1);
                using (var p = new Pen(GridColor)) { g.DrawLine(p, rect.Right - 1, rect.Y, rect.Right - 1, rect.Bottom - 1); g.DrawLine(p, rect.X, rect.Bottom - 1, rect.Right - 1, rect.Bottom - 1); }
                TextRenderer.DrawText(g, Convert.ToString(fe.Value), fe.CellStyle.Font ?? Font, Rectangle.Inflate(rect, -2, 0), sel ? fe.CellStyle.SelectionForeColor : fe.CellStyle.ForeColor, Flags(fe.CellStyle.Alignment));
            }
        }

        static TextFormatFlags Flags(DataGridViewContentAlignment a)
        {
            var f = TextFormatFlags.SingleLine | TextFormatFlags.EndEllipsis;
            string n = a.ToString();
            if (n.EndsWith("Center")) f |= TextFormatFlags.HorizontalCenter; else if (n.EndsWith("Right")) f |= TextFormatFlags.Right;
            if (n.StartsWith("Middle")) f |= TextFormatFlags.VerticalCenter; else if (n.StartsWith("Bottom")) f |= TextFormatFlags.Bottom;
            return f;
        }

        // The sheet's column header: several rows, cells spanning rows and columns.
        protected override void OnPaint(PaintEventArgs e)
        {
            base.OnPaint(e);
            if (active == null) return;
            PaintSpans(e.Graphics);
            if (!ColumnHeadersVisible) return;
            var h = active.ColumnHeader;
            int x0 = RowHeadersVisible ? RowHeadersWidth : 0;
            var xs = new int[ColumnCount + 1];
            xs[0] = x0 - HorizontalScrollingOffset;
            for (int c = 0; c < ColumnCount; c++) xs[c + 1] = xs[c] + (Columns[c].Visible ? Columns[c].Width : 0);
            var ys = new int[h.RowCount + 1];
            ys[0] = 1;
            for (int r = 0; r < h.RowCount; r++) ys[r + 1] = ys[r] + (int)h.Rows.Get(r).Height;
            var g = e.Graphics;
            g.SetClip(new Rectangle(x0, 0, ClientSize.Width - x0, ColumnHeadersHeight));
            using (var b = new SolidBrush(SystemColors.Control)) g.FillRectangle(b, x0, 0, ClientSize.Width, ColumnHeadersHeight);
            for (int r = 0; r < h.RowCount; r++)
                for (int c = 0; c < ColumnCount; c++)
                {
                    if (h.CoveredBy(r, c)) continue;
                    var cell = h.Data(r, c);
                    int rs = Math.Max(1, cell?.RowSpan ?? 1), cs = Math.Max(1, cell?.ColumnSpan ?? 1);
                    var rect = Rectangle.FromLTRB(xs[c], ys[r], xs[Math.Min(ColumnCount, c + cs)], ys[Math.Min(h.RowCount, r + rs)]);
                    if (rect.Width <= 0) continue;
                    if (cell?.BackColor != null) using (var b = new SolidBrush(cell.BackColor.Value)) g.FillRectangle(b, rect);
                    using (var p = new Pen(SystemColors.ControlDark)) g.DrawRectangle(p, rect.X, rect.Y - 1, rect.Width - 1, rect.Height);
                    string text = cell?.Value != null ? Convert.ToString(cell.Value) : r == h.RowCount - 1 ? active.DefaultLabel(c) : "";
                    var a = Align(cell?.HAlign ?? CellHorizontalAlignment.Center, cell?.VAlign ?? CellVerticalAlignment.Center, false);
                    TextRenderer.DrawText(g, text, Font, Rectangle.Inflate(rect, -1, 0), ForeColor, (Flags(a) & ~(TextFormatFlags.SingleLine | TextFormatFlags.EndEllipsis)) | TextFormatFlags.WordBreak);
                }
            g.ResetClip();
        }

        protected override void OnScroll(ScrollEventArgs e) { base.OnScroll(e); Invalidate(new Rectangle(0, 0, ClientSize.Width, ColumnHeadersHeight)); }

        protected override bool ProcessCmdKey(ref Message msg, Keys keyData)
        {
            var k = new Keystroke(keyData & Keys.KeyCode, keyData & Keys.Modifiers);
            object action = (IsCurrentCellInEditMode ? inputMaps[InputMapMode.WhenAncestorOfFocused] : inputMaps[InputMapMode.WhenFocused]).Get(k);
            // Of the actions an input map can hold, only MoveToNextRow is carried out here. Any
            // other mapped action falls through to the grid's own key handling, where Spread would
            // perform it.
            if (action is SpreadActions a && a == SpreadActions.MoveToNextRow && CurrentCell != null)
            {
                if (IsCurrentCellInEditMode) EndEdit();
                int r = CurrentCell.RowIndex + 1;
                while (r < RowCount && !Rows[r].Visible) r++;
                int c = 0;
                while (c < ColumnCount && !Columns[c].Visible) c++;
                if (r < RowCount && c < ColumnCount) CurrentCell = this[c, r];
                return true;
            }
            return base.ProcessCmdKey(ref msg, keyData);
        }
    }
}
