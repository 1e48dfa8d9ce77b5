// Stand-in for DevExpress DevExpress.XtraBars (not served by any registry): called members only, on Windows Forms.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;
using DevExpress.Utils;
using R = DevExpress.XtraBars.Ribbon;

namespace DevExpress.XtraBars
{
	public enum BarDockStyle { None, Left, Top, Right, Bottom, Standalone }
	[Flags] public enum BarCanDockStyle { Floating = 1, Left = 2, Top = 4, Right = 8, Bottom = 16, Standalone = 32, All = 63 }

	public class BarManagerCategory
	{
		public BarManagerCategory() { }
		public BarManagerCategory(string name, Guid guid) { Name = name; Guid = guid; }
		public BarManagerCategory(string name, Guid guid, bool visible) : this(name, guid) { Visible = visible; }
		public string Name { get; set; }
		public string Caption { get => Name; set => Name = value; }
		public Guid Guid { get; set; }
		public bool Visible { get; set; } = true;
	}
	public class BarManagerCategoryCollection : List<BarManagerCategory>
	{
		public new void AddRange(IEnumerable<BarManagerCategory> items) { base.AddRange(items); }
	}

	public class BarAndDockingController : Component
	{
		public BarAndDockingController() { }
		public BarAndDockingController(IContainer container) { container?.Add(this); }
		public LookAndFeel.UserLookAndFeel LookAndFeel { get; } = new LookAndFeel.UserLookAndFeel();
		public Ribbon.RibbonAppearances AppearancesRibbon { get; } = new Ribbon.RibbonAppearances();
	}
	public class BarControllerProperties
	{
	}

	/// <summary>
	/// Shows its bars as tool strips in the form's bar dock controls (a menu strip for the main menu, a status strip for
	/// the status bar), runs items by their shortcut keys and raises ItemClick for every item clicked.
	/// </summary>
	public class BarManager : Component, ISupportInitialize, Utils.Menu.IDXMenuManager
	{
		int initCount;
		Control form;
		public BarManager() { Items = new BarItems(i => i.Manager = this); Bars = new Bars(this); }
		public BarManager(IContainer container) : this() { container?.Add(this); }
		public Bars Bars { get; }
		public BarItems Items { get; }
		public List<BarDockControl> DockControls { get; } = new List<BarDockControl>();
		public BarManagerCategoryCollection Categories { get; } = new BarManagerCategoryCollection();
		public Control Form
		{
			get => form;
			set { if (form is Form f0) f0.KeyDown -= FormKeyDown; form = value; if (form is Form f) { f.KeyPreview = true; f.KeyDown += FormKeyDown; } LayoutBars(); }
		}
		public int MaxItemId { get; set; }
		public Bar MainMenu { get; set; }
		public Bar StatusBar { get; set; }
		public object Images { get; set; }
		public object LargeImages { get; set; }
		public BarAndDockingController Controller { get; set; }
		public bool AllowQuickCustomization { get; set; } = true;
		public DefaultBoolean TransparentEditorsMode { get; set; }
		/// <summary>Designer-stored images; kept as the manager's Images.</summary>
		public ImageCollectionStreamer ImageStream { get => null; set { if (value != null) { var ic = new ImageCollection(); ic.ImageStream = value; Images = ic; } } }
		public XtraEditors.Repository.RepositoryItemCollection RepositoryItems { get; } = new XtraEditors.Repository.RepositoryItemCollection();
		public event ItemClickEventHandler ItemClick;
		public event ItemClickEventHandler ItemPress;
		/// <summary>
		/// ItemPress here fires just before ItemClick once the item is clicked, unlike DevExpress,
		/// which raises ItemPress when the mouse button goes down on the item.
		/// </summary>
		internal void RaiseItemClick(ItemClickEventArgs e) { ItemPress?.Invoke(this, e); ItemClick?.Invoke(this, e); }

		public void BeginInit() { initCount++; }
		public void EndInit() { if (initCount > 0) initCount--; LayoutBars(); }
		public void BeginUpdate() { initCount++; }
		public void EndUpdate() { EndInit(); }
		public void ForceInitialize() { LayoutBars(); }

		/// <summary>Places each bar's strip in the dock control of its side (made on the form when the designer gave none).</summary>
		internal void LayoutBars()
		{
			if (initCount > 0 || form == null) return;
			foreach (var bar in Bars)
			{
				// A bar docked None goes only to its StandaloneBarDockControl here, and stays
				// hidden when that is null, unlike DevExpress, where a bar docked None floats in a
				// window of its own.
				if (bar.DockStyle == BarDockStyle.None || bar.DockStyle == BarDockStyle.Standalone) { bar.StandaloneBarDockControl?.Show(bar); continue; }
				var dock = DockFor(bar.DockStyle);
				dock?.Show(bar);
			}
		}
		BarDockControl DockFor(BarDockStyle style)
		{
			var ds = style == BarDockStyle.Left ? DockStyle.Left : style == BarDockStyle.Right ? DockStyle.Right : style == BarDockStyle.Bottom ? DockStyle.Bottom : DockStyle.Top;
			var dock = DockControls.FirstOrDefault(d => d.Dock == ds && !(d is StandaloneBarDockControl));
			if (dock == null)
			{
				dock = new BarDockControl { Dock = ds, Manager = this };
				DockControls.Add(dock);
				form.Controls.Add(dock);
			}
			return dock;
		}
		void FormKeyDown(object sender, KeyEventArgs e)
		{
			var item = Items.FirstOrDefault(i => i.ItemShortcut != null && i.ItemShortcut.IsExist && i.ItemShortcut.Key == e.KeyData && i.Enabled && i.IsVisible);
			if (item == null) return;
			item.PerformClick();
			e.Handled = true;
		}
		public void SetPopupContextMenu(Control control, PopupMenu menu)
		{
			if (control == null) return;
			control.MouseUp += (s, e) => { if (e.Button == MouseButtons.Right) menu?.ShowPopup(control.PointToScreen(e.Location)); };
		}
	}

	public class Bars : OwnedList<Bar>
	{
		readonly BarManager manager;
		internal Bars(BarManager manager) { this.manager = manager; }
		protected override void Attach(Bar bar) { bar.Manager = manager; }
		protected override void Changed() { manager.LayoutBars(); }
		public Bar this[string name] => this.FirstOrDefault(b => b.BarName == name);
	}

	public class OptionsBar
	{
		public bool AllowQuickCustomization { get; set; } = true;
		public bool UseWholeRow { get; set; }
		public bool DisableCustomization { get; set; }
		public bool MultiLine { get; set; }
		public bool DrawDragBorder { get; set; } = true;
	}
	public class BarAppearances
	{
		public AppearanceObject Normal { get; } = new AppearanceObject();
		public AppearanceObject Hovered { get; } = new AppearanceObject();
		public AppearanceObject Pressed { get; } = new AppearanceObject();
		public AppearanceObject Disabled { get; } = new AppearanceObject();
	}

	/// <summary>A tool bar of a BarManager; shown as a ToolStrip (MenuStrip / StatusStrip for the main menu / status bar).</summary>
	public class Bar : IBarLinkOwner
	{
		ToolStrip strip;
		bool visible = true;
		public Bar() { ItemLinks = new BarItemLinkCollection(this); LinksPersistInfo = new LinksInfo(ItemLinks); }
		public Bar(BarManager manager) : this() { manager?.Bars.Add(this); }
		public Bar(BarManager manager, string name) : this() { BarName = name; Text = name; manager?.Bars.Add(this); }
		public BarManager Manager { get; internal set; }
		public string BarName { get; set; }
		public string Text { get; set; }
		public BarDockStyle DockStyle { get; set; } = BarDockStyle.Top;
		public BarCanDockStyle CanDockStyle { get; set; } = BarCanDockStyle.All;
		/// <summary>
		/// DockCol, DockRow and Offset are only stored here, and strips land in their dock in the
		/// order they are shown, whereas DevExpress uses these values to place each bar within its
		/// dock.
		/// </summary>
		public int DockCol { get; set; }
		public int DockRow { get; set; }
		public Point Offset { get; set; }
		public BarItemLinkCollection ItemLinks { get; }
		public LinksInfo LinksPersistInfo { get; }
		public OptionsBar OptionsBar { get; } = new OptionsBar();
		public BarAppearances BarAppearance { get; } = new BarAppearances();
		public StandaloneBarDockControl StandaloneBarDockControl { get; set; }
		public bool Visible { get => visible; set { visible = value; if (strip != null) strip.Visible = value; } }
		public bool IsMainMenu => Manager != null && Manager.MainMenu == this;
		public bool IsStatusBar => Manager != null && Manager.StatusBar == this;
		public BarItemLink AddItem(BarItem item) => ItemLinks.Add(item);
		void IBarLinkOwner.LinksChanged() { if (strip != null) Fill(); }

		internal ToolStrip GetStrip()
		{
			if (strip == null)
			{
				strip = IsMainMenu ? new MenuStrip() : IsStatusBar ? new StatusStrip() : new ToolStrip();
				strip.GripStyle = ToolStripGripStyle.Hidden;
				strip.Visible = visible;
				var font = BarAppearance.Normal.UsedFont; if (font != null) strip.Font = font;
				Fill();
			}
			return strip;
		}
		void Fill() => BarLinksView.Fill(strip.Items, ItemLinks, strip is MenuStrip, false);
	}

	/// <summary>Side strip of the form that holds the bars docked there.</summary>
	[ToolboxItem(false)]
	public class BarDockControl : Panel
	{
		public BarDockControl() { TabStop = false; }
		public BarManager Manager { get; set; }
		public bool IsVertical => Dock == DockStyle.Left || Dock == DockStyle.Right;
		internal void Show(Bar bar)
		{
			var s = bar.GetStrip();
			if (s.Parent == this) return;
			s.Dock = IsVertical ? DockStyle.Fill : DockStyle.Top;
			if (IsVertical) s.LayoutStyle = ToolStripLayoutStyle.VerticalStackWithOverflow;
			Controls.Add(s);
			if (IsVertical) Width = Math.Max(Width, s.PreferredSize.Width);
			else Height = Controls.OfType<ToolStrip>().Sum(c => c.PreferredSize.Height);
		}
	}
	public class StandaloneBarDockControl : BarDockControl
	{
	}

	/// <summary>Base of the drop-downs a bar item or control can open.</summary>
	public class PopupControl : Component
	{
		public BarManager Manager { get; set; }
		public R.RibbonControl Ribbon { get; set; }
		public bool Visible { get; internal set; }
	}

	/// <summary>Context menu of bar items, shown as a ContextMenuStrip.</summary>
	public class PopupMenu : PopupControl, ISupportInitialize, IBarLinkOwner
	{
		ContextMenuStrip menu;
		public PopupMenu() { ItemLinks = new BarItemLinkCollection(this); LinksPersistInfo = new LinksInfo(ItemLinks); }
		public PopupMenu(IContainer container) : this() { container?.Add(this); }
		public PopupMenu(BarManager manager) : this() { Manager = manager; }
		public string Name { get; set; }
		public BarItemLinkCollection ItemLinks { get; }
		public LinksInfo LinksPersistInfo { get; }
		/// <summary>
		/// ShowCaption is only stored here and the menu never draws a caption, unlike DevExpress,
		/// which shows a caption above the items when it is true.
		/// </summary>
		public bool ShowCaption { get; set; }
		public BarItemLink AddItem(BarItem item) => ItemLinks.Add(item);
		public void BeginInit() { }
		public void EndInit() { }
		void IBarLinkOwner.LinksChanged() { }
		internal void FillMenu(ToolStripItemCollection items) => BarLinksView.Fill(items, ItemLinks, true, false);
		public void ShowPopup(Point screenPoint) => ShowPopup(Manager, screenPoint);
		public void ShowPopup(BarManager manager, Point screenPoint)
		{
			if (menu == null) { menu = new ContextMenuStrip(); menu.Closed += (s, e) => Visible = false; }
			BarLinksView.Fill(menu.Items, ItemLinks, true, false);
			Visible = true;
			menu.Show(screenPoint);
		}
		public void HidePopup() { menu?.Close(); }
		protected override void Dispose(bool disposing) { if (disposing) menu?.Dispose(); base.Dispose(disposing); }
	}

	/// <summary>A panel of controls shown as a drop-down.</summary>
	public class PopupControlContainer : Panel, ISupportInitialize
	{
		ToolStripDropDown drop;
		public PopupControlContainer() { Visible = false; }
		public PopupControlContainer(IContainer container) : this() { container?.Add(this); }
		public BarManager Manager { get; set; }
		public R.RibbonControl Ribbon { get; set; }
		public new XtraEditors.Controls.BorderStyles BorderStyle { get; set; }
		public bool CloseOnOuterMouseClick { get; set; } = true;
		public void BeginInit() { }
		public void EndInit() { }
		public void ShowPopup(Point screenPoint) => ShowPopup(Manager, screenPoint);
		public void ShowPopup(BarManager manager, Point screenPoint)
		{
			if (drop == null)
			{
				Parent?.Controls.Remove(this);
				Visible = true;
				drop = new ToolStripDropDown { AutoClose = CloseOnOuterMouseClick };
				drop.Items.Add(new ToolStripControlHost(this) { AutoSize = false, Size = Size });
			}
			drop.Show(screenPoint);
		}
		public void HidePopup() { drop?.Close(); }
	}

	/// <summary>Helper component of toolbar forms; keeps nothing but its link to the form.</summary>
	public class FormAssistant : Component
	{
		public FormAssistant() { }
		public FormAssistant(IContainer container) { container?.Add(this); }
		public Form Form { get; set; }
	}
}
