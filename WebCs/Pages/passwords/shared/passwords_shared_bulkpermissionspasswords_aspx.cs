/*
 * Builds part of the control tree for a page with a password search list, an "Available Passwords"
 * list, and grant/revoke button pairs with access lists under "View Permissions", "Modify
 * Permissions" and "Administrator Permissions" headings. Each builder method creates one control,
 * sets its ID, size, Metro skin and behaviour flags, stores it in the page's matching field,
 * passes it to __PageInspector_SetTraceData, and returns it. The RadAjaxPanel builders call the
 * literal and list box builders in a fixed order and attach the results as children, so each panel
 * holds leading whitespace, a list box, then trailing whitespace. The LiteralControl builders
 * carry raw table markup whose opening and closing tags are split across neighbouring literals, so
 * the rendered HTML is only well formed when the pieces are added in their current sequence.
 */
namespace ASP
{
    using System;
    using System.Web;
    using System.Web.Caching;
    using System.Web.Profile;
    using System.Web.Security;
    using System.Web.SessionState;
    using System.Web.UI;
    using System.Web.UI.HtmlControls;
    using System.Web.UI.WebControls;
    using System.Web.UI.WebControls.WebParts;
    using Telerik.Web.DataExtensions;
    using Telerik.Web.UI;
    using Telerik.Web.UI.Calendar;
    using Telerik.Web.UI.Grid;
    using Telerik.Web.UI.GridExcelBuilder;
    using Telerik.Web.UI.HtmlChart;
    using Telerik.Web.UI.PropertyGridInternal;
    using Telerik.Web.UI.Rating;
    using Telerik.Web.UI.Upload;

    
    public partial class passwords_shared_bulkpermissionspasswords_aspx : global::passwords_shared_bulkpermissionspasswords {
        
        /// <summary>
        /// Creates the search-results list box and stores it in SearchResultsListBox before
        /// returning it, so page code reaches the same instance that __BuildControlRadAjaxPanel1
        /// attaches to its panel.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadListBox __BuildControlSearchResultsListBox() {
            Telerik.Web.UI.RadListBox @__ctrl;

            SearchResultsListBox = new Telerik.Web.UI.RadListBox();
            // ApplyStyleSheetSkin runs before the explicit settings below, so the size, skin and
            // other values set afterwards replace whatever the page's stylesheet skin supplied for
            // those properties; calling it after them would let the skin values win instead.
            SearchResultsListBox.ApplyStyleSheetSkin(this);
            SearchResultsListBox.ID = "SearchResultsListBox";
            // 350 pixels tall and 200 pixels wide; the width matches RadAjaxPanel1, which wraps
            // this list box.
            SearchResultsListBox.Height = new System.Web.UI.WebControls.Unit(350D, System.Web.UI.WebControls.UnitType.Pixel);
            SearchResultsListBox.Width = new System.Web.UI.WebControls.Unit(200D, System.Web.UI.WebControls.UnitType.Pixel);
            SearchResultsListBox.Skin = "Metro";
            // Single selection keeps at most one search result selected at a time, unlike the
            // multiple-selection lists built further down.
            SearchResultsListBox.SelectionMode = Telerik.Web.UI.ListBoxSelectionMode.Single;
            SearchResultsListBox.Sort = Telerik.Web.UI.RadListBoxSort.Ascending;
            // AutoPostBack sends a request to the server as soon as the selection changes; because
            // the list box sits inside RadAjaxPanel1, that round trip is carried out by the panel
            // as an AJAX request rather than a full page reload.
            SearchResultsListBox.AutoPostBack = true;
            // Passes the control, a null, two fixed integers and a flag to
            // __PageInspector_SetTraceData; in this class the flag is true for the plain-text
            // literals and false for the list boxes, buttons and panels.
            this.__PageInspector_SetTraceData(new object[] { SearchResultsListBox, null, 17010, 184, false });
            // The returned object is the same instance held in the field, so the caller and the
            // field refer to one control.
            @__ctrl = SearchResultsListBox;
            return @__ctrl;
        }
        
        /// <summary>
        /// Holds only spaces and a line break; it is attached after the search list box inside
        /// RadAjaxPanel1 and only affects spacing in the rendered output.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control67() {
            System.Web.UI.LiteralControl @__ctrl;

            @__ctrl = new System.Web.UI.LiteralControl("   \r\n                                    ");
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, 17194, 41, true });

            return @__ctrl;
        }
        
        /// <summary>
        /// Builds RadAjaxPanel1 as a 200-pixel container and fills it in order: the literal from
        /// __BuildControl__control66, the search-results list box, then the trailing literal from
        /// __BuildControl__control67.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadAjaxPanel __BuildControlRadAjaxPanel1() {
            Telerik.Web.UI.RadAjaxPanel @__ctrl;

            RadAjaxPanel1 = new Telerik.Web.UI.RadAjaxPanel();
            RadAjaxPanel1.ApplyStyleSheetSkin(this);
            RadAjaxPanel1.ID = "RadAjaxPanel1";
            RadAjaxPanel1.Width = new System.Web.UI.WebControls.Unit(200D, System.Web.UI.WebControls.UnitType.Pixel);
            // Adds 3 pixels of top padding as an inline style attribute; RadAjaxPanel5 uses the
            // same value, while RadAjaxPanel2 and RadAjaxPanel3 set no style.
            RadAjaxPanel1.Attributes["style"] = "padding-top: 3px;";
            System.Web.UI.LiteralControl __ctrl1;
            __ctrl1 = this.__BuildControl__control66();
            // Children are attached through IParserAccessor.AddParsedSubObject, the same route the
            // page parser uses for children declared in markup; the call order here becomes the
            // child order and so the render order.
            System.Web.UI.IParserAccessor __parser = ((System.Web.UI.IParserAccessor)(RadAjaxPanel1));
            __parser.AddParsedSubObject(__ctrl1);
            Telerik.Web.UI.RadListBox __ctrl2;
            __ctrl2 = this.__BuildControlSearchResultsListBox();
            __parser.AddParsedSubObject(__ctrl2);
            System.Web.UI.LiteralControl __ctrl3;
            __ctrl3 = this.__BuildControl__control67();
            __parser.AddParsedSubObject(__ctrl3);
            // Trace data is recorded only after all three children are attached, so the panel is
            // passed to __PageInspector_SetTraceData already filled.
            this.__PageInspector_SetTraceData(new object[] { RadAjaxPanel1, null, 16870, 388, false });
            @__ctrl = RadAjaxPanel1;
            return @__ctrl;
        }
        
        /// <summary>
        /// Closes the table cell that holds the search panel and opens the next 200-pixel,
        /// top-aligned cell with the bold "Available Passwords" heading; the &lt;td&gt; left open
        /// here is closed by the markup in __BuildControl__control71, so the two literals must stay
        /// on either side of RadAjaxPanel5.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control68() {
            System.Web.UI.LiteralControl @__ctrl;

            @__ctrl = new System.Web.UI.LiteralControl(" \r\n                                </td>\r\n                                <td style=\"width: 200px; vertical-align: top; padding-left: 5px;\">\r\n                                   <b>Available Passwords</b>\r\n                                    ");
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, 17258, 241, true });

            return @__ctrl;
        }
        
        /// <summary>
        /// Leading whitespace placed first inside RadAjaxPanel5, ahead of the available-passwords
        /// list box.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control69() {
            System.Web.UI.LiteralControl @__ctrl;

            @__ctrl = new System.Web.UI.LiteralControl(" \r\n                                         ");
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, 17595, 44, true });

            return @__ctrl;
        }
        
        /// <summary>
        /// Creates the available-passwords list box at 350 by 200 pixels, the same size as the
        /// search list, so the two left-hand columns line up.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadListBox __BuildControlAvailablePasswordLists() {
            Telerik.Web.UI.RadListBox @__ctrl;

            AvailablePasswordLists = new Telerik.Web.UI.RadListBox();
            AvailablePasswordLists.ApplyStyleSheetSkin(this);
            AvailablePasswordLists.ID = "AvailablePasswordLists";
            AvailablePasswordLists.Height = new System.Web.UI.WebControls.Unit(350D, System.Web.UI.WebControls.UnitType.Pixel);
            AvailablePasswordLists.Width = new System.Web.UI.WebControls.Unit(200D, System.Web.UI.WebControls.UnitType.Pixel);
            AvailablePasswordLists.Skin = "Metro";
            // Multiple selection lets several entries be selected together, whereas the search
            // list allows only one.
            AvailablePasswordLists.SelectionMode = Telerik.Web.UI.ListBoxSelectionMode.Multiple;
            // Unlike SearchResultsListBox, AutoPostBack is not set, so changing the selection here
            // does not by itself send a request to the server.
            AvailablePasswordLists.Sort = Telerik.Web.UI.RadListBoxSort.Ascending;
            this.__PageInspector_SetTraceData(new object[] { AvailablePasswordLists, null, 17639, 168, false });
            @__ctrl = AvailablePasswordLists;
            return @__ctrl;
        }
        
        /// <summary>
        /// Trailing whitespace attached after the available-passwords list box inside
        /// RadAjaxPanel5.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control70() {
            System.Web.UI.LiteralControl @__ctrl;

            @__ctrl = new System.Web.UI.LiteralControl("   \r\n                                    ");
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, 17807, 41, true });

            return @__ctrl;
        }
        
        /// <summary>
        /// Builds RadAjaxPanel5 the same way as RadAjaxPanel1: 200 pixels wide with 3 pixels of top
        /// padding, holding leading whitespace, the available-passwords list box and trailing
        /// whitespace.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadAjaxPanel __BuildControlRadAjaxPanel5() {
            Telerik.Web.UI.RadAjaxPanel @__ctrl;

            RadAjaxPanel5 = new Telerik.Web.UI.RadAjaxPanel();
            RadAjaxPanel5.ApplyStyleSheetSkin(this);
            RadAjaxPanel5.ID = "RadAjaxPanel5";
            RadAjaxPanel5.Width = new System.Web.UI.WebControls.Unit(200D, System.Web.UI.WebControls.UnitType.Pixel);
            RadAjaxPanel5.Attributes["style"] = "padding-top: 3px;";
            System.Web.UI.LiteralControl __ctrl1;
            __ctrl1 = this.__BuildControl__control69();
            // The ordering rule of RadAjaxPanel1 applies here too: swapping these
            // AddParsedSubObject calls would move the whitespace to the other side of the list box
            // in the output.
            System.Web.UI.IParserAccessor __parser = ((System.Web.UI.IParserAccessor)(RadAjaxPanel5));
            __parser.AddParsedSubObject(__ctrl1);
            Telerik.Web.UI.RadListBox __ctrl2;
            __ctrl2 = this.__BuildControlAvailablePasswordLists();
            __parser.AddParsedSubObject(__ctrl2);
            System.Web.UI.LiteralControl __ctrl3;
            __ctrl3 = this.__BuildControl__control70();
            __parser.AddParsedSubObject(__ctrl3);
            // As with RadAjaxPanel1, tracing happens after the children are attached.
            this.__PageInspector_SetTraceData(new object[] { RadAjaxPanel5, null, 17499, 372, false });

            @__ctrl = RadAjaxPanel5;
            return @__ctrl;
        }
        
        /// <summary>
        /// Closes the available-passwords cell and opens a 240-pixel cell containing a borderless
        /// nested table; the table's first row holds the bold "View Permissions" heading above a
        /// 10-pixel column, an empty column and a 125-pixel column, and the markup ends inside the
        /// first cell of the next row, where the view grant and revoke buttons are placed.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control71() {
            System.Web.UI.LiteralControl @__ctrl;

            @__ctrl = new System.Web.UI.LiteralControl(" \r\n                                </td>\r\n                                <td style=\"width: 240px; vertical-align: top;\">\r\n                                    <table style=\"border-width: 0px; vertical-align: top;\" border=\"0px\" cellpadding=\"0px\" cellspacing=\"0px\">\r\n                                        <tr>\r\n                                            <td style=\"height: 18px; width: 10px; vertical-align: top;\"></td>\r\n                                            <td></td>\r\n                                            <td style=\"height: 18px; width: 125px; vertical-align: top;\"><b>View Permissions</b></td>\r\n\t                                    </tr>\r\n\t                                    <tr>\r\n                                        <td>\r\n                                            ");
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, 17871, 789, true });

            return @__ctrl;
        }
        
        /// <summary>
        /// Creates the "&gt;&gt;" button for the view-permission row, 20 pixels wide with the Metro
        /// skin.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadButton __BuildControlGrantViewButton() {
            Telerik.Web.UI.RadButton @__ctrl;

            GrantViewButton = new Telerik.Web.UI.RadButton();
            GrantViewButton.ApplyStyleSheetSkin(this);
            GrantViewButton.ID = "GrantViewButton";
            GrantViewButton.Width = new System.Web.UI.WebControls.Unit(20D, System.Web.UI.WebControls.UnitType.Pixel);
            GrantViewButton.Skin = "Metro";
            GrantViewButton.Text = ">>";
            // The 5-pixel bottom margin separates this button from the "<<" button that follows it
            // in the same table cell, after the whitespace literal from __BuildControl__control72.
            GrantViewButton.Attributes["style"] = "margin-bottom: 5px;";
            this.__PageInspector_SetTraceData(new object[] { GrantViewButton, null, 18660, 137, false });
            @__ctrl = GrantViewButton;
            return @__ctrl;
        }
        
        /// <summary>
        /// Whitespace between the view "&gt;&gt;" and "&lt;&lt;" buttons inside the same cell.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control72() {
            System.Web.UI.LiteralControl @__ctrl;

            @__ctrl = new System.Web.UI.LiteralControl("\r\n                                            ");
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, 18797, 46, true });
            return @__ctrl;
        }
        
        /// <summary>
        /// Creates the "&lt;&lt;" button for the view-permission row; it gets no margin because the
        /// markup from __BuildControl__control73 closes the cell straight after it.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadButton __BuildControlRevokeViewButton() {
            Telerik.Web.UI.RadButton @__ctrl;

            RevokeViewButton = new Telerik.Web.UI.RadButton();
            RevokeViewButton.ApplyStyleSheetSkin(this);
            RevokeViewButton.ID = "RevokeViewButton";
            RevokeViewButton.Width = new System.Web.UI.WebControls.Unit(20D, System.Web.UI.WebControls.UnitType.Pixel);
            RevokeViewButton.Skin = "Metro";
            RevokeViewButton.Text = "<<";
            this.__PageInspector_SetTraceData(new object[] { RevokeViewButton, null, 18843, 110, false });
            @__ctrl = RevokeViewButton;
            return @__ctrl;
        }
        
        /// <summary>
        /// Closes the button cell, adds a spacer cell holding a non-breaking space, and opens the
        /// 125-pixel cell that receives the view access list panel; the open &lt;td&gt; is closed
        /// by the markup in __BuildControl__control76.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control73() {
            System.Web.UI.LiteralControl @__ctrl;

            @__ctrl = new System.Web.UI.LiteralControl("\r\n                                        </td>\r\n                                        <td>&nbsp;</td>\r\n                                        <td style=\"width: 125px; vertical-align: top;\">\r\n                                            ");
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, 18953, 239, true });
            return @__ctrl;
        }
        
        /// <summary>
        /// Leading whitespace placed first inside RadAjaxPanel2, ahead of the view access list box.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control74() {
            System.Web.UI.LiteralControl @__ctrl;

            @__ctrl = new System.Web.UI.LiteralControl(" \r\n                                                ");
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, 19262, 51, true });
            return @__ctrl;
        }
        
        /// <summary>
        /// Creates the view access list box, 95 pixels tall against 350 for the two left-hand
        /// lists, and 200 pixels wide; the modify access list uses the same size.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadListBox __BuildControlViewPasswordsAccessListBox() {
            Telerik.Web.UI.RadListBox @__ctrl;

            ViewPasswordsAccessListBox = new Telerik.Web.UI.RadListBox();
            ViewPasswordsAccessListBox.ApplyStyleSheetSkin(this);
            ViewPasswordsAccessListBox.ID = "ViewPasswordsAccessListBox";
            ViewPasswordsAccessListBox.Height = new System.Web.UI.WebControls.Unit(95D, System.Web.UI.WebControls.UnitType.Pixel);
            ViewPasswordsAccessListBox.Width = new System.Web.UI.WebControls.Unit(200D, System.Web.UI.WebControls.UnitType.Pixel);
            ViewPasswordsAccessListBox.Skin = "Metro";
            // Multiple selection combined with AutoPostBack: every selection change, including
            // adding or removing one item from a multi-selection, posts back through
            // RadAjaxPanel2.
            ViewPasswordsAccessListBox.SelectionMode = Telerik.Web.UI.ListBoxSelectionMode.Multiple;
            ViewPasswordsAccessListBox.AutoPostBack = true;
            ViewPasswordsAccessListBox.Sort = Telerik.Web.UI.RadListBoxSort.Ascending;
            // CausesValidation is false, so the postbacks this list box raises skip the page's
            // validators and a selection change is processed even when other input on the page
            // would fail validation.
            ViewPasswordsAccessListBox.CausesValidation = false;
            this.__PageInspector_SetTraceData(new object[] { ViewPasswordsAccessListBox, null, 19313, 216, false });
            @__ctrl = ViewPasswordsAccessListBox;
            return @__ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control75() {
            System.Web.UI.LiteralControl @__ctrl;

            @__ctrl = new System.Web.UI.LiteralControl("\r\n                                            ");
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, 19529, 46, true });
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds RadAjaxPanel2, 200 pixels wide, holding leading whitespace, the view access list
        /// box and trailing whitespace in that order; unlike RadAjaxPanel1 and RadAjaxPanel5 it
        /// sets no padding style.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadAjaxPanel __BuildControlRadAjaxPanel2() {
            Telerik.Web.UI.RadAjaxPanel @__ctrl;

            RadAjaxPanel2 = new Telerik.Web.UI.RadAjaxPanel();
            RadAjaxPanel2.ApplyStyleSheetSkin(this);
            RadAjaxPanel2.ID = "RadAjaxPanel2";
            RadAjaxPanel2.Width = new System.Web.UI.WebControls.Unit(200D, System.Web.UI.WebControls.UnitType.Pixel);
            System.Web.UI.LiteralControl __ctrl1;
            __ctrl1 = this.__BuildControl__control74();
            System.Web.UI.IParserAccessor __parser = ((System.Web.UI.IParserAccessor)(RadAjaxPanel2));
            __parser.AddParsedSubObject(__ctrl1);
            Telerik.Web.UI.RadListBox __ctrl2;
            __ctrl2 = this.__BuildControlViewPasswordsAccessListBox();
            __parser.AddParsedSubObject(__ctrl2);
            System.Web.UI.LiteralControl __ctrl3;
            __ctrl3 = this.__BuildControl__control75();
            __parser.AddParsedSubObject(__ctrl3);
            this.__PageInspector_SetTraceData(new object[] { RadAjaxPanel2, null, 19192, 406, false });
            @__ctrl = RadAjaxPanel2;
            return @__ctrl;
        }
        
        /// <summary>
        /// Closes the view-permission row, inserts a row of three non-breaking-space cells as
        /// vertical spacing, adds the bold "Modify Permissions" heading row with a 150-pixel
        /// heading cell, and opens the first cell of the next row, styled by the "style1" class,
        /// for the modify buttons.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control76() {
            System.Web.UI.LiteralControl @__ctrl;

            @__ctrl = new System.Web.UI.LiteralControl(" \r\n                                        </td>\r\n\t                                    </tr>\r\n\t                                    <tr><td>&nbsp;</td><td>&nbsp;</td><td>&nbsp;</td></tr>\r\n\t                                    <tr>\r\n                                            <td style=\"height: 15px; width: 10px; vertical-align: top;\"></td>\r\n                                            <td></td>\r\n                                            <td style=\"height: 15px; width: 150px; vertical-align: top;\"><b>Modify Permissions</b></td>\r\n\t                                    </tr>\r\n\t                                    <tr>\r\n                                        <td class=\"style1\">\r\n                                            ");
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, 19598, 725, true });

            return @__ctrl;
        }
        
        /// <summary>
        /// Creates the "&gt;&gt;" button for the modify-permission row with the same width, skin
        /// and 5-pixel bottom margin as GrantViewButton, so the two button pairs render alike.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadButton __BuildControlGrantModifyButton() {
            Telerik.Web.UI.RadButton @__ctrl;

            GrantModifyButton = new Telerik.Web.UI.RadButton();
            GrantModifyButton.ApplyStyleSheetSkin(this);
            GrantModifyButton.ID = "GrantModifyButton";
            GrantModifyButton.Width = new System.Web.UI.WebControls.Unit(20D, System.Web.UI.WebControls.UnitType.Pixel);
            GrantModifyButton.Skin = "Metro";
            GrantModifyButton.Text = ">>";
            GrantModifyButton.Attributes["style"] = "margin-bottom: 5px;";
            this.__PageInspector_SetTraceData(new object[] { GrantModifyButton, null, 20323, 139, false });
            @__ctrl = GrantModifyButton;
            return @__ctrl;
        }
        
        /// <summary>
        /// Whitespace between the modify "&gt;&gt;" and "&lt;&lt;" buttons inside the same cell.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control77() {
            System.Web.UI.LiteralControl @__ctrl;

            @__ctrl = new System.Web.UI.LiteralControl("\r\n                                            ");
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, 20462, 46, true });

            return @__ctrl;
        }
        
        /// <summary>
        /// Creates the modify "&lt;&lt;" button, matching RevokeViewButton in width, skin and the
        /// absence of a margin.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadButton __BuildControlRevokeModifyButton() {
            Telerik.Web.UI.RadButton @__ctrl;

            RevokeModifyButton = new Telerik.Web.UI.RadButton();
            RevokeModifyButton.ApplyStyleSheetSkin(this);
            RevokeModifyButton.ID = "RevokeModifyButton";
            RevokeModifyButton.Width = new System.Web.UI.WebControls.Unit(20D, System.Web.UI.WebControls.UnitType.Pixel);
            RevokeModifyButton.Skin = "Metro";
            RevokeModifyButton.Text = "<<";
            this.__PageInspector_SetTraceData(new object[] { RevokeModifyButton, null, 20508, 112, false });
            @__ctrl = RevokeModifyButton;
            return @__ctrl;
        }
        
        /// <summary>
        /// Closes the modify button cell, adds a spacer cell holding a non-breaking space, and
        /// opens the cell that receives the modify access list panel; the open &lt;td&gt; is closed
        /// by the markup in __BuildControl__control81.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control78() {
            System.Web.UI.LiteralControl @__ctrl;

            @__ctrl = new System.Web.UI.LiteralControl("\r\n                                            </td>\r\n                                        <td>\r\n                                            &nbsp;</td>\r\n                                            <td>\r\n                                            ");
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, 20620, 250, true });
            return @__ctrl;
        }
        
        /// <summary>
        /// Leading whitespace placed first inside RadAjaxPanel3, ahead of the modify access list
        /// box.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control79() {
            System.Web.UI.LiteralControl @__ctrl;

            @__ctrl = new System.Web.UI.LiteralControl(" \r\n                                                ");
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, 20940, 51, true });
            return @__ctrl;
        }
        
        /// <summary>
        /// Creates the modify access list box with the same 95 by 200 pixel size, Metro skin and
        /// multiple selection as the view access list.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadListBox __BuildControlModifyPasswordsAccessListBox() {
            Telerik.Web.UI.RadListBox @__ctrl;

            ModifyPasswordsAccessListBox = new Telerik.Web.UI.RadListBox();
            ModifyPasswordsAccessListBox.ApplyStyleSheetSkin(this);
            ModifyPasswordsAccessListBox.ID = "ModifyPasswordsAccessListBox";
            ModifyPasswordsAccessListBox.Height = new System.Web.UI.WebControls.Unit(95D, System.Web.UI.WebControls.UnitType.Pixel);
            ModifyPasswordsAccessListBox.Width = new System.Web.UI.WebControls.Unit(200D, System.Web.UI.WebControls.UnitType.Pixel);
            ModifyPasswordsAccessListBox.Skin = "Metro";
            ModifyPasswordsAccessListBox.SelectionMode = Telerik.Web.UI.ListBoxSelectionMode.Multiple;
            // CausesValidation is false as on the view list, but AutoPostBack and Sort are not
            // set, so, unlike ViewPasswordsAccessListBox, a selection change here does not post
            // back on its own.
            ModifyPasswordsAccessListBox.CausesValidation = false;
            this.__PageInspector_SetTraceData(new object[] { ModifyPasswordsAccessListBox, null, 20991, 181, false });
            @__ctrl = ModifyPasswordsAccessListBox;
            return @__ctrl;
        }
        
        /// <summary>
        /// Trailing whitespace attached after the modify access list box inside RadAjaxPanel3.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control80() {
            System.Web.UI.LiteralControl @__ctrl;

            @__ctrl = new System.Web.UI.LiteralControl("\r\n                                            ");
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, 21172, 46, true });
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds RadAjaxPanel3 around the modify access list box with leading and trailing
        /// whitespace, 200 pixels wide and without padding, mirroring RadAjaxPanel2.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadAjaxPanel __BuildControlRadAjaxPanel3() {
            Telerik.Web.UI.RadAjaxPanel @__ctrl;

            RadAjaxPanel3 = new Telerik.Web.UI.RadAjaxPanel();
            RadAjaxPanel3.ApplyStyleSheetSkin(this);
            RadAjaxPanel3.ID = "RadAjaxPanel3";
            RadAjaxPanel3.Width = new System.Web.UI.WebControls.Unit(200D, System.Web.UI.WebControls.UnitType.Pixel);
            System.Web.UI.LiteralControl __ctrl1;
            __ctrl1 = this.__BuildControl__control79();
            System.Web.UI.IParserAccessor __parser = ((System.Web.UI.IParserAccessor)(RadAjaxPanel3));
            __parser.AddParsedSubObject(__ctrl1);
            Telerik.Web.UI.RadListBox __ctrl2;
            __ctrl2 = this.__BuildControlModifyPasswordsAccessListBox();
            __parser.AddParsedSubObject(__ctrl2);
            System.Web.UI.LiteralControl __ctrl3;
            __ctrl3 = this.__BuildControl__control80();
            __parser.AddParsedSubObject(__ctrl3);
            // Tracing comes after the three children are attached, in the same order used by the
            // other panels.
            this.__PageInspector_SetTraceData(new object[] { RadAjaxPanel3, null, 20870, 371, false });
            @__ctrl = RadAjaxPanel3;
            return @__ctrl;
        }
        
        /// <summary>
        /// Closes the modify row, adds another three-cell spacer row, a bold "Administrator
        /// Permissions" heading row with a 225-pixel heading cell, and opens a "style1" cell for
        /// the administrator grant and revoke buttons.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control81() {
            System.Web.UI.LiteralControl @__ctrl;

            @__ctrl = new System.Web.UI.LiteralControl(" \r\n                                            </td>\r\n\t                                    </tr><tr><td>&nbsp;</td><td>&nbsp;</td><td>&nbsp;</td></tr>\r\n\t                                        <tr>\r\n                                            <td style=\"height: 15px; width: 10px; vertical-align: top;\"></td>\r\n                                            <td></td>\r\n                                            <td style=\"height: 15px; width: 225px; vertical-align: top;\"><b>Administrator Permissions</b></td>\r\n\t                                    </tr>\r\n\t                                    <tr>\r\n                                        <td class=\"style1\">\r\n                                            ");
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, 21241, 701, true });

            return @__ctrl;
        }
        
        /// <summary>
        /// Creates the administrator "&gt;&gt;" button with the same width, skin and bottom margin
        /// as the other grant buttons.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadButton __BuildControlGrantListAdminButton() {
            Telerik.Web.UI.RadButton @__ctrl;

            GrantListAdminButton = new Telerik.Web.UI.RadButton();
            GrantListAdminButton.ApplyStyleSheetSkin(this);
            GrantListAdminButton.ID = "GrantListAdminButton";
            GrantListAdminButton.Width = new System.Web.UI.WebControls.Unit(20D, System.Web.UI.WebControls.UnitType.Pixel);
            GrantListAdminButton.Skin = "Metro";
            GrantListAdminButton.Text = ">>";
            // Unlike the view and modify buttons, this one starts disabled; a disabled button
            // still renders but raises no click on postback until Enabled is set back to true.
            GrantListAdminButton.Enabled = false;
            GrantListAdminButton.Attributes["style"] = "margin-bottom: 5px;";
            this.__PageInspector_SetTraceData(new object[] { GrantListAdminButton, null, 21942, 158, false });
            // Returned after tracing, like the other button builders.
            @__ctrl = GrantListAdminButton;
            return @__ctrl;
        }
        
        /// <summary>
        /// Whitespace between the administrator "&gt;&gt;" and "&lt;&lt;" buttons inside the same
        /// cell.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control82() {
            System.Web.UI.LiteralControl @__ctrl;

            @__ctrl = new System.Web.UI.LiteralControl("\r\n                                            ");
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, 22100, 46, true });
            return @__ctrl;
        }
        
        /// <summary>
        /// Creates the administrator "&lt;&lt;" button, 20 pixels wide with the Metro skin and no
        /// margin, matching the other revoke buttons.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadButton __BuildControlRevokeListAdminButton() {
            Telerik.Web.UI.RadButton @__ctrl;

            RevokeListAdminButton = new Telerik.Web.UI.RadButton();
            RevokeListAdminButton.ApplyStyleSheetSkin(this);
            RevokeListAdminButton.ID = "RevokeListAdminButton";
            RevokeListAdminButton.Width = new System.Web.UI.WebControls.Unit(20D, System.Web.UI.WebControls.UnitType.Pixel);
            RevokeListAdminButton.Skin = "Metro";
            RevokeListAdminButton.Text = "<<";
            // Also starts disabled, like GrantListAdminButton, so the administrator pair starts
            // inactive as a whole while the view and modify pairs are active from the start.
            RevokeListAdminButton.Enabled = false;
            this.__PageInspector_SetTraceData(new object[] { RevokeListAdminButton, null, 22146, 131, false });
            @__ctrl = RevokeListAdminButton;
            return @__ctrl;
        }
    }
}
