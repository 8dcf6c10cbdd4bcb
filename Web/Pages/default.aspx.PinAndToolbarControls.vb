Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls

Namespace ASP
Partial Public Class default_aspx
    Inherits Global._default

    <DebuggerNonUserCode>
    Private Function __BuildControl__control61() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 92881, 38, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlShowHideMenuImage() As Image
        Dim ctrl As Image = New Image()
        ShowHideMenuImage = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ShowHideMenuImage"
        CType(ctrl, IAttributeAccessor).SetAttribute("src", "/images/black-menushowhide-16.png")
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 13px; height: 13px; border: none;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 92919, 140, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control62() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 93059, 34, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlShowHideMenuLink() As HtmlAnchor
        Dim ctrl As HtmlAnchor = New HtmlAnchor()
        ShowHideMenuLink = ctrl
        ctrl.ID = "ShowHideMenuLink"
        ctrl.HRef = "#"
        CType(ctrl, IAttributeAccessor).SetAttribute("onclick", "ShowHideVerticalMenu('250'); return false;")
        ctrl.Title = "Click to expand or collapse the Navigation Menu"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "float: left; padding-top: 12px; padding-left: 10px;")
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(Me.__BuildControl__control61())
        parser.AddParsedSubObject(Me.__BuildControlShowHideMenuImage())
        parser.AddParsedSubObject(Me.__BuildControl__control62())
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 92663, 434, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control63() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl("   " & vbCrLf & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 93097, 39, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control64() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 93308, 34, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlPinnedImage() As HtmlImage
        Dim ctrl As HtmlImage = New HtmlImage()
        PinnedImage = ctrl
        ctrl.ID = "PinnedImage"
        ctrl.Src = "/images/black-unpinned-16.png"
        ctrl.Alt = ""
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "float: right; border-style: none; width: 14px; height: 14px;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 93342, 151, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control65() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 93493, 34, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlPinMenuLink() As HtmlAnchor
        Dim ctrl As HtmlAnchor = New HtmlAnchor()
        PinMenuLink = ctrl
        ctrl.ID = "PinMenuLink"
        ctrl.HRef = "#"
        CType(ctrl, IAttributeAccessor).SetAttribute("onclick", "PinUnpinMenu(); return false;")
        ctrl.Title = "Pin or Unpin Menu"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "float: right; padding-top: 14px; padding-right: 10px;")
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(Me.__BuildControl__control64())
        parser.AddParsedSubObject(Me.__BuildControlPinnedImage())
        parser.AddParsedSubObject(Me.__BuildControl__control65())
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 93136, 395, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control66() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 93531, 30, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlExpandCollapseDiv() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        ExpandCollapseDiv = ctrl
        ctrl.ID = "ExpandCollapseDiv"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 36px; background-color: #f0f1f4; height: 37px; float: left; border-bottom: 1px solid #DBE3E4;")
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(Me.__BuildControl__control60())
        parser.AddParsedSubObject(Me.__BuildControlShowHideMenuLink())
        parser.AddParsedSubObject(Me.__BuildControl__control63())
        parser.AddParsedSubObject(Me.__BuildControlPinMenuLink())
        parser.AddParsedSubObject(Me.__BuildControl__control66())
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 92477, 1090, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control67() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 93567, 30, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control68() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf &
            "                                <table style=""width: 100%; border: none; border-spacing: 0; padding-top: 7px;"">" & vbCrLf &
            "                                    <tr>" & vbCrLf &
            "                                        <td>" & vbCrLf &
            "                                            <div id=""NavTitle"" class=""panelTitle"" style=""float: left; width: 270px; margin-left: 7px;"">Navigation - Passwords</div>" & vbCrLf &
            "                                            <div id=""ContentTitle"" class=""panelTitle"" style=""float: left;""></div>" & vbCrLf &
            "                                        </td>" & vbCrLf &
            "                                        <td style=""text-align: right;"">" & vbCrLf &
            "                                           " & vbCrLf &
            "                                            <div class=""panelTitle"" style=""margin-right: 7px; font-size: 13px; text-align: right;"">" & vbCrLf &
            "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 93760, 829, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlSearchButton() As ImageButton
        Dim ctrl As ImageButton = New ImageButton()
        SearchButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SearchButton"
        ctrl.BorderStyle = BorderStyle.None
        ctrl.BorderWidth = New Unit(0.0, UnitType.Pixel)
        ctrl.ImageUrl = "~/images/black-search-16.png"
        ctrl.CausesValidation = False
        ctrl.OnClientClick = "searchPassword(); return false;"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "position: relative; top: 3px; left: 233px;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 94589, 251, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control69() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(" " & vbCrLf & "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 94840, 51, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlRandomPassword() As TextBox
        Dim ctrl As TextBox = New TextBox()
        RandomPassword = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RandomPassword"
        ctrl.Visible = True
        ctrl.Width = New Unit(230.0, UnitType.Pixel)
        ctrl.Height = New Unit(15.0, UnitType.Pixel)
        ctrl.CausesValidation = False
        ctrl.AutoPostBack = False
        CType(ctrl, IAttributeAccessor).SetAttribute("onkeydown", "if (event.keyCode == 13) { searchPassword(); return false; }")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 94891, 222, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control70() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 95113, 50, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlGeneratePasswordButton() As ImageButton
        Dim ctrl As ImageButton = New ImageButton()
        GeneratePasswordButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GeneratePasswordButton"
        ctrl.BorderStyle = BorderStyle.None
        ctrl.CausesValidation = False
        ctrl.BorderWidth = New Unit(0.0, UnitType.Pixel)
        ctrl.ImageUrl = "~/images/generatepassword_embedded.png"
        ctrl.OnClientClick = "GeneratePassword(); return false;"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "border-style: none;margin-bottom: -4px;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 95163, 270, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control71() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(" " & vbCrLf & "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 95433, 51, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlEraseButton() As ImageButton
        Dim ctrl As ImageButton = New ImageButton()
        EraseButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "EraseButton"
        ctrl.BorderStyle = BorderStyle.None
        ctrl.BorderWidth = New Unit(0.0, UnitType.Pixel)
        ctrl.ImageUrl = "~/images/black-clean-16.png"
        ctrl.OnClientClick = "EraseButtonClicked(); return false;"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-top: 3px; position: absolute; margin-left: -40px !important; display: none;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 95484, 268, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control72() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(" " & vbCrLf & "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 95752, 51, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlSpellButton() As ImageButton
        Dim ctrl As ImageButton = New ImageButton()
        SpellButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SpellButton"
        ctrl.ImageUrl = "~/images/spell.png"
        ctrl.ToolTip = "Click to spell out the password"
        ctrl.TabIndex = 101S
        ctrl.CausesValidation = False
        ctrl.OnClientClick = "SpellButtonClicked(); return false;"
        ctrl.ImageAlign = ImageAlign.TextTop
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-left: 4px;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 95803, 262, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control73() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 96065, 50, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlPasswordGeneratorComboBox() As Telerik.Web.UI.RadComboBox
        Dim ctrl As Telerik.Web.UI.RadComboBox = New Telerik.Web.UI.RadComboBox()
        PasswordGeneratorComboBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PasswordGeneratorComboBox"
        ctrl.Skin = "Metro"
        ctrl.Width = New Unit(165.0, UnitType.Pixel)
        ctrl.ExpandDirection = Telerik.Web.UI.RadComboBoxExpandDirection.Down
        ctrl.DropDownWidth = New Unit(300.0, UnitType.Pixel)
        ctrl.AutoPostBack = False
        ctrl.OnClientSelectedIndexChanged = "SetPasswordGenerator"
        ctrl.CausesValidation = False
        ctrl.MaxHeight = New Unit(220.0, UnitType.Pixel)
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "padding-right: 10px; margin-top: -4px;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 96115, 493, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control74() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl("  " & vbCrLf & vbCrLf & "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 96608, 54, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control75() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                                    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 96725, 54, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control76() As Image
        Dim ctrl As Image = New Image()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ImageUrl = "~/images/red-info-16.png"
        ctrl.ImageAlign = ImageAlign.TextTop
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 96779, 85, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control77() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl("&nbsp;Currently Impersonating -" & vbCrLf & "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 96864, 81, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlImpersonatingUserDIV() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("span")
        ImpersonatingUserDIV = ctrl
        ctrl.ID = "ImpersonatingUserDIV"
        ctrl.Visible = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(Me.__BuildControl__control75())
        parser.AddParsedSubObject(Me.__BuildControl__control76())
        parser.AddParsedSubObject(Me.__BuildControl__control77())
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 96662, 290, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control78() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 96952, 50, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlUserName() As Label
        Dim ctrl As Label = New Label()
        UserName = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "UserName"
        ctrl.Text = "Jane Example"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 97002, 73, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control79() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 97075, 50, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control80() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl("&nbsp;&nbsp;" & vbCrLf & "                                                    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 97158, 66, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlResetPasswordButton() As ImageButton
        Dim ctrl As ImageButton = New ImageButton()
        ResetPasswordButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ResetPasswordButton"
        ctrl.ToolTip = "Change Password"
        ctrl.ImageUrl = "~/images/black-change-password-16.png"
        ctrl.CausesValidation = False
        ctrl.ImageAlign = ImageAlign.TextTop
        ctrl.OnClientClick = "return ResetPassword_Clicked();"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 97224, 228, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlAD_UI1() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("span")
        AD_UI1 = ctrl
        ctrl.ID = "AD_UI1"
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(Me.__BuildControl__control80())
        parser.AddParsedSubObject(Me.__BuildControlResetPasswordButton())
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 97125, 334, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control81() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 97459, 50, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlLogoutButton() As ImageButton
        Dim ctrl As ImageButton = New ImageButton()
        LogoutButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LogoutButton"
        ctrl.ToolTip = "Log out of Passwordstate"
        ctrl.ImageUrl = "~/images/black-logout-16.png"
        ctrl.CausesValidation = False
        ctrl.ImageAlign = ImageAlign.TextTop
        ctrl.OnClientClick = "return Logout_Clicked();"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-left: 5px; margin-top: 2px;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 97509, 257, False})
        Return ctrl
    End Function
End Class
End Namespace
