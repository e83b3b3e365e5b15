// Stands in for GrapeCity ActiveReports' document model (an outside product that cannot be had here): the pages a
// report run produces, drawn plainly with System.Drawing, their page settings, and the document's printer, which
// (there being no printer here) writes each page it prints to a PNG file.
using System;
using System.Collections.Generic;
using System.Drawing;
using System.Drawing.Drawing2D;
using System.Drawing.Imaging;
using System.Drawing.Printing;
using System.Globalization;
using System.IO;
using GrapeCity.ActiveReports.SectionReportModel;

namespace GrapeCity.ActiveReports.Document.Section
{
    public enum PageOrientation { Default = 0, Portrait = 1, Landscape = 2 }

    /// <summary>Margins in inches.</summary>
    public class Margins
    {
        // Small defaults: the reports are designed up to 10.55" wide on 11" landscape paper.
        public float Left { get; set; } = 0.2f;
        public float Right { get; set; } = 0.2f;
        public float Top { get; set; } = 0.2f;
        public float Bottom { get; set; } = 0.2f;
    }

    /// <summary>Paper size in inches (portrait dimensions; Landscape turns them).</summary>
    public class PageSettings
    {
        public PageOrientation Orientation { get; set; }
        public float PaperHeight { get; set; } = 11f;
        public float PaperWidth { get; set; } = 8.5f;
        public Margins Margins { get; } = new Margins();
    }
}

namespace GrapeCity.ActiveReports.Document
{
    /// <summary>One laid-out page: a list of items in inches from the paper's top left.</summary>
    public class Page
    {
        public enum ItemKind { Text, Line, Rectangle, Ellipse, RoundRect, Image }

        public class Item
        {
            public ItemKind Kind { get; set; }
            public RectangleF Bounds { get; set; }
            public string Text { get; set; }
            public string Style { get; set; }
            public Font Font { get; set; }
            public Color ForeColor { get; set; } = Color.Black;
            public Color BackColor { get; set; } = Color.Transparent;
            public float LineWeight { get; set; } = 1f;
            public PointF P1 { get; set; }
            public PointF P2 { get; set; }
            public int Angle { get; set; }
            public Image Image { get; set; }
            public string Name { get; set; }
            public bool ShrinkToFit { get; set; }
            public bool MultiLine { get; set; } = true;
            internal Border Border { get; set; }
            internal string Format { get; set; }

            /// <summary>A snapshot of the control as it stands now, placed at (x, y) on the page.</summary>
            internal static Item From(ARControl c, float x, float y, string normalStyle)
            {
                var r = new RectangleF(x + c.Left, y + c.Top, c.Width, c.Height);
                switch (c)
                {
                    case TextControl t:
                        var css = CssStyle.Parse(normalStyle + ";" + t.Style);
                        var b = new Border
                        {
                            TopStyle = c.Border.TopStyle, BottomStyle = c.Border.BottomStyle, LeftStyle = c.Border.LeftStyle, RightStyle = c.Border.RightStyle,
                            TopColor = c.Border.TopColor, BottomColor = c.Border.BottomColor, LeftColor = c.Border.LeftColor, RightColor = c.Border.RightColor
                        };
                        return new Item
                        {
                            Kind = ItemKind.Text, Bounds = r, Text = t.Text, Style = t.Style, Name = c.Name,
                            Font = t.FontSet ? t.Font : css.CreateFont(),
                            ForeColor = t.ForeColorSet ? t.ForeColor : css.Color,
                            BackColor = t.BackColor.A != 0 ? t.BackColor : css.BackColor,
                            Angle = t is Label l ? l.Angle : 0, Border = b, ShrinkToFit = t.ShrinkToFit, MultiLine = t.MultiLine
                        };
                    case Line ln:
                        return new Item { Kind = ItemKind.Line, Bounds = r, Name = c.Name, P1 = new PointF(x + ln.X1, y + ln.Y1), P2 = new PointF(x + ln.X2, y + ln.Y2), LineWeight = ln.LineWeight, ForeColor = ln.LineColor };
                    case Shape sh:
                        return new Item
                        {
                            Kind = sh.Style == ShapeType.Ellipse ? ItemKind.Ellipse : sh.Style == ShapeType.RoundRect ? ItemKind.RoundRect : ItemKind.Rectangle,
                            Bounds = r, Name = c.Name, LineWeight = sh.LineWeight, ForeColor = sh.LineColor, BackColor = sh.BackColor
                        };
                    case Picture p:
                        return p.Image == null ? null : new Item { Kind = ItemKind.Image, Bounds = r, Name = c.Name, Image = p.Image };
                }
                return null;
            }
        }

        public Page(float width, float height) { Width = width; Height = height; }
        /// <summary>Paper width and height in inches.</summary>
        public float Width { get; }
        public float Height { get; }
        public List<Item> Items { get; } = new List<Item>();

        /// <summary>Draws the page (white paper, then its items) with <paramref name="dpi"/> pixels per inch at <paramref name="origin"/>.</summary>
        public void Draw(Graphics g, PointF origin, float dpi)
        {
            var state = g.Save();
            g.TranslateTransform(origin.X, origin.Y);
            g.SmoothingMode = SmoothingMode.AntiAlias;
            g.FillRectangle(Brushes.White, 0, 0, Width * dpi, Height * dpi);
            foreach (var it in Items) DrawItem(g, it, dpi);
            g.Restore(state);
        }

        private static RectangleF Scale(RectangleF r, float dpi) => new RectangleF(r.X * dpi, r.Y * dpi, r.Width * dpi, r.Height * dpi);

        private static void DrawItem(Graphics g, Item it, float dpi)
        {
            var r = Scale(it.Bounds, dpi);
            float penWidth = Math.Max(1f, it.LineWeight * dpi / 72f);
            switch (it.Kind)
            {
                case ItemKind.Line:
                    using (var pen = new Pen(it.ForeColor, penWidth))
                        g.DrawLine(pen, it.P1.X * dpi, it.P1.Y * dpi, it.P2.X * dpi, it.P2.Y * dpi);
                    break;
                case ItemKind.Rectangle:
                case ItemKind.RoundRect:
                case ItemKind.Ellipse:
                    if (it.BackColor.A != 0) using (var br = new SolidBrush(it.BackColor)) g.FillRectangle(br, r);
                    if (it.LineWeight > 0)
                        using (var pen = new Pen(it.ForeColor, penWidth))
                        {
                            if (it.Kind == ItemKind.Ellipse) g.DrawEllipse(pen, r);
                            else g.DrawRectangle(pen, r.X, r.Y, r.Width, r.Height);
                        }
                    break;
                case ItemKind.Image:
                    g.DrawImage(it.Image, r);
                    break;
                case ItemKind.Text:
                    if (it.BackColor.A != 0) using (var br = new SolidBrush(it.BackColor)) g.FillRectangle(br, r);
                    if (!string.IsNullOrEmpty(it.Text))
                    {
                        var css = CssStyle.Parse(it.Style);
                        float size = it.Font.SizeInPoints * dpi / 72f;
                        // wrapped only where the box has room for a second line
                        var flags = it.MultiLine && !it.ShrinkToFit && r.Height >= 2 * size ? 0 : StringFormatFlags.NoWrap;
                        if (it.ShrinkToFit && it.Angle == 0)
                            // smaller type until the text fits the box's width
                            for (int i = 0; i < 20 && size > 4; i++)
                                using (var f = new Font(it.Font.FontFamily, size, it.Font.Style, GraphicsUnit.Pixel))
                                {
                                    if (g.MeasureString(it.Text, f, PointF.Empty, StringFormat.GenericTypographic).Width <= r.Width) break;
                                    size *= 0.9f;
                                }
                        using (var font = new Font(it.Font.FontFamily, size, it.Font.Style, GraphicsUnit.Pixel))
                        using (var br = new SolidBrush(it.ForeColor))
                        using (var sf = new StringFormat(flags) { Alignment = css.Align, LineAlignment = css.VAlign })
                        {
                            var st = g.Save();
                            g.SetClip(r);
                            if (it.Angle != 0)
                            {
                                g.TranslateTransform(r.X + r.Width / 2, r.Y + r.Height / 2);
                                g.RotateTransform(-it.Angle / 10f);
                                bool quarter = (it.Angle / 900) % 2 != 0;
                                var w = quarter ? r.Height : r.Width; var h = quarter ? r.Width : r.Height;
                                g.DrawString(it.Text, font, br, new RectangleF(-w / 2, -h / 2, w, h), sf);
                            }
                            else g.DrawString(it.Text, font, br, r, sf);
                            g.Restore(st);
                        }
                    }
                    var b = it.Border;
                    if (b != null)
                    {
                        DrawBorder(g, b.TopStyle, b.TopColor, r.Left, r.Top, r.Right, r.Top, dpi);
                        DrawBorder(g, b.BottomStyle, b.BottomColor, r.Left, r.Bottom, r.Right, r.Bottom, dpi);
                        DrawBorder(g, b.LeftStyle, b.LeftColor, r.Left, r.Top, r.Left, r.Bottom, dpi);
                        DrawBorder(g, b.RightStyle, b.RightColor, r.Right, r.Top, r.Right, r.Bottom, dpi);
                    }
                    break;
            }
        }

        private static void DrawBorder(Graphics g, BorderLineStyle style, Color color, float x1, float y1, float x2, float y2, float dpi)
        {
            if (style == BorderLineStyle.None) return;
            using (var pen = new Pen(color, style == BorderLineStyle.ThickSolid ? Math.Max(2f, 2f * dpi / 72f) : 1f))
            {
                if (style == BorderLineStyle.Dot) pen.DashStyle = DashStyle.Dot;
                else if (style == BorderLineStyle.Dash) pen.DashStyle = DashStyle.Dash;
                g.DrawLine(pen, x1, y1, x2, y2);
            }
        }

        /// <summary>The page as a bitmap with <paramref name="dpi"/> pixels per inch.</summary>
        public Bitmap ToBitmap(float dpi)
        {
            var bmp = new Bitmap((int)Math.Ceiling(Width * dpi), (int)Math.Ceiling(Height * dpi));
            using (var g = Graphics.FromImage(bmp)) Draw(g, PointF.Empty, dpi);
            return bmp;
        }
    }

    public class PagesCollection : List<Page> { }

    /// <summary>The document's printer. With no printer here, printing writes each page as a PNG file.</summary>
    public class Printer
    {
        private PrinterSettings m_settings;
        private System.Drawing.Printing.PageSettings m_page;
        public PrinterSettings PrinterSettings
        {
            get => m_settings ?? (m_settings = new PrinterSettings());
            set => m_settings = value;
        }
        public string PrinterName
        {
            get => PrinterSettings.PrinterName;
            set => PrinterSettings.PrinterName = value;
        }
        public System.Drawing.Printing.PageSettings DefaultPageSettings
        {
            get => m_page ?? (m_page = new System.Drawing.Printing.PageSettings(PrinterSettings));
            set => m_page = value;
        }
    }

    public class SectionDocument
    {
        public string Name { get; set; }
        public PagesCollection Pages { get; } = new PagesCollection();
        public Printer Printer { get; } = new Printer();

        /// <summary>
        /// Prints the pages (those of Printer.PrinterSettings' range when PrintRange is SomePages) as PNG files:
        /// to PrintFileName (name_1.png, name_2.png …) when PrintToFile is set, else into the folder
        /// %TEMP%/print/&lt;printer name&gt;. Returns the files written.
        /// </summary>
        public string[] Print()
        {
            var ps = Printer.PrinterSettings;
            int from = 1, to = Pages.Count;
            if (ps.PrintRange == PrintRange.SomePages) { from = Math.Max(1, ps.FromPage); to = Math.Min(Pages.Count, ps.ToPage); }
            string baseName;
            if (ps.PrintToFile && !string.IsNullOrEmpty(ps.PrintFileName))
                baseName = Path.Combine(Path.GetDirectoryName(Path.GetFullPath(ps.PrintFileName)), Path.GetFileNameWithoutExtension(ps.PrintFileName));
            else
            {
                string printer = string.IsNullOrEmpty(Printer.PrinterName) ? "printer" : Printer.PrinterName;
                foreach (char ch in Path.GetInvalidFileNameChars()) printer = printer.Replace(ch, '_');
                baseName = Path.Combine(Path.GetTempPath(), "print", printer, string.IsNullOrEmpty(Name) ? "page" : Name);
            }
            Directory.CreateDirectory(Path.GetDirectoryName(baseName));
            var files = new List<string>();
            int copies = Math.Max((short)1, ps.Copies);
            for (int copy = 1; copy <= copies; copy++)
                for (int i = from; i <= to; i++)
                {
                    string file = baseName + (copies > 1 ? "_" + copy : "") + "_" + i + ".png";
                    // Each page is rendered at a fixed 100 pixels per inch and saved as a PNG
                    // file, where ActiveReports would send the page to the printer at the
                    // printer's own resolution.
                    using (var bmp = Pages[i - 1].ToBitmap(100f)) bmp.Save(file, ImageFormat.Png);
                    files.Add(file);
                }
            return files.ToArray();
        }
    }
}

namespace GrapeCity.ActiveReports.SectionReportModel
{
    /// <summary>The few CSS properties of a control's Style that drawing uses.</summary>
    internal class CssStyle
    {
        public string FontFamily = "MS UI Gothic";
        public float FontSize = 10f;
        public bool Bold, Italic;
        public Color Color = Color.Black;
        public Color BackColor = Color.Transparent;
        public StringAlignment Align = StringAlignment.Near;
        public StringAlignment VAlign = StringAlignment.Near;

        public static CssStyle Parse(string style)
        {
            var s = new CssStyle();
            if (string.IsNullOrEmpty(style)) return s;
            foreach (var part in style.Split(';'))
            {
                int i = part.IndexOf(':');
                if (i < 0) continue;
                string key = part.Substring(0, i).Trim().ToLowerInvariant(), val = part.Substring(i + 1).Trim();
                if (val == "inherit" || val.Length == 0) continue;
                switch (key)
                {
                    case "font-family": s.FontFamily = val.Trim('"', '\''); break;
                    case "font-size":
                        if (float.TryParse(val.Replace("pt", ""), NumberStyles.Float, CultureInfo.InvariantCulture, out float f)) s.FontSize = f;
                        break;
                    case "font-weight": s.Bold = val == "bold" || val == "bolder"; break;
                    case "font-style": s.Italic = val == "italic"; break;
                    case "color": s.Color = ParseColor(val, s.Color); break;
                    case "background-color": s.BackColor = ParseColor(val, s.BackColor); break;
                    case "text-align": s.Align = val == "right" ? StringAlignment.Far : val == "center" ? StringAlignment.Center : StringAlignment.Near; break;
                    case "vertical-align": s.VAlign = val == "bottom" ? StringAlignment.Far : val == "middle" ? StringAlignment.Center : StringAlignment.Near; break;
                }
            }
            return s;
        }

        private static Color ParseColor(string val, Color fallback)
        {
            try
            {
                if (val.StartsWith("#")) return ColorTranslator.FromHtml(val);
                if (val.StartsWith("rgb", StringComparison.OrdinalIgnoreCase))
                {
                    var n = val.Substring(val.IndexOf('(') + 1).TrimEnd(')').Split(',');
                    return Color.FromArgb(int.Parse(n[0].Trim()), int.Parse(n[1].Trim()), int.Parse(n[2].Trim()));
                }
                var c = Color.FromName(val);
                return c.IsKnownColor ? c : fallback;
            }
            catch (Exception) { return fallback; }
        }

        // One Font per family, size and style, shared by every box that has it (thousands of boxes each with a Font
        // of their own left libgdiplus finalizing them on another thread while the report draws).
        private static readonly Dictionary<string, Font> s_fonts = new Dictionary<string, Font>();

        public Font CreateFont()
        {
            var st = (Bold ? FontStyle.Bold : FontStyle.Regular) | (Italic ? FontStyle.Italic : FontStyle.Regular);
            string key = FontFamily + "|" + FontSize + "|" + (int)st;
            lock (s_fonts)
            {
                Font f;
                if (!s_fonts.TryGetValue(key, out f)) s_fonts[key] = f = new Font(FontFamily, FontSize, st, GraphicsUnit.Point);
                return f;
            }
        }
    }
}
