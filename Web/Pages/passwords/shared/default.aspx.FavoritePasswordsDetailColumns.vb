Namespace ASP
Partial Public Class passwords_shared_default_aspx
    Inherits Global.passwords_shared_default

    '''<summary>
    '''Control __BuildControl__control416.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control416() As Telerik.Web.UI.GridTemplateColumn
        ' Builds the grid column for the Title field. Each row's cell content comes from the
        ' template method __BuildControl__control417, which the CompiledBindableTemplateBuilder
        ' calls whenever the grid instantiates the item template for a row.
        Dim __ctrl As Telerik.Web.UI.GridTemplateColumn
        __ctrl = New Telerik.Web.UI.GridTemplateColumn
        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control417), Nothing)
        ' UniqueName, DataField and SortExpression all hold "Title", so looking up the column,
        ' filtering it and sorting it all address the same data field. Renaming only one of them
        ' would split these apart.
        __ctrl.UniqueName = "Title"
        __ctrl.DataField = "Title"
        __ctrl.SortExpression = "Title"
        __ctrl.HeaderText = "Title"
        __ctrl.DataType = GetType(String)
        ' The column's filter box posts back as soon as the user commits a filter value, instead
        ' of waiting for a choice from the filter menu.
        __ctrl.AutoPostBackOnFilter = true
        __ctrl.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        __ctrl.ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        Return __ctrl
    End Function
    
    '''<summary>
    '''Control __BuildControl__control438.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control438() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        ' Carriage return, line feed and indentation from the page markup are emitted as-is, so
        ' the rendered HTML keeps the markup's layout. Setting TemplateControl to Me lets the
        ' literal resolve against this page.
        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        ")
        __ctrl.TemplateControl = Me
        ' Registers the new control with the page inspector by passing an object array: the
        ' control, Nothing, two numbers and a flag. The same pattern recurs in every builder
        ' below.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 120373, 74, true})
        Return __ctrl
    End Function
    
    '''<summary>
    '''Control __BuildControl__control440.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control440() As Global.System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl
        ' A DataBoundLiteralControl renders its static and data-bound slots interleaved: static 0,
        ' bound 0, static 1, and so on. With one static slot and one bound slot, and no static
        ' string ever set, only the bound text appears. That text becomes the link's caption.
        __ctrl = New Global.System.Web.UI.DataBoundLiteralControl(1, 1)
        ' The bound slot stays empty until the row is data-bound. At that point this handler
        ' computes the tree path text.
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control440
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 120651, 297, false})
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Fills the link caption for one grid row. TreePath is read from the row's DataItem through
    ''' DataBinder.Eval; a DBNull value turns into "" through ToString. If the encoded path is
    ''' empty, the caption becomes "&amp;nbsp;" so the cell does not collapse. Otherwise the caption
    ''' is the HTML-encoded result of ReturnFullTreePath(TreePath, PasswordList). Because IIf
    ''' evaluates both branches, ReturnFullTreePath runs for every row, including rows that end up
    ''' showing "&amp;nbsp;".
    ''' </summary>
    Public Sub __DataBind__control440(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        ' The template is instantiated inside a grid item, so BindingContainer is cast to
        ' GridItem. Reusing this handler on a control outside a grid row would throw
        ' InvalidCastException.
        Dim container As Telerik.Web.UI.GridItem = CType(__ctrl.BindingContainer, Telerik.Web.UI.GridItem)
        __ctrl.SetDataBoundString(0, System.Convert.ToString(IIf(CObj(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(container.DataItem, "TreePath").ToString)) Is DBNull.Value Or System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(container.DataItem, "TreePath").ToString) = "", "&nbsp;", _
                System.Web.HttpUtility.HtmlEncode(ReturnFullTreePath(CStr(Eval("TreePath")), CStr(Eval("PasswordList"))))), System.Globalization.CultureInfo.CurrentCulture))
    End Sub
    
    '''<summary>
    '''Control __BuildControl__control439.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control439() As Global.System.Web.UI.WebControls.LinkButton
        ' Builds the clickable tree-path link. Its CommandName "NavViaTreePath" travels with the
        ' click as the grid's item command, together with the CommandArgument set during data
        ' binding.
        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton
        __ctrl = New Global.System.Web.UI.WebControls.LinkButton
        __ctrl.TemplateControl = Me
        ' Applies any theme skin for LinkButton before the explicit properties below, so the
        ' explicit settings take precedence.
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "TreePathLinkButton2"
        __ctrl.CssClass = "GridHyperlink"
        __ctrl.CommandName = "NavViaTreePath"
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        ' The link has no Text of its own. Its visible caption is the data-bound literal added
        ' here as its only child.
        __parser.AddParsedSubObject(Me.__BuildControl__control440)
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control439
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 120447, 518, false})
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Sets the link's CommandArgument for the row, so the command handler receives both
    ''' identifiers in one string.
    ''' </summary>
    Public Sub __DataBinding__control439(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim __ctrl As System.Web.UI.WebControls.LinkButton = CType(sender, System.Web.UI.WebControls.LinkButton)
        Dim container As Telerik.Web.UI.GridItem = CType(__ctrl.BindingContainer, Telerik.Web.UI.GridItem)
        ' Joins PasswordID and PasswordListID with the ¿ character. For example, 42 and 7 give
        ' "42¿7". Neither value is encoded, and a value that itself contained ¿ could not be told
        ' apart from the separator.
        __ctrl.CommandArgument = System.Convert.ToString(String.Format("{0}¿{1}", Eval("PasswordID"), Eval("PasswordListID")), System.Globalization.CultureInfo.CurrentCulture)
    End Sub
    
    '''<summary>
    '''Control __BuildControl__control441.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control441() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        ' Trailing whitespace after the link, matching the markup's indentation.
        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                    ")
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 120965, 70, true})
        Return __ctrl
    End Function
    
    '''<summary>
    '''Control __BuildControl__control437.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control437(ByVal __ctrl As System.Web.UI.Control)
        ' Fills one Tree Path cell with, in order, leading whitespace, the link button and
        ' trailing whitespace. The order of the AddParsedSubObject calls is the render order.
        Dim __ctrl1 As System.Web.UI.LiteralControl
        __ctrl1 = Me.__BuildControl__control438
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As System.Web.UI.WebControls.LinkButton
        __ctrl2 = Me.__BuildControl__control439
        __parser.AddParsedSubObject(__ctrl2)
        Dim __ctrl3 As System.Web.UI.LiteralControl
        __ctrl3 = Me.__BuildControl__control441
        __parser.AddParsedSubObject(__ctrl3)
    End Sub
    
    '''<summary>
    '''Control __BuildControl__control442.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control442(ByVal __ctrl As Global.System.Web.UI.WebControls.TableItemStyle)
        
    End Sub
    
    '''<summary>
    '''Control __BuildControl__control436.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control436() As Telerik.Web.UI.GridTemplateColumn
        ' Builds the Tree Path column. Its cells are produced per row by
        ' __BuildControl__control437, and its data, sort and unique names all use "TreePath".
        Dim __ctrl As Telerik.Web.UI.GridTemplateColumn
        __ctrl = New Telerik.Web.UI.GridTemplateColumn
        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control437), Nothing)
        __ctrl.DataField = "TreePath"
        __ctrl.UniqueName = "TreePath"
        __ctrl.SortExpression = "TreePath"
        __ctrl.HeaderText = "Tree Path"
        __ctrl.DataType = GetType(String)
        __ctrl.AutoPostBackOnFilter = true
        ' __BuildControl__control442 has an empty body, so the item style keeps the grid's
        ' defaults.
        Me.__BuildControl__control442(__ctrl.ItemStyle)
        Return __ctrl
    End Function
    
    '''<summary>
    '''Control __BuildControl__control445.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control445() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        ' Leading whitespace placed before the user-name wrapper div in each UserName cell.
        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        ")
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 121612, 74, true})
        Return __ctrl
    End Function
    
    '''<summary>
    '''Control __BuildControl__control447.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control447() As Global.System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl
        ' Two static slots around one bound slot. Static 0 opens a div floated left with a 16px
        ' right margin, bound 0 holds the user name, and static 1 closes that div. The name
        ' therefore floats beside the copy element that follows.
        __ctrl = New Global.System.Web.UI.DataBoundLiteralControl(2, 1)
        __ctrl.SetStaticString(0, "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                            <div sty" & _ 
                "le=""margin-right: 16px; float: left;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                                ")
        __ctrl.SetStaticString(1, "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                            </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                               " & _ 
                "             ")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control447
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 121749, 369, false})
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Fills the floated div with the row's user name. The check tests whether UserName is the
    ''' empty string. The comparison result passes through HtmlEncode as text and CBool turns it
    ''' back into a Boolean. An empty name therefore shows "&amp;nbsp;", and any other name shows
    ''' its HTML-encoded form. IIf evaluates both branches, so Eval("UserName") is read in either
    ''' case.
    ''' </summary>
    Public Sub __DataBind__control447(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Dim container As Telerik.Web.UI.GridItem = CType(__ctrl.BindingContainer, Telerik.Web.UI.GridItem)
        __ctrl.SetDataBoundString(0, System.Convert.ToString(IIf(CBool(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(container.DataItem, "UserName").ToString = "")), "&nbsp;", _
                System.Web.HttpUtility.HtmlEncode(Eval("UserName").ToString)), System.Globalization.CultureInfo.CurrentCulture))
    End Sub
    
    '''<summary>
    '''Control __BuildControl__control449.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control449() As Global.System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl
        ' Three static slots and two bound slots render as: the opening of a div with class
        ' "multiple" up to its id attribute, bound 0, the clipValue and commandargument
        ' attributes, bound 1, and finally a title offering to copy the user name. The div's
        ' attributes therefore carry both bound values.
        __ctrl = New Global.System.Web.UI.DataBoundLiteralControl(3, 2)
        __ctrl.SetStaticString(0, "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                                <div class"& _ 
                "=""multiple"" style=""margin-top: 2px;"" id=""")
        __ctrl.SetStaticString(1, """ clipValue="""" commandargument=""")
        __ctrl.SetStaticString(2, """ title=""Copy UserName to clipboard"">")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control449
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 122453, 553, false})
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Supplies the two attribute values for the copy element. Bound 0 fills the id attribute and
    ''' bound 1 fills the commandargument attribute.
    ''' </summary>
    Public Sub __DataBind__control449(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Dim container As Telerik.Web.UI.GridItem = CType(__ctrl.BindingContainer, Telerik.Web.UI.GridItem)
        ' The user name is passed through XOREncryption with a fixed key. The result is then
        ' attribute-encoded so that it cannot break out of the double-quoted id attribute.
        __ctrl.SetDataBoundString(0, System.Convert.ToString(System.Web.HttpUtility.HtmlAttributeEncode(Passwordstate.Crypto.XOREncryption("9119", Eval("UserName").ToString)), System.Globalization.CultureInfo.CurrentCulture))
        ' Builds a seven-field, ¿-separated descriptor: the literal "UserName", then Title,
        ' Description, PasswordID, PasswordList, PasswordListID and UserName. Text fields are
        ' HTML-encoded; the two IDs are not. Example: Web, empty description, 42, Ops, 7 and admin
        ' give "UserName¿Web¿¿42¿Ops¿7¿admin". An empty field still leaves its separators, so each
        ' field keeps its position.
        __ctrl.SetDataBoundString(1, System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}", "UserName", System.Web.HttpUtility.HtmlEncode(Eval("Title").ToString), System.Web.HttpUtility.HtmlEncode(Eval("Description").ToString), Eval("PasswordID"), System.Web.HttpUtility.HtmlEncode(Eval("PasswordList")), Eval("PasswordListID"), System.Web.HttpUtility.HtmlEncode(Eval("UserName").ToString)), System.Globalization.CultureInfo.CurrentCulture))
    End Sub
    
    '''<summary>
    '''Control __BuildControl__control448.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control448() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' Server-side div with the ID "d_clip_container" that wraps the copy element. Making it a
        ' server control lets data binding hide it per row.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        __ctrl.ID = "d_clip_container"
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(Me.__BuildControl__control449)
        ' The visibility handler runs when this div is data-bound, so it decides per row whether
        ' the copy element is rendered.
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control448
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 122282, 767, false})
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Hides the copy container for rows without a user name.
    ''' </summary>
    Public Sub __DataBinding__control448(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl = CType(sender, System.Web.UI.HtmlControls.HtmlGenericControl)
        Dim container As Telerik.Web.UI.GridItem = CType(__ctrl.BindingContainer, Telerik.Web.UI.GridItem)
        ' IIf yields the text "false" or "true", and CBool parses it. For example, an empty
        ' UserName gives "false", so the div and its copy element are not rendered. A non-empty
        ' name keeps the div visible.
        __ctrl.Visible = CBool(IIf(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(container.DataItem, "UserName").ToString) = "", "false", "true"))
    End Sub
    
    '''<summary>
    '''Control __BuildControl__control450.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control450() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        ' Trailing whitespace inside the wrapper after the copy container.
        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 123049, 78, true})
        Return __ctrl
    End Function
    
    '''<summary>
    '''Control __BuildControl__control446.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control446() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' Full-width wrapper for one UserName cell. It holds, in order, the floated name div, the
        ' copy container and trailing whitespace.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        __ctrl.TemplateControl = Me
        __ctrl.ID = "UserNameWrapper1"
        __ctrl.Attributes("style") = "width: 100%;"
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(Me.__BuildControl__control447)
        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl1 = Me.__BuildControl__control448
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As System.Web.UI.LiteralControl
        __ctrl2 = Me.__BuildControl__control450
        __parser.AddParsedSubObject(__ctrl2)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 121686, 1447, false})
        Return __ctrl
    End Function
    
    '''<summary>
    '''Control __BuildControl__control451.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control451() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        ' Closing markup and whitespace emitted after the wrapper div in each UserName cell.
        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                    ")
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 123133, 150, true})
        Return __ctrl
    End Function
    
    '''<summary>
    '''Control __BuildControl__control444.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control444(ByVal __ctrl As System.Web.UI.Control)
        ' Fills one UserName cell with leading whitespace, the wrapper and the closing literal, in
        ' that render order.
        Dim __ctrl1 As System.Web.UI.LiteralControl
        __ctrl1 = Me.__BuildControl__control445
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl2 = Me.__BuildControl__control446
        __parser.AddParsedSubObject(__ctrl2)
        Dim __ctrl3 As System.Web.UI.LiteralControl
        __ctrl3 = Me.__BuildControl__control451
        __parser.AddParsedSubObject(__ctrl3)
    End Sub
    
    '''<summary>
    '''Control __BuildControl__control443.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control443() As Telerik.Web.UI.GridTemplateColumn
        ' Builds the User Name column, whose cells are produced by __BuildControl__control444.
        Dim __ctrl As Telerik.Web.UI.GridTemplateColumn
        __ctrl = New Telerik.Web.UI.GridTemplateColumn
        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control444), Nothing)
        __ctrl.UniqueName = "UserName"
        __ctrl.DataField = "UserName"
        __ctrl.SortExpression = "UserName"
        __ctrl.HeaderText = "User Name"
        __ctrl.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        __ctrl.ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        __ctrl.AutoPostBackOnFilter = true
        ' The column starts hidden, so its cells do not render unless something sets Visible back
        ' to true later in the page's life cycle.
        __ctrl.Visible = false
        Return __ctrl
    End Function
    
    '''<summary>
    '''Control __BuildControl__control454.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control454() As Global.System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl
        ' Whitespace in static slot 0, the description in bound slot 0, and whitespace in static
        ' slot 1.
        __ctrl = New Global.System.Web.UI.DataBoundLiteralControl(2, 1)
        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(0, "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        ")
        __ctrl.SetStaticString(1, "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                    ")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control454
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 123729, 338, false})
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Writes the row's description, or "&amp;nbsp;" when the description is empty or DBNull
    ''' (DataBinder.Eval plus ToString turns DBNull into ""). The shown text uses the object
    ''' overload of HtmlEncode on Eval("Description"). IIf evaluates both branches, so the
    ''' description is encoded even when it is not shown.
    ''' </summary>
    Public Sub __DataBind__control454(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Dim container As Telerik.Web.UI.GridItem = CType(__ctrl.BindingContainer, Telerik.Web.UI.GridItem)
        __ctrl.SetDataBoundString(0, System.Convert.ToString(IIf(CObj(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(container.DataItem, "Description").ToString)) Is DBNull.Value Or System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(container.DataItem, "Description").ToString) = "", "&nbsp;", _
                System.Web.HttpUtility.HtmlEncode(Eval("Description"))), System.Globalization.CultureInfo.CurrentCulture))
    End Sub
    
    '''<summary>
    '''Control __BuildControl__control453.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control453(ByVal __ctrl As System.Web.UI.Control)
        ' The Description cell holds only the single data-bound literal.
        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl
        __ctrl1 = Me.__BuildControl__control454
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
    End Sub
    
    '''<summary>
    '''Control __BuildControl__control455.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control455(ByVal __ctrl As Global.System.Web.UI.WebControls.TableItemStyle)
        
    End Sub
    
    '''<summary>
    '''Control __BuildControl__control452.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control452() As Telerik.Web.UI.GridTemplateColumn
        ' Builds the Description column, whose cells are produced by __BuildControl__control453.
        Dim __ctrl As Telerik.Web.UI.GridTemplateColumn
        __ctrl = New Telerik.Web.UI.GridTemplateColumn
        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control453), Nothing)
        __ctrl.DataField = "Description"
        __ctrl.UniqueName = "Description"
        __ctrl.SortExpression = "Description"
        __ctrl.HeaderText = "Description"
        __ctrl.DataType = GetType(String)
        __ctrl.AutoPostBackOnFilter = true
        ' __BuildControl__control455 has an empty body, so the item style is left unchanged.
        Me.__BuildControl__control455(__ctrl.ItemStyle)
        Return __ctrl
    End Function
    
    '''<summary>
    '''Control __BuildControl__control458.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control458() As Global.System.Web.UI.WebControls.Image
        ' Builds the account-type icon. Its border is set to zero pixels, and its inline style
        ' aligns it with the top of the text.
        Dim __ctrl As Global.System.Web.UI.WebControls.Image
        __ctrl = New Global.System.Web.UI.WebControls.Image
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "AccountTypeImage"
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Attributes("Style") = "vertical-align: text-top;"
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control458
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 124848, 546, false})
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Picks the icon and tooltip for the row from ImageFileName and AccountType.
    ''' </summary>
    Public Sub __DataBinding__control458(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim __ctrl As System.Web.UI.WebControls.Image = CType(sender, System.Web.UI.WebControls.Image)
        Dim container As Telerik.Web.UI.GridItem = CType(__ctrl.BindingContainer, Telerik.Web.UI.GridItem)
        ' An empty ImageFileName falls back to "~/images/spacer.gif". Otherwise the HTML-encoded
        ' name is appended to the lookup-image folder; for example, "key.png" gives
        ' "~/images/LookupImages/key.png". The Image control resolves the leading "~" against the
        ' application root.
        __ctrl.ImageUrl = System.Convert.ToString(IIf(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(container.DataItem, "ImageFileName").ToString) = "", "~/images/spacer.gif", ("~/images/LookupImages/" & System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(container.DataItem, "ImageFileName").ToString))), System.Globalization.CultureInfo.CurrentCulture)
        ' The account type becomes the icon's title tooltip, HTML-encoded.
        __ctrl.Attributes("title") = System.Convert.ToString(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(container.DataItem, "AccountType").ToString), System.Globalization.CultureInfo.CurrentCulture)
    End Sub
    
    '''<summary>
    '''Control __BuildControl__control459.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control459() As Global.System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl
        ' Only static slot 1 is set, to a space plus whitespace. Slot 0 stays empty, so the bound
        ' account-type text comes first.
        __ctrl = New Global.System.Web.UI.DataBoundLiteralControl(2, 1)
        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(1, " " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        ")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control459
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 125593, 264, false})
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Writes the account-type label, or "&amp;nbsp;" when AccountType is empty or DBNull. Both IIf
    ''' branches are evaluated on every row.
    ''' </summary>
    Public Sub __DataBind__control459(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Dim container As Telerik.Web.UI.GridItem = CType(__ctrl.BindingContainer, Telerik.Web.UI.GridItem)
        __ctrl.SetDataBoundString(0, System.Convert.ToString(IIf(CObj(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(container.DataItem, "AccountType").ToString)) Is DBNull.Value Or System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(container.DataItem, "AccountType").ToString) = "", "&nbsp;", _
                System.Web.HttpUtility.HtmlEncode(Eval("AccountType"))), System.Globalization.CultureInfo.CurrentCulture))
    End Sub
    
    '''<summary>
    '''Control __BuildControl__control457.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control457(ByVal __ctrl As System.Web.UI.Control)
        ' Adds the icon and then the label as children before switching to a custom render method.
        ' The render method addresses the children by position, so the icon must stay at index 0
        ' and the label at index 1. Swapping these additions would make the icon the conditional
        ' part.
        Dim __ctrl1 As System.Web.UI.WebControls.Image
        __ctrl1 = Me.__BuildControl__control458
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As System.Web.UI.DataBoundLiteralControl
        __ctrl2 = Me.__BuildControl__control459
        __parser.AddParsedSubObject(__ctrl2)
        ' From here on the cell no longer renders its children directly. __Render__control457
        ' writes the markup and decides which children appear.
        __ctrl.SetRenderMethodDelegate(New System.Web.UI.RenderMethod(AddressOf Me.__Render__control457))
    End Sub
    
    ''' <summary>
    ''' Renders an Account Type cell. The icon always appears. The text label appears only when the
    ''' session value "ShowAccountTypeLabel" equals True; a missing entry does not equal True, so
    ''' the label is skipped. The label is still data-bound either way, because rendering is skipped
    ''' but data binding is not.
    ''' </summary>
    Private Sub __Render__control457(ByVal __w As System.Web.UI.HtmlTextWriter, ByVal parameterContainer As System.Web.UI.Control)
        ' Each block of written output is bracketed by a begin and end tracing call. The pairs
        ' must stay balanced on both branches of the If below.
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/passwords/shared/default.aspx", 124774, 74, true})
        __w.Write("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        ")
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        ' The icon is rendered unconditionally.
        parameterContainer.Controls(0).RenderControl(__w)
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/passwords/shared/default.aspx", 125394, 74, true})
        __w.Write("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        ")
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        ' This tracing block is closed inside the If when the label is shown. Otherwise it is
        ' closed by the final end call.
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/passwords/shared/default.aspx", 125468, 47, false})
        If Session("ShowAccountTypeLabel") = True Then
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            ' The label is written only when the session setting is on.
            parameterContainer.Controls(1).RenderControl(__w)
            ' Reopens a tracing block so the final end call below has a matching begin on this
            ' branch too.
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/passwords/shared/default.aspx", 125932, 12, false})
        End If
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
    End Sub
    
End Class
End Namespace
