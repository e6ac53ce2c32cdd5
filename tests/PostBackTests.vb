''' <summary>Cancel, the image list and the two reset check boxes.</summary>
Public Class PostBackTests
    Inherits SiteTest

    <Test>
    Public Sub CancelGoesBackToTheListItCameFromAndForgetsAdministration()
        Dim b = OpenEditor(Editing)
        ' PostBack sends the page's own form with __EVENTTARGET set to CancelButton. Without
        ' administration, the redirect goes to the user's template list.
        b.PostBack("CancelButton")
        Assert.That(b.Status, [Is].EqualTo(HttpStatusCode.Found))
        Assert.That(b.Location, Does.EndWith("/passwords/templates/default.aspx"))

        ' With the ACL emptied, only administration can open the template, which makes the next
        ' GET a test of whether Cancel cleared that flag.
        Sql("DELETE FROM PasswordListTemplatesACL")
        b = OpenEditor(Editing, "NavigatedFromAdministration", "True")
        b.PostBack("CancelButton")
        Assert.That(b.Location, Does.EndWith("/admin/templates/default.aspx"))
        ' The same Browser keeps its session cookie, so this GET runs in the session Cancel just
        ' left behind.
        b.Get(Editor)
        Assert.That(b.Location, Does.EndWith("/error/recordnotfound.aspx"), "administration was not forgotten")
    End Sub

    <Test>
    Public Sub ChoosingAnImageShowsItInThePreview()
        Dim b = OpenEditor(Editing)
        ' The event target and the changed field are both the image drop-down. The new file name
        ' is expected both in the preview and as the selected option.
        b.PostBack("ImageComboBox", "ImageComboBox", "blue.png")
        Assert.That(b.Element("NodeImage").GetAttribute("src"), [Is].EqualTo("/images/LookupImages/blue.png"))
        Assert.That(b.SelectedValue("ImageComboBox"), [Is].EqualTo("blue.png"))

        ' An empty choice removes the preview element entirely rather than leaving an empty src.
        b.PostBack("ImageComboBox", "ImageComboBox", "")
        Assert.That(b.Page.GetElementById("NodeImage"), [Is].Null)
    End Sub

    <Test>
    Public Sub TickingPasswordResetsTurnsOnItsOptionsAndAlerts()
        ' Resets are turned off and the account-type settings' first part is set to False, so the
        ' ticks seen afterwards can only come from the post-back.
        Sql("UPDATE PasswordListTemplates SET PasswordResetEnabled = 0, AccountType_Settings = 'False;False;;;;;;;False'")
        ' The loop runs once per AllowADActions value. The Active Directory actions box is
        ' expected to be disabled only when the value is "False"; everything else must hold both
        ' times.
        For Each allowAD In {"True", "False"}
            Dim b = OpenEditor(Editing, "AllowADActions", allowAD)
            ' "on" is what a browser sends for a ticked box with no value attribute, matching what
            ' PostBack itself sends.
            b.PostBack("PasswordResetEnabled", "PasswordResetEnabled", "on")

            Assert.That(b.IsChecked("AccountTypeCheckBox") AndAlso b.IsChecked("UserNameCheckBox") AndAlso b.IsChecked("EnablePasswordResetSchedule"))
            Assert.That(b.IsDisabled("ShowActiveDirectoryActions"), [Is].EqualTo(allowAD = "False"))
            Assert.That(b.Html, Does.Contain("alert('The Password List has been successfully configured for synchronization with other systems."))
            ' Turning resets on is expected to disable SetExpiryDateOption and enable
            ' AddDaysToExpiryDate. The next test checks the reverse when resets are turned off.
            Assert.That(b.IsDisabled("SetExpiryDateOption") AndAlso Not b.IsDisabled("AddDaysToExpiryDate"))
        Next
    End Sub

    <Test>
    Public Sub UntickingPasswordResetsTurnsItsOptionsOff()
        ' The schedule and Active Directory actions are seeded on, so unticking resets visibly
        ' clears both.
        Sql("UPDATE PasswordListTemplates SET EnablePasswordResetSchedule = 1, ShowActiveDirectoryActions = 1")
        Dim b = OpenEditor(Editing)
        Assert.That(b.IsChecked("ShowActiveDirectoryActions"))
        ' Nothing removes the field from the posted form, which is how an unticked box reaches the
        ' server.
        b.PostBack("PasswordResetEnabled", "PasswordResetEnabled", Nothing)

        Assert.That(b.IsChecked("EnablePasswordResetSchedule") OrElse b.IsChecked("ShowActiveDirectoryActions"), [Is].False)
        Assert.That(b.IsDisabled("ShowActiveDirectoryActions"))
        Assert.That(b.Element("ShowActiveDirectoryActions").ParentElement.GetAttribute("title"), Does.Contain("only available if the 'Enable Password Resets'"))
        Assert.That(Not b.IsDisabled("SetExpiryDateOption") AndAlso b.IsDisabled("AddDaysToExpiryDate"))
        Assert.That(b.Html, Does.Not.Contain("alert('The Password List has been successfully"))
    End Sub

    <Test>
    Public Sub UntickingTheScheduleResetsItsTimeAndDays()
        ' The template is seeded with 30 days. After the schedule is unticked, the page is
        ' expected to show 00:00 and 90 days, not the stored 30.
        Sql("UPDATE PasswordListTemplates SET EnablePasswordResetSchedule = 1, AddDaysToExpiryDate = 30")
        Dim b = OpenEditor(Editing)
        b.PostBack("EnablePasswordResetSchedule", "EnablePasswordResetSchedule", Nothing)

        Assert.That(b.SelectedValue("AG_HourRadComboBox"), [Is].EqualTo("00"))
        Assert.That(b.SelectedValue("AG_MinuteRadComboBox"), [Is].EqualTo("00"))
        Assert.That(b.Element("AddDaysToExpiryDate").GetAttribute("value"), [Is].EqualTo("90"))
    End Sub

End Class
