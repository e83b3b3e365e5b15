// Stands in for the outside product GrapeCity InputMan (GrapeCity.Win.Common, .Containers, .Components, .Bars):
// small working replacements built on the standard Windows Forms controls, holding only the members the code calls.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;

namespace GrapeCity.Win.Common
{
    public enum TextHAlign { Left = 0, Right = 1, Far = 2, Center = 3 }
    public enum TextVAlign { Top = 0, Bottom = 1, Middle = 2, Center = 3, MiddleCenter = 4, Far = 5 }
    public enum TextEffect { None, Normal, Flat, Off, Default }
    public enum TextWrapMode { Default, None, NoWrap, WordBreak, Character, WrapWord, Single, WordWrap, Ellipsis, WrapByClip, AutoWrapWidthFitting }

    public class Margins
    {
        public int Left, Top, Right, Bottom;
        public Margins(int left, int top, int right, int bottom) { Left = left; Top = top; Right = right; Bottom = bottom; }
    }

    /// <summary>A bevel: the designer passes (color, width, highlight, shadow).</summary>
    public class Bevel
    {
        public Color Color; public int Width;
        public Bevel(Color color, int width, int highlight, int shadow) { Color = color; Width = width; }
    }
}

namespace GrapeCity.Win.Containers
{
    using GrapeCity.Win.Common;

    /// <summary>The direction of the caption's text (kept; the text is drawn across and wrapped to the width).</summary>
    public enum CaptionOrientation { Default = 0, Vertical = 1, Horizontal = 2, TopToBottom = 3, Normal = 4, Top = 5, Auto = 6 }
    public enum CaptionPosition { Left = 0 }

    /// <summary>How a child's caption is drawn: (width, position, back color, fore color, border color, font,
    /// horizontal / vertical alignment, effect, text orientation, wrap mode). The caption takes Width pixels to
    /// the left of the child (the designers leave that room).</summary>
    public class CaptionFormat
    {
        public int Width; public Color BackColor, ForeColor; public Font Font;
        public TextHAlign HAlign; public TextVAlign VAlign; public CaptionOrientation Orientation;
        public CaptionFormat(int width, CaptionPosition position, Color backColor, Color foreColor, Color borderColor, Font font,
            TextHAlign hAlign, TextVAlign vAlign, TextEffect effect, CaptionOrientation orientation, TextWrapMode wrap)
        {
            Width = width; BackColor = backColor; ForeColor = foreColor; Font = font;
            HAlign = hAlign; VAlign = vAlign; Orientation = orientation;
        }
    }

    /// <summary>A frame around a child: (border color, margins, outer bevel, inner bevel, …).</summary>
    public class BevelEffect
    {
        public Color BorderColor; public Margins Margins;
        public BevelEffect(params object[] args)
        {
            if (args.Length > 0 && args[0] is Color) BorderColor = (Color)args[0];
            if (args.Length > 1) Margins = args[1] as Margins;
        }
    }

    /// <summary>A panel that draws a caption to the left of (or above) each child that has one.</summary>
    public class GcContainer : Panel, ISupportInitialize
    {
        readonly Dictionary<Control, CaptionFormat> formats = new Dictionary<Control, CaptionFormat>();
        readonly Dictionary<Control, string> captions = new Dictionary<Control, string>();
        readonly Dictionary<Control, BevelEffect> bevels = new Dictionary<Control, BevelEffect>();

        public BevelEffect BevelEffect { get; set; }

        public void SetCaptionFormat(Control control, CaptionFormat format) { formats[control] = format; Invalidate(); }
        public void SetCaptionText(Control control, string text) { captions[control] = text; Invalidate(); }
        public void SetBevelEffect(Control control, BevelEffect effect) { bevels[control] = effect; Invalidate(); }

        public void BeginInit() { }
        public void EndInit() { }

        protected override void OnControlAdded(ControlEventArgs e)
        {
            base.OnControlAdded(e);
            e.Control.LocationChanged += (s, a) => Invalidate();
            e.Control.VisibleChanged += (s, a) => Invalidate();
        }

        protected override void OnPaint(PaintEventArgs e)
        {
            base.OnPaint(e);
            foreach (var pair in captions)
            {
                Control c = pair.Key;
                if (c.Parent != this || !c.Visible || string.IsNullOrEmpty(pair.Value)) continue;
                CaptionFormat f;
                formats.TryGetValue(c, out f);
                int w = f != null && f.Width > 0 ? f.Width : 25;
                Rectangle r = new Rectangle(c.Left - w, c.Top, w, c.Height);
                Color back = f != null && !f.BackColor.IsEmpty ? f.BackColor : BackColor;
                using (var b = new SolidBrush(back)) e.Graphics.FillRectangle(b, r);
                string text = pair.Value;
                var flags = TextFormatFlags.WordBreak;
                TextHAlign h = f?.HAlign ?? TextHAlign.Center;
                TextVAlign v = f?.VAlign ?? TextVAlign.Middle;
                flags |= h == TextHAlign.Left ? TextFormatFlags.Left : h == TextHAlign.Center ? TextFormatFlags.HorizontalCenter : TextFormatFlags.Right;
                flags |= v == TextVAlign.Top ? TextFormatFlags.Top : v == TextVAlign.Bottom || v == TextVAlign.Far ? TextFormatFlags.Bottom : TextFormatFlags.VerticalCenter;
                TextRenderer.DrawText(e.Graphics, text, f?.Font ?? Font, r,
                    f != null && !f.ForeColor.IsEmpty ? f.ForeColor : ForeColor, flags);
            }
        }
    }
}

namespace GrapeCity.Win.Components
{
    public enum BalloonShape { Rectangle }
    public enum IconType { None, Information }

    /// <summary>A balloon's content: (title, text, shape, icon, auto-pop delay ms, title font, title color,
    /// text font, text color, back color, …).</summary>
    public class BalloonTipInformation
    {
        public string Title, Text; public int AutoPopDelay;
        public BalloonTipInformation(params object[] args)
        {
            Title = args.Length > 0 ? args[0] as string : null;
            Text = args.Length > 1 ? args[1] as string : null;
            AutoPopDelay = args.Length > 4 && args[4] is int ? (int)args[4] : 5000;
        }
    }

    /// <summary>Shows a control's balloon text as a tool tip while the pointer rests on it.</summary>
    public class GcBalloonTip : Component, ISupportInitialize
    {
        readonly ToolTip tip = new ToolTip();
        public void SetBalloonTipInformation(Control control, BalloonTipInformation info)
        {
            tip.AutoPopDelay = info.AutoPopDelay;
            if (!string.IsNullOrEmpty(info.Title)) tip.ToolTipTitle = info.Title;
            tip.SetToolTip(control, info.Text);
        }
        public void BeginInit() { }
        public void EndInit() { }
        protected override void Dispose(bool disposing) { if (disposing) tip.Dispose(); base.Dispose(disposing); }
    }
}

namespace GrapeCity.Win.Bars
{
    /// <summary>A progress bar; DisplayTextFormat is the text shown over it ("" = none).</summary>
    public class GcProgressBar : ProgressBar, ISupportInitialize
    {
        public string DisplayTextFormat { get; set; }
        public void BeginInit() { }
        public void EndInit() { }
    }
}
