Namespace ASP
Partial Public Class passwords_templates_edit_aspx
    Inherits Global.passwords_templates_edit

    '''<summary>
    '''__BuildControl__control142 builder.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify the contents of this method with the code editor.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control142() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "IBM5550 Taiwan"

        __ctrl.Value = "x-cp20003"

        __ctrl.ToolTip = "CodePage = x-cp20003"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 58345, 98, False)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control143 builder.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify the contents of this method with the code editor.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control143() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Icelandic (DOS)"

        __ctrl.Value = "ibm861"

        __ctrl.ToolTip = "CodePage = ibm861"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 58501, 93, False)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control144 builder.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify the contents of this method with the code editor.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control144() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Icelandic (Mac)"

        __ctrl.Value = "x-mac-icelandic"

        __ctrl.ToolTip = "CodePage = x-mac-icelandic"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 58652, 111, False)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control145 builder.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify the contents of this method with the code editor.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control145() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "ISCII Assamese"

        __ctrl.Value = "x-iscii-as"

        __ctrl.ToolTip = "CodePage = x-iscii-as"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 58821, 100, False)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control146 builder.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify the contents of this method with the code editor.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control146() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "ISCII Bengali"

        __ctrl.Value = "x-iscii-be"

        __ctrl.ToolTip = "CodePage = x-iscii-be"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 58979, 99, False)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control147 builder.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify the contents of this method with the code editor.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control147() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "ISCII Devanagari"

        __ctrl.Value = "x-iscii-de"

        __ctrl.ToolTip = "CodePage = x-iscii-de"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 59136, 102, False)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control148 builder.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify the contents of this method with the code editor.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control148() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "ISCII Gujarati"

        __ctrl.Value = "x-iscii-gu"

        __ctrl.ToolTip = "CodePage = x-iscii-gu"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 59296, 100, False)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control149 builder.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify the contents of this method with the code editor.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control149() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "ISCII Kannada"

        __ctrl.Value = "x-iscii-ka"

        __ctrl.ToolTip = "CodePage = x-iscii-ka"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 59454, 99, False)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control150 builder.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify the contents of this method with the code editor.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control150() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "ISCII Malayalam"

        __ctrl.Value = "x-iscii-ma"

        __ctrl.ToolTip = "CodePage = x-iscii-ma"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 59611, 101, False)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control151 builder.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify the contents of this method with the code editor.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control151() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "ISCII Oriya"

        __ctrl.Value = "x-iscii-or"

        __ctrl.ToolTip = "CodePage = x-iscii-or"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 59770, 97, False)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control152 builder.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify the contents of this method with the code editor.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control152() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "ISCII Punjabi"

        __ctrl.Value = "x-iscii-pa"

        __ctrl.ToolTip = "CodePage = x-iscii-pa"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 59925, 99, False)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control153 builder.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify the contents of this method with the code editor.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control153() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "ISCII Tamil"

        __ctrl.Value = "x-iscii-ta"

        __ctrl.ToolTip = "CodePage = x-iscii-ta"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 60082, 97, False)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control154 builder.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify the contents of this method with the code editor.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control154() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "ISCII Telugu"

        __ctrl.Value = "x-iscii-te"

        __ctrl.ToolTip = "CodePage = x-iscii-te"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 60237, 98, False)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control155 builder.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify the contents of this method with the code editor.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control155() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "ISO-6937"

        __ctrl.Value = "x-cp20269"

        __ctrl.ToolTip = "CodePage = x-cp20269"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 60393, 92, False)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control156 builder.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify the contents of this method with the code editor.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control156() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Japanese (EUC)"

        __ctrl.Value = "euc-jp"

        __ctrl.ToolTip = "CodePage = euc-jp"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 60543, 92, False)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control157 builder.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify the contents of this method with the code editor.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control157() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Japanese (JIS 0208-1990 and 0212-1990)"

        __ctrl.Value = "EUC-JP"

        __ctrl.ToolTip = "CodePage = EUC-JP"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 60693, 116, False)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control158 builder.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify the contents of this method with the code editor.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control158() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Japanese (JIS)"

        __ctrl.Value = "iso-2022-jp"

        __ctrl.ToolTip = "CodePage = iso-2022-jp"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 60867, 102, False)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control159 builder.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify the contents of this method with the code editor.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control159() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Japanese (JIS-Allow 1 byte Kana - SO/SI)"

        __ctrl.Value = "iso-2022-jp"

        __ctrl.ToolTip = "CodePage = iso-2022-jp"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 61027, 128, False)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control160 builder.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify the contents of this method with the code editor.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control160() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Japanese (JIS-Allow 1 byte Kana)"

        __ctrl.Value = "csISO2022JP"

        __ctrl.ToolTip = "CodePage = csISO2022JP"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 61213, 120, False)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control161 builder.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify the contents of this method with the code editor.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control161() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Japanese (Mac)"

        __ctrl.Value = "x-mac-japanese"

        __ctrl.ToolTip = "CodePage = x-mac-japanese"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 61391, 108, False)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control162 builder.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify the contents of this method with the code editor.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control162() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Japanese (Shift-JIS)"

        __ctrl.Value = "shift_jis"

        __ctrl.ToolTip = "CodePage = shift_jis"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 61557, 104, False)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control163 builder.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify the contents of this method with the code editor.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control163() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Korean"

        __ctrl.Value = "ks_c_5601-1987"

        __ctrl.ToolTip = "CodePage = ks_c_5601-1987"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 61719, 100, False)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control164 builder.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify the contents of this method with the code editor.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control164() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Korean (EUC)"

        __ctrl.Value = "euc-kr"

        __ctrl.ToolTip = "CodePage = euc-kr"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 61877, 90, False)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control165 builder.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify the contents of this method with the code editor.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control165() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Korean (ISO)"

        __ctrl.Value = "iso-2022-kr"

        __ctrl.ToolTip = "CodePage = iso-2022-kr"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 62025, 100, False)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control166 builder.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify the contents of this method with the code editor.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control166() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Korean (Johab)"

        __ctrl.Value = "Johab"

        __ctrl.ToolTip = "CodePage = Johab"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 62183, 90, False)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control167 builder.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify the contents of this method with the code editor.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control167() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Korean (Mac)"

        __ctrl.Value = "x-mac-korean"

        __ctrl.ToolTip = "CodePage = x-mac-korean"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 62331, 102, False)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control168 builder.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify the contents of this method with the code editor.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control168() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Korean Wansung"

        __ctrl.Value = "x-cp20949"

        __ctrl.ToolTip = "CodePage = x-cp20949"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 62491, 98, False)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control169 builder.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify the contents of this method with the code editor.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control169() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Latin 3 (ISO)"

        __ctrl.Value = "iso-8859-3"

        __ctrl.ToolTip = "CodePage = iso-8859-3"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 62647, 99, False)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control170 builder.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify the contents of this method with the code editor.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control170() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Latin 9 (ISO)"

        __ctrl.Value = "iso-8859-15"

        __ctrl.ToolTip = "CodePage = iso-8859-15"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 62804, 101, False)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control171 builder.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify the contents of this method with the code editor.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control171() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Nordic (DOS)"

        __ctrl.Value = "IBM865"

        __ctrl.ToolTip = "CodePage = IBM865"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 62963, 90, False)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control172 builder.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify the contents of this method with the code editor.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control172() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Norwegian (IA5)"

        __ctrl.Value = "x-IA5-Norwegian"

        __ctrl.ToolTip = "CodePage = x-IA5-Norwegian"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 63111, 111, False)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control173 builder.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify the contents of this method with the code editor.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control173() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "OEM Cyrillic"

        __ctrl.Value = "IBM855"

        __ctrl.ToolTip = "CodePage = IBM855"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 63280, 90, False)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control174 builder.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify the contents of this method with the code editor.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control174() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "OEM Multilingual Latin I"

        __ctrl.Value = "IBM00858"

        __ctrl.ToolTip = "CodePage = IBM00858"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 63428, 106, False)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control175 builder.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify the contents of this method with the code editor.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control175() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "OEM United States"

        __ctrl.Value = "IBM437"

        __ctrl.ToolTip = "CodePage = IBM437"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 63592, 95, False)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control176 builder.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify the contents of this method with the code editor.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control176() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Portuguese (DOS)"

        __ctrl.Value = "IBM860"

        __ctrl.ToolTip = "CodePage = IBM860"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 63745, 94, False)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control177 builder.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify the contents of this method with the code editor.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control177() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Romanian (Mac)"

        __ctrl.Value = "x-mac-romanian"

        __ctrl.ToolTip = "CodePage = x-mac-romanian"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 63897, 108, False)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control178 builder.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify the contents of this method with the code editor.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control178() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Swedish (IA5)"

        __ctrl.Value = "x-IA5-Swedish"

        __ctrl.ToolTip = "CodePage = x-IA5-Swedish"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 64063, 105, False)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control179 builder.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify the contents of this method with the code editor.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control179() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "T.61"

        __ctrl.Value = "x-cp20261"

        __ctrl.ToolTip = "CodePage = x-cp20261"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 64226, 88, False)

        Return __ctrl
    End Function

End Class
End Namespace
