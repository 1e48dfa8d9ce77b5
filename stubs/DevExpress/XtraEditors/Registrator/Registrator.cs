// Stand-in for DevExpress DevExpress.XtraEditors.Registrator (not served by any registry): called members only, on Windows Forms.
using System;
using System.Collections.ObjectModel;
using System.Drawing;

namespace DevExpress.XtraEditors.Registrator
{
	/// <summary>An editor registered by name: its control type and its repository item type.</summary>
	public class EditorClassInfo
	{
		public EditorClassInfo(string name, Type editorType, Type propertiesType, Type viewInfoType, Drawing.BaseEditPainter painter, bool designTimeVisible) : this(name, editorType, propertiesType, viewInfoType, painter, designTimeVisible, null) { }
		public EditorClassInfo(string name, Type editorType, Type propertiesType, Type viewInfoType, Drawing.BaseEditPainter painter, bool designTimeVisible, Image image)
		{
			Name = name; EditorType = editorType; PropertiesType = propertiesType; ViewInfoType = viewInfoType; Painter = painter; DesignTimeVisible = designTimeVisible; Image = image;
		}
		public string Name { get; }
		public Type EditorType { get; }
		public Type PropertiesType { get; }
		public Type ViewInfoType { get; }
		public Drawing.BaseEditPainter Painter { get; }
		public bool DesignTimeVisible { get; }
		public Image Image { get; }
	}
	public class EditorClassInfoCollection : KeyedCollection<string, EditorClassInfo>
	{
		protected override string GetKeyForItem(EditorClassInfo item) => item.Name;
		public new void Add(EditorClassInfo item) { if (Contains(item.Name)) Remove(item.Name); base.Add(item); }
		public new EditorClassInfo this[string name] => name != null && Contains(name) ? base[name] : null;
	}
	/// <summary>The registry of editors by name; an editor takes its Properties type from it.</summary>
	public class EditorRegistrationInfo
	{
		/// <summary>
		/// Default starts with an empty Editors collection in this stub, whereas DevExpress fills
		/// its default registry with the built-in editors.
		/// </summary>
		public static EditorRegistrationInfo Default { get; } = new EditorRegistrationInfo();
		public EditorClassInfoCollection Editors { get; } = new EditorClassInfoCollection();
	}

	/// <summary>Names the shared method that registers a custom editor.</summary>
	[AttributeUsage(AttributeTargets.Class)]
	public class UserRepositoryItemAttribute : Attribute
	{
		public UserRepositoryItemAttribute(string registerMethodName) { RegisterMethodName = registerMethodName; }
		public string RegisterMethodName { get; }
	}
}

namespace DevExpress.XtraEditors.ViewInfo
{
	public class BaseEditViewInfo { public BaseEditViewInfo(Repository.RepositoryItem item) { Item = item; } public Repository.RepositoryItem Item { get; } }
	public class TextEditViewInfo : BaseEditViewInfo { public TextEditViewInfo(Repository.RepositoryItem item) : base(item) { } }
	public class ButtonEditViewInfo : TextEditViewInfo { public ButtonEditViewInfo(Repository.RepositoryItem item) : base(item) { } }
	public class MemoEditViewInfo : TextEditViewInfo { public MemoEditViewInfo(Repository.RepositoryItem item) : base(item) { } }
	public class PopupBaseEditViewInfo : ButtonEditViewInfo { public PopupBaseEditViewInfo(Repository.RepositoryItem item) : base(item) { } }
	public class DateEditViewInfo : PopupBaseEditViewInfo { public DateEditViewInfo(Repository.RepositoryItem item) : base(item) { } }
}

namespace DevExpress.XtraEditors.Drawing
{
	public class BaseEditPainter { }
	public class TextEditPainter : BaseEditPainter { }
	public class MemoEditPainter : TextEditPainter { }
	public class ButtonEditPainter : TextEditPainter { }
}
