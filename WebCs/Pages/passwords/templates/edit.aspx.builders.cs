// The members of the generated page class ASP.passwords_templates_edit_aspx (part 028) that its four fragments call
// and no fragment holds: the page skeleton (FrameworkInitialize, control tree, form with tab strip, multi-page, Save button
// and validators, GetTypeHashCode, ProcessRequest) and the builders of the controls, literals and items of both tabs, written plainly.
using System;
using System.Web.UI;
using System.Web.UI.HtmlControls;
using System.Web.UI.WebControls;
using Telerik.Web.UI;

namespace ASP
{
    public partial class passwords_templates_edit_aspx : System.Web.SessionState.IRequiresSessionState
    {
        [System.Diagnostics.DebuggerNonUserCode]
        protected override void FrameworkInitialize()
        {
            base.FrameworkInitialize();
            this.SetStringResourcePointer(passwords_templates_edit_aspx.__stringResource, 0);
            this.__BuildControlTree(this);
            this.AddWrappedFileDependencies(passwords_templates_edit_aspx.__fileDependencies);
        }

        [System.Diagnostics.DebuggerNonUserCode]
        public override int GetTypeHashCode() => 1702931582;

        [System.Diagnostics.DebuggerNonUserCode]
        public override void ProcessRequest(System.Web.HttpContext context) => base.ProcessRequest(context);

        private void __BuildControlTree(passwords_templates_edit_aspx __ctrl)
        {
            IParserAccessor __parser = __ctrl;
            __parser.AddParsedSubObject(this.__BuildControl__control2());
            __parser.AddParsedSubObject(this.__BuildControlHead1());
            __parser.AddParsedSubObject(this.__BuildControl__control7());
            __parser.AddParsedSubObject(this.__BuildControlform1());
            __parser.AddParsedSubObject(__Lit("\r\n</body>\r\n</html>\r\n"));
        }

        private HtmlForm __BuildControlform1()
        {
            HtmlForm __ctrl = this.form1 = new HtmlForm();
            __ctrl.ID = "form1";
            IParserAccessor __parser = __ctrl;
            __parser.AddParsedSubObject(this.__BuildControl__control8());
            __parser.AddParsedSubObject(this.RadScriptManager1 = new RadScriptManager { ID = "RadScriptManager1" });
            __parser.AddParsedSubObject(__Lit("<div class=\"mainPanel\" style=\"padding: 10px;\"><div class=\"title\">Edit Password List Template</div>"));
            RadTabStrip tabs = this.RadTabStrip1 = new RadTabStrip { ID = "RadTabStrip1", Skin = "Metro", MultiPageID = "RadMultiPage1", SelectedIndex = 0 };
            tabs.Tabs.Add(new RadTab { Text = "Password List Details" });
            tabs.Tabs.Add(new RadTab { Text = "Customize Fields" });
            __parser.AddParsedSubObject(tabs);
            RadMultiPage pages = this.RadMultiPage1 = new RadMultiPage { ID = "RadMultiPage1", SelectedIndex = 0 };
            IParserAccessor __pages = pages;
            __pages.AddParsedSubObject(this.__BuildControlPasswordListDetailsPage());
            __pages.AddParsedSubObject(this.__BuildControl__control349());
            __pages.AddParsedSubObject(this.__BuildControlCustomizeFieldsPage());
            __parser.AddParsedSubObject(pages);
            __parser.AddParsedSubObject(__Lit("<div style=\"padding: 10px;\">"));
            Button save = this.SaveButton = new Button { ID = "SaveButton", Text = "Save" };
            save.Click += this.SaveButton_Click;
            __parser.AddParsedSubObject(save);
            __parser.AddParsedSubObject(new RequiredFieldValidator { ID = "PasswordListValidator", ControlToValidate = "PasswordList", ErrorMessage = " Please specify a Template Name.", ForeColor = System.Drawing.Color.Red });
            foreach (string box in new[] { "PreventPasswordReuse", "SetExpiryDate", "ResetExpiryDate", "AddDaysToExpiryDate" })
                __parser.AddParsedSubObject(new CompareValidator { ID = box + "Validator", ControlToValidate = box, Type = ValidationDataType.Integer, Operator = ValidationCompareOperator.DataTypeCheck, ErrorMessage = " Please specify a whole number of days or passwords.", ForeColor = System.Drawing.Color.Red });
            __parser.AddParsedSubObject(__Lit("</div></div>\r\n"));
            return __ctrl;
        }

        // ---- plain control makers used by the builders below ----
        private LiteralControl __Lit(string text) => new LiteralControl(text);

        private T __Make<T>(T ctrl, string id) where T : Control
        {
            ctrl.ApplyStyleSheetSkin(this);
            ctrl.ID = id;
            return ctrl;
        }

        private CheckBox __Check(string id, string text = "", bool isChecked = false) => __Make(new CheckBox { Text = text, Checked = isChecked }, id);

        private TextBox __Text(string id, int width, string text = "") => __Make(new TextBox { Width = Unit.Pixel(width), MaxLength = 255, Text = text }, id);

        private Image __Image(string id, string toolTip) => __Make(new Image { ImageUrl = "~/images/black-info-16.png", ToolTip = toolTip }, id);

        private Label __Label(string id, string text) => __Make(new Label { Text = text }, id);

        private RadComboBox __Combo(string id, int width, params RadComboBoxItem[] items)
        {
            RadComboBox combo = __Make(new RadComboBox { Skin = "Metro", Width = Unit.Pixel(width), CausesValidation = false, MaxHeight = Unit.Pixel(220) }, id);
            foreach (RadComboBoxItem item in items) combo.Items.Add(item);
            return combo;
        }

        private RadComboBoxItem __Item(string text, string value = null) => new RadComboBoxItem(text, value ?? text);

        private RadComboBoxItem __Separator() => new RadComboBoxItem { IsSeparator = true, CssClass = "BaseColor" };

        private RadAjaxPanel __Panel(string id, Control child)
        {
            RadAjaxPanel panel = __Make(new RadAjaxPanel(), id);
            ((IParserAccessor)panel).AddParsedSubObject(child);
            return panel;
        }

        private HtmlGenericControl __Div(string id, params Control[] children)
        {
            HtmlGenericControl div = new HtmlGenericControl("div") { ID = id };
            div.Style["display"] = "none";
            foreach (Control child in children) ((IParserAccessor)div).AddParsedSubObject(child);
            return div;
        }

        // ---- Password List Details tab ----

        private LiteralControl __BuildControl__control29() => __Lit("<div style=\"padding: 10px;\"><table><tr><td style=\"vertical-align: top;\"><fieldset><legend>Password List Details</legend><table class=\"mystyle\"><tr><td>");
        private Image __BuildControlImage14() => this.Image14 = __Image("Image14", "The name of the Password List Template");
        private LiteralControl __BuildControl__control30() => __Lit("&nbsp;");
        private Label __BuildControlLabel1() => this.Label1 = __Label("Label1", "Template Name:");
        private LiteralControl __BuildControl__control31() => __Lit("</td><td>");
        private TextBox __BuildControlPasswordList() => this.PasswordList = __Text("PasswordList", 300);
        private LiteralControl __BuildControl__control32() => __Lit("</td></tr>\r\n<tr><td>");
        private Label __BuildControlLabel3() => this.Label3 = __Label("Label3", "Description:");
        private LiteralControl __BuildControl__control33() => __Lit("</td><td>");
        private TextBox __BuildControlDescription() => this.Description = __Text("Description", 300);
        private LiteralControl __BuildControl__control34() => __Lit("</td></tr>\r\n<tr><td>");
        private Label __BuildControlLabel4() => this.Label4 = __Label("Label4", "Image:");
        private LiteralControl __BuildControl__control35() => __Lit("</td><td>");
        private RadAjaxPanel __BuildControlNodeImagePanel() => this.NodeImagePanel = __Panel("NodeImagePanel", this.ImageComboBox = __Combo("ImageComboBox", 300));
        private LiteralControl __BuildControl__control42() => __Lit("</td></tr>\r\n<tr><td>");
        private Label __BuildControlLabel5() => this.Label5 = __Label("Label5", "Password Strength Policy:");
        private LiteralControl __BuildControl__control43() => __Lit("</td><td>");
        private RadAjaxPanel __BuildControlStrengthPolicyPanel() => this.StrengthPolicyPanel = __Panel("StrengthPolicyPanel", this.PasswordStrengthComboBox = __Combo("PasswordStrengthComboBox", 300));
        private LiteralControl __BuildControl__control48() => __Lit("</td></tr>\r\n<tr><td>");
        private Label __BuildControlLabel6() => this.Label6 = __Label("Label6", "Password Generator:");
        private LiteralControl __BuildControl__control49() => __Lit("</td><td>");
        private RadAjaxPanel __BuildControlPasswordGeneratorPanel() => this.PasswordGeneratorPanel = __Panel("PasswordGeneratorPanel", this.PasswordGeneratorComboBox = __Combo("PasswordGeneratorComboBox", 300));
        private LiteralControl __BuildControl__control54() => __Lit("</td></tr>\r\n<tr><td>");
        private Label __BuildControlLabel7() => this.Label7 = __Label("Label7", "Code Page:");
        private LiteralControl __BuildControl__control55() => __Lit("</td><td>");
        private RadAjaxPanel __BuildControlCodePagePanel() => this.CodePagePanel = __Panel("CodePagePanel", this.CodePage = __Combo("CodePage", 300, __Item("Unicode (UTF-8)", "65001"), __Item("Western European (Windows)", "1252"), __Item("Western European (ISO)", "28591"), __Item("US-ASCII", "20127"), __Item("Unicode", "1200")));
        private LiteralControl __BuildControl__control204() => __Lit("</td></tr>\r\n<tr><td>");
        private Label __BuildControlLabel8() => this.Label8 = __Label("Label8", "Authentication:");
        private LiteralControl __BuildControl__control205() => __Lit("</td><td>");
        private RadAjaxPanel __BuildControlRadAjaxPanel1() => this.RadAjaxPanel1 = __Panel("RadAjaxPanel1", this.AuthenticationType = __Combo("AuthenticationType", 300, __Item("No Authentication Required", "0"), __Item("Use Active Directory Authentication", "1"), __Item("Use Forms Based Authentication", "2"), __Item("Use Separate Password", "3")));
        private LiteralControl __BuildControl__control227() => __Lit("</td></tr></table></fieldset></td>\r\n<td style=\"vertical-align: top;\"><fieldset><legend>Password List Options</legend>");
        private Image __BuildControlImage13() => this.Image13 = __Image("Image13", "Options of password lists made from this template");
        private LiteralControl __BuildControl__control228() => __Lit("&nbsp;");
        private CheckBox __BuildControlAllowExport() => this.AllowExport = __Check("AllowExport", "Allow Export");
        private LiteralControl __BuildControl__control229() => __Lit(" ");
        private Image __BuildControlAllowExportImage() => this.AllowExportImage = __Image("AllowExportImage", "Users can export the passwords of the list");
        private LiteralControl __BuildControl__control230() => __Lit("<br />\r\n");
        private CheckBox __BuildControlTimeBasedAccessRequired() => this.TimeBasedAccessRequired = __Check("TimeBasedAccessRequired", "Time Based Access Required");
        private LiteralControl __BuildControl__control231() => __Lit(" ");
        private Image __BuildControlImage3() => this.Image3 = __Image("Image3", "Access is granted for a limited time");
        private LiteralControl __BuildControl__control232() => __Lit("<br />\r\n");
        private CheckBox __BuildControlHandshakeApprovalRequired() => this.HandshakeApprovalRequired = __Check("HandshakeApprovalRequired", "Handshake Approval Required");
        private LiteralControl __BuildControl__control233() => __Lit(" ");
        private Image __BuildControlImage4() => this.Image4 = __Image("Image4", "Two approvers must approve access");
        private LiteralControl __BuildControl__control234() => __Lit("<br />\r\n");
        private CheckBox __BuildControlPasswordResetEnabled() => this.PasswordResetEnabled = __Check("PasswordResetEnabled", "Enable Password Resets");
        private LiteralControl __BuildControl__control235() => __Lit(" ");
        private Image __BuildControlImage5() => this.Image5 = __Image("Image5", "Passwords can be reset on their hosts");
        private LiteralControl __BuildControl__control236() => __Lit("<br />\r\n");
        private CheckBox __BuildControlPreventPasswordReuseCheckBox() => this.PreventPasswordReuseCheckBox = __Check("PreventPasswordReuseCheckBox", "Prevent reuse of the last");
        private LiteralControl __BuildControl__control237() => __Lit(" ");
        private TextBox __BuildControlPreventPasswordReuse() => this.PreventPasswordReuse = __Text("PreventPasswordReuse", 30, "0");
        private LiteralControl __BuildControl__control238() => __Lit(" passwords<br />\r\n");
        private CheckBox __BuildControlForcePasswordGenerator() => this.ForcePasswordGenerator = __Check("ForcePasswordGenerator", "Force use of the Password Generator");
        private LiteralControl __BuildControl__control239() => __Lit("<br />\r\n");
        private CheckBox __BuildControlHidePasswords() => this.HidePasswords = __Check("HidePasswords", "Hide Passwords");
        private LiteralControl __BuildControl__control240() => __Lit("<br />\r\n");
        private CheckBox __BuildControlShowGuide() => this.ShowGuide = __Check("ShowGuide", "Show the Guide when the list opens");
        private LiteralControl __BuildControl__control241() => __Lit("<br />\r\n");
        private CheckBox __BuildControlPreventDragDrop() => this.PreventDragDrop = __Check("PreventDragDrop", "Prevent Drag and Drop");
        private LiteralControl __BuildControl__control242() => __Lit(" ");
        private Image __BuildControlImage12() => this.Image12 = __Image("Image12", "The list cannot be moved in the navigation tree");
        private LiteralControl __BuildControl__control243() => __Lit("<br />\r\n");
        private CheckBox __BuildControlPreventBadPasswordUse() => this.PreventBadPasswordUse = __Check("PreventBadPasswordUse", "Prevent use of Bad Passwords");
        private LiteralControl __BuildControl__control244() => __Lit(" ");
        private Image __BuildControlImage11() => this.Image11 = __Image("Image11", "Passwords of the bad password list are refused");
        private LiteralControl __BuildControl__control245() => __Lit("<br />\r\n");
        private CheckBox __BuildControlProvideAccessReason() => this.ProvideAccessReason = __Check("ProvideAccessReason", "Users must give a reason for access");
        private LiteralControl __BuildControl__control246() => __Lit("<br />\r\n");
        private CheckBox __BuildControlPreventExpiryDateModification() => this.PreventExpiryDateModification = __Check("PreventExpiryDateModification", "Prevent modification of the Expiry Date");
        private LiteralControl __BuildControl__control247() => __Lit("<br />\r\n");
        private CheckBox __BuildControlSetExpiryDateOption() => this.SetExpiryDateOption = __Check("SetExpiryDateOption", "Set the Expiry Date of new passwords to");
        private LiteralControl __BuildControl__control248() => __Lit(" ");
        private TextBox __BuildControlSetExpiryDate() => this.SetExpiryDate = __Text("SetExpiryDate", 30, "0");
        private LiteralControl __BuildControl__control249() => __Lit(" days<br />\r\n");
        private CheckBox __BuildControlExpiryDateResetOption() => this.ExpiryDateResetOption = __Check("ExpiryDateResetOption", "Reset the Expiry Date of changed passwords to");
        private LiteralControl __BuildControl__control250() => __Lit(" ");
        private TextBox __BuildControlResetExpiryDate() => this.ResetExpiryDate = __Text("ResetExpiryDate", 30, "0");
        private LiteralControl __BuildControl__control251() => __Lit(" days<br />\r\n");
        private CheckBox __BuildControlAuthenticationPerSession() => this.AuthenticationPerSession = __Check("AuthenticationPerSession", "Authenticate once per session");
        private LiteralControl __BuildControl__control252() => __Lit(" ");
        private Image __BuildControlImage9() => this.Image9 = __Image("Image9", "Users authenticate once per session instead of on each visit");
        private LiteralControl __BuildControl__control253() => __Lit("<br />\r\n");
        private CheckBox __BuildControlShowActiveDirectoryActions() => this.ShowActiveDirectoryActions = __Check("ShowActiveDirectoryActions", "Show Active Directory actions");
        private LiteralControl __BuildControl__control254() => __Lit("\r\n");

        // The password reset schedule (Div1)
        private LiteralControl __BuildControl__control255() => __Lit("<div>");
        private Image __BuildControlAPR_Image() => this.APR_Image = __Make(new Image { ImageUrl = "~/images/red-info-16.png", Visible = false }, "APR_Image");
        private LiteralControl __BuildControl__control256() => __Lit(" ");
        private Label __BuildControlAPR_Label() => this.APR_Label = __Make(new Label { Visible = false }, "APR_Label");
        private LiteralControl __BuildControl__control257() => __Lit("</div><div><div>");
        private CheckBox __BuildControlEnablePasswordResetSchedule() => this.EnablePasswordResetSchedule = __Check("EnablePasswordResetSchedule", "Reset the passwords daily at");
        private LiteralControl __BuildControl__control258() => __Lit(" ");
        private RadComboBox __BuildControlAG_HourRadComboBox()
        {
            RadComboBox combo = this.AG_HourRadComboBox = __Combo("AG_HourRadComboBox", 45, __Item("00"), __Item("01"), __Item("02"), __Item("03"), __Item("04"), __Item("05"), __Item("06"), __Item("07"), __Item("08"), __Item("09"), __Item("10"), __Item("11"), __Item("12"), __Item("13"), __Item("14"), __Item("15"), __Item("16"), __Item("17"), __Item("18"), __Item("19"), __Item("20"), __Item("21"), __Item("22"), __Item("23"));
            combo.DropDownWidth = Unit.Pixel(280);
            combo.DropDownCssClass = "multipleRowsColumns";
            return combo;
        }
        private LiteralControl __BuildControl__control284() => __Lit("&nbsp;Hour,&nbsp;");
        private RadComboBoxItem __BuildControl__control286() => __Item("00");
        private RadComboBoxItem __BuildControl__control287() => __Item("01");
        private RadComboBoxItem __BuildControl__control288() => __Item("02");
        private RadComboBoxItem __BuildControl__control289() => __Item("03");
        private RadComboBoxItem __BuildControl__control290() => __Item("04");
        private RadComboBoxItem __BuildControl__control291() => __Item("05");
        private RadComboBoxItem __BuildControl__control292() => __Item("06");
        private RadComboBoxItem __BuildControl__control293() => __Item("07");
        private RadComboBoxItem __BuildControl__control294() => __Item("08");
        private RadComboBoxItem __BuildControl__control295() => __Item("09");
        private RadComboBoxItem __BuildControl__control296() => __Item("10");
        private RadComboBoxItem __BuildControl__control297() => __Item("11");
        private RadComboBoxItem __BuildControl__control298() => __Item("12");
        private RadComboBoxItem __BuildControl__control299() => __Item("13");
        private RadComboBoxItem __BuildControl__control300() => __Item("14");
        private RadComboBoxItem __BuildControl__control301() => __Item("15");
        private RadComboBoxItem __BuildControl__control302() => __Item("16");
        private RadComboBoxItem __BuildControl__control303() => __Item("17");
        private RadComboBoxItem __BuildControl__control304() => __Item("18");
        private RadComboBoxItem __BuildControl__control305() => __Item("19");
        private RadComboBoxItem __BuildControl__control306() => __Item("20");
        private RadComboBoxItem __BuildControl__control307() => __Item("21");
        private RadComboBoxItem __BuildControl__control308() => __Item("22");
        private RadComboBoxItem __BuildControl__control309() => __Item("23");
        private RadComboBoxItem __BuildControl__control310() => __Item("24");
        private RadComboBoxItem __BuildControl__control311() => __Item("25");
        private RadComboBoxItem __BuildControl__control312() => __Item("26");
        private RadComboBoxItem __BuildControl__control313() => __Item("27");
        private RadComboBoxItem __BuildControl__control314() => __Item("28");
        private RadComboBoxItem __BuildControl__control315() => __Item("29");
        private RadComboBoxItem __BuildControl__control316() => __Item("30");
        private RadComboBoxItem __BuildControl__control317() => __Item("31");
        private RadComboBoxItem __BuildControl__control318() => __Item("32");
        private RadComboBoxItem __BuildControl__control319() => __Item("33");
        private RadComboBoxItem __BuildControl__control320() => __Item("34");
        private RadComboBoxItem __BuildControl__control321() => __Item("35");
        private RadComboBoxItem __BuildControl__control322() => __Item("36");
        private RadComboBoxItem __BuildControl__control323() => __Item("37");
        private RadComboBoxItem __BuildControl__control324() => __Item("38");
        private RadComboBoxItem __BuildControl__control325() => __Item("39");
        private RadComboBoxItem __BuildControl__control326() => __Item("40");
        private RadComboBoxItem __BuildControl__control327() => __Item("41");
        private RadComboBoxItem __BuildControl__control328() => __Item("42");
        private RadComboBoxItem __BuildControl__control329() => __Item("43");
        private RadComboBoxItem __BuildControl__control330() => __Item("44");
        private RadComboBoxItem __BuildControl__control331() => __Item("45");
        private RadComboBoxItem __BuildControl__control332() => __Item("46");
        private RadComboBoxItem __BuildControl__control333() => __Item("47");
        private RadComboBoxItem __BuildControl__control334() => __Item("48");
        private RadComboBoxItem __BuildControl__control335() => __Item("49");
        private RadComboBoxItem __BuildControl__control336() => __Item("50");
        private RadComboBoxItem __BuildControl__control337() => __Item("51");
        private RadComboBoxItem __BuildControl__control338() => __Item("52");
        private RadComboBoxItem __BuildControl__control339() => __Item("53");
        private RadComboBoxItem __BuildControl__control340() => __Item("54");
        private RadComboBoxItem __BuildControl__control341() => __Item("55");
        private RadComboBoxItem __BuildControl__control342() => __Item("56");
        private RadComboBoxItem __BuildControl__control343() => __Item("57");
        private RadComboBoxItem __BuildControl__control344() => __Item("58");
        private RadComboBoxItem __BuildControl__control345() => __Item("59");

        // ---- Customize Fields tab: standard fields ----
        private LiteralControl __BuildControl__control354() => __Lit("</td></tr>\r\n<tr><td>");
        private CheckBox __BuildControlDescriptionCheckBox() => this.DescriptionCheckBox = __Check("DescriptionCheckBox", "", true);
        private LiteralControl __BuildControl__control355() => __Lit("&nbsp;Description</td><td style=\"text-align: center;\">");
        private CheckBox __BuildControlDescriptionRequiredCheckBox() => this.DescriptionRequiredCheckBox = __Check("DescriptionRequiredCheckBox");
        private LiteralControl __BuildControl__control356() => __Lit("</td></tr>\r\n<tr><td class=\"alternateRow\">");
        private CheckBox __BuildControlAccountTypeCheckBox() => this.AccountTypeCheckBox = __Check("AccountTypeCheckBox", "", true);
        private LiteralControl __BuildControl__control357() => __Lit("&nbsp;Account Type</td><td class=\"alternateRow\" style=\"text-align: center;\">");
        private CheckBox __BuildControlAccountTypeRequiredCheckBox() => this.AccountTypeRequiredCheckBox = __Check("AccountTypeRequiredCheckBox");
        private LiteralControl __BuildControl__control358() => __Lit("</td></tr>\r\n<tr><td>");
        private CheckBox __BuildControlURLCheckBox() => this.URLCheckBox = __Check("URLCheckBox", "", true);
        private LiteralControl __BuildControl__control359() => __Lit("&nbsp;URL</td><td style=\"text-align: center;\">");
        private CheckBox __BuildControlURLRequiredCheckBox() => this.URLRequiredCheckBox = __Check("URLRequiredCheckBox");
        private LiteralControl __BuildControl__control360() => __Lit("</td></tr>\r\n<tr><td class=\"alternateRow\">");
        private CheckBox __BuildControlPasswordCheckBox() => this.PasswordCheckBox = __Check("PasswordCheckBox", "", true);
        private LiteralControl __BuildControl__control361() => __Lit("&nbsp;Password</td><td class=\"alternateRow\" style=\"text-align: center;\">");
        private CheckBox __BuildControlPasswordRequiredCheckBox() => this.PasswordRequiredCheckBox = __Check("PasswordRequiredCheckBox");
        private LiteralControl __BuildControl__control362() => __Lit("</td></tr>\r\n<tr><td>");
        private CheckBox __BuildControlPasswordStrengthCheckBox() => this.PasswordStrengthCheckBox = __Check("PasswordStrengthCheckBox", "", true);
        private LiteralControl __BuildControl__control363() => __Lit("&nbsp;Password Strength</td><td style=\"text-align: center;\">");
        private CheckBox __BuildControlPasswordStrengthRequiredCheckBox() => this.PasswordStrengthRequiredCheckBox = __Check("PasswordStrengthRequiredCheckBox");
        private LiteralControl __BuildControl__control364() => __Lit("</td></tr>\r\n<tr><td class=\"alternateRow\">");
        private CheckBox __BuildControlExpiryDateCheckBox() => this.ExpiryDateCheckBox = __Check("ExpiryDateCheckBox", "", true);
        private LiteralControl __BuildControl__control365() => __Lit("&nbsp;Expiry Date</td><td class=\"alternateRow\" style=\"text-align: center;\">");
        private CheckBox __BuildControlExpiryDateRequiredCheckBox() => this.ExpiryDateRequiredCheckBox = __Check("ExpiryDateRequiredCheckBox");
        private LiteralControl __BuildControl__control366() => __Lit("</td></tr>\r\n<tr><td>");
        private CheckBox __BuildControlNotesCheckBox() => this.NotesCheckBox = __Check("NotesCheckBox", "", true);
        private LiteralControl __BuildControl__control367() => __Lit("&nbsp;Notes</td><td style=\"text-align: center;\">");
        private CheckBox __BuildControlNotesRequiredCheckBox() => this.NotesRequiredCheckBox = __Check("NotesRequiredCheckBox");
        private LiteralControl __BuildControl__control368() => __Lit("</td></tr></table></div>\r\n<div class=\"title\" style=\"padding: 10px;\">Generic Fields</div><div style=\"padding-left: 10px; padding-right: 10px;\"><table cellpadding=\"0\" cellspacing=\"0\" class=\"mystyle\"><tr><td style=\"width: 300px;\">Field Name</td><td style=\"width: 70px; text-align: center;\">Required</td><td style=\"width: 70px; text-align: center;\">Encrypt</td><td>Field Type and Settings</td></td></tr>\r\n<tr><td><div style=\"float: left;\">");

        // ---- Customize Fields tab: generic fields 1 to 10 ----
        private Label __GenericFieldLabel(int n)
        {
            Label label = __Label("GenericField" + n + "Label", "Generic Field " + n);
            label.CssClass = "GenField";
            label.Attributes["onclick"] = "showTextbox(this.id);";
            return label;
        }

        private RadComboBox __FieldType(int n)
        {
            RadComboBox combo = __Combo("GenField" + n + "FieldType", 320, __Item("Text Field", "1"), __Item("Free Text Field (unlimited text)", "2"),
                __Item("Password", "3"), __Item("Select List", "4"), __Item("Radio Buttons", "5"), __Item("Date Picker", "6"), __Item("URL Field", "7"));
            combo.OnClientSelectedIndexChanging = "confirmFieldTypeChange";
            combo.OnClientSelectedIndexChanged = "showField" + n + "Settings";
            return combo;
        }

        private HtmlGenericControl __PasswordSettings(int n, out RadComboBox policy, out RadComboBox generator)
        {
            policy = __Combo("GenField" + n + "PasswordStrengthPolicy", 320, __Item("Use Policy assigned to Password List", ""), __Separator());
            policy.Attributes["style"] = "padding-top: 5px; display: none;";
            generator = __Combo("GenField" + n + "PasswordGenerator", 320, __Item("Use Generator assigned to Password List", ""), __Separator());
            return __Div("PasswordField" + n + "Settings", __Lit("Select Password Generator options."), policy, __Lit("<br />"), generator);
        }

        private HtmlGenericControl __ValuesSettings(int n, string kind, out TextBox values)
        {
            values = __Text(kind + "Field" + n + "Values", 316);
            return __Div(kind + "Field" + n + "Settings", __Lit("Enter your " + (kind == "Select" ? "List" : kind) + " values below, separated by commas.<br />"), values);
        }

        private CheckBox __BuildControlGenericField1CheckBox() => this.GenericField1CheckBox = __Check("GenericField1CheckBox");
        private Label __BuildControlGenericField1Label() => this.GenericField1Label = __GenericFieldLabel(1);
        private TextBox __BuildControlGenericField1Textbox() => this.GenericField1Textbox = __Text("GenericField1Textbox", 200);
        private CheckBox __BuildControlGenericField1RequiredCheckBox() => this.GenericField1RequiredCheckBox = __Check("GenericField1RequiredCheckBox");
        private CheckBox __BuildControlGenericField1EncryptCheckBox() => this.GenericField1EncryptCheckBox = __Check("GenericField1EncryptCheckBox");
        private RadComboBox __BuildControlGenField1FieldType() => this.GenField1FieldType = __FieldType(1);
        private HtmlGenericControl __BuildControlPasswordField1Settings() => this.PasswordField1Settings = __PasswordSettings(1, out this.GenField1PasswordStrengthPolicy, out this.GenField1PasswordGenerator);
        private HtmlGenericControl __BuildControlSelectField1Settings() => this.SelectField1Settings = __ValuesSettings(1, "Select", out this.SelectField1Values);
        private HtmlGenericControl __BuildControlRadioField1Settings() => this.RadioField1Settings = __ValuesSettings(1, "Radio", out this.RadioField1Values);
        private LiteralControl __BuildControl__control369() => __Lit("&nbsp;</div>");
        private LiteralControl __BuildControl__control370() => __Lit("\r\n");
        private LiteralControl __BuildControl__control371() => __Lit("</td><td style=\"text-align: center;\">");
        private LiteralControl __BuildControl__control372() => __Lit("</td><td style=\"text-align: center;\">");
        private LiteralControl __BuildControl__control373() => __Lit("</td><td>");
        private LiteralControl __BuildControl__control382() => __Lit("\r\n");
        private LiteralControl __BuildControl__control392() => __Lit("\r\n");
        private LiteralControl __BuildControl__control395() => __Lit("\r\n");
        private LiteralControl __BuildControl__control398() => __Lit("</td></tr>\r\n<tr><td><div style=\"float: left;\">");
        private LiteralControl __BuildControl__control399() => __Lit("&nbsp;</div>");
        private LiteralControl __BuildControl__control400() => __Lit("\r\n");
        private CheckBox __BuildControlGenericField2CheckBox() => this.GenericField2CheckBox = __Check("GenericField2CheckBox");
        private Label __BuildControlGenericField2Label() => this.GenericField2Label = __GenericFieldLabel(2);
        private TextBox __BuildControlGenericField2Textbox() => this.GenericField2Textbox = __Text("GenericField2Textbox", 200);
        private CheckBox __BuildControlGenericField2RequiredCheckBox() => this.GenericField2RequiredCheckBox = __Check("GenericField2RequiredCheckBox");
        private CheckBox __BuildControlGenericField2EncryptCheckBox() => this.GenericField2EncryptCheckBox = __Check("GenericField2EncryptCheckBox");
        private LiteralControl __BuildControl__control401() => __Lit("</td><td style=\"text-align: center;\">");
        private LiteralControl __BuildControl__control402() => __Lit("</td><td style=\"text-align: center;\">");
        private TextBox __BuildControlGenericField3Textbox() => this.GenericField3Textbox = __Text("GenericField3Textbox", 200);
        private CheckBox __BuildControlGenericField3RequiredCheckBox() => this.GenericField3RequiredCheckBox = __Check("GenericField3RequiredCheckBox");
        private CheckBox __BuildControlGenericField3EncryptCheckBox() => this.GenericField3EncryptCheckBox = __Check("GenericField3EncryptCheckBox");
        private RadComboBox __BuildControlGenField3FieldType() => this.GenField3FieldType = __FieldType(3);
        private HtmlGenericControl __BuildControlPasswordField3Settings() => this.PasswordField3Settings = __PasswordSettings(3, out this.GenField3PasswordStrengthPolicy, out this.GenField3PasswordGenerator);
        private HtmlGenericControl __BuildControlSelectField3Settings() => this.SelectField3Settings = __ValuesSettings(3, "Select", out this.SelectField3Values);
        private HtmlGenericControl __BuildControlRadioField3Settings() => this.RadioField3Settings = __ValuesSettings(3, "Radio", out this.RadioField3Values);
        private LiteralControl __BuildControl__control431() => __Lit("</td><td style=\"text-align: center;\">");
        private LiteralControl __BuildControl__control432() => __Lit("</td><td style=\"text-align: center;\">");
        private LiteralControl __BuildControl__control433() => __Lit("</td><td>");
        private LiteralControl __BuildControl__control442() => __Lit("\r\n");
        private LiteralControl __BuildControl__control452() => __Lit("\r\n");
        private LiteralControl __BuildControl__control455() => __Lit("\r\n");
        private LiteralControl __BuildControl__control458() => __Lit("</td></tr>\r\n<tr><td><div style=\"float: left;\">");
        private LiteralControl __BuildControl__control459() => __Lit("&nbsp;</div>");
        private LiteralControl __BuildControl__control460() => __Lit("\r\n");
        private CheckBox __BuildControlGenericField4CheckBox() => this.GenericField4CheckBox = __Check("GenericField4CheckBox");
        private Label __BuildControlGenericField4Label() => this.GenericField4Label = __GenericFieldLabel(4);
        private TextBox __BuildControlGenericField4Textbox() => this.GenericField4Textbox = __Text("GenericField4Textbox", 200);
        private CheckBox __BuildControlGenericField4RequiredCheckBox() => this.GenericField4RequiredCheckBox = __Check("GenericField4RequiredCheckBox");
        private CheckBox __BuildControlGenericField4EncryptCheckBox() => this.GenericField4EncryptCheckBox = __Check("GenericField4EncryptCheckBox");
        private RadComboBox __BuildControlGenField4FieldType() => this.GenField4FieldType = __FieldType(4);
        private HtmlGenericControl __BuildControlPasswordField4Settings() => this.PasswordField4Settings = __PasswordSettings(4, out this.GenField4PasswordStrengthPolicy, out this.GenField4PasswordGenerator);
        private HtmlGenericControl __BuildControlSelectField4Settings() => this.SelectField4Settings = __ValuesSettings(4, "Select", out this.SelectField4Values);
        private HtmlGenericControl __BuildControlRadioField4Settings() => this.RadioField4Settings = __ValuesSettings(4, "Radio", out this.RadioField4Values);
        private LiteralControl __BuildControl__control461() => __Lit("</td><td style=\"text-align: center;\">");
        private LiteralControl __BuildControl__control462() => __Lit("</td><td style=\"text-align: center;\">");
        private LiteralControl __BuildControl__control463() => __Lit("</td><td>");
        private LiteralControl __BuildControl__control472() => __Lit("\r\n");
        private LiteralControl __BuildControl__control482() => __Lit("\r\n");
        private LiteralControl __BuildControl__control485() => __Lit("\r\n");
        private LiteralControl __BuildControl__control488() => __Lit("</td></tr>\r\n<tr><td><div style=\"float: left;\">");
        private LiteralControl __BuildControl__control489() => __Lit("&nbsp;</div>");
        private LiteralControl __BuildControl__control490() => __Lit("\r\n");
        private CheckBox __BuildControlGenericField5CheckBox() => this.GenericField5CheckBox = __Check("GenericField5CheckBox");
        private Label __BuildControlGenericField5Label() => this.GenericField5Label = __GenericFieldLabel(5);
        private TextBox __BuildControlGenericField5Textbox() => this.GenericField5Textbox = __Text("GenericField5Textbox", 200);
        private CheckBox __BuildControlGenericField5RequiredCheckBox() => this.GenericField5RequiredCheckBox = __Check("GenericField5RequiredCheckBox");
        private CheckBox __BuildControlGenericField5EncryptCheckBox() => this.GenericField5EncryptCheckBox = __Check("GenericField5EncryptCheckBox");
        private RadComboBox __BuildControlGenField5FieldType() => this.GenField5FieldType = __FieldType(5);
        private HtmlGenericControl __BuildControlPasswordField5Settings() => this.PasswordField5Settings = __PasswordSettings(5, out this.GenField5PasswordStrengthPolicy, out this.GenField5PasswordGenerator);
        private HtmlGenericControl __BuildControlSelectField5Settings() => this.SelectField5Settings = __ValuesSettings(5, "Select", out this.SelectField5Values);
        private HtmlGenericControl __BuildControlRadioField5Settings() => this.RadioField5Settings = __ValuesSettings(5, "Radio", out this.RadioField5Values);
        private LiteralControl __BuildControl__control491() => __Lit("</td><td style=\"text-align: center;\">");
        private LiteralControl __BuildControl__control492() => __Lit("</td><td style=\"text-align: center;\">");
        private LiteralControl __BuildControl__control493() => __Lit("</td><td>");
        private LiteralControl __BuildControl__control502() => __Lit("\r\n");
        private LiteralControl __BuildControl__control512() => __Lit("\r\n");
        private LiteralControl __BuildControl__control515() => __Lit("\r\n");
        private LiteralControl __BuildControl__control518() => __Lit("</td></tr>\r\n<tr><td><div style=\"float: left;\">");
        private LiteralControl __BuildControl__control519() => __Lit("&nbsp;</div>");
        private LiteralControl __BuildControl__control520() => __Lit("\r\n");
        private CheckBox __BuildControlGenericField6CheckBox() => this.GenericField6CheckBox = __Check("GenericField6CheckBox");
        private Label __BuildControlGenericField6Label() => this.GenericField6Label = __GenericFieldLabel(6);
        private TextBox __BuildControlGenericField6Textbox() => this.GenericField6Textbox = __Text("GenericField6Textbox", 200);
        private CheckBox __BuildControlGenericField6RequiredCheckBox() => this.GenericField6RequiredCheckBox = __Check("GenericField6RequiredCheckBox");
        private CheckBox __BuildControlGenericField6EncryptCheckBox() => this.GenericField6EncryptCheckBox = __Check("GenericField6EncryptCheckBox");
        private RadComboBox __BuildControlGenField6FieldType() => this.GenField6FieldType = __FieldType(6);
        private HtmlGenericControl __BuildControlPasswordField6Settings() => this.PasswordField6Settings = __PasswordSettings(6, out this.GenField6PasswordStrengthPolicy, out this.GenField6PasswordGenerator);
        private HtmlGenericControl __BuildControlSelectField6Settings() => this.SelectField6Settings = __ValuesSettings(6, "Select", out this.SelectField6Values);
        private HtmlGenericControl __BuildControlRadioField6Settings() => this.RadioField6Settings = __ValuesSettings(6, "Radio", out this.RadioField6Values);
        private LiteralControl __BuildControl__control521() => __Lit("</td><td style=\"text-align: center;\">");
        private LiteralControl __BuildControl__control522() => __Lit("</td><td style=\"text-align: center;\">");
        private LiteralControl __BuildControl__control523() => __Lit("</td><td>");
        private LiteralControl __BuildControl__control532() => __Lit("\r\n");
        private LiteralControl __BuildControl__control542() => __Lit("\r\n");
        private LiteralControl __BuildControl__control545() => __Lit("\r\n");
        private LiteralControl __BuildControl__control548() => __Lit("</td></tr>\r\n<tr><td><div style=\"float: left;\">");
        private LiteralControl __BuildControl__control549() => __Lit("&nbsp;</div>");
        private LiteralControl __BuildControl__control550() => __Lit("\r\n");
        private CheckBox __BuildControlGenericField7CheckBox() => this.GenericField7CheckBox = __Check("GenericField7CheckBox");
        private Label __BuildControlGenericField7Label() => this.GenericField7Label = __GenericFieldLabel(7);
        private TextBox __BuildControlGenericField7Textbox() => this.GenericField7Textbox = __Text("GenericField7Textbox", 200);
        private CheckBox __BuildControlGenericField7RequiredCheckBox() => this.GenericField7RequiredCheckBox = __Check("GenericField7RequiredCheckBox");
        private CheckBox __BuildControlGenericField7EncryptCheckBox() => this.GenericField7EncryptCheckBox = __Check("GenericField7EncryptCheckBox");
        private RadComboBox __BuildControlGenField7FieldType() => this.GenField7FieldType = __FieldType(7);
        private HtmlGenericControl __BuildControlPasswordField7Settings() => this.PasswordField7Settings = __PasswordSettings(7, out this.GenField7PasswordStrengthPolicy, out this.GenField7PasswordGenerator);
        private HtmlGenericControl __BuildControlSelectField7Settings() => this.SelectField7Settings = __ValuesSettings(7, "Select", out this.SelectField7Values);
        private HtmlGenericControl __BuildControlRadioField7Settings() => this.RadioField7Settings = __ValuesSettings(7, "Radio", out this.RadioField7Values);
        private LiteralControl __BuildControl__control551() => __Lit("</td><td style=\"text-align: center;\">");
        private LiteralControl __BuildControl__control552() => __Lit("</td><td style=\"text-align: center;\">");
        private LiteralControl __BuildControl__control553() => __Lit("</td><td>");
        private LiteralControl __BuildControl__control562() => __Lit("\r\n");
        private LiteralControl __BuildControl__control572() => __Lit("\r\n");
        private LiteralControl __BuildControl__control575() => __Lit("\r\n");
        private LiteralControl __BuildControl__control578() => __Lit("</td></tr>\r\n<tr><td><div style=\"float: left;\">");
        private LiteralControl __BuildControl__control579() => __Lit("&nbsp;</div>");
        private LiteralControl __BuildControl__control580() => __Lit("\r\n");
        private CheckBox __BuildControlGenericField8CheckBox() => this.GenericField8CheckBox = __Check("GenericField8CheckBox");
        private Label __BuildControlGenericField8Label() => this.GenericField8Label = __GenericFieldLabel(8);
        private TextBox __BuildControlGenericField8Textbox() => this.GenericField8Textbox = __Text("GenericField8Textbox", 200);
        private CheckBox __BuildControlGenericField8RequiredCheckBox() => this.GenericField8RequiredCheckBox = __Check("GenericField8RequiredCheckBox");
        private CheckBox __BuildControlGenericField8EncryptCheckBox() => this.GenericField8EncryptCheckBox = __Check("GenericField8EncryptCheckBox");
        private RadComboBox __BuildControlGenField8FieldType() => this.GenField8FieldType = __FieldType(8);
        private HtmlGenericControl __BuildControlPasswordField8Settings() => this.PasswordField8Settings = __PasswordSettings(8, out this.GenField8PasswordStrengthPolicy, out this.GenField8PasswordGenerator);
        private HtmlGenericControl __BuildControlSelectField8Settings() => this.SelectField8Settings = __ValuesSettings(8, "Select", out this.SelectField8Values);
        private HtmlGenericControl __BuildControlRadioField8Settings() => this.RadioField8Settings = __ValuesSettings(8, "Radio", out this.RadioField8Values);
        private LiteralControl __BuildControl__control581() => __Lit("</td><td style=\"text-align: center;\">");
        private LiteralControl __BuildControl__control582() => __Lit("</td><td style=\"text-align: center;\">");
        private LiteralControl __BuildControl__control583() => __Lit("</td><td>");
        private LiteralControl __BuildControl__control592() => __Lit("\r\n");
        private LiteralControl __BuildControl__control602() => __Lit("\r\n");
        private LiteralControl __BuildControl__control605() => __Lit("\r\n");
        private LiteralControl __BuildControl__control608() => __Lit("</td></tr>\r\n<tr><td><div style=\"float: left;\">");
        private LiteralControl __BuildControl__control609() => __Lit("&nbsp;</div>");
        private LiteralControl __BuildControl__control610() => __Lit("\r\n");
        private CheckBox __BuildControlGenericField9CheckBox() => this.GenericField9CheckBox = __Check("GenericField9CheckBox");
        private Label __BuildControlGenericField9Label() => this.GenericField9Label = __GenericFieldLabel(9);
        private TextBox __BuildControlGenericField9Textbox() => this.GenericField9Textbox = __Text("GenericField9Textbox", 200);
        private CheckBox __BuildControlGenericField9RequiredCheckBox() => this.GenericField9RequiredCheckBox = __Check("GenericField9RequiredCheckBox");
        private CheckBox __BuildControlGenericField9EncryptCheckBox() => this.GenericField9EncryptCheckBox = __Check("GenericField9EncryptCheckBox");
        private RadComboBox __BuildControlGenField9FieldType() => this.GenField9FieldType = __FieldType(9);
        private HtmlGenericControl __BuildControlPasswordField9Settings() => this.PasswordField9Settings = __PasswordSettings(9, out this.GenField9PasswordStrengthPolicy, out this.GenField9PasswordGenerator);
        private HtmlGenericControl __BuildControlSelectField9Settings() => this.SelectField9Settings = __ValuesSettings(9, "Select", out this.SelectField9Values);
        private HtmlGenericControl __BuildControlRadioField9Settings() => this.RadioField9Settings = __ValuesSettings(9, "Radio", out this.RadioField9Values);
        private LiteralControl __BuildControl__control611() => __Lit("</td><td style=\"text-align: center;\">");
        private LiteralControl __BuildControl__control612() => __Lit("</td><td style=\"text-align: center;\">");
        private LiteralControl __BuildControl__control613() => __Lit("</td><td>");
        private LiteralControl __BuildControl__control622() => __Lit("\r\n");
        private LiteralControl __BuildControl__control632() => __Lit("\r\n");
        private LiteralControl __BuildControl__control635() => __Lit("\r\n");
        private LiteralControl __BuildControl__control638() => __Lit("</td></tr>\r\n<tr><td><div style=\"float: left;\">");
        private LiteralControl __BuildControl__control639() => __Lit("&nbsp;</div>");
        private LiteralControl __BuildControl__control640() => __Lit("\r\n");
        private CheckBox __BuildControlGenericField10CheckBox() => this.GenericField10CheckBox = __Check("GenericField10CheckBox");
        private Label __BuildControlGenericField10Label() => this.GenericField10Label = __GenericFieldLabel(10);
        private TextBox __BuildControlGenericField10Textbox() => this.GenericField10Textbox = __Text("GenericField10Textbox", 200);
        private CheckBox __BuildControlGenericField10RequiredCheckBox() => this.GenericField10RequiredCheckBox = __Check("GenericField10RequiredCheckBox");
        private CheckBox __BuildControlGenericField10EncryptCheckBox() => this.GenericField10EncryptCheckBox = __Check("GenericField10EncryptCheckBox");
        private RadComboBox __BuildControlGenField10FieldType() => this.GenField10FieldType = __FieldType(10);
        private HtmlGenericControl __BuildControlPasswordField10Settings() => this.PasswordField10Settings = __PasswordSettings(10, out this.GenField10PasswordStrengthPolicy, out this.GenField10PasswordGenerator);
        private HtmlGenericControl __BuildControlSelectField10Settings() => this.SelectField10Settings = __ValuesSettings(10, "Select", out this.SelectField10Values);
        private HtmlGenericControl __BuildControlRadioField10Settings() => this.RadioField10Settings = __ValuesSettings(10, "Radio", out this.RadioField10Values);
        private LiteralControl __BuildControl__control641() => __Lit("</td><td style=\"text-align: center;\">");
        private LiteralControl __BuildControl__control642() => __Lit("</td><td style=\"text-align: center;\">");
        private LiteralControl __BuildControl__control643() => __Lit("</td><td>");
        private LiteralControl __BuildControl__control652() => __Lit("\r\n");
        private LiteralControl __BuildControl__control662() => __Lit("\r\n");
        private LiteralControl __BuildControl__control665() => __Lit("\r\n");
        private LiteralControl __BuildControl__control668() => __Lit("</td></tr></table></div>\r\n");
    }
}
