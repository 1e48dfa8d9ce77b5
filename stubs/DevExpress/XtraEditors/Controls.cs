// Stand-in for DevExpress DevExpress.XtraEditors (not served by any registry): called members only, on Windows Forms.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;
using DevExpress.Utils;
using DevExpress.LookAndFeel;
using DevExpress.XtraEditors.Controls;

namespace DevExpress.XtraEditors
{
	public enum LabelAutoSizeMode { Default, None, Horizontal, Vertical }
	public enum ImageAlignToText { None, LeftTop, LeftCenter, LeftBottom, RightTop, RightCenter, RightBottom, TopLeft, TopCenter, TopRight, BottomLeft, BottomCenter, BottomRight }
	public enum ImageLocation { Default, TopLeft, TopCenter, TopRight, MiddleLeft, MiddleCenter, MiddleRight, BottomLeft, BottomCenter, BottomRight }
	public enum SvgImageSizeMode { Clip, Stretch, Zoom, Squeeze }
	public enum NavigatorButtonsTextLocation { None, Begin, End, Center }
	public enum LineOrientation { Default, Horizontal, Vertical }
	public enum SplitPanelVisibility { Both, Panel1, Panel2 }
	public enum SplitFixedPanel { None, Panel1, Panel2 }
	public enum SplitCollapsePanel { None, Panel1, Panel2 }

	public class LabelControlAppearanceObject : AppearanceObject { }
	public class LabelControlImageOptions : ImageOptions { public ContentAlignment Alignment { get; set; } }

	/// <summary>Caption control, on a WinForms Label.</summary>
	public class LabelControl : Label, ISupportInitialize
	{
		LabelAutoSizeMode autoSizeMode = LabelAutoSizeMode.Default;
		public LabelControl() { AutoSize = true; }
		public void BeginInit() { }
		public void EndInit() { }
		public LabelControlAppearanceObject Appearance { get; } = new LabelControlAppearanceObject();
		public AppearanceObject AppearanceHovered { get; } = new AppearanceObject();
		public AppearanceObject AppearanceDisabled { get; } = new AppearanceObject();
		public AppearanceObject AppearancePressed { get; } = new AppearanceObject();
		public LabelControlImageOptions ImageOptions { get; } = new LabelControlImageOptions();
		BorderStyles borderStyle;
		public new BorderStyles BorderStyle { get => borderStyle; set { borderStyle = value; base.BorderStyle = value.ToWinForms(false); } }
		/// <summary>
		/// Vertical turns AutoSize off here, so the label keeps its height instead of growing to
		/// fit wrapped text at a fixed width as a DevExpress LabelControl does; Default and
		/// Horizontal both fall to the WinForms one-line AutoSize.
		/// </summary>
		public LabelAutoSizeMode AutoSizeMode { get => autoSizeMode; set { autoSizeMode = value; AutoSize = value != LabelAutoSizeMode.None && value != LabelAutoSizeMode.Vertical; } }
		public ImageAlignToText ImageAlignToText { get; set; }
		public bool ShowLineShadow { get; set; }
		public LineOrientation LineOrientation { get; set; }
		/// <summary>
		/// LineVisible, LineColor, LineOrientation and ShowLineShadow are only stored: no line is
		/// drawn next to the caption, unlike DevExpress, where a visible line is painted beside the
		/// text.
		/// </summary>
		public bool LineVisible { get; set; }
		public Color LineColor { get; set; }
		public UserLookAndFeel LookAndFeel { get; } = new UserLookAndFeel();
		public IStyleController StyleController { get; set; }
		public ToolTipController ToolTipController { get; set; }
		public SuperToolTip SuperTip { get; set; }
		public string ToolTip { get; set; }
		public new Image Image { get => base.Image; set => base.Image = value; }
		public new int ImageIndex { get => base.ImageIndex; set => base.ImageIndex = value; }
		/// <summary>
		/// Never raised in this stub, while DevExpress raises it when a hyperlink in the label's
		/// HTML text is clicked.
		/// </summary>
		public event HyperlinkClickEventHandler HyperlinkClick;
		protected override void OnLayout(LayoutEventArgs e)
		{
			base.OnLayout(e);
			ApplyAppearance(this, Appearance);
		}
		internal static void ApplyAppearance(Control c, AppearanceObject a)
		{
			if (a.UsedFont != null && !Equals(c.Font, a.UsedFont)) c.Font = a.UsedFont;
			if (a.Options.UseForeColor && !a.ForeColor.IsEmpty && c.ForeColor != a.ForeColor) c.ForeColor = a.ForeColor;
			if (a.Options.UseBackColor && !a.BackColor.IsEmpty && c.BackColor != a.BackColor && (a.BackColor.A == 255 || c is Label || c is Panel)) c.BackColor = a.BackColor;
		}
	}
	public enum LabelLineStyle { Default, Solid, Dash, Dot }
	public class HyperlinkClickEventArgs : EventArgs
	{
		public string Link { get; set; }
		public string Text { get; set; }
	}
	public delegate void HyperlinkClickEventHandler(object sender, HyperlinkClickEventArgs e);

	public class SimpleButtonImageOptions : ImageOptions
	{
		public ImageLocation Location { get; set; }
	}

	/// <summary>Push button, on a WinForms Button.</summary>
	public class SimpleButton : Button
	{
		public SimpleButton() { }
		public AppearanceObject Appearance { get; } = new AppearanceObject();
		public AppearanceObject AppearanceHovered { get; } = new AppearanceObject();
		public AppearanceObject AppearancePressed { get; } = new AppearanceObject();
		public AppearanceObject AppearanceDisabled { get; } = new AppearanceObject();
		public SimpleButtonImageOptions ImageOptions { get; } = new SimpleButtonImageOptions();
		public UserLookAndFeel LookAndFeel { get; } = new UserLookAndFeel();
		public BorderStyles ButtonStyle { get; set; }
		public DefaultBoolean ShowFocusRectangle { get; set; }
		public bool AllowHtmlDraw { get; set; }
		public Utils.Drawing.PaintStyles PaintStyle { get; set; }
		public IStyleController StyleController { get; set; }
		public ToolTipController ToolTipController { get; set; }
		public SuperToolTip SuperTip { get; set; }
		/// <summary>
		/// ToolTip, ToolTipTitle and SuperTip are only stored, so no tool tip appears on hover
		/// here, unlike DevExpress.
		/// </summary>
		public string ToolTip { get; set; }
		public ToolTipIconType ToolTipIconType { get; set; }
		public string ToolTipTitle { get; set; }
		public new Image Image { get => ImageOptions.Image; set { ImageOptions.Image = value; base.Image = value; } }
		public ImageLocation ImageLocation { get => ImageOptions.Location; set => ImageOptions.Location = value; }
		protected override void OnLayout(LayoutEventArgs e)
		{
			base.OnLayout(e);
			LabelControl.ApplyAppearance(this, Appearance);
			if (base.Image == null && ImageOptions.Image != null) base.Image = ImageOptions.Image;
		}
	}

	/// <summary>Toggle button: a CheckBox that looks like a button.</summary>
	public class CheckButton : CheckBox
	{
		public CheckButton() { base.Appearance = System.Windows.Forms.Appearance.Button; }
		public new AppearanceObject Appearance { get; } = new AppearanceObject();
		public AppearanceObject AppearancePressed { get; } = new AppearanceObject();
		public AppearanceObject AppearanceHovered { get; } = new AppearanceObject();
		public SimpleButtonImageOptions ImageOptions { get; } = new SimpleButtonImageOptions();
		public UserLookAndFeel LookAndFeel { get; } = new UserLookAndFeel();
		public int GroupIndex { get; set; } = -1;
		public BorderStyles ButtonStyle { get; set; }
		public DefaultBoolean ShowFocusRectangle { get; set; }
		public SuperToolTip SuperTip { get; set; }
		public IStyleController StyleController { get; set; }
		protected override void OnCheckedChanged(EventArgs e)
		{
			// Buttons of one group index work as radio buttons.
			if (Checked && GroupIndex >= 0 && Parent != null)
				foreach (Control c in Parent.Controls)
					if (c != this && c is CheckButton b && b.GroupIndex == GroupIndex) b.Checked = false;
			base.OnCheckedChanged(e);
		}
	}

	/// <summary>Container panel, on a WinForms Panel.</summary>
	public class PanelControl : Panel, ISupportInitialize
	{
		public PanelControl() { }
		public AppearanceObject Appearance { get; } = new AppearanceObject();
		public UserLookAndFeel LookAndFeel { get; } = new UserLookAndFeel();
		BorderStyles borderStyle;
		public new BorderStyles BorderStyle { get => borderStyle; set { borderStyle = value; base.BorderStyle = value.ToWinForms(true); } }
		public Image ContentImage { get => BackgroundImage; set => BackgroundImage = value; }
		public DefaultBoolean AllowTouchScroll { get; set; }
		public bool ShowCaption { get; set; }
		public void BeginInit() { }
		public void EndInit() { }
		/// <summary>Under a skin the panel shows the skin's panel colour: a back colour set (property or appearance) counts only without a skin.</summary>
		public override Color BackColor { get => LookAndFeel.ActiveStyle == LookAndFeelStyle.Skin ? SystemColors.Control : base.BackColor; set => base.BackColor = value; }
		protected override void OnLayout(LayoutEventArgs e) { base.OnLayout(e); LabelControl.ApplyAppearance(this, Appearance); }
	}

	/// <summary>Panel with a caption bar.</summary>
	public class GroupControl : PanelControl
	{
		const int CaptionHeight = 20;
		public GroupControl() { ShowCaption = true; Padding = new Padding(2, CaptionHeight, 2, 2); }
		public AppearanceObject AppearanceCaption { get; } = new AppearanceObject();
		public Locations CaptionLocation { get; set; }
		public GroupCaptionImageOptions CaptionImageOptions { get; } = new GroupCaptionImageOptions();
		public bool AllowBorderColorBlending { get; set; }
		public int ButtonInterval { get; set; }
		/// <summary>
		/// Header buttons are kept in the list but never drawn or clickable here, and
		/// CaptionLocation is ignored as well: the caption is always painted along the top, while
		/// DevExpress honours both.
		/// </summary>
		public ButtonPanel.BaseButtonCollection CustomHeaderButtons { get; } = new ButtonPanel.BaseButtonCollection();
		public new bool ShowCaption { get => base.ShowCaption; set { base.ShowCaption = value; Padding = value ? new Padding(2, CaptionHeight, 2, 2) : new Padding(0); } }
		protected override void OnTextChanged(EventArgs e) { base.OnTextChanged(e); Invalidate(); }
		protected override void OnPaint(PaintEventArgs e)
		{
			base.OnPaint(e);
			if (!ShowCaption) return;
			var font = AppearanceCaption.UsedFont ?? Font;
			var color = AppearanceCaption.Options.UseForeColor && !AppearanceCaption.ForeColor.IsEmpty ? AppearanceCaption.ForeColor : ForeColor;
			TextRenderer.DrawText(e.Graphics, Text, font, new Rectangle(4, 0, Width - 8, CaptionHeight), color, TextFormatFlags.VerticalCenter | TextFormatFlags.EndEllipsis);
		}
	}
	public class GroupCaptionImageOptions : ImageOptions { }

	public class SidePanel : Panel
	{
		public AppearanceObject Appearance { get; } = new AppearanceObject();
		public new BorderStyles BorderStyle { get; set; }
	}

	/// <summary>A separating line.</summary>
	public class SeparatorControl : Control, ISupportInitialize
	{
		public void BeginInit() { }
		public void EndInit() { }
		public SeparatorControl() { Height = 19; }
		public LineOrientation LineOrientation { get; set; }
		public Color LineColor { get; set; } = Color.Gray;
		public int LineThickness { get; set; } = 1;
		protected override void OnPaint(PaintEventArgs e)
		{
			base.OnPaint(e);
			using (var pen = new Pen(LineColor, LineThickness))
				if (LineOrientation == LineOrientation.Vertical) e.Graphics.DrawLine(pen, Width / 2, 0, Width / 2, Height);
				else e.Graphics.DrawLine(pen, 0, Height / 2, Width, Height / 2);
		}
	}

	/// <summary>One side of a SplitContainerControl.</summary>
	public class SplitGroupPanel : Panel, ISupportInitialize
	{
		public void BeginInit() { }
		public void EndInit() { }
	}

	/// <summary>Two panels with a splitter: a WinForms SplitContainer whose sides each hold a SplitGroupPanel.</summary>
	public class SplitContainerControl : Control, ISupportInitialize
	{
		readonly SplitContainer split = new SplitContainer { Dock = DockStyle.Fill };
		public SplitContainerControl()
		{
			split.Panel1.Controls.Add(Panel1);
			split.Panel2.Controls.Add(Panel2);
			Controls.Add(split);
			split.SplitterMoved += (s, e) => SplitterPositionChanged?.Invoke(this, EventArgs.Empty);
		}
		public SplitGroupPanel Panel1 { get; } = new SplitGroupPanel { Dock = DockStyle.Fill };
		public SplitGroupPanel Panel2 { get; } = new SplitGroupPanel { Dock = DockStyle.Fill };
		public AppearanceObject Appearance { get; } = new AppearanceObject();
		public UserLookAndFeel LookAndFeel { get; } = new UserLookAndFeel();
		public bool Horizontal { get => split.Orientation == Orientation.Vertical; set => split.Orientation = value ? Orientation.Vertical : Orientation.Horizontal; }
		public int SplitterPosition { get => split.SplitterDistance; set { if (value > 0) try { split.SplitterDistance = value; } catch (InvalidOperationException) { } } }
		public SplitFixedPanel FixedPanel { get => (SplitFixedPanel)(int)split.FixedPanel; set => split.FixedPanel = (FixedPanel)(int)value; }
		public SplitPanelVisibility PanelVisibility
		{
			get => split.Panel1Collapsed ? SplitPanelVisibility.Panel2 : split.Panel2Collapsed ? SplitPanelVisibility.Panel1 : SplitPanelVisibility.Both;
			set { split.Panel1Collapsed = value == SplitPanelVisibility.Panel2; split.Panel2Collapsed = value == SplitPanelVisibility.Panel1; }
		}
		/// <summary>Collapses the panel named by CollapsePanel (Panel1 by default).</summary>
		public bool Collapsed { get => CollapsePanel == SplitCollapsePanel.Panel2 ? split.Panel2Collapsed : split.Panel1Collapsed; set { if (CollapsePanel == SplitCollapsePanel.Panel2) split.Panel2Collapsed = value; else split.Panel1Collapsed = value; } }
		public SplitCollapsePanel CollapsePanel { get; set; }
		public bool IsSplitterFixed { get => split.IsSplitterFixed; set => split.IsSplitterFixed = value; }
		public bool ShowCaption { get; set; }
		public event EventHandler SplitterPositionChanged;
		public void BeginInit() { }
		public void EndInit() { }
	}

	public class VScrollBar : System.Windows.Forms.VScrollBar
	{
		public UserLookAndFeel LookAndFeel { get; } = new UserLookAndFeel();
		public float Opacity { get; set; } = 1f;
	}
	public enum ScrollUIMode { Default, Classic, Desktop, Touch, Fluent }

	public class SvgImageItemAppearanceObject : AppearanceObject { public float BorderThickness { get; set; } }
	public class SvgImageItemAppearance
	{
		public SvgImageItemAppearanceObject Normal { get; } = new SvgImageItemAppearanceObject();
		public SvgImageItemAppearanceObject Hovered { get; } = new SvgImageItemAppearanceObject();
		public SvgImageItemAppearanceObject Pressed { get; } = new SvgImageItemAppearanceObject();
		public SvgImageItemAppearanceObject Selected { get; } = new SvgImageItemAppearanceObject();
	}

	/// <summary>Shows an SVG image (blank placeholder picture here).</summary>
	public class SvgImageBox : PictureBox, ISupportInitialize
	{
		Utils.Svg.SvgImage svg;
		/// <summary>
		/// The picture is rendered once, at the size the box has when SvgImage is set, and SizeMode
		/// and ItemAppearance are never used; a DevExpress SvgImageBox redraws the vector image to
		/// fit its size mode.
		/// </summary>
		public Utils.Svg.SvgImage SvgImage { get => svg; set { svg = value; Image = value?.Render(Size); } }
		public new SvgImageSizeMode SizeMode { get; set; }
		public SvgImageItemAppearance ItemAppearance { get; } = new SvgImageItemAppearance();
		public new BorderStyles BorderStyle { get; set; }
		public void BeginInit() { }
		public void EndInit() { }
	}
}

namespace DevExpress.XtraEditors
{
	/// <summary>A format rule of a grid column: rows whose Expression holds take Appearance.</summary>
	public class FormatConditionRuleExpression
	{
		public string Expression { get; set; } = "";
		public AppearanceObject Appearance { get; } = new AppearanceObject();
	}
}
