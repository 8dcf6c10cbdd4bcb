Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class admin_systemsettings_menuaccess_aspx
        Inherits Global.admin_systemsettings_menuaccess

        Private Shared __initialized As Boolean
        Private Shared __fileDependencies As Object

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
            Me.AppRelativeVirtualPath = "~/admin/systemsettings/menuaccess.aspx"
            If Not __initialized Then
                Dim dependencies(1) As String
                dependencies(0) = "~/admin/systemsettings/menuaccess.aspx"
                dependencies(1) = "~/admin/systemsettings/menuaccess.aspx.vb"
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
            Me.Server.ScriptTimeout = 30000000
        End Sub

        Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
            Get
                Return False
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control2() As LiteralControl
            Return New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & vbCrLf &
                "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf)
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control3() As HtmlLink
            Dim link As New HtmlLink()
            link.Href = "~/App_Themes/stylesheet-7721.css"
            CType(link, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(link, IAttributeAccessor).SetAttribute("type", "text/css")
            Return link
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control4() As LiteralControl
            Return New LiteralControl(vbCrLf &
                "<script type=""text/javascript"" src=""/App_JScript/jquery-1.9.1.min.js""></script>" & vbCrLf &
                "<script type=""text/javascript"" src=""/App_JScript/cs_library-7623.min.js""></script>" & vbCrLf &
                Space(4) & "<style type=""text/css"">" & vbCrLf &
                Space(8) & ".loadingImage {" & vbCrLf &
                Space(12) & "float: left;" & vbCrLf &
                Space(12) & "padding-top: 5px;" & vbCrLf &
                Space(12) & "padding-left: 5px;" & vbCrLf &
                Space(8) & "}" & vbCrLf & vbCrLf &
                Space(8) & ".style1 {" & vbCrLf &
                Space(12) & "height: 25px;" & vbCrLf &
                Space(12) & "width: 25px;" & vbCrLf &
                Space(8) & "}" & vbCrLf & vbCrLf &
                Space(8) & "table.mystyle {" & vbCrLf &
                Space(12) & "border-width: 0 0 1px 1px;" & vbCrLf &
                Space(12) & "border-spacing: 0;" & vbCrLf &
                Space(12) & "border-collapse: collapse;" & vbCrLf &
                Space(12) & "border-style: solid;" & vbCrLf &
                Space(12) & "border-color: #ebebeb;" & vbCrLf &
                Space(8) & "}" & vbCrLf & vbCrLf &
                Space(8) & ".mystyle td, .mystyle th {" & vbCrLf &
                Space(12) & "margin: 0;" & vbCrLf &
                Space(12) & "padding: 4px;" & vbCrLf &
                Space(12) & "border-width: 1px 1px 0 0;" & vbCrLf &
                Space(12) & "border-style: solid;" & vbCrLf &
                Space(12) & "vertical-align: top;" & vbCrLf &
                Space(12) & "border-color: #ebebeb;" & vbCrLf &
                Space(8) & "}" & vbCrLf & vbCrLf &
                Space(8) & ".alternateRow {" & vbCrLf &
                Space(12) & "background-color: #ebebeb;" & vbCrLf &
                Space(8) & "}" & vbCrLf &
                Space(4) & "</style>" & vbCrLf &
                Space(4))
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control5() As HtmlTitle
            Return New HtmlTitle()
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControllitHead() As Literal
            Dim lit As New Literal()
            Me.litHead = lit
            lit.ID = "litHead"
            Return lit
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlHead1() As HtmlHead
            Dim head As New HtmlHead("head")
            Me.Head1 = head
            head.ID = "Head1"
            Dim parser As IParserAccessor = head
            parser.AddParsedSubObject(__BuildControl__control3())
            parser.AddParsedSubObject(__BuildControl__control4())
            parser.AddParsedSubObject(__BuildControl__control5())
            parser.AddParsedSubObject(__BuildControllitHead())
            Return head
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control6() As LiteralControl
            Return New LiteralControl(vbCrLf & "<body>" & vbCrLf & Space(4))
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control7() As LiteralControl
            Return New LiteralControl(vbCrLf & Space(8))
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadScriptManager1() As Telerik.Web.UI.RadScriptManager
            Dim manager As New Telerik.Web.UI.RadScriptManager()
            Me.RadScriptManager1 = manager
            CType(manager, Control).ID = "RadScriptManager1"
            CType(manager, ScriptManager).AsyncPostBackTimeout = 3600
            Return manager
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control8() As LiteralControl
            Return New LiteralControl(vbCrLf & Space(8))
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadAjaxManager1() As Telerik.Web.UI.RadAjaxManager
            Dim manager As New Telerik.Web.UI.RadAjaxManager()
            Me.RadAjaxManager1 = manager
            CType(manager, Control).ApplyStyleSheetSkin(Me)
            CType(manager, Control).ID = "RadAjaxManager1"
            CType(manager, IAttributeAccessor).SetAttribute("AsyncPostBackTimeout", "3600")
            Return manager
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control9() As LiteralControl
            Return New LiteralControl(vbCrLf & Space(8) & "<div id=""outerPageContainer"" class=""outerPageContainer"">" & vbCrLf & Space(12))
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control10() As LiteralControl
            Return New LiteralControl(vbCrLf &
                Space(16) & "<div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: visible;"">" & vbCrLf &
                Space(20) & "<div id=""paddingContainer"" class=""paddingContainer"">" & vbCrLf &
                Space(24) & "<div class=""title"">" & vbCrLf &
                Space(28))
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlImage2() As Image
            Dim img As New Image()
            Me.Image2 = img
            img.ApplyStyleSheetSkin(Me)
            img.ID = "Image2"
            img.ImageUrl = "~/images/black-menu-access-16.png"
            img.ImageAlign = ImageAlign.Baseline
            Return img
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control11() As LiteralControl
            Return New LiteralControl("&nbsp;&nbsp;Menu Access" & vbCrLf &
                Space(24) & "</div>" & vbCrLf &
                Space(24) & "<div class=""line"" style=""width: 180px;""></div>" & vbCrLf & vbCrLf &
                Space(24) & "To control who is allowed to access each of the main Vertical or Horizontal Menu items, please set Permissions for each of the Menu Item below as appropriate.<br /><br />" & vbCrLf & vbCrLf &
                Space(24) & "<div style=""float: left;""><strong>If a user doesn't have access to a Menu:</strong>&nbsp;</div>" & vbCrLf &
                Space(24))
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control13() As ListItem
            Dim item As New ListItem()
            item.Value = "True"
            item.Selected = True
            item.Text = "Disable it for them"
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control14() As ListItem
            Dim item As New ListItem()
            item.Value = "False"
            item.Text = "Hide it from them"
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control12(ByVal items As ListItemCollection)
            items.Add(__BuildControl__control13())
            items.Add(__BuildControl__control14())
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlDisableMenusWithNoAccess() As RadioButtonList
            Dim list As New RadioButtonList()
            Me.DisableMenusWithNoAccess = list
            list.ApplyStyleSheetSkin(Me)
            list.ID = "DisableMenusWithNoAccess"
            list.RepeatDirection = RepeatDirection.Horizontal
            list.AutoPostBack = True
            CType(list, IAttributeAccessor).SetAttribute("style", "float: left; margin-top: -3px;")
            __BuildControl__control12(list.Items)
            Return list
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control15() As LiteralControl
            Return New LiteralControl(vbCrLf & vbCrLf & Space(24) & "<br /><br />" & vbCrLf & Space(24))
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlImage38() As Image
            Dim img As New Image()
            Me.Image38 = img
            img.ApplyStyleSheetSkin(Me)
            img.ID = "Image38"
            img.ImageUrl = "~/images/red-info-16.png"
            img.ImageAlign = ImageAlign.AbsBottom
            Return img
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control16() As LiteralControl
            Return New LiteralControl("&nbsp;If a user doesn't have access to a top-level menu, then it will be hidden from them - not disabled." & vbCrLf &
                Space(24) & "<br /><br />" & vbCrLf &
                Space(24) & "<table cellpadding=""0"" cellspacing=""0"" style=""width: 770px; border: 0px;"">" & vbCrLf &
                Space(28) & "<tr>" & vbCrLf &
                Space(32) & "<td>" & vbCrLf &
                Space(36) & "<div class=""title"">")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlImage32() As Image
            Dim img As New Image()
            Me.Image32 = img
            img.ApplyStyleSheetSkin(Me)
            img.ID = "Image32"
            img.ImageUrl = "~/images/nav-osc.png"
            img.ImageAlign = ImageAlign.Baseline
            Return img
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control17() As LiteralControl
            Return New LiteralControl("&nbsp;Passwords Menu</div>" & vbCrLf &
                Space(36) & "<table cellpadding=""0"" cellspacing=""0"" class=""mystyle"">" & vbCrLf &
                Space(40) & "<tr>" & vbCrLf &
                Space(44) & "<td style=""width: 330px;"">Menu</td>" & vbCrLf &
                Space(44) & "<td style=""width: 125px;""></td>" & vbCrLf &
                Space(40) & "</tr>" & vbCrLf &
                Space(40) & "<tr>" & vbCrLf &
                Space(44) & "<td>" & vbCrLf &
                Space(48))
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlImage5() As Image
            Dim img As New Image()
            Me.Image5 = img
            img.ApplyStyleSheetSkin(Me)
            img.ID = "Image5"
            img.ImageUrl = "~/images/black-password-folders-16.png"
            img.ImageAlign = ImageAlign.Baseline
            Return img
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control18() As LiteralControl
            Return New LiteralControl("&nbsp;Add Folder</td>" & vbCrLf & Space(44) & "<td style=""text-align: center;"">" & vbCrLf & Space(48))
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control19() As LiteralControl
            Return New LiteralControl("Set Permissions")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLinkButton1() As LinkButton
            Dim btn As New LinkButton()
            Me.LinkButton1 = btn
            btn.ApplyStyleSheetSkin(Me)
            btn.ID = "LinkButton1"
            btn.CssClass = "stLink"
            btn.CausesValidation = False
            CType(btn, IParserAccessor).AddParsedSubObject(__BuildControl__control19())
            Return btn
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control20() As LiteralControl
            Return New LiteralControl(vbCrLf & Space(44) & "</td>" & vbCrLf & Space(40) & "</tr>" & vbCrLf & Space(40) & "<tr>" & vbCrLf & Space(44) & "<td class=""alternateRow"">" & vbCrLf & Space(48))
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlImage6() As Image
            Dim img As New Image()
            Me.Image6 = img
            img.ApplyStyleSheetSkin(Me)
            img.ID = "Image6"
            img.ImageUrl = "~/images/black-add-password-list-16.png"
            img.ImageAlign = ImageAlign.Baseline
            Return img
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control21() As LiteralControl
            Return New LiteralControl("&nbsp;Add Private Password List</td>" & vbCrLf & Space(44) & "<td class=""alternateRow"" style=""text-align: center;"">" & vbCrLf & Space(48))
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control22() As LiteralControl
            Return New LiteralControl("Set Permissions")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLinkButton2() As LinkButton
            Dim btn As New LinkButton()
            Me.LinkButton2 = btn
            btn.ApplyStyleSheetSkin(Me)
            btn.ID = "LinkButton2"
            btn.CssClass = "stLink"
            btn.CausesValidation = False
            CType(btn, IParserAccessor).AddParsedSubObject(__BuildControl__control22())
            Return btn
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control23() As LiteralControl
            Return New LiteralControl(vbCrLf & Space(44) & "</td>" & vbCrLf & Space(40) & "</tr>" & vbCrLf & Space(40) & "<tr>" & vbCrLf & Space(44) & "<td>" & vbCrLf & Space(48))
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlImage7() As Image
            Dim img As New Image()
            Me.Image7 = img
            img.ApplyStyleSheetSkin(Me)
            img.ID = "Image7"
            img.ImageUrl = "~/images/black-add-password-list-16.png"
            img.ImageAlign = ImageAlign.Baseline
            Return img
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control24() As LiteralControl
            Return New LiteralControl("&nbsp;Add Shared Password List</td>" & vbCrLf & Space(44) & "<td style=""text-align: center;"">" & vbCrLf & Space(48))
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control25() As LiteralControl
            Return New LiteralControl("Set Permissions")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLinkButton3() As LinkButton
            Dim btn As New LinkButton()
            Me.LinkButton3 = btn
            btn.ApplyStyleSheetSkin(Me)
            btn.ID = "LinkButton3"
            btn.CssClass = "stLink"
            btn.CausesValidation = False
            CType(btn, IParserAccessor).AddParsedSubObject(__BuildControl__control25())
            Return btn
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control26() As LiteralControl
            Return New LiteralControl(vbCrLf & Space(44) & "</td>" & vbCrLf & Space(40) & "</tr>" & vbCrLf & Space(40) & "<tr>" & vbCrLf & Space(44) & "<td class=""alternateRow"">" & vbCrLf & Space(48))
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlImage8() As Image
            Dim img As New Image()
            Me.Image8 = img
            img.ApplyStyleSheetSkin(Me)
            img.ID = "Image8"
            img.ImageUrl = "~/images/black-bulk-permissions-16.png"
            img.ImageAlign = ImageAlign.Baseline
            Return img
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control27() As LiteralControl
            Return New LiteralControl("&nbsp;Administer Bulk Permissions</td>" & vbCrLf & Space(44) & "<td class=""alternateRow"" style=""text-align: center;"">" & vbCrLf & Space(48))
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control28() As LiteralControl
            Return New LiteralControl("Set Permissions")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLinkButton4() As LinkButton
            Dim btn As New LinkButton()
            Me.LinkButton4 = btn
            btn.ApplyStyleSheetSkin(Me)
            btn.ID = "LinkButton4"
            btn.CssClass = "stLink"
            btn.CausesValidation = False
            CType(btn, IParserAccessor).AddParsedSubObject(__BuildControl__control28())
            Return btn
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control29() As LiteralControl
            Return New LiteralControl(vbCrLf & Space(44) & "</td>" & vbCrLf & Space(40) & "</tr>" & vbCrLf & Space(40) & "<tr>" & vbCrLf & Space(44) & "<td>" & vbCrLf & Space(48))
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlImage9() As Image
            Dim img As New Image()
            Me.Image9 = img
            img.ApplyStyleSheetSkin(Me)
            img.ID = "Image9"
            img.ImageUrl = "~/images/black-calendar-16.png"
            img.ImageAlign = ImageAlign.Baseline
            Return img
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control30() As LiteralControl
            Return New LiteralControl("&nbsp;Expiring Passwords Calendar</td>" & vbCrLf & Space(44) & "<td style=""text-align: center;"">" & vbCrLf & Space(48))
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control31() As LiteralControl
            Return New LiteralControl("Set Permissions")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLinkButton5() As LinkButton
            Dim btn As New LinkButton()
            Me.LinkButton5 = btn
            btn.ApplyStyleSheetSkin(Me)
            btn.ID = "LinkButton5"
            btn.CssClass = "stLink"
            btn.CausesValidation = False
            CType(btn, IParserAccessor).AddParsedSubObject(__BuildControl__control31())
            Return btn
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control32() As LiteralControl
            Return New LiteralControl(vbCrLf & Space(44) & "</td>" & vbCrLf & Space(40) & "</tr>" & vbCrLf & Space(40) & "<tr>" & vbCrLf & Space(44) & "<td class=""alternateRow"">" & vbCrLf & Space(48))
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlImage10() As Image
            Dim img As New Image()
            Me.Image10 = img
            img.ApplyStyleSheetSkin(Me)
            img.ID = "Image10"
            img.ImageUrl = "~/images/black-password-list-templates-16.png"
            img.ImageAlign = ImageAlign.Baseline
            Return img
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control33() As LiteralControl
            Return New LiteralControl("&nbsp;Password List Templates</td>" & vbCrLf & Space(44) & "<td class=""alternateRow"" style=""text-align: center;"">" & vbCrLf & Space(48))
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control34() As LiteralControl
            Return New LiteralControl("Set Permissions")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLinkButton6() As LinkButton
            Dim btn As New LinkButton()
            Me.LinkButton6 = btn
            btn.ApplyStyleSheetSkin(Me)
            btn.ID = "LinkButton6"
            btn.CssClass = "stLink"
            btn.CausesValidation = False
            CType(btn, IParserAccessor).AddParsedSubObject(__BuildControl__control34())
            Return btn
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control35() As LiteralControl
            Return New LiteralControl(vbCrLf & Space(44) & "</td>" & vbCrLf & Space(40) & "</tr>" & vbCrLf & Space(40) & "<tr>" & vbCrLf & Space(44) & "<td>" & vbCrLf & Space(48))
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlImage11() As Image
            Dim img As New Image()
            Me.Image11 = img
            img.ApplyStyleSheetSkin(Me)
            img.ID = "Image11"
            img.ImageUrl = "~/images/black-request-access-16.png"
            img.ImageAlign = ImageAlign.Baseline
            Return img
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control36() As LiteralControl
            Return New LiteralControl("&nbsp;Request Access to Password Lists</td>" & vbCrLf & Space(44) & "<td style=""text-align: center;"">" & vbCrLf & Space(48))
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control37() As LiteralControl
            Return New LiteralControl("Set Permissions")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLinkButton7() As LinkButton
            Dim btn As New LinkButton()
            Me.LinkButton7 = btn
            btn.ApplyStyleSheetSkin(Me)
            btn.ID = "LinkButton7"
            btn.CssClass = "stLink"
            btn.CausesValidation = False
            CType(btn, IParserAccessor).AddParsedSubObject(__BuildControl__control37())
            Return btn
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control38() As LiteralControl
            Return New LiteralControl(vbCrLf & Space(44) & "</td>" & vbCrLf & Space(40) & "</tr>" & vbCrLf & Space(40) & "<tr>" & vbCrLf & Space(44) & "<td class=""alternateRow"">" & vbCrLf & Space(48))
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlImage12() As Image
            Dim img As New Image()
            Me.Image12 = img
            img.ApplyStyleSheetSkin(Me)
            img.ID = "Image12"
            img.ImageUrl = "~/images/black-request-access-16.png"
            img.ImageAlign = ImageAlign.Baseline
            Return img
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control39() As LiteralControl
            Return New LiteralControl("&nbsp;Request Access to Passwords</td>" & vbCrLf & Space(44) & "<td class=""alternateRow"" style=""text-align: center;"">" & vbCrLf & Space(48))
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control40() As LiteralControl
            Return New LiteralControl("Set Permissions")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLinkButton8() As LinkButton
            Dim btn As New LinkButton()
            Me.LinkButton8 = btn
            btn.ApplyStyleSheetSkin(Me)
            btn.ID = "LinkButton8"
            btn.CssClass = "stLink"
            btn.CausesValidation = False
            CType(btn, IParserAccessor).AddParsedSubObject(__BuildControl__control40())
            Return btn
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control41() As LiteralControl
            Return New LiteralControl(vbCrLf & Space(44) & "</td>" & vbCrLf & Space(40) & "</tr>" & vbCrLf & Space(40) & "<tr>" & vbCrLf & Space(44) & "<td>" & vbCrLf & Space(48))
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlImage13() As Image
            Dim img As New Image()
            Me.Image13 = img
            img.ApplyStyleSheetSkin(Me)
            img.ID = "Image13"
            img.ImageUrl = "~/images/black-toggle-visibility-16.png"
            img.ImageAlign = ImageAlign.Baseline
            Return img
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control42() As LiteralControl
            Return New LiteralControl("&nbsp;Toggle All Password Lists Visibility</td>" & vbCrLf & Space(44) & "<td style=""text-align: center;"">" & vbCrLf & Space(48))
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control43() As LiteralControl
            Return New LiteralControl("Set Permissions")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLinkButton9() As LinkButton
            Dim btn As New LinkButton()
            Me.LinkButton9 = btn
            btn.ApplyStyleSheetSkin(Me)
            btn.ID = "LinkButton9"
            btn.CssClass = "stLink"
            btn.CausesValidation = False
            CType(btn, IParserAccessor).AddParsedSubObject(__BuildControl__control43())
            Return btn
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control44() As LiteralControl
            Return New LiteralControl(vbCrLf &
                Space(44) & "</td>" & vbCrLf &
                Space(40) & "</tr>" & vbCrLf &
                Space(36) & "</table>" & vbCrLf & vbCrLf &
                Space(36) & "<table cellpadding=""0"" cellspacing=""0"" style=""padding-top: 10px;"">" & vbCrLf &
                Space(40) & "<tr>" & vbCrLf &
                Space(44) & "<td style=""width: 350px;""><div class=""title"">")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlImage33() As Image
            Dim img As New Image()
            Me.Image33 = img
            img.ApplyStyleSheetSkin(Me)
            img.ID = "Image33"
            img.ImageUrl = "~/images/black-tools-16.png"
            img.ImageAlign = ImageAlign.Baseline
            Return img
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control45() As LiteralControl
            Return New LiteralControl("&nbsp;Tools Menu</div></td>" & vbCrLf & Space(44) & "<td style=""width: 125px; padding-top: 7px;"">")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control46() As LiteralControl
            Return New LiteralControl("Set Permissions")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLinkButton26() As LinkButton
            Dim btn As New LinkButton()
            Me.LinkButton26 = btn
            btn.ApplyStyleSheetSkin(Me)
            btn.ID = "LinkButton26"
            btn.CssClass = "stLink"
            btn.CausesValidation = False
            CType(btn, IParserAccessor).AddParsedSubObject(__BuildControl__control46())
            Return btn
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control47() As LiteralControl
            Return New LiteralControl("</td>" & vbCrLf &
                Space(40) & "</tr>" & vbCrLf &
                Space(36) & "</table>" & vbCrLf &
                Space(36) & vbCrLf &
                Space(36) & "<table cellpadding=""0"" cellspacing=""0"" class=""mystyle"">" & vbCrLf &
                Space(40) & "<tr>" & vbCrLf &
                Space(44) & "<td style=""width: 330px;"">Menu</td>" & vbCrLf &
                Space(44) & "<td style=""width: 125px;""></td>" & vbCrLf &
                Space(40) & "</tr>" & vbCrLf &
                Space(40) & "<tr>" & vbCrLf &
                Space(44) & "<td>" & vbCrLf &
                Space(48))
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlImage1() As Image
            Dim img As New Image()
            Me.Image1 = img
            img.ApplyStyleSheetSkin(Me)
            img.ID = "Image1"
            img.ImageUrl = "~/images/black-password-generators-16.png"
            img.ImageAlign = ImageAlign.Baseline
            Return img
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control48() As LiteralControl
            Return New LiteralControl("&nbsp;Password Generator</td>" & vbCrLf & Space(44) & "<td style=""text-align: center;"">" & vbCrLf & Space(48))
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control49() As LiteralControl
            Return New LiteralControl("Set Permissions")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLinkButton10() As LinkButton
            Dim btn As New LinkButton()
            Me.LinkButton10 = btn
            btn.ApplyStyleSheetSkin(Me)
            btn.ID = "LinkButton10"
            btn.CssClass = "stLink"
            btn.CausesValidation = False
            CType(btn, IParserAccessor).AddParsedSubObject(__BuildControl__control49())
            Return btn
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control50() As LiteralControl
            Return New LiteralControl(vbCrLf & Space(44) & "</td>" & vbCrLf & Space(40) & "</tr>" & vbCrLf & Space(40) & "<tr>" & vbCrLf & Space(44) & "<td class=""alternateRow"">" & vbCrLf & Space(48))
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlImage3() As Image
            Dim img As New Image()
            Me.Image3 = img
            img.ApplyStyleSheetSkin(Me)
            img.ID = "Image3"
            img.ImageUrl = "~/images/black-launcher-16.png"
            img.ImageAlign = ImageAlign.Baseline
            Return img
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control51() As LiteralControl
            Return New LiteralControl("&nbsp;Remote Session Launcher</td>" & vbCrLf & Space(44) & "<td class=""alternateRow"" style=""text-align: center;"">" & vbCrLf & Space(48))
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control52() As LiteralControl
            Return New LiteralControl("Set Permissions")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLinkButton11() As LinkButton
            Dim btn As New LinkButton()
            Me.LinkButton11 = btn
            btn.ApplyStyleSheetSkin(Me)
            btn.ID = "LinkButton11"
            btn.CssClass = "stLink"
            btn.CausesValidation = False
            CType(btn, IParserAccessor).AddParsedSubObject(__BuildControl__control52())
            Return btn
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control53() As LiteralControl
            Return New LiteralControl(vbCrLf & Space(44) & "</td>" & vbCrLf & Space(40) & "</tr>" & vbCrLf & Space(40) & "<tr>" & vbCrLf & Space(44) & "<td>" & vbCrLf & Space(48))
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlImage17() As Image
            Dim img As New Image()
            Me.Image17 = img
            img.ApplyStyleSheetSkin(Me)
            img.ID = "Image17"
            img.ImageUrl = "~/images/black-self-destruct-16.png"
            img.ImageAlign = ImageAlign.Baseline
            Return img
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control54() As LiteralControl
            Return New LiteralControl("&nbsp;Self Destruct Message</td>" & vbCrLf & Space(44) & "<td style=""text-align: center;"">" & vbCrLf & Space(48))
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control55() As LiteralControl
            Return New LiteralControl("Set Permissions")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLinkButton12() As LinkButton
            Dim btn As New LinkButton()
            Me.LinkButton12 = btn
            btn.ApplyStyleSheetSkin(Me)
            btn.ID = "LinkButton12"
            btn.CssClass = "stLink"
            btn.CausesValidation = False
            CType(btn, IParserAccessor).AddParsedSubObject(__BuildControl__control55())
            Return btn
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control56() As LiteralControl
            Return New LiteralControl(vbCrLf &
                Space(44) & "</td>" & vbCrLf &
                Space(40) & "</tr>" & vbCrLf &
                Space(36) & "</table>" & vbCrLf & vbCrLf &
                Space(36) & "<table cellpadding=""0"" cellspacing=""0"" style=""padding-top: 10px;"">" & vbCrLf &
                Space(40) & "<tr>" & vbCrLf &
                Space(44) & "<td style=""width: 350px;""><div class=""title"">")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlImage34() As Image
            Dim img As New Image()
            Me.Image34 = img
            img.ApplyStyleSheetSkin(Me)
            img.ID = "Image34"
            img.ImageUrl = "~/images/black-sync-16.png"
            img.ImageAlign = ImageAlign.Baseline
            Return img
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control57() As LiteralControl
            Return New LiteralControl("&nbsp;Resets Menu</div></td>" & vbCrLf & Space(44) & "<td style=""width: 125px; padding-top: 7px;"">")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control58() As LiteralControl
            Return New LiteralControl("Set Permissions")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLinkButton25() As LinkButton
            Dim btn As New LinkButton()
            Me.LinkButton25 = btn
            btn.ApplyStyleSheetSkin(Me)
            btn.ID = "LinkButton25"
            btn.CssClass = "stLink"
            btn.CausesValidation = False
            CType(btn, IParserAccessor).AddParsedSubObject(__BuildControl__control58())
            Return btn
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control59() As LiteralControl
            Return New LiteralControl("</td>" & vbCrLf &
                Space(40) & "</tr>" & vbCrLf &
                Space(36) & "</table>" & vbCrLf &
                Space(36) & "<table cellpadding=""0"" cellspacing=""0"" class=""mystyle"">" & vbCrLf &
                Space(40) & "<tr>" & vbCrLf &
                Space(44) & "<td style=""width: 330px;"">Menu</td>" & vbCrLf &
                Space(44) & "<td style=""width: 125px;""></td>" & vbCrLf &
                Space(40) & "</tr>" & vbCrLf &
                Space(40) & "<tr>" & vbCrLf &
                Space(44) & "<td>" & vbCrLf &
                Space(48))
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlImage4() As Image
            Dim img As New Image()
            Me.Image4 = img
            img.ApplyStyleSheetSkin(Me)
            img.ID = "Image4"
            img.ImageUrl = "~/images/black-hosts-16.png"
            img.ImageAlign = ImageAlign.Baseline
            Return img
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control60() As LiteralControl
            Return New LiteralControl("&nbsp;Hosts</td>" & vbCrLf & Space(44) & "<td style=""text-align: center;"">" & vbCrLf & Space(48))
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control61() As LiteralControl
            Return New LiteralControl("Set Permissions")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLinkButton13() As LinkButton
            Dim btn As New LinkButton()
            Me.LinkButton13 = btn
            btn.ApplyStyleSheetSkin(Me)
            btn.ID = "LinkButton13"
            btn.CssClass = "stLink"
            btn.CausesValidation = False
            CType(btn, IParserAccessor).AddParsedSubObject(__BuildControl__control61())
            Return btn
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control62() As LiteralControl
            Return New LiteralControl(vbCrLf & Space(44) & "</td>" & vbCrLf & Space(40) & "</tr>" & vbCrLf & Space(40) & "<tr>" & vbCrLf & Space(44) & "<td class=""alternateRow"">" & vbCrLf & Space(48))
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlImage21() As Image
            Dim img As New Image()
            Me.Image21 = img
            img.ApplyStyleSheetSkin(Me)
            img.ID = "Image21"
            img.ImageUrl = "~/images/black-discover-hosts-16.png"
            img.ImageAlign = ImageAlign.Baseline
            Return img
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control63() As LiteralControl
            Return New LiteralControl("&nbsp;Hosts and Account Discovery</td>" & vbCrLf & Space(44) & "<td class=""alternateRow"" style=""text-align: center;"">" & vbCrLf & Space(48))
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control64() As LiteralControl
            Return New LiteralControl("Set Permissions")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLinkButton14() As LinkButton
            Dim btn As New LinkButton()
            Me.LinkButton14 = btn
            btn.ApplyStyleSheetSkin(Me)
            btn.ID = "LinkButton14"
            btn.CssClass = "stLink"
            btn.CausesValidation = False
            CType(btn, IParserAccessor).AddParsedSubObject(__BuildControl__control64())
            Return btn
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control65() As LiteralControl
            Return New LiteralControl(vbCrLf & Space(44) & "</td>" & vbCrLf & Space(40) & "</tr>" & vbCrLf & Space(40) & "<tr>" & vbCrLf & Space(44) & "<td>" & vbCrLf & Space(48))
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlImage18() As Image
            Dim img As New Image()
            Me.Image18 = img
            img.ApplyStyleSheetSkin(Me)
            img.ID = "Image18"
            img.ImageUrl = "~/images/black-pending-16.png"
            img.ImageAlign = ImageAlign.Baseline
            Return img
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control66() As LiteralControl
            Return New LiteralControl("&nbsp;Queued Password Resets</td>" & vbCrLf & Space(44) & "<td style=""text-align: center;"">" & vbCrLf & Space(48))
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control67() As LiteralControl
            Return New LiteralControl("Set Permissions")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLinkButton22() As LinkButton
            Dim btn As New LinkButton()
            Me.LinkButton22 = btn
            btn.ApplyStyleSheetSkin(Me)
            btn.ID = "LinkButton22"
            btn.CssClass = "stLink"
            btn.CausesValidation = False
            CType(btn, IParserAccessor).AddParsedSubObject(__BuildControl__control67())
            Return btn
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control68() As LiteralControl
            Return New LiteralControl(vbCrLf & Space(44) & "</td>" & vbCrLf & Space(40) & "</tr>" & vbCrLf & Space(40) & "<tr>" & vbCrLf & Space(44) & "<td>" & vbCrLf & Space(48))
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlImage41() As Image
            Dim img As New Image()
            Me.Image41 = img
            img.ApplyStyleSheetSkin(Me)
            img.ID = "Image41"
            img.ImageUrl = "~/images/black-powershell-16.png"
            img.ImageAlign = ImageAlign.Baseline
            Return img
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control69() As LiteralControl
            Return New LiteralControl("&nbsp;Scripts - Account Discovery</td>" & vbCrLf & Space(44) & "<td style=""text-align: center;"">" & vbCrLf & Space(48))
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control70() As LiteralControl
            Return New LiteralControl("Set Permissions")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLinkButton38() As LinkButton
            Dim btn As New LinkButton()
            Me.LinkButton38 = btn
            btn.ApplyStyleSheetSkin(Me)
            btn.ID = "LinkButton38"
            btn.CssClass = "stLink"
            btn.CausesValidation = False
            CType(btn, IParserAccessor).AddParsedSubObject(__BuildControl__control70())
            Return btn
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control71() As LiteralControl
            Return New LiteralControl(vbCrLf & Space(44) & "</td>" & vbCrLf & Space(40) & "</tr>" & Space(4) & vbCrLf & Space(41) & "<tr>" & vbCrLf & Space(44) & "<td>" & vbCrLf & Space(48))
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlImage22() As Image
            Dim img As New Image()
            Me.Image22 = img
            img.ApplyStyleSheetSkin(Me)
            img.ID = "Image22"
            img.ImageUrl = "~/images/black-powershell-16.png"
            img.ImageAlign = ImageAlign.Baseline
            Return img
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control72() As LiteralControl
            Return New LiteralControl("&nbsp;Scripts - Password Reset</td>" & vbCrLf & Space(44) & "<td style=""text-align: center;"">" & vbCrLf & Space(48))
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control73() As LiteralControl
            Return New LiteralControl("Set Permissions")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLinkButton15() As LinkButton
            Dim btn As New LinkButton()
            Me.LinkButton15 = btn
            btn.ApplyStyleSheetSkin(Me)
            btn.ID = "LinkButton15"
            btn.CssClass = "stLink"
            btn.CausesValidation = False
            CType(btn, IParserAccessor).AddParsedSubObject(__BuildControl__control73())
            Return btn
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control74() As LiteralControl
            Return New LiteralControl(vbCrLf & Space(44) & "</td>" & vbCrLf & Space(40) & "</tr>" & vbCrLf & Space(40) & "<tr>" & vbCrLf & Space(44) & "<td class=""alternateRow"">" & vbCrLf & Space(48))
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlImage16() As Image
            Dim img As New Image()
            Me.Image16 = img
            img.ApplyStyleSheetSkin(Me)
            img.ID = "Image16"
            img.ImageUrl = "~/images/black-powershell-16.png"
            img.ImageAlign = ImageAlign.Baseline
            Return img
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control75() As LiteralControl
            Return New LiteralControl("&nbsp;Scripts - Password Validation</td>" & vbCrLf & Space(44) & "<td class=""alternateRow"" style=""text-align: center;"">" & vbCrLf & Space(48))
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control76() As LiteralControl
            Return New LiteralControl("Set Permissions")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLinkButton21() As LinkButton
            Dim btn As New LinkButton()
            Me.LinkButton21 = btn
            btn.ApplyStyleSheetSkin(Me)
            btn.ID = "LinkButton21"
            btn.CssClass = "stLink"
            btn.CausesValidation = False
            CType(btn, IParserAccessor).AddParsedSubObject(__BuildControl__control76())
            Return btn
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control77() As LiteralControl
            Return New LiteralControl(vbCrLf &
                Space(44) & "</td>" & vbCrLf &
                Space(40) & "</tr>" & vbCrLf &
                Space(36) & "</table>" & vbCrLf & vbCrLf &
                Space(36) & "<table cellpadding=""0"" cellspacing=""0"" style=""padding-top: 10px;"">" & vbCrLf &
                Space(40) & "<tr>" & vbCrLf &
                Space(44) & "<td style=""width: 350px;""><div class=""title"">")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlImage35() As Image
            Dim img As New Image()
            Me.Image35 = img
            img.ApplyStyleSheetSkin(Me)
            img.ID = "Image35"
            img.ImageUrl = "~/images/black-reporting-16.png"
            img.ImageAlign = ImageAlign.Baseline
            Return img
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control78() As LiteralControl
            Return New LiteralControl("&nbsp;Reports Menu</div></td>" & vbCrLf & Space(44) & "<td style=""width: 125px; padding-top: 7px;"">")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control79() As LiteralControl
            Return New LiteralControl("Set Permissions")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLinkButton27() As LinkButton
            Dim btn As New LinkButton()
            Me.LinkButton27 = btn
            btn.ApplyStyleSheetSkin(Me)
            btn.ID = "LinkButton27"
            btn.CssClass = "stLink"
            btn.CausesValidation = False
            CType(btn, IParserAccessor).AddParsedSubObject(__BuildControl__control79())
            Return btn
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control80() As LiteralControl
            Return New LiteralControl("</td>" & vbCrLf &
                Space(40) & "</tr>" & vbCrLf &
                Space(36) & "</table>" & vbCrLf &
                Space(36) & "<table cellpadding=""0"" cellspacing=""0"" class=""mystyle"">" & vbCrLf &
                Space(40) & "<tr>" & vbCrLf &
                Space(44) & "<td style=""width: 330px;"">Menu</td>" & vbCrLf &
                Space(44) & "<td style=""width: 125px;""></td>" & vbCrLf &
                Space(40) & "</tr>" & vbCrLf &
                Space(43) & "<tr>" & vbCrLf &
                Space(44) & "<td>" & vbCrLf &
                Space(48))
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlImage23() As Image
            Dim img As New Image()
            Me.Image23 = img
            img.ApplyStyleSheetSkin(Me)
            img.ID = "Image23"
            img.ImageUrl = "~/images/black-auditing-16.png"
            img.ImageAlign = ImageAlign.Baseline
            Return img
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control81() As LiteralControl
            Return New LiteralControl("&nbsp;Auditing</td>" & vbCrLf & Space(44) & "<td style=""text-align: center;"">" & vbCrLf & Space(48))
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control82() As LiteralControl
            Return New LiteralControl("Set Permissions")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLinkButton16() As LinkButton
            Dim btn As New LinkButton()
            Me.LinkButton16 = btn
            btn.ApplyStyleSheetSkin(Me)
            btn.ID = "LinkButton16"
            btn.CssClass = "stLink"
            btn.CausesValidation = False
            CType(btn, IParserAccessor).AddParsedSubObject(__BuildControl__control82())
            Return btn
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control83() As LiteralControl
            Return New LiteralControl(vbCrLf & Space(44) & "</td>" & vbCrLf & Space(40) & "</tr>" & vbCrLf & Space(40) & "<tr>" & vbCrLf & Space(44) & "<td class=""alternateRow"">" & vbCrLf & Space(48))
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlImage24() As Image
            Dim img As New Image()
            Me.Image24 = img
            img.ApplyStyleSheetSkin(Me)
            img.ID = "Image24"
            img.ImageUrl = "~/images/black-reporting-16.png"
            img.ImageAlign = ImageAlign.Baseline
            Return img
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control84() As LiteralControl
            Return New LiteralControl("&nbsp;Auditing Graphs</td>" & vbCrLf & Space(44) & "<td class=""alternateRow"" style=""text-align: center;"">" & vbCrLf & Space(48))
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control85() As LiteralControl
            Return New LiteralControl("Set Permissions")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLinkButton17() As LinkButton
            Dim btn As New LinkButton()
            Me.LinkButton17 = btn
            btn.ApplyStyleSheetSkin(Me)
            btn.ID = "LinkButton17"
            btn.CssClass = "stLink"
            btn.CausesValidation = False
            CType(btn, IParserAccessor).AddParsedSubObject(__BuildControl__control85())
            Return btn
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control86() As LiteralControl
            Return New LiteralControl(vbCrLf & Space(44) & "</td>" & vbCrLf & Space(40) & "</tr>" & vbCrLf & Space(40) & "<tr>" & vbCrLf & Space(44) & "<td>" & vbCrLf & Space(48))
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlImage25() As Image
            Dim img As New Image()
            Me.Image25 = img
            img.ApplyStyleSheetSkin(Me)
            img.ID = "Image25"
            img.ImageUrl = "~/images/black-history-16.png"
            img.ImageAlign = ImageAlign.Baseline
            Return img
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control87() As LiteralControl
            Return New LiteralControl("&nbsp;Scheduled Reports</td>" & vbCrLf & Space(44) & "<td style=""text-align: center;"">" & vbCrLf & Space(48))
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control88() As LiteralControl
            Return New LiteralControl("Set Permissions")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLinkButton18() As LinkButton
            Dim btn As New LinkButton()
            Me.LinkButton18 = btn
            btn.ApplyStyleSheetSkin(Me)
            btn.ID = "LinkButton18"
            btn.CssClass = "stLink"
            btn.CausesValidation = False
            CType(btn, IParserAccessor).AddParsedSubObject(__BuildControl__control88())
            Return btn
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control89() As LiteralControl
            Return New LiteralControl(vbCrLf &
                Space(44) & "</td>" & vbCrLf &
                Space(40) & "</tr>" & vbCrLf &
                Space(36) & "</table>" & vbCrLf & vbCrLf &
                Space(36) & "<table cellpadding=""0"" cellspacing=""0"" style=""padding-top: 10px;"">" & vbCrLf &
                Space(40) & "<tr>" & vbCrLf &
                Space(44) & "<td style=""width: 350px;""><div class=""title"">")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlImage36() As Image
            Dim img As New Image()
            Me.Image36 = img
            img.ApplyStyleSheetSkin(Me)
            img.ID = "Image36"
            img.ImageUrl = "~/images/black-preferences-16.png"
            img.ImageAlign = ImageAlign.Baseline
            Return img
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control90() As LiteralControl
            Return New LiteralControl("&nbsp;Preferences Menu</div></td>" & vbCrLf & Space(44) & "<td style=""width: 125px; padding-top: 7px;"">")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control91() As LiteralControl
            Return New LiteralControl("Set Permissions")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLinkButton28() As LinkButton
            Dim btn As New LinkButton()
            Me.LinkButton28 = btn
            btn.ApplyStyleSheetSkin(Me)
            btn.ID = "LinkButton28"
            btn.CssClass = "stLink"
            btn.CausesValidation = False
            CType(btn, IParserAccessor).AddParsedSubObject(__BuildControl__control91())
            Return btn
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control92() As LiteralControl
            Return New LiteralControl("</td>" & vbCrLf &
                Space(40) & "</tr>" & vbCrLf &
                Space(36) & "</table>" & vbCrLf &
                Space(36) & "<table cellpadding=""0"" cellspacing=""0"" class=""mystyle"">" & vbCrLf &
                Space(40) & "<tr>" & vbCrLf &
                Space(44) & "<td style=""width: 330px;"">Menu</td>" & vbCrLf &
                Space(44) & "<td style=""width: 125px;""></td>" & vbCrLf &
                Space(40) & "</tr>" & vbCrLf &
                Space(41) & "<tr>" & vbCrLf &
                Space(44) & "<td>" & vbCrLf &
                Space(48))
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlImage26() As Image
            Dim img As New Image()
            Me.Image26 = img
            img.ApplyStyleSheetSkin(Me)
            img.ID = "Image26"
            img.ImageUrl = "~/images/black-preferences-16.png"
            img.ImageAlign = ImageAlign.Baseline
            Return img
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control93() As LiteralControl
            Return New LiteralControl("&nbsp;Preferences</td>" & vbCrLf & Space(44) & "<td style=""text-align: center;"">" & vbCrLf & Space(48))
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control94() As LiteralControl
            Return New LiteralControl("Set Permissions")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLinkButton30() As LinkButton
            Dim btn As New LinkButton()
            Me.LinkButton30 = btn
            btn.ApplyStyleSheetSkin(Me)
            btn.ID = "LinkButton30"
            btn.CssClass = "stLink"
            btn.CausesValidation = False
            CType(btn, IParserAccessor).AddParsedSubObject(__BuildControl__control94())
            Return btn
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control95() As LiteralControl
            Return New LiteralControl(vbCrLf & Space(44) & "</td>" & vbCrLf & Space(40) & "</tr>" & vbCrLf & Space(40) & "<tr>" & vbCrLf & Space(44) & "<td class=""alternateRow"">" & vbCrLf & Space(48))
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlImage19() As Image
            Dim img As New Image()
            Me.Image19 = img
            img.ApplyStyleSheetSkin(Me)
            img.ID = "Image19"
            img.ImageUrl = "~/images/black-email-templates-16.png"
            img.ImageAlign = ImageAlign.Baseline
            Return img
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control96() As LiteralControl
            Return New LiteralControl("&nbsp;Email Notifications</td>" & vbCrLf & Space(44) & "<td class=""alternateRow"" style=""text-align: center;"">" & vbCrLf & Space(48))
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control97() As LiteralControl
            Return New LiteralControl("Set Permissions")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLinkButton23() As LinkButton
            Dim btn As New LinkButton()
            Me.LinkButton23 = btn
            btn.ApplyStyleSheetSkin(Me)
            btn.ID = "LinkButton23"
            btn.CssClass = "stLink"
            btn.CausesValidation = False
            CType(btn, IParserAccessor).AddParsedSubObject(__BuildControl__control97())
            Return btn
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control98() As LiteralControl
            Return New LiteralControl(vbCrLf & Space(44) & "</td>" & vbCrLf & Space(40) & "</tr>" & vbCrLf & Space(40) & "<tr>" & vbCrLf & Space(44) & "<td>" & vbCrLf & Space(48))
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlImage20() As Image
            Dim img As New Image()
            Me.Image20 = img
            img.ApplyStyleSheetSkin(Me)
            img.ID = "Image20"
            img.ImageUrl = "~/images/black-credentials-16.png"
            img.ImageAlign = ImageAlign.Baseline
            Return img
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control99() As LiteralControl
            Return New LiteralControl("&nbsp;Remote Session Credentials</td>" & vbCrLf & Space(44) & "<td style=""text-align: center;"">" & vbCrLf & Space(48))
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control100() As LiteralControl
            Return New LiteralControl("Set Permissions")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLinkButton24() As LinkButton
            Dim btn As New LinkButton()
            Me.LinkButton24 = btn
            btn.ApplyStyleSheetSkin(Me)
            btn.ID = "LinkButton24"
            btn.CssClass = "stLink"
            btn.CausesValidation = False
            CType(btn, IParserAccessor).AddParsedSubObject(__BuildControl__control100())
            Return btn
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control101() As LiteralControl
            Return New LiteralControl(vbCrLf &
                Space(44) & "</td>" & vbCrLf &
                Space(40) & "</tr>" & vbCrLf &
                Space(36) & "</table>" & vbCrLf & vbCrLf &
                Space(36) & "<table cellpadding=""0"" cellspacing=""0"" style=""padding-top: 10px;"">" & vbCrLf &
                Space(40) & "<tr>" & vbCrLf &
                Space(44) & "<td style=""width: 350px;""><div class=""title"">")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlImage37() As Image
            Dim img As New Image()
            Me.Image37 = img
            img.ApplyStyleSheetSkin(Me)
            img.ID = "Image37"
            img.ImageUrl = "~/images/black-help-16.png"
            img.ImageAlign = ImageAlign.Baseline
            Return img
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control102() As LiteralControl
            Return New LiteralControl("&nbsp;Help Menu</div></td>" & vbCrLf & Space(44) & "<td style=""width: 125px; padding-top: 7px;"">")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control103() As LiteralControl
            Return New LiteralControl("Set Permissions")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLinkButton29() As LinkButton
            Dim btn As New LinkButton()
            Me.LinkButton29 = btn
            btn.ApplyStyleSheetSkin(Me)
            btn.ID = "LinkButton29"
            btn.CssClass = "stLink"
            btn.CausesValidation = False
            CType(btn, IParserAccessor).AddParsedSubObject(__BuildControl__control103())
            Return btn
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control104() As LiteralControl
            Return New LiteralControl("</td>" & vbCrLf &
                Space(40) & "</tr>" & vbCrLf &
                Space(36) & "</table>" & vbCrLf &
                Space(36) & "<table cellpadding=""0"" cellspacing=""0"" class=""mystyle"">" & vbCrLf &
                Space(40) & "<tr>" & vbCrLf &
                Space(44) & "<td style=""width: 330px;"">Menu</td>" & vbCrLf &
                Space(44) & "<td style=""width: 125px;""></td>" & vbCrLf &
                Space(40) & "</tr>" & vbCrLf &
                Space(41) & "<tr>" & vbCrLf &
                Space(44) & "<td>" & vbCrLf &
                Space(48))
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlImage39() As Image
            Dim img As New Image()
            Me.Image39 = img
            img.ApplyStyleSheetSkin(Me)
            img.ID = "Image39"
            img.ImageUrl = "~/images/black-chrome-16.png"
            img.ImageAlign = ImageAlign.Baseline
            Return img
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control105() As LiteralControl
            Return New LiteralControl("&nbsp;Browser Extension Manual</td>" & vbCrLf & Space(44) & "<td style=""text-align: center;"">" & vbCrLf & Space(48))
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control106() As LiteralControl
            Return New LiteralControl("Set Permissions")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLinkButton36() As LinkButton
            Dim btn As New LinkButton()
            Me.LinkButton36 = btn
            btn.ApplyStyleSheetSkin(Me)
            btn.ID = "LinkButton36"
            btn.CssClass = "stLink"
            btn.CausesValidation = False
            CType(btn, IParserAccessor).AddParsedSubObject(__BuildControl__control106())
            Return btn
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control107() As LiteralControl
            Return New LiteralControl(vbCrLf & Space(44) & "</td>" & vbCrLf & Space(40) & "</tr>" & vbCrLf & Space(40) & "<tr>" & vbCrLf & Space(44) & "<td class=""alternateRow"">" & vbCrLf & Space(48))
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlImage28() As Image
            Dim img As New Image()
            Me.Image28 = img
            img.ApplyStyleSheetSkin(Me)
            img.ID = "Image28"
            img.ImageUrl = "~/images/black-guided-tour-16.png"
            img.ImageAlign = ImageAlign.Baseline
            Return img
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control108() As LiteralControl
            Return New LiteralControl("&nbsp;Guided Tour</td>" & vbCrLf & Space(44) & "<td class=""alternateRow"" style=""text-align: center;"">" & vbCrLf & Space(48))
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control109() As LiteralControl
            Return New LiteralControl("Set Permissions")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLinkButton32() As LinkButton
            Dim btn As New LinkButton()
            Me.LinkButton32 = btn
            btn.ApplyStyleSheetSkin(Me)
            btn.ID = "LinkButton32"
            btn.CssClass = "stLink"
            btn.CausesValidation = False
            CType(btn, IParserAccessor).AddParsedSubObject(__BuildControl__control109())
            Return btn
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control110() As LiteralControl
            Return New LiteralControl(vbCrLf & Space(44) & "</td>" & vbCrLf & Space(40) & "</tr>" & vbCrLf & Space(40) & "<tr>" & vbCrLf & Space(44) & "<td>" & vbCrLf & Space(48))
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlImage29() As Image
            Dim img As New Image()
            Me.Image29 = img
            img.ApplyStyleSheetSkin(Me)
            img.ID = "Image29"
            img.ImageUrl = "~/images/black-mobile-16.png"
            img.ImageAlign = ImageAlign.Baseline
            Return img
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control111() As LiteralControl
            Return New LiteralControl("&nbsp;Mobile Client Manual</td>" & vbCrLf & Space(44) & "<td style=""text-align: center;"">" & vbCrLf & Space(48))
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control112() As LiteralControl
            Return New LiteralControl("Set Permissions")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLinkButton33() As LinkButton
            Dim btn As New LinkButton()
            Me.LinkButton33 = btn
            btn.ApplyStyleSheetSkin(Me)
            btn.ID = "LinkButton33"
            btn.CssClass = "stLink"
            btn.CausesValidation = False
            CType(btn, IParserAccessor).AddParsedSubObject(__BuildControl__control112())
            Return btn
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control113() As LiteralControl
            Return New LiteralControl(vbCrLf & Space(44) & "</td>" & vbCrLf & Space(40) & "</tr>" & vbCrLf & Space(40) & "<tr>" & vbCrLf & Space(44) & "<td class=""alternateRow"">" & vbCrLf & Space(48))
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlImage30() As Image
            Dim img As New Image()
            Me.Image30 = img
            img.ApplyStyleSheetSkin(Me)
            img.ID = "Image30"
            img.ImageUrl = "~/images/black-web-servers-16.png"
            img.ImageAlign = ImageAlign.Baseline
            Return img
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control114() As LiteralControl
            Return New LiteralControl("&nbsp;Online Help</td>" & vbCrLf & Space(44) & "<td class=""alternateRow"" style=""text-align: center;"">" & vbCrLf & Space(48))
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control115() As LiteralControl
            Return New LiteralControl("Set Permissions")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLinkButton34() As LinkButton
            Dim btn As New LinkButton()
            Me.LinkButton34 = btn
            btn.ApplyStyleSheetSkin(Me)
            btn.ID = "LinkButton34"
            btn.CssClass = "stLink"
            btn.CausesValidation = False
            CType(btn, IParserAccessor).AddParsedSubObject(__BuildControl__control115())
            Return btn
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control116() As LiteralControl
            Return New LiteralControl(vbCrLf & Space(44) & "</td>" & vbCrLf & Space(40) & "</tr>" & vbCrLf & Space(40) & "<tr>" & vbCrLf & Space(44) & "<td>" & vbCrLf & Space(48))
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlImage40() As Image
            Dim img As New Image()
            Me.Image40 = img
            img.ApplyStyleSheetSkin(Me)
            img.ID = "Image40"
            img.ImageUrl = "~/images/black-web-servers-16.png"
            img.ImageAlign = ImageAlign.Baseline
            Return img
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control117() As LiteralControl
            Return New LiteralControl("&nbsp;Remote Session Launcher</td>" & vbCrLf & Space(44) & "<td style=""text-align: center;"">" & vbCrLf & Space(48))
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control118() As LiteralControl
            Return New LiteralControl("Set Permissions")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLinkButton37() As LinkButton
            Dim btn As New LinkButton()
            Me.LinkButton37 = btn
            btn.ApplyStyleSheetSkin(Me)
            btn.ID = "LinkButton37"
            btn.CssClass = "stLink"
            btn.CausesValidation = False
            CType(btn, IParserAccessor).AddParsedSubObject(__BuildControl__control118())
            Return btn
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control119() As LiteralControl
            Return New LiteralControl(vbCrLf & Space(44) & "</td>" & vbCrLf & Space(40) & "</tr>" & vbCrLf & Space(40) & "<tr>" & vbCrLf & Space(44) & "<td class=""alternateRow"">" & vbCrLf & Space(48))
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlImage14() As Image
            Dim img As New Image()
            Me.Image14 = img
            img.ApplyStyleSheetSkin(Me)
            img.ID = "Image14"
            img.ImageUrl = "~/images/black-security-admins-16.png"
            img.ImageAlign = ImageAlign.Baseline
            Return img
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control120() As LiteralControl
            Return New LiteralControl("&nbsp;Security Administrators Manual</td>" & vbCrLf & Space(44) & "<td class=""alternateRow"" style=""text-align: center;"">" & vbCrLf & Space(48))
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control121() As LiteralControl
            Return New LiteralControl("Set Permissions")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLinkButton19() As LinkButton
            Dim btn As New LinkButton()
            Me.LinkButton19 = btn
            btn.ApplyStyleSheetSkin(Me)
            btn.ID = "LinkButton19"
            btn.CssClass = "stLink"
            btn.CausesValidation = False
            CType(btn, IParserAccessor).AddParsedSubObject(__BuildControl__control121())
            Return btn
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control122() As LiteralControl
            Return New LiteralControl(vbCrLf & Space(44) & "</td>" & vbCrLf & Space(40) & "</tr>" & vbCrLf & Space(40) & "<tr>" & vbCrLf & Space(44) & "<td>" & vbCrLf & Space(48))
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlImage27() As Image
            Dim img As New Image()
            Me.Image27 = img
            img.ApplyStyleSheetSkin(Me)
            img.ID = "Image27"
            img.ImageUrl = "~/images/black-user-accounts-16.png"
            img.ImageAlign = ImageAlign.Baseline
            Return img
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control123() As LiteralControl
            Return New LiteralControl("&nbsp;User Manual</td>" & vbCrLf & Space(44) & "<td style=""text-align: center;"">" & vbCrLf & Space(48))
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control124() As LiteralControl
            Return New LiteralControl("Set Permissions")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLinkButton31() As LinkButton
            Dim btn As New LinkButton()
            Me.LinkButton31 = btn
            btn.ApplyStyleSheetSkin(Me)
            btn.ID = "LinkButton31"
            btn.CssClass = "stLink"
            btn.CausesValidation = False
            CType(btn, IParserAccessor).AddParsedSubObject(__BuildControl__control124())
            Return btn
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control125() As LiteralControl
            Return New LiteralControl(vbCrLf & Space(44) & "</td>" & vbCrLf & Space(40) & "</tr>" & vbCrLf & Space(40) & "<tr>" & vbCrLf & Space(44) & "<td class=""alternateRow"">" & vbCrLf & Space(48))
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlImage15() As Image
            Dim img As New Image()
            Me.Image15 = img
            img.ApplyStyleSheetSkin(Me)
            img.ID = "Image15"
            img.ImageUrl = "~/images/black-web-api-16.png"
            img.ImageAlign = ImageAlign.Baseline
            Return img
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control126() As LiteralControl
            Return New LiteralControl("&nbsp;Web API Documentation</td>" & vbCrLf & Space(44) & "<td class=""alternateRow"" style=""text-align: center;"">" & vbCrLf & Space(48))
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control127() As LiteralControl
            Return New LiteralControl("Set Permissions")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLinkButton20() As LinkButton
            Dim btn As New LinkButton()
            Me.LinkButton20 = btn
            btn.ApplyStyleSheetSkin(Me)
            btn.ID = "LinkButton20"
            btn.CssClass = "stLink"
            btn.CausesValidation = False
            CType(btn, IParserAccessor).AddParsedSubObject(__BuildControl__control127())
            Return btn
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control128() As LiteralControl
            Return New LiteralControl(vbCrLf & Space(44) & "</td>" & vbCrLf & Space(40) & "</tr>" & Space(40) & vbCrLf & Space(40) & "<tr>" & vbCrLf & Space(44) & "<td>" & vbCrLf & Space(48))
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlImage31() As Image
            Dim img As New Image()
            Me.Image31 = img
            img.ApplyStyleSheetSkin(Me)
            img.ID = "Image31"
            img.ImageUrl = "~/images/black-new-16.png"
            img.ImageAlign = ImageAlign.Baseline
            Return img
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control129() As LiteralControl
            Return New LiteralControl("&nbsp;Whats New</td>" & vbCrLf & Space(44) & "<td style=""text-align: center;"">" & vbCrLf & Space(48))
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control130() As LiteralControl
            Return New LiteralControl("Set Permissions")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLinkButton35() As LinkButton
            Dim btn As New LinkButton()
            Me.LinkButton35 = btn
            btn.ApplyStyleSheetSkin(Me)
            btn.ID = "LinkButton35"
            btn.CssClass = "stLink"
            btn.CausesValidation = False
            CType(btn, IParserAccessor).AddParsedSubObject(__BuildControl__control130())
            Return btn
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control131() As LiteralControl
            Return New LiteralControl(vbCrLf &
                Space(44) & "</td>" & vbCrLf &
                Space(40) & "</tr>" & vbCrLf &
                Space(36) & "</table>" & vbCrLf &
                Space(32) & "</td>" & vbCrLf &
                Space(28) & "</tr>" & vbCrLf &
                Space(24) & "</table>" & vbCrLf &
                Space(20) & "</div>" & vbCrLf &
                Space(16) & "</div>" & vbCrLf &
                Space(12))
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlMainPanel() As Telerik.Web.UI.RadAjaxPanel
            Dim panel As New Telerik.Web.UI.RadAjaxPanel()
            Me.MainPanel = panel
            CType(panel, Control).ApplyStyleSheetSkin(Me)
            CType(panel, Control).ID = "MainPanel"
            CType(panel, WebControl).Width = New Unit(100.0, UnitType.Percentage)
            CType(panel, WebControl).Height = New Unit(100.0, UnitType.Percentage)
            CType(panel, WebControl).CssClass = "mainPanel"
            CType(panel, IAttributeAccessor).SetAttribute("Style", "overflow: auto;")
            Dim parser As IParserAccessor = panel
            parser.AddParsedSubObject(__BuildControl__control10())
            parser.AddParsedSubObject(__BuildControlImage2())
            parser.AddParsedSubObject(__BuildControl__control11())
            parser.AddParsedSubObject(__BuildControlDisableMenusWithNoAccess())
            parser.AddParsedSubObject(__BuildControl__control15())
            parser.AddParsedSubObject(__BuildControlImage38())
            parser.AddParsedSubObject(__BuildControl__control16())
            parser.AddParsedSubObject(__BuildControlImage32())
            parser.AddParsedSubObject(__BuildControl__control17())
            parser.AddParsedSubObject(__BuildControlImage5())
            parser.AddParsedSubObject(__BuildControl__control18())
            parser.AddParsedSubObject(__BuildControlLinkButton1())
            parser.AddParsedSubObject(__BuildControl__control20())
            parser.AddParsedSubObject(__BuildControlImage6())
            parser.AddParsedSubObject(__BuildControl__control21())
            parser.AddParsedSubObject(__BuildControlLinkButton2())
            parser.AddParsedSubObject(__BuildControl__control23())
            parser.AddParsedSubObject(__BuildControlImage7())
            parser.AddParsedSubObject(__BuildControl__control24())
            parser.AddParsedSubObject(__BuildControlLinkButton3())
            parser.AddParsedSubObject(__BuildControl__control26())
            parser.AddParsedSubObject(__BuildControlImage8())
            parser.AddParsedSubObject(__BuildControl__control27())
            parser.AddParsedSubObject(__BuildControlLinkButton4())
            parser.AddParsedSubObject(__BuildControl__control29())
            parser.AddParsedSubObject(__BuildControlImage9())
            parser.AddParsedSubObject(__BuildControl__control30())
            parser.AddParsedSubObject(__BuildControlLinkButton5())
            parser.AddParsedSubObject(__BuildControl__control32())
            parser.AddParsedSubObject(__BuildControlImage10())
            parser.AddParsedSubObject(__BuildControl__control33())
            parser.AddParsedSubObject(__BuildControlLinkButton6())
            parser.AddParsedSubObject(__BuildControl__control35())
            parser.AddParsedSubObject(__BuildControlImage11())
            parser.AddParsedSubObject(__BuildControl__control36())
            parser.AddParsedSubObject(__BuildControlLinkButton7())
            parser.AddParsedSubObject(__BuildControl__control38())
            parser.AddParsedSubObject(__BuildControlImage12())
            parser.AddParsedSubObject(__BuildControl__control39())
            parser.AddParsedSubObject(__BuildControlLinkButton8())
            parser.AddParsedSubObject(__BuildControl__control41())
            parser.AddParsedSubObject(__BuildControlImage13())
            parser.AddParsedSubObject(__BuildControl__control42())
            parser.AddParsedSubObject(__BuildControlLinkButton9())
            parser.AddParsedSubObject(__BuildControl__control44())
            parser.AddParsedSubObject(__BuildControlImage33())
            parser.AddParsedSubObject(__BuildControl__control45())
            parser.AddParsedSubObject(__BuildControlLinkButton26())
            parser.AddParsedSubObject(__BuildControl__control47())
            parser.AddParsedSubObject(__BuildControlImage1())
            parser.AddParsedSubObject(__BuildControl__control48())
            parser.AddParsedSubObject(__BuildControlLinkButton10())
            parser.AddParsedSubObject(__BuildControl__control50())
            parser.AddParsedSubObject(__BuildControlImage3())
            parser.AddParsedSubObject(__BuildControl__control51())
            parser.AddParsedSubObject(__BuildControlLinkButton11())
            parser.AddParsedSubObject(__BuildControl__control53())
            parser.AddParsedSubObject(__BuildControlImage17())
            parser.AddParsedSubObject(__BuildControl__control54())
            parser.AddParsedSubObject(__BuildControlLinkButton12())
            parser.AddParsedSubObject(__BuildControl__control56())
            parser.AddParsedSubObject(__BuildControlImage34())
            parser.AddParsedSubObject(__BuildControl__control57())
            parser.AddParsedSubObject(__BuildControlLinkButton25())
            parser.AddParsedSubObject(__BuildControl__control59())
            parser.AddParsedSubObject(__BuildControlImage4())
            parser.AddParsedSubObject(__BuildControl__control60())
            parser.AddParsedSubObject(__BuildControlLinkButton13())
            parser.AddParsedSubObject(__BuildControl__control62())
            parser.AddParsedSubObject(__BuildControlImage21())
            parser.AddParsedSubObject(__BuildControl__control63())
            parser.AddParsedSubObject(__BuildControlLinkButton14())
            parser.AddParsedSubObject(__BuildControl__control65())
            parser.AddParsedSubObject(__BuildControlImage18())
            parser.AddParsedSubObject(__BuildControl__control66())
            parser.AddParsedSubObject(__BuildControlLinkButton22())
            parser.AddParsedSubObject(__BuildControl__control68())
            parser.AddParsedSubObject(__BuildControlImage41())
            parser.AddParsedSubObject(__BuildControl__control69())
            parser.AddParsedSubObject(__BuildControlLinkButton38())
            parser.AddParsedSubObject(__BuildControl__control71())
            parser.AddParsedSubObject(__BuildControlImage22())
            parser.AddParsedSubObject(__BuildControl__control72())
            parser.AddParsedSubObject(__BuildControlLinkButton15())
            parser.AddParsedSubObject(__BuildControl__control74())
            parser.AddParsedSubObject(__BuildControlImage16())
            parser.AddParsedSubObject(__BuildControl__control75())
            parser.AddParsedSubObject(__BuildControlLinkButton21())
            parser.AddParsedSubObject(__BuildControl__control77())
            parser.AddParsedSubObject(__BuildControlImage35())
            parser.AddParsedSubObject(__BuildControl__control78())
            parser.AddParsedSubObject(__BuildControlLinkButton27())
            parser.AddParsedSubObject(__BuildControl__control80())
            parser.AddParsedSubObject(__BuildControlImage23())
            parser.AddParsedSubObject(__BuildControl__control81())
            parser.AddParsedSubObject(__BuildControlLinkButton16())
            parser.AddParsedSubObject(__BuildControl__control83())
            parser.AddParsedSubObject(__BuildControlImage24())
            parser.AddParsedSubObject(__BuildControl__control84())
            parser.AddParsedSubObject(__BuildControlLinkButton17())
            parser.AddParsedSubObject(__BuildControl__control86())
            parser.AddParsedSubObject(__BuildControlImage25())
            parser.AddParsedSubObject(__BuildControl__control87())
            parser.AddParsedSubObject(__BuildControlLinkButton18())
            parser.AddParsedSubObject(__BuildControl__control89())
            parser.AddParsedSubObject(__BuildControlImage36())
            parser.AddParsedSubObject(__BuildControl__control90())
            parser.AddParsedSubObject(__BuildControlLinkButton28())
            parser.AddParsedSubObject(__BuildControl__control92())
            parser.AddParsedSubObject(__BuildControlImage26())
            parser.AddParsedSubObject(__BuildControl__control93())
            parser.AddParsedSubObject(__BuildControlLinkButton30())
            parser.AddParsedSubObject(__BuildControl__control95())
            parser.AddParsedSubObject(__BuildControlImage19())
            parser.AddParsedSubObject(__BuildControl__control96())
            parser.AddParsedSubObject(__BuildControlLinkButton23())
            parser.AddParsedSubObject(__BuildControl__control98())
            parser.AddParsedSubObject(__BuildControlImage20())
            parser.AddParsedSubObject(__BuildControl__control99())
            parser.AddParsedSubObject(__BuildControlLinkButton24())
            parser.AddParsedSubObject(__BuildControl__control101())
            parser.AddParsedSubObject(__BuildControlImage37())
            parser.AddParsedSubObject(__BuildControl__control102())
            parser.AddParsedSubObject(__BuildControlLinkButton29())
            parser.AddParsedSubObject(__BuildControl__control104())
            parser.AddParsedSubObject(__BuildControlImage39())
            parser.AddParsedSubObject(__BuildControl__control105())
            parser.AddParsedSubObject(__BuildControlLinkButton36())
            parser.AddParsedSubObject(__BuildControl__control107())
            parser.AddParsedSubObject(__BuildControlImage28())
            parser.AddParsedSubObject(__BuildControl__control108())
            parser.AddParsedSubObject(__BuildControlLinkButton32())
            parser.AddParsedSubObject(__BuildControl__control110())
            parser.AddParsedSubObject(__BuildControlImage29())
            parser.AddParsedSubObject(__BuildControl__control111())
            parser.AddParsedSubObject(__BuildControlLinkButton33())
            parser.AddParsedSubObject(__BuildControl__control113())
            parser.AddParsedSubObject(__BuildControlImage30())
            parser.AddParsedSubObject(__BuildControl__control114())
            parser.AddParsedSubObject(__BuildControlLinkButton34())
            parser.AddParsedSubObject(__BuildControl__control116())
            parser.AddParsedSubObject(__BuildControlImage40())
            parser.AddParsedSubObject(__BuildControl__control117())
            parser.AddParsedSubObject(__BuildControlLinkButton37())
            parser.AddParsedSubObject(__BuildControl__control119())
            parser.AddParsedSubObject(__BuildControlImage14())
            parser.AddParsedSubObject(__BuildControl__control120())
            parser.AddParsedSubObject(__BuildControlLinkButton19())
            parser.AddParsedSubObject(__BuildControl__control122())
            parser.AddParsedSubObject(__BuildControlImage27())
            parser.AddParsedSubObject(__BuildControl__control123())
            parser.AddParsedSubObject(__BuildControlLinkButton31())
            parser.AddParsedSubObject(__BuildControl__control125())
            parser.AddParsedSubObject(__BuildControlImage15())
            parser.AddParsedSubObject(__BuildControl__control126())
            parser.AddParsedSubObject(__BuildControlLinkButton20())
            parser.AddParsedSubObject(__BuildControl__control128())
            parser.AddParsedSubObject(__BuildControlImage31())
            parser.AddParsedSubObject(__BuildControl__control129())
            parser.AddParsedSubObject(__BuildControlLinkButton35())
            parser.AddParsedSubObject(__BuildControl__control131())
            Return panel
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control132() As LiteralControl
            Return New LiteralControl(vbCrLf & Space(8) & "</div>" & vbCrLf & Space(4))
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlform1() As HtmlForm
            Dim form As New HtmlForm()
            Me.form1 = form
            form.ID = "form1"
            Dim parser As IParserAccessor = form
            parser.AddParsedSubObject(__BuildControl__control7())
            parser.AddParsedSubObject(__BuildControlRadScriptManager1())
            parser.AddParsedSubObject(__BuildControl__control8())
            parser.AddParsedSubObject(__BuildControlRadAjaxManager1())
            parser.AddParsedSubObject(__BuildControl__control9())
            parser.AddParsedSubObject(__BuildControlMainPanel())
            parser.AddParsedSubObject(__BuildControl__control132())
            Return form
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control133() As LiteralControl
            Return New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf & vbCrLf)
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal ctrl As admin_systemsettings_menuaccess_aspx)
            ctrl.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
            InitializeCulture()
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(__BuildControl__control2())
            parser.AddParsedSubObject(__BuildControlHead1())
            parser.AddParsedSubObject(__BuildControl__control6())
            parser.AddParsedSubObject(__BuildControlform1())
            parser.AddParsedSubObject(__BuildControl__control133())
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            __BuildControlTree(Me)
            Me.AddWrappedFileDependencies(__fileDependencies)
            Me.Request.ValidateInput()
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            Return 483132114
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
