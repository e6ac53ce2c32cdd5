Namespace Passwordstate

    ''' <summary>
    ''' Reads and writes password list templates in the PasswordListTemplates table through the
    ''' shared Query and Execute helpers, with values always bound as positional parameters. The two
    ''' column-name constants are shared with PasswordList.UpdateLinkedPasswordLists, which copies
    ''' exactly those columns from a template to each linked list, so a column left out of them is
    ''' not propagated. Reads come in two forms: one joined to the template ACL for a given user,
    ''' and one with no access check. Settings and column settings are written by separate updates.
    ''' </summary>
    Public Class PasswordListTemplate

        ''' <summary>The settings of a template that the password lists linked to it take.</summary>
        Friend Const SettingsColumns As String = "ImageFileName, Guide, AllowExport, TimeBasedAccessRequired, PasswordStrengthPolicyID, " &
            "PasswordGeneratorID, CodePage, PreventPasswordReuse, AuthenticationType, AuthenticationPerSession, AuthenticationPassword, " &
            "PreventExpiryDateModification, SetExpiryDate, ResetExpiryDate, PreventDragDrop, PreventBadPasswordUse, ProvideAccessReason, " &
            "ShowActiveDirectoryActions, EnablePasswordResetSchedule, PasswordResetSchedule, AddDaysToExpiryDate, PasswordResetEnabled, " &
            "ForcePasswordGenerator, HidePasswords, ShowGuide, OneTimePasswords, NoApprovers, DisableNotifications"

        ''' <summary>The settings of each column of a password list, standard columns first.</summary>
        Friend Const ColumnSettingsColumns As String = "UserName_Settings, Description_Settings, AccountType_Settings, URL_Settings, " &
            "Password_Settings, PasswordStrength_Settings, ExpiryDate_Settings, Notes_Settings, GenericField1_Settings, " &
            "GenericField2_Settings, GenericField3_Settings, GenericField4_Settings, GenericField5_Settings, GenericField6_Settings, " &
            "GenericField7_Settings, GenericField8_Settings, GenericField9_Settings, GenericField10_Settings"

        ''' <summary>The template (ID, user ID) when the user has been given access to it, else no row.</summary>
        Public Shared Function QueryPasswordListTemplates(ByVal values As String()) As DataTable
            ' values(0) is the template ID and values(1) the user ID, matching the order of the
            ' two placeholders. DISTINCT keeps one row when the user has several matching ACL
            ' rows. With no matching ACL row, the table is empty.
            Return Query("SELECT DISTINCT PasswordListTemplates.* FROM [PasswordListTemplates] " &
                         "INNER JOIN [PasswordListTemplatesACL] ON PasswordListTemplates.PasswordListTemplateID = PasswordListTemplatesACL.PasswordListTemplateID " &
                         "WHERE PasswordListTemplates.PasswordListTemplateID = ? AND PasswordListTemplatesACL.UserID = ?", values(0), values(1))
        End Function

        ''' <summary>The template (ID), whoever asks: for the administration pages.</summary>
        Public Shared Function QueryPasswordListTemplates_Admin(ByVal values As String()) As DataTable
            ' There is no ACL join here, so any existing template ID returns its row whoever asks.
            ' Only values(0) is read.
            Return Query("SELECT * FROM [PasswordListTemplates] WHERE PasswordListTemplateID = ?", values(0))
        End Function

        Public Shared Function QueryPasswordListTemplateColumnSettings(ByVal passwordListTemplateID As String) As DataTable
            ' Returns the 18 column settings in ColumnSettingsColumns order. Each value is a
            ' semicolon-separated string whose fourth part, index 3, is what
            ' PasswordList.FieldType compares between the template and a list.
            Return Query("SELECT " & ColumnSettingsColumns & " FROM [PasswordListTemplates] WHERE PasswordListTemplateID = ?", passwordListTemplateID)
        End Function

        ''' <summary>
        ''' Stores the template's details and settings. The eighth value is the Inbuilt flag, the only
        ''' other column that the editor reads back.
        ''' </summary>
        Public Shared Sub UpdatePasswordListTemplate(ByVal passwordListTemplateID As String, ByVal passwordList As String, ByVal description As String,
                ByVal imageFileName As String, ByVal guide As String, ByVal allowExport As Boolean, ByVal timeBasedAccessRequired As Boolean,
                ByVal inbuilt As Boolean, ByVal passwordStrengthPolicyID As String, ByVal passwordGeneratorID As String, ByVal codePage As String,
                ByVal preventPasswordReuse As Integer, ByVal authenticationType As String, ByVal authenticationPerSession As Boolean,
                ByVal authenticationPassword As String, ByVal preventExpiryDateModification As Boolean, ByVal setExpiryDate As Integer,
                ByVal resetExpiryDate As Integer, ByVal preventDragDrop As Boolean, ByVal preventBadPasswordUse As Boolean,
                ByVal provideAccessReason As Boolean, ByVal showActiveDirectoryActions As Boolean, ByVal enablePasswordResetSchedule As Boolean,
                ByVal passwordResetSchedule As String, ByVal addDaysToExpiryDate As Integer, ByVal passwordResetEnabled As Boolean,
                ByVal forcePasswordGenerator As Boolean, ByVal hidePasswords As Boolean, ByVal showGuide As Boolean, ByVal oneTimePasswords As Boolean,
                ByVal noApprovers As String, ByVal disableNotifications As Boolean)
            ' OleDb binds the ? placeholders by position only, so the arguments must follow the
            ' SET order exactly: 31 setting values, then the template ID for the WHERE, 32 in all.
            ' A column added here reaches linked lists only if it is also named in
            ' SettingsColumns.
            Execute("UPDATE [PasswordListTemplates] SET PasswordList = ?, Description = ?, ImageFileName = ?, Guide = ?, AllowExport = ?, " &
                    "TimeBasedAccessRequired = ?, Inbuilt = ?, PasswordStrengthPolicyID = ?, PasswordGeneratorID = ?, CodePage = ?, " &
                    "PreventPasswordReuse = ?, AuthenticationType = ?, AuthenticationPerSession = ?, AuthenticationPassword = ?, " &
                    "PreventExpiryDateModification = ?, SetExpiryDate = ?, ResetExpiryDate = ?, PreventDragDrop = ?, PreventBadPasswordUse = ?, " &
                    "ProvideAccessReason = ?, ShowActiveDirectoryActions = ?, EnablePasswordResetSchedule = ?, PasswordResetSchedule = ?, " &
                    "AddDaysToExpiryDate = ?, PasswordResetEnabled = ?, ForcePasswordGenerator = ?, HidePasswords = ?, ShowGuide = ?, " &
                    "OneTimePasswords = ?, NoApprovers = ?, DisableNotifications = ? WHERE PasswordListTemplateID = ?",
                    passwordList, description, imageFileName, guide, allowExport, timeBasedAccessRequired, inbuilt, passwordStrengthPolicyID,
                    passwordGeneratorID, codePage, preventPasswordReuse, authenticationType, authenticationPerSession, authenticationPassword,
                    preventExpiryDateModification, setExpiryDate, resetExpiryDate, preventDragDrop, preventBadPasswordUse, provideAccessReason,
                    showActiveDirectoryActions, enablePasswordResetSchedule, passwordResetSchedule, addDaysToExpiryDate, passwordResetEnabled,
                    forcePasswordGenerator, hidePasswords, showGuide, oneTimePasswords, noApprovers, disableNotifications, passwordListTemplateID)
        End Sub

        ''' <summary>
        ''' Callers must pass exactly one string per ColumnSettingsColumns entry, 18 in all and in
        ''' that order. Otherwise the number of parameters no longer matches the number of
        ''' placeholders.
        ''' </summary>
        Public Shared Sub UpdatePasswordListTemplateColumnSettings(ByVal passwordListTemplateID As Integer, ByVal ParamArray settings As String())
            ' The strings are copied into an Object list so the Integer ID can be appended as the
            ' final parameter.
            Dim values As New List(Of Object)(settings)
            values.Add(passwordListTemplateID)
            ' Builds the SET clause from the constant. Splitting leaves a leading space on each
            ' name, which Trim removes, so " Description_Settings" becomes "Description_Settings =
            ' ?". The ID fills the WHERE placeholder last.
            Execute("UPDATE [PasswordListTemplates] SET " & String.Join(", ", ColumnSettingsColumns.Split(","c).Select(Function(c) c.Trim() & " = ?")) &
                    " WHERE PasswordListTemplateID = ?", values.ToArray())
        End Sub

    End Class

End Namespace
