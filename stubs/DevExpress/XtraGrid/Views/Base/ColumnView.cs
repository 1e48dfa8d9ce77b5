// Stand-in for DevExpress DevExpress.XtraGrid.Views.Base (not served by any registry): called members only, on Windows Forms.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data;
using System.Drawing;
using System.IO;
using System.Linq;
using System.Windows.Forms;
using DevExpress.Utils;
using DevExpress.XtraEditors;
using DevExpress.XtraGrid.Columns;

namespace DevExpress.XtraGrid.Views.Base
{
	/// <summary>A view of a GridControl: the rows of the control's binding, shown by its DataGridView.</summary>
	public class BaseView : Component, ISupportInitialize
	{
		GridControl grid;
		public GridControl GridControl { get => grid; set { grid = value; } }
		public string Name { get; set; }
		public string ViewCaption { get; set; }
		public virtual void BeginInit() { }
		public virtual void EndInit() { grid?.ApplyView(); }
		public virtual void BeginUpdate() { grid?.BeginUpdate(); }
		public virtual void EndUpdate() { grid?.EndUpdate(); }
		public void BeginDataUpdate() { BeginUpdate(); }
		public void EndDataUpdate() { EndUpdate(); }
		public virtual void RefreshData() { grid?.RefreshDataSource(); }
		public virtual object DataSource => grid?.DataSource == null ? null : grid.Binding.List;

		public event EventHandler Click;
		public event EventHandler DoubleClick;
		public Font Font { get => grid?.Grid.Font; set { if (grid != null) grid.Grid.Font = value; } }
		public event KeyEventHandler KeyDown;
		public event KeyEventHandler KeyUp;
		public event MouseEventHandler MouseUp;

		DataGridView attached;
		internal virtual void Attach()
		{
			attached = grid.Grid;
			attached.Click += OnGridClick; attached.DoubleClick += OnGridDoubleClick;
			attached.KeyDown += OnGridKeyDown; attached.KeyUp += OnGridKeyUp;
			attached.MouseUp += OnGridMouseUp;
		}
		internal virtual void Detach()
		{
			if (attached == null) return;
			attached.Click -= OnGridClick; attached.DoubleClick -= OnGridDoubleClick;
			attached.KeyDown -= OnGridKeyDown; attached.KeyUp -= OnGridKeyUp;
			attached.MouseUp -= OnGridMouseUp;
			attached = null;
		}
		void OnGridClick(object s, EventArgs e) { Click?.Invoke(this, MouseArgs(e, 1)); }
		void OnGridDoubleClick(object s, EventArgs e) { DoubleClick?.Invoke(this, MouseArgs(e, 2)); }
		/// <summary>Click events carry the mouse: DX handlers read them as DXMouseEventArgs.</summary>
		DevExpress.Utils.DXMouseEventArgs MouseArgs(EventArgs e, int clicks)
		{
			if (e is MouseEventArgs m) return new DevExpress.Utils.DXMouseEventArgs(m.Button, m.Clicks, m.X, m.Y, m.Delta);
			var p = attached.PointToClient(Control.MousePosition);
			return new DevExpress.Utils.DXMouseEventArgs(Control.MouseButtons == MouseButtons.None ? MouseButtons.Left : Control.MouseButtons, clicks, p.X, p.Y, 0);
		}
		void OnGridKeyDown(object s, KeyEventArgs e) { KeyDown?.Invoke(this, e); }
		void OnGridKeyUp(object s, KeyEventArgs e) { KeyUp?.Invoke(this, e); }
		void OnGridMouseUp(object s, MouseEventArgs e) { MouseUp?.Invoke(this, e); }
	}

	/// <summary>A view with columns: row handles are positions in the control's binding list.</summary>
	public class ColumnView : BaseView
	{
		public ColumnView() { Columns = new GridColumnCollection(this); SortInfo = new GridColumnSortInfoCollection(this); }
		public GridColumnCollection Columns { get; }
		public GridColumnSortInfoCollection SortInfo { get; }
		public GridColumnReadOnlyCollection VisibleColumns => new GridColumnReadOnlyCollection(Columns.Where(c => c.Visible).OrderBy(c => c.VisibleIndex));
		public ColumnViewOptionsBehavior OptionsBehavior { get; } = new ColumnViewOptionsBehavior();
		public ColumnViewOptionsSelection OptionsSelection { get; } = new ColumnViewOptionsSelection();
		public ColumnViewOptionsFilter OptionsFilter { get; } = new ColumnViewOptionsFilter();
		public ColumnViewOptionsFind OptionsFind { get; } = new ColumnViewOptionsFind();
		public ViewPrintOptionsBase OptionsPrint { get; } = new ViewPrintOptionsBase();
		public GridFormatRuleCollection FormatRules { get; } = new GridFormatRuleCollection();
		string filter = "";
		public string ActiveFilterString
		{
			get => filter;
			set { filter = value ?? ""; ApplyFilter(); RaiseColumnFilterChanged(); }
		}
		/// <summary>
		/// Criteria that ToRowFilter does not rewrite pass through unchanged; if the DataView
		/// rejects them, the catch drops the filter and every row shows, whereas DevExpress
		/// evaluates its full criteria language.
		/// </summary>
		internal void ApplyFilter() { if (B == null || GridControl.MainView != this) return; try { B.Filter = ActiveFilterEnabled && filter != "" ? ToRowFilter(filter) : null; } catch (Exception) { B.Filter = null; } }
		internal void ApplySort()
		{
			if (B == null || GridControl.MainView != this) return;
			var dv = B.List as DataView;
			var keys = SortInfo.Select(i => (i, p: i.Column == null ? null : Property(i.Column.FieldName))).Where(x => x.p != null)
				.Select(x => (dv != null ? "[" + x.p.Name + "]" : x.p.Name) + (x.i.SortOrder == DevExpress.Data.ColumnSortOrder.Descending ? " DESC" : " ASC"));
			var sort = string.Join(", ", keys);
			try { if (dv != null) dv.Sort = sort; else B.Sort = sort == "" ? null : sort; } catch (Exception) { }
		}
		public bool ActiveFilterEnabled { get; set; } = true;
		public ViewFilter ActiveFilter => new ViewFilter(this);
		public GridColumn FocusedColumn
		{
			get { var c = grid?.Grid.CurrentCell; return c == null ? null : grid.Grid.Columns[c.ColumnIndex].Tag as GridColumn; }
			set { var g = grid?.Grid; var dc = g?.Columns.Cast<DataGridViewColumn>().FirstOrDefault(c => c.Tag == value && c.Visible); if (value != null && dc != null && g.CurrentRow != null) g.CurrentCell = g.CurrentRow.Cells[dc.Index]; }
		}

		GridControl grid => GridControl;
		BindingSource B => GridControl?.Binding;
		internal bool AutoPopulated;

		// ---- rows ----
		public int RowCount => B?.Count ?? 0;
		public int DataRowCount => B?.Count ?? 0;
		public bool IsValidRowHandle(int rowHandle) => rowHandle >= 0 && rowHandle < RowCount;
		public int FocusedRowHandle
		{
			get => RowCount == 0 ? GridControl.InvalidRowHandle : B.Position;
			set { if (IsValidRowHandle(value)) B.Position = value; }
		}
		public int TopRowIndex
		{
			get => grid == null || RowCount == 0 ? 0 : Math.Max(0, grid.Grid.FirstDisplayedScrollingRowIndex);
			set { if (grid != null && value >= 0 && value < grid.Grid.Rows.Count) grid.Grid.FirstDisplayedScrollingRowIndex = value; }
		}
		/// <summary>
		/// Row handles, visible indexes and data source indexes are all one number here: a position
		/// in the binding's filtered and sorted list. DevExpress keeps a data source index as the
		/// row's place in the underlying source and gives group rows negative handles.
		/// </summary>
		public int GetRowHandle(int dataSourceIndex) => dataSourceIndex;
		public int GetDataSourceRowIndex(int rowHandle) => rowHandle;
		public int GetVisibleIndex(int rowHandle) => rowHandle;
		public int GetVisibleRowHandle(int visibleIndex) => visibleIndex;
		public object GetRow(int rowHandle) => IsValidRowHandle(rowHandle) ? B[rowHandle] : null;
		public DataRow GetDataRow(int rowHandle) => (GetRow(rowHandle) as DataRowView)?.Row;
		public DataRow GetFocusedDataRow() => GetDataRow(FocusedRowHandle);
		public int GetFocusedDataSourceRowIndex() => FocusedRowHandle < 0 ? -1 : FocusedRowHandle;
		public void RefreshRow(int rowHandle) { if (grid != null && rowHandle >= 0 && rowHandle < grid.Grid.Rows.Count) grid.Grid.InvalidateRow(rowHandle); }
		public void DeleteRow(int rowHandle) { if (IsValidRowHandle(rowHandle)) B.RemoveAt(rowHandle); }

		// ---- cells ----
		GridColumn FindColumn(string fieldName) => Columns.ColumnByFieldName(fieldName) ?? new GridColumn { FieldName = fieldName };
		PropertyDescriptor Property(string fieldName) => B == null || string.IsNullOrEmpty(fieldName) ? null : B.GetItemProperties(null)?.Find(fieldName, true);
		readonly Dictionary<object, Dictionary<string, object>> unbound = new Dictionary<object, Dictionary<string, object>>();
		public object GetRowCellValue(int rowHandle, string fieldName) => GetRowCellValue(rowHandle, FindColumn(fieldName));
		public object GetRowCellValue(int rowHandle, GridColumn column)
		{
			var row = GetRow(rowHandle);
			if (row == null || column == null) return null;
			var pd = Property(column.FieldName);
			if (pd != null) return pd.GetValue(row);
			if (column.UnboundType != DevExpress.Data.UnboundColumnType.Bound) return GetUnbound(row, rowHandle, column);
			return null;
		}
		object GetUnbound(object row, int rowHandle, GridColumn column)
		{
			var e = new CustomColumnDataEventArgs(column, rowHandle, row, null, true);
			CustomUnboundColumnData?.Invoke(this, e);
			// When the handler leaves Value null, a value set earlier through SetRowCellValue
			// comes back from the stub's own per-row store. DevExpress keeps no such store, so
			// unbound values there exist only in whatever data the handler keeps.
			if (e.Value == null && unbound.TryGetValue(row, out var d) && d.TryGetValue(column.FieldName ?? "", out var v)) return v;
			return e.Value;
		}
		public object GetListSourceRowCellValue(int listSourceRowIndex, string fieldName) => GetRowCellValue(listSourceRowIndex, fieldName);
		public object GetListSourceRowCellValue(int listSourceRowIndex, GridColumn column) => GetRowCellValue(listSourceRowIndex, column);
		public object GetFocusedRowCellValue(string fieldName) => GetRowCellValue(FocusedRowHandle, fieldName);
		public object GetFocusedRowCellValue(GridColumn column) => GetRowCellValue(FocusedRowHandle, column);
		public string GetRowCellDisplayText(int rowHandle, string fieldName) => GetRowCellDisplayText(rowHandle, FindColumn(fieldName));
		public string GetRowCellDisplayText(int rowHandle, GridColumn column)
		{
			var v = GetRowCellValue(rowHandle, column);
			var text = column.DisplayFormat.GetDisplayText(v);
			if (CustomColumnDisplayText != null)
			{
				var e = new CustomColumnDisplayTextEventArgs(column, v, text, GetDataSourceRowIndex(rowHandle));
				CustomColumnDisplayText(this, e); text = e.DisplayText;
			}
			return text;
		}
		public string GetFocusedDisplayText() => FocusedColumn == null ? "" : GetRowCellDisplayText(FocusedRowHandle, FocusedColumn);
		public void SetRowCellValue(int rowHandle, string fieldName, object value) { SetRowCellValue(rowHandle, FindColumn(fieldName), value); }
		public void SetRowCellValue(int rowHandle, GridColumn column, object value)
		{
			var row = GetRow(rowHandle);
			if (row == null || column == null) return;
			var pd = Property(column.FieldName);
			if (pd != null) pd.SetValue(row, value ?? (pd.PropertyType.IsValueType && !(row is DataRowView) ? Activator.CreateInstance(pd.PropertyType) : value ?? DBNull.Value));
			else
			{
				if (!unbound.TryGetValue(row, out var d)) unbound[row] = d = new Dictionary<string, object>();
				d[column.FieldName ?? ""] = value;
				CustomUnboundColumnData?.Invoke(this, new CustomColumnDataEventArgs(column, rowHandle, row, value, false));
			}
			RefreshRow(rowHandle);
			CellValueChanged?.Invoke(this, new CellValueChangedEventArgs(rowHandle, column, value));
		}

		// ---- selection ----
		public int SelectedRowsCount => GetSelectedRows().Length;
		public int[] GetSelectedRows()
		{
			var g = grid?.Grid;
			if (g != null && g.SelectedRows.Count > 0) return g.SelectedRows.Cast<DataGridViewRow>().Select(r => r.Index).OrderBy(i => i).ToArray();
			if (g != null && g.SelectedCells.Count > 0) return g.SelectedCells.Cast<DataGridViewCell>().Select(c => c.RowIndex).Distinct().OrderBy(i => i).ToArray();
			return FocusedRowHandle >= 0 ? new[] { FocusedRowHandle } : new int[0];
		}
		public void SelectRow(int rowHandle) { var g = grid?.Grid; if (g != null && rowHandle >= 0 && rowHandle < g.Rows.Count) g.Rows[rowHandle].Selected = true; }
		public void UnselectRow(int rowHandle) { var g = grid?.Grid; if (g != null && rowHandle >= 0 && rowHandle < g.Rows.Count) g.Rows[rowHandle].Selected = false; }
		public void ClearSelection() { grid?.Grid.ClearSelection(); }
		public void ClearSorting() { foreach (var c in Columns) c.ResetSortOrder(); SortInfo.Clear(); }
		internal void ColumnSortChanged(GridColumn column)
		{
			SortInfo.RemoveAll(i => i.Column == column);
			if (column.SortOrder != DevExpress.Data.ColumnSortOrder.None) SortInfo.Add(new GridColumnSortInfo(column, column.SortOrder));
			ApplySort();
		}
		// Clearing a shown view's columns already fills them again from the data.
		public void PopulateColumns() { Columns.Clear(); if (Columns.Count == 0) AutoPopulate(); }
		/// <summary>
		/// The argument is ignored and the columns come from the control's current binding, whereas
		/// DevExpress builds them from the source that is passed in.
		/// </summary>
		public void PopulateColumns(object dataSource) { PopulateColumns(); }

		// ---- events ----
		public event FocusedRowChangedEventHandler FocusedRowChanged;
		public event FocusedColumnChangedEventHandler FocusedColumnChanged;
		public event CellValueChangedEventHandler CellValueChanged;
		public event EventHandler ColumnFilterChanged;
		public event EventHandler RowCountChanged;
		/// <summary>
		/// The stub never raises CustomColumnSort or DragObjectStart; in DevExpress the first fires
		/// for columns sorted in Custom mode, and the second fires when the user starts dragging a
		/// column header.
		/// </summary>
		public event CustomColumnSortEventHandler CustomColumnSort;
		public event EventHandler StartSorting;
		public event EventHandler EndSorting;
		public event DevExpress.Data.SelectionChangedEventHandler SelectionChanged;
		public event CustomColumnDisplayTextEventHandler CustomColumnDisplayText;
		public event CustomColumnDataEventHandler CustomUnboundColumnData;
		public event DragObjectStartEventHandler DragObjectStart;
		protected void OnCellValueChanged(CellValueChangedEventArgs e) { CellValueChanged?.Invoke(this, e); }
		internal void RaiseColumnFilterChanged() { ColumnFilterChanged?.Invoke(this, EventArgs.Empty); }

		// ---- showing in the DataGridView ----
		int prevRow = GridControl.InvalidRowHandle, lastCount;
		bool refreshing;
		/// <summary>Reads the rows again as the real grid does: the focused row and column stay, and focus moves are told once, only where it really moved.</summary>
		internal void RefreshRows()
		{
			int row = FocusedRowHandle; var column = FocusedColumn; bool outer = !refreshing;
			refreshing = true;
			try { GridControl.Binding.ResetBindings(false); GridControl.ApplyView(); FocusedRowHandle = row; FocusedColumn = column; }
			finally { refreshing = !outer; }
			if (outer) { OnPositionChanged(this, EventArgs.Empty); OnCurrentCellChanged(this, EventArgs.Empty); }
		}
		internal override void Attach()
		{
			base.Attach();
			var g = GridControl.Grid;
			GridControl.Binding.PositionChanged += OnPositionChanged;
			GridControl.Binding.ListChanged += OnListChanged;
			g.CellValueChanged += OnCellValueChanged; g.SelectionChanged += OnSelectionChanged; g.CellFormatting += OnCellFormatting;
			g.CurrentCellChanged += OnCurrentCellChanged;
			g.CellMouseClick += OnCellMouseClick; g.CellMouseDoubleClick += OnCellMouseDoubleClick;
			g.DataError += OnDataError; g.CurrentCellDirtyStateChanged += OnDirty; g.ColumnHeaderMouseClick += OnHeaderClick;
		}
		internal override void Detach()
		{
			base.Detach();
			var g = GridControl?.Grid;
			if (g == null) return;
			GridControl.Binding.PositionChanged -= OnPositionChanged;
			GridControl.Binding.ListChanged -= OnListChanged;
			g.CellValueChanged -= OnCellValueChanged; g.SelectionChanged -= OnSelectionChanged; g.CellFormatting -= OnCellFormatting;
			g.CurrentCellChanged -= OnCurrentCellChanged;
			g.CellMouseClick -= OnCellMouseClick; g.CellMouseDoubleClick -= OnCellMouseDoubleClick;
			g.DataError -= OnDataError; g.CurrentCellDirtyStateChanged -= OnDirty; g.ColumnHeaderMouseClick -= OnHeaderClick;
		}
		void OnPositionChanged(object s, EventArgs e)
		{
			int now = FocusedRowHandle;
			if (now == prevRow || refreshing) return;
			var a = new FocusedRowChangedEventArgs(prevRow, now);
			prevRow = now;
			FocusedRowChanged?.Invoke(this, a);
		}
		void OnListChanged(object s, ListChangedEventArgs e)
		{
			ruleRows.Clear();
			if (RowCount != lastCount) { lastCount = RowCount; RowCountChanged?.Invoke(this, EventArgs.Empty); }
			if (e.ListChangedType == ListChangedType.Reset || e.ListChangedType == ListChangedType.PropertyDescriptorChanged) OnPositionChanged(s, e);
		}
		GridColumn ColumnAt(int index) => index >= 0 && index < GridControl.Grid.Columns.Count ? GridControl.Grid.Columns[index].Tag as GridColumn : null;
		void OnCellValueChanged(object s, DataGridViewCellEventArgs e)
		{
			if (e.RowIndex < 0) return;
			var c = ColumnAt(e.ColumnIndex);
			if (c != null) CellValueChanged?.Invoke(this, new CellValueChangedEventArgs(e.RowIndex, c, GridControl.Grid[e.ColumnIndex, e.RowIndex].Value));
		}
		void OnDirty(object s, EventArgs e) { var g = GridControl.Grid; if (g.IsCurrentCellDirty && g.CurrentCell is DataGridViewCheckBoxCell) g.CommitEdit(DataGridViewDataErrorContexts.Commit); }
		void OnDataError(object s, DataGridViewDataErrorEventArgs e) { e.ThrowException = false; }
		void OnSelectionChanged(object s, EventArgs e) { if (OptionsSelection.MultiSelect) SelectionChanged?.Invoke(this, new DevExpress.Data.SelectionChangedEventArgs(CollectionChangeAction.Refresh, FocusedRowHandle)); }
		GridColumn lastFocusedColumn;
		void OnCurrentCellChanged(object s, EventArgs e)
		{
			var c = FocusedColumn;
			if (c == lastFocusedColumn || refreshing) return;
			var a = new FocusedColumnChangedEventArgs(lastFocusedColumn, c);
			lastFocusedColumn = c;
			FocusedColumnChanged?.Invoke(this, a);
		}
		/// <summary>
		/// Raised as a pair on each header click, whether or not the order changes, and this code
		/// does no sorting between them; DevExpress raises them around the view's own re-sorting.
		/// </summary>
		void OnHeaderClick(object s, DataGridViewCellMouseEventArgs e) { StartSorting?.Invoke(this, EventArgs.Empty); EndSorting?.Invoke(this, EventArgs.Empty); }
		void OnCellMouseClick(object s, DataGridViewCellMouseEventArgs e) { if (e.RowIndex >= 0) OnRowClicked(e.RowIndex, ColumnAt(e.ColumnIndex), e, 1); }
		void OnCellMouseDoubleClick(object s, DataGridViewCellMouseEventArgs e) { if (e.RowIndex >= 0) OnRowClicked(e.RowIndex, ColumnAt(e.ColumnIndex), e, 2); }
		internal virtual void OnRowClicked(int rowHandle, GridColumn column, MouseEventArgs e, int clicks) { }
		void OnCellFormatting(object s, DataGridViewCellFormattingEventArgs e)
		{
			if (e.RowIndex < 0) return;
			var c = ColumnAt(e.ColumnIndex);
			if (c == null) return;
			if (c.UnboundType != DevExpress.Data.UnboundColumnType.Bound && string.IsNullOrEmpty(GridControl.Grid.Columns[e.ColumnIndex].DataPropertyName))
				e.Value = GetRowCellValue(e.RowIndex, c);
			if (CustomColumnDisplayText != null && !(e.Value is bool))
			{
				var v = GetRowCellValue(e.RowIndex, c);
				var a = new CustomColumnDisplayTextEventArgs(c, v, c.DisplayFormat.GetDisplayText(v), e.RowIndex);
				CustomColumnDisplayText(this, a);
				e.Value = a.DisplayText; e.FormattingApplied = true;
			}
			var app = new AppearanceObject();
			app.Assign(c.AppearanceCell);
			ApplyFormatRules(e.RowIndex, c, app);
			OnCellStyle(e.RowIndex, c, app);
			if (app.Options.UseBackColor) e.CellStyle.BackColor = app.BackColor;
			if (app.Options.UseForeColor) e.CellStyle.ForeColor = app.ForeColor;
			if (app.UsedFont != null) e.CellStyle.Font = app.UsedFont;
		}
		internal virtual void OnCellStyle(int rowHandle, GridColumn column, AppearanceObject appearance) { }

		// ---- criteria (DevExpress filter syntax) on DataView rows ----
		/// <summary>Turns the criteria the code writes (StartsWith([c], 'x'), != ?, ...) into DataView RowFilter syntax.</summary>
		internal static string ToRowFilter(string criteria)
		{
			var s = criteria ?? "";
			foreach (var f in new[] { ("StartsWith", "{1}*"), ("EndsWith", "*{1}"), ("Contains", "*{1}*") })
				s = System.Text.RegularExpressions.Regex.Replace(s, f.Item1 + @"\(\s*(\[[^\]]+\])\s*,\s*'([^']*)'\s*\)", m => m.Groups[1].Value + " LIKE '" + string.Format(f.Item2, null, m.Groups[2].Value) + "'", System.Text.RegularExpressions.RegexOptions.IgnoreCase);
			s = System.Text.RegularExpressions.Regex.Replace(s, @"IsNullOrEmpty\(\s*(\[[^\]]+\])\s*\)", "($1 IS NULL OR $1 = '')", System.Text.RegularExpressions.RegexOptions.IgnoreCase);
			s = System.Text.RegularExpressions.Regex.Replace(s, @"(!=|<>)\s*\?", " IS NOT NULL");
			s = System.Text.RegularExpressions.Regex.Replace(s, @"==?\s*\?", " IS NULL");
			return s.Replace("!=", "<>").Replace("==", "=");
		}
		readonly Dictionary<string, HashSet<DataRow>> ruleRows = new Dictionary<string, HashSet<DataRow>>();
		void ApplyFormatRules(int rowHandle, GridColumn column, AppearanceObject appearance)
		{
			var row = FormatRules.Count == 0 ? null : GetDataRow(rowHandle);
			if (row == null) return;
			foreach (var r in FormatRules)
			{
				// Only expression rules are applied. Any other rule type, such as the data-bar
				// rules DevExpress draws, is skipped here.
				if (!(r.Rule is DevExpress.XtraEditors.FormatConditionRuleExpression x) || (!r.ApplyToRow && r.Column != column)) continue;
				if (!ruleRows.TryGetValue(x.Expression, out var rows))
				{
					rows = new HashSet<DataRow>();
					try { foreach (DataRowView v in new DataView(row.Table, ToRowFilter(x.Expression), "", DataViewRowState.CurrentRows)) rows.Add(v.Row); }
					catch (Exception) { }
					ruleRows[x.Expression] = rows;
				}
				if (!rows.Contains(row)) continue;
				appearance.Overlay(x.Appearance);
			}
		}

		internal void AutoPopulate()
		{
			var props = GridControl?.Binding.GetItemProperties(null);
			if (props == null) return;
			int i = 0;
			foreach (PropertyDescriptor p in props)
				if (p.PropertyType != typeof(System.Collections.IList) && !typeof(IBindingList).IsAssignableFrom(p.PropertyType))
					Columns.Add(new GridColumn { FieldName = p.Name, Caption = p.DisplayName, Visible = true, VisibleIndex = i++ });
			AutoPopulated = true;
		}
		internal virtual bool EditableView => OptionsBehavior.Editable;
		internal virtual bool ShowHeaders => true;
		internal virtual bool AutoWidth => true;
		internal virtual bool ShowIndicator => false;
		internal virtual bool MultiSelect => OptionsSelection.MultiSelect;
		bool applying;
		internal void ColumnsChanged() { if (!applying && GridControl != null && GridControl.MainView == this) GridControl.ApplyView(); }
		internal void ApplyColumns()
		{
			if (applying) return;
			applying = true;
			try { ApplyColumnsCore(); } finally { applying = false; }
		}
		void ApplyColumnsCore()
		{
			var g = GridControl.Grid;
			if (Columns.Count == 0 || AutoPopulated && GridControl.Binding.GetItemProperties(null)?.Count > 0 && Columns.All(c => Property(c.FieldName) == null)) { Columns.Clear(); AutoPopulate(); }
			g.AutoGenerateColumns = false;
			g.Columns.Clear();
			foreach (var c in Columns.Where(c => c.Visible).OrderBy(c => c.VisibleIndex < 0 ? int.MaxValue : c.VisibleIndex))
			{
				var pd = Property(c.FieldName);
				DataGridViewColumn dc = pd != null && (pd.PropertyType == typeof(bool) || pd.PropertyType == typeof(bool?)) ? (DataGridViewColumn)new DataGridViewCheckBoxColumn() : new DataGridViewTextBoxColumn();
				dc.DataPropertyName = pd != null ? pd.Name : "";
				dc.HeaderText = string.IsNullOrEmpty(c.Caption) ? c.FieldName : c.Caption;
				dc.Name = string.IsNullOrEmpty(c.Name) ? c.FieldName : c.Name;
				dc.Tag = c;
				if (c.Width > 0) { if (AutoWidth) dc.FillWeight = Math.Min(c.Width, 10000); else dc.Width = c.Width; }
				dc.ReadOnly = !EditableView || !c.OptionsColumn.AllowEdit || pd == null || pd.IsReadOnly;
				// Patterns with braces, such as "{0:n2}", are not passed to the DataGridView, so
				// those cells show the raw value unless a CustomColumnDisplayText handler is set;
				// DevExpress accepts both forms.
				if (!string.IsNullOrEmpty(c.DisplayFormat.FormatString) && !c.DisplayFormat.FormatString.Contains("{")) dc.DefaultCellStyle.Format = c.DisplayFormat.FormatString;
				// Only Left freezes a column; Right is ignored, whereas DevExpress pins such
				// columns to the right edge.
				if (c.Fixed == FixedStyle.Left) dc.Frozen = true;
				g.Columns.Add(dc);
			}
			g.AutoSizeColumnsMode = AutoWidth ? DataGridViewAutoSizeColumnsMode.Fill : DataGridViewAutoSizeColumnsMode.None;
			g.ReadOnly = !EditableView;
			g.ColumnHeadersVisible = ShowHeaders;
			g.RowHeadersVisible = ShowIndicator;
			g.MultiSelect = MultiSelect;
			ApplyFilter();
			ApplySort();
		}

		/// <summary>Keeps the columns' field, caption, width and place in a small XML file.</summary>
		public void SaveLayoutToXml(string xmlFile)
		{
			using (var w = System.Xml.XmlWriter.Create(xmlFile, new System.Xml.XmlWriterSettings { Indent = true }))
			{
				w.WriteStartElement("Layout");
				foreach (var c in Columns)
				{
					w.WriteStartElement("Column");
					w.WriteAttributeString("FieldName", c.FieldName); w.WriteAttributeString("Caption", c.Caption ?? "");
					w.WriteAttributeString("Width", c.Width.ToString()); w.WriteAttributeString("VisibleIndex", c.VisibleIndex.ToString());
					w.WriteEndElement();
				}
				w.WriteEndElement();
			}
		}
		/// <summary>
		/// Reads only the Column elements this stub writes. A layout saved by DevExpress uses other
		/// elements and attributes, and a missing Width or VisibleIndex reaches int.Parse as an
		/// empty string, which throws.
		/// </summary>
		public void RestoreLayoutFromXml(string xmlFile)
		{
			var doc = new System.Xml.XmlDocument();
			doc.Load(xmlFile);
			foreach (System.Xml.XmlElement e in doc.DocumentElement.ChildNodes)
			{
				var c = Columns.ColumnByFieldName(e.GetAttribute("FieldName")) ?? Columns.AddField(e.GetAttribute("FieldName"));
				c.Caption = e.GetAttribute("Caption");
				c.Width = int.Parse(e.GetAttribute("Width"));
				c.VisibleIndex = int.Parse(e.GetAttribute("VisibleIndex"));
			}
		}
		/// <summary>Writes the visible columns and rows as a one-sheet Office Open XML workbook (text cells).</summary>
		public void ExportToXlsx(string filePath)
		{
			var cols = VisibleColumns.ToList();
			var rows = new List<IEnumerable<string>> { cols.Select(c => c.GetCaption()) };
			for (int i = 0; i < RowCount; i++) { int r = i; rows.Add(cols.Select(c => GetRowCellDisplayText(r, c))); }
			string X(string s) => System.Security.SecurityElement.Escape(s ?? "");
			var sheet = new System.Text.StringBuilder("<?xml version=\"1.0\" encoding=\"UTF-8\"?><worksheet xmlns=\"http://schemas.openxmlformats.org/spreadsheetml/2006/main\"><sheetData>");
			foreach (var r in rows) sheet.Append("<row>").Append(string.Concat(r.Select(v => "<c t=\"inlineStr\"><is><t>" + X(v) + "</t></is></c>"))).Append("</row>");
			sheet.Append("</sheetData></worksheet>");
			var parts = new Dictionary<string, string>
			{
				["[Content_Types].xml"] = "<?xml version=\"1.0\" encoding=\"UTF-8\"?><Types xmlns=\"http://schemas.openxmlformats.org/package/2006/content-types\"><Default Extension=\"rels\" ContentType=\"application/vnd.openxmlformats-package.relationships+xml\"/><Default Extension=\"xml\" ContentType=\"application/xml\"/><Override PartName=\"/xl/workbook.xml\" ContentType=\"application/vnd.openxmlformats-officedocument.spreadsheetml.sheet.main+xml\"/><Override PartName=\"/xl/worksheets/sheet1.xml\" ContentType=\"application/vnd.openxmlformats-officedocument.spreadsheetml.worksheet+xml\"/></Types>",
				["_rels/.rels"] = "<?xml version=\"1.0\" encoding=\"UTF-8\"?><Relationships xmlns=\"http://schemas.openxmlformats.org/package/2006/relationships\"><Relationship Id=\"rId1\" Type=\"http://schemas.openxmlformats.org/officeDocument/2006/relationships/officeDocument\" Target=\"xl/workbook.xml\"/></Relationships>",
				["xl/workbook.xml"] = "<?xml version=\"1.0\" encoding=\"UTF-8\"?><workbook xmlns=\"http://schemas.openxmlformats.org/spreadsheetml/2006/main\" xmlns:r=\"http://schemas.openxmlformats.org/officeDocument/2006/relationships\"><sheets><sheet name=\"Sheet1\" sheetId=\"1\" r:id=\"rId1\"/></sheets></workbook>",
				["xl/_rels/workbook.xml.rels"] = "<?xml version=\"1.0\" encoding=\"UTF-8\"?><Relationships xmlns=\"http://schemas.openxmlformats.org/package/2006/relationships\"><Relationship Id=\"rId1\" Type=\"http://schemas.openxmlformats.org/officeDocument/2006/relationships/worksheet\" Target=\"worksheets/sheet1.xml\"/></Relationships>",
				["xl/worksheets/sheet1.xml"] = sheet.ToString()
			};
			using (var fs = File.Create(filePath))
			using (var zip = new System.IO.Compression.ZipArchive(fs, System.IO.Compression.ZipArchiveMode.Create))
				foreach (var p in parts)
					using (var w = new StreamWriter(zip.CreateEntry(p.Key).Open())) w.Write(p.Value);
		}

		internal void ExportCsv(string filePath, string separator)
		{
			var cols = VisibleColumns.ToList();
			using (var w = new StreamWriter(filePath))
			{
				w.WriteLine(string.Join(separator, cols.Select(c => Quote(string.IsNullOrEmpty(c.Caption) ? c.FieldName : c.Caption))));
				for (int i = 0; i < RowCount; i++) w.WriteLine(string.Join(separator, cols.Select(c => Quote(GetRowCellDisplayText(i, c)))));
			}
		}
		static string Quote(string s) => "\"" + (s ?? "").Replace("\"", "\"\"") + "\"";
	}

	public class ViewColumnFilterInfo
	{
		public ViewColumnFilterInfo(GridColumn column, ColumnFilterInfo filter) { Column = column; Filter = filter; }
		public GridColumn Column { get; }
		public ColumnFilterInfo Filter { get; }
	}
	/// <summary>The view's filter as a list of column filters, kept as its ActiveFilterString (ANDed).</summary>
	public class ViewFilter
	{
		readonly ColumnView view;
		internal ViewFilter(ColumnView view) { this.view = view; }
		public void Add(ViewColumnFilterInfo filterInfo)
		{
			var f = filterInfo?.Filter?.FilterString;
			if (string.IsNullOrEmpty(f)) return;
			view.ActiveFilterString = view.ActiveFilterString == "" ? f : "(" + view.ActiveFilterString + ") AND (" + f + ")";
		}
		public void Clear() { view.ActiveFilterString = ""; }
	}

	// ---- options ----
	public class ColumnViewOptionsBehavior
	{
		public bool Editable { get; set; } = true;
		public bool AllowAddRows { get; set; }
		public bool AllowDeleteRows { get; set; }
		public bool AllowExpandCollapse { get; set; } = true;
		public bool AutoUpdateTotalSummary { get; set; } = true;
		public bool AllowMousePanning { get; set; }
		public bool AllowPixelScrolling { get; set; }
		public bool AutoExpandAllGroups { get; set; }
	}
	public class ColumnViewOptionsSelection
	{
		public bool MultiSelect { get; set; }
		public bool EnableAppearanceFocusedCell { get; set; } = true;
		public bool EnableAppearanceFocusedRow { get; set; } = true;
		public bool EnableAppearanceHotTrackedRow { get; set; }
	}
	public class ColumnViewOptionsFilter
	{
		public bool AllowFilterEditor { get; set; } = true;
		public bool AllowColumnMRUFilterList { get; set; } = true;
		public bool AllowMRUFilterList { get; set; } = true;
		public bool AllowFilterIncrementalSearch { get; set; }
		public DefaultBoolean AllowMultiSelectInCheckedFilterPopup { get; set; }
		public bool FilterEditorUseMenuForOperandsAndOperators { get; set; }
		public bool ShowAllTableValuesInCheckedFilterPopup { get; set; }
	}
	public class ColumnViewOptionsFind
	{
		public bool AlwaysVisible { get; set; }
		public DevExpress.Data.Filtering.FilterCondition Condition { get; set; }
		public bool AllowFindPanel { get; set; } = true;
	}
	public class ViewPrintOptionsBase
	{
		public bool AutoWidth { get; set; } = true;
	}

	public enum ShowFilterPanelMode { Default, ShowAlways, Never }
	public enum ScrollVisibility { Never, Always, Auto, Horizontal, Vertical, Both }

	// ---- event args ----
	public class FocusedRowChangedEventArgs : EventArgs
	{
		public FocusedRowChangedEventArgs(int prevFocusedRowHandle, int focusedRowHandle) { PrevFocusedRowHandle = prevFocusedRowHandle; FocusedRowHandle = focusedRowHandle; }
		public int PrevFocusedRowHandle { get; }
		public int FocusedRowHandle { get; }
	}
	public delegate void FocusedRowChangedEventHandler(object sender, FocusedRowChangedEventArgs e);
	public class FocusedColumnChangedEventArgs : EventArgs
	{
		public FocusedColumnChangedEventArgs(GridColumn prevFocusedColumn, GridColumn focusedColumn) { PrevFocusedColumn = prevFocusedColumn; FocusedColumn = focusedColumn; }
		public GridColumn PrevFocusedColumn { get; }
		public GridColumn FocusedColumn { get; }
	}
	public delegate void FocusedColumnChangedEventHandler(object sender, FocusedColumnChangedEventArgs e);
	public class CellValueChangedEventArgs : EventArgs
	{
		public CellValueChangedEventArgs(int rowHandle, GridColumn column, object value) { RowHandle = rowHandle; Column = column; Value = value; }
		public int RowHandle { get; }
		public GridColumn Column { get; }
		public object Value { get; }
	}
	public delegate void CellValueChangedEventHandler(object sender, CellValueChangedEventArgs e);
	public class CustomColumnDisplayTextEventArgs : EventArgs
	{
		public CustomColumnDisplayTextEventArgs(GridColumn column, object value, string displayText, int listSourceRowIndex) { Column = column; Value = value; DisplayText = displayText; ListSourceRowIndex = listSourceRowIndex; }
		public GridColumn Column { get; }
		public object Value { get; }
		public string DisplayText { get; set; }
		public int ListSourceRowIndex { get; }
	}
	public delegate void CustomColumnDisplayTextEventHandler(object sender, CustomColumnDisplayTextEventArgs e);
	public class CustomColumnDataEventArgs : EventArgs
	{
		public CustomColumnDataEventArgs(GridColumn column, int listSourceRowIndex, object row, object value, bool isGetData) { Column = column; ListSourceRowIndex = listSourceRowIndex; Row = row; Value = value; IsGetData = isGetData; }
		public GridColumn Column { get; }
		public int ListSourceRowIndex { get; }
		public object Row { get; }
		public object Value { get; set; }
		public bool IsGetData { get; }
	}
	public delegate void CustomColumnDataEventHandler(object sender, CustomColumnDataEventArgs e);
	public class DragObjectStartEventArgs : EventArgs { }
	public delegate void DragObjectStartEventHandler(object sender, DragObjectStartEventArgs e);
	public class RowObjectCustomDrawEventArgs : EventArgs
	{
		public int RowHandle { get; set; }
		public Rectangle Bounds { get; set; }
		public AppearanceObject Appearance { get; } = new AppearanceObject();
		public bool Handled { get; set; }
		public DevExpress.Utils.Drawing.GraphicsCache Cache { get; set; }
	}
	public delegate void RowObjectCustomDrawEventHandler(object sender, RowObjectCustomDrawEventArgs e);
	public class RowCellCustomDrawEventArgs : EventArgs
	{
		public GridColumn Column { get; set; }
		public object CellValue { get; set; }
		public Graphics Graphics { get; set; }
		public Rectangle Bounds { get; set; }
		public AppearanceObject Appearance { get; } = new AppearanceObject();
		public bool Handled { get; set; }
		/// <summary>
		/// Empty here, so no default painting happens, whereas DevExpress draws the cell as it
		/// normally would.
		/// </summary>
		public void DefaultDraw() { }
	}
	public delegate void RowCellCustomDrawEventHandler(object sender, RowCellCustomDrawEventArgs e);
	public class CustomColumnSortEventArgs : EventArgs
	{
		public GridColumn Column { get; set; }
		public object Value1 { get; set; }
		public object Value2 { get; set; }
		public int Result { get; set; }
		public bool Handled { get; set; }
	}
	public delegate void CustomColumnSortEventHandler(object sender, CustomColumnSortEventArgs e);
}
