Imports Telerik.Web.UI

Namespace Passwordstate

    Partial Public Class GridSetting

        ''' <summary>Applies the page size the signed-in user saved for this grid and screen resolution (0 = paging off).</summary>
        Public Shared Sub LoadGridSettings(GridName As String, ScreenResolution As Object, Grid As RadGrid)
            Dim PageSize As Object = Database.Scalar("SELECT PageSize FROM [GridSettings] WHERE UserID = ? AND GridName = ? AND ScreenResolution = ?",
                                                     HttpContext.Current.Session("UserID"), GridName, "" & ScreenResolution)
            If PageSize Is Nothing Then Exit Sub
            Grid.AllowPaging = PageSize > 0
            If PageSize > 0 Then Grid.PageSize = PageSize
        End Sub

        ''' <summary>Stores the signed-in user's page size for this grid and screen resolution (0 = paging off).</summary>
        Public Shared Sub SaveGridSettings(GridName As String, ScreenResolution As Object, Grid As RadGrid, PageSize As Object)
            Database.Execute("INSERT OR REPLACE INTO [GridSettings] (UserID, GridName, ScreenResolution, PageSize) VALUES (?, ?, ?, ?)",
                             HttpContext.Current.Session("UserID"), GridName, "" & ScreenResolution, CInt(PageSize))
        End Sub

    End Class

End Namespace
