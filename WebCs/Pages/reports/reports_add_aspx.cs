/*
 * Builds the server control tree for part of the add-report page: the end of the Schedule tab, the
 * whole Expiring Passwords tab and the start of the Auditing tab. Each builder method creates one
 * control, stores it in the matching page field where there is one, sets its properties and
 * returns it. A parent builder calls its children's builders one by one and appends each result
 * with AddParsedSubObject, so the order of those calls is the order the pieces render in. Literal
 * controls carry the fixed HTML between server controls. The Platform list and
 * PasswordListComboBox both name the browser function UpdateAuditActivityList, so the auditing
 * filters respond in the page without a server round trip.
 */
namespace ASP {
    using System;
    using System.Web;
    using System.Web.UI;
    using System.Web.Security;
    using System.Web.Profile;
    using System.Collections.Generic;
    using System.Web.UI.HtmlControls;
    using System.Web.UI.WebControls;
    using System.Web.UI.WebControls.WebParts;
    using System.Web.UI.WebControls.Adapters;
    using Telerik.Web.UI;
    using Telerik.Web.UI.PersistenceFramework;
    
    
    [System.Runtime.CompilerServices.CompilerGlobalScope()]
    public partial class reports_add_aspx : global::reports_add {
        
        /// <summary>
        /// Fills the DayOfMonth list with 32 ListItem objects, one from each builder
        /// __BuildControl__control161 through __BuildControl__control192. They are added in
        /// ascending order, so item index 0 comes from control161 and index 31 from control192. The
        /// collection is passed in rather than created here, so the items land directly in the
        /// RadioButtonList's own Items. ListItemCollection.Add appends, so calling this twice on
        /// the same collection would give 64 entries instead of replacing the first 32.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private void __BuildControl__control160(System.Web.UI.WebControls.ListItemCollection __ctrl) {
            System.Web.UI.WebControls.ListItem __ctrl1;
            // Each item is built and added in turn. Moving one pair of lines moves that day's
            // position in the rendered grid, because the list lays items out in collection order.
            __ctrl1 = this.__BuildControl__control161();
            __ctrl.Add(__ctrl1);
            System.Web.UI.WebControls.ListItem __ctrl2;
            __ctrl2 = this.__BuildControl__control162();
            __ctrl.Add(__ctrl2);
            System.Web.UI.WebControls.ListItem __ctrl3;
            __ctrl3 = this.__BuildControl__control163();
            __ctrl.Add(__ctrl3);
            System.Web.UI.WebControls.ListItem __ctrl4;
            __ctrl4 = this.__BuildControl__control164();
            __ctrl.Add(__ctrl4);
            System.Web.UI.WebControls.ListItem __ctrl5;
            __ctrl5 = this.__BuildControl__control165();
            __ctrl.Add(__ctrl5);
            System.Web.UI.WebControls.ListItem __ctrl6;
            __ctrl6 = this.__BuildControl__control166();
            __ctrl.Add(__ctrl6);
            System.Web.UI.WebControls.ListItem __ctrl7;
            __ctrl7 = this.__BuildControl__control167();
            __ctrl.Add(__ctrl7);
            System.Web.UI.WebControls.ListItem __ctrl8;
            __ctrl8 = this.__BuildControl__control168();
            __ctrl.Add(__ctrl8);
            System.Web.UI.WebControls.ListItem __ctrl9;
            __ctrl9 = this.__BuildControl__control169();
            __ctrl.Add(__ctrl9);
            System.Web.UI.WebControls.ListItem __ctrl10;
            __ctrl10 = this.__BuildControl__control170();
            __ctrl.Add(__ctrl10);
            System.Web.UI.WebControls.ListItem __ctrl11;
            __ctrl11 = this.__BuildControl__control171();
            __ctrl.Add(__ctrl11);
            System.Web.UI.WebControls.ListItem __ctrl12;
            __ctrl12 = this.__BuildControl__control172();
            __ctrl.Add(__ctrl12);
            System.Web.UI.WebControls.ListItem __ctrl13;
            __ctrl13 = this.__BuildControl__control173();
            __ctrl.Add(__ctrl13);
            System.Web.UI.WebControls.ListItem __ctrl14;
            __ctrl14 = this.__BuildControl__control174();
            __ctrl.Add(__ctrl14);
            System.Web.UI.WebControls.ListItem __ctrl15;
            __ctrl15 = this.__BuildControl__control175();
            __ctrl.Add(__ctrl15);
            System.Web.UI.WebControls.ListItem __ctrl16;
            __ctrl16 = this.__BuildControl__control176();
            __ctrl.Add(__ctrl16);
            System.Web.UI.WebControls.ListItem __ctrl17;
            __ctrl17 = this.__BuildControl__control177();
            __ctrl.Add(__ctrl17);
            System.Web.UI.WebControls.ListItem __ctrl18;
            __ctrl18 = this.__BuildControl__control178();
            __ctrl.Add(__ctrl18);
            System.Web.UI.WebControls.ListItem __ctrl19;
            __ctrl19 = this.__BuildControl__control179();
            __ctrl.Add(__ctrl19);
            System.Web.UI.WebControls.ListItem __ctrl20;
            __ctrl20 = this.__BuildControl__control180();
            __ctrl.Add(__ctrl20);
            System.Web.UI.WebControls.ListItem __ctrl21;
            __ctrl21 = this.__BuildControl__control181();
            __ctrl.Add(__ctrl21);
            System.Web.UI.WebControls.ListItem __ctrl22;
            __ctrl22 = this.__BuildControl__control182();
            __ctrl.Add(__ctrl22);
            System.Web.UI.WebControls.ListItem __ctrl23;
            __ctrl23 = this.__BuildControl__control183();
            __ctrl.Add(__ctrl23);
            System.Web.UI.WebControls.ListItem __ctrl24;
            __ctrl24 = this.__BuildControl__control184();
            __ctrl.Add(__ctrl24);
            System.Web.UI.WebControls.ListItem __ctrl25;
            __ctrl25 = this.__BuildControl__control185();
            __ctrl.Add(__ctrl25);
            System.Web.UI.WebControls.ListItem __ctrl26;
            __ctrl26 = this.__BuildControl__control186();
            __ctrl.Add(__ctrl26);
            System.Web.UI.WebControls.ListItem __ctrl27;
            __ctrl27 = this.__BuildControl__control187();
            __ctrl.Add(__ctrl27);
            System.Web.UI.WebControls.ListItem __ctrl28;
            __ctrl28 = this.__BuildControl__control188();
            __ctrl.Add(__ctrl28);
            System.Web.UI.WebControls.ListItem __ctrl29;
            __ctrl29 = this.__BuildControl__control189();
            __ctrl.Add(__ctrl29);
            System.Web.UI.WebControls.ListItem __ctrl30;
            __ctrl30 = this.__BuildControl__control190();
            __ctrl.Add(__ctrl30);
            System.Web.UI.WebControls.ListItem __ctrl31;
            __ctrl31 = this.__BuildControl__control191();
            __ctrl.Add(__ctrl31);
            System.Web.UI.WebControls.ListItem __ctrl32;
            __ctrl32 = this.__BuildControl__control192();
            __ctrl.Add(__ctrl32);
        }
        
        /// <summary>
        /// Creates the day-of-month radio list. It stores the list in the DayOfMonth field before
        /// configuring it, so page code reading DayOfMonth gets the same instance that MonthlyDiv
        /// later holds as a child.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.WebControls.RadioButtonList __BuildControlDayOfMonth() {
            System.Web.UI.WebControls.RadioButtonList __ctrl;
            __ctrl = new System.Web.UI.WebControls.RadioButtonList();
            this.DayOfMonth = __ctrl;
            // The page's stylesheet skin is applied before the explicit property assignments
            // below, so any value set here overrides a skin value for the same property. The same
            // order is kept in every builder that calls ApplyStyleSheetSkin.
            __ctrl.ApplyStyleSheetSkin(this.Page);
            __ctrl.ID = "DayOfMonth";
            // Horizontal repeat with 16 columns fills rows left to right: the 32 items make two
            // rows of 16, items 1 to 16 on top and 17 to 32 below. A 33rd item would start a third
            // row holding one cell.
            __ctrl.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal;
            __ctrl.RepeatColumns = 16;
            __ctrl.CellSpacing = 6;
            // Passes the list's own Items collection so the 32 entries are added in place, after
            // the layout settings. The layout does not depend on the items being present first.
            this.__BuildControl__control160(__ctrl.Items);
            this.__PageInspector_SetTraceData(new object[] { __ctrl, null, 32302, 3523, false });
            return __ctrl;
        }
        
        /// <summary>
        /// A literal holding only a line break and indentation, placed after the DayOfMonth list
        /// inside MonthlyDiv. It reproduces the markup's whitespace in the rendered HTML.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.LiteralControl __BuildControl__control193() {
            System.Web.UI.LiteralControl __ctrl;
            __ctrl = new System.Web.UI.LiteralControl("\r\n                                                    ");
            this.__PageInspector_SetTraceData(new object[] { __ctrl, null, 35825, 54, true });
            return __ctrl;
        }
        
        /// <summary>
        /// Builds the monthly options container as a server-side div holding three children in
        /// order: a leading literal, the DayOfMonth list and the trailing whitespace literal.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.HtmlControls.HtmlGenericControl __BuildControlMonthlyDiv() {
            System.Web.UI.HtmlControls.HtmlGenericControl __ctrl;
            __ctrl = new System.Web.UI.HtmlControls.HtmlGenericControl("div");
            this.MonthlyDiv = __ctrl;
            __ctrl.ID = "MonthlyDiv";
            // Visible set to false means neither the div nor any of its children, DayOfMonth
            // included, is written to the response until page code sets MonthlyDiv.Visible to
            // true. The controls still exist on the server, so DayOfMonth can be read or preset
            // while the div is hidden.
            __ctrl.Visible = false;
            System.Web.UI.LiteralControl __ctrl1;
            __ctrl1 = this.__BuildControl__control159();
            // The cast is needed because Control implements IParserAccessor.AddParsedSubObject
            // explicitly. The call appends the child to the parent's Controls collection, after
            // any child added before it.
            System.Web.UI.IParserAccessor __parser = ((System.Web.UI.IParserAccessor)(__ctrl));
            __parser.AddParsedSubObject(__ctrl1);
            System.Web.UI.WebControls.RadioButtonList __ctrl2;
            __ctrl2 = this.__BuildControlDayOfMonth();
            __parser.AddParsedSubObject(__ctrl2);
            System.Web.UI.LiteralControl __ctrl3;
            __ctrl3 = this.__BuildControl__control193();
            __parser.AddParsedSubObject(__ctrl3);
            this.__PageInspector_SetTraceData(new object[] { __ctrl, null, 32058, 3827, false });
            return __ctrl;
        }
        
        /// <summary>
        /// Closing markup for the schedule area. It ends a table cell, row and table, then a
        /// fieldset and a div. It has to stay the last child of SchedulePage, after MonthlyDiv, so
        /// that these closing tags follow all the schedule content.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.LiteralControl __BuildControl__control194() {
            System.Web.UI.LiteralControl __ctrl;
            __ctrl = new System.Web.UI.LiteralControl("\r\n                                                </td>\r\n                                            </tr>\r\n\r\n                                        </table>\r\n                                        <br />\r\n                                    </fieldset>\r\n\r\n                                </div>\r\n                            ");
            this.__PageInspector_SetTraceData(new object[] { __ctrl, null, 35885, 327, true });
            return __ctrl;
        }
        
        /// <summary>
        /// Assembles the Schedule tab page view from 15 children. The order is: a literal, the
        /// ReportHour combo box, a literal, the ReportMinute combo box, a literal, the Interval
        /// radio list, a literal, then the containers OneTimeDiv, DailyDiv, WeeklyDiv and
        /// MonthlyDiv each preceded by a literal, and finally the closing literal. The four
        /// containers are siblings, so each can be shown or hidden on its own through its Visible
        /// property.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.RadPageView __BuildControlSchedulePage() {
            Telerik.Web.UI.RadPageView __ctrl;
            __ctrl = new Telerik.Web.UI.RadPageView();
            this.SchedulePage = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this.Page);
            __ctrl.ID = "SchedulePage";
            System.Web.UI.LiteralControl __ctrl1;
            __ctrl1 = this.__BuildControl__control56();
            System.Web.UI.IParserAccessor __parser = ((System.Web.UI.IParserAccessor)(__ctrl));
            __parser.AddParsedSubObject(__ctrl1);
            Telerik.Web.UI.RadComboBox __ctrl2;
            __ctrl2 = this.__BuildControlReportHour();
            // ReportHour and ReportMinute sit next to each other, separated only by
            // __BuildControl__control82, so their relative order decides which box appears first
            // on the rendered line.
            __parser.AddParsedSubObject(__ctrl2);
            System.Web.UI.LiteralControl __ctrl3;
            __ctrl3 = this.__BuildControl__control82();
            __parser.AddParsedSubObject(__ctrl3);
            Telerik.Web.UI.RadComboBox __ctrl4;
            __ctrl4 = this.__BuildControlReportMinute();
            __parser.AddParsedSubObject(__ctrl4);
            System.Web.UI.LiteralControl __ctrl5;
            __ctrl5 = this.__BuildControl__control96();
            __parser.AddParsedSubObject(__ctrl5);
            System.Web.UI.WebControls.RadioButtonList __ctrl6;
            __ctrl6 = this.__BuildControlInterval();
            __parser.AddParsedSubObject(__ctrl6);
            System.Web.UI.LiteralControl __ctrl7;
            __ctrl7 = this.__BuildControl__control102();
            __parser.AddParsedSubObject(__ctrl7);
            // The option containers are added in the same order as they appear on the page.
            // MonthlyDiv comes last of the four, just before the closing literal.
            System.Web.UI.HtmlControls.HtmlGenericControl __ctrl8;
            __ctrl8 = this.__BuildControlOneTimeDiv();
            __parser.AddParsedSubObject(__ctrl8);
            System.Web.UI.LiteralControl __ctrl9;
            __ctrl9 = this.__BuildControl__control145();
            __parser.AddParsedSubObject(__ctrl9);
            System.Web.UI.HtmlControls.HtmlGenericControl __ctrl10;
            __ctrl10 = this.__BuildControlDailyDiv();
            __parser.AddParsedSubObject(__ctrl10);
            System.Web.UI.LiteralControl __ctrl11;
            __ctrl11 = this.__BuildControl__control147();
            __parser.AddParsedSubObject(__ctrl11);
            System.Web.UI.HtmlControls.HtmlGenericControl __ctrl12;
            __ctrl12 = this.__BuildControlWeeklyDiv();
            __parser.AddParsedSubObject(__ctrl12);
            System.Web.UI.LiteralControl __ctrl13;
            __ctrl13 = this.__BuildControl__control158();
            __parser.AddParsedSubObject(__ctrl13);
            System.Web.UI.HtmlControls.HtmlGenericControl __ctrl14;
            __ctrl14 = this.__BuildControlMonthlyDiv();
            __parser.AddParsedSubObject(__ctrl14);
            System.Web.UI.LiteralControl __ctrl15;
            __ctrl15 = this.__BuildControl__control194();
            __parser.AddParsedSubObject(__ctrl15);
            this.__PageInspector_SetTraceData(new object[] { __ctrl, null, 19158, 17076, false });
            return __ctrl;
        }
        
        /// <summary>
        /// The HTML comments in this literal are sent to the browser as part of the page source.
        /// They mark the boundary between the Schedule and Expiring Passwords tabs and have no
        /// effect on layout.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.LiteralControl __BuildControl__control195() {
            System.Web.UI.LiteralControl __ctrl;
            __ctrl = new System.Web.UI.LiteralControl("\r\n\r\n                            <!-- End of Schedule Tab -->\r\n\r\n                            <!-- Beginning of Expiring Passwords Settings Tab -->\r\n                            ");
            this.__PageInspector_SetTraceData(new object[] { __ctrl, null, 36234, 175, true });
            return __ctrl;
        }
        
        /// <summary>
        /// Opens the Expiring Passwords tab with a div padded by 15px and the start of a sentence.
        /// The ExpiringPasswordsPeriod box and the "day(s)." literal complete that sentence, so
        /// these three children must stay together and in this order.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.LiteralControl __BuildControl__control196() {
            System.Web.UI.LiteralControl __ctrl;
            __ctrl = new System.Web.UI.LiteralControl("\r\n\r\n                                <div style=\"padding: 15px;\">\r\n                                    Query passwords which are set to expire in the next\r\n                                    ");
            this.__PageInspector_SetTraceData(new object[] { __ctrl, null, 36472, 191, true });
            return __ctrl;
        }
        
        /// <summary>
        /// Creates the number-of-days box and stores it in ExpiringPasswordsPeriod. It is 30 pixels
        /// wide and prefilled with "30", so an untouched form reads "Query passwords which are set
        /// to expire in the next 30 day(s)."
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.WebControls.TextBox __BuildControlExpiringPasswordsPeriod() {
            System.Web.UI.WebControls.TextBox __ctrl;
            __ctrl = new System.Web.UI.WebControls.TextBox();
            this.ExpiringPasswordsPeriod = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this.Page);
            __ctrl.ID = "ExpiringPasswordsPeriod";
            System.Web.UI.WebControls.Unit __ctrl1;
            System.Web.UI.WebControls.Unit __ctrl2;
            // new Unit(30D, UnitType.Pixel) renders as width:30px. The two temporary Unit
            // variables are just a copy step, and the same pattern repeats for every Unit value
            // further down.
            __ctrl2 = new System.Web.UI.WebControls.Unit(30D, System.Web.UI.WebControls.UnitType.Pixel);
            __ctrl1 = __ctrl2;
            __ctrl.Width = __ctrl1;
            // With AutoPostBack false, editing the number does not post the page. The value only
            // reaches the server when the form is submitted by another control.
            __ctrl.AutoPostBack = false;
            __ctrl.Text = "30";
            this.__PageInspector_SetTraceData(new object[] { __ctrl, null, 36663, 115, false });
            return __ctrl;
        }
        
        /// <summary>
        /// Ends the sentence after the period box with "day(s)." and two line breaks, which place
        /// the QueryExpiredPasswords checkbox on its own line below.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.LiteralControl __BuildControl__control197() {
            System.Web.UI.LiteralControl __ctrl;
            __ctrl = new System.Web.UI.LiteralControl("\r\n                                    day(s).<br /><br />\r\n                                    ");
            this.__PageInspector_SetTraceData(new object[] { __ctrl, null, 36778, 95, true });
            return __ctrl;
        }
        
        /// <summary>
        /// Creates the checkbox and stores it in QueryExpiredPasswords. Without AutoPostBack,
        /// toggling it only changes the value posted with the form.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.WebControls.CheckBox __BuildControlQueryExpiredPasswords() {
            System.Web.UI.WebControls.CheckBox __ctrl;
            __ctrl = new System.Web.UI.WebControls.CheckBox();
            this.QueryExpiredPasswords = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this.Page);
            __ctrl.ID = "QueryExpiredPasswords";
            // Starts checked, so by default passwords that have already expired are queried along
            // with those about to expire.
            __ctrl.Checked = true;
            __ctrl.AutoPostBack = false;
            this.__PageInspector_SetTraceData(new object[] { __ctrl, null, 36873, 94, false });
            return __ctrl;
        }
        
        /// <summary>
        /// Supplies the checkbox caption as plain text after the input instead of through
        /// CheckBox.Text. No label element ties the two together, so clicking the words does not
        /// toggle the box. The literal also closes the padded div opened in
        /// __BuildControl__control196.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.LiteralControl __BuildControl__control198() {
            System.Web.UI.LiteralControl __ctrl;
            __ctrl = new System.Web.UI.LiteralControl(" Also query passwords which have already expired.\r\n                                </div>\r\n\r\n                            ");
            this.__PageInspector_SetTraceData(new object[] { __ctrl, null, 36967, 121, true });
            return __ctrl;
        }
        
        /// <summary>
        /// Assembles the Expiring Passwords page view from five children in sentence order: intro
        /// text, period box, "day(s)." text, checkbox and caption. The view is stored in
        /// ExpiringPasswordsPage before its children are attached.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.RadPageView __BuildControlExpiringPasswordsPage() {
            Telerik.Web.UI.RadPageView __ctrl;
            __ctrl = new Telerik.Web.UI.RadPageView();
            this.ExpiringPasswordsPage = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this.Page);
            __ctrl.ID = "ExpiringPasswordsPage";
            System.Web.UI.LiteralControl __ctrl1;
            __ctrl1 = this.__BuildControl__control196();
            System.Web.UI.IParserAccessor __parser = ((System.Web.UI.IParserAccessor)(__ctrl));
            __parser.AddParsedSubObject(__ctrl1);
            System.Web.UI.WebControls.TextBox __ctrl2;
            __ctrl2 = this.__BuildControlExpiringPasswordsPeriod();
            __parser.AddParsedSubObject(__ctrl2);
            System.Web.UI.LiteralControl __ctrl3;
            __ctrl3 = this.__BuildControl__control197();
            __parser.AddParsedSubObject(__ctrl3);
            System.Web.UI.WebControls.CheckBox __ctrl4;
            __ctrl4 = this.__BuildControlQueryExpiredPasswords();
            __parser.AddParsedSubObject(__ctrl4);
            System.Web.UI.LiteralControl __ctrl5;
            __ctrl5 = this.__BuildControl__control198();
            __parser.AddParsedSubObject(__ctrl5);
            this.__PageInspector_SetTraceData(new object[] { __ctrl, null, 36409, 701, false });
            return __ctrl;
        }
        
        /// <summary>
        /// HTML comments that end the Expiring Passwords tab and begin the Auditing tab in the
        /// rendered source. They have no effect on layout.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.LiteralControl __BuildControl__control199() {
            System.Web.UI.LiteralControl __ctrl;
            __ctrl = new System.Web.UI.LiteralControl("\r\n\r\n                            <!-- End of Expiring Passwords Settings Tab -->\r\n\r\n                            <!-- Beginning of Auditing Settings Tab -->\r\n                            ");
            this.__PageInspector_SetTraceData(new object[] { __ctrl, null, 37110, 184, true });
            return __ctrl;
        }
        
        /// <summary>
        /// Opens the Auditing tab: a padded div, instructions, an 880px fieldset with the legend
        /// "Auditing Filter", and a bold Platform label floated left. The Platform list below is
        /// also floated left, so the label and the list share one line. The Instance label and list
        /// that follow continue the same row.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.LiteralControl __BuildControl__control200() {
            System.Web.UI.LiteralControl __ctrl;
            __ctrl = new System.Web.UI.LiteralControl("\r\n                                <div style=\"padding: 15px;\">\r\n                                    Please select the appropriate filters below to query auditing data for your report.<br />\r\n                                    <br />\r\n\r\n                                    <fieldset style=\"width: 880px;\">\r\n                                        <legend>Auditing Filter</legend>\r\n\r\n                                        <div style=\"float: left; padding-top: 4px;\"><strong>Platform:</strong></div>\r\n                                        ");
            this.__PageInspector_SetTraceData(new object[] { __ctrl, null, 37348, 541, true });
            return __ctrl;
        }
        
        /// <summary>
        /// First Platform option, preselected with text "All". Its value is the string "All
        /// Platforms", while every other Platform value is a digit. Code reading
        /// Platform.SelectedValue has to check for that string before converting to a number,
        /// because int.Parse("All Platforms") throws a FormatException.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.WebControls.ListItem __BuildControl__control202() {
            System.Web.UI.WebControls.ListItem __ctrl;
            __ctrl = new System.Web.UI.WebControls.ListItem();
            __ctrl.Value = "All Platforms";
            __ctrl.Selected = true;
            __ctrl.Text = "All";
            return __ctrl;
        }
        
        /// <summary>
        /// Platform values run 0 Web, 1 Mobile, 2 API, 3 Windows Service and 4 Browser Extension.
        /// The Platform attributes on the activity items further down use these same numbers.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.WebControls.ListItem __BuildControl__control203() {
            System.Web.UI.WebControls.ListItem __ctrl;
            __ctrl = new System.Web.UI.WebControls.ListItem();
            __ctrl.Value = "0";
            __ctrl.Text = "Web";
            return __ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.WebControls.ListItem __BuildControl__control204() {
            System.Web.UI.WebControls.ListItem __ctrl;
            __ctrl = new System.Web.UI.WebControls.ListItem();
            __ctrl.Value = "1";
            __ctrl.Text = "Mobile";
            return __ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.WebControls.ListItem __BuildControl__control205() {
            System.Web.UI.WebControls.ListItem __ctrl;
            __ctrl = new System.Web.UI.WebControls.ListItem();
            __ctrl.Value = "2";
            __ctrl.Text = "API";
            return __ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.WebControls.ListItem __BuildControl__control206() {
            System.Web.UI.WebControls.ListItem __ctrl;
            __ctrl = new System.Web.UI.WebControls.ListItem();
            __ctrl.Value = "3";
            __ctrl.Text = "Windows Service";
            return __ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.WebControls.ListItem __BuildControl__control207() {
            System.Web.UI.WebControls.ListItem __ctrl;
            __ctrl = new System.Web.UI.WebControls.ListItem();
            __ctrl.Value = "4";
            __ctrl.Text = "Browser Extension";
            return __ctrl;
        }
        
        /// <summary>
        /// Adds the six Platform options in display order, All first and then values 0 through 4.
        /// Because the list repeats horizontally, they render left to right in this order.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private void __BuildControl__control201(System.Web.UI.WebControls.ListItemCollection __ctrl) {
            System.Web.UI.WebControls.ListItem __ctrl1;
            __ctrl1 = this.__BuildControl__control202();
            __ctrl.Add(__ctrl1);
            System.Web.UI.WebControls.ListItem __ctrl2;
            __ctrl2 = this.__BuildControl__control203();
            __ctrl.Add(__ctrl2);
            System.Web.UI.WebControls.ListItem __ctrl3;
            __ctrl3 = this.__BuildControl__control204();
            __ctrl.Add(__ctrl3);
            System.Web.UI.WebControls.ListItem __ctrl4;
            __ctrl4 = this.__BuildControl__control205();
            __ctrl.Add(__ctrl4);
            System.Web.UI.WebControls.ListItem __ctrl5;
            __ctrl5 = this.__BuildControl__control206();
            __ctrl.Add(__ctrl5);
            System.Web.UI.WebControls.ListItem __ctrl6;
            __ctrl6 = this.__BuildControl__control207();
            __ctrl.Add(__ctrl6);
        }
        
        /// <summary>
        /// Creates the Platform radio list and stores it in Platform. AutoPostBack is false, so
        /// picking a platform does not post back. Instead the onclick attribute calls
        /// UpdateAuditActivityList in the browser. Attributes set through IAttributeAccessor land
        /// on the list's outer element, so a click on any radio button or its label bubbles up to
        /// that handler.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.WebControls.RadioButtonList __BuildControlPlatform() {
            System.Web.UI.WebControls.RadioButtonList __ctrl;
            __ctrl = new System.Web.UI.WebControls.RadioButtonList();
            this.Platform = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this.Page);
            __ctrl.ID = "Platform";
            __ctrl.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal;
            __ctrl.AutoPostBack = false;
            ((System.Web.UI.IAttributeAccessor)(__ctrl)).SetAttribute("onclick", "UpdateAuditActivityList();");
            ((System.Web.UI.IAttributeAccessor)(__ctrl)).SetAttribute("Style", "float: left;");
            // The All item's Selected flag makes "All Platforms" the initial SelectedValue until a
            // posted form changes it. Only that item is marked selected, so the list starts with
            // exactly one choice.
            this.__BuildControl__control201(__ctrl.Items);
            this.__PageInspector_SetTraceData(new object[] { __ctrl, null, 37889, 807, false });
            return __ctrl;
        }
        
        /// <summary>
        /// Instance label, floated left with 30px of left padding so it follows the Platform list
        /// on the same row.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.LiteralControl __BuildControl__control208() {
            System.Web.UI.LiteralControl __ctrl;
            __ctrl = new System.Web.UI.LiteralControl("\r\n                                        <div style=\"float: left; padding-top: 4px; padding-left: 30px;\"><strong>Instance:</strong></div>\r\n                                            ");
            this.__PageInspector_SetTraceData(new object[] { __ctrl, null, 38696, 184, true });
            return __ctrl;
        }
        
        /// <summary>
        /// Default Instance option "Both", with value "0". Unlike Platform, its catch-all choice is
        /// numeric, so every Instance value here converts directly to an integer from 0 to 2.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.WebControls.ListItem __BuildControl__control210() {
            System.Web.UI.WebControls.ListItem __ctrl;
            __ctrl = new System.Web.UI.WebControls.ListItem();
            __ctrl.Value = "0";
            __ctrl.Selected = true;
            __ctrl.Text = "Both";
            return __ctrl;
        }
        
        /// <summary>
        /// Instance values are 1 for Primary and 2 for High Availability.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.WebControls.ListItem __BuildControl__control211() {
            System.Web.UI.WebControls.ListItem __ctrl;
            __ctrl = new System.Web.UI.WebControls.ListItem();
            __ctrl.Value = "1";
            __ctrl.Text = "Primary";
            return __ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.WebControls.ListItem __BuildControl__control212() {
            System.Web.UI.WebControls.ListItem __ctrl;
            __ctrl = new System.Web.UI.WebControls.ListItem();
            __ctrl.Value = "2";
            __ctrl.Text = "High Availability";
            return __ctrl;
        }
        
        /// <summary>
        /// Adds the three Instance options in order Both, Primary, High Availability. With a
        /// horizontal layout they render left to right in that order.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private void __BuildControl__control209(System.Web.UI.WebControls.ListItemCollection __ctrl) {
            System.Web.UI.WebControls.ListItem __ctrl1;
            __ctrl1 = this.__BuildControl__control210();
            __ctrl.Add(__ctrl1);
            System.Web.UI.WebControls.ListItem __ctrl2;
            __ctrl2 = this.__BuildControl__control211();
            __ctrl.Add(__ctrl2);
            System.Web.UI.WebControls.ListItem __ctrl3;
            __ctrl3 = this.__BuildControl__control212();
            __ctrl.Add(__ctrl3);
        }
        
        /// <summary>
        /// Creates the Instance list and stores it in Instance. It is horizontal, floated left and
        /// does not post back. Unlike Platform it sets no onclick attribute, so changing the
        /// instance does not call UpdateAuditActivityList.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.WebControls.RadioButtonList __BuildControlInstance() {
            System.Web.UI.WebControls.RadioButtonList __ctrl;
            __ctrl = new System.Web.UI.WebControls.RadioButtonList();
            this.Instance = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this.Page);
            __ctrl.ID = "Instance";
            __ctrl.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal;
            __ctrl.AutoPostBack = false;
            ((System.Web.UI.IAttributeAccessor)(__ctrl)).SetAttribute("style", "float: left;");
            this.__BuildControl__control209(__ctrl.Items);
            this.__PageInspector_SetTraceData(new object[] { __ctrl, null, 38880, 484, false });
            return __ctrl;
        }
        
        /// <summary>
        /// Three line breaks follow the floated Platform and Instance row. Then a table opens whose
        /// first top-aligned cell holds the Password List heading and the combo box built next.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.LiteralControl __BuildControl__control213() {
            System.Web.UI.LiteralControl __ctrl;
            __ctrl = new System.Web.UI.LiteralControl("\r\n                                        <br />\r\n                                        <br />\r\n                                        <br />\r\n                                        <table>\r\n                                            <tr>\r\n                                                <td valign=\"top\">\r\n\r\n                                                    <div style=\"padding-bottom: 3px; font-weight: bold;\">Password List</div>\r\n                                                    ");
            this.__PageInspector_SetTraceData(new object[] { __ctrl, null, 39364, 492, true });
            return __ctrl;
        }
        
        /// <summary>
        /// Creates the password list picker and stores it in PasswordListComboBox. It uses the
        /// Metro skin and is 300px wide; it does not post back or trigger validation when the
        /// selection changes.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.RadComboBox __BuildControlPasswordListComboBox() {
            Telerik.Web.UI.RadComboBox __ctrl;
            __ctrl = new Telerik.Web.UI.RadComboBox();
            this.PasswordListComboBox = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this.Page);
            __ctrl.ID = "PasswordListComboBox";
            __ctrl.Skin = "Metro";
            System.Web.UI.WebControls.Unit __ctrl1;
            System.Web.UI.WebControls.Unit __ctrl2;
            __ctrl2 = new System.Web.UI.WebControls.Unit(300D, System.Web.UI.WebControls.UnitType.Pixel);
            __ctrl1 = __ctrl2;
            __ctrl.Width = __ctrl1;
            __ctrl.AutoPostBack = false;
            System.Web.UI.WebControls.Unit __ctrl3;
            System.Web.UI.WebControls.Unit __ctrl4;
            __ctrl4 = new System.Web.UI.WebControls.Unit(300D, System.Web.UI.WebControls.UnitType.Pixel);
            __ctrl3 = __ctrl4;
            // MaxHeight of 300px caps the open list, so longer lists scroll inside it.
            // CausesValidation false means a selection change runs no validators.
            __ctrl.MaxHeight = __ctrl3;
            __ctrl.CausesValidation = false;
            System.Web.UI.WebControls.Unit __ctrl5;
            System.Web.UI.WebControls.Unit __ctrl6;
            __ctrl6 = new System.Web.UI.WebControls.Unit(593D, System.Web.UI.WebControls.UnitType.Pixel);
            __ctrl5 = __ctrl6;
            // The drop-down opens at 593px, wider than the 300px box, and NoWrap keeps each name
            // on one line. Long list names therefore show in full in the drop-down even though the
            // box itself truncates them.
            __ctrl.DropDownWidth = __ctrl5;
            __ctrl.NoWrap = true;
            // The Contains filter keeps items whose text contains the typed characters anywhere:
            // typing "fin" keeps both "Finance" and "Refinance". AllowCustomText false limits the
            // box to existing items, and MarkFirstMatch false turns off highlighting of the first
            // match.
            __ctrl.Filter = Telerik.Web.UI.RadComboBoxFilter.Contains;
            __ctrl.AllowCustomText = false;
            __ctrl.MarkFirstMatch = false;
            // When nothing is selected, the box shows "All Password Lists" as placeholder text.
            // Changing the selection calls the same browser function UpdateAuditActivityList that
            // the Platform list's onclick uses.
            __ctrl.EmptyMessage = "All Password Lists";
            __ctrl.OnClientSelectedIndexChanged = "UpdateAuditActivityList";
            // When the box is data-bound, each record's PasswordList field supplies the item text
            // and its PasswordListID field supplies the item value. The bound source must expose
            // fields with exactly these names.
            __ctrl.DataTextField = "PasswordList";
            __ctrl.DataValueField = "PasswordListID";
            this.__PageInspector_SetTraceData(new object[] { __ctrl, null, 39856, 605, false });
            return __ctrl;
        }
        
        /// <summary>
        /// Closes the Password List cell, adds a 10px spacer cell and opens the top-aligned
        /// Activity Type cell with its bold heading.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.LiteralControl __BuildControl__control214() {
            System.Web.UI.LiteralControl __ctrl;
            __ctrl = new System.Web.UI.LiteralControl("\r\n                                                </td>\r\n                                                <td valign=\"top\" style=\"width: 10px;\"></td>\r\n                                                <td valign=\"top\">\r\n\r\n                                                    <div style=\"padding-bottom: 3px; font-weight: bold;\">Activity Type</div>\r\n                                                    ");
            this.__PageInspector_SetTraceData(new object[] { __ctrl, null, 40461, 397, true });
            return __ctrl;
        }
        
        /// <summary>
        /// Default activity item, preselected, with Text and Value both "All Activities". It
        /// carries the PLActivity attribute "0" but no Platform attribute, unlike the items after
        /// it.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.RadComboBoxItem __BuildControl__control216() {
            Telerik.Web.UI.RadComboBoxItem __ctrl;
            __ctrl = new Telerik.Web.UI.RadComboBoxItem();
            __ctrl.ApplyStyleSheetSkin(this.Page);
            __ctrl.Text = "All Activities";
            __ctrl.Value = "All Activities";
            __ctrl.Selected = true;
            ((System.Web.UI.IAttributeAccessor)(__ctrl)).SetAttribute("PLActivity", "0");
            this.__PageInspector_SetTraceData(new object[] { __ctrl, null, 41247, 103, false });
            return __ctrl;
        }
        
        /// <summary>
        /// "Access Granted" uses its display text as its value. It carries Platform "0", the Web
        /// value in the Platform list, and PLActivity "1".
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.RadComboBoxItem __BuildControl__control217() {
            Telerik.Web.UI.RadComboBoxItem __ctrl;
            __ctrl = new Telerik.Web.UI.RadComboBoxItem();
            __ctrl.ApplyStyleSheetSkin(this.Page);
            __ctrl.Text = "Access Granted";
            __ctrl.Value = "Access Granted";
            ((System.Web.UI.IAttributeAccessor)(__ctrl)).SetAttribute("Platform", "0");
            ((System.Web.UI.IAttributeAccessor)(__ctrl)).SetAttribute("PLActivity", "1");
            this.__PageInspector_SetTraceData(new object[] { __ctrl, null, 41412, 100, false });
            return __ctrl;
        }
        
        /// <summary>
        /// "Access Removed" carries a comma-separated Platform attribute "0,3", which covers the
        /// Platform values 0 Web and 3 Windows Service. Matching one selected platform against it
        /// means splitting on the comma; for example, a selection of 3 matches the second entry.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.RadComboBoxItem __BuildControl__control218() {
            Telerik.Web.UI.RadComboBoxItem __ctrl;
            __ctrl = new Telerik.Web.UI.RadComboBoxItem();
            __ctrl.ApplyStyleSheetSkin(this.Page);
            __ctrl.Text = "Access Removed";
            __ctrl.Value = "Access Removed";
            ((System.Web.UI.IAttributeAccessor)(__ctrl)).SetAttribute("Platform", "0,3");
            ((System.Web.UI.IAttributeAccessor)(__ctrl)).SetAttribute("PLActivity", "1");
            this.__PageInspector_SetTraceData(new object[] { __ctrl, null, 41575, 102, false });
            return __ctrl;
        }
        
        /// <summary>
        /// "Access to Password Approved" carries the same attributes as "Access Granted": Platform
        /// "0" and PLActivity "1". Its Text and Value are the same string.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.RadComboBoxItem __BuildControl__control219() {
            Telerik.Web.UI.RadComboBoxItem __ctrl;
            __ctrl = new Telerik.Web.UI.RadComboBoxItem();
            __ctrl.ApplyStyleSheetSkin(this.Page);
            __ctrl.Text = "Access to Password Approved";
            __ctrl.Value = "Access to Password Approved";
            ((System.Web.UI.IAttributeAccessor)(__ctrl)).SetAttribute("Platform", "0");
            ((System.Web.UI.IAttributeAccessor)(__ctrl)).SetAttribute("PLActivity", "1");
            this.__PageInspector_SetTraceData(new object[] { __ctrl, null, 41739, 126, false });
            return __ctrl;
        }
    }
}
