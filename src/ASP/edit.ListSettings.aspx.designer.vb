Namespace ASP
Partial Public Class passwords_templates_edit_aspx
    Inherits Global.passwords_templates_edit

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control229() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                </tr>" & vbCrLf & "                                            </table>" & vbCrLf & "                                        </fieldset>" & vbCrLf & vbCrLf & "                                        <br />" & vbCrLf & vbCrLf & "                                            <fieldset style=""width: 530px; padding-left: 7px; padding-bottom: 10px;"">" & vbCrLf & "                                            <legend>Password List Settings&nbsp;&nbsp;")

        __PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 72571, 480, True})
        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlImage13() As Global.System.Web.UI.WebControls.Image

        Dim __ctrl As Global.System.Web.UI.WebControls.Image

        __ctrl = New Global.System.Web.UI.WebControls.Image
        Me.Image13 = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "Image13"

        __ctrl.ImageUrl = "~/images/comment.png"

        __ctrl.ToolTip = "Please choose which options you would like applied to the Password List."

        __PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 73051, 156, False})
        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control230() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("</legend>" & vbCrLf & "                                                ")

        __PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 73207, 59, True})
        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlPasswordResetEnabled() As Global.System.Web.UI.WebControls.CheckBox

        Dim __ctrl As Global.System.Web.UI.WebControls.CheckBox

        __ctrl = New Global.System.Web.UI.WebControls.CheckBox
        Me.PasswordResetEnabled = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "PasswordResetEnabled"

        __ctrl.AutoPostBack = True

        __PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 73266, 77, False})
        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control231() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(" Enable Password Resets - allows password resetting with other systems&nbsp;")

        __PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 73343, 76, True})
        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlImage5() As Global.System.Web.UI.WebControls.Image

        Dim __ctrl As Global.System.Web.UI.WebControls.Image

        __ctrl = New Global.System.Web.UI.WebControls.Image
        Me.Image5 = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "Image5"

        __ctrl.ImageUrl = "~/images/viewguide.png"

        __ctrl.ToolTip = "Selecting this option will allow the use of Password Reset Scripts for resetting pas" & _
            "swords on remote systems"

        __PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 73419, 193, False})
        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control232() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(" " & vbCrLf & "                                                <br />" & vbCrLf & "                                                ")

        __PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 73612, 107, True})
        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlOneTimePasswords() As Global.System.Web.UI.WebControls.CheckBox

        Dim __ctrl As Global.System.Web.UI.WebControls.CheckBox

        __ctrl = New Global.System.Web.UI.WebControls.CheckBox
        Me.OneTimePasswords = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "OneTimePasswords"

        __ctrl.AutoPostBack = True

        __PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 73719, 73, False})
        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control233() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(" Enable One-Time Password Generation&nbsp;")

        __PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 73792, 42, True})
        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlImage10() As Global.System.Web.UI.WebControls.Image

        Dim __ctrl As Global.System.Web.UI.WebControls.Image

        __ctrl = New Global.System.Web.UI.WebControls.Image
        Me.Image10 = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "Image10"

        __ctrl.ImageUrl = "~/images/viewguide.png"

        __ctrl.ToolTip = "When enabled, the password record will show additional fields for generating One-Time" & _
            " Passwords, as per the TOTP standard"

        __PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 73834, 207, False})
        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control234() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(" " & vbCrLf & "                                                <br />" & vbCrLf & "                                                ")

        __PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 74041, 107, True})
        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlAllowExport() As Global.System.Web.UI.WebControls.CheckBox

        Dim __ctrl As Global.System.Web.UI.WebControls.CheckBox

        __ctrl = New Global.System.Web.UI.WebControls.CheckBox
        Me.AllowExport = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "AllowExport"

        __PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 74148, 48, False})
        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control235() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(" Allow Password List to be Exported&nbsp;")

        __PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 74196, 41, True})
        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlAllowExportImage() As Global.System.Web.UI.WebControls.Image

        Dim __ctrl As Global.System.Web.UI.WebControls.Image

        __ctrl = New Global.System.Web.UI.WebControls.Image
        Me.AllowExportImage = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "AllowExportImage"

        __ctrl.ImageUrl = "~/images/viewguide.png"

        __ctrl.ToolTip = "Only Password List Administrators and Security Administrators are able to export Pass" & _
            "word Lists"

        __PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 74237, 190, False})
        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control236() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(" " & vbCrLf & "                                                <br /> " & vbCrLf & "                                                ")

        __PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 74427, 108, True})
        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlTimeBasedAccessRequired() As Global.System.Web.UI.WebControls.CheckBox

        Dim __ctrl As Global.System.Web.UI.WebControls.CheckBox

        __ctrl = New Global.System.Web.UI.WebControls.CheckBox
        Me.TimeBasedAccessRequired = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "TimeBasedAccessRequired"

        __PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 74535, 60, False})
        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control237() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(" Time Based Access Mandatory&nbsp;")

        __PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 74595, 34, True})
        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlImage3() As Global.System.Web.UI.WebControls.Image

        Dim __ctrl As Global.System.Web.UI.WebControls.Image

        __ctrl = New Global.System.Web.UI.WebControls.Image
        Me.Image3 = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "Image3"

        __ctrl.ImageUrl = "~/images/viewguide.png"

        __ctrl.ToolTip = "By selecting this option you will enforce Time Based Access to all Passwords in the " & _
            "List"

        __PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 74629, 173, False})
        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control238() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(" " & vbCrLf & "                                                <br />  " & vbCrLf & "                                                ")

        __PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 74802, 109, True})
        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlMultipleApproversRequired() As Global.System.Web.UI.WebControls.CheckBox

        Dim __ctrl As Global.System.Web.UI.WebControls.CheckBox

        __ctrl = New Global.System.Web.UI.WebControls.CheckBox
        Me.MultipleApproversRequired = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "MultipleApproversRequired"

        __ctrl.Checked = False

        __ctrl.AutoPostBack = False

        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("onclick", "MultipleApproversClicked();")

        __PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 74911, 137, False})
        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control239() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(" Multiple Approvers Mandatory - a total of" & vbCrLf & "                                                ")

        __PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 75048, 92, True})
        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control241() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "1"

        __ctrl.Value = "1"

        __PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 75451, 46, False})
        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control242() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "2"

        __ctrl.Value = "2"

        __PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 75555, 46, False})
        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control243() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "3"

        __ctrl.Value = "3"

        __PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 75659, 46, False})
        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control244() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "4"

        __ctrl.Value = "4"

        __PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 75763, 46, False})
        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control245() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "5"

        __ctrl.Value = "5"

        __PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 75867, 46, False})
        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control240(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)

        __ctrl.Add(Me.__BuildControl__control241())

        __ctrl.Add(Me.__BuildControl__control242())

        __ctrl.Add(Me.__BuildControl__control243())

        __ctrl.Add(Me.__BuildControl__control244())

        __ctrl.Add(Me.__BuildControl__control245())

    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlNoApprovers() As Global.Telerik.Web.UI.RadComboBox

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox

        __ctrl = New Global.Telerik.Web.UI.RadComboBox
        Me.NoApprovers = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "NoApprovers"

        __ctrl.Skin = "Metro"

        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(34, Global.System.Web.UI.WebControls.UnitType.Pixel)

        __ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(220, Global.System.Web.UI.WebControls.UnitType.Pixel)

        __ctrl.AutoPostBack = False

        __ctrl.OnClientSelectedIndexChanged = "NoApproversClicked"

        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-top: -3px;")

        Me.__BuildControl__control240(__ctrl.Items)

        __PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 75140, 907, False})
        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control246() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(" approver(s) are required for this List " & vbCrLf & "                                                <br />" & vbCrLf & "                                                ")

        __PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 76047, 146, True})
        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlPreventPasswordReuseCheckBox() As Global.System.Web.UI.WebControls.CheckBox

        Dim __ctrl As Global.System.Web.UI.WebControls.CheckBox

        __ctrl = New Global.System.Web.UI.WebControls.CheckBox
        Me.PreventPasswordReuseCheckBox = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "PreventPasswordReuseCheckBox"

        __ctrl.Checked = True

        __ctrl.AutoPostBack = False

        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("onclick", "PreventPasswordReuseClicked();")

        __PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 76193, 142, False})
        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control247() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(" Prevent Password reuse for the last " & vbCrLf & "                                                ")

        __PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 76335, 87, True})
        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlPreventPasswordReuse() As Global.System.Web.UI.WebControls.TextBox

        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

        __ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.PreventPasswordReuse = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "PreventPasswordReuse"

        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(30, Global.System.Web.UI.WebControls.UnitType.Pixel)

        __ctrl.MaxLength = 255

        __ctrl.Text = "5"

        __PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 76422, 106, False})
        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control248() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(" passwords " & vbCrLf & "                                                <br />" & vbCrLf & "                                                ")

        __PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 76528, 117, True})
        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlDisableNotifications() As Global.System.Web.UI.WebControls.CheckBox

        Dim __ctrl As Global.System.Web.UI.WebControls.CheckBox

        __ctrl = New Global.System.Web.UI.WebControls.CheckBox
        Me.DisableNotifications = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "DisableNotifications"

        __PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 76645, 57, False})
        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control249() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(" Disable Email Notifications for this Password List" & vbCrLf & "                                                <br />" & vbCrLf & "                                                ")

        __PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 76702, 157, True})
        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlForcePasswordGenerator() As Global.System.Web.UI.WebControls.CheckBox

        Dim __ctrl As Global.System.Web.UI.WebControls.CheckBox

        __ctrl = New Global.System.Web.UI.WebControls.CheckBox
        Me.ForcePasswordGenerator = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "ForcePasswordGenerator"

        __PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 76859, 59, False})
        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control250() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(" Force the use of the selected Password Generator Policy" & vbCrLf & "                                                <br />" & vbCrLf & "                                                ")

        __PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 76918, 162, True})
        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlHidePasswords() As Global.System.Web.UI.WebControls.CheckBox

        Dim __ctrl As Global.System.Web.UI.WebControls.CheckBox

        __ctrl = New Global.System.Web.UI.WebControls.CheckBox
        Me.HidePasswords = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "HidePasswords"

        __PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 77080, 50, False})
        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control251() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(" Hide Passwords from Non-Admin users, and disable copy-to-clipboard feature" & vbCrLf & "                                                <br />" & vbCrLf & "                                                ")

        __PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 77130, 181, True})
        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlShowGuide() As Global.System.Web.UI.WebControls.CheckBox

        Dim __ctrl As Global.System.Web.UI.WebControls.CheckBox

        __ctrl = New Global.System.Web.UI.WebControls.CheckBox
        Me.ShowGuide = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "ShowGuide"

        __PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 77311, 46, False})
        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control252() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(" Popup the Guide on each access to this Password List" & vbCrLf & "                                                <br />" & vbCrLf & "                                                ")

        __PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 77357, 159, True})
        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlPreventDragDrop() As Global.System.Web.UI.WebControls.CheckBox

        Dim __ctrl As Global.System.Web.UI.WebControls.CheckBox

        __ctrl = New Global.System.Web.UI.WebControls.CheckBox
        Me.PreventDragDrop = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "PreventDragDrop"

        __PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 77516, 52, False})
        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control253() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(" Prevent Non-Admin users from Dragging and Dropping this Password List&nbsp;")

        __PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 77568, 76, True})
        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlImage12() As Global.System.Web.UI.WebControls.Image

        Dim __ctrl As Global.System.Web.UI.WebControls.Image

        __ctrl = New Global.System.Web.UI.WebControls.Image
        Me.Image12 = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "Image12"

        __ctrl.ImageUrl = "~/images/viewguide.png"

        __ctrl.ToolTip = "Prevent Drag and Drop in the Navigation Tree on the left hand pane."

        __PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 77644, 153, False})
        Return __ctrl

    End Function

End Class
End Namespace
