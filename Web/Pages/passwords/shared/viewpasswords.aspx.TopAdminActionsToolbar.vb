Namespace ASP
Partial Public Class passwords_shared_viewpasswords_aspx
    Inherits Global.passwords_Shared_viewpasswords

    '''<summary>
    '''__BuildControl__control174 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control174() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ' ApplyStyleSheetSkin runs before any property is set, so the page's style-sheet theme
        ' supplies only defaults. The Text and Font values assigned next then take precedence;
        ' moving this call below them would let the theme overwrite them.
        __ctrl.ApplyStyleSheetSkin(Me)
        ' No Value is assigned here, unlike every action entry built further down, so this row
        ' carries no action key. It is the italic prompt that heads the drop-down, not a choosable
        ' action.
        __ctrl.Text = "List Administrator Actions..."
        __ctrl.Font.Italic = True

        ' Each builder in this file ends the same way: it passes the finished control, Nothing and
        ' a fixed set of values to __PageInspector_SetTraceData, then returns the control so the
        ' caller can attach it to its parent.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 51167, 83, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control175 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control175() As Global.Telerik.Web.UI.RadComboBoxItem

        ' Builds the "PASSWORD LIST ACTIONS" heading that groups the list-level actions in the
        ' same combo box.
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "PASSWORD LIST ACTIONS"
        ' IsSeparator makes this row a non-selectable divider in the drop-down, so its text serves
        ' as a group heading and picking it cannot start the AutoPostBack that the action rows
        ' trigger.
        __ctrl.IsSeparator = True
        __ctrl.CssClass = "BaseColor"
        ' The style goes through IAttributeAccessor so it is written as a rendered attribute on
        ' the item. The CSS !important flag lets this 14px height win over any height the skin's
        ' stylesheet sets for items.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "height: 14px !important;")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 51292, 129, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control176 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control176() As Global.Telerik.Web.UI.RadComboBoxItem

        ' Builds the first actionable entry. From here on, each item pairs its display Text with a
        ' short Value string and a 16px icon, and the Value is what identifies the choice.
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Bulk Permissions for Individual Passwords"
        ' When the combo box posts back, the selected item's Value identifies the chosen action.
        ' The Text can change freely, but any comparison against "BulkPermissions" must change
        ' together with this string.
        __ctrl.Value = "BulkPermissions"
        ' The "~/" prefix is resolved against the application root when the item renders.
        __ctrl.ImageUrl = "~/images/black-bulk-permissions-16.png"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 51463, 150, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control177 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control177() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ' This entry shares its icon with the reset-options entry that follows, so only Text and
        ' Value tell the two apart on the server.
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Bulk Update Passwords"
        __ctrl.Value = "BulkUpdate"
        ' This path starts with a plain "/", so the browser resolves it from the site root rather
        ' than from the application root.
        __ctrl.ImageUrl = "/images/black-bulk-update-16.png"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 51655, 119, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control178 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control178() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ' Uses the same icon as the previous item. Because "BulkUpdate" is a prefix of
        ' "BulkUpdateReset", code telling these keys apart has to compare whole strings, not
        ' prefixes.
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Bulk Update Password Reset Options"
        __ctrl.Value = "BulkUpdateReset"
        __ctrl.ImageUrl = "/images/black-bulk-update-16.png"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 51816, 137, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control179 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control179() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ' Entry keyed "ConvertShared"; like the other action rows it relies on the combo box's
        ' AutoPostBack to act as soon as it is chosen.
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Convert to Shared Password List"
        __ctrl.Value = "ConvertShared"
        __ctrl.ImageUrl = "/images/black-change-access-16.png"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 51995, 134, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control180 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control180() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ' Entry keyed "Delete". The same word is the text of a RadMenuItem at the end of this
        ' file, but that menu item sets no Value, so the two share no key.
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Delete Password List"
        __ctrl.Value = "Delete"
        __ctrl.ImageUrl = "/images/black-delete-16.png"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 52171, 109, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control181 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control181() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ' Entry keyed "Edit"; its icon path is site-root absolute like the other "/images" paths
        ' in this group.
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Edit Password List Details"
        __ctrl.Value = "Edit"
        __ctrl.ImageUrl = "/images/black-password-lists-16.png"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 52322, 121, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control182 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control182() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ' Entry keyed "Import", placed between the edit and template entries.
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Import Passwords"
        __ctrl.Value = "Import"
        __ctrl.ImageUrl = "/images/black-import-16.png"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 52485, 105, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control183 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control183() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ' Entry keyed "Template"; the display text and the key differ widely, so the key must be
        ' searched for rather than the text.
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Save Password List as Template"
        __ctrl.Value = "Template"
        __ctrl.ImageUrl = "/images/black-password-list-templates-16.png"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 52632, 138, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control184 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control184() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ' Entry keyed "WebAPI". Its text describes a toggle, yet it sits among the other actions
        ' and reaches the server through the same selection-and-postback path.
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Toggle Visibility of Web API IDs"
        __ctrl.Value = "WebAPI"
        __ctrl.ImageUrl = "/images/black-web-api-16.png"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 52812, 122, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control185 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control185() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ' Entry keyed "Permissions". The keys "BulkPermissions", "EnumeratedPermissions" and
        ' "ExportPermissions" all contain the same word, so these keys only stay distinct when
        ' matched in full.
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "View Password List Permissions"
        __ctrl.Value = "Permissions"
        __ctrl.ImageUrl = "/images/black-user-accounts-16.png"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 52976, 131, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control186 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control186() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ' Last of the eleven action entries, keyed "RecycleBin"; the separator built next closes
        ' this group.
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "View Recycle Bin"
        __ctrl.Value = "RecycleBin"
        __ctrl.ImageUrl = "/images/black-recycle-bin-16.png"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 53149, 114, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control187 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control187() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ' Second heading, "EXPORT", configured exactly like the first one so both dividers look
        ' alike. The five report entries added after it appear under it.
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "EXPORT"
        __ctrl.IsSeparator = True
        __ctrl.CssClass = "BaseColor"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "height: 14px !important;")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 53305, 114, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control188 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control188() As Global.Telerik.Web.UI.RadComboBoxItem

        ' The five report builders from here on all use black-report-16.png, so only their Values
        ' ("ExportHistory", "Export", "EnumeratedPermissions", "ExportPasswordStrength",
        ' "ExportPermissions") separate them.
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "All Password History Report"
        __ctrl.Value = "ExportHistory"
        __ctrl.ImageUrl = "/images/black-report-16.png"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 53461, 123, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control189 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control189() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "All Passwords Report"
        ' "Export" is a prefix of three other report keys, so a prefix or StartsWith test against
        ' it would also match "ExportHistory", "ExportPasswordStrength" and "ExportPermissions";
        ' only an exact match isolates this entry.
        __ctrl.Value = "Export"
        __ctrl.ImageUrl = "/images/black-report-16.png"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 53626, 109, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control190 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control190() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        ' Entry keyed "EnumeratedPermissions"; it sits between two Export-prefixed keys yet shares
        ' no prefix with them.
        __ctrl.Text = "Enumerated Permissions Report"
        __ctrl.Value = "EnumeratedPermissions"
        __ctrl.ImageUrl = "/images/black-report-16.png"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 53777, 133, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control191 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control191() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        ' Entry keyed "ExportPasswordStrength", fourth of the five reports.
        __ctrl.Text = "Password Strength Report"
        __ctrl.Value = "ExportPasswordStrength"
        __ctrl.ImageUrl = "/images/black-report-16.png"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 53952, 129, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control192 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control192() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        ' Last item overall, keyed "ExportPermissions"; it ends the drop-down, since nothing is
        ' added after it.
        __ctrl.Text = "Standard Permissions Report"
        __ctrl.Value = "ExportPermissions"
        __ctrl.ImageUrl = "/images/black-report-16.png"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 54123, 127, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control173 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control173(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)

        ' Fills the combo box's item collection in display order, since items list in the order
        ' they are added. The result is the prompt, a heading, eleven actions, a second heading
        ' and five reports: nineteen items in all. Every call builds fresh items, so running this
        ' twice on one collection would show every entry twice.
        Dim __ctrl1 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control174()
        __ctrl.Add(__ctrl1)

        ' The heading must follow the prompt directly, so the first selectable-looking block
        ' starts with its group title.
        Dim __ctrl2 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control175()
        __ctrl.Add(__ctrl2)

        Dim __ctrl3 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control176()
        __ctrl.Add(__ctrl3)

        Dim __ctrl4 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control177()
        __ctrl.Add(__ctrl4)

        Dim __ctrl5 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control178()
        __ctrl.Add(__ctrl5)

        Dim __ctrl6 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control179()
        __ctrl.Add(__ctrl6)

        Dim __ctrl7 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control180()
        __ctrl.Add(__ctrl7)

        Dim __ctrl8 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control181()
        __ctrl.Add(__ctrl8)

        Dim __ctrl9 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control182()
        __ctrl.Add(__ctrl9)

        Dim __ctrl10 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control183()
        __ctrl.Add(__ctrl10)

        Dim __ctrl11 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control184()
        __ctrl.Add(__ctrl11)

        Dim __ctrl12 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control185()
        __ctrl.Add(__ctrl12)

        Dim __ctrl13 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control186()
        __ctrl.Add(__ctrl13)

        ' This separator has to stay between the last action and the first report. Moving an Add
        ' call across it moves that entry visually into the other group without changing its
        ' Value.
        Dim __ctrl14 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control187()
        __ctrl.Add(__ctrl14)

        Dim __ctrl15 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control188()
        __ctrl.Add(__ctrl15)

        Dim __ctrl16 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control189()
        __ctrl.Add(__ctrl16)

        Dim __ctrl17 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control190()
        __ctrl.Add(__ctrl17)

        Dim __ctrl18 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control191()
        __ctrl.Add(__ctrl18)

        Dim __ctrl19 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control192()
        __ctrl.Add(__ctrl19)

    End Sub

    '''<summary>
    '''ListAdminActionsComboBox2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlListAdminActionsComboBox2() As Global.Telerik.Web.UI.RadComboBox

        ' Builds the list-administration drop-down: it applies the theme, sets layout and postback
        ' behaviour, and finally fills the items by calling __BuildControl__control173.
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox

        __ctrl = New Global.Telerik.Web.UI.RadComboBox
        ' The field is assigned before configuration, so page code reading
        ' ListAdminActionsComboBox2 refers to this same instance from the start.
        Me.ListAdminActionsComboBox2 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        ' The server ID feeds the client ID under which the selection is posted back. It must stay
        ' the same on every request for the chosen item to be restored and read after postback.
        __ctrl.ID = "ListAdminActionsComboBox2"
        ' Skin "Metro" selects the Telerik visual skin used for rendering the box and its
        ' drop-down.
        __ctrl.Skin = "Metro"
        ' 290.0R is a Double literal, so the box is exactly 290 pixels wide regardless of its
        ' items' text length.
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(290.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' AutoPostBack submits the page as soon as the selection changes, which turns picking an
        ' entry into running an action rather than storing a setting.
        __ctrl.AutoPostBack = True
        ' With boundary detection on, the drop-down can open in another direction when it would
        ' run past the edge of the browser window. This matters for a nineteen-row list.
        __ctrl.EnableScreenBoundaryDetection = True
        ' Names a client-side function that runs before the selected index changes. In Telerik's
        ' client event model, a handler of this event can cancel the change, which also stops the
        ' postback.
        __ctrl.OnClientSelectedIndexChanging = "ListAdminActionsComboBoxIndexChanging"
        ' Items are added after every other property, into the Items collection of this instance,
        ' so they pick up the settings already made.
        Me.__BuildControl__control173(__ctrl.Items)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 50859, 3493, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control193 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control193() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' Whitespace literal that preserves the markup's indentation after the combo box; browsers
        ' collapse it when rendering.
        __ctrl = New Global.System.Web.UI.LiteralControl("                                " & vbCrLf & "                            ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 54352, 62, True})
        Return __ctrl

    End Function

    '''<summary>
    '''ListAdminActions2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlListAdminActions2() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' The wrapping div is set to display:inline, so the drop-down sits on the same line as the
        ' other toolbar groups instead of starting a new block.
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.ListAdminActions2 = __ctrl
        __ctrl.ID = "ListAdminActions2"
        __ctrl.Attributes("style") = "display:inline;"
        ' Children are appended through IParserAccessor.AddParsedSubObject in markup order. The
        ' div therefore renders the leading literal, the combo box and the trailing literal, in
        ' that sequence.
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        Dim __control172 As Global.System.Web.UI.LiteralControl

        __control172 = Me.__BuildControl__control172()
        __parser.AddParsedSubObject(__control172)

        Dim __control1 As Global.Telerik.Web.UI.RadComboBox

        ' Building the combo box here also assigns the ListAdminActionsComboBox2 field, as a side
        ' effect of its builder.
        __control1 = Me.__BuildControlListAdminActionsComboBox2()
        __parser.AddParsedSubObject(__control1)

        Dim __control193 As Global.System.Web.UI.LiteralControl

        __control193 = Me.__BuildControl__control193()
        __parser.AddParsedSubObject(__control193)

        ' Trace data for the container is recorded only after all three children are attached.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 50726, 3694, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control194 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control194() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' Trailing whitespace literal placed after the list-admin group inside the toolbar div.
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                        ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 54420, 26, True})
        Return __ctrl

    End Function

    '''<summary>
    '''ActionsToolbar2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlActionsToolbar2() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' Builds the toolbar row that holds every action group, alternating whitespace literals
        ' with the groups exactly as they appear in the markup.
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.ActionsToolbar2 = __ctrl
        __ctrl.ID = "ActionsToolbar2"
        ' min-width 780px keeps the inline groups from wrapping onto several lines on narrow
        ' windows; the 4px bottom margin spaces the toolbar from what follows.
        __ctrl.Attributes("style") = "margin-bottom: 4px; min-width: 780px;"
        ' Each AddParsedSubObject call appends, so the order below is the rendered left-to-right
        ' order: modify actions, documents button, permalink button, grid actions, then list-admin
        ' actions.
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        Dim __control151 As Global.System.Web.UI.LiteralControl

        __control151 = Me.__BuildControl__control151()
        __parser.AddParsedSubObject(__control151)

        Dim __control2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' Each group builder sets its own page field as it creates the control, so calling these
        ' builders in a different order changes layout but not which fields get set.
        __control2 = Me.__BuildControlModifyActions2()
        __parser.AddParsedSubObject(__control2)

        Dim __control155 As Global.System.Web.UI.LiteralControl

        __control155 = Me.__BuildControl__control155()
        __parser.AddParsedSubObject(__control155)

        Dim __control3 As Global.System.Web.UI.WebControls.LinkButton

        __control3 = Me.__BuildControlDocumentsButton2()
        __parser.AddParsedSubObject(__control3)

        Dim __control157 As Global.System.Web.UI.LiteralControl

        __control157 = Me.__BuildControl__control157()
        __parser.AddParsedSubObject(__control157)

        Dim __control4 As Global.System.Web.UI.WebControls.LinkButton

        __control4 = Me.__BuildControlPermalinkButton2()
        __parser.AddParsedSubObject(__control4)

        Dim __control159 As Global.System.Web.UI.LiteralControl

        __control159 = Me.__BuildControl__control159()
        __parser.AddParsedSubObject(__control159)

        Dim __control5 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __control5 = Me.__BuildControlGridActions2()
        __parser.AddParsedSubObject(__control5)

        Dim __control171 As Global.System.Web.UI.LiteralControl

        __control171 = Me.__BuildControl__control171()
        __parser.AddParsedSubObject(__control171)

        Dim __control6 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' The list-admin drop-down group is the last group added, so it renders at the end of the
        ' toolbar row.
        __control6 = Me.__BuildControlListAdminActions2()
        __parser.AddParsedSubObject(__control6)

        Dim __control194 As Global.System.Web.UI.LiteralControl

        __control194 = Me.__BuildControl__control194()
        __parser.AddParsedSubObject(__control194)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 48278, 6174, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control195 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control195() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                        ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 54452, 26, True})
        Return __ctrl

    End Function

    '''<summary>
    '''ActionsToolbarPanel2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlActionsToolbarPanel2() As Global.Telerik.Web.UI.RadAjaxPanel

        Dim __ctrl As Global.Telerik.Web.UI.RadAjaxPanel

        ' The toolbar sits inside a RadAjaxPanel, so postbacks from controls inside it, including
        ' the combo box's AutoPostBack, can refresh the panel's content through AJAX instead of
        ' reloading the whole page.
        __ctrl = New Global.Telerik.Web.UI.RadAjaxPanel
        Me.ActionsToolbarPanel2 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ActionsToolbarPanel2"
        ' Inline render mode makes the panel render as a span rather than a div, so it adds no
        ' block-level break around the toolbar.
        __ctrl.RenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        Dim __control150 As Global.System.Web.UI.LiteralControl

        __control150 = Me.__BuildControl__control150()
        __parser.AddParsedSubObject(__control150)

        Dim __control7 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' The toolbar div is the panel's only non-literal child; everything the panel refreshes
        ' lives inside it.
        __control7 = Me.__BuildControlActionsToolbar2()
        __parser.AddParsedSubObject(__control7)

        Dim __control195 As Global.System.Web.UI.LiteralControl

        __control195 = Me.__BuildControl__control195()
        __parser.AddParsedSubObject(__control195)

        ' The panel's trace data is recorded last, after its whole subtree is built.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 48169, 6332, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control196 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control196() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' Whitespace literal; like the others it only reproduces markup spacing and has no
        ' behaviour.
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                        ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 54501, 26, True})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control197 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control197() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' Another whitespace literal with the same content as the previous one; the two are
        ' separate instances because a control can have only one parent.
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                        ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 54584, 26, True})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control202 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control202() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' This literal spans two markup lines of spacing, hence the two vbCrLf pieces.
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                         " & vbCrLf & "                                            ")
        ' Unlike the other whitespace literals in this file, this one records the page as its
        ' TemplateControl.
        __ctrl.TemplateControl = Me

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 55940, 105, True})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control207 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control207() As Global.Telerik.Web.UI.RadMenuItem

        ' Builds a context-menu item for checking a password back in. Like the other RadMenuItems
        ' here, it sets no Value, so only Text and position distinguish it.
        Dim __ctrl As Global.Telerik.Web.UI.RadMenuItem

        __ctrl = New Global.Telerik.Web.UI.RadMenuItem
        __ctrl.ApplyStyleSheetSkin(Me)
        ' FocusedCssClass applies the same BaseColor class used by the combo-box headings, but
        ' only while the item has focus, giving the hovered or keyboard-focused row the theme
        ' colour.
        __ctrl.FocusedCssClass = "BaseColor"
        __ctrl.Text = "Check-In Password"
        __ctrl.ImageUrl = "~/images/black-checkin-16.png"
        ' The inline cursor style shows a pointer over the whole row, not only over its text,
        ' signalling that the row is clickable.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 56950, 142, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control208 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control208() As Global.Telerik.Web.UI.RadMenuItem

        Dim __ctrl As Global.Telerik.Web.UI.RadMenuItem

        ' Same pattern as the previous menu item: skin first, then focus class, text, icon and
        ' cursor style, so the explicit values override the theme.
        __ctrl = New Global.Telerik.Web.UI.RadMenuItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.FocusedCssClass = "BaseColor"
        __ctrl.Text = "Copy or Email Password Permalink"
        __ctrl.ImageUrl = "~/images/black-permalink-16.png"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 57154, 159, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control209 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control209() As Global.Telerik.Web.UI.RadMenuItem

        Dim __ctrl As Global.Telerik.Web.UI.RadMenuItem

        ' Menu item for copying or moving a password to another list; its icon path uses "~/",
        ' resolved from the application root.
        __ctrl = New Global.Telerik.Web.UI.RadMenuItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.FocusedCssClass = "BaseColor"
        __ctrl.Text = "Copy or Move to Different Password List"
        __ctrl.ImageUrl = "~/images/black-copy-16.png"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 57375, 161, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control210 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control210() As Global.Telerik.Web.UI.RadMenuItem

        Dim __ctrl As Global.Telerik.Web.UI.RadMenuItem

        ' The last menu item, titled "Delete". It acts on a single row through the menu, whereas
        ' the combo entry keyed "Delete" targets the whole password list.
        __ctrl = New Global.Telerik.Web.UI.RadMenuItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.FocusedCssClass = "BaseColor"
        __ctrl.Text = "Delete"
        __ctrl.ImageUrl = "~/images/black-delete-16.png"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")

        ' Trace data is recorded for this menu item before it returns to whichever builder places
        ' it in its menu.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 57598, 130, False})
        Return __ctrl

    End Function


End Class
End Namespace
