Imports Passwordstate.Security

Namespace Passwordstate

    Public Class PasswordList

        ''' <summary>
        ''' Every password list linked to the template takes its settings and column settings. A generic
        ''' field whose type was set in a list and differs from the template's is first emptied in that
        ''' list's passwords.
        ''' </summary>
        Public Shared Sub UpdateLinkedPasswordLists(ByVal passwordListTemplateID As String)
            Const Linked As String = "PasswordListID IN (SELECT PasswordListID FROM [LinkedPasswordLists] WHERE PasswordListTemplateID = ?)"
            Dim template = PasswordListTemplate.QueryPasswordListTemplateColumnSettings(passwordListTemplateID).Rows(0)
            For Each list As DataRow In Query("SELECT * FROM [PasswordLists] WHERE " & Linked, passwordListTemplateID).Rows
                For i = 1 To 10
                    Dim listType = FieldType(list("GenericField" & i & "_Settings"))
                    If listType <> "" AndAlso listType <> FieldType(template("GenericField" & i & "_Settings")) Then
                        Execute("UPDATE [Passwords] SET GenericField" & i & " = '' WHERE PasswordListID = ?", list("PasswordListID"))
                    End If
                Next
            Next
            Dim columns = (PasswordListTemplate.SettingsColumns & ", " & PasswordListTemplate.ColumnSettingsColumns).Split(","c).Select(Function(c) c.Trim())
            Execute("UPDATE [PasswordLists] SET " & String.Join(", ", columns.Select(Function(c) c & " = t." & c)) & " FROM [PasswordListTemplates] t " &
                    "WHERE t.PasswordListTemplateID = ? AND PasswordLists." & Linked, passwordListTemplateID, passwordListTemplateID)
        End Sub

        ''' <summary>The field type, position 3 of a column's settings string; empty when not set.</summary>
        Private Shared Function FieldType(ByVal settings As Object) As String
            Dim values = settings.ToString().Split(";"c)
            Return If(values.Length > 3, values(3), "")
        End Function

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
