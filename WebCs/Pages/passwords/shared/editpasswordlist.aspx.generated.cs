// The members of the generated page class of ~/passwords/shared/editpasswordlist.aspx (part 031) that its two pieces call and neither
// holds: the constructor, the control tree (head, form, tab strip, multi-page, Save button), the controls of the Password List Details
// tab, the Customize Fields and Guide tabs, and the Page Inspector helpers. The markup text between the controls is lost: short plain
// text stands in for it.
namespace ASP {
    using System.Diagnostics;
    using System.Web;
    using System.Web.UI;
    using System.Web.UI.HtmlControls;
    using System.Web.UI.WebControls;
    using Telerik.Web.UI;

    public partial class passwords_shared_editpasswordlist_aspx {

        private static bool __initialized;

        private static object __stringResource;

        private static object __fileDependencies;

        [DebuggerNonUserCode()]
        public passwords_shared_editpasswordlist_aspx() {
            this.AppRelativeVirtualPath = "~/passwords/shared/editpasswordlist.aspx";
            if ((passwords_shared_editpasswordlist_aspx.__initialized == false)) {
                passwords_shared_editpasswordlist_aspx.__stringResource = this.ReadStringResource();
                passwords_shared_editpasswordlist_aspx.__fileDependencies = this.GetWrappedFileDependencies(new string[] { "~/passwords/shared/editpasswordlist.aspx" });
                passwords_shared_editpasswordlist_aspx.__initialized = true;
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

        private HtmlLink __BuildControl__control3() {
            HtmlLink __ctrl = new HtmlLink();
            __ctrl.Href = "~/App_Themes/stylesheet-7721.css";
            ((IAttributeAccessor)(__ctrl)).SetAttribute("rel", "stylesheet");
            ((IAttributeAccessor)(__ctrl)).SetAttribute("type", "text/css");
            return __ctrl;
        }
        private LiteralControl __BuildControl__control4() { return new LiteralControl("\r\n    "); }
        private HtmlTitle __BuildControl__control5() { return new HtmlTitle() { Text = "Password List Settings" }; }
        private LiteralControl __BuildControl__control6() { return new LiteralControl("\r\n    "); }

        private Literal __BuildControllitHead() {
            Literal __ctrl = new Literal();
            this.litHead = __ctrl;
            __ctrl.ID = "litHead";
            return __ctrl;
        }

        private RadCodeBlock __BuildControlRadCodeBlock1() {
            RadCodeBlock __ctrl = new RadCodeBlock();
            this.RadCodeBlock1 = __ctrl;
            __ctrl.ID = "RadCodeBlock1";
            __ctrl.SetRenderMethodDelegate(new RenderMethod(this.__RenderRadCodeBlock1));
            return __ctrl;
        }

        private RadAjaxManager __BuildControlRadAjaxManager1() {
            RadAjaxManager __ctrl = new RadAjaxManager();
            this.RadAjaxManager1 = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.ID = "RadAjaxManager1";
            this.__BuildControl__control10(__ctrl.AjaxSettings);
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
            return __ctrl;
        }

        private RadPageView __BuildControlCustomizeFieldsPage() {
            RadPageView __ctrl = new RadPageView();
            this.CustomizeFieldsPage = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.ID = "CustomizeFieldsPage";
            IParserAccessor __parser = ((IParserAccessor)(__ctrl));
            __parser.AddParsedSubObject(this.__BuildControl__control376());
            __parser.AddParsedSubObject(this.__BuildControlTitleCheckBox());
            __parser.AddParsedSubObject(this.__BuildControl__control377());
            __parser.AddParsedSubObject(this.__BuildControlTitleRequiredCheckBox());
            AddFieldRows(__parser);
            return __ctrl;
        }

        private RadEditor __BuildControlRadEditor1() {
            RadEditor __ctrl = new RadEditor();
            this.RadEditor1 = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.ID = "RadEditor1";
            __ctrl.Skin = "Metro";
            __ctrl.Height = new Unit(480, UnitType.Pixel);
            __ctrl.Width = new Unit(1040, UnitType.Pixel);
            return __ctrl;
        }

        private RadPageView __BuildControlGuidePage() {
            RadPageView __ctrl = new RadPageView();
            this.GuidePage = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.ID = "GuidePage";
            ((IParserAccessor)(__ctrl)).AddParsedSubObject(this.__BuildControlRadEditor1());
            return __ctrl;
        }

        private RadMultiPage __BuildControlRadMultiPage1() {
            RadMultiPage __ctrl = new RadMultiPage();
            this.RadMultiPage1 = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.ID = "RadMultiPage1";
            __ctrl.SelectedIndex = 0;
            __ctrl.CssClass = "multiPage";
            IParserAccessor __parser = ((IParserAccessor)(__ctrl));
            __parser.AddParsedSubObject(this.__BuildControlPasswordListDetailsPage());
            __parser.AddParsedSubObject(this.__BuildControl__control375());
            __parser.AddParsedSubObject(this.__BuildControlCustomizeFieldsPage());
            __parser.AddParsedSubObject(this.__BuildControlGuidePage());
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

        private Image __BuildControlLinkedTemplateAlert() {
            Image __ctrl = new Image();
            this.LinkedTemplateAlert = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.ID = "LinkedTemplateAlert";
            __ctrl.ImageUrl = "~/images/red-info-16.png";
            __ctrl.Visible = false;
            return __ctrl;
        }

        private RequiredFieldValidator __BuildControlRequiredFieldValidator1() {
            RequiredFieldValidator __ctrl = new RequiredFieldValidator();
            this.RequiredFieldValidator1 = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.ID = "RequiredFieldValidator1";
            __ctrl.ControlToValidate = "PasswordList";
            __ctrl.Display = ValidatorDisplay.None;
            __ctrl.ErrorMessage = "Password List Name is a required field";
            return __ctrl;
        }

        private ValidationSummary __BuildControlValidationSummary1() {
            ValidationSummary __ctrl = new ValidationSummary();
            this.ValidationSummary1 = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.ID = "ValidationSummary1";
            __ctrl.ShowMessageBox = true;
            __ctrl.ShowSummary = false;
            return __ctrl;
        }

        private RadAjaxPanel __BuildControlMainPanel() {
            RadAjaxPanel __ctrl = new RadAjaxPanel();
            this.MainPanel = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.ID = "MainPanel";
            __ctrl.CssClass = "mainPanel";
            IParserAccessor __parser = ((IParserAccessor)(__ctrl));
            __parser.AddParsedSubObject(new LiteralControl("\r\n<div class=\"title\">Password List Settings</div>\r\n<table><tr><td>\r\n"));
            __parser.AddParsedSubObject(this.__BuildControlRadTabStrip1());
            __parser.AddParsedSubObject(this.__BuildControlRadMultiPage1());
            __parser.AddParsedSubObject(new LiteralControl("\r\n</td></tr>\r\n<tr><td align=\"right\">\r\n"));
            __parser.AddParsedSubObject(this.__BuildControlLinkedTemplateAlert());
            __parser.AddParsedSubObject(this.__BuildControlSaveButton());
            __parser.AddParsedSubObject(new LiteralControl("\r\n</td></tr>\r\n</table>\r\n"));
            __parser.AddParsedSubObject(this.__BuildControlRequiredFieldValidator1());
            __parser.AddParsedSubObject(this.__BuildControlValidationSummary1());
            return __ctrl;
        }

        private HtmlGenericControl __BuildControlPopUpMessage() {
            HtmlGenericControl __ctrl = new HtmlGenericControl("div");
            this.PopUpMessage = __ctrl;
            __ctrl.ID = "PopUpMessage";
            __ctrl.Attributes["class"] = "popupmessage";
            return __ctrl;
        }

        private HtmlForm __BuildControlform1() {
            HtmlForm __ctrl = new HtmlForm();
            this.form1 = __ctrl;
            __ctrl.ID = "form1";
            IParserAccessor __parser = ((IParserAccessor)(__ctrl));
            __parser.AddParsedSubObject(this.__BuildControl__control8());
            __parser.AddParsedSubObject(this.__BuildControlRadScriptManager1());
            __parser.AddParsedSubObject(this.__BuildControl__control9());
            __parser.AddParsedSubObject(this.__BuildControlRadAjaxManager1());
            __parser.AddParsedSubObject(new LiteralControl("\r\n    <div id=\"outerPageContainer\" class=\"outerPageContainer\">\r\n"));
            __parser.AddParsedSubObject(this.__BuildControlMainPanel());
            __parser.AddParsedSubObject(new LiteralControl("\r\n    </div>\r\n"));
            __parser.AddParsedSubObject(this.__BuildControlPopUpMessage());
            return __ctrl;
        }

        private void __BuildControlTree(passwords_shared_editpasswordlist_aspx __ctrl) {
            IParserAccessor __parser = ((IParserAccessor)(__ctrl));
            __parser.AddParsedSubObject(new LiteralControl("\r\n<!DOCTYPE html>\r\n\r\n<html xmlns=\"http://www.w3.org/1999/xhtml\">\r\n"));
            __parser.AddParsedSubObject(this.__BuildControlHead1());
            __parser.AddParsedSubObject(this.__BuildControl__control7());
            __parser.AddParsedSubObject(this.__BuildControlform1());
            __parser.AddParsedSubObject(new LiteralControl("\r\n</body>\r\n</html>\r\n"));
        }

        [DebuggerNonUserCode()]
        protected override void FrameworkInitialize() {
            base.FrameworkInitialize();
            this.SetStringResourcePointer(passwords_shared_editpasswordlist_aspx.__stringResource, 0);
            this.__BuildControlTree(this);
            this.AddWrappedFileDependencies(passwords_shared_editpasswordlist_aspx.__fileDependencies);
            this.Request.ValidateInput();
        }

        [DebuggerNonUserCode()]
        public override int GetTypeHashCode() {
            return 1180337403;
        }

        [DebuggerNonUserCode()]
        public override void ProcessRequest(HttpContext context) {
            base.ProcessRequest(context);
        }

        // ---- The Password List Details tab: the builders its page view and Div1 call ----

        private LiteralControl __BuildControl__control33() { return new LiteralControl("\r\n<div style=\"padding: 10px;\">Please specify the details below, then click on the Save button.<br /><br />\r\n<table><tr><td>\r\n<fieldset><legend class=\"title\">Password List Details</legend>\r\n<table>\r\n<tr><td style=\"width: 230px;\">"); }
        private Image __BuildControlImage14() {
            Image __ctrl = new Image();
            this.Image14 = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.ID = "Image14";
            __ctrl.ImageUrl = "~/images/black-info-16.png";
            return __ctrl;
        }

        private LiteralControl __BuildControl__control34() { return new LiteralControl(" "); }
        private Label __BuildControlLabel1() {
            Label __ctrl = new Label();
            this.Label1 = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.ID = "Label1";
            __ctrl.Text = "Password List Name *";
            return __ctrl;
        }

        private LiteralControl __BuildControl__control35() { return new LiteralControl("</td><td>"); }
        private TextBox __BuildControlPasswordList() {
            TextBox __ctrl = new TextBox();
            this.PasswordList = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.ID = "PasswordList";
            __ctrl.Width = new Unit(400, UnitType.Pixel);
            __ctrl.MaxLength = 100;
            return __ctrl;
        }

        private LiteralControl __BuildControl__control36() { return new LiteralControl("</td></tr>\r\n<tr><td>"); }
        private Label __BuildControlLabel3() {
            Label __ctrl = new Label();
            this.Label3 = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.ID = "Label3";
            __ctrl.Text = "Description";
            return __ctrl;
        }

        private LiteralControl __BuildControl__control37() { return new LiteralControl("</td><td>"); }
        private TextBox __BuildControlDescription() {
            TextBox __ctrl = new TextBox();
            this.Description = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.ID = "Description";
            __ctrl.Width = new Unit(400, UnitType.Pixel);
            __ctrl.MaxLength = 255;
            return __ctrl;
        }

        private LiteralControl __BuildControl__control38() { return new LiteralControl("</td></tr>\r\n<tr><td>"); }
        private Label __BuildControlLabel4() {
            Label __ctrl = new Label();
            this.Label4 = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.ID = "Label4";
            __ctrl.Text = "Image";
            return __ctrl;
        }

        private LiteralControl __BuildControl__control39() { return new LiteralControl("</td><td>"); }
        private RadAjaxPanel __BuildControlNodeImagePanel() {
            RadAjaxPanel __ctrl = new RadAjaxPanel();
            this.NodeImagePanel = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.ID = "NodeImagePanel";
            ((IParserAccessor)(__ctrl)).AddParsedSubObject(this.__BuildControlImageComboBox());
            return __ctrl;
        }

        private RadComboBox __BuildControlImageComboBox() {
            RadComboBox __ctrl = new RadComboBox();
            this.ImageComboBox = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.ID = "ImageComboBox";
            __ctrl.Skin = "Metro";
            __ctrl.Width = new Unit(300, UnitType.Pixel);
            return __ctrl;
        }

        private LiteralControl __BuildControl__control46() { return new LiteralControl("</td></tr>\r\n<tr><td>"); }
        private Label __BuildControlLabel5() {
            Label __ctrl = new Label();
            this.Label5 = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.ID = "Label5";
            __ctrl.Text = "Password Strength Policy";
            return __ctrl;
        }

        private LiteralControl __BuildControl__control47() { return new LiteralControl("</td><td>"); }
        private RadAjaxPanel __BuildControlStrengthPolicyPanel() {
            RadAjaxPanel __ctrl = new RadAjaxPanel();
            this.StrengthPolicyPanel = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.ID = "StrengthPolicyPanel";
            ((IParserAccessor)(__ctrl)).AddParsedSubObject(this.__BuildControlPasswordStrengthComboBox());
            return __ctrl;
        }

        private RadComboBox __BuildControlPasswordStrengthComboBox() {
            RadComboBox __ctrl = new RadComboBox();
            this.PasswordStrengthComboBox = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.ID = "PasswordStrengthComboBox";
            __ctrl.Skin = "Metro";
            __ctrl.Width = new Unit(300, UnitType.Pixel);
            return __ctrl;
        }

        private LiteralControl __BuildControl__control52() { return new LiteralControl("</td></tr>\r\n<tr><td>"); }
        private Label __BuildControlLabel6() {
            Label __ctrl = new Label();
            this.Label6 = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.ID = "Label6";
            __ctrl.Text = "Password Generator";
            return __ctrl;
        }

        private LiteralControl __BuildControl__control53() { return new LiteralControl("</td><td>"); }
        private RadAjaxPanel __BuildControlPasswordGeneratorPanel() {
            RadAjaxPanel __ctrl = new RadAjaxPanel();
            this.PasswordGeneratorPanel = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.ID = "PasswordGeneratorPanel";
            ((IParserAccessor)(__ctrl)).AddParsedSubObject(this.__BuildControlPasswordGeneratorComboBox());
            return __ctrl;
        }

        private RadComboBox __BuildControlPasswordGeneratorComboBox() {
            RadComboBox __ctrl = new RadComboBox();
            this.PasswordGeneratorComboBox = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.ID = "PasswordGeneratorComboBox";
            __ctrl.Skin = "Metro";
            __ctrl.Width = new Unit(300, UnitType.Pixel);
            return __ctrl;
        }

        private LiteralControl __BuildControl__control58() { return new LiteralControl("</td></tr>\r\n<tr><td>"); }
        private Label __BuildControlLabel7() {
            Label __ctrl = new Label();
            this.Label7 = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.ID = "Label7";
            __ctrl.Text = "Code Page";
            return __ctrl;
        }

        private LiteralControl __BuildControl__control59() { return new LiteralControl("</td><td>"); }
        private RadAjaxPanel __BuildControlCodePagePanel() {
            RadAjaxPanel __ctrl = new RadAjaxPanel();
            this.CodePagePanel = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.ID = "CodePagePanel";
            ((IParserAccessor)(__ctrl)).AddParsedSubObject(this.__BuildControlCodePage());
            return __ctrl;
        }

        private RadComboBox __BuildControlCodePage() {
            RadComboBox __ctrl = new RadComboBox();
            this.CodePage = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.ID = "CodePage";
            __ctrl.Skin = "Metro";
            __ctrl.Width = new Unit(300, UnitType.Pixel);
            __ctrl.Items.Add(new RadComboBoxItem("Default", ""));
            __ctrl.Items.Add(new RadComboBoxItem("Unicode (UTF-8)", "65001"));
            __ctrl.Items.Add(new RadComboBoxItem("Western European (Windows)", "1252"));
            return __ctrl;
        }

        private LiteralControl __BuildControl__control208() { return new LiteralControl("</td></tr>\r\n<tr><td>"); }
        private Label __BuildControlLabel8() {
            Label __ctrl = new Label();
            this.Label8 = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.ID = "Label8";
            __ctrl.Text = "Authentication";
            return __ctrl;
        }

        private LiteralControl __BuildControl__control209() { return new LiteralControl("</td><td>"); }
        private RadAjaxPanel __BuildControlRadAjaxPanel1() {
            RadAjaxPanel __ctrl = new RadAjaxPanel();
            this.RadAjaxPanel1 = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.ID = "RadAjaxPanel1";
            ((IParserAccessor)(__ctrl)).AddParsedSubObject(this.__BuildControlAuthenticationType());
            return __ctrl;
        }

        private RadComboBox __BuildControlAuthenticationType() {
            RadComboBox __ctrl = new RadComboBox();
            this.AuthenticationType = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.ID = "AuthenticationType";
            __ctrl.Skin = "Metro";
            __ctrl.Width = new Unit(300, UnitType.Pixel);
            __ctrl.Items.Add(new RadComboBoxItem("No additional Authentication", "0"));
            __ctrl.Items.Add(new RadComboBoxItem("Use Active Directory Authentication", "1"));
            __ctrl.Items.Add(new RadComboBoxItem("Use Forms Based Authentication", "2"));
            return __ctrl;
        }

        private LiteralControl __BuildControl__control231() { return new LiteralControl("</td></tr>\r\n</table>\r\n</fieldset>\r\n<fieldset><legend class=\"title\">"); }
        private Image __BuildControlImage13() {
            Image __ctrl = new Image();
            this.Image13 = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.ID = "Image13";
            __ctrl.ImageUrl = "~/images/black-info-16.png";
            return __ctrl;
        }

        private LiteralControl __BuildControl__control232() { return new LiteralControl(" Password List Options</legend>\r\n"); }
        private HtmlGenericControl __BuildControlMarkAsPrivateDiv() {
            HtmlGenericControl __ctrl = new HtmlGenericControl("div");
            this.MarkAsPrivateDiv = __ctrl;
            __ctrl.ID = "MarkAsPrivateDiv";
            __ctrl.Visible = false;
            return __ctrl;
        }

        private LiteralControl __BuildControl__control236() { return new LiteralControl(""); }
        private CheckBox __BuildControlAllowExport() {
            CheckBox __ctrl = new CheckBox();
            this.AllowExport = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.ID = "AllowExport";
            __ctrl.Text = "Allow the Password List to be exported";
            return __ctrl;
        }

        private LiteralControl __BuildControl__control237() { return new LiteralControl(" "); }
        private Image __BuildControlAllowExportImage() {
            Image __ctrl = new Image();
            this.AllowExportImage = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.ID = "AllowExportImage";
            __ctrl.ImageUrl = "~/images/black-info-16.png";
            return __ctrl;
        }

        private LiteralControl __BuildControl__control238() { return new LiteralControl("<br />\r\n"); }
        private CheckBox __BuildControlTimeBasedAccessRequired() {
            CheckBox __ctrl = new CheckBox();
            this.TimeBasedAccessRequired = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.ID = "TimeBasedAccessRequired";
            __ctrl.Text = "Time Based Access required";
            return __ctrl;
        }

        private LiteralControl __BuildControl__control239() { return new LiteralControl(" "); }
        private Image __BuildControlImage3() {
            Image __ctrl = new Image();
            this.Image3 = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.ID = "Image3";
            __ctrl.ImageUrl = "~/images/black-info-16.png";
            return __ctrl;
        }

        private LiteralControl __BuildControl__control240() { return new LiteralControl("<br />\r\n"); }
        private CheckBox __BuildControlHandshakeApprovalRequired() {
            CheckBox __ctrl = new CheckBox();
            this.HandshakeApprovalRequired = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.ID = "HandshakeApprovalRequired";
            __ctrl.Text = "Handshake Approval required";
            return __ctrl;
        }

        private LiteralControl __BuildControl__control241() { return new LiteralControl(" "); }
        private Image __BuildControlImage4() {
            Image __ctrl = new Image();
            this.Image4 = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.ID = "Image4";
            __ctrl.ImageUrl = "~/images/black-info-16.png";
            return __ctrl;
        }

        private LiteralControl __BuildControl__control242() { return new LiteralControl("<br />\r\n"); }
        private CheckBox __BuildControlPasswordResetEnabled() {
            CheckBox __ctrl = new CheckBox();
            this.PasswordResetEnabled = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.ID = "PasswordResetEnabled";
            __ctrl.Text = "Enable Password Resets";
            return __ctrl;
        }

        private LiteralControl __BuildControl__control243() { return new LiteralControl(" "); }
        private Image __BuildControlImage5() {
            Image __ctrl = new Image();
            this.Image5 = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.ID = "Image5";
            __ctrl.ImageUrl = "~/images/black-info-16.png";
            return __ctrl;
        }

        private LiteralControl __BuildControl__control244() { return new LiteralControl("<br />\r\n"); }
        private CheckBox __BuildControlPreventPasswordReuseCheckBox() {
            CheckBox __ctrl = new CheckBox();
            this.PreventPasswordReuseCheckBox = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.ID = "PreventPasswordReuseCheckBox";
            __ctrl.Text = "Prevent the reuse of the last";
            return __ctrl;
        }

        private LiteralControl __BuildControl__control245() { return new LiteralControl(" "); }
        private TextBox __BuildControlPreventPasswordReuse() {
            TextBox __ctrl = new TextBox();
            this.PreventPasswordReuse = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.ID = "PreventPasswordReuse";
            __ctrl.Width = new Unit(30, UnitType.Pixel);
            __ctrl.MaxLength = 255;
            __ctrl.Text = "0";
            return __ctrl;
        }

        private LiteralControl __BuildControl__control246() { return new LiteralControl(" Passwords<br />\r\n"); }
        private CheckBox __BuildControlForcePasswordGenerator() {
            CheckBox __ctrl = new CheckBox();
            this.ForcePasswordGenerator = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.ID = "ForcePasswordGenerator";
            __ctrl.Text = "Passwords must be made with the Password Generator";
            return __ctrl;
        }

        private LiteralControl __BuildControl__control247() { return new LiteralControl("<br />\r\n"); }
        private CheckBox __BuildControlHidePasswords() {
            CheckBox __ctrl = new CheckBox();
            this.HidePasswords = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.ID = "HidePasswords";
            __ctrl.Text = "Hide Passwords from users with View rights";
            return __ctrl;
        }

        private LiteralControl __BuildControl__control248() { return new LiteralControl("<br />\r\n"); }
        private CheckBox __BuildControlShowGuide() {
            CheckBox __ctrl = new CheckBox();
            this.ShowGuide = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.ID = "ShowGuide";
            __ctrl.Text = "Show the Guide when the Password List is opened";
            return __ctrl;
        }

        private LiteralControl __BuildControl__control249() { return new LiteralControl("<br />\r\n"); }
        private CheckBox __BuildControlPreventDragDrop() {
            CheckBox __ctrl = new CheckBox();
            this.PreventDragDrop = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.ID = "PreventDragDrop";
            __ctrl.Text = "Prevent non-Admin users from dragging and dropping this Password List";
            return __ctrl;
        }

        private LiteralControl __BuildControl__control250() { return new LiteralControl(" "); }
        private Image __BuildControlImage12() {
            Image __ctrl = new Image();
            this.Image12 = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.ID = "Image12";
            __ctrl.ImageUrl = "~/images/black-info-16.png";
            return __ctrl;
        }

        private LiteralControl __BuildControl__control251() { return new LiteralControl("<br />\r\n"); }
        private CheckBox __BuildControlPreventBadPasswordUse() {
            CheckBox __ctrl = new CheckBox();
            this.PreventBadPasswordUse = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.ID = "PreventBadPasswordUse";
            __ctrl.Text = "Prevent the use of Bad Passwords";
            return __ctrl;
        }

        private LiteralControl __BuildControl__control252() { return new LiteralControl(" "); }
        private Image __BuildControlImage11() {
            Image __ctrl = new Image();
            this.Image11 = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.ID = "Image11";
            __ctrl.ImageUrl = "~/images/black-info-16.png";
            return __ctrl;
        }

        private LiteralControl __BuildControl__control253() { return new LiteralControl("<br />\r\n"); }
        private CheckBox __BuildControlProvideAccessReason() {
            CheckBox __ctrl = new CheckBox();
            this.ProvideAccessReason = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.ID = "ProvideAccessReason";
            __ctrl.Text = "Users must give a reason to access Passwords";
            return __ctrl;
        }

        private LiteralControl __BuildControl__control254() { return new LiteralControl("<br />\r\n"); }
        private CheckBox __BuildControlPreventExpiryDateModification() {
            CheckBox __ctrl = new CheckBox();
            this.PreventExpiryDateModification = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.ID = "PreventExpiryDateModification";
            __ctrl.Text = "Prevent the Expiry Date from being changed";
            return __ctrl;
        }

        private LiteralControl __BuildControl__control255() { return new LiteralControl("<br />\r\n"); }
        private CheckBox __BuildControlSetExpiryDateOption() {
            CheckBox __ctrl = new CheckBox();
            this.SetExpiryDateOption = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.ID = "SetExpiryDateOption";
            __ctrl.Text = "Set the Expiry Date of new Passwords to";
            __ctrl.InputAttributes["onclick"] = "SetExpiryDateClicked();";
            return __ctrl;
        }

        private LiteralControl __BuildControl__control256() { return new LiteralControl(" "); }
        private TextBox __BuildControlSetExpiryDate() {
            TextBox __ctrl = new TextBox();
            this.SetExpiryDate = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.ID = "SetExpiryDate";
            __ctrl.Width = new Unit(30, UnitType.Pixel);
            __ctrl.MaxLength = 255;
            __ctrl.Text = "0";
            return __ctrl;
        }

        private LiteralControl __BuildControl__control257() { return new LiteralControl(" Days<br />\r\n"); }
        private CheckBox __BuildControlExpiryDateResetOption() {
            CheckBox __ctrl = new CheckBox();
            this.ExpiryDateResetOption = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.ID = "ExpiryDateResetOption";
            __ctrl.Text = "Reset the Expiry Date when a Password changes to";
            __ctrl.InputAttributes["onclick"] = "ResetExpiryDateClicked();";
            return __ctrl;
        }

        private LiteralControl __BuildControl__control258() { return new LiteralControl(" "); }
        private TextBox __BuildControlResetExpiryDate() {
            TextBox __ctrl = new TextBox();
            this.ResetExpiryDate = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.ID = "ResetExpiryDate";
            __ctrl.Width = new Unit(30, UnitType.Pixel);
            __ctrl.MaxLength = 255;
            __ctrl.Text = "0";
            return __ctrl;
        }

        private LiteralControl __BuildControl__control259() { return new LiteralControl(" Days<br />\r\n"); }
        private CheckBox __BuildControlAuthenticationPerSession() {
            CheckBox __ctrl = new CheckBox();
            this.AuthenticationPerSession = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.ID = "AuthenticationPerSession";
            __ctrl.Text = "Authenticate once per session";
            return __ctrl;
        }

        private LiteralControl __BuildControl__control260() { return new LiteralControl(" "); }
        private Image __BuildControlImage9() {
            Image __ctrl = new Image();
            this.Image9 = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.ID = "Image9";
            __ctrl.ImageUrl = "~/images/black-info-16.png";
            return __ctrl;
        }

        private LiteralControl __BuildControl__control261() { return new LiteralControl("<br />\r\n"); }
        private CheckBox __BuildControlShowActiveDirectoryActions() {
            CheckBox __ctrl = new CheckBox();
            this.ShowActiveDirectoryActions = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.ID = "ShowActiveDirectoryActions";
            __ctrl.Text = "Show Active Directory actions";
            return __ctrl;
        }

        private LiteralControl __BuildControl__control262() { return new LiteralControl(" "); }
        private Image __BuildControlImage10() {
            Image __ctrl = new Image();
            this.Image10 = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.ID = "Image10";
            __ctrl.ImageUrl = "~/images/black-info-16.png";
            return __ctrl;
        }

        private LiteralControl __BuildControl__control263() { return new LiteralControl("\r\n</fieldset>\r\n<fieldset><legend class=\"title\">Templates and Permissions</legend>\r\nCopy the settings of the Template "); }
        private RadComboBox __BuildControlCopyTemplate() {
            RadComboBox __ctrl = new RadComboBox();
            this.CopyTemplate = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.ID = "CopyTemplate";
            __ctrl.Skin = "Metro";
            __ctrl.Width = new Unit(300, UnitType.Pixel);
            __ctrl.Items.Add(new RadComboBoxItem("None", ""));
            return __ctrl;
        }

        private LiteralControl __BuildControl__control266() { return new LiteralControl(" or of the Password List "); }
        private RadComboBox __BuildControlCopyPasswordList() {
            RadComboBox __ctrl = new RadComboBox();
            this.CopyPasswordList = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.ID = "CopyPasswordList";
            __ctrl.Skin = "Metro";
            __ctrl.Width = new Unit(300, UnitType.Pixel);
            __ctrl.Items.Add(new RadComboBoxItem("None", ""));
            return __ctrl;
        }

        private LiteralControl __BuildControl__control269() { return new LiteralControl("<br />\r\n"); }
        private CheckBox __BuildControlLinkToTemplate() {
            CheckBox __ctrl = new CheckBox();
            this.LinkToTemplate = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.ID = "LinkToTemplate";
            __ctrl.Text = "Link the Password List to the Template";
            return __ctrl;
        }

        private LiteralControl __BuildControl__control270() { return new LiteralControl(" "); }
        private Image __BuildControlImage15() {
            Image __ctrl = new Image();
            this.Image15 = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.ID = "Image15";
            __ctrl.ImageUrl = "~/images/black-info-16.png";
            return __ctrl;
        }

        private LiteralControl __BuildControl__control271() { return new LiteralControl("<br />\r\nCopy the permissions of the Template "); }
        private RadComboBox __BuildControlCopyPermissionsTemplate() {
            RadComboBox __ctrl = new RadComboBox();
            this.CopyPermissionsTemplate = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.ID = "CopyPermissionsTemplate";
            __ctrl.Skin = "Metro";
            __ctrl.Width = new Unit(300, UnitType.Pixel);
            __ctrl.Items.Add(new RadComboBoxItem("None", ""));
            return __ctrl;
        }

        private LiteralControl __BuildControl__control274() { return new LiteralControl(" or of the Password List "); }
        private RadComboBox __BuildControlCopyPermissionsPasswordList() {
            RadComboBox __ctrl = new RadComboBox();
            this.CopyPermissionsPasswordList = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.ID = "CopyPermissionsPasswordList";
            __ctrl.Skin = "Metro";
            __ctrl.Width = new Unit(300, UnitType.Pixel);
            __ctrl.Items.Add(new RadComboBoxItem("None", ""));
            return __ctrl;
        }

        private LiteralControl __BuildControl__control277() { return new LiteralControl("\r\n"); }
        private HtmlGenericControl __BuildControlPropPermissionsDiv2() {
            HtmlGenericControl __ctrl = new HtmlGenericControl("div");
            this.PropPermissionsDiv2 = __ctrl;
            __ctrl.ID = "PropPermissionsDiv2";
            __ctrl.Visible = false;
            ((IParserAccessor)(__ctrl)).AddParsedSubObject(new LiteralControl("Note: this Password List inherits its permissions from its upper-level Folder."));
            return __ctrl;
        }

        private LiteralControl __BuildControl__control280() { return new LiteralControl("\r\n</fieldset>\r\n<fieldset><legend class=\"title\">Password Resets</legend>"); }
        private LiteralControl __BuildControl__control281() { return new LiteralControl("\r\n<div>\r\n<div>"); }
        private Image __BuildControlAPR_Image() {
            Image __ctrl = new Image();
            this.APR_Image = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.ID = "APR_Image";
            __ctrl.ImageUrl = "~/images/red-info-16.png";
            __ctrl.Visible = false;
            return __ctrl;
        }

        private LiteralControl __BuildControl__control282() { return new LiteralControl(" "); }
        private Label __BuildControlAPR_Label() {
            Label __ctrl = new Label();
            this.APR_Label = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.ID = "APR_Label";
            __ctrl.Visible = false;
            return __ctrl;
        }

        private LiteralControl __BuildControl__control283() { return new LiteralControl(""); }
        private CheckBox __BuildControlEnablePasswordResetSchedule() {
            CheckBox __ctrl = new CheckBox();
            this.EnablePasswordResetSchedule = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.ID = "EnablePasswordResetSchedule";
            __ctrl.Text = "Reset the Passwords of the list daily at";
            return __ctrl;
        }

        private LiteralControl __BuildControl__control284() { return new LiteralControl(" "); }
        private RadComboBox __BuildControlAG_HourRadComboBox() {
            RadComboBox __ctrl = new RadComboBox();
            this.AG_HourRadComboBox = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.ID = "AG_HourRadComboBox";
            __ctrl.Skin = "Metro";
            __ctrl.Width = new Unit(45, UnitType.Pixel);
            __ctrl.Items.Add(new RadComboBoxItem("00", "00"));
            __ctrl.Items.Add(new RadComboBoxItem("01", "01"));
            __ctrl.Items.Add(new RadComboBoxItem("02", "02"));
            __ctrl.Items.Add(new RadComboBoxItem("03", "03"));
            __ctrl.Items.Add(new RadComboBoxItem("04", "04"));
            __ctrl.Items.Add(new RadComboBoxItem("05", "05"));
            __ctrl.Items.Add(new RadComboBoxItem("06", "06"));
            __ctrl.Items.Add(new RadComboBoxItem("07", "07"));
            __ctrl.Items.Add(new RadComboBoxItem("08", "08"));
            __ctrl.Items.Add(new RadComboBoxItem("09", "09"));
            __ctrl.Items.Add(new RadComboBoxItem("10", "10"));
            __ctrl.Items.Add(new RadComboBoxItem("11", "11"));
            __ctrl.Items.Add(new RadComboBoxItem("12", "12"));
            __ctrl.Items.Add(new RadComboBoxItem("13", "13"));
            __ctrl.Items.Add(new RadComboBoxItem("14", "14"));
            __ctrl.Items.Add(new RadComboBoxItem("15", "15"));
            __ctrl.Items.Add(new RadComboBoxItem("16", "16"));
            __ctrl.Items.Add(new RadComboBoxItem("17", "17"));
            __ctrl.Items.Add(new RadComboBoxItem("18", "18"));
            __ctrl.Items.Add(new RadComboBoxItem("19", "19"));
            __ctrl.Items.Add(new RadComboBoxItem("20", "20"));
            __ctrl.Items.Add(new RadComboBoxItem("21", "21"));
            __ctrl.Items.Add(new RadComboBoxItem("22", "22"));
            __ctrl.Items.Add(new RadComboBoxItem("23", "23"));
            return __ctrl;
        }

        private LiteralControl __BuildControl__control310() { return new LiteralControl("&nbsp;Hour&nbsp;"); }
        private RadComboBoxItem __BuildControl__control312() { return new RadComboBoxItem("00", "00"); }
        private RadComboBoxItem __BuildControl__control313() { return new RadComboBoxItem("01", "01"); }
        private RadComboBoxItem __BuildControl__control314() { return new RadComboBoxItem("02", "02"); }
        private RadComboBoxItem __BuildControl__control315() { return new RadComboBoxItem("03", "03"); }
        private RadComboBoxItem __BuildControl__control316() { return new RadComboBoxItem("04", "04"); }
        private RadComboBoxItem __BuildControl__control317() { return new RadComboBoxItem("05", "05"); }
        private RadComboBoxItem __BuildControl__control318() { return new RadComboBoxItem("06", "06"); }
        private RadComboBoxItem __BuildControl__control319() { return new RadComboBoxItem("07", "07"); }
        private RadComboBoxItem __BuildControl__control320() { return new RadComboBoxItem("08", "08"); }
        private RadComboBoxItem __BuildControl__control321() { return new RadComboBoxItem("09", "09"); }
        private RadComboBoxItem __BuildControl__control322() { return new RadComboBoxItem("10", "10"); }
        private RadComboBoxItem __BuildControl__control323() { return new RadComboBoxItem("11", "11"); }
        private RadComboBoxItem __BuildControl__control324() { return new RadComboBoxItem("12", "12"); }
        private RadComboBoxItem __BuildControl__control325() { return new RadComboBoxItem("13", "13"); }
        private RadComboBoxItem __BuildControl__control326() { return new RadComboBoxItem("14", "14"); }
        private RadComboBoxItem __BuildControl__control327() { return new RadComboBoxItem("15", "15"); }
        private RadComboBoxItem __BuildControl__control328() { return new RadComboBoxItem("16", "16"); }
        private RadComboBoxItem __BuildControl__control329() { return new RadComboBoxItem("17", "17"); }
        private RadComboBoxItem __BuildControl__control330() { return new RadComboBoxItem("18", "18"); }
        private RadComboBoxItem __BuildControl__control331() { return new RadComboBoxItem("19", "19"); }
        private RadComboBoxItem __BuildControl__control332() { return new RadComboBoxItem("20", "20"); }
        private RadComboBoxItem __BuildControl__control333() { return new RadComboBoxItem("21", "21"); }
        private RadComboBoxItem __BuildControl__control334() { return new RadComboBoxItem("22", "22"); }
        private RadComboBoxItem __BuildControl__control335() { return new RadComboBoxItem("23", "23"); }
        private RadComboBoxItem __BuildControl__control336() { return new RadComboBoxItem("24", "24"); }
        private RadComboBoxItem __BuildControl__control337() { return new RadComboBoxItem("25", "25"); }
        private RadComboBoxItem __BuildControl__control338() { return new RadComboBoxItem("26", "26"); }
        private RadComboBoxItem __BuildControl__control339() { return new RadComboBoxItem("27", "27"); }
        private RadComboBoxItem __BuildControl__control340() { return new RadComboBoxItem("28", "28"); }
        private RadComboBoxItem __BuildControl__control341() { return new RadComboBoxItem("29", "29"); }
        private RadComboBoxItem __BuildControl__control342() { return new RadComboBoxItem("30", "30"); }
        private RadComboBoxItem __BuildControl__control343() { return new RadComboBoxItem("31", "31"); }
        private RadComboBoxItem __BuildControl__control344() { return new RadComboBoxItem("32", "32"); }
        private RadComboBoxItem __BuildControl__control345() { return new RadComboBoxItem("33", "33"); }
        private RadComboBoxItem __BuildControl__control346() { return new RadComboBoxItem("34", "34"); }
        private RadComboBoxItem __BuildControl__control347() { return new RadComboBoxItem("35", "35"); }
        private RadComboBoxItem __BuildControl__control348() { return new RadComboBoxItem("36", "36"); }
        private RadComboBoxItem __BuildControl__control349() { return new RadComboBoxItem("37", "37"); }
        private RadComboBoxItem __BuildControl__control350() { return new RadComboBoxItem("38", "38"); }
        private RadComboBoxItem __BuildControl__control351() { return new RadComboBoxItem("39", "39"); }
        private RadComboBoxItem __BuildControl__control352() { return new RadComboBoxItem("40", "40"); }
        private RadComboBoxItem __BuildControl__control353() { return new RadComboBoxItem("41", "41"); }
        private RadComboBoxItem __BuildControl__control354() { return new RadComboBoxItem("42", "42"); }
        private RadComboBoxItem __BuildControl__control355() { return new RadComboBoxItem("43", "43"); }
        private RadComboBoxItem __BuildControl__control356() { return new RadComboBoxItem("44", "44"); }
        private RadComboBoxItem __BuildControl__control357() { return new RadComboBoxItem("45", "45"); }
        private RadComboBoxItem __BuildControl__control358() { return new RadComboBoxItem("46", "46"); }
        private RadComboBoxItem __BuildControl__control359() { return new RadComboBoxItem("47", "47"); }
        private RadComboBoxItem __BuildControl__control360() { return new RadComboBoxItem("48", "48"); }
        private RadComboBoxItem __BuildControl__control361() { return new RadComboBoxItem("49", "49"); }
        private RadComboBoxItem __BuildControl__control362() { return new RadComboBoxItem("50", "50"); }
        private RadComboBoxItem __BuildControl__control363() { return new RadComboBoxItem("51", "51"); }
        private RadComboBoxItem __BuildControl__control364() { return new RadComboBoxItem("52", "52"); }
        private RadComboBoxItem __BuildControl__control365() { return new RadComboBoxItem("53", "53"); }
        private RadComboBoxItem __BuildControl__control366() { return new RadComboBoxItem("54", "54"); }
        private RadComboBoxItem __BuildControl__control367() { return new RadComboBoxItem("55", "55"); }
        private RadComboBoxItem __BuildControl__control368() { return new RadComboBoxItem("56", "56"); }
        private RadComboBoxItem __BuildControl__control369() { return new RadComboBoxItem("57", "57"); }
        private RadComboBoxItem __BuildControl__control370() { return new RadComboBoxItem("58", "58"); }
        private RadComboBoxItem __BuildControl__control371() { return new RadComboBoxItem("59", "59"); }
    }
}
