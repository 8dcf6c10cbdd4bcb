// Plain stand-in for the commercial Telerik ASP.NET control suite (Telerik.Web.UI), which no registry serves.
// Navigation and layout: menu, tree view, tab strip, multi-page, splitter, dock.
using System;
using System.Collections;
using System.Collections.Generic;
using System.Linq;
using System.Web.UI;
using System.Web.UI.WebControls;

namespace Telerik.Web.UI.Dock
{
    public enum DefaultCommands { None }
}

namespace Telerik.Web.UI
{
    public enum ExpandDirection { Down, Up, Right }
    public enum ItemFlow { Horizontal, Vertical }

    // ---------------- Menu: nested <ul> lists of links; a click posts back to ItemClick ----------------

    public class RadMenuItemGroupSettings
    {
        public ExpandDirection ExpandDirection { get; set; }
        public int OffsetX { get; set; }
        public int OffsetY { get; set; }
    }

    public class RadMenuItem : ControlItem
    {
        public RadMenuItem() { Items = new RadMenuItemCollection(this); }
        public RadMenuItemCollection Items { get; }
        internal override IList ChildList => Items;
        internal override ControlItem NewChild() => new RadMenuItem();
        public string ImageUrl { get => Util.Str(ViewState, "Img"); set => ViewState["Img"] = value; }
        public string HoveredImageUrl { get; set; }
        public string ExpandedImageUrl { get; set; }
        public string SelectedImageUrl { get; set; }
        public string ClickedImageUrl { get; set; }
        public string FocusedCssClass { get; set; }
        public bool PostBack { get => Util.Get(ViewState, "PB", true); set => ViewState["PB"] = value; }
        public bool Selected { get => Util.Get(ViewState, "Sel", false); set => ViewState["Sel"] = value; }
        public RadMenuItemGroupSettings GroupSettings { get; } = new RadMenuItemGroupSettings();
        ITemplate itemTemplate;
        /// <summary>The template is instantiated into the item at once, so FindControl finds its controls during Page_Load.</summary>
        [PersistenceMode(PersistenceMode.InnerProperty), TemplateContainer(typeof(RadMenuItem))]
        public ITemplate ItemTemplate { get => itemTemplate; set { itemTemplate = value; value?.InstantiateIn(this); } }
    }

    public class RadMenuItemCollection : ControlItemCollection<RadMenuItem>
    {
        public RadMenuItemCollection(Control owner) : base(owner) { }
    }

    public class RadMenuEventArgs : EventArgs
    {
        public RadMenuEventArgs(RadMenuItem item) { Item = item; }
        public RadMenuItem Item { get; }
    }
    public delegate void RadMenuEventHandler(object sender, RadMenuEventArgs e);

    [ParseChildren(true), PersistChildren(false)]
    public class RadMenu : ControlItemContainer
    {
        public RadMenu() { Items = new RadMenuItemCollection(this); }
        [PersistenceMode(PersistenceMode.InnerProperty)]
        public RadMenuItemCollection Items { get; }
        internal override IList ItemList => Items;
        internal override ControlItem NewItem() => new RadMenuItem();
        public RadMenuItemGroupSettings DefaultGroupSettings { get; } = new RadMenuItemGroupSettings();
        public AnimationSettings ExpandAnimation { get; } = new AnimationSettings();
        public AnimationSettings CollapseAnimation { get; } = new AnimationSettings();
        public bool ClickToOpen { get; set; }
        public int ExpandDelay { get; set; }
        public int CollapseDelay { get; set; }
        public ItemFlow Flow { get; set; }
        public bool EnableImagePreloading { get; set; }
        public bool EnableScreenBoundaryDetection { get; set; } = true;
        public string OnClientItemClicking { get; set; }
        public string OnClientMouseOver { get; set; }
        public event RadMenuEventHandler ItemClick;
        public RadMenuItem FindItemByText(string text) => AllItems().OfType<RadMenuItem>().FirstOrDefault(i => i.Text == text);
        public RadMenuItem FindItemByValue(string value) => AllItems().OfType<RadMenuItem>().FirstOrDefault(i => i.Value == value);
        protected override void OnItemPostBack(ControlItem item) => ItemClick?.Invoke(this, new RadMenuEventArgs((RadMenuItem)item));
        protected override void PerformDataBinding(IEnumerable data)
        {
            Items.Clear();
            foreach (var row in data) Items.Add(new RadMenuItem { Text = Util.Eval(row, DataTextField), Value = Util.Eval(row, DataValueField ?? DataTextField) });
        }
        protected override void RenderItems(HtmlTextWriter w) =>
            RenderList(w, Items, Flow == ItemFlow.Vertical ? "rmRootGroup rmVertical" : "rmRootGroup rmHorizontal",
                i => ((RadMenuItem)i).PostBack && ItemClick != null, i => "rmLink", i => ((RadMenuItem)i).ImageUrl);
    }

    // ---------------- Tree view: nested <ul> lists (node clicks are handled by client script) ----------------

    public class RadTreeNode : ControlItem
    {
        public RadTreeNode() { Nodes = new RadTreeNodeCollection(this); }
        public RadTreeNodeCollection Nodes { get; }
        internal override IList ChildList => Nodes;
        internal override ControlItem NewChild() => new RadTreeNode();
        public string ImageUrl { get => Util.Str(ViewState, "Img"); set => ViewState["Img"] = value; }
        public bool Expanded { get => Util.Get(ViewState, "Exp", false); set => ViewState["Exp"] = value; }
        public bool Selected { get => Util.Get(ViewState, "Sel", false); set => ViewState["Sel"] = value; }
    }

    public class RadTreeNodeCollection : ControlItemCollection<RadTreeNode>
    {
        public RadTreeNodeCollection(Control owner) : base(owner) { }
    }

    public class RadTreeNodeEventArgs : EventArgs
    {
        public RadTreeNodeEventArgs(RadTreeNode node) { Node = node; }
        public RadTreeNode Node { get; }
    }
    public delegate void RadTreeViewEventHandler(object sender, RadTreeNodeEventArgs e);

    public class NavigationItemBinding { }
    public class RadTreeNodeBinding : NavigationItemBinding { }
    public class RadTreeNodeBindingCollection : StronglyTypedStateManagedCollection<NavigationItemBinding> { }

    [ParseChildren(true), PersistChildren(false)]
    public class RadTreeView : ControlItemContainer
    {
        public RadTreeView() { Nodes = new RadTreeNodeCollection(this); }
        [PersistenceMode(PersistenceMode.InnerProperty)]
        public RadTreeNodeCollection Nodes { get; }
        internal override IList ItemList => Nodes;
        internal override ControlItem NewItem() => new RadTreeNode();
        [PersistenceMode(PersistenceMode.InnerProperty)]
        public RadTreeNodeBindingCollection DataBindings { get; } = new RadTreeNodeBindingCollection();
        public AnimationSettings ExpandAnimation { get; } = new AnimationSettings();
        public AnimationSettings CollapseAnimation { get; } = new AnimationSettings();
        public bool MultipleSelect { get; set; }
        public bool EnableDragAndDrop { get; set; }
        public bool EnableDragAndDropBetweenNodes { get; set; }
        public string OnClientNodeClicking { get; set; }
        public RadTreeNode FindNodeByText(string text) => AllItems().OfType<RadTreeNode>().FirstOrDefault(n => n.Text == text);
        /// <summary>With a NodeClick handler, a node click posts back: the node becomes the selected one and NodeClick is raised.</summary>
        public event RadTreeViewEventHandler NodeClick;
        public RadTreeNode SelectedNode => AllItems().OfType<RadTreeNode>().FirstOrDefault(n => n.Selected);
        protected override void OnItemPostBack(ControlItem item)
        {
            foreach (var n in AllItems().OfType<RadTreeNode>()) n.Selected = n == item;
            NodeClick?.Invoke(this, new RadTreeNodeEventArgs((RadTreeNode)item));
        }

        protected override void RenderItems(HtmlTextWriter w) =>
            RenderList(w, Nodes, "rtUL", i => NodeClick != null && Enabled, i => ((RadTreeNode)i).Selected ? "rtIn rtSelected" : "rtIn", i => ((RadTreeNode)i).ImageUrl);
    }

    // ---------------- Tab strip and multi-page: a tab click posts back and shows the matching page view ----------------

    public enum TabStripOrientation { HorizontalTop }

    public class RadTab : ControlItem
    {
        public bool Selected
        {
            get => ItemOwner is RadTabStrip s && s.SelectedIndex == s.Tabs.IndexOf(this);
            set { if (value && ItemOwner is RadTabStrip s) s.SelectedIndex = s.Tabs.IndexOf(this); }
        }
    }

    public class RadTabCollection : ControlItemCollection<RadTab>
    {
        public RadTabCollection(Control owner) : base(owner) { }
    }

    [ParseChildren(true), PersistChildren(false)]
    public class RadTabStrip : ControlItemContainer
    {
        public RadTabStrip() { Tabs = new RadTabCollection(this); }
        [PersistenceMode(PersistenceMode.InnerProperty)]
        public RadTabCollection Tabs { get; }
        internal override IList ItemList => Tabs;
        internal override ControlItem NewItem() => new RadTab();
        public TabStripOrientation Orientation { get; set; }
        public string MultiPageID { get; set; }
        public int SelectedIndex { get => ViewState["SI"] is int i ? i : -1; set => ViewState["SI"] = value; }
        public RadTab FindTabByText(string text) => Tabs.FindItemByText(text);
        protected override void OnItemPostBack(ControlItem item)
        {
            SelectedIndex = Tabs.IndexOf((RadTab)item);
            if (!string.IsNullOrEmpty(MultiPageID) && NamingContainer.FindControl(MultiPageID) is RadMultiPage mp) mp.SelectedIndex = SelectedIndex;
        }
        protected override void RenderItems(HtmlTextWriter w) =>
            RenderList(w, Tabs, "rtsUL", i => true, i => ((RadTab)i).Selected ? "rtsLink rtsSelected" : "rtsLink", i => null);
    }

    [ParseChildren(false), PersistChildren(true)]
    public class RadMultiPage : RadWebControl
    {
        public int SelectedIndex { get => ViewState["SI"] is int i ? i : -1; set => ViewState["SI"] = value; }
        internal IList<RadPageView> PageViews => Controls.OfType<RadPageView>().ToList();
        public RadPageView FindPageViewByID(string id) => PageViews.FirstOrDefault(v => v.ID == id);
    }

    [ParseChildren(false), PersistChildren(true)]
    public class RadPageView : RadWebControl
    {
        RadMultiPage MultiPage => Parent as RadMultiPage;
        internal int Index => MultiPage?.PageViews.IndexOf(this) ?? -1;
        public bool Selected
        {
            get => MultiPage != null && MultiPage.SelectedIndex == Index;
            set { if (MultiPage != null && value) MultiPage.SelectedIndex = Index; }
        }
        protected override void AddAttributesToRender(HtmlTextWriter writer)
        {
            base.AddAttributesToRender(writer);
            if (!Selected) writer.AddStyleAttribute(HtmlTextWriterStyle.Display, "none");
        }
    }

    // ---------------- Splitter: panes laid out in a table; a pane with ContentUrl shows an iframe ----------------

    public enum SplitterResizeMode { AdjacentPane, Proportional, EndPane }
    public enum SplitterPaneScrolling { Both, X, Y, None }
    public enum SplitBarCollapseMode { None, Forward, Backward, Both }

    [ParseChildren(false), PersistChildren(true)]
    public class RadSplitter : RadWebControl
    {
        public Orientation Orientation { get; set; } = Orientation.Vertical;
        public SplitterResizeMode ResizeMode { get; set; }
        public int BorderSize { get; set; }
        public int PanesBorderSize { get; set; }
        public bool VisibleDuringInit { get; set; } = true;
        protected override void RenderContents(HtmlTextWriter w)
        {
            w.AddAttribute(HtmlTextWriterAttribute.Cellpadding, "0");
            w.AddAttribute(HtmlTextWriterAttribute.Cellspacing, "0");
            w.AddStyleAttribute(HtmlTextWriterStyle.Width, "100%");
            w.AddStyleAttribute(HtmlTextWriterStyle.Height, "100%");
            w.RenderBeginTag(HtmlTextWriterTag.Table);
            bool vertical = Orientation == Orientation.Vertical;
            if (vertical) w.RenderBeginTag(HtmlTextWriterTag.Tr);
            foreach (Control c in Controls)
            {
                if (!(c is RadPane) && !(c is RadSplitBar)) continue;
                if (!vertical) w.RenderBeginTag(HtmlTextWriterTag.Tr);
                c.RenderControl(w);
                if (!vertical) w.RenderEndTag();
            }
            if (vertical) w.RenderEndTag();
            w.RenderEndTag();
        }
    }

    /// <summary>Pane: its width goes to the client in the hidden field "&lt;ClientID&gt;_ClientState" and comes back with a postback (the width the user resized it to).</summary>
    [ParseChildren(false), PersistChildren(true)]
    public class RadPane : RadWebControl, IPostBackDataHandler
    {
        public RadPane() : base(HtmlTextWriterTag.Td) { }
        protected override void OnLoad(EventArgs e) { base.OnLoad(e); Page.RegisterRequiresPostBack(this); }
        protected override void OnPreRender(EventArgs e) { base.OnPreRender(e); Page.ClientScript.RegisterHiddenField(ClientID + "_ClientState", Width.ToString()); }
        public bool LoadPostData(string postDataKey, System.Collections.Specialized.NameValueCollection postCollection)
        {
            string width = postCollection[ClientID + "_ClientState"];
            if (!string.IsNullOrEmpty(width)) Width = Unit.Parse(width);
            return false;
        }
        public void RaisePostDataChangedEvent() { }
        public Unit MinWidth { get; set; }
        public string ContentUrl { get; set; }
        public SplitterPaneScrolling Scrolling { get; set; }
        public string OnClientResized { get; set; }
        public string OnClientCollapsed { get; set; }
        public string OnClientExpanded { get; set; }
        protected override void AddAttributesToRender(HtmlTextWriter writer)
        {
            base.AddAttributesToRender(writer);
            writer.AddStyleAttribute(HtmlTextWriterStyle.VerticalAlign, "top");
        }
        protected override void RenderContents(HtmlTextWriter w)
        {
            w.AddStyleAttribute(HtmlTextWriterStyle.Height, "100%");
            w.AddStyleAttribute(HtmlTextWriterStyle.Overflow, Scrolling == SplitterPaneScrolling.None ? "hidden" : "auto");
            w.RenderBeginTag(HtmlTextWriterTag.Div);
            if (!string.IsNullOrEmpty(ContentUrl))
            {
                w.AddAttribute(HtmlTextWriterAttribute.Src, ResolveClientUrl(ContentUrl));
                w.AddAttribute(HtmlTextWriterAttribute.Name, ClientID);
                w.AddAttribute("frameborder", "0");
                w.AddStyleAttribute(HtmlTextWriterStyle.Width, "100%");
                w.AddStyleAttribute(HtmlTextWriterStyle.Height, "100%");
                w.RenderBeginTag(HtmlTextWriterTag.Iframe);
                w.RenderEndTag();
            }
            else base.RenderContents(w);
            w.RenderEndTag();
        }
    }

    public class RadSplitBar : RadWebControl
    {
        public RadSplitBar() : base(HtmlTextWriterTag.Td) { }
        public SplitBarCollapseMode CollapseMode { get; set; }
        protected override void AddAttributesToRender(HtmlTextWriter writer)
        {
            base.AddAttributesToRender(writer);
            writer.AddStyleAttribute(HtmlTextWriterStyle.Width, "4px");
        }
    }

    // ---------------- Dock: zones and docks render as divs; a dock shows its title and content ----------------

    public enum DockMode { Docked }
    public enum DockHandle { None }

    [ParseChildren(false), PersistChildren(true)]
    public class RadDockLayout : RadWebControl
    {
        public RenderMode RenderingMode { get; set; }
    }

    [ParseChildren(false), PersistChildren(true)]
    public class RadDockZone : RadWebControl
    {
        public Orientation Orientation { get; set; }
    }

    [ParseChildren(true), PersistChildren(false)]
    public class RadDock : RadWebControl
    {
        public string Title { get; set; }
        public DockMode DockMode { get; set; }
        public DockHandle DockHandle { get; set; }
        public Dock.DefaultCommands DefaultCommands { get; set; }
        public string[] AllowedZones { get; set; }
        ITemplate contentTemplate;
        /// <summary>The template is instantiated into the dock at once, so the page's fields for its controls are set while the tree is built.</summary>
        [PersistenceMode(PersistenceMode.InnerProperty), TemplateInstance(TemplateInstance.Single)]
        public ITemplate ContentTemplate { get => contentTemplate; set { contentTemplate = value; value?.InstantiateIn(this); } }
        protected override void RenderContents(HtmlTextWriter w)
        {
            if (!string.IsNullOrEmpty(Title))
            {
                w.AddAttribute(HtmlTextWriterAttribute.Class, "rdTitleBar");
                w.RenderBeginTag(HtmlTextWriterTag.Div);
                w.WriteEncodedText(Title);
                w.RenderEndTag();
            }
            base.RenderContents(w);
        }
    }
}
