Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports Telerik.Web.UI

Namespace ASP
    Partial Public Class passwords_shared_viewpasswords_aspx
        Inherits Global.passwords_Shared_viewpasswords

        ''' <summary>
        ''' Builds the head element, the text that opens the body, a RadScriptManager, a hidden
        ''' RadFilter and a set of Telerik AJAX settings. Each AjaxSetting names one initiating
        ''' control in AjaxControlID. A helper Sub fills its UpdatedControls, calling one small
        ''' function per target, so each chain runs setting function, then collection Sub, then
        ''' target functions. Every control built here is stored in a page field (Head1,
        ''' RadScriptManager1, RadFilter1) or is plain literal text, and is passed to
        ''' __PageInspector_SetTraceData before it is returned; setting and target objects are plain
        ''' data and are never traced. The head's children are the only objects attached to a parent
        ''' here; every other builder just returns its object to the caller.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlHead1() As HtmlHead
            ' Builds the head and attaches nine children: three links, a literal, the title, the
            ' litHead literal and two RadCodeBlocks with a literal between them. The order of the
            ' AddParsedSubObject calls is the order those pieces render inside the head, so moving
            ' a call moves its markup.
            Dim result As HtmlHead
            Dim head As New HtmlHead("head")
            ' The Head1 field is set before any child is added, so other page code reaches this
            ' same instance through Head1 and sees the children added below.
            Head1 = head
            head.ID = "Head1"
            ' link1 is built at its declaration, before the parser accessor exists, while every
            ' other child is built just before it is added. Each child is still created once and
            ' added once, in the order listed.
            Dim link1 As HtmlLink = __BuildControl__control3()
            Dim link2, link3 As HtmlLink
            Dim literal1 As LiteralControl
            Dim title As HtmlTitle
            Dim headLiteral As WebControls.Literal
            Dim codeBlock1 As RadCodeBlock
            Dim literal2 As LiteralControl
            Dim codeBlock2 As RadCodeBlock
            ' Casting the head to IParserAccessor and calling AddParsedSubObject appends each
            ' child to the head's Controls collection, the same call markup parsing makes for
            ' nested tags.
            Dim parser As IParserAccessor = head
            parser.AddParsedSubObject(link1)
            link2 = __BuildControl__control4()
            parser.AddParsedSubObject(link2)
            link3 = __BuildControl__control5()
            parser.AddParsedSubObject(link3)
            literal1 = __BuildControl__control6()
            parser.AddParsedSubObject(literal1)
            title = __BuildControl__control7()
            parser.AddParsedSubObject(title)
            headLiteral = __BuildControllitHead()
            parser.AddParsedSubObject(headLiteral)
            codeBlock1 = __BuildControl__control8()
            parser.AddParsedSubObject(codeBlock1)
            literal2 = __BuildControl__control9()
            parser.AddParsedSubObject(literal2)
            codeBlock2 = __BuildControlRadCodeBlock1()
            parser.AddParsedSubObject(codeBlock2)
            ' The head goes to __PageInspector_SetTraceData with an array of the control, Nothing,
            ' two fixed numbers and a flag. In this file the flag is False for controls kept in
            ' fields and True for plain literal text.
            Me.__PageInspector_SetTraceData(New Object() {head, Nothing, 271, 31255, False})
            result = head
            Return result
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control10() As LiteralControl
            Dim result As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "<body id=""body"" class=""PageBackground"">" & vbCrLf & "    ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 31526, 47, True})
            result = ctrl
            Return result
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control11() As LiteralControl
            Dim result As LiteralControl
            Dim ctrl As New LiteralControl("    " & vbCrLf & "    ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 31618, 10, True})
            result = ctrl
            Return result
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlRadScriptManager1() As RadScriptManager
            Dim result As RadScriptManager
            Dim ctrl As New RadScriptManager()
            RadScriptManager1 = ctrl
            ctrl.ID = "RadScriptManager1"
            ' AsyncPostBackTimeout is measured in seconds, so 3600 lets one partial postback run
            ' up to an hour before the client stops waiting. Any AJAX request raised through the
            ' settings below inherits this limit.
            ctrl.AsyncPostBackTimeout = 3600
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 31628, 119, False})
            result = ctrl
            Return result
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control12() As LiteralControl
            Dim result As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "    ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 31747, 6, True})
            result = ctrl
            Return result
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlRadFilter1() As RadFilter
            Dim result As RadFilter
            Dim ctrl As New RadFilter()
            RadFilter1 = ctrl
            ' ApplyStyleSheetSkin(Me) runs before ID, FilterContainerID and Visible are set, so
            ' those explicit values override anything the page's stylesheet theme skin supplies.
            ' Calling it after them would let the skin overwrite them.
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RadFilter1"
            ' FilterContainerID must equal the grid's ID string exactly. The same ID, RadGrid1, is
            ' the main target of most AJAX settings below.
            ctrl.FilterContainerID = "RadGrid1"
            ' With Visible set to False the filter is not rendered until server code sets it back
            ' to True.
            ctrl.Visible = False
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 31753, 97, False})
            result = ctrl
            Return result
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control13() As LiteralControl
            Dim result As LiteralControl
            ' The text, including its HTML comment, goes to the browser as part of the page
            ' source, so it is visible to anyone viewing the page's HTML.
            Dim ctrl As New LiteralControl(vbCrLf & "    <!-- onRequestStart Client Event is required to cancel the ajax request when the Export option is selected -->" & vbCrLf & "    ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 31850, 122, True})
            result = ctrl
            Return result
        End Function

        <DebuggerNonUserCode>
        Private Sub __BuildControl__control14(__ctrl As AjaxClientEvents)
            __ctrl.OnRequestStart = "onRequestStart"
        End Sub

        <DebuggerNonUserCode>
        Private Function __BuildControl__control18() As AjaxUpdatedControl
            Dim result As AjaxUpdatedControl
            Dim ctrl As New AjaxUpdatedControl()
            ctrl.ControlID = "RadGrid1"
            ' Inline render mode wraps the updated control in a span rather than a div, so it
            ' stays in the surrounding text flow. Targets that don't set this line keep the
            ' default block wrapper.
            ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            result = ctrl
            Return result
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control19() As AjaxUpdatedControl
            Dim result As AjaxUpdatedControl
            Dim ctrl As New AjaxUpdatedControl()
            ' RecentActivityPanel is rendered inline here, but the MaskedPasswordButton setting
            ' lists the same ID with the default mode. The mode belongs to each entry, not to the
            ' control.
            ctrl.ControlID = "RecentActivityPanel"
            ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            result = ctrl
            Return result
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control20() As AjaxUpdatedControl
            Dim result As AjaxUpdatedControl
            Dim ctrl As New AjaxUpdatedControl()
            ctrl.ControlID = "PasswordAuditingFilter"
            ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            result = ctrl
            Return result
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control21() As AjaxUpdatedControl
            Dim result As AjaxUpdatedControl
            Dim ctrl As New AjaxUpdatedControl()
            ctrl.ControlID = "PasswordListTitle"
            ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            result = ctrl
            Return result
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control22() As AjaxUpdatedControl
            Dim result As AjaxUpdatedControl
            Dim ctrl As New AjaxUpdatedControl()
            ' graphStyle is the only target in this group left at the default render mode.
            ctrl.ControlID = "graphStyle"
            result = ctrl
            Return result
        End Function

        <DebuggerNonUserCode>
        Private Sub __BuildControl__control17(__ctrl As AjaxUpdatedControlsCollection)
            Dim control1 As AjaxUpdatedControl = __BuildControl__control18()
            __ctrl.Add(control1)
            Dim control2 As AjaxUpdatedControl = __BuildControl__control19()
            __ctrl.Add(control2)
            Dim control3 As AjaxUpdatedControl = __BuildControl__control20()
            __ctrl.Add(control3)
            Dim control4 As AjaxUpdatedControl = __BuildControl__control21()
            __ctrl.Add(control4)
            Dim control5 As AjaxUpdatedControl = __BuildControl__control22()
            __ctrl.Add(control5)
        End Sub

        <DebuggerNonUserCode>
        Private Function __BuildControl__control16() As AjaxSetting
            Dim result As AjaxSetting
            Dim setting As New AjaxSetting()
            setting.AjaxControlID = "RadAjaxManager1"
            ' UpdatedControls already belongs to the new setting and is filled in place, so the
            ' collection Sub must run before the setting is returned and handed on.
            __BuildControl__control17(setting.UpdatedControls)
            result = setting
            Return result
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control25() As AjaxUpdatedControl
            Dim result As AjaxUpdatedControl
            Dim ctrl As New AjaxUpdatedControl()
            ctrl.ControlID = "RadGrid1"
            result = ctrl
            Return result
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control26() As AjaxUpdatedControl
            Dim result As AjaxUpdatedControl
            Dim ctrl As New AjaxUpdatedControl()
            ctrl.ControlID = "RadGrid2"
            ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            result = ctrl
            Return result
        End Function

        <DebuggerNonUserCode>
        Private Sub __BuildControl__control24(__ctrl As AjaxUpdatedControlsCollection)
            Dim control1 As AjaxUpdatedControl = __BuildControl__control25()
            __ctrl.Add(control1)
            Dim control2 As AjaxUpdatedControl = __BuildControl__control26()
            __ctrl.Add(control2)
        End Sub

        <DebuggerNonUserCode>
        Private Function __BuildControl__control23() As AjaxSetting
            Dim result As AjaxSetting
            Dim setting As New AjaxSetting()
            ' Any AJAX postback started by RadGrid1 refreshes RadGrid1 and RadGrid2, so changes
            ' made through the first grid also redraw the second.
            setting.AjaxControlID = "RadGrid1"
            __BuildControl__control24(setting.UpdatedControls)
            result = setting
            Return result
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control29() As AjaxUpdatedControl
            Dim result As AjaxUpdatedControl
            Dim ctrl As New AjaxUpdatedControl()
            ' A target may be its own initiator; here PasswordColumnsListBox is the only control
            ' it refreshes.
            ctrl.ControlID = "PasswordColumnsListBox"
            result = ctrl
            Return result
        End Function

        <DebuggerNonUserCode>
        Private Sub __BuildControl__control28(__ctrl As AjaxUpdatedControlsCollection)
            Dim control1 As AjaxUpdatedControl = __BuildControl__control29()
            __ctrl.Add(control1)
        End Sub

        <DebuggerNonUserCode>
        Private Function __BuildControl__control27() As AjaxSetting
            Dim result As AjaxSetting
            Dim setting As New AjaxSetting()
            ' This setting refreshes only the list box itself, so changes it causes in other
            ' controls appear only after those controls are refreshed by some other request.
            setting.AjaxControlID = "PasswordColumnsListBox"
            __BuildControl__control28(setting.UpdatedControls)
            result = setting
            Return result
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control32() As AjaxUpdatedControl
            Dim result As AjaxUpdatedControl
            Dim ctrl As New AjaxUpdatedControl()
            ctrl.ControlID = "ClearFilterButton"
            ' ClearFilterButton lists itself inline as a target so its own markup is redrawn along
            ' with the grid it affects.
            ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            result = ctrl
            Return result
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control33() As AjaxUpdatedControl
            Dim result As AjaxUpdatedControl
            Dim ctrl As New AjaxUpdatedControl()
            ctrl.ControlID = "RadGrid2"
            ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            result = ctrl
            Return result
        End Function

        <DebuggerNonUserCode>
        Private Sub __BuildControl__control31(__ctrl As AjaxUpdatedControlsCollection)
            Dim control1 As AjaxUpdatedControl = __BuildControl__control32()
            __ctrl.Add(control1)
            Dim control2 As AjaxUpdatedControl = __BuildControl__control33()
            __ctrl.Add(control2)
        End Sub

        <DebuggerNonUserCode>
        Private Function __BuildControl__control30() As AjaxSetting
            Dim result As AjaxSetting
            Dim setting As New AjaxSetting()
            ' ClearFilterButton refreshes itself and RadGrid2, while ClearFilterButton2 below
            ' refreshes itself and RadGrid1. Each button is paired with a different grid.
            setting.AjaxControlID = "ClearFilterButton"
            __BuildControl__control31(setting.UpdatedControls)
            result = setting
            Return result
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control36() As AjaxUpdatedControl
            Dim result As AjaxUpdatedControl
            Dim ctrl As New AjaxUpdatedControl()
            ctrl.ControlID = "ClearFilterButton2"
            ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            result = ctrl
            Return result
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control37() As AjaxUpdatedControl
            Dim result As AjaxUpdatedControl
            Dim ctrl As New AjaxUpdatedControl()
            ctrl.ControlID = "RadGrid1"
            ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            result = ctrl
            Return result
        End Function

        <DebuggerNonUserCode>
        Private Sub __BuildControl__control35(__ctrl As AjaxUpdatedControlsCollection)
            Dim control1 As AjaxUpdatedControl = __BuildControl__control36()
            __ctrl.Add(control1)
            Dim control2 As AjaxUpdatedControl = __BuildControl__control37()
            __ctrl.Add(control2)
        End Sub

        <DebuggerNonUserCode>
        Private Function __BuildControl__control34() As AjaxSetting
            Dim result As AjaxSetting
            Dim setting As New AjaxSetting()
            ' Mirrors the ClearFilterButton setting for the first grid; both targets use the
            ' inline render mode.
            setting.AjaxControlID = "ClearFilterButton2"
            __BuildControl__control35(setting.UpdatedControls)
            result = setting
            Return result
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control40() As AjaxUpdatedControl
            Dim result As AjaxUpdatedControl
            Dim ctrl As New AjaxUpdatedControl()
            ctrl.ControlID = "RadGrid1"
            ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            result = ctrl
            Return result
        End Function

        <DebuggerNonUserCode>
        Private Sub __BuildControl__control39(__ctrl As AjaxUpdatedControlsCollection)
            Dim control1 As AjaxUpdatedControl = __BuildControl__control40()
            __ctrl.Add(control1)
        End Sub

        <DebuggerNonUserCode>
        Private Function __BuildControl__control38() As AjaxSetting
            Dim result As AjaxSetting
            Dim setting As New AjaxSetting()
            ' PasswordsPanel triggers a refresh of RadGrid1 only, inline.
            setting.AjaxControlID = "PasswordsPanel"
            __BuildControl__control39(setting.UpdatedControls)
            result = setting
            Return result
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control43() As AjaxUpdatedControl
            Dim result As AjaxUpdatedControl
            Dim ctrl As New AjaxUpdatedControl()
            ctrl.ControlID = "RadGrid1"
            result = ctrl
            Return result
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control44() As AjaxUpdatedControl
            Dim result As AjaxUpdatedControl
            Dim ctrl As New AjaxUpdatedControl()
            ctrl.ControlID = "RadGrid2"
            result = ctrl
            Return result
        End Function

        <DebuggerNonUserCode>
        Private Sub __BuildControl__control42(__ctrl As AjaxUpdatedControlsCollection)
            Dim control1 As AjaxUpdatedControl = __BuildControl__control43()
            __ctrl.Add(control1)
            Dim control2 As AjaxUpdatedControl = __BuildControl__control44()
            __ctrl.Add(control2)
        End Sub

        <DebuggerNonUserCode>
        Private Function __BuildControl__control41() As AjaxSetting
            Dim result As AjaxSetting
            Dim setting As New AjaxSetting()
            ' AddAuditLink refreshes both grids, with both targets at the default render mode,
            ' unlike the grid-initiated setting where RadGrid2 is inline.
            setting.AjaxControlID = "AddAuditLink"
            __BuildControl__control42(setting.UpdatedControls)
            result = setting
            Return result
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control47() As AjaxUpdatedControl
            Dim result As AjaxUpdatedControl
            Dim ctrl As New AjaxUpdatedControl()
            ctrl.ControlID = "RadGrid2"
            result = ctrl
            Return result
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control48() As AjaxUpdatedControl
            Dim result As AjaxUpdatedControl
            Dim ctrl As New AjaxUpdatedControl()
            ctrl.ControlID = "RecentActivityPanel"
            result = ctrl
            Return result
        End Function

        <DebuggerNonUserCode>
        Private Sub __BuildControl__control46(__ctrl As AjaxUpdatedControlsCollection)
            Dim control1 As AjaxUpdatedControl = __BuildControl__control47()
            __ctrl.Add(control1)
            Dim control2 As AjaxUpdatedControl = __BuildControl__control48()
            __ctrl.Add(control2)
        End Sub

        <DebuggerNonUserCode>
        Private Function __BuildControl__control45() As AjaxSetting
            Dim result As AjaxSetting
            Dim setting As New AjaxSetting()
            ' MaskedPasswordButton refreshes RadGrid2 and RecentActivityPanel, both at the default
            ' render mode.
            setting.AjaxControlID = "MaskedPasswordButton"
            __BuildControl__control46(setting.UpdatedControls)
            result = setting
            Return result
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control51() As AjaxUpdatedControl
            Dim result As AjaxUpdatedControl
            Dim ctrl As New AjaxUpdatedControl()
            ' TheValue is the only target refreshed by GetValueButton, so that request redraws no
            ' grid.
            ctrl.ControlID = "TheValue"
            result = ctrl
            Return result
        End Function

        <DebuggerNonUserCode>
        Private Sub __BuildControl__control50(__ctrl As AjaxUpdatedControlsCollection)
            Dim control1 As AjaxUpdatedControl = __BuildControl__control51()
            __ctrl.Add(control1)
        End Sub

        <DebuggerNonUserCode>
        Private Function __BuildControl__control49() As AjaxSetting
            Dim result As AjaxSetting
            Dim setting As New AjaxSetting()
            ' GetValueButton's setting has a single target. This keeps the partial response
            ' limited to TheValue.
            setting.AjaxControlID = "GetValueButton"
            __BuildControl__control50(setting.UpdatedControls)
            result = setting
            Return result
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control54() As AjaxUpdatedControl
            Dim result As AjaxUpdatedControl
            Dim ctrl As New AjaxUpdatedControl()
            ctrl.ControlID = "RadGrid1"
            result = ctrl
            Return result
        End Function

        <DebuggerNonUserCode>
        Private Sub __BuildControl__control53(__ctrl As AjaxUpdatedControlsCollection)
            Dim control1 As AjaxUpdatedControl = __BuildControl__control54()
            __ctrl.Add(control1)
        End Sub

        <DebuggerNonUserCode>
        Private Function __BuildControl__control52() As AjaxSetting
            Dim result As AjaxSetting
            Dim setting As New AjaxSetting()
            ' ExportButton, like ExportHistoryButton, OneTimeAccessButton, ExportPermissionsButton
            ' and ExportPasswordStrengthButton below, refreshes RadGrid1 alone at the default
            ' render mode.
            setting.AjaxControlID = "ExportButton"
            __BuildControl__control53(setting.UpdatedControls)
            result = setting
            Return result
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control57() As AjaxUpdatedControl
            Dim result As AjaxUpdatedControl
            Dim ctrl As New AjaxUpdatedControl()
            ctrl.ControlID = "RadGrid1"
            result = ctrl
            Return result
        End Function

        <DebuggerNonUserCode>
        Private Sub __BuildControl__control56(__ctrl As AjaxUpdatedControlsCollection)
            Dim control1 As AjaxUpdatedControl = __BuildControl__control57()
            __ctrl.Add(control1)
        End Sub

        <DebuggerNonUserCode>
        Private Function __BuildControl__control55() As AjaxSetting
            Dim result As AjaxSetting
            Dim setting As New AjaxSetting()
            ' ExportHistoryButton's setting has the same shape as ExportButton's: one target,
            ' RadGrid1.
            setting.AjaxControlID = "ExportHistoryButton"
            __BuildControl__control56(setting.UpdatedControls)
            result = setting
            Return result
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control60() As AjaxUpdatedControl
            Dim result As AjaxUpdatedControl
            Dim ctrl As New AjaxUpdatedControl()
            ctrl.ControlID = "RadGrid1"
            result = ctrl
            Return result
        End Function

        <DebuggerNonUserCode>
        Private Sub __BuildControl__control59(__ctrl As AjaxUpdatedControlsCollection)
            Dim control1 As AjaxUpdatedControl = __BuildControl__control60()
            __ctrl.Add(control1)
        End Sub

        <DebuggerNonUserCode>
        Private Function __BuildControl__control58() As AjaxSetting
            Dim result As AjaxSetting
            Dim setting As New AjaxSetting()
            ' OneTimeAccessButton refreshes only RadGrid1.
            setting.AjaxControlID = "OneTimeAccessButton"
            __BuildControl__control59(setting.UpdatedControls)
            result = setting
            Return result
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control63() As AjaxUpdatedControl
            Dim result As AjaxUpdatedControl
            Dim ctrl As New AjaxUpdatedControl()
            ctrl.ControlID = "RadGrid1"
            result = ctrl
            Return result
        End Function

        <DebuggerNonUserCode>
        Private Sub __BuildControl__control62(__ctrl As AjaxUpdatedControlsCollection)
            Dim control1 As AjaxUpdatedControl = __BuildControl__control63()
            __ctrl.Add(control1)
        End Sub

        <DebuggerNonUserCode>
        Private Function __BuildControl__control61() As AjaxSetting
            Dim result As AjaxSetting
            Dim setting As New AjaxSetting()
            ' ExportPermissionsButton refreshes only RadGrid1.
            setting.AjaxControlID = "ExportPermissionsButton"
            __BuildControl__control62(setting.UpdatedControls)
            result = setting
            Return result
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control66() As AjaxUpdatedControl
            Dim result As AjaxUpdatedControl
            Dim ctrl As New AjaxUpdatedControl()
            ctrl.ControlID = "RadGrid1"
            result = ctrl
            Return result
        End Function

        <DebuggerNonUserCode>
        Private Sub __BuildControl__control65(__ctrl As AjaxUpdatedControlsCollection)
            Dim control1 As AjaxUpdatedControl = __BuildControl__control66()
            __ctrl.Add(control1)
        End Sub

        <DebuggerNonUserCode>
        Private Function __BuildControl__control64() As AjaxSetting
            Dim result As AjaxSetting
            Dim setting As New AjaxSetting()
            ' ExportPasswordStrengthButton refreshes only RadGrid1.
            setting.AjaxControlID = "ExportPasswordStrengthButton"
            __BuildControl__control65(setting.UpdatedControls)
            result = setting
            Return result
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control69() As AjaxUpdatedControl
            Dim result As AjaxUpdatedControl
            Dim ctrl As New AjaxUpdatedControl()
            ctrl.ControlID = "ListAdminActionsComboBox"
            ' The combo box lists itself first, inline, so its own markup is redrawn together with
            ' the grid, title and information areas that follow.
            ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            result = ctrl
            Return result
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control70() As AjaxUpdatedControl
            Dim result As AjaxUpdatedControl
            Dim ctrl As New AjaxUpdatedControl()
            ctrl.ControlID = "RadGrid1"
            result = ctrl
            Return result
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control71() As AjaxUpdatedControl
            Dim result As AjaxUpdatedControl
            Dim ctrl As New AjaxUpdatedControl()
            ctrl.ControlID = "PasswordListTitle"
            result = ctrl
            Return result
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control72() As AjaxUpdatedControl
            Dim result As AjaxUpdatedControl
            Dim ctrl As New AjaxUpdatedControl()
            ' GridHeaderInformation and APIInformation are refreshed only by the
            ' ListAdminActionsComboBox setting.
            ctrl.ControlID = "GridHeaderInformation"
            result = ctrl
            Return result
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control73() As AjaxUpdatedControl
            Dim result As AjaxUpdatedControl
            Dim ctrl As New AjaxUpdatedControl()
            ctrl.ControlID = "APIInformation"
            result = ctrl
            Return result
        End Function

        <DebuggerNonUserCode>
        Private Sub __BuildControl__control68(__ctrl As AjaxUpdatedControlsCollection)
            Dim control1 As AjaxUpdatedControl = __BuildControl__control69()
            __ctrl.Add(control1)
            Dim control2 As AjaxUpdatedControl = __BuildControl__control70()
            __ctrl.Add(control2)
            Dim control3 As AjaxUpdatedControl = __BuildControl__control71()
            __ctrl.Add(control3)
            Dim control4 As AjaxUpdatedControl = __BuildControl__control72()
            __ctrl.Add(control4)
            Dim control5 As AjaxUpdatedControl = __BuildControl__control73()
            __ctrl.Add(control5)
        End Sub

        <DebuggerNonUserCode>
        Private Function __BuildControl__control67() As AjaxSetting
            Dim result As AjaxSetting
            Dim setting As New AjaxSetting()
            ' Changing ListAdminActionsComboBox refreshes the most targets of any initiator after
            ' RadAjaxManager1. PasswordListTitle is default mode here but inline in the manager's
            ' setting.
            setting.AjaxControlID = "ListAdminActionsComboBox"
            __BuildControl__control68(setting.UpdatedControls)
            result = setting
            Return result
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control76() As AjaxUpdatedControl
            Dim result As AjaxUpdatedControl
            Dim ctrl As New AjaxUpdatedControl()
            ' Like every target builder, this only creates the entry for ListAdminActionsComboBox2
            ' with inline mode. The entry takes effect once a collection Sub adds it to some
            ' setting's UpdatedControls.
            ctrl.ControlID = "ListAdminActionsComboBox2"
            ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            result = ctrl
            Return result
        End Function

    End Class
End Namespace
