// The builders of the generated class of ~/admin/useraccountpolicies/edit.aspx that none of part 026's five pieces holds: the rows of
// tab 1 that are missing, tabs 2 and 3 whole, the start of tab 4, and the first items of the authentication option and mobile record
// combos. The lost markup is rewritten plainly: each setting a row of the table, each value a combo offering "Ignore" (value "").
namespace ASP
{
    using System.Web.UI;
    using Telerik.Web.UI;
    using C = global::UserSettingControls;

    public partial class admin_useraccountpolicies_edit_aspx
    {
        /// <summary>Opens the row of setting <paramref name="id"/> (closing the previous row first, unless it is a table's first), up to its value cell.</summary>
        private static string __RowStart(int id, string title, string note)
        {
            string alt = id % 2 == 0 ? " class=\"alternateRow\"" : "";
            return "\r\n                            <tr>\r\n                                <td" + alt + " style=\"text-align: center;\">" + id + "</td>\r\n                                <td" + alt +
                ">\r\n                                    <div class=\"SettingDescription\">" + title + "</div>\r\n                                    <i>" + note +
                "</i>\r\n                                </td>\r\n                                <td" + alt + ">\r\n                                    ";
        }

        private const string __RowEnd = "\r\n                                </td>\r\n                            </tr>";

        private static LiteralControl __Row(int id, string title, string note) => new LiteralControl(__RowEnd + __RowStart(id, title, note));

        /// <summary>Opens a tab's table with its header row and its first setting's row.</summary>
        private static LiteralControl __Table(string intro, int id, string title, string note) => new LiteralControl("\r\n                    <div style=\"padding: 15px;\">\r\n                        " + intro +
            "<br /><br />\r\n                        <table cellpadding=\"0\" cellspacing=\"0\" class=\"mystyle\" style=\"width: 100%;\">\r\n                            <tr>\r\n                                <td style=\"width: 60px; text-align: center;\">Setting ID</td>\r\n                                <td style=\"width: 440px;\">Setting</td>\r\n                                <td style=\"width: 200px;\">Value</td>\r\n                            </tr>" +
            __RowStart(id, title, note));

        private static LiteralControl __EndTable() => new LiteralControl(__RowEnd + "\r\n                        </table>\r\n                    </div>\r\n                ");

        private RadComboBox __Setting(string id, params string[] textValues)
        {
            var values = new string[textValues.Length + 2];
            values[0] = "Ignore"; values[1] = "";
            textValues.CopyTo(values, 2);
            return C.Combo(this, id, true, 300, values);
        }

        // ---------------- Tab 1: User Preferences ----------------

        private LiteralControl __BuildControl__control96() => __Row(2, "Auto Generate New Password When Adding a New Record", "Whether a new password is generated when a new password record is added");
        private RadComboBox __BuildControlAutoGeneratePasswords() => this.AutoGeneratePasswords = __Setting("AutoGeneratePasswords", C.YesNo);
        private LiteralControl __BuildControl__control101() => __Row(3, "Remember the last search when returning to a Password List", "");
        private RadComboBox __BuildControlEnableSearchStickiness() => this.EnableSearchStickiness = __Setting("EnableSearchStickiness", C.YesNo);
        private LiteralControl __BuildControl__control106() => __Row(4, "Show the Actions toolbar on Password Lists", "");
        private RadComboBox __BuildControlShowActionsToolbar() => this.ShowActionsToolbar = __Setting("ShowActionsToolbar", C.YesNo);
        private LiteralControl __BuildControl__control112() => __Row(5, "Click to open the Navigation Menu", "Rather than opening it by hovering over it");
        private RadComboBox __BuildControlClickToOpenNavMenu() => this.ClickToOpenNavMenu = __Setting("ClickToOpenNavMenu", C.YesNo);
        private LiteralControl __BuildControl__control117() => __Row(6, "Locale (Date Format)", "The format dates are shown in");
        private RadComboBox __BuildControlLocaleComboBox() => this.LocaleComboBox = __Setting("LocaleComboBox");
        private LiteralControl __BuildControl__control118() => __Row(7, "Select which Authentication Option the users will use", "The authentication used when the users sign in");

        private RadComboBoxItem __BuildControl__control120() => new RadComboBoxItem("Ignore", "");
        private RadComboBoxItem __BuildControl__control121() => new RadComboBoxItem("", "") { IsSeparator = true };
        private RadComboBoxItem __BuildControl__control122() => new RadComboBoxItem("Passthrough AD Authentication", "0");
        private RadComboBoxItem __BuildControl__control123() => new RadComboBoxItem("Manual AD Authentication", "1");
        private RadComboBoxItem __BuildControl__control124() => new RadComboBoxItem("Manual AD and Google Authenticator", "2");
        private RadComboBoxItem __BuildControl__control125() => new RadComboBoxItem("Manual AD and RSA SecurID Authentication", "3");
        private RadComboBoxItem __BuildControl__control126() => new RadComboBoxItem("Manual AD and ScramblePad Authentication", "4");
        private RadComboBoxItem __BuildControl__control127() => new RadComboBoxItem("Manual AD and Email Temporary Pin Code", "9");

        // ---------------- Tab 2: Password List Screen Options ----------------

        private RadPageView __BuildControlRadPageView2()
        {
            var @__ctrl = new RadPageView { ID = "RadPageView2" };
            this.RadPageView2 = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            IParserAccessor @__parser = @__ctrl;
            foreach (Control c in new Control[] {
                this.__BuildControl__control153(), this.P_ShowHeader = __Setting("P_ShowHeader", C.YesNo),
                __Row(12, "Show the 'Filter' row on all Passwords Grids", "This allows filtering the records on each column"), this.P_ShowFilters = __Setting("P_ShowFilters", C.YesNo),
                __Row(13, "Show the 'Header' row on the Recent Activity Grid", ""), this.RA_ShowHeader = __Setting("RA_ShowHeader", C.YesNo),
                __Row(14, "Show the Recent Activity Grid", ""), this.RA_Visible = __Setting("RA_Visible", C.YesNo),
                __Row(15, "Pager Style of the Passwords Grids", "How the pages of records are navigated"),
                this.PagerStyle = __Setting("PagerStyle", "Next and Previous", "NextPrev", "Next, Previous and Numeric", "NextPrevAndNumeric", "Advanced", "Advanced", "Slider", "Slider"),
                __Row(16, "Show the Charts on Password Lists", ""), this.Charts_Visible = __Setting("Charts_Visible", C.YesNo),
                __Row(17, "Sort order of the Passwords Grids", ""), this.SortPasswordListGrids = __Setting("SortPasswordListGrids", C.PasswordListSorts),
                __EndTable() })
                @__parser.AddParsedSubObject(c);
            return @__ctrl;
        }

        private LiteralControl __BuildControl__control218() => new LiteralControl("\r\n                <!-- End of Password List Screen Options Tab -->\r\n                <!-- Beginning of Home Page and Folder Screen Options Tab -->\r\n                ");

        // ---------------- Tab 3: Home Page and Folder Screen Options ----------------

        private RadPageView __BuildControlRadPageView3()
        {
            var @__ctrl = new RadPageView { ID = "RadPageView3" };
            this.RadPageView3 = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            IParserAccessor @__parser = @__ctrl;
            foreach (Control c in new Control[] {
                __Table("Each of the options below relate to the settings the users sees when they click on the 'Screen Options' button for the Home Page and Folder pages.",
                    18, "Allow the panels on the Home Page and Folder pages to be rearranged", ""), this.DockSettings = __Setting("DockSettings", C.YesNo),
                __Row(19, "Show the Statistics Chart", ""), this.Statistics_Visible = __Setting("Statistics_Visible", C.YesNo),
                __Row(20, "Statistics Chart Type", ""), this.StatisticsGraphType = __Setting("StatisticsGraphType", "Bar", "Bar", "Column", "Column", "Line", "Line", "Pie", "Pie"),
                __Row(21, "Stack the series of the Statistics Chart", ""), this.StatisticsGraphStacked = __Setting("StatisticsGraphStacked", C.YesNo),
                __Row(22, "Statistics Chart Theme", ""), this.StatisticsGraphTheme = __Setting("StatisticsGraphTheme", "Default", "Default", "Metro", "Metro", "Black", "Black"),
                __Row(23, "Sort order of the Home Page and Folder Grids", ""), this.SortHomeFolderGrids = __Setting("SortHomeFolderGrids", C.HomeFolderSorts),
                __EndTable() })
                @__parser.AddParsedSubObject(c);
            return @__ctrl;
        }

        private LiteralControl __BuildControl__control261() => new LiteralControl("\r\n                <!-- End of Home Page and Folder Screen Options Tab -->\r\n                <!-- Beginning of Mobile Access Options Tab -->\r\n                ");

        // ---------------- Tab 4: Mobile Access Options ----------------

        private LiteralControl __BuildControl__control262() => __Table("Each of the options below relate to the settings the users sees on the Mobile Client.", 24, "The page the Mobile Client opens on", "");
        private RadComboBox __BuildControlMobileHomePage() => this.MobileHomePage = __Setting("MobileHomePage", "Search", "Search", "Favorites", "Favorites");
        private LiteralControl __BuildControl__control267() => __Row(25, "Number of search records the Mobile Client returns", "");

        private RadComboBoxItem __BuildControl__control269() => new RadComboBoxItem("Ignore", "");
        private RadComboBoxItem __MobileMaxRecordsItem(int n) => new RadComboBoxItem(n.ToString(), n.ToString());
        private RadComboBoxItem __BuildControl__control270() => __MobileMaxRecordsItem(10);
        private RadComboBoxItem __BuildControl__control271() => __MobileMaxRecordsItem(20);
        private RadComboBoxItem __BuildControl__control272() => __MobileMaxRecordsItem(30);
        private RadComboBoxItem __BuildControl__control273() => __MobileMaxRecordsItem(40);
        private RadComboBoxItem __BuildControl__control274() => __MobileMaxRecordsItem(50);
        private RadComboBoxItem __BuildControl__control275() => __MobileMaxRecordsItem(60);
        private RadComboBoxItem __BuildControl__control276() => __MobileMaxRecordsItem(70);
        private RadComboBoxItem __BuildControl__control277() => __MobileMaxRecordsItem(80);
        private RadComboBoxItem __BuildControl__control278() => __MobileMaxRecordsItem(90);
        private RadComboBoxItem __BuildControl__control279() => __MobileMaxRecordsItem(100);
        private RadComboBoxItem __BuildControl__control280() => __MobileMaxRecordsItem(110);
        private RadComboBoxItem __BuildControl__control281() => __MobileMaxRecordsItem(120);
        private RadComboBoxItem __BuildControl__control282() => __MobileMaxRecordsItem(130);
        private RadComboBoxItem __BuildControl__control283() => __MobileMaxRecordsItem(140);
        private RadComboBoxItem __BuildControl__control284() => __MobileMaxRecordsItem(150);
        private RadComboBoxItem __BuildControl__control285() => __MobileMaxRecordsItem(160);
        private RadComboBoxItem __BuildControl__control286() => __MobileMaxRecordsItem(170);
        private RadComboBoxItem __BuildControl__control287() => __MobileMaxRecordsItem(180);
        private RadComboBoxItem __BuildControl__control288() => __MobileMaxRecordsItem(190);
        private RadComboBoxItem __BuildControl__control289() => __MobileMaxRecordsItem(200);
        private RadComboBoxItem __BuildControl__control290() => __MobileMaxRecordsItem(210);
        private RadComboBoxItem __BuildControl__control291() => __MobileMaxRecordsItem(220);
        private RadComboBoxItem __BuildControl__control292() => __MobileMaxRecordsItem(230);
        private RadComboBoxItem __BuildControl__control293() => __MobileMaxRecordsItem(240);
        private RadComboBoxItem __BuildControl__control294() => __MobileMaxRecordsItem(250);
        private RadComboBoxItem __BuildControl__control295() => __MobileMaxRecordsItem(260);
        private RadComboBoxItem __BuildControl__control296() => __MobileMaxRecordsItem(270);
        private RadComboBoxItem __BuildControl__control297() => __MobileMaxRecordsItem(280);
        private RadComboBoxItem __BuildControl__control298() => __MobileMaxRecordsItem(290);
        private RadComboBoxItem __BuildControl__control299() => __MobileMaxRecordsItem(300);
        private RadComboBoxItem __BuildControl__control300() => __MobileMaxRecordsItem(310);
        private RadComboBoxItem __BuildControl__control301() => __MobileMaxRecordsItem(320);
        private RadComboBoxItem __BuildControl__control302() => __MobileMaxRecordsItem(330);
        private RadComboBoxItem __BuildControl__control303() => __MobileMaxRecordsItem(340);
        private RadComboBoxItem __BuildControl__control304() => __MobileMaxRecordsItem(350);
        private RadComboBoxItem __BuildControl__control305() => __MobileMaxRecordsItem(360);
        private RadComboBoxItem __BuildControl__control306() => __MobileMaxRecordsItem(370);
        private RadComboBoxItem __BuildControl__control307() => __MobileMaxRecordsItem(380);
        private RadComboBoxItem __BuildControl__control308() => __MobileMaxRecordsItem(390);
        private RadComboBoxItem __BuildControl__control309() => __MobileMaxRecordsItem(400);
        private RadComboBoxItem __BuildControl__control310() => __MobileMaxRecordsItem(410);
        private RadComboBoxItem __BuildControl__control311() => __MobileMaxRecordsItem(420);
        private RadComboBoxItem __BuildControl__control312() => __MobileMaxRecordsItem(430);
        private RadComboBoxItem __BuildControl__control313() => __MobileMaxRecordsItem(440);
        private RadComboBoxItem __BuildControl__control314() => __MobileMaxRecordsItem(450);
    }
}
