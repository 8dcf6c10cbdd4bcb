/*
 * Builds part of the add-password page's server control tree: the ajax rules for a RadAjaxManager,
 * the page's opening container markup and title, a code block that writes the target list name,
 * and a six-tab RadTabStrip. The builders nest. Each AjaxSetting builder names the control that
 * starts the request, then passes its own UpdatedControls collection to a filler, which adds one
 * AjaxUpdatedControl per refreshed ID. __BuildControl__control11 collects 41 such settings into
 * the manager. Builders that store a page field assign it first. Builders that call
 * ApplyStyleSheetSkin do so before any other property, so the explicit values set afterwards take
 * precedence over the skin. Each builder returns the finished control to its caller, which decides
 * where it sits in the tree.
 */
namespace ASP {
    public partial class passwords_shared_addpassword_aspx : passwords_shared_addpassword {
        
        /// <summary>
        /// Describes one control to refresh, LinkADAccountsButton. Inline render mode makes the
        /// wrapping update panel render as a span rather than a div, so the refreshed control stays
        /// in the flow of the surrounding line. Every AjaxUpdatedControl in this class uses Inline.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control147() {
            Telerik.Web.UI.AjaxUpdatedControl __ctrl;
            Telerik.Web.UI.AjaxUpdatedControl __parser = new Telerik.Web.UI.AjaxUpdatedControl();
            __ctrl = __parser;
            __parser.ControlID = "LinkADAccountsButton";
            __parser.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline;
            return __ctrl;
        }
        
        /// <summary>
        /// Adds LinkADAccountsButton as the only updated control of its own rule. An ajax request
        /// started by the button therefore refreshes just the button. The collection belongs to the
        /// setting that passed it in, so the item lands directly in that setting.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control146(Telerik.Web.UI.AjaxUpdatedControlsCollection __ctrl) {
            Telerik.Web.UI.AjaxUpdatedControl @__ctrl0;
            @__ctrl0 = this.__BuildControl__control147();
            __ctrl.Add(@__ctrl0);
        }
        
        /// <summary>
        /// Builds the rule whose initiator is LinkADAccountsButton. AjaxControlID has to match the
        /// ID of a control on the page. The updated list is filled through the collection owned by
        /// this new setting, so the setting is already complete when it is returned. It is added at
        /// index 34 in __BuildControl__control11.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.AjaxSetting __BuildControl__control145() {
            Telerik.Web.UI.AjaxSetting __ctrl;
            Telerik.Web.UI.AjaxSetting __parser = new Telerik.Web.UI.AjaxSetting();
            __ctrl = __parser;
            __parser.AjaxControlID = "LinkADAccountsButton";
            this.__BuildControl__control146(__parser.UpdatedControls);
            return __ctrl;
        }
        
        /// <summary>
        /// Same shape as the LinkADAccountsButton item, with CheckADAccountExistsButton as the
        /// refreshed control.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control150() {
            Telerik.Web.UI.AjaxUpdatedControl __ctrl;
            Telerik.Web.UI.AjaxUpdatedControl __parser = new Telerik.Web.UI.AjaxUpdatedControl();
            __ctrl = __parser;
            __parser.ControlID = "CheckADAccountExistsButton";
            __parser.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline;
            return __ctrl;
        }
        
        /// <summary>
        /// Makes CheckADAccountExistsButton its own sole updated control, so the button refreshes
        /// itself after its own ajax request and nothing else changes.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control149(Telerik.Web.UI.AjaxUpdatedControlsCollection __ctrl) {
            Telerik.Web.UI.AjaxUpdatedControl @__ctrl0;
            @__ctrl0 = this.__BuildControl__control150();
            __ctrl.Add(@__ctrl0);
        }
        
        /// <summary>
        /// Rule started by CheckADAccountExistsButton. It is the 36th rule added, at index 35.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.AjaxSetting __BuildControl__control148() {
            Telerik.Web.UI.AjaxSetting __ctrl;
            Telerik.Web.UI.AjaxSetting __parser = new Telerik.Web.UI.AjaxSetting();
            __ctrl = __parser;
            __parser.AjaxControlID = "CheckADAccountExistsButton";
            this.__BuildControl__control149(__parser.UpdatedControls);
            return __ctrl;
        }
        
        /// <summary>
        /// First of three controls refreshed when Password starts an ajax request. The filler below
        /// adds them in this order: ConfirmPassword, BadPasswordImage, StrengthStatus.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control153() {
            Telerik.Web.UI.AjaxUpdatedControl __ctrl;
            Telerik.Web.UI.AjaxUpdatedControl __parser = new Telerik.Web.UI.AjaxUpdatedControl();
            __ctrl = __parser;
            __parser.ControlID = "ConfirmPassword";
            __parser.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline;
            return __ctrl;
        }
        
        /// <summary>
        /// BadPasswordImage is the second entry in the Password rule's updated list.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control154() {
            Telerik.Web.UI.AjaxUpdatedControl __ctrl;
            Telerik.Web.UI.AjaxUpdatedControl __parser = new Telerik.Web.UI.AjaxUpdatedControl();
            __ctrl = __parser;
            __parser.ControlID = "BadPasswordImage";
            __parser.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline;
            return __ctrl;
        }
        
        /// <summary>
        /// StrengthStatus is the third and last entry in the Password rule's updated list.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control155() {
            Telerik.Web.UI.AjaxUpdatedControl __ctrl;
            Telerik.Web.UI.AjaxUpdatedControl __parser = new Telerik.Web.UI.AjaxUpdatedControl();
            __ctrl = __parser;
            __parser.ControlID = "StrengthStatus";
            __parser.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline;
            return __ctrl;
        }
        
        /// <summary>
        /// Adds three updated controls to the Password rule, in a fixed order. Unlike the button
        /// rules, the initiator is not in its own list. A request from Password refreshes the
        /// confirmation field and the two indicator controls, but not Password itself.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control152(Telerik.Web.UI.AjaxUpdatedControlsCollection __ctrl) {
            Telerik.Web.UI.AjaxUpdatedControl @__ctrl0;
            @__ctrl0 = this.__BuildControl__control153();
            __ctrl.Add(@__ctrl0);
            Telerik.Web.UI.AjaxUpdatedControl @__ctrl1;
            @__ctrl1 = this.__BuildControl__control154();
            __ctrl.Add(@__ctrl1);
            Telerik.Web.UI.AjaxUpdatedControl @__ctrl2;
            @__ctrl2 = this.__BuildControl__control155();
            __ctrl.Add(@__ctrl2);
        }
        
        /// <summary>
        /// Rule started by the Password control. Password is absent from this rule's
        /// UpdatedControls, so this rule does not send changes to Password back to the browser. It
        /// sits at index 36.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.AjaxSetting __BuildControl__control151() {
            Telerik.Web.UI.AjaxSetting __ctrl;
            Telerik.Web.UI.AjaxSetting __parser = new Telerik.Web.UI.AjaxSetting();
            __ctrl = __parser;
            __parser.AjaxControlID = "Password";
            this.__BuildControl__control152(__parser.UpdatedControls);
            return __ctrl;
        }
        
        /// <summary>
        /// The ID is kept exactly as written, including its trailing x. It has to match the page
        /// control's ID character for character.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control158() {
            Telerik.Web.UI.AjaxUpdatedControl __ctrl;
            Telerik.Web.UI.AjaxUpdatedControl __parser = new Telerik.Web.UI.AjaxUpdatedControl();
            __ctrl = __parser;
            __parser.ControlID = "bottomPositionDivx";
            __parser.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline;
            return __ctrl;
        }
        
        /// <summary>
        /// Single-item filler. The only control the ImageComboBox rule refreshes is
        /// bottomPositionDivx.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control157(Telerik.Web.UI.AjaxUpdatedControlsCollection __ctrl) {
            Telerik.Web.UI.AjaxUpdatedControl @__ctrl0;
            @__ctrl0 = this.__BuildControl__control158();
            __ctrl.Add(@__ctrl0);
        }
        
        /// <summary>
        /// Rule started by ImageComboBox. An ajax request from it refreshes bottomPositionDivx and
        /// no other control. It is added at index 37.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.AjaxSetting __BuildControl__control156() {
            Telerik.Web.UI.AjaxSetting __ctrl;
            Telerik.Web.UI.AjaxSetting __parser = new Telerik.Web.UI.AjaxSetting();
            __ctrl = __parser;
            __parser.AjaxControlID = "ImageComboBox";
            this.__BuildControl__control157(__parser.UpdatedControls);
            return __ctrl;
        }
        
        /// <summary>
        /// ValidationScripts is both the initiator of its rule and the first control that rule
        /// refreshes.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control161() {
            Telerik.Web.UI.AjaxUpdatedControl __ctrl;
            Telerik.Web.UI.AjaxUpdatedControl __parser = new Telerik.Web.UI.AjaxUpdatedControl();
            __ctrl = __parser;
            __parser.ControlID = "ValidationScripts";
            __parser.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline;
            return __ctrl;
        }
        
        /// <summary>
        /// Second item of the ValidationScripts rule, refreshed in the same request as
        /// ValidationScripts.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control162() {
            Telerik.Web.UI.AjaxUpdatedControl __ctrl;
            Telerik.Web.UI.AjaxUpdatedControl __parser = new Telerik.Web.UI.AjaxUpdatedControl();
            __ctrl = __parser;
            __parser.ControlID = "Val_HourRadComboBox";
            __parser.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline;
            return __ctrl;
        }
        
        /// <summary>
        /// Third item of the ValidationScripts rule.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control163() {
            Telerik.Web.UI.AjaxUpdatedControl __ctrl;
            Telerik.Web.UI.AjaxUpdatedControl __parser = new Telerik.Web.UI.AjaxUpdatedControl();
            __ctrl = __parser;
            __parser.ControlID = "Val_MinuteRadComboBox";
            __parser.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline;
            return __ctrl;
        }
        
        /// <summary>
        /// Adds ValidationScripts, Val_HourRadComboBox and Val_MinuteRadComboBox in that order. One
        /// ajax request from ValidationScripts therefore refreshes itself and both combo boxes
        /// together.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control160(Telerik.Web.UI.AjaxUpdatedControlsCollection __ctrl) {
            Telerik.Web.UI.AjaxUpdatedControl @__ctrl0;
            @__ctrl0 = this.__BuildControl__control161();
            __ctrl.Add(@__ctrl0);
            Telerik.Web.UI.AjaxUpdatedControl @__ctrl1;
            @__ctrl1 = this.__BuildControl__control162();
            __ctrl.Add(@__ctrl1);
            Telerik.Web.UI.AjaxUpdatedControl @__ctrl2;
            @__ctrl2 = this.__BuildControl__control163();
            __ctrl.Add(@__ctrl2);
        }
        
        /// <summary>
        /// Rule started by ValidationScripts, the 39th of 41 (index 38).
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.AjaxSetting __BuildControl__control159() {
            Telerik.Web.UI.AjaxSetting __ctrl;
            Telerik.Web.UI.AjaxSetting __parser = new Telerik.Web.UI.AjaxSetting();
            __ctrl = __parser;
            __parser.AjaxControlID = "ValidationScripts";
            this.__BuildControl__control160(__parser.UpdatedControls);
            return __ctrl;
        }
        
        /// <summary>
        /// Scripts is refreshed by its own rule, the same self-refresh pattern as the two buttons.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control166() {
            Telerik.Web.UI.AjaxUpdatedControl __ctrl;
            Telerik.Web.UI.AjaxUpdatedControl __parser = new Telerik.Web.UI.AjaxUpdatedControl();
            __ctrl = __parser;
            __parser.ControlID = "Scripts";
            __parser.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline;
            return __ctrl;
        }
        
        /// <summary>
        /// Puts Scripts as the single updated control of the rule it initiates.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control165(Telerik.Web.UI.AjaxUpdatedControlsCollection __ctrl) {
            Telerik.Web.UI.AjaxUpdatedControl @__ctrl0;
            @__ctrl0 = this.__BuildControl__control166();
            __ctrl.Add(@__ctrl0);
        }
        
        /// <summary>
        /// Rule started by Scripts, at index 39.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.AjaxSetting __BuildControl__control164() {
            Telerik.Web.UI.AjaxSetting __ctrl;
            Telerik.Web.UI.AjaxSetting __parser = new Telerik.Web.UI.AjaxSetting();
            __ctrl = __parser;
            __parser.AjaxControlID = "Scripts";
            this.__BuildControl__control165(__parser.UpdatedControls);
            return __ctrl;
        }
        
        /// <summary>
        /// ResetNotification is refreshed when PasswordResetEnabled starts an ajax request.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.AjaxUpdatedControl __BuildControl__control169() {
            Telerik.Web.UI.AjaxUpdatedControl __ctrl;
            Telerik.Web.UI.AjaxUpdatedControl __parser = new Telerik.Web.UI.AjaxUpdatedControl();
            __ctrl = __parser;
            __parser.ControlID = "ResetNotification";
            __parser.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline;
            return __ctrl;
        }
        
        /// <summary>
        /// The PasswordResetEnabled rule refreshes only ResetNotification. The initiator itself is
        /// not in the list.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control168(Telerik.Web.UI.AjaxUpdatedControlsCollection __ctrl) {
            Telerik.Web.UI.AjaxUpdatedControl @__ctrl0;
            @__ctrl0 = this.__BuildControl__control169();
            __ctrl.Add(@__ctrl0);
        }
        
        /// <summary>
        /// Rule started by PasswordResetEnabled. It is the last rule added, at index 40.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.AjaxSetting __BuildControl__control167() {
            Telerik.Web.UI.AjaxSetting __ctrl;
            Telerik.Web.UI.AjaxSetting __parser = new Telerik.Web.UI.AjaxSetting();
            __ctrl = __parser;
            __parser.AjaxControlID = "PasswordResetEnabled";
            this.__BuildControl__control168(__parser.UpdatedControls);
            return __ctrl;
        }
        
        /// <summary>
        /// Fills the manager's AjaxSettings with 41 rules, indices 0 through 40, each from its own
        /// builder and added in the listed order. The builder numbers skip over each rule's filler
        /// and item builders. For example, 151 (Password) is followed by its filler 152 and items
        /// 153 to 155, so the next rule is 156. Likewise 145 uses 146 and 147, so 148 comes next.
        /// Any new rule's builder has to be called here to take effect, and its position sets its
        /// index.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control11(Telerik.Web.UI.AjaxSettingsCollection __ctrl) {
            Telerik.Web.UI.AjaxSetting @__ctrl0;
            @__ctrl0 = this.__BuildControl__control12();
            __ctrl.Add(@__ctrl0);
            Telerik.Web.UI.AjaxSetting @__ctrl1;
            @__ctrl1 = this.__BuildControl__control16();
            __ctrl.Add(@__ctrl1);
            Telerik.Web.UI.AjaxSetting @__ctrl2;
            @__ctrl2 = this.__BuildControl__control20();
            __ctrl.Add(@__ctrl2);
            Telerik.Web.UI.AjaxSetting @__ctrl3;
            @__ctrl3 = this.__BuildControl__control24();
            __ctrl.Add(@__ctrl3);
            Telerik.Web.UI.AjaxSetting @__ctrl4;
            @__ctrl4 = this.__BuildControl__control28();
            __ctrl.Add(@__ctrl4);
            Telerik.Web.UI.AjaxSetting @__ctrl5;
            @__ctrl5 = this.__BuildControl__control32();
            __ctrl.Add(@__ctrl5);
            Telerik.Web.UI.AjaxSetting @__ctrl6;
            @__ctrl6 = this.__BuildControl__control36();
            __ctrl.Add(@__ctrl6);
            Telerik.Web.UI.AjaxSetting @__ctrl7;
            @__ctrl7 = this.__BuildControl__control40();
            __ctrl.Add(@__ctrl7);
            Telerik.Web.UI.AjaxSetting @__ctrl8;
            @__ctrl8 = this.__BuildControl__control44();
            __ctrl.Add(@__ctrl8);
            Telerik.Web.UI.AjaxSetting @__ctrl9;
            @__ctrl9 = this.__BuildControl__control48();
            __ctrl.Add(@__ctrl9);
            Telerik.Web.UI.AjaxSetting @__ctrl10;
            @__ctrl10 = this.__BuildControl__control52();
            __ctrl.Add(@__ctrl10);
            Telerik.Web.UI.AjaxSetting @__ctrl11;
            @__ctrl11 = this.__BuildControl__control56();
            __ctrl.Add(@__ctrl11);
            Telerik.Web.UI.AjaxSetting @__ctrl12;
            @__ctrl12 = this.__BuildControl__control60();
            __ctrl.Add(@__ctrl12);
            Telerik.Web.UI.AjaxSetting @__ctrl13;
            @__ctrl13 = this.__BuildControl__control64();
            __ctrl.Add(@__ctrl13);
            Telerik.Web.UI.AjaxSetting @__ctrl14;
            @__ctrl14 = this.__BuildControl__control68();
            __ctrl.Add(@__ctrl14);
            Telerik.Web.UI.AjaxSetting @__ctrl15;
            @__ctrl15 = this.__BuildControl__control72();
            __ctrl.Add(@__ctrl15);
            Telerik.Web.UI.AjaxSetting @__ctrl16;
            @__ctrl16 = this.__BuildControl__control76();
            __ctrl.Add(@__ctrl16);
            Telerik.Web.UI.AjaxSetting @__ctrl17;
            @__ctrl17 = this.__BuildControl__control80();
            __ctrl.Add(@__ctrl17);
            Telerik.Web.UI.AjaxSetting @__ctrl18;
            @__ctrl18 = this.__BuildControl__control84();
            __ctrl.Add(@__ctrl18);
            Telerik.Web.UI.AjaxSetting @__ctrl19;
            @__ctrl19 = this.__BuildControl__control88();
            __ctrl.Add(@__ctrl19);
            Telerik.Web.UI.AjaxSetting @__ctrl20;
            @__ctrl20 = this.__BuildControl__control92();
            __ctrl.Add(@__ctrl20);
            Telerik.Web.UI.AjaxSetting @__ctrl21;
            @__ctrl21 = this.__BuildControl__control95();
            __ctrl.Add(@__ctrl21);
            Telerik.Web.UI.AjaxSetting @__ctrl22;
            @__ctrl22 = this.__BuildControl__control98();
            __ctrl.Add(@__ctrl22);
            Telerik.Web.UI.AjaxSetting @__ctrl23;
            @__ctrl23 = this.__BuildControl__control102();
            __ctrl.Add(@__ctrl23);
            Telerik.Web.UI.AjaxSetting @__ctrl24;
            @__ctrl24 = this.__BuildControl__control106();
            __ctrl.Add(@__ctrl24);
            Telerik.Web.UI.AjaxSetting @__ctrl25;
            @__ctrl25 = this.__BuildControl__control110();
            __ctrl.Add(@__ctrl25);
            Telerik.Web.UI.AjaxSetting @__ctrl26;
            @__ctrl26 = this.__BuildControl__control114();
            __ctrl.Add(@__ctrl26);
            Telerik.Web.UI.AjaxSetting @__ctrl27;
            @__ctrl27 = this.__BuildControl__control118();
            __ctrl.Add(@__ctrl27);
            Telerik.Web.UI.AjaxSetting @__ctrl28;
            @__ctrl28 = this.__BuildControl__control122();
            __ctrl.Add(@__ctrl28);
            Telerik.Web.UI.AjaxSetting @__ctrl29;
            @__ctrl29 = this.__BuildControl__control126();
            __ctrl.Add(@__ctrl29);
            Telerik.Web.UI.AjaxSetting @__ctrl30;
            @__ctrl30 = this.__BuildControl__control130();
            __ctrl.Add(@__ctrl30);
            Telerik.Web.UI.AjaxSetting @__ctrl31;
            @__ctrl31 = this.__BuildControl__control134();
            __ctrl.Add(@__ctrl31);
            Telerik.Web.UI.AjaxSetting @__ctrl32;
            @__ctrl32 = this.__BuildControl__control138();
            __ctrl.Add(@__ctrl32);
            Telerik.Web.UI.AjaxSetting @__ctrl33;
            @__ctrl33 = this.__BuildControl__control142();
            __ctrl.Add(@__ctrl33);
            Telerik.Web.UI.AjaxSetting @__ctrl34;
            @__ctrl34 = this.__BuildControl__control145();
            __ctrl.Add(@__ctrl34);
            Telerik.Web.UI.AjaxSetting @__ctrl35;
            @__ctrl35 = this.__BuildControl__control148();
            __ctrl.Add(@__ctrl35);
            Telerik.Web.UI.AjaxSetting @__ctrl36;
            @__ctrl36 = this.__BuildControl__control151();
            __ctrl.Add(@__ctrl36);
            Telerik.Web.UI.AjaxSetting @__ctrl37;
            @__ctrl37 = this.__BuildControl__control156();
            __ctrl.Add(@__ctrl37);
            Telerik.Web.UI.AjaxSetting @__ctrl38;
            @__ctrl38 = this.__BuildControl__control159();
            __ctrl.Add(@__ctrl38);
            Telerik.Web.UI.AjaxSetting @__ctrl39;
            @__ctrl39 = this.__BuildControl__control164();
            __ctrl.Add(@__ctrl39);
            Telerik.Web.UI.AjaxSetting @__ctrl40;
            @__ctrl40 = this.__BuildControl__control167();
            __ctrl.Add(@__ctrl40);
        }
        
        /// <summary>
        /// Creates RadAjaxManager1 and stores it in the page field before configuring it, so code
        /// reading this.RadAjaxManager1 sees the same instance that gets set up.
        /// AsyncPostBackTimeout is passed through IAttributeAccessor as the string "3600" rather
        /// than through a typed property.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadAjaxManager __BuildControlRadAjaxManager1() {
            Telerik.Web.UI.RadAjaxManager __ctrl;
            Telerik.Web.UI.RadAjaxManager __parser = new Telerik.Web.UI.RadAjaxManager();
            this.RadAjaxManager1 = __parser;
            __ctrl = __parser;
            __parser.ApplyStyleSheetSkin(this);
            __parser.ID = "RadAjaxManager1";
            ((System.Web.UI.IAttributeAccessor)(__parser)).SetAttribute("AsyncPostBackTimeout", "3600");
            // AjaxSettings is filled in place with all 41 rules after the ID is set, so the
            // manager is returned already holding them.
            this.__BuildControl__control11(__parser.AjaxSettings);
            this.__PageInspector_SetTraceData(new object[] { __parser, null, 32714, 15874, false });
            return __ctrl;
        }
        
        /// <summary>
        /// Opens the outerPageContainer div with overflow forced to auto. This fragment leaves the
        /// div open, so every fragment that follows it in the tree is written inside that div.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control170() {
            System.Web.UI.LiteralControl __ctrl;
            System.Web.UI.LiteralControl __parser = new System.Web.UI.LiteralControl("\r\n\r\n   <div id=\"outerPageContainer\" class=\"outerPageContainer\" style=\"overflow: " +
                    "auto !important;\">\r\n        ");
            __ctrl = __parser;
            this.__PageInspector_SetTraceData(new object[] { __parser, null, 48588, 108, true });
            return __ctrl;
        }
        
        /// <summary>
        /// Opens innerPageContainer, paddingContainer and the title div. The title div is left open
        /// so Image2 renders inside it; control172 closes it.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control171() {
            System.Web.UI.LiteralControl __ctrl;
            System.Web.UI.LiteralControl __parser = new System.Web.UI.LiteralControl("\r\n        <div id=\"innerPageContainer\" class=\"innerPageContainer\">\r\n            <d" +
                    "iv id=\"paddingContainer\" class=\"paddingContainer\">\r\n    <div class=\"title\">");
            __ctrl = __parser;
            this.__PageInspector_SetTraceData(new object[] { __parser, null, 48796, 157, true });
            return __ctrl;
        }
        
        /// <summary>
        /// Icon rendered inside the title div, between the two literal fragments. The tilde in
        /// ImageUrl is resolved against the application root. Baseline alignment lines the image up
        /// with the text baseline of the title.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.WebControls.Image __BuildControlImage2() {
            System.Web.UI.WebControls.Image __ctrl;
            System.Web.UI.WebControls.Image __parser = new System.Web.UI.WebControls.Image();
            this.Image2 = __parser;
            __ctrl = __parser;
            __parser.ApplyStyleSheetSkin(this);
            __parser.ID = "Image2";
            __parser.ImageUrl = "~/images/nav-osc.png";
            __parser.ImageAlign = System.Web.UI.WebControls.ImageAlign.Baseline;
            this.__PageInspector_SetTraceData(new object[] { __parser, null, 48953, 94, false });
            return __ctrl;
        }
        
        /// <summary>
        /// Closes the title div after the icon with the heading text, then emits an empty
        /// 200-pixel-wide div with class line.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control172() {
            System.Web.UI.LiteralControl __ctrl;
            System.Web.UI.LiteralControl __parser = new System.Web.UI.LiteralControl("&nbsp;Add New Password</div> \r\n    <div class=\"line\" style=\"width: 200px;\"></" +
                    "div>  \r\n\r\n        ");
            __ctrl = __parser;
            this.__PageInspector_SetTraceData(new object[] { __parser, null, 49047, 95, true });
            return __ctrl;
        }
        
        /// <summary>
        /// Label whose output appears right after "Password List" through __RenderRadCodeBlock2.
        /// Its Text starts empty, so it renders nothing unless Text is assigned later in the
        /// request.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.WebControls.Label __BuildControlTreePath() {
            System.Web.UI.WebControls.Label __ctrl;
            System.Web.UI.WebControls.Label __parser = new System.Web.UI.WebControls.Label();
            this.TreePath = __parser;
            __ctrl = __parser;
            __parser.ApplyStyleSheetSkin(this);
            __parser.ID = "TreePath";
            __parser.Text = "";
            this.__PageInspector_SetTraceData(new object[] { __parser, null, 49361, 60, false });
            return __ctrl;
        }
        
        /// <summary>
        /// Render method for RadCodeBlock2, installed by SetRenderMethodDelegate, so it replaces
        /// the block's normal child rendering. It writes in a fixed order: the opening text, the
        /// encoded Session["PasswordList"] value in quotes inside strong tags, the fixed suffix,
        /// the first child control, then the closing markup. Each literal or value write is
        /// bracketed by a matching Begin and End tracing call.
        /// </summary>
        private void __RenderRadCodeBlock2(System.Web.UI.HtmlTextWriter __w, System.Web.UI.Control parameterContainer) {
            this.__PageInspector_BeginRenderTracing(new object[] { __w, "/Passwordstate7/passwords/shared/addpassword.aspx", 49198, 81, true });
            __w.Write("\r\n            <div id=\"titleText\">\r\n                Add new password to <strong>\'");
            this.__PageInspector_EndRenderTracing(new object[] { __w });
            this.__PageInspector_BeginRenderTracing(new object[] { __w, "/Passwordstate7/passwords/shared/addpassword.aspx", 49279, 52, false });
            // HtmlEncode turns markup characters in the session value into entities. A list name
            // such as A<B is therefore written as A&lt;B and shows as text instead of opening a
            // tag.
            __w.Write(System.Web.HttpUtility.HtmlEncode(Session["PasswordList"]));
            this.__PageInspector_EndRenderTracing(new object[] { __w });
            this.__PageInspector_BeginRenderTracing(new object[] { __w, "/Passwordstate7/passwords/shared/addpassword.aspx", 49331, 30, true });
            __w.Write("\'</strong> Password List&nbsp;");
            this.__PageInspector_EndRenderTracing(new object[] { __w });
            // Controls[0] is TreePath, the only child added in __BuildControlRadCodeBlock2. If
            // another child were added before it, that control would render here instead and
            // TreePath would not appear. If the block had no children, this index would throw
            // ArgumentOutOfRangeException.
            parameterContainer.Controls[0].RenderControl(__w);
            this.__PageInspector_BeginRenderTracing(new object[] { __w, "/Passwordstate7/passwords/shared/addpassword.aspx", 49421, 43, true });
            __w.Write(".<br /><br />\r\n            </div>\r\n        ");
            this.__PageInspector_EndRenderTracing(new object[] { __w });
        }
        
        /// <summary>
        /// Adds TreePath as the code block's child through IParserAccessor, then installs the
        /// render delegate. The child has to be present before rendering because the delegate
        /// reaches it by index rather than by ID.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadCodeBlock __BuildControlRadCodeBlock2() {
            Telerik.Web.UI.RadCodeBlock __ctrl;
            Telerik.Web.UI.RadCodeBlock __parser = new Telerik.Web.UI.RadCodeBlock();
            this.RadCodeBlock2 = __parser;
            __ctrl = __parser;
            __parser.ID = "RadCodeBlock2";
            System.Web.UI.WebControls.Label @__ctrl1;
            @__ctrl1 = this.__BuildControlTreePath();
            System.Web.UI.IParserAccessor @__parserAccessor = ((System.Web.UI.IParserAccessor)(__parser));
            @__parserAccessor.AddParsedSubObject(@__ctrl1);
            __parser.SetRenderMethodDelegate(new System.Web.UI.RenderMethod(this.__RenderRadCodeBlock2));
            this.__PageInspector_SetTraceData(new object[] { __parser, null, 49142, 345, false });
            return __ctrl;
        }
        
        /// <summary>
        /// Whitespace-only literals that only space out the emitted HTML between blocks.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control173() {
            System.Web.UI.LiteralControl __ctrl;
            System.Web.UI.LiteralControl __parser = new System.Web.UI.LiteralControl("\r\n\r\n        ");
            __ctrl = __parser;
            this.__PageInspector_SetTraceData(new object[] { __parser, null, 49487, 12, true });
            return __ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control174() {
            System.Web.UI.LiteralControl __ctrl;
            System.Web.UI.LiteralControl __parser = new System.Web.UI.LiteralControl("\r\n        ");
            __ctrl = __parser;
            this.__PageInspector_SetTraceData(new object[] { __parser, null, 49555, 10, true });
            return __ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control175() {
            System.Web.UI.LiteralControl __ctrl;
            System.Web.UI.LiteralControl __parser = new System.Web.UI.LiteralControl("\r\n\r\n         ");
            __ctrl = __parser;
            this.__PageInspector_SetTraceData(new object[] { __parser, null, 49637, 13, true });
            return __ctrl;
        }
        
        /// <summary>
        /// Tab positions define their indexes. Password Details is added first, so it is index 0,
        /// which SelectedIndex = 0 selects on first render. Notes is index 1 and Security is index
        /// 2.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadTab __BuildControl__control177() {
            Telerik.Web.UI.RadTab __ctrl;
            Telerik.Web.UI.RadTab __parser = new Telerik.Web.UI.RadTab();
            __ctrl = __parser;
            __parser.ApplyStyleSheetSkin(this);
            __parser.Text = "Password Details";
            this.__PageInspector_SetTraceData(new object[] { __parser, null, 49880, 57, false });
            return __ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadTab __BuildControl__control178() {
            Telerik.Web.UI.RadTab __ctrl;
            Telerik.Web.UI.RadTab __parser = new Telerik.Web.UI.RadTab();
            __ctrl = __parser;
            __parser.ApplyStyleSheetSkin(this);
            __parser.Text = "Notes";
            this.__PageInspector_SetTraceData(new object[] { __parser, null, 49955, 46, false });
            return __ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadTab __BuildControl__control179() {
            Telerik.Web.UI.RadTab __ctrl;
            Telerik.Web.UI.RadTab __parser = new Telerik.Web.UI.RadTab();
            __ctrl = __parser;
            __parser.ApplyStyleSheetSkin(this);
            __parser.Text = "Security";
            this.__PageInspector_SetTraceData(new object[] { __parser, null, 50019, 49, false });
            return __ctrl;
        }
        
        /// <summary>
        /// Reset Options, Heartbeat Options and Browser Form Fields (indices 3 to 5) start hidden
        /// through the ControlItem base type's Visible. They stay hidden unless Visible is set to
        /// true later in the request.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadTab __BuildControl__control180() {
            Telerik.Web.UI.RadTab __ctrl;
            Telerik.Web.UI.RadTab __parser = new Telerik.Web.UI.RadTab();
            __ctrl = __parser;
            __parser.ApplyStyleSheetSkin(this);
            __parser.Text = "Reset Options";
            ((Telerik.Web.UI.ControlItem)(__parser)).Visible = false;
            this.__PageInspector_SetTraceData(new object[] { __parser, null, 50086, 70, false });
            return __ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadTab __BuildControl__control181() {
            Telerik.Web.UI.RadTab __ctrl;
            Telerik.Web.UI.RadTab __parser = new Telerik.Web.UI.RadTab();
            __ctrl = __parser;
            __parser.ApplyStyleSheetSkin(this);
            __parser.Text = "Heartbeat Options";
            ((Telerik.Web.UI.ControlItem)(__parser)).Visible = false;
            this.__PageInspector_SetTraceData(new object[] { __parser, null, 50174, 74, false });
            return __ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadTab __BuildControl__control182() {
            Telerik.Web.UI.RadTab __ctrl;
            Telerik.Web.UI.RadTab __parser = new Telerik.Web.UI.RadTab();
            __ctrl = __parser;
            __parser.ApplyStyleSheetSkin(this);
            __parser.Text = "Browser Form Fields";
            ((Telerik.Web.UI.ControlItem)(__parser)).Visible = false;
            this.__PageInspector_SetTraceData(new object[] { __parser, null, 50266, 76, false });
            return __ctrl;
        }
        
        /// <summary>
        /// Adds the six tabs in a fixed order. SelectedIndex works by position, so reordering these
        /// Add calls changes which tab is selected at first.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control176(Telerik.Web.UI.RadTabCollection __ctrl) {
            Telerik.Web.UI.RadTab @__ctrl0;
            @__ctrl0 = this.__BuildControl__control177();
            __ctrl.Add(@__ctrl0);
            Telerik.Web.UI.RadTab @__ctrl1;
            @__ctrl1 = this.__BuildControl__control178();
            __ctrl.Add(@__ctrl1);
            Telerik.Web.UI.RadTab @__ctrl2;
            @__ctrl2 = this.__BuildControl__control179();
            __ctrl.Add(@__ctrl2);
            Telerik.Web.UI.RadTab @__ctrl3;
            @__ctrl3 = this.__BuildControl__control180();
            __ctrl.Add(@__ctrl3);
            Telerik.Web.UI.RadTab @__ctrl4;
            @__ctrl4 = this.__BuildControl__control181();
            __ctrl.Add(@__ctrl4);
            Telerik.Web.UI.RadTab @__ctrl5;
            @__ctrl5 = this.__BuildControl__control182();
            __ctrl.Add(@__ctrl5);
        }
        
        /// <summary>
        /// Builds a horizontal tab strip 706 pixels wide and 100 percent of its container's height,
        /// with the Metro skin. MultiPageID links the strip by ID to RadMultiPage1, whose views the
        /// tabs switch between. CausesValidation = false means clicking a tab does not run the
        /// page's validators, so an incomplete form does not block moving between tabs.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadTabStrip __BuildControlRadTabStrip1() {
            Telerik.Web.UI.RadTabStrip __ctrl;
            Telerik.Web.UI.RadTabStrip __parser = new Telerik.Web.UI.RadTabStrip();
            this.RadTabStrip1 = __parser;
            __ctrl = __parser;
            __parser.ApplyStyleSheetSkin(this);
            __parser.ID = "RadTabStrip1";
            __parser.Orientation = Telerik.Web.UI.TabStripOrientation.HorizontalTop;
            ((Telerik.Web.UI.RadDataBoundControl)(__parser)).Width = new System.Web.UI.WebControls.Unit(706, System.Web.UI.WebControls.UnitType.Pixel);
            ((Telerik.Web.UI.RadDataBoundControl)(__parser)).Height = new System.Web.UI.WebControls.Unit(100, System.Web.UI.WebControls.UnitType.Percentage);
            // Must fall within 0 to 5 for the tabs added below. 0 selects Password Details.
            __parser.SelectedIndex = 0;
            __parser.MultiPageID = "RadMultiPage1";
            ((Telerik.Web.UI.RadDataBoundControl)(__parser)).Skin = "Metro";
            __parser.CausesValidation = false;
            // Tabs are added only after the strip's own properties are set, and the filled strip
            // is then returned.
            this.__BuildControl__control176(__parser.Tabs);
            this.__PageInspector_SetTraceData(new object[] { __parser, null, 49650, 745, false });
            return __ctrl;
        }
        
        /// <summary>
        /// Emits an HTML comment, which browsers do not display. The newline and indentation around
        /// it still go into the output.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control183() {
            System.Web.UI.LiteralControl __ctrl;
            System.Web.UI.LiteralControl __parser = new System.Web.UI.LiteralControl("\r\n        <!-- no spaces between the tabstrip and multipage, in order to remove " +
                    "unnecessary whitespace -->\r\n        ");
            __ctrl = __parser;
            this.__PageInspector_SetTraceData(new object[] { __parser, null, 50395, 116, true });
            return __ctrl;
        }
    }
}
