Namespace ASP
Partial Public Class passwords_templates_edit_aspx
    Inherits Global.passwords_templates_edit

    '''<summary>
    '''__BuildControl__control104 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control104() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Hebrew (ISO-Visual)"

        __ctrl.Value = "iso-8859-8"

        __ctrl.ToolTip = "CodePage = iso-8859-8"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 52192, 105, False})

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control105 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control105() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Hebrew (Mac)"

        __ctrl.Value = "x-mac-hebrew"

        __ctrl.ToolTip = "CodePage = x-mac-hebrew"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 52355, 102, False})

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control106 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control106() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Hebrew (Windows)"

        __ctrl.Value = "windows-1255"

        __ctrl.ToolTip = "CodePage = windows-1255"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 52515, 106, False})

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control107 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control107() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "IBM EBCDIC (Arabic)"

        __ctrl.Value = "IBM420"

        __ctrl.ToolTip = "CodePage = IBM420"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 52679, 97, False})

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control108 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control108() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "IBM EBCDIC (Cyrillic Russian)"

        __ctrl.Value = "IBM880"

        __ctrl.ToolTip = "CodePage = IBM880"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 52834, 107, False})

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control109 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control109() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "IBM EBCDIC (Cyrillic Serbian-Bulgarian)"

        __ctrl.Value = "cp1025"

        __ctrl.ToolTip = "CodePage = cp1025"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 52999, 117, False})

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control110 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control110() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "IBM EBCDIC (Denmark-Norway)"

        __ctrl.Value = "IBM277"

        __ctrl.ToolTip = "CodePage = IBM277"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 53174, 105, False})

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control111 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control111() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "IBM EBCDIC (Denmark-Norway-Euro)"

        __ctrl.Value = "IBM01142"

        __ctrl.ToolTip = "CodePage = IBM01142"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 53337, 114, False})

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control112 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control112() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "IBM EBCDIC (Finland-Sweden)"

        __ctrl.Value = "IBM278"

        __ctrl.ToolTip = "CodePage = IBM278"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 53509, 105, False})

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control113 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control113() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "IBM EBCDIC (Finland-Sweden-Euro)"

        __ctrl.Value = "IBM01143"

        __ctrl.ToolTip = "CodePage = IBM01143"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 53672, 114, False})

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control114 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control114() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "IBM EBCDIC (France)"

        __ctrl.Value = "IBM297"

        __ctrl.ToolTip = "CodePage = IBM297"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 53844, 97, False})

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control115 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control115() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "IBM EBCDIC (France-Euro)"

        __ctrl.Value = "IBM01147"

        __ctrl.ToolTip = "CodePage = IBM01147"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 53999, 106, False})

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control116 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control116() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "IBM EBCDIC (Germany)"

        __ctrl.Value = "IBM273"

        __ctrl.ToolTip = "CodePage = IBM273"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 54163, 98, False})

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control117 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control117() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "IBM EBCDIC (Germany-Euro)"

        __ctrl.Value = "IBM01141"

        __ctrl.ToolTip = "CodePage = IBM01141"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 54319, 107, False})

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control118 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control118() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "IBM EBCDIC (Greek Modern)"

        __ctrl.Value = "cp875"

        __ctrl.ToolTip = "CodePage = cp875"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 54484, 101, False})

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control119 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control119() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "IBM EBCDIC (Greek)"

        __ctrl.Value = "IBM423"

        __ctrl.ToolTip = "CodePage = IBM423"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 54643, 96, False})

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control120 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control120() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "IBM EBCDIC (Hebrew)"

        __ctrl.Value = "IBM424"

        __ctrl.ToolTip = "CodePage = IBM424"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 54797, 97, False})

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control121 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control121() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "IBM EBCDIC (Icelandic)"

        __ctrl.Value = "IBM871"

        __ctrl.ToolTip = "CodePage = IBM871"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 54952, 100, False})

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control122 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control122() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "IBM EBCDIC (Icelandic-Euro)"

        __ctrl.Value = "IBM01149"

        __ctrl.ToolTip = "CodePage = IBM01149"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 55110, 109, False})

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control123 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control123() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "IBM EBCDIC (International)"

        __ctrl.Value = "IBM500"

        __ctrl.ToolTip = "CodePage = IBM500"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 55277, 104, False})

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control124 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control124() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "IBM EBCDIC (International-Euro)"

        __ctrl.Value = "IBM01148"

        __ctrl.ToolTip = "CodePage = IBM01148"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 55439, 113, False})

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control125 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control125() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "IBM EBCDIC (Italy)"

        __ctrl.Value = "IBM280"

        __ctrl.ToolTip = "CodePage = IBM280"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 55610, 96, False})

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control126 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control126() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "IBM EBCDIC (Italy-Euro)"

        __ctrl.Value = "IBM01144"

        __ctrl.ToolTip = "CodePage = IBM01144"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 55764, 105, False})

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control127 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control127() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "IBM EBCDIC (Japanese katakana)"

        __ctrl.Value = "IBM290"

        __ctrl.ToolTip = "CodePage = IBM290"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 55927, 108, False})

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control128 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control128() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "IBM EBCDIC (Korean Extended)"

        __ctrl.Value = "x-EBCDIC-KoreanExtended"

        __ctrl.ToolTip = "CodePage = x-EBCDIC-KoreanExtended"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 56093, 140, False})

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control129 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control129() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "IBM EBCDIC (Multilingual Latin-2)"

        __ctrl.Value = "IBM870"

        __ctrl.ToolTip = "CodePage = IBM870"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 56291, 111, False})

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control130 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control130() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "IBM EBCDIC (Spain)"

        __ctrl.Value = "IBM284"

        __ctrl.ToolTip = "CodePage = IBM284"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 56460, 96, False})

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control131 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control131() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "IBM EBCDIC (Spain-Euro)"

        __ctrl.Value = "IBM01145"

        __ctrl.ToolTip = "CodePage = IBM01145"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 56614, 105, False})

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control132 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control132() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "IBM EBCDIC (Thai)"

        __ctrl.Value = "IBM-Thai"

        __ctrl.ToolTip = "CodePage = IBM-Thai"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 56777, 99, False})

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control133 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control133() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "IBM EBCDIC (Turkish Latin-5)"

        __ctrl.Value = "IBM1026"

        __ctrl.ToolTip = "CodePage = IBM1026"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 56934, 108, False})

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control134 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control134() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "IBM EBCDIC (Turkish)"

        __ctrl.Value = "IBM905"

        __ctrl.ToolTip = "CodePage = IBM905"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 57100, 98, False})

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control135 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control135() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "IBM EBCDIC (UK)"

        __ctrl.Value = "IBM285"

        __ctrl.ToolTip = "CodePage = IBM285"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 57256, 93, False})

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control136 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control136() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "IBM EBCDIC (UK-Euro)"

        __ctrl.Value = "IBM01146"

        __ctrl.ToolTip = "CodePage = IBM01146"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 57407, 102, False})

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control137 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control137() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "IBM EBCDIC (US-Canada)"

        __ctrl.Value = "IBM037"

        __ctrl.ToolTip = "CodePage = IBM037"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 57567, 100, False})

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control138 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control138() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "IBM EBCDIC (US-Canada-Euro)"

        __ctrl.Value = "IBM01140"

        __ctrl.ToolTip = "CodePage = IBM01140"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 57725, 109, False})

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control139 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control139() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "IBM Latin-1"

        __ctrl.Value = "IBM01047"

        __ctrl.ToolTip = "CodePage = IBM01047"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 57892, 93, False})

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control140 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control140() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "IBM Latin-1"

        __ctrl.Value = "IBM00924"

        __ctrl.ToolTip = "CodePage = IBM00924"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 58043, 93, False})

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control141 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control141() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Icelandic (DOS)"

        __ctrl.Value = "ibm861"

        __ctrl.ToolTip = "CodePage = ibm861"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 58194, 93, False})

        Return __ctrl

    End Function

End Class
End Namespace
