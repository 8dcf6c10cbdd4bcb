/*
 * Builds part of the server control tree for a page that edits a password list. The details tab is
 * a RadPageView that gets all its children from builder methods, one call after another, and Div1
 * near its end holds the reset-schedule row. That row has an hour combobox, a minute combobox and
 * a days text box that starts at "90". Controls that page code must reach are stored in page
 * fields as they are built. Literal fragments carry raw HTML that is only well formed when the
 * siblings are added in the shown order, because one literal opens tags that a later literal
 * closes.
 */
namespace ASP {
    
    
    public partial class passwords_shared_editpasswordlist_aspx : global::passwords_shared_editpasswordlist {
        
        /// <summary>
        /// The DebuggerNonUserCode attribute marks the method as non-user code, so a debugger set
        /// to Just My Code steps over it. Every builder in this file carries the same attribute.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control311(global::Telerik.Web.UI.RadComboBoxItemCollection __ctrl) {
            // The first item is built and added before the remaining locals are even declared,
            // which shows that where a local is declared has no effect on list order; only the
            // order of the Add calls counts.
            global::Telerik.Web.UI.RadComboBoxItem __ctrl1;
            __ctrl1 = this.__BuildControl__control312();
            __ctrl.Add(__ctrl1);
            // Declaring forty-one locals here reserves names only; none of them holds an item
            // until its matching builder call further down, so they stay unassigned until then.
            global::Telerik.Web.UI.RadComboBoxItem __ctrl2;
            global::Telerik.Web.UI.RadComboBoxItem __ctrl3;
            global::Telerik.Web.UI.RadComboBoxItem __ctrl4;
            global::Telerik.Web.UI.RadComboBoxItem __ctrl5;
            global::Telerik.Web.UI.RadComboBoxItem __ctrl6;
            global::Telerik.Web.UI.RadComboBoxItem __ctrl7;
            global::Telerik.Web.UI.RadComboBoxItem __ctrl8;
            global::Telerik.Web.UI.RadComboBoxItem __ctrl9;
            global::Telerik.Web.UI.RadComboBoxItem __ctrl10;
            global::Telerik.Web.UI.RadComboBoxItem __ctrl11;
            global::Telerik.Web.UI.RadComboBoxItem __ctrl12;
            global::Telerik.Web.UI.RadComboBoxItem __ctrl13;
            global::Telerik.Web.UI.RadComboBoxItem __ctrl14;
            global::Telerik.Web.UI.RadComboBoxItem __ctrl15;
            global::Telerik.Web.UI.RadComboBoxItem __ctrl16;
            global::Telerik.Web.UI.RadComboBoxItem __ctrl17;
            global::Telerik.Web.UI.RadComboBoxItem __ctrl18;
            global::Telerik.Web.UI.RadComboBoxItem __ctrl19;
            global::Telerik.Web.UI.RadComboBoxItem __ctrl20;
            global::Telerik.Web.UI.RadComboBoxItem __ctrl21;
            global::Telerik.Web.UI.RadComboBoxItem __ctrl22;
            global::Telerik.Web.UI.RadComboBoxItem __ctrl23;
            global::Telerik.Web.UI.RadComboBoxItem __ctrl24;
            global::Telerik.Web.UI.RadComboBoxItem __ctrl25;
            global::Telerik.Web.UI.RadComboBoxItem __ctrl26;
            global::Telerik.Web.UI.RadComboBoxItem __ctrl27;
            global::Telerik.Web.UI.RadComboBoxItem __ctrl28;
            global::Telerik.Web.UI.RadComboBoxItem __ctrl29;
            global::Telerik.Web.UI.RadComboBoxItem __ctrl30;
            global::Telerik.Web.UI.RadComboBoxItem __ctrl31;
            global::Telerik.Web.UI.RadComboBoxItem __ctrl32;
            global::Telerik.Web.UI.RadComboBoxItem __ctrl33;
            global::Telerik.Web.UI.RadComboBoxItem __ctrl34;
            global::Telerik.Web.UI.RadComboBoxItem __ctrl35;
            global::Telerik.Web.UI.RadComboBoxItem __ctrl36;
            global::Telerik.Web.UI.RadComboBoxItem __ctrl37;
            global::Telerik.Web.UI.RadComboBoxItem __ctrl38;
            global::Telerik.Web.UI.RadComboBoxItem __ctrl39;
            global::Telerik.Web.UI.RadComboBoxItem __ctrl40;
            global::Telerik.Web.UI.RadComboBoxItem __ctrl41;
            global::Telerik.Web.UI.RadComboBoxItem __ctrl42;
            // The second item, from control313, is appended right after the first, so it takes
            // index 1 even though many more locals are declared in between.
            __ctrl2 = this.__BuildControl__control313();
            __ctrl.Add(__ctrl2);
            // Another group of declarations only; the items that go into __ctrl43 to __ctrl52 are
            // created later, after the third item has been added.
            global::Telerik.Web.UI.RadComboBoxItem __ctrl43;
            global::Telerik.Web.UI.RadComboBoxItem __ctrl44;
            global::Telerik.Web.UI.RadComboBoxItem __ctrl45;
            global::Telerik.Web.UI.RadComboBoxItem __ctrl46;
            global::Telerik.Web.UI.RadComboBoxItem __ctrl47;
            global::Telerik.Web.UI.RadComboBoxItem __ctrl48;
            global::Telerik.Web.UI.RadComboBoxItem __ctrl49;
            global::Telerik.Web.UI.RadComboBoxItem __ctrl50;
            global::Telerik.Web.UI.RadComboBoxItem __ctrl51;
            global::Telerik.Web.UI.RadComboBoxItem __ctrl52;
            // The third item, from control314, is added here; from this point on every local is
            // already declared, and each remaining item is built and appended at once.
            __ctrl3 = this.__BuildControl__control314();
            __ctrl.Add(__ctrl3);
            // The last group of declarations covers __ctrl53 to __ctrl60, matching the items from
            // control364 to control371 that close the list.
            global::Telerik.Web.UI.RadComboBoxItem __ctrl53;
            global::Telerik.Web.UI.RadComboBoxItem __ctrl54;
            global::Telerik.Web.UI.RadComboBoxItem __ctrl55;
            global::Telerik.Web.UI.RadComboBoxItem __ctrl56;
            global::Telerik.Web.UI.RadComboBoxItem __ctrl57;
            global::Telerik.Web.UI.RadComboBoxItem __ctrl58;
            global::Telerik.Web.UI.RadComboBoxItem __ctrl59;
            global::Telerik.Web.UI.RadComboBoxItem __ctrl60;
            // From here each builder's result is appended straight away, continuing the sequence
            // at index 3 with control315 and going up by one builder number per item.
            __ctrl4 = this.__BuildControl__control315();
            __ctrl.Add(__ctrl4);
            __ctrl5 = this.__BuildControl__control316();
            __ctrl.Add(__ctrl5);
            __ctrl6 = this.__BuildControl__control317();
            __ctrl.Add(__ctrl6);
            __ctrl7 = this.__BuildControl__control318();
            __ctrl.Add(__ctrl7);
            __ctrl8 = this.__BuildControl__control319();
            __ctrl.Add(__ctrl8);
            __ctrl9 = this.__BuildControl__control320();
            __ctrl.Add(__ctrl9);
            __ctrl10 = this.__BuildControl__control321();
            __ctrl.Add(__ctrl10);
            __ctrl11 = this.__BuildControl__control322();
            __ctrl.Add(__ctrl11);
            __ctrl12 = this.__BuildControl__control323();
            __ctrl.Add(__ctrl12);
            __ctrl13 = this.__BuildControl__control324();
            __ctrl.Add(__ctrl13);
            __ctrl14 = this.__BuildControl__control325();
            __ctrl.Add(__ctrl14);
            __ctrl15 = this.__BuildControl__control326();
            __ctrl.Add(__ctrl15);
            __ctrl16 = this.__BuildControl__control327();
            __ctrl.Add(__ctrl16);
            __ctrl17 = this.__BuildControl__control328();
            __ctrl.Add(__ctrl17);
            __ctrl18 = this.__BuildControl__control329();
            __ctrl.Add(__ctrl18);
            __ctrl19 = this.__BuildControl__control330();
            __ctrl.Add(__ctrl19);
            __ctrl20 = this.__BuildControl__control331();
            __ctrl.Add(__ctrl20);
            __ctrl21 = this.__BuildControl__control332();
            __ctrl.Add(__ctrl21);
            __ctrl22 = this.__BuildControl__control333();
            __ctrl.Add(__ctrl22);
            __ctrl23 = this.__BuildControl__control334();
            __ctrl.Add(__ctrl23);
            __ctrl24 = this.__BuildControl__control335();
            __ctrl.Add(__ctrl24);
            __ctrl25 = this.__BuildControl__control336();
            __ctrl.Add(__ctrl25);
            __ctrl26 = this.__BuildControl__control337();
            __ctrl.Add(__ctrl26);
            __ctrl27 = this.__BuildControl__control338();
            __ctrl.Add(__ctrl27);
            __ctrl28 = this.__BuildControl__control339();
            __ctrl.Add(__ctrl28);
            __ctrl29 = this.__BuildControl__control340();
            __ctrl.Add(__ctrl29);
            __ctrl30 = this.__BuildControl__control341();
            __ctrl.Add(__ctrl30);
            __ctrl31 = this.__BuildControl__control342();
            __ctrl.Add(__ctrl31);
            __ctrl32 = this.__BuildControl__control343();
            __ctrl.Add(__ctrl32);
            __ctrl33 = this.__BuildControl__control344();
            __ctrl.Add(__ctrl33);
            __ctrl34 = this.__BuildControl__control345();
            __ctrl.Add(__ctrl34);
            __ctrl35 = this.__BuildControl__control346();
            __ctrl.Add(__ctrl35);
            __ctrl36 = this.__BuildControl__control347();
            __ctrl.Add(__ctrl36);
            __ctrl37 = this.__BuildControl__control348();
            __ctrl.Add(__ctrl37);
            __ctrl38 = this.__BuildControl__control349();
            __ctrl.Add(__ctrl38);
            __ctrl39 = this.__BuildControl__control350();
            __ctrl.Add(__ctrl39);
            __ctrl40 = this.__BuildControl__control351();
            __ctrl.Add(__ctrl40);
            __ctrl41 = this.__BuildControl__control352();
            __ctrl.Add(__ctrl41);
            __ctrl42 = this.__BuildControl__control353();
            __ctrl.Add(__ctrl42);
            __ctrl43 = this.__BuildControl__control354();
            __ctrl.Add(__ctrl43);
            __ctrl44 = this.__BuildControl__control355();
            __ctrl.Add(__ctrl44);
            __ctrl45 = this.__BuildControl__control356();
            __ctrl.Add(__ctrl45);
            __ctrl46 = this.__BuildControl__control357();
            __ctrl.Add(__ctrl46);
            __ctrl47 = this.__BuildControl__control358();
            __ctrl.Add(__ctrl47);
            __ctrl48 = this.__BuildControl__control359();
            __ctrl.Add(__ctrl48);
            __ctrl49 = this.__BuildControl__control360();
            __ctrl.Add(__ctrl49);
            __ctrl50 = this.__BuildControl__control361();
            __ctrl.Add(__ctrl50);
            __ctrl51 = this.__BuildControl__control362();
            __ctrl.Add(__ctrl51);
            __ctrl52 = this.__BuildControl__control363();
            __ctrl.Add(__ctrl52);
            __ctrl53 = this.__BuildControl__control364();
            __ctrl.Add(__ctrl53);
            __ctrl54 = this.__BuildControl__control365();
            __ctrl.Add(__ctrl54);
            __ctrl55 = this.__BuildControl__control366();
            __ctrl.Add(__ctrl55);
            __ctrl56 = this.__BuildControl__control367();
            __ctrl.Add(__ctrl56);
            __ctrl57 = this.__BuildControl__control368();
            __ctrl.Add(__ctrl57);
            __ctrl58 = this.__BuildControl__control369();
            __ctrl.Add(__ctrl58);
            __ctrl59 = this.__BuildControl__control370();
            __ctrl.Add(__ctrl59);
            // The item from control371 is the sixtieth and last append, so it occupies index 59; a
            // new item added after this line would become index 60.
            __ctrl60 = this.__BuildControl__control371();
            __ctrl.Add(__ctrl60);
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadComboBox __BuildControlAG_MinuteRadComboBox() {
            // Two locals refer to the same instance: __ctrl1 is configured and __ctrl is what gets
            // returned, so callers receive exactly the object that was stored in the page field.
            global::Telerik.Web.UI.RadComboBox __ctrl;
            global::Telerik.Web.UI.RadComboBox __ctrl1;
            __ctrl1 = new global::Telerik.Web.UI.RadComboBox();
            // The new combobox goes into the AG_MinuteRadComboBox field before any property is
            // set, so page code that reads the field later sees the same instance that ends up in
            // the tree.
            this.AG_MinuteRadComboBox = __ctrl1;
            // ApplyStyleSheetSkin applies the page's stylesheet-theme skin for this control type.
            // It runs before the explicit assignments below, so Skin, Width and the other values
            // set here override anything the theme supplied.
            __ctrl1.ApplyStyleSheetSkin(this);
            __ctrl1.ID = "AG_MinuteRadComboBox";
            // "Metro" selects the Telerik visual skin by name; an unknown name would not match any
            // of the skins the control library ships.
            __ctrl1.Skin = "Metro";
            // The closed box is only 45 pixels wide while its drop-down opens at 280 pixels, so
            // the short visible field can still show a much wider list when opened.
            __ctrl1.Width = new global::System.Web.UI.WebControls.Unit(45D, global::System.Web.UI.WebControls.UnitType.Pixel);
            __ctrl1.DropDownWidth = new global::System.Web.UI.WebControls.Unit(280D, global::System.Web.UI.WebControls.UnitType.Pixel);
            // DropDownCssClass puts this class name on the drop-down element only, not on the
            // closed input, so any CSS for it affects just the opened list.
            __ctrl1.DropDownCssClass = "multipleRowsColumns";
            // The items go straight into this combobox's own Items collection, after its layout
            // properties are set; the item count and order are whatever the item-filling method
            // adds.
            this.__BuildControl__control311(__ctrl1.Items);
            // Hands the control to the page-inspector trace hook with fixed numeric arguments; in
            // this file the last argument is false for server controls and true for the plain-text
            // literals.
            this.__PageInspector_SetTraceData(__ctrl1, null, 92376, 7964, false);
            // The configured instance is copied to the return local, so the caller that adds it to
            // Div1 gets the same object the field holds.
            __ctrl = __ctrl1;
            return __ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl __BuildControl__control372() {
            global::System.Web.UI.LiteralControl __ctrl;
            global::System.Web.UI.LiteralControl __ctrl1;
            // The verbatim string starts with a line break and indentation, which HTML whitespace
            // folding collapses; the leading &nbsp; keeps a visible space between the combobox and
            // the word "Minute".
            __ctrl1 = new global::System.Web.UI.LiteralControl(@"
                                                        &nbsp;Minute, and add ");
            this.__PageInspector_SetTraceData(__ctrl1, null, 100340, 80, true);
            __ctrl = __ctrl1;
            return __ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.TextBox __BuildControlAddDaysToExpiryDate() {
            global::System.Web.UI.WebControls.TextBox __ctrl;
            global::System.Web.UI.WebControls.TextBox __ctrl1;
            __ctrl1 = new global::System.Web.UI.WebControls.TextBox();
            this.AddDaysToExpiryDate = __ctrl1;
            // The theme skin is applied first, so the width, length limit and default text set
            // below win over skin values.
            __ctrl1.ApplyStyleSheetSkin(this);
            __ctrl1.ID = "AddDaysToExpiryDate";
            // The 30-pixel width shows only a few characters, which suits a short day count; the
            // 255-character MaxLength still lets the browser accept far longer input.
            __ctrl1.Width = new global::System.Web.UI.WebControls.Unit(30D, global::System.Web.UI.WebControls.UnitType.Pixel);
            __ctrl1.MaxLength = 255;
            // Text is a string, so "90" is only a starting value; turning it into a number happens
            // in whatever code reads the field, and this builder does not check what the user
            // types.
            __ctrl1.Text = "90";
            this.__PageInspector_SetTraceData(__ctrl1, null, 100420, 106, false);
            __ctrl = __ctrl1;
            return __ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl __BuildControl__control373() {
            global::System.Web.UI.LiteralControl __ctrl;
            global::System.Web.UI.LiteralControl __ctrl1;
            // The text " Days to the Expiry Date" completes the sentence begun by the previous
            // literal, and the two closing div tags end markup that an earlier literal in Div1's
            // child sequence opened.
            __ctrl1 = new global::System.Web.UI.LiteralControl(@" Days to the Expiry Date
                                                        </div>
                                                    </div>

                                                ");
            // Same trace hook as for the other literals, with true as the last argument and fixed
            // offsets that are passed on unchanged.
            this.__PageInspector_SetTraceData(__ctrl1, null, 100526, 200, true);
            __ctrl = __ctrl1;
            return __ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.HtmlControls.HtmlGenericControl __BuildControlDiv1() {
            global::System.Web.UI.HtmlControls.HtmlGenericControl __ctrl;
            global::System.Web.UI.HtmlControls.HtmlGenericControl __ctrl1;
            __ctrl1 = new global::System.Web.UI.HtmlControls.HtmlGenericControl("div");
            this.Div1 = __ctrl1;
            __ctrl1.ID = "Div1";
            // The style attribute is written out as it stands, giving the row 10 pixels of space
            // above it inside the details page.
            __ctrl1.Attributes["style"] = "padding-top: 10px;";
            // These locals are numbered in a different order from the calls below, for example
            // __ctrl3 holds the minute combobox added near the end. Only the order of the
            // AddParsedSubObject calls decides what is rendered.
            global::System.Web.UI.LiteralControl __ctrl2;
            global::Telerik.Web.UI.RadComboBox __ctrl3;
            global::System.Web.UI.LiteralControl __ctrl4;
            global::System.Web.UI.WebControls.TextBox __ctrl5;
            global::System.Web.UI.LiteralControl __ctrl6;
            global::System.Web.UI.WebControls.Image __ctrl7;
            global::System.Web.UI.LiteralControl __ctrl8;
            global::System.Web.UI.WebControls.Label __ctrl9;
            global::System.Web.UI.LiteralControl __ctrl10;
            global::System.Web.UI.WebControls.CheckBox __ctrl11;
            global::System.Web.UI.LiteralControl __ctrl12;
            global::Telerik.Web.UI.RadComboBox __ctrl13;
            global::System.Web.UI.LiteralControl __ctrl14;
            // IParserAccessor.AddParsedSubObject on an HtmlGenericControl adds each object to its
            // Controls collection, so children render in exactly the order they are passed.
            System.Web.UI.IParserAccessor __parser = ((System.Web.UI.IParserAccessor)(__ctrl1));
            // The children are added in this order: literal 281, APR_Image, literal 282,
            // APR_Label, literal 283, the EnablePasswordResetSchedule checkbox, literal 284, the
            // hour combobox, literal 310, the minute combobox, literal 372, the days box and
            // literal 373.
            __ctrl2 = this.__BuildControl__control281();
            __parser.AddParsedSubObject(__ctrl2);
            __ctrl7 = this.__BuildControlAPR_Image();
            __parser.AddParsedSubObject(__ctrl7);
            __ctrl8 = this.__BuildControl__control282();
            __parser.AddParsedSubObject(__ctrl8);
            __ctrl9 = this.__BuildControlAPR_Label();
            __parser.AddParsedSubObject(__ctrl9);
            __ctrl10 = this.__BuildControl__control283();
            __parser.AddParsedSubObject(__ctrl10);
            // The EnablePasswordResetSchedule checkbox is placed before the time and day controls,
            // so in the markup it comes ahead of the schedule fields it sits beside.
            __ctrl11 = this.__BuildControlEnablePasswordResetSchedule();
            __parser.AddParsedSubObject(__ctrl11);
            __ctrl12 = this.__BuildControl__control284();
            __parser.AddParsedSubObject(__ctrl12);
            // The hour combobox comes before literal 310 and the minute combobox, so the two time
            // selectors appear side by side with that literal's text between them.
            __ctrl13 = this.__BuildControlAG_HourRadComboBox();
            __parser.AddParsedSubObject(__ctrl13);
            __ctrl14 = this.__BuildControl__control310();
            __parser.AddParsedSubObject(__ctrl14);
            __ctrl3 = this.__BuildControlAG_MinuteRadComboBox();
            __parser.AddParsedSubObject(__ctrl3);
            __ctrl4 = this.__BuildControl__control372();
            __parser.AddParsedSubObject(__ctrl4);
            // The days text box is placed between literal 372's "Minute, and add" and literal
            // 373's "Days to the Expiry Date", which is what turns the three pieces into one
            // readable sentence.
            __ctrl5 = this.__BuildControlAddDaysToExpiryDate();
            __parser.AddParsedSubObject(__ctrl5);
            __ctrl6 = this.__BuildControl__control373();
            __parser.AddParsedSubObject(__ctrl6);
            // The div itself is passed to the trace hook only after all its children have been
            // added.
            this.__PageInspector_SetTraceData(__ctrl1, null, 87405, 13327, false);
            __ctrl = __ctrl1;
            return __ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl __BuildControl__control374() {
            global::System.Web.UI.LiteralControl __ctrl;
            global::System.Web.UI.LiteralControl __ctrl1;
            // Closes the fieldset, cell, row, table and wrapper div that earlier literals opened
            // around the details-page content. If a control is inserted after this literal inside
            // the details page, it would render outside those elements.
            __ctrl1 = new global::System.Web.UI.LiteralControl(@"
                                            </fieldset>                                           
                                        </td>
                                    </tr>
                                </table>

                                </div>
                            ");
            this.__PageInspector_SetTraceData(__ctrl1, null, 100732, 304, true);
            __ctrl = __ctrl1;
            return __ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::Telerik.Web.UI.RadPageView __BuildControlPasswordListDetailsPage() {
            global::Telerik.Web.UI.RadPageView __ctrl;
            global::Telerik.Web.UI.RadPageView __ctrl1;
            __ctrl1 = new global::Telerik.Web.UI.RadPageView();
            this.PasswordListDetailsPage = __ctrl1;
            // The skin is applied before the ID is set and before any child is added, in the same
            // order as the other skinnable builders here.
            __ctrl1.ApplyStyleSheetSkin(this);
            __ctrl1.ID = "PasswordListDetailsPage";
            // As in Div1, the local numbers do not follow the order in which the controls are
            // added; for example __ctrl19, the first image, is added second and __ctrl3 is added
            // tenth.
            global::System.Web.UI.LiteralControl __ctrl2;
            global::System.Web.UI.WebControls.TextBox __ctrl3;
            global::Telerik.Web.UI.RadComboBox __ctrl4;
            global::System.Web.UI.LiteralControl __ctrl5;
            global::System.Web.UI.HtmlControls.HtmlGenericControl __ctrl6;
            global::System.Web.UI.LiteralControl __ctrl7;
            global::System.Web.UI.HtmlControls.HtmlGenericControl __ctrl8;
            global::System.Web.UI.LiteralControl __ctrl9;
            global::System.Web.UI.LiteralControl __ctrl10;
            global::System.Web.UI.WebControls.Label __ctrl11;
            global::System.Web.UI.LiteralControl __ctrl12;
            global::Telerik.Web.UI.RadAjaxPanel __ctrl13;
            global::System.Web.UI.LiteralControl __ctrl14;
            global::System.Web.UI.WebControls.Label __ctrl15;
            global::System.Web.UI.LiteralControl __ctrl16;
            global::Telerik.Web.UI.RadAjaxPanel __ctrl17;
            global::System.Web.UI.LiteralControl __ctrl18;
            global::System.Web.UI.WebControls.Image __ctrl19;
            global::System.Web.UI.WebControls.Label __ctrl20;
            global::System.Web.UI.LiteralControl __ctrl21;
            global::Telerik.Web.UI.RadAjaxPanel __ctrl22;
            global::System.Web.UI.LiteralControl __ctrl23;
            global::System.Web.UI.WebControls.Label __ctrl24;
            global::System.Web.UI.LiteralControl __ctrl25;
            global::Telerik.Web.UI.RadAjaxPanel __ctrl26;
            global::System.Web.UI.LiteralControl __ctrl27;
            global::System.Web.UI.WebControls.Label __ctrl28;
            global::System.Web.UI.LiteralControl __ctrl29;
            global::System.Web.UI.LiteralControl __ctrl30;
            global::Telerik.Web.UI.RadAjaxPanel __ctrl31;
            global::System.Web.UI.LiteralControl __ctrl32;
            global::System.Web.UI.WebControls.Image __ctrl33;
            global::System.Web.UI.LiteralControl __ctrl34;
            global::System.Web.UI.HtmlControls.HtmlGenericControl __ctrl35;
            global::System.Web.UI.LiteralControl __ctrl36;
            global::System.Web.UI.WebControls.CheckBox __ctrl37;
            global::System.Web.UI.LiteralControl __ctrl38;
            global::System.Web.UI.WebControls.Image __ctrl39;
            global::System.Web.UI.LiteralControl __ctrl40;
            global::System.Web.UI.WebControls.Label __ctrl41;
            global::System.Web.UI.WebControls.CheckBox __ctrl42;
            global::System.Web.UI.LiteralControl __ctrl43;
            global::System.Web.UI.WebControls.Image __ctrl44;
            global::System.Web.UI.LiteralControl __ctrl45;
            global::System.Web.UI.WebControls.CheckBox __ctrl46;
            global::System.Web.UI.LiteralControl __ctrl47;
            global::System.Web.UI.WebControls.Image __ctrl48;
            global::System.Web.UI.LiteralControl __ctrl49;
            global::System.Web.UI.WebControls.CheckBox __ctrl50;
            global::System.Web.UI.LiteralControl __ctrl51;
            global::System.Web.UI.LiteralControl __ctrl52;
            global::System.Web.UI.WebControls.Image __ctrl53;
            global::System.Web.UI.LiteralControl __ctrl54;
            global::System.Web.UI.WebControls.CheckBox __ctrl55;
            global::System.Web.UI.LiteralControl __ctrl56;
            global::System.Web.UI.WebControls.TextBox __ctrl57;
            global::System.Web.UI.LiteralControl __ctrl58;
            global::System.Web.UI.WebControls.CheckBox __ctrl59;
            global::System.Web.UI.LiteralControl __ctrl60;
            global::System.Web.UI.WebControls.CheckBox __ctrl61;
            global::System.Web.UI.LiteralControl __ctrl62;
            global::System.Web.UI.WebControls.TextBox __ctrl63;
            global::System.Web.UI.WebControls.CheckBox __ctrl64;
            global::System.Web.UI.LiteralControl __ctrl65;
            global::System.Web.UI.WebControls.CheckBox __ctrl66;
            global::System.Web.UI.LiteralControl __ctrl67;
            global::System.Web.UI.WebControls.Image __ctrl68;
            global::System.Web.UI.LiteralControl __ctrl69;
            global::System.Web.UI.WebControls.CheckBox __ctrl70;
            global::System.Web.UI.LiteralControl __ctrl71;
            global::System.Web.UI.WebControls.Image __ctrl72;
            global::System.Web.UI.LiteralControl __ctrl73;
            global::System.Web.UI.LiteralControl __ctrl74;
            global::System.Web.UI.WebControls.CheckBox __ctrl75;
            global::System.Web.UI.LiteralControl __ctrl76;
            global::System.Web.UI.WebControls.CheckBox __ctrl77;
            global::System.Web.UI.LiteralControl __ctrl78;
            global::System.Web.UI.WebControls.CheckBox __ctrl79;
            global::System.Web.UI.LiteralControl __ctrl80;
            global::System.Web.UI.WebControls.TextBox __ctrl81;
            global::System.Web.UI.LiteralControl __ctrl82;
            global::System.Web.UI.WebControls.CheckBox __ctrl83;
            global::System.Web.UI.LiteralControl __ctrl84;
            global::System.Web.UI.WebControls.Label __ctrl85;
            global::System.Web.UI.WebControls.TextBox __ctrl86;
            global::System.Web.UI.LiteralControl __ctrl87;
            global::System.Web.UI.WebControls.CheckBox __ctrl88;
            global::System.Web.UI.LiteralControl __ctrl89;
            global::System.Web.UI.WebControls.Image __ctrl90;
            global::System.Web.UI.LiteralControl __ctrl91;
            global::System.Web.UI.WebControls.CheckBox __ctrl92;
            global::System.Web.UI.LiteralControl __ctrl93;
            global::System.Web.UI.WebControls.Image __ctrl94;
            global::System.Web.UI.LiteralControl __ctrl95;
            global::System.Web.UI.LiteralControl __ctrl96;
            global::Telerik.Web.UI.RadComboBox __ctrl97;
            global::System.Web.UI.LiteralControl __ctrl98;
            global::Telerik.Web.UI.RadComboBox __ctrl99;
            global::System.Web.UI.LiteralControl __ctrl100;
            global::System.Web.UI.WebControls.CheckBox __ctrl101;
            global::System.Web.UI.LiteralControl __ctrl102;
            global::System.Web.UI.WebControls.Image __ctrl103;
            global::System.Web.UI.LiteralControl __ctrl104;
            global::Telerik.Web.UI.RadComboBox __ctrl105;
            global::System.Web.UI.LiteralControl __ctrl106;
            // Each object passed to AddParsedSubObject is appended to the page view's child
            // controls, so the sequence below is the exact order in which the tab's markup is
            // rendered.
            System.Web.UI.IParserAccessor __parser = ((System.Web.UI.IParserAccessor)(__ctrl1));
            // Each server control in this sequence is wrapped by literals on both sides, and those
            // literals carry the surrounding table, fieldset and label markup. Moving one control
            // usually means moving the literals next to it as well.
            __ctrl2 = this.__BuildControl__control33();
            __parser.AddParsedSubObject(__ctrl2);
            __ctrl19 = this.__BuildControlImage14();
            __parser.AddParsedSubObject(__ctrl19);
            __ctrl30 = this.__BuildControl__control34();
            __parser.AddParsedSubObject(__ctrl30);
            __ctrl41 = this.__BuildControlLabel1();
            __parser.AddParsedSubObject(__ctrl41);
            __ctrl52 = this.__BuildControl__control35();
            __parser.AddParsedSubObject(__ctrl52);
            __ctrl63 = this.__BuildControlPasswordList();
            __parser.AddParsedSubObject(__ctrl63);
            __ctrl74 = this.__BuildControl__control36();
            __parser.AddParsedSubObject(__ctrl74);
            __ctrl85 = this.__BuildControlLabel3();
            __parser.AddParsedSubObject(__ctrl85);
            __ctrl96 = this.__BuildControl__control37();
            __parser.AddParsedSubObject(__ctrl96);
            // The Description combobox follows literal 37, after the PasswordList text box and its
            // Label3 caption.
            __ctrl3 = this.__BuildControlDescription();
            __parser.AddParsedSubObject(__ctrl3);
            __ctrl10 = this.__BuildControl__control38();
            __parser.AddParsedSubObject(__ctrl10);
            __ctrl11 = this.__BuildControlLabel4();
            __parser.AddParsedSubObject(__ctrl11);
            __ctrl12 = this.__BuildControl__control39();
            __parser.AddParsedSubObject(__ctrl12);
            // The node-image, strength-policy, password-generator and code-page settings each live
            // inside their own RadAjaxPanel, so each group can refresh through AJAX without a full
            // page postback.
            __ctrl13 = this.__BuildControlNodeImagePanel();
            __parser.AddParsedSubObject(__ctrl13);
            __ctrl14 = this.__BuildControl__control46();
            __parser.AddParsedSubObject(__ctrl14);
            __ctrl15 = this.__BuildControlLabel5();
            __parser.AddParsedSubObject(__ctrl15);
            __ctrl16 = this.__BuildControl__control47();
            __parser.AddParsedSubObject(__ctrl16);
            __ctrl17 = this.__BuildControlStrengthPolicyPanel();
            __parser.AddParsedSubObject(__ctrl17);
            __ctrl18 = this.__BuildControl__control52();
            __parser.AddParsedSubObject(__ctrl18);
            __ctrl20 = this.__BuildControlLabel6();
            __parser.AddParsedSubObject(__ctrl20);
            __ctrl21 = this.__BuildControl__control53();
            __parser.AddParsedSubObject(__ctrl21);
            __ctrl22 = this.__BuildControlPasswordGeneratorPanel();
            __parser.AddParsedSubObject(__ctrl22);
            __ctrl23 = this.__BuildControl__control58();
            __parser.AddParsedSubObject(__ctrl23);
            __ctrl24 = this.__BuildControlLabel7();
            __parser.AddParsedSubObject(__ctrl24);
            __ctrl25 = this.__BuildControl__control59();
            __parser.AddParsedSubObject(__ctrl25);
            __ctrl26 = this.__BuildControlCodePagePanel();
            __parser.AddParsedSubObject(__ctrl26);
            __ctrl27 = this.__BuildControl__control208();
            __parser.AddParsedSubObject(__ctrl27);
            __ctrl28 = this.__BuildControlLabel8();
            __parser.AddParsedSubObject(__ctrl28);
            __ctrl29 = this.__BuildControl__control209();
            __parser.AddParsedSubObject(__ctrl29);
            __ctrl31 = this.__BuildControlRadAjaxPanel1();
            __parser.AddParsedSubObject(__ctrl31);
            __ctrl32 = this.__BuildControl__control231();
            __parser.AddParsedSubObject(__ctrl32);
            __ctrl33 = this.__BuildControlImage13();
            __parser.AddParsedSubObject(__ctrl33);
            __ctrl34 = this.__BuildControl__control232();
            __parser.AddParsedSubObject(__ctrl34);
            // MarkAsPrivateDiv is another server-side div with its own builder, added between
            // literals 232 and 236 like any other child.
            __ctrl35 = this.__BuildControlMarkAsPrivateDiv();
            __parser.AddParsedSubObject(__ctrl35);
            __ctrl36 = this.__BuildControl__control236();
            __parser.AddParsedSubObject(__ctrl36);
            __ctrl37 = this.__BuildControlAllowExport();
            __parser.AddParsedSubObject(__ctrl37);
            __ctrl38 = this.__BuildControl__control237();
            __parser.AddParsedSubObject(__ctrl38);
            __ctrl39 = this.__BuildControlAllowExportImage();
            __parser.AddParsedSubObject(__ctrl39);
            __ctrl40 = this.__BuildControl__control238();
            __parser.AddParsedSubObject(__ctrl40);
            __ctrl42 = this.__BuildControlTimeBasedAccessRequired();
            __parser.AddParsedSubObject(__ctrl42);
            __ctrl43 = this.__BuildControl__control239();
            __parser.AddParsedSubObject(__ctrl43);
            __ctrl44 = this.__BuildControlImage3();
            __parser.AddParsedSubObject(__ctrl44);
            __ctrl45 = this.__BuildControl__control240();
            __parser.AddParsedSubObject(__ctrl45);
            __ctrl46 = this.__BuildControlHandshakeApprovalRequired();
            __parser.AddParsedSubObject(__ctrl46);
            __ctrl47 = this.__BuildControl__control241();
            __parser.AddParsedSubObject(__ctrl47);
            __ctrl48 = this.__BuildControlImage4();
            __parser.AddParsedSubObject(__ctrl48);
            __ctrl49 = this.__BuildControl__control242();
            __parser.AddParsedSubObject(__ctrl49);
            // The PasswordResetEnabled checkbox is set up here in the general settings list, while
            // the scheduling details for resets are in Div1, which is added at the end of this
            // tab.
            __ctrl50 = this.__BuildControlPasswordResetEnabled();
            __parser.AddParsedSubObject(__ctrl50);
            __ctrl51 = this.__BuildControl__control243();
            __parser.AddParsedSubObject(__ctrl51);
            __ctrl53 = this.__BuildControlImage5();
            __parser.AddParsedSubObject(__ctrl53);
            __ctrl54 = this.__BuildControl__control244();
            __parser.AddParsedSubObject(__ctrl54);
            __ctrl55 = this.__BuildControlPreventPasswordReuseCheckBox();
            __parser.AddParsedSubObject(__ctrl55);
            __ctrl56 = this.__BuildControl__control245();
            __parser.AddParsedSubObject(__ctrl56);
            __ctrl57 = this.__BuildControlPreventPasswordReuse();
            __parser.AddParsedSubObject(__ctrl57);
            __ctrl58 = this.__BuildControl__control246();
            __parser.AddParsedSubObject(__ctrl58);
            __ctrl59 = this.__BuildControlForcePasswordGenerator();
            __parser.AddParsedSubObject(__ctrl59);
            __ctrl60 = this.__BuildControl__control247();
            __parser.AddParsedSubObject(__ctrl60);
            __ctrl61 = this.__BuildControlHidePasswords();
            __parser.AddParsedSubObject(__ctrl61);
            __ctrl62 = this.__BuildControl__control248();
            __parser.AddParsedSubObject(__ctrl62);
            __ctrl64 = this.__BuildControlShowGuide();
            __parser.AddParsedSubObject(__ctrl64);
            __ctrl65 = this.__BuildControl__control249();
            __parser.AddParsedSubObject(__ctrl65);
            __ctrl66 = this.__BuildControlPreventDragDrop();
            __parser.AddParsedSubObject(__ctrl66);
            __ctrl67 = this.__BuildControl__control250();
            __parser.AddParsedSubObject(__ctrl67);
            __ctrl68 = this.__BuildControlImage12();
            __parser.AddParsedSubObject(__ctrl68);
            __ctrl69 = this.__BuildControl__control251();
            __parser.AddParsedSubObject(__ctrl69);
            __ctrl70 = this.__BuildControlPreventBadPasswordUse();
            __parser.AddParsedSubObject(__ctrl70);
            __ctrl71 = this.__BuildControl__control252();
            __parser.AddParsedSubObject(__ctrl71);
            __ctrl72 = this.__BuildControlImage11();
            __parser.AddParsedSubObject(__ctrl72);
            __ctrl73 = this.__BuildControl__control253();
            __parser.AddParsedSubObject(__ctrl73);
            __ctrl75 = this.__BuildControlProvideAccessReason();
            __parser.AddParsedSubObject(__ctrl75);
            __ctrl76 = this.__BuildControl__control254();
            __parser.AddParsedSubObject(__ctrl76);
            __ctrl77 = this.__BuildControlPreventExpiryDateModification();
            __parser.AddParsedSubObject(__ctrl77);
            __ctrl78 = this.__BuildControl__control255();
            __parser.AddParsedSubObject(__ctrl78);
            // The expiry-date controls are added in pairs: an option checkbox followed by its text
            // box (SetExpiryDateOption then SetExpiryDate, ExpiryDateResetOption then
            // ResetExpiryDate), each pair separated by literals.
            __ctrl79 = this.__BuildControlSetExpiryDateOption();
            __parser.AddParsedSubObject(__ctrl79);
            __ctrl80 = this.__BuildControl__control256();
            __parser.AddParsedSubObject(__ctrl80);
            __ctrl81 = this.__BuildControlSetExpiryDate();
            __parser.AddParsedSubObject(__ctrl81);
            __ctrl82 = this.__BuildControl__control257();
            __parser.AddParsedSubObject(__ctrl82);
            __ctrl83 = this.__BuildControlExpiryDateResetOption();
            __parser.AddParsedSubObject(__ctrl83);
            __ctrl84 = this.__BuildControl__control258();
            __parser.AddParsedSubObject(__ctrl84);
            __ctrl86 = this.__BuildControlResetExpiryDate();
            __parser.AddParsedSubObject(__ctrl86);
            __ctrl87 = this.__BuildControl__control259();
            __parser.AddParsedSubObject(__ctrl87);
            __ctrl88 = this.__BuildControlAuthenticationPerSession();
            __parser.AddParsedSubObject(__ctrl88);
            __ctrl89 = this.__BuildControl__control260();
            __parser.AddParsedSubObject(__ctrl89);
            __ctrl90 = this.__BuildControlImage9();
            __parser.AddParsedSubObject(__ctrl90);
            __ctrl91 = this.__BuildControl__control261();
            __parser.AddParsedSubObject(__ctrl91);
            __ctrl92 = this.__BuildControlShowActiveDirectoryActions();
            __parser.AddParsedSubObject(__ctrl92);
            __ctrl93 = this.__BuildControl__control262();
            __parser.AddParsedSubObject(__ctrl93);
            __ctrl94 = this.__BuildControlImage10();
            __parser.AddParsedSubObject(__ctrl94);
            __ctrl95 = this.__BuildControl__control263();
            __parser.AddParsedSubObject(__ctrl95);
            // The copy and link controls come next in order: copy template, copy password list,
            // link to template, copy permissions template and copy permissions password list, with
            // the PropPermissionsDiv2 div after them.
            __ctrl97 = this.__BuildControlCopyTemplate();
            __parser.AddParsedSubObject(__ctrl97);
            __ctrl98 = this.__BuildControl__control266();
            __parser.AddParsedSubObject(__ctrl98);
            __ctrl99 = this.__BuildControlCopyPasswordList();
            __parser.AddParsedSubObject(__ctrl99);
            __ctrl100 = this.__BuildControl__control269();
            __parser.AddParsedSubObject(__ctrl100);
            __ctrl101 = this.__BuildControlLinkToTemplate();
            __parser.AddParsedSubObject(__ctrl101);
            __ctrl102 = this.__BuildControl__control270();
            __parser.AddParsedSubObject(__ctrl102);
            __ctrl103 = this.__BuildControlImage15();
            __parser.AddParsedSubObject(__ctrl103);
            __ctrl104 = this.__BuildControl__control271();
            __parser.AddParsedSubObject(__ctrl104);
            __ctrl105 = this.__BuildControlCopyPermissionsTemplate();
            __parser.AddParsedSubObject(__ctrl105);
            __ctrl106 = this.__BuildControl__control274();
            __parser.AddParsedSubObject(__ctrl106);
            __ctrl4 = this.__BuildControlCopyPermissionsPasswordList();
            __parser.AddParsedSubObject(__ctrl4);
            __ctrl5 = this.__BuildControl__control277();
            __parser.AddParsedSubObject(__ctrl5);
            __ctrl6 = this.__BuildControlPropPermissionsDiv2();
            __parser.AddParsedSubObject(__ctrl6);
            __ctrl7 = this.__BuildControl__control280();
            __parser.AddParsedSubObject(__ctrl7);
            // Div1, holding the reset-schedule row, is the next-to-last child, so its markup sits
            // inside the table and fieldset that literal 374 then closes.
            __ctrl8 = this.__BuildControlDiv1();
            __parser.AddParsedSubObject(__ctrl8);
            // Literal 374 must stay last because it closes the fieldset, table and wrapper div;
            // any child added after it would render outside them.
            __ctrl9 = this.__BuildControl__control374();
            __parser.AddParsedSubObject(__ctrl9);
            // The page view is passed to the trace hook only once all its children are in place.
            this.__PageInspector_SetTraceData(__ctrl1, null, 38261, 62797, false);
            __ctrl = __ctrl1;
            return __ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl __BuildControl__control375() {
            global::System.Web.UI.LiteralControl __ctrl;
            global::System.Web.UI.LiteralControl __ctrl1;
            // The HTML comments inside this literal are sent to the browser as part of the markup,
            // so they mark where the details tab ends and the customize-fields tab begins in the
            // page source.
            __ctrl1 = new global::System.Web.UI.LiteralControl(@"

                        <!-- End of Password List Details Tab -->

                        <!-- Beginning of Customize Fields Tab -->
                            ");
            this.__PageInspector_SetTraceData(__ctrl1, null, 101058, 169, true);
            __ctrl = __ctrl1;
            return __ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl __BuildControl__control376() {
            global::System.Web.UI.LiteralControl __ctrl;
            global::System.Web.UI.LiteralControl __ctrl1;
            // Double quotes are doubled because this is a verbatim string. The fragment ends with
            // an opening <td>, so the next child, the Title checkbox, renders inside the first
            // body cell of the Field Name column.
            __ctrl1 = new global::System.Web.UI.LiteralControl(@"
                            <div style=""padding: 10px;"">
                                Below you can specify which fields are available, which ones are required fields, and select one or more Generic Fields and configure <br />their options accordingly.<br />
                            </div>

                            <div class=""title"" style=""padding-left: 10px;"">Standard Fields</div>
                            <div style=""padding-left: 10px; padding-right: 10px;"">
                            <table cellpadding=""0"" cellspacing=""0"" class=""mystyle"" style=""padding-left: 10px; padding-right: 10px;"">
                                <tr>
                                    <td style=""width: 300px;"">Field Name</td>
                                    <td style=""width: 70px; text-align: center;"">Required</td>
                                </tr>
                                <tr>
                                    <td>");
            this.__PageInspector_SetTraceData(__ctrl1, null, 101288, 950, true);
            __ctrl = __ctrl1;
            return __ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.CheckBox __BuildControlTitleCheckBox() {
            global::System.Web.UI.WebControls.CheckBox __ctrl;
            global::System.Web.UI.WebControls.CheckBox __ctrl1;
            __ctrl1 = new global::System.Web.UI.WebControls.CheckBox();
            this.TitleCheckBox = __ctrl1;
            __ctrl1.ApplyStyleSheetSkin(this);
            __ctrl1.ID = "TitleCheckBox";
            // An empty Text means the visible label comes from the "&nbsp;Title" literal that
            // follows, not from the checkbox itself.
            __ctrl1.Text = "";
            // Browsers leave disabled inputs out of form posts, so the Checked state of this box
            // is not changed by anything the user submits.
            __ctrl1.Enabled = false;
            // Checked is set to true when the control is built, so the box shows as ticked on
            // first render.
            __ctrl1.Checked = true;
            this.__PageInspector_SetTraceData(__ctrl1, null, 102238, 89, false);
            __ctrl = __ctrl1;
            return __ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl __BuildControl__control377() {
            global::System.Web.UI.LiteralControl __ctrl;
            global::System.Web.UI.LiteralControl __ctrl1;
            // Writes the visible "&nbsp;Title" label, closes the Field Name cell and opens a
            // centered cell in the Required column, where the next checkbox renders.
            __ctrl1 = new global::System.Web.UI.LiteralControl("&nbsp;Title</td>\r\n                                    <td style=\"text-align: center;" +
                    "\">");
            // The length argument passed to the trace hook here differs from the other literals,
            // but like the others it is passed through unchanged.
            this.__PageInspector_SetTraceData(__ctrl1, null, 102327, 86, true);
            __ctrl = __ctrl1;
            return __ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.CheckBox __BuildControlTitleRequiredCheckBox() {
            global::System.Web.UI.WebControls.CheckBox __ctrl;
            global::System.Web.UI.WebControls.CheckBox __ctrl1;
            __ctrl1 = new global::System.Web.UI.WebControls.CheckBox();
            this.TitleRequiredCheckBox = __ctrl1;
            __ctrl1.ApplyStyleSheetSkin(this);
            __ctrl1.ID = "TitleRequiredCheckBox";
            // Empty Text again leaves the box without a label of its own; the header cell
            // "Required" above it labels the column.
            __ctrl1.Text = "";
            // Checked is set before Enabled here and after it in TitleCheckBox; the two setters do
            // not depend on each other, so the order makes no difference.
            __ctrl1.Checked = true;
            __ctrl1.Enabled = false;
            this.__PageInspector_SetTraceData(__ctrl1, null, 102413, 97, false);
            __ctrl = __ctrl1;
            return __ctrl;
        }
    }
}
