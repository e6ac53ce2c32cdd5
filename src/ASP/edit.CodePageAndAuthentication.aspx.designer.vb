Option Strict On
Option Explicit On

Imports Microsoft.VisualBasic

Namespace ASP
Partial Public Class passwords_templates_edit_aspx
    Inherits Global.passwords_templates_edit


    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCodePage() As Global.Telerik.Web.UI.RadComboBox
        Dim combo As New Global.Telerik.Web.UI.RadComboBox()
        Me.CodePage = combo
        combo.ApplyStyleSheetSkin(Me)
        combo.ID = "CodePage"
        combo.Skin = "Metro"
        combo.AutoPostBack = True
        combo.CausesValidation = False
        combo.Width = New Global.System.Web.UI.WebControls.Unit(307.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        combo.MaxHeight = New Global.System.Web.UI.WebControls.Unit(220.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control58(combo.Items)
        Me.__PageInspector_SetTraceData(New Object() {combo, Nothing, 44736, 23355, False})
        Return combo
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control203() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                    &nbsp;")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 68091, 60, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlImage8() As Global.System.Web.UI.WebControls.Image
        Dim img As New Global.System.Web.UI.WebControls.Image()
        Me.Image8 = img
        img.ApplyStyleSheetSkin(Me)
        img.ID = "Image8"
        img.ImageUrl = "~/images/viewguide.png"
        img.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.AbsMiddle
        img.ToolTip = "Select which Code Page to use when importing and exporting data"
        Me.__PageInspector_SetTraceData(New Object() {img, Nothing, 68151, 171, False})
        Return img
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control204() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                    <br /><br />" & vbCrLf & "                                                    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 68322, 120, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCodePagePanel() As Global.Telerik.Web.UI.RadAjaxPanel
        Dim panel As New Global.Telerik.Web.UI.RadAjaxPanel()
        Me.CodePagePanel = panel
        panel.ApplyStyleSheetSkin(Me)
        panel.ID = "CodePagePanel"
        panel.Width = New Global.System.Web.UI.WebControls.Unit(100.0R, Global.System.Web.UI.WebControls.UnitType.Percentage)
        panel.Height = New Global.System.Web.UI.WebControls.Unit(100.0R, Global.System.Web.UI.WebControls.UnitType.Percentage)
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(panel, Global.System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(Me.__BuildControl__control57())
        parser.AddParsedSubObject(Me.__BuildControlCodePage())
        parser.AddParsedSubObject(Me.__BuildControl__control203())
        parser.AddParsedSubObject(Me.__BuildControlImage8())
        parser.AddParsedSubObject(Me.__BuildControl__control204())
        Me.__PageInspector_SetTraceData(New Object() {panel, Nothing, 44599, 23866, False})
        Return panel
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control205() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                </tr>" & vbCrLf & "                                                <tr>" & vbCrLf & "                                                    <td valign=""top"" style=""min-height: 35px; width: 175px;"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 68465, 279, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabel8() As Global.System.Web.UI.WebControls.Label
        Dim lbl As New Global.System.Web.UI.WebControls.Label()
        Me.Label8 = lbl
        lbl.ApplyStyleSheetSkin(Me)
        lbl.ID = "Label8"
        lbl.Text = "Additional Authentication"
        Me.__PageInspector_SetTraceData(New Object() {lbl, Nothing, 68744, 83, False})
        Return lbl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control206() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl("<span class=""requiredField"">*</span>" & vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td valign=""top"" style=""min-height: 35px;"">" & vbCrLf & "                                                    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 68827, 246, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control207() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 69156, 54, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control209() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "None Required"
        item.Value = "0"
        item.Selected = True
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 69510, 74, False})
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control210() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = ""
        item.IsSeparator = True
        item.CssClass = "BaseColor"
        CType(item, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "height: 10px !important;")
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 69642, 108, False})
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control211() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Use Separate Password"
        item.Value = "1"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 69808, 66, False})
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control212() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Use Active Directory Authentication"
        item.Value = "2"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 69932, 80, False})
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control213() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Use ScramblePad Authentication"
        item.Value = "3"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 70049, 75, False})
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control214() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Use Forms Based Authentication"
        item.Value = "4"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 70161, 75, False})
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control215() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Use Google Authenticator"
        item.Value = "5"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 70294, 69, False})
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control216() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Use RSA SecurID Authentication"
        item.Value = "6"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 70421, 75, False})
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control217() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Use Email Temporary Pin Code"
        item.Value = "7"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 70554, 73, False})
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control218() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Use AuthAnvil Authentication"
        item.Value = "8"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 70685, 73, False})
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control219() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Use Duo Authentication"
        item.Value = "9"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 70816, 67, False})
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control220() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Use SafeNet Push Authentication"
        item.Value = "10"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 70941, 77, False})
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control221() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Use One-Time Password"
        item.Value = "11"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 71076, 67, False})
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control222() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Use RADIUS Authentication"
        item.Value = "12"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 71201, 71, False})
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control223() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Use YubiKey Authentication"
        item.Value = "13"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 71330, 72, False})
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control208(ByVal collection As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        collection.Add(Me.__BuildControl__control209())
        collection.Add(Me.__BuildControl__control210())
        collection.Add(Me.__BuildControl__control211())
        collection.Add(Me.__BuildControl__control212())
        collection.Add(Me.__BuildControl__control213())
        collection.Add(Me.__BuildControl__control214())
        collection.Add(Me.__BuildControl__control215())
        collection.Add(Me.__BuildControl__control216())
        collection.Add(Me.__BuildControl__control217())
        collection.Add(Me.__BuildControl__control218())
        collection.Add(Me.__BuildControl__control219())
        collection.Add(Me.__BuildControl__control220())
        collection.Add(Me.__BuildControl__control221())
        collection.Add(Me.__BuildControl__control222())
        collection.Add(Me.__BuildControl__control223())
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAuthenticationType() As Global.Telerik.Web.UI.RadComboBox
        Dim combo As New Global.Telerik.Web.UI.RadComboBox()
        Me.AuthenticationType = combo
        combo.ApplyStyleSheetSkin(Me)
        combo.ID = "AuthenticationType"
        combo.Skin = "Metro"
        combo.CausesValidation = False
        combo.Width = New Global.System.Web.UI.WebControls.Unit(307.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        combo.MaxHeight = New Global.System.Web.UI.WebControls.Unit(220.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        combo.OnClientSelectedIndexChanged = "showHideAuthPassword"
        Me.__BuildControl__control208(combo.Items)
        Me.__PageInspector_SetTraceData(New Object() {combo, Nothing, 69210, 2330, False})
        Return combo
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control224() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                    &nbsp;")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 71540, 60, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlImage7() As Global.System.Web.UI.WebControls.Image
        Dim img As New Global.System.Web.UI.WebControls.Image()
        Me.Image7 = img
        img.ApplyStyleSheetSkin(Me)
        img.ID = "Image7"
        img.ImageUrl = "~/images/viewguide.png"
        img.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.AbsMiddle
        img.ToolTip = "Choose an authentication method which must be met prior to the Password List being display on the screen. Note: When searching via Passwords Home page or Password Folders, search results for the Password List will be excluded."
        Me.__PageInspector_SetTraceData(New Object() {img, Nothing, 71600, 334, False})
        Return img
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control225() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                    <br /><br />" & vbCrLf & "                                                    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 71934, 120, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control226() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 72116, 58, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPassword() As Global.System.Web.UI.WebControls.TextBox
        Dim box As New Global.System.Web.UI.WebControls.TextBox()
        Me.Password = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "Password"
        box.Width = New Global.System.Web.UI.WebControls.Unit(300.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        box.MaxLength = 100
        box.TextMode = Global.System.Web.UI.WebControls.TextBoxMode.Password
        box.AutoCompleteType = Global.System.Web.UI.WebControls.AutoCompleteType.Disabled
        CType(box, Global.System.Web.UI.IAttributeAccessor).SetAttribute("autocomplete", "off")
        Me.__PageInspector_SetTraceData(New Object() {box, Nothing, 72174, 153, False})
        Return box
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control227() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl("<span class=""requiredField"">*</span>" & vbCrLf & "                                                         <br /><br />" & vbCrLf & "                                                    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 72327, 161, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAuthPassword() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim div As New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.AuthPassword = div
        div.ID = "AuthPassword"
        CType(div, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: block;")
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(div, Global.System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(Me.__BuildControl__control226())
        parser.AddParsedSubObject(Me.__BuildControlPassword())
        parser.AddParsedSubObject(Me.__BuildControl__control227())
        Me.__PageInspector_SetTraceData(New Object() {div, Nothing, 72054, 440, False})
        Return div
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control228() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 72494, 54, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadAjaxPanel1() As Global.Telerik.Web.UI.RadAjaxPanel
        Dim panel As New Global.Telerik.Web.UI.RadAjaxPanel()
        Me.RadAjaxPanel1 = panel
        panel.ApplyStyleSheetSkin(Me)
        panel.ID = "RadAjaxPanel1"
        panel.Width = New Global.System.Web.UI.WebControls.Unit(100.0R, Global.System.Web.UI.WebControls.UnitType.Percentage)
        panel.Height = New Global.System.Web.UI.WebControls.Unit(100.0R, Global.System.Web.UI.WebControls.UnitType.Percentage)
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(panel, Global.System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(Me.__BuildControl__control207())
        parser.AddParsedSubObject(Me.__BuildControlAuthenticationType())
        parser.AddParsedSubObject(Me.__BuildControl__control224())
        parser.AddParsedSubObject(Me.__BuildControlImage7())
        parser.AddParsedSubObject(Me.__BuildControl__control225())
        parser.AddParsedSubObject(Me.__BuildControlAuthPassword())
        parser.AddParsedSubObject(Me.__BuildControl__control228())
        Me.__PageInspector_SetTraceData(New Object() {panel, Nothing, 69073, 3498, False})
        Return panel
    End Function
End Class
End Namespace
