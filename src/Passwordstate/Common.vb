Imports System.Configuration

Namespace Passwordstate

    Public Class Common

        ''' <summary>
        ''' Sends a visitor who has not signed in (no UserID in the session) to the sign-in page,
        ''' which brings them back to the given path afterwards.
        ''' </summary>
        Public Shared Sub QuerySessionStatus(ByVal path As String)
            Dim context = HttpContext.Current
            If String.IsNullOrEmpty(CStr(context.Session("UserID"))) Then
                context.Response.Redirect("/signin.aspx?ReturnUrl=" & HttpUtility.UrlEncode(path))
            End If
        End Sub

        ''' <summary>The head markup that links the site's style sheet, named in web.config.</summary>
        Public Shared Function ReturnCSSStyling() As String
            Return "<link href=""" & HttpUtility.HtmlAttributeEncode(ConfigurationManager.AppSettings("CSSStyling")) & """ rel=""stylesheet"" type=""text/css"" />"
        End Function

    End Class

End Namespace
