Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
    Partial Public Class passwords_templates_edit_aspx
        Inherits Global.passwords_templates_edit

        ''' <summary>
        ''' Builds the customize-fields tab view, adds every child in display order and returns the
        ''' view. The attribute makes the debugger step over this method by default when only user
        ''' code is being debugged.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlCustomizeFieldsPage() As Telerik.Web.UI.RadPageView
            ' This is assigned the same instance as pageView just before the return, so the caller
            ' and the CustomizeFieldsPage field end up sharing one view.
            Dim result As Telerik.Web.UI.RadPageView
            ' A new view is created on every call; no earlier instance is reused here.
            Dim pageView As Telerik.Web.UI.RadPageView = New Telerik.Web.UI.RadPageView()
            ' The field is assigned before any child is built or added. It therefore already
            ' refers to this view while the children below are being attached.
            Me.CustomizeFieldsPage = pageView
            ' The stylesheet theme is applied before the ID and the children are set. Values
            ' assigned after this point replace what the skin supplied rather than being
            ' overwritten by it. Moving this call below other assignments would reverse that.
            pageView.ApplyStyleSheetSkin(Me)
            ' Renaming this ID changes the ID by which the view can be found and the client IDs
            ' that ASP.NET derives for it and its children.
            pageView.ID = "CustomizeFieldsPage"
            ' This literal is built before the other locals are declared, but it is still the
            ' first child added. A child's position depends only on when it is added, not on when
            ' it is created.
            Dim literal367 As LiteralControl = __BuildControl__control367()
            ' These declarations only give each child a typed local. Names on one line, such as
            ' userNameCheckBoxControl and genericField3CheckBoxControl, merely share a type.
            ' Neither this grouping nor this order has any effect on the page. The output order is
            ' set only by the AddParsedSubObject sequence further down.
            Dim userNameCheckBoxControl, genericField3CheckBoxControl As CheckBox
            ' literal459 is the literal added right after genericField3CheckBoxControl, so it is
            ' the first piece of markup inside generic field 3's block. That checkbox was declared
            ' earlier, beside userNameCheckBoxControl, which is why the field-3 group here starts
            ' with a literal rather than a checkbox.
            Dim literal459 As LiteralControl
            ' genericField3LabelControl is a System.Web.UI.WebControls Label. It is added between
            ' literal459 and literal460, the slot each generic field gives its label, between the
            ' enable checkbox and the text box.
            Dim genericField3LabelControl As Label
            Dim literal460 As LiteralControl
            ' The generic-field text box is a plain WebControls TextBox, not a Telerik input.
            ' Whatever __BuildControlGenericField3Textbox returns is stored here, so this declared
            ' type has to accept that method's return value. Changing the type on only one side
            ' breaks the assignment further down.
            Dim genericField3TextboxControl As TextBox
            Dim literal461 As LiteralControl
            ' genericField3RequiredCheckBoxControl is added fourth among field 3's ten controls,
            ' after the text box and before the encrypt checkbox. Each generic field has its own
            ' required checkbox, separate from the required checkboxes of the standard fields.
            Dim genericField3RequiredCheckBoxControl As CheckBox
            Dim literal462 As LiteralControl
            ' This is one of ten encrypt checkboxes, one per generic field. No standard-field
            ' local further down has a counterpart of this role, so the standard sections take six
            ' children each while the generic sections take twenty.
            Dim genericField3EncryptCheckBoxControl As CheckBox
            ' literal463 follows field 3's encrypt checkbox. literal372, on the same line, follows
            ' userNameCheckBoxControl in the standard section. The same pairing repeats for fields
            ' 4 to 10 (literal494 with literal373, literal525 with literal374, and so on), so two
            ' names sharing a declaration can be added far apart.
            Dim literal463, literal372 As LiteralControl
            Dim genericField3HideColumnCheckBoxControl As CheckBox
            Dim literal464 As LiteralControl
            ' genField3FieldTypeControl is a Telerik RadComboBox, the only Telerik type among the
            ' children; the RadPageView that holds them is the other Telerik type here. Its name
            ' uses the prefix genField rather than genericField, so a search for genericField3
            ' will not find it.
            Dim genField3FieldTypeControl As Telerik.Web.UI.RadComboBox
            Dim literal473 As LiteralControl
            ' The settings panels are HtmlGenericControl instances from System.Web.UI.HtmlControls
            ' rather than WebControls. Nothing in this method sets their tag name or content; all
            ' of that comes from their own build calls.
            Dim passwordField3SettingsControl As HtmlGenericControl
            Dim literal483 As LiteralControl
            Dim selectField3SettingsControl As HtmlGenericControl
            Dim literal486 As LiteralControl
            Dim radioField3SettingsControl As HtmlGenericControl
            Dim literal489 As LiteralControl
            ' userNameRequiredCheckBoxControl is the second checkbox of the standard user-name
            ' field. genericField4CheckBoxControl, sharing this line, opens generic field 4 right
            ' after literal489 closes field 3.
            Dim userNameRequiredCheckBoxControl, genericField4CheckBoxControl As CheckBox
            Dim literal490 As LiteralControl
            Dim genericField4LabelControl As Label
            Dim literal491 As LiteralControl
            Dim genericField4TextboxControl As TextBox
            Dim literal492 As LiteralControl
            Dim genericField4RequiredCheckBoxControl As CheckBox
            Dim literal493 As LiteralControl
            Dim genericField4EncryptCheckBoxControl As CheckBox
            Dim literal494, literal373 As LiteralControl
            Dim genericField4HideColumnCheckBoxControl As CheckBox
            Dim literal495 As LiteralControl
            Dim genField4FieldTypeControl As Telerik.Web.UI.RadComboBox
            Dim literal504 As LiteralControl
            Dim passwordField4SettingsControl As HtmlGenericControl
            Dim literal514 As LiteralControl
            Dim selectField4SettingsControl As HtmlGenericControl
            Dim literal517 As LiteralControl
            Dim radioField4SettingsControl As HtmlGenericControl
            Dim literal520 As LiteralControl
            ' userNameHideColumnCheckBoxControl is the third and last checkbox of the user-name
            ' field and is followed by literal374. genericField5CheckBoxControl opens generic
            ' field 5 after literal520.
            Dim userNameHideColumnCheckBoxControl, genericField5CheckBoxControl As CheckBox
            Dim literal521 As LiteralControl
            Dim genericField5LabelControl As Label
            Dim literal522 As LiteralControl
            Dim genericField5TextboxControl As TextBox
            Dim literal523 As LiteralControl
            Dim genericField5RequiredCheckBoxControl As CheckBox
            Dim literal524 As LiteralControl
            Dim genericField5EncryptCheckBoxControl As CheckBox
            Dim literal525, literal374 As LiteralControl
            Dim genericField5HideColumnCheckBoxControl As CheckBox
            Dim literal526 As LiteralControl
            Dim genField5FieldTypeControl As Telerik.Web.UI.RadComboBox
            Dim literal535 As LiteralControl
            Dim passwordField5SettingsControl As HtmlGenericControl
            Dim literal545 As LiteralControl
            Dim selectField5SettingsControl As HtmlGenericControl
            Dim literal548 As LiteralControl
            Dim radioField5SettingsControl As HtmlGenericControl
            Dim literal551 As LiteralControl
            ' descriptionCheckBoxControl starts the description field, which is output right after
            ' the user-name field even though it is declared inside the field-6 group.
            ' genericField6CheckBoxControl opens generic field 6 after literal551.
            Dim descriptionCheckBoxControl, genericField6CheckBoxControl As CheckBox
            Dim literal552 As LiteralControl
            Dim genericField6LabelControl As Label
            Dim literal553 As LiteralControl
            Dim genericField6TextboxControl As TextBox
            Dim literal554 As LiteralControl
            Dim genericField6RequiredCheckBoxControl As CheckBox
            Dim literal555 As LiteralControl
            Dim genericField6EncryptCheckBoxControl As CheckBox
            Dim literal556, literal375 As LiteralControl
            Dim genericField6HideColumnCheckBoxControl As CheckBox
            Dim literal557 As LiteralControl
            Dim genField6FieldTypeControl As Telerik.Web.UI.RadComboBox
            Dim literal566 As LiteralControl
            Dim passwordField6SettingsControl As HtmlGenericControl
            Dim literal576 As LiteralControl
            Dim selectField6SettingsControl As HtmlGenericControl
            Dim literal579 As LiteralControl
            Dim radioField6SettingsControl As HtmlGenericControl
            Dim literal582 As LiteralControl
            ' descriptionRequiredCheckBoxControl is the description field's second checkbox, added
            ' between literal375 and literal376. genericField7CheckBoxControl opens generic field
            ' 7 after literal582.
            Dim descriptionRequiredCheckBoxControl, genericField7CheckBoxControl As CheckBox
            Dim literal583 As LiteralControl
            Dim genericField7LabelControl As Label
            Dim literal584 As LiteralControl
            Dim genericField7TextboxControl As TextBox
            Dim literal585 As LiteralControl
            Dim genericField7RequiredCheckBoxControl As CheckBox
            Dim literal586 As LiteralControl
            Dim genericField7EncryptCheckBoxControl As CheckBox
            Dim literal587, literal376 As LiteralControl
            Dim genericField7HideColumnCheckBoxControl As CheckBox
            Dim literal588 As LiteralControl
            Dim genField7FieldTypeControl As Telerik.Web.UI.RadComboBox
            Dim literal597 As LiteralControl
            Dim passwordField7SettingsControl As HtmlGenericControl
            Dim literal607 As LiteralControl
            Dim selectField7SettingsControl As HtmlGenericControl
            Dim literal610 As LiteralControl
            Dim radioField7SettingsControl As HtmlGenericControl
            Dim literal613 As LiteralControl
            ' hintImageControl is declared inside the field-7 group, but it is only the second
            ' child added overall, between literal367 and literal368. Its declaration position has
            ' no bearing on where it renders.
            Dim hintImageControl As Image
            ' descriptionHideColumnCheckBoxControl closes the description field before literal377.
            ' genericField8CheckBoxControl opens generic field 8 after literal613.
            Dim descriptionHideColumnCheckBoxControl, genericField8CheckBoxControl As CheckBox
            Dim literal614 As LiteralControl
            Dim genericField8LabelControl As Label
            Dim literal615 As LiteralControl
            Dim genericField8TextboxControl As TextBox
            Dim literal616 As LiteralControl
            Dim genericField8RequiredCheckBoxControl As CheckBox
            Dim literal617 As LiteralControl
            Dim genericField8EncryptCheckBoxControl As CheckBox
            Dim literal618, literal377 As LiteralControl
            Dim genericField8HideColumnCheckBoxControl As CheckBox
            Dim literal619 As LiteralControl
            Dim genField8FieldTypeControl As Telerik.Web.UI.RadComboBox
            Dim literal628 As LiteralControl
            Dim passwordField8SettingsControl As HtmlGenericControl
            Dim literal638 As LiteralControl
            Dim selectField8SettingsControl As HtmlGenericControl
            Dim literal641 As LiteralControl
            Dim radioField8SettingsControl As HtmlGenericControl
            Dim literal644 As LiteralControl
            ' accountTypeCheckBoxControl starts the account-type field after literal377.
            ' genericField9CheckBoxControl opens generic field 9 after literal644.
            Dim accountTypeCheckBoxControl, genericField9CheckBoxControl As CheckBox
            Dim literal645 As LiteralControl
            Dim genericField9LabelControl As Label
            Dim literal646 As LiteralControl
            Dim genericField9TextboxControl As TextBox
            Dim literal647 As LiteralControl
            Dim genericField9RequiredCheckBoxControl As CheckBox
            Dim literal648 As LiteralControl
            Dim genericField9EncryptCheckBoxControl As CheckBox
            Dim literal649, literal378 As LiteralControl
            Dim genericField9HideColumnCheckBoxControl As CheckBox
            Dim literal650 As LiteralControl
            Dim genField9FieldTypeControl As Telerik.Web.UI.RadComboBox
            Dim literal659 As LiteralControl
            Dim passwordField9SettingsControl As HtmlGenericControl
            Dim literal669 As LiteralControl
            Dim selectField9SettingsControl As HtmlGenericControl
            Dim literal672 As LiteralControl
            Dim radioField9SettingsControl As HtmlGenericControl
            Dim literal675 As LiteralControl
            ' accountTypeRequiredCheckBoxControl sits between literal378 and literal379.
            ' genericField10CheckBoxControl opens the last generic field after literal675.
            Dim accountTypeRequiredCheckBoxControl, genericField10CheckBoxControl As CheckBox
            Dim literal676 As LiteralControl
            Dim genericField10LabelControl As Label
            Dim literal677 As LiteralControl
            Dim genericField10TextboxControl As TextBox
            Dim literal678 As LiteralControl
            Dim genericField10RequiredCheckBoxControl As CheckBox
            Dim literal679 As LiteralControl
            Dim genericField10EncryptCheckBoxControl As CheckBox
            Dim literal680, literal379 As LiteralControl
            Dim genericField10HideColumnCheckBoxControl As CheckBox
            Dim literal681 As LiteralControl
            Dim genField10FieldTypeControl As Telerik.Web.UI.RadComboBox
            Dim literal690 As LiteralControl
            Dim passwordField10SettingsControl As HtmlGenericControl
            Dim literal700 As LiteralControl
            Dim selectField10SettingsControl As HtmlGenericControl
            Dim literal703 As LiteralControl
            Dim radioField10SettingsControl As HtmlGenericControl
            Dim literal706 As LiteralControl
            ' From here the declarations follow the remaining standard fields (URL, password,
            ' password strength, expiry date, notes), then the second image and generic fields 1
            ' and 2. The title checkboxes, the first standard ones in output, are spread among
            ' these by pairing.
            Dim accountTypeHideColumnCheckBoxControl As CheckBox
            Dim literal380 As LiteralControl
            Dim urlCheckBoxControl As CheckBox
            ' literal381 follows urlCheckBoxControl. literal368, on the same line, is the third
            ' child overall, sitting between the hint image and the title checkbox.
            Dim literal381, literal368 As LiteralControl
            Dim urlRequiredCheckBoxControl As CheckBox
            Dim literal382 As LiteralControl
            Dim urlHideColumnCheckBoxControl As CheckBox
            Dim literal383 As LiteralControl
            Dim passwordCheckBoxControl As CheckBox
            Dim literal384 As LiteralControl
            Dim passwordRequiredCheckBoxControl As CheckBox
            Dim literal385 As LiteralControl
            Dim passwordHideColumnCheckBoxControl As CheckBox
            Dim literal386 As LiteralControl
            ' titleCheckBoxControl is the first standard checkbox in output, added right after
            ' literal368. It is declared here beside passwordStrengthCheckBoxControl, which is not
            ' added until after literal386, roughly thirty-six children later.
            Dim titleCheckBoxControl, passwordStrengthCheckBoxControl As CheckBox
            Dim literal387 As LiteralControl
            Dim passwordStrengthRequiredCheckBoxControl As CheckBox
            Dim literal388 As LiteralControl
            Dim passwordStrengthHideColumnCheckBoxControl As CheckBox
            Dim literal389 As LiteralControl
            Dim expiryDateCheckBoxControl As CheckBox
            Dim literal390 As LiteralControl
            Dim expiryDateRequiredCheckBoxControl As CheckBox
            ' literal391 follows expiryDateRequiredCheckBoxControl. literal369, on the same line,
            ' follows titleCheckBoxControl as the fifth child overall.
            Dim literal391, literal369 As LiteralControl
            Dim expiryDateHideColumnCheckBoxControl As CheckBox
            Dim literal392 As LiteralControl
            Dim notesCheckBoxControl As CheckBox
            Dim literal393 As LiteralControl
            Dim notesRequiredCheckBoxControl As CheckBox
            Dim literal394 As LiteralControl
            Dim notesHideColumnCheckBoxControl As CheckBox
            Dim literal395 As LiteralControl
            ' The unqualified Image type here and for hintImageControl resolves through the
            ' System.Web.UI.WebControls import at the top. Adding an Imports of another namespace
            ' that also defines Image would make both declarations ambiguous.
            Dim image18Control As Image
            Dim literal396 As LiteralControl
            ' titleRequiredCheckBoxControl is the sixth child overall.
            ' genericField1CheckBoxControl, sharing this line, is the sixtieth and opens the
            ' generic section after literal396.
            Dim titleRequiredCheckBoxControl, genericField1CheckBoxControl As CheckBox
            Dim literal397 As LiteralControl
            Dim genericField1LabelControl As Label
            Dim literal398 As LiteralControl
            Dim genericField1TextboxControl As TextBox
            Dim literal399 As LiteralControl
            Dim genericField1RequiredCheckBoxControl As CheckBox
            Dim literal400 As LiteralControl
            Dim genericField1EncryptCheckBoxControl As CheckBox
            Dim literal401, literal370 As LiteralControl
            Dim genericField1HideColumnCheckBoxControl As CheckBox
            Dim literal402 As LiteralControl
            ' genField1FieldTypeControl is followed by literal411, although the literal before it
            ' is literal402. Literal suffixes are not contiguous, so the difference between two
            ' suffixes says nothing about how many children lie between them.
            Dim genField1FieldTypeControl As Telerik.Web.UI.RadComboBox
            Dim literal411 As LiteralControl
            ' passwordField1SettingsControl is the first of field 1's three HtmlGenericControl
            ' panels. The select and radio panels that follow it are declared in the same order in
            ' which they are added.
            Dim passwordField1SettingsControl As HtmlGenericControl
            Dim literal421 As LiteralControl
            Dim selectField1SettingsControl As HtmlGenericControl
            Dim literal424 As LiteralControl
            Dim radioField1SettingsControl As HtmlGenericControl
            Dim literal427 As LiteralControl
            ' titleHideColumnCheckBoxControl is the eighth child overall and closes the title
            ' field before literal371. genericField2CheckBoxControl opens generic field 2 after
            ' literal427.
            Dim titleHideColumnCheckBoxControl, genericField2CheckBoxControl As CheckBox
            Dim literal428 As LiteralControl
            Dim genericField2LabelControl As Label
            Dim literal429 As LiteralControl
            Dim genericField2TextboxControl As TextBox
            Dim literal430 As LiteralControl
            Dim genericField2RequiredCheckBoxControl As CheckBox
            Dim literal431 As LiteralControl
            Dim genericField2EncryptCheckBoxControl As CheckBox
            Dim literal432, literal371 As LiteralControl
            Dim genericField2HideColumnCheckBoxControl As CheckBox
            Dim literal433 As LiteralControl
            Dim genField2FieldTypeControl As Telerik.Web.UI.RadComboBox
            Dim literal442 As LiteralControl
            Dim passwordField2SettingsControl As HtmlGenericControl
            Dim literal452 As LiteralControl
            Dim selectField2SettingsControl As HtmlGenericControl
            Dim literal455 As LiteralControl
            Dim radioField2SettingsControl As HtmlGenericControl
            ' literal458 closes generic field 2 and is immediately followed by
            ' genericField3CheckBoxControl. Consecutive generic blocks therefore meet with a
            ' single literal between the last panel of one and the enable checkbox of the next.
            Dim literal458 As LiteralControl
            ' The children are passed one at a time through the parser interface. Each call
            ' appends after the previous one, so the order of these calls is the order in which
            ' markup and controls appear on the tab. Moving a build-and-add pair moves that piece
            ' of the page. Dropping a literal between two controls drops the markup that separates
            ' them.
            Dim parser As IParserAccessor = pageView
            ' Added first, ahead of the hint image.
            parser.AddParsedSubObject(literal367)
            ' Each build call creates its control immediately before it is added. None of these
            ' locals is read again afterwards, so each one serves only to hand a single instance
            ' to the parser.
            hintImageControl = __BuildControlHintImage()
            ' The hint image is the only control between literal367 and literal368. Removing this
            ' pair would make those two literals adjacent, so their markup would render back to
            ' back.
            parser.AddParsedSubObject(hintImageControl)
            ' literal368 is the third child and the last one before the first standard checkbox.
            ' Whatever it renders appears directly ahead of the title field.
            literal368 = __BuildControl__control368()
            parser.AddParsedSubObject(literal368)
            ' The standard fields start here: title, user name, description, account type, URL,
            ' password, password strength, expiry date and notes, in that order. Each takes three
            ' checkboxes in the same sequence (enable, required, hide column), each preceded by a
            ' literal. A further standard field would need the same three-step pattern to match
            ' its neighbours.
            titleCheckBoxControl = __BuildControlTitleCheckBox()
            ' Counting children in the order they are added: literal367 is 1, the hint image 2 and
            ' literal368 3. The title checkboxes become children 4, 6 and 8, with literal369,
            ' literal370 and literal371 as 5, 7 and 9.
            parser.AddParsedSubObject(titleCheckBoxControl)
            ' Each literal is obtained from its own numbered build call. Calling the same build
            ' method twice in this sequence would therefore be needed to repeat a piece of markup,
            ' instead of adding one literal object in two places.
            literal369 = __BuildControl__control369()
            parser.AddParsedSubObject(literal369)
            titleRequiredCheckBoxControl = __BuildControlTitleRequiredCheckBox()
            parser.AddParsedSubObject(titleRequiredCheckBoxControl)
            literal370 = __BuildControl__control370()
            parser.AddParsedSubObject(literal370)
            titleHideColumnCheckBoxControl = __BuildControlTitleHideColumnCheckBox()
            parser.AddParsedSubObject(titleHideColumnCheckBoxControl)
            literal371 = __BuildControl__control371()
            parser.AddParsedSubObject(literal371)
            ' Each standard field spans six children, three checkboxes alternating with three
            ' literals. The user-name field therefore takes children 10 to 15, starting with this
            ' checkbox at 10.
            userNameCheckBoxControl = __BuildControlUserNameCheckBox()
            parser.AddParsedSubObject(userNameCheckBoxControl)
            literal372 = __BuildControl__control372()
            parser.AddParsedSubObject(literal372)
            userNameRequiredCheckBoxControl = __BuildControlUserNameRequiredCheckBox()
            parser.AddParsedSubObject(userNameRequiredCheckBoxControl)
            literal373 = __BuildControl__control373()
            parser.AddParsedSubObject(literal373)
            userNameHideColumnCheckBoxControl = __BuildControlUserNameHideColumnCheckBox()
            parser.AddParsedSubObject(userNameHideColumnCheckBoxControl)
            literal374 = __BuildControl__control374()
            parser.AddParsedSubObject(literal374)
            ' The description field takes children 16 to 21, with its enable checkbox at 16 and
            ' literal377 at 21.
            descriptionCheckBoxControl = __BuildControlDescriptionCheckBox()
            parser.AddParsedSubObject(descriptionCheckBoxControl)
            literal375 = __BuildControl__control375()
            parser.AddParsedSubObject(literal375)
            descriptionRequiredCheckBoxControl = __BuildControlDescriptionRequiredCheckBox()
            parser.AddParsedSubObject(descriptionRequiredCheckBoxControl)
            literal376 = __BuildControl__control376()
            parser.AddParsedSubObject(literal376)
            descriptionHideColumnCheckBoxControl = __BuildControlDescriptionHideColumnCheckBox()
            parser.AddParsedSubObject(descriptionHideColumnCheckBoxControl)
            literal377 = __BuildControl__control377()
            parser.AddParsedSubObject(literal377)
            ' The account-type field takes children 22 to 27. Its hide-column checkbox is child 26
            ' and literal380 is 27.
            accountTypeCheckBoxControl = __BuildControlAccountTypeCheckBox()
            parser.AddParsedSubObject(accountTypeCheckBoxControl)
            literal378 = __BuildControl__control378()
            parser.AddParsedSubObject(literal378)
            accountTypeRequiredCheckBoxControl = __BuildControlAccountTypeRequiredCheckBox()
            parser.AddParsedSubObject(accountTypeRequiredCheckBoxControl)
            literal379 = __BuildControl__control379()
            parser.AddParsedSubObject(literal379)
            accountTypeHideColumnCheckBoxControl = __BuildControlAccountTypeHideColumnCheckBox()
            parser.AddParsedSubObject(accountTypeHideColumnCheckBoxControl)
            literal380 = __BuildControl__control380()
            parser.AddParsedSubObject(literal380)
            ' The URL field occupies children 28 to 33. Inserting a new standard field before it
            ' would shift every later child by six, including all the generic fields.
            urlCheckBoxControl = __BuildControlURLCheckBox()
            parser.AddParsedSubObject(urlCheckBoxControl)
            literal381 = __BuildControl__control381()
            parser.AddParsedSubObject(literal381)
            urlRequiredCheckBoxControl = __BuildControlURLRequiredCheckBox()
            parser.AddParsedSubObject(urlRequiredCheckBoxControl)
            literal382 = __BuildControl__control382()
            parser.AddParsedSubObject(literal382)
            urlHideColumnCheckBoxControl = __BuildControlURLHideColumnCheckBox()
            parser.AddParsedSubObject(urlHideColumnCheckBoxControl)
            literal383 = __BuildControl__control383()
            parser.AddParsedSubObject(literal383)
            ' Standard fields, the password field included, get neither an encrypt checkbox nor a
            ' type selector. Only the generic fields below have those.
            passwordCheckBoxControl = __BuildControlPasswordCheckBox()
            ' The password field occupies children 34 to 39, with these three checkboxes at 34, 36
            ' and 38.
            parser.AddParsedSubObject(passwordCheckBoxControl)
            literal384 = __BuildControl__control384()
            parser.AddParsedSubObject(literal384)
            passwordRequiredCheckBoxControl = __BuildControlPasswordRequiredCheckBox()
            parser.AddParsedSubObject(passwordRequiredCheckBoxControl)
            literal385 = __BuildControl__control385()
            parser.AddParsedSubObject(literal385)
            passwordHideColumnCheckBoxControl = __BuildControlPasswordHideColumnCheckBox()
            parser.AddParsedSubObject(passwordHideColumnCheckBoxControl)
            literal386 = __BuildControl__control386()
            parser.AddParsedSubObject(literal386)
            ' The password-strength field takes children 40 to 45. Its checkbox local was declared
            ' beside titleCheckBoxControl, but it is added here, in the seventh standard field.
            passwordStrengthCheckBoxControl = __BuildControlPasswordStrengthCheckBox()
            parser.AddParsedSubObject(passwordStrengthCheckBoxControl)
            literal387 = __BuildControl__control387()
            parser.AddParsedSubObject(literal387)
            passwordStrengthRequiredCheckBoxControl = __BuildControlPasswordStrengthRequiredCheckBox()
            parser.AddParsedSubObject(passwordStrengthRequiredCheckBoxControl)
            literal388 = __BuildControl__control388()
            parser.AddParsedSubObject(literal388)
            passwordStrengthHideColumnCheckBoxControl = __BuildControlPasswordStrengthHideColumnCheckBox()
            parser.AddParsedSubObject(passwordStrengthHideColumnCheckBoxControl)
            literal389 = __BuildControl__control389()
            parser.AddParsedSubObject(literal389)
            ' The expiry-date field occupies children 46 to 51.
            expiryDateCheckBoxControl = __BuildControlExpiryDateCheckBox()
            parser.AddParsedSubObject(expiryDateCheckBoxControl)
            literal390 = __BuildControl__control390()
            parser.AddParsedSubObject(literal390)
            expiryDateRequiredCheckBoxControl = __BuildControlExpiryDateRequiredCheckBox()
            parser.AddParsedSubObject(expiryDateRequiredCheckBoxControl)
            literal391 = __BuildControl__control391()
            parser.AddParsedSubObject(literal391)
            expiryDateHideColumnCheckBoxControl = __BuildControlExpiryDateHideColumnCheckBox()
            parser.AddParsedSubObject(expiryDateHideColumnCheckBoxControl)
            literal392 = __BuildControl__control392()
            parser.AddParsedSubObject(literal392)
            ' Notes is the ninth and last standard field, taking children 52 to 57.
            notesCheckBoxControl = __BuildControlNotesCheckBox()
            parser.AddParsedSubObject(notesCheckBoxControl)
            literal393 = __BuildControl__control393()
            parser.AddParsedSubObject(literal393)
            notesRequiredCheckBoxControl = __BuildControlNotesRequiredCheckBox()
            parser.AddParsedSubObject(notesRequiredCheckBoxControl)
            literal394 = __BuildControl__control394()
            parser.AddParsedSubObject(literal394)
            notesHideColumnCheckBoxControl = __BuildControlNotesHideColumnCheckBox()
            parser.AddParsedSubObject(notesHideColumnCheckBoxControl)
            ' literal395 is child 57. That is 3 leading children plus 9 standard fields times 6
            ' children each, so 3 + 54 = 57 closes the standard section.
            literal395 = __BuildControl__control395()
            parser.AddParsedSubObject(literal395)
            ' This image separates the last standard field, notes, from the first generic field.
            ' It is followed by its own literal before generic field 1 begins.
            image18Control = __BuildControlImage18()
            ' image18Control is child 58 and literal396 is child 59. Together they are the only
            ' two children between the standard section and the generic section.
            parser.AddParsedSubObject(image18Control)
            literal396 = __BuildControl__control396()
            parser.AddParsedSubObject(literal396)
            ' Generic fields 1 to 10 follow in ascending number. Each has the same ten controls in
            ' the same order: enable checkbox, label, text box, required checkbox, encrypt
            ' checkbox, hide-column checkbox, type selector, then the password, select and radio
            ' settings panels. A literal comes before each control, and another comes after the
            ' last panel before the next field starts.
            genericField1CheckBoxControl = __BuildControlGenericField1CheckBox()
            ' Each generic field takes 20 children, ten controls each followed by a literal. Field
            ' n's enable checkbox is therefore child 60 + 20 × (n − 1). For example, field 1
            ' starts at 60 and field 4 at 60 + 60 = 120.
            parser.AddParsedSubObject(genericField1CheckBoxControl)
            literal397 = __BuildControl__control397()
            parser.AddParsedSubObject(literal397)
            ' The label sits between the enable checkbox and the text box of the same field.
            genericField1LabelControl = __BuildControlGenericField1Label()
            ' Within a generic field, offsets from the enable checkbox are fixed. The label is at
            ' +2, so for field 1 it is child 62.
            parser.AddParsedSubObject(genericField1LabelControl)
            literal398 = __BuildControl__control398()
            parser.AddParsedSubObject(literal398)
            ' The text box is at offset +4, child 64 for field 1. The required checkbox follows at
            ' +6, child 66.
            genericField1TextboxControl = __BuildControlGenericField1Textbox()
            parser.AddParsedSubObject(genericField1TextboxControl)
            literal399 = __BuildControl__control399()
            parser.AddParsedSubObject(literal399)
            genericField1RequiredCheckBoxControl = __BuildControlGenericField1RequiredCheckBox()
            parser.AddParsedSubObject(genericField1RequiredCheckBoxControl)
            literal400 = __BuildControl__control400()
            parser.AddParsedSubObject(literal400)
            ' The encrypt checkbox sits between the required and hide-column checkboxes. No
            ' standard field has one.
            genericField1EncryptCheckBoxControl = __BuildControlGenericField1EncryptCheckBox()
            ' The encrypt checkbox is at offset +8 (child 68 for field 1). The hide-column
            ' checkbox is at +10 (child 70).
            parser.AddParsedSubObject(genericField1EncryptCheckBoxControl)
            literal401 = __BuildControl__control401()
            parser.AddParsedSubObject(literal401)
            genericField1HideColumnCheckBoxControl = __BuildControlGenericField1HideColumnCheckBox()
            parser.AddParsedSubObject(genericField1HideColumnCheckBoxControl)
            literal402 = __BuildControl__control402()
            parser.AddParsedSubObject(literal402)
            ' The type selector is added before the three settings panels of its own field, so in
            ' the output it comes ahead of the panels for the password, select and radio types.
            genField1FieldTypeControl = __BuildControlGenField1FieldType()
            ' The type selector is at offset +12, child 72 for field 1. It is the only RadComboBox
            ' in each generic block.
            parser.AddParsedSubObject(genField1FieldTypeControl)
            literal411 = __BuildControl__control411()
            parser.AddParsedSubObject(literal411)
            ' All three settings panels are added for every generic field, whatever type is
            ' selected. Nothing in this method chooses which of them is shown.
            passwordField1SettingsControl = __BuildControlPasswordField1Settings()
            ' The password settings panel is at offset +14, child 74 for field 1.
            parser.AddParsedSubObject(passwordField1SettingsControl)
            literal421 = __BuildControl__control421()
            parser.AddParsedSubObject(literal421)
            ' The select settings panel is at offset +16, child 76 for field 1.
            selectField1SettingsControl = __BuildControlSelectField1Settings()
            parser.AddParsedSubObject(selectField1SettingsControl)
            literal424 = __BuildControl__control424()
            parser.AddParsedSubObject(literal424)
            ' The radio settings panel is at offset +18, child 78 for field 1. literal427 at +19,
            ' child 79, closes the block.
            radioField1SettingsControl = __BuildControlRadioField1Settings()
            parser.AddParsedSubObject(radioField1SettingsControl)
            literal427 = __BuildControl__control427()
            parser.AddParsedSubObject(literal427)
            ' Field 2 repeats the field 1 sequence exactly, and fields 3 to 10 below do the same.
            ' A change to one field's sequence has to be repeated for all ten to keep them alike.
            genericField2CheckBoxControl = __BuildControlGenericField2CheckBox()
            ' Generic field 2 begins at child 80, which is 60 + 20 × 1, and runs to child 99.
            parser.AddParsedSubObject(genericField2CheckBoxControl)
            literal428 = __BuildControl__control428()
            parser.AddParsedSubObject(literal428)
            genericField2LabelControl = __BuildControlGenericField2Label()
            parser.AddParsedSubObject(genericField2LabelControl)
            literal429 = __BuildControl__control429()
            parser.AddParsedSubObject(literal429)
            genericField2TextboxControl = __BuildControlGenericField2Textbox()
            parser.AddParsedSubObject(genericField2TextboxControl)
            literal430 = __BuildControl__control430()
            parser.AddParsedSubObject(literal430)
            genericField2RequiredCheckBoxControl = __BuildControlGenericField2RequiredCheckBox()
            parser.AddParsedSubObject(genericField2RequiredCheckBoxControl)
            literal431 = __BuildControl__control431()
            parser.AddParsedSubObject(literal431)
            genericField2EncryptCheckBoxControl = __BuildControlGenericField2EncryptCheckBox()
            parser.AddParsedSubObject(genericField2EncryptCheckBoxControl)
            literal432 = __BuildControl__control432()
            parser.AddParsedSubObject(literal432)
            genericField2HideColumnCheckBoxControl = __BuildControlGenericField2HideColumnCheckBox()
            parser.AddParsedSubObject(genericField2HideColumnCheckBoxControl)
            literal433 = __BuildControl__control433()
            parser.AddParsedSubObject(literal433)
            genField2FieldTypeControl = __BuildControlGenField2FieldType()
            parser.AddParsedSubObject(genField2FieldTypeControl)
            literal442 = __BuildControl__control442()
            parser.AddParsedSubObject(literal442)
            passwordField2SettingsControl = __BuildControlPasswordField2Settings()
            parser.AddParsedSubObject(passwordField2SettingsControl)
            literal452 = __BuildControl__control452()
            parser.AddParsedSubObject(literal452)
            selectField2SettingsControl = __BuildControlSelectField2Settings()
            parser.AddParsedSubObject(selectField2SettingsControl)
            literal455 = __BuildControl__control455()
            parser.AddParsedSubObject(literal455)
            radioField2SettingsControl = __BuildControlRadioField2Settings()
            parser.AddParsedSubObject(radioField2SettingsControl)
            literal458 = __BuildControl__control458()
            parser.AddParsedSubObject(literal458)
            ' Generic field 3 begins at child 100 and ends with literal489 at child 119.
            genericField3CheckBoxControl = __BuildControlGenericField3CheckBox()
            parser.AddParsedSubObject(genericField3CheckBoxControl)
            literal459 = __BuildControl__control459()
            parser.AddParsedSubObject(literal459)
            genericField3LabelControl = __BuildControlGenericField3Label()
            parser.AddParsedSubObject(genericField3LabelControl)
            literal460 = __BuildControl__control460()
            parser.AddParsedSubObject(literal460)
            genericField3TextboxControl = __BuildControlGenericField3Textbox()
            parser.AddParsedSubObject(genericField3TextboxControl)
            literal461 = __BuildControl__control461()
            parser.AddParsedSubObject(literal461)
            genericField3RequiredCheckBoxControl = __BuildControlGenericField3RequiredCheckBox()
            parser.AddParsedSubObject(genericField3RequiredCheckBoxControl)
            literal462 = __BuildControl__control462()
            parser.AddParsedSubObject(literal462)
            genericField3EncryptCheckBoxControl = __BuildControlGenericField3EncryptCheckBox()
            parser.AddParsedSubObject(genericField3EncryptCheckBoxControl)
            literal463 = __BuildControl__control463()
            parser.AddParsedSubObject(literal463)
            genericField3HideColumnCheckBoxControl = __BuildControlGenericField3HideColumnCheckBox()
            parser.AddParsedSubObject(genericField3HideColumnCheckBoxControl)
            literal464 = __BuildControl__control464()
            parser.AddParsedSubObject(literal464)
            genField3FieldTypeControl = __BuildControlGenField3FieldType()
            parser.AddParsedSubObject(genField3FieldTypeControl)
            literal473 = __BuildControl__control473()
            parser.AddParsedSubObject(literal473)
            passwordField3SettingsControl = __BuildControlPasswordField3Settings()
            parser.AddParsedSubObject(passwordField3SettingsControl)
            literal483 = __BuildControl__control483()
            parser.AddParsedSubObject(literal483)
            selectField3SettingsControl = __BuildControlSelectField3Settings()
            parser.AddParsedSubObject(selectField3SettingsControl)
            literal486 = __BuildControl__control486()
            parser.AddParsedSubObject(literal486)
            radioField3SettingsControl = __BuildControlRadioField3Settings()
            parser.AddParsedSubObject(radioField3SettingsControl)
            literal489 = __BuildControl__control489()
            parser.AddParsedSubObject(literal489)
            ' Generic field 4 begins at child 120. Its type selector, at offset +12, is child 132.
            genericField4CheckBoxControl = __BuildControlGenericField4CheckBox()
            parser.AddParsedSubObject(genericField4CheckBoxControl)
            literal490 = __BuildControl__control490()
            parser.AddParsedSubObject(literal490)
            genericField4LabelControl = __BuildControlGenericField4Label()
            parser.AddParsedSubObject(genericField4LabelControl)
            literal491 = __BuildControl__control491()
            parser.AddParsedSubObject(literal491)
            genericField4TextboxControl = __BuildControlGenericField4Textbox()
            parser.AddParsedSubObject(genericField4TextboxControl)
            literal492 = __BuildControl__control492()
            parser.AddParsedSubObject(literal492)
            genericField4RequiredCheckBoxControl = __BuildControlGenericField4RequiredCheckBox()
            parser.AddParsedSubObject(genericField4RequiredCheckBoxControl)
            literal493 = __BuildControl__control493()
            parser.AddParsedSubObject(literal493)
            genericField4EncryptCheckBoxControl = __BuildControlGenericField4EncryptCheckBox()
            parser.AddParsedSubObject(genericField4EncryptCheckBoxControl)
            literal494 = __BuildControl__control494()
            parser.AddParsedSubObject(literal494)
            genericField4HideColumnCheckBoxControl = __BuildControlGenericField4HideColumnCheckBox()
            parser.AddParsedSubObject(genericField4HideColumnCheckBoxControl)
            literal495 = __BuildControl__control495()
            parser.AddParsedSubObject(literal495)
            genField4FieldTypeControl = __BuildControlGenField4FieldType()
            parser.AddParsedSubObject(genField4FieldTypeControl)
            literal504 = __BuildControl__control504()
            parser.AddParsedSubObject(literal504)
            passwordField4SettingsControl = __BuildControlPasswordField4Settings()
            parser.AddParsedSubObject(passwordField4SettingsControl)
            literal514 = __BuildControl__control514()
            parser.AddParsedSubObject(literal514)
            selectField4SettingsControl = __BuildControlSelectField4Settings()
            parser.AddParsedSubObject(selectField4SettingsControl)
            literal517 = __BuildControl__control517()
            parser.AddParsedSubObject(literal517)
            radioField4SettingsControl = __BuildControlRadioField4Settings()
            parser.AddParsedSubObject(radioField4SettingsControl)
            literal520 = __BuildControl__control520()
            parser.AddParsedSubObject(literal520)
            ' Generic field 5 begins at child 140 and runs through literal551 at child 159.
            genericField5CheckBoxControl = __BuildControlGenericField5CheckBox()
            parser.AddParsedSubObject(genericField5CheckBoxControl)
            literal521 = __BuildControl__control521()
            parser.AddParsedSubObject(literal521)
            genericField5LabelControl = __BuildControlGenericField5Label()
            parser.AddParsedSubObject(genericField5LabelControl)
            literal522 = __BuildControl__control522()
            parser.AddParsedSubObject(literal522)
            genericField5TextboxControl = __BuildControlGenericField5Textbox()
            parser.AddParsedSubObject(genericField5TextboxControl)
            literal523 = __BuildControl__control523()
            parser.AddParsedSubObject(literal523)
            genericField5RequiredCheckBoxControl = __BuildControlGenericField5RequiredCheckBox()
            parser.AddParsedSubObject(genericField5RequiredCheckBoxControl)
            literal524 = __BuildControl__control524()
            parser.AddParsedSubObject(literal524)
            genericField5EncryptCheckBoxControl = __BuildControlGenericField5EncryptCheckBox()
            parser.AddParsedSubObject(genericField5EncryptCheckBoxControl)
            literal525 = __BuildControl__control525()
            parser.AddParsedSubObject(literal525)
            genericField5HideColumnCheckBoxControl = __BuildControlGenericField5HideColumnCheckBox()
            parser.AddParsedSubObject(genericField5HideColumnCheckBoxControl)
            literal526 = __BuildControl__control526()
            parser.AddParsedSubObject(literal526)
            genField5FieldTypeControl = __BuildControlGenField5FieldType()
            parser.AddParsedSubObject(genField5FieldTypeControl)
            literal535 = __BuildControl__control535()
            parser.AddParsedSubObject(literal535)
            passwordField5SettingsControl = __BuildControlPasswordField5Settings()
            parser.AddParsedSubObject(passwordField5SettingsControl)
            literal545 = __BuildControl__control545()
            parser.AddParsedSubObject(literal545)
            selectField5SettingsControl = __BuildControlSelectField5Settings()
            parser.AddParsedSubObject(selectField5SettingsControl)
            literal548 = __BuildControl__control548()
            parser.AddParsedSubObject(literal548)
            radioField5SettingsControl = __BuildControlRadioField5Settings()
            parser.AddParsedSubObject(radioField5SettingsControl)
            literal551 = __BuildControl__control551()
            parser.AddParsedSubObject(literal551)
            ' Generic field 6 begins at child 160. Its radio settings panel, at offset +18, is
            ' child 178.
            genericField6CheckBoxControl = __BuildControlGenericField6CheckBox()
            parser.AddParsedSubObject(genericField6CheckBoxControl)
            literal552 = __BuildControl__control552()
            parser.AddParsedSubObject(literal552)
            genericField6LabelControl = __BuildControlGenericField6Label()
            parser.AddParsedSubObject(genericField6LabelControl)
            literal553 = __BuildControl__control553()
            parser.AddParsedSubObject(literal553)
            genericField6TextboxControl = __BuildControlGenericField6Textbox()
            parser.AddParsedSubObject(genericField6TextboxControl)
            literal554 = __BuildControl__control554()
            parser.AddParsedSubObject(literal554)
            genericField6RequiredCheckBoxControl = __BuildControlGenericField6RequiredCheckBox()
            parser.AddParsedSubObject(genericField6RequiredCheckBoxControl)
            literal555 = __BuildControl__control555()
            parser.AddParsedSubObject(literal555)
            genericField6EncryptCheckBoxControl = __BuildControlGenericField6EncryptCheckBox()
            parser.AddParsedSubObject(genericField6EncryptCheckBoxControl)
            literal556 = __BuildControl__control556()
            parser.AddParsedSubObject(literal556)
            genericField6HideColumnCheckBoxControl = __BuildControlGenericField6HideColumnCheckBox()
            parser.AddParsedSubObject(genericField6HideColumnCheckBoxControl)
            literal557 = __BuildControl__control557()
            parser.AddParsedSubObject(literal557)
            genField6FieldTypeControl = __BuildControlGenField6FieldType()
            parser.AddParsedSubObject(genField6FieldTypeControl)
            literal566 = __BuildControl__control566()
            parser.AddParsedSubObject(literal566)
            passwordField6SettingsControl = __BuildControlPasswordField6Settings()
            parser.AddParsedSubObject(passwordField6SettingsControl)
            literal576 = __BuildControl__control576()
            parser.AddParsedSubObject(literal576)
            selectField6SettingsControl = __BuildControlSelectField6Settings()
            parser.AddParsedSubObject(selectField6SettingsControl)
            literal579 = __BuildControl__control579()
            parser.AddParsedSubObject(literal579)
            radioField6SettingsControl = __BuildControlRadioField6Settings()
            parser.AddParsedSubObject(radioField6SettingsControl)
            literal582 = __BuildControl__control582()
            parser.AddParsedSubObject(literal582)
            ' Generic field 7 begins at child 180 and ends with literal613 at child 199.
            genericField7CheckBoxControl = __BuildControlGenericField7CheckBox()
            parser.AddParsedSubObject(genericField7CheckBoxControl)
            literal583 = __BuildControl__control583()
            parser.AddParsedSubObject(literal583)
            genericField7LabelControl = __BuildControlGenericField7Label()
            parser.AddParsedSubObject(genericField7LabelControl)
            literal584 = __BuildControl__control584()
            parser.AddParsedSubObject(literal584)
            genericField7TextboxControl = __BuildControlGenericField7Textbox()
            parser.AddParsedSubObject(genericField7TextboxControl)
            literal585 = __BuildControl__control585()
            parser.AddParsedSubObject(literal585)
            genericField7RequiredCheckBoxControl = __BuildControlGenericField7RequiredCheckBox()
            parser.AddParsedSubObject(genericField7RequiredCheckBoxControl)
            literal586 = __BuildControl__control586()
            parser.AddParsedSubObject(literal586)
            genericField7EncryptCheckBoxControl = __BuildControlGenericField7EncryptCheckBox()
            parser.AddParsedSubObject(genericField7EncryptCheckBoxControl)
            literal587 = __BuildControl__control587()
            parser.AddParsedSubObject(literal587)
            genericField7HideColumnCheckBoxControl = __BuildControlGenericField7HideColumnCheckBox()
            parser.AddParsedSubObject(genericField7HideColumnCheckBoxControl)
            literal588 = __BuildControl__control588()
            parser.AddParsedSubObject(literal588)
            genField7FieldTypeControl = __BuildControlGenField7FieldType()
            parser.AddParsedSubObject(genField7FieldTypeControl)
            literal597 = __BuildControl__control597()
            parser.AddParsedSubObject(literal597)
            passwordField7SettingsControl = __BuildControlPasswordField7Settings()
            parser.AddParsedSubObject(passwordField7SettingsControl)
            literal607 = __BuildControl__control607()
            parser.AddParsedSubObject(literal607)
            selectField7SettingsControl = __BuildControlSelectField7Settings()
            parser.AddParsedSubObject(selectField7SettingsControl)
            literal610 = __BuildControl__control610()
            parser.AddParsedSubObject(literal610)
            radioField7SettingsControl = __BuildControlRadioField7Settings()
            parser.AddParsedSubObject(radioField7SettingsControl)
            literal613 = __BuildControl__control613()
            parser.AddParsedSubObject(literal613)
            ' Generic field 8 begins at child 200. Its encrypt checkbox, at offset +8, is child
            ' 208.
            genericField8CheckBoxControl = __BuildControlGenericField8CheckBox()
            parser.AddParsedSubObject(genericField8CheckBoxControl)
            literal614 = __BuildControl__control614()
            parser.AddParsedSubObject(literal614)
            genericField8LabelControl = __BuildControlGenericField8Label()
            parser.AddParsedSubObject(genericField8LabelControl)
            literal615 = __BuildControl__control615()
            parser.AddParsedSubObject(literal615)
            genericField8TextboxControl = __BuildControlGenericField8Textbox()
            parser.AddParsedSubObject(genericField8TextboxControl)
            literal616 = __BuildControl__control616()
            parser.AddParsedSubObject(literal616)
            genericField8RequiredCheckBoxControl = __BuildControlGenericField8RequiredCheckBox()
            parser.AddParsedSubObject(genericField8RequiredCheckBoxControl)
            literal617 = __BuildControl__control617()
            parser.AddParsedSubObject(literal617)
            genericField8EncryptCheckBoxControl = __BuildControlGenericField8EncryptCheckBox()
            parser.AddParsedSubObject(genericField8EncryptCheckBoxControl)
            literal618 = __BuildControl__control618()
            parser.AddParsedSubObject(literal618)
            genericField8HideColumnCheckBoxControl = __BuildControlGenericField8HideColumnCheckBox()
            parser.AddParsedSubObject(genericField8HideColumnCheckBoxControl)
            literal619 = __BuildControl__control619()
            parser.AddParsedSubObject(literal619)
            genField8FieldTypeControl = __BuildControlGenField8FieldType()
            parser.AddParsedSubObject(genField8FieldTypeControl)
            literal628 = __BuildControl__control628()
            parser.AddParsedSubObject(literal628)
            passwordField8SettingsControl = __BuildControlPasswordField8Settings()
            parser.AddParsedSubObject(passwordField8SettingsControl)
            literal638 = __BuildControl__control638()
            parser.AddParsedSubObject(literal638)
            selectField8SettingsControl = __BuildControlSelectField8Settings()
            parser.AddParsedSubObject(selectField8SettingsControl)
            literal641 = __BuildControl__control641()
            parser.AddParsedSubObject(literal641)
            radioField8SettingsControl = __BuildControlRadioField8Settings()
            parser.AddParsedSubObject(radioField8SettingsControl)
            literal644 = __BuildControl__control644()
            parser.AddParsedSubObject(literal644)
            ' Generic field 9 begins at child 220 and runs through literal675 at child 239.
            genericField9CheckBoxControl = __BuildControlGenericField9CheckBox()
            parser.AddParsedSubObject(genericField9CheckBoxControl)
            literal645 = __BuildControl__control645()
            parser.AddParsedSubObject(literal645)
            genericField9LabelControl = __BuildControlGenericField9Label()
            parser.AddParsedSubObject(genericField9LabelControl)
            literal646 = __BuildControl__control646()
            parser.AddParsedSubObject(literal646)
            genericField9TextboxControl = __BuildControlGenericField9Textbox()
            parser.AddParsedSubObject(genericField9TextboxControl)
            literal647 = __BuildControl__control647()
            parser.AddParsedSubObject(literal647)
            genericField9RequiredCheckBoxControl = __BuildControlGenericField9RequiredCheckBox()
            parser.AddParsedSubObject(genericField9RequiredCheckBoxControl)
            literal648 = __BuildControl__control648()
            parser.AddParsedSubObject(literal648)
            genericField9EncryptCheckBoxControl = __BuildControlGenericField9EncryptCheckBox()
            parser.AddParsedSubObject(genericField9EncryptCheckBoxControl)
            literal649 = __BuildControl__control649()
            parser.AddParsedSubObject(literal649)
            genericField9HideColumnCheckBoxControl = __BuildControlGenericField9HideColumnCheckBox()
            parser.AddParsedSubObject(genericField9HideColumnCheckBoxControl)
            literal650 = __BuildControl__control650()
            parser.AddParsedSubObject(literal650)
            genField9FieldTypeControl = __BuildControlGenField9FieldType()
            parser.AddParsedSubObject(genField9FieldTypeControl)
            literal659 = __BuildControl__control659()
            parser.AddParsedSubObject(literal659)
            passwordField9SettingsControl = __BuildControlPasswordField9Settings()
            parser.AddParsedSubObject(passwordField9SettingsControl)
            literal669 = __BuildControl__control669()
            parser.AddParsedSubObject(literal669)
            selectField9SettingsControl = __BuildControlSelectField9Settings()
            parser.AddParsedSubObject(selectField9SettingsControl)
            literal672 = __BuildControl__control672()
            parser.AddParsedSubObject(literal672)
            radioField9SettingsControl = __BuildControlRadioField9Settings()
            parser.AddParsedSubObject(radioField9SettingsControl)
            literal675 = __BuildControl__control675()
            parser.AddParsedSubObject(literal675)
            ' Generic field 10, the last, begins at child 240, which is 60 + 20 × 9.
            genericField10CheckBoxControl = __BuildControlGenericField10CheckBox()
            parser.AddParsedSubObject(genericField10CheckBoxControl)
            literal676 = __BuildControl__control676()
            parser.AddParsedSubObject(literal676)
            genericField10LabelControl = __BuildControlGenericField10Label()
            parser.AddParsedSubObject(genericField10LabelControl)
            literal677 = __BuildControl__control677()
            parser.AddParsedSubObject(literal677)
            genericField10TextboxControl = __BuildControlGenericField10Textbox()
            parser.AddParsedSubObject(genericField10TextboxControl)
            literal678 = __BuildControl__control678()
            parser.AddParsedSubObject(literal678)
            genericField10RequiredCheckBoxControl = __BuildControlGenericField10RequiredCheckBox()
            parser.AddParsedSubObject(genericField10RequiredCheckBoxControl)
            literal679 = __BuildControl__control679()
            parser.AddParsedSubObject(literal679)
            genericField10EncryptCheckBoxControl = __BuildControlGenericField10EncryptCheckBox()
            parser.AddParsedSubObject(genericField10EncryptCheckBoxControl)
            literal680 = __BuildControl__control680()
            parser.AddParsedSubObject(literal680)
            genericField10HideColumnCheckBoxControl = __BuildControlGenericField10HideColumnCheckBox()
            parser.AddParsedSubObject(genericField10HideColumnCheckBoxControl)
            literal681 = __BuildControl__control681()
            parser.AddParsedSubObject(literal681)
            ' genField10FieldTypeControl is child 252 (240 + 12), the last type selector added to
            ' the view.
            genField10FieldTypeControl = __BuildControlGenField10FieldType()
            parser.AddParsedSubObject(genField10FieldTypeControl)
            literal690 = __BuildControl__control690()
            parser.AddParsedSubObject(literal690)
            passwordField10SettingsControl = __BuildControlPasswordField10Settings()
            parser.AddParsedSubObject(passwordField10SettingsControl)
            literal700 = __BuildControl__control700()
            parser.AddParsedSubObject(literal700)
            selectField10SettingsControl = __BuildControlSelectField10Settings()
            parser.AddParsedSubObject(selectField10SettingsControl)
            literal703 = __BuildControl__control703()
            parser.AddParsedSubObject(literal703)
            radioField10SettingsControl = __BuildControlRadioField10Settings()
            ' The radio settings panel of field 10 is child 258, offset +18 from the field's start
            ' at 240.
            parser.AddParsedSubObject(radioField10SettingsControl)
            ' This is the last child added, after the radio panel of generic field 10. Nothing
            ' else is added to the view after this line.
            literal706 = __BuildControl__control706()
            ' literal706 is child 259: 59 children before the generic section plus 10 generic
            ' fields times 20. A maintainer checking the view's child count after this method can
            ' expect 259 additions through the parser.
            parser.AddParsedSubObject(literal706)
            ' Me is held as the concrete page type so the trace call below is made through
            ' passwords_templates_edit_aspx.
            Dim page As passwords_templates_edit_aspx = Me
            ' New Object(4) declares the upper bound, not the length, so the array has five slots,
            ' 0 through 4. All five are filled below.
            Dim traceData As Object() = New Object(4) {}
            ' Slot 0 holds the view built in this method; the remaining slots take fixed values.
            traceData(0) = pageView
            ' Slot 1 is set to Nothing explicitly. A new Object array already holds Nothing in
            ' each element, so this assignment does not change the value; it only shows that slot
            ' 1 carries no object.
            traceData(1) = Nothing
            ' 96118 is an Integer literal, so it is boxed as Integer when stored in the Object
            ' array. It is the same on every call and is not derived from the view or its
            ' children.
            traceData(2) = 96118
            ' 69587 is likewise stored as a boxed Integer. Neither this value nor the one in slot
            ' 2 is computed in this method, so adding or removing children above leaves both
            ' unchanged.
            traceData(3) = 69587
            ' False is stored as a boxed Boolean. With slots 1 to 4 fixed, the only part of
            ' traceData that differs from one call to the next is the new view instance in slot 0.
            traceData(4) = False
            ' This call comes once, after every child has been added, so the view in slot 0
            ' already carries its complete set of children when it is passed.
            page.__PageInspector_SetTraceData(traceData)
            ' By this point the view has received all 259 children. The returned reference is the
            ' same instance that went into traceData slot 0 and into the CustomizeFieldsPage
            ' field.
            result = pageView
            ' Nothing in this method catches exceptions. If any build call or AddParsedSubObject
            ' throws, the method exits before this return, and CustomizeFieldsPage is left
            ' referring to a view that holds only the children added before the failure.
            Return result
        End Function
    End Class
End Namespace
