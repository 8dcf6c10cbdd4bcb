// The members of the generated class of ~/preferences/default.aspx that none of part 015's four pieces holds: the page skeleton
// (constructor, head, form, control tree) and the missing builders (Home Page tab, Miscellaneous, Color Theme, Authentication
// Options and Mobile Access tabs, the literals between them). The lost markup is rewritten plainly, with the controls the code-behind uses.
namespace ASP
{
    using System.Web.UI;
    using System.Web.UI.HtmlControls;
    using System.Web.UI.WebControls;
    using Telerik.Web.UI;
    using C = global::UserSettingControls;

    public partial class preferences_default_aspx : System.Web.SessionState.IRequiresSessionState
    {
        private static bool __initialized;
        private static object __fileDependencies;
        private static System.Reflection.MethodInfo __PageInspector_SetTraceDataMethod = System.Type.GetType("Microsoft.VisualStudio.Web.PageInspector.Runtime.WebForms.TraceHelpers, Microsoft.VisualStudio.Web.PageInspector.Tracing, Version=14.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", false)?.GetMethod("SetTraceData");

        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        public preferences_default_aspx()
        {
            this.AppRelativeVirtualPath = "~/preferences/default.aspx";
            if (!__initialized)
            {
                __fileDependencies = this.GetWrappedFileDependencies(new string[] { "~/preferences/default.aspx" });
                __initialized = true;
            }
            this.Server.ScriptTimeout = 30000000;
        }

        protected override bool SupportAutoEvents => false;

        private void __PageInspector_SetTraceData(params object[] parameters) => __PageInspector_SetTraceDataMethod?.Invoke(null, parameters);

        private HtmlHead __BuildControlHead1()
        {
            var @__ctrl = new HtmlHead("head") { ID = "Head1" };
            this.Head1 = @__ctrl;
            var link = new HtmlLink { Href = "~/App_Themes/stylesheet-7721.css" };
            link.Attributes["rel"] = "stylesheet";
            link.Attributes["type"] = "text/css";
            this.litHead = new Literal { ID = "litHead" };
            IParserAccessor @__parser = @__ctrl;
            @__parser.AddParsedSubObject(link);
            @__parser.AddParsedSubObject(C.Text("\r\n<script type=\"text/javascript\" src=\"/App_JScript/jquery-1.9.1.min.js\"></script>\r\n"));
            @__parser.AddParsedSubObject(new HtmlTitle { Text = "Preferences" });
            @__parser.AddParsedSubObject(this.litHead);
            @__parser.AddParsedSubObject(C.Text("\r\n<script type=\"text/javascript\">\r\n    function checkPageValid() { return typeof (Page_ClientValidate) != 'function' || Page_ClientValidate(); }\r\n</script>\r\n"));
            return @__ctrl;
        }

        private RadTab __BuildControl__control94()
        {
            var @__ctrl = new RadTab();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "Home Page";
            return @__ctrl;
        }

        // ---------------- Miscellaneous tab: after the auto-generate label, the options the user account page (029) shows too ----------------

        private static string __Option(string label) => "\r\n                                <br /><br />\r\n                                <strong>" + label + "</strong>&nbsp;";

        private RadPageView __BuildControlMiscellaneousPage()
        {
            var @__ctrl = new RadPageView { ID = "MiscellaneousPage" };
            this.MiscellaneousPage = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            IParserAccessor @__parser = @__ctrl;
            foreach (Control c in new Control[] {
                this.__BuildControl__control121(), this.__BuildControlPasswordVisibilityAlert(), this.__BuildControl__control122(), this.__BuildControlRadioButtonList1(),
                this.__BuildControl__control126(), this.__BuildControlLabel1(), this.__BuildControl__control127(), this.__BuildControlAutoGeneratePasswordAlert(), C.Text("<br />"),
                this.AutoGeneratePasswordsRadio = C.Radio(this, "AutoGeneratePasswordsRadio", false, C.YesNo),
                C.Text(__Option("Remember the last search when returning to a Password List:")), this.EnableSearchStickinessAlert = C.Alert(this, "EnableSearchStickinessAlert", C.AdminAlert), C.Text("<br />"),
                this.EnableSearchStickiness = C.Radio(this, "EnableSearchStickiness", false, C.YesNo),
                C.Text(__Option("Show the Actions toolbar on Password Lists:")), this.ShowActionsToolbarAlert = C.Alert(this, "ShowActionsToolbarAlert", C.AdminAlert), C.Text("<br />"),
                this.ShowActionsToolbar = C.Radio(this, "ShowActionsToolbar", false, C.YesNo),
                C.Text(__Option("Navigation Menu Type:")), this.NavigationMenuTypeAlert = C.Alert(this, "NavigationMenuTypeAlert", C.AdminAlert), C.Text("<br />"),
                this.NavigationMenuType = C.Radio(this, "NavigationMenuType", false, "System Default", "", "Vertical", "V", "Horizontal", "H"),
                C.Text(__Option("Click to open the Navigation Menu (rather than hovering over it):")), this.ClickToOpenNavMenuAlert = C.Alert(this, "ClickToOpenNavMenuAlert", C.AdminAlert), C.Text("<br />"),
                this.ClickToOpenNavMenu = C.Radio(this, "ClickToOpenNavMenu", false, C.YesNo),
                C.Text(__Option("Sort order of the Password List grids:")), this.SortPasswordListGridsAlert = C.Alert(this, "SortPasswordListGridsAlert", C.AdminAlert), C.Text("<br />"),
                this.SortPasswordListGrids = C.Combo(this, "SortPasswordListGrids", false, 420, C.PasswordListSorts),
                C.Text(__Option("Sort order of the Home Page and Folder grids:")), this.SortHomeFolderGridsAlert = C.Alert(this, "SortHomeFolderGridsAlert", C.AdminAlert), C.Text("<br />"),
                this.SortHomeFolderGrids = C.Combo(this, "SortHomeFolderGrids", false, 420, C.HomeFolderSorts),
                C.Text(__Option("When creating new Shared Password Lists, base the settings on the following Template's settings:")),
                this.DefaultPasswordListTemplateAlert = C.Alert(this, "DefaultPasswordListTemplateAlert", C.AdminAlert), C.Text("<br />"),
                this.DefaultPasswordListTemplate = C.Combo(this, "DefaultPasswordListTemplate", false, 420, "Do not use template", "0"),
                C.Text(__Option("When creating new Shared Password Lists, base the permissions on the following Template's permissions:")),
                this.DefaultPasswordListTemplatePermissionsAlert = C.Alert(this, "DefaultPasswordListTemplatePermissionsAlert", C.AdminAlert), C.Text("<br />"),
                this.DefaultPasswordListTemplatePermissions = C.Combo(this, "DefaultPasswordListTemplatePermissions", false, 420, "Do not use template", "0"),
                C.Text(__Option("Locale (Date Format):")), this.LocaleAlert = C.Alert(this, "LocaleAlert", C.AdminAlert), C.Text("<br />"),
                this.LocaleComboBox = C.Combo(this, "LocaleComboBox", false, 420, "System Default", ""),
                C.Text("\r\n                            </div>\r\n                        ") })
                @__parser.AddParsedSubObject(c);
            return @__ctrl;
        }

        private LiteralControl __BuildControl__control205() => C.Text("\r\n                        <!-- End of Miscellaneous Tab -->\r\n                        <!-- Beginning of Color Theme Tab -->\r\n                        ");

        private RadPageView __BuildControlColorThemePage()
        {
            var @__ctrl = new RadPageView { ID = "ColorThemePage" };
            this.ColorThemePage = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            IParserAccessor @__parser = @__ctrl;
            foreach (Control c in new Control[] {
                C.Text("\r\n                            <div style=\"padding: 15px;\">\r\n                                <strong>Use the System Wide color theme, or choose your own:</strong>&nbsp;"),
                this.ColorThemeAlert1 = C.Alert(this, "ColorThemeAlert1", C.AdminAlert), C.Text("<br />"),
                this.ChooseColorTheme = C.Radio(this, "ChooseColorTheme", true, "System Wide", "SystemWide", "Choose My Own", "MyOwn"),
                C.Text("\r\n                                <br /><strong>Base Color:</strong><br />"), this.BaseColorPicker = new RadColorPicker { ID = "BaseColorPicker" },
                C.Text("\r\n                                <br /><strong>Background Color:</strong><br />"), this.BackgroundColorPicker = new RadColorPicker { ID = "BackgroundColorPicker" },
                C.Text("\r\n                            </div>\r\n                        ") })
                @__parser.AddParsedSubObject(c);
            return @__ctrl;
        }

        private LiteralControl __BuildControl__control263() => C.Text("\r\n                        <!-- End of Color Theme Tab -->\r\n                        <!-- Beginning of Authentication Options Tab -->\r\n                        ");

        // ---------------- Authentication Options tab ----------------

        private LiteralControl __BuildControl__control297() => C.Text("\r\n                                    <fieldset style=\"width: 900px; height: 100%;\">\r\n                                    <legend>One-Time Password Settings</legend>\r\n                                        <div style=\"padding: 10px;\">\r\n                                            <table><tr><td style=\"vertical-align: top;\">\r\n                                            <strong>One-Time Password Type:</strong><br />");
        private LiteralControl __BuildControl__control302() => C.Text("<br /><br />\r\n                                            <strong>TOTP Time Step (seconds):</strong><br />");
        private LiteralControl __BuildControl__control303() => C.Text("<br /><br />\r\n                                            <strong>TOTP Allowed Clock Drift (steps):</strong><br />");
        private LiteralControl __BuildControl__control304() => C.Text("<br /><br />\r\n                                            <strong>HOTP Counter:</strong><br />");
        private LiteralControl __BuildControl__control305() => C.Text("<br /><br />\r\n                                            <strong>HOTP Digits:</strong><br />");
        private LiteralControl __BuildControl__control306() => C.Text("<br /><br />\r\n                                            ");

        private RadComboBox __BuildControlOTPType() => this.OTPType = C.Combo(this, "OTPType", false, 200, "Time-based (TOTP)", "TOTP", "Counter-based (HOTP)", "HOTP");
        private TextBox __BuildControlTOTPTimeStep() => this.TOTPTimeStep = C.TextBox(this, "TOTPTimeStep", 200, 10);
        private TextBox __BuildControlTOTPClockDrift() => this.TOTPClockDrift = C.TextBox(this, "TOTPClockDrift", 200, 10);
        private TextBox __BuildControlHOTPUserCounter() => this.HOTPUserCounter = C.TextBox(this, "HOTPUserCounter", 200, 10);
        private TextBox __BuildControlHOTPOTPDigits() => this.HOTPOTPDigits = C.TextBox(this, "HOTPOTPDigits", 200, 2);

        private HtmlGenericControl __BuildControlSafeNetSettings()
        {
            var @__ctrl = new HtmlGenericControl("div") { ID = "SafeNetSettings" };
            this.SafeNetSettings = @__ctrl;
            @__ctrl.Attributes["style"] = "display: block;";
            IParserAccessor @__parser = @__ctrl;
            @__parser.AddParsedSubObject(this.__BuildControl__control326());
            @__parser.AddParsedSubObject(this.SafeNetUsername = C.TextBox(this, "SafeNetUsername", 200, 100));
            @__parser.AddParsedSubObject(C.Text("\r\n                                        </div>\r\n                                    </fieldset>\r\n                                "));
            return @__ctrl;
        }

        private RadPageView __BuildControlAuthenticationOptionsPage()
        {
            var @__ctrl = new RadPageView { ID = "AuthenticationOptionsPage" };
            this.AuthenticationOptionsPage = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            IParserAccessor @__parser = @__ctrl;
            foreach (Control c in new Control[] {
                C.Text("\r\n                            <div style=\"padding: 15px;\">\r\n                                Please specify the details of the authentication methods that apply to you.<br /><br />\r\n                                "),
                this.__BuildControlOneTimePasswordSettings(), this.__BuildControl__control313(), this.__BuildControlRADIUSSettings(), this.__BuildControl__control316(),
                this.__BuildControlSecurIDSettings(), this.__BuildControl__control319(), this.__BuildControlAuthAnvilSettings(), this.__BuildControl__control322(),
                this.__BuildControlDuoSecuritySettings(), this.__BuildControl__control325(), this.__BuildControlSafeNetSettings(),
                C.Text("\r\n                            </div>\r\n                        ") })
                @__parser.AddParsedSubObject(c);
            return @__ctrl;
        }

        private LiteralControl __BuildControl__control345() => C.Text("\r\n                        <!-- End of Authentication Options Tab -->\r\n                        <!-- Beginning of Mobile Access Options Tab -->\r\n                        ");

        private RadPageView __BuildControlMobileAccessPage()
        {
            var @__ctrl = new RadPageView { ID = "MobileAccessPage" };
            this.MobileAccessPage = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            IParserAccessor @__parser = @__ctrl;
            foreach (Control c in new Control[] {
                C.Text("\r\n                            <div style=\"padding: 15px;\">\r\n                                <strong>Number of search records to return on the mobile client:</strong><br />"),
                this.MobileMaxRecords = C.TextBox(this, "MobileMaxRecords", 150, 10),
                C.Text("<br /><br />\r\n                                <strong>Mobile Access PIN (digits only):</strong><br />"),
                this.MobileAccessPin = C.TextBox(this, "MobileAccessPin", 150, 20),
                C.Text("\r\n                            </div>\r\n                        ") })
                @__parser.AddParsedSubObject(c);
            return @__ctrl;
        }

        private LiteralControl __BuildControl__control363() => C.Text("\r\n                        <!-- End of Mobile Access Options Tab -->\r\n                        <!-- Beginning of Browser Extension Tab -->\r\n                        ");
        private LiteralControl __BuildControl__control364() => C.Text("\r\n                            ");

        private HtmlGenericControl __BuildControlDiv1()
        {
            var @__ctrl = new HtmlGenericControl("div") { ID = "Div1" };
            this.Div1 = @__ctrl;
            @__ctrl.Attributes["style"] = "padding: 15px;";
            ((IParserAccessor)@__ctrl).AddParsedSubObject(C.Text("Settings for the Browser Extension, when you use it with this site."));
            return @__ctrl;
        }

        // ---------------- Page skeleton ----------------

        private HtmlForm __BuildControlform1()
        {
            var @__ctrl = new HtmlForm { ID = "form1" };
            this.form1 = @__ctrl;
            this.RadScriptManager1 = new RadScriptManager { ID = "RadScriptManager1", AsyncPostBackTimeout = 3600 };
            this.ValidationSummary1 = new ValidationSummary { ID = "ValidationSummary1", ShowMessageBox = true, ShowSummary = false };
            IParserAccessor @__parser = @__ctrl;
            foreach (Control c in new Control[] {
                C.Text("\r\n        "), this.RadScriptManager1,
                C.Text("\r\n        <div id=\"outerPageContainer\" class=\"outerPageContainer\">\r\n            <div id=\"paddingContainer\" class=\"paddingContainer mainPanel\">\r\n                <div class=\"title\">Preferences</div>\r\n                "),
                this.__BuildControlRadTabStrip1(), this.__BuildControl__control101(), this.__BuildControlRadMultiPage1(),
                this.__BuildControl__control411(), this.__BuildControlSaveButton(), this.__BuildControl__control413(), this.__BuildControlSaveCloseButton(), this.__BuildControl__control415(),
                this.__BuildControlRegularExpressionValidator1(), this.__BuildControl__control416(), this.__BuildControlRegularExpressionValidator2(), this.__BuildControl__control417(),
                this.__BuildControlRegularExpressionValidator3(), this.__BuildControl__control418(), this.__BuildControlRegularExpressionValidator4(), this.__BuildControl__control419(),
                this.__BuildControlRegularExpressionValidator5(), this.__BuildControl__control420(), this.ValidationSummary1, C.Text("\r\n    ") })
                @__parser.AddParsedSubObject(c);
            return @__ctrl;
        }

        private void __BuildControlTree(preferences_default_aspx @__ctrl)
        {
            IParserAccessor @__parser = @__ctrl;
            @__parser.AddParsedSubObject(C.Text("\r\n<!DOCTYPE html>\r\n\r\n<html xmlns=\"http://www.w3.org/1999/xhtml\">\r\n"));
            @__parser.AddParsedSubObject(this.__BuildControlHead1());
            @__parser.AddParsedSubObject(C.Text("\r\n<body>\r\n    "));
            @__parser.AddParsedSubObject(this.__BuildControlform1());
            @__parser.AddParsedSubObject(C.Text("\r\n</body>\r\n</html>\r\n"));
        }

        protected override void FrameworkInitialize()
        {
            base.FrameworkInitialize();
            this.__BuildControlTree(this);
            this.AddWrappedFileDependencies(__fileDependencies);
            this.Request.ValidateInput();
        }

        public override int GetTypeHashCode() => 1520451370;

        public override void ProcessRequest(System.Web.HttpContext context) => base.ProcessRequest(context);
    }
}
