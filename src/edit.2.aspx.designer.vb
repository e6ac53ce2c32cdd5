Partial Public Class passwords_templates_edit
    Inherits System.Web.UI.Page

    Public Sub New()
    End Sub

End Class
