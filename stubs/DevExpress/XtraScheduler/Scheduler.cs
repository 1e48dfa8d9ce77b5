// Stand-in for DevExpress DevExpress.XtraScheduler (not served by any registry): called members only, on Windows Forms.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;
using DevExpress.Utils;
using DevExpress.LookAndFeel;
using DevExpress.XtraScheduler.Drawing;

namespace DevExpress.XtraScheduler
{
	public enum SchedulerViewType { Day, Week, Month, Timeline, WorkWeek, FullWeek, Gantt, Agenda, Year }
	public enum AppointmentType { Normal, Pattern, Occurrence, ChangedOccurrence, DeletedOccurrence }
	public enum UsedAppointmentType { None, Recurring, NonRecurring, All, Custom }
	public enum FirstDayOfWeek { System, Sunday, Monday, Tuesday, Wednesday, Thursday, Friday, Saturday }
	public enum NavigationButtonVisibility { Auto, Always, Never }
	public enum ToolTipVisibility { Standard, Always, Never }
	public enum SchedulerGroupType { None, Date, Resource }
	public enum AppointmentStatusDisplayType { Never, Time, Bounds }
	public enum AppointmentContinueArrowDisplayType { Auto, Never, Arrow, Time, ArrowWithText }
	public enum AppointmentConflictsMode { Allowed, Forbidden, Custom }
	public enum AllowDisplayAppointmentForm { Auto, Always, Never }
	public enum AllowDisplayAppointmentDependencyForm { Auto, Always, Never }
	public enum DragDropMode { Standard, Manual }
	public enum SchedulerMenuItemId { Custom, DefaultMenu, AppointmentMenu, AppointmentContextMenu, CellContextMenu, AppointmentDragMenu, RulerMenu, NewAppointment, NewAllDayEvent, OpenAppointment, DeleteAppointment, GotoToday, GotoDate }

	public class TimeInterval
	{
		public TimeInterval() { }
		public TimeInterval(DateTime start, DateTime end) { Start = start; End = end; }
		public TimeInterval(DateTime start, TimeSpan duration) { Start = start; End = start + duration; }
		public DateTime Start { get; set; }
		public DateTime End { get; set; }
		public TimeSpan Duration { get => End - Start; set => End = Start + value; }
	}
	public class WorkTimeInterval
	{
		public WorkTimeInterval() { }
		public WorkTimeInterval(TimeSpan start, TimeSpan end) { Start = start; End = end; }
		public TimeSpan Start { get; set; }
		public TimeSpan End { get; set; }
	}

	// ---- data ----
	public class Appointment
	{
		public Appointment() { }
		public Appointment(AppointmentType type) { Type = type; }
		public Appointment(DateTime start, TimeSpan duration) { Start = start; End = start + duration; }
		public Appointment(DateTime start, DateTime end) { Start = start; End = end; }
		public Appointment(DateTime start, DateTime end, string subject) : this(start, end) { Subject = subject; }
		public AppointmentType Type { get; set; }
		public DateTime Start { get; set; }
		public DateTime End { get; set; }
		public string Subject { get; set; } = "";
		public string Description { get; set; } = "";
		public string Location { get; set; } = "";
		public object LabelKey { get; set; } = 0;
		public object StatusKey { get; set; } = 0;
		public object ResourceId { get; set; }
	}
	public class AppointmentBaseCollection : List<Appointment> { }
	public class AppointmentCollection : AppointmentBaseCollection { }

	public class Resource
	{
		public Resource() { }
		public Resource(object id, string caption) { Id = id; Caption = caption; }
		public object Id { get; set; }
		public string Caption { get; set; }
	}
	public class ResourceCollection : List<Resource> { }

	public class AppointmentLabel
	{
		public AppointmentLabel(object id, string displayName, Color color) { Id = id; DisplayName = displayName; Color = color; }
		public object Id { get; }
		public string DisplayName { get; set; }
		public Color Color { get; set; }
	}
	public class AppointmentLabelCollection : List<AppointmentLabel>
	{
		/// <summary>
		/// The menuCaption argument is ignored in this stub, while DevExpress keeps it as the
		/// label's menu caption.
		/// </summary>
		public AppointmentLabel CreateNewLabel(object id, string displayName, string menuCaption, Color color) { var l = new AppointmentLabel(id, displayName, color); Add(l); return l; }
		public AppointmentLabel GetById(object id) => this.FirstOrDefault(l => Equals(l.Id, id));
	}

	/// <summary>The appointments of a storage; Add/Remove/Clear tell the storage so its controls refresh.</summary>
	public class AppointmentStorage
	{
		readonly SchedulerStorageBase owner;
		internal AppointmentStorage(SchedulerStorageBase owner) { this.owner = owner; }
		public AppointmentCollection Items { get; } = new AppointmentCollection();
		public AppointmentLabelCollection Labels { get; } = new AppointmentLabelCollection();
		public Appointment this[int index] => Items[index];
		public int Add(Appointment apt) { Items.Add(apt); owner.OnChanged(); return Items.Count - 1; }
		public void Remove(Appointment apt) { Items.Remove(apt); owner.OnChanged(); }
		public void Clear() { Items.Clear(); owner.OnChanged(); }
	}
	public class ResourceStorage
	{
		readonly SchedulerStorageBase owner;
		internal ResourceStorage(SchedulerStorageBase owner) { this.owner = owner; }
		public ResourceCollection Items { get; } = new ResourceCollection();
		public int Add(Resource resource) { Items.Add(resource); owner.OnChanged(); return Items.Count - 1; }
		public void Clear() { Items.Clear(); owner.OnChanged(); }
	}
	public class AppointmentDependencyStorage { public bool AutoReload { get; set; } }

	public class SchedulerStorageBase : Component, ISupportInitialize
	{
		public SchedulerStorageBase() { Appointments = new AppointmentStorage(this); Resources = new ResourceStorage(this); }
		public SchedulerStorageBase(IContainer container) : this() { container?.Add(this); }
		public AppointmentStorage Appointments { get; }
		public ResourceStorage Resources { get; }
		public AppointmentDependencyStorage AppointmentDependencies { get; } = new AppointmentDependencyStorage();
		public bool EnableReminders { get; set; }
		public Appointment CreateAppointment(AppointmentType type) => new Appointment(type);
		public Appointment CreateAppointment(AppointmentType type, DateTime start, DateTime end) => new Appointment(type) { Start = start, End = end };
		public Resource CreateResource(object resourceId) => new Resource(resourceId, Convert.ToString(resourceId));
		public Resource CreateResource(object resourceId, string resourceCaption) => new Resource(resourceId, resourceCaption);
		public void BeginInit() { updating++; }
		public void EndInit() { if (--updating <= 0) { updating = 0; OnChanged(); } }
		int updating;
		internal event EventHandler Changed;
		internal void OnChanged() { if (updating == 0) Changed?.Invoke(this, EventArgs.Empty); }
	}
	public class SchedulerStorage : SchedulerStorageBase
	{
		public SchedulerStorage() { }
		public SchedulerStorage(IContainer container) : base(container) { }
	}
	public class SchedulerDataStorage : SchedulerStorageBase
	{
		public SchedulerDataStorage() { }
		public SchedulerDataStorage(IContainer container) : base(container) { }
	}

	// ---- views ----
	public class TimeRuler { }
	public class TimeRulerCollection : List<TimeRuler> { }
	public class AppointmentDisplayOptions
	{
		public int AppointmentHeight { get; set; }
		public AppointmentStatusDisplayType StatusDisplayType { get; set; }
		public AppointmentContinueArrowDisplayType ContinueArrowDisplayType { get; set; }
		public bool ShowReminder { get; set; } = true;
		public bool ShowRecurrence { get; set; } = true;
		public bool ShowLabel { get; set; } = true;
	}
	public class TimeScale { }
	public class TimeScaleFixedInterval : TimeScale
	{
		public int Width { get; set; }
		public TimeScaleFixedInterval() { }
		/// <summary>
		/// The interval argument is ignored in this stub, while in DevExpress this constructor sets
		/// the fixed interval of the scale.
		/// </summary>
		public TimeScaleFixedInterval(TimeSpan interval) { }
	}
	public class TimeScaleCollection : List<TimeScale>
	{
		/// <summary>
		/// BeginUpdate and EndUpdate do nothing in this stub, unlike DevExpress, where they hold
		/// back change notifications until the matching EndUpdate.
		/// </summary>
		public void BeginUpdate() { }
		public void EndUpdate() { }
	}
	public class TimeIndicatorDisplayOptions { public bool ShowOverAppointment { get; set; } }
	public class CellsAutoHeightOptions { public bool Enabled { get; set; } }

	/// <summary>A view: how many days the control lists from its Start.</summary>
	public class SchedulerViewBase
	{
		internal SchedulerViewBase(SchedulerControl control, SchedulerViewType type, int days) { Control = control; Type = type; Days = days; }
		internal readonly SchedulerControl Control;
		internal readonly int Days;
		public SchedulerViewType Type { get; }
		public bool Enabled { get; set; } = true;
		public SchedulerGroupType GroupType { get; set; }
		public int ResourcesPerPage { get; set; }
		public NavigationButtonVisibility NavigationButtonVisibility { get; set; }
		public AppointmentDisplayOptions AppointmentDisplayOptions { get; } = new AppointmentDisplayOptions();
		public TimeIndicatorDisplayOptions TimeIndicatorDisplayOptions { get; } = new TimeIndicatorDisplayOptions();
		public CellsAutoHeightOptions CellsAutoHeightOptions { get; } = new CellsAutoHeightOptions();
		public TimeRulerCollection TimeRulers { get; } = new TimeRulerCollection();
		public TimeScaleCollection Scales { get; } = new TimeScaleCollection();
		public WorkTimeInterval WorkTime { get; set; } = new WorkTimeInterval(TimeSpan.FromHours(9), TimeSpan.FromHours(18));
		public TimeSpan TopRowTime { get; set; }
		public bool ShowAllDayArea { get; set; } = true;
		public bool ShowWorkTimeOnly { get; set; }
		public bool UseOptimizedScrolling { get; set; }
		public SchedulerViewInfoBase ViewInfo => new SchedulerViewInfoBase(Control);
	}
	public class TimeOfDayInterval
	{
		public TimeOfDayInterval() { }
		public TimeOfDayInterval(TimeSpan start, TimeSpan end) { Start = start; End = end; }
		public TimeSpan Start { get; set; }
		public TimeSpan End { get; set; } = TimeSpan.FromDays(1);
	}
	public class SchedulerViewAppearance
	{
		public AppearanceObject AllDayArea { get; } = new AppearanceObject();
		public AppearanceObject AllDayAreaSeparator { get; } = new AppearanceObject();
		public AppearanceObject AlternateHeaderCaption { get; } = new AppearanceObject();
		public AppearanceObject Appointment { get; } = new AppearanceObject();
		public AppearanceObject HeaderCaption { get; } = new AppearanceObject();
	}
	public class DayView : SchedulerViewBase
	{
		internal DayView(SchedulerControl c) : base(c, SchedulerViewType.Day, 1) { }
		internal DayView(SchedulerControl c, SchedulerViewType type, int days) : base(c, type, days) { }
		public SchedulerViewAppearance Appearance { get; } = new SchedulerViewAppearance();
		public TimeOfDayInterval VisibleTime { get; set; } = new TimeOfDayInterval();
		public TimeSpan TimeScale { get; set; } = TimeSpan.FromMinutes(30);
		public int StatusLineWidth { get; set; }
		public bool ShowMoreButtons { get; set; } = true;
		public bool VisibleTimeSnapMode { get; set; }
	}
	public class WorkWeekView : DayView
	{
		internal WorkWeekView(SchedulerControl c) : base(c, SchedulerViewType.WorkWeek, 5) { }
		internal WorkWeekView(SchedulerControl c, SchedulerViewType type, int days) : base(c, type, days) { }
	}
	public class FullWeekView : WorkWeekView { internal FullWeekView(SchedulerControl c) : base(c, SchedulerViewType.FullWeek, 7) { } }
	public class WeekView : SchedulerViewBase { internal WeekView(SchedulerControl c) : base(c, SchedulerViewType.Week, 7) { } }
	public class MonthView : SchedulerViewBase { internal MonthView(SchedulerControl c) : base(c, SchedulerViewType.Month, 35) { } }
	public class TimelineView : SchedulerViewBase
	{
		internal TimelineView(SchedulerControl c) : base(c, SchedulerViewType.Timeline, 7) { }
		public SchedulerViewAppearance Appearance { get; } = new SchedulerViewAppearance();
		public int GroupSeparatorWidth { get; set; }
	}
	public class GanttView : SchedulerViewBase { internal GanttView(SchedulerControl c) : base(c, SchedulerViewType.Gantt, 7) { } }
	public class AgendaView : SchedulerViewBase { internal AgendaView(SchedulerControl c) : base(c, SchedulerViewType.Agenda, 7) { } }
	public class YearView : SchedulerViewBase { internal YearView(SchedulerControl c) : base(c, SchedulerViewType.Year, 365) { } }
	public class SchedulerViewRepository
	{
		internal SchedulerViewRepository(SchedulerControl c)
		{
			DayView = new DayView(c); WorkWeekView = new WorkWeekView(c); FullWeekView = new FullWeekView(c); WeekView = new WeekView(c);
			MonthView = new MonthView(c); TimelineView = new TimelineView(c); GanttView = new GanttView(c); AgendaView = new AgendaView(c); YearView = new YearView(c);
		}
		public DayView DayView { get; }
		public WorkWeekView WorkWeekView { get; }
		public FullWeekView FullWeekView { get; }
		public WeekView WeekView { get; }
		public MonthView MonthView { get; }
		public TimelineView TimelineView { get; }
		public GanttView GanttView { get; }
		public AgendaView AgendaView { get; }
		public YearView YearView { get; }
		internal SchedulerViewBase this[SchedulerViewType type] =>
			type == SchedulerViewType.Day ? DayView : type == SchedulerViewType.WorkWeek ? WorkWeekView : type == SchedulerViewType.FullWeek ? FullWeekView :
			type == SchedulerViewType.Week ? WeekView : type == SchedulerViewType.Month ? MonthView : type == SchedulerViewType.Timeline ? TimelineView :
			type == SchedulerViewType.Gantt ? GanttView : type == SchedulerViewType.Agenda ? AgendaView : (SchedulerViewBase)YearView;
	}

	// ---- options ----
	public class SchedulerOptionsCustomization
	{
		public AppointmentConflictsMode AllowAppointmentConflicts { get; set; }
		public UsedAppointmentType AllowAppointmentCopy { get; set; } = UsedAppointmentType.All;
		public UsedAppointmentType AllowAppointmentCreate { get; set; } = UsedAppointmentType.All;
		public UsedAppointmentType AllowAppointmentDelete { get; set; } = UsedAppointmentType.All;
		public UsedAppointmentType AllowAppointmentDrag { get; set; } = UsedAppointmentType.All;
		public UsedAppointmentType AllowAppointmentDragBetweenResources { get; set; } = UsedAppointmentType.All;
		public UsedAppointmentType AllowAppointmentEdit { get; set; } = UsedAppointmentType.All;
		public bool AllowAppointmentMultiSelect { get; set; } = true;
		public UsedAppointmentType AllowAppointmentResize { get; set; } = UsedAppointmentType.All;
		public AllowDisplayAppointmentDependencyForm AllowDisplayAppointmentDependencyForm { get; set; }
		public bool AllowDisplayAppointmentFlyout { get; set; } = true;
		public AllowDisplayAppointmentForm AllowDisplayAppointmentForm { get; set; }
		public UsedAppointmentType AllowInplaceEditor { get; set; } = UsedAppointmentType.All;
	}
	public class SchedulerOptionsView
	{
		public FirstDayOfWeek FirstDayOfWeek { get; set; }
		public ToolTipVisibility ToolTipVisibility { get; set; }
		public SchedulerNavigationButtonOptions NavigationButtons { get; } = new SchedulerNavigationButtonOptions();
	}
	public class SchedulerNavigationButtonOptions { public NavigationButtonVisibility Visibility { get; set; } }
	public class SchedulerOptionsDragDrop { public DragDropMode DragDropMode { get; set; } }
	public class SchedulerOptionsRangeControl
	{
		public bool AllowChangeActiveView { get; set; } = true;
		public bool AutoAdjustMode { get; set; } = true;
		public bool AutoFormatScaleCaptions { get; set; } = true;
	}
	public class DateNavigationBar { public bool Visible { get; set; } = true; }
	public class SchedulerAppearance
	{
		public AppearanceObject Appointment { get; } = new AppearanceObject();
	}

	/// <summary>Lists the appointments of its storage that fall in the visible days of the active view; raises the events the code handles.</summary>
	public class SchedulerControl : UserControl, ISupportInitialize, DevExpress.Utils.IToolTipObjectSource
	{
		readonly ListView list;
		SchedulerStorageBase storage;
		DateTime start = DateTime.Today;
		SchedulerViewType viewType = SchedulerViewType.Day;
		public SchedulerControl()
		{
			// Appointments appear as rows of a details ListView (start, end, subject, location) in
			// this stub, whereas the DevExpress SchedulerControl draws them in the time cells of
			// the active view.
			list = new ListView { Dock = DockStyle.Fill, View = View.Details, FullRowSelect = true, HideSelection = false, MultiSelect = false };
			list.Columns.Add("Start", 120); list.Columns.Add("End", 120); list.Columns.Add("Subject", 260); list.Columns.Add("Location", 140);
			list.MouseDoubleClick += (s, e) => { OnListDoubleClick(e); OnMouseDoubleClick(e); };
			list.MouseDown += (s, e) => OnMouseDown(e);
			list.MouseUp += (s, e) => { OnMouseUp(e); if (e.Button == MouseButtons.Right) ShowMenu(e.Location); };
			list.MouseClick += (s, e) => OnMouseClick(e);
			list.DoubleClick += (s, e) => OnDoubleClick(e);
			list.Click += (s, e) => OnClick(e);
			list.KeyDown += (s, e) => OnKeyDown(e);
			Controls.Add(list);
			Views = new SchedulerViewRepository(this);
			SelectedInterval = new TimeInterval(start.AddHours(9), TimeSpan.FromMinutes(30));
		}
		public SchedulerStorageBase Storage { get => storage; set { if (storage != null) storage.Changed -= OnStorageChanged; storage = value; if (value != null) value.Changed += OnStorageChanged; RefreshList(); } }
		public SchedulerStorageBase DataStorage { get => Storage; set => Storage = value; }
		public SchedulerViewRepository Views { get; }
		public SchedulerViewBase ActiveView => Views[viewType];
		public SchedulerViewType ActiveViewType { get => viewType; set { viewType = value; RefreshList(); } }
		public DateTime Start { get => start; set { start = value.Date; RefreshList(); } }
		public TimeInterval SelectedInterval { get; private set; }
		public TimeInterval LimitInterval { get; set; } = new TimeInterval(DateTime.MinValue, DateTime.MaxValue);
		public SchedulerOptionsCustomization OptionsCustomization { get; } = new SchedulerOptionsCustomization();
		public SchedulerOptionsView OptionsView { get; } = new SchedulerOptionsView();
		public SchedulerOptionsDragDrop OptionsDragDrop { get; } = new SchedulerOptionsDragDrop();
		public SchedulerOptionsRangeControl OptionsRangeControl { get; } = new SchedulerOptionsRangeControl();
		public DateNavigationBar DateNavigationBar { get; } = new DateNavigationBar();
		public DragDropMode DragDropMode { get => OptionsDragDrop.DragDropMode; set => OptionsDragDrop.DragDropMode = value; }
		public TimelineView TimelineView => Views.TimelineView;
		/// <summary>
		/// Gives the first resource of the storage in this stub, not the resource of the selected
		/// cell as in DevExpress.
		/// </summary>
		public Resource SelectedResource => storage?.Resources.Items.FirstOrDefault();
		public void DeleteSelectedAppointments() { if (storage == null) return; foreach (var a in SelectedAppointments) storage.Appointments.Remove(a); }
		public SchedulerAppearance Appearance { get; } = new SchedulerAppearance();
		public UserLookAndFeel LookAndFeel { get; } = new UserLookAndFeel();
		public Utils.Menu.IDXMenuManager MenuManager { get; set; }
		ToolTipController toolTipController;
		public ToolTipController ToolTipController { get => toolTipController; set { toolTipController = value; value?.AddClientControl(this); } }
		/// <summary>The appointment under the point, for the tool tip controller: its view info (subject as text).</summary>
		ToolTipControlInfo DevExpress.Utils.IToolTipObjectSource.GetObjectInfo(Point point)
		{
			var item = list.GetItemAt(point.X, point.Y);
			if (item == null || OptionsView.ToolTipVisibility == ToolTipVisibility.Never) return null;
			var a = (Appointment)item.Tag;
			return new ToolTipControlInfo(viewInfos.TryGetValue(a, out var vi) ? vi : new AppointmentViewInfo(a), a.Subject);
		}
		public AppointmentBaseCollection SelectedAppointments
		{
			get { var c = new AppointmentBaseCollection(); foreach (ListViewItem i in list.SelectedItems) c.Add((Appointment)i.Tag); return c; }
		}
		internal TimeInterval VisibleInterval => new TimeInterval(start, start.AddDays(ActiveView.Days));
		internal IEnumerable<Appointment> VisibleAppointments()
		{
			var vi = VisibleInterval;
			return storage == null ? Enumerable.Empty<Appointment>() : storage.Appointments.Items.Where(a => a.Start < vi.End && a.End >= vi.Start).OrderBy(a => a.Start).ToList();
		}
		public void BeginInit() { }
		public void EndInit() { RefreshList(); }
		public void GoToToday() { Start = DateTime.Today; }
		public void GoToDate(DateTime date) { Start = date; }
		public void GoToDate(DateTime date, SchedulerViewType viewType) { this.viewType = viewType; Start = date; }
		/// <summary>
		/// Empty in this stub, while DevExpress opens its print options dialog.
		/// </summary>
		public void ShowPrintOptionsForm() { }
		public void ShowGotoDateForm()
		{
			using (var f = new Form { Text = "Go To Date", StartPosition = FormStartPosition.CenterParent, ClientSize = new Size(240, 80), FormBorderStyle = FormBorderStyle.FixedDialog })
			{
				var d = new DateTimePicker { Value = start, Location = new Point(10, 10), Width = 220 };
				var ok = new Button { Text = "OK", DialogResult = DialogResult.OK, Location = new Point(155, 45) };
				f.Controls.Add(d); f.Controls.Add(ok); f.AcceptButton = ok;
				if (f.ShowDialog(this) == DialogResult.OK) Start = d.Value;
			}
		}
		public SchedulerHitInfo CalcHitInfo(Point pt, bool layoutOnly)
		{
			var item = list.GetItemAt(pt.X, pt.Y);
			return new SchedulerHitInfo { HitTest = item != null ? SchedulerHitTest.AppointmentContent : SchedulerHitTest.Cell, ViewInfo = item == null ? null : new AppointmentViewInfo((Appointment)item.Tag) };
		}

		public event AppointmentViewInfoCustomizingEventHandler AppointmentViewInfoCustomizing;
		public event AppointmentDisplayTextEventHandler InitAppointmentDisplayText;
		public event AppointmentFormEventHandler EditAppointmentFormShowing;
		public event AppointmentDragEventHandler AppointmentDrop;
		public event AppointmentDragEventHandler AppointmentDrag;
		public event AppointmentResizeEventHandler AppointmentResized;
		public event EventHandler VisibleIntervalChanged;
		public event PopupMenuShowingEventHandler PopupMenuShowing;
		public event CustomizeAppointmentFlyoutEventHandler CustomizeAppointmentFlyout;
		public event AppointmentFlyoutShowingEventHandler AppointmentFlyoutShowing;
		public event CustomizeDateNavigationBarCaptionEventHandler CustomizeDateNavigationBarCaption;
		public event EventHandler SelectionChanged;

		void OnStorageChanged(object s, EventArgs e) { RefreshList(); }
		DateTime shownStart = DateTime.MinValue;
		readonly Dictionary<Appointment, AppointmentViewInfo> viewInfos = new Dictionary<Appointment, AppointmentViewInfo>();
		void RefreshList()
		{
			list.BeginUpdate();
			list.Items.Clear();
			viewInfos.Clear();
			foreach (var a in VisibleAppointments())
			{
				var t = new AppointmentDisplayTextEventArgs(a) { Text = a.Subject };
				InitAppointmentDisplayText?.Invoke(this, t);
				var item = new ListViewItem(new[] { a.Start.ToString("g"), a.End.ToString("g"), t.Text, a.Location }) { Tag = a };
				var vi = viewInfos[a] = new AppointmentViewInfo(a);
				var label = storage?.Appointments.Labels.GetById(a.LabelKey);
				if (label != null && label.Color != Color.Empty) vi.Appearance.BackColor = label.Color;
				AppointmentViewInfoCustomizing?.Invoke(this, new AppointmentViewInfoCustomizingEventArgs(vi));
				if (vi.Appearance.BackColor != Color.Empty) item.BackColor = vi.Appearance.BackColor;
				if (vi.Appearance.ForeColor != Color.Empty) item.ForeColor = vi.Appearance.ForeColor;
				list.Items.Add(item);
			}
			list.EndUpdate();
			if (shownStart != start) { shownStart = start; VisibleIntervalChanged?.Invoke(this, EventArgs.Empty); }
		}
		void OnListDoubleClick(MouseEventArgs e)
		{
			var item = list.GetItemAt(e.X, e.Y);
			Appointment a;
			if (item != null) { a = (Appointment)item.Tag; SelectedInterval = new TimeInterval(a.Start, a.End); }
			else a = new Appointment(SelectedInterval.Start, SelectedInterval.End);
			var args = new AppointmentFormEventArgs(a);
			EditAppointmentFormShowing?.Invoke(this, args);
		}
		void ShowMenu(Point pt)
		{
			var item = list.GetItemAt(pt.X, pt.Y);
			var menu = new SchedulerPopupMenu(item != null ? SchedulerMenuItemId.AppointmentMenu : SchedulerMenuItemId.CellContextMenu);
			var args = new PopupMenuShowingEventArgs(menu);
			PopupMenuShowing?.Invoke(this, args);
			if (args.Menu != null && args.Menu.Items.Count > 0) args.Menu.ShowPopup(list, pt);
		}
	}

	// ---- menus ----
	public class SchedulerPopupMenu : DevExpress.Utils.Menu.DXPopupMenu
	{
		public SchedulerPopupMenu(SchedulerMenuItemId id) { Id = id; }
		public SchedulerMenuItemId Id { get; set; }
	}
	public class SchedulerMenuItem : DevExpress.Utils.Menu.DXMenuItem
	{
		public SchedulerMenuItem() { }
		public SchedulerMenuItem(string caption, EventHandler click) : base(caption, click) { }
	}

	// ---- event args ----
	public class AppointmentEventArgs : EventArgs
	{
		public AppointmentEventArgs(Appointment apt) { Appointment = apt; }
		public Appointment Appointment { get; }
	}
	public class AppointmentFormEventArgs : AppointmentEventArgs
	{
		public AppointmentFormEventArgs(Appointment apt) : base(apt) { }
		public bool Handled { get; set; }
	}
	public delegate void AppointmentFormEventHandler(object sender, AppointmentFormEventArgs e);
	public class AppointmentDragEventArgs : EventArgs
	{
		public AppointmentDragEventArgs(Appointment source, Appointment edited, TimeInterval hitInterval) { SourceAppointment = source; EditedAppointment = edited; HitInterval = hitInterval; }
		public Appointment SourceAppointment { get; }
		public Appointment EditedAppointment { get; }
		public TimeInterval HitInterval { get; }
		public bool Allow { get; set; } = true;
		public bool AllowThisAppointment { get => Allow; set => Allow = value; }
	}
	public delegate void AppointmentDragEventHandler(object sender, AppointmentDragEventArgs e);
	public class AppointmentResizeEventArgs : EventArgs
	{
		public AppointmentResizeEventArgs(Appointment source, Appointment edited, TimeInterval hitInterval) { SourceAppointment = source; EditedAppointment = edited; HitInterval = hitInterval; }
		public Appointment SourceAppointment { get; }
		public Appointment EditedAppointment { get; }
		public TimeInterval HitInterval { get; }
		public bool Allow { get; set; } = true;
	}
	public delegate void AppointmentResizeEventHandler(object sender, AppointmentResizeEventArgs e);
	public class AppointmentViewInfoCustomizingEventArgs : EventArgs
	{
		public AppointmentViewInfoCustomizingEventArgs(AppointmentViewInfo viewInfo) { ViewInfo = viewInfo; }
		public AppointmentViewInfo ViewInfo { get; }
	}
	public delegate void AppointmentViewInfoCustomizingEventHandler(object sender, AppointmentViewInfoCustomizingEventArgs e);
	public class AppointmentDisplayTextEventArgs : EventArgs
	{
		public AppointmentDisplayTextEventArgs(Appointment apt) { Appointment = apt; }
		public Appointment Appointment { get; }
		public string Text { get; set; }
	}
	public delegate void AppointmentDisplayTextEventHandler(object sender, AppointmentDisplayTextEventArgs e);
	public class PopupMenuShowingEventArgs : EventArgs
	{
		public PopupMenuShowingEventArgs(SchedulerPopupMenu menu) { Menu = menu; }
		public SchedulerPopupMenu Menu { get; set; }
	}
	public delegate void PopupMenuShowingEventHandler(object sender, PopupMenuShowingEventArgs e);
	public class CustomizeAppointmentFlyoutEventArgs : EventArgs { public bool ShowReminder { get; set; } }
	public delegate void CustomizeAppointmentFlyoutEventHandler(object sender, CustomizeAppointmentFlyoutEventArgs e);
	public class AppointmentFlyoutShowingEventArgs : EventArgs
	{
		public AppointmentFlyoutShowingEventArgs(Appointment apt) { Appointment = apt; }
		public Appointment Appointment { get; }
		AppointmentFlyoutData flyoutData;
		public AppointmentFlyoutData FlyoutData => flyoutData ?? (flyoutData = new AppointmentFlyoutData(Appointment));
		public Control Control { get; set; }
	}
	public delegate void AppointmentFlyoutShowingEventHandler(object sender, AppointmentFlyoutShowingEventArgs e);
	public class AppointmentFlyoutData
	{
		public AppointmentFlyoutData(Appointment apt) { Subject = apt.Subject; Start = apt.Start; End = apt.End; }
		public string Subject { get; set; }
		public DateTime Start { get; }
		public DateTime End { get; }
	}
	public class CustomDrawAppointmentFlyoutSubjectEventArgs : EventArgs
	{
		public bool Handled { get; set; }
	}
	public delegate void CustomDrawAppointmentFlyoutSubjectEventHandler(object sender, CustomDrawAppointmentFlyoutSubjectEventArgs e);
	public class CustomizeDateNavigationBarCaptionEventArgs : EventArgs
	{
		public CustomizeDateNavigationBarCaptionEventArgs(TimeInterval interval, string caption) { Interval = interval; Caption = caption; }
		public TimeInterval Interval { get; }
		public string Caption { get; set; }
	}
	public delegate void CustomizeDateNavigationBarCaptionEventHandler(object sender, CustomizeDateNavigationBarCaptionEventArgs e);

	public enum SchedulerHitTest { None, Cell, AllDayArea, AppointmentContent, AppointmentResizingTopEdge, AppointmentResizingBottomEdge, Ruler, ResourceHeader, DayHeader, Undefined }
	public class SchedulerHitInfo
	{
		public SchedulerHitTest HitTest { get; set; }
		public AppointmentViewInfo ViewInfo { get; set; }
	}

	public class AppointmentFlyoutControl : Control { }
}

namespace DevExpress.XtraScheduler.Drawing
{
	public class SelectableIntervalViewInfo
	{
		public TimeInterval Interval { get; set; }
		public AppearanceObject Appearance { get; } = new AppearanceObject();
		public string ToolTipText { get; set; }
	}
	public class AppointmentViewInfo : SelectableIntervalViewInfo
	{
		public AppointmentViewInfo(Appointment apt) { Appointment = apt; Interval = new TimeInterval(apt.Start, apt.End); Description = apt.Description; }
		public Appointment Appointment { get; }
		public string Description { get; set; }
	}
	public class SchedulerViewInfoBase
	{
		readonly SchedulerControl control;
		internal SchedulerViewInfoBase(SchedulerControl control) { this.control = control; }
		public SchedulerHitInfo CalcHitInfo(Point pt, bool layoutOnly) => control.CalcHitInfo(pt, layoutOnly);
	}
}

namespace DevExpress.XtraScheduler.UI
{
	public class AppointmentLabelEdit : DevExpress.XtraEditors.ComboBoxEdit { }
}
