// Stand-in for MindFusion.Scheduling's data side (Item, Appointment, Schedule, Style) and MindFusion.Drawing's brushes:
// the members 031 QualaVel (frmVehicleHandoverDiary) calls. The schedule only keeps the items the code adds.
using System;
using System.Collections.ObjectModel;
using System.Drawing;

namespace MindFusion.Drawing
{
    public abstract class Brush
    {
        public abstract System.Drawing.Brush CreateGdiBrush();
    }

    public class SolidBrush : Brush
    {
        public SolidBrush(Color color) { Color = color; }
        public Color Color { get; set; }
        public override System.Drawing.Brush CreateGdiBrush() { return new System.Drawing.SolidBrush(Color); }
    }
}

namespace MindFusion.Scheduling
{
    public class Style
    {
        public MindFusion.Drawing.Brush Brush { get; set; }
        public Color TextColor { get; set; } = Color.Black;
    }

    public class Item
    {
        public Style Style { get; } = new Style();
        public object Tag { get; set; }
        public DateTime StartTime { get; set; }
        public DateTime EndTime { get; set; }
        public string HeaderText { get; set; } = "";
        public string DescriptionText { get; set; } = "";
        public bool Locked { get; set; }
    }

    public class Appointment : Item
    {
    }

    public class ItemCollection : Collection<Item>
    {
        internal event EventHandler Changed;
        protected override void InsertItem(int index, Item item) { base.InsertItem(index, item); Changed?.Invoke(this, EventArgs.Empty); }
        protected override void RemoveItem(int index) { base.RemoveItem(index); Changed?.Invoke(this, EventArgs.Empty); }
        protected override void ClearItems() { base.ClearItems(); Changed?.Invoke(this, EventArgs.Empty); }
        protected override void SetItem(int index, Item item) { base.SetItem(index, item); Changed?.Invoke(this, EventArgs.Empty); }
    }

    public class Schedule
    {
        public ItemCollection Items { get; } = new ItemCollection();
    }
}
