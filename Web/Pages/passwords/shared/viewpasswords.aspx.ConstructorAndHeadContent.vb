Option Strict On
Option Explicit On

Imports System.Reflection
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Partial Public Class passwords_shared_viewpasswords_aspx
    Inherits Global.passwords_Shared_viewpasswords

    Private Shared __initialized As Boolean

    Private Shared __stringResource As Object

    Private Shared __fileDependencies As Object

    Private Shared __PageInspector_SetTraceDataMethod As MethodInfo = __PageInspector_LoadHelper("SetTraceData")

    Private Shared __PageInspector_BeginRenderTracingMethod As MethodInfo = __PageInspector_LoadHelper("BeginRenderTracing")

    Private Shared __PageInspector_EndRenderTracingMethod As MethodInfo = __PageInspector_LoadHelper("EndRenderTracing")

    <DebuggerNonUserCode()>
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/passwords/shared/viewpasswords.aspx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            Dim dependencies(1) As String
            dependencies(0) = "~/passwords/shared/viewpasswords.aspx"
            dependencies(1) = "~/passwords/shared/viewpasswords.aspx.vb"
            __fileDependencies = GetWrappedFileDependencies(dependencies)
            __initialized = True
        End If
        Me.Server.ScriptTimeout = 30000000
    End Sub

    Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
        Get
            Return False
        End Get
    End Property

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control2() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & vbCrLf & "<html>" & vbCrLf)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 240, 31, True})
        Return ctrl
    End Function

    Private Shared Function __PageInspector_LoadHelper(ByVal helperName As String) As MethodInfo
        Dim helperType As Type = Type.GetType("Microsoft.VisualStudio.Web.PageInspector.Runtime.WebForms.TraceHelpers, Microsoft.VisualStudio.Web.PageInspector.Tracing, Version=14.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", False, False)
        If helperType IsNot Nothing Then
            Return helperType.GetMethod(helperName)
        End If
        Return Nothing
    End Function

    Private Sub __PageInspector_SetTraceData(ByVal ParamArray parameters As Object())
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

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control3() As HtmlLink
        Dim ctrl As HtmlLink = New HtmlLink()
        ctrl.Href = "~/App_Themes/stylesheet-7721.css"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 309, 81, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control4() As HtmlLink
        Dim ctrl As HtmlLink = New HtmlLink()
        ctrl.Href = "~/App_Themes/Menu.Metro.css"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 396, 76, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control5() As HtmlLink
        Dim ctrl As HtmlLink = New HtmlLink()
        ctrl.Href = "~/App_Themes/DataViz/2013.2.1021/kendo.dataviz.min.css"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 478, 103, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control6() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf &
            "    <script type=""text/javascript"" src=""/App_JScript/jquery-1.9.1.min.js""></script>" & vbCrLf &
            "    <script type=""text/javascript"" src=""/App_JScript/cs_library-7623.min.js""></script>" & vbCrLf &
            "    <script type=""text/javascript"" src=""/App_JScript/clipboard.min.js""></script>" & vbCrLf &
            "    <script type=""text/javascript"" src=""/App_JScript/jquery-ui.min.js""></script> <!-- required to allow filtering on the pie charts -->" & vbCrLf &
            "    <script type=""text/javascript"" src=""/App_JScript/DataViz/2013.2.1021/kendo.dataviz.min.js""></script>" & vbCrLf &
            "    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 581, 504, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control7() As HtmlTitle
        Dim ctrl As HtmlTitle = New HtmlTitle()
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 1085, 15, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControllitHead() As Literal
        Dim ctrl As Literal = New Literal()
        Me.litHead = ctrl
        ctrl.ID = "litHead"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 1102, 43, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control8() As Telerik.Web.UI.RadCodeBlock
        Dim ctrl As Telerik.Web.UI.RadCodeBlock = New Telerik.Web.UI.RadCodeBlock()
        DirectCast(ctrl, Control).SetRenderMethodDelegate(New RenderMethod(AddressOf Me.__Render__control8))
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 1147, 980, False})
        Return ctrl
    End Function

    Private Sub __Render__control8(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/passwords/shared/viewpasswords.aspx", 1184, 349, True})
        Me.WriteUTF8ResourceString(__w, 0, 349, True)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/passwords/shared/viewpasswords.aspx", 1533, 131, False})
        __w.Write(Telerik.Web.SkinRegistrar.GetWebResourceUrl(Me.Page, GetType(Telerik.Web.UI.RadGrid), "Telerik.Web.UI.Skins.Metro.Common.radActionsSprite.png"))
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/passwords/shared/viewpasswords.aspx", 1664, 440, True})
        Me.WriteUTF8ResourceString(__w, 349, 440, True)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control9() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf &
            "<style type=""text/css"">" & vbCrLf &
            "    " & vbCrLf &
            "   #searchSubmit1{  " & vbCrLf &
            "       margin-top: 2px;" & vbCrLf &
            "       position: absolute;" & vbCrLf &
            vbTab & "   margin-left: -21px !important;" & vbCrLf &
            vbTab & "   " & vbCrLf &
            "   } " & vbCrLf &
            vbCrLf &
            "   .rcbSeparator" & vbCrLf &
            "     {" & vbCrLf &
            "         height: 2px !important;" & vbCrLf &
            "     }" & vbCrLf &
            vbCrLf &
            "   /* When hovering over a bar, Kendo dynamically adds a bar as the last child of the SVG element that works as an overlay. So, effectively, we're hovering over the last (dynamically added) child */   " & vbCrLf &
            "   svg > path:last-child {cursor:pointer;}" & vbCrLf &
            "   svg {cursor:default}" & vbCrLf &
            "</style>" & vbCrLf)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 2127, 511, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadCodeBlock1() As Telerik.Web.UI.RadCodeBlock
        Dim ctrl As Telerik.Web.UI.RadCodeBlock = New Telerik.Web.UI.RadCodeBlock()
        Me.RadCodeBlock1 = ctrl
        DirectCast(ctrl, Control).ID = "RadCodeBlock1"
        DirectCast(ctrl, Control).SetRenderMethodDelegate(New RenderMethod(AddressOf Me.__RenderRadCodeBlock1))
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 2638, 28879, False})
        Return ctrl
    End Function
End Class
End Namespace
