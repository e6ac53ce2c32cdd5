Imports Passwordstate.Security

Namespace Passwordstate

    Public Class PasswordList

        ''' <summary>Every password list linked to the template takes its settings and column settings.</summary>
        Public Shared Sub UpdateLinkedPasswordLists(ByVal passwordListTemplateID As String)
            Dim columns = PasswordListTemplate.SettingsColumns & ", " & PasswordListTemplate.ColumnSettingsColumns
            Execute("UPDATE [PasswordLists] SET (" & columns & ") = (SELECT " & columns & " FROM [PasswordListTemplates] WHERE PasswordListTemplateID = ?) " &
                    "WHERE PasswordListID IN (SELECT PasswordListID FROM [LinkedPasswordLists] WHERE PasswordListTemplateID = ?)",
                    passwordListTemplateID, passwordListTemplateID)
        End Sub

        ''' <summary>Turns password resets and heartbeat checks off for every password in the list.</summary>
        Public Shared Sub DisableResetsAndHeartbeat(ByVal passwordListID As Integer)
            Execute("UPDATE [Passwords] SET PasswordResetEnabled = 0, HeartbeatEnabled = 0 WHERE PasswordListID = ?", passwordListID)
        End Sub

        ''' <summary>Encrypts the given generic field (GenericField1 to 10) of every password in the list.</summary>
        Public Shared Sub EncryptGenericFieldValues(ByVal passwordListID As Integer, ByVal genericField As String)
            ConvertGenericFieldValues(passwordListID, genericField, AddressOf Encryption.Encrypt)
        End Sub

        ''' <summary>Turns the given generic field of every password in the list back into plain text.</summary>
        Public Shared Sub DecryptGenericFieldValues(ByVal passwordListID As Integer, ByVal genericField As String)
            ConvertGenericFieldValues(passwordListID, genericField, AddressOf Encryption.Decrypt)
        End Sub

        Private Shared Sub ConvertGenericFieldValues(ByVal passwordListID As Integer, ByVal genericField As String, ByVal convert As Func(Of String, String))
            For Each row As DataRow In Query("SELECT PasswordID, " & genericField & " FROM [Passwords] WHERE PasswordListID = ?", passwordListID).Rows
                If row(genericField) <> "" Then
                    Execute("UPDATE [Passwords] SET " & genericField & " = ? WHERE PasswordID = ?", convert(row(genericField)), row("PasswordID"))
                End If
            Next
        End Sub

    End Class

End Namespace
