// Plain stand-in for the commercial Telerik ASP.NET control suite (Telerik.Web.UI), which no registry serves.
// Common base classes, item collections, the Ajax family and small page-level controls.
using System;
using System.Collections;
using System.Collections.Generic;
using System.Collections.ObjectModel;
using System.ComponentModel;
using System.Data;
using System.Linq;
using System.Web;
using System.Web.UI;
using System.Web.UI.WebControls;

namespace Telerik.Web
{
    public static class SkinRegistrar
    {
        public static string GetWebResourceUrl(Page page, Type type, string name) => page.ClientScript.GetWebResourceUrl(type, name);
    }

    public class StronglyTypedStateManagedCollection<T> : Collection<T> { }
}

// Namespaces the pages import; nothing in them is called.
namespace Telerik.Web.DataExtensions { internal class NamespaceMarker { } }
namespace Telerik.Web.UI.Calendar { internal class NamespaceMarker { } }
namespace Telerik.Web.UI.Grid { internal class NamespaceMarker { } }
namespace Telerik.Web.UI.GridExcelBuilder { internal class NamespaceMarker { } }
namespace Telerik.Web.UI.HtmlChart { internal class NamespaceMarker { } }
namespace Telerik.Web.UI.PropertyGridInternal { internal class NamespaceMarker { } }
namespace Telerik.Web.UI.Rating { internal class NamespaceMarker { } }
namespace Telerik.Web.UI.Upload { internal class NamespaceMarker { } }
namespace Telerik.Web.UI.PersistenceFramework { internal class NamespaceMarker { } }

namespace Telerik.Web.UI
{
    public enum RenderMode { Lightweight }
    public enum AnimationType { None, OutQuint, InOutQuart, InOutQuint, OutExpo }

    public class AnimationSettings
    {
        public AnimationType Type { get; set; }
        public int Duration { get; set; }
    }

    internal static class Util
    {
        public static IEnumerable Resolve(object ds)
        {
            if (ds is DataSet set) ds = set.Tables.Count > 0 ? set.Tables[0] : null;
            if (ds is IListSource ls) ds = ls.GetList();
            return ds as IEnumerable ?? new object[0];
        }
        public static string Eval(object item, string field) =>
            string.IsNullOrEmpty(field) ? Convert.ToString(item) : Convert.ToString(DataBinder.Eval(item, field));
        public static bool Get(StateBag vs, string key, bool dflt) => vs[key] is bool b ? b : dflt;
        public static string Str(StateBag vs, string key) => (string)vs[key] ?? "";
        public static string Js(string s) => HttpUtility.JavaScriptStringEncode(s, true);
        public static void Option(HtmlTextWriter w, string value, string text, bool selected, bool disabled = false, string title = "", string css = "", string style = null)
        {
            w.WriteBeginTag("option");
            w.WriteAttribute("value", value, true);
            if (selected) w.WriteAttribute("selected", "selected");
            if (disabled) w.WriteAttribute("disabled", "disabled");
            if (title != "") w.WriteAttribute("title", title, true);
            if (css != "") w.WriteAttribute("class", css, true);
            if (style != null) w.WriteAttribute("style", style, true);
            w.Write(HtmlTextWriter.TagRightChar);
            w.WriteEncodedText(text);
            w.WriteEndTag("option");
        }
    }

    /// <summary>Skinned web control: the common base of the suite's controls.</summary>
    public class RadWebControl : WebControl
    {
        public RadWebControl() : base(HtmlTextWriterTag.Div) { }
        protected RadWebControl(HtmlTextWriterTag tag) : base(tag) { }
        public string Skin { get => Util.Str(ViewState, "Skin"); set => ViewState["Skin"] = value; }
        public bool EnableEmbeddedSkins { get; set; } = true;
        protected virtual string BaseCss => GetType().Name;
        protected override void AddAttributesToRender(HtmlTextWriter writer)
        {
            string css = BaseCss + (Skin != "" ? " " + BaseCss + "_" + Skin : "");
            if (CssClass != "") css += " " + CssClass;
            writer.AddAttribute(HtmlTextWriterAttribute.Class, css);
            string cls = CssClass;
            CssClass = "";
            base.AddAttributesToRender(writer);
            CssClass = cls;
        }
    }

    /// <summary>Web control bound to a DataSource (DataTable, DataView, DataSet or any IEnumerable).</summary>
    public class RadDataBoundControl : RadWebControl
    {
        public RadDataBoundControl() { }
        protected RadDataBoundControl(HtmlTextWriterTag tag) : base(tag) { }
        public virtual object DataSource { get; set; }
        public string DataTextField { get; set; }
        public string DataValueField { get; set; }
        public override void DataBind()
        {
            OnDataBinding(EventArgs.Empty);
            if (DataSource != null) PerformDataBinding(Util.Resolve(DataSource));
            DataBindChildren();
        }
        protected virtual void PerformDataBinding(IEnumerable data) { }
    }

    /// <summary>Item of a list control (combo box item, menu item, tab, tree node, list box item).
    /// Items live in their container's Controls, so their view state and template controls go with the page.</summary>
    public class ControlItem : WebControl
    {
        public ControlItem() : base(HtmlTextWriterTag.Li) { }
        public string Text { get => Util.Str(ViewState, "Text"); set => ViewState["Text"] = value; }
        public string Value { get => Util.Str(ViewState, "Value"); set => ViewState["Value"] = value; }
        internal virtual IList ChildList => null;
        internal virtual ControlItem NewChild() => null;
        public override bool Enabled { get => Util.Get(ViewState, "Enabled", true); set => ViewState["Enabled"] = value; }
        // An item added after the tracking began keeps what was set on it before (its view state and attributes), and so do its children.
        internal void Added()
        {
            if (!IsTrackingViewState) return;
            ViewState.SetDirty(true);
            foreach (var key in Attributes.Keys.Cast<string>().ToArray()) Attributes[key] = Attributes[key];
            if (ChildList != null) foreach (ControlItem c in ChildList) c.Added();
        }
        internal string Key => Value != "" ? Value : Text;
        internal Control ItemOwner;
        internal IEnumerable<ControlItem> Descendants()
        {
            if (ChildList == null) yield break;
            foreach (ControlItem c in ChildList) { yield return c; foreach (var d in c.Descendants()) yield return d; }
        }
    }

    /// <summary>Ordered item collection that keeps its items in the owner's Controls.</summary>
    public class ControlItemCollection<T> : Collection<T> where T : ControlItem
    {
        readonly Control owner;
        public ControlItemCollection(Control owner) { this.owner = owner; }
        protected override void InsertItem(int index, T item)
        {
            base.InsertItem(index, item);
            item.ItemOwner = owner;
            int at = index + 1 < Count ? owner.Controls.IndexOf(this[index + 1]) : -1;
            if (at < 0) owner.Controls.Add(item); else owner.Controls.AddAt(at, item);
            item.Added();
        }
        protected override void RemoveItem(int index) { owner.Controls.Remove(this[index]); base.RemoveItem(index); }
        protected override void ClearItems() { foreach (var i in this) owner.Controls.Remove(i); base.ClearItems(); }
        protected override void SetItem(int index, T item) { RemoveItem(index); InsertItem(index, item); }
        public T FindItemByText(string text) => this.FirstOrDefault(i => i.Text == text);
        public T FindItemByValue(string value) => this.FirstOrDefault(i => i.Value == value);
    }

    /// <summary>Data-bound control holding items; it keeps the item tree's shape in view state and posts back item clicks.</summary>
    public abstract class ControlItemContainer : RadDataBoundControl, IPostBackEventHandler
    {
        protected ControlItemContainer() { }
        protected ControlItemContainer(HtmlTextWriterTag tag) : base(tag) { }
        public bool CausesValidation { get => Util.Get(ViewState, "CV", true); set => ViewState["CV"] = value; }
        internal abstract IList ItemList { get; }
        internal abstract ControlItem NewItem();
        internal IEnumerable<ControlItem> AllItems() => ItemList.Cast<ControlItem>().SelectMany(i => new[] { i }.Concat(i.Descendants()));

        protected override object SaveViewState() => new Pair(base.SaveViewState(), Shape(ItemList));
        protected override void LoadViewState(object state)
        {
            var p = state as Pair;
            base.LoadViewState(p?.First);
            if (p != null) Restore(ItemList, p.Second as object[], NewItem);
        }
        static object[] Shape(IList items) => items?.Cast<ControlItem>().Select(i => (object)Shape(i.ChildList)).ToArray();
        static void Restore(IList items, object[] shape, Func<ControlItem> make)
        {
            if (items == null || shape == null) return;
            while (items.Count > shape.Length) items.RemoveAt(items.Count - 1);
            while (items.Count < shape.Length) items.Add(make());
            for (int i = 0; i < shape.Length; i++) { var it = (ControlItem)items[i]; Restore(it.ChildList, shape[i] as object[], it.NewChild); }
        }

        internal static string PathOf(ControlItem item)
        {
            var parts = new List<int>();
            for (Control c = item; c is ControlItem ci && ci.ItemOwner != null; c = ci.ItemOwner)
            {
                var list = ci.ItemOwner is ControlItem p ? p.ChildList : ((ControlItemContainer)ci.ItemOwner).ItemList;
                parts.Insert(0, list.IndexOf(ci));
            }
            return string.Join(":", parts);
        }
        internal ControlItem ItemAt(string path)
        {
            IList list = ItemList; ControlItem item = null;
            foreach (var s in path.Split(':'))
            {
                if (list == null || !int.TryParse(s, out int i) || i < 0 || i >= list.Count) return null;
                item = (ControlItem)list[i]; list = item.ChildList;
            }
            return item;
        }
        protected string PostBackHref(ControlItem item) => Page.ClientScript.GetPostBackClientHyperlink(this, PathOf(item));
        public void RaisePostBackEvent(string eventArgument)
        {
            if (CausesValidation) Page.Validate();
            var item = ItemAt(eventArgument);
            if (item != null) OnItemPostBack(item);
        }
        protected virtual void OnItemPostBack(ControlItem item) { }
        protected override void Render(HtmlTextWriter writer)
        {
            RenderBeginTag(writer);
            RenderItems(writer);
            RenderEndTag(writer);
        }
        protected virtual void RenderItems(HtmlTextWriter writer) { }

        // Renders nested items as <ul><li><a>: the link posts back when 'postBack' says so.
        internal void RenderList(HtmlTextWriter w, IList items, string ulCss, Func<ControlItem, bool> postBack, Func<ControlItem, string> linkCss, Func<ControlItem, string> image)
        {
            w.AddAttribute(HtmlTextWriterAttribute.Class, ulCss);
            w.RenderBeginTag(HtmlTextWriterTag.Ul);
            foreach (ControlItem item in items)
            {
                if (!item.Visible) continue;
                item.RenderBeginTag(w);
                bool hasTemplate = item.Controls.Cast<Control>().Any(c => !(c is ControlItem));
                if (hasTemplate)
                    foreach (Control c in item.Controls) { if (!(c is ControlItem)) c.RenderControl(w); }
                else
                {
                    if (item.Enabled && postBack(item)) w.AddAttribute(HtmlTextWriterAttribute.Href, PostBackHref(item));
                    else w.AddAttribute(HtmlTextWriterAttribute.Href, "#");
                    w.AddAttribute(HtmlTextWriterAttribute.Class, linkCss(item) + (item.Enabled ? "" : " rDisabled"));
                    if (item.ToolTip != "") w.AddAttribute(HtmlTextWriterAttribute.Title, item.ToolTip);
                    w.RenderBeginTag(HtmlTextWriterTag.A);
                    string img = image(item);
                    if (!string.IsNullOrEmpty(img)) { w.AddAttribute(HtmlTextWriterAttribute.Src, ResolveClientUrl(img)); w.AddAttribute(HtmlTextWriterAttribute.Alt, ""); w.RenderBeginTag(HtmlTextWriterTag.Img); w.RenderEndTag(); }
                    w.RenderBeginTag(HtmlTextWriterTag.Span);
                    w.WriteEncodedText(item.Text);
                    w.RenderEndTag();
                    w.RenderEndTag();
                }
                if (item.ChildList != null && item.ChildList.Cast<ControlItem>().Any(c => c.Visible))
                    RenderList(w, item.ChildList, "rGroup", postBack, linkCss, image);
                item.RenderEndTag(w);
            }
            w.RenderEndTag();
        }
    }

    // ---------------- Ajax family: plain containers, requests are full postbacks ----------------

    public class AjaxUpdatedControl
    {
        public string ControlID { get; set; }
        public UpdatePanelRenderMode UpdatePanelRenderMode { get; set; }
        public Unit UpdatePanelHeight { get; set; }
    }

    public class AjaxUpdatedControlsCollection : Collection<AjaxUpdatedControl> { }

    [ParseChildren(true)]
    public class AjaxSetting
    {
        public string AjaxControlID { get; set; }
        [PersistenceMode(PersistenceMode.InnerProperty)]
        public AjaxUpdatedControlsCollection UpdatedControls { get; } = new AjaxUpdatedControlsCollection();
    }

    public class AjaxSettingsCollection : Collection<AjaxSetting>
    {
        public void AddAjaxSetting(Control ajaxifiedControl, Control updatedControl)
        {
            var s = new AjaxSetting { AjaxControlID = ajaxifiedControl.ID };
            s.UpdatedControls.Add(new AjaxUpdatedControl { ControlID = updatedControl.ID });
            Add(s);
        }
    }

    public class AjaxClientEvents
    {
        public string OnRequestStart { get; set; }
    }

    public class AjaxRequestEventArgs : EventArgs
    {
        public AjaxRequestEventArgs(string argument) { Argument = argument; }
        public string Argument { get; }
    }
    public delegate void RadAjaxControl_AjaxRequest(object sender, AjaxRequestEventArgs e);

    /// <summary>Ajax manager: holds the settings; an "ajax request" is a postback to it (__EVENTTARGET = its UniqueID).</summary>
    [ParseChildren(true), PersistChildren(false)]
    public class RadAjaxManager : RadWebControl, IPostBackEventHandler
    {
        [PersistenceMode(PersistenceMode.InnerProperty)]
        public AjaxSettingsCollection AjaxSettings { get; } = new AjaxSettingsCollection();
        [PersistenceMode(PersistenceMode.InnerProperty)]
        public AjaxClientEvents ClientEvents { get; } = new AjaxClientEvents();
        public event RadAjaxControl_AjaxRequest AjaxRequest;
        public void RaisePostBackEvent(string eventArgument) => AjaxRequest?.Invoke(this, new AjaxRequestEventArgs(eventArgument));
        public void Alert(string message) =>
            Page.ClientScript.RegisterStartupScript(typeof(RadAjaxManager), "alert" + message.GetHashCode(), "alert(" + Util.Js(message) + ");", true);
        protected override void Render(HtmlTextWriter writer) { }
    }

    /// <summary>Ajax panel: a plain div around its content.</summary>
    [ParseChildren(false), PersistChildren(true)]
    public class RadAjaxPanel : RadWebControl
    {
        public UpdatePanelRenderMode RenderMode { get; set; }
        protected override HtmlTextWriterTag TagKey => RenderMode == UpdatePanelRenderMode.Inline ? HtmlTextWriterTag.Span : HtmlTextWriterTag.Div;
        protected override string BaseCss => "RadAjaxPanel";
    }

    /// <summary>Loading panel: shown by client script during ajax requests, so it renders hidden.</summary>
    [ParseChildren(false), PersistChildren(true)]
    public class RadAjaxLoadingPanel : RadWebControl
    {
        public bool EnableSkinTransparency { get; set; } = true;
        public int BackgroundTransparency { get; set; }
        protected override void AddAttributesToRender(HtmlTextWriter writer)
        {
            base.AddAttributesToRender(writer);
            writer.AddStyleAttribute(HtmlTextWriterStyle.Display, "none");
        }
    }

    /// <summary>Code block: renders its content (the page may also render it through SetRenderMethodDelegate).</summary>
    public class RadCodeBlock : Control { }

    public class RadScriptManager : ScriptManager { }

    public class RadStyleSheetManager : Control { }

    [Flags] public enum WindowBehaviors { Resize = 1, Move = 2, Default = 3 }
    [Flags] public enum WindowAutoSizeBehaviors { WidthProportional = 1, HeightProportional = 2 }

    /// <summary>Popup windows are opened by client script; on the server they only hold settings.</summary>
    public class RadWindow : RadWebControl
    {
        public bool VisibleStatusbar { get; set; } = true;
        public bool VisibleTitlebar { get; set; } = true;
        public bool Modal { get; set; }
        public WindowBehaviors Behaviors { get; set; } = WindowBehaviors.Default;
        public WindowAutoSizeBehaviors AutoSizeBehaviors { get; set; }
        public bool ShowContentDuringLoad { get; set; } = true;
        public bool ReloadOnShow { get; set; }
        public bool VisibleOnPageLoad { get; set; }
        public bool DestroyOnClose { get; set; }
        public bool KeepInScreenBounds { get; set; }
        public string OnClientClose { get; set; }
        public string OnClientDragStart { get; set; }
        protected override void Render(HtmlTextWriter writer) { }
    }
    public class RadWindowManager : RadWindow { }

    public enum ToolTipRelativeDisplay { Element }
    public enum ToolTipPosition { BottomCenter }

    /// <summary>Tooltip: its text and content render hidden beside the target; showing it is client-side.</summary>
    [ParseChildren(false), PersistChildren(true)]
    public class RadToolTipBase : RadWebControl
    {
        public string Text { get => Util.Str(ViewState, "Text"); set => ViewState["Text"] = value; }
        public ToolTipRelativeDisplay RelativeTo { get; set; }
        public ToolTipPosition Position { get; set; }
        public bool Sticky { get; set; }
        protected override void AddAttributesToRender(HtmlTextWriter writer)
        {
            base.AddAttributesToRender(writer);
            writer.AddStyleAttribute(HtmlTextWriterStyle.Display, "none");
        }
        protected override void RenderContents(HtmlTextWriter writer)
        {
            writer.Write(Text);
            base.RenderContents(writer);
        }
    }
    public class RadToolTip : RadToolTipBase
    {
        public string TargetControlID { get; set; }
    }

    /// <summary>Filter expression builder for a grid; the grids here filter through their own filter row.</summary>
    public class RadFilter : RadWebControl
    {
        public string FilterContainerID { get; set; }
        protected override void Render(HtmlTextWriter writer) { }
    }
}
