// Stand-in for DevExpress DevExpress.XtraEditors.Controls (not served by any registry): called members only, on Windows Forms.
using System;
using System.Collections;
using System.Collections.Generic;
using System.Collections.ObjectModel;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;
using DevExpress.Utils;

namespace DevExpress.XtraEditors.Controls
{
	public enum ButtonPredefines { Glyph, Close, Right, Left, Up, Down, Ok, Plus, Minus, Redo, Undo, Delete, Ellipsis, Combo, DropDown, SpinUp, SpinDown, SpinLeft, SpinRight, Clear, Search, Separator }
	public enum PictureSizeMode { Clip, Stretch, Zoom, Squeeze, StretchHorizontal, StretchVertical }
	public enum PopupBorderStyles { Default, NoBorder, Simple, Flat, Style3D, Office2003 }
	public enum CheckStyles { Default, Standard, Radio, UserDefined, Style1, Style2, Style3, Style4, Style5, Style6, Style7, Style8, Style9, Style10, Style11, Style12, Style13, Style14, Style15, Style16 }
	public enum CheckBoxStyle { Default, Custom, SvgCheckBox1, SvgRadio1, SvgRadio2, SvgStar1, SvgStar2, SvgThumb1, SvgToggle1, SvgFlag1, SvgFlag2, SvgHeart1, SvgHeart2, SvgLock1 }
	public enum CameraMenuItemVisibility { Auto, Always, Never }

	/// <summary>Collection that tells its owner when it changed.</summary>
	public class NotifyList<T> : OwnedList<T>
	{
		public event EventHandler CollectionChanged;
		protected override void Changed() { CollectionChanged?.Invoke(this, EventArgs.Empty); }
	}

	public class EditorButtonImageOptions : ImageOptions
	{
		public ImageLocation Location { get; set; }
	}

	/// <summary>A button of a ButtonEdit.</summary>
	public class EditorButton
	{
		public EditorButton() { }
		public EditorButton(ButtonPredefines kind) { Kind = kind; }
		public EditorButton(ButtonPredefines kind, string caption) { Kind = kind; Caption = caption; }
		/// <summary>
		/// The four appearance arguments and toolTipAnchor are ignored by this stub, so Appearance
		/// and the other appearance objects stay new and empty. DevExpress applies the given
		/// appearances to the button.
		/// </summary>
		public EditorButton(ButtonPredefines kind, string caption, int width, bool enabled, bool visible, bool isLeft, EditorButtonImageOptions imageOptions, KeyShortcut shortcut, SerializableAppearanceObject appearance, SerializableAppearanceObject appearanceHovered, SerializableAppearanceObject appearancePressed, SerializableAppearanceObject appearanceDisabled, string toolTip, object tag, SuperToolTip superTip, ToolTipAnchor toolTipAnchor)
		{
			Kind = kind; Caption = caption; Width = width; Enabled = enabled; Visible = visible; IsLeft = isLeft; if (imageOptions != null) ImageOptions = imageOptions; Shortcut = shortcut; ToolTip = toolTip; Tag = tag; SuperTip = superTip;
		}
		public ButtonPredefines Kind { get; set; }
		public string Caption { get; set; } = "";
		public int Width { get; set; } = -1;
		public bool Enabled { get; set; } = true;
		public bool Visible { get; set; } = true;
		public bool IsLeft { get; set; }
		public object Tag { get; set; }
		public string ToolTip { get; set; }
		public SuperToolTip SuperTip { get; set; }
		public KeyShortcut Shortcut { get; set; }
		public EditorButtonImageOptions ImageOptions { get; private set; } = new EditorButtonImageOptions();
		public Image Image { get => ImageOptions.Image; set => ImageOptions.Image = value; }
		public AppearanceObject Appearance { get; } = new AppearanceObject();
		public AppearanceObject AppearanceHovered { get; } = new AppearanceObject();
		public AppearanceObject AppearancePressed { get; } = new AppearanceObject();
		public AppearanceObject AppearanceDisabled { get; } = new AppearanceObject();
	}
	public class EditorButtonCollection : NotifyList<EditorButton> { }

	public class RadioGroupItem
	{
		public RadioGroupItem() { }
		public RadioGroupItem(object value, string description) { Value = value; Description = description; }
		public RadioGroupItem(object value, string description, bool enabled) : this(value, description) { Enabled = enabled; }
		public RadioGroupItem(object value, string description, bool enabled, object tag) : this(value, description, enabled) { Tag = tag; }
		public object Value { get; set; }
		public string Description { get; set; } = "";
		public bool Enabled { get; set; } = true;
		public bool Visible { get; set; } = true;
		public object Tag { get; set; }
		public override string ToString() => Description;
	}
	public class RadioGroupItemCollection : NotifyList<RadioGroupItem> { }

	public class ComboBoxItem
	{
		public ComboBoxItem() { }
		public ComboBoxItem(object value) { Value = value; }
		public object Value { get; set; }
		public override string ToString() => Convert.ToString(Value);
	}
	public class ComboBoxItemCollection : NotifyList<object>
	{
		public ComboBoxItemCollection() { }
	}

	public class ImageComboBoxItem
	{
		public ImageComboBoxItem() { }
		public ImageComboBoxItem(object value) { Value = value; Description = Convert.ToString(value); }
		public ImageComboBoxItem(string description, object value) { Description = description; Value = value; }
		public ImageComboBoxItem(string description, object value, int imageIndex) : this(description, value) { ImageIndex = imageIndex; }
		public ImageComboBoxItem(string description, int imageIndex) { Description = description; ImageIndex = imageIndex; }
		public string Description { get; set; } = "";
		public object Value { get; set; }
		public int ImageIndex { get; set; } = -1;
		public override string ToString() => Description;
	}
	public class ImageComboBoxItemCollection : ComboBoxItemCollection
	{
		public void Add(string description, object value, int imageIndex) { Add(new ImageComboBoxItem(description, value, imageIndex)); }
	}

	/// <summary>Item of a CheckedListBoxControl.</summary>
	public class CheckedListBoxItem
	{
		public CheckedListBoxItem() { }
		public CheckedListBoxItem(object value) { Value = value; }
		public CheckedListBoxItem(object value, bool isChecked) { Value = value; CheckState = isChecked ? CheckState.Checked : CheckState.Unchecked; }
		public CheckedListBoxItem(object value, string description) { Value = value; Description = description; }
		public CheckedListBoxItem(object value, string description, CheckState checkState) : this(value, description) { CheckState = checkState; }
		public CheckedListBoxItem(object value, string description, CheckState checkState, bool enabled) : this(value, description, checkState) { Enabled = enabled; }
		public object Value { get; set; }
		public string Description { get; set; }
		public CheckState CheckState { get; set; }
		/// <summary>
		/// Enabled is only stored here, and the WinForms CheckedListBox underneath never reads it,
		/// so a disabled item still shows and can be checked. In DevExpress a disabled item is
		/// greyed out and can't be checked.
		/// </summary>
		public bool Enabled { get; set; } = true;
		public object Tag { get; set; }
		public override string ToString() => Description ?? Convert.ToString(Value);
	}

	/// <summary>The items of a CheckedListBoxControl, kept in its WinForms item list.</summary>
	public class CheckedListBoxItemCollection : IEnumerable
	{
		readonly CheckedListBoxControl owner;
		internal CheckedListBoxItemCollection(CheckedListBoxControl owner) { this.owner = owner; }
		public int Count => owner.BaseItems.Count;
		public CheckedListBoxItem this[int index] => Wrap(index);
		public CheckedListBoxItem this[object value] { get { for (int i = 0; i < Count; i++) if (Equals(Wrap(i).Value, value)) return Wrap(i); return null; } }
		CheckedListBoxItem Wrap(int index)
		{
			var o = owner.BaseItems[index];
			if (!(o is CheckedListBoxItem item)) { item = new CheckedListBoxItem(o); }
			// Each read copies the list's check state into the item it returns. Setting CheckState
			// on that item afterwards does not reach the list in this stub, whereas a DevExpress
			// item's check state is the list's own.
			item.CheckState = owner.GetItemCheckState(index);
			return item;
		}
		public int Add(CheckedListBoxItem item) { int i = owner.BaseItems.Add(item); owner.SetItemCheckState(i, item.CheckState); return i; }
		public int Add(object value) => Add(value as CheckedListBoxItem ?? new CheckedListBoxItem(value));
		public int Add(object value, bool isChecked) => Add(new CheckedListBoxItem(value, isChecked));
		public int Add(object value, string description) => Add(new CheckedListBoxItem(value, description));
		public int Add(object value, CheckState state, bool enabled) => Add(new CheckedListBoxItem(value, null, state, enabled));
		public void AddRange(CheckedListBoxItem[] items) { foreach (var i in items) Add(i); }
		public void Clear() { owner.BaseItems.Clear(); }
		public void RemoveAt(int index) { owner.BaseItems.RemoveAt(index); }
		public void Remove(object item) { owner.BaseItems.Remove(item); }
		public int IndexOf(object item) => owner.BaseItems.IndexOf(item);
		public void BeginUpdate() { owner.BeginUpdate(); }
		public void EndUpdate() { owner.EndUpdate(); }
		public IEnumerator GetEnumerator() { for (int i = 0; i < Count; i++) yield return Wrap(i); }
	}

	public class LookUpColumnInfo
	{
		public LookUpColumnInfo() { }
		public LookUpColumnInfo(string fieldName) { FieldName = fieldName; Caption = fieldName; }
		public LookUpColumnInfo(string fieldName, string caption) { FieldName = fieldName; Caption = caption; }
		public LookUpColumnInfo(string fieldName, string caption, int width) : this(fieldName, caption) { Width = width; }
		public LookUpColumnInfo(string fieldName, int width, string caption) : this(fieldName, caption) { Width = width; }
		public string FieldName { get; set; }
		public string Caption { get; set; }
		public int Width { get; set; }
		public bool Visible { get; set; } = true;
		public FormatType FormatType { get; set; }
		public string FormatString { get; set; }
		public HorzAlignment Alignment { get; set; }
		public DevExpress.Data.ColumnSortOrder SortOrder { get; set; }
	}
	public class LookUpColumnInfoCollection : NotifyList<LookUpColumnInfo>
	{
		public LookUpColumnInfo this[string fieldName] { get { foreach (var c in this) if (c.FieldName == fieldName) return c; return null; } }
		public int VisibleCount { get { int n = 0; foreach (var c in this) if (c.Visible) n++; return n; } }
	}

	public class ProcessNewValueEventArgs : EventArgs
	{
		public ProcessNewValueEventArgs(object displayValue) { DisplayValue = displayValue; }
		public object DisplayValue { get; set; }
		public bool Handled { get; set; }
	}
	public delegate void ProcessNewValueEventHandler(object sender, ProcessNewValueEventArgs e);
	public class GetNotInListValueEventArgs : EventArgs
	{
		public GetNotInListValueEventArgs(string fieldName, int recordIndex) { FieldName = fieldName; RecordIndex = recordIndex; }
		public string FieldName { get; }
		public int RecordIndex { get; }
		public object Value { get; set; }
	}
	public delegate void GetNotInListValueEventHandler(object sender, GetNotInListValueEventArgs e);

	public class ImageChangedEventArgs : EventArgs
	{
		public ImageChangedEventArgs(Image image) { Image = image; }
		public Image Image { get; }
	}
	public delegate void ImageChangedEventHandler(object sender, ImageChangedEventArgs e);

	/// <summary>Month calendar control.</summary>
	public class CalendarControl : MonthCalendar
	{
		public DateTime DateTime { get => SelectionStart; set => SetDate(value); }
		public object EditValue { get => SelectionStart; set { if (value is DateTime d) SetDate(d); } }
		public event EventHandler DateTimeChanged;
		public event EventHandler EditValueChanged;
		protected override void OnDateChanged(DateRangeEventArgs drevent) { base.OnDateChanged(drevent); DateTimeChanged?.Invoke(this, EventArgs.Empty); EditValueChanged?.Invoke(this, EventArgs.Empty); }
	}

	public class ImageSliderCurrentImageIndexChangedEventArgs : EventArgs
	{
		public ImageSliderCurrentImageIndexChangedEventArgs(int index) { CurrentIndex = index; }
		public int CurrentIndex { get; }
	}
	public delegate void ImageSliderCurrentImageIndexChangedEventHandler(object sender, ImageSliderCurrentImageIndexChangedEventArgs e);

	/// <summary>Shows one image of a list at a time, with previous/next on click at its sides.</summary>
	public class ImageSlider : PictureBox, ISupportInitialize
	{
		int current = -1;
		public ImageSlider() { SizeMode = PictureBoxSizeMode.Zoom; }
		public List<Image> Images { get; } = new List<Image>();
		public int CurrentImageIndex { get => current; set { if (value < 0 || value >= Images.Count) return; current = value; Image = Images[value]; CurrentImageIndexChanged?.Invoke(this, new ImageSliderCurrentImageIndexChangedEventArgs(value)); ImageChanged?.Invoke(this, new ImageChangedEventArgs(Image)); } }
		public event ImageChangedEventHandler ImageChanged;
		public Image CurrentImage => current >= 0 && current < Images.Count ? Images[current] : null;
		public bool AllowLooping { get; set; }
		/// <summary>
		/// LayoutMode is only stored and never applied. Images always use the Zoom size mode set in
		/// the constructor, while DevExpress lays images out by this property.
		/// </summary>
		public DevExpress.Utils.Drawing.ImageLayoutMode LayoutMode { get; set; }
		public event ImageSliderCurrentImageIndexChangedEventHandler CurrentImageIndexChanged;
		public void SlideNext() { if (current + 1 < Images.Count) CurrentImageIndex = current + 1; else if (AllowLooping && Images.Count > 0) CurrentImageIndex = 0; }
		public void SlidePrev() { if (current > 0) CurrentImageIndex = current - 1; else if (AllowLooping && Images.Count > 0) CurrentImageIndex = Images.Count - 1; }
		public void SlideFirst() { if (Images.Count > 0) CurrentImageIndex = 0; }
		public void BeginInit() { }
		public void EndInit() { if (current < 0) SlideFirst(); }
		protected override void OnMouseClick(MouseEventArgs e) { base.OnMouseClick(e); if (e.X < Width / 3) SlidePrev(); else if (e.X > Width * 2 / 3) SlideNext(); }
	}

	public class ButtonPressedEventArgs : EventArgs
	{
		public ButtonPressedEventArgs(EditorButton button) { Button = button; }
		public EditorButton Button { get; }
	}
	public delegate void ButtonPressedEventHandler(object sender, ButtonPressedEventArgs e);

	public class ClosedEventArgs : EventArgs
	{
		public ClosedEventArgs(PopupCloseMode mode) { CloseMode = mode; }
		public PopupCloseMode CloseMode { get; }
	}
	public delegate void ClosedEventHandler(object sender, ClosedEventArgs e);
	public enum PopupCloseMode { Normal, Cancel, Immediate, ButtonClick, CloseUpKey }
	public class CloseUpEventArgs : EventArgs
	{
		public CloseUpEventArgs(object value) { Value = value; }
		public object Value { get; set; }
		public bool AcceptValue { get; set; } = true;
		public PopupCloseMode CloseMode { get; set; }
	}
	public delegate void CloseUpEventHandler(object sender, CloseUpEventArgs e);

}
