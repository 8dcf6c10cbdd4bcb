Namespace ASP

    ''' <summary>The generated page class of ~/admin/reporting/default.aspx (part 017) reads Session, as compiled pages of session-enabled markup do.</summary>
    Partial Public Class admin_reporting_default_aspx
        Implements System.Web.SessionState.IRequiresSessionState
    End Class

End Namespace
