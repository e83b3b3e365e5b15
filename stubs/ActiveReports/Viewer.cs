// Stands in for the report viewers of GrapeCity ActiveReports and of the older DataDynamics ActiveReports (outside
// products that cannot be had here): Windows Forms controls that show a document's pages one at a time, drawn
// plainly with System.Drawing, with a toolbar to turn the pages and to print them.
using System;
using System.Collections.Generic;
using System.Drawing;
using System.Windows.Forms;
using GrapeCity.ActiveReports.Document;

namespace GrapeCity.ActiveReports.Viewer.Win
{
    /// <summary>Draws one page of a page list, scaled by Zoom (0 or less: the whole page fits the control).</summary>
    internal class PageView : Panel
    {
        private IList<Page> m_pages = new List<Page>();
        private int m_current;
        public event EventHandler PageChanged;

        public PageView()
        {
            DoubleBuffered = true;
            AutoScroll = true;
            BackColor = SystemColors.AppWorkspace;
        }

        public float Zoom { get; set; } = -1f;

        public IList<Page> Pages
        {
            get => m_pages;
            set { m_pages = value ?? new List<Page>(); m_current = 0; Relayout(); }
        }

        /// <summary>0-based index of the page shown.</summary>
        public int Current
        {
            get => m_current;
            set
            {
                if (m_pages.Count == 0) return;
                m_current = Math.Max(0, Math.Min(m_pages.Count - 1, value));
                Relayout();
                PageChanged?.Invoke(this, EventArgs.Empty);
            }
        }

        private float Dpi(Page p)
        {
            if (Zoom > 0) return 96f * Zoom;
            float w = Math.Max(50, ClientSize.Width - 20), h = Math.Max(50, ClientSize.Height - 20);
            return Math.Min(w / p.Width, h / p.Height);
        }

        private void Relayout()
        {
            if (m_pages.Count > 0 && Zoom > 0)
            {
                var p = m_pages[m_current];
                AutoScrollMinSize = new Size((int)(p.Width * Dpi(p)) + 20, (int)(p.Height * Dpi(p)) + 20);
            }
            else AutoScrollMinSize = Size.Empty;
            Invalidate();
        }

        protected override void OnResize(EventArgs e) { base.OnResize(e); Invalidate(); }

        protected override void OnPaint(PaintEventArgs e)
        {
            base.OnPaint(e);
            if (m_pages.Count == 0) return;
            var p = m_pages[m_current];
            float dpi = Dpi(p);
            float x = Math.Max(10, (ClientSize.Width - p.Width * dpi) / 2) + AutoScrollPosition.X;
            float y = 10 + AutoScrollPosition.Y;
            e.Graphics.FillRectangle(Brushes.Gray, x + 3, y + 3, p.Width * dpi, p.Height * dpi);
            p.Draw(e.Graphics, new PointF(x, y), dpi);
        }
    }

    /// <summary>Shows the pages of Document; the toolbar turns the pages and prints them.</summary>
    public class Viewer : UserControl
    {
        private readonly PageView m_view = new PageView();
        private readonly ToolStrip m_bar = new ToolStrip();
        private readonly ToolStripLabel m_pageLabel = new ToolStripLabel();
        private SectionDocument m_doc;

        public Viewer()
        {
            m_view.Dock = DockStyle.Fill;
            // This stub makes only three tools: page back, page forward and print. The library's
            // viewer toolbar also has tools such as zoom and find.
            m_bar.Items.Add(new ToolStripButton("◀", null, (s, e) => m_view.Current--) { Name = "btnPrev" });
            m_bar.Items.Add(m_pageLabel);
            m_bar.Items.Add(new ToolStripButton("▶", null, (s, e) => m_view.Current++) { Name = "btnNext" });
            m_bar.Items.Add(new ToolStripButton("印刷", null, (s, e) => Print()) { Name = "btnPrint" });
            m_view.PageChanged += (s, e) => ShowPageNumber();
            Controls.Add(m_view);
            Controls.Add(m_bar);
        }

        public SectionDocument Document
        {
            get => m_doc;
            set { m_doc = value; m_view.Pages = value?.Pages; ShowPageNumber(); }
        }

        /// <summary>Runs the report if it has no pages yet and shows its document.</summary>
        public void LoadDocument(SectionReport report)
        {
            if (report.Document.Pages.Count == 0) report.Run();
            Document = report.Document;
        }

        /// <summary>1-based number of the page shown.</summary>
        public int CurrentPage
        {
            get => m_view.Current + 1;
            set => m_view.Current = value - 1;
        }

        public float Zoom { get => m_view.Zoom; set { m_view.Zoom = value; m_view.Invalidate(); } }

        /// <summary>The print tool: a print dialog on the document's printer settings, then the document's printer.</summary>
        private void Print()
        {
            if (m_doc == null || m_doc.Pages.Count == 0) return;
            var ps = m_doc.Printer.PrinterSettings;
            ps.MinimumPage = ps.FromPage = 1;
            ps.MaximumPage = ps.ToPage = m_doc.Pages.Count;
            using (var dlg = new PrintDialog { PrinterSettings = ps, AllowSomePages = true })
                if (dlg.ShowDialog(FindForm()) != DialogResult.OK) return;
            m_doc.Print();
        }

        private void ShowPageNumber() =>
            m_pageLabel.Text = m_view.Pages.Count == 0 ? "0 / 0" : (m_view.Current + 1) + " / " + m_view.Pages.Count;
    }
}

namespace DataDynamics.ActiveReports.Document
{
    /// <summary>The older product's document: a list of pages (those of a GrapeCity run can be added to it).</summary>
    public class Document
    {
        public GrapeCity.ActiveReports.Document.PagesCollection Pages { get; } = new GrapeCity.ActiveReports.Document.PagesCollection();
    }
}

namespace DataDynamics.ActiveReports.Toolbar
{
    public enum ButtonStyle { Icon = 0, Text = 1, TextAndIcon = 2 }

    public class Tool
    {
        public int Id { get; set; }
        public string Caption { get; set; }
        public string ToolTip { get; set; }
        public bool Visible { get; set; } = true;
        public bool Enabled { get; set; } = true;
    }

    public class Button : Tool
    {
        public ButtonStyle ButtonStyle { get; set; }
        public int ImageIndex { get; set; } = -1;
    }

    public class ToolClickEventArgs : EventArgs
    {
        public Tool Tool { get; }
        public ToolClickEventArgs(Tool tool) { Tool = tool; }
    }

    public class ToolsCollection
    {
        private readonly List<Tool> m_list = new List<Tool>();
        internal event EventHandler Changed;
        public int Count => m_list.Count;
        public Tool this[int index] => m_list[index];
        public void Add(Tool tool) { m_list.Add(tool); Changed?.Invoke(this, EventArgs.Empty); }
        public void Insert(int index, Tool tool) { m_list.Insert(index, tool); Changed?.Invoke(this, EventArgs.Empty); }
        internal IEnumerable<Tool> Items => m_list;
    }

    /// <summary>The viewer's toolbar: its tools are shown as buttons of a ToolStrip.</summary>
    public class Toolbar
    {
        internal readonly ToolStrip Strip = new ToolStrip();
        internal event EventHandler<ToolClickEventArgs> ToolClick;

        public Toolbar()
        {
            Tools.Changed += (s, e) => Rebuild();
        }

        public ImageList Images { get; } = new ImageList();
        public ToolsCollection Tools { get; } = new ToolsCollection();
        public Font Font { get => Strip.Font; set => Strip.Font = value; }

        private void Rebuild()
        {
            Strip.Items.Clear();
            foreach (var tool in Tools.Items)
            {
                var t = tool;
                var item = new ToolStripButton(t.Caption) { ToolTipText = t.ToolTip, Visible = t.Visible, Enabled = t.Enabled, Tag = t.Id };
                if (t is Button b)
                {
                    if (b.ImageIndex >= 0 && b.ImageIndex < Images.Images.Count) item.Image = Images.Images[b.ImageIndex];
                    item.DisplayStyle = b.ButtonStyle == ButtonStyle.Icon ? ToolStripItemDisplayStyle.Image
                        : b.ButtonStyle == ButtonStyle.Text ? ToolStripItemDisplayStyle.Text : ToolStripItemDisplayStyle.ImageAndText;
                }
                item.Click += (s, e) => ToolClick?.Invoke(this, new ToolClickEventArgs(t));
                Strip.Items.Add(item);
            }
        }
    }
}

namespace DataDynamics.ActiveReports.Viewer
{
    public enum ViewType { Normal = 0, Multipage = 1, Continuous = 2 }

    /// <summary>Page settings of the viewer. Zoom: a scale factor, or 0 or less to fit the whole page.</summary>
    public class ReportViewer
    {
        private readonly GrapeCity.ActiveReports.Viewer.Win.PageView m_view;
        internal ReportViewer(GrapeCity.ActiveReports.Viewer.Win.PageView view) { m_view = view; }
        /// <summary>0-based index of the page shown.</summary>
        public int CurrentPage { get => m_view.Current; set => m_view.Current = value; }
        /// <summary>
        /// These three view settings are only stored here. The page view never reads ViewType,
        /// MultiplePageCols or MultiplePageRows, so this stub draws one page in every view type,
        /// while the library's viewer lays out several pages in Multipage view.
        /// </summary>
        public int MultiplePageCols { get; set; }
        public int MultiplePageRows { get; set; }
        public ViewType ViewType { get; set; }
        public float Zoom { get => m_view.Zoom; set { m_view.Zoom = value; m_view.Invalidate(); } }
    }

    /// <summary>
    /// Text and Width are kept, but this stub shows no contents pane, unlike the library's viewer,
    /// which shows the table of contents in a side pane.
    /// </summary>
    public class TableOfContents
    {
        public string Text { get; set; }
        public int Width { get; set; }
    }

    /// <summary>Shows the pages of Document with a toolbar: page buttons (Id 1 back, 2 forward), then the caller's tools.</summary>
    public class Viewer : UserControl
    {
        private readonly GrapeCity.ActiveReports.Viewer.Win.PageView m_view = new GrapeCity.ActiveReports.Viewer.Win.PageView();
        private Document.Document m_doc;

        public event EventHandler<Toolbar.ToolClickEventArgs> ToolClick;

        public Viewer()
        {
            ReportViewer = new ReportViewer(m_view);
            Toolbar = new Toolbar.Toolbar();
            Toolbar.Tools.Add(new Toolbar.Button { Id = 1, Caption = "前のページ", ButtonStyle = DataDynamics.ActiveReports.Toolbar.ButtonStyle.Text });
            Toolbar.Tools.Add(new Toolbar.Button { Id = 2, Caption = "次のページ", ButtonStyle = DataDynamics.ActiveReports.Toolbar.ButtonStyle.Text });
            Toolbar.ToolClick += (s, e) =>
            {
                if (e.Tool.Id == 1) m_view.Current--;
                else if (e.Tool.Id == 2) m_view.Current++;
                ToolClick?.Invoke(this, e);
            };
            m_view.Dock = DockStyle.Fill;
            Controls.Add(m_view);
            Controls.Add(Toolbar.Strip);
        }

        public ReportViewer ReportViewer { get; }
        public TableOfContents TableOfContents { get; } = new TableOfContents();
        public Toolbar.Toolbar Toolbar { get; }

        public Document.Document Document
        {
            get => m_doc;
            set { m_doc = value; m_view.Pages = value?.Pages; }
        }
    }
}
