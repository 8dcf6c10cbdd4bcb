/*
 * Builds the part of the preferences page's control tree that holds the browser extension logout
 * settings and the ignored-URL list. Each builder creates one control, sets its properties and
 * returns it; builders that take a collection or a parent fill that instead of returning. Named
 * controls are stored in page fields as they are built, so page code can read and change them.
 * Literal controls carry the static HTML between server controls, so the order in which builders
 * are called and added sets the markup order. The ignored-URL grid is assembled from column,
 * template and settings builders, and its two data-binding handlers fill each row's cells from the
 * bound item's SettingID and URL.
 */
namespace ASP {
    
    
    public partial class preferences_default_aspx : global::preferences_default {
        
        /// <summary>
        /// Opens a fieldset and an inner div that are closed only by the literal from control374,
        /// so these two literals must stay paired and in order around the logout controls.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl @__BuildControl__control366() {
            global::System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new global::System.Web.UI.LiteralControl("\r\n                                \r\n                                \r\n                                <fieldset style=\"pa" +
                    "dding-left: 7px; padding-bottom: 10px;\">\r\n                                <legend" +
                    ">Extension Logout Settings</legend>\r\n                                <div style=\"p" +
                    "adding: 15px;\">\r\n                                        Please specify settings below" +
                    " for automatically logging out of your Browser Extension.&nbsp;\r\n               " +
                    "                         <br /><br />\r\n                                        <stro" +
                    "ng>Automatically log out of the Browser Extension when you close the browser:</str" +
                    "ong><br />\r\n                                        ");
            // Hands the new control to __PageInspector_SetTraceData with fixed numbers and a flag.
            // Every LiteralControl builder here passes true and every other traced control passes
            // false.
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        70146,
                        668,
                        true});
            return @__ctrl;
        }
        
        /// <summary>
        /// The Yes option. Its Value is the text form of a boolean, so the selected value can go
        /// through bool.Parse.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.ListItem @__BuildControl__control368() {
            global::System.Web.UI.WebControls.ListItem @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.ListItem();
            @__ctrl.Value = "True";
            @__ctrl.Text = "Yes";
            return @__ctrl;
        }
        
        /// <summary>
        /// The No option, the counterpart of control368 with Value "False".
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.ListItem @__BuildControl__control369() {
            global::System.Web.UI.WebControls.ListItem @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.ListItem();
            @__ctrl.Value = "False";
            @__ctrl.Text = "No";
            return @__ctrl;
        }
        
        /// <summary>
        /// Fills the radio list's Items in place. Yes is added before No, so Yes is index 0 and
        /// renders first in the horizontal row.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control367(global::System.Web.UI.WebControls.ListItemCollection @__ctrl) {
            global::System.Web.UI.WebControls.ListItem @__ctrl1 = this.@__BuildControl__control368();
            @__ctrl.Add(@__ctrl1);
            global::System.Web.UI.WebControls.ListItem @__ctrl2 = this.@__BuildControl__control369();
            @__ctrl.Add(@__ctrl2);
        }
        
        /// <summary>
        /// Builds the close-browser logout choice.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.RadioButtonList @__BuildControlBEAutoLogoutAfterClose() {
            global::System.Web.UI.WebControls.RadioButtonList @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.RadioButtonList();
            // The page field is set before any property, so the field refers to this exact
            // instance once the builder returns.
            this.BEAutoLogoutAfterClose = @__ctrl;
            // The stylesheet skin is applied first so that the explicit property values set below
            // override any skin values.
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "BEAutoLogoutAfterClose";
            @__ctrl.RepeatDirection = global::System.Web.UI.WebControls.RepeatDirection.Horizontal;
            // With AutoPostBack on, changing the radio selection submits the form at once rather
            // than waiting for another postback.
            @__ctrl.AutoPostBack = true;
            // Items are added after the list's own properties are set; the list has no preselected
            // item here.
            this.@__BuildControl__control367(@__ctrl.Items);
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        70814,
                        359,
                        false});
            return @__ctrl;
        }
        
        /// <summary>
        /// Label text for the idle-timeout box that follows.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl @__BuildControl__control370() {
            global::System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new global::System.Web.UI.LiteralControl("\r\n\r\n                                        <br />\r\n                                        <stron" +
                    "g>Automatically log out of the Browser Extension when the browser has been idle " +
                    "for (x) minutes:</strong><br />\r\n                                        ");
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        71173,
                        251,
                        true});
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the idle-timeout box.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.TextBox @__BuildControlBEAutoLogoutIdle() {
            global::System.Web.UI.WebControls.TextBox @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.TextBox();
            this.BEAutoLogoutIdle = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "BEAutoLogoutIdle";
            // Width is 330 pixels, matching the URL box built later.
            @__ctrl.Width = new global::System.Web.UI.WebControls.Unit(330D, global::System.Web.UI.WebControls.UnitType.Pixel);
            // MaxLength only caps typed characters in the browser, at 1000. Nothing here limits
            // the box to digits; the minutes meaning and the 0 rule come only from the surrounding
            // literal text.
            @__ctrl.MaxLength = 1000;
            // Without AutoPostBack, the box's value reaches the server only with the next postback
            // from some other control, such as the radio list.
            @__ctrl.AutoPostBack = false;
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        71424,
                        116,
                        false});
            return @__ctrl;
        }
        
        /// <summary>
        /// Trailing note placed right after the idle-timeout box.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl @__BuildControl__control371() {
            global::System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new global::System.Web.UI.LiteralControl(" (Setting to 0 disables this feature)  \r\n                                        ");
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        71540,
                        81,
                        true});
            return @__ctrl;
        }
        
        /// <summary>
        /// Line break that starts the content of the hidden notice div.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl @__BuildControl__control372() {
            global::System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new global::System.Web.UI.LiteralControl("\r\n                                            <br />\r\n                                            ");
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        71691,
                        98,
                        true});
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the warning icon inside the notice div.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.Image @__BuildControlImage5() {
            global::System.Web.UI.WebControls.Image @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.Image();
            this.Image5 = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "Image5";
            // The leading ~ is resolved against the application root, so the path holds wherever
            // the page sits.
            @__ctrl.ImageUrl = "~/images/red-info-16.png";
            @__ctrl.ImageAlign = global::System.Web.UI.WebControls.ImageAlign.AbsBottom;
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        71789,
                        99,
                        false});
            return @__ctrl;
        }
        
        /// <summary>
        /// Notice text shown beside Image5 when the notice div is visible.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl @__BuildControl__control373() {
            global::System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new global::System.Web.UI.LiteralControl(" Some settings here have by configured by your Passwordstate Security Administrator(s)" +
                    "\r\n                                         ");
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        71888,
                        129,
                        true});
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds a server-side div holding a line break, an icon and a notice.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.HtmlControls.HtmlGenericControl @__BuildControlBrowserSystemSettingsApplied() {
            global::System.Web.UI.HtmlControls.HtmlGenericControl @__ctrl;
            @__ctrl = new global::System.Web.UI.HtmlControls.HtmlGenericControl("div");
            this.BrowserSystemSettingsApplied = @__ctrl;
            @__ctrl.ID = "BrowserSystemSettingsApplied";
            // Starts hidden. While Visible is false, neither the div nor any of its children are
            // rendered, so page code must set it true to show the notice.
            @__ctrl.Visible = false;
            global::System.Web.UI.LiteralControl @__ctrl1 = this.@__BuildControl__control372();
            // AddParsedSubObject is reached through IParserAccessor. For this div it appends each
            // child to Controls, so children render in the order they are added below.
            global::System.Web.UI.IParserAccessor @__parser = ((global::System.Web.UI.IParserAccessor)(@__ctrl));
            @__parser.AddParsedSubObject(@__ctrl1);
            global::System.Web.UI.WebControls.Image @__ctrl2 = this.@__BuildControlImage5();
            @__parser.AddParsedSubObject(@__ctrl2);
            global::System.Web.UI.LiteralControl @__ctrl3 = this.@__BuildControl__control373();
            @__parser.AddParsedSubObject(@__ctrl3);
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        71621,
                        402,
                        false});
            return @__ctrl;
        }
        
        /// <summary>
        /// Closes the logout div and fieldset opened by control366 and opens the Ignored URLs
        /// fieldset with its intro text.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl @__BuildControl__control374() {
            global::System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new global::System.Web.UI.LiteralControl("                                      \r\n                                    </div>\r" +
                    "\n                                </fieldset>\r\n                                <br />\r" +
                    "\n                                \r\n                                <fieldset style=\"pad" +
                    "ding-left: 7px; padding-bottom: 10px;\">\r\n                                <legend>" +
                    "Ignored URLs</legend>\r\n                                     You can ignore certain" +
                    " URLs from prompting to save login credentials by adding them below.<br /><br />" +
                    "\r\n                                        ");
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        72023,
                        540,
                        true});
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the ignored-URL entry box, which has the same width and MaxLength as the
        /// idle-timeout box.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.TextBox @__BuildControlURL() {
            global::System.Web.UI.WebControls.TextBox @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.TextBox();
            this.URL = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "URL";
            @__ctrl.Width = new global::System.Web.UI.WebControls.Unit(330D, global::System.Web.UI.WebControls.UnitType.Pixel);
            @__ctrl.MaxLength = 1000;
            // The typed URL is sent only when the form posts back, normally through AddButton.
            @__ctrl.AutoPostBack = false;
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        72563,
                        103,
                        false});
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl @__BuildControl__control375() {
            global::System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new global::System.Web.UI.LiteralControl(" \r\n                                        ");
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        72666,
                        43,
                        true});
            return @__ctrl;
        }
        
        /// <summary>
        /// Text content of AddButton.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl @__BuildControl__control376() {
            global::System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new global::System.Web.UI.LiteralControl("Add");
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        72799,
                        3,
                        true});
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the Add link that posts the URL box back.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.LinkButton @__BuildControlAddButton() {
            global::System.Web.UI.WebControls.LinkButton @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.LinkButton();
            this.AddButton = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "AddButton";
            @__ctrl.CssClass = "stLink2";
            // With CausesValidation off, a click posts back even if validators elsewhere on the
            // page would fail.
            @__ctrl.CausesValidation = false;
            global::System.Web.UI.LiteralControl @__ctrl1 = this.@__BuildControl__control376();
            global::System.Web.UI.IParserAccessor @__parser = ((global::System.Web.UI.IParserAccessor)(@__ctrl));
            // The literal becomes the button's content, so the link renders as "Add".
            @__parser.AddParsedSubObject(@__ctrl1);
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        72709,
                        110,
                        false});
            return @__ctrl;
        }
        
        /// <summary>
        /// Example hint below the entry box. It shows a bare host name with no scheme.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl @__BuildControl__control377() {
            global::System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new global::System.Web.UI.LiteralControl("\r\n                                        <br />\r\n                                        Enter t" +
                    "he base URL here e.g. mypasswordstate.domain.com\r\n                                " +
                    "        <br /><br />\r\n\r\n                                        ");
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        72819,
                        243,
                        true});
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the cell content for the hidden SettingID column.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.DataBoundLiteralControl @__BuildControl__control382() {
            global::System.Web.UI.DataBoundLiteralControl @__ctrl;
            // Has one static slot and one data-bound slot. No static string is set, so the cell
            // renders only the bound text.
            @__ctrl = new global::System.Web.UI.DataBoundLiteralControl(1, 1);
            @__ctrl.TemplateControl = this;
            // The handler runs each time this literal is data-bound, which means once per grid row
            // as the row binds.
            @__ctrl.DataBinding += new global::System.EventHandler(this.@__DataBind__control382);
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        73815,
                        22,
                        false});
            return @__ctrl;
        }
        
        /// <summary>
        /// Writes the current row's SettingID into slot 0.
        /// </summary>
        public void __DataBind__control382(object sender, global::System.EventArgs e) {
            global::Telerik.Web.UI.GridItem Container;
            System.Web.UI.DataBoundLiteralControl target = ((System.Web.UI.DataBoundLiteralControl)(sender));
            // The cast throws InvalidCastException if the literal is bound outside a Telerik grid
            // item, so this template only works inside the grid.
            Container = ((global::Telerik.Web.UI.GridItem)(target.BindingContainer));
            // Eval reads the row's data item from the page's binding context. Convert.ToString
            // turns a short such as 12 into "12", and a null value becomes an empty string.
            target.SetDataBoundString(0, System.Convert.ToString(this.Eval("SettingID"), global::System.Globalization.CultureInfo.CurrentCulture));
        }
        
        /// <summary>
        /// The item template method, called for each row to place the SettingID literal into that
        /// row's cell.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control381(global::System.Web.UI.Control @__ctrl) {
            global::System.Web.UI.DataBoundLiteralControl @__ctrl1 = this.@__BuildControl__control382();
            global::System.Web.UI.IParserAccessor @__parser = ((global::System.Web.UI.IParserAccessor)(@__ctrl));
            @__parser.AddParsedSubObject(@__ctrl1);
        }
        
        /// <summary>
        /// Leaves the SettingID column's ItemStyle at its defaults.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control383(global::System.Web.UI.WebControls.TableItemStyle @__ctrl) {
        }
        
        /// <summary>
        /// Builds the SettingID column.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.GridTemplateColumn @__BuildControl__control380() {
            global::Telerik.Web.UI.GridTemplateColumn @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.GridTemplateColumn();
            // Wraps control381 as a reusable template. The null second argument means no
            // extract-values method, so the template only binds one way.
            @__ctrl.ItemTemplate = new global::System.Web.UI.CompiledBindableTemplateBuilder(new global::System.Web.UI.BuildTemplateMethod(this.@__BuildControl__control381), null);
            @__ctrl.DataField = "SettingID";
            @__ctrl.UniqueName = "SettingID";
            @__ctrl.SortExpression = "SettingID";
            @__ctrl.HeaderText = "SettingID";
            // DataType is short, so sorting and filtering on this column treat it as a number, not
            // text.
            @__ctrl.DataType = typeof(short);
            // The column is not shown. SettingID still reaches server and client code through the
            // DataKeyNames and ClientDataKeyNames set in control378.
            @__ctrl.Visible = false;
            this.@__BuildControl__control383(@__ctrl.ItemStyle);
            return @__ctrl;
        }
        
        /// <summary>
        /// Whitespace placed before the per-row menu.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl @__BuildControl__control386() {
            global::System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new global::System.Web.UI.LiteralControl("\r\n                                                ");
            @__ctrl.TemplateControl = this;
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        74334,
                        50,
                        true});
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the Delete entry of the row action menu.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadMenuItem @__BuildControl__control391() {
            global::Telerik.Web.UI.RadMenuItem @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadMenuItem();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.FocusedCssClass = "BaseColor";
            // PostBack is not set on this item, unlike its parent control389, so clicking Delete
            // uses the item default. The client function set in control387 is called first in the
            // browser.
            @__ctrl.Text = "Delete";
            @__ctrl.ImageUrl = "~/images/black-delete-16.png";
            ((global::System.Web.UI.IAttributeAccessor)(@__ctrl)).SetAttribute("style", "cursor: pointer;");
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        75271,
                        130,
                        false});
            return @__ctrl;
        }
        
        /// <summary>
        /// Puts the single Delete item under the root action item.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control390(global::Telerik.Web.UI.RadMenuItemCollection @__ctrl) {
            global::Telerik.Web.UI.RadMenuItem @__ctrl1 = this.@__BuildControl__control391();
            @__ctrl.Add(@__ctrl1);
        }
        
        /// <summary>
        /// Builds the root action item that opens the Delete submenu.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadMenuItem @__BuildControl__control389() {
            global::Telerik.Web.UI.RadMenuItem @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadMenuItem();
            @__ctrl.ApplyStyleSheetSkin(this);
            // Offsets the dropdown group 2 pixels down and 1 pixel right from the icon.
            @__ctrl.GroupSettings.OffsetY = 2;
            @__ctrl.GroupSettings.OffsetX = 1;
            // Clicking the root item does not post back; it only opens its submenu.
            @__ctrl.PostBack = false;
            ((global::System.Web.UI.IAttributeAccessor)(@__ctrl)).SetAttribute("style", "height:18px; margin-top: -2px; cursor: pointer;");
            @__ctrl.ImageUrl = "~/images/action3.png";
            // Hovered and expanded images swap the icon while the pointer is over the item and
            // while the submenu is open.
            @__ctrl.HoveredImageUrl = "~/images/action3_hover.png";
            @__ctrl.ExpandedImageUrl = "~/images/action3_expanded.png";
            this.@__BuildControl__control390(@__ctrl.Items);
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        74856,
                        703,
                        false});
            return @__ctrl;
        }
        
        /// <summary>
        /// Fills the menu's top level with the single root action item.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control388(global::Telerik.Web.UI.RadMenuItemCollection @__ctrl) {
            global::Telerik.Web.UI.RadMenuItem @__ctrl1 = this.@__BuildControl__control389();
            @__ctrl.Add(@__ctrl1);
        }
        
        /// <summary>
        /// Builds the per-row action menu.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadMenu @__BuildControl__control387() {
            global::Telerik.Web.UI.RadMenu @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadMenu();
            ((global::System.Web.UI.Control)(@__ctrl)).TemplateControl = this;
            @__ctrl.ApplyStyleSheetSkin(this);
            ((global::System.Web.UI.Control)(@__ctrl)).ID = "RadMenu1";
            @__ctrl.Skin = "Metro";
            ((global::System.Web.UI.IAttributeAccessor)(@__ctrl)).SetAttribute("style", "padding-left: 15px; z-index: 10;");
            // The client handler is named by this string and must exist in the page's script, or
            // clicking an item raises a script error.
            @__ctrl.OnClientItemClicking = "onGridMenuClicked1";
            @__ctrl.BorderColor = global::System.Drawing.Color.Transparent;
            @__ctrl.BackColor = global::System.Drawing.Color.Transparent;
            @__ctrl.ForeColor = global::System.Drawing.Color.Transparent;
            // ClickToOpen makes the submenu open on click instead of on hover.
            @__ctrl.ClickToOpen = true;
            // Expand and collapse durations of 1 make the submenu appear and disappear almost at
            // once.
            @__ctrl.ExpandAnimation.Duration = 1;
            @__ctrl.CollapseAnimation.Duration = 1;
            ((global::System.Web.UI.IAttributeAccessor)(@__ctrl)).SetAttribute("Value", "RootMenu");
            // Items are added before the ItemClick handler is attached; both are in place before
            // the menu is returned.
            this.@__BuildControl__control388(@__ctrl.Items);
            // Every row's menu raises the same page handler, RadMenu1_ItemClick.
            @__ctrl.ItemClick += new global::Telerik.Web.UI.RadMenuEventHandler(this.RadMenu1_ItemClick);
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        74384,
                        1313,
                        false});
            return @__ctrl;
        }
        
        /// <summary>
        /// Whitespace placed after the per-row menu.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl @__BuildControl__control392() {
            global::System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new global::System.Web.UI.LiteralControl("\r\n                                                            ");
            @__ctrl.TemplateControl = this;
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        75697,
                        62,
                        true});
            return @__ctrl;
        }
        
        /// <summary>
        /// Template body for the Actions column: whitespace, then the menu, then whitespace, added
        /// in that order.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control385(global::System.Web.UI.Control @__ctrl) {
            global::System.Web.UI.LiteralControl @__ctrl1 = this.@__BuildControl__control386();
            global::System.Web.UI.IParserAccessor @__parser = ((global::System.Web.UI.IParserAccessor)(@__ctrl));
            @__parser.AddParsedSubObject(@__ctrl1);
            global::Telerik.Web.UI.RadMenu @__ctrl2 = this.@__BuildControl__control387();
            @__parser.AddParsedSubObject(@__ctrl2);
            global::System.Web.UI.LiteralControl @__ctrl3 = this.@__BuildControl__control392();
            @__parser.AddParsedSubObject(@__ctrl3);
        }
        
        /// <summary>
        /// Builds the Actions column. It has no DataField, so it shows only the template.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.GridTemplateColumn @__BuildControl__control384() {
            global::Telerik.Web.UI.GridTemplateColumn @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.GridTemplateColumn();
            @__ctrl.ItemTemplate = new global::System.Web.UI.CompiledBindableTemplateBuilder(new global::System.Web.UI.BuildTemplateMethod(this.@__BuildControl__control385), null);
            @__ctrl.UniqueName = "ActionsColumn";
            @__ctrl.HeaderText = "Actions";
            // Filtering is turned off because the column carries no data to filter on.
            @__ctrl.AllowFiltering = false;
            @__ctrl.HeaderStyle.HorizontalAlign = global::System.Web.UI.WebControls.HorizontalAlign.Center;
            @__ctrl.ItemStyle.HorizontalAlign = global::System.Web.UI.WebControls.HorizontalAlign.Left;
            // Header and cells are both 60 pixels wide, so the header and its cells stay aligned.
            @__ctrl.HeaderStyle.Width = new global::System.Web.UI.WebControls.Unit(60D, global::System.Web.UI.WebControls.UnitType.Pixel);
            @__ctrl.ItemStyle.Width = new global::System.Web.UI.WebControls.Unit(60D, global::System.Web.UI.WebControls.UnitType.Pixel);
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the cell content for the URL column.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.DataBoundLiteralControl @__BuildControl__control395() {
            global::System.Web.UI.DataBoundLiteralControl @__ctrl;
            // Two static slots surround one bound slot, so a cell renders as whitespace, then the
            // URL text, then whitespace.
            @__ctrl = new global::System.Web.UI.DataBoundLiteralControl(2, 1);
            @__ctrl.TemplateControl = this;
            @__ctrl.SetStaticString(0, "\r\n                                                    ");
            @__ctrl.SetStaticString(1, "\r\n                                                    ");
            @__ctrl.DataBinding += new global::System.EventHandler(this.@__DataBind__control395);
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        76177,
                        207,
                        false});
            return @__ctrl;
        }
        
        /// <summary>
        /// Writes the current row's URL into slot 0, HTML-encoded.
        /// </summary>
        public void __DataBind__control395(object sender, global::System.EventArgs e) {
            global::Telerik.Web.UI.GridItem Container;
            System.Web.UI.DataBoundLiteralControl target = ((System.Web.UI.DataBoundLiteralControl)(sender));
            Container = ((global::Telerik.Web.UI.GridItem)(target.BindingContainer));
            // If the encoded URL compares equal to "" by ordinal comparison, the cell gets &nbsp;
            // so it does not collapse. Otherwise the URL is encoded, for example a<b becomes
            // a&lt;b. IIf evaluates both branches first, so the second Eval always runs. A null
            // URL makes ToString throw, while a DBNull gives "" and so &nbsp;.
            target.SetDataBoundString(0, System.Convert.ToString(global::Microsoft.VisualBasic.Interaction.IIf((global::Microsoft.VisualBasic.CompilerServices.Operators.CompareString(global::System.Web.HttpUtility.HtmlEncode(global::System.Web.UI.DataBinder.Eval(Container.DataItem, "URL").ToString()), "", false) == 0), "&nbsp;", global::System.Web.HttpUtility.HtmlEncode(this.Eval("URL").ToString())), global::System.Globalization.CultureInfo.CurrentCulture));
        }
        
        /// <summary>
        /// Item template method for the URL column, placing the URL literal into each row's cell.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control394(global::System.Web.UI.Control @__ctrl) {
            global::System.Web.UI.DataBoundLiteralControl @__ctrl1 = this.@__BuildControl__control395();
            global::System.Web.UI.IParserAccessor @__parser = ((global::System.Web.UI.IParserAccessor)(@__ctrl));
            @__parser.AddParsedSubObject(@__ctrl1);
        }
        
        /// <summary>
        /// Builds the visible URL column.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.GridTemplateColumn @__BuildControl__control393() {
            global::Telerik.Web.UI.GridTemplateColumn @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.GridTemplateColumn();
            @__ctrl.ItemTemplate = new global::System.Web.UI.CompiledBindableTemplateBuilder(new global::System.Web.UI.BuildTemplateMethod(this.@__BuildControl__control394), null);
            @__ctrl.UniqueName = "URL";
            // Sorting and filtering use the URL field directly, even though the cell text comes
            // from the template.
            @__ctrl.DataField = "URL";
            @__ctrl.SortExpression = "URL";
            @__ctrl.HeaderText = "URL";
            @__ctrl.HeaderStyle.HorizontalAlign = global::System.Web.UI.WebControls.HorizontalAlign.Left;
            @__ctrl.ItemStyle.HorizontalAlign = global::System.Web.UI.WebControls.HorizontalAlign.Left;
            // The filter box is 565 pixels wide.
            @__ctrl.FilterControlWidth = new global::System.Web.UI.WebControls.Unit(565D, global::System.Web.UI.WebControls.UnitType.Pixel);
            return @__ctrl;
        }
        
        /// <summary>
        /// Columns are added as SettingID, Actions, URL, which sets their initial order from left
        /// to right.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control379(global::Telerik.Web.UI.GridColumnCollection @__ctrl) {
            global::Telerik.Web.UI.GridTemplateColumn @__ctrl1 = this.@__BuildControl__control380();
            @__ctrl.Add(@__ctrl1);
            global::Telerik.Web.UI.GridTemplateColumn @__ctrl2 = this.@__BuildControl__control384();
            @__ctrl.Add(@__ctrl2);
            global::Telerik.Web.UI.GridTemplateColumn @__ctrl3 = this.@__BuildControl__control393();
            @__ctrl.Add(@__ctrl3);
        }
        
        /// <summary>
        /// Configures the grid's main table view.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control378(global::Telerik.Web.UI.GridTableView @__ctrl) {
            // Each row keeps its SettingID and URL as server-side keys, so a row action can find
            // its entry without reading the cells.
            @__ctrl.DataKeyNames = new string[] {
                    "SettingID",
                    "URL"};
            // Exposes the same two keys to client script for each row.
            @__ctrl.ClientDataKeyNames = new string[] {
                    "SettingID",
                    "URL"};
            // The pager shows previous and next links together with page numbers.
            @__ctrl.PagerStyle.Mode = global::Telerik.Web.UI.GridPagerMode.NextPrevAndNumeric;
            this.@__BuildControl__control379(@__ctrl.Columns);
        }
        
        /// <summary>
        /// Grouping compares values without regard to case, so Example.com and example.com fall in
        /// one group.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control396(global::Telerik.Web.UI.GridGroupingSettings @__ctrl) {
            @__ctrl.CaseSensitive = false;
        }
        
        /// <summary>
        /// Turns off client row selection, so clicking a row does not select it.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control398(global::Telerik.Web.UI.GridSelecting @__ctrl) {
            @__ctrl.AllowRowSelect = false;
        }
        
        /// <summary>
        /// Lets users resize columns but not rows. The grid keeps its width when a column is
        /// resized, and the resize is applied only when the drag ends, not while dragging.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control399(global::Telerik.Web.UI.GridResizing @__ctrl) {
            @__ctrl.AllowResizeToFit = true;
            @__ctrl.AllowColumnResize = true;
            @__ctrl.AllowRowResize = false;
            @__ctrl.ResizeGridOnColumnResize = false;
            @__ctrl.ClipCellContentOnResize = false;
            @__ctrl.EnableRealTimeResize = false;
        }
        
        /// <summary>
        /// Lets users drag columns into a new order. Because ReorderColumnsOnClient is false, the
        /// new order is not applied in the browser alone. The Reorder method shifts the other
        /// columns instead of swapping two of them.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control397(global::Telerik.Web.UI.GridClientSettings @__ctrl) {
            @__ctrl.AllowColumnsReorder = true;
            @__ctrl.ReorderColumnsOnClient = false;
            @__ctrl.ColumnsReorderMethod = global::Telerik.Web.UI.GridClientSettings.GridColumnsReorderMethod.Reorder;
            // Rows are highlighted under the pointer.
            @__ctrl.EnableRowHoverStyle = true;
            this.@__BuildControl__control398(@__ctrl.Selecting);
            this.@__BuildControl__control399(@__ctrl.Resizing);
        }
        
        /// <summary>
        /// The filter menu closes with an OutQuint easing over 200 milliseconds.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control401(global::Telerik.Web.UI.AnimationSettings @__ctrl) {
            @__ctrl.Type = global::Telerik.Web.UI.AnimationType.OutQuint;
            @__ctrl.Duration = 200;
        }
        
        /// <summary>
        /// Gives the filter menu the Metro skin, the same skin as the row action menu, and then
        /// sets its collapse animation.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control400(global::Telerik.Web.UI.GridFilterMenu @__ctrl) {
            @__ctrl.Skin = "Metro";
            @__ctrl.EnableTheming = true;
            this.@__BuildControl__control401(@__ctrl.CollapseAnimation);
        }
    }
}
