Imports System.Web.UI
Imports Telerik.Web.UI

Namespace ASP
Partial Public Class passwords_templates_edit_aspx
    Inherits Global.passwords_templates_edit

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control522() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 128909, 58, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField5Textbox() As WebControls.TextBox
        Dim textBox As New WebControls.TextBox()
        GenericField5Textbox = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "GenericField5Textbox"
        textBox.Text = "Generic Field 5"
        CType(textBox, IAttributeAccessor).SetAttribute("style", "display: none;")
        CType(textBox, IAttributeAccessor).SetAttribute("onblur", "hideTextbox(this.id);")
        CType(textBox, IAttributeAccessor).SetAttribute("onkeydown", "if (event.keyCode == 13) { hideTextbox(this.id); return false; }")
        Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 128967, 222, False})
        Return textBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control523() As LiteralControl
        Dim literal As New LiteralControl(" " & vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td style=""text-align: center;"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 129189, 146, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField5RequiredCheckBox() As WebControls.CheckBox
        Dim checkBox As New WebControls.CheckBox()
        GenericField5RequiredCheckBox = checkBox
        checkBox.ApplyStyleSheetSkin(Me)
        checkBox.ID = "GenericField5RequiredCheckBox"
        checkBox.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {checkBox, Nothing, 129335, 74, False})
        Return checkBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control524() As LiteralControl
        Dim literal As New LiteralControl("</td>" & vbCrLf & "                                                    <td style=""text-align: center;"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 129409, 91, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField5EncryptCheckBox() As WebControls.CheckBox
        Dim checkBox As New WebControls.CheckBox()
        GenericField5EncryptCheckBox = checkBox
        checkBox.ApplyStyleSheetSkin(Me)
        checkBox.ID = "GenericField5EncryptCheckBox"
        checkBox.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {checkBox, Nothing, 129500, 73, False})
        Return checkBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control525() As LiteralControl
        Dim literal As New LiteralControl("</td>" & vbCrLf & "                                                    <td style=""text-align: center;"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 129573, 91, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField5HideColumnCheckBox() As WebControls.CheckBox
        Dim checkBox As New WebControls.CheckBox()
        GenericField5HideColumnCheckBox = checkBox
        checkBox.ApplyStyleSheetSkin(Me)
        checkBox.ID = "GenericField5HideColumnCheckBox"
        checkBox.Text = ""
        checkBox.Checked = False
        Me.__PageInspector_SetTraceData(New Object() {checkBox, Nothing, 129664, 92, False})
        Return checkBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control526() As LiteralControl
        Dim literal As New LiteralControl("</td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 129756, 121, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control528() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Text Field"
        item.Value = "1"
        item.ToolTip = "A basic single line text box custom field to allow simple text input"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 130237, 135, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control529() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Free Text Field (unlimited text)"
        item.Value = "2"
        item.ToolTip = "A multiline text area custom field to allow input of longer text strings"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 130434, 160, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control530() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Password"
        item.Value = "3"
        item.ToolTip = "A masked password field"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 130656, 87, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control531() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Select List"
        item.Value = "4"
        item.ToolTip = "A single select list with a configurable list of options"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 130805, 123, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control532() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Radio Buttons"
        item.Value = "5"
        item.ToolTip = "A list of radio buttons"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 130969, 92, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control533() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Date Picker"
        item.Value = "6"
        item.ToolTip = "A date field with a popup date calendar for choosing the date"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 131123, 128, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control534() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "URL Field"
        item.Value = "7"
        item.ToolTip = "A URL field which can be clicked on to open a web site"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 131313, 119, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control527(ByVal __ctrl As RadComboBoxItemCollection)
        Dim textItem As RadComboBoxItem = __BuildControl__control528()
        __ctrl.Add(textItem)
        Dim freeTextItem As RadComboBoxItem = __BuildControl__control529()
        __ctrl.Add(freeTextItem)
        Dim passwordItem As RadComboBoxItem = __BuildControl__control530()
        __ctrl.Add(passwordItem)
        Dim selectItem As RadComboBoxItem = __BuildControl__control531()
        __ctrl.Add(selectItem)
        Dim radioItem As RadComboBoxItem = __BuildControl__control532()
        __ctrl.Add(radioItem)
        Dim dateItem As RadComboBoxItem = __BuildControl__control533()
        __ctrl.Add(dateItem)
        Dim urlItem As RadComboBoxItem = __BuildControl__control534()
        __ctrl.Add(urlItem)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenField5FieldType() As RadComboBox
        Dim comboBox As New RadComboBox()
        GenField5FieldType = comboBox
        comboBox.ApplyStyleSheetSkin(Me)
        comboBox.ID = "GenField5FieldType"
        comboBox.Skin = "Metro"
        comboBox.CausesValidation = False
        Dim size As New WebControls.Unit(320.0R, WebControls.UnitType.Pixel)
        comboBox.Width = size
        size = New WebControls.Unit(220.0R, WebControls.UnitType.Pixel)
        comboBox.MaxHeight = size
        comboBox.OnClientSelectedIndexChanging = "confirmFieldTypeChange"
        comboBox.OnClientSelectedIndexChanged = "showField5Settings"
        __BuildControl__control527(comboBox.Items)
        Me.__PageInspector_SetTraceData(New Object() {comboBox, Nothing, 129877, 1701, False})
        Return comboBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control535() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 131578, 58, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control536() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                            Select Password Generator options." & vbCrLf & "                                                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 131707, 154, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control538() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Use Policy assigned to Password List"
        item.Value = ""
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 132178, 80, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control539() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = ""
        item.IsSeparator = True
        item.CssClass = "BaseColor"
        CType(item, IAttributeAccessor).SetAttribute("style", "height: 10px !important;")
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 132324, 108, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control537(ByVal __ctrl As RadComboBoxItemCollection)
        Dim policyItem As RadComboBoxItem = __BuildControl__control538()
        __ctrl.Add(policyItem)
        Dim separatorItem As RadComboBoxItem = __BuildControl__control539()
        __ctrl.Add(separatorItem)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenField5PasswordStrengthPolicy() As RadComboBox
        Dim comboBox As New RadComboBox()
        GenField5PasswordStrengthPolicy = comboBox
        comboBox.ApplyStyleSheetSkin(Me)
        comboBox.ID = "GenField5PasswordStrengthPolicy"
        comboBox.Skin = "Metro"
        Dim size As New WebControls.Unit(320.0R, WebControls.UnitType.Pixel)
        comboBox.Width = size
        comboBox.CausesValidation = False
        size = New WebControls.Unit(220.0R, WebControls.UnitType.Pixel)
        comboBox.MaxHeight = size
        CType(comboBox, IAttributeAccessor).SetAttribute("style", "padding-top: 5px; display: none;")
        __BuildControl__control537(comboBox.Items)
        Me.__PageInspector_SetTraceData(New Object() {comboBox, Nothing, 131861, 721, False})
        Return comboBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control540() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                        <br />" & vbCrLf & "                                                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 132582, 122, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control542() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Use Generator assigned to Password List"
        item.Value = ""
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 132975, 83, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control543() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = ""
        item.IsSeparator = True
        item.CssClass = "BaseColor"
        CType(item, IAttributeAccessor).SetAttribute("style", "height: 10px !important;")
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 133124, 108, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control541(ByVal __ctrl As RadComboBoxItemCollection)
        Dim generatorItem As RadComboBoxItem = __BuildControl__control542()
        __ctrl.Add(generatorItem)
        Dim separatorItem As RadComboBoxItem = __BuildControl__control543()
        __ctrl.Add(separatorItem)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenField5PasswordGenerator() As RadComboBox
        Dim comboBox As New RadComboBox()
        GenField5PasswordGenerator = comboBox
        comboBox.ApplyStyleSheetSkin(Me)
        comboBox.ID = "GenField5PasswordGenerator"
        comboBox.Skin = "Metro"
        Dim size As New WebControls.Unit(320.0R, WebControls.UnitType.Pixel)
        comboBox.Width = size
        comboBox.CausesValidation = False
        size = New WebControls.Unit(220.0R, WebControls.UnitType.Pixel)
        comboBox.MaxHeight = size
        __BuildControl__control541(comboBox.Items)
        Me.__PageInspector_SetTraceData(New Object() {comboBox, Nothing, 132704, 678, False})
        Return comboBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control544() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 133382, 58, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPasswordField5Settings() As HtmlControls.HtmlGenericControl
        Dim div As New HtmlControls.HtmlGenericControl("div")
        PasswordField5Settings = div
        div.ID = "PasswordField5Settings"
        CType(div, IAttributeAccessor).SetAttribute("style", "display: none;")
        Dim introLiteral As LiteralControl = __BuildControl__control536()
        Dim policyComboBox As RadComboBox
        Dim breakLiteral As LiteralControl
        Dim generatorComboBox As RadComboBox
        Dim endLiteral As LiteralControl
        Dim parser As IParserAccessor = div
        parser.AddParsedSubObject(introLiteral)
        policyComboBox = __BuildControlGenField5PasswordStrengthPolicy()
        parser.AddParsedSubObject(policyComboBox)
        breakLiteral = __BuildControl__control540()
        parser.AddParsedSubObject(breakLiteral)
        generatorComboBox = __BuildControlGenField5PasswordGenerator()
        parser.AddParsedSubObject(generatorComboBox)
        endLiteral = __BuildControl__control544()
        parser.AddParsedSubObject(endLiteral)
        Me.__PageInspector_SetTraceData(New Object() {div, Nothing, 131636, 1810, False})
        Return div
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control545() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 133446, 58, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control546() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                            Enter your List values below, separated by commas.<br />" & vbCrLf & "                                                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 133573, 180, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlSelectField5Values() As WebControls.TextBox
        Dim textBox As New WebControls.TextBox()
        SelectField5Values = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "SelectField5Values"
        Dim size As New WebControls.Unit(316.0R, WebControls.UnitType.Pixel)
        textBox.Width = size
        Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 133753, 78, False})
        Return textBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control547() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 133831, 58, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlSelectField5Settings() As HtmlControls.HtmlGenericControl
        Dim div As New HtmlControls.HtmlGenericControl("div")
        SelectField5Settings = div
        div.ID = "SelectField5Settings"
        CType(div, IAttributeAccessor).SetAttribute("style", "display: none;")
        Dim introLiteral As LiteralControl = __BuildControl__control546()
        Dim valuesTextBox As WebControls.TextBox
        Dim endLiteral As LiteralControl
        Dim parser As IParserAccessor = div
        parser.AddParsedSubObject(introLiteral)
        valuesTextBox = __BuildControlSelectField5Values()
        parser.AddParsedSubObject(valuesTextBox)
        endLiteral = __BuildControl__control547()
        parser.AddParsedSubObject(endLiteral)
        Me.__PageInspector_SetTraceData(New Object() {div, Nothing, 133504, 391, False})
        Return div
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control548() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 133895, 58, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control549() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                            Enter your Radio values below, separated by commas.<br />" & vbCrLf & "                                                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 134021, 181, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadioField5Values() As WebControls.TextBox
        Dim textBox As New WebControls.TextBox()
        RadioField5Values = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "RadioField5Values"
        Dim size As New WebControls.Unit(316.0R, WebControls.UnitType.Pixel)
        textBox.Width = size
        Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 134202, 77, False})
        Return textBox
    End Function

End Class
End Namespace
