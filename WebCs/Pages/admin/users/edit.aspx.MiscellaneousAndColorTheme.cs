/*
 * Builds, in code, part of the control tree of the admin user edit page: the whole Miscellaneous
 * tab as one Telerik RadPageView, plus the first pieces of the Color Theme tab. Each builder
 * method creates one control or item, stores named controls in a page member, applies the page's
 * stylesheet skin before its own property values, passes the control to
 * __PageInspector_SetTraceData and returns it. The item builders fill a combo box's or radio
 * list's Items collection in a fixed order. The page view builder calls about sixty child builders
 * and attaches each result through IParserAccessor, and the order of those attach calls is the
 * order in which the children render.
 */
namespace ASP {
public partial class admin_users_edit_aspx : global::admin_users_edit {
    /// <summary>
    /// Builds the small red info icon that sits beside the default password list template setting.
    /// The method returns the same instance it stores in the page member, so the member and the
    /// child attached by the Miscellaneous page view builder are one object.
    /// </summary>
    private global::System.Web.UI.WebControls.Image @__BuildControlDefaultPasswordListTemplateAlert() {
        global::System.Web.UI.WebControls.Image @__ctrl;
        #line 20160 "..\..\admin\users\edit.aspx"
        // The #line directives around each statement tie it to a line of edit.aspx, so compile
        // errors and debugger steps point at the markup rather than at this method.
        @__ctrl = new global::System.Web.UI.WebControls.Image();
        
        #line default
        #line hidden
        
        #line 20160 "..\..\admin\users\edit.aspx"
        // The member is assigned right after construction and before any property is set, so page
        // code that later reads DefaultPasswordListTemplateAlert, for example to switch Visible,
        // works on the exact control placed in the tree.
        this.DefaultPasswordListTemplateAlert = @__ctrl;
        
        #line default
        #line hidden
        
        #line 20160 "..\..\admin\users\edit.aspx"
        // Stylesheet theme values are applied first on purpose: every property set after this call
        // (ID, ImageUrl, ImageAlign, Visible, ToolTip) overrides whatever a skin for Image
        // supplies. If this call were moved below the setters, the skin could overwrite them.
        @__ctrl.ApplyStyleSheetSkin(this.Page);
        
        #line default
        #line hidden
        
        #line 20160 "..\..\admin\users\edit.aspx"
        // UniqueID, ClientID and FindControl lookups all build on this ID, so renaming it changes
        // the client id of the rendered img element and breaks any script or lookup that uses the
        // old name.
        @__ctrl.ID = "DefaultPasswordListTemplateAlert";
        
        #line default
        #line hidden
        
        #line 20160 "..\..\admin\users\edit.aspx"
        // The leading "~/" is resolved against the application root when the image renders, so the
        // icon path stays right even though this page lives two folders deep.
        @__ctrl.ImageUrl = "~/images/red-info-16.png";
        
        #line default
        #line hidden
        
        #line 20160 "..\..\admin\users\edit.aspx"
        // AbsBottom lines the bottom of the 16 pixel icon up with the bottom of the surrounding
        // text line, so it does not push the label text upward.
        @__ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.AbsBottom;
        
        #line default
        #line hidden
        
        #line 20160 "..\..\admin\users\edit.aspx"
        // The icon starts hidden. A control with Visible false renders no markup at all, so the
        // icon appears only if other code sets Visible to true during the same request.
        @__ctrl.Visible = false;
        
        #line default
        #line hidden
        
        #line 20160 "..\..\admin\users\edit.aspx"
        // ToolTip is rendered as the img element's title attribute, so this sentence shows on
        // hover once the icon is visible.
        @__ctrl.ToolTip = "A User Account Policy setting has set this option for you.";
        
        #line default
        #line hidden
        
        #line 20160 "..\..\admin\users\edit.aspx"
        // The call receives the control, null, two integer values and a flag. Across this file the
        // flag is true for every LiteralControl passed and false for every other control, so a new
        // builder should follow the same rule.
        this.__PageInspector_SetTraceData(@__ctrl,
            
            #line default
            #line hidden
            
            #line 20160 "..\..\admin\users\edit.aspx"
            null
            
            #line default
            #line hidden
            ,
            
            #line 20160 "..\..\admin\users\edit.aspx"
            29010
            
            #line default
            #line hidden
            ,
            
            #line 20160 "..\..\admin\users\edit.aspx"
            210
            
            #line default
            #line hidden
            , false
            );
        // The caller gets the configured, still hidden icon and is responsible for attaching it to
        // a parent.
        return @__ctrl;
    }
    /// <summary>
    /// Static markup placed between the template alert icon and the template combo box, so the
    /// combo box starts on a new line under the heading.
    /// </summary>
    private global::System.Web.UI.LiteralControl @__BuildControl__control218() {
        global::System.Web.UI.LiteralControl @__ctrl;
        #line 20169 "..\..\admin\users\edit.aspx"
        // The line break and the run of spaces are sent to the browser as written; the browser
        // collapses the spaces, so only the br affects layout.
        @__ctrl = new global::System.Web.UI.LiteralControl("<br />\r\n                                ");
        
        #line default
        #line hidden
        
        #line 20169 "..\..\admin\users\edit.aspx"
        this.__PageInspector_SetTraceData(@__ctrl,
            
            #line default
            #line hidden
            
            #line 20169 "..\..\admin\users\edit.aspx"
            null
            
            #line default
            #line hidden
            ,
            
            #line 20169 "..\..\admin\users\edit.aspx"
            29220
            
            #line default
            #line hidden
            ,
            
            #line 20169 "..\..\admin\users\edit.aspx"
            40
            
            #line default
            #line hidden
            , true
            );
        return @__ctrl;
    }
    /// <summary>
    /// First item of the default password list template combo box: the explicit choice of using no
    /// template at all.
    /// </summary>
    private global::Telerik.Web.UI.RadComboBoxItem @__BuildControl__control220() {
        global::Telerik.Web.UI.RadComboBoxItem @__ctrl;
        #line 20176 "..\..\admin\users\edit.aspx"
        @__ctrl = new global::Telerik.Web.UI.RadComboBoxItem();
        
        #line default
        #line hidden
        
        #line 20176 "..\..\admin\users\edit.aspx"
        @__ctrl.ApplyStyleSheetSkin(this.Page);
        
        #line default
        #line hidden
        
        #line 20176 "..\..\admin\users\edit.aspx"
        // The text is what the user sees in the drop-down; the value set below is what server code
        // reads.
        @__ctrl.Text = "Do not use template";
        
        #line default
        #line hidden
        
        #line 20176 "..\..\admin\users\edit.aspx"
        // Italic text sets this item apart from real template names that may follow it in the
        // list.
        @__ctrl.Font.Italic = true;
        
        #line default
        #line hidden
        
        #line 20176 "..\..\admin\users\edit.aspx"
        // Value "0" is what SelectedValue returns when this item is chosen. For example, picking
        // "Do not use template" makes DefaultPasswordListTemplate.SelectedValue equal "0", so code
        // that reads the choice must treat "0" as no template.
        @__ctrl.Value = "0";
        
        #line default
        #line hidden
        
        #line 20176 "..\..\admin\users\edit.aspx"
        this.__PageInspector_SetTraceData(@__ctrl,
            
            #line default
            #line hidden
            
            #line 20176 "..\..\admin\users\edit.aspx"
            null
            
            #line default
            #line hidden
            ,
            
            #line 20176 "..\..\admin\users\edit.aspx"
            29530
            
            #line default
            #line hidden
            ,
            
            #line 20176 "..\..\admin\users\edit.aspx"
            83
            
            #line default
            #line hidden
            , false
            );
        return @__ctrl;
    }
    /// <summary>
    /// Second item of the template combo box: a separator line placed right after the "Do not use
    /// template" entry.
    /// </summary>
    private global::Telerik.Web.UI.RadComboBoxItem @__BuildControl__control221() {
        global::Telerik.Web.UI.RadComboBoxItem @__ctrl;
        #line 20184 "..\..\admin\users\edit.aspx"
        @__ctrl = new global::Telerik.Web.UI.RadComboBoxItem();
        
        #line default
        #line hidden
        
        #line 20184 "..\..\admin\users\edit.aspx"
        @__ctrl.ApplyStyleSheetSkin(this.Page);
        
        #line default
        #line hidden
        
        #line 20184 "..\..\admin\users\edit.aspx"
        // Empty text because a separator only draws a divider and carries no label.
        @__ctrl.Text = "";
        
        #line default
        #line hidden
        
        #line 20184 "..\..\admin\users\edit.aspx"
        // IsSeparator marks the entry as a divider rather than a selectable choice, which keeps
        // the no template option visually apart from the rest of the list.
        @__ctrl.IsSeparator = true;
        
        #line default
        #line hidden
        
        #line 20184 "..\..\admin\users\edit.aspx"
        // The BaseColor class lets the page's colour theme style the divider.
        @__ctrl.CssClass = "BaseColor";
        
        #line default
        #line hidden
        
        #line 20184 "..\..\admin\users\edit.aspx"
        // The !important flag keeps the divider at 10 pixels even if a skin or stylesheet rule
        // sets another height for combo box items.
        @__ctrl.SetAttribute("style", "height: 10px !important;");
        
        #line default
        #line hidden
        
        #line 20184 "..\..\admin\users\edit.aspx"
        this.__PageInspector_SetTraceData(@__ctrl,
            
            #line default
            #line hidden
            
            #line 20184 "..\..\admin\users\edit.aspx"
            null
            
            #line default
            #line hidden
            ,
            
            #line 20184 "..\..\admin\users\edit.aspx"
            29655
            
            #line default
            #line hidden
            ,
            
            #line 20184 "..\..\admin\users\edit.aspx"
            108
            
            #line default
            #line hidden
            , false
            );
        return @__ctrl;
    }
    /// <summary>
    /// Fills the template combo box's Items collection with exactly two entries, in this order:
    /// index 0 is the "Do not use template" item and index 1 is the separator.
    /// </summary>
    private void @__BuildControl__control219(global::Telerik.Web.UI.RadComboBoxItemCollection @__ctrl) {
        
        #line 20175 "..\..\admin\users\edit.aspx"
        global::Telerik.Web.UI.RadComboBoxItem @__ctrl1 =
        
        #line default
        #line hidden

        #line 20175 "..\..\admin\users\edit.aspx"
        this.__BuildControl__control220();
        
        #line default
        #line hidden
        
        #line 20175 "..\..\admin\users\edit.aspx"
        // Add appends, so adding the no template item first keeps it at index 0; any entries
        // appended to this collection later land after the separator.
        @__ctrl.Add(@__ctrl1);
        
        #line default
        #line hidden

        #line 20183 "..\..\admin\users\edit.aspx"
        global::Telerik.Web.UI.RadComboBoxItem @__ctrl2 =
        
        #line default
        #line hidden

        #line 20183 "..\..\admin\users\edit.aspx"
        this.__BuildControl__control221();
        
        #line default
        #line hidden
        
        #line 20183 "..\..\admin\users\edit.aspx"
        // The separator is added second so it sits between the fixed no template option and
        // whatever entries follow.
        @__ctrl.Add(@__ctrl2);
        
        #line default
        #line hidden
        
    }
    /// <summary>
    /// Builds the combo box where an admin picks the template a user's new password lists start
    /// from.
    /// </summary>
    private global::Telerik.Web.UI.RadComboBox @__BuildControlDefaultPasswordListTemplate() {
        global::Telerik.Web.UI.RadComboBox @__ctrl;
        #line 20172 "..\..\admin\users\edit.aspx"
        @__ctrl = new global::Telerik.Web.UI.RadComboBox();
        
        #line default
        #line hidden
        
        #line 20172 "..\..\admin\users\edit.aspx"
        // Page code reads the chosen template through this member, so the assignment must happen
        // on the same instance returned to the page view.
        this.DefaultPasswordListTemplate = @__ctrl;
        
        #line default
        #line hidden
        
        #line 20172 "..\..\admin\users\edit.aspx"
        @__ctrl.ApplyStyleSheetSkin(this.Page);
        
        #line default
        #line hidden
        
        #line 20172 "..\..\admin\users\edit.aspx"
        @__ctrl.ID = "DefaultPasswordListTemplate";
        
        #line default
        #line hidden
        
        #line 20172 "..\..\admin\users\edit.aspx"
        // Skin names one of Telerik's own visual skins and is separate from the ASP.NET stylesheet
        // skin applied above; the other combo boxes in this file use the same skin, so the tab
        // looks uniform.
        @__ctrl.Skin = "Metro";
        
        #line default
        #line hidden
        
        #line 20172 "..\..\admin\users\edit.aspx"
        // 420 pixels matches the other combo boxes in this file, so the drop-downs line up in one
        // column.
        @__ctrl.Width = new System.Web.UI.WebControls.Unit(420D, System.Web.UI.WebControls.UnitType.Pixel);
        
        #line default
        #line hidden
        
        #line 20172 "..\..\admin\users\edit.aspx"
        // With AutoPostBack on, choosing a template submits the form at once, giving server code a
        // chance to react before the user saves.
        @__ctrl.AutoPostBack = true;
        
        #line default
        #line hidden
        
        #line 20172 "..\..\admin\users\edit.aspx"
        // The automatic postback skips page validation, so unrelated invalid fields elsewhere on
        // the form do not block the post triggered by this selection.
        @__ctrl.CausesValidation = false;
        
        #line default
        #line hidden
        
        #line 20172 "..\..\admin\users\edit.aspx"
        // Limits the open drop-down to 300 pixels; longer lists scroll inside it instead of
        // stretching down the page.
        @__ctrl.MaxHeight = new System.Web.UI.WebControls.Unit(300D, System.Web.UI.WebControls.UnitType.Pixel);
        
        #line default
        #line hidden
        
        #line 20172 "..\..\admin\users\edit.aspx"
        @__ctrl.SetAttribute("style", "padding-top: 5px;");
        
        #line default
        #line hidden
        
        #line 20173 "..\..\admin\users\edit.aspx"
        // Items are added after the combo box's own properties are set; the item builder receives
        // the live Items collection and appends to it directly.
        this.__BuildControl__control219(@__ctrl.Items);
        
        #line default
        #line hidden
        
        #line 20172 "..\..\admin\users\edit.aspx"
        this.__PageInspector_SetTraceData(@__ctrl,
            
            #line default
            #line hidden
            
            #line 20172 "..\..\admin\users\edit.aspx"
            null
            
            #line default
            #line hidden
            ,
            
            #line 20172 "..\..\admin\users\edit.aspx"
            29260
            
            #line default
            #line hidden
            ,
            
            #line 20172 "..\..\admin\users\edit.aspx"
            605
            
            #line default
            #line hidden
            , false
            );
        // Returns the fully configured combo box with its two fixed items.
        return @__ctrl;
    }
    /// <summary>
    /// Three line breaks of spacing, then an opening strong tag. The matching closing tag is
    /// emitted by the literal built in __BuildControl__control223, so Label16, which is attached
    /// between the two, renders in bold. The three must stay adjacent and in this order, or the
    /// bold span would spill over or vanish.
    /// </summary>
    private global::System.Web.UI.LiteralControl @__BuildControl__control222() {
        global::System.Web.UI.LiteralControl @__ctrl;
        #line 20194 "..\..\admin\users\edit.aspx"
        @__ctrl = new global::System.Web.UI.LiteralControl("\r\n                                \r\n                                <br /><br /><br />\r\n\r\n                                <strong>");
        
        #line default
        #line hidden
        
        #line 20194 "..\..\admin\users\edit.aspx"
        this.__PageInspector_SetTraceData(@__ctrl,
            
            #line default
            #line hidden
            
            #line 20194 "..\..\admin\users\edit.aspx"
            null
            
            #line default
            #line hidden
            ,
            
            #line 20194 "..\..\admin\users\edit.aspx"
            29865
            
            #line default
            #line hidden
            ,
            
            #line 20194 "..\..\admin\users\edit.aspx"
            130
            
            #line default
            #line hidden
            , true
            );
        return @__ctrl;
    }
    /// <summary>
    /// Builds the heading label for the template permissions setting; it is a Label rather than
    /// plain text, so page code can change it through the Label16 member.
    /// </summary>
    private global::System.Web.UI.WebControls.Label @__BuildControlLabel16() {
        global::System.Web.UI.WebControls.Label @__ctrl;
        #line 20200 "..\..\admin\users\edit.aspx"
        @__ctrl = new global::System.Web.UI.WebControls.Label();
        
        #line default
        #line hidden
        
        #line 20200 "..\..\admin\users\edit.aspx"
        this.Label16 = @__ctrl;
        
        #line default
        #line hidden
        
        #line 20200 "..\..\admin\users\edit.aspx"
        @__ctrl.ApplyStyleSheetSkin(this.Page);
        
        #line default
        #line hidden
        
        #line 20200 "..\..\admin\users\edit.aspx"
        @__ctrl.ID = "Label16";
        
        #line default
        #line hidden
        
        #line 20200 "..\..\admin\users\edit.aspx"
        // The two string pieces are joined at compile time into one constant, so the label gets a
        // single sentence with no runtime concatenation.
        @__ctrl.Text = "When creating new Shared Password Lists, base the permissions on the following Templ" +
            "ate\'s permissions:";
        
        #line default
        #line hidden
        
        #line 20200 "..\..\admin\users\edit.aspx"
        this.__PageInspector_SetTraceData(@__ctrl,
            
            #line default
            #line hidden
            
            #line 20200 "..\..\admin\users\edit.aspx"
            null
            
            #line default
            #line hidden
            ,
            
            #line 20200 "..\..\admin\users\edit.aspx"
            29995
            
            #line default
            #line hidden
            ,
            
            #line 20200 "..\..\admin\users\edit.aspx"
            161
            
            #line default
            #line hidden
            , false
            );
        return @__ctrl;
    }
    /// <summary>
    /// Closes the strong tag opened in __BuildControl__control223's predecessor literal, then adds
    /// a non-breaking space so the alert icon that follows keeps a gap from the heading.
    /// </summary>
    private global::System.Web.UI.LiteralControl @__BuildControl__control223() {
        global::System.Web.UI.LiteralControl @__ctrl;
        #line 20205 "..\..\admin\users\edit.aspx"
        @__ctrl = new global::System.Web.UI.LiteralControl("</strong>&nbsp;");
        
        #line default
        #line hidden
        
        #line 20205 "..\..\admin\users\edit.aspx"
        this.__PageInspector_SetTraceData(@__ctrl,
            
            #line default
            #line hidden
            
            #line 20205 "..\..\admin\users\edit.aspx"
            null
            
            #line default
            #line hidden
            ,
            
            #line 20205 "..\..\admin\users\edit.aspx"
            30156
            
            #line default
            #line hidden
            ,
            
            #line 20205 "..\..\admin\users\edit.aspx"
            15
            
            #line default
            #line hidden
            , true
            );
        return @__ctrl;
    }
    /// <summary>
    /// Info icon for the template permissions setting. It follows the same hidden-by-default
    /// pattern as the template alert icon but is stored in its own member, so each icon can be
    /// shown independently.
    /// </summary>
    private global::System.Web.UI.WebControls.Image @__BuildControlDefaultPasswordListTemplatePermissionsAlert() {
        global::System.Web.UI.WebControls.Image @__ctrl;
        #line 20207 "..\..\admin\users\edit.aspx"
        @__ctrl = new global::System.Web.UI.WebControls.Image();
        
        #line default
        #line hidden
        
        #line 20207 "..\..\admin\users\edit.aspx"
        this.DefaultPasswordListTemplatePermissionsAlert = @__ctrl;
        
        #line default
        #line hidden
        
        #line 20207 "..\..\admin\users\edit.aspx"
        @__ctrl.ApplyStyleSheetSkin(this.Page);
        
        #line default
        #line hidden
        
        #line 20207 "..\..\admin\users\edit.aspx"
        @__ctrl.ID = "DefaultPasswordListTemplatePermissionsAlert";
        
        #line default
        #line hidden
        
        #line 20207 "..\..\admin\users\edit.aspx"
        @__ctrl.ImageUrl = "~/images/red-info-16.png";
        
        #line default
        #line hidden
        
        #line 20207 "..\..\admin\users\edit.aspx"
        @__ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.AbsBottom;
        
        #line default
        #line hidden
        
        #line 20207 "..\..\admin\users\edit.aspx"
        @__ctrl.Visible = false;
        
        #line default
        #line hidden
        
        #line 20207 "..\..\admin\users\edit.aspx"
        // The tooltip text matches the template alert icon's, so both template settings explain a
        // forced value the same way when their icon is shown.
        @__ctrl.ToolTip = "A User Account Policy setting has set this option for you.";
        
        #line default
        #line hidden
        
        #line 20207 "..\..\admin\users\edit.aspx"
        this.__PageInspector_SetTraceData(@__ctrl,
            
            #line default
            #line hidden
            
            #line 20207 "..\..\admin\users\edit.aspx"
            null
            
            #line default
            #line hidden
            ,
            
            #line 20207 "..\..\admin\users\edit.aspx"
            30171
            
            #line default
            #line hidden
            ,
            
            #line 20207 "..\..\admin\users\edit.aspx"
            221
            
            #line default
            #line hidden
            , false
            );
        return @__ctrl;
    }
    /// <summary>
    /// Line break placed between the permissions alert icon and the permissions combo box, so the
    /// combo box starts on its own line.
    /// </summary>
    private global::System.Web.UI.LiteralControl @__BuildControl__control224() {
        global::System.Web.UI.LiteralControl @__ctrl;
        #line 20216 "..\..\admin\users\edit.aspx"
        @__ctrl = new global::System.Web.UI.LiteralControl("<br />\r\n                                ");
        
        #line default
        #line hidden
        
        #line 20216 "..\..\admin\users\edit.aspx"
        this.__PageInspector_SetTraceData(@__ctrl,
            
            #line default
            #line hidden
            
            #line 20216 "..\..\admin\users\edit.aspx"
            null
            
            #line default
            #line hidden
            ,
            
            #line 20216 "..\..\admin\users\edit.aspx"
            30392
            
            #line default
            #line hidden
            ,
            
            #line 20216 "..\..\admin\users\edit.aspx"
            40
            
            #line default
            #line hidden
            , true
            );
        return @__ctrl;
    }
    /// <summary>
    /// Same "Do not use template" entry as in the first template combo box, built as a separate
    /// instance because one item object can belong to only one Items collection. Picking it here
    /// likewise yields SelectedValue "0".
    /// </summary>
    private global::Telerik.Web.UI.RadComboBoxItem @__BuildControl__control226() {
        global::Telerik.Web.UI.RadComboBoxItem @__ctrl;
        #line 20223 "..\..\admin\users\edit.aspx"
        @__ctrl = new global::Telerik.Web.UI.RadComboBoxItem();
        
        #line default
        #line hidden
        
        #line 20223 "..\..\admin\users\edit.aspx"
        @__ctrl.ApplyStyleSheetSkin(this.Page);
        
        #line default
        #line hidden
        
        #line 20223 "..\..\admin\users\edit.aspx"
        @__ctrl.Text = "Do not use template";
        
        #line default
        #line hidden
        
        #line 20223 "..\..\admin\users\edit.aspx"
        @__ctrl.Font.Italic = true;
        
        #line default
        #line hidden
        
        #line 20223 "..\..\admin\users\edit.aspx"
        @__ctrl.Value = "0";
        
        #line default
        #line hidden
        
        #line 20223 "..\..\admin\users\edit.aspx"
        this.__PageInspector_SetTraceData(@__ctrl,
            
            #line default
            #line hidden
            
            #line 20223 "..\..\admin\users\edit.aspx"
            null
            
            #line default
            #line hidden
            ,
            
            #line 20223 "..\..\admin\users\edit.aspx"
            30713
            
            #line default
            #line hidden
            ,
            
            #line 20223 "..\..\admin\users\edit.aspx"
            83
            
            #line default
            #line hidden
            , false
            );
        return @__ctrl;
    }
    /// <summary>
    /// Separator for the permissions combo box, configured the same way as the first combo box's
    /// separator, so both lists look alike.
    /// </summary>
    private global::Telerik.Web.UI.RadComboBoxItem @__BuildControl__control227() {
        global::Telerik.Web.UI.RadComboBoxItem @__ctrl;
        #line 20231 "..\..\admin\users\edit.aspx"
        @__ctrl = new global::Telerik.Web.UI.RadComboBoxItem();
        
        #line default
        #line hidden
        
        #line 20231 "..\..\admin\users\edit.aspx"
        @__ctrl.ApplyStyleSheetSkin(this.Page);
        
        #line default
        #line hidden
        
        #line 20231 "..\..\admin\users\edit.aspx"
        @__ctrl.Text = "";
        
        #line default
        #line hidden
        
        #line 20231 "..\..\admin\users\edit.aspx"
        @__ctrl.IsSeparator = true;
        
        #line default
        #line hidden
        
        #line 20231 "..\..\admin\users\edit.aspx"
        @__ctrl.CssClass = "BaseColor";
        
        #line default
        #line hidden
        
        #line 20231 "..\..\admin\users\edit.aspx"
        @__ctrl.SetAttribute("style", "height: 10px !important;");
        
        #line default
        #line hidden
        
        #line 20231 "..\..\admin\users\edit.aspx"
        this.__PageInspector_SetTraceData(@__ctrl,
            
            #line default
            #line hidden
            
            #line 20231 "..\..\admin\users\edit.aspx"
            null
            
            #line default
            #line hidden
            ,
            
            #line 20231 "..\..\admin\users\edit.aspx"
            30838
            
            #line default
            #line hidden
            ,
            
            #line 20231 "..\..\admin\users\edit.aspx"
            108
            
            #line default
            #line hidden
            , false
            );
        return @__ctrl;
    }
    /// <summary>
    /// Fills the permissions combo box's Items: index 0 is the no template entry and index 1 is the
    /// separator, in the same order as the first template combo box.
    /// </summary>
    private void @__BuildControl__control225(global::Telerik.Web.UI.RadComboBoxItemCollection @__ctrl) {
        
        #line 20222 "..\..\admin\users\edit.aspx"
        global::Telerik.Web.UI.RadComboBoxItem @__ctrl3 =
        
        #line default
        #line hidden

        #line 20222 "..\..\admin\users\edit.aspx"
        this.__BuildControl__control226();
        
        #line default
        #line hidden
        
        #line 20222 "..\..\admin\users\edit.aspx"
        // Added first, so the no template entry stays at index 0.
        @__ctrl.Add(@__ctrl3);
        
        #line default
        #line hidden

        #line 20230 "..\..\admin\users\edit.aspx"
        global::Telerik.Web.UI.RadComboBoxItem @__ctrl4 =
        
        #line default
        #line hidden

        #line 20230 "..\..\admin\users\edit.aspx"
        this.__BuildControl__control227();
        
        #line default
        #line hidden
        
        #line 20230 "..\..\admin\users\edit.aspx"
        // Added second, so the separator follows the no template entry.
        @__ctrl.Add(@__ctrl4);
        
        #line default
        #line hidden
        
    }
    /// <summary>
    /// Builds the combo box that picks which template's permissions new shared password lists copy.
    /// It mirrors the default template combo box in size, skin and postback behaviour but has its
    /// own member and item instances.
    /// </summary>
    private global::Telerik.Web.UI.RadComboBox @__BuildControlDefaultPasswordListTemplatePermissions() {
        global::Telerik.Web.UI.RadComboBox @__ctrl;
        #line 20219 "..\..\admin\users\edit.aspx"
        @__ctrl = new global::Telerik.Web.UI.RadComboBox();
        
        #line default
        #line hidden
        
        #line 20219 "..\..\admin\users\edit.aspx"
        this.DefaultPasswordListTemplatePermissions = @__ctrl;
        
        #line default
        #line hidden
        
        #line 20219 "..\..\admin\users\edit.aspx"
        @__ctrl.ApplyStyleSheetSkin(this.Page);
        
        #line default
        #line hidden
        
        #line 20219 "..\..\admin\users\edit.aspx"
        @__ctrl.ID = "DefaultPasswordListTemplatePermissions";
        
        #line default
        #line hidden
        
        #line 20219 "..\..\admin\users\edit.aspx"
        @__ctrl.Skin = "Metro";
        
        #line default
        #line hidden
        
        #line 20219 "..\..\admin\users\edit.aspx"
        @__ctrl.Width = new System.Web.UI.WebControls.Unit(420D, System.Web.UI.WebControls.UnitType.Pixel);
        
        #line default
        #line hidden
        
        #line 20219 "..\..\admin\users\edit.aspx"
        // Choosing an entry posts back at once; as with the other template combo box, validation
        // is skipped for that post.
        @__ctrl.AutoPostBack = true;
        
        #line default
        #line hidden
        
        #line 20219 "..\..\admin\users\edit.aspx"
        @__ctrl.CausesValidation = false;
        
        #line default
        #line hidden
        
        #line 20219 "..\..\admin\users\edit.aspx"
        @__ctrl.MaxHeight = new System.Web.UI.WebControls.Unit(300D, System.Web.UI.WebControls.UnitType.Pixel);
        
        #line default
        #line hidden
        
        #line 20219 "..\..\admin\users\edit.aspx"
        @__ctrl.SetAttribute("style", "padding-top: 5px;");
        
        #line default
        #line hidden
        
        #line 20220 "..\..\admin\users\edit.aspx"
        // Items are filled only after the combo box is fully configured, using its live
        // collection.
        this.__BuildControl__control225(@__ctrl.Items);
        
        #line default
        #line hidden
        
        #line 20219 "..\..\admin\users\edit.aspx"
        this.__PageInspector_SetTraceData(@__ctrl,
            
            #line default
            #line hidden
            
            #line 20219 "..\..\admin\users\edit.aspx"
            null
            
            #line default
            #line hidden
            ,
            
            #line 20219 "..\..\admin\users\edit.aspx"
            30432
            
            #line default
            #line hidden
            ,
            
            #line 20219 "..\..\admin\users\edit.aspx"
            616
            
            #line default
            #line hidden
            , false
            );
        return @__ctrl;
    }
    /// <summary>
    /// Spacing, then the locale heading written straight into the markup. Unlike the two template
    /// headings it is not a Label, so no page member exists to change its text.
    /// </summary>
    private global::System.Web.UI.LiteralControl @__BuildControl__control228() {
        global::System.Web.UI.LiteralControl @__ctrl;
        #line 20241 "..\..\admin\users\edit.aspx"
        @__ctrl = new global::System.Web.UI.LiteralControl("\r\n                                \r\n                                <br /><br /><br />\r\n\r\n                    <strong>Locale (Date Format):</strong>&nbsp;");
        
        #line default
        #line hidden
        
        #line 20241 "..\..\admin\users\edit.aspx"
        this.__PageInspector_SetTraceData(@__ctrl,
            
            #line default
            #line hidden
            
            #line 20241 "..\..\admin\users\edit.aspx"
            null
            
            #line default
            #line hidden
            ,
            
            #line 20241 "..\..\admin\users\edit.aspx"
            31048
            
            #line default
            #line hidden
            ,
            
            #line 20241 "..\..\admin\users\edit.aspx"
            154
            
            #line default
            #line hidden
            , true
            );
        return @__ctrl;
    }
    /// <summary>
    /// Info icon for the locale setting. It starts hidden and carries a different tooltip from the
    /// template icons, saying the setting was fixed by an administrator.
    /// </summary>
    private global::System.Web.UI.WebControls.Image @__BuildControlLocaleAlert() {
        global::System.Web.UI.WebControls.Image @__ctrl;
        #line 20247 "..\..\admin\users\edit.aspx"
        @__ctrl = new global::System.Web.UI.WebControls.Image();
        
        #line default
        #line hidden
        
        #line 20247 "..\..\admin\users\edit.aspx"
        this.LocaleAlert = @__ctrl;
        
        #line default
        #line hidden
        
        #line 20247 "..\..\admin\users\edit.aspx"
        @__ctrl.ApplyStyleSheetSkin(this.Page);
        
        #line default
        #line hidden
        
        #line 20247 "..\..\admin\users\edit.aspx"
        @__ctrl.ID = "LocaleAlert";
        
        #line default
        #line hidden
        
        #line 20247 "..\..\admin\users\edit.aspx"
        @__ctrl.ImageUrl = "~/images/red-info-16.png";
        
        #line default
        #line hidden
        
        #line 20247 "..\..\admin\users\edit.aspx"
        @__ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.AbsBottom;
        
        #line default
        #line hidden
        
        #line 20247 "..\..\admin\users\edit.aspx"
        @__ctrl.Visible = false;
        
        #line default
        #line hidden
        
        #line 20247 "..\..\admin\users\edit.aspx"
        // Rendered as the title attribute, so the reason shows on hover once the icon is made
        // visible.
        @__ctrl.ToolTip = "Setting disabled - set by a Passwordstate Security Administrator.";
        
        #line default
        #line hidden
        
        #line 20247 "..\..\admin\users\edit.aspx"
        this.__PageInspector_SetTraceData(@__ctrl,
            
            #line default
            #line hidden
            
            #line 20247 "..\..\admin\users\edit.aspx"
            null
            
            #line default
            #line hidden
            ,
            
            #line 20247 "..\..\admin\users\edit.aspx"
            31202
            
            #line default
            #line hidden
            ,
            
            #line 20247 "..\..\admin\users\edit.aspx"
            196
            
            #line default
            #line hidden
            , false
            );
        return @__ctrl;
    }
    /// <summary>
    /// Line break that drops the locale combo box below the locale heading and its icon.
    /// </summary>
    private global::System.Web.UI.LiteralControl @__BuildControl__control229() {
        global::System.Web.UI.LiteralControl @__ctrl;
        #line 20256 "..\..\admin\users\edit.aspx"
        @__ctrl = new global::System.Web.UI.LiteralControl("\r\n                    <br />\r\n                    ");
        
        #line default
        #line hidden
        
        #line 20256 "..\..\admin\users\edit.aspx"
        this.__PageInspector_SetTraceData(@__ctrl,
            
            #line default
            #line hidden
            
            #line 20256 "..\..\admin\users\edit.aspx"
            null
            
            #line default
            #line hidden
            ,
            
            #line 20256 "..\..\admin\users\edit.aspx"
            31398
            
            #line default
            #line hidden
            ,
            
            #line 20256 "..\..\admin\users\edit.aspx"
            50
            
            #line default
            #line hidden
            , true
            );
        return @__ctrl;
    }
    /// <summary>
    /// Builds the locale (date format) combo box. Unlike the template combo boxes it adds no items
    /// here, does not post back on change and leaves CausesValidation untouched, so its value
    /// reaches the server only with the next normal form submit.
    /// </summary>
    private global::Telerik.Web.UI.RadComboBox @__BuildControlLocaleComboBox() {
        global::Telerik.Web.UI.RadComboBox @__ctrl;
        #line 20258 "..\..\admin\users\edit.aspx"
        @__ctrl = new global::Telerik.Web.UI.RadComboBox();
        
        #line default
        #line hidden
        
        #line 20258 "..\..\admin\users\edit.aspx"
        this.LocaleComboBox = @__ctrl;
        
        #line default
        #line hidden
        
        #line 20258 "..\..\admin\users\edit.aspx"
        @__ctrl.ApplyStyleSheetSkin(this.Page);
        
        #line default
        #line hidden
        
        #line 20258 "..\..\admin\users\edit.aspx"
        @__ctrl.ID = "LocaleComboBox";
        
        #line default
        #line hidden
        
        #line 20258 "..\..\admin\users\edit.aspx"
        @__ctrl.Skin = "Metro";
        
        #line default
        #line hidden
        
        #line 20258 "..\..\admin\users\edit.aspx"
        @__ctrl.Width = new System.Web.UI.WebControls.Unit(420D, System.Web.UI.WebControls.UnitType.Pixel);
        
        #line default
        #line hidden
        
        #line 20258 "..\..\admin\users\edit.aspx"
        @__ctrl.MaxHeight = new System.Web.UI.WebControls.Unit(300D, System.Web.UI.WebControls.UnitType.Pixel);
        
        #line default
        #line hidden
        
        #line 20258 "..\..\admin\users\edit.aspx"
        // Ascending sort orders the combo box's items alphabetically, whatever order they are
        // added in.
        @__ctrl.Sort = Telerik.Web.UI.RadComboBoxSort.Ascending;
        
        #line default
        #line hidden
        
        #line 20258 "..\..\admin\users\edit.aspx"
        @__ctrl.SetAttribute("style", "padding-top: 5px;");
        
        #line default
        #line hidden
        
        #line 20258 "..\..\admin\users\edit.aspx"
        this.__PageInspector_SetTraceData(@__ctrl,
            
            #line default
            #line hidden
            
            #line 20258 "..\..\admin\users\edit.aspx"
            null
            
            #line default
            #line hidden
            ,
            
            #line 20258 "..\..\admin\users\edit.aspx"
            31448
            
            #line default
            #line hidden
            ,
            
            #line 20258 "..\..\admin\users\edit.aspx"
            166
            
            #line default
            #line hidden
            , false
            );
        return @__ctrl;
    }
    /// <summary>
    /// Emits the closing div tag and trailing whitespace. It is attached as the last child of the
    /// Miscellaneous page view, so it must stay after every other child or the markup around it
    /// will nest wrongly.
    /// </summary>
    private global::System.Web.UI.LiteralControl @__BuildControl__control230() {
        global::System.Web.UI.LiteralControl @__ctrl;
        #line 20267 "..\..\admin\users\edit.aspx"
        @__ctrl = new global::System.Web.UI.LiteralControl("\r\n\r\n                    </div>\r\n                ");
        
        #line default
        #line hidden
        
        #line 20267 "..\..\admin\users\edit.aspx"
        this.__PageInspector_SetTraceData(@__ctrl,
            
            #line default
            #line hidden
            
            #line 20267 "..\..\admin\users\edit.aspx"
            null
            
            #line default
            #line hidden
            ,
            
            #line 20267 "..\..\admin\users\edit.aspx"
            31614
            
            #line default
            #line hidden
            ,
            
            #line 20267 "..\..\admin\users\edit.aspx"
            48
            
            #line default
            #line hidden
            , true
            );
        return @__ctrl;
    }
    /// <summary>
    /// Builds the Miscellaneous tab's RadPageView and all of its content. Each child is first built
    /// into a local variable, and all of them are then attached in one block below. Most settings
    /// repeat the same run: a literal, a heading Label, a literal, a hidden alert icon, a literal,
    /// then the input control.
    /// </summary>
    private global::Telerik.Web.UI.RadPageView @__BuildControlMiscellaneousPage() {
        global::Telerik.Web.UI.RadPageView @__ctrl;
        #line 16996 "..\..\admin\users\edit.aspx"
        @__ctrl = new global::Telerik.Web.UI.RadPageView();
        
        #line default
        #line hidden
        
        #line 16996 "..\..\admin\users\edit.aspx"
        // Storing the page view in MiscellaneousPage lets other page code reach the tab as a
        // whole.
        this.MiscellaneousPage = @__ctrl;
        
        #line default
        #line hidden
        
        #line 16996 "..\..\admin\users\edit.aspx"
        @__ctrl.ApplyStyleSheetSkin(this.Page);
        
        #line default
        #line hidden
        
        #line 16996 "..\..\admin\users\edit.aspx"
        // The page view's ID is the naming base other code and scripts use to find this tab.
        @__ctrl.ID = "MiscellaneousPage";
        
        #line default
        #line hidden

        #line 16998 "..\..\admin\users\edit.aspx"
        // Opening markup of the tab, built and attached first so it wraps everything after it.
        global::System.Web.UI.LiteralControl @__ctrl5 =
        
        #line default
        #line hidden

        #line 16998 "..\..\admin\users\edit.aspx"
        this.__BuildControl__control147();
        
        #line default
        #line hidden

        #line 17017 "..\..\admin\users\edit.aspx"
        // The alert icon is built before the literal and radio list of its group even though its
        // variable number is higher; the variable numbers do not reflect position, and the attach
        // block below follows this same order, putting the icon first.
        global::System.Web.UI.WebControls.Image @__ctrl8 =
        
        #line default
        #line hidden

        #line 17017 "..\..\admin\users\edit.aspx"
        this.__BuildControlPasswordVisibilityAlert();
        
        #line default
        #line hidden

        #line 17011 "..\..\admin\users\edit.aspx"
        global::System.Web.UI.LiteralControl @__ctrl7 =
        
        #line default
        #line hidden

        #line 17011 "..\..\admin\users\edit.aspx"
        this.__BuildControl__control148();
        
        #line default
        #line hidden

        #line 17006 "..\..\admin\users\edit.aspx"
        // The password visibility radio list ends the first group; this group has no separate
        // heading Label.
        global::System.Web.UI.WebControls.RadioButtonList @__ctrl6 =
        
        #line default
        #line hidden

        #line 17006 "..\..\admin\users\edit.aspx"
        this.__BuildControlPasswordVisibilityRadio();
        
        #line default
        #line hidden

        #line 17020 "..\..\admin\users\edit.aspx"
        global::System.Web.UI.LiteralControl @__ctrl9 =
        
        #line default
        #line hidden

        #line 17020 "..\..\admin\users\edit.aspx"
        this.__BuildControl__control152();
        
        #line default
        #line hidden

        #line 17026 "..\..\admin\users\edit.aspx"
        // From here each group follows the regular run: heading Label, literal, alert icon,
        // literal, input control, then a spacing literal.
        global::System.Web.UI.WebControls.Label @__ctrl10 =
        
        #line default
        #line hidden

        #line 17026 "..\..\admin\users\edit.aspx"
        this.__BuildControlLabel11();
        
        #line default
        #line hidden

        #line 17028 "..\..\admin\users\edit.aspx"
        global::System.Web.UI.LiteralControl @__ctrl11 =
        
        #line default
        #line hidden

        #line 17028 "..\..\admin\users\edit.aspx"
        this.__BuildControl__control153();
        
        #line default
        #line hidden

        #line 17033 "..\..\admin\users\edit.aspx"
        global::System.Web.UI.WebControls.Image @__ctrl12 =
        
        #line default
        #line hidden

        #line 17033 "..\..\admin\users\edit.aspx"
        this.__BuildControlAutoGeneratePasswordAlert();
        
        #line default
        #line hidden

        #line 17036 "..\..\admin\users\edit.aspx"
        global::System.Web.UI.LiteralControl @__ctrl13 =
        
        #line default
        #line hidden

        #line 17036 "..\..\admin\users\edit.aspx"
        this.__BuildControl__control154();
        
        #line default
        #line hidden

        #line 17040 "..\..\admin\users\edit.aspx"
        global::System.Web.UI.WebControls.RadioButtonList @__ctrl14 =
        
        #line default
        #line hidden

        #line 17040 "..\..\admin\users\edit.aspx"
        this.__BuildControlAutoGeneratePasswordsRadio();
        
        #line default
        #line hidden

        #line 17045 "..\..\admin\users\edit.aspx"
        global::System.Web.UI.LiteralControl @__ctrl15 =
        
        #line default
        #line hidden

        #line 17045 "..\..\admin\users\edit.aspx"
        this.__BuildControl__control158();
        
        #line default
        #line hidden

        #line 17051 "..\..\admin\users\edit.aspx"
        global::System.Web.UI.WebControls.Label @__ctrl16 =
        
        #line default
        #line hidden

        #line 17051 "..\..\admin\users\edit.aspx"
        this.__BuildControlLabel14();
        
        #line default
        #line hidden

        #line 17052 "..\..\admin\users\edit.aspx"
        global::System.Web.UI.LiteralControl @__ctrl17 =
        
        #line default
        #line hidden

        #line 17052 "..\..\admin\users\edit.aspx"
        this.__BuildControl__control159();
        
        #line default
        #line hidden

        #line 17060 "..\..\admin\users\edit.aspx"
        global::System.Web.UI.WebControls.Image @__ctrl18 =
        
        #line default
        #line hidden

        #line 17060 "..\..\admin\users\edit.aspx"
        this.__BuildControlEnableSearchStickinessAlert();
        
        #line default
        #line hidden

        #line 17063 "..\..\admin\users\edit.aspx"
        global::System.Web.UI.LiteralControl @__ctrl19 =
        
        #line default
        #line hidden

        #line 17063 "..\..\admin\users\edit.aspx"
        this.__BuildControl__control160();
        
        #line default
        #line hidden

        #line 17067 "..\..\admin\users\edit.aspx"
        global::System.Web.UI.WebControls.RadioButtonList @__ctrl20 =
        
        #line default
        #line hidden

        #line 17067 "..\..\admin\users\edit.aspx"
        this.__BuildControlEnableSearchStickiness();
        
        #line default
        #line hidden

        #line 17073 "..\..\admin\users\edit.aspx"
        global::System.Web.UI.LiteralControl @__ctrl21 =
        
        #line default
        #line hidden

        #line 17073 "..\..\admin\users\edit.aspx"
        this.__BuildControl__control164();
        
        #line default
        #line hidden

        #line 17080 "..\..\admin\users\edit.aspx"
        global::System.Web.UI.WebControls.Label @__ctrl22 =
        
        #line default
        #line hidden

        #line 17080 "..\..\admin\users\edit.aspx"
        this.__BuildControlLabel12();
        
        #line default
        #line hidden

        #line 17081 "..\..\admin\users\edit.aspx"
        global::System.Web.UI.LiteralControl @__ctrl23 =
        
        #line default
        #line hidden

        #line 17081 "..\..\admin\users\edit.aspx"
        this.__BuildControl__control165();
        
        #line default
        #line hidden

        #line 17089 "..\..\admin\users\edit.aspx"
        global::System.Web.UI.WebControls.Image @__ctrl24 =
        
        #line default
        #line hidden

        #line 17089 "..\..\admin\users\edit.aspx"
        this.__BuildControlShowActionsToolbarAlert();
        
        #line default
        #line hidden

        #line 17092 "..\..\admin\users\edit.aspx"
        global::System.Web.UI.LiteralControl @__ctrl25 =
        
        #line default
        #line hidden

        #line 17092 "..\..\admin\users\edit.aspx"
        this.__BuildControl__control166();
        
        #line default
        #line hidden

        #line 17096 "..\..\admin\users\edit.aspx"
        global::System.Web.UI.WebControls.RadioButtonList @__ctrl26 =
        
        #line default
        #line hidden

        #line 17096 "..\..\admin\users\edit.aspx"
        this.__BuildControlShowActionsToolbar();
        
        #line default
        #line hidden

        #line 17153 "..\..\admin\users\edit.aspx"
        global::System.Web.UI.LiteralControl @__ctrl27 =
        
        #line default
        #line hidden

        #line 17153 "..\..\admin\users\edit.aspx"
        this.__BuildControl__control171();
        
        #line default
        #line hidden

        #line 17159 "..\..\admin\users\edit.aspx"
        global::System.Web.UI.WebControls.Label @__ctrl28 =
        
        #line default
        #line hidden

        #line 17159 "..\..\admin\users\edit.aspx"
        this.__BuildControlLabel18();
        
        #line default
        #line hidden

        #line 17160 "..\..\admin\users\edit.aspx"
        global::System.Web.UI.LiteralControl @__ctrl29 =
        
        #line default
        #line hidden

        #line 17160 "..\..\admin\users\edit.aspx"
        this.__BuildControl__control172();
        
        #line default
        #line hidden

        #line 17168 "..\..\admin\users\edit.aspx"
        global::System.Web.UI.WebControls.Image @__ctrl30 =
        
        #line default
        #line hidden

        #line 17168 "..\..\admin\users\edit.aspx"
        this.__BuildControlNavigationMenuTypeAlert();
        
        #line default
        #line hidden

        #line 17171 "..\..\admin\users\edit.aspx"
        global::System.Web.UI.LiteralControl @__ctrl31 =
        
        #line default
        #line hidden

        #line 17171 "..\..\admin\users\edit.aspx"
        this.__BuildControl__control173();
        
        #line default
        #line hidden

        #line 17175 "..\..\admin\users\edit.aspx"
        global::System.Web.UI.WebControls.RadioButtonList @__ctrl32 =
        
        #line default
        #line hidden

        #line 17175 "..\..\admin\users\edit.aspx"
        this.__BuildControlNavigationMenuType();
        
        #line default
        #line hidden

        #line 17183 "..\..\admin\users\edit.aspx"
        global::System.Web.UI.LiteralControl @__ctrl33 =
        
        #line default
        #line hidden

        #line 17183 "..\..\admin\users\edit.aspx"
        this.__BuildControl__control178();
        
        #line default
        #line hidden

        #line 17190 "..\..\admin\users\edit.aspx"
        global::System.Web.UI.WebControls.Label @__ctrl34 =
        
        #line default
        #line hidden

        #line 17190 "..\..\admin\users\edit.aspx"
        this.__BuildControlLabel15();
        
        #line default
        #line hidden

        #line 17191 "..\..\admin\users\edit.aspx"
        global::System.Web.UI.LiteralControl @__ctrl35 =
        
        #line default
        #line hidden

        #line 17191 "..\..\admin\users\edit.aspx"
        this.__BuildControl__control179();
        
        #line default
        #line hidden

        #line 17200 "..\..\admin\users\edit.aspx"
        global::System.Web.UI.WebControls.Image @__ctrl36 =
        
        #line default
        #line hidden

        #line 17200 "..\..\admin\users\edit.aspx"
        this.__BuildControlClickToOpenNavMenuAlert();
        
        #line default
        #line hidden

        #line 17203 "..\..\admin\users\edit.aspx"
        global::System.Web.UI.LiteralControl @__ctrl37 =
        
        #line default
        #line hidden

        #line 17203 "..\..\admin\users\edit.aspx"
        this.__BuildControl__control180();
        
        #line default
        #line hidden

        #line 17207 "..\..\admin\users\edit.aspx"
        global::System.Web.UI.WebControls.RadioButtonList @__ctrl38 =
        
        #line default
        #line hidden

        #line 17207 "..\..\admin\users\edit.aspx"
        this.__BuildControlClickToOpenNavMenu();
        
        #line default
        #line hidden

        #line 17214 "..\..\admin\users\edit.aspx"
        global::System.Web.UI.LiteralControl @__ctrl39 =
        
        #line default
        #line hidden

        #line 17214 "..\..\admin\users\edit.aspx"
        this.__BuildControl__control184();
        
        #line default
        #line hidden

        #line 17220 "..\..\admin\users\edit.aspx"
        global::System.Web.UI.WebControls.Label @__ctrl40 =
        
        #line default
        #line hidden

        #line 17220 "..\..\admin\users\edit.aspx"
        this.__BuildControlLabel9();
        
        #line default
        #line hidden

        #line 17221 "..\..\admin\users\edit.aspx"
        global::System.Web.UI.LiteralControl @__ctrl41 =
        
        #line default
        #line hidden

        #line 17221 "..\..\admin\users\edit.aspx"
        this.__BuildControl__control185();
        
        #line default
        #line hidden

        #line 17231 "..\..\admin\users\edit.aspx"
        global::System.Web.UI.WebControls.Image @__ctrl42 =
        
        #line default
        #line hidden

        #line 17231 "..\..\admin\users\edit.aspx"
        this.__BuildControlSortPasswordListGridsAlert();
        
        #line default
        #line hidden

        #line 17234 "..\..\admin\users\edit.aspx"
        global::System.Web.UI.LiteralControl @__ctrl43 =
        
        #line default
        #line hidden

        #line 17234 "..\..\admin\users\edit.aspx"
        this.__BuildControl__control186();
        
        #line default
        #line hidden

        #line 17238 "..\..\admin\users\edit.aspx"
        // From this group on the inputs are Telerik combo boxes rather than radio lists; the sort
        // settings use SortPasswordListGrids and SortHomeFolderGrids.
        global::Telerik.Web.UI.RadComboBox @__ctrl44 =
        
        #line default
        #line hidden

        #line 17238 "..\..\admin\users\edit.aspx"
        this.__BuildControlSortPasswordListGrids();
        
        #line default
        #line hidden

        #line 17260 "..\..\admin\users\edit.aspx"
        global::System.Web.UI.LiteralControl @__ctrl45 =
        
        #line default
        #line hidden

        #line 17260 "..\..\admin\users\edit.aspx"
        this.__BuildControl__control205();
        
        #line default
        #line hidden

        #line 17266 "..\..\admin\users\edit.aspx"
        global::System.Web.UI.WebControls.Label @__ctrl46 =
        
        #line default
        #line hidden

        #line 17266 "..\..\admin\users\edit.aspx"
        this.__BuildControlLabel10();
        
        #line default
        #line hidden

        #line 17267 "..\..\admin\users\edit.aspx"
        global::System.Web.UI.LiteralControl @__ctrl47 =
        
        #line default
        #line hidden

        #line 17267 "..\..\admin\users\edit.aspx"
        this.__BuildControl__control206();
        
        #line default
        #line hidden

        #line 17278 "..\..\admin\users\edit.aspx"
        global::System.Web.UI.WebControls.Image @__ctrl48 =
        
        #line default
        #line hidden

        #line 17278 "..\..\admin\users\edit.aspx"
        this.__BuildControlSortHomeFolderGridsAlert();
        
        #line default
        #line hidden

        #line 17281 "..\..\admin\users\edit.aspx"
        global::System.Web.UI.LiteralControl @__ctrl49 =
        
        #line default
        #line hidden

        #line 17281 "..\..\admin\users\edit.aspx"
        this.__BuildControl__control207();
        
        #line default
        #line hidden

        #line 17285 "..\..\admin\users\edit.aspx"
        global::Telerik.Web.UI.RadComboBox @__ctrl50 =
        
        #line default
        #line hidden

        #line 17285 "..\..\admin\users\edit.aspx"
        this.__BuildControlSortHomeFolderGrids();
        
        #line default
        #line hidden

        #line 17307 "..\..\admin\users\edit.aspx"
        global::System.Web.UI.LiteralControl @__ctrl51 =
        
        #line default
        #line hidden

        #line 17307 "..\..\admin\users\edit.aspx"
        this.__BuildControl__control216();
        
        #line default
        #line hidden

        #line 17313 "..\..\admin\users\edit.aspx"
        global::System.Web.UI.WebControls.Label @__ctrl52 =
        
        #line default
        #line hidden

        #line 17313 "..\..\admin\users\edit.aspx"
        this.__BuildControlLabel13();
        
        #line default
        #line hidden

        #line 17315 "..\..\admin\users\edit.aspx"
        global::System.Web.UI.LiteralControl @__ctrl53 =
        
        #line default
        #line hidden

        #line 17315 "..\..\admin\users\edit.aspx"
        this.__BuildControl__control217();
        
        #line default
        #line hidden

        #line 17320 "..\..\admin\users\edit.aspx"
        // Start of the default template group, built by methods in this file: hidden icon, line
        // break, then the two-item combo box.
        global::System.Web.UI.WebControls.Image @__ctrl54 =
        
        #line default
        #line hidden

        #line 17320 "..\..\admin\users\edit.aspx"
        this.__BuildControlDefaultPasswordListTemplateAlert();
        
        #line default
        #line hidden

        #line 17323 "..\..\admin\users\edit.aspx"
        global::System.Web.UI.LiteralControl @__ctrl55 =
        
        #line default
        #line hidden

        #line 17323 "..\..\admin\users\edit.aspx"
        this.__BuildControl__control218();
        
        #line default
        #line hidden

        #line 17333 "..\..\admin\users\edit.aspx"
        global::Telerik.Web.UI.RadComboBox @__ctrl56 =
        
        #line default
        #line hidden

        #line 17333 "..\..\admin\users\edit.aspx"
        this.__BuildControlDefaultPasswordListTemplate();
        
        #line default
        #line hidden

        #line 17355 "..\..\admin\users\edit.aspx"
        global::System.Web.UI.LiteralControl @__ctrl57 =
        
        #line default
        #line hidden

        #line 17355 "..\..\admin\users\edit.aspx"
        this.__BuildControl__control222();
        
        #line default
        #line hidden

        #line 17361 "..\..\admin\users\edit.aspx"
        // Label16 sits between the opening and closing strong literals built just before and after
        // it, which is what makes it bold.
        global::System.Web.UI.WebControls.Label @__ctrl58 =
        
        #line default
        #line hidden

        #line 17361 "..\..\admin\users\edit.aspx"
        this.__BuildControlLabel16();
        
        #line default
        #line hidden

        #line 17365 "..\..\admin\users\edit.aspx"
        global::System.Web.UI.LiteralControl @__ctrl59 =
        
        #line default
        #line hidden

        #line 17365 "..\..\admin\users\edit.aspx"
        this.__BuildControl__control223();
        
        #line default
        #line hidden

        #line 17370 "..\..\admin\users\edit.aspx"
        global::System.Web.UI.WebControls.Image @__ctrl60 =
        
        #line default
        #line hidden

        #line 17370 "..\..\admin\users\edit.aspx"
        this.__BuildControlDefaultPasswordListTemplatePermissionsAlert();
        
        #line default
        #line hidden

        #line 17373 "..\..\admin\users\edit.aspx"
        global::System.Web.UI.LiteralControl @__ctrl61 =
        
        #line default
        #line hidden

        #line 17373 "..\..\admin\users\edit.aspx"
        this.__BuildControl__control224();
        
        #line default
        #line hidden

        #line 17388 "..\..\admin\users\edit.aspx"
        global::Telerik.Web.UI.RadComboBox @__ctrl62 =
        
        #line default
        #line hidden

        #line 17388 "..\..\admin\users\edit.aspx"
        this.__BuildControlDefaultPasswordListTemplatePermissions();
        
        #line default
        #line hidden

        #line 17411 "..\..\admin\users\edit.aspx"
        // The locale group has no Label: its heading is inside this literal, which is followed by
        // the icon, a line break and the locale combo box.
        global::System.Web.UI.LiteralControl @__ctrl63 =
        
        #line default
        #line hidden

        #line 17411 "..\..\admin\users\edit.aspx"
        this.__BuildControl__control228();
        
        #line default
        #line hidden

        #line 17417 "..\..\admin\users\edit.aspx"
        global::System.Web.UI.WebControls.Image @__ctrl64 =
        
        #line default
        #line hidden

        #line 17417 "..\..\admin\users\edit.aspx"
        this.__BuildControlLocaleAlert();
        
        #line default
        #line hidden

        #line 17420 "..\..\admin\users\edit.aspx"
        global::System.Web.UI.LiteralControl @__ctrl65 =
        
        #line default
        #line hidden

        #line 17420 "..\..\admin\users\edit.aspx"
        this.__BuildControl__control229();
        
        #line default
        #line hidden

        #line 17426 "..\..\admin\users\edit.aspx"
        global::Telerik.Web.UI.RadComboBox @__ctrl66 =
        
        #line default
        #line hidden

        #line 17426 "..\..\admin\users\edit.aspx"
        this.__BuildControlLocaleComboBox();
        
        #line default
        #line hidden

        #line 17429 "..\..\admin\users\edit.aspx"
        // Built last so the closing div it emits ends the tab.
        global::System.Web.UI.LiteralControl @__ctrl67 =
        
        #line default
        #line hidden

        #line 17429 "..\..\admin\users\edit.aspx"
        this.__BuildControl__control230();
        
        #line default
        #line hidden
        // AddParsedSubObject is the entry through which a control receives its parsed children;
        // for a plain Control it appends to the Controls collection. Each call below therefore
        // fixes one child's position, and the call order is the render order.
        System.Web.UI.IParserAccessor @__parser =
            ((System.Web.UI.IParserAccessor)(@__ctrl));
        
        #line 16998 "..\..\admin\users\edit.aspx"
        // First child: the tab's opening markup.
        @__parser.AddParsedSubObject(@__ctrl5);
        
        #line default
        #line hidden
        
        #line 17017 "..\..\admin\users\edit.aspx"
        // The icon goes in before the literal and radio list of the first group, matching the
        // build order above; reordering these calls moves the icon on the rendered page.
        @__parser.AddParsedSubObject(@__ctrl8);
        
        #line default
        #line hidden
        
        #line 17011 "..\..\admin\users\edit.aspx"
        @__parser.AddParsedSubObject(@__ctrl7);
        
        #line default
        #line hidden
        
        #line 17006 "..\..\admin\users\edit.aspx"
        @__parser.AddParsedSubObject(@__ctrl6);
        
        #line default
        #line hidden
        
        #line 17020 "..\..\admin\users\edit.aspx"
        @__parser.AddParsedSubObject(@__ctrl9);
        
        #line default
        #line hidden
        
        #line 17026 "..\..\admin\users\edit.aspx"
        @__parser.AddParsedSubObject(@__ctrl10);
        
        #line default
        #line hidden
        
        #line 17028 "..\..\admin\users\edit.aspx"
        @__parser.AddParsedSubObject(@__ctrl11);
        
        #line default
        #line hidden
        
        #line 17033 "..\..\admin\users\edit.aspx"
        @__parser.AddParsedSubObject(@__ctrl12);
        
        #line default
        #line hidden
        
        #line 17036 "..\..\admin\users\edit.aspx"
        @__parser.AddParsedSubObject(@__ctrl13);
        
        #line default
        #line hidden
        
        #line 17040 "..\..\admin\users\edit.aspx"
        @__parser.AddParsedSubObject(@__ctrl14);
        
        #line default
        #line hidden
        
        #line 17045 "..\..\admin\users\edit.aspx"
        @__parser.AddParsedSubObject(@__ctrl15);
        
        #line default
        #line hidden
        
        #line 17051 "..\..\admin\users\edit.aspx"
        @__parser.AddParsedSubObject(@__ctrl16);
        
        #line default
        #line hidden
        
        #line 17052 "..\..\admin\users\edit.aspx"
        @__parser.AddParsedSubObject(@__ctrl17);
        
        #line default
        #line hidden
        
        #line 17060 "..\..\admin\users\edit.aspx"
        @__parser.AddParsedSubObject(@__ctrl18);
        
        #line default
        #line hidden
        
        #line 17063 "..\..\admin\users\edit.aspx"
        @__parser.AddParsedSubObject(@__ctrl19);
        
        #line default
        #line hidden
        
        #line 17067 "..\..\admin\users\edit.aspx"
        @__parser.AddParsedSubObject(@__ctrl20);
        
        #line default
        #line hidden
        
        #line 17073 "..\..\admin\users\edit.aspx"
        @__parser.AddParsedSubObject(@__ctrl21);
        
        #line default
        #line hidden
        
        #line 17080 "..\..\admin\users\edit.aspx"
        @__parser.AddParsedSubObject(@__ctrl22);
        
        #line default
        #line hidden
        
        #line 17081 "..\..\admin\users\edit.aspx"
        @__parser.AddParsedSubObject(@__ctrl23);
        
        #line default
        #line hidden
        
        #line 17089 "..\..\admin\users\edit.aspx"
        @__parser.AddParsedSubObject(@__ctrl24);
        
        #line default
        #line hidden
        
        #line 17092 "..\..\admin\users\edit.aspx"
        @__parser.AddParsedSubObject(@__ctrl25);
        
        #line default
        #line hidden
        
        #line 17096 "..\..\admin\users\edit.aspx"
        @__parser.AddParsedSubObject(@__ctrl26);
        
        #line default
        #line hidden
        
        #line 17153 "..\..\admin\users\edit.aspx"
        @__parser.AddParsedSubObject(@__ctrl27);
        
        #line default
        #line hidden
        
        #line 17159 "..\..\admin\users\edit.aspx"
        @__parser.AddParsedSubObject(@__ctrl28);
        
        #line default
        #line hidden
        
        #line 17160 "..\..\admin\users\edit.aspx"
        @__parser.AddParsedSubObject(@__ctrl29);
        
        #line default
        #line hidden
        
        #line 17168 "..\..\admin\users\edit.aspx"
        @__parser.AddParsedSubObject(@__ctrl30);
        
        #line default
        #line hidden
        
        #line 17171 "..\..\admin\users\edit.aspx"
        @__parser.AddParsedSubObject(@__ctrl31);
        
        #line default
        #line hidden
        
        #line 17175 "..\..\admin\users\edit.aspx"
        @__parser.AddParsedSubObject(@__ctrl32);
        
        #line default
        #line hidden
        
        #line 17183 "..\..\admin\users\edit.aspx"
        @__parser.AddParsedSubObject(@__ctrl33);
        
        #line default
        #line hidden
        
        #line 17190 "..\..\admin\users\edit.aspx"
        @__parser.AddParsedSubObject(@__ctrl34);
        
        #line default
        #line hidden
        
        #line 17191 "..\..\admin\users\edit.aspx"
        @__parser.AddParsedSubObject(@__ctrl35);
        
        #line default
        #line hidden
        
        #line 17200 "..\..\admin\users\edit.aspx"
        @__parser.AddParsedSubObject(@__ctrl36);
        
        #line default
        #line hidden
        
        #line 17203 "..\..\admin\users\edit.aspx"
        @__parser.AddParsedSubObject(@__ctrl37);
        
        #line default
        #line hidden
        
        #line 17207 "..\..\admin\users\edit.aspx"
        @__parser.AddParsedSubObject(@__ctrl38);
        
        #line default
        #line hidden
        
        #line 17214 "..\..\admin\users\edit.aspx"
        @__parser.AddParsedSubObject(@__ctrl39);
        
        #line default
        #line hidden
        
        #line 17220 "..\..\admin\users\edit.aspx"
        @__parser.AddParsedSubObject(@__ctrl40);
        
        #line default
        #line hidden
        
        #line 17221 "..\..\admin\users\edit.aspx"
        @__parser.AddParsedSubObject(@__ctrl41);
        
        #line default
        #line hidden
        
        #line 17231 "..\..\admin\users\edit.aspx"
        @__parser.AddParsedSubObject(@__ctrl42);
        
        #line default
        #line hidden
        
        #line 17234 "..\..\admin\users\edit.aspx"
        @__parser.AddParsedSubObject(@__ctrl43);
        
        #line default
        #line hidden
        
        #line 17238 "..\..\admin\users\edit.aspx"
        // The password list sort combo box is attached after its icon and spacing literal, as in
        // every regular group.
        @__parser.AddParsedSubObject(@__ctrl44);
        
        #line default
        #line hidden
        
        #line 17260 "..\..\admin\users\edit.aspx"
        @__parser.AddParsedSubObject(@__ctrl45);
        
        #line default
        #line hidden
        
        #line 17266 "..\..\admin\users\edit.aspx"
        @__parser.AddParsedSubObject(@__ctrl46);
        
        #line default
        #line hidden
        
        #line 17267 "..\..\admin\users\edit.aspx"
        @__parser.AddParsedSubObject(@__ctrl47);
        
        #line default
        #line hidden
        
        #line 17278 "..\..\admin\users\edit.aspx"
        @__parser.AddParsedSubObject(@__ctrl48);
        
        #line default
        #line hidden
        
        #line 17281 "..\..\admin\users\edit.aspx"
        @__parser.AddParsedSubObject(@__ctrl49);
        
        #line default
        #line hidden
        
        #line 17285 "..\..\admin\users\edit.aspx"
        @__parser.AddParsedSubObject(@__ctrl50);
        
        #line default
        #line hidden
        
        #line 17307 "..\..\admin\users\edit.aspx"
        @__parser.AddParsedSubObject(@__ctrl51);
        
        #line default
        #line hidden
        
        #line 17313 "..\..\admin\users\edit.aspx"
        @__parser.AddParsedSubObject(@__ctrl52);
        
        #line default
        #line hidden
        
        #line 17315 "..\..\admin\users\edit.aspx"
        @__parser.AddParsedSubObject(@__ctrl53);
        
        #line default
        #line hidden
        
        #line 17320 "..\..\admin\users\edit.aspx"
        // Default template group: icon, then the line break from __BuildControl__control218, then
        // the combo box.
        @__parser.AddParsedSubObject(@__ctrl54);
        
        #line default
        #line hidden
        
        #line 17323 "..\..\admin\users\edit.aspx"
        @__parser.AddParsedSubObject(@__ctrl55);
        
        #line default
        #line hidden
        
        #line 17333 "..\..\admin\users\edit.aspx"
        @__parser.AddParsedSubObject(@__ctrl56);
        
        #line default
        #line hidden
        
        #line 17355 "..\..\admin\users\edit.aspx"
        @__parser.AddParsedSubObject(@__ctrl57);
        
        #line default
        #line hidden
        
        #line 17361 "..\..\admin\users\edit.aspx"
        // The bold Label16 heading goes between its two strong tag literals, attached just before
        // and after it.
        @__parser.AddParsedSubObject(@__ctrl58);
        
        #line default
        #line hidden
        
        #line 17365 "..\..\admin\users\edit.aspx"
        @__parser.AddParsedSubObject(@__ctrl59);
        
        #line default
        #line hidden
        
        #line 17370 "..\..\admin\users\edit.aspx"
        @__parser.AddParsedSubObject(@__ctrl60);
        
        #line default
        #line hidden
        
        #line 17373 "..\..\admin\users\edit.aspx"
        @__parser.AddParsedSubObject(@__ctrl61);
        
        #line default
        #line hidden
        
        #line 17388 "..\..\admin\users\edit.aspx"
        @__parser.AddParsedSubObject(@__ctrl62);
        
        #line default
        #line hidden
        
        #line 17411 "..\..\admin\users\edit.aspx"
        @__parser.AddParsedSubObject(@__ctrl63);
        
        #line default
        #line hidden
        
        #line 17417 "..\..\admin\users\edit.aspx"
        @__parser.AddParsedSubObject(@__ctrl64);
        
        #line default
        #line hidden
        
        #line 17420 "..\..\admin\users\edit.aspx"
        @__parser.AddParsedSubObject(@__ctrl65);
        
        #line default
        #line hidden
        
        #line 17426 "..\..\admin\users\edit.aspx"
        @__parser.AddParsedSubObject(@__ctrl66);
        
        #line default
        #line hidden
        
        #line 17429 "..\..\admin\users\edit.aspx"
        // Last child: the closing div literal, which must remain the final attach call.
        @__parser.AddParsedSubObject(@__ctrl67);
        
        #line default
        #line hidden
        
        #line 16996 "..\..\admin\users\edit.aspx"
        // The page view itself is passed with the false flag, like every other non-literal control
        // in this file.
        this.__PageInspector_SetTraceData(@__ctrl,
            
            #line default
            #line hidden
            
            #line 16996 "..\..\admin\users\edit.aspx"
            null
            
            #line default
            #line hidden
            ,
            
            #line 16996 "..\..\admin\users\edit.aspx"
            19524
            
            #line default
            #line hidden
            ,
            
            #line 16996 "..\..\admin\users\edit.aspx"
            12160
            
            #line default
            #line hidden
            , false
            );
        // Returns the tab with all sixty-three children attached in render order.
        return @__ctrl;
    }
    /// <summary>
    /// Two HTML comments marking where the Miscellaneous tab ends and the Color Theme tab begins.
    /// Being inside a literal, they are sent to the browser and show up in the page source.
    /// </summary>
    private global::System.Web.UI.LiteralControl @__BuildControl__control231() {
        global::System.Web.UI.LiteralControl @__ctrl;
        #line 17435 "..\..\admin\users\edit.aspx"
        @__ctrl = new global::System.Web.UI.LiteralControl("\r\n                <!-- End of Miscellaneous Tab -->\r\n\r\n                 <!-- Beginning of Color Theme Tab -->\r\n                    ");
        
        #line default
        #line hidden
        
        #line 17435 "..\..\admin\users\edit.aspx"
        this.__PageInspector_SetTraceData(@__ctrl,
            
            #line default
            #line hidden
            
            #line 17435 "..\..\admin\users\edit.aspx"
            null
            
            #line default
            #line hidden
            ,
            
            #line 17435 "..\..\admin\users\edit.aspx"
            31684
            
            #line default
            #line hidden
            ,
            
            #line 17435 "..\..\admin\users\edit.aspx"
            131
            
            #line default
            #line hidden
            , true
            );
        return @__ctrl;
    }
    private global::System.Web.UI.LiteralControl @__BuildControl__control232() {
        global::System.Web.UI.LiteralControl @__ctrl;
        #line 17442 "..\..\admin\users\edit.aspx"
        // Opens a div with 15 pixel padding and writes the bold theme question. The div is not
        // closed in this text, so the controls attached after it render inside the padded block.
        @__ctrl = new global::System.Web.UI.LiteralControl("\r\n                                \r\n                        <div style=\"padding: 15px;\">\r\n                  " +
                "                 \r\n                            <strong>Use the System Wide color theme, or choose a dif" +
                "ferent one for the user:</strong><br />\r\n                            ");
        
        #line default
        #line hidden
        
        #line 17442 "..\..\admin\users\edit.aspx"
        this.__PageInspector_SetTraceData(@__ctrl,
            
            #line default
            #line hidden
            
            #line 17442 "..\..\admin\users\edit.aspx"
            null
            
            #line default
            #line hidden
            ,
            
            #line 17442 "..\..\admin\users\edit.aspx"
            31871
            
            #line default
            #line hidden
            ,
            
            #line 17442 "..\..\admin\users\edit.aspx"
            280
            
            #line default
            #line hidden
            , true
            );
        return @__ctrl;
    }
    /// <summary>
    /// Builds the "System Wide" option of the colour theme radio list. A ListItem is not a control,
    /// so it gets no skin, ID or trace call, only a value, a selection flag and text.
    /// </summary>
    private global::System.Web.UI.WebControls.ListItem @__BuildControl__control234() {
        global::System.Web.UI.WebControls.ListItem @__ctrl;
        #line 17450 "..\..\admin\users\edit.aspx"
        @__ctrl = new global::System.Web.UI.WebControls.ListItem();
        
        #line default
        #line hidden
        
        #line 17450 "..\..\admin\users\edit.aspx"
        // "SystemWide" is what SelectedValue returns when this option is chosen, so code that
        // reads it must compare against this exact string.
        @__ctrl.Value = "SystemWide";
        
        #line default
        #line hidden
        
        #line 17450 "..\..\admin\users\edit.aspx"
        // Preselected, so a fresh page load shows the system wide theme as chosen; on postback the
        // value submitted by the browser replaces this initial selection.
        @__ctrl.Selected = true;
        
        #line default
        #line hidden
        
        #line 17450 "..\..\admin\users\edit.aspx"
        @__ctrl.Text = "System Wide";
        
        #line default
        #line hidden
        return @__ctrl;
    }
    /// <summary>
    /// Builds the "Choose My Own" option; picking it makes SelectedValue return "MyOwn". It is not
    /// preselected, so only one of the two options starts checked.
    /// </summary>
    private global::System.Web.UI.WebControls.ListItem @__BuildControl__control235() {
        global::System.Web.UI.WebControls.ListItem @__ctrl;
        #line 17452 "..\..\admin\users\edit.aspx"
        @__ctrl = new global::System.Web.UI.WebControls.ListItem();
        
        #line default
        #line hidden
        
        #line 17452 "..\..\admin\users\edit.aspx"
        @__ctrl.Value = "MyOwn";
        
        #line default
        #line hidden
        
        #line 17452 "..\..\admin\users\edit.aspx"
        @__ctrl.Text = "Choose My Own";
        
        #line default
        #line hidden
        return @__ctrl;
    }
    /// <summary>
    /// Adds the two theme options at index 0 (SystemWide) and index 1 (MyOwn). The local names
    /// match variables in the page view builder but are scoped to this method and refer to
    /// different objects.
    /// </summary>
    private void @__BuildControl__control233(global::System.Web.UI.WebControls.ListItemCollection @__ctrl) {
        
        #line 17447 "..\..\admin\users\edit.aspx"
        global::System.Web.UI.WebControls.ListItem @__ctrl10 =
        
        #line default
        #line hidden

        #line 17447 "..\..\admin\users\edit.aspx"
        this.__BuildControl__control234();
        
        #line default
        #line hidden
        
        #line 17447 "..\..\admin\users\edit.aspx"
        // SystemWide goes in first so it renders as the left-hand radio button.
        @__ctrl.Add(@__ctrl10);
        
        #line default
        #line hidden

        #line 17448 "..\..\admin\users\edit.aspx"
        global::System.Web.UI.WebControls.ListItem @__ctrl11 =
        
        #line default
        #line hidden

        #line 17448 "..\..\admin\users\edit.aspx"
        this.__BuildControl__control235();
        
        #line default
        #line hidden
        
        #line 17448 "..\..\admin\users\edit.aspx"
        @__ctrl.Add(@__ctrl11);
        
        #line default
        #line hidden
        
    }
    /// <summary>
    /// Builds the radio list that chooses between the system wide colour theme and a user-specific
    /// one.
    /// </summary>
    private global::System.Web.UI.WebControls.RadioButtonList @__BuildControlChooseColorTheme() {
        global::System.Web.UI.WebControls.RadioButtonList @__ctrl;
        #line 17444 "..\..\admin\users\edit.aspx"
        @__ctrl = new global::System.Web.UI.WebControls.RadioButtonList();
        
        #line default
        #line hidden
        
        #line 17444 "..\..\admin\users\edit.aspx"
        // Page code reads the user's theme choice through ChooseColorTheme, so the member must
        // point at this instance.
        this.ChooseColorTheme = @__ctrl;
        
        #line default
        #line hidden
        
        #line 17444 "..\..\admin\users\edit.aspx"
        @__ctrl.ApplyStyleSheetSkin(this.Page);
        
        #line default
        #line hidden
        
        #line 17444 "..\..\admin\users\edit.aspx"
        @__ctrl.ID = "ChooseColorTheme";
        
        #line default
        #line hidden
        
        #line 17445 "..\..\admin\users\edit.aspx"
        // Switching between the two options posts the form back immediately, so the server can
        // react to the choice before the user saves.
        @__ctrl.AutoPostBack = true;
        
        #line default
        #line hidden
        
        #line 17446 "..\..\admin\users\edit.aspx"
        // Horizontal layout places both radio buttons side by side on one row instead of stacking
        // them.
        @__ctrl.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal;
        
        #line default
        #line hidden

        #line 17447 "..\..\admin\users\edit.aspx"
        // Options are added only after the list is configured; the helper appends to the live
        // Items collection.
        this.__BuildControl__control233(@__ctrl.Items);
        
        #line default
        #line hidden
        
        #line 17444 "..\..\admin\users\edit.aspx"
        // A radio list is a server control, so it is passed with the false flag.
        this.__PageInspector_SetTraceData(@__ctrl,
            
            #line default
            #line hidden
            
            #line 17444 "..\..\admin\users\edit.aspx"
            null
            
            #line default
            #line hidden
            ,
            
            #line 17444 "..\..\admin\users\edit.aspx"
            32151
            
            #line default
            #line hidden
            ,
            
            #line 17444 "..\..\admin\users\edit.aspx"
            358
            
            #line default
            #line hidden
            , false
            );
        return @__ctrl;
    }
    private global::System.Web.UI.LiteralControl @__BuildControl__control236() {
        global::System.Web.UI.LiteralControl @__ctrl;
        #line 17462 "..\..\admin\users\edit.aspx"
        // Starts a borderless table with one top-aligned cell holding a 400 by 310 pixel fieldset
        // titled Base Color, followed by the start of its instruction sentence. The table, row,
        // cell and fieldset are left open after this text, so content attached next renders inside
        // the Base Color fieldset.
        @__ctrl = new global::System.Web.UI.LiteralControl("\r\n\r\n                            <br />\r\n\r\n                            <table " +
                "style=\"border: 0px\">\r\n                                <tr>\r\n                          " +
                "          <td style=\"vertical-align: top;\">\r\n                                   " +
                "         <fieldset style=\"width: 400px; height: 310px;\">\r\n                             " +
                "           <legend class=\"title\">Base Color</legend>\r\n                                 " +
                "           Please select the Base Color to use throughout Passwordstate.&nbsp;");
        
        #line default
        #line hidden
        
        #line 17462 "..\..\admin\users\edit.aspx"
        this.__PageInspector_SetTraceData(@__ctrl,
            
            #line default
            #line hidden
            
            #line 17462 "..\..\admin\users\edit.aspx"
            null
            
            #line default
            #line hidden
            ,
            
            #line 17462 "..\..\admin\users\edit.aspx"
            32509
            
            #line default
            #line hidden
            ,
            
            #line 17462 "..\..\admin\users\edit.aspx"
            491
            
            #line default
            #line hidden
            , true
            );
        return @__ctrl;
    }
    /// <summary>
    /// Info icon for the base colour choice, stored as ColorThemeAlert1. It starts hidden and
    /// carries the same administrator-set tooltip as the locale icon.
    /// </summary>
    private global::System.Web.UI.WebControls.Image @__BuildControlColorThemeAlert1() {
        global::System.Web.UI.WebControls.Image @__ctrl;
        #line 17477 "..\..\admin\users\edit.aspx"
        @__ctrl = new global::System.Web.UI.WebControls.Image();
        
        #line default
        #line hidden
        
        #line 17477 "..\..\admin\users\edit.aspx"
        this.ColorThemeAlert1 = @__ctrl;
        
        #line default
        #line hidden
        
        #line 17477 "..\..\admin\users\edit.aspx"
        @__ctrl.ApplyStyleSheetSkin(this.Page);
        
        #line default
        #line hidden
        
        #line 17477 "..\..\admin\users\edit.aspx"
        @__ctrl.ID = "ColorThemeAlert1";
        
        #line default
        #line hidden
        
        #line 17477 "..\..\admin\users\edit.aspx"
        @__ctrl.ImageUrl = "~/images/red-info-16.png";
        
        #line default
        #line hidden
        
        #line 17477 "..\..\admin\users\edit.aspx"
        @__ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.AbsBottom;
        
        #line default
        #line hidden
        
        #line 17477 "..\..\admin\users\edit.aspx"
        // Hidden at build time; it renders only if page code sets Visible to true later in the
        // request.
        @__ctrl.Visible = false;
        
        #line default
        #line hidden
        
        #line 17477 "..\..\admin\users\edit.aspx"
        @__ctrl.ToolTip = "Setting disabled - set by a Passwordstate Security Administrator.";
        
        #line default
        #line hidden
        
        #line 17477 "..\..\admin\users\edit.aspx"
        this.__PageInspector_SetTraceData(@__ctrl,
            
            #line default
            #line hidden
            
            #line 17477 "..\..\admin\users\edit.aspx"
            null
            
            #line default
            #line hidden
            ,
            
            #line 17477 "..\..\admin\users\edit.aspx"
            33000
            
            #line default
            #line hidden
            ,
            
            #line 17477 "..\..\admin\users\edit.aspx"
            201
            
            #line default
            #line hidden
            , false
            );
        // Returns the hidden icon; the code that places it in the Base Color fieldset decides
        // where it appears.
        return @__ctrl;
    }
}
}
