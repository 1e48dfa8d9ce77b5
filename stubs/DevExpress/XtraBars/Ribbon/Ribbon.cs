// Stand-in for DevExpress DevExpress.XtraBars.Ribbon (not served by any registry): called members only, on Windows Forms.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;
using DevExpress.Utils;

namespace DevExpress.XtraBars.Ribbon
{
	public enum RibbonQuickAccessToolbarLocation { Default, Above, Below, Hidden }
	public enum ShowPageHeadersMode { Default, Show, Hide, ShowOnMultiplePages }
	[Flags] public enum RibbonItemStyles { Default = 0, Large = 1, SmallWithText = 2, SmallWithoutText = 4, All = 7 }
	public enum RibbonControlStyle { Default, Office2007, Office2010, Office2013, MacOffice, TabletOffice, OfficeUniversal, Office2019, Office365 }
	public enum RibbonPageGroupItemsLayout { Default, OneRow, TwoRows, ThreeRows }
	public enum ReduceOperationType { LargeButtons, SmallButtonsWithText, ButtonGroups, Gallery, CollapseGroup, CollapseItem }
	public enum ReduceOperationBehavior { Default, Single, UntilCanReduce }
	public enum RibbonPageGroupState { Auto, Expanded, Collapsed }
	public enum RadialMenuItemAutoSize { Default, None, Both, Width, Height }

	public class RibbonAppearances
	{
		public AppearanceObject PageHeader { get; } = new AppearanceObject();
		public AppearanceObject PageHeaderSelected { get; } = new AppearanceObject();
		public AppearanceObject PageHeaderHovered { get; } = new AppearanceObject();
		public AppearanceObject Item { get; } = new AppearanceObject();
		public AppearanceObject ItemHovered { get; } = new AppearanceObject();
		public AppearanceObject ItemPressed { get; } = new AppearanceObject();
		public AppearanceObject ItemDisabled { get; } = new AppearanceObject();
		public AppearanceObject PageGroupCaption { get; } = new AppearanceObject();
	}
	public class RibbonQuickAccessToolbar
	{
		public bool ShowCustomizeItem { get; set; } = true;
		public BarItemLinkCollection ItemLinks { get; } = new BarItemLinkCollection();
	}
	public class RibbonOptionsAnimation { public DefaultBoolean PageCategoryShowAnimation { get; set; } }
	public class RibbonOptionsPageCategories { public DefaultBoolean AutoCorrectForeColor { get; set; } public bool ShowCaptions { get; set; } = true; }
	public class RibbonOptionsStubGlyphs { public DefaultBoolean AllowStubGlyphs { get; set; } }
	public class RibbonApplicationButtonImageOptions : ImageOptions { }
	public class ReduceOperation
	{
		public ReduceOperation() { }
		public ReduceOperationBehavior Behavior { get; set; }
		public string GroupName { get; set; }
		public int ItemLinkIndex { get; set; }
		public int ItemLinksCount { get; set; }
		public ReduceOperationType Operation { get; set; }
		public RibbonPageGroup Group { get; set; }
	}
	public class ReduceOperationCollection : List<ReduceOperation> { }

	/// <summary>
	/// Ribbon on top of a form: a strip of page headers (when shown) and a tool strip with the selected page's groups,
	/// each group's links as buttons with separators between groups. Clicks run the items' ItemClick.
	/// </summary>
	public class RibbonControl : Control, ISupportInitialize, Utils.Menu.IDXMenuManager
	{
		readonly ToolStrip headerStrip = new ToolStrip { GripStyle = ToolStripGripStyle.Hidden, Dock = DockStyle.Top, Visible = false };
		readonly ToolStrip itemStrip = new ToolStrip { GripStyle = ToolStripGripStyle.Hidden, Dock = DockStyle.Top, ImageScalingSize = new Size(32, 32) };
		int initCount;
		bool dirty = true;
		RibbonPage selectedPage;
		ShowPageHeadersMode showPageHeadersMode;
		Form keyForm;

		public RibbonControl()
		{
			Items = new BarItems(i => i.Ribbon = this);
			Pages = new RibbonPageCollection(this);
			ExpandCollapseItem = new BarButtonItem { Name = "ExpandCollapseItem", Visibility = BarItemVisibility.Never };
			SearchEditItem = new BarEditItem { Name = "SearchEditItem", Visibility = BarItemVisibility.Never };
			Dock = DockStyle.Top;
			Controls.Add(itemStrip);
			Controls.Add(headerStrip);
		}
		protected override Size DefaultSize => new Size(400, 100);

		public BarItems Items { get; }
		public RibbonPageCollection Pages { get; }
		public BarButtonItem ExpandCollapseItem { get; }
		public BarEditItem SearchEditItem { get; }
		public int MaxItemId { get; set; }
		public object Images { get; set; }
		public object LargeImages { get; set; }
		public RibbonQuickAccessToolbarLocation ToolbarLocation { get; set; }
		public ShowPageHeadersMode ShowPageHeadersMode { get => showPageHeadersMode; set { showPageHeadersMode = value; StructureChanged(); } }
		public DefaultBoolean ShowApplicationButton { get; set; }
		public RibbonQuickAccessToolbar Toolbar { get; } = new RibbonQuickAccessToolbar();
		public bool ShowToolbarCustomizeItem { get; set; } = true;
		public DefaultBoolean ShowDisplayOptionsMenuButton { get; set; }
		public bool AllowMinimizeRibbon { get; set; } = true;
		public bool AllowMinimizeRibbonOnDoubleClick { get; set; } = true;
		public DefaultBoolean ShowExpandCollapseButton { get; set; }
		public DefaultBoolean ShowPageHeadersInFormCaption { get; set; }
		public bool ShowQatLocationSelector { get; set; } = true;
		public DefaultBoolean ShowMoreCommandsButton { get; set; }
		public DefaultBoolean DrawGroupCaptions { get; set; }
		public bool ShowCategoryInCaption { get; set; } = true;
		public bool AllowTrimPageText { get; set; } = true;
		public bool AllowKeyTips { get; set; } = true;
		public bool AllowMdiChildButtons { get; set; } = true;
		public bool AutoSizeItems { get; set; }
		/// <summary>
		/// Minimized is only stored here, whereas in DevExpress setting it collapses the ribbon to
		/// its page headers.
		/// </summary>
		public bool Minimized { get; set; }
		public string ApplicationCaption { get; set; }
		public string ApplicationDocumentCaption { get; set; }
		public Image ApplicationIcon { get; set; }
		public RibbonApplicationButtonImageOptions ApplicationButtonImageOptions { get; } = new RibbonApplicationButtonImageOptions();
		public RibbonControlStyle RibbonStyle { get; set; }
		public PopupShowMode PopupShowMode { get; set; }
		public BarAndDockingController Controller { get; set; }
		public RibbonOptionsAnimation OptionsAnimation { get; } = new RibbonOptionsAnimation();
		public RibbonOptionsPageCategories OptionsPageCategories { get; } = new RibbonOptionsPageCategories();
		public RibbonOptionsStubGlyphs OptionsStubGlyphs { get; } = new RibbonOptionsStubGlyphs();
		public XtraEditors.Repository.RepositoryItemCollection RepositoryItems { get; } = new XtraEditors.Repository.RepositoryItemCollection();
		/// <summary>
		/// Manager is always null in this stub, unlike DevExpress, where a RibbonControl returns
		/// the internal bar manager it creates for its items.
		/// </summary>
		public BarManager Manager => null;
		public Control StatusBar { get; set; }

		public RibbonPage SelectedPage
		{
			get => selectedPage ?? Pages.FirstOrDefault(p => p.Visible);
			set
			{
				if (value == selectedPage) return;
				selectedPage = value;
				ShowPage();
				SelectedPageChanged?.Invoke(this, EventArgs.Empty);
			}
		}
		public event ItemClickEventHandler ItemClick;
		public event ItemClickEventHandler ItemPress;
		public event EventHandler SelectedPageChanged;
		/// <summary>
		/// ItemPress and ItemClick are raised one right after the other by the same click here,
		/// whereas DevExpress raises ItemPress when the mouse button goes down and ItemClick when
		/// it is released.
		/// </summary>
		internal void RaiseItemClick(ItemClickEventArgs e) { ItemPress?.Invoke(this, e); ItemClick?.Invoke(this, e); }

		public void BeginInit() { initCount++; }
		public void EndInit() { if (initCount > 0) initCount--; StructureChanged(); }
		public void BeginUpdate() { initCount++; }
		public void EndUpdate() { EndInit(); }
		public void ForceInitialize() { Rebuild(); }

		/// <summary>Called when pages, groups or links change: the strips are built again once the ribbon is set up.</summary>
		internal void StructureChanged()
		{
			dirty = true;
			if (initCount == 0 && IsHandleCreated) Rebuild();
		}
		protected override void OnHandleCreated(EventArgs e)
		{
			base.OnHandleCreated(e);
			if (dirty) Rebuild();
		}
		protected override void OnParentChanged(EventArgs e)
		{
			base.OnParentChanged(e);
			var f = FindForm();
			if (f == keyForm) return;
			if (keyForm != null) keyForm.KeyDown -= FormKeyDown;
			keyForm = f;
			if (f != null) { f.KeyPreview = true; f.KeyDown += FormKeyDown; }
		}
		void FormKeyDown(object sender, KeyEventArgs e)
		{
			var item = Items.FirstOrDefault(i => i.ItemShortcut != null && i.ItemShortcut.IsExist && i.ItemShortcut.Key == e.KeyData && i.Enabled && i.IsVisible);
			if (item == null) return;
			item.PerformClick();
			e.Handled = true;
		}

		void Rebuild()
		{
			dirty = false;
			foreach (ToolStripItem old in headerStrip.Items.Cast<ToolStripItem>().ToArray()) old.Dispose();
			headerStrip.Items.Clear();
			var visiblePages = Pages.Where(p => p.Visible).ToList();
			foreach (var page in visiblePages)
			{
				var p = page;
				var b = new ToolStripButton(page.Text) { Tag = page };
				var font = page.Appearance.UsedFont; if (font != null) b.Font = font;
				b.Click += (s, e) => SelectedPage = p;
				headerStrip.Items.Add(b);
			}
			headerStrip.Visible = showPageHeadersMode != ShowPageHeadersMode.Hide && (showPageHeadersMode != ShowPageHeadersMode.ShowOnMultiplePages || visiblePages.Count > 1);
			ShowPage();
		}
		void ShowPage()
		{
			var page = SelectedPage;
			foreach (ToolStripButton b in headerStrip.Items.OfType<ToolStripButton>()) b.Checked = b.Tag == page;
			itemStrip.SuspendLayout();
			BarLinksView.Fill(itemStrip.Items, Enumerable.Empty<BarItemLink>(), false, true);
			if (page != null)
				foreach (var group in page.Groups.Where(g => g.Visible))
				{
					if (itemStrip.Items.Count > 0) itemStrip.Items.Add(new ToolStripSeparator());
					foreach (var link in group.ItemLinks) { if (link.Item.Ribbon == null) link.Item.Ribbon = this; BarLinksView.Append(itemStrip.Items, link, false, true); }
				}
			itemStrip.ResumeLayout();
		}
		protected override void Dispose(bool disposing)
		{
			if (disposing && keyForm != null) keyForm.KeyDown -= FormKeyDown;
			base.Dispose(disposing);
		}
	}


	public class RibbonPageCollection : OwnedList<RibbonPage>
	{
		readonly RibbonControl ribbon;
		internal RibbonPageCollection(RibbonControl ribbon) { this.ribbon = ribbon; }
		protected override void Attach(RibbonPage page) { page.Ribbon = ribbon; }
		protected override void Changed() { ribbon.StructureChanged(); }
		public RibbonPage Add(string text) { var p = new RibbonPage(text); Add(p); return p; }
		public RibbonPage this[string text] => this.FirstOrDefault(p => p.Text == text || p.Name == text);
	}

	public class RibbonPage : Component
	{
		string text = "";
		bool visible = true;
		public RibbonPage() { Groups = new RibbonPageGroupCollection(this); }
		public RibbonPage(string text) : this() { this.text = text; }
		public RibbonControl Ribbon { get; internal set; }
		public string Name { get; set; }
		public string Text { get => text; set { text = value; Ribbon?.StructureChanged(); } }
		public bool Visible { get => visible; set { visible = value; Ribbon?.StructureChanged(); } }
		public object Tag { get; set; }
		public RibbonPageGroupCollection Groups { get; }
		public AppearanceObject Appearance { get; } = new AppearanceObject();
		public ImageOptions ImageOptions { get; } = new ImageOptions();
		/// <summary>
		/// ReduceOperations are stored but never read, so the tool strip never shrinks groups the
		/// way DevExpress does when the ribbon is too narrow.
		/// </summary>
		public ReduceOperationCollection ReduceOperations { get; } = new ReduceOperationCollection();
		public string KeyTip { get; set; }
		/// <summary>Links of all groups of the page.</summary>
		public IEnumerable<BarItemLink> ItemLinks => Groups.SelectMany(g => g.ItemLinks);
		internal void Changed() => Ribbon?.StructureChanged();
	}

	public class RibbonPageGroupCollection : OwnedList<RibbonPageGroup>
	{
		readonly RibbonPage page;
		internal RibbonPageGroupCollection(RibbonPage page) { this.page = page; }
		protected override void Attach(RibbonPageGroup group) { group.Page = page; }
		protected override void Changed() { page.Changed(); }
		public RibbonPageGroup Add(string text) { var g = new RibbonPageGroup(text); Add(g); return g; }
		public RibbonPageGroup this[string text] => this.FirstOrDefault(g => g.Text == text || g.Name == text);
	}

	public class RibbonPageGroup : Component, IBarLinkOwner
	{
		bool visible = true;
		public RibbonPageGroup() { ItemLinks = new BarItemLinkCollection(this); }
		public RibbonPageGroup(string text) : this() { Text = text; }
		public RibbonPage Page { get; internal set; }
		public string Name { get; set; }
		public string Text { get; set; } = "";
		public bool Visible { get => visible; set { visible = value; Page?.Changed(); } }
		public bool Enabled { get; set; } = true;
		public object Tag { get; set; }
		public BarItemLinkCollection ItemLinks { get; }
		public bool ShowCaptionButton { get; set; } = true;
		public DefaultBoolean CaptionButtonVisible { get; set; }
		public bool AllowTextClipping { get; set; } = true;
		public RibbonPageGroupItemsLayout ItemsLayout { get; set; }
		public RibbonPageGroupState State { get; set; }
		public ImageOptions ImageOptions { get; } = new ImageOptions();
		public string KeyTip { get; set; }
		public SuperToolTip SuperTip { get; set; }
		void IBarLinkOwner.LinksChanged() => Page?.Changed();
	}

	/// <summary>A ribbon laid out as a status strip at the bottom of a form.</summary>
	public class RibbonStatusBar : Control, IBarLinkOwner
	{
		readonly StatusStrip strip = new StatusStrip { Dock = DockStyle.Fill, SizingGrip = false };
		public RibbonStatusBar() { ItemLinks = new BarItemLinkCollection(this); Dock = DockStyle.Bottom; Height = 24; Controls.Add(strip); }
		public RibbonControl Ribbon { get; set; }
		public BarItemLinkCollection ItemLinks { get; }
		void IBarLinkOwner.LinksChanged() => BarLinksView.Fill(strip.Items, ItemLinks, false, false);
	}

	/// <summary>A form whose ribbon sits at its top.</summary>
	public class RibbonForm : XtraEditors.XtraForm
	{
		/// <summary>
		/// Ribbon and StatusBar are only stored here, whereas DevExpress's RibbonForm uses its
		/// Ribbon to merge the ribbon with the form's title bar.
		/// </summary>
		public RibbonControl Ribbon { get; set; }
		public RibbonStatusBar StatusBar { get; set; }
	}

	/// <summary>Radial menu: shown as a context menu of its links.</summary>
	public class RadialMenu : PopupMenu
	{
		public RadialMenu() { }
		public RadialMenu(IContainer container) : base(container) { }
		public RadialMenu(BarManager manager) : base(manager) { }
		public Image Glyph { get; set; }
		public int InnerRadius { get; set; }
		public RadialMenuItemAutoSize ItemAutoSize { get; set; }
		public bool CollapseOnOuterMouseClick { get; set; } = true;
		public bool CloseOnOuterMouseClick { get; set; } = true;
		public Color BackColor { get; set; }
		public Color BorderColor { get; set; }
		public bool PaintStyle { get; set; }
		/// <summary>
		/// Expand does nothing in this stub, unlike DevExpress, which opens the radial menu's items
		/// around its center.
		/// </summary>
		public void Expand() { }
		public void Collapse(bool animate) { HidePopup(); }
	}
}

namespace DevExpress.XtraBars.Ribbon.ViewInfo
{
	public class RibbonHitInfo
	{
		public bool InGalleryItem => GalleryItem != null;
		public GalleryItem GalleryItem { get; set; }
		public BarItemLink Item { get; set; }
		public RibbonPage Page { get; set; }
	}
}
