Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls

Namespace ASP
Partial Public Class passwords_templates_edit_aspx
    Inherits Global.passwords_templates_edit

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control254() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(" " & vbCrLf & "                                                <br />" & vbCrLf & "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 77797, 107, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPreventBadPasswordUse() As CheckBox
        Dim box As CheckBox = New CheckBox()
        PreventBadPasswordUse = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "PreventBadPasswordUse"
        Me.__PageInspector_SetTraceData(New Object() {box, Nothing, 77904, 58, False})
        Return box
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control255() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(" Prevent saving of Password records if a 'Bad' password is detected&nbsp;")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 77962, 73, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlImage11() As Image
        Dim img As Image = New Image()
        Image11 = img
        img.ApplyStyleSheetSkin(Me)
        img.ID = "Image11"
        img.ImageUrl = "~/images/viewguide.png"
        img.ToolTip = "A list of Bad Passwords are maintained by the Security Administrators of Passwordstate."
        Me.__PageInspector_SetTraceData(New Object() {img, Nothing, 78035, 173, False})
        Return img
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control256() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl("  " & vbCrLf & "                                                <br />" & vbCrLf & "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 78208, 108, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlProvideAccessReason() As CheckBox
        Dim box As CheckBox = New CheckBox()
        ProvideAccessReason = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "ProvideAccessReason"
        box.Checked = False
        Me.__PageInspector_SetTraceData(New Object() {box, Nothing, 78316, 72, False})
        Return box
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control257() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(" Users must first specify a reason why they need to view, edit or copy passwords" & vbCrLf & "                                                <br />" & vbCrLf & "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 78388, 186, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPreventExpiryDateModification() As CheckBox
        Dim box As CheckBox = New CheckBox()
        PreventExpiryDateModification = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "PreventExpiryDateModification"
        box.Checked = True
        box.AutoPostBack = False
        Me.__PageInspector_SetTraceData(New Object() {box, Nothing, 78574, 102, False})
        Return box
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control258() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(" Prevent Non-Admin users from manually changing values in Expiry Date fields" & vbCrLf & "                                                <br />" & vbCrLf & "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 78676, 182, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSetExpiryDateOption() As CheckBox
        Dim box As CheckBox = New CheckBox()
        SetExpiryDateOption = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "SetExpiryDateOption"
        box.Checked = False
        box.AutoPostBack = False
        DirectCast(box, IAttributeAccessor).SetAttribute("onclick", "SetExpiryDateClicked();")
        Me.__PageInspector_SetTraceData(New Object() {box, Nothing, 78858, 127, False})
        Return box
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control259() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(" Set the Expiry Date to Current Date +  " & vbCrLf & "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 78985, 90, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSetExpiryDate() As TextBox
        Dim box As TextBox = New TextBox()
        SetExpiryDate = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "SetExpiryDate"
        box.Width = New Unit(30.0R, UnitType.Pixel)
        box.MaxLength = 255
        box.Text = "0"
        Me.__PageInspector_SetTraceData(New Object() {box, Nothing, 79075, 99, False})
        Return box
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control260() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(" Days when adding new passwords&nbsp;")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 79174, 37, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlImage4() As Image
        Dim img As Image = New Image()
        Image4 = img
        img.ApplyStyleSheetSkin(Me)
        img.ID = "Image4"
        img.ImageUrl = "~/images/viewguide.png"
        img.ToolTip = "This option is not applicable if the Password List is configured for Password Resets - the Default Password Reset Schedule is used instead in this instance."
        Me.__PageInspector_SetTraceData(New Object() {img, Nothing, 79211, 241, False})
        Return img
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control261() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                                <br />   " & vbCrLf & "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 79452, 109, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlExpiryDateResetOption() As CheckBox
        Dim box As CheckBox = New CheckBox()
        ExpiryDateResetOption = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "ExpiryDateResetOption"
        box.Checked = True
        box.AutoPostBack = False
        DirectCast(box, IAttributeAccessor).SetAttribute("onclick", "ResetExpiryDateClicked();")
        Me.__PageInspector_SetTraceData(New Object() {box, Nothing, 79561, 130, False})
        Return box
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control262() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(" Reset Expiry Date to Current Date +  " & vbCrLf & "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 79691, 88, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlResetExpiryDate() As TextBox
        Dim box As TextBox = New TextBox()
        ResetExpiryDate = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "ResetExpiryDate"
        box.Width = New Unit(30.0R, UnitType.Pixel)
        box.MaxLength = 255
        box.Text = "90"
        Me.__PageInspector_SetTraceData(New Object() {box, Nothing, 79779, 102, False})
        Return box
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control263() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(" Days when manually updating passwords" & vbCrLf & "                                                <br /> " & vbCrLf & "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 79881, 145, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAuthenticationPerSession() As CheckBox
        Dim box As CheckBox = New CheckBox()
        AuthenticationPerSession = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "AuthenticationPerSession"
        Me.__PageInspector_SetTraceData(New Object() {box, Nothing, 80026, 61, False})
        Return box
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control264() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(" Additional Authentication only required once per session&nbsp;")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 80087, 63, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlImage9() As Image
        Dim img As Image = New Image()
        Image9 = img
        img.ApplyStyleSheetSkin(Me)
        img.ID = "Image9"
        img.ImageUrl = "~/images/viewguide.png"
        img.ToolTip = "If this option is not selected, the Additional Authentication is required every time the user wishes to access the Password List. Records from this Password List will also be excluded from any search results for Password Folders or the Passwords Home page."
        Me.__PageInspector_SetTraceData(New Object() {img, Nothing, 80150, 341, False})
        Return img
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control265() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(" " & vbCrLf & "                                                <br />" & vbCrLf & "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 80491, 107, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlShowActiveDirectoryActions() As CheckBox
        Dim box As CheckBox = New CheckBox()
        ShowActiveDirectoryActions = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "ShowActiveDirectoryActions"
        Me.__PageInspector_SetTraceData(New Object() {box, Nothing, 80598, 63, False})
        Return box
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control266() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl("  Show 'Active Directory Actions' options for Active Directory accounts" & vbCrLf &
            "                                                <br /><br />" & vbCrLf &
            "                                            </fieldset>" & vbCrLf &
            "                                        </td>" & vbCrLf &
            vbCrLf &
            "                                        <td valign=""top"" style=""width:20px;"">&nbsp;</td>" & vbCrLf &
            vbCrLf &
            "                                        <td valign=""top"">" & vbCrLf &
            "                                                                                       " & vbCrLf &
            "                                            <br /><br /> " & vbCrLf &
            "                                                                                                " & vbCrLf &
            "                                            <fieldset style=""width: 450px; padding-left: 7px;"">" & vbCrLf &
            "                                                <legend>Default Password Reset Schedule</legend>" & vbCrLf &
            "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 80661, 881, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control267() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                                    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 81599, 54, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAPR_Image() As Image
        Dim img As Image = New Image()
        APR_Image = img
        img.ApplyStyleSheetSkin(Me)
        img.ID = "APR_Image"
        img.ImageUrl = "~/images/red-info-16.png"
        img.ImageAlign = ImageAlign.Baseline
        DirectCast(img, IAttributeAccessor).SetAttribute("CausesValidation", "false")
        img.Visible = False
        DirectCast(img, IAttributeAccessor).SetAttribute("style", "margin-top: -2px; padding-right: 1px;")
        Me.__PageInspector_SetTraceData(New Object() {img, Nothing, 81653, 188, False})
        Return img
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control268() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                                    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 81841, 54, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAPR_Label() As Label
        Dim lbl As Label = New Label()
        APR_Label = lbl
        lbl.ApplyStyleSheetSkin(Me)
        lbl.ID = "APR_Label"
        lbl.Visible = False
        DirectCast(lbl, IAttributeAccessor).SetAttribute("style", "font-family: 'Segoe UI',Tahoma,arial,sans-serif;font-size: 14px;")
        Me.__PageInspector_SetTraceData(New Object() {lbl, Nothing, 81895, 142, False})
        Return lbl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control269() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                                    These default settings will be applied to Password records which are configured for Resets." & vbCrLf & "                                                    <br /><br />" & vbCrLf & "                                                    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 82037, 265, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control270() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 82410, 58, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlImage20() As Image
        Dim img As Image = New Image()
        Image20 = img
        img.ApplyStyleSheetSkin(Me)
        img.ID = "Image20"
        img.ImageUrl = "~/images/red-info-16.png"
        img.ImageAlign = ImageAlign.Baseline
        DirectCast(img, IAttributeAccessor).SetAttribute("CausesValidation", "false")
        DirectCast(img, IAttributeAccessor).SetAttribute("style", "margin-top: -2px; padding-right: 1px;")
        Me.__PageInspector_SetTraceData(New Object() {img, Nothing, 82468, 170, False})
        Return img
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control271() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 82638, 58, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control272() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl("Only applicable if this Password List is enabled for Resets.")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 82807, 60, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabel9() As Label
        Dim lbl As Label = New Label()
        Label9 = lbl
        lbl.ApplyStyleSheetSkin(Me)
        lbl.ID = "Label9"
        DirectCast(lbl, IAttributeAccessor).SetAttribute("style", "font-family: 'Segoe UI',Tahoma,arial,sans-serif;font-size: 14px;")
        Dim text As LiteralControl = __BuildControl__control272()
        Dim parser As IParserAccessor = lbl
        parser.AddParsedSubObject(text)
        Me.__PageInspector_SetTraceData(New Object() {lbl, Nothing, 82696, 183, False})
        Return lbl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control273() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                                        <br /><br />" & vbCrLf & "                                                    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 82879, 124, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDefaultSheduleAlert() As HtmlGenericControl
        Dim alertDiv As HtmlGenericControl = New HtmlGenericControl("div")
        DefaultSheduleAlert = alertDiv
        alertDiv.ID = "DefaultSheduleAlert"
        alertDiv.Visible = False
        DirectCast(alertDiv, IAttributeAccessor).SetAttribute("style", "padding-bottom: 5px; padding-top: 5px;")
        Dim leadingText As LiteralControl = __BuildControl__control270()
        Dim infoImage As Image
        Dim middleText As LiteralControl
        Dim infoLabel As Label
        Dim trailingText As LiteralControl
        Dim parser As IParserAccessor = alertDiv
        parser.AddParsedSubObject(leadingText)
        infoImage = __BuildControlImage20()
        parser.AddParsedSubObject(infoImage)
        middleText = __BuildControl__control271()
        parser.AddParsedSubObject(middleText)
        infoLabel = __BuildControlLabel9()
        parser.AddParsedSubObject(infoLabel)
        trailingText = __BuildControl__control273()
        parser.AddParsedSubObject(trailingText)
        Me.__PageInspector_SetTraceData(New Object() {alertDiv, Nothing, 82302, 707, False})
        Return alertDiv
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control274() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "                                                    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 83009, 56, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlEnablePasswordResetSchedule() As CheckBox
        Dim box As CheckBox = New CheckBox()
        EnablePasswordResetSchedule = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "EnablePasswordResetSchedule"
        box.AutoPostBack = True
        DirectCast(box, IAttributeAccessor).SetAttribute("Style", "float: left;")
        Me.__PageInspector_SetTraceData(New Object() {box, Nothing, 83065, 105, False})
        Return box
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control275() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                                    <div>" & vbCrLf & "                                                        &nbsp;When Passwords expire, Auto-Generate a new one and perform any reset tasks at the time of:" & vbCrLf & "                                                        <div style=""padding-left: 27px; padding-top: 3px;"">" & vbCrLf & "                                                                       ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 83170, 395, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control277() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "00"
        item.Value = "00"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 83877, 48, False})
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control278() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "01"
        item.Value = "01"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 84006, 48, False})
        Return item
    End Function
End Class
End Namespace
