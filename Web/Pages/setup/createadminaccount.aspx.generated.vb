' Builds the server-side control tree for the setup page that creates the first security
' administrator account. The head holds a stylesheet, jQuery, a title, a placeholder literal and
' inline script. The form holds Telerik script and AJAX managers, an AJAX panel with a read-only
' user ID, first name, surname and email fields and a Next link button, then two required-field
' validators and a message-box validation summary. FrameworkInitialize calls __BuildControlTree,
' which calls one builder per element and appends each result to its parent with
' IParserAccessor.AddParsedSubObject, so call order is render order. Named controls are also
' stored in fields inherited from setup_createadminaccount, and every built control goes to an
' optional tracing hook.
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
    ''' <summary>
    ''' Page class served for the setup URL; because it derives from setup_createadminaccount,
    ''' fields such as FirstName and NextButton are assigned here but declared in that base class,
    ''' while this class supplies markup construction and page settings.
    ''' </summary>
    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class setup_createadminaccount_aspx
        Inherits Global.setup_createadminaccount

        ''' <summary>
        ''' Shared by all instances in the application domain: False until the first constructor
        ''' fills __fileDependencies, after which later constructors skip that work and reuse the
        ''' stored list.
        ''' </summary>
        Private Shared __initialized As Boolean
        ''' <summary>
        ''' Holds the wrapped list returned by GetWrappedFileDependencies; it is built once in the
        ''' constructor and registered on each instance in FrameworkInitialize.
        ''' </summary>
        Private Shared __fileDependencies As Object
        ''' <summary>
        ''' Resolved once when the type initializes; Nothing when the tracing helper cannot be
        ''' found, which turns every __PageInspector_SetTraceData call into a no-op.
        ''' </summary>
        Private Shared __PageInspector_SetTraceDataMethod As System.Reflection.MethodInfo = __PageInspector_LoadHelper("SetTraceData")

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
            ' The page's own app-relative path; the same path is repeated as the first dependency
            ' below.
            Me.AppRelativeVirtualPath = "~/setup/createadminaccount.aspx"
            If Not __initialized Then
                ' Upper bound 1 gives two slots: the markup file and its VB code file, so a change
                ' to either one is tracked for this page.
                Dim dependencies(1) As String
                dependencies(0) = "~/setup/createadminaccount.aspx"
                dependencies(1) = "~/setup/createadminaccount.aspx.vb"
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
            ' ScriptTimeout is in seconds and is set on each construction, so it applies to every
            ' request this page handles.
            Me.Server.ScriptTimeout = 30000000
        End Sub

        ''' <summary>
        ''' Returning False stops the framework from wiring handlers by method name such as
        ''' Page_Load, so handlers in the base class must be attached with Handles or AddHandler.
        ''' </summary>
        Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
            Get
                Return False
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control2() As LiteralControl
            ' Doctype and opening html element, emitted as raw text before the head; a
            ' LiteralControl renders its string as written and is not parsed further.
            Dim ctrl As New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf)
            ' The array becomes the trace helper's argument list unchanged, with the control first
            ' and fixed values after it; every builder ends with the same call shape.
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 239, 68, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Looks the helper type up by assembly-qualified name with throwOnError False and
        ''' ignoreCase False, so a missing assembly yields Nothing instead of an exception.
        ''' </summary>
        Private Shared Function __PageInspector_LoadHelper(ByVal helperName As String) As System.Reflection.MethodInfo
            Dim helperType As System.Type = System.Type.GetType("Microsoft.VisualStudio.Web.PageInspector.Runtime.WebForms.TraceHelpers, Microsoft.VisualStudio.Web.PageInspector.Tracing, Version=14.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", False, False)
            If helperType IsNot Nothing Then
                ' GetMethod returns Nothing when no public method has this name, which the caller
                ' treats the same as a missing helper type.
                Return helperType.GetMethod(helperName)
            End If
            Return Nothing
        End Function

        Private Sub __PageInspector_SetTraceData(ByVal parameters As Object())
            ' Calls the resolved static helper with a Nothing target; when no helper was resolved
            ' the call is skipped, so building the page never depends on the tracing assembly
            ' being present.
            If __PageInspector_SetTraceDataMethod IsNot Nothing Then
                __PageInspector_SetTraceDataMethod.Invoke(Nothing, parameters)
            End If
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control3() As HtmlLink
            Dim ctrl As New HtmlLink()
            ' The ~ prefix is resolved to a client URL relative to the application when the link
            ' renders.
            ctrl.Href = "~/App_Themes/stylesheet-7721.css"
            ' HtmlLink exposes only Href as a typed property, so rel and type go in as raw
            ' attributes through IAttributeAccessor.
            CType(ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 343, 81, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control4() As LiteralControl
            ' Script reference written out literally with a root-absolute path; unlike the
            ' stylesheet link it gets no ~ resolution.
            Dim ctrl As New LiteralControl(vbCrLf & "<script src=""/App_JScript/jquery-1.9.1.min.js"" type=""text/javascript""></script>" & vbCrLf & "    ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 424, 87, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control6() As LiteralControl
            Dim ctrl As New LiteralControl("Passwordstate")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 518, 13, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control5() As HtmlTitle
            ' HtmlTitle receives its text as a parsed child literal rather than through a
            ' property, so the title renders from whatever children it holds.
            Dim ctrl As New HtmlTitle()
            Dim titleText As LiteralControl = Me.__BuildControl__control6()
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(titleText)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 511, 28, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControllitHead() As Literal
            ' Its Text is not set here, so this head placeholder renders nothing unless code
            ' assigns Me.litHead.Text before rendering.
            Dim ctrl As New Literal()
            Me.litHead = ctrl
            ctrl.ID = "litHead"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 541, 43, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control7() As LiteralControl
            ' pageLoad is called by the client AJAX framework once it has loaded and calls goNav
            ' on the parent window, so the page expects to sit in a frame whose parent defines
            ' goNav. DisableNextButton blocks double submission: when Page_IsValid is true and the
            ' button lacks the disabled class, it sets that class and the waiting text, then
            ' follows the button's own href (a LinkButton's postback script). A repeat click finds
            ' the class already set and does nothing; an invalid page only shows an alert.
            Dim ctrl As New LiteralControl(vbCrLf & vbCrLf &
                "<style type=""text/css"">" & vbCrLf & vbCrLf &
                "    .style1" & vbCrLf &
                "    {" & vbCrLf &
                "        width: 176px;" & vbCrLf &
                "    }" & vbCrLf & vbCrLf &
                "    </style>" & vbCrLf &
                "<script type=""text/javascript"" language=""javascript"">" & vbCrLf & vbCrLf &
                "    function pageLoad() {" & vbCrLf &
                "        parent.goNav('Create Admin Account');" & vbCrLf &
                "    }" & vbCrLf & vbCrLf &
                "    function DisableNextButton() {" & vbCrLf &
                "        if (Page_IsValid) {" & vbCrLf &
                "            if (document.getElementById('NextButton').className != 'aspNetDisabled stLink2_Disabled') {" & vbCrLf &
                "                document.getElementById('NextButton').className = 'aspNetDisabled stLink2_Disabled';" & vbCrLf &
                "                document.getElementById('NextButton').innerHTML = ""Please Wait..."";" & vbCrLf &
                "                window.location.href = document.getElementById('NextButton').href;" & vbCrLf &
                "            }" & vbCrLf &
                "        }" & vbCrLf &
                "        else" & vbCrLf &
                "            alert('Please check account details have been specified.');" & vbCrLf &
                "    }" & vbCrLf & vbCrLf &
                "</script>" & vbCrLf)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 584, 811, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlHead1() As HtmlHead
            ' Named head element, so the page gets a Header; children are appended in head order:
            ' stylesheet link, jQuery script, title, litHead placeholder, then the inline style
            ' and script.
            Dim ctrl As New HtmlHead("head")
            Me.Head1 = ctrl
            ctrl.ID = "Head1"
            Dim link As HtmlLink = Me.__BuildControl__control3()
            Dim scriptText As LiteralControl
            Dim title As HtmlTitle
            Dim headLiteral As Literal
            Dim styleText As LiteralControl
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(link)
            scriptText = Me.__BuildControl__control4()
            parser.AddParsedSubObject(scriptText)
            title = Me.__BuildControl__control5()
            parser.AddParsedSubObject(title)
            headLiteral = Me.__BuildControllitHead()
            parser.AddParsedSubObject(headLiteral)
            styleText = Me.__BuildControl__control7()
            parser.AddParsedSubObject(styleText)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 307, 1095, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control8() As LiteralControl
            ' Opens the body with the helpBody class; the matching close is in
            ' __BuildControl__control28.
            Dim ctrl As New LiteralControl(vbCrLf & "<body class=""helpBody"">" & vbCrLf & "    ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 1402, 31, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control9() As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "     ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 1465, 7, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadScriptManager1() As Telerik.Web.UI.RadScriptManager
            ' Appended first inside the form so that the AJAX manager and panel after it find a
            ' script manager on the page.
            Dim ctrl As New Telerik.Web.UI.RadScriptManager()
            Me.RadScriptManager1 = ctrl
            ctrl.ID = "RadScriptManager1"
            ' AsyncPostBackTimeout is in seconds: 3600 lets a partial postback run for up to one
            ' hour before the client reports a timeout.
            ctrl.AsyncPostBackTimeout = 3600
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 1472, 119, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control10() As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "    ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 1591, 6, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadAjaxManager1() As Telerik.Web.UI.RadAjaxManager
            Dim ctrl As New Telerik.Web.UI.RadAjaxManager()
            Me.RadAjaxManager1 = ctrl
            ' Applies the page's stylesheet theme skin for this control type before any property
            ' is set, so values assigned after this call override the skin; each control builder
            ' below follows the same order.
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RadAjaxManager1"
            ' Set through IAttributeAccessor, so the value is stored as a string in the control's
            ' attribute collection rather than assigned to a typed timeout property.
            CType(ctrl, IAttributeAccessor).SetAttribute("AsyncPostBackTimeout", "3600")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 1597, 168, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control11() As LiteralControl
            ' Opens outerPageContainer; it stays open across the panel and validators and is
            ' closed by __BuildControl__control27.
            Dim ctrl As New LiteralControl(vbCrLf & "     <div id=""outerPageContainer"" class=""outerPageContainer"">" & vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 1765, 73, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control12() As LiteralControl
            ' Opens the inner and padding containers and the title div; the title div closes at
            ' the start of __BuildControl__control13, and both containers close in
            ' __BuildControl__control23 at the end of the panel.
            Dim ctrl As New LiteralControl(vbCrLf &
                "            <div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: visible;"">" & vbCrLf &
                "                <div id=""paddingContainer"" class=""paddingContainer"">" & vbCrLf &
                "         <div class=""title"">")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 1962, 197, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlImage1() As Image
            Dim ctrl As New Image()
            Me.Image1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Image1"
            ' Icon shown before the title text; the ~ path is resolved against the application
            ' root at render time, and Baseline aligns it with that text.
            ctrl.ImageUrl = "~/images/black-security-admins-16.png"
            ctrl.ImageAlign = ImageAlign.Baseline
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 2159, 111, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control13() As LiteralControl
            ' Closes the title div, adds the divider, intro text and the start of the details
            ' table, leaving a label cell open for Label5 to fill.
            Dim ctrl As New LiteralControl("&nbsp;Create Admin Account</div> " & vbCrLf &
                "    <div class=""line"" style=""width: 225px;""></div>  " & vbCrLf &
                "        <!-- Beginning of Content Area -->" & vbCrLf &
                "        " & vbCrLf &
                "      <table style=""width: 600px;"">" & vbCrLf &
                "            <tr>" & vbCrLf &
                "                <td>" & vbCrLf &
                "                    Before you can begin to use Passwordstate, you must first create an account which will be given the 'Security Administrator' role ('Security Administrators' can manage all features within Passwordstate).<br /><br />" & vbCrLf &
                "                    " & vbCrLf &
                "                    Please verify the details below are correct, then click on the 'Next' button." & vbCrLf &
                "                    <br /><br />" & vbCrLf & vbCrLf &
                vbTab & "                <table>" & vbCrLf &
                vbTab & "                        <tr>" & vbCrLf &
                vbTab & "                            <td style=""height: 25px; width: 125px;"">")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 2270, 740, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabel5() As Label
            Dim ctrl As New Label()
            Me.Label5 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Label5"
            ctrl.Text = "UserID"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 3010, 64, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control14() As LiteralControl
            ' Closes the caption cell and opens the value cell that receives UserIDLabel.
            Dim ctrl As New LiteralControl("</td>" & vbCrLf & vbTab & "                            <td style=""height: 25px;"">")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 3074, 62, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlUserIDLabel() As Label
            Dim ctrl As New Label()
            Me.UserIDLabel = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "UserIDLabel"
            ' Starts with empty text; as a Label it shows the user ID without letting the user
            ' edit it, so its value has to be assigned in code.
            ctrl.Text = ""
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 3136, 63, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control15() As LiteralControl
            Dim ctrl As New LiteralControl("</td>" & vbCrLf &
                vbTab & "                        </tr>" & vbCrLf &
                vbTab & "                        <tr>" & vbCrLf &
                vbTab & "                            <td style=""height: 25px; width: 125px;"">")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 3199, 139, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabel1() As Label
            Dim ctrl As New Label()
            Me.Label1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Label1"
            ctrl.Text = "First Name"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 3338, 68, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control16() As LiteralControl
            ' Adds the required-field asterisk after the caption, closes that cell and opens the
            ' input cell for the text box that follows.
            Dim ctrl As New LiteralControl("<span class=""requiredField"">*</span></td>" & vbCrLf & vbTab & "                            <td style=""height: 25px;"">")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 3406, 98, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlFirstName() As TextBox
            Dim ctrl As New TextBox()
            Me.FirstName = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "FirstName"
            ' 200 pixels wide; MaxLength 50 renders as the input's maxlength attribute, which
            ' limits typing in the browser but does not cut posted values on the server.
            ctrl.Width = New Unit(200.0R, UnitType.Pixel)
            ctrl.MaxLength = 50
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 3504, 86, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control17() As LiteralControl
            ' Each row literal closes the previous value cell and row, then opens the next caption
            ' cell; the same pattern repeats for Surname and Email Address.
            Dim ctrl As New LiteralControl("</td>" & vbCrLf &
                vbTab & "                        </tr>" & vbCrLf &
                vbTab & "                        <tr>" & vbCrLf &
                vbTab & "                            <td style=""height: 25px; width: 125px;"">")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 3590, 139, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabel3() As Label
            Dim ctrl As New Label()
            Me.Label3 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Label3"
            ctrl.Text = "Surname"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 3729, 65, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control18() As LiteralControl
            Dim ctrl As New LiteralControl("<span class=""requiredField"">*</span></td>" & vbCrLf & vbTab & "                            <td style=""height: 25px;"">")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 3794, 98, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlSurname() As TextBox
            Dim ctrl As New TextBox()
            Me.Surname = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Surname"
            ctrl.Width = New Unit(200.0R, UnitType.Pixel)
            ctrl.MaxLength = 50
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 3892, 84, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control19() As LiteralControl
            Dim ctrl As New LiteralControl("</td>" & vbCrLf &
                vbTab & "                        </tr>" & vbCrLf &
                vbTab & "                        <tr>" & vbCrLf &
                vbTab & "                            <td style=""height: 25px; width: 125px;"">")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 3976, 139, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabel4() As Label
            Dim ctrl As New Label()
            Me.Label4 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Label4"
            ctrl.Text = "Email Address"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 4115, 71, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control20() As LiteralControl
            Dim ctrl As New LiteralControl("<span class=""requiredField"">*</span></td>" & vbCrLf & vbTab & "                            <td style=""height: 25px;"">")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 4186, 98, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlEmailAddress() As TextBox
            Dim ctrl As New TextBox()
            Me.EmailAddress = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "EmailAddress"
            ctrl.Width = New Unit(200.0R, UnitType.Pixel)
            ' Email allows up to 100 characters, twice the limit of the two name fields.
            ctrl.MaxLength = 100
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 4284, 90, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control21() As LiteralControl
            ' Closes the last row and the inner details table, adds a divider row, then opens a
            ' right-aligned cell for the Next button.
            Dim ctrl As New LiteralControl("</td>" & vbCrLf &
                vbTab & "                        </tr>" & vbCrLf &
                vbTab & "                    </table>" & vbCrLf &
                "                </td>" & vbCrLf &
                "             </tr>" & vbCrLf &
                "             <tr><td><div class=""line""></div></td></tr>" & vbCrLf &
                "             <tr><td align=""right"">")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 4374, 205, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control22() As LiteralControl
            Dim ctrl As New LiteralControl("Next")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 4696, 4, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlNextButton() As LinkButton
            Dim ctrl As New LinkButton()
            Me.NextButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "NextButton"
            ctrl.CssClass = "stLink2"
            ' Calls DisableNextButton and then returns false, which cancels the link's default
            ' navigation; the function itself follows the postback href, so this button posts back
            ' at most once per page load and never while Page_IsValid is false.
            ctrl.OnClientClick = "DisableNextButton(); return false;"
            Dim buttonText As LiteralControl = Me.__BuildControl__control22()
            Dim parser As IParserAccessor = ctrl
            ' The caption is added as a child literal, so the link renders Next as its content.
            parser.AddParsedSubObject(buttonText)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 4579, 138, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control23() As LiteralControl
            ' Closes the button cell, the outer table and the padding and inner containers opened
            ' by __BuildControl__control12.
            Dim ctrl As New LiteralControl("</td></tr>" & vbCrLf &
                "        </table>" & vbCrLf & vbCrLf &
                "        " & vbCrLf &
                "        <!-- End of Content Area -->" & vbCrLf &
                "        <br /><br />" & vbCrLf &
                "        </div>" & vbCrLf &
                "        </div>" & vbCrLf &
                "        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 4717, 142, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlMainPanel() As Telerik.Web.UI.RadAjaxPanel
            Dim ctrl As New Telerik.Web.UI.RadAjaxPanel()
            Me.MainPanel = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "MainPanel"
            Dim parser As IParserAccessor
            ' Width and height are each 100 percent, so the panel fills its container.
            Dim size As New Unit(100.0R, UnitType.Percentage)
            ctrl.Width = size
            size = New Unit(100.0R, UnitType.Percentage)
            ctrl.Height = size
            ctrl.CssClass = "mainPanel"
            ' overflow: auto is written as a raw style attribute, letting the full-size panel
            ' scroll its content.
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "overflow: auto;")
            parser = ctrl
            ' Children alternate between raw literals and server controls, with literals that open
            ' and close the table cells around each control; moving one call breaks the HTML
            ' nesting.
            parser.AddParsedSubObject(Me.__BuildControl__control12())
            parser.AddParsedSubObject(Me.__BuildControlImage1())
            parser.AddParsedSubObject(Me.__BuildControl__control13())
            parser.AddParsedSubObject(Me.__BuildControlLabel5())
            parser.AddParsedSubObject(Me.__BuildControl__control14())
            parser.AddParsedSubObject(Me.__BuildControlUserIDLabel())
            parser.AddParsedSubObject(Me.__BuildControl__control15())
            parser.AddParsedSubObject(Me.__BuildControlLabel1())
            parser.AddParsedSubObject(Me.__BuildControl__control16())
            parser.AddParsedSubObject(Me.__BuildControlFirstName())
            parser.AddParsedSubObject(Me.__BuildControl__control17())
            parser.AddParsedSubObject(Me.__BuildControlLabel3())
            parser.AddParsedSubObject(Me.__BuildControl__control18())
            parser.AddParsedSubObject(Me.__BuildControlSurname())
            parser.AddParsedSubObject(Me.__BuildControl__control19())
            parser.AddParsedSubObject(Me.__BuildControlLabel4())
            parser.AddParsedSubObject(Me.__BuildControl__control20())
            parser.AddParsedSubObject(Me.__BuildControlEmailAddress())
            parser.AddParsedSubObject(Me.__BuildControl__control21())
            parser.AddParsedSubObject(Me.__BuildControlNextButton())
            parser.AddParsedSubObject(Me.__BuildControl__control23())
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 1838, 3044, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control24() As LiteralControl
            ' Whitespace between the closed panel and the validators, which sit after MainPanel
            ' inside the form.
            Dim ctrl As New LiteralControl(vbCrLf & vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 4882, 12, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRequiredFieldValidator1() As RequiredFieldValidator
            Dim ctrl As New RequiredFieldValidator()
            Me.RequiredFieldValidator1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RequiredFieldValidator1"
            ctrl.ControlToValidate = "FirstName"
            ' Built disabled, so as configured here it does not validate FirstName; Display None
            ' means it renders no inline text, leaving ErrorMessage to the validation summary.
            ctrl.Enabled = False
            ctrl.Display = ValidatorDisplay.None
            ctrl.ErrorMessage = "First Name is a required field"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 4894, 208, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control25() As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 5102, 10, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRequiredFieldValidator2() As RequiredFieldValidator
            Dim ctrl As New RequiredFieldValidator()
            Me.RequiredFieldValidator2 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RequiredFieldValidator2"
            ctrl.ControlToValidate = "Surname"
            ' Same setup as RequiredFieldValidator1, pointed at Surname: disabled here, with no
            ' inline display and a message meant for the summary.
            ctrl.Enabled = False
            ctrl.Display = ValidatorDisplay.None
            ctrl.ErrorMessage = "Surname is a required field"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 5112, 203, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control26() As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 5315, 10, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlValidationSummary1() As ValidationSummary
            Dim ctrl As New ValidationSummary()
            Me.ValidationSummary1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "ValidationSummary1"
            ctrl.Height = New Unit(67.0R, UnitType.Pixel)
            ' ShowMessageBox True with ShowSummary False shows the collected error messages in a
            ' browser alert instead of on the page; the 67 pixel height only sizes the summary
            ' element itself.
            ctrl.ShowMessageBox = True
            ctrl.ShowSummary = False
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 5325, 120, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control27() As LiteralControl
            ' Closes outerPageContainer, opened by __BuildControl__control11.
            Dim ctrl As New LiteralControl(vbCrLf & vbCrLf & "        </div>" & vbCrLf & "    ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 5445, 24, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlform1() As HtmlForm
            ' Form child order: leading whitespace, script manager, AJAX manager, outer container,
            ' MainPanel, the two validators, the summary, then the closing div.
            Dim ctrl As New HtmlForm()
            Me.form1 = ctrl
            ctrl.ID = "form1"
            Dim leadingText As LiteralControl = Me.__BuildControl__control9()
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(leadingText)
            parser.AddParsedSubObject(Me.__BuildControlRadScriptManager1())
            parser.AddParsedSubObject(Me.__BuildControl__control10())
            parser.AddParsedSubObject(Me.__BuildControlRadAjaxManager1())
            parser.AddParsedSubObject(Me.__BuildControl__control11())
            parser.AddParsedSubObject(Me.__BuildControlMainPanel())
            parser.AddParsedSubObject(Me.__BuildControl__control24())
            parser.AddParsedSubObject(Me.__BuildControlRequiredFieldValidator1())
            parser.AddParsedSubObject(Me.__BuildControl__control25())
            parser.AddParsedSubObject(Me.__BuildControlRequiredFieldValidator2())
            parser.AddParsedSubObject(Me.__BuildControl__control26())
            parser.AddParsedSubObject(Me.__BuildControlValidationSummary1())
            parser.AddParsedSubObject(Me.__BuildControl__control27())
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 1433, 4043, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control28() As LiteralControl
            ' Closes the body and html elements opened by __BuildControl__control8 and
            ' __BuildControl__control2.
            Dim ctrl As New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 5476, 18, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As setup_createadminaccount_aspx)
            ' Forces view state encryption for this page whatever the configured default, so the
            ' posted view state of these controls is always encrypted.
            __ctrl.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
            ' Culture is set before any child control is built, so anything culture-sensitive
            ' during construction uses it.
            Me.InitializeCulture()
            Dim leadingText As LiteralControl = Me.__BuildControl__control2()
            Dim head As HtmlHead
            Dim bodyText As LiteralControl
            Dim form As HtmlForm
            Dim trailingText As LiteralControl
            Dim parser As IParserAccessor = __ctrl
            ' Top-level children go in document order: leading markup, head, body opening, form,
            ' closing markup; the head must come before the body text so the head element renders
            ' first.
            parser.AddParsedSubObject(leadingText)
            head = Me.__BuildControlHead1()
            parser.AddParsedSubObject(head)
            bodyText = Me.__BuildControl__control8()
            parser.AddParsedSubObject(bodyText)
            form = Me.__BuildControlform1()
            parser.AddParsedSubObject(form)
            trailingText = Me.__BuildControl__control28()
            parser.AddParsedSubObject(trailingText)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            ' Base initialization runs first, then the tree is built, so every control exists and
            ' is assigned to its field before Init events reach them.
            MyBase.FrameworkInitialize()
            Me.__BuildControlTree(Me)
            ' Registers the shared list from the constructor, so a change to the markup file or
            ' its code file invalidates the compiled page.
            Me.AddWrappedFileDependencies(__fileDependencies)
            ' Turns off request validation for this page, so posted input is not screened for
            ' markup by ASP.NET before reaching the controls and the base class.
            Me.ValidateRequestMode = ValidateRequestMode.Disabled
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            ' Returns one fixed value for every instance of this page type, independent of the
            ' page's state.
            Return -149070199
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
            ' Passes the request straight to the base Page pipeline, which raises the events and
            ' renders the tree built above.
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
