Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
    Partial Public Class passwords_templates_edit_aspx
        Inherits Global.passwords_templates_edit

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control630(ByVal __ctrl As Telerik.Web.UI.RadComboBoxItemCollection)
            Dim firstItem As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control631()
            __ctrl.Add(firstItem)
            Dim secondItem As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control632()
            __ctrl.Add(secondItem)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlGenField8PasswordStrengthPolicy() As Telerik.Web.UI.RadComboBox
            Dim combo As New Telerik.Web.UI.RadComboBox()
            GenField8PasswordStrengthPolicy = combo
            combo.ApplyStyleSheetSkin(Me)
            combo.ID = "GenField8PasswordStrengthPolicy"
            combo.Skin = "Metro"
            combo.Width = New Unit(320.0R, UnitType.Pixel)
            combo.CausesValidation = False
            combo.MaxHeight = New Unit(220.0R, UnitType.Pixel)
            CType(combo, IAttributeAccessor).SetAttribute("style", "padding-top: 5px; display: none;")
            __BuildControl__control630(combo.Items)
            __PageInspector_SetTraceData(New Object() {combo, Nothing, 150156, 721, False})
            Return combo
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control633() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "                                                        <br />" & vbCrLf & "                                                        ")
            __PageInspector_SetTraceData(New Object() {literal, Nothing, 150877, 122, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control635() As Telerik.Web.UI.RadComboBoxItem
            Dim item As New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Use Generator assigned to Password List"
            item.Value = ""
            __PageInspector_SetTraceData(New Object() {item, Nothing, 151270, 83, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control636() As Telerik.Web.UI.RadComboBoxItem
            Dim item As New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = ""
            item.IsSeparator = True
            item.CssClass = "BaseColor"
            CType(item, IAttributeAccessor).SetAttribute("style", "height: 10px !important;")
            __PageInspector_SetTraceData(New Object() {item, Nothing, 151419, 108, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control634(ByVal __ctrl As Telerik.Web.UI.RadComboBoxItemCollection)
            Dim firstItem As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control635()
            __ctrl.Add(firstItem)
            Dim secondItem As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control636()
            __ctrl.Add(secondItem)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlGenField8PasswordGenerator() As Telerik.Web.UI.RadComboBox
            Dim combo As New Telerik.Web.UI.RadComboBox()
            GenField8PasswordGenerator = combo
            combo.ApplyStyleSheetSkin(Me)
            combo.ID = "GenField8PasswordGenerator"
            combo.Skin = "Metro"
            combo.Width = New Unit(320.0R, UnitType.Pixel)
            combo.CausesValidation = False
            combo.MaxHeight = New Unit(220.0R, UnitType.Pixel)
            __BuildControl__control634(combo.Items)
            __PageInspector_SetTraceData(New Object() {combo, Nothing, 150999, 678, False})
            Return combo
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control637() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "                                                        ")
            __PageInspector_SetTraceData(New Object() {literal, Nothing, 151677, 58, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlPasswordField8Settings() As HtmlGenericControl
            Dim container As New HtmlGenericControl("div")
            PasswordField8Settings = container
            container.ID = "PasswordField8Settings"
            CType(container, IAttributeAccessor).SetAttribute("style", "display: none;")
            Dim leadingLiteral As LiteralControl = __BuildControl__control629()
            Dim strengthCombo As Telerik.Web.UI.RadComboBox
            Dim middleLiteral As LiteralControl
            Dim generatorCombo As Telerik.Web.UI.RadComboBox
            Dim trailingLiteral As LiteralControl
            Dim parser As IParserAccessor = container
            parser.AddParsedSubObject(leadingLiteral)
            strengthCombo = __BuildControlGenField8PasswordStrengthPolicy()
            parser.AddParsedSubObject(strengthCombo)
            middleLiteral = __BuildControl__control633()
            parser.AddParsedSubObject(middleLiteral)
            generatorCombo = __BuildControlGenField8PasswordGenerator()
            parser.AddParsedSubObject(generatorCombo)
            trailingLiteral = __BuildControl__control637()
            parser.AddParsedSubObject(trailingLiteral)
            __PageInspector_SetTraceData(New Object() {container, Nothing, 149931, 1810, False})
            Return container
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control638() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "                                                        ")
            __PageInspector_SetTraceData(New Object() {literal, Nothing, 151741, 58, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control639() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "                                                            Enter your List values below, separated by commas.<br />" & vbCrLf & "                                                            ")
            __PageInspector_SetTraceData(New Object() {literal, Nothing, 151868, 180, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlSelectField8Values() As TextBox
            Dim valuesBox As New TextBox()
            SelectField8Values = valuesBox
            valuesBox.ApplyStyleSheetSkin(Me)
            valuesBox.ID = "SelectField8Values"
            valuesBox.Width = New Unit(316.0R, UnitType.Pixel)
            __PageInspector_SetTraceData(New Object() {valuesBox, Nothing, 152048, 78, False})
            Return valuesBox
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control640() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "                                                        ")
            __PageInspector_SetTraceData(New Object() {literal, Nothing, 152126, 58, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlSelectField8Settings() As HtmlGenericControl
            Dim container As New HtmlGenericControl("div")
            SelectField8Settings = container
            container.ID = "SelectField8Settings"
            CType(container, IAttributeAccessor).SetAttribute("style", "display: none;")
            Dim leadingLiteral As LiteralControl = __BuildControl__control639()
            Dim valuesBox As TextBox
            Dim trailingLiteral As LiteralControl
            Dim parser As IParserAccessor = container
            parser.AddParsedSubObject(leadingLiteral)
            valuesBox = __BuildControlSelectField8Values()
            parser.AddParsedSubObject(valuesBox)
            trailingLiteral = __BuildControl__control640()
            parser.AddParsedSubObject(trailingLiteral)
            __PageInspector_SetTraceData(New Object() {container, Nothing, 151799, 391, False})
            Return container
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control641() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "                                                        ")
            __PageInspector_SetTraceData(New Object() {literal, Nothing, 152190, 58, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control642() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "                                                            Enter your Radio values below, separated by commas.<br />" & vbCrLf & "                                                            ")
            __PageInspector_SetTraceData(New Object() {literal, Nothing, 152316, 181, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadioField8Values() As TextBox
            Dim valuesBox As New TextBox()
            RadioField8Values = valuesBox
            valuesBox.ApplyStyleSheetSkin(Me)
            valuesBox.ID = "RadioField8Values"
            valuesBox.Width = New Unit(316.0R, UnitType.Pixel)
            __PageInspector_SetTraceData(New Object() {valuesBox, Nothing, 152497, 77, False})
            Return valuesBox
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control643() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "                                                        ")
            __PageInspector_SetTraceData(New Object() {literal, Nothing, 152574, 58, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadioField8Settings() As HtmlGenericControl
            Dim container As New HtmlGenericControl("div")
            RadioField8Settings = container
            container.ID = "RadioField8Settings"
            CType(container, IAttributeAccessor).SetAttribute("style", "display: none;")
            Dim leadingLiteral As LiteralControl = __BuildControl__control642()
            Dim valuesBox As TextBox
            Dim trailingLiteral As LiteralControl
            Dim parser As IParserAccessor = container
            parser.AddParsedSubObject(leadingLiteral)
            valuesBox = __BuildControlRadioField8Values()
            parser.AddParsedSubObject(valuesBox)
            trailingLiteral = __BuildControl__control643()
            parser.AddParsedSubObject(trailingLiteral)
            __PageInspector_SetTraceData(New Object() {container, Nothing, 152248, 390, False})
            Return container
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control644() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                </tr>" & vbCrLf & "                                                <tr>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        <div style=""float: left;"">")
            __PageInspector_SetTraceData(New Object() {literal, Nothing, 152638, 310, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField9CheckBox() As CheckBox
            Dim fieldCheckBox As New CheckBox()
            GenericField9CheckBox = fieldCheckBox
            fieldCheckBox.ApplyStyleSheetSkin(Me)
            fieldCheckBox.ID = "GenericField9CheckBox"
            fieldCheckBox.Text = ""
            __PageInspector_SetTraceData(New Object() {fieldCheckBox, Nothing, 152948, 66, False})
            Return fieldCheckBox
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control645() As LiteralControl
            Dim literal As New LiteralControl("&nbsp;</div>" & vbCrLf & "                                                        ")
            __PageInspector_SetTraceData(New Object() {literal, Nothing, 153014, 70, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField9Label() As Label
            Dim fieldLabel As New Label()
            GenericField9Label = fieldLabel
            fieldLabel.ApplyStyleSheetSkin(Me)
            fieldLabel.ID = "GenericField9Label"
            fieldLabel.Text = "Generic Field 9"
            fieldLabel.CssClass = "GenField"
            CType(fieldLabel, IAttributeAccessor).SetAttribute("onclick", "showTextbox(this.id);")
            CType(fieldLabel, IAttributeAccessor).SetAttribute("style", "")
            __PageInspector_SetTraceData(New Object() {fieldLabel, Nothing, 153084, 146, False})
            Return fieldLabel
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control646() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "                                                        ")
            __PageInspector_SetTraceData(New Object() {literal, Nothing, 153230, 58, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField9Textbox() As TextBox
            Dim nameBox As New TextBox()
            GenericField9Textbox = nameBox
            nameBox.ApplyStyleSheetSkin(Me)
            nameBox.ID = "GenericField9Textbox"
            nameBox.Text = "Generic Field 9"
            CType(nameBox, IAttributeAccessor).SetAttribute("style", "display: none;")
            CType(nameBox, IAttributeAccessor).SetAttribute("onblur", "hideTextbox(this.id);")
            CType(nameBox, IAttributeAccessor).SetAttribute("onkeydown", "if (event.keyCode == 13) { hideTextbox(this.id); return false; }")
            __PageInspector_SetTraceData(New Object() {nameBox, Nothing, 153288, 222, False})
            Return nameBox
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control647() As LiteralControl
            Dim literal As New LiteralControl("   " & vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td style=""text-align: center;"">")
            __PageInspector_SetTraceData(New Object() {literal, Nothing, 153510, 148, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField9RequiredCheckBox() As CheckBox
            Dim requiredCheckBox As New CheckBox()
            GenericField9RequiredCheckBox = requiredCheckBox
            requiredCheckBox.ApplyStyleSheetSkin(Me)
            requiredCheckBox.ID = "GenericField9RequiredCheckBox"
            requiredCheckBox.Text = ""
            __PageInspector_SetTraceData(New Object() {requiredCheckBox, Nothing, 153658, 74, False})
            Return requiredCheckBox
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control648() As LiteralControl
            Dim literal As New LiteralControl("</td>" & vbCrLf & "                                                    <td style=""text-align: center;"">")
            __PageInspector_SetTraceData(New Object() {literal, Nothing, 153732, 91, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField9EncryptCheckBox() As CheckBox
            Dim encryptCheckBox As New CheckBox()
            GenericField9EncryptCheckBox = encryptCheckBox
            encryptCheckBox.ApplyStyleSheetSkin(Me)
            encryptCheckBox.ID = "GenericField9EncryptCheckBox"
            encryptCheckBox.Text = ""
            __PageInspector_SetTraceData(New Object() {encryptCheckBox, Nothing, 153823, 73, False})
            Return encryptCheckBox
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control649() As LiteralControl
            Dim literal As New LiteralControl("</td>" & vbCrLf & "                                                    <td style=""text-align: center;"">")
            __PageInspector_SetTraceData(New Object() {literal, Nothing, 153896, 91, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField9HideColumnCheckBox() As CheckBox
            Dim hideColumnCheckBox As New CheckBox()
            GenericField9HideColumnCheckBox = hideColumnCheckBox
            hideColumnCheckBox.ApplyStyleSheetSkin(Me)
            hideColumnCheckBox.ID = "GenericField9HideColumnCheckBox"
            hideColumnCheckBox.Text = ""
            hideColumnCheckBox.Checked = False
            __PageInspector_SetTraceData(New Object() {hideColumnCheckBox, Nothing, 153987, 92, False})
            Return hideColumnCheckBox
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control650() As LiteralControl
            Dim literal As New LiteralControl("</td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        ")
            __PageInspector_SetTraceData(New Object() {literal, Nothing, 154079, 121, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control652() As Telerik.Web.UI.RadComboBoxItem
            Dim item As New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Text Field"
            item.Value = "1"
            item.ToolTip = "A basic single line text box custom field to allow simple text input"
            __PageInspector_SetTraceData(New Object() {item, Nothing, 154560, 135, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control653() As Telerik.Web.UI.RadComboBoxItem
            Dim item As New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Free Text Field (unlimited text)"
            item.Value = "2"
            item.ToolTip = "A multiline text area custom field to allow input of longer text strings"
            __PageInspector_SetTraceData(New Object() {item, Nothing, 154757, 160, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control654() As Telerik.Web.UI.RadComboBoxItem
            Dim item As New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Password"
            item.Value = "3"
            item.ToolTip = "A masked password field"
            __PageInspector_SetTraceData(New Object() {item, Nothing, 154979, 87, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control655() As Telerik.Web.UI.RadComboBoxItem
            Dim item As New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Select List"
            item.Value = "4"
            item.ToolTip = "A single select list with a configurable list of options"
            __PageInspector_SetTraceData(New Object() {item, Nothing, 155128, 123, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control656() As Telerik.Web.UI.RadComboBoxItem
            Dim item As New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Radio Buttons"
            item.Value = "5"
            item.ToolTip = "A list of radio buttons"
            __PageInspector_SetTraceData(New Object() {item, Nothing, 155292, 92, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control657() As Telerik.Web.UI.RadComboBoxItem
            Dim item As New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Date Picker"
            item.Value = "6"
            item.ToolTip = "A date field with a popup date calendar for choosing the date"
            __PageInspector_SetTraceData(New Object() {item, Nothing, 155446, 128, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control658() As Telerik.Web.UI.RadComboBoxItem
            Dim item As New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "URL Field"
            item.Value = "7"
            item.ToolTip = "A URL field which can be clicked on to open a web site"
            __PageInspector_SetTraceData(New Object() {item, Nothing, 155636, 119, False})
            Return item
        End Function
    End Class
End Namespace
