Namespace ASP
    Partial Public Class passwords_templates_edit_aspx
        Inherits Global.passwords_templates_edit

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlSelectField6Values() As Global.System.Web.UI.WebControls.TextBox
            Dim __ctrl As Global.System.Web.UI.WebControls.TextBox = New Global.System.Web.UI.WebControls.TextBox()
            Me.SelectField6Values = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "SelectField6Values"
            __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(316, Global.System.Web.UI.WebControls.UnitType.Pixel)
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 139887, 78, False})
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control578() As Global.System.Web.UI.LiteralControl
            Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                        ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 139965, 58, True})
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlSelectField6Settings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
            Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
            Me.SelectField6Settings = __ctrl
            __ctrl.ID = "SelectField6Settings"
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
            Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(Me.__BuildControl__control577())
            __parser.AddParsedSubObject(Me.__BuildControlSelectField6Values())
            __parser.AddParsedSubObject(Me.__BuildControl__control578())
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 139638, 391, False})
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control579() As Global.System.Web.UI.LiteralControl
            Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                        ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 140029, 58, True})
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control580() As Global.System.Web.UI.LiteralControl
            Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                            Enter your Radio values below, separated by commas.<br />" & vbCrLf & "                                                            ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 140155, 181, True})
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadioField6Values() As Global.System.Web.UI.WebControls.TextBox
            Dim __ctrl As Global.System.Web.UI.WebControls.TextBox = New Global.System.Web.UI.WebControls.TextBox()
            Me.RadioField6Values = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "RadioField6Values"
            __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(316, Global.System.Web.UI.WebControls.UnitType.Pixel)
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 140336, 77, False})
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control581() As Global.System.Web.UI.LiteralControl
            Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                        ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 140413, 58, True})
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadioField6Settings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
            Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
            Me.RadioField6Settings = __ctrl
            __ctrl.ID = "RadioField6Settings"
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
            Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(Me.__BuildControl__control580())
            __parser.AddParsedSubObject(Me.__BuildControlRadioField6Values())
            __parser.AddParsedSubObject(Me.__BuildControl__control581())
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 140087, 390, False})
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control582() As Global.System.Web.UI.LiteralControl
            Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                </tr>" & vbCrLf & "                                                <tr>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        <div style=""float: left;"">")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 140477, 310, True})
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField7CheckBox() As Global.System.Web.UI.WebControls.CheckBox
            Dim __ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox()
            Me.GenericField7CheckBox = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "GenericField7CheckBox"
            __ctrl.Text = ""
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 140787, 66, False})
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control583() As Global.System.Web.UI.LiteralControl
            Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl("&nbsp;</div>" & vbCrLf & "                                                        ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 140853, 70, True})
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField7Label() As Global.System.Web.UI.WebControls.Label
            Dim __ctrl As Global.System.Web.UI.WebControls.Label = New Global.System.Web.UI.WebControls.Label()
            Me.GenericField7Label = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "GenericField7Label"
            __ctrl.Text = "Generic Field 7"
            __ctrl.CssClass = "GenField"
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("onclick", "showTextbox(this.id);")
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 140923, 146, False})
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control584() As Global.System.Web.UI.LiteralControl
            Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                        ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 141069, 58, True})
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField7Textbox() As Global.System.Web.UI.WebControls.TextBox
            Dim __ctrl As Global.System.Web.UI.WebControls.TextBox = New Global.System.Web.UI.WebControls.TextBox()
            Me.GenericField7Textbox = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "GenericField7Textbox"
            __ctrl.Text = "Generic Field 7"
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("onblur", "hideTextbox(this.id);")
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("onkeydown", "if (event.keyCode == 13) { hideTextbox(this.id); return false; }")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 141127, 222, False})
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control585() As Global.System.Web.UI.LiteralControl
            Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl("   " & vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td style=""text-align: center;"">")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 141349, 148, True})
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField7RequiredCheckBox() As Global.System.Web.UI.WebControls.CheckBox
            Dim __ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox()
            Me.GenericField7RequiredCheckBox = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "GenericField7RequiredCheckBox"
            __ctrl.Text = ""
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 141497, 74, False})
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control586() As Global.System.Web.UI.LiteralControl
            Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "                                                    <td style=""text-align: center;"">")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 141571, 91, True})
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField7EncryptCheckBox() As Global.System.Web.UI.WebControls.CheckBox
            Dim __ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox()
            Me.GenericField7EncryptCheckBox = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "GenericField7EncryptCheckBox"
            __ctrl.Text = ""
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 141662, 73, False})
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control587() As Global.System.Web.UI.LiteralControl
            Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "                                                    <td style=""text-align: center;"">")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 141735, 91, True})
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField7HideColumnCheckBox() As Global.System.Web.UI.WebControls.CheckBox
            Dim __ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox()
            Me.GenericField7HideColumnCheckBox = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "GenericField7HideColumnCheckBox"
            __ctrl.Text = ""
            __ctrl.Checked = False
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 141826, 92, False})
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control588() As Global.System.Web.UI.LiteralControl
            Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 141918, 121, True})
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control590() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.Text = "Text Field"
            __ctrl.Value = "1"
            __ctrl.ToolTip = "A basic single line text box custom field to allow simple text input"
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 142399, 135, False})
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control591() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.Text = "Free Text Field (unlimited text)"
            __ctrl.Value = "2"
            __ctrl.ToolTip = "A multiline text area custom field to allow input of longer text strings"
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 142596, 160, False})
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control592() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.Text = "Password"
            __ctrl.Value = "3"
            __ctrl.ToolTip = "A masked password field"
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 142818, 87, False})
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control593() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.Text = "Select List"
            __ctrl.Value = "4"
            __ctrl.ToolTip = "A single select list with a configurable list of options"
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 142967, 123, False})
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control594() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.Text = "Radio Buttons"
            __ctrl.Value = "5"
            __ctrl.ToolTip = "A list of radio buttons"
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 143131, 92, False})
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control595() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.Text = "Date Picker"
            __ctrl.Value = "6"
            __ctrl.ToolTip = "A date field with a popup date calendar for choosing the date"
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 143285, 128, False})
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control596() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.Text = "URL Field"
            __ctrl.Value = "7"
            __ctrl.ToolTip = "A URL field which can be clicked on to open a web site"
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 143475, 119, False})
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control589(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
            __ctrl.Add(Me.__BuildControl__control590())
            __ctrl.Add(Me.__BuildControl__control591())
            __ctrl.Add(Me.__BuildControl__control592())
            __ctrl.Add(Me.__BuildControl__control593())
            __ctrl.Add(Me.__BuildControl__control594())
            __ctrl.Add(Me.__BuildControl__control595())
            __ctrl.Add(Me.__BuildControl__control596())
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenField7FieldType() As Global.Telerik.Web.UI.RadComboBox
            Dim __ctrl As Global.Telerik.Web.UI.RadComboBox = New Global.Telerik.Web.UI.RadComboBox()
            Me.GenField7FieldType = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "GenField7FieldType"
            __ctrl.Skin = "Metro"
            __ctrl.CausesValidation = False
            __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(320, Global.System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(220, Global.System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.OnClientSelectedIndexChanging = "confirmFieldTypeChange"
            __ctrl.OnClientSelectedIndexChanged = "showField7Settings"
            Me.__BuildControl__control589(__ctrl.Items)
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 142039, 1701, False})
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control597() As Global.System.Web.UI.LiteralControl
            Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                        ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 143740, 58, True})
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control598() As Global.System.Web.UI.LiteralControl
            Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                            Select Password Generator options." & vbCrLf & "                                                        ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 143869, 154, True})
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control600() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.Text = "Use Policy assigned to Password List"
            __ctrl.Value = ""
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 144340, 80, False})
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control601() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.Text = ""
            __ctrl.IsSeparator = True
            __ctrl.CssClass = "BaseColor"
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "height: 10px !important;")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 144486, 108, False})
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control599(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
            __ctrl.Add(Me.__BuildControl__control600())
            __ctrl.Add(Me.__BuildControl__control601())
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenField7PasswordStrengthPolicy() As Global.Telerik.Web.UI.RadComboBox
            Dim __ctrl As Global.Telerik.Web.UI.RadComboBox = New Global.Telerik.Web.UI.RadComboBox()
            Me.GenField7PasswordStrengthPolicy = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "GenField7PasswordStrengthPolicy"
            __ctrl.Skin = "Metro"
            __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(320, Global.System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.CausesValidation = False
            __ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(220, Global.System.Web.UI.WebControls.UnitType.Pixel)
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 5px; display: none;")
            Me.__BuildControl__control599(__ctrl.Items)
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 144023, 721, False})
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control602() As Global.System.Web.UI.LiteralControl
            Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                        <br />" & vbCrLf & "                                                        ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 144744, 122, True})
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control604() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.Text = "Use Generator assigned to Password List"
            __ctrl.Value = ""
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 145137, 83, False})
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control605() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.Text = ""
            __ctrl.IsSeparator = True
            __ctrl.CssClass = "BaseColor"
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "height: 10px !important;")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 145286, 108, False})
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control603(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
            __ctrl.Add(Me.__BuildControl__control604())
            __ctrl.Add(Me.__BuildControl__control605())
        End Sub

    End Class
End Namespace
