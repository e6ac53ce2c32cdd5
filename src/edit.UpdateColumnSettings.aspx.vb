Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI
Imports Passwordstate

Partial Class passwords_templates_edit
    Inherits System.Web.UI.Page



#Region "Private Methods"
    ''' <summary>
    ''' Builds one semicolon-separated settings string for each column from the page controls, then
    ''' saves them all for the template held in session. Every string has nine positions: shown,
    ''' required, label, field type, strength policy, generator, options, encrypt, hidden. The eight
    ''' standard columns fill only shown, required and hidden, while the ten generic fields fill all
    ''' nine. The values carry no names, so each one is known only by its position. Adding or
    ''' dropping a separator in any string shifts every value after it. The strings are passed on in
    ''' a fixed order: the standard columns first, then generic fields 1 to 10.
    ''' </summary>
    Public Sub UpdatePasswordListTemplateColumnSettings()
        ' The session value is converted to Integer implicitly. If it is missing it becomes 0. A
        ' value that is not numeric throws an InvalidCastException here, before anything is saved.
        Dim PasswordListTemplateID As Integer = Session("PasswordListTemplateID")
        Dim UserNameString As String
        Dim DescriptionString As String
        Dim AccountTypeString As String
        Dim URLString As String
        Dim PasswordString As String
        Dim PasswordStrengthString As String
        Dim ExpiryDateString As String
        Dim NotesString As String
        Dim GenericField1String As String
        Dim GenericField2String As String
        Dim GenericField3String As String
        Dim GenericField4String As String
        Dim GenericField5String As String
        Dim GenericField6String As String
        Dim GenericField7String As String
        Dim GenericField8String As String
        Dim GenericField9String As String
        Dim GenericField10String As String

        ' Reused for every generic field and reassigned from that field's text box each time, so
        ' no label carries over from one field to the next.
        Dim GenericFieldLabel As String = ""

        Dim selectarray() As String
        Dim arraystuff As String
        Dim selectfieldoptions As String

        Dim selectarray2() As String
        Dim arraystuff2 As String
        Dim selectfieldoptions2 As String

        Dim selectarray3() As String
        Dim arraystuff3 As String
        Dim selectfieldoptions3 As String

        Dim selectarray4() As String
        Dim arraystuff4 As String
        Dim selectfieldoptions4 As String

        Dim selectarray5() As String
        Dim arraystuff5 As String
        Dim selectfieldoptions5 As String

        Dim selectarray6() As String
        Dim arraystuff6 As String
        Dim selectfieldoptions6 As String

        Dim selectarray7() As String
        Dim arraystuff7 As String
        Dim selectfieldoptions7 As String

        Dim selectarray8() As String
        Dim arraystuff8 As String
        Dim selectfieldoptions8 As String

        Dim selectarray9() As String
        Dim arraystuff9 As String
        Dim selectfieldoptions9 As String

        Dim selectarray10() As String
        Dim arraystuff10 As String
        Dim selectfieldoptions10 As String


        ' Booleans concatenate as "True" or "False". The seven semicolons between required and
        ' hidden leave positions 2 to 7 empty, so hidden lands at position 8, the same place as in
        ' the generic-field strings. For example, shown and required ticked with hidden unticked
        ' gives "True;True;;;;;;;False".
        UserNameString = UserNameCheckBox.Checked & ";" & UserNameRequiredCheckBox.Checked & ";;;;;;;" & UserNameHideColumnCheckBox.Checked
        DescriptionString = DescriptionCheckBox.Checked & ";" & DescriptionRequiredCheckBox.Checked & ";;;;;;;" & DescriptionHideColumnCheckBox.Checked
        AccountTypeString = AccountTypeCheckBox.Checked & ";" & AccountTypeRequiredCheckBox.Checked & ";;;;;;;" & AccountTypeHideColumnCheckBox.Checked
        URLString = URLCheckBox.Checked & ";" & URLRequiredCheckBox.Checked & ";;;;;;;" & URLHideColumnCheckBox.Checked
        PasswordString = PasswordCheckBox.Checked & ";" & PasswordRequiredCheckBox.Checked & ";;;;;;;" & PasswordHideColumnCheckBox.Checked
        PasswordStrengthString = PasswordStrengthCheckBox.Checked & ";" & PasswordStrengthRequiredCheckBox.Checked & ";;;;;;;" & PasswordStrengthHideColumnCheckBox.Checked
        ExpiryDateString = ExpiryDateCheckBox.Checked & ";" & ExpiryDateRequiredCheckBox.Checked & ";;;;;;;" & ExpiryDateHideColumnCheckBox.Checked
        NotesString = NotesCheckBox.Checked & ";" & NotesRequiredCheckBox.Checked & ";;;;;;;" & NotesHideColumnCheckBox.Checked


        ' The default caption is stored as an empty label, so an untouched text box saves no
        ' custom name. The match is exact, and any other text is saved as typed.
        GenericFieldLabel = GenericField1Textbox.Text
        If GenericFieldLabel = "Generic Field 1" Then
            GenericFieldLabel = ""
        End If
        ' Ends with a semicolon so any options go straight into position 6. When no options are
        ' added, that position stays empty and the string still has nine values.
        GenericField1String = GenericField1CheckBox.Checked & ";" & GenericField1RequiredCheckBox.Checked & ";" & GenericFieldLabel & ";" & GenField1FieldType.SelectedValue & ";" & GenField1PasswordStrengthPolicy.SelectedValue & ";" & GenField1PasswordGenerator.SelectedValue & ";"
        ' Options come from the select-box text box for type "4" and from the radio text box for
        ' type "5". SelectedValue holds a single value, so at most one of the two branches appends
        ' options. For every other type, both text boxes are ignored.
        If GenField1FieldType.SelectedValue = "4" Then
            ' Select Box and a value has been entered - we need to see if the value contains multiple values for the dropdown
            If SelectField1Values.Text <> "" Then
                ' Each comma-separated entry is trimmed of surrounding spaces and rejoined with
                ' commas. For example, " Red , Green,Blue " becomes "Red,Green,Blue".
                selectarray = SelectField1Values.Text.Split(",")
                arraystuff = ""
                For Each stuff In selectarray
                    arraystuff = arraystuff + stuff.Trim + ","
                Next
                ' TrimEnd removes every trailing comma, not just the one the loop adds. Empty
                ' entries at the end therefore disappear, while empty entries in the middle stay.
                ' For example, "a, ,b,," gives "a,,b". Text made only of commas and spaces, such
                ' as " , ", gives an empty option list.
                selectfieldoptions = arraystuff.TrimEnd(",")
                GenericField1String = GenericField1String + selectfieldoptions
            End If
        End If
        ' Uses the same trimming and joining as the select-box branch, so both kinds of option
        ' list are stored in the same comma-separated form at position 6.
        If GenField1FieldType.SelectedValue = "5" Then
            ' Radio Button and a value has been entered - we need to see if the value contains multiple values for the radio buttons
            If RadioField1Values.Text <> "" Then
                selectarray = RadioField1Values.Text.Split(",")
                arraystuff = ""
                For Each stuff In selectarray
                    arraystuff = arraystuff + stuff.Trim + ","
                Next
                selectfieldoptions = arraystuff.TrimEnd(",")
                GenericField1String = GenericField1String + selectfieldoptions
            End If
        End If

        ' Appended after the options so that encrypt and hidden stay at positions 7 and 8 whether
        ' or not options were added. For a select box with options North and South, neither
        ' encrypted nor hidden, positions 6 to 8 read "North,South;False;False".
        GenericField1String = GenericField1String & ";" & GenericField1EncryptCheckBox.Checked & ";" & GenericField1HideColumnCheckBox.Checked

        ' Fields 2 to 10 repeat the steps of field 1, each with its own controls, variables and
        ' default caption. A change to the layout has to be made in all ten blocks and in the
        ' standard-column lines as well.
        GenericFieldLabel = GenericField2Textbox.Text
        If GenericFieldLabel = "Generic Field 2" Then
            GenericFieldLabel = ""
        End If
        GenericField2String = GenericField2CheckBox.Checked & ";" & GenericField2RequiredCheckBox.Checked & ";" & GenericFieldLabel & ";" & GenField2FieldType.SelectedValue & ";" & GenField2PasswordStrengthPolicy.SelectedValue & ";" & GenField2PasswordGenerator.SelectedValue & ";"
        If GenField2FieldType.SelectedValue = "4" Then
            ' Select Box and a value has been entered - we need to see if the value contains multiple values for the dropdown
            If SelectField2Values.Text <> "" Then
                selectarray2 = SelectField2Values.Text.Split(",")
                arraystuff2 = ""
                For Each stuff In selectarray2
                    arraystuff2 = arraystuff2 + stuff.Trim + ","
                Next
                selectfieldoptions2 = arraystuff2.TrimEnd(",")
                GenericField2String = GenericField2String + selectfieldoptions2
            End If
        End If
        If GenField2FieldType.SelectedValue = "5" Then
            ' Radio Button and a value has been entered - we need to see if the value contains multiple values for the radio buttons
            If RadioField2Values.Text <> "" Then
                selectarray2 = RadioField2Values.Text.Split(",")
                arraystuff2 = ""
                For Each stuff In selectarray2
                    arraystuff2 = arraystuff2 + stuff.Trim + ","
                Next
                selectfieldoptions2 = arraystuff2.TrimEnd(",")
                GenericField2String = GenericField2String + selectfieldoptions2
            End If
        End If

        GenericField2String = GenericField2String & ";" & GenericField2EncryptCheckBox.Checked & ";" & GenericField2HideColumnCheckBox.Checked

        GenericFieldLabel = GenericField3Textbox.Text
        If GenericFieldLabel = "Generic Field 3" Then
            GenericFieldLabel = ""
        End If
        GenericField3String = GenericField3CheckBox.Checked & ";" & GenericField3RequiredCheckBox.Checked & ";" & GenericFieldLabel & ";" & GenField3FieldType.SelectedValue & ";" & GenField3PasswordStrengthPolicy.SelectedValue & ";" & GenField3PasswordGenerator.SelectedValue & ";"
        If GenField3FieldType.SelectedValue = "4" Then
            ' Select Box and a value has been entered - we need to see if the value contains multiple values for the dropdown
            If SelectField3Values.Text <> "" Then
                selectarray3 = SelectField3Values.Text.Split(",")
                arraystuff3 = ""
                For Each stuff In selectarray3
                    arraystuff3 = arraystuff3 + stuff.Trim + ","
                Next
                selectfieldoptions3 = arraystuff3.TrimEnd(",")
                GenericField3String = GenericField3String + selectfieldoptions3
            End If
        End If
        If GenField3FieldType.SelectedValue = "5" Then
            ' Radio Button and a value has been entered - we need to see if the value contains multiple values for the radio buttons
            If RadioField3Values.Text <> "" Then
                selectarray3 = RadioField3Values.Text.Split(",")
                arraystuff3 = ""
                For Each stuff In selectarray3
                    arraystuff3 = arraystuff3 + stuff.Trim + ","
                Next
                selectfieldoptions3 = arraystuff3.TrimEnd(",")
                GenericField3String = GenericField3String + selectfieldoptions3
            End If
        End If

        GenericField3String = GenericField3String & ";" & GenericField3EncryptCheckBox.Checked & ";" & GenericField3HideColumnCheckBox.Checked

        GenericFieldLabel = GenericField4Textbox.Text
        If GenericFieldLabel = "Generic Field 4" Then
            GenericFieldLabel = ""
        End If
        GenericField4String = GenericField4CheckBox.Checked & ";" & GenericField4RequiredCheckBox.Checked & ";" & GenericFieldLabel & ";" & GenField4FieldType.SelectedValue & ";" & GenField4PasswordStrengthPolicy.SelectedValue & ";" & GenField4PasswordGenerator.SelectedValue & ";"
        If GenField4FieldType.SelectedValue = "4" Then
            ' Select Box and a value has been entered - we need to see if the value contains multiple values for the dropdown
            If SelectField4Values.Text <> "" Then
                selectarray4 = SelectField4Values.Text.Split(",")
                arraystuff4 = ""
                For Each stuff In selectarray4
                    arraystuff4 = arraystuff4 + stuff.Trim + ","
                Next
                selectfieldoptions4 = arraystuff4.TrimEnd(",")
                GenericField4String = GenericField4String + selectfieldoptions4
            End If
        End If
        If GenField4FieldType.SelectedValue = "5" Then
            ' Radio Button and a value has been entered - we need to see if the value contains multiple values for the radio buttons
            If RadioField4Values.Text <> "" Then
                selectarray4 = RadioField4Values.Text.Split(",")
                arraystuff4 = ""
                For Each stuff In selectarray4
                    arraystuff4 = arraystuff4 + stuff.Trim + ","
                Next
                selectfieldoptions4 = arraystuff4.TrimEnd(",")
                GenericField4String = GenericField4String + selectfieldoptions4
            End If
        End If

        GenericField4String = GenericField4String & ";" & GenericField4EncryptCheckBox.Checked & ";" & GenericField4HideColumnCheckBox.Checked

        GenericFieldLabel = GenericField5Textbox.Text
        If GenericFieldLabel = "Generic Field 5" Then
            GenericFieldLabel = ""
        End If
        GenericField5String = GenericField5CheckBox.Checked & ";" & GenericField5RequiredCheckBox.Checked & ";" & GenericFieldLabel & ";" & GenField5FieldType.SelectedValue & ";" & GenField5PasswordStrengthPolicy.SelectedValue & ";" & GenField5PasswordGenerator.SelectedValue & ";"
        If GenField5FieldType.SelectedValue = "4" Then
            ' Select Box and a value has been entered - we need to see if the value contains multiple values for the dropdown
            If SelectField5Values.Text <> "" Then
                selectarray5 = SelectField5Values.Text.Split(",")
                arraystuff5 = ""
                For Each stuff In selectarray5
                    arraystuff5 = arraystuff5 + stuff.Trim + ","
                Next
                selectfieldoptions5 = arraystuff5.TrimEnd(",")
                GenericField5String = GenericField5String + selectfieldoptions5
            End If
        End If
        If GenField5FieldType.SelectedValue = "5" Then
            ' Radio Button and a value has been entered - we need to see if the value contains multiple values for the radio buttons
            If RadioField5Values.Text <> "" Then
                selectarray5 = RadioField5Values.Text.Split(",")
                arraystuff5 = ""
                For Each stuff In selectarray5
                    arraystuff5 = arraystuff5 + stuff.Trim + ","
                Next
                selectfieldoptions5 = arraystuff5.TrimEnd(",")
                GenericField5String = GenericField5String + selectfieldoptions5
            End If
        End If

        GenericField5String = GenericField5String & ";" & GenericField5EncryptCheckBox.Checked & ";" & GenericField5HideColumnCheckBox.Checked

        GenericFieldLabel = GenericField6Textbox.Text
        If GenericFieldLabel = "Generic Field 6" Then
            GenericFieldLabel = ""
        End If
        GenericField6String = GenericField6CheckBox.Checked & ";" & GenericField6RequiredCheckBox.Checked & ";" & GenericFieldLabel & ";" & GenField6FieldType.SelectedValue & ";" & GenField6PasswordStrengthPolicy.SelectedValue & ";" & GenField6PasswordGenerator.SelectedValue & ";"
        If GenField6FieldType.SelectedValue = "4" Then
            ' Select Box and a value has been entered - we need to see if the value contains multiple values for the dropdown
            If SelectField6Values.Text <> "" Then
                selectarray6 = SelectField6Values.Text.Split(",")
                arraystuff6 = ""
                For Each stuff In selectarray6
                    arraystuff6 = arraystuff6 + stuff.Trim + ","
                Next
                selectfieldoptions6 = arraystuff6.TrimEnd(",")
                GenericField6String = GenericField6String + selectfieldoptions6
            End If
        End If
        If GenField6FieldType.SelectedValue = "5" Then
            ' Radio Button and a value has been entered - we need to see if the value contains multiple values for the radio buttons
            If RadioField6Values.Text <> "" Then
                selectarray6 = RadioField6Values.Text.Split(",")
                arraystuff6 = ""
                For Each stuff In selectarray6
                    arraystuff6 = arraystuff6 + stuff.Trim + ","
                Next
                selectfieldoptions6 = arraystuff6.TrimEnd(",")
                GenericField6String = GenericField6String + selectfieldoptions6
            End If
        End If

        GenericField6String = GenericField6String & ";" & GenericField6EncryptCheckBox.Checked & ";" & GenericField6HideColumnCheckBox.Checked


        GenericFieldLabel = GenericField7Textbox.Text
        If GenericFieldLabel = "Generic Field 7" Then
            GenericFieldLabel = ""
        End If
        GenericField7String = GenericField7CheckBox.Checked & ";" & GenericField7RequiredCheckBox.Checked & ";" & GenericFieldLabel & ";" & GenField7FieldType.SelectedValue & ";" & GenField7PasswordStrengthPolicy.SelectedValue & ";" & GenField7PasswordGenerator.SelectedValue & ";"
        If GenField7FieldType.SelectedValue = "4" Then
            ' Select Box and a value has been entered - we need to see if the value contains multiple values for the dropdown
            If SelectField7Values.Text <> "" Then
                selectarray7 = SelectField7Values.Text.Split(",")
                arraystuff7 = ""
                For Each stuff In selectarray7
                    arraystuff7 = arraystuff7 + stuff.Trim + ","
                Next
                selectfieldoptions7 = arraystuff7.TrimEnd(",")
                GenericField7String = GenericField7String + selectfieldoptions7
            End If
        End If
        If GenField7FieldType.SelectedValue = "5" Then
            ' Radio Button and a value has been entered - we need to see if the value contains multiple values for the radio buttons
            If RadioField7Values.Text <> "" Then
                selectarray7 = RadioField7Values.Text.Split(",")
                arraystuff7 = ""
                For Each stuff In selectarray7
                    arraystuff7 = arraystuff7 + stuff.Trim + ","
                Next
                selectfieldoptions7 = arraystuff7.TrimEnd(",")
                GenericField7String = GenericField7String + selectfieldoptions7
            End If
        End If

        GenericField7String = GenericField7String & ";" & GenericField7EncryptCheckBox.Checked & ";" & GenericField7HideColumnCheckBox.Checked

        GenericFieldLabel = GenericField8Textbox.Text
        If GenericFieldLabel = "Generic Field 8" Then
            GenericFieldLabel = ""
        End If
        GenericField8String = GenericField8CheckBox.Checked & ";" & GenericField8RequiredCheckBox.Checked & ";" & GenericFieldLabel & ";" & GenField8FieldType.SelectedValue & ";" & GenField8PasswordStrengthPolicy.SelectedValue & ";" & GenField8PasswordGenerator.SelectedValue & ";"
        If GenField8FieldType.SelectedValue = "4" Then
            ' Select Box and a value has been entered - we need to see if the value contains multiple values for the dropdown
            If SelectField8Values.Text <> "" Then
                selectarray8 = SelectField8Values.Text.Split(",")
                arraystuff8 = ""
                For Each stuff In selectarray8
                    arraystuff8 = arraystuff8 + stuff.Trim + ","
                Next
                selectfieldoptions8 = arraystuff8.TrimEnd(",")
                GenericField8String = GenericField8String + selectfieldoptions8
            End If
        End If
        If GenField8FieldType.SelectedValue = "5" Then
            ' Radio Button and a value has been entered - we need to see if the value contains multiple values for the radio buttons
            If RadioField8Values.Text <> "" Then
                selectarray8 = RadioField8Values.Text.Split(",")
                arraystuff8 = ""
                For Each stuff In selectarray8
                    arraystuff8 = arraystuff8 + stuff.Trim + ","
                Next
                selectfieldoptions8 = arraystuff8.TrimEnd(",")
                GenericField8String = GenericField8String + selectfieldoptions8
            End If
        End If

        GenericField8String = GenericField8String & ";" & GenericField8EncryptCheckBox.Checked & ";" & GenericField8HideColumnCheckBox.Checked

        GenericFieldLabel = GenericField9Textbox.Text
        If GenericFieldLabel = "Generic Field 9" Then
            GenericFieldLabel = ""
        End If
        GenericField9String = GenericField9CheckBox.Checked & ";" & GenericField9RequiredCheckBox.Checked & ";" & GenericFieldLabel & ";" & GenField9FieldType.SelectedValue & ";" & GenField9PasswordStrengthPolicy.SelectedValue & ";" & GenField9PasswordGenerator.SelectedValue & ";"
        If GenField9FieldType.SelectedValue = "4" Then
            ' Select Box and a value has been entered - we need to see if the value contains multiple values for the dropdown
            If SelectField9Values.Text <> "" Then
                selectarray9 = SelectField9Values.Text.Split(",")
                arraystuff9 = ""
                For Each stuff In selectarray9
                    arraystuff9 = arraystuff9 + stuff.Trim + ","
                Next
                selectfieldoptions9 = arraystuff9.TrimEnd(",")
                GenericField9String = GenericField9String + selectfieldoptions9
            End If
        End If
        If GenField9FieldType.SelectedValue = "5" Then
            ' Radio Button and a value has been entered - we need to see if the value contains multiple values for the radio buttons
            If RadioField9Values.Text <> "" Then
                selectarray9 = RadioField9Values.Text.Split(",")
                arraystuff9 = ""
                For Each stuff In selectarray9
                    arraystuff9 = arraystuff9 + stuff.Trim + ","
                Next
                selectfieldoptions9 = arraystuff9.TrimEnd(",")
                GenericField9String = GenericField9String + selectfieldoptions9
            End If
        End If

        GenericField9String = GenericField9String & ";" & GenericField9EncryptCheckBox.Checked & ";" & GenericField9HideColumnCheckBox.Checked

        GenericFieldLabel = GenericField10Textbox.Text
        If GenericFieldLabel = "Generic Field 10" Then
            GenericFieldLabel = ""
        End If
        GenericField10String = GenericField10CheckBox.Checked & ";" & GenericField10RequiredCheckBox.Checked & ";" & GenericFieldLabel & ";" & GenField10FieldType.SelectedValue & ";" & GenField10PasswordStrengthPolicy.SelectedValue & ";" & GenField10PasswordGenerator.SelectedValue & ";"
        If GenField10FieldType.SelectedValue = "4" Then
            ' Select Box and a value has been entered - we need to see if the value contains multiple values for the dropdown
            If SelectField10Values.Text <> "" Then
                selectarray10 = SelectField10Values.Text.Split(",")
                arraystuff10 = ""
                For Each stuff In selectarray10
                    arraystuff10 = arraystuff10 + stuff.Trim + ","
                Next
                selectfieldoptions10 = arraystuff10.TrimEnd(",")
                GenericField10String = GenericField10String + selectfieldoptions10
            End If
        End If
        If GenField10FieldType.SelectedValue = "5" Then
            ' Radio Button and a value has been entered - we need to see if the value contains multiple values for the radio buttons
            If RadioField10Values.Text <> "" Then
                selectarray10 = RadioField10Values.Text.Split(",")
                arraystuff10 = ""
                For Each stuff In selectarray10
                    arraystuff10 = arraystuff10 + stuff.Trim + ","
                Next
                selectfieldoptions10 = arraystuff10.TrimEnd(",")
                GenericField10String = GenericField10String + selectfieldoptions10
            End If
        End If

        GenericField10String = GenericField10String & ";" & GenericField10EncryptCheckBox.Checked & ";" & GenericField10HideColumnCheckBox.Checked

        ' All the Template details are saved by calling PasswordListTemplate
        PasswordListTemplate.UpdatePasswordListTemplateColumnSettings(PasswordListTemplateID, UserNameString, DescriptionString, AccountTypeString, URLString, PasswordString, PasswordStrengthString, ExpiryDateString, NotesString, GenericField1String, GenericField2String, GenericField3String, GenericField4String, GenericField5String, GenericField6String, GenericField7String, GenericField8String, GenericField9String, GenericField10String)

    End Sub

#End Region


End Class
