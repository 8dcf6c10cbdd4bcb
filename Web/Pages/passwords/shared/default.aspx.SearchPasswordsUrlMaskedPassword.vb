Option Explicit On

Imports System.Web

Namespace ASP
Partial Public Class passwords_shared_default_aspx
    Inherits Global.passwords_shared_default

    '''<summary>
    '''__BuildControl__control191 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control191(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.WebControls.Image

        target = CType(sender,System.Web.UI.WebControls.Image)
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        target.Attributes("title") = Convert.ToString(HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem, "URL").ToString()),System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control192 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control192() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        </a>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        ")
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 61012, 152, true)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control193 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control193() As System.Web.UI.WebControls.Image
        Dim __ctrl As System.Web.UI.WebControls.Image

        __ctrl = New System.Web.UI.WebControls.Image
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "URLFiller"
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ImageUrl = "~/images/spacer.gif"
        __ctrl.Attributes("title") = ""
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control193
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 61164, 235, false)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control193 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control193(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.WebControls.Image

        target = CType(sender,System.Web.UI.WebControls.Image)
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        target.Visible = CType(IIf(HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem, "URL").ToString()) = "", "True", "False"),Boolean)
    End Sub

    '''<summary>
    '''__BuildControl__control194 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control194() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                    ")
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 61399, 70, true)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control189 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control189(ByVal __ctrl As System.Web.UI.Control)
        Dim __parser As System.Web.UI.IParserAccessor

        __parser = CType(__ctrl,System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(Me.__BuildControl__control190)
        __parser.AddParsedSubObject(Me.__BuildControl__control191)
        __parser.AddParsedSubObject(Me.__BuildControl__control192)
        __parser.AddParsedSubObject(Me.__BuildControl__control193)
        __parser.AddParsedSubObject(Me.__BuildControl__control194)
    End Sub

    '''<summary>
    '''__BuildControl__control188 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control188() As Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl As Telerik.Web.UI.GridTemplateColumn

        __ctrl = New Telerik.Web.UI.GridTemplateColumn
        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control189), Nothing)
        __ctrl.UniqueName = "URLColumn"
        __ctrl.DataField = "URL"
        __ctrl.SortExpression = "URL"
        __ctrl.HeaderText = "URL"
        __ctrl.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
        __ctrl.ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
        __ctrl.AutoPostBackOnFilter = true
        __ctrl.Visible = false
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control197 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control197() As System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl

        __ctrl = New System.Web.UI.DataBoundLiteralControl(3,2)
        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(0, "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        <a href=""javascript: MM_openBrWindow('")
        __ctrl.SetStaticString(1, "');"" class=""GridHyperlink"" onmouseover=""status=''; return true;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                            ")
        __ctrl.SetStaticString(2, "</a>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                    ")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control197
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 61949, 535, false)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control197 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control197(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.DataBoundLiteralControl

        target = CType(sender,System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, Convert.ToString(EncodeLaunchUrl(Eval("URL")),System.Globalization.CultureInfo.CurrentCulture))
        target.SetDataBoundString(1, Convert.ToString(IIf(HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem, "URL").ToString()) Is DBNull.Value Or HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem, "URL").ToString()) = "", "&nbsp;", HttpUtility.HtmlEncode(Eval("URL"))),System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control196 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control196(ByVal __ctrl As System.Web.UI.Control)
        Dim __parser As System.Web.UI.IParserAccessor

        __parser = CType(__ctrl,System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(Me.__BuildControl__control197)
    End Sub

    '''<summary>
    '''__BuildControl__control195 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control195() As Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl As Telerik.Web.UI.GridTemplateColumn

        __ctrl = New Telerik.Web.UI.GridTemplateColumn
        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control196), Nothing)
        __ctrl.UniqueName = "URLColumn2"
        __ctrl.DataField = "URL"
        __ctrl.SortExpression = "URL"
        __ctrl.HeaderText = "URL"
        __ctrl.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        __ctrl.ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        __ctrl.AutoPostBackOnFilter = true
        __ctrl.Visible = false
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control200 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control200() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        ")
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 62941, 74, true)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control202 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control202() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                            <div style=""width: 100%;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                                ")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 63155, 186, true)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control204 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control204() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                                    ")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 63493, 86, true)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control206 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control206() As System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl

        __ctrl = New System.Web.UI.DataBoundLiteralControl(1,1)
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control206
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 64256, 35, false)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control206 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control206(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.DataBoundLiteralControl

        target = CType(sender,System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, Convert.ToString(MaskPassword(CType(Eval("Password"),String)),System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control205 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control205() As System.Web.UI.WebControls.LinkButton
        Dim __ctrl As System.Web.UI.WebControls.LinkButton

        __ctrl = New System.Web.UI.WebControls.LinkButton
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "MaskedPasswordButton"
        __ctrl.CssClass = "wordwrap"
        __ctrl.ToolTip = "Click to Show or Hide Password"
        __ctrl.OnClientClick = "initiateShowHidePassword(this.id, this.innerHTML); return false;"
        __ctrl.Attributes("Style") = "margin-right: 13px; float: left; text-decoration: none; color: #777777; paddin" & _ 
            "g-right: 3px;"
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(Me.__BuildControl__control206)
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control205
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 63579, 729, false)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control205 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control205(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.WebControls.LinkButton

        target = CType(sender,System.Web.UI.WebControls.LinkButton)
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        target.Attributes("hiddenValues") = Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}¿{7}",Eval("PasswordID"),HttpUtility.HtmlEncode(Eval("Title").ToString()),"",MaskPassword(Eval("Password").ToString()),HttpUtility.HtmlEncode(Eval("PasswordList").ToString()),Eval("PasswordListID"),HttpUtility.HtmlEncode(Eval("UserName").ToString()),HttpUtility.HtmlEncode(Eval("Description").ToString())),System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control207 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control207() As System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl

        __ctrl = New System.Web.UI.DataBoundLiteralControl(3,2)
        __ctrl.SetStaticString(0, "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                                    <div class=""multiple"" id=""")
        __ctrl.SetStaticString(1, """ clipValue="""" commandargument=""")
        __ctrl.SetStaticString(2, """ title=""Copy password to clipboard"">")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control207
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 64308, 591, false)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control207 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control207(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.DataBoundLiteralControl

        target = CType(sender,System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, Convert.ToString(Passwordstate.Crypto.XOREncryption("9119", CType(Eval("Password"),String)),System.Globalization.CultureInfo.CurrentCulture))
        target.SetDataBoundString(1, Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}¿{7}","Password",HttpUtility.HtmlEncode(Eval("Title").ToString()),HttpUtility.HtmlEncode(Eval("Description").ToString()),Eval("PasswordID"),HttpUtility.HtmlEncode(Eval("PasswordList").ToString()),Eval("PasswordListID"),GetPasswordStrengthText2(Eval("Password").ToString()),HttpUtility.HtmlEncode(Eval("UserName").ToString())),System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control203 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control203() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        __ctrl.ID = "ProvideAccessReasonFalseDiv"
        __ctrl.Attributes("style") = "width: 100%;"
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(Me.__BuildControl__control204)
        __parser.AddParsedSubObject(Me.__BuildControl__control205)
        __parser.AddParsedSubObject(Me.__BuildControl__control207)
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control203
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 63341, 1601, false)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control203 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control203(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.HtmlControls.HtmlGenericControl

        target = CType(sender,System.Web.UI.HtmlControls.HtmlGenericControl)
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        target.Visible = CType(IIf(Eval("ProvideAccessReason") = "True", "False", "True"),Boolean)
    End Sub

    '''<summary>
    '''__BuildControl__control208 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control208() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                                </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                                ")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 64942, 170, true)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control210 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control210() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                                    ")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 65263, 86, true)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control212 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control212() As System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl

        __ctrl = New System.Web.UI.DataBoundLiteralControl(1,1)
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control212
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 66036, 35, false)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control212 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control212(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.DataBoundLiteralControl

        target = CType(sender,System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, Convert.ToString(MaskPassword(CType(Eval("Password"),String)),System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control211 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control211() As System.Web.UI.WebControls.LinkButton
        Dim __ctrl As System.Web.UI.WebControls.LinkButton

        __ctrl = New System.Web.UI.WebControls.LinkButton
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "MaskedPasswordButton2"
        __ctrl.CssClass = "wordwrap"
        __ctrl.ToolTip = "Click to Show or Hide Password"
        __ctrl.OnClientClick = "ProvideAccessReason(this.id, 'View'); return false;"
        __ctrl.Attributes("Style") = "margin-right: 13px; float: left; text-decoration: none; color: #777777; paddin" & _ 
            "g-right: 3px;"
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(Me.__BuildControl__control212)
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control211
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 65349, 739, false)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control211 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control211(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.WebControls.LinkButton

        target = CType(sender,System.Web.UI.WebControls.LinkButton)
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        target.Attributes("hiddenValues") = Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}¿{7}",Eval("PasswordID"),HttpUtility.HtmlEncode(Eval("Title").ToString()),"",MaskPassword(CType(Eval("Password"),String)),GetPasswordStrengthText2(Eval("Password").ToString()),HttpUtility.HtmlEncode(Eval("UserName").ToString()),HttpUtility.HtmlEncode(Eval("Description").ToString()),HttpUtility.HtmlEncode(Eval("PasswordListID").ToString())),System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control213 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control213() As System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl

        __ctrl = New System.Web.UI.DataBoundLiteralControl(3,2)
        __ctrl.SetStaticString(0, "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                                    <div class=""multiple2"" id=""")
        __ctrl.SetStaticString(1, """ hiddenvalues=""")
        __ctrl.SetStaticString(2, """ title=""Copy password to clipboard"" onclick=""ProvideAccessReason(this.id, '" & _ 
                "Copy'); return false;"">")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control213
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 66088, 473, false)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control213 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control213(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.DataBoundLiteralControl

        target = CType(sender,System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, Convert.ToString(HttpUtility.HtmlEncode(Eval("PasswordID")),System.Globalization.CultureInfo.CurrentCulture))
        target.SetDataBoundString(1, Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}","Password",HttpUtility.HtmlEncode(Eval("Title").ToString()),HttpUtility.HtmlEncode(Eval("Description").ToString()),Eval("PasswordID"),HttpUtility.HtmlEncode(Eval("UserName").ToString()),HttpUtility.HtmlEncode(Eval("PasswordListID").ToString())),System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control209 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control209() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        __ctrl.ID = "ProvideAccessReasonTrueDiv"
        __ctrl.Attributes("style") = "width: 100%;"
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(Me.__BuildControl__control210)
        __parser.AddParsedSubObject(Me.__BuildControl__control211)
        __parser.AddParsedSubObject(Me.__BuildControl__control213)
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control209
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 65112, 1554, false)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control209 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control209(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.HtmlControls.HtmlGenericControl

        target = CType(sender,System.Web.UI.HtmlControls.HtmlGenericControl)
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        target.Visible = CType(IIf(Eval("ProvideAccessReason") = "True", "True", "False"),Boolean)
    End Sub

    '''<summary>
    '''__BuildControl__control214 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control214() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                                ")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 66666, 82, true)
        Return __ctrl
    End Function

End Class
End Namespace
