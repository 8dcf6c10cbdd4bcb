Option Explicit On

Namespace ASP
Partial Public Class passwords_shared_default_aspx
    Inherits Global.passwords_shared_default

    ''' <summary>
    ''' Writes the script text of RadCodeBlock1 by splicing fixed text with values known only at
    ''' render time. The fixed parts are resource chunks, picked by offset and byte count, and
    ''' inline string literals. Between them go controls' client IDs and session settings. Every
    ''' write sits inside a Begin/End tracing pair that carries the page path and position data. The
    ''' pairs must stay balanced on every branch, so a new write needs its own pair and must not
    ''' fall between an existing Begin and its End.
    ''' </summary>
    Private Sub __RenderRadCodeBlock1(ByVal __w As Global.System.Web.UI.HtmlTextWriter, ByVal parameterContainer As Global.System.Web.UI.Control)
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/passwords/shared/default.aspx", 3345, 3291, True})
        Me.WriteUTF8ResourceString(__w, 789, 3292, False)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/passwords/shared/default.aspx", 6636, 55, False})
        ' When QuickNav is absent the query value is Nothing, and VB compares Nothing as an empty
        ' string. A missing parameter therefore counts as not "true" and the combo box lookup is
        ' emitted. Only the exact text "true" suppresses it.
        If Request.QueryString("QuickNav") <> "true" Then
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/passwords/shared/default.aspx", 6691, 150, True})
            __w.Write(" //we only do this if we haven't navigated from the Quick Navigation listbox in /navigation/passwords.aspx" & vbCrLf & "                    var comboBox = $find(""")
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/passwords/shared/default.aspx", 6841, 27, False})
            ' The ClientID is written rather than the server ID because the rendered id can carry
            ' naming-container prefixes, and $find needs the rendered one. The opening and closing
            ' quotes come from the literals on either side.
            __w.Write(RadComboBox1.ClientID)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/passwords/shared/default.aspx", 6868, 66, True})
            __w.Write(""");" & vbCrLf & "                    //comboBox.focus();" & vbCrLf & "                    ")
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            ' This Begin is closed by the End after the If. When QuickNav is "true" the block is
            ' skipped, and that same End closes the Begin opened just before the If instead. Both
            ' paths leave exactly one open pair to close.
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/passwords/shared/default.aspx", 6934, 12, False})
        End If
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/passwords/shared/default.aspx", 6946, 700, True})
        Me.WriteUTF8ResourceString(__w, 4081, 700, True)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/passwords/shared/default.aspx", 7646, 143, False})
        ' The tour popup script is emitted only when PassiveNode is False, ShowTour is True and
        ' DisableGuidedTour equals the text "False". If PassiveNode is not False, AndAlso skips
        ' the other two session reads. When they are read, the inner And evaluates both sides. All
        ' three are late-bound comparisons on Object session values.
        If Session("PassiveNode") = False AndAlso (Session("ShowTour") = True And Session("DisableGuidedTour") = "False") Then
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/passwords/shared/default.aspx", 7789, 121, True})
            ' The popup is opened through openMyRadWindow on the top window, so it relies on the
            ' outermost frame defining that function rather than this page.
            __w.Write(vbCrLf & "        //Opening the tour popup window" & vbCrLf & "        top.openMyRadWindow('/help/tips/viewtour.aspx', 615, 390);" & vbCrLf & vbCrLf & "        ")
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/passwords/shared/default.aspx", 7910, 36, False})
        End If
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/passwords/shared/default.aspx", 7946, 2491, True})
        Me.WriteUTF8ResourceString(__w, 4781, 2492, False)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/passwords/shared/default.aspx", 10437, 31, False})
        ' Puts the AJAX manager's client ID into a $find call so the emitted code calls
        ' ajaxRequest with GetScreenWidth(). A request started this way is initiated by
        ' RadAjaxManager1 itself. It is handled by the AjaxSetting keyed on RadAjaxManager1
        ' further down, which refreshes graphType, graphStacked, graphStyle and RadDockLayout1.
        __w.Write(RadAjaxManager1.ClientID)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/passwords/shared/default.aspx", 10468, 175, True})
        ' The leading quote and ")" close the $find(" opened at the end of the previous resource
        ' chunk. The trailing $find(" is closed again after the next client ID. Chunk boundaries
        ' and these writes must stay in step, or the emitted script stops parsing.
        __w.Write(""").ajaxRequest(GetScreenWidth());" & vbCrLf & "        if (popupMessage)" & vbCrLf & "            displayPopupMessage(popupMessage);" & vbCrLf & "    }" & vbCrLf & vbCrLf & "    function refreshRecentHostsGrid() {" & vbCrLf & "        $find(""")
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/passwords/shared/default.aspx", 10643, 31, False})
        ' The same manager client ID is reused inside refreshRecentHostsGrid, so that function
        ' targets the same manager as the startup call.
        __w.Write(RadAjaxManager1.ClientID)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/passwords/shared/default.aspx", 10674, 348, True})
        Me.WriteUTF8ResourceString(__w, 7273, 348, True)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/passwords/shared/default.aspx", 11022, 31, False})
        ' A third use of the manager's client ID, again spliced between a resource chunk that
        ' opens the string and one that continues the script.
        __w.Write(RadAjaxManager1.ClientID)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/passwords/shared/default.aspx", 11053, 5280, True})
        Me.WriteUTF8ResourceString(__w, 7621, 5287, False)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/passwords/shared/default.aspx", 16333, 59, False})
        ' Three optional blocks follow, each emitted only when its session entry is a non-empty
        ' string. ToString is called on each entry directly, so the entry must exist. An empty
        ' string is what switches a block off.
        If Session("AutoHidePasswords").ToString() <> "" Then
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/passwords/shared/default.aspx", 16392, 42, True})
            ' For example, a session value of 30 emits "timeOutValue = parseInt(30) * 1000;",
            ' which evaluates to 30000. The value is written into the script verbatim, so text
            ' that parseInt cannot read makes timeOutValue NaN.
            __w.Write(vbCrLf & "                timeOutValue = parseInt(")
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/passwords/shared/default.aspx", 16434, 34, False})
            __w.Write(Session("AutoHidePasswords"))
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/passwords/shared/default.aspx", 16468, 27, True})
            __w.Write(") * 1000;" & vbCrLf & "                ")
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            ' This Begin is closed by the End inside the next If that runs, or by the End after
            ' the last If.
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/passwords/shared/default.aspx", 16495, 111, False})
        End If
        ' If the previous block was skipped, the Begin opened before it is still open here, and
        ' the first of the following blocks to run closes it. For example, with all three settings
        ' empty, the Begin opened before the timeout check is only closed by the End after the
        ' length check.
        If Session("AutoHidePasswordsComplexity").ToString() <> "" Then
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/passwords/shared/default.aspx", 16606, 343, True})
            Me.WriteUTF8ResourceString(__w, 12908, 343, True)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/passwords/shared/default.aspx", 16949, 43, False})
            ' The complexity value is written raw between two resource chunks, so its required
            ' format is set by the script text in those chunks.
            __w.Write(Session("AutoHidePasswordsComplexity"))
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/passwords/shared/default.aspx", 16992, 971, True})
            Me.WriteUTF8ResourceString(__w, 13251, 971, True)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/passwords/shared/default.aspx", 17963, 105, False})
        End If
        If Session("AutoHidePasswordsLength").ToString() <> "" Then
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/passwords/shared/default.aspx", 18068, 337, True})
            Me.WriteUTF8ResourceString(__w, 14222, 337, True)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/passwords/shared/default.aspx", 18405, 39, False})
            ' The length value is written raw between two resource chunks, in the same way as the
            ' complexity value.
            __w.Write(Session("AutoHidePasswordsLength"))
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/passwords/shared/default.aspx", 18444, 680, True})
            Me.WriteUTF8ResourceString(__w, 14559, 680, True)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/passwords/shared/default.aspx", 19124, 12, False})
        End If
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/passwords/shared/default.aspx", 19136, 2234, True})
        Me.WriteUTF8ResourceString(__w, 15239, 2234, True)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/passwords/shared/default.aspx", 21370, 28, False})
        ' The combo box client ID appears a second time so that later script can also find that
        ' control.
        __w.Write(RadComboBox1.ClientID)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/passwords/shared/default.aspx", 21398, 359, True})
        Me.WriteUTF8ResourceString(__w, 17473, 359, True)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/passwords/shared/default.aspx", 21757, 34, False})
        ' The search textbox's client ID lets the script read or focus the rendered input,
        ' whatever naming prefix it carries.
        __w.Write(SearchHostsTextbox.ClientID)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/passwords/shared/default.aspx", 21791, 4292, True})
        Me.WriteUTF8ResourceString(__w, 17832, 4292, True)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/passwords/shared/default.aspx", 26083, 28, False})
        ' The last combo box reference is followed by the closing resource chunk, which finishes
        ' the script block.
        __w.Write(RadComboBox1.ClientID)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/passwords/shared/default.aspx", 26111, 719, True})
        Me.WriteUTF8ResourceString(__w, 22124, 719, True)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
    End Sub

    ''' <summary>
    ''' Builds the page head and stores it in Head1 before any children are built, so the field is
    ''' already set while they are created. It then adds nine children through IParserAccessor. The
    ''' order of the adds is the order they render inside head: links first, then the title and the
    ''' litHead literal, and RadCodeBlock1 last.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHead1() As Global.System.Web.UI.HtmlControls.HtmlHead
        Dim __ctrl As New Global.System.Web.UI.HtmlControls.HtmlHead("head")
        Me.Head1 = __ctrl
        __ctrl.ID = "Head1"
        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlLink = Me.__BuildControl__control3()
        Dim __ctrl2, __ctrl3 As Global.System.Web.UI.HtmlControls.HtmlLink
        Dim __ctrl4 As Global.System.Web.UI.LiteralControl
        Dim __ctrl5 As Global.System.Web.UI.HtmlControls.HtmlTitle
        Dim __ctrl6 As Global.System.Web.UI.WebControls.Literal
        Dim __ctrl7 As Global.Telerik.Web.UI.RadCodeBlock
        Dim __ctrl8 As Global.System.Web.UI.LiteralControl
        Dim __ctrl9 As Global.Telerik.Web.UI.RadCodeBlock
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl1)
        __ctrl2 = Me.__BuildControl__control4()
        __parser.AddParsedSubObject(__ctrl2)
        __ctrl3 = Me.__BuildControl__control5()
        __parser.AddParsedSubObject(__ctrl3)
        __ctrl4 = Me.__BuildControl__control6()
        __parser.AddParsedSubObject(__ctrl4)
        __ctrl5 = Me.__BuildControl__control7()
        __parser.AddParsedSubObject(__ctrl5)
        __ctrl6 = Me.__BuildControllitHead()
        __parser.AddParsedSubObject(__ctrl6)
        __ctrl7 = Me.__BuildControl__control8()
        __parser.AddParsedSubObject(__ctrl7)
        __ctrl8 = Me.__BuildControl__control9()
        __parser.AddParsedSubObject(__ctrl8)
        __ctrl9 = Me.__BuildControlRadCodeBlock1()
        __parser.AddParsedSubObject(__ctrl9)
        ' Tracing data is attached only after all children are added, so it covers the finished
        ' head.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 296, 26566, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control10() As Global.System.Web.UI.LiteralControl
        ' The opening body tag is plain literal text, not a server control, so server code has no
        ' body object to work with.
        Dim __ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf & "<body>" & vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 26862, 14, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control11() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 26908, 6, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' AsyncPostBackTimeout is in seconds, so 3600 lets a partial postback run for up to 60 minutes
    ''' before the client abandons it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadScriptManager1() As Global.Telerik.Web.UI.RadScriptManager
        Dim __ctrl As New Global.Telerik.Web.UI.RadScriptManager()
        Me.RadScriptManager1 = __ctrl
        __ctrl.ID = "RadScriptManager1"
        __ctrl.AsyncPostBackTimeout = 3600
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 26914, 119, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control12() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 27033, 10, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' ApplyStyleSheetSkin runs before the properties below are set, so the explicit values here
    ''' override anything the theme's skin sets.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadFilter1() As Global.Telerik.Web.UI.RadFilter
        Dim __ctrl As New Global.Telerik.Web.UI.RadFilter()
        Me.RadFilter1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RadFilter1"
        ' The filter finds its container by this ID string at run time. Renaming
        ' SearchPasswordsGrid breaks the link without any build error.
        __ctrl.FilterContainerID = "SearchPasswordsGrid"
        ' With Visible set to False the filter is not rendered. It stays in the control tree, so
        ' server code can still reach it through RadFilter1.
        __ctrl.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 27043, 108, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control13() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 27151, 10, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Each AjaxUpdatedControl names its target only by server ID string. The string has to match a
    ''' control's ID on the page, or that target is not refreshed.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control17() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "graphType"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control18() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "graphStacked"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control19() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "graphStyle"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control20() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "RadDockLayout1"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills the updated-controls list of the manager's own setting. Controls are added in the
    ''' order listed here.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control16(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim __ctrl1 As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control17()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control18()
        __ctrl.Add(__ctrl2)
        Dim __ctrl3 As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control19()
        __ctrl.Add(__ctrl3)
        Dim __ctrl4 As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control20()
        __ctrl.Add(__ctrl4)
    End Sub

    ''' <summary>
    ''' An AjaxSetting keyed on RadAjaxManager1 applies to requests the manager starts itself, such
    ''' as the ajaxRequest call written into the script. Those requests refresh the four controls
    ''' added by the helper.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control15() As Global.Telerik.Web.UI.AjaxSetting
        Dim __ctrl As New Global.Telerik.Web.UI.AjaxSetting()
        __ctrl.AjaxControlID = "RadAjaxManager1"
        Me.__BuildControl__control16(__ctrl.UpdatedControls)
        Return __ctrl
    End Function

    ''' <summary>
    ''' These are separate instances with the same IDs as the manager's setting. Each AjaxSetting
    ''' gets its own AjaxUpdatedControl objects rather than sharing them.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control23() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "graphType"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control24() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "graphStacked"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control25() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "graphStyle"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control26() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "MainPanel"
        ' Inline render mode wraps MainPanel's update region in a span rather than a div, so no
        ' block-level element is added around the panel.
        __ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills the button's updated-controls list. It holds the three graph option controls plus
    ''' MainPanel in place of RadDockLayout1.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control22(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim __ctrl1 As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control23()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control24()
        __ctrl.Add(__ctrl2)
        Dim __ctrl3 As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control25()
        __ctrl.Add(__ctrl3)
        Dim __ctrl4 As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control26()
        __ctrl.Add(__ctrl4)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control21() As Global.Telerik.Web.UI.AjaxSetting
        Dim __ctrl As New Global.Telerik.Web.UI.AjaxSetting()
        ' A postback from RefreshChartButton refreshes the graph options and MainPanel. Unlike the
        ' manager's own setting, it does not refresh RadDockLayout1.
        __ctrl.AjaxControlID = "RefreshChartButton"
        Me.__BuildControl__control22(__ctrl.UpdatedControls)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Targets PasswordsPanel by ID. Unlike MainPanel, no render mode is set, so it keeps the
    ''' control's default.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control29() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "PasswordsPanel"
        Return __ctrl
    End Function

End Class
End Namespace
