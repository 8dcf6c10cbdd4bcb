/*
 * Builds part of the add-password page's server control tree: the icon strip and spacer at the
 * foot of the password details tab, the details tab itself, the notes tab with its rich-text
 * editor, and the start of the security tab with its check-out options and a run of two-digit
 * combo box items from 00 to 05. Each builder creates one control and, where a page field exists,
 * stores it there so other page code can reach it. It then sets the ID and attributes and appends
 * children in a fixed order through IParserAccessor.AddParsedSubObject, calling another builder
 * for each child. Plain HTML between server controls travels as LiteralControl fragments, so a tag
 * opened in one fragment is often closed in a later sibling, and the call order must keep such
 * pairs together. All builders except the two that fill the editor's stylesheet list record trace
 * data with __PageInspector_SetTraceData before returning.
 */
namespace ASP {
    
    
    public partial class passwords_shared_addpassword_aspx : global::passwords_shared_addpassword {
        
        /// <summary>
        /// Builds the icon strip: the ComplianceMandatoryImage and PreventBadPasswordUseImage
        /// images, each followed by a label (Label13, then Label3), with literal markup fragments
        /// before, between and after them. Each child's builder runs just before that child is
        /// appended. As a result, children enter the Controls collection in exactly the order
        /// written here, which is also the order they render in.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.HtmlControls.HtmlGenericControl __BuildControlPasswordIconsDiv() {
            System.Web.UI.HtmlControls.HtmlGenericControl @__ctrl;
            @__ctrl = new System.Web.UI.HtmlControls.HtmlGenericControl("div");
            
        #line 350 "passwords\shared\addpassword.aspx"
            // The div is stored in the page field before any property is set, so the field and the
            // tree hold the same instance and every setting below is visible through
            // PasswordIconsDiv.
            this.PasswordIconsDiv = @__ctrl;
            
        #line default
        #line hidden
            
        #line 350 "passwords\shared\addpassword.aspx"
            @__ctrl.ID = "PasswordIconsDiv";
            
        #line default
        #line hidden
            // The style goes in as a raw attribute string and renders as the div's style
            // attribute; float: left keeps the strip in the floated layout used by the details
            // tab.
            @__ctrl.Attributes["style"] = @"float: left; position: relative;";
            System.Web.UI.LiteralControl __ctrl1;
            // This first literal is built before the other locals are declared, but it is still
            // the first child appended, ahead of the compliance image.
            __ctrl1 = this.__BuildControl__control534();
            System.Web.UI.WebControls.Image __ctrl2;
            System.Web.UI.LiteralControl __ctrl3;
            System.Web.UI.WebControls.Label __ctrl4;
            System.Web.UI.LiteralControl __ctrl5;
            System.Web.UI.WebControls.Image __ctrl6;
            System.Web.UI.LiteralControl __ctrl7;
            System.Web.UI.WebControls.Label __ctrl8;
            System.Web.UI.LiteralControl __ctrl9;
            // The cast exposes AddParsedSubObject, the same entry point the page parser uses to
            // add children; on an ordinary control it appends the object to Controls, so call
            // order equals child order.
            System.Web.UI.IParserAccessor __parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
            __parser.AddParsedSubObject(__ctrl1);
            __ctrl2 = this.__BuildControlComplianceMandatoryImage();
            __parser.AddParsedSubObject(__ctrl2);
            __ctrl3 = this.__BuildControl__control535();
            __parser.AddParsedSubObject(__ctrl3);
            __ctrl4 = this.__BuildControlLabel13();
            __parser.AddParsedSubObject(__ctrl4);
            __ctrl5 = this.__BuildControl__control536();
            __parser.AddParsedSubObject(__ctrl5);
            __ctrl6 = this.__BuildControlPreventBadPasswordUseImage();
            __parser.AddParsedSubObject(__ctrl6);
            __ctrl7 = this.__BuildControl__control537();
            __parser.AddParsedSubObject(__ctrl7);
            __ctrl8 = this.__BuildControlLabel3();
            __parser.AddParsedSubObject(__ctrl8);
            __ctrl9 = this.__BuildControl__control538();
            __parser.AddParsedSubObject(__ctrl9);
            // Trace data is recorded only after every child is attached, so the control passed in
            // is complete; the numeric arguments are passed through as they are and are not used
            // by this builder.
            this.__PageInspector_SetTraceData(@__ctrl, null, 114653, 804, false);
            return @__ctrl;
        }
        
        /// <summary>
        /// Closes a div that an earlier part of the details tab opened. It is appended directly
        /// after PasswordIconsDiv, so moving or dropping it would leave that outer div unclosed and
        /// push everything after it inside.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control539() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("\r\n        </div>\r\n\r\n        ");
            this.__PageInspector_SetTraceData(@__ctrl, null, 115457, 28, true);
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds an empty spacer div with a fixed 1px height and 510px width, floated left, with a
        /// 10px top margin and a 5px bottom margin. With no children, it adds 1 + 10 + 5 = 16px of
        /// vertical space below the icon strip. It is exposed through the bottomPositionDiv field
        /// for other page code.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.HtmlControls.HtmlGenericControl __BuildControlbottomPositionDiv() {
            System.Web.UI.HtmlControls.HtmlGenericControl @__ctrl;
            @__ctrl = new System.Web.UI.HtmlControls.HtmlGenericControl("div");
            
        #line 357 "passwords\shared\addpassword.aspx"
            this.bottomPositionDiv = @__ctrl;
            
        #line default
        #line hidden
            
        #line 357 "passwords\shared\addpassword.aspx"
            @__ctrl.ID = "bottomPositionDiv";
            
        #line default
        #line hidden
            @__ctrl.Attributes["style"] = @"height: 1px; float: left; width: 510px; position: relative; margin-top: 10px; margin-bottom: 5px;";
            this.__PageInspector_SetTraceData(@__ctrl, null, 115485, 155, false);
            return @__ctrl;
        }
        
        /// <summary>
        /// Whitespace-only literal appended as the final child of the details page, after
        /// bottomPositionDiv; it only shapes the indentation of the rendered source.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control540() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("\r\n        ");
            this.__PageInspector_SetTraceData(@__ctrl, null, 115640, 10, true);
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the password details tab as a Telerik RadPageView and fills it in display order.
        /// The order is title, password reset, account type, domain/host, user name, description,
        /// the ten GenericField divs, URL, expiry date, line1, the PasswordPanel, line2, the icon
        /// strip and the bottom spacer. A literal fragment sits between each pair. Reordering the
        /// call pairs below reorders the tab on screen.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadPageView __BuildControlPasswordDetailsPage() {
            Telerik.Web.UI.RadPageView @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadPageView();
            
        #line 363 "passwords\shared\addpassword.aspx"
            this.PasswordDetailsPage = @__ctrl;
            
        #line default
        #line hidden
            
        #line 260 "passwords\shared\addpassword.aspx"
            // ApplyStyleSheetSkin(this) applies any matching stylesheet-theme skin first. The ID
            // and any later property assignments therefore take precedence over skin values, which
            // holds only while this call stays ahead of them.
            @__ctrl.ApplyStyleSheetSkin(this);
            
        #line default
        #line hidden
            
        #line 260 "passwords\shared\addpassword.aspx"
            @__ctrl.ID = "PasswordDetailsPage";
            
        #line default
        #line hidden
            // The numbered locals are declared in a different order from the one in which they are
            // filled and appended. The sequence of AddParsedSubObject calls below decides the
            // layout, not the numbering.
            System.Web.UI.LiteralControl __ctrl1;
            __ctrl1 = this.__BuildControl__control185();
            System.Web.UI.HtmlControls.HtmlGenericControl __ctrl2;
            System.Web.UI.HtmlControls.HtmlGenericControl __ctrl3;
            System.Web.UI.HtmlControls.HtmlGenericControl __ctrl4;
            System.Web.UI.LiteralControl __ctrl5;
            System.Web.UI.HtmlControls.HtmlGenericControl __ctrl6;
            System.Web.UI.LiteralControl __ctrl7;
            System.Web.UI.HtmlControls.HtmlGenericControl __ctrl8;
            System.Web.UI.LiteralControl __ctrl9;
            System.Web.UI.HtmlControls.HtmlGenericControl __ctrl10;
            System.Web.UI.LiteralControl __ctrl11;
            System.Web.UI.LiteralControl __ctrl12;
            System.Web.UI.HtmlControls.HtmlGenericControl __ctrl13;
            System.Web.UI.LiteralControl __ctrl14;
            System.Web.UI.HtmlControls.HtmlGenericControl __ctrl15;
            System.Web.UI.LiteralControl __ctrl16;
            System.Web.UI.HtmlControls.HtmlGenericControl __ctrl17;
            System.Web.UI.LiteralControl __ctrl18;
            System.Web.UI.HtmlControls.HtmlGenericControl __ctrl19;
            System.Web.UI.LiteralControl __ctrl20;
            System.Web.UI.HtmlControls.HtmlGenericControl __ctrl21;
            System.Web.UI.LiteralControl __ctrl22;
            System.Web.UI.HtmlControls.HtmlGenericControl __ctrl23;
            System.Web.UI.LiteralControl __ctrl24;
            System.Web.UI.HtmlControls.HtmlGenericControl __ctrl25;
            System.Web.UI.LiteralControl __ctrl26;
            System.Web.UI.HtmlControls.HtmlGenericControl __ctrl27;
            System.Web.UI.LiteralControl __ctrl28;
            System.Web.UI.HtmlControls.HtmlGenericControl __ctrl29;
            System.Web.UI.LiteralControl __ctrl30;
            System.Web.UI.HtmlControls.HtmlGenericControl __ctrl31;
            System.Web.UI.LiteralControl __ctrl32;
            System.Web.UI.LiteralControl __ctrl33;
            Telerik.Web.UI.RadAjaxPanel __ctrl34;
            System.Web.UI.LiteralControl __ctrl35;
            System.Web.UI.HtmlControls.HtmlGenericControl __ctrl36;
            System.Web.UI.LiteralControl __ctrl37;
            System.Web.UI.HtmlControls.HtmlGenericControl __ctrl38;
            System.Web.UI.LiteralControl __ctrl39;
            System.Web.UI.HtmlControls.HtmlGenericControl __ctrl40;
            System.Web.UI.LiteralControl __ctrl47;
            System.Web.UI.HtmlControls.HtmlGenericControl __ctrl48;
            System.Web.UI.LiteralControl __ctrl49;
            System.Web.UI.HtmlControls.HtmlGenericControl __ctrl50;
            System.Web.UI.LiteralControl __ctrl51;
            System.Web.UI.HtmlControls.HtmlGenericControl __ctrl52;
            System.Web.UI.LiteralControl __ctrl53;
            System.Web.UI.IParserAccessor __parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
            __parser.AddParsedSubObject(__ctrl1);
            // The title block is the first real child, preceded only by leading whitespace, so it
            // renders at the top of the tab.
            __ctrl2 = this.__BuildControlTitleDiv();
            __parser.AddParsedSubObject(__ctrl2);
            __ctrl53 = this.__BuildControl__control189();
            __parser.AddParsedSubObject(__ctrl53);
            __ctrl52 = this.__BuildControlPasswordResetDiv();
            __parser.AddParsedSubObject(__ctrl52);
            __ctrl51 = this.__BuildControl__control194();
            __parser.AddParsedSubObject(__ctrl51);
            __ctrl50 = this.__BuildControlAccountTypeDiv();
            __parser.AddParsedSubObject(__ctrl50);
            __ctrl49 = this.__BuildControl__control200();
            __parser.AddParsedSubObject(__ctrl49);
            __ctrl48 = this.__BuildControlDomainHostDiv();
            __parser.AddParsedSubObject(__ctrl48);
            __ctrl47 = this.__BuildControl__control210();
            __parser.AddParsedSubObject(__ctrl47);
            __ctrl3 = this.__BuildControlUserNameDiv();
            __parser.AddParsedSubObject(__ctrl3);
            __ctrl5 = this.__BuildControl__control216();
            __parser.AddParsedSubObject(__ctrl5);
            __ctrl4 = this.__BuildControlDescriptionDiv();
            __parser.AddParsedSubObject(__ctrl4);
            __ctrl7 = this.__BuildControl__control221();
            __parser.AddParsedSubObject(__ctrl7);
            // The ten GenericField divs follow in ascending order from 1 to 10, each after its own
            // literal separator; a new generic field section would need its own builder pair added
            // in sequence here.
            __ctrl6 = this.__BuildControlGenericField1Div();
            __parser.AddParsedSubObject(__ctrl6);
            __ctrl9 = this.__BuildControl__control247();
            __parser.AddParsedSubObject(__ctrl9);
            __ctrl8 = this.__BuildControlGenericField2Div();
            __parser.AddParsedSubObject(__ctrl8);
            __ctrl11 = this.__BuildControl__control273();
            __parser.AddParsedSubObject(__ctrl11);
            __ctrl10 = this.__BuildControlGenericField3Div();
            __parser.AddParsedSubObject(__ctrl10);
            __ctrl32 = this.__BuildControl__control299();
            __parser.AddParsedSubObject(__ctrl32);
            __ctrl31 = this.__BuildControlGenericField4Div();
            __parser.AddParsedSubObject(__ctrl31);
            __ctrl30 = this.__BuildControl__control325();
            __parser.AddParsedSubObject(__ctrl30);
            __ctrl29 = this.__BuildControlGenericField5Div();
            __parser.AddParsedSubObject(__ctrl29);
            __ctrl28 = this.__BuildControl__control351();
            __parser.AddParsedSubObject(__ctrl28);
            __ctrl27 = this.__BuildControlGenericField6Div();
            __parser.AddParsedSubObject(__ctrl27);
            __ctrl26 = this.__BuildControl__control377();
            __parser.AddParsedSubObject(__ctrl26);
            __ctrl25 = this.__BuildControlGenericField7Div();
            __parser.AddParsedSubObject(__ctrl25);
            __ctrl24 = this.__BuildControl__control403();
            __parser.AddParsedSubObject(__ctrl24);
            __ctrl23 = this.__BuildControlGenericField8Div();
            __parser.AddParsedSubObject(__ctrl23);
            __ctrl22 = this.__BuildControl__control429();
            __parser.AddParsedSubObject(__ctrl22);
            __ctrl21 = this.__BuildControlGenericField9Div();
            __parser.AddParsedSubObject(__ctrl21);
            __ctrl20 = this.__BuildControl__control455();
            __parser.AddParsedSubObject(__ctrl20);
            __ctrl19 = this.__BuildControlGenericField10Div();
            __parser.AddParsedSubObject(__ctrl19);
            __ctrl18 = this.__BuildControl__control481();
            __parser.AddParsedSubObject(__ctrl18);
            __ctrl17 = this.__BuildControlURLDiv();
            __parser.AddParsedSubObject(__ctrl17);
            __ctrl16 = this.__BuildControl__control486();
            __parser.AddParsedSubObject(__ctrl16);
            __ctrl15 = this.__BuildControlExpiryDateDiv();
            __parser.AddParsedSubObject(__ctrl15);
            __ctrl14 = this.__BuildControl__control492();
            __parser.AddParsedSubObject(__ctrl14);
            __ctrl13 = this.__BuildControlline1();
            __parser.AddParsedSubObject(__ctrl13);
            __ctrl12 = this.__BuildControl__control493();
            __parser.AddParsedSubObject(__ctrl12);
            // PasswordPanel is a RadAjaxPanel, so the controls it holds can be refreshed by
            // partial AJAX postbacks without re-rendering the rest of this tab.
            __ctrl34 = this.__BuildControlPasswordPanel();
            __parser.AddParsedSubObject(__ctrl34);
            __ctrl33 = this.__BuildControl__control532();
            __parser.AddParsedSubObject(__ctrl33);
            __ctrl36 = this.__BuildControlline2();
            __parser.AddParsedSubObject(__ctrl36);
            __ctrl35 = this.__BuildControl__control533();
            __parser.AddParsedSubObject(__ctrl35);
            // The icon strip, its closing fragment and the 1px spacer come last, after line2, so
            // they render below every field section and the password panel.
            __ctrl40 = this.__BuildControlPasswordIconsDiv();
            __parser.AddParsedSubObject(__ctrl40);
            __ctrl39 = this.__BuildControl__control539();
            __parser.AddParsedSubObject(__ctrl39);
            __ctrl38 = this.__BuildControlbottomPositionDiv();
            __parser.AddParsedSubObject(__ctrl38);
            __ctrl37 = this.__BuildControl__control540();
            __parser.AddParsedSubObject(__ctrl37);
            // Trace data is recorded once the whole tab is assembled, covering the page view with
            // all its children attached.
            this.__PageInspector_SetTraceData(@__ctrl, null, 50787, 64885, false);
            return @__ctrl;
        }
        
        /// <summary>
        /// Literal that ends the details tab and begins the notes tab with HTML comments; those
        /// comments are sent to the browser as part of the page source.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control541() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("\r\n\r\n        <!-- End of Password Details Tab -->\r\n\r\n        <!-- Beginning of Notes Tab (need background White and style settings so ajaxToolkit:PasswordStrength doesn\'t show cross tab. Als" +
                    "o setting height above in javascript)-->\r\n        ");
            this.__PageInspector_SetTraceData(@__ctrl, null, 115672, 239, true);
            return @__ctrl;
        }
        
        /// <summary>
        /// Opens the NotesOuterDiv wrapper with 12px left and 7px right padding. The matching
        /// &lt;/div&gt; comes from __BuildControl__control549, which is appended as the notes
        /// page's last child, so both fragments must stay in NotesPage with NotesDiv between them.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control542() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("\r\n\r\n                <div id=\"NotesOuterDiv\" style=\"padding-left: 12px; padding-right: 7px; float: left;\">\r\n\r\n                ");
            this.__PageInspector_SetTraceData(@__ctrl, null, 116029, 125, true);
            return @__ctrl;
        }
        
        /// <summary>
        /// Indentation-only literal that precedes the editor inside NotesDiv.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control543() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("\r\n                        ");
            this.__PageInspector_SetTraceData(@__ctrl, null, 116214, 26, true);
            return @__ctrl;
        }
        
        /// <summary>
        /// Creates the single content-area stylesheet entry for the notes editor; the ~ prefix
        /// marks an application-relative path.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.EditorCssFile __BuildControl__control545() {
            Telerik.Web.UI.EditorCssFile @__ctrl;
            @__ctrl = new Telerik.Web.UI.EditorCssFile();
            @__ctrl.Value = "~/App_Themes/EditorContentArea.css";
            return @__ctrl;
        }
        
        /// <summary>
        /// Fills the editor's existing CssFiles collection instead of returning a new one, because
        /// the collection belongs to the editor. The caller passes it in, and this method adds the
        /// one EditorCssFile from __BuildControl__control545.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control544(Telerik.Web.UI.EditorCssFileCollection @__ctrl) {
            Telerik.Web.UI.EditorCssFile __ctrl1;
            __ctrl1 = this.__BuildControl__control545();
            @__ctrl.Add(__ctrl1);
        }
        
        /// <summary>
        /// Builds the notes editor, a Telerik RadEditor that allows design-mode-only editing with a
        /// floating toolbar read from an XML tools file. It has a fixed size, paragraph line
        /// breaks, formatting stripped on paste, and one content stylesheet. The instance is stored
        /// in RadEditor1 before configuration, so other page code reads this exact editor.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadEditor __BuildControlRadEditor1() {
            Telerik.Web.UI.RadEditor @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadEditor();
            
        #line 373 "passwords\shared\addpassword.aspx"
            this.RadEditor1 = @__ctrl;
            
        #line default
        #line hidden
            
        #line 389 "passwords\shared\addpassword.aspx"
            // The skin is applied before ID, Skin and the other settings, so each explicit value
            // below overrides whatever the theme supplies.
            @__ctrl.ApplyStyleSheetSkin(this);
            
        #line default
        #line hidden
            
        #line 389 "passwords\shared\addpassword.aspx"
            @__ctrl.ID = "RadEditor1";
            
        #line default
        #line hidden
            
        #line 389 "passwords\shared\addpassword.aspx"
            // Skin selects Telerik's Metro look for this editor, chosen explicitly rather than
            // left to a theme default.
            @__ctrl.Skin = "Metro";
            
        #line default
        #line hidden
            
        #line 390 "passwords\shared\addpassword.aspx"
            // Tool buttons are read from this App_Data XML file, so changing the notes toolbar
            // means editing that file, not this builder.
            @__ctrl.ToolsFile = "~/App_Data/RadEditorToolbarSmall.xml";
            
        #line default
        #line hidden
            
        #line 391 "passwords\shared\addpassword.aspx"
            // Floating mode detaches the toolbar from the content area instead of docking it
            // above, which matters here because the editor starts only 1px tall.
            @__ctrl.ToolbarMode = Telerik.Web.UI.EditorToolbarMode.Floating;
            
        #line default
        #line hidden
            
        #line 392 "passwords\shared\addpassword.aspx"
            // Only Design mode is enabled, so users edit formatted content directly and get no
            // HTML source or preview view.
            @__ctrl.EditModes = Telerik.Web.UI.EditModes.Design;
            
        #line default
        #line hidden
            
        #line 393 "passwords\shared\addpassword.aspx"
            // With resizing off, users cannot drag the editor to a new size, so the fixed width
            // and height set here remain in force.
            @__ctrl.EnableResize = false;
            
        #line default
        #line hidden
            
        #line 394 "passwords\shared\addpassword.aspx"
            @__ctrl.Width = new System.Web.UI.WebControls.Unit(635D, System.Web.UI.WebControls.UnitType.Pixel);
            
        #line default
        #line hidden
            
        #line 395 "passwords\shared\addpassword.aspx"
            // Height starts at 1px, which leaves no usable editing area by itself. The HTML
            // comment emitted before this tab mentions setting height in JavaScript, so the
            // working height depends on client script.
            @__ctrl.Height = new System.Web.UI.WebControls.Unit(1D, System.Web.UI.WebControls.UnitType.Pixel);
            
        #line default
        #line hidden
            
        #line 395 "passwords\shared\addpassword.aspx"
            // NewLineMode P makes Enter start a new paragraph element rather than insert a
            // line-break tag.
            @__ctrl.NewLineMode = Telerik.Web.UI.EditorNewLineModes.P;
            
        #line default
        #line hidden
            
        #line 396 "passwords\shared\addpassword.aspx"
            // Pasted content loses all formatting except its line breaks, so text copied from
            // other programs arrives as plain lines.
            @__ctrl.StripFormattingOnPaste = Telerik.Web.UI.EditorStripFormattingOptions.AllExceptNewLines;
            
        #line default
        #line hidden
            // position: absolute takes the editor out of normal document flow, so its box does not
            // push the notice and marker that follow it.
            @__ctrl.Attributes["style"] = @"position: absolute;";
            // Stylesheets are added after every other property, through the helper that works on
            // the editor's own CssFiles collection in place.
            this.__BuildControl__control544(@__ctrl.CssFiles);
            this.__PageInspector_SetTraceData(@__ctrl, null, 116240, 557, false);
            return @__ctrl;
        }
        
        /// <summary>
        /// Opens two floated divs. The first, 225px wide, holds the maximum-length notice. The
        /// second is left open so that the Notes_Required span appended next sits inside it.
        /// __BuildControl__control548 then closes that second div.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control546() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("\r\n\r\n                    <div style=\"float: left; width: 225px;\">(Maximum length of 8000 characte" +
                    "rs)</div>\r\n                    <div style=\"float: left;\">");
            this.__PageInspector_SetTraceData(@__ctrl, null, 116797, 153, true);
            return @__ctrl;
        }
        
        /// <summary>
        /// Marker text that becomes the only child of the Notes_Required span.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control547() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("* Required Field");
            this.__PageInspector_SetTraceData(@__ctrl, null, 117013, 16, true);
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds a span with class requiredField around the marker text. It stores the span in the
        /// Notes_Required field, which gives other page code a direct reference to the marker.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.HtmlControls.HtmlGenericControl __BuildControlNotes_Required() {
            System.Web.UI.HtmlControls.HtmlGenericControl @__ctrl;
            @__ctrl = new System.Web.UI.HtmlControls.HtmlGenericControl("span");
            
        #line 412 "passwords\shared\addpassword.aspx"
            this.Notes_Required = @__ctrl;
            
        #line default
        #line hidden
            
        #line 412 "passwords\shared\addpassword.aspx"
            @__ctrl.ID = "Notes_Required";
            
        #line default
        #line hidden
            // The requiredField class is the only styling on the marker; any look it has comes
            // from that stylesheet rule.
            @__ctrl.Attributes["class"] = "requiredField";
            System.Web.UI.LiteralControl __ctrl1;
            __ctrl1 = this.__BuildControl__control547();
            System.Web.UI.IParserAccessor __parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
            __parser.AddParsedSubObject(__ctrl1);
            this.__PageInspector_SetTraceData(@__ctrl, null, 116950, 86, false);
            return @__ctrl;
        }
        
        /// <summary>
        /// Closes the div left open by __BuildControl__control546, so it must come directly after
        /// the Notes_Required span.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control548() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("</div>\r\n                    \r\n                ");
            this.__PageInspector_SetTraceData(@__ctrl, null, 117036, 46, true);
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the NotesDiv container in this order: leading whitespace, the RadEditor, the
        /// length notice with its open div, the required marker, and the closing fragment. The two
        /// literals around Notes_Required form one div, so they must stay paired and in this order.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.HtmlControls.HtmlGenericControl __BuildControlNotesDiv() {
            System.Web.UI.HtmlControls.HtmlGenericControl @__ctrl;
            @__ctrl = new System.Web.UI.HtmlControls.HtmlGenericControl("div");
            
        #line 370 "passwords\shared\addpassword.aspx"
            this.NotesDiv = @__ctrl;
            
        #line default
        #line hidden
            
        #line 370 "passwords\shared\addpassword.aspx"
            @__ctrl.ID = "NotesDiv";
            
        #line default
        #line hidden
            
        #line 370 "passwords\shared\addpassword.aspx"
            // A 7px top padding separates the editor's container from the top of NotesOuterDiv.
            @__ctrl.Attributes["style"] = "padding-top: 7px;";
            
        #line default
        #line hidden
            System.Web.UI.LiteralControl __ctrl1;
            __ctrl1 = this.__BuildControl__control543();
            Telerik.Web.UI.RadEditor __ctrl2;
            System.Web.UI.LiteralControl __ctrl3;
            System.Web.UI.HtmlControls.HtmlGenericControl __ctrl4;
            System.Web.UI.LiteralControl __ctrl5;
            System.Web.UI.IParserAccessor __parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
            __parser.AddParsedSubObject(__ctrl1);
            __ctrl2 = this.__BuildControlRadEditor1();
            __parser.AddParsedSubObject(__ctrl2);
            __ctrl3 = this.__BuildControl__control546();
            __parser.AddParsedSubObject(__ctrl3);
            __ctrl4 = this.__BuildControlNotes_Required();
            __parser.AddParsedSubObject(__ctrl4);
            __ctrl5 = this.__BuildControl__control548();
            __parser.AddParsedSubObject(__ctrl5);
            this.__PageInspector_SetTraceData(@__ctrl, null, 116154, 934, false);
            return @__ctrl;
        }
        
        /// <summary>
        /// Closes NotesOuterDiv, which __BuildControl__control542 opened; it is the notes page's
        /// last child.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control549() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("\r\n            </div>\r\n        ");
            this.__PageInspector_SetTraceData(@__ctrl, null, 117088, 30, true);
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the notes tab as a RadPageView holding three children in order: the NotesOuterDiv
        /// opening fragment, NotesDiv and the closing fragment.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadPageView __BuildControlNotesPage() {
            Telerik.Web.UI.RadPageView @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadPageView();
            
        #line 366 "passwords\shared\addpassword.aspx"
            this.NotesPage = @__ctrl;
            
        #line default
        #line hidden
            
        #line 369 "passwords\shared\addpassword.aspx"
            // As with the details page, the skin is applied before the ID and style so the
            // explicit settings below win over theme values.
            @__ctrl.ApplyStyleSheetSkin(this);
            
        #line default
        #line hidden
            
        #line 369 "passwords\shared\addpassword.aspx"
            @__ctrl.ID = "NotesPage";
            
        #line default
        #line hidden
            // Absolute positioning, a white background and z-index 100 let this page cover
            // anything stacked in the same place. The HTML comment in __BuildControl__control541
            // says this keeps the password strength indicator from showing across tabs.
            @__ctrl.Attributes["style"] = @"position: absolute; background-color: White; z-index: 100;";
            System.Web.UI.LiteralControl __ctrl1;
            __ctrl1 = this.__BuildControl__control542();
            System.Web.UI.HtmlControls.HtmlGenericControl __ctrl2;
            System.Web.UI.LiteralControl __ctrl3;
            System.Web.UI.IParserAccessor __parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
            __parser.AddParsedSubObject(__ctrl1);
            __ctrl2 = this.__BuildControlNotesDiv();
            __parser.AddParsedSubObject(__ctrl2);
            __ctrl3 = this.__BuildControl__control549();
            __parser.AddParsedSubObject(__ctrl3);
            this.__PageInspector_SetTraceData(@__ctrl, null, 115911, 1229, false);
            return @__ctrl;
        }
        
        /// <summary>
        /// Ends the notes tab and begins the security tab with HTML comments only; as with the
        /// earlier fragment, these comments reach the browser.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control550() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("\r\n\r\n        <!-- End of Notes Tab -->  \r\n          \r\n         <!-- Beginning of S" +
                    "ecurity Tab (need background White and style settings so ajaxToolkit:PasswordSt" +
                    "rength doesn\'t show cross tab. Also setting height above in javascript)-->\r\n     " +
                    "   ");
            this.__PageInspector_SetTraceData(@__ctrl, null, 117140, 244, true);
            return @__ctrl;
        }
        
        /// <summary>
        /// Opens SecurityDiv, a 645px fieldset titled Password Security Settings, an inner padded
        /// div, a table and its first row. It leaves the third cell open so RequiresCheckOut
        /// renders inside it, and __BuildControl__control552 closes that cell and row. None of the
        /// tags opened here are closed within this string; later fragments close them.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control551() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("\r\n             <div id=\"SecurityDiv\" style=\"padding-left: 12px; padding-right: 7px; " +
                    "padding-top: 5px;\">\r\n\r\n                <fieldset style=\"width: 645px;\">\r\n                    " +
                    "<legend>Password Security Settings</legend>\r\n                    <div style=\"" +
                    "padding: 5px;\">\r\n                        <table style=\"border: 0px; padding: 0px" +
                    ";\">\r\n                         <tr>\r\n                             <td style=\"hei" +
                    "ght: 25px;\">Password Requires Check Out</td>\r\n                             <td st" +
                    "yle=\"height: 25px;\">&nbsp;&nbsp;</td>\r\n                             <td style=\"hei" +
                    "ght: 25px;\">");
            this.__PageInspector_SetTraceData(@__ctrl, null, 117505, 588, true);
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the checkbox that records whether the password requires check-out and stores it
        /// in RequiresCheckOut for other page code to read.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.WebControls.CheckBox __BuildControlRequiresCheckOut() {
            System.Web.UI.WebControls.CheckBox @__ctrl;
            @__ctrl = new System.Web.UI.WebControls.CheckBox();
            
        #line 429 "passwords\shared\addpassword.aspx"
            this.RequiresCheckOut = @__ctrl;
            
        #line default
        #line hidden
            
        #line 430 "passwords\shared\addpassword.aspx"
            @__ctrl.ApplyStyleSheetSkin(this);
            
        #line default
        #line hidden
            
        #line 430 "passwords\shared\addpassword.aspx"
            @__ctrl.ID = "RequiresCheckOut";
            
        #line default
        #line hidden
            
        #line 431 "passwords\shared\addpassword.aspx"
            // With AutoPostBack off, ticking the box does not submit the form; its state is sent
            // with the next postback.
            @__ctrl.AutoPostBack = false;
            
        #line default
        #line hidden
            // Because Attributes is no longer empty, the checkbox output carries this float style
            // on an element that wraps the input.
            @__ctrl.Attributes["Style"] = @"float: left;";
            this.__PageInspector_SetTraceData(@__ctrl, null, 118093, 95, false);
            return @__ctrl;
        }
        
        /// <summary>
        /// Closes the check-out row and opens the Change Password On Check In row, again leaving
        /// the value cell open for ChangeOnCheckin.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control552() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("</td>\r\n                         </tr>\r\n                         <tr>\r\n               " +
                    "              <td style=\"height: 25px;\">Change Password On Check In</td>\r\n      " +
                    "                       <td style=\"height: 25px;\">&nbsp;&nbsp;</td>\r\n            " +
                    "                 <td style=\"height: 25px;\">");
            this.__PageInspector_SetTraceData(@__ctrl, null, 118188, 288, true);
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the checkbox for changing the password on check-in and stores it in
        /// ChangeOnCheckin; it mirrors RequiresCheckOut in skin, postback and float settings.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.WebControls.CheckBox __BuildControlChangeOnCheckin() {
            System.Web.UI.WebControls.CheckBox @__ctrl;
            @__ctrl = new System.Web.UI.WebControls.CheckBox();
            
        #line 441 "passwords\shared\addpassword.aspx"
            this.ChangeOnCheckin = @__ctrl;
            
        #line default
        #line hidden
            
        #line 442 "passwords\shared\addpassword.aspx"
            @__ctrl.ApplyStyleSheetSkin(this);
            
        #line default
        #line hidden
            
        #line 442 "passwords\shared\addpassword.aspx"
            @__ctrl.ID = "ChangeOnCheckin";
            
        #line default
        #line hidden
            
        #line 443 "passwords\shared\addpassword.aspx"
            // No postback on toggle here either; the value is read whenever the form is next
            // submitted.
            @__ctrl.AutoPostBack = false;
            
        #line default
        #line hidden
            @__ctrl.Attributes["Style"] = @"float: left;";
            this.__PageInspector_SetTraceData(@__ctrl, null, 118476, 94, false);
            return @__ctrl;
        }
        
        /// <summary>
        /// Closes the check-in row and opens the Check In Automatically row with its value cell
        /// left open. The content for that cell must follow before any fragment closes it.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control553() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("</td>\r\n                         </tr>\r\n                         <tr>\r\n               " +
                    "              <td style=\"height: 25px;\">Check In Automatically</td>\r\n             " +
                    "                <td style=\"height: 25px;\">&nbsp;&nbsp;</td>\r\n                    " +
                    "         <td style=\"height: 25px;\">\r\n                                 ");
            this.__PageInspector_SetTraceData(@__ctrl, null, 118570, 318, true);
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds a combo box item whose text and value are the same two-digit string, 00. The skin
        /// is applied first so the text and value set afterwards are not replaced by theme
        /// settings. The following builders repeat this pattern for 01 through 05.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadComboBoxItem __BuildControl__control555() {
            Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadComboBoxItem();
            
        #line 456 "passwords\shared\addpassword.aspx"
            @__ctrl.ApplyStyleSheetSkin(this);
            
        #line default
        #line hidden
            
        #line 456 "passwords\shared\addpassword.aspx"
            @__ctrl.Text = "00";
            
        #line default
        #line hidden
            
        #line 456 "passwords\shared\addpassword.aspx"
            @__ctrl.Value = "00";
            
        #line default
        #line hidden
            this.__PageInspector_SetTraceData(@__ctrl, null, 119123, 48, false);
            return @__ctrl;
        }
        
        /// <summary>
        /// Item 01 repeats the pattern, with text and value both set to 01.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadComboBoxItem __BuildControl__control556() {
            Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadComboBoxItem();
            
        #line 457 "passwords\shared\addpassword.aspx"
            @__ctrl.ApplyStyleSheetSkin(this);
            
        #line default
        #line hidden
            
        #line 457 "passwords\shared\addpassword.aspx"
            @__ctrl.Text = "01";
            
        #line default
        #line hidden
            
        #line 457 "passwords\shared\addpassword.aspx"
            @__ctrl.Value = "01";
            
        #line default
        #line hidden
            
        #line 457 "passwords\shared\addpassword.aspx"
            // Among the six items 00 to 05 built here, only 01 is marked Selected. Wherever they
            // are placed together, 01 is the initial choice unless other code changes the
            // selection.
            @__ctrl.Selected = true;
            
        #line default
        #line hidden
            this.__PageInspector_SetTraceData(@__ctrl, null, 119217, 64, false);
            return @__ctrl;
        }
        
        /// <summary>
        /// Item 02, with matching text and value so that reading either returns the same string.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadComboBoxItem __BuildControl__control557() {
            Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadComboBoxItem();
            
        #line 458 "passwords\shared\addpassword.aspx"
            @__ctrl.ApplyStyleSheetSkin(this);
            
        #line default
        #line hidden
            
        #line 458 "passwords\shared\addpassword.aspx"
            @__ctrl.Text = "02";
            
        #line default
        #line hidden
            
        #line 458 "passwords\shared\addpassword.aspx"
            @__ctrl.Value = "02";
            
        #line default
        #line hidden
            this.__PageInspector_SetTraceData(@__ctrl, null, 119327, 48, false);
            return @__ctrl;
        }
        
        /// <summary>
        /// Item 03, following the same pattern; it is not selected by default.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadComboBoxItem __BuildControl__control558() {
            Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadComboBoxItem();
            
        #line 459 "passwords\shared\addpassword.aspx"
            @__ctrl.ApplyStyleSheetSkin(this);
            
        #line default
        #line hidden
            
        #line 459 "passwords\shared\addpassword.aspx"
            @__ctrl.Text = "03";
            
        #line default
        #line hidden
            
        #line 459 "passwords\shared\addpassword.aspx"
            @__ctrl.Value = "03";
            
        #line default
        #line hidden
            this.__PageInspector_SetTraceData(@__ctrl, null, 119421, 48, false);
            return @__ctrl;
        }
        
        /// <summary>
        /// Item 04, built the same way, with the skin applied before its text and value are set.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadComboBoxItem __BuildControl__control559() {
            Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadComboBoxItem();
            
        #line 460 "passwords\shared\addpassword.aspx"
            @__ctrl.ApplyStyleSheetSkin(this);
            
        #line default
        #line hidden
            
        #line 460 "passwords\shared\addpassword.aspx"
            @__ctrl.Text = "04";
            
        #line default
        #line hidden
            
        #line 460 "passwords\shared\addpassword.aspx"
            @__ctrl.Value = "04";
            
        #line default
        #line hidden
            this.__PageInspector_SetTraceData(@__ctrl, null, 119515, 48, false);
            return @__ctrl;
        }
        
        /// <summary>
        /// Item 05, the last of the six two-digit items shown; like all but 01, it starts
        /// unselected.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadComboBoxItem __BuildControl__control560() {
            Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadComboBoxItem();
            
        #line 461 "passwords\shared\addpassword.aspx"
            @__ctrl.ApplyStyleSheetSkin(this);
            
        #line default
        #line hidden
            
        #line 461 "passwords\shared\addpassword.aspx"
            @__ctrl.Text = "05";
            
        #line default
        #line hidden
            
        #line 461 "passwords\shared\addpassword.aspx"
            @__ctrl.Value = "05";
            
        #line default
        #line hidden
            this.__PageInspector_SetTraceData(@__ctrl, null, 119609, 48, false);
            return @__ctrl;
        }
    }
}
