/*
 * Builds the server-side control tree for the user account policy edit page. FrameworkInitialize
 * calls __BuildControlTree, which adds the head, form1 and literal markup to the page. form1 holds
 * the script manager, the Ajax manager, MainPanel and a popup div. MainPanel holds the name and
 * description text boxes, a tab strip, RadMultiPage1 with five page views, the Save and Cancel
 * buttons, and the validators with their summary. Each builder creates one control, stores named
 * controls in page fields, sets properties, then appends children with AddParsedSubObject, so the
 * call order is the render order.
 */
namespace ASP {
    using ASP;
    using System.Collections.Generic;
    using System.Security.Principal;
    using System.Web;
    using System.Web.SessionState;
    using System.Web.UI;
    using System.Web.UI.WebControls;
    using System.Web.UI.HtmlControls;
    using System.Web.UI.WebControls.WebParts;
    using System.Web.Profile;
    using System.Security.Permissions;
    using System.Runtime.CompilerServices;
    using System.Diagnostics;
    using System.Drawing;
    using Telerik.Web.UI;
    using System.Web.Caching;
    using System.Web.DynamicData;
    using System.Web.ModelBinding;


    
    public partial class admin_useraccountpolicies_edit_aspx : admin_useraccountpolicies_edit {
        
        /// <summary>
        /// Builds the third item of the combo box filled by __BuildControl__control337. Text "No"
        /// is what the list shows, while Value "False" is the string the combo box reports as the
        /// selected value on postback. Code reading the selection therefore compares against
        /// "False", not "No".
        /// </summary>
        [DebuggerNonUserCodeAttribute()]
        private RadComboBoxItem __BuildControl__control340() {
            RadComboBoxItem @__ctrl;
            @__ctrl = new RadComboBoxItem();
            ((System.Web.UI.Control)(@__ctrl)).ApplyStyleSheetSkin(this);
            @__ctrl.Text = "No";
            @__ctrl.Value = "False";
            // Registers the finished item through __PageInspector_SetTraceData. The numeric
            // arguments are passed through as they stand and nothing else on this page reads them.
            __PageInspector_SetTraceData(@__ctrl, null, 64435, 51, false);
            return @__ctrl;
        }

        /// <summary>
        /// Fills the given item collection in a fixed order: the items from control338, control339
        /// and control340 land at indexes 0, 1 and 2. Reordering these Add calls shifts those
        /// indexes, and that changes which option any index-based selection or default picks.
        /// </summary>
        [DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control337(RadComboBoxItemCollection @__ctrl) {
            RadComboBoxItem __ctrl0 = this.__BuildControl__control338();
            @__ctrl.Add(__ctrl0);
            RadComboBoxItem __ctrl1 = this.__BuildControl__control339();
            @__ctrl.Add(__ctrl1);
            RadComboBoxItem __ctrl2 = this.__BuildControl__control340();
            @__ctrl.Add(__ctrl2);
        }

        /// <summary>
        /// Builds the LinkPrivateToTemplate combo box. It stores the combo box in the page field of
        /// the same name before setting anything else, so page code can use the field directly
        /// instead of looking the control up by ID.
        /// </summary>
        [DebuggerNonUserCodeAttribute()]
        private RadComboBox __BuildControlLinkPrivateToTemplate() {
            RadComboBox @__ctrl;
            @__ctrl = new RadComboBox();
            this.LinkPrivateToTemplate = @__ctrl;
            ((System.Web.UI.Control)(@__ctrl)).ApplyStyleSheetSkin(this);
            ((System.Web.UI.Control)(@__ctrl)).ID = "LinkPrivateToTemplate";
            @__ctrl.Skin = "Metro";
            @__ctrl.Width = new System.Web.UI.WebControls.Unit(300D, System.Web.UI.WebControls.UnitType.Pixel);
            // AutoPostBack makes every selection change post back at once. CausesValidation false
            // keeps that postback from running RequiredFieldValidator1 and 2, so an empty policy
            // name or description does not block it.
            @__ctrl.AutoPostBack = true;
            @__ctrl.CausesValidation = false;
            @__ctrl.MaxHeight = new System.Web.UI.WebControls.Unit(220D, System.Web.UI.WebControls.UnitType.Pixel);
            // The items go straight into the Items collection, not through AddParsedSubObject.
            // They are added after the ID and size settings, and the result is the three entries
            // built by __BuildControl__control337.
            this.__BuildControl__control337(@__ctrl.Items);
            __PageInspector_SetTraceData(@__ctrl, null, 63996, 600, false);
            return @__ctrl;
        }

        /// <summary>
        /// Closing markup for the cell, row, table and div around the combo boxes of RadPageView5.
        /// It must stay the last child added to that page view, or the HTML it closes would nest
        /// wrongly.
        /// </summary>
        [DebuggerNonUserCodeAttribute()]
        private LiteralControl __BuildControl__control341() {
            LiteralControl @__ctrl;
            @__ctrl = new LiteralControl("\r\n                                </td>\r\n                            </tr>\r\n" +
                    "                        </table>\r\n                    </div>\r\n                ");
            __PageInspector_SetTraceData(@__ctrl, null, 64596, 154, true);
            return @__ctrl;
        }

        /// <summary>
        /// Builds RadPageView5 by alternating literal markup with five combo boxes:
        /// DefaultPasswordListTemplate, DefaultPasswordListTemplatePermissions, LinkToTemplate,
        /// DefaultPrivatePasswordListTemplate and LinkPrivateToTemplate. The literals carry the
        /// table layout, so moving a combo box means moving the literals around it too.
        /// </summary>
        [DebuggerNonUserCodeAttribute()]
        private RadPageView __BuildControlRadPageView5() {
            RadPageView @__ctrl;
            @__ctrl = new RadPageView();
            this.RadPageView5 = @__ctrl;
            ((System.Web.UI.Control)(@__ctrl)).ApplyStyleSheetSkin(this);
            ((System.Web.UI.Control)(@__ctrl)).ID = "RadPageView5";
            LiteralControl __ctrl0 = this.__BuildControl__control322();
            // Children go in through IParserAccessor.AddParsedSubObject, the same entry point the
            // page parser uses. Each child is appended in the order of these calls.
            System.Web.UI.IParserAccessor @__parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
            @__parser.AddParsedSubObject(__ctrl0);
            RadComboBox __ctrl1 = this.__BuildControlDefaultPasswordListTemplate();
            @__parser.AddParsedSubObject(__ctrl1);
            LiteralControl __ctrl2 = this.__BuildControl__control325();
            @__parser.AddParsedSubObject(__ctrl2);
            RadComboBox __ctrl3 = this.__BuildControlDefaultPasswordListTemplatePermissions();
            @__parser.AddParsedSubObject(__ctrl3);
            LiteralControl __ctrl4 = this.__BuildControl__control328();
            @__parser.AddParsedSubObject(__ctrl4);
            RadComboBox __ctrl5 = this.__BuildControlLinkToTemplate();
            @__parser.AddParsedSubObject(__ctrl5);
            LiteralControl __ctrl6 = this.__BuildControl__control333();
            @__parser.AddParsedSubObject(__ctrl6);
            RadComboBox __ctrl7 = this.__BuildControlDefaultPrivatePasswordListTemplate();
            @__parser.AddParsedSubObject(__ctrl7);
            LiteralControl __ctrl8 = this.__BuildControl__control336();
            @__parser.AddParsedSubObject(__ctrl8);
            RadComboBox __ctrl9 = this.__BuildControlLinkPrivateToTemplate();
            @__parser.AddParsedSubObject(__ctrl9);
            LiteralControl __ctrl10 = this.__BuildControl__control341();
            @__parser.AddParsedSubObject(__ctrl10);
            __PageInspector_SetTraceData(@__ctrl, null, 58595, 6177, false);
            return @__ctrl;
        }

        /// <summary>
        /// Literal holding an HTML comment that marks the end of the password list options tab. It
        /// is the last child of RadMultiPage1, after RadPageView5.
        /// </summary>
        [DebuggerNonUserCodeAttribute()]
        private LiteralControl __BuildControl__control342() {
            LiteralControl @__ctrl;
            @__ctrl = new LiteralControl("\r\n                <!-- End of Password List Options Tab -->\r\n\r\n                ");
            __PageInspector_SetTraceData(@__ctrl, null, 64772, 79, true);
            return @__ctrl;
        }

        /// <summary>
        /// Builds RadMultiPage1 and stores it in its page field. Its children are five page views,
        /// RadPageView1 to RadPageView5, each preceded by a literal, with one closing literal after
        /// the last.
        /// </summary>
        [DebuggerNonUserCodeAttribute()]
        private RadMultiPage __BuildControlRadMultiPage1() {
            RadMultiPage @__ctrl;
            @__ctrl = new RadMultiPage();
            this.RadMultiPage1 = @__ctrl;
            ((System.Web.UI.Control)(@__ctrl)).ApplyStyleSheetSkin(this);
            ((System.Web.UI.Control)(@__ctrl)).ID = "RadMultiPage1";
            // Selects the first page view, so RadPageView1 is the one shown on first render. The
            // literal added ahead of it holds only markup and is not a page view.
            @__ctrl.SelectedIndex = 0;
            // The fixed width of 985 pixels and the multiPage CSS class set the size of every page
            // view inside.
            @__ctrl.Width = new System.Web.UI.WebControls.Unit(985D, System.Web.UI.WebControls.UnitType.Pixel);
            @__ctrl.CssClass = "multiPage";
            LiteralControl __ctrl0 = this.__BuildControl__control90();
            System.Web.UI.IParserAccessor @__parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
            @__parser.AddParsedSubObject(__ctrl0);
            RadPageView __ctrl1 = this.__BuildControlRadPageView1();
            @__parser.AddParsedSubObject(__ctrl1);
            LiteralControl __ctrl2 = this.__BuildControl__control152();
            @__parser.AddParsedSubObject(__ctrl2);
            RadPageView __ctrl3 = this.__BuildControlRadPageView2();
            @__parser.AddParsedSubObject(__ctrl3);
            LiteralControl __ctrl4 = this.__BuildControl__control218();
            @__parser.AddParsedSubObject(__ctrl4);
            RadPageView __ctrl5 = this.__BuildControlRadPageView3();
            @__parser.AddParsedSubObject(__ctrl5);
            LiteralControl __ctrl6 = this.__BuildControl__control261();
            @__parser.AddParsedSubObject(__ctrl6);
            RadPageView __ctrl7 = this.__BuildControlRadPageView4();
            @__parser.AddParsedSubObject(__ctrl7);
            LiteralControl __ctrl8 = this.__BuildControl__control321();
            @__parser.AddParsedSubObject(__ctrl8);
            RadPageView __ctrl9 = this.__BuildControlRadPageView5();
            @__parser.AddParsedSubObject(__ctrl9);
            LiteralControl __ctrl10 = this.__BuildControl__control342();
            @__parser.AddParsedSubObject(__ctrl10);
            __PageInspector_SetTraceData(@__ctrl, null, 11525, 53349, false);
            return @__ctrl;
        }

        /// <summary>
        /// Closes the cell that holds the multipage. It then opens a right-aligned row with 8 px
        /// top padding, where the Save and Cancel links that follow are rendered.
        /// </summary>
        [DebuggerNonUserCodeAttribute()]
        private LiteralControl __BuildControl__control343() {
            LiteralControl @__ctrl;
            @__ctrl = new LiteralControl("\r\n                                                         \r\n                </td></tr>\r\n    " +
                    "            <tr><td align=\"right\" style=\"padding-top: 8px;\">\r\n                    ");
            __PageInspector_SetTraceData(@__ctrl, null, 64874, 175, true);
            return @__ctrl;
        }

        [DebuggerNonUserCodeAttribute()]
        private LiteralControl __BuildControl__control344() {
            LiteralControl @__ctrl;
            @__ctrl = new LiteralControl("Save");
            __PageInspector_SetTraceData(@__ctrl, null, 65115, 4, true);
            return @__ctrl;
        }

        /// <summary>
        /// Builds SaveButton. It leaves CausesValidation at its LinkButton default of true, so a
        /// click first runs RequiredFieldValidator1 and 2 and the page reports invalid while either
        /// field is empty.
        /// </summary>
        [DebuggerNonUserCodeAttribute()]
        private LinkButton __BuildControlSaveButton() {
            LinkButton @__ctrl;
            @__ctrl = new LinkButton();
            this.SaveButton = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "SaveButton";
            @__ctrl.CssClass = "stLink2";
            // The caption "Save" is a child LiteralControl rather than the Text property. Changing
            // the label therefore means changing __BuildControl__control344.
            LiteralControl __ctrl0 = this.__BuildControl__control344();
            System.Web.UI.IParserAccessor @__parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
            @__parser.AddParsedSubObject(__ctrl0);
            __PageInspector_SetTraceData(@__ctrl, null, 65049, 87, false);
            return @__ctrl;
        }

        [DebuggerNonUserCodeAttribute()]
        private LiteralControl __BuildControl__control345() {
            LiteralControl @__ctrl;
            @__ctrl = new LiteralControl("\r\n                    ");
            __PageInspector_SetTraceData(@__ctrl, null, 65136, 22, true);
            return @__ctrl;
        }

        [DebuggerNonUserCodeAttribute()]
        private LiteralControl __BuildControl__control346() {
            LiteralControl @__ctrl;
            @__ctrl = new LiteralControl("Cancel");
            __PageInspector_SetTraceData(@__ctrl, null, 65251, 6, true);
            return @__ctrl;
        }

        /// <summary>
        /// Builds CancelButton, styled like SaveButton with the stLink2 class.
        /// </summary>
        [DebuggerNonUserCodeAttribute()]
        private LinkButton __BuildControlCancelButton() {
            LinkButton @__ctrl;
            @__ctrl = new LinkButton();
            this.CancelButton = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "CancelButton";
            @__ctrl.CssClass = "stLink2";
            // With validation off, Cancel posts back even when the policy name or description is
            // empty, and the validators do not stop it.
            @__ctrl.CausesValidation = false;
            LiteralControl __ctrl0 = this.__BuildControl__control346();
            System.Web.UI.IParserAccessor @__parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
            @__parser.AddParsedSubObject(__ctrl0);
            __PageInspector_SetTraceData(@__ctrl, null, 65158, 116, false);
            return @__ctrl;
        }

        [DebuggerNonUserCodeAttribute()]
        private LiteralControl __BuildControl__control347() {
            LiteralControl @__ctrl;
            @__ctrl = new LiteralControl(" \r\n                </td></tr>\r\n                </table>\r\n        ");
            __PageInspector_SetTraceData(@__ctrl, null, 65274, 65, true);
            return @__ctrl;
        }

        /// <summary>
        /// Builds RequiredFieldValidator1 for the control whose ID is "PolicyName". The string must
        /// match the ID of a control the validator can find, or ASP.NET throws when the validator
        /// checks its properties.
        /// </summary>
        [DebuggerNonUserCodeAttribute()]
        private RequiredFieldValidator __BuildControlRequiredFieldValidator1() {
            RequiredFieldValidator @__ctrl;
            @__ctrl = new RequiredFieldValidator();
            this.RequiredFieldValidator1 = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "RequiredFieldValidator1";
            @__ctrl.ControlToValidate = "PolicyName";
            // Display None renders no inline text. The ErrorMessage reaches the user only through
            // ValidationSummary1.
            @__ctrl.Display = System.Web.UI.WebControls.ValidatorDisplay.None;
            @__ctrl.ErrorMessage = "Policy Name is a required field";
            __PageInspector_SetTraceData(@__ctrl, null, 65339, 194, false);
            return @__ctrl;
        }

        [DebuggerNonUserCodeAttribute()]
        private LiteralControl __BuildControl__control348() {
            LiteralControl @__ctrl;
            @__ctrl = new LiteralControl("\r\n        ");
            __PageInspector_SetTraceData(@__ctrl, null, 65533, 10, true);
            return @__ctrl;
        }

        /// <summary>
        /// Builds RequiredFieldValidator2, which works like RequiredFieldValidator1 but targets the
        /// control with ID "PolicyDescription".
        /// </summary>
        [DebuggerNonUserCodeAttribute()]
        private RequiredFieldValidator __BuildControlRequiredFieldValidator2() {
            RequiredFieldValidator @__ctrl;
            @__ctrl = new RequiredFieldValidator();
            this.RequiredFieldValidator2 = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "RequiredFieldValidator2";
            @__ctrl.ControlToValidate = "PolicyDescription";
            @__ctrl.Display = System.Web.UI.WebControls.ValidatorDisplay.None;
            @__ctrl.ErrorMessage = "Policy Description is a required field";
            __PageInspector_SetTraceData(@__ctrl, null, 65543, 208, false);
            return @__ctrl;
        }

        [DebuggerNonUserCodeAttribute()]
        private LiteralControl __BuildControl__control349() {
            LiteralControl @__ctrl;
            @__ctrl = new LiteralControl("\r\n        ");
            __PageInspector_SetTraceData(@__ctrl, null, 65751, 10, true);
            return @__ctrl;
        }

        /// <summary>
        /// Builds ValidationSummary1. With ShowMessageBox true and ShowSummary false, the
        /// ErrorMessage texts of failed validators appear in a browser alert instead of as text on
        /// the page.
        /// </summary>
        [DebuggerNonUserCodeAttribute()]
        private ValidationSummary __BuildControlValidationSummary1() {
            ValidationSummary @__ctrl;
            @__ctrl = new ValidationSummary();
            this.ValidationSummary1 = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "ValidationSummary1";
            @__ctrl.Height = new System.Web.UI.WebControls.Unit(67D, System.Web.UI.WebControls.UnitType.Pixel);
            @__ctrl.ShowMessageBox = true;
            @__ctrl.ShowSummary = false;
            __PageInspector_SetTraceData(@__ctrl, null, 65761, 120, false);
            return @__ctrl;
        }

        [DebuggerNonUserCodeAttribute()]
        private LiteralControl __BuildControl__control350() {
            LiteralControl @__ctrl;
            @__ctrl = new LiteralControl("\r\n\r\n        </div>\r\n        </div>\r\n       ");
            __PageInspector_SetTraceData(@__ctrl, null, 65881, 43, true);
            return @__ctrl;
        }

        /// <summary>
        /// Builds MainPanel, a RadAjaxPanel stored in its page field. Its children are the header
        /// image, labels, text boxes, RadTabStrip1, RadMultiPage1, the buttons, the validators and
        /// the summary, all added in that render order with literal markup between them.
        /// </summary>
        [DebuggerNonUserCodeAttribute()]
        private RadAjaxPanel __BuildControlMainPanel() {
            RadAjaxPanel @__ctrl;
            @__ctrl = new RadAjaxPanel();
            this.MainPanel = @__ctrl;
            ((System.Web.UI.Control)(@__ctrl)).ApplyStyleSheetSkin(this);
            ((System.Web.UI.Control)(@__ctrl)).ID = "MainPanel";
            // Width and height are both 100 percent of the container.
            @__ctrl.Width = new System.Web.UI.WebControls.Unit(100D, System.Web.UI.WebControls.UnitType.Percentage);
            @__ctrl.Height = new System.Web.UI.WebControls.Unit(100D, System.Web.UI.WebControls.UnitType.Percentage);
            @__ctrl.CssClass = "mainPanel";
            ((System.Web.UI.IAttributeAccessor)(@__ctrl)).SetAttribute("style", "overflow: auto;");
            LiteralControl __ctrl0 = this.__BuildControl__control77();
            System.Web.UI.IParserAccessor @__parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
            @__parser.AddParsedSubObject(__ctrl0);
            System.Web.UI.WebControls.Image __ctrl1 = this.__BuildControlImage2();
            @__parser.AddParsedSubObject(__ctrl1);
            LiteralControl __ctrl2 = this.__BuildControl__control78();
            @__parser.AddParsedSubObject(__ctrl2);
            Label __ctrl3 = this.__BuildControlLabel1();
            @__parser.AddParsedSubObject(__ctrl3);
            LiteralControl __ctrl4 = this.__BuildControl__control79();
            @__parser.AddParsedSubObject(__ctrl4);
            TextBox __ctrl5 = this.__BuildControlPolicyName();
            @__parser.AddParsedSubObject(__ctrl5);
            LiteralControl __ctrl6 = this.__BuildControl__control80();
            @__parser.AddParsedSubObject(__ctrl6);
            Label __ctrl7 = this.__BuildControlLabel3();
            @__parser.AddParsedSubObject(__ctrl7);
            LiteralControl __ctrl8 = this.__BuildControl__control81();
            @__parser.AddParsedSubObject(__ctrl8);
            TextBox __ctrl9 = this.__BuildControlPolicyDescription();
            @__parser.AddParsedSubObject(__ctrl9);
            LiteralControl __ctrl10 = this.__BuildControl__control82();
            @__parser.AddParsedSubObject(__ctrl10);
            // RadTabStrip1 is added before RadMultiPage1, so the tabs render above the page views.
            RadTabStrip __ctrl11 = this.__BuildControlRadTabStrip1();
            @__parser.AddParsedSubObject(__ctrl11);
            LiteralControl __ctrl12 = this.__BuildControl__control89();
            @__parser.AddParsedSubObject(__ctrl12);
            RadMultiPage __ctrl13 = this.__BuildControlRadMultiPage1();
            @__parser.AddParsedSubObject(__ctrl13);
            LiteralControl __ctrl14 = this.__BuildControl__control343();
            @__parser.AddParsedSubObject(__ctrl14);
            LinkButton __ctrl15 = this.__BuildControlSaveButton();
            @__parser.AddParsedSubObject(__ctrl15);
            LiteralControl __ctrl16 = this.__BuildControl__control345();
            @__parser.AddParsedSubObject(__ctrl16);
            LinkButton __ctrl17 = this.__BuildControlCancelButton();
            @__parser.AddParsedSubObject(__ctrl17);
            LiteralControl __ctrl18 = this.__BuildControl__control347();
            @__parser.AddParsedSubObject(__ctrl18);
            // The validators come after both buttons inside MainPanel. Moving them only changes
            // where their empty markup renders, because their Display is None.
            RequiredFieldValidator __ctrl19 = this.__BuildControlRequiredFieldValidator1();
            @__parser.AddParsedSubObject(__ctrl19);
            LiteralControl __ctrl20 = this.__BuildControl__control348();
            @__parser.AddParsedSubObject(__ctrl20);
            RequiredFieldValidator __ctrl21 = this.__BuildControlRequiredFieldValidator2();
            @__parser.AddParsedSubObject(__ctrl21);
            LiteralControl __ctrl22 = this.__BuildControl__control349();
            @__parser.AddParsedSubObject(__ctrl22);
            ValidationSummary __ctrl23 = this.__BuildControlValidationSummary1();
            @__parser.AddParsedSubObject(__ctrl23);
            LiteralControl __ctrl24 = this.__BuildControl__control350();
            @__parser.AddParsedSubObject(__ctrl24);
            __PageInspector_SetTraceData(@__ctrl, null, 8622, 57325, false);
            return @__ctrl;
        }

        /// <summary>
        /// Closes the two divs opened around MainPanel's content before PopUpMessage is added.
        /// </summary>
        [DebuggerNonUserCodeAttribute()]
        private LiteralControl __BuildControl__control351() {
            LiteralControl @__ctrl;
            @__ctrl = new LiteralControl("\r\n\r\n        </div>\r\n        ");
            __PageInspector_SetTraceData(@__ctrl, null, 65947, 28, true);
            return @__ctrl;
        }

        /// <summary>
        /// Builds PopUpMessage, an empty div with class "popupmessage" and no children. It sits in
        /// form1 after MainPanel, not inside it.
        /// </summary>
        [DebuggerNonUserCodeAttribute()]
        private System.Web.UI.HtmlControls.HtmlGenericControl __BuildControlPopUpMessage() {
            System.Web.UI.HtmlControls.HtmlGenericControl @__ctrl;
            @__ctrl = new System.Web.UI.HtmlControls.HtmlGenericControl("div");
            this.PopUpMessage = @__ctrl;
            @__ctrl.ID = "PopUpMessage";
            ((System.Web.UI.IAttributeAccessor)(@__ctrl)).SetAttribute("class", "popupmessage");
            __PageInspector_SetTraceData(@__ctrl, null, 65975, 65, false);
            return @__ctrl;
        }

        [DebuggerNonUserCodeAttribute()]
        private LiteralControl __BuildControl__control352() {
            LiteralControl @__ctrl;
            @__ctrl = new LiteralControl("\r\n    ");
            __PageInspector_SetTraceData(@__ctrl, null, 66040, 6, true);
            return @__ctrl;
        }

        /// <summary>
        /// Builds form1 and stores it in its page field. RadScriptManager1 is added before
        /// RadAjaxManager1 and MainPanel because an ASP.NET script manager must appear in the tree
        /// ahead of the Ajax controls that need it.
        /// </summary>
        [DebuggerNonUserCodeAttribute()]
        private System.Web.UI.HtmlControls.HtmlForm __BuildControlform1() {
            System.Web.UI.HtmlControls.HtmlForm @__ctrl;
            @__ctrl = new System.Web.UI.HtmlControls.HtmlForm();
            this.form1 = @__ctrl;
            @__ctrl.ID = "form1";
            LiteralControl __ctrl0 = this.__BuildControl__control7();
            System.Web.UI.IParserAccessor @__parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
            @__parser.AddParsedSubObject(__ctrl0);
            RadScriptManager __ctrl1 = this.__BuildControlRadScriptManager1();
            @__parser.AddParsedSubObject(__ctrl1);
            LiteralControl __ctrl2 = this.__BuildControl__control8();
            @__parser.AddParsedSubObject(__ctrl2);
            RadAjaxManager __ctrl3 = this.__BuildControlRadAjaxManager1();
            @__parser.AddParsedSubObject(__ctrl3);
            LiteralControl __ctrl4 = this.__BuildControl__control76();
            @__parser.AddParsedSubObject(__ctrl4);
            RadAjaxPanel __ctrl5 = this.__BuildControlMainPanel();
            @__parser.AddParsedSubObject(__ctrl5);
            LiteralControl __ctrl6 = this.__BuildControl__control351();
            @__parser.AddParsedSubObject(__ctrl6);
            System.Web.UI.HtmlControls.HtmlGenericControl __ctrl7 = this.__BuildControlPopUpMessage();
            @__parser.AddParsedSubObject(__ctrl7);
            LiteralControl __ctrl8 = this.__BuildControl__control352();
            @__parser.AddParsedSubObject(__ctrl8);
            // The form is registered with the page inspector only after all its children are in
            // place.
            __PageInspector_SetTraceData(@__ctrl, null, 2106, 63947, false);
            return @__ctrl;
        }

        /// <summary>
        /// Closing body and html markup. It is the last child of the page, so anything added after
        /// it would render outside the html element.
        /// </summary>
        [DebuggerNonUserCodeAttribute()]
        private LiteralControl __BuildControl__control353() {
            LiteralControl @__ctrl;
            @__ctrl = new LiteralControl("\r\n</body>\r\n</html>");
            __PageInspector_SetTraceData(@__ctrl, null, 66053, 18, true);
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the page's top-level children in this order: a leading literal, Head1, a literal,
        /// form1, then the closing literal. Before adding any of them, it sets view state
        /// encryption and culture.
        /// </summary>
        [DebuggerNonUserCodeAttribute()]
        private void __BuildControlTree(admin_useraccountpolicies_edit_aspx @__ctrl) {
            // Always encrypts the page's view state whatever the individual controls request.
            @__ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always;
            // Culture is set before any control is created, so controls built below already run
            // under the page's culture and UI culture.
            this.InitializeCulture();
            LiteralControl __ctrl0 = this.__BuildControl__control2();
            System.Web.UI.IParserAccessor @__parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
            @__parser.AddParsedSubObject(__ctrl0);
            System.Web.UI.HtmlControls.HtmlHead __ctrl1 = this.__BuildControlHead1();
            @__parser.AddParsedSubObject(__ctrl1);
            LiteralControl __ctrl2 = this.__BuildControl__control6();
            @__parser.AddParsedSubObject(__ctrl2);
            System.Web.UI.HtmlControls.HtmlForm __ctrl3 = this.__BuildControlform1();
            @__parser.AddParsedSubObject(__ctrl3);
            LiteralControl __ctrl4 = this.__BuildControl__control353();
            @__parser.AddParsedSubObject(__ctrl4);
        }
        
        /// <summary>
        /// Runs during page construction. The base initialization comes first, the string resource
        /// pointer is set before the tree is built, and file dependencies are registered once the
        /// tree exists.
        /// </summary>
        [DebuggerNonUserCodeAttribute()]
        protected override void FrameworkInitialize() {
            base.FrameworkInitialize();
            this.SetStringResourcePointer(@__stringResource, 0);
            this.__BuildControlTree(this);
            this.AddWrappedFileDependencies(@__fileDependencies);
            // Turns on request validation for this request. Reading Form, QueryString or Cookies
            // afterwards throws HttpRequestValidationException if a value looks like markup or
            // script.
            this.Request.ValidateInput();
        }
        
        /// <summary>
        /// Returns a fixed constant as this page type's hash. ASP.NET uses this value when it
        /// checks posted view state, so the value must stay the same for view state from earlier
        /// responses to pass.
        /// </summary>
        [DebuggerNonUserCodeAttribute()]
        public override int GetTypeHashCode() {
            return 1983478555;
        }
        
        [DebuggerNonUserCodeAttribute()]
        public override void ProcessRequest(System.Web.HttpContext context) {
            base.ProcessRequest(context);
        }
    }
}
