// Stands in for the outside product GrapeCity InputMan (GrapeCity.Win.Input.Interop): small working replacements
// built on the standard Windows Forms TextBox and ComboBox, holding only the members the code calls.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Globalization;
using System.Text;
using System.Windows.Forms;

namespace GrapeCity.Win.Input.Interop
{
    /// <summary>
    /// Imitates the InputMan classic input controls with Windows Forms TextBox and ComboBox
    /// subclasses. Number and Date hold a value apart from their text: they show it with the edit
    /// pattern while focused and with the display pattern otherwise, and they parse typed text back
    /// into that value. DatePattern does the date formatting and parsing for Date. Most of the
    /// remaining classes only hold settings the forms assign.
    /// </summary>
    public enum AlignHorizontal { Left, Center, Right, Near, Far }
    public enum AlignVertical { Top, Middle, Bottom, Center, Baseline }
    public enum ButtonPosition { Default, Inside, Right, None, RightOutside }
    public enum Visibility { Default, NotShown, Automatic, Auto, Showing, Visible, Allowed, Hidden }
    public enum ExitOnLeftRightKey { None, Left, Right, Both }
    public enum HighlightText { None, Field, All, Always, Whole }
    public enum ReadingStringOutputMode { Default, Full, Zenkaku }
    public enum LineStyle { None, UserDrawn }
    public enum CharBoxStyle { Alphanumeric }

    /// <summary>The drop-down button: (position, enabled, visibility).</summary>
    public class DropDown
    {
        /// <summary>
        /// These button settings are only stored. No drop-down button is drawn here, unlike the
        /// library.
        /// </summary>
        public ButtonPosition Position; public bool Enabled; public Visibility Visible;
        public DropDown(ButtonPosition position, bool enabled, Visibility visible) { Position = position; Enabled = enabled; Visible = visible; }
    }

    public class Spin
    {
        /// <summary>
        /// Stored only: no spin buttons appear here, whatever the visibility.
        /// </summary>
        public Visibility Visible { get; set; }
    }

    public class PopUpCalculator
    {
        /// <summary>
        /// Stored only: no calculator pops up here, and this value is never linked to Number.Value.
        /// </summary>
        public decimal Value { get; set; }
    }

    /// <summary>A date that can be Nothing where it is held (Date.Value, the calendar's dates). It converts to and
    /// from Date, and has the Date members the code reads.</summary>
    public sealed class DateTimeEx
    {
        public readonly DateTime Value;
        public DateTimeEx(DateTime value) { Value = value; }

        public int Year => Value.Year;
        public int Month => Value.Month;
        public int Day => Value.Day;
        public int Minute => Value.Minute;
        public DateTime AddMonths(int months) => Value.AddMonths(months);
        public string ToString(string format) => Value.ToString(format);
        public override string ToString() => Value.ToString();
        public override bool Equals(object obj) => obj is DateTimeEx && ((DateTimeEx)obj).Value == Value;
        public override int GetHashCode() => Value.GetHashCode();

        public static implicit operator DateTime(DateTimeEx d) => d == null ? default(DateTime) : d.Value;
        public static implicit operator DateTimeEx(DateTime d) => new DateTimeEx(d);
    }

    public class DropDownCalendar
    {
        public Size Size { get; set; }
        /// <summary>
        /// No calendar drops down here. FocusDate and SelectedDate are plain stored values, never
        /// linked to Date.Value.
        /// </summary>
        public DateTimeEx FocusDate { get; set; }
        public DateTimeEx SelectedDate { get; set; }
    }

    /// <summary>What the text boxes share: alignment, leaving by the arrow keys or on the last character.</summary>
    public abstract class InputTextBase : TextBox, ISupportInitialize
    {
        AlignHorizontal hAlign;
        public AlignHorizontal TextHAlign
        {
            get => hAlign;
            set
            {
                hAlign = value;
                TextAlign = value == AlignHorizontal.Right || value == AlignHorizontal.Far ? HorizontalAlignment.Right
                    : value == AlignHorizontal.Center ? HorizontalAlignment.Center : HorizontalAlignment.Left;
            }
        }
        /// <summary>
        /// Stored only: the TextBox offers no vertical alignment, so this setting changes nothing
        /// on screen.
        /// </summary>
        public AlignVertical TextVAlign { get; set; }
        public bool ExitOnLastChar { get; set; }
        public ExitOnLeftRightKey ExitOnLeftRightKey { get; set; }
        public DropDown DropDown { get; set; }

        protected bool Updating;
        bool silent;
        protected abstract bool SelectAllOnEnter { get; }

        /// <summary>Sets the text from code without treating it as typed. TextChanged is raised only when the value
        /// behind the text changed (raise), not when the same value is shown in the other format on Enter/Leave.</summary>
        protected void ShowText(string text, bool raise)
        {
            Updating = true; silent = !raise;
            try { base.Text = text; } finally { Updating = false; silent = false; }
        }

        protected override void OnEnter(EventArgs e)
        {
            base.OnEnter(e);
            if (SelectAllOnEnter) SelectAll();
        }

        protected override void OnKeyDown(KeyEventArgs e)
        {
            base.OnKeyDown(e);
            if (e.Handled || e.Modifiers != Keys.None || SelectionLength > 0) return;
            bool left = ExitOnLeftRightKey == ExitOnLeftRightKey.Both || ExitOnLeftRightKey == ExitOnLeftRightKey.Left;
            bool right = ExitOnLeftRightKey == ExitOnLeftRightKey.Both || ExitOnLeftRightKey == ExitOnLeftRightKey.Right;
            if (e.KeyCode == Keys.Left && left && SelectionStart == 0) { e.Handled = Exit(false); }
            else if (e.KeyCode == Keys.Right && right && SelectionStart == TextLength) { e.Handled = Exit(true); }
        }

        protected override void OnTextChanged(EventArgs e)
        {
            if (silent) return;
            base.OnTextChanged(e);
            if (!Updating && ExitOnLastChar && Focused && MaxLength > 0 && TextLength >= MaxLength && SelectionStart == TextLength) Exit(true);
        }

        bool Exit(bool forward)
        {
            Form f = FindForm();
            return f != null && f.SelectNextControl(this, forward, true, true, true);
        }

        public void BeginInit() { }
        public virtual void EndInit() { }
    }

    public class NumberFormat
    {
        /// <summary>The digit pattern, e.g. "##,###,##0" or "#0.#".</summary>
        public string Digit { get; set; }
        public string PositivePrefix, PositiveSuffix, NegativePrefix, NegativeSuffix;
        /// <summary>
        /// The zero and nullText arguments are not kept. Zero is shown as formatted digits and an
        /// empty value as blank, with no special text.
        /// </summary>
        public NumberFormat(string digit, string positivePrefix, string positiveSuffix, string negativePrefix, string negativeSuffix, string zero, string nullText)
        { Digit = digit; PositivePrefix = positivePrefix; PositiveSuffix = positiveSuffix; NegativePrefix = negativePrefix; NegativeSuffix = negativeSuffix; }

        internal string Apply(decimal v)
        {
            string digits = Math.Abs(v).ToString(string.IsNullOrEmpty(Digit) ? "0" : Digit, CultureInfo.InvariantCulture);
            return v < 0 ? (NegativePrefix ?? "-") + digits + NegativeSuffix : PositivePrefix + digits + PositiveSuffix;
        }

        /// <summary>Places after the decimal point the pattern allows.</summary>
        internal int Decimals { get { int i = (Digit ?? "").IndexOf('.'); return i < 0 ? 0 : Digit.Length - i - 1; } }
    }

    public class NumberDisplayFormat : NumberFormat
    {
        public NumberDisplayFormat(string digit, string positivePrefix, string positiveSuffix, string negativePrefix, string negativeSuffix, string zero, string nullText)
            : base(digit, positivePrefix, positiveSuffix, negativePrefix, negativeSuffix, zero, nullText) { }
    }

    /// <summary>Number input. An empty box (Value = Nothing / "" / DBNull, or the text deleted) shows nothing and
    /// reads as Nothing; Clear() sets 0 where MinValue..MaxValue allows it, as the callers write Value straight into
    /// SQL (Insert_給与, Insert_年末調整) right after clearing the boxes. The user types digits, a sign and a point. The value is shown with
    /// DisplayFormat, and with Format while the box has the focus; on leaving, a typed value is brought within
    /// MinValue..MaxValue. A value set by code outside that range, or that is no number, is refused
    /// (ArgumentOutOfRangeException / FormatException).</summary>
    public class Number : InputTextBase
    {
        decimal? value;
        bool editing;
        NumberFormat format = new NumberFormat("##,###,##0", "", "", "-", "", "", "");
        NumberDisplayFormat displayFormat;

        public event EventHandler ValueChanged;

        public decimal MinValue { get; set; } = -999999999m;
        public decimal MaxValue { get; set; } = 999999999m;
        public bool HighlightText { get; set; }
        public PopUpCalculator PopUpCalculator { get; } = new PopUpCalculator();
        public Spin Spin { get; set; }
        protected override bool SelectAllOnEnter => HighlightText;

        public NumberFormat Format { get => format; set { format = value; Show(false); } }
        public NumberDisplayFormat DisplayFormat { get => displayFormat; set { displayFormat = value; Show(false); } }

        public object Value
        {
            get => value;
            set
            {
                decimal? v = ToDecimal(value);
                if (v.HasValue && (v.Value < MinValue || v.Value > MaxValue))
                    throw new ArgumentOutOfRangeException(nameof(Value), value, "The value must be between MinValue (" + MinValue + ") and MaxValue (" + MaxValue + ").");
                SetValue(v);
                Show(true);
            }
        }

        public new void Clear() { Value = MinValue <= 0m && MaxValue >= 0m ? (object)0m : null; }

        /// <summary>Nothing, DBNull and "" are empty; anything else must convert to a Decimal.</summary>
        internal static decimal? ToDecimal(object v)
        {
            if (v == null || v is DBNull || (v is string && ((string)v).Trim().Length == 0)) return null;
            return Convert.ToDecimal(v, CultureInfo.CurrentCulture);
        }

        void SetValue(decimal? v)
        {
            if (v == value) return;
            value = v;
            OnValueChanged(EventArgs.Empty);
        }

        protected virtual void OnValueChanged(EventArgs e) => ValueChanged?.Invoke(this, e);

        void Show(bool raise)
        {
            NumberFormat f = editing || displayFormat == null ? format : displayFormat;
            ShowText(value.HasValue ? f.Apply(value.Value) : "", raise);
        }

        /// <summary>Reads the typed text: digits with separators, sign and point; prefix/suffix text is ignored.</summary>
        internal static decimal? Parse(string text)
        {
            var sb = new StringBuilder();
            bool negative = false;
            foreach (char c in text ?? "")
            {
                if (c >= '0' && c <= '9') sb.Append(c);
                else if (c >= '０' && c <= '９') sb.Append((char)('0' + (c - '０')));
                else if (c == '.' && sb.ToString().IndexOf('.') < 0) sb.Append('.');
                else if (c == '-' || c == '－') negative = true;
            }
            decimal d;
            if (sb.Length == 0 || !decimal.TryParse(sb.ToString(), NumberStyles.AllowDecimalPoint, CultureInfo.InvariantCulture, out d)) return null;
            return negative ? -d : d;
        }

        protected override void OnKeyPress(KeyPressEventArgs e)
        {
            char c = e.KeyChar;
            bool ok = char.IsControl(c) || (c >= '0' && c <= '9') || (c == '-' && MinValue < 0) || (c == '.' && format.Decimals > 0);
            if (!ok) e.Handled = true;
            base.OnKeyPress(e);
        }

        protected override void OnTextChanged(EventArgs e)
        {
            if (!Updating) SetValue(Parse(Text));
            base.OnTextChanged(e);
        }

        protected override void OnEnter(EventArgs e)
        {
            editing = true;
            Show(false);
            base.OnEnter(e);
        }

        protected override void OnLeave(EventArgs e)
        {
            editing = false;
            decimal? typed = value;
            if (value.HasValue)
                SetValue(Math.Min(MaxValue, Math.Max(MinValue, Math.Round(value.Value, Math.Max(format.Decimals, displayFormat?.Decimals ?? 0)))));
            Show(typed != value);
            base.OnLeave(e);
        }

        public override void EndInit() { Show(false); }
    }

    public class DateFormat
    {
        string pattern;
        internal Action Changed;
        public string Pattern { get => pattern; set { pattern = value; Changed?.Invoke(); } }
        public DateFormat(string pattern, string a, string b) { this.pattern = pattern; }
    }

    public class DateDisplayFormat : DateFormat
    {
        public DateDisplayFormat(string pattern, string a, string b) : base(pattern, a, b) { }
    }

    /// <summary>Date / time input. Value is Nothing when empty, else the date; it is shown with DisplayFormat and
    /// edited with Format (patterns: yyyy yy MM M dd d HH H mm m ss s, Japanese era ggg gg g with era year ee e E,
    /// quoted literals).</summary>
    public class Date : InputTextBase
    {
        DateTime? value;
        bool editing;
        DateFormat format = new DateFormat("yyyy/MM/dd", "", "");
        DateDisplayFormat displayFormat;

        public event EventHandler ValueChanged;

        public HighlightText HighlightText { get; set; }
        public DropDownCalendar DropDownCalendar { get; } = new DropDownCalendar();
        protected override bool SelectAllOnEnter => HighlightText != HighlightText.None;

        public DateFormat Format { get => format; set { format = value; format.Changed = () => Show(false); Show(false); } }
        public DateDisplayFormat DisplayFormat { get => displayFormat; set { displayFormat = value; displayFormat.Changed = () => Show(false); Show(false); } }

        /// <summary>Nothing when empty. A Date (or a String read as a date) can be assigned.</summary>
        public DateTimeEx Value
        {
            get => value.HasValue ? new DateTimeEx(value.Value) : null;
            set
            {
                SetValue(value?.Value);
                Show(true);
            }
        }

        void SetValue(DateTime? v)
        {
            if (v == value) return;
            value = v;
            ValueChanged?.Invoke(this, EventArgs.Empty);
        }

        void Show(bool raise)
        {
            string p = editing || displayFormat == null ? format.Pattern : displayFormat.Pattern;
            ShowText(value.HasValue ? DatePattern.Format(value.Value, p) : "", raise);
        }

        /// <summary>Reads the typed text by the edit pattern, the display pattern, or as a date of the culture.</summary>
        protected override void OnTextChanged(EventArgs e)
        {
            if (!Updating)
            {
                DateTime d;
                if (Text.Trim().Length == 0) SetValue(null);
                else if (DatePattern.TryParse(Text, format.Pattern, out d)
                    || (displayFormat != null && DatePattern.TryParse(Text, displayFormat.Pattern, out d))
                    || DateTime.TryParse(Text, CultureInfo.CurrentCulture, DateTimeStyles.None, out d)) SetValue(d);
            }
            base.OnTextChanged(e);
        }

        protected override void OnEnter(EventArgs e) { editing = true; Show(false); base.OnEnter(e); }
        protected override void OnLeave(EventArgs e) { editing = false; Show(false); base.OnLeave(e); }

        public override void EndInit() { Show(false); }
    }

    /// <summary>Formats and reads dates by the InputMan-style patterns the forms use.</summary>
    public static class DatePattern
    {
        static readonly CultureInfo Japanese = MakeJapanese();
        static CultureInfo MakeJapanese()
        {
            var c = (CultureInfo)CultureInfo.GetCultureInfo("ja-JP").Clone();
            c.DateTimeFormat.Calendar = new JapaneseCalendar();
            return c;
        }

        static readonly string[] EraLetters = { "", "M", "T", "S", "H", "R" };

        static string EraName(DateTime d, int kind)
        {
            var cal = Japanese.DateTimeFormat.Calendar;
            int era = cal.GetEra(d);
            string name = Japanese.DateTimeFormat.GetEraName(era);
            if (kind == 3) return name;
            if (kind == 2) return name.Substring(0, 1);
            return era < EraLetters.Length ? EraLetters[era] : name.Substring(0, 1);
        }

        static List<string> Tokens(string pattern)
        {
            var list = new List<string>();
            int i = 0;
            while (i < pattern.Length)
            {
                char c = pattern[i];
                if (c == '\'' || c == '"')
                {
                    int j = pattern.IndexOf(c, i + 1);
                    if (j < 0) j = pattern.Length;
                    list.Add("'" + pattern.Substring(i + 1, j - i - 1));
                    i = j + 1;
                    continue;
                }
                int k = i;
                if ("yMdHhmsgeE".IndexOf(c) >= 0) while (k < pattern.Length && pattern[k] == c) k++;
                else k++;
                list.Add(pattern.Substring(i, k - i));
                i = k;
            }
            return list;
        }

        public static string Format(DateTime d, string pattern)
        {
            var sb = new StringBuilder();
            bool era = false;
            foreach (var t in Tokens(pattern)) if (t[0] == 'g') era = true;
            foreach (var t in Tokens(pattern))
            {
                int n = t.Length;
                switch (t[0])
                {
                    case '\'': sb.Append(t.Substring(1)); break;
                    case 'g': sb.Append(EraName(d, Math.Min(n, 3))); break;
                    case 'e': case 'E':
                        {
                            int y = Japanese.DateTimeFormat.Calendar.GetYear(d);
                            sb.Append(t[0] == 'E' && y == 1 ? "元" : y.ToString(n >= 2 ? "00" : "0"));
                            break;
                        }
                    case 'y':
                        {
                            int y = era ? Japanese.DateTimeFormat.Calendar.GetYear(d) : d.Year;
                            sb.Append(n >= 4 ? y.ToString("0000") : (era ? y : y % 100).ToString(n == 1 ? "0" : "00"));
                            break;
                        }
                    case 'M': sb.Append(d.Month.ToString(n >= 2 ? "00" : "0")); break;
                    case 'd': sb.Append(d.Day.ToString(n >= 2 ? "00" : "0")); break;
                    case 'H': sb.Append(d.Hour.ToString(n >= 2 ? "00" : "0")); break;
                    case 'h': sb.Append(((d.Hour + 11) % 12 + 1).ToString(n >= 2 ? "00" : "0")); break;
                    case 'm': sb.Append(d.Minute.ToString(n >= 2 ? "00" : "0")); break;
                    case 's': sb.Append(d.Second.ToString(n >= 2 ? "00" : "0")); break;
                    default: sb.Append(t); break;
                }
            }
            return sb.ToString();
        }

        /// <summary>Reads text written by the pattern (leniently: fewer digits, missing literals). A time-only
        /// pattern gives a time on the first day (as CDate("00:30") does).</summary>
        public static bool TryParse(string text, string pattern, out DateTime result)
        {
            result = default(DateTime);
            if (string.IsNullOrEmpty(pattern)) return false;
            int pos = 0, year = -1, eraYear = -1, era = -1, month = -1, day = -1, hour = 0, minute = 0, second = 0;
            bool hasDate = false;
            var cal = Japanese.DateTimeFormat.Calendar;
            foreach (var t in Tokens(pattern))
            {
                while (pos < text.Length && text[pos] == ' ' && t[0] != ' ') pos++;
                char c = t[0];
                if ("yMdHhmseE".IndexOf(c) >= 0)
                {
                    int max = c == 'y' && t.Length >= 4 ? 4 : 2;
                    int start = pos, v = 0;
                    if ((c == 'E' || c == 'e') && pos < text.Length && text[pos] == '元') { pos++; v = 1; }
                    else
                    {
                        while (pos < text.Length && pos - start < max && char.IsDigit(text[pos])) { v = v * 10 + (int)char.GetNumericValue(text[pos]); pos++; }
                        if (pos == start) return false;
                    }
                    switch (c)
                    {
                        case 'y': year = v; hasDate = true; break;
                        case 'e': case 'E': eraYear = v; hasDate = true; break;
                        case 'M': month = v; hasDate = true; break;
                        case 'd': day = v; hasDate = true; break;
                        case 'H': case 'h': hour = v; break;
                        case 'm': minute = v; break;
                        case 's': second = v; break;
                    }
                }
                else if (c == 'g')
                {
                    int found = -1;
                    foreach (int e in cal.Eras)
                    {
                        string name = Japanese.DateTimeFormat.GetEraName(e);
                        foreach (var cand in new[] { name, name.Substring(0, 1), e < EraLetters.Length ? EraLetters[e] : null })
                            if (cand != null && found < 0 && string.Compare(text, pos, cand, 0, cand.Length, StringComparison.OrdinalIgnoreCase) == 0)
                            { found = e; pos += cand.Length; }
                    }
                    if (found < 0) return false;
                    era = found; hasDate = true;
                }
                else
                {
                    string lit = c == '\'' ? t.Substring(1) : t;
                    if (string.Compare(text, pos, lit, 0, lit.Length, StringComparison.Ordinal) == 0) pos += lit.Length;
                    else if (lit.Trim().Length > 0 && pos < text.Length && !char.IsLetterOrDigit(text[pos])) pos++; // another separator typed
                }
            }
            while (pos < text.Length && text[pos] == ' ') pos++;
            if (pos != text.Length) return false;
            try
            {
                if (!hasDate) { result = new DateTime(1, 1, 1, hour, minute, second); return true; }
                if (month < 1 || day < 1) return false;
                if (era >= 0 && eraYear >= 0) result = cal.ToDateTime(eraYear, month, day, hour, minute, second, 0, era);
                else if (era >= 0 && year >= 0) result = cal.ToDateTime(year, month, day, hour, minute, second, 0, era);
                else if (year >= 0) result = new DateTime(year < 100 ? 2000 + year : year, month, day, hour, minute, second);
                else return false;
                return true;
            }
            catch (ArgumentOutOfRangeException) { return false; }
        }
    }

    /// <summary>Plain text input with MaxLength.</summary>
    public class Edit : InputTextBase
    {
        public bool HighlightText { get; set; }
        protected override bool SelectAllOnEnter => HighlightText;
    }

    public class MaskFormat
    {
        public string Pattern { get; set; }
        public MaskFormat(string pattern, string a, string b) { Pattern = pattern; }
    }

    /// <summary>Masked text (e.g. "\D{3}-\D{4}"): typed digits fill the \D places, literals are inserted.</summary>
    public class Mask : InputTextBase
    {
        MaskFormat format;
        public bool HighlightText { get; set; }
        protected override bool SelectAllOnEnter => HighlightText;
        public MaskFormat Format { get => format; set { format = value; MaxLength = Slots().Count > 0 ? Slots().Count : 32767; } }
        public string Value { get => Text; set => Text = value ?? ""; }

        List<string> Slots()
        {
            var list = new List<string>();
            string p = format?.Pattern ?? "";
            for (int i = 0; i < p.Length; i++)
            {
                if (p[i] == '\\' && i + 1 < p.Length)
                {
                    char kind = p[++i]; int count = 1;
                    if (i + 1 < p.Length && p[i + 1] == '{')
                    {
                        int j = p.IndexOf('}', i);
                        count = int.Parse(p.Substring(i + 2, j - i - 2)); i = j;
                    }
                    for (int k = 0; k < count; k++) list.Add("\\" + kind);
                }
                else list.Add(p[i].ToString());
            }
            return list;
        }

        protected override void OnKeyPress(KeyPressEventArgs e)
        {
            var slots = Slots();
            if (!char.IsControl(e.KeyChar) && slots.Count > 0)
            {
                int at = SelectionStart;
                while (at < slots.Count && !slots[at].StartsWith("\\") && SelectionLength == 0 && at == TextLength)
                { Text += slots[at]; at++; SelectionStart = at; }
                // Only a \D slot restricts what is typed. A slot of any other kind takes any
                // character here, where the library checks each kind of slot.
                if (at >= slots.Count || (slots[at] == "\\D" && !char.IsDigit(e.KeyChar))) e.Handled = true;
            }
            base.OnKeyPress(e);
        }
    }

    public class Line
    {
        public LineStyle Style; public Color Color;
        public Line(LineStyle style, Color color) { Style = style; Color = color; }
    }

    public class CharBoxBorder
    {
        public Line Top, Bottom, Left, Right;
        public CharBoxBorder(Line top, Line left, Line bottom, Line right) { Top = top; Left = left; Bottom = bottom; Right = right; }
    }

    /// <summary>One cell of a CharMask.</summary>
    public abstract class CharBox { }

    /// <summary>A cell the user types one character into: (read only, size, back color, fore color, style, …).</summary>
    public class InputBox : CharBox { public InputBox(params object[] args) { } }

    /// <summary>A fixed character: (…, text) with the text last.</summary>
    public class LiteralBox : CharBox
    {
        public string Text;
        public LiteralBox(params object[] args) { Text = args.Length > 0 ? args[args.Length - 1] as string : null; }
    }

    public class CharBoxCollection : List<CharBox>
    {
        public CharBoxCollection(CharBox[] boxes) : base(boxes) { }
    }

    /// <summary>Character-box input: one character per InputBox; Value is the typed characters.</summary>
    public class CharMask : InputTextBase
    {
        CharBoxCollection boxes;
        public bool HighlightText { get; set; }
        protected override bool SelectAllOnEnter => HighlightText;
        /// <summary>
        /// Only InputBoxes are counted for MaxLength. LiteralBox text is never inserted or shown,
        /// so Value holds just the typed characters, unlike the library, which draws the literal
        /// cells.
        /// </summary>
        public CharBoxCollection CharBoxes
        {
            get => boxes;
            set
            {
                boxes = value;
                int n = 0;
                foreach (var b in value) if (b is InputBox) n++;
                MaxLength = n > 0 ? n : 32767;
            }
        }
        public string Value { get => Text; set => Text = value ?? ""; }
    }

    /// <summary>A list item with display text and a value.</summary>
    public abstract class ClassicListItemBase
    {
        public object Value { get; set; }
        public string Text { get; set; }
        public override string ToString() => Text ?? Convert.ToString(Value);
    }

    /// <summary>(image index, image, text, description, value, back color, enabled, fore color, tag, visible).</summary>
    public class ClassicComboItem : ClassicListItemBase
    {
        /// <summary>
        /// Only the text and the value are kept. The image, description, colors, enabled, tag and
        /// visible arguments are dropped, so items appear as plain text.
        /// </summary>
        public ClassicComboItem(params object[] args)
        {
            Text = args.Length > 2 ? Convert.ToString(args[2]) : null;
            Value = args.Length > 4 ? args[4] : null;
        }
    }

    /// <summary>A combo box over bound rows (DataSource/DisplayMember/ValueMember) or ClassicComboItems.</summary>
    public class ClassicComboBox : ComboBox, ISupportInitialize
    {
        /// <summary>
        /// Stored only: no item tips are shown here.
        /// </summary>
        public bool ItemTip { get; set; }

        /// <summary>The text of the box; "" clears the selection.</summary>
        public string Value
        {
            get => Text;
            set
            {
                if (string.IsNullOrEmpty(value)) { if (Items.Count > 0 || DataSource != null) SelectedIndex = -1; Text = ""; }
                else Text = value;
            }
        }

        /// <summary>With a DataSource the ValueMember of the row, else the Value of the selected ClassicComboItem.</summary>
        public new object SelectedValue
        {
            get => DataSource != null ? base.SelectedValue : (SelectedItem as ClassicListItemBase)?.Value;
            set
            {
                if (DataSource != null) { base.SelectedValue = value; return; }
                for (int i = 0; i < Items.Count; i++)
                    if (Items[i] is ClassicListItemBase it && string.Equals(Convert.ToString(it.Value), Convert.ToString(value)))
                    { SelectedIndex = i; return; }
                SelectedIndex = -1;
            }
        }

        public void Clear() { DataSource = null; Items.Clear(); Text = ""; }

        public void BeginInit() { }
        public void EndInit() { }
    }

    public class ReadingStringOutput
    {
        public Control Target; public ReadingStringOutputMode Mode;
        public ReadingStringOutput(Control target, ReadingStringOutputMode mode) { Target = target; Mode = mode; }
    }

    /// <summary>Sends the reading (kana) of what is typed into a box to another box. The kana typed directly (no
    /// IME conversion on this machine) is copied as katakana, full width.</summary>
    public class Ime : Component, ISupportInitialize
    {
        readonly Dictionary<Control, ReadingStringOutput> map = new Dictionary<Control, ReadingStringOutput>();

        public void SetReadingStringOutput(Control control, ReadingStringOutput output)
        {
            if (!map.ContainsKey(control)) control.KeyPress += OnKeyPress;
            map[control] = output;
        }

        void OnKeyPress(object sender, KeyPressEventArgs e)
        {
            ReadingStringOutput o;
            if (!map.TryGetValue((Control)sender, out o) || o.Target == null) return;
            char c = e.KeyChar;
            // Every ReadingStringOutputMode gives the same full-width katakana. Deleting or
            // editing text in the source box changes nothing in the target. The library instead
            // writes out the reading that the IME produces, in the chosen mode.
            if (c >= 'ぁ' && c <= 'ゖ') o.Target.Text += (char)(c + ('ァ' - 'ぁ'));
            else if ((c >= 'ァ' && c <= 'ヺ') || c == 'ー') o.Target.Text += c;
        }

        public void BeginInit() { }
        public void EndInit() { }
    }
}
