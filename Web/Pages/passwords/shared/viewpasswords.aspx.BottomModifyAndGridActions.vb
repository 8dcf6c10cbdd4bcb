Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class passwords_shared_viewpasswords_aspx
    Inherits Global.passwords_Shared_viewpasswords

    ''' <summary>
    ''' Builds the "ModifyActions" div, stores it in the page's ModifyActions field and fills it
    ''' with three children in render order: a leading literal from __BuildControl__control570, the
    ''' AddButton link, and the "&amp;nbsp;|&amp;nbsp;" separator from __BuildControl__control572.
    ''' The inline display style keeps the div on the same line as neighbouring content instead of
    ''' breaking onto its own row.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlModifyActions() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        ' The page field is assigned before any child is attached, so code that reads
        ' ModifyActions sees the same instance that ends up in the tree.
        Me.ModifyActions = __ctrl
        __ctrl.ID = "ModifyActions"
        __ctrl.Attributes("style") = "display:inline;"
        Dim __ctrl1 As System.Web.UI.LiteralControl
        __ctrl1 = Me.__BuildControl__control570()
        ' AddParsedSubObject appends each child to the div's Controls collection, so the order of
        ' the calls below is the order in which the pieces render.
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As System.Web.UI.WebControls.LinkButton
        ' The returned LinkButton has already been stored in the page's AddButton field by its
        ' builder, so server code reaches it through that field.
        __ctrl2 = Me.__BuildControlAddButton
        __parser.AddParsedSubObject(__ctrl2)
        Dim __ctrl5 As System.Web.UI.LiteralControl
        __ctrl5 = Me.__BuildControl__control572()
        __parser.AddParsedSubObject(__ctrl5)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 143691, 255, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the "Add" style LinkButton, stores it in the AddButton field, styles it with the
    ''' "stLink" class and gives it its visible text from the literal built by
    ''' __BuildControl__control571.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlAddButton() As System.Web.UI.WebControls.LinkButton
        Dim __ctrl As System.Web.UI.WebControls.LinkButton
        __ctrl = New System.Web.UI.WebControls.LinkButton
        Me.AddButton = __ctrl
        ' The stylesheet skin is applied before ID, CssClass and CausesValidation are set, so
        ' these explicit values override anything the theme skin sets for a LinkButton.
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "AddButton"
        __ctrl.CssClass = "stLink"
        ' With validation off, clicking the link posts back without running the page's validators,
        ' so empty or invalid fields elsewhere on the page do not block it.
        __ctrl.CausesValidation = false
        Dim __ctrl3 As System.Web.UI.LiteralControl
        __ctrl3 = Me.__BuildControl__control571()
        ' The text literal becomes the link's only child, and it renders as the anchor's inner
        ' content.
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl3)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 143788, 109, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Returns the separator placed after AddButton: a pipe flanked by non-breaking spaces,
    ''' followed by a line break and indentation that HTML collapses to whitespace.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control572() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl("&nbsp;|&nbsp;" & ChrW(13) & ChrW(10) & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 143897, 43, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Returns a literal holding only a line break and indentation; in the browser it adds at most
    ''' a single space between neighbouring controls.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control573() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl(ChrW(13) & ChrW(10) & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 143946, 30, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Returns the "Documents" caption that __BuildControlDocumentsButton places inside its link.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control574() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl("Documents")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 144071, 9, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the Documents LinkButton, stores it in the DocumentsButton field and gives it the
    ''' "stLink" class and the "Documents" caption from __BuildControl__control574, matching the
    ''' AddButton setup.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlDocumentsButton() As System.Web.UI.WebControls.LinkButton
        Dim __ctrl As System.Web.UI.WebControls.LinkButton
        __ctrl = New System.Web.UI.WebControls.LinkButton
        Me.DocumentsButton = __ctrl
        ' The skin is applied first so the ID, CssClass and CausesValidation assignments that
        ' follow take precedence over theme values.
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "DocumentsButton"
        __ctrl.CssClass = "stLink"
        ' A click posts back without triggering page validation, the same as AddButton.
        __ctrl.CausesValidation = false
        Dim __ctrl3 As System.Web.UI.LiteralControl
        __ctrl3 = Me.__BuildControl__control574()
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl3)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 143976, 121, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Returns another "&amp;nbsp;|&amp;nbsp;" separator with trailing whitespace, the same markup
    ''' as __BuildControl__control572 but a separate instance, because a control can sit in only one
    ''' place in the tree.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control575() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl("&nbsp;|&nbsp;" & ChrW(13) & ChrW(10) & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 144097, 43, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Returns the "Permalink" caption used as the inner text of PermalinkButton.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control576() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl("Permalink")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 144294, 9, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the Permalink LinkButton, stores it in the PermalinkButton field and wires it to
    ''' client script instead of a server round trip.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlPermalinkButton() As System.Web.UI.WebControls.LinkButton
        Dim __ctrl As System.Web.UI.WebControls.LinkButton
        __ctrl = New System.Web.UI.WebControls.LinkButton
        Me.PermalinkButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "PermalinkButton"
        __ctrl.CssClass = "stLink"
        __ctrl.CausesValidation = false
        ' The client handler calls openPasswordListPermalink and then returns false, which cancels
        ' the LinkButton's default postback, so clicking this link never raises a server-side
        ' Click event.
        __ctrl.OnClientClick = "openPasswordListPermalink(); return false;"
        Dim __ctrl3 As System.Web.UI.LiteralControl
        __ctrl3 = Me.__BuildControl__control576()
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl3)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 144140, 180, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Returns a third "&amp;nbsp;|&amp;nbsp;" separator instance, identical in markup to those
    ''' from __BuildControl__control572 and __BuildControl__control575.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control577() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl("&nbsp;|&nbsp;" & ChrW(13) & ChrW(10) & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 144320, 43, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Returns the leading whitespace literal that __BuildControlGridActions places before the grid
    ''' actions combo box.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control578() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl(ChrW(13) & ChrW(10) & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 144424, 34, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the first grid-actions item, an italic prompt with text but no Value; it is added
    ''' first, so it sits at index 0 ahead of every item that carries a Value.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control580() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Grid Layout Actions..."
        ' Italic text sets the prompt apart visually from the actionable entries below it.
        __ctrl.Font.Italic = true
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 144747, 76, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the "Save Grid Layout" item; its Value "Save" is what server or client code sees when
    ''' this entry is chosen, as opposed to the numeric values of the reset items.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control581() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Save Grid Layout"
        __ctrl.Value = "Save"
        ' A leading "/" resolves from the site root, unlike a "~/" path, which resolves from the
        ' application root.
        __ctrl.ImageUrl = "/images/black-save-16.png"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 144865, 101, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the item that resets the grid to 10 rows; the numeric Value carries the row count,
    ''' for example Value "10" for the text "Reset to 10 Records".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control582() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Reset to 10 Records"
        __ctrl.Value = "10"
        __ctrl.ImageUrl = "/images/black-bars-10-16.png"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 145008, 105, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Same pattern as the 10-record item, with text and Value set for 20 rows and a matching icon.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control583() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Reset to 20 Records"
        __ctrl.Value = "20"
        __ctrl.ImageUrl = "/images/black-bars-20-16.png"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 145155, 105, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Same pattern, with Value "30" for 30 rows.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control584() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Reset to 30 Records"
        __ctrl.Value = "30"
        __ctrl.ImageUrl = "/images/black-bars-30-16.png"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 145302, 105, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Same pattern, with Value "40" for 40 rows.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control585() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Reset to 40 Records"
        __ctrl.Value = "40"
        __ctrl.ImageUrl = "/images/black-bars-40-16.png"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 145449, 105, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Same pattern, with Value "50" for 50 rows.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control586() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Reset to 50 Records"
        __ctrl.Value = "50"
        __ctrl.ImageUrl = "/images/black-bars-50-16.png"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 145596, 105, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the "All Records" reset item, the last one in the grid actions list.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control587() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Reset to All Records"
        ' Here "0" is paired with the text "All Records", so code that reads this Value as a row
        ' count has to treat 0 as no limit rather than as zero rows.
        __ctrl.Value = "0"
        __ctrl.ImageUrl = "/images/black-bars-all-16.png"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 145743, 106, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills the combo box item collection it is given, in a fixed order: the prompt, Save, then
    ''' the 10, 20, 30, 40, 50 and All reset items. The order of the Add calls sets each item's
    ''' index and its position in the dropdown.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control579(ByVal __ctrl As Telerik.Web.UI.RadComboBoxItemCollection)
        Dim __ctrl4 As Telerik.Web.UI.RadComboBoxItem
        __ctrl4 = Me.__BuildControl__control580
        ' The prompt goes in first so it takes index 0; adding it later would shift every action
        ' item's index by one.
        __ctrl.Add(__ctrl4)
        Dim __ctrl5 As Telerik.Web.UI.RadComboBoxItem
        __ctrl5 = Me.__BuildControl__control581
        __ctrl.Add(__ctrl5)
        Dim __ctrl6 As Telerik.Web.UI.RadComboBoxItem
        __ctrl6 = Me.__BuildControl__control582
        __ctrl.Add(__ctrl6)
        Dim __ctrl7 As Telerik.Web.UI.RadComboBoxItem
        __ctrl7 = Me.__BuildControl__control583
        __ctrl.Add(__ctrl7)
        Dim __ctrl8 As Telerik.Web.UI.RadComboBoxItem
        __ctrl8 = Me.__BuildControl__control584
        __ctrl.Add(__ctrl8)
        Dim __ctrl9 As Telerik.Web.UI.RadComboBoxItem
        __ctrl9 = Me.__BuildControl__control585
        __ctrl.Add(__ctrl9)
        Dim __ctrl10 As Telerik.Web.UI.RadComboBoxItem
        __ctrl10 = Me.__BuildControl__control586
        __ctrl.Add(__ctrl10)
        Dim __ctrl11 As Telerik.Web.UI.RadComboBoxItem
        __ctrl11 = Me.__BuildControl__control587
        __ctrl.Add(__ctrl11)
    End Sub

    ''' <summary>
    ''' Creates the grid actions RadComboBox, stores it in the GridActionsComboBox field, styles and
    ''' sizes it, wires client and postback behaviour, and then loads its items through
    ''' __BuildControl__control579.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGridActionsComboBox() As Telerik.Web.UI.RadComboBox
        Dim __ctrl As Telerik.Web.UI.RadComboBox
        __ctrl = New Telerik.Web.UI.RadComboBox
        Me.GridActionsComboBox = __ctrl
        ' The skin is applied before the explicit Skin, Width and behaviour settings, so those
        ' assignments win over any theme values.
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "GridActionsComboBox"
        ' Skin and Width are set through a cast to RadDataBoundControl, the base type that
        ' declares them; the result is the Metro look at a fixed 160 pixels.
        CType(__ctrl, Telerik.Web.UI.RadDataBoundControl).Skin = "Metro"
        CType(__ctrl, Telerik.Web.UI.RadDataBoundControl).Width = New System.Web.UI.WebControls.Unit(160.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ' Screen boundary detection lets the dropdown open in whichever direction keeps it inside
        ' the visible window, which matters for a control placed near the bottom of the page.
        __ctrl.EnableScreenBoundaryDetection = true
        ' GridActionsIndexChanging runs in the browser before a new selection is committed, ahead
        ' of the postback that AutoPostBack triggers.
        __ctrl.OnClientSelectedIndexChanging = "GridActionsIndexChanging"
        ' Choosing an item posts the page back, so the server can act on the selected Value, such
        ' as "Save" or a row count.
        __ctrl.AutoPostBack = true
        ' Items are added only after all combo box properties have been configured, and they go
        ' into the control's own Items collection.
        Me.__BuildControl__control579(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 144458, 1493, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Returns the trailing whitespace literal that __BuildControlGridActions places after the
    ''' combo box.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control588() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl(ChrW(13) & ChrW(10) & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 145951, 30, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the inline "GridActions" div, stores it in the GridActions field and nests the
    ''' whitespace literal, the grid actions combo box and a closing whitespace literal inside it,
    ''' in that order.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGridActions() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GridActions = __ctrl
        __ctrl.ID = "GridActions"
        ' As with ModifyActions, the inline display lets this group sit on the same line as the
        ' link group.
        __ctrl.Attributes("style") = "display:inline;"
        Dim __ctrl12 As System.Web.UI.LiteralControl
        __ctrl12 = Me.__BuildControl__control578
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl12)
        Dim __ctrl13 As Telerik.Web.UI.RadComboBox
        ' Adding the combo box through the parser accessor puts it between the two whitespace
        ' literals in the rendered output.
        __ctrl13 = Me.__BuildControlGridActionsComboBox
        __parser.AddParsedSubObject(__ctrl13)
        Dim __ctrl14 As System.Web.UI.LiteralControl
        __ctrl14 = Me.__BuildControl__control588
        __parser.AddParsedSubObject(__ctrl14)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 144363, 1624, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Returns whitespace around a single non-breaking space, which keeps a visible gap after the
    ''' grid actions group even though the line breaks and indentation collapse.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control589() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl(ChrW(13) & ChrW(10) & "                            &nbsp;" & ChrW(13) & ChrW(10) & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 145987, 66, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Returns two plain spaces followed by a line break and indentation; in the browser all of it
    ''' collapses to at most one space.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control590() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl("  " & ChrW(13) & ChrW(10) & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 146120, 36, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the italic prompt for the list administrator actions; like the grid actions prompt,
    ''' it has text and no Value, so it does not correspond to any action.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control592() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "List Administrator Actions..."
        __ctrl.Font.Italic = true
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 146463, 83, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds a non-selectable heading item labelled "PASSWORD LIST ACTIONS" that groups the
    ''' administrator actions beneath it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control593() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "PASSWORD LIST ACTIONS"
        ' As a separator, the item renders as a divider and cannot be chosen, so it never produces
        ' a selection or a postback.
        __ctrl.IsSeparator = true
        __ctrl.CssClass = "BaseColor"
        ' The inline height is set through IAttributeAccessor because RadComboBoxItem has no
        ' direct style-height property; "!important" makes it override skin CSS that would
        ' otherwise size the separator.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "height: 14px !important;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 146588, 129, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the "BulkPermissions" administrator item, the entry for setting permissions on
    ''' individual passwords in bulk.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control594() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Bulk Permissions for Individual Passwords"
        __ctrl.Value = "BulkPermissions"
        ' This icon path begins with "~/", which resolves from the application root, while the
        ' sibling items use "/" paths that resolve from the site root; the two differ only when
        ' the application runs under a virtual directory.
        __ctrl.ImageUrl = "~/images/black-bulk-permissions-16.png"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 146759, 150, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the "BulkUpdate" item for updating many passwords at once.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control595() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Bulk Update Passwords"
        __ctrl.Value = "BulkUpdate"
        __ctrl.ImageUrl = "/images/black-bulk-update-16.png"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 146951, 119, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the "BulkUpdateReset" item; it uses the same icon as "BulkUpdate" but has a distinct
    ''' Value, so the two entries must be told apart by Value and not by image.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control596() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Bulk Update Password Reset Options"
        __ctrl.Value = "BulkUpdateReset"
        __ctrl.ImageUrl = "/images/black-bulk-update-16.png"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 147112, 137, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the "ConvertShared" item, labelled as converting this list into a shared password
    ''' list.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control597() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Convert to Shared Password List"
        __ctrl.Value = "ConvertShared"
        __ctrl.ImageUrl = "/images/black-change-access-16.png"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 147291, 134, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the "Delete" item; its Value "Delete" is the key that selects the list deletion
    ''' action.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control598() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Delete Password List"
        __ctrl.Value = "Delete"
        __ctrl.ImageUrl = "/images/black-delete-16.png"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 147467, 109, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the "Edit" item for editing the password list's details.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control599() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Edit Password List Details"
        __ctrl.Value = "Edit"
        __ctrl.ImageUrl = "/images/black-password-lists-16.png"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 147618, 121, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the "Import" item for importing passwords into the list.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control600() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Import Passwords"
        __ctrl.Value = "Import"
        __ctrl.ImageUrl = "/images/black-import-16.png"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 147781, 105, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the "Template" item, labelled as saving the current list as a template.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control601() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Save Password List as Template"
        __ctrl.Value = "Template"
        __ctrl.ImageUrl = "/images/black-password-list-templates-16.png"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 147928, 138, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the "WebAPI" item, labelled as toggling the visibility of Web API IDs.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control602() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Toggle Visibility of Web API IDs"
        __ctrl.Value = "WebAPI"
        __ctrl.ImageUrl = "/images/black-web-api-16.png"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 148108, 122, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the "Permissions" item for viewing who has access to the list; its Value differs from
    ''' "BulkPermissions", which handles per-password permissions.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control603() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "View Password List Permissions"
        __ctrl.Value = "Permissions"
        __ctrl.ImageUrl = "/images/black-user-accounts-16.png"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 148272, 131, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the "RecycleBin" item, the last of the list administrator action items built here.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control604() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "View Recycle Bin"
        __ctrl.Value = "RecycleBin"
        __ctrl.ImageUrl = "/images/black-recycle-bin-16.png"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 148445, 114, False})
        Return __ctrl
    End Function

End Class
End Namespace
