// Stand-in for DevExpress DevExpress.Skins (not served by any registry): called members only, on Windows Forms.
using System;
using System.Collections.Generic;
using System.Drawing;
using System.Reflection;
using System.Windows.Forms;

namespace DevExpress.Skins
{
	public interface ISkinProvider { string SkinName { get; } }

	public class Skin
	{
		public Skin(string name) { Name = name; }
		public string Name { get; }
		public Dictionary<string, SkinElement> Elements { get; } = new Dictionary<string, SkinElement>();
		public SkinElement this[string name] { get { if (!Elements.TryGetValue(name, out var e)) Elements[name] = e = new SkinElement(name); return e; } }
		public SkinColors Colors { get; } = new SkinColors();
	}
	public class SkinElement
	{
		public SkinElement(string name) { ElementName = name; }
		public string ElementName { get; }
	}
	public class SkinColors : Dictionary<string, Color>
	{
	}
	public class SkinContainer
	{
		public SkinContainer(string name) { SkinName = name; }
		public string SkinName { get; }
	}

	/// <summary>The registry of skins by name; skin assemblies and bonus skins add their names.</summary>
	public class SkinManager
	{
		public static SkinManager Default { get; } = new SkinManager();
		/// <summary>
		/// In this stub only these three names are preloaded; other names get in only through
		/// RegisterSkin, RegisterAssembly or BonusSkins.Register.
		/// </summary>
		public List<SkinContainer> Skins { get; } = new List<SkinContainer> { new SkinContainer("DevExpress Style"), new SkinContainer("Office 2019 Colorful"), new SkinContainer("Basic") };
		public static bool AllowFormSkins { get; private set; }
		public static bool AllowMdiFormSkins { get; private set; }
		/// <summary>
		/// This stub only records the flag and FormPainter paints nothing, so forms keep the system
		/// frame; DevExpress then paints skinned title bars on its own forms.
		/// </summary>
		public static void EnableFormSkins() { AllowFormSkins = true; }
		public static void EnableMdiFormSkins() { AllowMdiFormSkins = true; }
		public void RegisterSkin(string name) { if (!Skins.Exists(s => s.SkinName == name)) Skins.Add(new SkinContainer(name)); }
		/// <summary>Registers the skins that an assembly declares (a public string[] property whose first element is the skin's name).</summary>
		public bool RegisterAssembly(Assembly assembly)
		{
			bool any = false;
			foreach (var t in assembly.GetExportedTypes())
			{
				if (t.IsAbstract || t.GetConstructor(Type.EmptyTypes) == null) continue;
				foreach (var p in t.GetProperties())
					if (p.PropertyType == typeof(string[]) && p.Name.StartsWith("SkinInfo"))
					{
						var info = (string[])p.GetValue(Activator.CreateInstance(t));
						if (info != null && info.Length > 0) { RegisterSkin(info[0]); any = true; }
					}
			}
			return any;
		}
	}

	public static class CommonSkins
	{
		static readonly Dictionary<string, Skin> skins = new Dictionary<string, Skin>();
		public static Skin GetSkin(ISkinProvider provider)
		{
			var name = provider?.SkinName ?? "DevExpress Style";
			if (!skins.TryGetValue(name, out var s)) skins[name] = s = new Skin(name);
			return s;
		}
		public const string SkinForm = "Form";
	}

	public static class RectangleHelper
	{
		public static Rectangle GetCenterBounds(Rectangle bounds, Size size) => new Rectangle(bounds.X + (bounds.Width - size.Width) / 2, bounds.Y + (bounds.Height - size.Height) / 2, size.Width, size.Height);
	}
}

namespace DevExpress.Skins.XtraForm
{
	/// <summary>Painter of a skinned form's title bar; here the system draws the frame, so nothing is painted.</summary>
	public class FormPainter
	{
		public FormPainter(Control owner, ISkinProvider provider) { Owner = owner; Provider = provider; }
		public Control Owner { get; }
		public ISkinProvider Provider { get; }
		public Rectangle TextBounds { get; protected set; }
		public Rectangle CaptionBounds { get; protected set; }
		public string Text => Owner?.Text;
		protected virtual void DrawText(Utils.Drawing.GraphicsCache cache) { }
		protected virtual void DrawBackground(Utils.Drawing.GraphicsCache cache) { }
		protected virtual void DrawIcon(Utils.Drawing.GraphicsCache cache) { }
		protected virtual int CalcTextHeight(Utils.Drawing.GraphicsCache cache, Utils.AppearanceObject appearance) => (int)Math.Ceiling(appearance.GetFont().GetHeight());
		protected virtual Utils.AppearanceObject GetDefaultAppearance() => new Utils.AppearanceObject { Font = Owner?.Font };
		protected virtual bool AllowHtmlDraw => false;
		protected virtual void DrawHtmlText(Utils.Drawing.GraphicsCache cache, Utils.AppearanceObject appearance) { }
		protected virtual void DrawTextShadow(Utils.Drawing.GraphicsCache cache, Utils.AppearanceObject appearance, Rectangle bounds) { }
	}
}
