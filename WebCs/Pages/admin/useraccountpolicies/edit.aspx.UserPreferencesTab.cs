/*
 * Builds the controls of the User Preferences tab of the user account policy edit page, then
 * starts the markup of the Password List Screen Options tab. Each item builder returns one
 * RadComboBoxItem, and a collection builder adds those items, in order, to the Items of the
 * authentication option combo box. The combo box, navigation menu and colour builders each store
 * their new control in a page field before configuring it. __BuildControlRadPageView1 then
 * interleaves HTML literals and input controls into one page view, and that order is the order in
 * which they render. Every builder passes its control to __PageInspector_SetTraceData just before
 * returning it.
 */
namespace ASP {
    
    
    public partial class admin_useraccountpolicies_edit_aspx : global::admin_useraccountpolicies_edit {
        
        /// <summary>
        /// Item for the authentication option list with Value "11". Like every item builder here,
        /// it calls ApplyStyleSheetSkin before setting Text and Value, so these explicit settings
        /// override any stylesheet-theme skin properties rather than being overwritten by them.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadComboBoxItem __BuildControl__control128() {
            Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadComboBoxItem();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "Manual AD and AuthAnvil Authentication";
            
            #line 232 "C:\code\Passwordstate\admin\useraccountpolicies\edit.aspx"
            // The Value string, not the Text, is what the combo box reports as the selected value
            // after a postback. The values in this list are not in list order (11, 13, 15, 17, 20,
            // 5, ...), so moving an item does not change the value it stands for.
            @__ctrl.Value = "11";
            
            #line default
            #line hidden
            // The last element of this array is false for every control builder in this file and
            // true only for the literal builders.
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, ((int)(21300)), ((int)(84)), false});
            return @__ctrl;
        }
        
        /// <summary>
        /// Item with Value "13", added to the list directly after the "11" item.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadComboBoxItem __BuildControl__control129() {
            Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadComboBoxItem();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "Manual AD and Duo Push Authentication";
            
            #line 234 "C:\code\Passwordstate\admin\useraccountpolicies\edit.aspx"
            @__ctrl.Value = "13";
            
            #line default
            #line hidden
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, ((int)(21430)), ((int)(83)), false});
            return @__ctrl;
        }
        
        /// <summary>
        /// Item with Value "15". It sits third in this visible run of manual items.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadComboBoxItem __BuildControl__control130() {
            Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadComboBoxItem();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "Manual AD and SafeNet Authentication";
            
            #line 236 "C:\code\Passwordstate\admin\useraccountpolicies\edit.aspx"
            @__ctrl.Value = "15";
            
            #line default
            #line hidden
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, ((int)(21559)), ((int)(82)), false});
            return @__ctrl;
        }
        
        /// <summary>
        /// Item with Value "17". This is the last of the odd-valued manual items shown here.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadComboBoxItem __BuildControl__control131() {
            Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadComboBoxItem();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "Manual AD and One-Time Password";
            
            #line 238 "C:\code\Passwordstate\admin\useraccountpolicies\edit.aspx"
            @__ctrl.Value = "17";
            
            #line default
            #line hidden
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, ((int)(21687)), ((int)(77)), false});
            return @__ctrl;
        }
        
        /// <summary>
        /// Item with Value "20". It is the last "Manual AD and ..." entry before the list switches
        /// to the single-method options.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadComboBoxItem __BuildControl__control132() {
            Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadComboBoxItem();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "Manual AD and RADIUS Authentication";
            
            #line 240 "C:\code\Passwordstate\admin\useraccountpolicies\edit.aspx"
            @__ctrl.Value = "20";
            
            #line default
            #line hidden
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, ((int)(21810)), ((int)(81)), false});
            return @__ctrl;
        }
        
        /// <summary>
        /// Item with Value "5". Its value is lower than any in the run above, which shows that
        /// display position and value are independent.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadComboBoxItem __BuildControl__control133() {
            Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadComboBoxItem();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "Google Authenticator";
            
            #line 242 "C:\code\Passwordstate\admin\useraccountpolicies\edit.aspx"
            @__ctrl.Value = "5";
            
            #line default
            #line hidden
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, ((int)(21937)), ((int)(65)), false});
            return @__ctrl;
        }
        
        /// <summary>
        /// Item with Value "6", shown directly after the "5" item.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadComboBoxItem __BuildControl__control134() {
            Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadComboBoxItem();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "RSA SecurID Authentication";
            
            #line 244 "C:\code\Passwordstate\admin\useraccountpolicies\edit.aspx"
            @__ctrl.Value = "6";
            
            #line default
            #line hidden
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, ((int)(22048)), ((int)(71)), false});
            return @__ctrl;
        }
        
        /// <summary>
        /// Item with Value "7".
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadComboBoxItem __BuildControl__control135() {
            Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadComboBoxItem();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "ScramblePad Authentication";
            
            #line 246 "C:\code\Passwordstate\admin\useraccountpolicies\edit.aspx"
            @__ctrl.Value = "7";
            
            #line default
            #line hidden
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, ((int)(22165)), ((int)(71)), false});
            return @__ctrl;
        }
        
        /// <summary>
        /// Item with Value "10".
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadComboBoxItem __BuildControl__control136() {
            Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadComboBoxItem();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "Email Temporary Pin Code";
            
            #line 248 "C:\code\Passwordstate\admin\useraccountpolicies\edit.aspx"
            @__ctrl.Value = "10";
            
            #line default
            #line hidden
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, ((int)(22282)), ((int)(70)), false});
            return @__ctrl;
        }
        
        /// <summary>
        /// Item with Value "12". Each plain method item here has a "Manual AD and" counterpart with
        /// a value one lower, as with 11 and 12.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadComboBoxItem __BuildControl__control137() {
            Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadComboBoxItem();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "AuthAnvil Authentication";
            
            #line 250 "C:\code\Passwordstate\admin\useraccountpolicies\edit.aspx"
            @__ctrl.Value = "12";
            
            #line default
            #line hidden
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, ((int)(22398)), ((int)(70)), false});
            return @__ctrl;
        }
        
        /// <summary>
        /// Item with Value "14". Its manual counterpart above carries "13".
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadComboBoxItem __BuildControl__control138() {
            Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadComboBoxItem();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "Duo Push Authentication";
            
            #line 252 "C:\code\Passwordstate\admin\useraccountpolicies\edit.aspx"
            @__ctrl.Value = "14";
            
            #line default
            #line hidden
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, ((int)(22514)), ((int)(69)), false});
            return @__ctrl;
        }
        
        /// <summary>
        /// Item with Value "16". Its manual counterpart above carries "15".
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadComboBoxItem __BuildControl__control139() {
            Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadComboBoxItem();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "SafeNet Authentication";
            
            #line 254 "C:\code\Passwordstate\admin\useraccountpolicies\edit.aspx"
            @__ctrl.Value = "16";
            
            #line default
            #line hidden
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, ((int)(22629)), ((int)(68)), false});
            return @__ctrl;
        }
        
        /// <summary>
        /// Item with Value "18". Its manual counterpart above carries "17".
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadComboBoxItem __BuildControl__control140() {
            Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadComboBoxItem();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "One-Time Password";
            
            #line 256 "C:\code\Passwordstate\admin\useraccountpolicies\edit.aspx"
            @__ctrl.Value = "18";
            
            #line default
            #line hidden
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, ((int)(22743)), ((int)(63)), false});
            return @__ctrl;
        }
        
        /// <summary>
        /// Item with Value "8".
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadComboBoxItem __BuildControl__control141() {
            Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadComboBoxItem();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "Separate Password";
            
            #line 258 "C:\code\Passwordstate\admin\useraccountpolicies\edit.aspx"
            @__ctrl.Value = "8";
            
            #line default
            #line hidden
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, ((int)(22852)), ((int)(62)), false});
            return @__ctrl;
        }
        
        /// <summary>
        /// Item with Value "19".
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadComboBoxItem __BuildControl__control142() {
            Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadComboBoxItem();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "SAML2 Authentication";
            
            #line 260 "C:\code\Passwordstate\admin\useraccountpolicies\edit.aspx"
            @__ctrl.Value = "19";
            
            #line default
            #line hidden
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, ((int)(22960)), ((int)(66)), false});
            return @__ctrl;
        }
        
        /// <summary>
        /// Item with Value "21". Its manual counterpart above carries "20". This is the last item
        /// added to the list.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadComboBoxItem __BuildControl__control143() {
            Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadComboBoxItem();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "RADIUS Authentication";
            
            #line 262 "C:\code\Passwordstate\admin\useraccountpolicies\edit.aspx"
            @__ctrl.Value = "21";
            
            #line default
            #line hidden
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, ((int)(23072)), ((int)(67)), false});
            return @__ctrl;
        }
        
        /// <summary>
        /// Fills the authentication option list with 24 items, calling the item builders from
        /// control120 to control143 in ascending order. The Add order is the display order in the
        /// drop-down. Adding a new option means writing a new item builder and inserting its Add
        /// call at the position where it should appear.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control119(Telerik.Web.UI.RadComboBoxItemCollection @__ctrl) {
            @__ctrl.Add(this.__BuildControl__control120());
            @__ctrl.Add(this.__BuildControl__control121());
            @__ctrl.Add(this.__BuildControl__control122());
            @__ctrl.Add(this.__BuildControl__control123());
            @__ctrl.Add(this.__BuildControl__control124());
            @__ctrl.Add(this.__BuildControl__control125());
            @__ctrl.Add(this.__BuildControl__control126());
            @__ctrl.Add(this.__BuildControl__control127());
            @__ctrl.Add(this.__BuildControl__control128());
            @__ctrl.Add(this.__BuildControl__control129());
            @__ctrl.Add(this.__BuildControl__control130());
            @__ctrl.Add(this.__BuildControl__control131());
            @__ctrl.Add(this.__BuildControl__control132());
            @__ctrl.Add(this.__BuildControl__control133());
            @__ctrl.Add(this.__BuildControl__control134());
            @__ctrl.Add(this.__BuildControl__control135());
            @__ctrl.Add(this.__BuildControl__control136());
            @__ctrl.Add(this.__BuildControl__control137());
            @__ctrl.Add(this.__BuildControl__control138());
            @__ctrl.Add(this.__BuildControl__control139());
            @__ctrl.Add(this.__BuildControl__control140());
            @__ctrl.Add(this.__BuildControl__control141());
            @__ctrl.Add(this.__BuildControl__control142());
            @__ctrl.Add(this.__BuildControl__control143());
        }
        
        /// <summary>
        /// Creates the authentication option combo box and fills it by passing its Items collection
        /// to the collection builder above.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadComboBox __BuildControlAuthenticationOption() {
            Telerik.Web.UI.RadComboBox @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadComboBox();
            // The page field is assigned before any property is set, so code that uses
            // AuthenticationOption sees this same instance with all the settings below.
            this.AuthenticationOption = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "AuthenticationOption";
            @__ctrl.Skin = "Metro";
            @__ctrl.Width = new System.Web.UI.WebControls.Unit(300D, System.Web.UI.WebControls.UnitType.Pixel);
            // With AutoPostBack true, changing the selection posts the page back at once. With
            // CausesValidation false, that postback does not run the page's validators, so a
            // half-filled form does not block it.
            @__ctrl.AutoPostBack = true;
            @__ctrl.CausesValidation = false;
            // MaxHeight caps the open drop-down at 220 pixels, so the 24 items scroll instead of
            // running down the page.
            @__ctrl.MaxHeight = new System.Web.UI.WebControls.Unit(220D, System.Web.UI.WebControls.UnitType.Pixel);
            // The items are added after the box is configured. Each item applies its own skin in
            // its builder.
            this.__BuildControl__control119(@__ctrl.Items);
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, ((int)(20073)), ((int)(3176)), false});
            return @__ctrl;
        }
        
        /// <summary>
        /// HTML that closes the table cell and row holding the authentication option box. It then
        /// opens the row for setting 8, the navigation menu type, and leaves its value cell open so
        /// the next control added renders inside it.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control144() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl();
            
            #line 286 "C:\code\Passwordstate\admin\useraccountpolicies\edit.aspx"
@__ctrl.Text = @"
                                </td>
                            </tr>                                               
                            <tr>
                                <td class=""alternateRow"" style=""text-align: center;"">8</td>
                                <td class=""alternateRow"">
                                    <div class=""SettingDescription"">Select which Navigation Menu type the users will use</div>
                                    <i>The Navigation Menu is the main menu system for accessing the various features and pages in Passwordstate</i>
                                </td>
                                <td class=""alternateRow"">
                                    ";
            
            #line default
            #line hidden
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, ((int)(23249)), ((int)(721)), true});
            return @__ctrl;
        }
        
        /// <summary>
        /// First navigation menu item, with the text "Ignore". Its Value is empty, unlike the
        /// one-letter values of the other two items.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadComboBoxItem __BuildControl__control146() {
            Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadComboBoxItem();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "Ignore";
            @__ctrl.Value = "";
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, ((int)(24213)), ((int)(50)), false});
            return @__ctrl;
        }
        
        /// <summary>
        /// Navigation menu item that posts the value "V".
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadComboBoxItem __BuildControl__control147() {
            Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadComboBoxItem();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "Vertical";
            @__ctrl.Value = "V";
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, ((int)(24309)), ((int)(53)), false});
            return @__ctrl;
        }
        
        /// <summary>
        /// Navigation menu item that posts the value "H".
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadComboBoxItem __BuildControl__control148() {
            Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadComboBoxItem();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "Horizontal";
            @__ctrl.Value = "H";
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, ((int)(24408)), ((int)(55)), false});
            return @__ctrl;
        }
        
        /// <summary>
        /// Adds the three navigation menu items in the order Ignore, Vertical, Horizontal. That is
        /// their display order.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control145(Telerik.Web.UI.RadComboBoxItemCollection @__ctrl) {
            @__ctrl.Add(this.__BuildControl__control146());
            @__ctrl.Add(this.__BuildControl__control147());
            @__ctrl.Add(this.__BuildControl__control148());
        }
        
        /// <summary>
        /// Creates the navigation menu type combo box with the same size, skin and postback
        /// settings as the authentication option box. The page field is set first, and the three
        /// items are loaded last.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadComboBox __BuildControlNavigationMenuType() {
            Telerik.Web.UI.RadComboBox @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadComboBox();
            this.NavigationMenuType = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "NavigationMenuType";
            @__ctrl.Skin = "Metro";
            @__ctrl.Width = new System.Web.UI.WebControls.Unit(300D, System.Web.UI.WebControls.UnitType.Pixel);
            // Like the authentication option box, this posts back on every change and skips
            // validation.
            @__ctrl.AutoPostBack = true;
            @__ctrl.CausesValidation = false;
            @__ctrl.MaxHeight = new System.Web.UI.WebControls.Unit(220D, System.Web.UI.WebControls.UnitType.Pixel);
            this.__BuildControl__control145(@__ctrl.Items);
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, ((int)(23970)), ((int)(603)), false});
            return @__ctrl;
        }
        
        /// <summary>
        /// Closes the navigation menu row and opens the row for setting 9, the base colour. Its
        /// value cell is left open for the BaseColor text box.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control149() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl();
            
            #line 347 "C:\code\Passwordstate\admin\useraccountpolicies\edit.aspx"
@__ctrl.Text = @"
                                </td>
                            </tr>  
                            <tr>
                                <td style=""text-align: center;"">9</td>
                                <td>
                                    <div class=""SettingDescription"">Specify the Base Color to be used throughout Passwordstate</div>
                                    <i>Specify color in HEX format i.e. #0080af</i>
                                </td>
                                <td>
                                    ";
            
            #line default
            #line hidden
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, ((int)(24573)), ((int)(554)), true});
            return @__ctrl;
        }
        
        /// <summary>
        /// Creates the base colour text box and stores it in the BaseColor field before configuring
        /// it.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.WebControls.TextBox __BuildControlBaseColor() {
            System.Web.UI.WebControls.TextBox @__ctrl;
            @__ctrl = new System.Web.UI.WebControls.TextBox();
            this.BaseColor = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "BaseColor";
            // The text box is 296 pixels wide, 4 less than the 300-pixel combo boxes. The
            // difference is likely there to offset the box's border and padding so the columns
            // line up.
            @__ctrl.Width = new System.Web.UI.WebControls.Unit(296D, System.Web.UI.WebControls.UnitType.Pixel);
            // Because AutoPostBack is true, editing the colour and leaving the box posts back
            // immediately without validation.
            @__ctrl.AutoPostBack = true;
            @__ctrl.CausesValidation = false;
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, ((int)(25127)), ((int)(116)), false});
            return @__ctrl;
        }
        
        /// <summary>
        /// Closes the base colour row and opens the row for setting 10, the page background colour.
        /// It leaves the value cell open for the BackgroundColor text box.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control150() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl();
            
            #line 361 "C:\code\Passwordstate\admin\useraccountpolicies\edit.aspx"
@__ctrl.Text = @"
                                </td>
                            </tr> 
                            <tr>
                                <td class=""alternateRow"" style=""text-align: center;"">10</td>
                                <td class=""alternateRow"">
                                    <div class=""SettingDescription"">Specify the Page Background Color</div>
                                    <i>Specify color in HEX format i.e. #ffffff. Note: It is recommended to use a white or light background color for improved readability</i>
                                </td>
                                <td class=""alternateRow"">
                                    ";
            
            #line default
            #line hidden
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, ((int)(25243)), ((int)(683)), true});
            return @__ctrl;
        }
        
        /// <summary>
        /// Creates the background colour text box with the same width and postback settings as
        /// BaseColor, and stores it in the BackgroundColor field.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.WebControls.TextBox __BuildControlBackgroundColor() {
            System.Web.UI.WebControls.TextBox @__ctrl;
            @__ctrl = new System.Web.UI.WebControls.TextBox();
            this.BackgroundColor = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "BackgroundColor";
            @__ctrl.Width = new System.Web.UI.WebControls.Unit(296D, System.Web.UI.WebControls.UnitType.Pixel);
            @__ctrl.AutoPostBack = true;
            @__ctrl.CausesValidation = false;
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, ((int)(25926)), ((int)(122)), false});
            return @__ctrl;
        }
        
        /// <summary>
        /// Closes the last row, the settings table and the tab's wrapping div. Any new setting row
        /// must be inserted before this literal in the page view, or it will render outside the
        /// table.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control151() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl();
            
            #line 379 "C:\code\Passwordstate\admin\useraccountpolicies\edit.aspx"
@__ctrl.Text = @"
                                </td>
                            </tr> 
                        </table>
                    </div>
                ";
            
            #line default
            #line hidden
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, ((int)(26048)), ((int)(155)), true});
            return @__ctrl;
        }
        
        /// <summary>
        /// Assembles the User Preferences tab. It creates the page view, stores it in RadPageView1,
        /// and adds 21 child objects through IParserAccessor.AddParsedSubObject.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadPageView __BuildControlRadPageView1() {
            Telerik.Web.UI.RadPageView @__ctrl;
            @__ctrl = new Telerik.Web.UI.RadPageView();
            this.RadPageView1 = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "RadPageView1";
            // The children alternate between a literal and an input control, starting and ending
            // with a literal. Each literal closes the previous table row and opens the next one,
            // leaving a value cell open for the control that follows. Reordering these calls would
            // put controls in the wrong cells or outside the table.
            System.Web.UI.LiteralControl __ctrl1;
            __ctrl1 = this.__BuildControl__control91();
            // AddParsedSubObject adds each object as a child control in call order. The page view
            // then renders its children in that same order.
            System.Web.UI.IParserAccessor __parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
            __parser.AddParsedSubObject(__ctrl1);
            Telerik.Web.UI.RadComboBox __ctrl2;
            __ctrl2 = this.__BuildControlPasswordVisibility();
            __parser.AddParsedSubObject(__ctrl2);
            System.Web.UI.LiteralControl __ctrl3;
            __ctrl3 = this.__BuildControl__control96();
            __parser.AddParsedSubObject(__ctrl3);
            Telerik.Web.UI.RadComboBox __ctrl4;
            __ctrl4 = this.__BuildControlAutoGeneratePasswords();
            __parser.AddParsedSubObject(__ctrl4);
            System.Web.UI.LiteralControl __ctrl5;
            __ctrl5 = this.__BuildControl__control101();
            __parser.AddParsedSubObject(__ctrl5);
            Telerik.Web.UI.RadComboBox __ctrl6;
            __ctrl6 = this.__BuildControlEnableSearchStickiness();
            __parser.AddParsedSubObject(__ctrl6);
            System.Web.UI.LiteralControl __ctrl7;
            __ctrl7 = this.__BuildControl__control106();
            __parser.AddParsedSubObject(__ctrl7);
            Telerik.Web.UI.RadComboBox __ctrl8;
            __ctrl8 = this.__BuildControlShowActionsToolbar();
            __parser.AddParsedSubObject(__ctrl8);
            System.Web.UI.LiteralControl __ctrl9;
            __ctrl9 = this.__BuildControl__control112();
            __parser.AddParsedSubObject(__ctrl9);
            Telerik.Web.UI.RadComboBox __ctrl10;
            __ctrl10 = this.__BuildControlClickToOpenNavMenu();
            __parser.AddParsedSubObject(__ctrl10);
            System.Web.UI.LiteralControl __ctrl11;
            __ctrl11 = this.__BuildControl__control117();
            __parser.AddParsedSubObject(__ctrl11);
            Telerik.Web.UI.RadComboBox __ctrl12;
            __ctrl12 = this.__BuildControlLocaleComboBox();
            __parser.AddParsedSubObject(__ctrl12);
            System.Web.UI.LiteralControl __ctrl13;
            __ctrl13 = this.__BuildControl__control118();
            __parser.AddParsedSubObject(__ctrl13);
            // The authentication option box is the seventh input control. It is followed by the
            // literal that starts the setting 8 row.
            Telerik.Web.UI.RadComboBox __ctrl14;
            __ctrl14 = this.__BuildControlAuthenticationOption();
            __parser.AddParsedSubObject(__ctrl14);
            System.Web.UI.LiteralControl __ctrl15;
            __ctrl15 = this.__BuildControl__control144();
            __parser.AddParsedSubObject(__ctrl15);
            // Settings 8, 9 and 10 follow in this order: the navigation menu box, then the base
            // colour box, then the background colour box. Each one comes after the literal that
            // opens its row.
            Telerik.Web.UI.RadComboBox __ctrl16;
            __ctrl16 = this.__BuildControlNavigationMenuType();
            __parser.AddParsedSubObject(__ctrl16);
            System.Web.UI.LiteralControl __ctrl17;
            __ctrl17 = this.__BuildControl__control149();
            __parser.AddParsedSubObject(__ctrl17);
            System.Web.UI.WebControls.TextBox __ctrl18;
            __ctrl18 = this.__BuildControlBaseColor();
            __parser.AddParsedSubObject(__ctrl18);
            System.Web.UI.LiteralControl __ctrl19;
            __ctrl19 = this.__BuildControl__control150();
            __parser.AddParsedSubObject(__ctrl19);
            System.Web.UI.WebControls.TextBox __ctrl20;
            __ctrl20 = this.__BuildControlBackgroundColor();
            __parser.AddParsedSubObject(__ctrl20);
            // This final literal closes the table and div that the first literal of this page view
            // opened.
            System.Web.UI.LiteralControl __ctrl21;
            __ctrl21 = this.__BuildControl__control151();
            __parser.AddParsedSubObject(__ctrl21);
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, ((int)(11712)), ((int)(14513)), false});
            return @__ctrl;
        }
        
        /// <summary>
        /// HTML comments that mark where the User Preferences tab ends and the Password List Screen
        /// Options tab begins.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control152() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl();
            
            #line 383 "C:\code\Passwordstate\admin\useraccountpolicies\edit.aspx"
@__ctrl.Text = @"
                <!-- End of User Preferences Tab -->

                <!-- Beginning of Password List Screen Options Tab -->
                ";
            
            #line default
            #line hidden
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, ((int)(26225)), ((int)(146)), true});
            return @__ctrl;
        }
        
        /// <summary>
        /// Opens the Password List Screen Options tab. It writes the padded div, the explanatory
        /// sentence, the three-column header row, and the start of the setting 11 row.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control153() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl();
            
            #line 392 "C:\code\Passwordstate\admin\useraccountpolicies\edit.aspx"
@__ctrl.Text = @"
                    <div style=""padding: 15px;"">
                        
                         Each of the options below relate to the settings the users sees when they click on the 'Screen Options' button for the Password List pages.<br /><br />

                        <table cellpadding=""0"" cellspacing=""0"" class=""mystyle"" style=""width: 100%;"">
                            <tr>
                                <td style=""width: 60px; text-align: center;"">Setting ID</td>
                                <td style=""width: 440px;"">Setting</td>
                                <td style=""width: 200px;"">Value</td>
                            </tr>
                            <tr>
                                <td style=""text-align: center;"">11</td>
                                <td>
                                    <div class=""SettingDescription"">Show the 'Header' row on all Passwords Grids</div>
                                    <i>This provides a name for each of the columns</i>
                                </td>
                                <td>
                                    ";
            
            #line default
            #line hidden
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, ((int)(26425)), ((int)(1132)), true});
            return @__ctrl;
        }
    }
}
