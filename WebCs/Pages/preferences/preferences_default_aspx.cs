/*
 * Builds part of the control tree for a user preferences page: a horizontal tab strip of settings
 * tabs, the whole home page view, and the start of a miscellaneous options section. Each builder
 * method creates one control, assigns it to its page field where one exists, applies the page
 * skin, sets properties, and returns it. Parent builders call child builders in document order and
 * append the results, so call order fixes both render order and the HTML nesting formed by the
 * literal fragments. Radio lists carry the strings "True" and "False" as values, with one item
 * preselected as the default, and the two alert images start hidden.
 */
namespace ASP
{
    
    [global::System.Runtime.CompilerServices.CompilerGlobalScopeAttribute()]
    public partial class preferences_default_aspx : global::preferences_default
    {
        
        /// <summary>
        /// Creates the tab at index 1 of the strip; its position in the collection filled by
        /// __BuildControl__control93 decides which page view it pairs with, so only its label is
        /// set here.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadTab __BuildControl__control95()
        {
            Telerik.Web.UI.RadTab @__ctrl;
            Telerik.Web.UI.RadTab tab8;

            // The skin is applied immediately after construction, before any property is set, so
            // the Text assigned next takes precedence over any value the skin supplies.
            @__ctrl = new Telerik.Web.UI.RadTab();
            ((System.Web.UI.Control)(@__ctrl)).ApplyStyleSheetSkin(this);
            @__ctrl.Text = "Miscellaneous";
            // Passes the configured control and fixed arguments to __PageInspector_SetTraceData
            // before returning it; the final argument is false for server controls like this one
            // and true for the literal fragments below.
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, 13628, 54, false });
            // The second local only repeats the same reference; returning it is the same as
            // returning @__ctrl.
            tab8 = @__ctrl;
            return tab8;
        }

        /// <summary>
        /// Creates the tab at index 2, following the same construct, skin, label, return pattern as
        /// the tab before it.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadTab __BuildControl__control96()
        {
            Telerik.Web.UI.RadTab @__ctrl;
            Telerik.Web.UI.RadTab tab12;

            @__ctrl = new Telerik.Web.UI.RadTab();
            ((System.Web.UI.Control)(@__ctrl)).ApplyStyleSheetSkin(this);
            @__ctrl.Text = "Color Theme";
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, 13716, 52, false });
            tab12 = @__ctrl;
            return tab12;
        }

        /// <summary>
        /// Creates the tab at index 3; the pattern is unchanged, so adding a tab means copying one
        /// of these methods and appending a call in __BuildControl__control93.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadTab __BuildControl__control97()
        {
            Telerik.Web.UI.RadTab @__ctrl;
            Telerik.Web.UI.RadTab tab11;

            @__ctrl = new Telerik.Web.UI.RadTab();
            ((System.Web.UI.Control)(@__ctrl)).ApplyStyleSheetSkin(this);
            @__ctrl.Text = "Authentication Options";
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, 13802, 63, false });
            tab11 = @__ctrl;
            return tab11;
        }

        /// <summary>
        /// Creates the tab at index 4; it is not stored in a page field, so code can reach it only
        /// through RadTabStrip1.Tabs.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadTab __BuildControl__control98()
        {
            Telerik.Web.UI.RadTab @__ctrl;
            Telerik.Web.UI.RadTab tab1;

            @__ctrl = new Telerik.Web.UI.RadTab();
            ((System.Web.UI.Control)(@__ctrl)).ApplyStyleSheetSkin(this);
            @__ctrl.Text = "Mobile Access Options";
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, 13899, 62, false });
            tab1 = @__ctrl;
            return tab1;
        }

        /// <summary>
        /// Creates the tab at index 5.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadTab __BuildControl__control99()
        {
            Telerik.Web.UI.RadTab @__ctrl;
            Telerik.Web.UI.RadTab tab2;

            @__ctrl = new Telerik.Web.UI.RadTab();
            ((System.Web.UI.Control)(@__ctrl)).ApplyStyleSheetSkin(this);
            @__ctrl.Text = "Browser Extension";
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, 13995, 58, false });
            tab2 = @__ctrl;
            return tab2;
        }

        /// <summary>
        /// Creates the last tab, at index 6.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadTab __BuildControl__control100()
        {
            Telerik.Web.UI.RadTab @__ctrl;
            Telerik.Web.UI.RadTab tab14;

            @__ctrl = new Telerik.Web.UI.RadTab();
            ((System.Web.UI.Control)(@__ctrl)).ApplyStyleSheetSkin(this);
            @__ctrl.Text = "Remote Session Launcher";
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, 14087, 64, false });
            tab14 = @__ctrl;
            return tab14;
        }

        /// <summary>
        /// Fills the strip's Tabs collection with seven tabs. Add appends, so the call order below
        /// is the left-to-right tab order, and the first call supplies index 0, which SelectedIndex
        /// shows first.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control93(Telerik.Web.UI.RadTabCollection @__ctrl)
        {
            // The first tab comes from __BuildControl__control94, which is called here like the
            // other tab builders.
            Telerik.Web.UI.RadTab __ctrl1 = this.__BuildControl__control94();
            @__ctrl.Add(__ctrl1);
            Telerik.Web.UI.RadTab __ctrl2 = this.__BuildControl__control95();
            @__ctrl.Add(__ctrl2);
            Telerik.Web.UI.RadTab __ctrl3 = this.__BuildControl__control96();
            @__ctrl.Add(__ctrl3);
            Telerik.Web.UI.RadTab __ctrl4 = this.__BuildControl__control97();
            @__ctrl.Add(__ctrl4);
            Telerik.Web.UI.RadTab __ctrl5 = this.__BuildControl__control98();
            @__ctrl.Add(__ctrl5);
            Telerik.Web.UI.RadTab __ctrl6 = this.__BuildControl__control99();
            @__ctrl.Add(__ctrl6);
            // Appended last, so this tab stays at the end of the strip unless the calls are
            // reordered.
            Telerik.Web.UI.RadTab __ctrl7 = this.__BuildControl__control100();
            @__ctrl.Add(__ctrl7);
        }

        /// <summary>
        /// Builds RadTabStrip1, configures it, then fills its tabs, so the tabs are added to a
        /// strip whose settings are already in place.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadTabStrip __BuildControlRadTabStrip1()
        {
            Telerik.Web.UI.RadTabStrip @__ctrl;
            Telerik.Web.UI.RadTabStrip radTabStrip;

            @__ctrl = new Telerik.Web.UI.RadTabStrip();
            // The page field is set before any configuration, so the field and the returned value
            // refer to the same instance.
            this.RadTabStrip1 = @__ctrl;
            ((System.Web.UI.Control)(@__ctrl)).ApplyStyleSheetSkin(this);
            ((System.Web.UI.Control)(@__ctrl)).ID = "RadTabStrip1";
            // Tabs run horizontally along the top, inside a strip fixed at 1047 pixels wide by the
            // unnumbered line below.
            @__ctrl.Orientation = Telerik.Web.UI.TabStripOrientation.HorizontalTop;
            ((Telerik.Web.UI.RadDataBoundControl)(@__ctrl)).Width = new System.Web.UI.WebControls.Unit(1047D, System.Web.UI.WebControls.UnitType.Pixel);
            // Index 0 is the first tab added by __BuildControl__control93, so the home tab starts
            // selected.
            @__ctrl.SelectedIndex = 0;
            // The strip links to its multipage only through this ID string, so renaming the
            // multipage's ID requires changing this value to match.
            @__ctrl.MultiPageID = "RadMultiPage1";
            ((Telerik.Web.UI.RadDataBoundControl)(@__ctrl)).Skin = "Metro";
            // Switching tabs does not run the page's validators, so an invalid field on one tab
            // does not stop the user from moving to another.
            @__ctrl.CausesValidation = false;
            // Tabs are built last and added straight into this strip's own Tabs collection.
            this.__BuildControl__control93(@__ctrl.Tabs);
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, 13295, 941, false });
            radTabStrip = @__ctrl;
            return radTabStrip;
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control101()
        {
            System.Web.UI.LiteralControl @__ctrl;
            System.Web.UI.LiteralControl literalControl;

            // This text, HTML comment included, is sent verbatim to the browser; its content is
            // not interpreted on the server.
            @__ctrl = new System.Web.UI.LiteralControl(@"
                        <!-- no spaces between the tabstrip and multipage, in order to remove unnecessary whitespace -->
                        ");
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, 14236, 148, true });
            literalControl = @__ctrl;
            return literalControl;
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control102()
        {
            System.Web.UI.LiteralControl @__ctrl;
            System.Web.UI.LiteralControl literalControl;

            // Only whitespace and an HTML marker comment that shows in the page source where the
            // home tab begins.
            @__ctrl = new System.Web.UI.LiteralControl(@"

                        <!-- Beginning of Home Page Tab -->

                            ");
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, 14506, 95, true });
            literalControl = @__ctrl;
            return literalControl;
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control103()
        {
            System.Web.UI.LiteralControl @__ctrl;
            System.Web.UI.LiteralControl literalControl;

            // Opens a div with 15px padding that stays open across the following controls and is
            // closed by the second closing tag in __BuildControl__control119; both must stay
            // inside the same page view.
            @__ctrl = new System.Web.UI.LiteralControl(@"
                                <div style=""padding: 15px;"">
                                   Please select which Password List or Folder options you would like to return to every time you login to Passwordstate.
                                   <br /><br />
                                   <strong>When you first log into Passwordstate:</strong><br />
                                    ");
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, 14651, 402, true });
            literalControl = @__ctrl;
            return literalControl;
        }

        /// <summary>
        /// First option of RememberLastPasswordList; it is preselected, so it is the default until
        /// a saved or posted choice replaces it.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.WebControls.ListItem __BuildControl__control105()
        {
            System.Web.UI.WebControls.ListItem @__ctrl;
            System.Web.UI.WebControls.ListItem item;

            @__ctrl = new System.Web.UI.WebControls.ListItem();
            // The value is the string "True", not a bool, so anything reading the list's selection
            // receives this text.
            @__ctrl.Value = "True";
            @__ctrl.Selected = true;
            @__ctrl.Text = "Return to the last selected Password List/Folder";
            item = @__ctrl;
            return item;
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.WebControls.ListItem __BuildControl__control106()
        {
            System.Web.UI.WebControls.ListItem @__ctrl;
            System.Web.UI.WebControls.ListItem item0;

            @__ctrl = new System.Web.UI.WebControls.ListItem();
            // No Selected flag is set, so only the first item starts checked.
            @__ctrl.Value = "False";
            @__ctrl.Text = "Return to the Password List/Folder selected below";
            item0 = @__ctrl;
            return item0;
        }

        /// <summary>
        /// Adds the two options in order; the first added renders first, which in a horizontal list
        /// means leftmost.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control104(System.Web.UI.WebControls.ListItemCollection @__ctrl)
        {
            System.Web.UI.WebControls.ListItem __ctrl1 = this.__BuildControl__control105();
            @__ctrl.Add(__ctrl1);
            System.Web.UI.WebControls.ListItem __ctrl2 = this.__BuildControl__control106();
            @__ctrl.Add(__ctrl2);
        }

        /// <summary>
        /// Builds RememberLastPasswordList as a horizontal pair of radio buttons.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.WebControls.RadioButtonList __BuildControlRememberLastPasswordList()
        {
            System.Web.UI.WebControls.RadioButtonList @__ctrl;
            System.Web.UI.WebControls.RadioButtonList buttonList;

            @__ctrl = new System.Web.UI.WebControls.RadioButtonList();
            this.RememberLastPasswordList = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "RememberLastPasswordList";
            @__ctrl.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal;
            // Changing the choice posts the page back at once, instead of waiting for a separate
            // submit.
            @__ctrl.AutoPostBack = true;
            // Items are added after AutoPostBack and layout are set, into the list's own Items
            // collection.
            this.__BuildControl__control104(@__ctrl.Items);
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, 15053, 457, false });
            buttonList = @__ctrl;
            return buttonList;
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control107()
        {
            System.Web.UI.LiteralControl @__ctrl;
            System.Web.UI.LiteralControl literalControl0;

            // Only whitespace between the radio lists; the lists separate visually because each
            // renders as its own block, not because of this text.
            @__ctrl = new System.Web.UI.LiteralControl(@"
                                    ");
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, 15510, 38, true });
            literalControl0 = @__ctrl;
            return literalControl0;
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.WebControls.ListItem __BuildControl__control109()
        {
            System.Web.UI.WebControls.ListItem @__ctrl;
            System.Web.UI.WebControls.ListItem item1;

            // "True" again marks the preselected first option, here for collapsing the tree.
            @__ctrl = new System.Web.UI.WebControls.ListItem();
            @__ctrl.Value = "True";
            @__ctrl.Selected = true;
            @__ctrl.Text = "Collapse all nodes in the Navigation Tree";
            item1 = @__ctrl;
            return item1;
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.WebControls.ListItem __BuildControl__control110()
        {
            System.Web.UI.WebControls.ListItem @__ctrl;
            System.Web.UI.WebControls.ListItem item2;

            @__ctrl = new System.Web.UI.WebControls.ListItem();
            @__ctrl.Value = "False";
            @__ctrl.Text = "Remember expand status of all nodes in Navigation Tree";
            item2 = @__ctrl;
            return item2;
        }

        /// <summary>
        /// Adds the collapse option first and the remember-expansion option second.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control108(System.Web.UI.WebControls.ListItemCollection @__ctrl)
        {
            System.Web.UI.WebControls.ListItem __ctrl1 = this.__BuildControl__control109();
            @__ctrl.Add(__ctrl1);
            System.Web.UI.WebControls.ListItem __ctrl2 = this.__BuildControl__control110();
            @__ctrl.Add(__ctrl2);
        }

        /// <summary>
        /// Builds CollapseTree with the same horizontal, auto-postback setup as
        /// RememberLastPasswordList.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.WebControls.RadioButtonList __BuildControlCollapseTree()
        {
            System.Web.UI.WebControls.RadioButtonList @__ctrl;
            System.Web.UI.WebControls.RadioButtonList buttonList0;

            @__ctrl = new System.Web.UI.WebControls.RadioButtonList();
            this.CollapseTree = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "CollapseTree";
            @__ctrl.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal;
            @__ctrl.AutoPostBack = true;
            this.__BuildControl__control108(@__ctrl.Items);
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, 15548, 443, false });
            buttonList0 = @__ctrl;
            return buttonList0;
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control111()
        {
            System.Web.UI.LiteralControl @__ctrl;
            System.Web.UI.LiteralControl literalControl1;

            @__ctrl = new System.Web.UI.LiteralControl(@"
                                    ");
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, 15991, 38, true });
            literalControl1 = @__ctrl;
            return literalControl1;
        }

        /// <summary>
        /// Unlike the two lists above, the preselected first item carries "False": showing all
        /// nodes is the default, so "True" in this list means hide.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.WebControls.ListItem __BuildControl__control113()
        {
            System.Web.UI.WebControls.ListItem @__ctrl;
            System.Web.UI.WebControls.ListItem item3;

            @__ctrl = new System.Web.UI.WebControls.ListItem();
            @__ctrl.Value = "False";
            @__ctrl.Selected = true;
            @__ctrl.Text = "Show all Password List/Folders in the Navigation Tree";
            item3 = @__ctrl;
            return item3;
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.WebControls.ListItem __BuildControl__control114()
        {
            System.Web.UI.WebControls.ListItem @__ctrl;
            System.Web.UI.WebControls.ListItem item4;

            @__ctrl = new System.Web.UI.WebControls.ListItem();
            @__ctrl.Value = "True";
            @__ctrl.Text = "Hide all Password List/Folders in the Navigation Tree";
            item4 = @__ctrl;
            return item4;
        }

        /// <summary>
        /// Adds the show option first and the hide option second, so the default choice renders
        /// leftmost.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control112(System.Web.UI.WebControls.ListItemCollection @__ctrl)
        {
            System.Web.UI.WebControls.ListItem __ctrl1 = this.__BuildControl__control113();
            @__ctrl.Add(__ctrl1);
            System.Web.UI.WebControls.ListItem __ctrl2 = this.__BuildControl__control114();
            @__ctrl.Add(__ctrl2);
        }

        /// <summary>
        /// Builds HideNodes; like the other two lists it posts back as soon as the selection
        /// changes.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.WebControls.RadioButtonList __BuildControlHideNodes()
        {
            System.Web.UI.WebControls.RadioButtonList @__ctrl;
            System.Web.UI.WebControls.RadioButtonList buttonList1;

            @__ctrl = new System.Web.UI.WebControls.RadioButtonList();
            this.HideNodes = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "HideNodes";
            @__ctrl.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal;
            @__ctrl.AutoPostBack = true;
            this.__BuildControl__control112(@__ctrl.Items);
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, 16029, 451, false });
            buttonList1 = @__ctrl;
            return buttonList1;
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control115()
        {
            System.Web.UI.LiteralControl @__ctrl;
            System.Web.UI.LiteralControl literalControl2;

            // The leading br adds a blank line after the radio lists before the node-limit
            // heading.
            @__ctrl = new System.Web.UI.LiteralControl(@"

                                <br />
                                <strong>Limit the number of displayed Nodes (Password Lists and Folders) in the Navigation Tree to:</strong><br />
                                ");
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, 16480, 224, true });
            literalControl2 = @__ctrl;
            return literalControl2;
        }

        /// <summary>
        /// Builds NavTreeNodeLimit, a plain text box, so any text can be typed; the note that
        /// follows tells users that 0 means no limit.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.WebControls.TextBox __BuildControlNavTreeNodeLimit()
        {
            System.Web.UI.WebControls.TextBox @__ctrl;
            System.Web.UI.WebControls.TextBox textBox;

            @__ctrl = new System.Web.UI.WebControls.TextBox();
            this.NavTreeNodeLimit = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "NavTreeNodeLimit";
            // The browser stops input at 100 characters; this does not limit the value to digits.
            @__ctrl.MaxLength = 100;
            @__ctrl.Width = new System.Web.UI.WebControls.Unit(151D, System.Web.UI.WebControls.UnitType.Pixel);
            // Starts empty, so until page code fills it the box shows no limit value.
            @__ctrl.Text = "";
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, 16704, 102, false });
            textBox = @__ctrl;
            return textBox;
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control116()
        {
            System.Web.UI.LiteralControl @__ctrl;
            System.Web.UI.LiteralControl literalControl3;

            // Text after the box ends the sentence about the value 0, then opens a div with 20px
            // top padding that the first closing tag in __BuildControl__control119 closes.
            @__ctrl = new System.Web.UI.LiteralControl(@" (setting to 0 will show all Nodes, and if limiting the number of displayed Nodes, using the 'Search Password Lists' feature.)

                                   <div style=""padding-top: 20px;"">
                                   ");
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, 16806, 234, true });
            literalControl3 = @__ctrl;
            return literalControl3;
        }

        /// <summary>
        /// Creates one tree-node binding with no properties set.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadTreeNodeBinding __BuildControl__control118()
        {
            Telerik.Web.UI.RadTreeNodeBinding @__ctrl;
            Telerik.Web.UI.RadTreeNodeBinding radTreeNodeBinding;

            @__ctrl = new Telerik.Web.UI.RadTreeNodeBinding();
            radTreeNodeBinding = @__ctrl;
            return radTreeNodeBinding;
        }

        /// <summary>
        /// The cast selects the base collection's Add method, which takes a NavigationItemBinding,
        /// so the RadTreeNodeBinding is added through that type.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control117(Telerik.Web.UI.RadTreeNodeBindingCollection @__ctrl)
        {
            Telerik.Web.UI.RadTreeNodeBinding __ctrl1 = this.__BuildControl__control118();
            ((Telerik.Web.StronglyTypedStateManagedCollection<Telerik.Web.UI.NavigationItemBinding>)(@__ctrl)).Add(__ctrl1);
        }

        /// <summary>
        /// Builds RadTreeView1, the tree placed inside the padded div below the node-limit field.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadTreeView __BuildControlRadTreeView1()
        {
            Telerik.Web.UI.RadTreeView @__ctrl;
            Telerik.Web.UI.RadTreeView treeView;

            @__ctrl = new Telerik.Web.UI.RadTreeView();
            this.RadTreeView1 = @__ctrl;
            ((System.Web.UI.Control)(@__ctrl)).ApplyStyleSheetSkin(this);
            ((System.Web.UI.Control)(@__ctrl)).ID = "RadTreeView1";
            // Uses the same Metro skin as the tab strip; the unnumbered lines that follow fix the
            // height at 320 pixels, list fonts in fallback order ending with sans-serif, set a 13
            // pixel size, and add an inline light-blue border.
            @__ctrl.Skin = "Metro";
            // Both kinds of drag and drop are off, so nodes cannot be moved by dragging, either
            // onto other nodes or between them.
            @__ctrl.EnableDragAndDrop = false;
            @__ctrl.EnableDragAndDropBetweenNodes = false;
            ((Telerik.Web.UI.RadDataBoundControl)(@__ctrl)).Height = new System.Web.UI.WebControls.Unit(320D, System.Web.UI.WebControls.UnitType.Pixel);
            ((Telerik.Web.UI.RadDataBoundControl)(@__ctrl)).Font.Names = new string[] {
                    "\'Segoe UI\'",
                    "Tahoma",
                    "arial",
                    "sans-serif"};
            ((Telerik.Web.UI.RadDataBoundControl)(@__ctrl)).Font.Size = new System.Web.UI.WebControls.FontUnit(new System.Web.UI.WebControls.Unit(13D, System.Web.UI.WebControls.UnitType.Pixel));
            ((System.Web.UI.IAttributeAccessor)(@__ctrl)).SetAttribute("Style", "border: 1px solid #CBE7F5;");
            // Bindings are attached last, after all appearance settings.
            this.__BuildControl__control117(@__ctrl.DataBindings);
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, 17040, 509, false });
            treeView = @__ctrl;
            return treeView;
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control119()
        {
            System.Web.UI.LiteralControl @__ctrl;
            System.Web.UI.LiteralControl literalControl4;

            // The first closing div ends the padded div opened after the node-limit note, and the
            // second ends the 15px container opened at the top of the home tab.
            @__ctrl = new System.Web.UI.LiteralControl(@"
                                    </div>
                                    
                                </div>
                            ");
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, 17549, 152, true });
            literalControl4 = @__ctrl;
            return literalControl4;
        }

        /// <summary>
        /// Assembles the HomePage page view by adding each fragment and control in document order;
        /// that order is both the render order and what keeps the divs opened and closed in the
        /// literals correctly nested.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadPageView __BuildControlHomePage()
        {
            Telerik.Web.UI.RadPageView @__ctrl;
            Telerik.Web.UI.RadPageView pageView;

            @__ctrl = new Telerik.Web.UI.RadPageView();
            // Stored in its field before its children are added.
            this.HomePage = @__ctrl;
            ((System.Web.UI.Control)(@__ctrl)).ApplyStyleSheetSkin(this);
            ((System.Web.UI.Control)(@__ctrl)).ID = "HomePage";
            // Children go in through IParserAccessor.AddParsedSubObject, the same route markup
            // parsing uses.
            System.Web.UI.IParserAccessor home0 = ((System.Web.UI.IParserAccessor)(@__ctrl));
            // Opening text and container div; it must come before the controls it wraps.
            System.Web.UI.LiteralControl literalControl5 = this.__BuildControl__control103();
            home0.AddParsedSubObject(literalControl5);
            System.Web.UI.WebControls.RadioButtonList buttonList2 = this.__BuildControlRememberLastPasswordList();
            home0.AddParsedSubObject(buttonList2);
            System.Web.UI.LiteralControl literalControl6 = this.__BuildControl__control107();
            home0.AddParsedSubObject(literalControl6);
            System.Web.UI.WebControls.RadioButtonList buttonList3 = this.__BuildControlCollapseTree();
            home0.AddParsedSubObject(buttonList3);
            System.Web.UI.LiteralControl literalControl7 = this.__BuildControl__control111();
            home0.AddParsedSubObject(literalControl7);
            System.Web.UI.WebControls.RadioButtonList buttonList4 = this.__BuildControlHideNodes();
            home0.AddParsedSubObject(buttonList4);
            System.Web.UI.LiteralControl literalControl8 = this.__BuildControl__control115();
            home0.AddParsedSubObject(literalControl8);
            // The node-limit box sits between its heading literal and the note explaining 0, so
            // those three must stay adjacent.
            System.Web.UI.WebControls.TextBox textBox1 = this.__BuildControlNavTreeNodeLimit();
            home0.AddParsedSubObject(textBox1);
            System.Web.UI.LiteralControl literalControl9 = this.__BuildControl__control116();
            home0.AddParsedSubObject(literalControl9);
            Telerik.Web.UI.RadTreeView radTreeView = this.__BuildControlRadTreeView1();
            home0.AddParsedSubObject(radTreeView);
            // Added last because its closing tags end divs opened by earlier fragments; moving it
            // earlier would leave them unbalanced.
            System.Web.UI.LiteralControl literalControl10 = this.__BuildControl__control119();
            home0.AddParsedSubObject(literalControl10);
            // Traced only after all eleven children have been added.
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, 14601, 3122, false });
            pageView = @__ctrl;
            return pageView;
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control120()
        {
            System.Web.UI.LiteralControl @__ctrl;
            System.Web.UI.LiteralControl literalControl10;

            // Marker comments that close the home section and open the miscellaneous section in
            // the page source.
            @__ctrl = new System.Web.UI.LiteralControl(@"

                        <!-- End of Home Page Tab -->

                        <!-- Beginning of Miscellaneous Tab -->
                            ");
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, 17723, 154, true });
            literalControl10 = @__ctrl;
            return literalControl10;
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control121()
        {
            System.Web.UI.LiteralControl @__ctrl;
            System.Web.UI.LiteralControl literalControl11;

            // Opens a new 15px padded div and ends with a non-breaking space, so the alert image
            // that follows sits on the same line as the bold heading.
            @__ctrl = new System.Web.UI.LiteralControl(@"
                            <div style=""padding: 15px;"">
                                Please select which of the following miscellaneous options within Passwordstate you would like to enable.
                                <br /><br /><br />

                                <strong>Password Visibility on Add/View/Edit Pages:</strong>&nbsp;");
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, 17936, 351, true });
            literalControl11 = @__ctrl;
            return literalControl11;
        }

        /// <summary>
        /// Builds PasswordVisibilityAlert, an info icon placed next to the password-visibility
        /// heading.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.WebControls.Image __BuildControlPasswordVisibilityAlert()
        {
            System.Web.UI.WebControls.Image @__ctrl;
            System.Web.UI.WebControls.Image image;

            @__ctrl = new System.Web.UI.WebControls.Image();
            this.PasswordVisibilityAlert = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "PasswordVisibilityAlert";
            // The tilde path is resolved against the application root, so the icon loads the same
            // from any page folder.
            @__ctrl.ImageUrl = "~/images/red-info-16.png";
            // AbsBottom lines the icon's bottom up with the bottom of the surrounding text.
            @__ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.AbsBottom;
            // Hidden by default; a hidden control renders nothing, so the icon and its tooltip
            // appear only if page code sets Visible to true.
            @__ctrl.Visible = false;
            @__ctrl.ToolTip = "Setting disabled - set by a Passwordstate Security Administrator.";
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, 18287, 208, false });
            image = @__ctrl;
            return image;
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control122()
        {
            System.Web.UI.LiteralControl @__ctrl;
            System.Web.UI.LiteralControl literalControl12;

            // The br moves the radio list below the heading and icon line.
            @__ctrl = new System.Web.UI.LiteralControl(@"<br />
                                ");
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, 18495, 40, true });
            literalControl12 = @__ctrl;
            return literalControl12;
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.WebControls.ListItem __BuildControl__control124()
        {
            System.Web.UI.WebControls.ListItem @__ctrl;
            System.Web.UI.WebControls.ListItem item5;

            // "Visible" is the preselected default and carries the value "True"; "Mask" carries
            // "False".
            @__ctrl = new System.Web.UI.WebControls.ListItem();
            @__ctrl.Value = "True";
            @__ctrl.Selected = true;
            @__ctrl.Text = "Visible";
            item5 = @__ctrl;
            return item5;
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.WebControls.ListItem __BuildControl__control125()
        {
            System.Web.UI.WebControls.ListItem @__ctrl;
            System.Web.UI.WebControls.ListItem item6;

            @__ctrl = new System.Web.UI.WebControls.ListItem();
            @__ctrl.Value = "False";
            @__ctrl.Text = "Mask";
            item6 = @__ctrl;
            return item6;
        }

        /// <summary>
        /// Adds the Visible option first and the Mask option second.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control123(System.Web.UI.WebControls.ListItemCollection @__ctrl)
        {
            System.Web.UI.WebControls.ListItem __ctrl1 = this.__BuildControl__control124();
            @__ctrl.Add(__ctrl1);
            System.Web.UI.WebControls.ListItem __ctrl2 = this.__BuildControl__control125();
            @__ctrl.Add(__ctrl2);
        }

        /// <summary>
        /// Builds RadioButtonList1 for password visibility.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.WebControls.RadioButtonList __BuildControlRadioButtonList1()
        {
            System.Web.UI.WebControls.RadioButtonList @__ctrl;
            System.Web.UI.WebControls.RadioButtonList buttonList5;

            @__ctrl = new System.Web.UI.WebControls.RadioButtonList();
            this.RadioButtonList1 = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "RadioButtonList1";
            // No AutoPostBack is set here, unlike the home tab lists, so this choice reaches the
            // server only with the next postback caused by something else.
            @__ctrl.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal;
            this.__BuildControl__control123(@__ctrl.Items);
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, 18535, 331, false });
            buttonList5 = @__ctrl;
            return buttonList5;
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control126()
        {
            System.Web.UI.LiteralControl @__ctrl;
            System.Web.UI.LiteralControl literalControl13;

            // Ends with an opening strong tag that __BuildControl__control127 closes, so the label
            // between them renders bold.
            @__ctrl = new System.Web.UI.LiteralControl(@"

                                <br /><br />

                                <strong>");
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, 18866, 92, true });
            literalControl13 = @__ctrl;
            return literalControl13;
        }

        /// <summary>
        /// Builds Label1 as a server label instead of literal text, so code can reach its wording
        /// through the Label1 field.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.WebControls.Label __BuildControlLabel1()
        {
            System.Web.UI.WebControls.Label @__ctrl;
            System.Web.UI.WebControls.Label label;

            @__ctrl = new System.Web.UI.WebControls.Label();
            this.Label1 = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "Label1";
            @__ctrl.Text = "Auto Generate New Password When Adding a New Record:";
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, 18958, 110, false });
            label = @__ctrl;
            return label;
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control127()
        {
            System.Web.UI.LiteralControl @__ctrl;
            System.Web.UI.LiteralControl literalControl14;

            // Closes the bold tag opened before Label1 and adds a non-breaking space before the
            // alert icon.
            @__ctrl = new System.Web.UI.LiteralControl(@"</strong>&nbsp;");
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, 19068, 15, true });
            literalControl14 = @__ctrl;
            return literalControl14;
        }

        /// <summary>
        /// Builds AutoGeneratePasswordAlert the same way as PasswordVisibilityAlert, with the same
        /// image, alignment and tooltip, for the auto-generate setting.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.WebControls.Image __BuildControlAutoGeneratePasswordAlert()
        {
            System.Web.UI.WebControls.Image @__ctrl;
            System.Web.UI.WebControls.Image image0;

            @__ctrl = new System.Web.UI.WebControls.Image();
            this.AutoGeneratePasswordAlert = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "AutoGeneratePasswordAlert";
            @__ctrl.ImageUrl = "~/images/red-info-16.png";
            @__ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.AbsBottom;
            // Starts hidden like the other alert, so it shows only when page code turns it on.
            @__ctrl.Visible = false;
            @__ctrl.ToolTip = "Setting disabled - set by a Passwordstate Security Administrator.";
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, 19083, 210, false });
            image0 = @__ctrl;
            return image0;
        }
    }
}
