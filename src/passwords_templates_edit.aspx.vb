' Saves an edited password list template from this page's form. Both save buttons reject a
' semicolon in any of the ten field groups, then call SaveTemplateSettings with a redirect flag.
' SaveTemplateSettings stores the template, its column settings and its linked password lists. If
' the reset-schedule checkbox differs from EnablePasswordResetScheduleOriginal, it also reapplies
' rotation settings to each linked list. The template ID is read from
' Session("PasswordListTemplateID") throughout, and the browser-side TemplateSettingsSaved script
' gets the redirect flag last.
Imports System.Data.OleDb
Imports System.Security.Cryptography
Imports Passwordstate
Imports System.Web.UI
Imports System.Runtime.InteropServices
Imports Passwordstate.Security
Imports System.Data.SqlClient
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI
Imports System.Security.Claims
Imports System.Configuration

Partial Class passwords_templates_edit
    Inherits Page


    ''' <summary>
    ''' Passes False to SaveTemplateSettings, so the client script is told not to redirect.
    ''' </summary>
    Protected Sub SaveButton_Click(sender As Object, e As EventArgs) Handles SaveButton.Click

        ' Stays False unless one of the checks below finds a semicolon.
        Dim InvalidValues As Boolean = False

        ' `Or` does not short-circuit, so all three boxes are always read. If any of the thirty boxes
        ' contains ";", nothing is saved and only the alert is shown.
        If SelectField1Values.Text.Contains(";") Or RadioField1Values.Text.Contains(";") Or GenericField1Textbox.Text.Contains(";") Then InvalidValues = True
        If SelectField2Values.Text.Contains(";") Or RadioField2Values.Text.Contains(";") Or GenericField2Textbox.Text.Contains(";") Then InvalidValues = True
        If SelectField3Values.Text.Contains(";") Or RadioField3Values.Text.Contains(";") Or GenericField3Textbox.Text.Contains(";") Then InvalidValues = True
        If SelectField4Values.Text.Contains(";") Or RadioField4Values.Text.Contains(";") Or GenericField4Textbox.Text.Contains(";") Then InvalidValues = True
        If SelectField5Values.Text.Contains(";") Or RadioField5Values.Text.Contains(";") Or GenericField5Textbox.Text.Contains(";") Then InvalidValues = True
        If SelectField6Values.Text.Contains(";") Or RadioField6Values.Text.Contains(";") Or GenericField6Textbox.Text.Contains(";") Then InvalidValues = True
        If SelectField7Values.Text.Contains(";") Or RadioField7Values.Text.Contains(";") Or GenericField7Textbox.Text.Contains(";") Then InvalidValues = True
        If SelectField8Values.Text.Contains(";") Or RadioField8Values.Text.Contains(";") Or GenericField8Textbox.Text.Contains(";") Then InvalidValues = True
        If SelectField9Values.Text.Contains(";") Or RadioField9Values.Text.Contains(";") Or GenericField9Textbox.Text.Contains(";") Then InvalidValues = True
        If SelectField10Values.Text.Contains(";") Or RadioField10Values.Text.Contains(";") Or GenericField10Textbox.Text.Contains(";") Then InvalidValues = True

        If InvalidValues Then
            RadAjaxManager1.Alert("Please do not use semi-colons (;) for Field Names, Select Lists and Radio Buttons.")
        Else
            SaveTemplateSettings(False)
        End If

    End Sub

    ''' <summary>
    ''' Runs the same thirty checks as SaveButton_Click and differs only by passing True, so both
    ''' lists must be edited together when fields are added or renamed.
    ''' </summary>
    Protected Sub SaveCloseButton_Click(sender As Object, e As EventArgs) Handles SaveCloseButton.Click

        Dim InvalidValues As Boolean = False

        If SelectField1Values.Text.Contains(";") Or RadioField1Values.Text.Contains(";") Or GenericField1Textbox.Text.Contains(";") Then InvalidValues = True
        If SelectField2Values.Text.Contains(";") Or RadioField2Values.Text.Contains(";") Or GenericField2Textbox.Text.Contains(";") Then InvalidValues = True
        If SelectField3Values.Text.Contains(";") Or RadioField3Values.Text.Contains(";") Or GenericField3Textbox.Text.Contains(";") Then InvalidValues = True
        If SelectField4Values.Text.Contains(";") Or RadioField4Values.Text.Contains(";") Or GenericField4Textbox.Text.Contains(";") Then InvalidValues = True
        If SelectField5Values.Text.Contains(";") Or RadioField5Values.Text.Contains(";") Or GenericField5Textbox.Text.Contains(";") Then InvalidValues = True
        If SelectField6Values.Text.Contains(";") Or RadioField6Values.Text.Contains(";") Or GenericField6Textbox.Text.Contains(";") Then InvalidValues = True
        If SelectField7Values.Text.Contains(";") Or RadioField7Values.Text.Contains(";") Or GenericField7Textbox.Text.Contains(";") Then InvalidValues = True
        If SelectField8Values.Text.Contains(";") Or RadioField8Values.Text.Contains(";") Or GenericField8Textbox.Text.Contains(";") Then InvalidValues = True
        If SelectField9Values.Text.Contains(";") Or RadioField9Values.Text.Contains(";") Or GenericField9Textbox.Text.Contains(";") Then InvalidValues = True
        If SelectField10Values.Text.Contains(";") Or RadioField10Values.Text.Contains(";") Or GenericField10Textbox.Text.Contains(";") Then InvalidValues = True

        If InvalidValues Then
            RadAjaxManager1.Alert("Please do not use semi-colons (;) for Field Names, Select Lists and Radio Buttons.")
        Else
            SaveTemplateSettings(True)
        End If

    End Sub

    ''' <summary>
    ''' Writes every template setting in one call, then column settings, then linked lists, and
    ''' finally queues the client script; Redirect only changes the text handed to that script.
    ''' </summary>
    Sub SaveTemplateSettings(ByVal Redirect As Boolean)

        Dim Javascript As String

        Dim PreventPasswordReuseAmount As Integer = 0
        ' When the box is unticked the amount stays 0; when ticked, the text is converted
        ' implicitly to Integer, so it must hold a whole number or the conversion throws before
        ' anything is saved.
        If PreventPasswordReuseCheckBox.Checked = True Then
            PreventPasswordReuseAmount = PreventPasswordReuse.Text
        End If

        ' The match is on the displayed item text, not its value, so any other authentication
        ' choice stores an empty password.
        If AuthenticationType.SelectedItem.Text <> "Use Separate Password" Then
            Password.Text = ""
        End If

        Dim AutomaticPasswordResetTime As String
        ' The two combo values are joined as strings, e.g. hour "7" and minute "30" give "7:30";
        ' this same string is reused for each linked list below.
        AutomaticPasswordResetTime = AG_HourRadComboBox.SelectedValue + ":" + AG_MinuteRadComboBox.SelectedValue

        ' The editor content is cut to its first 8000 characters, and the eighth argument is
        ' always False, whatever the form shows.
        Passwordstate.PasswordListTemplate.UpdatePasswordListTemplate(Session("PasswordListTemplateID"), PasswordList.Text, Description.Text, ImageComboBox.SelectedValue, _
                                                                      Left(RadEditor1.Content, 8000), AllowExport.Checked, TimeBasedAccessRequired.Checked, False, PasswordStrengthComboBox.SelectedValue, _
                                                                      PasswordGeneratorComboBox.SelectedValue, CodePage.SelectedValue, PreventPasswordReuseAmount, AuthenticationType.SelectedValue, _
                                                                      AuthenticationPerSession.Checked, Password.Text, PreventExpiryDateModification.Checked, SetExpiryDate.Text, _
                                                                      ResetExpiryDate.Text, PreventDragDrop.Checked, PreventBadPasswordUse.Checked, ProvideAccessReason.Checked, _
                                                                      ShowActiveDirectoryActions.Checked, EnablePasswordResetSchedule.Checked, AutomaticPasswordResetTime, AddDaysToExpiryDate.Text, _
                                                                      PasswordResetEnabled.Checked, ForcePasswordGenerator.Checked, HidePasswords.Checked, ShowGuide.Checked, OneTimePasswords.Checked, NoApprovers.SelectedValue, DisableNotifications.Checked)


        ' Runs after the template row is written, and before linked lists are updated from the
        ' template.
        UpdatePasswordListTemplateColumnSettings()

        ' Pushes the saved template to its linked password lists before rotation settings are
        ' applied to them below.
        Passwordstate.PasswordList.UpdateLinkedPasswordLists(Session("PasswordListTemplateID"))


        ' Rotation is only reapplied when the checkbox state differs from the
        ' EnablePasswordResetScheduleOriginal control; an unchanged schedule skips the whole
        ' query.
        If EnablePasswordResetScheduleOriginal.Checked <> EnablePasswordResetSchedule.Checked Then

            Dim sqlCommand As OleDbCommand
            Dim sqlConnection As OleDbConnection
            Dim dbResults As OleDbDataReader
            Dim sql As String = ""

            ' The OLE DB provider name is prefixed to the configured connection string, so that
            ' string must not name a provider itself.
            sqlConnection = New OleDbConnection("Provider=SQLNCLI11;" + ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            Using sqlConnection
                sqlConnection.Open()

                sql = "SELECT LinkedPasswordLists.PasswordListID, PasswordLists.PasswordList "
                sql += "FROM [PasswordLists] "
                sql += "INNER JOIN [LinkedPasswordLists] ON PasswordLists.PasswordListID = LinkedPasswordLists.PasswordListID "
                ' OLE DB binds "?" by position, so the parameter name added below is not used for
                ' matching.
                sql += "WHERE (LinkedPasswordLists.PasswordListTemplateID = ?)"

                sqlCommand = New OleDbCommand(sql, sqlConnection)
                sqlCommand.Parameters.AddWithValue("PasswordListTemplateID", Session("PasswordListTemplateID"))

                dbResults = sqlCommand.ExecuteReader()

                If dbResults.HasRows Then

                    Do While dbResults.Read()

                        ' Schedule on with resets enabled gives "Enable"; schedule on with resets
                        ' off makes no rotation call; schedule off always gives "Disable" with
                        ' empty time and days.
                        If EnablePasswordResetSchedule.Checked Then
                            If PasswordResetEnabled.Checked = ("True") Then
                                Passwordstate.Password.ApplyAutomaticPasswordRotationSettings(dbResults("PasswordListID"), "Enable", EnablePasswordResetSchedule.Checked, AutomaticPasswordResetTime, AddDaysToExpiryDate.Text)
                            End If
                        Else
                            Passwordstate.Password.ApplyAutomaticPasswordRotationSettings(dbResults("PasswordListID"), "Disable", "", "", "")
                        End If

                        ' Independent of the schedule branch: whenever resets are unticked, each
                        ' linked list also has resets and heartbeat disabled.
                        If Not PasswordResetEnabled.Checked Then
                            Passwordstate.PasswordList.DisableResetsAndHeartbeat(dbResults("PasswordListID"))
                        End If

                    Loop

                End If

                ' Reader and command are disposed here, and the connection is disposed at End
                ' Using.
                dbResults.Dispose()
                sqlCommand.Dispose()
            End Using

        End If

        EncryptDecryptGenericFields()
        ' Cleared after every save, whichever button was used.
        Session("NavigatedFromAdministration") = ""

        ' Concatenating the Boolean yields its text, e.g. TemplateSettingsSaved('True') for Save
        ' and Close.
        Javascript = "TemplateSettingsSaved('" & Redirect & "');"
        ScriptManager.RegisterStartupScript(Page, Page.GetType(), "RunJavascript", Javascript, True)

    End Sub

End Class
