/*
 * Builds the server-side control tree for an audit listing page. The main control is a paged,
 * sortable and filterable Telerik RadGrid of audit rows; below it sit an Export link and a purge
 * drop-down inside an inline div. Each builder method either creates one control and returns it,
 * or fills a settings object or collection it is handed. Parent builders call their children's
 * builders first, then attach the results in render order through
 * IParserAccessor.AddParsedSubObject or collection Add calls. The grid, the Export link, the purge
 * combo and its div are stored in the page fields RadGrid1, ExportButton, PurgeAuditing and
 * PurgeAuditingDiv. The two links and the spacer in each grid row get their command argument and
 * visibility from DataBinding handlers that read PasswordID and PasswordListID from the row being
 * bound.
 */
namespace ASP
{
    using ASP;
    using System;
    using System.CodeDom.Compiler;
    using System.Diagnostics;
    using System.Globalization;
    using System.Net.Mail;
    using System.Runtime.CompilerServices;
    using System.Security.Principal;
    using System.Web;
    using System.Web.Caching;
    using System.Web.DynamicData;
    using System.Web.Hosting;
    using System.Web.Profile;
    using System.Web.Security;
    using System.Web.SessionState;
    using System.Web.UI;
    using System.Web.UI.HtmlControls;
    using System.Web.UI.WebControls;
    using System.Web.UI.WebControls.WebParts;
    using Telerik.Web.UI;
    

    public partial class admin_auditing_default_aspx : global::admin_auditing_default {

        /// <summary>
        /// Builds the view-password link placed in each row's Description cell. ApplyStyleSheetSkin
        /// runs before ID, CssClass and CommandName are assigned, so those explicit values override
        /// any matching values from a theme skin; moving the skin call after them would let the
        /// skin win. TemplateControl ties the link to this page as its owning template control.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.WebControls.LinkButton __BuildControl__control194() {
            System.Web.UI.WebControls.LinkButton @__ctrl;
            @__ctrl = new System.Web.UI.WebControls.LinkButton();

            #line 480 "Admin\Auditing\Default.aspx"
            @__ctrl.TemplateControl = this;

            #line default
            #line hidden
            
            #line 480 "Admin\Auditing\Default.aspx"
            @__ctrl.ApplyStyleSheetSkin(this);

            #line default
            #line hidden
            
            #line 480 "Admin\Auditing\Default.aspx"
            // This ID is repeated in every row, because the template that contains it is
            // instantiated once per grid row.
            @__ctrl.ID = "ViewPasswordButtonFromAuditing";
            
            #line default
            #line hidden
            
            #line 480 "Admin\Auditing\Default.aspx"
            @__ctrl.CssClass = "GridHyperlink";
            
            #line default
            #line hidden
            
            #line 480 "Admin\Auditing\Default.aspx"
            // A click bubbles this command name, together with the CommandArgument set at bind
            // time, up through the grid row. A handler can tell this link apart from the
            // view-history link only by this name.
            @__ctrl.CommandName = "ViewPasswordFromAuditing";
            
            #line default
            #line hidden

            // The link's caption is not a Text property. It is the literal returned by
            // __BuildControl__control195, added as the link's only child.
            System.Web.UI.LiteralControl __ctrl1;
            __ctrl1 = this.__BuildControl__control195();
            System.Web.UI.IParserAccessor __parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
            __parser.AddParsedSubObject(__ctrl1);
            
            #line 480 "Admin\Auditing\Default.aspx"
            // The command argument and the visibility cannot be fixed here because they depend on
            // the row. They are filled in by __DataBinding__control194 each time the grid binds
            // data into this row.
            @__ctrl.DataBinding += new System.EventHandler(this.__DataBinding__control194);
            
            #line default
            #line hidden

            #line 480 "Admin\Auditing\Default.aspx"
            // Hands the finished link to the page's trace-data hook before returning it. The
            // array's other entries are passed through unchanged.
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        33283,
                        360,
                        false});

            #line default
            #line hidden
            return @__ctrl;
        }

        /// <summary>
        /// Runs when the view-password link is data-bound. sender is the link itself. Its
        /// BindingContainer is cast to GridItem, whose DataItem is the row's record, so the cast
        /// assumes the link sits inside a grid item template as __BuildControl__control192 places
        /// it.
        /// </summary>
        public void __DataBinding__control194(object sender, System.EventArgs e) {
            Telerik.Web.UI.GridItem Container;
            System.Web.UI.WebControls.LinkButton target;
            target = ((System.Web.UI.WebControls.LinkButton)(sender));
            Container = ((Telerik.Web.UI.GridItem)(target.BindingContainer));


            #line 480 "Admin\Auditing\Default.aspx"
            // Joins the row's PasswordID and PasswordListID with the ¿ character into one command
            // argument. For example, PasswordID 42 and PasswordListID 7 give "42¿7". Whatever
            // reads the argument has to split on that same character, so the split works only
            // while neither value contains it. Convert.ToString with a culture returns the
            // formatted string as it is.
            target.CommandArgument = System.Convert.ToString(string.Format("{0}¿{1}", this.Eval("PasswordID"), this.Eval("PasswordListID")), System.Globalization.CultureInfo.CurrentCulture);

            #line default
            #line hidden

            #line 480 "Admin\Auditing\Default.aspx"
            // Shows the link only when PasswordID has text. CompareString with false does a binary
            // comparison against "": for empty text it returns 0, IIf picks the string "False",
            // and ToBoolean turns that into false. Any other text, such as "42", gives "True" and
            // therefore true. A DBNull value also prints as empty text, so rows with a
            // database-null PasswordID hide the link.
            target.Visible = Microsoft.VisualBasic.CompilerServices.Conversions.ToBoolean(Microsoft.VisualBasic.Interaction.IIf(Microsoft.VisualBasic.CompilerServices.Operators.CompareString(System.Web.UI.DataBinder.Eval(Container.DataItem, "PasswordID").ToString(), "", false) == 0, (object)"False", (object)"True"));

            #line default
            #line hidden
        }

        /// <summary>
        /// Whitespace literal emitted between the view-password link and the LinkSpacer span. It
        /// affects only the spacing of the produced HTML and carries no data.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control196() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("\r\n            ");
            
            #line 486 "Admin\Auditing\Default.aspx"
            @__ctrl.TemplateControl = this;
            
            #line default
            #line hidden

            #line 486 "Admin\Auditing\Default.aspx"
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        33643,
                        14,
                        true});

            #line default
            #line hidden
            return @__ctrl;
        }

        /// <summary>
        /// Separator text: a pipe between two non-breaking spaces. It is the only child of the
        /// LinkSpacer span, so it appears and disappears together with that span.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control198() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("&nbsp;|&nbsp;");

            #line 487 "Admin\Auditing\Default.aspx"
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        33799,
                        13,
                        true});

            #line default
            #line hidden
            return @__ctrl;
        }

        /// <summary>
        /// Builds the LinkSpacer span that sits between the two row links. The separator literal is
        /// wrapped in a server-side span so that __DataBinding__control197 can hide it with the
        /// same rule the links use. Without that, a row with an empty PasswordID would still show a
        /// lone pipe after both links were hidden.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.HtmlControls.HtmlGenericControl __BuildControl__control197() {
            System.Web.UI.HtmlControls.HtmlGenericControl @__ctrl;
            @__ctrl = new System.Web.UI.HtmlControls.HtmlGenericControl("span");

            #line 487 "Admin\Auditing\Default.aspx"
            @__ctrl.TemplateControl = this;

            #line default
            #line hidden
            
            #line 487 "Admin\Auditing\Default.aspx"
            @__ctrl.ID = "LinkSpacer";
            
            #line default
            #line hidden

            System.Web.UI.LiteralControl __ctrl1;
            __ctrl1 = this.__BuildControl__control198();
            System.Web.UI.IParserAccessor __parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
            __parser.AddParsedSubObject(__ctrl1);
            
            #line 487 "Admin\Auditing\Default.aspx"
            // Visibility can only be decided per row, so it is set in the DataBinding handler
            // rather than here.
            @__ctrl.DataBinding += new System.EventHandler(this.__DataBinding__control197);
            
            #line default
            #line hidden

            #line 487 "Admin\Auditing\Default.aspx"
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        33657,
                        162,
                        false});

            #line default
            #line hidden
            return @__ctrl;
        }

        /// <summary>
        /// DataBinding handler for the spacer span. It uses the same BindingContainer-to-GridItem
        /// cast as the link handlers, because the span lives in the same row template.
        /// </summary>
        public void __DataBinding__control197(object sender, System.EventArgs e) {
            Telerik.Web.UI.GridItem Container;
            System.Web.UI.HtmlControls.HtmlGenericControl target;
            target = ((System.Web.UI.HtmlControls.HtmlGenericControl)(sender));
            Container = ((Telerik.Web.UI.GridItem)(target.BindingContainer));


            #line 487 "Admin\Auditing\Default.aspx"
            // Uses the exact empty-PasswordID test found in both link handlers: empty text hides
            // the span, anything else shows it. The three tests have to be changed together.
            // Otherwise a row could show links with no separator between them, or a separator with
            // no links beside it.
            target.Visible = Microsoft.VisualBasic.CompilerServices.Conversions.ToBoolean(Microsoft.VisualBasic.Interaction.IIf(Microsoft.VisualBasic.CompilerServices.Operators.CompareString(System.Web.UI.DataBinder.Eval(Container.DataItem, "PasswordID").ToString(), "", false) == 0, (object)"False", (object)"True"));

            #line default
            #line hidden
        }

        /// <summary>
        /// Whitespace literal between the spacer span and the view-history link. It only shapes the
        /// emitted markup.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control199() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("\r\n            ");
            
            #line 496 "Admin\Auditing\Default.aspx"
            @__ctrl.TemplateControl = this;
            
            #line default
            #line hidden

            #line 496 "Admin\Auditing\Default.aspx"
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        33819,
                        14,
                        true});

            #line default
            #line hidden
            return @__ctrl;
        }

        /// <summary>
        /// Fixed caption of the view-history link, attached as that link's only child by
        /// __BuildControl__control200.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control201() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("View History");

            #line 499 "Admin\Auditing\Default.aspx"
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        34161,
                        12,
                        true});

            #line default
            #line hidden
            return @__ctrl;
        }

        /// <summary>
        /// Builds the view-history link, which mirrors the view-password link. It uses the same
        /// skin-then-properties order and the same GridHyperlink class, but its CommandName is
        /// "ViewHistoryFromAuditing". A command handler therefore receives identical arguments from
        /// both links and must branch on the name.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.WebControls.LinkButton __BuildControl__control200() {
            System.Web.UI.WebControls.LinkButton @__ctrl;
            @__ctrl = new System.Web.UI.WebControls.LinkButton();

            #line 498 "Admin\Auditing\Default.aspx"
            @__ctrl.TemplateControl = this;

            #line default
            #line hidden
            
            #line 498 "Admin\Auditing\Default.aspx"
            @__ctrl.ApplyStyleSheetSkin(this);

            #line default
            #line hidden
            
            #line 498 "Admin\Auditing\Default.aspx"
            // This ID is repeated per row, like the view-password link's, because the template is
            // instantiated once for each grid row.
            @__ctrl.ID = "ViewHistoryButtonFromAuditing";
            
            #line default
            #line hidden
            
            #line 498 "Admin\Auditing\Default.aspx"
            @__ctrl.CssClass = "GridHyperlink";
            
            #line default
            #line hidden
            
            #line 498 "Admin\Auditing\Default.aspx"
            @__ctrl.CommandName = "ViewHistoryFromAuditing";
            
            #line default
            #line hidden

            System.Web.UI.LiteralControl __ctrl1;
            __ctrl1 = this.__BuildControl__control201();
            System.Web.UI.IParserAccessor __parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
            __parser.AddParsedSubObject(__ctrl1);
            
            #line 498 "Admin\Auditing\Default.aspx"
            // Argument and visibility come from the row, so they are set when the row binds,
            // through __DataBinding__control200.
            @__ctrl.DataBinding += new System.EventHandler(this.__DataBinding__control200);
            
            #line default
            #line hidden

            #line 498 "Admin\Auditing\Default.aspx"
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        33833,
                        357,
                        false});

            #line default
            #line hidden
            return @__ctrl;
        }

        /// <summary>
        /// DataBinding handler for the view-history link. It applies the same argument format and
        /// visibility rule as __DataBinding__control194, so the two links always share the same
        /// argument and the same shown or hidden state.
        /// </summary>
        public void __DataBinding__control200(object sender, System.EventArgs e) {
            Telerik.Web.UI.GridItem Container;
            System.Web.UI.WebControls.LinkButton target;
            target = ((System.Web.UI.WebControls.LinkButton)(sender));
            Container = ((Telerik.Web.UI.GridItem)(target.BindingContainer));


            #line 498 "Admin\Auditing\Default.aspx"
            // Same "{0}¿{1}" format as the view-password link. A row with PasswordID 42 and
            // PasswordListID 7 yields "42¿7" here too.
            target.CommandArgument = System.Convert.ToString(string.Format("{0}¿{1}", this.Eval("PasswordID"), this.Eval("PasswordListID")), System.Globalization.CultureInfo.CurrentCulture);

            #line default
            #line hidden

            #line 498 "Admin\Auditing\Default.aspx"
            // Hides the history link for rows whose PasswordID text is empty, including DBNull
            // values, exactly as the view-password link and the spacer are hidden.
            target.Visible = Microsoft.VisualBasic.CompilerServices.Conversions.ToBoolean(Microsoft.VisualBasic.Interaction.IIf(Microsoft.VisualBasic.CompilerServices.Operators.CompareString(System.Web.UI.DataBinder.Eval(Container.DataItem, "PasswordID").ToString(), "", false) == 0, (object)"False", (object)"True"));

            #line default
            #line hidden
        }

        /// <summary>
        /// Trailing whitespace literal that closes the cell's content in the emitted markup.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control202() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("\r\n         ");
            
            #line 504 "Admin\Auditing\Default.aspx"
            @__ctrl.TemplateControl = this;
            
            #line default
            #line hidden

            #line 504 "Admin\Auditing\Default.aspx"
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        34190,
                        11,
                        true});

            #line default
            #line hidden
            return @__ctrl;
        }

        /// <summary>
        /// Fills one row's Description cell. The grid calls it through the compiled bindable
        /// template each time it instantiates the item template, passing the cell container in
        /// __ctrl. All seven children are built first and then added in this order: the data-bound
        /// literal from __BuildControl__control193, the view-password link, whitespace, the spacer
        /// span, whitespace, the view-history link, whitespace. The order of the AddParsedSubObject
        /// calls is the render order, so moving a call moves that element in the cell.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control192(System.Web.UI.Control __ctrl) {
            System.Web.UI.DataBoundLiteralControl @__ctrl1;
            @__ctrl1 = this.__BuildControl__control193();
            System.Web.UI.WebControls.LinkButton __ctrl2;
            __ctrl2 = this.__BuildControl__control194();
            System.Web.UI.LiteralControl __ctrl3;
            __ctrl3 = this.__BuildControl__control196();
            System.Web.UI.HtmlControls.HtmlGenericControl __ctrl4;
            __ctrl4 = this.__BuildControl__control197();
            System.Web.UI.LiteralControl __ctrl5;
            __ctrl5 = this.__BuildControl__control199();
            System.Web.UI.WebControls.LinkButton __ctrl6;
            __ctrl6 = this.__BuildControl__control200();
            System.Web.UI.LiteralControl __ctrl7;
            __ctrl7 = this.__BuildControl__control202();
            System.Web.UI.IParserAccessor __parser = ((System.Web.UI.IParserAccessor)(__ctrl));
            __parser.AddParsedSubObject(@__ctrl1);
            __parser.AddParsedSubObject(__ctrl2);
            __parser.AddParsedSubObject(__ctrl3);
            __parser.AddParsedSubObject(__ctrl4);
            __parser.AddParsedSubObject(__ctrl5);
            __parser.AddParsedSubObject(__ctrl6);
            __parser.AddParsedSubObject(__ctrl7);
        }

        /// <summary>
        /// Receives the Description column's ItemStyle but sets nothing on it. The column's cells
        /// therefore keep the grid's default item style.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control203(System.Web.UI.WebControls.TableItemStyle __ctrl) {
        }

        /// <summary>
        /// Builds the Description template column. DataField, UniqueName and SortExpression all
        /// name Description, so sorting and filtering act on that field while the cells show the
        /// custom template rather than plain text. UniqueName is the name under which this column
        /// can be looked up in the grid's column collection.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.GridTemplateColumn __BuildControl__control191() {
            Telerik.Web.UI.GridTemplateColumn @__ctrl;
            @__ctrl = new Telerik.Web.UI.GridTemplateColumn();

            #line 477 "Admin\Auditing\Default.aspx"
            // Wraps __BuildControl__control192 as a bindable compiled template, which is run once
            // per row. The null second argument means no method is supplied for extracting two-way
            // bound values back out of the template.
            @__ctrl.ItemTemplate = new System.Web.UI.CompiledBindableTemplateBuilder(new System.Web.UI.BuildTemplateMethod(this.__BuildControl__control192), null);
            
            #line default
            #line hidden
            
            #line 478 "Admin\Auditing\Default.aspx"
            @__ctrl.DataField = "Description";
            
            #line default
            #line hidden
            
            #line 478 "Admin\Auditing\Default.aspx"
            @__ctrl.UniqueName = "Description";
            
            #line default
            #line hidden
            
            #line 478 "Admin\Auditing\Default.aspx"
            @__ctrl.SortExpression = "Description";
            
            #line default
            #line hidden
            
            #line 481 "Admin\Auditing\Default.aspx"
            @__ctrl.HeaderText = "Description";
            
            #line default
            #line hidden
            
            #line 481 "Admin\Auditing\Default.aspx"
            // Declaring the column's data type as string lets the grid treat its filter value and
            // comparisons as text.
            @__ctrl.DataType = typeof(string);
            
            #line default
            #line hidden
            
            #line 481 "Admin\Auditing\Default.aspx"
            // With AutoPostBackOnFilter on, changing this column's filter box posts back and
            // applies the filter without the user opening the filter menu.
            @__ctrl.AutoPostBackOnFilter = true;
            
            #line default
            #line hidden

            #line 481 "Admin\Auditing\Default.aspx"
            // Passes the column's ItemStyle to __BuildControl__control203, which leaves it
            // unchanged.
            this.__BuildControl__control203(@__ctrl.ItemStyle);
            
            #line default
            #line hidden
            return @__ctrl;
        }

        /// <summary>
        /// Fills the master table's column collection with ten columns in display order. The first
        /// is a date-time column from __BuildControl__control157, then eight template columns, and
        /// the Description column last. AutoGenerateColumns is off on the grid, so these ten are
        /// the only columns shown. Their Add order is their left-to-right order until a user
        /// reorders them.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control156(Telerik.Web.UI.GridColumnCollection __ctrl) {
            Telerik.Web.UI.GridDateTimeColumn @__ctrl1;
            @__ctrl1 = this.__BuildControl__control157();
            __ctrl.Add(@__ctrl1);
            Telerik.Web.UI.GridTemplateColumn @__ctrl2;
            @__ctrl2 = this.__BuildControl__control158();
            __ctrl.Add(@__ctrl2);
            Telerik.Web.UI.GridTemplateColumn @__ctrl3;
            @__ctrl3 = this.__BuildControl__control162();
            __ctrl.Add(@__ctrl3);
            Telerik.Web.UI.GridTemplateColumn @__ctrl4;
            @__ctrl4 = this.__BuildControl__control166();
            __ctrl.Add(@__ctrl4);
            Telerik.Web.UI.GridTemplateColumn @__ctrl5;
            @__ctrl5 = this.__BuildControl__control170();
            __ctrl.Add(@__ctrl5);
            Telerik.Web.UI.GridTemplateColumn @__ctrl6;
            @__ctrl6 = this.__BuildControl__control174();
            __ctrl.Add(@__ctrl6);
            Telerik.Web.UI.GridTemplateColumn @__ctrl7;
            @__ctrl7 = this.__BuildControl__control178();
            __ctrl.Add(@__ctrl7);
            Telerik.Web.UI.GridTemplateColumn @__ctrl8;
            @__ctrl8 = this.__BuildControl__control183();
            __ctrl.Add(@__ctrl8);
            Telerik.Web.UI.GridTemplateColumn @__ctrl9;
            @__ctrl9 = this.__BuildControl__control187();
            __ctrl.Add(@__ctrl9);
            Telerik.Web.UI.GridTemplateColumn @__ctrl10;
            @__ctrl10 = this.__BuildControl__control191();
            __ctrl.Add(@__ctrl10);
        }

        /// <summary>
        /// Configures the grid's MasterTableView: row keys, pager style, then columns.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control155(Telerik.Web.UI.GridTableView __ctrl) {
            
            #line 384 "Admin\Auditing\Default.aspx"
            // AuditDate serves as each row's data key, reachable from server code through the
            // table view's key values. Two rows with the same AuditDate would carry the same key
            // value.
            __ctrl.DataKeyNames = new string[] {
                    "AuditDate"};
            
            #line default
            #line hidden
            
            #line 384 "Admin\Auditing\Default.aspx"
            // The same AuditDate key is also exposed to client-side script, so browser code can
            // read each row's key without a postback.
            __ctrl.ClientDataKeyNames = new string[] {
                    "AuditDate"};
            
            #line default
            #line hidden
            
            #line 385 "Admin\Auditing\Default.aspx"
            // Advanced pager mode adds inputs for jumping to a page number and changing the page
            // size, on top of plain page navigation.
            __ctrl.PagerStyle.Mode = Telerik.Web.UI.GridPagerMode.Advanced;
            
            #line default
            #line hidden

            #line 602 "Admin\Auditing\Default.aspx"
            // Columns are configured after keys and pager; each column's builder runs at this
            // point and is appended to the existing collection.
            this.__BuildControl__control156(__ctrl.Columns);
            
            #line default
            #line hidden
        }

        /// <summary>
        /// With CaseSensitive false, column filters ignore letter case. A Description filter of
        /// "login" therefore also matches rows containing "Login".
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control204(Telerik.Web.UI.GridGroupingSettings __ctrl) {
            
            #line 639 "Admin\Auditing\Default.aspx"
            __ctrl.CaseSensitive = false;
            
            #line default
            #line hidden
        }

        /// <summary>
        /// Row selection is turned off, so clicking a row does not mark it as selected in the
        /// browser.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control206(Telerik.Web.UI.GridSelecting __ctrl) {
            
            #line 642 "Admin\Auditing\Default.aspx"
            __ctrl.AllowRowSelect = false;
            
            #line default
            #line hidden
        }

        /// <summary>
        /// Users can drag column borders and use resize-to-fit, but rows keep a fixed height.
        /// ResizeGridOnColumnResize false keeps the grid's own width from changing when a column is
        /// resized. ClipCellContentOnResize false keeps cell content from being clipped.
        /// EnableRealTimeResize false applies the new width when the drag ends instead of
        /// continuously while dragging.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control207(Telerik.Web.UI.GridResizing __ctrl) {
            
            #line 427 "Admin\Auditing\Default.aspx"
            __ctrl.AllowResizeToFit = true;
            
            #line default
            #line hidden
            
            #line 427 "Admin\Auditing\Default.aspx"
            __ctrl.AllowColumnResize = true;
            
            #line default
            #line hidden
            
            #line 427 "Admin\Auditing\Default.aspx"
            __ctrl.AllowRowResize = false;
            
            #line default
            #line hidden
            
            #line 427 "Admin\Auditing\Default.aspx"
            __ctrl.ResizeGridOnColumnResize = false;
            
            #line default
            #line hidden
            
            #line 427 "Admin\Auditing\Default.aspx"
            __ctrl.ClipCellContentOnResize = false;
            
            #line default
            #line hidden
            
            #line 427 "Admin\Auditing\Default.aspx"
            __ctrl.EnableRealTimeResize = false;
            
            #line default
            #line hidden
        }

        /// <summary>
        /// Columns can be dragged into new positions. With ReorderColumnsOnClient false, the new
        /// order is applied through a postback rather than only in the browser. The Reorder method
        /// shifts the moved column into place instead of swapping it with the target column. Row
        /// hover highlighting is on.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control205(Telerik.Web.UI.GridClientSettings __ctrl) {
            
            #line 420 "Admin\Auditing\Default.aspx"
            __ctrl.AllowColumnsReorder = true;
            
            #line default
            #line hidden
            
            #line 421 "Admin\Auditing\Default.aspx"
            __ctrl.ReorderColumnsOnClient = false;
            
            #line default
            #line hidden
            
            #line 422 "Admin\Auditing\Default.aspx"
            __ctrl.ColumnsReorderMethod = Telerik.Web.UI.GridClientSettings.GridColumnsReorderMethod.Reorder;
            
            #line default
            #line hidden
            
            #line 423 "Admin\Auditing\Default.aspx"
            __ctrl.EnableRowHoverStyle = true;
            
            #line default
            #line hidden

            #line 428 "Admin\Auditing\Default.aspx"
            // Selection and resizing are nested settings objects owned by ClientSettings. They are
            // edited in place here rather than replaced.
            this.__BuildControl__control206(__ctrl.Selecting);
            
            #line default
            #line hidden

            #line 428 "Admin\Auditing\Default.aspx"
            this.__BuildControl__control207(__ctrl.Resizing);
            
            #line default
            #line hidden
        }

        /// <summary>
        /// The filter menu collapses with OutQuint easing over 200 milliseconds.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control209(Telerik.Web.UI.AnimationSettings __ctrl) {
            
            #line 370 "Admin\Auditing\Default.aspx"
            __ctrl.Type = Telerik.Web.UI.AnimationType.OutQuint;
            
            #line default
            #line hidden
            
            #line 370 "Admin\Auditing\Default.aspx"
            __ctrl.Duration = 200;
            
            #line default
            #line hidden
        }

        /// <summary>
        /// Gives the filter drop-down menu the same Metro skin as the grid and its combo, then sets
        /// its collapse animation.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control208(Telerik.Web.UI.GridFilterMenu __ctrl) {
            
            #line 367 "Admin\Auditing\Default.aspx"
            __ctrl.Skin = "Metro";
            
            #line default
            #line hidden
            
            #line 367 "Admin\Auditing\Default.aspx"
            __ctrl.EnableTheming = true;
            
            #line default
            #line hidden

            #line 370 "Admin\Auditing\Default.aspx"
            this.__BuildControl__control209(__ctrl.CollapseAnimation);
            
            #line default
            #line hidden
        }

        /// <summary>
        /// Builds the audit grid. The instance is stored in RadGrid1 before any property is set, so
        /// that field refers to this very object. The Attributes entry lands among the grid's
        /// rendered HTML attributes, while the column resize behaviour itself comes from
        /// ClientSettings.Resizing in __BuildControl__control207.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadGrid __BuildControlRadGrid1() {
            Telerik.Web.UI.RadGrid @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadGrid();

            #line 381 "Admin\Auditing\Default.aspx"
            this.RadGrid1 = @__ctrl;
            
            #line default
            #line hidden
            
            #line 382 "Admin\Auditing\Default.aspx"
            @__ctrl.ApplyStyleSheetSkin(this);

            #line default
            #line hidden
            
            #line 382 "Admin\Auditing\Default.aspx"
            @__ctrl.ID = "RadGrid1";
            
            #line default
            #line hidden
            
            #line 375 "Admin\Auditing\Default.aspx"
            @__ctrl.AllowPaging = true;
            
            #line default
            #line hidden
            
            #line 376 "Admin\Auditing\Default.aspx"
            @__ctrl.AllowSorting = true;
            
            #line default
            #line hidden
            
            #line 377 "Admin\Auditing\Default.aspx"
            @__ctrl.ShowStatusBar = true;
            
            #line default
            #line hidden
            
            #line 378 "Admin\Auditing\Default.aspx"
            @__ctrl.Skin = "Metro";
            
            #line default
            #line hidden
            
            #line 383 "Admin\Auditing\Default.aspx"
            // Automatic columns are off, so fields in the data source that have no column added in
            // __BuildControl__control156 are not displayed.
            @__ctrl.AutoGenerateColumns = false;
            
            #line default
            #line hidden
            
            #line 379 "Admin\Auditing\Default.aspx"
            @__ctrl.AllowFilteringByColumn = true;
            
            #line default
            #line hidden
            
            #line 373 "Admin\Auditing\Default.aspx"
            @__ctrl.Attributes["AllowColumnResize"] = "True";

            #line default
            #line hidden

            #line 383 "Admin\Auditing\Default.aspx"
            // Fifteen rows per page. For example, 40 audit rows give three pages of 15, 15 and 10
            // rows.
            @__ctrl.PageSize = 15;
            
            #line default
            #line hidden
            
            #line 380 "Admin\Auditing\Default.aspx"
            // Turns off LINQ-based filter expressions for the grid. Code that reads or applies the
            // grid's filter expressions sees them in the non-LINQ string form.
            @__ctrl.EnableLinqExpressions = false;
            
            #line default
            #line hidden

            #line 384 "Admin\Auditing\Default.aspx"
            // Each nested settings object is configured in turn: master table view, grouping,
            // client settings, then filter menu. Each call edits an object the grid already owns,
            // so the order only matters where settings depend on one another.
            this.__BuildControl__control155(@__ctrl.MasterTableView);
            
            #line default
            #line hidden

            #line 639 "Admin\Auditing\Default.aspx"
            this.__BuildControl__control204(@__ctrl.GroupingSettings);
            
            #line default
            #line hidden

            #line 420 "Admin\Auditing\Default.aspx"
            this.__BuildControl__control205(@__ctrl.ClientSettings);
            
            #line default
            #line hidden

            #line 367 "Admin\Auditing\Default.aspx"
            this.__BuildControl__control208(@__ctrl.FilterMenu);
            
            #line default
            #line hidden

            #line 381 "Admin\Auditing\Default.aspx"
            // Hands the fully configured grid to the trace-data hook before returning it to the
            // caller that places it on the page.
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        29178,
                        5778,
                        false});

            #line default
            #line hidden
            return @__ctrl;
        }

        /// <summary>
        /// Literal markup that opens a div with an 8-pixel top margin, followed by whitespace
        /// before the Export link.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control210() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("\r\n    <div style=\"margin-top: 8px;\">\r\n    ");

            #line 849 "Admin\Auditing\Default.aspx"
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        34956,
                        42,
                        true});

            #line default
            #line hidden
            return @__ctrl;
        }

        /// <summary>
        /// Caption of the Export link, added as its only child by __BuildControlExportButton.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control211() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("Export");

            #line 853 "Admin\Auditing\Default.aspx"
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        35189,
                        6,
                        true});

            #line default
            #line hidden
            return @__ctrl;
        }

        /// <summary>
        /// Builds the Export link and stores it in ExportButton. CausesValidation false means a
        /// click does not run the page's validators, so invalid input elsewhere cannot block it.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.WebControls.LinkButton __BuildControlExportButton() {
            System.Web.UI.WebControls.LinkButton @__ctrl;
            @__ctrl = new System.Web.UI.WebControls.LinkButton();

            #line 852 "Admin\Auditing\Default.aspx"
            this.ExportButton = @__ctrl;
            
            #line default
            #line hidden
            
            #line 852 "Admin\Auditing\Default.aspx"
            @__ctrl.ApplyStyleSheetSkin(this);

            #line default
            #line hidden
            
            #line 852 "Admin\Auditing\Default.aspx"
            @__ctrl.ID = "ExportButton";
            
            #line default
            #line hidden
            
            #line 852 "Admin\Auditing\Default.aspx"
            @__ctrl.CssClass = "stLink";
            
            #line default
            #line hidden
            
            #line 852 "Admin\Auditing\Default.aspx"
            @__ctrl.CausesValidation = false;
            
            #line default
            #line hidden
            
            #line 852 "Admin\Auditing\Default.aspx"
            @__ctrl.ToolTip = "Export displayed audit details to a csv file";
            
            #line default
            #line hidden
            
            #line 852 "Admin\Auditing\Default.aspx"
            // The browser runs ShowReportLoading first. The postback goes ahead only if that
            // function does not return false, because a false return cancels the link's
            // navigation.
            @__ctrl.OnClientClick = "return ShowReportLoading();";
            
            #line default
            #line hidden

            System.Web.UI.LiteralControl __ctrl1;
            __ctrl1 = this.__BuildControl__control211();
            System.Web.UI.IParserAccessor __parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
            __parser.AddParsedSubObject(__ctrl1);

            #line 852 "Admin\Auditing\Default.aspx"
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        34998,
                        214,
                        false});

            #line default
            #line hidden
            return @__ctrl;
        }

        /// <summary>
        /// Pipe separator between the Export link and the purge area, followed by a line break and
        /// indent in the markup.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control212() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("&nbsp;|&nbsp;\r\n    ");

            #line 854 "Admin\Auditing\Default.aspx"
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        35212,
                        19,
                        true});

            #line default
            #line hidden
            return @__ctrl;
        }

        /// <summary>
        /// Whitespace inside the purge div, before the combo box.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control213() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("\r\n        ");

            #line 860 "Admin\Auditing\Default.aspx"
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        35297,
                        10,
                        true});

            #line default
            #line hidden
            return @__ctrl;
        }

        /// <summary>
        /// First combo item: italic prompt text with no Value set. As the first entry in the list,
        /// it is the item the combo shows before a purge option is chosen.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadComboBoxItem __BuildControl__control215() {
            Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadComboBoxItem();

            #line 864 "Admin\Auditing\Default.aspx"
            @__ctrl.ApplyStyleSheetSkin(this);

            #line default
            #line hidden
            
            #line 864 "Admin\Auditing\Default.aspx"
            @__ctrl.Text = "Purge Audit Records...";
            
            #line default
            #line hidden
            
            #line 864 "Admin\Auditing\Default.aspx"
            @__ctrl.Font.Italic = true;
            
            #line default
            #line hidden

            #line 864 "Admin\Auditing\Default.aspx"
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        35481,
                        76,
                        false});

            #line default
            #line hidden
            return @__ctrl;
        }

        /// <summary>
        /// Separator item with empty text. IsSeparator keeps it from being chosen, and the
        /// BaseColor class plus the 10-pixel height style draw it as a thin divider between the
        /// prompt and the purge options.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadComboBoxItem __BuildControl__control216() {
            Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadComboBoxItem();

            #line 865 "Admin\Auditing\Default.aspx"
            @__ctrl.ApplyStyleSheetSkin(this);

            #line default
            #line hidden
            
            #line 865 "Admin\Auditing\Default.aspx"
            @__ctrl.Text = "";
            
            #line default
            #line hidden
            
            #line 865 "Admin\Auditing\Default.aspx"
            @__ctrl.IsSeparator = true;
            
            #line default
            #line hidden
            
            #line 865 "Admin\Auditing\Default.aspx"
            @__ctrl.CssClass = "BaseColor";
            
            #line default
            #line hidden
            
            #line 865 "Admin\Auditing\Default.aspx"
            @__ctrl.Attributes["style"] = "height: 10px !important;";

            #line default
            #line hidden

            #line 865 "Admin\Auditing\Default.aspx"
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        35567,
                        108,
                        false});

            #line default
            #line hidden
            return @__ctrl;
        }

        /// <summary>
        /// Purge option with Value "1". Across the six purge options, Values "1" to "5" follow
        /// increasing ages: 3 months, 6 months, 1 year, 2 years and 3 years. After the postback,
        /// the server reads the chosen item's Value.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadComboBoxItem __BuildControl__control217() {
            Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadComboBoxItem();

            #line 866 "Admin\Auditing\Default.aspx"
            @__ctrl.ApplyStyleSheetSkin(this);

            #line default
            #line hidden
            
            #line 866 "Admin\Auditing\Default.aspx"
            @__ctrl.Text = "Purge Records > 3 months";
            
            #line default
            #line hidden
            
            #line 866 "Admin\Auditing\Default.aspx"
            @__ctrl.Value = "1";
            
            #line default
            #line hidden

            #line 866 "Admin\Auditing\Default.aspx"
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        35685,
                        69,
                        false});

            #line default
            #line hidden
            return @__ctrl;
        }

        /// <summary>
        /// Purge option for records older than 6 months, carrying Value "2".
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadComboBoxItem __BuildControl__control218() {
            Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadComboBoxItem();

            #line 867 "Admin\Auditing\Default.aspx"
            @__ctrl.ApplyStyleSheetSkin(this);

            #line default
            #line hidden
            
            #line 867 "Admin\Auditing\Default.aspx"
            @__ctrl.Text = "Purge Records > 6 months";
            
            #line default
            #line hidden
            
            #line 867 "Admin\Auditing\Default.aspx"
            @__ctrl.Value = "2";
            
            #line default
            #line hidden

            #line 867 "Admin\Auditing\Default.aspx"
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        35764,
                        69,
                        false});

            #line default
            #line hidden
            return @__ctrl;
        }

        /// <summary>
        /// Purge option for records older than 1 year, carrying Value "3".
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadComboBoxItem __BuildControl__control219() {
            Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadComboBoxItem();

            #line 868 "Admin\Auditing\Default.aspx"
            @__ctrl.ApplyStyleSheetSkin(this);

            #line default
            #line hidden
            
            #line 868 "Admin\Auditing\Default.aspx"
            @__ctrl.Text = "Purge Records > 1 year";
            
            #line default
            #line hidden
            
            #line 868 "Admin\Auditing\Default.aspx"
            @__ctrl.Value = "3";
            
            #line default
            #line hidden

            #line 868 "Admin\Auditing\Default.aspx"
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        35843,
                        67,
                        false});

            #line default
            #line hidden
            return @__ctrl;
        }

        /// <summary>
        /// Purge option for records older than 2 years, carrying Value "4".
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadComboBoxItem __BuildControl__control220() {
            Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadComboBoxItem();

            #line 869 "Admin\Auditing\Default.aspx"
            @__ctrl.ApplyStyleSheetSkin(this);

            #line default
            #line hidden
            
            #line 869 "Admin\Auditing\Default.aspx"
            @__ctrl.Text = "Purge Records > 2 years";
            
            #line default
            #line hidden
            
            #line 869 "Admin\Auditing\Default.aspx"
            @__ctrl.Value = "4";
            
            #line default
            #line hidden

            #line 869 "Admin\Auditing\Default.aspx"
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        35920,
                        68,
                        false});

            #line default
            #line hidden
            return @__ctrl;
        }

        /// <summary>
        /// Purge option for records older than 3 years, carrying Value "5".
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadComboBoxItem __BuildControl__control221() {
            Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadComboBoxItem();

            #line 870 "Admin\Auditing\Default.aspx"
            @__ctrl.ApplyStyleSheetSkin(this);

            #line default
            #line hidden
            
            #line 870 "Admin\Auditing\Default.aspx"
            @__ctrl.Text = "Purge Records > 3 years";
            
            #line default
            #line hidden
            
            #line 870 "Admin\Auditing\Default.aspx"
            @__ctrl.Value = "5";
            
            #line default
            #line hidden

            #line 870 "Admin\Auditing\Default.aspx"
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        35998,
                        68,
                        false});

            #line default
            #line hidden
            return @__ctrl;
        }

        /// <summary>
        /// The purge-all option uses "0", which sits outside the 1 to 5 age sequence. Code that
        /// turns Values into ages has to treat "0" separately rather than as the next step after
        /// "5".
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadComboBoxItem __BuildControl__control222() {
            Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadComboBoxItem();

            #line 871 "Admin\Auditing\Default.aspx"
            @__ctrl.ApplyStyleSheetSkin(this);

            #line default
            #line hidden
            
            #line 871 "Admin\Auditing\Default.aspx"
            @__ctrl.Text = "Purge All Records";
            
            #line default
            #line hidden
            
            #line 871 "Admin\Auditing\Default.aspx"
            @__ctrl.Value = "0";
            
            #line default
            #line hidden

            #line 871 "Admin\Auditing\Default.aspx"
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        36076,
                        62,
                        false});

            #line default
            #line hidden
            return @__ctrl;
        }

        /// <summary>
        /// Adds the eight items in display order: prompt, separator, five age-based purges, then
        /// purge all. Indexes are therefore offset from Values. For example, "Purge Records &gt; 6
        /// months" is at index 3 but carries Value "2".
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control214(Telerik.Web.UI.RadComboBoxItemCollection __ctrl) {
            Telerik.Web.UI.RadComboBoxItem @__ctrl1;
            @__ctrl1 = this.__BuildControl__control215();
            __ctrl.Add(@__ctrl1);
            Telerik.Web.UI.RadComboBoxItem @__ctrl2;
            @__ctrl2 = this.__BuildControl__control216();
            __ctrl.Add(@__ctrl2);
            Telerik.Web.UI.RadComboBoxItem @__ctrl3;
            @__ctrl3 = this.__BuildControl__control217();
            __ctrl.Add(@__ctrl3);
            Telerik.Web.UI.RadComboBoxItem @__ctrl4;
            @__ctrl4 = this.__BuildControl__control218();
            __ctrl.Add(@__ctrl4);
            Telerik.Web.UI.RadComboBoxItem @__ctrl5;
            @__ctrl5 = this.__BuildControl__control219();
            __ctrl.Add(@__ctrl5);
            Telerik.Web.UI.RadComboBoxItem @__ctrl6;
            @__ctrl6 = this.__BuildControl__control220();
            __ctrl.Add(@__ctrl6);
            Telerik.Web.UI.RadComboBoxItem @__ctrl7;
            @__ctrl7 = this.__BuildControl__control221();
            __ctrl.Add(@__ctrl7);
            Telerik.Web.UI.RadComboBoxItem @__ctrl8;
            @__ctrl8 = this.__BuildControl__control222();
            __ctrl.Add(@__ctrl8);
        }

        /// <summary>
        /// Builds the purge combo and stores it in PurgeAuditing. It is 180 pixels wide with the
        /// Metro skin. AutoPostBack makes choosing an item post back immediately. Before the
        /// selection changes, the client function purgeClicked runs through
        /// OnClientSelectedIndexChanging, where the change, and with it the postback, can be
        /// cancelled.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadComboBox __BuildControlPurgeAuditing() {
            Telerik.Web.UI.RadComboBox @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadComboBox();

            #line 862 "Admin\Auditing\Default.aspx"
            this.PurgeAuditing = @__ctrl;
            
            #line default
            #line hidden
            
            #line 862 "Admin\Auditing\Default.aspx"
            @__ctrl.ApplyStyleSheetSkin(this);

            #line default
            #line hidden
            
            #line 862 "Admin\Auditing\Default.aspx"
            @__ctrl.ID = "PurgeAuditing";
            
            #line default
            #line hidden
            
            #line 863 "Admin\Auditing\Default.aspx"
            @__ctrl.Skin = "Metro";
            
            #line default
            #line hidden
            
            #line 864 "Admin\Auditing\Default.aspx"
            @__ctrl.Width = new System.Web.UI.WebControls.Unit(180d, System.Web.UI.WebControls.UnitType.Pixel);
            
            #line default
            #line hidden
            
            #line 862 "Admin\Auditing\Default.aspx"
            @__ctrl.AutoPostBack = true;
            
            #line default
            #line hidden
            
            #line 862 "Admin\Auditing\Default.aspx"
            @__ctrl.OnClientSelectedIndexChanging = "purgeClicked";
            
            #line default
            #line hidden

            #line 864 "Admin\Auditing\Default.aspx"
            // The items are added only after the combo's own properties are set;
            // __BuildControl__control214 appends them to the existing Items collection.
            this.__BuildControl__control214(@__ctrl.Items);
            
            #line default
            #line hidden

            #line 862 "Admin\Auditing\Default.aspx"
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        35307,
                        881,
                        false});

            #line default
            #line hidden
            return @__ctrl;
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control223() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("\r\n    ");

            #line 873 "Admin\Auditing\Default.aspx"
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        36188,
                        6,
                        true});

            #line default
            #line hidden
            return @__ctrl;
        }

        /// <summary>
        /// Builds the div that wraps the purge combo and stores it in PurgeAuditingDiv, so the div
        /// and everything inside it can be reached as one control. The inline display style keeps
        /// it on the same line as the Export link and its separator. Its children are whitespace,
        /// the combo and whitespace, added in that order.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.HtmlControls.HtmlGenericControl __BuildControlPurgeAuditingDiv() {
            System.Web.UI.HtmlControls.HtmlGenericControl @__ctrl;
            @__ctrl = new System.Web.UI.HtmlControls.HtmlGenericControl("div");

            #line 859 "Admin\Auditing\Default.aspx"
            this.PurgeAuditingDiv = @__ctrl;
            
            #line default
            #line hidden
            
            #line 861 "Admin\Auditing\Default.aspx"
            @__ctrl.ID = "PurgeAuditingDiv";
            
            #line default
            #line hidden
            
            #line 860 "Admin\Auditing\Default.aspx"
            @__ctrl.Attributes["style"] = "display:inline;";

            #line default
            #line hidden

            System.Web.UI.LiteralControl __ctrl1;
            __ctrl1 = this.__BuildControl__control213();
            Telerik.Web.UI.RadComboBox __ctrl2;
            __ctrl2 = this.__BuildControlPurgeAuditing();
            System.Web.UI.LiteralControl __ctrl3;
            __ctrl3 = this.__BuildControl__control223();
            System.Web.UI.IParserAccessor __parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
            __parser.AddParsedSubObject(__ctrl1);
            __parser.AddParsedSubObject(__ctrl2);
            __parser.AddParsedSubObject(__ctrl3);

            #line 859 "Admin\Auditing\Default.aspx"
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        35231,
                        969,
                        false});

            #line default
            #line hidden
            return @__ctrl;
        }

        /// <summary>
        /// Trailing non-breaking space and line break emitted after the purge area.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control224() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("&nbsp;\r\n    ");

            #line 904 "Admin\Auditing\Default.aspx"
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        36200,
                        12,
                        true});

            #line default
            #line hidden
            return @__ctrl;
        }
    }
}
