' Loads one password list template's saved settings into the edit form's controls, and fills the
' dropdowns for strength policies and password generators. PopulateFields looks up the template by
' the ID held in session and copies each column into checkboxes, text boxes and combo boxes.
' Partway through, it calls QueryPasswordGenerators, so the generator combo gets its items just
' before its selection is set. Both query methods pass their result tables to FillRadComboBox,
' which fills the main combo and the ten GenField combos. If any query returns no rows, the code
' records the page and method in session and redirects to the record-not-found page.
Imports System.Web
Imports System.Web.UI.WebControls
Imports System.Web.UI

Partial Public Class passwords_templates_edit
    Inherits Page
    Implements System.Web.SessionState.IRequiresSessionState

    ''' <summary>
    ''' Picks the query from session state, then copies the row's columns into the form.
    ''' PasswordStrengthComboBox gets its selection here, but its items come only from
    ''' QueryPasswordStrengthPolicies.
    ''' </summary>
    Public Sub PopulateFields()

        ' Holds the hour and minute parts of the PasswordResetSchedule column after the split
        ' further down.
        Dim resetTime As String()

        Dim dt As DataTable = New DataTable()

        ' If we have navigated from Administration page, we need to use a different function. That pages 
        ' uses logic similar to OTP Grant Access or Add Permissions, by cycling through the available rows
        If Session("NavigatedFromAdministration") = "True" Then
            ' The administration path queries by template ID alone, so no per-user filter is
            ' passed.
            Dim myArray(0) As String
            myArray(0) = CType(Session("PasswordListTemplateID"), String)

            dt = Passwordstate.PasswordListTemplate.QueryPasswordListTemplates_Admin(myArray)
        Else
            ' The normal path sends the template ID and the current UserID, in that order.
            Dim myArray(1) As String
            myArray(0) = CType(Session("PasswordListTemplateID"), String)
            myArray(1) = CType(Session("UserID"), String)

            dt = Passwordstate.PasswordListTemplate.QueryPasswordListTemplates(myArray)
        End If

        ' Redirect is called with False, so the response is not ended. Control leaves only because
        ' the field-filling code sits in the Else branch.
        If dt.Rows.Count = 0 Then
            HttpContext.Current.Session("FunctionCall") = "Page = " + Page.Request.Url.AbsolutePath + ", Method = " + System.Reflection.MethodBase.GetCurrentMethod().Name
            Response.Redirect("/error/recordnotfound.aspx", False)
        Else
            ' Each pass overwrites the same controls, so if several rows came back, the last row's
            ' values would be the ones shown.
            For Each dr As DataRow In dt.Rows

                PasswordList.Text = dr("PasswordList").ToString
                Description.Text = dr("Description").ToString

                ' The stored Guide HTML is passed through the HtmlSanitizer before it goes into
                ' the editor, so the editor gets the sanitized markup rather than the raw column
                ' text.
                Dim sanitizer = New Ganss.XSS.HtmlSanitizer

                RadEditor1.Content = sanitizer.Sanitize(dr("Guide").ToString())


                PopulateImageComboBox(dr("ImageFileName").ToString())

                ' The stored policy ID is selected by value. It can match only among items already
                ' loaded into the combo.
                PasswordStrengthComboBox.SelectedValue = CType(dr("PasswordStrengthPolicyID"), String)
                AllowExport.Checked = CType(dr("AllowExport"), Boolean)
                TimeBasedAccessRequired.Checked = CType(dr("TimeBasedAccessRequired"), Boolean)
                NoApprovers.SelectedValue = dr("NoApprovers").ToString
                DisableNotifications.Checked = CType(dr("DisableNotifications"), Boolean)

                ' The checkbox is derived from the approver count. "1" clears it, and any other
                ' value, for example "2", checks it.
                If dr("NoApprovers").ToString() = "1" Then
                    MultipleApproversRequired.Checked = False
                Else
                    MultipleApproversRequired.Checked = True
                End If

                PasswordResetEnabled.Checked = CType(dr("PasswordResetEnabled"), Boolean)
                OneTimePasswords.Checked = CType(dr("OneTimePasswords"), Boolean)
                ForcePasswordGenerator.Checked = CType(dr("ForcePasswordGenerator"), Boolean)
                HidePasswords.Checked = CType(dr("HidePasswords"), Boolean)
                ShowGuide.Checked = CType(dr("ShowGuide"), Boolean)
                ' The PasswordResetEnabled column feeds two checkboxes: PasswordResetEnabled and
                ' HD_PasswordResetEnabled.
                HD_PasswordResetEnabled.Checked = CType(dr("PasswordResetEnabled"), Boolean)
                ' Fills the generator combos and then selects the stored generator ID in
                ' PasswordGeneratorComboBox.
                QueryPasswordGenerators(dr("PasswordGeneratorID").ToString())

                CodePage.SelectedValue = dr("CodePage").ToString()
                AuthenticationType.SelectedValue = dr("AuthenticationType").ToString()

                PreventExpiryDateModification.Checked = CType(dr("PreventExpiryDateModification"), Boolean)

                Inbuilt.Checked = CType(dr("Inbuilt"), Boolean)

                ' Zero means the reset option is off. The day box is then disabled and shows 0. A
                ' stored 30 checks the option and shows "30" in an editable box.
                If dr("ResetExpiryDate") = 0 Then
                    ExpiryDateResetOption.Checked = False
                    ResetExpiryDate.Enabled = False
                    ResetExpiryDate.Text = 0
                Else
                    ExpiryDateResetOption.Checked = True
                    ResetExpiryDate.Enabled = True
                    ResetExpiryDate.Text = CType(dr("ResetExpiryDate"), String)
                End If

                PreventDragDrop.Checked = CType(dr("PreventDragDrop"), Boolean)
                PreventBadPasswordUse.Checked = CType(dr("PreventBadPasswordUse"), Boolean)
                ProvideAccessReason.Checked = CType(dr("ProvideAccessReason"), Boolean)

                ' Only authentication type "1" shows the password panel. The stored password is
                ' written into the control's value attribute, not its Text.
                If AuthenticationType.SelectedValue = "1" Then
                    AuthPassword.Style("Display") = "block"
                    Password.Attributes.Add("value", dr("AuthenticationPassword").ToString())
                Else
                    AuthPassword.Style("Display") = "none"
                End If

                ' Type "0" forces per-session authentication off and locks it. Every other type
                ' shows the stored flag.
                If AuthenticationType.SelectedValue = "0" Then
                    AuthenticationPerSession.Enabled = False
                    AuthenticationPerSession.Checked = False
                Else
                    AuthenticationPerSession.Enabled = True
                    AuthenticationPerSession.Checked = CType(dr("AuthenticationPerSession"), Boolean)
                End If

                ' "0" means reuse checking is off. The count box then shows a default of 5 and is
                ' disabled. A stored "10" checks the option and shows 10.
                If Not dr("PreventPasswordReuse").ToString() = "0" Then
                    PreventPasswordReuseCheckBox.Checked = True
                    PreventPasswordReuse.Text = dr("PreventPasswordReuse").ToString()
                    PreventPasswordReuse.Enabled = True
                Else
                    PreventPasswordReuseCheckBox.Checked = False
                    PreventPasswordReuse.Text = "5"
                    PreventPasswordReuse.Enabled = False
                End If

                ' Same pattern as ResetExpiryDate. Zero disables the field and shows 0, and
                ' anything else enables it with the stored number.
                If dr("SetExpiryDate") = 0 Then
                    SetExpiryDateOption.Checked = False
                    SetExpiryDate.Enabled = False
                    SetExpiryDate.Text = 0
                Else
                    SetExpiryDateOption.Checked = True
                    SetExpiryDate.Enabled = True
                    SetExpiryDate.Text = CType(dr("SetExpiryDate"), String)
                End If

                ' Disable Active Directory Functions if permission has not been given to the Administrator
                If Session("AllowADActions") = False Then
                    ' The session permission is checked first. If it allows AD actions, resets
                    ' must also be enabled, and only then is the stored ShowActiveDirectoryActions
                    ' value used.
                    ShowActiveDirectoryActions.Enabled = False
                    ShowActiveDirectoryActions.Checked = False
                    ShowActiveDirectoryActions.ToolTip = "This option has been disabled by your Security Administrator(s)"
                ElseIf dr("PasswordResetEnabled") = "False" Then
                    ShowActiveDirectoryActions.Enabled = False
                    ShowActiveDirectoryActions.Checked = False
                    ShowActiveDirectoryActions.ToolTip = "This option is only available if the 'Enable Password Resets' option is checked."
                Else
                    ShowActiveDirectoryActions.Enabled = True
                    ShowActiveDirectoryActions.Checked = CType(dr("ShowActiveDirectoryActions"), Boolean)
                End If


                ' Password Reset Schedule Options - Resets via Account Discovery Functions
                EnablePasswordResetSchedule.Checked = CType(dr("EnablePasswordResetSchedule"), Boolean)
                EnablePasswordResetScheduleOriginal.Checked = CType(dr("EnablePasswordResetSchedule"), Boolean)

                ' The schedule is split on the colon, so "14:30" gives hour "14" and minute "30".
                ' A value with no colon leaves only one element, and reading index 1 would then
                ' throw.
                resetTime = dr("PasswordResetSchedule").Split(New Char() {":"c})
                AG_HourRadComboBox.SelectedValue = resetTime(0)
                AG_MinuteRadComboBox.SelectedValue = resetTime(1)

                AddDaysToExpiryDate.Text = CStr(dr("AddDaysToExpiryDate"))
            Next
        End If
        ' The table is disposed once all of its rows have been copied to the controls.
        dt.Dispose()
    End Sub

    ''' <summary>
    ''' Fetches every strength policy and loads the same list into the main policy combo and the ten
    ''' generic-field policy combos.
    ''' </summary>
    Public Sub QueryPasswordStrengthPolicies()
        Dim dt As DataTable = New DataTable()
        Dim myArray(0) As String
        myArray(0) = ""
        dt = Passwordstate.PasswordStrengthPolicy.QueryPasswordStrengthPolicy(myArray)

        If dt.Rows.Count = 0 Then
            HttpContext.Current.Session("FunctionCall") = "Page = " + Page.Request.Url.AbsolutePath + ", Method = " + System.Reflection.MethodBase.GetCurrentMethod().Name
            Response.Redirect("/error/recordnotfound.aspx", False)
        Else
            ' One result table feeds all eleven combos. Each control gets the same text, value and
            ' tooltip columns.
            FillRadComboBox(PasswordStrengthComboBox, dt, "PolicyName", "PasswordStrengthPolicyID", "PolicyDescription")

            FillRadComboBox(GenField1PasswordStrengthPolicy, dt, "PolicyName", "PasswordStrengthPolicyID", "PolicyDescription")
            FillRadComboBox(GenField2PasswordStrengthPolicy, dt, "PolicyName", "PasswordStrengthPolicyID", "PolicyDescription")
            FillRadComboBox(GenField3PasswordStrengthPolicy, dt, "PolicyName", "PasswordStrengthPolicyID", "PolicyDescription")
            FillRadComboBox(GenField4PasswordStrengthPolicy, dt, "PolicyName", "PasswordStrengthPolicyID", "PolicyDescription")
            FillRadComboBox(GenField5PasswordStrengthPolicy, dt, "PolicyName", "PasswordStrengthPolicyID", "PolicyDescription")
            FillRadComboBox(GenField6PasswordStrengthPolicy, dt, "PolicyName", "PasswordStrengthPolicyID", "PolicyDescription")
            FillRadComboBox(GenField7PasswordStrengthPolicy, dt, "PolicyName", "PasswordStrengthPolicyID", "PolicyDescription")
            FillRadComboBox(GenField8PasswordStrengthPolicy, dt, "PolicyName", "PasswordStrengthPolicyID", "PolicyDescription")
            FillRadComboBox(GenField9PasswordStrengthPolicy, dt, "PolicyName", "PasswordStrengthPolicyID", "PolicyDescription")
            FillRadComboBox(GenField10PasswordStrengthPolicy, dt, "PolicyName", "PasswordStrengthPolicyID", "PolicyDescription")
        End If
        dt.Dispose()
    End Sub

    ''' <summary>
    ''' Fetches all generators and loads them into the main generator combo and the ten
    ''' generic-field generator combos. It then selects PasswordGeneratorID in the main combo.
    ''' </summary>
    Public Sub QueryPasswordGenerators(ByVal PasswordGeneratorID As String)
        Dim dt As DataTable = New DataTable()
        Dim myArray(0) As String
        myArray(0) = ""
        dt = Passwordstate.PasswordGenerator.QueryPasswordGenerators(myArray)

        If dt.Rows.Count = 0 Then
            ' Because Redirect does not end the response here, execution continues and the
            ' selection step below still runs.
            HttpContext.Current.Session("FunctionCall") = "Page = " + Page.Request.Url.AbsolutePath + ", Method = " + System.Reflection.MethodBase.GetCurrentMethod().Name
            Response.Redirect("/error/recordnotfound.aspx", False)
        Else
            FillRadComboBox(PasswordGeneratorComboBox, dt, "GeneratorName", "PasswordGeneratorID", "GeneratorDescription")

            FillRadComboBox(GenField1PasswordGenerator, dt, "GeneratorName", "PasswordGeneratorID", "GeneratorDescription")
            FillRadComboBox(GenField2PasswordGenerator, dt, "GeneratorName", "PasswordGeneratorID", "GeneratorDescription")
            FillRadComboBox(GenField3PasswordGenerator, dt, "GeneratorName", "PasswordGeneratorID", "GeneratorDescription")
            FillRadComboBox(GenField4PasswordGenerator, dt, "GeneratorName", "PasswordGeneratorID", "GeneratorDescription")
            FillRadComboBox(GenField5PasswordGenerator, dt, "GeneratorName", "PasswordGeneratorID", "GeneratorDescription")
            FillRadComboBox(GenField6PasswordGenerator, dt, "GeneratorName", "PasswordGeneratorID", "GeneratorDescription")
            FillRadComboBox(GenField7PasswordGenerator, dt, "GeneratorName", "PasswordGeneratorID", "GeneratorDescription")
            FillRadComboBox(GenField8PasswordGenerator, dt, "GeneratorName", "PasswordGeneratorID", "GeneratorDescription")
            FillRadComboBox(GenField9PasswordGenerator, dt, "GeneratorName", "PasswordGeneratorID", "GeneratorDescription")
            FillRadComboBox(GenField10PasswordGenerator, dt, "GeneratorName", "PasswordGeneratorID", "GeneratorDescription")
        End If
        ' The table is disposed before the selection step, which reads only the parameter and the
        ' combo's items.
        dt.Dispose()

        ' this line of code is needed in case a user's personalised Generator Profile is disabled by a Security Administrator, and it is the
        ' only item in the binded dataset - in this instance, we just want the Select to say "My Personal Generator Options", rather than showing the first
        ' item in the dataset
        If Not PasswordGeneratorID = "" Then
            PasswordGeneratorComboBox.SelectedValue = PasswordGeneratorID
        End If
    End Sub

    ''' <summary>
    ''' Appends one combo item per table row, using the given text, value and tooltip column names.
    ''' For generator combos it may first add a personal-options entry.
    ''' </summary>
    Private Sub FillRadComboBox(ByVal radComboBox As Telerik.Web.UI.RadComboBox, ByVal dataTable As DataTable, ByVal myText As String, ByVal myValue As String, ByVal myToolTip As String)
        Dim i As Integer

        ' The personal-options entry applies only to the eleven generator combos. The controls are
        ' identified by their ID strings, so a renamed control would lose the entry.
        If radComboBox.ID = "PasswordGeneratorComboBox" Or
            radComboBox.ID = "GenField1PasswordGenerator" Or
            radComboBox.ID = "GenField2PasswordGenerator" Or
            radComboBox.ID = "GenField3PasswordGenerator" Or
            radComboBox.ID = "GenField4PasswordGenerator" Or
            radComboBox.ID = "GenField5PasswordGenerator" Or
            radComboBox.ID = "GenField6PasswordGenerator" Or
            radComboBox.ID = "GenField7PasswordGenerator" Or
            radComboBox.ID = "GenField8PasswordGenerator" Or
            radComboBox.ID = "GenField9PasswordGenerator" Or
            radComboBox.ID = "GenField10PasswordGenerator" Then

            ' The session flags are compared as strings. The personal entry is added only when
            ' PreventPersonalGenerator is "False", and it uses the value "0".
            If Session("PreventPersonalGenerator") = "False" Then
                Dim myComboItem As Telerik.Web.UI.RadComboBoxItem
                myComboItem = New Telerik.Web.UI.RadComboBoxItem()
                myComboItem.Text = "My Personal Generator Options"
                myComboItem.Value = "0"
                myComboItem.ToolTip = "Allow the user to use their own Password Generator options for this Password List"

                ' The entry stays in the list but is disabled when generator changes are prevented
                ' and a non-zero default generator is set. For example, "True" with default "3"
                ' disables it, while "True" with default "0" leaves it selectable.
                If Session("PreventGeneratorChange") = "True" And Session("DefaultPasswordGenerator") <> "0" Then
                    myComboItem.Enabled = False
                    myComboItem.ToolTip = "Your Passwordstate Security Administrator(s) have disabled the use of this Password Generator Policy"
                End If

                radComboBox.Items.Add(myComboItem)
            End If
        End If

        ' Rows are appended in table order after any existing items. Nothing clears the combo
        ' first, so filling it twice would duplicate its entries.
        i = 0
        While i < dataTable.Rows.Count

            Dim Item As Telerik.Web.UI.RadComboBoxItem
            ' The display text is converted to a string, while the value and tooltip are taken
            ' from the row as they are.
            Item = New Telerik.Web.UI.RadComboBoxItem(dataTable.Rows(i)(myText).ToString(), dataTable.Rows(i)(myValue))
            Item.ToolTip = dataTable.Rows(i)(myToolTip)
            radComboBox.Items.Add(Item)


            i += 1
        End While
    End Sub
End Class
