Imports System.Collections.Specialized
Imports AngleSharp.Dom
Imports AngleSharp.Html.Parser
Imports Mono.Data.Sqlite

''' <summary>
''' The started site (SITE_URL) and its database (DATABASE), as a browser and the tests' own SQL
''' see them. Each test starts from the schema's records and the template below.
''' </summary>
Public MustInherit Class SiteTest

    ''' <summary>
    ''' This path serves as the GET target, the ReturnUrl and the place where the sign-in sends the
    ''' browser back.
    ''' </summary>
    Protected Const Editor As String = "/passwords/templates/edit.aspx"

    Protected Shared ReadOnly SiteUrl As String = Environment.GetEnvironmentVariable("SITE_URL")

    ''' <summary>The session of a user who may edit template 1 and has every feature on.</summary>
    Protected Shared ReadOnly Editing As New NameValueCollection From {
        {"UserID", "alice"}, {"Permissions", "A"}, {"PasswordListTemplateID", "1"}, {"FormsBasedAuthentication", "False"},
        {"APR_Shared_Enabled", "True"}, {"ExportSharedPasswordLists", "True"}, {"PassiveNode", "False"}, {"AllowADActions", "True"},
        {"PreventPersonalGenerator", "False"}, {"PreventGeneratorChange", "False"}, {"DefaultPasswordGenerator", "0"}}

    ''' <summary>
    ''' Runs before each test. The deletes come first so the fixed ids inserted afterwards cannot
    ''' clash with rows left by earlier tests. Policy and generator rows above 1 are removed and id
    ''' 2 is added to each, which the template then points at. Template 1 is given an ACL entry for
    ''' alice and linked to list 10, which holds password 100 with GenericField1 'North'.
    ''' </summary>
    <SetUp>
    Public Sub ResetDatabase()
        Sql("DELETE FROM PasswordListTemplates; DELETE FROM PasswordListTemplatesACL; DELETE FROM FeatureAccessDenied; " &
            "DELETE FROM PasswordLists; DELETE FROM LinkedPasswordLists; DELETE FROM Passwords; " &
            "DELETE FROM PasswordStrengthPolicies WHERE PasswordStrengthPolicyID > 1; DELETE FROM PasswordGenerators WHERE PasswordGeneratorID > 1; " &
            "INSERT INTO PasswordStrengthPolicies VALUES (2, 'Strong Policy', 'Sixteen characters or more.'); " &
            "INSERT INTO PasswordGenerators VALUES (2, 'Passphrase Generator', 'Four random words.'); " &
            "INSERT INTO PasswordListTemplates (PasswordListTemplateID, PasswordList, Description, ImageFileName, Guide, PasswordStrengthPolicyID, " &
            "PasswordGeneratorID, AuthenticationType, NoApprovers, PasswordResetEnabled, PasswordResetSchedule, UserName_Settings, GenericField1_Settings) " &
            "VALUES (1, 'Network Devices', 'Switches and routers', 'green.png', '<p>Rotate <b>often</b>.</p><script>alert(1)</script>', 2, 2, '1', '2', 1, '02:30', " &
            "'True;True;;;;;;;True', 'True;False;Site;4;;;North,South;False;False'); " &
            "INSERT INTO PasswordListTemplatesACL VALUES (1, 'alice'); " &
            "INSERT INTO PasswordLists (PasswordListID, PasswordList) VALUES (10, 'Head Office'); INSERT INTO LinkedPasswordLists VALUES (10, 1); " &
            "INSERT INTO Passwords (PasswordID, PasswordListID, PasswordResetEnabled, HeartbeatEnabled, GenericField1) VALUES (100, 10, 1, 1, 'North');")
    End Sub

    Protected Shared Function Sql(ByVal statements As String, ByVal ParamArray values As Object()) As DataTable
        ' Each call opens and disposes its own connection. Write-ahead logging is requested, which
        ' in SQLite lets readers proceed while another connection writes.
        Using cn As New SqliteConnection("Data Source=" & Environment.GetEnvironmentVariable("DATABASE") & ";Journal Mode=Wal")
            cn.Open()
            Using cmd As New SqliteCommand(statements, cn)
                ' Values are bound as unnamed parameters in the order given. No test here passes
                ' any.
                For Each value In values
                    cmd.Parameters.Add(New SqliteParameter() With {.Value = value})
                Next
                Dim dt As New DataTable()
                ' Load copies the reader's rows into a new table. Callers index Rows(0) only after
                ' a SELECT; other statements give an empty table.
                dt.Load(cmd.ExecuteReader())
                Return dt
            End Using
        End Using
    End Function

    ''' <summary>The stand-in's sign-in with the given session values (after the changes: name, value), back to the editor.</summary>
    Protected Shared Function SignIn(ByVal session As NameValueCollection, ByVal changes As String()) As String
        ' The session is copied so the shared Editing collection is never changed. changes must
        ' hold whole name/value pairs, each overwriting or adding one key. For example,
        ' ("Permissions", "V") yields Editing with Permissions=V.
        Dim values As New NameValueCollection(session)
        For i = 0 To changes.Length - 1 Step 2
            values(changes(i)) = changes(i + 1)
        Next
        ' Values are escaped but keys are not. ReturnUrl is appended last as the escaped editor
        ' path, for example "&ReturnUrl=%2Fpasswords%2Ftemplates%2Fedit.aspx".
        Return "/signin.aspx?" & String.Join("&", values.AllKeys.Select(Function(k) k & "=" & Uri.EscapeDataString(values(k)))) &
               "&ReturnUrl=" & Uri.EscapeDataString(Editor)
    End Function

    ''' <summary>Signs in through the stand-in with the given session values and opens the editor.</summary>
    Protected Shared Function OpenEditor(ByVal session As NameValueCollection, ByVal ParamArray changes As String()) As Browser
        ' A new Browser starts with empty cookies. Redirects are not followed, so the sign-in only
        ' sets the session cookie, and the second GET opens the editor with it.
        Dim b As New Browser()
        b.Get(SignIn(session, changes))
        b.Get(Editor)
        Return b
    End Function

End Class

''' <summary>A browser's side of the page: cookies, the last answer, and post-backs of its form.</summary>
Public Class Browser

    ''' <summary>
    ''' One container is used for every request of this browser, which carries the session across
    ''' gets and post-backs.
    ''' </summary>
    Private ReadOnly _cookies As New CookieContainer()

    ''' <summary>
    ''' Status, Location, Html and Page describe only the last response; each Send overwrites them.
    ''' </summary>
    Public Property Status As HttpStatusCode
    Public Property Location As String
    Public Property Html As String
    Public Property Page As IDocument

    Public Sub [Get](ByVal path As String)
        Send(CType(WebRequest.Create(Url(path)), HttpWebRequest))
    End Sub

    ''' <summary>
    ''' Posts the page's form back as a browser does: every enabled field with its value, after the
    ''' given changes (name, value; Nothing unticks a box), with __EVENTTARGET set to the control.
    ''' </summary>
    Public Sub PostBack(ByVal eventTarget As String, ByVal ParamArray changes As String())
        Dim form As New List(Of KeyValuePair(Of String, String))
        ' Fields are collected the way a browser submits a form: disabled fields are skipped,
        ' unticked boxes and radios are left out, and so are submit and image inputs.
        For Each field In Page.QuerySelectorAll("form input[name], form select[name], form textarea[name]")
            If field.HasAttribute("disabled") Then Continue For
            Dim type = If(field.GetAttribute("type"), "").ToLower()
            If (type = "checkbox" OrElse type = "radio") AndAlso Not field.HasAttribute("checked") Then Continue For
            If type = "submit" OrElse type = "image" Then Continue For
            Dim value As String
            If field.LocalName = "select" Then
                ' A select sends the option marked selected, or else its first option, or "" if it
                ' has no options.
                Dim opt = If(field.QuerySelector("option[selected]"), field.QuerySelector("option"))
                value = If(opt Is Nothing, "", opt.GetAttribute("value"))
            ElseIf field.LocalName = "textarea" Then
                value = field.TextContent
            Else
                ' An input without a value sends "on" if it is a check box and "" otherwise.
                value = If(field.GetAttribute("value"), If(type = "checkbox", "on", ""))
            End If
            form.Add(New KeyValuePair(Of String, String)(field.GetAttribute("name"), value))
        Next
        ' Each change first removes every entry with that name, then adds the new value unless it
        ' is Nothing. So ("X", Nothing) sends no X at all.
        For i = 0 To changes.Length - 1 Step 2
            Dim name = changes(i)
            form.RemoveAll(Function(f) f.Key = name)
            If changes(i + 1) IsNot Nothing Then form.Add(New KeyValuePair(Of String, String)(name, changes(i + 1)))
        Next
        ' The page's own __EVENTTARGET hidden field is replaced. ASP.NET reads this field to
        ' decide which control raised the post-back.
        form.RemoveAll(Function(f) f.Key = "__EVENTTARGET")
        form.Add(New KeyValuePair(Of String, String)("__EVENTTARGET", eventTarget))
        ' Keys and values are percent-escaped, joined with "&", and sent as UTF-8.
        Dim body = Text.Encoding.UTF8.GetBytes(String.Join("&", form.Select(Function(f) Uri.EscapeDataString(f.Key) & "=" & Uri.EscapeDataString(f.Value))))
        ' The post always goes to the editor path, whatever the form's action says.
        Dim request = CType(WebRequest.Create(Url("/passwords/templates/edit.aspx")), HttpWebRequest)
        request.Method = "POST"
        request.ContentType = "application/x-www-form-urlencoded"
        Using s = request.GetRequestStream()
            s.Write(body, 0, body.Length)
        End Using
        Send(request)
    End Sub

    ''' <summary>The element with the given id, which must be on the page.</summary>
    Public Function Element(ByVal id As String) As IElement
        Dim found = Page.GetElementById(id)
        ' A missing id fails the test with its name here, instead of a null reference later.
        Assert.That(found, [Is].Not.Null, "no element " & id & " on the page")
        Return found
    End Function

    Public Function IsChecked(ByVal id As String) As Boolean
        ' This reads the checked attribute in the served HTML, the same attribute PostBack uses to
        ' decide whether to send a box.
        Return Element(id).HasAttribute("checked")
    End Function

    ''' <summary>A disabled field, or a link button that can't be clicked (no href).</summary>
    Public Function IsDisabled(ByVal id As String) As Boolean
        Dim e = Element(id)
        ' A link button rendered without href cannot be clicked, so it counts as disabled too.
        Return e.HasAttribute("disabled") OrElse (e.LocalName = "a" AndAlso Not e.HasAttribute("href"))
    End Function

    Public Function SelectedValue(ByVal id As String) As String
        ' Returns Nothing when no option carries selected, unlike PostBack, which falls back to
        ' the first option.
        Return Element(id).QuerySelector("option[selected]")?.GetAttribute("value")
    End Function

    Private Shared Function Url(ByVal path As String) As String
        Return Environment.GetEnvironmentVariable("SITE_URL") & path
    End Function

    Private Sub Send(ByVal request As HttpWebRequest)
        request.CookieContainer = _cookies
        ' Redirects are not followed, so tests can see the 302 and its Location.
        request.AllowAutoRedirect = False
        Dim response As HttpWebResponse
        Try
            response = CType(request.GetResponse(), HttpWebResponse)
        Catch ex As WebException When ex.Response IsNot Nothing
            response = CType(ex.Response, HttpWebResponse)
        End Try
        Using reader As New IO.StreamReader(response.GetResponseStream())
            Status = response.StatusCode
            Location = response.Headers("Location")
            Html = reader.ReadToEnd()
        End Using
        response.Dispose()
        ' Every response is parsed, redirects included, so Page always matches Html.
        Page = New HtmlParser().ParseDocument(Html)
    End Sub

End Class
