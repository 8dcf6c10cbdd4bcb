// The members of the generated page class ASP.reports_add_aspx (part 003) that its two fragments call and neither holds,
// and the page around them: the skeleton (constructor, FrameworkInitialize, control tree, head and form with the tab strip,
// multi-page and Save/Cancel, GetTypeHashCode, ProcessRequest), the report name/description/CC fields, the schedule
// (hour, minute, interval and its divs, days of the month) and the Auditing Filter tab, written plainly.
using System;
using System.Web.UI;
using System.Web.UI.HtmlControls;
using System.Web.UI.WebControls;
using Telerik.Web.UI;

// A namespace that the fragment imports; nothing in it is used.
namespace dataconn { internal class NamespaceMarker { } }

namespace ASP
{
    public partial class reports_add_aspx : System.Web.SessionState.IRequiresSessionState
    {
        private static bool __initialized;
        private static object __fileDependencies;

        [System.Diagnostics.DebuggerNonUserCode]
        public reports_add_aspx()
        {
            this.AppRelativeVirtualPath = "~/reports/add.aspx";
            if (!__initialized)
            {
                __fileDependencies = this.GetWrappedFileDependencies(new[] { "~/reports/add.aspx", "~/reports/add.aspx.cs" });
                __initialized = true;
            }
        }

        protected override bool SupportAutoEvents => false;

        // The Page Inspector trace helper of Visual Studio is not present at run time.
        private void __PageInspector_SetTraceData(params object[] parameters) { }

        [System.Diagnostics.DebuggerNonUserCode]
        protected override void FrameworkInitialize()
        {
            base.FrameworkInitialize();
            this.__BuildControlTree(this);
            this.AddWrappedFileDependencies(__fileDependencies);
            this.Request.ValidateInput();
        }

        [System.Diagnostics.DebuggerNonUserCode]
        public override int GetTypeHashCode() => 1487052370;

        [System.Diagnostics.DebuggerNonUserCode]
        public override void ProcessRequest(System.Web.HttpContext context) => base.ProcessRequest(context);

        private void __BuildControlTree(reports_add_aspx __ctrl)
        {
            IParserAccessor __parser = __ctrl;
            __parser.AddParsedSubObject(new LiteralControl("\r\n<!DOCTYPE html>\r\n<html xmlns=\"http://www.w3.org/1999/xhtml\">\r\n"));
            HtmlHead head = this.Head1 = new HtmlHead("head") { ID = "Head1" };
            ((IParserAccessor)head).AddParsedSubObject(new HtmlTitle());
            ((IParserAccessor)head).AddParsedSubObject(this.litHead = new Literal { ID = "litHead" });
            __parser.AddParsedSubObject(head);
            __parser.AddParsedSubObject(new LiteralControl("\r\n<body>\r\n"));
            __parser.AddParsedSubObject(this.__BuildControlform1());
            __parser.AddParsedSubObject(new LiteralControl("\r\n</body>\r\n</html>\r\n"));
        }

        private HtmlForm __BuildControlform1()
        {
            HtmlForm __ctrl = this.form1 = new HtmlForm { ID = "form1" };
            IParserAccessor __parser = __ctrl;
            __parser.AddParsedSubObject(this.RadScriptManager1 = new RadScriptManager { ID = "RadScriptManager1" });
            __parser.AddParsedSubObject(new LiteralControl("\r\n<div class=\"mainPanel\">\r\n    <img src=\"/images/black-reporting-16.png\" alt=\"\" />&nbsp;Add Scheduled Report<br /><br />\r\n    "));
            RadTabStrip tabs = this.RadTabStrip1 = new RadTabStrip { ID = "RadTabStrip1", Skin = "Metro", MultiPageID = "RadMultiPage1", SelectedIndex = 0 };
            foreach (string tab in new[] { "Report Settings", "Schedule", "Expiring Passwords Settings", "Auditing Settings" })
                tabs.Tabs.Add(new RadTab { Text = tab, Visible = !tab.EndsWith(" Settings") || tab == "Report Settings" });
            __parser.AddParsedSubObject(tabs);
            RadMultiPage pages = this.RadMultiPage1 = new RadMultiPage { ID = "RadMultiPage1", SelectedIndex = 0 };
            IParserAccessor __pages = pages;
            __pages.AddParsedSubObject(this.__BuildControlReportSettingsPage());
            __pages.AddParsedSubObject(this.__BuildControl__control55());
            __pages.AddParsedSubObject(this.__BuildControlSchedulePage());
            __pages.AddParsedSubObject(this.__BuildControl__control195());
            __pages.AddParsedSubObject(this.__BuildControlExpiringPasswordsPage());
            __pages.AddParsedSubObject(this.__BuildControl__control199());
            __pages.AddParsedSubObject(this.__BuildControlAuditingPage());
            __parser.AddParsedSubObject(pages);
            __parser.AddParsedSubObject(new LiteralControl("\r\n    <br />\r\n    "));
            __parser.AddParsedSubObject(this.SaveButton = new LinkButton { ID = "SaveButton", CssClass = "stLink2", Text = "Save" });
            __parser.AddParsedSubObject(new LiteralControl("&nbsp;|&nbsp;"));
            __parser.AddParsedSubObject(this.CancelButton = new LinkButton { ID = "CancelButton", CssClass = "stLink2", CausesValidation = false, Text = "Cancel" });
            __parser.AddParsedSubObject(new RequiredFieldValidator { ID = "ReportNameValidator", ControlToValidate = "ReportName", ErrorMessage = " Please specify a Report Name.", ForeColor = System.Drawing.Color.Red });
            __parser.AddParsedSubObject(new RequiredFieldValidator { ID = "FileNameValidator", ControlToValidate = "FileName", ErrorMessage = " Please specify a File Attachment Name.", ForeColor = System.Drawing.Color.Red });
            __parser.AddParsedSubObject(new LiteralControl("\r\n</div>\r\n"));
            return __ctrl;
        }

        // ---- Report Settings tab: the fields before the e-mail format ----
        private LiteralControl __BuildControl__control20() => __Row("Report Name", true, "<div style=\"padding: 15px;\">\r\n<fieldset><legend>Report Settings</legend>\r\n<table>");
        private TextBox __BuildControlReportName() => this.ReportName = new TextBox { ID = "ReportName", Width = Unit.Pixel(330), MaxLength = 100 };
        private LiteralControl __BuildControl__control21() => __Row("Description", false, "</td></tr>");
        private TextBox __BuildControlReportDescription() => this.ReportDescription = new TextBox { ID = "ReportDescription", Width = Unit.Pixel(330), MaxLength = 255 };
        private LiteralControl __BuildControl__control22() => __Row("CC Email Addresses", false, "</td></tr>");
        private TextBox __BuildControlCCEmailAddresses() => this.CCEmailAddresses = new TextBox { ID = "CCEmailAddresses", Width = Unit.Pixel(330), MaxLength = 255 };
        private LiteralControl __BuildControl__control23() => __Row("Email Report As", false, "</td></tr>", "<div style=\"float: left;\">");

        private static LiteralControl __Row(string label, bool required, string before, string after = "") =>
            new LiteralControl(before + "\r\n<tr><td style=\"width: 150px; height: 30px;\"><strong>" + label + "</strong>" + (required ? " <span class=\"requiredField\">*</span>" : "") +
                "</td><td style=\"width: 15px;\">:</td><td>" + after);

        private void __BuildControl__control24(ListItemCollection __ctrl)
        {
            __ctrl.Add(new ListItem("HTML Email", "HTML") { Selected = true });
            __ctrl.Add(new ListItem("CSV Attachment", "CSV"));
        }

        // ---- Schedule tab ----
        private RadComboBox __BuildControlReportHour()
        {
            RadComboBox __ctrl = this.ReportHour = new RadComboBox { ID = "ReportHour", Skin = "Metro", Width = Unit.Pixel(60) };
            this.__BuildControl__control57(__ctrl.Items);
            return __ctrl;
        }

        private void __BuildControl__control57(RadComboBoxItemCollection __ctrl)
        {
            __ctrl.Add(this.__BuildControl__control58());
            __ctrl.Add(this.__BuildControl__control59());
            for (int hour = 2; hour < 24; hour++) __ctrl.Add(new RadComboBoxItem(hour.ToString("00"), hour.ToString("00")));
        }

        private LiteralControl __BuildControl__control82() => new LiteralControl("&nbsp;:&nbsp;");

        private RadComboBox __BuildControlReportMinute()
        {
            RadComboBox __ctrl = this.ReportMinute = new RadComboBox { ID = "ReportMinute", Skin = "Metro", Width = Unit.Pixel(60) };
            for (int minute = 0; minute < 60; minute += 5) __ctrl.Items.Add(new RadComboBoxItem(minute.ToString("00"), minute.ToString("00")));
            return __ctrl;
        }

        private LiteralControl __BuildControl__control96() => new LiteralControl("<br /><br />\r\n<fieldset><legend>Frequency</legend>\r\n<table><tr><td valign=\"top\">");

        private RadioButtonList __BuildControlInterval()
        {
            RadioButtonList __ctrl = this.Interval = new RadioButtonList { ID = "Interval", AutoPostBack = true };
            __ctrl.Items.Add(new ListItem("One Time", "OneTime"));
            __ctrl.Items.Add(new ListItem("Daily", "Daily") { Selected = true });
            __ctrl.Items.Add(new ListItem("Weekly", "Weekly"));
            __ctrl.Items.Add(new ListItem("Monthly", "Monthly"));
            return __ctrl;
        }

        private LiteralControl __BuildControl__control102() => new LiteralControl("</td><td valign=\"top\" style=\"padding-left: 30px;\">");

        private HtmlGenericControl __BuildControlOneTimeDiv()
        {
            HtmlGenericControl __ctrl = this.OneTimeDiv = new HtmlGenericControl("div") { ID = "OneTimeDiv", Visible = false };
            ((IParserAccessor)__ctrl).AddParsedSubObject(new LiteralControl("Generate the report once, on "));
            ((IParserAccessor)__ctrl).AddParsedSubObject(this.ReportDate = new RadDatePicker { ID = "ReportDate", Width = Unit.Pixel(100) });
            return __ctrl;
        }

        private LiteralControl __BuildControl__control145() => new LiteralControl("\r\n");

        private HtmlGenericControl __BuildControlDailyDiv()
        {
            HtmlGenericControl __ctrl = this.DailyDiv = new HtmlGenericControl("div") { ID = "DailyDiv" };
            ((IParserAccessor)__ctrl).AddParsedSubObject(new LiteralControl("Generate the report every day."));
            return __ctrl;
        }

        private LiteralControl __BuildControl__control147() => new LiteralControl("\r\n");

        private HtmlGenericControl __BuildControlWeeklyDiv()
        {
            HtmlGenericControl __ctrl = this.WeeklyDiv = new HtmlGenericControl("div") { ID = "WeeklyDiv", Visible = false };
            ((IParserAccessor)__ctrl).AddParsedSubObject(new LiteralControl("Generate the report every week on:"));
            CheckBoxList days = this.DaysOfWeek = new CheckBoxList { ID = "DaysOfWeek", RepeatDirection = RepeatDirection.Horizontal };
            foreach (string day in System.Globalization.CultureInfo.InvariantCulture.DateTimeFormat.DayNames) days.Items.Add(day);
            ((IParserAccessor)__ctrl).AddParsedSubObject(days);
            return __ctrl;
        }

        private LiteralControl __BuildControl__control158() => new LiteralControl("\r\n");
        private LiteralControl __BuildControl__control159() => new LiteralControl("Generate the report every month on day:");

        private ListItem __BuildControl__control161() => new ListItem("1", "1");
        private ListItem __BuildControl__control162() => new ListItem("2", "2");
        private ListItem __BuildControl__control163() => new ListItem("3", "3");
        private ListItem __BuildControl__control164() => new ListItem("4", "4");
        private ListItem __BuildControl__control165() => new ListItem("5", "5");
        private ListItem __BuildControl__control166() => new ListItem("6", "6");
        private ListItem __BuildControl__control167() => new ListItem("7", "7");
        private ListItem __BuildControl__control168() => new ListItem("8", "8");
        private ListItem __BuildControl__control169() => new ListItem("9", "9");
        private ListItem __BuildControl__control170() => new ListItem("10", "10");
        private ListItem __BuildControl__control171() => new ListItem("11", "11");
        private ListItem __BuildControl__control172() => new ListItem("12", "12");
        private ListItem __BuildControl__control173() => new ListItem("13", "13");
        private ListItem __BuildControl__control174() => new ListItem("14", "14");
        private ListItem __BuildControl__control175() => new ListItem("15", "15");
        private ListItem __BuildControl__control176() => new ListItem("16", "16");
        private ListItem __BuildControl__control177() => new ListItem("17", "17");
        private ListItem __BuildControl__control178() => new ListItem("18", "18");
        private ListItem __BuildControl__control179() => new ListItem("19", "19");
        private ListItem __BuildControl__control180() => new ListItem("20", "20");
        private ListItem __BuildControl__control181() => new ListItem("21", "21");
        private ListItem __BuildControl__control182() => new ListItem("22", "22");
        private ListItem __BuildControl__control183() => new ListItem("23", "23");
        private ListItem __BuildControl__control184() => new ListItem("24", "24");
        private ListItem __BuildControl__control185() => new ListItem("25", "25");
        private ListItem __BuildControl__control186() => new ListItem("26", "26");
        private ListItem __BuildControl__control187() => new ListItem("27", "27");
        private ListItem __BuildControl__control188() => new ListItem("28", "28");
        private ListItem __BuildControl__control189() => new ListItem("29", "29");
        private ListItem __BuildControl__control190() => new ListItem("30", "30");
        private ListItem __BuildControl__control191() => new ListItem("31", "31");
        private ListItem __BuildControl__control192() => new ListItem("Last", "Last");

        // ---- Auditing Settings tab: its filters after the Platform and Instance lists ----
        private RadPageView __BuildControlAuditingPage()
        {
            RadPageView __ctrl = this.AuditingPage = new RadPageView { ID = "AuditingPage" };
            IParserAccessor __parser = __ctrl;
            __parser.AddParsedSubObject(this.__BuildControl__control200());
            __parser.AddParsedSubObject(this.__BuildControlPlatform());
            __parser.AddParsedSubObject(this.__BuildControl__control208());
            __parser.AddParsedSubObject(this.__BuildControlInstance());
            __parser.AddParsedSubObject(this.__BuildControl__control213());
            __parser.AddParsedSubObject(this.__BuildControlPasswordListComboBox());
            __parser.AddParsedSubObject(this.__BuildControl__control214());
            __parser.AddParsedSubObject(this.__BuildControlActivityType());
            __parser.AddParsedSubObject(new LiteralControl("\r\n</td></tr></table>\r\n</fieldset>\r\n</div>\r\n"));
            return __ctrl;
        }

        private RadComboBox __BuildControlActivityType()
        {
            RadComboBox __ctrl = this.ActivityType = new RadComboBox { ID = "ActivityType", Skin = "Metro", Width = Unit.Pixel(300) };
            this.__BuildControl__control215(__ctrl.Items);
            return __ctrl;
        }

        private void __BuildControl__control215(RadComboBoxItemCollection __ctrl)
        {
            __ctrl.Add(this.__BuildControl__control216());
            __ctrl.Add(this.__BuildControl__control217());
            __ctrl.Add(this.__BuildControl__control218());
            __ctrl.Add(this.__BuildControl__control219());
        }
    }
}
