/*
 * Writes the page's client script block into the response. It interleaves literal JavaScript text
 * with server values, in one fixed sequence on the given HtmlTextWriter. The server values are
 * control ClientIDs (so the script can reach server controls through getElementById or $find),
 * HTML-encoded query-string values (NavFrom, private, NodeID) placed inside quoted script strings,
 * and two session values. Every write is bracketed by a Page Inspector begin/end pair that records
 * the .aspx path, a start offset, a length and whether the span is literal text. The script
 * defines pageLoad, which fills HiddenSelectedTreeNode for SaveButton_Click to read, and
 * PasswordListSaved, which SaveButton_Click invokes through a registered startup script.
 */
#pragma warning disable 1591

namespace ASP
{
    using Microsoft.VisualBasic;
    using System.Collections.Generic;
    using System.Runtime.CompilerServices;
    using System.Security.Principal;
    using System.Web;
    using System.Web.Caching;
    using System.Web.Security;
    using System.Web.SessionState;
    using System.Web.Services;
    using System.Web.Profile;
    using System.Web.UI;
    using System.Web.UI.WebControls;
    using System.Web.UI.WebControls.WebParts;
    using System.Web.UI.HtmlControls;
    using Telerik.Web.UI;
    using Telerik.Web.UI.GridExcelBuilder;

    
    [global::System.Runtime.CompilerServices.CompilerGlobalScopeAttribute()]
    public partial class passwords_shared_addpasswordlist_aspx : global::passwords_Shared_addpasswordlist {
        /// <summary>
        /// Emits the whole script block in one pass. Each write either opens a script string
        /// literal or closes the one the previous write left open, so the calls must stay in this
        /// exact order. For example, the text ending in getElementById(' is followed by
        /// PasswordList.ClientID and then by text starting with ').focus(). Moving or dropping any
        /// single call leaves unbalanced quotes in the emitted JavaScript.
        /// </summary>
        private void __RenderRadCodeBlock1(System.Web.UI.HtmlTextWriter __w, System.Web.UI.Control parameterContainer) {
            // Each @__pageInspectorTemp variable is just another reference to this page. A new one
            // is taken before every tracing call, and none is used for anything else.
            global::ASP.passwords_shared_addpasswordlist_aspx @__pageInspectorTemp2 = this;
            // The arguments give the span's offset and length in the .aspx file and whether it is
            // literal text (true) or an expression (false). Spans follow on from each other: 1491
            // + 245 = 1736, where the next span begins, and 1736 + 26 = 1762 after that.
            @__pageInspectorTemp2.__PageInspector_BeginRenderTracing(__w, "/Passwordstate7/passwords/shared/addpasswordlist.aspx", 1491, 245, true);
            // Opens pageLoad. ASP.NET AJAX calls a global pageLoad function after each page load,
            // so this code runs again on partial postbacks as well as on the first load.
            __w.Write(@"
    <script type=""text/javascript"">
        function pageLoad() {
            //Give the RadComboBox focus - we need a delay for IE8 - seems to be a known issue
            setTimeout(function () {
                document.getElementById('");
            global::ASP.passwords_shared_addpasswordlist_aspx @__pageInspectorTemp4 = this;
            // Begin and End calls alternate throughout the method. Each End closes the span opened
            // just before it, before the next Begin is made.
            @__pageInspectorTemp4.__PageInspector_EndRenderTracing(__w);
            global::ASP.passwords_shared_addpasswordlist_aspx @__pageInspectorTemp5 = this;
            @__pageInspectorTemp5.__PageInspector_BeginRenderTracing(__w, "/Passwordstate7/passwords/shared/addpasswordlist.aspx", 1736, 26, false);
            // Puts the client id of PasswordList inside the quotes opened above, so the delayed
            // focus lands on that control. This is the same control whose Text SaveButton_Click
            // reads and then clears.
            __w.Write(PasswordList.ClientID);
            global::ASP.passwords_shared_addpasswordlist_aspx @__pageInspectorTemp7 = this;
            @__pageInspectorTemp7.__PageInspector_EndRenderTracing(__w);
            global::ASP.passwords_shared_addpasswordlist_aspx @__pageInspectorTemp8 = this;
            @__pageInspectorTemp8.__PageInspector_BeginRenderTracing(__w, "/Passwordstate7/passwords/shared/addpasswordlist.aspx", 1762, 70, true);
            // Closes the focus call with its 500 ms timeout. It then opens the single-quoted
            // string that receives the NavFrom value.
            __w.Write(@"').focus();
            }, 500);

            var NavigatedFrom = '");
            global::ASP.passwords_shared_addpasswordlist_aspx @__pageInspectorTemp10 = this;
            @__pageInspectorTemp10.__PageInspector_EndRenderTracing(__w);
            global::ASP.passwords_shared_addpasswordlist_aspx @__pageInspectorTemp11 = this;
            @__pageInspectorTemp11.__PageInspector_BeginRenderTracing(__w, "/Passwordstate7/passwords/shared/addpasswordlist.aspx", 1832, 54, false);
            // Gives the script the NavFrom query value after HtmlEncode. The script compares this
            // encoded text, not the raw value; a plain word such as AdminArea comes through
            // encoding unchanged, so the comparison below still matches it.
            __w.Write(Server.HtmlEncode(Request.QueryString["NavFrom"]));
            global::ASP.passwords_shared_addpasswordlist_aspx @__pageInspectorTemp13 = this;
            @__pageInspectorTemp13.__PageInspector_EndRenderTracing(__w);
            global::ASP.passwords_shared_addpasswordlist_aspx @__pageInspectorTemp14 = this;
            @__pageInspectorTemp14.__PageInspector_BeginRenderTracing(__w, "/Passwordstate7/passwords/shared/addpasswordlist.aspx", 1886, 241, true);
            // Any NavFrom other than AdminArea, including an absent or empty one, takes the branch
            // that copies the parent window's selected tree node into the hidden field.
            __w.Write(@"';

            //If the user has clicked on 'Save & Add Another' then we need to refresh the Navigation Tree to show the newly created Password List
            if (NavigatedFrom != 'AdminArea')
                document.getElementById('");
            global::ASP.passwords_shared_addpasswordlist_aspx @__pageInspectorTemp16 = this;
            @__pageInspectorTemp16.__PageInspector_EndRenderTracing(__w);
            global::ASP.passwords_shared_addpasswordlist_aspx @__pageInspectorTemp17 = this;
            @__pageInspectorTemp17.__PageInspector_BeginRenderTracing(__w, "/Passwordstate7/passwords/shared/addpasswordlist.aspx", 2127, 36, false);
            // HiddenSelectedTreeNode is the TextBox that SaveButton_Click reads first. When its
            // Text is non-empty it wins over the NodeID query value as the node the new list is
            // added under.
            __w.Write(HiddenSelectedTreeNode.ClientID);
            global::ASP.passwords_shared_addpasswordlist_aspx @__pageInspectorTemp19 = this;
            @__pageInspectorTemp19.__PageInspector_EndRenderTracing(__w);
            global::ASP.passwords_shared_addpasswordlist_aspx @__pageInspectorTemp20 = this;
            @__pageInspectorTemp20.__PageInspector_BeginRenderTracing(__w, "/Passwordstate7/passwords/shared/addpasswordlist.aspx", 2163, 186, true);
            // Calls getSelectedTreeNode on window.parent, so the page expects to run inside a
            // parent window that defines that function. The same literal closes pageLoad and opens
            // PasswordListSaved, which receives the new list id, a Redirect flag and the
            // authentication type.
            __w.Write(@"').value = window.parent.getSelectedTreeNode();
          }
             
        function PasswordListSaved(PasswordListID, Redirect, AuthType) {

            var NavigatedFrom = '");
            global::ASP.passwords_shared_addpasswordlist_aspx @__pageInspectorTemp22 = this;
            @__pageInspectorTemp22.__PageInspector_EndRenderTracing(__w);
            global::ASP.passwords_shared_addpasswordlist_aspx @__pageInspectorTemp23 = this;
            @__pageInspectorTemp23.__PageInspector_BeginRenderTracing(__w, "/Passwordstate7/passwords/shared/addpasswordlist.aspx", 2349, 54, false);
            // PasswordListSaved reads NavFrom on its own, encoded the same way as in pageLoad,
            // because the two functions keep separate local variables.
            __w.Write(Server.HtmlEncode(Request.QueryString["NavFrom"]));
            global::ASP.passwords_shared_addpasswordlist_aspx @__pageInspectorTemp25 = this;
            @__pageInspectorTemp25.__PageInspector_EndRenderTracing(__w);
            global::ASP.passwords_shared_addpasswordlist_aspx @__pageInspectorTemp26 = this;
            @__pageInspectorTemp26.__PageInspector_BeginRenderTracing(__w, "/Passwordstate7/passwords/shared/addpasswordlist.aspx", 2403, 31, true);
            // Closes the NavFrom string and opens the string for the private query value.
            __w.Write(@"';
            var Private = '");
            global::ASP.passwords_shared_addpasswordlist_aspx @__pageInspectorTemp28 = this;
            @__pageInspectorTemp28.__PageInspector_EndRenderTracing(__w);
            global::ASP.passwords_shared_addpasswordlist_aspx @__pageInspectorTemp29 = this;
            @__pageInspectorTemp29.__PageInspector_BeginRenderTracing(__w, "/Passwordstate7/passwords/shared/addpasswordlist.aspx", 2434, 54, false);
            // Passes the private query value into the Private script variable, HTML-encoded like
            // the other query values.
            __w.Write(Server.HtmlEncode(Request.QueryString["private"]));
            global::ASP.passwords_shared_addpasswordlist_aspx @__pageInspectorTemp31 = this;
            @__pageInspectorTemp31.__PageInspector_EndRenderTracing(__w);
            global::ASP.passwords_shared_addpasswordlist_aspx @__pageInspectorTemp32 = this;
            @__pageInspectorTemp32.__PageInspector_BeginRenderTracing(__w, "/Passwordstate7/passwords/shared/addpasswordlist.aspx", 2488, 673, true);
            // The longer literal spans come from a UTF-8 resource, by offset and length, rather
            // than from inline strings. This chunk starts at offset 0 and is 673 long, the same
            // length as the traced span.
            this.WriteUTF8ResourceString(__w, 0, 673, true);
            global::ASP.passwords_shared_addpasswordlist_aspx @__pageInspectorTemp34 = this;
            @__pageInspectorTemp34.__PageInspector_EndRenderTracing(__w);
            global::ASP.passwords_shared_addpasswordlist_aspx @__pageInspectorTemp35 = this;
            @__pageInspectorTemp35.__PageInspector_BeginRenderTracing(__w, "/Passwordstate7/passwords/shared/addpasswordlist.aspx", 3161, 34, false);
            // Adds the NodeID query value, HTML-encoded. SaveButton_Click falls back to this same
            // query value when HiddenSelectedTreeNode is empty.
            __w.Write(Server.HtmlEncode(Request.QueryString["NodeID"]));
            global::ASP.passwords_shared_addpasswordlist_aspx @__pageInspectorTemp37 = this;
            @__pageInspectorTemp37.__PageInspector_EndRenderTracing(__w);
            global::ASP.passwords_shared_addpasswordlist_aspx @__pageInspectorTemp38 = this;
            @__pageInspectorTemp38.__PageInspector_BeginRenderTracing(__w, "/Passwordstate7/passwords/shared/addpasswordlist.aspx", 3195, 433, true);
            // Resource offsets follow on from one another. 0 + 673 = 673, where this chunk starts,
            // and 673 + 433 = 1106, where the next one starts.
            this.WriteUTF8ResourceString(__w, 673, 433, true);
            global::ASP.passwords_shared_addpasswordlist_aspx @__pageInspectorTemp40 = this;
            @__pageInspectorTemp40.__PageInspector_EndRenderTracing(__w);
            global::ASP.passwords_shared_addpasswordlist_aspx @__pageInspectorTemp41 = this;
            @__pageInspectorTemp41.__PageInspector_BeginRenderTracing(__w, "/Passwordstate7/passwords/shared/addpasswordlist.aspx", 3628, 31, false);
            // Written with Write(object), so the session value appears as its ToString text
            // without encoding. On a save postback, SaveButton_Click stores the new list's id here
            // before rendering, so the script sees the id just created. On other requests it shows
            // whatever an earlier request stored.
            __w.Write(Session["PasswordListID"]);
            global::ASP.passwords_shared_addpasswordlist_aspx @__pageInspectorTemp43 = this;
            @__pageInspectorTemp43.__PageInspector_EndRenderTracing(__w);
            global::ASP.passwords_shared_addpasswordlist_aspx @__pageInspectorTemp44 = this;
            @__pageInspectorTemp44.__PageInspector_BeginRenderTracing(__w, "/Passwordstate7/passwords/shared/addpasswordlist.aspx", 3659, 1436, true);
            // The chunk starts at 1106, which is 673 + 433, and runs for 1436, ending at 2542.
            this.WriteUTF8ResourceString(__w, 1106, 1436, true);
            global::ASP.passwords_shared_addpasswordlist_aspx @__pageInspectorTemp46 = this;
            @__pageInspectorTemp46.__PageInspector_EndRenderTracing(__w);
            global::ASP.passwords_shared_addpasswordlist_aspx @__pageInspectorTemp47 = this;
            @__pageInspectorTemp47.__PageInspector_BeginRenderTracing(__w, "/Passwordstate7/passwords/shared/addpasswordlist.aspx", 5095, 54, false);
            // Writes NavFrom a third time, HTML-encoded, into the script that follows.
            __w.Write(Server.HtmlEncode(Request.QueryString["NavFrom"]));
            global::ASP.passwords_shared_addpasswordlist_aspx @__pageInspectorTemp49 = this;
            @__pageInspectorTemp49.__PageInspector_EndRenderTracing(__w);
            global::ASP.passwords_shared_addpasswordlist_aspx @__pageInspectorTemp50 = this;
            @__pageInspectorTemp50.__PageInspector_BeginRenderTracing(__w, "/Passwordstate7/passwords/shared/addpasswordlist.aspx", 5149, 478, true);
            // Starts at 2542, which is 1106 + 1436, and runs for 478, ending at 3020.
            this.WriteUTF8ResourceString(__w, 2542, 478, true);
            global::ASP.passwords_shared_addpasswordlist_aspx @__pageInspectorTemp52 = this;
            @__pageInspectorTemp52.__PageInspector_EndRenderTracing(__w);
            global::ASP.passwords_shared_addpasswordlist_aspx @__pageInspectorTemp53 = this;
            @__pageInspectorTemp53.__PageInspector_BeginRenderTracing(__w, "/Passwordstate7/passwords/shared/addpasswordlist.aspx", 5627, 34, false);
            // Gives the script the client id of the AuthenticationType control. SaveButton_Click
            // separately passes settings["AuthenticationType"] as PasswordListSaved's third
            // argument.
            __w.Write(AuthenticationType.ClientID);
            global::ASP.passwords_shared_addpasswordlist_aspx @__pageInspectorTemp55 = this;
            @__pageInspectorTemp55.__PageInspector_EndRenderTracing(__w);
            global::ASP.passwords_shared_addpasswordlist_aspx @__pageInspectorTemp56 = this;
            @__pageInspectorTemp56.__PageInspector_BeginRenderTracing(__w, "/Passwordstate7/passwords/shared/addpasswordlist.aspx", 5661, 347, true);
            // Starts at 3020, which is 2542 + 478, and runs for 347.
            this.WriteUTF8ResourceString(__w, 3020, 347, true);
            global::ASP.passwords_shared_addpasswordlist_aspx @__pageInspectorTemp58 = this;
            @__pageInspectorTemp58.__PageInspector_EndRenderTracing(__w);
            global::ASP.passwords_shared_addpasswordlist_aspx @__pageInspectorTemp59 = this;
            @__pageInspectorTemp59.__PageInspector_BeginRenderTracing(__w, "/Passwordstate7/passwords/shared/addpasswordlist.aspx", 6008, 39, false);
            // First of two places that give the script the client id of AuthenticationPerSession.
            __w.Write(AuthenticationPerSession.ClientID);
            global::ASP.passwords_shared_addpasswordlist_aspx @__pageInspectorTemp61 = this;
            @__pageInspectorTemp61.__PageInspector_EndRenderTracing(__w);
            global::ASP.passwords_shared_addpasswordlist_aspx @__pageInspectorTemp62 = this;
            @__pageInspectorTemp62.__PageInspector_BeginRenderTracing(__w, "/Passwordstate7/passwords/shared/addpasswordlist.aspx", 6047, 472, true);
            // Starts at 3367, which is 3020 + 347, and runs for 472.
            this.WriteUTF8ResourceString(__w, 3367, 472, true);
            global::ASP.passwords_shared_addpasswordlist_aspx @__pageInspectorTemp64 = this;
            @__pageInspectorTemp64.__PageInspector_EndRenderTracing(__w);
            global::ASP.passwords_shared_addpasswordlist_aspx @__pageInspectorTemp65 = this;
            @__pageInspectorTemp65.__PageInspector_BeginRenderTracing(__w, "/Passwordstate7/passwords/shared/addpasswordlist.aspx", 6519, 39, false);
            // Writes the AuthenticationPerSession client id a second time, into the text of the
            // chunk above.
            __w.Write(AuthenticationPerSession.ClientID);
            global::ASP.passwords_shared_addpasswordlist_aspx @__pageInspectorTemp67 = this;
            @__pageInspectorTemp67.__PageInspector_EndRenderTracing(__w);
            global::ASP.passwords_shared_addpasswordlist_aspx @__pageInspectorTemp68 = this;
            @__pageInspectorTemp68.__PageInspector_BeginRenderTracing(__w, "/Passwordstate7/passwords/shared/addpasswordlist.aspx", 6558, 719, true);
            // Starts at 3839, which is 3367 + 472, and runs for 719, ending at 4558.
            this.WriteUTF8ResourceString(__w, 3839, 719, true);
            global::ASP.passwords_shared_addpasswordlist_aspx @__pageInspectorTemp70 = this;
            @__pageInspectorTemp70.__PageInspector_EndRenderTracing(__w);
            global::ASP.passwords_shared_addpasswordlist_aspx @__pageInspectorTemp71 = this;
            @__pageInspectorTemp71.__PageInspector_BeginRenderTracing(__w, "/Passwordstate7/passwords/shared/addpasswordlist.aspx", 7277, 43, false);
            // The script reads the checked state of PreventPasswordReuseCheckBox into value. That
            // state alone decides whether PreventPasswordReuse is enabled.
            __w.Write(PreventPasswordReuseCheckBox.ClientID);
            global::ASP.passwords_shared_addpasswordlist_aspx @__pageInspectorTemp73 = this;
            @__pageInspectorTemp73.__PageInspector_EndRenderTracing(__w);
            global::ASP.passwords_shared_addpasswordlist_aspx @__pageInspectorTemp74 = this;
            @__pageInspectorTemp74.__PageInspector_BeginRenderTracing(__w, "/Passwordstate7/passwords/shared/addpasswordlist.aspx", 7320, 80, true);
            // Only a checked box, where value is true, enables the field. Any other state goes to
            // the else branch.
            __w.Write(@"').checked;

        if (value == true)
            document.getElementById('");
            global::ASP.passwords_shared_addpasswordlist_aspx @__pageInspectorTemp76 = this;
            @__pageInspectorTemp76.__PageInspector_EndRenderTracing(__w);
            global::ASP.passwords_shared_addpasswordlist_aspx @__pageInspectorTemp77 = this;
            @__pageInspectorTemp77.__PageInspector_BeginRenderTracing(__w, "/Passwordstate7/passwords/shared/addpasswordlist.aspx", 7400, 35, false);
            // Checking the box enables PreventPasswordReuse. Its current value is left as it is.
            __w.Write(PreventPasswordReuse.ClientID);
            global::ASP.passwords_shared_addpasswordlist_aspx @__pageInspectorTemp79 = this;
            @__pageInspectorTemp79.__PageInspector_EndRenderTracing(__w);
            global::ASP.passwords_shared_addpasswordlist_aspx @__pageInspectorTemp80 = this;
            @__pageInspectorTemp80.__PageInspector_BeginRenderTracing(__w, "/Passwordstate7/passwords/shared/addpasswordlist.aspx", 7435, 73, true);
            // When the box is unchecked, the same control is disabled instead.
            __w.Write(@"').disabled = false;
        else
            document.getElementById('");
            global::ASP.passwords_shared_addpasswordlist_aspx @__pageInspectorTemp82 = this;
            @__pageInspectorTemp82.__PageInspector_EndRenderTracing(__w);
            global::ASP.passwords_shared_addpasswordlist_aspx @__pageInspectorTemp83 = this;
            @__pageInspectorTemp83.__PageInspector_BeginRenderTracing(__w, "/Passwordstate7/passwords/shared/addpasswordlist.aspx", 7508, 35, false);
            // The same client id again, for the disabling branch.
            __w.Write(PreventPasswordReuse.ClientID);
            global::ASP.passwords_shared_addpasswordlist_aspx @__pageInspectorTemp85 = this;
            @__pageInspectorTemp85.__PageInspector_EndRenderTracing(__w);
            global::ASP.passwords_shared_addpasswordlist_aspx @__pageInspectorTemp86 = this;
            @__pageInspectorTemp86.__PageInspector_BeginRenderTracing(__w, "/Passwordstate7/passwords/shared/addpasswordlist.aspx", 7543, 122, true);
            // Closes the reuse toggle and opens ResetExpiryDateClicked, which reads the state of
            // ExpiryDateResetOption.
            __w.Write(@"').disabled = true;
        
    }

    function ResetExpiryDateClicked() {
        value = document.getElementById('");
            global::ASP.passwords_shared_addpasswordlist_aspx @__pageInspectorTemp88 = this;
            @__pageInspectorTemp88.__PageInspector_EndRenderTracing(__w);
            global::ASP.passwords_shared_addpasswordlist_aspx @__pageInspectorTemp89 = this;
            @__pageInspectorTemp89.__PageInspector_BeginRenderTracing(__w, "/Passwordstate7/passwords/shared/addpasswordlist.aspx", 7665, 36, false);
            // The checked state of ExpiryDateResetOption decides both whether ResetExpiryDate is
            // enabled and what value it holds.
            __w.Write(ExpiryDateResetOption.ClientID);
            global::ASP.passwords_shared_addpasswordlist_aspx @__pageInspectorTemp91 = this;
            @__pageInspectorTemp91.__PageInspector_EndRenderTracing(__w);
            global::ASP.passwords_shared_addpasswordlist_aspx @__pageInspectorTemp92 = this;
            @__pageInspectorTemp92.__PageInspector_BeginRenderTracing(__w, "/Passwordstate7/passwords/shared/addpasswordlist.aspx", 7701, 82, true);
            // Opens the checked branch. A true value goes on to enable the field and fill it.
            __w.Write(@"').checked;

        if (value == true) {
            document.getElementById('");
            global::ASP.passwords_shared_addpasswordlist_aspx @__pageInspectorTemp94 = this;
            @__pageInspectorTemp94.__PageInspector_EndRenderTracing(__w);
            global::ASP.passwords_shared_addpasswordlist_aspx @__pageInspectorTemp95 = this;
            @__pageInspectorTemp95.__PageInspector_BeginRenderTracing(__w, "/Passwordstate7/passwords/shared/addpasswordlist.aspx", 7783, 30, false);
            // First write of ResetExpiryDate's id. The script enables that control here, then sets
            // its value a few writes later.
            __w.Write(ResetExpiryDate.ClientID);
            global::ASP.passwords_shared_addpasswordlist_aspx @__pageInspectorTemp97 = this;
            @__pageInspectorTemp97.__PageInspector_EndRenderTracing(__w);
            global::ASP.passwords_shared_addpasswordlist_aspx @__pageInspectorTemp98 = this;
            @__pageInspectorTemp98.__PageInspector_BeginRenderTracing(__w, "/Passwordstate7/passwords/shared/addpasswordlist.aspx", 7813, 59, true);
            // A regular string rather than a verbatim one, so \r\n and the twelve spaces keep the
            // emitted layout. Its length is 20 + 2 + 12 + 25 = 59, which matches the traced
            // length.
            __w.Write("').disabled = false;\r\n            document.getElementById('");
            global::ASP.passwords_shared_addpasswordlist_aspx @__pageInspectorTemp100 = this;
            @__pageInspectorTemp100.__PageInspector_EndRenderTracing(__w);
            global::ASP.passwords_shared_addpasswordlist_aspx @__pageInspectorTemp101 = this;
            @__pageInspectorTemp101.__PageInspector_BeginRenderTracing(__w, "/Passwordstate7/passwords/shared/addpasswordlist.aspx", 7872, 30, false);
            __w.Write(ResetExpiryDate.ClientID);
            global::ASP.passwords_shared_addpasswordlist_aspx @__pageInspectorTemp103 = this;
            @__pageInspectorTemp103.__PageInspector_EndRenderTracing(__w);
            global::ASP.passwords_shared_addpasswordlist_aspx @__pageInspectorTemp104 = this;
            @__pageInspectorTemp104.__PageInspector_BeginRenderTracing(__w, "/Passwordstate7/passwords/shared/addpasswordlist.aspx", 7902, 82, true);
            // Checking the option always overwrites ResetExpiryDate with '90', replacing anything
            // typed there. Example: check gives enabled and '90'; uncheck gives disabled and '0'.
            __w.Write(@"').value = '90';
        }
        else {
            document.getElementById('");
            global::ASP.passwords_shared_addpasswordlist_aspx @__pageInspectorTemp106 = this;
            @__pageInspectorTemp106.__PageInspector_EndRenderTracing(__w);
            global::ASP.passwords_shared_addpasswordlist_aspx @__pageInspectorTemp107 = this;
            @__pageInspectorTemp107.__PageInspector_BeginRenderTracing(__w, "/Passwordstate7/passwords/shared/addpasswordlist.aspx", 7984, 30, false);
            __w.Write(ResetExpiryDate.ClientID);
            global::ASP.passwords_shared_addpasswordlist_aspx @__pageInspectorTemp109 = this;
            @__pageInspectorTemp109.__PageInspector_EndRenderTracing(__w);
            global::ASP.passwords_shared_addpasswordlist_aspx @__pageInspectorTemp110 = this;
            @__pageInspectorTemp110.__PageInspector_BeginRenderTracing(__w, "/Passwordstate7/passwords/shared/addpasswordlist.aspx", 8014, 58, true);
            // The same pattern as the enabling branch with the shorter text: 19 + 2 + 12 + 25 =
            // 58, which matches the traced length.
            __w.Write("').disabled = true;\r\n            document.getElementById('");
            global::ASP.passwords_shared_addpasswordlist_aspx @__pageInspectorTemp112 = this;
            @__pageInspectorTemp112.__PageInspector_EndRenderTracing(__w);
            global::ASP.passwords_shared_addpasswordlist_aspx @__pageInspectorTemp113 = this;
            @__pageInspectorTemp113.__PageInspector_BeginRenderTracing(__w, "/Passwordstate7/passwords/shared/addpasswordlist.aspx", 8072, 30, false);
            __w.Write(ResetExpiryDate.ClientID);
            global::ASP.passwords_shared_addpasswordlist_aspx @__pageInspectorTemp115 = this;
            @__pageInspectorTemp115.__PageInspector_EndRenderTracing(__w);
            global::ASP.passwords_shared_addpasswordlist_aspx @__pageInspectorTemp116 = this;
            @__pageInspectorTemp116.__PageInspector_BeginRenderTracing(__w, "/Passwordstate7/passwords/shared/addpasswordlist.aspx", 8102, 117, true);
            // Unchecking stores '0' in the now-disabled field. The literal then opens
            // SetExpiryDateClicked, which mirrors the function above for SetExpiryDateOption and
            // SetExpiryDate.
            __w.Write(@"').value = '0';
        }
    }

    function SetExpiryDateClicked() {
        value = document.getElementById('");
            global::ASP.passwords_shared_addpasswordlist_aspx @__pageInspectorTemp118 = this;
            @__pageInspectorTemp118.__PageInspector_EndRenderTracing(__w);
            global::ASP.passwords_shared_addpasswordlist_aspx @__pageInspectorTemp119 = this;
            @__pageInspectorTemp119.__PageInspector_BeginRenderTracing(__w, "/Passwordstate7/passwords/shared/addpasswordlist.aspx", 8219, 34, false);
            // The checked state of SetExpiryDateOption drives SetExpiryDate, just as
            // ExpiryDateResetOption drives ResetExpiryDate.
            __w.Write(SetExpiryDateOption.ClientID);
            global::ASP.passwords_shared_addpasswordlist_aspx @__pageInspectorTemp121 = this;
            @__pageInspectorTemp121.__PageInspector_EndRenderTracing(__w);
            global::ASP.passwords_shared_addpasswordlist_aspx @__pageInspectorTemp122 = this;
            @__pageInspectorTemp122.__PageInspector_BeginRenderTracing(__w, "/Passwordstate7/passwords/shared/addpasswordlist.aspx", 8253, 82, true);
            // Opens the checked branch, in which SetExpiryDate is enabled and then given a value.
            __w.Write(@"').checked;

        if (value == true) {
            document.getElementById('");
            global::ASP.passwords_shared_addpasswordlist_aspx @__pageInspectorTemp124 = this;
            @__pageInspectorTemp124.__PageInspector_EndRenderTracing(__w);
            global::ASP.passwords_shared_addpasswordlist_aspx @__pageInspectorTemp125 = this;
            @__pageInspectorTemp125.__PageInspector_BeginRenderTracing(__w, "/Passwordstate7/passwords/shared/addpasswordlist.aspx", 8335, 27, false);
            // First of four writes of SetExpiryDate's id in this function: enable, set '90',
            // disable, set '0'.
            __w.Write(SetExpiryDate.ClientID);
            global::ASP.passwords_shared_addpasswordlist_aspx @__pageInspectorTemp127 = this;
            @__pageInspectorTemp127.__PageInspector_EndRenderTracing(__w);
            global::ASP.passwords_shared_addpasswordlist_aspx @__pageInspectorTemp128 = this;
            @__pageInspectorTemp128.__PageInspector_BeginRenderTracing(__w, "/Passwordstate7/passwords/shared/addpasswordlist.aspx", 8362, 59, true);
            __w.Write("').disabled = false;\r\n            document.getElementById('");
            global::ASP.passwords_shared_addpasswordlist_aspx @__pageInspectorTemp130 = this;
            @__pageInspectorTemp130.__PageInspector_EndRenderTracing(__w);
            global::ASP.passwords_shared_addpasswordlist_aspx @__pageInspectorTemp131 = this;
            @__pageInspectorTemp131.__PageInspector_BeginRenderTracing(__w, "/Passwordstate7/passwords/shared/addpasswordlist.aspx", 8421, 27, false);
            __w.Write(SetExpiryDate.ClientID);
            global::ASP.passwords_shared_addpasswordlist_aspx @__pageInspectorTemp133 = this;
            @__pageInspectorTemp133.__PageInspector_EndRenderTracing(__w);
            global::ASP.passwords_shared_addpasswordlist_aspx @__pageInspectorTemp134 = this;
            @__pageInspectorTemp134.__PageInspector_BeginRenderTracing(__w, "/Passwordstate7/passwords/shared/addpasswordlist.aspx", 8448, 82, true);
            // Checked gives '90' in SetExpiryDate, replacing any earlier entry. The unchecked
            // branch below gives '0' and a disabled field.
            __w.Write(@"').value = '90';
        }
        else {
            document.getElementById('");
            global::ASP.passwords_shared_addpasswordlist_aspx @__pageInspectorTemp136 = this;
            @__pageInspectorTemp136.__PageInspector_EndRenderTracing(__w);
            global::ASP.passwords_shared_addpasswordlist_aspx @__pageInspectorTemp137 = this;
            @__pageInspectorTemp137.__PageInspector_BeginRenderTracing(__w, "/Passwordstate7/passwords/shared/addpasswordlist.aspx", 8530, 27, false);
            __w.Write(SetExpiryDate.ClientID);
            global::ASP.passwords_shared_addpasswordlist_aspx @__pageInspectorTemp139 = this;
            @__pageInspectorTemp139.__PageInspector_EndRenderTracing(__w);
            global::ASP.passwords_shared_addpasswordlist_aspx @__pageInspectorTemp140 = this;
            @__pageInspectorTemp140.__PageInspector_BeginRenderTracing(__w, "/Passwordstate7/passwords/shared/addpasswordlist.aspx", 8557, 58, true);
            __w.Write("').disabled = true;\r\n            document.getElementById('");
            global::ASP.passwords_shared_addpasswordlist_aspx @__pageInspectorTemp142 = this;
            @__pageInspectorTemp142.__PageInspector_EndRenderTracing(__w);
            global::ASP.passwords_shared_addpasswordlist_aspx @__pageInspectorTemp143 = this;
            @__pageInspectorTemp143.__PageInspector_BeginRenderTracing(__w, "/Passwordstate7/passwords/shared/addpasswordlist.aspx", 8615, 28, false);
            __w.Write(SetExpiryDate.ClientID);
            global::ASP.passwords_shared_addpasswordlist_aspx @__pageInspectorTemp145 = this;
            @__pageInspectorTemp145.__PageInspector_EndRenderTracing(__w);
            global::ASP.passwords_shared_addpasswordlist_aspx @__pageInspectorTemp146 = this;
            @__pageInspectorTemp146.__PageInspector_BeginRenderTracing(__w, "/Passwordstate7/passwords/shared/addpasswordlist.aspx", 8643, 112, true);
            // In a verbatim string each doubled quote emits one quote, so this text ends with
            // $find(" and the combo box id that follows is placed inside a double-quoted string.
            __w.Write(@"').value = '0';
        }
    }

    function PreviewPasswordStrengthPolicy() {
        var combo = $find(""");
            global::ASP.passwords_shared_addpasswordlist_aspx @__pageInspectorTemp148 = this;
            @__pageInspectorTemp148.__PageInspector_EndRenderTracing(__w);
            global::ASP.passwords_shared_addpasswordlist_aspx @__pageInspectorTemp149 = this;
            @__pageInspectorTemp149.__PageInspector_BeginRenderTracing(__w, "/Passwordstate7/passwords/shared/addpasswordlist.aspx", 8755, 40, false);
            // PasswordStrengthComboBox is the combo whose SelectedValue Page_Load sets to "1" on
            // the first, non-postback load.
            __w.Write(PasswordStrengthComboBox.ClientID);
            global::ASP.passwords_shared_addpasswordlist_aspx @__pageInspectorTemp151 = this;
            @__pageInspectorTemp151.__PageInspector_EndRenderTracing(__w);
            global::ASP.passwords_shared_addpasswordlist_aspx @__pageInspectorTemp152 = this;
            @__pageInspectorTemp152.__PageInspector_BeginRenderTracing(__w, "/Passwordstate7/passwords/shared/addpasswordlist.aspx", 8795, 294, true);
            // Starts at 4558, which is 3839 + 719, and runs for 294.
            this.WriteUTF8ResourceString(__w, 4558, 294, true);
            global::ASP.passwords_shared_addpasswordlist_aspx @__pageInspectorTemp154 = this;
            @__pageInspectorTemp154.__PageInspector_EndRenderTracing(__w);
            global::ASP.passwords_shared_addpasswordlist_aspx @__pageInspectorTemp155 = this;
            @__pageInspectorTemp155.__PageInspector_BeginRenderTracing(__w, "/Passwordstate7/passwords/shared/addpasswordlist.aspx", 9089, 41, false);
            // PasswordGeneratorComboBox is the combo that Page_Load sets to "0" on the first load.
            __w.Write(PasswordGeneratorComboBox.ClientID);
            global::ASP.passwords_shared_addpasswordlist_aspx @__pageInspectorTemp157 = this;
            @__pageInspectorTemp157.__PageInspector_EndRenderTracing(__w);
            global::ASP.passwords_shared_addpasswordlist_aspx @__pageInspectorTemp158 = this;
            @__pageInspectorTemp158.__PageInspector_BeginRenderTracing(__w, "/Passwordstate7/passwords/shared/addpasswordlist.aspx", 9130, 285, true);
            // Starts at 4852, which is 4558 + 294, and runs for 285, ending at 5137.
            this.WriteUTF8ResourceString(__w, 4852, 285, true);
            global::ASP.passwords_shared_addpasswordlist_aspx @__pageInspectorTemp160 = this;
            @__pageInspectorTemp160.__PageInspector_EndRenderTracing(__w);
            global::ASP.passwords_shared_addpasswordlist_aspx @__pageInspectorTemp161 = this;
            @__pageInspectorTemp161.__PageInspector_BeginRenderTracing(__w, "/Passwordstate7/passwords/shared/addpasswordlist.aspx", 9415, 27, false);
            // Written as its ToString text with no encoding, like the PasswordListID session value
            // above.
            __w.Write(Session["PassiveNode"]);
            global::ASP.passwords_shared_addpasswordlist_aspx @__pageInspectorTemp163 = this;
            @__pageInspectorTemp163.__PageInspector_EndRenderTracing(__w);
            global::ASP.passwords_shared_addpasswordlist_aspx @__pageInspectorTemp164 = this;
            @__pageInspectorTemp164.__PageInspector_BeginRenderTracing(__w, "/Passwordstate7/passwords/shared/addpasswordlist.aspx", 9442, 25742, true);
            // The last and largest chunk starts at 5137 and runs for 25742, ending at 30879. After
            // it the method returns and the script block is complete.
            this.WriteUTF8ResourceString(__w, 5137, 25742, true);
            global::ASP.passwords_shared_addpasswordlist_aspx @__pageInspectorTemp166 = this;
            @__pageInspectorTemp166.__PageInspector_EndRenderTracing(__w);
        }
    }
}
