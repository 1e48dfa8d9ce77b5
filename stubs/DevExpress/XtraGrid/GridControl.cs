// Stand-in for DevExpress DevExpress.XtraGrid (not served by any registry): called members only, on Windows Forms.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;
using DevExpress.LookAndFeel;
using DevExpress.Utils;
using DevExpress.XtraEditors.Repository;
using DevExpress.XtraGrid.Views.Base;

namespace DevExpress.XtraGrid
{
	/// <summary>Shows its DataSource's rows and columns in a hosted DataGridView; its MainView answers row and cell calls.</summary>
	public class GridControl : UserControl, ISupportInitialize, DevExpress.XtraPrinting.IPrintable
	{
		public const int InvalidRowHandle = -2147483648;

		internal readonly DataGridView Grid;
		internal readonly BindingSource Binding = new BindingSource();
		object dataSource;
		string dataMember = "";
		BaseView mainView;
		int initCount, updateCount;

		public GridControl()
		{
			Grid = new DataGridView
			{
				Dock = DockStyle.Fill, AllowUserToAddRows = false, AllowUserToDeleteRows = false, RowHeadersVisible = false,
				SelectionMode = DataGridViewSelectionMode.FullRowSelect, MultiSelect = false, BackgroundColor = SystemColors.Window
			};
			Controls.Add(Grid);
			// The hosted grid covers the control: its mouse and drop events are the control's own.
			Grid.MouseMove += (s, e) => OnMouseMove(Translate(e));
			Grid.MouseDown += (s, e) => OnMouseDown(Translate(e));
			Grid.MouseUp += (s, e) => OnMouseUp(Translate(e));
			Grid.MouseDoubleClick += (s, e) => OnMouseDoubleClick(Translate(e));
			Grid.AllowDrop = true;
			Grid.DragEnter += (s, e) => { if (AllowDrop) OnDragEnter(e); };
			Grid.DragOver += (s, e) => { if (AllowDrop) OnDragOver(e); };
			Grid.DragDrop += (s, e) => { if (AllowDrop) OnDragDrop(e); };
			Grid.DragLeave += (s, e) => { if (AllowDrop) OnDragLeave(e); };
			ViewCollection = new ViewRepositoryCollection(this);
			LevelTree = new GridLevelTree();
		}

		public object DataSource { get => dataSource; set { dataSource = value; Rebind(); } }
		public string DataMember { get => dataMember; set { dataMember = value ?? ""; Rebind(); } }
		public BaseView MainView
		{
			get => mainView;
			set
			{
				if (mainView != null) mainView.Detach();
				mainView = value;
				if (value != null) { value.GridControl = this; if (!ViewCollection.Contains(value)) ViewCollection.Add(value); value.Attach(); }
				Rebind();
			}
		}
		/// <summary>
		/// Always gives the main view, and assignments are ignored, whereas DevExpress moves focus
		/// to the view that is assigned.
		/// </summary>
		public BaseView FocusedView { get => mainView; set { } }
		public ViewRepositoryCollection ViewCollection { get; }
		public GridLevelTree LevelTree { get; }
		public RepositoryItemCollection RepositoryItems { get; } = new RepositoryItemCollection();
		public ControlNavigator EmbeddedNavigator { get; } = new ControlNavigator();
		public Utils.Menu.IDXMenuManager MenuManager { get; set; }
		public UserLookAndFeel LookAndFeel { get; } = new UserLookAndFeel();
		ToolTipController toolTipController;
		public ToolTipController ToolTipController { get => toolTipController; set { toolTipController = value; value?.AddClientControl(this); } }
		MouseEventArgs Translate(MouseEventArgs e) { var p = PointToClient(Grid.PointToScreen(e.Location)); return new MouseEventArgs(e.Button, e.Clicks, p.X, p.Y, e.Delta); }
		public DefaultBoolean AllowRestoreSelectionAndFocusedRow { get; set; }
		/// <summary>
		/// Fixed at true here, whereas DevExpress reports whether its printing library is
		/// available.
		/// </summary>
		public bool IsPrintingAvailable => true;

		public void BeginInit() { initCount++; }
		public void EndInit() { if (initCount > 0) initCount--; Rebind(); }
		public void BeginUpdate() { updateCount++; }
		public void EndUpdate() { if (updateCount > 0) updateCount--; Rebind(); }
		internal bool Updating => initCount > 0 || updateCount > 0;

		public void RefreshDataSource() { if (mainView is ColumnView v) v.RefreshRows(); else Binding.ResetBindings(false); }
		public void ForceInitialize() { Rebind(); }
		/// <summary>
		/// Gives the main view for any point, whereas DevExpress hit-tests the point and may give a
		/// detail view or null.
		/// </summary>
		public BaseView GetViewAt(Point pt) => mainView;

		internal void Rebind()
		{
			if (Updating) return;
			try
			{
				Binding.DataMember = "";
				Binding.DataSource = dataSource;
				if (dataSource != null && dataMember != "") Binding.DataMember = dataMember;
			}
			catch (ArgumentException) { }
			if (Grid.DataSource != Binding) Grid.DataSource = Binding;
			ApplyView();
		}
		internal void ApplyView() { if (!Updating) (mainView as ColumnView)?.ApplyColumns(); }
	}

	public class ViewRepositoryCollection : DevExpress.Utils.OwnedList<BaseView>
	{
		readonly GridControl owner;
		internal ViewRepositoryCollection(GridControl owner) { this.owner = owner; }
		protected override void Attach(BaseView view) { view.GridControl = owner; }
	}

	/// <summary>
	/// Level nodes are only stored, so the stub shows no detail views, unlike DevExpress, where a
	/// node's LevelTemplate shows the child rows of its RelationName.
	/// </summary>
	public class GridLevelNode
	{
		public string RelationName { get; set; }
		public BaseView LevelTemplate { get; set; }
		public GridLevelNodeCollection Nodes { get; } = new GridLevelNodeCollection();
	}
	public class GridLevelTree : GridLevelNode { }
	public class GridLevelNodeCollection : List<GridLevelNode>
	{
		public void AddRange(GridLevelNode[] nodes) { base.AddRange(nodes); }
		public GridLevelNode Add(string relationName, BaseView template) { var n = new GridLevelNode { RelationName = relationName, LevelTemplate = template }; Add(n); return n; }
	}

	public class ControlNavigator
	{
		public AppearanceObject Appearance { get; } = new AppearanceObject();
		public Padding Margin { get; set; }
		public DevExpress.XtraEditors.NavigatorButtonsTextLocation TextLocation { get; set; }
		public NavigatorButtons Buttons { get; } = new NavigatorButtons();
	}
	public class NavigatorButton { public int ImageIndex { get; set; } = -1; }
	public class NavigatorButtons
	{
		public NavigatorButton Next { get; } = new NavigatorButton();
		public NavigatorButton Prev { get; } = new NavigatorButton();
		public NavigatorButton NextPage { get; } = new NavigatorButton();
		public NavigatorButton PrevPage { get; } = new NavigatorButton();
	}

	public enum ColumnSortMode { Default, Value, DisplayText, Custom }
	public enum ColumnFilterMode { Value, DisplayText }

	public class GridFormatRule
	{
		public Columns.GridColumn Column { get; set; }
		public bool ApplyToRow { get; set; }
		public object Rule { get; set; }
	}
	public class GridFormatRuleCollection : List<GridFormatRule> { }
}
