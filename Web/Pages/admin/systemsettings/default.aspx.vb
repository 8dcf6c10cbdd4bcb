' Drives an admin settings page built from Telerik controls. On the first request it checks the
' session's role flag, fills the password-generator and locale lists, and then reshapes the
' authentication combo boxes to suit the session's authentication mode. Because those lists are
' changed by looking items up by their display text, the rename block and the later enable/disable
' block each depend on which of them has already run. A query-string value can preselect a tab
' together with its page view, and a passive-node session flag turns off saving and uploads. On
' postbacks it only restores the mailbox panel, the password field value and the three logo image
' sources from the posted selection and hidden fields.
Imports System.Web
Imports System.Web.UI
Imports Telerik.Web.UI
Imports System.Data.SqlClient

Partial Public Class admin_systemsettings_default
    Inherits Page

    ''' <summary>
    ''' The control fields are bound to the markup by ID. Page_Load finds page views with
    ''' FindPageViewByID using strings such as "PasswordResetPage" and "APIKeyPage", so renaming one
    ''' of these controls also means changing that string.
    ''' </summary>
    Protected WithEvents litHead As Global.System.Web.UI.WebControls.Literal
    Protected WithEvents RadTabStrip1 As Global.Telerik.Web.UI.RadTabStrip
    Protected WithEvents DeniedIPAuthOption As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents APIKeyPage As Global.Telerik.Web.UI.RadPageView
    Protected WithEvents AuthenticationOption As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents PasswordstateLogo As Global.System.Web.UI.HtmlControls.HtmlImage
    Protected WithEvents LogoBaseColorDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents RestoreLogoButton As Global.Telerik.Web.UI.RadButton
    Protected WithEvents AsyncUpload1 As Global.Telerik.Web.UI.RadAsyncUpload
    Protected WithEvents DialogLogo As Global.System.Web.UI.HtmlControls.HtmlImage
    Protected WithEvents AsyncUpload2 As Global.Telerik.Web.UI.RadAsyncUpload
    Protected WithEvents MobileLogo As Global.System.Web.UI.HtmlControls.HtmlImage
    Protected WithEvents BasePalettePreview As Global.Telerik.Web.UI.RadColorPicker
    Protected WithEvents BackgroundPalettePreview As Global.Telerik.Web.UI.RadColorPicker
    Protected WithEvents UseMailboxtoSend As Global.System.Web.UI.WebControls.RadioButtonList
    Protected WithEvents Password As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents MailboxSettings As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents FolderOptionsPage As Global.Telerik.Web.UI.RadPageView
    Protected WithEvents HostsPage As Global.Telerik.Web.UI.RadPageView
    Protected WithEvents LocaleComboBox As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents MobileAuthenticationOption As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents PasswordListOptionsPage As Global.Telerik.Web.UI.RadPageView
    Protected WithEvents PreventPersonalGenerator As Global.System.Web.UI.WebControls.RadioButtonList
    Protected WithEvents DefaultPasswordGenerator As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents PasswordResetPage As Global.Telerik.Web.UI.RadPageView
    Protected WithEvents RadMultiPage1 As Global.Telerik.Web.UI.RadMultiPage
    Protected WithEvents SaveButton As Global.System.Web.UI.WebControls.LinkButton
    Protected WithEvents SaveCloseButton As Global.System.Web.UI.WebControls.LinkButton
    ''' <summary>
    ''' These three hidden text boxes carry the chosen logo file names across postbacks. An empty
    ''' value means the page falls back to the built-in default image for that slot.
    ''' </summary>
    Protected WithEvents HiddenTitleLogoFileName As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents HiddenDialogLogoFileName As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents HiddenMobileLogoFileName As Global.System.Web.UI.WebControls.TextBox

    ''' <summary>
    ''' All setup runs inside the Not IsPostBack branch. Postbacks only take the Else branch, which
    ''' re-applies the display state that depends on the posted mailbox choice and the hidden logo
    ''' names.
    ''' </summary>
    Protected Sub Page_Load(sender As Object, e As EventArgs)

        If Not Page.IsPostBack Then

            ' The session status check and the head styling run before the role check, so they
            ' happen even for a user who is then redirected away.
            Passwordstate.Common.QuerySessionStatus(Page.Request.Url.AbsolutePath)
            litHead.Text = Environment.NewLine + Passwordstate.Common.ReturnCSSStyling()

            ' Access needs either the system-settings role flag in session or the emergency-access
            ' user ID. With endResponse set to True, the redirect ends the request, so none of the
            ' list population below runs for a refused user.
            If Session("Role_SystemSettings") = False And HttpContext.Current.Session("UserID") <> "Passwordstate\EmergencyAccess" Then
                Response.Redirect("/error/nonsecurityadmin.aspx", True)
            End If

            ' True makes the generator list read the personal-generator flag from Session instead
            ' of the PreventPersonalGenerator radio list. On first load that radio list holds no
            ' posted selection yet.
            QueryPasswordGenerators(True)

            ' Populated only on first load. PopulateLocaleCombobox never clears the list, so
            ' calling it on a postback would add every culture a second time.
            PopulateLocaleCombobox()
            PopulateFields()

            ' Manipulate the lists of Authentication options, if the system is setup to use Forms Based Authentication as well as something else like SafeNet or RADIUS, we don't 
            ' support someting to be used as an MFA provider over Forms Based Authentication, as it just isn't possible/practicle in our code to support this scenario
            ' What we will do in this case is just rename the items in the list
            If HttpContext.Current.Session("FormsBasedAuthentication") = True Then

                ' FindItemByText needs the exact current text. If an item is missing, it returns
                ' Nothing and setting .Text or .Visible throws. The renames also change the text
                ' that any later lookup must use, which is why the AD-anonymous block below is
                ' guarded so that it only runs when this block did not.
                AuthenticationOption.Items.FindItemByText("Passthrough AD Authentication").Text = "Only Forms Based Authentication"

                AuthenticationOption.Items.FindItemByText("Google Authenticator").Text = "Forms and Google Authenticator"
                AuthenticationOption.Items.FindItemByText("RSA SecurID Authentication").Text = "Forms and RSA SecurID Authentication"
                AuthenticationOption.Items.FindItemByText("ScramblePad Authentication").Text = "Forms and ScramblePad Authentication"
                AuthenticationOption.Items.FindItemByText("Email Temporary Pin Code").Text = "Forms and Email Temporary Pin Code"
                AuthenticationOption.Items.FindItemByText("AuthAnvil Authentication").Text = "Forms and AuthAnvil Authentication"
                AuthenticationOption.Items.FindItemByText("Duo Push Authentication").Text = "Forms and Duo Push Authentication"
                AuthenticationOption.Items.FindItemByText("SafeNet Authentication").Text = "Forms and SafeNet Authentication"
                AuthenticationOption.Items.FindItemByText("One-Time Password").Text = "Forms and One-Time Password"
                AuthenticationOption.Items.FindItemByText("RADIUS Authentication").Text = "Forms and RADIUS Authentication"
                AuthenticationOption.Items.FindItemByText("Manual AD Authentication").Visible = False
                AuthenticationOption.Items.FindItemByText("Manual AD and Google Authenticator").Visible = False
                AuthenticationOption.Items.FindItemByText("Manual AD and RSA SecurID Authentication").Visible = False
                AuthenticationOption.Items.FindItemByText("Manual AD and ScramblePad Authentication").Visible = False
                AuthenticationOption.Items.FindItemByText("Manual AD and Email Temporary Pin Code").Visible = False
                AuthenticationOption.Items.FindItemByText("Manual AD and AuthAnvil Authentication").Visible = False
                AuthenticationOption.Items.FindItemByText("Manual AD and Duo Push Authentication").Visible = False
                AuthenticationOption.Items.FindItemByText("Manual AD and SafeNet Authentication").Visible = False
                AuthenticationOption.Items.FindItemByText("Manual AD and One-Time Password").Visible = False
                AuthenticationOption.Items.FindItemByText("Manual AD and RADIUS Authentication").Visible = False
                AuthenticationOption.Items.FindItemByText("Separate Password").Visible = False

                ' In forms mode, the Active Directory option for mobile is hidden, and so is the
                ' whole Active Directory Options tab.
                MobileAuthenticationOption.Items.FindItemByText("Active Directory Authentication").Visible = False

                RadTabStrip1.FindTabByText("Active Directory Options").Visible = False

                ' The denied-IP list gets the same renames and hidden items as the main list, so
                ' both choosers offer the same choices in forms mode.
                DeniedIPAuthOption.Items.FindItemByText("Google Authenticator").Text = "Forms and Google Authenticator"
                DeniedIPAuthOption.Items.FindItemByText("RSA SecurID Authentication").Text = "Forms and RSA SecurID Authentication"
                DeniedIPAuthOption.Items.FindItemByText("ScramblePad Authentication").Text = "Forms and ScramblePad Authentication"
                DeniedIPAuthOption.Items.FindItemByText("Email Temporary Pin Code").Text = "Forms and Email Temporary Pin Code"
                DeniedIPAuthOption.Items.FindItemByText("AuthAnvil Authentication").Text = "Forms and AuthAnvil Authentication"
                DeniedIPAuthOption.Items.FindItemByText("Duo Push Authentication").Text = "Forms and Duo Push Authentication"
                DeniedIPAuthOption.Items.FindItemByText("SafeNet Authentication").Text = "Forms and SafeNet Authentication"
                DeniedIPAuthOption.Items.FindItemByText("One-Time Password").Text = "Forms and One-Time Password"
                DeniedIPAuthOption.Items.FindItemByText("RADIUS Authentication").Text = "Forms and RADIUS Authentication"
                DeniedIPAuthOption.Items.FindItemByText("Manual AD Authentication").Visible = False
                DeniedIPAuthOption.Items.FindItemByText("Manual AD and Google Authenticator").Visible = False
                DeniedIPAuthOption.Items.FindItemByText("Manual AD and RSA SecurID Authentication").Visible = False
                DeniedIPAuthOption.Items.FindItemByText("Manual AD and ScramblePad Authentication").Visible = False
                DeniedIPAuthOption.Items.FindItemByText("Manual AD and Email Temporary Pin Code").Visible = False
                DeniedIPAuthOption.Items.FindItemByText("Manual AD and AuthAnvil Authentication").Visible = False
                DeniedIPAuthOption.Items.FindItemByText("Manual AD and Duo Push Authentication").Visible = False
                DeniedIPAuthOption.Items.FindItemByText("Manual AD and SafeNet Authentication").Visible = False
                DeniedIPAuthOption.Items.FindItemByText("Manual AD and One-Time Password").Visible = False
                DeniedIPAuthOption.Items.FindItemByText("Manual AD and RADIUS Authentication").Visible = False
                DeniedIPAuthOption.Items.FindItemByText("Separate Password").Visible = False

            End If

            ' Maybe the user has clicked on a link elsewhere to get to this page, and a URL Parameter will indicate which tab and page to drop the user onto
            If Request.QueryString("SelectedTab") = "Password Reset Options" Then
                ' The tab is located by its caption and the page view by its control ID. Both must
                ' be selected, or the tab strip and the multipage would show different sections.
                ' For example, ?SelectedTab=API Keys selects the "API Keys" tab and APIKeyPage.
                RadTabStrip1.FindTabByText("Password Reset Options").Selected = True
                RadMultiPage1.FindPageViewByID("PasswordResetPage").Selected = True
            End If

            ' Several query values lead to the same tab. Both the drag-and-drop value and the two
            ' Passwords Home list values land on Password List Options.
            If Request.QueryString("SelectedTab") = "Drag and Drop Password Lists in Navigation Tree" Then
                RadTabStrip1.FindTabByText("Password List Options").Selected = True
                RadMultiPage1.FindPageViewByID("PasswordListOptionsPage").Selected = True
            End If

            If Request.QueryString("SelectedTab") = "API Keys" Then
                RadTabStrip1.FindTabByText("API Keys").Selected = True
                RadMultiPage1.FindPageViewByID("APIKeyPage").Selected = True
            End If

            ' VB's Or evaluates both comparisons. That does no harm here, because each side only
            ' reads the query string.
            If Request.QueryString("SelectedTab") = "Create Shared Password Lists in Passwords Home" Or Request.QueryString("SelectedTab") = "Create Private Password Lists in Passwords Home" Then
                RadTabStrip1.FindTabByText("Password List Options").Selected = True
                RadMultiPage1.FindPageViewByID("PasswordListOptionsPage").Selected = True
            End If

            If Request.QueryString("SelectedTab") = "Create Folders in Passwords Home" Then
                RadTabStrip1.FindTabByText("Folder Options").Selected = True
                RadMultiPage1.FindPageViewByID("FolderOptionsPage").Selected = True
            End If

            If Request.QueryString("SelectedTab") = "Host Permissions" Then
                RadTabStrip1.FindTabByText("Hosts").Selected = True
                RadMultiPage1.FindPageViewByID("HostsPage").Selected = True
            End If

            ' If AD Anonymous Connectivity set, disable the options that won't work
            If Session("ADAnonymousEnabled") = True And HttpContext.Current.Session("FormsBasedAuthentication") <> True Then

                ' This block runs only when forms authentication is off, so the items still have
                ' their original captions. Passthrough and the plain MFA items are disabled, and
                ' the "Manual AD" variants are enabled in their place.
                AuthenticationOption.Items.FindItemByText("Passthrough AD Authentication").Enabled = False
                AuthenticationOption.Items.FindItemByText("Google Authenticator").Enabled = False
                AuthenticationOption.Items.FindItemByText("RSA SecurID Authentication").Enabled = False
                AuthenticationOption.Items.FindItemByText("ScramblePad Authentication").Enabled = False
                AuthenticationOption.Items.FindItemByText("Email Temporary Pin Code").Enabled = False
                AuthenticationOption.Items.FindItemByText("AuthAnvil Authentication").Enabled = False
                AuthenticationOption.Items.FindItemByText("Duo Push Authentication").Enabled = False
                AuthenticationOption.Items.FindItemByText("SafeNet Authentication").Enabled = False
                AuthenticationOption.Items.FindItemByText("One-Time Password").Enabled = False
                AuthenticationOption.Items.FindItemByText("RADIUS Authentication").Enabled = False

                AuthenticationOption.Items.FindItemByText("Manual AD Authentication").Enabled = True
                AuthenticationOption.Items.FindItemByText("Manual AD and Google Authenticator").Enabled = True
                AuthenticationOption.Items.FindItemByText("Manual AD and RSA SecurID Authentication").Enabled = True
                AuthenticationOption.Items.FindItemByText("Manual AD and ScramblePad Authentication").Enabled = True
                AuthenticationOption.Items.FindItemByText("Manual AD and Email Temporary Pin Code").Enabled = True
                AuthenticationOption.Items.FindItemByText("Manual AD and AuthAnvil Authentication").Enabled = True
                AuthenticationOption.Items.FindItemByText("Manual AD and Duo Push Authentication").Enabled = True
                AuthenticationOption.Items.FindItemByText("Manual AD and SafeNet Authentication").Enabled = True
                AuthenticationOption.Items.FindItemByText("Manual AD and One-Time Password").Enabled = True
                ' The Separate Password item is disabled in both lists under anonymous AD
                ' connectivity.
                AuthenticationOption.Items.FindItemByText("Separate Password").Enabled = False

                ' The denied-IP list has no Passthrough item lookup here. Only its MFA items and
                ' Manual AD variants are toggled.
                DeniedIPAuthOption.Items.FindItemByText("Google Authenticator").Enabled = False
                DeniedIPAuthOption.Items.FindItemByText("RSA SecurID Authentication").Enabled = False
                DeniedIPAuthOption.Items.FindItemByText("ScramblePad Authentication").Enabled = False
                DeniedIPAuthOption.Items.FindItemByText("Email Temporary Pin Code").Enabled = False
                DeniedIPAuthOption.Items.FindItemByText("AuthAnvil Authentication").Enabled = False
                DeniedIPAuthOption.Items.FindItemByText("Duo Push Authentication").Enabled = False
                DeniedIPAuthOption.Items.FindItemByText("SafeNet Authentication").Enabled = False
                DeniedIPAuthOption.Items.FindItemByText("One-Time Password").Enabled = False
                DeniedIPAuthOption.Items.FindItemByText("RADIUS Authentication").Enabled = False

                DeniedIPAuthOption.Items.FindItemByText("Manual AD Authentication").Enabled = True
                DeniedIPAuthOption.Items.FindItemByText("Manual AD and Google Authenticator").Enabled = True
                DeniedIPAuthOption.Items.FindItemByText("Manual AD and RSA SecurID Authentication").Enabled = True
                DeniedIPAuthOption.Items.FindItemByText("Manual AD and ScramblePad Authentication").Enabled = True
                DeniedIPAuthOption.Items.FindItemByText("Manual AD and Email Temporary Pin Code").Enabled = True
                DeniedIPAuthOption.Items.FindItemByText("Manual AD and AuthAnvil Authentication").Enabled = True
                DeniedIPAuthOption.Items.FindItemByText("Manual AD and Duo Push Authentication").Enabled = True
                DeniedIPAuthOption.Items.FindItemByText("Manual AD and SafeNet Authentication").Enabled = True
                DeniedIPAuthOption.Items.FindItemByText("Manual AD and One-Time Password").Enabled = True
                DeniedIPAuthOption.Items.FindItemByText("Separate Password").Enabled = False

            End If

            ' Main Logo - phase 1
            LogoBaseColorDiv.Style.Add("background-color", CStr(Session("BaseColor")))
            ' The same session string serves as a CSS background color and as a picker color. It
            ' must be text that ColorTranslator.FromHtml can parse, such as "#3366CC" or a named
            ' color, otherwise this line throws.
            BasePalettePreview.SelectedColor = Drawing.ColorTranslator.FromHtml(CStr(Session("BaseColor")))
            BackgroundPalettePreview.SelectedColor = Drawing.ColorTranslator.FromHtml(CStr(Session("BackgroundColor")))

            ' Passive Server - disable all controls if this instance of Passwordstate is in Passive mode
            If Session("PassiveNode") = True Then

                ' OnClientClick is cleared as well as setting Enabled to False, so no client-side
                ' script on these links runs. The disabled CSS class changes their look.
                SaveButton.Enabled = False
                SaveButton.OnClientClick = Nothing
                SaveButton.CssClass = "stLink2_Disabled"

                SaveCloseButton.Enabled = False
                SaveCloseButton.OnClientClick = Nothing
                SaveCloseButton.CssClass = "stLink2_Disabled"

                ' In passive mode the logo restore button and both upload controls are also turned
                ' off, so logos cannot be changed either.
                RestoreLogoButton.Enabled = False
                AsyncUpload1.Enabled = False
                AsyncUpload2.Enabled = False

            End If

        Else

            ' The mailbox panel is shown again whenever the posted choice is "True". The password
            ' box gets its value attribute from Session("MB_Password") so that the field is
            ' rendered with the stored value after the round trip.
            If CStr(UseMailboxtoSend.SelectedValue) = "True" Then
                MailboxSettings.Style("Display") = "block"
                Password.Attributes.Add("value", CStr(Session("MB_Password")))
            End If

            If HiddenTitleLogoFileName.Text <> "" Then
                ' An uploaded title logo name is joined to the logos folder. For example,
                ' "corp.png" gives /images/logos/corp.png. An empty name restores the default
                ' title logo.
                PasswordstateLogo.Attributes("src") = "/images/logos/" + HiddenTitleLogoFileName.Text
            Else
                PasswordstateLogo.Attributes("src") = "/images/logos/passwordstate_logo.png"
            End If

            If HiddenDialogLogoFileName.Text <> "" Then
                ' The dialog logo follows the same rule, using the same folder but its own default
                ' file.
                DialogLogo.Attributes("src") = "/images/logos/" + HiddenDialogLogoFileName.Text
            Else
                DialogLogo.Attributes("src") = "/images/logos/dialog_logo.png"
            End If

            If HiddenMobileLogoFileName.Text <> "" Then
                ' Mobile logos live under /mobile/images rather than /images/logos. The default is
                ' mobilelogo.png.
                MobileLogo.Attributes("src") = "/mobile/images/" + HiddenMobileLogoFileName.Text
            Else
                MobileLogo.Attributes("src") = "/mobile/images/mobilelogo.png"
            End If

        End If

    End Sub


    ''' <summary>
    ''' Rebuilds DefaultPasswordGenerator from scratch. UseSessionVariable picks where the
    ''' prevent-personal flag comes from: the session on first load, or the PreventPersonalGenerator
    ''' radio list otherwise. When personal generators are allowed, an item with value "0" is added
    ''' first, ahead of the stored generators.
    ''' </summary>
    Sub QueryPasswordGenerators(UseSessionVariable As Boolean)

        Dim dt As DataTable = New DataTable
        Dim rowCount As Integer = 0
        ' Clearing first means a repeated call replaces the items instead of adding to them.
        DefaultPasswordGenerator.Items.Clear()

        dt = Passwordstate.PasswordGenerator.QueryPasswordGenerators(New String() {""})

        If UseSessionVariable = False Then
            ' The flag is compared as the string "False". Any other value, including no selection,
            ' leaves out the personal-generator item.
            If PreventPersonalGenerator.SelectedValue = "False" Then
                Dim passwordGenItem4 As RadComboBoxItem = New RadComboBoxItem()
                passwordGenItem4.Text = "My Personal Generator Options"
                passwordGenItem4.Value = "0"
                DefaultPasswordGenerator.Items.Add(passwordGenItem4)
            End If
        Else
            If Session("PreventPersonalGenerator") = "False" Then
                Dim passwordGenItem4 As RadComboBoxItem = New RadComboBoxItem()
                passwordGenItem4.Text = "My Personal Generator Options"
                passwordGenItem4.Value = "0"
                DefaultPasswordGenerator.Items.Add(passwordGenItem4)
            End If
        End If

        ' An empty result is treated as a missing record. The page path and this method's name are
        ' stored in Session("FunctionCall"), then the user is sent to the record-not-found page.
        If dt.Rows.Count = 0 Then
            HttpContext.Current.Session("FunctionCall") = "Page = " + Page.Request.Url.AbsolutePath + ", Method = " + System.Reflection.MethodInfo.GetCurrentMethod().Name().ToString()
            ' With endResponse False the redirect does not stop execution, so the method still
            ' reaches dt.Dispose below.
            Response.Redirect("/error/recordnotfound.aspx", False)
        Else

            For Each row As DataRow In dt.Rows

                ' Each row becomes one item, with GeneratorName as the text and
                ' PasswordGeneratorID as the value. CStr on the ID and on the description throws
                ' if either column holds DBNull.
                Dim passwordGenItem As RadComboBoxItem = New RadComboBoxItem(row("GeneratorName").ToString(), CStr(row("PasswordGeneratorID")))
                passwordGenItem.ToolTip = CStr(row("GeneratorDescription"))
                DefaultPasswordGenerator.Items.Add(passwordGenItem)
                System.Math.Max(System.Threading.Interlocked.Increment(rowCount), rowCount - 1)
                rowCount += 1
            Next

        End If

        dt.Dispose()

    End Sub

    ''' <summary>
    ''' Fills the locale chooser with every culture that is specific or is an installed Win32
    ''' culture. Each item shows the culture's display name and short date pattern and stores its
    ''' culture name. For example, en-US might appear as "English (United States) - M/d/yyyy" with
    ''' the value "en-US".
    ''' </summary>
    Sub PopulateLocaleCombobox()

        Dim rowCount As Integer = 0
        Dim _cultures As System.Globalization.CultureInfo() = System.Globalization.CultureInfo.GetCultures(System.Globalization.CultureTypes.SpecificCultures Or System.Globalization.CultureTypes.InstalledWin32Cultures)

        For Each _cultureInfo In _cultures

            Dim item As New RadComboBoxItem()
            item.Text = _cultureInfo.DisplayName + " - " + _cultureInfo.DateTimeFormat.ShortDatePattern
            item.Value = _cultureInfo.Name
            ' Inserting at rowCount, which tracks the number of items added so far, places each
            ' culture after the ones already inserted. The list is not cleared first.
            LocaleComboBox.Items.Insert(rowCount, item)
            rowCount = rowCount + 1
        Next

        ' The final sort fixes the displayed order, whatever order GetCultures returns.
        LocaleComboBox.Items.Sort()

    End Sub

End Class
