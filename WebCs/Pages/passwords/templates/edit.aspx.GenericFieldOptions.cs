/*
 * Builds one section of the password-template edit page's control tree. It covers the row that
 * picks the type of the second generic field, the hidden settings panels for the password,
 * select-list and radio types, and the start of the row for the third generic field. Each builder
 * method creates one control, sets its properties, registers it with __PageInspector_SetTraceData
 * and returns it. Container builders call their child builders in sequence and add the results, so
 * the call order fixes the order of the rendered markup. Named controls are stored in page fields
 * as they are created, which lets other members of the class reach them.
 */
using System.Web;
using System.Web.Security;
using System.Web.UI;
using System.Web.UI.HtmlControls;
using System.Web.UI.WebControls;
using System.Web.UI.WebControls.WebParts;
using System.Web.SessionState;
using System.Web.Configuration;
using System.Security.Cryptography;

using Telerik.Web.UI;
using Telerik.Web.UI.GridExcelBuilder;

namespace ASP
{
    public partial class passwords_templates_edit_aspx : global::passwords_templates_edit
    {
        #region Constructed Controls

        /// <summary>
        /// Returns the markup that closes the current table cell and opens the next one. The
        /// whitespace inside the verbatim string is emitted to the response exactly as written.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode]
        private LiteralControl __BuildControl__control403()
        {
            LiteralControl __ctrl;
            __ctrl = new System.Web.UI.LiteralControl(@"</td>
                                                     <td>
                                                        ");

            // Registers the literal with the page's trace data. The numeric arguments are passed
            // through unchanged. Literal builders in this class pass true as the last element,
            // while server-control builders pass false.
            this.__PageInspector_SetTraceData(new object[] { __ctrl, null, 105667, 122, true });

            return __ctrl;
        }

        /// <summary>
        /// First entry of the field-type list. When the user picks Text Field, the combo box
        /// reports the value "1".
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode]
        private Telerik.Web.UI.RadComboBoxItem __BuildControl__control405()
        {
            Telerik.Web.UI.RadComboBoxItem __ctrl;
            // The page's stylesheet theme is applied right after creation and before Text, Value
            // and ToolTip are set. Because of that order, the explicit values below win over any
            // skin defaults.
            __ctrl = new Telerik.Web.UI.RadComboBoxItem();
            ((System.Web.UI.Control)(__ctrl)).ApplyStyleSheetSkin(this);

            __ctrl.Text = "Text Field";

            // The values "1" to "7" follow the order in which __BuildControl__control404 adds the
            // items, so each item's value is its list index plus one.
            __ctrl.Value = "1";

            __ctrl.ToolTip = "A basic single line text box custom field to allow simple text input";

            // Server controls are registered with false as the last element, unlike the literal
            // markup blocks.
            this.__PageInspector_SetTraceData(new object[] { ((System.Web.UI.Control)(__ctrl)), null, 106149, 135, false });
            return __ctrl;
        }

        /// <summary>
        /// Second field-type entry, value "2", for a multiline text input.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode]
        private Telerik.Web.UI.RadComboBoxItem __BuildControl__control406()
        {
            Telerik.Web.UI.RadComboBoxItem __ctrl;
            __ctrl = new Telerik.Web.UI.RadComboBoxItem();
            ((System.Web.UI.Control)(__ctrl)).ApplyStyleSheetSkin(this);

            __ctrl.Text = "Free Text Field (unlimited text)";

            __ctrl.Value = "2";

            __ctrl.ToolTip = "A multiline text area custom field to allow input of longer text strings";

            this.__PageInspector_SetTraceData(new object[] { ((System.Web.UI.Control)(__ctrl)), null, 106346, 160, false });
            return __ctrl;
        }

        /// <summary>
        /// Third field-type entry, value "3". Picking it is the choice that PasswordField2Settings,
        /// built below, carries options for.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode]
        private Telerik.Web.UI.RadComboBoxItem __BuildControl__control407()
        {
            Telerik.Web.UI.RadComboBoxItem __ctrl;
            __ctrl = new Telerik.Web.UI.RadComboBoxItem();
            ((System.Web.UI.Control)(__ctrl)).ApplyStyleSheetSkin(this);

            __ctrl.Text = "Password";

            __ctrl.Value = "3";

            __ctrl.ToolTip = "A masked password field";

            this.__PageInspector_SetTraceData(new object[] { ((System.Web.UI.Control)(__ctrl)), null, 106568, 87, false });
            return __ctrl;
        }

        /// <summary>
        /// Fourth field-type entry, value "4". The options for this type are typed into
        /// SelectField2Values.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode]
        private Telerik.Web.UI.RadComboBoxItem __BuildControl__control408()
        {
            Telerik.Web.UI.RadComboBoxItem __ctrl;
            __ctrl = new Telerik.Web.UI.RadComboBoxItem();
            ((System.Web.UI.Control)(__ctrl)).ApplyStyleSheetSkin(this);

            __ctrl.Text = "Select List";

            __ctrl.Value = "4";

            __ctrl.ToolTip = "A single select list with a configurable list of options";

            this.__PageInspector_SetTraceData(new object[] { ((System.Web.UI.Control)(__ctrl)), null, 106717, 123, false });
            return __ctrl;
        }

        /// <summary>
        /// Fifth field-type entry, value "5". Its options are typed into RadioField2Values.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode]
        private Telerik.Web.UI.RadComboBoxItem __BuildControl__control409()
        {
            Telerik.Web.UI.RadComboBoxItem __ctrl;
            __ctrl = new Telerik.Web.UI.RadComboBoxItem();
            ((System.Web.UI.Control)(__ctrl)).ApplyStyleSheetSkin(this);

            __ctrl.Text = "Radio Buttons";

            __ctrl.Value = "5";

            __ctrl.ToolTip = "A list of radio buttons";

            this.__PageInspector_SetTraceData(new object[] { ((System.Web.UI.Control)(__ctrl)), null, 106881, 92, false });
            return __ctrl;
        }

        /// <summary>
        /// Sixth field-type entry, value "6", for a date field.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode]
        private Telerik.Web.UI.RadComboBoxItem __BuildControl__control410()
        {
            Telerik.Web.UI.RadComboBoxItem __ctrl;
            __ctrl = new Telerik.Web.UI.RadComboBoxItem();
            ((System.Web.UI.Control)(__ctrl)).ApplyStyleSheetSkin(this);

            __ctrl.Text = "Date Picker";

            __ctrl.Value = "6";

            __ctrl.ToolTip = "A date field with a popup date calendar for choosing the date";

            this.__PageInspector_SetTraceData(new object[] { ((System.Web.UI.Control)(__ctrl)), null, 107035, 128, false });
            return __ctrl;
        }

        /// <summary>
        /// Seventh and last field-type entry, value "7", for a URL field.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode]
        private Telerik.Web.UI.RadComboBoxItem __BuildControl__control411()
        {
            Telerik.Web.UI.RadComboBoxItem __ctrl;
            __ctrl = new Telerik.Web.UI.RadComboBoxItem();
            ((System.Web.UI.Control)(__ctrl)).ApplyStyleSheetSkin(this);

            __ctrl.Text = "URL Field";

            __ctrl.Value = "7";

            __ctrl.ToolTip = "A URL field which can be clicked on to open a web site";

            this.__PageInspector_SetTraceData(new object[] { ((System.Web.UI.Control)(__ctrl)), null, 107225, 119, false });
            return __ctrl;
        }

        /// <summary>
        /// Fills the field-type combo box's item collection in place, in a fixed order. Index 0
        /// holds value "1" and index 6 holds "7". For example, Password sits at index 2 with value
        /// "3". Reordering the Add calls changes the indexes but not the values each item carries.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode]
        private void __BuildControl__control404(Telerik.Web.UI.RadComboBoxItemCollection __ctrl)
        {
            Telerik.Web.UI.RadComboBoxItem __ctrl1 = this.__BuildControl__control405();

            __ctrl.Add(__ctrl1);

            Telerik.Web.UI.RadComboBoxItem __ctrl2 = this.__BuildControl__control406();

            __ctrl.Add(__ctrl2);

            Telerik.Web.UI.RadComboBoxItem __ctrl3 = this.__BuildControl__control407();

            __ctrl.Add(__ctrl3);

            Telerik.Web.UI.RadComboBoxItem __ctrl4 = this.__BuildControl__control408();

            __ctrl.Add(__ctrl4);

            Telerik.Web.UI.RadComboBoxItem __ctrl5 = this.__BuildControl__control409();

            __ctrl.Add(__ctrl5);

            Telerik.Web.UI.RadComboBoxItem __ctrl6 = this.__BuildControl__control410();

            __ctrl.Add(__ctrl6);

            Telerik.Web.UI.RadComboBoxItem __ctrl7 = this.__BuildControl__control411();

            __ctrl.Add(__ctrl7);
        }

        /// <summary>
        /// Creates the combo box that chooses the type of generic field 2, stores it in
        /// GenField2FieldType and fills it with the seven type entries.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode]
        private Telerik.Web.UI.RadComboBox __BuildControlGenField2FieldType()
        {
            Telerik.Web.UI.RadComboBox __ctrl;
            // Assigning the page field in the same expression makes the control reachable through
            // GenField2FieldType before it is even added to a parent.
            __ctrl = this.GenField2FieldType = new Telerik.Web.UI.RadComboBox();

            ((System.Web.UI.Control)(__ctrl)).ApplyStyleSheetSkin(this);

            ((System.Web.UI.Control)(__ctrl)).ID = "GenField2FieldType";

            ((Telerik.Web.UI.RadDataBoundControl)(__ctrl)).Skin = "Metro";

            ((Telerik.Web.UI.ControlItemContainer)(__ctrl)).CausesValidation = false;

            ((Telerik.Web.UI.RadDataBoundControl)(__ctrl)).Width = new System.Web.UI.WebControls.Unit(320D, System.Web.UI.WebControls.UnitType.Pixel);

            // Caps the height of the drop-down part. With the width and skin set above, this gives
            // the combo box its fixed look. CausesValidation is off so that changing the selection
            // does not run page validators.
            __ctrl.MaxHeight = new System.Web.UI.WebControls.Unit(220D, System.Web.UI.WebControls.UnitType.Pixel);

            // Names a client-side script function that runs before the selection changes. The
            // function is referenced only by this string, so renaming it in script silently
            // detaches it.
            __ctrl.OnClientSelectedIndexChanging = "confirmFieldTypeChange";

            // Names the client-side function that runs after the selection has changed.
            __ctrl.OnClientSelectedIndexChanged = "showField2Settings";

            // The item collection is filled after the combo box's own properties are set. The
            // items are added directly to __ctrl.Items rather than to a new collection.
            this.__BuildControl__control404(__ctrl.Items);

            // Registers the finished combo box, items included, with the trace data.
            this.__PageInspector_SetTraceData(new object[] { (Telerik.Web.UI.RadComboBox)__ctrl, null, 105789, 1701, false });
            return __ctrl;
        }

        /// <summary>
        /// Whitespace-only literal placed between the combo box and the settings panels so the
        /// indentation of the markup is kept.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode]
        private LiteralControl __BuildControl__control412()
        {
            LiteralControl __ctrl;
            __ctrl = new System.Web.UI.LiteralControl(@"
                                                        ");

            this.__PageInspector_SetTraceData(new object[] { __ctrl, null, 107490, 58, true });

            return __ctrl;
        }

        /// <summary>
        /// Instruction text that opens PasswordField2Settings, above the two generator combo boxes.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode]
        private LiteralControl __BuildControl__control413()
        {
            LiteralControl __ctrl;
            __ctrl = new System.Web.UI.LiteralControl(@"
                                                            Select Password Generator options.
                                                        ");

            this.__PageInspector_SetTraceData(new object[] { __ctrl, null, 107619, 154, true });

            return __ctrl;
        }

        /// <summary>
        /// First strength-policy entry. Its Value is an empty string and its text refers to the
        /// policy of the password list.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode]
        private Telerik.Web.UI.RadComboBoxItem __BuildControl__control415()
        {
            Telerik.Web.UI.RadComboBoxItem __ctrl;
            __ctrl = new Telerik.Web.UI.RadComboBoxItem();
            ((System.Web.UI.Control)(__ctrl)).ApplyStyleSheetSkin(this);

            __ctrl.Text = "Use Policy assigned to Password List";

            __ctrl.Value = "";

            this.__PageInspector_SetTraceData(new object[] { ((System.Web.UI.Control)(__ctrl)), null, 108090, 80, false });
            return __ctrl;
        }

        /// <summary>
        /// Separator entry placed under the default policy item. IsSeparator marks it as a divider,
        /// not a choice, and it carries empty text.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode]
        private Telerik.Web.UI.RadComboBoxItem __BuildControl__control416()
        {
            Telerik.Web.UI.RadComboBoxItem __ctrl;
            __ctrl = new Telerik.Web.UI.RadComboBoxItem();
            ((System.Web.UI.Control)(__ctrl)).ApplyStyleSheetSkin(this);


            __ctrl.Text = "";


            // The CSS class and the inline height style that follow only shape how the divider
            // looks.
            __ctrl.IsSeparator = true;


            ((System.Web.UI.WebControls.WebControl)(__ctrl)).CssClass = "BaseColor";


            ((System.Web.UI.IAttributeAccessor)(__ctrl)).SetAttribute("style", "height: 10px !important;");

            this.__PageInspector_SetTraceData(new object[] { ((System.Web.UI.Control)(__ctrl)), null, 108236, 108, false });
            return __ctrl;
        }

        /// <summary>
        /// Fills the strength-policy combo box with exactly two entries: the list-policy default
        /// first, then the separator.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode]
        private void __BuildControl__control414(Telerik.Web.UI.RadComboBoxItemCollection __ctrl)
        {
            Telerik.Web.UI.RadComboBoxItem __ctrl1 = this.__BuildControl__control415();

            __ctrl.Add(__ctrl1);

            Telerik.Web.UI.RadComboBoxItem __ctrl2 = this.__BuildControl__control416();

            __ctrl.Add(__ctrl2);
        }

        /// <summary>
        /// Creates the strength-policy combo box and stores it in GenField2PasswordStrengthPolicy.
        /// Its inline style sets display: none, so it stays hidden even when its parent panel is
        /// shown, until something changes that style.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode]
        private Telerik.Web.UI.RadComboBox __BuildControlGenField2PasswordStrengthPolicy()
        {
            Telerik.Web.UI.RadComboBox __ctrl;
            // The page field is set at creation, matching the pattern used for every named control
            // in this section.
            __ctrl = this.GenField2PasswordStrengthPolicy = new Telerik.Web.UI.RadComboBox();

            ((System.Web.UI.Control)(__ctrl)).ApplyStyleSheetSkin(this);

            ((System.Web.UI.Control)(__ctrl)).ID = "GenField2PasswordStrengthPolicy";

            ((Telerik.Web.UI.RadDataBoundControl)(__ctrl)).Skin = "Metro";

            ((Telerik.Web.UI.RadDataBoundControl)(__ctrl)).Width = new System.Web.UI.WebControls.Unit(320D, System.Web.UI.WebControls.UnitType.Pixel);

            ((Telerik.Web.UI.ControlItemContainer)(__ctrl)).CausesValidation = false;

            // Same height cap as the field-type combo box. The inline style set next also adds top
            // padding.
            __ctrl.MaxHeight = new System.Web.UI.WebControls.Unit(220D, System.Web.UI.WebControls.UnitType.Pixel);

            ((System.Web.UI.IAttributeAccessor)(__ctrl)).SetAttribute("style", "padding-top: 5px; display: none;");

            // Adds the default entry and the separator. Any further entries must come from
            // elsewhere in the class.
            this.__BuildControl__control414(__ctrl.Items);

            this.__PageInspector_SetTraceData(new object[] { (Telerik.Web.UI.RadComboBox)__ctrl, null, 107773, 721, false });
            return __ctrl;
        }

        /// <summary>
        /// Line break that puts the generator combo box below the strength-policy combo box inside
        /// the password panel.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode]
        private LiteralControl __BuildControl__control417()
        {
            LiteralControl __ctrl;
            __ctrl = new System.Web.UI.LiteralControl(@"
                                                        <br />
                                                        ");

            this.__PageInspector_SetTraceData(new object[] { __ctrl, null, 108494, 122, true });

            return __ctrl;
        }

        /// <summary>
        /// First generator entry. It has an empty Value and text that refers to the password list's
        /// generator.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode]
        private Telerik.Web.UI.RadComboBoxItem __BuildControl__control419()
        {
            Telerik.Web.UI.RadComboBoxItem __ctrl;
            __ctrl = new Telerik.Web.UI.RadComboBoxItem();
            ((System.Web.UI.Control)(__ctrl)).ApplyStyleSheetSkin(this);

            __ctrl.Text = "Use Generator assigned to Password List";

            __ctrl.Value = "";

            this.__PageInspector_SetTraceData(new object[] { ((System.Web.UI.Control)(__ctrl)), null, 108887, 83, false });
            return __ctrl;
        }

        /// <summary>
        /// Divider entry under the default generator item. It is built the same way as the
        /// strength-policy separator.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode]
        private Telerik.Web.UI.RadComboBoxItem __BuildControl__control420()
        {
            Telerik.Web.UI.RadComboBoxItem __ctrl;
            __ctrl = new Telerik.Web.UI.RadComboBoxItem();
            ((System.Web.UI.Control)(__ctrl)).ApplyStyleSheetSkin(this);


            __ctrl.Text = "";


            __ctrl.IsSeparator = true;


            ((System.Web.UI.WebControls.WebControl)(__ctrl)).CssClass = "BaseColor";


            ((System.Web.UI.IAttributeAccessor)(__ctrl)).SetAttribute("style", "height: 10px !important;");

            this.__PageInspector_SetTraceData(new object[] { ((System.Web.UI.Control)(__ctrl)), null, 109036, 108, false });
            return __ctrl;
        }

        /// <summary>
        /// Fills the generator combo box with two entries in order: the list default, then the
        /// separator.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode]
        private void __BuildControl__control418(Telerik.Web.UI.RadComboBoxItemCollection __ctrl)
        {
            Telerik.Web.UI.RadComboBoxItem __ctrl1 = this.__BuildControl__control419();

            __ctrl.Add(__ctrl1);

            Telerik.Web.UI.RadComboBoxItem __ctrl2 = this.__BuildControl__control420();

            __ctrl.Add(__ctrl2);
        }

        /// <summary>
        /// Creates the generator combo box and stores it in GenField2PasswordGenerator. Unlike the
        /// strength-policy combo box it has no inline display style, so it is visible whenever
        /// PasswordField2Settings is.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode]
        private Telerik.Web.UI.RadComboBox __BuildControlGenField2PasswordGenerator()
        {
            Telerik.Web.UI.RadComboBox __ctrl;
            // The page field is assigned in the same expression as construction.
            __ctrl = this.GenField2PasswordGenerator = new Telerik.Web.UI.RadComboBox();

            ((System.Web.UI.Control)(__ctrl)).ApplyStyleSheetSkin(this);

            ((System.Web.UI.Control)(__ctrl)).ID = "GenField2PasswordGenerator";

            ((Telerik.Web.UI.RadDataBoundControl)(__ctrl)).Skin = "Metro";

            ((Telerik.Web.UI.RadDataBoundControl)(__ctrl)).Width = new System.Web.UI.WebControls.Unit(320D, System.Web.UI.WebControls.UnitType.Pixel);

            ((Telerik.Web.UI.ControlItemContainer)(__ctrl)).CausesValidation = false;

            __ctrl.MaxHeight = new System.Web.UI.WebControls.Unit(220D, System.Web.UI.WebControls.UnitType.Pixel);

            // The item collection is filled after width, skin and height are set.
            this.__BuildControl__control418(__ctrl.Items);

            this.__PageInspector_SetTraceData(new object[] { (Telerik.Web.UI.RadComboBox)__ctrl, null, 108616, 678, false });
            return __ctrl;
        }

        /// <summary>
        /// Whitespace literal that closes the content of the password panel.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode]
        private LiteralControl __BuildControl__control421()
        {
            LiteralControl __ctrl;
            __ctrl = new System.Web.UI.LiteralControl(@"
                                                        ");

            this.__PageInspector_SetTraceData(new object[] { __ctrl, null, 109294, 58, true });

            return __ctrl;
        }

        /// <summary>
        /// Creates the div holding the password generator options and stores it in
        /// PasswordField2Settings. It starts with display: none, so it is hidden on first render.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode]
        private System.Web.UI.HtmlControls.HtmlGenericControl __BuildControlPasswordField2Settings()
        {
            System.Web.UI.HtmlControls.HtmlGenericControl __ctrl;
            // HtmlGenericControl("div") renders a plain div element with the ID set below.
            __ctrl = this.PasswordField2Settings = new System.Web.UI.HtmlControls.HtmlGenericControl("div");

            ((System.Web.UI.HtmlControls.HtmlControl)(__ctrl)).ID = "PasswordField2Settings";

            ((System.Web.UI.IAttributeAccessor)(__ctrl)).SetAttribute("style", "display: none;");

            // Children are added through IParserAccessor in markup order: heading text,
            // strength-policy combo box, line break, generator combo box, trailing whitespace.
            // Changing the order of these calls changes the rendered layout.
            var __parser = ((System.Web.UI.IParserAccessor)(__ctrl));
            System.Web.UI.LiteralControl __ctrl1;
            __ctrl1 = this.__BuildControl__control413();

            __parser.AddParsedSubObject(__ctrl1);

            Telerik.Web.UI.RadComboBox __ctrl2;
            // The strength-policy combo box is built and stored in its page field here, at the
            // moment the panel adds it.
            __ctrl2 = this.__BuildControlGenField2PasswordStrengthPolicy();

            __parser.AddParsedSubObject(__ctrl2);

            System.Web.UI.LiteralControl __ctrl3;
            __ctrl3 = this.__BuildControl__control417();

            __parser.AddParsedSubObject(__ctrl3);

            Telerik.Web.UI.RadComboBox __ctrl4;
            // The generator combo box follows the line break, so it renders on its own line.
            __ctrl4 = this.__BuildControlGenField2PasswordGenerator();

            __parser.AddParsedSubObject(__ctrl4);

            System.Web.UI.LiteralControl __ctrl5;
            __ctrl5 = this.__BuildControl__control421();

            __parser.AddParsedSubObject(__ctrl5);

            // The panel is registered after all five children are attached.
            this.__PageInspector_SetTraceData(new object[] { (System.Web.UI.HtmlControls.HtmlGenericControl)__ctrl, null, 107548, 1810, false });
            return __ctrl;
        }

        /// <summary>
        /// Whitespace literal between the password panel and the select-list panel.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode]
        private LiteralControl __BuildControl__control422()
        {
            LiteralControl __ctrl;
            __ctrl = new System.Web.UI.LiteralControl(@"
                                                        ");

            this.__PageInspector_SetTraceData(new object[] { __ctrl, null, 109358, 58, true });

            return __ctrl;
        }

        /// <summary>
        /// Instruction text for the select-list panel. It asks for comma-separated values followed
        /// by a line break, so the text box starts on a new line.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode]
        private LiteralControl __BuildControl__control423()
        {
            LiteralControl __ctrl;
            __ctrl = new System.Web.UI.LiteralControl(@"
                                                            Enter your List values below, separated by commas.<br />
                                                            ");

            this.__PageInspector_SetTraceData(new object[] { __ctrl, null, 109485, 180, true });

            return __ctrl;
        }

        /// <summary>
        /// Creates the text box for the select-list values and stores it in SelectField2Values.
        /// Only the ID and width are set, so it is a single-line box with default behaviour.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode]
        private System.Web.UI.WebControls.TextBox __BuildControlSelectField2Values()
        {
            System.Web.UI.WebControls.TextBox __ctrl;
            __ctrl = this.SelectField2Values = new System.Web.UI.WebControls.TextBox();

            ((System.Web.UI.Control)(__ctrl)).ApplyStyleSheetSkin(this);

            ((System.Web.UI.Control)(__ctrl)).ID = "SelectField2Values";

            // The width is set directly on the TextBox after the skin is applied, so it overrides
            // any themed width.
            __ctrl.Width = new System.Web.UI.WebControls.Unit(316D, System.Web.UI.WebControls.UnitType.Pixel);

            this.__PageInspector_SetTraceData(new object[] { (System.Web.UI.WebControls.TextBox)__ctrl, null, 109665, 78, false });
            return __ctrl;
        }

        /// <summary>
        /// Whitespace literal that closes the select-list panel's content.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode]
        private LiteralControl __BuildControl__control424()
        {
            LiteralControl __ctrl;
            __ctrl = new System.Web.UI.LiteralControl(@"
                                                        ");

            this.__PageInspector_SetTraceData(new object[] { __ctrl, null, 109743, 58, true });

            return __ctrl;
        }

        /// <summary>
        /// Creates the hidden div for the select-list options and stores it in
        /// SelectField2Settings. It holds the instruction text, the values text box and trailing
        /// whitespace, in that order.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode]
        private System.Web.UI.HtmlControls.HtmlGenericControl __BuildControlSelectField2Settings()
        {
            System.Web.UI.HtmlControls.HtmlGenericControl __ctrl;
            // The div starts hidden through the inline display: none style set below.
            __ctrl = this.SelectField2Settings = new System.Web.UI.HtmlControls.HtmlGenericControl("div");

            ((System.Web.UI.HtmlControls.HtmlControl)(__ctrl)).ID = "SelectField2Settings";

            ((System.Web.UI.IAttributeAccessor)(__ctrl)).SetAttribute("style", "display: none;");

            // Children are attached in markup order, so the instruction renders above the text
            // box.
            var __parser = ((System.Web.UI.IParserAccessor)(__ctrl));
            System.Web.UI.LiteralControl __ctrl1;
            __ctrl1 = this.__BuildControl__control423();

            __parser.AddParsedSubObject(__ctrl1);

            System.Web.UI.WebControls.TextBox __ctrl2;
            // Building the text box here also sets the SelectField2Values field.
            __ctrl2 = this.__BuildControlSelectField2Values();

            __parser.AddParsedSubObject(__ctrl2);

            System.Web.UI.LiteralControl __ctrl3;
            __ctrl3 = this.__BuildControl__control424();

            __parser.AddParsedSubObject(__ctrl3);

            this.__PageInspector_SetTraceData(new object[] { (System.Web.UI.HtmlControls.HtmlGenericControl)__ctrl, null, 109416, 391, false });
            return __ctrl;
        }

        /// <summary>
        /// Whitespace literal between the select-list panel and the radio panel.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode]
        private LiteralControl __BuildControl__control425()
        {
            LiteralControl __ctrl;
            __ctrl = new System.Web.UI.LiteralControl(@"
                                                        ");

            this.__PageInspector_SetTraceData(new object[] { __ctrl, null, 109807, 58, true });

            return __ctrl;
        }

        /// <summary>
        /// Instruction text for the radio panel. It has the same layout as the select-list
        /// instruction, ending in a line break.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode]
        private LiteralControl __BuildControl__control426()
        {
            LiteralControl __ctrl;
            __ctrl = new System.Web.UI.LiteralControl(@"
                                                            Enter your Radio values below, separated by commas.<br />
                                                            ");

            this.__PageInspector_SetTraceData(new object[] { __ctrl, null, 109933, 181, true });

            return __ctrl;
        }

        /// <summary>
        /// Creates the text box for the radio values and stores it in RadioField2Values. It uses
        /// the same width as the select-list text box.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode]
        private System.Web.UI.WebControls.TextBox __BuildControlRadioField2Values()
        {
            System.Web.UI.WebControls.TextBox __ctrl;
            __ctrl = this.RadioField2Values = new System.Web.UI.WebControls.TextBox();

            ((System.Web.UI.Control)(__ctrl)).ApplyStyleSheetSkin(this);

            ((System.Web.UI.Control)(__ctrl)).ID = "RadioField2Values";

            __ctrl.Width = new System.Web.UI.WebControls.Unit(316D, System.Web.UI.WebControls.UnitType.Pixel);

            this.__PageInspector_SetTraceData(new object[] { (System.Web.UI.WebControls.TextBox)__ctrl, null, 110114, 77, false });
            return __ctrl;
        }

        /// <summary>
        /// Whitespace literal that closes the radio panel's content.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode]
        private LiteralControl __BuildControl__control427()
        {
            LiteralControl __ctrl;
            __ctrl = new System.Web.UI.LiteralControl(@"
                                                        ");

            this.__PageInspector_SetTraceData(new object[] { __ctrl, null, 110191, 58, true });

            return __ctrl;
        }

        /// <summary>
        /// Creates the hidden div for the radio-button options and stores it in
        /// RadioField2Settings. Its structure matches SelectField2Settings: instruction, values
        /// text box, whitespace.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode]
        private System.Web.UI.HtmlControls.HtmlGenericControl __BuildControlRadioField2Settings()
        {
            System.Web.UI.HtmlControls.HtmlGenericControl __ctrl;
            __ctrl = this.RadioField2Settings = new System.Web.UI.HtmlControls.HtmlGenericControl("div");

            ((System.Web.UI.HtmlControls.HtmlControl)(__ctrl)).ID = "RadioField2Settings";

            ((System.Web.UI.IAttributeAccessor)(__ctrl)).SetAttribute("style", "display: none;");

            // Children are attached in markup order.
            var __parser = ((System.Web.UI.IParserAccessor)(__ctrl));
            System.Web.UI.LiteralControl __ctrl1;
            __ctrl1 = this.__BuildControl__control426();

            __parser.AddParsedSubObject(__ctrl1);

            System.Web.UI.WebControls.TextBox __ctrl2;
            __ctrl2 = this.__BuildControlRadioField2Values();

            __parser.AddParsedSubObject(__ctrl2);

            System.Web.UI.LiteralControl __ctrl3;
            __ctrl3 = this.__BuildControl__control427();

            __parser.AddParsedSubObject(__ctrl3);

            this.__PageInspector_SetTraceData(new object[] { (System.Web.UI.HtmlControls.HtmlGenericControl)__ctrl, null, 109865, 390, false });
            return __ctrl;
        }

        /// <summary>
        /// Closes the cell and row of generic field 2, then opens the row for generic field 3. It
        /// starts with a left-floating div that will hold the field's check box.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode]
        private LiteralControl __BuildControl__control428()
        {
            LiteralControl __ctrl;
            __ctrl = new System.Web.UI.LiteralControl(@"
                                                    </td>
                                                </tr>
                                                <tr>
                                                    <td><div style=""float: left;"">
                                                        ");

            this.__PageInspector_SetTraceData(new object[] { __ctrl, null, 110255, 310, true });

            return __ctrl;
        }

        /// <summary>
        /// Creates the check box for generic field 3 and stores it in GenericField3CheckBox. Its
        /// Text is empty, so no caption renders beside it. The label built below supplies the
        /// visible name.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode]
        private System.Web.UI.WebControls.CheckBox __BuildControlGenericField3CheckBox()
        {
            System.Web.UI.WebControls.CheckBox __ctrl;
            __ctrl = this.GenericField3CheckBox = new System.Web.UI.WebControls.CheckBox();

            ((System.Web.UI.Control)(__ctrl)).ApplyStyleSheetSkin(this);

            ((System.Web.UI.Control)(__ctrl)).ID = "GenericField3CheckBox";

            __ctrl.Text = "";

            this.__PageInspector_SetTraceData(new object[] { (System.Web.UI.WebControls.CheckBox)__ctrl, null, 110565, 66, false });
            return __ctrl;
        }

        /// <summary>
        /// Closes the floating div after a non-breaking space, which keeps a gap between the check
        /// box and the label.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode]
        private LiteralControl __BuildControl__control429()
        {
            LiteralControl __ctrl;
            __ctrl = new System.Web.UI.LiteralControl(@"&nbsp;</div>
                                                        ");

            this.__PageInspector_SetTraceData(new object[] { __ctrl, null, 110631, 70, true });

            return __ctrl;
        }

        /// <summary>
        /// Creates the label showing the name of generic field 3 and stores it in
        /// GenericField3Label. Its initial text is "Generic Field 3" and it has the GenField CSS
        /// class.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode]
        private System.Web.UI.WebControls.Label __BuildControlGenericField3Label()
        {
            System.Web.UI.WebControls.Label __ctrl;
            __ctrl = this.GenericField3Label = new System.Web.UI.WebControls.Label();

            ((System.Web.UI.Control)(__ctrl)).ApplyStyleSheetSkin(this);

            ((System.Web.UI.Control)(__ctrl)).ID = "GenericField3Label";

            // Fixed starting text. Any other name has to be assigned to the Text property after
            // this builder runs.
            __ctrl.Text = "Generic Field 3";

            // The onclick attribute set next is rendered verbatim. It passes the label element's
            // own client-side id to the script function showTextbox.
            __ctrl.CssClass = "GenField";

            ((System.Web.UI.IAttributeAccessor)(__ctrl)).SetAttribute("onclick", "showTextbox(this.id);");

            ((System.Web.UI.IAttributeAccessor)(__ctrl)).SetAttribute("style", "");

            this.__PageInspector_SetTraceData(new object[] { (System.Web.UI.WebControls.Label)__ctrl, null, 110701, 146, false });
            return __ctrl;
        }

        /// <summary>
        /// Whitespace literal after the label. It is the last piece of markup this section builds.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode]
        private LiteralControl __BuildControl__control430()
        {
            LiteralControl __ctrl;
            __ctrl = new System.Web.UI.LiteralControl(@"
                                                        ");

            this.__PageInspector_SetTraceData(new object[] { __ctrl, null, 110847, 58, true });

            return __ctrl;
        }

        #endregion
    }
}
