Imports System.Web.UI
Imports Telerik.Web.UI

Namespace ASP
Partial Public Class passwords_templates_edit_aspx
    Inherits Global.passwords_templates_edit

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control443() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                            Select Password Generator options." & vbCrLf & "                                                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 113524, 154, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control445() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Use Policy assigned to Password List"
        item.Value = ""
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 113995, 80, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control446() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = ""
        item.IsSeparator = True
        item.CssClass = "BaseColor"
        CType(item, IAttributeAccessor).SetAttribute("style", "height: 10px !important;")
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 114141, 108, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control444(ByVal __ctrl As RadComboBoxItemCollection)
        Dim policyItem As RadComboBoxItem = Me.__BuildControl__control445()
        __ctrl.Add(policyItem)
        Dim separatorItem As RadComboBoxItem = Me.__BuildControl__control446()
        __ctrl.Add(separatorItem)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenField2PasswordStrengthPolicy() As RadComboBox
        Dim combo As New RadComboBox()
        Me.GenField2PasswordStrengthPolicy = combo
        combo.ApplyStyleSheetSkin(Me)
        combo.ID = "GenField2PasswordStrengthPolicy"
        combo.Skin = "Metro"
        combo.Width = New WebControls.Unit(320.0R, WebControls.UnitType.Pixel)
        combo.CausesValidation = False
        combo.MaxHeight = New WebControls.Unit(220.0R, WebControls.UnitType.Pixel)
        CType(combo, IAttributeAccessor).SetAttribute("style", "padding-top: 5px; display: none;")
        Me.__BuildControl__control444(combo.Items)
        Me.__PageInspector_SetTraceData(New Object() {combo, Nothing, 113678, 721, False})
        Return combo
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control447() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                        <br />" & vbCrLf & "                                                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 114399, 122, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control449() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Use Generator assigned to Password List"
        item.Value = ""
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 114792, 83, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control450() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = ""
        item.IsSeparator = True
        item.CssClass = "BaseColor"
        CType(item, IAttributeAccessor).SetAttribute("style", "height: 10px !important;")
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 114941, 108, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control448(ByVal __ctrl As RadComboBoxItemCollection)
        Dim generatorItem As RadComboBoxItem = Me.__BuildControl__control449()
        __ctrl.Add(generatorItem)
        Dim separatorItem As RadComboBoxItem = Me.__BuildControl__control450()
        __ctrl.Add(separatorItem)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenField2PasswordGenerator() As RadComboBox
        Dim combo As New RadComboBox()
        Me.GenField2PasswordGenerator = combo
        combo.ApplyStyleSheetSkin(Me)
        combo.ID = "GenField2PasswordGenerator"
        combo.Skin = "Metro"
        combo.Width = New WebControls.Unit(320.0R, WebControls.UnitType.Pixel)
        combo.CausesValidation = False
        combo.MaxHeight = New WebControls.Unit(220.0R, WebControls.UnitType.Pixel)
        Me.__BuildControl__control448(combo.Items)
        Me.__PageInspector_SetTraceData(New Object() {combo, Nothing, 114521, 678, False})
        Return combo
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control451() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 115199, 58, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPasswordField2Settings() As HtmlControls.HtmlGenericControl
        Dim container As New HtmlControls.HtmlGenericControl("div")
        Me.PasswordField2Settings = container
        container.ID = "PasswordField2Settings"
        CType(container, IAttributeAccessor).SetAttribute("style", "display: none;")
        Dim introLiteral As LiteralControl = Me.__BuildControl__control443()
        Dim strengthCombo As RadComboBox
        Dim breakLiteral As LiteralControl
        Dim generatorCombo As RadComboBox
        Dim closingLiteral As LiteralControl
        Dim parser As IParserAccessor = container
        parser.AddParsedSubObject(introLiteral)
        strengthCombo = Me.__BuildControlGenField2PasswordStrengthPolicy()
        parser.AddParsedSubObject(strengthCombo)
        breakLiteral = Me.__BuildControl__control447()
        parser.AddParsedSubObject(breakLiteral)
        generatorCombo = Me.__BuildControlGenField2PasswordGenerator()
        parser.AddParsedSubObject(generatorCombo)
        closingLiteral = Me.__BuildControl__control451()
        parser.AddParsedSubObject(closingLiteral)
        Me.__PageInspector_SetTraceData(New Object() {container, Nothing, 113453, 1810, False})
        Return container
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control452() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 115263, 58, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control453() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                            Enter your List values below, separated by commas.<br />" & vbCrLf & "                                                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 115390, 180, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlSelectField2Values() As WebControls.TextBox
        Dim textBox As New WebControls.TextBox()
        Me.SelectField2Values = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "SelectField2Values"
        textBox.Width = New WebControls.Unit(316.0R, WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 115570, 78, False})
        Return textBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control454() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 115648, 58, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlSelectField2Settings() As HtmlControls.HtmlGenericControl
        Dim container As New HtmlControls.HtmlGenericControl("div")
        Me.SelectField2Settings = container
        container.ID = "SelectField2Settings"
        CType(container, IAttributeAccessor).SetAttribute("style", "display: none;")
        Dim introLiteral As LiteralControl = Me.__BuildControl__control453()
        Dim valuesTextBox As WebControls.TextBox
        Dim closingLiteral As LiteralControl
        Dim parser As IParserAccessor = container
        parser.AddParsedSubObject(introLiteral)
        valuesTextBox = Me.__BuildControlSelectField2Values()
        parser.AddParsedSubObject(valuesTextBox)
        closingLiteral = Me.__BuildControl__control454()
        parser.AddParsedSubObject(closingLiteral)
        Me.__PageInspector_SetTraceData(New Object() {container, Nothing, 115321, 391, False})
        Return container
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control455() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 115712, 58, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control456() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                            Enter your Radio values below, separated by commas.<br />" & vbCrLf & "                                                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 115838, 181, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadioField2Values() As WebControls.TextBox
        Dim textBox As New WebControls.TextBox()
        Me.RadioField2Values = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "RadioField2Values"
        textBox.Width = New WebControls.Unit(316.0R, WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 116019, 77, False})
        Return textBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control457() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 116096, 58, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadioField2Settings() As HtmlControls.HtmlGenericControl
        Dim container As New HtmlControls.HtmlGenericControl("div")
        Me.RadioField2Settings = container
        container.ID = "RadioField2Settings"
        CType(container, IAttributeAccessor).SetAttribute("style", "display: none;")
        Dim introLiteral As LiteralControl = Me.__BuildControl__control456()
        Dim valuesTextBox As WebControls.TextBox
        Dim closingLiteral As LiteralControl
        Dim parser As IParserAccessor = container
        parser.AddParsedSubObject(introLiteral)
        valuesTextBox = Me.__BuildControlRadioField2Values()
        parser.AddParsedSubObject(valuesTextBox)
        closingLiteral = Me.__BuildControl__control457()
        parser.AddParsedSubObject(closingLiteral)
        Me.__PageInspector_SetTraceData(New Object() {container, Nothing, 115770, 390, False})
        Return container
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control458() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                </tr>" & vbCrLf & "                                                <tr>" & vbCrLf & "                                                    <td><div style=""float: left;"">" & vbCrLf & "                                                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 116160, 310, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField3CheckBox() As WebControls.CheckBox
        Dim checkBox As New WebControls.CheckBox()
        Me.GenericField3CheckBox = checkBox
        checkBox.ApplyStyleSheetSkin(Me)
        checkBox.ID = "GenericField3CheckBox"
        checkBox.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {checkBox, Nothing, 116470, 66, False})
        Return checkBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control459() As LiteralControl
        Dim literal As New LiteralControl("&nbsp;</div>" & vbCrLf & "                                                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 116536, 70, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField3Label() As WebControls.Label
        Dim label As New WebControls.Label()
        Me.GenericField3Label = label
        label.ApplyStyleSheetSkin(Me)
        label.ID = "GenericField3Label"
        label.Text = "Generic Field 3"
        label.CssClass = "GenField"
        CType(label, IAttributeAccessor).SetAttribute("onclick", "showTextbox(this.id);")
        CType(label, IAttributeAccessor).SetAttribute("style", "")
        Me.__PageInspector_SetTraceData(New Object() {label, Nothing, 116606, 146, False})
        Return label
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control460() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 116752, 58, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField3Textbox() As WebControls.TextBox
        Dim textBox As New WebControls.TextBox()
        Me.GenericField3Textbox = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "GenericField3Textbox"
        textBox.Text = "Generic Field 3"
        CType(textBox, IAttributeAccessor).SetAttribute("style", "display: none;")
        CType(textBox, IAttributeAccessor).SetAttribute("onblur", "hideTextbox(this.id);")
        CType(textBox, IAttributeAccessor).SetAttribute("onkeydown", "if (event.keyCode == 13) { hideTextbox(this.id); return false; }")
        Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 116810, 222, False})
        Return textBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control461() As LiteralControl
        Dim literal As New LiteralControl(" " & vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td style=""text-align: center;"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 117032, 146, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField3RequiredCheckBox() As WebControls.CheckBox
        Dim checkBox As New WebControls.CheckBox()
        Me.GenericField3RequiredCheckBox = checkBox
        checkBox.ApplyStyleSheetSkin(Me)
        checkBox.ID = "GenericField3RequiredCheckBox"
        checkBox.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {checkBox, Nothing, 117178, 74, False})
        Return checkBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control462() As LiteralControl
        Dim literal As New LiteralControl("</td>" & vbCrLf & "                                                    <td style=""text-align: center;"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 117252, 91, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField3EncryptCheckBox() As WebControls.CheckBox
        Dim checkBox As New WebControls.CheckBox()
        Me.GenericField3EncryptCheckBox = checkBox
        checkBox.ApplyStyleSheetSkin(Me)
        checkBox.ID = "GenericField3EncryptCheckBox"
        checkBox.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {checkBox, Nothing, 117343, 73, False})
        Return checkBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control463() As LiteralControl
        Dim literal As New LiteralControl("</td>" & vbCrLf & "                                                    <td style=""text-align: center;"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 117416, 91, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField3HideColumnCheckBox() As WebControls.CheckBox
        Dim checkBox As New WebControls.CheckBox()
        Me.GenericField3HideColumnCheckBox = checkBox
        checkBox.ApplyStyleSheetSkin(Me)
        checkBox.ID = "GenericField3HideColumnCheckBox"
        checkBox.Text = ""
        checkBox.Checked = False
        Me.__PageInspector_SetTraceData(New Object() {checkBox, Nothing, 117507, 92, False})
        Return checkBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control464() As LiteralControl
        Dim literal As New LiteralControl("</td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 117599, 121, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control466() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Text Field"
        item.Value = "1"
        item.ToolTip = "A basic single line text box custom field to allow simple text input"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 118080, 135, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control467() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Free Text Field (unlimited text)"
        item.Value = "2"
        item.ToolTip = "A multiline text area custom field to allow input of longer text strings"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 118277, 160, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control468() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Password"
        item.Value = "3"
        item.ToolTip = "A masked password field"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 118499, 87, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control469() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Select List"
        item.Value = "4"
        item.ToolTip = "A single select list with a configurable list of options"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 118648, 123, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control470() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Radio Buttons"
        item.Value = "5"
        item.ToolTip = "A list of radio buttons"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 118812, 92, False})
        Return item
    End Function

End Class
End Namespace
