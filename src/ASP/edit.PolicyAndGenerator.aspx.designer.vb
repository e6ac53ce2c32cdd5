Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class passwords_templates_edit_aspx
    Inherits Global.passwords_templates_edit

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlNodeImagePanel() As Global.Telerik.Web.UI.RadAjaxPanel
        Dim panel As New Global.Telerik.Web.UI.RadAjaxPanel()
        Me.NodeImagePanel = panel
        panel.ApplyStyleSheetSkin(Me)
        panel.ID = "NodeImagePanel"
        panel.Width = New Unit(100, UnitType.Percentage)
        panel.Height = New Unit(100, UnitType.Percentage)
        Dim literal1 As LiteralControl = Me.__BuildControl__control37()
        Dim parser As IParserAccessor = panel
        parser.AddParsedSubObject(literal1)
        Dim nodeImageControl As Image = Me.__BuildControlNodeImage()
        parser.AddParsedSubObject(nodeImageControl)
        Dim literal2 As LiteralControl = Me.__BuildControl__control38()
        parser.AddParsedSubObject(literal2)
        Dim imageCombo As Global.Telerik.Web.UI.RadComboBox = Me.__BuildControlImageComboBox()
        parser.AddParsedSubObject(imageCombo)
        Dim literal3 As LiteralControl = Me.__BuildControl__control41()
        parser.AddParsedSubObject(literal3)
        Dim hintButtonControl As Image = Me.__BuildControlHintButton()
        parser.AddParsedSubObject(hintButtonControl)
        Dim literal4 As LiteralControl = Me.__BuildControl__control42()
        parser.AddParsedSubObject(literal4)
        Me.__PageInspector_SetTraceData(New Object() {panel, Nothing, 38904, 1323, False})
        Return panel
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control43() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                </tr>" & vbCrLf & "                                                <tr>" & vbCrLf & "                                                    <td  valign=""top"" style=""height: 35px; width: 175px;"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 40227, 276, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabel5() As Label
        Dim label As New Label()
        Me.Label5 = label
        label.ApplyStyleSheetSkin(Me)
        label.ID = "Label5"
        label.Text = "Password Strength Policy"
        Me.__PageInspector_SetTraceData(New Object() {label, Nothing, 40503, 82, False})
        Return label
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control44() As LiteralControl
        Dim literal As New LiteralControl("<span class=""requiredField"">*</span>" & vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td  valign=""top"" style=""height: 35px;"">" & vbCrLf & "                                                    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 40585, 243, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control45() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 40917, 54, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPasswordStrengthComboBox() As Global.Telerik.Web.UI.RadComboBox
        Dim combo As New Global.Telerik.Web.UI.RadComboBox()
        Me.PasswordStrengthComboBox = combo
        combo.ApplyStyleSheetSkin(Me)
        combo.ID = "PasswordStrengthComboBox"
        combo.Skin = "Metro"
        combo.Width = New Unit(307, UnitType.Pixel)
        combo.AutoPostBack = True
        combo.CausesValidation = False
        combo.MaxHeight = New Unit(220, UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {combo, Nothing, 40971, 361, False})
        Return combo
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control46() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                    &nbsp;")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 41332, 60, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlImage1() As Image
        Dim img As New Image()
        Me.Image1 = img
        img.ApplyStyleSheetSkin(Me)
        img.ID = "Image1"
        img.ImageUrl = "~/images/viewguide.png"
        img.ImageAlign = ImageAlign.AbsMiddle
        img.ToolTip = "Select which Password Strength Policy you would like applied to this Password List"
        Me.__PageInspector_SetTraceData(New Object() {img, Nothing, 41392, 190, False})
        Return img
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control47() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                    &nbsp;")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 41582, 60, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPasswordStrengthImage() As ImageButton
        Dim button As New ImageButton()
        Me.PasswordStrengthImage = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "PasswordStrengthImage"
        button.ImageUrl = "~/images/black-strength-policies-16.png"
        button.CausesValidation = False
        button.ToolTip = "Click to view Password Strength Policy for this selection"
        button.OnClientClick = "PreviewPasswordStrengthPolicy(); return false;"
        CType(button, IAttributeAccessor).SetAttribute("style", "margin-top: 3px; position: absolute;")
        Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 41642, 313, False})
        Return button
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control48() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                    <br /><br />" & vbCrLf & "                                                    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 41955, 120, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlStrengthPolicyPanel() As Global.Telerik.Web.UI.RadAjaxPanel
        Dim panel As New Global.Telerik.Web.UI.RadAjaxPanel()
        Me.StrengthPolicyPanel = panel
        panel.ApplyStyleSheetSkin(Me)
        panel.ID = "StrengthPolicyPanel"
        panel.Width = New Unit(100, UnitType.Percentage)
        panel.Height = New Unit(100, UnitType.Percentage)
        Dim literal1 As LiteralControl = Me.__BuildControl__control45()
        Dim parser As IParserAccessor = panel
        parser.AddParsedSubObject(literal1)
        Dim combo As Global.Telerik.Web.UI.RadComboBox = Me.__BuildControlPasswordStrengthComboBox()
        parser.AddParsedSubObject(combo)
        Dim literal2 As LiteralControl = Me.__BuildControl__control46()
        parser.AddParsedSubObject(literal2)
        Dim img As Image = Me.__BuildControlImage1()
        parser.AddParsedSubObject(img)
        Dim literal3 As LiteralControl = Me.__BuildControl__control47()
        parser.AddParsedSubObject(literal3)
        Dim button As ImageButton = Me.__BuildControlPasswordStrengthImage()
        parser.AddParsedSubObject(button)
        Dim literal4 As LiteralControl = Me.__BuildControl__control48()
        parser.AddParsedSubObject(literal4)
        Me.__PageInspector_SetTraceData(New Object() {panel, Nothing, 40828, 1270, False})
        Return panel
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control49() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                </tr>" & vbCrLf & "                                                <tr>" & vbCrLf & "                                                    <td  valign=""top"" style=""height: 35px; width: 175px;"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 42098, 276, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabel6() As Label
        Dim label As New Label()
        Me.Label6 = label
        label.ApplyStyleSheetSkin(Me)
        label.ID = "Label6"
        label.Text = "Password Generator Policy"
        Me.__PageInspector_SetTraceData(New Object() {label, Nothing, 42374, 83, False})
        Return label
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control50() As LiteralControl
        Dim literal As New LiteralControl("<span class=""requiredField"">*</span>" & vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td  valign=""top"" style=""height: 35px;"">" & vbCrLf & "                                                    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 42457, 243, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control51() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 42792, 54, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPasswordGeneratorComboBox() As Global.Telerik.Web.UI.RadComboBox
        Dim combo As New Global.Telerik.Web.UI.RadComboBox()
        Me.PasswordGeneratorComboBox = combo
        combo.ApplyStyleSheetSkin(Me)
        combo.ID = "PasswordGeneratorComboBox"
        combo.Skin = "Metro"
        combo.Width = New Unit(307, UnitType.Pixel)
        combo.AutoPostBack = True
        combo.CausesValidation = False
        combo.MaxHeight = New Unit(220, UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {combo, Nothing, 42846, 362, False})
        Return combo
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control52() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                    &nbsp;")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 43208, 60, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlImage6() As Image
        Dim img As New Image()
        Me.Image6 = img
        img.ApplyStyleSheetSkin(Me)
        img.ID = "Image6"
        img.ImageUrl = "~/images/viewguide.png"
        img.ImageAlign = ImageAlign.AbsMiddle
        img.ToolTip = "Select which Password Generator Policy you would like applied to this Password List"
        Me.__PageInspector_SetTraceData(New Object() {img, Nothing, 43268, 191, False})
        Return img
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control53() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                    &nbsp;")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 43459, 60, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGeneratePasswordButton() As ImageButton
        Dim button As New ImageButton()
        Me.GeneratePasswordButton = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "GeneratePasswordButton"
        button.BorderStyle = BorderStyle.None
        button.BorderWidth = New Unit(0, UnitType.Pixel)
        button.CausesValidation = False
        button.ImageUrl = "~/images/generatepassword_embedded.png"
        button.ToolTip = "Click to view Password Generator options for this selection"
        button.OnClientClick = "PreviewPasswordGeneratorOptions(); return false;"
        CType(button, IAttributeAccessor).SetAttribute("style", "margin-top: 3px; position: absolute;")
        Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 43519, 352, False})
        Return button
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control54() As LiteralControl
        Dim literal As New LiteralControl(" " & vbCrLf & "                                                    <br /><br />" & vbCrLf & "                                                    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 43871, 121, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPasswordGeneratorPanel() As Global.Telerik.Web.UI.RadAjaxPanel
        Dim panel As New Global.Telerik.Web.UI.RadAjaxPanel()
        Me.PasswordGeneratorPanel = panel
        panel.ApplyStyleSheetSkin(Me)
        panel.ID = "PasswordGeneratorPanel"
        panel.Width = New Unit(100, UnitType.Percentage)
        panel.Height = New Unit(100, UnitType.Percentage)
        Dim literal1 As LiteralControl = Me.__BuildControl__control51()
        Dim parser As IParserAccessor = panel
        parser.AddParsedSubObject(literal1)
        Dim combo As Global.Telerik.Web.UI.RadComboBox = Me.__BuildControlPasswordGeneratorComboBox()
        parser.AddParsedSubObject(combo)
        Dim literal2 As LiteralControl = Me.__BuildControl__control52()
        parser.AddParsedSubObject(literal2)
        Dim img As Image = Me.__BuildControlImage6()
        parser.AddParsedSubObject(img)
        Dim literal3 As LiteralControl = Me.__BuildControl__control53()
        parser.AddParsedSubObject(literal3)
        Dim button As ImageButton = Me.__BuildControlGeneratePasswordButton()
        parser.AddParsedSubObject(button)
        Dim literal4 As LiteralControl = Me.__BuildControl__control54()
        parser.AddParsedSubObject(literal4)
        Me.__PageInspector_SetTraceData(New Object() {panel, Nothing, 42700, 1315, False})
        Return panel
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control55() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                </tr>" & vbCrLf & "                                                <tr>" & vbCrLf & "                                                    <td valign=""top"" style=""height: 35px; width: 175px;"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 44015, 275, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabel7() As Label
        Dim label As New Label()
        Me.Label7 = label
        label.ApplyStyleSheetSkin(Me)
        label.ID = "Label7"
        label.Text = "Code Page"
        Me.__PageInspector_SetTraceData(New Object() {label, Nothing, 44290, 67, False})
        Return label
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control56() As LiteralControl
        Dim literal As New LiteralControl("<span class=""requiredField"">*</span>" & vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td valign=""top"" style=""height: 35px;"">" & vbCrLf & "                                                    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 44357, 242, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control57() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 44682, 54, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control59() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Use Passwordstate Default Code Page"
        item.Value = ""
        item.Selected = True
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 44993, 95, False})
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control60() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Use Web Server Default Code Page"
        item.Value = "0"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 45146, 77, False})
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control61() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = ""
        item.IsSeparator = True
        item.CssClass = "BaseColor"
        CType(item, IAttributeAccessor).SetAttribute("style", "height: 10px !important;")
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 45260, 108, False})
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control62() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Arabic (864)"
        item.Value = "IBM864"
        item.ToolTip = "CodePage = IBM864"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 45426, 90, False})
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control63() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Arabic (ASMO 708)"
        item.Value = "ASMO-708"
        item.ToolTip = "CodePage = ASMO-708"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 45574, 99, False})
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control64() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Arabic (DOS)"
        item.Value = "DOS-720"
        item.ToolTip = "CodePage = DOS-720"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 45731, 92, False})
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control65() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Arabic (ISO)"
        item.Value = "iso-8859-6"
        item.ToolTip = "CodePage = iso-8859-6"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 45881, 98, False})
        Return item
    End Function
End Class
End Namespace
