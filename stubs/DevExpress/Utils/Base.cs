// Stand-in for DevExpress DevExpress.Utils (not served by any registry): called members only, on Windows Forms.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;

namespace DevExpress.Utils
{
	public enum DefaultBoolean { True, False, Default }
	public enum HorzAlignment { Default, Near, Center, Far }
	public enum VertAlignment { Default, Top, Center, Bottom }
	public enum WordWrap { Default, Wrap, NoWrap }
	public enum Trimming { Default, None, Character, Word, EllipsisCharacter, EllipsisWord, EllipsisPath }
	public enum HKeyPrefix { Default, None, Show, Hide }
	public enum ToolTipIconType { None, Application, Asterisk, Error, Exclamation, Hand, Information, Question, Warning, WindLogo }
	public enum ToolTipAnchor { Default, Object, Cursor }
	public enum ToolTipType { Default, Standard, SuperTip, Flyout }
	public enum ToolTipLocation { Default, BottomLeft, BottomCenter, BottomRight, TopLeft, TopCenter, TopRight, LeftTop, LeftCenter, LeftBottom, RightTop, RightCenter, RightBottom }
	public enum FormatType { None, Numeric, DateTime, Custom }
	public enum Locations { Default, Left, Top, Right, Bottom }

	public class TextOptions
	{
		public HorzAlignment HAlignment { get; set; }
		public VertAlignment VAlignment { get; set; }
		public WordWrap WordWrap { get; set; }
		public Trimming Trimming { get; set; }
	}

	public class AppearanceOptions
	{
		public bool UseFont { get; set; }
		public bool UseBackColor { get; set; }
		public bool UseForeColor { get; set; }
		public bool UseBorderColor { get; set; }
		public bool UseTextOptions { get; set; }
		public bool UseImage { get; set; }
	}

	public class AppearanceObject
	{
		public AppearanceObject() { }
		public AppearanceObject(string name) { }
		public AppearanceObject(AppearanceObject source) { if (source != null) Assign(source); }
		public Brush GetForeBrush(Drawing.GraphicsCache cache) => cache.GetSolidBrush(ForeColor.IsEmpty ? SystemColors.ControlText : ForeColor);
		public Color GetBackColor() => BackColor;
		/// <summary>String format of the text options (alignment, wrapping, trimming).</summary>
		public StringFormat GetStringFormat()
		{
			var f = new StringFormat();
			f.Alignment = TextOptions.HAlignment == HorzAlignment.Center ? StringAlignment.Center : TextOptions.HAlignment == HorzAlignment.Far ? StringAlignment.Far : StringAlignment.Near;
			f.LineAlignment = TextOptions.VAlignment == VertAlignment.Top ? StringAlignment.Near : TextOptions.VAlignment == VertAlignment.Bottom ? StringAlignment.Far : StringAlignment.Center;
			if (TextOptions.WordWrap != WordWrap.Wrap) f.FormatFlags |= StringFormatFlags.NoWrap;
			if (TextOptions.Trimming == Trimming.EllipsisCharacter) f.Trimming = StringTrimming.EllipsisCharacter;
			else if (TextOptions.Trimming == Trimming.Word) f.Trimming = StringTrimming.Word;
			else if (TextOptions.Trimming == Trimming.None) f.Trimming = StringTrimming.None;
			return f;
		}
		Font font;
		Color backColor, foreColor;
		/// <summary>The font set, else the default font; setting it turns Options.UseFont on (as setting the colours turns their options on).</summary>
		public Font Font { get => font ?? Control.DefaultFont; set { font = value; Options.UseFont = value != null; } }
		public Color BackColor { get => backColor; set { backColor = value; Options.UseBackColor = !value.IsEmpty; } }
		public Color BackColor2 { get; set; }
		public Color ForeColor { get => foreColor; set { foreColor = value; Options.UseForeColor = !value.IsEmpty; } }
		/// <summary>The font this appearance asks for (Options.UseFont and a font set), or null to keep the control's own.</summary>
		internal Font UsedFont => Options.UseFont ? font : null;
		public Color BorderColor { get; set; }
		public Image Image { get; set; }
		public System.Drawing.Drawing2D.LinearGradientMode GradientMode { get; set; }
		public FontStyle FontStyleDelta { get; set; }
		public AppearanceOptions Options { get; } = new AppearanceOptions();
		public TextOptions TextOptions { get; } = new TextOptions();
		public Font GetFont() => Font;
		public void Assign(AppearanceObject source)
		{
			// In this stub TextOptions, GradientMode and FontStyleDelta are not copied, unlike
			// DevExpress, whose Assign copies them along with the rest of the appearance.
			font = source.font; backColor = source.backColor; BackColor2 = source.BackColor2; foreColor = source.foreColor; BorderColor = source.BorderColor; Image = source.Image;
			Options.UseFont = source.Options.UseFont; Options.UseBackColor = source.Options.UseBackColor; Options.UseForeColor = source.Options.UseForeColor;
			Options.UseBorderColor = source.Options.UseBorderColor; Options.UseTextOptions = source.Options.UseTextOptions; Options.UseImage = source.Options.UseImage;
		}
		/// <summary>Takes over what another appearance sets (its used font and colours), keeping the rest.</summary>
		internal void Overlay(AppearanceObject top)
		{
			if (top.UsedFont != null) Font = top.UsedFont;
			if (top.Options.UseBackColor) BackColor = top.BackColor;
			if (top.Options.UseForeColor) ForeColor = top.ForeColor;
		}
		public void Reset() { Font = null; BackColor = BackColor2 = ForeColor = BorderColor = Color.Empty; Image = null; }
	}

	public class AppearanceDefault : AppearanceObject { }

	/// <summary>Named group of appearances (Normal/Hovered/Pressed/Disabled...).</summary>
	public class StateAppearances
	{
		public AppearanceObject Normal { get; } = new AppearanceObject();
		public AppearanceObject Hovered { get; } = new AppearanceObject();
		public AppearanceObject Pressed { get; } = new AppearanceObject();
		public AppearanceObject Disabled { get; } = new AppearanceObject();
		public AppearanceObject Selected { get; } = new AppearanceObject();
		public AppearanceObject Focused { get; } = new AppearanceObject();
	}

	public class FormatInfo
	{
		public FormatType FormatType { get; set; }
		public string FormatString { get; set; } = "";
		public IFormatProvider Format { get; set; }
		public string GetDisplayText(object val)
		{
			if (val == null || val is DBNull) return "";
			if (FormatType != FormatType.None && !string.IsNullOrEmpty(FormatString) && val is IFormattable f)
				return FormatString.Contains("{") ? string.Format(Format, FormatString, val) : f.ToString(FormatString, Format);
			return val.ToString();
		}
	}

	// ---- tool tips ----
	public abstract class BaseToolTipItem
	{
		public int LeftIndent { get; set; }
	}
	public class ToolTipItem : BaseToolTipItem
	{
		public string Text { get; set; } = "";
		public Image Image { get; set; }
		public bool AllowHtmlText { get; set; }
		public AppearanceObject Appearance { get; } = new AppearanceObject();
		public ToolTipItemImageOptions ImageOptions { get; } = new ToolTipItemImageOptions();
		public ToolTipIconType Icon { get; set; }
	}
	public class ToolTipItemImageOptions : ImageOptions { }
	public class ToolTipTitleItem : ToolTipItem { }
	public class ToolTipSeparatorItem : BaseToolTipItem { }

	public class ToolTipItemCollection : List<BaseToolTipItem>
	{
		public ToolTipItem Add(string text) { var i = new ToolTipItem { Text = text }; Add(i); return i; }
	}

	public class SuperToolTip
	{
		public ToolTipItemCollection Items { get; } = new ToolTipItemCollection();
		public bool AllowHtmlText { get; set; }
		public int MaxWidth { get; set; }
		public void Setup(SuperToolTipSetupArgs args)
		{
			// This stub reads only the title and contents; the footer and ShowFooterSeparator are
			// ignored, whereas DevExpress also adds footer and separator items. The title and
			// contents are each added only when their text is not empty.
			Items.Clear();
			if (!string.IsNullOrEmpty(args.Title.Text)) Items.Add(new ToolTipTitleItem { Text = args.Title.Text });
			if (!string.IsNullOrEmpty(args.Contents.Text)) Items.Add(new ToolTipItem { Text = args.Contents.Text, Image = args.Contents.Image });
		}
		/// <summary>The plain text of all items, one a line (what a WinForms tool tip shows).</summary>
		public override string ToString()
		{
			var lines = new List<string>();
			foreach (var i in Items) if (i is ToolTipItem t && !string.IsNullOrEmpty(t.Text)) lines.Add(t.Text);
			return string.Join(Environment.NewLine, lines);
		}
	}
	public class SuperToolTipSetupArgs
	{
		public ToolTipItem Title { get; } = new ToolTipItem();
		public ToolTipItem Contents { get; } = new ToolTipItem();
		public ToolTipItem Footer { get; } = new ToolTipItem();
		public bool ShowFooterSeparator { get; set; }
		public bool AllowHtmlText { get; set; }
	}

	public class ToolTipControllerShowEventArgs : EventArgs
	{
		public ToolTipControllerShowEventArgs() { }
		public ToolTipControllerShowEventArgs(Control control, object obj) { SelectedControl = control; SelectedObject = obj; }
		public string ToolTip { get; set; }
		public string Title { get; set; }
		public SuperToolTip SuperTip { get; set; }
		public ToolTipIconType IconType { get; set; }
		public ToolTipType ToolTipType { get; set; }
		public ToolTipLocation ToolTipLocation { get; set; }
		public Control SelectedControl { get; set; }
		public object SelectedObject { get; set; }
		public bool Show { get; set; } = true;
		public bool AllowHtmlText { get; set; }
	}
	public delegate void ToolTipControllerBeforeShowEventHandler(object sender, ToolTipControllerShowEventArgs e);
	public class ToolTipControllerGetActiveObjectInfoEventArgs : EventArgs
	{
		public ToolTipControllerGetActiveObjectInfoEventArgs(Control control, Point point) { SelectedControl = control; ControlMousePosition = point; }
		public Control SelectedControl { get; }
		public Point ControlMousePosition { get; }
		public ToolTipControlInfo Info { get; set; }
	}
	public delegate void ToolTipControllerGetActiveObjectInfoEventHandler(object sender, ToolTipControllerGetActiveObjectInfoEventArgs e);
	public class ToolTipControlInfo
	{
		public ToolTipControlInfo() { }
		public ToolTipControlInfo(object obj, string text) { Object = obj; Text = text; }
		public ToolTipControlInfo(object obj, string text, string title) : this(obj, text) { Title = title; }
		public object Object { get; set; }
		public string Text { get; set; }
		public string Title { get; set; }
		public SuperToolTip SuperTip { get; set; }
		public ToolTipType ToolTipType { get; set; }
		public ToolTipIconType IconType { get; set; }
	}

	/// <summary>A control that tells its tool tip controller which of its objects (and tip) lies under a point.</summary>
	internal interface IToolTipObjectSource { ToolTipControlInfo GetObjectInfo(Point point); }

	/// <summary>Shows tool tips of the controls that point at it, through a WinForms ToolTip: on hover, after BeforeShow handlers had their say.</summary>
	public class ToolTipController : Component
	{
		readonly ToolTip tip = new ToolTip();
		readonly Dictionary<Control, ToolTipControllerShowEventArgs> tips = new Dictionary<Control, ToolTipControllerShowEventArgs>();
		readonly List<Control> clients = new List<Control>();
		public ToolTipController() { }
		public ToolTipController(IContainer container) { container?.Add(this); }
		public static ToolTipController DefaultController { get; } = new ToolTipController();
		public bool AllowHtmlText { get; set; }
		public bool Active { get => tip.Active; set => tip.Active = value; }
		public int InitialDelay { get => tip.InitialDelay; set => tip.InitialDelay = value; }
		public int AutoPopDelay { get => tip.AutoPopDelay; set => tip.AutoPopDelay = value; }
		public int ReshowDelay { get => tip.ReshowDelay; set => tip.ReshowDelay = value; }
		/// <summary>
		/// Rounded, ToolTipType, ToolTipLocation, IconType, AllowHtmlText and the two appearances
		/// are stored but never read in this stub; DevExpress uses them to style its own tool tip
		/// window.
		/// </summary>
		public bool Rounded { get; set; }
		public ToolTipType ToolTipType { get; set; }
		public ToolTipLocation ToolTipLocation { get; set; }
		public ToolTipIconType IconType { get; set; }
		public AppearanceObject Appearance { get; } = new AppearanceObject();
		public AppearanceObject AppearanceTitle { get; } = new AppearanceObject();
		/// <summary>The object whose tip shows (or is about to show), as the hovered control reported it.</summary>
		public object ActiveObject { get; private set; }
		public event ToolTipControllerBeforeShowEventHandler BeforeShow;
		public event ToolTipControllerGetActiveObjectInfoEventHandler GetActiveObjectInfo;
		ToolTipControllerShowEventArgs TipOf(Control control)
		{
			if (!tips.TryGetValue(control, out var t)) tips[control] = t = new ToolTipControllerShowEventArgs(control, null);
			AddClientControl(control);
			return t;
		}
		public void SetToolTip(Control control, string text) { TipOf(control).ToolTip = text; }
		public string GetToolTip(Control control) => tips.TryGetValue(control, out var t) ? t.ToolTip : null;
		public void SetSuperTip(Control control, SuperToolTip superTip) { TipOf(control).SuperTip = superTip; }
		public void SetTitle(Control control, string title) { TipOf(control).Title = title; }
		public void SetToolTipIconType(Control control, ToolTipIconType type) { TipOf(control).IconType = type; }
		/// <summary>Shows a tip for the control, after the BeforeShow handlers had their say.</summary>
		public void ShowHint(ToolTipControllerShowEventArgs args, Control control)
		{
			ActiveObject = args.SelectedObject;
			BeforeShow?.Invoke(this, args);
			if (!args.Show || control == null) return;
			// A super tip becomes its items' plain text, one line each, shown in a WinForms
			// ToolTip, so images and HTML are lost; DevExpress draws super tips with their full
			// layout.
			string text = args.SuperTip != null ? args.SuperTip.ToString() : args.ToolTip;
			if (string.IsNullOrEmpty(text)) return;
			tip.ToolTipTitle = args.Title ?? "";
			tip.Show(text, control, control.PointToClient(Cursor.Position) + new Size(16, 16), AutoPopDelay > 0 ? AutoPopDelay : 5000);
		}
		public void ShowHint(string text, Control control) => ShowHint(new ToolTipControllerShowEventArgs(control, null) { ToolTip = text }, control);
		ToolTipControlInfo RaiseGetActiveObjectInfo(Control control, Point point)
		{
			var e = new ToolTipControllerGetActiveObjectInfoEventArgs(control, point);
			GetActiveObjectInfo?.Invoke(this, e);
			return e.Info;
		}
		/// <summary>Watches the mouse over the control (and its inner controls): a hover shows its tip; moves ask GetActiveObjectInfo handlers (else the control itself) for the object and tip of the point, shown through ShowHint.</summary>
		public void AddClientControl(Control control)
		{
			if (control == null || clients.Contains(control)) return;
			clients.Add(control);
			void Hook(Control c)
			{
				c.MouseHover += (s, e) => { if (tips.TryGetValue(control, out var t)) { var args = new ToolTipControllerShowEventArgs(control, null) { ToolTip = t.ToolTip, SuperTip = t.SuperTip, Title = t.Title, IconType = t.IconType }; ShowHint(args, c); } };
				c.MouseMove += (s, e) =>
				{
					var source = control as IToolTipObjectSource;
					if (GetActiveObjectInfo == null && source == null) return;
					var p = c == control ? e.Location : control.PointToClient(c.PointToScreen(e.Location));
					var info = GetActiveObjectInfo != null ? RaiseGetActiveObjectInfo(control, p) : source.GetObjectInfo(p);
					if (info == null) { if (ActiveObject != null) { tip.Hide(c); ActiveObject = null; } return; }
					if (Equals(info.Object, ActiveObject)) return;
					ShowHint(new ToolTipControllerShowEventArgs(control, info.Object) { ToolTip = info.Text, Title = info.Title, SuperTip = info.SuperTip, ToolTipType = info.ToolTipType, IconType = info.IconType }, c);
				};
				c.MouseLeave += (s, e) => { tip.Hide(c); ActiveObject = null; };
			}
			Hook(control);
			foreach (Control child in control.Controls) Hook(child);
		}
		protected override void Dispose(bool disposing) { if (disposing) tip.Dispose(); base.Dispose(disposing); }
	}

	/// <summary>A list of child objects that tells its owner: each item put in goes through Attach (e.g. to set its owner), every change (put in, taken out, cleared) calls Changed, once for a whole AddRange.</summary>
	public class OwnedList<T> : System.Collections.ObjectModel.Collection<T>
	{
		int updates;
		protected virtual void Attach(T item) { }
		protected virtual void Changed() { }
		void Notify() { if (updates == 0) Changed(); }
		protected override void InsertItem(int index, T item) { Attach(item); base.InsertItem(index, item); Notify(); }
		protected override void SetItem(int index, T item) { Attach(item); base.SetItem(index, item); Notify(); }
		protected override void RemoveItem(int index) { base.RemoveItem(index); Notify(); }
		protected override void ClearItems() { base.ClearItems(); Notify(); }
		public void AddRange(System.Collections.IEnumerable items) { BeginUpdate(); foreach (T i in items) Add(i); EndUpdate(); }
		public void BeginUpdate() { updates++; }
		public void EndUpdate() { if (updates > 0) updates--; Notify(); }
	}

	// ---- images ----
	public class ImageOptions
	{
		public Image Image { get; set; }
		public int ImageIndex { get; set; } = -1;
		public object Images { get; set; }
		public Svg.SvgImage SvgImage { get; set; }
		public Size SvgImageSize { get; set; }
		public Svg.SvgImageColorizationMode SvgImageColorizationMode { get; set; }
		public string ImageUri { get; set; }
		public bool AllowGlyphSkinning { get; set; }
		public object ImageToTextAlignment { get; set; }
		public Image GetImage() => Image ?? SvgImage?.Render(SvgImageSize);
	}

	public class ImageCollectionStreamer
	{
		public List<Image> Images { get; } = new List<Image>();
	}

	/// <summary>A list of images, as an ImageList keeps them.</summary>
	public class ImageCollection : Component
	{
		readonly List<Image> images = new List<Image>();
		public ImageCollection() { }
		public ImageCollection(IContainer container) { container?.Add(this); }
		public Size ImageSize { get; set; } = new Size(16, 16);
		public Color TransparentColor { get; set; }
		public ImageCollectionStreamer ImageStream { get => null; set { if (value != null) images.AddRange(value.Images); } }
		public List<Image> Images => images;
		public int Count => images.Count;
		public Image this[int index] => index >= 0 && index < images.Count ? images[index] : null;
		public void AddImage(Image image) { images.Add(image); }
		/// <summary>
		/// The name is dropped in this stub, so images can be reached by index only; DevExpress
		/// stores the name as a key for lookup.
		/// </summary>
		public void AddImage(Image image, string name) { images.Add(image); }
		public void InsertImage(Image image, string name, Type resourceType, string resourceName, int index) { images.Insert(Math.Min(index, images.Count), image); }
		public void Clear() { images.Clear(); }
	}

	public interface IDxImageUriProvider { }
	public class DXImageOptions : ImageOptions { }
}

namespace DevExpress.Utils.Svg
{
	public enum SvgImageColorizationMode { Default, None, CommonPalette, Full }

	/// <summary>An SVG picture as the designer files read it from resources; drawn here as a blank placeholder of its size.</summary>
	[Serializable]
	public class SvgImage
	{
		public SvgImage() { }
		/// <summary>
		/// In this stub the stream is never read, so Width and Height stay at their 16 defaults;
		/// DevExpress parses the SVG document from the stream.
		/// </summary>
		public SvgImage(System.IO.Stream stream) { }
		public double Width { get; set; } = 16;
		public double Height { get; set; } = 16;
		/// <summary>
		/// The path is ignored in this stub and a blank 16 by 16 image comes back; DevExpress loads
		/// the SVG from the file.
		/// </summary>
		public static SvgImage FromFile(string path) => new SvgImage();
		public static SvgImage FromStream(System.IO.Stream stream) => new SvgImage(stream);
		public Image Render(Size size)
		{
			if (size.IsEmpty) size = new Size((int)Width, (int)Height);
			return new Bitmap(Math.Max(1, size.Width), Math.Max(1, size.Height));
		}
	}

	public class SvgImageCollection : Component, IEnumerable<SvgImage>
	{
		readonly List<SvgImage> items = new List<SvgImage>();
		public SvgImageCollection() { }
		public SvgImageCollection(IContainer container) { container?.Add(this); }
		public Size ImageSize { get; set; } = new Size(16, 16);
		public int Count => items.Count;
		public SvgImage this[int index] => items[index];
		/// <summary>
		/// The name is dropped in this stub, so images can be found only by index or by
		/// enumeration; DevExpress also lets you look them up by name.
		/// </summary>
		public void Add(string name, SvgImage image) { items.Add(image); }
		public void Add(SvgImage image) { items.Add(image); }
		public IEnumerator<SvgImage> GetEnumerator() => items.GetEnumerator();
		System.Collections.IEnumerator System.Collections.IEnumerable.GetEnumerator() => items.GetEnumerator();
	}
}

namespace DevExpress.Utils.Menu
{
	/// <summary>What a bar manager offers to editors as their context-menu provider.</summary>
	public interface IDXMenuManager { }
}
