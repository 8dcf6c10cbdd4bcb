Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls

Namespace ASP
    Partial Public Class passwords_shared_viewpasswords_aspx
        Inherits Global.passwords_Shared_viewpasswords

        ''' <summary>
        ''' Each builder here creates one control, passes it to __PageInspector_SetTraceData and
        ''' returns it. Parents add the results with AddParsedSubObject, as LinkButton2 and
        ''' APIInformation do below, so markup appears in the order the results are added. This
        ''' literal is only the whitespace that comes before the erase button.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control126() As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl(" " & vbCrLf & "                        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 42899, 27, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlEraseButton() As ImageButton
            Dim ctrl As ImageButton = New ImageButton()
            ' The page field is assigned before any property is set, so the field and the child
            ' placed on the page are the same instance. Server code that reads EraseButton sees
            ' every setting made below.
            EraseButton = ctrl
            ' The skin is applied first. The ID, border, image and tooltip assigned afterwards
            ' replace whatever the skin set for those same properties.
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "EraseButton"
            ctrl.BorderStyle = BorderStyle.None
            ctrl.BorderWidth = New Unit(0R, UnitType.Pixel)
            ' The leading ~ is resolved against the application root at render time. The plain
            ' /images paths used by Img1 and ScreenOptionsIcon are emitted as written.
            ctrl.ImageUrl = "~/images/black-clean-16.png"
            ctrl.ToolTip = "Click to clear the search textbox"
            ' Absolute positioning with a negative left margin pulls the icon back over the
            ' element rendered just before it, so it shows inside the search box. Changing the
            ' widths around it can misplace it.
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-top: 4px; position: absolute; margin-left: -40px !important;")
            ' No OnClientClick is set, so a click posts back. Because CausesValidation keeps its
            ' default of true, page validation runs before the click event.
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 42926, 245, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control127() As LiteralControl
            ' Opens an inline div that stays open across Img1 and LinkButton2. The first closing
            ' tag in __BuildControl__control130 ends it, so these two literals must stay paired
            ' and in order.
            Dim ctrl As LiteralControl = New LiteralControl(" " & vbCrLf & "                        <div style=""display: inline; vertical-align: middle;"">" & vbCrLf & "                            &nbsp;")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 43171, 117, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlImg1() As ImageButton
            Dim ctrl As ImageButton = New ImageButton()
            Img1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Img1"
            ' The source is set as a raw src attribute rather than through ImageUrl, so it is not
            ' resolved against the application root.
            CType(ctrl, IAttributeAccessor).SetAttribute("src", "/images/black-information-16.png")
            ' Returning false from the client handler cancels the postback the ImageButton would
            ' otherwise submit. The help opens in the browser and no server click event fires.
            ctrl.OnClientClick = "openSearchHelp(); return false;"
            CType(ctrl, IAttributeAccessor).SetAttribute("alt", "")
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 16px; height: 16px; border-style: none; margin-bottom: -2px;")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 43288, 214, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control128() As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 43502, 26, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlScreenOptionsIcon() As HtmlImage
            Dim ctrl As HtmlImage = New HtmlImage()
            ScreenOptionsIcon = ctrl
            ctrl.ID = "ScreenOptionsIcon"
            ctrl.Src = "/images/black-screen-options-16.png"
            ctrl.Alt = ""
            ' The 14px size, right padding and negative bottom margin line the icon up with the
            ' Screen Options caption that follows it inside LinkButton2.
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 14px; height: 14px; border-style: none; padding-right: 3px; margin-bottom: -1px;")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 43700, 190, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control129() As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                            Screen Options" & vbCrLf & "                        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 43890, 70, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlLinkButton2() As LinkButton
            Dim ctrl As LinkButton = New LinkButton()
            LinkButton2 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "LinkButton2"
            ctrl.CssClass = "stLink"
            ' With CausesValidation off and the client script returning false, a click neither
            ' validates nor posts back. The screen options are opened by browser script alone.
            ctrl.CausesValidation = False
            ctrl.OnClientClick = "OpenScreenOptions(); return false;"
            ' Once child controls are added, the LinkButton renders them as its content instead of
            ' its Text. The icon is added before the caption literal, so it appears to the left of
            ' the words.
            Dim icon As HtmlImage = __BuildControlScreenOptionsIcon()
            Dim literal As LiteralControl
            Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
            parser.AddParsedSubObject(icon)
            literal = __BuildControl__control129()
            parser.AddParsedSubObject(literal)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 43528, 449, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control130() As LiteralControl
            ' Closes the inline div opened by __BuildControl__control127, then one further div. It
            ' follows them with a line break and the HTML comment that marks where the grid markup
            ' begins.
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                        </div>" & vbCrLf & "                        </div>" & vbCrLf & "                        <br />" & vbCrLf & vbCrLf & "                        <!-- Beginning of Passwords Grid -->" & vbCrLf & vbCrLf & "                        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 43977, 188, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control131() As LiteralControl
            ' Opens a full-width, non-wrapping table, a row and its first cell without closing
            ' them. __BuildControl__control138 closes this cell and opens the second, so the
            ' title, clear-filter and API blocks built in between all sit in the left cell.
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                         <table cellpadding=""0"" cellspacing=""0"" style=""width: 100%; white-space: nowrap;"">" & vbCrLf & "                         <tr>" & vbCrLf & "                            <td style=""height: 20px;"">" & vbCrLf & "                                ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 44221, 229, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlPasswordListImage() As System.Web.UI.WebControls.Image
            Dim ctrl As System.Web.UI.WebControls.Image = New System.Web.UI.WebControls.Image()
            PasswordListImage = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "PasswordListImage"
            ' Only alignment is set here. The image source comes from the skin applied above or
            ' from code that works with the PasswordListImage field.
            ctrl.ImageAlign = ImageAlign.Baseline
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 44608, 73, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlPasswordListTitle() As HtmlGenericControl
            Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
            PasswordListTitle = ctrl
            ctrl.ID = "PasswordListTitle"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "title")
            ' Floating left with right padding lets the clear-filter wrapper from
            ' __BuildControl__control132 sit beside the title on the same line.
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "float: left; padding-right: 10px; white-space: nowrap;")
            Dim image As System.Web.UI.WebControls.Image = __BuildControlPasswordListImage()
            Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
            ' The image is the only parsed child. __RenderPasswordListTitle renders Controls(0),
            ' so inserting another child ahead of it would render that control in the image's
            ' place.
            parser.AddParsedSubObject(image)
            ' When a render delegate is set, the div's children are not rendered by the default
            ' pass and the delegate writes the content instead. This is how the session text can
            ' follow the image inside the same div.
            ctrl.SetRenderMethodDelegate(New RenderMethod(AddressOf __RenderPasswordListTitle))
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 44450, 120, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Runs while the PasswordListTitle div renders its content, with parameterContainer being
        ''' that div. It writes a newline and indent, the image, two non-breaking spaces, then the
        ''' list name taken from session.
        ''' </summary>
        Private Sub __RenderPasswordListTitle(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
            ' Each write is bracketed by Begin/End tracing calls. The method opens with an End and
            ' closes with a Begin, so its pairs straddle the method boundary. Keep this order when
            ' adding or moving writes.
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/passwords/shared/viewpasswords.aspx", 44570, 38, True})
            __w.Write(vbCrLf & "                                    ")
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            parameterContainer.Controls(0).RenderControl(__w)
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/passwords/shared/viewpasswords.aspx", 44681, 12, True})
            __w.Write("&nbsp;&nbsp;")
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/passwords/shared/viewpasswords.aspx", 44693, 47, False})
            ' The session value is converted with CStr and HTML-encoded. Characters such as < or &
            ' in the list name therefore display as text instead of being parsed as markup.
            __w.Write(Server.HtmlEncode(CStr(Session("PasswordList"))))
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/passwords/shared/viewpasswords.aspx", 44740, 6, False})
        End Sub

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control132() As LiteralControl
            ' Opens the clearFilter2 wrapper that holds ClearFilterButton2.
            ' __BuildControl__control134 supplies its closing tag, so the two must stay paired.
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                <div class=""clearFilter2"" style=""float: left; margin: 0; padding: 10px 0 0 0; font-size: 18px; white-space: nowrap;"">" & vbCrLf & "                                    &nbsp;")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 44746, 195, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control133() As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl("Clear Filter")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 45121, 12, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlClearFilterButton2() As LinkButton
            Dim ctrl As LinkButton = New LinkButton()
            ClearFilterButton2 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "ClearFilterButton2"
            ctrl.CssClass = "stLink"
            ctrl.CausesValidation = False
            ' The client function runs first, and because it does not return false the LinkButton
            ' still submits the form. CausesValidation False keeps validators elsewhere on the
            ' page from blocking that submit.
            ctrl.OnClientClick = "HideClearFilterButton2();"
            ' The display: none style hides the link while it is still rendered. Client script or
            ' server code can reveal it by changing the style; a Visible = False control would not
            ' reach the browser at all.
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "font-size: 14px; display: none;")
            Dim literal As LiteralControl = __BuildControl__control133()
            Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
            parser.AddParsedSubObject(literal)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 44941, 209, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control134() As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                </div>" & vbCrLf & "                                 ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 45150, 75, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control135() As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                    ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 45329, 38, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlPasswordListIDLabel() As Label
            Dim ctrl As Label = New Label()
            PasswordListIDLabel = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "PasswordListIDLabel"
            ' FromArgb with three arguments takes red, green and blue, giving #FF3333 at full
            ' opacity. APIKey uses the same colour and the same 14px size so the two labels match.
            ctrl.ForeColor = Global.System.Drawing.Color.FromArgb(255, 51, 51)
            ctrl.Font.Size = New FontUnit(New Unit(14R, UnitType.Pixel))
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 45367, 100, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control136() As LiteralControl
            ' The non-breaking space keeps a visible gap between the ID label and the key label;
            ' plain whitespace alone could collapse.
            Dim ctrl As LiteralControl = New LiteralControl("&nbsp;" & vbCrLf & "                                    ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 45467, 44, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlAPIKey() As Label
            Dim ctrl As Label = New Label()
            APIKey = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "APIKey"
            ctrl.ForeColor = Global.System.Drawing.Color.FromArgb(255, 51, 51)
            ctrl.Font.Size = New FontUnit(New Unit(14R, UnitType.Pixel))
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 45511, 87, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control137() As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 45598, 34, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlAPIInformation() As HtmlGenericControl
            Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
            APIInformation = ctrl
            ctrl.ID = "APIInformation"
            ' With Visible False, neither the div nor any of its five children is rendered until
            ' server code sets APIInformation.Visible to True. The labels can still be filled
            ' beforehand.
            ctrl.Visible = False
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "padding-top: 13px; white-space: nowrap;")
            ' Children are added in page order: leading whitespace, the ID label, the &nbsp;
            ' spacer, the key label, then trailing whitespace. Each label builder also sets its
            ' page field, so the labels are reachable while the div is hidden.
            Dim leadingLiteral As LiteralControl = __BuildControl__control135()
            Dim idLabel As Label
            Dim spacerLiteral As LiteralControl
            Dim keyLabel As Label
            Dim trailingLiteral As LiteralControl
            Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
            parser.AddParsedSubObject(leadingLiteral)
            idLabel = __BuildControlPasswordListIDLabel()
            parser.AddParsedSubObject(idLabel)
            spacerLiteral = __BuildControl__control136()
            parser.AddParsedSubObject(spacerLiteral)
            keyLabel = __BuildControlAPIKey()
            parser.AddParsedSubObject(keyLabel)
            trailingLiteral = __BuildControl__control137()
            parser.AddParsedSubObject(trailingLiteral)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 45225, 413, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control138() As LiteralControl
            ' Closes the first cell and opens the right-aligned second cell. That cell holds the
            ' favourite checkbox, the shared/private and permissions labels and the guide link,
            ' built in that order below.
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td style=""padding-top: 9px; text-align: right; white-space: nowrap;"">" & vbCrLf & "                                ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 45638, 169, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control139() As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                    ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 45898, 38, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlFavoritePasswordList() As CheckBox
            Dim ctrl As CheckBox = New CheckBox()
            FavoritePasswordList = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "FavoritePasswordList"
            ctrl.Text = "Favorite"
            ctrl.CausesValidation = False
            ' AutoPostBack submits the form as soon as the box is ticked or cleared, so the
            ' favourite state changes without a separate button. CausesValidation False stops
            ' unrelated validators from blocking that postback.
            ctrl.AutoPostBack = True
            ctrl.ToolTip = "Click to mark Password List as one of your Favorites"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "font-family: 'Segoe UI',Tahoma,arial,sans-serif;font-size: 14px; padding-right: 10px;")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 45936, 274, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control140() As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                    ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 46210, 38, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlSharedPrivateImage() As System.Web.UI.WebControls.Image
            Dim ctrl As System.Web.UI.WebControls.Image = New System.Web.UI.WebControls.Image()
            SharedPrivateImage = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "SharedPrivateImage"
            ctrl.ImageUrl = "~/images/black-administration-16.png"
            ctrl.ImageAlign = ImageAlign.Baseline
            CType(ctrl, IAttributeAccessor).SetAttribute("CausesValidation", "false")
            ' The fixed 14px size and negative bottom margin line the icon up with the 14px text
            ' of SharedPrivateLabel, which is rendered right after it.
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 14px; height: 14px; margin-bottom: -2px; padding-right: 1px;")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 46248, 223, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control141() As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                    ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 46471, 38, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlSharedPrivateLabel() As Label
            Dim ctrl As Label = New Label()
            SharedPrivateLabel = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "SharedPrivateLabel"
            ' No Text is assigned here, so the label renders an empty span until server code sets
            ' SharedPrivateLabel.Text.
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "font-family: 'Segoe UI',Tahoma,arial,sans-serif;font-size: 14px;")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 46509, 135, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control142() As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                    ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 46644, 38, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlPermissionsLabel() As Label
            Dim ctrl As Label = New Label()
            PermissionsLabel = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "PermissionsLabel"
            ' No Text is set here either. The right padding separates the permissions text from
            ' the guide link that follows.
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "padding-right: 10px; font-family: 'Segoe UI',Tahoma,arial,sans-serif;font-size: 14px;")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 46682, 154, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control143() As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                    ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 46836, 38, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlViewGuideImage() As System.Web.UI.WebControls.Image
            Dim ctrl As System.Web.UI.WebControls.Image = New System.Web.UI.WebControls.Image()
            ViewGuideImage = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "ViewGuideImage"
            ctrl.ImageUrl = "~/images/black-guide-16.png"
            ctrl.ImageAlign = ImageAlign.Baseline
            ' The negative bottom margin and zero border line the icon up with the Guide caption
            ' added after it inside ViewGuideButton.
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-bottom: -3px; border: 0px;")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 47060, 151, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control144() As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                        Guide" & vbCrLf & "                                    ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 47211, 85, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlViewGuideButton() As LinkButton
            Dim ctrl As LinkButton = New LinkButton()
            ViewGuideButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "ViewGuideButton"
            ctrl.CssClass = "stLink"
            ctrl.CausesValidation = False
            ' This follows the LinkButton2 pattern: the client script opens the guide and returns
            ' false, so no postback or validation happens.
            ctrl.OnClientClick = "OpenGuideWindow(); return false;"
            Dim image As System.Web.UI.WebControls.Image = __BuildControlViewGuideImage()
            Dim literal As LiteralControl
            Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
            ' The image is added before the caption literal, so it renders to the left of the word
            ' Guide within the link.
            parser.AddParsedSubObject(image)
            literal = __BuildControl__control144()
            parser.AddParsedSubObject(literal)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 46874, 439, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control145() As LiteralControl
            ' The trailing non-breaking space keeps a gap after the guide link at the right edge
            ' of the cell.
            Dim ctrl As LiteralControl = New LiteralControl("&nbsp;" & vbCrLf & "                                    ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 47313, 44, True})
            Return ctrl
        End Function

    End Class
End Namespace
