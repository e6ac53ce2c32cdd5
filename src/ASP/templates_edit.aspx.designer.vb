Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class passwords_templates_edit_aspx
    Inherits Global.passwords_templates_edit

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control707() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & vbCrLf & "                        <!-- End of Customize Fields Tab -->" & vbCrLf & vbCrLf & "                        <!-- Beginning of Guide Tab -->" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 165705, 153, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control708() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 165909, 34, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control710() As Telerik.Web.UI.EditorCssFile
        Dim cssFile As New Telerik.Web.UI.EditorCssFile()
        cssFile.Value = "~/App_Themes/EditorContentArea.css"
        Return cssFile
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control709(ByVal cssFiles As Telerik.Web.UI.EditorCssFileCollection)
        Dim cssFile As Telerik.Web.UI.EditorCssFile = __BuildControl__control710()
        cssFiles.Add(cssFile)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadEditor1() As Telerik.Web.UI.RadEditor
        Dim ctrl As New Telerik.Web.UI.RadEditor()
        RadEditor1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadEditor1"
        ctrl.Skin = "Metro"
        ctrl.Height = New Unit(400.0R, UnitType.Pixel)
        ctrl.AutoResizeHeight = False
        ctrl.Width = New Unit(1040.0R, UnitType.Pixel)
        ctrl.NewLineMode = CType(1, Telerik.Web.UI.EditorNewLineModes)
        ctrl.ToolsFile = "~/App_Data/RadEditorToolbarBasic.xml"
        ctrl.ToolbarMode = CType(1, Telerik.Web.UI.EditorToolbarMode)
        ctrl.EnableResize = False
        ctrl.BorderStyle = BorderStyle.None
        ctrl.StripFormattingOptions = CType(128, Telerik.Web.UI.EditorStripFormattingOptions)
        ctrl.EditModes = CType(5, Telerik.Web.UI.EditModes)
        ctrl.ContentFilters = CType(98947, Telerik.Web.UI.EditorFilters)
        __BuildControl__control709(ctrl.CssFiles)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 165943, 744, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control711() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 166687, 30, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGuidePage() As Telerik.Web.UI.RadPageView
        Dim ctrl As New Telerik.Web.UI.RadPageView()
        GuidePage = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GuidePage"
        Dim literal1 As LiteralControl = __BuildControl__control708()
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(literal1)
        Dim editor As Telerik.Web.UI.RadEditor = __BuildControlRadEditor1()
        parser.AddParsedSubObject(editor)
        Dim literal2 As LiteralControl = __BuildControl__control711()
        parser.AddParsedSubObject(literal2)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 165858, 881, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control712() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & vbCrLf & "                        <!-- End of Guide Tab -->" & vbCrLf & "                        " & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 166739, 105, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadMultiPage1() As Telerik.Web.UI.RadMultiPage
        Dim ctrl As New Telerik.Web.UI.RadMultiPage()
        RadMultiPage1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadMultiPage1"
        ctrl.SelectedIndex = 0
        ctrl.CssClass = "multiPage"
        Dim literal1 As LiteralControl = __BuildControl__control29()
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(literal1)
        Dim detailsPage As Telerik.Web.UI.RadPageView = __BuildControlPasswordListDetailsPage()
        parser.AddParsedSubObject(detailsPage)
        Dim literal2 As LiteralControl = __BuildControl__control366()
        parser.AddParsedSubObject(literal2)
        Dim fieldsPage As Telerik.Web.UI.RadPageView = __BuildControlCustomizeFieldsPage()
        parser.AddParsedSubObject(fieldsPage)
        Dim literal3 As LiteralControl = __BuildControl__control707()
        parser.AddParsedSubObject(literal3)
        Dim guide As Telerik.Web.UI.RadPageView = __BuildControlGuidePage()
        parser.AddParsedSubObject(guide)
        Dim literal4 As LiteralControl = __BuildControl__control712()
        parser.AddParsedSubObject(literal4)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 36089, 130778, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control713() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                </td></tr>" & vbCrLf & "                <tr><td align=""right"">" & vbCrLf & "                    <div style=""margin-top: 6px;"">" & vbCrLf & "                    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 166867, 142, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control714() As LiteralControl
        Dim ctrl As New LiteralControl("Save")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 167075, 4, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSaveButton() As LinkButton
        Dim ctrl As New LinkButton()
        SaveButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SaveButton"
        ctrl.CssClass = "stLink2"
        Dim literal As LiteralControl = __BuildControl__control714()
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(literal)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 167009, 87, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control715() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 167096, 22, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control716() As LiteralControl
        Dim ctrl As New LiteralControl("Save & Close")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 167229, 12, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSaveCloseButton() As LinkButton
        Dim ctrl As New LinkButton()
        SaveCloseButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SaveCloseButton"
        ctrl.CssClass = "stLink2"
        ctrl.OnClientClick = "return checkPageValid()"
        Dim literal As LiteralControl = __BuildControl__control716()
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(literal)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 167118, 140, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control717() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 167258, 22, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control718() As LiteralControl
        Dim ctrl As New LiteralControl("Cancel")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 167373, 6, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCancelButton() As LinkButton
        Dim ctrl As New LinkButton()
        CancelButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "CancelButton"
        ctrl.CssClass = "stLink2"
        ctrl.CausesValidation = False
        Dim literal As LiteralControl = __BuildControl__control718()
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(literal)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 167280, 116, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control719() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                    </div>" & vbCrLf & "                </td></tr>" & vbCrLf & "                </table>" & vbCrLf & vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 167396, 94, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator1() As RequiredFieldValidator
        Dim ctrl As New RequiredFieldValidator()
        RequiredFieldValidator1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RequiredFieldValidator1"
        ctrl.ControlToValidate = "PasswordList"
        ctrl.Display = ValidatorDisplay.None
        ctrl.ErrorMessage = "Password List is a required field"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 167490, 198, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control720() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 167688, 10, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator3() As RequiredFieldValidator
        Dim ctrl As New RequiredFieldValidator()
        RequiredFieldValidator3 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RequiredFieldValidator3"
        ctrl.ControlToValidate = "Password"
        ctrl.Display = ValidatorDisplay.None
        ctrl.Enabled = False
        ctrl.ErrorMessage = "Password is a required field"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 167698, 205, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control721() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 167903, 10, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator1() As RegularExpressionValidator
        Dim ctrl As New RegularExpressionValidator()
        RegularExpressionValidator1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RegularExpressionValidator1"
        ctrl.ControlToValidate = "PreventPasswordReuse"
        ctrl.Display = ValidatorDisplay.None
        ctrl.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        ctrl.ErrorMessage = "Please enter a positive integer value for the Prevent Password Reuse field"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 167913, 304, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control722() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 168217, 10, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator2() As RegularExpressionValidator
        Dim ctrl As New RegularExpressionValidator()
        RegularExpressionValidator2 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RegularExpressionValidator2"
        ctrl.ControlToValidate = "ResetExpiryDate"
        ctrl.Display = ValidatorDisplay.None
        ctrl.ValidationExpression = "^[+]?[0-9]\d*\.?[0]*$"
        ctrl.ErrorMessage = "Please enter a positive integer value for the Reset Expiry Date field"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 168227, 294, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control723() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 168521, 10, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator4() As RegularExpressionValidator
        Dim ctrl As New RegularExpressionValidator()
        RegularExpressionValidator4 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RegularExpressionValidator4"
        ctrl.ControlToValidate = "SetExpiryDate"
        ctrl.Display = ValidatorDisplay.None
        ctrl.ValidationExpression = "^[+]?[0-9]\d*\.?[0]*$"
        ctrl.ErrorMessage = "Please enter a positive integer value for the Set the Expiry Date field"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 168531, 294, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control724() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 168825, 10, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator3() As RegularExpressionValidator
        Dim ctrl As New RegularExpressionValidator()
        RegularExpressionValidator3 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RegularExpressionValidator3"
        ctrl.ControlToValidate = "AddDaysToExpiryDate"
        ctrl.Display = ValidatorDisplay.None
        ctrl.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        ctrl.ErrorMessage = "Please enter a positive integer value for the Add Days to Expiry Date field - for the Reset Schedule"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 168835, 329, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control725() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 169164, 10, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlValidationSummary1() As ValidationSummary
        Dim ctrl As New ValidationSummary()
        ValidationSummary1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ValidationSummary1"
        ctrl.Height = New Unit(67.0R, UnitType.Pixel)
        ctrl.ShowMessageBox = True
        ctrl.ShowSummary = False
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 169174, 120, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control726() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "        </div>" & vbCrLf & "        </div>" & vbCrLf & "       ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 169294, 41, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlMainPanel() As Telerik.Web.UI.RadAjaxPanel
        Dim ctrl As New Telerik.Web.UI.RadAjaxPanel()
        MainPanel = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "MainPanel"
        ctrl.Width = New Unit(100.0R, UnitType.Percentage)
        ctrl.Height = New Unit(100.0R, UnitType.Percentage)
        ctrl.CssClass = "mainPanel"
        Dim literalStart As LiteralControl = __BuildControl__control18()
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(literalStart)
        Dim image As System.Web.UI.WebControls.Image = __BuildControlImage2()
        parser.AddParsedSubObject(image)
        Dim literalAfterImage As LiteralControl = __BuildControl__control19()
        parser.AddParsedSubObject(literalAfterImage)
        Dim noPermissionsControl As System.Web.UI.HtmlControls.HtmlGenericControl = __BuildControlNoPermissions()
        parser.AddParsedSubObject(noPermissionsControl)
        Dim literalBeforeTabs As LiteralControl = __BuildControl__control23()
        parser.AddParsedSubObject(literalBeforeTabs)
        Dim tabStrip As Telerik.Web.UI.RadTabStrip = __BuildControlRadTabStrip1()
        parser.AddParsedSubObject(tabStrip)
        Dim literalAfterTabs As LiteralControl = __BuildControl__control28()
        parser.AddParsedSubObject(literalAfterTabs)
        Dim multiPage As Telerik.Web.UI.RadMultiPage = __BuildControlRadMultiPage1()
        parser.AddParsedSubObject(multiPage)
        Dim literalAfterPages As LiteralControl = __BuildControl__control713()
        parser.AddParsedSubObject(literalAfterPages)
        Dim saveLink As LinkButton = __BuildControlSaveButton()
        parser.AddParsedSubObject(saveLink)
        Dim literalAfterSave As LiteralControl = __BuildControl__control715()
        parser.AddParsedSubObject(literalAfterSave)
        Dim saveCloseLink As LinkButton = __BuildControlSaveCloseButton()
        parser.AddParsedSubObject(saveCloseLink)
        Dim literalAfterSaveClose As LiteralControl = __BuildControl__control717()
        parser.AddParsedSubObject(literalAfterSaveClose)
        Dim cancelLink As LinkButton = __BuildControlCancelButton()
        parser.AddParsedSubObject(cancelLink)
        Dim literalAfterCancel As LiteralControl = __BuildControl__control719()
        parser.AddParsedSubObject(literalAfterCancel)
        Dim requiredValidator1 As RequiredFieldValidator = __BuildControlRequiredFieldValidator1()
        parser.AddParsedSubObject(requiredValidator1)
        Dim literal720 As LiteralControl = __BuildControl__control720()
        parser.AddParsedSubObject(literal720)
        Dim requiredValidator3 As RequiredFieldValidator = __BuildControlRequiredFieldValidator3()
        parser.AddParsedSubObject(requiredValidator3)
        Dim literal721 As LiteralControl = __BuildControl__control721()
        parser.AddParsedSubObject(literal721)
        Dim regexValidator1 As RegularExpressionValidator = __BuildControlRegularExpressionValidator1()
        parser.AddParsedSubObject(regexValidator1)
        Dim literal722 As LiteralControl = __BuildControl__control722()
        parser.AddParsedSubObject(literal722)
        Dim regexValidator2 As RegularExpressionValidator = __BuildControlRegularExpressionValidator2()
        parser.AddParsedSubObject(regexValidator2)
        Dim literal723 As LiteralControl = __BuildControl__control723()
        parser.AddParsedSubObject(literal723)
        Dim regexValidator4 As RegularExpressionValidator = __BuildControlRegularExpressionValidator4()
        parser.AddParsedSubObject(regexValidator4)
        Dim literal724 As LiteralControl = __BuildControl__control724()
        parser.AddParsedSubObject(literal724)
        Dim regexValidator3 As RegularExpressionValidator = __BuildControlRegularExpressionValidator3()
        parser.AddParsedSubObject(regexValidator3)
        Dim literal725 As LiteralControl = __BuildControl__control725()
        parser.AddParsedSubObject(literal725)
        Dim summary As ValidationSummary = __BuildControlValidationSummary1()
        parser.AddParsedSubObject(summary)
        Dim literalEnd As LiteralControl = __BuildControl__control726()
        parser.AddParsedSubObject(literalEnd)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 34064, 135294, False})
        Return ctrl
    End Function
End Class
End Namespace
