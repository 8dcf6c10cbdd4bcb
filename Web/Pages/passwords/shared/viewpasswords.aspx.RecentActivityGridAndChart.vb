' Builds the recent-activity part of the password view page as a tree of server controls. The tree
' is an AJAX panel holding an audit grid, with a date column and a Description template column,
' plus a refresh link and a layout-actions combo box. It is followed by literal HTML that closes
' the grid cell, adds a spacer cell and opens a chart cell filled by a second AJAX panel. Each
' builder creates one control, stores it in its page field where it has one, applies the theme
' skin, sets properties and appends its children in render order. Description cells are built per
' row by a template method, and a DataBinding handler sets a row link button's command argument
' and visibility.
#Region "Imports"

Imports System.Web.UI
Imports System.Web.UI.WebControls

#End Region

Namespace ASP

    Partial Public Class passwords_shared_viewpasswords_aspx
        Inherits Global.passwords_Shared_viewpasswords

        ''' <summary>
        ''' Handles DataBinding for a LinkButton inside a grid row. The sender must be that
        ''' LinkButton and its BindingContainer must be a Telerik GridItem; otherwise either CType
        ''' throws InvalidCastException before anything is set.
        ''' </summary>
        Public Sub __DataBinding__control631(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim container As Telerik.Web.UI.GridItem
            Dim target As System.Web.UI.WebControls.LinkButton
            target = CType(sender, System.Web.UI.WebControls.LinkButton)
            ' BindingContainer is the template instance that owns the button, so
            ' container.DataItem is the data object of the row being bound.
            container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
            ' Packs two keys into one string: PasswordID, then the character with code point 191
            ' as a separator, then PasswordListID. For example, PasswordID 42 and PasswordListID 7
            ' give "42", the separator, then "7". Code that reads the argument has to split on
            ' that same character, so neither ID can contain it. Me.Eval resolves against the
            ' page's current data-binding context, while the next line reads the row's DataItem
            ' directly.
            target.CommandArgument = System.Convert.ToString( _
                String.Format("{0}" & Global.Microsoft.VisualBasic.ChrW(191) & "{1}", Me.Eval("PasswordID"), Me.Eval("PasswordListID")), _
                System.Globalization.CultureInfo.CurrentCulture)
            ' A DBNull PasswordID becomes "" through ToString, which selects "False" and hides the
            ' button; any non-empty value shows it. IIf returns Object, so the string "True" or
            ' "False" is converted to Boolean when it is assigned. A Nothing DataItem makes
            ' DataBinder.Eval throw here.
            target.Visible = IIf(DataBinder.Eval(container.DataItem, "PasswordID").ToString = "", "False", "True")

        End Sub

        ''' <summary>
        ''' The DebuggerNonUserCode attribute on every builder makes the debugger step over it when
        ''' only user code is debugged. This one creates the line break and indentation that end
        ''' each Description cell's content.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control633() As System.Web.UI.LiteralControl

            Dim __ctrl As System.Web.UI.LiteralControl

            Dim __parser As System.Web.UI.TemplateControl = Me

            __ctrl = New System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                            ")

            ' The literal is created inside a template instance rather than directly on the page,
            ' so its TemplateControl is set to the page explicitly to give it the same owner as
            ' the page's other controls.
            __ctrl.TemplateControl = __parser

            ' The trace call comes after the control is fully configured, so it receives the
            ' finished instance.
            Me.__PageInspector_SetTraceData(__ctrl, Nothing, 152616, 46, true)
            Return __ctrl

        End Function

        ''' <summary>
        ''' Build method for the Description column's ItemTemplate. It runs each time the template
        ''' is instantiated, which the grid does for each row, and it receives that row's cell
        ''' container. It appends seven children in the order they render, including the LinkButtons
        ''' from __BuildControl__control625 and __BuildControl__control631. Reordering the
        ''' AddParsedSubObject calls reorders the cell's HTML.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control623(ByVal __ctrl As System.Web.UI.Control)

            Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl = __BuildControl__control624()
            ' Children are attached through IParserAccessor in the same way parsed markup is,
            ' which for an ordinary container places them in its Controls collection in call
            ' order.
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

            __parser.AddParsedSubObject(__ctrl1)

            Dim __ctrl2 As System.Web.UI.WebControls.LinkButton = __BuildControl__control625()
            __parser.AddParsedSubObject(__ctrl2)

            Dim __ctrl3 As System.Web.UI.LiteralControl = __BuildControl__control627()
            __parser.AddParsedSubObject(__ctrl3)

            Dim __ctrl4 As System.Web.UI.HtmlControls.HtmlGenericControl = __BuildControl__control628()
            __parser.AddParsedSubObject(__ctrl4)

            Dim __ctrl5 As System.Web.UI.LiteralControl = __BuildControl__control630()
            __parser.AddParsedSubObject(__ctrl5)

            Dim __ctrl6 As System.Web.UI.WebControls.LinkButton = __BuildControl__control631()
            __parser.AddParsedSubObject(__ctrl6)

            Dim __ctrl7 As System.Web.UI.LiteralControl = __BuildControl__control633()
            __parser.AddParsedSubObject(__ctrl7)

        End Sub

        ''' <summary>
        ''' Receives the Description column's ItemStyle and sets nothing on it, so those cells keep
        ''' the grid's default item styling.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control634(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)

        End Sub

        ''' <summary>
        ''' Builds the Description template column. DataField, UniqueName and SortExpression are all
        ''' "Description", so sorting this column orders rows by that field, and server code can
        ''' look the column up by that unique name.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control622() As Telerik.Web.UI.GridTemplateColumn

            Dim __ctrl As Telerik.Web.UI.GridTemplateColumn

            __ctrl = New Telerik.Web.UI.GridTemplateColumn()

            ' The template wraps __BuildControl__control623 as its build delegate. The second
            ' argument is Nothing, so no value-extraction method is supplied and the template
            ' supports only one-way binding.
            __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control623), Nothing)
            __ctrl.DataField = "Description"
            __ctrl.UniqueName = "Description"
            __ctrl.SortExpression = "Description"
            __ctrl.HeaderText = "Description"
            ' A DataType of String tells the grid to treat this column's values as text when it
            ' sorts them.
            __ctrl.DataType = GetType(String)
            Me.__BuildControl__control634(__ctrl.ItemStyle)

            Return __ctrl

        End Function

        ''' <summary>
        ''' Columns are added in display order: the date-time column from __BuildControl__control621
        ''' first, then Description.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control620(ByVal __ctrl As Telerik.Web.UI.GridColumnCollection)

            Dim __ctrl1 As Telerik.Web.UI.GridDateTimeColumn = __BuildControl__control621()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As Telerik.Web.UI.GridTemplateColumn = __BuildControl__control622()
            __ctrl.Add(__ctrl2)

        End Sub

        ''' <summary>
        ''' Configures the master table view. AuditDate is the only data key.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control619(ByVal __ctrl As Telerik.Web.UI.GridTableView)

            ' The same key is listed in ClientDataKeyNames, so it is also exposed on client-side
            ' row objects. Rows with equal AuditDate values share a key value.
            __ctrl.DataKeyNames = New String() {"AuditDate"}
            __ctrl.ClientDataKeyNames = New String() {"AuditDate"}
            ' Column filtering is off for this view, so no filter row is rendered.
            __ctrl.AllowFilteringByColumn = false

            ' The NextPrev pager mode shows only previous and next navigation, with no numbered
            ' page links.
            __ctrl.PagerStyle.Mode = Global.Telerik.Web.UI.GridPagerMode.NextPrev

            Me.__BuildControl__control620(__ctrl.Columns)

        End Sub

        ''' <summary>
        ''' Grouping comparisons ignore case, so values that differ only in letter case fall into
        ''' one group.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control635(ByVal __ctrl As Telerik.Web.UI.GridGroupingSettings)

            __ctrl.CaseSensitive = false

        End Sub

        ''' <summary>
        ''' Clicking a row does not select it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control637(ByVal __ctrl As Telerik.Web.UI.GridSelecting)

            __ctrl.AllowRowSelect = false

        End Sub

        ''' <summary>
        ''' Columns can be resized by dragging or fitted to their content; rows cannot be resized.
        ''' The grid's own width does not change when a column is resized, cell content is not
        ''' clipped when a column is narrowed, and the new width is applied when the drag ends
        ''' rather than continuously.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control638(ByVal __ctrl As Telerik.Web.UI.GridResizing)

            __ctrl.AllowResizeToFit = true
            __ctrl.AllowColumnResize = true
            __ctrl.AllowRowResize = false
            __ctrl.ResizeGridOnColumnResize = false
            __ctrl.ClipCellContentOnResize = false
            __ctrl.EnableRealTimeResize = false

        End Sub

        ''' <summary>
        ''' Column headers can be dragged to reorder columns. ReorderColumnsOnClient false means the
        ''' reorder is carried out with a server round trip. The Reorder method moves the dragged
        ''' column to its new position instead of swapping two columns. Rows are highlighted on
        ''' hover.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control636(ByVal __ctrl As Telerik.Web.UI.GridClientSettings)

            __ctrl.AllowColumnsReorder = true
            __ctrl.ReorderColumnsOnClient = false
            __ctrl.ColumnsReorderMethod = Global.Telerik.Web.UI.GridClientSettings.GridColumnsReorderMethod.Reorder
            __ctrl.EnableRowHoverStyle = true
            Me.__BuildControl__control637(__ctrl.Selecting)
            Me.__BuildControl__control638(__ctrl.Resizing)

        End Sub

        ''' <summary>
        ''' Builds the audit grid. The instance is stored in Me.RadGrid2 before any property is set,
        ''' so page code works with the same object that is configured here and added to
        ''' RecentActivityPanel.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlRadGrid2() As Telerik.Web.UI.RadGrid

            Dim __ctrl As Telerik.Web.UI.RadGrid

            __ctrl = New Telerik.Web.UI.RadGrid()

            Me.RadGrid2 = __ctrl

            ' ApplyStyleSheetSkin runs before the explicit property sets, so each value set below
            ' overrides the stylesheet theme's skin for this control.
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "RadGrid2"
            __ctrl.AllowPaging = true
            __ctrl.AllowSorting = true
            __ctrl.Skin = "Metro"
            ' With AutoGenerateColumns false, only the two columns added to MasterTableView
            ' appear; data-source fields without a column are not shown.
            __ctrl.AutoGenerateColumns = false
            ' Ten rows per page is the initial size. It equals the smallest numeric value offered
            ' by GridActionsComboBox3.
            __ctrl.PageSize = 10
            __ctrl.EnableLinqExpressions = false
            __ctrl.ShowStatusBar = true
            ' The table view, grouping settings and client settings are objects the grid already
            ' owns. They are passed to the helpers and changed in place rather than replaced.
            Me.__BuildControl__control619(__ctrl.MasterTableView)
            Me.__BuildControl__control635(__ctrl.GroupingSettings)
            Me.__BuildControl__control636(__ctrl.ClientSettings)

            Me.__PageInspector_SetTraceData(__ctrl, Nothing, 150475, 3072, false)
            Return __ctrl

        End Function

        ''' <summary>
        ''' Opens a div with an 8px top margin that wraps the action bar. Its closing tag comes from
        ''' __BuildControl__control653, so the two literals must stay paired around GridActions3.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control639() As System.Web.UI.LiteralControl

            Dim __ctrl As System.Web.UI.LiteralControl

            __ctrl = New System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        <div style="&Global.Microsoft.VisualBasic.ChrW(34)&"margin-top: 8px;"&Global.Microsoft.VisualBasic.ChrW(34)&">"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                           ")

            Me.__PageInspector_SetTraceData(__ctrl, Nothing, 153547, 85, true)
            Return __ctrl

        End Function

        ''' <summary>
        ''' The line break and indentation placed before the refresh link inside GridActions3.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control640() As System.Web.UI.LiteralControl

            Dim __ctrl As System.Web.UI.LiteralControl

            __ctrl = New System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                ")

            Me.__PageInspector_SetTraceData(__ctrl, Nothing, 153694, 34, true)
            Return __ctrl

        End Function

        ''' <summary>
        ''' The visible text of the refresh link.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control641() As System.Web.UI.LiteralControl

            Dim __ctrl As System.Web.UI.LiteralControl

            __ctrl = New System.Web.UI.LiteralControl("Refresh Grid")

            Me.__PageInspector_SetTraceData(__ctrl, Nothing, 153860, 12, true)
            Return __ctrl

        End Function

        ''' <summary>
        ''' Builds the refresh link and stores it in Me.RefreshAuditingButton. OnClientClick runs
        ''' RefreshGrid() in the browser on click. CausesValidation false keeps the page's
        ''' validators from running for any postback the click makes.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlRefreshAuditingButton() As System.Web.UI.WebControls.LinkButton

            Dim __ctrl As System.Web.UI.WebControls.LinkButton

            __ctrl = New System.Web.UI.WebControls.LinkButton()

            Me.RefreshAuditingButton = __ctrl

            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "RefreshAuditingButton"
            __ctrl.CssClass = "stLink"
            __ctrl.CausesValidation = false
            __ctrl.OnClientClick = "RefreshGrid();"
            Dim __ctrl1 As System.Web.UI.LiteralControl = __BuildControl__control641()
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(__ctrl1)

            Me.__PageInspector_SetTraceData(__ctrl, Nothing, 153728, 161, false)
            Return __ctrl

        End Function

        ''' <summary>
        ''' The separator between the refresh link and the combo box: a vertical bar with a
        ''' non-breaking space on each side, then a line break and indentation.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control642() As System.Web.UI.LiteralControl

            Dim __ctrl As System.Web.UI.LiteralControl

            __ctrl = New System.Web.UI.LiteralControl("&nbsp;|&nbsp;"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                ")

            Me.__PageInspector_SetTraceData(__ctrl, Nothing, 153889, 47, true)
            Return __ctrl

        End Function

        ''' <summary>
        ''' The prompt item, shown first in italics. It is the only item that sets no Value.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control644() As Telerik.Web.UI.RadComboBoxItem

            Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

            __ctrl = New Telerik.Web.UI.RadComboBoxItem()

            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.Text = "Grid Layout Actions..."
            __ctrl.Font.Italic = true

            Me.__PageInspector_SetTraceData(__ctrl, Nothing, 154189, 76, false)
            Return __ctrl

        End Function

        ''' <summary>
        ''' "Save" is the only non-numeric Value among the items that set one. The size items carry
        ''' their row counts as strings.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control645() As Telerik.Web.UI.RadComboBoxItem

            Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

            __ctrl = New Telerik.Web.UI.RadComboBoxItem()

            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.Text = "Save Grid Layout"
            __ctrl.Value = "Save"
            __ctrl.ImageUrl = "/images/black-save-16.png"

            Me.__PageInspector_SetTraceData(__ctrl, Nothing, 154307, 101, false)
            Return __ctrl

        End Function

        ''' <summary>
        ''' Each size item carries the row count from its label as a string; for example, this item
        ''' carries "10" and the next four carry "20" to "50".
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control646() As Telerik.Web.UI.RadComboBoxItem

            Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

            __ctrl = New Telerik.Web.UI.RadComboBoxItem()

            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.Text = "Reset to 10 Records"
            __ctrl.Value = "10"
            __ctrl.ImageUrl = "/images/black-bars-10-16.png"

            Me.__PageInspector_SetTraceData(__ctrl, Nothing, 154450, 105, false)
            Return __ctrl

        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control647() As Telerik.Web.UI.RadComboBoxItem

            Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

            __ctrl = New Telerik.Web.UI.RadComboBoxItem()

            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.Text = "Reset to 20 Records"
            __ctrl.Value = "20"
            __ctrl.ImageUrl = "/images/black-bars-20-16.png"

            Me.__PageInspector_SetTraceData(__ctrl, Nothing, 154597, 105, false)
            Return __ctrl

        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control648() As Telerik.Web.UI.RadComboBoxItem

            Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

            __ctrl = New Telerik.Web.UI.RadComboBoxItem()

            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.Text = "Reset to 30 Records"
            __ctrl.Value = "30"
            __ctrl.ImageUrl = "/images/black-bars-30-16.png"

            Me.__PageInspector_SetTraceData(__ctrl, Nothing, 154744, 105, false)
            Return __ctrl

        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control649() As Telerik.Web.UI.RadComboBoxItem

            Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

            __ctrl = New Telerik.Web.UI.RadComboBoxItem()

            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.Text = "Reset to 40 Records"
            __ctrl.Value = "40"
            __ctrl.ImageUrl = "/images/black-bars-40-16.png"

            Me.__PageInspector_SetTraceData(__ctrl, Nothing, 154891, 105, false)
            Return __ctrl

        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control650() As Telerik.Web.UI.RadComboBoxItem

            Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

            __ctrl = New Telerik.Web.UI.RadComboBoxItem()

            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.Text = "Reset to 50 Records"
            __ctrl.Value = "50"
            __ctrl.ImageUrl = "/images/black-bars-50-16.png"

            Me.__PageInspector_SetTraceData(__ctrl, Nothing, 155038, 105, false)
            Return __ctrl

        End Function

        ''' <summary>
        ''' The all-records item carries "0" rather than a row count, so 0 is the value that
        ''' identifies this choice.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control651() As Telerik.Web.UI.RadComboBoxItem

            Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

            __ctrl = New Telerik.Web.UI.RadComboBoxItem()

            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.Text = "Reset to All Records"
            __ctrl.Value = "0"
            __ctrl.ImageUrl = "/images/black-bars-all-16.png"

            Me.__PageInspector_SetTraceData(__ctrl, Nothing, 155185, 106, false)
            Return __ctrl

        End Function

        ''' <summary>
        ''' Adds eight items in list order: the prompt, Save, the five fixed sizes in ascending
        ''' order, and the all-records item. The prompt is added first, so it is the item displayed
        ''' first.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control643(ByVal __ctrl As Telerik.Web.UI.RadComboBoxItemCollection)

            Dim __ctrl1 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control644()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control645()
            __ctrl.Add(__ctrl2)
            Dim __ctrl3 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control646()
            __ctrl.Add(__ctrl3)
            Dim __ctrl4 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control647()
            __ctrl.Add(__ctrl4)
            Dim __ctrl5 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control648()
            __ctrl.Add(__ctrl5)
            Dim __ctrl6 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control649()
            __ctrl.Add(__ctrl6)
            Dim __ctrl7 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control650()
            __ctrl.Add(__ctrl7)
            Dim __ctrl8 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control651()
            __ctrl.Add(__ctrl8)

        End Sub

        ''' <summary>
        ''' Builds the layout-actions combo box, stored in Me.GridActionsComboBox3 and 160 pixels
        ''' wide. The client function GridActionsIndexChanging runs before the selection changes.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlGridActionsComboBox3() As Telerik.Web.UI.RadComboBox

            Dim __ctrl As Telerik.Web.UI.RadComboBox

            __ctrl = New Telerik.Web.UI.RadComboBox()

            Me.GridActionsComboBox3 = __ctrl

            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "GridActionsComboBox3"
            __ctrl.Skin = "Metro"
            __ctrl.Width = New System.Web.UI.WebControls.Unit(160, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.OnClientSelectedIndexChanging = "GridActionsIndexChanging"
            ' AutoPostBack sends a postback to the server after the selected item changes.
            __ctrl.AutoPostBack = true
            Me.__BuildControl__control643(__ctrl.Items)

            Me.__PageInspector_SetTraceData(__ctrl, Nothing, 153936, 1457, false)
            Return __ctrl

        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control652() As System.Web.UI.LiteralControl

            Dim __ctrl As System.Web.UI.LiteralControl

            __ctrl = New System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                            ")

            Me.__PageInspector_SetTraceData(__ctrl, Nothing, 155393, 30, true)
            Return __ctrl

        End Function

        ''' <summary>
        ''' Builds the inline div GridActions3, stored in Me.GridActions3. The display:inline style
        ''' keeps the refresh link, the separator and the combo box on one line.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlGridActions3() As System.Web.UI.HtmlControls.HtmlGenericControl

            Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl

            __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")

            Me.GridActions3 = __ctrl

            __ctrl.ID = "GridActions3"
            __ctrl.Attributes("style") = "display:inline;"
            ' Children are appended left to right between whitespace literals: the refresh link,
            ' the separator, then the combo box.
            Dim __ctrl1 As System.Web.UI.LiteralControl = __BuildControl__control640()
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(__ctrl1)
            Dim __ctrl2 As System.Web.UI.WebControls.LinkButton = __BuildControlRefreshAuditingButton()
            __parser.AddParsedSubObject(__ctrl2)
            Dim __ctrl3 As System.Web.UI.LiteralControl = __BuildControl__control642()
            __parser.AddParsedSubObject(__ctrl3)
            Dim __ctrl4 As Telerik.Web.UI.RadComboBox = __BuildControlGridActionsComboBox3()
            __parser.AddParsedSubObject(__ctrl4)
            Dim __ctrl5 As System.Web.UI.LiteralControl = __BuildControl__control652()
            __parser.AddParsedSubObject(__ctrl5)

            Me.__PageInspector_SetTraceData(__ctrl, Nothing, 153632, 1797, false)
            Return __ctrl

        End Function

        ''' <summary>
        ''' Closes the margin div opened by __BuildControl__control639, then adds a line break and
        ''' indentation before the panel ends.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control653() As System.Web.UI.LiteralControl

            Dim __ctrl As System.Web.UI.LiteralControl

            __ctrl = New System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        </div>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        ")

            Me.__PageInspector_SetTraceData(__ctrl, Nothing, 155429, 58, true)
            Return __ctrl

        End Function

        ''' <summary>
        ''' Builds RecentActivityPanel and stores it in Me.RecentActivityPanel. Its nine children
        ''' render top to bottom: a literal, the image from __BuildControlRecentyActivityImage, a
        ''' literal, the link from __BuildControlClearFilterButton, a literal, the grid, the opening
        ''' margin div, the GridActions3 bar and the closing div. As a RadAjaxPanel it updates its
        ''' contents through AJAX requests, such as the combo box's postback, instead of reloading
        ''' the whole page.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlRecentActivityPanel() As Telerik.Web.UI.RadAjaxPanel

            Dim __ctrl As Telerik.Web.UI.RadAjaxPanel

            __ctrl = New Telerik.Web.UI.RadAjaxPanel()

            Me.RecentActivityPanel = __ctrl

            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "RecentActivityPanel"
            Dim __ctrl1 As System.Web.UI.LiteralControl = __BuildControl__control615()
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(__ctrl1)
            Dim __ctrl2 As System.Web.UI.WebControls.Image = __BuildControlRecentyActivityImage()
            __parser.AddParsedSubObject(__ctrl2)
            Dim __ctrl3 As System.Web.UI.LiteralControl = __BuildControl__control616()
            __parser.AddParsedSubObject(__ctrl3)
            Dim __ctrl4 As System.Web.UI.WebControls.LinkButton = __BuildControlClearFilterButton()
            __parser.AddParsedSubObject(__ctrl4)
            Dim __ctrl5 As System.Web.UI.LiteralControl = __BuildControl__control618()
            __parser.AddParsedSubObject(__ctrl5)
            Dim __ctrl6 As Telerik.Web.UI.RadGrid = __BuildControlRadGrid2()
            __parser.AddParsedSubObject(__ctrl6)
            Dim __ctrl7 As System.Web.UI.LiteralControl = __BuildControl__control639()
            __parser.AddParsedSubObject(__ctrl7)
            Dim __ctrl8 As System.Web.UI.HtmlControls.HtmlGenericControl = __BuildControlGridActions3()
            __parser.AddParsedSubObject(__ctrl8)
            Dim __ctrl9 As System.Web.UI.LiteralControl = __BuildControl__control653()
            __parser.AddParsedSubObject(__ctrl9)

            Me.__PageInspector_SetTraceData(__ctrl, Nothing, 149948, 5562, false)
            Return __ctrl

        End Function

        ''' <summary>
        ''' Closes the grid's table cell and adds a spacer cell holding a 5px-wide spacer image with
        ''' empty alt text. It then opens the chart cell, top-aligned and centred at 100% width. It
        ''' must sit between the grid cell's content and ChartPanel for the table markup to balance.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control654() As System.Web.UI.LiteralControl

            Dim __ctrl As System.Web.UI.LiteralControl

            __ctrl = New System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        <!-- End of Recent Activity Grid -->"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                    </td>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                    <!-- End of Grid Column -->"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                    <!-- Beginning of Spacer Column -->"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                    <td>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        <img src="&Global.Microsoft.VisualBasic.ChrW(34)&"/images/spacer.gif"&Global.Microsoft.VisualBasic.ChrW(34)&" alt="&Global.Microsoft.VisualBasic.ChrW(34)&""&Global.Microsoft.VisualBasic.ChrW(34)&" style="&Global.Microsoft.VisualBasic.ChrW(34)&"width: 5px;"&Global.Microsoft.VisualBasic.ChrW(34)&" />"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                    </td>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                    <!-- End of Spacer Column -->"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                    "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                    <!-- Beginning of Chart Column -->"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                    <td style="&Global.Microsoft.VisualBasic.ChrW(34)&"vertical-align: top; text-align: center; width: 100%;"&Global.Microsoft.VisualBasic.ChrW(34)&">"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        ")

            Me.__PageInspector_SetTraceData(__ctrl, Nothing, 155510, 578, true)
            Return __ctrl

        End Function

        ''' <summary>
        ''' Static chart layout: an empty heading used for spacing, then two chart-wrapper blocks.
        ''' Each block holds an empty target div with a fixed HTML id (password-strength-chart or
        ''' top-activity-chart). Next to it is a placeholder hidden by display:none that shows a
        ''' heading and "No data to display". These ids are plain HTML rather than server IDs, so no
        ''' naming-container prefix is added and scripts can find them by exactly these names.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control655() As System.Web.UI.LiteralControl

            Dim __ctrl As System.Web.UI.LiteralControl

            __ctrl = New System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                            "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                            <h3 style="&Global.Microsoft.VisualBasic.ChrW(34)&"padding-top: 11px;"&Global.Microsoft.VisualBasic.ChrW(34)&"></h3>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                            <div class="&Global.Microsoft.VisualBasic.ChrW(34)&"chart-wrapper"&Global.Microsoft.VisualBasic.ChrW(34)&">"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                <div id="&Global.Microsoft.VisualBasic.ChrW(34)&"password-strength-chart"&Global.Microsoft.VisualBasic.ChrW(34)&"></div>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                <div id="&Global.Microsoft.VisualBasic.ChrW(34)&"blank-strength-chart"&Global.Microsoft.VisualBasic.ChrW(34)&" style="&Global.Microsoft.VisualBasic.ChrW(34)&"display: none;"&Global.Microsoft.VisualBasic.ChrW(34)&">"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                    <h3 class="&Global.Microsoft.VisualBasic.ChrW(34)&"home1"&Global.Microsoft.VisualBasic.ChrW(34)&" style="&Global.Microsoft.VisualBasic.ChrW(34)&"padding-top: 14px; font-size: 18px;"&Global.Microsoft.VisualBasic.ChrW(34)&">Password Strength Summary</h3>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                    <br />"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                    No data to display"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                    <br /><br /><br />"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                </div>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                            </div>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                            <div class="&Global.Microsoft.VisualBasic.ChrW(34)&"chart-wrapper"&Global.Microsoft.VisualBasic.ChrW(34)&">"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                <div id="&Global.Microsoft.VisualBasic.ChrW(34)&"top-activity-chart"&Global.Microsoft.VisualBasic.ChrW(34)&"></div>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                <div id="&Global.Microsoft.VisualBasic.ChrW(34)&"blank-activity-chart"&Global.Microsoft.VisualBasic.ChrW(34)&" style="&Global.Microsoft.VisualBasic.ChrW(34)&"display: none;"&Global.Microsoft.VisualBasic.ChrW(34)&">"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                    <h3 class="&Global.Microsoft.VisualBasic.ChrW(34)&"home"&Global.Microsoft.VisualBasic.ChrW(34)&" style="&Global.Microsoft.VisualBasic.ChrW(34)&"padding-top: 14px; font-size: 18px;"&Global.Microsoft.VisualBasic.ChrW(34)&">Most Active Users (past 30 days)</h3>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                    <br />"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                    No data to display"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                    <br /><br /><br />"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                </div>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                            </div>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        ")

            Me.__PageInspector_SetTraceData(__ctrl, Nothing, 156194, 1289, true)
            Return __ctrl

        End Function

        ''' <summary>
        ''' Builds ChartPanel, stored in Me.ChartPanel, 350 pixels wide and holding only the chart
        ''' literal. The Scrolling entry goes into the Attributes collection, which the control
        ''' renders as an HTML attribute.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlChartPanel() As Telerik.Web.UI.RadAjaxPanel

            Dim __ctrl As Telerik.Web.UI.RadAjaxPanel

            __ctrl = New Telerik.Web.UI.RadAjaxPanel()

            Me.ChartPanel = __ctrl

            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "ChartPanel"
            __ctrl.Attributes("Scrolling") = "None"
            ' With view state off, none of this panel's state is saved across postbacks, so
            ' anything set on it from server code must be set again on each request.
            __ctrl.EnableViewState = false
            __ctrl.Width = New System.Web.UI.WebControls.Unit(350, System.Web.UI.WebControls.UnitType.Pixel)
            Dim __ctrl1 As System.Web.UI.LiteralControl = __BuildControl__control655()
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(__ctrl1)

            Me.__PageInspector_SetTraceData(__ctrl, Nothing, 156088, 1418, false)
            Return __ctrl

        End Function

        ''' <summary>
        ''' Closes the chart cell, the table row, the table and two enclosing divs. These tags
        ''' balance markup opened earlier in the page, so moving or dropping this literal breaks the
        ''' page layout.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control656() As System.Web.UI.LiteralControl

            Dim __ctrl As System.Web.UI.LiteralControl

            __ctrl = New System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                    </td>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                    <!-- End of Chart Column -->"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                </tr>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"            </table>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"        </div>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"        </div>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"        ")

            Me.__PageInspector_SetTraceData(__ctrl, Nothing, 157506, 190, true)
            Return __ctrl

        End Function

    End Class

End Namespace
