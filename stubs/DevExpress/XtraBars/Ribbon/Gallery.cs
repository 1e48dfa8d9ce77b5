// Stand-in for DevExpress DevExpress.XtraBars.Ribbon (not served by any registry): called members only, on Windows Forms.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;
using DevExpress.Utils;

namespace DevExpress.XtraBars.Ribbon.Gallery
{
	public enum ItemCheckMode { None, SingleCheck, SingleRadio, Multiple, SingleRadioInGroup, SingleCheckInGroup }
}

namespace DevExpress.XtraBars.Ribbon
{
	using DevExpress.XtraBars.Ribbon.Gallery;

	public class GalleryItem
	{
		Image image; string caption = ""; string description = ""; bool visible = true; bool check;
		public GalleryItem() { }
		public GalleryItem(Image image, string caption, string description) { this.image = image; this.caption = caption ?? ""; this.description = description ?? ""; }
		/// <summary>
		/// hoverImage, imageIndex and hoverImageIndex are ignored in this stub, unlike DevExpress,
		/// which keeps them as the item's hover image and image indexes.
		/// </summary>
		public GalleryItem(Image image, Image hoverImage, string caption, string description, int imageIndex, int hoverImageIndex, object tag, string hint) : this(image, caption, description) { Tag = tag; Hint = hint; }
		internal BaseGallery Gallery => Group?.Gallery;
		internal GalleryItemGroup Group { get; set; }
		public Image Image { get => image; set { image = value; Changed(); } }
		public string Caption { get => caption; set { caption = value ?? ""; Changed(); } }
		public string Description { get => description; set { description = value ?? ""; Changed(); } }
		public string Hint { get; set; }
		public object Tag { get; set; }
		public object Value { get; set; }
		public bool Visible { get => visible; set { visible = value; Changed(); } }
		public bool Checked { get => check; set { check = value; Changed(); } }
		public bool Enabled { get; set; } = true;
		public SuperToolTip SuperTip { get; set; }
		public ImageOptions ImageOptions { get; } = new ImageOptions();
		void Changed() => Gallery?.Changed();
	}

	public class GalleryItemCollection : OwnedList<GalleryItem>
	{
		readonly GalleryItemGroup group;
		internal GalleryItemCollection(GalleryItemGroup group) { this.group = group; }
		protected override void Attach(GalleryItem item) { item.Group = group; }
		protected override void Changed() { group.Changed(); }
	}

	public class GalleryItemGroup
	{
		string caption = "";
		public GalleryItemGroup() { Items = new GalleryItemCollection(this); }
		public GalleryItemGroup(string caption) : this() { this.caption = caption; }
		internal BaseGallery Gallery { get; set; }
		public string Caption { get => caption; set { caption = value ?? ""; Changed(); } }
		public bool Visible { get; set; } = true;
		public object Tag { get; set; }
		public GalleryItemCollection Items { get; }
		internal void Changed() => Gallery?.Changed();
	}

	public class GalleryItemGroupCollection : OwnedList<GalleryItemGroup>
	{
		readonly BaseGallery gallery;
		internal GalleryItemGroupCollection(BaseGallery gallery) { this.gallery = gallery; }
		protected override void Attach(GalleryItemGroup g) { g.Gallery = gallery; }
		protected override void Changed() { gallery.Changed(); }
	}

	public delegate void GalleryItemClickEventHandler(object sender, GalleryItemClickEventArgs e);
	public class GalleryItemClickEventArgs : EventArgs
	{
		public GalleryItemClickEventArgs(BaseGallery gallery, GalleryItem item) { Gallery = gallery; Item = item; }
		public BaseGallery Gallery { get; }
		public GalleryItem Item { get; }
	}

	public class GalleryOptionsImageLoad
	{
		public bool AsyncLoad { get; set; }
		public bool RandomShow { get; set; } = true;
	}

	/// <summary>Groups of picture items; raises ItemClick / ItemDoubleClick for the item the user picks.</summary>
	public class BaseGallery
	{
		public BaseGallery() { Groups = new GalleryItemGroupCollection(this); }
		public GalleryItemGroupCollection Groups { get; }
		public Size ImageSize { get; set; } = new Size(32, 32);
		public ItemCheckMode ItemCheckMode { get; set; }
		public Utils.Drawing.ImageLayoutMode ItemImageLayout { get; set; }
		public Utils.Drawing.ImageLayoutMode BackgroundImageLayout { get; set; }
		public GalleryOptionsImageLoad OptionsImageLoad { get; } = new GalleryOptionsImageLoad();
		public bool AllowFilter { get; set; } = true;
		public bool ShowGroupCaption { get; set; } = true;
		public bool ShowItemText { get; set; }
		public int ColumnCount { get; set; }
		public int RowCount { get; set; }
		public GalleryItem FocusedItem { get; set; }
		public AppearanceObject Appearance { get; } = new AppearanceObject();
		public event GalleryItemClickEventHandler ItemClick;
		public event GalleryItemClickEventHandler ItemDoubleClick;
		public IEnumerable<GalleryItem> GetAllItems() => Groups.SelectMany(g => g.Items);
		/// <summary>
		/// BeginUpdate does nothing in this stub, so each change made before EndUpdate still
		/// rebuilds the list at once, whereas DevExpress holds changes back until EndUpdate.
		/// </summary>
		public void BeginUpdate() { }
		public void EndUpdate() { Changed(); }
		internal virtual void Changed() { }
		internal void RaiseItemClick(GalleryItem item)
		{
			FocusedItem = item;
			if (ItemCheckMode == ItemCheckMode.Multiple) item.Checked = !item.Checked;
			else if (ItemCheckMode != ItemCheckMode.None) { foreach (var i in GetAllItems()) i.Checked = i == item; }
			ItemClick?.Invoke(this, new GalleryItemClickEventArgs(this, item));
		}
		internal void RaiseItemDoubleClick(GalleryItem item) => ItemDoubleClick?.Invoke(this, new GalleryItemClickEventArgs(this, item));
	}

	public class GalleryControlGallery : BaseGallery
	{
		internal GalleryControl Owner { get; set; }
		internal override void Changed() => Owner?.RefreshItems();
		public ViewInfo.RibbonHitInfo CalcHitInfo(Point pt) => new ViewInfo.RibbonHitInfo { GalleryItem = Owner?.ItemAt(pt) };
	}

	public class RibbonGalleryItemGallery : BaseGallery { }
	public class InDropDownGallery : BaseGallery { }

	/// <summary>Shows the gallery's visible items as a ListView of large icons; a click raises the gallery's ItemClick.</summary>
	public class GalleryControl : ListView, ISupportInitialize
	{
		readonly ImageList images = new ImageList { ColorDepth = ColorDepth.Depth32Bit };
		bool refreshQueued;
		public GalleryControl()
		{
			View = View.LargeIcon;
			MultiSelect = false;
			LargeImageList = images;
			Gallery = new GalleryControlGallery { Owner = this };
		}
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
		public GalleryControlGallery Gallery { get; }
		public GalleryControlClient Client { get; set; }
		public void BeginInit() { }
		public void EndInit() { RefreshItems(); }
		internal GalleryItem ItemAt(Point pt) => GetItemAt(pt.X, pt.Y)?.Tag as GalleryItem;

		/// <summary>Rebuilds the list from the gallery (on the UI thread, once per burst of changes).</summary>
		internal void RefreshItems()
		{
			if (InvokeRequired) { if (!refreshQueued) { refreshQueued = true; BeginInvoke((Action)RefreshItems); } return; }
			refreshQueued = false;
			var size = Gallery.ImageSize;
			images.ImageSize = new Size(Math.Min(256, Math.Max(1, size.Width)), Math.Min(256, Math.Max(1, size.Height)));
			BeginUpdate();
			Items.Clear();
			images.Images.Clear();
			Groups.Clear();
			ShowGroups = Gallery.ShowGroupCaption;
			foreach (var g in Gallery.Groups.Where(x => x.Visible))
			{
				ListViewGroup lg = null;
				if (Gallery.ShowGroupCaption) { lg = new ListViewGroup(g.Caption); Groups.Add(lg); }
				foreach (var item in g.Items.Where(i => i.Visible))
				{
					int index = -1;
					if (item.Image != null) { images.Images.Add(item.Image); index = images.Images.Count - 1; }
					var li = new ListViewItem(Gallery.ShowItemText ? item.Caption : "", index, lg) { Tag = item, ToolTipText = item.Hint ?? item.Description };
					Items.Add(li);
				}
			}
			EndUpdate();
		}
		protected override void OnMouseClick(MouseEventArgs e)
		{
			base.OnMouseClick(e);
			var item = ItemAt(e.Location);
			// Item.Enabled is not checked in this stub, so a disabled item still raises ItemClick,
			// unlike DevExpress.
			if (item != null && e.Button == MouseButtons.Left) Gallery.RaiseItemClick(item);
		}
		protected override void OnMouseDoubleClick(MouseEventArgs e)
		{
			base.OnMouseDoubleClick(e);
			var item = ItemAt(e.Location);
			if (item != null) Gallery.RaiseItemDoubleClick(item);
		}
		protected override void Dispose(bool disposing) { if (disposing) images.Dispose(); base.Dispose(disposing); }
	}

	/// <summary>Client area part of a GalleryControl in designer files; the list itself fills the control.</summary>
	public class GalleryControlClient : Control
	{
		public GalleryControlClient() { Visible = false; }
		public GalleryControl GalleryControl { get; set; }
	}

	/// <summary>A pop-up menu with a gallery.</summary>
	public class GalleryDropDown : PopupMenu
	{
		public GalleryDropDown() { }
		public GalleryDropDown(IContainer container) : base(container) { }
		public InDropDownGallery Gallery { get; } = new InDropDownGallery();
	}
}
