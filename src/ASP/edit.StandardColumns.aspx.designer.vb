Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class passwords_templates_edit_aspx
    Inherits Global.passwords_templates_edit

    <DebuggerNonUserCode()>
    Private Function __BuildControlTitleCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Dim checkBox As New Global.System.Web.UI.WebControls.CheckBox()
        Me.TitleCheckBox = checkBox
        checkBox.ApplyStyleSheetSkin(Me)
        checkBox.ID = "TitleCheckBox"
        checkBox.Text = ""
        checkBox.Enabled = False
        checkBox.Checked = True
        Me.__PageInspector_SetTraceData(New Object() {checkBox, Nothing, 97498, 89, False})
        Return checkBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control369() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl("&nbsp;Title</td>" & vbCrLf & "                                    <td style=""text-align: center;"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 97587, 86, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlTitleRequiredCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Dim checkBox As New Global.System.Web.UI.WebControls.CheckBox()
        Me.TitleRequiredCheckBox = checkBox
        checkBox.ApplyStyleSheetSkin(Me)
        checkBox.ID = "TitleRequiredCheckBox"
        checkBox.Text = ""
        checkBox.Checked = True
        checkBox.Enabled = False
        Me.__PageInspector_SetTraceData(New Object() {checkBox, Nothing, 97673, 97, False})
        Return checkBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control370() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "                                    <td style=""text-align: center;"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 97770, 75, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlTitleHideColumnCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Dim checkBox As New Global.System.Web.UI.WebControls.CheckBox()
        Me.TitleHideColumnCheckBox = checkBox
        checkBox.ApplyStyleSheetSkin(Me)
        checkBox.ID = "TitleHideColumnCheckBox"
        checkBox.Text = ""
        checkBox.Checked = False
        checkBox.Enabled = False
        Me.__PageInspector_SetTraceData(New Object() {checkBox, Nothing, 97845, 100, False})
        Return checkBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control371() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "                                </tr>" & vbCrLf & "                                <tr>" & vbCrLf & "                                    <td class=""alternateRow"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 97945, 145, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlUserNameCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Dim checkBox As New Global.System.Web.UI.WebControls.CheckBox()
        Me.UserNameCheckBox = checkBox
        checkBox.ApplyStyleSheetSkin(Me)
        checkBox.ID = "UserNameCheckBox"
        checkBox.Text = ""
        checkBox.Checked = True
        Me.__PageInspector_SetTraceData(New Object() {checkBox, Nothing, 98090, 75, False})
        Return checkBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control372() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl("&nbsp;User Name</td>" & vbCrLf & "                                    <td class=""alternateRow"" style=""text-align: center;"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 98165, 111, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlUserNameRequiredCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Dim checkBox As New Global.System.Web.UI.WebControls.CheckBox()
        Me.UserNameRequiredCheckBox = checkBox
        checkBox.ApplyStyleSheetSkin(Me)
        checkBox.ID = "UserNameRequiredCheckBox"
        checkBox.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {checkBox, Nothing, 98276, 69, False})
        Return checkBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control373() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "                                    <td class=""alternateRow"" style=""text-align: center;"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 98345, 96, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlUserNameHideColumnCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Dim checkBox As New Global.System.Web.UI.WebControls.CheckBox()
        Me.UserNameHideColumnCheckBox = checkBox
        checkBox.ApplyStyleSheetSkin(Me)
        checkBox.ID = "UserNameHideColumnCheckBox"
        checkBox.Text = ""
        checkBox.Checked = False
        Me.__PageInspector_SetTraceData(New Object() {checkBox, Nothing, 98441, 87, False})
        Return checkBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control374() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "                                </tr>" & vbCrLf & "                                <tr>" & vbCrLf & "                                    <td>")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 98528, 124, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlDescriptionCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Dim checkBox As New Global.System.Web.UI.WebControls.CheckBox()
        Me.DescriptionCheckBox = checkBox
        checkBox.ApplyStyleSheetSkin(Me)
        checkBox.ID = "DescriptionCheckBox"
        checkBox.Text = ""
        checkBox.Checked = True
        Me.__PageInspector_SetTraceData(New Object() {checkBox, Nothing, 98652, 78, False})
        Return checkBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control375() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl("&nbsp;Description</td>" & vbCrLf & "                                    <td style=""text-align: center;"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 98730, 92, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlDescriptionRequiredCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Dim checkBox As New Global.System.Web.UI.WebControls.CheckBox()
        Me.DescriptionRequiredCheckBox = checkBox
        checkBox.ApplyStyleSheetSkin(Me)
        checkBox.ID = "DescriptionRequiredCheckBox"
        checkBox.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {checkBox, Nothing, 98822, 72, False})
        Return checkBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control376() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "                                    <td style=""text-align: center;"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 98894, 75, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlDescriptionHideColumnCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Dim checkBox As New Global.System.Web.UI.WebControls.CheckBox()
        Me.DescriptionHideColumnCheckBox = checkBox
        checkBox.ApplyStyleSheetSkin(Me)
        checkBox.ID = "DescriptionHideColumnCheckBox"
        checkBox.Text = ""
        checkBox.Checked = False
        Me.__PageInspector_SetTraceData(New Object() {checkBox, Nothing, 98969, 90, False})
        Return checkBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control377() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "                                </tr>" & vbCrLf & "                                <tr>" & vbCrLf & "                                    <td class=""alternateRow"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 99059, 145, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlAccountTypeCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Dim checkBox As New Global.System.Web.UI.WebControls.CheckBox()
        Me.AccountTypeCheckBox = checkBox
        checkBox.ApplyStyleSheetSkin(Me)
        checkBox.ID = "AccountTypeCheckBox"
        checkBox.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {checkBox, Nothing, 99204, 64, False})
        Return checkBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control378() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl("&nbsp;Account Type</td>" & vbCrLf & "                                    <td class=""alternateRow"" style=""text-align: center;"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 99268, 114, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlAccountTypeRequiredCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Dim checkBox As New Global.System.Web.UI.WebControls.CheckBox()
        Me.AccountTypeRequiredCheckBox = checkBox
        checkBox.ApplyStyleSheetSkin(Me)
        checkBox.ID = "AccountTypeRequiredCheckBox"
        checkBox.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {checkBox, Nothing, 99382, 72, False})
        Return checkBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control379() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "                                    <td class=""alternateRow"" style=""text-align: center;"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 99454, 96, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlAccountTypeHideColumnCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Dim checkBox As New Global.System.Web.UI.WebControls.CheckBox()
        Me.AccountTypeHideColumnCheckBox = checkBox
        checkBox.ApplyStyleSheetSkin(Me)
        checkBox.ID = "AccountTypeHideColumnCheckBox"
        checkBox.Text = ""
        checkBox.Checked = False
        Me.__PageInspector_SetTraceData(New Object() {checkBox, Nothing, 99550, 90, False})
        Return checkBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control380() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "                                </tr>" & vbCrLf & "                                <tr>" & vbCrLf & "                                    <td>")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 99640, 124, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlURLCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Dim checkBox As New Global.System.Web.UI.WebControls.CheckBox()
        Me.URLCheckBox = checkBox
        checkBox.ApplyStyleSheetSkin(Me)
        checkBox.ID = "URLCheckBox"
        checkBox.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {checkBox, Nothing, 99764, 56, False})
        Return checkBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control381() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl("&nbsp;URL</td>" & vbCrLf & "                                    <td style=""text-align: center;"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 99820, 84, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlURLRequiredCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Dim checkBox As New Global.System.Web.UI.WebControls.CheckBox()
        Me.URLRequiredCheckBox = checkBox
        checkBox.ApplyStyleSheetSkin(Me)
        checkBox.ID = "URLRequiredCheckBox"
        checkBox.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {checkBox, Nothing, 99904, 64, False})
        Return checkBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control382() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "                                    <td style=""text-align: center;"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 99968, 75, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlURLHideColumnCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Dim checkBox As New Global.System.Web.UI.WebControls.CheckBox()
        Me.URLHideColumnCheckBox = checkBox
        checkBox.ApplyStyleSheetSkin(Me)
        checkBox.ID = "URLHideColumnCheckBox"
        checkBox.Text = ""
        checkBox.Checked = False
        Me.__PageInspector_SetTraceData(New Object() {checkBox, Nothing, 100043, 82, False})
        Return checkBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control383() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "                                </tr>" & vbCrLf & "                                <tr>" & vbCrLf & "                                    <td class=""alternateRow"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 100125, 145, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPasswordCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Dim checkBox As New Global.System.Web.UI.WebControls.CheckBox()
        Me.PasswordCheckBox = checkBox
        checkBox.ApplyStyleSheetSkin(Me)
        checkBox.ID = "PasswordCheckBox"
        checkBox.Text = ""
        checkBox.Checked = True
        Me.__PageInspector_SetTraceData(New Object() {checkBox, Nothing, 100270, 75, False})
        Return checkBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control384() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl("&nbsp;Password</td>" & vbCrLf & "                                    <td class=""alternateRow"" style=""text-align: center;"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 100345, 110, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPasswordRequiredCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Dim checkBox As New Global.System.Web.UI.WebControls.CheckBox()
        Me.PasswordRequiredCheckBox = checkBox
        checkBox.ApplyStyleSheetSkin(Me)
        checkBox.ID = "PasswordRequiredCheckBox"
        checkBox.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {checkBox, Nothing, 100455, 69, False})
        Return checkBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control385() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "                                    <td class=""alternateRow"" style=""text-align: center;"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 100524, 96, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPasswordHideColumnCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Dim checkBox As New Global.System.Web.UI.WebControls.CheckBox()
        Me.PasswordHideColumnCheckBox = checkBox
        checkBox.ApplyStyleSheetSkin(Me)
        checkBox.ID = "PasswordHideColumnCheckBox"
        checkBox.Text = ""
        checkBox.Checked = False
        Me.__PageInspector_SetTraceData(New Object() {checkBox, Nothing, 100620, 87, False})
        Return checkBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control386() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "                                </tr>" & vbCrLf & "                                <tr>" & vbCrLf & "                                    <td>")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 100707, 124, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPasswordStrengthCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Dim checkBox As New Global.System.Web.UI.WebControls.CheckBox()
        Me.PasswordStrengthCheckBox = checkBox
        checkBox.ApplyStyleSheetSkin(Me)
        checkBox.ID = "PasswordStrengthCheckBox"
        checkBox.Text = ""
        checkBox.Checked = True
        Me.__PageInspector_SetTraceData(New Object() {checkBox, Nothing, 100831, 83, False})
        Return checkBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control387() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl("&nbsp;Password Strength</td>" & vbCrLf & "                                    <td style=""text-align: center;"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 100914, 98, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPasswordStrengthRequiredCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Dim checkBox As New Global.System.Web.UI.WebControls.CheckBox()
        Me.PasswordStrengthRequiredCheckBox = checkBox
        checkBox.ApplyStyleSheetSkin(Me)
        checkBox.ID = "PasswordStrengthRequiredCheckBox"
        checkBox.Text = ""
        checkBox.Checked = True
        checkBox.Enabled = False
        Me.__PageInspector_SetTraceData(New Object() {checkBox, Nothing, 101012, 107, False})
        Return checkBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control388() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "                                    <td style=""text-align: center;"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 101119, 75, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPasswordStrengthHideColumnCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Dim checkBox As New Global.System.Web.UI.WebControls.CheckBox()
        Me.PasswordStrengthHideColumnCheckBox = checkBox
        checkBox.ApplyStyleSheetSkin(Me)
        checkBox.ID = "PasswordStrengthHideColumnCheckBox"
        checkBox.Text = ""
        checkBox.Checked = False
        Me.__PageInspector_SetTraceData(New Object() {checkBox, Nothing, 101194, 95, False})
        Return checkBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control389() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "                                </tr>" & vbCrLf & "                                <tr>" & vbCrLf & "                                    <td class=""alternateRow"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 101289, 145, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlExpiryDateCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Dim checkBox As New Global.System.Web.UI.WebControls.CheckBox()
        Me.ExpiryDateCheckBox = checkBox
        checkBox.ApplyStyleSheetSkin(Me)
        checkBox.ID = "ExpiryDateCheckBox"
        checkBox.Text = ""
        checkBox.Checked = True
        Me.__PageInspector_SetTraceData(New Object() {checkBox, Nothing, 101434, 77, False})
        Return checkBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control390() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl("&nbsp;Expiry Date</td>" & vbCrLf & "                                    <td class=""alternateRow"" style=""text-align: center;"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 101511, 113, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlExpiryDateRequiredCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Dim checkBox As New Global.System.Web.UI.WebControls.CheckBox()
        Me.ExpiryDateRequiredCheckBox = checkBox
        checkBox.ApplyStyleSheetSkin(Me)
        checkBox.ID = "ExpiryDateRequiredCheckBox"
        checkBox.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {checkBox, Nothing, 101624, 71, False})
        Return checkBox
    End Function
End Class
End Namespace
