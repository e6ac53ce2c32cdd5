Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls
Imports Telerik.Web.UI

Namespace ASP
Partial Public Class passwords_templates_edit_aspx
    Inherits Global.passwords_templates_edit

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control684() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Free Text Field (unlimited text)"
        item.Value = "2"
        item.ToolTip = "A multiline text area custom field to allow input of longer text strings"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 160901, 160, False})
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control685() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Password"
        item.Value = "3"
        item.ToolTip = "A masked password field"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 161123, 87, False})
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control686() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Select List"
        item.Value = "4"
        item.ToolTip = "A single select list with a configurable list of options"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 161272, 123, False})
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control687() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Radio Buttons"
        item.Value = "5"
        item.ToolTip = "A list of radio buttons"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 161436, 92, False})
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control688() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Date Picker"
        item.Value = "6"
        item.ToolTip = "A date field with a popup date calendar for choosing the date"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 161590, 128, False})
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control689() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "URL Field"
        item.Value = "7"
        item.ToolTip = "A URL field which can be clicked on to open a web site"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 161780, 119, False})
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control682(ByVal __ctrl As RadComboBoxItemCollection)
        Dim item1 As RadComboBoxItem = Me.__BuildControl__control683()
        __ctrl.Add(item1)
        Dim item2 As RadComboBoxItem = Me.__BuildControl__control684()
        __ctrl.Add(item2)
        Dim item3 As RadComboBoxItem = Me.__BuildControl__control685()
        __ctrl.Add(item3)
        Dim item4 As RadComboBoxItem = Me.__BuildControl__control686()
        __ctrl.Add(item4)
        Dim item5 As RadComboBoxItem = Me.__BuildControl__control687()
        __ctrl.Add(item5)
        Dim item6 As RadComboBoxItem = Me.__BuildControl__control688()
        __ctrl.Add(item6)
        Dim item7 As RadComboBoxItem = Me.__BuildControl__control689()
        __ctrl.Add(item7)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenField10FieldType() As RadComboBox
        Dim combo As RadComboBox = New RadComboBox()
        Me.GenField10FieldType = combo
        combo.ApplyStyleSheetSkin(Me)
        combo.ID = "GenField10FieldType"
        combo.Skin = "Metro"
        combo.CausesValidation = False
        combo.Width = New Unit(320.0R, UnitType.Pixel)
        combo.MaxHeight = New Unit(220.0R, UnitType.Pixel)
        combo.OnClientSelectedIndexChanging = "confirmFieldTypeChange"
        combo.OnClientSelectedIndexChanged = "showField10Settings"
        Me.__BuildControl__control682(combo.Items)
        Me.__PageInspector_SetTraceData(New Object() {combo, Nothing, 160342, 1703, False})
        Return combo
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control690() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 162045, 58, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control691() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                                            Select Password Generator options." & vbCrLf & "                                                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 162175, 154, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control693() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Use Policy assigned to Password List"
        item.Value = ""
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 162647, 80, False})
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control694() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = ""
        item.IsSeparator = True
        item.CssClass = "BaseColor"
        CType(item, IAttributeAccessor).SetAttribute("style", "height: 10px !important;")
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 162793, 108, False})
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control692(ByVal __ctrl As RadComboBoxItemCollection)
        Dim item1 As RadComboBoxItem = Me.__BuildControl__control693()
        __ctrl.Add(item1)
        Dim item2 As RadComboBoxItem = Me.__BuildControl__control694()
        __ctrl.Add(item2)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenField10PasswordStrengthPolicy() As RadComboBox
        Dim combo As RadComboBox = New RadComboBox()
        Me.GenField10PasswordStrengthPolicy = combo
        combo.ApplyStyleSheetSkin(Me)
        combo.ID = "GenField10PasswordStrengthPolicy"
        combo.Skin = "Metro"
        combo.Width = New Unit(320.0R, UnitType.Pixel)
        combo.CausesValidation = False
        combo.MaxHeight = New Unit(220.0R, UnitType.Pixel)
        CType(combo, IAttributeAccessor).SetAttribute("style", "padding-top: 5px; display: none;")
        Me.__BuildControl__control692(combo.Items)
        Me.__PageInspector_SetTraceData(New Object() {combo, Nothing, 162329, 722, False})
        Return combo
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control695() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                                        <br />" & vbCrLf & "                                                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 163051, 122, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control697() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Use Generator assigned to Password List"
        item.Value = ""
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 163445, 83, False})
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control698() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = ""
        item.IsSeparator = True
        item.CssClass = "BaseColor"
        CType(item, IAttributeAccessor).SetAttribute("style", "height: 10px !important;")
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 163594, 108, False})
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control696(ByVal __ctrl As RadComboBoxItemCollection)
        Dim item1 As RadComboBoxItem = Me.__BuildControl__control697()
        __ctrl.Add(item1)
        Dim item2 As RadComboBoxItem = Me.__BuildControl__control698()
        __ctrl.Add(item2)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenField10PasswordGenerator() As RadComboBox
        Dim combo As RadComboBox = New RadComboBox()
        Me.GenField10PasswordGenerator = combo
        combo.ApplyStyleSheetSkin(Me)
        combo.ID = "GenField10PasswordGenerator"
        combo.Skin = "Metro"
        combo.Width = New Unit(320.0R, UnitType.Pixel)
        combo.CausesValidation = False
        combo.MaxHeight = New Unit(220.0R, UnitType.Pixel)
        Me.__BuildControl__control696(combo.Items)
        Me.__PageInspector_SetTraceData(New Object() {combo, Nothing, 163173, 679, False})
        Return combo
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control699() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 163852, 58, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPasswordField10Settings() As HtmlGenericControl
        Dim div As HtmlGenericControl = New HtmlGenericControl("div")
        Me.PasswordField10Settings = div
        div.ID = "PasswordField10Settings"
        CType(div, IAttributeAccessor).SetAttribute("style", "display: none;")
        Dim introLiteral As LiteralControl = Me.__BuildControl__control691()
        Dim policyCombo As RadComboBox
        Dim breakLiteral As LiteralControl
        Dim generatorCombo As RadComboBox
        Dim endLiteral As LiteralControl
        Dim parser As IParserAccessor = CType(div, IParserAccessor)
        parser.AddParsedSubObject(introLiteral)
        policyCombo = Me.__BuildControlGenField10PasswordStrengthPolicy()
        parser.AddParsedSubObject(policyCombo)
        breakLiteral = Me.__BuildControl__control695()
        parser.AddParsedSubObject(breakLiteral)
        generatorCombo = Me.__BuildControlGenField10PasswordGenerator()
        parser.AddParsedSubObject(generatorCombo)
        endLiteral = Me.__BuildControl__control699()
        parser.AddParsedSubObject(endLiteral)
        Me.__PageInspector_SetTraceData(New Object() {div, Nothing, 162103, 1813, False})
        Return div
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control700() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 163916, 58, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control701() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                                            Enter your List values below, separated by commas.<br />" & vbCrLf & "                                                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 164044, 180, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSelectField10Values() As TextBox
        Dim textBox As TextBox = New TextBox()
        Me.SelectField10Values = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "SelectField10Values"
        textBox.Width = New Unit(316.0R, UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 164224, 79, False})
        Return textBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control702() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 164303, 58, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSelectField10Settings() As HtmlGenericControl
        Dim div As HtmlGenericControl = New HtmlGenericControl("div")
        Me.SelectField10Settings = div
        div.ID = "SelectField10Settings"
        CType(div, IAttributeAccessor).SetAttribute("style", "display: none;")
        Dim introLiteral As LiteralControl = Me.__BuildControl__control701()
        Dim valuesBox As TextBox
        Dim endLiteral As LiteralControl
        Dim parser As IParserAccessor = CType(div, IParserAccessor)
        parser.AddParsedSubObject(introLiteral)
        valuesBox = Me.__BuildControlSelectField10Values()
        parser.AddParsedSubObject(valuesBox)
        endLiteral = Me.__BuildControl__control702()
        parser.AddParsedSubObject(endLiteral)
        Me.__PageInspector_SetTraceData(New Object() {div, Nothing, 163974, 393, False})
        Return div
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control703() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 164367, 58, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control704() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                                            Enter your Radio values below, separated by commas.<br />" & vbCrLf & "                                                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 164494, 181, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadioField10Values() As TextBox
        Dim textBox As TextBox = New TextBox()
        Me.RadioField10Values = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "RadioField10Values"
        textBox.Width = New Unit(316.0R, UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 164675, 78, False})
        Return textBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control705() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 164753, 58, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadioField10Settings() As HtmlGenericControl
        Dim div As HtmlGenericControl = New HtmlGenericControl("div")
        Me.RadioField10Settings = div
        div.ID = "RadioField10Settings"
        CType(div, IAttributeAccessor).SetAttribute("style", "display: none;")
        Dim introLiteral As LiteralControl = Me.__BuildControl__control704()
        Dim valuesBox As TextBox
        Dim endLiteral As LiteralControl
        Dim parser As IParserAccessor = CType(div, IParserAccessor)
        parser.AddParsedSubObject(introLiteral)
        valuesBox = Me.__BuildControlRadioField10Values()
        parser.AddParsedSubObject(valuesBox)
        endLiteral = Me.__BuildControl__control705()
        parser.AddParsedSubObject(endLiteral)
        Me.__PageInspector_SetTraceData(New Object() {div, Nothing, 164425, 392, False})
        Return div
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control706() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                </tr>" & vbCrLf & "                                            </table>" & vbCrLf & "                                         </td>" & vbCrLf & "                                        <td style=""vertical-align: top; width: 20px;""></td>" & vbCrLf & "                                        <td style=""vertical-align: top;"">" & vbCrLf & "                                        </td>" & vbCrLf & "                                    </tr>" & vbCrLf & "                                </table>  " & vbCrLf & "                                <br />" & vbCrLf & "                                <div style=""color: red;"">Note:&nbsp;</div>Changing the Field Type for Generic Fields, once initially set, will cause the values to be cleared in the database - when you click on the 'Save' button.<br /><br />" & vbCrLf & "                            </div>" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 164817, 866, True})
        Return literal
    End Function
End Class
End Namespace
