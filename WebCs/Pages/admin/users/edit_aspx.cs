// The members of the generated class of ~/admin/users/edit.aspx that part 029's one piece (the tail of the Miscellaneous tab and the
// start of the Color Theme tab) lacks: the page skeleton (constructor, head, form, tab strip and multi-page, Save and Cancel), the
// User Details tab, the missing builders of the Miscellaneous tab and the rest of the Color Theme tab. The lost markup is rewritten plainly.
namespace ASP
{
    using System.Web.UI;
    using System.Web.UI.HtmlControls;
    using System.Web.UI.WebControls;
    using Telerik.Web.UI;
    using C = global::UserSettingControls;

    public partial class admin_users_edit_aspx
    {
        private static bool __initialized;
        private static object __fileDependencies;
        private static System.Reflection.MethodInfo __PageInspector_SetTraceDataMethod = System.Type.GetType("Microsoft.VisualStudio.Web.PageInspector.Runtime.WebForms.TraceHelpers, Microsoft.VisualStudio.Web.PageInspector.Tracing, Version=14.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", false)?.GetMethod("SetTraceData");

        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        public admin_users_edit_aspx()
        {
            this.AppRelativeVirtualPath = "~/admin/users/edit.aspx";
            if (!__initialized)
            {
                __fileDependencies = this.GetWrappedFileDependencies(new string[] { "~/admin/users/edit.aspx" });
                __initialized = true;
            }
            this.Server.ScriptTimeout = 30000000;
        }

        protected override bool SupportAutoEvents => false;

        private void __PageInspector_SetTraceData(params object[] parameters) => __PageInspector_SetTraceDataMethod?.Invoke(null, parameters);

        // ---------------- Miscellaneous tab: the builders its piece calls but does not hold ----------------

        private const string __Before = "\r\n                                <br /><br /><br />\r\n                                <strong>";
        private const string __After = "</strong>&nbsp;";
        private const string __Br = "<br />\r\n                                ";

        private LiteralControl __BuildControl__control147() => C.Text("\r\n                    <div style=\"padding: 15px;\">\r\n                                Please select which of the following miscellaneous options to enable for the user.\r\n                                <br /><br /><br />\r\n                                <strong>Password Visibility on Add/View/Edit Pages:</strong>&nbsp;");
        private Image __BuildControlPasswordVisibilityAlert() => this.PasswordVisibilityAlert = C.Alert(this, "PasswordVisibilityAlert", C.PolicyAlert);
        private LiteralControl __BuildControl__control148() => C.Text(__Br);
        private RadioButtonList __BuildControlPasswordVisibilityRadio() => this.PasswordVisibilityRadio = C.Radio(this, "PasswordVisibilityRadio", false, "Visible", "True", "Mask", "False");
        private LiteralControl __BuildControl__control152() => C.Text(__Before);
        private Label __BuildControlLabel11() => this.Label11 = new Label { ID = "Label11", Text = "Auto Generate New Password When Adding a New Record:" };
        private LiteralControl __BuildControl__control153() => C.Text(__After);
        private Image __BuildControlAutoGeneratePasswordAlert() => this.AutoGeneratePasswordAlert = C.Alert(this, "AutoGeneratePasswordAlert", C.PolicyAlert);
        private LiteralControl __BuildControl__control154() => C.Text(__Br);
        private RadioButtonList __BuildControlAutoGeneratePasswordsRadio() => this.AutoGeneratePasswordsRadio = C.Radio(this, "AutoGeneratePasswordsRadio", false, C.YesNo);
        private LiteralControl __BuildControl__control158() => C.Text(__Before);
        private Label __BuildControlLabel14() => this.Label14 = new Label { ID = "Label14", Text = "Remember the last search when returning to a Password List:" };
        private LiteralControl __BuildControl__control159() => C.Text(__After);
        private Image __BuildControlEnableSearchStickinessAlert() => this.EnableSearchStickinessAlert = C.Alert(this, "EnableSearchStickinessAlert", C.PolicyAlert);
        private LiteralControl __BuildControl__control160() => C.Text(__Br);
        private RadioButtonList __BuildControlEnableSearchStickiness() => this.EnableSearchStickiness = C.Radio(this, "EnableSearchStickiness", false, C.YesNo);
        private LiteralControl __BuildControl__control164() => C.Text(__Before);
        private Label __BuildControlLabel12() => this.Label12 = new Label { ID = "Label12", Text = "Show the Actions toolbar on Password Lists:" };
        private LiteralControl __BuildControl__control165() => C.Text(__After);
        private Image __BuildControlShowActionsToolbarAlert() => this.ShowActionsToolbarAlert = C.Alert(this, "ShowActionsToolbarAlert", C.PolicyAlert);
        private LiteralControl __BuildControl__control166() => C.Text(__Br);
        private RadioButtonList __BuildControlShowActionsToolbar() => this.ShowActionsToolbar = C.Radio(this, "ShowActionsToolbar", false, C.YesNo);
        private LiteralControl __BuildControl__control171() => C.Text(__Before);
        private Label __BuildControlLabel18() => this.Label18 = new Label { ID = "Label18", Text = "Navigation Menu Type:" };
        private LiteralControl __BuildControl__control172() => C.Text(__After);
        private Image __BuildControlNavigationMenuTypeAlert() => this.NavigationMenuTypeAlert = C.Alert(this, "NavigationMenuTypeAlert", C.PolicyAlert);
        private LiteralControl __BuildControl__control173() => C.Text(__Br);
        private RadioButtonList __BuildControlNavigationMenuType() => this.NavigationMenuType = C.Radio(this, "NavigationMenuType", false, "System Default", "", "Vertical", "V", "Horizontal", "H");
        private LiteralControl __BuildControl__control178() => C.Text(__Before);
        private Label __BuildControlLabel15() => this.Label15 = new Label { ID = "Label15", Text = "Click to open the Navigation Menu (rather than hovering over it):" };
        private LiteralControl __BuildControl__control179() => C.Text(__After);
        private Image __BuildControlClickToOpenNavMenuAlert() => this.ClickToOpenNavMenuAlert = C.Alert(this, "ClickToOpenNavMenuAlert", C.PolicyAlert);
        private LiteralControl __BuildControl__control180() => C.Text(__Br);
        private RadioButtonList __BuildControlClickToOpenNavMenu() => this.ClickToOpenNavMenu = C.Radio(this, "ClickToOpenNavMenu", false, C.YesNo);
        private LiteralControl __BuildControl__control184() => C.Text(__Before);
        private Label __BuildControlLabel9() => this.Label9 = new Label { ID = "Label9", Text = "Sort order of the Password List grids:" };
        private LiteralControl __BuildControl__control185() => C.Text(__After);
        private Image __BuildControlSortPasswordListGridsAlert() => this.SortPasswordListGridsAlert = C.Alert(this, "SortPasswordListGridsAlert", C.PolicyAlert);
        private LiteralControl __BuildControl__control186() => C.Text(__Br);
        private RadComboBox __BuildControlSortPasswordListGrids() => this.SortPasswordListGrids = C.Combo(this, "SortPasswordListGrids", false, 420, C.PasswordListSorts);
        private LiteralControl __BuildControl__control205() => C.Text(__Before);
        private Label __BuildControlLabel10() => this.Label10 = new Label { ID = "Label10", Text = "Sort order of the Home Page and Folder grids:" };
        private LiteralControl __BuildControl__control206() => C.Text(__After);
        private Image __BuildControlSortHomeFolderGridsAlert() => this.SortHomeFolderGridsAlert = C.Alert(this, "SortHomeFolderGridsAlert", C.PolicyAlert);
        private LiteralControl __BuildControl__control207() => C.Text(__Br);
        private RadComboBox __BuildControlSortHomeFolderGrids() => this.SortHomeFolderGrids = C.Combo(this, "SortHomeFolderGrids", false, 420, C.HomeFolderSorts);
        private LiteralControl __BuildControl__control216() => C.Text(__Before);
        private Label __BuildControlLabel13() => this.Label13 = new Label { ID = "Label13", Text = "When creating new Shared Password Lists, base the settings on the following Template's settings:" };
        private LiteralControl __BuildControl__control217() => C.Text(__After);

        // ---------------- User Details and Color Theme tabs ----------------

        private RadPageView __BuildControlUserDetailsPage()
        {
            var @__ctrl = new RadPageView { ID = "UserDetailsPage" };
            this.UserDetailsPage = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            IParserAccessor @__parser = @__ctrl;
            foreach (Control c in new Control[] {
                C.Text("\r\n                    <div style=\"padding: 15px;\">\r\n                        <table>\r\n                            <tr><td style=\"height: 30px; width: 150px;\">User ID:</td><td>"),
                this.UserIDLabel = new Label { ID = "UserIDLabel", Font = { Bold = true } },
                C.Text("</td></tr>\r\n                            <tr><td style=\"height: 30px;\">First Name:</td><td>"), this.FirstName = C.TextBox(this, "FirstName", 300, 50),
                C.Text("</td></tr>\r\n                            <tr><td style=\"height: 30px;\">Surname:</td><td>"), this.Surname = C.TextBox(this, "Surname", 300, 50),
                C.Text("</td></tr>\r\n                            <tr><td style=\"height: 30px;\">Email Address:</td><td>"), this.EmailAddress = C.TextBox(this, "EmailAddress", 300, 100),
                C.Text("</td></tr>\r\n                            <tr><td style=\"height: 30px;\">Account Enabled:</td><td>"), this.AccountEnabled = C.Radio(this, "AccountEnabled", false, C.YesNo),
                C.Text("</td></tr>\r\n                        </table>\r\n                    </div>\r\n                ") })
                @__parser.AddParsedSubObject(c);
            return @__ctrl;
        }

        private RadPageView __BuildControlColorThemePage()
        {
            var @__ctrl = new RadPageView { ID = "ColorThemePage" };
            this.ColorThemePage = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            IParserAccessor @__parser = @__ctrl;
            foreach (Control c in new Control[] {
                this.__BuildControl__control232(), this.__BuildControlChooseColorTheme(), this.__BuildControl__control236(), this.__BuildControlColorThemeAlert1(), C.Text("<br /><br />\r\n                                            "),
                this.BaseColorPicker = new RadColorPicker { ID = "BaseColorPicker" },
                C.Text("\r\n                                        </fieldset>\r\n                                    </td>\r\n                                    <td style=\"vertical-align: top;\">\r\n                                        <fieldset style=\"width: 400px; height: 310px;\">\r\n                                            <legend class=\"title\">Background Color</legend>\r\n                                            Please select the page Background Color.<br /><br />\r\n                                            "),
                this.BackgroundColorPicker = new RadColorPicker { ID = "BackgroundColorPicker" },
                C.Text("\r\n                                        </fieldset>\r\n                                    </td>\r\n                                </tr>\r\n                            </table>\r\n                        </div>\r\n                ") })
                @__parser.AddParsedSubObject(c);
            return @__ctrl;
        }

        // ---------------- Page skeleton ----------------

        private HtmlHead __BuildControlHead1()
        {
            var @__ctrl = new HtmlHead("head") { ID = "Head1" };
            this.Head1 = @__ctrl;
            var link = new HtmlLink { Href = "~/App_Themes/stylesheet-7721.css" };
            link.Attributes["rel"] = "stylesheet";
            link.Attributes["type"] = "text/css";
            IParserAccessor @__parser = @__ctrl;
            @__parser.AddParsedSubObject(link);
            @__parser.AddParsedSubObject(new HtmlTitle());
            @__parser.AddParsedSubObject(this.litHead = new Literal { ID = "litHead" });
            return @__ctrl;
        }

        private HtmlForm __BuildControlform1()
        {
            var @__ctrl = new HtmlForm { ID = "form1" };
            this.form1 = @__ctrl;
            var tabs = new RadTabStrip { ID = "RadTabStrip1", Skin = "Metro", MultiPageID = "RadMultiPage1", SelectedIndex = 0, CausesValidation = false };
            this.RadTabStrip1 = tabs;
            foreach (string text in new[] { "User Details", "Miscellaneous", "Color Theme" }) tabs.Tabs.Add(new RadTab { Text = text });
            var pages = new RadMultiPage { ID = "RadMultiPage1", SelectedIndex = 0, CssClass = "multiPage" };
            this.RadMultiPage1 = pages;
            foreach (Control c in new Control[] { this.__BuildControlUserDetailsPage(), this.__BuildControlMiscellaneousPage(), this.__BuildControl__control231(), this.__BuildControlColorThemePage() })
                ((IParserAccessor)pages).AddParsedSubObject(c);
            this.SaveButton = new LinkButton { ID = "SaveButton", CssClass = "stLink2", Text = "Save" };
            this.CancelButton = new LinkButton { ID = "CancelButton", CssClass = "stLink2", Text = "Cancel", CausesValidation = false };
            IParserAccessor @__parser = @__ctrl;
            foreach (Control c in new Control[] {
                C.Text("\r\n        "), this.RadScriptManager1 = new RadScriptManager { ID = "RadScriptManager1", AsyncPostBackTimeout = 3600 },
                C.Text("\r\n        <div id=\"outerPageContainer\" class=\"outerPageContainer\">\r\n            <div id=\"paddingContainer\" class=\"paddingContainer mainPanel\">\r\n                <div class=\"title\">Edit User Account</div>\r\n                "),
                tabs, pages, C.Text("\r\n                <div style=\"padding-top: 10px; text-align: right;\">\r\n                    "), this.SaveButton, C.Text("\r\n                    "), this.CancelButton,
                C.Text("\r\n                </div>\r\n            </div>\r\n        </div>\r\n    ") })
                @__parser.AddParsedSubObject(c);
            return @__ctrl;
        }

        private void __BuildControlTree(admin_users_edit_aspx @__ctrl)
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

        public override int GetTypeHashCode() => 1402863791;

        public override void ProcessRequest(System.Web.HttpContext context) => base.ProcessRequest(context);
    }
}
