Imports OpenQA.Selenium
Imports OpenQA.Selenium.Chrome
Imports OpenQA.Selenium.Support.UI

''' <summary>The page in headless Chromium, through Debian's chromium and chromedriver.</summary>
Public Class BrowserTests
    Inherits SiteTest

    ''' <summary>
    ''' One browser serves every test in the class. It is started once before them and quit after
    ''' them, so tests share its session and each begins by navigating with Open.
    ''' </summary>
    Private _driver As ChromeDriver

    <OneTimeSetUp>
    Public Sub StartChromium()
        Dim options As New ChromeOptions() With {.BinaryLocation = "/usr/bin/chromium"}
        ' The background-networking, component-update and sync switches keep Chromium from making
        ' requests of its own beside the site's.
        options.AddArguments("--headless", "--no-sandbox", "--disable-gpu", "--disable-quic", "--no-first-run", "--disable-background-networking",
                             "--disable-component-update", "--disable-sync")
        ' Browser console entries at every level are captured so that
        ' ThePageLoadsWithoutScriptErrors can read them back from the log.
        options.SetLoggingPreference(LogType.Browser, LogLevel.All)
        _driver = New ChromeDriver(ChromeDriverService.CreateDefaultService("/usr/bin", "chromedriver"), options)
    End Sub

    <OneTimeTearDown>
    Public Sub StopChromium()
        _driver.Quit()
    End Sub

    Private Sub Open(ByVal ParamArray changes As String())
        ' Each test opens the address that SignIn builds from Editing and the given changes,
        ' appended to SiteUrl.
        _driver.Navigate().GoToUrl(SiteUrl & SignIn(Editing, changes))
    End Sub

    Private Function Element(ByVal id As String) As IWebElement
        Return _driver.FindElement(By.Id(id))
    End Function

    ''' <summary>Chooses the option (value, or text with byText) of a combo box as a user does.</summary>
    Private Sub Choose(ByVal id As String, ByVal value As String, Optional ByVal byText As Boolean = False)
        ' Options are matched by their value attribute, or with byText by their text, which
        ' normalize-space trims and collapses. The value goes into the selector as it stands, so
        ' it must hold no single quote.
        Element(id).FindElement(If(byText, By.XPath("option[normalize-space(.)='" & value & "']"), By.CssSelector("option[value='" & value & "']"))).Click()
    End Sub

    Private Function Chosen(ByVal id As String) As IWebElement
        Return Element(id).FindElement(By.CssSelector("option:checked"))
    End Function

    Private Sub WaitFor(ByVal condition As Func(Of IWebDriver, Boolean))
        ' Until polls the condition for up to ten seconds and throws WebDriverTimeoutException if
        ' it never becomes true.
        Call New WebDriverWait(_driver, TimeSpan.FromSeconds(10)).Until(condition)
    End Sub

    ''' <summary>The text of the alert, confirm or prompt that is open, accepted or dismissed.</summary>
    Private Function Answer(ByVal accept As Boolean) As String
        ' While no dialog is open, SwitchTo().Alert throws NoAlertPresentException, a
        ' NotFoundException that WebDriverWait ignores by default, so the wait retries until a
        ' dialog appears.
        Dim dialog = New WebDriverWait(_driver, TimeSpan.FromSeconds(10)).Until(Function(d) d.SwitchTo().Alert())
        ' The text is read first because the dialog is gone once it is accepted or dismissed.
        Dim text = dialog.Text
        If accept Then dialog.Accept() Else dialog.Dismiss()
        Return text
    End Function

    <Test>
    Public Sub ThePageLoadsWithoutScriptErrors()
        Open()
        ' Only Severe entries count, and failed resource loads are let through, so only script
        ' errors fail the test.
        Dim errors = _driver.Manage().Logs.GetLog(LogType.Browser).Where(Function(entry) entry.Level = LogLevel.Severe AndAlso Not entry.Message.Contains("Failed to load resource"))
        Assert.That(errors.Select(Function(entry) entry.Message), [Is].Empty)
        ' Both checks run in one script. typeof jQuery gives "function" when jQuery is loaded, and
        ' $find returns the NoApprovers client object, whose text must be 2.
        Assert.That(CType(_driver.ExecuteScript("return typeof jQuery + ' ' + $find('NoApprovers').get_text();"), String), [Is].EqualTo("function 2"))
    End Sub

    <Test>
    Public Sub TheTabsSwitchThePageViews()
        Open()
        Assert.That(Element("PasswordListDetailsPage").Displayed AndAlso Not Element("CustomizeFieldsPage").Displayed)
        _driver.FindElement(By.LinkText("Customize Fields")).Click()
        Assert.That(Element("CustomizeFieldsPage").Displayed AndAlso Not Element("PasswordListDetailsPage").Displayed)
        _driver.FindElement(By.LinkText("Guide")).Click()
        Assert.That(Element("GuidePage").Displayed AndAlso Not Element("CustomizeFieldsPage").Displayed)
    End Sub

    <Test>
    Public Sub TheAuthenticationTypeShowsItsPasswordAndPerSessionBox()
        Open()
        Choose("AuthenticationType", "0")
        Assert.That(Element("AuthPassword").Displayed, [Is].False)
        ' The expression is False only when the per-session box is both disabled and unchecked.
        Assert.That(Element("AuthenticationPerSession").Enabled OrElse Element("AuthenticationPerSession").Selected, [Is].False)
        Choose("AuthenticationType", "1")
        Assert.That(Element("AuthPassword").Displayed AndAlso Element("AuthenticationPerSession").Enabled)
        Choose("AuthenticationType", "5")
        Assert.That(Not Element("AuthPassword").Displayed AndAlso Element("AuthenticationPerSession").Enabled)
    End Sub

    <Test>
    Public Sub TheReuseExpiryAndApproverBoxesFollowTheirChecks()
        ' The reset setting is cleared before the page loads, so the expiry options start from
        ' that state, which the clicks below assume.
        Sql("UPDATE PasswordListTemplates SET PasswordResetEnabled = 0")
        Open()
        Element("PreventPasswordReuseCheckBox").Click()
        Assert.That(Element("PreventPasswordReuse").Enabled)
        Element("ExpiryDateResetOption").Click()
        Assert.That(Element("ResetExpiryDate").Enabled AndAlso Element("ResetExpiryDate").GetAttribute("value") = "90")
        ' A second click unchecks the option. The box is then disabled and its value goes back to
        ' 0, as the assertion checks.
        Element("ExpiryDateResetOption").Click()
        Assert.That(Not Element("ResetExpiryDate").Enabled AndAlso Element("ResetExpiryDate").GetAttribute("value") = "0")
        Element("SetExpiryDateOption").Click()
        Assert.That(Element("SetExpiryDate").Enabled AndAlso Element("SetExpiryDate").GetAttribute("value") = "90")

        ' The check and the number of approvers follow each other both ways. Checking gives 1,
        ' unchecking gives 2, choosing 1 clears the check and choosing 3 sets it.
        Element("MultipleApproversRequired").Click()
        Assert.That(Chosen("NoApprovers").Text, [Is].EqualTo("1"))
        Element("MultipleApproversRequired").Click()
        Assert.That(Chosen("NoApprovers").Text, [Is].EqualTo("2"))
        Choose("NoApprovers", "1", True)
        Assert.That(Element("MultipleApproversRequired").Selected, [Is].False)
        Choose("NoApprovers", "3", True)
        Assert.That(Element("MultipleApproversRequired").Selected)
    End Sub

    <Test>
    Public Sub AFieldTypeChangeIsConfirmedAndShowsItsOptions()
        Open()
        _driver.FindElement(By.LinkText("Customize Fields")).Click()
        Choose("GenField2FieldType", "4")
        ' Choosing a new field type opens a confirm dialog. Accepting it keeps type 4 and shows
        ' that type's settings.
        Assert.That(Answer(True), Does.Contain("Do you want to continue?"))
        Assert.That(Element("SelectField2Settings").Displayed AndAlso Not Element("PasswordField2Settings").Displayed)
        Choose("GenField2FieldType", "5")
        ' Dismissing the confirm must put the choice back to 4 and leave type 4's settings shown.
        Answer(False)
        Assert.That(Chosen("GenField2FieldType").GetAttribute("value"), [Is].EqualTo("4"))
        Assert.That(Element("SelectField2Settings").Displayed AndAlso Not Element("RadioField2Settings").Displayed)
    End Sub

    <Test>
    Public Sub AGenericFieldsTitleIsEditedInPlace()
        Open()
        _driver.FindElement(By.LinkText("Customize Fields")).Click()
        Element("GenericField1Label").Click()
        Assert.That(Element("GenericField1Textbox").Displayed AndAlso Not Element("GenericField1Label").Displayed)
        ' End moves the caret past the current title, so " Office" is appended. The expected "Site
        ' Office" means the title was "Site". Enter then ends the in-place edit.
        Element("GenericField1Textbox").SendKeys(Keys.End & " Office" & Keys.Enter)
        Assert.That(Element("GenericField1Label").Displayed AndAlso Not Element("GenericField1Textbox").Displayed)
        Assert.That(Element("GenericField1Label").Text, [Is].EqualTo("Site Office"))
    End Sub

    <Test>
    Public Sub ThePreviewsShowTheSelectedPolicyAndGenerator()
        Open()
        Element("PasswordStrengthImage").Click()
        ' The And chain requires both the policy's name and its description in the same dialog
        ' text.
        Assert.That(Answer(True), Does.Contain("Strong Policy").And.Contain("Sixteen characters or more."))
        Choose("PasswordGeneratorComboBox", "1")
        Element("GeneratePasswordButton").Click()
        Assert.That(Answer(True), Does.Contain("Default Generator").And.Contain("Twelve random letters"))
    End Sub

    <Test>
    Public Sub SaveAndCloseWaitsForARequiredName()
        Open()
        Element("PasswordList").Clear()
        Element("SaveCloseButton").Click()
        ' The dialog is accepted, and then the address still ending with Editor and the name still
        ' reading "Network Devices" show that nothing was saved.
        Answer(True)
        Assert.That(_driver.Url, Does.EndWith(Editor))
        Assert.That(Sql("SELECT PasswordList FROM PasswordListTemplates").Rows(0)(0), [Is].EqualTo("Network Devices"))
    End Sub

    <Test>
    Public Sub SaveAndCloseSavesThenGoesBackToTheList()
        Open()
        Element("Description").Clear()
        Element("Description").SendKeys("Saved from the browser")
        Element("SaveCloseButton").Click()
        Assert.That(Answer(True), Does.Contain("saved"))
        ' Leaving the page after the alert is accepted happens asynchronously, so the test waits
        ' for the address before reading the saved Description.
        WaitFor(Function(d) d.Url.EndsWith("/passwords/templates/default.aspx"))
        Assert.That(Sql("SELECT Description FROM PasswordListTemplates").Rows(0)(0), [Is].EqualTo("Saved from the browser"))
    End Sub

    <Test>
    Public Sub AChosenImagePostsBackAndShowsInThePreview()
        Open()
        Choose("ImageComboBox", "red.png")
        ' The attribute selector [src$=...] matches a src that ends with red.png. Waiting for
        ' exactly one such image lets the change take effect before the combo's selection is
        ' checked again.
        WaitFor(Function(d) d.FindElements(By.CssSelector("#NodeImage[src$='red.png']")).Count = 1)
        Assert.That(Chosen("ImageComboBox").GetAttribute("value"), [Is].EqualTo("red.png"))
    End Sub

End Class
