// Stand-in for DevExpress DevExpress.XtraBars.Docking (not served by any registry): called members only, on Windows Forms.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;
using DevExpress.Utils;

namespace DevExpress.XtraBars.Docking
{
	public enum DockingStyle { Float, Top, Bottom, Left, Right, Fill }
	public enum DockVisibility { Visible, Hidden, AutoHide }

	/// <summary>A dockable panel, docked by DockingStyle on the form.</summary>
	public class DockPanel : Panel
	{
		DockingStyle dock;
		public DockPanel() { }
		public new DockingStyle Dock
		{
			get => dock;
			set { dock = value; base.Dock = value == DockingStyle.Top ? System.Windows.Forms.DockStyle.Top : value == DockingStyle.Bottom ? System.Windows.Forms.DockStyle.Bottom : value == DockingStyle.Left ? System.Windows.Forms.DockStyle.Left : value == DockingStyle.Right ? System.Windows.Forms.DockStyle.Right : value == DockingStyle.Fill ? System.Windows.Forms.DockStyle.Fill : System.Windows.Forms.DockStyle.None; }
		}
		public string ID { get; set; }
		public Guid Guid { get; set; }
		/// <summary>
		/// AutoHide counts as Visible here and is never read back, unlike DevExpress, where an
		/// auto-hidden panel collapses to a tab at the form's edge.
		/// </summary>
		public DockVisibility Visibility { get => Visible ? DockVisibility.Visible : DockVisibility.Hidden; set => Visible = value != DockVisibility.Hidden; }
		public Size OriginalSize { get; set; }
		public ControlContainer ControlContainer => Controls.OfType<ControlContainer>().FirstOrDefault();
		public DockPanelOptions Options { get; } = new DockPanelOptions();
		public ImageOptions ImageOptions { get; } = new ImageOptions();
		public void AddPanel(DockPanel panel) { Controls.Add(panel); }
		public void Close() { Visible = false; }
		public void Show() { Visible = true; }
		public DockManager DockManager { get; set; }
	}
	public class DockPanelOptions
	{
	}
	public class ControlContainer : Panel { }
	public class DockPanelCollection : List<DockPanel> { }

	public class DockManager : Component, ISupportInitialize
	{
		public DockManager() { }
		public DockManager(IContainer container) { container?.Add(this); }
		public ContainerControl Form { get; set; }
		public DockPanelCollection Panels { get; } = new DockPanelCollection();
		public BarAndDockingController Controller { get; set; }
		public BarManager MenuManager { get; set; }
		public void BeginInit() { }
		public void EndInit() { }
		public DockPanel AddPanel(DockingStyle dock) { var p = new DockPanel { Dock = dock, DockManager = this }; Panels.Add(p); Form?.Controls.Add(p); return p; }
	}
}
