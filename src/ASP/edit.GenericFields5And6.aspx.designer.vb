Namespace ASP
Partial Public Class passwords_templates_edit_aspx
    Inherits Global.passwords_templates_edit

    '''<summary>
    '''__BuildControl__control550 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control550() As Global.System.Web.UI.LiteralControl
        Dim lc As Global.System.Web.UI.LiteralControl

        lc = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                        ")

        Me.__PageInspector_SetTraceData(New Object() {lc, Nothing, 134279, 58, True})

        Return lc
    End Function

    '''<summary>
    '''RadioField5Settings control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRadioField5Settings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim container As Global.System.Web.UI.IParserAccessor

        Me.RadioField5Settings = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        __ctrl = Me.RadioField5Settings

        Me.RadioField5Settings.ID = "RadioField5Settings"

        CType(Me.RadioField5Settings, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")

        Dim ctrl1 As Global.System.Web.UI.LiteralControl
        ctrl1 = Me.__BuildControl__control549
        container = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        container.AddParsedSubObject(ctrl1)

        Dim ctrl2 As Global.System.Web.UI.WebControls.TextBox
        ctrl2 = Me.__BuildControlRadioField5Values
        container.AddParsedSubObject(ctrl2)

        Dim ctrl3 As Global.System.Web.UI.LiteralControl
        ctrl3 = Me.__BuildControl__control550
        container.AddParsedSubObject(ctrl3)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 133953, 390, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control551 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control551() As Global.System.Web.UI.LiteralControl
        Dim lc As Global.System.Web.UI.LiteralControl

        lc = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                </tr>" & vbCrLf & "                                                <tr>" & vbCrLf & "                                                    <td class=""alternateRow"">" & vbCrLf & "                                                        <div style=""float: left;"">")

        Me.__PageInspector_SetTraceData(New Object() {lc, Nothing, 134343, 331, True})

        Return lc
    End Function

    '''<summary>
    '''GenericField6CheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField6CheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl As Global.System.Web.UI.WebControls.CheckBox

        Me.GenericField6CheckBox = New Global.System.Web.UI.WebControls.CheckBox

        __ctrl = Me.GenericField6CheckBox

        __ctrl.ApplyStyleSheetSkin(Me)

        Me.GenericField6CheckBox.ID = "GenericField6CheckBox"

        Me.GenericField6CheckBox.Text = ""

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 134674, 66, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control552 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control552() As Global.System.Web.UI.LiteralControl
        Dim lc As Global.System.Web.UI.LiteralControl

        lc = New Global.System.Web.UI.LiteralControl("&nbsp;</div>" & vbCrLf & "                                                        ")

        Me.__PageInspector_SetTraceData(New Object() {lc, Nothing, 134740, 70, True})

        Return lc
    End Function

    '''<summary>
    '''GenericField6Label control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField6Label() As Global.System.Web.UI.WebControls.Label
        Dim __ctrl As Global.System.Web.UI.WebControls.Label

        Me.GenericField6Label = New Global.System.Web.UI.WebControls.Label

        __ctrl = Me.GenericField6Label

        __ctrl.ApplyStyleSheetSkin(Me)

        Me.GenericField6Label.ID = "GenericField6Label"

        Me.GenericField6Label.Text = "Generic Field 6"

        Me.GenericField6Label.CssClass = "GenField"

        CType(Me.GenericField6Label, Global.System.Web.UI.IAttributeAccessor).SetAttribute("onclick", "showTextbox(this.id);")

        CType(Me.GenericField6Label, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 134810, 146, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control553 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control553() As Global.System.Web.UI.LiteralControl
        Dim lc As Global.System.Web.UI.LiteralControl

        lc = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                        ")

        Me.__PageInspector_SetTraceData(New Object() {lc, Nothing, 134956, 58, True})

        Return lc
    End Function

    '''<summary>
    '''GenericField6Textbox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField6Textbox() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

        Me.GenericField6Textbox = New Global.System.Web.UI.WebControls.TextBox

        __ctrl = Me.GenericField6Textbox

        __ctrl.ApplyStyleSheetSkin(Me)

        Me.GenericField6Textbox.ID = "GenericField6Textbox"

        Me.GenericField6Textbox.Text = "Generic Field 6"

        CType(Me.GenericField6Textbox, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")

        CType(Me.GenericField6Textbox, Global.System.Web.UI.IAttributeAccessor).SetAttribute("onblur", "hideTextbox(this.id);")

        CType(Me.GenericField6Textbox, Global.System.Web.UI.IAttributeAccessor).SetAttribute("onkeydown", "if (event.keyCode == 13) { hideTextbox(this.id); return false; }")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 135014, 222, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control554 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control554() As Global.System.Web.UI.LiteralControl
        Dim lc As Global.System.Web.UI.LiteralControl

        lc = New Global.System.Web.UI.LiteralControl("   " & vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td class=""alternateRow"" style=""text-align: center;"">")

        Me.__PageInspector_SetTraceData(New Object() {lc, Nothing, 135236, 169, True})

        Return lc
    End Function

    '''<summary>
    '''GenericField6RequiredCheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField6RequiredCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl As Global.System.Web.UI.WebControls.CheckBox

        Me.GenericField6RequiredCheckBox = New Global.System.Web.UI.WebControls.CheckBox

        __ctrl = Me.GenericField6RequiredCheckBox

        __ctrl.ApplyStyleSheetSkin(Me)

        Me.GenericField6RequiredCheckBox.ID = "GenericField6RequiredCheckBox"

        Me.GenericField6RequiredCheckBox.Text = ""

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 135405, 74, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control555 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control555() As Global.System.Web.UI.LiteralControl
        Dim lc As Global.System.Web.UI.LiteralControl

        lc = New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "                                                    <td class=""alternateRow"" style=""text-align: center;"">")

        Me.__PageInspector_SetTraceData(New Object() {lc, Nothing, 135479, 112, True})

        Return lc
    End Function

    '''<summary>
    '''GenericField6EncryptCheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField6EncryptCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl As Global.System.Web.UI.WebControls.CheckBox

        Me.GenericField6EncryptCheckBox = New Global.System.Web.UI.WebControls.CheckBox

        __ctrl = Me.GenericField6EncryptCheckBox

        __ctrl.ApplyStyleSheetSkin(Me)

        Me.GenericField6EncryptCheckBox.ID = "GenericField6EncryptCheckBox"

        Me.GenericField6EncryptCheckBox.Text = ""

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 135591, 73, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control556 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control556() As Global.System.Web.UI.LiteralControl
        Dim lc As Global.System.Web.UI.LiteralControl

        lc = New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "                                                     <td class=""alternateRow"" style=""text-align: center;"">")

        Me.__PageInspector_SetTraceData(New Object() {lc, Nothing, 135664, 113, True})

        Return lc
    End Function

    '''<summary>
    '''GenericField6HideColumnCheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField6HideColumnCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl As Global.System.Web.UI.WebControls.CheckBox

        Me.GenericField6HideColumnCheckBox = New Global.System.Web.UI.WebControls.CheckBox

        __ctrl = Me.GenericField6HideColumnCheckBox

        __ctrl.ApplyStyleSheetSkin(Me)

        Me.GenericField6HideColumnCheckBox.ID = "GenericField6HideColumnCheckBox"

        Me.GenericField6HideColumnCheckBox.Text = ""

        Me.GenericField6HideColumnCheckBox.Checked = False

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 135777, 92, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control557 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control557() As Global.System.Web.UI.LiteralControl
        Dim lc As Global.System.Web.UI.LiteralControl

        lc = New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "                                                    <td class=""alternateRow"">" & vbCrLf & "                                                        ")

        Me.__PageInspector_SetTraceData(New Object() {lc, Nothing, 135869, 142, True})

        Return lc
    End Function

    '''<summary>
    '''__BuildControl__control559 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control559() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Text Field"

        __ctrl.Value = "1"

        __ctrl.ToolTip = "A basic single line text box custom field to allow simple text input"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 136371, 135, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control560 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control560() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Free Text Field (unlimited text)"

        __ctrl.Value = "2"

        __ctrl.ToolTip = "A multiline text area custom field to allow input of longer text strings"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 136568, 160, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control561 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control561() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Password"

        __ctrl.Value = "3"

        __ctrl.ToolTip = "A masked password field"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 136790, 87, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control562 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control562() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Select List"

        __ctrl.Value = "4"

        __ctrl.ToolTip = "A single select list with a configurable list of options"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 136939, 123, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control563 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control563() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Radio Buttons"

        __ctrl.Value = "5"

        __ctrl.ToolTip = "A list of radio buttons"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 137103, 92, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control564 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control564() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Date Picker"

        __ctrl.Value = "6"

        __ctrl.ToolTip = "A date field with a popup date calendar for choosing the date"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 137257, 128, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control565 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control565() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "URL Field"

        __ctrl.Value = "7"

        __ctrl.ToolTip = "A URL field which can be clicked on to open a web site"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 137447, 119, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control558 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control558(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)

        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = Me.__BuildControl__control559
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control560
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control561
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control562
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control563
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control564
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control565
        __ctrl.Add(ctrl)

    End Sub

    '''<summary>
    '''GenField6FieldType control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenField6FieldType() As Global.Telerik.Web.UI.RadComboBox
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox

        Me.GenField6FieldType = New Global.Telerik.Web.UI.RadComboBox

        __ctrl = Me.GenField6FieldType

        __ctrl.ApplyStyleSheetSkin(Me)

        Me.GenField6FieldType.ID = "GenField6FieldType"

        Me.GenField6FieldType.Skin = "Metro"

        Me.GenField6FieldType.CausesValidation = False

        Me.GenField6FieldType.Width = New System.Web.UI.WebControls.Unit(320.0R, System.Web.UI.WebControls.UnitType.Pixel)

        Me.GenField6FieldType.MaxHeight = New System.Web.UI.WebControls.Unit(220.0R, System.Web.UI.WebControls.UnitType.Pixel)

        Me.GenField6FieldType.OnClientSelectedIndexChanging = "confirmFieldTypeChange"

        Me.GenField6FieldType.OnClientSelectedIndexChanged = "showField6Settings"

        Me.__BuildControl__control558(Me.GenField6FieldType.Items)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 136011, 1701, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control566 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control566() As Global.System.Web.UI.LiteralControl
        Dim lc As Global.System.Web.UI.LiteralControl

        lc = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                        ")

        Me.__PageInspector_SetTraceData(New Object() {lc, Nothing, 137712, 58, True})

        Return lc
    End Function

    '''<summary>
    '''__BuildControl__control567 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control567() As Global.System.Web.UI.LiteralControl
        Dim lc As Global.System.Web.UI.LiteralControl

        lc = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                            Select Password Generator options." & vbCrLf & "                                                        ")

        Me.__PageInspector_SetTraceData(New Object() {lc, Nothing, 137841, 154, True})

        Return lc
    End Function

    '''<summary>
    '''__BuildControl__control569 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control569() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Use Policy assigned to Password List"

        __ctrl.Value = ""

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 138312, 80, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control570 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control570() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = ""

        __ctrl.IsSeparator = True

        __ctrl.CssClass = "BaseColor"

        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "height: 10px !important;")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 138458, 108, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control568 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control568(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)

        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = Me.__BuildControl__control569
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control570
        __ctrl.Add(ctrl)

    End Sub

    '''<summary>
    '''GenField6PasswordStrengthPolicy control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenField6PasswordStrengthPolicy() As Global.Telerik.Web.UI.RadComboBox
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox

        Me.GenField6PasswordStrengthPolicy = New Global.Telerik.Web.UI.RadComboBox

        __ctrl = Me.GenField6PasswordStrengthPolicy

        __ctrl.ApplyStyleSheetSkin(Me)

        Me.GenField6PasswordStrengthPolicy.ID = "GenField6PasswordStrengthPolicy"

        Me.GenField6PasswordStrengthPolicy.Skin = "Metro"

        Me.GenField6PasswordStrengthPolicy.Width = New System.Web.UI.WebControls.Unit(320.0R, System.Web.UI.WebControls.UnitType.Pixel)

        Me.GenField6PasswordStrengthPolicy.CausesValidation = False

        Me.GenField6PasswordStrengthPolicy.MaxHeight = New System.Web.UI.WebControls.Unit(220.0R, System.Web.UI.WebControls.UnitType.Pixel)

        CType(Me.GenField6PasswordStrengthPolicy, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 5px; display: none;")

        Me.__BuildControl__control568(Me.GenField6PasswordStrengthPolicy.Items)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 137995, 721, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control571 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control571() As Global.System.Web.UI.LiteralControl
        Dim lc As Global.System.Web.UI.LiteralControl

        lc = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                        <br />" & vbCrLf & "                                                        ")

        Me.__PageInspector_SetTraceData(New Object() {lc, Nothing, 138716, 122, True})

        Return lc
    End Function

    '''<summary>
    '''__BuildControl__control573 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control573() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Use Generator assigned to Password List"

        __ctrl.Value = ""

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 139109, 83, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control574 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control574() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = ""

        __ctrl.IsSeparator = True

        __ctrl.CssClass = "BaseColor"

        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "height: 10px !important;")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 139258, 108, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control572 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control572(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)

        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = Me.__BuildControl__control573
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control574
        __ctrl.Add(ctrl)

    End Sub

    '''<summary>
    '''GenField6PasswordGenerator control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenField6PasswordGenerator() As Global.Telerik.Web.UI.RadComboBox
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox

        Me.GenField6PasswordGenerator = New Global.Telerik.Web.UI.RadComboBox

        __ctrl = Me.GenField6PasswordGenerator

        __ctrl.ApplyStyleSheetSkin(Me)

        Me.GenField6PasswordGenerator.ID = "GenField6PasswordGenerator"

        Me.GenField6PasswordGenerator.Skin = "Metro"

        Me.GenField6PasswordGenerator.Width = New System.Web.UI.WebControls.Unit(320.0R, System.Web.UI.WebControls.UnitType.Pixel)

        Me.GenField6PasswordGenerator.CausesValidation = False

        Me.GenField6PasswordGenerator.MaxHeight = New System.Web.UI.WebControls.Unit(220.0R, System.Web.UI.WebControls.UnitType.Pixel)

        Me.__BuildControl__control572(Me.GenField6PasswordGenerator.Items)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 138838, 678, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control575 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control575() As Global.System.Web.UI.LiteralControl
        Dim lc As Global.System.Web.UI.LiteralControl

        lc = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                        ")

        Me.__PageInspector_SetTraceData(New Object() {lc, Nothing, 139516, 58, True})

        Return lc
    End Function

    '''<summary>
    '''PasswordField6Settings control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlPasswordField6Settings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim container As Global.System.Web.UI.IParserAccessor

        Me.PasswordField6Settings = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        __ctrl = Me.PasswordField6Settings

        Me.PasswordField6Settings.ID = "PasswordField6Settings"

        CType(Me.PasswordField6Settings, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")

        Dim ctrl4 As Global.System.Web.UI.LiteralControl
        ctrl4 = Me.__BuildControl__control567
        container = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        container.AddParsedSubObject(ctrl4)

        Dim ctrl5 As Global.Telerik.Web.UI.RadComboBox
        ctrl5 = Me.__BuildControlGenField6PasswordStrengthPolicy
        container.AddParsedSubObject(ctrl5)

        Dim ctrl6 As Global.System.Web.UI.LiteralControl
        ctrl6 = Me.__BuildControl__control571
        container.AddParsedSubObject(ctrl6)

        Dim ctrl7 As Global.Telerik.Web.UI.RadComboBox
        ctrl7 = Me.__BuildControlGenField6PasswordGenerator
        container.AddParsedSubObject(ctrl7)

        Dim ctrl8 As Global.System.Web.UI.LiteralControl
        ctrl8 = Me.__BuildControl__control575
        container.AddParsedSubObject(ctrl8)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 137770, 1810, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control576 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control576() As Global.System.Web.UI.LiteralControl
        Dim lc As Global.System.Web.UI.LiteralControl

        lc = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                        ")

        Me.__PageInspector_SetTraceData(New Object() {lc, Nothing, 139580, 58, True})

        Return lc
    End Function

    '''<summary>
    '''__BuildControl__control577 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control577() As Global.System.Web.UI.LiteralControl
        Dim lc As Global.System.Web.UI.LiteralControl

        lc = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                            Enter your List values below, separated by commas.<br />" & vbCrLf & "                                                            ")

        Me.__PageInspector_SetTraceData(New Object() {lc, Nothing, 139707, 180, True})

        Return lc
    End Function

End Class
End Namespace
