Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class passwords_templates_edit_aspx
    Inherits Global.passwords_templates_edit

    '''<summary>
    '''__BuildControl__control361 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control361() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "58"

        __ctrl.Value = "58"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 94832, 48, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control362 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control362() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "59"

        __ctrl.Value = "59"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 94958, 48, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control302 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control302(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)

        Dim __ctrl1 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl1 = Me.__BuildControl__control303
        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl2 = Me.__BuildControl__control304
        __ctrl.Add(__ctrl2)

        Dim __ctrl3 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl3 = Me.__BuildControl__control305
        __ctrl.Add(__ctrl3)

        Dim __ctrl4 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl4 = Me.__BuildControl__control306
        __ctrl.Add(__ctrl4)

        Dim __ctrl5 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl5 = Me.__BuildControl__control307
        __ctrl.Add(__ctrl5)

        Dim __ctrl6 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl6 = Me.__BuildControl__control308
        __ctrl.Add(__ctrl6)

        Dim __ctrl7 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl7 = Me.__BuildControl__control309
        __ctrl.Add(__ctrl7)

        Dim __ctrl8 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl8 = Me.__BuildControl__control310
        __ctrl.Add(__ctrl8)

        Dim __ctrl9 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl9 = Me.__BuildControl__control311
        __ctrl.Add(__ctrl9)

        Dim __ctrl10 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl10 = Me.__BuildControl__control312
        __ctrl.Add(__ctrl10)

        Dim __ctrl11 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl11 = Me.__BuildControl__control313
        __ctrl.Add(__ctrl11)

        Dim __ctrl12 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl12 = Me.__BuildControl__control314
        __ctrl.Add(__ctrl12)

        Dim __ctrl13 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl13 = Me.__BuildControl__control315
        __ctrl.Add(__ctrl13)

        Dim __ctrl14 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl14 = Me.__BuildControl__control316
        __ctrl.Add(__ctrl14)

        Dim __ctrl15 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl15 = Me.__BuildControl__control317
        __ctrl.Add(__ctrl15)

        Dim __ctrl16 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl16 = Me.__BuildControl__control318
        __ctrl.Add(__ctrl16)

        Dim __ctrl17 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl17 = Me.__BuildControl__control319
        __ctrl.Add(__ctrl17)

        Dim __ctrl18 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl18 = Me.__BuildControl__control320
        __ctrl.Add(__ctrl18)

        Dim __ctrl19 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl19 = Me.__BuildControl__control321
        __ctrl.Add(__ctrl19)

        Dim __ctrl20 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl20 = Me.__BuildControl__control322
        __ctrl.Add(__ctrl20)

        Dim __ctrl21 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl21 = Me.__BuildControl__control323
        __ctrl.Add(__ctrl21)

        Dim __ctrl22 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl22 = Me.__BuildControl__control324
        __ctrl.Add(__ctrl22)

        Dim __ctrl23 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl23 = Me.__BuildControl__control325
        __ctrl.Add(__ctrl23)

        Dim __ctrl24 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl24 = Me.__BuildControl__control326
        __ctrl.Add(__ctrl24)

        Dim __ctrl25 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl25 = Me.__BuildControl__control327
        __ctrl.Add(__ctrl25)

        Dim __ctrl26 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl26 = Me.__BuildControl__control328
        __ctrl.Add(__ctrl26)

        Dim __ctrl27 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl27 = Me.__BuildControl__control329
        __ctrl.Add(__ctrl27)

        Dim __ctrl28 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl28 = Me.__BuildControl__control330
        __ctrl.Add(__ctrl28)

        Dim __ctrl29 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl29 = Me.__BuildControl__control331
        __ctrl.Add(__ctrl29)

        Dim __ctrl30 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl30 = Me.__BuildControl__control332
        __ctrl.Add(__ctrl30)

        Dim __ctrl31 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl31 = Me.__BuildControl__control333
        __ctrl.Add(__ctrl31)

        Dim __ctrl32 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl32 = Me.__BuildControl__control334
        __ctrl.Add(__ctrl32)

        Dim __ctrl33 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl33 = Me.__BuildControl__control335
        __ctrl.Add(__ctrl33)

        Dim __ctrl34 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl34 = Me.__BuildControl__control336
        __ctrl.Add(__ctrl34)

        Dim __ctrl35 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl35 = Me.__BuildControl__control337
        __ctrl.Add(__ctrl35)

        Dim __ctrl36 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl36 = Me.__BuildControl__control338
        __ctrl.Add(__ctrl36)

        Dim __ctrl37 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl37 = Me.__BuildControl__control339
        __ctrl.Add(__ctrl37)

        Dim __ctrl38 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl38 = Me.__BuildControl__control340
        __ctrl.Add(__ctrl38)

        Dim __ctrl39 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl39 = Me.__BuildControl__control341
        __ctrl.Add(__ctrl39)

        Dim __ctrl40 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl40 = Me.__BuildControl__control342
        __ctrl.Add(__ctrl40)

        Dim __ctrl41 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl41 = Me.__BuildControl__control343
        __ctrl.Add(__ctrl41)

        Dim __ctrl42 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl42 = Me.__BuildControl__control344
        __ctrl.Add(__ctrl42)

        Dim __ctrl43 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl43 = Me.__BuildControl__control345
        __ctrl.Add(__ctrl43)

        Dim __ctrl44 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl44 = Me.__BuildControl__control346
        __ctrl.Add(__ctrl44)

        Dim __ctrl45 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl45 = Me.__BuildControl__control347
        __ctrl.Add(__ctrl45)

        Dim __ctrl46 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl46 = Me.__BuildControl__control348
        __ctrl.Add(__ctrl46)

        Dim __ctrl47 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl47 = Me.__BuildControl__control349
        __ctrl.Add(__ctrl47)

        Dim __ctrl48 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl48 = Me.__BuildControl__control350
        __ctrl.Add(__ctrl48)

        Dim __ctrl49 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl49 = Me.__BuildControl__control351
        __ctrl.Add(__ctrl49)

        Dim __ctrl50 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl50 = Me.__BuildControl__control352
        __ctrl.Add(__ctrl50)

        Dim __ctrl51 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl51 = Me.__BuildControl__control353
        __ctrl.Add(__ctrl51)

        Dim __ctrl52 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl52 = Me.__BuildControl__control354
        __ctrl.Add(__ctrl52)

        Dim __ctrl53 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl53 = Me.__BuildControl__control355
        __ctrl.Add(__ctrl53)

        Dim __ctrl54 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl54 = Me.__BuildControl__control356
        __ctrl.Add(__ctrl54)

        Dim __ctrl55 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl55 = Me.__BuildControl__control357
        __ctrl.Add(__ctrl55)

        Dim __ctrl56 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl56 = Me.__BuildControl__control358
        __ctrl.Add(__ctrl56)

        Dim __ctrl57 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl57 = Me.__BuildControl__control359
        __ctrl.Add(__ctrl57)

        Dim __ctrl58 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl58 = Me.__BuildControl__control360
        __ctrl.Add(__ctrl58)

        Dim __ctrl59 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl59 = Me.__BuildControl__control361
        __ctrl.Add(__ctrl59)

        Dim __ctrl60 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl60 = Me.__BuildControl__control362
        __ctrl.Add(__ctrl60)
    End Sub

    '''<summary>
    '''__BuildControlAG_MinuteRadComboBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlAG_MinuteRadComboBox() As Global.Telerik.Web.UI.RadComboBox
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox

        __ctrl = New Global.Telerik.Web.UI.RadComboBox
        Me.AG_MinuteRadComboBox = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "AG_MinuteRadComboBox"

        __ctrl.Skin = "Metro"

        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(45, Global.System.Web.UI.WebControls.UnitType.Pixel)

        __ctrl.DropDownWidth = New Global.System.Web.UI.WebControls.Unit(280, Global.System.Web.UI.WebControls.UnitType.Pixel)

        __ctrl.DropDownCssClass = "multipleRowsColumns"

        Me.__BuildControl__control302(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 87216, 7964, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control363 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control363() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.Chr(13) & Global.Microsoft.VisualBasic.Chr(10) & _
                "                                                        &nbsp;Minute, and add ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 95180, 80, True})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlAddDaysToExpiryDate control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlAddDaysToExpiryDate() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

        __ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.AddDaysToExpiryDate = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "AddDaysToExpiryDate"

        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(30, Global.System.Web.UI.WebControls.UnitType.Pixel)

        __ctrl.MaxLength = 255

        __ctrl.Text = "90"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 95260, 106, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control364 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control364() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(" Days to the Expiry Date" & Global.Microsoft.VisualBasic.Chr(13) & Global.Microsoft.VisualBasic.Chr(10) & _
                "                                                        </div>" & Global.Microsoft.VisualBasic.Chr(13) & Global.Microsoft.VisualBasic.Chr(10) & _
                "                                                    </div>" & Global.Microsoft.VisualBasic.Chr(13) & Global.Microsoft.VisualBasic.Chr(10) & _
                "                                                    " & Global.Microsoft.VisualBasic.Chr(13) & Global.Microsoft.VisualBasic.Chr(10) & _
                "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 95366, 252, True})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlDiv1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlDiv1() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.Div1 = __ctrl

        __ctrl.ID = "Div1"

        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 10px;")

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        Dim ctrl1 As Global.System.Web.UI.LiteralControl

        ctrl1 = Me.__BuildControl__control267

        __parser.AddParsedSubObject(ctrl1)

        Dim ctrl2 As Global.System.Web.UI.WebControls.Image

        ctrl2 = Me.__BuildControlAPR_Image

        __parser.AddParsedSubObject(ctrl2)

        Dim ctrl3 As Global.System.Web.UI.LiteralControl

        ctrl3 = Me.__BuildControl__control268

        __parser.AddParsedSubObject(ctrl3)

        Dim ctrl4 As Global.System.Web.UI.WebControls.Label

        ctrl4 = Me.__BuildControlAPR_Label

        __parser.AddParsedSubObject(ctrl4)

        Dim ctrl5 As Global.System.Web.UI.LiteralControl

        ctrl5 = Me.__BuildControl__control269

        __parser.AddParsedSubObject(ctrl5)

        Dim ctrl6 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl6 = Me.__BuildControlDefaultSheduleAlert

        __parser.AddParsedSubObject(ctrl6)

        Dim ctrl7 As Global.System.Web.UI.LiteralControl

        ctrl7 = Me.__BuildControl__control274

        __parser.AddParsedSubObject(ctrl7)

        Dim ctrl8 As Global.System.Web.UI.WebControls.CheckBox

        ctrl8 = Me.__BuildControlEnablePasswordResetSchedule

        __parser.AddParsedSubObject(ctrl8)

        Dim ctrl9 As Global.System.Web.UI.LiteralControl

        ctrl9 = Me.__BuildControl__control275

        __parser.AddParsedSubObject(ctrl9)

        Dim ctrl10 As Global.Telerik.Web.UI.RadComboBox

        ctrl10 = Me.__BuildControlAG_HourRadComboBox

        __parser.AddParsedSubObject(ctrl10)

        Dim ctrl11 As Global.System.Web.UI.LiteralControl

        ctrl11 = Me.__BuildControl__control301

        __parser.AddParsedSubObject(ctrl11)

        Dim ctrl12 As Global.Telerik.Web.UI.RadComboBox

        ctrl12 = Me.__BuildControlAG_MinuteRadComboBox

        __parser.AddParsedSubObject(ctrl12)

        Dim ctrl13 As Global.System.Web.UI.LiteralControl

        ctrl13 = Me.__BuildControl__control363

        __parser.AddParsedSubObject(ctrl13)

        Dim ctrl14 As Global.System.Web.UI.WebControls.TextBox

        ctrl14 = Me.__BuildControlAddDaysToExpiryDate

        __parser.AddParsedSubObject(ctrl14)

        Dim ctrl15 As Global.System.Web.UI.LiteralControl

        ctrl15 = Me.__BuildControl__control364

        __parser.AddParsedSubObject(ctrl15)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 81542, 14082, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control365 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control365() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.Chr(13) & Global.Microsoft.VisualBasic.Chr(10) & _
                "                                            </fieldset>                                          " & Global.Microsoft.VisualBasic.Chr(13) & Global.Microsoft.VisualBasic.Chr(10) & _
                "                                        </td>" & Global.Microsoft.VisualBasic.Chr(13) & Global.Microsoft.VisualBasic.Chr(10) & _
                "                                    </tr>" & Global.Microsoft.VisualBasic.Chr(13) & Global.Microsoft.VisualBasic.Chr(10) & _
                "                                </table>" & Global.Microsoft.VisualBasic.Chr(13) & Global.Microsoft.VisualBasic.Chr(10) & Global.Microsoft.VisualBasic.Chr(13) & Global.Microsoft.VisualBasic.Chr(10) & _
                "                                </div>" & Global.Microsoft.VisualBasic.Chr(13) & Global.Microsoft.VisualBasic.Chr(10) & _
                "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 95624, 303, True})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlPasswordListDetailsPage control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlPasswordListDetailsPage() As Global.Telerik.Web.UI.RadPageView
        Dim __ctrl As Global.Telerik.Web.UI.RadPageView

        __ctrl = New Global.Telerik.Web.UI.RadPageView
        Me.PasswordListDetailsPage = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "PasswordListDetailsPage"

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        Dim ctrl16 As Global.System.Web.UI.LiteralControl

        ctrl16 = Me.__BuildControl__control30

        __parser.AddParsedSubObject(ctrl16)

        Dim ctrl17 As Global.System.Web.UI.WebControls.Image

        ctrl17 = Me.__BuildControlImage14

        __parser.AddParsedSubObject(ctrl17)

        Dim ctrl18 As Global.System.Web.UI.LiteralControl

        ctrl18 = Me.__BuildControl__control31

        __parser.AddParsedSubObject(ctrl18)

        Dim ctrl19 As Global.System.Web.UI.WebControls.Label

        ctrl19 = Me.__BuildControlLabel1

        __parser.AddParsedSubObject(ctrl19)

        Dim ctrl20 As Global.System.Web.UI.LiteralControl

        ctrl20 = Me.__BuildControl__control32

        __parser.AddParsedSubObject(ctrl20)

        Dim ctrl21 As Global.System.Web.UI.WebControls.TextBox

        ctrl21 = Me.__BuildControlPasswordList

        __parser.AddParsedSubObject(ctrl21)

        Dim ctrl22 As Global.System.Web.UI.LiteralControl

        ctrl22 = Me.__BuildControl__control33

        __parser.AddParsedSubObject(ctrl22)

        Dim ctrl23 As Global.System.Web.UI.WebControls.Label

        ctrl23 = Me.__BuildControlLabel3

        __parser.AddParsedSubObject(ctrl23)

        Dim ctrl24 As Global.System.Web.UI.LiteralControl

        ctrl24 = Me.__BuildControl__control34

        __parser.AddParsedSubObject(ctrl24)

        Dim ctrl25 As Global.System.Web.UI.WebControls.TextBox

        ctrl25 = Me.__BuildControlDescription

        __parser.AddParsedSubObject(ctrl25)

        Dim ctrl26 As Global.System.Web.UI.LiteralControl

        ctrl26 = Me.__BuildControl__control35

        __parser.AddParsedSubObject(ctrl26)

        Dim ctrl27 As Global.System.Web.UI.WebControls.Label

        ctrl27 = Me.__BuildControlLabel4

        __parser.AddParsedSubObject(ctrl27)

        Dim ctrl28 As Global.System.Web.UI.LiteralControl

        ctrl28 = Me.__BuildControl__control36

        __parser.AddParsedSubObject(ctrl28)

        Dim ctrl29 As Global.Telerik.Web.UI.RadAjaxPanel

        ctrl29 = Me.__BuildControlNodeImagePanel

        __parser.AddParsedSubObject(ctrl29)

        Dim ctrl30 As Global.System.Web.UI.LiteralControl

        ctrl30 = Me.__BuildControl__control43

        __parser.AddParsedSubObject(ctrl30)

        Dim ctrl31 As Global.System.Web.UI.WebControls.Label

        ctrl31 = Me.__BuildControlLabel5

        __parser.AddParsedSubObject(ctrl31)

        Dim ctrl32 As Global.System.Web.UI.LiteralControl

        ctrl32 = Me.__BuildControl__control44

        __parser.AddParsedSubObject(ctrl32)

        Dim ctrl33 As Global.Telerik.Web.UI.RadAjaxPanel

        ctrl33 = Me.__BuildControlStrengthPolicyPanel

        __parser.AddParsedSubObject(ctrl33)

        Dim ctrl34 As Global.System.Web.UI.LiteralControl

        ctrl34 = Me.__BuildControl__control49

        __parser.AddParsedSubObject(ctrl34)

        Dim ctrl35 As Global.System.Web.UI.WebControls.Label

        ctrl35 = Me.__BuildControlLabel6

        __parser.AddParsedSubObject(ctrl35)

        Dim ctrl36 As Global.System.Web.UI.LiteralControl

        ctrl36 = Me.__BuildControl__control50

        __parser.AddParsedSubObject(ctrl36)

        Dim ctrl37 As Global.Telerik.Web.UI.RadAjaxPanel

        ctrl37 = Me.__BuildControlPasswordGeneratorPanel

        __parser.AddParsedSubObject(ctrl37)

        Dim ctrl38 As Global.System.Web.UI.LiteralControl

        ctrl38 = Me.__BuildControl__control55

        __parser.AddParsedSubObject(ctrl38)

        Dim ctrl39 As Global.System.Web.UI.WebControls.Label

        ctrl39 = Me.__BuildControlLabel7

        __parser.AddParsedSubObject(ctrl39)

        Dim ctrl40 As Global.System.Web.UI.LiteralControl

        ctrl40 = Me.__BuildControl__control56

        __parser.AddParsedSubObject(ctrl40)

        Dim ctrl41 As Global.Telerik.Web.UI.RadAjaxPanel

        ctrl41 = Me.__BuildControlCodePagePanel

        __parser.AddParsedSubObject(ctrl41)

        Dim ctrl42 As Global.System.Web.UI.LiteralControl

        ctrl42 = Me.__BuildControl__control205

        __parser.AddParsedSubObject(ctrl42)

        Dim ctrl43 As Global.System.Web.UI.WebControls.Label

        ctrl43 = Me.__BuildControlLabel8

        __parser.AddParsedSubObject(ctrl43)

        Dim ctrl44 As Global.System.Web.UI.LiteralControl

        ctrl44 = Me.__BuildControl__control206

        __parser.AddParsedSubObject(ctrl44)

        Dim ctrl45 As Global.Telerik.Web.UI.RadAjaxPanel

        ctrl45 = Me.__BuildControlRadAjaxPanel1

        __parser.AddParsedSubObject(ctrl45)

        Dim ctrl46 As Global.System.Web.UI.LiteralControl

        ctrl46 = Me.__BuildControl__control229

        __parser.AddParsedSubObject(ctrl46)

        Dim ctrl47 As Global.System.Web.UI.WebControls.Image

        ctrl47 = Me.__BuildControlImage13

        __parser.AddParsedSubObject(ctrl47)

        Dim ctrl48 As Global.System.Web.UI.LiteralControl

        ctrl48 = Me.__BuildControl__control230

        __parser.AddParsedSubObject(ctrl48)

        Dim ctrl49 As Global.System.Web.UI.WebControls.CheckBox

        ctrl49 = Me.__BuildControlPasswordResetEnabled

        __parser.AddParsedSubObject(ctrl49)

        Dim ctrl50 As Global.System.Web.UI.LiteralControl

        ctrl50 = Me.__BuildControl__control231

        __parser.AddParsedSubObject(ctrl50)

        Dim ctrl51 As Global.System.Web.UI.WebControls.Image

        ctrl51 = Me.__BuildControlImage5

        __parser.AddParsedSubObject(ctrl51)

        Dim ctrl52 As Global.System.Web.UI.LiteralControl

        ctrl52 = Me.__BuildControl__control232

        __parser.AddParsedSubObject(ctrl52)

        Dim ctrl53 As Global.System.Web.UI.WebControls.CheckBox

        ctrl53 = Me.__BuildControlOneTimePasswords

        __parser.AddParsedSubObject(ctrl53)

        Dim ctrl54 As Global.System.Web.UI.LiteralControl

        ctrl54 = Me.__BuildControl__control233

        __parser.AddParsedSubObject(ctrl54)

        Dim ctrl55 As Global.System.Web.UI.WebControls.Image

        ctrl55 = Me.__BuildControlImage10

        __parser.AddParsedSubObject(ctrl55)

        Dim ctrl56 As Global.System.Web.UI.LiteralControl

        ctrl56 = Me.__BuildControl__control234

        __parser.AddParsedSubObject(ctrl56)

        Dim ctrl57 As Global.System.Web.UI.WebControls.CheckBox

        ctrl57 = Me.__BuildControlAllowExport

        __parser.AddParsedSubObject(ctrl57)

        Dim ctrl58 As Global.System.Web.UI.LiteralControl

        ctrl58 = Me.__BuildControl__control235

        __parser.AddParsedSubObject(ctrl58)

        Dim ctrl59 As Global.System.Web.UI.WebControls.Image

        ctrl59 = Me.__BuildControlAllowExportImage

        __parser.AddParsedSubObject(ctrl59)

        Dim ctrl60 As Global.System.Web.UI.LiteralControl

        ctrl60 = Me.__BuildControl__control236

        __parser.AddParsedSubObject(ctrl60)

        Dim ctrl61 As Global.System.Web.UI.WebControls.CheckBox

        ctrl61 = Me.__BuildControlTimeBasedAccessRequired

        __parser.AddParsedSubObject(ctrl61)

        Dim ctrl62 As Global.System.Web.UI.LiteralControl

        ctrl62 = Me.__BuildControl__control237

        __parser.AddParsedSubObject(ctrl62)

        Dim ctrl63 As Global.System.Web.UI.WebControls.Image

        ctrl63 = Me.__BuildControlImage3

        __parser.AddParsedSubObject(ctrl63)

        Dim ctrl64 As Global.System.Web.UI.LiteralControl

        ctrl64 = Me.__BuildControl__control238

        __parser.AddParsedSubObject(ctrl64)

        Dim ctrl65 As Global.System.Web.UI.WebControls.CheckBox

        ctrl65 = Me.__BuildControlMultipleApproversRequired

        __parser.AddParsedSubObject(ctrl65)

        Dim ctrl66 As Global.System.Web.UI.LiteralControl

        ctrl66 = Me.__BuildControl__control239

        __parser.AddParsedSubObject(ctrl66)

        Dim ctrl67 As Global.Telerik.Web.UI.RadComboBox

        ctrl67 = Me.__BuildControlNoApprovers

        __parser.AddParsedSubObject(ctrl67)

        Dim ctrl68 As Global.System.Web.UI.LiteralControl

        ctrl68 = Me.__BuildControl__control246

        __parser.AddParsedSubObject(ctrl68)

        Dim ctrl69 As Global.System.Web.UI.WebControls.CheckBox

        ctrl69 = Me.__BuildControlPreventPasswordReuseCheckBox

        __parser.AddParsedSubObject(ctrl69)

        Dim ctrl70 As Global.System.Web.UI.LiteralControl

        ctrl70 = Me.__BuildControl__control247

        __parser.AddParsedSubObject(ctrl70)

        Dim ctrl71 As Global.System.Web.UI.WebControls.TextBox

        ctrl71 = Me.__BuildControlPreventPasswordReuse

        __parser.AddParsedSubObject(ctrl71)

        Dim ctrl72 As Global.System.Web.UI.LiteralControl

        ctrl72 = Me.__BuildControl__control248

        __parser.AddParsedSubObject(ctrl72)

        Dim ctrl73 As Global.System.Web.UI.WebControls.CheckBox

        ctrl73 = Me.__BuildControlDisableNotifications

        __parser.AddParsedSubObject(ctrl73)

        Dim ctrl74 As Global.System.Web.UI.LiteralControl

        ctrl74 = Me.__BuildControl__control249

        __parser.AddParsedSubObject(ctrl74)

        Dim ctrl75 As Global.System.Web.UI.WebControls.CheckBox

        ctrl75 = Me.__BuildControlForcePasswordGenerator

        __parser.AddParsedSubObject(ctrl75)

        Dim ctrl76 As Global.System.Web.UI.LiteralControl

        ctrl76 = Me.__BuildControl__control250

        __parser.AddParsedSubObject(ctrl76)

        Dim ctrl77 As Global.System.Web.UI.WebControls.CheckBox

        ctrl77 = Me.__BuildControlHidePasswords

        __parser.AddParsedSubObject(ctrl77)

        Dim ctrl78 As Global.System.Web.UI.LiteralControl

        ctrl78 = Me.__BuildControl__control251

        __parser.AddParsedSubObject(ctrl78)

        Dim ctrl79 As Global.System.Web.UI.WebControls.CheckBox

        ctrl79 = Me.__BuildControlShowGuide

        __parser.AddParsedSubObject(ctrl79)

        Dim ctrl80 As Global.System.Web.UI.LiteralControl

        ctrl80 = Me.__BuildControl__control252

        __parser.AddParsedSubObject(ctrl80)

        Dim ctrl81 As Global.System.Web.UI.WebControls.CheckBox

        ctrl81 = Me.__BuildControlPreventDragDrop

        __parser.AddParsedSubObject(ctrl81)

        Dim ctrl82 As Global.System.Web.UI.LiteralControl

        ctrl82 = Me.__BuildControl__control253

        __parser.AddParsedSubObject(ctrl82)

        Dim ctrl83 As Global.System.Web.UI.WebControls.Image

        ctrl83 = Me.__BuildControlImage12

        __parser.AddParsedSubObject(ctrl83)

        Dim ctrl84 As Global.System.Web.UI.LiteralControl

        ctrl84 = Me.__BuildControl__control254

        __parser.AddParsedSubObject(ctrl84)

        Dim ctrl85 As Global.System.Web.UI.WebControls.CheckBox

        ctrl85 = Me.__BuildControlPreventBadPasswordUse

        __parser.AddParsedSubObject(ctrl85)

        Dim ctrl86 As Global.System.Web.UI.LiteralControl

        ctrl86 = Me.__BuildControl__control255

        __parser.AddParsedSubObject(ctrl86)

        Dim ctrl87 As Global.System.Web.UI.WebControls.Image

        ctrl87 = Me.__BuildControlImage11

        __parser.AddParsedSubObject(ctrl87)

        Dim ctrl88 As Global.System.Web.UI.LiteralControl

        ctrl88 = Me.__BuildControl__control256

        __parser.AddParsedSubObject(ctrl88)

        Dim ctrl89 As Global.System.Web.UI.WebControls.CheckBox

        ctrl89 = Me.__BuildControlProvideAccessReason

        __parser.AddParsedSubObject(ctrl89)

        Dim ctrl90 As Global.System.Web.UI.LiteralControl

        ctrl90 = Me.__BuildControl__control257

        __parser.AddParsedSubObject(ctrl90)

        Dim ctrl91 As Global.System.Web.UI.WebControls.CheckBox

        ctrl91 = Me.__BuildControlPreventExpiryDateModification

        __parser.AddParsedSubObject(ctrl91)

        Dim ctrl92 As Global.System.Web.UI.LiteralControl

        ctrl92 = Me.__BuildControl__control258

        __parser.AddParsedSubObject(ctrl92)

        Dim ctrl93 As Global.System.Web.UI.WebControls.CheckBox

        ctrl93 = Me.__BuildControlSetExpiryDateOption

        __parser.AddParsedSubObject(ctrl93)

        Dim ctrl94 As Global.System.Web.UI.LiteralControl

        ctrl94 = Me.__BuildControl__control259

        __parser.AddParsedSubObject(ctrl94)

        Dim ctrl95 As Global.System.Web.UI.WebControls.TextBox

        ctrl95 = Me.__BuildControlSetExpiryDate

        __parser.AddParsedSubObject(ctrl95)

        Dim ctrl96 As Global.System.Web.UI.LiteralControl

        ctrl96 = Me.__BuildControl__control260

        __parser.AddParsedSubObject(ctrl96)

        Dim ctrl97 As Global.System.Web.UI.WebControls.Image

        ctrl97 = Me.__BuildControlImage4

        __parser.AddParsedSubObject(ctrl97)

        Dim ctrl98 As Global.System.Web.UI.LiteralControl

        ctrl98 = Me.__BuildControl__control261

        __parser.AddParsedSubObject(ctrl98)

        Dim ctrl99 As Global.System.Web.UI.WebControls.CheckBox

        ctrl99 = Me.__BuildControlExpiryDateResetOption

        __parser.AddParsedSubObject(ctrl99)

        Dim ctrl100 As Global.System.Web.UI.LiteralControl

        ctrl100 = Me.__BuildControl__control262

        __parser.AddParsedSubObject(ctrl100)

        Dim ctrl101 As Global.System.Web.UI.WebControls.TextBox

        ctrl101 = Me.__BuildControlResetExpiryDate

        __parser.AddParsedSubObject(ctrl101)

        Dim ctrl102 As Global.System.Web.UI.LiteralControl

        ctrl102 = Me.__BuildControl__control263

        __parser.AddParsedSubObject(ctrl102)

        Dim ctrl103 As Global.System.Web.UI.WebControls.CheckBox

        ctrl103 = Me.__BuildControlAuthenticationPerSession

        __parser.AddParsedSubObject(ctrl103)

        Dim ctrl104 As Global.System.Web.UI.LiteralControl

        ctrl104 = Me.__BuildControl__control264

        __parser.AddParsedSubObject(ctrl104)

        Dim ctrl105 As Global.System.Web.UI.WebControls.Image

        ctrl105 = Me.__BuildControlImage9

        __parser.AddParsedSubObject(ctrl105)

        Dim ctrl106 As Global.System.Web.UI.LiteralControl

        ctrl106 = Me.__BuildControl__control265

        __parser.AddParsedSubObject(ctrl106)

        Dim ctrl107 As Global.System.Web.UI.WebControls.CheckBox

        ctrl107 = Me.__BuildControlShowActiveDirectoryActions

        __parser.AddParsedSubObject(ctrl107)

        Dim ctrl108 As Global.System.Web.UI.LiteralControl

        ctrl108 = Me.__BuildControl__control266

        __parser.AddParsedSubObject(ctrl108)

        Dim ctrl109 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl109 = Me.__BuildControlDiv1

        __parser.AddParsedSubObject(ctrl109)

        Dim ctrl110 As Global.System.Web.UI.LiteralControl

        ctrl110 = Me.__BuildControl__control365

        __parser.AddParsedSubObject(ctrl110)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 36291, 59658, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control366 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control366() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.Chr(13) & Global.Microsoft.VisualBasic.Chr(10) & Global.Microsoft.VisualBasic.Chr(13) & Global.Microsoft.VisualBasic.Chr(10) & _
                "                        <!-- End of Password List Details Tab -->" & Global.Microsoft.VisualBasic.Chr(13) & Global.Microsoft.VisualBasic.Chr(10) & Global.Microsoft.VisualBasic.Chr(13) & Global.Microsoft.VisualBasic.Chr(10) & _
                "                        <!-- Beginning of Customize Fields Tab -->" & Global.Microsoft.VisualBasic.Chr(13) & Global.Microsoft.VisualBasic.Chr(10) & _
                "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 95949, 169, True})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control367 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control367() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.Chr(13) & Global.Microsoft.VisualBasic.Chr(10) & _
                "                            <div style=""padding: 10px;"">" & Global.Microsoft.VisualBasic.Chr(13) & Global.Microsoft.VisualBasic.Chr(10) & _
                "                                Below you can specify which fields are available, which ones " & _
                "are required fields, and select one or more Generic Fields and configure <br />t" & _
                "heir options accordingly.<br />" & Global.Microsoft.VisualBasic.Chr(13) & Global.Microsoft.VisualBasic.Chr(10) & _
                "                            </div>" & Global.Microsoft.VisualBasic.Chr(13) & Global.Microsoft.VisualBasic.Chr(10) & Global.Microsoft.VisualBasic.Chr(13) & Global.Microsoft.VisualBasic.Chr(10) & _
                "                            <div class=""title"" style=""padding-left: 10px;"">Standard Fields</div>" & Global.Microsoft.VisualBasic.Chr(13) & Global.Microsoft.VisualBasic.Chr(10) & _
                "                            <div style=""padding-left: 10px; padding-right: 10px;"">" & Global.Microsoft.VisualBasic.Chr(13) & Global.Microsoft.VisualBasic.Chr(10) & _
                "                            <table cellpadding=""0"" cellspacing=""0"" class=""mystyle"" styl" & _
                "e=""padding-left: 10px; padding-right: 10px;"">" & Global.Microsoft.VisualBasic.Chr(13) & Global.Microsoft.VisualBasic.Chr(10) & _
                "                                <tr>" & Global.Microsoft.VisualBasic.Chr(13) & Global.Microsoft.VisualBasic.Chr(10) & _
                "                                    <td style=""width: 300px;"">Field Name</td>" & Global.Microsoft.VisualBasic.Chr(13) & Global.Microsoft.VisualBasic.Chr(10) & _
                "                                    <td style=""width: 70px; text-align: center;"">Required</td>" & Global.Microsoft.VisualBasic.Chr(13) & Global.Microsoft.VisualBasic.Chr(10) & _
                "                                    <td style=""width: 95px; text-align: center;"">Hide Column&nbsp;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 96179, 931, True})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlHintImage control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlHintImage() As Global.System.Web.UI.WebControls.Image
        Dim __ctrl As Global.System.Web.UI.WebControls.Image

        __ctrl = New Global.System.Web.UI.WebControls.Image
        Me.HintImage = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "HintImage"

        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("src", "/images/black-information-16.png")

        __ctrl.ToolTip = "If selected, the column will not be visible in the grid to all users on the Passwo" & _
            "rd List page."

        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 13px; height: 13px; border-style: none; margin-bottom: -2px;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 97110, 264, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control368 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control368() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("</td>" & Global.Microsoft.VisualBasic.Chr(13) & Global.Microsoft.VisualBasic.Chr(10) & _
                "                                </tr>" & Global.Microsoft.VisualBasic.Chr(13) & Global.Microsoft.VisualBasic.Chr(10) & _
                "                                <tr>" & Global.Microsoft.VisualBasic.Chr(13) & Global.Microsoft.VisualBasic.Chr(10) & _
                "                                    <td>")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 97374, 124, True})
        Return __ctrl
    End Function

End Class
End Namespace
