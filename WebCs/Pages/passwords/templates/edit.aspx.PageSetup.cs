/*
 * Builds the head of the password-template edit page as server controls and renders a block of
 * client script that ties the page's option checkboxes to the inputs they enable. The constructor
 * sets the page's virtual path. On the first construction it also caches the string resource and
 * the file-dependency list in static fields. Each builder method creates one control, reports it
 * to the optional Page Inspector tracing hooks and returns it. __BuildControlHead1 calls the head
 * builders in a fixed order and appends each result as a child. The tracing hooks go through three
 * reflected static methods, and any of them stays null when its tracing type cannot be loaded,
 * which turns those calls into no-ops. The code block's render delegate writes slices of the
 * cached resource and short inline strings, with control client IDs read at render time placed
 * between them.
 */
namespace ASP {
    using System;
    using System.Web;
    using System.Web.UI;
    using System.Web.UI.WebControls;
    using Telerik.Web.UI;
    using System.Web.UI.HtmlControls;
    
    
    [System.Runtime.CompilerServices.CompilerGlobalScopeAttribute()]
    public partial class passwords_templates_edit_aspx : global::passwords_templates_edit {
        
        /// <summary>
        /// Shared by all instances of the page. The first constructor call fills the two fields
        /// below and then sets this flag, so later instances skip that work.
        /// </summary>
        private static bool __initialized;
        
        /// <summary>
        /// Holds what ReadStringResource returned. The render delegate writes consecutive slices of
        /// it by offset and length through WriteUTF8ResourceString.
        /// </summary>
        private static object __stringResource;
        
        /// <summary>
        /// Holds the wrapped form of the two paths listed in the constructor. It stays null until
        /// the first instance is constructed.
        /// </summary>
        private static object __fileDependencies;
        
        /// <summary>
        /// Resolved once when the type initializes. It is null when the tracing type cannot be
        /// loaded, and in that case __PageInspector_SetTraceData does nothing.
        /// </summary>
        private static System.Reflection.MethodInfo __PageInspector_SetTraceDataMethod = __PageInspector_LoadHelper("SetTraceData");
        
        /// <summary>
        /// Resolved the same way as the field above. It is null when tracing is absent, which makes
        /// each BeginRenderTracing call in the render delegate a no-op.
        /// </summary>
        private static System.Reflection.MethodInfo __PageInspector_BeginRenderTracingMethod = __PageInspector_LoadHelper("BeginRenderTracing");
        
        /// <summary>
        /// Resolved the same way. It pairs with the field above: every begin call in the render
        /// delegate is followed by an end call that passes only the writer.
        /// </summary>
        private static System.Reflection.MethodInfo __PageInspector_EndRenderTracingMethod = __PageInspector_LoadHelper("EndRenderTracing");
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        public passwords_templates_edit_aspx() {
            string[] dependencies;
            this.AppRelativeVirtualPath = "~/passwords/templates/edit.aspx";
            // On the first construction, the resource must be read before any render delegate
            // calls WriteUTF8ResourceString, because the offsets used there index into it.
            if ((passwords_templates_edit_aspx.__initialized == false)) {
                passwords_templates_edit_aspx.__stringResource = this.ReadStringResource();
                dependencies = new string[2];
                dependencies[0] = "~/passwords/templates/edit.aspx";
                dependencies[1] = "~/passwords/templates/edit.aspx.vb";
                // Packages the markup path and the code path into the form the page framework
                // keeps as this page's dependency list.
                passwords_templates_edit_aspx.__fileDependencies = GetWrappedFileDependencies(dependencies);
                passwords_templates_edit_aspx.__initialized = true;
            }
            // Server.ScriptTimeout is measured in seconds, so 30,000,000 seconds is about 347 days
            // (30,000,000 / 86,400 ≈ 347.2).
            base.Server.ScriptTimeout = 30000000;
        }
        
        /// <summary>
        /// Returning false stops the runtime from binding page event handlers by method name, such
        /// as Page_Load. Any handler must therefore be attached explicitly.
        /// </summary>
        protected override bool SupportAutoEvents {
            get {
                return false;
            }
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control2() {
            System.Web.UI.LiteralControl __ctrl;
            #line 1 "/Passwordstate7/passwords/templates/edit.aspx"
            
            
            System.Web.UI.LiteralControl __ctrl1 = new System.Web.UI.LiteralControl("\r\n\r\n<!DOCTYPE html>\r\n\r\n<html xmlns=\"http://www.w3.org/1999/xhtml\">\r" +
                    "\n");

            #line default
            #line hidden
            // Reports the new control to the inspector hook as the control, null, two integers and
            // a flag. The integers chain from one control to the next: 225 + 68 = 293, the value
            // passed when the head is reported. In this file the flag is true for literal text
            // controls and false for the others.
            this.__PageInspector_SetTraceData(new object[] {
                    __ctrl1, 
                    null, 
                    225, 
                    68, 
                    true});
            __ctrl = __ctrl1;
            return __ctrl;
        }
        
        /// <summary>
        /// Type.GetType is called with throwOnError set to false, so a missing tracing assembly
        /// yields null instead of an exception. GetMethod then looks up the helper by name on that
        /// type.
        /// </summary>
        private static System.Reflection.MethodInfo __PageInspector_LoadHelper(String helperName) {
            System.Reflection.MethodInfo method;
            Type type = Type.GetType("Microsoft.VisualStudio.Web.PageInspector.Runtime.WebForms.TraceHelpers, Microsoft.VisualStudio.Web.PageInspector.Tracing, Version=14.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", false, false);
            if ((type != null)) {
                method = type.GetMethod(helperName);
            }
            else {
                method = null;
            }
            return method;
        }
        
        /// <summary>
        /// Uses params so callers can hand over a ready-built array. Invoke with a null target
        /// calls a static method, and the array's elements become the argument list.
        /// </summary>
        private void __PageInspector_SetTraceData(params object[] parameters) {
            if ((passwords_templates_edit_aspx.__PageInspector_SetTraceDataMethod != null)) {
                passwords_templates_edit_aspx.__PageInspector_SetTraceDataMethod.Invoke(null, parameters);
            }
        }
        
        /// <summary>
        /// Starts tracing for the next piece of output. In the render delegate it is always matched
        /// by __PageInspector_EndRenderTracing before the following piece begins.
        /// </summary>
        private void __PageInspector_BeginRenderTracing(object[] parameters) {
            if ((passwords_templates_edit_aspx.__PageInspector_BeginRenderTracingMethod != null)) {
                passwords_templates_edit_aspx.__PageInspector_BeginRenderTracingMethod.Invoke(null, parameters);
            }
        }
        
        /// <summary>
        /// Closes the span opened by the last begin call. Each call passes an array holding only
        /// the writer.
        /// </summary>
        private void __PageInspector_EndRenderTracing(object[] parameters) {
            if ((passwords_templates_edit_aspx.__PageInspector_EndRenderTracingMethod != null)) {
                passwords_templates_edit_aspx.__PageInspector_EndRenderTracingMethod.Invoke(null, parameters);
            }
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.HtmlControls.HtmlLink __BuildControl__control3() {
            System.Web.UI.HtmlControls.HtmlLink __ctrl;
            #line 5 "/Passwordstate7/passwords/templates/edit.aspx"
            
            
            System.Web.UI.HtmlControls.HtmlLink __ctrl1 = new System.Web.UI.HtmlControls.HtmlLink();

            #line default
            #line hidden
            this.__PageInspector_SetTraceData(new object[] {
                    __ctrl1, 
                    null, 
                    329, 
                    81, 
                    false});
            
            // Href and the two attributes set through IAttributeAccessor below all go onto this
            // one instance. SetAttribute stores rel and type as plain attributes on the rendered
            // tag.
            __ctrl = __ctrl1;
            #line 5 "/Passwordstate7/passwords/templates/edit.aspx"
            // The leading ~ is application-relative. HtmlLink resolves it to a client URL when it
            // renders the href.
            __ctrl.Href = "~/App_Themes/stylesheet-7721.css";
            
            #line default
            #line hidden
            
            #line 5 "/Passwordstate7/passwords/templates/edit.aspx"
            ((System.Web.UI.IAttributeAccessor)(__ctrl)).SetAttribute("rel", "stylesheet");
            
            #line default
            #line hidden
            
            #line 5 "/Passwordstate7/passwords/templates/edit.aspx"
            ((System.Web.UI.IAttributeAccessor)(__ctrl)).SetAttribute("type", "text/css");
            
            #line default
            #line hidden
            return __ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control4() {
            System.Web.UI.LiteralControl __ctrl;
            #line 6 "/Passwordstate7/passwords/templates/edit.aspx"
            
            
            System.Web.UI.LiteralControl __ctrl1 = new System.Web.UI.LiteralControl("\r\n<script type=\"text/javascript\" src=\"/App_JScript/jquery-1.9.1.min.js\"></script>\r" +
                    "\n<script type=\"text/javascript\" src=\"/App_JScript/cs_library-7623.min.js\"></script>\r" +
                    "\n    ");

            #line default
            #line hidden
            this.__PageInspector_SetTraceData(new object[] {
                    __ctrl1, 
                    null, 
                    410, 
                    171, 
                    true});
            __ctrl = __ctrl1;
            return __ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.HtmlControls.HtmlTitle __BuildControl__control5() {
            System.Web.UI.HtmlControls.HtmlTitle __ctrl;
            #line 10 "/Passwordstate7/passwords/templates/edit.aspx"
            
            
            System.Web.UI.HtmlControls.HtmlTitle __ctrl1 = new System.Web.UI.HtmlControls.HtmlTitle();

            #line default
            #line hidden
            this.__PageInspector_SetTraceData(new object[] {
                    __ctrl1, 
                    null, 
                    581, 
                    15, 
                    false});
            
            __ctrl = __ctrl1;
            return __ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.WebControls.Literal __BuildControllitHead() {
            System.Web.UI.WebControls.Literal __ctrl;
            #line 11 "/Passwordstate7/passwords/templates/edit.aspx"
            
            
            System.Web.UI.WebControls.Literal __BuildControllitHead1 = new System.Web.UI.WebControls.Literal();

            #line default
            #line hidden
            this.__PageInspector_SetTraceData(new object[] {
                    __BuildControllitHead1, 
                    null, 
                    598, 
                    43, 
                    false});
            
            
            #line 11 "/Passwordstate7/passwords/templates/edit.aspx"
            // Storing the instance in the page's litHead member is what lets page code set its
            // content. The ID is assigned after that.
            this.litHead = __BuildControllitHead1;
            
            #line default
            #line hidden
            #line 11 "/Passwordstate7/passwords/templates/edit.aspx"
            __BuildControllitHead1.ID = "litHead";
            
            #line default
            #line hidden
            __ctrl = __BuildControllitHead1;
            return __ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control6() {
            System.Web.UI.LiteralControl __ctrl;
            #line 12 "/Passwordstate7/passwords/templates/edit.aspx"
            
            
            System.Web.UI.LiteralControl __ctrl1 = new System.Web.UI.LiteralControl("\r\n    <style type=\"text/css\">\r" +
                    "\n table.mystyle\r" +
                    "\n{\r" +
                    "\n    border-width: 0 0 1px 1px;\r" +
                    "\n    border-spacing: 0;\r" +
                    "\n    border-collapse: collapse;\r" +
                    "\n    border-style: solid;\r" +
                    "\n    border-color: #ebebeb;\r" +
                    "\n}\r" +
                    "\n\r" +
                    "\n.mystyle td, .mystyle th\r" +
                    "\n{\r" +
                    "\n    margin: 0;\r" +
                    "\n    padding: 4px;\r" +
                    "\n    border-width: 1px 1px 0 0;\r" +
                    "\n    border-style: solid;\r" +
                    "\n    vertical-align: top;\r" +
                    "\n    border-color: #ebebeb;\r" +
                    "\n}\r" +
                    "\n\r" +
                    "\n    .alternateRow {\r" +
                    "\n        background-color: #ebebeb;\r" +
                    "\n    }\r" +
                    "\n\r" +
                    "\n/* Multiple rows and columns */\r" +
                    "\n    .multipleRowsColumns .rcbItem,\r" +
                    "\n    .multipleRowsColumns .rcbHovered {\r" +
                    "\n            float: left;\r" +
                    "\n            margin: 0 1px;\r" +
                    "\n            min-height: 13px;\r" +
                    "\n            overflow: hidden;\r" +
                    "\n            padding: 2px 19px 2px 6px;\r" +
                    "\n            width: 20px;\r" +
                    "\n    }\r" +
                    "\n</style>\r" +
                    "\n");

            #line default
            #line hidden
            // 641 + 752 = 1393, which is the start value passed when RadCodeBlock1 is reported.
            this.__PageInspector_SetTraceData(new object[] {
                    __ctrl1, 
                    null, 
                    641, 
                    752, 
                    true});
            __ctrl = __ctrl1;
            return __ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadCodeBlock __BuildControlRadCodeBlock1() {
            Telerik.Web.UI.RadCodeBlock __ctrl;
            #line 69 "/Passwordstate7/passwords/templates/edit.aspx"
            
            
            Telerik.Web.UI.RadCodeBlock __RadCodeBlock12 = new Telerik.Web.UI.RadCodeBlock();

            #line default
            #line hidden
            this.__PageInspector_SetTraceData(new object[] {
                    __RadCodeBlock12, 
                    null, 
                    1393, 
                    31203, 
                    false});
            
            
            #line 69 "/Passwordstate7/passwords/templates/edit.aspx"
            // Stored in the page's RadCodeBlock1 member before the ID is set and before the render
            // delegate is attached.
            this.RadCodeBlock1 = __RadCodeBlock12;
            
            #line default
            #line hidden
            #line 69 "/Passwordstate7/passwords/templates/edit.aspx"
            // Right after the ID is set, the block receives __RenderRadCodeBlock1 as its render
            // delegate, so rendering the block runs that method with the writer.
            this.RadCodeBlock1.ID = "RadCodeBlock1";
            
            #line default
            #line hidden
            #line 69 "/Passwordstate7/passwords/templates/edit.aspx"
            ((System.Web.UI.Control)(__RadCodeBlock12)).SetRenderMethodDelegate(new System.Web.UI.RenderMethod(this.__RenderRadCodeBlock1));
            
            #line default
            #line hidden
            __ctrl = __RadCodeBlock12;
            return __ctrl;
        }
        
        /// <summary>
        /// Writes the head script piece by piece, with each piece in its own tracing span. The
        /// resource slices are contiguous: 0+315=315, 315+363=678, 678+492=1170, 1170+777=1947,
        /// 1947+314=2261 and 2261+26321=28582, and the last one ends at 28582+714=29296. Changing
        /// one slice's length therefore shifts every later offset. Shorter static pieces are
        /// written from inline strings instead.
        /// </summary>
        private void __RenderRadCodeBlock1(System.Web.UI.HtmlTextWriter __w, System.Web.UI.Control parameterContainer) {
            // Each begin call passes the writer, the markup path, a start, a length and the same
            // kind of flag. 1449 + 315 = 1764, which is the start of the next span, so the spans
            // tile the block.
            this.__PageInspector_BeginRenderTracing(new object[] {
                    __w, 
                    "/Passwordstate7/passwords/templates/edit.aspx", 
                    1449, 
                    315, 
                    true});
            // Writes the first 315 characters of the cached resource as UTF-8 text.
            this.WriteUTF8ResourceString(__w, 0, 315, true);
            this.__PageInspector_EndRenderTracing(new object[] {
                    __w});
            this.__PageInspector_BeginRenderTracing(new object[] {
                    __w, 
                    "/Passwordstate7/passwords/templates/edit.aspx", 
                    1764, 
                    34, 
                    false});
            
            #line 73 "/Passwordstate7/passwords/templates/edit.aspx"
            // The control is read through the Control type to get its ClientID. The ID is resolved
            // at render time, so it matches the id attribute the control actually outputs.
            __w.Write(((System.Web.UI.Control)(this.AuthenticationType)).ClientID);
            
            #line default
            #line hidden
            this.__PageInspector_EndRenderTracing(new object[] {
                    __w});
            this.__PageInspector_BeginRenderTracing(new object[] {
                    __w, 
                    "/Passwordstate7/passwords/templates/edit.aspx", 
                    1798, 
                    363, 
                    true});
            // Continues at resource offset 315, where the previous slice ended.
            this.WriteUTF8ResourceString(__w, 315, 363, true);
            this.__PageInspector_EndRenderTracing(new object[] {
                    __w});
            this.__PageInspector_BeginRenderTracing(new object[] {
                    __w, 
                    "/Passwordstate7/passwords/templates/edit.aspx", 
                    2161, 
                    39, 
                    false});
            
            #line 74 "/Passwordstate7/passwords/templates/edit.aspx"
            // This client ID is written twice, here and at the next expression, with a
            // 492-character resource slice between the two.
            __w.Write(this.AuthenticationPerSession.ClientID);
            
            #line default
            #line hidden
            this.__PageInspector_EndRenderTracing(new object[] {
                    __w});
            this.__PageInspector_BeginRenderTracing(new object[] {
                    __w, 
                    "/Passwordstate7/passwords/templates/edit.aspx", 
                    2200, 
                    492, 
                    true});
            this.WriteUTF8ResourceString(__w, 678, 492, true);
            this.__PageInspector_EndRenderTracing(new object[] {
                    __w});
            this.__PageInspector_BeginRenderTracing(new object[] {
                    __w, 
                    "/Passwordstate7/passwords/templates/edit.aspx", 
                    2692, 
                    39, 
                    false});
            
            #line 75 "/Passwordstate7/passwords/templates/edit.aspx"
            // Same ID as the previous expression, placed after the slice that ends at resource
            // offset 1170.
            __w.Write(this.AuthenticationPerSession.ClientID);
            
            #line default
            #line hidden
            this.__PageInspector_EndRenderTracing(new object[] {
                    __w});
            this.__PageInspector_BeginRenderTracing(new object[] {
                    __w, 
                    "/Passwordstate7/passwords/templates/edit.aspx", 
                    2731, 
                    777, 
                    true});
            // Writes the 777-character slice that ends at resource offset 1947.
            this.WriteUTF8ResourceString(__w, 1170, 777, true);
            this.__PageInspector_EndRenderTracing(new object[] {
                    __w});
            this.__PageInspector_BeginRenderTracing(new object[] {
                    __w, 
                    "/Passwordstate7/passwords/templates/edit.aspx", 
                    3508, 
                    43, 
                    false});
            
            #line 91 "/Passwordstate7/passwords/templates/edit.aspx"
            // The inline text after this begins with ').checked;, so the ID ends up inside a
            // getElementById(' call that the preceding resource slice opened.
            __w.Write(this.PreventPasswordReuseCheckBox.ClientID);
            
            #line default
            #line hidden
            this.__PageInspector_EndRenderTracing(new object[] {
                    __w});
            this.__PageInspector_BeginRenderTracing(new object[] {
                    __w, 
                    "/Passwordstate7/passwords/templates/edit.aspx", 
                    3551, 
                    88, 
                    true});
            // Builds the branch that enables PreventPasswordReuse when the checkbox is checked and
            // disables it otherwise. Each branch ends with an open getElementById(' that the next
            // ID write completes.
            __w.Write("\').checked;\r" +
                    "\n\r" +
                    "            if (value == true)\r" +
                    "\n                document.getElementById(\'");
            this.__PageInspector_EndRenderTracing(new object[] {
                    __w});
            this.__PageInspector_BeginRenderTracing(new object[] {
                    __w, 
                    "/Passwordstate7/passwords/templates/edit.aspx", 
                    3639, 
                    35, 
                    false});
            
            #line 96 "/Passwordstate7/passwords/templates/edit.aspx"
            // Completes the getElementById call in the checked branch, which sets disabled to
            // false.
            __w.Write(this.PreventPasswordReuse.ClientID);
            
            #line default
            #line hidden
            this.__PageInspector_EndRenderTracing(new object[] {
                    __w});
            this.__PageInspector_BeginRenderTracing(new object[] {
                    __w, 
                    "/Passwordstate7/passwords/templates/edit.aspx", 
                    3674, 
                    81, 
                    true});
            __w.Write("\').disabled = false;\r" +
                    "\n            else\r" +
                    "\n                document.getElementById(\'");
            this.__PageInspector_EndRenderTracing(new object[] {
                    __w});
            this.__PageInspector_BeginRenderTracing(new object[] {
                    __w, 
                    "/Passwordstate7/passwords/templates/edit.aspx", 
                    3755, 
                    35, 
                    false});
            
            #line 98 "/Passwordstate7/passwords/templates/edit.aspx"
            // Completes the getElementById call in the unchecked branch, which sets disabled to
            // true.
            __w.Write(this.PreventPasswordReuse.ClientID);
            
            #line default
            #line hidden
            this.__PageInspector_EndRenderTracing(new object[] {
                    __w});
            this.__PageInspector_BeginRenderTracing(new object[] {
                    __w, 
                    "/Passwordstate7/passwords/templates/edit.aspx", 
                    3790, 
                    126, 
                    true});
            // Closes the first handler and opens ResetExpiryDateClicked, which starts by reading
            // the checked state of the element whose ID comes next.
            __w.Write("\').disabled = true;\r" +
                    "\n\r" +
                    "        }\r" +
                    "\n\r" +
                    "        function ResetExpiryDateClicked() {\r" +
                    "\n            value = document.getElementById(\'");
            this.__PageInspector_EndRenderTracing(new object[] {
                    __w});
            this.__PageInspector_BeginRenderTracing(new object[] {
                    __w, 
                    "/Passwordstate7/passwords/templates/edit.aspx", 
                    3916, 
                    36, 
                    false});
            
            #line 103 "/Passwordstate7/passwords/templates/edit.aspx"
            // ExpiryDateResetOption's ID selects the checkbox whose state decides which branch
            // runs.
            __w.Write(this.ExpiryDateResetOption.ClientID);
            
            #line default
            #line hidden
            this.__PageInspector_EndRenderTracing(new object[] {
                    __w});
            this.__PageInspector_BeginRenderTracing(new object[] {
                    __w, 
                    "/Passwordstate7/passwords/templates/edit.aspx", 
                    3952, 
                    90, 
                    true});
            __w.Write("\').checked;\r" +
                    "\n\r" +
                    "            if (value == true) {\r" +
                    "\n                document.getElementById(\'");
            this.__PageInspector_EndRenderTracing(new object[] {
                    __w});
            this.__PageInspector_BeginRenderTracing(new object[] {
                    __w, 
                    "/Passwordstate7/passwords/templates/edit.aspx", 
                    4042, 
                    30, 
                    false});
            
            #line 105 "/Passwordstate7/passwords/templates/edit.aspx"
            // In the checked branch, ResetExpiryDate is first enabled and then given a value.
            __w.Write(this.ResetExpiryDate.ClientID);
            
            #line default
            #line hidden
            this.__PageInspector_EndRenderTracing(new object[] {
                    __w});
            this.__PageInspector_BeginRenderTracing(new object[] {
                    __w, 
                    "/Passwordstate7/passwords/templates/edit.aspx", 
                    4072, 
                    63, 
                    true});
            __w.Write("\').disabled = false;\r" +
                    "\n                document.getElementById(\'");
            this.__PageInspector_EndRenderTracing(new object[] {
                    __w});
            this.__PageInspector_BeginRenderTracing(new object[] {
                    __w, 
                    "/Passwordstate7/passwords/templates/edit.aspx", 
                    4135, 
                    30, 
                    false});
            
            #line 106 "/Passwordstate7/passwords/templates/edit.aspx"
            __w.Write(this.ResetExpiryDate.ClientID);
            
            #line default
            #line hidden
            this.__PageInspector_EndRenderTracing(new object[] {
                    __w});
            this.__PageInspector_BeginRenderTracing(new object[] {
                    __w, 
                    "/Passwordstate7/passwords/templates/edit.aspx", 
                    4165, 
                    94, 
                    true});
            // For example, checking the option enables ResetExpiryDate and sets its value to '90'.
            // Unchecking it disables the field and sets '0'.
            __w.Write("\').value = \'90\';\r" +
                    "\n            }\r" +
                    "\n            else {\r" +
                    "\n                document.getElementById(\'");
            this.__PageInspector_EndRenderTracing(new object[] {
                    __w});
            this.__PageInspector_BeginRenderTracing(new object[] {
                    __w, 
                    "/Passwordstate7/passwords/templates/edit.aspx", 
                    4259, 
                    30, 
                    false});
            
            #line 108 "/Passwordstate7/passwords/templates/edit.aspx"
            // In the unchecked branch, the same field is disabled first and then has its value
            // reset.
            __w.Write(this.ResetExpiryDate.ClientID);
            
            #line default
            #line hidden
            this.__PageInspector_EndRenderTracing(new object[] {
                    __w});
            this.__PageInspector_BeginRenderTracing(new object[] {
                    __w, 
                    "/Passwordstate7/passwords/templates/edit.aspx", 
                    4289, 
                    62, 
                    true});
            __w.Write("\').disabled = true;\r" +
                    "\n                document.getElementById(\'");
            this.__PageInspector_EndRenderTracing(new object[] {
                    __w});
            this.__PageInspector_BeginRenderTracing(new object[] {
                    __w, 
                    "/Passwordstate7/passwords/templates/edit.aspx", 
                    4351, 
                    30, 
                    false});
            
            #line 109 "/Passwordstate7/passwords/templates/edit.aspx"
            __w.Write(this.ResetExpiryDate.ClientID);
            
            #line default
            #line hidden
            this.__PageInspector_EndRenderTracing(new object[] {
                    __w});
            this.__PageInspector_BeginRenderTracing(new object[] {
                    __w, 
                    "/Passwordstate7/passwords/templates/edit.aspx", 
                    4381, 
                    133, 
                    true});
            // Closes ResetExpiryDateClicked and opens SetExpiryDateClicked, which has the same
            // shape but different controls.
            __w.Write("\').value = \'0\';\r" +
                    "\n            }\r" +
                    "\n        }\r" +
                    "\n\r" +
                    "        function SetExpiryDateClicked() {\r" +
                    "\n            value = document.getElementById(\'");
            this.__PageInspector_EndRenderTracing(new object[] {
                    __w});
            this.__PageInspector_BeginRenderTracing(new object[] {
                    __w, 
                    "/Passwordstate7/passwords/templates/edit.aspx", 
                    4514, 
                    34, 
                    false});
            
            #line 114 "/Passwordstate7/passwords/templates/edit.aspx"
            // SetExpiryDateOption's checked state picks between enabling SetExpiryDate with '90'
            // and disabling it with '0'.
            __w.Write(this.SetExpiryDateOption.ClientID);
            
            #line default
            #line hidden
            this.__PageInspector_EndRenderTracing(new object[] {
                    __w});
            this.__PageInspector_BeginRenderTracing(new object[] {
                    __w, 
                    "/Passwordstate7/passwords/templates/edit.aspx", 
                    4548, 
                    90, 
                    true});
            __w.Write("\').checked;\r" +
                    "\n\r" +
                    "            if (value == true) {\r" +
                    "\n                document.getElementById(\'");
            this.__PageInspector_EndRenderTracing(new object[] {
                    __w});
            this.__PageInspector_BeginRenderTracing(new object[] {
                    __w, 
                    "/Passwordstate7/passwords/templates/edit.aspx", 
                    4638, 
                    27, 
                    false});
            
            #line 116 "/Passwordstate7/passwords/templates/edit.aspx"
            // The first of four writes of SetExpiryDate's ID: enable, set '90', disable, set '0'.
            __w.Write(this.SetExpiryDate.ClientID);
            
            #line default
            #line hidden
            this.__PageInspector_EndRenderTracing(new object[] {
                    __w});
            this.__PageInspector_BeginRenderTracing(new object[] {
                    __w, 
                    "/Passwordstate7/passwords/templates/edit.aspx", 
                    4665, 
                    64, 
                    true});
            __w.Write("\').disabled = false;\r" +
                    "\n                 document.getElementById(\'");
            this.__PageInspector_EndRenderTracing(new object[] {
                    __w});
            this.__PageInspector_BeginRenderTracing(new object[] {
                    __w, 
                    "/Passwordstate7/passwords/templates/edit.aspx", 
                    4729, 
                    27, 
                    false});
            
            #line 117 "/Passwordstate7/passwords/templates/edit.aspx"
            __w.Write(this.SetExpiryDate.ClientID);
            
            #line default
            #line hidden
            this.__PageInspector_EndRenderTracing(new object[] {
                    __w});
            this.__PageInspector_BeginRenderTracing(new object[] {
                    __w, 
                    "/Passwordstate7/passwords/templates/edit.aspx", 
                    4756, 
                    97, 
                    true});
            // Sets the checked-branch value to '90' and opens the else branch.
            __w.Write("\').value = \'90\';\r" +
                    "\n             }\r" +
                    "\n             else {\r" +
                    "\n                 document.getElementById(\'");
            this.__PageInspector_EndRenderTracing(new object[] {
                    __w});
            this.__PageInspector_BeginRenderTracing(new object[] {
                    __w, 
                    "/Passwordstate7/passwords/templates/edit.aspx", 
                    4853, 
                    27, 
                    false});
            
            #line 119 "/Passwordstate7/passwords/templates/edit.aspx"
            __w.Write(this.SetExpiryDate.ClientID);
            
            #line default
            #line hidden
            this.__PageInspector_EndRenderTracing(new object[] {
                    __w});
            this.__PageInspector_BeginRenderTracing(new object[] {
                    __w, 
                    "/Passwordstate7/passwords/templates/edit.aspx", 
                    4880, 
                    63, 
                    true});
            __w.Write("\').disabled = true;\r" +
                    "\n                 document.getElementById(\'");
            this.__PageInspector_EndRenderTracing(new object[] {
                    __w});
            this.__PageInspector_BeginRenderTracing(new object[] {
                    __w, 
                    "/Passwordstate7/passwords/templates/edit.aspx", 
                    4943, 
                    28, 
                    false});
            
            #line 120 "/Passwordstate7/passwords/templates/edit.aspx"
            __w.Write(this.SetExpiryDate.ClientID);
            
            #line default
            #line hidden
            this.__PageInspector_EndRenderTracing(new object[] {
                    __w});
            this.__PageInspector_BeginRenderTracing(new object[] {
                    __w, 
                    "/Passwordstate7/passwords/templates/edit.aspx", 
                    4971, 
                    129, 
                    true});
            // Closes SetExpiryDateClicked and opens PreviewPasswordStrengthPolicy. The argument of
            // $find is opened with a double quote here, not a single one.
            __w.Write("\').value = \'0\';\r" +
                    "\n             }\r" +
                    "\n        }\r" +
                    "\n\r" +
                    "        function PreviewPasswordStrengthPolicy() {\r" +
                    "\n            var combo = $find(\"");
            this.__PageInspector_EndRenderTracing(new object[] {
                    __w});
            this.__PageInspector_BeginRenderTracing(new object[] {
                    __w, 
                    "/Passwordstate7/passwords/templates/edit.aspx", 
                    5100, 
                    40, 
                    false});
            
            #line 125 "/Passwordstate7/passwords/templates/edit.aspx"
            // Fills the $find(" call, so the script gets the client object of the strength-policy
            // combo box by its rendered ID.
            __w.Write(((System.Web.UI.Control)(this.PasswordStrengthComboBox)).ClientID);
            
            #line default
            #line hidden
            this.__PageInspector_EndRenderTracing(new object[] {
                    __w});
            this.__PageInspector_BeginRenderTracing(new object[] {
                    __w, 
                    "/Passwordstate7/passwords/templates/edit.aspx", 
                    5140, 
                    314, 
                    true});
            // Writes the 314-character slice that starts at resource offset 1947.
            this.WriteUTF8ResourceString(__w, 1947, 314, true);
            this.__PageInspector_EndRenderTracing(new object[] {
                    __w});
            this.__PageInspector_BeginRenderTracing(new object[] {
                    __w, 
                    "/Passwordstate7/passwords/templates/edit.aspx", 
                    5454, 
                    41, 
                    false});
            
            #line 139 "/Passwordstate7/passwords/templates/edit.aspx"
            // The generator combo box's client ID is written the same way, through the Control
            // type.
            __w.Write(((System.Web.UI.Control)(this.PasswordGeneratorComboBox)).ClientID);
            
            #line default
            #line hidden
            this.__PageInspector_EndRenderTracing(new object[] {
                    __w});
            this.__PageInspector_BeginRenderTracing(new object[] {
                    __w, 
                    "/Passwordstate7/passwords/templates/edit.aspx", 
                    5495, 
                    26321, 
                    true});
            // The largest slice by far, 26321 characters, covering resource offsets 2261 up to
            // 28582.
            this.WriteUTF8ResourceString(__w, 2261, 26321, true);
            this.__PageInspector_EndRenderTracing(new object[] {
                    __w});
            this.__PageInspector_BeginRenderTracing(new object[] {
                    __w, 
                    "/Passwordstate7/passwords/templates/edit.aspx", 
                    31816, 
                    43, 
                    false});
            
            #line 657 "/Passwordstate7/passwords/templates/edit.aspx"
            // Reads this session entry on every render and writes its string form straight into
            // the script at this point.
            __w.Write(this.Session["NavigatedFromAdministration"]);
            
            #line default
            #line hidden
            this.__PageInspector_EndRenderTracing(new object[] {
                    __w});
            this.__PageInspector_BeginRenderTracing(new object[] {
                    __w, 
                    "/Passwordstate7/passwords/templates/edit.aspx", 
                    31859, 
                    714, 
                    true});
            // Writes the final slice from resource offset 28582, which ends at 29296.
            this.WriteUTF8ResourceString(__w, 28582, 714, true);
            this.__PageInspector_EndRenderTracing(new object[] {
                    __w});
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.HtmlControls.HtmlHead __BuildControlHead1() {
            System.Web.UI.HtmlControls.HtmlHead __ctrl;
            #line 3 "/Passwordstate7/passwords/templates/edit.aspx"
            
            
            System.Web.UI.HtmlControls.HtmlHead __BuildControlHead11 = new System.Web.UI.HtmlControls.HtmlHead("head");

            #line default
            #line hidden
            this.__PageInspector_SetTraceData(new object[] {
                    __BuildControlHead11, 
                    null, 
                    293, 
                    32312, 
                    false});
            
            
            #line 3 "/Passwordstate7/passwords/templates/edit.aspx"
            // Storing the head in the page's Head1 member exposes it to page code. The ID Head1 is
            // assigned next.
            this.Head1 = __BuildControlHead11;
            
            #line default
            #line hidden
            #line 3 "/Passwordstate7/passwords/templates/edit.aspx"
            __BuildControlHead11.ID = "Head1";
            
            #line default
            #line hidden
            
            #line 5 "/Passwordstate7/passwords/templates/edit.aspx"
            // Each child is built by its own method and then appended through
            // IParserAccessor.AddParsedSubObject on the head.
            System.Web.UI.HtmlControls.HtmlLink __ctrl1 = this.__BuildControl__control3();
            
            #line default
            #line hidden
            
            #line 3 "/Passwordstate7/passwords/templates/edit.aspx"
            ((System.Web.UI.IParserAccessor)(__BuildControlHead11)).AddParsedSubObject(__ctrl1);
            
            #line default
            #line hidden
            
            #line 6 "/Passwordstate7/passwords/templates/edit.aspx"
            // The script-tag literal is added second, so its tags follow the stylesheet link.
            System.Web.UI.LiteralControl __ctrl2 = this.__BuildControl__control4();
            
            #line default
            #line hidden
            
            #line 3 "/Passwordstate7/passwords/templates/edit.aspx"
            ((System.Web.UI.IParserAccessor)(__BuildControlHead11)).AddParsedSubObject(__ctrl2);
            
            #line default
            #line hidden
            
            #line 10 "/Passwordstate7/passwords/templates/edit.aspx"
            // The title is added third, so it renders after both script tags.
            System.Web.UI.HtmlControls.HtmlTitle __ctrl3 = this.__BuildControl__control5();
            
            #line default
            #line hidden
            
            #line 3 "/Passwordstate7/passwords/templates/edit.aspx"
            ((System.Web.UI.IParserAccessor)(__BuildControlHead11)).AddParsedSubObject(__ctrl3);
            
            #line default
            #line hidden
            
            #line 11 "/Passwordstate7/passwords/templates/edit.aspx"
            // litHead is added fourth, so anything page code puts into it renders between the
            // title and the inline styles.
            System.Web.UI.WebControls.Literal __ctrl4 = this.__BuildControllitHead();
            
            #line default
            #line hidden
            
            #line 3 "/Passwordstate7/passwords/templates/edit.aspx"
            ((System.Web.UI.IParserAccessor)(__BuildControlHead11)).AddParsedSubObject(__ctrl4);
            
            #line default
            #line hidden
            
            #line 12 "/Passwordstate7/passwords/templates/edit.aspx"
            // The style block is added fifth.
            System.Web.UI.LiteralControl __ctrl5 = this.__BuildControl__control6();
            
            #line default
            #line hidden
            
            #line 3 "/Passwordstate7/passwords/templates/edit.aspx"
            ((System.Web.UI.IParserAccessor)(__BuildControlHead11)).AddParsedSubObject(__ctrl5);
            
            #line default
            #line hidden
            
            #line 69 "/Passwordstate7/passwords/templates/edit.aspx"
            // The code block is added last, so its script renders after the stylesheet, the script
            // tags, the title, litHead and the styles.
            Telerik.Web.UI.RadCodeBlock __ctrl6 = this.__BuildControlRadCodeBlock1();
            
            #line default
            #line hidden
            
            #line 3 "/Passwordstate7/passwords/templates/edit.aspx"
            ((System.Web.UI.IParserAccessor)(__BuildControlHead11)).AddParsedSubObject(__ctrl6);
            
            #line default
            #line hidden
            __ctrl = __BuildControlHead11;
            return __ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control7() {
            System.Web.UI.LiteralControl __ctrl;
            #line 70 "/Passwordstate7/passwords/templates/edit.aspx"
            
            
            // The text carries a line break before the body tag and some indentation after it.
            System.Web.UI.LiteralControl __ctrl1 = new System.Web.UI.LiteralControl("\r\n<body>\r\n    ");

            #line default
            #line hidden
            this.__PageInspector_SetTraceData(new object[] {
                    __ctrl1, 
                    null, 
                    32605, 
                    14, 
                    true});
            __ctrl = __ctrl1;
            return __ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control8() {
            System.Web.UI.LiteralControl __ctrl;
            #line 72 "/Passwordstate7/passwords/templates/edit.aspx"
            
            
            System.Web.UI.LiteralControl __ctrl1 = new System.Web.UI.LiteralControl("\r\n     ");

            #line default
            #line hidden
            // The length of 7 matches the literal's text: two line-break characters followed by
            // five spaces.
            this.__PageInspector_SetTraceData(new object[] {
                    __ctrl1, 
                    null, 
                    32651, 
                    7, 
                    true});
            __ctrl = __ctrl1;
            return __ctrl;
        }
    }
}
