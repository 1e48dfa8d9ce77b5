// Stand-in for DevExpress DevExpress.XtraEditors.Repository (not served by any registry): called members only, on Windows Forms.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;
using DevExpress.Utils;
using DevExpress.LookAndFeel;
using DevExpress.XtraEditors.Controls;

namespace DevExpress.XtraEditors.Repository
{
	/// <summary>Settings of an editor; kept by the editor or by a grid column's in-place editor.</summary>
	public class RepositoryItem : Component, ISupportInitialize
	{
		bool readOnly;
		protected internal BaseEdit OwnerEdit { get; set; }
		protected void Changed() { OwnerEdit?.OnPropertiesChanged(); }
		public string Name { get; set; }
		public object Tag { get; set; }
		public virtual string EditorTypeName => GetType().Name.Replace("RepositoryItem", "");
		public bool ReadOnly { get => readOnly; set { readOnly = value; Changed(); } }
		public bool AutoHeight { get; set; } = true;
		public bool AllowFocused { get; set; } = true;
		public BorderStyles BorderStyle { get; set; }
		public UserLookAndFeel LookAndFeel { get; } = new UserLookAndFeel();
		public AppearanceObject Appearance { get; } = new AppearanceObject();
		public AppearanceObject AppearanceDisabled { get; } = new AppearanceObject();
		public AppearanceObject AppearanceFocused { get; } = new AppearanceObject();
		public AppearanceObject AppearanceReadOnly { get; } = new AppearanceObject();
		public FormatInfo DisplayFormat { get; } = new FormatInfo();
		public FormatInfo EditFormat { get; } = new FormatInfo();
		public string NullText { get; set; } = "";
		public DefaultBoolean AllowHtmlDraw { get; set; }
		public event EventHandler EditValueChanged;
		public event ChangingEventHandler EditValueChanging;
		public event CustomDisplayTextEventHandler CustomDisplayText;
		public event ConvertEditValueEventHandler ParseEditValue;
		public event ConvertEditValueEventHandler FormatEditValue;
		/// <summary>
		/// In this stub these input and focus events are only declared and never raised, while the
		/// real editor settings raise them from the editor they belong to.
		/// </summary>
		public event KeyEventHandler KeyDown;
		public event KeyPressEventHandler KeyPress;
		public event EventHandler Click;
		public event EventHandler DoubleClick;
		public event EventHandler Leave;
		public event EventHandler Enter;
		public event CancelEventHandler Validating;
		public BaseEdit OwnerEditor => OwnerEdit;
		public virtual string GetDisplayText(object editValue) => GetDisplayText(DisplayFormat, editValue);
		public virtual string GetDisplayText(FormatInfo format, object editValue)
		{
			var text = (editValue == null || editValue is DBNull) ? NullText : format.GetDisplayText(editValue);
			if (CustomDisplayText != null) { var e = new CustomDisplayTextEventArgs(editValue, text); CustomDisplayText(this, e); text = e.DisplayText; }
			return text ?? "";
		}
		public virtual BaseEdit CreateEditor() => new TextEdit();
		public virtual void Assign(RepositoryItem item) { ReadOnly = item.ReadOnly; NullText = item.NullText; BorderStyle = item.BorderStyle; AutoHeight = item.AutoHeight; }
		public void BeginInit() { }
		public void EndInit() { Changed(); }
		/// <summary>
		/// In this stub BeginUpdate does nothing, so each setter that calls Changed still notifies
		/// the owner editor at once, while the real BeginUpdate holds change notifications back
		/// until the matching EndUpdate.
		/// </summary>
		public void BeginUpdate() { }
		public void EndUpdate() { Changed(); }
		internal void RaiseEditValueChanged(object sender) { EditValueChanged?.Invoke(sender, EventArgs.Empty); }
	}

	public class RepositoryItemTextEdit : RepositoryItem
	{
		int maxLength; CharacterCasing casing; char passwordChar; bool useSystemPasswordChar;
		public int MaxLength { get => maxLength; set { maxLength = value; Changed(); } }
		public CharacterCasing CharacterCasing { get => casing; set { casing = value; Changed(); } }
		public char PasswordChar { get => passwordChar; set { passwordChar = value; Changed(); } }
		public bool UseSystemPasswordChar { get => useSystemPasswordChar; set { useSystemPasswordChar = value; Changed(); } }
		public Mask.MaskProperties Mask { get; } = new Mask.MaskProperties();
		public string NullValuePrompt { get; set; }
		public bool NullValuePromptShowForEmptyValue { get; set; }
		public bool HideSelection { get; set; } = true;
		public TextEditStyles TextEditStyle { get; set; }
		public AutoCompleteMode AutoCompleteMode { get; set; }
		public AutoCompleteSource AutoCompleteSource { get; set; }
		public override BaseEdit CreateEditor() => new TextEdit();
	}

	/// <summary>A list of repository items (a grid's or a persistent repository's).</summary>
	public class RepositoryItemCollection : List<RepositoryItem>
	{
		public void AddRange(RepositoryItem[] items) { base.AddRange(items); }
		public RepositoryItem Add(string editorName)
		{
			var t = Type.GetType("DevExpress.XtraEditors.Repository.RepositoryItem" + editorName) ?? typeof(RepositoryItemTextEdit);
			var item = (RepositoryItem)Activator.CreateInstance(t);
			Add(item);
			return item;
		}
		public RepositoryItem this[string name] => Find(i => i.Name == name);
	}

	/// <summary>Component that holds repository items for other controls to share.</summary>
	public class PersistentRepository : Component, ISupportInitialize
	{
		public PersistentRepository() { }
		public PersistentRepository(IContainer container) { container?.Add(this); }
		public RepositoryItemCollection Items { get; } = new RepositoryItemCollection();
		public void BeginInit() { }
		public void EndInit() { }
	}
}
