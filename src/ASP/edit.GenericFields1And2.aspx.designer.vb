Namespace ASP
Partial Public Class passwords_templates_edit_aspx
    Inherits Global.passwords_templates_edit

    '''<summary>
    '''__BuildControl__control418 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control418() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Use Generator assigned to Password List"
        ctrl.Value = ""

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 108659, 83, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control419 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control419() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = ""
        ctrl.IsSeparator = True
        ctrl.CssClass = "BaseColor"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "height: 10px !important;")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 108808, 108, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control417 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control417(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)

        Dim __ctrl1 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl1 = Me.__BuildControl__control418()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl2 = Me.__BuildControl__control419()
        __ctrl.Add(__ctrl2)

    End Sub

    '''<summary>
    '''__BuildControlGenField1PasswordGenerator control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlGenField1PasswordGenerator() As Global.Telerik.Web.UI.RadComboBox

        Dim ctrl As Global.Telerik.Web.UI.RadComboBox

        ctrl = New Global.Telerik.Web.UI.RadComboBox

        Me.GenField1PasswordGenerator = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenField1PasswordGenerator"
        ctrl.Skin = "Metro"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(320.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.CausesValidation = False
        ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(220.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)

        Me.__BuildControl__control417(ctrl.Items)

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 108388, 678, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control420 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control420() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl

        ctrl.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 109066, 58, True})
        Return ctrl
    End Function

    '''<summary>
    '''PasswordField1Settings control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlPasswordField1Settings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.PasswordField1Settings = ctrl
        ctrl.ID = "PasswordField1Settings"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = Me.__BuildControl__control412()
        __parser.AddParsedSubObject(__ctrl)

        Dim __ctrl1 As Global.Telerik.Web.UI.RadComboBox
        __ctrl1 = Me.__BuildControlGenField1PasswordStrengthPolicy()
        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As Global.System.Web.UI.LiteralControl
        __ctrl2 = Me.__BuildControl__control416()
        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As Global.Telerik.Web.UI.RadComboBox
        __ctrl3 = Me.__BuildControlGenField1PasswordGenerator()
        __parser.AddParsedSubObject(__ctrl3)

        Dim __ctrl4 As Global.System.Web.UI.LiteralControl
        __ctrl4 = Me.__BuildControl__control420()
        __parser.AddParsedSubObject(__ctrl4)

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 107320, 1810, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control421 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control421() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl

        ctrl.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 109130, 58, True})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control422 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control422() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl

        ctrl.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                            Enter your List values below, separated by commas.<br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                            "

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 109257, 180, True})
        Return ctrl
    End Function

    '''<summary>
    '''SelectField1Values control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlSelectField1Values() As Global.System.Web.UI.WebControls.TextBox

        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.SelectField1Values = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SelectField1Values"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(316.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 109437, 78, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control423 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control423() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl

        ctrl.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 109515, 58, True})
        Return ctrl
    End Function

    '''<summary>
    '''SelectField1Settings control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlSelectField1Settings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.SelectField1Settings = ctrl
        ctrl.ID = "SelectField1Settings"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = Me.__BuildControl__control422()
        __parser.AddParsedSubObject(__ctrl)

        Dim __ctrl1 As Global.System.Web.UI.WebControls.TextBox
        __ctrl1 = Me.__BuildControlSelectField1Values()
        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As Global.System.Web.UI.LiteralControl
        __ctrl2 = Me.__BuildControl__control423()
        __parser.AddParsedSubObject(__ctrl2)

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 109188, 391, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control424 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control424() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl

        ctrl.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 109579, 58, True})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control425 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control425() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl

        ctrl.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                            Enter your Radio values below, separated by commas.<br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                            "

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 109705, 181, True})
        Return ctrl
    End Function

    '''<summary>
    '''RadioField1Values control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlRadioField1Values() As Global.System.Web.UI.WebControls.TextBox

        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.RadioField1Values = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadioField1Values"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(316.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 109886, 77, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control426 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control426() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl

        ctrl.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 109963, 58, True})
        Return ctrl
    End Function

    '''<summary>
    '''RadioField1Settings control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlRadioField1Settings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.RadioField1Settings = ctrl
        ctrl.ID = "RadioField1Settings"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = Me.__BuildControl__control425()
        __parser.AddParsedSubObject(__ctrl)

        Dim __ctrl1 As Global.System.Web.UI.WebControls.TextBox
        __ctrl1 = Me.__BuildControlRadioField1Values()
        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As Global.System.Web.UI.LiteralControl
        __ctrl2 = Me.__BuildControl__control426()
        __parser.AddParsedSubObject(__ctrl2)

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 109637, 390, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control427 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control427() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl

        ctrl.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & _
            Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                </tr>" & _
            Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                <tr>" & _
            Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <td class=""alternateRow"">" & _
            Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        <div style=""float: left;"">"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 110027, 331, True})
        Return ctrl
    End Function

    '''<summary>
    '''GenericField2CheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlGenericField2CheckBox() As Global.System.Web.UI.WebControls.CheckBox

        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox

        ctrl = New Global.System.Web.UI.WebControls.CheckBox

        Me.GenericField2CheckBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField2CheckBox"
        ctrl.Text = ""

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 110358, 66, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control428 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control428() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl

        ctrl.Text = "&nbsp;</div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 110424, 70, True})
        Return ctrl
    End Function

    '''<summary>
    '''GenericField2Label control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlGenericField2Label() As Global.System.Web.UI.WebControls.Label

        Dim ctrl As Global.System.Web.UI.WebControls.Label

        ctrl = New Global.System.Web.UI.WebControls.Label

        Me.GenericField2Label = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField2Label"
        ctrl.Text = "Generic Field 2"
        ctrl.CssClass = "GenField"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("onclick", "showTextbox(this.id);")
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 110494, 146, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control429 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control429() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl

        ctrl.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 110640, 58, True})
        Return ctrl
    End Function

    '''<summary>
    '''GenericField2Textbox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlGenericField2Textbox() As Global.System.Web.UI.WebControls.TextBox

        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.GenericField2Textbox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField2Textbox"
        ctrl.Text = "Generic Field 2"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("onblur", "hideTextbox(this.id);")
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("onkeydown", "if (event.keyCode == 13) { hideTextbox(this.id); return false; }")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 110698, 222, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control430 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control430() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl

        ctrl.Text = "   " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & _
            Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <td class=""alternateRow"" style=""text-align: center;"">"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 110920, 169, True})
        Return ctrl
    End Function

    '''<summary>
    '''GenericField2RequiredCheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlGenericField2RequiredCheckBox() As Global.System.Web.UI.WebControls.CheckBox

        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox

        ctrl = New Global.System.Web.UI.WebControls.CheckBox

        Me.GenericField2RequiredCheckBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField2RequiredCheckBox"
        ctrl.Text = ""

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 111089, 74, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control431 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control431() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl

        ctrl.Text = "</td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <td class=""alternateRow"" style=""text-align: center;"">"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 111163, 112, True})
        Return ctrl
    End Function

    '''<summary>
    '''GenericField2EncryptCheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlGenericField2EncryptCheckBox() As Global.System.Web.UI.WebControls.CheckBox

        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox

        ctrl = New Global.System.Web.UI.WebControls.CheckBox

        Me.GenericField2EncryptCheckBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField2EncryptCheckBox"
        ctrl.Text = ""

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 111275, 73, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control432 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control432() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl

        ctrl.Text = "</td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <td class=""alternateRow"" style=""text-align: center;"">"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 111348, 112, True})
        Return ctrl
    End Function

    '''<summary>
    '''GenericField2HideColumnCheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlGenericField2HideColumnCheckBox() As Global.System.Web.UI.WebControls.CheckBox

        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox

        ctrl = New Global.System.Web.UI.WebControls.CheckBox

        Me.GenericField2HideColumnCheckBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField2HideColumnCheckBox"
        ctrl.Text = ""
        ctrl.Checked = False

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 111460, 92, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control433 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control433() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl

        ctrl.Text = "</td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <td class=""alternateRow"">" & _
            Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 111552, 142, True})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control435 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control435() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Text Field"
        ctrl.Value = "1"
        ctrl.ToolTip = "A basic single line text box custom field to allow simple text input"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 112054, 135, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control436 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control436() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Free Text Field (unlimited text)"
        ctrl.Value = "2"
        ctrl.ToolTip = "A multiline text area custom field to allow input of longer text strings"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 112251, 160, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control437 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control437() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Password"
        ctrl.Value = "3"
        ctrl.ToolTip = "A masked password field"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 112473, 87, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control438 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control438() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Select List"
        ctrl.Value = "4"
        ctrl.ToolTip = "A single select list with a configurable list of options"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 112622, 123, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control439 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control439() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Radio Buttons"
        ctrl.Value = "5"
        ctrl.ToolTip = "A list of radio buttons"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 112786, 92, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control440 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control440() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Date Picker"
        ctrl.Value = "6"
        ctrl.ToolTip = "A date field with a popup date calendar for choosing the date"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 112940, 128, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control441 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control441() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "URL Field"
        ctrl.Value = "7"
        ctrl.ToolTip = "A URL field which can be clicked on to open a web site"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 113130, 119, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control434 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control434(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)

        Dim __ctrl1 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl1 = Me.__BuildControl__control435()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl2 = Me.__BuildControl__control436()
        __ctrl.Add(__ctrl2)
        Dim __ctrl3 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl3 = Me.__BuildControl__control437()
        __ctrl.Add(__ctrl3)
        Dim __ctrl4 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl4 = Me.__BuildControl__control438()
        __ctrl.Add(__ctrl4)
        Dim __ctrl5 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl5 = Me.__BuildControl__control439()
        __ctrl.Add(__ctrl5)
        Dim __ctrl6 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl6 = Me.__BuildControl__control440()
        __ctrl.Add(__ctrl6)
        Dim __ctrl7 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl7 = Me.__BuildControl__control441()
        __ctrl.Add(__ctrl7)

    End Sub

    '''<summary>
    '''GenField2FieldType control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlGenField2FieldType() As Global.Telerik.Web.UI.RadComboBox

        Dim ctrl As Global.Telerik.Web.UI.RadComboBox

        ctrl = New Global.Telerik.Web.UI.RadComboBox

        Me.GenField2FieldType = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenField2FieldType"
        ctrl.Skin = "Metro"
        ctrl.CausesValidation = False
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(320.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(220.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.OnClientSelectedIndexChanging = "confirmFieldTypeChange"
        ctrl.OnClientSelectedIndexChanged = "showField2Settings"

        Me.__BuildControl__control434(ctrl.Items)

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 111694, 1701, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control442 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control442() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl

        ctrl.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 113395, 58, True})
        Return ctrl
    End Function

End Class
End Namespace
