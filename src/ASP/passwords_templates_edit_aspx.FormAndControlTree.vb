' Builds the last part of the control tree for the password template edit page: the form's closing
' markup, a run of hidden checkboxes, and the page root itself. Each builder function creates one
' control, stores it in a page field if it has one, applies the theme skin, sets its ID and
' properties, and passes it to __PageInspector_SetTraceData before returning it.
' __BuildControlform1 and __BuildControlTree call the builders in a fixed order and add each
' result to their parent, so call order is render order. FrameworkInitialize starts the whole
' build before the page lifecycle touches any of these fields.
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls

Namespace ASP
    Partial Public Class passwords_templates_edit_aspx
        Inherits Global.passwords_templates_edit

        ''' <summary>
        ''' Static markup is held as a LiteralControl, so it is rendered verbatim and takes no part
        ''' in postback handling. This one closes a div and adds line breaks between the main panel
        ''' and the hidden checkboxes that follow.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control727() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & vbCrLf & "        </div>" & vbCrLf & vbCrLf & "        ")
            ' Each literal passes True as the last trace element, while the checkboxes and the
            ' form pass False. The numbers are given as they stand and are not used anywhere else
            ' in this class.
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 169358, 30, True})
            Return literal
        End Function

        ''' <summary>
        ''' Creates a hidden checkbox and exposes it through the EnablePasswordResetScheduleOriginal
        ''' field, so handlers can read or set its Checked state. Unlike the checkboxes below it,
        ''' this one never sets Text.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlEnablePasswordResetScheduleOriginal() As CheckBox
            Dim box As New CheckBox()
            ' The field is assigned before any property is set, so the page holds the same
            ' instance that ends up in the form's child list.
            EnablePasswordResetScheduleOriginal = box
            ' The skin is applied before ID and Visible are set, so those explicit values take
            ' precedence over anything the theme supplies.
            box.ApplyStyleSheetSkin(Me)
            box.ID = "EnablePasswordResetScheduleOriginal"
            ' A control with Visible set to False is not rendered to HTML, so the browser never
            ' sees or posts it. Its Checked value lasts across postbacks only through view state.
            box.Visible = False
            Me.__PageInspector_SetTraceData(New Object() {box, Nothing, 169388, 88, False})
            Return box
        End Function

        ''' <summary>
        ''' Whitespace-only literal that separates consecutive hidden checkboxes. It is repeated
        ''' between each pair below so the rendered output keeps its line layout.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control728() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 169476, 10, True})
            Return literal
        End Function

        ''' <summary>
        ''' Hidden checkbox exposed as HD_PasswordResetEnabled. It follows the same pattern as the
        ''' others: field assignment, then skin, then ID, then an empty label, then hidden.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlHD_PasswordResetEnabled() As CheckBox
            Dim box As New CheckBox()
            HD_PasswordResetEnabled = box
            box.ApplyStyleSheetSkin(Me)
            box.ID = "HD_PasswordResetEnabled"
            ' An empty Text means the checkbox has no label. Because Visible is False, no label
            ' would be shown in any case.
            box.Text = ""
            box.Visible = False
            Me.__PageInspector_SetTraceData(New Object() {box, Nothing, 169486, 84, False})
            Return box
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control729() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 169570, 10, True})
            Return literal
        End Function

        ''' <summary>
        ''' First of ten hidden checkboxes numbered 1 to 10, each stored in its own
        ''' GenericFieldNEncrypted field. The ten builders differ only in field name, ID and trace
        ''' numbers, so any change to one should usually be made to all ten.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField1Encrypted() As CheckBox
            Dim box As New CheckBox()
            GenericField1Encrypted = box
            box.ApplyStyleSheetSkin(Me)
            box.ID = "GenericField1Encrypted"
            box.Text = ""
            box.Visible = False
            Me.__PageInspector_SetTraceData(New Object() {box, Nothing, 169580, 83, False})
            Return box
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control730() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 169663, 10, True})
            Return literal
        End Function

        ''' <summary>
        ''' Same shape as the GenericField1Encrypted builder, bound to the GenericField2Encrypted
        ''' field.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField2Encrypted() As CheckBox
            Dim box As New CheckBox()
            GenericField2Encrypted = box
            box.ApplyStyleSheetSkin(Me)
            box.ID = "GenericField2Encrypted"
            box.Text = ""
            box.Visible = False
            Me.__PageInspector_SetTraceData(New Object() {box, Nothing, 169673, 83, False})
            Return box
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control731() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 169756, 10, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField3Encrypted() As CheckBox
            Dim box As New CheckBox()
            GenericField3Encrypted = box
            box.ApplyStyleSheetSkin(Me)
            box.ID = "GenericField3Encrypted"
            box.Text = ""
            box.Visible = False
            Me.__PageInspector_SetTraceData(New Object() {box, Nothing, 169766, 83, False})
            Return box
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control732() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 169849, 10, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField4Encrypted() As CheckBox
            Dim box As New CheckBox()
            GenericField4Encrypted = box
            box.ApplyStyleSheetSkin(Me)
            box.ID = "GenericField4Encrypted"
            box.Text = ""
            box.Visible = False
            Me.__PageInspector_SetTraceData(New Object() {box, Nothing, 169859, 83, False})
            Return box
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control733() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 169942, 10, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField5Encrypted() As CheckBox
            Dim box As New CheckBox()
            GenericField5Encrypted = box
            box.ApplyStyleSheetSkin(Me)
            box.ID = "GenericField5Encrypted"
            box.Text = ""
            box.Visible = False
            Me.__PageInspector_SetTraceData(New Object() {box, Nothing, 169952, 83, False})
            Return box
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control734() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 170035, 10, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField6Encrypted() As CheckBox
            Dim box As New CheckBox()
            GenericField6Encrypted = box
            box.ApplyStyleSheetSkin(Me)
            box.ID = "GenericField6Encrypted"
            box.Text = ""
            box.Visible = False
            Me.__PageInspector_SetTraceData(New Object() {box, Nothing, 170045, 83, False})
            Return box
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control735() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 170128, 10, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField7Encrypted() As CheckBox
            Dim box As New CheckBox()
            GenericField7Encrypted = box
            box.ApplyStyleSheetSkin(Me)
            box.ID = "GenericField7Encrypted"
            box.Text = ""
            box.Visible = False
            Me.__PageInspector_SetTraceData(New Object() {box, Nothing, 170138, 83, False})
            Return box
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control736() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 170221, 10, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField8Encrypted() As CheckBox
            Dim box As New CheckBox()
            GenericField8Encrypted = box
            box.ApplyStyleSheetSkin(Me)
            box.ID = "GenericField8Encrypted"
            box.Text = ""
            box.Visible = False
            Me.__PageInspector_SetTraceData(New Object() {box, Nothing, 170231, 83, False})
            Return box
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control737() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 170314, 10, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField9Encrypted() As CheckBox
            Dim box As New CheckBox()
            GenericField9Encrypted = box
            box.ApplyStyleSheetSkin(Me)
            box.ID = "GenericField9Encrypted"
            box.Text = ""
            box.Visible = False
            Me.__PageInspector_SetTraceData(New Object() {box, Nothing, 170324, 83, False})
            Return box
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control738() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 170407, 10, True})
            Return literal
        End Function

        ''' <summary>
        ''' The tenth checkbox in the series. Its ID is one character longer than the single-digit
        ''' ones, and its trace length is 84 rather than 83 to match.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField10Encrypted() As CheckBox
            Dim box As New CheckBox()
            GenericField10Encrypted = box
            box.ApplyStyleSheetSkin(Me)
            box.ID = "GenericField10Encrypted"
            box.Text = ""
            box.Visible = False
            Me.__PageInspector_SetTraceData(New Object() {box, Nothing, 170417, 84, False})
            Return box
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control739() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 170501, 10, True})
            Return literal
        End Function

        ''' <summary>
        ''' Hidden checkbox exposed as Inbuilt. It is the last child control added to the form
        ''' before the form's closing whitespace.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlInbuilt() As CheckBox
            Dim box As New CheckBox()
            Inbuilt = box
            box.ApplyStyleSheetSkin(Me)
            box.ID = "Inbuilt"
            box.Text = ""
            box.Visible = False
            Me.__PageInspector_SetTraceData(New Object() {box, Nothing, 170511, 68, False})
            Return box
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control740() As LiteralControl
            ' Unlike the separators above, this literal starts with a space and ends with a
            ' shorter indent, because it is the final child inside the form.
            Dim literal As New LiteralControl(" " & vbCrLf & "    ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 170579, 7, True})
            Return literal
        End Function

        ''' <summary>
        ''' Builds the server-side form and fills it by calling each child builder in sequence. Each
        ''' AddParsedSubObject call adds its control as the next child, so reordering these calls
        ''' reorders the rendered HTML. Inserting a control means adding a builder call at the
        ''' matching position here.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlform1() As HtmlForm
            Dim form As New HtmlForm()
            ' Stored in form1 before its children are built, so page code can reach the form
            ' through that field once the tree is complete.
            form1 = form
            form.ID = "form1"
            ' IParserAccessor.AddParsedSubObject lets the form decide how to attach each parsed
            ' child. The form adds them to its Controls collection in call order.
            Dim parser As IParserAccessor = form
            ' The first six children (script manager, AJAX manager, main panel and their
            ' separating literals) come from builders outside this listing. Everything from
            ' __control727 onward is built in this file.
            parser.AddParsedSubObject(__BuildControl__control8())
            parser.AddParsedSubObject(__BuildControlRadScriptManager1())
            parser.AddParsedSubObject(__BuildControl__control9())
            parser.AddParsedSubObject(__BuildControlRadAjaxManager1())
            parser.AddParsedSubObject(__BuildControl__control17())
            parser.AddParsedSubObject(__BuildControlMainPanel())
            parser.AddParsedSubObject(__BuildControl__control727())
            parser.AddParsedSubObject(__BuildControlEnablePasswordResetScheduleOriginal())
            parser.AddParsedSubObject(__BuildControl__control728())
            parser.AddParsedSubObject(__BuildControlHD_PasswordResetEnabled())
            parser.AddParsedSubObject(__BuildControl__control729())
            parser.AddParsedSubObject(__BuildControlGenericField1Encrypted())
            parser.AddParsedSubObject(__BuildControl__control730())
            parser.AddParsedSubObject(__BuildControlGenericField2Encrypted())
            parser.AddParsedSubObject(__BuildControl__control731())
            parser.AddParsedSubObject(__BuildControlGenericField3Encrypted())
            parser.AddParsedSubObject(__BuildControl__control732())
            parser.AddParsedSubObject(__BuildControlGenericField4Encrypted())
            parser.AddParsedSubObject(__BuildControl__control733())
            parser.AddParsedSubObject(__BuildControlGenericField5Encrypted())
            parser.AddParsedSubObject(__BuildControl__control734())
            parser.AddParsedSubObject(__BuildControlGenericField6Encrypted())
            parser.AddParsedSubObject(__BuildControl__control735())
            parser.AddParsedSubObject(__BuildControlGenericField7Encrypted())
            parser.AddParsedSubObject(__BuildControl__control736())
            parser.AddParsedSubObject(__BuildControlGenericField8Encrypted())
            parser.AddParsedSubObject(__BuildControl__control737())
            parser.AddParsedSubObject(__BuildControlGenericField9Encrypted())
            parser.AddParsedSubObject(__BuildControl__control738())
            parser.AddParsedSubObject(__BuildControlGenericField10Encrypted())
            parser.AddParsedSubObject(__BuildControl__control739())
            parser.AddParsedSubObject(__BuildControlInbuilt())
            parser.AddParsedSubObject(__BuildControl__control740())
            ' The form's trace data is recorded only after all of its children have been added.
            Me.__PageInspector_SetTraceData(New Object() {form, Nothing, 33136, 137457, False})
            Return form
        End Function

        ''' <summary>
        ''' Closes the body and html elements. It must be the last child added to the page so that
        ''' nothing renders after the closing html tag.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control741() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 170593, 18, True})
            Return literal
        End Function

        ''' <summary>
        ''' Assembles the page root with five children in document order: leading markup, the head,
        ''' the markup between head and body, the form, and the closing tags. The page is passed in
        ''' as __ctrl, and this method is only called with Me.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As passwords_templates_edit_aspx)
            ' With Always, view state is encrypted whether or not a control asks for it. This
            ' matters here because the hidden checkboxes keep their values only in view state,
            ' which is sent to the browser as a hidden field.
            __ctrl.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
            ' Culture is set before any child control is built, so culture-dependent formatting
            ' applied while the tree is being built uses the request's culture.
            InitializeCulture()
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(__BuildControl__control2())
            parser.AddParsedSubObject(__BuildControlHead1())
            parser.AddParsedSubObject(__BuildControl__control7())
            parser.AddParsedSubObject(__BuildControlform1())
            parser.AddParsedSubObject(__BuildControl__control741())
        End Sub

        ''' <summary>
        ''' ASP.NET calls this once on each new page instance before Init. Every control field in
        ''' the class stays Nothing until __BuildControlTree runs here.
        ''' </summary>
        <DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            ' The base call must come first, because it prepares the page before any children are
            ' added to it.
            MyBase.FrameworkInitialize()
            ' Registers the shared string resource table at offset 0 before the tree is built, in
            ' case any literal relies on it while rendering.
            Me.SetStringResourcePointer(__stringResource, 0)
            __BuildControlTree(Me)
            ' Adds the file dependencies held in __fileDependencies after the tree is built. This
            ' call is separate from the control building itself.
            AddWrappedFileDependencies(__fileDependencies)
            ' Request validation is off for this page through its <location> in web.config
            ' (Mono's System.Web has no ValidateRequestMode), so posted values that contain markup
            ' reach this page's handlers without being rejected by ASP.NET's request check.
        End Sub

        ''' <summary>
        ''' Returns a fixed constant rather than computing a hash from the instance, so every
        ''' instance of this page type reports the same value.
        ''' </summary>
        <DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            Return -1359249701
        End Function

        <DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(ByVal context As HttpContext)
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
