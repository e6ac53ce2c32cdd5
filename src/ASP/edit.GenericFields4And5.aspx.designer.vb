Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP
Partial Public Class passwords_templates_edit_aspx
    Inherits Global.passwords_templates_edit

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlGenericField4HideColumnCheckBox() As CheckBox
        Dim ctrl As New CheckBox()
        GenericField4HideColumnCheckBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField4HideColumnCheckBox"
        ctrl.Text = ""
        ctrl.Checked = False
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 123617, 92, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control495() As LiteralControl
        Dim literal As New LiteralControl("</td>" & vbCrLf & Space(52) & "<td class=""alternateRow"">" & vbCrLf & Space(56))
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 123709, 142, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control497() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Text Field"
        item.Value = "1"
        item.ToolTip = "A basic single line text box custom field to allow simple text input"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 124211, 135, False})
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control498() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Free Text Field (unlimited text)"
        item.Value = "2"
        item.ToolTip = "A multiline text area custom field to allow input of longer text strings"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 124408, 160, False})
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control499() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Password"
        item.Value = "3"
        item.ToolTip = "A masked password field"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 124630, 87, False})
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control500() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Select List"
        item.Value = "4"
        item.ToolTip = "A single select list with a configurable list of options"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 124779, 123, False})
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control501() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Radio Buttons"
        item.Value = "5"
        item.ToolTip = "A list of radio buttons"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 124943, 92, False})
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control502() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Date Picker"
        item.Value = "6"
        item.ToolTip = "A date field with a popup date calendar for choosing the date"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 125097, 128, False})
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control503() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "URL Field"
        item.Value = "7"
        item.ToolTip = "A URL field which can be clicked on to open a web site"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 125287, 119, False})
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Sub __BuildControl__control496(ByVal items As RadComboBoxItemCollection)
        Dim item1 As RadComboBoxItem = __BuildControl__control497()
        items.Add(item1)
        Dim item2 As RadComboBoxItem = __BuildControl__control498()
        items.Add(item2)
        Dim item3 As RadComboBoxItem = __BuildControl__control499()
        items.Add(item3)
        Dim item4 As RadComboBoxItem = __BuildControl__control500()
        items.Add(item4)
        Dim item5 As RadComboBoxItem = __BuildControl__control501()
        items.Add(item5)
        Dim item6 As RadComboBoxItem = __BuildControl__control502()
        items.Add(item6)
        Dim item7 As RadComboBoxItem = __BuildControl__control503()
        items.Add(item7)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlGenField4FieldType() As RadComboBox
        Dim ctrl As New RadComboBox()
        GenField4FieldType = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenField4FieldType"
        ctrl.Skin = "Metro"
        ctrl.CausesValidation = False
        ctrl.Width = New Unit(320.0, UnitType.Pixel)
        ctrl.MaxHeight = New Unit(220.0, UnitType.Pixel)
        ctrl.OnClientSelectedIndexChanging = "confirmFieldTypeChange"
        ctrl.OnClientSelectedIndexChanged = "showField4Settings"
        __BuildControl__control496(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 123851, 1701, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control504() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & Space(56))
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 125552, 58, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control505() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & Space(60) & "Select Password Generator options." & vbCrLf & Space(56))
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 125681, 154, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control507() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Use Policy assigned to Password List"
        item.Value = ""
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 126152, 80, False})
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control508() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = ""
        item.IsSeparator = True
        item.CssClass = "BaseColor"
        DirectCast(item, IAttributeAccessor).SetAttribute("style", "height: 10px !important;")
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 126298, 108, False})
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Sub __BuildControl__control506(ByVal items As RadComboBoxItemCollection)
        Dim item1 As RadComboBoxItem = __BuildControl__control507()
        items.Add(item1)
        Dim item2 As RadComboBoxItem = __BuildControl__control508()
        items.Add(item2)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlGenField4PasswordStrengthPolicy() As RadComboBox
        Dim ctrl As New RadComboBox()
        GenField4PasswordStrengthPolicy = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenField4PasswordStrengthPolicy"
        ctrl.Skin = "Metro"
        ctrl.Width = New Unit(320.0, UnitType.Pixel)
        ctrl.CausesValidation = False
        ctrl.MaxHeight = New Unit(220.0, UnitType.Pixel)
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "padding-top: 5px; display: none;")
        __BuildControl__control506(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 125835, 721, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control509() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & Space(56) & "<br />" & vbCrLf & Space(56))
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 126556, 122, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control511() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Use Generator assigned to Password List"
        item.Value = ""
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 126949, 83, False})
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control512() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = ""
        item.IsSeparator = True
        item.CssClass = "BaseColor"
        DirectCast(item, IAttributeAccessor).SetAttribute("style", "height: 10px !important;")
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 127098, 108, False})
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Sub __BuildControl__control510(ByVal items As RadComboBoxItemCollection)
        Dim item1 As RadComboBoxItem = __BuildControl__control511()
        items.Add(item1)
        Dim item2 As RadComboBoxItem = __BuildControl__control512()
        items.Add(item2)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlGenField4PasswordGenerator() As RadComboBox
        Dim ctrl As New RadComboBox()
        GenField4PasswordGenerator = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenField4PasswordGenerator"
        ctrl.Skin = "Metro"
        ctrl.Width = New Unit(320.0, UnitType.Pixel)
        ctrl.CausesValidation = False
        ctrl.MaxHeight = New Unit(220.0, UnitType.Pixel)
        __BuildControl__control510(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 126678, 678, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control513() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & Space(56))
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 127356, 58, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlPasswordField4Settings() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        PasswordField4Settings = ctrl
        ctrl.ID = "PasswordField4Settings"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
        Dim intro As LiteralControl = __BuildControl__control505()
        Dim strengthPolicy As RadComboBox
        Dim separator As LiteralControl
        Dim generator As RadComboBox
        Dim closing As LiteralControl
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(intro)
        strengthPolicy = __BuildControlGenField4PasswordStrengthPolicy()
        parser.AddParsedSubObject(strengthPolicy)
        separator = __BuildControl__control509()
        parser.AddParsedSubObject(separator)
        generator = __BuildControlGenField4PasswordGenerator()
        parser.AddParsedSubObject(generator)
        closing = __BuildControl__control513()
        parser.AddParsedSubObject(closing)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 125610, 1810, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control514() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & Space(56))
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 127420, 58, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control515() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & Space(60) & "Enter your List values below, separated by commas.<br />" & vbCrLf & Space(60))
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 127547, 180, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlSelectField4Values() As TextBox
        Dim ctrl As New TextBox()
        SelectField4Values = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SelectField4Values"
        ctrl.Width = New Unit(316.0, UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 127727, 78, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control516() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & Space(56))
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 127805, 58, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlSelectField4Settings() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        SelectField4Settings = ctrl
        ctrl.ID = "SelectField4Settings"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
        Dim intro As LiteralControl = __BuildControl__control515()
        Dim values As TextBox
        Dim closing As LiteralControl
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(intro)
        values = __BuildControlSelectField4Values()
        parser.AddParsedSubObject(values)
        closing = __BuildControl__control516()
        parser.AddParsedSubObject(closing)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 127478, 391, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control517() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & Space(56))
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 127869, 58, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control518() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & Space(60) & "Enter your Radio values below, separated by commas.<br />" & vbCrLf & Space(60))
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 127995, 181, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlRadioField4Values() As TextBox
        Dim ctrl As New TextBox()
        RadioField4Values = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadioField4Values"
        ctrl.Width = New Unit(316.0, UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 128176, 77, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control519() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & Space(56))
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 128253, 58, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlRadioField4Settings() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        RadioField4Settings = ctrl
        ctrl.ID = "RadioField4Settings"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
        Dim intro As LiteralControl = __BuildControl__control518()
        Dim values As TextBox
        Dim closing As LiteralControl
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(intro)
        values = __BuildControlRadioField4Values()
        parser.AddParsedSubObject(values)
        closing = __BuildControl__control519()
        parser.AddParsedSubObject(closing)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 127927, 390, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control520() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & Space(52) & "</td>" & vbCrLf & Space(48) & "</tr>" & vbCrLf & Space(48) & "<tr>" & vbCrLf & Space(52) & "<td>" & vbCrLf & Space(56) & "<div style=""float: left;"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 128317, 310, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlGenericField5CheckBox() As CheckBox
        Dim ctrl As New CheckBox()
        GenericField5CheckBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField5CheckBox"
        ctrl.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 128627, 66, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control521() As LiteralControl
        Dim literal As New LiteralControl("&nbsp;</div>" & vbCrLf & Space(56))
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 128693, 70, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlGenericField5Label() As Label
        Dim ctrl As New Label()
        GenericField5Label = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField5Label"
        ctrl.Text = "Generic Field 5"
        ctrl.CssClass = "GenField"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("onclick", "showTextbox(this.id);")
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 128763, 146, False})
        Return ctrl
    End Function

End Class
End Namespace
