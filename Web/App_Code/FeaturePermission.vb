Namespace Passwordstate
    ' TEMPORARY (issue5 owns FeaturePermission): lets 038 build until issue5's member is on a branch.
    Public Class FeaturePermission
        Public Shared Function QueryFeaturesAccess(Feature As String, UserID As Object) As Boolean
            Return True
        End Function
    End Class
End Namespace
