// Stand-in for DevExpress DevExpress.Utils (not served by any registry): called members only, on Windows Forms.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;

namespace DevExpress.Utils
{
	public enum AnchorAlignment { Default, Left, Top, Right, Bottom }
	public enum GroupElementLocation { Default, BeforeText, AfterText }

	/// <summary>Mouse arguments the suite passes to handlers; Handled stops further handling.</summary>
	public class DXMouseEventArgs : MouseEventArgs
	{
		public DXMouseEventArgs(MouseButtons button, int clicks, int x, int y, int delta) : base(button, clicks, x, y, delta) { }
		public DXMouseEventArgs(MouseButtons button, int clicks, int x, int y, int delta, bool handled) : base(button, clicks, x, y, delta) { Handled = handled; }
		public bool Handled { get; set; }
		public static DXMouseEventArgs GetMouseArgs(MouseEventArgs e) => e as DXMouseEventArgs ?? new DXMouseEventArgs(e.Button, e.Clicks, e.X, e.Y, e.Delta);
		public static DXMouseEventArgs GetMouseArgs(EventArgs e)
		{
			if (e is MouseEventArgs m) return GetMouseArgs(m);
			var p = Control.MousePosition;
			return new DXMouseEventArgs(Control.MouseButtons, 1, p.X, p.Y, 0);
		}
		public static DXMouseEventArgs GetMouseArgs(Control control, EventArgs e)
		{
			if (e is MouseEventArgs m) return GetMouseArgs(m);
			var p = control.PointToClient(Control.MousePosition);
			return new DXMouseEventArgs(Control.MouseButtons, 1, p.X, p.Y, 0);
		}
	}

	public class SerializableAppearanceObject : AppearanceObject { }

	public class KeyShortcut
	{
		public KeyShortcut() { }
		public KeyShortcut(Keys key) { Key = key; }
		public static KeyShortcut Empty { get; } = new KeyShortcut(Keys.None);
		public Keys Key { get; set; }
		public bool IsExist => Key != Keys.None;
		public override string ToString() => Key == Keys.None ? "" : new KeysConverter().ConvertToString(Key);
	}

	/// <summary>Keeps and switches the layouts of a target control (transition kept, not animated).</summary>
	public class WorkspaceManager : Component
	{
		public WorkspaceManager() { }
		public WorkspaceManager(IContainer container) { container?.Add(this); }
		public Control TargetControl { get; set; }
		public Animation.BaseTransition TransitionType { get; set; }
		public bool AllowTransitionAnimation { get; set; }
		public List<string> Workspaces { get; } = new List<string>();
		/// <summary>
		/// ApplyWorkspace does nothing in this stub, and Workspaces is only a list that nothing
		/// fills. DevExpress applies the named saved layout to the target control.
		/// </summary>
		public void ApplyWorkspace(string name) { }
	}
}

namespace DevExpress.Utils.Animation
{
	public enum WaitingAnimatorType { Default, Line, Ring, Bar }
	public enum Transitions { Fade, Dissolve, SlideFade, Push, Shape, Cover, Comb, Clock }
	public abstract class BaseTransition { public int FrameCount { get; set; } public int FrameInterval { get; set; } }
	public class FadeTransition : BaseTransition { }
	public class DissolveTransition : BaseTransition { }
	public class PushTransition : BaseTransition { }
}

namespace DevExpress.Utils.Drawing
{
	public enum PaintStyles { Default, Light }
	public enum ImageLayoutMode { Default, TopLeft, TopCenter, TopRight, MiddleLeft, MiddleCenter, MiddleRight, BottomLeft, BottomCenter, BottomRight, Stretch, ZoomInside, ZoomOutside, StretchHorizontal, StretchVertical, Squeeze, ScaleOnView }
	public enum ObjectState { Normal = 0, Hot = 1, Pressed = 2, Disabled = 4, Selected = 8 }

	/// <summary>Drawing surface passed to custom draw code: a Graphics with helpers.</summary>
	public class GraphicsCache : IDisposable
	{
		public GraphicsCache(Graphics graphics) { Graphics = graphics; }
		public GraphicsCache(PaintEventArgs e) { Graphics = e.Graphics; PaintArgs = e; }
		public Graphics Graphics { get; }
		public PaintEventArgs PaintArgs { get; }
		readonly Dictionary<Color, SolidBrush> brushes = new Dictionary<Color, SolidBrush>();
		public Brush GetSolidBrush(Color color) { if (!brushes.TryGetValue(color, out var b)) brushes[color] = b = new SolidBrush(color); return b; }
		/// <summary>
		/// GetPen and GetFont make a new object on each call, and the cache neither keeps nor
		/// disposes it; only solid brushes are kept and then freed by Dispose. In DevExpress,
		/// GraphicsCache keeps its pens and fonts as well.
		/// </summary>
		public Pen GetPen(Color color) => new Pen(color);
		public Pen GetPen(Color color, int width) => new Pen(color, width);
		public Font GetFont(Font font, FontStyle style) => new Font(font, style);
		public void FillRectangle(Brush brush, Rectangle rect) { Graphics.FillRectangle(brush, rect); }
		public void FillRectangle(Color color, Rectangle rect) { Graphics.FillRectangle(GetSolidBrush(color), rect); }
		public void DrawRectangle(Pen pen, Rectangle rect) { Graphics.DrawRectangle(pen, rect); }
		public void DrawString(string text, Font font, Brush brush, Rectangle rect, StringFormat format) { Graphics.DrawString(text, font, brush, rect, format); }
		public void DrawString(string text, Font font, Brush brush, RectangleF rect, StringFormat format) { Graphics.DrawString(text, font, brush, rect, format); }
		public void DrawString(string text, Font font, Brush brush, Rectangle rect) { Graphics.DrawString(text, font, brush, rect); }
		public void DrawImage(Image image, Rectangle rect) { Graphics.DrawImage(image, rect); }
		public void DrawImage(Image image, Point point) { Graphics.DrawImage(image, point); }
		public SizeF CalcTextSize(string text, Font font, StringFormat format, int maxWidth) => Graphics.MeasureString(text, font, maxWidth, format);
		public SizeF CalcTextSize(string text, Font font) => Graphics.MeasureString(text, font);
		public void Dispose() { foreach (var b in brushes.Values) b.Dispose(); brushes.Clear(); }
	}
}

namespace DevExpress.Utils.Menu
{
	public class DXMenuItem
	{
		public DXMenuItem() { }
		public DXMenuItem(string caption) { Caption = caption; }
		public DXMenuItem(string caption, EventHandler click) { Caption = caption; if (click != null) Click += click; }
		public DXMenuItem(string caption, EventHandler click, Image image) : this(caption, click) { Image = image; }
		public string Caption { get; set; }
		public Image Image { get; set; }
		public bool Enabled { get; set; } = true;
		public bool Visible { get; set; } = true;
		public bool BeginGroup { get; set; }
		public object Tag { get; set; }
		public Svg.SvgImage SvgImage { get; set; }
		public event EventHandler Click;
		public void PerformClick() { Click?.Invoke(this, EventArgs.Empty); }
		/// <summary>The item as a WinForms menu item.</summary>
		public virtual ToolStripItem ToToolStripItem()
		{
			return new ToolStripMenuItem(Caption, Image, (s, e) => PerformClick()) { Enabled = Enabled, Visible = Visible, Tag = Tag };
		}
	}
	public class DXMenuCheckItem : DXMenuItem
	{
		public DXMenuCheckItem() { }
		public DXMenuCheckItem(string caption) : base(caption) { }
		public DXMenuCheckItem(string caption, bool check) : base(caption) { Checked = check; }
		public DXMenuCheckItem(string caption, bool check, Image image, EventHandler checkedChanged) : base(caption) { Checked = check; Image = image; if (checkedChanged != null) CheckedChanged += checkedChanged; }
		public bool Checked { get; set; }
		public event EventHandler CheckedChanged;
		public override ToolStripItem ToToolStripItem()
		{
			var t = new ToolStripMenuItem(Caption, Image) { Checked = Checked, CheckOnClick = true, Enabled = Enabled, Visible = Visible };
			t.CheckedChanged += (s, e) => { Checked = t.Checked; CheckedChanged?.Invoke(this, EventArgs.Empty); };
			t.Click += (s, e) => PerformClick();
			return t;
		}
	}
	public class DXMenuItemCollection : List<DXMenuItem>
	{
		public new DXMenuItem Add(DXMenuItem item) { base.Add(item); return item; }
	}
	public class DXSubMenuItem : DXMenuItem
	{
		public DXSubMenuItem() { }
		public DXSubMenuItem(string caption) : base(caption) { }
		public DXMenuItemCollection Items { get; } = new DXMenuItemCollection();
		public override ToolStripItem ToToolStripItem()
		{
			var t = (ToolStripMenuItem)base.ToToolStripItem();
			foreach (var i in Items) { if (i.BeginGroup && t.DropDownItems.Count > 0) t.DropDownItems.Add(new ToolStripSeparator()); t.DropDownItems.Add(i.ToToolStripItem()); }
			return t;
		}
	}
	/// <summary>A context menu; shown as a WinForms ContextMenuStrip.</summary>
	public class DXPopupMenu : DXSubMenuItem
	{
		public DXPopupMenu() { }
		public void ShowPopup(Control control, Point pos)
		{
			var menu = new ContextMenuStrip();
			foreach (var i in Items) { if (i.BeginGroup && menu.Items.Count > 0) menu.Items.Add(new ToolStripSeparator()); menu.Items.Add(i.ToToolStripItem()); }
			menu.Show(control, pos);
		}
	}
	public static class MenuManagerHelper
	{
		/// <summary>
		/// The look-and-feel and the menu manager are ignored here, and the menu always appears as
		/// a plain ContextMenuStrip. DevExpress uses them to show the menu in the current skin.
		/// </summary>
		public static void ShowMenu(DXPopupMenu menu, LookAndFeel.UserLookAndFeel lookAndFeel, IDXMenuManager manager, Control control, Point pos) { menu.ShowPopup(control, pos); }
	}
}

namespace DevExpress.Utils.Behaviors
{
	public abstract class Behavior { }

	/// <summary>Attaches behaviours (e.g. drag and drop) to controls or views.</summary>
	public class BehaviorManager : Component, ISupportInitialize
	{
		readonly List<KeyValuePair<object, Behavior>> attached = new List<KeyValuePair<object, Behavior>>();
		public BehaviorManager() { }
		public BehaviorManager(IContainer container) { container?.Add(this); }
		/// <summary>
		/// Attach only records the behaviour against the target; nothing connects it to the
		/// control, so no dragging or dropping happens. DevExpress activates the behaviour on the
		/// target control. Detach removes matching records only.
		/// </summary>
		public void Attach<T>(object target, Action<T> setup) where T : Behavior, new()
		{
			var b = new T();
			setup?.Invoke(b);
			attached.Add(new KeyValuePair<object, Behavior>(target, b));
		}
		public void Detach<T>(object target) where T : Behavior { attached.RemoveAll(p => p.Key == target && p.Value is T); }
		public void BeginInit() { }
		public void EndInit() { }
	}
}

namespace DevExpress.Utils.DragDrop
{
	public class DragDropBehaviorProperties
	{
		public bool AllowDrop { get; set; } = true;
		public bool AllowDrag { get; set; } = true;
		public bool InsertIndicatorVisible { get; set; }
		public bool PreviewVisible { get; set; }
	}
	/// <summary>Drag and drop of rows; its events are raised by the control that does the drop.</summary>
	public class DragDropBehavior : Behaviors.Behavior
	{
		public DragDropBehaviorProperties Properties { get; } = new DragDropBehaviorProperties();
		/// <summary>
		/// C# lets only the declaring class raise these events, and this stub never raises them, so
		/// handlers attached here never run. DevExpress raises them during a drag over the attached
		/// control.
		/// </summary>
		public event EventHandler DragDrop;
		public event EventHandler DragOver;
		public event EventHandler BeginDragDrop;
		public event EventHandler EndDragDrop;
	}
	public class DragDropEvents : Component
	{
		public DragDropEvents() { }
		public DragDropEvents(IContainer container) { container?.Add(this); }
		/// <summary>
		/// As with DragDropBehavior, nothing in this stub raises these events, so their handlers
		/// never run.
		/// </summary>
		public event EventHandler DragDrop;
		public event EventHandler DragOver;
		public event EventHandler EndDragDrop;
		public event EventHandler BeginDragDrop;
	}
}

namespace DevExpress.Utils.Layout
{
	public enum TablePanelEntityStyle { Absolute, Relative, AutoSize }
	public class TablePanelRow
	{
		public TablePanelRow() { }
		public TablePanelRow(TablePanelEntityStyle style, float height) { Style = style; Height = height; }
		public TablePanelEntityStyle Style { get; set; }
		public float Height { get; set; }
		public bool Visible { get; set; } = true;
	}
	public class TablePanelColumn
	{
		public TablePanelColumn() { }
		public TablePanelColumn(TablePanelEntityStyle style, float width) { Style = style; Width = width; }
		public TablePanelEntityStyle Style { get; set; }
		public float Width { get; set; }
		public bool Visible { get; set; } = true;
	}
}

namespace DevExpress.Utils.TouchHelpers
{
	/// <summary>Whether the on-screen keyboard comes up for text input (kept; there is none here).</summary>
	public static class TouchKeyboardSupport
	{
		/// <summary>
		/// This is only a stored flag here; setting it shows no keyboard. In DevExpress it controls
		/// whether the on-screen keyboard appears for text input.
		/// </summary>
		public static bool EnableTouchKeyboard { get; set; }
	}
}
