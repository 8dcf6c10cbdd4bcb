Namespace ASP
Partial Public Class passwords_shared_viewpasswords_aspx
    Inherits Global.passwords_Shared_viewpasswords

    ''' <summary>
    ''' Builds the page's ExpiryDate_Visible check box and returns it. The DebuggerNonUserCode
    ''' attribute marks the method as non-user code, so a debugger with Just My Code enabled steps
    ''' over it instead of into it. Each builder in this class follows the same order: create, bind
    ''' to the page member, apply the skin, set ID and properties, register trace data, return.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlExpiryDate_Visible() As Global.System.Web.UI.WebControls.CheckBox
        ' Local handle used for every step. Only the returned reference and the page member
        ' outlive the call.
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox

        ctrl = New Global.System.Web.UI.WebControls.CheckBox()
        ' Binding the page member first means code-behind that reads ExpiryDate_Visible later
        ' works on this same instance, not on a second control.
        Me.ExpiryDate_Visible = ctrl
        ' Applies the page's style sheet theme skin before ID, Visible and Text are set. The
        ' values assigned after this line therefore win over any matching values the skin
        ' supplies. Moving this call below them would let the skin override them.
        ctrl.ApplyStyleSheetSkin(Me)
        ' The ID is the key FindControl looks up and the basis of the rendered client ID. Renaming
        ' it breaks lookups by string even when the page member name stays the same.
        ctrl.ID = "ExpiryDate_Visible"
        ' A server control with Visible set to False writes no markup. The browser never sees this
        ' check box and never posts a checked state for it, so its value can only be set by server
        ' code.
        ctrl.Visible = False
        ' Registers the control with the page's trace hook. The numbers differ from helper to
        ' helper, and the last argument is False for these named controls but True for the
        ' whitespace literals, so copy the exact values when adding a similar helper.
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 163898, 71, False)
        ' Visual Basic returns a function's value by assigning to the function name, so this line
        ' hands the configured control to the caller.
        __BuildControlExpiryDate_Visible = ctrl
    End Function

    ''' <summary>
    ''' Builds a whitespace literal placed between two named controls. Its text is ten characters: a
    ''' carriage return, a line feed and eight spaces. Because the neighbouring controls are not
    ''' rendered, these literals are most of what this stretch of the page sends to the browser.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control675() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ' A LiteralControl writes its text exactly as given, with no HTML encoding. Putting markup
        ' in this string would send that markup to the browser as-is.
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        ' Unlike the named controls, the literal is not stored in any page member. It is reachable
        ' only through its parent's control collection after the caller adds it.
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 163969, 10, True)
        __BuildControl__control675 = ctrl
    End Function

    ''' <summary>
    ''' Builds the Notes_Visible check box the same way as ExpiryDate_Visible: bound to its page
    ''' member, skinned first, then hidden.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlNotes_Visible() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox

        ctrl = New Global.System.Web.UI.WebControls.CheckBox()
        Me.Notes_Visible = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Notes_Visible"
        ' Because the check box is not rendered, its Checked state cannot change through the
        ' browser. Only server code decides it.
        ctrl.Visible = False
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 163979, 66, False)
        __BuildControlNotes_Visible = ctrl
    End Function

    ''' <summary>
    ''' Another ten-character line break and indent literal, kept between Notes_Visible and the
    ''' first label text box.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control676() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 164045, 10, True)
        __BuildControl__control676 = ctrl
    End Function

    ''' <summary>
    ''' Builds GenericField1_Label, the first of ten hidden text boxes numbered 1 to 10. Each one
    ''' starts with its own name as its text.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField1_Label() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        ctrl = New Global.System.Web.UI.WebControls.TextBox()
        Me.GenericField1_Label = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField1_Label"
        ' The text box is not rendered, so the browser posts nothing for it. Its Text is never
        ' replaced by form input.
        ctrl.Visible = False
        ' This is the starting value. If no server code assigns a different label, reading
        ' GenericField1_Label.Text returns "GenericField1".
        ctrl.Text = "GenericField1"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 164055, 104, False)
        __BuildControlGenericField1_Label = ctrl
    End Function

    ''' <summary>
    ''' Whitespace literal between the first and second label text boxes.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control677() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 164159, 10, True)
        __BuildControl__control677 = ctrl
    End Function

    ''' <summary>
    ''' Builds GenericField2_Label with the same steps as GenericField1_Label. Only the ID, the
    ''' member bound and the default text differ.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField2_Label() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        ctrl = New Global.System.Web.UI.WebControls.TextBox()
        Me.GenericField2_Label = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField2_Label"
        ctrl.Visible = False
        ' The default text follows the pattern of the control number: field 2 starts as
        ' "GenericField2".
        ctrl.Text = "GenericField2"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 164169, 104, False)
        __BuildControlGenericField2_Label = ctrl
    End Function

    ''' <summary>
    ''' Whitespace literal between the second and third label text boxes.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control678() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 164273, 10, True)
        __BuildControl__control678 = ctrl
    End Function

    ''' <summary>
    ''' Builds GenericField3_Label. It is hidden, and its text defaults to its own name until server
    ''' code changes it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField3_Label() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        ctrl = New Global.System.Web.UI.WebControls.TextBox()
        Me.GenericField3_Label = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField3_Label"
        ctrl.Visible = False
        ctrl.Text = "GenericField3"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 164283, 104, False)
        __BuildControlGenericField3_Label = ctrl
    End Function

    ''' <summary>
    ''' Whitespace literal between the third and fourth label text boxes.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control679() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 164387, 10, True)
        __BuildControl__control679 = ctrl
    End Function

    ''' <summary>
    ''' Builds GenericField4_Label. The order is the same: page member, skin, then ID, visibility
    ''' and text, so the explicit values override the skin.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField4_Label() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        ctrl = New Global.System.Web.UI.WebControls.TextBox()
        Me.GenericField4_Label = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField4_Label"
        ctrl.Visible = False
        ctrl.Text = "GenericField4"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 164397, 104, False)
        __BuildControlGenericField4_Label = ctrl
    End Function

    ''' <summary>
    ''' Whitespace literal between the fourth and fifth label text boxes.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control680() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 164501, 10, True)
        __BuildControl__control680 = ctrl
    End Function

    ''' <summary>
    ''' Builds GenericField5_Label, the fifth hidden label text box. Its text starts as
    ''' "GenericField5".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField5_Label() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        ctrl = New Global.System.Web.UI.WebControls.TextBox()
        Me.GenericField5_Label = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField5_Label"
        ctrl.Visible = False
        ctrl.Text = "GenericField5"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 164511, 104, False)
        __BuildControlGenericField5_Label = ctrl
    End Function

    ''' <summary>
    ''' Whitespace literal between the fifth and sixth label text boxes.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control681() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 164615, 10, True)
        __BuildControl__control681 = ctrl
    End Function

    ''' <summary>
    ''' Builds GenericField6_Label with the shared pattern. Because it is invisible, server code is
    ''' the only way its text changes.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField6_Label() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        ctrl = New Global.System.Web.UI.WebControls.TextBox()
        Me.GenericField6_Label = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField6_Label"
        ctrl.Visible = False
        ctrl.Text = "GenericField6"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 164625, 104, False)
        __BuildControlGenericField6_Label = ctrl
    End Function

    ''' <summary>
    ''' Whitespace literal between the sixth and seventh label text boxes.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control682() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 164729, 10, True)
        __BuildControl__control682 = ctrl
    End Function

    ''' <summary>
    ''' Builds GenericField7_Label. Its ID and its default text are the same string.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField7_Label() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        ctrl = New Global.System.Web.UI.WebControls.TextBox()
        Me.GenericField7_Label = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField7_Label"
        ctrl.Visible = False
        ctrl.Text = "GenericField7"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 164739, 104, False)
        __BuildControlGenericField7_Label = ctrl
    End Function

    ''' <summary>
    ''' Whitespace literal between the seventh and eighth label text boxes.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control683() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 164843, 10, True)
        __BuildControl__control683 = ctrl
    End Function

    ''' <summary>
    ''' Builds GenericField8_Label, hidden and defaulting to "GenericField8".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField8_Label() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        ctrl = New Global.System.Web.UI.WebControls.TextBox()
        Me.GenericField8_Label = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField8_Label"
        ctrl.Visible = False
        ctrl.Text = "GenericField8"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 164853, 104, False)
        __BuildControlGenericField8_Label = ctrl
    End Function

    ''' <summary>
    ''' Whitespace literal between the eighth and ninth label text boxes.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control684() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 164957, 10, True)
        __BuildControl__control684 = ctrl
    End Function

    ''' <summary>
    ''' Builds GenericField9_Label with the same steps as the other label text boxes.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField9_Label() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        ctrl = New Global.System.Web.UI.WebControls.TextBox()
        Me.GenericField9_Label = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField9_Label"
        ctrl.Visible = False
        ctrl.Text = "GenericField9"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 164967, 104, False)
        __BuildControlGenericField9_Label = ctrl
    End Function

    ''' <summary>
    ''' Whitespace literal between the ninth and tenth label text boxes.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control685() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 165071, 10, True)
        __BuildControl__control685 = ctrl
    End Function

    ''' <summary>
    ''' Builds GenericField10_Label, the last label text box. Its default text is one character
    ''' longer than those of fields 1 to 9 because the number has two digits.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField10_Label() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        ctrl = New Global.System.Web.UI.WebControls.TextBox()
        Me.GenericField10_Label = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField10_Label"
        ctrl.Visible = False
        ctrl.Text = "GenericField10"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 165081, 106, False)
        __BuildControlGenericField10_Label = ctrl
    End Function

    ''' <summary>
    ''' Whitespace literal that separates the ten label text boxes from the ten field type text
    ''' boxes that follow.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control686() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 165187, 10, True)
        __BuildControl__control686 = ctrl
    End Function

    ''' <summary>
    ''' Builds GenericField1FieldType, the first of ten hidden text boxes numbered 1 to 10. Unlike
    ''' the label boxes, these start with empty text.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField1FieldType() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        ctrl = New Global.System.Web.UI.WebControls.TextBox()
        Me.GenericField1FieldType = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField1FieldType"
        ' The box is hidden from the browser like the label boxes, so any field type it holds must
        ' be assigned by server code.
        ctrl.Visible = False
        ' The text is set explicitly to the empty string. Until server code assigns a value,
        ' GenericField1FieldType.Text reads as "" rather than a placeholder name.
        ctrl.Text = ""
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 165197, 94, False)
        __BuildControlGenericField1FieldType = ctrl
    End Function

    ''' <summary>
    ''' Whitespace literal between the first and second field type text boxes.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control687() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 165291, 10, True)
        __BuildControl__control687 = ctrl
    End Function

    ''' <summary>
    ''' Builds GenericField2FieldType. The pattern matches GenericField1FieldType: hidden, skinned
    ''' first, empty text.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField2FieldType() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        ctrl = New Global.System.Web.UI.WebControls.TextBox()
        Me.GenericField2FieldType = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField2FieldType"
        ctrl.Visible = False
        ctrl.Text = ""
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 165301, 94, False)
        __BuildControlGenericField2FieldType = ctrl
    End Function

    ''' <summary>
    ''' Whitespace literal between the second and third field type text boxes.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control688() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 165395, 10, True)
        __BuildControl__control688 = ctrl
    End Function

    ''' <summary>
    ''' Builds GenericField3FieldType, hidden, with empty starting text.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField3FieldType() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        ctrl = New Global.System.Web.UI.WebControls.TextBox()
        Me.GenericField3FieldType = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField3FieldType"
        ctrl.Visible = False
        ctrl.Text = ""
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 165405, 94, False)
        __BuildControlGenericField3FieldType = ctrl
    End Function

    ''' <summary>
    ''' Whitespace literal between the third and fourth field type text boxes.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control689() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 165499, 10, True)
        __BuildControl__control689 = ctrl
    End Function

    ''' <summary>
    ''' Builds GenericField4FieldType. The ID string matches the member name, so lookups by ID and
    ''' by member reach the same control.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField4FieldType() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        ctrl = New Global.System.Web.UI.WebControls.TextBox()
        Me.GenericField4FieldType = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField4FieldType"
        ctrl.Visible = False
        ctrl.Text = ""
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 165509, 94, False)
        __BuildControlGenericField4FieldType = ctrl
    End Function

    ''' <summary>
    ''' Whitespace literal between the fourth and fifth field type text boxes.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control690() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 165603, 10, True)
        __BuildControl__control690 = ctrl
    End Function

    ''' <summary>
    ''' Builds GenericField5FieldType, hidden, with empty starting text.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField5FieldType() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        ctrl = New Global.System.Web.UI.WebControls.TextBox()
        Me.GenericField5FieldType = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField5FieldType"
        ctrl.Visible = False
        ctrl.Text = ""
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 165613, 94, False)
        __BuildControlGenericField5FieldType = ctrl
    End Function

    ''' <summary>
    ''' Whitespace literal between the fifth and sixth field type text boxes.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control691() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 165707, 10, True)
        __BuildControl__control691 = ctrl
    End Function

    ''' <summary>
    ''' Builds GenericField6FieldType. The skin is applied before the empty Text is set, so a skin
    ''' value for Text would be cleared here.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField6FieldType() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        ctrl = New Global.System.Web.UI.WebControls.TextBox()
        Me.GenericField6FieldType = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField6FieldType"
        ctrl.Visible = False
        ctrl.Text = ""
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 165717, 94, False)
        __BuildControlGenericField6FieldType = ctrl
    End Function

    ''' <summary>
    ''' Whitespace literal between the sixth and seventh field type text boxes.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control692() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 165811, 10, True)
        __BuildControl__control692 = ctrl
    End Function

    ''' <summary>
    ''' Builds GenericField7FieldType, hidden, with empty starting text.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField7FieldType() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        ctrl = New Global.System.Web.UI.WebControls.TextBox()
        Me.GenericField7FieldType = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField7FieldType"
        ctrl.Visible = False
        ctrl.Text = ""
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 165821, 94, False)
        __BuildControlGenericField7FieldType = ctrl
    End Function

    ''' <summary>
    ''' Whitespace literal between the seventh and eighth field type text boxes.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control693() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 165915, 10, True)
        __BuildControl__control693 = ctrl
    End Function

    ''' <summary>
    ''' Builds GenericField8FieldType with the same steps as the other field type boxes.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField8FieldType() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        ctrl = New Global.System.Web.UI.WebControls.TextBox()
        Me.GenericField8FieldType = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField8FieldType"
        ctrl.Visible = False
        ctrl.Text = ""
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 165925, 94, False)
        __BuildControlGenericField8FieldType = ctrl
    End Function

    ''' <summary>
    ''' Whitespace literal between the eighth and ninth field type text boxes.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control694() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 166019, 10, True)
        __BuildControl__control694 = ctrl
    End Function

    ''' <summary>
    ''' Builds GenericField9FieldType, hidden, with empty starting text.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField9FieldType() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        ctrl = New Global.System.Web.UI.WebControls.TextBox()
        Me.GenericField9FieldType = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField9FieldType"
        ctrl.Visible = False
        ctrl.Text = ""
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 166029, 94, False)
        __BuildControlGenericField9FieldType = ctrl
    End Function

    ''' <summary>
    ''' Whitespace literal between the ninth and tenth field type text boxes.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control695() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 166123, 10, True)
        __BuildControl__control695 = ctrl
    End Function

    ''' <summary>
    ''' Builds GenericField10FieldType, the last of the field type boxes. It is hidden and starts
    ''' empty like the others.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField10FieldType() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        ctrl = New Global.System.Web.UI.WebControls.TextBox()
        Me.GenericField10FieldType = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField10FieldType"
        ctrl.Visible = False
        ctrl.Text = ""
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 166133, 95, False)
        __BuildControlGenericField10FieldType = ctrl
    End Function

    ''' <summary>
    ''' Whitespace literal between the field type boxes and PasswordAuditingFilter.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control696() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 166228, 10, True)
        __BuildControl__control696 = ctrl
    End Function

    ''' <summary>
    ''' Builds PasswordAuditingFilter, a hidden text box that starts empty, with the same steps as
    ''' the field type boxes.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPasswordAuditingFilter() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        ctrl = New Global.System.Web.UI.WebControls.TextBox()
        Me.PasswordAuditingFilter = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PasswordAuditingFilter"
        ' Because it is not rendered, the browser cannot post a value for it. Its Text holds only
        ' what server code puts there.
        ctrl.Visible = False
        ctrl.Text = ""
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 166238, 94, False)
        __BuildControlPasswordAuditingFilter = ctrl
    End Function

    ''' <summary>
    ''' Whitespace literal between PasswordAuditingFilter and TheValue.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control697() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 166332, 10, True)
        __BuildControl__control697 = ctrl
    End Function

    ''' <summary>
    ''' Builds TheValue, the one text box in this class that stays visible at the server level. It
    ''' is hidden only through CSS, so it is rendered, unlike the other text boxes here.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTheValue() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        ctrl = New Global.System.Web.UI.WebControls.TextBox()
        Me.TheValue = ctrl
        ' No Visible or Text assignment follows the skin call. A skin that sets either property
        ' for text boxes would therefore keep its effect on this control.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "TheValue"
        ' Adds a raw style attribute through IAttributeAccessor. The browser receives an input
        ' element styled display: none. Because the element exists in the form, its value is
        ' posted back and loaded into Text on postback, so client script can pass data through it.
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
        ' Registered with the trace hook like the other named controls, with False as the last
        ' argument.
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 166342, 79, False)
        __BuildControlTheValue = ctrl
    End Function

    ''' <summary>
    ''' Builds the final whitespace literal, which follows TheValue. It has the same ten characters
    ''' as every other separator in this class.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control698() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ' The line break and eight spaces are sent to the browser verbatim. Changing them changes
        ' only whitespace in the page output.
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 166421, 10, True)
        __BuildControl__control698 = ctrl
    End Function
End Class
End Namespace
