/*
 * Builds part of a password-list editing page: one method writes an inline script into the
 * response, and the others build the page's head, a few body-level controls and two Telerik AJAX
 * settings. The script is written as alternating pieces, fixed text then a server control's
 * ClientID, so each ID ends up inside a quoted JavaScript argument. Each builder method creates an
 * object, sets its properties, records trace data where it is a control, and returns it to a
 * caller that attaches it to a parent. The AJAX settings are put together from the bottom up:
 * first the updated-control entry, then the setting that owns it, then the settings collection.
 */
#pragma warning disable 1591

namespace ASP {
    
    
    /// <summary>
    /// passwords_shared_editpasswordlist_aspx class.
    /// </summary>
    /// <remarks>
    /// Auto-generated class.
    /// </remarks>
    public partial class passwords_shared_editpasswordlist_aspx : global::passwords_shared_editpasswordlist {
        
        #line hidden
        
        #region Runtime Code
        
        /// <summary>
        /// Emits the script in one pass. Every write sits between a BeginRenderTracing and
        /// EndRenderTracing pair. The order of writes is the order of the script text. Each text
        /// piece ends partway through a string literal such as $find(" or getElementById(' and the
        /// next piece begins by closing it. Swapping, dropping or reordering a piece breaks the
        /// JavaScript syntax rather than just moving text.
        /// </summary>
        private void __RenderRadCodeBlock1(System.Web.UI.HtmlTextWriter __w, System.Web.UI.Control parameterContainer) {
            // Each tracing span gives an offset and a length in the page markup, and the spans are
            // contiguous: 1472+173 = 1645, 1645+34 = 1679, 1679+652 = 2331. The last argument is
            // true for literal text and false for written expressions such as ClientID values.
            this.__PageInspector_BeginRenderTracing(__w, @"/Passwordstate7/passwords/shared/editpasswordlist.aspx", 1472, 173, true);
            // Opens the script and the client pageLoad function, ending right after $find(" so
            // that the next write becomes the lookup argument.
            __w.Write("\r\n    <script type=\"text/javascript\">\r\n        //User has clicked on one of " +
                    "the Required Field checkboxes\r\n\r\n        function pageLoad() {\r\n\r\n            va" +
                    "r combo = $find(\"");
            this.__PageInspector_EndRenderTracing(__w);
            this.__PageInspector_BeginRenderTracing(__w, @"/Passwordstate7/passwords/shared/editpasswordlist.aspx", 1645, 34, false);
            // ClientID is the id the control gets in the rendered HTML, which can differ from its
            // server ID inside naming containers, so the script must receive this value and not a
            // fixed string.
            __w.Write(((System.Web.UI.Control)(this.AuthenticationType)).ClientID);
            this.__PageInspector_EndRenderTracing(__w);
            this.__PageInspector_BeginRenderTracing(__w, @"/Passwordstate7/passwords/shared/editpasswordlist.aspx", 1679, 652, true);
            // Resource chunks are read from one shared block at cumulative offsets: 0+652 = 652,
            // 652+363 = 1015, 1015+492 = 1507, and so on. Each length also equals the length of
            // its tracing span, so changing one chunk shifts every offset after it.
            this.WriteUTF8ResourceString(__w, 0, 652, true);
            this.__PageInspector_EndRenderTracing(__w);
            this.__PageInspector_BeginRenderTracing(__w, @"/Passwordstate7/passwords/shared/editpasswordlist.aspx", 2331, 34, false);
            // The same AuthenticationType ID is emitted a second time, for a later reference to
            // that control in the script.
            __w.Write(((System.Web.UI.Control)(this.AuthenticationType)).ClientID);
            this.__PageInspector_EndRenderTracing(__w);
            this.__PageInspector_BeginRenderTracing(__w, @"/Passwordstate7/passwords/shared/editpasswordlist.aspx", 2365, 363, true);
            this.WriteUTF8ResourceString(__w, 652, 363, true);
            this.__PageInspector_EndRenderTracing(__w);
            this.__PageInspector_BeginRenderTracing(__w, @"/Passwordstate7/passwords/shared/editpasswordlist.aspx", 2728, 39, false);
            // AuthenticationPerSession is referenced twice, and each reference gets its own write
            // of the current ClientID.
            __w.Write(this.AuthenticationPerSession.ClientID);
            this.__PageInspector_EndRenderTracing(__w);
            this.__PageInspector_BeginRenderTracing(__w, @"/Passwordstate7/passwords/shared/editpasswordlist.aspx", 2767, 492, true);
            this.WriteUTF8ResourceString(__w, 1015, 492, true);
            this.__PageInspector_EndRenderTracing(__w);
            this.__PageInspector_BeginRenderTracing(__w, @"/Passwordstate7/passwords/shared/editpasswordlist.aspx", 3259, 39, false);
            __w.Write(this.AuthenticationPerSession.ClientID);
            this.__PageInspector_EndRenderTracing(__w);
            this.__PageInspector_BeginRenderTracing(__w, @"/Passwordstate7/passwords/shared/editpasswordlist.aspx", 3298, 777, true);
            this.WriteUTF8ResourceString(__w, 1507, 777, true);
            this.__PageInspector_EndRenderTracing(__w);
            this.__PageInspector_BeginRenderTracing(__w, @"/Passwordstate7/passwords/shared/editpasswordlist.aspx", 4075, 43, false);
            // The script reads the checked state of the element with this ID. The text that
            // follows closes the getElementById call with ').checked.
            __w.Write(this.PreventPasswordReuseCheckBox.ClientID);
            this.__PageInspector_EndRenderTracing(__w);
            this.__PageInspector_BeginRenderTracing(__w, @"/Passwordstate7/passwords/shared/editpasswordlist.aspx", 4118, 88, true);
            // Starts the if branch that depends on the checkbox state just read.
            __w.Write("\').checked;\r\n\r\n            if (value == true)\r\n                document.getEleme" +
                    "ntById(\'");
            this.__PageInspector_EndRenderTracing(__w);
            this.__PageInspector_BeginRenderTracing(__w, @"/Passwordstate7/passwords/shared/editpasswordlist.aspx", 4206, 35, false);
            // When the checkbox is checked, the PreventPasswordReuse element is enabled.
            __w.Write(this.PreventPasswordReuse.ClientID);
            this.__PageInspector_EndRenderTracing(__w);
            this.__PageInspector_BeginRenderTracing(__w, @"/Passwordstate7/passwords/shared/editpasswordlist.aspx", 4241, 81, true);
            __w.Write("\').disabled = false;\r\n            else\r\n                document.getElementById(\'");
            this.__PageInspector_EndRenderTracing(__w);
            this.__PageInspector_BeginRenderTracing(__w, @"/Passwordstate7/passwords/shared/editpasswordlist.aspx", 4322, 35, false);
            // When the checkbox is cleared, the same element is disabled instead, so its enabled
            // state tracks the checkbox on every call.
            __w.Write(this.PreventPasswordReuse.ClientID);
            this.__PageInspector_EndRenderTracing(__w);
            this.__PageInspector_BeginRenderTracing(__w, @"/Passwordstate7/passwords/shared/editpasswordlist.aspx", 4357, 126, true);
            // Closes the previous function and opens ResetExpiryDateClicked, which reads whether
            // the ExpiryDateResetOption element is checked.
            __w.Write("\').disabled = true;\r\n\r\n        }\r\n\r\n        function ResetExpiryDateClicked() {\r\n   " +
                    "         value = document.getElementById(\'");
            this.__PageInspector_EndRenderTracing(__w);
            this.__PageInspector_BeginRenderTracing(__w, @"/Passwordstate7/passwords/shared/editpasswordlist.aspx", 4483, 36, false);
            __w.Write(this.ExpiryDateResetOption.ClientID);
            this.__PageInspector_EndRenderTracing(__w);
            this.__PageInspector_BeginRenderTracing(__w, @"/Passwordstate7/passwords/shared/editpasswordlist.aspx", 4519, 90, true);
            __w.Write("\').checked;\r\n\r\n            if (value == true) {\r\n                document.getElement" +
                    "ById(\'");
            this.__PageInspector_EndRenderTracing(__w);
            this.__PageInspector_BeginRenderTracing(__w, @"/Passwordstate7/passwords/shared/editpasswordlist.aspx", 4609, 30, false);
            // Checked branch: ResetExpiryDate is enabled here, and the next write sets its value
            // to '90'.
            __w.Write(this.ResetExpiryDate.ClientID);
            this.__PageInspector_EndRenderTracing(__w);
            this.__PageInspector_BeginRenderTracing(__w, @"/Passwordstate7/passwords/shared/editpasswordlist.aspx", 4639, 63, true);
            __w.Write("\').disabled = false;\r\n                document.getElementById(\'");
            this.__PageInspector_EndRenderTracing(__w);
            this.__PageInspector_BeginRenderTracing(__w, @"/Passwordstate7/passwords/shared/editpasswordlist.aspx", 4702, 30, false);
            __w.Write(this.ResetExpiryDate.ClientID);
            this.__PageInspector_EndRenderTracing(__w);
            this.__PageInspector_BeginRenderTracing(__w, @"/Passwordstate7/passwords/shared/editpasswordlist.aspx", 4732, 94, true);
            // The else branch starts here. In the unchecked case ResetExpiryDate is disabled and
            // its value is set to '0', so the field never keeps a stale value while disabled.
            __w.Write("\').value = \'90\';\r\n            }\r\n            else {\r\n                document" +
                    ".getElementById(\'");
            this.__PageInspector_EndRenderTracing(__w);
            this.__PageInspector_BeginRenderTracing(__w, @"/Passwordstate7/passwords/shared/editpasswordlist.aspx", 4826, 30, false);
            __w.Write(this.ResetExpiryDate.ClientID);
            this.__PageInspector_EndRenderTracing(__w);
            this.__PageInspector_BeginRenderTracing(__w, @"/Passwordstate7/passwords/shared/editpasswordlist.aspx", 4856, 62, true);
            __w.Write("\').disabled = true;\r\n                document.getElementById(\'");
            this.__PageInspector_EndRenderTracing(__w);
            this.__PageInspector_BeginRenderTracing(__w, @"/Passwordstate7/passwords/shared/editpasswordlist.aspx", 4918, 30, false);
            __w.Write(this.ResetExpiryDate.ClientID);
            this.__PageInspector_EndRenderTracing(__w);
            this.__PageInspector_BeginRenderTracing(__w, @"/Passwordstate7/passwords/shared/editpasswordlist.aspx", 4948, 133, true);
            // After ResetExpiryDateClicked closes, SetExpiryDateClicked opens. It has the same
            // enable-and-set pattern, driven by SetExpiryDateOption and applied to SetExpiryDate.
            __w.Write("\').value = \'0\';\r\n            }\r\n        }\r\n\r\n        function SetExpiryDateClicked() {" +
                    "\r\n            value = document.getElementById(\'");
            this.__PageInspector_EndRenderTracing(__w);
            this.__PageInspector_BeginRenderTracing(__w, @"/Passwordstate7/passwords/shared/editpasswordlist.aspx", 5081, 34, false);
            __w.Write(this.SetExpiryDateOption.ClientID);
            this.__PageInspector_EndRenderTracing(__w);
            this.__PageInspector_BeginRenderTracing(__w, @"/Passwordstate7/passwords/shared/editpasswordlist.aspx", 5115, 92, true);
            __w.Write("\').checked;\r\n\r\n             if (value == true) {\r\n                 document.getEle" +
                    "mentById(\'");
            this.__PageInspector_EndRenderTracing(__w);
            this.__PageInspector_BeginRenderTracing(__w, @"/Passwordstate7/passwords/shared/editpasswordlist.aspx", 5207, 27, false);
            // Checked branch for the set-expiry option: SetExpiryDate is enabled, then given the
            // value '90' by the following writes.
            __w.Write(this.SetExpiryDate.ClientID);
            this.__PageInspector_EndRenderTracing(__w);
            this.__PageInspector_BeginRenderTracing(__w, @"/Passwordstate7/passwords/shared/editpasswordlist.aspx", 5234, 59, true);
            __w.Write("\').disabled = false;\r\n            document.getElementById(\'");
            this.__PageInspector_EndRenderTracing(__w);
            this.__PageInspector_BeginRenderTracing(__w, @"/Passwordstate7/passwords/shared/editpasswordlist.aspx", 5293, 27, false);
            __w.Write(this.SetExpiryDate.ClientID);
            this.__PageInspector_EndRenderTracing(__w);
            this.__PageInspector_BeginRenderTracing(__w, @"/Passwordstate7/passwords/shared/editpasswordlist.aspx", 5320, 94, true);
            __w.Write("\').value = \'90\';\r\n            }\r\n            else {\r\n                document.getEle" +
                    "mentById(\'");
            this.__PageInspector_EndRenderTracing(__w);
            this.__PageInspector_BeginRenderTracing(__w, @"/Passwordstate7/passwords/shared/editpasswordlist.aspx", 5414, 27, false);
            // Unchecked branch: SetExpiryDate is disabled, and the following write sets its value
            // to '0'.
            __w.Write(this.SetExpiryDate.ClientID);
            this.__PageInspector_EndRenderTracing(__w);
            this.__PageInspector_BeginRenderTracing(__w, @"/Passwordstate7/passwords/shared/editpasswordlist.aspx", 5441, 62, true);
            __w.Write("\').disabled = true;\r\n                document.getElementById(\'");
            this.__PageInspector_EndRenderTracing(__w);
            this.__PageInspector_BeginRenderTracing(__w, @"/Passwordstate7/passwords/shared/editpasswordlist.aspx", 5503, 28, false);
            __w.Write(this.SetExpiryDate.ClientID);
            this.__PageInspector_EndRenderTracing(__w);
            this.__PageInspector_BeginRenderTracing(__w, @"/Passwordstate7/passwords/shared/editpasswordlist.aspx", 5531, 128, true);
            // Opens PreviewPasswordStrengthPolicy, which looks up the client object of the
            // password strength combo box with $find.
            __w.Write("\').value = \'0\';\r\n            }\r\n        }\r\n\r\n        function PreviewPasswordStre" +
                    "ngthPolicy() {\r\n            var combo = $find(\"");
            this.__PageInspector_EndRenderTracing(__w);
            this.__PageInspector_BeginRenderTracing(__w, @"/Passwordstate7/passwords/shared/editpasswordlist.aspx", 5659, 40, false);
            // $find returns the client component registered under this ID. A wrong or stale ID
            // would leave the script's combo variable null.
            __w.Write(((System.Web.UI.Control)(this.PasswordStrengthComboBox)).ClientID);
            this.__PageInspector_EndRenderTracing(__w);
            this.__PageInspector_BeginRenderTracing(__w, @"/Passwordstate7/passwords/shared/editpasswordlist.aspx", 5699, 314, true);
            this.WriteUTF8ResourceString(__w, 2284, 314, true);
            this.__PageInspector_EndRenderTracing(__w);
            this.__PageInspector_BeginRenderTracing(__w, @"/Passwordstate7/passwords/shared/editpasswordlist.aspx", 6013, 41, false);
            // PasswordGeneratorComboBox is the second combo box the script looks up. The text
            // around it comes from the shared resource block.
            __w.Write(((System.Web.UI.Control)(this.PasswordGeneratorComboBox)).ClientID);
            this.__PageInspector_EndRenderTracing(__w);
            this.__PageInspector_BeginRenderTracing(__w, @"/Passwordstate7/passwords/shared/editpasswordlist.aspx", 6054, 334, true);
            this.WriteUTF8ResourceString(__w, 2598, 334, true);
            this.__PageInspector_EndRenderTracing(__w);
            this.__PageInspector_BeginRenderTracing(__w, @"/Passwordstate7/passwords/shared/editpasswordlist.aspx", 6388, 33, false);
            // The LinkedTemplateAlert element ID is inserted before the largest resource chunk.
            __w.Write(this.LinkedTemplateAlert.ClientID);
            this.__PageInspector_EndRenderTracing(__w);
            this.__PageInspector_BeginRenderTracing(__w, @"/Passwordstate7/passwords/shared/editpasswordlist.aspx", 6421, 27332, true);
            // The largest chunk, 27332 bytes from offset 2932, ends at 2932+27332 = 30264, which
            // is where the final chunk starts.
            this.WriteUTF8ResourceString(__w, 2932, 27332, true);
            this.__PageInspector_EndRenderTracing(__w);
            this.__PageInspector_BeginRenderTracing(__w, @"/Passwordstate7/passwords/shared/editpasswordlist.aspx", 33753, 33, false);
            // Writes the session entry straight into the script through Write(object). The value's
            // string form is emitted, and a null entry writes nothing here.
            __w.Write(this.Session["ReturnToAdminArea"]);
            this.__PageInspector_EndRenderTracing(__w);
            this.__PageInspector_BeginRenderTracing(__w, @"/Passwordstate7/passwords/shared/editpasswordlist.aspx", 33786, 448, true);
            // The final chunk of 448 bytes starting at 30264 completes the script text.
            this.WriteUTF8ResourceString(__w, 30264, 448, true);
            this.__PageInspector_EndRenderTracing(__w);
        }
        #pragma warning restore 1591

        /// <summary>
        /// Builds the head element, stores it in Head1 and adds its children in a fixed order.
        /// AddParsedSubObject appends, so the order of the calls below is the order in which the
        /// children appear in the head. DebuggerNonUserCode on each builder makes the debugger step
        /// over these methods.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.HtmlControls.HtmlHead __BuildControlHead1() {
            System.Web.UI.HtmlControls.HtmlHead __ctrl;

#line 1 "/Passwordstate7/passwords/shared/editpasswordlist.aspx"
            System.Web.UI.HtmlControls.HtmlHead @__ctrl1 = new System.Web.UI.HtmlControls.HtmlHead("head");

#line default
#line hidden
            
            #line 1 "/Passwordstate7/passwords/shared/editpasswordlist.aspx"
            // Assigning the field before the children are added makes the head reachable from page
            // code as Head1.
            this.Head1 = @__ctrl1;
            
            #line default
            #line hidden

#line 1 "/Passwordstate7/passwords/shared/editpasswordlist.aspx"
            // Setting the ID lets the head be found by the ID "Head1".
            @__ctrl1.ID = "Head1";
            
            #line default
            #line hidden
            
            #line 1 "/Passwordstate7/passwords/shared/editpasswordlist.aspx"
            // The first child is a link element, and its properties come from its own builder
            // method.
            global::System.Web.UI.HtmlControls.HtmlLink @__ctrl3 = this.__BuildControl__control3();
            
            #line default
            #line hidden
            
            #line 1 "/Passwordstate7/passwords/shared/editpasswordlist.aspx"
            ((System.Web.UI.IParserAccessor)(@__ctrl1)).AddParsedSubObject(@__ctrl3);
            
            #line default
            #line hidden
            
            #line 1 "/Passwordstate7/passwords/shared/editpasswordlist.aspx"
            // A LiteralControl with fixed text sits between the link and the title.
            global::System.Web.UI.LiteralControl @__ctrl4 = this.__BuildControl__control4();
            
            #line default
            #line hidden
            
            #line 1 "/Passwordstate7/passwords/shared/editpasswordlist.aspx"
            ((System.Web.UI.IParserAccessor)(@__ctrl1)).AddParsedSubObject(@__ctrl4);
            
            #line default
            #line hidden
            
            #line 1 "/Passwordstate7/passwords/shared/editpasswordlist.aspx"
            // The title element is added after the first literal.
            global::System.Web.UI.HtmlControls.HtmlTitle @__ctrl5 = this.__BuildControl__control5();
            
            #line default
            #line hidden
            
            #line 1 "/Passwordstate7/passwords/shared/editpasswordlist.aspx"
            ((System.Web.UI.IParserAccessor)(@__ctrl1)).AddParsedSubObject(@__ctrl5);
            
            #line default
            #line hidden
            
            #line 1 "/Passwordstate7/passwords/shared/editpasswordlist.aspx"
            // Unlike the fixed LiteralControl children, this child is a WebControls.Literal, whose
            // Text is a property that can be set before rendering.
            global::System.Web.UI.WebControls.Literal @__ctrl6 = this.__BuildControllitHead();
            
            #line default
            #line hidden
            
            #line 1 "/Passwordstate7/passwords/shared/editpasswordlist.aspx"
            ((System.Web.UI.IParserAccessor)(@__ctrl1)).AddParsedSubObject(@__ctrl6);
            
            #line default
            #line hidden
            
            #line 1 "/Passwordstate7/passwords/shared/editpasswordlist.aspx"
            // Another fixed literal follows the Literal child.
            global::System.Web.UI.LiteralControl @__ctrl7 = this.__BuildControl__control6();
            
            #line default
            #line hidden
            
            #line 1 "/Passwordstate7/passwords/shared/editpasswordlist.aspx"
            ((System.Web.UI.IParserAccessor)(@__ctrl1)).AddParsedSubObject(@__ctrl7);
            
            #line default
            #line hidden
            
            #line 1 "/Passwordstate7/passwords/shared/editpasswordlist.aspx"
            // The Telerik code block is the last child of the head, so its output comes after the
            // title and the literals.
            global::Telerik.Web.UI.RadCodeBlock @__ctrl8 = this.__BuildControlRadCodeBlock1();
            
            #line default
            #line hidden
            
            #line 1 "/Passwordstate7/passwords/shared/editpasswordlist.aspx"
            ((System.Web.UI.IParserAccessor)(@__ctrl1)).AddParsedSubObject(@__ctrl8);
            
            #line default
            #line hidden
            
            #line 1 "/Passwordstate7/passwords/shared/editpasswordlist.aspx"
            // The head spans 33952 characters from offset 314, ending at 314+33952 = 34266,
            // exactly where the body literal built next begins.
            this.__PageInspector_SetTraceData(@__ctrl1, null, 314, 33952, false);
            
            #line default
            #line hidden

#line 1 "/Passwordstate7/passwords/shared/editpasswordlist.aspx"
            __ctrl = @__ctrl1;
            
            #line default
            #line hidden

            // The caller receives the finished head with all of its children already attached.
            return __ctrl;
        }
        
        #pragma warning disable 1591

        /// <summary>
        /// Builds the fixed text that opens the body. "\r\n&lt;body&gt;\r\n    " is 2+6+2+4 = 14
        /// characters, which matches the traced length at offset 34266.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.LiteralControl __BuildControl__control7() {
            System.Web.UI.LiteralControl __ctrl;

#line 1 "/Passwordstate7/passwords/shared/editpasswordlist.aspx"
            // The text is fixed when the control is built and is written out as is.
            System.Web.UI.LiteralControl @__ctrl1 = new System.Web.UI.LiteralControl("\r\n<body>\r\n    ");

#line default
#line hidden
            
            #line 1 "/Passwordstate7/passwords/shared/editpasswordlist.aspx"
            // The trace entry records the literal's place in the markup: offset 34266, length 14.
            this.__PageInspector_SetTraceData(@__ctrl1, null, 34266, 14, true);
            
            #line default
            #line hidden

#line 1 "/Passwordstate7/passwords/shared/editpasswordlist.aspx"
            __ctrl = @__ctrl1;
            
            #line default
            #line hidden

            return __ctrl;
        }
        
        #pragma warning disable 1591

        /// <summary>
        /// Builds a whitespace literal, "\r\n     ", which is 2+5 = 7 characters long and is traced
        /// at offset 34312.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.LiteralControl __BuildControl__control8() {
            System.Web.UI.LiteralControl __ctrl;

#line 1 "/Passwordstate7/passwords/shared/editpasswordlist.aspx"
            System.Web.UI.LiteralControl @__ctrl1 = new System.Web.UI.LiteralControl("\r\n     ");

#line default
#line hidden
            
            #line 1 "/Passwordstate7/passwords/shared/editpasswordlist.aspx"
            // 34312+7 = 34319, which is where the script manager's trace span starts.
            this.__PageInspector_SetTraceData(@__ctrl1, null, 34312, 7, true);
            
            #line default
            #line hidden

#line 1 "/Passwordstate7/passwords/shared/editpasswordlist.aspx"
            __ctrl = @__ctrl1;
            
            #line default
            #line hidden

            return __ctrl;
        }
        
        #pragma warning disable 1591

        /// <summary>
        /// Creates the Telerik script manager, stores it in RadScriptManager1 and sets its
        /// asynchronous postback timeout.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.RadScriptManager __BuildControlRadScriptManager1() {
            Telerik.Web.UI.RadScriptManager __ctrl;

#line 1 "/Passwordstate7/passwords/shared/editpasswordlist.aspx"
            Telerik.Web.UI.RadScriptManager @__ctrl1 = new Telerik.Web.UI.RadScriptManager();

#line default
#line hidden
            
            #line 1 "/Passwordstate7/passwords/shared/editpasswordlist.aspx"
            this.RadScriptManager1 = @__ctrl1;
            
            #line default
            #line hidden

#line 1 "/Passwordstate7/passwords/shared/editpasswordlist.aspx"
            @__ctrl1.ID = "RadScriptManager1";
            
            #line default
            #line hidden
            
            #line 1 "/Passwordstate7/passwords/shared/editpasswordlist.aspx"
            ((System.Web.UI.ScriptManager)(@__ctrl1)).AsyncPostBackTimeout = 3600;
            
            #line default
            #line hidden
            
            #line 1 "/Passwordstate7/passwords/shared/editpasswordlist.aspx"
            // The manager's markup covers 119 characters from 34319, ending at 34438, where the
            // next whitespace literal is traced.
            this.__PageInspector_SetTraceData(@__ctrl1, null, 34319, 119, false);
            
            #line default
            #line hidden

#line 1 "/Passwordstate7/passwords/shared/editpasswordlist.aspx"
            __ctrl = @__ctrl1;
            
            #line default
            #line hidden

            return __ctrl;
        }
        
        #pragma warning disable 1591

        /// <summary>
        /// Builds the 7-character whitespace literal that follows the script manager, traced at
        /// 34438.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.LiteralControl __BuildControl__control9() {
            System.Web.UI.LiteralControl __ctrl;

#line 1 "/Passwordstate7/passwords/shared/editpasswordlist.aspx"
            System.Web.UI.LiteralControl @__ctrl1 = new System.Web.UI.LiteralControl("\r\n     ");

#line default
#line hidden
            
            #line 1 "/Passwordstate7/passwords/shared/editpasswordlist.aspx"
            this.__PageInspector_SetTraceData(@__ctrl1, null, 34438, 7, true);
            
            #line default
            #line hidden

#line 1 "/Passwordstate7/passwords/shared/editpasswordlist.aspx"
            __ctrl = @__ctrl1;
            
            #line default
            #line hidden

            return __ctrl;
        }
        
        #pragma warning disable 1591

        /// <summary>
        /// Builds the AJAX target entry for NodeImagePanel. The ID is a plain string, so it must
        /// match that control's ID exactly.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control13() {
            Telerik.Web.UI.AjaxUpdatedControl __ctrl;

#line 1 "/Passwordstate7/passwords/shared/editpasswordlist.aspx"
            Telerik.Web.UI.AjaxUpdatedControl @__ctrl1 = new Telerik.Web.UI.AjaxUpdatedControl();

#line default
#line hidden
            
            #line 1 "/Passwordstate7/passwords/shared/editpasswordlist.aspx"
            @__ctrl1.ControlID = "NodeImagePanel";
            
            #line default
            #line hidden
            
            #line 1 "/Passwordstate7/passwords/shared/editpasswordlist.aspx"
            // Inline render mode makes the update wrapper render as an inline element rather than
            // a block.
            @__ctrl1.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline;
            
            #line default
            #line hidden

#line 1 "/Passwordstate7/passwords/shared/editpasswordlist.aspx"
            __ctrl = @__ctrl1;
            
            #line default
            #line hidden

            return __ctrl;
        }
        
        #pragma warning disable 1591

        /// <summary>
        /// Fills a collection that the caller already owns, the UpdatedControls of the
        /// ImageComboBox setting, instead of creating and returning a new one.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private void __BuildControl__control12(Telerik.Web.UI.AjaxUpdatedControlsCollection __ctrl) {
            Telerik.Web.UI.AjaxUpdatedControl @__ctrl1 = this.__BuildControl__control13();

#line 1 "/Passwordstate7/passwords/shared/editpasswordlist.aspx"
            __ctrl.Add(@__ctrl1);

#line default
#line hidden
        }
        
        #pragma warning disable 1591

        /// <summary>
        /// Creates the setting that ties ImageComboBox as the trigger to NodeImagePanel as the
        /// updated region. These setting builders record no trace data, unlike the control builders
        /// above.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.AjaxSetting __BuildControl__control11() {
            Telerik.Web.UI.AjaxSetting __ctrl;

#line 1 "/Passwordstate7/passwords/shared/editpasswordlist.aspx"
            Telerik.Web.UI.AjaxSetting @__ctrl1 = new Telerik.Web.UI.AjaxSetting();

#line default
#line hidden
            
            #line 1 "/Passwordstate7/passwords/shared/editpasswordlist.aspx"
            @__ctrl1.AjaxControlID = "ImageComboBox";
            
            #line default
            #line hidden
            
            #line 1 "/Passwordstate7/passwords/shared/editpasswordlist.aspx"
            // The entry goes into the setting's own UpdatedControls collection, so it belongs to
            // this setting.
            this.__BuildControl__control12(@__ctrl1.UpdatedControls);

#line default
#line hidden
            __ctrl = @__ctrl1;

            return __ctrl;
        }
        
        #pragma warning disable 1591

        /// <summary>
        /// Builds the updated-control entry for SaveButton, also in inline render mode.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control16() {
            Telerik.Web.UI.AjaxUpdatedControl __ctrl;

#line 1 "/Passwordstate7/passwords/shared/editpasswordlist.aspx"
            Telerik.Web.UI.AjaxUpdatedControl @__ctrl1 = new Telerik.Web.UI.AjaxUpdatedControl();

#line default
#line hidden
            
            #line 1 "/Passwordstate7/passwords/shared/editpasswordlist.aspx"
            @__ctrl1.ControlID = "SaveButton";
            
            #line default
            #line hidden
            
            #line 1 "/Passwordstate7/passwords/shared/editpasswordlist.aspx"
            @__ctrl1.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline;
            
            #line default
            #line hidden

#line 1 "/Passwordstate7/passwords/shared/editpasswordlist.aspx"
            __ctrl = @__ctrl1;
            
            #line default
            #line hidden

            return __ctrl;
        }
        
        #pragma warning disable 1591

        /// <summary>
        /// Adds the SaveButton entry to the collection passed in by the SaveButton setting.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private void __BuildControl__control15(Telerik.Web.UI.AjaxUpdatedControlsCollection __ctrl) {
            Telerik.Web.UI.AjaxUpdatedControl @__ctrl1 = this.__BuildControl__control16();

#line 1 "/Passwordstate7/passwords/shared/editpasswordlist.aspx"
            __ctrl.Add(@__ctrl1);

#line default
#line hidden
        }
        
        #pragma warning disable 1591

        /// <summary>
        /// Creates the setting in which SaveButton is both the trigger and the updated control, so
        /// an AJAX request started by the button refreshes the button itself.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private Telerik.Web.UI.AjaxSetting __BuildControl__control14() {
            Telerik.Web.UI.AjaxSetting __ctrl;

#line 1 "/Passwordstate7/passwords/shared/editpasswordlist.aspx"
            Telerik.Web.UI.AjaxSetting @__ctrl1 = new Telerik.Web.UI.AjaxSetting();

#line default
#line hidden
            
            #line 1 "/Passwordstate7/passwords/shared/editpasswordlist.aspx"
            @__ctrl1.AjaxControlID = "SaveButton";
            
            #line default
            #line hidden
            
            #line 1 "/Passwordstate7/passwords/shared/editpasswordlist.aspx"
            this.__BuildControl__control15(@__ctrl1.UpdatedControls);

#line default
#line hidden
            __ctrl = @__ctrl1;

            return __ctrl;
        }
        
        #pragma warning disable 1591

        /// <summary>
        /// Adds both settings to the caller's settings collection: the ImageComboBox setting first,
        /// then the SaveButton setting.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private void __BuildControl__control10(Telerik.Web.UI.AjaxSettingsCollection __ctrl) {
            Telerik.Web.UI.AjaxSetting @__ctrl1 = this.__BuildControl__control11();

#line 1 "/Passwordstate7/passwords/shared/editpasswordlist.aspx"
            __ctrl.Add(@__ctrl1);

#line default
#line hidden
            
            #line 1 "/Passwordstate7/passwords/shared/editpasswordlist.aspx"
            Telerik.Web.UI.AjaxSetting @__ctrl2 = this.__BuildControl__control14();
            
            #line default
            #line hidden

#line 1 "/Passwordstate7/passwords/shared/editpasswordlist.aspx"
            // The SaveButton setting is appended second, after the ImageComboBox setting, which
            // keeps the collection in the order the settings are built.
            __ctrl.Add(@__ctrl2);

#line default
#line hidden
        }
        #pragma warning restore 1591
        #endregion
    }
}

#pragma warning restore 1591
