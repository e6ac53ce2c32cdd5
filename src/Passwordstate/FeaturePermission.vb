Namespace Passwordstate

    Public Class FeaturePermission

        ''' <summary>False where the security administrators deny the feature to the user, else True.</summary>
        Public Shared Function QueryFeaturesAccess(ByVal featureName As String, ByVal userID As String) As Boolean
            Return Query("SELECT FeatureName FROM [FeatureAccessDenied] WHERE FeatureName = ? AND UserID = ?", featureName, userID).Rows.Count = 0
        End Function

    End Class

End Namespace
