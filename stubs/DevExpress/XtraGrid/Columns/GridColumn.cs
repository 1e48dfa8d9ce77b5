// Stand-in for DevExpress DevExpress.XtraGrid.Columns (not served by any registry): called members only, on Windows Forms.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Linq;
using DevExpress.Utils;
using DevExpress.XtraEditors.Repository;
using DevExpress.XtraGrid.Views.Base;

namespace DevExpress.XtraGrid.Columns
{
	/// <summary>A column of a view: the field it shows and how; changes re-lay the view's grid.</summary>
	public class GridColumn : Component
	{
		string fieldName = "", caption;
		bool visible;
		int visibleIndex = -1, width = 75;
		internal ColumnView Owner;
		void Changed() { Owner?.ColumnsChanged(); }
		public string Name { get; set; }
		public string FieldName { get => fieldName; set { fieldName = value ?? ""; Changed(); } }
		public string Caption { get => caption; set { caption = value; Changed(); } }
		public string GetCaption() => string.IsNullOrEmpty(caption) ? fieldName : caption;
		public bool Visible
		{
			get => visible;
			set { if (visible == value) return; visible = value; if (value && visibleIndex < 0) visibleIndex = Owner == null ? 0 : Owner.Columns.Count(c => c.visible) - 1; if (!value) visibleIndex = -1; Changed(); }
		}
		public int VisibleIndex
		{
			get => visibleIndex;
			set { visibleIndex = value; visible = value >= 0; Changed(); }
		}
		public int Width { get => width; set { width = value; Changed(); } }
		public int AbsoluteIndex => Owner == null ? -1 : Owner.Columns.IndexOf(this);
		public RepositoryItem ColumnEdit { get; set; }
		public FormatInfo DisplayFormat { get; } = new FormatInfo();
		public AppearanceObject AppearanceCell { get; } = new AppearanceObject();
		public AppearanceObject AppearanceHeader { get; } = new AppearanceObject();
		public OptionsColumn OptionsColumn { get; } = new OptionsColumn();
		DevExpress.Data.ColumnSortOrder sortOrder;
		public DevExpress.Data.ColumnSortOrder SortOrder { get => sortOrder; set { sortOrder = value; Owner?.ColumnSortChanged(this); } }
		internal void ResetSortOrder() { sortOrder = DevExpress.Data.ColumnSortOrder.None; }
		public int SortIndex { get; set; } = -1;
		/// <summary>
		/// Stored only: ApplySort in this stub always orders by the field's value, so the
		/// DisplayText and Custom modes change nothing here, whereas DevExpress honours them
		/// (Custom through the CustomColumnSort event).
		/// </summary>
		public ColumnSortMode SortMode { get; set; }
		public ColumnFilterMode FilterMode { get; set; }
		public int ColumnHandle => AbsoluteIndex;
		public int GetBestWidth()
		{
			var g = Owner?.GridControl?.Grid;
			if (g != null) foreach (System.Windows.Forms.DataGridViewColumn dc in g.Columns) if (dc.Tag == this) return dc.GetPreferredWidth(System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells, true);
			return Width;
		}
		public void Resize(int newWidth) { Width = newWidth; }
		public FixedStyle Fixed { get; set; }
		public DevExpress.Data.UnboundColumnType UnboundType { get; set; }
		public GridColumnSummaryItemCollection Summary { get; } = new GridColumnSummaryItemCollection();
		public GridColumnSummaryItem SummaryItem => Summary.Count > 0 ? Summary[0] : AddSummary();
		GridColumnSummaryItem AddSummary() { var s = new GridColumnSummaryItem(); Summary.Add(s); return s; }
	}

	public class TileViewColumn : GridColumn
	{
		public OptionsColumnEditForm OptionsEditForm { get; } = new OptionsColumnEditForm();
	}
	public class OptionsColumnEditForm
	{
		public string Caption { get; set; }
		public int ColumnSpan { get; set; }
		public bool UseEditorColRowSpan { get; set; }
	}
	public class LayoutViewColumn : GridColumn
	{
		public DevExpress.XtraGrid.Views.Layout.LayoutViewField LayoutViewField { get; set; }
	}

	public class GridColumnCollection : List<GridColumn>
	{
		readonly ColumnView view;
		public GridColumnCollection(ColumnView view) { this.view = view; }
		public GridColumn this[string fieldName] => ColumnByFieldName(fieldName) ?? this.FirstOrDefault(c => c.Name == fieldName);
		public GridColumn ColumnByFieldName(string fieldName) => this.FirstOrDefault(c => string.Equals(c.FieldName, fieldName, StringComparison.OrdinalIgnoreCase));
		public new void Add(GridColumn column) { column.Owner = view; view.AutoPopulated = false; base.Add(column); Sorted(column); view.ColumnsChanged(); }
		void Sorted(GridColumn column) { if (column.SortOrder != DevExpress.Data.ColumnSortOrder.None) view.ColumnSortChanged(column); }
		public GridColumn Add() { var c = new GridColumn(); Add(c); return c; }
		public GridColumn AddField(string fieldName) { var c = new GridColumn { FieldName = fieldName }; Add(c); return c; }
		public GridColumn AddVisible(string fieldName) => AddVisible(fieldName, fieldName);
		public GridColumn AddVisible(string fieldName, string caption) { var c = new GridColumn { FieldName = fieldName, Caption = caption }; Add(c); c.Visible = true; return c; }
		public void AddRange(GridColumn[] columns) { foreach (var c in columns) { c.Owner = view; base.Add(c); Sorted(c); } view.AutoPopulated = false; view.ColumnsChanged(); }
		public new void Clear() { base.Clear(); view.ColumnsChanged(); }
	}
	public class GridColumnReadOnlyCollection : List<GridColumn>
	{
		public GridColumnReadOnlyCollection(IEnumerable<GridColumn> columns) : base(columns) { }
	}

	public class OptionsColumn
	{
		public bool AllowEdit { get; set; } = true;
		public DefaultBoolean AllowSort { get; set; }
		public DefaultBoolean AllowGroup { get; set; }
		public DefaultBoolean AllowMerge { get; set; }
	}
	public enum FixedStyle { None, Left, Right }

	public class ColumnFilterInfo
	{
		/// <summary>
		/// The display text is dropped and FilterString is internal, whereas DevExpress keeps both
		/// as public properties; only the filter string reaches ActiveFilterString through
		/// ViewFilter.Add.
		/// </summary>
		public ColumnFilterInfo(string filterString, string displayText) { FilterString = filterString; }
		internal string FilterString { get; }
	}

	public class GridColumnSortInfo
	{
		public GridColumnSortInfo() { }
		public GridColumnSortInfo(GridColumn column, DevExpress.Data.ColumnSortOrder sortOrder) { Column = column; SortOrder = sortOrder; }
		public GridColumn Column { get; set; }
		public DevExpress.Data.ColumnSortOrder SortOrder { get; set; }
	}
	/// <summary>The view's sort: changing it sorts the view's rows.</summary>
	public class GridColumnSortInfoCollection : List<GridColumnSortInfo>
	{
		readonly ColumnView view;
		internal GridColumnSortInfoCollection(ColumnView view) { this.view = view; }
		public new void AddRange(IEnumerable<GridColumnSortInfo> sortInfos) { base.AddRange(sortInfos); view.ApplySort(); }
		public new void Clear() { base.Clear(); view.ApplySort(); }
	}

	public class GridSummaryItem
	{
		public GridSummaryItem() { }
		public GridSummaryItem(DevExpress.Data.SummaryItemType summaryType, string fieldName, string displayFormat) { SummaryType = summaryType; FieldName = fieldName; DisplayFormat = displayFormat; }
		public DevExpress.Data.SummaryItemType SummaryType { get; set; }
		public string FieldName { get; set; }
		public string DisplayFormat { get; set; }
		public object SummaryValue { get; set; }
		public void Assign(GridSummaryItem source) { SummaryType = source.SummaryType; FieldName = source.FieldName; DisplayFormat = source.DisplayFormat; }
	}
	public class GridColumnSummaryItem : GridSummaryItem
	{
		public GridColumnSummaryItem() { }
		public GridColumnSummaryItem(DevExpress.Data.SummaryItemType summaryType, string fieldName, string displayFormat) : base(summaryType, fieldName, displayFormat) { }
	}
	public class GridColumnSummaryItemCollection : List<GridColumnSummaryItem> { }
}
