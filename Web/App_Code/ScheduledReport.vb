Namespace Passwordstate

    Public Class ScheduledReport

        ''' <summary>Stores a scheduled report of the signed-in user: each key is a [ScheduledReports] column (named by the calling code). Returns its ID.</summary>
        Public Shared Function AddScheduledReport(Report As Dictionary(Of String, Object)) As Integer
            Report("UserID") = HttpContext.Current.Session("UserID")
            ' The first run: the one-time date, else the first moment at or after now that the schedule names ("" = none).
            Dim Time As TimeSpan = TimeSpan.Parse(Report("ReportTime")), Interval As String = Report("Interval"), DayOfMonth As String = Report("DayOfMonth")
            Dim FirstRun As DateTime = If(Interval = "OneTime", DateTime.Parse(If(Report("ReportDate") <> "", Report("ReportDate"), Today.ToString("yyyy-MM-dd")) & " " & Report("ReportTime")),
                Enumerable.Range(0, 366).Select(Function(d) Today.AddDays(d) + Time).FirstOrDefault(Function(t) t >= Now AndAlso (Interval = "Daily" OrElse
                    Interval = "Weekly" AndAlso CStr(Report("DaysOfWeek")).Split(","c).Contains(t.DayOfWeek.ToString()) OrElse
                    Interval = "Monthly" AndAlso (DayOfMonth = t.Day.ToString() OrElse DayOfMonth = "Last" AndAlso t.AddDays(1).Day = 1))))
            Report("NextRunDate") = If(FirstRun = Nothing, "", FirstRun.ToString("yyyy-MM-dd HH:mm:ss"))
            Return Database.Scalar("INSERT INTO [ScheduledReports] (" & String.Join(", ", Report.Keys) & ") VALUES (" & String.Join(", ", Report.Keys.Select(Function(k) "?")) &
                                   "); SELECT last_insert_rowid()", Report.Values.ToArray())
        End Function

        ''' <summary>The password lists (not folders) a user has permissions on, directly or through a security group, to filter an auditing report by.</summary>
        Public Shared Function QueryReportPasswordLists(UserID As Object) As DataTable
            Return Database.Query("SELECT PasswordListID, PasswordList FROM [PasswordLists] WHERE IsFolder = 0 AND PasswordListID IN (SELECT PasswordListID FROM [Permissions] " &
                                  "WHERE UserID = ? OR SecurityGroupID IN (SELECT SecurityGroupID FROM [SecurityGroupsMembership] WHERE UserID = ?)) ORDER BY PasswordList", UserID, UserID)
        End Function

    End Class

End Namespace
