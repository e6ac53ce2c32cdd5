Namespace ASP
Partial Public Class passwords_templates_edit_aspx
    Inherits Global.passwords_templates_edit

    '''<summary>
    '''__BuildControl__control66 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control66() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Arabic (Mac)"
        __ctrl.Value = "x-mac-arabic"
        __ctrl.ToolTip = "CodePage = x-mac-arabic"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 46037, 102, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control67 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control67() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Arabic (Windows)"
        __ctrl.Value = "windows-1256"
        __ctrl.ToolTip = "CodePage = windows-1256"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 46197, 106, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control68 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control68() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Baltic (DOS)"
        __ctrl.Value = "ibm775"
        __ctrl.ToolTip = "CodePage = ibm775"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 46361, 90, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control69 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control69() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Baltic (ISO)"
        __ctrl.Value = "iso-8859-4"
        __ctrl.ToolTip = "CodePage = iso-8859-4"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 46509, 98, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control70 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control70() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Baltic (Windows)"
        __ctrl.Value = "windows-1257"
        __ctrl.ToolTip = "CodePage = windows-1257"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 46665, 106, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control71 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control71() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Central European (DOS)"
        __ctrl.Value = "ibm852"
        __ctrl.ToolTip = "CodePage = ibm852"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 46829, 100, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control72 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control72() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Central European (ISO)"
        __ctrl.Value = "iso-8859-2"
        __ctrl.ToolTip = "CodePage = iso-8859-2"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 46987, 108, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control73 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control73() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Central European (Mac)"
        __ctrl.Value = "x-mac-ce"
        __ctrl.ToolTip = "CodePage = x-mac-ce"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 47153, 104, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control74 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control74() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Central European (Windows)"
        __ctrl.Value = "windows-1250"
        __ctrl.ToolTip = "CodePage = windows-1250"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 47315, 116, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control75 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control75() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Chinese Simplified (EUC)"
        __ctrl.Value = "EUC-CN"
        __ctrl.ToolTip = "CodePage = EUC-CN"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 47489, 102, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control76 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control76() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Chinese Simplified (GB18030)"
        __ctrl.Value = "GB18030"
        __ctrl.ToolTip = "CodePage = GB18030"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 47649, 108, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control77 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control77() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Chinese Simplified (GB2312)"
        __ctrl.Value = "gb2312"
        __ctrl.ToolTip = "CodePage = gb2312"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 47815, 105, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control78 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control78() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Chinese Simplified (GB2312-80)"
        __ctrl.Value = "x-cp20936"
        __ctrl.ToolTip = "CodePage = x-cp20936"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 47978, 114, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control79 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control79() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Chinese Simplified (HZ)"
        __ctrl.Value = "hz-gb-2312"
        __ctrl.ToolTip = "CodePage = hz-gb-2312"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 48150, 109, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control80 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control80() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Chinese Simplified (ISO-2022)"
        __ctrl.Value = "x-cp50227"
        __ctrl.ToolTip = "CodePage = x-cp50227"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 48317, 113, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control81 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control81() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Chinese Simplified (Mac)"
        __ctrl.Value = "x-mac-chinesesimp"
        __ctrl.ToolTip = "CodePage = x-mac-chinesesimp"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 48488, 124, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control82 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control82() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Chinese Traditional (Big5)"
        __ctrl.Value = "big5"
        __ctrl.ToolTip = "CodePage = big5"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 48670, 100, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control83 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control83() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Chinese Traditional (CNS)"
        __ctrl.Value = "x-Chinese-CNS"
        __ctrl.ToolTip = "CodePage = x-Chinese-CNS"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 48828, 117, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control84 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control84() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Chinese Traditional (Eten)"
        __ctrl.Value = "x-Chinese-Eten"
        __ctrl.ToolTip = "CodePage = x-Chinese-Eten"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 49003, 120, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control85 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control85() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Chinese Traditional (Mac)"
        __ctrl.Value = "x-mac-chinesetrad"
        __ctrl.ToolTip = "CodePage = x-mac-chinesetrad"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 49181, 125, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control86 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control86() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Croatian (Mac)"
        __ctrl.Value = "x-mac-croatian"
        __ctrl.ToolTip = "CodePage = x-mac-croatian"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 49364, 108, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control87 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control87() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Cyrillic (DOS)"
        __ctrl.Value = "cp866"
        __ctrl.ToolTip = "CodePage = cp866"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 49530, 90, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control88 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control88() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Cyrillic (ISO)"
        __ctrl.Value = "iso-8859-5"
        __ctrl.ToolTip = "CodePage = iso-8859-5"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 49678, 100, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control89 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control89() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Cyrillic (KOI8-R)"
        __ctrl.Value = "koi8-r"
        __ctrl.ToolTip = "CodePage = koi8-r"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 49836, 95, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control90 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control90() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Cyrillic (KOI8-U)"
        __ctrl.Value = "koi8-u"
        __ctrl.ToolTip = "CodePage = koi8-u"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 49989, 95, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control91 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control91() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Cyrillic (Mac)"
        __ctrl.Value = "x-mac-cyrillic"
        __ctrl.ToolTip = "CodePage = x-mac-cyrillic"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 50142, 108, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control92 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control92() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Cyrillic (Windows)"
        __ctrl.Value = "windows-1251"
        __ctrl.ToolTip = "CodePage = windows-1251"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 50308, 108, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control93 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control93() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Estonian (ISO)"
        __ctrl.Value = "iso-8859-13"
        __ctrl.ToolTip = "CodePage = iso-8859-13"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 50474, 102, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control94 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control94() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Europa"
        __ctrl.Value = "x-Europa"
        __ctrl.ToolTip = "CodePage = x-Europa"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 50634, 88, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control95 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control95() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "French Canadian (DOS)"
        __ctrl.Value = "IBM863"
        __ctrl.ToolTip = "CodePage = IBM863"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 50780, 99, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control96 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control96() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "German (IA5)"
        __ctrl.Value = "x-IA5-German"
        __ctrl.ToolTip = "CodePage = x-IA5-German"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 50937, 102, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control97 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control97() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Greek (DOS)"
        __ctrl.Value = "ibm737"
        __ctrl.ToolTip = "CodePage = ibm737"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 51097, 89, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control98 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control98() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Greek (ISO)"
        __ctrl.Value = "iso-8859-7"
        __ctrl.ToolTip = "CodePage = iso-8859-7"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 51244, 97, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control99 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control99() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Greek (Mac)"
        __ctrl.Value = "x-mac-greek"
        __ctrl.ToolTip = "CodePage = x-mac-greek"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 51399, 99, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control100 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control100() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Greek (Windows)"
        __ctrl.Value = "windows-1253"
        __ctrl.ToolTip = "CodePage = windows-1253"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 51556, 105, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control101 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control101() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Greek, Modern (DOS)"
        __ctrl.Value = "ibm869"
        __ctrl.ToolTip = "CodePage = ibm869"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 51719, 97, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control102 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control102() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Hebrew (DOS)"
        __ctrl.Value = "DOS-862"
        __ctrl.ToolTip = "CodePage = DOS-862"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 51874, 92, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control103 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control103() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Hebrew (ISO-Logical)"
        __ctrl.Value = "iso-8859-8-I"
        __ctrl.ToolTip = "CodePage = iso-8859-8-I"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 52024, 110, False})
        Return ctrl
    End Function

End Class
End Namespace
