''' <summary>Opening the editor for a template.</summary>
Public Class OpenEditorTests
    Inherits SiteTest

    <Test>
    Public Sub TheEditorShowsTheTemplatesStoredValues()
        ' OpenEditor signs in with the Editing session (user alice, template 1) and then requests
        ' the editor, so every expected value below comes from the template row that ResetDatabase
        ' inserts before each test.
        Dim b = OpenEditor(Editing)

        ' Passing b.Html as the message puts the whole page body into the failure output when the
        ' status is not OK.
        Assert.That(b.Status, [Is].EqualTo(HttpStatusCode.OK), b.Html)
        Assert.That(b.Element("PasswordList").GetAttribute("value"), [Is].EqualTo("Network Devices"))
        Assert.That(b.Element("Description").GetAttribute("value"), [Is].EqualTo("Switches and routers"))
        ' The seeded UserName_Settings 'True;True;;;;;;;True' has True in its first, second and
        ' ninth parts, and all three boxes are expected to be ticked.
        Assert.That(b.IsChecked("UserNameCheckBox") AndAlso b.IsChecked("UserNameRequiredCheckBox") AndAlso b.IsChecked("UserNameHideColumnCheckBox"))
        Assert.That(b.Element("GenericField1Label").TextContent, [Is].EqualTo("Site"))
        ' "4" is the fourth semicolon-separated part of the seeded GenericField1_Settings
        ' 'True;False;Site;4;;;North,South;False;False'. With that type, the select-list panel is
        ' expected to show with the seventh part as its options.
        Assert.That(b.SelectedValue("GenField1FieldType"), [Is].EqualTo("4"))
        Assert.That(b.Element("SelectField1Values").GetAttribute("value"), [Is].EqualTo("North,South"))
        Assert.That(b.Element("SelectField1Settings").GetAttribute("style"), Does.Contain("block"))
        Assert.That(b.SelectedValue("PasswordStrengthComboBox"), [Is].EqualTo("2"))
        Assert.That(b.SelectedValue("PasswordGeneratorComboBox"), [Is].EqualTo("2"))
        Assert.That(b.SelectedValue("ImageComboBox"), [Is].EqualTo("green.png"))
        ' The preview's src is the stored ImageFileName placed under /images/LookupImages/.
        Assert.That(b.Element("NodeImage").GetAttribute("src"), [Is].EqualTo("/images/LookupImages/green.png"))
    End Sub

End Class
