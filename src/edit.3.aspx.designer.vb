Partial Public Class passwords_templates_edit
    Inherits System.Web.UI.Page

End Class
