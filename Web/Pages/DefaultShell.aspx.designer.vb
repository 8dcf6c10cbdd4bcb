Option Strict On
Option Explicit On

Namespace ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Public Class defaultshell_aspx
    Inherits Global.defaultshell

    Private Shared __initialized As Boolean
    Private Shared __stringResource As Object
    Private Shared __fileDependencies As Object
    Private Shared __PageInspector_SetTraceDataMethod As System.Reflection.MethodInfo = __PageInspector_LoadHelper("SetTraceData")
    Private Shared __PageInspector_BeginRenderTracingMethod As System.Reflection.MethodInfo = __PageInspector_LoadHelper("BeginRenderTracing")
    Private Shared __PageInspector_EndRenderTracingMethod As System.Reflection.MethodInfo = __PageInspector_LoadHelper("EndRenderTracing")

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        Me.AppRelativeVirtualPath = "~/defaultshell.aspx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            Dim dependencies(1) As String
            dependencies(0) = "~/defaultshell.aspx"
            dependencies(1) = "~/defaultshell.aspx.vb"
            __fileDependencies = GetWrappedFileDependencies(dependencies)
            __initialized = True
        End If
        Server.ScriptTimeout = 30000000
    End Sub

    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            Return False
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control2() As System.Web.UI.LiteralControl
        Dim control As New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf)
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 197, 68, True})
        Return control
    End Function

    Private Shared Function __PageInspector_LoadHelper(ByVal helperName As String) As System.Reflection.MethodInfo
        Dim helperType As System.Type = System.Type.GetType("Microsoft.VisualStudio.Web.PageInspector.Runtime.WebForms.TraceHelpers, Microsoft.VisualStudio.Web.PageInspector.Tracing, Version=14.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", False, False)
        If helperType IsNot Nothing Then
            Return helperType.GetMethod(helperName)
        Else
            Return Nothing
        End If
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
        Dim link As New System.Web.UI.HtmlControls.HtmlLink()
        link.Href = "~/App_Themes/stylesheet-7721.css"
        DirectCast(link, System.Web.UI.IAttributeAccessor).SetAttribute("rel", "stylesheet")
        DirectCast(link, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text/css")
        Me.__PageInspector_SetTraceData(New Object() {link, Nothing, 299, 81, False})
        Return link
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control4() As System.Web.UI.LiteralControl
        Dim control As New System.Web.UI.LiteralControl(vbCrLf & "<script src=""/App_JScript/jquery-1.9.1.min.js"" type=""text/javascript""></script>" & vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 380, 87, True})
        Return control
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control5() As System.Web.UI.HtmlControls.HtmlTitle
        Dim title As New System.Web.UI.HtmlControls.HtmlTitle()
        Me.__PageInspector_SetTraceData(New Object() {title, Nothing, 467, 15, False})
        Return title
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControllitHead() As System.Web.UI.WebControls.Literal
        Dim literal As New System.Web.UI.WebControls.Literal()
        litHead = literal
        literal.ID = "litHead"
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 484, 43, False})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control6() As System.Web.UI.LiteralControl
        Dim control As New System.Web.UI.LiteralControl(vbCrLf &
            "     <style type=""text/css"">" & vbCrLf &
            "     html, body, form " & vbCrLf &
            "        {" & vbCrLf &
            vbTab & "        height:100%;" & vbCrLf &
            vbTab & "        margin:0;" & vbCrLf &
            vbTab & "        padding:0;" & vbCrLf &
            vbTab & "        overflow:hidden;" & vbCrLf &
            "        }" & vbCrLf &
            vbCrLf &
            "    /*Give the splitter bar a flatter look*/" & vbCrLf &
            "    .rspCollapseBarExpand" & vbCrLf &
            "    {        " & vbCrLf &
            "       width:5px!important;      " & vbCrLf &
            "    }       " & vbCrLf &
            "          " & vbCrLf &
            "    .rspCollapseBarCollapse" & vbCrLf &
            "    {        " & vbCrLf &
            "       width:5px!important;      " & vbCrLf &
            "    }    " & vbCrLf &
            vbCrLf &
            "    .rspResizeBar      " & vbCrLf &
            "    {      " & vbCrLf &
            "        background: #f0f1f4 !important;" & vbCrLf &
            "        border-color: #f0f1f4 !important;" & vbCrLf &
            "    }   " & vbCrLf &
            vbCrLf &
            "   </style>" & vbCrLf)
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 527, 559, True})
        Return control
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadCodeBlock3() As Telerik.Web.UI.RadCodeBlock
        Dim codeBlock As New Telerik.Web.UI.RadCodeBlock()
        RadCodeBlock3 = codeBlock
        codeBlock.ID = "RadCodeBlock3"
        codeBlock.SetRenderMethodDelegate(New System.Web.UI.RenderMethod(AddressOf __RenderRadCodeBlock3))
        Me.__PageInspector_SetTraceData(New Object() {codeBlock, Nothing, 1086, 21675, False})
        Return codeBlock
    End Function

    Private Sub __RenderRadCodeBlock3(ByVal __w As System.Web.UI.HtmlTextWriter, ByVal parameterContainer As System.Web.UI.Control)
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/defaultshell.aspx", 1142, 520, True})
        Me.WriteUTF8ResourceString(__w, 0, 520, True)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/defaultshell.aspx", 1662, 34, False})
        __w.Write(System.Web.HttpUtility.JavaScriptStringEncode(Request.QueryString("MenuID")))
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/defaultshell.aspx", 1696, 40, True})
        __w.Write(""";" & vbCrLf & "        var navigationPane = $find(""")
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/defaultshell.aspx", 1736, 28, False})
        __w.Write(navigationPane.ClientID)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/defaultshell.aspx", 1764, 34, True})
        __w.Write(""");" & vbCrLf & "        var myQueryString = """)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/defaultshell.aspx", 1798, 37, False})
        __w.Write(System.Web.HttpUtility.JavaScriptStringEncode(Request.QueryString.ToString()))
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/defaultshell.aspx", 1835, 6653, True})
        Me.WriteUTF8ResourceString(__w, 520, 6653, True)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/defaultshell.aspx", 8488, 39, False})
        __w.Write(SaveRadSplitterBarButton.ClientID)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/defaultshell.aspx", 8527, 584, True})
        Me.WriteUTF8ResourceString(__w, 7173, 584, True)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/defaultshell.aspx", 9111, 27, False})
        __w.Write(RadSplitter1.ClientID)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/defaultshell.aspx", 9138, 56, True})
        __w.Write(""");" & vbCrLf & "        var navigationPane = splitter.getPaneById(""")
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/defaultshell.aspx", 9194, 30, False})
        __w.Write(navigationPane.ClientID)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/defaultshell.aspx", 9224, 223, True})
        __w.Write(""");" & vbCrLf & "        var navigationPaneWidth = navigationPane.get_width();" & vbCrLf & "        parent.document.getElementById('ContentTitle').style.paddingLeft = parseInt(navigationPaneWidth - 250) + 'px';" & vbCrLf & vbCrLf & "        var contentPane = $find(""")
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/defaultshell.aspx", 9447, 29, False})
        __w.Write(Session("contentPaneID"))
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/defaultshell.aspx", 9476, 524, True})
        Me.WriteUTF8ResourceString(__w, 7757, 524, True)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/defaultshell.aspx", 10000, 27, False})
        __w.Write(RadSplitter1.ClientID)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/defaultshell.aspx", 10027, 56, True})
        __w.Write(""");" & vbCrLf & "        var navigationPane = splitter.getPaneById(""")
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/defaultshell.aspx", 10083, 30, False})
        __w.Write(navigationPane.ClientID)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/defaultshell.aspx", 10113, 1102, True})
        Me.WriteUTF8ResourceString(__w, 8281, 1102, True)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/defaultshell.aspx", 11215, 27, False})
        __w.Write(RadSplitter1.ClientID)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/defaultshell.aspx", 11242, 42, True})
        __w.Write(""");" & vbCrLf & "        pane = splitter.getPaneById(""")
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/defaultshell.aspx", 11284, 31, False})
        __w.Write(Session("contentPaneID"))
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/defaultshell.aspx", 11315, 131, True})
        __w.Write(""");" & vbCrLf & "             " & vbCrLf & "        //Load the URL" & vbCrLf & "        pane.set_contentUrl(url);" & vbCrLf & "        contentElement = ""RAD_SPLITTER_PANE_CONTENT_")
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/defaultshell.aspx", 11446, 30, False})
        __w.Write(Session("contentPaneID"))
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/defaultshell.aspx", 11476, 74, True})
        __w.Write(""";" & vbCrLf & vbCrLf & "        //Show the loading animation" & vbCrLf & "        loadingPanel = $find(""")
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/defaultshell.aspx", 11550, 33, False})
        __w.Write(AjaxLoadingPanel1.ClientID)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/defaultshell.aspx", 11583, 226, True})
        __w.Write(""");" & vbCrLf & "        loadingPanel.show(contentElement);" & vbCrLf & "        loadingPanel.show('RAD_SPLITTER_PANE_CONTENT_navigationPane');" & vbCrLf & vbCrLf & "        //Set the position of the ContentTitle div" & vbCrLf & "        var NavigationPane = splitter.getPaneById(""")
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/defaultshell.aspx", 11809, 30, False})
        __w.Write(navigationPane.ClientID)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/defaultshell.aspx", 11839, 816, True})
        Me.WriteUTF8ResourceString(__w, 9383, 816, True)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/defaultshell.aspx", 12655, 33, False})
        __w.Write(AjaxLoadingPanel1.ClientID)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/defaultshell.aspx", 12688, 513, True})
        Me.WriteUTF8ResourceString(__w, 10199, 513, True)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/defaultshell.aspx", 13201, 28, False})
        __w.Write(navigationPane.ClientID)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/defaultshell.aspx", 13229, 426, True})
        Me.WriteUTF8ResourceString(__w, 10712, 426, True)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/defaultshell.aspx", 13655, 28, False})
        __w.Write(navigationPane.ClientID)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/defaultshell.aspx", 13683, 433, True})
        Me.WriteUTF8ResourceString(__w, 11138, 433, True)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/defaultshell.aspx", 14116, 28, False})
        __w.Write(navigationPane.ClientID)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/defaultshell.aspx", 14144, 421, True})
        Me.WriteUTF8ResourceString(__w, 11571, 421, True)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/defaultshell.aspx", 14565, 28, False})
        __w.Write(navigationPane.ClientID)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/defaultshell.aspx", 14593, 455, True})
        Me.WriteUTF8ResourceString(__w, 11992, 455, True)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/defaultshell.aspx", 15048, 28, False})
        __w.Write(navigationPane.ClientID)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/defaultshell.aspx", 15076, 308, True})
        Me.WriteUTF8ResourceString(__w, 12447, 308, True)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/defaultshell.aspx", 15384, 29, False})
        __w.Write(Session("contentPaneID"))
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/defaultshell.aspx", 15413, 349, True})
        Me.WriteUTF8ResourceString(__w, 12755, 349, True)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/defaultshell.aspx", 15762, 29, False})
        __w.Write(Session("contentPaneID"))
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/defaultshell.aspx", 15791, 345, True})
        Me.WriteUTF8ResourceString(__w, 13104, 345, True)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/defaultshell.aspx", 16136, 29, False})
        __w.Write(Session("contentPaneID"))
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/defaultshell.aspx", 16165, 446, True})
        Me.WriteUTF8ResourceString(__w, 13449, 446, True)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/defaultshell.aspx", 16611, 29, False})
        __w.Write(Session("contentPaneID"))
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/defaultshell.aspx", 16640, 330, True})
        Me.WriteUTF8ResourceString(__w, 13895, 330, True)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/defaultshell.aspx", 16970, 29, False})
        __w.Write(Session("contentPaneID"))
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/defaultshell.aspx", 16999, 411, True})
        Me.WriteUTF8ResourceString(__w, 14225, 411, True)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/defaultshell.aspx", 17410, 29, False})
        __w.Write(Session("contentPaneID"))
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/defaultshell.aspx", 17439, 444, True})
        Me.WriteUTF8ResourceString(__w, 14636, 444, True)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/defaultshell.aspx", 17883, 29, False})
        __w.Write(Session("contentPaneID"))
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/defaultshell.aspx", 17912, 455, True})
        Me.WriteUTF8ResourceString(__w, 15080, 455, True)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/defaultshell.aspx", 18367, 29, False})
        __w.Write(Session("contentPaneID"))
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/defaultshell.aspx", 18396, 301, True})
        Me.WriteUTF8ResourceString(__w, 15535, 301, True)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/defaultshell.aspx", 18697, 29, False})
        __w.Write(Session("contentPaneID"))
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/defaultshell.aspx", 18726, 228, True})
        __w.Write(""");" & vbCrLf & "        contentPane.set_contentUrl('/passwords/shared/viewpendingaccessrequests.aspx');" & vbCrLf & "    }" & vbCrLf & vbCrLf & "    //This routine is called from /default.aspx " & vbCrLf & "    function refreshGrid(popupMessage) {" & vbCrLf & "        var contentPane = $find(""")
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/defaultshell.aspx", 18954, 29, False})
        __w.Write(Session("contentPaneID"))
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/defaultshell.aspx", 18983, 413, True})
        Me.WriteUTF8ResourceString(__w, 15836, 413, True)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/defaultshell.aspx", 19396, 28, False})
        __w.Write(navigationPane.ClientID)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/defaultshell.aspx", 19424, 423, True})
        Me.WriteUTF8ResourceString(__w, 16249, 423, True)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/defaultshell.aspx", 19847, 29, False})
        __w.Write(Session("contentPaneID"))
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/defaultshell.aspx", 19876, 315, True})
        Me.WriteUTF8ResourceString(__w, 16672, 315, True)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/defaultshell.aspx", 20191, 29, False})
        __w.Write(Session("contentPaneID"))
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/defaultshell.aspx", 20220, 325, True})
        Me.WriteUTF8ResourceString(__w, 16987, 325, True)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/defaultshell.aspx", 20545, 29, False})
        __w.Write(Session("contentPaneID"))
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/defaultshell.aspx", 20574, 295, True})
        Me.WriteUTF8ResourceString(__w, 17312, 295, True)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/defaultshell.aspx", 20869, 29, False})
        __w.Write(Session("contentPaneID"))
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/defaultshell.aspx", 20898, 969, True})
        Me.WriteUTF8ResourceString(__w, 17607, 969, True)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/defaultshell.aspx", 21867, 29, False})
        __w.Write(Session("contentPaneID"))
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/defaultshell.aspx", 21896, 600, True})
        Me.WriteUTF8ResourceString(__w, 18576, 600, True)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/defaultshell.aspx", 22496, 29, False})
        __w.Write(Session("contentPaneID"))
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/defaultshell.aspx", 22525, 213, True})
        __w.Write(""");" & vbCrLf & "        if (pane) {" & vbCrLf & "            var obj = pane.getExtContentElement();" & vbCrLf & "            if (obj)" & vbCrLf & "                return obj.contentWindow.location.href;" & vbCrLf & "        }" & vbCrLf & vbCrLf & "        return null;" & vbCrLf & "    }" & vbCrLf & "   </script>" & vbCrLf)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHead1() As System.Web.UI.HtmlControls.HtmlHead
        Dim head As New System.Web.UI.HtmlControls.HtmlHead("head")
        Head1 = head
        head.ID = "Head1"
        Dim link As System.Web.UI.HtmlControls.HtmlLink = __BuildControl__control3()
        Dim scriptLiteral As System.Web.UI.LiteralControl
        Dim title As System.Web.UI.HtmlControls.HtmlTitle
        Dim headLiteral As System.Web.UI.WebControls.Literal
        Dim styleLiteral As System.Web.UI.LiteralControl
        Dim codeBlock As Telerik.Web.UI.RadCodeBlock
        Dim parser As System.Web.UI.IParserAccessor = head
        parser.AddParsedSubObject(link)
        scriptLiteral = __BuildControl__control4()
        parser.AddParsedSubObject(scriptLiteral)
        title = __BuildControl__control5()
        parser.AddParsedSubObject(title)
        headLiteral = __BuildControllitHead()
        parser.AddParsedSubObject(headLiteral)
        styleLiteral = __BuildControl__control6()
        parser.AddParsedSubObject(styleLiteral)
        codeBlock = __BuildControlRadCodeBlock3()
        parser.AddParsedSubObject(codeBlock)
        Me.__PageInspector_SetTraceData(New Object() {head, Nothing, 265, 22505, False})
        Return head
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control7() As System.Web.UI.LiteralControl
        Dim control As New System.Web.UI.LiteralControl(vbCrLf & "<body>" & vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 22770, 14, True})
        Return control
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control8() As System.Web.UI.LiteralControl
        Dim control As New System.Web.UI.LiteralControl(vbCrLf & "   ")
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 22816, 5, True})
        Return control
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadScriptManager1() As Telerik.Web.UI.RadScriptManager
        Dim scriptManager As New Telerik.Web.UI.RadScriptManager()
        RadScriptManager1 = scriptManager
        scriptManager.ID = "RadScriptManager1"
        scriptManager.AsyncPostBackTimeout = 3600
        Me.__PageInspector_SetTraceData(New Object() {scriptManager, Nothing, 22821, 119, False})
        Return scriptManager
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control9() As System.Web.UI.LiteralControl
        Dim control As New System.Web.UI.LiteralControl(vbCrLf & "   ")
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 22940, 5, True})
        Return control
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control13() As Telerik.Web.UI.AjaxUpdatedControl
        Dim updatedControl As New Telerik.Web.UI.AjaxUpdatedControl()
        updatedControl.ControlID = "AjaxLoadingPanel1"
        Return updatedControl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control12(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim updatedControl As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control13()
        __ctrl.Add(updatedControl)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control11() As Telerik.Web.UI.AjaxSetting
        Dim setting As New Telerik.Web.UI.AjaxSetting()
        setting.AjaxControlID = "SaveRadSplitterBarButton"
        __BuildControl__control12(setting.UpdatedControls)
        Return setting
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control10(ByVal __ctrl As Telerik.Web.UI.AjaxSettingsCollection)
        Dim setting As Telerik.Web.UI.AjaxSetting = __BuildControl__control11()
        __ctrl.Add(setting)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadAjaxManager1() As Telerik.Web.UI.RadAjaxManager
        Dim ajaxManager As New Telerik.Web.UI.RadAjaxManager()
        RadAjaxManager1 = ajaxManager
        ajaxManager.ApplyStyleSheetSkin(Me)
        ajaxManager.ID = "RadAjaxManager1"
        DirectCast(ajaxManager, System.Web.UI.IAttributeAccessor).SetAttribute("AsyncPostBackTimeout", "3600")
        __BuildControl__control10(ajaxManager.AjaxSettings)
        Me.__PageInspector_SetTraceData(New Object() {ajaxManager, Nothing, 22945, 446, False})
        Return ajaxManager
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control14() As System.Web.UI.LiteralControl
        Dim control As New System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 23391, 10, True})
        Return control
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control15() As System.Web.UI.LiteralControl
        Dim control As New System.Web.UI.LiteralControl(vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 23596, 14, True})
        Return control
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlnavigationPane() As Telerik.Web.UI.RadPane
        Dim pane As New Telerik.Web.UI.RadPane()
        navigationPane = pane
        pane.ApplyStyleSheetSkin(Me)
        pane.ID = "navigationPane"
        Dim size As New System.Web.UI.WebControls.Unit(250.0, System.Web.UI.WebControls.UnitType.Pixel)
        pane.Width = size
        pane.MinWidth = 250
        size = New System.Web.UI.WebControls.Unit(100.0, System.Web.UI.WebControls.UnitType.Percentage)
        pane.Height = size
        DirectCast(pane, System.Web.UI.IAttributeAccessor).SetAttribute("BorderSize", "0")
        pane.BorderStyle = System.Web.UI.WebControls.BorderStyle.None
        pane.OnClientResized = "SplitterResized"
        pane.OnClientCollapsed = "PaneCollapsed"
        pane.OnClientExpanded = "PaneExpanded"
        Me.__PageInspector_SetTraceData(New Object() {pane, Nothing, 23610, 245, False})
        Return pane
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control16() As System.Web.UI.LiteralControl
        Dim control As New System.Web.UI.LiteralControl(vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 23855, 14, True})
        Return control
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadSplitbar1() As Telerik.Web.UI.RadSplitBar
        Dim splitBar As New Telerik.Web.UI.RadSplitBar()
        RadSplitbar1 = splitBar
        splitBar.ApplyStyleSheetSkin(Me)
        splitBar.ID = "RadSplitbar1"
        splitBar.CollapseMode = Telerik.Web.UI.SplitBarCollapseMode.Forward
        Me.__PageInspector_SetTraceData(New Object() {splitBar, Nothing, 23869, 99, False})
        Return splitBar
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control17() As System.Web.UI.LiteralControl
        Dim control As New System.Web.UI.LiteralControl(vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 23968, 14, True})
        Return control
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlcontentPane() As Telerik.Web.UI.RadPane
        Dim pane As New Telerik.Web.UI.RadPane()
        contentPane = pane
        pane.ApplyStyleSheetSkin(Me)
        pane.ID = "contentPane"
        Dim size As New System.Web.UI.WebControls.Unit(100.0, System.Web.UI.WebControls.UnitType.Percentage)
        pane.Width = size
        size = New System.Web.UI.WebControls.Unit(100.0, System.Web.UI.WebControls.UnitType.Percentage)
        pane.Height = size
        pane.Scrolling = Telerik.Web.UI.SplitterPaneScrolling.Both
        Me.__PageInspector_SetTraceData(New Object() {pane, Nothing, 23982, 111, False})
        Return pane
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control18() As System.Web.UI.LiteralControl
        Dim control As New System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 24093, 10, True})
        Return control
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadSplitter1() As Telerik.Web.UI.RadSplitter
        Dim splitter As New Telerik.Web.UI.RadSplitter()
        RadSplitter1 = splitter
        splitter.ApplyStyleSheetSkin(Me)
        splitter.ID = "RadSplitter1"
        Dim leadingLiteral As System.Web.UI.LiteralControl
        Dim navigation As Telerik.Web.UI.RadPane
        Dim barLiteral As System.Web.UI.LiteralControl
        Dim splitBar As Telerik.Web.UI.RadSplitBar
        Dim contentLiteral As System.Web.UI.LiteralControl
        Dim content As Telerik.Web.UI.RadPane
        Dim trailingLiteral As System.Web.UI.LiteralControl
        Dim parser As System.Web.UI.IParserAccessor
        Dim size As New System.Web.UI.WebControls.Unit(100.0, System.Web.UI.WebControls.UnitType.Percentage)
        splitter.Width = size
        size = New System.Web.UI.WebControls.Unit(100.0, System.Web.UI.WebControls.UnitType.Percentage)
        splitter.Height = size
        splitter.ResizeMode = Telerik.Web.UI.SplitterResizeMode.EndPane
        splitter.Skin = "Metro"
        splitter.BorderSize = 0
        splitter.BorderStyle = System.Web.UI.WebControls.BorderStyle.None
        splitter.PanesBorderSize = 0
        splitter.VisibleDuringInit = False
        leadingLiteral = __BuildControl__control15()
        parser = splitter
        parser.AddParsedSubObject(leadingLiteral)
        navigation = __BuildControlnavigationPane()
        parser.AddParsedSubObject(navigation)
        barLiteral = __BuildControl__control16()
        parser.AddParsedSubObject(barLiteral)
        splitBar = __BuildControlRadSplitbar1()
        parser.AddParsedSubObject(splitBar)
        contentLiteral = __BuildControl__control17()
        parser.AddParsedSubObject(contentLiteral)
        content = __BuildControlcontentPane()
        parser.AddParsedSubObject(content)
        trailingLiteral = __BuildControl__control18()
        parser.AddParsedSubObject(trailingLiteral)
        Me.__PageInspector_SetTraceData(New Object() {splitter, Nothing, 23401, 724, False})
        Return splitter
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control19() As System.Web.UI.LiteralControl
        Dim control As New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 24125, 12, True})
        Return control
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAjaxLoadingPanel1() As Telerik.Web.UI.RadAjaxLoadingPanel
        Dim loadingPanel As New Telerik.Web.UI.RadAjaxLoadingPanel()
        AjaxLoadingPanel1 = loadingPanel
        loadingPanel.ApplyStyleSheetSkin(Me)
        loadingPanel.ID = "AjaxLoadingPanel1"
        Dim size As New System.Web.UI.WebControls.Unit(75.0, System.Web.UI.WebControls.UnitType.Pixel)
        loadingPanel.Height = size
        size = New System.Web.UI.WebControls.Unit(75.0, System.Web.UI.WebControls.UnitType.Pixel)
        loadingPanel.Width = size
        loadingPanel.Skin = "Metro"
        loadingPanel.EnableSkinTransparency = False
        loadingPanel.BackgroundTransparency = 100
        loadingPanel.BackColor = System.Drawing.Color.White
        Me.__PageInspector_SetTraceData(New Object() {loadingPanel, Nothing, 24137, 216, False})
        Return loadingPanel
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control20() As System.Web.UI.LiteralControl
        Dim control As New System.Web.UI.LiteralControl(vbCrLf)
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 24353, 2, True})
        Return control
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSaveRadSplitterBarButton() As Telerik.Web.UI.RadButton
        Dim button As New Telerik.Web.UI.RadButton()
        SaveRadSplitterBarButton = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "SaveRadSplitterBarButton"
        button.Skin = "Metro"
        button.Text = "Continue"
        button.CausesValidation = False
        DirectCast(button, System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
        Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 24355, 161, False})
        Return button
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control21() As System.Web.UI.LiteralControl
        Dim control As New System.Web.UI.LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 24516, 6, True})
        Return control
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlform1() As System.Web.UI.HtmlControls.HtmlForm
        Dim form As New System.Web.UI.HtmlControls.HtmlForm()
        form1 = form
        form.ID = "form1"
        Dim openingLiteral As System.Web.UI.LiteralControl = __BuildControl__control8()
        Dim saveButton As Telerik.Web.UI.RadButton
        Dim closingLiteral As System.Web.UI.LiteralControl
        Dim scriptManager As Telerik.Web.UI.RadScriptManager
        Dim managerLiteral As System.Web.UI.LiteralControl
        Dim ajaxManager As Telerik.Web.UI.RadAjaxManager
        Dim splitterLiteral As System.Web.UI.LiteralControl
        Dim splitter As Telerik.Web.UI.RadSplitter
        Dim panelLiteral As System.Web.UI.LiteralControl
        Dim loadingPanel As Telerik.Web.UI.RadAjaxLoadingPanel
        Dim buttonLiteral As System.Web.UI.LiteralControl
        Dim parser As System.Web.UI.IParserAccessor = form
        parser.AddParsedSubObject(openingLiteral)
        scriptManager = __BuildControlRadScriptManager1()
        parser.AddParsedSubObject(scriptManager)
        managerLiteral = __BuildControl__control9()
        parser.AddParsedSubObject(managerLiteral)
        ajaxManager = __BuildControlRadAjaxManager1()
        parser.AddParsedSubObject(ajaxManager)
        splitterLiteral = __BuildControl__control14()
        parser.AddParsedSubObject(splitterLiteral)
        splitter = __BuildControlRadSplitter1()
        parser.AddParsedSubObject(splitter)
        panelLiteral = __BuildControl__control19()
        parser.AddParsedSubObject(panelLiteral)
        loadingPanel = __BuildControlAjaxLoadingPanel1()
        parser.AddParsedSubObject(loadingPanel)
        buttonLiteral = __BuildControl__control20()
        parser.AddParsedSubObject(buttonLiteral)
        saveButton = __BuildControlSaveRadSplitterBarButton()
        parser.AddParsedSubObject(saveButton)
        closingLiteral = __BuildControl__control21()
        parser.AddParsedSubObject(closingLiteral)
        Me.__PageInspector_SetTraceData(New Object() {form, Nothing, 22784, 1745, False})
        Return form
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control22() As System.Web.UI.LiteralControl
        Dim control As New System.Web.UI.LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf)
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 24529, 20, True})
        Return control
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As defaultshell_aspx)
        __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
        InitializeCulture()
        Dim openingLiteral As System.Web.UI.LiteralControl = __BuildControl__control2()
        Dim head As System.Web.UI.HtmlControls.HtmlHead
        Dim bodyLiteral As System.Web.UI.LiteralControl
        Dim form As System.Web.UI.HtmlControls.HtmlForm
        Dim closingLiteral As System.Web.UI.LiteralControl
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(openingLiteral)
        head = __BuildControlHead1()
        parser.AddParsedSubObject(head)
        bodyLiteral = __BuildControl__control7()
        parser.AddParsedSubObject(bodyLiteral)
        form = __BuildControlform1()
        parser.AddParsedSubObject(form)
        closingLiteral = __BuildControl__control22()
        parser.AddParsedSubObject(closingLiteral)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        __BuildControlTree(Me)
        AddWrappedFileDependencies(__fileDependencies)
        Request.ValidateInput()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Overrides Function GetTypeHashCode() As Integer
        Return 398014015
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace
