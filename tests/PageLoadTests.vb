''' <summary>The rules of Page_Load that opening the editor rests on.</summary>
Public Class PageLoadTests
    Inherits SiteTest

    <Test>
    Public Sub OnlyAdministrationOpensATemplateTheUserHasNoAccessTo()
        ' Emptying the ACL removes alice's access to template 1. A plain request is then
        ' redirected (302 Found) to the not-found page instead of showing the template.
        Sql("DELETE FROM PasswordListTemplatesACL")
        Dim b = OpenEditor(Editing)
        Assert.That(b.Status, [Is].EqualTo(HttpStatusCode.Found))
        Assert.That(b.Location, Does.EndWith("/error/recordnotfound.aspx"))

        ' The same session plus NavigatedFromAdministration=True gets through the missing access
        ' entry and loads the stored template name.
        b = OpenEditor(Editing, "NavigatedFromAdministration", "True")
        Assert.That(b.Status, [Is].EqualTo(HttpStatusCode.OK))
        Assert.That(b.Element("PasswordList").GetAttribute("value"), [Is].EqualTo("Network Devices"))
    End Sub

    <Test>
    Public Sub WithoutEditPermissionEveryControlIsDisabled()
        ' Permissions "V" replaces Editing's "A". The page is expected to show the NoPermissions
        ' notice and disable a sample of controls: both save buttons, a text box, a drop-down, a
        ' check box and the tenth generic field's type and encrypt controls.
        Dim b = OpenEditor(Editing, "Permissions", "V")
        Assert.That(b.Page.GetElementById("NoPermissions"), [Is].Not.Null)
        For Each id In {"SaveButton", "SaveCloseButton", "PasswordList", "PasswordStrengthComboBox", "UserNameCheckBox", "GenField10FieldType", "GenericField10EncryptCheckBox"}
            ' Passing the id as the message names the control that was left enabled.
            Assert.That(b.IsDisabled(id), id)
        Next

        ' With administration set as well, the notice is expected to be gone and the fields
        ' enabled again, despite the "V" permission.
        b = OpenEditor(Editing, "Permissions", "V", "NavigatedFromAdministration", "True")
        Assert.That(b.Page.GetElementById("NoPermissions"), [Is].Null)
        Assert.That(b.IsDisabled("PasswordList"), [Is].False)
    End Sub

    <Test>
    Public Sub FormsAuthenticationHidesTheOtherAuthenticationItem()
        ' The options lambda reads the trimmed text of every option in the AuthenticationType
        ' drop-down, so each call works on whatever page it is given.
        Dim options = Function(b As Browser) b.Element("AuthenticationType").QuerySelectorAll("option").Select(Function(o) o.TextContent.Trim()).ToList()
        ' FormsBasedAuthentication decides which of the two authentication items is removed. True
        ' keeps only the forms item, and False keeps only the Active Directory item.
        Dim forms = options(OpenEditor(Editing, "FormsBasedAuthentication", "True"))
        Assert.That(forms, Has.Member("Use Forms Based Authentication").And.No.Member("Use Active Directory Authentication"))
        Dim ad = options(OpenEditor(Editing, "FormsBasedAuthentication", "False"))
        Assert.That(ad, Has.Member("Use Active Directory Authentication").And.No.Member("Use Forms Based Authentication"))
    End Sub

    <Test>
    Public Sub ADeniedResetFeatureDisablesTheResetBox()
        ' A FeatureAccessDenied row pairs a feature name with a user. Denying only the reset
        ' option for alice disables that box, puts the explanation on its parent's title, and
        ' leaves the schedule box enabled.
        Sql("INSERT INTO FeatureAccessDenied VALUES ('Enable Password Reset Option', 'alice')")
        Dim b = OpenEditor(Editing)
        Assert.That(b.IsDisabled("PasswordResetEnabled"))
        Assert.That(b.Element("PasswordResetEnabled").ParentElement.GetAttribute("title"), Does.Contain("have disabled this option for your account"))
        Assert.That(b.IsDisabled("EnablePasswordResetSchedule"), [Is].False)
    End Sub

    <Test>
    Public Sub SessionSwitchesTurnOffResetsExportAndSaving()
        ' All three session switches are changed at once, so this checks their combined effect. It
        ' does not show which switch disables which of the listed controls.
        Dim b = OpenEditor(Editing, "APR_Shared_Enabled", "False", "ExportSharedPasswordLists", "False", "PassiveNode", "True")
        For Each id In {"PasswordResetEnabled", "EnablePasswordResetSchedule", "AG_HourRadComboBox", "AG_MinuteRadComboBox", "AddDaysToExpiryDate", "AllowExport", "SaveButton", "SaveCloseButton"}
            Assert.That(b.IsDisabled(id), id)
        Next
        Assert.That(b.Element("APR_Label").TextContent, Does.Contain("have disabled this feature for Shared Password Lists"))
        ' Export is expected to be unticked as well as disabled, so a later post-back would not
        ' send it.
        Assert.That(b.IsChecked("AllowExport"), [Is].False)

        ' With Editing's defaults, none of this applies: no notice label, export ticked and Save
        ' usable.
        b = OpenEditor(Editing)
        Assert.That(b.Page.GetElementById("APR_Label"), [Is].Null)
        Assert.That(b.IsChecked("AllowExport") AndAlso Not b.IsDisabled("SaveButton"))
    End Sub

    <Test>
    Public Sub AVisitorWhoHasNotSignedInIsSentToSignIn()
        ' A fresh Browser has no cookies and so no session. Requesting the editor is expected to
        ' redirect to sign-in with the editor's path as ReturnUrl.
        Dim b As New Browser()
        b.Get(Editor)
        Assert.That(b.Status, [Is].EqualTo(HttpStatusCode.Found))
        ' IgnoreCase lets the escapes match in either letter case, for example %2f or %2F.
        Assert.That(b.Location, Does.EndWith("/signin.aspx?ReturnUrl=%2fpasswords%2ftemplates%2fedit.aspx").IgnoreCase)
    End Sub

    <Test>
    Public Sub ColumnSettingsShowEachFieldTypesPanelAndValues()
        ' Each settings string has nine semicolon-separated parts. Field 2 has type 3, a strength
        ' policy and generator of 2 in parts five and six, an empty label (so the default "Generic
        ' Field 2" shows) and encrypt True in part eight. Field 3 has type 5, options 'A,B' in
        ' part seven and hide-column True in part nine. The three flags are zeroed for the check
        ' that follows.
        Sql("UPDATE PasswordListTemplates SET GenericField2_Settings = 'True;True;;3;2;2;;True;False', GenericField3_Settings = 'True;False;Rack;5;;;A,B;False;True', " &
            "PreventPasswordReuse = 0, SetExpiryDate = 0, ResetExpiryDate = 0")
        Dim b = OpenEditor(Editing)

        Assert.That(b.Element("PasswordField2Settings").GetAttribute("style"), Does.Contain("block"))
        Assert.That(b.Element("SelectField2Settings").GetAttribute("style"), Does.Contain("none"))
        Assert.That(b.SelectedValue("GenField2PasswordStrengthPolicy"), [Is].EqualTo("2"))
        Assert.That(b.SelectedValue("GenField2PasswordGenerator"), [Is].EqualTo("2"))
        Assert.That(b.Element("GenericField2Label").TextContent, [Is].EqualTo("Generic Field 2"))
        Assert.That(b.IsChecked("GenericField2EncryptCheckBox"))
        Assert.That(b.Element("RadioField3Settings").GetAttribute("style"), Does.Contain("block"))
        Assert.That(b.Element("RadioField3Values").GetAttribute("value"), [Is].EqualTo("A,B"))
        Assert.That(b.IsChecked("GenericField3HideColumnCheckBox"))
        ' Field 4 has no seeded settings. Joining its three panel styles into one string checks
        ' that none of them is shown.
        Assert.That(b.Element("PasswordField4Settings").GetAttribute("style") & b.Element("SelectField4Settings").GetAttribute("style") &
                    b.Element("RadioField4Settings").GetAttribute("style"), Does.Not.Contain("block"))
        ' With the three flags at 0, their controls are expected to be disabled, yet
        ' PreventPasswordReuse still carries the value 5.
        For Each id In {"PreventPasswordReuse", "SetExpiryDate", "ResetExpiryDate"}
            Assert.That(b.IsDisabled(id), id)
        Next
        Assert.That(b.Element("PreventPasswordReuse").GetAttribute("value"), [Is].EqualTo("5"))
    End Sub

    <Test>
    Public Sub TheGuideComesBackSanitized()
        ' The guide is read as the text of RadEditor1. The seeded guide ends in a script element,
        ' which must not come back, while the paragraph markup must.
        Dim guide = OpenEditor(Editing).Element("RadEditor1").TextContent
        Assert.That(guide, Does.Contain("<p>Rotate <b>often</b>.</p>"))
        Assert.That(guide, Does.Not.Contain("<script"))
    End Sub

End Class
