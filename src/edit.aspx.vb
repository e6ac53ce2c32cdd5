Imports System.Data.SqlClient
Imports System.Security.Cryptography
Imports System.Data.Common
Imports System.Web
Imports Microsoft.VisualBasic
Imports System.Web.UI
Imports Passwordstate

Partial Public Class passwords_templates_edit
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Sets up a form for editing a password list template and decides which of its controls a user
    ''' may change. On the first request, Page_Load checks the session and fills the fields. It then
    ''' narrows the form in layers: first the reset-versus-expiry toggle, then a full lockdown for
    ''' users without rights, then feature switches held in session values. The layers after the
    ''' toggle only disable or hide controls, so they override anything the toggle enabled.
    ''' DisableAllControls turns the page into a read-only view, and CancelButton_Click clears the
    ''' administration flag before leaving.
    ''' </summary>
    Public Sub New()
    End Sub

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' All setup runs only on the first request. Postbacks skip this block, so values the user
        ' has typed are not overwritten by a reload.
        If Not Page.IsPostBack Then
            ' Passes the current page path to the session check before any template data is read
            ' or shown.
            Common.QuerySessionStatus(Page.Request.Url.AbsolutePath)
            ' The leading newline puts the injected styling on its own line in the page head.
            litHead.Text = System.Environment.NewLine + Common.ReturnCSSStyling()

            QueryPasswordStrengthPolicies()
            PopulateFields()
            PasswordList.Focus()

            ApplyPasswordListTemplateColumnSettings()
            ' This toggle reads PasswordResetEnabled.Checked as it stands at this point, so any
            ' call that sets that checkbox must stay above it.
            EnableDisableResetExpiryOptions()

            ' The form stays editable if either the permission value is "A" or the page was opened
            ' from administration. It is locked only when both tests fail, so a user with any
            ' other Permissions value can still edit when NavigatedFromAdministration is "True".
            If Session("Permissions") <> "A" AndAlso Session("NavigatedFromAdministration") <> "True" Then
                DisableAllControls()
            End If

            ' Hides the option for whichever authentication mode is not in use. Items are found by
            ' exact display text, so these strings must match the item text in the markup.
            If HttpContext.Current.Session("FormsBasedAuthentication") = True Then
                AuthenticationType.Items.FindItemByText("Use Active Directory Authentication").Visible = False
            Else
                AuthenticationType.Items.FindItemByText("Use Forms Based Authentication").Visible = False
            End If


            ' This per-user feature check runs after EnableDisableResetExpiryOptions, so the
            ' toggle cannot re-enable the checkbox during this request.
            If FeaturePermission.QueryFeaturesAccess("Enable Password Reset Option", Session("UserID")) = False Then
                PasswordResetEnabled.Enabled = False
                PasswordResetEnabled.ToolTip = "The Security Administrators of Passwordstate have disabled this option for your account."
            End If

            ' When the shared reset feature is off, this block disables the schedule controls that
            ' EnableDisableResetExpiryOptions may have just enabled. Moving it above that call
            ' would let them come back. The image and label tell the user why the controls are
            ' unavailable.
            If Session("APR_Shared_Enabled") = False Then
                PasswordResetEnabled.Enabled = False
                EnablePasswordResetSchedule.Enabled = False
                AG_HourRadComboBox.Enabled = False
                AG_MinuteRadComboBox.Enabled = False
                AddDaysToExpiryDate.Enabled = False
                APR_Image.Visible = True
                APR_Label.Text = "Your Security Administrator(s) have disabled this feature for Shared Password Lists.<br><br>"
                APR_Label.Visible = True
            End If

            ' Clears the check as well as disabling the box, so export shows as off rather than as
            ' a greyed-out on.
            If Session("ExportSharedPasswordLists") = False Then
                AllowExport.Checked = False
                AllowExport.Enabled = False
                AllowExport.ToolTip = "This option has been disabled by the Security Administrators of Passwordstate"
                AllowExportImage.ToolTip = "This option has been disabled by the Security Administrators of Passwordstate"
            End If

            ' Applies the same save-button lockdown as DisableAllControls, but without the
            ' permission tooltip or the NoPermissions notice. Clearing OnClientClick stops any
            ' client script attached to those buttons from running.
            If Session("PassiveNode") = True Then
                SaveButton.Enabled = False
                SaveButton.OnClientClick = Nothing
                SaveButton.CssClass = "stLink2_Disabled"
                SaveCloseButton.Enabled = False
                SaveCloseButton.OnClientClick = Nothing
                SaveCloseButton.CssClass = "stLink2_Disabled"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Reset scheduling and manual expiry setting are mutually exclusive. When reset is checked,
    ''' the schedule, hour, minute and days controls are enabled and SetExpiryDateOption and
    ''' SetExpiryDate are disabled; when unchecked, the reverse applies. DefaultSheduleAlert is
    ''' shown only when reset is off. ExpiryDateResetOption and ResetExpiryDate are not touched.
    ''' Because this method enables controls, calling it after DisableAllControls would reopen them.
    ''' </summary>
    Sub EnableDisableResetExpiryOptions()
        If PasswordResetEnabled.Checked = "True" Then
            SetExpiryDateOption.Enabled = False
            SetExpiryDate.Enabled = False
            EnablePasswordResetSchedule.Enabled = True
            AG_HourRadComboBox.Enabled = True
            AG_MinuteRadComboBox.Enabled = True
            AddDaysToExpiryDate.Enabled = True

            DefaultSheduleAlert.Visible = False
        Else
            SetExpiryDateOption.Enabled = True
            SetExpiryDate.Enabled = True
            EnablePasswordResetSchedule.Enabled = False
            AG_HourRadComboBox.Enabled = False
            AG_MinuteRadComboBox.Enabled = False
            AddDaysToExpiryDate.Enabled = False

            DefaultSheduleAlert.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Makes the page read-only by disabling both save buttons and every input, and shows the
    ''' NoPermissions notice. Any control added to the form must also be added here, or it will stay
    ''' editable for users without rights.
    ''' </summary>
    Sub DisableAllControls()
        SaveButton.Enabled = False
        SaveButton.OnClientClick = Nothing
        SaveButton.CssClass = "stLink2_Disabled"
        SaveButton.ToolTip = "You do not have the required permissions to make changes to this template."
        SaveCloseButton.Enabled = False
        SaveCloseButton.OnClientClick = Nothing
        SaveCloseButton.CssClass = "stLink2_Disabled"
        SaveCloseButton.ToolTip = "You do not have the required permissions to make changes to this template."
        NoPermissions.Visible = True

        ' These are the list-wide settings: image, name, description, strength and generator
        ' policies, code page, reset, one-time passwords, authentication and export.
        ImageComboBox.Enabled = False
        PasswordList.Enabled = False
        Description.Enabled = False
        PasswordStrengthComboBox.Enabled = False
        PasswordGeneratorComboBox.Enabled = False
        CodePage.Enabled = False
        PasswordResetEnabled.Enabled = False
        OneTimePasswords.Enabled = False
        AuthenticationType.Enabled = False
        Password.Enabled = False
        AllowExport.Enabled = False
        TimeBasedAccessRequired.Enabled = False

        ' These are the reuse, drag-and-drop, access-reason and expiry-date policy controls, which
        ' sit apart from the reset schedule group below.
        PreventPasswordReuseCheckBox.Enabled = False
        PreventPasswordReuse.Enabled = False
        PreventDragDrop.Enabled = False
        PreventBadPasswordUse.Enabled = False
        ProvideAccessReason.Enabled = False
        PreventExpiryDateModification.Enabled = False
        SetExpiryDateOption.Enabled = False
        SetExpiryDate.Enabled = False
        ExpiryDateResetOption.Enabled = False
        ResetExpiryDate.Enabled = False

        AuthenticationPerSession.Enabled = False
        ShowActiveDirectoryActions.Enabled = False

        EnablePasswordResetSchedule.Enabled = False
        AG_HourRadComboBox.Enabled = False
        AG_MinuteRadComboBox.Enabled = False
        AddDaysToExpiryDate.Enabled = False

        ' Each standard column has an include checkbox and, except for password strength, a
        ' matching required checkbox.
        UserNameCheckBox.Enabled = False
        UserNameRequiredCheckBox.Enabled = False
        DescriptionCheckBox.Enabled = False
        DescriptionRequiredCheckBox.Enabled = False
        AccountTypeCheckBox.Enabled = False
        AccountTypeRequiredCheckBox.Enabled = False
        URLCheckBox.Enabled = False
        URLRequiredCheckBox.Enabled = False
        PasswordCheckBox.Enabled = False
        PasswordRequiredCheckBox.Enabled = False
        PasswordStrengthCheckBox.Enabled = False
        ExpiryDateCheckBox.Enabled = False
        ExpiryDateRequiredCheckBox.Enabled = False
        NotesCheckBox.Enabled = False
        NotesRequiredCheckBox.Enabled = False
        ' Each of the ten generic fields has the same ten controls, listed in the same order:
        ' include, label, textbox, required, field type, strength policy, generator, select
        ' values, radio values and encrypt. A control added to one group must be added to all ten.
        GenericField1CheckBox.Enabled = False
        GenericField1Label.Enabled = False
        GenericField1Textbox.Enabled = False
        GenericField1RequiredCheckBox.Enabled = False
        GenField1FieldType.Enabled = False
        GenField1PasswordStrengthPolicy.Enabled = False
        GenField1PasswordGenerator.Enabled = False
        SelectField1Values.Enabled = False
        RadioField1Values.Enabled = False
        GenericField1EncryptCheckBox.Enabled = False
        GenericField2CheckBox.Enabled = False
        GenericField2Label.Enabled = False
        GenericField2Textbox.Enabled = False
        GenericField2RequiredCheckBox.Enabled = False
        GenField2FieldType.Enabled = False
        GenField2PasswordStrengthPolicy.Enabled = False
        GenField2PasswordGenerator.Enabled = False
        SelectField2Values.Enabled = False
        RadioField2Values.Enabled = False
        GenericField2EncryptCheckBox.Enabled = False
        GenericField3CheckBox.Enabled = False
        GenericField3Label.Enabled = False
        GenericField3Textbox.Enabled = False
        GenericField3RequiredCheckBox.Enabled = False
        GenField3FieldType.Enabled = False
        GenField3PasswordStrengthPolicy.Enabled = False
        GenField3PasswordGenerator.Enabled = False
        SelectField3Values.Enabled = False
        RadioField3Values.Enabled = False
        GenericField3EncryptCheckBox.Enabled = False
        GenericField4CheckBox.Enabled = False
        GenericField4Label.Enabled = False
        GenericField4Textbox.Enabled = False
        GenericField4RequiredCheckBox.Enabled = False
        GenField4FieldType.Enabled = False
        GenField4PasswordStrengthPolicy.Enabled = False
        GenField4PasswordGenerator.Enabled = False
        SelectField4Values.Enabled = False
        RadioField4Values.Enabled = False
        GenericField4EncryptCheckBox.Enabled = False
        GenericField5CheckBox.Enabled = False
        GenericField5Label.Enabled = False
        GenericField5Textbox.Enabled = False
        GenericField5RequiredCheckBox.Enabled = False
        GenField5FieldType.Enabled = False
        GenField5PasswordStrengthPolicy.Enabled = False
        GenField5PasswordGenerator.Enabled = False
        SelectField5Values.Enabled = False
        RadioField5Values.Enabled = False
        GenericField5EncryptCheckBox.Enabled = False
        GenericField6CheckBox.Enabled = False
        GenericField6Label.Enabled = False
        GenericField6Textbox.Enabled = False
        GenericField6RequiredCheckBox.Enabled = False
        GenField6FieldType.Enabled = False
        GenField6PasswordStrengthPolicy.Enabled = False
        GenField6PasswordGenerator.Enabled = False
        SelectField6Values.Enabled = False
        RadioField6Values.Enabled = False
        GenericField6EncryptCheckBox.Enabled = False
        GenericField7CheckBox.Enabled = False
        GenericField7Label.Enabled = False
        GenericField7Textbox.Enabled = False
        GenericField7RequiredCheckBox.Enabled = False
        GenField7FieldType.Enabled = False
        GenField7PasswordStrengthPolicy.Enabled = False
        GenField7PasswordGenerator.Enabled = False
        SelectField7Values.Enabled = False
        RadioField7Values.Enabled = False
        GenericField7EncryptCheckBox.Enabled = False
        GenericField8CheckBox.Enabled = False
        GenericField8Label.Enabled = False
        GenericField8Textbox.Enabled = False
        GenericField8RequiredCheckBox.Enabled = False
        GenField8FieldType.Enabled = False
        GenField8PasswordStrengthPolicy.Enabled = False
        GenField8PasswordGenerator.Enabled = False
        SelectField8Values.Enabled = False
        RadioField8Values.Enabled = False
        GenericField8EncryptCheckBox.Enabled = False
        GenericField9CheckBox.Enabled = False
        GenericField9Label.Enabled = False
        GenericField9Textbox.Enabled = False
        GenericField9RequiredCheckBox.Enabled = False
        GenField9FieldType.Enabled = False
        GenField9PasswordStrengthPolicy.Enabled = False
        GenField9PasswordGenerator.Enabled = False
        SelectField9Values.Enabled = False
        RadioField9Values.Enabled = False
        GenericField9EncryptCheckBox.Enabled = False
        GenericField10CheckBox.Enabled = False
        GenericField10Label.Enabled = False
        GenericField10Textbox.Enabled = False
        GenericField10RequiredCheckBox.Enabled = False
        GenField10FieldType.Enabled = False
        GenField10PasswordStrengthPolicy.Enabled = False
        GenField10PasswordGenerator.Enabled = False
        SelectField10Values.Enabled = False
        RadioField10Values.Enabled = False
        GenericField10EncryptCheckBox.Enabled = False
    End Sub

    ''' <summary>
    ''' Both branches clear NavigatedFromAdministration, so the administration bypass checked in
    ''' Page_Load does not carry over into later visits. Users who came from administration return
    ''' to the absolute admin template list. Everyone else goes to default.aspx relative to the
    ''' current folder.
    ''' </summary>
    Protected Sub CancelButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CancelButton.Click
        If Session("NavigatedFromAdministration") = "True" Then
            Session("NavigatedFromAdministration") = ""
            Response.Redirect("/admin/templates/default.aspx")
        Else
            Session("NavigatedFromAdministration") = ""
            Response.Redirect("default.aspx")
        End If
    End Sub

End Class
