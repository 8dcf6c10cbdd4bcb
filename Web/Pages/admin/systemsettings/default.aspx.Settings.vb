Imports Telerik.Web.UI
Imports System.Web.UI.WebControls

''' <summary>The part of the System Settings screen (part 021) that its code-behind lacks: loading the settings into the form, saving them, the logos.</summary>
Partial Public Class admin_systemsettings_default
    Implements System.Web.SessionState.IRequiresSessionState

    ''' <summary>The [SystemSettings] columns on the form, each shown by the control of the same ID, or by the one named after "=".</summary>
    Private Shared ReadOnly SettingControls As String() = {"PageTitle", "DialogTitle", "NavigationMenuType", "CultureInfo=LocaleComboBox", "InactivityTimeout", "DisableGuidedTour",
        "CustomLogoFileName=HiddenTitleLogoFileName", "DialogLogoFileName=HiddenDialogLogoFileName", "MobileLogoFileName=HiddenMobileLogoFileName", "BaseColor=BasePalettePreview",
        "BackgroundColor=BackgroundPalettePreview", "AuthenticationOption", "DeniedIPAuthOption", "MobileAuthenticationOption", "FormsBasedAuthentication", "BruteForceAttempts",
        "ADAnonymousEnabled", "AllowADActions", "MailServer", "MailServerPort", "FromEmailAddress", "UseMailboxtoSend", "MB_Password=Password", "DefaultPasswordGenerator",
        "PreventPersonalGenerator", "PreventGeneratorChange", "APR_Shared_Enabled", "ExportSharedPasswordLists", "PasswordGeneratorAPIKey"}

    ''' <summary>Loads the stored system settings into the form.</summary>
    Sub PopulateFields()
        Dim Settings As DataRow = Passwordstate.Database.Query("SELECT * FROM [SystemSettings]").Rows(0)
        For Each Setting As String In SettingControls
            Dim Value As String = "" & Settings(Setting.Split("="c)(0)).ToString()
            Dim Field As Control = FindControl(Setting.Split("="c).Last())
            If TypeOf Field Is TextBox Then
                CType(Field, TextBox).Text = Value
            ElseIf TypeOf Field Is RadComboBox Then
                CType(Field, RadComboBox).SelectedValue = Value
            ElseIf TypeOf Field Is RadColorPicker Then
                CType(Field, RadColorPicker).SelectedColor = Drawing.ColorTranslator.FromHtml(Value)
            ElseIf CType(Field, ListControl).Items.FindByValue(Value) IsNot Nothing Then
                CType(Field, ListControl).SelectedValue = Value
            End If
        Next
        Password.Attributes("value") = Password.Text
        UseMailboxtoSend_SelectedIndexChanged(Nothing, Nothing)
        ShowLogos()
    End Sub

    ''' <summary>The value of a setting's control as it is stored ("True"/"False" as flags, colours as #RRGGBB).</summary>
    Private Function FieldValue(Field As Control) As Object
        If TypeOf Field Is TextBox Then Return CType(Field, TextBox).Text
        If TypeOf Field Is RadComboBox Then Return CType(Field, RadComboBox).SelectedValue
        If TypeOf Field Is RadColorPicker Then
            Dim Color As Drawing.Color = CType(Field, RadColorPicker).SelectedColor
            Return If(Color.IsEmpty, "", String.Format("#{0:X2}{1:X2}{2:X2}", Color.R, Color.G, Color.B))
        End If
        Dim Value As String = CType(Field, ListControl).SelectedValue
        If Value = "True" OrElse Value = "False" Then Return CBool(Value)
        Return Value
    End Function

    Protected Sub SaveButton_Click(sender As Object, e As EventArgs) Handles SaveButton.Click, SaveCloseButton.Click
        If Not Page.IsValid Then Exit Sub
        Dim Settings As New Dictionary(Of String, Object)
        For Each Setting As String In SettingControls
            Settings(Setting.Split("="c)(0)) = FieldValue(FindControl(Setting.Split("="c).Last()))
        Next
        Passwordstate.SystemSetting.UpdateSystemSettings(Settings)
        Passwordstate.SystemSetting.QuerySystemSettings()
        Passwordstate.Audit.AddAuditing("System Settings Updated", Session("FirstName") & " " & Session("Surname") & " (" & Session("UserID") & ") updated the System Settings.", 0, 0)
        If sender Is SaveCloseButton Then
            Response.Redirect("/admin/default.aspx", True)
        Else
            ScriptManager.RegisterStartupScript(Me, Me.GetType(), "runJavaScript", "displayPopupMessage('System Settings Successfully Saved.');", True)
        End If
    End Sub

    ''' <summary>Back to the default logos (saved with the settings).</summary>
    Protected Sub RestoreLogoButton_Click(sender As Object, e As EventArgs) Handles RestoreLogoButton.Click
        HiddenTitleLogoFileName.Text = ""
        HiddenDialogLogoFileName.Text = ""
        HiddenMobileLogoFileName.Text = ""
        ShowLogos()
    End Sub

    ''' <summary>An uploaded logo is kept in /images/logos: AsyncUpload1 holds the title logo, AsyncUpload2 the dialog logo (saved with the settings).</summary>
    Protected Sub AsyncUpload_FileUploaded(sender As Object, e As FileUploadedEventArgs) Handles AsyncUpload1.FileUploaded, AsyncUpload2.FileUploaded
        IO.Directory.CreateDirectory(Server.MapPath("~/images/logos"))
        e.File.SaveAs(Server.MapPath("~/images/logos/" & e.File.GetName()))
        If sender Is AsyncUpload1 Then HiddenTitleLogoFileName.Text = e.File.GetName() Else HiddenDialogLogoFileName.Text = e.File.GetName()
        ShowLogos()
    End Sub

    Private Sub ShowLogos()
        PasswordstateLogo.Attributes("src") = If(HiddenTitleLogoFileName.Text <> "", "/images/logos/" & HiddenTitleLogoFileName.Text, "/images/logos/passwordstate_logo.png")
        DialogLogo.Attributes("src") = If(HiddenDialogLogoFileName.Text <> "", "/images/logos/" & HiddenDialogLogoFileName.Text, "/images/logos/dialog_logo.png")
        MobileLogo.Attributes("src") = If(HiddenMobileLogoFileName.Text <> "", "/mobile/images/" & HiddenMobileLogoFileName.Text, "/mobile/images/mobilelogo.png")
    End Sub

    Protected Sub PreventPersonalGenerator_SelectedIndexChanged(sender As Object, e As EventArgs) Handles PreventPersonalGenerator.SelectedIndexChanged
        QueryPasswordGenerators(False)
    End Sub

    Protected Sub UseMailboxtoSend_SelectedIndexChanged(sender As Object, e As EventArgs) Handles UseMailboxtoSend.SelectedIndexChanged
        MailboxSettings.Style("display") = If(UseMailboxtoSend.SelectedValue = "True", "block", "none")
    End Sub

End Class
