' Serves an admin reporting page where the user picks a report from a radio list and receives it
' as a CSV written straight to the response. On first load, Page_Load reads role flags from the
' session. It redirects users without the reporting role, except the emergency access account, and
' disables report choices whose role is missing. On a click, RunReportButton_Click repeats the
' reporting-role check and asks IsReportPermitted to re-check the chosen report against the same
' session flags. It then records an audit entry and streams the report. Report names are shared
' text keys between the list items, the role checks and both Select Case blocks, so they must
' match exactly.
Imports System.Net.Mail
Imports System.Data.SqlClient
Imports Telerik.Web.UI
Imports System.Web.UI.WebControls
Imports System.IO


Partial Class admin_reporting_default
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' All setup sits inside the first-request branch, so item disabling happens once per visit;
    ''' the click handler repeats the role checks on the server instead of relying on the disabled
    ''' items.
    ''' </summary>
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        If Page.IsPostBack = False Then

            Passwordstate.Common.QuerySessionStatus(Page.Request.Url.AbsolutePath)

            ' this is required in here, due to the PassworStateSkin.css file was not getting loaded by the .Net CSS file being loaded in from MasterPage file - don't know why??
            litHead.Text = System.Environment.NewLine + Passwordstate.Common.ReturnCSSStyling()

            ' The redirect needs both conditions: the reporting role is False and the user is not
            ' the emergency access account. That account therefore gets in without the role.
            ' Passing True to Redirect ends the request, so the item-disabling code below never
            ' runs for refused users.
            If Session("Role_Reporting") = False And HttpContext.Current.Session("UserID") <> "Passwordstate\EmergencyAccess" Then
                Response.Redirect("/error/nonsecurityadmin.aspx", True)
            End If

            ' Items are found by their display text, which must equal the markup labels exactly;
            ' otherwise FindByText returns Nothing and the Enabled assignment fails. RoleRequired
            ' is shown if any one of the four role checks below is False.
            If Session("Role_Auditing") = False Then
                CType(RadioButtonList1.Items.FindByText("Audit Records - General"), ListItem).Enabled = False
                CType(RadioButtonList1.Items.FindByText("Audit Records - Passwords"), ListItem).Enabled = False
                RoleRequired.Visible = True
            End If

            If Session("Role_PasswordLists") = False Then
                CType(RadioButtonList1.Items.FindByText("Password List Permissions"), ListItem).Enabled = False
                CType(RadioButtonList1.Items.FindByText("Password Last Updated Report"), ListItem).Enabled = False
                CType(RadioButtonList1.Items.FindByText("Password Reuse Report"), ListItem).Enabled = False
                CType(RadioButtonList1.Items.FindByText("Aged Password Report"), ListItem).Enabled = False
                CType(RadioButtonList1.Items.FindByText("Enumerated Password Permissions"), ListItem).Enabled = False
                CType(RadioButtonList1.Items.FindByText("Password Strength Compliance Report"), ListItem).Enabled = False
                RoleRequired.Visible = True
            End If

            If Session("Role_SecurityGroups") = False Then
                CType(RadioButtonList1.Items.FindByText("Security Group Membership"), ListItem).Enabled = False
                RoleRequired.Visible = True
            End If

            If Session("Role_UserAccounts") = False Then
                CType(RadioButtonList1.Items.FindByText("User Accounts"), ListItem).Enabled = False
                RoleRequired.Visible = True
            End If

        End If

    End Sub

    Protected Sub RunReportButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RunReportButton.Click

        ' The same gate as in Page_Load, repeated because a postback skips the first-load branch
        ' there.
        If Session("Role_Reporting") = False And HttpContext.Current.Session("UserID") <> "Passwordstate\EmergencyAccess" Then
            Response.Redirect("/error/nonsecurityadmin.aspx", True)
        End If

        ' The cases below match on SelectedValue while Page_Load finds items by text, so each
        ' item's value and text must both be the report name. If no item is selected, no case
        ' matches and nothing is exported.
        Dim _SelectedReport As String = RadioButtonList1.SelectedValue

        ' A refused report ends the handler silently, before the session flag, the audit entry or
        ' any output.
        If Not IsReportPermitted(_SelectedReport) Then
            Exit Sub
        End If

        Session("ReportRunning") = True ' telling the SessionExpiredMiddleware to ignore this post back, so we can Response.Output below

        ' Each case records the audit entry before exporting, so the audit is written even if the
        ' export then fails. The message is built as "FirstName Surname (UserID)" followed by a
        ' description of the report. CreateCSVfile writes to Response.Output, so the CSV replaces
        ' the page's normal output.
        Select Case _SelectedReport

            Case "Audit Records - General"
                Passwordstate.Audit.AddAuditing("Reporting", HttpContext.Current.Session("FirstName") & " " & HttpContext.Current.Session("Surname") & " (" & HttpContext.Current.Session("UserID") & ") exported General Audit Report to a csv file.", 0, 0)

                Passwordstate.Common.CreateCSVfile(False, Passwordstate.Audit.QueryAuditing_Admin_Reporting("General"), "G", "", "", "", "", "", "", "", "", "", "", Response.Output, True, New String() {""})

            Case "Audit Records - Passwords"
                Passwordstate.Audit.AddAuditing("Reporting", HttpContext.Current.Session("FirstName") & " " & HttpContext.Current.Session("Surname") & " (" & HttpContext.Current.Session("UserID") & ") exported Password & Password List Audit Report to a csv file.", 0, 0)

                Passwordstate.Common.CreateCSVfile(False, Passwordstate.Audit.QueryAuditing_Admin_Reporting("Passwords"), "G", "", "", "", "", "", "", "", "", "", "", Response.Output, True, New String() {""})

            Case "Password List Permissions"

                Passwordstate.Audit.AddAuditing("Reporting", HttpContext.Current.Session("FirstName") & " " & HttpContext.Current.Session("Surname") & " (" & HttpContext.Current.Session("UserID") & ") exported Password List Permissions Report to a csv file.", 0, 0)

                Passwordstate.Common.CreateCSVfile(False, Passwordstate.Password.ExportPermissionsReport("", False), "g", "", "", "", "", "", "", "", "", "", "", Response.Output, True, New String() {""})

            Case "Password Last Updated Report"

                Passwordstate.Audit.AddAuditing("Reporting", HttpContext.Current.Session("FirstName") & " " & HttpContext.Current.Session("Surname") & " (" & HttpContext.Current.Session("UserID") & ") exported Password Last Updated Report to a csv file.", 0, 0)

                Passwordstate.Common.CreateCSVfile(False, Passwordstate.Password.PasswordLastUpdatedReport_Admin(New String() {"", CStr(False)}), "g", "", "", "", "", "", "", "", "", "", "", Response.Output, True, New String() {""})

            Case "Password Reuse Report"

                Passwordstate.Audit.AddAuditing("Reporting", HttpContext.Current.Session("FirstName") & " " & HttpContext.Current.Session("Surname") & " (" & HttpContext.Current.Session("UserID") & ") exported Password Reuse Report to a csv file.", 0, 0)

                Passwordstate.Common.CreateCSVfile(False, Passwordstate.Password.PasswordReuseReport_Admin(New String() {"", CStr(False)}), "g", "", "", "", "", "", "", "", "", "", "", Response.Output, True, New String() {""})

            Case "Aged Password Report"

                Passwordstate.Audit.AddAuditing("Reporting", HttpContext.Current.Session("FirstName") & " " & HttpContext.Current.Session("Surname") & " (" & HttpContext.Current.Session("UserID") & ") exported Aged Password Report to a csv file.", 0, 0)

                Passwordstate.Common.CreateCSVfile(False, Passwordstate.Password.AgedPasswordReport_Admin(), "g", "", "", "", "", "", "", "", "", "", "", Response.Output, True, New String() {""})

            Case "Enumerated Password Permissions"

                Passwordstate.Audit.AddAuditing("Reporting", HttpContext.Current.Session("FirstName") & " " & HttpContext.Current.Session("Surname") & " (" & HttpContext.Current.Session("UserID") & ") exported Enumerated Password Permissions Report to a csv file.", 0, 0)

                ' This report uses its own export routine instead of CreateCSVfile. It passes the
                ' query-string value under key "0" through CInt, which raises an exception if that
                ' value is not numeric.
                Passwordstate.Password.ExportEnumeratedPasswordsPermissionsReport(CInt(Request.QueryString("0")))

            Case "Password Strength Compliance Report"

                Passwordstate.Audit.AddAuditing("Reporting", HttpContext.Current.Session("FirstName") & " " & HttpContext.Current.Session("Surname") & " (" & HttpContext.Current.Session("UserID") & ") exported Password Strength Compliance Report to a csv file.", 0, 0)

                ' This case alone passes a non-empty final array, naming the PasswordID and
                ' PasswordListID columns.
                Passwordstate.Common.CreateCSVfile(False, Passwordstate.Password.PasswordStrengthReport_Admin(New String() {""}), "d", "", "", "", "", "", "", "", "", "", "", Response.Output, True, New String() {"PasswordID", "PasswordListID"})

            ' IsReportPermitted has no case for this report, so only the reporting-role gate at
            ' the top of the handler applies to it.
            Case "Security Administrators"

                Passwordstate.Audit.AddAuditing("Reporting", HttpContext.Current.Session("FirstName") & " " & HttpContext.Current.Session("Surname") & " (" & HttpContext.Current.Session("UserID") & ") exported Security Administrators Report to a csv file.", 0, 0)

                Passwordstate.Common.CreateCSVfile(False, Passwordstate.SecurityAdmin.SecurityAdministratorsReport_Admin(), "d", "", "", "", "", "", "", "", "", "", "", Response.Output, True, New String() {""})

            Case "Security Group Membership"

                Passwordstate.Audit.AddAuditing("Reporting", HttpContext.Current.Session("FirstName") & " " & HttpContext.Current.Session("Surname") & " (" & HttpContext.Current.Session("UserID") & ") exported Security Group Membership Report to a csv file.", 0, 0)

                Passwordstate.Common.CreateCSVfile(False, Passwordstate.SecurityGroup.ExportSecurityGroupsMemberships_Admin(), "d", "", "", "", "", "", "", "", "", "", "", Response.Output, True, New String() {""})

            Case "User Accounts"

                Passwordstate.Audit.AddAuditing("Reporting", HttpContext.Current.Session("FirstName") & " " & HttpContext.Current.Session("Surname") & " (" & HttpContext.Current.Session("UserID") & ") exported all User Accounts Report to a csv file.", 0, 0)

                Passwordstate.Common.CreateCSVfile(False, Passwordstate.User.QueryUsersForExporting(New String() {""}), "g", "", "", "", "", "", "", "", "", "", "", Response.Output, True, New String() {""})

        End Select

    End Sub

    ''' <summary>
    ''' Maps each report name to the session role flag it needs and returns False only when that
    ''' flag is False. For example, "User Accounts" with Role_UserAccounts False returns False, and
    ''' the click handler exits before auditing. Names not listed, such as "Security
    ''' Administrators", fall through to True.
    ''' </summary>
    Private Function IsReportPermitted(ByVal report As String) As Boolean

        Select Case report
            Case "Audit Records - General", "Audit Records - Passwords"
                If Session("Role_Auditing") = False Then Return False
            Case "Password List Permissions", "Password Last Updated Report", "Password Reuse Report", "Aged Password Report", "Enumerated Password Permissions", "Password Strength Compliance Report"
                If Session("Role_PasswordLists") = False Then Return False
            Case "Security Group Membership"
                If Session("Role_SecurityGroups") = False Then Return False
            Case "User Accounts"
                If Session("Role_UserAccounts") = False Then Return False
        End Select

        ' Reaching here means the report needs no extra role or its role flag is not False.
        Return True

    End Function

End Class
