// Stand-in for DevExpress DevExpress.XtraEditors (not served by any registry): called members only, on Windows Forms.
using System;
using System.Collections.Generic;
using System.Collections.ObjectModel;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;
using DevExpress.Utils;

namespace DevExpress.XtraEditors
{
	public enum TileItemContentAlignment { Default, TopLeft, TopCenter, TopRight, MiddleLeft, MiddleCenter, MiddleRight, BottomLeft, BottomCenter, BottomRight, Manual }
	public enum TileItemImageScaleMode { Default, NoScale, Stretch, StretchHorizontal, StretchVertical, ZoomInside, ZoomOutside, Squeeze }
	public enum TileControlImageToTextAlignment { None, Left, Top, Right, Bottom }
	public enum TileItemSize { Default, Small, Medium, Wide, Large }
	public enum TileItemCheckMode { None, Single, Multiple }
	public enum TileControlScrollMode { Default, None, ScrollBar, ScrollButtons, TouchScrollBar }
	public enum TileControlPainters { Default, Win8, Win10 }
	public enum TileControlHitTest { None, Item, Group, GroupCaption, ScrollButton, BackArrow, Control }
	public enum TileItemContentAnimationType { Default, None, Fade, ScrollTop, ScrollDown, ScrollLeft, ScrollRight, Push, SegmentedFade, RandomSegmentedFade }

	public class TileItemAppearances
	{
		public AppearanceObject Normal { get; } = new AppearanceObject();
		public AppearanceObject Hovered { get; } = new AppearanceObject();
		public AppearanceObject Selected { get; } = new AppearanceObject();
		public AppearanceObject Pressed { get; } = new AppearanceObject();
	}
	public class TileItemElementImageOptions : ImageOptions
	{
		public TileItemContentAlignment ImageAlignment { get; set; }
		public TileItemImageScaleMode ImageScaleMode { get; set; }
		public TileControlImageToTextAlignment ImageToTextAlignment { get; set; }
		public Point ImageLocation { get; set; }
		public Size ImageSize { get; set; }
	}

	/// <summary>A text or image part of a tile.</summary>
	public class TileItemElement
	{
		public string Name { get; set; }
		public string Text { get; set; } = "";
		public TileItemContentAlignment TextAlignment { get; set; }
		public Point TextLocation { get; set; }
		public bool TextVisible { get; set; } = true;
		public int MaxWidth { get; set; }
		public AnchorAlignment AnchorAlignment { get; set; }
		public int Width { get; set; }
		public int Height { get; set; }
		public bool StretchVertical { get; set; }
		public bool StretchHorizontal { get; set; }
		public int RowIndex { get; set; }
		public int ColumnIndex { get; set; }
		public TileItemAppearances Appearance { get; } = new TileItemAppearances();
		public TileItemElementImageOptions ImageOptions { get; } = new TileItemElementImageOptions();
		public Image Image { get => ImageOptions.Image; set => ImageOptions.Image = value; }
	}
	/// <summary>The elements of a tile; a plain (untyped) collection, so For Each gives Object.</summary>
	public class TileItemElementCollection : System.Collections.CollectionBase
	{
		public TileItemElement this[int index] => (TileItemElement)List[index];
		public int Add(TileItemElement element) => List.Add(element);
	}

	public class TileItemEventArgs : EventArgs
	{
		public TileItemEventArgs(TileItem item) { Item = item; }
		public TileItem Item { get; }
	}
	public delegate void TileItemClickEventHandler(object sender, TileItemEventArgs e);

	public class TileItemFrame { public TileItemElementCollection Elements { get; } = new TileItemElementCollection(); }

	/// <summary>A tile: clicking it raises ItemClick (on the tile and its control) and ItemPress.</summary>
	public class TileItem : Component
	{
		public string Name { get; set; }
		public int Id { get; set; }
		public string Text { get => Elements.Count > 0 ? Elements[0].Text : ""; set { if (Elements.Count == 0) Elements.Add(new TileItemElement()); Elements[0].Text = value; } }
		public object Tag { get; set; }
		public bool Visible { get; set; } = true;
		public bool Enabled { get; set; } = true;
		public bool Checked { get; set; }
		public TileItemSize ItemSize { get; set; }
		public TileItemAppearances AppearanceItem { get; } = new TileItemAppearances();
		public TileItemElementCollection Elements { get; } = new TileItemElementCollection();
		public TileItemElementImageOptions ImageOptions { get; } = new TileItemElementImageOptions();
		/// <summary>
		/// Frames are only stored here; this stub never plays them, while the real tile animates
		/// through its frames.
		/// </summary>
		public List<TileItemFrame> Frames { get; } = new List<TileItemFrame>();
		public bool AllowHtmlText { get; set; }
		public int RowCount { get; set; }
		public SuperToolTip SuperTip { get; set; }
		public TileGroup Group { get; internal set; }
		public TileControl Control => Group?.Control;
		public event TileItemClickEventHandler ItemClick;
		public event TileItemClickEventHandler ItemPress;
		public event TileItemClickEventHandler CheckedChanged;
		public void PerformItemClick()
		{
			var e = new TileItemEventArgs(this);
			ItemPress?.Invoke(this, e);
			ItemClick?.Invoke(this, e);
			Control?.RaiseItemClick(e);
		}
	}
	public class TileItemCollection : OwnedList<TileItem>
	{
		readonly TileGroup owner;
		internal TileItemCollection(TileGroup owner) { this.owner = owner; }
		protected override void Attach(TileItem item) { item.Group = owner; }
		protected override void Changed() { owner.Control?.Rebuild(); }
	}

	public class TileGroup : Component
	{
		public TileGroup() { Items = new TileItemCollection(this); }
		public string Name { get; set; }
		public string Text { get; set; }
		public bool Visible { get; set; } = true;
		public TileItemCollection Items { get; }
		public TileControl Control { get; internal set; }
	}
	public class TileGroupCollection : OwnedList<TileGroup>
	{
		readonly TileControl owner;
		internal TileGroupCollection(TileControl owner) { this.owner = owner; }
		protected override void Attach(TileGroup item) { item.Control = owner; }
		protected override void Changed() { owner.Rebuild(); }
	}

	/// <summary>What tile-showing controls share: their groups.</summary>
	public interface ITileControl { System.Collections.IList Groups { get; } }
	public class TileControlAppearances { public AppearanceObject ItemNormal { get; } = new AppearanceObject(); public AppearanceObject ItemHover { get; } = new AppearanceObject(); public AppearanceObject ItemPressed { get; } = new AppearanceObject(); public AppearanceObject GroupText { get; } = new AppearanceObject(); }

	/// <summary>Tiles in groups, shown as buttons in a flowing panel.</summary>
	public class TileControl : FlowLayoutPanel, ITileControl, ISupportInitialize
	{
		int init;
		public TileControl() { Groups = new TileGroupCollection(this); AutoScroll = true; }
		public TileGroupCollection Groups { get; }
		System.Collections.IList ITileControl.Groups => Groups;
		public TileControlAppearances AppearanceItem { get; } = new TileControlAppearances();
		public AppearanceObject AppearanceText { get; } = new AppearanceObject();
		public AppearanceObject AppearanceGroupText { get; } = new AppearanceObject();
		public int ItemSize { get; set; } = 120;
		public int MaxId { get; set; }
		public int RowCount { get; set; }
		public int IndentBetweenItems { get; set; }
		public int IndentBetweenGroups { get; set; }
		/// <summary>
		/// Drag, selection, check mode, scroll mode, orientation and painter style are only stored
		/// by this stub; Rebuild reads none of them, while the real control applies each one.
		/// </summary>
		public bool AllowDrag { get; set; }
		public bool AllowDragTilesBetweenGroups { get; set; }
		public Size DragSize { get; set; }
		public bool AllowSelectedItem { get; set; }
		public bool ShowText { get; set; }
		public Padding ItemPadding { get; set; }
		public TileItemCheckMode ItemCheckMode { get; set; }
		public TileControlScrollMode ScrollMode { get; set; }
		public TileControlPainters Style { get; set; }
		public Orientation Orientation { get; set; }
		public HorzAlignment HorizontalContentAlignment { get; set; }
		public VertAlignment VerticalContentAlignment { get; set; }
		public TileItem SelectedItem { get; set; }
		public event TileItemClickEventHandler ItemClick;
		public event TileItemClickEventHandler ItemPress;
		public event TileItemClickEventHandler ItemDoubleClick;
		internal void RaiseItemDoubleClick(TileItemEventArgs e) { ItemDoubleClick?.Invoke(this, e); }
		internal void RaiseItemClick(TileItemEventArgs e) { SelectedItem = e.Item; ItemPress?.Invoke(this, e); ItemClick?.Invoke(this, e); }
		/// <summary>
		/// Unlike the real control, which paints its tiles itself, this stub clears its children
		/// and lays out one plain Button per visible tile on each change. Wide and large tiles get
		/// twice ItemSize in width, for example 240 by 120 with the default of 120. Each button
		/// shows only the first element's text and an image.
		/// </summary>
		internal void Rebuild()
		{
			if (init > 0) return;
			SuspendLayout();
			Controls.Clear();
			foreach (var g in Groups)
			{
				if (!g.Visible) continue;
				foreach (var item in g.Items)
				{
					if (!item.Visible) continue;
					var b = new Button { Text = item.Text, Image = item.ImageOptions.Image ?? (item.Elements.Count > 0 ? item.Elements[0].Image : null), TextImageRelation = TextImageRelation.ImageAboveText, Size = new Size(item.ItemSize == TileItemSize.Wide || item.ItemSize == TileItemSize.Large ? ItemSize * 2 : ItemSize, ItemSize), Enabled = item.Enabled, Tag = item };
					var f = item.AppearanceItem.Normal.UsedFont ?? (item.Elements.Count > 0 ? item.Elements[0].Appearance.Normal.UsedFont : null);
					if (f != null) b.Font = f;
					b.Click += (s, e) => ((TileItem)((Control)s).Tag).PerformItemClick();
					b.DoubleClick += (s, e) => RaiseItemDoubleClick(new TileItemEventArgs((TileItem)((Control)s).Tag));
					Controls.Add(b);
				}
			}
			ResumeLayout();
		}
		public void BeginUpdate() { init++; }
		public void EndUpdate() { if (init > 0) init--; Rebuild(); }
		public void BeginInit() { init++; }
		public void EndInit() { if (init > 0) init--; Rebuild(); }
	}
}
