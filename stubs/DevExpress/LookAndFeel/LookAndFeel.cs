// Stand-in for DevExpress DevExpress.LookAndFeel (not served by any registry): called members only, on Windows Forms.
using System;
using System.ComponentModel;
using System.Drawing;

namespace DevExpress.LookAndFeel
{
	public enum LookAndFeelStyle { Flat, UltraFlat, Style3D, Office2003, WindowsXP, Skin }

	/// <summary>Skin/style settings of a control or the application (kept, not drawn).</summary>
	public class UserLookAndFeel : Skins.ISkinProvider
	{
		public UserLookAndFeel() { }
		/// <summary>
		/// The owner is ignored in this stub; in DevExpress the owner is the control whose look and
		/// feel this object sets.
		/// </summary>
		public UserLookAndFeel(object owner) { }
		public static UserLookAndFeel Default { get; } = new UserLookAndFeel();
		public LookAndFeelStyle Style { get; set; } = LookAndFeelStyle.Skin;
		public bool UseDefaultLookAndFeel { get; set; } = true;
		public bool UseWindowsXPTheme { get; set; }
		string skinName;
		public string SkinName { get => skinName ?? (this == Default ? "DevExpress Style" : Default.SkinName); set { skinName = value; StyleChanged?.Invoke(this, EventArgs.Empty); } }
		public Color SkinMaskColor { get; set; }
		public Color SkinMaskColor2 { get; set; }
		public Utils.DefaultBoolean TouchUIMode { get; set; } = Utils.DefaultBoolean.Default;
		public float TouchScaleFactor { get; set; } = 1f;
		public UserLookAndFeel ActiveLookAndFeel => UseDefaultLookAndFeel && this != Default ? Default : this;
		public string ActiveSkinName => ActiveLookAndFeel.SkinName;
		public LookAndFeelStyle ActiveStyle => ActiveLookAndFeel.Style;
		public object DesignService { get; set; }
		public event EventHandler StyleChanged;
		public void SetSkinStyle(string skinName) { Style = LookAndFeelStyle.Skin; SkinName = skinName; }
		/// <summary>
		/// The palette name is ignored, so only the skin changes; DevExpress also applies the named
		/// palette of that skin.
		/// </summary>
		public void SetSkinStyle(string skinName, string paletteName) { SetSkinStyle(skinName); }
		public void SetStyle(LookAndFeelStyle style, bool useWindowsXPTheme, bool useDefaultLookAndFeel) { Style = style; UseWindowsXPTheme = useWindowsXPTheme; UseDefaultLookAndFeel = useDefaultLookAndFeel; }
		public void Assign(UserLookAndFeel source) { Style = source.Style; UseDefaultLookAndFeel = source.UseDefaultLookAndFeel; skinName = source.skinName; }
	}

	/// <summary>Component a form drops in to set the application's look and feel.</summary>
	public class DefaultLookAndFeel : Component
	{
		public DefaultLookAndFeel() { }
		public DefaultLookAndFeel(IContainer container) { container?.Add(this); }
		public UserLookAndFeel LookAndFeel => UserLookAndFeel.Default;
	}
}
