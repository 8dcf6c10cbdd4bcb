/*
 * Builds one part of the preferences page's control tree: the browser extension tab, the remote
 * session launcher tab, the RadMultiPage1 container that holds all the tabs, the Save and Save &
 * Close links, and the validators for the numeric mobile and one-time-password fields. Each method
 * creates one control, stores it in its page field if it has one, applies the page's stylesheet
 * skin, sets its markup properties, and then appends children through
 * IParserAccessor.AddParsedSubObject. Container methods such as RadMultiPage1,
 * BrowserExtensionPage and RemoteSessionLauncherPage call the child methods, so construction runs
 * top-down and a child's own subtree is finished before the parent attaches it. Static HTML lives
 * in LiteralControl fragments that open tags in one call and close them in a later one, so the
 * order of the AddParsedSubObject calls is also the order of the rendered markup. Each method ends
 * by calling __PageInspector_SetTraceData before it returns its control.
 */
using System.Web;
using System.Web.Security;
using System.Web.UI;
using System.Web.UI.HtmlControls;
using System.Web.UI.WebControls;
using System.Web.UI.WebControls.WebParts;
using Microsoft.VisualBasic;
using Telerik.Web.UI;
using System.Drawing;
using System.Data.SqlClient;
using System.Net.Mail;

namespace ASP {
public partial class preferences_default_aspx : global::preferences_default
{
        
    /// <summary>
    /// RadGrid1 control.
    /// </summary>
    /// <remarks>
    /// Auto-generated method.
    /// </remarks>
    [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
    private global::Telerik.Web.UI.RadGrid __BuildControlRadGrid1() {
        // Creates the grid shown at the bottom of the browser extension tab, with paging, sorting
        // and per-column filtering. BrowserExtensionPage is its only caller here; it adds the grid
        // after the AddButton link and before the closing literal402. The local variable and the
        // RadGrid1 field hold the same object, so writing a property through either one gives the
        // same result.
        global::Telerik.Web.UI.RadGrid @__ctrl;
        @__ctrl = new global::Telerik.Web.UI.RadGrid();
        // The field is assigned before any property is set. The writes below go through RadGrid1
        // rather than the local, so this assignment must stay first or those writes would hit a
        // null field.
        this.RadGrid1 = @__ctrl;
        // The stylesheet skin is applied before the explicit values below. Any property set
        // afterwards therefore overrides what the skin supplied for the same property.
        @__ctrl.ApplyStyleSheetSkin(this);
        
        #line 11828 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        // The ID is the name under which the grid takes part in naming and in its rendered client
        // identifiers. Any script or lookup keyed on RadGrid1 depends on this exact string.
        this.RadGrid1.ID = "RadGrid1";
        
        #line default
        #line hidden
        
        #line 11829 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        // Paging and the PageSize set further down work together. Turning paging off would render
        // every row at once, and PageSize would then have no effect.
        this.RadGrid1.AllowPaging = true;
        
        #line default
        #line hidden
        
        #line 11830 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        // Sorting lets a header click reorder the rows. With paging also on, a new sort order
        // re-splits the rows into pages.
        this.RadGrid1.AllowSorting = true;
        
        #line default
        #line hidden
        
        #line 11831 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        // Metro names one of the grid's built-in visual skins. It only affects appearance, not
        // behaviour.
        this.RadGrid1.Skin = "Metro";
        
        #line default
        #line hidden
        
        #line 11832 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        // With auto-generation off, only the columns declared on the master table view appear. A
        // data field that has no declared column is not shown at all.
        this.RadGrid1.AutoGenerateColumns = false;
        
        #line default
        #line hidden
        
        #line 11833 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        this.RadGrid1.Attributes["AllowColumnResize"] = "True";
        
        #line default
        #line hidden
        
        #line 11834 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        // The header is kept visible. Both sorting and the per-column filter row are placed in or
        // next to it.
        this.RadGrid1.ShowHeader = true;
        
        #line default
        #line hidden
        
        #line 11835 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        // Adds a filter input for each column. The FilterMenu object passed to
        // __BuildControl__control400 below belongs to this filtering feature.
        this.RadGrid1.AllowFilteringByColumn = true;
        
        #line default
        #line hidden
        
        #line 11836 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        // Ten rows per page. A source of 25 rows becomes three pages: rows 1–10, rows 11–20 and
        // rows 21–25.
        this.RadGrid1.PageSize = 10;
        
        #line default
        #line hidden
        
        #line 11837 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        // Turns on the grid's status bar area, which is rendered as part of the grid.
        this.RadGrid1.ShowStatusBar = true;
        
        #line default
        #line hidden
        
        #line 11838 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        // With LINQ expressions off, the grid builds its FilterExpression text in its non-LINQ
        // string form. Any code that reads or rewrites that expression must expect that form.
        this.RadGrid1.EnableLinqExpressions = false;
        
        #line default
        #line hidden
#pragma warning disable 1702

        #line 11839 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        // The grid already owns its MasterTableView. That instance is handed to
        // __BuildControl__control378 and nothing is assigned back, so the helper can only act by
        // changing the object it receives.
        this.__BuildControl__control378(@__ctrl.MasterTableView);
        
        #line default
        #line hidden
#pragma warning restore 1702

        #line 11851 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        // Same pattern for GroupingSettings: the grid's existing settings object is passed in to
        // be configured in place.
        this.__BuildControl__control396(@__ctrl.GroupingSettings);
        
        #line default
        #line hidden
#pragma warning disable 1702

        #line 11853 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        // ClientSettings is also configured in place by __BuildControl__control397 rather than
        // replaced.
        this.__BuildControl__control397(@__ctrl.ClientSettings);
        
        #line default
        #line hidden
#pragma warning restore 1702

        #line 11859 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        // The existing FilterMenu is passed to __BuildControl__control400. This keeps its setup
        // next to the AllowFilteringByColumn switch above.
        this.__BuildControl__control400(@__ctrl.FilterMenu);
        
        #line default
        #line hidden
        
        #line 11825 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        // Runs only after every property and sub-object has been set. The two integers and the
        // flag are passed through unchanged; in this code, server controls pass false here and
        // literal fragments pass true.
        this.__PageInspector_SetTraceData(@__ctrl, null, 
                                73062,
                                4584,
                                false);
        // The caller receives the fully configured grid and is responsible for attaching it to a
        // parent.
        return @__ctrl;
    }
    
    /// <summary>
    /// Control __BuildControl__control402.
    /// </summary>
    /// <remarks>
    /// Auto-generated method.
    /// </remarks>
    [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
    private System.Web.UI.LiteralControl __BuildControl__control402() {
        // Produces the HTML that ends the browser extension tab. It closes the fieldset and the
        // div that the tab's earlier literals left open, adds two breaks, and indents for the
        // following markup.
        System.Web.UI.LiteralControl @__ctrl;
        
        #line 11912 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        // The text is written out as it stands. Because it closes tags opened by fragments earlier
        // in BrowserExtensionPage, it must remain that page's last child, directly after RadGrid1.
        @__ctrl = new System.Web.UI.LiteralControl("\r\n                                </fieldset>\r\n                                <br /><br />\r" +
                "\n                            </div>\r\n                        ");
        
        #line default
        #line hidden
        
        #line 11908 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        // The flag is true, as it is for every LiteralControl here.
        this.__PageInspector_SetTraceData(@__ctrl, null, 
                                77646,
                                153,
                                true);
        return @__ctrl;
    }
    
    /// <summary>
    /// BrowserExtensionPage control.
    /// </summary>
    /// <remarks>
    /// Auto-generated method.
    /// </remarks>
    [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
    private global::Telerik.Web.UI.RadPageView __BuildControlBrowserExtensionPage() {
        // Builds the browser extension tab as a RadPageView holding fifteen children in a fixed
        // order. Eight are literal fragments; the seven server controls between them are Div1,
        // BEAutoLogoutAfterClose, BEAutoLogoutIdle, BrowserSystemSettingsApplied, URL, AddButton
        // and RadGrid1. The RadGrid1 field stays null until this method runs, because the grid is
        // created only through this chain.
        global::Telerik.Web.UI.RadPageView @__ctrl;
        @__ctrl = new global::Telerik.Web.UI.RadPageView();
        // The page field is assigned first, so RadMultiPage1 and later page code can reach this
        // page view through BrowserExtensionPage.
        this.BrowserExtensionPage = @__ctrl;
        // Skin values are applied before the ID and children are set, consistent with the other
        // controls in this tree.
        @__ctrl.ApplyStyleSheetSkin(this);
        
        #line 9716 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        // This ID identifies the page view inside RadMultiPage1. Anything that selects this tab by
        // ID depends on the string.
        this.BrowserExtensionPage.ID = "BrowserExtensionPage";
        
        #line default
        #line hidden
#pragma warning disable 1591

        // The accessor is used to append children in markup order. Each AddParsedSubObject call
        // adds the next child after the previous one, so the sequence of calls below is the render
        // sequence.
        System.Web.UI.IParserAccessor @__parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
        
        #line default
        #line hidden
#pragma warning restore 1591
        
        #line 9718 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        global::System.Web.UI.LiteralControl __ctrl1;
        // Each child is fully built by its own method, including its nested children, before it is
        // attached here.
        __ctrl1 = this.__BuildControl__control364();
        
        #line default
        #line hidden
#pragma warning disable 1591
        // The first child is literal364, the opening markup for the tab. Moving it later would
        // leave the server controls that follow outside the HTML it opens.
        @__parser.AddParsedSubObject(__ctrl1);
        
        #line default
        #line hidden
#pragma warning restore 1591
        
        #line 9734 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        global::System.Web.UI.HtmlControls.HtmlGenericControl __ctrl2;
        // Div1 is an HtmlGenericControl placed directly after the opening literal.
        __ctrl2 = this.__BuildControlDiv1();
        
        #line default
        #line hidden
#pragma warning disable 1591
        @__parser.AddParsedSubObject(__ctrl2);
        
        #line default
        #line hidden
#pragma warning restore 1591
        
        #line 9750 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        global::System.Web.UI.LiteralControl __ctrl3;
        // Literal366 supplies the markup between Div1 and the radio button list that follows.
        __ctrl3 = this.__BuildControl__control366();
        
        #line default
        #line hidden
#pragma warning disable 1591
        @__parser.AddParsedSubObject(__ctrl3);
        
        #line default
        #line hidden
#pragma warning restore 1591
        
        #line 9794 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        global::System.Web.UI.WebControls.RadioButtonList __ctrl4;
        // BEAutoLogoutAfterClose is a RadioButtonList. Its method also assigns the matching page
        // field, so page code reads the user's choice from that field.
        __ctrl4 = this.__BuildControlBEAutoLogoutAfterClose();
        
        #line default
        #line hidden
#pragma warning disable 1591
        @__parser.AddParsedSubObject(__ctrl4);
        
        #line default
        #line hidden
#pragma warning restore 1591
        
        #line 9822 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        global::System.Web.UI.LiteralControl __ctrl5;
        // Literal370 separates the radio list from the BEAutoLogoutIdle text box.
        __ctrl5 = this.__BuildControl__control370();
        
        #line default
        #line hidden
#pragma warning disable 1591
        @__parser.AddParsedSubObject(__ctrl5);
        
        #line default
        #line hidden
#pragma warning restore 1591
        
        #line 9845 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        global::System.Web.UI.WebControls.TextBox __ctrl6;
        // BEAutoLogoutIdle is a TextBox created and published to its field by its own method.
        __ctrl6 = this.__BuildControlBEAutoLogoutIdle();
        
        #line default
        #line hidden
#pragma warning disable 1591
        @__parser.AddParsedSubObject(__ctrl6);
        
        #line default
        #line hidden
#pragma warning restore 1591
        
        #line 9861 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        global::System.Web.UI.LiteralControl __ctrl7;
        // Literal371 is the markup between the idle text box and BrowserSystemSettingsApplied.
        __ctrl7 = this.__BuildControl__control371();
        
        #line default
        #line hidden
#pragma warning disable 1591
        @__parser.AddParsedSubObject(__ctrl7);
        
        #line default
        #line hidden
#pragma warning restore 1591
        
        #line 9874 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        global::System.Web.UI.HtmlControls.HtmlGenericControl __ctrl8;
        // BrowserSystemSettingsApplied is an HtmlGenericControl, so it renders as a plain HTML
        // element that server code can still reach through its field.
        __ctrl8 = this.__BuildControlBrowserSystemSettingsApplied();
        
        #line default
        #line hidden
#pragma warning disable 1591
        @__parser.AddParsedSubObject(__ctrl8);
        
        #line default
        #line hidden
#pragma warning restore 1591
        
        #line 9886 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        global::System.Web.UI.LiteralControl __ctrl9;
        // Literal374 is the markup placed before the URL text box.
        __ctrl9 = this.__BuildControl__control374();
        
        #line default
        #line hidden
#pragma warning disable 1591
        @__parser.AddParsedSubObject(__ctrl9);
        
        #line default
        #line hidden
#pragma warning restore 1591
        
        #line 9906 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        global::System.Web.UI.WebControls.TextBox __ctrl10;
        // URL is a TextBox. Together with AddButton, which follows two children later, it sits
        // directly above the grid in the tab.
        __ctrl10 = this.__BuildControlURL();
        
        #line default
        #line hidden
#pragma warning disable 1591
        @__parser.AddParsedSubObject(__ctrl10);
        
        #line default
        #line hidden
#pragma warning restore 1591
        
        #line 9922 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        global::System.Web.UI.LiteralControl __ctrl11;
        // Literal375 separates the URL box from AddButton.
        __ctrl11 = this.__BuildControl__control375();
        
        #line default
        #line hidden
#pragma warning disable 1591
        @__parser.AddParsedSubObject(__ctrl11);
        
        #line default
        #line hidden
#pragma warning restore 1591
        
        #line 9934 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        global::System.Web.UI.WebControls.LinkButton __ctrl12;
        // AddButton is a LinkButton. Its click behaviour is configured in its own method, not
        // here.
        __ctrl12 = this.__BuildControlAddButton();
        
        #line default
        #line hidden
#pragma warning disable 1591
        @__parser.AddParsedSubObject(__ctrl12);
        
        #line default
        #line hidden
#pragma warning restore 1591
        
        #line 9944 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        global::System.Web.UI.LiteralControl __ctrl13;
        // Literal377 is the markup just before the grid, so the grid renders inside whatever that
        // fragment opens.
        __ctrl13 = this.__BuildControl__control377();
        
        #line default
        #line hidden
#pragma warning disable 1591
        @__parser.AddParsedSubObject(__ctrl13);
        
        #line default
        #line hidden
#pragma warning restore 1591
        
        #line 9960 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        global::Telerik.Web.UI.RadGrid __ctrl14;
        // This call is where the grid is created and RadGrid1 is assigned. It must come before
        // literal402, which closes the elements that contain the grid.
        __ctrl14 = this.__BuildControlRadGrid1();
        
        #line default
        #line hidden
#pragma warning disable 1591
        @__parser.AddParsedSubObject(__ctrl14);
        
        #line default
        #line hidden
#pragma warning restore 1591
        
        #line 9968 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        global::System.Web.UI.LiteralControl __ctrl15;
        // The closing fragment comes last. Dropping it or moving it before the grid would leave
        // the fieldset and div open for the next tab's markup.
        __ctrl15 = this.__BuildControl__control402();
        
        #line default
        #line hidden
#pragma warning disable 1591
        @__parser.AddParsedSubObject(__ctrl15);
        
        #line default
        #line hidden
#pragma warning restore 1591
        
        #line 9713 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        // Traces the finished page view after all fifteen children have been attached.
        this.__PageInspector_SetTraceData(@__ctrl, null, 
                                69717,
                                8104,
                                false);
        // Returned to RadMultiPage1, which attaches it as its twelfth child, after literal363.
        return @__ctrl;
    }
    
    /// <summary>
    /// Control __BuildControl__control403.
    /// </summary>
    /// <remarks>
    /// Auto-generated method.
    /// </remarks>
    [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
    private System.Web.UI.LiteralControl __BuildControl__control403() {
        // Provides the separator between the browser extension and remote session launcher page
        // views inside RadMultiPage1.
        System.Web.UI.LiteralControl @__ctrl;
        
        #line 9986 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        // Contains only whitespace and two HTML comments. It adds no visible output but keeps the
        // two tabs' markup apart in the rendered page.
        @__ctrl = new System.Web.UI.LiteralControl("\r\n\r\n                    <!-- End of Browser Extension Tab -->\r\n\r\n                        <!-- Beginn" +
                "ing of Remote Session Launcher Tab -->\r\n                        ");
        
        #line default
        #line hidden
        
        #line 9982 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        this.__PageInspector_SetTraceData(@__ctrl, null, 
                                77821,
                                164,
                                true);
        return @__ctrl;
    }
    
    /// <summary>
    /// Control __BuildControl__control404.
    /// </summary>
    /// <remarks>
    /// Auto-generated method.
    /// </remarks>
    [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
    private System.Web.UI.LiteralControl __BuildControl__control404() {
        // Opens the remote session launcher tab's content: a padded div, a short instruction
        // paragraph, and a fieldset with its legend.
        System.Web.UI.LiteralControl @__ctrl;
        
        #line 9991 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        // The div and fieldset opened here stay open across six later children until literal409
        // closes both. The two fragments must therefore stay paired, in this order, within
        // RemoteSessionLauncherPage.
        @__ctrl = new System.Web.UI.LiteralControl("\r\n                            <div style=\"padding: 10px;\">   \r\n\r\n              " +
                "                  Before using the Remote Session Launcher utility, you must gen" +
                "erate your own API Key here to use. Please refer to the <strong>\'Help\'</strong>" +
                " menu for full details on using this feature.<br /><br />\r\n\r\n                    " +
                "            <fieldset style=\"padding-left: 7px; padding-bottom: 10px;\">\r\n           " +
                "                     <legend>Remote Session Launcher API Key</legend>\r\n           " +
                "                         Please click on the \'Generate New Key button below to gene" +
                "rate your own API Key.<br /><br />\r\n                                    ");
        
        #line default
        #line hidden
        
        #line 9975 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        this.__PageInspector_SetTraceData(@__ctrl, null, 
                                78052,
                                640,
                                true);
        return @__ctrl;
    }
    
    /// <summary>
    /// Image4 control.
    /// </summary>
    /// <remarks>
    /// Auto-generated method.
    /// </remarks>
    [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
    private global::System.Web.UI.WebControls.Image __BuildControlImage4() {
        // Creates the small information icon placed right before the launcher installation note in
        // the remote session tab, and publishes it through the Image4 field.
        global::System.Web.UI.WebControls.Image @__ctrl;
        @__ctrl = new global::System.Web.UI.WebControls.Image();
        this.Image4 = @__ctrl;
        @__ctrl.ApplyStyleSheetSkin(this);
        
        #line 10003 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        this.Image4.ID = "Image4";
        
        #line default
        #line hidden
        
        #line 10004 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        // The leading ~ is resolved against the application root. The icon path therefore works
        // whether the site runs at the root or under a virtual directory.
        this.Image4.ImageUrl = "~/images/red-info-16.png";
        
        #line default
        #line hidden
        
        #line 10005 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        // AbsBottom lines up the bottom of the image with the bottom of the surrounding text, so
        // the 16-pixel icon sits level with the sentence after it.
        this.Image4.ImageAlign = System.Web.UI.WebControls.ImageAlign.AbsBottom;
        
        #line default
        #line hidden
        
        #line 10000 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        // Traced after its three properties are set, with the false flag used for server controls.
        this.__PageInspector_SetTraceData(@__ctrl, null, 
                                78692,
                                99,
                                false);
        return @__ctrl;
    }
    
    /// <summary>
    /// Control __BuildControl__control405.
    /// </summary>
    /// <remarks>
    /// Auto-generated method.
    /// </remarks>
    [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
    private System.Web.UI.LiteralControl __BuildControl__control405() {
        // Follows Image4 with the rest of the installation note, then opens a table, a row and a
        // first cell fixed at 65px wide.
        System.Web.UI.LiteralControl @__ctrl;
        
        #line 10011 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        // The non-breaking space at the start keeps a gap between the icon and the text. The
        // table, row and cell opened at the end are closed by literal406 and literal409.
        @__ctrl = new System.Web.UI.LiteralControl("&nbsp;You must also have the <a href=\"/remotesessionlauncher/passwordstat" +
                "elauncher.exe\" class=\"homeLink\">Passwordstate Remote Session Launcher</a> utilit" +
                "y installed on your PC to use this feature. \r\n                                  " +
                "  <br /><br />\r\n                                <table cellpadding=\"0\" cellspac" +
                "ing=\"0\">\r\n                                    <tr>\r\n                                 " +
                "       <td style=\"width: 65px;\">");
        
        #line default
        #line hidden
        
        #line 10008 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        this.__PageInspector_SetTraceData(@__ctrl, null, 
                                78791,
                                429,
                                true);
        return @__ctrl;
    }
    
    /// <summary>
    /// Label11 control.
    /// </summary>
    /// <remarks>
    /// Auto-generated method.
    /// </remarks>
    [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
    private global::System.Web.UI.WebControls.Label __BuildControlLabel11() {
        // Creates the caption label for the key field, which renders inside the 65px cell opened
        // by literal405.
        global::System.Web.UI.WebControls.Label @__ctrl;
        @__ctrl = new global::System.Web.UI.WebControls.Label();
        this.Label11 = @__ctrl;
        @__ctrl.ApplyStyleSheetSkin(this);
        
        #line 10022 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        this.Label11.ID = "Label11";
        
        #line default
        #line hidden
        
        #line 10023 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        // The caption is set through Text rather than as a child literal, unlike the link captions
        // in this code, which are added as child controls.
        this.Label11.Text = "API Key";
        
        #line default
        #line hidden
        
        #line 10019 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        this.__PageInspector_SetTraceData(@__ctrl, null, 
                                79220,
                                66,
                                false);
        return @__ctrl;
    }
    
    /// <summary>
    /// Control __BuildControl__control406.
    /// </summary>
    /// <remarks>
    /// Auto-generated method.
    /// </remarks>
    [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
    private System.Web.UI.LiteralControl __BuildControl__control406() {
        System.Web.UI.LiteralControl @__ctrl;
        
        #line 10028 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        // Closes the 65px caption cell and opens the second cell. That cell then receives the key
        // text box, literal407 and the generate button before literal409 ends it.
        @__ctrl = new System.Web.UI.LiteralControl("\r\n                                        </td>\r\n                           " +
                "             <td>");
        
        #line default
        #line hidden
        
        #line 10027 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        this.__PageInspector_SetTraceData(@__ctrl, null, 
                                79286,
                                93,
                                true);
        return @__ctrl;
    }
    
    /// <summary>
    /// RemoteSessionAPIKey control.
    /// </summary>
    /// <remarks>
    /// Auto-generated method.
    /// </remarks>
    [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
    private global::System.Web.UI.WebControls.TextBox __BuildControlRemoteSessionAPIKey() {
        // Creates the key text box and publishes it through RemoteSessionAPIKey. Only the ID and
        // width are set here, so as far as this method goes the box starts empty and editable.
        global::System.Web.UI.WebControls.TextBox @__ctrl;
        @__ctrl = new global::System.Web.UI.WebControls.TextBox();
        this.RemoteSessionAPIKey = @__ctrl;
        @__ctrl.ApplyStyleSheetSkin(this);
        
        #line 10033 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        this.RemoteSessionAPIKey.ID = "RemoteSessionAPIKey";
        
        #line default
        #line hidden
        
        #line 10034 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        // Unit(300D, Pixel) renders as a width of 300px. The D suffix makes the value a double,
        // which is what the Unit constructor takes.
        this.RemoteSessionAPIKey.Width = new System.Web.UI.WebControls.Unit(300D, System.Web.UI.WebControls.UnitType.Pixel);
        
        #line default
        #line hidden
        
        #line 10030 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        this.__PageInspector_SetTraceData(@__ctrl, null, 
                                79379,
                                81,
                                false);
        // Returned to RemoteSessionLauncherPage, which places it in the second table cell.
        return @__ctrl;
    }
    
    /// <summary>
    /// Control __BuildControl__control407.
    /// </summary>
    /// <remarks>
    /// Auto-generated method.
    /// </remarks>
    [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
    private System.Web.UI.LiteralControl __BuildControl__control407() {
        System.Web.UI.LiteralControl @__ctrl;
        
        #line 10040 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        // Only whitespace. It keeps the generate button on a separate source line of the rendered
        // HTML and has no visible effect beyond a space between the text box and the button.
        @__ctrl = new System.Web.UI.LiteralControl("\r\n                                                ");
        
        #line default
        #line hidden
        
        #line 10037 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        this.__PageInspector_SetTraceData(@__ctrl, null, 
                                79460,
                                50,
                                true);
        return @__ctrl;
    }
    
    /// <summary>
    /// Control __BuildControl__control408.
    /// </summary>
    /// <remarks>
    /// Auto-generated method.
    /// </remarks>
    [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
    private System.Web.UI.LiteralControl __BuildControl__control408() {
        System.Web.UI.LiteralControl @__ctrl;
        
        #line 10046 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        // The button's caption. It becomes the link text because GenerateNewKeyButton2 adds it as
        // a child control instead of setting its Text property.
        @__ctrl = new System.Web.UI.LiteralControl("Generate New Key");
        
        #line default
        #line hidden
        
        #line 10043 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        this.__PageInspector_SetTraceData(@__ctrl, null, 
                                79587,
                                16,
                                true);
        return @__ctrl;
    }
    
    /// <summary>
    /// GenerateNewKeyButton2 control.
    /// </summary>
    /// <remarks>
    /// Auto-generated method.
    /// </remarks>
    [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
    private global::System.Web.UI.WebControls.LinkButton __BuildControlGenerateNewKeyButton2() {
        // Creates the Generate New Key link button and publishes it through GenerateNewKeyButton2.
        // No OnClientClick is set, so unlike the two save links, a click starts a postback without
        // calling checkPageValid first.
        global::System.Web.UI.WebControls.LinkButton @__ctrl;
        @__ctrl = new global::System.Web.UI.WebControls.LinkButton();
        this.GenerateNewKeyButton2 = @__ctrl;
        @__ctrl.ApplyStyleSheetSkin(this);
        
        #line 10041 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        this.GenerateNewKeyButton2.ID = "GenerateNewKeyButton2";
        
        #line default
        #line hidden
        
        #line 10042 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        // stLink2 is the same CSS class used by SaveButton and SaveCloseButton, so all three links
        // share one style.
        this.GenerateNewKeyButton2.CssClass = "stLink2";
        
        #line default
        #line hidden
#pragma warning disable 1591

        // The caption is attached through the parser accessor, the same way the container controls
        // attach their children.
        System.Web.UI.IParserAccessor @__parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
        
        #line default
        #line hidden
#pragma warning restore 1591
        
        #line 10044 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        global::System.Web.UI.LiteralControl __ctrl1;
        // The caption literal is built first and then added as the link's only child.
        __ctrl1 = this.__BuildControl__control408();
        
        #line default
        #line hidden
#pragma warning disable 1591
        @__parser.AddParsedSubObject(__ctrl1);
        
        #line default
        #line hidden
#pragma warning restore 1591
        
        #line 10039 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        // Traced after the caption child has been attached.
        this.__PageInspector_SetTraceData(@__ctrl, null, 
                                79510,
                                110,
                                false);
        return @__ctrl;
    }
    
    /// <summary>
    /// Control __BuildControl__control409.
    /// </summary>
    /// <remarks>
    /// Auto-generated method.
    /// </remarks>
    [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
    private System.Web.UI.LiteralControl __BuildControl__control409() {
        System.Web.UI.LiteralControl @__ctrl;
        
        #line 10050 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        // Closes, in order, the second cell, the row and the table opened by literal405, then the
        // fieldset and padded div opened by literal404. It ends with two breaks.
        @__ctrl = new System.Web.UI.LiteralControl("\r\n                                        </td>\r\n                                " +
                "    </tr>\r\n                                </table>\r\n                          " +
                "      </fieldset>\r\n                                <br /><br />\r\n              " +
                "              </div>\r\n                        ");
        
        #line default
        #line hidden
        
        #line 10045 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        this.__PageInspector_SetTraceData(@__ctrl, null, 
                                79620,
                                285,
                                true);
        return @__ctrl;
    }
    
    /// <summary>
    /// RemoteSessionLauncherPage control.
    /// </summary>
    /// <remarks>
    /// Auto-generated method.
    /// </remarks>
    [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
    private global::Telerik.Web.UI.RadPageView __BuildControlRemoteSessionLauncherPage() {
        // Builds the remote session launcher tab as a RadPageView with nine children. Traced
        // through the HTML: literal404 opens a div and a fieldset; Image4 and literal405 open a
        // table, a row and a cell; Label11 fills that cell; literal406 starts a second cell; the
        // text box, literal407 and the button fill it; literal409 closes everything in reverse
        // order.
        global::Telerik.Web.UI.RadPageView @__ctrl;
        @__ctrl = new global::Telerik.Web.UI.RadPageView();
        // Assigned before configuration so the page view is reachable through
        // RemoteSessionLauncherPage as soon as this method returns.
        this.RemoteSessionLauncherPage = @__ctrl;
        @__ctrl.ApplyStyleSheetSkin(this);
        
        #line 10000 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        // This ID names the page view within RadMultiPage1.
        this.RemoteSessionLauncherPage.ID = "RemoteSessionLauncherPage";
        
        #line default
        #line hidden
#pragma warning disable 1591

        // Children are appended in call order through this accessor. The tag nesting described
        // above depends on that order being kept exactly.
        System.Web.UI.IParserAccessor @__parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
        
        #line default
        #line hidden
#pragma warning restore 1591
        
        #line 10002 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        global::System.Web.UI.LiteralControl __ctrl1;
        // Literal404 must be first because it opens the div and fieldset that all the following
        // children render inside.
        __ctrl1 = this.__BuildControl__control404();
        
        #line default
        #line hidden
#pragma warning disable 1591
        @__parser.AddParsedSubObject(__ctrl1);
        
        #line default
        #line hidden
#pragma warning restore 1591
        
        #line 10005 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        global::System.Web.UI.WebControls.Image __ctrl2;
        // The icon comes right after the instructions and right before the installation note that
        // starts in literal405.
        __ctrl2 = this.__BuildControlImage4();
        
        #line default
        #line hidden
#pragma warning disable 1591
        @__parser.AddParsedSubObject(__ctrl2);
        
        #line default
        #line hidden
#pragma warning restore 1591
        
        #line 10012 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        global::System.Web.UI.LiteralControl __ctrl3;
        // Literal405 opens the table structure that Label11 and the text box rely on.
        __ctrl3 = this.__BuildControl__control405();
        
        #line default
        #line hidden
#pragma warning disable 1591
        @__parser.AddParsedSubObject(__ctrl3);
        
        #line default
        #line hidden
#pragma warning restore 1591
        
        #line 10021 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        global::System.Web.UI.WebControls.Label __ctrl4;
        // Label11 goes into the first, 65px cell.
        __ctrl4 = this.__BuildControlLabel11();
        
        #line default
        #line hidden
#pragma warning disable 1591
        @__parser.AddParsedSubObject(__ctrl4);
        
        #line default
        #line hidden
#pragma warning restore 1591
        
        #line 10025 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        global::System.Web.UI.LiteralControl __ctrl5;
        // Literal406 switches from the caption cell to the input cell.
        __ctrl5 = this.__BuildControl__control406();
        
        #line default
        #line hidden
#pragma warning disable 1591
        @__parser.AddParsedSubObject(__ctrl5);
        
        #line default
        #line hidden
#pragma warning restore 1591
        
        #line 10029 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        global::System.Web.UI.WebControls.TextBox __ctrl6;
        // This call is where RemoteSessionAPIKey is created and assigned. The field is null until
        // RadMultiPage1 has built this tab.
        __ctrl6 = this.__BuildControlRemoteSessionAPIKey();
        
        #line default
        #line hidden
#pragma warning disable 1591
        @__parser.AddParsedSubObject(__ctrl6);
        
        #line default
        #line hidden
#pragma warning restore 1591
        
        #line 10036 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        global::System.Web.UI.LiteralControl __ctrl7;
        // A whitespace separator between the text box and the button.
        __ctrl7 = this.__BuildControl__control407();
        
        #line default
        #line hidden
#pragma warning disable 1591
        @__parser.AddParsedSubObject(__ctrl7);
        
        #line default
        #line hidden
#pragma warning restore 1591
        
        #line 10038 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        global::System.Web.UI.WebControls.LinkButton __ctrl8;
        // GenerateNewKeyButton2 is created and published here, inside the input cell.
        __ctrl8 = this.__BuildControlGenerateNewKeyButton2();
        
        #line default
        #line hidden
#pragma warning disable 1591
        @__parser.AddParsedSubObject(__ctrl8);
        
        #line default
        #line hidden
#pragma warning restore 1591
        
        #line 10048 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        global::System.Web.UI.LiteralControl __ctrl9;
        // The closing literal must be last. Moving it earlier would leave the fields after it
        // outside the fieldset and table.
        __ctrl9 = this.__BuildControl__control409();
        
        #line default
        #line hidden
#pragma warning disable 1591
        @__parser.AddParsedSubObject(__ctrl9);
        
        #line default
        #line hidden
#pragma warning restore 1591
        
        #line 9997 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        // Traced only after all nine children have been attached.
        this.__PageInspector_SetTraceData(@__ctrl, null, 
                                77985,
                                1942,
                                false);
        return @__ctrl;
    }
    
    /// <summary>
    /// Control __BuildControl__control410.
    /// </summary>
    /// <remarks>
    /// Auto-generated method.
    /// </remarks>
    [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
    private System.Web.UI.LiteralControl __BuildControl__control410() {
        System.Web.UI.LiteralControl @__ctrl;
        
        #line 10057 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        // Comes after the remote session launcher page view in RadMultiPage1. It holds only an
        // HTML comment and whitespace.
        @__ctrl = new System.Web.UI.LiteralControl("\r\n\r\n                        <!-- End of Remote Session Launcher Tab -->\r\n\r\n  " +
                "                      ");
        
        #line default
        #line hidden
        
        #line 10054 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        this.__PageInspector_SetTraceData(@__ctrl, null, 
                                79927,
                                99,
                                true);
        return @__ctrl;
    }
    
    /// <summary>
    /// RadMultiPage1 control.
    /// </summary>
    /// <remarks>
    /// Auto-generated method.
    /// </remarks>
    [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
    private global::Telerik.Web.UI.RadMultiPage __BuildControlRadMultiPage1() {
        // Builds the RadMultiPage that holds the preference tabs as page views. It adds fifteen
        // children: eight literal fragments interleaved with seven RadPageView instances, namely
        // HomePage, MiscellaneousPage, ColorThemePage, AuthenticationOptionsPage,
        // MobileAccessPage, BrowserExtensionPage and RemoteSessionLauncherPage.
        global::Telerik.Web.UI.RadMultiPage @__ctrl;
        @__ctrl = new global::Telerik.Web.UI.RadMultiPage();
        // Published through RadMultiPage1 before any child is built, so the field is set even
        // while the nested page views are still being constructed.
        this.RadMultiPage1 = @__ctrl;
        @__ctrl.ApplyStyleSheetSkin(this);
        
        #line 9539 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        this.RadMultiPage1.ID = "RadMultiPage1";
        
        #line default
        #line hidden
        
        #line 9541 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        // Index 0 selects the first page view. HomePage is the first RadPageView added below, so
        // it is the tab shown on first render unless other code changes SelectedIndex.
        this.RadMultiPage1.SelectedIndex = 0;
        
        #line default
        #line hidden
        
        #line 9547 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        // A fixed 1045px width. The save-button div that follows pads its content by 899px, which
        // leaves about 146px for the two links if the enclosing block has the same width.
        this.RadMultiPage1.Width = new System.Web.UI.WebControls.Unit(1045D, System.Web.UI.WebControls.UnitType.Pixel);
        
        #line default
        #line hidden
        
        #line 9548 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        // A 100% height is relative to the parent element, so it only has an effect when that
        // parent has a definite height.
        this.RadMultiPage1.Height = new System.Web.UI.WebControls.Unit(100D, System.Web.UI.WebControls.UnitType.Percentage);
        
        #line default
        #line hidden
        
        #line 9549 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        // multiPage is the CSS class hook for styling the tab container.
        this.RadMultiPage1.CssClass = "multiPage";
        
        #line default
        #line hidden
#pragma warning disable 1591

        // All page views and separator fragments go through this accessor, in tab order.
        System.Web.UI.IParserAccessor @__parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
        
        #line default
        #line hidden
#pragma warning restore 1591
        
        #line 9554 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        global::System.Web.UI.LiteralControl __ctrl1;
        // Literal102 opens the container's content before the first page view.
        __ctrl1 = this.__BuildControl__control102();
        
        #line default
        #line hidden
#pragma warning disable 1591
        @__parser.AddParsedSubObject(__ctrl1);
        
        #line default
        #line hidden
#pragma warning restore 1591
        
        #line 9575 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        global::Telerik.Web.UI.RadPageView __ctrl2;
        // HomePage is added as the first RadPageView. This is why SelectedIndex 0 shows it.
        __ctrl2 = this.__BuildControlHomePage();
        
        #line default
        #line hidden
#pragma warning disable 1591
        @__parser.AddParsedSubObject(__ctrl2);
        
        #line default
        #line hidden
#pragma warning restore 1591
        
        #line 9594 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        global::System.Web.UI.LiteralControl __ctrl3;
        __ctrl3 = this.__BuildControl__control120();
        
        #line default
        #line hidden
#pragma warning disable 1591
        @__parser.AddParsedSubObject(__ctrl3);
        
        #line default
        #line hidden
#pragma warning restore 1591
        
        #line 9596 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        global::Telerik.Web.UI.RadPageView __ctrl4;
        // Each further page view follows its own separator literal. Reordering them changes which
        // tab a given index selects.
        __ctrl4 = this.__BuildControlMiscellaneousPage();
        
        #line default
        #line hidden
#pragma warning disable 1591
        @__parser.AddParsedSubObject(__ctrl4);
        
        #line default
        #line hidden
#pragma warning restore 1591
        
        #line 9617 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        global::System.Web.UI.LiteralControl __ctrl5;
        __ctrl5 = this.__BuildControl__control205();
        
        #line default
        #line hidden
#pragma warning disable 1591
        @__parser.AddParsedSubObject(__ctrl5);
        
        #line default
        #line hidden
#pragma warning restore 1591
        
        #line 9619 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        global::Telerik.Web.UI.RadPageView __ctrl6;
        __ctrl6 = this.__BuildControlColorThemePage();
        
        #line default
        #line hidden
#pragma warning disable 1591
        @__parser.AddParsedSubObject(__ctrl6);
        
        #line default
        #line hidden
#pragma warning restore 1591
        
        #line 9630 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        global::System.Web.UI.LiteralControl __ctrl7;
        __ctrl7 = this.__BuildControl__control263();
        
        #line default
        #line hidden
#pragma warning disable 1591
        @__parser.AddParsedSubObject(__ctrl7);
        
        #line default
        #line hidden
#pragma warning restore 1591
        
        #line 9632 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        global::Telerik.Web.UI.RadPageView __ctrl8;
        // AuthenticationOptionsPage is the fourth page view, so it sits at index 3.
        __ctrl8 = this.__BuildControlAuthenticationOptionsPage();
        
        #line default
        #line hidden
#pragma warning disable 1591
        @__parser.AddParsedSubObject(__ctrl8);
        
        #line default
        #line hidden
#pragma warning restore 1591
        
        #line 9697 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        global::System.Web.UI.LiteralControl __ctrl9;
        __ctrl9 = this.__BuildControl__control345();
        
        #line default
        #line hidden
#pragma warning disable 1591
        @__parser.AddParsedSubObject(__ctrl9);
        
        #line default
        #line hidden
#pragma warning restore 1591
        
        #line 9699 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        global::Telerik.Web.UI.RadPageView __ctrl10;
        // MobileAccessPage comes fifth, at index 4.
        __ctrl10 = this.__BuildControlMobileAccessPage();
        
        #line default
        #line hidden
#pragma warning disable 1591
        @__parser.AddParsedSubObject(__ctrl10);
        
        #line default
        #line hidden
#pragma warning restore 1591
        
        #line 9710 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        global::System.Web.UI.LiteralControl __ctrl11;
        __ctrl11 = this.__BuildControl__control363();
        
        #line default
        #line hidden
#pragma warning disable 1591
        @__parser.AddParsedSubObject(__ctrl11);
        
        #line default
        #line hidden
#pragma warning restore 1591
        
        #line 9712 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        global::Telerik.Web.UI.RadPageView __ctrl12;
        // Building this page view also creates RadGrid1 and the browser extension inputs. None of
        // those fields is set before this call.
        __ctrl12 = this.__BuildControlBrowserExtensionPage();
        
        #line default
        #line hidden
#pragma warning disable 1591
        @__parser.AddParsedSubObject(__ctrl12);
        
        #line default
        #line hidden
#pragma warning restore 1591
        
        #line 9980 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        global::System.Web.UI.LiteralControl __ctrl13;
        __ctrl13 = this.__BuildControl__control403();
        
        #line default
        #line hidden
#pragma warning disable 1591
        @__parser.AddParsedSubObject(__ctrl13);
        
        #line default
        #line hidden
#pragma warning restore 1591
        
        #line 9995 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        global::Telerik.Web.UI.RadPageView __ctrl14;
        // The launcher page view is the seventh and last, at index 6. Creating it assigns Image4,
        // Label11, RemoteSessionAPIKey and GenerateNewKeyButton2.
        __ctrl14 = this.__BuildControlRemoteSessionLauncherPage();
        
        #line default
        #line hidden
#pragma warning disable 1591
        @__parser.AddParsedSubObject(__ctrl14);
        
        #line default
        #line hidden
#pragma warning restore 1591
        
        #line 10059 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        global::System.Web.UI.LiteralControl __ctrl15;
        // Literal410 closes the tab sequence with whitespace and an HTML comment.
        __ctrl15 = this.__BuildControl__control410();
        
        #line default
        #line hidden
#pragma warning disable 1591
        @__parser.AddParsedSubObject(__ctrl15);
        
        #line default
        #line hidden
#pragma warning restore 1591
        
        #line 9536 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        // Traced after all fifteen children are in place. The large length argument reflects the
        // many children it spans.
        this.__PageInspector_SetTraceData(@__ctrl, null, 
                                14384,
                                65665,
                                false);
        return @__ctrl;
    }
    
    /// <summary>
    /// Control __BuildControl__control411.
    /// </summary>
    /// <remarks>
    /// Auto-generated method.
    /// </remarks>
    [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
    private System.Web.UI.LiteralControl __BuildControl__control411() {
        System.Web.UI.LiteralControl @__ctrl;
        
        #line 10069 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        // Opens the div that holds the two save links. The 899px left padding pushes them to the
        // right, and nowrap keeps Save and Save & Close on one line.
        @__ctrl = new System.Web.UI.LiteralControl("\r\n     \r\n                <div style=\"padding-top:10px; padding-left: 899px; " +
                "white-space: nowrap !important;\">\r\n                    ");
        
        #line default
        #line hidden
        
        #line 10067 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        this.__PageInspector_SetTraceData(@__ctrl, null, 
                                80049,
                                131,
                                true);
        return @__ctrl;
    }
    
    /// <summary>
    /// Control __BuildControl__control412.
    /// </summary>
    /// <remarks>
    /// Auto-generated method.
    /// </remarks>
    [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
    private System.Web.UI.LiteralControl __BuildControl__control412() {
        System.Web.UI.LiteralControl @__ctrl;
        
        #line 10075 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        // The Save link's caption, added as the link's only child.
        @__ctrl = new System.Web.UI.LiteralControl("Save");
        
        #line default
        #line hidden
        
        #line 10072 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        this.__PageInspector_SetTraceData(@__ctrl, null, 
                                80286,
                                4,
                                true);
        return @__ctrl;
    }
    
    /// <summary>
    /// SaveButton control.
    /// </summary>
    /// <remarks>
    /// Auto-generated method.
    /// </remarks>
    [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
    private global::System.Web.UI.WebControls.LinkButton __BuildControlSaveButton() {
        // Creates the Save link and publishes it through SaveButton. Its client-side click returns
        // the result of checkPageValid, so when that function returns false the browser stops and
        // no postback is sent.
        global::System.Web.UI.WebControls.LinkButton @__ctrl;
        @__ctrl = new global::System.Web.UI.WebControls.LinkButton();
        this.SaveButton = @__ctrl;
        @__ctrl.ApplyStyleSheetSkin(this);
        
        #line 10070 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        this.SaveButton.ID = "SaveButton";
        
        #line default
        #line hidden
        
        #line 10071 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        // Shares the stLink2 class with the other links here.
        this.SaveButton.CssClass = "stLink2";
        
        #line default
        #line hidden
        
        #line 10073 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        // The return keyword is required. Without it, the value of checkPageValid would be
        // discarded and the postback would run even when the function reports the page as invalid.
        this.SaveButton.OnClientClick = "return checkPageValid()";
        
        #line default
        #line hidden
#pragma warning disable 1591

        System.Web.UI.IParserAccessor @__parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
        
        #line default
        #line hidden
#pragma warning restore 1591
        
        #line 10074 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        global::System.Web.UI.LiteralControl __ctrl1;
        // The caption literal is built and attached as the only child, so the text inside the link
        // is exactly "Save".
        __ctrl1 = this.__BuildControl__control412();
        
        #line default
        #line hidden
#pragma warning disable 1591
        @__parser.AddParsedSubObject(__ctrl1);
        
        #line default
        #line hidden
#pragma warning restore 1591
        
        #line 10068 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        // Traced after the caption has been attached.
        this.__PageInspector_SetTraceData(@__ctrl, null, 
                                80180,
                                127,
                                false);
        return @__ctrl;
    }
    
    /// <summary>
    /// Control __BuildControl__control413.
    /// </summary>
    /// <remarks>
    /// Auto-generated method.
    /// </remarks>
    [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
    private System.Web.UI.LiteralControl __BuildControl__control413() {
        System.Web.UI.LiteralControl @__ctrl;
        
        #line 10079 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        // Whitespace that separates the two save links in the rendered HTML.
        @__ctrl = new System.Web.UI.LiteralControl("\r\n                    ");
        
        #line default
        #line hidden
        
        #line 10078 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        this.__PageInspector_SetTraceData(@__ctrl, null, 
                                80307,
                                22,
                                true);
        return @__ctrl;
    }
    
    /// <summary>
    /// Control __BuildControl__control414.
    /// </summary>
    /// <remarks>
    /// Auto-generated method.
    /// </remarks>
    [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
    private System.Web.UI.LiteralControl __BuildControl__control414() {
        System.Web.UI.LiteralControl @__ctrl;
        
        #line 10082 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        // The literal text is written without HTML encoding, so the ampersand is emitted as a bare
        // character in the link text.
        @__ctrl = new System.Web.UI.LiteralControl("Save & Close");
        
        #line default
        #line hidden
        
        #line 10081 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        this.__PageInspector_SetTraceData(@__ctrl, null, 
                                80440,
                                12,
                                true);
        return @__ctrl;
    }
    
    /// <summary>
    /// SaveCloseButton control.
    /// </summary>
    /// <remarks>
    /// Auto-generated method.
    /// </remarks>
    [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
    private global::System.Web.UI.WebControls.LinkButton __BuildControlSaveCloseButton() {
        // Creates the Save & Close link through SaveCloseButton. Its setup matches SaveButton
        // apart from the ID and caption, so both links pass through the same checkPageValid check
        // before posting back.
        global::System.Web.UI.WebControls.LinkButton @__ctrl;
        @__ctrl = new global::System.Web.UI.WebControls.LinkButton();
        this.SaveCloseButton = @__ctrl;
        @__ctrl.ApplyStyleSheetSkin(this);
        
        #line 10080 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        this.SaveCloseButton.ID = "SaveCloseButton";
        
        #line default
        #line hidden
        
        #line 10081 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        this.SaveCloseButton.CssClass = "stLink2";
        
        #line default
        #line hidden
        
        #line 10083 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        // Same client gate as SaveButton: a false result from checkPageValid cancels the click.
        this.SaveCloseButton.OnClientClick = "return checkPageValid()";
        
        #line default
        #line hidden
#pragma warning disable 1591

        System.Web.UI.IParserAccessor @__parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
        
        #line default
        #line hidden
#pragma warning restore 1591
        
        #line 10084 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        global::System.Web.UI.LiteralControl __ctrl1;
        // The caption becomes the link's only child.
        __ctrl1 = this.__BuildControl__control414();
        
        #line default
        #line hidden
#pragma warning disable 1591
        @__parser.AddParsedSubObject(__ctrl1);
        
        #line default
        #line hidden
#pragma warning restore 1591
        
        #line 10077 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        // Traced after the caption child is attached.
        this.__PageInspector_SetTraceData(@__ctrl, null, 
                                80329,
                                140,
                                false);
        return @__ctrl;
    }
    
    /// <summary>
    /// Control __BuildControl__control415.
    /// </summary>
    /// <remarks>
    /// Auto-generated method.
    /// </remarks>
    [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
    private System.Web.UI.LiteralControl __BuildControl__control415() {
        System.Web.UI.LiteralControl @__ctrl;
        
        #line 10091 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        // Closes the save-link div and one more enclosing div, then indents for the validators
        // that follow.
        @__ctrl = new System.Web.UI.LiteralControl("\r\n                </div>\r\n            </div>\r\n\r\n        ");
        
        #line default
        #line hidden
        
        #line 10086 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        this.__PageInspector_SetTraceData(@__ctrl, null, 
                                80469,
                                56,
                                true);
        return @__ctrl;
    }
    
    /// <summary>
    /// RegularExpressionValidator1 control.
    /// </summary>
    /// <remarks>
    /// Auto-generated method.
    /// </remarks>
    [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
    private global::System.Web.UI.WebControls.RegularExpressionValidator __BuildControlRegularExpressionValidator1() {
        // Checks MobileMaxRecords as a positive whole number. Worked cases: "25" and "+7" pass;
        // "0", "007" and "-3" fail because the first digit must be 1 to 9; "12." and "12.00" pass
        // because an optional dot followed only by zeros is allowed; "12.5" fails. As with any
        // RegularExpressionValidator, an empty box counts as valid.
        global::System.Web.UI.WebControls.RegularExpressionValidator @__ctrl;
        @__ctrl = new global::System.Web.UI.WebControls.RegularExpressionValidator();
        this.RegularExpressionValidator1 = @__ctrl;
        @__ctrl.ApplyStyleSheetSkin(this);
        
        #line 10089 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        this.RegularExpressionValidator1.ID = "RegularExpressionValidator1";
        
        #line default
        #line hidden
        
        #line 10090 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        // The target is found by ID in the validator's naming container when validation runs.
        // Renaming the MobileMaxRecords text box breaks this link.
        this.RegularExpressionValidator1.ControlToValidate = "MobileMaxRecords";
        
        #line default
        #line hidden
        
        #line 10091 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        // With Display set to None, no error text is rendered beside the field. The ErrorMessage
        // is still recorded and can be shown by a validation summary.
        this.RegularExpressionValidator1.Display = System.Web.UI.WebControls.ValidatorDisplay.None;
        
        #line default
        #line hidden
        
        #line 10092 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        // The ^ and $ anchors force the whole value to match. The escaped dot matches a literal
        // period rather than any character.
        this.RegularExpressionValidator1.ValidationExpression = "^[+]?[1-9]\\d*\\.?[0]*$";
        
        #line default
        #line hidden
        
        #line 10093 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        // This message is the text that surfaces when the check fails, since nothing is rendered
        // inline.
        this.RegularExpressionValidator1.ErrorMessage = "Please enter a positive integer value for the number of search records to return";
        
        #line default
        #line hidden
        
        #line 10087 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        this.__PageInspector_SetTraceData(@__ctrl, null, 
                                80525,
                                306,
                                false);
        return @__ctrl;
    }
    
    /// <summary>
    /// Control __BuildControl__control416.
    /// </summary>
    /// <remarks>
    /// Auto-generated method.
    /// </remarks>
    [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
    private System.Web.UI.LiteralControl __BuildControl__control416() {
        System.Web.UI.LiteralControl @__ctrl;
        
        #line 10101 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        // Whitespace only, placed between validators.
        @__ctrl = new System.Web.UI.LiteralControl("\r\n        ");
        
        #line default
        #line hidden
        
        #line 10098 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        this.__PageInspector_SetTraceData(@__ctrl, null, 
                                80831,
                                10,
                                true);
        return @__ctrl;
    }
    
    /// <summary>
    /// RegularExpressionValidator2 control.
    /// </summary>
    /// <remarks>
    /// Auto-generated method.
    /// </remarks>
    [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
    private global::System.Web.UI.WebControls.RegularExpressionValidator __BuildControlRegularExpressionValidator2() {
        // Checks MobileAccessPin. Its first digit may be 0, so unlike the previous pattern it
        // accepts "0", "0000" and "0123". "+42" and "5.0" also pass, while "-1", "12a" and "1.5"
        // fail. An empty box counts as valid.
        global::System.Web.UI.WebControls.RegularExpressionValidator @__ctrl;
        @__ctrl = new global::System.Web.UI.WebControls.RegularExpressionValidator();
        this.RegularExpressionValidator2 = @__ctrl;
        @__ctrl.ApplyStyleSheetSkin(this);
        
        #line 10099 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        this.RegularExpressionValidator2.ID = "RegularExpressionValidator2";
        
        #line default
        #line hidden
        
        #line 10100 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        // Bound by ID to MobileAccessPin, resolved in the same naming container.
        this.RegularExpressionValidator2.ControlToValidate = "MobileAccessPin";
        
        #line default
        #line hidden
        
        #line 10101 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        this.RegularExpressionValidator2.Display = System.Web.UI.WebControls.ValidatorDisplay.None;
        
        #line default
        #line hidden
        
        #line 10102 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        // The only difference from RegularExpressionValidator1 is [0-9] instead of [1-9] for the
        // first digit. Leading zeros in the PIN are therefore kept acceptable.
        this.RegularExpressionValidator2.ValidationExpression = "^[+]?[0-9]\\d*\\.?[0]*$";
        
        #line default
        #line hidden
        
        #line 10103 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        this.RegularExpressionValidator2.ErrorMessage = "Please enter a positive integer value for the Mobile Pin Number";
        
        #line default
        #line hidden
        
        #line 10095 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        this.__PageInspector_SetTraceData(@__ctrl, null, 
                                80841,
                                288,
                                false);
        return @__ctrl;
    }
    
    /// <summary>
    /// Control __BuildControl__control417.
    /// </summary>
    /// <remarks>
    /// Auto-generated method.
    /// </remarks>
    [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
    private System.Web.UI.LiteralControl __BuildControl__control417() {
        System.Web.UI.LiteralControl @__ctrl;
        
        #line 10111 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        // Whitespace only, placed between validators.
        @__ctrl = new System.Web.UI.LiteralControl("\r\n        ");
        
        #line default
        #line hidden
        
        #line 10108 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        this.__PageInspector_SetTraceData(@__ctrl, null, 
                                81129,
                                10,
                                true);
        return @__ctrl;
    }
    
    /// <summary>
    /// RegularExpressionValidator3 control.
    /// </summary>
    /// <remarks>
    /// Auto-generated method.
    /// </remarks>
    [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
    private global::System.Web.UI.WebControls.RegularExpressionValidator __BuildControlRegularExpressionValidator3() {
        // Checks TOTPClockDrift with the pattern of one or more digits between word boundaries.
        // RegularExpressionValidator only accepts a match that starts at the first character and
        // covers the whole value. So "30" and "0" pass, "-30" fails because its match starts at
        // the second character, and "3.5" fails because the first match covers only "3".
        global::System.Web.UI.WebControls.RegularExpressionValidator @__ctrl;
        @__ctrl = new global::System.Web.UI.WebControls.RegularExpressionValidator();
        this.RegularExpressionValidator3 = @__ctrl;
        @__ctrl.ApplyStyleSheetSkin(this);
        
        #line 10109 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        this.RegularExpressionValidator3.ID = "RegularExpressionValidator3";
        
        #line default
        #line hidden
        
        #line 10110 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        // Bound by ID to TOTPClockDrift.
        this.RegularExpressionValidator3.ControlToValidate = "TOTPClockDrift";
        
        #line default
        #line hidden
        
        #line 10111 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        this.RegularExpressionValidator3.Display = System.Web.UI.WebControls.ValidatorDisplay.None;
        
        #line default
        #line hidden
        
        #line 10112 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        // The pattern has no ^ or $ anchors. The whole-value rule above is what makes it act like
        // an all-digits check.
        this.RegularExpressionValidator3.ValidationExpression = "\\b\\d+\\b";
        
        #line default
        #line hidden
        
        #line 10113 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        this.RegularExpressionValidator3.ErrorMessage = "Please enter a positive integer value for the TOTP Clock Drift setting";
        
        #line default
        #line hidden
        
        #line 10105 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        this.__PageInspector_SetTraceData(@__ctrl, null, 
                                81139,
                                280,
                                false);
        return @__ctrl;
    }
    
    /// <summary>
    /// Control __BuildControl__control418.
    /// </summary>
    /// <remarks>
    /// Auto-generated method.
    /// </remarks>
    [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
    private System.Web.UI.LiteralControl __BuildControl__control418() {
        System.Web.UI.LiteralControl @__ctrl;
        
        #line 10121 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        // Whitespace only, placed between validators.
        @__ctrl = new System.Web.UI.LiteralControl("\r\n        ");
        
        #line default
        #line hidden
        
        #line 10118 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        this.__PageInspector_SetTraceData(@__ctrl, null, 
                                81419,
                                10,
                                true);
        return @__ctrl;
    }
    
    /// <summary>
    /// RegularExpressionValidator4 control.
    /// </summary>
    /// <remarks>
    /// Auto-generated method.
    /// </remarks>
    [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
    private global::System.Web.UI.WebControls.RegularExpressionValidator __BuildControlRegularExpressionValidator4() {
        // Checks TOTPTimeStep with the same digits-only rule. "30" and "60" pass, an empty box
        // passes, and "30s" fails because the match covers only the first two characters.
        global::System.Web.UI.WebControls.RegularExpressionValidator @__ctrl;
        @__ctrl = new global::System.Web.UI.WebControls.RegularExpressionValidator();
        this.RegularExpressionValidator4 = @__ctrl;
        @__ctrl.ApplyStyleSheetSkin(this);
        
        #line 10119 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        this.RegularExpressionValidator4.ID = "RegularExpressionValidator4";
        
        #line default
        #line hidden
        
        #line 10120 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        // Bound by ID to TOTPTimeStep.
        this.RegularExpressionValidator4.ControlToValidate = "TOTPTimeStep";
        
        #line default
        #line hidden
        
        #line 10121 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        this.RegularExpressionValidator4.Display = System.Web.UI.WebControls.ValidatorDisplay.None;
        
        #line default
        #line hidden
        
        #line 10122 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        this.RegularExpressionValidator4.ValidationExpression = "\\b\\d+\\b";
        
        #line default
        #line hidden
        
        #line 10123 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        this.RegularExpressionValidator4.ErrorMessage = "Please enter a positive integer value for the TOTP Time Step setting";
        
        #line default
        #line hidden
        
        #line 10115 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        this.__PageInspector_SetTraceData(@__ctrl, null, 
                                81429,
                                276,
                                false);
        return @__ctrl;
    }
    
    /// <summary>
    /// Control __BuildControl__control419.
    /// </summary>
    /// <remarks>
    /// Auto-generated method.
    /// </remarks>
    [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
    private System.Web.UI.LiteralControl __BuildControl__control419() {
        System.Web.UI.LiteralControl @__ctrl;
        
        #line 10131 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        // Whitespace only, placed between validators.
        @__ctrl = new System.Web.UI.LiteralControl("\r\n        ");
        
        #line default
        #line hidden
        
        #line 10128 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        this.__PageInspector_SetTraceData(@__ctrl, null, 
                                81705,
                                10,
                                true);
        return @__ctrl;
    }
    
    /// <summary>
    /// RegularExpressionValidator5 control.
    /// </summary>
    /// <remarks>
    /// Auto-generated method.
    /// </remarks>
    [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
    private global::System.Web.UI.WebControls.RegularExpressionValidator __BuildControlRegularExpressionValidator5() {
        // Checks HOTPUserCounter with the same whole-value, digits-only rule. A counter such as
        // "12345" passes, and "12 345" fails because the first match ends at the space.
        global::System.Web.UI.WebControls.RegularExpressionValidator @__ctrl;
        @__ctrl = new global::System.Web.UI.WebControls.RegularExpressionValidator();
        this.RegularExpressionValidator5 = @__ctrl;
        @__ctrl.ApplyStyleSheetSkin(this);
        
        #line 10129 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        this.RegularExpressionValidator5.ID = "RegularExpressionValidator5";
        
        #line default
        #line hidden
        
        #line 10130 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        // Bound by ID to HOTPUserCounter.
        this.RegularExpressionValidator5.ControlToValidate = "HOTPUserCounter";
        
        #line default
        #line hidden
        
        #line 10131 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        this.RegularExpressionValidator5.Display = System.Web.UI.WebControls.ValidatorDisplay.None;
        
        #line default
        #line hidden
        
        #line 10132 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        // Identical pattern to RegularExpressionValidator3 and RegularExpressionValidator4, so a
        // change to the accepted number format here has to be mirrored there to keep the three
        // fields consistent.
        this.RegularExpressionValidator5.ValidationExpression = "\\b\\d+\\b";
        
        #line default
        #line hidden
        
        #line 10133 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        this.RegularExpressionValidator5.ErrorMessage = "Please enter a positive integer value for the HOTP Counter field";
        
        #line default
        #line hidden
        
        #line 10125 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        this.__PageInspector_SetTraceData(@__ctrl, null, 
                                81715,
                                275,
                                false);
        return @__ctrl;
    }
    
    /// <summary>
    /// Control __BuildControl__control420.
    /// </summary>
    /// <remarks>
    /// Auto-generated method.
    /// </remarks>
    [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
    private System.Web.UI.LiteralControl __BuildControl__control420() {
        System.Web.UI.LiteralControl @__ctrl;
        
        #line 10141 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        // Trailing whitespace after the last validator here.
        @__ctrl = new System.Web.UI.LiteralControl("\r\n        ");
        
        #line default
        #line hidden
        
        #line 10138 "D:\Websites\localhost\passwordstate5\secure\preferences\default.aspx"
        this.__PageInspector_SetTraceData(@__ctrl, null, 
                                81990,
                                10,
                                true);
        return @__ctrl;
    }
}

}
