// Stand-in for DevExpress DevExpress.XtraBars.Alerter (not served by any registry): called members only, on Windows Forms.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;
using DevExpress.Utils;

namespace DevExpress.XtraBars.Alerter
{
	public enum AlertFormDisplaySpeed { Fast, Moderate, Slow }
	public enum AlertFormLocation { TopLeft, TopRight, BottomLeft, BottomRight }
	public enum AlertFormShowingEffect { FadeIn, SlideHorizontal, SlideVertical, MoveHorizontal, MoveVertical }

	public class AlertInfo
	{
		public AlertInfo(string caption, string text) { Caption = caption; Text = text; }
		public AlertInfo(string caption, string text, Image image) : this(caption, text) { Image = image; }
		public string Caption { get; set; }
		public string Text { get; set; }
		public Image Image { get; set; }
		public object Tag { get; set; }
	}

	/// <summary>Shows a small window with a caption and text at the screen corner for AutoFormDelay ms. </summary>
	public class AlertControl : Component
	{
		public AlertControl() { }
		public AlertControl(IContainer container) { container?.Add(this); }
		public AlertFormDisplaySpeed FormDisplaySpeed { get; set; } = AlertFormDisplaySpeed.Moderate;
		public AlertFormLocation FormLocation { get; set; } = AlertFormLocation.BottomRight;
		public int AutoFormDelay { get; set; } = 7000;
		public bool AutoHeight { get; set; }
		public bool AllowHtmlText { get; set; }
		public AppearanceObject AppearanceCaption { get; } = new AppearanceObject();
		public AppearanceObject AppearanceText { get; } = new AppearanceObject();
		public void Show(Form owner, string caption, string text) => Show(owner, new AlertInfo(caption, text));
		public void Show(Form owner, string caption, string text, Image image) => Show(owner, new AlertInfo(caption, text, image));
		public void Show(Form owner, AlertInfo info)
		{
			// The alert is a plain tool window that neither slides nor fades. FormDisplaySpeed,
			// AutoHeight, AllowHtmlText, AppearanceCaption and the alert image are ignored.
			// DevExpress animates the alert window and draws its caption, text and image itself.
			var f = new Form { FormBorderStyle = FormBorderStyle.FixedToolWindow, ShowInTaskbar = false, TopMost = true, StartPosition = FormStartPosition.Manual, Text = info.Caption, Size = new Size(320, 110) };
			var label = new Label { Dock = DockStyle.Fill, Text = info.Text, Padding = new System.Windows.Forms.Padding(8) };
			var font = AppearanceText.UsedFont; if (font != null) label.Font = font;
			f.Controls.Add(label);
			var area = Screen.PrimaryScreen.WorkingArea;
			f.Location = new Point(FormLocation == AlertFormLocation.TopLeft || FormLocation == AlertFormLocation.BottomLeft ? area.Left : area.Right - f.Width,
				FormLocation == AlertFormLocation.TopLeft || FormLocation == AlertFormLocation.TopRight ? area.Top : area.Bottom - f.Height);
			var timer = new Timer { Interval = Math.Max(1, AutoFormDelay) };
			timer.Tick += (s, e) => { timer.Dispose(); f.Close(); };
			f.FormClosed += (s, e) => timer.Dispose();
			f.Show(owner);
			timer.Start();
		}
	}
}
