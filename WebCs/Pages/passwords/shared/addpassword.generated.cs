// The members of the generated class ASP.passwords_shared_addpassword_aspx that none of its four fragments holds (the
// compiled markup is lost): the head, the form's hidden fields and validators, the AJAX settings, MainPanel with the tab
// strip's page views and the fields of the Password Details tab, written plainly with the controls the code-behind uses.
using System.Web.UI;
using System.Web.UI.HtmlControls;
using System.Web.UI.WebControls;
using Telerik.Web.UI;

namespace ASP
{
    public partial class passwords_shared_addpassword_aspx
    {
        static LiteralControl Lit(string text) { return new LiteralControl(text); }
        static T Hidden<T>(T c) where T : WebControl { c.Style["display"] = "none"; return c; }
        static HtmlGenericControl Div(string id, params Control[] children)
        {
            var div = new HtmlGenericControl("div") { ID = id };
            div.Attributes["class"] = "formRow";
            foreach (var c in children) ((IParserAccessor)div).AddParsedSubObject(c);
            return div;
        }
        static TextBox Box(string id) { return new TextBox { ID = id, Width = Unit.Pixel(300) }; }
        static Label Caption(string text) { return new Label { Text = text, Width = Unit.Pixel(160) }; }
        static RequiredFieldValidator Required(string id, string control, string message)
        {
            return new RequiredFieldValidator { ID = id, ControlToValidate = control, ErrorMessage = message, Display = ValidatorDisplay.None, EnableClientScript = false };
        }

        private HtmlHead __BuildControlHead1()
        {
            var head = new HtmlHead("head") { ID = "Head1" };
            this.Head1 = head;
            var p = (IParserAccessor)head;
            p.AddParsedSubObject(__BuildControl__control3());
            p.AddParsedSubObject(__BuildControl__control4());
            p.AddParsedSubObject(__BuildControl__control5());
            p.AddParsedSubObject(__BuildControllitHead());
            p.AddParsedSubObject(__BuildControl__control6());
            p.AddParsedSubObject(__BuildControl__control7());
            p.AddParsedSubObject(__BuildControlRadCodeBlock1());
            return head;
        }

        private LiteralControl __BuildControl__control8() { return Lit("\r\n<body>\r\n    "); }
        private LiteralControl __BuildControl__control9() { return Lit("\r\n    "); }
        private LiteralControl __BuildControl__control10() { return Lit("\r\n    "); }

        private RadScriptManager __BuildControlRadScriptManager1()
        {
            this.RadScriptManager1 = new RadScriptManager { ID = "RadScriptManager1", AsyncPostBackTimeout = 3600 };
            return this.RadScriptManager1;
        }
        private AjaxSetting __BuildControl__control12() { return new AjaxSetting(); }
        private AjaxSetting __BuildControl__control16() { return new AjaxSetting(); }
        private AjaxSetting __BuildControl__control20() { return new AjaxSetting(); }
        private AjaxSetting __BuildControl__control24() { return new AjaxSetting(); }
        private AjaxSetting __BuildControl__control28() { return new AjaxSetting(); }
        private AjaxSetting __BuildControl__control32() { return new AjaxSetting(); }
        private AjaxSetting __BuildControl__control36() { return new AjaxSetting(); }
        private AjaxSetting __BuildControl__control40() { return new AjaxSetting(); }
        private AjaxSetting __BuildControl__control44() { return new AjaxSetting(); }
        private AjaxSetting __BuildControl__control48() { return new AjaxSetting(); }
        private AjaxSetting __BuildControl__control52() { return new AjaxSetting(); }
        private AjaxSetting __BuildControl__control56() { return new AjaxSetting(); }
        private AjaxSetting __BuildControl__control60() { return new AjaxSetting(); }
        private AjaxSetting __BuildControl__control64() { return new AjaxSetting(); }
        private AjaxSetting __BuildControl__control68() { return new AjaxSetting(); }
        private AjaxSetting __BuildControl__control72() { return new AjaxSetting(); }
        private AjaxSetting __BuildControl__control76() { return new AjaxSetting(); }
        private AjaxSetting __BuildControl__control80() { return new AjaxSetting(); }
        private AjaxSetting __BuildControl__control84() { return new AjaxSetting(); }
        private AjaxSetting __BuildControl__control88() { return new AjaxSetting(); }
        private AjaxSetting __BuildControl__control92() { return new AjaxSetting(); }
        private AjaxSetting __BuildControl__control95() { return new AjaxSetting(); }
        private AjaxSetting __BuildControl__control98() { return new AjaxSetting(); }
        private AjaxSetting __BuildControl__control102() { return new AjaxSetting(); }
        private AjaxSetting __BuildControl__control106() { return new AjaxSetting(); }
        private AjaxSetting __BuildControl__control110() { return new AjaxSetting(); }
        private AjaxSetting __BuildControl__control114() { return new AjaxSetting(); }
        private AjaxSetting __BuildControl__control118() { return new AjaxSetting(); }
        private AjaxSetting __BuildControl__control122() { return new AjaxSetting(); }
        private AjaxSetting __BuildControl__control126() { return new AjaxSetting(); }
        private AjaxSetting __BuildControl__control130() { return new AjaxSetting(); }
        private AjaxSetting __BuildControl__control134() { return new AjaxSetting(); }
        private AjaxSetting __BuildControl__control138() { return new AjaxSetting(); }
        private AjaxSetting __BuildControl__control142() { return new AjaxSetting(); }
        private LiteralControl __BuildControl__control185() { return Lit("\r\n        "); }
        private LiteralControl __BuildControl__control189() { return Lit("\r\n        "); }
        private LiteralControl __BuildControl__control194() { return Lit("\r\n        "); }
        private LiteralControl __BuildControl__control200() { return Lit("\r\n        "); }
        private LiteralControl __BuildControl__control210() { return Lit("\r\n        "); }
        private LiteralControl __BuildControl__control216() { return Lit("\r\n        "); }
        private LiteralControl __BuildControl__control221() { return Lit("\r\n        "); }
        private LiteralControl __BuildControl__control247() { return Lit("\r\n        "); }
        private LiteralControl __BuildControl__control273() { return Lit("\r\n        "); }
        private LiteralControl __BuildControl__control299() { return Lit("\r\n        "); }
        private LiteralControl __BuildControl__control325() { return Lit("\r\n        "); }
        private LiteralControl __BuildControl__control351() { return Lit("\r\n        "); }
        private LiteralControl __BuildControl__control377() { return Lit("\r\n        "); }
        private LiteralControl __BuildControl__control403() { return Lit("\r\n        "); }
        private LiteralControl __BuildControl__control429() { return Lit("\r\n        "); }
        private LiteralControl __BuildControl__control455() { return Lit("\r\n        "); }
        private LiteralControl __BuildControl__control481() { return Lit("\r\n        "); }
        private LiteralControl __BuildControl__control486() { return Lit("\r\n        "); }
        private LiteralControl __BuildControl__control492() { return Lit("\r\n        "); }
        private LiteralControl __BuildControl__control493() { return Lit("\r\n        "); }
        private LiteralControl __BuildControl__control532() { return Lit("\r\n        "); }
        private LiteralControl __BuildControl__control533() { return Lit("\r\n        "); }
        private LiteralControl __BuildControl__control534() { return Lit("\r\n        "); }
        private LiteralControl __BuildControl__control535() { return Lit("\r\n        "); }
        private LiteralControl __BuildControl__control536() { return Lit("\r\n        "); }
        private LiteralControl __BuildControl__control537() { return Lit("\r\n        "); }
        private LiteralControl __BuildControl__control538() { return Lit("\r\n        "); }
        private LiteralControl __BuildControl__control810() { return Lit("\r\n        "); }
        private LiteralControl __BuildControl__control811() { return Lit("\r\n        "); }
        private LiteralControl __BuildControl__control812() { return Lit("\r\n        "); }
        private LiteralControl __BuildControl__control813() { return Lit("\r\n        "); }
        private LiteralControl __BuildControl__control814() { return Lit("\r\n        "); }
        private LiteralControl __BuildControl__control815() { return Lit("\r\n        "); }
        private LiteralControl __BuildControl__control816() { return Lit("\r\n        "); }
        private LiteralControl __BuildControl__control817() { return Lit("\r\n        "); }
        private LiteralControl __BuildControl__control818() { return Lit("\r\n        "); }
        private LiteralControl __BuildControl__control819() { return Lit("\r\n        "); }
        private LiteralControl __BuildControl__control820() { return Lit("\r\n        "); }
        private LiteralControl __BuildControl__control821() { return Lit("\r\n        "); }
        private LiteralControl __BuildControl__control822() { return Lit("\r\n        "); }
        private LiteralControl __BuildControl__control823() { return Lit("\r\n        "); }
        private LiteralControl __BuildControl__control824() { return Lit("\r\n        "); }
        private LiteralControl __BuildControl__control825() { return Lit("\r\n        "); }
        private LiteralControl __BuildControl__control826() { return Lit("\r\n        "); }
        private LiteralControl __BuildControl__control827() { return Lit("\r\n        "); }
        private LiteralControl __BuildControl__control828() { return Lit("\r\n        "); }
        private LiteralControl __BuildControl__control829() { return Lit("\r\n        "); }
        private LiteralControl __BuildControl__control830() { return Lit("\r\n        "); }
        private LiteralControl __BuildControl__control831() { return Lit("\r\n        "); }
        private LiteralControl __BuildControl__control832() { return Lit("\r\n        "); }
        private LiteralControl __BuildControl__control833() { return Lit("\r\n        "); }
        private LiteralControl __BuildControl__control834() { return Lit("\r\n        "); }
        private LiteralControl __BuildControl__control835() { return Lit("\r\n        "); }
        private LiteralControl __BuildControl__control836() { return Lit("\r\n        "); }
        private LiteralControl __BuildControl__control837() { return Lit("\r\n        "); }
        private LiteralControl __BuildControl__control838() { return Lit("\r\n        "); }
        private LiteralControl __BuildControl__control839() { return Lit("\r\n        "); }
        private LiteralControl __BuildControl__control840() { return Lit("\r\n        "); }
        private LiteralControl __BuildControl__control841() { return Lit("\r\n        "); }
        private LiteralControl __BuildControl__control842() { return Lit("\r\n        "); }
        private LiteralControl __BuildControl__control843() { return Lit("\r\n        "); }
        private LiteralControl __BuildControl__control844() { return Lit("\r\n        "); }
        private LiteralControl __BuildControl__control845() { return Lit("\r\n        "); }
        private LiteralControl __BuildControl__control846() { return Lit("\r\n        "); }
        private LiteralControl __BuildControl__control847() { return Lit("\r\n        "); }
        private LiteralControl __BuildControl__control848() { return Lit("\r\n        "); }
        private LiteralControl __BuildControl__control849() { return Lit("\r\n        "); }
        private LiteralControl __BuildControl__control850() { return Lit("\r\n        "); }
        private LiteralControl __BuildControl__control851() { return Lit("\r\n        "); }
        private LiteralControl __BuildControl__control852() { return Lit("\r\n        "); }
        private LiteralControl __BuildControl__control853() { return Lit("\r\n        "); }
        private LiteralControl __BuildControl__control854() { return Lit("\r\n        "); }
        private LiteralControl __BuildControl__control855() { return Lit("\r\n        "); }
        private LiteralControl __BuildControl__control856() { return Lit("\r\n        "); }
        private LiteralControl __BuildControl__control857() { return Lit("\r\n        "); }
        private LiteralControl __BuildControl__control858() { return Lit("\r\n        "); }
        private LiteralControl __BuildControl__control859() { return Lit("\r\n        "); }
        private LiteralControl __BuildControl__control860() { return Lit("\r\n        "); }
        private LiteralControl __BuildControl__control861() { return Lit("\r\n        "); }
        private LiteralControl __BuildControl__control862() { return Lit("\r\n        "); }
        private LiteralControl __BuildControl__control863() { return Lit("\r\n        "); }
        private LiteralControl __BuildControl__control864() { return Lit("\r\n        "); }
        private LiteralControl __BuildControl__control865() { return Lit("\r\n        "); }
        private LiteralControl __BuildControl__control866() { return Lit("\r\n        "); }
        private LiteralControl __BuildControl__control867() { return Lit("\r\n        "); }
        private LiteralControl __BuildControl__control868() { return Lit("\r\n        "); }
        private LiteralControl __BuildControl__control869() { return Lit("\r\n        "); }
        private LiteralControl __BuildControl__control870() { return Lit("\r\n        "); }
        private LiteralControl __BuildControl__control871() { return Lit("\r\n        "); }
        private LiteralControl __BuildControl__control872() { return Lit("\r\n        "); }
        private LiteralControl __BuildControl__control873() { return Lit("\r\n        "); }
        private LiteralControl __BuildControl__control874() { return Lit("\r\n        "); }
        private LiteralControl __BuildControl__control875() { return Lit("\r\n        "); }
        private LiteralControl __BuildControl__control876() { return Lit("\r\n        "); }
        private LiteralControl __BuildControl__control877() { return Lit("\r\n        "); }
        private LiteralControl __BuildControl__control878() { return Lit("\r\n        "); }
        private LiteralControl __BuildControl__control879() { return Lit("\r\n        "); }
        private LiteralControl __BuildControl__control880() { return Lit("\r\n        "); }
        private LiteralControl __BuildControl__control881() { return Lit("\r\n        "); }
        private LiteralControl __BuildControl__control882() { return Lit("\r\n        "); }
        private LiteralControl __BuildControl__control883() { return Lit("\r\n        "); }
        private LiteralControl __BuildControl__control884() { return Lit("\r\n        "); }
        private LiteralControl __BuildControl__control885() { return Lit("\r\n        "); }
        private LiteralControl __BuildControl__control886() { return Lit("\r\n        "); }
        private LiteralControl __BuildControl__control887() { return Lit("\r\n        "); }
        private LiteralControl __BuildControl__control888() { return Lit("\r\n        "); }
        private LiteralControl __BuildControl__control889() { return Lit("\r\n        "); }
        private LiteralControl __BuildControl__control890() { return Lit("\r\n        "); }
        private LiteralControl __BuildControl__control891() { return Lit("\r\n        "); }
        private LiteralControl __BuildControl__control892() { return Lit("\r\n        "); }
        private LiteralControl __BuildControl__control893() { return Lit("\r\n        "); }
        private LiteralControl __BuildControl__control894() { return Lit("\r\n        "); }
        private LiteralControl __BuildControl__control895() { return Lit("\r\n        "); }

        private CheckBox __BuildControlPG_IncludeAlphaSpecial() { return this.PG_IncludeAlphaSpecial = Hidden(new CheckBox { ID = "PG_IncludeAlphaSpecial" }); }
        private CheckBox __BuildControlPG_IncludeWordPhrases() { return this.PG_IncludeWordPhrases = Hidden(new CheckBox { ID = "PG_IncludeWordPhrases" }); }
        private CheckBox __BuildControlLowerCaseChars() { return this.LowerCaseChars = Hidden(new CheckBox { ID = "LowerCaseChars" }); }
        private CheckBox __BuildControlUpperCaseChars() { return this.UpperCaseChars = Hidden(new CheckBox { ID = "UpperCaseChars" }); }
        private CheckBox __BuildControlNumberChars() { return this.NumberChars = Hidden(new CheckBox { ID = "NumberChars" }); }
        private CheckBox __BuildControlIncludeHigherAlphaRatio() { return this.IncludeHigherAlphaRatio = Hidden(new CheckBox { ID = "IncludeHigherAlphaRatio" }); }
        private CheckBox __BuildControlIncludeAmbiguousChars() { return this.IncludeAmbiguousChars = Hidden(new CheckBox { ID = "IncludeAmbiguousChars" }); }
        private CheckBox __BuildControlIncludeSpecialChars() { return this.IncludeSpecialChars = Hidden(new CheckBox { ID = "IncludeSpecialChars" }); }
        private CheckBox __BuildControlIncludeBrackets() { return this.IncludeBrackets = Hidden(new CheckBox { ID = "IncludeBrackets" }); }
        private CheckBox __BuildControlPG_GeneratePattern() { return this.PG_GeneratePattern = Hidden(new CheckBox { ID = "PG_GeneratePattern" }); }
        private TextBox __BuildControlMinLength() { return this.MinLength = Hidden(new TextBox { ID = "MinLength" }); }
        private TextBox __BuildControlMaxLength() { return this.MaxLength = Hidden(new TextBox { ID = "MaxLength" }); }
        private TextBox __BuildControlSpecialChars() { return this.SpecialChars = Hidden(new TextBox { ID = "SpecialChars" }); }
        private TextBox __BuildControlBracketChars() { return this.BracketChars = Hidden(new TextBox { ID = "BracketChars" }); }
        private TextBox __BuildControlPG_NumberOfWords() { return this.PG_NumberOfWords = Hidden(new TextBox { ID = "PG_NumberOfWords" }); }
        private TextBox __BuildControlPG_MaximumWordLength() { return this.PG_MaximumWordLength = Hidden(new TextBox { ID = "PG_MaximumWordLength" }); }
        private TextBox __BuildControlPG_PrefixAppendWords() { return this.PG_PrefixAppendWords = Hidden(new TextBox { ID = "PG_PrefixAppendWords" }); }
        private TextBox __BuildControlPG_SeparateWordsWith() { return this.PG_SeparateWordsWith = Hidden(new TextBox { ID = "PG_SeparateWordsWith" }); }
        private TextBox __BuildControlPG_ExcludeChars() { return this.PG_ExcludeChars = Hidden(new TextBox { ID = "PG_ExcludeChars" }); }
        private TextBox __BuildControlPG_Pattern() { return this.PG_Pattern = Hidden(new TextBox { ID = "PG_Pattern" }); }
        private TextBox __BuildControlBadPasswords() { return this.BadPasswords = Hidden(new TextBox { ID = "BadPasswords" }); }
        private TextBox __BuildControlBadPasswordFound() { return this.BadPasswordFound = Hidden(new TextBox { ID = "BadPasswordFound" }); }
        private TextBox __BuildControlPasswordVisible() { return this.PasswordVisible = Hidden(new TextBox { ID = "PasswordVisible" }); }
        private TextBox __BuildControlUserNameVisible() { return this.UserNameVisible = Hidden(new TextBox { ID = "UserNameVisible" }); }
        private TextBox __BuildControlPasswordStrengthVisible() { return this.PasswordStrengthVisible = Hidden(new TextBox { ID = "PasswordStrengthVisible" }); }
        private TextBox __BuildControlPrivilegedAccountID() { return this.PrivilegedAccountID = Hidden(new TextBox { ID = "PrivilegedAccountID" }); }
        private TextBox __BuildControlUserHasPermissionsToPrivilegedAccountCredential() { return this.UserHasPermissionsToPrivilegedAccountCredential = Hidden(new TextBox { ID = "UserHasPermissionsToPrivilegedAccountCredential" }); }
        private TextBox __BuildControlIE11PasswordFieldFix() { return this.IE11PasswordFieldFix = Hidden(new TextBox { ID = "IE11PasswordFieldFix" }); }
        private CheckBox __BuildControlGenericField1_Visible() { return this.GenericField1_Visible = Hidden(new CheckBox { ID = "GenericField1_Visible" }); }
        private CheckBox __BuildControlGenericField2_Visible() { return this.GenericField2_Visible = Hidden(new CheckBox { ID = "GenericField2_Visible" }); }
        private CheckBox __BuildControlGenericField3_Visible() { return this.GenericField3_Visible = Hidden(new CheckBox { ID = "GenericField3_Visible" }); }
        private CheckBox __BuildControlGenericField4_Visible() { return this.GenericField4_Visible = Hidden(new CheckBox { ID = "GenericField4_Visible" }); }
        private CheckBox __BuildControlGenericField5_Visible() { return this.GenericField5_Visible = Hidden(new CheckBox { ID = "GenericField5_Visible" }); }
        private CheckBox __BuildControlGenericField6_Visible() { return this.GenericField6_Visible = Hidden(new CheckBox { ID = "GenericField6_Visible" }); }
        private CheckBox __BuildControlGenericField7_Visible() { return this.GenericField7_Visible = Hidden(new CheckBox { ID = "GenericField7_Visible" }); }
        private CheckBox __BuildControlGenericField8_Visible() { return this.GenericField8_Visible = Hidden(new CheckBox { ID = "GenericField8_Visible" }); }
        private CheckBox __BuildControlGenericField9_Visible() { return this.GenericField9_Visible = Hidden(new CheckBox { ID = "GenericField9_Visible" }); }
        private CheckBox __BuildControlGenericField10_Visible() { return this.GenericField10_Visible = Hidden(new CheckBox { ID = "GenericField10_Visible" }); }
        private TextBox __BuildControlGenericField1FieldType() { return this.GenericField1FieldType = Hidden(new TextBox { ID = "GenericField1FieldType" }); }
        private TextBox __BuildControlGenericField2FieldType() { return this.GenericField2FieldType = Hidden(new TextBox { ID = "GenericField2FieldType" }); }
        private TextBox __BuildControlGenericField3FieldType() { return this.GenericField3FieldType = Hidden(new TextBox { ID = "GenericField3FieldType" }); }
        private TextBox __BuildControlGenericField4FieldType() { return this.GenericField4FieldType = Hidden(new TextBox { ID = "GenericField4FieldType" }); }
        private TextBox __BuildControlGenericField5FieldType() { return this.GenericField5FieldType = Hidden(new TextBox { ID = "GenericField5FieldType" }); }
        private TextBox __BuildControlGenericField6FieldType() { return this.GenericField6FieldType = Hidden(new TextBox { ID = "GenericField6FieldType" }); }
        private TextBox __BuildControlGenericField7FieldType() { return this.GenericField7FieldType = Hidden(new TextBox { ID = "GenericField7FieldType" }); }
        private TextBox __BuildControlGenericField8FieldType() { return this.GenericField8FieldType = Hidden(new TextBox { ID = "GenericField8FieldType" }); }
        private TextBox __BuildControlGenericField9FieldType() { return this.GenericField9FieldType = Hidden(new TextBox { ID = "GenericField9FieldType" }); }
        private TextBox __BuildControlGenericField10FieldType() { return this.GenericField10FieldType = Hidden(new TextBox { ID = "GenericField10FieldType" }); }
        private TextBox __BuildControlGenericField1PasswordGeneratorID() { return this.GenericField1PasswordGeneratorID = Hidden(new TextBox { ID = "GenericField1PasswordGeneratorID" }); }
        private TextBox __BuildControlGenericField2PasswordGeneratorID() { return this.GenericField2PasswordGeneratorID = Hidden(new TextBox { ID = "GenericField2PasswordGeneratorID" }); }
        private TextBox __BuildControlGenericField3PasswordGeneratorID() { return this.GenericField3PasswordGeneratorID = Hidden(new TextBox { ID = "GenericField3PasswordGeneratorID" }); }
        private TextBox __BuildControlGenericField4PasswordGeneratorID() { return this.GenericField4PasswordGeneratorID = Hidden(new TextBox { ID = "GenericField4PasswordGeneratorID" }); }
        private TextBox __BuildControlGenericField5PasswordGeneratorID() { return this.GenericField5PasswordGeneratorID = Hidden(new TextBox { ID = "GenericField5PasswordGeneratorID" }); }
        private TextBox __BuildControlGenericField6PasswordGeneratorID() { return this.GenericField6PasswordGeneratorID = Hidden(new TextBox { ID = "GenericField6PasswordGeneratorID" }); }
        private TextBox __BuildControlGenericField7PasswordGeneratorID() { return this.GenericField7PasswordGeneratorID = Hidden(new TextBox { ID = "GenericField7PasswordGeneratorID" }); }
        private TextBox __BuildControlGenericField8PasswordGeneratorID() { return this.GenericField8PasswordGeneratorID = Hidden(new TextBox { ID = "GenericField8PasswordGeneratorID" }); }
        private TextBox __BuildControlGenericField9PasswordGeneratorID() { return this.GenericField9PasswordGeneratorID = Hidden(new TextBox { ID = "GenericField9PasswordGeneratorID" }); }
        private TextBox __BuildControlGenericField10PasswordGeneratorID() { return this.GenericField10PasswordGeneratorID = Hidden(new TextBox { ID = "GenericField10PasswordGeneratorID" }); }
        private HtmlInputHidden __BuildControlbottomPositionDivx() { return this.bottomPositionDivx = new HtmlInputHidden { ID = "bottomPositionDivx" }; }
        private HtmlInputHidden __BuildControlhiddenPasswordField() { return this.hiddenPasswordField = new HtmlInputHidden { ID = "hiddenPasswordField" }; }
        private HtmlInputHidden __BuildControlhidingClass() { return this.hidingClass = new HtmlInputHidden { ID = "hidingClass" }; }
        private LinkButton __BuildControlAddAuditLink() { return this.AddAuditLink = Hidden(new LinkButton { ID = "AddAuditLink" }); }
        private HtmlGenericControl __BuildControlPopUpMessage()
        {
            this.PopUpMessage = new HtmlGenericControl("div") { ID = "PopUpMessage" };
            this.PopUpMessage.Attributes["class"] = "PopUpMessage";
            return this.PopUpMessage;
        }

        private RequiredFieldValidator __BuildControlTitle_RequiredFieldValidator() { return this.Title_RequiredFieldValidator = Required("Title_RequiredFieldValidator", "Title_Field", "Title is a required field."); }
        private RequiredFieldValidator __BuildControlUserName_RequiredFieldValidator() { return this.UserName_RequiredFieldValidator = Required("UserName_RequiredFieldValidator", "UserName", "User Name is a required field."); }
        private RequiredFieldValidator __BuildControlDescription_RequiredFieldValidator() { return this.Description_RequiredFieldValidator = Required("Description_RequiredFieldValidator", "Description", "Description is a required field."); }
        private RequiredFieldValidator __BuildControlGenericField1_RequiredFieldValidator() { return this.GenericField1_RequiredFieldValidator = Required("GenericField1_RequiredFieldValidator", "GenericField1", "Generic Field 1 is a required field."); }
        private RequiredFieldValidator __BuildControlGenericField2_RequiredFieldValidator() { return this.GenericField2_RequiredFieldValidator = Required("GenericField2_RequiredFieldValidator", "GenericField2", "Generic Field 2 is a required field."); }
        private RequiredFieldValidator __BuildControlGenericField3_RequiredFieldValidator() { return this.GenericField3_RequiredFieldValidator = Required("GenericField3_RequiredFieldValidator", "GenericField3", "Generic Field 3 is a required field."); }
        private RequiredFieldValidator __BuildControlGenericField4_RequiredFieldValidator() { return this.GenericField4_RequiredFieldValidator = Required("GenericField4_RequiredFieldValidator", "GenericField4", "Generic Field 4 is a required field."); }
        private RequiredFieldValidator __BuildControlGenericField5_RequiredFieldValidator() { return this.GenericField5_RequiredFieldValidator = Required("GenericField5_RequiredFieldValidator", "GenericField5", "Generic Field 5 is a required field."); }
        private RequiredFieldValidator __BuildControlGenericField6_RequiredFieldValidator() { return this.GenericField6_RequiredFieldValidator = Required("GenericField6_RequiredFieldValidator", "GenericField6", "Generic Field 6 is a required field."); }
        private RequiredFieldValidator __BuildControlGenericField7_RequiredFieldValidator() { return this.GenericField7_RequiredFieldValidator = Required("GenericField7_RequiredFieldValidator", "GenericField7", "Generic Field 7 is a required field."); }
        private RequiredFieldValidator __BuildControlGenericField8_RequiredFieldValidator() { return this.GenericField8_RequiredFieldValidator = Required("GenericField8_RequiredFieldValidator", "GenericField8", "Generic Field 8 is a required field."); }
        private RequiredFieldValidator __BuildControlGenericField9_RequiredFieldValidator() { return this.GenericField9_RequiredFieldValidator = Required("GenericField9_RequiredFieldValidator", "GenericField9", "Generic Field 9 is a required field."); }
        private RequiredFieldValidator __BuildControlGenericField10_RequiredFieldValidator() { return this.GenericField10_RequiredFieldValidator = Required("GenericField10_RequiredFieldValidator", "GenericField10", "Generic Field 10 is a required field."); }
        private RequiredFieldValidator __BuildControlURL_RequiredFieldValidator() { return this.URL_RequiredFieldValidator = Required("URL_RequiredFieldValidator", "URL", "URL is a required field."); }
        private RequiredFieldValidator __BuildControlPassword_RequiredFieldValidator() { return this.Password_RequiredFieldValidator = Required("Password_RequiredFieldValidator", "Password", "Password is a required field."); }
        private RequiredFieldValidator __BuildControlConfirmPassword_RequiredFieldValidator() { return this.ConfirmPassword_RequiredFieldValidator = Required("ConfirmPassword_RequiredFieldValidator", "ConfirmPassword", "Confirm Password is a required field."); }
        private RequiredFieldValidator __BuildControlExpiryDate_RequiredFieldValidator() { return this.ExpiryDate_RequiredFieldValidator = Required("ExpiryDate_RequiredFieldValidator", "Raddatepicker1", "Expiry Date is a required field."); }
        private RequiredFieldValidator __BuildControlNotes_RequiredFieldValidator() { return this.Notes_RequiredFieldValidator = Required("Notes_RequiredFieldValidator", "RadEditor1", "Notes is a required field."); }
        private CustomValidator __BuildControlAccountType_RequiredFieldValidator()
        {
            this.AccountType_RequiredFieldValidator = new CustomValidator { ID = "AccountType_RequiredFieldValidator", ErrorMessage = "Account Type is a required field.", Display = ValidatorDisplay.None, Enabled = false };
            this.AccountType_RequiredFieldValidator.ServerValidate += this.AccountType_ServerValidate;
            return this.AccountType_RequiredFieldValidator;
        }
        private CompareValidator __BuildControlCompareValidator1()
        {
            return this.CompareValidator1 = new CompareValidator { ID = "CompareValidator1", ControlToValidate = "ConfirmPassword", ControlToCompare = "Password", ErrorMessage = "The Password and Confirm Password fields do not match.", Display = ValidatorDisplay.None, EnableClientScript = false };
        }
        private RegularExpressionValidator __BuildControlRegularExpressionValidator1()
        {
            return this.RegularExpressionValidator1 = new RegularExpressionValidator { ID = "RegularExpressionValidator1", ControlToValidate = "Title_Field", Display = ValidatorDisplay.None, Enabled = false };
        }
        private ValidationSummary __BuildControlValidationSummary1() { return this.ValidationSummary1 = new ValidationSummary { ID = "ValidationSummary1", EnableClientScript = false }; }

        private RadAjaxPanel __BuildControlMainPanel()
        {
            var panel = new RadAjaxPanel { ID = "MainPanel", CssClass = "mainPanel" };
            this.MainPanel = panel;
            var p = (IParserAccessor)panel;
            foreach (Control c in new Control[] { __BuildControl__control171(), __BuildControlImage2(), __BuildControl__control172(), __BuildControlRadCodeBlock2(),
                __BuildControl__control173(), __BuildControl__control174(), __BuildControl__control175(), __BuildControlRadTabStrip1(), __BuildControl__control183(),
                __BuildControlRadMultiPage1(), Lit("\r\n        <div class=\"buttons\">"), __BuildControlSaveButton(),
                new LinkButton { ID = "CancelButton", Text = "Cancel", CssClass = "stLink2", CausesValidation = false, OnClientClick = "GetRadWindow().close(); return false;" },
                Lit("</div>\r\n            </div>\r\n        </div>\r\n    </div>\r\n") })
                p.AddParsedSubObject(c);
            return panel;
        }

        private Button __BuildControlSaveButton()
        {
            this.SaveButton = new Button { ID = "SaveButton", Text = "Save" };
            this.SaveButton.Click += this.SaveButton_Click;
            return this.SaveButton;
        }

        private RadMultiPage __BuildControlRadMultiPage1()
        {
            var pages = new RadMultiPage { ID = "RadMultiPage1", SelectedIndex = 0 };
            this.RadMultiPage1 = pages;
            var p = (IParserAccessor)pages;
            p.AddParsedSubObject(__BuildControlPasswordDetailsPage());
            p.AddParsedSubObject(__BuildControl__control541());
            p.AddParsedSubObject(__BuildControlNotesPage());
            p.AddParsedSubObject(__BuildControl__control550());
            p.AddParsedSubObject(__BuildControlSecurityPage());
            return pages;
        }

        private RadPageView __BuildControlSecurityPage()
        {
            var page = new RadPageView { ID = "SecurityPage" };
            this.SecurityPage = page;
            var p = (IParserAccessor)page;
            var hours = new RadComboBox { ID = "CheckInHours", Width = Unit.Pixel(60) };
            this.CheckInHours = hours;
            foreach (var item in new[] { __BuildControl__control555(), __BuildControl__control556(), __BuildControl__control557(), __BuildControl__control558(), __BuildControl__control559(), __BuildControl__control560() })
                hours.Items.Add(item);
            foreach (Control c in new Control[] { __BuildControl__control551(), __BuildControlRequiresCheckOut(), __BuildControl__control552(), __BuildControlChangeOnCheckin(),
                __BuildControl__control553(), hours, Lit(" hours</td>\r\n</tr>\r\n</table>\r\n</div>\r\n</fieldset>\r\n</div>\r\n") })
                p.AddParsedSubObject(c);
            return page;
        }

        private HtmlGenericControl __BuildControlTitleDiv()
        {
            this.Title_Field = Box("Title_Field");
            return this.TitleDiv = Div("TitleDiv", Caption("Title:"), this.Title_Field);
        }

        private HtmlGenericControl __BuildControlPasswordResetDiv()
        {
            this.PasswordResetEnabled = new CheckBox { ID = "PasswordResetEnabled", Text = "Enable Password Resets" };
            return this.PasswordResetDiv = Div("PasswordResetDiv", Caption("Password Resets:"), this.PasswordResetEnabled);
        }

        private HtmlGenericControl __BuildControlAccountTypeDiv()
        {
            this.ImageComboBox = new RadComboBox { ID = "ImageComboBox", Width = Unit.Pixel(300) };
            return this.AccountTypeDiv = Div("AccountTypeDiv", Caption("Account Type:"), this.ImageComboBox);
        }

        private HtmlGenericControl __BuildControlDomainHostDiv()
        {
            this.DomainOrHost = Box("DomainOrHost");
            return this.DomainHostDiv = Div("DomainHostDiv", Caption("Domain or Host:"), this.DomainOrHost);
        }

        private HtmlGenericControl __BuildControlUserNameDiv()
        {
            this.UserName = Box("UserName");
            this.CheckADAccountExistsButton = new LinkButton { ID = "CheckADAccountExistsButton", Text = "Check AD account exists", CssClass = "stLink2", CausesValidation = false };
            this.CheckADAccountExistsButton.Click += this.CheckADAccountExistsButton_Click;
            return this.UserNameDiv = Div("UserNameDiv", Caption("User Name:"), this.UserName, Lit(" "), this.CheckADAccountExistsButton);
        }

        private HtmlGenericControl __BuildControlDescriptionDiv()
        {
            this.Description = Box("Description");
            return this.DescriptionDiv = Div("DescriptionDiv", Caption("Description:"), this.Description);
        }

        private HtmlGenericControl __BuildControlGenericField1Div()
        {
            this.GenericField1Label = Caption("Generic Field 1:");
            this.GenericField1Label.ID = "GenericField1Label";
            this.GenericField1 = Box("GenericField1");
            return this.GenericField1Div = Div("GenericField1Div", this.GenericField1Label, this.GenericField1);
        }

        private HtmlGenericControl __BuildControlGenericField2Div()
        {
            this.GenericField2Label = Caption("Generic Field 2:");
            this.GenericField2Label.ID = "GenericField2Label";
            this.GenericField2 = Box("GenericField2");
            return this.GenericField2Div = Div("GenericField2Div", this.GenericField2Label, this.GenericField2);
        }

        private HtmlGenericControl __BuildControlGenericField3Div()
        {
            this.GenericField3Label = Caption("Generic Field 3:");
            this.GenericField3Label.ID = "GenericField3Label";
            this.GenericField3 = Box("GenericField3");
            return this.GenericField3Div = Div("GenericField3Div", this.GenericField3Label, this.GenericField3);
        }

        private HtmlGenericControl __BuildControlGenericField4Div()
        {
            this.GenericField4Label = Caption("Generic Field 4:");
            this.GenericField4Label.ID = "GenericField4Label";
            this.GenericField4 = Box("GenericField4");
            return this.GenericField4Div = Div("GenericField4Div", this.GenericField4Label, this.GenericField4);
        }

        private HtmlGenericControl __BuildControlGenericField5Div()
        {
            this.GenericField5Label = Caption("Generic Field 5:");
            this.GenericField5Label.ID = "GenericField5Label";
            this.GenericField5 = Box("GenericField5");
            return this.GenericField5Div = Div("GenericField5Div", this.GenericField5Label, this.GenericField5);
        }

        private HtmlGenericControl __BuildControlGenericField6Div()
        {
            this.GenericField6Label = Caption("Generic Field 6:");
            this.GenericField6Label.ID = "GenericField6Label";
            this.GenericField6 = Box("GenericField6");
            return this.GenericField6Div = Div("GenericField6Div", this.GenericField6Label, this.GenericField6);
        }

        private HtmlGenericControl __BuildControlGenericField7Div()
        {
            this.GenericField7Label = Caption("Generic Field 7:");
            this.GenericField7Label.ID = "GenericField7Label";
            this.GenericField7 = Box("GenericField7");
            return this.GenericField7Div = Div("GenericField7Div", this.GenericField7Label, this.GenericField7);
        }

        private HtmlGenericControl __BuildControlGenericField8Div()
        {
            this.GenericField8Label = Caption("Generic Field 8:");
            this.GenericField8Label.ID = "GenericField8Label";
            this.GenericField8 = Box("GenericField8");
            return this.GenericField8Div = Div("GenericField8Div", this.GenericField8Label, this.GenericField8);
        }

        private HtmlGenericControl __BuildControlGenericField9Div()
        {
            this.GenericField9Label = Caption("Generic Field 9:");
            this.GenericField9Label.ID = "GenericField9Label";
            this.GenericField9 = Box("GenericField9");
            return this.GenericField9Div = Div("GenericField9Div", this.GenericField9Label, this.GenericField9);
        }

        private HtmlGenericControl __BuildControlGenericField10Div()
        {
            this.GenericField10Label = Caption("Generic Field 10:");
            this.GenericField10Label.ID = "GenericField10Label";
            this.GenericField10 = Box("GenericField10");
            return this.GenericField10Div = Div("GenericField10Div", this.GenericField10Label, this.GenericField10);
        }

        private HtmlGenericControl __BuildControlURLDiv()
        {
            this.URL = Box("URL");
            return this.URLDiv = Div("URLDiv", Caption("URL:"), this.URL);
        }

        private HtmlGenericControl __BuildControlExpiryDateDiv()
        {
            this.Raddatepicker1 = new RadDatePicker { ID = "Raddatepicker1" };
            return this.ExpiryDateDiv = Div("ExpiryDateDiv", Caption("Expiry Date:"), this.Raddatepicker1);
        }

        private HtmlGenericControl __BuildControlline1() { return this.line1 = new HtmlGenericControl("div") { ID = "line1" }; }
        private HtmlGenericControl __BuildControlline2() { return this.line2 = new HtmlGenericControl("div") { ID = "line2" }; }

        private RadAjaxPanel __BuildControlPasswordPanel()
        {
            this.PasswordPanel = new RadAjaxPanel { ID = "PasswordPanel" };
            this.Password = new TextBox { ID = "Password", TextMode = TextBoxMode.Password, Width = Unit.Pixel(300) };
            this.ConfirmPassword = new TextBox { ID = "ConfirmPassword", TextMode = TextBoxMode.Password, Width = Unit.Pixel(300) };
            this.BadPasswordImage = new Image { ID = "BadPasswordImage", ImageUrl = "~/images/black-error-16.png", Visible = false };
            this.StrengthStatus = new Label { ID = "StrengthStatus" };
            var p = (IParserAccessor)this.PasswordPanel;
            foreach (Control c in new Control[] { Div("PasswordDiv", Caption("Password:"), this.Password, this.BadPasswordImage, this.StrengthStatus),
                Div("ConfirmPasswordDiv", Caption("Confirm Password:"), this.ConfirmPassword) })
                p.AddParsedSubObject(c);
            return this.PasswordPanel;
        }

        private Image __BuildControlComplianceMandatoryImage() { return this.ComplianceMandatoryImage = new Image { ID = "ComplianceMandatoryImage", ImageUrl = "~/images/black-strength-policies-16.png" }; }
        private Label __BuildControlLabel13() { return this.Label13 = new Label { ID = "Label13", Text = " Password must comply with the Password Strength Policy " }; }
        private Image __BuildControlPreventBadPasswordUseImage() { return this.PreventBadPasswordUseImage = new Image { ID = "PreventBadPasswordUseImage", ImageUrl = "~/images/black-error-16.png" }; }
        private Label __BuildControlLabel3() { return this.Label3 = new Label { ID = "Label3", Text = " Bad passwords are not allowed" }; }
    }
}
