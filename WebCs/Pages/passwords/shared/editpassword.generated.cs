// The rest of the generated class ASP.passwords_shared_editpassword_aspx, of which only __RenderRadCodeBlock1 (the head script,
// editpassword.aspx.HeadScript.cs) is left: its set-up, the Page Inspector helpers it calls and the control tree, written plainly with the controls
// that the code-behind uses (the compiled markup is lost).
using System.Web;
using System.Web.UI;
using System.Web.UI.HtmlControls;
using System.Web.UI.WebControls;
using Telerik.Web.UI;

namespace ASP
{
    public partial class passwords_shared_editpassword_aspx
    {
        private static bool __initialized;
        private static object __stringResource;
        private static object __fileDependencies;

        public passwords_shared_editpassword_aspx()
        {
            this.AppRelativeVirtualPath = "~/passwords/shared/editpassword.aspx";
            if (!__initialized)
            {
                __stringResource = this.ReadStringResource();
                __fileDependencies = this.GetWrappedFileDependencies(new string[] { "~/passwords/shared/editpassword.aspx", "~/passwords/shared/editpassword.aspx.cs" });
                __initialized = true;
            }
            this.Server.ScriptTimeout = 30000000;
        }

        protected override bool SupportAutoEvents { get { return false; } }

        private void __PageInspector_BeginRenderTracing(object[] parameters) { }
        private void __PageInspector_EndRenderTracing(object[] parameters) { }

        protected override void FrameworkInitialize()
        {
            base.FrameworkInitialize();
            this.SetStringResourcePointer(__stringResource, 0);
            this.__BuildControlTree(this);
            this.AddWrappedFileDependencies(__fileDependencies);
        }

        public override int GetTypeHashCode() { return 1443225906; }

        public override void ProcessRequest(HttpContext context) { base.ProcessRequest(context); }

        static void Add(Control parent, params object[] children)
        {
            foreach (object c in children) ((IParserAccessor)parent).AddParsedSubObject(c as Control ?? new LiteralControl((string)c));
        }

        private void __BuildControlTree(passwords_shared_editpassword_aspx __ctrl)
        {
            Add(__ctrl, "\r\n<!DOCTYPE html>\r\n<html xmlns=\"http://www.w3.org/1999/xhtml\">\r\n", __BuildControlHead1(), "\r\n<body>\r\n", __BuildControlform1(), "\r\n</body>\r\n</html>");
        }

        private HtmlHead __BuildControlHead1()
        {
            this.Head1 = new HtmlHead("head") { ID = "Head1" };
            this.litHead = new Literal { ID = "litHead" };
            this.RadCodeBlock1 = new RadCodeBlock { ID = "RadCodeBlock1" };
            this.RadCodeBlock1.SetRenderMethodDelegate(this.__RenderRadCodeBlock1);
            Add(this.Head1, new HtmlTitle(), this.litHead, this.RadCodeBlock1);
            return this.Head1;
        }

        private HtmlForm __BuildControlform1()
        {
            this.form1 = new HtmlForm { ID = "form1" };
            this.RadScriptManager1 = new RadScriptManager { ID = "RadScriptManager1", AsyncPostBackTimeout = 3600 };
            this.PopUpMessage = new HtmlGenericControl("div") { ID = "PopUpMessage" };
            Add(this.form1, this.RadScriptManager1, __BuildControlMainPanel(), this.PopUpMessage);
            return this.form1;
        }

        private RadAjaxPanel __BuildControlMainPanel()
        {
            this.MainPanel = new RadAjaxPanel { ID = "MainPanel", CssClass = "mainPanel" };
            this.RadTabStrip1 = new RadTabStrip { ID = "RadTabStrip1", MultiPageID = "RadMultiPage1", SelectedIndex = 0, CausesValidation = false };
            foreach (string text in new[] { "Password Details", "Notes", "Active Directory Actions" }) this.RadTabStrip1.Tabs.Add(new RadTab { Text = text });
            this.RadMultiPage1 = new RadMultiPage { ID = "RadMultiPage1", SelectedIndex = 0 };
            Add(this.RadMultiPage1, __BuildControlPasswordDetailsPage(), __BuildControlNotesPage(), __BuildControlActiveDirectoryPage());
            this.SaveButton = new Button { ID = "SaveButton", Text = "Save" };
            this.SaveButton.Click += this.SaveButton_Click;
            Add(this.MainPanel, "\r\n<div class=\"title\">Edit Password</div>\r\n", this.RadTabStrip1, this.RadMultiPage1, "\r\n<div class=\"buttons\">", this.SaveButton,
                new LinkButton { ID = "CancelButton", Text = "Cancel", CssClass = "stLink2", OnClientClick = "CancelButtonClicked(); return false;" }, "</div>\r\n");
            return this.MainPanel;
        }

        static HtmlGenericControl Row(string id, string caption, params object[] children)
        {
            var row = new HtmlGenericControl("div") { ID = id };
            Add(row, new Label { Text = caption, Width = Unit.Pixel(160) });
            Add(row, children);
            return row;
        }

        static TextBox Box(string id) { return new TextBox { ID = id, Width = Unit.Pixel(300) }; }

        private RadPageView __BuildControlPasswordDetailsPage()
        {
            this.PasswordDetailsPage = new RadPageView { ID = "PasswordDetailsPage" };
            this.ImageComboBox = new RadComboBox { ID = "ImageComboBox", Width = Unit.Pixel(300) };
            this.CopyClipboard = new Image { ID = "CopyClipboard", ImageUrl = "~/images/black-copy-16.png", ToolTip = "Copy to clipboard" };
            Add(this.PasswordDetailsPage, Row("TitleDiv", "Title:", this.Title_Field = Box("Title_Field")), Row("AccountTypeDiv", "Account Type:", this.ImageComboBox),
                Row("UserNameDiv", "User Name:", this.UserName = Box("UserName")), Row("DescriptionDiv", "Description:", this.Description = Box("Description")),
                Row("URLDiv", "URL:", this.URL = Box("URL")),
                Row("PasswordDiv", "Password:", this.Password = new TextBox { ID = "Password", TextMode = TextBoxMode.Password, Width = Unit.Pixel(300) }, this.CopyClipboard));
            ImageClickEventHandler[] reveal = { this.GenericField1VisibilityButton_Click, this.GenericField2VisibilityButton_Click, this.GenericField3VisibilityButton_Click,
                this.GenericField4VisibilityButton_Click, this.GenericField5VisibilityButton_Click, this.GenericField6VisibilityButton_Click };
            ImageClickEventHandler[] generate = { this.GenericField1GeneratePasswordButton_Click, this.GenericField2GeneratePasswordButton_Click, this.GenericField3GeneratePasswordButton_Click,
                this.GenericField4GeneratePasswordButton_Click, this.GenericField5GeneratePasswordButton_Click, this.GenericField6GeneratePasswordButton_Click };
            for (int n = 1; n <= 6; n++)
            {
                var label = new Label { ID = "GenericField" + n + "Label", Width = Unit.Pixel(160) };
                var box = Box("GenericField" + n + "Password");
                var show = new ImageButton { ID = "GenericField" + n + "VisibilityButton", ImageUrl = "~/images/zoomin.png", CausesValidation = false };
                var make = new ImageButton { ID = "GenericField" + n + "GeneratePasswordButton", ImageUrl = "~/images/black-generate-16.png", CausesValidation = false };
                var generator = new TextBox { ID = "GenericField" + n + "PasswordGeneratorID" };
                generator.Style["display"] = "none";
                show.Click += reveal[n - 1];
                make.Click += generate[n - 1];
                var div = new HtmlGenericControl("div") { ID = "GenericField" + n + "Div" };
                Add(div, label, box, show, make, generator);
                Add(this.PasswordDetailsPage, div);
                switch (n)
                {
                    case 1: GenericField1Div = div; GenericField1Label = label; GenericField1Password = box; GenericField1VisibilityButton = show; GenericField1GeneratePasswordButton = make; GenericField1PasswordGeneratorID = generator; break;
                    case 2: GenericField2Div = div; GenericField2Label = label; GenericField2Password = box; GenericField2VisibilityButton = show; GenericField2GeneratePasswordButton = make; GenericField2PasswordGeneratorID = generator; break;
                    case 3: GenericField3Div = div; GenericField3Label = label; GenericField3Password = box; GenericField3VisibilityButton = show; GenericField3GeneratePasswordButton = make; GenericField3PasswordGeneratorID = generator; break;
                    case 4: GenericField4Div = div; GenericField4Label = label; GenericField4Password = box; GenericField4VisibilityButton = show; GenericField4GeneratePasswordButton = make; GenericField4PasswordGeneratorID = generator; break;
                    case 5: GenericField5Div = div; GenericField5Label = label; GenericField5Password = box; GenericField5VisibilityButton = show; GenericField5GeneratePasswordButton = make; GenericField5PasswordGeneratorID = generator; break;
                    default: GenericField6Div = div; GenericField6Label = label; GenericField6Password = box; GenericField6VisibilityButton = show; GenericField6GeneratePasswordButton = make; GenericField6PasswordGeneratorID = generator; break;
                }
            }
            return this.PasswordDetailsPage;
        }

        private RadPageView __BuildControlNotesPage()
        {
            this.NotesPage = new RadPageView { ID = "NotesPage" };
            this.RadEditor1 = new RadEditor { ID = "RadEditor1", Width = Unit.Pixel(680), Height = Unit.Pixel(300) };
            Add(this.NotesPage, this.RadEditor1);
            return this.NotesPage;
        }

        private RadPageView __BuildControlActiveDirectoryPage()
        {
            this.ActiveDirectoryPage = new RadPageView { ID = "ActiveDirectoryPage" };
            Add(this.ActiveDirectoryPage, "<fieldset><legend>Active Directory &amp; Windows Actions</legend>",
                this.UnlockAccountCheckbox = new CheckBox { ID = "UnlockAccountCheckbox", Text = "Unlock Account" }, "<br />",
                this.ChangePasswordFirstLoginCheckbox = new CheckBox { ID = "ChangePasswordFirstLoginCheckbox", Text = "Change Password Next Logon" }, "<br />",
                this.DisableAccountCheckbox = new CheckBox { ID = "DisableAccountCheckbox", Text = "Disable Account" }, "<br />",
                this.EnableAccountCheckbox = new CheckBox { ID = "EnableAccountCheckbox", Text = "Enable Account" }, "</fieldset>");
            return this.ActiveDirectoryPage;
        }
    }
}
