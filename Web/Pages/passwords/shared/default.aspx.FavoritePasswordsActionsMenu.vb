Option Strict On
Option Explicit On

Imports System.Globalization
Imports System.Web
Imports System.Web.UI
Imports Telerik.Web.UI

Namespace ASP
    Partial Public Class passwords_shared_default_aspx
        Inherits Global.passwords_shared_default

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlImage7() As System.Web.UI.WebControls.Image
            Dim __ctrl As System.Web.UI.WebControls.Image = New System.Web.UI.WebControls.Image()
            Me.Image7 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "Image7"
            __ctrl.ImageUrl = "~/images/black-favorite-16.png"
            __ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.Baseline
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "padding-left: 3px;")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 106105, 131, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control387() As LiteralControl
            Dim __ctrl As LiteralControl = New LiteralControl("&nbsp;Favorite Passwords" & vbCrLf & "                                                    </div>" & vbCrLf & "                                                </div>" & vbCrLf & vbCrLf & "                                                ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 106236, 192, True})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control388() As LiteralControl
            Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                                    ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 106485, 54, True})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control391() As LiteralControl
            Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                                                <div>You have no Passwords tagged as favorites.</div>" & vbCrLf & "                                                            ")
            __ctrl.TemplateControl = Me
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 107719, 181, True})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control390(ByVal __ctrl As Control)
            Dim __ctrl1 As LiteralControl = Me.__BuildControl__control391()
            Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            __parser.AddParsedSubObject(__ctrl1)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control395() As LiteralControl
            Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                                                        ")
            __ctrl.TemplateControl = Me
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 108354, 74, True})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control400() As RadMenuItem
            Dim __ctrl As RadMenuItem = New RadMenuItem()
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.FocusedCssClass = "BaseColor"
            __ctrl.Text = "Check-In Password"
            __ctrl.ImageUrl = "~/images/black-checkin-16.png"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 109586, 142, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control401() As RadMenuItem
            Dim __ctrl As RadMenuItem = New RadMenuItem()
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.FocusedCssClass = "BaseColor"
            __ctrl.Text = "Copy or Email Password Permalink"
            __ctrl.ImageUrl = "~/images/black-permalink-16.png"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 109818, 159, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control402() As RadMenuItem
            Dim __ctrl As RadMenuItem = New RadMenuItem()
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.FocusedCssClass = "BaseColor"
            __ctrl.Text = "Copy or Move to Different Password List"
            __ctrl.ImageUrl = "~/images/black-copy-16.png"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 110067, 161, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control403() As RadMenuItem
            Dim __ctrl As RadMenuItem = New RadMenuItem()
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.FocusedCssClass = "BaseColor"
            __ctrl.Text = "Delete"
            __ctrl.ImageUrl = "~/images/black-delete-16.png"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 110318, 130, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control404() As RadMenuItem
            Dim __ctrl As RadMenuItem = New RadMenuItem()
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.FocusedCssClass = "BaseColor"
            __ctrl.Text = "Expire Password Now"
            __ctrl.ImageUrl = "~/images/black-calendar-16.png"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 110538, 145, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control405() As RadMenuItem
            Dim __ctrl As RadMenuItem = New RadMenuItem()
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.FocusedCssClass = "BaseColor"
            __ctrl.Text = "Remote Session Launcher with these Credentials"
            __ctrl.ImageUrl = "~/images/black-launcher-16.png"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 110773, 172, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control406() As RadMenuItem
            Dim __ctrl As RadMenuItem = New RadMenuItem()
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.FocusedCssClass = "BaseColor"
            __ctrl.Text = "Send Self Destruct Message"
            __ctrl.ImageUrl = "~/images/black-self-destruct-16.png"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 111035, 157, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control407() As RadMenuItem
            Dim __ctrl As RadMenuItem = New RadMenuItem()
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.FocusedCssClass = "BaseColor"
            __ctrl.Text = "Toggle Favorite Status"
            __ctrl.ImageUrl = "~/images/black-favorite-16.png"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 111282, 148, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control408() As RadMenuItem
            Dim __ctrl As RadMenuItem = New RadMenuItem()
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.FocusedCssClass = "BaseColor"
            __ctrl.Text = "View & Compare History of Changes"
            __ctrl.ImageUrl = "~/images/black-history-16.png"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 111520, 158, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control409() As RadMenuItem
            Dim __ctrl As RadMenuItem = New RadMenuItem()
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.FocusedCssClass = "BaseColor"
            __ctrl.Text = "View Documents"
            __ctrl.ImageUrl = "~/images/black-view-document-16.png"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 111768, 145, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control410() As RadMenuItem
            Dim __ctrl As RadMenuItem = New RadMenuItem()
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.FocusedCssClass = "BaseColor"
            __ctrl.Text = "View Individual Password Permissions"
            __ctrl.ImageUrl = "~/images/black-user-accounts-16.png"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 112003, 167, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control411() As RadMenuItem
            Dim __ctrl As RadMenuItem = New RadMenuItem()
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.FocusedCssClass = "BaseColor"
            __ctrl.Text = "View Linked Passwords"
            __ctrl.ImageUrl = "~/images/black-link-16.png"
            __ctrl.Visible = False
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 112260, 159, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control412() As RadMenuItem
            Dim __ctrl As RadMenuItem = New RadMenuItem()
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.FocusedCssClass = "BaseColor"
            __ctrl.Text = "View Password Reset Dependencies"
            __ctrl.ImageUrl = "~/images/black-upgrade-16.png"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 112509, 157, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control413() As RadMenuItem
            Dim __ctrl As RadMenuItem = New RadMenuItem()
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.FocusedCssClass = "BaseColor"
            __ctrl.Text = "Unlink & Delete Password"
            __ctrl.ImageUrl = "~/images/black-unlink-16.png"
            __ctrl.Visible = False
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 112756, 164, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control414() As RadMenuItem
            Dim __ctrl As RadMenuItem = New RadMenuItem()
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.FocusedCssClass = "BaseColor"
            __ctrl.Text = "Unlink Password"
            __ctrl.ImageUrl = "~/images/black-unlink-16.png"
            __ctrl.Visible = False
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 113010, 155, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control399(ByVal __ctrl As RadMenuItemCollection)
            Dim __ctrl1 As RadMenuItem = Me.__BuildControl__control400()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As RadMenuItem = Me.__BuildControl__control401()
            __ctrl.Add(__ctrl2)
            Dim __ctrl3 As RadMenuItem = Me.__BuildControl__control402()
            __ctrl.Add(__ctrl3)
            Dim __ctrl4 As RadMenuItem = Me.__BuildControl__control403()
            __ctrl.Add(__ctrl4)
            Dim __ctrl5 As RadMenuItem = Me.__BuildControl__control404()
            __ctrl.Add(__ctrl5)
            Dim __ctrl6 As RadMenuItem = Me.__BuildControl__control405()
            __ctrl.Add(__ctrl6)
            Dim __ctrl7 As RadMenuItem = Me.__BuildControl__control406()
            __ctrl.Add(__ctrl7)
            Dim __ctrl8 As RadMenuItem = Me.__BuildControl__control407()
            __ctrl.Add(__ctrl8)
            Dim __ctrl9 As RadMenuItem = Me.__BuildControl__control408()
            __ctrl.Add(__ctrl9)
            Dim __ctrl10 As RadMenuItem = Me.__BuildControl__control409()
            __ctrl.Add(__ctrl10)
            Dim __ctrl11 As RadMenuItem = Me.__BuildControl__control410()
            __ctrl.Add(__ctrl11)
            Dim __ctrl12 As RadMenuItem = Me.__BuildControl__control411()
            __ctrl.Add(__ctrl12)
            Dim __ctrl13 As RadMenuItem = Me.__BuildControl__control412()
            __ctrl.Add(__ctrl13)
            Dim __ctrl14 As RadMenuItem = Me.__BuildControl__control413()
            __ctrl.Add(__ctrl14)
            Dim __ctrl15 As RadMenuItem = Me.__BuildControl__control414()
            __ctrl.Add(__ctrl15)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control398() As RadMenuItem
            Dim __ctrl As RadMenuItem = New RadMenuItem()
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.GroupSettings.OffsetY = 2
            __ctrl.GroupSettings.OffsetX = 1
            __ctrl.PostBack = False
            CType(__ctrl, IAttributeAccessor).SetAttribute("Style", "height: 18px; margin-top: -2px; cursor: pointer;")
            __ctrl.ImageUrl = "~/images/action3.png"
            __ctrl.HoveredImageUrl = "~/images/action3_hover.png"
            __ctrl.ExpandedImageUrl = "~/images/action3_expanded.png"
            __ctrl.Value = "RootMenu"
            Me.__BuildControl__control399(__ctrl.Items)
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 109113, 4250, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control397(ByVal __ctrl As RadMenuItemCollection)
            Dim __ctrl1 As RadMenuItem = Me.__BuildControl__control398()
            __ctrl.Add(__ctrl1)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control396() As RadMenu
            Dim __ctrl As RadMenu = New RadMenu()
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "FavoritePasswordsRadMenu"
            __ctrl.Skin = "Metro"
            __ctrl.DefaultGroupSettings.ExpandDirection = ExpandDirection.Down
            __ctrl.EnableScreenBoundaryDetection = False
            CType(__ctrl, IAttributeAccessor).SetAttribute("Style", "padding-left: 15px; z-index: 10;")
            __ctrl.OnClientItemClicking = "onGridMenuClicked"
            __ctrl.BorderColor = System.Drawing.Color.Transparent
            __ctrl.BackColor = System.Drawing.Color.Transparent
            __ctrl.ForeColor = System.Drawing.Color.Transparent
            __ctrl.ClickToOpen = True
            __ctrl.ExpandAnimation.Duration = 1
            __ctrl.CollapseAnimation.Duration = 1
            Me.__BuildControl__control397(__ctrl.Items)
            AddHandler __ctrl.ItemClick, AddressOf Me.FavoritePasswordsRadMenu_ItemClick
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 108428, 5113, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control415() As LiteralControl
            Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                                                    ")
            __ctrl.TemplateControl = Me
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 113541, 70, True})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control394(ByVal __ctrl As Control)
            Dim __ctrl1 As LiteralControl = Me.__BuildControl__control395()
            Dim __ctrl2 As RadMenu
            Dim __ctrl3 As LiteralControl
            Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            __parser.AddParsedSubObject(__ctrl1)
            __ctrl2 = Me.__BuildControl__control396()
            __parser.AddParsedSubObject(__ctrl2)
            __ctrl3 = Me.__BuildControl__control415()
            __parser.AddParsedSubObject(__ctrl3)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control393() As GridTemplateColumn
            Dim __ctrl As GridTemplateColumn = New GridTemplateColumn()
            __ctrl.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control394), Nothing)
            __ctrl.UniqueName = "ActionsColumn"
            __ctrl.HeaderText = "Actions"
            __ctrl.AllowFiltering = False
            __ctrl.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
            __ctrl.ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
            __ctrl.HeaderStyle.Width = New System.Web.UI.WebControls.Unit(60.0R, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.ItemStyle.Width = New System.Web.UI.WebControls.Unit(60.0R, System.Web.UI.WebControls.UnitType.Pixel)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control418() As LiteralControl
            Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                                                        ")
            __ctrl.TemplateControl = Me
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 114099, 74, True})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control419() As System.Web.UI.WebControls.Image
            Dim __ctrl As System.Web.UI.WebControls.Image = New System.Web.UI.WebControls.Image()
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "PasswordListImage"
            __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
            CType(__ctrl, IAttributeAccessor).SetAttribute("Style", "vertical-align: middle; padding-right: 8px; padding-left: 3px;")
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control419
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 114173, 603, False})
            Return __ctrl
        End Function

        Public Sub __DataBinding__control419(ByVal sender As Object, ByVal e As EventArgs)
            Dim Container As GridItem
            Dim dataBindingExpressionBuilderTarget As System.Web.UI.WebControls.Image = CType(sender, System.Web.UI.WebControls.Image)
            Container = CType(dataBindingExpressionBuilderTarget.BindingContainer, GridItem)
            dataBindingExpressionBuilderTarget.ImageUrl = Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "PL_ImageFileName").ToString()) <> "", "~/images/lookupimages/" & HttpUtility.HtmlEncode(Me.Eval("PL_ImageFileName").ToString()), "~/images/bullet_key.png"), CultureInfo.CurrentCulture)
            dataBindingExpressionBuilderTarget.ToolTip = Convert.ToString("Tree Path = " & ReturnFullTreePath(Me.Eval("TreePath").ToString(), Me.Eval("PasswordList").ToString()), CultureInfo.CurrentCulture)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control420() As LiteralControl
            Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "                                                                        ")
            __ctrl.TemplateControl = Me
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 114776, 76, True})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control422() As DataBoundLiteralControl
            Dim __ctrl As DataBoundLiteralControl = New DataBoundLiteralControl(1, 1)
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control422
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 115121, 43, False})
            Return __ctrl
        End Function

        Public Sub __DataBind__control422(ByVal sender As Object, ByVal e As EventArgs)
            Dim Container As GridItem
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            Container = CType(target.BindingContainer, GridItem)
            target.SetDataBoundString(0, Convert.ToString(HttpUtility.HtmlEncode(Me.Eval("Title")), CultureInfo.CurrentCulture))
        End Sub
    End Class
End Namespace
