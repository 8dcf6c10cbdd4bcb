Namespace ASP
Partial Public Class passwords_shared_default_aspx
    Inherits Global.passwords_shared_default

    '''<summary>
    '''__BuildControl__control201 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control201() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' Builds the PasswordsCanBeViewed div for one grid row and returns it to the Password
        ' column's item template builder, which adds it as the second child of the cell. The div
        ' holds five children: a literal, a div, a literal, a div and a literal. Whether it shows
        ' is decided later, when the row binds, by __DataBinding__control201.
        Dim instance As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        
        ' The tag name passed here is the element the control renders. Because it is an
        ' HtmlGenericControl, it writes its own opening and closing div tags around whatever
        ' children are added below.
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        
        __ctrl.TemplateControl = Me
        
        ' This ID is only unique within the control's naming container. Every row of the grid
        ' builds its own copy of this div with the same ID, so code that looks it up has to search
        ' from the row's item, not from the page.
        __ctrl.ID = "PasswordsCanBeViewed"
        
        ' The inline style is written out as given. The PasswordToBeHidden div built in
        ' __BuildControl__control216 carries the same width rule, so the viewable and hidden
        ' variants take up the same cell width.
        __ctrl.Attributes("style") = "width: 100%;"
        
        Dim __ctrl1 As Global.System.Web.UI.LiteralControl
        Dim __ctrl2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl3 As Global.System.Web.UI.LiteralControl
        Dim __ctrl4 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl5 As Global.System.Web.UI.LiteralControl
        Dim __parser As Global.System.Web.UI.IParserAccessor
        
        ' Children are appended through IParserAccessor in the order of the AddParsedSubObject
        ' calls, and that order is the order they render in. If the calls below are reordered, the
        ' literal text and the inner divs are written to the page in a different order.
        __parser = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
        
        __ctrl1 = Me.__BuildControl__control202
        __parser.AddParsedSubObject(__ctrl1)
        
        __ctrl2 = Me.__BuildControl__control203
        __parser.AddParsedSubObject(__ctrl2)
        
        __ctrl3 = Me.__BuildControl__control208
        __parser.AddParsedSubObject(__ctrl3)
        
        __ctrl4 = Me.__BuildControl__control209
        __parser.AddParsedSubObject(__ctrl4)
        
        __ctrl5 = Me.__BuildControl__control214
        __parser.AddParsedSubObject(__ctrl5)
        ' The visibility test is attached to DataBinding instead of being run now. The
        ' HidePasswords value belongs to the row's data item, and that item only exists once the
        ' grid binds the row.
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control201
        ' The finished div is handed to __PageInspector_SetTraceData before it is returned. The
        ' extra child pieces built further down are traced the same way.
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 63015, 3739, false)
        instance = __ctrl
        Return instance
    End Function
    
    ''' <summary>
    ''' Decides whether the row's plain password area is shown. It is paired with
    ''' __DataBinding__control216, which uses the opposite test on the same field, so at most one of
    ''' the two password divs is visible in a row.
    ''' </summary>
    Public Sub __DataBinding__control201(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim target As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        
        target = CType(sender,Global.System.Web.UI.HtmlControls.HtmlGenericControl)
        
        Dim Container As Global.Telerik.Web.UI.GridItem
        ' Binds Container to the GridItem of the row being bound. The cast raises an error if the
        ' div ever ends up inside a binding container that is not a GridItem, so this div must
        ' stay inside a grid template.
        Container = CType(target.BindingContainer,Global.Telerik.Web.UI.GridItem)
        
        ' Eval reads the current row's HidePasswords value and compares it with the text "False".
        ' IIf turns the result into the string "True" or "False", and CType turns that string into
        ' a Boolean. For example, a value that equals "False" gives "True", so Visible becomes
        ' True. If the value equals neither "False" nor "True", both this div and
        ' PasswordToBeHidden end up hidden.
        target.Visible = CType(Global.Microsoft.VisualBasic.Interaction.IIf((Me.Eval("HidePasswords") = "False"),"True","False"),Boolean)
    End Sub
    
    '''<summary>
    '''__BuildControl__control215 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control215() As Global.System.Web.UI.LiteralControl
        ' Returns a static literal that comes right after PasswordsCanBeViewed in the cell. It
        ' carries a line break, indentation and two closing div tags.
        Dim instance As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        
        ' The two closing div tags here are plain text. The HtmlGenericControl divs in this
        ' template already write their own end tags, so these close markup that was opened as text
        ' elsewhere in the rendered cell. Any edit to these literals has to keep the opening and
        ' closing tags balanced.
        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                            </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        ")
        
        __ctrl.TemplateControl = Me
        
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 66754, 238, true)
        instance = __ctrl
        Return instance
    End Function
    
    '''<summary>
    '''__BuildControl__control217 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control217() As Global.System.Web.UI.DataBoundLiteralControl
        ' Builds the text part of the hidden-password view. Its output depends on the row and is
        ' filled in at binding time by __DataBind__control217.
        Dim instance As Global.System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl
        
        ' The constructor arguments set two static slots and one data-bound slot. When rendered,
        ' the output is static 0, then bound 0, then static 1, so the masked value ends up between
        ' two runs of whitespace.
        __ctrl = New Global.System.Web.UI.DataBoundLiteralControl(2,1)
        
        __ctrl.SetStaticString(0, "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                                ")
        
        __ctrl.SetStaticString(1, "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                            ")
        ' The bound slot stays empty until the row binds. If this handler is removed, the hidden
        ' view renders only whitespace before the mask image.
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control217
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 67129, 225, false)
        instance = __ctrl
        Return instance
    End Function
    
    ''' <summary>
    ''' Fills the bound text slot of the literal with either a masked form of the password or a
    ''' non-breaking space. The choice depends on whether the row has any password text.
    ''' </summary>
    Public Sub __DataBind__control217(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim target As Global.System.Web.UI.DataBoundLiteralControl
        
        target = CType(sender,Global.System.Web.UI.DataBoundLiteralControl)
        
        Dim Container As Global.Telerik.Web.UI.GridItem
        Container = CType(target.BindingContainer,Global.Telerik.Web.UI.GridItem)
        
        ' The Password field is read from Container.DataItem, converted to a string and
        ' HTML-encoded. Encoding never turns a non-empty string into an empty one, so the test is
        ' really "is the password text empty". A database null converts to an empty string, so a
        ' row with Password null gets "&nbsp;", which keeps the cell from collapsing. A row with
        ' Password "abc" gets MaskPassword(Eval("Password")). IIf evaluates both branches, so
        ' MaskPassword is called even when the password is empty.
        target.SetDataBoundString(0, System.Convert.ToString(Global.Microsoft.VisualBasic.Interaction.IIf((System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem,"Password").ToString)  = "") ,"&nbsp;",MaskPassword(Me.Eval("Password"))) ,System.Globalization.CultureInfo.CurrentCulture))
    End Sub
    
    '''<summary>
    '''__BuildControl__control218 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control218() As Global.System.Web.UI.WebControls.Image
        ' Builds the MaskImage icon that follows the masked text inside PasswordToBeHidden. It has
        ' no data binding, so every row shows the same icon and tooltip text.
        Dim instance As Global.System.Web.UI.WebControls.Image
        Dim __ctrl As Global.System.Web.UI.WebControls.Image
        
        __ctrl = New Global.System.Web.UI.WebControls.Image()
        
        ' ApplyStyleSheetSkin is called before the properties below are set. Values assigned
        ' afterwards take priority over any theme skin for the same properties.
        __ctrl.ApplyStyleSheetSkin(Me)
        
        __ctrl.ID = "MaskImage"
        
        ' The border is set to zero pixels so the icon sits inline with the text without a frame.
        ' The vertical-align style set below lines it up with the top of the text.
        __ctrl.BorderWidth = New Global.System.Web.UI.WebControls.Unit(0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        
        __ctrl.ImageUrl = "/images/black-mask-16.png"
        
        __ctrl.Attributes("Style") = "vertical-align: text-top;"
        
        ' The title attribute is the browser hover text for the icon. The wording appears to users
        ' exactly as written here.
        __ctrl.Attributes("title") = "This password is intentially masked and hidden from all users."
        
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 67432, 213, false)
        instance = __ctrl
        Return instance
    End Function
    
    '''<summary>
    '''__BuildControl__control219 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control219() As Global.System.Web.UI.LiteralControl
        ' Returns the whitespace literal that closes the children of PasswordToBeHidden. It
        ' follows the mask image.
        Dim instance As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        
        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        ")
        
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 67645, 74, true)
        instance = __ctrl
        Return instance
    End Function
    
    '''<summary>
    '''__BuildControl__control216 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control216() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' Builds the PasswordToBeHidden div. It holds the masked or blank text from
        ' __BuildControl__control217, the mask icon and a trailing literal. It is the counterpart
        ' of PasswordsCanBeViewed, and its visibility is set at binding time by
        ' __DataBinding__control216.
        Dim instance As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        
        __ctrl.TemplateControl = Me
        
        __ctrl.ID = "PasswordToBeHidden"
        
        __ctrl.Attributes("style") = "width: 100%;"
        
        Dim __ctrl1 As Global.System.Web.UI.DataBoundLiteralControl
        Dim __ctrl2 As Global.System.Web.UI.WebControls.Image
        Dim __ctrl3 As Global.System.Web.UI.LiteralControl
        Dim __parser As Global.System.Web.UI.IParserAccessor
        
        ' Children are appended in render order: the text first, then the mask icon, then
        ' whitespace. Swapping these calls would put the icon before the masked value.
        __parser = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
        
        __ctrl1 = Me.__BuildControl__control217
        __parser.AddParsedSubObject(__ctrl1)
        
        __ctrl2 = Me.__BuildControl__control218
        __parser.AddParsedSubObject(__ctrl2)
        
        __ctrl3 = Me.__BuildControl__control219
        __parser.AddParsedSubObject(__ctrl3)
        ' Because visibility is bound per row, one page can show open password areas on some rows
        ' and masked ones on others, depending on each row's HidePasswords value.
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control216
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 66992, 733, false)
        instance = __ctrl
        Return instance
    End Function
    
    ''' <summary>
    ''' Shows this div only for rows whose HidePasswords value compares equal to "True". The test
    ''' mirrors __DataBinding__control201, which checks for "False".
    ''' </summary>
    Public Sub __DataBinding__control216(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim target As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        
        target = CType(sender,Global.System.Web.UI.HtmlControls.HtmlGenericControl)
        
        Dim Container As Global.Telerik.Web.UI.GridItem
        Container = CType(target.BindingContainer,Global.Telerik.Web.UI.GridItem)
        
        ' Follows the same string round trip as the other handler: equality with "True" produces
        ' the text "True" or "False", and CType converts that text to a Boolean. If the field
        ' value is changed to another representation, both handlers must change together, or rows
        ' could show both divs or neither.
        target.Visible = CType(Global.Microsoft.VisualBasic.Interaction.IIf((Me.Eval("HidePasswords") = "True"),"True","False"),Boolean)
    End Sub
    
    '''<summary>
    '''__BuildControl__control220 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control220() As Global.System.Web.UI.LiteralControl
        ' Returns the literal placed between PasswordToBeHidden and PasswordCheckedOut. It holds a
        ' blank line and indentation.
        Dim instance As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        
        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                         ")
        
        __ctrl.TemplateControl = Me
        
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 67725, 77, true)
        instance = __ctrl
        Return instance
    End Function
    
    '''<summary>
    '''__BuildControl__control222 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control222() As Global.System.Web.UI.LiteralControl
        ' Returns the leading text of the PasswordCheckedOut div. Two non-breaking spaces separate
        ' the label from the info icon that follows it.
        Dim instance As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        
        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                            Checked Out&nbsp;&nbsp;")
        
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 67846, 101, true)
        instance = __ctrl
        Return instance
    End Function
    
    '''<summary>
    '''__BuildControl__control223 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control223() As Global.System.Web.UI.WebControls.ImageButton
        ' Builds the info icon inside PasswordCheckedOut. Because it is an ImageButton and not a
        ' plain Image, clicking it submits the form.
        Dim instance As Global.System.Web.UI.WebControls.ImageButton
        Dim __ctrl As Global.System.Web.UI.WebControls.ImageButton
        
        __ctrl = New Global.System.Web.UI.WebControls.ImageButton()
        
        __ctrl.ApplyStyleSheetSkin(Me)
        
        ' This ID is the anchor for the tooltip built in __BuildControl__control225, which names
        ' it in TargetControlID. Renaming one without the other detaches the tooltip from the
        ' icon.
        __ctrl.ID = "CheckedOutImage"
        
        __ctrl.BorderWidth = New Global.System.Web.UI.WebControls.Unit(0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        
        __ctrl.ImageUrl = "/images/white-info-16.png"
        
        __ctrl.Attributes("Style") = "vertical-align: text-top;"
        
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 67947, 160, false)
        instance = __ctrl
        Return instance
    End Function
    
    '''<summary>
    '''__BuildControl__control224 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control224() As Global.System.Web.UI.LiteralControl
        ' Returns the whitespace literal between the info icon and its tooltip.
        Dim instance As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        
        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                            ")
        
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 68107, 78, true)
        instance = __ctrl
        Return instance
    End Function
    
    '''<summary>
    '''__BuildControl__control225 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control225() As Global.Telerik.Web.UI.RadToolTip
        ' Builds the tooltip attached to the CheckedOutImage icon. It is added as a sibling right
        ' after the icon in the same div, so both share a naming container when the tooltip looks
        ' up its target ID.
        Dim instance As Global.Telerik.Web.UI.RadToolTip
        Dim __ctrl As Global.Telerik.Web.UI.RadToolTip
        
        __ctrl = New Global.Telerik.Web.UI.RadToolTip()
        
        __ctrl.ApplyStyleSheetSkin(Me)
        
        __ctrl.ID = "CheckedOutToolTip"
        
        ' The target is given by its server ID, not its client ID. The icon and the tooltip
        ' therefore have to stay in the same row template for the lookup to find the icon of the
        ' same row.
        __ctrl.TargetControlID = "CheckedOutImage"
        
        __ctrl.CssClass = "NotesRadToolTip"
        
        ' RelativeTo Element together with BottomCenter places the tooltip centred under the icon
        ' itself, not relative to the mouse or the browser window.
        __ctrl.RelativeTo = Global.Telerik.Web.UI.ToolTipRelativeDisplay.Element
        
        __ctrl.Position = Global.Telerik.Web.UI.ToolTipPosition.BottomCenter
        
        __ctrl.Skin = "Silk"
        
        ' Sticky is turned on so the tooltip does not close as soon as the pointer leaves the
        ' icon. The styling comes from the Silk skin together with the NotesRadToolTip class.
        __ctrl.Sticky = true
        
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 68185, 211, false)
        instance = __ctrl
        Return instance
    End Function
    
    '''<summary>
    '''__BuildControl__control226 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control226() As Global.System.Web.UI.LiteralControl
        ' Returns the whitespace literal that ends the children of PasswordCheckedOut.
        Dim instance As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        
        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        ")
        
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 68396, 74, true)
        instance = __ctrl
        Return instance
    End Function
    
    '''<summary>
    '''__BuildControl__control221 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control221() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' Builds the PasswordCheckedOut div with its label, the info icon, the tooltip and
        ' whitespace. Unlike the two password divs, it has no DataBinding handler and no bound
        ' visibility, so nothing in this builder hides it per row.
        Dim instance As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        
        __ctrl.TemplateControl = Me
        
        __ctrl.ID = "PasswordCheckedOut"
        
        Dim __ctrl1 As Global.System.Web.UI.LiteralControl
        Dim __ctrl2 As Global.System.Web.UI.WebControls.ImageButton
        Dim __ctrl3 As Global.System.Web.UI.LiteralControl
        Dim __ctrl4 As Global.Telerik.Web.UI.RadToolTip
        Dim __ctrl5 As Global.System.Web.UI.LiteralControl
        Dim __parser As Global.System.Web.UI.IParserAccessor
        
        ' The children are appended in this order: label text, icon, whitespace, tooltip,
        ' whitespace. The tooltip must come after the icon it targets.
        __parser = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
        
        __ctrl1 = Me.__BuildControl__control222
        __parser.AddParsedSubObject(__ctrl1)
        
        __ctrl2 = Me.__BuildControl__control223
        __parser.AddParsedSubObject(__ctrl2)
        
        __ctrl3 = Me.__BuildControl__control224
        __parser.AddParsedSubObject(__ctrl3)
        
        __ctrl4 = Me.__BuildControl__control225
        __parser.AddParsedSubObject(__ctrl4)
        
        __ctrl5 = Me.__BuildControl__control226
        __parser.AddParsedSubObject(__ctrl5)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 67802, 674, false)
        instance = __ctrl
        Return instance
    End Function
    
    '''<summary>
    '''__BuildControl__control227 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control227() As Global.System.Web.UI.LiteralControl
        ' Returns the literal between PasswordCheckedOut and PasswordRequiresCheckOut. It holds
        ' two line breaks with indentation.
        Dim instance As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        
        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        ")
        
        __ctrl.TemplateControl = Me
        
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 68476, 120, true)
        instance = __ctrl
        Return instance
    End Function
    
    '''<summary>
    '''__BuildControl__control229 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control229() As Global.System.Web.UI.LiteralControl
        Dim instance As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        
        ' Returns the only content of PasswordRequiresCheckOut: the label text wrapped in line
        ' breaks and indentation.
        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                            Requires Checkout" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        ")
        
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 68646, 169, true)
        instance = __ctrl
        Return instance
    End Function
    
    '''<summary>
    '''__BuildControl__control228 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control228() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' Builds the PasswordRequiresCheckOut div, which holds only the label literal. Like
        ' PasswordCheckedOut, it gets no per-row visibility test here.
        Dim instance As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        
        __ctrl.TemplateControl = Me
        
        __ctrl.ID = "PasswordRequiresCheckOut"
        
        Dim __ctrl1 As Global.System.Web.UI.LiteralControl
        Dim __parser As Global.System.Web.UI.IParserAccessor
        
        __parser = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
        
        __ctrl1 = Me.__BuildControl__control229
        __parser.AddParsedSubObject(__ctrl1)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 68596, 225, false)
        instance = __ctrl
        Return instance
    End Function
    
    '''<summary>
    '''__BuildControl__control230 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control230() As Global.System.Web.UI.LiteralControl
        Dim instance As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        
        ' Returns the final whitespace literal of the Password cell. It follows
        ' PasswordRequiresCheckOut.
        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                    ")
        
        __ctrl.TemplateControl = Me
        
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 68821, 70, true)
        instance = __ctrl
        Return instance
    End Function
    
    '''<summary>
    '''__BuildControl__control199 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control199(ByVal __ctrl As Global.System.Web.UI.Control)
        ' Fills one Password cell. The item template calls this once for each grid item, passing
        ' that item's container, so every row gets a fresh set of controls. Nine children are
        ' added in order: a literal, PasswordsCanBeViewed, the closing literal,
        ' PasswordToBeHidden, a literal, PasswordCheckedOut, a literal, PasswordRequiresCheckOut
        ' and a trailing literal.
        Dim __ctrl1 As Global.System.Web.UI.LiteralControl
        Dim __ctrl2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl3 As Global.System.Web.UI.LiteralControl
        Dim __ctrl4 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl5 As Global.System.Web.UI.LiteralControl
        Dim __ctrl6 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl7 As Global.System.Web.UI.LiteralControl
        Dim __ctrl8 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl9 As Global.System.Web.UI.LiteralControl
        Dim __parser As Global.System.Web.UI.IParserAccessor
        
        ' __ctrl is the container supplied by the template, not a control built here. Adding
        ' through its IParserAccessor places each piece directly under that container.
        __parser = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
        
        __ctrl1 = Me.__BuildControl__control200
        __parser.AddParsedSubObject(__ctrl1)
        
        ' The bound visibility handlers run when the container binds, because their DataBinding
        ' events are attached to divs that are now in its control tree.
        __ctrl2 = Me.__BuildControl__control201
        __parser.AddParsedSubObject(__ctrl2)
        
        __ctrl3 = Me.__BuildControl__control215
        __parser.AddParsedSubObject(__ctrl3)
        
        __ctrl4 = Me.__BuildControl__control216
        __parser.AddParsedSubObject(__ctrl4)
        
        __ctrl5 = Me.__BuildControl__control220
        __parser.AddParsedSubObject(__ctrl5)
        
        __ctrl6 = Me.__BuildControl__control221
        __parser.AddParsedSubObject(__ctrl6)
        
        __ctrl7 = Me.__BuildControl__control227
        __parser.AddParsedSubObject(__ctrl7)
        
        __ctrl8 = Me.__BuildControl__control228
        __parser.AddParsedSubObject(__ctrl8)
        
        __ctrl9 = Me.__BuildControl__control230
        __parser.AddParsedSubObject(__ctrl9)
    End Sub
    
    '''<summary>
    '''__BuildControl__control198 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control198() As Global.Telerik.Web.UI.GridTemplateColumn
        ' Builds the grid's Password column. Each cell uses the template filled by
        ' __BuildControl__control199, while DataField ties the column to the Password field of the
        ' data source.
        Dim instance As Global.Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl As Global.Telerik.Web.UI.GridTemplateColumn
        
        __ctrl = New Global.Telerik.Web.UI.GridTemplateColumn()
        
        ' The template builder wraps __BuildControl__control199 and passes Nothing for value
        ' extraction. Cells in this column are built and bound, but no values are read back from
        ' them into the data source.
        __ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control199), Nothing)
        
        __ctrl.HeaderText = "Password"
        
        ' UniqueName is the key used to find this column in the grid's column collection. It must
        ' differ from the keys of the other columns added in __BuildControl__control120.
        __ctrl.UniqueName = "Password"
        
        __ctrl.DataField = "Password"
        
        ' AutoPostBackOnFilter makes a change in this column's filter box post back and apply the
        ' filter without a separate filter menu step. The filter works on the Password field named
        ' in DataField.
        __ctrl.AutoPostBackOnFilter = true
        
        instance = __ctrl
        Return instance
    End Function
    
    '''<summary>
    '''__BuildControl__control233 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control233() As Global.System.Web.UI.LiteralControl
        ' Returns the leading whitespace literal of the Password Strength cell.
        Dim instance As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        
        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        ")
        
        __ctrl.TemplateControl = Me
        
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 69279, 74, true)
        instance = __ctrl
        Return instance
    End Function
    
    '''<summary>
    '''__BuildControl__control234 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control234() As Global.System.Web.UI.WebControls.Image
        ' Builds the strength icon. It has no fixed image URL, and the URL is filled in per row by
        ' __DataBinding__control234.
        Dim instance As Global.System.Web.UI.WebControls.Image
        Dim __ctrl As Global.System.Web.UI.WebControls.Image
        
        __ctrl = New Global.System.Web.UI.WebControls.Image()
        
        __ctrl.TemplateControl = Me
        
        __ctrl.ApplyStyleSheetSkin(Me)
        
        __ctrl.ID = "PasswordStrengthImage"
        
        __ctrl.BorderWidth = New Global.System.Web.UI.WebControls.Unit(0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        
        __ctrl.Attributes("Style") = "vertical-align: middle;"
        
        ' The image URL depends on the row's password and policy fields. It therefore has to be
        ' set at binding time, not at build time.
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control234
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 69353, 500, false)
        instance = __ctrl
        Return instance
    End Function
    
    ''' <summary>
    ''' Asks GetPasswordStrengthImage for an image URL that rates the row's password against the
    ''' row's policy fields. The result is assigned to the icon.
    ''' </summary>
    Public Sub __DataBinding__control234(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim target As Global.System.Web.UI.WebControls.Image
        
        target = CType(sender,Global.System.Web.UI.WebControls.Image)
        
        Dim Container As Global.Telerik.Web.UI.GridItem
        Container = CType(target.BindingContainer,Global.Telerik.Web.UI.GridItem)
        
        ' Eight row fields are read through Eval: the password, then MinimumLowerCaseCharacters,
        ' MinimumNumericCharacters, MinimumSymbolCharacters, MinimumUpperCaseCharacters,
        ' PreferredPasswordLength, RequiresUpperAndLowerCase and CalculationWeightings. Each of
        ' the last seven is cast to String. All eight must exist on each row's data item, since
        ' Eval of a missing field raises an error during binding. The argument order must match
        ' the parameter order of GetPasswordStrengthImage.
        target.ImageUrl = System.Convert.ToString(Me.GetPasswordStrengthImage(Me.Eval("Password").ToString,CType(Me.Eval("MinimumLowerCaseCharacters"),String),CType(Me.Eval("MinimumNumericCharacters"),String),CType(Me.Eval("MinimumSymbolCharacters"),String),CType(Me.Eval("MinimumUpperCaseCharacters"),String),CType(Me.Eval("PreferredPasswordLength"),String),CType(Me.Eval("RequiresUpperAndLowerCase"),String),CType(Me.Eval("CalculationWeightings"),String)) ,System.Globalization.CultureInfo.CurrentCulture)
    End Sub
    
    '''<summary>
    '''__BuildControl__control235 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control235() As Global.System.Web.UI.LiteralControl
        ' Returns the trailing whitespace literal of the Password Strength cell.
        Dim instance As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        
        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                    ")
        
        __ctrl.TemplateControl = Me
        
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 69853, 70, true)
        instance = __ctrl
        Return instance
    End Function
    
    '''<summary>
    '''__BuildControl__control232 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control232(ByVal __ctrl As Global.System.Web.UI.Control)
        ' Fills one Password Strength cell in order: leading whitespace, the strength icon, then
        ' trailing whitespace. It is called once per grid item through the column's item template.
        Dim __ctrl1 As Global.System.Web.UI.LiteralControl
        Dim __ctrl2 As Global.System.Web.UI.WebControls.Image
        Dim __ctrl3 As Global.System.Web.UI.LiteralControl
        Dim __parser As Global.System.Web.UI.IParserAccessor
        
        __parser = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
        
        __ctrl1 = Me.__BuildControl__control233
        __parser.AddParsedSubObject(__ctrl1)
        
        __ctrl2 = Me.__BuildControl__control234
        __parser.AddParsedSubObject(__ctrl2)
        
        __ctrl3 = Me.__BuildControl__control235
        __parser.AddParsedSubObject(__ctrl3)
    End Sub
    
    '''<summary>
    '''__BuildControl__control231 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control231() As Global.Telerik.Web.UI.GridTemplateColumn
        ' Builds the Password Strength column. It has no DataField, so there is nothing to sort or
        ' filter on. Filtering is switched off to match.
        Dim instance As Global.Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl As Global.Telerik.Web.UI.GridTemplateColumn
        
        __ctrl = New Global.Telerik.Web.UI.GridTemplateColumn()
        
        __ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control232), Nothing)
        
        __ctrl.HeaderText = "Password Strength"
        
        __ctrl.UniqueName = "PasswordStrength"
        
        __ctrl.AllowFiltering = false
        
        ' The column starts hidden. Its cells are still built from the template, but nothing shows
        ' until other code finds the column by its UniqueName, PasswordStrength, and makes it
        ' visible.
        __ctrl.Visible = false
        
        instance = __ctrl
        Return instance
    End Function
    
    '''<summary>
    '''__BuildControl__control236 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control236() As Global.Telerik.Web.UI.GridDateTimeColumn
        ' Builds the Expiry Date column over the ExpiryDate field. DataType is Date, so filtering
        ' and sorting treat the values as dates rather than text.
        Dim instance As Global.Telerik.Web.UI.GridDateTimeColumn
        Dim __ctrl As Global.Telerik.Web.UI.GridDateTimeColumn
        
        __ctrl = New Global.Telerik.Web.UI.GridDateTimeColumn()
        
        __ctrl.DataField = "ExpiryDate"
        
        __ctrl.HeaderText = "Expiry Date"
        
        __ctrl.SortExpression = "ExpiryDate"
        
        __ctrl.UniqueName = "ExpiryDate"
        
        __ctrl.DataType = GetType(Date)
        
        ' The item and header widths are both 130 pixels, which keeps the header lined up with its
        ' cells. The filter box, at 100 pixels, is narrower so it fits inside the column.
        __ctrl.ItemStyle.Width = New Global.System.Web.UI.WebControls.Unit(130R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        
        __ctrl.HeaderStyle.Width = New Global.System.Web.UI.WebControls.Unit(130R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        
        __ctrl.FilterControlWidth = New Global.System.Web.UI.WebControls.Unit(100R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        
        __ctrl.AllowFiltering = true
        
        ' Filtering is allowed on this column even though it starts hidden. Its filter box only
        ' appears once the column is made visible.
        __ctrl.Visible = false
        
        instance = __ctrl
        Return instance
    End Function
    
    '''<summary>
    '''__BuildControl__control120 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control120(ByVal __ctrl As Global.Telerik.Web.UI.GridColumnCollection)
        ' Fills the grid's column collection with eleven columns. The order of the Add calls is
        ' the left-to-right column order. Password, Password Strength and Expiry Date are the last
        ' three.
        Dim __ctrl1 As Global.Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl2 As Global.Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl3 As Global.Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl4 As Global.Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl5 As Global.Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl6 As Global.Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl7 As Global.Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl8 As Global.Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl9 As Global.Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl10 As Global.Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl11 As Global.Telerik.Web.UI.GridDateTimeColumn
        
        ' Each builder returns a new column instance that is added directly. Calling this method
        ' twice on the same collection would add every column a second time.
        __ctrl1 = Me.__BuildControl__control121
        __ctrl.Add(__ctrl1)
        
        __ctrl2 = Me.__BuildControl__control144
        __ctrl.Add(__ctrl2)
        
        __ctrl3 = Me.__BuildControl__control164
        __ctrl.Add(__ctrl3)
        
        __ctrl4 = Me.__BuildControl__control171
        __ctrl.Add(__ctrl4)
        
        __ctrl5 = Me.__BuildControl__control180
        __ctrl.Add(__ctrl5)
        
        __ctrl6 = Me.__BuildControl__control184
        __ctrl.Add(__ctrl6)
        
        __ctrl7 = Me.__BuildControl__control188
        __ctrl.Add(__ctrl7)
        
        __ctrl8 = Me.__BuildControl__control195
        __ctrl.Add(__ctrl8)
        
        __ctrl9 = Me.__BuildControl__control198
        __ctrl.Add(__ctrl9)
        
        __ctrl10 = Me.__BuildControl__control231
        __ctrl.Add(__ctrl10)
        
        __ctrl11 = Me.__BuildControl__control236
        __ctrl.Add(__ctrl11)
    End Sub
    
    '''<summary>
    '''__BuildControl__control117 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control117(ByVal __ctrl As Global.Telerik.Web.UI.GridTableView)
        ' Configures the grid's table view. The NoRecordsTemplate comes from
        ' __BuildControl__control118 and is used in place of rows when the data source is empty.
        __ctrl.NoRecordsTemplate = New Global.System.Web.UI.CompiledTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control118))
        
        ' DataKeyNames lists 23 fields whose values the grid keeps for each row on the server.
        ' They are read through the row's keys rather than from its cells. Any field a handler
        ' needs from a row must appear here.
        __ctrl.DataKeyNames = New String() {"PasswordID", "PasswordListID", "PasswordList", "Title", "Description", "Permissions", "FavoritePasswordID", "PasswordACLID", "DocumentID", "LinkID", "PrivatePasswordList", "UserName", "ProvideAccessReason", "PasswordResetEnabled", "ScriptID", "AccountType", "CheckInAt", "RequiresCheckOut", "CheckOutUserID", "CheckOutUserName", "ChangeOnCheckin", "PropagatePermissions", "Notes"}
        
        ' ClientDataKeyNames repeats the server list except Notes, so it has 22 names. A row's
        ' Notes value is therefore available on the server side but not in client-side row data.
        __ctrl.ClientDataKeyNames = New String() {"PasswordID", "PasswordListID", "PasswordList", "Title", "Description", "Permissions", "FavoritePasswordID", "PasswordACLID", "DocumentID", "LinkID", "PrivatePasswordList", "UserName", "ProvideAccessReason", "PasswordResetEnabled", "ScriptID", "AccountType", "CheckInAt", "RequiresCheckOut", "CheckOutUserID", "CheckOutUserName", "ChangeOnCheckin", "PropagatePermissions"}
        
        ' Columns are built after the keys and templates are set. The collection passed in is the
        ' view's own Columns, so the columns belong to this table view.
        Me.__BuildControl__control120(__ctrl.Columns)
    End Sub
    
    '''<summary>
    '''__BuildControl__control237 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control237(ByVal __ctrl As Global.Telerik.Web.UI.GridGroupingSettings)
        ' Grouping compares values without regard to case, so values that differ only in letter
        ' case fall into the same group.
        __ctrl.CaseSensitive = false
    End Sub
    
    '''<summary>
    '''__BuildControl__control239 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control239(ByVal __ctrl As Global.Telerik.Web.UI.GridSelecting)
        ' Client-side row selection is turned off, so clicking a row does not mark it as selected.
        __ctrl.AllowRowSelect = false
    End Sub
    
    '''<summary>
    '''__BuildControl__control240 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control240(ByVal __ctrl As Global.Telerik.Web.UI.GridResizing)
        ' Users can resize columns and can size a column to fit its content. Rows keep their
        ' height.
        __ctrl.AllowResizeToFit = true
        
        __ctrl.AllowColumnResize = true
        
        __ctrl.AllowRowResize = false
        
        ' With ResizeGridOnColumnResize off, resizing a column does not change the grid's overall
        ' width. Cell content is not clipped, and with real-time resize off the new width is
        ' applied at the end of the drag instead of while dragging.
        __ctrl.ResizeGridOnColumnResize = false
        
        __ctrl.ClipCellContentOnResize = false
        
        __ctrl.EnableRealTimeResize = false
    End Sub
    
End Class
End Namespace
