' Drives part of an edit page for a password list template. It picks a node image from files on
' disk, sets the password reset options, and encrypts or decrypts generic field values across the
' lists linked to the template. PopulateImageComboBox fills ImageComboBox and the NodeImage
' preview, and ImageComboBox_SelectedIndexChanged keeps that preview in step with the user's
' choice. The two reset checkbox handlers set the controls that depend on them and finish by
' calling EnableDisableResetExpiryOptions. EncryptDecryptGenericFields compares each
' GenericFieldNEncryptCheckBox with its GenericFieldNEncrypted counterpart, which must still hold
' the saved state when it runs, and afterwards copies the new settings into those counterparts.
Imports Telerik.Web.UI
Imports System.IO
Imports System.Configuration
Imports System.Web.UI
Imports System.Web.UI.WebControls

Partial Class passwords_templates_edit
    Inherits System.Web.UI.Page

    '-------------------------------------------------------------------------------------------------------------------
    ' Populate the image combo box with any png|gif|jpg found on the hard disk. This is in a procedure so it can be
    ' called after a client side node is added, so any previously deleted images can now be re-selected.
    '-------------------------------------------------------------------------------------------------------------------
    Protected Sub PopulateImageComboBox(ByVal strImageFileName As String)

        '-- Obtain an array of the image file names.
        Dim strValidExtensions As New List(Of String)
        ' Extension matching uses IndexOf and is case-sensitive, so only the all-lower and
        ' all-upper forms are listed; a file ending in ".Jpg" is left out.
        strValidExtensions.Add(".jpg")
        strValidExtensions.Add(".png")
        strValidExtensions.Add(".gif")
        strValidExtensions.Add(".JPG")
        strValidExtensions.Add(".PNG")
        strValidExtensions.Add(".GIF")

        ' Only the top level of the LookupImages folder is read; GetFiles("*.*") returns every
        ' file, and the extension filter below decides which ones become items.
        Dim di As New IO.DirectoryInfo(Server.MapPath("~/images/LookupImages/"))
        Dim aryFi As IO.FileInfo() = di.GetFiles("*.*")
        Dim fi As IO.FileInfo

        Dim x As Integer = 1
        Dim blnImageSelected As Boolean = False

        For Each fi In aryFi
            If (strValidExtensions.IndexOf(fi.Extension) >= 0) Then
                Dim cboItem As New Telerik.Web.UI.RadComboBoxItem
                ' Text and value are lower-cased, so "Key.PNG" becomes "key.png" in both, and the
                ' preview URLs below use the same lower-case name.
                cboItem.Text = fi.Name.ToLower
                cboItem.Value = fi.Name.ToLower

                ' The comparison is case-insensitive, and item values are stored in lower case.
                ' strImageFileName must not be Nothing, because calling ToLower on it would
                ' throw.
                If strImageFileName.ToLower = fi.Name.ToLower Then
                    cboItem.Selected = True
                    ' A match sets the preview's URL but leaves its Visible state as it was; only
                    ' a miss changes visibility, by hiding it after the loop.
                    NodeImage.ImageUrl = "/images/LookupImages/" & fi.Name.ToLower
                    blnImageSelected = True
                Else
                    cboItem.Selected = False
                End If

                cboItem.ImageUrl = "/images/LookupImages/" & fi.Name.ToLower

                ' x starts at 1, so files go in after the item already at index 0 and keep the
                ' order GetFiles returned; Insert needs that first item to exist.
                ImageComboBox.Items.Insert(x, cboItem)
                x = x + 1
            End If
        Next

        ' When no file matches strImageFileName, including an empty name, no item is selected here
        ' and the preview is hidden.
        If Not blnImageSelected Then
            NodeImage.Visible = False
        End If

    End Sub


    '-------------------------------------------------------------------------------------------------------------------
    'Change the image of the selected node(s), to that selected by the user
    '-------------------------------------------------------------------------------------------------------------------
    Protected Sub ImageComboBox_SelectedIndexChanged(ByVal o As Object, ByVal e As Telerik.Web.UI.RadComboBoxSelectedIndexChangedEventArgs) Handles ImageComboBox.SelectedIndexChanged

        ' An empty value means the item with no image was chosen; the box is 22 wider while the
        ' preview is hidden and 22 narrower while it is shown.
        If ImageComboBox.SelectedValue = "" Then
            ImageComboBox.Width = "307"
            NodeImage.Visible = False
        Else
            ImageComboBox.Width = "285"
            ' The preview takes the URL built for the item in PopulateImageComboBox, so it points
            ' at the same lower-case file path as the list entry.
            NodeImage.ImageUrl = ImageComboBox.SelectedItem.ImageUrl
            NodeImage.Visible = True
        End If

    End Sub

    '-------------------------------------------------------------------------------------------------------------------
    Protected Sub EnablePasswordResetSchedule_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles EnablePasswordResetSchedule.CheckedChanged

        ' Unticking the schedule restores the defaults of 00:00 and 90 days; ticking it leaves the
        ' current values untouched.
        If Not EnablePasswordResetSchedule.Checked Then
            AG_HourRadComboBox.SelectedValue = "00"
            AG_MinuteRadComboBox.SelectedValue = "00"
            AddDaysToExpiryDate.Text = "90"
        End If

    End Sub
    '-------------------------------------------------------------------------------------------------------------------
    Protected Sub PasswordResetEnabled_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PasswordResetEnabled.CheckedChanged

        If PasswordResetEnabled.Checked Then

            ' Enabling resets forces account type, user name and the schedule on; setting Checked
            ' from code does not raise the schedule's own CheckedChanged handler during this
            ' postback.
            AccountTypeCheckBox.Checked = True
            UserNameCheckBox.Checked = True
            EnablePasswordResetSchedule.Checked = True

            ' When the session flag is False, the Active Directory option is cleared and locked
            ' even though resets are enabled, with a tooltip that names the Security
            ' Administrator(s) as the reason.
            If Session("AllowADActions") = False Then
                ShowActiveDirectoryActions.Enabled = False
                ShowActiveDirectoryActions.Checked = False
                ShowActiveDirectoryActions.ToolTip = "This option has been disabled by your Security Administrator(s)"
            Else
                ShowActiveDirectoryActions.Enabled = True
            End If

            ' The alert is sent to the browser through the ajax manager as part of this postback's
            ' response.
            RadAjaxManager1.Alert("The Password List has been successfully configured for synchronization with other systems. Please refer the User Manual for more information regarding settings/scripts/permissions required for Password Resets.")
        Else
            ' Disabling resets also clears the schedule and locks the Active Directory option; the
            ' schedule keeps its hour, minute and day values because its handler is not called
            ' from here.
            EnablePasswordResetSchedule.Checked = False
            ShowActiveDirectoryActions.Enabled = False
            ShowActiveDirectoryActions.Checked = False
            ShowActiveDirectoryActions.ToolTip = "This option is only available if the 'Enable Password Resets' option is checked."
        End If

        ' Runs in both branches after every checkbox above has its final state, so it reads the
        ' settled values.
        EnableDisableResetExpiryOptions()

    End Sub

    '----------------------------------------------------------------------------------------------
    Public Sub EncryptDecryptGenericFields()

        Dim strSQL As String = ""
        ' The Provider prefix is added in front of the configured string, which must therefore
        ' hold only the remaining connection settings for the SQL Server Native Client OLE DB
        ' provider.
        Using cn As OleDb.OleDbConnection = New OleDb.OleDbConnection("Provider=SQLNCLI11;" & ConfigurationManager.ConnectionStrings.Item("PasswordstateConnectionString").ConnectionString)

            cn.Open()
            strSQL = "SELECT LinkedPasswordLists.PasswordListID "
            strSQL += "FROM [PasswordLists] "
            strSQL += "INNER JOIN [LinkedPasswordLists] ON PasswordLists.PasswordListID = LinkedPasswordLists.PasswordListID "
            ' OLE DB binds "?" markers by position, so the parameter name below is only a label;
            ' the value comes from the template ID held in the session.
            strSQL += "WHERE (LinkedPasswordLists.PasswordListTemplateID = ?)"
            Dim cmd As OleDb.OleDbCommand = New OleDb.OleDbCommand(strSQL, cn)
            cmd.Parameters.AddWithValue("PasswordListTemplateID", Session("PasswordListTemplateID"))
            Dim dr As OleDb.OleDbDataReader = cmd.ExecuteReader

            If dr.HasRows Then
                ' One row per list linked to this template; with no rows the loop is skipped, but
                ' the flags are still synced below.
                Do While dr.Read

                    ' Each field is converted only when the requested setting differs from the flag in
                    ' the matching Encrypted control, which still holds the pre-save state here. Once
                    ' every linked list is converted, the Encrypted controls take the new state, so a
                    ' second Save converts nothing again.
                    If GenericField1EncryptCheckBox.Checked <> GenericField1Encrypted.Checked Then
                        ' For example, a ticked GenericField1EncryptCheckBox with
                        ' GenericField1Encrypted clear encrypts field 1 in every linked list, the
                        ' reverse decrypts it, and equal states skip the field.
                        If GenericField1EncryptCheckBox.Checked = True Then
                            Passwordstate.PasswordList.EncryptGenericFieldValues(dr("PasswordListID"), "GenericField1")
                        Else
                            Passwordstate.PasswordList.DecryptGenericFieldValues(dr("PasswordListID"), "GenericField1")
                        End If
                    End If

                    ' Fields 2 to 10 follow the same pattern, each passing its own column name to
                    ' the same shared routines.
                    If GenericField2EncryptCheckBox.Checked <> GenericField2Encrypted.Checked Then
                        If GenericField2EncryptCheckBox.Checked = True Then
                            Passwordstate.PasswordList.EncryptGenericFieldValues(dr("PasswordListID"), "GenericField2")
                        Else
                            Passwordstate.PasswordList.DecryptGenericFieldValues(dr("PasswordListID"), "GenericField2")
                        End If
                    End If

                    If GenericField3EncryptCheckBox.Checked <> GenericField3Encrypted.Checked Then
                        If GenericField3EncryptCheckBox.Checked = True Then
                            Passwordstate.PasswordList.EncryptGenericFieldValues(dr("PasswordListID"), "GenericField3")
                        Else
                            Passwordstate.PasswordList.DecryptGenericFieldValues(dr("PasswordListID"), "GenericField3")
                        End If
                    End If

                    If GenericField4EncryptCheckBox.Checked <> GenericField4Encrypted.Checked Then
                        If GenericField4EncryptCheckBox.Checked = True Then
                            Passwordstate.PasswordList.EncryptGenericFieldValues(dr("PasswordListID"), "GenericField4")
                        Else
                            Passwordstate.PasswordList.DecryptGenericFieldValues(dr("PasswordListID"), "GenericField4")
                        End If
                    End If

                    If GenericField5EncryptCheckBox.Checked <> GenericField5Encrypted.Checked Then
                        If GenericField5EncryptCheckBox.Checked = True Then
                            Passwordstate.PasswordList.EncryptGenericFieldValues(dr("PasswordListID"), "GenericField5")
                        Else
                            Passwordstate.PasswordList.DecryptGenericFieldValues(dr("PasswordListID"), "GenericField5")
                        End If
                    End If

                    If GenericField6EncryptCheckBox.Checked <> GenericField6Encrypted.Checked Then
                        If GenericField6EncryptCheckBox.Checked = True Then
                            Passwordstate.PasswordList.EncryptGenericFieldValues(dr("PasswordListID"), "GenericField6")
                        Else
                            Passwordstate.PasswordList.DecryptGenericFieldValues(dr("PasswordListID"), "GenericField6")
                        End If
                    End If

                    If GenericField7EncryptCheckBox.Checked <> GenericField7Encrypted.Checked Then
                        If GenericField7EncryptCheckBox.Checked = True Then
                            Passwordstate.PasswordList.EncryptGenericFieldValues(dr("PasswordListID"), "GenericField7")
                        Else
                            Passwordstate.PasswordList.DecryptGenericFieldValues(dr("PasswordListID"), "GenericField7")
                        End If
                    End If

                    If GenericField8EncryptCheckBox.Checked <> GenericField8Encrypted.Checked Then
                        If GenericField8EncryptCheckBox.Checked = True Then
                            Passwordstate.PasswordList.EncryptGenericFieldValues(dr("PasswordListID"), "GenericField8")
                        Else
                            Passwordstate.PasswordList.DecryptGenericFieldValues(dr("PasswordListID"), "GenericField8")
                        End If
                    End If

                    If GenericField9EncryptCheckBox.Checked <> GenericField9Encrypted.Checked Then
                        If GenericField9EncryptCheckBox.Checked = True Then
                            Passwordstate.PasswordList.EncryptGenericFieldValues(dr("PasswordListID"), "GenericField9")
                        Else
                            Passwordstate.PasswordList.DecryptGenericFieldValues(dr("PasswordListID"), "GenericField9")
                        End If
                    End If

                    If GenericField10EncryptCheckBox.Checked <> GenericField10Encrypted.Checked Then
                        If GenericField10EncryptCheckBox.Checked = True Then
                            Passwordstate.PasswordList.EncryptGenericFieldValues(dr("PasswordListID"), "GenericField10")
                        Else
                            Passwordstate.PasswordList.DecryptGenericFieldValues(dr("PasswordListID"), "GenericField10")
                        End If
                    End If

                Loop
            End If
            ' Copies each requested setting into its flag for fields 1 to 10; FindControl relies
            ' on those exact IDs, and if a control is not found, CType yields Nothing and the
            ' Checked access throws.
            For n = 1 To 10
                CType(FindControl("GenericField" & n & "Encrypted"), CheckBox).Checked = CType(FindControl("GenericField" & n & "EncryptCheckBox"), CheckBox).Checked
            Next

            ' The reader is closed before the command, and the Using block then closes the
            ' connection.
            dr.Dispose()
            cmd.Dispose()
        End Using

    End Sub

End Class
