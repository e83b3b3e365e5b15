// Stands in for the outside product GrapeCity InputMan (GrapeCity.Win.Editors): small working replacements built on
// the standard Windows Forms TextBox, holding only the members the code calls.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Globalization;
using System.Windows.Forms;

namespace GrapeCity.Win.Editors
{
    /// <summary>
    /// Imitates InputMan editors on the Windows Forms TextBox. GcCharMask and GcNumber keep their
    /// content in the TextBox text, and GcShortcut hooks the KeyDown event of each control it is
    /// given so it can run a named action on a GcNumber. No code here reads Line or CharBoxBorder,
    /// so borders draw nothing.
    /// </summary>
    public enum LineStyle { None, Thin, Single }
    public enum CharBoxStyle { Default, Normal }

    public class Line
    {
        public LineStyle Style; public Color Color;
        public Line(LineStyle style, Color color) { Style = style; Color = color; }
    }

    public class CharBoxBorder
    {
        public Line Top { get; set; }
        public Line Bottom { get; set; }
        public Line Left { get; set; }
        public Line Right { get; set; }
    }

    /// <summary>One character cell of a GcCharMask.</summary>
    public class CharBox { }

    /// <summary>A cell that takes one typed character: (read only, size, back color, fore color, style, margin,
    /// padding, border, …, alignment).</summary>
    public class InputBox : CharBox
    {
        /// <summary>
        /// Every argument is ignored here, so the read-only flag, size, colors and style have no
        /// effect, unlike the library cell, which applies them.
        /// </summary>
        public InputBox(params object[] args) { }
    }

    public class CharBoxCollection : List<CharBox>
    {
        internal Action Changed;
        /// <summary>
        /// Only AddRange recounts the InputBoxes into MaxLength. Add, Insert, Remove or Clear leave
        /// MaxLength unchanged.
        /// </summary>
        public new void AddRange(IEnumerable<CharBox> boxes) { base.AddRange(boxes); Changed?.Invoke(); }
    }

    /// <summary>Character-box input (e.g. the 12 digits of a My Number): one character per InputBox.</summary>
    public class GcCharMask : TextBox, ISupportInitialize
    {
        public GcCharMask() { CharBoxes = new CharBoxCollection(); CharBoxes.Changed = CountBoxes; }
        public GcCharMask(IContainer container) : this() { container?.Add(this); }

        public CharBoxCollection CharBoxes { get; }
        /// <summary>
        /// Only the horizontal part is kept, so TopRight or BottomRight reads back as MiddleRight.
        /// The library returns the alignment that was set.
        /// </summary>
        public ContentAlignment ContentAlignment { get => Align.From(TextAlign); set => TextAlign = Align.To(value); }

        void CountBoxes()
        {
            int n = 0;
            foreach (var b in CharBoxes) if (b is InputBox) n++;
            MaxLength = n > 0 ? n : 32767;
        }

        public void BeginInit() { }
        public void EndInit() { }
    }

    internal static class Align
    {
        internal static HorizontalAlignment To(ContentAlignment a)
        {
            switch (a)
            {
                case ContentAlignment.TopRight: case ContentAlignment.MiddleRight: case ContentAlignment.BottomRight: return HorizontalAlignment.Right;
                case ContentAlignment.TopCenter: case ContentAlignment.MiddleCenter: case ContentAlignment.BottomCenter: return HorizontalAlignment.Center;
                default: return HorizontalAlignment.Left;
            }
        }
        internal static ContentAlignment From(HorizontalAlignment a) =>
            a == HorizontalAlignment.Right ? ContentAlignment.MiddleRight : a == HorizontalAlignment.Center ? ContentAlignment.MiddleCenter : ContentAlignment.MiddleLeft;
    }

    public class IntegerPartField
    {
        internal Action Changed;
        int minDigits = 1;
        /// <summary>Fewest integer digits shown (zero-padded).</summary>
        public int MinDigits { get => minDigits; set { minDigits = value; Changed?.Invoke(); } }
    }

    public class NumberFields
    {
        public IntegerPartField IntegerPart { get; } = new IntegerPartField();
    }

    /// <summary>Number input: an empty box reads as 0; a typed value is brought within MinValue..MaxValue on
    /// leaving, a value set by code outside it is refused.</summary>
    public class GcNumber : TextBox, ISupportInitialize
    {
        decimal? value;
        bool updating;

        public GcNumber() { Fields.IntegerPart.Changed = ShowValue; }
        public GcNumber(IContainer container) : this() { container?.Add(this); }

        public event EventHandler ValueChanged;

        public NumberFields Fields { get; } = new NumberFields();
        public decimal MinValue { get; set; } = -999999999m;
        public decimal MaxValue { get; set; } = 999999999m;
        public bool HighlightText { get; set; }
        public ContentAlignment ContentAlignment { get => Align.From(TextAlign); set => TextAlign = Align.To(value); }

        /// <summary>0 when empty, as Input.Interop.Number.Value.</summary>
        public object Value
        {
            get => value ?? 0m;
            set
            {
                decimal? v = GrapeCity.Win.Input.Interop.Number.ToDecimal(value);
                if (v.HasValue && (v.Value < MinValue || v.Value > MaxValue))
                    throw new ArgumentOutOfRangeException(nameof(Value), value, "The value must be between MinValue (" + MinValue + ") and MaxValue (" + MaxValue + ").");
                bool changed = v != this.value;
                this.value = v;
                ShowValue();
                if (changed) ValueChanged?.Invoke(this, EventArgs.Empty);
            }
        }

        void ShowValue()
        {
            updating = true;
            Text = value.HasValue ? value.Value.ToString(new string('0', Math.Max(1, Fields.IntegerPart.MinDigits)) + ".##########", CultureInfo.InvariantCulture) : "";
            updating = false;
        }

        protected override void OnTextChanged(EventArgs e)
        {
            if (!updating)
            {
                decimal d;
                decimal? v = decimal.TryParse(Text, NumberStyles.Number, CultureInfo.InvariantCulture, out d) ? d : (decimal?)null;
                if (v != value) { value = v; ValueChanged?.Invoke(this, EventArgs.Empty); }
            }
            base.OnTextChanged(e);
        }

        protected override void OnKeyPress(KeyPressEventArgs e)
        {
            if (!char.IsControl(e.KeyChar) && !char.IsDigit(e.KeyChar) && e.KeyChar != '.' && e.KeyChar != '-') e.Handled = true;
            base.OnKeyPress(e);
        }

        protected override void OnEnter(EventArgs e) { base.OnEnter(e); if (HighlightText) SelectAll(); }
        protected override void OnLeave(EventArgs e)
        {
            if (value.HasValue) Value = Math.Min(MaxValue, Math.Max(MinValue, value.Value)); // a typed value is brought within range
            else ShowValue();
            base.OnLeave(e);
        }

        /// <summary>The actions a GcShortcut can run on this box.</summary>
        internal bool RunAction(string action)
        {
            switch (action)
            {
                case "SetZero": Value = 0; return true;
                case "SwitchSign": if (value.HasValue && -value.Value >= MinValue && -value.Value <= MaxValue) Value = -value.Value; return true;
                case "ApplyRecommendedValue": return true; // no recommended value is set anywhere: nothing to apply
            }
            return false;
        }

        public void BeginInit() { }
        public void EndInit() { ShowValue(); }
    }

    /// <summary>Keys mapped to (target, action name) triples, in the order given.</summary>
    public class ShortcutCollection
    {
        internal readonly Keys[] Keys; internal readonly object[] Targets; internal readonly string[] Actions;
        public ShortcutCollection(Keys[] keys, object[] targets, string[] actions) { Keys = keys; Targets = targets; Actions = actions; }
    }

    /// <summary>Runs the action mapped to a key pressed in a control.</summary>
    public class GcShortcut : Component, ISupportInitialize
    {
        readonly Dictionary<Control, ShortcutCollection> map = new Dictionary<Control, ShortcutCollection>();

        public GcShortcut() { }
        public GcShortcut(IContainer container) : this() { container?.Add(this); }

        public void SetShortcuts(Control control, ShortcutCollection shortcuts)
        {
            if (!map.ContainsKey(control)) control.KeyDown += OnKeyDown;
            map[control] = shortcuts;
        }

        void OnKeyDown(object sender, KeyEventArgs e)
        {
            ShortcutCollection s;
            if (!map.TryGetValue((Control)sender, out s)) return;
            for (int i = 0; i < s.Keys.Length; i++)
            {
                if (s.Keys[i] != e.KeyData) continue;
                // Only a GcNumber target runs an action here. For any other target the key passes
                // through untouched.
                var target = (i < s.Targets.Length ? s.Targets[i] : sender) as GcNumber;
                if (target != null && target.RunAction(s.Actions[i])) { e.Handled = true; e.SuppressKeyPress = true; }
                return;
            }
        }

        public void BeginInit() { }
        public void EndInit() { }
    }
}
