Namespace ASP
    Partial Public Class passwords_templates_edit_aspx
        Inherits Global.passwords_templates_edit

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control471() As Global.Telerik.Web.UI.RadComboBoxItem

            Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

            ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

            ctrl.ApplyStyleSheetSkin(Me)

            ctrl.Text = "Date Picker"

            ctrl.Value = "6"

            ctrl.ToolTip = "A date field with a popup date calendar for choosing the date"

            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 118966, 128, False})
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control472() As Global.Telerik.Web.UI.RadComboBoxItem

            Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

            ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

            ctrl.ApplyStyleSheetSkin(Me)

            ctrl.Text = "URL Field"

            ctrl.Value = "7"

            ctrl.ToolTip = "A URL field which can be clicked on to open a web site"

            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 119156, 119, False})
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Sub __BuildControl__control465(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)

            Dim item As Global.Telerik.Web.UI.RadComboBoxItem

            item = Me.__BuildControl__control466()
            __ctrl.Add(item)

            item = Me.__BuildControl__control467()
            __ctrl.Add(item)

            item = Me.__BuildControl__control468()
            __ctrl.Add(item)

            item = Me.__BuildControl__control469()
            __ctrl.Add(item)

            item = Me.__BuildControl__control470()
            __ctrl.Add(item)

            item = Me.__BuildControl__control471()
            __ctrl.Add(item)

            item = Me.__BuildControl__control472()
            __ctrl.Add(item)

        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControlGenField3FieldType() As Global.Telerik.Web.UI.RadComboBox

            Dim ctrl As Global.Telerik.Web.UI.RadComboBox

            ctrl = New Global.Telerik.Web.UI.RadComboBox

            Me.GenField3FieldType = ctrl

            ctrl.ApplyStyleSheetSkin(Me)

            ctrl.ID = "GenField3FieldType"

            ctrl.Skin = "Metro"

            ctrl.CausesValidation = False

            ctrl.Width = New Global.System.Web.UI.WebControls.Unit(320, Global.System.Web.UI.WebControls.UnitType.Pixel)

            ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(220, Global.System.Web.UI.WebControls.UnitType.Pixel)

            ctrl.OnClientSelectedIndexChanging = "confirmFieldTypeChange"

            ctrl.OnClientSelectedIndexChanged = "showField3Settings"

            Me.__BuildControl__control465(ctrl.Items)

            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 117720, 1701, False})
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control473() As Global.System.Web.UI.LiteralControl

            Dim ctrl As Global.System.Web.UI.LiteralControl

            ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                        ")

            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 119421, 58, True})
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control474() As Global.System.Web.UI.LiteralControl

            Dim ctrl As Global.System.Web.UI.LiteralControl

            ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                            Select Password Generator options." & vbCrLf & "                                                        ")

            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 119550, 154, True})
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control476() As Global.Telerik.Web.UI.RadComboBoxItem

            Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

            ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

            ctrl.ApplyStyleSheetSkin(Me)

            ctrl.Text = "Use Policy assigned to Password List"

            ctrl.Value = ""

            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 120021, 80, False})
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control477() As Global.Telerik.Web.UI.RadComboBoxItem

            Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

            ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

            ctrl.ApplyStyleSheetSkin(Me)

            ctrl.Text = ""

            ctrl.IsSeparator = True

            ctrl.CssClass = "BaseColor"

            CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "height: 10px !important;")

            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 120167, 108, False})
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Sub __BuildControl__control475(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)

            Dim item As Global.Telerik.Web.UI.RadComboBoxItem

            item = Me.__BuildControl__control476()
            __ctrl.Add(item)

            item = Me.__BuildControl__control477()
            __ctrl.Add(item)

        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControlGenField3PasswordStrengthPolicy() As Global.Telerik.Web.UI.RadComboBox

            Dim ctrl As Global.Telerik.Web.UI.RadComboBox

            ctrl = New Global.Telerik.Web.UI.RadComboBox

            Me.GenField3PasswordStrengthPolicy = ctrl

            ctrl.ApplyStyleSheetSkin(Me)

            ctrl.ID = "GenField3PasswordStrengthPolicy"

            ctrl.Skin = "Metro"

            ctrl.Width = New Global.System.Web.UI.WebControls.Unit(320, Global.System.Web.UI.WebControls.UnitType.Pixel)

            ctrl.CausesValidation = False

            ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(220, Global.System.Web.UI.WebControls.UnitType.Pixel)

            CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 5px; display: none;")

            Me.__BuildControl__control475(ctrl.Items)

            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 119704, 721, False})
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control478() As Global.System.Web.UI.LiteralControl

            Dim ctrl As Global.System.Web.UI.LiteralControl

            ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                        <br />" & vbCrLf & "                                                        ")

            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 120425, 122, True})
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control480() As Global.Telerik.Web.UI.RadComboBoxItem

            Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

            ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

            ctrl.ApplyStyleSheetSkin(Me)

            ctrl.Text = "Use Generator assigned to Password List"

            ctrl.Value = ""

            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 120818, 83, False})
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control481() As Global.Telerik.Web.UI.RadComboBoxItem

            Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

            ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

            ctrl.ApplyStyleSheetSkin(Me)

            ctrl.Text = ""

            ctrl.IsSeparator = True

            ctrl.CssClass = "BaseColor"

            CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "height: 10px !important;")

            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 120967, 108, False})
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Sub __BuildControl__control479(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)

            Dim item As Global.Telerik.Web.UI.RadComboBoxItem

            item = Me.__BuildControl__control480()
            __ctrl.Add(item)

            item = Me.__BuildControl__control481()
            __ctrl.Add(item)

        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControlGenField3PasswordGenerator() As Global.Telerik.Web.UI.RadComboBox

            Dim ctrl As Global.Telerik.Web.UI.RadComboBox

            ctrl = New Global.Telerik.Web.UI.RadComboBox

            Me.GenField3PasswordGenerator = ctrl

            ctrl.ApplyStyleSheetSkin(Me)

            ctrl.ID = "GenField3PasswordGenerator"

            ctrl.Skin = "Metro"

            ctrl.Width = New Global.System.Web.UI.WebControls.Unit(320, Global.System.Web.UI.WebControls.UnitType.Pixel)

            ctrl.CausesValidation = False

            ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(220, Global.System.Web.UI.WebControls.UnitType.Pixel)

            Me.__BuildControl__control479(ctrl.Items)

            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 120547, 678, False})
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control482() As Global.System.Web.UI.LiteralControl

            Dim ctrl As Global.System.Web.UI.LiteralControl

            ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                        ")

            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 121225, 58, True})
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControlPasswordField3Settings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

            Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

            ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

            Me.PasswordField3Settings = ctrl

            ctrl.ID = "PasswordField3Settings"

            CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")

            Dim __parser As Global.System.Web.UI.IParserAccessor = ctrl

            Dim ctrl1 As Global.System.Web.UI.Control


            ctrl1 = Me.__BuildControl__control474()
            __parser.AddParsedSubObject(ctrl1)

            ctrl1 = Me.__BuildControlGenField3PasswordStrengthPolicy()
            __parser.AddParsedSubObject(ctrl1)

            ctrl1 = Me.__BuildControl__control478()
            __parser.AddParsedSubObject(ctrl1)

            ctrl1 = Me.__BuildControlGenField3PasswordGenerator()
            __parser.AddParsedSubObject(ctrl1)

            ctrl1 = Me.__BuildControl__control482()
            __parser.AddParsedSubObject(ctrl1)

            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 119479, 1810, False})
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control483() As Global.System.Web.UI.LiteralControl

            Dim ctrl As Global.System.Web.UI.LiteralControl

            ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                        ")

            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 121289, 58, True})
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control484() As Global.System.Web.UI.LiteralControl

            Dim ctrl As Global.System.Web.UI.LiteralControl

            ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                            Enter your List values below, separated by commas.<br />" & vbCrLf & "                                                            ")

            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 121416, 180, True})
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControlSelectField3Values() As Global.System.Web.UI.WebControls.TextBox

            Dim ctrl As Global.System.Web.UI.WebControls.TextBox

            ctrl = New Global.System.Web.UI.WebControls.TextBox

            Me.SelectField3Values = ctrl

            ctrl.ApplyStyleSheetSkin(Me)

            ctrl.ID = "SelectField3Values"

            ctrl.Width = New Global.System.Web.UI.WebControls.Unit(316, Global.System.Web.UI.WebControls.UnitType.Pixel)

            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 121596, 78, False})
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control485() As Global.System.Web.UI.LiteralControl

            Dim ctrl As Global.System.Web.UI.LiteralControl

            ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                        ")

            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 121674, 58, True})
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControlSelectField3Settings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

            Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

            ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

            Me.SelectField3Settings = ctrl

            ctrl.ID = "SelectField3Settings"

            CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")

            Dim __parser As Global.System.Web.UI.IParserAccessor = ctrl

            Dim ctrl1 As Global.System.Web.UI.Control


            ctrl1 = Me.__BuildControl__control484()
            __parser.AddParsedSubObject(ctrl1)

            ctrl1 = Me.__BuildControlSelectField3Values()
            __parser.AddParsedSubObject(ctrl1)

            ctrl1 = Me.__BuildControl__control485()
            __parser.AddParsedSubObject(ctrl1)

            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 121347, 391, False})
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control486() As Global.System.Web.UI.LiteralControl

            Dim ctrl As Global.System.Web.UI.LiteralControl

            ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                        ")

            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 121738, 58, True})
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control487() As Global.System.Web.UI.LiteralControl

            Dim ctrl As Global.System.Web.UI.LiteralControl

            ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                            Enter your Radio values below, separated by commas.<br />" & vbCrLf & "                                                            ")

            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 121864, 181, True})
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControlRadioField3Values() As Global.System.Web.UI.WebControls.TextBox

            Dim ctrl As Global.System.Web.UI.WebControls.TextBox

            ctrl = New Global.System.Web.UI.WebControls.TextBox

            Me.RadioField3Values = ctrl

            ctrl.ApplyStyleSheetSkin(Me)

            ctrl.ID = "RadioField3Values"

            ctrl.Width = New Global.System.Web.UI.WebControls.Unit(316, Global.System.Web.UI.WebControls.UnitType.Pixel)

            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 122045, 77, False})
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control488() As Global.System.Web.UI.LiteralControl

            Dim ctrl As Global.System.Web.UI.LiteralControl

            ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                        ")

            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 122122, 58, True})
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControlRadioField3Settings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

            Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

            ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

            Me.RadioField3Settings = ctrl

            ctrl.ID = "RadioField3Settings"

            CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")

            Dim __parser As Global.System.Web.UI.IParserAccessor = ctrl

            Dim ctrl1 As Global.System.Web.UI.Control


            ctrl1 = Me.__BuildControl__control487()
            __parser.AddParsedSubObject(ctrl1)

            ctrl1 = Me.__BuildControlRadioField3Values()
            __parser.AddParsedSubObject(ctrl1)

            ctrl1 = Me.__BuildControl__control488()
            __parser.AddParsedSubObject(ctrl1)

            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 121796, 390, False})
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control489() As Global.System.Web.UI.LiteralControl

            Dim ctrl As Global.System.Web.UI.LiteralControl

            ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                    </td>" & _
                vbCrLf & "                                                </tr>" & _
                vbCrLf & "                                                <tr>" & _
                vbCrLf & "                                                    <td class=""alternateRow"">" & _
                vbCrLf & "                                                        <div style=""float: left;"">")

            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 122186, 331, True})
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControlGenericField4CheckBox() As Global.System.Web.UI.WebControls.CheckBox

            Dim ctrl As Global.System.Web.UI.WebControls.CheckBox

            ctrl = New Global.System.Web.UI.WebControls.CheckBox

            Me.GenericField4CheckBox = ctrl

            ctrl.ApplyStyleSheetSkin(Me)

            ctrl.ID = "GenericField4CheckBox"

            ctrl.Text = ""

            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 122517, 66, False})
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control490() As Global.System.Web.UI.LiteralControl

            Dim ctrl As Global.System.Web.UI.LiteralControl

            ctrl = New Global.System.Web.UI.LiteralControl("&nbsp;</div>" & vbCrLf & "                                                        ")

            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 122583, 70, True})
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControlGenericField4Label() As Global.System.Web.UI.WebControls.Label

            Dim ctrl As Global.System.Web.UI.WebControls.Label

            ctrl = New Global.System.Web.UI.WebControls.Label

            Me.GenericField4Label = ctrl

            ctrl.ApplyStyleSheetSkin(Me)

            ctrl.ID = "GenericField4Label"

            ctrl.Text = "Generic Field 4"

            ctrl.CssClass = "GenField"

            CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("onclick", "showTextbox(this.id);")

            CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "")

            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 122653, 146, False})
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control491() As Global.System.Web.UI.LiteralControl

            Dim ctrl As Global.System.Web.UI.LiteralControl

            ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                        ")

            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 122799, 58, True})
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControlGenericField4Textbox() As Global.System.Web.UI.WebControls.TextBox

            Dim ctrl As Global.System.Web.UI.WebControls.TextBox

            ctrl = New Global.System.Web.UI.WebControls.TextBox

            Me.GenericField4Textbox = ctrl

            ctrl.ApplyStyleSheetSkin(Me)

            ctrl.ID = "GenericField4Textbox"

            ctrl.Text = "Generic Field 4"

            CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")

            CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("onblur", "hideTextbox(this.id);")

            CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("onkeydown", "if (event.keyCode == 13) { hideTextbox(this.id); return false; }")

            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 122857, 222, False})
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control492() As Global.System.Web.UI.LiteralControl

            Dim ctrl As Global.System.Web.UI.LiteralControl

            ctrl = New Global.System.Web.UI.LiteralControl(" " & vbCrLf & "                                                    </td>" & _
                vbCrLf & "                                                    <td class=""alternateRow"" style=""text-align: center;"">")

            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 123079, 167, True})
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControlGenericField4RequiredCheckBox() As Global.System.Web.UI.WebControls.CheckBox

            Dim ctrl As Global.System.Web.UI.WebControls.CheckBox

            ctrl = New Global.System.Web.UI.WebControls.CheckBox

            Me.GenericField4RequiredCheckBox = ctrl

            ctrl.ApplyStyleSheetSkin(Me)

            ctrl.ID = "GenericField4RequiredCheckBox"

            ctrl.Text = ""

            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 123246, 74, False})
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control493() As Global.System.Web.UI.LiteralControl

            Dim ctrl As Global.System.Web.UI.LiteralControl

            ctrl = New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "                                                    <td class=""alternateRow"" style=""text-align: center;"">")

            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 123320, 112, True})
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControlGenericField4EncryptCheckBox() As Global.System.Web.UI.WebControls.CheckBox

            Dim ctrl As Global.System.Web.UI.WebControls.CheckBox

            ctrl = New Global.System.Web.UI.WebControls.CheckBox

            Me.GenericField4EncryptCheckBox = ctrl

            ctrl.ApplyStyleSheetSkin(Me)

            ctrl.ID = "GenericField4EncryptCheckBox"

            ctrl.Text = ""

            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 123432, 73, False})
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control494() As Global.System.Web.UI.LiteralControl

            Dim ctrl As Global.System.Web.UI.LiteralControl

            ctrl = New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "                                                    <td class=""alternateRow"" style=""text-align: center;"">")

            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 123505, 112, True})
            Return ctrl
        End Function

    End Class
End Namespace
