Namespace Passwordstate

    Public Class Password

        ''' <summary>
        ''' "Enable" sets the reset schedule (flag, "HH:MM" time, days added to the expiry date) of
        ''' every password in the list; "Disable" clears it.
        ''' </summary>
        Public Shared Sub ApplyAutomaticPasswordRotationSettings(ByVal passwordListID As Integer, ByVal action As String,
                ByVal enablePasswordResetSchedule As String, ByVal passwordResetSchedule As String, ByVal addDaysToExpiryDate As String)
            If action = "Enable" Then
                Execute("UPDATE [Passwords] SET EnablePasswordResetSchedule = ?, PasswordResetSchedule = ?, AddDaysToExpiryDate = ? WHERE PasswordListID = ?",
                        CBool(enablePasswordResetSchedule), passwordResetSchedule, CInt(addDaysToExpiryDate), passwordListID)
            Else
                Execute("UPDATE [Passwords] SET EnablePasswordResetSchedule = 0, PasswordResetSchedule = '', AddDaysToExpiryDate = 0 WHERE PasswordListID = ?", passwordListID)
            End If
        End Sub

    End Class

End Namespace
