Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP

    ''' <summary>The members of the generated page class that none of its pieces in part 014 holds: the constructor, the head builders and the Page Inspector helpers.</summary>
    Partial Public Class passwords_shared_default_aspx

        Private Shared __initialized As Boolean

        <DebuggerNonUserCode()>
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/passwords/shared/default.aspx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                __fileDependencies = Me.GetWrappedFileDependencies(New String() {"~/passwords/shared/default.aspx", "~/passwords/shared/default.aspx.vb"})
                __initialized = True
            End If
        End Sub

        ''' <summary>Set by FrameworkInitialize; Mono's System.Web has no Control.ValidateRequestMode (the site validates no requests anyway).</summary>
        Public Shadows Property ValidateRequestMode As ValidateRequestMode

        Private Sub __PageInspector_SetTraceData(ParamArray parameters As Object())
        End Sub

        Private Sub __PageInspector_BeginRenderTracing(ParamArray parameters As Object())
        End Sub

        Private Sub __PageInspector_EndRenderTracing(ParamArray parameters As Object())
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control2() As LiteralControl
            Return New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf)
        End Function

        Private Shared Function NewLink(Href As String) As HtmlLink
            Dim ctrl As New HtmlLink()
            ctrl.Href = Href
            CType(ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control3() As HtmlLink
            Return NewLink("~/App_Themes/stylesheet-7721.css")
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control4() As HtmlLink
            Return NewLink("~/App_Themes/Menu.Metro.css")
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control5() As HtmlLink
            Return NewLink("~/App_Themes/DataViz/2013.2.1021/kendo.dataviz.min.css")
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control6() As LiteralControl
            Return New LiteralControl(vbCrLf & "    <script type=""text/javascript"" src=""/App_JScript/jquery-1.9.1.min.js""></script>" & vbCrLf &
                "    <script type=""text/javascript"" src=""/App_JScript/cs_library-7623.min.js""></script>" & vbCrLf &
                "    <script type=""text/javascript"" src=""/App_JScript/clipboard.min.js""></script>" & vbCrLf &
                "    <script type=""text/javascript"" src=""/App_JScript/DataViz/2013.2.1021/kendo.dataviz.min.js""></script>" & vbCrLf & "    ")
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control7() As HtmlTitle
            Return New HtmlTitle()
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControllitHead() As Literal
            Dim ctrl As New Literal()
            Me.litHead = ctrl
            ctrl.ID = "litHead"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control8() As Telerik.Web.UI.RadCodeBlock
            Dim ctrl As New Telerik.Web.UI.RadCodeBlock()
            ctrl.SetRenderMethodDelegate(New RenderMethod(AddressOf Me.__Render__control8))
            Return ctrl
        End Function

        Private Sub __Render__control8(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
            __w.Write(vbCrLf & "        ")
            __w.Write(Telerik.Web.SkinRegistrar.GetWebResourceUrl(Page, GetType(Telerik.Web.UI.RadGrid), "Telerik.Web.UI.Skins.Metro.Common.radActionsSprite.png"))
            __w.Write(vbCrLf & "    ")
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control9() As LiteralControl
            Return New LiteralControl(vbCrLf & "<style type=""text/css"">" & vbCrLf &
                "    " & vbCrLf &
                "   #searchSubmit1{  " & vbCrLf &
                "       margin-top: 2px;" & vbCrLf &
                "       position: absolute;" & vbCrLf &
                "	   margin-left: -21px !important;" & vbCrLf &
                "   }  " & vbCrLf &
                "" & vbCrLf &
                "   /* Following css is to center the empty chart message*/" & vbCrLf &
                "    .custom-overlay {" & vbCrLf &
                "        width: 100%;" & vbCrLf &
                "        height: 100%;" & vbCrLf &
                "        position: relative;" & vbCrLf &
                "        top: -414px;" & vbCrLf &
                "        left: 0;" & vbCrLf &
                "        opacity: .2;" & vbCrLf &
                "        filter: alpha(opacity=60); " & vbCrLf &
                "        font-size: 28px;" & vbCrLf &
                "    }" & vbCrLf &
                "    #message{" & vbCrLf &
                "        text-align: center; margin:0px; margin-top: 165px;" & vbCrLf &
                "   " & vbCrLf &
                "    }" & vbCrLf &
                "" & vbCrLf &
                "    /* Show the Raddock elements*/" & vbCrLf &
                "    .rdDisabled .rdTop .rdLeft," & vbCrLf &
                "    .rdDisabled .rdTop .rdCenter," & vbCrLf &
                "    .rdDisabled .rdTop .rdRight" & vbCrLf &
                "    {" & vbCrLf &
                "        background: #2d3e50 !important;" & vbCrLf &
                "    }" & vbCrLf &
                "" & vbCrLf &
                "     /* Hide the Raddock elements*/" & vbCrLf &
                "    .rdDisabled .rdMiddle .rdLeft," & vbCrLf &
                "    .rdDisabled .rdMiddle .rdRight," & vbCrLf &
                "    .rdDisabled .rdBottom .rdLeft," & vbCrLf &
                "    .rdDisabled .rdBottom .rdCenter," & vbCrLf &
                "    .rdDisabled .rdBottom .rdRight," & vbCrLf &
                "    .rdDisabled .rdTop .rdLeft," & vbCrLf &
                "    .rdDisabled .rdTop .rdCenter," & vbCrLf &
                "    .rdDisabled .rdTop .rdRight" & vbCrLf &
                "    {" & vbCrLf &
                "        background-image: none !important;" & vbCrLf &
                "        background: transparent !important;" & vbCrLf &
                "    }" & vbCrLf &
                "" & vbCrLf &
                "    .rdContent,.raddock, .raddockzone, .rdSideBorders" & vbCrLf &
                "    {" & vbCrLf &
                "        overflow:visible !important;" & vbCrLf &
                "    }" & vbCrLf &
                "" & vbCrLf &
                "</style>" & vbCrLf)
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadCodeBlock1() As Telerik.Web.UI.RadCodeBlock
            Dim ctrl As New Telerik.Web.UI.RadCodeBlock()
            Me.RadCodeBlock1 = ctrl
            ctrl.ID = "RadCodeBlock1"
            ctrl.SetRenderMethodDelegate(New RenderMethod(AddressOf Me.__RenderRadCodeBlock1))
            Return ctrl
        End Function

    End Class

End Namespace
