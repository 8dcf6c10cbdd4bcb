namespace ASP {
    /// <summary>
    /// admin_useraccountpolicies_edit_aspx class.
    /// </summary>
    /// <remarks>
    /// Auto-generated class.
    /// </remarks>
    public partial class admin_useraccountpolicies_edit_aspx : global::admin_useraccountpolicies_edit {
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control63() {
            global::Telerik.Web.UI.AjaxUpdatedControl @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.AjaxUpdatedControl();
            @__ctrl.ControlID = "StatisticsGraphStacked";
            
            
#line 6 "..\edit.aspx"
            
#line default
#line hidden
            
            return @__ctrl;
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control62(global::Telerik.Web.UI.AjaxUpdatedControlsCollection @__ctrl) {
            global::Telerik.Web.UI.AjaxUpdatedControl @__ctrl1 = __BuildControl__control63();
            @__ctrl.Add(@__ctrl1);
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.AjaxSetting __BuildControl__control61() {
            global::Telerik.Web.UI.AjaxSetting @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.AjaxSetting();
            @__ctrl.AjaxControlID = "StatisticsGraphStacked";
            this.__BuildControl__control62(@__ctrl.UpdatedControls);
            
            
#line 4 "..\edit.aspx"
            
#line default
#line hidden
            
            return @__ctrl;
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control66() {
            global::Telerik.Web.UI.AjaxUpdatedControl @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.AjaxUpdatedControl();
            @__ctrl.ControlID = "StatisticsGraphTheme";
            
            
#line 11 "..\edit.aspx"
            
#line default
#line hidden
            
            return @__ctrl;
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control65(global::Telerik.Web.UI.AjaxUpdatedControlsCollection @__ctrl) {
            global::Telerik.Web.UI.AjaxUpdatedControl @__ctrl1 = __BuildControl__control66();
            @__ctrl.Add(@__ctrl1);
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.AjaxSetting __BuildControl__control64() {
            global::Telerik.Web.UI.AjaxSetting @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.AjaxSetting();
            @__ctrl.AjaxControlID = "StatisticsGraphTheme";
            this.__BuildControl__control65(@__ctrl.UpdatedControls);
            
            
#line 9 "..\edit.aspx"
            
#line default
#line hidden
            
            return @__ctrl;
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control69() {
            global::Telerik.Web.UI.AjaxUpdatedControl @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.AjaxUpdatedControl();
            @__ctrl.ControlID = "SortHomeFolderGrids";
            
            
#line 16 "..\edit.aspx"
            
#line default
#line hidden
            
            return @__ctrl;
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control68(global::Telerik.Web.UI.AjaxUpdatedControlsCollection @__ctrl) {
            global::Telerik.Web.UI.AjaxUpdatedControl @__ctrl1 = __BuildControl__control69();
            @__ctrl.Add(@__ctrl1);
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.AjaxSetting __BuildControl__control67() {
            global::Telerik.Web.UI.AjaxSetting @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.AjaxSetting();
            @__ctrl.AjaxControlID = "SortHomeFolderGrids";
            this.__BuildControl__control68(@__ctrl.UpdatedControls);
            
            
#line 14 "..\edit.aspx"
            
#line default
#line hidden
            
            return @__ctrl;
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control72() {
            global::Telerik.Web.UI.AjaxUpdatedControl @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.AjaxUpdatedControl();
            @__ctrl.ControlID = "MobileHomePage";
            
            
#line 21 "..\edit.aspx"
            
#line default
#line hidden
            
            return @__ctrl;
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control71(global::Telerik.Web.UI.AjaxUpdatedControlsCollection @__ctrl) {
            global::Telerik.Web.UI.AjaxUpdatedControl @__ctrl1 = __BuildControl__control72();
            @__ctrl.Add(@__ctrl1);
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.AjaxSetting __BuildControl__control70() {
            global::Telerik.Web.UI.AjaxSetting @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.AjaxSetting();
            @__ctrl.AjaxControlID = "MobileHomePage";
            this.__BuildControl__control71(@__ctrl.UpdatedControls);
            
            
#line 19 "..\edit.aspx"
            
#line default
#line hidden
            
            return @__ctrl;
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control75() {
            global::Telerik.Web.UI.AjaxUpdatedControl @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.AjaxUpdatedControl();
            @__ctrl.ControlID = "MobileMaxRecords";
            
            
#line 26 "..\edit.aspx"
            
#line default
#line hidden
            
            return @__ctrl;
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control74(global::Telerik.Web.UI.AjaxUpdatedControlsCollection @__ctrl) {
            global::Telerik.Web.UI.AjaxUpdatedControl @__ctrl1 = __BuildControl__control75();
            @__ctrl.Add(@__ctrl1);
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.AjaxSetting __BuildControl__control73() {
            global::Telerik.Web.UI.AjaxSetting @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.AjaxSetting();
            @__ctrl.AjaxControlID = "MobileMaxRecords";
            this.__BuildControl__control74(@__ctrl.UpdatedControls);
            
            
#line 24 "..\edit.aspx"
            
#line default
#line hidden
            
            return @__ctrl;
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control9(global::Telerik.Web.UI.AjaxSettingsCollection @__ctrl) {
            global::Telerik.Web.UI.AjaxSetting @__ctrl1 = __BuildControl__control10();
            @__ctrl.Add(@__ctrl1);
            global::Telerik.Web.UI.AjaxSetting @__ctrl2 = __BuildControl__control13();
            @__ctrl.Add(@__ctrl2);
            global::Telerik.Web.UI.AjaxSetting @__ctrl3 = __BuildControl__control16();
            @__ctrl.Add(@__ctrl3);
            global::Telerik.Web.UI.AjaxSetting @__ctrl4 = __BuildControl__control19();
            @__ctrl.Add(@__ctrl4);
            global::Telerik.Web.UI.AjaxSetting @__ctrl5 = __BuildControl__control22();
            @__ctrl.Add(@__ctrl5);
            global::Telerik.Web.UI.AjaxSetting @__ctrl6 = __BuildControl__control25();
            @__ctrl.Add(@__ctrl6);
            global::Telerik.Web.UI.AjaxSetting @__ctrl7 = __BuildControl__control28();
            @__ctrl.Add(@__ctrl7);
            global::Telerik.Web.UI.AjaxSetting @__ctrl8 = __BuildControl__control31();
            @__ctrl.Add(@__ctrl8);
            global::Telerik.Web.UI.AjaxSetting @__ctrl9 = __BuildControl__control34();
            @__ctrl.Add(@__ctrl9);
            global::Telerik.Web.UI.AjaxSetting @__ctrl10 = __BuildControl__control37();
            @__ctrl.Add(@__ctrl10);
            global::Telerik.Web.UI.AjaxSetting @__ctrl11 = __BuildControl__control40();
            @__ctrl.Add(@__ctrl11);
            global::Telerik.Web.UI.AjaxSetting @__ctrl12 = __BuildControl__control43();
            @__ctrl.Add(@__ctrl12);
            global::Telerik.Web.UI.AjaxSetting @__ctrl13 = __BuildControl__control46();
            @__ctrl.Add(@__ctrl13);
            global::Telerik.Web.UI.AjaxSetting @__ctrl14 = __BuildControl__control49();
            @__ctrl.Add(@__ctrl14);
            global::Telerik.Web.UI.AjaxSetting @__ctrl15 = __BuildControl__control52();
            @__ctrl.Add(@__ctrl15);
            global::Telerik.Web.UI.AjaxSetting @__ctrl16 = __BuildControl__control55();
            @__ctrl.Add(@__ctrl16);
            global::Telerik.Web.UI.AjaxSetting @__ctrl17 = __BuildControl__control58();
            @__ctrl.Add(@__ctrl17);
            global::Telerik.Web.UI.AjaxSetting @__ctrl18 = __BuildControl__control61();
            @__ctrl.Add(@__ctrl18);
            global::Telerik.Web.UI.AjaxSetting @__ctrl19 = __BuildControl__control64();
            @__ctrl.Add(@__ctrl19);
            global::Telerik.Web.UI.AjaxSetting @__ctrl20 = __BuildControl__control67();
            @__ctrl.Add(@__ctrl20);
            global::Telerik.Web.UI.AjaxSetting @__ctrl21 = __BuildControl__control70();
            @__ctrl.Add(@__ctrl21);
            global::Telerik.Web.UI.AjaxSetting @__ctrl22 = __BuildControl__control73();
            @__ctrl.Add(@__ctrl22);
        }

        /// <summary>
        /// RadAjaxManager1 control.
        /// </summary>
        /// <remarks>
        /// Auto-generated field.
        /// To modify move field declaration from designer file to code-behind file.
        /// </remarks>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadAjaxManager __BuildControlRadAjaxManager1() {
            global::Telerik.Web.UI.RadAjaxManager @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadAjaxManager();
            
            this.RadAjaxManager1 = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "RadAjaxManager1";
            ((global::System.Web.UI.IAttributeAccessor)(@__ctrl)).SetAttribute("AsyncPostBackTimeout", "3600");
            this.__BuildControl__control9(@__ctrl.AjaxSettings);
            
            
#line 2 "..\edit.aspx"
            this.__PageInspector_SetTraceData(((object)(@__ctrl)), null, 2274, 6276, false);
            
#line default
#line hidden
            
            return @__ctrl;
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl __BuildControl__control76() {
            global::System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new global::System.Web.UI.LiteralControl(@"
    <div id=""outerPageContainer"" class=""outerPageContainer"">
        ");
            
            
#line 34 "..\edit.aspx"
            this.__PageInspector_SetTraceData(((object)(@__ctrl)), null, 8550, 72, true);
            
#line default
#line hidden
            
            return @__ctrl;
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl __BuildControl__control77() {
            global::System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new global::System.Web.UI.LiteralControl(@"
        <div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: visible;"">
        <div id=""paddingContainer"" class=""paddingContainer"">
         <div class=""title"">");
            
            
#line 40 "..\edit.aspx"
            this.__PageInspector_SetTraceData(((object)(@__ctrl)), null, 8746, 185, true);
            
#line default
#line hidden
            
            return @__ctrl;
        }

        /// <summary>
        /// Image2 control.
        /// </summary>
        /// <remarks>
        /// Auto-generated field.
        /// To modify move field declaration from designer file to code-behind file.
        /// </remarks>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.Image __BuildControlImage2() {
            global::System.Web.UI.WebControls.Image @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.Image();
            
            this.Image2 = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "Image2";
            @__ctrl.ImageUrl = "~/images/black-user-account-policies-16.png";
            @__ctrl.ImageAlign = global::System.Web.UI.WebControls.ImageAlign.Baseline;
            @__ctrl.Attributes.Add("style", "margin-right: 7px;");
            
            
#line 44 "..\edit.aspx"
            this.__PageInspector_SetTraceData(((object)(@__ctrl)), null, 8931, 144, false);
            
#line default
#line hidden
            
            return @__ctrl;
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl __BuildControl__control78() {
            global::System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new global::System.Web.UI.LiteralControl(@"Edit User Account Policy</div> 
         <div class=""line"" style=""width: 250px;""></div>  
        <table>
             <tr>
                <td>Please update the settings on each of the Tabs below as appropriate, then click on the 'Save' button.<br /><br />
                </td>
            </tr>
                <tr><td style=""padding-left: 3px;"">

                    <fieldset class=""fieldset1"" style=""width: 550px; padding-top: 10px;"">
                    <legend>Policy Details</legend>
                    <table cellpadding=""0"" cellspacing=""0"">
                        <tr>
                            <td style=""height: 35px; width: 135px;"">");
            
            
#line 49 "..\edit.aspx"
            this.__PageInspector_SetTraceData(((object)(@__ctrl)), null, 9075, 663, true);
            
#line default
#line hidden
            
            return @__ctrl;
        }

        /// <summary>
        /// Label1 control.
        /// </summary>
        /// <remarks>
        /// Auto-generated field.
        /// To modify move field declaration from designer file to code-behind file.
        /// </remarks>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.Label __BuildControlLabel1() {
            global::System.Web.UI.WebControls.Label @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.Label();
            
            this.Label1 = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "Label1";
            @__ctrl.Text = "PolicyName";
            
            
#line 55 "..\edit.aspx"
            this.__PageInspector_SetTraceData(((object)(@__ctrl)), null, 9738, 68, false);
            
#line default
#line hidden
            
            return @__ctrl;
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl __BuildControl__control79() {
            global::System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new global::System.Web.UI.LiteralControl(@"<span class=""requiredField"">*</span>
                            </td>
                            <td style=""height: 35px;"">");
            
            
#line 59 "..\edit.aspx"
            this.__PageInspector_SetTraceData(((object)(@__ctrl)), null, 9806, 127, true);
            
#line default
#line hidden
            
            return @__ctrl;
        }

        /// <summary>
        /// PolicyName control.
        /// </summary>
        /// <remarks>
        /// Auto-generated field.
        /// To modify move field declaration from designer file to code-behind file.
        /// </remarks>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.TextBox __BuildControlPolicyName() {
            global::System.Web.UI.WebControls.TextBox @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.TextBox();
            
            this.PolicyName = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "PolicyName";
            @__ctrl.Width = new global::System.Web.UI.WebControls.Unit(400D, global::System.Web.UI.WebControls.UnitType.Pixel);
            @__ctrl.MaxLength = 50;
            
            
#line 60 "..\edit.aspx"
            this.__PageInspector_SetTraceData(((object)(@__ctrl)), null, 9933, 87, false);
            
#line default
#line hidden
            
            return @__ctrl;
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl __BuildControl__control80() {
            global::System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new global::System.Web.UI.LiteralControl(@"
                            </td>
                        </tr>
                        <tr>
                            <td style=""height: 35px; width: 135px;"">");
            
            
#line 62 "..\edit.aspx"
            this.__PageInspector_SetTraceData(((object)(@__ctrl)), null, 10020, 166, true);
            
#line default
#line hidden
            
            return @__ctrl;
        }

        /// <summary>
        /// Label3 control.
        /// </summary>
        /// <remarks>
        /// Auto-generated field.
        /// To modify move field declaration from designer file to code-behind file.
        /// </remarks>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.Label __BuildControlLabel3() {
            global::System.Web.UI.WebControls.Label @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.Label();
            
            this.Label3 = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "Label3";
            @__ctrl.Text = "Policy Description";
            
            
#line 68 "..\edit.aspx"
            this.__PageInspector_SetTraceData(((object)(@__ctrl)), null, 10186, 76, false);
            
#line default
#line hidden
            
            return @__ctrl;
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl __BuildControl__control81() {
            global::System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new global::System.Web.UI.LiteralControl(@"<span class=""requiredField"">*</span>
                            </td>
                            <td style=""height: 35px;"">");
            
            
#line 72 "..\edit.aspx"
            this.__PageInspector_SetTraceData(((object)(@__ctrl)), null, 10262, 127, true);
            
#line default
#line hidden
            
            return @__ctrl;
        }

        /// <summary>
        /// PolicyDescription control.
        /// </summary>
        /// <remarks>
        /// Auto-generated field.
        /// To modify move field declaration from designer file to code-behind file.
        /// </remarks>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.TextBox __BuildControlPolicyDescription() {
            global::System.Web.UI.WebControls.TextBox @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.TextBox();
            
            this.PolicyDescription = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "PolicyDescription";
            @__ctrl.Width = new global::System.Web.UI.WebControls.Unit(400D, global::System.Web.UI.WebControls.UnitType.Pixel);
            @__ctrl.MaxLength = 100;
            
            
#line 73 "..\edit.aspx"
            this.__PageInspector_SetTraceData(((object)(@__ctrl)), null, 10389, 95, false);
            
#line default
#line hidden
            
            return @__ctrl;
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl __BuildControl__control82() {
            global::System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new global::System.Web.UI.LiteralControl(@"
                            </td>
                        </tr>
                    </table>
                    </fieldset>
                    <br />

                 ");
            
            
#line 76 "..\edit.aspx"
            this.__PageInspector_SetTraceData(((object)(@__ctrl)), null, 10484, 178, true);
            
#line default
#line hidden
            
            return @__ctrl;
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadTab __BuildControl__control84() {
            global::Telerik.Web.UI.RadTab @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadTab();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "User Preferences";
            
            
#line 84 "..\edit.aspx"
            this.__PageInspector_SetTraceData(((object)(@__ctrl)), null, 10894, 57, false);
            
#line default
#line hidden
            
            return @__ctrl;
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadTab __BuildControl__control85() {
            global::Telerik.Web.UI.RadTab @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadTab();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "Password List Screen Options";
            
            
#line 85 "..\edit.aspx"
            this.__PageInspector_SetTraceData(((object)(@__ctrl)), null, 10977, 69, false);
            
#line default
#line hidden
            
            return @__ctrl;
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadTab __BuildControl__control86() {
            global::Telerik.Web.UI.RadTab @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadTab();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "Home Page and Folder Screen Options";
            
            
#line 86 "..\edit.aspx"
            this.__PageInspector_SetTraceData(((object)(@__ctrl)), null, 11072, 76, false);
            
#line default
#line hidden
            
            return @__ctrl;
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadTab __BuildControl__control87() {
            global::Telerik.Web.UI.RadTab @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadTab();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "Mobile Access Options";
            
            
#line 87 "..\edit.aspx"
            this.__PageInspector_SetTraceData(((object)(@__ctrl)), null, 11174, 62, false);
            
#line default
#line hidden
            
            return @__ctrl;
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadTab __BuildControl__control88() {
            global::Telerik.Web.UI.RadTab @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadTab();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "Password List Options";
            
            
#line 88 "..\edit.aspx"
            this.__PageInspector_SetTraceData(((object)(@__ctrl)), null, 11262, 62, false);
            
#line default
#line hidden
            
            return @__ctrl;
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control83(global::Telerik.Web.UI.RadTabCollection @__ctrl) {
            global::Telerik.Web.UI.RadTab @__ctrl1 = __BuildControl__control84();
            @__ctrl.Add(@__ctrl1);
            global::Telerik.Web.UI.RadTab @__ctrl2 = __BuildControl__control85();
            @__ctrl.Add(@__ctrl2);
            global::Telerik.Web.UI.RadTab @__ctrl3 = __BuildControl__control86();
            @__ctrl.Add(@__ctrl3);
            global::Telerik.Web.UI.RadTab @__ctrl4 = __BuildControl__control87();
            @__ctrl.Add(@__ctrl4);
            global::Telerik.Web.UI.RadTab @__ctrl5 = __BuildControl__control88();
            @__ctrl.Add(@__ctrl5);
        }

        /// <summary>
        /// RadTabStrip1 control.
        /// </summary>
        /// <remarks>
        /// Auto-generated field.
        /// To modify move field declaration from designer file to code-behind file.
        /// </remarks>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadTabStrip __BuildControlRadTabStrip1() {
            global::Telerik.Web.UI.RadTabStrip @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadTabStrip();
            
            this.RadTabStrip1 = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "RadTabStrip1";
            @__ctrl.Orientation = global::Telerik.Web.UI.TabStripOrientation.HorizontalTop;
            @__ctrl.Width = new global::System.Web.UI.WebControls.Unit(987D, global::System.Web.UI.WebControls.UnitType.Pixel);
            @__ctrl.SelectedIndex = 0;
            @__ctrl.MultiPageID = "RadMultiPage1";
            @__ctrl.Skin = "Metro";
            @__ctrl.CausesValidation = false;
            this.__BuildControl__control83(@__ctrl.Tabs);
            
            
#line 83 "..\edit.aspx"
            this.__PageInspector_SetTraceData(((object)(@__ctrl)), null, 10662, 731, false);
            
#line default
#line hidden
            
            return @__ctrl;
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl __BuildControl__control89() {
            global::System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new global::System.Web.UI.LiteralControl(@"
                <!-- no spaces between the tabstrip and multipage, in order to remove unnecessary whitespace -->
                ");
            
            
#line 93 "..\edit.aspx"
            this.__PageInspector_SetTraceData(((object)(@__ctrl)), null, 11393, 132, true);
            
#line default
#line hidden
            
            return @__ctrl;
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl __BuildControl__control90() {
            global::System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new global::System.Web.UI.LiteralControl(@"

                <!-- Beginning of User Preferences Tab -->
                ");
            
            
#line 103 "..\edit.aspx"
            this.__PageInspector_SetTraceData(((object)(@__ctrl)), null, 11632, 80, true);
            
#line default
#line hidden
            
            return @__ctrl;
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl __BuildControl__control91() {
            global::System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new global::System.Web.UI.LiteralControl(@"
                    <div style=""padding: 15px;"">
                        
                        Each of the options below relate to the settings the users sees on their Preferences screen.<br /><br />

                        <table cellpadding=""0"" cellspacing=""0"" class=""mystyle"" style=""width: 100%;"">
                            <tr>
                                <td style=""width: 60px; text-align: center;"">Setting ID</td>
                                <td style=""width: 440px;"">Setting</td>
                                <td style=""width: 200px;"">Value</td>
                            </tr>
                            <tr>
                                <td style=""text-align: center;"">1</td>
                                <td>
                                    <div class=""SettingDescription"">Mask Password Visibility on Add/View/Edit Pages</div>
                                    <i>Whether to Mask or Show passwords by default on Add/View/Edit pages</i>
                                </td>
                                <td>
                                    ");
            
            
#line 106 "..\edit.aspx"
            this.__PageInspector_SetTraceData(((object)(@__ctrl)), null, 11766, 1109, true);
            
#line default
#line hidden
            
            return @__ctrl;
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadComboBoxItem __BuildControl__control93() {
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadComboBoxItem();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "Ignore";
            @__ctrl.Value = "";
            
            
#line 113 "..\edit.aspx"
            this.__PageInspector_SetTraceData(((object)(@__ctrl)), null, 13118, 50, false);
            
#line default
#line hidden
            
            return @__ctrl;
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadComboBoxItem __BuildControl__control94() {
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadComboBoxItem();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "False";
            @__ctrl.Value = "True";
            
            
#line 114 "..\edit.aspx"
            this.__PageInspector_SetTraceData(((object)(@__ctrl)), null, 13214, 53, false);
            
#line default
#line hidden
            
            return @__ctrl;
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadComboBoxItem __BuildControl__control95() {
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadComboBoxItem();
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.Text = "True";
            @__ctrl.Value = "False";
            
            
#line 115 "..\edit.aspx"
            this.__PageInspector_SetTraceData(((object)(@__ctrl)), null, 13313, 53, false);
            
#line default
#line hidden
            
            return @__ctrl;
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control92(global::Telerik.Web.UI.RadComboBoxItemCollection @__ctrl) {
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl1 = __BuildControl__control93();
            @__ctrl.Add(@__ctrl1);
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl2 = __BuildControl__control94();
            @__ctrl.Add(@__ctrl2);
            global::Telerik.Web.UI.RadComboBoxItem @__ctrl3 = __BuildControl__control95();
            @__ctrl.Add(@__ctrl3);
        }

        /// <summary>
        /// PasswordVisibility control.
        /// </summary>
        /// <remarks>
        /// Auto-generated field.
        /// To modify move field declaration from designer file to code-behind file.
        /// </remarks>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadComboBox __BuildControlPasswordVisibility() {
            global::Telerik.Web.UI.RadComboBox @__ctrl;
            @__ctrl = new global::Telerik.Web.UI.RadComboBox();
            
            this.PasswordVisibility = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "PasswordVisibility";
            @__ctrl.Skin = "Metro";
            @__ctrl.Width = new global::System.Web.UI.WebControls.Unit(300D, global::System.Web.UI.WebControls.UnitType.Pixel);
            @__ctrl.AutoPostBack = true;
            @__ctrl.CausesValidation = false;
            @__ctrl.MaxHeight = new global::System.Web.UI.WebControls.Unit(220D, global::System.Web.UI.WebControls.UnitType.Pixel);
            this.__BuildControl__control92(@__ctrl.Items);
            
            
#line 111 "..\edit.aspx"
            this.__PageInspector_SetTraceData(((object)(@__ctrl)), null, 12875, 601, false);
            
#line default
#line hidden
            
            return @__ctrl;
        }
    }
}
