// Stand-in for MindFusion.Scheduling.WinForms.Calendar, the scheduling/calendar control of 017 and 031: a plain
// WinForms control that keeps the items the code adds and raises ItemClick, DateClick and Draw. The Timetable view
// is a plain grid (one column per entry of TimetableSettings.Dates, one row per CellTime from StartTime to EndTime)
// used to find the cell or item under the mouse; other views show nothing.
using System;
using System.Drawing;
using System.Drawing.Printing;
using System.Globalization;
using System.Windows.Forms;
using MindFusion.Scheduling;

namespace MindFusion.Scheduling.WinForms
{
    public class ItemMouseEventArgs : EventArgs
    {
        public ItemMouseEventArgs(Item item) { Item = item; }
        public Item Item { get; }
    }

    public class ResourceDateEventArgs : EventArgs
    {
        public ResourceDateEventArgs(DateTime date) { Date = date; }
        public DateTime Date { get; }
    }

    public class CustomDrawArgs : EventArgs
    {
        public CustomDrawArgs(Graphics graphics, CustomDrawElements element, Rectangle bounds, DateTime date, TimeSpan startTime)
        {
            Graphics = graphics; Element = element; Bounds = bounds; Date = date; StartTime = startTime;
        }
        public Graphics Graphics { get; }
        public CustomDrawElements Element { get; }
        public Rectangle Bounds { get; }
        public DateTime Date { get; }
        // Time of day of the cell.
        public TimeSpan StartTime { get; }
    }

    public class Calendar : Control
    {
        const int TimeColumnWidth = 50;
        DateTime _date = DateTime.Today;
        CalendarView _currentView;

        public Calendar()
        {
            SetStyle(ControlStyles.AllPaintingInWmPaint | ControlStyles.OptimizedDoubleBuffer | ControlStyles.ResizeRedraw | ControlStyles.UserPaint, true);
            BackColor = Color.White;
            Schedule.Items.Changed += (s, e) => Invalidate();
        }

        public event EventHandler<ItemMouseEventArgs> ItemClick;
        public event EventHandler<ResourceDateEventArgs> DateClick;
        public event EventHandler<CustomDrawArgs> Draw;

        public Schedule Schedule { get; } = new Schedule();
        public TimetableSettings TimetableSettings { get; } = new TimetableSettings();
        public DayRangeSettings DayRangeSettings { get; } = new DayRangeSettings();
        public WeekRangeSettings WeekRangeSettings { get; } = new WeekRangeSettings();
        public PrintOptions PrintOptions { get; } = new PrintOptions();
        public CustomDrawElements CustomDraw { get; set; }
        public DateTimeFormatInfo DateTimeFormat { get; set; }
        public DateTime EndDate { get; set; }

        public DateTime Date
        {
            get { return _date; }
            set { _date = value; Invalidate(); }
        }

        public CalendarView CurrentView
        {
            get { return _currentView; }
            set { _currentView = value; Invalidate(); }
        }

        int ColumnCount
        {
            get
            {
                int n = TimetableSettings.Dates.Count;
                return TimetableSettings.VisibleColumns > 0 ? Math.Min(n, TimetableSettings.VisibleColumns) : n;
            }
        }

        int RowCount
        {
            get
            {
                double cell = TimetableSettings.CellTime.TotalMinutes;
                if (cell <= 0) return 0;
                return Math.Max(0, (int)Math.Ceiling((TimetableSettings.EndTime - TimetableSettings.StartTime) / cell));
            }
        }

        int HeaderHeight { get { return Font.Height + 6; } }

        Rectangle CellBounds(int col, int row, Size area)
        {
            int cols = ColumnCount, rows = RowCount;
            int w = (area.Width - TimeColumnWidth) / Math.Max(1, cols);
            int h = (area.Height - HeaderHeight) / Math.Max(1, rows);
            return new Rectangle(TimeColumnWidth + col * w, HeaderHeight + row * h, w, h);
        }

        DateTime CellStart(int col, int row)
        {
            return TimetableSettings.Dates[col].Date.AddMinutes(TimetableSettings.StartTime + row * TimetableSettings.CellTime.TotalMinutes);
        }

        protected override void OnPaint(PaintEventArgs e)
        {
            base.OnPaint(e);
            PaintView(e.Graphics, ClientSize);
        }

        void PaintView(Graphics g, Size area)
        {
            if (CurrentView != CalendarView.Timetable) return;
            int cols = ColumnCount, rows = RowCount;
            if (cols == 0 || rows == 0) return;
            for (int c = 0; c < cols; c++)
            {
                Rectangle head = CellBounds(c, 0, area);
                g.DrawString(TimetableSettings.Dates[c].ToString(TimetableSettings.HeaderDateFormat), Font, Brushes.Black, head.Left + 2, 3);
                for (int r = 0; r < rows; r++)
                {
                    Rectangle cell = CellBounds(c, r, area);
                    if ((CustomDraw & CustomDrawElements.Timetable) != 0 && Draw != null)
                    {
                        var state = g.Save();
                        g.SetClip(cell);
                        Draw(this, new CustomDrawArgs(g, CustomDrawElements.Timetable, cell, TimetableSettings.Dates[c].Date, CellStart(c, r).TimeOfDay));
                        g.Restore(state);
                    }
                    if (c == 0)
                        g.DrawString(CellStart(c, r).ToString("HH:mm"), Font, Brushes.Black, 2, cell.Top);
                }
            }
            foreach (Item item in Schedule.Items)
            {
                Rectangle r = ItemBounds(item, area);
                if (r.IsEmpty) continue;
                using (var b = item.Style.Brush != null ? item.Style.Brush.CreateGdiBrush() : new System.Drawing.SolidBrush(Color.LightSteelBlue))
                    g.FillRectangle(b, r);
                using (var t = new System.Drawing.SolidBrush(item.Style.TextColor))
                    g.DrawString(item.HeaderText, Font, t, r);
            }
        }

        Rectangle ItemBounds(Item item, Size area)
        {
            int cols = ColumnCount, rows = RowCount;
            for (int c = 0; c < cols; c++)
            {
                if (TimetableSettings.Dates[c].Date != item.StartTime.Date) continue;
                double cell = TimetableSettings.CellTime.TotalMinutes;
                double from = (item.StartTime.TimeOfDay.TotalMinutes - TimetableSettings.StartTime) / cell;
                double to = (item.EndTime - item.StartTime.Date).TotalMinutes;
                to = (to - TimetableSettings.StartTime) / cell;
                from = Math.Max(0, from); to = Math.Min(rows, to);
                if (to <= from) return Rectangle.Empty;
                Rectangle top = CellBounds(c, 0, area);
                return new Rectangle(top.Left + 2, top.Top + (int)(from * top.Height), top.Width - 4, (int)((to - from) * top.Height));
            }
            return Rectangle.Empty;
        }

        protected override void OnMouseClick(MouseEventArgs e)
        {
            base.OnMouseClick(e);
            if (CurrentView != CalendarView.Timetable) return;
            foreach (Item item in Schedule.Items)
            {
                if (ItemBounds(item, ClientSize).Contains(e.Location))
                {
                    ItemClick?.Invoke(this, new ItemMouseEventArgs(item));
                    return;
                }
            }
            int cols = ColumnCount, rows = RowCount;
            for (int c = 0; c < cols; c++)
                for (int r = 0; r < rows; r++)
                    if (CellBounds(c, r, ClientSize).Contains(e.Location))
                    {
                        DateClick?.Invoke(this, new ResourceDateEventArgs(CellStart(c, r)));
                        return;
                    }
        }

        PrintDocument CreatePrintDocument()
        {
            var doc = new PrintDocument();
            doc.DefaultPageSettings.Landscape = PrintOptions.Landscape;
            doc.PrintPage += (s, e) =>
            {
                Size area = PrintOptions.FitToPage ? e.MarginBounds.Size : ClientSize;
                var state = e.Graphics.Save();
                e.Graphics.TranslateTransform(e.MarginBounds.Left, e.MarginBounds.Top);
                PaintView(e.Graphics, area);
                e.Graphics.Restore(state);
            };
            return doc;
        }

        public void Print()
        {
            using (var doc = CreatePrintDocument()) doc.Print();
        }

        public void PrintPreview()
        {
            using (var doc = CreatePrintDocument())
            using (var dlg = new PrintPreviewDialog { Document = doc })
                dlg.ShowDialog(FindForm());
        }
    }
}
