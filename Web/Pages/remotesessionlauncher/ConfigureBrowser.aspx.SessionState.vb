Namespace ASP

    ''' <summary>The page reads the session (QuerySessionStatus), as the compiler's generated classes declare.</summary>
    Partial Public Class remotesessionlauncher_configurebrowser_aspx
        Implements System.Web.SessionState.IRequiresSessionState
    End Class

End Namespace
