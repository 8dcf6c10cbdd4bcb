Option Explicit On


Namespace ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Public Class error_webservernotregistered_aspx
    Inherits Global.error_webservernotregistered

    Private Shared __initialized As Boolean

    Private Shared __stringResource As Object

    Private Shared __fileDependencies As Object

    Private Shared __PageInspector_SetTraceDataMethod As System.Reflection.MethodInfo = __PageInspector_LoadHelper("SetTraceData")

    Private Shared __PageInspector_BeginRenderTracingMethod As System.Reflection.MethodInfo = __PageInspector_LoadHelper("BeginRenderTracing")

    Private Shared __PageInspector_EndRenderTracingMethod As System.Reflection.MethodInfo = __PageInspector_LoadHelper("EndRenderTracing")


    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/error/webservernotregistered.aspx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            Dim dependencies(1) As String
            dependencies(0) = "~/error/webservernotregistered.aspx"
            dependencies(1) = "~/error/webservernotregistered.aspx.vb"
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
    Private Function __BuildControl__control2() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 247, 68, True})
        Return __ctrl
    End Function

    Private Shared Function __PageInspector_LoadHelper(ByVal helperName As String) As System.Reflection.MethodInfo
        Dim helperType As System.Type = System.Type.GetType("Microsoft.VisualStudio.Web.PageInspector.Runtime.WebForms.TraceHelpers, Microsoft.VisualStudio.Web.PageInspector.Tracing, Version=14.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", False, False)
        If helperType IsNot Nothing Then
            Return helperType.GetMethod(helperName)
        End If
        Return Nothing
    End Function

    Private Sub __PageInspector_SetTraceData(ByVal parameters As Object())
        If __PageInspector_SetTraceDataMethod IsNot Nothing Then
            __PageInspector_SetTraceDataMethod.Invoke(Nothing, parameters)
        End If
    End Sub

    Private Sub __PageInspector_BeginRenderTracing(ByVal parameters As Object())
        If __PageInspector_BeginRenderTracingMethod IsNot Nothing Then
            __PageInspector_BeginRenderTracingMethod.Invoke(Nothing, parameters)
        End If
    End Sub

    Private Sub __PageInspector_EndRenderTracing(ByVal parameters As Object())
        If __PageInspector_EndRenderTracingMethod IsNot Nothing Then
            __PageInspector_EndRenderTracingMethod.Invoke(Nothing, parameters)
        End If
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control3() As System.Web.UI.HtmlControls.HtmlLink
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlLink = New System.Web.UI.HtmlControls.HtmlLink()
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("rel", "shortcut icon")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "image/x-icon")
        __ctrl.Href = "~/images/favicon.ico"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 349, 76, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control4() As System.Web.UI.HtmlControls.HtmlLink
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlLink = New System.Web.UI.HtmlControls.HtmlLink()
        __ctrl.Href = "~/App_Themes/stylesheet-7721.css"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("rel", "stylesheet")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text/css")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 427, 81, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control5() As System.Web.UI.HtmlControls.HtmlTitle
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTitle = New System.Web.UI.HtmlControls.HtmlTitle()
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 514, 15, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControllitHead() As System.Web.UI.WebControls.Literal
        Dim __ctrl As System.Web.UI.WebControls.Literal = New System.Web.UI.WebControls.Literal()
        Me.litHead = __ctrl
        __ctrl.ID = "litHead"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 531, 43, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control6() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf &
            "<style type=""text/css"">" & vbCrLf &
            "html, body, form " & vbCrLf &
            "{" & vbCrLf &
            "height:100%;" & vbCrLf &
            "margin:0;" & vbCrLf &
            "padding:0;" & vbCrLf &
            "overflow:hidden;" & vbCrLf &
            "}" & vbCrLf &
            vbCrLf &
            "#wrapper {" & vbCrLf &
            "width: 100%;" & vbCrLf &
            "height: 100%;" & vbCrLf &
            "margin: auto;" & vbCrLf &
            "position: relative;" & vbCrLf &
            "}" & vbCrLf &
            vbCrLf &
            "#header {" & vbCrLf &
            "height: 72px !important;" & vbCrLf &
            "}" & vbCrLf &
            vbCrLf &
            "#headerTable {" & vbCrLf &
            "    height: 36px !important; /* 36 pixels less than #header  */" & vbCrLf &
            "}" & vbCrLf &
            vbCrLf &
            "#content {" & vbCrLf &
            "position:absolute;" & vbCrLf &
            "top: 74px !important;" & vbCrLf &
            "bottom: 40px !important;" & vbCrLf &
            "width:100%;" & vbCrLf &
            "overflow: none;" & vbCrLf &
            "}" & vbCrLf &
            vbCrLf &
            "#footer {" & vbCrLf &
            "height: 40px !important;" & vbCrLf &
            "width:100%;" & vbCrLf &
            "position:absolute;" & vbCrLf &
            "bottom:0;" & vbCrLf &
            "color: #fff;" & vbCrLf &
            "}       " & vbCrLf &
            "</style>" & vbCrLf &
            vbCrLf &
            "<script type=""text/javascript"">" & vbCrLf &
            "    function performRegister() {" & vbCrLf &
            "        window.location.href = document.getElementById('AuthorizedWebServerButton').href; //.click() doesn't work in Firefox and Chrome, so had to replace with this" & vbCrLf &
            "     }" & vbCrLf &
            "</script>" & vbCrLf &
            vbCrLf)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 574, 806, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHead1() As System.Web.UI.HtmlControls.HtmlHead
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlHead = New System.Web.UI.HtmlControls.HtmlHead("head")
        Me.Head1 = __ctrl
        __ctrl.ID = "Head1"
        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlLink = Me.__BuildControl__control3()
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlLink = Me.__BuildControl__control4()
        __parser.AddParsedSubObject(__ctrl2)
        Dim __ctrl3 As System.Web.UI.HtmlControls.HtmlTitle = Me.__BuildControl__control5()
        __parser.AddParsedSubObject(__ctrl3)
        Dim __ctrl4 As System.Web.UI.WebControls.Literal = Me.__BuildControllitHead()
        __parser.AddParsedSubObject(__ctrl4)
        Dim __ctrl5 As System.Web.UI.LiteralControl = Me.__BuildControl__control6()
        __parser.AddParsedSubObject(__ctrl5)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 315, 1072, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control7() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "<body class=""PageBackground"">" & vbCrLf)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 1387, 33, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control8() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 1452, 6, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadScriptManager1() As Global.Telerik.Web.UI.RadScriptManager
        Dim __ctrl As Global.Telerik.Web.UI.RadScriptManager = New Global.Telerik.Web.UI.RadScriptManager()
        Me.RadScriptManager1 = __ctrl
        __ctrl.ID = "RadScriptManager1"
        __ctrl.AsyncPostBackTimeout = 3600
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 1458, 119, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control9() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "      ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 1577, 8, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadAjaxManager1() As Global.Telerik.Web.UI.RadAjaxManager
        Dim __ctrl As Global.Telerik.Web.UI.RadAjaxManager = New Global.Telerik.Web.UI.RadAjaxManager()
        Me.RadAjaxManager1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RadAjaxManager1"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("AsyncPostBackTimeout", "3600")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 1585, 168, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control10() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 1753, 6, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPasswordstateLogo() As System.Web.UI.HtmlControls.HtmlImage
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlImage = New System.Web.UI.HtmlControls.HtmlImage()
        Me.PasswordstateLogo = __ctrl
        __ctrl.ID = "PasswordstateLogo"
        __ctrl.Src = "/images/logos/passwordstate_logo.png"
        __ctrl.Alt = "Passwordstate Home Page"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "float: left; border-style: none; margin-left: -3px; padding-right: 10px;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 2254, 199, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlImage2() As System.Web.UI.WebControls.Image
        Dim __ctrl As System.Web.UI.WebControls.Image = New System.Web.UI.WebControls.Image()
        Me.Image2 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Image2"
        __ctrl.ImageUrl = "~/images/black-error-16.png"
        __ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.Baseline
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 3039, 101, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPassword() As System.Web.UI.WebControls.TextBox
        Dim __ctrl As System.Web.UI.WebControls.TextBox = New System.Web.UI.WebControls.TextBox()
        Me.Password = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Password"
        __ctrl.Width = New System.Web.UI.WebControls.Unit(283.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.MaxLength = 100
        __ctrl.TextMode = System.Web.UI.WebControls.TextBoxMode.Password
        __ctrl.AutoCompleteType = System.Web.UI.WebControls.AutoCompleteType.Disabled
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("autocomplete", "off")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("onkeydown", "if (event.keyCode == 13) { performRegister(); return false; }")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 4076, 227, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAuthorizedWebServerButton() As System.Web.UI.WebControls.LinkButton
        Dim __ctrl As System.Web.UI.WebControls.LinkButton = New System.Web.UI.WebControls.LinkButton()
        Me.AuthorizedWebServerButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "AuthorizedWebServerButton"
        __ctrl.CssClass = "stLink2"
        __ctrl.Text = "Authorized Web Server"
        __ctrl.CausesValidation = False
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 4332, 152, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control11() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf &
            "                        You AppSettings section is encrypted in the web.config file. Please follow the instructions below to decrypt this configuration section, and then refresh your browser so you can continue." & vbCrLf &
            "                        <br /><br /><br /><br />" & vbCrLf &
            "                    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 4641, 285, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAppSettingsEncryptionAlert() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("span")
        Me.AppSettingsEncryptionAlert = __ctrl
        __ctrl.ID = "AppSettingsEncryptionAlert"
        __ctrl.Visible = False
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "color: red;")
        Dim __ctrl1 As System.Web.UI.LiteralControl = Me.__BuildControl__control11()
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl1)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 4552, 381, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadCodeBlock1() As Global.Telerik.Web.UI.RadCodeBlock
        Dim __ctrl As Global.Telerik.Web.UI.RadCodeBlock = New Global.Telerik.Web.UI.RadCodeBlock()
        Me.RadCodeBlock1 = __ctrl
        __ctrl.ID = "RadCodeBlock1"
        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlImage = Me.__BuildControlPasswordstateLogo()
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As System.Web.UI.WebControls.Image = Me.__BuildControlImage2()
        __parser.AddParsedSubObject(__ctrl2)
        Dim __ctrl3 As System.Web.UI.WebControls.TextBox = Me.__BuildControlPassword()
        __parser.AddParsedSubObject(__ctrl3)
        Dim __ctrl4 As System.Web.UI.WebControls.LinkButton = Me.__BuildControlAuthorizedWebServerButton()
        __parser.AddParsedSubObject(__ctrl4)
        Dim __ctrl5 As System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlAppSettingsEncryptionAlert()
        __parser.AddParsedSubObject(__ctrl5)
        __ctrl.SetRenderMethodDelegate(New System.Web.UI.RenderMethod(AddressOf Me.__RenderRadCodeBlock1))
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 1759, 4975, False})
        Return __ctrl
    End Function

    Private Sub __RenderRadCodeBlock1(ByVal __w As System.Web.UI.HtmlTextWriter, ByVal parameterContainer As System.Web.UI.Control)
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/error/webservernotregistered.aspx", 1815, 439, True})
        Me.WriteUTF8ResourceString(__w, 0, 439, True)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        parameterContainer.Controls(0).RenderControl(__w)
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/error/webservernotregistered.aspx", 2453, 586, True})
        Me.WriteUTF8ResourceString(__w, 439, 586, True)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        parameterContainer.Controls(1).RenderControl(__w)
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/error/webservernotregistered.aspx", 3140, 176, True})
        __w.Write("&nbsp;Web Server Not Registered</div> " & vbCrLf &
            "                    <div class=""line"" style=""width: 280px;""></div>" & vbCrLf &
            "                    It appears the web server of host name <strong>'")
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/error/webservernotregistered.aspx", 3316, 61, False})
        __w.Write(System.Web.HttpUtility.HtmlEncode(Request.QueryString("HostName")))
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/error/webservernotregistered.aspx", 3377, 129, True})
        __w.Write("'</strong> has not been successfully registered in Passwordstate as an 'Authorized Web Server'.<br /><br />" & vbCrLf &
            "                    ")
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/error/webservernotregistered.aspx", 3506, 42, False})
        If Session("PassiveNode") = True Then
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/error/webservernotregistered.aspx", 3548, 297, True})
            Me.WriteUTF8ResourceString(__w, 1025, 297, True)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/error/webservernotregistered.aspx", 3845, 9, False})
        Else
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/error/webservernotregistered.aspx", 3854, 222, True})
            __w.Write(vbCrLf & vbCrLf &
                "                     To resolve this issue, please enter your Emergency Access password below and click on the 'Authorized Web Server' button below.<br /><br /><br />" & vbCrLf & vbCrLf &
                "                     Emergency Access Password: ")
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            parameterContainer.Controls(2).RenderControl(__w)
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/error/webservernotregistered.aspx", 4303, 29, True})
            __w.Write("&nbsp;" & vbCrLf & "                     ")
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            parameterContainer.Controls(3).RenderControl(__w)
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/error/webservernotregistered.aspx", 4484, 68, True})
            __w.Write(vbCrLf & "                    <br /><br /><br /><br />" & vbCrLf & "                    ")
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            parameterContainer.Controls(4).RenderControl(__w)
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/error/webservernotregistered.aspx", 4933, 1624, True})
            Me.WriteUTF8ResourceString(__w, 1322, 1624, True)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/error/webservernotregistered.aspx", 6557, 12, False})
        End If
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/error/webservernotregistered.aspx", 6569, 142, True})
        __w.Write(vbCrLf &
            "                    " & vbCrLf &
            vbCrLf &
            "                    <br /><br /><br />" & vbCrLf &
            "                </div>" & vbCrLf &
            "            </div>" & vbCrLf &
            "        </div>" & vbCrLf &
            "    </div>" & vbCrLf &
            "    ")
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control12() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 6734, 2, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlform1() As System.Web.UI.HtmlControls.HtmlForm
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlForm = New System.Web.UI.HtmlControls.HtmlForm()
        Me.form1 = __ctrl
        __ctrl.ID = "form1"
        Dim __ctrl1 As System.Web.UI.LiteralControl = Me.__BuildControl__control8()
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As Global.Telerik.Web.UI.RadScriptManager = Me.__BuildControlRadScriptManager1()
        __parser.AddParsedSubObject(__ctrl2)
        Dim __ctrl3 As System.Web.UI.LiteralControl = Me.__BuildControl__control9()
        __parser.AddParsedSubObject(__ctrl3)
        Dim __ctrl4 As Global.Telerik.Web.UI.RadAjaxManager = Me.__BuildControlRadAjaxManager1()
        __parser.AddParsedSubObject(__ctrl4)
        Dim __ctrl5 As System.Web.UI.LiteralControl = Me.__BuildControl__control10()
        __parser.AddParsedSubObject(__ctrl5)
        Dim __ctrl6 As Global.Telerik.Web.UI.RadCodeBlock = Me.__BuildControlRadCodeBlock1()
        __parser.AddParsedSubObject(__ctrl6)
        Dim __ctrl7 As System.Web.UI.LiteralControl = Me.__BuildControl__control12()
        __parser.AddParsedSubObject(__ctrl7)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 1420, 5323, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control13() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl("            " & vbCrLf & "</body>" & vbCrLf & "</html>")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 6743, 30, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As error_webservernotregistered_aspx)
        __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
        Me.InitializeCulture()
        Dim __ctrl1 As System.Web.UI.LiteralControl = Me.__BuildControl__control2()
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlHead = Me.__BuildControlHead1()
        __parser.AddParsedSubObject(__ctrl2)
        Dim __ctrl3 As System.Web.UI.LiteralControl = Me.__BuildControl__control7()
        __parser.AddParsedSubObject(__ctrl3)
        Dim __ctrl4 As System.Web.UI.HtmlControls.HtmlForm = Me.__BuildControlform1()
        __parser.AddParsedSubObject(__ctrl4)
        Dim __ctrl5 As System.Web.UI.LiteralControl = Me.__BuildControl__control13()
        __parser.AddParsedSubObject(__ctrl5)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        Me.__BuildControlTree(Me)
        Me.AddWrappedFileDependencies(__fileDependencies)
        Me.ValidateRequestMode = System.Web.UI.ValidateRequestMode.Disabled
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Overrides Function GetTypeHashCode() As Integer
        Return -700592272
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace
