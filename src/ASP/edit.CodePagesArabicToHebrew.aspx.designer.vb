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

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Arabic (Mac)"
        ctrl.Value = "x-mac-arabic"
        ctrl.ToolTip = "CodePage = x-mac-arabic"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 46037, 102, False})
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

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Arabic (Windows)"
        ctrl.Value = "windows-1256"
        ctrl.ToolTip = "CodePage = windows-1256"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 46197, 106, False})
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

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Baltic (DOS)"
        ctrl.Value = "ibm775"
        ctrl.ToolTip = "CodePage = ibm775"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 46361, 90, False})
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

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Baltic (ISO)"
        ctrl.Value = "iso-8859-4"
        ctrl.ToolTip = "CodePage = iso-8859-4"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 46509, 98, False})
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

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Baltic (Windows)"
        ctrl.Value = "windows-1257"
        ctrl.ToolTip = "CodePage = windows-1257"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 46665, 106, False})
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

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Central European (DOS)"
        ctrl.Value = "ibm852"
        ctrl.ToolTip = "CodePage = ibm852"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 46829, 100, False})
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

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Central European (ISO)"
        ctrl.Value = "iso-8859-2"
        ctrl.ToolTip = "CodePage = iso-8859-2"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 46987, 108, False})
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

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Central European (Mac)"
        ctrl.Value = "x-mac-ce"
        ctrl.ToolTip = "CodePage = x-mac-ce"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 47153, 104, False})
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

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Central European (Windows)"
        ctrl.Value = "windows-1250"
        ctrl.ToolTip = "CodePage = windows-1250"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 47315, 116, False})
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

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Chinese Simplified (EUC)"
        ctrl.Value = "EUC-CN"
        ctrl.ToolTip = "CodePage = EUC-CN"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 47489, 102, False})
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

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Chinese Simplified (GB18030)"
        ctrl.Value = "GB18030"
        ctrl.ToolTip = "CodePage = GB18030"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 47649, 108, False})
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

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Chinese Simplified (GB2312)"
        ctrl.Value = "gb2312"
        ctrl.ToolTip = "CodePage = gb2312"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 47815, 105, False})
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

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Chinese Simplified (GB2312-80)"
        ctrl.Value = "x-cp20936"
        ctrl.ToolTip = "CodePage = x-cp20936"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 47978, 114, False})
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

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Chinese Simplified (HZ)"
        ctrl.Value = "hz-gb-2312"
        ctrl.ToolTip = "CodePage = hz-gb-2312"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 48150, 109, False})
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

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Chinese Simplified (ISO-2022)"
        ctrl.Value = "x-cp50227"
        ctrl.ToolTip = "CodePage = x-cp50227"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 48317, 113, False})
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

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Chinese Simplified (Mac)"
        ctrl.Value = "x-mac-chinesesimp"
        ctrl.ToolTip = "CodePage = x-mac-chinesesimp"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 48488, 124, False})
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

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Chinese Traditional (Big5)"
        ctrl.Value = "big5"
        ctrl.ToolTip = "CodePage = big5"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 48670, 100, False})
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

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Chinese Traditional (CNS)"
        ctrl.Value = "x-Chinese-CNS"
        ctrl.ToolTip = "CodePage = x-Chinese-CNS"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 48828, 117, False})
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

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Chinese Traditional (Eten)"
        ctrl.Value = "x-Chinese-Eten"
        ctrl.ToolTip = "CodePage = x-Chinese-Eten"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 49003, 120, False})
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

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Chinese Traditional (Mac)"
        ctrl.Value = "x-mac-chinesetrad"
        ctrl.ToolTip = "CodePage = x-mac-chinesetrad"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 49181, 125, False})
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

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Croatian (Mac)"
        ctrl.Value = "x-mac-croatian"
        ctrl.ToolTip = "CodePage = x-mac-croatian"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 49364, 108, False})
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

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Cyrillic (DOS)"
        ctrl.Value = "cp866"
        ctrl.ToolTip = "CodePage = cp866"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 49530, 90, False})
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

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Cyrillic (ISO)"
        ctrl.Value = "iso-8859-5"
        ctrl.ToolTip = "CodePage = iso-8859-5"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 49678, 100, False})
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

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Cyrillic (KOI8-R)"
        ctrl.Value = "koi8-r"
        ctrl.ToolTip = "CodePage = koi8-r"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 49836, 95, False})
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

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Cyrillic (KOI8-U)"
        ctrl.Value = "koi8-u"
        ctrl.ToolTip = "CodePage = koi8-u"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 49989, 95, False})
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

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Cyrillic (Mac)"
        ctrl.Value = "x-mac-cyrillic"
        ctrl.ToolTip = "CodePage = x-mac-cyrillic"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 50142, 108, False})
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

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Cyrillic (Windows)"
        ctrl.Value = "windows-1251"
        ctrl.ToolTip = "CodePage = windows-1251"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 50308, 108, False})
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

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Estonian (ISO)"
        ctrl.Value = "iso-8859-13"
        ctrl.ToolTip = "CodePage = iso-8859-13"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 50474, 102, False})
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

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Europa"
        ctrl.Value = "x-Europa"
        ctrl.ToolTip = "CodePage = x-Europa"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 50634, 88, False})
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

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "French Canadian (DOS)"
        ctrl.Value = "IBM863"
        ctrl.ToolTip = "CodePage = IBM863"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 50780, 99, False})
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

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "German (IA5)"
        ctrl.Value = "x-IA5-German"
        ctrl.ToolTip = "CodePage = x-IA5-German"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 50937, 102, False})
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

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Greek (DOS)"
        ctrl.Value = "ibm737"
        ctrl.ToolTip = "CodePage = ibm737"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 51097, 89, False})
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

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Greek (ISO)"
        ctrl.Value = "iso-8859-7"
        ctrl.ToolTip = "CodePage = iso-8859-7"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 51244, 97, False})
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

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Greek (Mac)"
        ctrl.Value = "x-mac-greek"
        ctrl.ToolTip = "CodePage = x-mac-greek"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 51399, 99, False})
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

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Greek (Windows)"
        ctrl.Value = "windows-1253"
        ctrl.ToolTip = "CodePage = windows-1253"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 51556, 105, False})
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

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Greek, Modern (DOS)"
        ctrl.Value = "ibm869"
        ctrl.ToolTip = "CodePage = ibm869"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 51719, 97, False})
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

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Hebrew (DOS)"
        ctrl.Value = "DOS-862"
        ctrl.ToolTip = "CodePage = DOS-862"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 51874, 92, False})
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

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Hebrew (ISO-Logical)"
        ctrl.Value = "iso-8859-8-I"
        ctrl.ToolTip = "CodePage = iso-8859-8-I"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 52024, 110, False})
        Return ctrl
    End Function

End Class
End Namespace
