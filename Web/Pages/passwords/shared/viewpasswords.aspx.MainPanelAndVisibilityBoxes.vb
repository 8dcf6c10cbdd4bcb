Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class passwords_shared_viewpasswords_aspx
    Inherits Global.passwords_Shared_viewpasswords

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlMainPanel() As Global.Telerik.Web.UI.RadAjaxPanel
        Dim panel As New Global.Telerik.Web.UI.RadAjaxPanel()
        MainPanel = panel
        panel.ApplyStyleSheetSkin(Me)
        panel.ID = "MainPanel"
        Dim size As Unit = New Unit(100.0R, UnitType.Percentage)
        panel.Width = size
        size = New Unit(100.0R, UnitType.Percentage)
        panel.Height = size
        panel.CssClass = "mainPanel"
        DirectCast(panel, System.Web.UI.IAttributeAccessor).SetAttribute("style", "overflow: auto;")
        Dim parser As System.Web.UI.IParserAccessor = panel
        parser.AddParsedSubObject(__BuildControl__control123())
        parser.AddParsedSubObject(__BuildControlRadComboBox1())
        parser.AddParsedSubObject(__BuildControl__control124())
        parser.AddParsedSubObject(__BuildControlLoadingAnimation())
        parser.AddParsedSubObject(__BuildControl__control125())
        parser.AddParsedSubObject(__BuildControlSearchButton())
        parser.AddParsedSubObject(__BuildControl__control126())
        parser.AddParsedSubObject(__BuildControlEraseButton())
        parser.AddParsedSubObject(__BuildControl__control127())
        parser.AddParsedSubObject(__BuildControlImg1())
        parser.AddParsedSubObject(__BuildControl__control128())
        parser.AddParsedSubObject(__BuildControlLinkButton2())
        parser.AddParsedSubObject(__BuildControl__control130())
        parser.AddParsedSubObject(__BuildControlRadCodeBlock2())
        parser.AddParsedSubObject(__BuildControl__control149())
        parser.AddParsedSubObject(__BuildControlActionsToolbarPanel2())
        parser.AddParsedSubObject(__BuildControl__control196())
        parser.AddParsedSubObject(__BuildControlPasswordsPanel())
        parser.AddParsedSubObject(__BuildControl__control567())
        parser.AddParsedSubObject(__BuildControlActionsToolbarPanel())
        parser.AddParsedSubObject(__BuildControl__control614())
        parser.AddParsedSubObject(__BuildControlRecentActivityPanel())
        parser.AddParsedSubObject(__BuildControl__control654())
        parser.AddParsedSubObject(__BuildControlChartPanel())
        parser.AddParsedSubObject(__BuildControl__control656())
        Me.__PageInspector_SetTraceData(New Object() {panel, Nothing, 41808, 115911, False})
        Return panel
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control657() As System.Web.UI.LiteralControl
        Dim literal As New System.Web.UI.LiteralControl(vbCrLf & vbCrLf)
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 157719, 4, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadCodeBlock4() As Global.Telerik.Web.UI.RadCodeBlock
        Dim codeBlock As New Global.Telerik.Web.UI.RadCodeBlock()
        RadCodeBlock4 = codeBlock
        codeBlock.ID = "RadCodeBlock4"
        codeBlock.SetRenderMethodDelegate(New System.Web.UI.RenderMethod(AddressOf __RenderRadCodeBlock4))
        Me.__PageInspector_SetTraceData(New Object() {codeBlock, Nothing, 157723, 4796, False})
        Return codeBlock
    End Function

    Private Sub __RenderRadCodeBlock4(ByVal __w As System.Web.UI.HtmlTextWriter, ByVal parameterContainer As System.Web.UI.Control)
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/passwords/shared/viewpasswords.aspx", 157779, 73, True})
        __w.Write(vbCrLf & "    <script>" & vbCrLf & vbCrLf & "    function createCharts() {" & vbCrLf & vbCrLf & "        var UserID = '")
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/passwords/shared/viewpasswords.aspx", 157852, 40, False})
        __w.Write(System.Web.HttpUtility.JavaScriptStringEncode(Session("UserID").Replace("\", "¿")))
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/passwords/shared/viewpasswords.aspx", 157892, 29, True})
        __w.Write("';" & vbCrLf & "        var WebCharts = '")
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/passwords/shared/viewpasswords.aspx", 157921, 25, False})
        __w.Write(Session("WebCharts"))
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/passwords/shared/viewpasswords.aspx", 157946, 4550, True})
        Me.WriteUTF8ResourceString(__w, 26998, 4550, True)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control658() As System.Web.UI.LiteralControl
        Dim literal As New System.Web.UI.LiteralControl(vbCrLf & "         <!-- Beginning Hidden Fields -->" & vbCrLf & vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 162519, 55, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUserName_Visible() As CheckBox
        Dim box As New CheckBox()
        UserName_Visible = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "UserName_Visible"
        box.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {box, Nothing, 162574, 69, False})
        Return box
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control659() As System.Web.UI.LiteralControl
        Dim literal As New System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 162643, 10, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDescription_Visible() As CheckBox
        Dim box As New CheckBox()
        Description_Visible = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "Description_Visible"
        box.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {box, Nothing, 162653, 72, False})
        Return box
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control660() As System.Web.UI.LiteralControl
        Dim literal As New System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 162725, 10, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField1_Visible() As CheckBox
        Dim box As New CheckBox()
        GenericField1_Visible = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "GenericField1_Visible"
        box.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {box, Nothing, 162735, 74, False})
        Return box
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control661() As System.Web.UI.LiteralControl
        Dim literal As New System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 162809, 10, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField2_Visible() As CheckBox
        Dim box As New CheckBox()
        GenericField2_Visible = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "GenericField2_Visible"
        box.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {box, Nothing, 162819, 74, False})
        Return box
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control662() As System.Web.UI.LiteralControl
        Dim literal As New System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 162893, 10, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField3_Visible() As CheckBox
        Dim box As New CheckBox()
        GenericField3_Visible = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "GenericField3_Visible"
        box.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {box, Nothing, 162903, 74, False})
        Return box
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control663() As System.Web.UI.LiteralControl
        Dim literal As New System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 162977, 10, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField4_Visible() As CheckBox
        Dim box As New CheckBox()
        GenericField4_Visible = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "GenericField4_Visible"
        box.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {box, Nothing, 162987, 74, False})
        Return box
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control664() As System.Web.UI.LiteralControl
        Dim literal As New System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 163061, 10, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField5_Visible() As CheckBox
        Dim box As New CheckBox()
        GenericField5_Visible = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "GenericField5_Visible"
        box.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {box, Nothing, 163071, 74, False})
        Return box
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control665() As System.Web.UI.LiteralControl
        Dim literal As New System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 163145, 10, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField6_Visible() As CheckBox
        Dim box As New CheckBox()
        GenericField6_Visible = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "GenericField6_Visible"
        box.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {box, Nothing, 163155, 74, False})
        Return box
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control666() As System.Web.UI.LiteralControl
        Dim literal As New System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 163229, 10, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField7_Visible() As CheckBox
        Dim box As New CheckBox()
        GenericField7_Visible = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "GenericField7_Visible"
        box.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {box, Nothing, 163239, 74, False})
        Return box
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control667() As System.Web.UI.LiteralControl
        Dim literal As New System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 163313, 10, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField8_Visible() As CheckBox
        Dim box As New CheckBox()
        GenericField8_Visible = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "GenericField8_Visible"
        box.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {box, Nothing, 163323, 74, False})
        Return box
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control668() As System.Web.UI.LiteralControl
        Dim literal As New System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 163397, 10, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField9_Visible() As CheckBox
        Dim box As New CheckBox()
        GenericField9_Visible = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "GenericField9_Visible"
        box.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {box, Nothing, 163407, 74, False})
        Return box
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control669() As System.Web.UI.LiteralControl
        Dim literal As New System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 163481, 10, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField10_Visible() As CheckBox
        Dim box As New CheckBox()
        GenericField10_Visible = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "GenericField10_Visible"
        box.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {box, Nothing, 163491, 75, False})
        Return box
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control670() As System.Web.UI.LiteralControl
        Dim literal As New System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 163566, 10, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAccountType_Visible() As CheckBox
        Dim box As New CheckBox()
        AccountType_Visible = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "AccountType_Visible"
        box.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {box, Nothing, 163576, 72, False})
        Return box
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control671() As System.Web.UI.LiteralControl
        Dim literal As New System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 163648, 10, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlURL_Visible() As CheckBox
        Dim box As New CheckBox()
        URL_Visible = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "URL_Visible"
        box.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {box, Nothing, 163658, 64, False})
        Return box
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control672() As System.Web.UI.LiteralControl
        Dim literal As New System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 163722, 10, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPassword_Visible() As CheckBox
        Dim box As New CheckBox()
        Password_Visible = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "Password_Visible"
        box.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {box, Nothing, 163732, 69, False})
        Return box
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control673() As System.Web.UI.LiteralControl
        Dim literal As New System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 163801, 10, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPasswordStrength_Visible() As CheckBox
        Dim box As New CheckBox()
        PasswordStrength_Visible = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "PasswordStrength_Visible"
        box.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {box, Nothing, 163811, 77, False})
        Return box
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control674() As System.Web.UI.LiteralControl
        Dim literal As New System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 163888, 10, True})
        Return literal
    End Function
End Class
End Namespace
