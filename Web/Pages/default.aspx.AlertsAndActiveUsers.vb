Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class default_aspx
    Inherits Global._default

    ''' <summary>
    ''' Builds the server controls for a row of status notices, a clipboard button and an
    ''' active-users cell on the default page. Each notice is a div holding three things: a lead-in
    ''' literal, an anchor that wraps a Label, and a trailing spacing literal. Each container
    ''' builder calls its child builders and appends the results through
    ''' IParserAccessor.AddParsedSubObject, so the order of those calls is the order of the rendered
    ''' HTML. Each builder of a named control stores the new control in the page field of the same
    ''' name, which lets page code later set label text or visibility. Every builder passes its
    ''' control and fixed values to __PageInspector_SetTraceData before returning it. The literal
    ''' builders emit whitespace, &amp;nbsp; padding and raw td, tr and table tags, so the table's
    ''' nesting is spread across several separate literals.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlQueuedEmailsDiv() As HtmlGenericControl
        Dim __ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        ' Publishing the div to the QueuedEmailsDiv field is the only way page code can reach it
        ' by name, for example to fill the NoEmails label or change its style.
        Me.QueuedEmailsDiv = __ctrl
        __ctrl.ID = "QueuedEmailsDiv"
        ' The inline style goes out as a raw attribute through IAttributeAccessor. Because of
        ' display: none, the div is sent in the HTML but hidden, so client script can reveal it
        ' without a postback, unlike the sibling divs that use Visible = False and are never sent.
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "float: left; font-size: 13px; color: White; padding-top: 9px; display: none;")
        Dim __ctrl1 As LiteralControl = Me.__BuildControl__control37()
        Dim __ctrl2 As Label
        Dim __ctrl3 As LiteralControl
        ' Children are appended in this order: lead-in literal, the NoEmails label, then the
        ' trailing literal. Swapping these calls reorders the rendered output.
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl1)
        __ctrl2 = Me.__BuildControlNoEmails()
        __parser.AddParsedSubObject(__ctrl2)
        __ctrl3 = Me.__BuildControl__control38()
        __parser.AddParsedSubObject(__ctrl3)
        ' VB's Dim __traceData(4) gives an upper bound of 4, so the array has five slots, 0
        ' through 4: the control, Nothing, two fixed integers, and a flag. Across this file the
        ' flag is True for plain literals and False for named server controls.
        Dim __traceData(4) As Object
        __traceData(0) = __ctrl
        __traceData(1) = Nothing
        __traceData(2) = 88099
        __traceData(3) = 539
        __traceData(4) = False
        Me.__PageInspector_SetTraceData(__traceData)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control39() As LiteralControl
        ' Holds only a line break and indentation, which the browser collapses to at most one
        ' space between inline content.
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                        ")
        Dim __traceData(4) As Object
        __traceData(0) = __ctrl
        __traceData(1) = Nothing
        __traceData(2) = 88638
        __traceData(3) = 42
        __traceData(4) = True
        Me.__PageInspector_SetTraceData(__traceData)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control40() As LiteralControl
        ' The three &nbsp; entities give the maintenance notice a leading gap that HTML whitespace
        ' collapsing cannot remove, unlike the line break and indentation before them.
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                            &nbsp;&nbsp;&nbsp;")
        Dim __traceData(4) As Object
        __traceData(0) = __ctrl
        __traceData(1) = Nothing
        __traceData(2) = 88812
        __traceData(3) = 64
        __traceData(4) = True
        Me.__PageInspector_SetTraceData(__traceData)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlAnnualMaintenanceLabel() As Label
        Dim __ctrl As Label = New Label()
        Me.AnnualMaintenanceLabel = __ctrl
        ' ApplyStyleSheetSkin runs before ID and Text are assigned, so any value the page's
        ' stylesheet theme skin sets for these properties is overridden by the assignments that
        ' follow.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "AnnualMaintenanceLabel"
        ' The text starts empty, so the surrounding anchor shows no visible link text until page
        ' code assigns some.
        __ctrl.Text = ""
        Dim __traceData(4) As Object
        __traceData(0) = __ctrl
        __traceData(1) = Nothing
        __traceData(2) = 89089
        __traceData(3) = 74
        __traceData(4) = False
        Me.__PageInspector_SetTraceData(__traceData)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlmaintenancehref() As HtmlAnchor
        Dim __ctrl As HtmlAnchor = New HtmlAnchor()
        Me.maintenancehref = __ctrl
        ' The link is a plain href with no client script. Together with Target _blank below, it
        ' opens the renewal page in a new browser window or tab.
        __ctrl.HRef = "https://www.vendor.example/renewmaintenance.aspx"
        __ctrl.ID = "maintenancehref"
        __ctrl.Target = "_blank"
        __ctrl.Title = "Click to renew your Annual Maintenance"
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "color: White; text-decoration: underline;")
        ' The label is the anchor's only child, so the clickable, underlined area is exactly the
        ' label's text.
        Dim __ctrl1 As Label = Me.__BuildControlAnnualMaintenanceLabel()
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl1)
        Dim __traceData(4) As Object
        __traceData(0) = __ctrl
        __traceData(1) = Nothing
        __traceData(2) = 88876
        __traceData(3) = 291
        __traceData(4) = False
        Me.__PageInspector_SetTraceData(__traceData)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control41() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl("&nbsp;&nbsp;" & vbCrLf & "                                        ")
        Dim __traceData(4) As Object
        __traceData(0) = __ctrl
        __traceData(1) = Nothing
        __traceData(2) = 89167
        __traceData(3) = 54
        __traceData(4) = True
        Me.__PageInspector_SetTraceData(__traceData)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlAnnualMaintenanceDiv() As HtmlGenericControl
        Dim __ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        Me.AnnualMaintenanceDiv = __ctrl
        __ctrl.ID = "AnnualMaintenanceDiv"
        ' With Visible = False the server skips rendering this div and everything inside it.
        ' Unlike the display: none divs, it therefore cannot be shown from client script; page
        ' code must set Visible to True during the request.
        __ctrl.Visible = False
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "float: left; font-size: 13px; color: White; padding-top: 9px;")
        Dim __ctrl1 As LiteralControl = Me.__BuildControl__control40()
        Dim __ctrl2 As HtmlAnchor
        Dim __ctrl3 As LiteralControl
        ' The anchor sits between the &nbsp; indent literal and the trailing spacing literal.
        ' Keeping this order keeps the link flanked by its padding.
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl1)
        __ctrl2 = Me.__BuildControlmaintenancehref()
        __parser.AddParsedSubObject(__ctrl2)
        __ctrl3 = Me.__BuildControl__control41()
        __parser.AddParsedSubObject(__ctrl3)
        Dim __traceData(4) As Object
        __traceData(0) = __ctrl
        __traceData(1) = Nothing
        __traceData(2) = 88680
        __traceData(3) = 547
        __traceData(4) = False
        Me.__PageInspector_SetTraceData(__traceData)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control42() As LiteralControl
        ' This repeats the whitespace of __BuildControl__control39 but is a separate instance,
        ' because an ASP.NET control can belong to only one parent's Controls collection.
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                        ")
        Dim __traceData(4) As Object
        __traceData(0) = __ctrl
        __traceData(1) = Nothing
        __traceData(2) = 89227
        __traceData(3) = 42
        __traceData(4) = True
        Me.__PageInspector_SetTraceData(__traceData)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control43() As LiteralControl
        ' This caption text sits outside the anchor, so only the label that follows it is
        ' clickable.
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                            Pending Access Requests" & vbCrLf & "                                            ")
        Dim __traceData(4) As Object
        __traceData(0) = __ctrl
        __traceData(1) = Nothing
        __traceData(2) = 89404
        __traceData(3) = 115
        __traceData(4) = True
        Me.__PageInspector_SetTraceData(__traceData)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPendingAccessRequestsLabel() As Label
        Dim __ctrl As Label = New Label()
        Me.PendingAccessRequestsLabel = __ctrl
        ' As with the other labels, the skin is applied first so the explicit ID and empty Text
        ' take precedence.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "PendingAccessRequestsLabel"
        __ctrl.Text = ""
        Dim __traceData(4) As Object
        __traceData(0) = __ctrl
        __traceData(1) = Nothing
        __traceData(2) = 89666
        __traceData(3) = 78
        __traceData(4) = False
        Me.__PageInspector_SetTraceData(__traceData)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlA1() As HtmlAnchor
        Dim __ctrl As HtmlAnchor = New HtmlAnchor()
        Me.A1 = __ctrl
        __ctrl.ID = "A1"
        __ctrl.HRef = "#"
        ' The handler ends with return false, which cancels navigation to href "#". Clicking
        ' therefore runs viewPendingAccessRequests without jumping the page or adding # to the
        ' address.
        CType(__ctrl, IAttributeAccessor).SetAttribute("onclick", "viewPendingAccessRequests(); return false;")
        __ctrl.Title = ""
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "color: White; text-decoration: underline;")
        Dim __ctrl1 As Label = Me.__BuildControlPendingAccessRequestsLabel()
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl1)
        Dim __traceData(4) As Object
        __traceData(0) = __ctrl
        __traceData(1) = Nothing
        __traceData(2) = 89519
        __traceData(3) = 229
        __traceData(4) = False
        Me.__PageInspector_SetTraceData(__traceData)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control44() As LiteralControl
        ' The two &nbsp; entities add a fixed gap after the link before the next floated notice.
        ' The same ending is used by the maintenance and trial notices.
        Dim __ctrl As LiteralControl = New LiteralControl("&nbsp;&nbsp;" & vbCrLf & "                                        ")
        Dim __traceData(4) As Object
        __traceData(0) = __ctrl
        __traceData(1) = Nothing
        __traceData(2) = 89748
        __traceData(3) = 54
        __traceData(4) = True
        Me.__PageInspector_SetTraceData(__traceData)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPendingAccessRequestsDiv() As HtmlGenericControl
        Dim __ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        Me.PendingAccessRequestsDiv = __ctrl
        __ctrl.ID = "PendingAccessRequestsDiv"
        ' Like QueuedEmailsDiv, this div is rendered but hidden by display: none, so its
        ' visibility is left to client-side style changes rather than to the server's Visible
        ' flag.
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "float: left; font-size: 13px; color: White; padding-top: 9px; display: none;")
        Dim __ctrl1 As LiteralControl = Me.__BuildControl__control43()
        Dim __ctrl2 As HtmlAnchor
        Dim __ctrl3 As LiteralControl
        ' Children are appended in order: caption literal, the A1 anchor with its label, then
        ' spacing. The caption therefore always precedes the link.
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl1)
        __ctrl2 = Me.__BuildControlA1()
        __parser.AddParsedSubObject(__ctrl2)
        __ctrl3 = Me.__BuildControl__control44()
        __parser.AddParsedSubObject(__ctrl3)
        Dim __traceData(4) As Object
        __traceData(0) = __ctrl
        __traceData(1) = Nothing
        __traceData(2) = 89269
        __traceData(3) = 539
        __traceData(4) = False
        Me.__PageInspector_SetTraceData(__traceData)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control45() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                        ")
        Dim __traceData(4) As Object
        __traceData(0) = __ctrl
        __traceData(1) = Nothing
        __traceData(2) = 89808
        __traceData(3) = 42
        __traceData(4) = True
        Me.__PageInspector_SetTraceData(__traceData)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control46() As LiteralControl
        ' Leading whitespace for the trial notice. It carries no text, unlike the caption literals
        ' of the pending-requests and password notices.
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                            ")
        Dim __traceData(4) As Object
        __traceData(0) = __ctrl
        __traceData(1) = Nothing
        __traceData(2) = 89977
        __traceData(3) = 46
        __traceData(4) = True
        Me.__PageInspector_SetTraceData(__traceData)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlTrialDaysLeft() As Label
        Dim __ctrl As Label = New Label()
        Me.TrialDaysLeft = __ctrl
        ' The label is created with empty text, so the trial anchor shows nothing until page code
        ' supplies the wording.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "TrialDaysLeft"
        __ctrl.Text = ""
        Dim __traceData(4) As Object
        __traceData(0) = __ctrl
        __traceData(1) = Nothing
        __traceData(2) = 90248
        __traceData(3) = 65
        __traceData(4) = False
        Me.__PageInspector_SetTraceData(__traceData)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlA3() As HtmlAnchor
        Dim __ctrl As HtmlAnchor = New HtmlAnchor()
        Me.A3 = __ctrl
        __ctrl.ID = "A3"
        __ctrl.HRef = "#"
        ' openMyRadWindow receives the help page path plus 640 and 440 as its other two arguments.
        ' Unlike A1, A2 and A4, this handler has no return false, so after it runs the browser
        ' still follows href "#".
        CType(__ctrl, IAttributeAccessor).SetAttribute("onclick", "openMyRadWindow('/help/trialinformation.aspx',640, 440);")
        __ctrl.Title = "Click to find out information about the Enterprise License trial"
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "color: White; text-decoration: underline;")
        ' The TrialDaysLeft label is the anchor's only child, so its text is the whole link.
        Dim __ctrl1 As Label = Me.__BuildControlTrialDaysLeft()
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl1)
        Dim __traceData(4) As Object
        __traceData(0) = __ctrl
        __traceData(1) = Nothing
        __traceData(2) = 90023
        __traceData(3) = 294
        __traceData(4) = False
        Me.__PageInspector_SetTraceData(__traceData)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control47() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl("&nbsp;&nbsp;" & vbCrLf & "                                        ")
        Dim __traceData(4) As Object
        __traceData(0) = __ctrl
        __traceData(1) = Nothing
        __traceData(2) = 90317
        __traceData(3) = 54
        __traceData(4) = True
        Me.__PageInspector_SetTraceData(__traceData)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlTrialDaysLeftDiv() As HtmlGenericControl
        Dim __ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        Me.TrialDaysLeftDiv = __ctrl
        __ctrl.ID = "TrialDaysLeftDiv"
        ' Visible = True is the default, so this div renders unless page code hides it. It is also
        ' the only notice div here that is neither Visible = False nor styled display: none, so it
        ' shows as soon as it renders.
        __ctrl.Visible = True
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "float: left; font-size: 13px; color: White; padding-top: 9px;")
        Dim __ctrl1 As LiteralControl = Me.__BuildControl__control46()
        Dim __ctrl2 As HtmlAnchor
        Dim __ctrl3 As LiteralControl
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl1)
        __ctrl2 = Me.__BuildControlA3()
        __parser.AddParsedSubObject(__ctrl2)
        __ctrl3 = Me.__BuildControl__control47()
        __parser.AddParsedSubObject(__ctrl3)
        Dim __traceData(4) As Object
        __traceData(0) = __ctrl
        __traceData(1) = Nothing
        __traceData(2) = 89850
        __traceData(3) = 527
        __traceData(4) = False
        Me.__PageInspector_SetTraceData(__traceData)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control48() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                        ")
        Dim __traceData(4) As Object
        __traceData(0) = __ctrl
        __traceData(1) = Nothing
        __traceData(2) = 90377
        __traceData(3) = 42
        __traceData(4) = True
        Me.__PageInspector_SetTraceData(__traceData)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control49() As LiteralControl
        ' Together with __BuildControl__control50, this brackets the FormsPasswordRestIn label.
        ' For example, label text "3 days" renders as "Password Reset Required in (3 days)"
        ' followed by two non-breaking spaces.
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                            Password Reset Required in (")
        Dim __traceData(4) As Object
        __traceData(0) = __ctrl
        __traceData(1) = Nothing
        __traceData(2) = 90576
        __traceData(3) = 74
        __traceData(4) = True
        Me.__PageInspector_SetTraceData(__traceData)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlFormsPasswordRestIn() As Label
        Dim __ctrl As Label = New Label()
        Me.FormsPasswordRestIn = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "FormsPasswordRestIn"
        ' The text starts empty, so until page code sets it the notice would read "Password Reset
        ' Required in ()". The div is hidden with Visible = False at build time.
        __ctrl.Text = ""
        Dim __traceData(4) As Object
        __traceData(0) = __ctrl
        __traceData(1) = Nothing
        __traceData(2) = 90835
        __traceData(3) = 71
        __traceData(4) = False
        Me.__PageInspector_SetTraceData(__traceData)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlA4() As HtmlAnchor
        Dim __ctrl As HtmlAnchor = New HtmlAnchor()
        Me.A4 = __ctrl
        __ctrl.ID = "A4"
        __ctrl.HRef = "#"
        ' Returning false after viewPasswordResetPage cancels the "#" navigation, as with A1 and
        ' A2.
        CType(__ctrl, IAttributeAccessor).SetAttribute("onclick", "viewPasswordResetPage(); return false;")
        __ctrl.Title = "Click to reset your Passwordstate Password"
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "color: White; text-decoration: underline;")
        Dim __ctrl1 As Label = Me.__BuildControlFormsPasswordRestIn()
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl1)
        Dim __traceData(4) As Object
        __traceData(0) = __ctrl
        __traceData(1) = Nothing
        __traceData(2) = 90650
        __traceData(3) = 260
        __traceData(4) = False
        Me.__PageInspector_SetTraceData(__traceData)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control50() As LiteralControl
        ' The leading ")" closes the parenthesis opened by __BuildControl__control49. Moving the
        ' label or this literal independently would break the bracketed wording.
        Dim __ctrl As LiteralControl = New LiteralControl(")&nbsp;&nbsp;" & vbCrLf & "                                        ")
        Dim __traceData(4) As Object
        __traceData(0) = __ctrl
        __traceData(1) = Nothing
        __traceData(2) = 90910
        __traceData(3) = 55
        __traceData(4) = True
        Me.__PageInspector_SetTraceData(__traceData)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlFormsPasswordResetReminder() As HtmlGenericControl
        Dim __ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        Me.FormsPasswordResetReminder = __ctrl
        __ctrl.ID = "FormsPasswordResetReminder"
        __ctrl.Visible = False
        ' Unlike the other notice divs, this one adds padding-left: 5px. It is not rendered at all
        ' until page code sets Visible to True, because the server skips controls with Visible =
        ' False.
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "float: left; font-size: 13px; color: White; padding-top: 9px; padding-left: 5px;")
        Dim __ctrl1 As LiteralControl = Me.__BuildControl__control49()
        Dim __ctrl2 As HtmlAnchor
        Dim __ctrl3 As LiteralControl
        ' The order of caption, anchor and closing literal must stay fixed so the label lands
        ' inside the parentheses.
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl1)
        __ctrl2 = Me.__BuildControlA4()
        __parser.AddParsedSubObject(__ctrl2)
        __ctrl3 = Me.__BuildControl__control50()
        __parser.AddParsedSubObject(__ctrl3)
        Dim __traceData(4) As Object
        __traceData(0) = __ctrl
        __traceData(1) = Nothing
        __traceData(2) = 90419
        __traceData(3) = 552
        __traceData(4) = False
        Me.__PageInspector_SetTraceData(__traceData)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control51() As LiteralControl
        ' This literal closes the table cell holding the notice divs and opens the next cell for
        ' the clipboard button, so the notices and the button sit in sibling td elements. Changes
        ' to the table layout must keep these tag fragments balanced with those in
        ' __BuildControl__control52 and __BuildControl__control59.
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                    </td>" & vbCrLf & "                                    <td>" & vbCrLf & "                                        ")
        Dim __traceData(4) As Object
        __traceData(0) = __ctrl
        __traceData(1) = Nothing
        __traceData(2) = 90971
        __traceData(3) = 127
        __traceData(4) = True
        Me.__PageInspector_SetTraceData(__traceData)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlClearClipboardButton() As LinkButton
        Dim __ctrl As LinkButton = New LinkButton()
        Me.ClearClipboardButton = __ctrl
        ' The skin is applied before any property is set, so the explicit class, text and style
        ' below win over skin values.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ClearClipboardButton"
        CType(__ctrl, IAttributeAccessor).SetAttribute("class", "ClearClipboardButton")
        ' The data-clipboard-text attribute carries a single space as the text client script
        ' places on the clipboard, which replaces the clipboard's earlier contents.
        CType(__ctrl, IAttributeAccessor).SetAttribute("data-clipboard-text", " ")
        ' CausesValidation = False lets this button post back even when validators elsewhere on
        ' the page would fail.
        __ctrl.CausesValidation = False
        __ctrl.Text = "Clear Data from Clipboard"
        ' A LinkButton runs OnClientClick before its postback script. Because the code returns
        ' clearNonIEClipboard's result, a false result cancels the postback and a true result lets
        ' it reach the server.
        __ctrl.OnClientClick = "return clearNonIEClipboard();"
        ' display: none keeps the button rendered but hidden, so client script can show it without
        ' a postback. The float: right and fixed width of 150px place it at the right edge of its
        ' cell.
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "display: none; width: 150px; float: right;")
        Dim __traceData(4) As Object
        __traceData(0) = __ctrl
        __traceData(1) = Nothing
        __traceData(2) = 91098
        __traceData(3) = 267
        __traceData(4) = False
        Me.__PageInspector_SetTraceData(__traceData)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control52() As LiteralControl
        ' Closes the clipboard button's cell. The whitespace after it leads into the ActiveUsersTD
        ' cell, which is a server control rather than a literal tag.
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                    </td>" & vbCrLf & "                                    ")
        Dim __traceData(4) As Object
        __traceData(0) = __ctrl
        __traceData(1) = Nothing
        __traceData(2) = 91365
        __traceData(3) = 81
        __traceData(4) = True
        Me.__PageInspector_SetTraceData(__traceData)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control53() As LiteralControl
        ' This is the first child of ActiveUsersTD. It holds only whitespace that separates the
        ' td's opening tag from the active-users div.
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                    " & vbCrLf & "                                        ")
        Dim __traceData(4) As Object
        __traceData(0) = __ctrl
        __traceData(1) = Nothing
        __traceData(2) = 91617
        __traceData(3) = 80
        __traceData(4) = True
        Me.__PageInspector_SetTraceData(__traceData)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control54() As LiteralControl
        ' The caption sits outside the A2 anchor, so only the count label is clickable.
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                            Active Users" & vbCrLf & "                                            ")
        Dim __traceData(4) As Object
        __traceData(0) = __ctrl
        __traceData(1) = Nothing
        __traceData(2) = 91796
        __traceData(3) = 104
        __traceData(4) = True
        Me.__PageInspector_SetTraceData(__traceData)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control55() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                                ")
        Dim __traceData(4) As Object
        __traceData(0) = __ctrl
        __traceData(1) = Nothing
        __traceData(2) = 92037
        __traceData(3) = 50
        __traceData(4) = True
        Me.__PageInspector_SetTraceData(__traceData)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlActiveUsersLabel() As Label
        Dim __ctrl As Label = New Label()
        Me.ActiveUsersLabel = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ActiveUsersLabel"
        ' Unlike the other labels, this one starts with text "(1)" already in parentheses. Any
        ' replacement must include its own brackets to keep the same look.
        __ctrl.Text = "(1)"
        Dim __traceData(4) As Object
        __traceData(0) = __ctrl
        __traceData(1) = Nothing
        __traceData(2) = 92087
        __traceData(3) = 71
        __traceData(4) = False
        Me.__PageInspector_SetTraceData(__traceData)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control56() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                            ")
        Dim __traceData(4) As Object
        __traceData(0) = __ctrl
        __traceData(1) = Nothing
        __traceData(2) = 92158
        __traceData(3) = 46
        __traceData(4) = True
        Me.__PageInspector_SetTraceData(__traceData)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlA2() As HtmlAnchor
        Dim __ctrl As HtmlAnchor = New HtmlAnchor()
        Me.A2 = __ctrl
        __ctrl.ID = "A2"
        __ctrl.HRef = "#"
        ' The handler returns false after viewActiveUsers, so the "#" href is never followed.
        CType(__ctrl, IAttributeAccessor).SetAttribute("onclick", "viewActiveUsers(); return false;")
        __ctrl.Title = ""
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "color: White; text-decoration: underline;")
        Dim __ctrl1 As LiteralControl = Me.__BuildControl__control55()
        Dim __ctrl2 As Label
        Dim __ctrl3 As LiteralControl
        ' The anchor wraps whitespace literals on both sides of the label. Browser whitespace
        ' collapsing can leave a space inside the underlined link around the count.
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl1)
        __ctrl2 = Me.__BuildControlActiveUsersLabel()
        __parser.AddParsedSubObject(__ctrl2)
        __ctrl3 = Me.__BuildControl__control56()
        __parser.AddParsedSubObject(__ctrl3)
        Dim __traceData(4) As Object
        __traceData(0) = __ctrl
        __traceData(1) = Nothing
        __traceData(2) = 91900
        __traceData(3) = 308
        __traceData(4) = False
        Me.__PageInspector_SetTraceData(__traceData)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control57() As LiteralControl
        ' This starts with spaces rather than a line break, so it continues straight after the
        ' anchor's closing tag before the cell's indentation.
        Dim __ctrl As LiteralControl = New LiteralControl("                                         " & vbCrLf & "                                        ")
        Dim __traceData(4) As Object
        __traceData(0) = __ctrl
        __traceData(1) = Nothing
        __traceData(2) = 92208
        __traceData(3) = 83
        __traceData(4) = True
        Me.__PageInspector_SetTraceData(__traceData)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlActiveUsersDiv() As HtmlGenericControl
        Dim __ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        Me.ActiveUsersDiv = __ctrl
        __ctrl.ID = "ActiveUsersDiv"
        ' With Visible = False, the caption, link and count are not rendered until page code
        ' enables them. The style floats the block right with a 12px margin so it hugs the cell's
        ' right edge.
        __ctrl.Visible = False
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", " float: right; margin-right: 12px;")
        Dim __ctrl1 As LiteralControl = Me.__BuildControl__control54()
        Dim __ctrl2 As HtmlAnchor
        Dim __ctrl3 As LiteralControl
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl1)
        __ctrl2 = Me.__BuildControlA2()
        __parser.AddParsedSubObject(__ctrl2)
        __ctrl3 = Me.__BuildControl__control57()
        __parser.AddParsedSubObject(__ctrl3)
        Dim __traceData(4) As Object
        __traceData(0) = __ctrl
        __traceData(1) = Nothing
        __traceData(2) = 91697
        __traceData(3) = 600
        __traceData(4) = False
        Me.__PageInspector_SetTraceData(__traceData)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control58() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                    ")
        Dim __traceData(4) As Object
        __traceData(0) = __ctrl
        __traceData(1) = Nothing
        __traceData(2) = 92297
        __traceData(3) = 38
        __traceData(4) = True
        Me.__PageInspector_SetTraceData(__traceData)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlActiveUsersTD() As HtmlTableCell
        ' The HtmlTableCell is built with the "td" tag name and no visibility setting. The cell
        ' therefore always renders and keeps its place in the row, even when ActiveUsersDiv inside
        ' it is hidden.
        Dim __ctrl As HtmlTableCell = New HtmlTableCell("td")
        Me.ActiveUsersTD = __ctrl
        __ctrl.ID = "ActiveUsersTD"
        ' The font and color are set on the cell rather than on the inner div, so text in the cell
        ' inherits them. vertical-align: bottom with padding-bottom: 2px aligns it with the bottom
        ' of the row.
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "font-family: 'Segoe UI',Tahoma,arial,sans-serif; font-size: 13px; color: White; padding-bottom: 2px; vertical-align: bottom;")
        Dim __ctrl1 As LiteralControl = Me.__BuildControl__control53()
        Dim __ctrl2 As HtmlGenericControl
        Dim __ctrl3 As LiteralControl
        ' The div is placed between two whitespace literals, so the cell's only visible content is
        ' ActiveUsersDiv.
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl1)
        __ctrl2 = Me.__BuildControlActiveUsersDiv()
        __parser.AddParsedSubObject(__ctrl2)
        __ctrl3 = Me.__BuildControl__control58()
        __parser.AddParsedSubObject(__ctrl3)
        Dim __traceData(4) As Object
        __traceData(0) = __ctrl
        __traceData(1) = Nothing
        __traceData(2) = 91446
        __traceData(3) = 894
        __traceData(4) = False
        Me.__PageInspector_SetTraceData(__traceData)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control59() As LiteralControl
        ' Closes the row and then the table opened before these cells, ending the structure whose
        ' cells were split by __BuildControl__control51 and __BuildControl__control52. Removing or
        ' moving this fragment would leave the table unclosed in the output.
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                </tr>" & vbCrLf & "                            " & vbCrLf & "                            </table>" & vbCrLf & "                            ")
        Dim __traceData(4) As Object
        __traceData(0) = __ctrl
        __traceData(1) = Nothing
        __traceData(2) = 92340
        __traceData(3) = 137
        __traceData(4) = True
        Me.__PageInspector_SetTraceData(__traceData)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control60() As LiteralControl
        ' Trailing indentation after the table; it affects only the layout of the HTML source.
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                ")
        Dim __traceData(4) As Object
        __traceData(0) = __ctrl
        __traceData(1) = Nothing
        __traceData(2) = 92629
        __traceData(3) = 34
        __traceData(4) = True
        Me.__PageInspector_SetTraceData(__traceData)
        Return __ctrl
    End Function
End Class
End Namespace
