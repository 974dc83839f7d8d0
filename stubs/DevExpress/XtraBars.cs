// Stand-in for DevExpress.XtraBars, .XtraBars.Ribbon and .XtraBars.Navigation (not the vendor's code):
// the ribbon is a ToolStrip of buttons, the status bar a StatusStrip, the tab pane a TabControl.
using System;
using System.Collections.Generic;
using System.Collections.ObjectModel;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;
using DevExpress.Utils;

namespace DevExpress.XtraBars
{
	public enum BarItemPaintStyle { Standard, CaptionGlyph }

	public delegate void ItemClickEventHandler(object sender, ItemClickEventArgs e);

	public class ItemClickEventArgs : EventArgs
	{
		public ItemClickEventArgs(BarItem item) { Item = item; }

		public BarItem Item { get; }
	}

	public class BarItem : Component
	{
		readonly List<ToolStripItem> shown = new List<ToolStripItem>();
		string caption;

		public int Id { get; set; }
		public string Name { get; set; }
		public BarItemPaintStyle PaintStyle { get; set; }
		public ImageOptions ImageOptions { get; } = new ImageOptions();

		public string Caption
		{
			get => caption;
			set
			{
				caption = value;
				foreach (ToolStripItem item in shown)
					item.Text = value;
			}
		}

		public event ItemClickEventHandler ItemClick;

		// Shows this item through a tool-strip item, which keeps its caption and raises its ItemClick.
		internal ToolStripItem Show(ToolStripItem item)
		{
			item.Text = caption;
			item.Click += (sender, e) => ItemClick?.Invoke(this, new ItemClickEventArgs(this));
			shown.Add(item);
			return item;
		}
	}

	public class BarButtonItem : BarItem { }

	public class BarStaticItem : BarItem { }

	public class BarItemLinkCollection : Collection<BarItem>
	{
		/// <summary>
		/// Removing a link is not handled here, so an item that has already been shown keeps its
		/// strip item, whereas DevExpress drops the removed link from view.
		/// </summary>
		internal Action<BarItem> Added;

		protected override void InsertItem(int index, BarItem item)
		{
			base.InsertItem(index, item);
			Added?.Invoke(item);
		}
	}
}

namespace DevExpress.XtraBars.Ribbon
{
	public enum RibbonControlStyle { Default, Office2019 }
	public enum ShowPageHeadersMode { Default, Show }

	public class RibbonForm : Form
	{
		public RibbonForm() { IconOptions = new FormIconOptions(this); }

		public RibbonControl Ribbon { get; set; }
		public RibbonStatusBar StatusBar { get; set; }
		public FormIconOptions IconOptions { get; }
	}

	public class FormIconOptions
	{
		readonly Form form;
		Image image;

		public FormIconOptions(Form form) { this.form = form; }

		public Image Image
		{
			get => image;
			set
			{
				image = value;
				form.Icon = Icon.FromHandle(new Bitmap(value).GetHicon());
			}
		}
	}

	public class RibbonControl : ToolStrip, ISupportInitialize
	{
		public RibbonControl()
		{
			Dock = DockStyle.Top;
			GripStyle = ToolStripGripStyle.Hidden;
		}

		public bool AllowMinimizeRibbon { get; set; }
		public BarItem ExpandCollapseItem { get; } = new BarItem();
		public BarItem SearchEditItem { get; } = new BarItem();
		public new List<BarItem> Items { get; } = new List<BarItem>();
		public int MaxItemId { get; set; }
		public List<RibbonPage> Pages { get; } = new List<RibbonPage>();
		public RibbonControlStyle RibbonStyle { get; set; }
		public DefaultBoolean ShowApplicationButton { get; set; }
		public DefaultBoolean ShowExpandCollapseButton { get; set; }
		public DefaultBoolean ShowPageHeadersInFormCaption { get; set; }
		public ShowPageHeadersMode ShowPageHeadersMode { get; set; }
		public RibbonStatusBar StatusBar { get; set; }

		public void BeginInit() { }

		// Shows the items of the pages' groups as buttons, a separator between groups.
		public void EndInit()
		{
			foreach (RibbonPage page in Pages)
				foreach (RibbonPageGroup group in page.Groups)
				{
					if (base.Items.Count > 0)
						base.Items.Add(new ToolStripSeparator());
					foreach (BarItem item in group.ItemLinks)
						base.Items.Add(item.Show(new ToolStripButton()));
				}
		}
	}

	public class RibbonPage : Component
	{
		public string Name { get; set; }
		public string Text { get; set; }
		public List<RibbonPageGroup> Groups { get; } = new List<RibbonPageGroup>();
	}

	public class RibbonPageGroup : Component
	{
		public string Name { get; set; }
		public string Text { get; set; }
		public BarItemLinkCollection ItemLinks { get; } = new BarItemLinkCollection();
	}

	public class RibbonStatusBar : StatusStrip
	{
		public RibbonStatusBar()
		{
			ItemLinks.Added = item => base.Items.Add(item.Show(new ToolStripStatusLabel()));
		}

		public BarItemLinkCollection ItemLinks { get; } = new BarItemLinkCollection();
		public RibbonControl Ribbon { get; set; }
	}
}

namespace DevExpress.XtraBars.Navigation
{
	public class NavigationPageBase : TabPage { }

	public class TabNavigationPage : NavigationPageBase
	{
		public string Caption { get => Text; set => Text = value; }
	}

	public class TabPane : TabControl, ISupportInitialize
	{
		public TabPane() { Pages = new TabPanePageCollection(this); }

		public TabPanePageCollection Pages { get; }
		public Size RegularSize { get; set; }
		public NavigationPageBase SelectedPage { get => (NavigationPageBase)SelectedTab; set => SelectedTab = value; }

		public void BeginInit() { }
		public void EndInit() { }
	}

	public class TabPanePageCollection
	{
		readonly TabPane pane;

		public TabPanePageCollection(TabPane pane) { this.pane = pane; }

		// Adds each page once, whether or not it was added to the pane's controls already.
		public void AddRange(NavigationPageBase[] pages)
		{
			foreach (NavigationPageBase page in pages)
				if (!pane.TabPages.Contains(page))
					pane.TabPages.Add(page);
		}
	}
}
