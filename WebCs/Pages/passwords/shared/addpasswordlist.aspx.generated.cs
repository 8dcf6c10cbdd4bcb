// The members of the generated page class of ~/passwords/shared/addpasswordlist.aspx (part 006) that its two pieces call and neither
// holds: the constructor, the control tree (head, form, tab strip, buttons), the Password List Details and Customize Fields tabs, and the
// Page Inspector helpers. The markup text between the controls is lost: short plain text stands in for it.
namespace ASP {
    using System.Diagnostics;
    using System.Web;
    using System.Web.UI;
    using System.Web.UI.HtmlControls;
    using System.Web.UI.WebControls;
    using Telerik.Web.UI;

    public partial class passwords_shared_addpasswordlist_aspx {

        private static bool __initialized;

        private static object __stringResource;

        private static object __fileDependencies;

        [DebuggerNonUserCode()]
        public passwords_shared_addpasswordlist_aspx() {
            this.AppRelativeVirtualPath = "~/passwords/shared/addpasswordlist.aspx";
            if ((passwords_shared_addpasswordlist_aspx.__initialized == false)) {
                passwords_shared_addpasswordlist_aspx.__stringResource = this.ReadStringResource();
                passwords_shared_addpasswordlist_aspx.__fileDependencies = this.GetWrappedFileDependencies(new string[] { "~/passwords/shared/addpasswordlist.aspx" });
                passwords_shared_addpasswordlist_aspx.__initialized = true;
            }
            this.Server.ScriptTimeout = 30000000;
        }

        protected override bool SupportAutoEvents {
            get {
                return false;
            }
        }

        // Page Inspector (Visual Studio's design-time tracer) is not loaded at run time: the trace calls do nothing.
        private void __PageInspector_SetTraceData(params object[] parameters) { }

        private void __PageInspector_BeginRenderTracing(params object[] parameters) { }

        private void __PageInspector_EndRenderTracing(params object[] parameters) { }

        private RadCodeBlock __BuildControlRadCodeBlock1() {
            RadCodeBlock __ctrl = new RadCodeBlock();
            this.RadCodeBlock1 = __ctrl;
            __ctrl.ID = "RadCodeBlock1";
            __ctrl.SetRenderMethodDelegate(new RenderMethod(this.__RenderRadCodeBlock1));
            return __ctrl;
        }

        private HtmlHead __BuildControlHead1() {
            HtmlHead __ctrl = new HtmlHead("head");
            this.Head1 = __ctrl;
            __ctrl.ID = "Head1";
            IParserAccessor __parser = ((IParserAccessor)(__ctrl));
            HtmlLink link = new HtmlLink() { Href = "~/App_Themes/stylesheet-7721.css" };
            link.Attributes["rel"] = "stylesheet";
            __parser.AddParsedSubObject(link);
            __parser.AddParsedSubObject(new HtmlTitle() { Text = "Add Password List" });
            __parser.AddParsedSubObject(this.litHead = new Literal() { ID = "litHead" });
            __parser.AddParsedSubObject(this.__BuildControlRadCodeBlock1());
            return __ctrl;
        }

        private RadTabStrip __BuildControlRadTabStrip1() {
            RadTabStrip __ctrl = new RadTabStrip();
            this.RadTabStrip1 = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.ID = "RadTabStrip1";
            __ctrl.SelectedIndex = 0;
            __ctrl.MultiPageID = "RadMultiPage1";
            __ctrl.Skin = "Metro";
            __ctrl.CausesValidation = false;
            __ctrl.Tabs.Add(new RadTab() { Text = "Password List Details" });
            __ctrl.Tabs.Add(new RadTab() { Text = "Customize Fields" });
            __ctrl.Tabs.Add(new RadTab() { Text = "Guide" });
            __ctrl.Tabs.Add(new RadTab() { Text = "API Key" });
            return __ctrl;
        }

        private LiteralControl __BuildControl__control34() { return new LiteralControl("\r\n\r\n                    <!-- Beginning of Password List Details Tab -->\r\n"); }

        private RadPageView __BuildControlPasswordListDetailsPage() {
            RadPageView __ctrl = new RadPageView();
            this.PasswordListDetailsPage = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.ID = "PasswordListDetailsPage";
            IParserAccessor __parser = ((IParserAccessor)(__ctrl));
            __parser.AddParsedSubObject(new LiteralControl("\r\n<div style=\"padding: 10px;\">Please specify the details below, then click on the Save button.<br /><br />\r\n<table><tr><td>\r\n<fieldset><legend class=\"title\">Password List Details</legend>\r\n<table>\r\n<tr><td style=\"width: 230px;\">"));
            __parser.AddParsedSubObject(this.Image14 = new Image() { ID = "Image14", ImageUrl = "~/images/black-info-16.png" });
            __parser.AddParsedSubObject(new LiteralControl(" "));
            __parser.AddParsedSubObject(this.Label1 = new Label() { ID = "Label1", Text = "Password List Name *" });
            __parser.AddParsedSubObject(new LiteralControl("</td><td>"));
            __parser.AddParsedSubObject(this.PasswordList = new TextBox() { ID = "PasswordList", Width = new Unit(400, UnitType.Pixel), MaxLength = 100 });
            __parser.AddParsedSubObject(new LiteralControl("</td></tr>\r\n<tr><td>"));
            __parser.AddParsedSubObject(this.Label3 = new Label() { ID = "Label3", Text = "Description" });
            __parser.AddParsedSubObject(new LiteralControl("</td><td>"));
            __parser.AddParsedSubObject(this.Description = new TextBox() { ID = "Description", Width = new Unit(400, UnitType.Pixel), MaxLength = 255 });
            __parser.AddParsedSubObject(new LiteralControl("</td></tr>\r\n<tr><td>"));
            __parser.AddParsedSubObject(this.Label4 = new Label() { ID = "Label4", Text = "Image" });
            __parser.AddParsedSubObject(new LiteralControl("</td><td>"));
            __parser.AddParsedSubObject(this.NodeImagePanel = new RadAjaxPanel() { ID = "NodeImagePanel" });
            ((IParserAccessor)this.NodeImagePanel).AddParsedSubObject(this.ImageComboBox = new RadComboBox() { ID = "ImageComboBox", Skin = "Metro", Width = new Unit(300, UnitType.Pixel) });
            __parser.AddParsedSubObject(new LiteralControl("</td></tr>\r\n<tr><td>"));
            __parser.AddParsedSubObject(this.Label5 = new Label() { ID = "Label5", Text = "Password Strength Policy" });
            __parser.AddParsedSubObject(new LiteralControl("</td><td>"));
            __parser.AddParsedSubObject(this.StrengthPolicyPanel = new RadAjaxPanel() { ID = "StrengthPolicyPanel" });
            ((IParserAccessor)this.StrengthPolicyPanel).AddParsedSubObject(this.PasswordStrengthComboBox = new RadComboBox() { ID = "PasswordStrengthComboBox", Skin = "Metro", Width = new Unit(300, UnitType.Pixel) });
            __parser.AddParsedSubObject(new LiteralControl("</td></tr>\r\n<tr><td>"));
            __parser.AddParsedSubObject(this.Label6 = new Label() { ID = "Label6", Text = "Password Generator" });
            __parser.AddParsedSubObject(new LiteralControl("</td><td>"));
            __parser.AddParsedSubObject(this.PasswordGeneratorPanel = new RadAjaxPanel() { ID = "PasswordGeneratorPanel" });
            ((IParserAccessor)this.PasswordGeneratorPanel).AddParsedSubObject(this.PasswordGeneratorComboBox = new RadComboBox() { ID = "PasswordGeneratorComboBox", Skin = "Metro", Width = new Unit(300, UnitType.Pixel) });
            __parser.AddParsedSubObject(new LiteralControl("</td></tr>\r\n<tr><td>"));
            __parser.AddParsedSubObject(this.Label7 = new Label() { ID = "Label7", Text = "Code Page" });
            __parser.AddParsedSubObject(new LiteralControl("</td><td>"));
            __parser.AddParsedSubObject(this.CodePagePanel = new RadAjaxPanel() { ID = "CodePagePanel" });
            ((IParserAccessor)this.CodePagePanel).AddParsedSubObject(this.CodePage = new RadComboBox() { ID = "CodePage", Skin = "Metro", Width = new Unit(300, UnitType.Pixel) });
            this.CodePage.Items.Add(new RadComboBoxItem("Default", ""));
            this.CodePage.Items.Add(new RadComboBoxItem("Unicode (UTF-8)", "65001"));
            this.CodePage.Items.Add(new RadComboBoxItem("Western European (Windows)", "1252"));
            __parser.AddParsedSubObject(new LiteralControl("</td></tr>\r\n<tr><td>"));
            __parser.AddParsedSubObject(this.Label8 = new Label() { ID = "Label8", Text = "Authentication" });
            __parser.AddParsedSubObject(new LiteralControl("</td><td>"));
            __parser.AddParsedSubObject(this.RadAjaxPanel1 = new RadAjaxPanel() { ID = "RadAjaxPanel1" });
            ((IParserAccessor)this.RadAjaxPanel1).AddParsedSubObject(this.AuthenticationType = new RadComboBox() { ID = "AuthenticationType", Skin = "Metro", Width = new Unit(300, UnitType.Pixel) });
            this.AuthenticationType.Items.Add(new RadComboBoxItem("No additional Authentication", "0"));
            this.AuthenticationType.Items.Add(new RadComboBoxItem("Use Active Directory Authentication", "1"));
            this.AuthenticationType.Items.Add(new RadComboBoxItem("Use Forms Based Authentication", "2"));
            __parser.AddParsedSubObject(new LiteralControl("</td></tr>\r\n</table>\r\n</fieldset>\r\n<fieldset><legend class=\"title\">"));
            __parser.AddParsedSubObject(this.Image13 = new Image() { ID = "Image13", ImageUrl = "~/images/black-info-16.png" });
            __parser.AddParsedSubObject(new LiteralControl(" Password List Options</legend>\r\n"));
            __parser.AddParsedSubObject(this.AllowExport = new CheckBox() { ID = "AllowExport", Text = "Allow the Password List to be exported" });
            __parser.AddParsedSubObject(new LiteralControl(" "));
            __parser.AddParsedSubObject(this.AllowExportImage = new Image() { ID = "AllowExportImage", ImageUrl = "~/images/black-info-16.png" });
            __parser.AddParsedSubObject(new LiteralControl("<br />\r\n"));
            __parser.AddParsedSubObject(this.TimeBasedAccessRequired = new CheckBox() { ID = "TimeBasedAccessRequired", Text = "Time Based Access required" });
            __parser.AddParsedSubObject(new LiteralControl(" "));
            __parser.AddParsedSubObject(this.Image3 = new Image() { ID = "Image3", ImageUrl = "~/images/black-info-16.png" });
            __parser.AddParsedSubObject(new LiteralControl("<br />\r\n"));
            __parser.AddParsedSubObject(this.HandshakeApprovalRequired = new CheckBox() { ID = "HandshakeApprovalRequired", Text = "Handshake Approval required" });
            __parser.AddParsedSubObject(new LiteralControl(" "));
            __parser.AddParsedSubObject(this.Image4 = new Image() { ID = "Image4", ImageUrl = "~/images/black-info-16.png" });
            __parser.AddParsedSubObject(new LiteralControl("<br />\r\n"));
            __parser.AddParsedSubObject(this.PasswordResetEnabled = new CheckBox() { ID = "PasswordResetEnabled", Text = "Enable Password Resets" });
            __parser.AddParsedSubObject(new LiteralControl(" "));
            __parser.AddParsedSubObject(this.Image5 = new Image() { ID = "Image5", ImageUrl = "~/images/black-info-16.png" });
            __parser.AddParsedSubObject(new LiteralControl("<br />\r\n"));
            __parser.AddParsedSubObject(this.PreventPasswordReuseCheckBox = new CheckBox() { ID = "PreventPasswordReuseCheckBox", Text = "Prevent the reuse of the last" });
            __parser.AddParsedSubObject(new LiteralControl(" "));
            __parser.AddParsedSubObject(this.PreventPasswordReuse = new TextBox() { ID = "PreventPasswordReuse", Width = new Unit(30, UnitType.Pixel), MaxLength = 255, Text = "0" });
            __parser.AddParsedSubObject(new LiteralControl(" Passwords<br />\r\n"));
            __parser.AddParsedSubObject(this.ForcePasswordGenerator = new CheckBox() { ID = "ForcePasswordGenerator", Text = "Passwords must be made with the Password Generator" });
            __parser.AddParsedSubObject(new LiteralControl("<br />\r\n"));
            __parser.AddParsedSubObject(this.HidePasswords = new CheckBox() { ID = "HidePasswords", Text = "Hide Passwords from users with View rights" });
            __parser.AddParsedSubObject(new LiteralControl("<br />\r\n"));
            __parser.AddParsedSubObject(this.ShowGuide = new CheckBox() { ID = "ShowGuide", Text = "Show the Guide when the Password List is opened" });
            __parser.AddParsedSubObject(new LiteralControl("<br />\r\n"));
            __parser.AddParsedSubObject(this.PreventDragDrop = new CheckBox() { ID = "PreventDragDrop", Text = "Prevent non-Admin users from dragging and dropping this Password List" });
            __parser.AddParsedSubObject(new LiteralControl(" "));
            __parser.AddParsedSubObject(this.Image12 = new Image() { ID = "Image12", ImageUrl = "~/images/black-info-16.png" });
            __parser.AddParsedSubObject(new LiteralControl("<br />\r\n"));
            __parser.AddParsedSubObject(this.PreventBadPasswordUse = new CheckBox() { ID = "PreventBadPasswordUse", Text = "Prevent the use of Bad Passwords" });
            __parser.AddParsedSubObject(new LiteralControl(" "));
            __parser.AddParsedSubObject(this.Image11 = new Image() { ID = "Image11", ImageUrl = "~/images/black-info-16.png" });
            __parser.AddParsedSubObject(new LiteralControl("<br />\r\n"));
            __parser.AddParsedSubObject(this.ProvideAccessReason = new CheckBox() { ID = "ProvideAccessReason", Text = "Users must give a reason to access Passwords" });
            __parser.AddParsedSubObject(new LiteralControl("<br />\r\n"));
            __parser.AddParsedSubObject(this.PreventExpiryDateModification = new CheckBox() { ID = "PreventExpiryDateModification", Text = "Prevent the Expiry Date from being changed" });
            __parser.AddParsedSubObject(new LiteralControl("<br />\r\n"));
            __parser.AddParsedSubObject(this.SetExpiryDateOption = new CheckBox() { ID = "SetExpiryDateOption", Text = "Set the Expiry Date of new Passwords to", InputAttributes = { ["onclick"] = "SetExpiryDateClicked();" } });
            __parser.AddParsedSubObject(new LiteralControl(" "));
            __parser.AddParsedSubObject(this.SetExpiryDate = new TextBox() { ID = "SetExpiryDate", Width = new Unit(30, UnitType.Pixel), MaxLength = 255, Text = "0" });
            __parser.AddParsedSubObject(new LiteralControl(" Days<br />\r\n"));
            __parser.AddParsedSubObject(this.ExpiryDateResetOption = new CheckBox() { ID = "ExpiryDateResetOption", Text = "Reset the Expiry Date when a Password changes to", InputAttributes = { ["onclick"] = "ResetExpiryDateClicked();" } });
            __parser.AddParsedSubObject(new LiteralControl(" "));
            __parser.AddParsedSubObject(this.ResetExpiryDate = new TextBox() { ID = "ResetExpiryDate", Width = new Unit(30, UnitType.Pixel), MaxLength = 255, Text = "0" });
            __parser.AddParsedSubObject(new LiteralControl(" Days<br />\r\n"));
            __parser.AddParsedSubObject(this.AuthenticationPerSession = new CheckBox() { ID = "AuthenticationPerSession", Text = "Authenticate once per session" });
            __parser.AddParsedSubObject(new LiteralControl(" "));
            __parser.AddParsedSubObject(this.Image9 = new Image() { ID = "Image9", ImageUrl = "~/images/black-info-16.png" });
            __parser.AddParsedSubObject(new LiteralControl("<br />\r\n"));
            __parser.AddParsedSubObject(this.ShowActiveDirectoryActions = new CheckBox() { ID = "ShowActiveDirectoryActions", Text = "Show Active Directory actions" });
            __parser.AddParsedSubObject(new LiteralControl(" "));
            __parser.AddParsedSubObject(this.Image10 = new Image() { ID = "Image10", ImageUrl = "~/images/black-info-16.png" });
            __parser.AddParsedSubObject(new LiteralControl("\r\n</fieldset>\r\n<fieldset><legend class=\"title\">Password Resets</legend>"));
            __parser.AddParsedSubObject(this.Div1 = new HtmlGenericControl("div") { ID = "Div1" });
            this.Div1.Attributes["style"] = "padding-top: 10px;";
            ((IParserAccessor)this.Div1).AddParsedSubObject(new LiteralControl("\r\n<div>\r\n<div>"));
            ((IParserAccessor)this.Div1).AddParsedSubObject(this.APR_Image = new Image() { ID = "APR_Image", ImageUrl = "~/images/red-info-16.png", Visible = false });
            ((IParserAccessor)this.Div1).AddParsedSubObject(new LiteralControl(" "));
            ((IParserAccessor)this.Div1).AddParsedSubObject(this.APR_Label = new Label() { ID = "APR_Label", Visible = false });
            ((IParserAccessor)this.Div1).AddParsedSubObject(this.EnablePasswordResetSchedule = new CheckBox() { ID = "EnablePasswordResetSchedule", Text = "Reset the Passwords of the list daily at" });
            ((IParserAccessor)this.Div1).AddParsedSubObject(new LiteralControl(" "));
            ((IParserAccessor)this.Div1).AddParsedSubObject(this.AG_HourRadComboBox = new RadComboBox() { ID = "AG_HourRadComboBox", Skin = "Metro", Width = new Unit(45, UnitType.Pixel) });
            for (int h = 0; h < 24; h++) this.AG_HourRadComboBox.Items.Add(new RadComboBoxItem(h.ToString("00"), h.ToString("00")));
            ((IParserAccessor)this.Div1).AddParsedSubObject(new LiteralControl("&nbsp;Hour&nbsp;"));
            ((IParserAccessor)this.Div1).AddParsedSubObject(this.AG_MinuteRadComboBox = new RadComboBox() { ID = "AG_MinuteRadComboBox", Skin = "Metro", Width = new Unit(45, UnitType.Pixel) });
            for (int m = 0; m < 60; m++) this.AG_MinuteRadComboBox.Items.Add(new RadComboBoxItem(m.ToString("00"), m.ToString("00")));
            ((IParserAccessor)this.Div1).AddParsedSubObject(new LiteralControl("&nbsp;Minute, and add "));
            ((IParserAccessor)this.Div1).AddParsedSubObject(this.AddDaysToExpiryDate = new TextBox() { ID = "AddDaysToExpiryDate", Width = new Unit(30, UnitType.Pixel), MaxLength = 255, Text = "90" });
            ((IParserAccessor)this.Div1).AddParsedSubObject(new LiteralControl(" Days to the Expiry Date\r\n</div>\r\n</div>\r\n"));
            __parser.AddParsedSubObject(new LiteralControl("\r\n</fieldset>\r\n</td></tr>\r\n</table>\r\n</div>\r\n"));
            return __ctrl;
        }

        private LiteralControl __BuildControl__control377() { return new LiteralControl("\r\n\r\n                    <!-- End of Password List Details Tab -->\r\n                    <!-- Beginning of Customize Fields Tab -->\r\n"); }

        private RadPageView __BuildControlCustomizeFieldsPage() {
            RadPageView __ctrl = new RadPageView();
            this.CustomizeFieldsPage = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.ID = "CustomizeFieldsPage";
            IParserAccessor __parser = ((IParserAccessor)(__ctrl));
            __parser.AddParsedSubObject(new LiteralControl("\r\n<div style=\"padding: 10px;\">Below you can choose which fields the Passwords of this list have, and which are required.</div>\r\n" +
                "<div style=\"padding-left: 10px;\">\r\n<table class=\"mystyle\">\r\n<tr><td style=\"width: 300px;\">Field Name</td><td style=\"width: 70px; text-align: center;\">Required</td><td></td></tr>\r\n<tr><td>"));
            __parser.AddParsedSubObject(this.TitleCheckBox = new CheckBox() { ID = "TitleCheckBox", Text = "&nbsp;Title", Enabled = false, Checked = true });
            __parser.AddParsedSubObject(new LiteralControl("</td><td style=\"text-align: center;\">"));
            __parser.AddParsedSubObject(this.TitleRequiredCheckBox = new CheckBox() { ID = "TitleRequiredCheckBox", Enabled = false, Checked = true });
            AddFieldRows(__parser);
            return __ctrl;
        }

        private LinkButton __BuildControlSaveButton() {
            LinkButton __ctrl = new LinkButton();
            this.SaveButton = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.ID = "SaveButton";
            __ctrl.CssClass = "stLink2";
            __ctrl.Text = "Save";
            return __ctrl;
        }

        private LinkButton __BuildControlSaveAddButton() {
            LinkButton __ctrl = new LinkButton();
            this.SaveAddButton = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.ID = "SaveAddButton";
            __ctrl.CssClass = "stLink2";
            __ctrl.Text = "Save &amp; Add Another";
            return __ctrl;
        }

        private LinkButton __BuildControlCancelButton() {
            LinkButton __ctrl = new LinkButton();
            this.CancelButton = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.ID = "CancelButton";
            __ctrl.CssClass = "stLink2";
            __ctrl.CausesValidation = false;
            __ctrl.OnClientClick = "CancelButtonClicked();";
            __ctrl.Text = "Cancel";
            return __ctrl;
        }

        private RadAjaxPanel __BuildControlMainPanel() {
            RadAjaxPanel __ctrl = new RadAjaxPanel();
            this.MainPanel = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.ID = "MainPanel";
            __ctrl.CssClass = "mainPanel";
            IParserAccessor __parser = ((IParserAccessor)(__ctrl));
            __parser.AddParsedSubObject(new LiteralControl("\r\n<div class=\"title\">Add New Password List</div>\r\n<table><tr><td>\r\n"));
            __parser.AddParsedSubObject(this.__BuildControlRadTabStrip1());
            __parser.AddParsedSubObject(this.__BuildControlRadMultiPage1());
            __parser.AddParsedSubObject(this.__BuildControl__control716());
            __parser.AddParsedSubObject(this.__BuildControlSaveButton());
            __parser.AddParsedSubObject(new LiteralControl("\r\n"));
            __parser.AddParsedSubObject(this.__BuildControlSaveAddButton());
            __parser.AddParsedSubObject(new LiteralControl("\r\n"));
            __parser.AddParsedSubObject(this.__BuildControlCancelButton());
            __parser.AddParsedSubObject(new LiteralControl("\r\n</div>\r\n</td></tr>\r\n</table>\r\n"));
            TextBox hidden = this.HiddenSelectedTreeNode = new TextBox() { ID = "HiddenSelectedTreeNode" };
            hidden.Attributes["style"] = "display: none;";
            __parser.AddParsedSubObject(hidden);
            __parser.AddParsedSubObject(this.RequiredFieldValidator1 = new RequiredFieldValidator() { ID = "RequiredFieldValidator1", ControlToValidate = "PasswordList",
                Display = ValidatorDisplay.None, ErrorMessage = "Password List Name is a required field" });
            __parser.AddParsedSubObject(this.ValidationSummary1 = new ValidationSummary() { ID = "ValidationSummary1", ShowMessageBox = true, ShowSummary = false });
            return __ctrl;
        }

        private HtmlForm __BuildControlform1() {
            HtmlForm __ctrl = new HtmlForm();
            this.form1 = __ctrl;
            __ctrl.ID = "form1";
            IParserAccessor __parser = ((IParserAccessor)(__ctrl));
            __parser.AddParsedSubObject(this.RadScriptManager1 = new RadScriptManager() { ID = "RadScriptManager1", AsyncPostBackTimeout = 3600 });
            __parser.AddParsedSubObject(this.RadAjaxManager1 = new RadAjaxManager() { ID = "RadAjaxManager1" });
            __parser.AddParsedSubObject(new LiteralControl("\r\n    <div id=\"outerPageContainer\" class=\"outerPageContainer\">\r\n"));
            __parser.AddParsedSubObject(this.__BuildControlMainPanel());
            __parser.AddParsedSubObject(new LiteralControl("\r\n    </div>\r\n"));
            HtmlGenericControl popup = this.PopUpMessage = new HtmlGenericControl("div") { ID = "PopUpMessage" };
            popup.Attributes["class"] = "popupmessage";
            __parser.AddParsedSubObject(popup);
            return __ctrl;
        }

        private void __BuildControlTree(passwords_shared_addpasswordlist_aspx __ctrl) {
            IParserAccessor __parser = ((IParserAccessor)(__ctrl));
            __parser.AddParsedSubObject(new LiteralControl("\r\n<!DOCTYPE html>\r\n\r\n<html xmlns=\"http://www.w3.org/1999/xhtml\">\r\n"));
            __parser.AddParsedSubObject(this.__BuildControlHead1());
            __parser.AddParsedSubObject(new LiteralControl("\r\n<body>\r\n    "));
            __parser.AddParsedSubObject(this.__BuildControlform1());
            __parser.AddParsedSubObject(new LiteralControl("\r\n</body>\r\n</html>\r\n"));
        }

        [DebuggerNonUserCode()]
        protected override void FrameworkInitialize() {
            base.FrameworkInitialize();
            this.SetStringResourcePointer(passwords_shared_addpasswordlist_aspx.__stringResource, 0);
            this.__BuildControlTree(this);
            this.AddWrappedFileDependencies(passwords_shared_addpasswordlist_aspx.__fileDependencies);
            this.Request.ValidateInput();
        }

        [DebuggerNonUserCode()]
        public override int GetTypeHashCode() {
            return -1303785140;
        }

        [DebuggerNonUserCode()]
        public override void ProcessRequest(HttpContext context) {
            base.ProcessRequest(context);
        }
    }
}
