Namespace Passwordstate

    Public Class License

        ''' <summary>The days a site without a valid licence key runs as the full product before switching to the 5 user version.</summary>
        Private Const TrialDays As Integer = 30

        ''' <summary>
        ''' Checks the site's licence keys and puts the licence state into Session: TrialDaysLeft ("" when the trial is over),
        ''' SupportExpires (days, "" without annual maintenance), ExpiresOn and InvoiceRegistrationName. No key is held or
        ''' accepted (the key algorithm is not part of the application), so the site is unregistered: in its trial from the
        ''' install date, then the 5 user version, with no annual maintenance.
        ''' </summary>
        Public Shared Sub ValidateLicenseKeys()
            Dim Session As SessionState.HttpSessionState = HttpContext.Current.Session
            Dim InstallDate As Date = CDate(Database.Scalar("SELECT InstallDate FROM [SystemSettings]"))
            Dim DaysLeft As Integer = TrialDays - DateDiff(DateInterval.Day, InstallDate.Date, Now.Date)
            Session("TrialDaysLeft") = If(DaysLeft > 0, DaysLeft.ToString(), "")
            Session("SupportExpires") = ""
            Session("ExpiresOn") = ""
            Session("InvoiceRegistrationName") = ""
        End Sub

    End Class

End Namespace
