// Stand-in for DevExpress DevExpress.XtraReports.UserDesigner (not served by any registry): called members only, on Windows Forms.
// The report designer's bars and panels are the plain bar/dock items they extend; no report designing is done here.
using System.Collections.Generic;
using System.ComponentModel;
using System.Windows.Forms;

namespace DevExpress.XtraReports.UserDesigner
{
	public class XRDesignBarManager : DevExpress.XtraBars.BarManager
	{
		public XRDesignBarManager() { }
		public XRDesignBarManager(IContainer container) : base(container) { }
		public List<string> Updates { get; } = new List<string>();
	}
	public class XRDesignDockManager : DevExpress.XtraBars.Docking.DockManager
	{
		public XRDesignDockManager() { }
		public XRDesignDockManager(IContainer container) : base(container) { }
	}
	public class DesignBar : DevExpress.XtraBars.Bar { }
	public class CommandBarItem : DevExpress.XtraBars.BarButtonItem { }
	public class CommandBarCheckItem : DevExpress.XtraBars.BarCheckItem { }
	public class CommandColorBarItem : DevExpress.XtraBars.BarButtonItem { }
	public class BarReportTabButtonsListItem : DevExpress.XtraBars.BarButtonItem { }
	public class XRBarToolbarsListItem : DevExpress.XtraBars.BarButtonItem { }
	public class BarDockPanelsListItem : DevExpress.XtraBars.BarButtonItem { }
	public class XRZoomBarEditItem : DevExpress.XtraBars.BarEditItem { }
	public class RecentlyUsedItemsComboBox : DevExpress.XtraEditors.Repository.RepositoryItemComboBox { }
	public class DesignRepositoryItemComboBox : DevExpress.XtraEditors.Repository.RepositoryItemComboBox { }
	public class DesignControlContainer : DevExpress.XtraBars.Docking.ControlContainer { }
	public class TypedDesignDockPanel : DevExpress.XtraBars.Docking.DockPanel { }
	public class ErrorListDockPanel : TypedDesignDockPanel { }
	public class FieldListDockPanel : TypedDesignDockPanel { }
	public class GroupAndSortDockPanel : TypedDesignDockPanel { }
	public class PropertyGridDockPanel : TypedDesignDockPanel { }
	public class ReportExplorerDockPanel : TypedDesignDockPanel { }
	public class ReportGalleryDockPanel : TypedDesignDockPanel { }

	public class XRDesignPanelListener
	{
		public Component DesignControl { get; set; }
	}
	/// <summary>
	/// BeginInit and EndInit are empty and no designer is opened, unlike DevExpress's controller;
	/// the listeners' design controls are only stored.
	/// </summary>
	public class XRDesignMdiController : Component, ISupportInitialize
	{
		public XRDesignMdiController() { }
		public XRDesignMdiController(IContainer container) { container?.Add(this); }
		public List<XRDesignPanelListener> DesignPanelListeners { get; } = new List<XRDesignPanelListener>();
		public Form Form { get; set; }
		public Control ContainerControl { get; set; }
		public void BeginInit() { }
		public void EndInit() { }
	}
}

namespace DevExpress.XtraReports.UserDesigner.Native
{
	/// <summary>
	/// An empty user control, where DevExpress's is a complete report designer with its own bars
	/// and panels.
	/// </summary>
	public class StandardReportDesigner : UserControl { }
}
