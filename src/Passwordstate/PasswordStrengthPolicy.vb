Namespace Passwordstate

    Public Class PasswordStrengthPolicy

        ''' <summary>Every policy, or the one whose ID is the first element.</summary>
        Public Shared Function QueryPasswordStrengthPolicy(ByVal values As String()) As DataTable
            ' In VB, a Nothing string also equals "", so a null first element lists every policy;
            ' an empty array throws instead.
            If values(0) = "" Then
                ' Sorted by PolicyName, so dropdowns filled from this table list policies
                ' alphabetically.
                Return Query("SELECT PasswordStrengthPolicyID, PolicyName, PolicyDescription FROM [PasswordStrengthPolicies] ORDER BY PolicyName")
            End If
            ' The ID goes to Query apart from the SQL text, filling the "?" placeholder.
            Return Query("SELECT PasswordStrengthPolicyID, PolicyName, PolicyDescription FROM [PasswordStrengthPolicies] WHERE PasswordStrengthPolicyID = ?", values(0))
        End Function

    End Class

End Namespace
