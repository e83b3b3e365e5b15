// Stands in for the section report model of GrapeCity ActiveReports (an outside product that cannot be had here):
// report controls, sections and their collections, with only the members the suite's reports call.
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;

namespace GrapeCity.ActiveReports
{
    public enum BorderLineStyle { None = 0, Solid = 1, Dash = 2, Dot = 3, DashDot = 4, DashDotDot = 5, Double = 6, ThickSolid = 7 }
}

namespace GrapeCity.ActiveReports.Controls
{
    public class CornersRadius
    {
        public float Default { get; set; }
        /// <summary>
        /// The four per-corner radii are dropped in this stub and only Default is kept, whereas the
        /// library's CornersRadius keeps a separate radius for each corner.
        /// </summary>
        public CornersRadius(float defaultRadius, float? topLeft, float? topRight, float? bottomLeft, float? bottomRight)
        {
            Default = defaultRadius;
        }
    }
}

namespace GrapeCity.ActiveReports.Toolkit.CssStylesheet
{
    /// <summary>A named CSS rule of the report's style sheet ("Normal" is the base of every control's Style).</summary>
    public class StyleSheetRule
    {
        public string Name { get; }
        public string Style { get; }
        public string Parent { get; }
        public StyleSheetRule(string style, string name) : this(style, name, null) { }
        public StyleSheetRule(string style, string name, string parent) { Style = style; Name = name; Parent = parent; }
    }

    public class StyleSheet : List<StyleSheetRule>
    {
        public StyleSheetRule this[string name] => Find(r => r.Name == name);
    }
}

namespace GrapeCity.ActiveReports.SectionReportModel
{
    public enum SummaryType { None = 0, SubTotal = 1, GrandTotal = 2, PageTotal = 3, PageCount = 4 }
    public enum SummaryRunning { None = 0, Group = 1, All = 2 }
    public enum SummaryFunc { Sum = 0, Avg = 1, Count = 2, Min = 3, Max = 4 }
    public enum ShapeType { Rectangle = 0, Ellipse = 1, RoundRect = 2 }
    public enum RepeatStyle { None = 0, OnPage = 1, OnColumn = 2, All = 3, OnPageIncludeNoDetail = 4 }
    public enum NewPage { None = 0, Before = 1, After = 2, BeforeAfter = 3 }

    public class Border
    {
        public BorderLineStyle TopStyle { get; set; }
        public BorderLineStyle BottomStyle { get; set; }
        public BorderLineStyle LeftStyle { get; set; }
        public BorderLineStyle RightStyle { get; set; }
        public Color TopColor { get; set; } = Color.Black;
        public Color BottomColor { get; set; } = Color.Black;
        public Color LeftColor { get; set; } = Color.Black;
        public Color RightColor { get; set; } = Color.Black;
    }

    /// <summary>Base of every report control; positions and sizes are in inches from the section's top left.</summary>
    public abstract class ARControl : ISupportInitialize
    {
        public string Name { get; set; }
        public virtual float Left { get; set; }
        public virtual float Top { get; set; }
        public virtual float Width { get; set; }
        public virtual float Height { get; set; }
        public bool Visible { get; set; } = true;
        public string DataField { get; set; }
        public object Tag { get; set; }
        public Border Border { get; } = new Border();
        public Section Parent { get; internal set; }

        public PointF Location
        {
            get => new PointF(Left, Top);
            set { Left = value.X; Top = value.Y; }
        }
        public SizeF Size
        {
            get => new SizeF(Width, Height);
            set { Width = value.Width; Height = value.Height; }
        }

        public void BeginInit() { }
        public void EndInit() { }
    }

    /// <summary>Shared text members of TextBox and Label. Style is a CSS text ("color: Black; font-size: 10pt; ...").</summary>
    public abstract class TextControl : ARControl
    {
        private Font m_font;
        private Color? m_foreColor;
        public string Style { get; set; } = "";
        public bool ShrinkToFit { get; set; }
        public bool MultiLine { get; set; } = true;
        public bool CanGrow { get; set; } = true;
        public float LineSpacing { get; set; }
        public Color BackColor { get; set; } = Color.Transparent;
        public Font Font
        {
            get => m_font ?? (m_font = CssStyle.Parse(Style).CreateFont());
            set => m_font = value;
        }
        public Color ForeColor
        {
            get => m_foreColor ?? CssStyle.Parse(Style).Color;
            set => m_foreColor = value;
        }
        internal bool FontSet => m_font != null;
        internal bool ForeColorSet => m_foreColor.HasValue;
        public abstract string Text { get; set; }
    }

    public class Label : TextControl
    {
        public override string Text { get; set; } = "";
        public string HyperLink { get; set; }
        public int Angle { get; set; }
    }

    /// <summary>Text and Value are kept in step: Value set shows it through OutputFormat; an empty Text gives Value Nothing.</summary>
    public class TextBox : TextControl
    {
        private string m_text = "";
        private object m_value;
        public string OutputFormat { get; set; }
        public SummaryType SummaryType { get; set; }
        public SummaryRunning SummaryRunning { get; set; }
        public SummaryFunc SummaryFunc { get; set; }
        public string SummaryGroup { get; set; }

        public override string Text
        {
            get => m_text;
            set { m_text = value ?? ""; m_value = m_text.Length == 0 ? null : m_text; }
        }

        public object Value
        {
            get => m_value;
            set { m_value = value is DBNull ? null : value; m_text = FormatValue(m_value, OutputFormat); }
        }

        internal static string FormatValue(object value, string format)
        {
            if (value == null || value is DBNull) return "";
            if (!string.IsNullOrEmpty(format) && !(value is string) && (value is IFormattable))
                return Microsoft.VisualBasic.Strings.Format(value, format);
            return Convert.ToString(value);
        }
    }

    /// <summary>A line from (X1,Y1) to (X2,Y2); Left/Top/Width/Height follow the end points.</summary>
    public class Line : ARControl
    {
        public float X1 { get; set; }
        public float X2 { get; set; }
        public float Y1 { get; set; }
        public float Y2 { get; set; }
        public float LineWeight { get; set; } = 1f;
        public Color LineColor { get; set; } = Color.Black;

        public override float Left
        {
            get => Math.Min(X1, X2);
            set { float d = value - Left; X1 += d; X2 += d; }
        }
        public override float Top
        {
            get => Math.Min(Y1, Y2);
            set { float d = value - Top; Y1 += d; Y2 += d; }
        }
        public override float Width
        {
            get => Math.Abs(X2 - X1);
            set { if (X2 >= X1) X2 = X1 + value; else X1 = X2 + value; }
        }
        public override float Height
        {
            get => Math.Abs(Y2 - Y1);
            set { if (Y2 >= Y1) Y2 = Y1 + value; else Y1 = Y2 + value; }
        }
    }

    public class Shape : ARControl
    {
        public ShapeType Style { get; set; }
        public Controls.CornersRadius RoundingRadius { get; set; }
        public float LineWeight { get; set; } = 1f;
        public Color LineColor { get; set; } = Color.Black;
        public Color BackColor { get; set; } = Color.Transparent;
    }

    public class Picture : ARControl
    {
        public Image Image { get; set; }
    }

    /// <summary>The controls of a section: Add/AddRange, For Each, and Item(name) giving Nothing for a missing name.</summary>
    public class ControlCollection : IEnumerable
    {
        private readonly List<ARControl> m_list = new List<ARControl>();
        private readonly Section m_owner;
        internal ControlCollection(Section owner) { m_owner = owner; }

        public int Count => m_list.Count;
        public ARControl this[int index] => m_list[index];
        public ARControl this[string name]
        {
            get
            {
                foreach (var c in m_list)
                    if (string.Equals(c.Name, name, StringComparison.OrdinalIgnoreCase)) return c;
                return null;
            }
        }
        public void Add(ARControl control) { control.Parent = m_owner; m_list.Add(control); }
        public void AddRange(ARControl[] controls) { foreach (var c in controls) Add(c); }
        public bool Contains(ARControl control) => m_list.Contains(control);
        public void Remove(ARControl control) => m_list.Remove(control);
        public IEnumerator GetEnumerator() => m_list.GetEnumerator();
        internal IEnumerable<ARControl> Items => m_list;
    }

    public abstract class Section : ISupportInitialize
    {
        protected Section() { Controls = new ControlCollection(this); }
        public string Name { get; set; }
        // The designers leave out Height where a section keeps its default height (a quarter inch).
        public float Height { get; set; } = 0.25f;
        public bool Visible { get; set; } = true;
        public bool KeepTogether { get; set; }
        public bool CanGrow { get; set; } = true;
        public Color BackColor { get; set; } = Color.Transparent;
        public ControlCollection Controls { get; }
        public event EventHandler Format;
        internal void OnFormat() => Format?.Invoke(this, EventArgs.Empty);
        public void BeginInit() { }
        public void EndInit() { }
    }

    public class Detail : Section
    {
        public int ColumnCount { get; set; } = 1;
    }
    public class PageHeader : Section { }
    public class PageFooter : Section { }
    public class ReportHeader : Section { }
    public class ReportFooter : Section { }
    public class GroupHeader : Section
    {
        public string DataField { get; set; }
        public RepeatStyle RepeatStyle { get; set; }
        public NewPage NewPage { get; set; }
    }
    public class GroupFooter : Section
    {
        public NewPage NewPage { get; set; }
    }

    public class SectionCollection : IEnumerable
    {
        private readonly List<Section> m_list = new List<Section>();
        public int Count => m_list.Count;
        public Section this[int index] => m_list[index];
        public Section this[string name] => m_list.Find(s => s.Name == name);
        public void Add(Section section) => m_list.Add(section);
        public IEnumerator GetEnumerator() => m_list.GetEnumerator();
        internal List<Section> Items => m_list;
    }
}
