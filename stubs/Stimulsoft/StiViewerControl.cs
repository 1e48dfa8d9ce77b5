// Stand-in for Stimulsoft.Report.Viewer.StiViewerControl: shows the rendered report's (empty)
// pages one at a time at a zoom, with a Close button that raises Close.
using System;
using System.Drawing;
using System.Windows.Forms;

namespace Stimulsoft.Report.Viewer
{
    public enum StiPageViewMode
    {
        SinglePage,
        Continuous,
    }

    public class StiViewerControl : UserControl
    {
        private StiReport _report;
        private double _zoom = 100;
        private bool _zoomOnePage;
        private int _page;
        private readonly Button _close = new Button { Text = "Close", Dock = DockStyle.Top };

        public event EventHandler Close;

        public StiViewerControl()
        {
            DoubleBuffered = true;
            BackColor = Color.Gray;
            _close.Click += (s, e) => Close?.Invoke(this, EventArgs.Empty);
            Controls.Add(_close);
        }

        public StiReport Report
        {
            get => _report;
            set
            {
                _report = value;
                if (_report != null && _report.RenderedPagesCount == 0 && _report.Pages.Count > 0) _report.Render(false);
                _page = 0;
                Invalidate();
            }
        }

        public bool ShowZoom { get; set; }
        /// <summary>
        /// PageViewMode and ShowZoom are only stored and painting never reads them, so Continuous
        /// mode still shows one page at a time, unlike the library's viewer.
        /// </summary>
        public StiPageViewMode PageViewMode { get; set; }
        public int PageCount => _report == null ? 0 : _report.RenderedPagesCount;

        public void SetZoomOnePage()
        {
            _zoomOnePage = true;
            Invalidate();
        }

        public void SetZoom(double percent)
        {
            _zoomOnePage = false;
            _zoom = percent;
            Invalidate();
        }

        public void PrevPage()
        {
            if (_page > 0) _page--;
            Invalidate();
        }

        public void NextPage()
        {
            if (_page < PageCount - 1) _page++;
            Invalidate();
        }

        protected override void OnPaint(PaintEventArgs e)
        {
            base.OnPaint(e);
            if (PageCount == 0) return;
            var area = new Rectangle(0, _close.Height, Width, Height - _close.Height);
            // A4 at 96 dpi is 794 x 1123 pixels.
            var scale = _zoomOnePage ? Math.Min(area.Width / 794.0, area.Height / 1123.0) * 0.95 : _zoom / 100.0;
            var size = new Size((int)(794 * scale), (int)(1123 * scale));
            var page = new Rectangle(area.X + (area.Width - size.Width) / 2, area.Y + 10, size.Width, size.Height);
            // Only a white A4-sized rectangle and a page caption are drawn, unlike the library's
            // viewer, which draws the rendered page contents.
            e.Graphics.FillRectangle(Brushes.White, page);
            e.Graphics.DrawString($"Page {_page + 1} of {PageCount}", Font, Brushes.Black, area.X + 4, area.Y + 4);
        }
    }
}
