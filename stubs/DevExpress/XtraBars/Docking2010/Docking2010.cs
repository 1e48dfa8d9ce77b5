// Stand-in for DevExpress DevExpress.XtraBars.Docking2010 (not served by any registry): called members only, on Windows Forms.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;
using DevExpress.Utils;

namespace DevExpress.XtraBars.Docking2010
{
	public enum ButtonStyle { PushButton, CheckButton }
	/// <summary>A button of a WindowsUI button panel; Click raises ButtonClick of its panel.</summary>
	public class WindowsUIButton
	{
		public WindowsUIButton() { }
		public WindowsUIButton(string caption, Image image) { Caption = caption; Image = image; }
		public string Caption { get; set; }
		public Image Image { get; set; }
		public object Tag { get; set; }
		public bool Visible { get; set; } = true;
		public bool Enabled { get; set; } = true;
		public bool Checked { get; set; }
		public ButtonStyle Style { get; set; }
		public string ToolTip { get; set; }
		public ImageOptions ImageOptions { get; } = new ImageOptions();
		public SuperToolTip SuperTip { get; set; }
	}
}
