// Stand-in for DevExpress DevExpress.XtraEditors.ButtonPanel (not served by any registry): called members only, on Windows Forms.
using System;
using System.Collections.Generic;

namespace DevExpress.XtraEditors.ButtonPanel
{
	public interface IButton { }
	public class BaseButton : IButton
	{
		public string Caption { get; set; }
		public object Tag { get; set; }
		public bool Visible { get; set; } = true;
		public bool Enabled { get; set; } = true;
	}
	public class BaseButtonCollection : List<IButton>
	{
		public void AddRange(IButton[] buttons) { base.AddRange(buttons); }
	}
	public class BaseButtonEventArgs : EventArgs
	{
		public BaseButtonEventArgs(IButton button) { Button = button; }
		public IButton Button { get; }
	}
	public delegate void BaseButtonEventHandler(object sender, BaseButtonEventArgs e);
}
