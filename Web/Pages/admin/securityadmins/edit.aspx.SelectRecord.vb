Namespace ASP

    Partial Public Class admin_securityadmins_edit_aspx
        Implements System.Web.SessionState.IRequiresSessionState

        ''' <summary>
        ''' The list page that selects the record to edit (~/admin/securityadmins/default.aspx) is in no part: a link
        ''' edit.aspx?SecurityAdminID=N selects record N here, setting the Session keys that list page set.
        ''' </summary>
        Protected Overrides Sub OnPreInit(e As EventArgs)
            MyBase.OnPreInit(e)
            If Request.QueryString("SecurityAdminID") Is Nothing Then Exit Sub
            Session.Remove("SecurityAdminID")
            For Each dr As DataRow In Passwordstate.SecurityAdmin.QuerySecurityAdmins(Request.QueryString("SecurityAdminID"), "").Rows
                Session("SecurityAdminID") = dr("SecurityAdminID")
                Session("UserSGType") = dr("UserSGType")
                Session("UserSGID") = dr("UserSGID")
                Session("UserOrSecurityGroupName") = dr("UserSecurityGroup")
            Next
        End Sub

    End Class

End Namespace
