// Stand-in for DevExpress DevExpress.XtraTab (not served by any registry): called members only, on Windows Forms.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;
using DevExpress.Utils;

namespace DevExpress.XtraTab
{
	public enum TabHeaderLocation { Top, Bottom, Left, Right }
	public enum TabOrientation { Default, Horizontal, Vertical }
	public enum TabPageImagePosition { Near, Far, Center, None }
	public enum TabButtonShowMode { Default, Always, WhenNeeded, Never }
	[Flags] public enum TabButtons { None = 0, Prev = 1, Next = 2, Close = 4, Default = 8 }
	public enum ClosePageButtonShowMode { Default, InAllTabPageHeaders, InActiveTabPageHeader, InAllTabPagesAndTabControlHeader, InActiveTabPageAndTabControlHeader, InTabControlHeader, InActiveTabPageHeaderAndOnMouseHover }

	public class PageAppearance
	{
		public AppearanceObject Header { get; } = new AppearanceObject();
		public AppearanceObject HeaderActive { get; } = new AppearanceObject();
		public AppearanceObject PageClient { get; } = new AppearanceObject();
	}

	public delegate void TabPageChangedEventHandler(object sender, TabPageChangedEventArgs e);
	public class TabPageChangedEventArgs : EventArgs
	{
		public TabPageChangedEventArgs(XtraTabPage prevPage, XtraTabPage page) { PrevPage = prevPage; Page = page; }
		public XtraTabPage PrevPage { get; }
		public XtraTabPage Page { get; }
	}
	public delegate void TabPageEventHandler(object sender, TabPageEventArgs e);
	public class TabPageEventArgs : EventArgs
	{
		public TabPageEventArgs(XtraTabPage page) { Page = page; }
		public XtraTabPage Page { get; }
	}
	public class TabHeaderInfo
	{
		public TabHeaderInfo(XtraTabPage page) { Page = page; }
		public XtraTabPage Page { get; }
	}
	public delegate void TabHeaderCustomDrawEventHandler(object sender, TabHeaderCustomDrawEventArgs e);
	public class TabHeaderCustomDrawEventArgs : EventArgs
	{
		public TabHeaderCustomDrawEventArgs(Utils.Drawing.GraphicsCache cache, Rectangle bounds, XtraTabPage page) { Cache = cache; Bounds = bounds; TabHeaderInfo = new TabHeaderInfo(page); }
		public Utils.Drawing.GraphicsCache Cache { get; }
		public Graphics Graphics => Cache.Graphics;
		public Rectangle Bounds { get; }
		public TabHeaderInfo TabHeaderInfo { get; }
		public bool Handled { get; set; }
	}

	/// <summary>A page of an XtraTabControl. PageVisible false takes it out of the shown tabs; PageEnabled false blocks its controls.</summary>
	public class XtraTabPage : TabPage
	{
		bool pageVisible = true;
		bool pageEnabled = true;
		public XtraTabPage() { UseVisualStyleBackColor = false; }
		public XtraTabPage(string text) : this() { Text = text; }
		public PageAppearance Appearance { get; } = new PageAppearance();
		public XtraTabControl TabControl => owner;
		internal XtraTabControl owner;
		public bool PageVisible { get => pageVisible; set { if (pageVisible == value) return; pageVisible = value; owner?.SyncPages(); } }
		public bool PageEnabled { get => pageEnabled; set { pageEnabled = value; Enabled = value; } }
		public bool AllowTouchScroll { get; set; }
		public TooltipText Tooltip { get; set; }
		public SuperToolTip SuperTip { get; set; }
		public int TabPageWidth { get; set; }
		public Image Image { get; set; }
		public ImageOptions ImageOptions { get; } = new ImageOptions();
		/// <summary>
		/// Of the page's appearances, only PageClient.BackColor takes effect, copied into BackColor
		/// on each background paint. DevExpress also applies the header colours and fonts.
		/// </summary>
		protected override void OnPaintBackground(PaintEventArgs e)
		{
			if (Appearance.PageClient.BackColor != Color.Empty && BackColor != Appearance.PageClient.BackColor) BackColor = Appearance.PageClient.BackColor;
			base.OnPaintBackground(e);
		}
	}
	public class TooltipText { public string Text { get; set; } public static implicit operator TooltipText(string s) => new TooltipText { Text = s }; }

	/// <summary>All pages of the control in order, hidden ones included (the TabControl shows the visible ones).</summary>
	public class XtraTabPageCollection : IEnumerable<XtraTabPage>
	{
		readonly List<XtraTabPage> pages = new List<XtraTabPage>();
		readonly XtraTabControl owner;
		internal XtraTabPageCollection(XtraTabControl owner) { this.owner = owner; }
		public int Count => pages.Count;
		public XtraTabPage this[int index] => pages[index];
		public XtraTabPage this[string name] => pages.FirstOrDefault(p => p.Name == name);
		public void Add(XtraTabPage page) => Insert(pages.Count, page);
		public XtraTabPage Add(string text) { var p = new XtraTabPage(text); Add(p); return p; }
		public XtraTabPage Add() => Add("");
		public void AddRange(XtraTabPage[] items) { foreach (var p in items) Insert(pages.Count, p); }
		public void Insert(int index, XtraTabPage page)
		{
			if (pages.Contains(page)) return;
			page.owner = owner;
			pages.Insert(Math.Min(index, pages.Count), page);
			owner.SyncPages();
			owner.PageAdded(page);
		}
		public void Remove(XtraTabPage page)
		{
			if (!pages.Remove(page)) return;
			page.owner = null;
			owner.SyncPages();
		}
		public void RemoveAt(int index) => Remove(pages[index]);
		public void Clear() { foreach (var p in pages.ToArray()) Remove(p); }
		public bool Contains(XtraTabPage page) => pages.Contains(page);
		public int IndexOf(XtraTabPage page) => pages.IndexOf(page);
		public void Move(int newIndex, XtraTabPage page) { if (pages.Remove(page)) { pages.Insert(Math.Min(newIndex, pages.Count), page); owner.SyncPages(); } }
		internal List<XtraTabPage> List => pages;
		public IEnumerator<XtraTabPage> GetEnumerator() => pages.GetEnumerator();
		System.Collections.IEnumerator System.Collections.IEnumerable.GetEnumerator() => pages.GetEnumerator();
	}

	/// <summary>
	/// Tab control on a WinForms TabControl. TabPages keeps every page; the base control shows those with PageVisible.
	/// Raises SelectedPageChanged with the previous and new page, and CustomDrawTabHeader when headers are drawn.
	/// </summary>
	public class XtraTabControl : TabControl, ISupportInitialize
	{
		XtraTabPage prevPage;
		bool syncing;
		bool showHeader = true;
		TabHeaderCustomDrawEventHandler customDraw;
		/// <summary>
		/// Built on the WinForms TabControl and TabPage, unlike DevExpress, whose XtraTabControl
		/// and XtraTabPage are its own custom-drawn controls. Header orientation, auto-fill, button
		/// show mode, image position, page width, HTML drawing, border styles and page images and
		/// tooltips are only stored here and have no effect.
		/// </summary>
		public XtraTabControl() { TabPages = new XtraTabPageCollection(this); }

		public new XtraTabPageCollection TabPages { get; }
		public PageAppearance AppearancePage { get; } = new PageAppearance();
		public new AppearanceObject Appearance { get; } = new AppearanceObject();
		public LookAndFeel.UserLookAndFeel LookAndFeel { get; } = new LookAndFeel.UserLookAndFeel();
		public XtraEditors.Controls.BorderStyles BorderStyle { get; set; }
		public XtraEditors.Controls.BorderStyles BorderStylePage { get; set; }
		public TabHeaderLocation HeaderLocation
		{
			get => Alignment == TabAlignment.Bottom ? TabHeaderLocation.Bottom : Alignment == TabAlignment.Left ? TabHeaderLocation.Left : Alignment == TabAlignment.Right ? TabHeaderLocation.Right : TabHeaderLocation.Top;
			set => Alignment = value == TabHeaderLocation.Bottom ? TabAlignment.Bottom : value == TabHeaderLocation.Left ? TabAlignment.Left : value == TabHeaderLocation.Right ? TabAlignment.Right : TabAlignment.Top;
		}
		public TabOrientation HeaderOrientation { get; set; }
		public DefaultBoolean HeaderAutoFill { get; set; }
		public TabButtonShowMode HeaderButtonsShowMode { get; set; }
		public TabPageImagePosition PageImagePosition { get; set; }
		public bool AllowHtmlDraw { get; set; }
		public int TabPageWidth { get; set; }
		/// <summary>
		/// Any value other than a WinForms ImageList becomes null in this stub. DevExpress also
		/// accepts its own image collections here.
		/// </summary>
		public object Images { get => ImageList; set => ImageList = value as ImageList; }
		public TabTransition Transition { get; } = new TabTransition();
		/// <summary>
		/// Setting False reads back as Default in this stub, while DevExpress returns the value
		/// that was set.
		/// </summary>
		public DefaultBoolean MultiLine { get => Multiline ? DefaultBoolean.True : DefaultBoolean.Default; set => Multiline = value == DefaultBoolean.True; }
		/// <summary>DefaultBoolean.False hides the tab headers (the pages are still switched by code).</summary>
		public DefaultBoolean ShowTabHeader
		{
			// Setting True reads back as Default in this stub, while DevExpress returns the value
			// that was set.
			get => showHeader ? DefaultBoolean.Default : DefaultBoolean.False;
			set
			{
				showHeader = value != DefaultBoolean.False;
				if (showHeader) { base.Appearance = TabAppearance.Normal; SizeMode = TabSizeMode.Normal; ItemSize = new Size(0, 18); }
				else { base.Appearance = TabAppearance.FlatButtons; SizeMode = TabSizeMode.Fixed; ItemSize = new Size(0, 1); }
			}
		}

		public XtraTabPage SelectedTabPage
		{
			get => SelectedTab as XtraTabPage;
			set { if (value != null && value.PageVisible && base.TabPages.Contains(value)) SelectedTab = value; }
		}
		public int SelectedTabPageIndex
		{
			get => SelectedTabPage == null ? -1 : TabPages.IndexOf(SelectedTabPage);
			set { if (value >= 0 && value < TabPages.Count) SelectedTabPage = TabPages[value]; }
		}

		public event TabPageChangedEventHandler SelectedPageChanged;
		/// <summary>Raised after a page became the selected one.</summary>
		public new event TabPageEventHandler Selected;
		/// <summary>Handlers draw the headers themselves (the control becomes owner-drawn while one is attached).</summary>
		public event TabHeaderCustomDrawEventHandler CustomDrawTabHeader
		{
			add { customDraw += value; DrawMode = TabDrawMode.OwnerDrawFixed; }
			remove { customDraw -= value; if (customDraw == null) DrawMode = TabDrawMode.Normal; }
		}

		/// <summary>
		/// BeginInit and EndInit do nothing in this stub. DevExpress holds back layout between the
		/// two calls.
		/// </summary>
		public void BeginInit() { }
		public void EndInit() { }
		public void BeginUpdate() { SuspendLayout(); }
		public void EndUpdate() { ResumeLayout(); }
		/// <summary>
		/// Returns the page whose header holds the point, or null. DevExpress instead returns an
		/// XtraTabHitInfo with the page and the kind of area hit.
		/// </summary>
		public XtraTabPage CalcHitInfo(Point pt) { for (int i = 0; i < base.TabPages.Count; i++) if (GetTabRect(i).Contains(pt)) return base.TabPages[i] as XtraTabPage; return null; }

		protected virtual void OnTabPageAdded(XtraTabPage page) { }
		internal void PageAdded(XtraTabPage page) => OnTabPageAdded(page);

		/// <summary>Makes the base TabControl hold exactly the visible pages, in TabPages order.</summary>
		internal void SyncPages()
		{
			if (syncing) return;
			syncing = true;
			try
			{
				var visible = TabPages.List.Where(p => p.PageVisible).ToList();
				var shown = base.TabPages;
				foreach (TabPage p in shown.Cast<TabPage>().ToArray()) if (!visible.Contains(p)) shown.Remove(p);
				for (int i = 0; i < visible.Count; i++)
				{
					if (i < shown.Count && shown[i] == visible[i]) continue;
					if (shown.Contains(visible[i])) shown.Remove(visible[i]);
					shown.Insert(i, visible[i]);
				}
			}
			finally { syncing = false; }
			RaiseChangedIfNeeded();
		}
		protected override void OnControlAdded(ControlEventArgs e)
		{
			base.OnControlAdded(e);
			if (!syncing && e.Control is XtraTabPage p && !TabPages.Contains(p)) { p.owner = this; TabPages.List.Add(p); PageAdded(p); }
		}
		protected override void OnSelecting(TabControlCancelEventArgs e)
		{
			base.OnSelecting(e);
			if (syncing || e.Cancel) return;
			var page = e.TabPage as XtraTabPage;
			if (page != null && !page.PageEnabled) e.Cancel = true;
		}
		protected override void OnSelectedIndexChanged(EventArgs e)
		{
			base.OnSelectedIndexChanged(e);
			RaiseChangedIfNeeded();
		}
		protected override void OnSelected(TabControlEventArgs e)
		{
			base.OnSelected(e);
			if (!syncing && e.TabPage is XtraTabPage page) Selected?.Invoke(this, new TabPageEventArgs(page));
		}
		void RaiseChangedIfNeeded()
		{
			var page = SelectedTabPage;
			if (page == prevPage) return;
			var prev = prevPage;
			prevPage = page;
			SelectedPageChanged?.Invoke(this, new TabPageChangedEventArgs(prev, page));
		}
		protected override void OnDrawItem(DrawItemEventArgs e)
		{
			var page = e.Index >= 0 && e.Index < base.TabPages.Count ? base.TabPages[e.Index] as XtraTabPage : null;
			if (page != null && customDraw != null)
			{
				var args = new TabHeaderCustomDrawEventArgs(new Utils.Drawing.GraphicsCache(e.Graphics), e.Bounds, page);
				customDraw(this, args);
				if (args.Handled) return;
			}
			base.OnDrawItem(e);
			if (page != null) TextRenderer.DrawText(e.Graphics, page.Text, (page == SelectedTabPage ? AppearancePage.HeaderActive.UsedFont : null) ?? AppearancePage.Header.UsedFont ?? Font, e.Bounds, ForeColor);
		}
	}
	/// <summary>The page-change animation options; kept, nothing animates.</summary>
	public class TabTransition { public DefaultBoolean AllowTransition { get; set; } }
}

namespace DevExpress.XtraTab.ViewInfo
{
	public class XtraTabHitInfo
	{
		public XtraTabPage Page { get; set; }
		public XtraTabHitTest HitTest { get; set; }
	}
	public enum XtraTabHitTest { None, PageHeader, PageClient, PageHeaderButtons }
	public class BaseTabPageViewInfo { public XtraTabPage Page { get; set; } }
}

namespace DevExpress.XtraTab.Helpers { }
