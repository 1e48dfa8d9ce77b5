// Stand-in for DevExpress DevExpress.XtraGrid.Views (Card, Layout, WinExplorer, BandedGrid) (not served by any registry): called members only, on Windows Forms.
using System;
using System.Drawing;
using DevExpress.Utils;
using DevExpress.XtraGrid.Views.Base;
using DevExpress.XtraGrid.Views.Grid;

namespace DevExpress.XtraGrid.Views.Card
{
	/// <summary>Card view: the same rows, shown by the control's grid.</summary>
	public class CardView : ColumnView
	{
		public CardView() { }
		public CardView(GridControl ownerGrid) { GridControl = ownerGrid; }
		public GridViewAppearances Appearance { get; } = new GridViewAppearances();
		public ScrollVisibility VertScrollVisibility { get; set; }
	}
}

namespace DevExpress.XtraGrid.Views.Layout
{
	/// <summary>Layout view: the same rows, shown by the control's grid; its card template is kept.</summary>
	public class LayoutView : ColumnView
	{
		public LayoutView() { }
		public LayoutView(GridControl ownerGrid) { GridControl = ownerGrid; }
		public GridViewAppearances Appearance { get; } = new GridViewAppearances();
		public LayoutViewOptionsView OptionsView { get; } = new LayoutViewOptionsView();
		public LayoutViewOptionsCustomization OptionsCustomization { get; } = new LayoutViewOptionsCustomization();
		public LayoutViewOptionsCarouselMode OptionsCarouselMode { get; } = new LayoutViewOptionsCarouselMode();
		public LayoutViewOptionsItemText OptionsItemText { get; } = new LayoutViewOptionsItemText();
		public LayoutViewCard TemplateCard { get; set; }
		public Size CardMinSize { get; set; }
		public System.Collections.Generic.List<DevExpress.XtraLayout.BaseLayoutItem> HiddenItems { get; } = new System.Collections.Generic.List<DevExpress.XtraLayout.BaseLayoutItem>();
	}
	public class LayoutViewField : DevExpress.XtraLayout.LayoutControlItem
	{
		public int EditorPreferredWidth { get; set; }
		public bool StartNewLine { get; set; }
	}
	public class LayoutViewCard : DevExpress.XtraLayout.LayoutControlGroup
	{
		public DevExpress.Utils.GroupElementLocation HeaderButtonsLocation { get; set; }
		public LayoutViewOptionsItemText OptionsItemText { get; } = new LayoutViewOptionsItemText();
	}
	public enum LayoutViewMode { SingleRecord, Row, Column, MultiRow, MultiColumn, Carousel }
	public enum CardsAlignment { Near, Center, Far }
	public enum LayoutCardArrangeRule { ShowWholeCards, AllowPartialCards }
	public class LayoutViewOptionsView
	{
		public LayoutViewMode ViewMode { get; set; }
		public bool ShowHeaderPanel { get; set; } = true;
		public bool ShowCardLines { get; set; } = true;
		public bool ShowCardExpandButton { get; set; } = true;
		public bool ShowCardCaption { get; set; } = true;
		public CardsAlignment CardsAlignment { get; set; }
		public LayoutCardArrangeRule CardArrangeRule { get; set; }
		public ShowFilterPanelMode ShowFilterPanelMode { get; set; }
	}
	public class LayoutViewOptionsCustomization
	{
		public bool AllowFilter { get; set; } = true;
		public bool ShowGroupFields { get; set; } = true;
		public bool ShowGroupHiddenItems { get; set; } = true;
	}
	public class LayoutViewOptionsCarouselMode { public bool StretchCardToViewWidth { get; set; } }
	public class LayoutViewOptionsItemText { public int TextToControlDistance { get; set; } }
}

namespace DevExpress.XtraGrid.Views.WinExplorer
{
	/// <summary>Explorer-style view: the same rows, shown by the control's grid.</summary>
	public class WinExplorerView : ColumnView
	{
		public WinExplorerView() { }
		public WinExplorerView(GridControl ownerGrid) { GridControl = ownerGrid; }
		public GridViewAppearances Appearance { get; } = new GridViewAppearances();
	}
}

namespace DevExpress.XtraGrid.Views.BandedGrid
{
	/// <summary>
	/// Unlike the DevExpress class, this BandedGridView has no bands or banded columns, so it
	/// behaves as a plain GridView.
	/// </summary>
	public class BandedGridView : GridView
	{
		public BandedGridView() { }
		public BandedGridView(GridControl ownerGrid) : base(ownerGrid) { }
	}
}
