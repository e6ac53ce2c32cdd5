Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class passwords_templates_edit_aspx
    Inherits Global.passwords_templates_edit

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlGenField7PasswordGenerator() As Global.Telerik.Web.UI.RadComboBox
        Dim comboBox As New Global.Telerik.Web.UI.RadComboBox()
        GenField7PasswordGenerator = comboBox
        comboBox.ApplyStyleSheetSkin(Me)
        comboBox.ID = "GenField7PasswordGenerator"
        comboBox.Skin = "Metro"
        Dim size As Global.System.Web.UI.WebControls.Unit = New Global.System.Web.UI.WebControls.Unit(320.0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        comboBox.Width = size
        comboBox.CausesValidation = False
        size = New Global.System.Web.UI.WebControls.Unit(220.0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        comboBox.MaxHeight = size
        __BuildControl__control603(comboBox.Items)
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = comboBox
        traceData(1) = Nothing
        traceData(2) = 144866
        traceData(3) = 678
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return comboBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control606() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                        ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 145544
        traceData(3) = 58
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlPasswordField7Settings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim container As New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        PasswordField7Settings = container
        container.ID = "PasswordField7Settings"
        DirectCast(container, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
        Dim leadingLiteral As Global.System.Web.UI.LiteralControl = __BuildControl__control598()
        Dim strengthPolicy As Global.Telerik.Web.UI.RadComboBox
        Dim middleLiteral As Global.System.Web.UI.LiteralControl
        Dim generator As Global.Telerik.Web.UI.RadComboBox
        Dim trailingLiteral As Global.System.Web.UI.LiteralControl
        Dim parser As Global.System.Web.UI.IParserAccessor = container
        parser.AddParsedSubObject(leadingLiteral)
        strengthPolicy = __BuildControlGenField7PasswordStrengthPolicy()
        parser.AddParsedSubObject(strengthPolicy)
        middleLiteral = __BuildControl__control602()
        parser.AddParsedSubObject(middleLiteral)
        generator = __BuildControlGenField7PasswordGenerator()
        parser.AddParsedSubObject(generator)
        trailingLiteral = __BuildControl__control606()
        parser.AddParsedSubObject(trailingLiteral)
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = container
        traceData(1) = Nothing
        traceData(2) = 143798
        traceData(3) = 1810
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return container
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control607() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                        ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 145608
        traceData(3) = 58
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control608() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                            Enter your List values below, separated by commas.<br />" & vbCrLf & "                                                            ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 145735
        traceData(3) = 180
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlSelectField7Values() As Global.System.Web.UI.WebControls.TextBox
        Dim textBox As New Global.System.Web.UI.WebControls.TextBox()
        SelectField7Values = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "SelectField7Values"
        Dim size As Global.System.Web.UI.WebControls.Unit = New Global.System.Web.UI.WebControls.Unit(316.0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        textBox.Width = size
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = textBox
        traceData(1) = Nothing
        traceData(2) = 145915
        traceData(3) = 78
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return textBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control609() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                        ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 145993
        traceData(3) = 58
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlSelectField7Settings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim container As New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        SelectField7Settings = container
        container.ID = "SelectField7Settings"
        DirectCast(container, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
        Dim leadingLiteral As Global.System.Web.UI.LiteralControl = __BuildControl__control608()
        Dim valuesTextBox As Global.System.Web.UI.WebControls.TextBox
        Dim trailingLiteral As Global.System.Web.UI.LiteralControl
        Dim parser As Global.System.Web.UI.IParserAccessor = container
        parser.AddParsedSubObject(leadingLiteral)
        valuesTextBox = __BuildControlSelectField7Values()
        parser.AddParsedSubObject(valuesTextBox)
        trailingLiteral = __BuildControl__control609()
        parser.AddParsedSubObject(trailingLiteral)
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = container
        traceData(1) = Nothing
        traceData(2) = 145666
        traceData(3) = 391
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return container
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control610() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                        ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 146057
        traceData(3) = 58
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control611() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                            Enter your Radio values below, separated by commas.<br />" & vbCrLf & "                                                            ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 146183
        traceData(3) = 181
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlRadioField7Values() As Global.System.Web.UI.WebControls.TextBox
        Dim textBox As New Global.System.Web.UI.WebControls.TextBox()
        RadioField7Values = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "RadioField7Values"
        Dim size As Global.System.Web.UI.WebControls.Unit = New Global.System.Web.UI.WebControls.Unit(316.0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        textBox.Width = size
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = textBox
        traceData(1) = Nothing
        traceData(2) = 146364
        traceData(3) = 77
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return textBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control612() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                        ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 146441
        traceData(3) = 58
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlRadioField7Settings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim container As New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        RadioField7Settings = container
        container.ID = "RadioField7Settings"
        DirectCast(container, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
        Dim leadingLiteral As Global.System.Web.UI.LiteralControl = __BuildControl__control611()
        Dim valuesTextBox As Global.System.Web.UI.WebControls.TextBox
        Dim trailingLiteral As Global.System.Web.UI.LiteralControl
        Dim parser As Global.System.Web.UI.IParserAccessor = container
        parser.AddParsedSubObject(leadingLiteral)
        valuesTextBox = __BuildControlRadioField7Values()
        parser.AddParsedSubObject(valuesTextBox)
        trailingLiteral = __BuildControl__control612()
        parser.AddParsedSubObject(trailingLiteral)
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = container
        traceData(1) = Nothing
        traceData(2) = 146115
        traceData(3) = 390
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return container
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control613() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                </tr>" & vbCrLf & "                                                <tr>" & vbCrLf & "                                                    <td class=""alternateRow"">" & vbCrLf & "                                                        <div style=""float: left;"">")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 146505
        traceData(3) = 331
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlGenericField8CheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Dim checkBox As New Global.System.Web.UI.WebControls.CheckBox()
        GenericField8CheckBox = checkBox
        checkBox.ApplyStyleSheetSkin(Me)
        checkBox.ID = "GenericField8CheckBox"
        checkBox.Text = ""
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = checkBox
        traceData(1) = Nothing
        traceData(2) = 146836
        traceData(3) = 66
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return checkBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control614() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl("&nbsp;</div>" & vbCrLf & "                                                        ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 146902
        traceData(3) = 70
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlGenericField8Label() As Global.System.Web.UI.WebControls.Label
        Dim label As New Global.System.Web.UI.WebControls.Label()
        GenericField8Label = label
        label.ApplyStyleSheetSkin(Me)
        label.ID = "GenericField8Label"
        label.Text = "Generic Field 8"
        label.CssClass = "GenField"
        DirectCast(label, Global.System.Web.UI.IAttributeAccessor).SetAttribute("onclick", "showTextbox(this.id);")
        DirectCast(label, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = label
        traceData(1) = Nothing
        traceData(2) = 146972
        traceData(3) = 146
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return label
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control615() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                        ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 147118
        traceData(3) = 58
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlGenericField8Textbox() As Global.System.Web.UI.WebControls.TextBox
        Dim textBox As New Global.System.Web.UI.WebControls.TextBox()
        GenericField8Textbox = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "GenericField8Textbox"
        textBox.Text = "Generic Field 8"
        DirectCast(textBox, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
        DirectCast(textBox, Global.System.Web.UI.IAttributeAccessor).SetAttribute("onblur", "hideTextbox(this.id);")
        DirectCast(textBox, Global.System.Web.UI.IAttributeAccessor).SetAttribute("onkeydown", "if (event.keyCode == 13) { hideTextbox(this.id); return false; }")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = textBox
        traceData(1) = Nothing
        traceData(2) = 147176
        traceData(3) = 222
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return textBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control616() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl("   " & vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td class=""alternateRow"" style=""text-align: center;"">")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 147398
        traceData(3) = 169
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlGenericField8RequiredCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Dim checkBox As New Global.System.Web.UI.WebControls.CheckBox()
        GenericField8RequiredCheckBox = checkBox
        checkBox.ApplyStyleSheetSkin(Me)
        checkBox.ID = "GenericField8RequiredCheckBox"
        checkBox.Text = ""
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = checkBox
        traceData(1) = Nothing
        traceData(2) = 147567
        traceData(3) = 74
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return checkBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control617() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "                                                    <td class=""alternateRow"" style=""text-align: center;"">")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 147641
        traceData(3) = 112
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlGenericField8EncryptCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Dim checkBox As New Global.System.Web.UI.WebControls.CheckBox()
        GenericField8EncryptCheckBox = checkBox
        checkBox.ApplyStyleSheetSkin(Me)
        checkBox.ID = "GenericField8EncryptCheckBox"
        checkBox.Text = ""
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = checkBox
        traceData(1) = Nothing
        traceData(2) = 147753
        traceData(3) = 73
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return checkBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control618() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "                                                    <td class=""alternateRow"" style=""text-align: center;"">")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 147826
        traceData(3) = 112
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlGenericField8HideColumnCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Dim checkBox As New Global.System.Web.UI.WebControls.CheckBox()
        GenericField8HideColumnCheckBox = checkBox
        checkBox.ApplyStyleSheetSkin(Me)
        checkBox.ID = "GenericField8HideColumnCheckBox"
        checkBox.Text = ""
        checkBox.Checked = False
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = checkBox
        traceData(1) = Nothing
        traceData(2) = 147938
        traceData(3) = 92
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return checkBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control619() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "                                                    <td class=""alternateRow"">" & vbCrLf & "                                                        ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 148030
        traceData(3) = 142
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control621() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Text Field"
        item.Value = "1"
        item.ToolTip = "A basic single line text box custom field to allow simple text input"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 148532
        traceData(3) = 135
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control622() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Free Text Field (unlimited text)"
        item.Value = "2"
        item.ToolTip = "A multiline text area custom field to allow input of longer text strings"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 148729
        traceData(3) = 160
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control623() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Password"
        item.Value = "3"
        item.ToolTip = "A masked password field"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 148951
        traceData(3) = 87
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control624() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Select List"
        item.Value = "4"
        item.ToolTip = "A single select list with a configurable list of options"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 149100
        traceData(3) = 123
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control625() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Radio Buttons"
        item.Value = "5"
        item.ToolTip = "A list of radio buttons"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 149264
        traceData(3) = 92
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control626() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Date Picker"
        item.Value = "6"
        item.ToolTip = "A date field with a popup date calendar for choosing the date"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 149418
        traceData(3) = 128
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control627() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "URL Field"
        item.Value = "7"
        item.ToolTip = "A URL field which can be clicked on to open a web site"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 149608
        traceData(3) = 119
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Sub __BuildControl__control620(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        Dim textItem As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control621()
        __ctrl.Add(textItem)
        Dim freeTextItem As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control622()
        __ctrl.Add(freeTextItem)
        Dim passwordItem As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control623()
        __ctrl.Add(passwordItem)
        Dim selectListItem As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control624()
        __ctrl.Add(selectListItem)
        Dim radioItem As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control625()
        __ctrl.Add(radioItem)
        Dim dateItem As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control626()
        __ctrl.Add(dateItem)
        Dim urlItem As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control627()
        __ctrl.Add(urlItem)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlGenField8FieldType() As Global.Telerik.Web.UI.RadComboBox
        Dim comboBox As New Global.Telerik.Web.UI.RadComboBox()
        GenField8FieldType = comboBox
        comboBox.ApplyStyleSheetSkin(Me)
        comboBox.ID = "GenField8FieldType"
        comboBox.Skin = "Metro"
        comboBox.CausesValidation = False
        Dim size As Global.System.Web.UI.WebControls.Unit = New Global.System.Web.UI.WebControls.Unit(320.0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        comboBox.Width = size
        size = New Global.System.Web.UI.WebControls.Unit(220.0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        comboBox.MaxHeight = size
        comboBox.OnClientSelectedIndexChanging = "confirmFieldTypeChange"
        comboBox.OnClientSelectedIndexChanged = "showField8Settings"
        __BuildControl__control620(comboBox.Items)
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = comboBox
        traceData(1) = Nothing
        traceData(2) = 148172
        traceData(3) = 1701
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return comboBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control628() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                        ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 149873
        traceData(3) = 58
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control629() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                            Select Password Generator options." & vbCrLf & "                                                        ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 150002
        traceData(3) = 154
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control631() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Use Policy assigned to Password List"
        item.Value = ""
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 150473
        traceData(3) = 80
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control632() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = ""
        item.IsSeparator = True
        item.CssClass = "BaseColor"
        DirectCast(item, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "height: 10px !important;")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 150619
        traceData(3) = 108
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

End Class
End Namespace
