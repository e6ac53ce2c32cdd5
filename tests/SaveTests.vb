Imports Mono.Data.Sqlite

''' <summary>Save and Save &amp; Close.</summary>
Public Class SaveTests
    Inherits SiteTest

    ''' <summary>
    ''' The row is read straight from the database after a post, so the asserts check what Save
    ''' stored rather than what the page shows.
    ''' </summary>
    Private Shared Function Template() As DataRow
        Return Sql("SELECT * FROM PasswordListTemplates WHERE PasswordListTemplateID = 1").Rows(0)
    End Function

    ''' <summary>
    ''' Password 100 belongs to list 10, which ResetDatabase links to template 1. Save is expected
    ''' to reach it through that link.
    ''' </summary>
    Private Shared Function Password() As DataRow
        Return Sql("SELECT * FROM Passwords WHERE PasswordID = 100").Rows(0)
    End Function

    <Test>
    Public Sub SaveStoresTheTemplateAndItsColumnsAndUpdatesTheLinkedLists()
        Dim b = OpenEditor(Editing)
        ' The changes rename the template, replace the description and guide, untick hide-column,
        ' and relabel field 1. The options " East , West,," carry spaces and empty entries. The
        ' strength policy is set to 1 and approvers to 3.
        b.PostBack("SaveButton", "PasswordList", "Core Network", "Description", "All switches", "RadEditor1", "<p>New guide</p>",
                   "UserNameHideColumnCheckBox", Nothing, "GenericField1Textbox", "Location", "SelectField1Values", " East , West,,",
                   "PasswordStrengthComboBox", "1", "NoApprovers", "3")

        Assert.That(b.Status, [Is].EqualTo(HttpStatusCode.OK), b.Html)
        ' A plain Save emits TemplateSettingsSaved('False'); Save & Close emits 'True'.
        Assert.That(b.Html, Does.Contain("TemplateSettingsSaved('False');"))
        Dim t = Template()
        Assert.That(t("PasswordList"), [Is].EqualTo("Core Network"))
        Assert.That(t("Description"), [Is].EqualTo("All switches"))
        Assert.That(t("Guide"), [Is].EqualTo("<p>New guide</p>"))
        Assert.That(t("PasswordStrengthPolicyID"), [Is].EqualTo(1))
        Assert.That(t("NoApprovers"), [Is].EqualTo("3"))
        ' The seeded value was 'True;True;;;;;;;True'. Unticking hide-column turns only the ninth
        ' part to False.
        Assert.That(t("UserName_Settings"), [Is].EqualTo("True;True;;;;;;;False"))
        ' The label goes into part three, and the options are trimmed with empty entries dropped:
        ' " East , West,," becomes "East,West".
        Assert.That(t("GenericField1_Settings"), [Is].EqualTo("True;False;Location;4;;;East,West;False;False"))
        ' The linked list keeps its own name, "Head Office", but takes the template's strength
        ' policy, guide and column settings.
        Dim list = Sql("SELECT PasswordList, PasswordStrengthPolicyID, Guide, UserName_Settings, GenericField1_Settings FROM PasswordLists WHERE PasswordListID = 10").Rows(0)
        Assert.That(list("PasswordList"), [Is].EqualTo("Head Office"))
        Assert.That(list("PasswordStrengthPolicyID"), [Is].EqualTo(1))
        Assert.That(list("Guide"), [Is].EqualTo("<p>New guide</p>"))
        Assert.That(list("GenericField1_Settings"), [Is].EqualTo(t("GenericField1_Settings")))
    End Sub

    <Test>
    Public Sub SaveAndCloseTellsThePageToGoBack()
        Dim b = OpenEditor(Editing)
        b.PostBack("SaveCloseButton", "PasswordList", "Closed")

        Assert.That(b.Html, Does.Contain("TemplateSettingsSaved('True');"))
        Assert.That(Template()("PasswordList"), [Is].EqualTo("Closed"))
    End Sub

    <Test>
    Public Sub ASemicolonInAFieldNameOrOptionsBoxIsRefusedWithAnAlert()
        ' Every combination of the two buttons and two boxes is tried. Type 5 is posted so the
        ' radio options box is the one read.
        For Each button In {"SaveButton", "SaveCloseButton"}
            For Each box In {"RadioField2Values", "GenericField2Textbox"}
                Dim b = OpenEditor(Editing)
                b.PostBack(button, "PasswordList", "Not Stored", "GenField2FieldType", "5", box, "Yes;No")

                ' Semicolons separate the parts of the stored settings strings, and the page
                ' refuses them in names and option lists. Nothing is saved, not even the changed
                ' PasswordList.
                Assert.That(b.Html, Does.Contain("alert('Please do not use semi-colons (;) for Field Names, Select Lists and Radio Buttons.')"))
                Assert.That(b.Html, Does.Not.Contain("TemplateSettingsSaved('"))
                Assert.That(Template()("PasswordList"), [Is].EqualTo("Network Devices"))
            Next
        Next
    End Sub

    <Test>
    Public Sub TogglingTheScheduleSetsOrClearsThePasswordsRotation()
        Dim b = OpenEditor(Editing)
        ' Turning the schedule on is expected to copy it to password 100: the flag, hour and
        ' minute joined as "04:15", and 30 days. HeartbeatEnabled is expected to be True.
        b.PostBack("SaveButton", "EnablePasswordResetSchedule", "on", "AG_HourRadComboBox", "04", "AG_MinuteRadComboBox", "15", "AddDaysToExpiryDate", "30")
        Dim p = Password()
        Assert.That(p("EnablePasswordResetSchedule"), [Is].True)
        Assert.That(p("PasswordResetSchedule"), [Is].EqualTo("04:15"))
        Assert.That(p("AddDaysToExpiryDate"), [Is].EqualTo(30))
        Assert.That(p("HeartbeatEnabled"), [Is].True)

        b = OpenEditor(Editing)
        ' Turning both the schedule and resets off is expected to clear the password's schedule to
        ' an empty string and turn its reset and heartbeat flags off.
        b.PostBack("SaveButton", "EnablePasswordResetSchedule", Nothing, "PasswordResetEnabled", Nothing)
        p = Password()
        Assert.That(p("EnablePasswordResetSchedule"), [Is].False)
        Assert.That(p("PasswordResetSchedule"), [Is].EqualTo(""))
        Assert.That(p("PasswordResetEnabled"), [Is].False)
        Assert.That(p("HeartbeatEnabled"), [Is].False)
    End Sub

    <Test>
    Public Sub TheScheduleIsLeftAloneWhenItsFlagDidNotChange()
        Dim b = OpenEditor(Editing)
        ' The schedule flag is not ticked in this post and is not set on the seeded template, so
        ' it does not change. Neither the unticked reset box nor the 30 days is expected to reach
        ' the password.
        b.PostBack("SaveButton", "PasswordResetEnabled", Nothing, "AddDaysToExpiryDate", "30")
        Dim p = Password()
        Assert.That(p("PasswordResetEnabled"), [Is].True)
        Assert.That(p("AddDaysToExpiryDate"), [Is].EqualTo(0))
    End Sub

    <Test>
    Public Sub AChangedFieldTypeEmptiesThatFieldInTheLinkedListsPasswords()
        ' One call runs two statements. List 10 gets field 1 with type 4 and field 3 with type 1,
        ' and every password gets 'A' in field 3.
        Sql("UPDATE PasswordLists SET GenericField1_Settings = 'True;False;Site;4;;;North,South;False;False', GenericField3_Settings = 'False;False;;1;;;;False;False'; " &
            "UPDATE Passwords SET GenericField3 = 'A'")
        Dim b = OpenEditor(Editing)
        ' Field 1's type changes from 4 to 1. Only that field's password values are expected to be
        ' emptied, and the list's settings take the new type in their fourth part.
        b.PostBack("SaveButton", "GenField1FieldType", "1")

        Assert.That(b.Status, [Is].EqualTo(HttpStatusCode.OK), b.Html)
        Dim p = Password()
        Assert.That(p("GenericField1"), [Is].EqualTo(""))
        Assert.That(p("GenericField3"), [Is].EqualTo("A"), "a field whose type did not change keeps its values")
        ' Rows(0)(0) is the first column of the first row; list 10 is the only list ResetDatabase
        ' creates.
        Assert.That(Sql("SELECT GenericField1_Settings FROM PasswordLists").Rows(0)(0), Does.StartWith("True;False;Site;1;"))
    End Sub

    <Test>
    Public Sub TheEncryptFlagEncryptsAndDecryptsTheFieldOnce()
        Dim b = OpenEditor(Editing)
        ' Ticking encrypt is expected to store field 1 of password 100 as something other than
        ' "North", and to set part eight of the template's settings to True.
        b.PostBack("SaveButton", "GenericField1EncryptCheckBox", "on")
        Assert.That(b.Status, [Is].EqualTo(HttpStatusCode.OK), b.Html)
        Dim encrypted = Password()("GenericField1")
        Assert.That(encrypted, [Is].Not.EqualTo("North"))
        Assert.That(Template()("GenericField1_Settings"), Does.EndWith(";True;False"))

        ' The page after the first Save still has the box ticked. A second Save must leave the
        ' stored value exactly as it was, so the field is not encrypted twice.
        b.PostBack("SaveButton")
        Assert.That(Password()("GenericField1"), [Is].EqualTo(encrypted), "a second Save converts again")

        ' A fresh open shows the tick from the stored settings. Unticking it is expected to bring
        ' back the plain "North".
        b = OpenEditor(Editing)
        Assert.That(b.IsChecked("GenericField1EncryptCheckBox"))
        b.PostBack("SaveButton", "GenericField1EncryptCheckBox", Nothing)
        Assert.That(Password()("GenericField1"), [Is].EqualTo("North"))
    End Sub

End Class
