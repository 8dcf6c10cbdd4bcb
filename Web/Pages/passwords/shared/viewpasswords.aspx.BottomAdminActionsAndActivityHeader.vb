' Builds part of the password-list page's control tree: the actions toolbar wrapped in an AJAX
' panel, the admin-actions dropdown with its export reports, the Recent Activity heading, and
' pieces of the activity grid's columns and row template. Each builder creates one control, sets
' its ID, skin and properties, passes it with fixed numbers to __PageInspector_SetTraceData and
' returns it. Container builders call their child builders in sequence and attach each result
' through IParserAccessor.AddParsedSubObject, so the order of calls is the render order. Named
' controls are also stored in page fields so other page code can reach them. Row-template controls
' register DataBinding handlers that fill text, command arguments and visibility from each grid
' row's data item.
Imports System
Imports System.Data.SqlClient
Imports System.Security.Cryptography
Imports System.Net.Mail
Imports System.Web
Imports System.Web.Security.AntiXss
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls
Imports System.Globalization
Imports Telerik.Web.UI

Namespace ASP
Partial Public Class passwords_shared_viewpasswords_aspx
    Inherits Global.passwords_Shared_viewpasswords

    <DebuggerNonUserCode>
    Private Function __BuildControl__control605() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        ' The page's stylesheet theme is applied first, so the properties set explicitly
        ' afterwards win over any skin values for the same property.
        item.ApplyStyleSheetSkin(Me)
        ' This item acts as a heading for the report entries that follow it in the list, because
        ' IsSeparator makes it unselectable.
        item.Text = "EXPORT"
        item.IsSeparator = True
        item.CssClass = "BaseColor"
        ' The inline style is set as a raw attribute through IAttributeAccessor. The !important
        ' flag lets this 14px height beat the skin's CSS for items.
        CType(item, IAttributeAccessor).SetAttribute("style", "height: 14px !important;")
        ' Every builder ends with this call, passing the new control and two fixed numbers. The
        ' final flag is True only for plain LiteralControl instances in this code and False for
        ' the other control types.
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 148601, 114, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control606() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "All Password History Report"
        ' Value, not Text, is what identifies the chosen report when the combo box posts back.
        ' Each report entry has a distinct Value, such as ExportHistory here.
        item.Value = "ExportHistory"
        ' A root-absolute path is used here, unlike the "~/" path on the activity image, so it
        ' does not depend on the application's virtual directory.
        item.ImageUrl = "/images/black-report-16.png"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 148757, 123, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control607() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "All Passwords Report"
        item.Value = "Export"
        item.ImageUrl = "/images/black-report-16.png"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 148922, 109, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control608() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Enumerated Permissions Report"
        item.Value = "EnumeratedPermissions"
        item.ImageUrl = "/images/black-report-16.png"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 149073, 133, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control609() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Password Strength Report"
        item.Value = "ExportPasswordStrength"
        item.ImageUrl = "/images/black-report-16.png"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 149248, 129, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control610() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Standard Permissions Report"
        item.Value = "ExportPermissions"
        item.ImageUrl = "/images/black-report-16.png"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 149419, 127, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control591(ByVal __ctrl As RadComboBoxItemCollection)
        ' Items appear in the dropdown in exactly the order they are added. The EXPORT separator
        ' (item14) therefore sits directly above the five report entries added after it.
        Dim item1 As RadComboBoxItem = Me.__BuildControl__control592()
        __ctrl.Add(item1)
        Dim item10, item11, item12, item13, item14, item15, item16, item17, item18, item19 As RadComboBoxItem
        Dim item2 As RadComboBoxItem = Me.__BuildControl__control593()
        __ctrl.Add(item2)
        Dim item3 As RadComboBoxItem = Me.__BuildControl__control594()
        __ctrl.Add(item3)
        Dim item4 As RadComboBoxItem = Me.__BuildControl__control595()
        __ctrl.Add(item4)
        Dim item5 As RadComboBoxItem = Me.__BuildControl__control596()
        __ctrl.Add(item5)
        Dim item6 As RadComboBoxItem = Me.__BuildControl__control597()
        __ctrl.Add(item6)
        Dim item7 As RadComboBoxItem = Me.__BuildControl__control598()
        __ctrl.Add(item7)
        Dim item8 As RadComboBoxItem = Me.__BuildControl__control599()
        __ctrl.Add(item8)
        Dim item9 As RadComboBoxItem = Me.__BuildControl__control600()
        __ctrl.Add(item9)
        item10 = Me.__BuildControl__control601()
        __ctrl.Add(item10)
        item11 = Me.__BuildControl__control602()
        __ctrl.Add(item11)
        item12 = Me.__BuildControl__control603()
        __ctrl.Add(item12)
        item13 = Me.__BuildControl__control604()
        __ctrl.Add(item13)
        item14 = Me.__BuildControl__control605()
        __ctrl.Add(item14)
        item15 = Me.__BuildControl__control606()
        __ctrl.Add(item15)
        item16 = Me.__BuildControl__control607()
        __ctrl.Add(item16)
        item17 = Me.__BuildControl__control608()
        __ctrl.Add(item17)
        item18 = Me.__BuildControl__control609()
        __ctrl.Add(item18)
        item19 = Me.__BuildControl__control610()
        __ctrl.Add(item19)
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControlListAdminActionsComboBox() As RadComboBox
        Dim comboBox As RadComboBox = New RadComboBox()
        ' The page field is assigned before any configuration, so it refers to the same instance
        ' that is later returned and attached to the ListAdminActions div.
        Me.ListAdminActionsComboBox = comboBox
        comboBox.ApplyStyleSheetSkin(Me)
        comboBox.ID = "ListAdminActionsComboBox"
        comboBox.Skin = "Metro"
        comboBox.Width = New Unit(290.0R, UnitType.Pixel)
        ' With AutoPostBack, choosing an item posts the page back at once. The client function
        ' named below runs first in the browser, while the selection is still changing.
        comboBox.AutoPostBack = True
        comboBox.EnableScreenBoundaryDetection = True
        comboBox.OnClientSelectedIndexChanging = "ListAdminActionsComboBoxIndexChanging"
        ' Items are filled only after the combo box itself is configured. They go straight into
        ' its Items collection rather than through AddParsedSubObject.
        Me.__BuildControl__control591(comboBox.Items)
        Me.__PageInspector_SetTraceData(New Object() {comboBox, Nothing, 146156, 3492, False})
        Return comboBox
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control611() As LiteralControl
        ' This is whitespace markup only. It keeps the rendered HTML spacing around the combo box
        ' the same as in the page markup.
        Dim literal As LiteralControl = New LiteralControl("                                " & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 149648, 62, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlListAdminActions() As HtmlGenericControl
        Dim div As HtmlGenericControl = New HtmlGenericControl("div")
        Me.ListAdminActions = div
        div.ID = "ListAdminActions"
        ' display: inline keeps the dropdown on the same line as the other toolbar groups instead
        ' of starting a new block.
        CType(div, IAttributeAccessor).SetAttribute("style", "display: inline;")
        Dim literal1 As LiteralControl = Me.__BuildControl__control590()
        Dim comboBox As RadComboBox
        Dim literal2 As LiteralControl
        ' Children are attached through IParserAccessor as if they had been parsed from markup.
        ' The sequence literal, combo box, literal sets the rendered output.
        Dim parser As IParserAccessor = div
        parser.AddParsedSubObject(literal1)
        comboBox = Me.__BuildControlListAdminActionsComboBox()
        parser.AddParsedSubObject(comboBox)
        literal2 = Me.__BuildControl__control611()
        parser.AddParsedSubObject(literal2)
        Me.__PageInspector_SetTraceData(New Object() {div, Nothing, 146053, 3663, False})
        Return div
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control612() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 149716, 26, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlActionsToolbar() As HtmlGenericControl
        Dim div As HtmlGenericControl = New HtmlGenericControl("div")
        Me.ActionsToolbar = div
        div.ID = "ActionsToolbar"
        ' The min-width keeps the toolbar's groups from wrapping below 780px.
        CType(div, IAttributeAccessor).SetAttribute("style", "margin-top: 8px; min-width: 780px;")
        Dim literal1 As LiteralControl = Me.__BuildControl__control569()
        Dim listAdminActionsDiv As HtmlGenericControl
        Dim literal6 As LiteralControl
        Dim modifyActionsDiv As HtmlGenericControl
        Dim literal2 As LiteralControl
        Dim documentsButton As LinkButton
        Dim literal3 As LiteralControl
        Dim permalinkButton As LinkButton
        Dim literal4 As LiteralControl
        Dim gridActionsDiv As HtmlGenericControl
        Dim literal5 As LiteralControl
        ' Render order is modify actions, Documents button, Permalink button, grid actions, then
        ' the admin-actions dropdown, each separated by a literal. Reordering these calls moves
        ' the groups on screen.
        Dim parser As IParserAccessor = div
        parser.AddParsedSubObject(literal1)
        modifyActionsDiv = Me.__BuildControlModifyActions()
        parser.AddParsedSubObject(modifyActionsDiv)
        literal2 = Me.__BuildControl__control573()
        parser.AddParsedSubObject(literal2)
        documentsButton = Me.__BuildControlDocumentsButton()
        parser.AddParsedSubObject(documentsButton)
        literal3 = Me.__BuildControl__control575()
        parser.AddParsedSubObject(literal3)
        permalinkButton = Me.__BuildControlPermalinkButton()
        parser.AddParsedSubObject(permalinkButton)
        literal4 = Me.__BuildControl__control577()
        parser.AddParsedSubObject(literal4)
        gridActionsDiv = Me.__BuildControlGridActions()
        parser.AddParsedSubObject(gridActionsDiv)
        literal5 = Me.__BuildControl__control589()
        parser.AddParsedSubObject(literal5)
        listAdminActionsDiv = Me.__BuildControlListAdminActions()
        parser.AddParsedSubObject(listAdminActionsDiv)
        literal6 = Me.__BuildControl__control612()
        parser.AddParsedSubObject(literal6)
        Me.__PageInspector_SetTraceData(New Object() {div, Nothing, 143578, 6170, False})
        Return div
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control613() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                       ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 149748, 25, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlActionsToolbarPanel() As RadAjaxPanel
        Dim panel As RadAjaxPanel = New RadAjaxPanel()
        Me.ActionsToolbarPanel = panel
        panel.ApplyStyleSheetSkin(Me)
        panel.ID = "ActionsToolbarPanel"
        ' Inline render mode makes the AJAX panel emit an inline wrapper rather than a block one.
        ' The whole toolbar can be refreshed by AJAX without changing the layout flow.
        panel.RenderMode = UpdatePanelRenderMode.Inline
        Dim literal1 As LiteralControl = Me.__BuildControl__control568()
        Dim toolbarDiv As HtmlGenericControl
        Dim literal2 As LiteralControl
        Dim parser As IParserAccessor = panel
        parser.AddParsedSubObject(literal1)
        toolbarDiv = Me.__BuildControlActionsToolbar()
        parser.AddParsedSubObject(toolbarDiv)
        literal2 = Me.__BuildControl__control613()
        parser.AddParsedSubObject(literal2)
        Me.__PageInspector_SetTraceData(New Object() {panel, Nothing, 143470, 6326, False})
        Return panel
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control614() As LiteralControl
        ' These HTML comments are emitted verbatim into the response. They mark where the
        ' passwords grid ends and the Recent Activity section begins.
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                        <!-- End of Passwords Grid -->" & vbCrLf & vbCrLf & "                        <!-- Beginning of Recent Activity Grid -->" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 149796, 152, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control615() As LiteralControl
        ' This opens a title div that holds the activity image, the heading text and the Clear
        ' Filter button. The div is closed only by the "</div>" literal from
        ' __BuildControl__control618, so both builders must stay paired.
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                        <div class=""title"" style=""padding-top: 25px;"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 150010, 72, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlRecentyActivityImage() As System.Web.UI.WebControls.Image
        Dim image As System.Web.UI.WebControls.Image = New System.Web.UI.WebControls.Image()
        Me.RecentyActivityImage = image
        image.ApplyStyleSheetSkin(Me)
        image.ID = "RecentyActivityImage"
        ' The "~/" prefix is resolved against the application root when the image is rendered.
        image.ImageUrl = "~/images/black-auditing-16.png"
        image.ImageAlign = ImageAlign.Baseline
        Me.__PageInspector_SetTraceData(New Object() {image, Nothing, 150082, 117, False})
        Return image
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control616() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl("&nbsp;&nbsp;Recent Activity&nbsp;")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 150199, 33, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control617() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl("Clear Filter")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 150410, 12, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlClearFilterButton() As LinkButton
        Dim button As LinkButton = New LinkButton()
        Me.ClearFilterButton = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "ClearFilterButton"
        button.CssClass = "stLink"
        ' CausesValidation is False so that page validators cannot block clearing the activity
        ' filter.
        button.CausesValidation = False
        ' The client script runs in the browser before the postback. It does not return false, so
        ' the postback still happens after the button is hidden.
        button.OnClientClick = "HideClearFilterButton();"
        ' The button starts hidden with display: none, so it shows only when client script reveals
        ' it.
        CType(button, IAttributeAccessor).SetAttribute("style", "font-size: 14px; display: none;")
        Dim literal As LiteralControl = Me.__BuildControl__control617()
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(literal)
        Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 150232, 207, False})
        Return button
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control618() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl("</div>" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 150439, 36, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control621() As GridDateTimeColumn
        Dim column As GridDateTimeColumn = New GridDateTimeColumn()
        column.DataField = "AuditDate"
        column.HeaderText = "Date"
        column.SortExpression = "AuditDate"
        column.UniqueName = "AuditDate"
        ' DataType DateTime makes the grid treat AuditDate as a date for sorting and formatting
        ' rather than as text.
        column.DataType = GetType(DateTime)
        ' Item and header widths are both fixed at 150px, so the Date cells line up under their
        ' header.
        column.ItemStyle.Width = New Unit(150.0R, UnitType.Pixel)
        column.HeaderStyle.Width = New Unit(150.0R, UnitType.Pixel)
        Return column
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control624() As DataBoundLiteralControl
        ' The constructor takes two static strings and one data-bound slot. Output renders as
        ' static 0, bound value 0, static 1, so Description appears between two whitespace runs.
        Dim literal As DataBoundLiteralControl = New DataBoundLiteralControl(2, 1)
        literal.TemplateControl = Me
        literal.SetStaticString(0, vbCrLf & "                                                ")
        literal.SetStaticString(1, vbCrLf & "                                                ")
        ' The bound slot is empty until this handler runs during each row's data binding.
        AddHandler literal.DataBinding, AddressOf Me.__DataBind__control624
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 151489, 98, False})
        Return literal
    End Function

    Public Sub __DataBind__control624(ByVal sender As Object, ByVal e As EventArgs)
        Dim Container As GridItem
        Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        ' BindingContainer is the GridItem of the row being bound. Eval in the handlers reads from
        ' that row's data item.
        Container = CType(target.BindingContainer, GridItem)
        ' Description is HTML-encoded before being written as raw literal text. Markup characters
        ' in audit descriptions then display as text; for example "<b>" renders as "&lt;b&gt;".
        target.SetDataBoundString(0, Convert.ToString(HttpUtility.HtmlEncode(Eval("Description")), CultureInfo.CurrentCulture))
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControl__control626() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl("View Password")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 151967, 13, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control625() As LinkButton
        Dim button As LinkButton = New LinkButton()
        ' TemplateControl is set to the page because this button is created inside a grid
        ' template, once for each row.
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        button.ID = "ViewPasswordButtonFromAuditing"
        button.CssClass = "GridHyperlink"
        ' Clicking the button raises a grid item command with this name. It carries the
        ' CommandArgument assigned during data binding.
        button.CommandName = "ViewPasswordFromAuditing"
        Dim literal As LiteralControl = Me.__BuildControl__control626()
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(literal)
        AddHandler button.DataBinding, AddressOf Me.__DataBinding__control625
        Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 151637, 360, False})
        Return button
    End Function

    Public Sub __DataBinding__control625(ByVal sender As Object, ByVal e As EventArgs)
        Dim Container As GridItem
        Dim target As LinkButton = CType(sender, LinkButton)
        Container = CType(target.BindingContainer, GridItem)
        ' The argument joins the two IDs with "¿". For example, PasswordID 42 and PasswordListID 7
        ' become "42¿7", which keeps the two values separable in one string.
        target.CommandArgument = Convert.ToString(String.Format("{0}¿{1}", Eval("PasswordID"), Eval("PasswordListID")), CultureInfo.CurrentCulture)
        ' IIf yields the string "False" or "True", and CBool converts it. If PasswordID's text is
        ' empty, as with a DBNull value, the link is hidden. For example, ToString() = "" →
        ' "False" → Visible = False.
        target.Visible = CBool(IIf(DataBinder.Eval(Container.DataItem, "PasswordID").ToString() = "", "False", "True"))
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControl__control627() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                                ")
        literal.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 151997, 50, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control629() As LiteralControl
        ' This renders the separator " | " between the View Password and View History links.
        Dim literal As LiteralControl = New LiteralControl("&nbsp;|&nbsp;")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 152189, 13, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control628() As HtmlGenericControl
        Dim span As HtmlGenericControl = New HtmlGenericControl("span")
        span.TemplateControl = Me
        ' The same ID can appear in every row because each row's template instance lives in its
        ' own naming container.
        span.ID = "LinkSpacer"
        Dim literal As LiteralControl = Me.__BuildControl__control629()
        Dim parser As IParserAccessor = span
        parser.AddParsedSubObject(literal)
        AddHandler span.DataBinding, AddressOf Me.__DataBinding__control628
        Me.__PageInspector_SetTraceData(New Object() {span, Nothing, 152047, 162, False})
        Return span
    End Function

    Public Sub __DataBinding__control628(ByVal sender As Object, ByVal e As EventArgs)
        Dim Container As GridItem
        Dim target As HtmlGenericControl = CType(sender, HtmlGenericControl)
        Container = CType(target.BindingContainer, GridItem)
        ' The spacer uses the same empty-PasswordID test as the View Password link. Both hide
        ' together, so rows without a password show no leading separator.
        target.Visible = CBool(IIf(DataBinder.Eval(Container.DataItem, "PasswordID").ToString() = "", "False", "True"))
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControl__control630() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                                ")
        literal.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 152209, 50, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control632() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl("View History")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 152587, 12, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control631() As LinkButton
        Dim button As LinkButton = New LinkButton()
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        ' Like the View Password link, this is created once per row. Its command name lets the
        ' grid's item-command handling tell the two links apart.
        button.ID = "ViewHistoryButtonFromAuditing"
        button.CssClass = "GridHyperlink"
        button.CommandName = "ViewHistoryFromAuditing"
        Dim literal As LiteralControl = Me.__BuildControl__control632()
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(literal)
        ' Per-row values for this link are set by its own DataBinding handler, which is attached
        ' here before the button is returned.
        AddHandler button.DataBinding, AddressOf Me.__DataBinding__control631
        Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 152259, 357, False})
        Return button
    End Function

End Class
End Namespace
