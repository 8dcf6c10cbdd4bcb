/*
 * Writes the script text of one code block on the password edit page to the response. It streams
 * static script held in the page's UTF-8 resource, splices in the client IDs of the multipage,
 * editor and image combo box controls, and inlines password-policy values read from Session as
 * single-quoted JavaScript strings. Query-string and Session flags choose between script
 * fragments. Those fragments decide whether saving or cancelling only closes the dialog window, or
 * first asks the shell_frame window to refresh its home page or passwords grids. Every chunk of
 * output is wrapped in a __PageInspector_BeginRenderTracing/EndRenderTracing pair carrying its
 * source span, and the pairs stay balanced on every branch.
 */
#pragma warning disable 1591

namespace ASP {
    
    
    /// <summary>
    /// passwords_shared_editpassword_aspx class.
    /// </summary>
    /// <remarks>
    /// Auto-generated class.
    /// </remarks>
    [global::System.Runtime.CompilerServices.CompilerGlobalScopeAttribute()]
    public partial class passwords_shared_editpassword_aspx : passwords_Shared_editpassword {
        
#line hidden
        
        /// <summary>
        /// Output order is fixed except where request flags pick a branch. The result depends on
        /// the current Request.QueryString and Session values at render time, so the same page can
        /// emit different script for two requests.
        /// </summary>
        private void __RenderRadCodeBlock1(System.Web.UI.HtmlTextWriter __w, global::System.Web.UI.Control parameterContainer) {
            
            #line 55 "/Passwordstate7/passwords/shared/editpassword.aspx"

// Opens the trace span for the first static chunk. The arguments are the writer, the source path,
// the chunk's start position and length, and a flag. In this method that flag is true around
// literal text and false around code expressions and statements.
this.__PageInspector_BeginRenderTracing(new object[] { __w, "/Passwordstate7/passwords/shared/editpassword.aspx", 3155, 4020, true });

#line default
#line hidden
            // Copies a block of static script, located by offset and length in the page's UTF-8
            // resource, to the writer with no per-request substitution.
            WriteUTF8ResourceString(__w, 1335, 4020, true);
            
            #line 115 "/Passwordstate7/passwords/shared/editpassword.aspx"
// Closes the span opened above. The code keeps each Begin matched by an End before the next Begin,
// so any new output should get its own pair to keep that nesting.
this.__PageInspector_EndRenderTracing(new object[] { __w });

#line default
#line hidden

            
            #line 149 "/Passwordstate7/passwords/shared/editpassword.aspx"
this.__PageInspector_BeginRenderTracing(new object[] { __w, "/Passwordstate7/passwords/shared/editpassword.aspx", 7175, 29, false });

#line default
#line hidden

#line 149 "/Passwordstate7/passwords/shared/editpassword.aspx"
 // Inserts the multipage's ClientID, the id the control carries in the rendered HTML. It can
 // differ from the server ID when the control sits inside naming containers. The static text
 // around it supplies whatever quoting the script needs.
 __w.Write(RadMultiPage1.ClientID);

#line default
#line hidden
            
            #line 149 "/Passwordstate7/passwords/shared/editpassword.aspx"
this.__PageInspector_EndRenderTracing(new object[] { __w });

#line default
#line hidden

            // Static text between the multipage id and the editor id, written from the resource in
            // the same way as the first chunk.
            this.__PageInspector_BeginRenderTracing(new object[] { __w, "/Passwordstate7/passwords/shared/editpassword.aspx", 7204, 257, true });
            WriteUTF8ResourceString(__w, 5355, 257, true);
            this.__PageInspector_EndRenderTracing(new object[] { __w });
            
            #line 181 "/Passwordstate7/passwords/shared/editpassword.aspx"
this.__PageInspector_BeginRenderTracing(new object[] { __w, "/Passwordstate7/passwords/shared/editpassword.aspx", 7461, 24, false });

#line default
#line hidden

#line 181 "/Passwordstate7/passwords/shared/editpassword.aspx"
 // Inserts the editor's ClientID so client script can refer to the editor by its rendered id. The
 // same id is written twice more further down.
 __w.Write(RadEditor1.ClientID);

#line default
#line hidden
            
            #line 181 "/Passwordstate7/passwords/shared/editpassword.aspx"
this.__PageInspector_EndRenderTracing(new object[] { __w });

#line default
#line hidden

            this.__PageInspector_BeginRenderTracing(new object[] { __w, "/Passwordstate7/passwords/shared/editpassword.aspx", 7485, 938, true });
            WriteUTF8ResourceString(__w, 5612, 938, true);
            this.__PageInspector_EndRenderTracing(new object[] { __w });
            
            #line 216 "/Passwordstate7/passwords/shared/editpassword.aspx"
this.__PageInspector_BeginRenderTracing(new object[] { __w, "/Passwordstate7/passwords/shared/editpassword.aspx", 8423, 29, false });

#line default
#line hidden

#line 216 "/Passwordstate7/passwords/shared/editpassword.aspx"
 // Second insertion of the multipage ClientID, in a later part of the script, followed again by
 // the editor's id.
 __w.Write(RadMultiPage1.ClientID);

#line default
#line hidden
            
            #line 216 "/Passwordstate7/passwords/shared/editpassword.aspx"
this.__PageInspector_EndRenderTracing(new object[] { __w });

#line default
#line hidden

            this.__PageInspector_BeginRenderTracing(new object[] { __w, "/Passwordstate7/passwords/shared/editpassword.aspx", 8452, 258, true });
            WriteUTF8ResourceString(__w, 6550, 258, true);
            this.__PageInspector_EndRenderTracing(new object[] { __w });
            
            #line 251 "/Passwordstate7/passwords/shared/editpassword.aspx"
this.__PageInspector_BeginRenderTracing(new object[] { __w, "/Passwordstate7/passwords/shared/editpassword.aspx", 8710, 24, false });

#line default
#line hidden

#line 251 "/Passwordstate7/passwords/shared/editpassword.aspx"
 __w.Write(RadEditor1.ClientID);

#line default
#line hidden
            
            #line 251 "/Passwordstate7/passwords/shared/editpassword.aspx"
this.__PageInspector_EndRenderTracing(new object[] { __w });

#line default
#line hidden

            // Large static chunk that runs up to the first server-side condition. The span opened
            // after it covers the if statement itself rather than any output.
            this.__PageInspector_BeginRenderTracing(new object[] { __w, "/Passwordstate7/passwords/shared/editpassword.aspx", 8734, 4723, true });
            WriteUTF8ResourceString(__w, 6808, 4724, false);
            this.__PageInspector_EndRenderTracing(new object[] { __w });
            // Opens a code span for the if statement. When the condition is false, the End after
            // the closing brace matches it, so the pair stays balanced on both paths.
            this.__PageInspector_BeginRenderTracing(new object[] { __w, "/Passwordstate7/passwords/shared/editpassword.aspx", 13457, 58, false });
            
            #line 304 "/Passwordstate7/passwords/shared/editpassword.aspx"
 
            // Query-string keys match regardless of case, but the value must equal "true" exactly.
            // ViewPassword=true takes the branch; ViewPassword=True or a missing parameter (null)
            // does not.
            if (Request.QueryString["ViewPassword"] == "true")
            {

#line default
#line hidden
            
            #line 304 "/Passwordstate7/passwords/shared/editpassword.aspx"
this.__PageInspector_EndRenderTracing(new object[] { __w });

#line default
#line hidden

            // Extra static script emitted only in view-password mode. Nothing is written in its
            // place otherwise.
            this.__PageInspector_BeginRenderTracing(new object[] { __w, "/Passwordstate7/passwords/shared/editpassword.aspx", 13515, 294, true });
            WriteUTF8ResourceString(__w, 11532, 294, true);
            this.__PageInspector_EndRenderTracing(new object[] { __w });
            this.__PageInspector_BeginRenderTracing(new object[] { __w, "/Passwordstate7/passwords/shared/editpassword.aspx", 13809, 12, false });
            
            #line 322 "/Passwordstate7/passwords/shared/editpassword.aspx"
 
            }

#line default
#line hidden
            
            #line 322 "/Passwordstate7/passwords/shared/editpassword.aspx"
this.__PageInspector_EndRenderTracing(new object[] { __w });

#line default
#line hidden

            // Static script leading up to the first navigation test. The function opened in this
            // text is closed by the literal written after the test's branches.
            this.__PageInspector_BeginRenderTracing(new object[] { __w, "/Passwordstate7/passwords/shared/editpassword.aspx", 13821, 2363, true });
            WriteUTF8ResourceString(__w, 11826, 2363, true);
            this.__PageInspector_EndRenderTracing(new object[] { __w });
            this.__PageInspector_BeginRenderTracing(new object[] { __w, "/Passwordstate7/passwords/shared/editpassword.aspx", 16184, 156, false });
            
            #line 344 "/Passwordstate7/passwords/shared/editpassword.aspx"
 
            // Takes the close-only path when any one of three flags is set. Convert.ToString turns
            // a missing session entry into an empty string and a stored bool true into "True", so
            // both true and "True" match, but a lower-case "true" string does not. The
            // viewpassword key reads the same query parameter as ViewPassword above.
            if (global::System.Convert.ToString(Session["NavigatedFromAdministration"]) == "True" || Request.QueryString["FromAuditing"] == "true" || Request.QueryString["viewpassword"] == "true")
            {

#line default
#line hidden
            
            #line 344 "/Passwordstate7/passwords/shared/editpassword.aspx"
this.__PageInspector_EndRenderTracing(new object[] { __w });

#line default
#line hidden

            this.__PageInspector_BeginRenderTracing(new object[] { __w, "/Passwordstate7/passwords/shared/editpassword.aspx", 16340, 118, true });
            // In these modes the dialog is only closed, with the argument "Confirmed"; no grid in
            // shell_frame is refreshed.
            __w.Write("\r\n                var oWindow = GetRadWindow();\r\n                oWindow.close(\"Confirmed\");            \r\n            ");
            this.__PageInspector_EndRenderTracing(new object[] { __w });
            this.__PageInspector_BeginRenderTracing(new object[] { __w, "/Passwordstate7/passwords/shared/editpassword.aspx", 16458, 118, false });
            
            #line 353 "/Passwordstate7/passwords/shared/editpassword.aspx"
 
            }
            else
            {
                // For any other origin, NavFrom picks which grid the shell frame refreshes. The
                // comparison is exact, so a missing or differently cased NavFrom falls to the
                // passwords grid.
                if (Request.QueryString["NavFrom"] == "PasswordsHome")
                {

#line default
#line hidden
            
            #line 353 "/Passwordstate7/passwords/shared/editpassword.aspx"
this.__PageInspector_EndRenderTracing(new object[] { __w });

#line default
#line hidden

            this.__PageInspector_BeginRenderTracing(new object[] { __w, "/Passwordstate7/passwords/shared/editpassword.aspx", 16576, 109, true });
            // Refreshes the home page grids and passes the script variable PasswordSavedMessage.
            // That name is resolved when the function runs, not when this text is written.
            __w.Write("\r\n                    top.frames[\'shell_frame\'].refreshHomePageGrids(PasswordSavedMessage);\r\n                ");
            this.__PageInspector_EndRenderTracing(new object[] { __w });
            this.__PageInspector_BeginRenderTracing(new object[] { __w, "/Passwordstate7/passwords/shared/editpassword.aspx", 16685, 10, false });
            
            #line 357 "/Passwordstate7/passwords/shared/editpassword.aspx"
 
                }
                else
                {

#line default
#line hidden
            
            #line 357 "/Passwordstate7/passwords/shared/editpassword.aspx"
this.__PageInspector_EndRenderTracing(new object[] { __w });

#line default
#line hidden

            this.__PageInspector_BeginRenderTracing(new object[] { __w, "/Passwordstate7/passwords/shared/editpassword.aspx", 16695, 109, true });
            // Same call shape for the passwords grid. Exactly one of the two refresh calls is
            // written per request.
            __w.Write("\r\n                    top.frames[\'shell_frame\'].refreshPasswordsGrid(PasswordSavedMessage);\r\n                ");
            this.__PageInspector_EndRenderTracing(new object[] { __w });
            this.__PageInspector_BeginRenderTracing(new object[] { __w, "/Passwordstate7/passwords/shared/editpassword.aspx", 16804, 12, false });
            
            #line 361 "/Passwordstate7/passwords/shared/editpassword.aspx"

                }

#line default
#line hidden
            
            #line 362 "/Passwordstate7/passwords/shared/editpassword.aspx"
this.__PageInspector_EndRenderTracing(new object[] { __w });

#line default
#line hidden

            this.__PageInspector_BeginRenderTracing(new object[] { __w, "/Passwordstate7/passwords/shared/editpassword.aspx", 16816, 108, true });
            // Written after either refresh call, so on the non-admin path the grid refresh is
            // issued before the dialog closes.
            __w.Write("\r\n\r\n                var oWindow = GetRadWindow();\r\n                oWindow.close(\"Confirmed\");\r\n            ");
            this.__PageInspector_EndRenderTracing(new object[] { __w });
            this.__PageInspector_BeginRenderTracing(new object[] { __w, "/Passwordstate7/passwords/shared/editpassword.aspx", 16924, 12, false });
            
            #line 367 "/Passwordstate7/passwords/shared/editpassword.aspx"
 
            }

#line default
#line hidden
            
            #line 367 "/Passwordstate7/passwords/shared/editpassword.aspx"
this.__PageInspector_EndRenderTracing(new object[] { __w });

#line default
#line hidden

            this.__PageInspector_BeginRenderTracing(new object[] { __w, "/Passwordstate7/passwords/shared/editpassword.aspx", 16936, 95, true });
            // Closes the save-side function and opens CancelButtonClicked, whose body repeats the
            // same three-way choice below.
            __w.Write("            \r\n        }\r\n\r\n        function CancelButtonClicked() {\r\n            \r\n            ");
            this.__PageInspector_EndRenderTracing(new object[] { __w });
            this.__PageInspector_BeginRenderTracing(new object[] { __w, "/Passwordstate7/passwords/shared/editpassword.aspx", 17031, 156, false });
            
            #line 379 "/Passwordstate7/passwords/shared/editpassword.aspx"
 
            // Same test as the save path, evaluated again, so both functions take matching
            // branches for one request. For example, NavFrom=PasswordsHome with no other flag
            // yields refreshHomePageGrids in both.
            if (global::System.Convert.ToString(Session["NavigatedFromAdministration"]) == "True" || Request.QueryString["FromAuditing"] == "true" || Request.QueryString["viewpassword"] == "true")
            {

#line default
#line hidden
            
            #line 379 "/Passwordstate7/passwords/shared/editpassword.aspx"
this.__PageInspector_EndRenderTracing(new object[] { __w });

#line default
#line hidden

            this.__PageInspector_BeginRenderTracing(new object[] { __w, "/Passwordstate7/passwords/shared/editpassword.aspx", 17187, 122, true });
            // In admin, auditing or view mode, cancelling also closes the dialog with "Confirmed",
            // the same argument the save path uses.
            __w.Write("\r\n\r\n                var oWindow = GetRadWindow();\r\n                oWindow.close(\"Confirmed\");\r\n            \r\n            ");
            this.__PageInspector_EndRenderTracing(new object[] { __w });
            this.__PageInspector_BeginRenderTracing(new object[] { __w, "/Passwordstate7/passwords/shared/editpassword.aspx", 17309, 120, false });
            
            #line 388 "/Passwordstate7/passwords/shared/editpassword.aspx"
 
            }
            else
            {
                // Same exact NavFrom comparison as on the save path; any value other than
                // PasswordsHome, including none, refreshes the passwords grid.
                if (Request.QueryString["NavFrom"] == "PasswordsHome")
                {

#line default
#line hidden
            
            #line 388 "/Passwordstate7/passwords/shared/editpassword.aspx"
this.__PageInspector_EndRenderTracing(new object[] { __w });

#line default
#line hidden

            this.__PageInspector_BeginRenderTracing(new object[] { __w, "/Passwordstate7/passwords/shared/editpassword.aspx", 17429, 89, true });
            // Unlike the save path, the cancel-side refresh calls pass no message argument.
            __w.Write("\r\n                    top.frames[\'shell_frame\'].refreshHomePageGrids();\r\n                ");
            this.__PageInspector_EndRenderTracing(new object[] { __w });
            this.__PageInspector_BeginRenderTracing(new object[] { __w, "/Passwordstate7/passwords/shared/editpassword.aspx", 17518, 10, false });
            
            #line 392 "/Passwordstate7/passwords/shared/editpassword.aspx"
 
                }
                else
                {

#line default
#line hidden
            
            #line 392 "/Passwordstate7/passwords/shared/editpassword.aspx"
this.__PageInspector_EndRenderTracing(new object[] { __w });

#line default
#line hidden

            this.__PageInspector_BeginRenderTracing(new object[] { __w, "/Passwordstate7/passwords/shared/editpassword.aspx", 17528, 89, true });
            // Passwords grid refresh without a message, emitted whenever NavFrom is anything but
            // PasswordsHome.
            __w.Write("\r\n                    top.frames[\'shell_frame\'].refreshPasswordsGrid();\r\n                ");
            this.__PageInspector_EndRenderTracing(new object[] { __w });
            this.__PageInspector_BeginRenderTracing(new object[] { __w, "/Passwordstate7/passwords/shared/editpassword.aspx", 17617, 12, false });
            
            #line 396 "/Passwordstate7/passwords/shared/editpassword.aspx"

                }

#line default
#line hidden
            
            #line 397 "/Passwordstate7/passwords/shared/editpassword.aspx"
this.__PageInspector_EndRenderTracing(new object[] { __w });

#line default
#line hidden

            this.__PageInspector_BeginRenderTracing(new object[] { __w, "/Passwordstate7/passwords/shared/editpassword.aspx", 17629, 110, true });
            // Closes the dialog after the refresh, in the same order as the save path.
            __w.Write("\r\n\r\n                var oWindow = GetRadWindow();\r\n                oWindow.close(\"Confirmed\");\r\n\r\n            ");
            this.__PageInspector_EndRenderTracing(new object[] { __w });
            this.__PageInspector_BeginRenderTracing(new object[] { __w, "/Passwordstate7/passwords/shared/editpassword.aspx", 17739, 12, false });
            
            #line 403 "/Passwordstate7/passwords/shared/editpassword.aspx"
 
            }

#line default
#line hidden
            
            #line 404 "/Passwordstate7/passwords/shared/editpassword.aspx"
this.__PageInspector_EndRenderTracing(new object[] { __w });

#line default
#line hidden

            // Static text leading into the bad-password strength indicator value.
            this.__PageInspector_BeginRenderTracing(new object[] { __w, "/Passwordstate7/passwords/shared/editpassword.aspx", 17751, 558, true });
            WriteUTF8ResourceString(__w, 14189, 558, true);
            this.__PageInspector_EndRenderTracing(new object[] { __w });
            
            #line 424 "/Passwordstate7/passwords/shared/editpassword.aspx"
this.__PageInspector_BeginRenderTracing(new object[] { __w, "/Passwordstate7/passwords/shared/editpassword.aspx", 18309, 46, false });

#line default
#line hidden

#line 424 "/Passwordstate7/passwords/shared/editpassword.aspx"
      // HtmlTextWriter.Write(object) writes the value's ToString() without any encoding. A missing
      // session entry writes nothing, leaving only the static text around it.
      __w.Write(Session["BadPasswordStrengthIndicator"]);

#line default
#line hidden
            
            #line 424 "/Passwordstate7/passwords/shared/editpassword.aspx"
this.__PageInspector_EndRenderTracing(new object[] { __w });

#line default
#line hidden

            this.__PageInspector_BeginRenderTracing(new object[] { __w, "/Passwordstate7/passwords/shared/editpassword.aspx", 18355, 7429, true });
            // Long static block that ends just before the regex option test.
            WriteUTF8ResourceString(__w, 14747, 7430, false);
            this.__PageInspector_EndRenderTracing(new object[] { __w });
            
            #line 550 "/Passwordstate7/passwords/shared/editpassword.aspx"
this.__PageInspector_BeginRenderTracing(new object[] { __w, "/Passwordstate7/passwords/shared/editpassword.aspx", 25784, 60, false });

#line default
#line hidden

#line 550 "/Passwordstate7/passwords/shared/editpassword.aspx"
 // Convert.ToBoolean treats a missing entry as false and parses "True" or "true" strings. Any
 // other string, such as "yes", throws FormatException in the middle of rendering.
 if (global::System.Convert.ToBoolean(Session["UseRegExMatchingBadPasswords"]))
{

#line default
#line hidden
            
            #line 550 "/Passwordstate7/passwords/shared/editpassword.aspx"
this.__PageInspector_EndRenderTracing(new object[] { __w });

#line default
#line hidden

            this.__PageInspector_BeginRenderTracing(new object[] { __w, "/Passwordstate7/passwords/shared/editpassword.aspx", 25844, 503, true });
            // Static script added only when regex matching of bad passwords is on. With the flag
            // off nothing replaces it.
            WriteUTF8ResourceString(__w, 22177, 503, true);
            this.__PageInspector_EndRenderTracing(new object[] { __w });
            this.__PageInspector_BeginRenderTracing(new object[] { __w, "/Passwordstate7/passwords/shared/editpassword.aspx", 26347, 12, false });
            
            #line 559 "/Passwordstate7/passwords/shared/editpassword.aspx"
}         

#line default
#line hidden

#line 559 "/Passwordstate7/passwords/shared/editpassword.aspx"
this.__PageInspector_EndRenderTracing(new object[] { __w });

#line default
#line hidden
            this.__PageInspector_BeginRenderTracing(new object[] { __w, "/Passwordstate7/passwords/shared/editpassword.aspx", 26359, 516, true });
            // The value written next lands inside a single-quoted script string that the literal
            // after it closes.
            WriteUTF8ResourceString(__w, 22680, 516, true);
            this.__PageInspector_EndRenderTracing(new object[] { __w });
            
            #line 565 "/Passwordstate7/passwords/shared/editpassword.aspx"
this.__PageInspector_BeginRenderTracing(new object[] { __w, "/Passwordstate7/passwords/shared/editpassword.aspx", 26875, 37, false });

#line default
#line hidden

#line 565 "/Passwordstate7/passwords/shared/editpassword.aspx"
      // The weightings from Session are inlined into that string as their ToString() text; a
      // missing entry yields ''.
      __w.Write(Session["CalculationWeightings"]);

#line default
#line hidden
            
            #line 565 "/Passwordstate7/passwords/shared/editpassword.aspx"
this.__PageInspector_EndRenderTracing(new object[] { __w });

#line default
#line hidden

            this.__PageInspector_BeginRenderTracing(new object[] { __w, "/Passwordstate7/passwords/shared/editpassword.aspx", 26912, 47, true });
            // Each literal in this run closes the previous value with "';" and opens the next
            // variable with "= '". The policy values therefore become script strings: a
            // PreferredPasswordLength of 12 comes out as '12', a string rather than a number.
            __w.Write("\';\r\n            var PreferredPasswordLength = \'");
            this.__PageInspector_EndRenderTracing(new object[] { __w });
            
            #line 566 "/Passwordstate7/passwords/shared/editpassword.aspx"
this.__PageInspector_BeginRenderTracing(new object[] { __w, "/Passwordstate7/passwords/shared/editpassword.aspx", 26959, 39, false });

#line default
#line hidden

#line 566 "/Passwordstate7/passwords/shared/editpassword.aspx"
                 // Preferred length from Session. As with the values below, a missing entry
                 // produces an empty string.
                 __w.Write(Session["PreferredPasswordLength"]);

#line default
#line hidden
            
            #line 566 "/Passwordstate7/passwords/shared/editpassword.aspx"
this.__PageInspector_EndRenderTracing(new object[] { __w });

#line default
#line hidden

            this.__PageInspector_BeginRenderTracing(new object[] { __w, "/Passwordstate7/passwords/shared/editpassword.aspx", 26998, 50, true });
            __w.Write("\';\r\n            var MinimumLowerCaseCharacters = \'");
            this.__PageInspector_EndRenderTracing(new object[] { __w });
            
            #line 567 "/Passwordstate7/passwords/shared/editpassword.aspx"
this.__PageInspector_BeginRenderTracing(new object[] { __w, "/Passwordstate7/passwords/shared/editpassword.aspx", 27048, 42, false });

#line default
#line hidden

#line 567 "/Passwordstate7/passwords/shared/editpassword.aspx"
                    // Minimum lower-case count, written the same way; the script receives it as
                    // text between quotes.
                    __w.Write(Session["MinimumLowerCaseCharacters"]);

#line default
#line hidden
            
            #line 567 "/Passwordstate7/passwords/shared/editpassword.aspx"
this.__PageInspector_EndRenderTracing(new object[] { __w });

#line default
#line hidden

            this.__PageInspector_BeginRenderTracing(new object[] { __w, "/Passwordstate7/passwords/shared/editpassword.aspx", 27090, 48, true });
            __w.Write("\';\r\n            var MinimumNumericCharacters = \'");
            this.__PageInspector_EndRenderTracing(new object[] { __w });
            
            #line 568 "/Passwordstate7/passwords/shared/editpassword.aspx"
this.__PageInspector_BeginRenderTracing(new object[] { __w, "/Passwordstate7/passwords/shared/editpassword.aspx", 27138, 40, false });

#line default
#line hidden

#line 568 "/Passwordstate7/passwords/shared/editpassword.aspx"
                    // Minimum numeric count, inlined between the quotes opened and closed by the
                    // surrounding literals.
                    __w.Write(Session["MinimumNumericCharacters"]);

#line default
#line hidden
            
            #line 568 "/Passwordstate7/passwords/shared/editpassword.aspx"
this.__PageInspector_EndRenderTracing(new object[] { __w });

#line default
#line hidden

            this.__PageInspector_BeginRenderTracing(new object[] { __w, "/Passwordstate7/passwords/shared/editpassword.aspx", 27178, 47, true });
            __w.Write("\';\r\n            var MinimumSymbolCharacters = \'");
            this.__PageInspector_EndRenderTracing(new object[] { __w });
            
            #line 569 "/Passwordstate7/passwords/shared/editpassword.aspx"
this.__PageInspector_BeginRenderTracing(new object[] { __w, "/Passwordstate7/passwords/shared/editpassword.aspx", 27225, 39, false });

#line default
#line hidden

#line 569 "/Passwordstate7/passwords/shared/editpassword.aspx"
                   // Minimum symbol count, written the same way.
                   __w.Write(Session["MinimumSymbolCharacters"]);

#line default
#line hidden
            
            #line 569 "/Passwordstate7/passwords/shared/editpassword.aspx"
this.__PageInspector_EndRenderTracing(new object[] { __w });

#line default
#line hidden

            this.__PageInspector_BeginRenderTracing(new object[] { __w, "/Passwordstate7/passwords/shared/editpassword.aspx", 27264, 50, true });
            __w.Write("\';\r\n            var MinimumUpperCaseCharacters = \'");
            this.__PageInspector_EndRenderTracing(new object[] { __w });
            
            #line 570 "/Passwordstate7/passwords/shared/editpassword.aspx"
this.__PageInspector_BeginRenderTracing(new object[] { __w, "/Passwordstate7/passwords/shared/editpassword.aspx", 27314, 42, false });

#line default
#line hidden

#line 570 "/Passwordstate7/passwords/shared/editpassword.aspx"
                    // Minimum upper-case count, written the same way.
                    __w.Write(Session["MinimumUpperCaseCharacters"]);

#line default
#line hidden
            
            #line 570 "/Passwordstate7/passwords/shared/editpassword.aspx"
this.__PageInspector_EndRenderTracing(new object[] { __w });

#line default
#line hidden

            this.__PageInspector_BeginRenderTracing(new object[] { __w, "/Passwordstate7/passwords/shared/editpassword.aspx", 27356, 49, true });
            __w.Write("\';\r\n            var RequiresUpperAndLowerCase = \'");
            this.__PageInspector_EndRenderTracing(new object[] { __w });
            
            #line 571 "/Passwordstate7/passwords/shared/editpassword.aspx"
this.__PageInspector_BeginRenderTracing(new object[] { __w, "/Passwordstate7/passwords/shared/editpassword.aspx", 27405, 41, false });

#line default
#line hidden

#line 571 "/Passwordstate7/passwords/shared/editpassword.aspx"
                    // A stored bool is written through ToString, so it appears as 'True' or
                    // 'False' with a capital letter, and script comparisons must use that form.
                    __w.Write(Session["RequiresUpperAndLowerCase"]);

#line default
#line hidden
            
            #line 571 "/Passwordstate7/passwords/shared/editpassword.aspx"
this.__PageInspector_EndRenderTracing(new object[] { __w });

#line default
#line hidden

            this.__PageInspector_BeginRenderTracing(new object[] { __w, "/Passwordstate7/passwords/shared/editpassword.aspx", 27446, 5374, true });
            // The static text that follows closes the last value's quote and runs up to the third
            // NavFrom test.
            WriteUTF8ResourceString(__w, 23196, 5374, true);
            this.__PageInspector_EndRenderTracing(new object[] { __w });
            
            #line 663 "/Passwordstate7/passwords/shared/editpassword.aspx"
this.__PageInspector_BeginRenderTracing(new object[] { __w, "/Passwordstate7/passwords/shared/editpassword.aspx", 32820, 62, false });

#line default
#line hidden

#line 663 "/Passwordstate7/passwords/shared/editpassword.aspx"
 
            // Third NavFrom test, this time with no Session or view flags. The home page origin
            // writes only a script comment; any other value writes a passwords grid refresh.
            if (Request.QueryString["NavFrom"] == "PasswordsHome")
            {

#line default
#line hidden
            
            #line 663 "/Passwordstate7/passwords/shared/editpassword.aspx"
this.__PageInspector_EndRenderTracing(new object[] { __w });

#line default
#line hidden

            this.__PageInspector_BeginRenderTracing(new object[] { __w, "/Passwordstate7/passwords/shared/editpassword.aspx", 32882, 95, true });
            // On the home page path only a script comment is emitted, so this spot in the script
            // does nothing there.
            __w.Write("\r\n                    //Do nothing as there is no auditing grid to update\r\n                    ");
            this.__PageInspector_EndRenderTracing(new object[] { __w });
            this.__PageInspector_BeginRenderTracing(new object[] { __w, "/Passwordstate7/passwords/shared/editpassword.aspx", 32977, 10, false });
            }
            else
            {
            // This End, in the else branch, closes the code span opened before the if, giving the
            // same pairing as the other branch.
            this.__PageInspector_EndRenderTracing(new object[] { __w });
            this.__PageInspector_BeginRenderTracing(new object[] { __w, "/Passwordstate7/passwords/shared/editpassword.aspx", 32987, 95, true });
            // Passes an empty string as the message, unlike the cancel path's call with no
            // argument.
            __w.Write("\r\n                    top.frames[\'shell_frame\'].refreshPasswordsGrid(\'\');\r\n                    ");
            this.__PageInspector_EndRenderTracing(new object[] { __w });
            this.__PageInspector_BeginRenderTracing(new object[] { __w, "/Passwordstate7/passwords/shared/editpassword.aspx", 33082, 12, false });
            
            #line 670 "/Passwordstate7/passwords/shared/editpassword.aspx"
 

            }

#line default
#line hidden
            
            #line 671 "/Passwordstate7/passwords/shared/editpassword.aspx"
this.__PageInspector_EndRenderTracing(new object[] { __w });

#line default
#line hidden

            this.__PageInspector_BeginRenderTracing(new object[] { __w, "/Passwordstate7/passwords/shared/editpassword.aspx", 33094, 676, true });
            // Static text leading up to the image combo box id.
            WriteUTF8ResourceString(__w, 28570, 676, true);
            this.__PageInspector_EndRenderTracing(new object[] { __w });
            
            #line 689 "/Passwordstate7/passwords/shared/editpassword.aspx"
this.__PageInspector_BeginRenderTracing(new object[] { __w, "/Passwordstate7/passwords/shared/editpassword.aspx", 33770, 29, false });

#line default
#line hidden

#line 689 "/Passwordstate7/passwords/shared/editpassword.aspx"
 // Inserts the image combo box's ClientID so client script can find it in the rendered page.
 __w.Write(ImageComboBox.ClientID);

#line default
#line hidden
            
            #line 689 "/Passwordstate7/passwords/shared/editpassword.aspx"
this.__PageInspector_EndRenderTracing(new object[] { __w });

#line default
#line hidden

            this.__PageInspector_BeginRenderTracing(new object[] { __w, "/Passwordstate7/passwords/shared/editpassword.aspx", 33799, 1891, true });
            // Static block leading up to the last editor id.
            WriteUTF8ResourceString(__w, 29246, 1891, true);
            this.__PageInspector_EndRenderTracing(new object[] { __w });
            
            #line 1042 "/Passwordstate7/passwords/shared/editpassword.aspx"
this.__PageInspector_BeginRenderTracing(new object[] { __w, "/Passwordstate7/passwords/shared/editpassword.aspx", 35690, 24, false });

#line default
#line hidden

#line 1042 "/Passwordstate7/passwords/shared/editpassword.aspx"
 // Third insertion of the editor's ClientID, used by the closing part of the script.
 __w.Write(RadEditor1.ClientID);

#line default
#line hidden
            
            #line 1042 "/Passwordstate7/passwords/shared/editpassword.aspx"
this.__PageInspector_EndRenderTracing(new object[] { __w });

#line default
#line hidden

            this.__PageInspector_BeginRenderTracing(new object[] { __w, "/Passwordstate7/passwords/shared/editpassword.aspx", 35714, 711, true });
            // Final static block. After it the method returns with every tracing span closed.
            WriteUTF8ResourceString(__w, 31137, 711, true);
            this.__PageInspector_EndRenderTracing(new object[] { __w });
        }
    }
}

#pragma warning restore 1591
