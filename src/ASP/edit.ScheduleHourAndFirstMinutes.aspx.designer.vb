Namespace ASP
Partial Public Class passwords_templates_edit_aspx
    Inherits Global.passwords_templates_edit

    '''<summary>
    '''__BuildControl__control279 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control279() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "02"

        ctrl.Value = "02"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 84135, 48, False})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control280 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control280() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "03"

        ctrl.Value = "03"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 84264, 48, False})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control281 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control281() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "04"

        ctrl.Value = "04"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 84393, 48, False})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control282 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control282() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "05"

        ctrl.Value = "05"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 84522, 48, False})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control283 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control283() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "06"

        ctrl.Value = "06"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 84651, 48, False})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control284 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control284() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "07"

        ctrl.Value = "07"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 84780, 48, False})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control285 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control285() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "08"

        ctrl.Value = "08"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 84909, 48, False})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control286 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control286() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "09"

        ctrl.Value = "09"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 85038, 48, False})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control287 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control287() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "10"

        ctrl.Value = "10"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 85167, 48, False})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control288 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control288() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "11"

        ctrl.Value = "11"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 85296, 48, False})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control289 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control289() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "12"

        ctrl.Value = "12"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 85425, 48, False})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control290 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control290() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "13"

        ctrl.Value = "13"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 85554, 48, False})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control291 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control291() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "14"

        ctrl.Value = "14"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 85683, 48, False})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control292 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control292() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "15"

        ctrl.Value = "15"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 85812, 48, False})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control293 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control293() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "16"

        ctrl.Value = "16"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 85941, 48, False})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control294 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control294() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "17"

        ctrl.Value = "17"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 86070, 48, False})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control295 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control295() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "18"

        ctrl.Value = "18"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 86199, 48, False})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control296 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control296() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "19"

        ctrl.Value = "19"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 86328, 48, False})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control297 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control297() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "20"

        ctrl.Value = "20"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 86457, 48, False})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control298 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control298() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "21"

        ctrl.Value = "21"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 86586, 48, False})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control299 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control299() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "22"

        ctrl.Value = "22"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 86715, 48, False})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control300 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control300() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "23"

        ctrl.Value = "23"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 86844, 48, False})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control276 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control276(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)

        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control277

        __ctrl.Add(item)

        item = Me.__BuildControl__control278

        __ctrl.Add(item)

        item = Me.__BuildControl__control279

        __ctrl.Add(item)

        item = Me.__BuildControl__control280

        __ctrl.Add(item)

        item = Me.__BuildControl__control281

        __ctrl.Add(item)

        item = Me.__BuildControl__control282

        __ctrl.Add(item)

        item = Me.__BuildControl__control283

        __ctrl.Add(item)

        item = Me.__BuildControl__control284

        __ctrl.Add(item)

        item = Me.__BuildControl__control285

        __ctrl.Add(item)

        item = Me.__BuildControl__control286

        __ctrl.Add(item)

        item = Me.__BuildControl__control287

        __ctrl.Add(item)

        item = Me.__BuildControl__control288

        __ctrl.Add(item)

        item = Me.__BuildControl__control289

        __ctrl.Add(item)

        item = Me.__BuildControl__control290

        __ctrl.Add(item)

        item = Me.__BuildControl__control291

        __ctrl.Add(item)

        item = Me.__BuildControl__control292

        __ctrl.Add(item)

        item = Me.__BuildControl__control293

        __ctrl.Add(item)

        item = Me.__BuildControl__control294

        __ctrl.Add(item)

        item = Me.__BuildControl__control295

        __ctrl.Add(item)

        item = Me.__BuildControl__control296

        __ctrl.Add(item)

        item = Me.__BuildControl__control297

        __ctrl.Add(item)

        item = Me.__BuildControl__control298

        __ctrl.Add(item)

        item = Me.__BuildControl__control299

        __ctrl.Add(item)

        item = Me.__BuildControl__control300

        __ctrl.Add(item)

    End Sub

    '''<summary>
    '''__BuildControlAG_HourRadComboBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlAG_HourRadComboBox() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As Global.Telerik.Web.UI.RadComboBox

        ctrl = New Global.Telerik.Web.UI.RadComboBox

        Me.AG_HourRadComboBox = ctrl

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "AG_HourRadComboBox"

        ctrl.Skin = "Metro"

        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(45.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)

        ctrl.DropDownWidth = New Global.System.Web.UI.WebControls.Unit(280.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)

        ctrl.DropDownCssClass = "multipleRowsColumns"

        Me.__BuildControl__control276(ctrl.Items)

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 83565, 3507, False})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control301 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control301() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                                                        &nbsp;Hour&nbsp;" & _
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                                                                    ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 87072, 144, True})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control303 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control303() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "00"

        ctrl.Value = "00"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 87524, 48, False})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control304 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control304() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "01"

        ctrl.Value = "01"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 87650, 48, False})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control305 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control305() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "02"

        ctrl.Value = "02"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 87776, 48, False})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control306 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control306() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "03"

        ctrl.Value = "03"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 87902, 48, False})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control307 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control307() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "04"

        ctrl.Value = "04"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 88028, 48, False})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control308 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control308() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "05"

        ctrl.Value = "05"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 88154, 48, False})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control309 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control309() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "06"

        ctrl.Value = "06"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 88280, 48, False})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control310 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control310() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "07"

        ctrl.Value = "07"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 88406, 48, False})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control311 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control311() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "08"

        ctrl.Value = "08"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 88532, 48, False})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control312 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control312() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "09"

        ctrl.Value = "09"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 88658, 48, False})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control313 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control313() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "10"

        ctrl.Value = "10"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 88784, 48, False})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control314 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control314() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "11"

        ctrl.Value = "11"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 88910, 48, False})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control315 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control315() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "12"

        ctrl.Value = "12"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 89036, 48, False})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control316 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control316() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "13"

        ctrl.Value = "13"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 89162, 48, False})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control317 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control317() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "14"

        ctrl.Value = "14"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 89288, 48, False})

        Return ctrl
    End Function
End Class
End Namespace
