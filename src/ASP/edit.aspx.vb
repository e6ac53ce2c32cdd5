' Builds part of the template edit page's control tree and writes the script block in its head,
' joining fixed client-side JavaScript to the server controls it refers to. The render method
' alternates static script text, read from the page's UTF-8 resource in back-to-back chunks, with
' the ClientID of server controls, so each emitted getElementById or $find call names the id the
' browser receives. Each build function creates one control, stores it in a page field where one
' exists, sets its ID and trace data, and returns it for a parent to attach, so the parent's call
' order decides the render order. The AJAX setting builders nest: a setting passes its
' UpdatedControls collection to a helper that creates and adds each updated control.
Imports System.Data.SqlClient
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls
Imports Telerik.Web.UI
Imports System.Web.Services
Imports System.Math
Imports Telerik.Web.UI.Upload

Namespace ASP
Partial Class passwords_templates_edit_aspx
    Inherits Global.passwords_templates_edit

''' <summary>
''' Writes the head script by alternating static chunks and control ids. The resource chunks sit
''' back to back: offset 0 with length 315 is followed by offset 315, then 678 (315+363), 1170
''' (678+492), and so on up to 28840 (2519+26321). Inserting or resizing a chunk therefore shifts
''' every later offset. Each write sits inside a Begin/EndRenderTracing pair. Its length argument
''' equals the chunk written, 315 here, and its start grows by the previous length (1149+315=1464).
''' </summary>
Private Sub __RenderRadCodeBlock1(ByVal __w As System.Web.UI.HtmlTextWriter, ByVal parameterContainer As System.Web.UI.Control) 
 __PageInspector_BeginRenderTracing(__w, "/Passwordstate8/passwords/templates/edit.aspx", 1149, 315, True)
Me.WriteUTF8ResourceString(__w, 0, 315, True)
 __PageInspector_EndRenderTracing(__w)
 __PageInspector_BeginRenderTracing(__w, "/Passwordstate8/passwords/templates/edit.aspx", 1464, 34, False)
' ClientID is used instead of the server ID because a control inside a naming container renders
' with a prefixed id, and the script has to match the id the browser actually sees.
__w.Write(AuthenticationType.ClientID)
 __PageInspector_EndRenderTracing(__w)
 __PageInspector_BeginRenderTracing(__w, "/Passwordstate8/passwords/templates/edit.aspx", 1498, 363, True)
Me.WriteUTF8ResourceString(__w, 315, 363, True)
 __PageInspector_EndRenderTracing(__w)
 __PageInspector_BeginRenderTracing(__w, "/Passwordstate8/passwords/templates/edit.aspx", 1861, 39, False)
' The same control's id is written twice, here and below, so the script refers to
' AuthenticationPerSession in two separate places.
__w.Write(Me.AuthenticationPerSession.ClientID)
 __PageInspector_EndRenderTracing(__w)
 __PageInspector_BeginRenderTracing(__w, "/Passwordstate8/passwords/templates/edit.aspx", 1900, 492, True)
Me.WriteUTF8ResourceString(__w, 678, 492, True)
 __PageInspector_EndRenderTracing(__w)
 __PageInspector_BeginRenderTracing(__w, "/Passwordstate8/passwords/templates/edit.aspx", 2392, 39, False)
__w.Write(Me.AuthenticationPerSession.ClientID)
 __PageInspector_EndRenderTracing(__w)
 __PageInspector_BeginRenderTracing(__w, "/Passwordstate8/passwords/templates/edit.aspx", 2431, 777, True)
Me.WriteUTF8ResourceString(__w, 1170, 777, True)
 __PageInspector_EndRenderTracing(__w)
 __PageInspector_BeginRenderTracing(__w, "/Passwordstate8/passwords/templates/edit.aspx", 3208, 43, False)
' The emitted function reads whether PreventPasswordReuseCheckBox is checked. It enables the
' PreventPasswordReuse field only while the box is checked and disables the field otherwise.
__w.Write(Me.PreventPasswordReuseCheckBox.ClientID)
 __PageInspector_EndRenderTracing(__w)
 __PageInspector_BeginRenderTracing(__w, "/Passwordstate8/passwords/templates/edit.aspx", 3251, 88, True)
__w.Write("').checked;" & vbCrLf & vbCrLf & "            if (value == true)" & vbCrLf & "                document.getElementById('")
 __PageInspector_EndRenderTracing(__w)
 __PageInspector_BeginRenderTracing(__w, "/Passwordstate8/passwords/templates/edit.aspx", 3339, 35, False)
__w.Write(Me.PreventPasswordReuse.ClientID)
 __PageInspector_EndRenderTracing(__w)
 __PageInspector_BeginRenderTracing(__w, "/Passwordstate8/passwords/templates/edit.aspx", 3374, 81, True)
__w.Write("').disabled = false;" & vbCrLf & "            else" & vbCrLf & "                document.getElementById('")
 __PageInspector_EndRenderTracing(__w)
 __PageInspector_BeginRenderTracing(__w, "/Passwordstate8/passwords/templates/edit.aspx", 3455, 35, False)
__w.Write(Me.PreventPasswordReuse.ClientID)
 __PageInspector_EndRenderTracing(__w)
 __PageInspector_BeginRenderTracing(__w, "/Passwordstate8/passwords/templates/edit.aspx", 3490, 131, True)
__w.Write("').disabled = true;" & vbCrLf & vbCrLf & "        }" & vbCrLf & vbCrLf & "         function MultipleApproversClicked() {" & vbCrLf & vbCrLf & "            value = document.getElementById('")
 __PageInspector_EndRenderTracing(__w)
 __PageInspector_BeginRenderTracing(__w, "/Passwordstate8/passwords/templates/edit.aspx", 3621, 40, False)
' MultipleApproversClicked reads the MultipleApproversRequired box, then looks up the NoApprovers
' combo with $find. $find returns the Telerik client object rather than the bare element, which is
' why get_text can be called on it.
__w.Write(MultipleApproversRequired.ClientID)
 __PageInspector_EndRenderTracing(__w)
 __PageInspector_BeginRenderTracing(__w, "/Passwordstate8/passwords/templates/edit.aspx", 3661, 44, True)
__w.Write("').checked;" & vbCrLf & "            var combo = $find(""")
 __PageInspector_EndRenderTracing(__w)
 __PageInspector_BeginRenderTracing(__w, "/Passwordstate8/passwords/templates/edit.aspx", 3705, 27, False)
__w.Write(NoApprovers.ClientID)
 __PageInspector_EndRenderTracing(__w)
 __PageInspector_BeginRenderTracing(__w, "/Passwordstate8/passwords/templates/edit.aspx", 3732, 258, True)
Me.WriteUTF8ResourceString(__w, 1947, 258, True)
 __PageInspector_EndRenderTracing(__w)
 __PageInspector_BeginRenderTracing(__w, "/Passwordstate8/passwords/templates/edit.aspx", 3990, 27, False)
__w.Write(NoApprovers.ClientID)
 __PageInspector_EndRenderTracing(__w)
 __PageInspector_BeginRenderTracing(__w, "/Passwordstate8/passwords/templates/edit.aspx", 4017, 133, True)
' The checkbox is set from the combo text alone. For example, a text of '2' checks
' MultipleApproversRequired, and exactly '1' clears it.
__w.Write(""");" & vbCrLf & "            var item = combo.get_text(); " & vbCrLf & "           " & vbCrLf & "            if (item != '1') " & vbCrLf & "                document.getElementById('")
 __PageInspector_EndRenderTracing(__w)
 __PageInspector_BeginRenderTracing(__w, "/Passwordstate8/passwords/templates/edit.aspx", 4150, 40, False)
__w.Write(MultipleApproversRequired.ClientID)
 __PageInspector_EndRenderTracing(__w)
 __PageInspector_BeginRenderTracing(__w, "/Passwordstate8/passwords/templates/edit.aspx", 4190, 79, True)
__w.Write("').checked = true;" & vbCrLf & "            else" & vbCrLf & "                document.getElementById('")
 __PageInspector_EndRenderTracing(__w)
 __PageInspector_BeginRenderTracing(__w, "/Passwordstate8/passwords/templates/edit.aspx", 4269, 40, False)
__w.Write(MultipleApproversRequired.ClientID)
 __PageInspector_EndRenderTracing(__w)
 __PageInspector_BeginRenderTracing(__w, "/Passwordstate8/passwords/templates/edit.aspx", 4309, 124, True)
__w.Write("').checked = false;" & vbCrLf & "        }" & vbCrLf & vbCrLf & "        function ResetExpiryDateClicked() {" & vbCrLf & "            value = document.getElementById('")
 __PageInspector_EndRenderTracing(__w)
 __PageInspector_BeginRenderTracing(__w, "/Passwordstate8/passwords/templates/edit.aspx", 4433, 36, False)
' ResetExpiryDateClicked enables ResetExpiryDate and fills it with '90' when ExpiryDateResetOption
' is checked. Otherwise it disables the field and sets it to '0', so a disabled field holds 0
' rather than the last typed value.
__w.Write(Me.ExpiryDateResetOption.ClientID)
 __PageInspector_EndRenderTracing(__w)
 __PageInspector_BeginRenderTracing(__w, "/Passwordstate8/passwords/templates/edit.aspx", 4469, 90, True)
__w.Write("').checked;" & vbCrLf & vbCrLf & "            if (value == true) {" & vbCrLf & "                document.getElementById('")
 __PageInspector_EndRenderTracing(__w)
 __PageInspector_BeginRenderTracing(__w, "/Passwordstate8/passwords/templates/edit.aspx", 4559, 30, False)
__w.Write(Me.ResetExpiryDate.ClientID)
 __PageInspector_EndRenderTracing(__w)
 __PageInspector_BeginRenderTracing(__w, "/Passwordstate8/passwords/templates/edit.aspx", 4589, 63, True)
__w.Write("').disabled = false;" & vbCrLf & "                document.getElementById('")
 __PageInspector_EndRenderTracing(__w)
 __PageInspector_BeginRenderTracing(__w, "/Passwordstate8/passwords/templates/edit.aspx", 4652, 30, False)
__w.Write(Me.ResetExpiryDate.ClientID)
 __PageInspector_EndRenderTracing(__w)
 __PageInspector_BeginRenderTracing(__w, "/Passwordstate8/passwords/templates/edit.aspx", 4682, 94, True)
__w.Write("').value = '90';" & vbCrLf & "            }" & vbCrLf & "            else {" & vbCrLf & "                document.getElementById('")
 __PageInspector_EndRenderTracing(__w)
 __PageInspector_BeginRenderTracing(__w, "/Passwordstate8/passwords/templates/edit.aspx", 4776, 30, False)
__w.Write(Me.ResetExpiryDate.ClientID)
 __PageInspector_EndRenderTracing(__w)
 __PageInspector_BeginRenderTracing(__w, "/Passwordstate8/passwords/templates/edit.aspx", 4806, 62, True)
__w.Write("').disabled = true;" & vbCrLf & "                document.getElementById('")
 __PageInspector_EndRenderTracing(__w)
 __PageInspector_BeginRenderTracing(__w, "/Passwordstate8/passwords/templates/edit.aspx", 4868, 30, False)
__w.Write(Me.ResetExpiryDate.ClientID)
 __PageInspector_EndRenderTracing(__w)
 __PageInspector_BeginRenderTracing(__w, "/Passwordstate8/passwords/templates/edit.aspx", 4898, 133, True)
__w.Write("').value = '0';" & vbCrLf & "            }" & vbCrLf & "        }" & vbCrLf & vbCrLf & "        function SetExpiryDateClicked() {" & vbCrLf & "            value = document.getElementById('")
 __PageInspector_EndRenderTracing(__w)
 __PageInspector_BeginRenderTracing(__w, "/Passwordstate8/passwords/templates/edit.aspx", 5031, 34, False)
' SetExpiryDateClicked follows the same pattern for SetExpiryDate: checked enables the field with
' '90', and unchecked disables it with '0'.
__w.Write(Me.SetExpiryDateOption.ClientID)
 __PageInspector_EndRenderTracing(__w)
 __PageInspector_BeginRenderTracing(__w, "/Passwordstate8/passwords/templates/edit.aspx", 5065, 90, True)
__w.Write("').checked;" & vbCrLf & vbCrLf & "            if (value == true) {" & vbCrLf & "                document.getElementById('")
 __PageInspector_EndRenderTracing(__w)
 __PageInspector_BeginRenderTracing(__w, "/Passwordstate8/passwords/templates/edit.aspx", 5155, 27, False)
__w.Write(Me.SetExpiryDate.ClientID)
 __PageInspector_EndRenderTracing(__w)
 __PageInspector_BeginRenderTracing(__w, "/Passwordstate8/passwords/templates/edit.aspx", 5182, 64, True)
__w.Write("').disabled = false;" & vbCrLf & "                 document.getElementById('")
 __PageInspector_EndRenderTracing(__w)
 __PageInspector_BeginRenderTracing(__w, "/Passwordstate8/passwords/templates/edit.aspx", 5246, 27, False)
__w.Write(Me.SetExpiryDate.ClientID)
 __PageInspector_EndRenderTracing(__w)
 __PageInspector_BeginRenderTracing(__w, "/Passwordstate8/passwords/templates/edit.aspx", 5273, 97, True)
__w.Write("').value = '90';" & vbCrLf & "             }" & vbCrLf & "             else {" & vbCrLf & "                 document.getElementById('")
 __PageInspector_EndRenderTracing(__w)
 __PageInspector_BeginRenderTracing(__w, "/Passwordstate8/passwords/templates/edit.aspx", 5370, 27, False)
__w.Write(Me.SetExpiryDate.ClientID)
 __PageInspector_EndRenderTracing(__w)
 __PageInspector_BeginRenderTracing(__w, "/Passwordstate8/passwords/templates/edit.aspx", 5397, 63, True)
__w.Write("').disabled = true;" & vbCrLf & "                 document.getElementById('")
 __PageInspector_EndRenderTracing(__w)
 __PageInspector_BeginRenderTracing(__w, "/Passwordstate8/passwords/templates/edit.aspx", 5460, 28, False)
__w.Write(Me.SetExpiryDate.ClientID)
 __PageInspector_EndRenderTracing(__w)
 __PageInspector_BeginRenderTracing(__w, "/Passwordstate8/passwords/templates/edit.aspx", 5488, 129, True)
__w.Write("').value = '0';" & vbCrLf & "             }" & vbCrLf & "        }" & vbCrLf & vbCrLf & "        function PreviewPasswordStrengthPolicy() {" & vbCrLf & "            var combo = $find(""")
 __PageInspector_EndRenderTracing(__w)
 __PageInspector_BeginRenderTracing(__w, "/Passwordstate8/passwords/templates/edit.aspx", 5617, 40, False)
' PreviewPasswordStrengthPolicy gets the PasswordStrengthComboBox client object through $find. The
' chunk that follows leads into a second lookup that uses the PasswordGeneratorComboBox id.
__w.Write(PasswordStrengthComboBox.ClientID)
 __PageInspector_EndRenderTracing(__w)
 __PageInspector_BeginRenderTracing(__w, "/Passwordstate8/passwords/templates/edit.aspx", 5657, 314, True)
Me.WriteUTF8ResourceString(__w, 2205, 314, True)
 __PageInspector_EndRenderTracing(__w)
 __PageInspector_BeginRenderTracing(__w, "/Passwordstate8/passwords/templates/edit.aspx", 5971, 41, False)
__w.Write(PasswordGeneratorComboBox.ClientID)
 __PageInspector_EndRenderTracing(__w)
 __PageInspector_BeginRenderTracing(__w, "/Passwordstate8/passwords/templates/edit.aspx", 6012, 26321, True)
' This is the largest static chunk, 26321 long. Its resource offset of 2519 is the previous offset
' plus the previous length (2205+314).
Me.WriteUTF8ResourceString(__w, 2519, 26321, True)
 __PageInspector_EndRenderTracing(__w)
 __PageInspector_BeginRenderTracing(__w, "/Passwordstate8/passwords/templates/edit.aspx", 32333, 43, False)
' Writes the session value's string form straight into the script. When the key is absent, Session
' returns Nothing and the writer emits nothing at this spot.
__w.Write(Session("NavigatedFromAdministration"))
 __PageInspector_EndRenderTracing(__w)
 __PageInspector_BeginRenderTracing(__w, "/Passwordstate8/passwords/templates/edit.aspx", 32376, 714, True)
' The last chunk starts at 28840, the previous offset plus the previous length, and ends the
' block.
Me.WriteUTF8ResourceString(__w, 28840, 714, True)
 __PageInspector_EndRenderTracing(__w)
End Sub
    ''' <summary>
    ''' Creates the head element, stores it in Head1 so page code can reach it, and attaches its
    ''' children in markup order: link, literal, title, the litHead literal, another literal, then
    ''' the RadCodeBlock. AddParsedSubObject appends each child, so swapping two calls swaps their
    ''' rendered order. Because the code block is added last, its script is written after the title
    ''' and the litHead output.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlHead1() As System.Web.UI.HtmlControls.HtmlHead
        Dim ctrl As System.Web.UI.HtmlControls.HtmlHead = New System.Web.UI.HtmlControls.HtmlHead("head")
        Me.Head1 = ctrl
        
        ctrl.ID = "Head1"
        
        Dim linkCtrl As System.Web.UI.HtmlControls.HtmlLink = Me.__BuildControl__control3
        Dim literalCtrl1 As System.Web.UI.LiteralControl
        Dim titleCtrl As System.Web.UI.HtmlControls.HtmlTitle
        Dim litHeadCtrl As System.Web.UI.WebControls.Literal
        Dim literalCtrl2 As System.Web.UI.LiteralControl
        Dim codeBlockCtrl As Telerik.Web.UI.RadCodeBlock
        ' Children are added through IParserAccessor, the same path parsed markup uses. This keeps
        ' the head's child handling the same as for controls declared in the page.
        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(linkCtrl)
        literalCtrl1 = Me.__BuildControl__control4
        __parser.AddParsedSubObject(literalCtrl1)
        titleCtrl = Me.__BuildControl__control5
        __parser.AddParsedSubObject(titleCtrl)
        litHeadCtrl = Me.__BuildControllitHead
        __parser.AddParsedSubObject(litHeadCtrl)
        literalCtrl2 = Me.__BuildControl__control6
        __parser.AddParsedSubObject(literalCtrl2)
        codeBlockCtrl = Me.__BuildControlRadCodeBlock1
        __parser.AddParsedSubObject(codeBlockCtrl)
        
        __PageInspector_SetTraceData(ctrl, Nothing, 293, 32829, False)
        
        Return ctrl
        
    End Function
    ''' <summary>
    ''' Emits a line break, the opening body tag and indentation as raw text. LiteralControl writes
    ''' its Text without encoding, so the tag reaches the browser as markup.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control7() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "<body>" & vbCrLf & "    ")
        
        __PageInspector_SetTraceData(ctrl, Nothing, 33122, 14, True)
        
        Return ctrl
        
    End Function
    ''' <summary>
    ''' Holds only a line break and indentation. Dropping it changes whitespace in the output but
    ''' not the structure of the page.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control8() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "     ")
        
        __PageInspector_SetTraceData(ctrl, Nothing, 33168, 7, True)
        
        Return ctrl
        
    End Function
    ''' <summary>
    ''' Builds the Telerik script manager and stores it in RadScriptManager1. AsyncPostBackTimeout
    ''' is measured in seconds, so 3600 lets a partial postback run for up to one hour before the
    ''' client treats it as timed out.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRadScriptManager1() As Telerik.Web.UI.RadScriptManager
        Dim ctrl As Telerik.Web.UI.RadScriptManager = New Telerik.Web.UI.RadScriptManager
        Me.RadScriptManager1 = ctrl
        
        ctrl.ID = "RadScriptManager1"
        
        ctrl.AsyncPostBackTimeout = 3600
        
        __PageInspector_SetTraceData(ctrl, Nothing, 33175, 119, False)
        
        Return ctrl
        
    End Function
    ''' <summary>
    ''' This is another whitespace-only literal that keeps the markup's indentation between sibling
    ''' controls.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control9() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "     ")
        
        __PageInspector_SetTraceData(ctrl, Nothing, 33294, 7, True)
        
        Return ctrl
        
    End Function
    ''' <summary>
    ''' Names NodeImagePanel as a control to refresh on an AJAX request. Inline render mode wraps
    ''' the refreshed content in a span rather than a div, so it can sit inside inline content
    ''' without forcing a block break.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control13() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl
        
        ctrl.ControlID = "NodeImagePanel"
        
        ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        
        Return ctrl
        
    End Function
    ''' <summary>
    ''' Adds the single NodeImagePanel entry to the collection it is given. That collection belongs
    ''' to the caller's AjaxSetting, so the panel is refreshed by that setting's initiator.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control12(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl
        
        ctrl = __BuildControl__control13
        __ctrl.Add(ctrl)
        
    End Sub
    ''' <summary>
    ''' Makes ImageComboBox an AJAX initiator whose requests refresh NodeImagePanel. Both are
    ''' matched by server ID strings, so renaming either control in the markup requires changing
    ''' these strings as well.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control11() As Telerik.Web.UI.AjaxSetting
        Dim ctrl As Telerik.Web.UI.AjaxSetting = New Telerik.Web.UI.AjaxSetting
        
        ctrl.AjaxControlID = "ImageComboBox"
        
        __BuildControl__control12(ctrl.UpdatedControls)
        
        Return ctrl
        
    End Function
    ''' <summary>
    ''' Names MainPanel as a control to refresh, also with Inline mode, so its wrapper renders as a
    ''' span.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control16() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl
        
        ctrl.ControlID = "MainPanel"
        
        ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        
        Return ctrl
        
    End Function
    ''' <summary>
    ''' Adds MainPanel to whatever collection the caller passes in. Which AJAX setting triggers the
    ''' refresh therefore depends on the caller, in the same way as the NodeImagePanel helper.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control15(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl
        
        ctrl = __BuildControl__control16
        __ctrl.Add(ctrl)
        
    End Sub
End Class
End Namespace
