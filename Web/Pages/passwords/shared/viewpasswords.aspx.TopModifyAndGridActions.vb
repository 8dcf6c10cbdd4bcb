' Builds part of the password list page's control tree: the grid header strip inside
' RadCodeBlock2, and the row of Add, Documents and Permalink links followed by the grid layout
' action combo box. Each builder function creates one control and, where the page has a matching
' field, stores the instance in that field. It then sets the control's properties, attaches
' children by calling other builders in markup order through IParserAccessor.AddParsedSubObject,
' and returns the finished control to its parent builder. Children are therefore built and
' attached during their parent's call, and the order of those calls is the order in which they
' render. Literal builders supply the whitespace, separators and raw HTML that sit between the
' server controls.
Namespace ASP

    Partial Public Class passwords_shared_viewpasswords_aspx
        Inherits Global.passwords_Shared_viewpasswords

        ''' <summary>
        ''' Builds the icon that sits inside the strength policy link. The instance is stored in
        ''' PasswordStrengthImage before it is configured, so page code that uses that field works
        ''' with this same object.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPasswordStrengthImage() As System.Web.UI.WebControls.Image
            Dim ctrl As New System.Web.UI.WebControls.Image()
            Me.PasswordStrengthImage = ctrl
            ' Applies the page's stylesheet theme skin first, so that the ID, URL and alignment
            ' set below win over any skin values.
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "PasswordStrengthImage"
            ctrl.ImageUrl = "~/images/black-strength-policies-16.png"
            ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.Baseline
            ' Writes the style attribute directly through IAttributeAccessor. The negative 3px
            ' bottom margin pulls the 16px icon down to line up with the link text, and the zero
            ' border keeps it from being outlined inside the link.
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-bottom: -3px; border: 0px;")
            ' Each builder in this file hands its control to __PageInspector_SetTraceData just
            ' before returning it. The final flag is True for the literal builders and False for
            ' the images, links, divs and combo items.
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 47619, 170, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Supplies the visible "Strength Policy" caption that follows the icon inside the link,
        ''' padded with line breaks and indentation.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control146() As System.Web.UI.LiteralControl
            Dim ctrl As New System.Web.UI.LiteralControl(vbCrLf & "                                        Strength Policy" & vbCrLf & "                                    ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 47789, 95, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the strength policy link. Its icon and caption are children of the link, so the
        ''' whole group is clickable and styled with the stLink class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPasswordStrengthButton() As System.Web.UI.WebControls.LinkButton
            Dim ctrl As New System.Web.UI.WebControls.LinkButton()
            Me.PasswordStrengthButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "PasswordStrengthButton"
            ctrl.CssClass = "stLink"
            ' Clicking this link does not run the page's validators, so an invalid field elsewhere
            ' on the page cannot block it.
            ctrl.CausesValidation = False
            ' The client script opens the help page by calling top.openMyRadWindow with 700 and
            ' 710, then returns false. That return value cancels the LinkButton's postback, so
            ' this link never reaches the server.
            ctrl.OnClientClick = "top.openMyRadWindow('/help/passwordstrength.aspx?PasswordStrengthPolicyID=', 700, 710); return false;"
            ' The image is attached before the caption literal, so the icon renders to the left of
            ' the "Strength Policy" text.
            Dim image As System.Web.UI.WebControls.Image = Me.__BuildControlPasswordStrengthImage()
            Dim literal As System.Web.UI.LiteralControl
            Dim parser As System.Web.UI.IParserAccessor = ctrl
            parser.AddParsedSubObject(image)
            literal = Me.__BuildControl__control146()
            parser.AddParsedSubObject(literal)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 47357, 544, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control147() As System.Web.UI.LiteralControl
            Dim ctrl As New System.Web.UI.LiteralControl(vbCrLf & "                                ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 47901, 34, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the nowrap div that holds the header details and links. Because of nowrap, items
        ''' that do not fit stay on one line instead of wrapping under each other.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGridHeaderInformation() As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim ctrl As New System.Web.UI.HtmlControls.HtmlGenericControl("div")
            Me.GridHeaderInformation = ctrl
            ctrl.ID = "GridHeaderInformation"
            ' Visible is set explicitly here. Page code that hides this div through the
            ' GridHeaderInformation field therefore starts from a visible state on each request.
            ctrl.Visible = True
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "white-space: nowrap;")
            Dim parser As System.Web.UI.IParserAccessor = ctrl
            ' Children alternate between literal builders and control builders. In order they are:
            ' favorites list, shared/private image and label, permissions label, guide button, and
            ' strength policy link. Reordering these calls reorders the rendered header.
            parser.AddParsedSubObject(Me.__BuildControl__control139())
            parser.AddParsedSubObject(Me.__BuildControlFavoritePasswordList())
            parser.AddParsedSubObject(Me.__BuildControl__control140())
            parser.AddParsedSubObject(Me.__BuildControlSharedPrivateImage())
            parser.AddParsedSubObject(Me.__BuildControl__control141())
            parser.AddParsedSubObject(Me.__BuildControlSharedPrivateLabel())
            parser.AddParsedSubObject(Me.__BuildControl__control142())
            parser.AddParsedSubObject(Me.__BuildControlPermissionsLabel())
            parser.AddParsedSubObject(Me.__BuildControl__control143())
            parser.AddParsedSubObject(Me.__BuildControlViewGuideButton())
            parser.AddParsedSubObject(Me.__BuildControl__control145())
            ' The strength policy link comes last among the controls, followed only by a trailing
            ' whitespace literal.
            parser.AddParsedSubObject(Me.__BuildControlPasswordStrengthButton())
            parser.AddParsedSubObject(Me.__BuildControl__control147())
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 45807, 2134, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control148() As System.Web.UI.LiteralControl
            ' Emits closing td, tr and table tags. The matching opening tags must appear earlier
            ' in RadCodeBlock2's rendered output, so moving this literal, or moving controls
            ' across it, would leave the table HTML unbalanced.
            Dim ctrl As New System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                         </tr>" & vbCrLf & "                         </table>                       " & vbCrLf & "                        " & vbCrLf & "                        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 47941, 177, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds RadCodeBlock2, the Telerik container for the list title, the clear filter button,
        ''' the API information and the header div. It is stored in the RadCodeBlock2 field so page
        ''' code can reach it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadCodeBlock2() As Telerik.Web.UI.RadCodeBlock
            Dim ctrl As New Telerik.Web.UI.RadCodeBlock()
            Me.RadCodeBlock2 = ctrl
            ctrl.ID = "RadCodeBlock2"
            Dim parser As System.Web.UI.IParserAccessor = ctrl
            parser.AddParsedSubObject(Me.__BuildControl__control131())
            parser.AddParsedSubObject(Me.__BuildControlPasswordListTitle())
            parser.AddParsedSubObject(Me.__BuildControl__control132())
            parser.AddParsedSubObject(Me.__BuildControlClearFilterButton2())
            parser.AddParsedSubObject(Me.__BuildControl__control134())
            parser.AddParsedSubObject(Me.__BuildControlAPIInformation())
            parser.AddParsedSubObject(Me.__BuildControl__control138())
            ' The header div is attached after the API information block and before the closing
            ' table literal, so it renders inside that table's last cell.
            parser.AddParsedSubObject(Me.__BuildControlGridHeaderInformation())
            parser.AddParsedSubObject(Me.__BuildControl__control148())
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 44165, 3976, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control149() As System.Web.UI.LiteralControl
            ' The literal builders below that hold only line breaks and spaces keep the rendered
            ' HTML indented. They do not change the layout, because HTML collapses that
            ' whitespace.
            Dim ctrl As New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 48141, 28, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control150() As System.Web.UI.LiteralControl
            Dim ctrl As New System.Web.UI.LiteralControl(vbCrLf & "                        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 48252, 26, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control151() As System.Web.UI.LiteralControl
            Dim ctrl As New System.Web.UI.LiteralControl(vbCrLf & "                            ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 48365, 30, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control152() As System.Web.UI.LiteralControl
            Dim ctrl As New System.Web.UI.LiteralControl(vbCrLf & "                                ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 48459, 34, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control153() As System.Web.UI.LiteralControl
            ' Supplies "Add" as the link text of AddButton2. As a child of the LinkButton, it
            ' becomes the anchor's content.
            Dim ctrl As New System.Web.UI.LiteralControl("Add")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 48583, 3, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the Add link. It has no OnClientClick, so a click posts back to the server, and
        ''' with CausesValidation off that postback skips validation.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlAddButton2() As System.Web.UI.WebControls.LinkButton
            Dim ctrl As New System.Web.UI.WebControls.LinkButton()
            Me.AddButton2 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "AddButton2"
            ctrl.CssClass = "stLink"
            ctrl.CausesValidation = False
            Dim parser As System.Web.UI.IParserAccessor = ctrl
            parser.AddParsedSubObject(Me.__BuildControl__control153())
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 48493, 110, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control154() As System.Web.UI.LiteralControl
            ' Adds the non-breaking " | " separator after the Add link, together with the
            ' whitespace before the next element.
            Dim ctrl As New System.Web.UI.LiteralControl("&nbsp;|&nbsp;" & vbCrLf & "                            ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 48603, 43, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Wraps the Add link and its separator in an inline div, so the group stays on the same
        ''' line as the links that follow. The ModifyActions2 field lets page code show or hide the
        ''' group as a unit.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlModifyActions2() As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim ctrl As New System.Web.UI.HtmlControls.HtmlGenericControl("div")
            Me.ModifyActions2 = ctrl
            ctrl.ID = "ModifyActions2"
            ' display:inline overrides the block layout a div normally has. Without it, the Add
            ' link would start a new line.
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "display:inline;")
            Dim parser As System.Web.UI.IParserAccessor = ctrl
            parser.AddParsedSubObject(Me.__BuildControl__control152())
            parser.AddParsedSubObject(Me.__BuildControlAddButton2())
            parser.AddParsedSubObject(Me.__BuildControl__control154())
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 48395, 257, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control155() As System.Web.UI.LiteralControl
            Dim ctrl As New System.Web.UI.LiteralControl(vbCrLf & "                            ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 48652, 30, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control156() As System.Web.UI.LiteralControl
            ' Supplies "Documents" as the text of DocumentsButton2.
            Dim ctrl As New System.Web.UI.LiteralControl("Documents")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 48778, 9, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the Documents link. Like Add, it has no client script, so a click posts back
        ''' without running validators.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlDocumentsButton2() As System.Web.UI.WebControls.LinkButton
            Dim ctrl As New System.Web.UI.WebControls.LinkButton()
            Me.DocumentsButton2 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "DocumentsButton2"
            ctrl.CssClass = "stLink"
            ctrl.CausesValidation = False
            Dim parser As System.Web.UI.IParserAccessor = ctrl
            parser.AddParsedSubObject(Me.__BuildControl__control156())
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 48682, 122, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control157() As System.Web.UI.LiteralControl
            ' This separator follows the Documents link and sits outside any div, so it stays
            ' visible even when ModifyActions2 is hidden.
            Dim ctrl As New System.Web.UI.LiteralControl("&nbsp;|&nbsp;" & vbCrLf & "                            ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 48804, 43, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control158() As System.Web.UI.LiteralControl
            Dim ctrl As New System.Web.UI.LiteralControl("Permalink")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 49002, 9, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the Permalink link, which runs openPasswordListPermalink in the browser.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPermalinkButton2() As System.Web.UI.WebControls.LinkButton
            Dim ctrl As New System.Web.UI.WebControls.LinkButton()
            Me.PermalinkButton2 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "PermalinkButton2"
            ctrl.CssClass = "stLink"
            ctrl.CausesValidation = False
            ' Returning false after the client call cancels the postback, so this link never
            ' reaches the server.
            ctrl.OnClientClick = "openPasswordListPermalink(); return false;"
            Dim parser As System.Web.UI.IParserAccessor = ctrl
            parser.AddParsedSubObject(Me.__BuildControl__control158())
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 48847, 181, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control159() As System.Web.UI.LiteralControl
            ' Separator after the Permalink link, which keeps the " | " spacing before the grid
            ' actions div.
            Dim ctrl As New System.Web.UI.LiteralControl("&nbsp;|&nbsp;" & vbCrLf & "                            ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 49028, 43, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control160() As System.Web.UI.LiteralControl
            Dim ctrl As New System.Web.UI.LiteralControl(vbCrLf & "                                ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 49133, 34, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the first combo item, an italic prompt. Unlike the other items, it sets no Value
        ''' and no ImageUrl, which sets it apart from the real actions.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control162() As Telerik.Web.UI.RadComboBoxItem
            Dim item As New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Grid Layout Actions..."
            item.Font.Italic = True
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 49420, 76, False})
            Return item
        End Function

        ''' <summary>
        ''' The "Save" Value distinguishes the save action from the reset actions, whose Values are
        ''' all numeric strings.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control163() As Telerik.Web.UI.RadComboBoxItem
            Dim item As New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Save Grid Layout"
            item.Value = "Save"
            item.ImageUrl = "/images/black-save-16.png"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 49538, 101, False})
            Return item
        End Function

        ''' <summary>
        ''' Each reset item's Value is its record count as text. Here, "Reset to 10 Records" carries
        ''' Value "10", with an icon to match.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control164() As Telerik.Web.UI.RadComboBoxItem
            Dim item As New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Reset to 10 Records"
            item.Value = "10"
            item.ImageUrl = "/images/black-bars-10-16.png"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 49681, 105, False})
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control165() As Telerik.Web.UI.RadComboBoxItem
            Dim item As New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Reset to 20 Records"
            item.Value = "20"
            item.ImageUrl = "/images/black-bars-20-16.png"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 49828, 105, False})
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control166() As Telerik.Web.UI.RadComboBoxItem
            Dim item As New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Reset to 30 Records"
            item.Value = "30"
            item.ImageUrl = "/images/black-bars-30-16.png"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 49975, 105, False})
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control167() As Telerik.Web.UI.RadComboBoxItem
            Dim item As New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Reset to 40 Records"
            item.Value = "40"
            item.ImageUrl = "/images/black-bars-40-16.png"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 50122, 105, False})
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control168() As Telerik.Web.UI.RadComboBoxItem
            Dim item As New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Reset to 50 Records"
            item.Value = "50"
            item.ImageUrl = "/images/black-bars-50-16.png"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 50269, 105, False})
            Return item
        End Function

        ''' <summary>
        ''' The "All" option uses Value "0", so all six reset Values still parse as whole numbers:
        ''' 10, 20, 30, 40, 50 and 0. The zero stands in for All, as the item's text shows.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control169() As Telerik.Web.UI.RadComboBoxItem
            Dim item As New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Reset to All Records"
            item.Value = "0"
            item.ImageUrl = "/images/black-bars-all-16.png"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 50416, 106, False})
            Return item
        End Function

        ''' <summary>
        ''' Fills the combo's Items collection in order. Index 0 is the prompt and index 1 is Save,
        ''' and indexes 2 through 7 are the resets 10, 20, 30, 40, 50 and All. For example, picking
        ''' "Reset to 30 Records" selects index 4 with Value "30". Inserting an item shifts every
        ''' later index.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control161(ByVal __ctrl As Telerik.Web.UI.RadComboBoxItemCollection)
            __ctrl.Add(Me.__BuildControl__control162())
            __ctrl.Add(Me.__BuildControl__control163())
            __ctrl.Add(Me.__BuildControl__control164())
            __ctrl.Add(Me.__BuildControl__control165())
            __ctrl.Add(Me.__BuildControl__control166())
            __ctrl.Add(Me.__BuildControl__control167())
            __ctrl.Add(Me.__BuildControl__control168())
            __ctrl.Add(Me.__BuildControl__control169())
        End Sub

        ''' <summary>
        ''' Builds the grid actions combo box, 160 pixels wide and using the Telerik Metro skin. Its
        ''' items are filled by passing ctrl.Items to the list builder above.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGridActionsComboBox2() As Telerik.Web.UI.RadComboBox
            Dim ctrl As New Telerik.Web.UI.RadComboBox()
            Me.GridActionsComboBox2 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "GridActionsComboBox2"
            ctrl.Skin = "Metro"
            ctrl.Width = New System.Web.UI.WebControls.Unit(160.0, System.Web.UI.WebControls.UnitType.Pixel)
            ' Names the client script function that Telerik calls before the selected index
            ' changes. That handler runs before any postback that AutoPostBack would start.
            ctrl.OnClientSelectedIndexChanging = "GridActionsIndexChanging"
            ' With AutoPostBack on, each selection change that goes through sends the form to the
            ' server, where the chosen item's Value can be read.
            ctrl.AutoPostBack = True
            Me.__BuildControl__control161(ctrl.Items)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 49167, 1457, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control170() As System.Web.UI.LiteralControl
            Dim ctrl As New System.Web.UI.LiteralControl(vbCrLf & "                            ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 50624, 30, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the inline div around the combo box, so it sits on the same line as the links.
        ''' The GridActions2 field gives page code access to the whole group.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGridActions2() As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim ctrl As New System.Web.UI.HtmlControls.HtmlGenericControl("div")
            Me.GridActions2 = ctrl
            ctrl.ID = "GridActions2"
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "display:inline;")
            Dim parser As System.Web.UI.IParserAccessor = ctrl
            parser.AddParsedSubObject(Me.__BuildControl__control160())
            ' The combo box is the div's only server control; the literals on either side of it
            ' are whitespace.
            parser.AddParsedSubObject(Me.__BuildControlGridActionsComboBox2())
            parser.AddParsedSubObject(Me.__BuildControl__control170())
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 49071, 1589, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control171() As System.Web.UI.LiteralControl
            ' Emits a non-breaking space between the grid actions div and whatever follows, which
            ' keeps a visible gap that ordinary collapsed whitespace would not give.
            Dim ctrl As New System.Web.UI.LiteralControl(vbCrLf & "                            &nbsp;" & vbCrLf & "                            ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 50660, 66, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control172() As System.Web.UI.LiteralControl
            ' Another whitespace-only literal, here made of spaces, a line break and indentation.
            ' It only affects how the HTML source is laid out.
            Dim ctrl As New System.Web.UI.LiteralControl("                                " & vbCrLf & "                                ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 50793, 66, True})
            Return ctrl
        End Function

    End Class

End Namespace
