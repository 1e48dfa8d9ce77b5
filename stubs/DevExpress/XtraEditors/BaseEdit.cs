// Stand-in for DevExpress DevExpress.XtraEditors (not served by any registry): called members only, on Windows Forms.
using System;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;
using DevExpress.Utils;
using DevExpress.LookAndFeel;
using DevExpress.XtraEditors.Repository;
using DevExpress.XtraEditors.Controls;

namespace DevExpress.XtraEditors
{
	public interface IStyleController { }

	/// <summary>Base of the editors and plain DevExpress controls: look and feel, tool tips.</summary>
	public class BaseControl : Control, ISupportInitialize
	{
		public BaseControl() { }
		public virtual UserLookAndFeel LookAndFeel { get; } = new UserLookAndFeel();
		public virtual AppearanceObject Appearance { get; } = new AppearanceObject();
		public virtual BorderStyles BorderStyle { get; set; }
		public IStyleController StyleController { get; set; }
		public Utils.Menu.IDXMenuManager MenuManager { get; set; }
		ToolTipController toolTipController;
		string toolTip, toolTipTitle;
		SuperToolTip superTip;
		public ToolTipController ToolTipController { get => toolTipController; set { toolTipController = value; UpdateToolTip(); } }
		public string ToolTip { get => toolTip; set { toolTip = value; UpdateToolTip(); } }
		public string ToolTipTitle { get => toolTipTitle; set { toolTipTitle = value; UpdateToolTip(); } }
		public SuperToolTip SuperTip { get => superTip; set { superTip = value; UpdateToolTip(); } }
		public ToolTipIconType ToolTipIconType { get; set; }
		public ToolTipAnchor ToolTipAnchor { get; set; }
		/// <summary>
		/// ShowToolTips, ToolTipIconType and ToolTipAnchor are stored, but UpdateToolTip never
		/// reads them, so setting ShowToolTips to false does not stop the controller getting the
		/// texts; in DevExpress, false turns the editor's tool tips off.
		/// </summary>
		public bool ShowToolTips { get; set; } = true;
		public DefaultBoolean AllowHtmlTextInToolTip { get; set; }
		void UpdateToolTip()
		{
			var c = toolTipController ?? ToolTipController.DefaultController;
			c.SetSuperTip(this, superTip);
			c.SetToolTip(this, toolTip);
			c.SetTitle(this, toolTipTitle);
		}
		public virtual void BeginInit() { }
		public virtual void EndInit() { }
	}

	public class ChangingEventArgs : CancelEventArgs
	{
		public ChangingEventArgs(object oldValue, object newValue) { OldValue = oldValue; NewValue = newValue; }
		public ChangingEventArgs(object oldValue, object newValue, bool cancel) : this(oldValue, newValue) { Cancel = cancel; }
		public object OldValue { get; }
		public object NewValue { get; set; }
	}
	public delegate void ChangingEventHandler(object sender, ChangingEventArgs e);

	/// <summary>Editor of one EditValue; its Properties (a repository item) carry the settings.</summary>
	public class BaseEdit : BaseControl
	{
		RepositoryItem properties;
		object editValue;
		bool inSync;
		public BaseEdit() { }
		protected virtual RepositoryItem CreateRepositoryItem() => new RepositoryItem();
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
		public RepositoryItem Properties
		{
			get
			{
				if (properties == null)
				{
					// A registered editor name gives the repository item type, as the editor's own registration says.
					var info = Registrator.EditorRegistrationInfo.Default.Editors[EditorTypeName];
					properties = info?.PropertiesType != null ? (RepositoryItem)Activator.CreateInstance(info.PropertiesType) : CreateRepositoryItem();
					properties.OwnerEdit = this;
				}
				return properties;
			}
		}
		public virtual string EditorTypeName => GetType().Name;
		public override AppearanceObject Appearance => Properties.Appearance;
		public override BorderStyles BorderStyle { get => Properties.BorderStyle; set => Properties.BorderStyle = value; }
		public event EventHandler EditValueChanged;
		public event ChangingEventHandler EditValueChanging;
		public event EventHandler Modified;
		/// <summary>
		/// FormatEditValue, ParseEditValue and CustomDisplayText are never raised in this stub, so
		/// display text comes from Properties alone; DevExpress raises them when it formats, parses
		/// and shows the edit value.
		/// </summary>
		public event ConvertEditValueEventHandler FormatEditValue;
		public event ConvertEditValueEventHandler ParseEditValue;
		public event CustomDisplayTextEventHandler CustomDisplayText;
		public bool IsModified { get; set; }
		/// <summary>
		/// Only stored: no error icon appears, unlike DevExpress, where a non-empty ErrorText shows
		/// one beside the editor.
		/// </summary>
		public string ErrorText { get; set; }
		public bool InplaceType => false;
		public virtual bool ReadOnly { get => Properties.ReadOnly; set => Properties.ReadOnly = value; }
		public object OldEditValue { get; private set; }
		[Bindable(true)]
		public virtual object EditValue
		{
			get => editValue;
			set
			{
				if (Equals(editValue, value)) return;
				var e = new ChangingEventArgs(editValue, value);
				EditValueChanging?.Invoke(this, e);
				if (e.Cancel) { SyncControl(); return; }
				OldEditValue = editValue;
				editValue = e.NewValue;
				SyncControl();
				OnEditValueChanged();
			}
		}
		protected virtual void OnEditValueChanged()
		{
			// IsModified and Modified follow every change of EditValue here, including changes
			// made in code; DevExpress sets and raises them only for changes the user makes.
			IsModified = true;
			EditValueChanged?.Invoke(this, EventArgs.Empty);
			Modified?.Invoke(this, EventArgs.Empty);
			base.OnTextChanged(EventArgs.Empty);
		}
		/// <summary>Called by the inner control when the user changed the value.</summary>
		protected void SetValueFromControl(object value)
		{
			if (inSync) return;
			inSync = true;
			try { EditValue = value; } finally { inSync = false; }
		}
		void SyncControl()
		{
			if (inSync) return;
			inSync = true;
			try { UpdateControl(); } finally { inSync = false; }
		}
		/// <summary>Shows EditValue in the inner control.</summary>
		protected virtual void UpdateControl() { Invalidate(); }
		protected internal virtual void OnPropertiesChanged() { }
		public override string Text { get => Properties.GetDisplayText(EditValue); set => EditValue = value; }
		public virtual string GetDisplayText(object value) => Properties.GetDisplayText(value);
		public virtual void Reset() { EditValue = null; }
		/// <summary>
		/// Empty here; DevExpress passes the key to the editor as if it had been typed.
		/// </summary>
		public virtual void SendKey(Message message, KeyEventArgs e) { }
		public virtual void SelectAll() { }
		public virtual void ShowPopup() { }
		public virtual void ClosePopup() { }
		public virtual void CancelPopup() { }
		public bool IsEditorActive => Focused;
		protected override Size DefaultSize => new Size(100, 20);
		protected override void OnEnabledChanged(EventArgs e) { base.OnEnabledChanged(e); foreach (Control c in Controls) c.Enabled = Enabled; }
		protected override void OnFontChanged(EventArgs e) { base.OnFontChanged(e); }
	}

	/// <summary>One-line text editor, on a WinForms TextBox.</summary>
	public class TextEdit : BaseEdit
	{
		protected readonly TextBoxMaskBox box;
		public TextEdit()
		{
			box = CreateMaskBoxInstance();
			box.Dock = DockStyle.Fill;
			box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			box.TextChanged += (s, e) => SetValueFromControl(ValueFromText(box.Text));
			box.KeyDown += (s, e) => OnKeyDown(e);
			box.KeyPress += (s, e) => OnKeyPress(e);
			box.KeyUp += (s, e) => OnKeyUp(e);
			box.Enter += (s, e) => OnEnter(e);
			box.Leave += (s, e) => OnLeave(e);
			box.GotFocus += (s, e) => OnGotFocus(e);
			box.LostFocus += (s, e) => OnLostFocus(e);
			box.Click += (s, e) => OnClick(e);
			box.DoubleClick += (s, e) => OnDoubleClick(e);
			box.MouseDown += (s, e) => OnMouseDown(e);
			box.MouseUp += (s, e) => OnMouseUp(e);
			box.Validating += (s, e) => OnValidating(e);
			Controls.Add(box);
		}
		protected override RepositoryItem CreateRepositoryItem() => new RepositoryItemTextEdit();
		public new RepositoryItemTextEdit Properties => (RepositoryItemTextEdit)base.Properties;
		public TextBoxMaskBox MaskBox => box;
		protected virtual TextBoxMaskBox CreateMaskBoxInstance() => new TextBoxMaskBox(this);
		public override string Text { get => box.Text; set => box.Text = value ?? ""; }
		protected override void UpdateControl() { box.Text = Properties.GetDisplayText(EditValue); }
		/// <summary>The value that typed text stands for.</summary>
		protected virtual object ValueFromText(string text) => text;
		protected internal override void OnPropertiesChanged()
		{
			var p = Properties;
			box.ReadOnly = p.ReadOnly;
			box.MaxLength = p.MaxLength > 0 ? p.MaxLength : 32767;
			box.CharacterCasing = p.CharacterCasing;
			if (p.PasswordChar != '\0') box.PasswordChar = p.PasswordChar;
			else box.UseSystemPasswordChar = p.UseSystemPasswordChar;
		}
		public int SelectionStart { get => box.SelectionStart; set => box.SelectionStart = value; }
		public int SelectionLength { get => box.SelectionLength; set => box.SelectionLength = value; }
		public string SelectedText { get => box.SelectedText; set => box.SelectedText = value; }
		public override void SelectAll() { box.SelectAll(); }
		public void Select(int start, int length) { box.Select(start, length); }
		public void DeselectAll() { box.DeselectAll(); }
		public void Copy() { box.Copy(); }
		public void Paste() { box.Paste(); }
		public void Cut() { box.Cut(); }
		public void Undo() { box.Undo(); }
		public void ScrollToCaret() { box.ScrollToCaret(); }
		public new bool Focus() { return box.Focus(); }
		public override bool Focused => box.Focused;
		public override Color BackColor { get => box.BackColor; set => box.BackColor = value; }
		public override Color ForeColor { get => box.ForeColor; set => box.ForeColor = value; }
		public override Font Font { get => base.Font; set { base.Font = value; box.Font = value; } }
		public HorizontalAlignment TextAlign { get => box.TextAlign; set => box.TextAlign = value; }
	}

	/// <summary>The text box inside a TextEdit.</summary>
	public class TextBoxMaskBox : TextBox
	{
		public TextBoxMaskBox() { }
		public TextBoxMaskBox(TextEdit owner) { OwnerEdit = owner; }
		public TextEdit OwnerEdit { get; }
	}

	public class ConvertEditValueEventArgs : EventArgs
	{
		public ConvertEditValueEventArgs(object value) { Value = value; }
		public object Value { get; set; }
		public bool Handled { get; set; }
	}
	public delegate void ConvertEditValueEventHandler(object sender, ConvertEditValueEventArgs e);
	public class CustomDisplayTextEventArgs : EventArgs
	{
		public CustomDisplayTextEventArgs(object value, string displayText) { Value = value; DisplayText = displayText; }
		public object Value { get; }
		public string DisplayText { get; set; }
	}
	public delegate void CustomDisplayTextEventHandler(object sender, CustomDisplayTextEventArgs e);
}

namespace DevExpress.XtraEditors.Mask
{
	public enum MaskType { None, DateTime, DateTimeAdvancingCaret, Numeric, RegEx, Regular, Simple, Custom, TimeSpan }
	public enum AutoCompleteType { Default, None, Strong, Optimistic }

	public class MaskProperties
	{
		public MaskType MaskType { get; set; }
		public string EditMask { get; set; } = "";
		public bool UseMaskAsDisplayFormat { get; set; }
		public bool IgnoreMaskBlank { get; set; } = true;
		public char PlaceHolder { get; set; } = '_';
		public AutoCompleteType AutoComplete { get; set; }
		public System.Globalization.CultureInfo Culture { get; set; }
	}
}

namespace DevExpress.XtraEditors.Controls
{
	public enum BorderStyles { Default, NoBorder, Simple, Flat, HotFlat, UltraFlat, Style3D, Office2003 }
	internal static class BorderStylesExtensions
	{
		/// <summary>The WinForms border a control shows for a border style: none for NoBorder (and for Default where the control has none by default), a single line otherwise.</summary>
		internal static System.Windows.Forms.BorderStyle ToWinForms(this BorderStyles style, bool borderByDefault) =>
			style == BorderStyles.NoBorder || (style == BorderStyles.Default && !borderByDefault) ? System.Windows.Forms.BorderStyle.None : System.Windows.Forms.BorderStyle.FixedSingle;
	}
	public enum TextEditStyles { Standard, DisableTextEditor, HideTextEditor }
	public enum EditorButtonShowMode { Default, Always, NotActive }
	public enum ShowDropDown { Never, SingleClick, DoubleClick }
}
