' Builds the control tree of the shared passwords page: FrameworkInitialize runs base setup,
' points the page at its shared string resource, then calls __BuildControlTree, which adds a
' leading literal, the head, a literal, the form and a closing literal to the page. The form
' builder and the outer container builder nest further builders in the same way. Each builder
' creates one control, stores it in the matching page field, sets its ID and attributes, passes a
' five-slot trace array to __PageInspector_SetTraceData and returns the control. The order of the
' AddParsedSubObject calls is the order in which the controls render.
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls
Imports Telerik.Web.UI

Namespace ASP
Partial Public Class passwords_shared_default_aspx
    Inherits Global.passwords_shared_default

    ''' <summary>
    ''' Shared by every instance of the page and passed by reference to SetStringResourcePointer in
    ''' FrameworkInitialize, so one value serves the whole page type.
    ''' </summary>
    Private Shared __stringResource As Object
    ''' <summary>
    ''' Shared across instances and handed to AddWrappedFileDependencies once the control tree has
    ''' been built.
    ''' </summary>
    Private Shared __fileDependencies As Object

    <DebuggerNonUserCode>
    Private Function __BuildControlGetValueButton() As LinkButton
        Dim result As LinkButton
        Dim button As New LinkButton()
        ' Assigned to the page field before any property is set, so code in the inherited page
        ' class reaches this same instance through GetValueButton.
        GetValueButton = button
        ' Applies the stylesheet skin first, so the ID and attributes set below take precedence
        ' over anything the skin supplies.
        button.ApplyStyleSheetSkin(Me)
        button.ID = "GetValueButton"
        ' A postback from this button does not run page validation, so invalid input elsewhere on
        ' the page cannot block it.
        button.CausesValidation = False
        ' Written as a raw style attribute rather than through Visible = False, so the button is
        ' still rendered and only hidden by CSS.
        DirectCast(button, IAttributeAccessor).SetAttribute("style", "display: none;")
        Dim currentPage As passwords_shared_default_aspx = Me
        ' Five slots: the control, Nothing, two integers and a boolean; in this file the boolean
        ' is True for every literal and False for every other control.
        Dim traceData(4) As Object
        traceData(0) = button
        traceData(1) = Nothing
        traceData(2) = 170849
        traceData(3) = 116
        traceData(4) = False
        ' Every builder in the file makes this call just before it returns.
        currentPage.__PageInspector_SetTraceData(traceData)
        result = button
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control680() As LiteralControl
        Dim result As LiteralControl
        ' Whitespace between tags is kept as its own literal control, so the rendered HTML keeps
        ' the same spacing and line breaks as the markup.
        Dim literal As New LiteralControl(" " & vbCrLf & "        ")
        Dim currentPage As passwords_shared_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 170965
        traceData(3) = 11
        traceData(4) = True
        currentPage.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlOneTimeAccessButton() As LinkButton
        Dim result As LinkButton
        Dim button As New LinkButton()
        ' The page field refers to this button from now on; replacing it later would separate the
        ' field from the control in the tree.
        OneTimeAccessButton = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "OneTimeAccessButton"
        button.CausesValidation = False
        DirectCast(button, IAttributeAccessor).SetAttribute("style", "display: none;")
        Dim currentPage As passwords_shared_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = button
        traceData(1) = Nothing
        traceData(2) = 170976
        traceData(3) = 121
        traceData(4) = False
        currentPage.__PageInspector_SetTraceData(traceData)
        result = button
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control681() As LiteralControl
        Dim result As LiteralControl
        Dim literal As New LiteralControl("  " & vbCrLf & "        ")
        Dim currentPage As passwords_shared_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 171097
        traceData(3) = 12
        traceData(4) = True
        currentPage.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlRefreshChartButton() As LinkButton
        Dim result As LinkButton
        Dim button As New LinkButton()
        RefreshChartButton = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "RefreshChartButton"
        button.CausesValidation = False
        DirectCast(button, IAttributeAccessor).SetAttribute("style", "display: none;")
        Dim currentPage As passwords_shared_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = button
        traceData(1) = Nothing
        traceData(2) = 171109
        traceData(3) = 120
        traceData(4) = False
        currentPage.__PageInspector_SetTraceData(traceData)
        result = button
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control682() As LiteralControl
        Dim result As LiteralControl
        ' Only the run of spaces before the line break differs from the neighbouring literals, and
        ' that affects nothing but the rendered whitespace.
        Dim literal As New LiteralControl("       " & vbCrLf & "        ")
        Dim currentPage As passwords_shared_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 171229
        traceData(3) = 17
        traceData(4) = True
        currentPage.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlhiddenPasswordField() As HtmlInputHidden
        Dim result As HtmlInputHidden
        Dim hiddenField As New HtmlInputHidden()
        hiddenPasswordField = hiddenField
        hiddenField.ID = "hiddenPasswordField"
        ' Sets the type attribute explicitly to hidden on the hidden input control.
        DirectCast(hiddenField, IAttributeAccessor).SetAttribute("type", "hidden")
        Dim currentPage As passwords_shared_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = hiddenField
        traceData(1) = Nothing
        traceData(2) = 171246
        traceData(3) = 63
        traceData(4) = False
        currentPage.__PageInspector_SetTraceData(traceData)
        result = hiddenField
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control683() As LiteralControl
        Dim result As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Dim currentPage As passwords_shared_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 171309
        traceData(3) = 10
        traceData(4) = True
        currentPage.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlAddAuditLink() As HtmlAnchor
        Dim result As HtmlAnchor
        Dim anchor As New HtmlAnchor()
        AddAuditLink = anchor
        anchor.ID = "AddAuditLink"
        ' The href points at the current page's fragment, so a click does not navigate to another
        ' address.
        anchor.HRef = "#"
        ' Wires the server click so that a postback from this anchor runs AddAuditEvent in the
        ' inherited page class.
        AddHandler anchor.ServerClick, AddressOf AddAuditEvent
        Dim currentPage As passwords_shared_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = anchor
        traceData(1) = Nothing
        traceData(2) = 171319
        traceData(3) = 79
        traceData(4) = False
        currentPage.__PageInspector_SetTraceData(traceData)
        result = anchor
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control684() As LiteralControl
        Dim result As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Dim currentPage As passwords_shared_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 171398
        traceData(3) = 10
        traceData(4) = True
        currentPage.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlPopUpMessage() As HtmlGenericControl
        Dim result As HtmlGenericControl
        Dim messageDiv As New HtmlGenericControl("div")
        PopUpMessage = messageDiv
        messageDiv.ID = "PopUpMessage"
        ' The class attribute links the div to stylesheet rules; the builder sets no inline style
        ' on it.
        DirectCast(messageDiv, IAttributeAccessor).SetAttribute("class", "popupmessage")
        Dim currentPage As passwords_shared_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = messageDiv
        traceData(1) = Nothing
        traceData(2) = 171408
        traceData(3) = 65
        traceData(4) = False
        currentPage.__PageInspector_SetTraceData(traceData)
        result = messageDiv
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control685() As LiteralControl
        Dim result As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "    ")
        Dim currentPage As passwords_shared_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 171473
        traceData(3) = 6
        traceData(4) = True
        currentPage.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlouterPageContainer() As HtmlGenericControl
        Dim result As HtmlGenericControl
        Dim container As New HtmlGenericControl("div")
        outerPageContainer = container
        container.ID = "outerPageContainer"
        DirectCast(container, IAttributeAccessor).SetAttribute("class", "outerPageContainer")
        ' Stretches the container to the full width and height of its parent.
        DirectCast(container, IAttributeAccessor).SetAttribute("style", "width: 100%; height: 100%;")
        ' The leading literal is built before the other children, and the locals that follow are
        ' declared out of use order; only the AddParsedSubObject sequence below decides the final
        ' order.
        Dim leadingLiteral As LiteralControl = __BuildControl__control96()
        Dim graphStyleBox As TextBox
        Dim literal675 As LiteralControl
        Dim theValueBox As TextBox
        Dim literal676 As LiteralControl
        Dim objectIdBox As TextBox
        Dim literal677 As LiteralControl
        Dim objectValueBox As TextBox
        Dim literal678 As LiteralControl
        Dim passwordIdBox As TextBox
        Dim literal679 As LiteralControl
        Dim mainPanel As RadAjaxPanel
        Dim getValueButtonControl As LinkButton
        Dim literal680 As LiteralControl
        Dim oneTimeAccessButtonControl As LinkButton
        Dim literal681 As LiteralControl
        Dim refreshChartButtonControl As LinkButton
        Dim literal682 As LiteralControl
        Dim hiddenField As HtmlInputHidden
        Dim literal683 As LiteralControl
        Dim auditLink As HtmlAnchor
        Dim literal684 As LiteralControl, literal671 As LiteralControl
        Dim popUpMessageControl As HtmlGenericControl
        Dim literal685 As LiteralControl
        Dim codeBlock As RadCodeBlock
        Dim literal672 As LiteralControl
        Dim graphTypeBox As TextBox
        Dim literal673 As LiteralControl
        Dim graphStackedBox As TextBox
        Dim literal674 As LiteralControl
        ' Children are attached through IParserAccessor, the same path the page parser uses, so
        ' each child is added to the container's control collection in call order.
        Dim parser As IParserAccessor = container
        ' The whitespace literal goes first, so it renders before the main panel.
        parser.AddParsedSubObject(leadingLiteral)
        ' The ajax panel comes first among the real children, ahead of the code block and the text
        ' boxes.
        mainPanel = __BuildControlMainPanel()
        parser.AddParsedSubObject(mainPanel)
        literal671 = __BuildControl__control671()
        parser.AddParsedSubObject(literal671)
        codeBlock = __BuildControlRadCodeBlock4()
        parser.AddParsedSubObject(codeBlock)
        literal672 = __BuildControl__control672()
        parser.AddParsedSubObject(literal672)
        graphTypeBox = __BuildControlgraphType()
        parser.AddParsedSubObject(graphTypeBox)
        literal673 = __BuildControl__control673()
        parser.AddParsedSubObject(literal673)
        graphStackedBox = __BuildControlgraphStacked()
        parser.AddParsedSubObject(graphStackedBox)
        literal674 = __BuildControl__control674()
        parser.AddParsedSubObject(literal674)
        graphStyleBox = __BuildControlgraphStyle()
        parser.AddParsedSubObject(graphStyleBox)
        literal675 = __BuildControl__control675()
        parser.AddParsedSubObject(literal675)
        theValueBox = __BuildControlTheValue()
        parser.AddParsedSubObject(theValueBox)
        literal676 = __BuildControl__control676()
        parser.AddParsedSubObject(literal676)
        objectIdBox = __BuildControlObjectID()
        parser.AddParsedSubObject(objectIdBox)
        literal677 = __BuildControl__control677()
        parser.AddParsedSubObject(literal677)
        objectValueBox = __BuildControlObjectValue()
        parser.AddParsedSubObject(objectValueBox)
        literal678 = __BuildControl__control678()
        parser.AddParsedSubObject(literal678)
        passwordIdBox = __BuildControlPasswordID()
        parser.AddParsedSubObject(passwordIdBox)
        literal679 = __BuildControl__control679()
        parser.AddParsedSubObject(literal679)
        ' The hidden buttons, the hidden field, the audit link and the popup div are appended
        ' after all the text boxes and keep that relative order.
        getValueButtonControl = __BuildControlGetValueButton()
        parser.AddParsedSubObject(getValueButtonControl)
        literal680 = __BuildControl__control680()
        parser.AddParsedSubObject(literal680)
        oneTimeAccessButtonControl = __BuildControlOneTimeAccessButton()
        parser.AddParsedSubObject(oneTimeAccessButtonControl)
        literal681 = __BuildControl__control681()
        parser.AddParsedSubObject(literal681)
        refreshChartButtonControl = __BuildControlRefreshChartButton()
        parser.AddParsedSubObject(refreshChartButtonControl)
        literal682 = __BuildControl__control682()
        parser.AddParsedSubObject(literal682)
        hiddenField = __BuildControlhiddenPasswordField()
        parser.AddParsedSubObject(hiddenField)
        literal683 = __BuildControl__control683()
        parser.AddParsedSubObject(literal683)
        auditLink = __BuildControlAddAuditLink()
        parser.AddParsedSubObject(auditLink)
        literal684 = __BuildControl__control684()
        parser.AddParsedSubObject(literal684)
        popUpMessageControl = __BuildControlPopUpMessage()
        parser.AddParsedSubObject(popUpMessageControl)
        literal685 = __BuildControl__control685()
        parser.AddParsedSubObject(literal685)
        Dim currentPage As passwords_shared_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = container
        traceData(1) = Nothing
        traceData(2) = 34505
        traceData(3) = 136980
        traceData(4) = False
        ' The container's trace array is handed over only after all its children are attached.
        currentPage.__PageInspector_SetTraceData(traceData)
        result = container
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control686() As LiteralControl
        Dim result As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "    ")
        Dim currentPage As passwords_shared_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 171485
        traceData(3) = 6
        traceData(4) = True
        currentPage.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlform1() As HtmlForm
        Dim result As HtmlForm
        Dim pageForm As New HtmlForm()
        ' Stores the form in the form1 field before its children are built, so the field is set
        ' even while nested builders run.
        form1 = pageForm
        pageForm.ID = "form1"
        Dim firstLiteral As LiteralControl = __BuildControl__control11()
        Dim scriptManager As RadScriptManager
        Dim literal12 As LiteralControl
        Dim radFilter As RadFilter
        Dim literal13 As LiteralControl
        Dim ajaxManager As RadAjaxManager
        Dim literal95 As LiteralControl
        Dim pageContainer As HtmlGenericControl
        Dim literal686 As LiteralControl
        ' Adding children in this sequence fixes their order inside the form: literal, script
        ' manager, literal, filter, literal, ajax manager, literal, container, literal.
        Dim parser As IParserAccessor = pageForm
        parser.AddParsedSubObject(firstLiteral)
        ' The script manager is the first control after the opening literal, so it comes before
        ' the filter, the ajax manager and the container in the form's controls.
        scriptManager = __BuildControlRadScriptManager1()
        parser.AddParsedSubObject(scriptManager)
        literal12 = __BuildControl__control12()
        parser.AddParsedSubObject(literal12)
        radFilter = __BuildControlRadFilter1()
        parser.AddParsedSubObject(radFilter)
        literal13 = __BuildControl__control13()
        parser.AddParsedSubObject(literal13)
        ajaxManager = __BuildControlRadAjaxManager1()
        parser.AddParsedSubObject(ajaxManager)
        literal95 = __BuildControl__control95()
        parser.AddParsedSubObject(literal95)
        ' The outer container and its whole subtree are built here, so every field assigned by the
        ' container's builders is set by the time this returns.
        pageContainer = __BuildControlouterPageContainer()
        parser.AddParsedSubObject(pageContainer)
        literal686 = __BuildControl__control686()
        parser.AddParsedSubObject(literal686)
        Dim currentPage As passwords_shared_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = pageForm
        traceData(1) = Nothing
        traceData(2) = 26876
        traceData(3) = 144622
        traceData(4) = False
        currentPage.__PageInspector_SetTraceData(traceData)
        result = pageForm
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control687() As LiteralControl
        Dim result As LiteralControl
        ' Renders the closing body and html tags as plain text, so they come after everything the
        ' form renders.
        Dim literal As New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>")
        Dim currentPage As passwords_shared_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 171498
        traceData(3) = 18
        traceData(4) = True
        currentPage.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControlTree(ByVal __ctrl As passwords_shared_default_aspx)
        ' View state for this page is always encrypted, whatever the individual controls request.
        __ctrl.ViewStateEncryptionMode = Global.System.Web.UI.ViewStateEncryptionMode.Always
        ' Runs the culture setup before any control is built, so every control in the tree is
        ' created after culture initialization.
        InitializeCulture()
        Dim firstLiteral As LiteralControl = __BuildControl__control2()
        Dim headControl As HtmlHead
        Dim literal10 As LiteralControl
        Dim formControl As HtmlForm
        Dim closingLiteral As LiteralControl
        ' Top-level order is: leading literal, head, literal, form, closing literal.
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(firstLiteral)
        headControl = __BuildControlHead1()
        parser.AddParsedSubObject(headControl)
        literal10 = __BuildControl__control10()
        parser.AddParsedSubObject(literal10)
        ' Building the form builds the rest of the page's controls, so this single call fills
        ' every control field under the form.
        formControl = __BuildControlform1()
        parser.AddParsedSubObject(formControl)
        closingLiteral = __BuildControl__control687()
        parser.AddParsedSubObject(closingLiteral)
    End Sub

    <DebuggerNonUserCode>
    Protected Overrides Sub FrameworkInitialize()
        ' The base call comes first, so the page's own initialization is finished before the
        ' string resource and control tree are set up.
        MyBase.FrameworkInitialize()
        ' Must run before the tree is built, so that any builder needing the string resource finds
        ' it in place.
        Me.SetStringResourcePointer(__stringResource, 0)
        ' Passes the page itself, so every builder assigns its control to this instance's fields.
        __BuildControlTree(Me)
        ' Registered after the tree is built; the wrapped value comes from the shared field.
        AddWrappedFileDependencies(__fileDependencies)
        Me.ValidateRequestMode = Global.System.Web.UI.ValidateRequestMode.Disabled
    End Sub

    <DebuggerNonUserCode>
    Public Overrides Function GetTypeHashCode() As Integer
        ' The same value is returned for every instance and every call; nothing is computed here.
        Dim hashCode As Integer = -10885537
        Return hashCode
    End Function

    <DebuggerNonUserCode>
    Public Overrides Sub ProcessRequest(ByVal context As HttpContext)
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace
