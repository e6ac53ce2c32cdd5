Option Strict On
Option Explicit On

Imports System.Web.UI
Imports Telerik.Web.UI

Namespace ASP
Partial Public Class passwords_templates_edit_aspx
    Inherits Global.passwords_templates_edit

    <System.Diagnostics.DebuggerNonUserCode>
    Private Sub __BuildControl__control651(ByVal __ctrl As RadComboBoxItemCollection)
        Dim item1 As RadComboBoxItem = Me.__BuildControl__control652()
        __ctrl.Add(item1)
        Dim item2 As RadComboBoxItem = Me.__BuildControl__control653()
        __ctrl.Add(item2)
        Dim item3 As RadComboBoxItem = Me.__BuildControl__control654()
        __ctrl.Add(item3)
        Dim item4 As RadComboBoxItem = Me.__BuildControl__control655()
        __ctrl.Add(item4)
        Dim item5 As RadComboBoxItem = Me.__BuildControl__control656()
        __ctrl.Add(item5)
        Dim item6 As RadComboBoxItem = Me.__BuildControl__control657()
        __ctrl.Add(item6)
        Dim item7 As RadComboBoxItem = Me.__BuildControl__control658()
        __ctrl.Add(item7)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlGenField9FieldType() As RadComboBox
        Dim combo As New RadComboBox()
        Me.GenField9FieldType = combo
        combo.ApplyStyleSheetSkin(Me)
        combo.ID = "GenField9FieldType"
        combo.Skin = "Metro"
        combo.CausesValidation = False
        combo.Width = New WebControls.Unit(320.0R, WebControls.UnitType.Pixel)
        combo.MaxHeight = New WebControls.Unit(220.0R, WebControls.UnitType.Pixel)
        combo.OnClientSelectedIndexChanging = "confirmFieldTypeChange"
        combo.OnClientSelectedIndexChanged = "showField9Settings"
        Me.__BuildControl__control651(combo.Items)
        Me.__PageInspector_SetTraceData(New Object() {combo, Nothing, 154200, 1701, False})
        Return combo
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control659() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 155901, 58, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control660() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                            Select Password Generator options." & vbCrLf & "                                                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 156030, 154, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control662() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Use Policy assigned to Password List"
        item.Value = ""
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 156501, 80, False})
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control663() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = ""
        item.IsSeparator = True
        item.CssClass = "BaseColor"
        CType(item, IAttributeAccessor).SetAttribute("style", "height: 10px !important;")
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 156647, 108, False})
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Sub __BuildControl__control661(ByVal __ctrl As RadComboBoxItemCollection)
        Dim item1 As RadComboBoxItem = Me.__BuildControl__control662()
        __ctrl.Add(item1)
        Dim item2 As RadComboBoxItem = Me.__BuildControl__control663()
        __ctrl.Add(item2)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlGenField9PasswordStrengthPolicy() As RadComboBox
        Dim combo As New RadComboBox()
        Me.GenField9PasswordStrengthPolicy = combo
        combo.ApplyStyleSheetSkin(Me)
        combo.ID = "GenField9PasswordStrengthPolicy"
        combo.Skin = "Metro"
        combo.Width = New WebControls.Unit(320.0R, WebControls.UnitType.Pixel)
        combo.CausesValidation = False
        combo.MaxHeight = New WebControls.Unit(220.0R, WebControls.UnitType.Pixel)
        CType(combo, IAttributeAccessor).SetAttribute("style", "padding-top: 5px; display: none;")
        Me.__BuildControl__control661(combo.Items)
        Me.__PageInspector_SetTraceData(New Object() {combo, Nothing, 156184, 721, False})
        Return combo
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control664() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                        <br />" & vbCrLf & "                                                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 156905, 122, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control666() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Use Generator assigned to Password List"
        item.Value = ""
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 157298, 83, False})
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control667() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = ""
        item.IsSeparator = True
        item.CssClass = "BaseColor"
        CType(item, IAttributeAccessor).SetAttribute("style", "height: 10px !important;")
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 157447, 108, False})
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Sub __BuildControl__control665(ByVal __ctrl As RadComboBoxItemCollection)
        Dim item1 As RadComboBoxItem = Me.__BuildControl__control666()
        __ctrl.Add(item1)
        Dim item2 As RadComboBoxItem = Me.__BuildControl__control667()
        __ctrl.Add(item2)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlGenField9PasswordGenerator() As RadComboBox
        Dim combo As New RadComboBox()
        Me.GenField9PasswordGenerator = combo
        combo.ApplyStyleSheetSkin(Me)
        combo.ID = "GenField9PasswordGenerator"
        combo.Skin = "Metro"
        combo.Width = New WebControls.Unit(320.0R, WebControls.UnitType.Pixel)
        combo.CausesValidation = False
        combo.MaxHeight = New WebControls.Unit(220.0R, WebControls.UnitType.Pixel)
        Me.__BuildControl__control665(combo.Items)
        Me.__PageInspector_SetTraceData(New Object() {combo, Nothing, 157027, 678, False})
        Return combo
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control668() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 157705, 58, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlPasswordField9Settings() As HtmlControls.HtmlGenericControl
        Dim div As New HtmlControls.HtmlGenericControl("div")
        Me.PasswordField9Settings = div
        div.ID = "PasswordField9Settings"
        CType(div, IAttributeAccessor).SetAttribute("style", "display: none;")
        Dim introLiteral As LiteralControl = Me.__BuildControl__control660()
        Dim strengthCombo As RadComboBox
        Dim breakLiteral As LiteralControl
        Dim generatorCombo As RadComboBox
        Dim endLiteral As LiteralControl
        Dim parser As IParserAccessor = div
        parser.AddParsedSubObject(introLiteral)
        strengthCombo = Me.__BuildControlGenField9PasswordStrengthPolicy()
        parser.AddParsedSubObject(strengthCombo)
        breakLiteral = Me.__BuildControl__control664()
        parser.AddParsedSubObject(breakLiteral)
        generatorCombo = Me.__BuildControlGenField9PasswordGenerator()
        parser.AddParsedSubObject(generatorCombo)
        endLiteral = Me.__BuildControl__control668()
        parser.AddParsedSubObject(endLiteral)
        Me.__PageInspector_SetTraceData(New Object() {div, Nothing, 155959, 1810, False})
        Return div
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control669() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 157769, 58, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control670() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                            Enter your List values below, separated by commas.<br />" & vbCrLf & "                                                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 157896, 180, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlSelectField9Values() As WebControls.TextBox
        Dim textBox As New WebControls.TextBox()
        Me.SelectField9Values = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "SelectField9Values"
        textBox.Width = New WebControls.Unit(316.0R, WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 158076, 78, False})
        Return textBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control671() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 158154, 58, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlSelectField9Settings() As HtmlControls.HtmlGenericControl
        Dim div As New HtmlControls.HtmlGenericControl("div")
        Me.SelectField9Settings = div
        div.ID = "SelectField9Settings"
        CType(div, IAttributeAccessor).SetAttribute("style", "display: none;")
        Dim introLiteral As LiteralControl = Me.__BuildControl__control670()
        Dim valuesTextBox As WebControls.TextBox
        Dim endLiteral As LiteralControl
        Dim parser As IParserAccessor = div
        parser.AddParsedSubObject(introLiteral)
        valuesTextBox = Me.__BuildControlSelectField9Values()
        parser.AddParsedSubObject(valuesTextBox)
        endLiteral = Me.__BuildControl__control671()
        parser.AddParsedSubObject(endLiteral)
        Me.__PageInspector_SetTraceData(New Object() {div, Nothing, 157827, 391, False})
        Return div
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control672() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 158218, 58, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control673() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                            Enter your Radio values below, separated by commas.<br />" & vbCrLf & "                                                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 158344, 181, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlRadioField9Values() As WebControls.TextBox
        Dim textBox As New WebControls.TextBox()
        Me.RadioField9Values = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "RadioField9Values"
        textBox.Width = New WebControls.Unit(316.0R, WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 158525, 77, False})
        Return textBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control674() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 158602, 58, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlRadioField9Settings() As HtmlControls.HtmlGenericControl
        Dim div As New HtmlControls.HtmlGenericControl("div")
        Me.RadioField9Settings = div
        div.ID = "RadioField9Settings"
        CType(div, IAttributeAccessor).SetAttribute("style", "display: none;")
        Dim introLiteral As LiteralControl = Me.__BuildControl__control673()
        Dim valuesTextBox As WebControls.TextBox
        Dim endLiteral As LiteralControl
        Dim parser As IParserAccessor = div
        parser.AddParsedSubObject(introLiteral)
        valuesTextBox = Me.__BuildControlRadioField9Values()
        parser.AddParsedSubObject(valuesTextBox)
        endLiteral = Me.__BuildControl__control674()
        parser.AddParsedSubObject(endLiteral)
        Me.__PageInspector_SetTraceData(New Object() {div, Nothing, 158276, 390, False})
        Return div
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control675() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                </tr>" & vbCrLf & "                                                 <tr>" & vbCrLf & "                                                    <td class=""alternateRow"">" & vbCrLf & "                                                        <div style=""float: left;"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 158666, 332, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlGenericField10CheckBox() As WebControls.CheckBox
        Dim checkBox As New WebControls.CheckBox()
        Me.GenericField10CheckBox = checkBox
        checkBox.ApplyStyleSheetSkin(Me)
        checkBox.ID = "GenericField10CheckBox"
        checkBox.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {checkBox, Nothing, 158998, 67, False})
        Return checkBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control676() As LiteralControl
        Dim literal As New LiteralControl("&nbsp;</div>" & vbCrLf & "                                                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 159065, 70, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlGenericField10Label() As WebControls.Label
        Dim label As New WebControls.Label()
        Me.GenericField10Label = label
        label.ApplyStyleSheetSkin(Me)
        label.ID = "GenericField10Label"
        label.Text = "Generic Field 10"
        label.CssClass = "GenField"
        CType(label, IAttributeAccessor).SetAttribute("onclick", "showTextbox(this.id);")
        CType(label, IAttributeAccessor).SetAttribute("style", "")
        Me.__PageInspector_SetTraceData(New Object() {label, Nothing, 159135, 148, False})
        Return label
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control677() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 159283, 58, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlGenericField10Textbox() As WebControls.TextBox
        Dim textBox As New WebControls.TextBox()
        Me.GenericField10Textbox = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "GenericField10Textbox"
        textBox.Text = "Generic Field 10"
        CType(textBox, IAttributeAccessor).SetAttribute("style", "display: none;")
        CType(textBox, IAttributeAccessor).SetAttribute("onblur", "hideTextbox(this.id);")
        CType(textBox, IAttributeAccessor).SetAttribute("onkeydown", "if (event.keyCode == 13) { hideTextbox(this.id); return false; }")
        Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 159341, 224, False})
        Return textBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control678() As LiteralControl
        Dim literal As New LiteralControl("   " & vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td class=""alternateRow"" style=""text-align: center;"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 159565, 169, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlGenericField10RequiredCheckBox() As WebControls.CheckBox
        Dim checkBox As New WebControls.CheckBox()
        Me.GenericField10RequiredCheckBox = checkBox
        checkBox.ApplyStyleSheetSkin(Me)
        checkBox.ID = "GenericField10RequiredCheckBox"
        checkBox.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {checkBox, Nothing, 159734, 75, False})
        Return checkBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control679() As LiteralControl
        Dim literal As New LiteralControl("</td>" & vbCrLf & "                                                    <td class=""alternateRow"" style=""text-align: center;"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 159809, 112, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlGenericField10EncryptCheckBox() As WebControls.CheckBox
        Dim checkBox As New WebControls.CheckBox()
        Me.GenericField10EncryptCheckBox = checkBox
        checkBox.ApplyStyleSheetSkin(Me)
        checkBox.ID = "GenericField10EncryptCheckBox"
        checkBox.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {checkBox, Nothing, 159921, 74, False})
        Return checkBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control680() As LiteralControl
        Dim literal As New LiteralControl("</td>" & vbCrLf & "                                                    <td class=""alternateRow"" style=""text-align: center;"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 159995, 112, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlGenericField10HideColumnCheckBox() As WebControls.CheckBox
        Dim checkBox As New WebControls.CheckBox()
        Me.GenericField10HideColumnCheckBox = checkBox
        checkBox.ApplyStyleSheetSkin(Me)
        checkBox.ID = "GenericField10HideColumnCheckBox"
        checkBox.Text = ""
        checkBox.Checked = False
        Me.__PageInspector_SetTraceData(New Object() {checkBox, Nothing, 160107, 93, False})
        Return checkBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control681() As LiteralControl
        Dim literal As New LiteralControl("</td>" & vbCrLf & "                                                    <td class=""alternateRow"">" & vbCrLf & "                                                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 160200, 142, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control683() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Text Field"
        item.Value = "1"
        item.ToolTip = "A basic single line text box custom field to allow simple text input"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 160704, 135, False})
        Return item
    End Function

End Class
End Namespace
