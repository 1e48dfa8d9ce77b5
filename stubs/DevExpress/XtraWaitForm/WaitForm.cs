// Stand-in for DevExpress DevExpress.XtraWaitForm (not served by any registry): called members only, on Windows Forms.
using System;
using System.Drawing;
using System.Windows.Forms;
using DevExpress.Utils;

namespace DevExpress.XtraWaitForm
{
	/// <summary>Caption and description of a running job, with a marquee bar.</summary>
	public class ProgressPanel : Control
	{
		readonly Label caption = new Label { Dock = DockStyle.Top, Height = 20, Font = new Font(Control.DefaultFont, FontStyle.Bold), Text = "Please Wait" };
		readonly Label description = new Label { Dock = DockStyle.Top, Height = 18, Text = "Loading ..." };
		readonly ProgressBar bar = new ProgressBar { Dock = DockStyle.Top, Height = 8, Style = ProgressBarStyle.Marquee };
		public ProgressPanel() { Controls.Add(bar); Controls.Add(description); Controls.Add(caption); Size = new Size(246, 66); }
		/// <summary>
		/// The appearance, animation and sizing properties below are stored and ignored: the panel
		/// always shows a WinForms marquee bar under two labels. DevExpress draws the chosen wait
		/// animation and applies these settings.
		/// </summary>
		public AppearanceObject Appearance { get; } = new AppearanceObject();
		public AppearanceObject AppearanceCaption { get; } = new AppearanceObject();
		public AppearanceObject AppearanceDescription { get; } = new AppearanceObject();
		public string Caption { get => caption.Text; set { caption.Text = value; caption.Refresh(); } }
		public string Description { get => description.Text; set { description.Text = value; description.Refresh(); } }
		public bool ShowCaption { get => caption.Visible; set => caption.Visible = value; }
		public bool ShowDescription { get => description.Visible; set => description.Visible = value; }
		public int BarAnimationElementThickness { get; set; }
		public int AnimationToTextDistance { get; set; }
		public int CaptionToDescriptionDistance { get; set; }
		public int BarAnimationElementLength { get; set; }
		public System.Drawing.ContentAlignment ContentAlignment { get; set; } = System.Drawing.ContentAlignment.MiddleCenter;
		public int FrameCount { get; set; }
		public int FrameInterval { get; set; }
		public bool AutoWidth { get; set; }
		public Utils.Animation.WaitingAnimatorType WaitAnimationType { get; set; }
		public LookAndFeel.UserLookAndFeel LookAndFeel { get; } = new LookAndFeel.UserLookAndFeel();
		public bool AutoHeight { get; set; }
		public int ImageHorzOffset { get; set; }
		public XtraEditors.Controls.BorderStyles BorderStyle { get; set; }
	}

	/// <summary>Form shown while the program waits.</summary>
	public class WaitForm : XtraEditors.XtraForm
	{
		public WaitForm() { FormBorderStyle = FormBorderStyle.None; StartPosition = FormStartPosition.CenterParent; ShowInTaskbar = false; }
		public virtual void SetCaption(string caption) { }
		public virtual void SetDescription(string description) { }
		public virtual void ProcessCommand(Enum cmd, object arg) { }
	}

	/// <summary>The wait form used when none is named.</summary>
	public class DemoWaitForm : WaitForm
	{
		readonly ProgressPanel panel = new ProgressPanel { Dock = DockStyle.Fill };
		public DemoWaitForm() { Controls.Add(panel); ClientSize = new Size(246, 66); }
		public override void SetCaption(string caption) { panel.Caption = caption; }
		public override void SetDescription(string description) { panel.Description = description; }
	}
}
