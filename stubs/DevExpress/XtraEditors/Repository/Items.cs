// Stand-in for DevExpress DevExpress.XtraEditors.Repository (not served by any registry): called members only, on Windows Forms.
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data;
using System.Drawing;
using System.Windows.Forms;
using DevExpress.Utils;
using DevExpress.XtraEditors.Controls;

namespace DevExpress.XtraEditors.Repository
{
	public enum TimeEditStyle { SpinButtons, TouchUI }
	public enum CalendarView { Default, Classic, Vista, TouchUI, Fluent }
	public enum VistaCalendarViewStyle { Default, MonthView, YearView, YearsGroupView, CenturyView, QuarterView }
	public enum ProgressViewStyle { Broken, Solid }

	public class RepositoryItemCheckEdit : RepositoryItem
	{
		string caption = "";
		bool allowGrayed;
		public string Caption { get => caption; set { caption = value ?? ""; Changed(); } }
		public bool AllowGrayed { get => allowGrayed; set { allowGrayed = value; Changed(); } }
		public object ValueChecked { get; set; } = true;
		public object ValueUnchecked { get; set; } = false;
		public object ValueGrayed { get; set; }
		public HorzAlignment GlyphAlignment { get; set; }
		public CheckStyles CheckStyle { get; set; }
		public CheckBoxOptions CheckBoxOptions { get; } = new CheckBoxOptions();
		public CheckEditImageOptions ImageOptions { get; } = new CheckEditImageOptions();
		public override BaseEdit CreateEditor() => new CheckEdit();
		/// <summary>
		/// Nothing raises these two events in this stub, because a field-like event can be raised
		/// only inside its declaring class and this class never does. DevExpress raises them when
		/// the check state of an editor that uses this item changes.
		/// </summary>
		public event EventHandler CheckedChanged;
		public event EventHandler CheckStateChanged;
	}
	public class CheckBoxOptions { public CheckBoxStyle Style { get; set; } public Color SvgColorChecked { get; set; } public Color SvgColorUnchecked { get; set; } }
	public class CheckEditImageOptions : ImageOptions { public Image ImageChecked { get; set; } public Image ImageUnchecked { get; set; } public Image ImageGrayed { get; set; } public Utils.Svg.SvgImage SvgImageChecked { get; set; } public Utils.Svg.SvgImage SvgImageUnchecked { get; set; } }

	public class RepositoryItemMemoEdit : RepositoryItemTextEdit
	{
		bool wordWrap = true; ScrollBars scrollBars = ScrollBars.Vertical; bool acceptsTab;
		public bool WordWrap { get => wordWrap; set { wordWrap = value; Changed(); } }
		public ScrollBars ScrollBars { get => scrollBars; set { scrollBars = value; Changed(); } }
		public bool AcceptsTab { get => acceptsTab; set { acceptsTab = value; Changed(); } }
		public bool AcceptsReturn { get; set; } = true;
		public int LinesCount { get; set; }
		public override BaseEdit CreateEditor() => new MemoEdit();
	}

	public class RepositoryItemButtonEdit : RepositoryItemTextEdit
	{
		public EditorButtonCollection Buttons { get; } = new EditorButtonCollection();
		public BorderStyles ButtonsStyle { get; set; }
		public event ButtonPressedEventHandler ButtonClick;
		public event ButtonPressedEventHandler ButtonPressed;
		/// <summary>
		/// The stub raises ButtonPressed and then ButtonClick together from one call. DevExpress
		/// raises ButtonPressed when a button is pushed down and ButtonClick when it is clicked.
		/// </summary>
		internal void RaiseButtonClick(object sender, ButtonPressedEventArgs e) { ButtonPressed?.Invoke(sender, e); ButtonClick?.Invoke(sender, e); }
		public override BaseEdit CreateEditor() => new ButtonEdit();
	}

	public class RepositoryItemPopupBase : RepositoryItemButtonEdit
	{
		public PopupBorderStyles PopupBorderStyle { get; set; }
		public ShowDropDown ShowDropDown { get; set; } = ShowDropDown.SingleClick;
		public bool CloseOnOuterMouseClick { get; set; } = true;
		public event CancelEventHandler QueryPopUp;
		/// <summary>
		/// Popup, Closed and CloseUp are never raised in this stub. DevExpress raises them when the
		/// dropdown of an editor that uses this item opens and closes.
		/// </summary>
		public event EventHandler Popup;
		public event ClosedEventHandler Closed;
		public event CloseUpEventHandler CloseUp;
		internal void RaiseQueryPopUp(object sender, CancelEventArgs e) { QueryPopUp?.Invoke(sender, e); }
	}

	public class RepositoryItemComboBox : RepositoryItemPopupBase
	{
		public ComboBoxItemCollection Items { get; } = new ComboBoxItemCollection();
		public override void Assign(RepositoryItem item)
		{
			base.Assign(item);
			if (item is RepositoryItemComboBox c && c.Items != Items) { Items.Clear(); Items.AddRange(new List<object>(c.Items)); }
		}
		public int DropDownRows { get; set; } = 7;
		public AppearanceObject AppearanceDropDown { get; } = new AppearanceObject();
		public bool AutoComplete { get; set; } = true;
		public bool Sorted { get; set; }
		public HighlightStyle HighlightedItemStyle { get; set; }
		/// <summary>
		/// Neither event is raised in this stub. DevExpress raises them when the selection of an
		/// editor that uses this item changes.
		/// </summary>
		public event EventHandler SelectedIndexChanged;
		public event EventHandler SelectedValueChanged;
		public override BaseEdit CreateEditor() => new ComboBoxEdit();
	}
	public enum HighlightStyle { Default, Standard, Skinned }

	public class RepositoryItemImageComboBox : RepositoryItemComboBox
	{
		public new ImageComboBoxItemCollection Items { get; } = new ImageComboBoxItemCollection();
		public object SmallImages { get; set; }
		public object LargeImages { get; set; }
		public HorzAlignment GlyphAlignment { get; set; }
		public override string GetDisplayText(FormatInfo format, object editValue)
		{
			foreach (var o in Items) if (o is ImageComboBoxItem i && Equals(i.Value, editValue)) return i.Description;
			return base.GetDisplayText(format, editValue);
		}
		public override BaseEdit CreateEditor() => new ImageComboBoxEdit();
	}

	/// <summary>Common data part of lookup editors: rows of DataSource, ValueMember and DisplayMember.</summary>
	public class RepositoryItemLookUpEditBase : RepositoryItemPopupBase
	{
		object dataSource;
		public object DataSource { get => dataSource; set { dataSource = value; Changed(); } }
		public string DisplayMember { get; set; } = "";
		public string ValueMember { get; set; } = "";
		public string KeyMember { get; set; } = "";
		public int DropDownRows { get; set; } = 7;
		public override void Assign(RepositoryItem item)
		{
			base.Assign(item);
			if (item is RepositoryItemLookUpEditBase l) { DataSource = l.DataSource; DisplayMember = l.DisplayMember; ValueMember = l.ValueMember; KeyMember = l.KeyMember; NullText = l.NullText; }
		}
		internal static object GetField(object row, string field)
		{
			if (string.IsNullOrEmpty(field)) return row;
			if (row is DataRowView v) return v.Row.Table.Columns.Contains(field) ? v[field] : null;
			if (row is DataRow r) return r.Table.Columns.Contains(field) ? r[field] : null;
			var p = TypeDescriptor.GetProperties(row)[field];
			return p?.GetValue(row);
		}
		/// <summary>The rows of the data source, as a list.</summary>
		internal IList<object> Rows()
		{
			var list = new List<object>();
			object src = dataSource;
			if (src is DataSet ds && ds.Tables.Count > 0) src = ds.Tables[0];
			if (src is DataTable t) src = t.DefaultView;
			if (src is IListSource ls) src = ls.GetList();
			if (src is IEnumerable e) foreach (var o in e) list.Add(o);
			return list;
		}
		public object GetDataSourceRowByKeyValue(object keyValue)
		{
			foreach (var r in Rows()) { var v = GetField(r, ValueMember); if (Equals(v, keyValue) || (v != null && keyValue != null && Convert.ToString(v) == Convert.ToString(keyValue))) return r; }
			return null;
		}
		public object GetDataSourceRowByDisplayValue(object displayValue)
		{
			foreach (var r in Rows()) if (Convert.ToString(GetField(r, DisplayMember)) == Convert.ToString(displayValue)) return r;
			return null;
		}
		public int GetDataSourceRowIndex(string fieldName, object value)
		{
			var rows = Rows();
			for (int i = 0; i < rows.Count; i++) { var v = GetField(rows[i], fieldName); if (Equals(v, value) || (v != null && value != null && Convert.ToString(v) == Convert.ToString(value))) return i; }
			return -1;
		}
		public object GetDataSourceValue(string fieldName, int rowIndex) { var rows = Rows(); return rowIndex >= 0 && rowIndex < rows.Count ? GetField(rows[rowIndex], fieldName) : null; }
		public object GetKeyValueByDisplayText(string displayText) { var r = GetDataSourceRowByDisplayValue(displayText); return r == null ? null : GetField(r, ValueMember); }
		public override string GetDisplayText(FormatInfo format, object editValue)
		{
			var row = editValue == null ? null : GetDataSourceRowByKeyValue(editValue);
			if (row != null) return base.GetDisplayText(format, GetField(row, DisplayMember));
			return base.GetDisplayText(format, editValue);
		}
	}

	public class RepositoryItemLookUpEdit : RepositoryItemLookUpEditBase
	{
		public LookUpColumnInfoCollection Columns { get; } = new LookUpColumnInfoCollection();
		public AppearanceObject AppearanceDropDown { get; } = new AppearanceObject();
		public AppearanceObject AppearanceDropDownHeader { get; } = new AppearanceObject();
		public bool ShowHeader { get; set; } = true;
		public bool ShowFooter { get; set; } = true;
		public bool ShowLines { get; set; } = true;
		public int SortColumnIndex { get; set; }
		public SearchMode SearchMode { get; set; }
		public BestFitMode BestFitMode { get; set; }
		public event GetNotInListValueEventHandler GetNotInListValue;
		/// <summary>A value with no row in the data source shows what GetNotInListValue gives for it.</summary>
		public override string GetDisplayText(FormatInfo format, object editValue)
		{
			if (GetNotInListValue != null && editValue != null && !(editValue is DBNull) && GetDataSourceRowByKeyValue(editValue) == null)
			{
				// The stub raises GetNotInListValue for an edit value that has no matching row,
				// passing DisplayMember and row index -1, and shows the returned Value as text.
				// DevExpress raises it to get values for fields that the data source lacks.
				var e = new GetNotInListValueEventArgs(DisplayMember, -1);
				GetNotInListValue(this, e);
				if (e.Value != null) return Convert.ToString(e.Value);
			}
			return base.GetDisplayText(format, editValue);
		}
		public void PopulateColumns()
		{
			Columns.Clear();
			var rows = Rows();
			if (rows.Count > 0) foreach (PropertyDescriptor p in TypeDescriptor.GetProperties(rows[0])) Columns.Add(new LookUpColumnInfo(p.Name));
			else if (DataSource is DataTable t) foreach (DataColumn c in t.Columns) Columns.Add(new LookUpColumnInfo(c.ColumnName));
		}
		/// <summary>
		/// Does nothing in this stub. In DevExpress it finishes the item's initialization so that
		/// its data source can be used at once.
		/// </summary>
		public void ForceInitialize() { }
		public override BaseEdit CreateEditor() => new LookUpEdit();
	}
	public enum SearchMode { OnlyInPopup, AutoComplete, AutoFilter, AutoSearch }
	public enum BestFitMode { None, BestFit, BestFitResizePopup }

	public class RepositoryItemDateEdit : RepositoryItemPopupBase
	{
		public RepositoryItemDateEdit() { DisplayFormat.FormatType = FormatType.DateTime; DisplayFormat.FormatString = "d"; EditFormat.FormatType = FormatType.DateTime; EditFormat.FormatString = "d"; }
		public DateTime MinValue { get; set; }
		public DateTime MaxValue { get; set; }
		public RepositoryItemTimeEdit CalendarTimeProperties { get; } = new RepositoryItemTimeEdit();
		public CalendarView CalendarView { get; set; }
		public VistaCalendarViewStyle VistaCalendarViewStyle { get; set; }
		public DefaultBoolean VistaDisplayMode { get; set; }
		public bool ShowToday { get; set; } = true;
		public DefaultBoolean HighlightTodayCell { get; set; }
		public DayOfWeek FirstDayOfWeek { get; set; }
		public override BaseEdit CreateEditor() => new DateEdit();
	}

	public class RepositoryItemTimeEdit : RepositoryItemButtonEdit
	{
		public TimeEditStyle TimeEditStyle { get; set; }
		public PopupBorderStyles PopupBorderStyle { get; set; }
		public override BaseEdit CreateEditor() => new TimeEdit();
	}

	public class RepositoryItemSpinEdit : RepositoryItemButtonEdit
	{
		public decimal MinValue { get; set; }
		public decimal MaxValue { get; set; }
		public decimal Increment { get; set; } = 1m;
		public override BaseEdit CreateEditor() => new SpinEdit();
	}

	public class RepositoryItemCalcEdit : RepositoryItemPopupBase
	{
		public int Precision { get; set; } = 6;
		public override BaseEdit CreateEditor() => new CalcEdit();
	}

	public class RepositoryItemColorEdit : RepositoryItemPopupBase
	{
		public Color AutomaticColor { get; set; }
		public ColorText ColorText { get; set; }
		public override BaseEdit CreateEditor() => new ColorEdit();
	}
	public enum ColorText { Native, Integer }
	public class RepositoryItemColorPickEdit : RepositoryItemColorEdit
	{
		public override BaseEdit CreateEditor() => new ColorPickEdit();
	}

	public class RepositoryItemRadioGroup : RepositoryItem
	{
		public RadioGroupItemCollection Items { get; } = new RadioGroupItemCollection();
		public int Columns { get; set; }
		public HorzAlignment GlyphAlignment { get; set; }
		public RadioGroupItemsLayout ItemsLayout { get; set; }
		/// <summary>
		/// SelectedIndexChanged is never raised in this stub. DevExpress raises it when the
		/// selected radio item changes.
		/// </summary>
		public event EventHandler SelectedIndexChanged;
		public override BaseEdit CreateEditor() => new RadioGroup();
	}
	public enum RadioGroupItemsLayout { Default, Columns, Flow }

	public class RepositoryItemPictureEdit : RepositoryItem
	{
		PictureSizeMode sizeMode;
		public PictureSizeMode SizeMode { get => sizeMode; set { sizeMode = value; Changed(); } }
		public bool ShowMenu { get; set; } = true;
		public CameraMenuItemVisibility ShowCameraMenuItem { get; set; }
		public DefaultBoolean ShowEditMenuItem { get; set; }
		public DefaultBoolean ShowZoomSubMenu { get; set; }
		public DefaultBoolean AllowZoom { get; set; }
		public bool ShowScrollBars { get; set; }
		public bool Stretch { get; set; }
		public PictureStoreMode PictureStoreMode { get; set; }
		public PictureEditCaption Caption { get; } = new PictureEditCaption();
		public bool AllowDisposeImage { get; set; }
		public bool AllowScrollOnMouseWheel { get; set; }
		public override BaseEdit CreateEditor() => new PictureEdit();
	}
	public enum PictureStoreMode { Default, Image, ByteArray }
	public class PictureEditCaption
	{
		public string Text { get; set; }
		public bool Visible { get; set; } = true;
		public ContentAlignment Alignment { get; set; }
		public AppearanceObject Appearance { get; } = new AppearanceObject();
	}

	public class RepositoryItemProgressBar : RepositoryItem
	{
		int min, max = 100;
		public int Minimum { get => min; set { min = value; Changed(); } }
		public int Maximum { get => max; set { max = value; Changed(); } }
		public int Step { get; set; } = 10;
		public bool ShowTitle { get; set; }
		public bool PercentView { get; set; } = true;
		public ProgressViewStyle ProgressViewStyle { get; set; }
		public Color StartColor { get; set; }
		public Color EndColor { get; set; }
		public override BaseEdit CreateEditor() => new ProgressBarControl();
	}

	public class RepositoryItemTrackBar : RepositoryItem
	{
		int min, max = 10;
		public int Minimum { get => min; set { min = value; Changed(); } }
		public int Maximum { get => max; set { max = value; Changed(); } }
		public int SmallChange { get; set; } = 1;
		public int LargeChange { get; set; } = 5;
		public TickStyle TickStyle { get; set; }
		public AppearanceObject LabelAppearance { get; } = new AppearanceObject();
		public override BaseEdit CreateEditor() => new TrackBarControl();
	}

	/// <summary>Label that shows HTML-like text (shown as its plain text).</summary>
	public class RepositoryItemHypertextLabel : RepositoryItem
	{
		/// <summary>
		/// HyperlinkClick is never raised in this stub. DevExpress raises it when a hyperlink in
		/// the label is clicked.
		/// </summary>
		public event HyperlinkClickEventHandler HyperlinkClick;
		public override string GetDisplayText(FormatInfo format, object editValue) => System.Text.RegularExpressions.Regex.Replace(base.GetDisplayText(format, editValue), "<[^>]+>", "");
	}

	public class RepositoryItemPopupContainerEdit : RepositoryItemPopupBase
	{
		public PopupContainerControl PopupControl { get; set; }
	}
	public class QueryResultValueEventArgs : EventArgs { public object Value { get; set; } }
	public delegate void QueryResultValueEventHandler(object sender, QueryResultValueEventArgs e);
	public class QueryDisplayTextEventArgs : EventArgs
	{
		public QueryDisplayTextEventArgs(object editValue, string displayText) { EditValue = editValue; DisplayText = displayText; }
		public object EditValue { get; }
		public string DisplayText { get; set; }
	}
	public delegate void QueryDisplayTextEventHandler(object sender, QueryDisplayTextEventArgs e);
}

namespace DevExpress.XtraEditors
{
	using DevExpress.XtraEditors.Repository;
	/// <summary>Panel whose contents a PopupContainerEdit shows as its popup.</summary>
	public class PopupContainerControl : PanelControl { }

	public class PopupContainerEdit : PopupBaseEdit
	{
		protected override RepositoryItem CreateRepositoryItem() => new RepositoryItemPopupContainerEdit();
		public new RepositoryItemPopupContainerEdit Properties => (RepositoryItemPopupContainerEdit)base.Properties;
		protected override System.Windows.Forms.Control CreatePopupControl() => Properties.PopupControl;
	}
}
