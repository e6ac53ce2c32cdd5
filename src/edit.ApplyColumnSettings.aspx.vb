' Fills the template editing page's column controls from the stored column settings of the
' password list template whose ID is held in session. ApplyPasswordListTemplateColumnSettings
' queries a settings table, splits each per-column settings string on semicolons into a positional
' array, and copies the entries into checkboxes, labels, textboxes, field-type selectors and panel
' display styles. The eight standard columns take only visible, required and hide flags. The ten
' generic fields also take a title, a field type, type-specific options and an encryption flag.
' The session key must hold the template ID before the method runs, and its control changes only
' reach the browser if it runs before the page renders.
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI
Imports System.Web.UI.HtmlControls

Partial Class passwords_templates_edit
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Reads the settings for the template in Session("PasswordListTemplateID") and pushes each
    ''' semicolon-separated entry into the matching page controls; it returns nothing and only
    ''' changes control state. Flag entries reach the Checked properties through Visual Basic's
    ''' implicit string-to-Boolean conversion, so each flag must be text such as True, False or a
    ''' number; any other text raises InvalidCastException and stops the method partway, leaving
    ''' earlier controls already set.
    ''' </summary>
    Sub ApplyPasswordListTemplateColumnSettings()
        Dim dtColumnSettings As DataTable = New DataTable
        ' The query result replaces the empty table created just above. The template ID comes from
        ' session state, so the page must have stored it there before calling this method.
        dtColumnSettings = Passwordstate.PasswordListTemplate.QueryPasswordListTemplateColumnSettings(Session("PasswordListTemplateID"))

        ' One array per standard column; each holds the positional entries of that column's
        ' settings string after splitting, indexed as the comment inside the loop describes.
        Dim cSettings As String()
        Dim dSettings As String()
        Dim eSettings As String()
        Dim uSettings As String()
        Dim urlSettings As String()
        Dim aSettings As String()
        Dim pSettings As String()
        Dim pStrengthSettings As String()

        ' One array per generic field, numbered to match the GenericField1 to GenericField10
        ' controls they feed.
        Dim gSettings1 As String()
        Dim gSettings2 As String()
        Dim gSettings3 As String()
        Dim gSettings4 As String()
        Dim gSettings5 As String()
        Dim gSettings6 As String()
        Dim gSettings7 As String()
        Dim gSettings8 As String()
        Dim gSettings9 As String()
        Dim gSettings10 As String()

        ' With no rows nothing is applied, and every control keeps the state it already had from
        ' markup or view state.
        If dtColumnSettings.Rows.Count = 0 Then
        Else
            ' Every row rewrites the same set of controls, so if the query returns more than one
            ' row, the values from the last row are the ones that remain.
            For Each dr As DataRow In dtColumnSettings.Rows
                ' 0 = Visible, 1 = Required, 2 = Field Title, 3 = Field Type, 4 = PasswordStrengthID, 5 = PasswordGeneratorID, 6 = Select Values, 7 = Encrypted, 8 = Hide

                uSettings = dr("UserName_Settings").Split(";")
                ' Split works on the semicolon alone, so a title or value list that itself
                ' contains a semicolon moves every later entry one position to the right.
                dSettings = dr("Description_Settings").Split(";")
                aSettings = dr("AccountType_Settings").Split(";")
                urlSettings = dr("URL_Settings").Split(";")
                pSettings = dr("Password_Settings").Split(";")
                ' The password strength column has its own settings string with the same
                ' positional layout as the other columns.
                pStrengthSettings = dr("PasswordStrength_Settings").Split(";")
                eSettings = dr("ExpiryDate_Settings").Split(";")
                cSettings = dr("Notes_Settings").Split(";")
                ' Generic field strings use the full layout, including entries 2 to 7. For
                ' example, True;False;PIN;3;2;5;;True;False splits into nine entries: index 2 is
                ' PIN, index 3 is 3, and index 6 is empty.
                gSettings1 = dr("GenericField1_Settings").Split(";")
                gSettings2 = dr("GenericField2_Settings").Split(";")
                gSettings3 = dr("GenericField3_Settings").Split(";")
                gSettings4 = dr("GenericField4_Settings").Split(";")
                gSettings5 = dr("GenericField5_Settings").Split(";")
                gSettings6 = dr("GenericField6_Settings").Split(";")
                gSettings7 = dr("GenericField7_Settings").Split(";")
                gSettings8 = dr("GenericField8_Settings").Split(";")
                gSettings9 = dr("GenericField9_Settings").Split(";")
                gSettings10 = dr("GenericField10_Settings").Split(";")

                ' Standard columns read only entries 0, 1 and 8, but each array still needs at
                ' least nine entries, because reading index 8 from a shorter array raises
                ' IndexOutOfRangeException.
                UserNameCheckBox.Checked = uSettings(0)
                UserNameRequiredCheckBox.Checked = uSettings(1)
                UserNameHideColumnCheckBox.Checked = uSettings(8)

                ' The description column uses the same three positions as the user name column: 0
                ' for visible, 1 for required and 8 for hide.
                DescriptionCheckBox.Checked = dSettings(0)
                DescriptionRequiredCheckBox.Checked = dSettings(1)
                DescriptionHideColumnCheckBox.Checked = dSettings(8)

                AccountTypeCheckBox.Checked = aSettings(0)
                AccountTypeRequiredCheckBox.Checked = aSettings(1)
                AccountTypeHideColumnCheckBox.Checked = aSettings(8)

                URLCheckBox.Checked = urlSettings(0)
                URLRequiredCheckBox.Checked = urlSettings(1)
                URLHideColumnCheckBox.Checked = urlSettings(8)

                PasswordCheckBox.Checked = pSettings(0)
                PasswordRequiredCheckBox.Checked = pSettings(1)
                PasswordHideColumnCheckBox.Checked = pSettings(8)
                ' The strength column is set from its own array, independent of the password
                ' column's flags above, so the two can show different visible, required and hide
                ' states.
                PasswordStrengthCheckBox.Checked = pStrengthSettings(0)
                PasswordStrengthRequiredCheckBox.Checked = pStrengthSettings(1)
                PasswordStrengthHideColumnCheckBox.Checked = pStrengthSettings(8)

                ExpiryDateCheckBox.Checked = eSettings(0)
                ExpiryDateRequiredCheckBox.Checked = eSettings(1)
                ExpiryDateHideColumnCheckBox.Checked = eSettings(8)

                ' cSettings holds the Notes column, read the same way as the other standard
                ' columns.
                NotesCheckBox.Checked = cSettings(0)
                NotesRequiredCheckBox.Checked = cSettings(1)
                NotesHideColumnCheckBox.Checked = cSettings(8)

                ' Generic fields read all nine positions. With the example string above, this
                ' block ticks the visible box, leaves required and hide unticked, and ticks both
                ' encryption boxes.
                GenericField1CheckBox.Checked = gSettings1(0)
                GenericField1RequiredCheckBox.Checked = gSettings1(1)
                GenericField1HideColumnCheckBox.Checked = gSettings1(8)
                ' An empty title entry falls back to a numbered default caption. With the example
                ' string, PIN becomes both the caption and the editable title.
                If gSettings1(2) <> "" Then
                    ' A label's text is written into the page as markup, so the title is
                    ' HTML-encoded here. The textbox keeps the raw title so that it is edited and
                    ' posted back unchanged.
                    GenericField1Label.Text = HttpUtility.HtmlEncode(gSettings1(2))
                    GenericField1Textbox.Text = gSettings1(2)
                Else
                    GenericField1Label.Text = "Generic Field 1"
                    GenericField1Textbox.Text = "Generic Field 1"
                End If
                ' The selector is given the stored type code, and the same code then decides which
                ' options panel is shown below.
                GenField1FieldType.SelectedValue = gSettings1(3)

                ' All three option panels are hidden first, so a type code other than 3, 4 or 5
                ' leaves every panel hidden, and each branch below only has to reveal one.
                PasswordField1Settings.Style("display") = "none"
                SelectField1Settings.Style("display") = "none"
                RadioField1Settings.Style("display") = "none"

                ' Type 3 shows the password options and selects the stored strength policy (entry
                ' 4) and generator (entry 5). With the example string, this selects 2 and 5.
                If gSettings1(3) = "3" Then
                    ' Each branch sets all three styles itself, so its result does not depend on
                    ' the blanket reset above.
                    PasswordField1Settings.Style("display") = "block"
                    SelectField1Settings.Style("display") = "none"
                    RadioField1Settings.Style("display") = "none"

                    GenField1PasswordStrengthPolicy.SelectedValue = gSettings1(4)
                    GenField1PasswordGenerator.SelectedValue = gSettings1(5)
                End If

                ' Type 4 shows the select-list panel and loads entry 6 as raw text. The radio
                ' panel for type 5 reads the same entry, so one settings string carries only one
                ' value list.
                If gSettings1(3) = "4" Then
                    PasswordField1Settings.Style("display") = "none"
                    SelectField1Settings.Style("display") = "block"
                    RadioField1Settings.Style("display") = "none"

                    SelectField1Values.Text = gSettings1(6)
                End If
                ' The three checks are separate If statements, but they compare one value against
                ' different codes, so at most one of them runs.
                If gSettings1(3) = "5" Then
                    PasswordField1Settings.Style("display") = "none"
                    SelectField1Settings.Style("display") = "none"
                    RadioField1Settings.Style("display") = "block"

                    RadioField1Values.Text = gSettings1(6)
                End If

                ' Entry 7 drives two controls, the encryption checkbox and the separate Encrypted
                ' checkbox, and here they always receive the same value.
                GenericField1EncryptCheckBox.Checked = gSettings1(7)
                GenericField1Encrypted.Checked = gSettings1(7)


                ' Generic field 2 repeats the field 1 sequence against its own controls. Any
                ' change to the handling above has to be repeated in all ten blocks to keep the
                ' fields consistent.
                GenericField2CheckBox.Checked = gSettings2(0)
                GenericField2RequiredCheckBox.Checked = gSettings2(1)
                GenericField2HideColumnCheckBox.Checked = gSettings2(8)
                ' An entry 2 containing only spaces is not equal to the empty string, so it
                ' replaces the default caption rather than falling back to it.
                If gSettings2(2) <> "" Then
                    GenericField2Label.Text = HttpUtility.HtmlEncode(gSettings2(2))
                    GenericField2Textbox.Text = gSettings2(2)
                Else
                    GenericField2Label.Text = "Generic Field 2"
                    GenericField2Textbox.Text = "Generic Field 2"
                End If
                ' The type code is compared as text, so a stored value such as 03 would match none
                ' of the branches below and leave every panel hidden.
                GenField2FieldType.SelectedValue = gSettings2(3)

                PasswordField2Settings.Style("display") = "none"
                SelectField2Settings.Style("display") = "none"
                RadioField2Settings.Style("display") = "none"

                If gSettings2(3) = "3" Then
                    PasswordField2Settings.Style("display") = "block"
                    SelectField2Settings.Style("display") = "none"
                    RadioField2Settings.Style("display") = "none"

                    GenField2PasswordStrengthPolicy.SelectedValue = gSettings2(4)
                    GenField2PasswordGenerator.SelectedValue = gSettings2(5)
                End If

                ' With a string such as True;True;Colour;4;;;Red,Green;False;False, this branch
                ' runs, shows only the select panel and puts Red,Green into SelectField2Values.
                If gSettings2(3) = "4" Then
                    PasswordField2Settings.Style("display") = "none"
                    SelectField2Settings.Style("display") = "block"
                    RadioField2Settings.Style("display") = "none"

                    SelectField2Values.Text = gSettings2(6)
                End If
                ' Type 5 puts entry 6 into the radio values box. The select values box is not
                ' cleared, so it keeps whatever text it held before.
                If gSettings2(3) = "5" Then
                    PasswordField2Settings.Style("display") = "none"
                    SelectField2Settings.Style("display") = "none"
                    RadioField2Settings.Style("display") = "block"

                    RadioField2Values.Text = gSettings2(6)
                End If
                GenericField2EncryptCheckBox.Checked = gSettings2(7)
                GenericField2Encrypted.Checked = gSettings2(7)


                ' Generic field 3 follows the same order: flags first, then the title, type,
                ' panels, type options and encryption.
                GenericField3CheckBox.Checked = gSettings3(0)
                GenericField3RequiredCheckBox.Checked = gSettings3(1)
                GenericField3HideColumnCheckBox.Checked = gSettings3(8)
                If gSettings3(2) <> "" Then
                    GenericField3Label.Text = HttpUtility.HtmlEncode(gSettings3(2))
                    GenericField3Textbox.Text = gSettings3(2)
                Else
                    GenericField3Label.Text = "Generic Field 3"
                    GenericField3Textbox.Text = "Generic Field 3"
                End If
                GenField3FieldType.SelectedValue = gSettings3(3)

                PasswordField3Settings.Style("display") = "none"
                SelectField3Settings.Style("display") = "none"
                RadioField3Settings.Style("display") = "none"

                ' The strength policy and generator selections only change for type 3. For any
                ' other type, they keep whatever was selected before this method ran.
                If gSettings3(3) = "3" Then
                    PasswordField3Settings.Style("display") = "block"
                    SelectField3Settings.Style("display") = "none"
                    RadioField3Settings.Style("display") = "none"

                    GenField3PasswordStrengthPolicy.SelectedValue = gSettings3(4)
                    GenField3PasswordGenerator.SelectedValue = gSettings3(5)
                End If

                If gSettings3(3) = "4" Then
                    PasswordField3Settings.Style("display") = "none"
                    SelectField3Settings.Style("display") = "block"
                    RadioField3Settings.Style("display") = "none"

                    SelectField3Values.Text = gSettings3(6)
                End If
                If gSettings3(3) = "5" Then
                    PasswordField3Settings.Style("display") = "none"
                    SelectField3Settings.Style("display") = "none"
                    RadioField3Settings.Style("display") = "block"

                    RadioField3Values.Text = gSettings3(6)
                End If
                ' Encryption is applied whatever the field type, so a select or radio field can
                ' also carry a ticked encryption flag.
                GenericField3EncryptCheckBox.Checked = gSettings3(7)
                GenericField3Encrypted.Checked = gSettings3(7)


                ' Generic field 4 reads gSettings4 in the same positions as field 1.
                GenericField4CheckBox.Checked = gSettings4(0)
                GenericField4RequiredCheckBox.Checked = gSettings4(1)
                GenericField4HideColumnCheckBox.Checked = gSettings4(8)
                ' The fallback caption includes the field number, so an untitled field 4 shows
                ' Generic Field 4 in both the label and the textbox.
                If gSettings4(2) <> "" Then
                    GenericField4Label.Text = HttpUtility.HtmlEncode(gSettings4(2))
                    GenericField4Textbox.Text = gSettings4(2)
                Else
                    GenericField4Label.Text = "Generic Field 4"
                    GenericField4Textbox.Text = "Generic Field 4"
                End If
                GenField4FieldType.SelectedValue = gSettings4(3)

                PasswordField4Settings.Style("display") = "none"
                SelectField4Settings.Style("display") = "none"
                RadioField4Settings.Style("display") = "none"

                ' For example, a type entry of 3 with entries 4 and 5 both empty selects empty
                ' values in both password selectors.
                If gSettings4(3) = "3" Then
                    PasswordField4Settings.Style("display") = "block"
                    SelectField4Settings.Style("display") = "none"
                    RadioField4Settings.Style("display") = "none"

                    GenField4PasswordStrengthPolicy.SelectedValue = gSettings4(4)
                    GenField4PasswordGenerator.SelectedValue = gSettings4(5)
                End If

                If gSettings4(3) = "4" Then
                    PasswordField4Settings.Style("display") = "none"
                    SelectField4Settings.Style("display") = "block"
                    RadioField4Settings.Style("display") = "none"

                    SelectField4Values.Text = gSettings4(6)
                End If
                If gSettings4(3) = "5" Then
                    PasswordField4Settings.Style("display") = "none"
                    SelectField4Settings.Style("display") = "none"
                    RadioField4Settings.Style("display") = "block"

                    RadioField4Values.Text = gSettings4(6)
                End If
                ' Both encryption controls for field 4 receive entry 7 as well.
                GenericField4EncryptCheckBox.Checked = gSettings4(7)
                GenericField4Encrypted.Checked = gSettings4(7)


                ' Generic field 5 follows the same sequence, using gSettings5.
                GenericField5CheckBox.Checked = gSettings5(0)
                GenericField5RequiredCheckBox.Checked = gSettings5(1)
                GenericField5HideColumnCheckBox.Checked = gSettings5(8)
                If gSettings5(2) <> "" Then
                    GenericField5Label.Text = HttpUtility.HtmlEncode(gSettings5(2))
                    GenericField5Textbox.Text = gSettings5(2)
                Else
                    GenericField5Label.Text = "Generic Field 5"
                    GenericField5Textbox.Text = "Generic Field 5"
                End If
                GenField5FieldType.SelectedValue = gSettings5(3)

                PasswordField5Settings.Style("display") = "none"
                SelectField5Settings.Style("display") = "none"
                RadioField5Settings.Style("display") = "none"

                ' Only the type 3 branch touches entries 4 and 5, so those positions can stay
                ' empty for select and radio fields.
                If gSettings5(3) = "3" Then
                    PasswordField5Settings.Style("display") = "block"
                    SelectField5Settings.Style("display") = "none"
                    RadioField5Settings.Style("display") = "none"

                    GenField5PasswordStrengthPolicy.SelectedValue = gSettings5(4)
                    GenField5PasswordGenerator.SelectedValue = gSettings5(5)
                End If

                If gSettings5(3) = "4" Then
                    PasswordField5Settings.Style("display") = "none"
                    SelectField5Settings.Style("display") = "block"
                    RadioField5Settings.Style("display") = "none"

                    SelectField5Values.Text = gSettings5(6)
                End If
                ' For example, a type entry of 5 hides the password and select panels and shows
                ' only the radio panel, with its values from entry 6.
                If gSettings5(3) = "5" Then
                    PasswordField5Settings.Style("display") = "none"
                    SelectField5Settings.Style("display") = "none"
                    RadioField5Settings.Style("display") = "block"

                    RadioField5Values.Text = gSettings5(6)
                End If
                GenericField5EncryptCheckBox.Checked = gSettings5(7)
                GenericField5Encrypted.Checked = gSettings5(7)


                ' Generic field 6 follows the same sequence, using gSettings6.
                GenericField6CheckBox.Checked = gSettings6(0)
                GenericField6RequiredCheckBox.Checked = gSettings6(1)
                GenericField6HideColumnCheckBox.Checked = gSettings6(8)
                ' The textbox receives the unencoded title, while the label receives the encoded
                ' copy.
                If gSettings6(2) <> "" Then
                    GenericField6Label.Text = HttpUtility.HtmlEncode(gSettings6(2))
                    GenericField6Textbox.Text = gSettings6(2)
                Else
                    GenericField6Label.Text = "Generic Field 6"
                    GenericField6Textbox.Text = "Generic Field 6"
                End If
                GenField6FieldType.SelectedValue = gSettings6(3)

                PasswordField6Settings.Style("display") = "none"
                SelectField6Settings.Style("display") = "none"
                RadioField6Settings.Style("display") = "none"

                If gSettings6(3) = "3" Then
                    PasswordField6Settings.Style("display") = "block"
                    SelectField6Settings.Style("display") = "none"
                    RadioField6Settings.Style("display") = "none"

                    GenField6PasswordStrengthPolicy.SelectedValue = gSettings6(4)
                    GenField6PasswordGenerator.SelectedValue = gSettings6(5)
                End If

                ' Type 4 leaves the radio values box untouched, the mirror of the type 5 case, so
                ' both value boxes may hold text although only one panel is visible.
                If gSettings6(3) = "4" Then
                    PasswordField6Settings.Style("display") = "none"
                    SelectField6Settings.Style("display") = "block"
                    RadioField6Settings.Style("display") = "none"

                    SelectField6Values.Text = gSettings6(6)
                End If
                If gSettings6(3) = "5" Then
                    PasswordField6Settings.Style("display") = "none"
                    SelectField6Settings.Style("display") = "none"
                    RadioField6Settings.Style("display") = "block"

                    RadioField6Values.Text = gSettings6(6)
                End If
                GenericField6EncryptCheckBox.Checked = gSettings6(7)
                GenericField6Encrypted.Checked = gSettings6(7)


                ' Generic field 7 follows the same sequence, using gSettings7.
                GenericField7CheckBox.Checked = gSettings7(0)
                GenericField7RequiredCheckBox.Checked = gSettings7(1)
                GenericField7HideColumnCheckBox.Checked = gSettings7(8)
                If gSettings7(2) <> "" Then
                    GenericField7Label.Text = HttpUtility.HtmlEncode(gSettings7(2))
                    GenericField7Textbox.Text = gSettings7(2)
                Else
                    GenericField7Label.Text = "Generic Field 7"
                    GenericField7Textbox.Text = "Generic Field 7"
                End If
                GenField7FieldType.SelectedValue = gSettings7(3)

                PasswordField7Settings.Style("display") = "none"
                SelectField7Settings.Style("display") = "none"
                RadioField7Settings.Style("display") = "none"

                ' Password options for field 7 come from entries 4 and 5, as for the other fields.
                If gSettings7(3) = "3" Then
                    PasswordField7Settings.Style("display") = "block"
                    SelectField7Settings.Style("display") = "none"
                    RadioField7Settings.Style("display") = "none"

                    GenField7PasswordStrengthPolicy.SelectedValue = gSettings7(4)
                    GenField7PasswordGenerator.SelectedValue = gSettings7(5)
                End If

                If gSettings7(3) = "4" Then
                    PasswordField7Settings.Style("display") = "none"
                    SelectField7Settings.Style("display") = "block"
                    RadioField7Settings.Style("display") = "none"

                    SelectField7Values.Text = gSettings7(6)
                End If
                If gSettings7(3) = "5" Then
                    PasswordField7Settings.Style("display") = "none"
                    SelectField7Settings.Style("display") = "none"
                    RadioField7Settings.Style("display") = "block"

                    RadioField7Values.Text = gSettings7(6)
                End If
                GenericField7EncryptCheckBox.Checked = gSettings7(7)
                GenericField7Encrypted.Checked = gSettings7(7)


                ' Generic field 8 follows the same sequence, using gSettings8.
                GenericField8CheckBox.Checked = gSettings8(0)
                GenericField8RequiredCheckBox.Checked = gSettings8(1)
                GenericField8HideColumnCheckBox.Checked = gSettings8(8)
                If gSettings8(2) <> "" Then
                    GenericField8Label.Text = HttpUtility.HtmlEncode(gSettings8(2))
                    GenericField8Textbox.Text = gSettings8(2)
                Else
                    GenericField8Label.Text = "Generic Field 8"
                    GenericField8Textbox.Text = "Generic Field 8"
                End If
                GenField8FieldType.SelectedValue = gSettings8(3)

                PasswordField8Settings.Style("display") = "none"
                SelectField8Settings.Style("display") = "none"
                RadioField8Settings.Style("display") = "none"

                ' The display style is set inline, so the browser shows or hides each panel as it
                ' receives the page, with no further server round trip.
                If gSettings8(3) = "3" Then
                    PasswordField8Settings.Style("display") = "block"
                    SelectField8Settings.Style("display") = "none"
                    RadioField8Settings.Style("display") = "none"

                    GenField8PasswordStrengthPolicy.SelectedValue = gSettings8(4)
                    GenField8PasswordGenerator.SelectedValue = gSettings8(5)
                End If

                If gSettings8(3) = "4" Then
                    PasswordField8Settings.Style("display") = "none"
                    SelectField8Settings.Style("display") = "block"
                    RadioField8Settings.Style("display") = "none"

                    SelectField8Values.Text = gSettings8(6)
                End If
                If gSettings8(3) = "5" Then
                    PasswordField8Settings.Style("display") = "none"
                    SelectField8Settings.Style("display") = "none"
                    RadioField8Settings.Style("display") = "block"

                    RadioField8Values.Text = gSettings8(6)
                End If
                GenericField8EncryptCheckBox.Checked = gSettings8(7)
                GenericField8Encrypted.Checked = gSettings8(7)


                ' Generic field 9 follows the same sequence, using gSettings9.
                GenericField9CheckBox.Checked = gSettings9(0)
                GenericField9RequiredCheckBox.Checked = gSettings9(1)
                GenericField9HideColumnCheckBox.Checked = gSettings9(8)
                If gSettings9(2) <> "" Then
                    GenericField9Label.Text = HttpUtility.HtmlEncode(gSettings9(2))
                    GenericField9Textbox.Text = gSettings9(2)
                Else
                    GenericField9Label.Text = "Generic Field 9"
                    GenericField9Textbox.Text = "Generic Field 9"
                End If
                GenField9FieldType.SelectedValue = gSettings9(3)

                PasswordField9Settings.Style("display") = "none"
                SelectField9Settings.Style("display") = "none"
                RadioField9Settings.Style("display") = "none"

                ' For any type entry other than 3, 4 or 5, none of these branches run, and all
                ' three field 9 panels stay hidden from the reset.
                If gSettings9(3) = "3" Then
                    PasswordField9Settings.Style("display") = "block"
                    SelectField9Settings.Style("display") = "none"
                    RadioField9Settings.Style("display") = "none"

                    GenField9PasswordStrengthPolicy.SelectedValue = gSettings9(4)
                    GenField9PasswordGenerator.SelectedValue = gSettings9(5)
                End If

                If gSettings9(3) = "4" Then
                    PasswordField9Settings.Style("display") = "none"
                    SelectField9Settings.Style("display") = "block"
                    RadioField9Settings.Style("display") = "none"

                    SelectField9Values.Text = gSettings9(6)
                End If
                If gSettings9(3) = "5" Then
                    PasswordField9Settings.Style("display") = "none"
                    SelectField9Settings.Style("display") = "none"
                    RadioField9Settings.Style("display") = "block"

                    RadioField9Values.Text = gSettings9(6)
                End If
                GenericField9EncryptCheckBox.Checked = gSettings9(7)
                GenericField9Encrypted.Checked = gSettings9(7)


                ' Generic field 10 is the last block. Its array, like every other, must hold at
                ' least nine entries, or the read of index 8 below throws before any field 10
                ' control is set.
                GenericField10CheckBox.Checked = gSettings10(0)
                GenericField10RequiredCheckBox.Checked = gSettings10(1)
                GenericField10HideColumnCheckBox.Checked = gSettings10(8)
                ' An empty title gives the caption Generic Field 10. The two-digit number is
                ' written out in full rather than built from a shared pattern.
                If gSettings10(2) <> "" Then
                    GenericField10Label.Text = HttpUtility.HtmlEncode(gSettings10(2))
                    GenericField10Textbox.Text = gSettings10(2)
                Else
                    GenericField10Label.Text = "Generic Field 10"
                    GenericField10Textbox.Text = "Generic Field 10"
                End If
                ' As with the other fields, this value is set before the panel branches, so the
                ' selector shows the type even when no panel is revealed.
                GenField10FieldType.SelectedValue = gSettings10(3)

                PasswordField10Settings.Style("display") = "none"
                SelectField10Settings.Style("display") = "none"
                RadioField10Settings.Style("display") = "none"

                If gSettings10(3) = "3" Then
                    PasswordField10Settings.Style("display") = "block"
                    SelectField10Settings.Style("display") = "none"
                    RadioField10Settings.Style("display") = "none"

                    GenField10PasswordStrengthPolicy.SelectedValue = gSettings10(4)
                    GenField10PasswordGenerator.SelectedValue = gSettings10(5)
                End If

                If gSettings10(3) = "4" Then
                    PasswordField10Settings.Style("display") = "none"
                    SelectField10Settings.Style("display") = "block"
                    RadioField10Settings.Style("display") = "none"

                    SelectField10Values.Text = gSettings10(6)
                End If
                ' For type 5, RadioField10Values receives entry 6 as raw text, exactly as stored.
                If gSettings10(3) = "5" Then
                    PasswordField10Settings.Style("display") = "none"
                    SelectField10Settings.Style("display") = "none"
                    RadioField10Settings.Style("display") = "block"

                    RadioField10Values.Text = gSettings10(6)
                End If
                ' This is the last control the loop sets for a row. If there are more rows, the
                ' next pass starts again from the user name flags.
                GenericField10EncryptCheckBox.Checked = gSettings10(7)
                GenericField10Encrypted.Checked = gSettings10(7)

            Next
        End If
        ' Dispose is reached only after the loop finishes. An exception raised by a conversion or
        ' an index read above skips this call.
        dtColumnSettings.Dispose()

    End Sub

End Class
