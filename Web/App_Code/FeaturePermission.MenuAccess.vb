Namespace Passwordstate

    ''' <summary>
    ''' Who may use each menu feature ([FeaturePermissions], set on the Menu Access screen): a feature with no rows is open to
    ''' all users; otherwise to those of its rows: UserSGType 'All Users', 'User' (UserSGID = UserID) or 'SecurityGroup'
    ''' (UserSGID = SecurityGroupID); 'None' = selected users, none chosen.
    ''' </summary>
    Partial Public Class FeaturePermission

        Public Shared Function QueryFeaturesAccess(Feature As String, UserID As Object) As Boolean
            Return Database.Scalar("SELECT NOT EXISTS (SELECT 1 FROM [FeaturePermissions] WHERE Feature = ?) OR EXISTS (SELECT 1 FROM [FeaturePermissions] WHERE Feature = ? " &
                                   "AND (UserSGType = 'All Users' OR (UserSGType = 'User' AND UserSGID = ? COLLATE NOCASE) OR (UserSGType = 'SecurityGroup' AND UserSGID IN " &
                                   "(SELECT CAST(SecurityGroupID AS TEXT) FROM [SecurityGroupsMembership] WHERE UserID = ?))))", Feature, Feature, "" & UserID, "" & UserID) = 1
        End Function

        ''' <summary>The rows of a feature's permission (UserSGType, UserSGID).</summary>
        Public Shared Function QueryFeaturePermissions(Feature As String) As DataTable
            Return Database.Query("SELECT UserSGType, UserSGID FROM [FeaturePermissions] WHERE Feature = ?", Feature)
        End Function

        ''' <summary>Replaces a feature's permission: all users, or the given users and security groups ("User¿UserID" / "SecurityGroup¿ID").</summary>
        Public Shared Sub UpdateFeaturePermissions(Feature As String, AllUsers As Boolean, Selected As IEnumerable(Of String))
            Database.Execute("DELETE FROM [FeaturePermissions] WHERE Feature = ?", Feature)
            Dim Rows As String() = If(AllUsers, {"All Users¿"}, Selected.DefaultIfEmpty("None¿").ToArray())
            For Each Row As String In Rows
                Database.Execute("INSERT INTO [FeaturePermissions] (Feature, UserSGType, UserSGID) VALUES (?, ?, ?)", Feature, Row.Split("¿"c)(0), Row.Split("¿"c)(1))
            Next
        End Sub

    End Class

End Namespace
