' Builds the full control tree of an error page that tells the user a self-destruct message can
' only be read over HTTPS, and that the message link's base URL setting may need checking.
' FrameworkInitialize drives everything: it calls __BuildControlTree, which calls one builder per
' top-level child, and the head and form builders in turn call their own child builders. Each
' builder creates one control, stores named controls in page members, and hands the control to
' __PageInspector_SetTraceData, which does nothing unless an optional tracing helper type could be
' loaded. File dependencies are computed once per type and shared by every instance.
Imports System.Reflection
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
''' <summary>
''' Derives from the page's code-behind class, so members such as litHead, Head1, form1, Image2 and
''' SelfDestrucMessage that the builders assign can be read by that class's code once the tree
''' exists.
''' </summary>
Public Class selfdestruct_sslerror_aspx
    Inherits Global.sslerror

    ''' <summary>
    ''' Shared across all instances: only the first constructed page computes the dependency list,
    ''' and later instances skip that block and reuse the stored result.
    ''' </summary>
    Private Shared __initialized As Boolean
    ''' <summary>
    ''' Holds the wrapped dependency object built in the constructor; FrameworkInitialize registers
    ''' it on each new instance.
    ''' </summary>
    Private Shared __fileDependencies As Object
    ''' <summary>
    ''' Resolved once when the type is first initialized; it stays Nothing when the helper assembly
    ''' or method can't be found, and then every trace call in the builders does nothing.
    ''' </summary>
    Private Shared __PageInspector_SetTraceDataMethod As MethodInfo = __PageInspector_LoadHelper("SetTraceData")

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        Me.AppRelativeVirtualPath = "~/selfdestruct/sslerror.aspx"
        If Not __initialized Then
            ' In VB the bound is the last index, so dependencies(1) makes a two-element array for
            ' the markup file and its code file.
            Dim dependencies(1) As String
            dependencies(0) = "~/selfdestruct/sslerror.aspx"
            dependencies(1) = "~/selfdestruct/sslerror.aspx.vb"
            __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
            __initialized = True
        End If
    End Sub

    ''' <summary>
    ''' Returning False means handlers such as Page_Load are not bound by name, so any page event
    ''' handling in the base class has to be wired explicitly.
    ''' </summary>
    Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
        Get
            Return False
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control2() As LiteralControl
        ' Opening markup before the head; it is added first, so it renders before every other
        ' control.
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf)
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 97, 68, True})
        Return literal
    End Function

    Private Shared Function __PageInspector_LoadHelper(helperName As String) As MethodInfo
        ' The last two arguments make Type.GetType return Nothing instead of throwing when the
        ' assembly or type is missing, and match the name case-sensitively.
        Dim helperType As Type = Type.GetType("Microsoft.VisualStudio.Web.PageInspector.Runtime.WebForms.TraceHelpers, Microsoft.VisualStudio.Web.PageInspector.Tracing, Version=14.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", False, False)
        If helperType IsNot Nothing Then
            ' GetMethod returns Nothing when no public method has that name, which leaves the
            ' shared field Nothing as well.
            Return helperType.GetMethod(helperName)
        End If
        Return Nothing
    End Function

    Private Sub __PageInspector_SetTraceData(parameters As Object())
        If __PageInspector_SetTraceDataMethod IsNot Nothing Then
            ' The Nothing target works because the looked-up method is invoked as a shared method;
            ' the array elements become its arguments in order.
            __PageInspector_SetTraceDataMethod.Invoke(Nothing, parameters)
        End If
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control3() As HtmlLink
        Dim link As New HtmlLink()
        ' HtmlLink has no properties for rel or type, so they are written as raw attributes and
        ' rendered unchanged.
        CType(link, IAttributeAccessor).SetAttribute("rel", "shortcut icon")
        CType(link, IAttributeAccessor).SetAttribute("type", "image/x-icon")
        ' This href is root-relative and points at the site root, not the application root; the
        ' stylesheet link below uses "~/" instead, which the control resolves against the
        ' application path when it renders.
        link.Href = "/images/favicon.ico"
        Me.__PageInspector_SetTraceData(New Object() {link, Nothing, 203, 75, False})
        Return link
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control4() As HtmlLink
        Dim link As New HtmlLink()
        link.Href = "~/App_Themes/stylesheet-7221.css"
        CType(link, IAttributeAccessor).SetAttribute("rel", "stylesheet")
        CType(link, IAttributeAccessor).SetAttribute("type", "text/css")
        Me.__PageInspector_SetTraceData(New Object() {link, Nothing, 284, 81, False})
        Return link
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control6() As LiteralControl
        Dim literal As New LiteralControl("Passwordstate Self Destruct Message")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 378, 35, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control5() As HtmlTitle
        Dim title As New HtmlTitle()
        ' The title text is built first and added as a parsed child, so it renders between the
        ' <title> tags.
        Dim titleText As LiteralControl = __BuildControl__control6()
        Dim parser As IParserAccessor = title
        parser.AddParsedSubObject(titleText)
        Me.__PageInspector_SetTraceData(New Object() {title, Nothing, 371, 50, False})
        Return title
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControllitHead() As Literal
        Dim headLiteral As New Literal()
        ' The member is assigned before the ID is set, so page code can reach this Literal through
        ' litHead; its Text is not set here, so it renders nothing unless page code fills it.
        litHead = headLiteral
        headLiteral.ID = "litHead"
        Me.__PageInspector_SetTraceData(New Object() {headLiteral, Nothing, 427, 43, False})
        Return headLiteral
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control7() As LiteralControl
        ' Fixed page-level CSS: #content sits 59px from the top, just below the 57px #header, and
        ' 40px above the bottom, and html, body and form hide overflow.
        Dim literal As New LiteralControl(vbCrLf &
            "    <style type=""text/css"">" & vbCrLf &
            "        html, body, form " & vbCrLf &
            "        {" & vbCrLf &
            "        height:100%;" & vbCrLf &
            "        margin:0;" & vbCrLf &
            "        padding:0;" & vbCrLf &
            "        overflow:hidden;" & vbCrLf &
            "        }" & vbCrLf &
            vbCrLf &
            "        #wrapper {" & vbCrLf &
            "        width: 100%;" & vbCrLf &
            "        height: 100%;" & vbCrLf &
            "        margin: auto;" & vbCrLf &
            "        position: relative;" & vbCrLf &
            "        }" & vbCrLf &
            vbCrLf &
            "        #header {" & vbCrLf &
            "        height: 57px !important;" & vbCrLf &
            "        }" & vbCrLf &
            vbCrLf &
            "        #headerTable {" & vbCrLf &
            "            height: 21px !important; /* 36 pixels less than #header  */" & vbCrLf &
            "        }" & vbCrLf &
            vbCrLf &
            "        #content {" & vbCrLf &
            "        position:absolute;" & vbCrLf &
            "        top: 59px !important;" & vbCrLf &
            "        bottom: 40px !important;" & vbCrLf &
            "        width:100%;" & vbCrLf &
            "        overflow: none;" & vbCrLf &
            "        }    " & vbCrLf &
            " </style>" & vbCrLf)
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 470, 660, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHead1() As HtmlHead
        ' The constructor argument is the tag name, so this renders a <head> element.
        Dim head As New HtmlHead("head")
        Head1 = head
        head.ID = "Head1"
        Dim iconLink As HtmlLink = __BuildControl__control3()
        Dim styleLink As HtmlLink
        Dim title As HtmlTitle
        Dim headLiteral As Literal
        Dim styleBlock As LiteralControl
        ' Children render in the order they are added: icon link, stylesheet link, title, litHead,
        ' then the inline style block. Any markup put in litHead therefore appears after the title
        ' and before the inline styles.
        Dim parser As IParserAccessor = head
        parser.AddParsedSubObject(iconLink)
        styleLink = __BuildControl__control4()
        parser.AddParsedSubObject(styleLink)
        title = __BuildControl__control5()
        parser.AddParsedSubObject(title)
        headLiteral = __BuildControllitHead()
        parser.AddParsedSubObject(headLiteral)
        styleBlock = __BuildControl__control7()
        parser.AddParsedSubObject(styleBlock)
        Me.__PageInspector_SetTraceData(New Object() {head, Nothing, 165, 972, False})
        Return head
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control8() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "<body>" & vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 1137, 14, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control9() As LiteralControl
        ' Opens the wrapper, header and table markup and stops inside the logo cell; the logo
        ' image is placed there, and the next literal closes the cell, row and table.
        Dim literal As New LiteralControl(vbCrLf &
            "        <div style=""height: 100%;"" class=""PageBackground"">" & vbCrLf &
            "        <div id=""wrapper"">" & vbCrLf &
            "            <!-- Header -->" & vbCrLf &
            "            <div id=""header"" class=""BaseColor"">" & vbCrLf &
            "                <table style=""width: 100%; border-style: none;"">" & vbCrLf &
            "                    <tr>" & vbCrLf &
            "                        <td id=""logoTD"" style=""padding-top: 3px;  vertical-align: bottom; width: 192px;"">" & vbCrLf &
            "                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 1183, 395, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPasswordstateLogo() As HtmlImage
        Dim logo As New HtmlImage()
        PasswordstateLogo = logo
        logo.ID = "PasswordstateLogo"
        ' The "~/" path is resolved against the application root when the image renders.
        logo.Src = "~/images/logos/passwordstate_logo.png"
        logo.Alt = "Passwordstate Home Page"
        ' Inline style is set as a raw attribute string rather than through a style collection.
        CType(logo, IAttributeAccessor).SetAttribute("style", "float: left; border-style: none; padding-right: 10px;")
        Me.__PageInspector_SetTraceData(New Object() {logo, Nothing, 1578, 181, False})
        Return logo
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control10() As LiteralControl
        ' Finishes the header and opens the content containers and the title div; the title div is
        ' closed by the literal placed after Image2.
        Dim literal As New LiteralControl(vbCrLf &
            "                        </td>" & vbCrLf &
            "                    </tr>" & vbCrLf &
            "                </table>" & vbCrLf &
            "                <div style=""height: 20px; background-color: #f0f1f4; padding-top: 7px;"">" & vbCrLf &
            "                    <div id=""NavTitle"" class=""panelTitle"" style=""float: left; width: 270px; margin-left: 7px;""></div>" & vbCrLf &
            "                </div>" & vbCrLf &
            "            </div>" & vbCrLf &
            vbCrLf &
            "            <!-- Content -->" & vbCrLf &
            "            <div id=""content"">" & vbCrLf &
            "                <div id=""pageContainer"" class=""pageContainer"" style=""height: 100%; padding-top: 15px;"">" & vbCrLf &
            vbCrLf &
            "                        <div class=""title"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 1759, 553, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlImage2() As Image
        Dim titleImage As New Image()
        Image2 = titleImage
        ' The theme skin is applied before ID, ImageUrl and ImageAlign are assigned, so those
        ' later assignments override any values the skin supplies.
        titleImage.ApplyStyleSheetSkin(Me)
        titleImage.ID = "Image2"
        titleImage.ImageUrl = "~/images/black-self-destruct-16.png"
        titleImage.ImageAlign = ImageAlign.Baseline
        Me.__PageInspector_SetTraceData(New Object() {titleImage, Nothing, 2312, 109, False})
        Return titleImage
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control11() As LiteralControl
        Dim literal As New LiteralControl("&nbsp;Self Destruct Message Error</div>                        " & vbCrLf &
            "                        <div class=""line"" style=""width: 100%; margin-top: -5px; padding-bottom: 0px;""></div> " & vbCrLf &
            "                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 2421, 200, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSelfDestrucMessage() As Label
        Dim messageLabel As New Label()
        SelfDestrucMessage = messageLabel
        ' The skin is applied first here too, so the empty Text assigned below replaces any text
        ' the skin sets.
        messageLabel.ApplyStyleSheetSkin(Me)
        messageLabel.ID = "SelfDestrucMessage"
        ' It starts empty; the error text appears only if page code sets it through
        ' SelfDestrucMessage. It renders between the title line and the fixed HTTPS notice.
        messageLabel.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {messageLabel, Nothing, 2621, 70, False})
        Return messageLabel
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control12() As LiteralControl
        ' Fixed notice, followed by closing tags for every div opened in the two header/content
        ' literals.
        Dim literal As New LiteralControl(vbCrLf &
            "             " & vbCrLf &
            "                        <br />" & vbCrLf &
            "                        Please note Self Destruct Messages can only be read when using HTTPS in your browser.<br /><br />" & vbCrLf &
            "                        In the email you received, if the URL was set to HTTP, please ask your Passwordstate Security Administrator to check the 'Base URL' value on the screen Administration -> System Settings -> Miscellaneous tab." & vbCrLf &
            "                </div>" & vbCrLf &
            "            </div>" & vbCrLf &
            "        </div>" & vbCrLf &
            "    </div>" & vbCrLf &
            "    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 2691, 481, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlform1() As HtmlForm
        Dim form As New HtmlForm()
        form1 = form
        form.ID = "form1"
        Dim headerStart As LiteralControl = __BuildControl__control9()
        Dim logo As HtmlImage
        Dim contentStart As LiteralControl
        Dim titleImage As Image
        Dim titleEnd As LiteralControl
        Dim messageLabel As Label
        Dim contentEnd As LiteralControl
        ' Children render in the order they are added. The logo goes between the header literals,
        ' and Image2 and the message label go between the content literals, so together they form
        ' well-nested HTML.
        Dim parser As IParserAccessor = form
        parser.AddParsedSubObject(headerStart)
        logo = __BuildControlPasswordstateLogo()
        parser.AddParsedSubObject(logo)
        contentStart = __BuildControl__control10()
        parser.AddParsedSubObject(contentStart)
        titleImage = __BuildControlImage2()
        parser.AddParsedSubObject(titleImage)
        titleEnd = __BuildControl__control11()
        parser.AddParsedSubObject(titleEnd)
        messageLabel = __BuildControlSelfDestrucMessage()
        parser.AddParsedSubObject(messageLabel)
        contentEnd = __BuildControl__control12()
        parser.AddParsedSubObject(contentEnd)
        Me.__PageInspector_SetTraceData(New Object() {form, Nothing, 1151, 2028, False})
        Return form
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control13() As LiteralControl
        ' Closes the body and html elements opened by the first and body-start literals.
        Dim literal As New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf)
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 3179, 20, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ctrl As selfdestruct_sslerror_aspx)
        ' Forces view state encryption for this page whatever individual controls request.
        ctrl.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
        ' Runs before any child control is created, so culture settings are in place while the
        ' tree is built.
        InitializeCulture()
        Dim documentStart As LiteralControl = __BuildControl__control2()
        Dim head As HtmlHead
        Dim bodyStart As LiteralControl
        Dim form As HtmlForm
        Dim documentEnd As LiteralControl
        ' The page itself is the root container. Its five children, in order, are the
        ' document-start literal, head, body-start literal, form and document-end literal.
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(documentStart)
        head = __BuildControlHead1()
        parser.AddParsedSubObject(head)
        bodyStart = __BuildControl__control8()
        parser.AddParsedSubObject(bodyStart)
        form = __BuildControlform1()
        parser.AddParsedSubObject(form)
        documentEnd = __BuildControl__control13()
        parser.AddParsedSubObject(documentEnd)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        ' Base initialization runs first. The tree is then built, the shared dependencies are
        ' attached, and request validation is switched on so that form, query string and cookie
        ' values are checked when they are read.
        MyBase.FrameworkInitialize()
        __BuildControlTree(Me)
        AddWrappedFileDependencies(__fileDependencies)
        Request.ValidateInput()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Overrides Function GetTypeHashCode() As Integer
        ' Returns a fixed value instead of computing one.
        Return -1136472321
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Overrides Sub ProcessRequest(context As System.Web.HttpContext)
        ' Forwards to the base implementation with no added behavior.
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace
