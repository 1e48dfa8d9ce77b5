// Stand-in for DevExpress DevExpress.XtraBars.Navigation (not served by any registry): called members only, on Windows Forms.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;
using DevExpress.Utils;

namespace DevExpress.XtraBars.Navigation
{
	public enum ElementStyle { Group, Item }
	public enum ImageLayoutMode { Default, OriginalSize, Stretch, ZoomInside, Squeeze }
	public enum TileBarItemSize { Default, Medium, Wide }
	public enum NavigationPaneState { Default, Collapsed, Expanded }

	/// <summary>An entry of an accordion: a group (with child elements) or an item. Clicking it raises Click.</summary>
	public class AccordionControlElement : Component
	{
		string text = ""; bool visible = true; bool enabled = true; internal bool expanded;
		public AccordionControlElement() { Elements = new AccordionControlElementCollection(this); }
		public AccordionControlElement(ElementStyle style) : this() { Style = style; }
		public string Name { get; set; }
		public string Text { get => text; set { text = value ?? ""; Changed(); } }
		public ElementStyle Style { get; set; } = ElementStyle.Item;
		public bool Expanded { get => expanded; set { expanded = value; Changed(); } }
		public bool Visible { get => visible; set { visible = value; Changed(); } }
		public bool Enabled { get => enabled; set { enabled = value; Changed(); } }
		public object Tag { get; set; }
		public string Hint { get; set; }
		public SuperToolTip SuperTip { get; set; }
		public ImageOptions ImageOptions { get; } = new ImageOptions();
		public ImageLayoutMode ImageLayoutMode { get; set; }
		public StateAppearances Appearance { get; } = new StateAppearances();
		public AccordionControlElementCollection Elements { get; }
		public AccordionControlElement OwnerElement { get; internal set; }
		public AccordionControl AccordionControl => owner ?? OwnerElement?.AccordionControl;
		internal AccordionControl owner;
		public event EventHandler Click;
		internal void RaiseClick() { Click?.Invoke(this, EventArgs.Empty); }
		void Changed() => AccordionControl?.Refill();
	}

	public class AccordionControlElementCollection : OwnedList<AccordionControlElement>
	{
		readonly AccordionControlElement parent; readonly AccordionControl control;
		internal AccordionControlElementCollection(AccordionControlElement parent) { this.parent = parent; }
		internal AccordionControlElementCollection(AccordionControl control) { this.control = control; }
		AccordionControl Control => control ?? parent?.AccordionControl;
		protected override void Attach(AccordionControlElement e) { e.OwnerElement = parent; if (control != null) e.owner = control; }
		protected override void Changed() { Control?.Refill(); }
	}


	/// <summary>Accordion menu shown as a tree: groups are expandable nodes, a click on a node raises the element's Click.</summary>
	public class AccordionControl : Control, ISupportInitialize
	{
		readonly TreeView tree = new TreeView { Dock = DockStyle.Fill, HideSelection = false, ShowLines = false, FullRowSelect = true, BorderStyle = System.Windows.Forms.BorderStyle.None };
		int updateCount;
		bool filling;
		public AccordionControl()
		{
			Elements = new AccordionControlElementCollection(this);
			Controls.Add(tree);
			tree.NodeMouseClick += (s, e) =>
			{
				if (!(e.Node.Tag is AccordionControlElement el) || !el.Enabled) return;
				el.RaiseClick();
			};
			tree.AfterExpand += (s, e) => { if (!filling && e.Node.Tag is AccordionControlElement el) el.expanded = true; };
			tree.AfterCollapse += (s, e) => { if (!filling && e.Node.Tag is AccordionControlElement el) el.expanded = false; };
		}
		public AccordionControlElementCollection Elements { get; }
		public StateAppearances Appearance { get; } = new StateAppearances();
		public LookAndFeel.UserLookAndFeel LookAndFeel { get; } = new LookAndFeel.UserLookAndFeel();
		/// <summary>Every element, groups and their children at any depth.</summary>
		public IEnumerable<AccordionControlElement> GetElements() => All(Elements);
		static IEnumerable<AccordionControlElement> All(IEnumerable<AccordionControlElement> items)
		{
			foreach (var e in items.ToArray()) { yield return e; foreach (var c in All(e.Elements)) yield return c; }
		}
		public void BeginUpdate() { updateCount++; }
		public void EndUpdate() { if (updateCount > 0) updateCount--; Refill(); }
		public void BeginInit() { BeginUpdate(); }
		public void EndInit() { EndUpdate(); }

		internal void Refill()
		{
			if (updateCount > 0 || filling) return;
			if (InvokeRequired) { BeginInvoke((Action)Refill); return; }
			filling = true;
			try
			{
				tree.BeginUpdate();
				tree.Nodes.Clear();
				Fill(tree.Nodes, Elements);
				tree.EndUpdate();
			}
			finally { filling = false; }
		}
		void Fill(TreeNodeCollection nodes, IEnumerable<AccordionControlElement> items)
		{
			foreach (var e in items)
			{
				if (!e.Visible) continue;
				var n = new TreeNode(e.Text) { Tag = e, ForeColor = e.Enabled ? tree.ForeColor : SystemColors.GrayText };
				if (e.Style == ElementStyle.Group) n.NodeFont = new Font(Font, FontStyle.Bold);
				nodes.Add(n);
				Fill(n.Nodes, e.Elements);
				if (e.Expanded) n.Expand();
			}
		}
		static TreeNode Find(TreeNodeCollection nodes, AccordionControlElement el)
		{
			foreach (TreeNode n in nodes) { if (n.Tag == el) return n; var f = Find(n.Nodes, el); if (f != null) return f; }
			return null;
		}
	}
	public enum AccordionExpandElementMode { Single, Multiple }

	// ---- tab pane / navigation pane ----
	public class NavigationPageBase : TabPage
	{
		public NavigationPageBase() { UseVisualStyleBackColor = false; }
		public string Caption { get => Text; set => Text = value; }
		public AppearanceObject Appearance { get; } = new AppearanceObject();
		public bool AllowTouchScroll { get; set; }
		public ImageOptions ImageOptions { get; } = new ImageOptions();
		/// <summary>
		/// PageVisible is only stored here and the tab stays on the control, unlike DevExpress,
		/// which hides a page whose PageVisible is false.
		/// </summary>
		public bool PageVisible { get; set; } = true;
		public object Properties { get; } = new object();
		protected override void OnPaintBackground(PaintEventArgs e)
		{
			if (Appearance.BackColor != Color.Empty && BackColor != Appearance.BackColor) BackColor = Appearance.BackColor;
			base.OnPaintBackground(e);
		}
	}
	public class TabNavigationPage : NavigationPageBase { }
	public class NavigationPage : NavigationPageBase { }

	public class NavigationPageCollection : IEnumerable<NavigationPageBase>
	{
		readonly NavigationPaneBase owner;
		internal NavigationPageCollection(NavigationPaneBase owner) { this.owner = owner; }
		IEnumerable<NavigationPageBase> Pages => owner.BaseTabPages.Cast<TabPage>().OfType<NavigationPageBase>();
		public int Count => Pages.Count();
		public NavigationPageBase this[int index] => Pages.ElementAt(index);
		public void Add(NavigationPageBase page) { owner.BaseTabPages.Add(page); }
		public void AddRange(NavigationPageBase[] pages) { foreach (var p in pages) if (!owner.BaseTabPages.Contains(p)) owner.BaseTabPages.Add(p); }
		public void Remove(NavigationPageBase page) { owner.BaseTabPages.Remove(page); }
		public int IndexOf(NavigationPageBase page) => owner.BaseTabPages.IndexOf(page);
		public void Clear() { owner.BaseTabPages.Clear(); }
		public bool Contains(NavigationPageBase page) => owner.BaseTabPages.Contains(page);
		public IEnumerator<NavigationPageBase> GetEnumerator() => Pages.GetEnumerator();
		System.Collections.IEnumerator System.Collections.IEnumerable.GetEnumerator() => GetEnumerator();
	}

	public delegate void SelectedPageChangedEventHandler(object sender, SelectedPageChangedEventArgs e);
	public class SelectedPageChangedEventArgs : EventArgs
	{
		public SelectedPageChangedEventArgs(NavigationPageBase oldPage, NavigationPageBase page) { OldPage = oldPage; Page = page; }
		public NavigationPageBase OldPage { get; }
		public NavigationPageBase Page { get; }
	}
	public class PageProperties
	{
		public bool AllowBorderColorBlending { get; set; }
		public bool ShowCollapseButton { get; set; } = true;
		public bool ShowExpandButton { get; set; } = true;
		public bool AllowHtmlDraw { get; set; }
	}

	/// <summary>Pages on a WinForms TabControl; raises SelectedPageChanged.</summary>
	public class NavigationPaneBase : TabControl, ISupportInitialize
	{
		NavigationPageBase last;
		public NavigationPaneBase() { Pages = new NavigationPageCollection(this); }
		internal TabPageCollection BaseTabPages => base.TabPages;
		public NavigationPageCollection Pages { get; }
		public NavigationPageBase SelectedPage { get => SelectedTab as NavigationPageBase; set { if (value != null) SelectedTab = value; } }
		public int SelectedPageIndex { get => SelectedIndex; set => SelectedIndex = value; }
		public AppearanceObject Appearance { get; } = new AppearanceObject();
		public PageProperties PageProperties { get; } = new PageProperties();
		public bool AllowHtmlDraw { get; set; }
		public bool AllowGlyphSkinning { get; set; }
		public DefaultBoolean AllowTransitionAnimation { get; set; }
		public DevExpress.Utils.Animation.Transitions TransitionType { get; set; }
		public Size RegularSize { get; set; }
		public LookAndFeel.UserLookAndFeel LookAndFeel { get; } = new LookAndFeel.UserLookAndFeel();
		public event SelectedPageChangedEventHandler SelectedPageChanged;
		public void BeginInit() { }
		public void EndInit() { }
		protected override void OnSelectedIndexChanged(EventArgs e)
		{
			base.OnSelectedIndexChanged(e);
			var page = SelectedPage;
			if (page == last) return;
			var old = last; last = page;
			SelectedPageChanged?.Invoke(this, new SelectedPageChangedEventArgs(old, page));
		}
	}
	public class TabPane : NavigationPaneBase
	{
		public DefaultBoolean AllowCollapse { get; set; }
		/// <summary>Adds a page with the caption and name given and returns it.</summary>
		public TabNavigationPage AddPage(string caption, string name) { var p = new TabNavigationPage { Caption = caption, Name = name }; Pages.Add(p); return p; }
		public TabNavigationPage AddPage(string caption) => AddPage(caption, caption);
	}
	public class NavigationPane : NavigationPaneBase
	{
		public NavigationPaneState State { get; set; }
		public Orientation ItemOrientation { get; set; }
	}
	public class NavigationFrame : NavigationPaneBase { }

	// ---- tile bar ----
	public class TileBarDropDownOptions { public Color BeakColor { get; set; } public int Height { get; set; } }
	public class TileBarAppearanceGroupHighlighting { public Color MaskColor { get; set; } public Color HoveredMaskColor { get; set; } }
	public class TileBar : XtraEditors.TileControl
	{
		public TileBarDropDownOptions DropDownOptions { get; } = new TileBarDropDownOptions();
		public TileBarAppearanceGroupHighlighting AppearanceGroupHighlighting { get; } = new TileBarAppearanceGroupHighlighting();
		public Color SelectionColor { get; set; }
		public LookAndFeel.UserLookAndFeel LookAndFeel { get; } = new LookAndFeel.UserLookAndFeel();
	}
	public class TileBarGroup : XtraEditors.TileGroup { }
	public class TileBarItem : XtraEditors.TileItem
	{
		public TileBarDropDownOptions DropDownOptions { get; } = new TileBarDropDownOptions();
		/// <summary>
		/// Setting Default stores Medium here, so Default reads back as Medium, unlike DevExpress,
		/// whose property returns the value that was set.
		/// </summary>
		public new TileBarItemSize ItemSize { get => base.ItemSize == XtraEditors.TileItemSize.Wide ? TileBarItemSize.Wide : base.ItemSize == XtraEditors.TileItemSize.Medium ? TileBarItemSize.Medium : TileBarItemSize.Default; set => base.ItemSize = value == TileBarItemSize.Wide ? XtraEditors.TileItemSize.Wide : XtraEditors.TileItemSize.Medium; }
		public Control DropDownControl { get; set; }
	}
}
