Option Strict On
Option Explicit On


Partial Public Class passwords_shared_default

    '''<summary>
    '''SearchHostsGrid control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SearchHostsGrid As Global.Telerik.Web.UI.RadGrid
End Class
