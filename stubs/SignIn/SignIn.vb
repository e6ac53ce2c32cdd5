' Stand-in for the product's sign-in, a service that is not rebuilt here. Served at /signin.aspx:
' every query string value goes into the session under its own name (UserID, Permissions,
' PasswordListTemplateID, ...), then the browser goes on to ReturnUrl, or to the template editor.
Public Class SignInHandler
    Implements IHttpHandler, SessionState.IRequiresSessionState

    Public ReadOnly Property IsReusable As Boolean Implements IHttpHandler.IsReusable
        Get
            Return True
        End Get
    End Property

    Public Sub ProcessRequest(ByVal context As HttpContext) Implements IHttpHandler.ProcessRequest
        For Each key As String In context.Request.QueryString.AllKeys
            If key <> "ReturnUrl" Then context.Session(key) = context.Request.QueryString(key)
        Next
        context.Response.Redirect(If(context.Request.QueryString("ReturnUrl"), "/passwords/templates/edit.aspx"), False)
    End Sub
End Class
