Imports Telerik.Web.UI

Namespace Passwordstate

    Public Class GridSetting

        ''' <summary>Applies the signed-in user's saved page size (0 = no paging) of a grid at a screen resolution.</summary>
        Public Shared Sub LoadGridSettings(GridName As String, ScreenResolution As Object, Grid As RadGrid)
            Dim PageSize As Object = Database.Scalar("SELECT PageSize FROM [GridSettings] WHERE UserID = ? AND GridName = ? AND ScreenResolution = ?",
                                                     "" & HttpContext.Current.Session("UserID"), GridName, "" & ScreenResolution)
            If PageSize Is Nothing Then Exit Sub
            Grid.AllowPaging = CInt(PageSize) > 0
            If Grid.AllowPaging Then Grid.PageSize = CInt(PageSize)
        End Sub

        ''' <summary>Saves the user's page size of a grid ("0" = no paging) at a screen resolution.</summary>
        Public Shared Sub SaveGridSettings(GridName As String, ScreenResolution As Object, Grid As RadGrid, PageSize As Object)
            Database.Execute("INSERT OR REPLACE INTO [GridSettings] (UserID, GridName, ScreenResolution, PageSize) VALUES (?, ?, ?, ?)",
                             "" & HttpContext.Current.Session("UserID"), GridName, "" & ScreenResolution, CInt(PageSize))
        End Sub

    End Class

End Namespace
