/*
 * Builds part of the control tree for the password-template edit page: the password list details
 * tab ends with a reset-schedule block, and the standard-fields table that follows it begins. Each
 * builder creates one control, stores it in its page field when it has an ID, sets its properties
 * and returns it. Container builders (the details page view and Div1) call child builders in a
 * fixed sequence and pass each result to AddParsedSubObject, so the call sequence is the render
 * sequence. Static HTML between server controls comes from LiteralControl builders, so a tag
 * opened in one literal is often closed in a later one. The minute combo box gets its items from a
 * helper that appends them in order.
 */
using System.Collections.Generic;

using System.Web;
using System.Web.UI;
using System.Web.UI.WebControls;
using System.Web.UI.WebControls.WebParts;
using System.Data.SqlClient;
using System.Data.Sql;
using System.Net.Mail; 

using Telerik.Web.UI;

namespace ASP {
public partial class passwords_templates_edit_aspx : global::passwords_templates_edit
{
    /// <summary>
    /// Fills the collection it is given with the minute combo box's items. Each item comes from its
    /// own builder, control286 through control345, and is appended with Add. The dropdown lists
    /// items in exactly this call sequence, so inserting, removing or reordering a call shifts the
    /// index of every item after it. The method returns nothing; it only changes the collection
    /// passed in.
    /// </summary>
    private void __BuildControl__control285(Telerik.Web.UI.RadComboBoxItemCollection __ctrl) {
        Telerik.Web.UI.RadComboBoxItem __ctrl2;
        __ctrl2 = this.__BuildControl__control286();
        // When called from the minute combo builder the Items collection is brand new, so after
        // this first Add it holds 1 item. Each following pair of lines adds one more.
        __ctrl.Add(__ctrl2);
        Telerik.Web.UI.RadComboBoxItem __ctrl3;
        __ctrl3 = this.__BuildControl__control287();
        __ctrl.Add(__ctrl3);
        Telerik.Web.UI.RadComboBoxItem __ctrl4;
        __ctrl4 = this.__BuildControl__control288();
        __ctrl.Add(__ctrl4);
        Telerik.Web.UI.RadComboBoxItem __ctrl5;
        __ctrl5 = this.__BuildControl__control289();
        __ctrl.Add(__ctrl5);
        Telerik.Web.UI.RadComboBoxItem __ctrl6;
        __ctrl6 = this.__BuildControl__control290();
        __ctrl.Add(__ctrl6);
        Telerik.Web.UI.RadComboBoxItem __ctrl7;
        __ctrl7 = this.__BuildControl__control291();
        __ctrl.Add(__ctrl7);
        Telerik.Web.UI.RadComboBoxItem __ctrl8;
        __ctrl8 = this.__BuildControl__control292();
        __ctrl.Add(__ctrl8);
        Telerik.Web.UI.RadComboBoxItem __ctrl9;
        __ctrl9 = this.__BuildControl__control293();
        __ctrl.Add(__ctrl9);
        Telerik.Web.UI.RadComboBoxItem __ctrl10;
        __ctrl10 = this.__BuildControl__control294();
        __ctrl.Add(__ctrl10);
        Telerik.Web.UI.RadComboBoxItem __ctrl11;
        __ctrl11 = this.__BuildControl__control295();
        __ctrl.Add(__ctrl11);
        Telerik.Web.UI.RadComboBoxItem __ctrl12;
        __ctrl12 = this.__BuildControl__control296();
        __ctrl.Add(__ctrl12);
        Telerik.Web.UI.RadComboBoxItem __ctrl13;
        __ctrl13 = this.__BuildControl__control297();
        __ctrl.Add(__ctrl13);
        Telerik.Web.UI.RadComboBoxItem __ctrl14;
        __ctrl14 = this.__BuildControl__control298();
        __ctrl.Add(__ctrl14);
        Telerik.Web.UI.RadComboBoxItem __ctrl15;
        __ctrl15 = this.__BuildControl__control299();
        __ctrl.Add(__ctrl15);
        Telerik.Web.UI.RadComboBoxItem __ctrl16;
        __ctrl16 = this.__BuildControl__control300();
        __ctrl.Add(__ctrl16);
        Telerik.Web.UI.RadComboBoxItem __ctrl17;
        __ctrl17 = this.__BuildControl__control301();
        __ctrl.Add(__ctrl17);
        Telerik.Web.UI.RadComboBoxItem __ctrl18;
        __ctrl18 = this.__BuildControl__control302();
        __ctrl.Add(__ctrl18);
        Telerik.Web.UI.RadComboBoxItem __ctrl19;
        __ctrl19 = this.__BuildControl__control303();
        __ctrl.Add(__ctrl19);
        Telerik.Web.UI.RadComboBoxItem __ctrl20;
        __ctrl20 = this.__BuildControl__control304();
        __ctrl.Add(__ctrl20);
        Telerik.Web.UI.RadComboBoxItem __ctrl21;
        __ctrl21 = this.__BuildControl__control305();
        __ctrl.Add(__ctrl21);
        Telerik.Web.UI.RadComboBoxItem __ctrl22;
        __ctrl22 = this.__BuildControl__control306();
        __ctrl.Add(__ctrl22);
        Telerik.Web.UI.RadComboBoxItem __ctrl23;
        __ctrl23 = this.__BuildControl__control307();
        __ctrl.Add(__ctrl23);
        Telerik.Web.UI.RadComboBoxItem __ctrl24;
        __ctrl24 = this.__BuildControl__control308();
        __ctrl.Add(__ctrl24);
        Telerik.Web.UI.RadComboBoxItem __ctrl25;
        __ctrl25 = this.__BuildControl__control309();
        __ctrl.Add(__ctrl25);
        Telerik.Web.UI.RadComboBoxItem __ctrl26;
        __ctrl26 = this.__BuildControl__control310();
        __ctrl.Add(__ctrl26);
        Telerik.Web.UI.RadComboBoxItem __ctrl27;
        __ctrl27 = this.__BuildControl__control311();
        __ctrl.Add(__ctrl27);
        Telerik.Web.UI.RadComboBoxItem __ctrl28;
        __ctrl28 = this.__BuildControl__control312();
        __ctrl.Add(__ctrl28);
        Telerik.Web.UI.RadComboBoxItem __ctrl29;
        __ctrl29 = this.__BuildControl__control313();
        __ctrl.Add(__ctrl29);
        Telerik.Web.UI.RadComboBoxItem __ctrl30;
        __ctrl30 = this.__BuildControl__control314();
        __ctrl.Add(__ctrl30);
        Telerik.Web.UI.RadComboBoxItem __ctrl31;
        __ctrl31 = this.__BuildControl__control315();
        __ctrl.Add(__ctrl31);
        Telerik.Web.UI.RadComboBoxItem __ctrl32;
        __ctrl32 = this.__BuildControl__control316();
        __ctrl.Add(__ctrl32);
        Telerik.Web.UI.RadComboBoxItem __ctrl33;
        __ctrl33 = this.__BuildControl__control317();
        __ctrl.Add(__ctrl33);
        Telerik.Web.UI.RadComboBoxItem __ctrl34;
        __ctrl34 = this.__BuildControl__control318();
        __ctrl.Add(__ctrl34);
        Telerik.Web.UI.RadComboBoxItem __ctrl35;
        __ctrl35 = this.__BuildControl__control319();
        __ctrl.Add(__ctrl35);
        Telerik.Web.UI.RadComboBoxItem __ctrl36;
        __ctrl36 = this.__BuildControl__control320();
        __ctrl.Add(__ctrl36);
        Telerik.Web.UI.RadComboBoxItem __ctrl37;
        __ctrl37 = this.__BuildControl__control321();
        __ctrl.Add(__ctrl37);
        Telerik.Web.UI.RadComboBoxItem __ctrl38;
        __ctrl38 = this.__BuildControl__control322();
        __ctrl.Add(__ctrl38);
        Telerik.Web.UI.RadComboBoxItem __ctrl39;
        __ctrl39 = this.__BuildControl__control323();
        __ctrl.Add(__ctrl39);
        Telerik.Web.UI.RadComboBoxItem __ctrl40;
        __ctrl40 = this.__BuildControl__control324();
        __ctrl.Add(__ctrl40);
        Telerik.Web.UI.RadComboBoxItem __ctrl41;
        __ctrl41 = this.__BuildControl__control325();
        __ctrl.Add(__ctrl41);
        Telerik.Web.UI.RadComboBoxItem __ctrl42;
        __ctrl42 = this.__BuildControl__control326();
        __ctrl.Add(__ctrl42);
        Telerik.Web.UI.RadComboBoxItem __ctrl43;
        __ctrl43 = this.__BuildControl__control327();
        __ctrl.Add(__ctrl43);
        Telerik.Web.UI.RadComboBoxItem __ctrl44;
        __ctrl44 = this.__BuildControl__control328();
        __ctrl.Add(__ctrl44);
        Telerik.Web.UI.RadComboBoxItem __ctrl45;
        __ctrl45 = this.__BuildControl__control329();
        __ctrl.Add(__ctrl45);
        Telerik.Web.UI.RadComboBoxItem __ctrl46;
        __ctrl46 = this.__BuildControl__control330();
        __ctrl.Add(__ctrl46);
        Telerik.Web.UI.RadComboBoxItem __ctrl47;
        __ctrl47 = this.__BuildControl__control331();
        __ctrl.Add(__ctrl47);
        Telerik.Web.UI.RadComboBoxItem __ctrl48;
        __ctrl48 = this.__BuildControl__control332();
        __ctrl.Add(__ctrl48);
        Telerik.Web.UI.RadComboBoxItem __ctrl49;
        __ctrl49 = this.__BuildControl__control333();
        __ctrl.Add(__ctrl49);
        Telerik.Web.UI.RadComboBoxItem __ctrl50;
        __ctrl50 = this.__BuildControl__control334();
        __ctrl.Add(__ctrl50);
        Telerik.Web.UI.RadComboBoxItem __ctrl51;
        __ctrl51 = this.__BuildControl__control335();
        __ctrl.Add(__ctrl51);
        Telerik.Web.UI.RadComboBoxItem __ctrl52;
        __ctrl52 = this.__BuildControl__control336();
        __ctrl.Add(__ctrl52);
        Telerik.Web.UI.RadComboBoxItem __ctrl53;
        __ctrl53 = this.__BuildControl__control337();
        __ctrl.Add(__ctrl53);
        Telerik.Web.UI.RadComboBoxItem __ctrl54;
        __ctrl54 = this.__BuildControl__control338();
        __ctrl.Add(__ctrl54);
        Telerik.Web.UI.RadComboBoxItem __ctrl55;
        __ctrl55 = this.__BuildControl__control339();
        __ctrl.Add(__ctrl55);
        Telerik.Web.UI.RadComboBoxItem __ctrl56;
        __ctrl56 = this.__BuildControl__control340();
        __ctrl.Add(__ctrl56);
        Telerik.Web.UI.RadComboBoxItem __ctrl57;
        __ctrl57 = this.__BuildControl__control341();
        __ctrl.Add(__ctrl57);
        Telerik.Web.UI.RadComboBoxItem __ctrl58;
        __ctrl58 = this.__BuildControl__control342();
        __ctrl.Add(__ctrl58);
        Telerik.Web.UI.RadComboBoxItem __ctrl59;
        __ctrl59 = this.__BuildControl__control343();
        __ctrl.Add(__ctrl59);
        Telerik.Web.UI.RadComboBoxItem __ctrl60;
        __ctrl60 = this.__BuildControl__control344();
        __ctrl.Add(__ctrl60);
        Telerik.Web.UI.RadComboBoxItem __ctrl61;
        __ctrl61 = this.__BuildControl__control345();
        // This is the last item. The builder numbers run from 286 to 345, and 345 − 286 + 1 = 60,
        // so the combo box ends with 60 items.
        __ctrl.Add(__ctrl61);
    }
    
    /// <summary>
    /// Creates the minute picker of the reset schedule, sets its appearance and fills its items.
    /// Div1 adds it as a child right after the hour combo box and the control284 literal. Building
    /// this control also runs the 60 item builders through control285.
    /// </summary>
    private Telerik.Web.UI.RadComboBox __BuildControlAG_MinuteRadComboBox() {
        Telerik.Web.UI.RadComboBox __ctrl;

#line 205 "administration/customize_template/edit.aspx"
        // The instance is stored in the page field before anything else. Page code that reads
        // AG_MinuteRadComboBox then sees the same object that is placed in the tree and returned
        // below.
        this.AG_MinuteRadComboBox = new Telerik.Web.UI.RadComboBox();

#line 205 "administration/customize_template/edit.aspx"
        // The local is only an alias for the field; every setting below goes to the same instance.
        __ctrl = this.AG_MinuteRadComboBox;
        // Any style sheet theme skin is applied before the explicit settings that follow, so those
        // settings win over skin values. Moving this call below them would let the skin overwrite
        // Skin, Width and the dropdown settings.
        __ctrl.ApplyStyleSheetSkin(this);
        // The ID must be set before the control joins its parent. Post data is matched to the
        // control by the name derived from it, so renaming the ID breaks round-tripping of the
        // selected minute.
        __ctrl.ID = "AG_MinuteRadComboBox";
        

#line 205 "administration/customize_template/edit.aspx"
        ((Telerik.Web.UI.RadDataBoundControl)(__ctrl)).Skin = "Metro";



#line 208 "administration/customize_template/edit.aspx"
        ((Telerik.Web.UI.RadDataBoundControl)(__ctrl)).Width = new System.Web.UI.WebControls.Unit(45D, System.Web.UI.WebControls.UnitType.Pixel);


#line 219 "administration/customize_template/edit.aspx"
        ((Telerik.Web.UI.RadComboBox)(__ctrl)).DropDownWidth = new System.Web.UI.WebControls.Unit(280D, System.Web.UI.WebControls.UnitType.Pixel);


#line 272 "administration/customize_template/edit.aspx"
        ((Telerik.Web.UI.RadComboBox)(__ctrl)).DropDownCssClass = "multipleRowsColumns";
        
        // Items are added last, into the combo box's own Items collection, after every appearance
        // setting. The 45-pixel box opens a 280-pixel dropdown styled by the multipleRowsColumns
        // class to show the 60 entries.
        this.__BuildControl__control285(__ctrl.Items);
        
        #line default
        #line hidden

        // Passes the finished control to __PageInspector_SetTraceData with fixed arguments before
        // returning it. The final flag is false here, as it is for every non-literal builder in
        // this file, and true for every literal builder.
        this.__PageInspector_SetTraceData(__ctrl, null, 84049, 7964, false);
        return __ctrl;
    }
    
    /// <summary>
    /// Builds the text that sits between the minute combo box and the days text box. The user sees
    /// "… Minute, and add [days] Days to the Expiry Date".
    /// </summary>
    private System.Web.UI.LiteralControl __BuildControl__control346() {
        System.Web.UI.LiteralControl __ctrl;
        
        #line 343 "administration/customize_template/edit.aspx"
        // LiteralControl text is written to the response as-is. The line break and indent collapse
        // to whitespace in HTML, while &nbsp; keeps a visible space after the combo box.
        __ctrl = new System.Web.UI.LiteralControl("\r\n                                                        &nbsp;Minute, and add ");
        
        #line default
        #line hidden

        this.__PageInspector_SetTraceData(__ctrl, null, 92013, 80, true);
        return __ctrl;
    }
    
    /// <summary>
    /// Creates the text box that holds the number of days in the reset schedule sentence. Div1
    /// places it between the "Minute, and add" literal and the "Days to the Expiry Date" literal.
    /// </summary>
    private System.Web.UI.WebControls.TextBox __BuildControlAddDaysToExpiryDate() {
        System.Web.UI.WebControls.TextBox __ctrl;

#line 348 "administration/customize_template/edit.aspx"
        // Stored in the page field first, so page code reads the same instance that is rendered.
        this.AddDaysToExpiryDate = new System.Web.UI.WebControls.TextBox();

#line 348 "administration/customize_template/edit.aspx"
        __ctrl = this.AddDaysToExpiryDate;
        // Any style sheet theme skin is applied before the width, length and text are set, so
        // those explicit values override it.
        __ctrl.ApplyStyleSheetSkin(this);
        __ctrl.ID = "AddDaysToExpiryDate";



#line 348 "administration/customize_template/edit.aspx"
        // A fixed 30-pixel width keeps the box inline within the schedule sentence.
        __ctrl.Width = new System.Web.UI.WebControls.Unit(30D, System.Web.UI.WebControls.UnitType.Pixel);


#line 566 "administration/customize_template/edit.aspx"
        // 0xff is 255 characters. MaxLength reaches the browser as the rendered maxlength
        // attribute; it does not limit values posted by other means.
        __ctrl.MaxLength = 0xff;


#line 566 "administration/customize_template/edit.aspx"
        // The default is the string "90", not a number, and it is what readers of Text see until
        // the user changes it. On a postback the submitted text replaces it, because post data is
        // applied after the tree is built.
        __ctrl.Text = "90";
        
        #line default
        #line hidden

        // The trace call uses the non-literal flag, false.
        this.__PageInspector_SetTraceData(__ctrl, null, 92093, 106, false);
        return __ctrl;
    }
    
    /// <summary>
    /// Builds the literal that finishes the schedule sentence and closes the surrounding layout
    /// markup. It is the last child Div1 adds.
    /// </summary>
    private System.Web.UI.LiteralControl __BuildControl__control347() {
        System.Web.UI.LiteralControl __ctrl;
        
        #line 355 "administration/customize_template/edit.aspx"
        // The leading space separates the days box from the word "Days". The two end tags close
        // div elements from the surrounding literal markup, not Div1, which is a server control
        // and writes its own end tag.
        __ctrl = new System.Web.UI.LiteralControl(" Days to the Expiry Date\r\n                                                        </div>\r\n                                                    </div>\r\n                                                    \r\n                                                ");
        
        #line default
        #line hidden

        this.__PageInspector_SetTraceData(__ctrl, null, 92199, 252, true);
        return __ctrl;
    }
    
    /// <summary>
    /// Builds the reset-schedule block as a server-side div and adds 13 children in render order.
    /// The details page view adds this block as its second-to-last child.
    /// </summary>
    private System.Web.UI.HtmlControls.HtmlGenericControl __BuildControlDiv1() {
        System.Web.UI.HtmlControls.HtmlGenericControl __ctrl;

#line 332 "administration/customize_template/edit.aspx"
        // HtmlGenericControl with the tag name "div" renders as a div element. It carries whatever
        // attributes are added below.
        this.Div1 = new System.Web.UI.HtmlControls.HtmlGenericControl("div");

#line 332 "administration/customize_template/edit.aspx"
        __ctrl = this.Div1;

#line 332 "administration/customize_template/edit.aspx"
        // The ID makes the div addressable from page code through the Div1 field and gives it an
        // id in the rendered HTML.
        __ctrl.ID = "Div1";


#line 98 "administration/customize_template/edit.aspx"
        // Adds 10 pixels of space above the schedule block. It goes in as a raw attribute string,
        // not through a Style property, so it is rendered exactly as written.
        __ctrl.Attributes.Add("style", "padding-top: 10px;");
        // AddParsedSubObject appends each child to the div's Controls collection. The sequence of
        // calls below therefore fixes the sequence in the rendered HTML.
        System.Web.UI.IParserAccessor __parser = ((System.Web.UI.IParserAccessor)(__ctrl));
        // These locals are numbered by declaration, not by the sequence in which the children are
        // added. __ctrl2 through __ctrl5 are filled last, so the variable number says nothing
        // about position.
        System.Web.UI.LiteralControl __ctrl1;
        Telerik.Web.UI.RadComboBox __ctrl2;
        System.Web.UI.LiteralControl __ctrl3;
        System.Web.UI.WebControls.TextBox __ctrl4;
        System.Web.UI.LiteralControl __ctrl5;
        System.Web.UI.WebControls.Image __ctrl6;
        System.Web.UI.LiteralControl __ctrl7;
        System.Web.UI.WebControls.Label __ctrl8;
        System.Web.UI.LiteralControl __ctrl9;
        System.Web.UI.WebControls.CheckBox __ctrl10;
        System.Web.UI.LiteralControl __ctrl11;
        Telerik.Web.UI.RadComboBox __ctrl12;
        System.Web.UI.LiteralControl __ctrl13;
        
        
        // First child: a literal from control255 that opens the block's markup before the image.
        __ctrl1 = this.__BuildControl__control255();

#line 333 "administration/customize_template/edit.aspx"
        __parser.AddParsedSubObject(__ctrl1);
        
        
        // APR_Image is the second child. It renders between the opening literal and the control256
        // literal.
        __ctrl6 = this.__BuildControlAPR_Image();

#line 337 "administration/customize_template/edit.aspx"
        __parser.AddParsedSubObject(__ctrl6);
        
        
        __ctrl7 = this.__BuildControl__control256();

#line 338 "administration/customize_template/edit.aspx"
        __parser.AddParsedSubObject(__ctrl7);
        
        
        // APR_Label is the fourth child, placed after the image and its following literal.
        __ctrl8 = this.__BuildControlAPR_Label();

#line 339 "administration/customize_template/edit.aspx"
        __parser.AddParsedSubObject(__ctrl8);
        
        
        __ctrl9 = this.__BuildControl__control257();

#line 340 "administration/customize_template/edit.aspx"
        __parser.AddParsedSubObject(__ctrl9);
        
        
        // The EnablePasswordResetSchedule check box is the sixth child. It comes ahead of the hour
        // and minute pickers that make up the schedule itself.
        __ctrl10 = this.__BuildControlEnablePasswordResetSchedule();

#line 341 "administration/customize_template/edit.aspx"
        __parser.AddParsedSubObject(__ctrl10);
        
        
        __ctrl11 = this.__BuildControl__control258();

#line 342 "administration/customize_template/edit.aspx"
        __parser.AddParsedSubObject(__ctrl11);
        
        
        // The hour combo box is the eighth child. It goes in __ctrl12 even though it is added
        // before __ctrl2.
        __ctrl12 = this.__BuildControlAG_HourRadComboBox();

#line 343 "administration/customize_template/edit.aspx"
        __parser.AddParsedSubObject(__ctrl12);
        
        
        __ctrl13 = this.__BuildControl__control284();

#line 344 "administration/customize_template/edit.aspx"
        __parser.AddParsedSubObject(__ctrl13);
        
        
        // The minute combo box is the tenth child. It goes in __ctrl2, the lowest-numbered control
        // local, but it must stay after the hour combo box and control284 for the sentence to read
        // correctly.
        __ctrl2 = this.__BuildControlAG_MinuteRadComboBox();

#line 345 "administration/customize_template/edit.aspx"
        __parser.AddParsedSubObject(__ctrl2);
        
        
        __ctrl3 = this.__BuildControl__control346();

#line 346 "administration/customize_template/edit.aspx"
        __parser.AddParsedSubObject(__ctrl3);
        
        
        // The days text box is the twelfth child. It sits between the "Minute, and add" and "Days
        // to the Expiry Date" literals, so it renders inside that sentence.
        __ctrl4 = this.__BuildControlAddDaysToExpiryDate();

#line 347 "administration/customize_template/edit.aspx"
        __parser.AddParsedSubObject(__ctrl4);
        
        
        // The closing literal is the thirteenth and last child. Adding any control after it would
        // render outside the divs this text closes.
        __ctrl5 = this.__BuildControl__control347();

#line 349 "administration/customize_template/edit.aspx"
        __parser.AddParsedSubObject(__ctrl5);
        
        #line default
        #line hidden

        // The trace call for the div uses the non-literal flag, false.
        this.__PageInspector_SetTraceData(__ctrl, null, 79078, 13379, false);
        return __ctrl;
    }
    
    /// <summary>
    /// Builds the literal that closes the details tab layout. The page view adds it right after
    /// Div1, so the schedule block renders inside the fieldset and table cell that this text ends.
    /// </summary>
    private System.Web.UI.LiteralControl __BuildControl__control348() {
        System.Web.UI.LiteralControl __ctrl;
        
        #line 360 "administration/customize_template/edit.aspx"
        // This text closes a fieldset, a table cell, a row, a table and a div, in that order. Any
        // markup added between Div1 and this literal would land inside those elements.
        __ctrl = new System.Web.UI.LiteralControl("\r\n                                            </fieldset>                                          \r\n                                        </td>\r\n                                    </tr>\r\n                                </table>\r\n\r\n                                </div>\r\n                            ");
        
        #line default
        #line hidden

        this.__PageInspector_SetTraceData(__ctrl, null, 92457, 303, true);
        return __ctrl;
    }
    
    /// <summary>
    /// Builds the password list details tab as a RadPageView and adds 87 children in render order.
    /// The children alternate between literal markup and server controls: labels, text boxes, AJAX
    /// panels, images, check boxes and finally Div1.
    /// </summary>
    private Telerik.Web.UI.RadPageView __BuildControlPasswordListDetailsPage() {
        Telerik.Web.UI.RadPageView __ctrl;

#line 47 "administration/customize_template/edit.aspx"
        // The page view is stored in its page field first, so page code and the tab's other logic
        // refer to the instance placed in the tree.
        this.PasswordListDetailsPage = new Telerik.Web.UI.RadPageView();

#line 47 "administration/customize_template/edit.aspx"
        __ctrl = this.PasswordListDetailsPage;
        // Any style sheet theme skin is applied before the ID is set and before children are
        // added.
        __ctrl.ApplyStyleSheetSkin(this);
        __ctrl.ID = "PasswordListDetailsPage";
        // AddParsedSubObject appends each child to the page view's Controls collection. The
        // sequence of calls fixes the rendered layout.
        System.Web.UI.IParserAccessor __parser = ((System.Web.UI.IParserAccessor)(__ctrl));
        // Every odd-numbered local from __ctrl1 to __ctrl87 is a LiteralControl and every
        // even-numbered one is a control. That gives 44 literals and 43 controls, so each control
        // is framed by markup on both sides.
        System.Web.UI.LiteralControl __ctrl1;
        System.Web.UI.WebControls.Image __ctrl2;
        System.Web.UI.LiteralControl __ctrl3;
        System.Web.UI.WebControls.Label __ctrl4;
        System.Web.UI.LiteralControl __ctrl5;
        System.Web.UI.WebControls.TextBox __ctrl6;
        System.Web.UI.LiteralControl __ctrl7;
        System.Web.UI.WebControls.Label __ctrl8;
        System.Web.UI.LiteralControl __ctrl9;
        System.Web.UI.WebControls.TextBox __ctrl10;
        System.Web.UI.LiteralControl __ctrl11;
        System.Web.UI.WebControls.Label __ctrl12;
        System.Web.UI.LiteralControl __ctrl13;
        Telerik.Web.UI.RadAjaxPanel __ctrl14;
        System.Web.UI.LiteralControl __ctrl15;
        System.Web.UI.WebControls.Label __ctrl16;
        System.Web.UI.LiteralControl __ctrl17;
        Telerik.Web.UI.RadAjaxPanel __ctrl18;
        System.Web.UI.LiteralControl __ctrl19;
        System.Web.UI.WebControls.Label __ctrl20;
        System.Web.UI.LiteralControl __ctrl21;
        Telerik.Web.UI.RadAjaxPanel __ctrl22;
        System.Web.UI.LiteralControl __ctrl23;
        System.Web.UI.WebControls.Label __ctrl24;
        System.Web.UI.LiteralControl __ctrl25;
        Telerik.Web.UI.RadAjaxPanel __ctrl26;
        System.Web.UI.LiteralControl __ctrl27;
        System.Web.UI.WebControls.Label __ctrl28;
        System.Web.UI.LiteralControl __ctrl29;
        Telerik.Web.UI.RadAjaxPanel __ctrl30;
        System.Web.UI.LiteralControl __ctrl31;
        System.Web.UI.WebControls.Image __ctrl32;
        System.Web.UI.LiteralControl __ctrl33;
        System.Web.UI.WebControls.CheckBox __ctrl34;
        System.Web.UI.LiteralControl __ctrl35;
        System.Web.UI.WebControls.Image __ctrl36;
        System.Web.UI.LiteralControl __ctrl37;
        System.Web.UI.WebControls.CheckBox __ctrl38;
        System.Web.UI.LiteralControl __ctrl39;
        System.Web.UI.WebControls.Image __ctrl40;
        System.Web.UI.LiteralControl __ctrl41;
        System.Web.UI.WebControls.CheckBox __ctrl42;
        System.Web.UI.LiteralControl __ctrl43;
        System.Web.UI.WebControls.Image __ctrl44;
        System.Web.UI.LiteralControl __ctrl45;
        System.Web.UI.WebControls.CheckBox __ctrl46;
        System.Web.UI.LiteralControl __ctrl47;
        System.Web.UI.WebControls.Image __ctrl48;
        System.Web.UI.LiteralControl __ctrl49;
        System.Web.UI.WebControls.CheckBox __ctrl50;
        System.Web.UI.LiteralControl __ctrl51;
        System.Web.UI.WebControls.TextBox __ctrl52;
        System.Web.UI.LiteralControl __ctrl53;
        System.Web.UI.WebControls.CheckBox __ctrl54;
        System.Web.UI.LiteralControl __ctrl55;
        System.Web.UI.WebControls.CheckBox __ctrl56;
        System.Web.UI.LiteralControl __ctrl57;
        System.Web.UI.WebControls.CheckBox __ctrl58;
        System.Web.UI.LiteralControl __ctrl59;
        System.Web.UI.WebControls.CheckBox __ctrl60;
        System.Web.UI.LiteralControl __ctrl61;
        System.Web.UI.WebControls.Image __ctrl62;
        System.Web.UI.LiteralControl __ctrl63;
        System.Web.UI.WebControls.CheckBox __ctrl64;
        System.Web.UI.LiteralControl __ctrl65;
        System.Web.UI.WebControls.Image __ctrl66;
        System.Web.UI.LiteralControl __ctrl67;
        System.Web.UI.WebControls.CheckBox __ctrl68;
        System.Web.UI.LiteralControl __ctrl69;
        System.Web.UI.WebControls.CheckBox __ctrl70;
        System.Web.UI.LiteralControl __ctrl71;
        System.Web.UI.WebControls.CheckBox __ctrl72;
        System.Web.UI.LiteralControl __ctrl73;
        System.Web.UI.WebControls.TextBox __ctrl74;
        System.Web.UI.LiteralControl __ctrl75;
        System.Web.UI.WebControls.CheckBox __ctrl76;
        System.Web.UI.LiteralControl __ctrl77;
        System.Web.UI.WebControls.TextBox __ctrl78;
        System.Web.UI.LiteralControl __ctrl79;
        System.Web.UI.WebControls.CheckBox __ctrl80;
        System.Web.UI.LiteralControl __ctrl81;
        System.Web.UI.WebControls.Image __ctrl82;
        System.Web.UI.LiteralControl __ctrl83;
        System.Web.UI.WebControls.CheckBox __ctrl84;
        System.Web.UI.LiteralControl __ctrl85;
        System.Web.UI.HtmlControls.HtmlGenericControl __ctrl86;
        System.Web.UI.LiteralControl __ctrl87;

        // Opening markup for the tab, before the first image.
        __ctrl1 = this.__BuildControl__control29();
        __parser.AddParsedSubObject(__ctrl1);

        __ctrl2 = this.__BuildControlImage14();
        __parser.AddParsedSubObject(__ctrl2);

        __ctrl3 = this.__BuildControl__control30();
        __parser.AddParsedSubObject(__ctrl3);

        __ctrl4 = this.__BuildControlLabel1();
        __parser.AddParsedSubObject(__ctrl4);

        __ctrl5 = this.__BuildControl__control31();
        __parser.AddParsedSubObject(__ctrl5);

        // PasswordList is a text box framed by the Label1 label before it and the next literal
        // after it.
        __ctrl6 = this.__BuildControlPasswordList();
        __parser.AddParsedSubObject(__ctrl6);

        __ctrl7 = this.__BuildControl__control32();
        __parser.AddParsedSubObject(__ctrl7);

        __ctrl8 = this.__BuildControlLabel3();
        __parser.AddParsedSubObject(__ctrl8);

        __ctrl9 = this.__BuildControl__control33();
        __parser.AddParsedSubObject(__ctrl9);

        // Description is a second text box, preceded by Label3 and its surrounding literals.
        __ctrl10 = this.__BuildControlDescription();
        __parser.AddParsedSubObject(__ctrl10);

        __ctrl11 = this.__BuildControl__control34();
        __parser.AddParsedSubObject(__ctrl11);

        __ctrl12 = this.__BuildControlLabel4();
        __parser.AddParsedSubObject(__ctrl12);

        __ctrl13 = this.__BuildControl__control35();
        __parser.AddParsedSubObject(__ctrl13);

        // The first of five RadAjaxPanel children, each introduced by its own label (Label4
        // through Label8).
        __ctrl14 = this.__BuildControlNodeImagePanel();
        __parser.AddParsedSubObject(__ctrl14);

        __ctrl15 = this.__BuildControl__control42();
        __parser.AddParsedSubObject(__ctrl15);

        __ctrl16 = this.__BuildControlLabel5();
        __parser.AddParsedSubObject(__ctrl16);

        __ctrl17 = this.__BuildControl__control43();
        __parser.AddParsedSubObject(__ctrl17);

        __ctrl18 = this.__BuildControlStrengthPolicyPanel();
        __parser.AddParsedSubObject(__ctrl18);

        __ctrl19 = this.__BuildControl__control48();
        __parser.AddParsedSubObject(__ctrl19);

        __ctrl20 = this.__BuildControlLabel6();
        __parser.AddParsedSubObject(__ctrl20);

        __ctrl21 = this.__BuildControl__control49();
        __parser.AddParsedSubObject(__ctrl21);

        __ctrl22 = this.__BuildControlPasswordGeneratorPanel();
        __parser.AddParsedSubObject(__ctrl22);

        __ctrl23 = this.__BuildControl__control54();
        __parser.AddParsedSubObject(__ctrl23);

        __ctrl24 = this.__BuildControlLabel7();
        __parser.AddParsedSubObject(__ctrl24);

        __ctrl25 = this.__BuildControl__control55();
        __parser.AddParsedSubObject(__ctrl25);

        __ctrl26 = this.__BuildControlCodePagePanel();
        __parser.AddParsedSubObject(__ctrl26);

        __ctrl27 = this.__BuildControl__control204();
        __parser.AddParsedSubObject(__ctrl27);

        __ctrl28 = this.__BuildControlLabel8();
        __parser.AddParsedSubObject(__ctrl28);

        __ctrl29 = this.__BuildControl__control205();
        __parser.AddParsedSubObject(__ctrl29);

        // RadAjaxPanel1 is the last AJAX panel. After it the tab switches to a run of images and
        // check boxes.
        __ctrl30 = this.__BuildControlRadAjaxPanel1();
        __parser.AddParsedSubObject(__ctrl30);

        __ctrl31 = this.__BuildControl__control227();
        __parser.AddParsedSubObject(__ctrl31);

        // From here the children mostly come as an image, a literal and then a check box, so each
        // image renders just before the check box that follows it.
        __ctrl32 = this.__BuildControlImage13();
        __parser.AddParsedSubObject(__ctrl32);

        __ctrl33 = this.__BuildControl__control228();
        __parser.AddParsedSubObject(__ctrl33);

        __ctrl34 = this.__BuildControlAllowExport();
        __parser.AddParsedSubObject(__ctrl34);

        __ctrl35 = this.__BuildControl__control229();
        __parser.AddParsedSubObject(__ctrl35);

        __ctrl36 = this.__BuildControlAllowExportImage();
        __parser.AddParsedSubObject(__ctrl36);

        __ctrl37 = this.__BuildControl__control230();
        __parser.AddParsedSubObject(__ctrl37);

        __ctrl38 = this.__BuildControlTimeBasedAccessRequired();
        __parser.AddParsedSubObject(__ctrl38);

        __ctrl39 = this.__BuildControl__control231();
        __parser.AddParsedSubObject(__ctrl39);

        __ctrl40 = this.__BuildControlImage3();
        __parser.AddParsedSubObject(__ctrl40);

        __ctrl41 = this.__BuildControl__control232();
        __parser.AddParsedSubObject(__ctrl41);

        __ctrl42 = this.__BuildControlHandshakeApprovalRequired();
        __parser.AddParsedSubObject(__ctrl42);

        __ctrl43 = this.__BuildControl__control233();
        __parser.AddParsedSubObject(__ctrl43);

        __ctrl44 = this.__BuildControlImage4();
        __parser.AddParsedSubObject(__ctrl44);

        __ctrl45 = this.__BuildControl__control234();
        __parser.AddParsedSubObject(__ctrl45);

        // PasswordResetEnabled is a separate check box from EnablePasswordResetSchedule. That one
        // is built much later, inside Div1.
        __ctrl46 = this.__BuildControlPasswordResetEnabled();
        __parser.AddParsedSubObject(__ctrl46);

        __ctrl47 = this.__BuildControl__control235();
        __parser.AddParsedSubObject(__ctrl47);

        __ctrl48 = this.__BuildControlImage5();
        __parser.AddParsedSubObject(__ctrl48);

        __ctrl49 = this.__BuildControl__control236();
        __parser.AddParsedSubObject(__ctrl49);

        __ctrl50 = this.__BuildControlPreventPasswordReuseCheckBox();
        __parser.AddParsedSubObject(__ctrl50);

        __ctrl51 = this.__BuildControl__control237();
        __parser.AddParsedSubObject(__ctrl51);

        // PreventPasswordReuse is a text box placed right after PreventPasswordReuseCheckBox, with
        // one literal between them.
        __ctrl52 = this.__BuildControlPreventPasswordReuse();
        __parser.AddParsedSubObject(__ctrl52);

        __ctrl53 = this.__BuildControl__control238();
        __parser.AddParsedSubObject(__ctrl53);

        __ctrl54 = this.__BuildControlForcePasswordGenerator();
        __parser.AddParsedSubObject(__ctrl54);

        __ctrl55 = this.__BuildControl__control239();
        __parser.AddParsedSubObject(__ctrl55);

        __ctrl56 = this.__BuildControlHidePasswords();
        __parser.AddParsedSubObject(__ctrl56);

        __ctrl57 = this.__BuildControl__control240();
        __parser.AddParsedSubObject(__ctrl57);

        __ctrl58 = this.__BuildControlShowGuide();
        __parser.AddParsedSubObject(__ctrl58);

        __ctrl59 = this.__BuildControl__control241();
        __parser.AddParsedSubObject(__ctrl59);

        __ctrl60 = this.__BuildControlPreventDragDrop();
        __parser.AddParsedSubObject(__ctrl60);

        __ctrl61 = this.__BuildControl__control242();
        __parser.AddParsedSubObject(__ctrl61);

        __ctrl62 = this.__BuildControlImage12();
        __parser.AddParsedSubObject(__ctrl62);

        __ctrl63 = this.__BuildControl__control243();
        __parser.AddParsedSubObject(__ctrl63);

        __ctrl64 = this.__BuildControlPreventBadPasswordUse();
        __parser.AddParsedSubObject(__ctrl64);

        __ctrl65 = this.__BuildControl__control244();
        __parser.AddParsedSubObject(__ctrl65);

        __ctrl66 = this.__BuildControlImage11();
        __parser.AddParsedSubObject(__ctrl66);

        __ctrl67 = this.__BuildControl__control245();
        __parser.AddParsedSubObject(__ctrl67);

        __ctrl68 = this.__BuildControlProvideAccessReason();
        __parser.AddParsedSubObject(__ctrl68);

        __ctrl69 = this.__BuildControl__control246();
        __parser.AddParsedSubObject(__ctrl69);

        // PreventExpiryDateModification starts a run of expiry-date settings that continues
        // through ResetExpiryDate.
        __ctrl70 = this.__BuildControlPreventExpiryDateModification();
        __parser.AddParsedSubObject(__ctrl70);

        __ctrl71 = this.__BuildControl__control247();
        __parser.AddParsedSubObject(__ctrl71);

        __ctrl72 = this.__BuildControlSetExpiryDateOption();
        __parser.AddParsedSubObject(__ctrl72);

        __ctrl73 = this.__BuildControl__control248();
        __parser.AddParsedSubObject(__ctrl73);

        // The SetExpiryDate text box follows its SetExpiryDateOption check box, with one literal
        // between them.
        __ctrl74 = this.__BuildControlSetExpiryDate();
        __parser.AddParsedSubObject(__ctrl74);

        __ctrl75 = this.__BuildControl__control249();
        __parser.AddParsedSubObject(__ctrl75);

        __ctrl76 = this.__BuildControlExpiryDateResetOption();
        __parser.AddParsedSubObject(__ctrl76);

        __ctrl77 = this.__BuildControl__control250();
        __parser.AddParsedSubObject(__ctrl77);

        // The ResetExpiryDate text box follows the ExpiryDateResetOption check box in the same
        // way.
        __ctrl78 = this.__BuildControlResetExpiryDate();
        __parser.AddParsedSubObject(__ctrl78);

        __ctrl79 = this.__BuildControl__control251();
        __parser.AddParsedSubObject(__ctrl79);

        __ctrl80 = this.__BuildControlAuthenticationPerSession();
        __parser.AddParsedSubObject(__ctrl80);

        __ctrl81 = this.__BuildControl__control252();
        __parser.AddParsedSubObject(__ctrl81);

        __ctrl82 = this.__BuildControlImage9();
        __parser.AddParsedSubObject(__ctrl82);

        __ctrl83 = this.__BuildControl__control253();
        __parser.AddParsedSubObject(__ctrl83);

        __ctrl84 = this.__BuildControlShowActiveDirectoryActions();
        __parser.AddParsedSubObject(__ctrl84);

        __ctrl85 = this.__BuildControl__control254();
        __parser.AddParsedSubObject(__ctrl85);

        // Building Div1 here also builds the whole reset-schedule block, including the hour and
        // minute combo boxes and the 60 minute items. All of that work happens as part of building
        // this page view.
        __ctrl86 = this.__BuildControlDiv1();
        __parser.AddParsedSubObject(__ctrl86);

        // Closing markup comes last, so Div1 renders inside the fieldset, table and div it ends.
        __ctrl87 = this.__BuildControl__control348();
        __parser.AddParsedSubObject(__ctrl87);
        
        #line default
        #line hidden

        // The trace call for the page view uses the non-literal flag, false.
        this.__PageInspector_SetTraceData(__ctrl, null, 35728, 57054, false);
        return __ctrl;
    }
    
    /// <summary>
    /// Builds the literal that separates the details tab from the customize fields section.
    /// </summary>
    private System.Web.UI.LiteralControl __BuildControl__control349() {
        System.Web.UI.LiteralControl __ctrl;
        
        #line 1580 "administration/customize_template/edit.aspx"
        // The HTML comments in this text are sent to the browser as part of the response, because
        // literal text is written as-is. They are not server-side comments.
        __ctrl = new System.Web.UI.LiteralControl("\r\n\r\n                        <!-- End of Password List Details Tab -->\r\n\r\n                        <!-- Beginning of Customize Fields Tab -->\r\n                            ");
        
        #line default
        #line hidden

        this.__PageInspector_SetTraceData(__ctrl, null, 92782, 169, true);
        return __ctrl;
    }
    
    /// <summary>
    /// Builds the introduction and the opening of the standard-fields table. The check boxes built
    /// next are placed inside its first row.
    /// </summary>
    private System.Web.UI.LiteralControl __BuildControl__control350() {
        System.Web.UI.LiteralControl __ctrl;
        
        #line 1586 "administration/customize_template/edit.aspx"
        // The table header has two columns: Field Name at 300 pixels and Required at 70 pixels,
        // centred. The text ends inside an open td of the first row, which the Title check box and
        // the following literal fill and close.
        __ctrl = new System.Web.UI.LiteralControl("\r\n                            <div style=\"padding: 10px;\">\r\n                                Below you can specify which fields are available, which ones are required fields, and select one or more Generic Fields and configure <br />their options accordingly.<br />\r\n                            </div>\r\n\r\n                            <div class=\"title\" style=\"padding-left: 10px;\">Standard Fields</div>\r\n                            <div style=\"padding-left: 10px; padding-right: 10px;\">\r\n                            <table cellpadding=\"0\" cellspacing=\"0\" class=\"mystyle\" style=\"padding-left: 10px; padding-right: 10px;\">\r\n                                <tr>\r\n                                    <td style=\"width: 300px;\">Field Name</td>\r\n                                    <td style=\"width: 70px; text-align: center;\">Required</td>\r\n                                </tr>\r\n                                <tr>\r\n                                    <td>");
        
        #line default
        #line hidden

        this.__PageInspector_SetTraceData(__ctrl, null, 93012, 950, true);
        return __ctrl;
    }
    
    /// <summary>
    /// Creates the check box that marks Title as an available field. It is placed in the first cell
    /// of the first row of the standard-fields table.
    /// </summary>
    private System.Web.UI.WebControls.CheckBox __BuildControlTitleCheckBox() {
        System.Web.UI.WebControls.CheckBox __ctrl;

#line 1601 "administration/customize_template/edit.aspx"
        this.TitleCheckBox = new System.Web.UI.WebControls.CheckBox();

#line 1601 "administration/customize_template/edit.aspx"
        __ctrl = this.TitleCheckBox;
        __ctrl.ApplyStyleSheetSkin(this);
        __ctrl.ID = "TitleCheckBox";


#line 1601 "administration/customize_template/edit.aspx"
        // The Text is empty because the visible name is supplied by the following literal
        // ("&nbsp;Title").
        __ctrl.Text = "";


#line 1603 "administration/customize_template/edit.aspx"
        // Disabled controls are rendered with the disabled attribute, and browsers do not submit
        // disabled inputs, so the user cannot change this box.
        __ctrl.Enabled = false;


#line 1601 "administration/customize_template/edit.aspx"
        // Checked is set after Enabled, but the two are independent, so the order has no effect.
        // As built, Title always shows as available.
        __ctrl.Checked = true;
        
        #line default
        #line hidden

        // The trace call uses the non-literal flag, false.
        this.__PageInspector_SetTraceData(__ctrl, null, 93962, 89, false);
        return __ctrl;
    }
    
    /// <summary>
    /// Builds the literal that labels the Title row and opens its Required cell.
    /// </summary>
    private System.Web.UI.LiteralControl __BuildControl__control351() {
        System.Web.UI.LiteralControl __ctrl;
        
        #line 1629 "administration/customize_template/edit.aspx"
        // Closes the Field Name cell after the "&nbsp;Title" label and opens the centred Required
        // cell for TitleRequiredCheckBox.
        __ctrl = new System.Web.UI.LiteralControl("&nbsp;Title</td>\r\n                                    <td style=\"text-align: center;\">");
        
        #line default
        #line hidden

        this.__PageInspector_SetTraceData(__ctrl, null, 94051, 86, true);
        return __ctrl;
    }
    
    /// <summary>
    /// Creates the check box that marks Title as required. It fills the centred second cell of the
    /// first row.
    /// </summary>
    private System.Web.UI.WebControls.CheckBox __BuildControlTitleRequiredCheckBox() {
        System.Web.UI.WebControls.CheckBox __ctrl;

#line 1630 "administration/customize_template/edit.aspx"
        this.TitleRequiredCheckBox = new System.Web.UI.WebControls.CheckBox();

#line 1630 "administration/customize_template/edit.aspx"
        __ctrl = this.TitleRequiredCheckBox;
        __ctrl.ApplyStyleSheetSkin(this);
        __ctrl.ID = "TitleRequiredCheckBox";


#line 1630 "administration/customize_template/edit.aspx"
        __ctrl.Text = "";


#line 1630 "administration/customize_template/edit.aspx"
        // Checked and disabled together: Title shows as both available and required, and the user
        // can change neither box.
        __ctrl.Checked = true;


#line 1630 "administration/customize_template/edit.aspx"
        // The disabled attribute means the browser does not post this box either.
        __ctrl.Enabled = false;
        
        #line default
        #line hidden

        // The trace call uses the non-literal flag, false.
        this.__PageInspector_SetTraceData(__ctrl, null, 94137, 97, false);
        return __ctrl;
    }
    
    /// <summary>
    /// Builds the literal that ends the Title row and starts the User Name row.
    /// </summary>
    private System.Web.UI.LiteralControl __BuildControl__control352() {
        System.Web.UI.LiteralControl __ctrl;
        
        #line 1657 "administration/customize_template/edit.aspx"
        // Both cells of the User Name row use the alternateRow class, unlike the Title row above.
        // The text ends inside the row's first td, which UserNameCheckBox fills.
        __ctrl = new System.Web.UI.LiteralControl("</td>\r\n                                </tr>\r\n                                <tr>\r\n                                    <td class=\"alternateRow\">");
        
        #line default
        #line hidden

        this.__PageInspector_SetTraceData(__ctrl, null, 94234, 145, true);
        return __ctrl;
    }
    
    /// <summary>
    /// Creates the check box that marks User Name as an available field. Unlike the Title box, it
    /// is left enabled, so the user can clear it.
    /// </summary>
    private System.Web.UI.WebControls.CheckBox __BuildControlUserNameCheckBox() {
        System.Web.UI.WebControls.CheckBox __ctrl;

#line 1711 "administration/customize_template/edit.aspx"
        this.UserNameCheckBox = new System.Web.UI.WebControls.CheckBox();

#line 1711 "administration/customize_template/edit.aspx"
        __ctrl = this.UserNameCheckBox;
        __ctrl.ApplyStyleSheetSkin(this);
        __ctrl.ID = "UserNameCheckBox";


#line 1711 "administration/customize_template/edit.aspx"
        __ctrl.Text = "";


#line 1711 "administration/customize_template/edit.aspx"
        // Starts checked, so User Name is available by default. On a postback the submitted state
        // replaces this value.
        __ctrl.Checked = true;
        
        #line default
        #line hidden

        // The trace call uses the non-literal flag, false.
        this.__PageInspector_SetTraceData(__ctrl, null, 94379, 75, false);
        return __ctrl;
    }
    
    /// <summary>
    /// Builds the literal that labels the User Name row and opens its Required cell.
    /// </summary>
    private System.Web.UI.LiteralControl __BuildControl__control353() {
        System.Web.UI.LiteralControl __ctrl;
        
        #line 1714 "administration/customize_template/edit.aspx"
        // Closes the Field Name cell after "&nbsp;User Name" and opens the centred,
        // alternateRow-styled cell that UserNameRequiredCheckBox fills.
        __ctrl = new System.Web.UI.LiteralControl("&nbsp;User Name</td>\r\n                                    <td class=\"alternateRow\" style=\"text-align: center;\">");
        
        #line default
        #line hidden

        this.__PageInspector_SetTraceData(__ctrl, null, 94454, 111, true);
        return __ctrl;
    }
    
    /// <summary>
    /// Creates the check box that marks User Name as required. Only its ID and Text are set, so it
    /// keeps the defaults: unchecked and enabled, and the user can tick it.
    /// </summary>
    private System.Web.UI.WebControls.CheckBox __BuildControlUserNameRequiredCheckBox() {
        System.Web.UI.WebControls.CheckBox __ctrl;

#line 1716 "administration/customize_template/edit.aspx"
        this.UserNameRequiredCheckBox = new System.Web.UI.WebControls.CheckBox();

#line 1716 "administration/customize_template/edit.aspx"
        __ctrl = this.UserNameRequiredCheckBox;
        __ctrl.ApplyStyleSheetSkin(this);
        __ctrl.ID = "UserNameRequiredCheckBox";


#line 1718 "administration/customize_template/edit.aspx"
        // The empty Text renders the box with no label of its own; the Required column header
        // names it.
        __ctrl.Text = "";
        
        #line default
        #line hidden

        // The trace call uses the non-literal flag, false.
        this.__PageInspector_SetTraceData(__ctrl, null, 94565, 69, false);
        return __ctrl;
    }
}

}
