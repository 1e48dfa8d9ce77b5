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
	public enum BarItemVisibility { Always, Never, OnlyInCustomizing, OnlyInRuntime }
	public enum BarItemLinkAlignment { Default, Left, Right }
	public enum BarButtonStyle { Default, DropDown, Check, CheckDropDown }
	public enum BarCheckStyles { Standard, Radio }
	public enum BarItemPaintStyle { Standard, Caption, CaptionInMenu, CaptionGlyph }
	public enum BarLinkUserDefines { None = 0, Caption = 1, PaintStyle = 2, Width = 4, KeyTip = 8, Glyph = 16 }
	public enum PopupShowMode { Default, Classic, Inplace }
	public enum BarStaticItemSize { None, Content, Spring }

	public delegate void ItemClickEventHandler(object sender, ItemClickEventArgs e);
	public class ItemClickEventArgs : EventArgs
	{
		public ItemClickEventArgs(BarItem item, BarItemLink link) { Item = item; Link = link; }
		public BarItem Item { get; }
		public BarItemLink Link { get; }
	}
	public delegate void ListItemClickEventHandler(object sender, ListItemClickEventArgs e);
	public class ListItemClickEventArgs : EventArgs
	{
		public ListItemClickEventArgs(int index) { Index = index; }
		public int Index { get; }
	}
	public delegate void ItemVisibilityChangedEventHandler(object sender, EventArgs e);

	/// <summary>Keyboard shortcut of a bar item; the bar manager or ribbon runs the item when the form sees the key.</summary>
	public class BarShortcut
	{
		public BarShortcut() { }
		public BarShortcut(Keys key) { Key = key; }
		public Keys Key { get; set; }
		public bool IsExist => Key != Keys.None;
		public static BarShortcut Empty => new BarShortcut();
		public override string ToString() => IsExist ? new KeysConverter().ConvertToString(Key) : "";
	}

	public class BarItemImageOptions : ImageOptions
	{
		public Image LargeImage { get; set; }
		public int LargeImageIndex { get; set; } = -1;
		public int DisabledImageIndex { get; set; } = -1;
		public int DisabledLargeImageIndex { get; set; } = -1;
		public Image DisabledLargeImage { get; set; }
		public new BarItemImageUri ImageUri { get; } = new BarItemImageUri();
	}
	public class BarItemImageUri { public string Uri { get; set; } public override string ToString() => Uri; }

	public class BarItemAppearance : StateAppearances
	{
		public void SetFont(Font font) { Normal.Font = Hovered.Font = Pressed.Font = Disabled.Font = font; Normal.Options.UseFont = true; }
	}

	/// <summary>
	/// A command shared by bars, menus and ribbon groups. Each place that shows it gets a ToolStripItem;
	/// the item keeps those in step with its caption, state and picture, and raises ItemClick when one is clicked.
	/// </summary>
	[ToolboxItem(false), DesignTimeVisible(false)]
	public class BarItem : Component
	{
		string caption = "";
		bool enabled = true;
		BarItemVisibility visibility = BarItemVisibility.Always;
		/// <summary>
		/// Each place an item is shown is a WinForms ToolStripItem that is tracked here. DevExpress
		/// bars and ribbons paint their links themselves instead.
		/// </summary>
		internal readonly List<ToolStripItem> Views = new List<ToolStripItem>();

		public BarItem() { ImageOptions = new BarItemImageOptions(); }
		public string Caption { get => caption; set { caption = value ?? ""; UpdateViews(); } }
		public string Name { get; set; }
		public int Id { get; set; }
		public bool Enabled { get => enabled; set { enabled = value; UpdateViews(); } }
		public BarItemVisibility Visibility { get => visibility; set { visibility = value; UpdateViews(); } }
		public object Tag { get; set; }
		public string Hint { get; set; }
		public string Description { get; set; }
		public SuperToolTip SuperTip { get; set; }
		public BarShortcut ItemShortcut { get; set; } = new BarShortcut();
		public BarItemImageOptions ImageOptions { get; }
		public Image Glyph { get => ImageOptions.Image; set { ImageOptions.Image = value; UpdateViews(); } }
		public Image LargeGlyph { get => ImageOptions.LargeImage; set { ImageOptions.LargeImage = value; UpdateViews(); } }
		public int ImageIndex { get => ImageOptions.ImageIndex; set => ImageOptions.ImageIndex = value; }
		public int LargeImageIndex { get => ImageOptions.LargeImageIndex; set => ImageOptions.LargeImageIndex = value; }
		public DefaultBoolean AllowGlyphSkinning { get; set; }
		public Guid CategoryGuid { get; set; }
		public BarManagerCategory Category { get; set; }
		public BarItemPaintStyle PaintStyle { get; set; }
		public R.RibbonItemStyles RibbonStyle { get; set; } = R.RibbonItemStyles.All;
		public BarItemLinkAlignment Alignment { get; set; }
		public bool CausesValidation { get; set; }
		public bool CloseRadialMenuOnItemClick { get; set; }
		public int Width { get; set; }
		public BarItemAppearance ItemAppearance { get; } = new BarItemAppearance();
		public AppearanceObject Appearance => ItemAppearance.Normal;
		public Font Font { get => ItemAppearance.Normal.Font; set => ItemAppearance.SetFont(value); }
		public BarManager Manager { get; set; }
		public R.RibbonControl Ribbon { get; internal set; }
		public List<BarItemLink> Links { get; } = new List<BarItemLink>();
		public bool IsVisible => visibility == BarItemVisibility.Always || visibility == BarItemVisibility.OnlyInRuntime;

		public event ItemClickEventHandler ItemClick;
		public event ItemClickEventHandler ItemPress;
		public event ItemClickEventHandler ItemDoubleClick;

		/// <summary>Runs the item as a click on it does.</summary>
		public void PerformClick() => PerformClick(Links.FirstOrDefault());
		public virtual void PerformClick(BarItemLink link)
		{
			if (!enabled) return;
			var e = new ItemClickEventArgs(this, link);
			ItemPress?.Invoke(this, e);
			OnClick(link);
			ItemClick?.Invoke(this, e);
			Manager?.RaiseItemClick(e);
			Ribbon?.RaiseItemClick(e);
		}
		protected virtual void OnClick(BarItemLink link) { }
		public void Refresh() => UpdateViews();
		/// <summary>
		/// BeginUpdate does nothing in this stub. Each setter still refreshes every view straight
		/// away, and EndUpdate refreshes all views once more. In DevExpress, changes made between
		/// BeginUpdate and EndUpdate are held back until EndUpdate.
		/// </summary>
		public void BeginUpdate() { }
		public void EndUpdate() { UpdateViews(); }

		/// <summary>Makes the ToolStripItem that shows this item in a bar (inMenu false) or in a drop-down menu.</summary>
		internal ToolStripItem CreateView(BarItemLink link, bool inMenu, bool large)
		{
			var v = CreateViewCore(link, inMenu);
			v.Tag = link;
			v.AutoToolTip = false;
			if (large) { v.TextImageRelation = TextImageRelation.ImageAboveText; v.ImageScaling = ToolStripItemImageScaling.None; }
			v.Click += (s, e) => { if (ClickFromView(v)) PerformClick(link); };
			v.Disposed += (s, e) => Views.Remove(v);
			Views.Add(v);
			UpdateView(v);
			return v;
		}
		internal virtual bool ClickFromView(ToolStripItem v) => !(this is BarCustomContainerItem || this is BarListItem || this is BarMdiChildrenListItem);
		protected virtual ToolStripItem CreateViewCore(BarItemLink link, bool inMenu)
			=> inMenu ? (ToolStripItem)new ToolStripMenuItem() : new ToolStripButton();

		internal Image FindImage(bool large, object images)
		{
			Image img = large ? (ImageOptions.LargeImage ?? ImageOptions.Image) : (ImageOptions.Image ?? ImageOptions.LargeImage);
			if (img == null && ImageOptions.SvgImage != null) img = ImageOptions.SvgImage.Render(large ? new Size(32, 32) : new Size(16, 16));
			if (img == null) img = ImageFrom(images, large && ImageOptions.LargeImageIndex >= 0 ? ImageOptions.LargeImageIndex : ImageOptions.ImageIndex);
			return img;
		}
		internal static Image ImageFrom(object images, int index)
		{
			if (index < 0) return null;
			if (images is ImageList il) return index < il.Images.Count ? il.Images[index] : null;
			if (images is ImageCollection ic) return ic[index];
			return null;
		}

		protected void UpdateViews() { foreach (var v in Views.ToArray()) UpdateView(v); }
		protected virtual void UpdateView(ToolStripItem v)
		{
			var link = v.Tag as BarItemLink;
			v.Text = link?.UserCaption ?? caption;
			v.Enabled = enabled;
			v.Visible = IsVisible && (link == null || link.Visible);
			bool large = v.TextImageRelation == TextImageRelation.ImageAboveText;
			var img = FindImage(large, large ? (Ribbon?.LargeImages ?? Manager?.LargeImages) : (Ribbon?.Images ?? Manager?.Images));
			if (img != null) v.Image = img;
			v.ToolTipText = SuperTip?.ToString() ?? Hint ?? "";
			var font = ItemAppearance.Normal.UsedFont; if (font != null) v.Font = font;
			if (v is ToolStripMenuItem mi && ItemShortcut != null && ItemShortcut.IsExist) mi.ShortcutKeyDisplayString = ItemShortcut.ToString();
		}
		protected override void Dispose(bool disposing)
		{
			if (disposing) foreach (var v in Views.ToArray()) v.Dispose();
			base.Dispose(disposing);
		}
	}

	public class BarBaseButtonItem : BarItem
	{
		bool down;
		public BarButtonStyle ButtonStyle { get; set; }
		public int GroupIndex { get; set; }
		public bool AllowDrawArrow { get; set; }
		public bool AllowDrawArrowInMenu { get; set; }
		public bool ActAsDropDown { get; set; }
		public PopupControl DropDownControl { get; set; }
		public bool DropDownEnabled { get; set; } = true;
		/// <summary>Pressed state of a check button.</summary>
		public bool Down { get => down; set { if (down == value) return; down = value; UpdateViews(); } }
		protected override void OnClick(BarItemLink link)
		{
			// With a nonzero GroupIndex a click only sets this button down; other buttons sharing
			// the GroupIndex are not released. DevExpress keeps a single button down per group.
			if (ButtonStyle == BarButtonStyle.Check || ButtonStyle == BarButtonStyle.CheckDropDown)
				Down = GroupIndex != 0 ? true : !Down;
		}
		/// <summary>With a pop-up menu as DropDownControl the button opens it (ActAsDropDown) or gets a drop-down arrow for it.</summary>
		protected override ToolStripItem CreateViewCore(BarItemLink link, bool inMenu)
		{
			if (!(DropDownControl is PopupMenu menu) || !DropDownEnabled || !(ActAsDropDown || ButtonStyle == BarButtonStyle.DropDown || ButtonStyle == BarButtonStyle.CheckDropDown))
				return base.CreateViewCore(link, inMenu);
			ToolStripDropDownItem v = inMenu ? new ToolStripMenuItem() : ActAsDropDown ? (ToolStripDropDownItem)new ToolStripDropDownButton() : new ToolStripSplitButton();
			if (v is ToolStripSplitButton sb) sb.ButtonClick += (s, e) => PerformClick(link);
			v.DropDownItems.Add(new ToolStripSeparator());
			v.DropDownOpening += (s, e) => menu.FillMenu(v.DropDownItems);
			return v;
		}
		internal override bool ClickFromView(ToolStripItem v) => !(v is ToolStripDropDownItem d && d.DropDownItems.Count > 0);
		protected override void UpdateView(ToolStripItem v)
		{
			base.UpdateView(v);
			if (v is ToolStripButton b) b.Checked = down;
			else if (v is ToolStripMenuItem m) m.Checked = down;
		}
	}

	public class BarButtonItem : BarBaseButtonItem
	{
		public BarButtonItem() { }
		public BarButtonItem(BarManager manager, string caption) { Manager = manager; Caption = caption; manager?.Items.Add(this); }
		public BarButtonItem(BarManager manager, string caption, int imageIndex) : this(manager, caption) { ImageIndex = imageIndex; }
	}

	public class BarLargeButtonItem : BarButtonItem { }

	/// <summary>On/off item: a click flips Checked and raises CheckedChanged.</summary>
	public class BarCheckItem : BarBaseButtonItem
	{
		public BarCheckItem() { ButtonStyle = BarButtonStyle.Check; }
		public BarCheckItem(BarManager manager, bool check) : this() { Manager = manager; Checked = check; }
		public BarCheckStyles CheckStyle { get; set; }
		public bool Checked
		{
			get => Down;
			set { if (Down == value) return; Down = value; CheckedChanged?.Invoke(this, new ItemClickEventArgs(this, null)); }
		}
		public bool BindableChecked { get => Checked; set => Checked = value; }
		public event ItemClickEventHandler CheckedChanged;
		protected override void OnClick(BarItemLink link)
		{
			// A checked radio item in a group stays checked when clicked again. Checking one item,
			// however, does not uncheck the others with the same GroupIndex, which DevExpress
			// does.
			if (CheckStyle == BarCheckStyles.Radio && GroupIndex != 0 && Checked) return;
			Checked = !Checked;
		}
	}

	public class BarToggleSwitchItem : BarCheckItem { }

	public class BarStaticItem : BarItem
	{
		public StringAlignment TextAlignment { get; set; }
		public BarStaticItemSize AutoSize { get; set; }
		public int LeftIndent { get; set; }
		protected override ToolStripItem CreateViewCore(BarItemLink link, bool inMenu) => new ToolStripLabel();
	}

	public class BarHeaderItem : BarStaticItem { }

	/// <summary>Item that opens the links it holds as a drop-down menu.</summary>
	public class BarCustomContainerItem : BarItem
	{
		public BarCustomContainerItem() { ItemLinks = new BarItemLinkCollection(this); LinksPersistInfo = new LinksInfo(ItemLinks); }
		public BarItemLinkCollection ItemLinks { get; }
		public LinksInfo LinksPersistInfo { get; }
		public BarItemLink AddItem(BarItem item) => ItemLinks.Add(item);
		protected override ToolStripItem CreateViewCore(BarItemLink link, bool inMenu)
		{
			ToolStripDropDownItem v = inMenu ? (ToolStripDropDownItem)new ToolStripMenuItem() : new ToolStripDropDownButton();
			v.DropDownItems.Add(new ToolStripSeparator());
			v.DropDownOpening += (s, e) => BarLinksView.Fill(v.DropDownItems, ItemLinks, true, false);
			return v;
		}
	}
	public enum MenuDrawMode { Default, SmallImagesText, LargeImagesText, LargeImagesTextDescription }

	public class BarSubItem : BarCustomContainerItem
	{
		public BarSubItem() { }
		public BarSubItem(BarManager manager, string caption) { Manager = manager; Caption = caption; manager?.Items.Add(this); }
	}

	public class BarButtonGroup : BarCustomContainerItem { }

	public class BarLinkContainerItem : BarCustomContainerItem { }

	/// <summary>The entries of a BarListItem; the designer adds them as objects.</summary>
	public class BarListItemStrings : System.Collections.Specialized.StringCollection
	{
		public void AddRange(object[] items) { foreach (var item in items) Add(System.Convert.ToString(item)); }
	}

	/// <summary>Lists its Strings as menu entries; a click sets ItemIndex and raises ListItemClick.</summary>
	public class BarListItem : BarItem
	{
		public BarListItemStrings Strings { get; } = new BarListItemStrings();
		public int ItemIndex { get; set; } = -1;
		public bool ShowChecks { get; set; }
		public event ListItemClickEventHandler ListItemClick;
		protected override ToolStripItem CreateViewCore(BarItemLink link, bool inMenu)
		{
			ToolStripDropDownItem v = inMenu ? (ToolStripDropDownItem)new ToolStripMenuItem() : new ToolStripDropDownButton();
			v.DropDownItems.Add(new ToolStripSeparator());
			v.DropDownOpening += (s, e) =>
			{
				v.DropDownItems.Clear();
				for (int i = 0; i < Strings.Count; i++)
				{
					int index = i;
					var mi = new ToolStripMenuItem(Strings[i]) { Checked = ShowChecks && i == ItemIndex };
					mi.Click += (s2, e2) => { ItemIndex = index; ListItemClick?.Invoke(this, new ListItemClickEventArgs(index)); };
					v.DropDownItems.Add(mi);
				}
			};
			return v;
		}
	}

	/// <summary>Lists the open MDI children of the manager's form; a click activates one.</summary>
	public class BarMdiChildrenListItem : BarItem
	{
		protected override ToolStripItem CreateViewCore(BarItemLink link, bool inMenu)
		{
			ToolStripDropDownItem v = inMenu ? (ToolStripDropDownItem)new ToolStripMenuItem() : new ToolStripDropDownButton();
			v.DropDownItems.Add(new ToolStripSeparator());
			v.DropDownOpening += (s, e) =>
			{
				v.DropDownItems.Clear();
				var form = (Manager?.Form ?? v.Owner?.FindForm()) as Form;
				if (form == null) return;
				foreach (var child in form.MdiChildren)
				{
					var c = child;
					var mi = new ToolStripMenuItem(child.Text) { Checked = child == form.ActiveMdiChild };
					mi.Click += (s2, e2) => c.Activate();
					v.DropDownItems.Add(mi);
				}
			};
			return v;
		}
	}

	/// <summary>Bar item that hosts an editor of the given repository item.</summary>
	public class BarEditItem : BarItem
	{
		object editValue;
		public XtraEditors.Repository.RepositoryItem Edit { get; set; }
		public object EditValue { get => editValue; set { if (Equals(editValue, value)) return; editValue = value; UpdateViews(); EditValueChanged?.Invoke(this, EventArgs.Empty); } }
		public int EditWidth { get; set; }
		public HorzAlignment CaptionAlignment { get; set; }
		public event EventHandler EditValueChanged;
		/// <summary>
		/// The editor is always a ToolStripTextBox, whatever repository item Edit holds, so typing
		/// stores EditValue as a string. DevExpress hosts the editor that the repository item
		/// defines, such as a combo box or spin editor.
		/// </summary>
		protected override ToolStripItem CreateViewCore(BarItemLink link, bool inMenu)
		{
			var box = new ToolStripTextBox();
			if (EditWidth > 0) box.Width = EditWidth;
			box.TextChanged += (s, e) => { if (!Equals(box.Text, editValue?.ToString() ?? "")) EditValue = box.Text; };
			return box;
		}
		protected override void UpdateView(ToolStripItem v)
		{
			base.UpdateView(v);
			if (v is ToolStripTextBox box) { var t = editValue?.ToString() ?? ""; if (box.Text != t) box.Text = t; }
		}
	}

	/// <summary>Gallery in a bar: shown as a drop-down of its items; picking one raises GalleryItemClick.</summary>
	public class RibbonGalleryBarItem : BarItem
	{
		public R.RibbonGalleryItemGallery Gallery { get; } = new R.RibbonGalleryItemGallery();
		public event R.GalleryItemClickEventHandler GalleryItemClick;
		public event R.GalleryItemClickEventHandler GalleryItemCheckedChanged;
		internal override bool ClickFromView(ToolStripItem v) => false;
		protected virtual void OnGalleryItemClick(R.GalleryItem item) { }
		/// <summary>
		/// The gallery appears as a drop-down menu with one entry per visible item and separators
		/// between groups. DevExpress shows an in-place gallery of images. Checked is only copied
		/// in when the menu opens, and a click does not change it.
		/// </summary>
		protected override ToolStripItem CreateViewCore(BarItemLink link, bool inMenu)
		{
			ToolStripDropDownItem v = inMenu ? (ToolStripDropDownItem)new ToolStripMenuItem() : new ToolStripDropDownButton();
			v.DropDownItems.Add(new ToolStripSeparator());
			v.DropDownOpening += (s, e) =>
			{
				v.DropDownItems.Clear();
				foreach (var g in Gallery.Groups.Where(x => x.Visible))
				{
					if (v.DropDownItems.Count > 0) v.DropDownItems.Add(new ToolStripSeparator());
					foreach (var gi in g.Items.Where(x => x.Visible))
					{
						var item = gi;
						var mi = new ToolStripMenuItem(gi.Caption, gi.Image) { Checked = gi.Checked };
						mi.Click += (s2, e2) =>
						{
							Gallery.RaiseItemClick(item);
							OnGalleryItemClick(item);
							var args = new R.GalleryItemClickEventArgs(Gallery, item);
							GalleryItemClick?.Invoke(this, args);
							GalleryItemCheckedChanged?.Invoke(this, args);
						};
						v.DropDownItems.Add(mi);
					}
				}
			};
			return v;
		}
	}
	/// <summary>Gallery of the application skins, grouped as the skin list groups them; a pick applies the skin.</summary>
	public class SkinRibbonGalleryBarItem : RibbonGalleryBarItem
	{
		public SkinRibbonGalleryBarItem()
		{
			// The skin gallery holds a fixed list of seven names in four groups. DevExpress fills
			// it from the skins registered in the application. A pick calls SetSkinStyle with the
			// item caption.
			foreach (var group in new[] { "Standard Skins", "Bonus Skins", "Office Skins", "Theme Skins" })
				Gallery.Groups.Add(new R.GalleryItemGroup(group));
			foreach (var name in new[] { "DevExpress Style", "DevExpress Dark Style", "Basic", "Office 2019 White", "Office 2019 Colorful", "The Bezier", "WXI" })
			{
				var g = Gallery.Groups[name.StartsWith("Office") ? 2 : name == "The Bezier" || name == "Basic" || name == "WXI" ? 3 : 0];
				g.Items.Add(new R.GalleryItem(null, name, "") { Tag = name, Value = name });
			}
			Gallery.ItemCheckMode = R.Gallery.ItemCheckMode.SingleRadio;
		}
		protected override void OnGalleryItemClick(R.GalleryItem item) => LookAndFeel.UserLookAndFeel.Default.SetSkinStyle(item.Caption);
	}
	public class SkinBarSubItem : BarSubItem { }
	public class SkinDropDownButtonItem : BarButtonItem { }
	public class SkinPaletteRibbonGalleryBarItem : RibbonGalleryBarItem { }
	public class BarDockingMenuItem : BarSubItem { }

	/// <summary>One place an item shows in a bar, menu or ribbon group.</summary>
	public class BarItemLink
	{
		internal BarItemLink(BarItem item) { Item = item; }
		public BarItem Item { get; }
		public bool BeginGroup { get; set; }
		public string UserCaption { get; set; }
		public BarItemPaintStyle PaintStyle { get; set; }
		public bool Visible { get; set; } = true;
		public string Caption => UserCaption ?? Item.Caption;
		public BarItemLinkCollection Links { get; internal set; }
		public object Data { get; set; }
		/// <summary>
		/// Focus does nothing in this stub, whereas DevExpress moves keyboard focus to the link.
		/// </summary>
		public void Focus() { }
	}

	public interface IBarLinkOwner { void LinksChanged(); }

	public class BarItemLinkCollection : IEnumerable<BarItemLink>
	{
		readonly List<BarItemLink> links = new List<BarItemLink>();
		readonly object owner;
		public BarItemLinkCollection() { }
		public BarItemLinkCollection(object owner) { this.owner = owner; }
		public object Owner => owner;
		public int Count => links.Count;
		public BarItemLink this[int index] => links[index];
		public BarItemLink Add(BarItem item) => Insert(links.Count, item, false);
		public BarItemLink Add(BarItem item, bool beginGroup) => Insert(links.Count, item, beginGroup);
		/// <summary>
		/// The keyTip argument of these overloads is ignored, so links get no key tip. DevExpress
		/// assigns it to the link.
		/// </summary>
		public BarItemLink Add(BarItem item, bool beginGroup, string keyTip) => Insert(links.Count, item, beginGroup);
		public BarItemLink Add(BarItem item, string keyTip) => Insert(links.Count, item, false);
		public BarItemLink Insert(int index, BarItem item) => Insert(index, item, false);
		BarItemLink Insert(int index, BarItem item, bool beginGroup)
		{
			var l = new BarItemLink(item) { BeginGroup = beginGroup, Links = this };
			item.Links.Add(l);
			links.Insert(index, l);
			Changed();
			return l;
		}
		public void AddRange(BarItem[] items) { foreach (var i in items) Add(i); }
		public void Remove(BarItemLink link) { if (links.Remove(link)) { link.Item.Links.Remove(link); Changed(); } }
		public void Remove(BarItem item) { foreach (var l in links.Where(x => x.Item == item).ToArray()) Remove(l); }
		public void RemoveAt(int index) => Remove(links[index]);
		public void Clear() { foreach (var l in links) l.Item.Links.Remove(l); links.Clear(); Changed(); }
		public bool Contains(BarItem item) => links.Any(l => l.Item == item);
		public int IndexOf(BarItemLink link) => links.IndexOf(link);
		void Changed() => (owner as IBarLinkOwner)?.LinksChanged();
		public IEnumerator<BarItemLink> GetEnumerator() => links.GetEnumerator();
		System.Collections.IEnumerator System.Collections.IEnumerable.GetEnumerator() => links.GetEnumerator();
	}

	/// <summary>Designer form of a link list: each LinkPersistInfo becomes a link of the owner.</summary>
	public class LinksInfo : List<LinkPersistInfo>
	{
		readonly BarItemLinkCollection links;
		public LinksInfo(BarItemLinkCollection links) { this.links = links; }
		public new void AddRange(IEnumerable<LinkPersistInfo> infos) { foreach (var i in infos) Add(i); }
		public new void Add(LinkPersistInfo info)
		{
			base.Add(info);
			if (info.Item == null) return;
			var l = links.Add(info.Item, info.BeginGroup);
			l.PaintStyle = info.PaintStyle;
			if (info.UserCaption != null) l.UserCaption = info.UserCaption;
		}
	}

	public class LinkPersistInfo
	{
		public LinkPersistInfo() { }
		public LinkPersistInfo(BarItem item) { Item = item; }
		public LinkPersistInfo(BarItem item, bool beginGroup) { Item = item; BeginGroup = beginGroup; }
		/// <summary>
		/// The userDefine flags are ignored here, so only the item, the group start, the paint
		/// style and, where given, the caption reach the link.
		/// </summary>
		public LinkPersistInfo(BarLinkUserDefines userDefine, BarItem item, BarItemPaintStyle paintStyle) { Item = item; PaintStyle = paintStyle; }
		public LinkPersistInfo(BarLinkUserDefines userDefine, BarItem item, bool beginGroup, BarItemPaintStyle paintStyle) { Item = item; BeginGroup = beginGroup; PaintStyle = paintStyle; }
		/// <summary>
		/// Of these arguments, visible, mostRecentlyUsed, width and glyph are dropped. DevExpress
		/// applies them to the link it creates.
		/// </summary>
		public LinkPersistInfo(BarLinkUserDefines userDefine, BarItem item, string caption, bool beginGroup, bool visible, bool mostRecentlyUsed, int width, Image glyph, BarItemPaintStyle paintStyle) { Item = item; UserCaption = caption; BeginGroup = beginGroup; PaintStyle = paintStyle; }
		public BarItem Item { get; set; }
		public bool BeginGroup { get; set; }
		public BarItemPaintStyle PaintStyle { get; set; }
		public string UserCaption { get; set; }
	}

	/// <summary>Builds the ToolStripItems of a link list (shared by bars, sub menus, pop-up menus and ribbon groups).</summary>
	internal static class BarLinksView
	{
		public static void Fill(ToolStripItemCollection target, IEnumerable<BarItemLink> links, bool inMenu, bool large)
		{
			foreach (ToolStripItem old in target.Cast<ToolStripItem>().ToArray()) { target.Remove(old); old.Dispose(); }
			foreach (var l in links) Append(target, l, inMenu, large);
		}
		public static void Append(ToolStripItemCollection target, BarItemLink l, bool inMenu, bool large)
		{
			if (l.BeginGroup && target.Count > 0) target.Add(new ToolStripSeparator());
			var v = l.Item.CreateView(l, inMenu, large);
			if (l.Item.Alignment == BarItemLinkAlignment.Right) v.Alignment = ToolStripItemAlignment.Right;
			target.Add(v);
		}
	}

	public class BarItems : List<BarItem>
	{
		readonly Action<BarItem> onAdd;
		public BarItems() { }
		internal BarItems(Action<BarItem> onAdd) { this.onAdd = onAdd; }
		public new void Add(BarItem item) { if (Contains(item)) return; base.Add(item); onAdd?.Invoke(item); }
		public new void AddRange(IEnumerable<BarItem> items) { foreach (var i in items) Add(i); }
		public BarItem this[string name] => this.FirstOrDefault(i => i.Name == name);
	}
}
