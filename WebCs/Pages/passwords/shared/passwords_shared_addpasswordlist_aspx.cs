/*
 * Builds part of the control tree for an ASP.NET page that edits a password list, as a partial
 * class of the page type derived from passwords_Shared_addpasswordlist. Each private builder
 * creates one control, sets its ID and properties, and returns it. Container builders
 * (__BuildControlGuidePage, __BuildControlAPIKeyPage, __BuildControlRadMultiPage1) call their
 * children's builders in sequence and append each result with IParserAccessor.AddParsedSubObject,
 * so the order of calls is the order in which the children render. Static HTML between server
 * controls is carried in LiteralControl instances. Named controls are also stored in page members,
 * so the rest of the page class can reach them by name.
 */
namespace ASP {
    public partial class passwords_shared_addpasswordlist_aspx : global::passwords_Shared_addpasswordlist {
        
        /// <summary>
        /// The DebuggerNonUserCode attribute, repeated on every builder in this class, lets a
        /// debugger running with Just My Code step over these methods instead of into them.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control697() {
            System.Web.UI.LiteralControl @__ctrl;
            // The HTML comments in this text are part of the literal's output, not server-side
            // comments. They are written into the response and show in the browser's page source,
            // where they mark the boundary between the customize-fields markup and the Guide tab.
            @__ctrl = new System.Web.UI.LiteralControl("\r\n\r\n                        <!-- End of Customize Fields Tab -->\r\n\r\n                    <!-- Beginning of Guide Tab -->\r\n                        ");
            // The new control is passed to __PageInspector_SetTraceData with a null, two integers
            // and a flag, and is then returned unchanged by this method. Throughout this class,
            // literal builders pass true as the last element and server-control builders pass
            // false.
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        166165,
                        145,
                        true});
            return @__ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control698() {
            System.Web.UI.LiteralControl @__ctrl;
            // Whitespace only. It becomes the first child of GuidePage, ahead of the editor, and
            // reproduces the markup's indentation in the rendered HTML.
            @__ctrl = new System.Web.UI.LiteralControl("\r\n                            ");
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        166361,
                        30,
                        true});
            return @__ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.EditorCssFile __BuildControl__control700() {
            Telerik.Web.UI.EditorCssFile @__ctrl;
            // Creates the single stylesheet entry for the editor's content area. The path starts
            // with ~, so it is resolved from the application root rather than from this page's
            // folder. Unlike the visual controls, this item gets no trace call.
            @__ctrl = new Telerik.Web.UI.EditorCssFile();
            @__ctrl.Value = "~/App_Themes/EditorContentArea.css";
            return @__ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control699(Telerik.Web.UI.EditorCssFileCollection @__ctrl) {
            Telerik.Web.UI.EditorCssFile @__ctrl1 = this.__BuildControl__control700();
            @__ctrl.Add(@__ctrl1);
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadEditor __BuildControlRadEditor1() {
            Telerik.Web.UI.RadEditor @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadEditor();
            // The page member is assigned before any property is set, so it already refers to the
            // live editor while the rest of this method configures it.
            this.RadEditor1 = @__ctrl;
            // Stylesheet-skin values from the page theme are applied first. Each property assigned
            // later in this method overwrites whatever the skin set for that property, so a
            // setting moved above this call could be silently replaced by the skin.
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "RadEditor1";
            @__ctrl.Skin = "Metro";
            // Height is fixed at 480 px, and AutoResizeHeight and EnableResize are both off.
            // Together with the 1040 px width, this keeps the editor in a fixed 1040 by 480 pixel
            // box: it neither grows to fit its content nor can the user drag it larger.
            @__ctrl.Height = new System.Web.UI.WebControls.Unit(480, System.Web.UI.WebControls.UnitType.Pixel);
            @__ctrl.AutoResizeHeight = false;
            @__ctrl.Width = new System.Web.UI.WebControls.Unit(1040, System.Web.UI.WebControls.UnitType.Pixel);
            // In Br mode, pressing Enter inserts a <br /> line break instead of starting a new
            // paragraph element. This changes the HTML the editor produces from typed text.
            @__ctrl.NewLineMode = Telerik.Web.UI.EditorNewLineModes.Br;
            // Toolbar buttons are read from an XML file under App_Data, resolved from the
            // application root. Renaming or moving that file affects the toolbar at run time, not
            // this method.
            @__ctrl.ToolsFile = "~/App_Data/RadEditorToolbarBasic.xml";
            @__ctrl.ToolbarMode = Telerik.Web.UI.EditorToolbarMode.Default;
            @__ctrl.EnableResize = false;
            @__ctrl.BorderStyle = System.Web.UI.WebControls.BorderStyle.None;
            // All formatting is stripped from pasted content, so text copied from documents or web
            // pages arrives without its original styling.
            @__ctrl.StripFormattingOnPaste = Telerik.Web.UI.EditorStripFormattingOptions.All;
            // Runs after every other editor setting and appends the content-area stylesheet
            // directly into the editor's own CssFiles collection.
            this.__BuildControl__control699(@__ctrl.CssFiles);
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        166391,
                        578,
                        false});
            return @__ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control701() {
            System.Web.UI.LiteralControl @__ctrl;
            // Trailing whitespace after the editor. It is the last of the three children appended
            // to GuidePage.
            @__ctrl = new System.Web.UI.LiteralControl("\r\n                        ");
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        166969,
                        26,
                        true});
            return @__ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadPageView __BuildControlGuidePage() {
            Telerik.Web.UI.RadPageView @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadPageView();
            this.GuidePage = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "GuidePage";
            System.Web.UI.LiteralControl __ctrl1 = this.__BuildControl__control698();
            // Children are added through the IParserAccessor interface. The RadPageView receives
            // each one exactly as it would a child declared inside its tag, in the order of these
            // calls.
            System.Web.UI.IParserAccessor @__parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
            @__parser.AddParsedSubObject(__ctrl1);
            Telerik.Web.UI.RadEditor __ctrl2 = this.__BuildControlRadEditor1();
            @__parser.AddParsedSubObject(__ctrl2);
            System.Web.UI.LiteralControl __ctrl3 = this.__BuildControl__control701();
            @__parser.AddParsedSubObject(__ctrl3);
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        166310,
                        707,
                        false});
            return @__ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control702() {
            System.Web.UI.LiteralControl @__ctrl;
            // Ends the Guide tab region and starts the API Key tab region with HTML comments that,
            // like the other literal text, are sent to the browser.
            @__ctrl = new System.Web.UI.LiteralControl("\r\n\r\n                    <!-- End of Guide Tab -->\r\n\r\n                    <!-- Beginning of API Key Tab -->\r\n                    ");
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        167017,
                        128,
                        true});
            return @__ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control703() {
            System.Web.UI.LiteralControl @__ctrl;
            // Opens the API Key tab layout: a padded div, explanatory text, the API Key fieldset,
            // and a table whose first cell, <td style="width: 65px;">, is left open. Label2 is
            // inserted into that cell and __BuildControl__control704 closes it, so any tag changed
            // here must be matched there.
            @__ctrl = new System.Web.UI.LiteralControl("\r\n                        <div style=\"padding: 10px;\">   \r\n\r\n                             If you would like to expose this Password List\'s data via the Passwordstate API" +
                    ", please generate an API Key and choose the settings as appropriate.<br /><br />\r\n\r\n" +
                    "                                    <fieldset style=\"width: 1000px; padding-left: 7px; padd" +
                    "ing-bottom: 10px;\">\r\n                                    <legend>API Key</legend>\r\n     " +
                    "                                Click on the <strong>Generate New Key</strong> button below to create a new AP" +
                    "I Key for this Password List - this key will give 3rd party programs full access to" +
                    " the contents of this Password List.<br /><br />\r\n                                    <t" +
                    "able cellpadding=\"0\" cellspacing=\"0\">\r\n                                        <tr>\r\n  " +
                    "                                          <td style=\"width: 65px;\">");
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        167197,
                        867,
                        true});
            return @__ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.WebControls.Label __BuildControlLabel2() {
            System.Web.UI.WebControls.Label @__ctrl;
            @__ctrl = new System.Web.UI.WebControls.Label();
            // Caption for the key box. Because it is a Label server control held in a page member,
            // its text can be changed by page code, unlike the surrounding literal markup.
            this.Label2 = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "Label2";
            @__ctrl.Text = "API Key";
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        168064,
                        65,
                        false});
            return @__ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control704() {
            System.Web.UI.LiteralControl @__ctrl;
            // Closes the 65 px caption cell and opens the second cell. That cell then receives the
            // APIKey text box, a spacer literal and the Generate New Key link, and stays open
            // until __BuildControl__control707.
            @__ctrl = new System.Web.UI.LiteralControl("\r\n                                            </td>\r\n                                            <td>");
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        168129,
                        101,
                        true});
            return @__ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.WebControls.TextBox __BuildControlAPIKey() {
            System.Web.UI.WebControls.TextBox @__ctrl;
            @__ctrl = new System.Web.UI.WebControls.TextBox();
            // Single-line box 300 px wide for the key. This builder sets no text, so what it shows
            // comes from page code or from a posted-back value.
            this.APIKey = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "APIKey";
            @__ctrl.Width = new System.Web.UI.WebControls.Unit(300, System.Web.UI.WebControls.UnitType.Pixel);
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        168230,
                        68,
                        false});
            return @__ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control705() {
            System.Web.UI.LiteralControl @__ctrl;
            // Whitespace that separates the key box from the link inside the same table cell.
            @__ctrl = new System.Web.UI.LiteralControl("\r\n                                                 ");
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        168298,
                        51,
                        true});
            return @__ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control706() {
            System.Web.UI.LiteralControl @__ctrl;
            // Supplies the visible caption of GenerateNewKeyButton. This literal is passed to that
            // link as its only parsed child.
            @__ctrl = new System.Web.UI.LiteralControl("Generate New Key");
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        168425,
                        16,
                        true});
            return @__ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.WebControls.LinkButton __BuildControlGenerateNewKeyButton() {
            System.Web.UI.WebControls.LinkButton @__ctrl;
            @__ctrl = new System.Web.UI.WebControls.LinkButton();
            // Stored in a page member so page code can reach the link. As a LinkButton, clicking
            // it posts the form back to the server instead of navigating away. The stLink2 class
            // controls its look.
            this.GenerateNewKeyButton = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "GenerateNewKeyButton";
            @__ctrl.CssClass = "stLink2";
            System.Web.UI.LiteralControl __ctrl1 = this.__BuildControl__control706();
            System.Web.UI.IParserAccessor @__parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
            // The caption literal is the only child appended here. Without it, the link would
            // render with no visible text.
            @__parser.AddParsedSubObject(__ctrl1);
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        168349,
                        109,
                        false});
            return @__ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control707() {
            System.Web.UI.LiteralControl @__ctrl;
            // Closes the key cell, its row, the table and the API Key fieldset. Then it opens the
            // API Settings fieldset with its instruction text. The checkbox list that follows sits
            // inside this still-open fieldset until __BuildControl__control713 closes it.
            @__ctrl = new System.Web.UI.LiteralControl("\r\n                                            </td>\r\n                                        </tr>\r\n" +
                    "                                      </table>\r\n                                    <" +
                    "/fieldset>\r\n\r\n                                    <br /><br />\r\n                        " +
                    "            \r\n                                    <fieldset style=\"width: 1000px" +
                    "; padding-left: 7px; padding-bottom: 10px;\">\r\n                                    <l" +
                    "egend>API Settings</legend>\r\n                                       Please select" +
                    " which options the API Key is authorized to perform for this Password List.\r\n       " +
                    "                                 <br /><br />\r\n                                       " +
                    " ");
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        168458,
                        689,
                        true});
            return @__ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.WebControls.CheckBox __BuildControlAPI_RetrievePasswords() {
            System.Web.UI.WebControls.CheckBox @__ctrl;
            @__ctrl = new System.Web.UI.WebControls.CheckBox();
            // Page member for the first authorization option, read by name elsewhere in the page
            // class.
            this.API_RetrievePasswords = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "API_RetrievePasswords";
            // Starts checked only on first render. On a postback, ASP.NET restores the posted
            // state, so this value sets the default rather than forcing the box on. The caption
            // that follows is a separate literal, not this CheckBox's Text, so it renders as plain
            // text beside the box.
            @__ctrl.Checked = true;
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        169147,
                        72,
                        false});
            return @__ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control708() {
            System.Web.UI.LiteralControl @__ctrl;
            // Caption for API_RetrievePasswords. It ends in <br /> so the next option starts on
            // its own line.
            @__ctrl = new System.Web.UI.LiteralControl(" API Key is authorized to retrieve Passwords\r\n                                        <br />\r\n " +
                    "                                       ");
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        169219,
                        134,
                        true});
            return @__ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.WebControls.CheckBox __BuildControlAPI_UpdatePasswords() {
            System.Web.UI.WebControls.CheckBox @__ctrl;
            @__ctrl = new System.Web.UI.WebControls.CheckBox();
            this.API_UpdatePasswords = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "API_UpdatePasswords";
            // Also defaults to checked. The first four option boxes in this fieldset start
            // checked; the last two start cleared.
            @__ctrl.Checked = true;
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        169353,
                        70,
                        false});
            return @__ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control709() {
            System.Web.UI.LiteralControl @__ctrl;
            // Caption for API_UpdatePasswords, ending in a line break like each caption in this
            // list.
            @__ctrl = new System.Web.UI.LiteralControl(" API Key is authorized to update Passwords\r\n                                        <br />\r\n " +
                    "                                       ");
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        169423,
                        132,
                        true});
            return @__ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.WebControls.CheckBox __BuildControlAPI_AddPasswords() {
            System.Web.UI.WebControls.CheckBox @__ctrl;
            @__ctrl = new System.Web.UI.WebControls.CheckBox();
            this.API_AddPasswords = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "API_AddPasswords";
            // Defaults to checked like the retrieve and update options before it.
            @__ctrl.Checked = true;
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        169555,
                        67,
                        false});
            return @__ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control710() {
            System.Web.UI.LiteralControl @__ctrl;
            // Caption for API_AddPasswords, followed by a line break.
            @__ctrl = new System.Web.UI.LiteralControl(" API Key is authorized to add new Passwords\r\n                                        <br />\r\n" +
                    "                                        ");
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        169622,
                        133,
                        true});
            return @__ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.WebControls.CheckBox __BuildControlAPI_RetrieveHistory() {
            System.Web.UI.WebControls.CheckBox @__ctrl;
            @__ctrl = new System.Web.UI.WebControls.CheckBox();
            this.API_RetrieveHistory = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "API_RetrieveHistory";
            // The fourth and last option that defaults to checked.
            @__ctrl.Checked = true;
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        169755,
                        70,
                        false});
            return @__ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control711() {
            System.Web.UI.LiteralControl @__ctrl;
            // Caption for API_RetrieveHistory. The break before the next box keeps one option per
            // line.
            @__ctrl = new System.Web.UI.LiteralControl(" API Key is authorized to retrieve Password History\r\n                                        <br " +
                    "/>\r\n                                        ");
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        169825,
                        141,
                        true});
            return @__ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.WebControls.CheckBox __BuildControlAPI_ReturnBlankPasswords() {
            System.Web.UI.WebControls.CheckBox @__ctrl;
            @__ctrl = new System.Web.UI.WebControls.CheckBox();
            this.API_ReturnBlankPasswords = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "API_ReturnBlankPasswords";
            // Starts cleared, so the blank-value option described in the following caption is off
            // unless the user or page code turns it on.
            @__ctrl.Checked = false;
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        169966,
                        76,
                        false});
            return @__ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control712() {
            System.Web.UI.LiteralControl @__ctrl;
            // Caption for API_ReturnBlankPasswords.
            @__ctrl = new System.Web.UI.LiteralControl(" Return blank Password value instead of actual Password\r\n                                        <b" +
                    "r />\r\n                                        ");
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        170042,
                        145,
                        true});
            return @__ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.WebControls.CheckBox __BuildControlAPI_ReturnBlankPasswordsGenericFields() {
            System.Web.UI.WebControls.CheckBox @__ctrl;
            @__ctrl = new System.Web.UI.WebControls.CheckBox();
            this.API_ReturnBlankPasswordsGenericFields = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "API_ReturnBlankPasswordsGenericFields";
            // Also starts cleared. Together with API_ReturnBlankPasswords, these are the two
            // options in the list whose default is unchecked.
            @__ctrl.Checked = false;
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        170187,
                        89,
                        false});
            return @__ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control713() {
            System.Web.UI.LiteralControl @__ctrl;
            // Finishes the checkbox list with a note about 403 responses, then closes the API
            // Settings fieldset. It opens the Allowed IP Ranges fieldset, shows its notes on
            // accepted range formats, and opens a table cell, <td valign="top" style="height:
            // 35px;">, that is left open. APIAllowedIPRanges goes inside that cell and
            // __BuildControl__control714 closes it.
            @__ctrl = new System.Web.UI.LiteralControl(" Return blank Password value for Generic Fields of Type Password\r\n           " +
                    "                             <br /><br />\r\n                                        I" +
                    "f an API call is made for an \'unauthorized\' feature, a HTTP Status code of \'403 Forb" +
                    "idden\' will be returned.<br /><br />\r\n                                    </fieldset>" +
                    "\r\n                                   <br />\r\n                                <" +
                    "fieldset style=\"height: 100%;\">\r\n                              <legend class=\"ti" +
                    "tle\">API Allowed IP Ranges</legend>\r\n                                Specify the Al" +
                    "lowed IP Ranges for this Password List when making calls via the Passwordstate API -" +
                    " a HTTP Status Code 403 (Forbidden) will be return if outside of these IP Range(s).<" +
                    "br /><br />\r\n                                <strong>Note 1:</strong> You can speci" +
                    "fy ranges in the format of 192.168.1.*, 192.168.*.*, 192.*.*.*, 192.168.1.1-192.168." +
                    "2.254, or you can specify individual IP Addresses such as 192.168.1.50<br />\r\n        " +
                    "                        <strong>Note 2:</strong> Specify one IP Address or range " +
                    "per line<br />\r\n                                <strong>Note 3:</strong> Regardless" +
                    " of the settings below, you will always be able to access Passwordstate if logged in" +
                    "to your web server directly, or via the Emergency Access account<br />\r\n               " +
                    "                 <strong>Note 4:</strong> If making a call which retrieves data from mul" +
                    "tiple Password Lists (System Wide API Key), no data will be returned for this Passwo" +
                    "rd List if the IP Address is invalid<br />\r\n                                <strong>" +
                    "Note 5:</strong> You can also set Allowed IP Ranges for all Password Lists from the s" +
                    "creen Administration -> System Settings -> Allowed IP Ranges tab<br /><br />\r\n        " +
                    "                         <table cellpadding=\"0\" cellspacing=\"0\">\r\n                      " +
                    "              <tr>\r\n                                        <td valign=\"top\" styl" +
                    "e=\"height: 35px;\">");
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        170276,
                        1941,
                        true});
            return @__ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.WebControls.TextBox __BuildControlAPIAllowedIPRanges() {
            System.Web.UI.WebControls.TextBox @__ctrl;
            @__ctrl = new System.Web.UI.WebControls.TextBox();
            // Page member for the IP range list, so page code can read or fill the text.
            this.APIAllowedIPRanges = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "APIAllowedIPRanges";
            @__ctrl.Width = new System.Web.UI.WebControls.Unit(1020, System.Web.UI.WebControls.UnitType.Pixel);
            // MultiLine mode renders a textarea, which allows the one-address-or-range-per-line
            // entry the notes above ask for. Rows = 7 sets the visible height only, not a limit on
            // how many lines may be entered.
            @__ctrl.TextMode = System.Web.UI.WebControls.TextBoxMode.MultiLine;
            @__ctrl.Rows = 7;
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        172217,
                        111,
                        false});
            return @__ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control714() {
            System.Web.UI.LiteralControl @__ctrl;
            // Closes the IP range cell, its row, the table and the Allowed IP Ranges fieldset. It
            // then closes the padded div opened by __BuildControl__control703, which makes these
            // two literals a matching pair around the whole tab's content.
            @__ctrl = new System.Web.UI.LiteralControl("\r\n                                        </td>\r\n                                    </tr>\r\n   " +
                    "                             </table>\r\n                            </fieldset>\r\n    " +
                    "                          <br />\r\n                        </div>\r\n             " +
                    "       ");
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        172328,
                        265,
                        true});
            return @__ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadPageView __BuildControlAPIKeyPage() {
            Telerik.Web.UI.RadPageView @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadPageView();
            // Page member for the API Key tab view, so page code can reach this view by name.
            this.APIKeyPage = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "APIKeyPage";
            System.Web.UI.LiteralControl __ctrl1 = this.__BuildControl__control703();
            System.Web.UI.IParserAccessor @__parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
            @__parser.AddParsedSubObject(__ctrl1);
            System.Web.UI.WebControls.Label __ctrl2 = this.__BuildControlLabel2();
            @__parser.AddParsedSubObject(__ctrl2);
            System.Web.UI.LiteralControl __ctrl3 = this.__BuildControl__control704();
            @__parser.AddParsedSubObject(__ctrl3);
            System.Web.UI.WebControls.TextBox __ctrl4 = this.__BuildControlAPIKey();
            @__parser.AddParsedSubObject(__ctrl4);
            System.Web.UI.LiteralControl __ctrl5 = this.__BuildControl__control705();
            @__parser.AddParsedSubObject(__ctrl5);
            System.Web.UI.WebControls.LinkButton __ctrl6 = this.__BuildControlGenerateNewKeyButton();
            @__parser.AddParsedSubObject(__ctrl6);
            System.Web.UI.LiteralControl __ctrl7 = this.__BuildControl__control707();
            @__parser.AddParsedSubObject(__ctrl7);
            // Start of the six-option checkbox block. Each box is immediately followed by its
            // caption literal, so pairs must stay together and in this order.
            System.Web.UI.WebControls.CheckBox __ctrl8 = this.__BuildControlAPI_RetrievePasswords();
            @__parser.AddParsedSubObject(__ctrl8);
            System.Web.UI.LiteralControl __ctrl9 = this.__BuildControl__control708();
            @__parser.AddParsedSubObject(__ctrl9);
            System.Web.UI.WebControls.CheckBox __ctrl10 = this.__BuildControlAPI_UpdatePasswords();
            @__parser.AddParsedSubObject(__ctrl10);
            System.Web.UI.LiteralControl __ctrl11 = this.__BuildControl__control709();
            @__parser.AddParsedSubObject(__ctrl11);
            System.Web.UI.WebControls.CheckBox __ctrl12 = this.__BuildControlAPI_AddPasswords();
            @__parser.AddParsedSubObject(__ctrl12);
            System.Web.UI.LiteralControl __ctrl13 = this.__BuildControl__control710();
            @__parser.AddParsedSubObject(__ctrl13);
            System.Web.UI.WebControls.CheckBox __ctrl14 = this.__BuildControlAPI_RetrieveHistory();
            @__parser.AddParsedSubObject(__ctrl14);
            System.Web.UI.LiteralControl __ctrl15 = this.__BuildControl__control711();
            @__parser.AddParsedSubObject(__ctrl15);
            System.Web.UI.WebControls.CheckBox __ctrl16 = this.__BuildControlAPI_ReturnBlankPasswords();
            @__parser.AddParsedSubObject(__ctrl16);
            System.Web.UI.LiteralControl __ctrl17 = this.__BuildControl__control712();
            @__parser.AddParsedSubObject(__ctrl17);
            System.Web.UI.WebControls.CheckBox __ctrl18 = this.__BuildControlAPI_ReturnBlankPasswordsGenericFields();
            @__parser.AddParsedSubObject(__ctrl18);
            System.Web.UI.LiteralControl __ctrl19 = this.__BuildControl__control713();
            @__parser.AddParsedSubObject(__ctrl19);
            // The IP range box is placed between __BuildControl__control713, which opens its cell,
            // and __BuildControl__control714, which closes it.
            System.Web.UI.WebControls.TextBox __ctrl20 = this.__BuildControlAPIAllowedIPRanges();
            @__parser.AddParsedSubObject(__ctrl20);
            System.Web.UI.LiteralControl __ctrl21 = this.__BuildControl__control714();
            @__parser.AddParsedSubObject(__ctrl21);
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        167145,
                        5470,
                        false});
            return @__ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control715() {
            System.Web.UI.LiteralControl @__ctrl;
            // HTML comment marking the end of the API Key tab, sent to the browser as part of the
            // literal. It is the last child of the multipage.
            @__ctrl = new System.Web.UI.LiteralControl("\r\n\r\n                <!-- End of API Key Tab -->\r\n                    \r\n                    " +
                    "");
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        172615,
                        91,
                        true});
            return @__ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadMultiPage __BuildControlRadMultiPage1() {
            Telerik.Web.UI.RadMultiPage @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadMultiPage();
            // Page member for the multipage, so page code can change which view is shown.
            this.RadMultiPage1 = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "RadMultiPage1";
            // Index 0 selects the first page view appended below, PasswordListDetailsPage, as the
            // one shown initially. Inserting a page view ahead of it would change which tab opens
            // first.
            @__ctrl.SelectedIndex = 0;
            @__ctrl.CssClass = "multiPage";
            // Children are added in tab order: details page, customize-fields page, Guide page,
            // then API Key page. A literal precedes each view and a final literal follows the
            // last. The literals between views carry the HTML comments that mark where each tab
            // ends and the next begins.
            System.Web.UI.LiteralControl __ctrl1 = this.__BuildControl__control34();
            System.Web.UI.IParserAccessor @__parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
            @__parser.AddParsedSubObject(__ctrl1);
            Telerik.Web.UI.RadPageView __ctrl2 = this.__BuildControlPasswordListDetailsPage();
            @__parser.AddParsedSubObject(__ctrl2);
            System.Web.UI.LiteralControl __ctrl3 = this.__BuildControl__control377();
            @__parser.AddParsedSubObject(__ctrl3);
            Telerik.Web.UI.RadPageView __ctrl4 = this.__BuildControlCustomizeFieldsPage();
            @__parser.AddParsedSubObject(__ctrl4);
            System.Web.UI.LiteralControl __ctrl5 = this.__BuildControl__control697();
            @__parser.AddParsedSubObject(__ctrl5);
            Telerik.Web.UI.RadPageView __ctrl6 = this.__BuildControlGuidePage();
            @__parser.AddParsedSubObject(__ctrl6);
            System.Web.UI.LiteralControl __ctrl7 = this.__BuildControl__control702();
            @__parser.AddParsedSubObject(__ctrl7);
            Telerik.Web.UI.RadPageView __ctrl8 = this.__BuildControlAPIKeyPage();
            @__parser.AddParsedSubObject(__ctrl8);
            System.Web.UI.LiteralControl __ctrl9 = this.__BuildControl__control715();
            @__parser.AddParsedSubObject(__ctrl9);
            // Traced like the other server controls, with false as the final element. The control
            // is returned unchanged after the call.
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        38866,
                        133863,
                        false});
            return @__ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control716() {
            System.Web.UI.LiteralControl @__ctrl;
            // Closes the table cell and row that contain the multipage, then opens a right-aligned
            // cell holding a div with a 6 px top margin. Both are left open for the content that
            // follows in the page.
            @__ctrl = new System.Web.UI.LiteralControl("\r\n            </td></tr>\r\n            <tr><td align=\"right\">\r\n           " +
                    "     <div style=\"margin-top: 6px;\">\r\n                ");
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        172729,
                        126,
                        true});
            return @__ctrl;
        }
    }
}
