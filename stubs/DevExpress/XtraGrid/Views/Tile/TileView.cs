// Stand-in for DevExpress DevExpress.XtraGrid.Views.Tile (not served by any registry): called members only, on Windows Forms.
using System;
using System.Collections.Generic;
using System.Drawing;
using System.Windows.Forms;
using DevExpress.Utils;
using DevExpress.XtraEditors;
using DevExpress.XtraEditors.TableLayout;
using DevExpress.XtraGrid.Columns;
using DevExpress.XtraGrid.Views.Base;
using DevExpress.XtraGrid.Views.Tile.ViewInfo;

namespace DevExpress.XtraGrid.Views.Tile
{
	/// <summary>Tile view: its rows are the control's rows (shown as grid rows); item events come from row clicks.</summary>
	public class TileView : ColumnView
	{
		public TileView() { }
		public TileView(GridControl ownerGrid) { GridControl = ownerGrid; }
		public TileViewOptionsTiles OptionsTiles { get; } = new TileViewOptionsTiles();
		public TileViewOptionsKanban OptionsKanban { get; } = new TileViewOptionsKanban();
		public TileViewOptionsDragDrop OptionsDragDrop { get; } = new TileViewOptionsDragDrop();
		public OptionsLayoutGrid OptionsLayout { get; } = new OptionsLayoutGrid();
		public DevExpress.XtraEditors.Controls.BorderStyles BorderStyle { get; set; }
		public TileViewColumns ColumnSet { get; } = new TileViewColumns();
		public TileViewAppearances Appearance { get; } = new TileViewAppearances();
		public List<TileViewItemElement> TileTemplate { get; } = new List<TileViewItemElement>();
		public List<TableRowDefinition> TileRows { get; } = new List<TableRowDefinition>();
		public List<TableColumnDefinition> TileColumns { get; } = new List<TableColumnDefinition>();
		public List<TableSpan> TileSpans { get; } = new List<TableSpan>();
		public List<ItemTemplate> Templates { get; } = new List<ItemTemplate>();
		public TileViewHitInfo CalcHitInfo(Point pt)
		{
			var hi = new TileViewHitInfo();
			var g = GridControl?.Grid;
			if (g == null) return hi;
			var t = g.HitTest(pt.X, pt.Y);
			if (t.Type == DataGridViewHitTestType.Cell) { hi.RowHandle = t.RowIndex; hi.ItemInfo = new TileViewItem(this, t.RowIndex); }
			return hi;
		}
		public TileViewInfo GetViewInfo() => new TileViewInfo(this);

		public event TileViewItemClickEventHandler ItemClick;
		public event TileViewItemClickEventHandler ItemDoubleClick;
		public event TileViewItemCustomizeEventHandler ItemCustomize;
		/// <summary>
		/// ItemDrop and BeforeItemDrop are never raised in this stub, unlike DevExpress, which
		/// raises them when a dragged tile is dropped.
		/// </summary>
		public event ItemDropEventHandler ItemDrop;
		public event BeforeItemDropEventHandler BeforeItemDrop;
		internal override bool ShowHeaders => false;
		internal override void OnRowClicked(int rowHandle, GridColumn column, MouseEventArgs e, int clicks)
		{
			// When clicks is 2, only ItemDoubleClick is raised for that call.
			var a = new TileViewItemClickEventArgs(new TileViewItem(this, rowHandle));
			(clicks == 2 ? ItemDoubleClick : ItemClick)?.Invoke(this, a);
		}
		internal override void OnCellStyle(int rowHandle, GridColumn column, AppearanceObject appearance)
		{
			// ItemCustomize is raised on every cell styling call with a newly built item, so a
			// handler runs once per cell rather than once per tile as in DevExpress. Only the
			// item's Normal state appearance is applied back to the cell.
			if (ItemCustomize == null) return;
			var item = new TileViewItem(this, rowHandle);
			ItemCustomize(this, new TileViewItemCustomizeEventArgs(item, rowHandle));
			appearance.Overlay(item.AppearanceItem.Normal);
		}
	}

	public class TileViewItemElement : TileItemElement
	{
		public GridColumn Column { get; set; }
	}

	/// <summary>One row as a tile: its elements are copies of the view's template filled with the row's values.</summary>
	public class TileViewItem
	{
		readonly TileView view;
		public TileViewItem(TileView view, int rowHandle)
		{
			this.view = view;
			RowHandle = rowHandle;
			foreach (var t in view.TileTemplate)
			{
				var e = new TileViewItemElement { Column = t.Column, Name = t.Name, Image = t.Image };
				if (t.Column != null) e.Text = view.GetRowCellDisplayText(rowHandle, t.Column); else e.Text = t.Text;
				Elements.Add(e);
			}
		}
		public int RowHandle { get; }
		public object this[string fieldName] => view.GetRowCellValue(RowHandle, fieldName);
		public List<TileViewItemElement> Elements { get; } = new List<TileViewItemElement>();
		public StateAppearances AppearanceItem { get; } = new StateAppearances();
	}

	public class ItemTemplate
	{
		public string Name { get; set; }
		public List<TileViewItemElement> Elements { get; } = new List<TileViewItemElement>();
		public List<TableRowDefinition> Rows { get; } = new List<TableRowDefinition>();
		public List<TableColumnDefinition> Columns { get; } = new List<TableColumnDefinition>();
		public List<TableSpan> Spans { get; } = new List<TableSpan>();
	}

	public class TileViewGroup
	{
		public string Text { get; set; }
		public bool Visible { get; set; } = true;
		public int Position { get; set; }
		public object GroupInfo { get; set; }
		public object ControlInfo { get; set; }
	}

	public class KanbanGroup
	{
		public object GroupValue { get; set; }
		public string Caption { get; set; }
	}
	public class TileViewOptionsKanban
	{
		public List<KanbanGroup> Groups { get; } = new List<KanbanGroup>();
		public DefaultBoolean ShowGroupBackground { get; set; }
	}
	public class TileViewOptionsDragDrop { public bool AllowDrag { get; set; } }
	public class OptionsColumnLayout { public bool RemoveOldColumns { get; set; } = true; }
	public class OptionsLayoutGrid { public OptionsColumnLayout Columns { get; } = new OptionsColumnLayout(); }
	public class TileViewColumns
	{
		public TileViewColumn GroupColumn { get; set; }
	}
	public enum TileViewLayoutMode { Default, List, Kanban, Table }
	public class TileViewOptionsTiles
	{
		public int ColumnCount { get; set; }
		public int RowCount { get; set; }
		public Padding GroupTextPadding { get; set; }
		public Padding ItemPadding { get; set; }
		public Padding Padding { get; set; }
		public Size ItemSize { get; set; }
		public int IndentBetweenGroups { get; set; }
		public int IndentBetweenItems { get; set; }
		public TileViewLayoutMode LayoutMode { get; set; }
		public Orientation Orientation { get; set; }
		public HorzAlignment HorizontalContentAlignment { get; set; }
		public VertAlignment VerticalContentAlignment { get; set; }
	}
	public class TileViewAppearances
	{
		public AppearanceObject ItemNormal { get; } = new AppearanceObject();
		public AppearanceObject ItemSelected { get; } = new AppearanceObject();
		public AppearanceObject ItemHovered { get; } = new AppearanceObject();
		public AppearanceObject Group { get; } = new AppearanceObject();
		public AppearanceObject GroupText { get; } = new AppearanceObject();
	}

	public class TileViewItemClickEventArgs : EventArgs
	{
		public TileViewItemClickEventArgs(TileViewItem item) { Item = item; }
		public TileViewItem Item { get; }
	}
	public delegate void TileViewItemClickEventHandler(object sender, TileViewItemClickEventArgs e);
	public class TileViewItemCustomizeEventArgs : EventArgs
	{
		public TileViewItemCustomizeEventArgs(TileViewItem item, int rowHandle) { Item = item; RowHandle = rowHandle; }
		public TileViewItem Item { get; }
		public int RowHandle { get; }
	}
	public delegate void TileViewItemCustomizeEventHandler(object sender, TileViewItemCustomizeEventArgs e);
	public class ItemDropEventArgs : EventArgs
	{
		public ItemDropEventArgs(int rowHandle) { RowHandle = rowHandle; }
		public int RowHandle { get; }
	}
	public delegate void ItemDropEventHandler(object sender, ItemDropEventArgs e);
	public class BeforeItemDropEventArgs : EventArgs
	{
		public BeforeItemDropEventArgs(int rowHandle, object newGroupColumnValue) { RowHandle = rowHandle; NewGroupColumnValue = newGroupColumnValue; }
		public int RowHandle { get; }
		public object NewGroupColumnValue { get; }
	}
	public delegate void BeforeItemDropEventHandler(object sender, BeforeItemDropEventArgs e);
}

namespace DevExpress.XtraGrid.Views.Tile.ViewInfo
{
	public class TileViewHitInfo
	{
		public int RowHandle { get; set; } = GridControl.InvalidRowHandle;
		public TileViewItem ItemInfo { get; set; }
		public TileViewItem Item => ItemInfo;
		public DevExpress.XtraEditors.TileControlHitTest HitTest => ItemInfo != null ? DevExpress.XtraEditors.TileControlHitTest.Item : DevExpress.XtraEditors.TileControlHitTest.None;
	}
	/// <summary>The view's layout: the rows are shown as grid rows, so there are no tile groups.</summary>
	public class TileViewInfo : DevExpress.XtraEditors.ITileControl
	{
		readonly TileView view;
		public TileViewInfo(TileView view) { this.view = view; }
		public System.Collections.IList Groups { get; } = new List<TileViewGroup>();
		public TileViewGroup DefaultGroup => null;
	}
}
