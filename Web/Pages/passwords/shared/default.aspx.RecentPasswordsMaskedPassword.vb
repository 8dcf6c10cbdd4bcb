Imports System.Data.SqlClient
Imports System.Web.UI

Namespace ASP
Partial Public Class passwords_shared_default_aspx
    Inherits Global.passwords_shared_default

    #Region " Auto Generated Build Control Method Calls "
    ''' <summary>
    ''' Builds per-row controls for a Telerik grid. Each row shows a password either masked, with
    ''' show/hide and copy elements, or fully hidden behind a mask icon, followed by a checked-out
    ''' label, icon and tooltip. Each builder creates one control, attaches its children in render
    ''' order through IParserAccessor.AddParsedSubObject, and hooks a DataBinding handler, so
    ''' nothing row-specific is filled in until the grid binds the row. The handlers read the row
    ''' with Eval. They either set Visible from the HidePasswords and ProvideAccessReason values or
    ''' write masked passwords and ¿-separated field lists into attributes for client script. Inside
    ''' the viewable area exactly one of two branches is visible: a direct show/hide-and-copy pair,
    ''' or a pair whose clicks go through the client ProvideAccessReason function.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control341() As System.Web.UI.WebControls.LinkButton
        Dim objLinkButton As System.Web.UI.WebControls.LinkButton
        Dim __parser As System.Web.UI.IParserAccessor
        objLinkButton = New System.Web.UI.WebControls.LinkButton
        ' The skin is applied before the explicit properties below, so the ID, CssClass, ToolTip
        ' and style assigned here override anything the page theme's skin sets for a LinkButton.
        objLinkButton.ApplyStyleSheetSkin(Me)
        objLinkButton.ID = "MaskedPasswordButton"
        objLinkButton.CssClass = "wordwrap"
        objLinkButton.ToolTip = "Click to Show or Hide Password"
        ' The client handler receives the button's own id and its current inner HTML. Returning
        ' false cancels the link's normal navigation, so clicking never posts the page back
        ' through this button.
        objLinkButton.OnClientClick = "initiateShowHidePassword(this.id, this.innerHTML); return false;"
        objLinkButton.Attributes("Style") = "margin-right: 13px; float: left; text-decoration: none; color: #777777; padding-right: 3px;"
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        ' The button's content is the data-bound literal from __BuildControl__control342. Because
        ' it is added as a child, it binds together with the button when the row binds.
        __ctrl = Me.__BuildControl__control342
        __parser = objLinkButton
        __parser.AddParsedSubObject(__ctrl)
        ' Row values reach this button only through this handler during the grid's data binding;
        ' building the control leaves hiddenValues unset.
        AddHandler objLinkButton.DataBinding, New System.EventHandler(AddressOf Me.__DataBinding__control341)
        Me.__PageInspector_SetTraceData(objLinkButton, Nothing, 96664, 777, False)
        Return objLinkButton
    End Function
    
    ''' <summary>
    ''' Fills hiddenValues from the row being bound. Me.Eval reads the data item of the current
    ''' binding, and the CType on BindingContainer throws unless the button sits inside a Telerik
    ''' GridItem, so this markup works only inside a grid row.
    ''' </summary>
    Sub __DataBinding__control341(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim objLinkButton As System.Web.UI.WebControls.LinkButton
        objLinkButton = CType(sender,System.Web.UI.WebControls.LinkButton)
        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(objLinkButton.BindingContainer,Telerik.Web.UI.GridItem)
        ' Nine fields joined by ¿, in this order: PasswordID, Title, an empty slot, masked
        ' password, PasswordList, PasswordListID, strength text computed from the real password,
        ' UserName, Description. Text fields are HTML-encoded, the IDs are not, and only the
        ' masked form of the password goes into the attribute. For PasswordID 5 and Title Mail,
        ' the value starts "5¿Mail¿¿" followed by the mask. Reordering shifts every later position
        ' for any script that splits on ¿.
        objLinkButton.Attributes("hiddenValues") = Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}¿{7}¿{8}", Me.Eval("PasswordID"), System.Web.HttpUtility.HtmlEncode(Me.Eval("Title")), "", Me.MaskPassword(Me.Eval("Password").ToString), System.Web.HttpUtility.HtmlEncode(Me.Eval("PasswordList").ToString), Me.Eval("PasswordListID"), Me.GetPasswordStrengthText2(Me.Eval("Password").ToString), System.Web.HttpUtility.HtmlEncode(Me.Eval("UserName").ToString), System.Web.HttpUtility.HtmlEncode(Me.Eval("Description").ToString)), System.Globalization.CultureInfo.CurrentCulture)
    End Sub
    
    ''' <summary>
    ''' DebuggerNonUserCode marks this builder as non-user code, so the debugger steps over it
    ''' instead of into it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control343() As System.Web.UI.DataBoundLiteralControl
        Dim objDataBoundLiteralControl As System.Web.UI.DataBoundLiteralControl
        ' Three static and two bound pieces render interleaved: static 0, bound 0, static 1, bound
        ' 1, static 2. The result is an opening div of class multiple. Bound 0 fills its id, bound
        ' 1 fills its commandargument, and an empty clipValue and a copy tooltip sit between them.
        objDataBoundLiteralControl = New System.Web.UI.DataBoundLiteralControl(3, 2)
        objDataBoundLiteralControl.SetStaticString(0, "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                                    <div class=""multiple"" id=""")
        objDataBoundLiteralControl.SetStaticString(1, """ clipValue="""" commandargument=""")
        objDataBoundLiteralControl.SetStaticString(2, """ title=""Copy password to clipboard"">")
        ' Both bound pieces are written only when the row binds. Before that, the control holds
        ' just the static text.
        AddHandler objDataBoundLiteralControl.DataBinding, New System.EventHandler(AddressOf Me.__DataBind__control343)
        Me.__PageInspector_SetTraceData(objDataBoundLiteralControl, Nothing, 97441, 532, False)
        Return objDataBoundLiteralControl
    End Function
    
    ''' <summary>
    ''' Writes the two bound slots of the copy div from the current row. Like the other handlers, it
    ''' requires a GridItem binding container.
    ''' </summary>
    Sub __DataBind__control343(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim objDataBoundLiteralControl As System.Web.UI.DataBoundLiteralControl
        objDataBoundLiteralControl = CType(sender,System.Web.UI.DataBoundLiteralControl)
        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(objDataBoundLiteralControl.BindingContainer,Telerik.Web.UI.GridItem)
        ' Slot 0, the div's id, is the row's Password passed through the XOREncryption helper with
        ' a fixed key literal. Unlike the button beside it, this attribute carries a value derived
        ' from the real password rather than its mask.
        objDataBoundLiteralControl.SetDataBoundString(0, Convert.ToString(Passwordstate.Crypto.XOREncryption("9119",CType(Me.Eval("Password"),String)), System.Globalization.CultureInfo.CurrentCulture))
        ' Slot 1 holds seven ¿-separated fields: the literal Password, then Title, Description,
        ' PasswordID, PasswordList, PasswordListID and UserName, with text fields HTML-encoded.
        ' This order differs from the hiddenValues layout on the show/hide button, so the two
        ' strings cannot be read with the same positions.
        objDataBoundLiteralControl.SetDataBoundString(1, Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}", "Password", System.Web.HttpUtility.HtmlEncode(Me.Eval("Title").ToString), System.Web.HttpUtility.HtmlEncode(Me.Eval("Description").ToString), Me.Eval("PasswordID"), System.Web.HttpUtility.HtmlEncode(Me.Eval("PasswordList").ToString), Me.Eval("PasswordListID"), System.Web.HttpUtility.HtmlEncode(Me.Eval("UserName").ToString)), System.Globalization.CultureInfo.CurrentCulture))
    End Sub
    
    ''' <summary>
    ''' Builds the branch used when no access reason is required. A literal from
    ''' __BuildControl__control340, the show/hide button and the copy div are added in that order,
    ''' which is also their render order.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control339() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim objHtmlGenericControl As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __parser As System.Web.UI.IParserAccessor
        objHtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        objHtmlGenericControl.ID = "ProvideAccessReasonFalseDiv"
        objHtmlGenericControl.Attributes("style") = "width: 100%;"
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = Me.__BuildControl__control340
        __parser = objHtmlGenericControl
        __parser.AddParsedSubObject(__ctrl)
        Dim __ctrl1 As System.Web.UI.WebControls.LinkButton
        __ctrl1 = Me.__BuildControl__control341
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As System.Web.UI.DataBoundLiteralControl
        __ctrl2 = Me.__BuildControl__control343
        __parser.AddParsedSubObject(__ctrl2)
        AddHandler objHtmlGenericControl.DataBinding, New System.EventHandler(AddressOf Me.__DataBinding__control339)
        Me.__PageInspector_SetTraceData(objHtmlGenericControl, Nothing, 96426, 1590, False)
        Return objHtmlGenericControl
    End Function
    
    Sub __DataBinding__control339(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim objHtmlGenericControl As System.Web.UI.HtmlControls.HtmlGenericControl
        objHtmlGenericControl = CType(sender,System.Web.UI.HtmlControls.HtmlGenericControl)
        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(objHtmlGenericControl.BindingContainer,Telerik.Web.UI.GridItem)
        ' The IIf produces the string "True" or "False", and CType turns it into a Boolean. A row
        ' whose ProvideAccessReason equals "True" yields "False" and hides this div, while any
        ' other value shows it. The reason-required div uses the opposite test, so exactly one of
        ' the two branches is visible.
        objHtmlGenericControl.Visible = CType(IIf((Me.Eval("ProvideAccessReason") = "True"),"False","True"),Boolean)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control344() As System.Web.UI.LiteralControl
        Dim objLiteralControl As System.Web.UI.LiteralControl
        ' Emitted verbatim between the no-reason branch and the reason branch inside
        ' PasswordsCanBeViewed. With no binding attached, it renders identically for every row.
        objLiteralControl = New System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                                                </div>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                                                ")
        Me.__PageInspector_SetTraceData(objLiteralControl, Nothing, 98016, 170, True)
        Return objLiteralControl
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control346() As System.Web.UI.LiteralControl
        Dim objLiteralControl As System.Web.UI.LiteralControl
        ' Leading whitespace for the reason branch; static, so it is the same in every row.
        objLiteralControl = New System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                                                    ")
        Me.__PageInspector_SetTraceData(objLiteralControl, Nothing, 98337, 86, True)
        Return objLiteralControl
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control348() As System.Web.UI.DataBoundLiteralControl
        Dim objDataBoundLiteralControl As System.Web.UI.DataBoundLiteralControl
        ' One static slot and one bound slot. No static text is set, so nothing static surrounds
        ' the masked password the handler writes.
        objDataBoundLiteralControl = New System.Web.UI.DataBoundLiteralControl(1, 1)
        AddHandler objDataBoundLiteralControl.DataBinding, New System.EventHandler(AddressOf Me.__DataBind__control348)
        Me.__PageInspector_SetTraceData(objDataBoundLiteralControl, Nothing, 99110, 35, False)
        Return objDataBoundLiteralControl
    End Function
    
    Sub __DataBind__control348(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim objDataBoundLiteralControl As System.Web.UI.DataBoundLiteralControl
        objDataBoundLiteralControl = CType(sender,System.Web.UI.DataBoundLiteralControl)
        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(objDataBoundLiteralControl.BindingContainer,Telerik.Web.UI.GridItem)
        ' The link text of MaskedPasswordButton2 is whatever MaskPassword returns for the row's
        ' password, so the real value is never rendered inside this control.
        objDataBoundLiteralControl.SetDataBoundString(0, Convert.ToString(Me.MaskPassword(CType(Me.Eval("Password"),String)), System.Globalization.CultureInfo.CurrentCulture))
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control347() As System.Web.UI.WebControls.LinkButton
        Dim objLinkButton As System.Web.UI.WebControls.LinkButton
        Dim __parser As System.Web.UI.IParserAccessor
        objLinkButton = New System.Web.UI.WebControls.LinkButton
        objLinkButton.ApplyStyleSheetSkin(Me)
        objLinkButton.ID = "MaskedPasswordButton2"
        objLinkButton.CssClass = "wordwrap"
        objLinkButton.ToolTip = "Click to Show or Hide Password"
        ' Clicking hands this button's id and the action 'View' to the client ProvideAccessReason
        ' function instead of toggling the password directly. Returning false stops the
        ' LinkButton's navigation.
        objLinkButton.OnClientClick = "ProvideAccessReason(this.id, 'View'); return false;"
        objLinkButton.Attributes("Style") = "margin-right: 13px; float: left; text-decoration: none; color: #777777; padding-right: 3px;"
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        ' The content comes from __BuildControl__control348, so the visible link text is the
        ' masked password.
        __ctrl = Me.__BuildControl__control348
        __parser = objLinkButton
        __parser.AddParsedSubObject(__ctrl)
        AddHandler objLinkButton.DataBinding, New System.EventHandler(AddressOf Me.__DataBinding__control347)
        Me.__PageInspector_SetTraceData(objLinkButton, Nothing, 98423, 739, False)
        Return objLinkButton
    End Function
    
    Sub __DataBinding__control347(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim objLinkButton As System.Web.UI.WebControls.LinkButton
        objLinkButton = CType(sender,System.Web.UI.WebControls.LinkButton)
        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(objLinkButton.BindingContainer,Telerik.Web.UI.GridItem)
        ' Eight ¿-separated fields: PasswordID, Title, an empty slot, masked password, strength
        ' text, UserName, Description, PasswordListID. Compared with the nine-field string on
        ' MaskedPasswordButton, PasswordList is absent, and PasswordListID moves to the end and is
        ' HTML-encoded. Code reading hiddenValues must therefore know which button it came from.
        ' PasswordID 12 with PasswordListID 3 gives a string beginning "12¿" and ending "¿3".
        objLinkButton.Attributes("hiddenValues") = Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}¿{7}", Me.Eval("PasswordID"), System.Web.HttpUtility.HtmlEncode(Me.Eval("Title").ToString), "", Me.MaskPassword(CType(Me.Eval("Password"),String)), Me.GetPasswordStrengthText2(Me.Eval("Password").ToString), System.Web.HttpUtility.HtmlEncode(Me.Eval("UserName").ToString), System.Web.HttpUtility.HtmlEncode(Me.Eval("Description").ToString), System.Web.HttpUtility.HtmlEncode(Me.Eval("PasswordListID").ToString)), System.Globalization.CultureInfo.CurrentCulture)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control349() As System.Web.UI.DataBoundLiteralControl
        Dim objDataBoundLiteralControl As System.Web.UI.DataBoundLiteralControl
        ' Renders an opening div of class multiple2: bound 0 fills the id and bound 1 fills
        ' hiddenvalues. Its onclick calls ProvideAccessReason with 'Copy' and returns false,
        ' matching the 'View' handling on the button above.
        objDataBoundLiteralControl = New System.Web.UI.DataBoundLiteralControl(3, 2)
        objDataBoundLiteralControl.SetStaticString(0, "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                                    <div class=""multiple2"" id=""")
        objDataBoundLiteralControl.SetStaticString(1, """ hiddenvalues=""")
        objDataBoundLiteralControl.SetStaticString(2, """ title=""Copy password to clipboard"" onclick=""ProvideAccessReason(this.id, 'Copy'); return false;"">")
        AddHandler objDataBoundLiteralControl.DataBinding, New System.EventHandler(AddressOf Me.__DataBind__control349)
        Me.__PageInspector_SetTraceData(objDataBoundLiteralControl, Nothing, 99162, 473, False)
        Return objDataBoundLiteralControl
    End Function
    
    Sub __DataBind__control349(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim objDataBoundLiteralControl As System.Web.UI.DataBoundLiteralControl
        objDataBoundLiteralControl = CType(sender,System.Web.UI.DataBoundLiteralControl)
        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(objDataBoundLiteralControl.BindingContainer,Telerik.Web.UI.GridItem)
        ' The div id here is the HTML-encoded PasswordID, not a password-derived value as in the
        ' copy div of the no-reason branch.
        objDataBoundLiteralControl.SetDataBoundString(0, Convert.ToString(System.Web.HttpUtility.HtmlEncode(Me.Eval("PasswordID")), System.Globalization.CultureInfo.CurrentCulture))
        ' Six fields: the literal Password, Title, Description, PasswordID, UserName,
        ' PasswordListID. Neither the password nor its mask is placed in this div, and
        ' PasswordList is left out, unlike the seven-field commandargument of the other copy div.
        objDataBoundLiteralControl.SetDataBoundString(1, Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}", "Password", System.Web.HttpUtility.HtmlEncode(Me.Eval("Title").ToString), System.Web.HttpUtility.HtmlEncode(Me.Eval("Description").ToString), Me.Eval("PasswordID"), System.Web.HttpUtility.HtmlEncode(Me.Eval("UserName").ToString), System.Web.HttpUtility.HtmlEncode(Me.Eval("PasswordListID").ToString)), System.Globalization.CultureInfo.CurrentCulture))
    End Sub
    
    ''' <summary>
    ''' Builds the branch used when the row requires an access reason. A leading literal, the View
    ''' button and the Copy div render in that order.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control345() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim objHtmlGenericControl As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __parser As System.Web.UI.IParserAccessor
        objHtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        objHtmlGenericControl.ID = "ProvideAccessReasonTrueDiv"
        objHtmlGenericControl.Attributes("style") = "width: 100%;"
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = Me.__BuildControl__control346
        __parser = objHtmlGenericControl
        __parser.AddParsedSubObject(__ctrl)
        Dim __ctrl1 As System.Web.UI.WebControls.LinkButton
        __ctrl1 = Me.__BuildControl__control347
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As System.Web.UI.DataBoundLiteralControl
        __ctrl2 = Me.__BuildControl__control349
        __parser.AddParsedSubObject(__ctrl2)
        AddHandler objHtmlGenericControl.DataBinding, New System.EventHandler(AddressOf Me.__DataBinding__control345)
        Me.__PageInspector_SetTraceData(objHtmlGenericControl, Nothing, 98186, 1554, False)
        Return objHtmlGenericControl
    End Function
    
    Sub __DataBinding__control345(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim objHtmlGenericControl As System.Web.UI.HtmlControls.HtmlGenericControl
        objHtmlGenericControl = CType(sender,System.Web.UI.HtmlControls.HtmlGenericControl)
        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(objHtmlGenericControl.BindingContainer,Telerik.Web.UI.GridItem)
        ' Visible only when ProvideAccessReason equals "True": that case maps to the string
        ' "True", and CType gives True. Every other value hides it, mirroring the
        ' ProvideAccessReasonFalseDiv test.
        objHtmlGenericControl.Visible = CType(IIf((Me.Eval("ProvideAccessReason") = "True"),"True","False"),Boolean)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control350() As System.Web.UI.LiteralControl
        Dim objLiteralControl As System.Web.UI.LiteralControl
        objLiteralControl = New System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                                                ")
        Me.__PageInspector_SetTraceData(objLiteralControl, Nothing, 99740, 82, True)
        Return objLiteralControl
    End Function
    
    ''' <summary>
    ''' Outer container for rows whose passwords can be viewed. In order, it holds a literal, the
    ''' no-reason branch, a closing literal, the reason branch and a trailing literal. Both branches
    ''' are therefore built for every row, and only their Visible flags differ.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control337() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim objHtmlGenericControl As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __parser As System.Web.UI.IParserAccessor
        objHtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        objHtmlGenericControl.TemplateControl = Me
        objHtmlGenericControl.ID = "PasswordsCanBeViewed"
        objHtmlGenericControl.Attributes("style") = "width: 100%;"
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = Me.__BuildControl__control338
        __parser = objHtmlGenericControl
        __parser.AddParsedSubObject(__ctrl)
        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl1 = Me.__BuildControl__control339
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As System.Web.UI.LiteralControl
        __ctrl2 = Me.__BuildControl__control344
        __parser.AddParsedSubObject(__ctrl2)
        Dim __ctrl3 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl3 = Me.__BuildControl__control345
        __parser.AddParsedSubObject(__ctrl3)
        Dim __ctrl4 As System.Web.UI.LiteralControl
        __ctrl4 = Me.__BuildControl__control350
        __parser.AddParsedSubObject(__ctrl4)
        AddHandler objHtmlGenericControl.DataBinding, New System.EventHandler(AddressOf Me.__DataBinding__control337)
        Me.__PageInspector_SetTraceData(objHtmlGenericControl, Nothing, 96100, 3728, False)
        Return objHtmlGenericControl
    End Function
    
    Sub __DataBinding__control337(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim objHtmlGenericControl As System.Web.UI.HtmlControls.HtmlGenericControl
        objHtmlGenericControl = CType(sender,System.Web.UI.HtmlControls.HtmlGenericControl)
        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(objHtmlGenericControl.BindingContainer,Telerik.Web.UI.GridItem)
        ' Shown only when HidePasswords equals "False"; for example, "False" gives the string
        ' "True" and the div is visible. PasswordToBeHidden shows only for "True", so a value that
        ' is neither leaves both this area and the mask area hidden.
        objHtmlGenericControl.Visible = CType(IIf((Me.Eval("HidePasswords") = "False"),"True","False"),Boolean)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control351() As System.Web.UI.LiteralControl
        Dim objLiteralControl As System.Web.UI.LiteralControl
        ' Static text closing two div elements. It carries no binding, so it renders for every row
        ' whichever of the areas around it is visible.
        objLiteralControl = New System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                                            </div>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                                         </div>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                                        ")
        objLiteralControl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(objLiteralControl, Nothing, 99828, 239, True)
        Return objLiteralControl
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control353() As System.Web.UI.DataBoundLiteralControl
        Dim objDataBoundLiteralControl As System.Web.UI.DataBoundLiteralControl
        ' Two whitespace slots wrap one bound slot, so the output is whitespace, the text chosen
        ' by the handler, then more whitespace.
        objDataBoundLiteralControl = New System.Web.UI.DataBoundLiteralControl(2, 1)
        objDataBoundLiteralControl.SetStaticString(0, ""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                                                ")
        objDataBoundLiteralControl.SetStaticString(1, ""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                                            ")
        AddHandler objDataBoundLiteralControl.DataBinding, New System.EventHandler(AddressOf Me.__DataBind__control353)
        Me.__PageInspector_SetTraceData(objDataBoundLiteralControl, Nothing, 100204, 225, False)
        Return objDataBoundLiteralControl
    End Function
    
    Sub __DataBind__control353(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim objDataBoundLiteralControl As System.Web.UI.DataBoundLiteralControl
        objDataBoundLiteralControl = CType(sender,System.Web.UI.DataBoundLiteralControl)
        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(objDataBoundLiteralControl.BindingContainer,Telerik.Web.UI.GridItem)
        ' An empty Password yields "&nbsp;", so the hidden area still emits a non-breaking space;
        ' otherwise the slot gets MaskPassword of the password. The test reads Container.DataItem
        ' through DataBinder.Eval while the other branch uses Me.Eval, both on the row being
        ' bound. IIf evaluates both arguments, so MaskPassword runs even for an empty password and
        ' its result is discarded.
        objDataBoundLiteralControl.SetDataBoundString(0, Convert.ToString(IIf(((System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem,"Password").ToString)) = ""),"&nbsp;",Me.MaskPassword(CType(Me.Eval("Password"),String))), System.Globalization.CultureInfo.CurrentCulture))
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control354() As System.Web.UI.WebControls.Image
        Dim objImage As System.Web.UI.WebControls.Image
        Dim objImage1 As System.Web.UI.WebControls.Image
        objImage = New System.Web.UI.WebControls.Image
        objImage.ApplyStyleSheetSkin(Me)
        objImage.ID = "MaskImage"
        objImage.BorderWidth = New Global.System.Web.UI.WebControls.Unit(0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' The mask icon follows the masked text. It is a plain image with no click handling, and
        ' its title attribute supplies the hover text.
        objImage.ImageUrl = "/images/black-mask-16.png"
        objImage.Attributes("Style") = "vertical-align: text-top;"
        objImage.Attributes("title") = "This password is intentially masked and hidden from all users."
        objImage1 = objImage
        Me.__PageInspector_SetTraceData(objImage, Nothing, 100507, 213, False)
        Return objImage
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control355() As System.Web.UI.LiteralControl
        Dim objLiteralControl As System.Web.UI.LiteralControl
        objLiteralControl = New System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                                        ")
        Me.__PageInspector_SetTraceData(objLiteralControl, Nothing, 100720, 74, True)
        Return objLiteralControl
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control352() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim objHtmlGenericControl As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __parser As System.Web.UI.IParserAccessor
        objHtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        objHtmlGenericControl.TemplateControl = Me
        objHtmlGenericControl.ID = "PasswordToBeHidden"
        objHtmlGenericControl.Attributes("style") = "width: 100%;"
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        __ctrl = Me.__BuildControl__control353
        __parser = objHtmlGenericControl
        __parser.AddParsedSubObject(__ctrl)
        Dim __ctrl1 As System.Web.UI.WebControls.Image
        __ctrl1 = Me.__BuildControl__control354
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As System.Web.UI.LiteralControl
        __ctrl2 = Me.__BuildControl__control355
        __parser.AddParsedSubObject(__ctrl2)
        AddHandler objHtmlGenericControl.DataBinding, New System.EventHandler(AddressOf Me.__DataBinding__control352)
        Me.__PageInspector_SetTraceData(objHtmlGenericControl, Nothing, 100067, 733, False)
        Return objHtmlGenericControl
    End Function
    
    Sub __DataBinding__control352(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim objHtmlGenericControl As System.Web.UI.HtmlControls.HtmlGenericControl
        objHtmlGenericControl = CType(sender,System.Web.UI.HtmlControls.HtmlGenericControl)
        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(objHtmlGenericControl.BindingContainer,Telerik.Web.UI.GridItem)
        ' Visible only for HidePasswords equal to "True", the counterpart of the "False" test on
        ' PasswordsCanBeViewed.
        objHtmlGenericControl.Visible = CType(IIf((Me.Eval("HidePasswords") = "True"),"True","False"),Boolean)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control356() As System.Web.UI.LiteralControl
        Dim objLiteralControl As System.Web.UI.LiteralControl
        objLiteralControl = New System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                                        ")
        objLiteralControl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(objLiteralControl, Nothing, 100800, 76, True)
        Return objLiteralControl
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control358() As System.Web.UI.LiteralControl
        Dim objLiteralControl As System.Web.UI.LiteralControl
        ' The &nbsp; entities pass through unencoded and give two non-breaking spaces between the
        ' label and the icon. None of the checked-out builders hooks a DataBinding handler, so
        ' nothing here changes per row.
        objLiteralControl = New System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                                            Checked Out&nbsp;&nbsp;")
        Me.__PageInspector_SetTraceData(objLiteralControl, Nothing, 100920, 101, True)
        Return objLiteralControl
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control359() As System.Web.UI.WebControls.ImageButton
        Dim objImageButton As System.Web.UI.WebControls.ImageButton
        Dim objImageButton1 As System.Web.UI.WebControls.ImageButton
        objImageButton = New System.Web.UI.WebControls.ImageButton
        objImageButton.ApplyStyleSheetSkin(Me)
        objImageButton.ID = "CheckedOutImage"
        objImageButton.BorderWidth = New Global.System.Web.UI.WebControls.Unit(0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' No OnClientClick is set, so as an ImageButton it submits the form when clicked. Its ID
        ' is the one the tooltip below attaches to.
        objImageButton.ImageUrl = "/images/white-info-16.png"
        objImageButton.Attributes("Style") = "vertical-align: text-top;"
        objImageButton1 = objImageButton
        Me.__PageInspector_SetTraceData(objImageButton, Nothing, 101021, 160, False)
        Return objImageButton
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control360() As System.Web.UI.LiteralControl
        Dim objLiteralControl As System.Web.UI.LiteralControl
        objLiteralControl = New System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                                            ")
        Me.__PageInspector_SetTraceData(objLiteralControl, Nothing, 101181, 78, True)
        Return objLiteralControl
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control361() As Telerik.Web.UI.RadToolTip
        Dim objRadToolTip As Telerik.Web.UI.RadToolTip
        Dim objRadToolTip1 As Telerik.Web.UI.RadToolTip
        objRadToolTip = New Telerik.Web.UI.RadToolTip
        objRadToolTip.ApplyStyleSheetSkin(Me)
        objRadToolTip.ID = "CheckedOutToolTip"
        ' Must match the ID assigned in __BuildControl__control359. Renaming either one breaks the
        ' link between the tooltip and the icon.
        objRadToolTip.TargetControlID = "CheckedOutImage"
        objRadToolTip.CssClass = "NotesRadToolTip"
        ' The tooltip is placed bottom-centre relative to the target element itself, using the
        ' Silk skin and the NotesRadToolTip class.
        objRadToolTip.RelativeTo = Telerik.Web.UI.ToolTipRelativeDisplay.Element
        objRadToolTip.Position = Telerik.Web.UI.ToolTipPosition.BottomCenter
        objRadToolTip.Skin = "Silk"
        objRadToolTip.Sticky = true
        objRadToolTip1 = objRadToolTip
        Me.__PageInspector_SetTraceData(objRadToolTip, Nothing, 101259, 211, False)
        Return objRadToolTip
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control362() As System.Web.UI.LiteralControl
        Dim objLiteralControl As System.Web.UI.LiteralControl
        objLiteralControl = New System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                                        ")
        Me.__PageInspector_SetTraceData(objLiteralControl, Nothing, 101470, 74, True)
        Return objLiteralControl
    End Function
    
    #End Region
    
End Class
End Namespace
