' Builds part of the default page's control tree: the header container, the grey toolbar row
' inside it, and a run of pop-out navigation entries. Each builder creates one control, configures
' it, registers it through __PageInspector_SetTraceData and returns it to the caller, which adds
' it as a child. Container builders call the other builders in a fixed order, alternating literal
' markup with server controls. The order of the AddParsedSubObject calls is therefore the order in
' which the HTML is rendered. The pop-out entries are LinkButtons whose clicks are handled in the
' browser by navMenuItemClicked, with the default postback cancelled.
Namespace ASP
    Partial Public Class default_aspx
        Inherits _default

        ''' <summary>
        ''' Emits only static markup: a line break, indentation, and closing tags for a div, a table
        ''' cell, a row and a table. It is the last child added by __BuildControlGreyHeaderBar, so
        ''' these tags end that bar's output and must stay balanced with the opening tags in the
        ''' literals before it.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control82() As System.Web.UI.LiteralControl

            Dim __ctrl As System.Web.UI.LiteralControl

            __ctrl = New System.Web.UI.LiteralControl

            ' The line breaks and runs of spaces are part of Text and reach the browser unchanged,
            ' so the rendered source keeps the page's indentation.
            __ctrl.Text = vbCrLf & "                                            </div>" & vbCrLf & "                                        </td>" & vbCrLf & "                                    </tr>" & vbCrLf & "                                </table>" & vbCrLf & "                            "

            ' The array passes the control, Nothing, two integers and a flag; in this file every
            ' literal builder passes True as the flag, and the container and button builders pass
            ' False.
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 97766, 214, True})

            Return __ctrl
        End Function

        ''' <summary>
        ''' Creates the GreyHeaderBar div and fills it with the toolbar controls, from SearchButton
        ''' through LogoutButton, with a literal fragment between each pair.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlGreyHeaderBar() As System.Web.UI.HtmlControls.HtmlGenericControl

            Dim __parser As System.Web.UI.IParserAccessor
            Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl

            __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")

            ' The page field is assigned before any child is built. If this moved below the
            ' AddParsedSubObject calls, GreyHeaderBar would still be Nothing while the children
            ' are being constructed.
            GreyHeaderBar = __ctrl

            ' __parser is the same div viewed as IParserAccessor, and AddParsedSubObject on it
            ' appends to the div's own child collection.
            __parser = __ctrl

            __ctrl.ID = "GreyHeaderBar"

            ' Attributes set through IAttributeAccessor are written as they stand into the div
            ' tag. The greyFill class gives the fill, and the inline style fixes a 37px height, a
            ' 36px left margin, and 1px left and bottom borders.
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "greyFill")
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "height: 37px; margin-left: 36px; border-left: 1px solid #DBE3E4; border-bottom: 1px solid #DBE3E4;")

            ' Each server control below is preceded by a literal that holds the markup around it.
            ' Inserting or reordering a control means moving its neighbouring literals too, or the
            ' emitted HTML nests incorrectly.
            __parser.AddParsedSubObject(__BuildControl__control68())

            __parser.AddParsedSubObject(__BuildControlSearchButton())

            __parser.AddParsedSubObject(__BuildControl__control69())

            __parser.AddParsedSubObject(__BuildControlRandomPassword())

            __parser.AddParsedSubObject(__BuildControl__control70())

            __parser.AddParsedSubObject(__BuildControlGeneratePasswordButton())

            __parser.AddParsedSubObject(__BuildControl__control71())

            __parser.AddParsedSubObject(__BuildControlEraseButton())

            __parser.AddParsedSubObject(__BuildControl__control72())

            __parser.AddParsedSubObject(__BuildControlSpellButton())

            __parser.AddParsedSubObject(__BuildControl__control73())

            __parser.AddParsedSubObject(__BuildControlPasswordGeneratorComboBox())

            __parser.AddParsedSubObject(__BuildControl__control74())

            ' ImpersonatingUserDIV is added unconditionally like every other child here; this
            ' builder makes no choice about which of them are shown.
            __parser.AddParsedSubObject(__BuildControlImpersonatingUserDIV())

            __parser.AddParsedSubObject(__BuildControl__control78())

            __parser.AddParsedSubObject(__BuildControlUserName())

            __parser.AddParsedSubObject(__BuildControl__control79())

            __parser.AddParsedSubObject(__BuildControlAD_UI1())

            __parser.AddParsedSubObject(__BuildControl__control81())

            __parser.AddParsedSubObject(__BuildControlLogoutButton())

            ' __control82 closes the table structure the bar's markup opened, so it must remain
            ' the final child.
            __parser.AddParsedSubObject(__BuildControl__control82())

            ' The flag is False, as in the other container builders, while the literal children
            ' each pass True.
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 93597, 4389, False})

            ' The finished div, with all its children already attached, is returned to
            ' __BuildControlheader.
            Return __ctrl
        End Function

        ''' <summary>
        ''' Supplies the whitespace that follows GreyHeaderBar as the header's closing child.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control83() As System.Web.UI.LiteralControl

            Dim __ctrl As System.Web.UI.LiteralControl

            __ctrl = New System.Web.UI.LiteralControl

            __ctrl.Text = vbCrLf & "                        "

            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 97986, 26, True})

            Return __ctrl
        End Function

        ''' <summary>
        ''' Creates the header div and attaches, in render order, the logo, the build information, a
        ''' series of notice divs, the clear-clipboard button, the active-users cell, the
        ''' expand/collapse div and finally the grey header bar, with literal markup between each.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlheader() As System.Web.UI.HtmlControls.HtmlGenericControl

            Dim __parser As System.Web.UI.IParserAccessor
            Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl

            __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")

            ' As with GreyHeaderBar, the page field header is set before the children are built,
            ' so it is already available while they are constructed.
            header = __ctrl

            __parser = __ctrl

            __ctrl.ID = "header"

            ' Every child is added unconditionally in this fixed sequence, so whether a notice
            ' such as MaintenanceModeDiv or TrialDaysLeftDiv appears is not decided here.
            __parser.AddParsedSubObject(__BuildControl__control23())

            __parser.AddParsedSubObject(__BuildControlPasswordstateLogo())

            __parser.AddParsedSubObject(__BuildControl__control24())

            __parser.AddParsedSubObject(__BuildControlBuildDiv())

            __parser.AddParsedSubObject(__BuildControl__control27())

            __parser.AddParsedSubObject(__BuildControlPassiveNodeMessage())

            __parser.AddParsedSubObject(__BuildControl__control29())

            __parser.AddParsedSubObject(__BuildControlNewBuildDiv())

            __parser.AddParsedSubObject(__BuildControl__control32())

            __parser.AddParsedSubObject(__BuildControlMaintenanceModeDiv())

            __parser.AddParsedSubObject(__BuildControl__control36())

            __parser.AddParsedSubObject(__BuildControlQueuedEmailsDiv())

            __parser.AddParsedSubObject(__BuildControl__control39())

            __parser.AddParsedSubObject(__BuildControlAnnualMaintenanceDiv())

            __parser.AddParsedSubObject(__BuildControl__control42())

            __parser.AddParsedSubObject(__BuildControlPendingAccessRequestsDiv())

            __parser.AddParsedSubObject(__BuildControl__control45())

            __parser.AddParsedSubObject(__BuildControlTrialDaysLeftDiv())

            __parser.AddParsedSubObject(__BuildControl__control48())

            __parser.AddParsedSubObject(__BuildControlFormsPasswordResetReminder())

            __parser.AddParsedSubObject(__BuildControl__control51())

            __parser.AddParsedSubObject(__BuildControlClearClipboardButton())

            __parser.AddParsedSubObject(__BuildControl__control52())

            __parser.AddParsedSubObject(__BuildControlActiveUsersTD())

            __parser.AddParsedSubObject(__BuildControl__control59())

            __parser.AddParsedSubObject(__BuildControlExpandCollapseDiv())

            __parser.AddParsedSubObject(__BuildControl__control67())

            ' The argument is evaluated first, so the whole GreyHeaderBar subtree, with all of its
            ' toolbar controls, is complete before it is attached to header.
            __parser.AddParsedSubObject(__BuildControlGreyHeaderBar())

            ' The trailing literal restores indentation after the bar; it adds no tags, so it has
            ' no nesting to keep balanced.
            __parser.AddParsedSubObject(__BuildControl__control83())

            ' The flag is False, matching the other containers in this file.
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 85571, 12447, False})

            Return __ctrl
        End Function

        ''' <summary>
        ''' The HTML comment in this literal is sent to the browser as it stands and marks in the
        ''' page source where the content area begins.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control84() As System.Web.UI.LiteralControl

            Dim __ctrl As System.Web.UI.LiteralControl

            __ctrl = New System.Web.UI.LiteralControl

            __ctrl.Text = vbCrLf & "                                                " & vbCrLf & "                        <!-- Content -->" & vbCrLf & "                        "

            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 98018, 118, True})

            Return __ctrl
        End Function

        ''' <summary>
        ''' Whitespace-only literal; its text affects the page source but adds no elements.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control85() As System.Web.UI.LiteralControl

            Dim __ctrl As System.Web.UI.LiteralControl

            __ctrl = New System.Web.UI.LiteralControl

            __ctrl.Text = vbCrLf & "                            "

            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 98169, 30, True})

            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control86() As System.Web.UI.LiteralControl

            Dim __ctrl As System.Web.UI.LiteralControl

            __ctrl = New System.Web.UI.LiteralControl

            ' Two line breaks give a blank line in the rendered source before the next indented
            ' element.
            __ctrl.Text = vbCrLf & vbCrLf & "                                "

            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 98350, 36, True})

            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control87() As System.Web.UI.LiteralControl

            Dim __ctrl As System.Web.UI.LiteralControl

            __ctrl = New System.Web.UI.LiteralControl

            __ctrl.Text = vbCrLf & "                                    "

            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 98544, 38, True})

            Return __ctrl
        End Function

        ''' <summary>
        ''' Unlike the other builders, this Sub receives an existing RadMenuItemGroupSettings
        ''' instance and changes it in place, so it returns nothing. Setting ExpandDirection.Right
        ''' makes the child item group open to the right of its parent item.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control90(ByVal __ctrl As Telerik.Web.UI.RadMenuItemGroupSettings)

            __ctrl.ExpandDirection = Telerik.Web.UI.ExpandDirection.Right

        End Sub

        ''' <summary>
        ''' Renders the heading of the Passwords pop-out: a knob image with negative left and
        ''' positive top margins, and a 30px-high div whose equal line-height centres the word
        ''' Passwords vertically.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control94() As System.Web.UI.LiteralControl

            Dim __ctrl As System.Web.UI.LiteralControl

            __ctrl = New System.Web.UI.LiteralControl

            __ctrl.Text = vbCrLf & "                                                            <img alt="""" src=""/images/knob_left.png"" class=""rmItem rmLast"" style=""margin-left: -8px; margin-top: 14px;"" />" & vbCrLf & "                                                            <div class=""vMenuTopItem"" style=""height: 30px; line-height: 30px;"">" & vbCrLf & "                                                                Passwords" & vbCrLf & "                                                            </div>" & vbCrLf & "                                                            " & vbCrLf & "                                                            "

            ' TemplateControl is set to the page on this literal and on the whitespace separators
            ' between entries, but not on the label literals nested inside the LinkButtons.
            __ctrl.TemplateControl = Me
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 99633, 567, True})

            Return __ctrl
        End Function

        ''' <summary>
        ''' Label text for PasswordHomeButton2; the line breaks and spaces around it render inside
        ''' the anchor.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control96() As System.Web.UI.LiteralControl

            Dim __ctrl As System.Web.UI.LiteralControl

            __ctrl = New System.Web.UI.LiteralControl

            __ctrl.Text = vbCrLf & "                                                                    Passwords Home" & vbCrLf & "                                                            "

            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 100423, 146, True})

            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the Passwords Home entry of the pop-out. Every LinkButton below follows the same
        ''' sequence and differs only in ID, client script and label builder.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control95() As System.Web.UI.WebControls.LinkButton

            Dim __parser As System.Web.UI.IParserAccessor
            Dim __ctrl As System.Web.UI.WebControls.LinkButton

            __ctrl = New System.Web.UI.WebControls.LinkButton

            ' TemplateControl is assigned before ApplyStyleSheetSkin, so the skin lookup runs
            ' against the page. Properties set after the skin, such as CssClass, take precedence
            ' over the skin's values.
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)

            __ctrl.ID = "PasswordHomeButton2"

            __ctrl.CssClass = "vPopOutMenuItem"

            ' If a postback did occur, page validators would not run.
            __ctrl.CausesValidation = False

            ' The script passes the visible label and 'V_RadMenu' to navMenuItemClicked and then
            ' returns false, which cancels the link's default postback, so a normal click never
            ' reaches the server. For example, clicking this entry calls
            ' navMenuItemClicked('Passwords Home', 'V_RadMenu').
            __ctrl.OnClientClick = "navMenuItemClicked('Passwords Home', 'V_RadMenu');return false;"

            ' display: block !important makes each entry a full-width row and outranks any
            ' non-important display rule, including one from vPopOutMenuItem.
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: block !important;")

            __parser = __ctrl
            ' The label literal becomes the button's only child. Because LinkButton renders its
            ' child controls instead of its Text property when it has children, the anchor text
            ' comes from __control96.
            __parser.AddParsedSubObject(__BuildControl__control96())

            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 100200, 386, False})

            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control97() As System.Web.UI.LiteralControl

            Dim __ctrl As System.Web.UI.LiteralControl

            __ctrl = New System.Web.UI.LiteralControl

            ' Separator between the pop-out heading and the first entry; it holds only line breaks
            ' and indentation.
            __ctrl.Text = vbCrLf & vbCrLf & "                                                            "

            __ctrl.TemplateControl = Me
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 100586, 64, True})

            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control99() As System.Web.UI.LiteralControl

            Dim __ctrl As System.Web.UI.LiteralControl

            __ctrl = New System.Web.UI.LiteralControl

            __ctrl.Text = vbCrLf & "                                                                Add Folder" & vbCrLf & "                                                            "

            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 100867, 138, True})

            Return __ctrl
        End Function

        ''' <summary>
        ''' The Add Folder entry, built the same way as PasswordHomeButton2 with its label taken
        ''' from __control99.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control98() As System.Web.UI.WebControls.LinkButton

            Dim __parser As System.Web.UI.IParserAccessor
            Dim __ctrl As System.Web.UI.WebControls.LinkButton

            __ctrl = New System.Web.UI.WebControls.LinkButton

            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)

            __ctrl.ID = "AddFolderButton2"

            __ctrl.CssClass = "vPopOutMenuItem"

            __ctrl.CausesValidation = False

            ' The first argument, 'Add Folder', repeats the label text, so the client handler
            ' receives exactly what the user sees. The extra space after the semicolon has no
            ' effect on the script.
            __ctrl.OnClientClick = "navMenuItemClicked('Add Folder', 'V_RadMenu'); return false;"

            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: block !important;")

            __parser = __ctrl
            __parser.AddParsedSubObject(__BuildControl__control99())

            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 100650, 372, False})

            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control100() As System.Web.UI.LiteralControl

            Dim __ctrl As System.Web.UI.LiteralControl

            __ctrl = New System.Web.UI.LiteralControl

            ' Whitespace separator between entries; it gives each LinkButton its own indented line
            ' in the source.
            __ctrl.Text = vbCrLf & "                                                            " & vbCrLf & "                                                            "

            __ctrl.TemplateControl = Me
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 101022, 124, True})

            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control102() As System.Web.UI.LiteralControl

            Dim __ctrl As System.Web.UI.LiteralControl

            __ctrl = New System.Web.UI.LiteralControl

            __ctrl.Text = vbCrLf & "                                                                Add Private Password List" & vbCrLf & "                                                            "

            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 101391, 153, True})

            Return __ctrl
        End Function

        ''' <summary>
        ''' The Add Private Password List entry, with the label from __control102.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control101() As System.Web.UI.WebControls.LinkButton

            Dim __parser As System.Web.UI.IParserAccessor
            Dim __ctrl As System.Web.UI.WebControls.LinkButton

            __ctrl = New System.Web.UI.WebControls.LinkButton

            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)

            __ctrl.ID = "NewPrivatePasswordListButton2"

            __ctrl.CssClass = "vPopOutMenuItem"

            __ctrl.CausesValidation = False

            ' If the label in __control102 changes, this string should change with it so the text
            ' passed to navMenuItemClicked still matches.
            __ctrl.OnClientClick = "navMenuItemClicked('Add Private Password List', 'V_RadMenu'); return false;"

            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: block !important;")

            __parser = __ctrl
            __parser.AddParsedSubObject(__BuildControl__control102())

            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 101146, 415, False})

            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control103() As System.Web.UI.LiteralControl

            Dim __ctrl As System.Web.UI.LiteralControl

            __ctrl = New System.Web.UI.LiteralControl

            ' Only whitespace, with a longer run of spaces than the other separators; it renders
            ' no visible content.
            __ctrl.Text = vbCrLf & "                                                                                                                        " & vbCrLf & "                                                            "

            __ctrl.TemplateControl = Me
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 101561, 184, True})

            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control105() As System.Web.UI.LiteralControl

            Dim __ctrl As System.Web.UI.LiteralControl

            __ctrl = New System.Web.UI.LiteralControl

            __ctrl.Text = vbCrLf & "                                                                Add Shared Password List" & vbCrLf & "                                                            "

            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 101982, 152, True})

            Return __ctrl
        End Function

        ''' <summary>
        ''' The Add Shared Password List entry, with the label from __control105.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control104() As System.Web.UI.WebControls.LinkButton

            Dim __parser As System.Web.UI.IParserAccessor
            Dim __ctrl As System.Web.UI.WebControls.LinkButton

            __ctrl = New System.Web.UI.WebControls.LinkButton

            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)

            __ctrl.ID = "NewPasswordListButton2"

            __ctrl.CssClass = "vPopOutMenuItem"

            __ctrl.CausesValidation = False

            ' This differs from the private-list entry only in its first argument, so
            ' navMenuItemClicked tells the two apart by this label string.
            __ctrl.OnClientClick = "navMenuItemClicked('Add Shared Password List', 'V_RadMenu'); return false;"

            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: block !important;")

            __parser = __ctrl
            __parser.AddParsedSubObject(__BuildControl__control105())

            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 101745, 406, False})

            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control106() As System.Web.UI.LiteralControl

            Dim __ctrl As System.Web.UI.LiteralControl

            __ctrl = New System.Web.UI.LiteralControl

            __ctrl.Text = vbCrLf & "                                                            " & vbCrLf & "                                                            "

            __ctrl.TemplateControl = Me
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 102151, 124, True})

            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control108() As System.Web.UI.LiteralControl

            Dim __ctrl As System.Web.UI.LiteralControl

            __ctrl = New System.Web.UI.LiteralControl

            __ctrl.Text = vbCrLf & "                                                                Administer Bulk Permissions" & vbCrLf & "                                                            "

            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 102515, 155, True})

            Return __ctrl
        End Function

        ''' <summary>
        ''' The Administer Bulk Permissions entry, with the label from __control108.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control107() As System.Web.UI.WebControls.LinkButton

            Dim __parser As System.Web.UI.IParserAccessor
            Dim __ctrl As System.Web.UI.WebControls.LinkButton

            __ctrl = New System.Web.UI.WebControls.LinkButton

            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)

            __ctrl.ID = "BulkPermissionsButton2"

            __ctrl.CssClass = "vPopOutMenuItem"

            __ctrl.CausesValidation = False

            ' Returning false here cancels the postback, so CausesValidation above only matters if
            ' the script is removed or the postback is triggered some other way.
            __ctrl.OnClientClick = "navMenuItemClicked('Administer Bulk Permissions', 'V_RadMenu'); return false;"

            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: block !important;")

            __parser = __ctrl
            __parser.AddParsedSubObject(__BuildControl__control108())

            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 102275, 412, False})

            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control109() As System.Web.UI.LiteralControl

            Dim __ctrl As System.Web.UI.LiteralControl

            __ctrl = New System.Web.UI.LiteralControl

            __ctrl.Text = vbCrLf & "                                                            " & vbCrLf & "                                                            "

            __ctrl.TemplateControl = Me
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 102687, 124, True})

            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control111() As System.Web.UI.LiteralControl

            Dim __ctrl As System.Web.UI.LiteralControl

            __ctrl = New System.Web.UI.LiteralControl

            __ctrl.Text = vbCrLf & "                                                                Expiring Passwords Calendar" & vbCrLf & "                                                            "

            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 103052, 155, True})

            Return __ctrl
        End Function

        ''' <summary>
        ''' The Expiring Passwords Calendar entry, with the label from __control111.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control110() As System.Web.UI.WebControls.LinkButton

            Dim __parser As System.Web.UI.IParserAccessor
            Dim __ctrl As System.Web.UI.WebControls.LinkButton

            __ctrl = New System.Web.UI.WebControls.LinkButton

            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)

            __ctrl.ID = "ExpiringCalendarButton2"

            __ctrl.CssClass = "vPopOutMenuItem"

            __ctrl.CausesValidation = False

            ' The calendar is requested through the same client handler and menu name as every
            ' other entry; this builder does no navigation on the server.
            __ctrl.OnClientClick = "navMenuItemClicked('Expiring Passwords Calendar', 'V_RadMenu'); return false;"

            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: block !important;")

            __parser = __ctrl
            __parser.AddParsedSubObject(__BuildControl__control111())

            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 102811, 413, False})

            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control112() As System.Web.UI.LiteralControl

            Dim __ctrl As System.Web.UI.LiteralControl

            __ctrl = New System.Web.UI.LiteralControl

            __ctrl.Text = vbCrLf & "                                                            " & vbCrLf & "                                                            "

            __ctrl.TemplateControl = Me
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 103224, 124, True})

            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control114() As System.Web.UI.LiteralControl

            Dim __ctrl As System.Web.UI.LiteralControl

            __ctrl = New System.Web.UI.LiteralControl

            __ctrl.Text = vbCrLf & "                                                                Password List Templates" & vbCrLf & "                                                            "

            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 103578, 151, True})

            Return __ctrl
        End Function

        ''' <summary>
        ''' The Password List Templates entry, with the label from __control114.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control113() As System.Web.UI.WebControls.LinkButton

            Dim __parser As System.Web.UI.IParserAccessor
            Dim __ctrl As System.Web.UI.WebControls.LinkButton

            __ctrl = New System.Web.UI.WebControls.LinkButton

            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)

            __ctrl.ID = "TemplatesButton2"

            __ctrl.CssClass = "vPopOutMenuItem"

            __ctrl.CausesValidation = False

            ' The label 'Password List Templates' matches __control114 word for word, as in each
            ' other entry.
            __ctrl.OnClientClick = "navMenuItemClicked('Password List Templates', 'V_RadMenu'); return false;"

            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: block !important;")

            __parser = __ctrl
            __parser.AddParsedSubObject(__BuildControl__control114())

            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 103348, 398, False})

            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control115() As System.Web.UI.LiteralControl

            Dim __ctrl As System.Web.UI.LiteralControl

            __ctrl = New System.Web.UI.LiteralControl

            __ctrl.Text = vbCrLf & "                                                            " & vbCrLf & "                                                            "

            __ctrl.TemplateControl = Me
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 103746, 124, True})

            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control117() As System.Web.UI.LiteralControl

            Dim __ctrl As System.Web.UI.LiteralControl

            __ctrl = New System.Web.UI.LiteralControl

            __ctrl.Text = vbCrLf & "                                                                Request Access to Password Lists" & vbCrLf & "                                                            "

            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 104126, 160, True})

            Return __ctrl
        End Function

        ''' <summary>
        ''' The Request Access to Password Lists entry, the last button in this run, with the label
        ''' from __control117.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control116() As System.Web.UI.WebControls.LinkButton

            Dim __parser As System.Web.UI.IParserAccessor
            Dim __ctrl As System.Web.UI.WebControls.LinkButton

            __ctrl = New System.Web.UI.WebControls.LinkButton

            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)

            __ctrl.ID = "RequestAccessPasswordListsButton2"

            __ctrl.CssClass = "vPopOutMenuItem"

            __ctrl.CausesValidation = False

            ' It follows the same pattern: the label string and 'V_RadMenu' go to
            ' navMenuItemClicked, and return false keeps the click on the client.
            __ctrl.OnClientClick = "navMenuItemClicked('Request Access to Password Lists', 'V_RadMenu'); return false;"

            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: block !important;")

            __parser = __ctrl
            __parser.AddParsedSubObject(__BuildControl__control117())

            ' The flag is False, like every LinkButton builder here, while its label literal
            ' __control117 passes True.
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 103870, 433, False})

            Return __ctrl
        End Function

    End Class
End Namespace
