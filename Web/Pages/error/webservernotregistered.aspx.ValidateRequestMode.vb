Namespace ASP

    Partial Public Class error_webservernotregistered_aspx

        ''' <summary>Set by the generated page; Mono's System.Web has no Control.ValidateRequestMode (the site validates no requests anyway).</summary>
        Public Shadows Property ValidateRequestMode As ValidateRequestMode

    End Class

End Namespace
