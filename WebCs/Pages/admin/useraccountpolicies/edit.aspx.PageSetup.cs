/*
 * Builds the server-side control tree for an admin edit page and reports each built control to an
 * optional tracing helper. The head gets a stylesheet link, script tags, an empty title, the
 * Literal litHead and a RadCodeBlock whose text comes from the page's UTF-8 string resource with
 * PolicyName's client ID spliced in. Body text, a RadScriptManager and a series of Telerik
 * AjaxSetting objects follow. In each AjaxSetting one control is both the trigger and the only
 * updated target. The constructor fills the shared static fields once, and the trace helper
 * methods are resolved once by reflection. When they can't be resolved, every trace call is
 * skipped.
 */
namespace ASP {
    using System;
    using System.Diagnostics;
    using System.Web;
    using System.Web.Security;
    using System.Web.UI;
    using System.Web.UI.HtmlControls;
    using System.Web.UI.WebControls;
    using System.Runtime.CompilerServices;
    using Telerik.Web.UI;
    using Telerik.Web.UI.GridExcelBuilder;
    
    
    [CompilerGlobalScopeAttribute()]
    public partial class admin_useraccountpolicies_edit_aspx : global::admin_useraccountpolicies_edit {
        /// <summary>
        /// Static, so it is shared by every instance of the page. It ensures the string resource
        /// and dependency list are read only once. The check and set are not locked, so two
        /// simultaneous first requests may both run the setup, and the last assignment stands.
        /// </summary>
        private static bool __initialized;
        
        /// <summary>
        /// Holds the object returned by ReadStringResource. It is filled once and then kept for the
        /// life of the class.
        /// </summary>
        private static object __stringResource;
        
        /// <summary>
        /// Holds the wrapped dependency list for the markup file and its code-behind file, as
        /// returned by GetWrappedFileDependencies.
        /// </summary>
        private static object __fileDependencies;

        /// <summary>
        /// Resolved once, when the class is first used. It is null when the helper type or the
        /// named method can't be found, and __PageInspector_SetTraceData then does nothing.
        /// </summary>
        private static System.Reflection.MethodInfo __PageInspector_SetTraceDataMethod = __PageInspector_LoadHelper("SetTraceData");

        /// <summary>
        /// Same pattern as the field above, used by __PageInspector_BeginRenderTracing to mark
        /// where a rendered fragment starts.
        /// </summary>
        private static System.Reflection.MethodInfo __PageInspector_BeginRenderTracingMethod = __PageInspector_LoadHelper("BeginRenderTracing");

        /// <summary>
        /// Pairs with the begin-tracing method. It is called after each fragment is written, to
        /// close that fragment.
        /// </summary>
        private static System.Reflection.MethodInfo __PageInspector_EndRenderTracingMethod = __PageInspector_LoadHelper("EndRenderTracing");
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        public admin_useraccountpolicies_edit_aspx() {
            // Set on every instance, before the one-time static setup below. It is the same path
            // as the first file dependency listed in the setup.
            this.AppRelativeVirtualPath = "~/admin/useraccountpolicies/edit.aspx";
            // Only the first instance to get here reads the resource and dependencies; later
            // instances reuse the static values.
            if ((global::ASP.admin_useraccountpolicies_edit_aspx.__initialized == false)) {
                global::ASP.admin_useraccountpolicies_edit_aspx.__stringResource = this.ReadStringResource();
                global::ASP.admin_useraccountpolicies_edit_aspx.__fileDependencies = this.GetWrappedFileDependencies(new string[] {
                            "~/admin/useraccountpolicies/edit.aspx",
                            "~/admin/useraccountpolicies/edit.aspx.vb"});
                global::ASP.admin_useraccountpolicies_edit_aspx.__initialized = true;
            }
            // ScriptTimeout is in seconds, so 30,000,000 seconds is about 347 days. Unlike the
            // static setup above, it is assigned on every construction.
            this.Server.ScriptTimeout = 30000000;
        }
        
        /// <summary>
        /// Returning false stops the page from wiring handlers such as Page_Load by method name.
        /// Any page event handler has to be attached explicitly.
        /// </summary>
        protected override bool SupportAutoEvents {
            get {
                return false;
            }
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl __BuildControl__control2() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl(@"

<!DOCTYPE html>

<html xmlns=""http://www.w3.org/1999/xhtml"">
");
        // Reports the new control to the trace helper. This is a no-op when
        // __PageInspector_SetTraceDataMethod is null, so page output is the same either way.
        this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, (int)207, (int)68, true });
            return @__ctrl;
        }

        /// <summary>
        /// Returns null in two cases: when the helper type can't be loaded, or when the type has no
        /// public method with that name. Each of the three static fields can therefore be null
        /// independently.
        /// </summary>
        private static System.Reflection.MethodInfo __PageInspector_LoadHelper(string helperName) {
            Type helperType;
            System.Reflection.MethodInfo helperMethod;
            // Passing false for throwOnError makes a missing assembly or type yield null instead
            // of an exception. The second false keeps the name match case-sensitive.
            helperType = Type.GetType("Microsoft.VisualStudio.Web.PageInspector.Runtime.WebForms.TraceHelpers, Microsoft.VisualStudio.Web.PageInspector.Tracing, Version=14.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", false, false);
            if ((helperType != null)) {
                helperMethod = helperType.GetMethod(helperName);
            }
            else {
                helperMethod = null;
            }
            return helperMethod;
        }

        /// <summary>
        /// Because the parameter is params object[] and callers pass an object[], the array itself
        /// becomes the argument list. Invoke with a null target then calls the static helper with
        /// those five values.
        /// </summary>
        private void __PageInspector_SetTraceData(params object[] parameters) {
            if ((global::ASP.admin_useraccountpolicies_edit_aspx.__PageInspector_SetTraceDataMethod != null)) {
                global::ASP.admin_useraccountpolicies_edit_aspx.__PageInspector_SetTraceDataMethod.Invoke(null, parameters);
            }
        }

        /// <summary>
        /// Called just before each piece of render output, with the writer as the first argument.
        /// Each call is matched by an end call after the write.
        /// </summary>
        private void __PageInspector_BeginRenderTracing(object[] parameters) {
            if ((global::ASP.admin_useraccountpolicies_edit_aspx.__PageInspector_BeginRenderTracingMethod != null)) {
                global::ASP.admin_useraccountpolicies_edit_aspx.__PageInspector_BeginRenderTracingMethod.Invoke(null, parameters);
            }
        }
        
        /// <summary>
        /// Receives only the writer and closes the fragment opened by the matching begin call.
        /// </summary>
        private void __PageInspector_EndRenderTracing(object[] parameters) {
            if ((global::ASP.admin_useraccountpolicies_edit_aspx.__PageInspector_EndRenderTracingMethod != null)) {
                global::ASP.admin_useraccountpolicies_edit_aspx.__PageInspector_EndRenderTracingMethod.Invoke(null, parameters);
            }
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.HtmlControls.HtmlLink __BuildControl__control3() {
            System.Web.UI.HtmlControls.HtmlLink @__ctrl;
            @__ctrl = new System.Web.UI.HtmlControls.HtmlLink();
            @__ctrl.Href = "~/App_Themes/stylesheet-7721.css";
            ((System.Web.UI.IAttributeAccessor)(@__ctrl)).SetAttribute("rel", "stylesheet");
            ((System.Web.UI.IAttributeAccessor)(@__ctrl)).SetAttribute("type", "text/css");
        this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, (int)311, (int)81, false });
            return @__ctrl;
        }

        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl __BuildControl__control4() {
            System.Web.UI.LiteralControl @__ctrl;
            // These src paths are root-absolute rather than "~"-relative, so they are not adjusted
            // for the application's virtual directory. The tags render in this order, so the first
            // script loads before the second.
            @__ctrl = new System.Web.UI.LiteralControl(@"
<script type=""text/javascript"" src=""/App_JScript/jquery-1.9.1.min.js""></script>
<script type=""text/javascript"" src=""/App_JScript/cs_library-7623.min.js""></script>
    ");
        this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, (int)392, (int)171, true });
            return @__ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.HtmlControls.HtmlTitle __BuildControl__control5() {
            System.Web.UI.HtmlControls.HtmlTitle @__ctrl;
            // The title element is created with no text here; its content, if any, comes from
            // other code.
            @__ctrl = new System.Web.UI.HtmlControls.HtmlTitle();
        this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, (int)563, (int)15, false });
            return @__ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.Literal __BuildControllitHead() {
            System.Web.UI.WebControls.Literal @__ctrl;
            @__ctrl = new System.Web.UI.WebControls.Literal();
            this.@litHead = @__ctrl;
            @__ctrl.ID = "litHead";
        this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, (int)580, (int)43, false });
            return @__ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadCodeBlock __BuildControlRadCodeBlock1() {
            global::Telerik.Web.UI.RadCodeBlock @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadCodeBlock();
            this.@RadCodeBlock1 = @__ctrl;
            @__ctrl.ID = "RadCodeBlock1";
            @__ctrl.SetRenderMethodDelegate(new System.Web.UI.RenderMethod(this.__RenderRadCodeBlock1));
        this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, (int)625, (int)1458, false });
            return @__ctrl;
        }

        /// <summary>
        /// Writes three pieces in order: resource bytes starting at offset 0 with size 313, then
        /// PolicyName's client ID, then bytes starting at 313 with size 1042. The second slice
        /// begins exactly where the first ends, so bytes 0 to 1354 are written with the ID between
        /// them. The true flag marks both slices as ASCII-only.
        /// </summary>
        private void __RenderRadCodeBlock1(System.Web.UI.HtmlTextWriter __w, System.Web.UI.Control parameterContainer) {
        this.__PageInspector_BeginRenderTracing(new object[] { __w, @"/Passwordstate7/admin/useraccountpolicies/edit.aspx", (int)681, (int)313, true });
            this.WriteUTF8ResourceString(@__w, 0, 313, true);
        this.__PageInspector_EndRenderTracing(new object[] { __w });
        this.__PageInspector_BeginRenderTracing(new object[] { __w, @"/Passwordstate7/admin/useraccountpolicies/edit.aspx", (int)994, (int)24, false });
            // PolicyName must already be assigned when rendering happens, or this line throws.
            // Moving or renaming that control changes the ID written into the block.
            __w.Write(this.PolicyName.ClientID);
        this.__PageInspector_EndRenderTracing(new object[] { __w });
        this.__PageInspector_BeginRenderTracing(new object[] { __w, @"/Passwordstate7/admin/useraccountpolicies/edit.aspx", (int)1018, (int)1042, true });
            this.WriteUTF8ResourceString(@__w, 313, 1042, true);
        this.__PageInspector_EndRenderTracing(new object[] { __w });
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.HtmlControls.HtmlHead __BuildControlHead1() {
            System.Web.UI.HtmlControls.HtmlHead @__ctrl;
            @__ctrl = new System.Web.UI.HtmlControls.HtmlHead("head");
            this.@Head1 = @__ctrl;
            @__ctrl.ID = "Head1";
            System.Web.UI.HtmlControls.HtmlLink __ctrl1;
            __ctrl1 = this.__BuildControl__control3();
            System.Web.UI.IParserAccessor __parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
            __parser.AddParsedSubObject(__ctrl1);
            System.Web.UI.LiteralControl __ctrl2;
            __ctrl2 = this.__BuildControl__control4();
            __parser.AddParsedSubObject(__ctrl2);
            System.Web.UI.HtmlControls.HtmlTitle __ctrl3;
            __ctrl3 = this.__BuildControl__control5();
            __parser.AddParsedSubObject(__ctrl3);
            System.Web.UI.WebControls.Literal __ctrl4;
            __ctrl4 = this.__BuildControllitHead();
            __parser.AddParsedSubObject(__ctrl4);
            Telerik.Web.UI.RadCodeBlock __ctrl5;
            __ctrl5 = this.__BuildControlRadCodeBlock1();
            __parser.AddParsedSubObject(__ctrl5);
        // Reported after all children are added, so the traced head already contains its full
        // subtree.
        this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, (int)275, (int)1817, false });
            return @__ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl __BuildControl__control6() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl(@"
<body>
    ");
        this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, (int)2092, (int)14, true });
            return @__ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl __BuildControl__control7() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl(@"
     ");
        this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, (int)2138, (int)7, true });
            return @__ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadScriptManager __BuildControlRadScriptManager1() {
            global::Telerik.Web.UI.RadScriptManager @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadScriptManager();
            this.@RadScriptManager1 = @__ctrl;
            @__ctrl.ID = "RadScriptManager1";
            @__ctrl.AsyncPostBackTimeout = 3600;
        this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, (int)2145, (int)119, false });
            return @__ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl __BuildControl__control8() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl(@"
        ");
        this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, (int)2264, (int)10, true });
            return @__ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control12() {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl;
            __ctrl = new global::Telerik.Web.UI.AjaxUpdatedControl();
            __ctrl.ControlID = "PasswordVisibility";
            return __ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control11(global::Telerik.Web.UI.AjaxUpdatedControlsCollection __ctrl) {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl1;
            __ctrl1 = this.__BuildControl__control12();
            __ctrl.Add(__ctrl1);
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.AjaxSetting __BuildControl__control10() {
            global::Telerik.Web.UI.AjaxSetting __ctrl;
            __ctrl = new global::Telerik.Web.UI.AjaxSetting();
            __ctrl.AjaxControlID = "PasswordVisibility";
            this.__BuildControl__control11(__ctrl.UpdatedControls);
            return __ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control15() {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl;
            __ctrl = new global::Telerik.Web.UI.AjaxUpdatedControl();
            __ctrl.ControlID = "AutoGeneratePasswords";
            return __ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control14(global::Telerik.Web.UI.AjaxUpdatedControlsCollection __ctrl) {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl1;
            __ctrl1 = this.__BuildControl__control15();
            __ctrl.Add(__ctrl1);
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.AjaxSetting __BuildControl__control13() {
            global::Telerik.Web.UI.AjaxSetting __ctrl;
            __ctrl = new global::Telerik.Web.UI.AjaxSetting();
            __ctrl.AjaxControlID = "AutoGeneratePasswords";
            this.__BuildControl__control14(__ctrl.UpdatedControls);
            return __ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control18() {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl;
            __ctrl = new global::Telerik.Web.UI.AjaxUpdatedControl();
            __ctrl.ControlID = "EnableSearchStickiness";
            return __ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control17(global::Telerik.Web.UI.AjaxUpdatedControlsCollection __ctrl) {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl1;
            __ctrl1 = this.__BuildControl__control18();
            __ctrl.Add(__ctrl1);
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.AjaxSetting __BuildControl__control16() {
            global::Telerik.Web.UI.AjaxSetting __ctrl;
            __ctrl = new global::Telerik.Web.UI.AjaxSetting();
            __ctrl.AjaxControlID = "EnableSearchStickiness";
            this.__BuildControl__control17(__ctrl.UpdatedControls);
            return __ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control21() {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl;
            __ctrl = new global::Telerik.Web.UI.AjaxUpdatedControl();
            __ctrl.ControlID = "ShowActionsToolbar";
            return __ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control20(global::Telerik.Web.UI.AjaxUpdatedControlsCollection __ctrl) {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl1;
            __ctrl1 = this.__BuildControl__control21();
            __ctrl.Add(__ctrl1);
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.AjaxSetting __BuildControl__control19() {
            global::Telerik.Web.UI.AjaxSetting __ctrl;
            __ctrl = new global::Telerik.Web.UI.AjaxSetting();
            __ctrl.AjaxControlID = "ShowActionsToolbar";
            this.__BuildControl__control20(__ctrl.UpdatedControls);
            return __ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control24() {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl;
            __ctrl = new global::Telerik.Web.UI.AjaxUpdatedControl();
            __ctrl.ControlID = "ClickToOpenNavMenu";
            return __ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control23(global::Telerik.Web.UI.AjaxUpdatedControlsCollection __ctrl) {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl1;
            __ctrl1 = this.__BuildControl__control24();
            __ctrl.Add(__ctrl1);
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.AjaxSetting __BuildControl__control22() {
            global::Telerik.Web.UI.AjaxSetting __ctrl;
            __ctrl = new global::Telerik.Web.UI.AjaxSetting();
            __ctrl.AjaxControlID = "ClickToOpenNavMenu";
            this.__BuildControl__control23(__ctrl.UpdatedControls);
            return __ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control27() {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl;
            __ctrl = new global::Telerik.Web.UI.AjaxUpdatedControl();
            __ctrl.ControlID = "LocaleComboBox";
            return __ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control26(global::Telerik.Web.UI.AjaxUpdatedControlsCollection __ctrl) {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl1;
            __ctrl1 = this.__BuildControl__control27();
            __ctrl.Add(__ctrl1);
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.AjaxSetting __BuildControl__control25() {
            global::Telerik.Web.UI.AjaxSetting __ctrl;
            __ctrl = new global::Telerik.Web.UI.AjaxSetting();
            __ctrl.AjaxControlID = "LocaleComboBox";
            this.__BuildControl__control26(__ctrl.UpdatedControls);
            return __ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control30() {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl;
            __ctrl = new global::Telerik.Web.UI.AjaxUpdatedControl();
            __ctrl.ControlID = "AuthenticationOption";
            return __ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control29(global::Telerik.Web.UI.AjaxUpdatedControlsCollection __ctrl) {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl1;
            __ctrl1 = this.__BuildControl__control30();
            __ctrl.Add(__ctrl1);
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.AjaxSetting __BuildControl__control28() {
            global::Telerik.Web.UI.AjaxSetting __ctrl;
            __ctrl = new global::Telerik.Web.UI.AjaxSetting();
            __ctrl.AjaxControlID = "AuthenticationOption";
            this.__BuildControl__control29(__ctrl.UpdatedControls);
            return __ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control33() {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl;
            __ctrl = new global::Telerik.Web.UI.AjaxUpdatedControl();
            __ctrl.ControlID = "P_ShowHeader";
            return __ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control32(global::Telerik.Web.UI.AjaxUpdatedControlsCollection __ctrl) {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl1;
            __ctrl1 = this.__BuildControl__control33();
            __ctrl.Add(__ctrl1);
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.AjaxSetting __BuildControl__control31() {
            global::Telerik.Web.UI.AjaxSetting __ctrl;
            __ctrl = new global::Telerik.Web.UI.AjaxSetting();
            __ctrl.AjaxControlID = "P_ShowHeader";
            this.__BuildControl__control32(__ctrl.UpdatedControls);
            return __ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control36() {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl;
            __ctrl = new global::Telerik.Web.UI.AjaxUpdatedControl();
            __ctrl.ControlID = "P_ShowFilters";
            return __ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control35(global::Telerik.Web.UI.AjaxUpdatedControlsCollection __ctrl) {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl1;
            __ctrl1 = this.__BuildControl__control36();
            __ctrl.Add(__ctrl1);
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.AjaxSetting __BuildControl__control34() {
            global::Telerik.Web.UI.AjaxSetting __ctrl;
            __ctrl = new global::Telerik.Web.UI.AjaxSetting();
            __ctrl.AjaxControlID = "P_ShowFilters";
            this.__BuildControl__control35(__ctrl.UpdatedControls);
            return __ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control39() {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl;
            __ctrl = new global::Telerik.Web.UI.AjaxUpdatedControl();
            __ctrl.ControlID = "RA_ShowHeader";
            return __ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control38(global::Telerik.Web.UI.AjaxUpdatedControlsCollection __ctrl) {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl1;
            __ctrl1 = this.__BuildControl__control39();
            __ctrl.Add(__ctrl1);
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.AjaxSetting __BuildControl__control37() {
            global::Telerik.Web.UI.AjaxSetting __ctrl;
            __ctrl = new global::Telerik.Web.UI.AjaxSetting();
            __ctrl.AjaxControlID = "RA_ShowHeader";
            this.__BuildControl__control38(__ctrl.UpdatedControls);
            return __ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control42() {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl;
            __ctrl = new global::Telerik.Web.UI.AjaxUpdatedControl();
            __ctrl.ControlID = "RA_Visible";
            return __ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control41(global::Telerik.Web.UI.AjaxUpdatedControlsCollection __ctrl) {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl1;
            __ctrl1 = this.__BuildControl__control42();
            __ctrl.Add(__ctrl1);
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.AjaxSetting __BuildControl__control40() {
            global::Telerik.Web.UI.AjaxSetting __ctrl;
            __ctrl = new global::Telerik.Web.UI.AjaxSetting();
            __ctrl.AjaxControlID = "RA_Visible";
            this.__BuildControl__control41(__ctrl.UpdatedControls);
            return __ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control45() {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl;
            __ctrl = new global::Telerik.Web.UI.AjaxUpdatedControl();
            __ctrl.ControlID = "PagerStyle";
            return __ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control44(global::Telerik.Web.UI.AjaxUpdatedControlsCollection __ctrl) {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl1;
            __ctrl1 = this.__BuildControl__control45();
            __ctrl.Add(__ctrl1);
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.AjaxSetting __BuildControl__control43() {
            global::Telerik.Web.UI.AjaxSetting __ctrl;
            __ctrl = new global::Telerik.Web.UI.AjaxSetting();
            __ctrl.AjaxControlID = "PagerStyle";
            this.__BuildControl__control44(__ctrl.UpdatedControls);
            return __ctrl;
        }
   
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control48() {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl;
            __ctrl = new global::Telerik.Web.UI.AjaxUpdatedControl();
            __ctrl.ControlID = "Charts_Visible";
            return __ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control47(global::Telerik.Web.UI.AjaxUpdatedControlsCollection __ctrl) {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl1;
            __ctrl1 = this.__BuildControl__control48();
            __ctrl.Add(__ctrl1);
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.AjaxSetting __BuildControl__control46() {
            global::Telerik.Web.UI.AjaxSetting __ctrl;
            __ctrl = new global::Telerik.Web.UI.AjaxSetting();
            __ctrl.AjaxControlID = "Charts_Visible";
            this.__BuildControl__control47(__ctrl.UpdatedControls);
            return __ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control51() {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl;
            __ctrl = new global::Telerik.Web.UI.AjaxUpdatedControl();
            __ctrl.ControlID = "SortPasswordListGrids";
            return __ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control50(global::Telerik.Web.UI.AjaxUpdatedControlsCollection __ctrl) {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl1;
            __ctrl1 = this.__BuildControl__control51();
            __ctrl.Add(__ctrl1);
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.AjaxSetting __BuildControl__control49() {
            global::Telerik.Web.UI.AjaxSetting __ctrl;
            __ctrl = new global::Telerik.Web.UI.AjaxSetting();
            __ctrl.AjaxControlID = "SortPasswordListGrids";
            this.__BuildControl__control50(__ctrl.UpdatedControls);
            return __ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control54() {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl;
            __ctrl = new global::Telerik.Web.UI.AjaxUpdatedControl();
            __ctrl.ControlID = "DockSettings";
            return __ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control53(global::Telerik.Web.UI.AjaxUpdatedControlsCollection __ctrl) {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl1;
            __ctrl1 = this.__BuildControl__control54();
            __ctrl.Add(__ctrl1);
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.AjaxSetting __BuildControl__control52() {
            global::Telerik.Web.UI.AjaxSetting __ctrl;
            __ctrl = new global::Telerik.Web.UI.AjaxSetting();
            __ctrl.AjaxControlID = "DockSettings";
            this.__BuildControl__control53(__ctrl.UpdatedControls);
            return __ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control57() {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl;
            __ctrl = new global::Telerik.Web.UI.AjaxUpdatedControl();
            __ctrl.ControlID = "Statistics_Visible";
            return __ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control56(global::Telerik.Web.UI.AjaxUpdatedControlsCollection __ctrl) {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl1;
            __ctrl1 = this.__BuildControl__control57();
            __ctrl.Add(__ctrl1);
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.AjaxSetting __BuildControl__control55() {
            global::Telerik.Web.UI.AjaxSetting __ctrl;
            __ctrl = new global::Telerik.Web.UI.AjaxSetting();
            __ctrl.AjaxControlID = "Statistics_Visible";
            this.__BuildControl__control56(__ctrl.UpdatedControls);
            return __ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control60() {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl;
            __ctrl = new global::Telerik.Web.UI.AjaxUpdatedControl();
            __ctrl.ControlID = "StatisticsGraphType";
            return __ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control59(global::Telerik.Web.UI.AjaxUpdatedControlsCollection __ctrl) {
            global::Telerik.Web.UI.AjaxUpdatedControl __ctrl1;
            __ctrl1 = this.__BuildControl__control60();
            __ctrl.Add(__ctrl1);
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.AjaxSetting __BuildControl__control58() {
            global::Telerik.Web.UI.AjaxSetting __ctrl;
            __ctrl = new global::Telerik.Web.UI.AjaxSetting();
            __ctrl.AjaxControlID = "StatisticsGraphType";
            this.__BuildControl__control59(__ctrl.UpdatedControls);
            return __ctrl;
        }
    }
}
