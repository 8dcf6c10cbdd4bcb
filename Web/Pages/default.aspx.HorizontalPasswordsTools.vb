' Builds two dropdown panels of a navigation menu: the Passwords item with a templated panel of
' action links, and the opening and links of a Tools panel. Each link is a LinkButton whose client
' click calls navMenuItemClicked with its own label and 'H_RadMenu' and then returns false, so a
' click runs browser script instead of posting back. A button's icon and caption come from a
' literal attached as its child, and separator literals between buttons close one psMenu div and
' open the next, so the order in which children are added determines whether the markup is
' balanced. A template method adds the Passwords panel's children in that order. A RadMenuItem
' holds that template, and the top-level Passwords item receives that RadMenuItem through its
' Items collection.
Imports Telerik.Web.UI
Imports System.Web.UI

Namespace ASP
Partial Public Class default_aspx
    Inherits Global._default

    ''' <summary>
    ''' Builds the link that asks the client script for 'Add Shared Password List', with its caption
    ''' taken from control286. The Passwords template adds it as its eighth child (__ctrl7), with a
    ''' psMenu separator on each side.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control285() As System.Web.UI.WebControls.LinkButton
        Dim __ctrl As New System.Web.UI.WebControls.LinkButton
        __ctrl.TemplateControl = Me
        ' The stylesheet skin is applied before the explicit settings below, so CssClass and the
        ' other values assigned afterwards override any skin value for the same property.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "NewPasswordListButton"
        __ctrl.CssClass = "RadMenu_Link"
        ' With validation off, page validators are not run if this button posts back. Because the
        ' click script returns false, a normal click does not post back at all.
        __ctrl.CausesValidation = false
        ' The label passed to navMenuItemClicked is the same text the button displays. 'H_RadMenu'
        ' is the second argument every link in both panels passes. The trailing return false
        ' cancels the anchor's default postback.
        __ctrl.OnClientClick = "navMenuItemClicked('Add Shared Password List', 'H_RadMenu');return false;"
        Dim __ctrl1 As System.Web.UI.LiteralControl
        __ctrl1 = Me.__BuildControl__control286
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        ' Adding the literal through the button's parser interface makes its icon and caption part
        ' of the button's own content, rendered inside the anchor instead of beside it.
        __parser.AddParsedSubObject(__ctrl1)
        ' Hands the finished button, with its content already attached, to the page's trace hook
        ' just before it is returned to the template method.
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 136188, 469, False)
        Return __ctrl
    End Function

    ''' <summary>
    ''' This separator follows the 'Add Shared Password List' button. It ends that button's psMenu
    ''' div and opens a new one for the bulk permissions button. The leading CRLF and spaces only
    ''' indent the emitted HTML.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control287() As System.Web.UI.LiteralControl
        Dim __ctrl As New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                    </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                    <div class=""psMenu"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        ")
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 136657, 240, True)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Icon and caption rendered inside BulkPermissionsButton. The caption repeats the label that
    ''' the button's click script passes.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control289() As System.Web.UI.LiteralControl
        Dim __ctrl As New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                <img src=""/images/black-bulk-permissions-16.png"" alt="""" class=""RadMenu_Navigation_Image""/>Administer Bulk Permissions" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        ")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 137097, 257, True)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Follows the same pattern for 'Administer Bulk Permissions'. Build methods pair by number:
    ''' button 288 takes its content from 289, and the template places separator 290 directly after
    ''' it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control288() As System.Web.UI.WebControls.LinkButton
        Dim __ctrl As New System.Web.UI.WebControls.LinkButton
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        ' Fixed IDs like this one are what server code and client script can use to find the
        ' button inside the template instance.
        __ctrl.ID = "BulkPermissionsButton"
        __ctrl.CssClass = "RadMenu_Link"
        __ctrl.CausesValidation = false
        __ctrl.OnClientClick = "navMenuItemClicked('Administer Bulk Permissions', 'H_RadMenu');return false;"
        Dim __ctrl1 As System.Web.UI.LiteralControl
        __ctrl1 = Me.__BuildControl__control289
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 136897, 474, False)
        Return __ctrl
    End Function

    ''' <summary>
    ''' This separator follows BulkPermissionsButton. It closes that button's psMenu div and opens
    ''' the div for ExpiringCalendarButton. It is __ctrl10 in the template's sequence.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control290() As System.Web.UI.LiteralControl
        Dim __ctrl As New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                    </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                    <div class=""psMenu"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        ")
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 137371, 240, True)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Calendar icon and caption shown inside ExpiringCalendarButton. The caption matches the
    ''' 'Expiring Passwords Calendar' label in that button's click script.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control292() As System.Web.UI.LiteralControl
        Dim __ctrl As New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                <img src=""/images/black-calendar-16.png"" alt="""" class=""RadMenu_Navigation_Image""/>Expiring Passwords Calendar" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        ")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 137812, 249, True)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the link for 'Expiring Passwords Calendar', taking its content from control292. The
    ''' template adds it as __ctrl11, between separators 290 and 293.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control291() As System.Web.UI.WebControls.LinkButton
        Dim __ctrl As New System.Web.UI.WebControls.LinkButton
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ExpiringCalendarButton"
        __ctrl.CssClass = "RadMenu_Link"
        __ctrl.CausesValidation = false
        __ctrl.OnClientClick = "navMenuItemClicked('Expiring Passwords Calendar', 'H_RadMenu');return false;"
        Dim __ctrl1 As System.Web.UI.LiteralControl
        __ctrl1 = Me.__BuildControl__control292
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 137611, 467, False)
        Return __ctrl
    End Function

    ''' <summary>
    ''' This separator follows ExpiringCalendarButton. It closes its psMenu div and opens one for
    ''' TemplatesButton. Its markup is identical to the other Passwords-panel separators; only its
    ''' position in the template differs.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control293() As System.Web.UI.LiteralControl
        Dim __ctrl As New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                    </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                    <div class=""psMenu"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        ")
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 138078, 240, True)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Templates icon and caption shown inside TemplatesButton, matching the 'Password List
    ''' Templates' label its click script sends.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control295() As System.Web.UI.LiteralControl
        Dim __ctrl As New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                <img src=""/images/black-password-list-templates-16.png"" alt="""" class=""RadMenu_Navigation_Image""/>Password List Templates" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        ")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 138508, 260, True)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the link for 'Password List Templates' with content from control295. The template
    ''' adds it as __ctrl13. Like every link here, its click stays in the browser.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control294() As System.Web.UI.WebControls.LinkButton
        Dim __ctrl As New System.Web.UI.WebControls.LinkButton
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "TemplatesButton"
        __ctrl.CssClass = "RadMenu_Link"
        __ctrl.CausesValidation = false
        __ctrl.OnClientClick = "navMenuItemClicked('Password List Templates', 'H_RadMenu');return false;"
        Dim __ctrl1 As System.Web.UI.LiteralControl
        __ctrl1 = Me.__BuildControl__control295
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 138318, 467, False)
        Return __ctrl
    End Function

    ''' <summary>
    ''' This separator follows TemplatesButton. It closes its psMenu div and opens the one for
    ''' RequestAccessPasswordListsButton.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control296() As System.Web.UI.LiteralControl
        Dim __ctrl As New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                    </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                    <div class=""psMenu"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        ")
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 138785, 240, True)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Request-access icon and caption for the password-lists button. The same image file is reused
    ''' by control301 for the passwords variant; only the caption differs.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control298() As System.Web.UI.LiteralControl
        Dim __ctrl As New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                <img src=""/images/black-request-access-16.png"" alt="""" class=""RadMenu_Navigation_Image""/>Request Access to Password Lists" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        ")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 139241, 260, True)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the link for 'Request Access to Password Lists' with content from control298. It is
    ''' added as __ctrl15, between separators 296 and 299.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control297() As System.Web.UI.WebControls.LinkButton
        Dim __ctrl As New System.Web.UI.WebControls.LinkButton
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RequestAccessPasswordListsButton"
        __ctrl.CssClass = "RadMenu_Link"
        __ctrl.CausesValidation = false
        __ctrl.OnClientClick = "navMenuItemClicked('Request Access to Password Lists', 'H_RadMenu');return false;"
        Dim __ctrl1 As System.Web.UI.LiteralControl
        __ctrl1 = Me.__BuildControl__control298
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 139025, 493, False)
        Return __ctrl
    End Function

    ''' <summary>
    ''' This separator follows RequestAccessPasswordListsButton. It closes that div and opens the
    ''' one for RequestAccessPasswordsButton.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control299() As System.Web.UI.LiteralControl
        Dim __ctrl As New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                    </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                    <div class=""psMenu"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        ")
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 139518, 240, True)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Caption 'Request Access to Passwords', shown with the same request-access icon as
    ''' control298. The click script tells the two links apart by their different labels.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control301() As System.Web.UI.LiteralControl
        Dim __ctrl As New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                <img src=""/images/black-request-access-16.png"" alt="""" class=""RadMenu_Navigation_Image""/>Request Access to Passwords" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        ")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 139965, 255, True)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the link for 'Request Access to Passwords' with content from control301. The template
    ''' adds it as __ctrl17.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control300() As System.Web.UI.WebControls.LinkButton
        Dim __ctrl As New System.Web.UI.WebControls.LinkButton
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RequestAccessPasswordsButton"
        __ctrl.CssClass = "RadMenu_Link"
        __ctrl.CausesValidation = false
        __ctrl.OnClientClick = "navMenuItemClicked('Request Access to Passwords', 'H_RadMenu');return false;"
        Dim __ctrl1 As System.Web.UI.LiteralControl
        __ctrl1 = Me.__BuildControl__control301
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 139758, 479, False)
        Return __ctrl
    End Function

    ''' <summary>
    ''' This separator follows RequestAccessPasswordsButton. It closes that div and opens the last
    ''' psMenu div of the panel, the one for ToggleButton.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control302() As System.Web.UI.LiteralControl
        Dim __ctrl As New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                    </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                    <div class=""psMenu"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        ")
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 140237, 240, True)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Toggle icon and caption shown inside ToggleButton, matching its 'Toggle All Password List
    ''' Visibility' click label.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control304() As System.Web.UI.LiteralControl
        Dim __ctrl As New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                <img src=""/images/black-toggle-visibility-16.png"" alt="""" class=""RadMenu_Navigation_Image""/>Toggle All Password List Visibility" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        ")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 140676, 266, True)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds ToggleButton, the last of the ten buttons in the Passwords panel. Its content comes
    ''' from control304, and only the closing literal control305 follows it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control303() As System.Web.UI.WebControls.LinkButton
        Dim __ctrl As New System.Web.UI.WebControls.LinkButton
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ToggleButton"
        __ctrl.CssClass = "RadMenu_Link"
        __ctrl.CausesValidation = false
        __ctrl.OnClientClick = "navMenuItemClicked('Toggle All Password List Visibility', 'H_RadMenu');return false;"
        Dim __ctrl1 As System.Web.UI.LiteralControl
        __ctrl1 = Me.__BuildControl__control304
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 140477, 482, False)
        Return __ctrl
    End Function

    ''' <summary>
    ''' The final literal of the Passwords template. Unlike the separators, it opens no new div.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control305() As System.Web.UI.LiteralControl
        ' Closes the last psMenu div, then the table cell, row and table, and adds two line breaks
        ' and the knob_down image. These closing tags assume a div, cell, row and table are still
        ' open at this point, so a button added or removed elsewhere needs a matching separator to
        ' keep this balance.
        Dim __ctrl As New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                    </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                            </tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        </table>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        <br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        <br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        <img alt="""" src=""/images/knob_down.png"" class=""rmItem rmLast"" style=""margin-left: 30px; margin-bottom: -20px;"" />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    ")
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 140959, 635, True)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills one template instance. The container passed in receives 21 children in strict
    ''' alternation: literal, button, literal, and so on, ending with a literal, which makes 11
    ''' literals and 10 buttons. Each separator literal closes the div opened by the literal before
    ''' it. Reordering these calls, or dropping a button without its neighbouring separator,
    ''' therefore leaves unbalanced HTML.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control274(ByVal __ctrl As System.Web.UI.Control)
        ' The first child is created at declaration and attached before any button. It is the only
        ' literal here that does not follow a button.
        Dim __ctrl0 As System.Web.UI.LiteralControl = Me.__BuildControl__control275
        Dim __ctrl1 As System.Web.UI.WebControls.LinkButton
        Dim __ctrl2 As System.Web.UI.LiteralControl
        Dim __ctrl3 As System.Web.UI.WebControls.LinkButton
        Dim __ctrl4 As System.Web.UI.LiteralControl
        Dim __ctrl5 As System.Web.UI.WebControls.LinkButton
        Dim __ctrl6 As System.Web.UI.LiteralControl
        Dim __ctrl7 As System.Web.UI.WebControls.LinkButton
        Dim __ctrl8 As System.Web.UI.LiteralControl
        Dim __ctrl9 As System.Web.UI.WebControls.LinkButton
        Dim __ctrl10 As System.Web.UI.LiteralControl
        Dim __ctrl11 As System.Web.UI.WebControls.LinkButton
        Dim __ctrl12 As System.Web.UI.LiteralControl
        Dim __ctrl13 As System.Web.UI.WebControls.LinkButton
        Dim __ctrl14 As System.Web.UI.LiteralControl
        Dim __ctrl15 As System.Web.UI.WebControls.LinkButton
        Dim __ctrl16 As System.Web.UI.LiteralControl
        Dim __ctrl17 As System.Web.UI.WebControls.LinkButton
        Dim __ctrl18 As System.Web.UI.LiteralControl
        Dim __ctrl19 As System.Web.UI.WebControls.LinkButton
        Dim __ctrl20 As System.Web.UI.LiteralControl
        ' The container is used through IParserAccessor so that children are added as parsed
        ' content. They render in the order added.
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl0)
        ' Even-numbered locals hold literals and odd-numbered ones hold buttons. For example,
        ' __ctrl7 is the shared-list button from control285, and __ctrl8 is separator 287, which
        ' follows it.
        __ctrl1 = Me.__BuildControl__control276
        __parser.AddParsedSubObject(__ctrl1)
        __ctrl2 = Me.__BuildControl__control278
        __parser.AddParsedSubObject(__ctrl2)
        __ctrl3 = Me.__BuildControl__control279
        __parser.AddParsedSubObject(__ctrl3)
        __ctrl4 = Me.__BuildControl__control281
        __parser.AddParsedSubObject(__ctrl4)
        __ctrl5 = Me.__BuildControl__control282
        __parser.AddParsedSubObject(__ctrl5)
        __ctrl6 = Me.__BuildControl__control284
        __parser.AddParsedSubObject(__ctrl6)
        __ctrl7 = Me.__BuildControl__control285
        __parser.AddParsedSubObject(__ctrl7)
        __ctrl8 = Me.__BuildControl__control287
        __parser.AddParsedSubObject(__ctrl8)
        ' The bulk permissions button goes in here. Its separator pair is 287 before it and 290
        ' after it.
        __ctrl9 = Me.__BuildControl__control288
        __parser.AddParsedSubObject(__ctrl9)
        __ctrl10 = Me.__BuildControl__control290
        __parser.AddParsedSubObject(__ctrl10)
        __ctrl11 = Me.__BuildControl__control291
        __parser.AddParsedSubObject(__ctrl11)
        __ctrl12 = Me.__BuildControl__control293
        __parser.AddParsedSubObject(__ctrl12)
        __ctrl13 = Me.__BuildControl__control294
        __parser.AddParsedSubObject(__ctrl13)
        __ctrl14 = Me.__BuildControl__control296
        __parser.AddParsedSubObject(__ctrl14)
        __ctrl15 = Me.__BuildControl__control297
        __parser.AddParsedSubObject(__ctrl15)
        __ctrl16 = Me.__BuildControl__control299
        __parser.AddParsedSubObject(__ctrl16)
        __ctrl17 = Me.__BuildControl__control300
        __parser.AddParsedSubObject(__ctrl17)
        __ctrl18 = Me.__BuildControl__control302
        __parser.AddParsedSubObject(__ctrl18)
        ' Adds ToggleButton, the last button. Only the closing literal is added after it.
        __ctrl19 = Me.__BuildControl__control303
        __parser.AddParsedSubObject(__ctrl19)
        ' The closing literal must be added last, because it ends the table that the earlier
        ' literals left open.
        __ctrl20 = Me.__BuildControl__control305
        __parser.AddParsedSubObject(__ctrl20)
    End Sub

    ''' <summary>
    ''' Creates the single child item of the Passwords menu. Its whole body is drawn by the item
    ''' template, so it sets no text or image. The Value 'PasswordsTemplate' distinguishes it from
    ''' the parent, whose Value is 'Passwords'.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control273() As Telerik.Web.UI.RadMenuItem
        Dim __ctrl As New Telerik.Web.UI.RadMenuItem()
        ' The skin is applied through the Control cast before the template and value are set, so
        ' those later assignments are not replaced by skin values.
        CType(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me)
        ' CompiledTemplateBuilder wraps control274 in a BuildTemplateMethod delegate. The links
        ' are therefore built each time the template is instantiated into a container, not once
        ' when this item is created.
        __ctrl.ItemTemplate = New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control274))
        __ctrl.Value = "PasswordsTemplate"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 132964, 8717, False)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds the template item to the collection it is given. control270 passes a fresh item's
    ''' Items, so that item ends up with exactly this one child.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control272(ByVal __ctrl As Telerik.Web.UI.RadMenuItemCollection)
        Dim __ctrl1 As Telerik.Web.UI.RadMenuItem

        __ctrl1 = Me.__BuildControl__control273
        __ctrl.Add(__ctrl1)
    End Sub

    ''' <summary>
    ''' Builds the top-level Passwords item, which shows a black icon normally and a red icon when
    ''' selected, clicked or hovered. It carries a page-level onclick and holds the template panel
    ''' as its only child.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control270() As Telerik.Web.UI.RadMenuItem
        Dim __ctrl As New Telerik.Web.UI.RadMenuItem()
        CType(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me)
        __ctrl.Value = "Passwords"
        ' The group offsets shift the dropdown panel by -8 vertically and 20 horizontally from
        ' where it would otherwise appear.
        __ctrl.GroupSettings.OffsetY = -8
        __ctrl.GroupSettings.OffsetX = 20
        ' The item starts selected, so it renders with SelectedImageUrl (the red icon) instead of
        ' ImageUrl from the first response.
        __ctrl.Selected = true
        __ctrl.SelectedImageUrl = "/images/nav-passwords-red.png"
        __ctrl.ClickedImageUrl = "/images/nav-passwords-red.png"
        __ctrl.HoveredImageUrl = "/images/nav-passwords-red.png"
        __ctrl.ImageUrl = "/images/nav-passwords-black.png"
        ' The onclick attribute is set through IAttributeAccessor on the item's rendered element.
        ' It calls navMenuClicked with 'Passwords Home', a different function from the
        ' navMenuItemClicked calls the panel's links make.
        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("onclick", "navMenuClicked('Passwords Home');")
        ' The group settings reach control271 only after the offsets above are set. Any value it
        ' assigns to the same properties would therefore replace them.
        Me.__BuildControl__control271(__ctrl.GroupSettings)
        ' Children are attached last, after the item's appearance and group settings are in place.
        Me.__BuildControl__control272(__ctrl.Items)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 132436, 9363, False)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Sets the group settings it receives to expand upward, so the owning item's submenu opens
    ''' above the item instead of below it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control307(ByVal __ctrl As Telerik.Web.UI.RadMenuItemGroupSettings)
        __ctrl.ExpandDirection = Telerik.Web.UI.ExpandDirection.Up
    End Sub

    ''' <summary>
    ''' Opening literal of the Tools panel. It plays the same role that the first literal plays in
    ''' the Passwords template.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control311() As System.Web.UI.LiteralControl
        ' The markup is a 24px 'Tools' title, a close link whose onclick calls
        ' collapseMenu('Tools'), and a divider line. It then opens a 250-pixel table with one row
        ' and one cell, and ends by opening the psMenu div that the first tool button sits in.
        Dim __ctrl As New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        <div class=""title"" style=""font-size: 24px;"">Tools</div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        <div style=""float: right; margin-top: -42px; margin-right: -45px;""><a href=""#"" onclick=""collapseMenu('Tools');"" title=""Close menu"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                            <img src=""/images/black-close-16.png"" alt="""" class=""RadMenu_Navigation_Image"" height=""10"" width=""10"" /></a></div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        <div style=""border-bottom: 1px solid #E9EAF1; margin-bottom: 10px;""></div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        <table style=""width: 250px; border: none;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                            <tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                <td style=""vertical-align: top;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                   <div class=""psMenu"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                            ")
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 142417, 1044, True)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Generator icon and caption shown inside PasswordGeneratorButton, matching the 'Password
    ''' Generator' label its click script sends.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control313() As System.Web.UI.LiteralControl
        Dim __ctrl As New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                                <img src=""/images/black-password-generators-16.png"" alt="""" class=""RadMenu_Navigation_Image"" />Password Generator" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                            ")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 143654, 272, True)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the first Tools link, 'Password Generator', with content from control313. It follows
    ''' the same skin, validation and return-false pattern as the Passwords links, including the
    ''' 'H_RadMenu' argument.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control312() As System.Web.UI.WebControls.LinkButton
        Dim __ctrl As New System.Web.UI.WebControls.LinkButton
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "PasswordGeneratorButton"
        __ctrl.CssClass = "RadMenu_Link"
        __ctrl.CausesValidation = false
        __ctrl.OnClientClick = "navMenuItemClicked('Password Generator', 'H_RadMenu');return false;"
        Dim __ctrl1 As System.Web.UI.LiteralControl
        __ctrl1 = Me.__BuildControl__control313
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 143461, 482, False)
        Return __ctrl
    End Function

    ''' <summary>
    ''' This separator follows PasswordGeneratorButton. It closes its psMenu div and opens the next.
    ''' It is indented deeper than the Passwords separators but plays the same role.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control314() As System.Web.UI.LiteralControl
        Dim __ctrl As New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        <div class=""psMenu"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                            ")
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 143943, 252, True)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Launcher icon and caption shown inside RemoteSessionButtonButton, matching its 'Remote
    ''' Session Launcher' click label.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control316() As System.Web.UI.LiteralControl
        Dim __ctrl As New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                                <img src=""/images/black-launcher-16.png"" alt="""" class=""RadMenu_Navigation_Image""/>Remote Session Launcher" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                            ")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 144395, 265, True)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the 'Remote Session Launcher' link with content from control316. Its ID,
    ''' RemoteSessionButtonButton, is what any lookup by ID must use.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control315() As System.Web.UI.WebControls.LinkButton
        Dim __ctrl As New System.Web.UI.WebControls.LinkButton
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RemoteSessionButtonButton"
        __ctrl.CssClass = "RadMenu_Link"
        __ctrl.CausesValidation = false
        __ctrl.OnClientClick = "navMenuItemClicked('Remote Session Launcher', 'H_RadMenu');return false;"
        Dim __ctrl1 As System.Web.UI.LiteralControl
        __ctrl1 = Me.__BuildControl__control316
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 144195, 482, False)
        Return __ctrl
    End Function

    ''' <summary>
    ''' This separator follows RemoteSessionButtonButton. It closes that div and opens the div for
    ''' SelfDestructButton.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control317() As System.Web.UI.LiteralControl
        Dim __ctrl As New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        <div class=""psMenu"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                            ")
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 144677, 252, True)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Self-destruct icon and caption shown inside SelfDestructButton, matching its 'Self Destruct
    ''' Message' click label.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control319() As System.Web.UI.LiteralControl
        Dim __ctrl As New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                                <img src=""/images/black-self-destruct-16.png"" alt="""" class=""RadMenu_Navigation_Image""/>Self Destruct Message" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                            ")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 145120, 268, True)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the 'Self Destruct Message' link with content from control319. The closing literal
    ''' control320 ends the div it sits in.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control318() As System.Web.UI.WebControls.LinkButton
        Dim __ctrl As New System.Web.UI.WebControls.LinkButton
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "SelfDestructButton"
        __ctrl.CssClass = "RadMenu_Link"
        __ctrl.CausesValidation = false
        __ctrl.OnClientClick = "navMenuItemClicked('Self Destruct Message', 'H_RadMenu');return false;"
        Dim __ctrl1 As System.Web.UI.LiteralControl
        __ctrl1 = Me.__BuildControl__control319
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 144929, 476, False)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Closing literal of the Tools panel. It ends the last psMenu div, then the cell, row and
    ''' table opened by control311.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control320() As System.Web.UI.LiteralControl
        ' Unlike the Passwords closing literal, this one adds four more line breaks before the
        ' knob_down image and has no blank line after the table. This lengthens the Tools panel
        ' before its bottom image.
        Dim __ctrl As New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                            </tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        </table>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        <br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        <br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        <br /><br /><br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        <img alt="""" src=""/images/knob_down.png"" class=""rmItem rmLast"" style=""margin-left: 30px; margin-bottom: -20px;"" />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    ")
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 145405, 719, True)
        Return __ctrl
    End Function

End Class
End Namespace
