// The members of the generated class of ~/passwords/shared/bulkpermissionspasswords.aspx that part 009's middle slice does not hold:
// the page skeleton (constructor, head, form, control tree), the literal before the search results, the Administrator permissions
// list at the end and the Page Inspector helper. The lost markup around the slice is written plainly, with the controls the code-behind uses.
namespace ASP
{
    using System.Web.UI;
    using System.Web.UI.HtmlControls;
    using System.Web.UI.WebControls;
    using Telerik.Web.UI;

    public partial class passwords_shared_bulkpermissionspasswords_aspx : System.Web.SessionState.IRequiresSessionState
    {
        private static bool __initialized;
        private static object __fileDependencies;

        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        public passwords_shared_bulkpermissionspasswords_aspx()
        {
            this.AppRelativeVirtualPath = "~/passwords/shared/bulkpermissionspasswords.aspx";
            if (!__initialized)
            {
                __fileDependencies = this.GetWrappedFileDependencies(new string[] { "~/passwords/shared/bulkpermissionspasswords.aspx" });
                __initialized = true;
            }
        }

        protected override bool SupportAutoEvents => false;

        private void __PageInspector_SetTraceData(params object[] parameters) { }

        private static LiteralControl __Text(string text) => new LiteralControl(text);

        private static void __Add(Control parent, params Control[] children)
        {
            IParserAccessor @__parser = parent;
            foreach (var c in children) @__parser.AddParsedSubObject(c);
        }

        private HtmlHead __BuildControlHead1()
        {
            this.Head1 = new HtmlHead("head") { ID = "Head1" };
            var link = new HtmlLink { Href = "~/App_Themes/stylesheet-7721.css" };
            link.Attributes["rel"] = "stylesheet";
            link.Attributes["type"] = "text/css";
            this.litHead = new Literal { ID = "litHead" };
            __Add(this.Head1, link, __Text("\r\n<script type=\"text/javascript\" src=\"/App_JScript/jquery-1.9.1.min.js\"></script>\r\n"), new HtmlTitle(), this.litHead);
            return this.Head1;
        }

        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private LiteralControl __BuildControl__control66() => __Text("\r\n                                    ");

        private RadAjaxPanel __BuildControlRadAjaxPanel4()
        {
            this.AdminPasswordsAccessListBox = new RadListBox
            {
                ID = "AdminPasswordsAccessListBox", Height = Unit.Pixel(95), Width = Unit.Pixel(200), Skin = "Metro",
                SelectionMode = ListBoxSelectionMode.Multiple, Sort = RadListBoxSort.Ascending, CausesValidation = false
            };
            this.RadAjaxPanel4 = new RadAjaxPanel { ID = "RadAjaxPanel4", Width = Unit.Pixel(200) };
            __Add(this.RadAjaxPanel4, __Text("\r\n                                                "), this.AdminPasswordsAccessListBox, __Text("\r\n                                            "));
            return this.RadAjaxPanel4;
        }

        private RadAjaxPanel __BuildControlMainPanel()
        {
            this.MainPanel = new RadAjaxPanel { ID = "MainPanel", CssClass = "mainPanel", Width = Unit.Percentage(100) };
            __Add(this.MainPanel,
                __Text("\r\n        <div class=\"title\">&nbsp;Bulk Permissions on Individual Passwords</div>\r\n        <div class=\"line\"></div>\r\n" +
                    "        <div style=\"padding: 10px;\">Select a user or security group, then grant or revoke its permissions on the passwords of this Password List.<br /><br />\r\n" +
                    "            <table style=\"border-width: 0px;\" cellpadding=\"0\" cellspacing=\"0\">\r\n                            <tr>\r\n" +
                    "                                <td style=\"width: 200px; vertical-align: top;\">\r\n                                   <b>Users and Security Groups</b>\r\n                                    "),
                this.__BuildControlRadAjaxPanel1(), this.__BuildControl__control68(), this.__BuildControlRadAjaxPanel5(), this.__BuildControl__control71(),
                this.__BuildControlGrantViewButton(), this.__BuildControl__control72(), this.__BuildControlRevokeViewButton(), this.__BuildControl__control73(),
                this.__BuildControlRadAjaxPanel2(), this.__BuildControl__control76(), this.__BuildControlGrantModifyButton(), this.__BuildControl__control77(),
                this.__BuildControlRevokeModifyButton(), this.__BuildControl__control78(), this.__BuildControlRadAjaxPanel3(), this.__BuildControl__control81(),
                this.__BuildControlGrantListAdminButton(), this.__BuildControl__control82(), this.__BuildControlRevokeListAdminButton(),
                __Text("\r\n                                        </td>\r\n                                        <td>&nbsp;</td>\r\n                                        <td style=\"width: 125px; vertical-align: top;\">\r\n                                            "),
                this.__BuildControlRadAjaxPanel4(),
                __Text("\r\n                                        </td>\r\n\t                                    </tr>\r\n                                    </table>\r\n                                </td>\r\n                            </tr>\r\n            </table>\r\n        </div>\r\n    "));
            return this.MainPanel;
        }

        private HtmlForm __BuildControlform1()
        {
            this.form1 = new HtmlForm { ID = "form1" };
            this.RadScriptManager1 = new RadScriptManager { ID = "RadScriptManager1", AsyncPostBackTimeout = 3600 };
            this.RadAjaxManager1 = new RadAjaxManager { ID = "RadAjaxManager1" };
            __Add(this.form1, this.RadScriptManager1, this.RadAjaxManager1, __Text("\r\n    <div id=\"outerPageContainer\" class=\"outerPageContainer\">\r\n    "),
                this.__BuildControlMainPanel(), __Text("\r\n    </div>\r\n"));
            return this.form1;
        }

        private void __BuildControlTree(passwords_shared_bulkpermissionspasswords_aspx @__ctrl)
        {
            __Add(@__ctrl, __Text("\r\n<!DOCTYPE html>\r\n<html xmlns=\"http://www.w3.org/1999/xhtml\">\r\n"), this.__BuildControlHead1(), __Text("\r\n<body>\r\n"),
                this.__BuildControlform1(), __Text("\r\n</body>\r\n</html>\r\n"));
        }

        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        protected override void FrameworkInitialize()
        {
            base.FrameworkInitialize();
            this.__BuildControlTree(this);
            this.AddWrappedFileDependencies(__fileDependencies);
            this.Request.ValidateInput();
        }

        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        public override int GetTypeHashCode() => 1549217453;

        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        public override void ProcessRequest(System.Web.HttpContext context) => base.ProcessRequest(context);
    }
}
