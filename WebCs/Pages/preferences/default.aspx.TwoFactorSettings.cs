/*
 * Builds part of the preferences page's control tree: the one-time-password section, with its
 * secret key box, three buttons and a QR code, and then several sections that each hold a single
 * username field. Each builder for a label, text box, button or barcode creates the control,
 * stores it in the page field of the same name, applies the style sheet skin, sets its properties,
 * reports it to __PageInspector_SetTraceData and returns it. Each section builder creates a div,
 * calls its child builders in turn and appends every result through
 * IParserAccessor.AddParsedSubObject, so the call order is the render order. LiteralControl
 * builders supply the raw HTML between controls. They open and close the fieldsets, divs and table
 * cells the controls sit in, so the order of literals and controls must stay in step.
 */
namespace ASP {
    
    
    public partial class preferences_default_aspx : global::preferences_default {
        

        
        /// <summary>
        /// Builds the bold caption that the one-time-password section places just before the secret
        /// key box. The new Label is assigned to Label9 before it is configured, so the page field
        /// and the control tree share one instance.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.WebControls.Label __BuildControlLabel9() {
            System.Web.UI.WebControls.Label @__ctrl;
            @__ctrl = new System.Web.UI.WebControls.Label();
            this.Label9 = @__ctrl;
            // The skin is applied before ID, Font.Bold and Text are set, so these explicit values
            // override any matching values a theme skin supplies. Moving this call below them
            // would let the skin overwrite them.
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "Label9";
            @__ctrl.Font.Bold = true;
            @__ctrl.Text = "Secret Key: ";
            // Hands the finished control to __PageInspector_SetTraceData as an object array: the
            // control, a null, two integer constants and a flag. In this file the flag is true for
            // every LiteralControl builder and false for every other control, and nothing here
            // reads the array back.
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        54702,
                        87,
                        false});
            // The caller appends the returned label to the one-time-password div right after the
            // secret key spacer literal.
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the text box that shows the one-time-password secret key. No Text, TextMode or
        /// MaxLength is set here, so it renders as an ordinary single-line box with no initial
        /// value and no length limit in its markup. Its content comes from posted data or later
        /// assignment through the OTPSecretKey field.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.WebControls.TextBox __BuildControlOTPSecretKey() {
            System.Web.UI.WebControls.TextBox @__ctrl;
            @__ctrl = new System.Web.UI.WebControls.TextBox();
            this.OTPSecretKey = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "OTPSecretKey";
            // Unit(300D, UnitType.Pixel) renders as a 300px width. The D suffix makes the literal
            // a double, which is the type this Unit constructor takes.
            System.Web.UI.WebControls.Unit __unit11 = new System.Web.UI.WebControls.Unit(300D, System.Web.UI.WebControls.UnitType.Pixel);
            @__ctrl.Width = __unit11;
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        54789,
                        74,
                        false});
            return @__ctrl;
        }
        
        /// <summary>
        /// Emits a plain space followed by a non-breaking space, then a line break and indentation.
        /// The &amp;nbsp; keeps a visible gap between the key box and the Show button, because the
        /// browser collapses ordinary whitespace runs to one space.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control307() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl(" &nbsp;\r\n                                                        ");
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        54863,
                        65,
                        true});
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the Show button of the one-time-password section and stores it in
        /// ShowOTPSecretButton.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadButton __BuildControlShowOTPSecretButton() {
            Telerik.Web.UI.RadButton @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadButton();
            this.ShowOTPSecretButton = @__ctrl;
            // SkinID is set before ApplyStyleSheetSkin because the theme lookup uses SkinID to
            // choose which skin to apply. Setting it afterwards would apply the default skin for
            // the control type instead of the one keyed "Metro".
            @__ctrl.SkinID = "Metro";
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "ShowOTPSecretButton";
            @__ctrl.Text = "Show";
            @__ctrl.ToolTip = "Click to show your Secret Key";
            ((System.Web.UI.IAttributeAccessor)(@__ctrl)).SetAttribute("style", "margin-top: -2px;");
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        54928,
                        172,
                        false});
            // Returned to the one-time-password div, which appends it after the &nbsp; spacer and
            // before the Generate button.
            return @__ctrl;
        }
        
        /// <summary>
        /// Whitespace-only literal (a line break and indentation) that separates the Show and
        /// Generate buttons in the markup. It adds no visible gap beyond a single collapsed space.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control308() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("\r\n                                                        ");
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        55100,
                        58,
                        true});
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the Generate button. It follows the same sequence as the Show button: field
        /// assignment, SkinID before ApplyStyleSheetSkin, then ID, text, tooltip and the same -2px
        /// top margin. As a result the three buttons render with matching skin and alignment.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadButton __BuildControlGenerateOTPSecretButton() {
            Telerik.Web.UI.RadButton @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadButton();
            this.GenerateOTPSecretButton = @__ctrl;
            @__ctrl.SkinID = "Metro";
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "GenerateOTPSecretButton";
            @__ctrl.Text = "Generate";
            @__ctrl.ToolTip = "Click to generate a new random Secret Key";
            ((System.Web.UI.IAttributeAccessor)(@__ctrl)).SetAttribute("style", "margin-top: -2px;");
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        55158,
                        192,
                        false});
            return @__ctrl;
        }
        
        /// <summary>
        /// A second whitespace-only separator, this one placed between the Generate and Clear
        /// buttons.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control309() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("\r\n                                                        ");
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        55350,
                        58,
                        true});
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the Clear button, the last of the three buttons. It is configured identically to
        /// Show and Generate apart from its ID, text and tooltip.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadButton __BuildControlClearOTPSecretButton() {
            Telerik.Web.UI.RadButton @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadButton();
            this.ClearOTPSecretButton = @__ctrl;
            @__ctrl.SkinID = "Metro";
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "ClearOTPSecretButton";
            @__ctrl.Text = "Clear";
            @__ctrl.ToolTip = "Click to clear your Secret Key";
            ((System.Web.UI.IAttributeAccessor)(@__ctrl)).SetAttribute("style", "margin-top: -2px;");
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        55408,
                        175,
                        false});
            return @__ctrl;
        }
        
        /// <summary>
        /// Ends the button line with &lt;br /&gt;, closes the first table cell and opens a second,
        /// top-aligned cell with 40px left padding. Everything appended after this literal, namely
        /// the barcode, therefore renders in a column to the right of the key controls. The closing
        /// literal that follows the barcode must close this cell.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control310() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("<br />\r\n                                                    </td>\r\n                                                    <td style=\"vertical-align: top; padding-left: 40px;\">\r\n                                                        ");
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        55583,
                        230,
                        true});
            return @__ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control311(Telerik.Web.UI.Barcode.QRCodeSettings __ctrl) {
        }
        
        /// <summary>
        /// Builds the QR code control and stores it in OTPBarcode. Width and height are both 220px,
        /// so the code gets a square 220 by 220 box.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadBarcode __BuildControlOTPBarcode() {
            Telerik.Web.UI.RadBarcode @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadBarcode();
            this.OTPBarcode = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "OTPBarcode";
            // BarcodeType.QRCode selects a two-dimensional QR symbol rather than a linear barcode.
            @__ctrl.Type = Telerik.Web.UI.BarcodeType.QRCode;
            System.Web.UI.WebControls.Unit __unit1 = new System.Web.UI.WebControls.Unit(220D, System.Web.UI.WebControls.UnitType.Pixel);
            @__ctrl.Width = __unit1;
            System.Web.UI.WebControls.Unit __unit2 = new System.Web.UI.WebControls.Unit(220D, System.Web.UI.WebControls.UnitType.Pixel);
            @__ctrl.Height = __unit2;
            ((System.Web.UI.IAttributeAccessor)(@__ctrl)).SetAttribute("style", "margin-top: -7px;");
            // The barcode's QRCodeSettings object is handed to __BuildControl__control311 only
            // after type and size are set.
            this.__BuildControl__control311(@__ctrl.QRCodeSettings);
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        55813,
                        159,
                        false});
            return @__ctrl;
        }
        
        /// <summary>
        /// Closes, in order, the cell holding the barcode, the table row, the table, the inner div
        /// and the fieldset, then adds a &lt;br /&gt;. The section's earlier literal markup must
        /// open exactly these elements, so adding or removing a wrapper in the opening literal
        /// requires the same change here.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control312() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("\r\n                                                    </td>       \r\n                                                </tr>\r\n                                            </table>\r\n                                        </div>\r\n                                    </fieldset>\r\n                                    <br />\r\n                                ");
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        55972,
                        350,
                        true});
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the one-time-password section div and stores it in OneTimePasswordSettings. The
        /// div itself gets no skin call. Its children are built and appended one by one, and each
        /// child's page field is set as its builder runs.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.HtmlControls.HtmlGenericControl __BuildControlOneTimePasswordSettings() {
            System.Web.UI.HtmlControls.HtmlGenericControl @__ctrl;
            @__ctrl = new System.Web.UI.HtmlControls.HtmlGenericControl("div");
            this.OneTimePasswordSettings = @__ctrl;
            @__ctrl.ID = "OneTimePasswordSettings";
            ((System.Web.UI.IAttributeAccessor)(@__ctrl)).SetAttribute("style", "display: block;");
            System.Web.UI.LiteralControl __ctrl_v_intro;
            __ctrl_v_intro = this.__BuildControl__control297();
            // The IParserAccessor cast is taken once and reused for every child.
            // AddParsedSubObject appends to the div's child collection in call order, so the
            // sequence of calls below is the exact sequence of the rendered HTML.
            System.Web.UI.IParserAccessor __parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
            __parser.AddParsedSubObject(__ctrl_v_intro);

            // The OTP type combo box comes first, directly after the intro literal. The timing and
            // counter fields follow it.
            Telerik.Web.UI.RadComboBox __ctrl_v_otptype;
            __ctrl_v_otptype = this.__BuildControlOTPType();
            __parser.AddParsedSubObject(__ctrl_v_otptype);

            // The time step label literal and its text box come as a pair. Each input in this
            // section is preceded by its own label literal.
            System.Web.UI.LiteralControl __ctrl_v_timesteplabel;
            __ctrl_v_timesteplabel = this.__BuildControl__control302();
            __parser.AddParsedSubObject(__ctrl_v_timesteplabel);

            System.Web.UI.WebControls.TextBox __ctrl_v_otptimestep;
            __ctrl_v_otptimestep = this.__BuildControlTOTPTimeStep();
            __parser.AddParsedSubObject(__ctrl_v_otptimestep);

            // The clock drift label and text box follow the time step pair.
            System.Web.UI.LiteralControl __ctrl_v_allowedtimedrift;
            __ctrl_v_allowedtimedrift = this.__BuildControl__control303();
            __parser.AddParsedSubObject(__ctrl_v_allowedtimedrift);

            System.Web.UI.WebControls.TextBox __ctrl_v_allowedclocktimedrift;
            __ctrl_v_allowedclocktimedrift = this.__BuildControlTOTPClockDrift();
            __parser.AddParsedSubObject(__ctrl_v_allowedclocktimedrift);

            // The user counter label and text box follow the clock drift pair.
            System.Web.UI.LiteralControl __ctrl_v_usercounterlabel;
            __ctrl_v_usercounterlabel = this.__BuildControl__control304();
            __parser.AddParsedSubObject(__ctrl_v_usercounterlabel);

            System.Web.UI.WebControls.TextBox __ctrl_v_hotpusercounter;
            __ctrl_v_hotpusercounter = this.__BuildControlHOTPUserCounter();
            __parser.AddParsedSubObject(__ctrl_v_hotpusercounter);

            // The digits label and text box are the last pair before the secret key block.
            System.Web.UI.LiteralControl __ctrl_v_hotpdigitslabel;
            __ctrl_v_hotpdigitslabel = this.__BuildControl__control305();
            __parser.AddParsedSubObject(__ctrl_v_hotpdigitslabel);

            System.Web.UI.WebControls.TextBox __ctrl_v_hotpdigits;
            __ctrl_v_hotpdigits = this.__BuildControlHOTPOTPDigits();
            __parser.AddParsedSubObject(__ctrl_v_hotpdigits);

            // The secret key block is appended in this order: spacer literal, Label9 caption,
            // OTPSecretKey box, &nbsp; spacer, then the Show, Generate and Clear buttons separated
            // by whitespace literals.
            System.Web.UI.LiteralControl __ctrl_v_secretkeyspacer;
            __ctrl_v_secretkeyspacer = this.__BuildControl__control306();
            __parser.AddParsedSubObject(__ctrl_v_secretkeyspacer);

            System.Web.UI.WebControls.Label __ctrl_v_label9;
            __ctrl_v_label9 = this.__BuildControlLabel9();
            __parser.AddParsedSubObject(__ctrl_v_label9);

            System.Web.UI.WebControls.TextBox __ctrl_v_otpsecretkey;
            __ctrl_v_otpsecretkey = this.__BuildControlOTPSecretKey();
            __parser.AddParsedSubObject(__ctrl_v_otpsecretkey);

            System.Web.UI.LiteralControl __ctrl_v_br0;
            __ctrl_v_br0 = this.__BuildControl__control307();
            __parser.AddParsedSubObject(__ctrl_v_br0);

            Telerik.Web.UI.RadButton __ctrl_v_showbutton;
            __ctrl_v_showbutton = this.__BuildControlShowOTPSecretButton();
            __parser.AddParsedSubObject(__ctrl_v_showbutton);

            System.Web.UI.LiteralControl __ctrl_v_br1;
            __ctrl_v_br1 = this.__BuildControl__control308();
            __parser.AddParsedSubObject(__ctrl_v_br1);

            Telerik.Web.UI.RadButton __ctrl_v_generatebutton;
            __ctrl_v_generatebutton = this.__BuildControlGenerateOTPSecretButton();
            __parser.AddParsedSubObject(__ctrl_v_generatebutton);

            System.Web.UI.LiteralControl __ctrl_v_br2;
            __ctrl_v_br2 = this.__BuildControl__control309();
            __parser.AddParsedSubObject(__ctrl_v_br2);

            Telerik.Web.UI.RadButton __ctrl_v_clearbutton;
            __ctrl_v_clearbutton = this.__BuildControlClearOTPSecretButton();
            __parser.AddParsedSubObject(__ctrl_v_clearbutton);

            // This literal must sit between the Clear button and the barcode. It is what closes
            // the key column and opens the barcode column, so moving the barcode above it would
            // put the QR code in the key column.
            System.Web.UI.LiteralControl __ctrl_v_barcodecell;
            __ctrl_v_barcodecell = this.__BuildControl__control310();
            __parser.AddParsedSubObject(__ctrl_v_barcodecell);

            Telerik.Web.UI.RadBarcode __ctrl_v_otpbarcode;
            __ctrl_v_otpbarcode = this.__BuildControlOTPBarcode();
            __parser.AddParsedSubObject(__ctrl_v_otpbarcode);

            // The closing literal is appended last because it ends the table, inner div and
            // fieldset that wrap every control above it. Anything appended after it would render
            // outside the fieldset.
            System.Web.UI.LiteralControl __ctrl_v_closing;
            __ctrl_v_closing = this.__BuildControl__control312();
            __parser.AddParsedSubObject(__ctrl_v_closing);
            // The div is reported to the trace hook only after all its children have been
            // appended.
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        49344,
                        6984,
                        false});
            return @__ctrl;
        }
        
        /// <summary>
        /// Whitespace-only literal of two line breaks and indentation, with no markup.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control313() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("\r\n\r\n                                 ");
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        56328,
                        37,
                        true});
            return @__ctrl;
        }
        
        /// <summary>
        /// Opens the RADIUS section: a 900px fieldset with a legend, a padded inner div, an
        /// instruction sentence and a bold field caption followed by &amp;nbsp;. The fieldset and
        /// div are left open so the text box renders inside them, and the section's closing literal
        /// closes both.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control314() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("\r\n                                    <fieldset style=\"width: 900px; height: 100%;\">\r\n                                    <legend>RADIUS Username</legend>\r\n                                        <div style=\"padding: 10px;\">\r\n                                            Please specify the user\'s RADIUS Username value below.\r\n                                            <br /><br />\r\n\t\t\t\t\t\t\t                <strong>RADIUS Username:</strong>&nbsp;\r\n                                                ");
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        56429,
                        496,
                        true});
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the RADIUS username text box, stores it in RADIUSUserName and renders it 200px
        /// wide.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.WebControls.TextBox __BuildControlRADIUSUserName() {
            System.Web.UI.WebControls.TextBox @__ctrl;
            @__ctrl = new System.Web.UI.WebControls.TextBox();
            this.RADIUSUserName = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "RADIUSUserName";
            @__ctrl.Visible = true;
            System.Web.UI.WebControls.Unit __unit4 = new System.Web.UI.WebControls.Unit(200D, System.Web.UI.WebControls.UnitType.Pixel);
            @__ctrl.Width = __unit4;
            // Text starts as the empty string. Any value the box later shows comes from posted
            // data or from assignment through the RADIUSUserName field.
            @__ctrl.Text = "";
            // MaxLength renders as a maxlength attribute, so the browser stops input at 100
            // characters. For example, a pasted 120-character value is cut to its first 100
            // characters in the box.
            @__ctrl.MaxLength = 100;
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        56925,
                        115,
                        false});
            return @__ctrl;
        }
        
        /// <summary>
        /// Closes the inner div and fieldset opened by the RADIUS intro literal and adds a &lt;br
        /// /&gt; before the next section.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control315() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("\r\n                                        </div>\r\n                                    </fieldset>\r\n                                    <br />\r\n                                ");
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        57040,
                        175,
                        true});
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the RADIUS section div, stores it in RADIUSSettings and starts it with display:
        /// block. It appends exactly three children: the intro literal, the username box and the
        /// closing literal. That order keeps the box inside the fieldset the intro opens.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.HtmlControls.HtmlGenericControl __BuildControlRADIUSSettings() {
            System.Web.UI.HtmlControls.HtmlGenericControl @__ctrl;
            @__ctrl = new System.Web.UI.HtmlControls.HtmlGenericControl("div");
            this.RADIUSSettings = @__ctrl;
            @__ctrl.ID = "RADIUSSettings";
            ((System.Web.UI.IAttributeAccessor)(@__ctrl)).SetAttribute("style", "display: block;");
            System.Web.UI.LiteralControl __ctrl_v_radiusintro;
            __ctrl_v_radiusintro = this.__BuildControl__control314();
            // The same single IParserAccessor cast pattern as in the one-time-password div, so the
            // append order below is the render order.
            System.Web.UI.IParserAccessor __parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
            __parser.AddParsedSubObject(__ctrl_v_radiusintro);

            System.Web.UI.WebControls.TextBox __ctrl_v_radiususername;
            __ctrl_v_radiususername = this.__BuildControlRADIUSUserName();
            __parser.AddParsedSubObject(__ctrl_v_radiususername);

            System.Web.UI.LiteralControl __ctrl_v_radiusclosing;
            __ctrl_v_radiusclosing = this.__BuildControl__control315();
            __parser.AddParsedSubObject(__ctrl_v_radiusclosing);
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        56365,
                        856,
                        false});
            // Returns the finished div with its fieldset fully opened and closed inside it.
            return @__ctrl;
        }
        
        /// <summary>
        /// Whitespace-only literal (two line breaks and indentation) with no markup.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control316() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("\r\n\r\n                                ");
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        57221,
                        36,
                        true});
            return @__ctrl;
        }
        
        /// <summary>
        /// Opens the user ID section with the same structure as the RADIUS intro: a 900px fieldset,
        /// a legend, a padded div, an instruction and a bold caption with &amp;nbsp;. Fieldset and
        /// div stay open for the text box.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control317() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("\r\n                                    <fieldset style=\"width: 900px; height: 100%;\">\r\n                                    <legend>SecurID UserID</legend>\r\n                                        <div style=\"padding: 10px;\">\r\n                                            Please specify your SecurID UserID value below.\r\n                                            <br /><br />\r\n\t\t\t\t\t\t\t                <strong>SecurID UserID:</strong>&nbsp;\r\n                                                ");
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        57322,
                        487,
                        true});
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the user ID text box with the same settings as the RADIUS box: 200px wide, empty
        /// initial Text and a 100-character maxlength.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.WebControls.TextBox __BuildControlSecurIDUserID() {
            System.Web.UI.WebControls.TextBox @__ctrl;
            @__ctrl = new System.Web.UI.WebControls.TextBox();
            this.SecurIDUserID = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "SecurIDUserID";
            @__ctrl.Visible = true;
            System.Web.UI.WebControls.Unit __unit5 = new System.Web.UI.WebControls.Unit(200D, System.Web.UI.WebControls.UnitType.Pixel);
            @__ctrl.Width = __unit5;
            @__ctrl.Text = "";
            @__ctrl.MaxLength = 100;
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        57809,
                        115,
                        false});
            return @__ctrl;
        }
        
        /// <summary>
        /// Closes the inner div and fieldset opened by the user ID intro and ends with a &lt;br
        /// /&gt;.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control318() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("\r\n                                        </div>\r\n                                    </fieldset>\r\n                                    <br />\r\n                                ");
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        57924,
                        175,
                        true});
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the user ID section div, stores it in SecurIDSettings and appends intro, text box
        /// and closing literal in that order. Reordering them would render the box outside the
        /// fieldset.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.HtmlControls.HtmlGenericControl __BuildControlSecurIDSettings() {
            System.Web.UI.HtmlControls.HtmlGenericControl @__ctrl;
            @__ctrl = new System.Web.UI.HtmlControls.HtmlGenericControl("div");
            this.SecurIDSettings = @__ctrl;
            @__ctrl.ID = "SecurIDSettings";
            ((System.Web.UI.IAttributeAccessor)(@__ctrl)).SetAttribute("style", "display: block;");
            System.Web.UI.LiteralControl __ctrl_v_securidintro;
            __ctrl_v_securidintro = this.__BuildControl__control317();
            System.Web.UI.IParserAccessor __parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
            __parser.AddParsedSubObject(__ctrl_v_securidintro);

            System.Web.UI.WebControls.TextBox __ctrl_v_securiduserid;
            __ctrl_v_securiduserid = this.__BuildControlSecurIDUserID();
            __parser.AddParsedSubObject(__ctrl_v_securiduserid);

            System.Web.UI.LiteralControl __ctrl_v_securidclosing;
            __ctrl_v_securidclosing = this.__BuildControl__control318();
            __parser.AddParsedSubObject(__ctrl_v_securidclosing);
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        57257,
                        848,
                        false});
            return @__ctrl;
        }
        
        /// <summary>
        /// Whitespace-only literal with no markup.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control319() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("\r\n\r\n                                ");
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        58105,
                        36,
                        true});
            return @__ctrl;
        }
        
        /// <summary>
        /// Opens the next username section. It has the same fieldset, legend, padded div and bold
        /// caption as the previous sections and leaves the fieldset and div open for its text box.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control320() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("\r\n                                    <fieldset style=\"width: 900px; height: 100%;\">\r\n                                    <legend>AuthAnvil Username</legend>\r\n                                        <div style=\"padding: 10px;\">\r\n                                            Please specify your Auth Anvil Username value below.\r\n                                            <br /><br />\r\n\t\t\t\t\t\t\t                <strong>AuthAnvil Username:</strong>&nbsp;\r\n                                                ");
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        58208,
                        500,
                        true});
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds this section's username text box: 200px wide with a 100-character maxlength.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.WebControls.TextBox __BuildControlAuthAnvilUsername() {
            System.Web.UI.WebControls.TextBox @__ctrl;
            @__ctrl = new System.Web.UI.WebControls.TextBox();
            this.AuthAnvilUsername = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "AuthAnvilUsername";
            @__ctrl.Visible = true;
            System.Web.UI.WebControls.Unit __unit6 = new System.Web.UI.WebControls.Unit(200D, System.Web.UI.WebControls.UnitType.Pixel);
            @__ctrl.Width = __unit6;
            // MaxLength is set before Text here, the reverse of the RADIUS box. The two properties
            // are independent, so the order has no effect on the result.
            @__ctrl.MaxLength = 100;
            @__ctrl.Text = "";
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        58708,
                        118,
                        false});
            return @__ctrl;
        }
        
        /// <summary>
        /// Closes the div and fieldset opened by the preceding intro literal and adds a &lt;br
        /// /&gt;.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control321() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("\r\n                                        </div>\r\n                                    </fieldset>\r\n                                    <br />\r\n                                ");
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        58826,
                        175,
                        true});
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds this section's div, stores it in AuthAnvilSettings, starts it with display: block
        /// and appends intro, text box and closing literal in that order.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.HtmlControls.HtmlGenericControl __BuildControlAuthAnvilSettings() {
            System.Web.UI.HtmlControls.HtmlGenericControl @__ctrl;
            @__ctrl = new System.Web.UI.HtmlControls.HtmlGenericControl("div");
            this.AuthAnvilSettings = @__ctrl;
            @__ctrl.ID = "AuthAnvilSettings";
            ((System.Web.UI.IAttributeAccessor)(@__ctrl)).SetAttribute("style", "display: block;");
            System.Web.UI.LiteralControl __ctrl_v_authanvilintro;
            __ctrl_v_authanvilintro = this.__BuildControl__control320();
            System.Web.UI.IParserAccessor __parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
            __parser.AddParsedSubObject(__ctrl_v_authanvilintro);

            System.Web.UI.WebControls.TextBox __ctrl_v_authanvilusername;
            __ctrl_v_authanvilusername = this.__BuildControlAuthAnvilUsername();
            __parser.AddParsedSubObject(__ctrl_v_authanvilusername);

            System.Web.UI.LiteralControl __ctrl_v_authanvilclosing;
            __ctrl_v_authanvilclosing = this.__BuildControl__control321();
            __parser.AddParsedSubObject(__ctrl_v_authanvilclosing);
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        58141,
                        866,
                        false});
            return @__ctrl;
        }
        
        /// <summary>
        /// Whitespace-only literal with no markup.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control322() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("\r\n\r\n                                ");
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        59007,
                        36,
                        true});
            return @__ctrl;
        }
        
        /// <summary>
        /// Opens the next username section with the same open fieldset and div layout. Its caption
        /// text differs from the legend wording.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control323() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("\r\n                                    <fieldset style=\"width: 900px; height: 100%;\">\r\n                                    <legend>Duo Security Username</legend>\r\n                                        <div style=\"padding: 10px;\">\r\n                                            Please specify your Duo Security Username value below.\r\n                                            <br /><br />\r\n\t\t\t\t\t\t\t                <strong>Duo Username:</strong>&nbsp;\r\n                                                ");
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        59112,
                        499,
                        true});
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds this section's username text box with the same 200px width, 100-character
        /// maxlength and empty initial Text as the other username boxes.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.WebControls.TextBox __BuildControlDuoUsername() {
            System.Web.UI.WebControls.TextBox @__ctrl;
            @__ctrl = new System.Web.UI.WebControls.TextBox();
            this.DuoUsername = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "DuoUsername";
            @__ctrl.Visible = true;
            System.Web.UI.WebControls.Unit __unit7 = new System.Web.UI.WebControls.Unit(200D, System.Web.UI.WebControls.UnitType.Pixel);
            @__ctrl.Width = __unit7;
            @__ctrl.MaxLength = 100;
            @__ctrl.Text = "";
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        59611,
                        112,
                        false});
            return @__ctrl;
        }
        
        /// <summary>
        /// Closes the div and fieldset left open by the preceding intro and adds a &lt;br /&gt;.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control324() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("\r\n                                        </div>\r\n                                    </fieldset>\r\n                                    <br />\r\n                                ");
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        59723,
                        175,
                        true});
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds this section's div, stores it in DuoSecuritySettings, starts it with display:
        /// block and appends its three children in render order.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.HtmlControls.HtmlGenericControl __BuildControlDuoSecuritySettings() {
            System.Web.UI.HtmlControls.HtmlGenericControl @__ctrl;
            @__ctrl = new System.Web.UI.HtmlControls.HtmlGenericControl("div");
            this.DuoSecuritySettings = @__ctrl;
            @__ctrl.ID = "DuoSecuritySettings";
            ((System.Web.UI.IAttributeAccessor)(@__ctrl)).SetAttribute("style", "display: block;");
            System.Web.UI.LiteralControl __ctrl_v_duointro;
            __ctrl_v_duointro = this.__BuildControl__control323();
            System.Web.UI.IParserAccessor __parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
            __parser.AddParsedSubObject(__ctrl_v_duointro);

            System.Web.UI.WebControls.TextBox __ctrl_v_duousername;
            __ctrl_v_duousername = this.__BuildControlDuoUsername();
            __parser.AddParsedSubObject(__ctrl_v_duousername);

            System.Web.UI.LiteralControl __ctrl_v_duoclosing;
            __ctrl_v_duoclosing = this.__BuildControl__control324();
            __parser.AddParsedSubObject(__ctrl_v_duoclosing);
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        59043,
                        861,
                        false});
            return @__ctrl;
        }
        
        /// <summary>
        /// Whitespace-only literal of two line breaks and indentation.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control325() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("\r\n\r\n                                ");
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        59904,
                        36,
                        true});
            return @__ctrl;
        }
        
        /// <summary>
        /// Opens one more username section with the same 900px fieldset, legend, padded div and
        /// bold caption. It leaves the fieldset and inner div open, so whatever container appends
        /// it must follow it with the input and then a closing literal like the ones above.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control326() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("\r\n                                    <fieldset style=\"width: 900px; height: 100%;\">\r\n                                    <legend>SafeNet Username</legend>\r\n                                        <div style=\"padding: 10px;\">\r\n                                            Please specify your SafeNet Username value below.\r\n                                            <br /><br />\r\n\t\t\t\t\t\t\t                <strong>SafeNet Username:</strong>&nbsp;\r\n                                                ");
            this.__PageInspector_SetTraceData(new object[] {
                        @__ctrl,
                        null,
                        60005,
                        493,
                        true});
            return @__ctrl;
        }
    }
}
