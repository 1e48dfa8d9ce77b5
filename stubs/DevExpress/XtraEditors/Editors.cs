// Stand-in for DevExpress DevExpress.XtraEditors (not served by any registry): called members only, on Windows Forms.
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data;
using System.Drawing;
using System.Globalization;
using System.Windows.Forms;
using DevExpress.Utils;
using DevExpress.XtraEditors.Controls;
using DevExpress.XtraEditors.Repository;

namespace DevExpress.XtraEditors
{
	/// <summary>Check box editor: EditValue is ValueChecked/ValueUnchecked (True/False by default).</summary>
	public class CheckEdit : BaseEdit
	{
		readonly CheckBox check = new CheckBox { Dock = DockStyle.Fill, AutoEllipsis = true };
		public CheckEdit()
		{
			check.CheckStateChanged += (s, e) => SetValueFromControl(ValueOf(check.CheckState));
			check.Click += (s, e) => OnClick(e);
			check.KeyDown += (s, e) => OnKeyDown(e);
			check.Enter += (s, e) => OnEnter(e);
			check.Leave += (s, e) => OnLeave(e);
			Controls.Add(check);
			EditValue = Properties.ValueUnchecked;
		}
		protected override RepositoryItem CreateRepositoryItem() => new RepositoryItemCheckEdit();
		public new RepositoryItemCheckEdit Properties => (RepositoryItemCheckEdit)base.Properties;
		object ValueOf(CheckState s) => s == CheckState.Checked ? Properties.ValueChecked : s == CheckState.Unchecked ? Properties.ValueUnchecked : Properties.ValueGrayed;
		CheckState StateOf(object v)
		{
			if (Equals(v, Properties.ValueChecked) || (v is bool b && b) || (v != null && Equals(Convert.ToString(v), Convert.ToString(Properties.ValueChecked)) && !(v is DBNull))) return CheckState.Checked;
			if (Properties.AllowGrayed && (v == null || v is DBNull || Equals(v, Properties.ValueGrayed))) return CheckState.Indeterminate;
			return CheckState.Unchecked;
		}
		public bool Checked { get => CheckState == CheckState.Checked; set => CheckState = value ? CheckState.Checked : CheckState.Unchecked; }
		public CheckState CheckState { get => StateOf(EditValue); set => EditValue = ValueOf(value); }
		public event EventHandler CheckedChanged;
		public event EventHandler CheckStateChanged;
		protected override void OnEditValueChanged()
		{
			base.OnEditValueChanged();
			CheckedChanged?.Invoke(this, EventArgs.Empty);
			CheckStateChanged?.Invoke(this, EventArgs.Empty);
		}
		protected override void UpdateControl() { check.CheckState = StateOf(EditValue); }
		protected internal override void OnPropertiesChanged() { check.Text = Properties.Caption; check.AutoCheck = !Properties.ReadOnly; check.ThreeState = Properties.AllowGrayed; check.CheckState = StateOf(EditValue); }
		public override string Text { get => Properties.Caption; set => Properties.Caption = value; }
		public override Color BackColor { get => base.BackColor; set { base.BackColor = value; check.BackColor = value; } }
	}

	/// <summary>Multi-line text editor.</summary>
	public class MemoEdit : TextEdit
	{
		public MemoEdit() { box.Multiline = true; box.AcceptsReturn = true; box.ScrollBars = System.Windows.Forms.ScrollBars.Vertical; }
		protected override RepositoryItem CreateRepositoryItem() => new RepositoryItemMemoEdit();
		public new RepositoryItemMemoEdit Properties => (RepositoryItemMemoEdit)base.Properties;
		protected internal override void OnPropertiesChanged()
		{
			base.OnPropertiesChanged();
			box.WordWrap = Properties.WordWrap;
			box.ScrollBars = Properties.ScrollBars;
			box.AcceptsTab = Properties.AcceptsTab;
		}
		public string[] Lines { get => box.Lines; set => box.Lines = value; }
		protected override Size DefaultSize => new Size(100, 96);
	}

	/// <summary>Text editor with buttons at its right side (Properties.Buttons).</summary>
	public class ButtonEdit : TextEdit
	{
		/// <summary>
		/// Every visible button goes into this right-docked bar, including ones with IsLeft set.
		/// DevExpress places IsLeft buttons at the editor's left edge.
		/// </summary>
		readonly FlowLayoutPanel buttonBar = new FlowLayoutPanel { Dock = DockStyle.Right, AutoSize = true, AutoSizeMode = AutoSizeMode.GrowAndShrink, WrapContents = false, Margin = Padding.Empty, Padding = Padding.Empty };
		public ButtonEdit()
		{
			Controls.Add(buttonBar);
			buttonBar.SendToBack();
			Properties.Buttons.CollectionChanged += (s, e) => BuildButtons();
		}
		protected override RepositoryItem CreateRepositoryItem() => new RepositoryItemButtonEdit();
		public new RepositoryItemButtonEdit Properties => (RepositoryItemButtonEdit)base.Properties;
		public event ButtonPressedEventHandler ButtonClick;
		public event ButtonPressedEventHandler ButtonPressed;
		void BuildButtons()
		{
			buttonBar.Controls.Clear();
			foreach (EditorButton eb in Properties.Buttons)
			{
				if (!eb.Visible) continue;
				// Only Combo, DropDown, Ellipsis and Clear get a glyph character here. Other kinds
				// such as SpinUp, SpinDown, Close or Search show their Caption, which is empty by
				// default, whereas DevExpress draws a glyph for each predefined kind. Width is
				// also never below 20, so the default -1 gives a 20-pixel button.
				var b = new Button { Text = eb.Kind == ButtonPredefines.Combo || eb.Kind == ButtonPredefines.DropDown ? "▾" : eb.Kind == ButtonPredefines.Ellipsis ? "…" : eb.Kind == ButtonPredefines.Clear ? "×" : eb.Caption, Image = eb.ImageOptions.Image, Width = Math.Max(20, eb.Width), Height = 20, Margin = Padding.Empty, Enabled = eb.Enabled, TabStop = false, Tag = eb };
				b.Click += (s, e) => PerformButtonClick((EditorButton)((Control)s).Tag);
				buttonBar.Controls.Add(b);
			}
		}
		/// <summary>Raises ButtonPressed and ButtonClick; the drop-down button opens the popup.</summary>
		public void PerformButtonClick(EditorButton button)
		{
			// ButtonPressed and ButtonClick both fire together here, after the click. In
			// DevExpress, ButtonPressed fires when the button is pressed down and ButtonClick
			// after it is released.
			var e = new ButtonPressedEventArgs(button);
			ButtonPressed?.Invoke(this, e);
			Properties.RaiseButtonClick(this, e);
			ButtonClick?.Invoke(this, e);
			if (button.Kind == ButtonPredefines.Combo || button.Kind == ButtonPredefines.DropDown) ShowPopup();
		}
		protected internal override void OnPropertiesChanged()
		{
			base.OnPropertiesChanged();
			box.ReadOnly = Properties.ReadOnly || Properties.TextEditStyle != TextEditStyles.Standard;
			buttonBar.Enabled = !Properties.ReadOnly;
		}
	}

	/// <summary>Button editor whose drop-down button opens a popup (a ToolStripDropDown hosting the popup control).</summary>
	public abstract class PopupBaseEdit : ButtonEdit
	{
		ToolStripDropDown popup;
		protected PopupBaseEdit() { Properties.Buttons.Add(new EditorButton(ButtonPredefines.Combo)); }
		public new RepositoryItemPopupBase Properties => (RepositoryItemPopupBase)base.Properties;
		public event EventHandler Popup;
		public event CancelEventHandler QueryPopUp;
		public event CancelEventHandler QueryCloseUp;
		public event CloseUpEventHandler CloseUp;
		public event ClosedEventHandler Closed;
		public bool IsPopupOpen => popup != null && popup.Visible;
		/// <summary>The control shown in the popup; null shows nothing.</summary>
		protected abstract Control CreatePopupControl();
		public override void ShowPopup()
		{
			if (Properties.ReadOnly) return;
			var q = new CancelEventArgs(); QueryPopUp?.Invoke(this, q); Properties.RaiseQueryPopUp(this, q); if (q.Cancel) return;
			var content = CreatePopupControl();
			if (content == null) return;
			popup = new ToolStripDropDown { Padding = Padding.Empty, AutoClose = true };
			popup.Items.Add(new ToolStripControlHost(content) { Margin = Padding.Empty, Padding = Padding.Empty, AutoSize = false, Size = content.Size });
			// Closed always reports PopupCloseMode.Normal in this stub, even when the popup closes
			// through Escape or another route. DevExpress reports the mode that actually closed
			// it.
			popup.Closed += (s, e) => Closed?.Invoke(this, new ClosedEventArgs(PopupCloseMode.Normal));
			popup.Show(this, new Point(0, Height));
			Popup?.Invoke(this, EventArgs.Empty);
		}
		/// <summary>Takes the value picked in the popup and closes it.</summary>
		protected void AcceptPopupValue(object value)
		{
			var q = new CancelEventArgs(); QueryCloseUp?.Invoke(this, q);
			if (q.Cancel) return;
			var e = new CloseUpEventArgs(value); CloseUp?.Invoke(this, e);
			if (e.AcceptValue) EditValue = e.Value;
			popup?.Close();
		}
		public override void ClosePopup() { popup?.Close(); }
		public override void CancelPopup() { popup?.Close(); }
	}

	/// <summary>Combo box editor: text with a drop-down list of Properties.Items.</summary>
	public class ComboBoxEdit : PopupBaseEdit
	{
		protected override RepositoryItem CreateRepositoryItem() => new RepositoryItemComboBox();
		public new RepositoryItemComboBox Properties => (RepositoryItemComboBox)base.Properties;
		public event EventHandler SelectedIndexChanged;
		public event EventHandler SelectedValueChanged;
		int lastIndex = -1;
		public int SelectedIndex { get => Properties.Items.IndexOf(FindItem(EditValue)); set => EditValue = value >= 0 && value < Properties.Items.Count ? ValueOf(Properties.Items[value]) : null; }
		public object SelectedItem { get { int i = SelectedIndex; return i >= 0 ? Properties.Items[i] : EditValue; } set => EditValue = ValueOf(value); }
		protected virtual object ValueOf(object item) => item;
		object FindItem(object value)
		{
			foreach (var i in Properties.Items) if (Equals(ValueOf(i), value) || (value != null && Equals(Convert.ToString(ValueOf(i)), Convert.ToString(value)))) return i;
			return null;
		}
		protected override void OnEditValueChanged()
		{
			base.OnEditValueChanged();
			int i = SelectedIndex;
			if (i != lastIndex) { lastIndex = i; SelectedIndexChanged?.Invoke(this, EventArgs.Empty); SelectedValueChanged?.Invoke(this, EventArgs.Empty); }
		}
		protected override Control CreatePopupControl()
		{
			var list = new ListBox { IntegralHeight = false, Width = Math.Max(Width, 80), Font = Font };
			foreach (var i in Properties.Items) list.Items.Add(i);
			list.Height = Math.Min(Properties.DropDownRows, Math.Max(1, list.Items.Count)) * list.ItemHeight + 4;
			list.SelectedIndex = SelectedIndex;
			list.Click += (s, e) => { if (list.SelectedItem != null) AcceptPopupValue(ValueOf(list.SelectedItem)); };
			return list;
		}
		protected override void UpdateControl() { box.Text = Properties.GetDisplayText(FindItem(EditValue) ?? EditValue); }
	}

	public class ImageComboBoxEdit : ComboBoxEdit
	{
		protected override RepositoryItem CreateRepositoryItem() => new RepositoryItemImageComboBox();
		public new RepositoryItemImageComboBox Properties => (RepositoryItemImageComboBox)base.Properties;
		protected override object ValueOf(object item) => item is ImageComboBoxItem i ? i.Value : item;
	}

	/// <summary>
	/// This stub is a plain combo box and does not add newly entered text to its items. DevExpress
	/// MRUEdit adds each new entry to its most-recently-used list.
	/// </summary>
	public class MRUEdit : ComboBoxEdit { }

	/// <summary>Lookup editor: picks a row of Properties.DataSource; EditValue is its ValueMember, the text its DisplayMember.</summary>
	public class LookUpEdit : PopupBaseEdit
	{
		public LookUpEdit() { }
		protected override RepositoryItem CreateRepositoryItem() => new RepositoryItemLookUpEdit();
		public new RepositoryItemLookUpEdit Properties => (RepositoryItemLookUpEdit)base.Properties;
		public event EventHandler SelectedValueChanged;
		public object GetSelectedDataRow() => Properties.GetDataSourceRowByKeyValue(EditValue);
		public int ItemIndex { get => Properties.GetDataSourceRowIndex(Properties.ValueMember, EditValue); set => EditValue = value >= 0 ? Properties.GetDataSourceValue(Properties.ValueMember, value) : null; }
		protected override object ValueFromText(string text) => text.Length == 0 ? null : Properties.GetKeyValueByDisplayText(text) ?? EditValue;
		protected override void UpdateControl() { box.Text = Properties.GetDisplayText(EditValue); }
		protected override void OnEditValueChanged() { base.OnEditValueChanged(); SelectedValueChanged?.Invoke(this, EventArgs.Empty); }
		protected override Control CreatePopupControl()
		{
			var rows = Properties.Rows();
			var list = new ListBox { IntegralHeight = false, Width = Math.Max(Width, 120), Font = Font };
			foreach (var r in rows) list.Items.Add(Convert.ToString(RepositoryItemLookUpEditBase.GetField(r, Properties.DisplayMember)));
			list.Height = Math.Min(Properties.DropDownRows, Math.Max(1, list.Items.Count)) * list.ItemHeight + 4;
			list.Click += (s, e) => { if (list.SelectedIndex >= 0) AcceptPopupValue(RepositoryItemLookUpEditBase.GetField(rows[list.SelectedIndex], Properties.ValueMember)); };
			return list;
		}
		protected override void OnLeave(EventArgs e)
		{
			// Typed text picks the row whose display text it is.
			base.OnLeave(e);
		}
	}

	/// <summary>Date editor; EditValue is a DateTime (or null); the popup is a month calendar.</summary>
	public class DateEdit : PopupBaseEdit
	{
		protected override RepositoryItem CreateRepositoryItem() => new RepositoryItemDateEdit();
		public new RepositoryItemDateEdit Properties => (RepositoryItemDateEdit)base.Properties;
		public DateTime DateTime { get => EditValue is DateTime d ? d : DateTime.MinValue; set => EditValue = value; }
		public event EventHandler DateTimeChanged;
		protected override void OnEditValueChanged() { base.OnEditValueChanged(); DateTimeChanged?.Invoke(this, EventArgs.Empty); }
		protected override object ValueFromText(string text) => text.Trim().Length == 0 ? null : DateTime.TryParse(text, out var d) ? d : EditValue;
		protected override void UpdateControl() { box.Text = Properties.GetDisplayText(EditValue); }
		protected override void OnValidating(CancelEventArgs e)
		{
			// Typed text becomes the date it reads as.
			var t = box.Text.Trim();
			if (t.Length == 0) EditValue = null;
			else if (DateTime.TryParse(t, out var d)) EditValue = d;
			base.OnValidating(e);
		}
		protected override Control CreatePopupControl()
		{
			var cal = new MonthCalendar { MaxSelectionCount = 1 };
			if (EditValue is DateTime d && d > cal.MinDate && d < cal.MaxDate) cal.SetDate(d);
			if (Properties.MinValue > cal.MinDate) cal.MinDate = Properties.MinValue;
			if (Properties.MaxValue > cal.MinDate && Properties.MaxValue < cal.MaxDate) cal.MaxDate = Properties.MaxValue;
			cal.DateSelected += (s, e) => AcceptPopupValue(e.Start.Date);
			return cal;
		}
	}

	/// <summary>Time editor; EditValue is a DateTime whose time is edited as text.</summary>
	public class TimeEdit : TextEdit
	{
		protected override RepositoryItem CreateRepositoryItem() => new RepositoryItemTimeEdit();
		public new RepositoryItemTimeEdit Properties => (RepositoryItemTimeEdit)base.Properties;
		public DateTime Time { get => EditValue is DateTime d ? d : DateTime.MinValue; set => EditValue = value; }
		protected override object ValueFromText(string text) => DateTime.TryParse(text, out var d) ? DateTime.MinValue.Date + d.TimeOfDay : EditValue;
		protected override void UpdateControl() { box.Text = EditValue is DateTime d ? d.ToString(string.IsNullOrEmpty(Properties.Mask.EditMask) ? "HH:mm" : Properties.Mask.EditMask) : Convert.ToString(EditValue); }
		protected override void OnValidating(CancelEventArgs e)
		{
			if (DateTime.TryParse(box.Text, out var d)) EditValue = DateTime.MinValue.Date + d.TimeOfDay;
			base.OnValidating(e);
		}
	}

	/// <summary>Numeric editor with up/down buttons; EditValue is a Decimal.</summary>
	public class SpinEdit : ButtonEdit
	{
		public SpinEdit()
		{
			Properties.Buttons.Add(new EditorButton(ButtonPredefines.SpinUp));
			Properties.Buttons.Add(new EditorButton(ButtonPredefines.SpinDown));
			ButtonClick += (s, e) => { if (e.Button.Kind == ButtonPredefines.SpinUp) Value += Properties.Increment; else if (e.Button.Kind == ButtonPredefines.SpinDown) Value -= Properties.Increment; };
			EditValue = 0m;
		}
		protected override RepositoryItem CreateRepositoryItem() => new RepositoryItemSpinEdit();
		public new RepositoryItemSpinEdit Properties => (RepositoryItemSpinEdit)base.Properties;
		public decimal Value
		{
			get { try { return Convert.ToDecimal(EditValue ?? 0m); } catch (FormatException) { return 0m; } }
			set { if (Properties.MaxValue != Properties.MinValue) value = Math.Max(Properties.MinValue, Math.Min(Properties.MaxValue, value)); EditValue = value; }
		}
		protected override void OnValidating(CancelEventArgs e) { if (decimal.TryParse(box.Text, out var v)) Value = v; base.OnValidating(e); }
		protected override object ValueFromText(string text) => decimal.TryParse(text, out var v) ? v : EditValue;
	}

	/// <summary>
	/// This stub adds no button and opens no popup, so the value can only be typed. DevExpress
	/// CalcEdit shows a drop-down calculator.
	/// </summary>
	public class CalcEdit : ButtonEdit
	{
		protected override RepositoryItem CreateRepositoryItem() => new RepositoryItemCalcEdit();
		public decimal Value { get { try { return Convert.ToDecimal(EditValue ?? 0m); } catch (FormatException) { return 0m; } } set => EditValue = value; }
		protected override void OnValidating(CancelEventArgs e) { if (decimal.TryParse(box.Text, out var v)) EditValue = v; base.OnValidating(e); }
		protected override object ValueFromText(string text) => decimal.TryParse(text, out var v) ? v : EditValue;
	}

	/// <summary>Color editor; the popup button opens a ColorDialog.</summary>
	public class ColorEdit : ButtonEdit
	{
		public ColorEdit() { Properties.Buttons.Add(new EditorButton(ButtonPredefines.Combo)); }
		protected override RepositoryItem CreateRepositoryItem() => new RepositoryItemColorEdit();
		public new RepositoryItemColorEdit Properties => (RepositoryItemColorEdit)base.Properties;
		public Color Color { get => EditValue is Color c ? c : Color.Empty; set => EditValue = value; }
		public event EventHandler ColorChanged;
		protected override void OnEditValueChanged() { base.OnEditValueChanged(); ColorChanged?.Invoke(this, EventArgs.Empty); }
		protected override object ValueFromText(string text) => EditValue;
		protected override void UpdateControl() { box.Text = EditValue is Color c ? (c.IsNamedColor ? c.Name : $"{c.R}, {c.G}, {c.B}") : ""; }
		public override void ShowPopup()
		{
			using (var dlg = new ColorDialog { Color = Color, FullOpen = true })
				if (dlg.ShowDialog(FindForm()) == DialogResult.OK) EditValue = dlg.Color;
		}
	}
	public class ColorPickEdit : ColorEdit
	{
		protected override RepositoryItem CreateRepositoryItem() => new RepositoryItemColorPickEdit();
		public new RepositoryItemColorPickEdit Properties => (RepositoryItemColorPickEdit)base.Properties;
	}

	/// <summary>Radio buttons for Properties.Items; EditValue is the picked item's Value.</summary>
	public class RadioGroup : BaseEdit
	{
		readonly FlowLayoutPanel panel = new FlowLayoutPanel { Dock = DockStyle.Fill, AutoScroll = false };
		int lastIndex = -1;
		public RadioGroup() { Controls.Add(panel); Properties.Items.CollectionChanged += (s, e) => BuildItems(); }
		protected override RepositoryItem CreateRepositoryItem() => new RepositoryItemRadioGroup();
		public new RepositoryItemRadioGroup Properties => (RepositoryItemRadioGroup)base.Properties;
		public event EventHandler SelectedIndexChanged;
		public int SelectedIndex
		{
			get { for (int i = 0; i < Properties.Items.Count; i++) if (Equals(Properties.Items[i].Value, EditValue) || (EditValue != null && Equals(Convert.ToString(Properties.Items[i].Value), Convert.ToString(EditValue)) && !(EditValue is DBNull))) return i; return -1; }
			set => EditValue = value >= 0 && value < Properties.Items.Count ? Properties.Items[value].Value : null;
		}
		void BuildItems()
		{
			panel.Controls.Clear();
			panel.FlowDirection = Properties.Columns == 1 ? FlowDirection.TopDown : FlowDirection.LeftToRight;
			for (int i = 0; i < Properties.Items.Count; i++)
			{
				var item = Properties.Items[i];
				int index = i;
				// A button is created for every item, including items whose Visible is false.
				// DevExpress hides those items.
				var rb = new RadioButton { Text = item.Description, AutoSize = true, Enabled = item.Enabled, Tag = index };
				rb.CheckedChanged += (s, e) => { if (rb.Checked) SetValueFromControl(Properties.Items[index].Value); };
				panel.Controls.Add(rb);
			}
			UpdateControl();
		}
		protected override void UpdateControl()
		{
			int sel = SelectedIndex;
			foreach (RadioButton rb in panel.Controls) rb.Checked = (int)rb.Tag == sel;
		}
		protected internal override void OnPropertiesChanged() { panel.Enabled = !Properties.ReadOnly; }
		protected override void OnEditValueChanged()
		{
			base.OnEditValueChanged();
			int i = SelectedIndex;
			if (i != lastIndex) { lastIndex = i; SelectedIndexChanged?.Invoke(this, EventArgs.Empty); }
		}
		protected override Size DefaultSize => new Size(100, 96);
	}

	/// <summary>List box, on a WinForms ListBox.</summary>
	public class ListBoxControl : ListBox, ISupportInitialize
	{
		public void BeginInit() { }
		public void EndInit() { }
		public AppearanceObject Appearance { get; } = new AppearanceObject();
		/// <summary>
		/// This BorderStyle hides the ListBox property and is only stored, so setting it changes no
		/// border. HotTrackItems, HighlightedItemStyle and Appearance are likewise stored but never
		/// used. DevExpress applies all of them to the list.
		/// </summary>
		public new BorderStyles BorderStyle { get; set; }
		public bool HotTrackItems { get; set; }
		public bool HighlightedItemStyle { get; set; }
		public void UnSelectAll() { ClearSelected(); }
		public DevExpress.LookAndFeel.UserLookAndFeel LookAndFeel { get; } = new DevExpress.LookAndFeel.UserLookAndFeel();
		public new object SelectedValue { get => base.SelectedValue ?? SelectedItem; set { if (DataSource != null) base.SelectedValue = value; else SelectedItem = value; } }
		public object GetItem(int index) => index >= 0 && index < Items.Count ? Items[index] : null;
		public string GetItemText(int index) => GetItemText(GetItem(index));
		object FilterItemValue(object item) { var p = TypeDescriptor.GetProperties(item)[ValueMember]; return p != null ? p.GetValue(item) : item; }
	}
	/// <summary>Checked list box, on a WinForms CheckedListBox; items are CheckedListBoxItem.</summary>
	public class CheckedListBoxControl : CheckedListBox, ISupportInitialize
	{
		public void BeginInit() { }
		public void EndInit() { }
		public CheckedListBoxControl() { CheckOnClick = true; }
		public AppearanceObject Appearance { get; } = new AppearanceObject();
		public DevExpress.LookAndFeel.UserLookAndFeel LookAndFeel { get; } = new DevExpress.LookAndFeel.UserLookAndFeel();
		public new BorderStyles BorderStyle { get; set; }
		public bool HotTrackItems { get; set; }
		public new CheckedListBoxItemCollection Items => itemsWrapper ?? (itemsWrapper = new CheckedListBoxItemCollection(this));
		CheckedListBoxItemCollection itemsWrapper;
		internal ObjectCollection BaseItems => base.Items;
	}

	/// <summary>Picture editor, on a PictureBox; EditValue is an Image or its bytes.</summary>
	public class PictureEdit : BaseEdit
	{
		readonly PictureBox picture = new PictureBox { Dock = DockStyle.Fill, SizeMode = PictureBoxSizeMode.Zoom };
		public PictureEdit() { Controls.Add(picture); picture.Click += (s, e) => OnClick(e); picture.DoubleClick += (s, e) => OnDoubleClick(e); }
		protected override RepositoryItem CreateRepositoryItem() => new RepositoryItemPictureEdit();
		public new RepositoryItemPictureEdit Properties => (RepositoryItemPictureEdit)base.Properties;
		public Image Image { get => picture.Image; set => EditValue = value; }
		protected override void UpdateControl()
		{
			var v = EditValue;
			if (v is byte[] bytes && bytes.Length > 0) { try { picture.Image = Image.FromStream(new System.IO.MemoryStream(bytes)); } catch (ArgumentException) { picture.Image = null; } }
			else picture.Image = v as Image;
		}
		protected internal override void OnPropertiesChanged()
		{
			var m = Properties.SizeMode;
			// Squeeze, StretchHorizontal and StretchVertical all fall back to Zoom here, so a
			// small image is enlarged under Squeeze. In DevExpress, Squeeze only shrinks images
			// that don't fit, and the two one-axis modes stretch along a single direction.
			picture.SizeMode = m == PictureSizeMode.Stretch ? PictureBoxSizeMode.StretchImage : m == PictureSizeMode.Clip ? PictureBoxSizeMode.Normal : PictureBoxSizeMode.Zoom;
		}
		/// <summary>
		/// This stub only opens a file dialog to load an image. DevExpress opens its image editor
		/// dialog.
		/// </summary>
		public void ShowImageEditorDialog() { LoadImage(); }
		public void LoadImage() { using (var d = new OpenFileDialog()) if (d.ShowDialog() == DialogResult.OK) EditValue = Image.FromFile(d.FileName); }
	}

	/// <summary>Progress bar; EditValue is the position.</summary>
	public class ProgressBarControl : BaseEdit
	{
		readonly ProgressBar bar = new ProgressBar { Dock = DockStyle.Fill };
		public ProgressBarControl() { Controls.Add(bar); EditValue = 0; }
		protected override RepositoryItem CreateRepositoryItem() => new RepositoryItemProgressBar();
		public new RepositoryItemProgressBar Properties => (RepositoryItemProgressBar)base.Properties;
		public int Position { get => Convert.ToInt32(EditValue ?? 0); set => EditValue = value; }
		public void Increment(int value) { Position += value; }
		protected override void UpdateControl() { bar.Minimum = Properties.Minimum; bar.Maximum = Math.Max(Properties.Minimum, Properties.Maximum); bar.Value = Math.Max(bar.Minimum, Math.Min(bar.Maximum, Position)); }
		protected internal override void OnPropertiesChanged() { UpdateControl(); }
	}
	/// <summary>
	/// No marquee animation runs here; the control behaves exactly like ProgressBarControl.
	/// DevExpress shows a continuously moving marquee.
	/// </summary>
	public class MarqueeProgressBarControl : ProgressBarControl { }

	public class TrackBarControl : BaseEdit
	{
		readonly TrackBar bar = new TrackBar { Dock = DockStyle.Fill };
		public TrackBarControl() { Controls.Add(bar); bar.ValueChanged += (s, e) => SetValueFromControl(bar.Value); EditValue = 0; }
		protected override RepositoryItem CreateRepositoryItem() => new RepositoryItemTrackBar();
		public new RepositoryItemTrackBar Properties => (RepositoryItemTrackBar)base.Properties;
		public int Value { get => Convert.ToInt32(EditValue ?? 0); set => EditValue = value; }
		protected override void UpdateControl() { bar.Minimum = Properties.Minimum; bar.Maximum = Math.Max(Properties.Minimum, Properties.Maximum); bar.Value = Math.Max(bar.Minimum, Math.Min(bar.Maximum, Value)); }
		protected internal override void OnPropertiesChanged() { UpdateControl(); }
	}
}
