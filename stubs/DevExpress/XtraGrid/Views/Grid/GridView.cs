// Stand-in for DevExpress DevExpress.XtraGrid.Views.Grid (not served by any registry): called members only, on Windows Forms.
using System;
using System.Drawing;
using System.Windows.Forms;
using DevExpress.Utils;
using DevExpress.XtraGrid.Columns;
using DevExpress.XtraGrid.Views.Base;
using DevExpress.XtraGrid.Views.Grid.ViewInfo;

namespace DevExpress.XtraGrid.Views.Grid
{
	/// <summary>Plain row/column grid view.</summary>
	public class GridView : ColumnView
	{
		public GridView() { }
		public GridView(GridControl ownerGrid) { GridControl = ownerGrid; }
		public GridOptionsView OptionsView { get; } = new GridOptionsView();
		public GridOptionsCustomization OptionsCustomization { get; } = new GridOptionsCustomization();
		public GridOptionsMenu OptionsMenu { get; } = new GridOptionsMenu();
		public GridViewAppearances Appearance { get; } = new GridViewAppearances();
		public GridGroupSummaryItemCollection GroupSummary { get; } = new GridGroupSummaryItemCollection();
		public DrawFocusRectStyle FocusRectStyle { get; set; }
		public ScrollVisibility VertScrollVisibility { get; set; }
		public ScrollVisibility HorzScrollVisibility { get; set; }
		public int GroupCount { get; set; }
		public int RowHeight { get; set; }
		public int FooterPanelHeight { get; set; }
		public string PaintStyleName { get; set; }
		public int PreviewIndent { get; set; }
		public string GroupPanelText { get; set; }
		/// <summary>
		/// This method does nothing in this stub. In DevExpress it recalculates the total
		/// summaries.
		/// </summary>
		public void UpdateTotalSummary() { }
		public void BeginSort() { BeginUpdate(); }
		public void EndSort() { EndUpdate(); }
		/// <summary>
		/// The export options are ignored here, and a comma separator is always passed. DevExpress
		/// applies the given CsvExportOptions.
		/// </summary>
		public void ExportToCsv(string filePath, DevExpress.XtraPrinting.CsvExportOptions options) { ExportCsv(filePath, ","); }
		public void ExportToCsv(string filePath) { ExportCsv(filePath, ","); }
		public void BestFitColumns() { GridControl?.Grid.AutoResizeColumns(); }
		/// <summary>
		/// The applyAutoWidth flag is ignored, and this stub only calls the plain overload.
		/// </summary>
		public void BestFitColumns(bool applyAutoWidth) { BestFitColumns(); }
		/// <summary>
		/// Only cell, column header and row header hits are told apart. Every other area, such as
		/// the group panel, footer or scroll bars that DevExpress reports separately, comes back as
		/// EmptyRow. The row handle is the DataGridView row index.
		/// </summary>
		public GridHitInfo CalcHitInfo(Point pt)
		{
			var hi = new GridHitInfo();
			var g = GridControl?.Grid;
			if (g == null) return hi;
			var t = g.HitTest(pt.X, pt.Y);
			hi.Column = t.ColumnIndex >= 0 ? g.Columns[t.ColumnIndex].Tag as GridColumn : null;
			if (t.Type == DataGridViewHitTestType.Cell) { hi.RowHandle = t.RowIndex; hi.HitTest = GridHitTest.RowCell; }
			else if (t.Type == DataGridViewHitTestType.ColumnHeader) hi.HitTest = GridHitTest.Column;
			else if (t.Type == DataGridViewHitTestType.RowHeader) { hi.RowHandle = t.RowIndex; hi.HitTest = GridHitTest.RowIndicator; }
			else hi.HitTest = GridHitTest.EmptyRow;
			return hi;
		}
		public GridHitInfo CalcHitInfo(int x, int y) => CalcHitInfo(new Point(x, y));

		public event RowClickEventHandler RowClick;
		public event RowStyleEventHandler RowStyle;
		public event RowCellStyleEventHandler RowCellStyle;
		/// <summary>
		/// CustomDrawCell, CustomDrawRowPreview and CustomRowCellEdit are never raised by this
		/// class. DevExpress raises them while painting cells and previews and while choosing cell
		/// editors.
		/// </summary>
		public event RowCellCustomDrawEventHandler CustomDrawCell;
		public event RowObjectCustomDrawEventHandler CustomDrawRowPreview;
		public event CustomRowCellEditEventHandler CustomRowCellEdit;

		internal override bool ShowIndicator => OptionsView.ShowIndicator;
		internal override bool AutoWidth => OptionsView.ColumnAutoWidth;
		internal override void OnRowClicked(int rowHandle, GridColumn column, MouseEventArgs e, int clicks)
		{
			RowClick?.Invoke(this, new RowClickEventArgs(new DXMouseEventArgs(e.Button, clicks, e.X, e.Y, e.Delta), rowHandle));
		}
		internal override void OnCellStyle(int rowHandle, GridColumn column, AppearanceObject appearance)
		{
			// RowStyle is raised here on every cell styling call rather than once per row as in
			// DevExpress, and its appearance is overlaid before RowCellStyle runs.
			if (RowStyle != null)
			{
				var r = new RowStyleEventArgs(rowHandle);
				RowStyle(this, r);
				appearance.Overlay(r.Appearance);
			}
			RowCellStyle?.Invoke(this, new RowCellStyleEventArgs(rowHandle, column, appearance, GetRowCellValue(rowHandle, column)));
		}
	}

	public class GridViewAppearances : System.Collections.Generic.IEnumerable<AppearanceObject>
	{
		public System.Collections.Generic.IEnumerator<AppearanceObject> GetEnumerator() { foreach (var p in GetType().GetProperties()) if (p.GetValue(this) is AppearanceObject a) yield return a; }
		System.Collections.IEnumerator System.Collections.IEnumerable.GetEnumerator() => GetEnumerator();
		public AppearanceObject Row { get; } = new AppearanceObject();
		public AppearanceObject EvenRow { get; } = new AppearanceObject();
		public AppearanceObject OddRow { get; } = new AppearanceObject();
		public AppearanceObject FocusedRow { get; } = new AppearanceObject();
		public AppearanceObject FocusedCell { get; } = new AppearanceObject();
		public AppearanceObject SelectedRow { get; } = new AppearanceObject();
		public AppearanceObject HideSelectionRow { get; } = new AppearanceObject();
		public AppearanceObject HeaderPanel { get; } = new AppearanceObject();
		public AppearanceObject GroupPanel { get; } = new AppearanceObject();
		public AppearanceObject GroupRow { get; } = new AppearanceObject();
		public AppearanceObject GroupFooter { get; } = new AppearanceObject();
		public AppearanceObject FooterPanel { get; } = new AppearanceObject();
		public AppearanceObject FilterPanel { get; } = new AppearanceObject();
		public AppearanceObject FilterCloseButton { get; } = new AppearanceObject();
		public AppearanceObject ViewCaption { get; } = new AppearanceObject();
		public AppearanceObject TopNewRow { get; } = new AppearanceObject();
		public AppearanceObject Empty { get; } = new AppearanceObject();
		public AppearanceObject Preview { get; } = new AppearanceObject();
		public AppearanceObject HorzLine { get; } = new AppearanceObject();
		public AppearanceObject HotTrackedRow { get; } = new AppearanceObject();
	}

	public class GridOptionsView
	{
		public bool ShowGroupPanel { get; set; } = true;
		public bool ShowIndicator { get; set; } = true;
		public bool ShowFooter { get; set; }
		public bool ShowAutoFilterRow { get; set; }
		public bool ShowGroupedColumns { get; set; }
		public DefaultBoolean ShowHorizontalLines { get; set; }
		public DefaultBoolean ShowVerticalLines { get; set; }
		public bool ShowPreview { get; set; }
		public bool ColumnAutoWidth { get; set; } = true;
		public bool RowAutoHeight { get; set; }
		public bool EnableAppearanceEvenRow { get; set; }
		public bool EnableAppearanceOddRow { get; set; }
		public bool AllowCellMerge { get; set; }
		public int BestFitMaxRowCount { get; set; } = -1;
		public ShowFilterPanelMode ShowFilterPanelMode { get; set; }
		public GroupFooterShowMode GroupFooterShowMode { get; set; }
	}
	public class GridOptionsCustomization
	{
		public bool AllowSort { get; set; } = true;
		public bool AllowColumnMoving { get; set; } = true;
	}
	public class GridOptionsMenu
	{
		public bool ShowConditionalFormattingItem { get; set; }
	}

	public enum DrawFocusRectStyle { None, CellFocus, RowFocus, RowFullFocus }
	public enum GroupFooterShowMode { Hidden, VisibleIfExpanded, VisibleAlways }

	public class GridGroupSummaryItem : GridSummaryItem
	{
		public GridGroupSummaryItem() { }
		public GridGroupSummaryItem(DevExpress.Data.SummaryItemType summaryType, string fieldName, GridColumn showInGroupColumnFooter, string displayFormat) : base(summaryType, fieldName, displayFormat) { ShowInGroupColumnFooter = showInGroupColumnFooter; }
		public GridColumn ShowInGroupColumnFooter { get; set; }
	}
	public class GridGroupSummaryItemCollection : System.Collections.Generic.List<GridGroupSummaryItem> { }

	// ---- event args ----
	public class RowClickEventArgs : DXMouseEventArgs
	{
		public RowClickEventArgs(DXMouseEventArgs e, int rowHandle) : base(e.Button, e.Clicks, e.X, e.Y, e.Delta) { RowHandle = rowHandle; }
		public int RowHandle { get; }
	}
	public delegate void RowClickEventHandler(object sender, RowClickEventArgs e);
	public class RowStyleEventArgs : EventArgs
	{
		public RowStyleEventArgs(int rowHandle) { RowHandle = rowHandle; }
		public int RowHandle { get; }
		public AppearanceObject Appearance { get; } = new AppearanceObject();
	}
	public delegate void RowStyleEventHandler(object sender, RowStyleEventArgs e);
	public class RowCellStyleEventArgs : EventArgs
	{
		public RowCellStyleEventArgs(int rowHandle, GridColumn column, AppearanceObject appearance, object cellValue) { RowHandle = rowHandle; Column = column; Appearance = appearance; CellValue = cellValue; }
		public int RowHandle { get; }
		public GridColumn Column { get; }
		public AppearanceObject Appearance { get; }
		public object CellValue { get; }
	}
	public delegate void RowCellStyleEventHandler(object sender, RowCellStyleEventArgs e);
	public class CustomRowCellEditEventArgs : EventArgs
	{
		public CustomRowCellEditEventArgs(GridColumn column, DevExpress.XtraEditors.Repository.RepositoryItem repositoryItem) { Column = column; RepositoryItem = repositoryItem; }
		public GridColumn Column { get; }
		public DevExpress.XtraEditors.Repository.RepositoryItem RepositoryItem { get; set; }
	}
	public delegate void CustomRowCellEditEventHandler(object sender, CustomRowCellEditEventArgs e);
}

namespace DevExpress.XtraGrid.Views.Grid.ViewInfo
{
	public enum GridHitTest { None, Column, ColumnEdge, ColumnButton, ColumnFilterButton, RowIndicator, RowCell, Row, RowEdge, RowPreview, GroupPanel, GroupPanelColumn, Footer, RowFooter, EmptyRow, VScrollBar, HScrollBar, FilterPanel, FixedLeftDiv, FixedRightDiv, MasterTabPageHeader, ViewCaption, CustomizationForm, RowGroupCheckSelector, RowDetail }
	public class GridHitInfo
	{
		public int RowHandle { get; set; } = DevExpress.XtraGrid.GridControl.InvalidRowHandle;
		public DevExpress.XtraGrid.Columns.GridColumn Column { get; set; }
		public GridHitTest HitTest { get; set; }
		public bool InRow => HitTest == GridHitTest.RowCell || HitTest == GridHitTest.Row || HitTest == GridHitTest.RowIndicator;
		public bool InRowCell => HitTest == GridHitTest.RowCell;
	}
}
