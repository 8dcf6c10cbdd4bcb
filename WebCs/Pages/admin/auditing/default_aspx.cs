// The members of the generated page class ASP.admin_auditing_default_aspx (part 020) that its fragment calls and does not
// hold, and the page around the fragment's grid, Export link and purge box: the skeleton (constructor, FrameworkInitialize,
// control tree, head and form, GetTypeHashCode, ProcessRequest), the AuditDate and template columns, written plainly.
using System;
using System.Web.UI;
using System.Web.UI.HtmlControls;
using System.Web.UI.WebControls;
using Telerik.Web.UI;

namespace ASP
{
    public partial class admin_auditing_default_aspx
    {
        private static bool __initialized;
        private static object __fileDependencies;

        [System.Diagnostics.DebuggerNonUserCode]
        public admin_auditing_default_aspx()
        {
            this.AppRelativeVirtualPath = "~/Admin/Auditing/Default.aspx";
            if (!__initialized)
            {
                __fileDependencies = this.GetWrappedFileDependencies(new[] { "~/Admin/Auditing/Default.aspx", "~/Admin/Auditing/Default.aspx.cs" });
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
        public override int GetTypeHashCode() => 1218355421;

        [System.Diagnostics.DebuggerNonUserCode]
        public override void ProcessRequest(System.Web.HttpContext context) => base.ProcessRequest(context);

        private void __BuildControlTree(admin_auditing_default_aspx __ctrl)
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
            __parser.AddParsedSubObject(new LiteralControl("\r\n<div class=\"mainPanel\">\r\n    <img src=\"/images/black-auditing-16.png\" alt=\"\" />&nbsp;Auditing<br /><br />\r\n    "));
            __parser.AddParsedSubObject(this.__BuildControlRadGrid1());
            __parser.AddParsedSubObject(this.__BuildControl__control210());
            __parser.AddParsedSubObject(this.__BuildControlExportButton());
            __parser.AddParsedSubObject(this.__BuildControl__control212());
            __parser.AddParsedSubObject(this.__BuildControlPurgeAuditingDiv());
            __parser.AddParsedSubObject(this.__BuildControl__control224());
            __parser.AddParsedSubObject(new LiteralControl("</div>\r\n</div>\r\n"));
            return __ctrl;
        }

        private GridDateTimeColumn __BuildControl__control157() =>
            new GridDateTimeColumn { DataField = "AuditDate", UniqueName = "AuditDate", SortExpression = "AuditDate", HeaderText = "Audit Date", AutoPostBackOnFilter = true };

        private GridTemplateColumn __BuildControl__control158() => __TemplateColumn("FirstName", "First Name");
        private GridTemplateColumn __BuildControl__control162() => __TemplateColumn("Surname", "Surname");
        private GridTemplateColumn __BuildControl__control166() => __TemplateColumn("UserID", "UserID");
        private GridTemplateColumn __BuildControl__control170() => __TemplateColumn("Activity", "Activity");
        private GridTemplateColumn __BuildControl__control174() => __TemplateColumn("TreePath", "Tree Path");
        private GridTemplateColumn __BuildControl__control178() => __TemplateColumn("PasswordList", "Password List");
        private GridTemplateColumn __BuildControl__control183() => __TemplateColumn("Title", "Title");
        private GridTemplateColumn __BuildControl__control187() => __TemplateColumn("UserName", "UserName");

        /// <summary>A filterable, sortable text column whose cell shows the row's field.</summary>
        private GridTemplateColumn __TemplateColumn(string field, string header) => new GridTemplateColumn
        {
            DataField = field, UniqueName = field, SortExpression = field, HeaderText = header, DataType = typeof(string), AutoPostBackOnFilter = true,
            ItemTemplate = new CompiledBindableTemplateBuilder(cell => ((IParserAccessor)cell).AddParsedSubObject(__BoundText(field)), null)
        };

        /// <summary>The Description text at the start of its cell.</summary>
        private DataBoundLiteralControl __BuildControl__control193() => __BoundText("Description");

        private DataBoundLiteralControl __BoundText(string field)
        {
            DataBoundLiteralControl __ctrl = new DataBoundLiteralControl(0, 1);
            __ctrl.DataBinding += (sender, e) => __ctrl.SetDataBoundString(0, System.Web.HttpUtility.HtmlEncode(Convert.ToString(this.Eval(field))));
            return __ctrl;
        }

        private LiteralControl __BuildControl__control195() => new LiteralControl("View Password");
    }
}
