// Stand-in for DevExpress DevExpress.XtraLayout (not served by any registry): called members only, on Windows Forms.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;
using DevExpress.Utils;
using DevExpress.XtraLayout.Utils;

namespace DevExpress.XtraLayout.Utils
{
	public enum LayoutVisibility { Always, Never, OnlyInCustomization, OnlyInRuntime }
	public enum LayoutType { Horizontal, Vertical }

	public struct Padding
	{
		public Padding(int all) { Left = Right = Top = Bottom = all; }
		public Padding(int left, int right, int top, int bottom) { Left = left; Right = right; Top = top; Bottom = bottom; }
		public int Left { get; set; }
		public int Right { get; set; }
		public int Top { get; set; }
		public int Bottom { get; set; }
		public int All { get => Left; set { Left = Right = Top = Bottom = value; } }
		public int Width => Left + Right;
		public int Height => Top + Bottom;
		public static Padding Empty => new Padding(0);
	}
}

namespace DevExpress.XtraLayout.Customization { }
namespace DevExpress.XtraLayout.Customization.Controls { }
namespace DevExpress.XtraLayout.Customization.Tablet { }
namespace DevExpress.XtraLayout.Demos { }

namespace DevExpress.XtraLayout
{
	public enum SizeConstraintsType { Default, SupportHorzAlignment, Custom }
	public enum TextAlignModeItem { UseParentOptions, AutoSize, CustomSize, UseGroupOptions }
	public enum TextAlignModeGroup { UseParentOptions, AlignLocal, AlignWithChildren, AutoSize, CustomSize }
	public enum LayoutMode { Regular, Flow, Table }

	public class OptionsTableLayoutItem
	{
		public int ColumnIndex { get; set; }
		public int RowIndex { get; set; }
		public int ColumnSpan { get; set; } = 1;
		public int RowSpan { get; set; } = 1;
	}
	public class OptionsCustomizationForm
	{
		public Rectangle DesignTimeCustomizationFormPositionAndSize { get; set; }
	}
	public class OptionsView
	{
		public bool AllowHotTrack { get; set; }
	}

	/// <summary>Item of a layout: a rectangle of its group (Location / Size in layout units) with an optional caption.</summary>
	public class BaseLayoutItem : Component, ISupportInitialize
	{
		string text;
		bool textVisible = true;
		LayoutVisibility visibility;
		public BaseLayoutItem() { }
		public string Name { get; set; }
		public string Text { get => text ?? ""; set { text = value; Changed(); } }
		public string CustomizationFormText { get; set; }
		public bool TextVisible { get => textVisible; set { textVisible = value; Changed(); } }
		public Point Location { get; set; }
		public Size Size { get; set; }
		public Size MinSize { get; set; }
		public Size MaxSize { get; set; }
		public int Width { get => Size.Width; set => Size = new Size(value, Size.Height); }
		public int Height { get => Size.Height; set => Size = new Size(Size.Width, value); }
		public Rectangle Bounds => new Rectangle(Location, Size);
		public SizeConstraintsType SizeConstraintsType { get; set; }
		public Size TextSize { get; set; }
		public int TextToControlDistance { get; set; } = 5;
		public TextAlignModeItem TextAlignMode { get; set; }
		public Locations TextLocation { get; set; }
		public LayoutVisibility Visibility { get => visibility; set { visibility = value; Changed(); } }
		public bool Visible => visibility == LayoutVisibility.Always || visibility == LayoutVisibility.OnlyInRuntime;
		public bool AllowHotTrack { get; set; }
		public Utils.Padding Padding { get; set; } = new Utils.Padding(2);
		public Utils.Padding Spacing { get; set; }
		public AppearanceObject AppearanceItemCaption { get; } = new AppearanceObject();
		public OptionsTableLayoutItem OptionsTableLayoutItem { get; } = new OptionsTableLayoutItem();
		public ImageOptions ImageOptions { get; } = new ImageOptions();
		public object Tag { get; set; }
		public LayoutControlGroup Parent { get; internal set; }
		public virtual LayoutControl Owner => Parent?.Owner;
		public void BeginInit() { }
		public void EndInit() { }
		protected void Changed() => Owner?.PerformItemsLayout();
		internal virtual void Place(Rectangle r, List<(Rectangle, BaseLayoutItem)> captions, bool show) { }
		internal Font CaptionFont => AppearanceItemCaption.UsedFont;
	}

	/// <summary>A control and its caption; the layout control sets the control's bounds to the item's rectangle.</summary>
	public class LayoutControlItem : BaseLayoutItem
	{
		Control control;
		public LayoutControlItem() { }
		public LayoutControlItem(LayoutControl layoutControl, Control control) { Control = control; layoutControl?.Root.Items.Add(this); }
		public Control Control { get => control; set { control = value; Changed(); } }
		public ContentAlignment ControlAlignment { get; set; }
		public bool TrimClientAreaToControl { get; set; } = true;
		public bool StartNewLine { get; set; }
		public bool ContentVisible { get; set; } = true;
		internal override void Place(Rectangle r, List<(Rectangle, BaseLayoutItem)> captions, bool show)
		{
			if (control == null) return;
			control.Visible = show && ContentVisible;
			if (!show) return;
			r = new Rectangle(r.X + Padding.Left, r.Y + Padding.Top, Math.Max(0, r.Width - Padding.Width), Math.Max(0, r.Height - Padding.Height));
			if (TextVisible)
			{
				// Each caption takes its own measured width unless TextSize is set. DevExpress by
				// default aligns caption widths across items, and TextAlignMode has no effect
				// here.
				int tw = TextSize.Width > 0 ? TextSize.Width : TextRenderer.MeasureText(Text, CaptionFont ?? control.Font).Width;
				if (TextLocation == Locations.Top)
				{
					int th = TextSize.Height > 0 ? TextSize.Height : TextRenderer.MeasureText(Text, CaptionFont ?? control.Font).Height;
					captions.Add((new Rectangle(r.X, r.Y, r.Width, th), this));
					r = new Rectangle(r.X, r.Y + th + TextToControlDistance, r.Width, Math.Max(0, r.Height - th - TextToControlDistance));
				}
				else
				{
					captions.Add((new Rectangle(r.X, r.Y, tw, r.Height), this));
					r = new Rectangle(r.X + tw + TextToControlDistance, r.Y, Math.Max(0, r.Width - tw - TextToControlDistance), r.Height);
				}
			}
			int h = control is TextBoxBase tb && !tb.Multiline || control.MaximumSize.Height > 0 ? Math.Min(r.Height, control.Height) : r.Height;
			control.Bounds = new Rectangle(r.X, r.Y, r.Width, Math.Max(1, h));
		}
	}

	public class EmptySpaceItem : LayoutControlItem
	{
		public EmptySpaceItem() { TextVisible = false; }
		public EmptySpaceItem(LayoutControlGroup parent) : this() { parent?.Items.Add(this); }
		internal override void Place(Rectangle r, List<(Rectangle, BaseLayoutItem)> captions, bool show) { }
	}

	/// <summary>A caption on its own; the layout control paints its text.</summary>
	public class SimpleLabelItem : EmptySpaceItem
	{
		public SimpleLabelItem() { TextVisible = true; }
		internal override void Place(Rectangle r, List<(Rectangle, BaseLayoutItem)> captions, bool show) { if (show) captions.Add((r, this)); }
	}
	/// <summary>
	/// Neither item draws or does anything here, while in DevExpress the separator paints a line
	/// and the splitter lets the user resize the items beside it.
	/// </summary>
	public class SimpleSeparator : BaseLayoutItem { public SimpleSeparator() { TextVisible = false; } }
	public class SplitterItem : BaseLayoutItem { public SplitterItem() { TextVisible = false; } }

	public class LayoutGroupItemCollection : OwnedList<BaseLayoutItem>
	{
		readonly LayoutControlGroup group;
		internal LayoutGroupItemCollection(LayoutControlGroup group) { this.group = group; }
		protected override void Attach(BaseLayoutItem item) { item.Parent = group; }
		protected override void Changed() { group.Owner?.PerformItemsLayout(); }
	}

	/// <summary>A group of items; with borders it shows its caption above its items.</summary>
	public class LayoutControlGroup : BaseLayoutItem
	{
		internal LayoutControl owner;
		public LayoutControlGroup() { Items = new LayoutGroupItemCollection(this); Padding = new Utils.Padding(10); }
		public LayoutGroupItemCollection Items { get; }
		public override LayoutControl Owner => owner ?? Parent?.Owner;
		public bool GroupBordersVisible { get; set; } = true;
		public DefaultBoolean EnableIndentsWithoutBorders { get; set; }
		public bool Expanded { get; set; } = true;
		public LayoutMode LayoutMode { get; set; }
		public TextAlignModeGroup TextAlignModeGroup { get; set; }
		public AppearanceObject AppearanceGroup { get; } = new AppearanceObject();
		public OptionsTableLayoutGroup OptionsTableLayoutGroup { get; } = new OptionsTableLayoutGroup();
		public LayoutControlItem AddItem(string text, Control control) { var i = new LayoutControlItem { Text = text, Control = control }; Items.Add(i); return i; }
		public LayoutControlItem AddItem() { var i = new LayoutControlItem(); Items.Add(i); return i; }
		public BaseLayoutItem AddItem(BaseLayoutItem item) { Items.Add(item); return item; }
		public LayoutControlGroup AddGroup(string text) { var g = new LayoutControlGroup { Text = text }; Items.Add(g); return g; }
		public LayoutControlGroup AddGroup() => AddGroup("");
		/// <summary>
		/// Each item goes at its own Location and Size, offset by the group's padding and a fixed
		/// 20-pixel caption band. DevExpress computes item bounds from the layout tree, and this
		/// stub ignores LayoutMode Flow and Table, Expanded and TextAlignModeGroup.
		/// </summary>
		internal override void Place(Rectangle r, List<(Rectangle, BaseLayoutItem)> captions, bool show)
		{
			int top = 0;
			if (GroupBordersVisible && TextVisible && Parent != null) { captions.Add((new Rectangle(r.X, r.Y, r.Width, 20), this)); top = 20; }
			bool indent = GroupBordersVisible || EnableIndentsWithoutBorders == DefaultBoolean.True || Parent == null;
			var pad = indent ? Padding : Utils.Padding.Empty;
			int ox = r.X + pad.Left, oy = r.Y + pad.Top + top;
			foreach (var item in Items)
				item.Place(new Rectangle(ox + item.Location.X, oy + item.Location.Y, item.Size.Width, item.Size.Height), captions, show && item.Visible);
		}
	}
	public class OptionsTableLayoutGroup
	{
		public List<object> ColumnDefinitions { get; } = new List<object>();
		public List<object> RowDefinitions { get; } = new List<object>();
	}
	/// <summary>
	/// Tab pages are never placed and no tab headers are drawn, while DevExpress shows the headers
	/// and the selected page; SelectedTabPageIndex is only stored.
	/// </summary>
	public class TabbedControlGroup : LayoutControlGroup
	{
		public List<LayoutControlGroup> TabPages { get; } = new List<LayoutControlGroup>();
		public int SelectedTabPageIndex { get; set; }
	}

	public class HiddenItemsCollection : OwnedList<BaseLayoutItem>
	{
		readonly LayoutControl owner;
		internal HiddenItemsCollection(LayoutControl owner) { this.owner = owner; }
		protected override void Changed() { owner.PerformItemsLayout(); }
	}

	/// <summary>Places the controls of its items at the items' rectangles and paints their captions; hidden items' controls are hidden.</summary>
	public class LayoutControl : Panel, ISupportInitialize, XtraEditors.IStyleController
	{
		LayoutControlGroup root;
		int initCount;
		readonly List<(Rectangle, BaseLayoutItem)> captions = new List<(Rectangle, BaseLayoutItem)>();
		public LayoutControl() { HiddenItems = new HiddenItemsCollection(this); Root = new LayoutControlGroup { Name = "Root", GroupBordersVisible = false, TextVisible = false }; }
		public LayoutControlGroup Root { get => root; set { if (root != null) root.owner = null; root = value; if (root != null) root.owner = this; PerformItemsLayout(); } }
		public HiddenItemsCollection HiddenItems { get; }
		public OptionsCustomizationForm OptionsCustomizationForm { get; } = new OptionsCustomizationForm();
		public OptionsView OptionsView { get; } = new OptionsView();
		public LookAndFeel.UserLookAndFeel LookAndFeel { get; } = new LookAndFeel.UserLookAndFeel();
		public IEnumerable<BaseLayoutItem> Items => Flatten(root);
		static IEnumerable<BaseLayoutItem> Flatten(LayoutControlGroup g)
		{
			if (g == null) yield break;
			foreach (var i in g.Items) { yield return i; if (i is LayoutControlGroup sub) foreach (var x in Flatten(sub)) yield return x; }
		}
		public LayoutControlGroup AddGroup(string text) => root.AddGroup(text);
		public LayoutControlItem AddItem(string text, Control control) => root.AddItem(text, control);
		public void BeginInit() { initCount++; }
		public void EndInit() { if (initCount > 0) initCount--; PerformItemsLayout(); }
		public void BeginUpdate() { initCount++; }
		public void EndUpdate() { EndInit(); }

		internal void PerformItemsLayout()
		{
			if (initCount > 0 || root == null) return;
			captions.Clear();
			root.Place(new Rectangle(Point.Empty, ClientSize), captions, true);
			foreach (var hidden in HiddenItems.OfType<LayoutControlItem>()) if (hidden.Control != null && !Flatten(root).Contains(hidden)) hidden.Control.Visible = false;
			Invalidate();
		}
		protected override void OnResize(EventArgs e) { base.OnResize(e); PerformItemsLayout(); }
		protected override void OnPaint(PaintEventArgs e)
		{
			base.OnPaint(e);
			foreach (var (r, item) in captions)
			{
				var ap = item is LayoutControlGroup g ? g.AppearanceGroup : item.AppearanceItemCaption;
				var flags = TextFormatFlags.VerticalCenter | TextFormatFlags.EndEllipsis | (ap.TextOptions.HAlignment == HorzAlignment.Center ? TextFormatFlags.HorizontalCenter : ap.TextOptions.HAlignment == HorzAlignment.Far ? TextFormatFlags.Right : TextFormatFlags.Left);
				TextRenderer.DrawText(e.Graphics, item.Text, ap.UsedFont ?? Font, r, ap.ForeColor.IsEmpty ? ForeColor : ap.ForeColor, flags);
			}
		}
	}
}
