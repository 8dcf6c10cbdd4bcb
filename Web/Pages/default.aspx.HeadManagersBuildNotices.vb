Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class default_aspx
    Inherits Global._default

    ''' <summary>
    ''' Creates the second code block of the head, stores it in the page's TrackCodeUsage2 field and
    ''' sets its ID, so the rest of the class can reach it by field or by ID. Head1's builder adds
    ''' it as the last child of the head.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTrackCodeUsage2() As Global.Telerik.Web.UI.RadCodeBlock
        Dim ctrl As Global.Telerik.Web.UI.RadCodeBlock = New Global.Telerik.Web.UI.RadCodeBlock()
        Me.TrackCodeUsage2 = ctrl
        ctrl.ID = "TrackCodeUsage2"
        ' Hands the finished control to the page's trace hook along with fixed values. Across this
        ' class, literal controls pass True as the final flag and server controls pass False,
        ' while the Ajax setting objects are never traced.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 83701, 81, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the page head and fills it one child at a time. AddParsedSubObject appends to the
    ''' head's control collection, so the call order here is the order in which the links, literals,
    ''' title, head literal and four code blocks render inside the head element.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHead1() As Global.System.Web.UI.HtmlControls.HtmlHead
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlHead = New Global.System.Web.UI.HtmlControls.HtmlHead("head")
        Me.Head1 = ctrl
        ctrl.ID = "Head1"
        Dim link1 As Global.System.Web.UI.HtmlControls.HtmlLink = Me.__BuildControl__control3()
        ' The head is cast to IParserAccessor once, and that same accessor is reused for every
        ' child added below.
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(link1)
        Dim link2 As Global.System.Web.UI.HtmlControls.HtmlLink = Me.__BuildControl__control4()
        parser.AddParsedSubObject(link2)
        Dim link3 As Global.System.Web.UI.HtmlControls.HtmlLink = Me.__BuildControl__control5()
        parser.AddParsedSubObject(link3)
        Dim literal1 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control6()
        parser.AddParsedSubObject(literal1)
        Dim literal2 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control7()
        parser.AddParsedSubObject(literal2)
        Dim title As Global.System.Web.UI.HtmlControls.HtmlTitle = Me.__BuildControl__control8()
        parser.AddParsedSubObject(title)
        Dim headLiteral As Global.System.Web.UI.WebControls.Literal = Me.__BuildControllitHead()
        parser.AddParsedSubObject(headLiteral)
        Dim trackCode1 As Global.Telerik.Web.UI.RadCodeBlock = Me.__BuildControlTrackCodeUsage1()
        parser.AddParsedSubObject(trackCode1)
        Dim codeBlock3 As Global.Telerik.Web.UI.RadCodeBlock = Me.__BuildControlRadCodeBlock3()
        parser.AddParsedSubObject(codeBlock3)
        ' RadCodeBlock3 goes in before RadCodeBlock1, and the two tracking blocks come first and
        ' last among the code blocks. Keep this sequence when inserting new children, because any
        ' script or markup inside these blocks renders in exactly this order.
        Dim codeBlock1 As Global.Telerik.Web.UI.RadCodeBlock = Me.__BuildControlRadCodeBlock1()
        parser.AddParsedSubObject(codeBlock1)
        Dim trackCode2 As Global.Telerik.Web.UI.RadCodeBlock = Me.__BuildControlTrackCodeUsage2()
        parser.AddParsedSubObject(trackCode2)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 260, 83535, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Opens the body element with its CSS class. The literal is raw text, so the matching closing
    ''' tag must come from a later literal for the page to stay well formed.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control10() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "    <body class=""BaseColor"">" & vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 83795, 36, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Whitespace-only literal that keeps the rendered indentation between sibling controls and
    ''' carries no behaviour.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control11() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 83863, 6, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the script manager that the page's Ajax controls depend on and keeps it in
    ''' RadScriptManager1.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadScriptManager1() As Global.Telerik.Web.UI.RadScriptManager
        Dim ctrl As Global.Telerik.Web.UI.RadScriptManager = New Global.Telerik.Web.UI.RadScriptManager()
        Me.RadScriptManager1 = ctrl
        ctrl.ID = "RadScriptManager1"
        ' AsyncPostBackTimeout is measured in seconds, so 3600 lets a partial postback run for up
        ' to one hour before the client request times out.
        ctrl.AsyncPostBackTimeout = 3600
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 83869, 119, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' The HTML comment in this literal is sent to the browser as is. It records why the popup
    ''' manager built next carries a forced z-index.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control12() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "    <!-- Do not remove z-index. Required so the RadMenu does not show when RadWindowManager is called on default.aspx - otherwise RadMenu will be visible, and shouldn't be with the modal setting -->" & vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 83988, 206, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Configures the shared popup window manager the page uses for modal dialogs. Every property
    ''' is fixed here, before the control joins the tree, so the rest of the class only needs to
    ''' open windows through PopupWindow.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPopupWindow() As Global.Telerik.Web.UI.RadWindowManager
        Dim ctrl As Global.Telerik.Web.UI.RadWindowManager = New Global.Telerik.Web.UI.RadWindowManager()
        Me.PopupWindow = ctrl
        ' The stylesheet skin is applied first, so the explicit values set afterwards override
        ' anything the theme supplies for the same properties.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PopupWindow"
        ctrl.Skin = "Metro"
        ' The 400 by 200 pixel size is only the starting size. The proportional auto-size flags
        ' set below let windows grow or shrink from it in both directions.
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(400.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Height = New Global.System.Web.UI.WebControls.Unit(200.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.VisibleStatusbar = False
        ctrl.Modal = True
        ' Behaviors is a flag enum. Combining only Resize and Move leaves every other window
        ' behaviour switched off.
        ctrl.Behaviors = Global.Telerik.Web.UI.WindowBehaviors.Resize Or Global.Telerik.Web.UI.WindowBehaviors.Move
        ctrl.VisibleTitlebar = True
        ctrl.AutoSizeBehaviors = Global.Telerik.Web.UI.WindowAutoSizeBehaviors.WidthProportional Or Global.Telerik.Web.UI.WindowAutoSizeBehaviors.HeightProportional
        ' Together these settings keep content hidden until it has loaded, stop a window from
        ' reloading each time it is shown, keep it closed on first page load, and dispose the
        ' window on close so the next open starts fresh.
        ctrl.ShowContentDuringLoad = False
        ctrl.ReloadOnShow = False
        ctrl.VisibleOnPageLoad = False
        ctrl.DestroyOnClose = True
        ctrl.KeepInScreenBounds = True
        ' These strings name client-side JavaScript handlers. Functions with exactly these names
        ' must exist on the rendered page for the close and drag-start events to reach them.
        ctrl.OnClientClose = "OnClientCloseHandler"
        ctrl.OnClientDragStart = "WindowDragStart"
        ' Set as a raw style attribute so the !important z-index reaches the rendered element
        ' unchanged, which keeps the menu from showing above the modal overlay.
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "z-index: 7002 !important;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 84194, 469, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control13() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 84663, 6, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Describes one target of a partial update: the control whose ID is PopUpMessage. The ID is
    ''' only a string resolved against the page at run time, so renaming that control means changing
    ''' it here and in the matching setting.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control17() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "PopUpMessage"
        Return ctrl
    End Function

    ''' <summary>
    ''' Fills the collection it is given rather than returning a new one, because the setting
    ''' already owns its UpdatedControls collection and exposes it for filling.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control16(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim updated As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control17()
        __ctrl.Add(updated)
    End Sub

    ''' <summary>
    ''' Makes PopUpMessage both the initiator and the updated control, so a postback it raises
    ''' refreshes only its own area of the page.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control15() As Global.Telerik.Web.UI.AjaxSetting
        Dim ctrl As Global.Telerik.Web.UI.AjaxSetting = New Global.Telerik.Web.UI.AjaxSetting()
        ctrl.AjaxControlID = "PopUpMessage"
        Me.__BuildControl__control16(ctrl.UpdatedControls)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control20() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "ClearClipboardButton"
        Return ctrl
    End Function

    ''' <summary>
    ''' Follows the same collection-filling pattern as the PopUpMessage setting, with
    ''' ClearClipboardButton as the only updated control.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control19(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim updated As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control20()
        __ctrl.Add(updated)
    End Sub

    ''' <summary>
    ''' Makes ClearClipboardButton both initiator and target, so its postback re-renders just that
    ''' button.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control18() As Global.Telerik.Web.UI.AjaxSetting
        Dim ctrl As Global.Telerik.Web.UI.AjaxSetting = New Global.Telerik.Web.UI.AjaxSetting()
        ctrl.AjaxControlID = "ClearClipboardButton"
        Me.__BuildControl__control19(ctrl.UpdatedControls)
        Return ctrl
    End Function

    ''' <summary>
    ''' Adds the two settings to the manager's AjaxSettings in a fixed order. The settings share no
    ''' control IDs, so each one acts independently of the other.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control14(ByVal __ctrl As Global.Telerik.Web.UI.AjaxSettingsCollection)
        Dim popUpSetting As Global.Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control15()
        __ctrl.Add(popUpSetting)
        Dim clipboardSetting As Global.Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control18()
        __ctrl.Add(clipboardSetting)
    End Sub

    ''' <summary>
    ''' Builds the Ajax manager, stores it in RadAjaxManager1 and loads its settings before tracing,
    ''' so the settings are complete by the time the control enters the page.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadAjaxManager1() As Global.Telerik.Web.UI.RadAjaxManager
        Dim ctrl As Global.Telerik.Web.UI.RadAjaxManager = New Global.Telerik.Web.UI.RadAjaxManager()
        Me.RadAjaxManager1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadAjaxManager1"
        ' This value goes through IAttributeAccessor, so it is handled as a plain attribute on the
        ' control rather than through a typed timeout property like the one on the script manager.
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("AsyncPostBackTimeout", "3600")
        Me.__BuildControl__control14(ctrl.AjaxSettings)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 84669, 680, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control21() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 85349, 14, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control22() As Global.System.Web.UI.LiteralControl
        ' Opens the full-height container and the wrapper div without closing them. Their closing
        ' tags arrive in later literals, so moving or dropping literals breaks the nesting.
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                <div style=""height: 100%;"">" & vbCrLf & "                    <div id=""wrapper"">" & vbCrLf & "                        <!-- Header -->" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 85419, 152, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control23() As Global.System.Web.UI.LiteralControl
        ' Starts the header table and leaves the home-page link open, so the logo image built next
        ' renders inside the link. The following literal closes the anchor and its cell.
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                            <table id=""headerTable"" style=""width: 100%; border-style: none;"">" & vbCrLf & "                                <tr>" & vbCrLf & "                                    <td id=""logoTD"" style=""padding-top: 3px; padding-left: 1px; vertical-align: bottom; width: 192px;"">" & vbCrLf & "                                        <a href=""/"" title=""Passwordstate Home Page"">" & vbCrLf & "                                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 85603, 404, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the server-side logo image, keeps it in its page field and points it at a site-rooted
    ''' path, so the image resolves the same way from any page depth.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPasswordstateLogo() As Global.System.Web.UI.HtmlControls.HtmlImage
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlImage = New Global.System.Web.UI.HtmlControls.HtmlImage()
        Me.PasswordstateLogo = ctrl
        ctrl.ID = "PasswordstateLogo"
        ctrl.Src = "/images/logos/passwordstate_logo.png"
        ctrl.Alt = "Passwordstate Home Page"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "float: left; border-style: none; padding-right: 10px;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 86007, 180, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control24() As Global.System.Web.UI.LiteralControl
        ' Closes the logo link and its cell, then opens a second, bottom-aligned header cell for
        ' the content that follows.
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                        </a>                                        " & vbCrLf & "                                    </td>" & vbCrLf & "                                    <td style=""padding-bottom: 2px; vertical-align: bottom;"">" & vbCrLf & "                                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 86187, 266, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control25() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 86572, 46, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Label for the current build text. It starts with empty Text, so nothing shows until
    ''' something assigns BuildLabel.Text.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlBuildLabel() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label = New Global.System.Web.UI.WebControls.Label()
        Me.BuildLabel = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "BuildLabel"
        ctrl.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 86618, 62, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control26() As Global.System.Web.UI.LiteralControl
        ' The non-breaking space renders after the label, keeping a gap before whatever follows
        ' even when the label is empty.
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl("&nbsp;" & vbCrLf & "                                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 86680, 48, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the container for the current-build label by appending leading whitespace, the label,
    ''' then the trailing space, in that order.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlBuildDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.BuildDiv = ctrl
        ctrl.ID = "BuildDiv"
        ' Visible is set to True explicitly. Because ASP.NET skips rendering any control whose
        ' Visible is False, setting this flag is enough to drop the whole block from the response.
        ctrl.Visible = True
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "float: left; font-size: 13px; color: White; padding-top: 9px;")
        Dim leading As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control25()
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(leading)
        Dim label As Global.System.Web.UI.WebControls.Label = Me.__BuildControlBuildLabel()
        parser.AddParsedSubObject(label)
        Dim trailing As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control26()
        parser.AddParsedSubObject(trailing)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 86453, 281, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control27() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 86734, 42, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control28() As Global.System.Web.UI.LiteralControl
        ' Fixed text for the passive-node notice. It contains no server controls, so whether it
        ' appears depends only on its parent div's visibility.
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                            (High Availability Passive Node - Read Only)&nbsp;" & vbCrLf & "                                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 86944, 138, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' The notice div starts with Visible set to False, so neither the div nor its text reaches the
    ''' browser unless PassiveNodeMessage.Visible becomes True during the request. The extra margins
    ''' separate it from neighbouring notices.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPassiveNodeMessage() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.PassiveNodeMessage = ctrl
        ctrl.ID = "PassiveNodeMessage"
        ctrl.Visible = False
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "float: left; font-size: 13px; color: White; padding-top: 9px; margin-left: 7px; margin-right: 15px;")
        Dim message As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control28()
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(message)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 86776, 312, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control29() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                        " & vbCrLf & "                                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 87088, 84, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control30() As Global.System.Web.UI.LiteralControl
        ' Opens an anchor whose onclick calls a client-side upgrade function and returns false,
        ' which stops the browser from following the "#" link. The anchor stays open so the label
        ' built next renders inside it.
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                            <a href=""#"" onclick=""upgradePasswordstate(); return false;"" title="""" style=""color: White; text-decoration: underline;"">" & vbCrLf & "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 87295, 215, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Holds the text of the new-build link. It is empty until assigned, and it only renders when
    ''' its parent NewBuildDiv is made visible.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlNewBuildLabel() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label = New Global.System.Web.UI.WebControls.Label()
        Me.NewBuildLabel = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "NewBuildLabel"
        ctrl.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 87510, 65, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control31() As Global.System.Web.UI.LiteralControl
        ' Closes the anchor opened by the leading literal of NewBuildDiv and adds two non-breaking
        ' spaces of separation.
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl("</a>&nbsp;&nbsp;" & vbCrLf & "                                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 87575, 58, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Assembles the new-build notice as opening anchor literal, label, then closing literal. This
    ''' order is what places the label text inside the clickable link.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlNewBuildDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.NewBuildDiv = ctrl
        ctrl.ID = "NewBuildDiv"
        ' Hidden on the server by default, so the whole link is left out of the response until
        ' NewBuildDiv.Visible is set to True.
        ctrl.Visible = False
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "float: left; font-size: 13px; color: White; padding-top: 9px;")
        Dim leading As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control30()
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(leading)
        Dim label As Global.System.Web.UI.WebControls.Label = Me.__BuildControlNewBuildLabel()
        parser.AddParsedSubObject(label)
        Dim trailing As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control31()
        parser.AddParsedSubObject(trailing)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 87172, 467, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control32() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 87639, 44, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control33() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl("(")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 87874, 1, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control34() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl("Maintenance Mode")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 88028, 16, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the maintenance-mode link. Its onclick runs a client function and returns false, so
    ''' the "#" href never navigates.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlA5() As Global.System.Web.UI.HtmlControls.HtmlAnchor
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlAnchor = New Global.System.Web.UI.HtmlControls.HtmlAnchor()
        Me.A5 = ctrl
        ctrl.ID = "A5"
        ctrl.HRef = "#"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("onclick", "viewAdminAreaForMaintenanceMode(); return false;")
        ctrl.Title = ""
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "color: White; text-decoration: underline;")
        Dim text As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control34()
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(text)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 87875, 173, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control35() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(")")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 88048, 1, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Wraps the maintenance link in literal parentheses, so it renders as "(Maintenance Mode)".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlMaintenanceModeDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.MaintenanceModeDiv = ctrl
        ctrl.ID = "MaintenanceModeDiv"
        ' Unlike the other notices, this div is hidden with display:none instead of Visible set to
        ' False. Its markup therefore always reaches the browser, and client script or a style
        ' change can reveal it without a postback.
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "float: left; width: 150px; font-family: 'Segoe UI',Tahoma,arial,sans-serif; font-size: 13px; color: White; padding-top: 9px; display:none;")
        Dim openBracket As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control33()
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(openBracket)
        Dim anchor As Global.System.Web.UI.HtmlControls.HtmlAnchor = Me.__BuildControlA5()
        parser.AddParsedSubObject(anchor)
        Dim closeBracket As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control35()
        parser.AddParsedSubObject(closeBracket)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 87683, 372, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control36() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 88055, 44, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control37() As Global.System.Web.UI.LiteralControl
        ' Opens a link to the queued-emails help page, whose title explains the expected send
        ' interval. The anchor is left open here and closed by a separate literal.
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                            <a href=""/help/queuedemails.aspx"" title=""Emails should be sent every minute. Click for information about an excessive number of queued emails"" style=""color: White; text-decoration: underline;"">" & vbCrLf & "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 88225, 289, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Label for the queued-emails notice. It stays empty until its Text is assigned.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlNoEmails() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label = New Global.System.Web.UI.WebControls.Label()
        Me.NoEmails = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "NoEmails"
        ctrl.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 88514, 60, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control38() As Global.System.Web.UI.LiteralControl
        ' Closing literal for the queued-emails link. Like the new-build closer, it ends the
        ' anchor and adds two non-breaking spaces.
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl("</a>&nbsp;&nbsp;" & vbCrLf & "                                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 88574, 58, True})
        Return ctrl
    End Function

End Class
End Namespace
