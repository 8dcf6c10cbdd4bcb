/*
 * Builds part of the control tree for the user account policies edit page, covering the end of the
 * mobile access tab and the start of the password list options tab. Each item method creates one
 * RadComboBoxItem with fixed text and value. Each collection method appends its items, in call
 * order, to the Items of the combo box it is given. Each combo box method creates the box, stores
 * it in a page field, sets its look and postback behaviour and then fills it. Literal controls
 * hold the raw HTML table markup around each combo box, and __BuildControlRadPageView4 joins
 * literals and combo boxes into one page view in render order. Every method that returns a control
 * passes it to __PageInspector_SetTraceData just before returning it.
 */
namespace ASP {
    using System.Diagnostics;
    using System.Web;
    using System.Web.Caching;
    using System.Web.SessionState;
    using System.Web.Security;
    using System.Web.Profile;
    using System.Web.UI;
    using System.Web.UI.WebControls;
    using System.Web.UI.WebControls.WebParts;
    using System.Web.UI.HtmlControls;
    
    
    public partial class admin_useraccountpolicies_edit_aspx : global::admin_useraccountpolicies_edit {
        
        /// <summary>
        /// Creates the entry shown and submitted as 460. Text and Value match, so SelectedValue
        /// gives back the same string the user saw. ApplyStyleSheetSkin runs before Text and Value
        /// are set, so the page's style sheet theme is applied first.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadComboBoxItem __BuildControl__control315() {
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadComboBoxItem();
            ((System.Web.UI.Control)(@__ctrl)).ApplyStyleSheetSkin(((System.Web.UI.Page)(this)));
            @__ctrl.Text = "460";
            @__ctrl.Value = "460";
            // Hands the finished item to __PageInspector_SetTraceData before returning it to the
            // collection method that adds it to a list.
            this.__PageInspector_SetTraceData(@__ctrl, null, 57731, 50, false);
            return @__ctrl;
        }
        
        /// <summary>
        /// Creates the 470 entry, the next step of 10 after 460. Its Text and Value are the same
        /// string, like every numeric entry here.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadComboBoxItem __BuildControl__control316() {
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadComboBoxItem();
            ((System.Web.UI.Control)(@__ctrl)).ApplyStyleSheetSkin(((System.Web.UI.Page)(this)));
            @__ctrl.Text = "470";
            @__ctrl.Value = "470";
            this.__PageInspector_SetTraceData(@__ctrl, null, 57827, 50, false);
            return @__ctrl;
        }
        
        /// <summary>
        /// Creates the 480 entry. Changing only Text would make the label differ from the value
        /// that posts back, so the two should be edited together.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadComboBoxItem __BuildControl__control317() {
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadComboBoxItem();
            ((System.Web.UI.Control)(@__ctrl)).ApplyStyleSheetSkin(((System.Web.UI.Page)(this)));
            @__ctrl.Text = "480";
            @__ctrl.Value = "480";
            this.__PageInspector_SetTraceData(@__ctrl, null, 57923, 50, false);
            return @__ctrl;
        }
        
        /// <summary>
        /// Creates the 490 entry, keeping the step of 10 used by its neighbours.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadComboBoxItem __BuildControl__control318() {
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadComboBoxItem();
            ((System.Web.UI.Control)(@__ctrl)).ApplyStyleSheetSkin(((System.Web.UI.Page)(this)));
            @__ctrl.Text = "490";
            @__ctrl.Value = "490";
            this.__PageInspector_SetTraceData(@__ctrl, null, 58019, 50, false);
            return @__ctrl;
        }
        
        /// <summary>
        /// Creates the 500 entry, which is the last one in the MobileMaxRecords list because
        /// control268 calls control319 after all the others.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadComboBoxItem __BuildControl__control319() {
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadComboBoxItem();
            ((System.Web.UI.Control)(@__ctrl)).ApplyStyleSheetSkin(((System.Web.UI.Page)(this)));
            @__ctrl.Text = "500";
            @__ctrl.Value = "500";
            this.__PageInspector_SetTraceData(@__ctrl, null, 58115, 50, false);
            return @__ctrl;
        }
        
        /// <summary>
        /// Fills the collection it is handed, which __BuildControlMobileMaxRecords passes as its
        /// box's Items. It calls the 51 item methods control269 through control319 in ascending
        /// order and adds each result right away, so dropdown order follows call order. Moving one
        /// pair of lines moves that entry in the list, and removing an Add drops that value from
        /// the choices.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control268(global::Telerik.Web.UI.RadComboBoxItemCollection __ctrl) {
            // Each step declares a local, builds one item and adds it before the next item is
            // built, so no item is held back or reordered.
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl1;
            @__ctrl1 = this.__BuildControl__control269();
            __ctrl.Add(@__ctrl1);
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl2;
            @__ctrl2 = this.__BuildControl__control270();
            __ctrl.Add(@__ctrl2);
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl3;
            @__ctrl3 = this.__BuildControl__control271();
            __ctrl.Add(@__ctrl3);
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl4;
            @__ctrl4 = this.__BuildControl__control272();
            __ctrl.Add(@__ctrl4);
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl5;
            @__ctrl5 = this.__BuildControl__control273();
            __ctrl.Add(@__ctrl5);
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl6;
            @__ctrl6 = this.__BuildControl__control274();
            __ctrl.Add(@__ctrl6);
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl7;
            @__ctrl7 = this.__BuildControl__control275();
            __ctrl.Add(@__ctrl7);
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl8;
            @__ctrl8 = this.__BuildControl__control276();
            __ctrl.Add(@__ctrl8);
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl9;
            @__ctrl9 = this.__BuildControl__control277();
            __ctrl.Add(@__ctrl9);
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl10;
            @__ctrl10 = this.__BuildControl__control278();
            __ctrl.Add(@__ctrl10);
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl11;
            @__ctrl11 = this.__BuildControl__control279();
            __ctrl.Add(@__ctrl11);
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl12;
            @__ctrl12 = this.__BuildControl__control280();
            __ctrl.Add(@__ctrl12);
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl13;
            @__ctrl13 = this.__BuildControl__control281();
            __ctrl.Add(@__ctrl13);
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl14;
            @__ctrl14 = this.__BuildControl__control282();
            __ctrl.Add(@__ctrl14);
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl15;
            @__ctrl15 = this.__BuildControl__control283();
            __ctrl.Add(@__ctrl15);
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl16;
            @__ctrl16 = this.__BuildControl__control284();
            __ctrl.Add(@__ctrl16);
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl17;
            @__ctrl17 = this.__BuildControl__control285();
            __ctrl.Add(@__ctrl17);
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl18;
            @__ctrl18 = this.__BuildControl__control286();
            __ctrl.Add(@__ctrl18);
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl19;
            @__ctrl19 = this.__BuildControl__control287();
            __ctrl.Add(@__ctrl19);
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl20;
            @__ctrl20 = this.__BuildControl__control288();
            __ctrl.Add(@__ctrl20);
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl21;
            @__ctrl21 = this.__BuildControl__control289();
            __ctrl.Add(@__ctrl21);
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl22;
            @__ctrl22 = this.__BuildControl__control290();
            __ctrl.Add(@__ctrl22);
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl23;
            @__ctrl23 = this.__BuildControl__control291();
            __ctrl.Add(@__ctrl23);
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl24;
            @__ctrl24 = this.__BuildControl__control292();
            __ctrl.Add(@__ctrl24);
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl25;
            @__ctrl25 = this.__BuildControl__control293();
            __ctrl.Add(@__ctrl25);
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl26;
            @__ctrl26 = this.__BuildControl__control294();
            __ctrl.Add(@__ctrl26);
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl27;
            @__ctrl27 = this.__BuildControl__control295();
            __ctrl.Add(@__ctrl27);
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl28;
            @__ctrl28 = this.__BuildControl__control296();
            __ctrl.Add(@__ctrl28);
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl29;
            @__ctrl29 = this.__BuildControl__control297();
            __ctrl.Add(@__ctrl29);
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl30;
            @__ctrl30 = this.__BuildControl__control298();
            __ctrl.Add(@__ctrl30);
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl31;
            @__ctrl31 = this.__BuildControl__control299();
            __ctrl.Add(@__ctrl31);
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl32;
            @__ctrl32 = this.__BuildControl__control300();
            __ctrl.Add(@__ctrl32);
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl33;
            @__ctrl33 = this.__BuildControl__control301();
            __ctrl.Add(@__ctrl33);
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl34;
            @__ctrl34 = this.__BuildControl__control302();
            __ctrl.Add(@__ctrl34);
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl35;
            @__ctrl35 = this.__BuildControl__control303();
            __ctrl.Add(@__ctrl35);
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl36;
            @__ctrl36 = this.__BuildControl__control304();
            __ctrl.Add(@__ctrl36);
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl37;
            @__ctrl37 = this.__BuildControl__control305();
            __ctrl.Add(@__ctrl37);
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl38;
            @__ctrl38 = this.__BuildControl__control306();
            __ctrl.Add(@__ctrl38);
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl39;
            @__ctrl39 = this.__BuildControl__control307();
            __ctrl.Add(@__ctrl39);
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl40;
            @__ctrl40 = this.__BuildControl__control308();
            __ctrl.Add(@__ctrl40);
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl41;
            @__ctrl41 = this.__BuildControl__control309();
            __ctrl.Add(@__ctrl41);
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl42;
            @__ctrl42 = this.__BuildControl__control310();
            __ctrl.Add(@__ctrl42);
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl43;
            @__ctrl43 = this.__BuildControl__control311();
            __ctrl.Add(@__ctrl43);
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl44;
            @__ctrl44 = this.__BuildControl__control312();
            __ctrl.Add(@__ctrl44);
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl45;
            @__ctrl45 = this.__BuildControl__control313();
            __ctrl.Add(@__ctrl45);
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl46;
            @__ctrl46 = this.__BuildControl__control314();
            __ctrl.Add(@__ctrl46);
            // The last five Adds use the items built above, so 460, 470, 480, 490 and 500 close
            // the list in rising order.
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl47;
            @__ctrl47 = this.__BuildControl__control315();
            __ctrl.Add(@__ctrl47);
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl48;
            @__ctrl48 = this.__BuildControl__control316();
            __ctrl.Add(@__ctrl48);
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl49;
            @__ctrl49 = this.__BuildControl__control317();
            __ctrl.Add(@__ctrl49);
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl50;
            @__ctrl50 = this.__BuildControl__control318();
            __ctrl.Add(@__ctrl50);
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl51;
            @__ctrl51 = this.__BuildControl__control319();
            __ctrl.Add(@__ctrl51);
        }
        
        /// <summary>
        /// Creates the MobileMaxRecords combo box, configures it and fills it with its numeric
        /// entries. __BuildControlRadPageView4 calls it fourth among the page view's children,
        /// between two literals.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadComboBox __BuildControlMobileMaxRecords() {
            global::Telerik.Web.UI.RadComboBox @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadComboBox();
            // Stores the box in the page field before any setting is applied, so page code reading
            // MobileMaxRecords gets this same instance.
            this.MobileMaxRecords = @__ctrl;
            ((System.Web.UI.Control)(@__ctrl)).ApplyStyleSheetSkin(((System.Web.UI.Page)(this)));
            ((System.Web.UI.Control)(@__ctrl)).ID = "MobileMaxRecords";
            // These settings come after ApplyStyleSheetSkin, so they override anything the theme
            // skin set. Skin selects the Telerik Metro look, and Width fixes the box at 300
            // pixels.
            @__ctrl.Skin = "Metro";
            @__ctrl.Width = new System.Web.UI.WebControls.Unit(300D, System.Web.UI.WebControls.UnitType.Pixel);
            // AutoPostBack makes a new selection post the form back at once. CausesValidation set
            // to false keeps that postback from running the page's validators.
            @__ctrl.AutoPostBack = true;
            @__ctrl.CausesValidation = false;
            // MaxHeight caps the open dropdown at 220 pixels, so a long list such as the 51
            // entries here scrolls inside the dropdown.
            @__ctrl.MaxHeight = new System.Web.UI.WebControls.Unit(220D, System.Web.UI.WebControls.UnitType.Pixel);
            // Items are filled only after the look and behaviour settings, and control268 appends
            // its entries in ascending order.
            this.__BuildControl__control268(@__ctrl.Items);
            this.__PageInspector_SetTraceData(@__ctrl, null, 53092, 5183, false);
            return @__ctrl;
        }
        
        /// <summary>
        /// Closing markup that ends the table cell, row, table and div opened earlier in the tab.
        /// RadPageView4 adds it right after MobileMaxRecords, so the box renders inside that cell.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl __BuildControl__control320() {
            global::System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new global::System.Web.UI.LiteralControl("\r\n                                </td>\r\n                            </tr>\r\n                        </table>\r\n                    </div>\r\n                ");
            this.__PageInspector_SetTraceData(@__ctrl, null, 58275, 154, true);
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the mobile access tab's page view and stores it in the RadPageView4 field.
        /// Children are appended in this order: literal, MobileHomePage box, literal,
        /// MobileMaxRecords box, closing literal. They render in the same order, so the literal
        /// HTML wraps each box. Swapping two of these calls would place a box outside its table
        /// cell or break the table's nesting.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadPageView __BuildControlRadPageView4() {
            global::Telerik.Web.UI.RadPageView @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadPageView();
            this.RadPageView4 = @__ctrl;
            ((System.Web.UI.Control)(@__ctrl)).ApplyStyleSheetSkin(((System.Web.UI.Page)(this)));
            ((System.Web.UI.Control)(@__ctrl)).ID = "RadPageView4";
            global::System.Web.UI.LiteralControl @__ctrl1;
            @__ctrl1 = this.__BuildControl__control262();
            // Casting to IParserAccessor gives the parser's entry point for adding children, so
            // literal text and server controls can be appended through one call in a single
            // sequence.
            System.Web.UI.IParserAccessor @__parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
            @__parser.AddParsedSubObject(@__ctrl1);
            global::Telerik.Web.UI.RadComboBox @__ctrl2;
            @__ctrl2 = this.__BuildControlMobileHomePage();
            @__parser.AddParsedSubObject(@__ctrl2);
            global::System.Web.UI.LiteralControl @__ctrl3;
            @__ctrl3 = this.__BuildControl__control267();
            @__parser.AddParsedSubObject(@__ctrl3);
            global::Telerik.Web.UI.RadComboBox @__ctrl4;
            // MobileMaxRecords must come after the literal from control267, which opens the cell
            // it sits in, and before control320, which closes that cell.
            @__ctrl4 = this.__BuildControlMobileMaxRecords();
            @__parser.AddParsedSubObject(@__ctrl4);
            global::System.Web.UI.LiteralControl @__ctrl5;
            @__ctrl5 = this.__BuildControl__control320();
            @__parser.AddParsedSubObject(@__ctrl5);
            // Reports the finished page view, with all five children attached, to
            // __PageInspector_SetTraceData.
            this.__PageInspector_SetTraceData(@__ctrl, null, 50604, 7847, false);
            return @__ctrl;
        }
        
        /// <summary>
        /// HTML comments that mark the end of the mobile access tab and the start of the password
        /// list options tab. They are sent to the browser as part of the page text but do not
        /// render.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl __BuildControl__control321() {
            global::System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new global::System.Web.UI.LiteralControl("\r\n                <!-- End of Mobile Access Options Tab -->\r\n\r\n                <!-- Beginning of Password List Options Tab -->\r\n                ");
            this.__PageInspector_SetTraceData(@__ctrl, null, 58451, 144, true);
            return @__ctrl;
        }
        
        /// <summary>
        /// Opening markup for the password list options tab: an intro sentence, then a table with a
        /// header row and the row for setting 27. It stops inside an open value cell, so the
        /// control added after it renders there, and the next literal closes that cell and row.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl __BuildControl__control322() {
            global::System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new global::System.Web.UI.LiteralControl("\r\n                    <div style=\"padding: 15px;\">\r\n                         Each of the options below relate to settings which relate to the creation of new Password Lists.<br /><br />\r\n\r\n                         <table cellpadding=\"0\" cellspacing=\"0\" class=\"mystyle\" style=\"width: 100%;\">\r\n                            <tr>\r\n                                <td style=\"width: 60px; text-align: center;\">Setting ID</td>\r\n                                <td style=\"width: 440px;\">Setting</td>\r\n                                <td style=\"width: 200px;\">Value</td>\r\n                            </tr>\r\n                            <tr>\r\n                                <td style=\"text-align: center;\">27</td>\r\n                                <td>\r\n                                    <div class=\"SettingDescription\">When creating new Shared Password Lists, base the settings on the following Template's settings</div>\r\n                                    <i></i>\r\n                                </td>\r\n                                <td>\r\n                                    ");
            this.__PageInspector_SetTraceData(@__ctrl, null, 58649, 1071, true);
            return @__ctrl;
        }
        
        /// <summary>
        /// The one entry in DefaultPasswordListTemplate's list. Text is Ignore while Value is set
        /// separately, so code must test Value, not the label.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadComboBoxItem __BuildControl__control324() {
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadComboBoxItem();
            ((System.Web.UI.Control)(@__ctrl)).ApplyStyleSheetSkin(((System.Web.UI.Page)(this)));
            @__ctrl.Text = "Ignore";
            @__ctrl.Value = "";
            this.__PageInspector_SetTraceData(@__ctrl, null, 59973, 50, false);
            return @__ctrl;
        }
        
        /// <summary>
        /// Adds the single Ignore item to the collection passed in by
        /// __BuildControlDefaultPasswordListTemplate. This method puts no other entries in that
        /// list.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control323(global::Telerik.Web.UI.RadComboBoxItemCollection __ctrl) {
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl1;
            @__ctrl1 = this.__BuildControl__control324();
            __ctrl.Add(@__ctrl1);
        }
        
        /// <summary>
        /// Creates the DefaultPasswordListTemplate combo box for setting 27, using the same steps
        /// as MobileMaxRecords: store the field, apply the skin, set size and postback options,
        /// then fill the items.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadComboBox __BuildControlDefaultPasswordListTemplate() {
            global::Telerik.Web.UI.RadComboBox @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadComboBox();
            // Assigning the field first lets page code read and change this box's items and
            // selection through DefaultPasswordListTemplate.
            this.DefaultPasswordListTemplate = @__ctrl;
            ((System.Web.UI.Control)(@__ctrl)).ApplyStyleSheetSkin(((System.Web.UI.Page)(this)));
            ((System.Web.UI.Control)(@__ctrl)).ID = "DefaultPasswordListTemplate";
            @__ctrl.Skin = "Metro";
            @__ctrl.Width = new System.Web.UI.WebControls.Unit(300D, System.Web.UI.WebControls.UnitType.Pixel);
            // Selecting an entry posts back at once without running validators, the same as the
            // other boxes built here.
            @__ctrl.AutoPostBack = true;
            @__ctrl.CausesValidation = false;
            // MaxHeight is 300 pixels here, taller than the 220 used by MobileMaxRecords and
            // LinkToTemplate. The 300-pixel width is the same for all.
            @__ctrl.MaxHeight = new System.Web.UI.WebControls.Unit(300D, System.Web.UI.WebControls.UnitType.Pixel);
            // Fills the list last, and control323 adds only the Ignore entry.
            this.__BuildControl__control323(@__ctrl.Items);
            this.__PageInspector_SetTraceData(@__ctrl, null, 59720, 413, false);
            return @__ctrl;
        }
        
        /// <summary>
        /// Closes setting 27's value cell and row, then opens the row for setting 28 with the
        /// alternateRow class. It ends inside the value cell, ready for the next control.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl __BuildControl__control325() {
            global::System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new global::System.Web.UI.LiteralControl("\r\n                                </td>\r\n                            </tr>\r\n                             <tr>\r\n                                <td class=\"alternateRow\" style=\"text-align: center;\">28</td>\r\n                                <td class=\"alternateRow\">\r\n                                    <div class=\"SettingDescription\">When creating new Shared Password Lists, base the permissions on the following Template's permissions</div>\r\n                                    <i></i>\r\n                                </td>\r\n                                <td class=\"alternateRow\">\r\n                                    ");
            this.__PageInspector_SetTraceData(@__ctrl, null, 60133, 620, true);
            return @__ctrl;
        }
        
        /// <summary>
        /// Ignore entry for the permissions template box. Its Text and Value are set the same way
        /// as the Ignore entry for setting 27.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadComboBoxItem __BuildControl__control327() {
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadComboBoxItem();
            ((System.Web.UI.Control)(@__ctrl)).ApplyStyleSheetSkin(((System.Web.UI.Page)(this)));
            @__ctrl.Text = "Ignore";
            @__ctrl.Value = "";
            this.__PageInspector_SetTraceData(@__ctrl, null, 61017, 50, false);
            return @__ctrl;
        }
        
        /// <summary>
        /// Adds the single Ignore item to the collection passed in by
        /// __BuildControlDefaultPasswordListTemplatePermissions.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control326(global::Telerik.Web.UI.RadComboBoxItemCollection __ctrl) {
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl1;
            @__ctrl1 = this.__BuildControl__control327();
            __ctrl.Add(@__ctrl1);
        }
        
        /// <summary>
        /// Creates the DefaultPasswordListTemplatePermissions combo box for setting 28, configured
        /// exactly like DefaultPasswordListTemplate, including the 300-pixel MaxHeight.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadComboBox __BuildControlDefaultPasswordListTemplatePermissions() {
            global::Telerik.Web.UI.RadComboBox @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadComboBox();
            // Stored in its page field before configuration, so page code can reach this instance
            // under the DefaultPasswordListTemplatePermissions name.
            this.DefaultPasswordListTemplatePermissions = @__ctrl;
            ((System.Web.UI.Control)(@__ctrl)).ApplyStyleSheetSkin(((System.Web.UI.Page)(this)));
            ((System.Web.UI.Control)(@__ctrl)).ID = "DefaultPasswordListTemplatePermissions";
            @__ctrl.Skin = "Metro";
            @__ctrl.Width = new System.Web.UI.WebControls.Unit(300D, System.Web.UI.WebControls.UnitType.Pixel);
            @__ctrl.AutoPostBack = true;
            @__ctrl.CausesValidation = false;
            // The 300-pixel height cap matches the other template boxes in this tab.
            @__ctrl.MaxHeight = new System.Web.UI.WebControls.Unit(300D, System.Web.UI.WebControls.UnitType.Pixel);
            this.__BuildControl__control326(@__ctrl.Items);
            this.__PageInspector_SetTraceData(@__ctrl, null, 60753, 424, false);
            return @__ctrl;
        }
        
        /// <summary>
        /// Closes setting 28's row and opens a plain row for setting 29. The italic note saying
        /// only settings are linked is display text only, and nothing in this literal acts on it.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl __BuildControl__control328() {
            global::System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new global::System.Web.UI.LiteralControl("\r\n                                </td>\r\n                            </tr>\r\n                            <tr>\r\n                                <td style=\"text-align: center;\">29</td>\r\n                                <td>\r\n                                    <div class=\"SettingDescription\">If copying settings from a Template to a Shared Password List, also link them</div>\r\n                                    <i>Only settings will be linked to the Template - not permissions</i>\r\n                                </td>\r\n                                <td>\r\n                                    ");
            this.__PageInspector_SetTraceData(@__ctrl, null, 61177, 594, true);
            return @__ctrl;
        }
        
        /// <summary>
        /// Ignore entry for LinkToTemplate. Its Value is set apart from the text, like the other
        /// Ignore entries.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadComboBoxItem __BuildControl__control330() {
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadComboBoxItem();
            ((System.Web.UI.Control)(@__ctrl)).ApplyStyleSheetSkin(((System.Web.UI.Page)(this)));
            @__ctrl.Text = "Ignore";
            @__ctrl.Value = "";
            this.__PageInspector_SetTraceData(@__ctrl, null, 62010, 50, false);
            return @__ctrl;
        }
        
        /// <summary>
        /// Yes entry. Its Value is the string True, which bool.Parse accepts, so the posted choice
        /// can be read as a boolean.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadComboBoxItem __BuildControl__control331() {
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadComboBoxItem();
            ((System.Web.UI.Control)(@__ctrl)).ApplyStyleSheetSkin(((System.Web.UI.Page)(this)));
            @__ctrl.Text = "Yes";
            @__ctrl.Value = "True";
            this.__PageInspector_SetTraceData(@__ctrl, null, 62106, 51, false);
            return @__ctrl;
        }
        
        /// <summary>
        /// No entry. Its Value is the string False, the matching boolean text for the Yes entry's
        /// True.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadComboBoxItem __BuildControl__control332() {
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadComboBoxItem();
            ((System.Web.UI.Control)(@__ctrl)).ApplyStyleSheetSkin(((System.Web.UI.Page)(this)));
            @__ctrl.Text = "No";
            @__ctrl.Value = "False";
            this.__PageInspector_SetTraceData(@__ctrl, null, 62203, 51, false);
            return @__ctrl;
        }
        
        /// <summary>
        /// Adds Ignore, Yes and No in that order, so Ignore is first in the dropdown. Reordering
        /// these three Adds changes the order the user sees.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control329(global::Telerik.Web.UI.RadComboBoxItemCollection __ctrl) {
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl1;
            @__ctrl1 = this.__BuildControl__control330();
            __ctrl.Add(@__ctrl1);
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl2;
            @__ctrl2 = this.__BuildControl__control331();
            __ctrl.Add(@__ctrl2);
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl3;
            @__ctrl3 = this.__BuildControl__control332();
            __ctrl.Add(@__ctrl3);
        }
        
        /// <summary>
        /// Creates the LinkToTemplate combo box for setting 29 with its three fixed choices. Its
        /// steps and settings match the other boxes except for MaxHeight.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadComboBox __BuildControlLinkToTemplate() {
            global::Telerik.Web.UI.RadComboBox @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadComboBox();
            // The page field is set before configuration, so code reading LinkToTemplate sees the
            // same box that renders.
            this.LinkToTemplate = @__ctrl;
            ((System.Web.UI.Control)(@__ctrl)).ApplyStyleSheetSkin(((System.Web.UI.Page)(this)));
            ((System.Web.UI.Control)(@__ctrl)).ID = "LinkToTemplate";
            @__ctrl.Skin = "Metro";
            @__ctrl.Width = new System.Web.UI.WebControls.Unit(300D, System.Web.UI.WebControls.UnitType.Pixel);
            @__ctrl.AutoPostBack = true;
            @__ctrl.CausesValidation = false;
            // MaxHeight is 220 pixels, the same as MobileMaxRecords. With only three entries, the
            // list stays below that height in practice.
            @__ctrl.MaxHeight = new System.Web.UI.WebControls.Unit(220D, System.Web.UI.WebControls.UnitType.Pixel);
            // Fills the list with Ignore, Yes and No through control329.
            this.__BuildControl__control329(@__ctrl.Items);
            this.__PageInspector_SetTraceData(@__ctrl, null, 61771, 593, false);
            return @__ctrl;
        }
        
        /// <summary>
        /// Closes setting 29's row and opens setting 30's row with alternateRow. Rows so far
        /// alternate as follows: 27 plain, 28 alternate, 29 plain, 30 alternate.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl __BuildControl__control333() {
            global::System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new global::System.Web.UI.LiteralControl("\r\n                                </td>\r\n                            </tr>\r\n                            <tr>\r\n                                <td class=\"alternateRow\" style=\"text-align: center;\">30</td>\r\n                                <td class=\"alternateRow\" >\r\n                                    <div class=\"SettingDescription\">When creating new Private Password Lists, base the settings on the following Template's settings</div>\r\n                                    <i></i>\r\n                                </td>\r\n                                <td class=\"alternateRow\" >\r\n                                    ");
            this.__PageInspector_SetTraceData(@__ctrl, null, 62364, 616, true);
            return @__ctrl;
        }
        
        /// <summary>
        /// Ignore entry for the private list template box. It is built the same way as the shared
        /// list template's entry.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadComboBoxItem __BuildControl__control335() {
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadComboBoxItem();
            ((System.Web.UI.Control)(@__ctrl)).ApplyStyleSheetSkin(((System.Web.UI.Page)(this)));
            @__ctrl.Text = "Ignore";
            @__ctrl.Value = "";
            this.__PageInspector_SetTraceData(@__ctrl, null, 63240, 50, false);
            return @__ctrl;
        }
        
        /// <summary>
        /// Adds the single Ignore item to the collection passed in by
        /// __BuildControlDefaultPrivatePasswordListTemplate.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control334(global::Telerik.Web.UI.RadComboBoxItemCollection __ctrl) {
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl1;
            @__ctrl1 = this.__BuildControl__control335();
            __ctrl.Add(@__ctrl1);
        }
        
        /// <summary>
        /// Creates the DefaultPrivatePasswordListTemplate combo box for setting 30. It mirrors the
        /// shared list template box, with a 300-pixel width and a 300-pixel MaxHeight.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadComboBox __BuildControlDefaultPrivatePasswordListTemplate() {
            global::Telerik.Web.UI.RadComboBox @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadComboBox();
            // Stored in its page field before its settings are applied, so the field and the
            // rendered box are the same instance.
            this.DefaultPrivatePasswordListTemplate = @__ctrl;
            ((System.Web.UI.Control)(@__ctrl)).ApplyStyleSheetSkin(((System.Web.UI.Page)(this)));
            ((System.Web.UI.Control)(@__ctrl)).ID = "DefaultPrivatePasswordListTemplate";
            @__ctrl.Skin = "Metro";
            @__ctrl.Width = new System.Web.UI.WebControls.Unit(300D, System.Web.UI.WebControls.UnitType.Pixel);
            @__ctrl.AutoPostBack = true;
            @__ctrl.CausesValidation = false;
            // Uses the same 300-pixel height cap as the other template boxes.
            @__ctrl.MaxHeight = new System.Web.UI.WebControls.Unit(300D, System.Web.UI.WebControls.UnitType.Pixel);
            this.__BuildControl__control334(@__ctrl.Items);
            this.__PageInspector_SetTraceData(@__ctrl, null, 62980, 420, false);
            return @__ctrl;
        }
        
        /// <summary>
        /// Closes setting 30's row and opens a plain row for setting 31, continuing the
        /// alternation. The italic note is display text only.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl __BuildControl__control336() {
            global::System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new global::System.Web.UI.LiteralControl("\r\n                                </td>\r\n                            </tr>\r\n                             <tr>\r\n                                <td style=\"text-align: center;\">31</td>\r\n                                <td>\r\n                                    <div class=\"SettingDescription\">If copying settings from a Template to a Private Password List, also link them</div>\r\n                                    <i>Only settings will be linked to the Template - not permissions</i>\r\n                                </td>\r\n                                <td>\r\n                                    ");
            this.__PageInspector_SetTraceData(@__ctrl, null, 63400, 596, true);
            return @__ctrl;
        }
        
        /// <summary>
        /// An Ignore entry built like the others, with its label and Value set separately.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadComboBoxItem __BuildControl__control338() {
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadComboBoxItem();
            ((System.Web.UI.Control)(@__ctrl)).ApplyStyleSheetSkin(((System.Web.UI.Page)(this)));
            @__ctrl.Text = "Ignore";
            @__ctrl.Value = "";
            this.__PageInspector_SetTraceData(@__ctrl, null, 64242, 50, false);
            return @__ctrl;
        }
        
        /// <summary>
        /// A Yes entry whose Value is the string True, matching the Yes entry used for setting 29.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadComboBoxItem __BuildControl__control339() {
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadComboBoxItem();
            ((System.Web.UI.Control)(@__ctrl)).ApplyStyleSheetSkin(((System.Web.UI.Page)(this)));
            @__ctrl.Text = "Yes";
            @__ctrl.Value = "True";
            this.__PageInspector_SetTraceData(@__ctrl, null, 64338, 51, false);
            return @__ctrl;
        }
    }
}
