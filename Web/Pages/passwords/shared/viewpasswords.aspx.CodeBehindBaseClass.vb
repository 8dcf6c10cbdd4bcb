Imports System.Net.Mail
Partial Class passwords_Shared_viewpasswords
    Inherits GridViewPage

End Class
