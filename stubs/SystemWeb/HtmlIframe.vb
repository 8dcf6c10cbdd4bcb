' Stand-in for System.Web.UI.HtmlControls.HtmlIframe (.NET 4.5), which Mono's System.Web does not have: the
' <iframe> element as a server control. Compiled into Web, where it wins over the framework type.
Namespace System.Web.UI.HtmlControls

    Public Class HtmlIframe
        Inherits HtmlContainerControl

        Public Sub New()
            MyBase.New("iframe")
        End Sub

    End Class

End Namespace
