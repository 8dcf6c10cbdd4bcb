/*
 * Defines the concrete page for the add-password screen on top of the passwords_shared_addpassword
 * base class. The constructor sets the page path, and the first instance also loads a shared
 * string resource and file-dependency list into static fields. Builder methods each create one
 * head control and return it; two RadCodeBlock render delegates stream HTML and script. They read
 * successive slices of that resource and interleave control client IDs and Session values between
 * the slices. Every builder and render step also reports to optional trace helpers, which are
 * found by reflection and do nothing when their type cannot be loaded.
 */
namespace ASP {
    
    
    [global::System.Runtime.CompilerServices.CompilerGlobalScopeAttribute()]
    public partial class passwords_shared_addpassword_aspx : global::passwords_shared_addpassword {
        
        /// <summary>
        /// Guards the one-time setup in the constructor; because it is static, the resource and
        /// dependencies are read only by the first instance created in the AppDomain.
        /// </summary>
        private static bool @__initialized;
        
        /// <summary>
        /// Holds the string resource that WriteUTF8ResourceString reads in both render delegates,
        /// so it must be set before any rendering happens.
        /// </summary>
        private static object @__stringResource;
        
        /// <summary>
        /// Wrapped dependency list for the .aspx file and its .vb code file, filled once alongside
        /// the string resource.
        /// </summary>
        private static object @__fileDependencies;
        
        /// <summary>
        /// These three MethodInfo fields are filled by static initializers, so LoadHelper runs once
        /// per name when the type is first used; each stays null when the helper type or method is
        /// absent.
        /// </summary>
        private static global::System.Reflection.MethodInfo __PageInspector_SetTraceDataMethod = __PageInspector_LoadHelper("SetTraceData");
        
        private static global::System.Reflection.MethodInfo __PageInspector_BeginRenderTracingMethod = __PageInspector_LoadHelper("BeginRenderTracing");
        
        private static global::System.Reflection.MethodInfo __PageInspector_EndRenderTracingMethod = __PageInspector_LoadHelper("EndRenderTracing");
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        public passwords_shared_addpassword_aspx() {
            // Sets the app-relative path on each instance, unlike the static fields below, which
            // are shared.
            this.AppRelativeVirtualPath = "~/passwords/shared/addpassword.aspx";
            if ((global::ASP.passwords_shared_addpassword_aspx.@__initialized == false)) {
                global::ASP.passwords_shared_addpassword_aspx.@__stringResource = this.ReadStringResource();
                // Both the markup file and its .vb code file are listed, so a change to either one
                // invalidates this page.
                global::ASP.passwords_shared_addpassword_aspx.@__fileDependencies = this.GetWrappedFileDependencies(new string[] {
                            "~/passwords/shared/addpassword.aspx",
                            "~/passwords/shared/addpassword.aspx.vb"});
                // Set last, after both statics are assigned, so a later instance never sees the
                // flag without the data it guards.
                global::ASP.passwords_shared_addpassword_aspx.@__initialized = true;
            }
            // ScriptTimeout is in seconds and is set per request, so each request to this page may
            // run for 30000000 seconds before the server ends it.
            this.Server.ScriptTimeout = 30000000;
        }
        
        /// <summary>
        /// Returning false turns off automatic wiring of Page_Load-style handlers by name, so any
        /// handlers must be attached explicitly.
        /// </summary>
        protected override bool SupportAutoEvents {
            get {
                return false;
            }
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl @__BuildControl__control2() {
            global::System.Web.UI.LiteralControl @__ctrl;
            // Opens the document: the doctype and the html start tag, written exactly as given
            // with its leading line breaks.
            @__ctrl = new global::System.Web.UI.LiteralControl("\r\n\r\n<!DOCTYPE html>\r\n\r\n<html xmlns=\"http://www.w3.org/1999/xhtml\">\r\n");
            // Passes the control and four values to the trace helper; when no helper was found the
            // call does nothing and the literal is returned unchanged.
            this.__PageInspector_SetTraceData(new object[] {
                        ((object)(@__ctrl)),
                        null,
                        340,
                        68,
                        true});
            return @__ctrl;
        }
        
        /// <summary>
        /// Resolves a static method on the Page Inspector TraceHelpers type by name, or returns
        /// null when tracing support is not installed.
        /// </summary>
        private static global::System.Reflection.MethodInfo __PageInspector_LoadHelper(string helperName) {
            // The two false arguments mean a missing assembly or type yields null instead of
            // throwing, and the type name is matched case-sensitively.
            global::System.Type helperType = global::System.Type.GetType("Microsoft.VisualStudio.Web.PageInspector.Runtime.WebForms.TraceHelpers, Microsoft.V" +
                    "isualStudio.Web.PageInspector.Tracing, Version=14.0.0.0, Culture=neutral, Public" +
                    "KeyToken=b03f5f7f11d50a3a", false, false);
            // GetMethod also returns null when no public method has that name, so either kind of
            // absence ends up as a null field.
            if ((helperType != null)) {
                return helperType.GetMethod(helperName);
            }
            return null;
        }
        
        /// <summary>
        /// Each of the three wrappers checks its MethodInfo for null first, so page building and
        /// rendering work the same with or without the tracing assembly.
        /// </summary>
        private void __PageInspector_SetTraceData(params object[] parameters) {
            if ((global::ASP.passwords_shared_addpassword_aspx.__PageInspector_SetTraceDataMethod != null)) {
                // The first argument to Invoke is null because the helper method is static; the
                // parameters array is passed through as the argument list.
                global::ASP.passwords_shared_addpassword_aspx.__PageInspector_SetTraceDataMethod.Invoke(null, parameters);
            }
        }
        
        /// <summary>
        /// Opens a trace span on the writer; it must be matched by an EndRenderTracing call on the
        /// same writer before the next span opens.
        /// </summary>
        private void __PageInspector_BeginRenderTracing(object[] parameters) {
            if ((global::ASP.passwords_shared_addpassword_aspx.__PageInspector_BeginRenderTracingMethod != null)) {
                global::ASP.passwords_shared_addpassword_aspx.__PageInspector_BeginRenderTracingMethod.Invoke(null, parameters);
            }
        }
        
        /// <summary>
        /// Closes the span most recently opened by BeginRenderTracing; the render delegates below
        /// always issue the two as a strict pair.
        /// </summary>
        private void __PageInspector_EndRenderTracing(object[] parameters) {
            if ((global::ASP.passwords_shared_addpassword_aspx.__PageInspector_EndRenderTracingMethod != null)) {
                global::ASP.passwords_shared_addpassword_aspx.__PageInspector_EndRenderTracingMethod.Invoke(null, parameters);
            }
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.HtmlControls.HtmlLink @__BuildControl__control3() {
            global::System.Web.UI.HtmlControls.HtmlLink @__ctrl;
            @__ctrl = new global::System.Web.UI.HtmlControls.HtmlLink();
            // The tilde makes the stylesheet URL application-relative; HtmlLink resolves it
            // against the application path when it renders.
            @__ctrl.Href = "~/App_Themes/stylesheet-7721.css";
            ((System.Web.UI.IAttributeAccessor)(@__ctrl)).SetAttribute("rel", "stylesheet");
            ((System.Web.UI.IAttributeAccessor)(@__ctrl)).SetAttribute("type", "text/css");
            // The last element here is false, while the LiteralControl builders pass true.
            this.__PageInspector_SetTraceData(new object[] {
                        ((object)(@__ctrl)),
                        null,
                        442,
                        81,
                        false});
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl @__BuildControl__control4() {
            global::System.Web.UI.LiteralControl @__ctrl;
            // Loads jQuery, the site script library and the clipboard script in that order. These
            // src paths start with a slash and are written as-is, so they are resolved from the
            // site root, not the application path.
            @__ctrl = new global::System.Web.UI.LiteralControl("\r\n<script type=\"text/javascript\" src=\"/App_JScript/jquery-1.9.1.min.js\"></script>\r\n<sc" +
                    "ript type=\"text/javascript\" src=\"/App_JScript/cs_library-7623.min.js\"></script>\r" +
                    "\n<script type=\"text/javascript\" src=\"/App_JScript/clipboard.min.js\"></script" +
                    ">\r\n    ");
            this.__PageInspector_SetTraceData(new object[] {
                        ((object)(@__ctrl)),
                        null,
                        523,
                        249,
                        true});
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.HtmlControls.HtmlTitle @__BuildControl__control5() {
            global::System.Web.UI.HtmlControls.HtmlTitle @__ctrl;
            // The title element is created empty here; any text must be set later through the
            // control.
            @__ctrl = new global::System.Web.UI.HtmlControls.HtmlTitle();
            this.__PageInspector_SetTraceData(new object[] {
                        ((object)(@__ctrl)),
                        null,
                        772,
                        15,
                        false});
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.WebControls.Literal @__BuildControllitHead() {
            global::System.Web.UI.WebControls.Literal @__ctrl;
            // Keeps a reference in the base-class field litHead, so the base page can reach this
            // Literal and set what it writes into the head.
            @__ctrl = new global::System.Web.UI.WebControls.Literal();
            this.litHead = @__ctrl;
            // The fixed ID gives the Literal a stable name among the page's controls.
            @__ctrl.ID = "litHead";
            this.__PageInspector_SetTraceData(new object[] {
                        ((object)(@__ctrl)),
                        null,
                        789,
                        43,
                        false});
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadCodeBlock @__BuildControl__control6() {
            global::Telerik.Web.UI.RadCodeBlock @__ctrl;
            // This block has no ID and is not stored in a field; its only content comes from the
            // render delegate attached next.
            @__ctrl = new global::Telerik.Web.UI.RadCodeBlock();
            // Rendering of this block is handed to __Render__control6, so its child markup is
            // written by code, not by child controls.
            @__ctrl.SetRenderMethodDelegate(new System.Web.UI.RenderMethod(this.@__Render__control6));
            this.__PageInspector_SetTraceData(new object[] {
                        ((object)(@__ctrl)),
                        null,
                        834,
                        1307,
                        false});
            return @__ctrl;
        }
        
        /// <summary>
        /// Writes three parts in order: a resource slice, a Telerik skin image URL, and a second
        /// slice. It takes resource offsets 0 to 1116, which RadCodeBlock1's delegate then
        /// continues.
        /// </summary>
        private void @__Render__control6(System.Web.UI.HtmlTextWriter __w, System.Web.UI.Control parameterContainer) {
            // The trace offsets chain: 871 plus 349 gives 1220, where the next span starts, and
            // 1220 plus 131 gives 1351.
            this.__PageInspector_BeginRenderTracing(new object[] {
                        __w,
                        "/Passwordstate7/passwords/shared/addpassword.aspx",
                        871,
                        349,
                        true});
            // Writes the first 349 characters of the shared resource, starting at offset 0.
            this.WriteUTF8ResourceString(__w, 0, 349, true);
            this.__PageInspector_EndRenderTracing(new object[] {
                        __w});
            this.__PageInspector_BeginRenderTracing(new object[] {
                        __w,
                        "/Passwordstate7/passwords/shared/addpassword.aspx",
                        1220,
                        131,
                        false});
            // Writes the URL of the radActionsSprite.png image embedded in the Telerik assembly
            // for the Metro skin, located through the RadGrid type.
            __w.Write(Telerik.Web.SkinRegistrar.GetWebResourceUrl(this.Page, typeof(Telerik.Web.UI.RadGrid), "Telerik.Web.UI.Skins.Metro.Common.radActionsSprite.png"));
            this.__PageInspector_EndRenderTracing(new object[] {
                        __w});
            this.__PageInspector_BeginRenderTracing(new object[] {
                        __w,
                        "/Passwordstate7/passwords/shared/addpassword.aspx",
                        1351,
                        767,
                        true});
            // Continues where the previous slice ended: it starts at 349 and writes 767
            // characters, so the next unread offset is 1116.
            this.WriteUTF8ResourceString(__w, 349, 767, true);
            this.__PageInspector_EndRenderTracing(new object[] {
                        __w});
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl @__BuildControl__control7() {
            global::System.Web.UI.LiteralControl @__ctrl;
            // Inline CSS that hides overflow and zeroes margin and padding on html, body and form
            // at full height. It also hides the border cells of the Metro RadWindow and pads its
            // icon 15px on the left.
            @__ctrl = new global::System.Web.UI.LiteralControl("\r\n        <style type=\"text/css\">\r\n        html,body,form \r\n        { \r\n     " +
                    "   \t/* We need to change the autoflow here compare to stylesheet-7000.css as we" +
                    " are using a table to wrap all content so the Password Strength image will scrol" +
                    "l with the page. \r\n               To ensure the image scrolls we need \'position" +
                    ": absolute\' on the wrapping table */\r\n\t        overflow: hidden !important; /*" +
                    " Disabling overflow so there is not such a large white space at the bottom of th" +
                    "e page underneath the buttons*/\r\n\t        height: 100%;\r\n            margin: " +
                    "0;\r\n            padding: 0;\r\n        } \r\n\r\n         /* Remove white borders for" +
                    " RadWindow Metro theme, and reposition left icon*/\r\n        .RadWindow_Metro tabl" +
                    "e .rwTopLeft, \r\n        .RadWindow_Metro table .rwTopRight,  \r\n        .RadWind" +
                    "ow_Metro table .rwFooterLeft,  \r\n        .RadWindow_Metro table .rwFooterRight,  " +
                    "\r\n        .RadWindow_Metro table .rwFooterCenter,  \r\n        .RadWindow_Metro ta" +
                    "ble .rwBodyLeft,  \r\n        .RadWindow_Metro table .rwBodyRight\r\n        {    \r\n " +
                    "           display: none !important;   \r\n        }\r\n        .RadWindow_Metro .r" +
                    "wIcon\r\n        {\r\n            padding-left: 15px;\r\n        }\r\n    </style>\r\n    ");
            this.__PageInspector_SetTraceData(new object[] {
                        ((object)(@__ctrl)),
                        null,
                        2141,
                        1190,
                        true});
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadCodeBlock @__BuildControlRadCodeBlock1() {
            global::Telerik.Web.UI.RadCodeBlock @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadCodeBlock();
            // Stores the block in the RadCodeBlock1 field and gives it that ID, so the base page
            // can reach it by field or by ID.
            this.RadCodeBlock1 = @__ctrl;
            @__ctrl.ID = "RadCodeBlock1";
            // All of this block's output, which is mostly script, comes from __RenderRadCodeBlock1
            // below.
            @__ctrl.SetRenderMethodDelegate(new System.Web.UI.RenderMethod(this.@__RenderRadCodeBlock1));
            this.__PageInspector_SetTraceData(new object[] {
                        ((object)(@__ctrl)),
                        null,
                        3331,
                        29194,
                        false});
            return @__ctrl;
        }
        
        /// <summary>
        /// Writes resource slices in sequence from offset 1116 to 29100. Between them it places the
        /// ClientIDs of Raddatepicker1, RadMultiPage1, RadEditor1 and ImageComboBox, and Session
        /// settings as script values. Each of those controls must exist when this runs, or reading
        /// ClientID fails.
        /// </summary>
        private void @__RenderRadCodeBlock1(System.Web.UI.HtmlTextWriter __w, System.Web.UI.Control parameterContainer) {
            this.__PageInspector_BeginRenderTracing(new object[] {
                        __w,
                        "/Passwordstate7/passwords/shared/addpassword.aspx",
                        3387,
                        1341,
                        true});
            // Starts at 1116, the offset where __Render__control6 stopped; 1116 plus 1341 gives
            // 2457, the start of the next slice.
            this.WriteUTF8ResourceString(__w, 1116, 1341, true);
            this.__PageInspector_EndRenderTracing(new object[] {
                        __w});
            this.__PageInspector_BeginRenderTracing(new object[] {
                        __w,
                        "/Passwordstate7/passwords/shared/addpassword.aspx",
                        4728,
                        30,
                        false});
            // Places the date picker's rendered client ID inside the surrounding script, so the
            // script can look up the element the page actually emits.
            __w.Write(this.Raddatepicker1.ClientID);
            this.__PageInspector_EndRenderTracing(new object[] {
                        __w});
            this.__PageInspector_BeginRenderTracing(new object[] {
                        __w,
                        "/Passwordstate7/passwords/shared/addpassword.aspx",
                        4758,
                        2066,
                        true});
            // 2457 plus 2066 gives 4523, the start of the next slice.
            this.WriteUTF8ResourceString(__w, 2457, 2066, true);
            this.__PageInspector_EndRenderTracing(new object[] {
                        __w});
            this.__PageInspector_BeginRenderTracing(new object[] {
                        __w,
                        "/Passwordstate7/passwords/shared/addpassword.aspx",
                        6824,
                        29,
                        false});
            // The multipage's client ID is emitted here and again further down, since two separate
            // script fragments refer to it.
            __w.Write(this.RadMultiPage1.ClientID);
            this.__PageInspector_EndRenderTracing(new object[] {
                        __w});
            this.__PageInspector_BeginRenderTracing(new object[] {
                        __w,
                        "/Passwordstate7/passwords/shared/addpassword.aspx",
                        6853,
                        255,
                        true});
            // Closes the string opened before the multipage ID and sets the page view's height
            // from its current offsetHeight. It then opens a $get lookup whose argument is the
            // editor ID written next.
            __w.Write("\");\r\n                var radPageHeight = pageView.get_element().offsetHeight;\r\n " +
                    "               var titleTextHeight = $(\"#titleText\").height();\r\n                " +
                    "pageView.get_element().style.height = parseInt(radPageHeight) + \'px\';\r\n\r\n         " +
                    "       $get(\"");
            this.__PageInspector_EndRenderTracing(new object[] {
                        __w});
            this.__PageInspector_BeginRenderTracing(new object[] {
                        __w,
                        "/Passwordstate7/passwords/shared/addpassword.aspx",
                        7108,
                        24,
                        false});
            __w.Write(this.RadEditor1.ClientID);
            this.__PageInspector_EndRenderTracing(new object[] {
                        __w});
            this.__PageInspector_BeginRenderTracing(new object[] {
                        __w,
                        "/Passwordstate7/passwords/shared/addpassword.aspx",
                        7132,
                        797,
                        true});
            // 4523 plus 797 gives 5320; the following slices run 5320 plus 258 to 5578, then 5578
            // plus 7197 to 12775.
            this.WriteUTF8ResourceString(__w, 4523, 797, true);
            this.__PageInspector_EndRenderTracing(new object[] {
                        __w});
            this.__PageInspector_BeginRenderTracing(new object[] {
                        __w,
                        "/Passwordstate7/passwords/shared/addpassword.aspx",
                        7929,
                        29,
                        false});
            __w.Write(this.RadMultiPage1.ClientID);
            this.__PageInspector_EndRenderTracing(new object[] {
                        __w});
            this.__PageInspector_BeginRenderTracing(new object[] {
                        __w,
                        "/Passwordstate7/passwords/shared/addpassword.aspx",
                        7958,
                        258,
                        true});
            this.WriteUTF8ResourceString(__w, 5320, 258, true);
            this.__PageInspector_EndRenderTracing(new object[] {
                        __w});
            this.__PageInspector_BeginRenderTracing(new object[] {
                        __w,
                        "/Passwordstate7/passwords/shared/addpassword.aspx",
                        8216,
                        24,
                        false});
            __w.Write(this.RadEditor1.ClientID);
            this.__PageInspector_EndRenderTracing(new object[] {
                        __w});
            this.__PageInspector_BeginRenderTracing(new object[] {
                        __w,
                        "/Passwordstate7/passwords/shared/addpassword.aspx",
                        8240,
                        7196,
                        true});
            // Writes 7197 characters, one more than the 7196 given in the trace call just above;
            // the final argument is false here.
            this.WriteUTF8ResourceString(__w, 5578, 7197, false);
            this.__PageInspector_EndRenderTracing(new object[] {
                        __w});
            this.__PageInspector_BeginRenderTracing(new object[] {
                        __w,
                        "/Passwordstate7/passwords/shared/addpassword.aspx",
                        15436,
                        46,
                        false});
            // A null Session entry writes nothing, so the script receives an empty value at this
            // point.
            __w.Write(this.Session["BadPasswordStrengthIndicator"]);
            this.__PageInspector_EndRenderTracing(new object[] {
                        __w});
            this.__PageInspector_BeginRenderTracing(new object[] {
                        __w,
                        "/Passwordstate7/passwords/shared/addpassword.aspx",
                        15482,
                        7397,
                        true});
            // 12775 plus 7398 gives 20173, where the optional slice inside the condition begins.
            this.WriteUTF8ResourceString(__w, 12775, 7398, false);
            this.__PageInspector_EndRenderTracing(new object[] {
                        __w});
            this.__PageInspector_BeginRenderTracing(new object[] {
                        __w,
                        "/Passwordstate7/passwords/shared/addpassword.aspx",
                        22879,
                        60,
                        false});
            // Uses Visual Basic late-bound equality with binary text comparison. An unset Session
            // entry compares as False, so the extra 503-character slice is written only when the
            // setting is True.
            if (global::Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectEqual(this.Session["UseRegExMatchingBadPasswords"], true, false)) {
                // Closes the span opened just above the if, then opens spans for the optional
                // slice and a trailing 12-character span. When the condition is false, the End
                // call after the block closes the first span instead, so Begin and End stay paired
                // either way.
                this.__PageInspector_EndRenderTracing(new object[] {
                            __w});
                this.__PageInspector_BeginRenderTracing(new object[] {
                            __w,
                            "/Passwordstate7/passwords/shared/addpassword.aspx",
                            22939,
                            503,
                            true});
                // Writes resource offsets 20173 to 20676. When this branch is skipped those
                // characters are never output, and the next slice still starts at 20676.
                this.WriteUTF8ResourceString(__w, 20173, 503, true);
                this.__PageInspector_EndRenderTracing(new object[] {
                            __w});
                this.__PageInspector_BeginRenderTracing(new object[] {
                            __w,
                            "/Passwordstate7/passwords/shared/addpassword.aspx",
                            23442,
                            12,
                            false});
            }
            this.__PageInspector_EndRenderTracing(new object[] {
                        __w});
            this.__PageInspector_BeginRenderTracing(new object[] {
                        __w,
                        "/Passwordstate7/passwords/shared/addpassword.aspx",
                        23454,
                        515,
                        true});
            // 20676 plus 515 gives 21191; this slice ends by opening the quoted value that the
            // CalculationWeightings setting fills.
            this.WriteUTF8ResourceString(__w, 20676, 515, true);
            this.__PageInspector_EndRenderTracing(new object[] {
                        __w});
            this.__PageInspector_BeginRenderTracing(new object[] {
                        __w,
                        "/Passwordstate7/passwords/shared/addpassword.aspx",
                        23969,
                        37,
                        false});
            // Each Session setting from here on is written between single quotes, so the script
            // sees it as a string; a null entry becomes an empty string.
            __w.Write(this.Session["CalculationWeightings"]);
            this.__PageInspector_EndRenderTracing(new object[] {
                        __w});
            this.__PageInspector_BeginRenderTracing(new object[] {
                        __w,
                        "/Passwordstate7/passwords/shared/addpassword.aspx",
                        24006,
                        47,
                        true});
            // Each literal closes the previous quoted value and declares the next variable. This
            // one declares PreferredPasswordLength, and the pattern repeats through
            // RequiresUpperAndLowerCase.
            __w.Write("\';\r\n            var PreferredPasswordLength = \'");
            this.__PageInspector_EndRenderTracing(new object[] {
                        __w});
            this.__PageInspector_BeginRenderTracing(new object[] {
                        __w,
                        "/Passwordstate7/passwords/shared/addpassword.aspx",
                        24053,
                        39,
                        false});
            // The value is written as the Session object's text; nothing here converts it to a
            // number.
            __w.Write(this.Session["PreferredPasswordLength"]);
            this.__PageInspector_EndRenderTracing(new object[] {
                        __w});
            this.__PageInspector_BeginRenderTracing(new object[] {
                        __w,
                        "/Passwordstate7/passwords/shared/addpassword.aspx",
                        24092,
                        50,
                        true});
            __w.Write("\';\r\n            var MinimumLowerCaseCharacters = \'");
            this.__PageInspector_EndRenderTracing(new object[] {
                        __w});
            this.__PageInspector_BeginRenderTracing(new object[] {
                        __w,
                        "/Passwordstate7/passwords/shared/addpassword.aspx",
                        24142,
                        42,
                        false});
            __w.Write(this.Session["MinimumLowerCaseCharacters"]);
            this.__PageInspector_EndRenderTracing(new object[] {
                        __w});
            this.__PageInspector_BeginRenderTracing(new object[] {
                        __w,
                        "/Passwordstate7/passwords/shared/addpassword.aspx",
                        24184,
                        48,
                        true});
            __w.Write("\';\r\n            var MinimumNumericCharacters = \'");
            this.__PageInspector_EndRenderTracing(new object[] {
                        __w});
            this.__PageInspector_BeginRenderTracing(new object[] {
                        __w,
                        "/Passwordstate7/passwords/shared/addpassword.aspx",
                        24232,
                        40,
                        false});
            __w.Write(this.Session["MinimumNumericCharacters"]);
            this.__PageInspector_EndRenderTracing(new object[] {
                        __w});
            this.__PageInspector_BeginRenderTracing(new object[] {
                        __w,
                        "/Passwordstate7/passwords/shared/addpassword.aspx",
                        24272,
                        47,
                        true});
            __w.Write("\';\r\n            var MinimumSymbolCharacters = \'");
            this.__PageInspector_EndRenderTracing(new object[] {
                        __w});
            this.__PageInspector_BeginRenderTracing(new object[] {
                        __w,
                        "/Passwordstate7/passwords/shared/addpassword.aspx",
                        24319,
                        39,
                        false});
            __w.Write(this.Session["MinimumSymbolCharacters"]);
            this.__PageInspector_EndRenderTracing(new object[] {
                        __w});
            this.__PageInspector_BeginRenderTracing(new object[] {
                        __w,
                        "/Passwordstate7/passwords/shared/addpassword.aspx",
                        24358,
                        50,
                        true});
            __w.Write("\';\r\n            var MinimumUpperCaseCharacters = \'");
            this.__PageInspector_EndRenderTracing(new object[] {
                        __w});
            this.__PageInspector_BeginRenderTracing(new object[] {
                        __w,
                        "/Passwordstate7/passwords/shared/addpassword.aspx",
                        24408,
                        42,
                        false});
            __w.Write(this.Session["MinimumUpperCaseCharacters"]);
            this.__PageInspector_EndRenderTracing(new object[] {
                        __w});
            this.__PageInspector_BeginRenderTracing(new object[] {
                        __w,
                        "/Passwordstate7/passwords/shared/addpassword.aspx",
                        24450,
                        49,
                        true});
            __w.Write("\';\r\n            var RequiresUpperAndLowerCase = \'");
            this.__PageInspector_EndRenderTracing(new object[] {
                        __w});
            this.__PageInspector_BeginRenderTracing(new object[] {
                        __w,
                        "/Passwordstate7/passwords/shared/addpassword.aspx",
                        24499,
                        41,
                        false});
            // Last of the Session-driven values; the resource slice that follows starts with the
            // text that closes its quote.
            __w.Write(this.Session["RequiresUpperAndLowerCase"]);
            this.__PageInspector_EndRenderTracing(new object[] {
                        __w});
            this.__PageInspector_BeginRenderTracing(new object[] {
                        __w,
                        "/Passwordstate7/passwords/shared/addpassword.aspx",
                        24540,
                        5350,
                        true});
            // 21191 plus 5350 gives 26541, the start of the slice after the image combo box ID.
            this.WriteUTF8ResourceString(__w, 21191, 5350, true);
            this.__PageInspector_EndRenderTracing(new object[] {
                        __w});
            this.__PageInspector_BeginRenderTracing(new object[] {
                        __w,
                        "/Passwordstate7/passwords/shared/addpassword.aspx",
                        29890,
                        29,
                        false});
            // ImageComboBox's client ID is written between two resource slices, so the script
            // around it can find that control on the page.
            __w.Write(this.ImageComboBox.ClientID);
            this.__PageInspector_EndRenderTracing(new object[] {
                        __w});
            this.__PageInspector_BeginRenderTracing(new object[] {
                        __w,
                        "/Passwordstate7/passwords/shared/addpassword.aspx",
                        29919,
                        1893,
                        true});
            // 26541 plus 1893 gives 28434, the start of the final slice.
            this.WriteUTF8ResourceString(__w, 26541, 1893, true);
            this.__PageInspector_EndRenderTracing(new object[] {
                        __w});
            this.__PageInspector_BeginRenderTracing(new object[] {
                        __w,
                        "/Passwordstate7/passwords/shared/addpassword.aspx",
                        31812,
                        24,
                        false});
            // Third place where the editor's client ID is written into script; each occurrence
            // comes from the same control, so all three match.
            __w.Write(this.RadEditor1.ClientID);
            this.__PageInspector_EndRenderTracing(new object[] {
                        __w});
            this.__PageInspector_BeginRenderTracing(new object[] {
                        __w,
                        "/Passwordstate7/passwords/shared/addpassword.aspx",
                        31836,
                        666,
                        true});
            // Ends the block with the last 666 characters, resource offsets 28434 to 29100.
            this.WriteUTF8ResourceString(__w, 28434, 666, true);
            this.__PageInspector_EndRenderTracing(new object[] {
                        __w});
        }
    }
}
