''' <summary>The base of the pages that show password grids: a page with session state.</summary>
Public Class GridViewPage
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState
End Class
