/*
 * Assembles the add-password page's control tree when the page initializes. FrameworkInitialize
 * runs the base setup, sets the page's string resource pointer and calls __BuildControlTree. That
 * method sets the view-state encryption mode, runs InitializeCulture, and then appends five
 * children in order: a leading literal, the head, a literal, the form from __BuildControlform1,
 * and the closing literal from __BuildControl__control896. __BuildControlform1 creates the form,
 * stores it in the form1 field and appends its children one at a time, alternating literal markup
 * with controls. Each AddParsedSubObject call appends, so call order is render order;
 * FastObjectFactory_app_web_addpassword_aspx_408d15b8 hands out new page instances through a
 * static method.
 */
using System.Web;
using System.Web.UI;
using System.Web.UI.HtmlControls;
using System.Web.UI.WebControls;
using Telerik.Web.UI;

namespace ASP
{
    public partial class passwords_shared_addpassword_aspx : global::passwords_shared_addpassword
    {
        /// <summary>
        /// Builds the page's HtmlForm with 177 direct children: 89 LiteralControl blocks and 88
        /// controls, added as literal, control, literal, control and so on, ending on a literal.
        /// Each child comes from its own builder call and is appended right after it is built.
        /// Moving a pair of calls moves that markup or control in the rendered form.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private HtmlForm __BuildControlform1()
        {
            HtmlForm inst0 = new HtmlForm();
            // The field is set before any child is built. It holds the same instance this method
            // returns and __BuildControlTree adds to the page, so code reading form1 sees the
            // populated form.
            this.form1 = inst0;
            inst0.ID = "form1";
            // This opening literal is built before the locals are declared, but it is still the
            // first child added, at the start of the sequence below.
            LiteralControl __ctrl = __BuildControl__control9();
            // Each local below is assigned exactly once from its builder. Their numbering does not
            // follow add order: inst45, the script manager, is the second child, and inst1 is the
            // tenth. By type the 88 controls are 38 TextBox, 20 CheckBox, 18
            // RequiredFieldValidator, 3 HtmlInputHidden, one each of CustomValidator,
            // CompareValidator, RegularExpressionValidator, ValidationSummary, LinkButton and
            // HtmlGenericControl, plus the Telerik RadScriptManager, RadAjaxManager and
            // RadAjaxPanel.
            CheckBox inst1;
            TextBox inst2;
            LiteralControl __ctrl0;
            TextBox inst3;
            LiteralControl __ctrl1;
            TextBox inst4;
            LiteralControl __ctrl2;
            TextBox inst5;
            LiteralControl __ctrl3;
            TextBox inst6;
            LiteralControl __ctrl4;
            LiteralControl __ctrl5;
            TextBox inst7;
            LiteralControl __ctrl6;
            TextBox inst8;
            LiteralControl __ctrl7;
            TextBox inst9;
            LiteralControl __ctrl8;
            TextBox inst10;
            LiteralControl __ctrl9;
            TextBox inst11;
            LiteralControl __ctrl10;
            TextBox inst12;
            LiteralControl __ctrl11;
            TextBox inst13;
            LiteralControl __ctrl12;
            LiteralControl __ctrl13;
            TextBox inst14;
            LiteralControl __ctrl14;
            TextBox inst15;
            LiteralControl __ctrl15;
            TextBox inst16;
            LiteralControl __ctrl16;
            TextBox inst17;
            LiteralControl __ctrl17;
            LiteralControl __ctrl18;
            RequiredFieldValidator inst18;
            LiteralControl __ctrl19;
            RequiredFieldValidator inst19;
            LiteralControl __ctrl20;
            RequiredFieldValidator inst20;
            LiteralControl __ctrl21;
            RequiredFieldValidator inst21;
            LiteralControl __ctrl22;
            RequiredFieldValidator inst22;
            LiteralControl __ctrl23;
            RequiredFieldValidator inst23;
            LiteralControl __ctrl24;
            TextBox inst24;
            RequiredFieldValidator inst25;
            LiteralControl __ctrl25;
            RequiredFieldValidator inst26;
            LiteralControl __ctrl26;
            RequiredFieldValidator inst27;
            LiteralControl __ctrl27;
            RequiredFieldValidator inst28;
            LiteralControl __ctrl28;
            RequiredFieldValidator inst29;
            LiteralControl __ctrl29;
            LiteralControl __ctrl30;
            RequiredFieldValidator inst30;
            LiteralControl __ctrl31;
            RequiredFieldValidator inst31;
            LiteralControl __ctrl32;
            CustomValidator inst32;
            LiteralControl __ctrl33;
            RequiredFieldValidator inst33;
            LiteralControl __ctrl34;
            CheckBox inst34;
            RequiredFieldValidator inst35;
            LiteralControl __ctrl35;
            RequiredFieldValidator inst36;
            LiteralControl __ctrl36;
            RequiredFieldValidator inst37;
            LiteralControl __ctrl37;
            CompareValidator inst38;
            LiteralControl __ctrl38;
            RegularExpressionValidator inst39;
            LiteralControl __ctrl39;
            LiteralControl __ctrl40;
            HtmlInputHidden inst40;
            LiteralControl __ctrl41;
            HtmlInputHidden inst41;
            LiteralControl __ctrl42;
            LiteralControl __ctrl43;
            LinkButton inst42;
            LiteralControl __ctrl44;
            LiteralControl __ctrl45;
            HtmlGenericControl inst43;
            LiteralControl __ctrl46;
            LiteralControl __ctrl47;
            CheckBox inst44;
            LiteralControl __ctrl48;
            RadScriptManager inst45;
            LiteralControl __ctrl49;
            CheckBox inst46;
            LiteralControl __ctrl50;
            CheckBox inst47;
            LiteralControl __ctrl51;
            CheckBox inst48;
            LiteralControl __ctrl52;
            CheckBox inst49;
            LiteralControl __ctrl53;
            CheckBox inst50;
            LiteralControl __ctrl54;
            LiteralControl __ctrl55;
            CheckBox inst51;
            LiteralControl __ctrl56;
            TextBox inst52;
            LiteralControl __ctrl57;
            TextBox inst53;
            LiteralControl __ctrl58;
            TextBox inst54;
            LiteralControl __ctrl59;
            TextBox inst55;
            LiteralControl __ctrl60;
            RadAjaxManager inst56;
            LiteralControl __ctrl61;
            TextBox inst57;
            LiteralControl __ctrl62;
            TextBox inst58;
            LiteralControl __ctrl63;
            CheckBox inst59;
            LiteralControl __ctrl64;
            TextBox inst60;
            LiteralControl __ctrl65;
            TextBox inst61;
            LiteralControl __ctrl66;
            LiteralControl __ctrl67;
            TextBox inst62;
            LiteralControl __ctrl68;
            TextBox inst63;
            LiteralControl __ctrl69;
            TextBox inst64;
            LiteralControl __ctrl70;
            TextBox inst65;
            LiteralControl __ctrl71;
            TextBox inst66;
            LiteralControl __ctrl72;
            CheckBox inst67;
            LiteralControl __ctrl73;
            RadAjaxPanel inst68;
            LiteralControl __ctrl74;
            CheckBox inst69;
            LiteralControl __ctrl75;
            CheckBox inst70;
            LiteralControl __ctrl76;
            CheckBox inst71;
            LiteralControl __ctrl77;
            CheckBox inst72;
            LiteralControl __ctrl78;
            CheckBox inst73;
            LiteralControl __ctrl79;
            LiteralControl __ctrl80;
            CheckBox inst74;
            LiteralControl __ctrl81;
            CheckBox inst75;
            LiteralControl __ctrl82;
            CheckBox inst76;
            LiteralControl __ctrl83;
            CheckBox inst77;
            LiteralControl __ctrl84;
            TextBox inst78;
            LiteralControl __ctrl85;
            TextBox inst79;
            TextBox inst80;
            LiteralControl __ctrl86;
            TextBox inst81;
            LiteralControl __ctrl87;
            TextBox inst82;
            TextBox inst83;
            TextBox inst84;
            TextBox inst85;
            RequiredFieldValidator inst86;
            ValidationSummary inst87;
            HtmlInputHidden inst88;
            // AddParsedSubObject is reached through the IParserAccessor interface, which HtmlForm
            // implements. For a Control this adds the object to its Controls collection, so each
            // call below appends one child after the previous one.
            IParserAccessor basetemplate;
            basetemplate = inst0;
            basetemplate.AddParsedSubObject(__ctrl);
            // The RadScriptManager is added right after the first literal, ahead of the
            // RadAjaxManager and the MainPanel RadAjaxPanel. Telerik's Ajax controls expect the
            // script manager to come earlier on the page than they do, so it should stay first
            // among them.
            inst45 = __BuildControlRadScriptManager1();
            basetemplate.AddParsedSubObject(inst45);
            __ctrl0 = __BuildControl__control10();
            basetemplate.AddParsedSubObject(__ctrl0);
            inst56 = __BuildControlRadAjaxManager1();
            basetemplate.AddParsedSubObject(inst56);
            __ctrl1 = __BuildControl__control170();
            basetemplate.AddParsedSubObject(__ctrl1);
            // MainPanel is the form's only RadAjaxPanel. Every control added after it is a sibling
            // directly under the form, not a child inside the panel.
            inst68 = __BuildControlMainPanel();
            basetemplate.AddParsedSubObject(inst68);
            __ctrl2 = __BuildControl__control810();
            basetemplate.AddParsedSubObject(__ctrl2);
            // From here to PG_Pattern comes a run of CheckBox and TextBox controls whose names
            // match password-generation settings. The builders decide their values; this method
            // only fixes their types and their place in the form.
            inst46 = __BuildControlPG_IncludeAlphaSpecial();
            basetemplate.AddParsedSubObject(inst46);
            __ctrl3 = __BuildControl__control811();
            basetemplate.AddParsedSubObject(__ctrl3);
            inst1 = __BuildControlPG_IncludeWordPhrases();
            basetemplate.AddParsedSubObject(inst1);
            __ctrl4 = __BuildControl__control812();
            basetemplate.AddParsedSubObject(__ctrl4);
            inst2 = __BuildControlMinLength();
            basetemplate.AddParsedSubObject(inst2);
            __ctrl5 = __BuildControl__control813();
            basetemplate.AddParsedSubObject(__ctrl5);
            inst24 = __BuildControlMaxLength();
            basetemplate.AddParsedSubObject(inst24);
            __ctrl6 = __BuildControl__control814();
            basetemplate.AddParsedSubObject(__ctrl6);
            inst34 = __BuildControlLowerCaseChars();
            basetemplate.AddParsedSubObject(inst34);
            __ctrl7 = __BuildControl__control815();
            basetemplate.AddParsedSubObject(__ctrl7);
            inst44 = __BuildControlUpperCaseChars();
            basetemplate.AddParsedSubObject(inst44);
            __ctrl8 = __BuildControl__control816();
            basetemplate.AddParsedSubObject(__ctrl8);
            inst47 = __BuildControlNumberChars();
            basetemplate.AddParsedSubObject(inst47);
            __ctrl9 = __BuildControl__control817();
            basetemplate.AddParsedSubObject(__ctrl9);
            inst48 = __BuildControlIncludeHigherAlphaRatio();
            basetemplate.AddParsedSubObject(inst48);
            __ctrl10 = __BuildControl__control818();
            basetemplate.AddParsedSubObject(__ctrl10);
            inst49 = __BuildControlIncludeAmbiguousChars();
            basetemplate.AddParsedSubObject(inst49);
            __ctrl11 = __BuildControl__control819();
            basetemplate.AddParsedSubObject(__ctrl11);
            inst51 = __BuildControlIncludeSpecialChars();
            basetemplate.AddParsedSubObject(inst51);
            __ctrl12 = __BuildControl__control820();
            basetemplate.AddParsedSubObject(__ctrl12);
            inst3 = __BuildControlSpecialChars();
            basetemplate.AddParsedSubObject(inst3);
            __ctrl13 = __BuildControl__control821();
            basetemplate.AddParsedSubObject(__ctrl13);
            inst59 = __BuildControlIncludeBrackets();
            basetemplate.AddParsedSubObject(inst59);
            __ctrl14 = __BuildControl__control822();
            basetemplate.AddParsedSubObject(__ctrl14);
            inst4 = __BuildControlBracketChars();
            basetemplate.AddParsedSubObject(inst4);
            __ctrl15 = __BuildControl__control823();
            basetemplate.AddParsedSubObject(__ctrl15);
            inst5 = __BuildControlPG_NumberOfWords();
            basetemplate.AddParsedSubObject(inst5);
            __ctrl16 = __BuildControl__control824();
            basetemplate.AddParsedSubObject(__ctrl16);
            inst6 = __BuildControlPG_MaximumWordLength();
            basetemplate.AddParsedSubObject(inst6);
            __ctrl17 = __BuildControl__control825();
            basetemplate.AddParsedSubObject(__ctrl17);
            inst7 = __BuildControlPG_PrefixAppendWords();
            basetemplate.AddParsedSubObject(inst7);
            __ctrl18 = __BuildControl__control826();
            basetemplate.AddParsedSubObject(__ctrl18);
            inst8 = __BuildControlPG_SeparateWordsWith();
            basetemplate.AddParsedSubObject(inst8);
            __ctrl19 = __BuildControl__control827();
            basetemplate.AddParsedSubObject(__ctrl19);
            inst9 = __BuildControlPG_ExcludeChars();
            basetemplate.AddParsedSubObject(inst9);
            __ctrl20 = __BuildControl__control828();
            basetemplate.AddParsedSubObject(__ctrl20);
            inst50 = __BuildControlPG_GeneratePattern();
            basetemplate.AddParsedSubObject(inst50);
            __ctrl21 = __BuildControl__control829();
            basetemplate.AddParsedSubObject(__ctrl21);
            inst57 = __BuildControlPG_Pattern();
            basetemplate.AddParsedSubObject(inst57);
            __ctrl22 = __BuildControl__control830();
            basetemplate.AddParsedSubObject(__ctrl22);
            // BadPasswords and BadPasswordFound are both TextBox controls, added between the
            // PG_Pattern TextBox and the visibility controls.
            inst10 = __BuildControlBadPasswords();
            basetemplate.AddParsedSubObject(inst10);
            __ctrl23 = __BuildControl__control831();
            basetemplate.AddParsedSubObject(__ctrl23);
            inst11 = __BuildControlBadPasswordFound();
            basetemplate.AddParsedSubObject(inst11);
            __ctrl24 = __BuildControl__control832();
            basetemplate.AddParsedSubObject(__ctrl24);
            // PasswordVisible, UserNameVisible and PasswordStrengthVisible are TextBox controls,
            // not CheckBoxes, while the GenericFieldN_Visible controls that follow are CheckBox
            // controls.
            inst52 = __BuildControlPasswordVisible();
            basetemplate.AddParsedSubObject(inst52);
            __ctrl25 = __BuildControl__control833();
            basetemplate.AddParsedSubObject(__ctrl25);
            inst53 = __BuildControlUserNameVisible();
            basetemplate.AddParsedSubObject(inst53);
            __ctrl26 = __BuildControl__control834();
            basetemplate.AddParsedSubObject(__ctrl26);
            inst54 = __BuildControlPasswordStrengthVisible();
            basetemplate.AddParsedSubObject(inst54);
            __ctrl27 = __BuildControl__control835();
            basetemplate.AddParsedSubObject(__ctrl27);
            // Three groups of ten start here, each in field order 1 to 10: the _Visible
            // CheckBoxes, then the FieldType TextBoxes, then the PasswordGeneratorID TextBoxes.
            // The ten GenericFieldN_RequiredFieldValidator controls further down keep the same
            // 1-to-10 order.
            inst67 = __BuildControlGenericField1_Visible();
            basetemplate.AddParsedSubObject(inst67);
            __ctrl28 = __BuildControl__control836();
            basetemplate.AddParsedSubObject(__ctrl28);
            inst69 = __BuildControlGenericField2_Visible();
            basetemplate.AddParsedSubObject(inst69);
            __ctrl29 = __BuildControl__control837();
            basetemplate.AddParsedSubObject(__ctrl29);
            inst70 = __BuildControlGenericField3_Visible();
            basetemplate.AddParsedSubObject(inst70);
            __ctrl30 = __BuildControl__control838();
            basetemplate.AddParsedSubObject(__ctrl30);
            inst71 = __BuildControlGenericField4_Visible();
            basetemplate.AddParsedSubObject(inst71);
            __ctrl31 = __BuildControl__control839();
            basetemplate.AddParsedSubObject(__ctrl31);
            inst72 = __BuildControlGenericField5_Visible();
            basetemplate.AddParsedSubObject(inst72);
            __ctrl32 = __BuildControl__control840();
            basetemplate.AddParsedSubObject(__ctrl32);
            inst73 = __BuildControlGenericField6_Visible();
            basetemplate.AddParsedSubObject(inst73);
            __ctrl33 = __BuildControl__control841();
            basetemplate.AddParsedSubObject(__ctrl33);
            inst74 = __BuildControlGenericField7_Visible();
            basetemplate.AddParsedSubObject(inst74);
            __ctrl34 = __BuildControl__control842();
            basetemplate.AddParsedSubObject(__ctrl34);
            inst75 = __BuildControlGenericField8_Visible();
            basetemplate.AddParsedSubObject(inst75);
            __ctrl35 = __BuildControl__control843();
            basetemplate.AddParsedSubObject(__ctrl35);
            inst76 = __BuildControlGenericField9_Visible();
            basetemplate.AddParsedSubObject(inst76);
            __ctrl36 = __BuildControl__control844();
            basetemplate.AddParsedSubObject(__ctrl36);
            inst77 = __BuildControlGenericField10_Visible();
            basetemplate.AddParsedSubObject(inst77);
            __ctrl37 = __BuildControl__control845();
            basetemplate.AddParsedSubObject(__ctrl37);
            // Second group of ten: one FieldType TextBox per generic field. Their locals are
            // inst78, inst80 to inst84, inst12, inst13, inst15 and inst58, so the numbers give no
            // clue to the field.
            inst78 = __BuildControlGenericField1FieldType();
            basetemplate.AddParsedSubObject(inst78);
            __ctrl38 = __BuildControl__control846();
            basetemplate.AddParsedSubObject(__ctrl38);
            inst80 = __BuildControlGenericField2FieldType();
            basetemplate.AddParsedSubObject(inst80);
            __ctrl39 = __BuildControl__control847();
            basetemplate.AddParsedSubObject(__ctrl39);
            inst81 = __BuildControlGenericField3FieldType();
            basetemplate.AddParsedSubObject(inst81);
            __ctrl40 = __BuildControl__control848();
            basetemplate.AddParsedSubObject(__ctrl40);
            inst82 = __BuildControlGenericField4FieldType();
            basetemplate.AddParsedSubObject(inst82);
            __ctrl41 = __BuildControl__control849();
            basetemplate.AddParsedSubObject(__ctrl41);
            inst83 = __BuildControlGenericField5FieldType();
            basetemplate.AddParsedSubObject(inst83);
            __ctrl42 = __BuildControl__control850();
            basetemplate.AddParsedSubObject(__ctrl42);
            inst84 = __BuildControlGenericField6FieldType();
            basetemplate.AddParsedSubObject(inst84);
            __ctrl43 = __BuildControl__control851();
            basetemplate.AddParsedSubObject(__ctrl43);
            inst12 = __BuildControlGenericField7FieldType();
            basetemplate.AddParsedSubObject(inst12);
            __ctrl44 = __BuildControl__control852();
            basetemplate.AddParsedSubObject(__ctrl44);
            inst13 = __BuildControlGenericField8FieldType();
            basetemplate.AddParsedSubObject(inst13);
            __ctrl45 = __BuildControl__control853();
            basetemplate.AddParsedSubObject(__ctrl45);
            inst15 = __BuildControlGenericField9FieldType();
            basetemplate.AddParsedSubObject(inst15);
            __ctrl46 = __BuildControl__control854();
            basetemplate.AddParsedSubObject(__ctrl46);
            inst58 = __BuildControlGenericField10FieldType();
            basetemplate.AddParsedSubObject(inst58);
            __ctrl47 = __BuildControl__control855();
            basetemplate.AddParsedSubObject(__ctrl47);
            // Third group of ten: one PasswordGeneratorID TextBox per generic field, again added
            // in field order rather than local-number order.
            inst60 = __BuildControlGenericField1PasswordGeneratorID();
            basetemplate.AddParsedSubObject(inst60);
            __ctrl48 = __BuildControl__control856();
            basetemplate.AddParsedSubObject(__ctrl48);
            inst61 = __BuildControlGenericField2PasswordGeneratorID();
            basetemplate.AddParsedSubObject(inst61);
            __ctrl49 = __BuildControl__control857();
            basetemplate.AddParsedSubObject(__ctrl49);
            inst62 = __BuildControlGenericField3PasswordGeneratorID();
            basetemplate.AddParsedSubObject(inst62);
            __ctrl50 = __BuildControl__control858();
            basetemplate.AddParsedSubObject(__ctrl50);
            inst63 = __BuildControlGenericField4PasswordGeneratorID();
            basetemplate.AddParsedSubObject(inst63);
            __ctrl51 = __BuildControl__control859();
            basetemplate.AddParsedSubObject(__ctrl51);
            inst64 = __BuildControlGenericField5PasswordGeneratorID();
            basetemplate.AddParsedSubObject(inst64);
            __ctrl52 = __BuildControl__control860();
            basetemplate.AddParsedSubObject(__ctrl52);
            inst65 = __BuildControlGenericField6PasswordGeneratorID();
            basetemplate.AddParsedSubObject(inst65);
            __ctrl53 = __BuildControl__control861();
            basetemplate.AddParsedSubObject(__ctrl53);
            inst66 = __BuildControlGenericField7PasswordGeneratorID();
            basetemplate.AddParsedSubObject(inst66);
            __ctrl54 = __BuildControl__control862();
            basetemplate.AddParsedSubObject(__ctrl54);
            inst14 = __BuildControlGenericField8PasswordGeneratorID();
            basetemplate.AddParsedSubObject(inst14);
            __ctrl55 = __BuildControl__control863();
            basetemplate.AddParsedSubObject(__ctrl55);
            inst79 = __BuildControlGenericField9PasswordGeneratorID();
            basetemplate.AddParsedSubObject(inst79);
            __ctrl56 = __BuildControl__control864();
            basetemplate.AddParsedSubObject(__ctrl56);
            inst85 = __BuildControlGenericField10PasswordGeneratorID();
            basetemplate.AddParsedSubObject(inst85);
            __ctrl57 = __BuildControl__control865();
            basetemplate.AddParsedSubObject(__ctrl57);
            // PrivilegedAccountID and UserHasPermissionsToPrivilegedAccountCredential are both
            // TextBox controls.
            inst16 = __BuildControlPrivilegedAccountID();
            basetemplate.AddParsedSubObject(inst16);
            __ctrl58 = __BuildControl__control866();
            basetemplate.AddParsedSubObject(__ctrl58);
            inst17 = __BuildControlUserHasPermissionsToPrivilegedAccountCredential();
            basetemplate.AddParsedSubObject(inst17);
            __ctrl59 = __BuildControl__control867();
            basetemplate.AddParsedSubObject(__ctrl59);
            // bottomPositionDivx is an HtmlInputHidden, while IE11PasswordFieldFix is a TextBox.
            inst40 = __BuildControlbottomPositionDivx();
            basetemplate.AddParsedSubObject(inst40);
            __ctrl60 = __BuildControl__control868();
            basetemplate.AddParsedSubObject(__ctrl60);
            inst55 = __BuildControlIE11PasswordFieldFix();
            basetemplate.AddParsedSubObject(inst55);
            __ctrl61 = __BuildControl__control869();
            basetemplate.AddParsedSubObject(__ctrl61);
            // All validators come after the input controls above. Title, UserName and Description
            // get RequiredFieldValidators, followed by one for each of GenericField1 to
            // GenericField10.
            inst18 = __BuildControlTitle_RequiredFieldValidator();
            basetemplate.AddParsedSubObject(inst18);
            __ctrl62 = __BuildControl__control870();
            basetemplate.AddParsedSubObject(__ctrl62);
            inst19 = __BuildControlUserName_RequiredFieldValidator();
            basetemplate.AddParsedSubObject(inst19);
            __ctrl63 = __BuildControl__control871();
            basetemplate.AddParsedSubObject(__ctrl63);
            inst20 = __BuildControlDescription_RequiredFieldValidator();
            basetemplate.AddParsedSubObject(inst20);
            __ctrl64 = __BuildControl__control872();
            basetemplate.AddParsedSubObject(__ctrl64);
            inst21 = __BuildControlGenericField1_RequiredFieldValidator();
            basetemplate.AddParsedSubObject(inst21);
            __ctrl65 = __BuildControl__control873();
            basetemplate.AddParsedSubObject(__ctrl65);
            inst22 = __BuildControlGenericField2_RequiredFieldValidator();
            basetemplate.AddParsedSubObject(inst22);
            __ctrl66 = __BuildControl__control874();
            basetemplate.AddParsedSubObject(__ctrl66);
            inst23 = __BuildControlGenericField3_RequiredFieldValidator();
            basetemplate.AddParsedSubObject(inst23);
            __ctrl67 = __BuildControl__control875();
            basetemplate.AddParsedSubObject(__ctrl67);
            inst25 = __BuildControlGenericField4_RequiredFieldValidator();
            basetemplate.AddParsedSubObject(inst25);
            __ctrl68 = __BuildControl__control876();
            basetemplate.AddParsedSubObject(__ctrl68);
            inst26 = __BuildControlGenericField5_RequiredFieldValidator();
            basetemplate.AddParsedSubObject(inst26);
            __ctrl69 = __BuildControl__control877();
            basetemplate.AddParsedSubObject(__ctrl69);
            inst27 = __BuildControlGenericField6_RequiredFieldValidator();
            basetemplate.AddParsedSubObject(inst27);
            __ctrl70 = __BuildControl__control878();
            basetemplate.AddParsedSubObject(__ctrl70);
            inst28 = __BuildControlGenericField7_RequiredFieldValidator();
            basetemplate.AddParsedSubObject(inst28);
            __ctrl71 = __BuildControl__control879();
            basetemplate.AddParsedSubObject(__ctrl71);
            inst29 = __BuildControlGenericField8_RequiredFieldValidator();
            basetemplate.AddParsedSubObject(inst29);
            __ctrl72 = __BuildControl__control880();
            basetemplate.AddParsedSubObject(__ctrl72);
            inst30 = __BuildControlGenericField9_RequiredFieldValidator();
            basetemplate.AddParsedSubObject(inst30);
            __ctrl73 = __BuildControl__control881();
            basetemplate.AddParsedSubObject(__ctrl73);
            inst31 = __BuildControlGenericField10_RequiredFieldValidator();
            basetemplate.AddParsedSubObject(inst31);
            __ctrl74 = __BuildControl__control882();
            basetemplate.AddParsedSubObject(__ctrl74);
            // Despite its name, AccountType_RequiredFieldValidator is typed as a CustomValidator.
            // It therefore validates through whatever handler is attached to it, not through the
            // built-in empty-value check a RequiredFieldValidator performs.
            inst32 = __BuildControlAccountType_RequiredFieldValidator();
            basetemplate.AddParsedSubObject(inst32);
            __ctrl75 = __BuildControl__control883();
            basetemplate.AddParsedSubObject(__ctrl75);
            inst33 = __BuildControlURL_RequiredFieldValidator();
            basetemplate.AddParsedSubObject(inst33);
            __ctrl76 = __BuildControl__control884();
            basetemplate.AddParsedSubObject(__ctrl76);
            // Password and ConfirmPassword have separate RequiredFieldValidators, and the
            // CompareValidator follows further down.
            inst35 = __BuildControlPassword_RequiredFieldValidator();
            basetemplate.AddParsedSubObject(inst35);
            __ctrl77 = __BuildControl__control885();
            basetemplate.AddParsedSubObject(__ctrl77);
            inst36 = __BuildControlConfirmPassword_RequiredFieldValidator();
            basetemplate.AddParsedSubObject(inst36);
            __ctrl78 = __BuildControl__control886();
            basetemplate.AddParsedSubObject(__ctrl78);
            // The ExpiryDate validator sits between ConfirmPassword and Notes even though its
            // local is numbered inst86, near the end.
            inst86 = __BuildControlExpiryDate_RequiredFieldValidator();
            basetemplate.AddParsedSubObject(inst86);
            __ctrl79 = __BuildControl__control887();
            basetemplate.AddParsedSubObject(__ctrl79);
            inst37 = __BuildControlNotes_RequiredFieldValidator();
            basetemplate.AddParsedSubObject(inst37);
            __ctrl80 = __BuildControl__control888();
            basetemplate.AddParsedSubObject(__ctrl80);
            // CompareValidator1 and RegularExpressionValidator1 are the form's only comparison and
            // pattern validators. Their targets are set in their own builders.
            inst38 = __BuildControlCompareValidator1();
            basetemplate.AddParsedSubObject(inst38);
            __ctrl81 = __BuildControl__control889();
            basetemplate.AddParsedSubObject(__ctrl81);
            inst39 = __BuildControlRegularExpressionValidator1();
            basetemplate.AddParsedSubObject(inst39);
            __ctrl82 = __BuildControl__control890();
            basetemplate.AddParsedSubObject(__ctrl82);
            // ValidationSummary1 is added after every validator in the form, so it renders below
            // them.
            inst87 = __BuildControlValidationSummary1();
            basetemplate.AddParsedSubObject(inst87);
            __ctrl83 = __BuildControl__control891();
            basetemplate.AddParsedSubObject(__ctrl83);
            // hiddenPasswordField and hidingClass are HtmlInputHidden controls, like
            // bottomPositionDivx.
            inst41 = __BuildControlhiddenPasswordField();
            basetemplate.AddParsedSubObject(inst41);
            __ctrl84 = __BuildControl__control892();
            basetemplate.AddParsedSubObject(__ctrl84);
            inst88 = __BuildControlhidingClass();
            basetemplate.AddParsedSubObject(inst88);
            __ctrl85 = __BuildControl__control893();
            basetemplate.AddParsedSubObject(__ctrl85);
            // AddAuditLink is the form's only LinkButton and PopUpMessage its only
            // HtmlGenericControl. The literal added after PopUpMessage is the form's last child.
            inst42 = __BuildControlAddAuditLink();
            basetemplate.AddParsedSubObject(inst42);
            __ctrl86 = __BuildControl__control894();
            basetemplate.AddParsedSubObject(__ctrl86);
            inst43 = __BuildControlPopUpMessage();
            basetemplate.AddParsedSubObject(inst43);
            __ctrl87 = __BuildControl__control895();
            basetemplate.AddParsedSubObject(__ctrl87);
            passwords_shared_addpassword_aspx _ctrl = this;
            // A five-slot array goes to __PageInspector_SetTraceData. Slot 0 holds the form, slots
            // 2 and 3 hold fixed integers, and slots 1 and 4 stay null. __BuildControl__control896
            // uses the same shape but also sets slot 4 to true.
            object[] __tracedata = new object[5];
            __tracedata[0] = inst0;
            __tracedata[2] = 32551;
            __tracedata[3] = 129898;
            _ctrl.__PageInspector_SetTraceData(__tracedata);
            // The returned form becomes the fourth of the page's five children in
            // __BuildControlTree.
            return inst0;
        }

        /// <summary>
        /// Returns a literal holding the closing body and html tags. __BuildControlTree adds it as
        /// the page's last child, after the form, so it ends the rendered document. It passes the
        /// same five-slot trace array as the form builder, with slot 4 set to true.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private LiteralControl __BuildControl__control896()
        {
            LiteralControl inst;
            inst = new LiteralControl("\r\n</body>\r\n</html>");
            passwords_shared_addpassword_aspx _ctrl = this;
            object[] __tracedata = new object[5];
            __tracedata[0] = inst;
            __tracedata[2] = 162449;
            __tracedata[3] = 18;
            __tracedata[4] = true;
            _ctrl.__PageInspector_SetTraceData(__tracedata);
            return inst;
        }

        /// <summary>
        /// Sets page-wide options, then fills the page passed in, which FrameworkInitialize passes
        /// as this. Through IParserAccessor it appends five children in a fixed order: the
        /// __control2 literal, the head from __BuildControlHead1, the __control8 literal, the form,
        /// and the closing literal. Changing this order changes where the head and form render
        /// relative to the surrounding markup.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private void __BuildControlTree(passwords_shared_addpassword_aspx __ctrl)
        {
            // Always makes ASP.NET encrypt the page's view state whether or not any control asks
            // for it.
            __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always;
            // InitializeCulture runs before any child is built, so whatever culture it sets is
            // already in place when the head and form builders run.
            this.InitializeCulture();
            LiteralControl __ctrl0;
            HtmlHead inst0;
            LiteralControl __ctrl1;
            HtmlForm inst1;
            LiteralControl __ctrl2;
            IParserAccessor basetemplate;
            basetemplate = __ctrl;
            // The leading literal comes before the head, so its markup renders first in the page.
            __ctrl0 = __BuildControl__control2();
            basetemplate.AddParsedSubObject(__ctrl0);
            inst0 = __BuildControlHead1();
            basetemplate.AddParsedSubObject(inst0);
            __ctrl1 = __BuildControl__control8();
            basetemplate.AddParsedSubObject(__ctrl1);
            // Building the form here also builds all 177 of its children and sets the form1 field.
            inst1 = __BuildControlform1();
            basetemplate.AddParsedSubObject(inst1);
            // Appended after the form, so the closing tags come last.
            __ctrl2 = __BuildControl__control896();
            basetemplate.AddParsedSubObject(__ctrl2);
        }

        /// <summary>
        /// Runs once when the page initializes. The base setup runs first, and the string resource
        /// pointer is set before the tree is built, so it is already in place while the builders
        /// run. File dependencies are registered after the tree exists.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        protected override void FrameworkInitialize()
        {
            base.FrameworkInitialize();
            this.SetStringResourcePointer(__stringResource, 0);
            // The page itself is passed, so __BuildControlTree's IParserAccessor calls append
            // directly to the page's own child list.
            this.__BuildControlTree(this);
            // Registers the page's __fileDependencies field with the page.
            this.AddWrappedFileDependencies(__fileDependencies);
            this.ValidateRequestMode = System.Web.UI.ValidateRequestMode.Disabled;
        }

        /// <summary>
        /// Returns the same constant on every call and for every instance; nothing about the
        /// request or the page's state changes it.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        public override int GetTypeHashCode()
        {
            return 1262326555;
        }

        /// <summary>
        /// Only forwards to the base implementation and adds no per-request work. The control tree
        /// comes from FrameworkInitialize, not from here.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        public override void ProcessRequest(HttpContext context)
        {
            base.ProcessRequest(context);
        }
    }
}

namespace __ASP
{
    /// <summary>
    /// Holds only a static factory for the page type; no instance state is kept.
    /// </summary>
    internal class FastObjectFactory_app_web_addpassword_aspx_408d15b8
    {
        /// <summary>
        /// The private constructor means the class cannot be instantiated from outside, so its
        /// static method is the only way to use it.
        /// </summary>
        private FastObjectFactory_app_web_addpassword_aspx_408d15b8()
        {
        }
        /// <summary>
        /// Creates a new page instance on every call, returned as object, with no caching or reuse.
        /// Each instance builds its own control tree when FrameworkInitialize runs.
        /// </summary>
        public static object Create_ASP_passwords_shared_addpassword_aspx()
        {
            return new ASP.passwords_shared_addpassword_aspx();
        }
    }
}
