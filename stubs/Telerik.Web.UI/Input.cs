// Plain stand-in for the commercial Telerik ASP.NET control suite (Telerik.Web.UI), which no registry serves.
// Input controls: text boxes, buttons, combo box, list box, search box, editor, upload, colour picker, barcode.
using System;
using System.Collections;
using System.Collections.Generic;
using System.Collections.Specialized;
using System.Drawing;
using System.Linq;
using System.Web;
using System.Web.UI;
using System.Web.UI.WebControls;

namespace Telerik.Web.UI
{
    public class InputClientEvents
    {
        public string OnValueChanged { get; set; }
    }

    /// <summary>Text input: a TextBox with a skin and an empty message (placeholder).</summary>
    public class RadInputControl : TextBox
    {
        public string Skin { get; set; }
        public string EmptyMessage { get; set; }
        [PersistenceMode(PersistenceMode.InnerProperty)]
        public InputClientEvents ClientEvents { get; } = new InputClientEvents();
        protected override void AddAttributesToRender(HtmlTextWriter writer)
        {
            if (!string.IsNullOrEmpty(EmptyMessage)) writer.AddAttribute("placeholder", EmptyMessage);
            base.AddAttributesToRender(writer);
        }
    }

    public class RadTextBox : RadInputControl { }

    /// <summary>Date picker: a text box whose posted text is parsed into SelectedDate.</summary>
    public class RadDatePicker : RadInputControl
    {
        public DateTime? SelectedDate
        {
            get => DateTime.TryParse(Text, out DateTime d) ? d : (DateTime?)null;
            set => Text = value?.ToShortDateString() ?? "";
        }
    }

    /// <summary>Button: a submit button with a skin.</summary>
    public class RadButton : Button
    {
        public string Skin { get; set; }
    }

    // ---------------- Combo box: renders and posts back like a DropDownList ----------------

    public enum RadComboBoxFilter { None, Contains }
    public enum RadComboBoxSort { None, Ascending }
    public enum RadComboBoxExpandDirection { Down }

    public class RadComboBoxItem : ControlItem
    {
        public RadComboBoxItem() { }
        public RadComboBoxItem(string text, string value) { Text = text; Value = value; }
        public bool Selected { get => Util.Get(ViewState, "Sel", false); set => ViewState["Sel"] = value; }
        public bool IsSeparator { get; set; }
        public string ImageUrl { get => Util.Str(ViewState, "Img"); set => ViewState["Img"] = value; }
        public void SetAttribute(string name, string value) => Attributes[name] = value;
    }

    public class RadComboBoxItemCollection : ControlItemCollection<RadComboBoxItem>
    {
        public RadComboBoxItemCollection(Control owner) : base(owner) { }
        public void Sort()
        {
            var sorted = this.OrderBy(i => i.Text, StringComparer.CurrentCulture).ToList();
            Clear();
            foreach (var i in sorted) Add(i);
        }
    }

    public class RadComboBoxSelectedIndexChangedEventArgs : EventArgs
    {
        public RadComboBoxSelectedIndexChangedEventArgs(string text, string value) { Text = text; Value = value; }
        public string Text { get; }
        public string Value { get; }
    }
    public delegate void RadComboBoxSelectedIndexChangedEventHandler(object sender, RadComboBoxSelectedIndexChangedEventArgs e);

    [ParseChildren(true, "Items"), PersistChildren(false)]
    public class RadComboBox : ControlItemContainer, IPostBackDataHandler
    {
        public RadComboBox() : base(HtmlTextWriterTag.Select) { Items = new RadComboBoxItemCollection(this); }
        [PersistenceMode(PersistenceMode.InnerDefaultProperty)]
        public RadComboBoxItemCollection Items { get; }
        internal override IList ItemList => Items;
        internal override ControlItem NewItem() => new RadComboBoxItem();

        public bool AutoPostBack { get; set; }
        public string EmptyMessage { get; set; }
        public bool AllowCustomText { get; set; }
        public bool MarkFirstMatch { get; set; }
        public bool NoWrap { get; set; }
        public bool CheckBoxes { get; set; }
        public bool EnableScreenBoundaryDetection { get; set; }
        public RadComboBoxFilter Filter { get; set; }
        public RadComboBoxSort Sort { get; set; }
        public RadComboBoxExpandDirection ExpandDirection { get; set; }
        public Unit MaxHeight { get; set; }
        public Unit DropDownWidth { get; set; }
        public string DropDownCssClass { get; set; }
        public string OnClientSelectedIndexChanged { get; set; }
        public string OnClientSelectedIndexChanging { get; set; }
        public event RadComboBoxSelectedIndexChangedEventHandler SelectedIndexChanged;
        public void SetAttribute(string name, string value) => Attributes[name] = value;

        public int SelectedIndex
        {
            get
            {
                for (int i = 0; i < Items.Count; i++) if (Items[i].Selected) return i;
                return EmptyMessage == null && !AllowCustomText && Items.Count > 0 ? 0 : -1;
            }
            set { for (int i = 0; i < Items.Count; i++) Items[i].Selected = i == value; }
        }
        public RadComboBoxItem SelectedItem => SelectedIndex >= 0 ? Items[SelectedIndex] : null;
        public string SelectedValue
        {
            get => SelectedItem?.Value ?? "";
            set
            {
                var item = Items.FindItemByValue(value);
                if (item != null) SelectedIndex = Items.IndexOf(item);
            }
        }
        public string Text
        {
            get => SelectedItem?.Text ?? Util.Str(ViewState, "Text");
            set { ViewState["Text"] = value; var item = Items.FindItemByText(value); if (item != null) SelectedIndex = Items.IndexOf(item); }
        }
        public RadComboBoxItem FindItemByText(string text) => Items.FindItemByText(text);
        public RadComboBoxItem FindItemByValue(string value) => Items.FindItemByValue(value);

        protected override void PerformDataBinding(IEnumerable data)
        {
            Items.Clear();
            foreach (var row in data)
                Items.Add(new RadComboBoxItem(Util.Eval(row, DataTextField), Util.Eval(row, DataValueField ?? DataTextField)));
            if (Sort == RadComboBoxSort.Ascending) Items.Sort();
        }

        protected override void OnPreRender(EventArgs e)
        {
            base.OnPreRender(e);
            Page.RegisterRequiresPostBack(this);
            if (AutoPostBack) Page.ClientScript.GetPostBackEventReference(this, "");
        }

        public bool LoadPostData(string postDataKey, NameValueCollection postCollection)
        {
            string posted = postCollection[postDataKey];
            if (posted == null || !Enabled) return false;
            var old = SelectedItem;
            var item = Items.FirstOrDefault(i => i.Key == posted);
            if (item == null) { ViewState["Text"] = posted; SelectedIndex = -1; }
            else SelectedIndex = Items.IndexOf(item);
            return SelectedItem != old;
        }
        public void RaisePostDataChangedEvent()
        {
            if (CausesValidation && AutoPostBack) Page.Validate();
            SelectedIndexChanged?.Invoke(this, new RadComboBoxSelectedIndexChangedEventArgs(Text, SelectedValue));
        }

        protected override void AddAttributesToRender(HtmlTextWriter writer)
        {
            writer.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID);
            if (AutoPostBack) writer.AddAttribute(HtmlTextWriterAttribute.Onchange, Page.ClientScript.GetPostBackEventReference(this, ""));
            base.AddAttributesToRender(writer);
        }
        protected override void RenderItems(HtmlTextWriter w)
        {
            int sel = SelectedIndex;
            if (sel < 0) Util.Option(w, "", EmptyMessage ?? Util.Str(ViewState, "Text"), true);
            for (int i = 0; i < Items.Count; i++)
            {
                var item = Items[i];
                if (item.Visible) Util.Option(w, item.Key, item.Text, i == sel, !item.Enabled || item.IsSeparator, item.ToolTip, item.CssClass, item.Attributes["style"]);
            }
        }
    }

    // ---------------- List box: a <select> (multiple when asked), or a list of check boxes ----------------

    public enum ListBoxSelectionMode { Single, Multiple }
    public enum RadListBoxSort { None, Ascending }

    public class RadListBoxItem : ControlItem
    {
        public bool Selected { get => Util.Get(ViewState, "Sel", false); set => ViewState["Sel"] = value; }
        public bool Checked { get => Util.Get(ViewState, "Chk", false); set => ViewState["Chk"] = value; }
        public string ImageUrl { get => Util.Str(ViewState, "Img"); set => ViewState["Img"] = value; }
    }

    public class RadListBoxItemCollection : ControlItemCollection<RadListBoxItem>
    {
        public RadListBoxItemCollection(Control owner) : base(owner) { }
    }

    [ParseChildren(true, "Items"), PersistChildren(false)]
    public class RadListBox : ControlItemContainer, IPostBackDataHandler
    {
        public RadListBox() { Items = new RadListBoxItemCollection(this); }
        [PersistenceMode(PersistenceMode.InnerDefaultProperty)]
        public RadListBoxItemCollection Items { get; }
        internal override IList ItemList => Items;
        internal override ControlItem NewItem() => new RadListBoxItem();
        public ListBoxSelectionMode SelectionMode { get; set; }
        public RadListBoxSort Sort { get; set; }
        public bool AutoPostBack { get; set; }
        public bool CheckBoxes { get; set; }
        public string OnClientMouseOver { get; set; }
        public string OnClientMouseOut { get; set; }
        public event EventHandler SelectedIndexChanged;

        protected override void OnPreRender(EventArgs e)
        {
            base.OnPreRender(e);
            Page.RegisterRequiresPostBack(this);
        }
        public bool LoadPostData(string postDataKey, NameValueCollection post)
        {
            if (!Enabled || post[UniqueID + "$present"] == null) return false;
            var sel = new HashSet<string>(post.GetValues(UniqueID) ?? new string[0]);
            var chk = new HashSet<string>(post.GetValues(UniqueID + "$checked") ?? new string[0]);
            bool changed = false;
            for (int i = 0; i < Items.Count; i++)
            {
                bool s = sel.Contains(i.ToString());
                changed |= s != Items[i].Selected;
                Items[i].Selected = s;
                if (CheckBoxes) Items[i].Checked = chk.Contains(i.ToString());
            }
            return changed;
        }
        public void RaisePostDataChangedEvent()
        {
            if (CausesValidation && AutoPostBack) Page.Validate();
            SelectedIndexChanged?.Invoke(this, EventArgs.Empty);
        }
        protected override void RenderItems(HtmlTextWriter w)
        {
            var items = Items.Select((it, i) => new { it, i }).Where(x => x.it.Visible);
            if (Sort == RadListBoxSort.Ascending) items = items.OrderBy(x => x.it.Text, StringComparer.CurrentCulture);
            string post = AutoPostBack ? Page.ClientScript.GetPostBackEventReference(this, "") : null;
            w.AddAttribute(HtmlTextWriterAttribute.Type, "hidden");
            w.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID + "$present");
            w.AddAttribute(HtmlTextWriterAttribute.Value, "1");
            w.RenderBeginTag(HtmlTextWriterTag.Input); w.RenderEndTag();
            if (CheckBoxes)
            {
                w.RenderBeginTag(HtmlTextWriterTag.Ul);
                foreach (var x in items)
                {
                    x.it.RenderBeginTag(w);
                    w.AddAttribute(HtmlTextWriterAttribute.Type, "checkbox");
                    w.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID + "$checked");
                    w.AddAttribute(HtmlTextWriterAttribute.Value, x.i.ToString());
                    if (x.it.Checked) w.AddAttribute(HtmlTextWriterAttribute.Checked, "checked");
                    if (!Enabled || !x.it.Enabled) w.AddAttribute(HtmlTextWriterAttribute.Disabled, "disabled");
                    if (post != null) w.AddAttribute(HtmlTextWriterAttribute.Onclick, post);
                    w.RenderBeginTag(HtmlTextWriterTag.Input); w.RenderEndTag();
                    if (x.it.ImageUrl != "") { w.AddAttribute(HtmlTextWriterAttribute.Src, ResolveClientUrl(x.it.ImageUrl)); w.RenderBeginTag(HtmlTextWriterTag.Img); w.RenderEndTag(); }
                    w.WriteEncodedText(x.it.Text);
                    x.it.RenderEndTag(w);
                }
                w.RenderEndTag();
                return;
            }
            w.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID);
            w.AddAttribute(HtmlTextWriterAttribute.Size, "10");
            w.AddStyleAttribute(HtmlTextWriterStyle.Width, "100%");
            w.AddStyleAttribute(HtmlTextWriterStyle.Height, "100%");
            if (SelectionMode == ListBoxSelectionMode.Multiple) w.AddAttribute(HtmlTextWriterAttribute.Multiple, "multiple");
            if (!Enabled) w.AddAttribute(HtmlTextWriterAttribute.Disabled, "disabled");
            if (post != null) w.AddAttribute(HtmlTextWriterAttribute.Onchange, post);
            w.RenderBeginTag(HtmlTextWriterTag.Select);
            foreach (var x in items)
                Util.Option(w, x.i.ToString(), x.it.Text, x.it.Selected, !x.it.Enabled, x.it.ToolTip);
            w.RenderEndTag();
        }
    }

    // ---------------- Search box: text input with suggestions (a datalist) and an optional context list ----------------

    public enum SearchBoxFilter { Contains }

    public class SearchContextItem
    {
        public SearchContextItem(string text, string key) { Text = text; Key = key; }
        public string Text { get; set; }
        public string Key { get; set; }
        public bool Selected { get; set; }
    }

    public class SearchContext
    {
        public List<SearchContextItem> Items { get; } = new List<SearchContextItem>();
        public SearchContextItem SelectedItem => Items.FirstOrDefault(i => i.Selected) ?? Items.FirstOrDefault();
    }

    public class RadSearchBox : RadDataBoundControl, IPostBackDataHandler
    {
        public SearchContext SearchContext { get; } = new SearchContext();
        public SearchBoxFilter Filter { get; set; }
        public string Text { get => Util.Str(ViewState, "Text"); set => ViewState["Text"] = value; }

        protected override object SaveViewState() =>
            new Pair(base.SaveViewState(), SearchContext.Items.Select(i => new[] { i.Text, i.Key, i.Selected ? "1" : "" }).ToArray());
        protected override void LoadViewState(object state)
        {
            var p = (Pair)state;
            base.LoadViewState(p.First);
            SearchContext.Items.Clear();
            foreach (var a in (string[][])p.Second) SearchContext.Items.Add(new SearchContextItem(a[0], a[1]) { Selected = a[2] == "1" });
        }
        protected override void OnPreRender(EventArgs e)
        {
            base.OnPreRender(e);
            Page.RegisterRequiresPostBack(this);
        }
        public bool LoadPostData(string postDataKey, NameValueCollection post)
        {
            string text = post[UniqueID];
            if (text == null || !Enabled) return false;
            Text = text;
            if (int.TryParse(post[UniqueID + "$context"], out int ctx) && ctx < SearchContext.Items.Count)
                for (int i = 0; i < SearchContext.Items.Count; i++) SearchContext.Items[i].Selected = i == ctx;
            return false;
        }
        public void RaisePostDataChangedEvent() { }

        protected override void RenderContents(HtmlTextWriter w)
        {
            if (SearchContext.Items.Count > 0)
            {
                w.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID + "$context");
                if (!Enabled) w.AddAttribute(HtmlTextWriterAttribute.Disabled, "disabled");
                w.RenderBeginTag(HtmlTextWriterTag.Select);
                var selected = SearchContext.SelectedItem;
                for (int i = 0; i < SearchContext.Items.Count; i++)
                    Util.Option(w, i.ToString(), SearchContext.Items[i].Text, SearchContext.Items[i] == selected);
                w.RenderEndTag();
            }
            w.AddAttribute(HtmlTextWriterAttribute.Type, "text");
            w.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID);
            w.AddAttribute(HtmlTextWriterAttribute.Id, ClientID + "_Input");
            w.AddAttribute(HtmlTextWriterAttribute.Value, Text);
            if (!Enabled) w.AddAttribute(HtmlTextWriterAttribute.Disabled, "disabled");
            var data = DataSource == null ? null : Util.Resolve(DataSource).Cast<object>().Select(r => Util.Eval(r, DataTextField)).ToList();
            if (data != null) w.AddAttribute("list", ClientID + "_List");
            w.RenderBeginTag(HtmlTextWriterTag.Input); w.RenderEndTag();
            if (data == null) return;
            w.AddAttribute(HtmlTextWriterAttribute.Id, ClientID + "_List");
            w.RenderBeginTag("datalist");
            foreach (var t in data) Util.Option(w, t, "", false);
            w.RenderEndTag();
        }
        public override void Focus()
        {
            Page.ClientScript.RegisterStartupScript(typeof(RadSearchBox), "focus", "document.getElementById(" + Util.Js(ClientID + "_Input") + ").focus();", true);
        }
    }

    // ---------------- Editor: its Content is edited in a textarea ----------------

    public enum EditorNewLineModes { P, Br }
    public enum EditorToolbarMode { Default, Floating }
    [Flags] public enum EditModes { Design = 1, All = 7 }
    public enum EditorStripFormattingOptions { None, AllExceptNewLines, All }

    public class EditorCssFile
    {
        public string Value { get; set; }
    }
    public class EditorCssFileCollection : List<EditorCssFile> { }

    /// <summary>Editor: a textarea. As the real editor does, a submit script posts its content URL-encoded in a hidden field, so that
    /// request validation passes, and the posted content goes through the default content filter, which removes scripts.</summary>
    [ValidationProperty("Content")]
    public class RadEditor : RadWebControl, IPostBackDataHandler
    {
        public string Content { get => Util.Str(ViewState, "Content"); set => ViewState["Content"] = value; }
        public bool AutoResizeHeight { get; set; }
        public EditorNewLineModes NewLineMode { get; set; }
        public string ToolsFile { get; set; }
        public EditorToolbarMode ToolbarMode { get; set; }
        public EditModes EditModes { get; set; } = EditModes.All;
        public bool EnableResize { get; set; } = true;
        public EditorStripFormattingOptions StripFormattingOnPaste { get; set; }
        [PersistenceMode(PersistenceMode.InnerProperty)]
        public EditorCssFileCollection CssFiles { get; } = new EditorCssFileCollection();

        protected override void OnPreRender(EventArgs e)
        {
            base.OnPreRender(e);
            Page.RegisterRequiresPostBack(this);
            Page.ClientScript.RegisterOnSubmitStatement(typeof(RadEditor), ClientID,
                "document.getElementById('" + ClientID + "_Post').value = encodeURIComponent(document.getElementById('" + ClientID + "_Content').value);");
        }
        public bool LoadPostData(string postDataKey, NameValueCollection post)
        {
            string text = post[UniqueID];
            if (text == null || !Enabled) return false;
            Content = new Ganss.Xss.HtmlSanitizer().Sanitize(HttpUtility.UrlDecode(text));
            return false;
        }
        public void RaisePostDataChangedEvent() { }
        protected override void RenderContents(HtmlTextWriter w)
        {
            w.AddAttribute(HtmlTextWriterAttribute.Type, "hidden");
            w.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID);
            w.AddAttribute(HtmlTextWriterAttribute.Id, ClientID + "_Post");
            w.AddAttribute(HtmlTextWriterAttribute.Value, HttpUtility.UrlEncode(Content));
            w.RenderBeginTag(HtmlTextWriterTag.Input);
            w.RenderEndTag();
            w.AddAttribute(HtmlTextWriterAttribute.Id, ClientID + "_Content");
            w.AddStyleAttribute(HtmlTextWriterStyle.Width, "100%");
            w.AddStyleAttribute(HtmlTextWriterStyle.Height, "100%");
            if (!Enabled) w.AddAttribute(HtmlTextWriterAttribute.Disabled, "disabled");
            w.RenderBeginTag(HtmlTextWriterTag.Textarea);
            w.WriteEncodedText(Content);
            w.RenderEndTag();
        }
    }

    // ---------------- Upload: a file input; the posted files are read from Request.Files ----------------

    public class UploadedFile
    {
        readonly HttpPostedFile file;
        internal UploadedFile(HttpPostedFile file) { this.file = file; }
        public string FileName => file.FileName;
        public int ContentLength => file.ContentLength;
        public System.IO.Stream InputStream => file.InputStream;
        public string GetName() => System.IO.Path.GetFileName(file.FileName.Replace('\\', '/'));
        public void SaveAs(string fileName) => file.SaveAs(fileName);
    }

    public class FileUploadedEventArgs : EventArgs
    {
        public FileUploadedEventArgs(UploadedFile file) { File = file; }
        public UploadedFile File { get; }
    }
    public delegate void FileUploadedEventHandler(object sender, FileUploadedEventArgs e);

    /// <summary>Upload: FileUploaded is raised for each file posted with the form.</summary>
    public class RadAsyncUpload : RadWebControl, IPostBackDataHandler
    {
        public event FileUploadedEventHandler FileUploaded;
        public bool LoadPostData(string postDataKey, NameValueCollection post) => FileUploaded != null && UploadedFiles.Count > 0;
        public void RaisePostDataChangedEvent() { foreach (var f in UploadedFiles) FileUploaded(this, new FileUploadedEventArgs(f)); }
        public IList<UploadedFile> UploadedFiles
        {
            get
            {
                var files = Page.Request.Files;
                return Enumerable.Range(0, files.Count).Where(i => files.AllKeys[i] == UniqueID && files[i].ContentLength > 0)
                    .Select(i => new UploadedFile(files[i])).ToList();
            }
        }
        protected override void OnPreRender(EventArgs e)
        {
            base.OnPreRender(e);
            Page.RegisterRequiresPostBack(this);
            if (Page.Form != null) Page.Form.Enctype = "multipart/form-data";
        }
        protected override void RenderContents(HtmlTextWriter w)
        {
            w.AddAttribute(HtmlTextWriterAttribute.Type, "file");
            w.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID);
            if (!Enabled) w.AddAttribute(HtmlTextWriterAttribute.Disabled, "disabled");
            w.RenderBeginTag(HtmlTextWriterTag.Input); w.RenderEndTag();
        }
    }

    // ---------------- Colour picker: an <input type=color> ----------------

    public class RadColorPicker : RadWebControl, IPostBackDataHandler
    {
        public Color SelectedColor { get => ViewState["Color"] is Color c ? c : Color.Empty; set => ViewState["Color"] = value; }
        protected override void OnPreRender(EventArgs e)
        {
            base.OnPreRender(e);
            Page.RegisterRequiresPostBack(this);
        }
        public bool LoadPostData(string postDataKey, NameValueCollection post)
        {
            string v = post[UniqueID];
            if (string.IsNullOrEmpty(v) || !Enabled) return false;
            SelectedColor = ColorTranslator.FromHtml(v);
            return false;
        }
        public void RaisePostDataChangedEvent() { }
        protected override void RenderContents(HtmlTextWriter w)
        {
            w.AddAttribute(HtmlTextWriterAttribute.Type, "color");
            w.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID);
            var c = SelectedColor;
            w.AddAttribute(HtmlTextWriterAttribute.Value, c.IsEmpty ? "#000000" : $"#{c.R:x2}{c.G:x2}{c.B:x2}");
            if (!Enabled) w.AddAttribute(HtmlTextWriterAttribute.Disabled, "disabled");
            w.RenderBeginTag(HtmlTextWriterTag.Input); w.RenderEndTag();
        }
    }
}

namespace Telerik.Web.UI.Barcode
{
    public class QRCodeSettings { }
}

namespace Telerik.Web.UI
{
    public enum BarcodeType { QRCode }

    /// <summary>Barcode: a QR code of Text, drawn as a PNG image (data URI) by the QRCoder package.</summary>
    public class RadBarcode : RadWebControl
    {
        public string Text { get => Util.Str(ViewState, "Text"); set => ViewState["Text"] = value; }
        public BarcodeType Type { get; set; }
        public Barcode.QRCodeSettings QRCodeSettings { get; } = new Barcode.QRCodeSettings();
        protected override void RenderContents(HtmlTextWriter w)
        {
            if (Text == "") return;
            using (var gen = new QRCoder.QRCodeGenerator())
            using (var data = gen.CreateQrCode(Text, QRCoder.QRCodeGenerator.ECCLevel.M))
            {
                var png = new QRCoder.PngByteQRCode(data).GetGraphic(4);
                w.AddAttribute(HtmlTextWriterAttribute.Src, "data:image/png;base64," + Convert.ToBase64String(png));
                w.AddAttribute(HtmlTextWriterAttribute.Alt, "");
                w.AddStyleAttribute(HtmlTextWriterStyle.Width, "100%");
                w.AddStyleAttribute(HtmlTextWriterStyle.Height, "100%");
                w.RenderBeginTag(HtmlTextWriterTag.Img);
                w.RenderEndTag();
            }
        }
    }
}
