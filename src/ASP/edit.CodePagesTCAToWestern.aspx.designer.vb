Namespace ASP
Partial Public Class passwords_templates_edit_aspx
    Inherits Global.passwords_templates_edit

    '''<summary>
    '''__BuildControl__control180 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control180() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "TCA Taiwan"
        __ctrl.Value = "x-cp20001"
        __ctrl.ToolTip = "CodePage = x-cp20001"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 64372, 94, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control181 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control181() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "TeleText Taiwan"
        __ctrl.Value = "x-cp20004"
        __ctrl.ToolTip = "CodePage = x-cp20004"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 64524, 99, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control182 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control182() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Thai (Mac)"
        __ctrl.Value = "x-mac-thai"
        __ctrl.ToolTip = "CodePage = x-mac-thai"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 64681, 96, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control183 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control183() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Thai (Windows)"
        __ctrl.Value = "windows-874"
        __ctrl.ToolTip = "CodePage = windows-874"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 64835, 102, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control184 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control184() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Turkish (DOS)"
        __ctrl.Value = "ibm857"
        __ctrl.ToolTip = "CodePage = ibm857"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 64995, 91, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control185 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control185() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Turkish (ISO)"
        __ctrl.Value = "iso-8859-9"
        __ctrl.ToolTip = "CodePage = iso-8859-9"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 65144, 99, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control186 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control186() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Turkish (Mac)"
        __ctrl.Value = "x-mac-turkish"
        __ctrl.ToolTip = "CodePage = x-mac-turkish"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 65301, 105, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control187 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control187() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Turkish (Windows)"
        __ctrl.Value = "windows-1254"
        __ctrl.ToolTip = "CodePage = windows-1254"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 65464, 107, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control188 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control188() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Ukrainian (Mac)"
        __ctrl.Value = "x-mac-ukrainian"
        __ctrl.ToolTip = "CodePage = x-mac-ukrainian"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 65629, 111, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control189 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control189() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Unicode"
        __ctrl.Value = "utf-16"
        __ctrl.ToolTip = "CodePage = utf-16"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 65798, 85, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control190 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control190() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Unicode (Big endian)"
        __ctrl.Value = "unicodeFFFE"
        __ctrl.ToolTip = "CodePage = unicodeFFFE"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 65941, 108, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control191 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control191() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Unicode (UTF-32 Big endian)"
        __ctrl.Value = "utf-32BE"
        __ctrl.ToolTip = "CodePage = utf-32BE"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 66107, 109, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control192 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control192() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Unicode (UTF-32)"
        __ctrl.Value = "utf-32"
        __ctrl.ToolTip = "CodePage = utf-32"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 66274, 94, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control193 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control193() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Unicode (UTF-7)"
        __ctrl.Value = "utf-7"
        __ctrl.ToolTip = "CodePage = utf-7"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 66426, 91, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control194 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control194() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Unicode (UTF-8)"
        __ctrl.Value = "utf-8"
        __ctrl.ToolTip = "CodePage = utf-8"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 66575, 91, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control195 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control195() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "US-ASCII"
        __ctrl.Value = "us-ascii"
        __ctrl.ToolTip = "CodePage = us-ascii"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 66724, 90, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control196 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control196() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Vietnamese (Windows)"
        __ctrl.Value = "windows-1258"
        __ctrl.ToolTip = "CodePage = windows-1258"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 66872, 110, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control197 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control197() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Wang Taiwan"
        __ctrl.Value = "x-cp20005"
        __ctrl.ToolTip = "CodePage = x-cp20005"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 67040, 95, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control198 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control198() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Western European (DOS)"
        __ctrl.Value = "ibm850"
        __ctrl.ToolTip = "CodePage = ibm850"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 67193, 100, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control199 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control199() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Western European (IA5)"
        __ctrl.Value = "x-IA5"
        __ctrl.ToolTip = "CodePage = x-IA5"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 67351, 98, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control200 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control200() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Western European (ISO)"
        __ctrl.Value = "iso-8859-1"
        __ctrl.ToolTip = "CodePage = iso-8859-1"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 67507, 108, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control201 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control201() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Western European (Mac)"
        __ctrl.Value = "macintosh"
        __ctrl.ToolTip = "CodePage = macintosh"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 67673, 106, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control202 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control202() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Western European (Windows)"
        __ctrl.Value = "Windows-1252"
        __ctrl.ToolTip = "CodePage = Windows-1252"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 67837, 116, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control58 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control58(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        Dim __ctrl1 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl1 = Me.__BuildControl__control59
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl2 = Me.__BuildControl__control60
        __ctrl.Add(__ctrl2)
        Dim __ctrl3 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl3 = Me.__BuildControl__control61
        __ctrl.Add(__ctrl3)
        Dim __ctrl4 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl4 = Me.__BuildControl__control62
        __ctrl.Add(__ctrl4)
        Dim __ctrl5 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl5 = Me.__BuildControl__control63
        __ctrl.Add(__ctrl5)
        Dim __ctrl6 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl6 = Me.__BuildControl__control64
        __ctrl.Add(__ctrl6)
        Dim __ctrl7 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl7 = Me.__BuildControl__control65
        __ctrl.Add(__ctrl7)
        Dim __ctrl8 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl8 = Me.__BuildControl__control66
        __ctrl.Add(__ctrl8)
        Dim __ctrl9 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl9 = Me.__BuildControl__control67
        __ctrl.Add(__ctrl9)
        Dim __ctrl10 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl10 = Me.__BuildControl__control68
        __ctrl.Add(__ctrl10)
        Dim __ctrl11 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl11 = Me.__BuildControl__control69
        __ctrl.Add(__ctrl11)
        Dim __ctrl12 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl12 = Me.__BuildControl__control70
        __ctrl.Add(__ctrl12)
        Dim __ctrl13 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl13 = Me.__BuildControl__control71
        __ctrl.Add(__ctrl13)
        Dim __ctrl14 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl14 = Me.__BuildControl__control72
        __ctrl.Add(__ctrl14)
        Dim __ctrl15 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl15 = Me.__BuildControl__control73
        __ctrl.Add(__ctrl15)
        Dim __ctrl16 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl16 = Me.__BuildControl__control74
        __ctrl.Add(__ctrl16)
        Dim __ctrl17 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl17 = Me.__BuildControl__control75
        __ctrl.Add(__ctrl17)
        Dim __ctrl18 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl18 = Me.__BuildControl__control76
        __ctrl.Add(__ctrl18)
        Dim __ctrl19 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl19 = Me.__BuildControl__control77
        __ctrl.Add(__ctrl19)
        Dim __ctrl20 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl20 = Me.__BuildControl__control78
        __ctrl.Add(__ctrl20)
        Dim __ctrl21 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl21 = Me.__BuildControl__control79
        __ctrl.Add(__ctrl21)
        Dim __ctrl22 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl22 = Me.__BuildControl__control80
        __ctrl.Add(__ctrl22)
        Dim __ctrl23 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl23 = Me.__BuildControl__control81
        __ctrl.Add(__ctrl23)
        Dim __ctrl24 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl24 = Me.__BuildControl__control82
        __ctrl.Add(__ctrl24)
        Dim __ctrl25 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl25 = Me.__BuildControl__control83
        __ctrl.Add(__ctrl25)
        Dim __ctrl26 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl26 = Me.__BuildControl__control84
        __ctrl.Add(__ctrl26)
        Dim __ctrl27 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl27 = Me.__BuildControl__control85
        __ctrl.Add(__ctrl27)
        Dim __ctrl28 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl28 = Me.__BuildControl__control86
        __ctrl.Add(__ctrl28)
        Dim __ctrl29 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl29 = Me.__BuildControl__control87
        __ctrl.Add(__ctrl29)
        Dim __ctrl30 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl30 = Me.__BuildControl__control88
        __ctrl.Add(__ctrl30)
        Dim __ctrl31 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl31 = Me.__BuildControl__control89
        __ctrl.Add(__ctrl31)
        Dim __ctrl32 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl32 = Me.__BuildControl__control90
        __ctrl.Add(__ctrl32)
        Dim __ctrl33 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl33 = Me.__BuildControl__control91
        __ctrl.Add(__ctrl33)
        Dim __ctrl34 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl34 = Me.__BuildControl__control92
        __ctrl.Add(__ctrl34)
        Dim __ctrl35 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl35 = Me.__BuildControl__control93
        __ctrl.Add(__ctrl35)
        Dim __ctrl36 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl36 = Me.__BuildControl__control94
        __ctrl.Add(__ctrl36)
        Dim __ctrl37 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl37 = Me.__BuildControl__control95
        __ctrl.Add(__ctrl37)
        Dim __ctrl38 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl38 = Me.__BuildControl__control96
        __ctrl.Add(__ctrl38)
        Dim __ctrl39 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl39 = Me.__BuildControl__control97
        __ctrl.Add(__ctrl39)
        Dim __ctrl40 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl40 = Me.__BuildControl__control98
        __ctrl.Add(__ctrl40)
        Dim __ctrl41 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl41 = Me.__BuildControl__control99
        __ctrl.Add(__ctrl41)
        Dim __ctrl42 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl42 = Me.__BuildControl__control100
        __ctrl.Add(__ctrl42)
        Dim __ctrl43 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl43 = Me.__BuildControl__control101
        __ctrl.Add(__ctrl43)
        Dim __ctrl44 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl44 = Me.__BuildControl__control102
        __ctrl.Add(__ctrl44)
        Dim __ctrl45 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl45 = Me.__BuildControl__control103
        __ctrl.Add(__ctrl45)
        Dim __ctrl46 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl46 = Me.__BuildControl__control104
        __ctrl.Add(__ctrl46)
        Dim __ctrl47 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl47 = Me.__BuildControl__control105
        __ctrl.Add(__ctrl47)
        Dim __ctrl48 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl48 = Me.__BuildControl__control106
        __ctrl.Add(__ctrl48)
        Dim __ctrl49 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl49 = Me.__BuildControl__control107
        __ctrl.Add(__ctrl49)
        Dim __ctrl50 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl50 = Me.__BuildControl__control108
        __ctrl.Add(__ctrl50)
        Dim __ctrl51 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl51 = Me.__BuildControl__control109
        __ctrl.Add(__ctrl51)
        Dim __ctrl52 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl52 = Me.__BuildControl__control110
        __ctrl.Add(__ctrl52)
        Dim __ctrl53 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl53 = Me.__BuildControl__control111
        __ctrl.Add(__ctrl53)
        Dim __ctrl54 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl54 = Me.__BuildControl__control112
        __ctrl.Add(__ctrl54)
        Dim __ctrl55 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl55 = Me.__BuildControl__control113
        __ctrl.Add(__ctrl55)
        Dim __ctrl56 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl56 = Me.__BuildControl__control114
        __ctrl.Add(__ctrl56)
        Dim __ctrl57 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl57 = Me.__BuildControl__control115
        __ctrl.Add(__ctrl57)
        Dim __ctrl58 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl58 = Me.__BuildControl__control116
        __ctrl.Add(__ctrl58)
        Dim __ctrl59 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl59 = Me.__BuildControl__control117
        __ctrl.Add(__ctrl59)
        Dim __ctrl60 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl60 = Me.__BuildControl__control118
        __ctrl.Add(__ctrl60)
        Dim __ctrl61 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl61 = Me.__BuildControl__control119
        __ctrl.Add(__ctrl61)
        Dim __ctrl62 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl62 = Me.__BuildControl__control120
        __ctrl.Add(__ctrl62)
        Dim __ctrl63 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl63 = Me.__BuildControl__control121
        __ctrl.Add(__ctrl63)
        Dim __ctrl64 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl64 = Me.__BuildControl__control122
        __ctrl.Add(__ctrl64)
        Dim __ctrl65 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl65 = Me.__BuildControl__control123
        __ctrl.Add(__ctrl65)
        Dim __ctrl66 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl66 = Me.__BuildControl__control124
        __ctrl.Add(__ctrl66)
        Dim __ctrl67 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl67 = Me.__BuildControl__control125
        __ctrl.Add(__ctrl67)
        Dim __ctrl68 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl68 = Me.__BuildControl__control126
        __ctrl.Add(__ctrl68)
        Dim __ctrl69 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl69 = Me.__BuildControl__control127
        __ctrl.Add(__ctrl69)
        Dim __ctrl70 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl70 = Me.__BuildControl__control128
        __ctrl.Add(__ctrl70)
        Dim __ctrl71 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl71 = Me.__BuildControl__control129
        __ctrl.Add(__ctrl71)
        Dim __ctrl72 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl72 = Me.__BuildControl__control130
        __ctrl.Add(__ctrl72)
        Dim __ctrl73 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl73 = Me.__BuildControl__control131
        __ctrl.Add(__ctrl73)
        Dim __ctrl74 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl74 = Me.__BuildControl__control132
        __ctrl.Add(__ctrl74)
        Dim __ctrl75 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl75 = Me.__BuildControl__control133
        __ctrl.Add(__ctrl75)
        Dim __ctrl76 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl76 = Me.__BuildControl__control134
        __ctrl.Add(__ctrl76)
        Dim __ctrl77 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl77 = Me.__BuildControl__control135
        __ctrl.Add(__ctrl77)
        Dim __ctrl78 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl78 = Me.__BuildControl__control136
        __ctrl.Add(__ctrl78)
        Dim __ctrl79 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl79 = Me.__BuildControl__control137
        __ctrl.Add(__ctrl79)
        Dim __ctrl80 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl80 = Me.__BuildControl__control138
        __ctrl.Add(__ctrl80)
        Dim __ctrl81 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl81 = Me.__BuildControl__control139
        __ctrl.Add(__ctrl81)
        Dim __ctrl82 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl82 = Me.__BuildControl__control140
        __ctrl.Add(__ctrl82)
        Dim __ctrl83 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl83 = Me.__BuildControl__control141
        __ctrl.Add(__ctrl83)
        Dim __ctrl84 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl84 = Me.__BuildControl__control142
        __ctrl.Add(__ctrl84)
        Dim __ctrl85 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl85 = Me.__BuildControl__control143
        __ctrl.Add(__ctrl85)
        Dim __ctrl86 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl86 = Me.__BuildControl__control144
        __ctrl.Add(__ctrl86)
        Dim __ctrl87 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl87 = Me.__BuildControl__control145
        __ctrl.Add(__ctrl87)
        Dim __ctrl88 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl88 = Me.__BuildControl__control146
        __ctrl.Add(__ctrl88)
        Dim __ctrl89 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl89 = Me.__BuildControl__control147
        __ctrl.Add(__ctrl89)
        Dim __ctrl90 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl90 = Me.__BuildControl__control148
        __ctrl.Add(__ctrl90)
        Dim __ctrl91 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl91 = Me.__BuildControl__control149
        __ctrl.Add(__ctrl91)
        Dim __ctrl92 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl92 = Me.__BuildControl__control150
        __ctrl.Add(__ctrl92)
        Dim __ctrl93 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl93 = Me.__BuildControl__control151
        __ctrl.Add(__ctrl93)
        Dim __ctrl94 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl94 = Me.__BuildControl__control152
        __ctrl.Add(__ctrl94)
        Dim __ctrl95 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl95 = Me.__BuildControl__control153
        __ctrl.Add(__ctrl95)
        Dim __ctrl96 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl96 = Me.__BuildControl__control154
        __ctrl.Add(__ctrl96)
        Dim __ctrl97 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl97 = Me.__BuildControl__control155
        __ctrl.Add(__ctrl97)
        Dim __ctrl98 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl98 = Me.__BuildControl__control156
        __ctrl.Add(__ctrl98)
        Dim __ctrl99 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl99 = Me.__BuildControl__control157
        __ctrl.Add(__ctrl99)
        Dim __ctrl100 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl100 = Me.__BuildControl__control158
        __ctrl.Add(__ctrl100)
        Dim __ctrl101 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl101 = Me.__BuildControl__control159
        __ctrl.Add(__ctrl101)
        Dim __ctrl102 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl102 = Me.__BuildControl__control160
        __ctrl.Add(__ctrl102)
        Dim __ctrl103 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl103 = Me.__BuildControl__control161
        __ctrl.Add(__ctrl103)
        Dim __ctrl104 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl104 = Me.__BuildControl__control162
        __ctrl.Add(__ctrl104)
        Dim __ctrl105 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl105 = Me.__BuildControl__control163
        __ctrl.Add(__ctrl105)
        Dim __ctrl106 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl106 = Me.__BuildControl__control164
        __ctrl.Add(__ctrl106)
        Dim __ctrl107 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl107 = Me.__BuildControl__control165
        __ctrl.Add(__ctrl107)
        Dim __ctrl108 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl108 = Me.__BuildControl__control166
        __ctrl.Add(__ctrl108)
        Dim __ctrl109 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl109 = Me.__BuildControl__control167
        __ctrl.Add(__ctrl109)
        Dim __ctrl110 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl110 = Me.__BuildControl__control168
        __ctrl.Add(__ctrl110)
        Dim __ctrl111 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl111 = Me.__BuildControl__control169
        __ctrl.Add(__ctrl111)
        Dim __ctrl112 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl112 = Me.__BuildControl__control170
        __ctrl.Add(__ctrl112)
        Dim __ctrl113 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl113 = Me.__BuildControl__control171
        __ctrl.Add(__ctrl113)
        Dim __ctrl114 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl114 = Me.__BuildControl__control172
        __ctrl.Add(__ctrl114)
        Dim __ctrl115 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl115 = Me.__BuildControl__control173
        __ctrl.Add(__ctrl115)
        Dim __ctrl116 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl116 = Me.__BuildControl__control174
        __ctrl.Add(__ctrl116)
        Dim __ctrl117 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl117 = Me.__BuildControl__control175
        __ctrl.Add(__ctrl117)
        Dim __ctrl118 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl118 = Me.__BuildControl__control176
        __ctrl.Add(__ctrl118)
        Dim __ctrl119 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl119 = Me.__BuildControl__control177
        __ctrl.Add(__ctrl119)
        Dim __ctrl120 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl120 = Me.__BuildControl__control178
        __ctrl.Add(__ctrl120)
        Dim __ctrl121 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl121 = Me.__BuildControl__control179
        __ctrl.Add(__ctrl121)
        Dim __ctrl122 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl122 = Me.__BuildControl__control180
        __ctrl.Add(__ctrl122)
        Dim __ctrl123 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl123 = Me.__BuildControl__control181
        __ctrl.Add(__ctrl123)
        Dim __ctrl124 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl124 = Me.__BuildControl__control182
        __ctrl.Add(__ctrl124)
        Dim __ctrl125 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl125 = Me.__BuildControl__control183
        __ctrl.Add(__ctrl125)
        Dim __ctrl126 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl126 = Me.__BuildControl__control184
        __ctrl.Add(__ctrl126)
        Dim __ctrl127 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl127 = Me.__BuildControl__control185
        __ctrl.Add(__ctrl127)
        Dim __ctrl128 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl128 = Me.__BuildControl__control186
        __ctrl.Add(__ctrl128)
        Dim __ctrl129 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl129 = Me.__BuildControl__control187
        __ctrl.Add(__ctrl129)
        Dim __ctrl130 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl130 = Me.__BuildControl__control188
        __ctrl.Add(__ctrl130)
        Dim __ctrl131 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl131 = Me.__BuildControl__control189
        __ctrl.Add(__ctrl131)
        Dim __ctrl132 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl132 = Me.__BuildControl__control190
        __ctrl.Add(__ctrl132)
        Dim __ctrl133 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl133 = Me.__BuildControl__control191
        __ctrl.Add(__ctrl133)
        Dim __ctrl134 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl134 = Me.__BuildControl__control192
        __ctrl.Add(__ctrl134)
        Dim __ctrl135 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl135 = Me.__BuildControl__control193
        __ctrl.Add(__ctrl135)
        Dim __ctrl136 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl136 = Me.__BuildControl__control194
        __ctrl.Add(__ctrl136)
        Dim __ctrl137 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl137 = Me.__BuildControl__control195
        __ctrl.Add(__ctrl137)
        Dim __ctrl138 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl138 = Me.__BuildControl__control196
        __ctrl.Add(__ctrl138)
        Dim __ctrl139 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl139 = Me.__BuildControl__control197
        __ctrl.Add(__ctrl139)
        Dim __ctrl140 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl140 = Me.__BuildControl__control198
        __ctrl.Add(__ctrl140)
        Dim __ctrl141 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl141 = Me.__BuildControl__control199
        __ctrl.Add(__ctrl141)
        Dim __ctrl142 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl142 = Me.__BuildControl__control200
        __ctrl.Add(__ctrl142)
        Dim __ctrl143 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl143 = Me.__BuildControl__control201
        __ctrl.Add(__ctrl143)
        Dim __ctrl144 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl144 = Me.__BuildControl__control202
        __ctrl.Add(__ctrl144)
    End Sub

End Class
End Namespace
