Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Public Class passwords_shared_copymove_aspx
    Inherits Global.passwords_Shared_copymove

    Private Shared __initialized As Boolean
    Private Shared __stringResource As Object
    Private Shared __fileDependencies As Object

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/passwords/shared/copymove.aspx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            Dim dependencies(1) As String
            dependencies(0) = "~/passwords/shared/copymove.aspx"
            dependencies(1) = "~/passwords/shared/copymove.aspx.vb"
            __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
            __initialized = True
        End If
        Me.Server.ScriptTimeout = 30000000
    End Sub

    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            Return False
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control2() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control3() As HtmlLink
        Dim ctrl As New HtmlLink()
        ctrl.Href = "~/App_Themes/stylesheet-7721.css"
        CType(ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control4() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/jquery-1.9.1.min.js""></script>" & vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/cs_library-7623.min.js""></script>" & vbCrLf & "    ")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control5() As HtmlTitle
        Dim ctrl As New HtmlTitle()
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControllitHead() As Literal
        Dim ctrl As New Literal()
        Me.litHead = ctrl
        ctrl.ID = "litHead"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control6() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & " <style type=""text/css"">" & vbCrLf &
            "    html,body,form " & vbCrLf &
            "    { " & vbCrLf &
            "    /* We need to change the autoflow here compare to stylesheet-7000.css as we are using a table to wrap all content so the Password Strength image will scroll with the page. " & vbCrLf &
            "        To ensure the image scrolls we need 'position: absolute' on the wrapping table */" & vbCrLf &
            "    overflow: auto; " & vbCrLf &
            "    padding: 0;" & vbCrLf &
            "    margin: 0;" & vbCrLf &
            "    height: 100%; " & vbCrLf &
            "} " & vbCrLf & vbCrLf & vbCrLf &
            ".RadTreeView .rtUL .rtLI .rtIn {" & vbCrLf &
            "    cursor: pointer;" & vbCrLf &
            "}" & vbCrLf & vbCrLf &
            "</style>" & vbCrLf)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadCodeBlock1() As Telerik.Web.UI.RadCodeBlock
        Dim ctrl As New Telerik.Web.UI.RadCodeBlock()
        Me.RadCodeBlock1 = ctrl
        ctrl.ID = "RadCodeBlock1"
        ctrl.SetRenderMethodDelegate(New RenderMethod(AddressOf Me.__RenderRadCodeBlock1))
        Return ctrl
    End Function

    Private Sub __RenderRadCodeBlock1(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
        __w.Write(vbCrLf & "<script type=""text/javascript"">" & vbCrLf & "    $(document).ready(function(){" & vbCrLf & "        ResizeWindow();" & vbCrLf & "    });" & vbCrLf & vbCrLf & "    function pageLoad() {" & vbCrLf & "        var tree = $find(""")
        __w.Write(Me.RadTreeView1.ClientID)
        Me.WriteUTF8ResourceString(__w, 0, 2159, True)
        If Request.QueryString("NavFrom") = "PasswordsHome" Then
            __w.Write(vbCrLf & "                top.frames['shell_frame'].refreshHomePageGrids('Password successfully copied or moved.');" & vbCrLf & "            ")
        Else
            __w.Write(vbCrLf & "                top.frames['shell_frame'].refreshPasswordsGrid('Password successfully copied or moved.');" & vbCrLf & "            ")
        End If
        __w.Write(vbCrLf & "            " & vbCrLf & "            var oWindow = GetRadWindow();" & vbCrLf & "    " & vbTab & "    oWindow.close(""Confirmed"");" & vbCrLf & "    }" & vbCrLf & vbCrLf & "</script>" & vbCrLf)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHead1() As HtmlHead
        Dim ctrl As New HtmlHead("head")
        Me.Head1 = ctrl
        ctrl.ID = "Head1"
        Dim link As HtmlLink = Me.__BuildControl__control3()
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(link)
        parser.AddParsedSubObject(Me.__BuildControl__control4())
        parser.AddParsedSubObject(Me.__BuildControl__control5())
        parser.AddParsedSubObject(Me.__BuildControllitHead())
        parser.AddParsedSubObject(Me.__BuildControl__control6())
        parser.AddParsedSubObject(Me.__BuildControlRadCodeBlock1())
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control7() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "<body>" & vbCrLf & "    ")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control8() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadScriptManager1() As Telerik.Web.UI.RadScriptManager
        Dim ctrl As New Telerik.Web.UI.RadScriptManager()
        Me.RadScriptManager1 = ctrl
        ctrl.ID = "RadScriptManager1"
        ctrl.AsyncPostBackTimeout = 3600
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control9() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "    ")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control13() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "RadTreeView1"
        ctrl.UpdatePanelHeight = Unit.Empty
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control12(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim updated As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control13()
        __ctrl.Add(updated)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control11() As Telerik.Web.UI.AjaxSetting
        Dim setting As New Telerik.Web.UI.AjaxSetting()
        setting.AjaxControlID = "RadTreeView1"
        Me.__BuildControl__control12(setting.UpdatedControls)
        Return setting
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control10(ByVal __ctrl As Telerik.Web.UI.AjaxSettingsCollection)
        Dim setting As Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control11()
        __ctrl.Add(setting)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadAjaxManager1() As Telerik.Web.UI.RadAjaxManager
        Dim ctrl As New Telerik.Web.UI.RadAjaxManager()
        Me.RadAjaxManager1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadAjaxManager1"
        CType(ctrl, IAttributeAccessor).SetAttribute("AsyncPostBackTimeout", "3600")
        Me.__BuildControl__control10(ctrl.AjaxSettings)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control14() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "    <div id=""outerPageContainer"" class=""outerPageContainer"" style=""overflow: auto !important;"">" & vbCrLf & "        ")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control15() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "        <div id=""innerPageContainer"" class=""innerPageContainer"">" & vbCrLf & "     <div id=""paddingContainer"" class=""paddingContainer"">" & vbCrLf & "    <div class=""title"">")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlImage2() As Image
        Dim ctrl As New Image()
        Me.Image2 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image2"
        ctrl.ImageUrl = "~/images/black-toggle-16.png"
        ctrl.ImageAlign = ImageAlign.Baseline
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control16() As LiteralControl
        Dim ctrl As New LiteralControl("&nbsp;Copy or Move Password</div> " & vbCrLf & "    <div class=""line"" style=""width: 240px;""></div>  " & vbCrLf & "        <div style=""padding: 10px; padding-top: 5px;"">" & vbCrLf & "                        ")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadCodeBlock3() As Telerik.Web.UI.RadCodeBlock
        Dim ctrl As New Telerik.Web.UI.RadCodeBlock()
        Me.RadCodeBlock3 = ctrl
        ctrl.ID = "RadCodeBlock3"
        ctrl.SetRenderMethodDelegate(New RenderMethod(AddressOf Me.__RenderRadCodeBlock3))
        Return ctrl
    End Function

    Private Sub __RenderRadCodeBlock3(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
        __w.Write(vbCrLf & "                            Please select if you would like to Copy & Link, Copy or Move this Password record." & vbCrLf & "                            ")
        If Session("CopyMoveForViewAccess") = False Then
            Me.WriteUTF8ResourceString(__w, 2159, 256, True)
        End If
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control17() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                        ")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control18() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                            <br />" & vbCrLf & "                            <span style=""vertical-align: baseline; color: #CC0033;""><strong>Please Note:</strong></span>&nbsp;You cannot copy a Password record which is enabled for Password Resets." & vbCrLf & "                        ")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPasswordResetsNotification() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        Me.PasswordResetsNotification = ctrl
        ctrl.ID = "PasswordResetsNotification"
        ctrl.Visible = False
        Dim note As LiteralControl = Me.__BuildControl__control18()
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(note)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control19() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                        <br /><br />" & vbCrLf &
            vbTab & vbTab & "                 <fieldset style=""width: 500px;"">" & vbCrLf &
            "                            <legend>Copy or Move Options : </legend>" & vbCrLf & vbCrLf &
            "                            <div style=""padding: 15px; padding-top: 5px;"">" & vbCrLf &
            "                                <table cellpadding=""0"" cellspacing=""0"">" & vbCrLf &
            "                                    <tr>" & vbCrLf &
            "                                        <td style=""color: Black;"">" & vbCrLf &
            "                                            I would like to" & vbCrLf &
            "                                        </td>" & vbCrLf &
            "                                        <td>" & vbCrLf &
            "                                            ")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control21() As ListItem
        Dim item As New ListItem()
        item.Value = "CopyLink"
        item.Selected = True
        item.Text = "<span style=""vertical-align: baseline; color: #CC0033;"">Copy & Link</span>"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control22() As ListItem
        Dim item As New ListItem()
        item.Value = "Copy"
        item.Text = "<span style=""vertical-align: baseline; color: #CC0033;"">Copy</span>"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control23() As ListItem
        Dim item As New ListItem()
        item.Value = "Move"
        item.Text = "<span style=""vertical-align: baseline; color: #CC0033;"">Move</span>"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control20(ByVal __ctrl As ListItemCollection)
        Dim copyLinkItem As ListItem = Me.__BuildControl__control21()
        __ctrl.Add(copyLinkItem)
        Dim copyItem As ListItem = Me.__BuildControl__control22()
        __ctrl.Add(copyItem)
        Dim moveItem As ListItem = Me.__BuildControl__control23()
        __ctrl.Add(moveItem)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCopyMoveRadioList() As RadioButtonList
        Dim ctrl As New RadioButtonList()
        Me.CopyMoveRadioList = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "CopyMoveRadioList"
        ctrl.RepeatDirection = RepeatDirection.Horizontal
        ctrl.AutoPostBack = False
        Me.__BuildControl__control20(ctrl.Items)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control24() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                                        </td>" & vbCrLf &
            "                                        <td style=""color: Black; padding-top: 2px;"">&nbsp;this password to:" & vbCrLf &
            "                                        </td>" & vbCrLf &
            "                                    </tr>" & vbCrLf &
            "                                </table>" & vbCrLf &
            "                                    ")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadComboBox1() As Telerik.Web.UI.RadTextBox
        Dim ctrl As New Telerik.Web.UI.RadTextBox()
        Me.RadComboBox1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadComboBox1"
        ctrl.Width = New Unit(461, UnitType.Pixel)
        CType(ctrl, IAttributeAccessor).SetAttribute("Filter", "Contains")
        ctrl.Skin = "Metro"
        ctrl.AutoPostBack = True
        ctrl.Height = New Unit(24, UnitType.Pixel)
        ctrl.TabIndex = 0S
        ctrl.EmptyMessage = "Quick Navigation ..."
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-top: 10px;")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control25() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                                    ")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSearchButton() As ImageButton
        Dim ctrl As New ImageButton()
        Me.SearchButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SearchButton"
        ctrl.BorderStyle = BorderStyle.None
        ctrl.BorderWidth = New Unit(0, UnitType.Pixel)
        ctrl.ImageUrl = "~/images/search.gif"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "position: relative; float: right; right: 13px; margin-top: -21px;")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control26() As LiteralControl
        Dim ctrl As New LiteralControl(" " & vbCrLf & "                                    ")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlEraseButton() As ImageButton
        Dim ctrl As New ImageButton()
        Me.EraseButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "EraseButton"
        ctrl.BorderStyle = BorderStyle.None
        ctrl.BorderWidth = New Unit(0, UnitType.Pixel)
        ctrl.ImageUrl = "~/images/black-clean-16.png"
        ctrl.Visible = False
        ctrl.ToolTip = "Click to clear the search textbox"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "position: relative; float: right; right: 33px; margin-top: -21px;")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control27() As LiteralControl
        Dim ctrl As New LiteralControl(" " & vbCrLf & "                                <table cellpadding=""0"" cellspacing=""0"" style=""padding-top: 5px;"">" & vbCrLf &
            "                                    <tr>" & vbCrLf &
            "                                        <td valign=""top"">" & vbCrLf &
            "                                        ")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control29() As Telerik.Web.UI.RadTreeNodeBinding
        Dim binding As New Telerik.Web.UI.RadTreeNodeBinding()
        Return binding
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control28(ByVal __ctrl As Telerik.Web.UI.RadTreeNodeBindingCollection)
        Dim binding As Telerik.Web.UI.RadTreeNodeBinding = Me.__BuildControl__control29()
        __ctrl.Add(binding)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadTreeView1() As Telerik.Web.UI.RadTreeView
        Dim ctrl As New Telerik.Web.UI.RadTreeView()
        Me.RadTreeView1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadTreeView1"
        ctrl.Skin = "Metro"
        ctrl.EnableDragAndDrop = False
        ctrl.EnableDragAndDropBetweenNodes = False
        ctrl.OnClientNodeClicking = "OnClientNodeClickingHandler"
        ctrl.Width = New Unit(460, UnitType.Pixel)
        ctrl.Height = New Unit(320, UnitType.Pixel)
        ctrl.Font.Names = New String() {"'Segoe UI'", "Tahoma", "arial", "sans-serif"}
        ctrl.Font.Size = New FontUnit(New Unit(13, UnitType.Pixel))
        CType(ctrl, IAttributeAccessor).SetAttribute("Style", "border: 1px solid #CBE7F5;")
        Me.__BuildControl__control28(ctrl.DataBindings)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control30() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & vbCrLf & "                                        </td>" & vbCrLf &
            "                                    </tr>" & vbCrLf &
            "                                </table>" & vbCrLf &
            "                            </div>" & vbCrLf &
            "                        </fieldset>                       " & vbCrLf &
            vbTab & vbTab & "            </div>          " & vbCrLf &
            "    <div style=""text-align: center; padding-top: 15px;"">" & vbCrLf &
            "    ")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSaveChangesButton() As LinkButton
        Dim ctrl As New LinkButton()
        Me.SaveChangesButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SaveChangesButton"
        ctrl.Text = ""
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control31() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "    </div>" & vbCrLf & "     </div>" & vbCrLf & "            </div>" & vbCrLf & "     <div id=""popupFooter"" class=""popupFooter"">" & vbCrLf & "        ")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSaveButton() As LinkButton
        Dim ctrl As New LinkButton()
        Me.SaveButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SaveButton"
        ctrl.CssClass = "stLink2"
        ctrl.Text = "Save"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control32() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "        ")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCancelButton() As LinkButton
        Dim ctrl As New LinkButton()
        Me.CancelButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "CancelButton"
        ctrl.CssClass = "stLink2"
        ctrl.Text = "Cancel"
        ctrl.CausesValidation = False
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-right: 24px;")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control33() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "    </div> " & vbCrLf & "    ")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlMainPanel() As Telerik.Web.UI.RadAjaxPanel
        Dim ctrl As New Telerik.Web.UI.RadAjaxPanel()
        Me.MainPanel = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "MainPanel"
        ctrl.Width = New Unit(100, UnitType.Percentage)
        ctrl.Height = New Unit(100, UnitType.Percentage)
        ctrl.CssClass = "mainPanel"
        Dim header As LiteralControl = Me.__BuildControl__control15()
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(header)
        parser.AddParsedSubObject(Me.__BuildControlImage2())
        parser.AddParsedSubObject(Me.__BuildControl__control16())
        parser.AddParsedSubObject(Me.__BuildControlRadCodeBlock3())
        parser.AddParsedSubObject(Me.__BuildControl__control17())
        parser.AddParsedSubObject(Me.__BuildControlPasswordResetsNotification())
        parser.AddParsedSubObject(Me.__BuildControl__control19())
        parser.AddParsedSubObject(Me.__BuildControlCopyMoveRadioList())
        parser.AddParsedSubObject(Me.__BuildControl__control24())
        parser.AddParsedSubObject(Me.__BuildControlRadComboBox1())
        parser.AddParsedSubObject(Me.__BuildControl__control25())
        parser.AddParsedSubObject(Me.__BuildControlSearchButton())
        parser.AddParsedSubObject(Me.__BuildControl__control26())
        parser.AddParsedSubObject(Me.__BuildControlEraseButton())
        parser.AddParsedSubObject(Me.__BuildControl__control27())
        parser.AddParsedSubObject(Me.__BuildControlRadTreeView1())
        parser.AddParsedSubObject(Me.__BuildControl__control30())
        parser.AddParsedSubObject(Me.__BuildControlSaveChangesButton())
        parser.AddParsedSubObject(Me.__BuildControl__control31())
        parser.AddParsedSubObject(Me.__BuildControlSaveButton())
        parser.AddParsedSubObject(Me.__BuildControl__control32())
        parser.AddParsedSubObject(Me.__BuildControlCancelButton())
        parser.AddParsedSubObject(Me.__BuildControl__control33())
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control34() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "    </div>" & vbCrLf)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlform1() As HtmlForm
        Dim ctrl As New HtmlForm()
        Me.form1 = ctrl
        ctrl.ID = "form1"
        Dim lineBreak As LiteralControl = Me.__BuildControl__control8()
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(lineBreak)
        parser.AddParsedSubObject(Me.__BuildControlRadScriptManager1())
        parser.AddParsedSubObject(Me.__BuildControl__control9())
        parser.AddParsedSubObject(Me.__BuildControlRadAjaxManager1())
        parser.AddParsedSubObject(Me.__BuildControl__control14())
        parser.AddParsedSubObject(Me.__BuildControlMainPanel())
        parser.AddParsedSubObject(Me.__BuildControl__control34())
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control35() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As passwords_shared_copymove_aspx)
        __ctrl.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
        Me.InitializeCulture()
        Dim docType As LiteralControl = Me.__BuildControl__control2()
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(docType)
        parser.AddParsedSubObject(Me.__BuildControlHead1())
        parser.AddParsedSubObject(Me.__BuildControl__control7())
        parser.AddParsedSubObject(Me.__BuildControlform1())
        parser.AddParsedSubObject(Me.__BuildControl__control35())
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        Me.__BuildControlTree(Me)
        Me.AddWrappedFileDependencies(__fileDependencies)
        Me.Request.ValidateInput()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Overrides Function GetTypeHashCode() As Integer
        Return -841027730
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace
