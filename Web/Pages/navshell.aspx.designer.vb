Option Explicit On

Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports Telerik.Web.UI

Namespace ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()> _
Public Class navshell_aspx
    Inherits Global.navshell

    Private Shared __initialized As Boolean

    Private Shared __stringResource As Object

    Private Shared __fileDependencies As Object

    Private Shared __PageInspector_SetTraceDataMethod As System.Reflection.MethodInfo = __PageInspector_LoadHelper("SetTraceData")

    Private Shared __PageInspector_BeginRenderTracingMethod As System.Reflection.MethodInfo = __PageInspector_LoadHelper("BeginRenderTracing")

    Private Shared __PageInspector_EndRenderTracingMethod As System.Reflection.MethodInfo = __PageInspector_LoadHelper("EndRenderTracing")

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/navshell.aspx"
        If (navshell_aspx.__initialized = False) Then
            navshell_aspx.__stringResource = Me.ReadStringResource()
            Dim dependencies() As String = New String(1) {}
            dependencies(0) = "~/navshell.aspx"
            dependencies(1) = "~/navshell.aspx.vb"
            navshell_aspx.__fileDependencies = Me.GetWrappedFileDependencies(dependencies)
            navshell_aspx.__initialized = True
        End If
        Me.Server.ScriptTimeout = 30000000
    End Sub

    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            Return False
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control2() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html PUBLIC ""-//W3C//DTD XHTML 1.0 Transitional//EN"" ""http://www.w3.org/TR/xhtml1/DTD/xhtml1-transitional.dtd"">" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 189, 174, True})
        Return __ctrl
    End Function

    Private Shared Function __PageInspector_LoadHelper(ByVal helperName As String) As System.Reflection.MethodInfo
        Dim helperType As System.Type = System.Type.GetType("Microsoft.VisualStudio.Web.PageInspector.Runtime.WebForms.TraceHelpers, Microsoft.VisualStudio.Web.PageInspector.Tracing, Version=14.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", False, False)
        If helperType IsNot Nothing Then
            Return helperType.GetMethod(helperName)
        End If
        Return Nothing
    End Function

    Private Sub __PageInspector_SetTraceData(ByVal parameters() As Object)
        If __PageInspector_SetTraceDataMethod IsNot Nothing Then
            __PageInspector_SetTraceDataMethod.Invoke(Nothing, parameters)
        End If
    End Sub

    Private Sub __PageInspector_BeginRenderTracing(ByVal parameters() As Object)
        If __PageInspector_BeginRenderTracingMethod IsNot Nothing Then
            __PageInspector_BeginRenderTracingMethod.Invoke(Nothing, parameters)
        End If
    End Sub

    Private Sub __PageInspector_EndRenderTracing(ByVal parameters() As Object)
        If __PageInspector_EndRenderTracingMethod IsNot Nothing Then
            __PageInspector_EndRenderTracingMethod.Invoke(Nothing, parameters)
        End If
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control4() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "<script src=""/App_JScript/jquery-1.9.1.min.js"" type=""text/javascript""></script>" & vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 384, 87, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control5() As HtmlTitle
        Dim __ctrl As HtmlTitle = New HtmlTitle()
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 471, 15, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControllitHead() As System.Web.UI.WebControls.Literal
        Dim __ctrl As System.Web.UI.WebControls.Literal = New System.Web.UI.WebControls.Literal()
        Me.litHead = __ctrl
        __ctrl.ID = "litHead"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 488, 43, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control6() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "    <style type=""text/css"">" & vbCrLf & "    html, body, form " & vbCrLf & "    {" & vbCrLf & vbTab & "    height:100%;" & vbCrLf & vbTab & "    margin:0;" & vbCrLf & vbTab & "    padding:0;" & vbCrLf & vbTab & "    overflow:hidden;" & vbCrLf & "    }" & vbCrLf & "</style>" & vbCrLf)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 531, 153, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control3() As HtmlHead
        Dim __ctrl As HtmlHead = New HtmlHead("head")
        Dim __ctrl1 As LiteralControl = Me.__BuildControl__control4()
        Dim __ctrl2 As HtmlTitle
        Dim __ctrl3 As System.Web.UI.WebControls.Literal
        Dim __ctrl4 As LiteralControl
        Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        __ctrl2 = Me.__BuildControl__control5()
        __parser.AddParsedSubObject(__ctrl2)
        __ctrl3 = Me.__BuildControllitHead()
        __parser.AddParsedSubObject(__ctrl3)
        __ctrl4 = Me.__BuildControl__control6()
        __parser.AddParsedSubObject(__ctrl4)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 363, 328, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control7() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "<body>" & vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 691, 14, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRadScriptManager1() As RadScriptManager
        Dim __ctrl As RadScriptManager = New RadScriptManager()
        Me.RadScriptManager1 = __ctrl
        __ctrl.ID = "RadScriptManager1"
        __ctrl.AsyncPostBackTimeout = 3600
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 747, 119, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRadAjaxManager1() As RadAjaxManager
        Dim __ctrl As RadAjaxManager = New RadAjaxManager()
        Me.RadAjaxManager1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RadAjaxManager1"
        CType(__ctrl, IAttributeAccessor).SetAttribute("AsyncPostBackTimeout", "3600")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 876, 168, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control8() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & vbTab & vbTab)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 10612, 4, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control9() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & vbTab & vbTab & vbTab & "<!-- Navigation Content -->" & vbCrLf & vbTab & vbTab)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 10709, 36, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControltopLeftPane() As RadPane
        Dim __ctrl As RadPane = New RadPane()
        Me.topLeftPane = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "topLeftPane"
        Dim __ctrl1 As LiteralControl
        Dim __parser As IParserAccessor
        __ctrl.Width = New System.Web.UI.WebControls.Unit(100.0R, System.Web.UI.WebControls.UnitType.Percentage)
        __ctrl.Height = New System.Web.UI.WebControls.Unit(100.0R, System.Web.UI.WebControls.UnitType.Percentage)
        __ctrl.Scrolling = CType(1, SplitterPaneScrolling)
        __ctrl1 = Me.__BuildControl__control9()
        __parser = CType(__ctrl, IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 10616, 147, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control10() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & vbTab)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 10763, 3, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRadSplitter1() As RadSplitter
        Dim __ctrl As RadSplitter = New RadSplitter()
        Me.RadSplitter1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RadSplitter1"
        __ctrl.BorderStyle = System.Web.UI.WebControls.BorderStyle.None
        __ctrl.PanesBorderSize = 0
        __ctrl.BorderSize = 0
        Dim __ctrl1 As LiteralControl
        Dim __ctrl2 As RadPane
        Dim __ctrl3 As LiteralControl
        Dim __parser As IParserAccessor
        __ctrl.Height = New System.Web.UI.WebControls.Unit(100.0R, System.Web.UI.WebControls.UnitType.Percentage)
        __ctrl.Width = New System.Web.UI.WebControls.Unit(100.0R, System.Web.UI.WebControls.UnitType.Percentage)
        __ctrl.Orientation = System.Web.UI.WebControls.Orientation.Horizontal
        __ctrl.Skin = "Metro"
        __ctrl.VisibleDuringInit = False
        __ctrl1 = Me.__BuildControl__control8()
        __parser = CType(__ctrl, IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        __ctrl2 = Me.__BuildControltopLeftPane()
        __parser.AddParsedSubObject(__ctrl2)
        __ctrl3 = Me.__BuildControl__control10()
        __parser.AddParsedSubObject(__ctrl3)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 10413, 375, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlform1() As HtmlForm
        Dim __ctrl As HtmlForm = New HtmlForm()
        Me.form1 = __ctrl
        __ctrl.ID = "form1"
        Dim __ctrl1 As RadScriptManager = Me.__BuildControlRadScriptManager1()
        Dim __ctrl2 As RadAjaxManager
        Dim __ctrl3 As RadSplitter
        Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        __ctrl2 = Me.__BuildControlRadAjaxManager1()
        __parser.AddParsedSubObject(__ctrl2)
        __ctrl3 = Me.__BuildControlRadSplitter1()
        __parser.AddParsedSubObject(__ctrl3)
        __ctrl.SetRenderMethodDelegate(New RenderMethod(AddressOf Me.__Renderform1))
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 705, 32, False})
        Return __ctrl
    End Function

    Private Sub __Renderform1(ByVal __w As HtmlTextWriter, ByVal parameterContainer As System.Web.UI.Control)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/navshell.aspx", 737, 10, True})
        __w.Write(vbCrLf & "        ")
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        parameterContainer.Controls(0).RenderControl(__w)
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/navshell.aspx", 866, 10, True})
        __w.Write(vbCrLf & "        ")
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        parameterContainer.Controls(1).RenderControl(__w)
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/navshell.aspx", 1044, 106, True})
        __w.Write(vbCrLf & "    <script type=""text/javascript"">" & vbCrLf & "        function pageLoad() {" & vbCrLf & "            var viewPasswordLink = '")
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/navshell.aspx", 1150, 41, False})
        __w.Write(HttpUtility.JavaScriptStringEncode(Request.QueryString("ViewPassword")))
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/navshell.aspx", 1191, 44, True})
        __w.Write("';" & vbCrLf & "            var viewPasswordListLink = '")
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/navshell.aspx", 1235, 45, False})
        __w.Write(HttpUtility.JavaScriptStringEncode(Request.QueryString("ViewPasswordList")))
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/navshell.aspx", 1280, 38, True})
        __w.Write("';" & vbCrLf & "            var viewFolderLink = '")
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/navshell.aspx", 1318, 39, False})
        __w.Write(HttpUtility.JavaScriptStringEncode(Request.QueryString("ViewFolder")))
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/navshell.aspx", 1357, 533, True})
        Me.WriteUTF8ResourceString(__w, 0, 533, True)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/navshell.aspx", 1890, 34, False})
        __w.Write(Session("HP_PasswordListID"))
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/navshell.aspx", 1924, 40, True})
        __w.Write(""";" & vbCrLf & "            var HomePageIsFolder = """)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/navshell.aspx", 1964, 33, False})
        __w.Write(Session("HomePageIsFolder"))
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/navshell.aspx", 1997, 30, True})
        __w.Write(""";" & vbCrLf & "            var MenuID = """)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/navshell.aspx", 2027, 34, False})
        __w.Write(HttpUtility.JavaScriptStringEncode(Request.QueryString("MenuID")))
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/navshell.aspx", 2061, 956, True})
        Me.WriteUTF8ResourceString(__w, 533, 956, True)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/navshell.aspx", 3017, 28, False})
        __w.Write(RadSplitter1.ClientID)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/navshell.aspx", 3045, 644, True})
        Me.WriteUTF8ResourceString(__w, 1489, 644, True)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/navshell.aspx", 3689, 28, False})
        __w.Write(RadSplitter1.ClientID)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/navshell.aspx", 3717, 427, True})
        Me.WriteUTF8ResourceString(__w, 2133, 427, True)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/navshell.aspx", 4144, 28, False})
        __w.Write(RadSplitter1.ClientID)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/navshell.aspx", 4172, 1815, True})
        Me.WriteUTF8ResourceString(__w, 2560, 1816, False)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/navshell.aspx", 5987, 65, False})
        __w.Write(HttpUtility.HtmlEncode(Session("UserID").Replace("\", "¿")))
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/navshell.aspx", 6052, 646, True})
        Me.WriteUTF8ResourceString(__w, 4376, 647, False)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/navshell.aspx", 6698, 38, False})
        __w.Write(HttpUtility.JavaScriptStringEncode(Request.QueryString.ToString()))
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/navshell.aspx", 6736, 307, True})
        Me.WriteUTF8ResourceString(__w, 5023, 307, True)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/navshell.aspx", 7043, 28, False})
        __w.Write(RadSplitter1.ClientID)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/navshell.aspx", 7071, 312, True})
        Me.WriteUTF8ResourceString(__w, 5330, 312, True)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/navshell.aspx", 7383, 38, False})
        __w.Write(HttpUtility.JavaScriptStringEncode(Request.QueryString.ToString()))
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/navshell.aspx", 7421, 316, True})
        Me.WriteUTF8ResourceString(__w, 5642, 316, True)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/navshell.aspx", 7737, 28, False})
        __w.Write(RadSplitter1.ClientID)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/navshell.aspx", 7765, 404, True})
        Me.WriteUTF8ResourceString(__w, 5958, 404, True)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/navshell.aspx", 8169, 28, False})
        __w.Write(RadSplitter1.ClientID)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/navshell.aspx", 8197, 605, True})
        Me.WriteUTF8ResourceString(__w, 6362, 605, True)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/navshell.aspx", 8802, 25, False})
        __w.Write(topLeftPane.ClientID)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/navshell.aspx", 8827, 420, True})
        Me.WriteUTF8ResourceString(__w, 6967, 420, True)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/navshell.aspx", 9247, 25, False})
        __w.Write(topLeftPane.ClientID)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/navshell.aspx", 9272, 507, True})
        Me.WriteUTF8ResourceString(__w, 7387, 507, True)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/navshell.aspx", 9779, 25, False})
        __w.Write(topLeftPane.ClientID)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/navshell.aspx", 9804, 389, True})
        Me.WriteUTF8ResourceString(__w, 7894, 389, True)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/navshell.aspx", 10193, 25, False})
        __w.Write(topLeftPane.ClientID)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/navshell.aspx", 10218, 195, True})
        __w.Write(""");" & vbCrLf & "            var iframe = topLeftPane.getExtContentElement();" & vbCrLf & "            var contentWindow = iframe.contentWindow;" & vbCrLf & "            contentWindow.removeHighlights();" & vbCrLf & "        }" & vbCrLf & "</script>" & vbCrLf & "    ")
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        parameterContainer.Controls(2).RenderControl(__w)
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/navshell.aspx", 10788, 8, True})
        __w.Write(vbCrLf & vbCrLf & "    ")
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/navshell.aspx", 10796, 7, False})
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control11() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 10803, 20, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControlTree(ByVal __ctrl As navshell_aspx)
        __ctrl.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
        Me.InitializeCulture()
        Dim __ctrl1 As LiteralControl = Me.__BuildControl__control2()
        Dim __ctrl2 As HtmlHead
        Dim __ctrl3 As LiteralControl
        Dim __ctrl4 As HtmlForm
        Dim __ctrl5 As LiteralControl
        Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        __ctrl2 = Me.__BuildControl__control3()
        __parser.AddParsedSubObject(__ctrl2)
        __ctrl3 = Me.__BuildControl__control7()
        __parser.AddParsedSubObject(__ctrl3)
        __ctrl4 = Me.__BuildControlform1()
        __parser.AddParsedSubObject(__ctrl4)
        __ctrl5 = Me.__BuildControl__control11()
        __parser.AddParsedSubObject(__ctrl5)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(navshell_aspx.__stringResource, 0)
        Me.__BuildControlTree(Me)
        Me.AddWrappedFileDependencies(navshell_aspx.__fileDependencies)
        Me.Request.ValidateInput()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Overrides Function GetTypeHashCode() As Integer
        Return 1140417630
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace
