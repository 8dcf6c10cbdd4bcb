/*
 * Builds the controls of the report settings tab of the add-report page and the first pieces of
 * the schedule tab that follows it. Each builder creates one server control or one fragment of
 * static HTML, stores named controls in the page's fields, sets fixed properties, and returns the
 * result. Container builders such as __BuildControlReportSettingsPage and __BuildControlWarningDiv
 * first call their child builders in document order and then attach the results with
 * AddParsedSubObject in that same order, so literal HTML and server controls interleave into one
 * markup stream. Radio lists get their items from helpers that fill the list's Items collection,
 * and each item has a display text and a string value. Most builders hand the finished control to
 * __PageInspector_SetTraceData just before returning it.
 */
using System.Security;
using System.Security.Permissions;
using System.ComponentModel;
using System.Diagnostics;
using System.Drawing;
using System.IO;
using System.Resources;
using System.Web;
using System.Web.Security.AntiXss;
using System.Web.SessionState;
using System.Web.UI;
using System.Web.UI.HtmlControls;
using System.Web.UI.WebControls;
using System.Web.UI.WebControls.WebParts;
using Telerik.Web.UI;
using dataconn;


namespace ASP
{
    public partial class reports_add_aspx : global::reports_add {
        
        /// <summary>
        /// Builds the EmailReportAs radio list, which sits just before the literal recommending CSV
        /// for large reports; DebuggerNonUserCode makes the debugger step over this method when
        /// only user code is debugged.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.RadioButtonList @__BuildControlEmailReportAs() {
            global::System.Web.UI.WebControls.RadioButtonList @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.RadioButtonList();
            // The page field is assigned before any property is set, so page code that reads
            // EmailReportAs gets this same instance, which __BuildControlReportSettingsPage later
            // adds to the tab.
            this.EmailReportAs = @__ctrl;
            // Applies the page's stylesheet theme skin for this control type; because it runs
            // before the assignments below, those explicit values replace any skin value for the
            // same property.
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "EmailReportAs";
            // With AutoPostBack on, every change of selection submits the form at once, so the
            // server handles the change without waiting for an explicit submit.
            @__ctrl.AutoPostBack = true;
            // Horizontal direction renders the items side by side in one row instead of one item
            // per row.
            @__ctrl.RepeatDirection = global::System.Web.UI.WebControls.RepeatDirection.Horizontal;
            // The items are added into the list's own Items collection rather than returned, the
            // same pattern that __BuildControl__control35 and __BuildControl__control39 use for
            // the report lists.
            this.__BuildControl__control24(@__ctrl.Items);
            // Passes the finished list and fixed values to the page's trace hook; nothing in these
            // builders reads those values back.
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, 10719, 421, false });
            return @__ctrl;
        }
        
        /// <summary>
        /// Static HTML placed after EmailReportAs. It closes the div around the list, adds the CSV
        /// hint in a floated div, ends that row, and opens the File Attachment Name row. It stops
        /// inside an open td that FileName fills next.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl @__BuildControl__control27() {
            global::System.Web.UI.LiteralControl @__ctrl;
            // The text is written out verbatim, line breaks and indentation included, so its
            // leading closing div tag only balances against a div opened before EmailReportAs in
            // the same tab.
            @__ctrl = new global::System.Web.UI.LiteralControl("\r\n" +
                    "                                                </div>\r\n" +
                    "                                                <div style=\"float: left; padding-top: 4px; padding-left: 10px;\">(CSV files are recommended if the report generates a lot of data)</div>\r\n" +
                    "                                            </td>\r\n" +
                    "                                        </tr>\r\n" +
                    "                                        <tr>\r\n" +
                    "                                            <td style=\"width: 150px; height: 30px;\">\r\n" +
                    "                                                <strong>File Attachment Name</strong> <span class=\"requiredField\">*</span>\r\n" +
                    "                                            </td>\r\n" +
                    "                                            <td style=\"width: 15px;\">:</td>\r\n" +
                    "                                            <td>\r\n" +
                    "                                                ");
            // Literal fragments go through the same trace hook as server controls, with their own
            // fixed values.
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, 11140, 823, true });
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the FileName text box for the attachment name row; the required-field star comes
        /// from the literal before it, not from this control.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.TextBox @__BuildControlFileName() {
            global::System.Web.UI.WebControls.TextBox @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.TextBox();
            this.FileName = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "FileName";
            // A Unit of 330 with UnitType.Pixel renders as a 330px width.
            @__ctrl.Width = new global::System.Web.UI.WebControls.Unit(330D, global::System.Web.UI.WebControls.UnitType.Pixel);
            // MaxLength is rendered as the HTML maxlength attribute, so the browser stops input at
            // 100 characters.
            @__ctrl.MaxLength = 100;
            // With AutoPostBack off, edits post no request; the typed value reaches the server
            // with the next form submit.
            @__ctrl.AutoPostBack = false;
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, 11963, 107, false });
            return @__ctrl;
        }
        
        /// <summary>
        /// Only whitespace between FileName and AppendDate, so both controls share the same table
        /// cell.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl @__BuildControl__control28() {
            global::System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new global::System.Web.UI.LiteralControl("\r\n                                                ");
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, 12070, 50, true });
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the AppendDate check box. It has no Text of its own; its caption is the plain
        /// text that starts the next literal, and clicking that text does not toggle the box
        /// because it is not a label element.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.CheckBox @__BuildControlAppendDate() {
            global::System.Web.UI.WebControls.CheckBox @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.CheckBox();
            this.AppendDate = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "AppendDate";
            // Checked = true is only the initial state; on postback the check box takes its state
            // from the posted form, so a box the user cleared stays cleared.
            @__ctrl.Checked = true;
            @__ctrl.AutoPostBack = false;
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, 12120, 83, false });
            return @__ctrl;
        }
        
        /// <summary>
        /// Finishes the AppendDate caption and row, then opens a row whose first two cells hold
        /// only non-breaking spaces, leaving the DoNotSendEmailNoResults check box aligned under
        /// the input column.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl @__BuildControl__control29() {
            global::System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new global::System.Web.UI.LiteralControl(" Append date to file name in format of YYYY-MM-DD.\r\n" +
                    "                                            </td>\r\n" +
                    "                                        </tr>\r\n" +
                    "                                         <tr>\r\n" +
                    "                                            <td style=\"width: 150px; height: 30px;\">\r\n" +
                    "                                                &nbsp;\r\n" +
                    "                                            </td>\r\n" +
                    "                                            <td style=\"width: 15px;\">&nbsp;</td>\r\n" +
                    "                                            <td>\r\n" +
                    "                                                ");
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, 12203, 570, true });
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the DoNotSendEmailNoResults check box, checked on first render; as with
        /// AppendDate, the caption is plain text in the next literal.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.CheckBox @__BuildControlDoNotSendEmailNoResults() {
            global::System.Web.UI.WebControls.CheckBox @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.CheckBox();
            this.DoNotSendEmailNoResults = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "DoNotSendEmailNoResults";
            @__ctrl.Checked = true;
            @__ctrl.AutoPostBack = false;
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, 12773, 96, false });
            return @__ctrl;
        }
        
        /// <summary>
        /// Closes the last settings row, the settings table and its fieldset, then adds a line
        /// break; WarningDiv is attached directly after this text.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl @__BuildControl__control30() {
            global::System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new global::System.Web.UI.LiteralControl(" Do not send report if it produces no results.\r\n" +
                    "                                            </td>\r\n" +
                    "                                        </tr>\r\n" +
                    "                                    </table>\r\n" +
                    "\r\n" +
                    "                                    </fieldset>\r\n" +
                    "                                    <br />\r\n" +
                    "                                    ");
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, 12869, 323, true });
            return @__ctrl;
        }
        
        /// <summary>
        /// First child of WarningDiv: opens a one-row table whose first cell is 20px wide and
        /// top-aligned to hold the warning icon.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl @__BuildControl__control31() {
            global::System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new global::System.Web.UI.LiteralControl("\r\n" +
                    "                                        <table cellpadding=\"0\" cellspacing=\"0\" border=\"0\">\r\n" +
                    "                                            <tr>\r\n" +
                    "                                                <td style=\"vertical-align: top; width: 20px;\">\r\n" +
                    "                                                    ");
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, 13244, 292, true });
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the warning icon. The ~/ prefix in ImageUrl is resolved against the application
        /// root when rendered, so the path does not depend on this page's folder.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.Image @__BuildControlWarningImage() {
            global::System.Web.UI.WebControls.Image @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.Image();
            this.WarningImage = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "WarningImage";
            @__ctrl.ImageUrl = "~/images/red-info-16.png";
            // AbsBottom aligns the image's bottom with the bottom of the line, keeping the icon
            // level with the label text.
            @__ctrl.ImageAlign = global::System.Web.UI.WebControls.ImageAlign.AbsBottom;
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, 13536, 105, false });
            return @__ctrl;
        }
        
        /// <summary>
        /// Closes the icon cell and opens the top-aligned text cell that WarningLabel fills.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl @__BuildControl__control32() {
            global::System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new global::System.Web.UI.LiteralControl("</td>\r\n" +
                    "                                                <td style=\"vertical-align: top;\">\r\n" +
                    "                                                    ");
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, 13641, 142, true });
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds WarningLabel with fixed text about the Security Administrator role; it is only
        /// seen when WarningDiv is made visible, and page code can change Text through the
        /// WarningLabel field before that.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.Label @__BuildControlWarningLabel() {
            global::System.Web.UI.WebControls.Label @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.Label();
            this.WarningLabel = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "WarningLabel";
            @__ctrl.Text = "You do not have the required Security Administrator role(s) to select one" +
                " or more of the Security Admin Reports.";
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, 13783, 176, false });
            return @__ctrl;
        }
        
        /// <summary>
        /// Closes the text cell, row and table opened by __BuildControl__control31, then adds a
        /// line break.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl @__BuildControl__control33() {
            global::System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new global::System.Web.UI.LiteralControl("</td>\r\n" +
                    "                                            </tr>\r\n" +
                    "                                        </table>\r\n" +
                    "                                        <br />\r\n" +
                    "                                    ");
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, 13959, 192, true });
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds WarningDiv, a server-side div that wraps the icon and label in their small table.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.HtmlControls.HtmlGenericControl @__BuildControlWarningDiv() {
            global::System.Web.UI.HtmlControls.HtmlGenericControl @__ctrl;
            @__ctrl = new global::System.Web.UI.HtmlControls.HtmlGenericControl("div");
            this.WarningDiv = @__ctrl;
            @__ctrl.ID = "WarningDiv";
            // Visible = false keeps the div and all of its children out of the output until page
            // code sets it to true; the children are still built and their fields assigned, so
            // they can be changed while hidden.
            @__ctrl.Visible = false;
            // Children are built and then added in the same order: fragment 31 opens table, row
            // and cell, the image follows, fragment 32 switches cells, the label follows, and
            // fragment 33 closes everything. Swapping any two Add calls would leave the table tags
            // unbalanced.
            global::System.Web.UI.LiteralControl __parser1 = this.__BuildControl__control31();
            global::System.Web.UI.WebControls.Image __parser2 = this.__BuildControlWarningImage();
            global::System.Web.UI.LiteralControl __parser3 = this.__BuildControl__control32();
            global::System.Web.UI.WebControls.Label __parser4 = this.__BuildControlWarningLabel();
            global::System.Web.UI.LiteralControl __parser5 = this.__BuildControl__control33();
            // AddParsedSubObject through IParserAccessor appends each child to the div's Controls
            // collection, and children render in the order they were appended.
            global::System.Web.UI.IParserAccessor __parser6 = ((global::System.Web.UI.IParserAccessor)(@__ctrl));
            __parser6.AddParsedSubObject(__parser1);
            __parser6.AddParsedSubObject(__parser2);
            __parser6.AddParsedSubObject(__parser3);
            __parser6.AddParsedSubObject(__parser4);
            __parser6.AddParsedSubObject(__parser5);
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, 13192, 965, false });
            return @__ctrl;
        }
        
        /// <summary>
        /// Opens the full-width table under the warning, the AvailableReports div in the left
        /// column, and the General User Reports fieldset, ending inside the padded div where
        /// GeneralUsersReports goes.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl @__BuildControl__control34() {
            global::System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new global::System.Web.UI.LiteralControl("\r\n" +
                    "                                    <table style=\"width: 100%;\">\r\n" +
                    "                                        <tr>\r\n" +
                    "                                            <td valign=\"top\">\r\n" +
                    "                                                <div id=\"AvailableReports\">\r\n" +
                    "                                                    <fieldset style=\"width: 280px;\">\r\n" +
                    "                                                        <legend>General User Reports</legend>\r\n" +
                    "                                                        <div style=\"padding: 5px;\">\r\n" +
                    "                                                            ");
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, 14157, 580, true });
            return @__ctrl;
        }
        
        /// <summary>
        /// First general report item; the Text is what the user sees and the Value, a string, is
        /// what SelectedValue returns when this item is picked.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.ListItem @__BuildControl__control36() {
            global::System.Web.UI.WebControls.ListItem @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.ListItem();
            #line 260 "add.aspx"
            @__ctrl.Text = "Expiring Passwords";
            
            #line default
            #line hidden
            #line 261 "add.aspx"
            @__ctrl.Value = "0";
            
            #line default
            #line hidden
            return @__ctrl;
        }
        
        /// <summary>
        /// Second general report item with value "1". The admin list has an item with the same text
        /// but value "2", so only the value tells the two apart once selected.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.ListItem @__BuildControl__control37() {
            global::System.Web.UI.WebControls.ListItem @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.ListItem();
            #line 264 "add.aspx"
            @__ctrl.Text = "Custom Auditing Report";
            
            #line default
            #line hidden
            #line 265 "add.aspx"
            @__ctrl.Value = "1";
            
            #line default
            #line hidden
            return @__ctrl;
        }
        
        /// <summary>
        /// Fills the general report list in display order, so index 0 has value "0" and index 1 has
        /// value "1"; in this list index and value happen to match.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control35(global::System.Web.UI.WebControls.ListItemCollection @__ctrl) {
            global::System.Web.UI.WebControls.ListItem __ctrl1;
            __ctrl1 = this.__BuildControl__control36();
            @__ctrl.Add(__ctrl1);
            __ctrl1 = this.__BuildControl__control37();
            @__ctrl.Add(__ctrl1);
        }
        
        /// <summary>
        /// Builds GeneralUsersReports. It is a separate RadioButtonList from SecurityAdminsReports,
        /// so the browser treats them as two radio groups and a selection in one does not clear the
        /// other.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.RadioButtonList @__BuildControlGeneralUsersReports() {
            global::System.Web.UI.WebControls.RadioButtonList @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.RadioButtonList();
            this.GeneralUsersReports = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "GeneralUsersReports";
            // AutoPostBack sends each selection to the server at once.
            @__ctrl.AutoPostBack = true;
            this.__BuildControl__control35(@__ctrl.Items);
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, 14737, 431, false });
            return @__ctrl;
        }
        
        /// <summary>
        /// Closes the General User Reports fieldset, adds a break, and opens the Security Admin
        /// Reports fieldset with its padded div for SecurityAdminsReports.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl @__BuildControl__control38() {
            global::System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new global::System.Web.UI.LiteralControl("\r\n" +
                    "                                                        </div>\r\n" +
                    "                                                    </fieldset>\r\n" +
                    "                                                    <br />\r\n" +
                    "                                                    <fieldset style=\"width: 280px;\">\r\n" +
                    "                                                        <legend>Security Admin Reports</legend>\r\n" +
                    "                                                        <div style=\"padding: 5px;\">\r\n" +
                    "                                                            ");
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, 15168, 519, true });
            return @__ctrl;
        }
        
        /// <summary>
        /// First admin report item; it shares its text with the general list's value "1" item but
        /// carries value "2".
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.ListItem @__BuildControl__control40() {
            global::System.Web.UI.WebControls.ListItem @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.ListItem();
            #line 282 "add.aspx"
            @__ctrl.Text = "Custom Auditing Report";
            
            #line default
            #line hidden
            #line 283 "add.aspx"
            @__ctrl.Value = "2";
            
            #line default
            #line hidden
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.ListItem @__BuildControl__control41() {
            global::System.Web.UI.WebControls.ListItem @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.ListItem();
            #line 284 "add.aspx"
            @__ctrl.Text = "Audit Records - General";
            
            #line default
            #line hidden
            #line 285 "add.aspx"
            @__ctrl.Value = "3";
            
            #line default
            #line hidden
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.ListItem @__BuildControl__control42() {
            global::System.Web.UI.WebControls.ListItem @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.ListItem();
            #line 286 "add.aspx"
            @__ctrl.Text = "Audit Records - Passwords";
            
            #line default
            #line hidden
            #line 287 "add.aspx"
            @__ctrl.Value = "4";
            
            #line default
            #line hidden
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.ListItem @__BuildControl__control43() {
            global::System.Web.UI.WebControls.ListItem @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.ListItem();
            #line 288 "add.aspx"
            @__ctrl.Text = "Password List Permissions";
            
            #line default
            #line hidden
            #line 289 "add.aspx"
            @__ctrl.Value = "5";
            
            #line default
            #line hidden
            return @__ctrl;
        }
        
        /// <summary>
        /// This item has value "14" but is added fifth, between values "5" and "6"; the position in
        /// the list comes from the order of Add calls in __BuildControl__control39, not from the
        /// value.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.ListItem @__BuildControl__control44() {
            global::System.Web.UI.WebControls.ListItem @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.ListItem();
            #line 290 "add.aspx"
            @__ctrl.Text = "Password Last Updated Report";
            
            #line default
            #line hidden
            #line 291 "add.aspx"
            @__ctrl.Value = "14";
            
            #line default
            #line hidden
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.ListItem @__BuildControl__control45() {
            global::System.Web.UI.WebControls.ListItem @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.ListItem();
            #line 292 "add.aspx"
            @__ctrl.Text = "Password Reuse Report";
            
            #line default
            #line hidden
            #line 293 "add.aspx"
            @__ctrl.Value = "6";
            
            #line default
            #line hidden
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.ListItem @__BuildControl__control46() {
            global::System.Web.UI.WebControls.ListItem @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.ListItem();
            #line 294 "add.aspx"
            @__ctrl.Text = "Aged Password Report";
            
            #line default
            #line hidden
            #line 295 "add.aspx"
            @__ctrl.Value = "7";
            
            #line default
            #line hidden
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.ListItem @__BuildControl__control47() {
            global::System.Web.UI.WebControls.ListItem @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.ListItem();
            #line 296 "add.aspx"
            @__ctrl.Text = "Enumerated Password Permissions";
            
            #line default
            #line hidden
            #line 297 "add.aspx"
            @__ctrl.Value = "8";
            
            #line default
            #line hidden
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.ListItem @__BuildControl__control48() {
            global::System.Web.UI.WebControls.ListItem @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.ListItem();
            #line 298 "add.aspx"
            @__ctrl.Text = "Password Strength Compliance Report";
            
            #line default
            #line hidden
            #line 299 "add.aspx"
            @__ctrl.Value = "9";
            
            #line default
            #line hidden
            return @__ctrl;
        }
        
        /// <summary>
        /// Value "12" is added before the items with values "10" and "11", so value order and
        /// display order differ here too.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.ListItem @__BuildControl__control49() {
            global::System.Web.UI.WebControls.ListItem @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.ListItem();
            #line 300 "add.aspx"
            @__ctrl.Text = "Security Administrators";
            
            #line default
            #line hidden
            #line 301 "add.aspx"
            @__ctrl.Value = "12";
            
            #line default
            #line hidden
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.ListItem @__BuildControl__control50() {
            global::System.Web.UI.WebControls.ListItem @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.ListItem();
            #line 302 "add.aspx"
            @__ctrl.Text = "Security Group Membership";
            
            #line default
            #line hidden
            #line 303 "add.aspx"
            @__ctrl.Value = "10";
            
            #line default
            #line hidden
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.ListItem @__BuildControl__control51() {
            global::System.Web.UI.WebControls.ListItem @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.ListItem();
            #line 304 "add.aspx"
            @__ctrl.Text = "User Accounts";
            
            #line default
            #line hidden
            #line 305 "add.aspx"
            @__ctrl.Value = "11";
            
            #line default
            #line hidden
            return @__ctrl;
        }
        
        /// <summary>
        /// Adds the twelve admin items; in display order their values are 2, 3, 4, 5, 14, 6, 7, 8,
        /// 9, 12, 10, 11. Index and value therefore differ: picking Password Reuse Report gives
        /// SelectedIndex 5 but SelectedValue "6", so code must use the one it expects.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control39(global::System.Web.UI.WebControls.ListItemCollection @__ctrl) {
            global::System.Web.UI.WebControls.ListItem __ctrl1;
            __ctrl1 = this.__BuildControl__control40();
            @__ctrl.Add(__ctrl1);
            __ctrl1 = this.__BuildControl__control41();
            @__ctrl.Add(__ctrl1);
            __ctrl1 = this.__BuildControl__control42();
            @__ctrl.Add(__ctrl1);
            __ctrl1 = this.__BuildControl__control43();
            @__ctrl.Add(__ctrl1);
            __ctrl1 = this.__BuildControl__control44();
            @__ctrl.Add(__ctrl1);
            __ctrl1 = this.__BuildControl__control45();
            @__ctrl.Add(__ctrl1);
            __ctrl1 = this.__BuildControl__control46();
            @__ctrl.Add(__ctrl1);
            __ctrl1 = this.__BuildControl__control47();
            @__ctrl.Add(__ctrl1);
            __ctrl1 = this.__BuildControl__control48();
            @__ctrl.Add(__ctrl1);
            __ctrl1 = this.__BuildControl__control49();
            @__ctrl.Add(__ctrl1);
            __ctrl1 = this.__BuildControl__control50();
            @__ctrl.Add(__ctrl1);
            __ctrl1 = this.__BuildControl__control51();
            @__ctrl.Add(__ctrl1);
        }
        
        /// <summary>
        /// Builds SecurityAdminsReports; its items come from __BuildControl__control39 and each
        /// selection change posts back at once.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.RadioButtonList @__BuildControlSecurityAdminsReports() {
            global::System.Web.UI.WebControls.RadioButtonList @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.RadioButtonList();
            this.SecurityAdminsReports = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "SecurityAdminsReports";
            @__ctrl.AutoPostBack = true;
            this.__BuildControl__control39(@__ctrl.Items);
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, 15687, 1818, false });
            return @__ctrl;
        }
        
        /// <summary>
        /// Closes the admin fieldset and the left column, adds a spacer cell styled by class
        /// style7, and opens the right column with the fixed-size Report Description fieldset.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl @__BuildControl__control52() {
            global::System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new global::System.Web.UI.LiteralControl("\r\n" +
                    "                                                        </div>\r\n" +
                    "                                                    </fieldset>\r\n" +
                    "                                                </div>\r\n" +
                    "                                            </td>\r\n" +
                    "                                            <td class=\"style7\">&nbsp;</td>\r\n" +
                    "                                            <td valign=\"top\">\r\n" +
                    "                                                <div>\r\n" +
                    "                                                    <fieldset style=\"width: 550px; height: 440px;\">\r\n" +
                    "                                                        <legend>Report Description</legend>\r\n" +
                    "                                                        ");
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, 17505, 682, true });
            return @__ctrl;
        }
        
        /// <summary>
        /// Default help text asking the user to pick a report on the left; it is the only content
        /// of ReportDescriptionHelp.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl @__BuildControl__control53() {
            global::System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new global::System.Web.UI.LiteralControl("\r\n" +
                    "                                                            Please select one of the available reports on the left to see a description of what the report provides.<br />\r\n" +
                    "                                                            <br />\r\n" +
                    "                                                        ");
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, 18270, 298, true });
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the ReportDescriptionHelp div; being a server control with a field, its content
        /// or visibility can be changed from page code.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.HtmlControls.HtmlGenericControl @__BuildControlReportDescriptionHelp() {
            global::System.Web.UI.HtmlControls.HtmlGenericControl @__ctrl;
            @__ctrl = new global::System.Web.UI.HtmlControls.HtmlGenericControl("div");
            this.ReportDescriptionHelp = @__ctrl;
            @__ctrl.ID = "ReportDescriptionHelp";
            // The padding is written as a raw style attribute through the Attributes collection
            // and rendered as given.
            @__ctrl.Attributes.Add("style", "padding: 10px 5px 10px 5px;");
            global::System.Web.UI.LiteralControl __parser1 = this.__BuildControl__control53();
            global::System.Web.UI.IParserAccessor __parser2 = ((global::System.Web.UI.IParserAccessor)(@__ctrl));
            __parser2.AddParsedSubObject(__parser1);
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, 18187, 387, false });
            return @__ctrl;
        }
        
        /// <summary>
        /// Closes the description fieldset, the right column, the row, the two-column table and the
        /// tab's outer div; it is the last child of ReportSettingsPage.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl @__BuildControl__control54() {
            global::System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new global::System.Web.UI.LiteralControl("\r\n" +
                    "                                                        <br />\r\n" +
                    "                                                    </fieldset>\r\n" +
                    "                                                </div>\r\n" +
                    "                                            </td>\r\n" +
                    "                                        </tr>\r\n" +
                    "                                    </table>\r\n" +
                    "                                </div>\r\n" +
                    "                            ");
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, 18574, 399, true });
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds ReportSettingsPage, the Telerik RadPageView that holds the whole settings tab,
        /// from twenty-three children.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadPageView @__BuildControlReportSettingsPage() {
            Telerik.Web.UI.RadPageView @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadPageView();
            this.ReportSettingsPage = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "ReportSettingsPage";
            // All twenty-three children are built first in document order: the settings form with
            // name, description, CC addresses, attachment format, file name and the two check
            // boxes, then WarningDiv, the two report lists, and the description panel.
            global::System.Web.UI.LiteralControl __parser1 = this.__BuildControl__control20();
            global::System.Web.UI.WebControls.TextBox __parser2 = this.__BuildControlReportName();
            global::System.Web.UI.LiteralControl __parser3 = this.__BuildControl__control21();
            global::System.Web.UI.WebControls.TextBox __parser4 = this.__BuildControlReportDescription();
            global::System.Web.UI.LiteralControl __parser5 = this.__BuildControl__control22();
            global::System.Web.UI.WebControls.TextBox __parser6 = this.__BuildControlCCEmailAddresses();
            global::System.Web.UI.LiteralControl __parser7 = this.__BuildControl__control23();
            global::System.Web.UI.WebControls.RadioButtonList __parser8 = this.__BuildControlEmailReportAs();
            global::System.Web.UI.LiteralControl __parser9 = this.__BuildControl__control27();
            global::System.Web.UI.WebControls.TextBox __parser10 = this.__BuildControlFileName();
            global::System.Web.UI.LiteralControl __parser11 = this.__BuildControl__control28();
            global::System.Web.UI.WebControls.CheckBox __parser12 = this.__BuildControlAppendDate();
            global::System.Web.UI.LiteralControl __parser13 = this.__BuildControl__control29();
            global::System.Web.UI.WebControls.CheckBox __parser14 = this.__BuildControlDoNotSendEmailNoResults();
            global::System.Web.UI.LiteralControl __parser15 = this.__BuildControl__control30();
            global::System.Web.UI.HtmlControls.HtmlGenericControl __parser16 = this.__BuildControlWarningDiv();
            global::System.Web.UI.LiteralControl __parser17 = this.__BuildControl__control34();
            global::System.Web.UI.WebControls.RadioButtonList __parser18 = this.__BuildControlGeneralUsersReports();
            global::System.Web.UI.LiteralControl __parser19 = this.__BuildControl__control38();
            global::System.Web.UI.WebControls.RadioButtonList __parser20 = this.__BuildControlSecurityAdminsReports();
            global::System.Web.UI.LiteralControl __parser21 = this.__BuildControl__control52();
            global::System.Web.UI.HtmlControls.HtmlGenericControl __parser22 = this.__BuildControlReportDescriptionHelp();
            global::System.Web.UI.LiteralControl __parser23 = this.__BuildControl__control54();
            // Children must be added in build order, because the fragments by themselves are not
            // balanced HTML; for example fragment 27 begins by closing a div that fragment 23
            // opened before EmailReportAs.
            global::System.Web.UI.IParserAccessor __parser24 = ((global::System.Web.UI.IParserAccessor)(@__ctrl));
            __parser24.AddParsedSubObject(__parser1);
            __parser24.AddParsedSubObject(__parser2);
            __parser24.AddParsedSubObject(__parser3);
            __parser24.AddParsedSubObject(__parser4);
            __parser24.AddParsedSubObject(__parser5);
            __parser24.AddParsedSubObject(__parser6);
            __parser24.AddParsedSubObject(__parser7);
            __parser24.AddParsedSubObject(__parser8);
            __parser24.AddParsedSubObject(__parser9);
            __parser24.AddParsedSubObject(__parser10);
            __parser24.AddParsedSubObject(__parser11);
            __parser24.AddParsedSubObject(__parser12);
            __parser24.AddParsedSubObject(__parser13);
            __parser24.AddParsedSubObject(__parser14);
            __parser24.AddParsedSubObject(__parser15);
            __parser24.AddParsedSubObject(__parser16);
            __parser24.AddParsedSubObject(__parser17);
            __parser24.AddParsedSubObject(__parser18);
            __parser24.AddParsedSubObject(__parser19);
            __parser24.AddParsedSubObject(__parser20);
            __parser24.AddParsedSubObject(__parser21);
            __parser24.AddParsedSubObject(__parser22);
            __parser24.AddParsedSubObject(__parser23);
            // Gives the fully built tab to the trace hook, after all of its children have been
            // attached.
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, 7479, 11516, false });
            return @__ctrl;
        }
        
        /// <summary>
        /// The text is two HTML comments that reach the browser unchanged, marking where the
        /// settings tab ends and the schedule tab begins in the page source.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl @__BuildControl__control55() {
            global::System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new global::System.Web.UI.LiteralControl("\r\n\r\n" +
                    "                            <!-- End of Report Settings Tab -->\r\n\r\n" +
                    "                            <!-- Beginning of Schedule Tab -->\r\n" +
                    "                            ");
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, 18995, 163, true });
            return @__ctrl;
        }
        
        /// <summary>
        /// Opens the padded schedule div and writes the prompt and the Generate Report at label,
        /// ending where the time selection control follows.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl @__BuildControl__control56() {
            global::System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new global::System.Web.UI.LiteralControl("\r\n" +
                    "                                <div style=\"padding: 15px;\">\r\n" +
                    "                                    Please specify the time you would like to receive the report, and the frequency.<br />\r\n" +
                    "                                    <br />\r\n" +
                    "                                    Generate Report at:&nbsp;&nbsp;\r\n" +
                    "                                    ");
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, 19212, 337, true });
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds a combo box item whose text and value are both the two-character string "00"; as
        /// strings they keep the leading zero, while parsing them to a number gives 0.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadComboBoxItem @__BuildControl__control58() {
            Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadComboBoxItem();
            // The combo box item also gets the page's stylesheet skin before its text and value
            // are set.
            @__ctrl.ApplyStyleSheetSkin(this);
            #line 662 "add.aspx"
            @__ctrl.Text = "00";
            
            #line default
            #line hidden
            #line 662 "add.aspx"
            @__ctrl.Value = "00";
            
            #line default
            #line hidden
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, 19722, 48, false });
            return @__ctrl;
        }
        
        /// <summary>
        /// Next combo box item, "01" for both text and value, built the same way as the "00" item.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadComboBoxItem @__BuildControl__control59() {
            Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadComboBoxItem();
            @__ctrl.ApplyStyleSheetSkin(this);
            #line 663 "add.aspx"
            @__ctrl.Text = "01";
            
            #line default
            #line hidden
            #line 663 "add.aspx"
            @__ctrl.Value = "01";
            
            #line default
            #line hidden
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, 19816, 48, false });
            return @__ctrl;
        }
    }
}
