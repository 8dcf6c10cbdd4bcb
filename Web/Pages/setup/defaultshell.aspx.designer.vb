Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports Telerik.Web.UI

Namespace ASP
Public Class setup_defaultshell_aspx
    Inherits Global.setup_defaultshell

    Private Shared initialized As Boolean
    Private Shared stringResource As Object
    Private Shared fileDependencies As Object

    Public Sub New()
        Me.AppRelativeVirtualPath = "~/setup/defaultshell.aspx"
        If Not initialized Then
            stringResource = Me.ReadStringResource()
            Dim dependencies(1) As String
            dependencies(0) = "~/setup/defaultshell.aspx"
            dependencies(1) = "~/setup/defaultshell.aspx.vb"
            fileDependencies = GetWrappedFileDependencies(dependencies)
            initialized = True
        End If
        Server.ScriptTimeout = 30000000
    End Sub

    Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
        Get
            Return False
        End Get
    End Property

    Private Function BuildStyleSheetLink() As HtmlLink
        Dim link As New HtmlLink()
        link.Href = "~/App_Themes/stylesheet-7721.css"
        CType(link, IAttributeAccessor).SetAttribute("rel", "stylesheet")
        CType(link, IAttributeAccessor).SetAttribute("type", "text/css")
        Return link
    End Function

    Private Function BuildTitle() As HtmlTitle
        Dim title As New HtmlTitle()
        Dim parser As IParserAccessor = title
        parser.AddParsedSubObject(New LiteralControl("Passwordstate"))
        Return title
    End Function

    Private Function BuildControlLitHead() As System.Web.UI.WebControls.Literal
        Dim ctrl As New System.Web.UI.WebControls.Literal()
        litHead = ctrl
        ctrl.ID = "litHead"
        Return ctrl
    End Function

    Private Function BuildControlRadCodeBlock3() As RadCodeBlock
        Dim block As New RadCodeBlock()
        RadCodeBlock3 = block
        block.ID = "RadCodeBlock3"
        block.SetRenderMethodDelegate(New RenderMethod(AddressOf RenderRadCodeBlock3))
        Return block
    End Function

    Private Sub RenderRadCodeBlock3(writer As HtmlTextWriter, parameterContainer As System.Web.UI.Control)
        writer.Write(vbCrLf & "<script type=""text/javascript"" language=""javascript"">" & vbCrLf & vbCrLf & "    function pageLoad() {" & vbCrLf & vbCrLf & "        var SetupStage = '")
        writer.Write(Session("SetupStage").ToString())
        Me.WriteUTF8ResourceString(writer, 0, 861, True)
        If Session("FormsBasedAuthentication") = True Then
            writer.Write(vbCrLf & "                    setContentPaneUrl('Create Admin Account', '/setup/createadminaccountforms.aspx');" & vbCrLf & "                ")
        Else
            writer.Write(vbCrLf & "                    setContentPaneUrl('Create Admin Account', '/setup/createadminaccount.aspx');" & vbCrLf & "                ")
        End If
        writer.Write(vbCrLf & "                break" & vbCrLf & vbCrLf & "            case 'Setup Complete':" & vbCrLf & "                setContentPaneUrl('Setup Complete', '/setup/setupcomplete.aspx');" & vbCrLf & "                break" & vbCrLf & "        }" & vbCrLf & "    }" & vbCrLf & vbCrLf & vbCrLf & "    function goNav(nodeValue) {" & vbCrLf & "        var splitter = $find(""")
        writer.Write(RadSplitter1.ClientID)
        writer.Write(""");" & vbCrLf & "        var navigationPane = splitter.getPaneById('")
        writer.Write(navigationPane.ClientID)
        Me.WriteUTF8ResourceString(writer, 861, 277, True)
        writer.Write(RadSplitter1.ClientID)
        writer.Write(""");" & vbCrLf & "        var navigationPane = splitter.getPaneById(""")
        writer.Write(navigationPane.ClientID)
        Me.WriteUTF8ResourceString(writer, 1138, 302, True)
        writer.Write(contentPane.ClientID)
        writer.Write(""");" & vbCrLf & "        parent.document.getElementById('ContentTitle').innerHTML = panelTitle;" & vbCrLf & "        contentPane.set_contentUrl(url);" & vbCrLf & "    }" & vbCrLf & vbCrLf & "     function WindowCloseEvent() {" & vbCrLf & "        var contentPane = $find(""")
        writer.Write(contentPane.ClientID)
        writer.Write(""");" & vbCrLf & "        var iframe = contentPane.getExtContentElement();" & vbCrLf & "        var contentWindow = iframe.contentWindow;" & vbCrLf & "        contentWindow.WindowCloseEvent();" & vbCrLf & "    }" & vbCrLf & "   </script>" & vbCrLf)
    End Sub

    Private Function BuildControlHead1() As HtmlHead
        Dim head As New HtmlHead("head")
        Head1 = head
        head.ID = "Head1"
        Dim parser As IParserAccessor = head
        parser.AddParsedSubObject(BuildStyleSheetLink())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<script src=""/App_JScript/jquery-1.9.1.min.js""></script>" & vbCrLf & "    "))
        parser.AddParsedSubObject(BuildTitle())
        parser.AddParsedSubObject(BuildControlLitHead())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "     <style type=""text/css"">" & vbCrLf & "     html, body, form " & vbCrLf & "        {" & vbCrLf & vbTab & "        height:100%;" & vbCrLf & vbTab & "        margin:0;" & vbCrLf & vbTab & "        padding:0;" & vbCrLf & vbTab & "        overflow:hidden;" & vbCrLf & "        }" & vbCrLf & "     </style>" & vbCrLf))
        parser.AddParsedSubObject(BuildControlRadCodeBlock3())
        Return head
    End Function

    Private Function BuildControlRadScriptManager1() As RadScriptManager
        Dim manager As New RadScriptManager()
        RadScriptManager1 = manager
        manager.ID = "RadScriptManager1"
        Return manager
    End Function

    Private Function BuildControlRadAjaxManager1() As RadAjaxManager
        Dim manager As New RadAjaxManager()
        RadAjaxManager1 = manager
        manager.ApplyStyleSheetSkin(Me)
        manager.ID = "RadAjaxManager1"
        CType(manager, IAttributeAccessor).SetAttribute("AsyncPostBackTimeout", "3600")
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "SaveRadSplitterBarButton"
        Dim updated As New AjaxUpdatedControl()
        updated.ControlID = "AjaxLoadingPanel1"
        setting.UpdatedControls.Add(updated)
        manager.AjaxSettings.Add(setting)
        Return manager
    End Function

    Private Function BuildControlNavigationPane() As RadPane
        Dim pane As New RadPane()
        navigationPane = pane
        pane.ApplyStyleSheetSkin(Me)
        pane.ID = "navigationPane"
        pane.Width = New System.Web.UI.WebControls.Unit(210.0, System.Web.UI.WebControls.UnitType.Pixel)
        pane.MinWidth = 210
        pane.Height = New System.Web.UI.WebControls.Unit(100.0, System.Web.UI.WebControls.UnitType.Percentage)
        CType(pane, IAttributeAccessor).SetAttribute("BorderSize", "0")
        pane.BorderStyle = System.Web.UI.WebControls.BorderStyle.None
        pane.ContentUrl = "/setup/navigation/default.aspx"
        Return pane
    End Function

    Private Function BuildControlRadSplitbar1() As RadSplitBar
        Dim bar As New RadSplitBar()
        RadSplitbar1 = bar
        bar.ApplyStyleSheetSkin(Me)
        bar.ID = "RadSplitbar1"
        bar.CollapseMode = CType(2, SplitBarCollapseMode)
        Return bar
    End Function

    Private Function BuildControlContentPane() As RadPane
        Dim pane As New RadPane()
        contentPane = pane
        pane.ApplyStyleSheetSkin(Me)
        pane.ID = "contentPane"
        pane.Width = New System.Web.UI.WebControls.Unit(100.0, System.Web.UI.WebControls.UnitType.Percentage)
        pane.Height = New System.Web.UI.WebControls.Unit(100.0, System.Web.UI.WebControls.UnitType.Percentage)
        pane.Scrolling = CType(1, SplitterPaneScrolling)
        Return pane
    End Function

    Private Function BuildControlRadSplitter1() As RadSplitter
        Dim splitter As New RadSplitter()
        RadSplitter1 = splitter
        splitter.ApplyStyleSheetSkin(Me)
        splitter.ID = "RadSplitter1"
        splitter.Width = New System.Web.UI.WebControls.Unit(100.0, System.Web.UI.WebControls.UnitType.Percentage)
        splitter.Height = New System.Web.UI.WebControls.Unit(100.0, System.Web.UI.WebControls.UnitType.Percentage)
        splitter.ResizeMode = CType(3, SplitterResizeMode)
        splitter.Skin = "Metro"
        splitter.BorderSize = 0
        splitter.BorderStyle = System.Web.UI.WebControls.BorderStyle.None
        splitter.PanesBorderSize = 0
        splitter.VisibleDuringInit = False
        Dim parser As IParserAccessor = splitter
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        parser.AddParsedSubObject(BuildControlNavigationPane())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        parser.AddParsedSubObject(BuildControlRadSplitbar1())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        parser.AddParsedSubObject(BuildControlContentPane())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        Return splitter
    End Function

    Private Function BuildControlForm1() As HtmlForm
        Dim form As New HtmlForm()
        form1 = form
        form.ID = "form1"
        Dim parser As IParserAccessor = form
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    " & vbCrLf & "        "))
        parser.AddParsedSubObject(BuildControlRadScriptManager1())
        parser.AddParsedSubObject(New LiteralControl("    " & vbCrLf & "        "))
        parser.AddParsedSubObject(BuildControlRadAjaxManager1())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "        "))
        parser.AddParsedSubObject(BuildControlRadSplitter1())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        Return form
    End Function

    Private Sub BuildControlTree(page As setup_defaultshell_aspx)
        page.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
        InitializeCulture()
        Dim parser As IParserAccessor = page
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
        parser.AddParsedSubObject(BuildControlHead1())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<body>" & vbCrLf & "    "))
        parser.AddParsedSubObject(BuildControlForm1())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>"))
    End Sub

    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(stringResource, 0)
        BuildControlTree(Me)
        AddWrappedFileDependencies(fileDependencies)
        Request.ValidateInput()
    End Sub

    Public Overrides Function GetTypeHashCode() As Integer
        Return -2086848850
    End Function

    Public Overrides Sub ProcessRequest(context As System.Web.HttpContext)
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace
