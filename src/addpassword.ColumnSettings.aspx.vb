' Configures the add-password form from the column settings of the current password list.
' ApplyColumnSettings fetches a table through
' Passwordstate.PasswordList.QueryPasswordListColumnSettings for Session("PasswordListID"). If the
' table is empty, it applies a fixed default layout. Otherwise, for each row, it splits every
' column's semicolon-separated settings string and sets div visibility, required marks and
' required-field validators from the parts. For the ten generic fields it first copies the
' visibility flag, type code and generator ID of every field into page controls, then reads those
' controls back to label each visible field, show one of six input kinds and aim the validator at
' that input. Any failure is caught, written to the session and logged rather than raised, and
' leaves the form as far as it got.
Imports System.Data
Imports System.Data.SqlClient
Imports Telerik.Web.UI
Imports System.Security.Cryptography.X509Certificates
Imports System.Net.Security
Imports System.Security.Cryptography
Imports BaseLogicLib
Imports System.Web.HttpContext

Partial Class passwords_shared_addpassword
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' This sets which fields of the add-password form are visible, which are marked required and
    ''' which validators are enabled. It uses the column settings of the list held in
    ''' Session("PasswordListID"). With no settings row, a fixed default layout applies. Otherwise
    ''' each column's semicolon-separated settings string drives its controls, and each generic
    ''' field also gets its label, input type and choices. Any exception is stored in the session
    ''' and logged, not raised.
    ''' </summary>
    Sub ApplyColumnSettings()
        ' The empty table created here is only a placeholder, because the query result replaces it
        ' on the next assignment. If the query itself throws, the variable still points at this
        ' empty table, but the Catch never looks at it and the cleanup after the branches is
        ' skipped.
        Dim AdvancedSettings As New DataTable
        ' One Try covers the query, the parsing of every settings string and every control update.
        ' A failure anywhere, including in the database call, jumps straight to the Catch.
        ' Controls set before the failing line keep their new state, and those after it keep their
        ' old one.
        Try
            ' Session("PasswordListID") must hold the current list before this runs. It is passed
            ' on unchecked.
            AdvancedSettings = Passwordstate.PasswordList.QueryPasswordListColumnSettings(Session("PasswordListID"))

            ' These arrays are assigned only in the Else branch. In the default branch they stay
            ' Nothing and are never read.
            Dim UserName_Settings() As String
            ' Description is read only at positions 0 and 1, so its string needs at least two
            ' parts, for example "True;False". With a single part, reading position 1 throws
            ' IndexOutOfRangeException into the Catch. By then the user name and the generic field
            ' staging controls have already been changed.
            Dim Description_Settings() As String
            ' Account type also needs two parts. It is the one standard column where both parts
            ' feed its validator.
            Dim AccountType_Settings() As String
            ' URL needs two parts as well. Its position 0 matters twice: once for URLDiv and once,
            ' indirectly through the URL control's Visible value, for the Browser Form Fields tab.
            Dim URL_Settings() As String
            ' Password needs two parts, and they drive several groups of controls at once: the
            ' password field, the confirm field, CompareValidator1, and the strength divs when
            ' strength display is on.
            Dim Password_Settings() As String
            ' Only position 0 of the strength string is read, so a single part such as "True" is
            ' enough. Any further parts are ignored.
            Dim PasswordStrength_Settings() As String
            ' Expiry date needs two parts, visible then required. It is read only after every
            ' column above it has been applied.
            Dim ExpiryDate_Settings() As String
            ' Notes needs two parts. Position 0 switches the Notes tab of RadTabStrip1, not a div,
            ' and position 1 drives the required mark and validator.
            Dim Notes_Settings() As String
            ' Every generic string is read at positions 0, 3 and 5 for each row, and at 1 and 2
            ' only when the field is visible, so six parts is the minimum. Position 6 is read only
            ' for a visible drop-down or radio field, which therefore needs seven. Position 4 is
            ' not read by this method. In "True;True;Site;4;;0;Prod,Test" it is the empty part.
            Dim GenericField1_Settings() As String
            Dim GenericField2_Settings() As String
            Dim GenericField3_Settings() As String
            Dim GenericField4_Settings() As String
            Dim GenericField5_Settings() As String
            Dim GenericField6_Settings() As String
            Dim GenericField7_Settings() As String
            Dim GenericField8_Settings() As String
            Dim GenericField9_Settings() As String
            Dim GenericField10_Settings() As String

            ' With no settings row, the title, user name, description, password, confirm password,
            ' strength, expiry date and notes are shown. Account type, URL and all ten generic
            ' fields are hidden, and no field is required.
            If AdvancedSettings.Rows.Count = 0 Then
                ' Title
                TitleDiv.Visible = True

                ' UserNane
                UserNameDiv.Visible = True
                ' The Boolean is stored as the text "True". Code reading this label must compare
                ' against "True" or "False".
                UserNameVisible.Text = True
                ' User name is shown but optional here. The asterisk and the validator are
                ' switched as a pair, so the form never marks the field as required without also
                ' enforcing it, or the other way round.
                UserName_Required.Visible = False
                UserName_RequiredFieldValidator.Enabled = False

                ' Description
                DescriptionDiv.Visible = True
                ' Description is shown and optional. With its validator disabled, an empty
                ' description posts without a validation error.
                Description_Required.Visible = False
                Description_RequiredFieldValidator.Enabled = False

                ' AccountType
                AccountTypeDiv.Visible = False
                ' Account type is hidden. Its mark and validator are turned off too, so an input
                ' the user cannot see can never fail validation.
                AccountType_Required.Visible = False
                AccountType_RequiredFieldValidator.Enabled = False

                ' URL
                URLDiv.Visible = False
                ' URL is hidden. The Browser Form Fields tab step exists only in the settings
                ' branch, so in this layout that tab keeps whatever visibility the markup gives
                ' it.
                URL_Required.Visible = False
                URL_RequiredFieldValidator.Enabled = False

                ' Password 
                PasswordDiv.Visible = True
                ' Password visibility is kept as text in the same way as UserNameVisible, so both
                ' labels read "True" in this layout.
                PasswordVisible.Text = True
                ' The password itself is optional here: it has no asterisk and no required check,
                ' so an empty password passes the required check.
                Password_Required.Visible = False
                Password_RequiredFieldValidator.Enabled = False
                ' In this default layout the compare check and both password required validators
                ' are all off.
                CompareValidator1.Enabled = False

                ' ConfirmPassword 
                ConfirmPasswordDiv.Visible = True
                ' Confirm password is shown next to the password and is optional in the same way.
                ' CompareValidator1 is disabled above, so that validator does not compare the two
                ' entries in this layout.
                ConfirmPassword_Required.Visible = False
                ConfirmPassword_RequiredFieldValidator.Enabled = False

                ' Password Strength
                PasswordStrengthDiv.Visible = True

                ' ExpiryDate
                ExpiryDateDiv.Visible = True
                ' Expiry date is shown and optional. Of the strength controls, this branch sets
                ' only PasswordStrengthDiv. PasswordComplianceStrengthDiv, StrengthStatusDiv,
                ' line1, line2, PasswordStrengthVisible and StrengthStatus keep what the markup
                ' gives them.
                ExpiryDate_Required.Visible = False
                ExpiryDate_RequiredFieldValidator.Enabled = False

                ' Notes
                NotesDiv.Visible = True
                ' Notes show through NotesDiv here. The settings branch switches the Notes tab
                ' instead and never writes NotesDiv, while this branch never writes that tab. Each
                ' branch therefore leaves the other's control as the markup has it.
                Notes_Required.Visible = False
                Notes_RequiredFieldValidator.Enabled = False

                ' GenericField1
                GenericField1Div.Visible = False
                ' This branch does not set the generic field check boxes, type labels, generator
                ' IDs or captions. Only visibility and the required state are set.
                GenericField1_Required.Visible = False
                ' Generic field 1 is hidden and unenforced. Its label, validator message,
                ' validator target, type divs and choice lists are not touched, so they keep what
                ' the markup sets.
                GenericField1_RequiredFieldValidator.Enabled = False

                ' GenericField2
                GenericField2Div.Visible = False
                ' Field 2 gets the same hidden, unenforced state as field 1, and the pattern
                ' repeats unchanged for fields 3 to 10.
                GenericField2_Required.Visible = False
                GenericField2_RequiredFieldValidator.Enabled = False

                ' GenericField3
                GenericField3Div.Visible = False
                GenericField3_Required.Visible = False
                GenericField3_RequiredFieldValidator.Enabled = False

                ' GenericField4
                GenericField4Div.Visible = False
                GenericField4_Required.Visible = False
                GenericField4_RequiredFieldValidator.Enabled = False

                ' GenericField5
                GenericField5Div.Visible = False
                GenericField5_Required.Visible = False
                GenericField5_RequiredFieldValidator.Enabled = False

                ' GenericField6
                GenericField6Div.Visible = False
                GenericField6_Required.Visible = False
                GenericField6_RequiredFieldValidator.Enabled = False

                ' GenericField7
                GenericField7Div.Visible = False
                GenericField7_Required.Visible = False
                GenericField7_RequiredFieldValidator.Enabled = False

                ' GenericField8
                GenericField8Div.Visible = False
                GenericField8_Required.Visible = False
                GenericField8_RequiredFieldValidator.Enabled = False

                ' GenericField9
                GenericField9Div.Visible = False
                GenericField9_Required.Visible = False
                GenericField9_RequiredFieldValidator.Enabled = False

                ' GenericField10
                GenericField10Div.Visible = False
                GenericField10_Required.Visible = False
                ' This completes the default layout. Among the controls this branch sets, no
                ' required mark is visible and no required validator is enabled.
                GenericField10_RequiredFieldValidator.Enabled = False
            Else
                ' Each settings string is split on ";" and read by position. The standard columns
                ' use only position 0 (visible) and position 1 (required). The generic fields also
                ' use 2 (label), 3 (type code), 5 (password generator ID) and 6 (comma-separated
                ' choices). For example, "True;True;Site;4;;0;Prod,Test" splits into seven parts:
                ' a visible, required drop-down labelled Site with the choices Prod and Test.
                ' Every row overwrites all the controls set by the row before it, so with several
                ' rows the last one decides. The one exception is choice items, which are
                ' appended, so each row adds its own set.
                For Each objRow As DataRow In AdvancedSettings.Rows
                    ' Title
                    TitleDiv.Visible = True

                    ' UserNane
                    UserName_Settings = objRow("UserName_Settings").Split(New Char() {";"c})

                    ' Description
                    Description_Settings = objRow("Description_Settings").Split(New Char() {";"c})

                    ' AccountType
                    AccountType_Settings = objRow("AccountType_Settings").Split(New Char() {";"c})

                    ' URL
                    URL_Settings = objRow("URL_Settings").Split(New Char() {";"c})

                    ' Password 
                    Password_Settings = objRow("Password_Settings").Split(New Char() {";"c})

                    ' Password Strength
                    PasswordStrength_Settings = objRow("PasswordStrength_Settings").Split(New Char() {";"c})

                    ' ExpiryDate
                    ExpiryDate_Settings = objRow("ExpiryDate_Settings").Split(New Char() {";"c})

                    ' Notes
                    Notes_Settings = objRow("Notes_Settings").Split(New Char() {";"c})

                    ' GenericField1
                    GenericField1_Settings = objRow("GenericField1_Settings").Split(New Char() {";"c})

                    ' GenericField2
                    GenericField2_Settings = objRow("GenericField2_Settings").Split(New Char() {";"c})

                    ' GenericField3
                    GenericField3_Settings = objRow("GenericField3_Settings").Split(New Char() {";"c})

                    ' GenericField4
                    GenericField4_Settings = objRow("GenericField4_Settings").Split(New Char() {";"c})

                    ' GenericField5
                    GenericField5_Settings = objRow("GenericField5_Settings").Split(New Char() {";"c})

                    ' GenericField6
                    GenericField6_Settings = objRow("GenericField6_Settings").Split(New Char() {";"c})

                    ' GenericField7
                    GenericField7_Settings = objRow("GenericField7_Settings").Split(New Char() {";"c})

                    ' GenericField8
                    GenericField8_Settings = objRow("GenericField8_Settings").Split(New Char() {";"c})

                    ' GenericField9
                    GenericField9_Settings = objRow("GenericField9_Settings").Split(New Char() {";"c})

                    ' GenericField10 
                    GenericField10_Settings = objRow("GenericField10_Settings").Split(New Char() {";"c})

                    ' Set all of our generic field controls
                    GenericField1PasswordGeneratorID.Text = GenericField1_Settings(5)
                    ' Position 5 is read for all ten generic fields before any column is applied.
                    ' A generic settings string with fewer than six parts therefore throws
                    ' IndexOutOfRangeException in this group. The Catch then ends the method, and
                    ' none of the standard columns below are set from the row.
                    GenericField2PasswordGeneratorID.Text = GenericField2_Settings(5)
                    ' Each generator ID is copied from position 5 as text for every field, hidden
                    ' ones included. This method writes these labels but never reads them back.
                    GenericField3PasswordGeneratorID.Text = GenericField3_Settings(5)
                    GenericField4PasswordGeneratorID.Text = GenericField4_Settings(5)
                    GenericField5PasswordGeneratorID.Text = GenericField5_Settings(5)
                    ' The labels are filled in field order. If one of these reads fails, the
                    ' labels for lower-numbered fields already hold this row's IDs, while the rest
                    ' keep their earlier text.
                    GenericField6PasswordGeneratorID.Text = GenericField6_Settings(5)
                    GenericField7PasswordGeneratorID.Text = GenericField7_Settings(5)
                    GenericField8PasswordGeneratorID.Text = GenericField8_Settings(5)
                    GenericField9PasswordGeneratorID.Text = GenericField9_Settings(5)
                    ' With several rows, these ten labels end up holding the values of the last
                    ' row that got this far. The check boxes and type labels below behave the same
                    ' way.
                    GenericField10PasswordGeneratorID.Text = GenericField10_Settings(5)

                    ' Position 0 is copied into a check box here and read back below through
                    ' Checked to decide whether each generic field is shown. The text must convert
                    ' to Boolean, as "True" or "False" does. Anything else throws
                    ' InvalidCastException into the Catch, and because this runs for all ten
                    ' fields first, one bad value stops the whole row.
                    GenericField1_Visible.Checked = GenericField1_Settings(0)
                    ' The check box is the hand-off between parsing and display. The If tests
                    ' further down read Checked, not the string, so each field's visibility is
                    ' settled here for the rest of the row.
                    GenericField2_Visible.Checked = GenericField2_Settings(0)
                    GenericField3_Visible.Checked = GenericField3_Settings(0)
                    GenericField4_Visible.Checked = GenericField4_Settings(0)
                    ' Like the IDs above, the check boxes are filled in order. A bad position 0 in
                    ' field 4 therefore leaves fields 1 to 3 updated and fields 4 to 10 unchanged.
                    GenericField5_Visible.Checked = GenericField5_Settings(0)
                    GenericField6_Visible.Checked = GenericField6_Settings(0)
                    GenericField7_Visible.Checked = GenericField7_Settings(0)
                    GenericField8_Visible.Checked = GenericField8_Settings(0)
                    GenericField9_Visible.Checked = GenericField9_Settings(0)
                    GenericField10_Visible.Checked = GenericField10_Settings(0)

                    ' Position 3, the type code, is kept as label text. The Select Case below
                    ' compares it as a number.
                    GenericField1FieldType.Text = GenericField1_Settings(3)
                    ' The type code is stored for hidden fields too. For them the Select Case is
                    ' skipped and the stored text is left unread.
                    GenericField2FieldType.Text = GenericField2_Settings(3)
                    GenericField3FieldType.Text = GenericField3_Settings(3)
                    GenericField4FieldType.Text = GenericField4_Settings(3)
                    GenericField5FieldType.Text = GenericField5_Settings(3)
                    ' Nothing here checks that the code is numeric or in range. Both matter only
                    ' in the Select Case, which runs for visible fields alone.
                    GenericField6FieldType.Text = GenericField6_Settings(3)
                    GenericField7FieldType.Text = GenericField7_Settings(3)
                    GenericField8FieldType.Text = GenericField8_Settings(3)
                    GenericField9FieldType.Text = GenericField9_Settings(3)
                    GenericField10FieldType.Text = GenericField10_Settings(3)

                    ' UserNane
                    UserNameDiv.Visible = UserName_Settings(0)
                    ' As with the default branch, the visibility is stored as the text "True" or
                    ' "False".
                    UserNameVisible.Text = UserName_Settings(0)
                    ' The required mark and validator follow position 1 whatever position 0 says.
                    ' The same holds for the description, URL, password, expiry and notes columns
                    ' below.
                    UserName_Required.Visible = UserName_Settings(1)
                    ' Example: "False;True" hides UserNameDiv and stores "False" in
                    ' UserNameVisible, yet shows the required mark and enables the validator.
                    UserName_RequiredFieldValidator.Enabled = UserName_Settings(1)

                    ' Description
                    DescriptionDiv.Visible = Description_Settings(0)
                    ' Positions 0 and 1 are converted from text to Boolean implicitly on
                    ' assignment, so each must read as True or False for the row to continue.
                    Description_Required.Visible = Description_Settings(1)
                    Description_RequiredFieldValidator.Enabled = Description_Settings(1)

                    ' AccountType
                    AccountTypeDiv.Visible = AccountType_Settings(0)
                    ' Example: "False;True" shows the required mark, while the If below keeps the
                    ' validator disabled because position 0 is false.
                    AccountType_Required.Visible = AccountType_Settings(1)
                    ' Account type is the only standard column whose validator also depends on
                    ' visibility. It is enabled only when position 0 and position 1 are both true.
                    ' Its required mark still follows position 1 alone.
                    If AccountType_Settings(0) Then
                        ' The If condition converts position 0 from text to Boolean, the same
                        ' conversion the div assignment above uses, so both agree on whether the
                        ' field is visible.
                        AccountType_RequiredFieldValidator.Enabled = AccountType_Settings(1)
                    Else
                        ' A hidden account type therefore never blocks submission, whatever
                        ' position 1 holds.
                        AccountType_RequiredFieldValidator.Enabled = False
                    End If

                    ' URL
                    URLDiv.Visible = URL_Settings(0)
                    URL_Required.Visible = URL_Settings(1)
                    URL_RequiredFieldValidator.Enabled = URL_Settings(1)
                    ' A server control's Visible reads False when the control or any of its
                    ' containers is hidden. This test therefore depends on the URL control and its
                    ' containers rather than on URL_Settings(0) directly. It picks up the value
                    ' just given to URLDiv only if URL sits inside that div.
                    If URL.Visible = True Then
                        ' The tab is found by its text, so the tab in markup must carry exactly
                        ' this text. If no tab is found, the result is Nothing and the next line
                        ' throws into the Catch.
                        Dim objBrowserFormFieldsItem As ControlItem = RadTabStrip1.FindTabByText("Browser Form Fields")
                        ' This method only ever makes this tab visible; it never hides it.
                        objBrowserFormFieldsItem.Visible = True
                    End If

                    ' Password 
                    PasswordDiv.Visible = Password_Settings(0)
                    ' The password visibility is stored as the text "True" or "False".
                    PasswordVisible.Text = Password_Settings(0)
                    ' Example: "True;False" shows the password and confirm fields without
                    ' asterisks and disables both required validators. It still enables
                    ' CompareValidator1, so the two entries are compared.
                    Password_Required.Visible = Password_Settings(1)
                    Password_RequiredFieldValidator.Enabled = Password_Settings(1)
                    ' The compare check follows the password column's visibility, position 0. The
                    ' two required validators follow position 1.
                    CompareValidator1.Enabled = Password_Settings(0)

                    ' Confirm password has no settings string of its own. It reuses the password
                    ' column's position 0 and position 1.
                    ConfirmPasswordDiv.Visible = Password_Settings(0)
                    ' Because the confirm field copies these parts, hiding the password hides the
                    ' confirm field too, and requiring one requires both.
                    ConfirmPassword_Required.Visible = Password_Settings(1)
                    ' Example: "True;True" shows both fields with asterisks and enables their two
                    ' required validators as well as the compare check.
                    ConfirmPassword_RequiredFieldValidator.Enabled = Password_Settings(1)

                    ' This step hides the strength and status elements when the password column is
                    ' hidden. The strength block below runs afterwards and sets
                    ' PasswordStrengthDiv and PasswordComplianceStrengthDiv again from the
                    ' strength column. With strength turned on, those two divs follow the
                    ' password column's visibility. StrengthStatusDiv, line1 and line2 are not
                    ' touched again and stay hidden.
                    If Password_Settings(0) = False Then
                        ' This block can only hide. When position 0 is true nothing here runs, and
                        ' these five controls keep their earlier state. For StrengthStatusDiv,
                        ' line1 and line2, that means whatever the markup or an earlier row left.
                        PasswordStrengthDiv.Visible = False
                        PasswordComplianceStrengthDiv.Visible = False
                        ' StrengthStatusDiv, line1 and line2 are written nowhere else in the
                        ' settings branch. Once a row hides them, they stay hidden for the rest of
                        ' the method.
                        StrengthStatusDiv.Visible = False
                        line1.Visible = False
                        line2.Visible = False
                    End If

                    ' Password Strength
                    If PasswordStrength_Settings(0) = False Then
                        ' With strength off, both strength divs are hidden whatever the password
                        ' column says.
                        PasswordStrengthDiv.Visible = False
                        PasswordComplianceStrengthDiv.Visible = False
                        ' The strength setting is stored as the text "False". Code reading it must
                        ' compare against the strings "True" and "False".
                        PasswordStrengthVisible.Text = False
                        ' Label text is written out as HTML, so &nbsp; renders as a non-breaking
                        ' space. The word "Strength" is dropped when strength display is off.
                        StrengthStatus.Text = "Status:&nbsp;"
                    Else
                        ' Worked case: password "False;True" with strength "True" sets both divs
                        ' to False here even though strength is on. The password and confirm
                        ' validators stay enabled through position 1.
                        PasswordStrengthDiv.Visible = Password_Settings(0)
                        PasswordComplianceStrengthDiv.Visible = Password_Settings(0)
                        ' The strength setting is stored as the text "True".
                        PasswordStrengthVisible.Text = True
                        ' The label gets the longer text whenever strength is on, even when the
                        ' password column, and so the strength divs, are hidden.
                        StrengthStatus.Text = "Strength Status:&nbsp;"
                    End If

                    ' ExpiryDate
                    ExpiryDateDiv.Visible = ExpiryDate_Settings(0)
                    ' Expiry date follows position 0 for visibility and position 1 for required,
                    ' like the other standard columns.
                    ExpiryDate_Required.Visible = ExpiryDate_Settings(1)
                    ExpiryDate_RequiredFieldValidator.Enabled = ExpiryDate_Settings(1)

                    ' Notes
                    Dim objNotesItem As ControlItem = RadTabStrip1.FindTabByText("Notes")
                    ' Notes visibility switches the "Notes" tab, not NotesDiv. The tab is found by
                    ' its text, so a missing or renamed tab gives Nothing and throws on this line.
                    objNotesItem.Visible = Notes_Settings(0)
                    ' The required mark and validator follow position 1 even when the Notes tab is
                    ' hidden.
                    Notes_Required.Visible = Notes_Settings(1)
                    Notes_RequiredFieldValidator.Enabled = Notes_Settings(1)

                    ' GenericField1
                    If GenericField1_Visible.Checked Then
                        ' An empty name falls back to "Generic Field 1". The validator's
                        ' ErrorMessage is set only in the named branch, so an unnamed field keeps
                        ' the message it already had.
                        If GenericField1_Settings(2) = "" Then
                            ' The fallback is a fixed string, so it is assigned without encoding.
                            GenericField1Label.Text = "Generic Field 1"
                        Else
                            ' HtmlEncode makes characters such as < and & in the stored name show
                            ' as literal text in the label.
                            GenericField1Label.Text = Web.HttpUtility.HtmlEncode(GenericField1_Settings(2))
                            ' Example: the name "A&B" gives the label "A&amp;B", which renders as
                            ' A&B, and the message "A&amp;B is a required field".
                            GenericField1_RequiredFieldValidator.ErrorMessage = Web.HttpUtility.HtmlEncode(GenericField1_Settings(2)) + " is a required field"
                        End If
                        ' The outer div and the required setting are applied before the type is
                        ' examined. A field with an unknown type code still shows its outer div
                        ' and required mark.
                        GenericField1Div.Visible = True
                        ' Position 1 is converted to Boolean here only because the field is
                        ' visible. For a hidden field it is never read, so a bad value there
                        ' causes no error.
                        GenericField1_Required.Visible = GenericField1_Settings(1)
                        ' If position 1 is "True" but the type code matches no case, the validator
                        ' is enabled while its target is whatever ControlToValidate already held.
                        GenericField1_RequiredFieldValidator.Enabled = GenericField1_Settings(1)
                        ' This Select Case compares the type text with numeric cases, so VB
                        ' converts the text to a number: "4" matches Case 4, and non-numeric text
                        ' throws InvalidCastException, which the Catch records. A code outside 1
                        ' to 7 matches no case. Then none of the six inner divs is switched, and
                        ' the validator keeps the target it had before. As the div names show, 1
                        ' is text, 2 free text, 3 password, 4 drop-down, 5 radio and 6 date.
                        Select Case GenericField1FieldType.Text
                            ' Because the text is compared as a number, "01" matches this case
                            ' just as "1" does.
                            Case 1
                                ' Every case writes all six inner divs. When a later row changes a
                                ' field's type, the input shown for the earlier type is hidden
                                ' again.
                                GenericField1TextDiv.Visible = True
                                GenericField1FreeTextDiv.Visible = False
                                GenericField1PasswordDiv.Visible = False
                                GenericField1SelectDiv.Visible = False
                                GenericField1RadioDiv.Visible = False
                                GenericField1DateDiv.Visible = False
                                ' Each type case points the one required validator at the ID of
                                ' the input it shows. The required check then follows the visible
                                ' input, and the ID given here must match that input's ID in
                                ' markup.
                                GenericField1_RequiredFieldValidator.ControlToValidate = "GenericField1"
                            ' Type 2 differs from type 1 only in which inner div shows and which
                            ' input the validator checks.
                            Case 2
                                GenericField1TextDiv.Visible = False
                                GenericField1FreeTextDiv.Visible = True
                                GenericField1PasswordDiv.Visible = False
                                GenericField1SelectDiv.Visible = False
                                GenericField1RadioDiv.Visible = False
                                GenericField1DateDiv.Visible = False
                                GenericField1_RequiredFieldValidator.ControlToValidate = "GenericField1FreeText"
                            ' Example: type "3" shows only GenericField1PasswordDiv and points the
                            ' validator at GenericField1Password.
                            Case 3
                                GenericField1TextDiv.Visible = False
                                GenericField1FreeTextDiv.Visible = False
                                GenericField1PasswordDiv.Visible = True
                                GenericField1SelectDiv.Visible = False
                                GenericField1RadioDiv.Visible = False
                                GenericField1DateDiv.Visible = False
                                GenericField1_RequiredFieldValidator.ControlToValidate = "GenericField1Password"
                            ' Type 4 is the first of the two cases that read position 6.
                            Case 4
                                GenericField1TextDiv.Visible = False
                                GenericField1FreeTextDiv.Visible = False
                                GenericField1PasswordDiv.Visible = False
                                GenericField1SelectDiv.Visible = True
                                GenericField1RadioDiv.Visible = False
                                GenericField1DateDiv.Visible = False
                                ' Position 6 is split on "," and each piece becomes both the text
                                ' and the value of an item. Pieces are not trimmed, so "A, B"
                                ' gives "A" and " B", and a choice cannot contain a comma. An
                                ' empty position 6 gives one item with empty text. Items are added
                                ' to whatever the combo box already holds; they do not replace it.
                                Dim pairs() As String = GenericField1_Settings(6).Split(",")
                                ' Count equals the array's length here, and the pieces are walked
                                ' in order, so items appear in the order they are written in
                                ' position 6.
                                For x As Integer = 0 To pairs.Count - 1 Step +1
                                    ' The same string becomes both text and value, so the value
                                    ' posted back for a choice equals the text the user saw.
                                    Dim rcbi As New RadComboBoxItem(pairs(x).ToString, pairs(x).ToString)
                                    GenericField1Select.Items.Add(rcbi)
                                Next
                                ' The drop-down gets no preselected item from this method.
                                GenericField1_RequiredFieldValidator.ControlToValidate = "GenericField1Select"
                            Case 5
                                GenericField1TextDiv.Visible = False
                                GenericField1FreeTextDiv.Visible = False
                                GenericField1PasswordDiv.Visible = False
                                GenericField1SelectDiv.Visible = False
                                GenericField1RadioDiv.Visible = True
                                GenericField1DateDiv.Visible = False
                                ' The radio list is filled from position 6 the same way as the
                                ' drop-down, but with ListItem objects and a preselected first
                                ' entry.
                                Dim pairs() As String = GenericField1_Settings(6).Split(",")
                                For x As Integer = 0 To pairs.Count - 1 Step +1
                                    ' Example: "Yes,No" adds two items, with Yes preselected and
                                    ' No not.
                                    Dim rcbi As ListItem = New ListItem
                                    rcbi.Text = pairs(x).ToString
                                    rcbi.Value = pairs(x).ToString
                                    ' Only the first choice is preselected. The radio list
                                    ' therefore posts that value without user action, and a
                                    ' required check on it passes unless the first choice is empty
                                    ' text.
                                    If x = 0 Then
                                        rcbi.Selected = True
                                    End If
                                    ' Items are appended to the list, so a second row of type 5
                                    ' adds its own choices after those of the first.
                                    GenericField1Radio.Items.Add(rcbi)
                                Next
                                GenericField1_RequiredFieldValidator.ControlToValidate = "GenericField1Radio"
                            ' Type 6 reads no position 6, so a six-part string is enough for a
                            ' date field.
                            Case 6
                                GenericField1TextDiv.Visible = False
                                GenericField1FreeTextDiv.Visible = False
                                GenericField1PasswordDiv.Visible = False
                                GenericField1SelectDiv.Visible = False
                                GenericField1RadioDiv.Visible = False
                                GenericField1DateDiv.Visible = True
                                GenericField1_RequiredFieldValidator.ControlToValidate = "GenericField1Date"
                            ' Type 7 shows the same single-line text box and uses the same
                            ' validator target as type 1. This method does not tell the two apart.
                            Case 7
                                GenericField1TextDiv.Visible = True
                                GenericField1FreeTextDiv.Visible = False
                                GenericField1PasswordDiv.Visible = False
                                GenericField1SelectDiv.Visible = False
                                GenericField1RadioDiv.Visible = False
                                GenericField1DateDiv.Visible = False
                                GenericField1_RequiredFieldValidator.ControlToValidate = "GenericField1"
                        End Select
                    Else
                        ' A hidden generic field gets its mark and validator switched off,
                        ' whatever position 1 says.
                        GenericField1Div.Visible = False
                        ' Only the outer div, the mark and the validator change here. The label,
                        ' message, validator target, inner divs and choice lists keep whatever an
                        ' earlier row or the markup set.
                        GenericField1_Required.Visible = False
                        GenericField1_RequiredFieldValidator.Enabled = False
                    End If

                    ' GenericField2
                    If GenericField2_Visible.Checked Then
                        ' The same steps as GenericField1, using the GenericField2 controls and
                        ' settings. The fallback label carries the number 2.
                        If GenericField2_Settings(2) = "" Then
                            ' Example: "True;True;;2;;0" shows field 2 with the fallback label and
                            ' the free-text input, marked required. The validator is aimed at
                            ' GenericField2FreeText, and its message is left as it was.
                            GenericField2Label.Text = "Generic Field 2"
                        Else
                            GenericField2Label.Text = Web.HttpUtility.HtmlEncode(GenericField2_Settings(2))
                            ' Message and label use the same encoded name, so the error text names
                            ' the field as the form shows it.
                            GenericField2_RequiredFieldValidator.ErrorMessage = Web.HttpUtility.HtmlEncode(GenericField2_Settings(2)) + " is a required field"
                        End If
                        GenericField2Div.Visible = True
                        GenericField2_Required.Visible = GenericField2_Settings(1)
                        GenericField2_RequiredFieldValidator.Enabled = GenericField2_Settings(1)
                        ' The value compared here is the label text copied from position 3 earlier
                        ' in this row, not the settings array itself.
                        Select Case GenericField2FieldType.Text
                            Case 1
                                GenericField2TextDiv.Visible = True
                                GenericField2FreeTextDiv.Visible = False
                                GenericField2PasswordDiv.Visible = False
                                GenericField2SelectDiv.Visible = False
                                GenericField2RadioDiv.Visible = False
                                GenericField2DateDiv.Visible = False
                                GenericField2_RequiredFieldValidator.ControlToValidate = "GenericField2"
                            Case 2
                                GenericField2TextDiv.Visible = False
                                GenericField2FreeTextDiv.Visible = True
                                GenericField2PasswordDiv.Visible = False
                                GenericField2SelectDiv.Visible = False
                                GenericField2RadioDiv.Visible = False
                                GenericField2DateDiv.Visible = False
                                GenericField2_RequiredFieldValidator.ControlToValidate = "GenericField2FreeText"
                            Case 3
                                GenericField2TextDiv.Visible = False
                                GenericField2FreeTextDiv.Visible = False
                                GenericField2PasswordDiv.Visible = True
                                GenericField2SelectDiv.Visible = False
                                GenericField2RadioDiv.Visible = False
                                GenericField2DateDiv.Visible = False
                                GenericField2_RequiredFieldValidator.ControlToValidate = "GenericField2Password"
                            Case 4
                                GenericField2TextDiv.Visible = False
                                GenericField2FreeTextDiv.Visible = False
                                GenericField2PasswordDiv.Visible = False
                                GenericField2SelectDiv.Visible = True
                                GenericField2RadioDiv.Visible = False
                                GenericField2DateDiv.Visible = False
                                ' Example: "Red,Green,Blue" adds three items to
                                ' GenericField2Select, each with matching text and value.
                                Dim pairs() As String = GenericField2_Settings(6).Split(",")
                                For x As Integer = 0 To pairs.Count - 1 Step +1
                                    Dim rcbi As New RadComboBoxItem(pairs(x).ToString, pairs(x).ToString)
                                    GenericField2Select.Items.Add(rcbi)
                                Next
                                GenericField2_RequiredFieldValidator.ControlToValidate = "GenericField2Select"
                            Case 5
                                GenericField2TextDiv.Visible = False
                                GenericField2FreeTextDiv.Visible = False
                                GenericField2PasswordDiv.Visible = False
                                GenericField2SelectDiv.Visible = False
                                GenericField2RadioDiv.Visible = True
                                GenericField2DateDiv.Visible = False
                                Dim pairs() As String = GenericField2_Settings(6).Split(",")
                                For x As Integer = 0 To pairs.Count - 1 Step +1
                                    Dim rcbi As ListItem = New ListItem
                                    rcbi.Text = pairs(x).ToString
                                    rcbi.Value = pairs(x).ToString
                                    If x = 0 Then
                                        rcbi.Selected = True
                                    End If
                                    GenericField2Radio.Items.Add(rcbi)
                                Next
                                GenericField2_RequiredFieldValidator.ControlToValidate = "GenericField2Radio"
                            Case 6
                                GenericField2TextDiv.Visible = False
                                GenericField2FreeTextDiv.Visible = False
                                GenericField2PasswordDiv.Visible = False
                                GenericField2SelectDiv.Visible = False
                                GenericField2RadioDiv.Visible = False
                                GenericField2DateDiv.Visible = True
                                GenericField2_RequiredFieldValidator.ControlToValidate = "GenericField2Date"
                            Case 7
                                GenericField2TextDiv.Visible = True
                                GenericField2FreeTextDiv.Visible = False
                                GenericField2PasswordDiv.Visible = False
                                GenericField2SelectDiv.Visible = False
                                GenericField2RadioDiv.Visible = False
                                GenericField2DateDiv.Visible = False
                                GenericField2_RequiredFieldValidator.ControlToValidate = "GenericField2"
                        End Select
                    Else
                        ' Hiding field 2 does not remove choices that an earlier row added to
                        ' GenericField2Select or GenericField2Radio.
                        GenericField2Div.Visible = False
                        GenericField2_Required.Visible = False
                        GenericField2_RequiredFieldValidator.Enabled = False
                    End If

                    ' GenericField3
                    If GenericField3_Visible.Checked Then
                        ' The same steps as GenericField1, using the GenericField3 controls and
                        ' settings.
                        If GenericField3_Settings(2) = "" Then
                            ' With an empty name,
                            ' GenericField3_RequiredFieldValidator.ErrorMessage is not written.
                            ' After several rows it may still carry a name from an earlier row.
                            GenericField3Label.Text = "Generic Field 3"
                        Else
                            GenericField3Label.Text = Web.HttpUtility.HtmlEncode(GenericField3_Settings(2))
                            GenericField3_RequiredFieldValidator.ErrorMessage = Web.HttpUtility.HtmlEncode(GenericField3_Settings(2)) + " is a required field"
                        End If
                        GenericField3Div.Visible = True
                        ' Example: position 1 of "False" hides the asterisk and disables the
                        ' validator, while the field itself stays shown.
                        GenericField3_Required.Visible = GenericField3_Settings(1)
                        GenericField3_RequiredFieldValidator.Enabled = GenericField3_Settings(1)
                        ' A code such as "8" matches no case. GenericField3Div shows with its mark
                        ' set, but this row switches no inner div.
                        Select Case GenericField3FieldType.Text
                            Case 1
                                GenericField3TextDiv.Visible = True
                                GenericField3FreeTextDiv.Visible = False
                                GenericField3PasswordDiv.Visible = False
                                GenericField3SelectDiv.Visible = False
                                GenericField3RadioDiv.Visible = False
                                GenericField3DateDiv.Visible = False
                                GenericField3_RequiredFieldValidator.ControlToValidate = "GenericField3"
                            Case 2
                                GenericField3TextDiv.Visible = False
                                GenericField3FreeTextDiv.Visible = True
                                GenericField3PasswordDiv.Visible = False
                                GenericField3SelectDiv.Visible = False
                                GenericField3RadioDiv.Visible = False
                                GenericField3DateDiv.Visible = False
                                GenericField3_RequiredFieldValidator.ControlToValidate = "GenericField3FreeText"
                            Case 3
                                GenericField3TextDiv.Visible = False
                                GenericField3FreeTextDiv.Visible = False
                                GenericField3PasswordDiv.Visible = True
                                GenericField3SelectDiv.Visible = False
                                GenericField3RadioDiv.Visible = False
                                GenericField3DateDiv.Visible = False
                                GenericField3_RequiredFieldValidator.ControlToValidate = "GenericField3Password"
                            Case 4
                                GenericField3TextDiv.Visible = False
                                GenericField3FreeTextDiv.Visible = False
                                GenericField3PasswordDiv.Visible = False
                                GenericField3SelectDiv.Visible = True
                                GenericField3RadioDiv.Visible = False
                                GenericField3DateDiv.Visible = False
                                ' Empty pieces are neither trimmed nor removed: "Low,High," gives
                                ' three items, the last with empty text and value.
                                Dim pairs() As String = GenericField3_Settings(6).Split(",")
                                For x As Integer = 0 To pairs.Count - 1 Step +1
                                    Dim rcbi As New RadComboBoxItem(pairs(x).ToString, pairs(x).ToString)
                                    GenericField3Select.Items.Add(rcbi)
                                Next
                                GenericField3_RequiredFieldValidator.ControlToValidate = "GenericField3Select"
                            Case 5
                                GenericField3TextDiv.Visible = False
                                GenericField3FreeTextDiv.Visible = False
                                GenericField3PasswordDiv.Visible = False
                                GenericField3SelectDiv.Visible = False
                                GenericField3RadioDiv.Visible = True
                                GenericField3DateDiv.Visible = False
                                Dim pairs() As String = GenericField3_Settings(6).Split(",")
                                For x As Integer = 0 To pairs.Count - 1 Step +1
                                    Dim rcbi As ListItem = New ListItem
                                    rcbi.Text = pairs(x).ToString
                                    rcbi.Value = pairs(x).ToString
                                    ' x starts at 0, so this test picks the first piece of
                                    ' position 6.
                                    If x = 0 Then
                                        rcbi.Selected = True
                                    End If
                                    GenericField3Radio.Items.Add(rcbi)
                                Next
                                GenericField3_RequiredFieldValidator.ControlToValidate = "GenericField3Radio"
                            Case 6
                                GenericField3TextDiv.Visible = False
                                GenericField3FreeTextDiv.Visible = False
                                GenericField3PasswordDiv.Visible = False
                                GenericField3SelectDiv.Visible = False
                                GenericField3RadioDiv.Visible = False
                                GenericField3DateDiv.Visible = True
                                GenericField3_RequiredFieldValidator.ControlToValidate = "GenericField3Date"
                            Case 7
                                GenericField3TextDiv.Visible = True
                                GenericField3FreeTextDiv.Visible = False
                                GenericField3PasswordDiv.Visible = False
                                GenericField3SelectDiv.Visible = False
                                GenericField3RadioDiv.Visible = False
                                GenericField3DateDiv.Visible = False
                                GenericField3_RequiredFieldValidator.ControlToValidate = "GenericField3"
                        End Select
                    Else
                        GenericField3Div.Visible = False
                        GenericField3_Required.Visible = False
                        GenericField3_RequiredFieldValidator.Enabled = False
                    End If

                    ' GenericField4
                    If GenericField4_Visible.Checked Then
                        ' The same steps as GenericField1, using the GenericField4 controls and
                        ' settings.
                        If GenericField4_Settings(2) = "" Then
                            ' Only an exactly empty name uses the fallback. A name of one space is
                            ' kept and shown as that space.
                            GenericField4Label.Text = "Generic Field 4"
                        Else
                            GenericField4Label.Text = Web.HttpUtility.HtmlEncode(GenericField4_Settings(2))
                            GenericField4_RequiredFieldValidator.ErrorMessage = Web.HttpUtility.HtmlEncode(GenericField4_Settings(2)) + " is a required field"
                        End If
                        GenericField4Div.Visible = True
                        ' Required state comes from this field's own position 1, and no other
                        ' column feeds it.
                        GenericField4_Required.Visible = GenericField4_Settings(1)
                        GenericField4_RequiredFieldValidator.Enabled = GenericField4_Settings(1)
                        Select Case GenericField4FieldType.Text
                            Case 1
                                GenericField4TextDiv.Visible = True
                                GenericField4FreeTextDiv.Visible = False
                                GenericField4PasswordDiv.Visible = False
                                GenericField4SelectDiv.Visible = False
                                GenericField4RadioDiv.Visible = False
                                GenericField4DateDiv.Visible = False
                                GenericField4_RequiredFieldValidator.ControlToValidate = "GenericField4"
                            Case 2
                                GenericField4TextDiv.Visible = False
                                GenericField4FreeTextDiv.Visible = True
                                GenericField4PasswordDiv.Visible = False
                                GenericField4SelectDiv.Visible = False
                                GenericField4RadioDiv.Visible = False
                                GenericField4DateDiv.Visible = False
                                GenericField4_RequiredFieldValidator.ControlToValidate = "GenericField4FreeText"
                            Case 3
                                GenericField4TextDiv.Visible = False
                                GenericField4FreeTextDiv.Visible = False
                                GenericField4PasswordDiv.Visible = True
                                GenericField4SelectDiv.Visible = False
                                GenericField4RadioDiv.Visible = False
                                GenericField4DateDiv.Visible = False
                                GenericField4_RequiredFieldValidator.ControlToValidate = "GenericField4Password"
                            Case 4
                                GenericField4TextDiv.Visible = False
                                GenericField4FreeTextDiv.Visible = False
                                GenericField4PasswordDiv.Visible = False
                                GenericField4SelectDiv.Visible = True
                                GenericField4RadioDiv.Visible = False
                                GenericField4DateDiv.Visible = False
                                ' Position 6 is read only here and in the radio case. A visible
                                ' drop-down whose string has only six parts throws
                                ' IndexOutOfRangeException into the Catch, leaving fields 5 to 10
                                ' as they were.
                                Dim pairs() As String = GenericField4_Settings(6).Split(",")
                                For x As Integer = 0 To pairs.Count - 1 Step +1
                                    Dim rcbi As New RadComboBoxItem(pairs(x).ToString, pairs(x).ToString)
                                    GenericField4Select.Items.Add(rcbi)
                                Next
                                GenericField4_RequiredFieldValidator.ControlToValidate = "GenericField4Select"
                            Case 5
                                GenericField4TextDiv.Visible = False
                                GenericField4FreeTextDiv.Visible = False
                                GenericField4PasswordDiv.Visible = False
                                GenericField4SelectDiv.Visible = False
                                GenericField4RadioDiv.Visible = True
                                GenericField4DateDiv.Visible = False
                                Dim pairs() As String = GenericField4_Settings(6).Split(",")
                                For x As Integer = 0 To pairs.Count - 1 Step +1
                                    Dim rcbi As ListItem = New ListItem
                                    rcbi.Text = pairs(x).ToString
                                    rcbi.Value = pairs(x).ToString
                                    If x = 0 Then
                                        rcbi.Selected = True
                                    End If
                                    GenericField4Radio.Items.Add(rcbi)
                                Next
                                GenericField4_RequiredFieldValidator.ControlToValidate = "GenericField4Radio"
                            Case 6
                                GenericField4TextDiv.Visible = False
                                GenericField4FreeTextDiv.Visible = False
                                GenericField4PasswordDiv.Visible = False
                                GenericField4SelectDiv.Visible = False
                                GenericField4RadioDiv.Visible = False
                                GenericField4DateDiv.Visible = True
                                GenericField4_RequiredFieldValidator.ControlToValidate = "GenericField4Date"
                            Case 7
                                GenericField4TextDiv.Visible = True
                                GenericField4FreeTextDiv.Visible = False
                                GenericField4PasswordDiv.Visible = False
                                GenericField4SelectDiv.Visible = False
                                GenericField4RadioDiv.Visible = False
                                GenericField4DateDiv.Visible = False
                                GenericField4_RequiredFieldValidator.ControlToValidate = "GenericField4"
                        End Select
                    Else
                        ' With field 4 hidden and its validator disabled, it raises no error even
                        ' if its target input is empty.
                        GenericField4Div.Visible = False
                        GenericField4_Required.Visible = False
                        GenericField4_RequiredFieldValidator.Enabled = False
                    End If

                    ' GenericField5
                    If GenericField5_Visible.Checked Then
                        ' The same steps as GenericField1, using the GenericField5 controls and
                        ' settings.
                        If GenericField5_Settings(2) = "" Then
                            GenericField5Label.Text = "Generic Field 5"
                        Else
                            GenericField5Label.Text = Web.HttpUtility.HtmlEncode(GenericField5_Settings(2))
                            ' For the name "Port" the message becomes "Port is a required field".
                            GenericField5_RequiredFieldValidator.ErrorMessage = Web.HttpUtility.HtmlEncode(GenericField5_Settings(2)) + " is a required field"
                        End If
                        GenericField5Div.Visible = True
                        GenericField5_Required.Visible = GenericField5_Settings(1)
                        GenericField5_RequiredFieldValidator.Enabled = GenericField5_Settings(1)
                        ' The cases map type codes to inputs in the same order as for field 1. For
                        ' example, "5" shows GenericField5RadioDiv.
                        Select Case GenericField5FieldType.Text
                            Case 1
                                GenericField5TextDiv.Visible = True
                                GenericField5FreeTextDiv.Visible = False
                                GenericField5PasswordDiv.Visible = False
                                GenericField5SelectDiv.Visible = False
                                GenericField5RadioDiv.Visible = False
                                GenericField5DateDiv.Visible = False
                                GenericField5_RequiredFieldValidator.ControlToValidate = "GenericField5"
                            Case 2
                                GenericField5TextDiv.Visible = False
                                GenericField5FreeTextDiv.Visible = True
                                GenericField5PasswordDiv.Visible = False
                                GenericField5SelectDiv.Visible = False
                                GenericField5RadioDiv.Visible = False
                                GenericField5DateDiv.Visible = False
                                GenericField5_RequiredFieldValidator.ControlToValidate = "GenericField5FreeText"
                            Case 3
                                GenericField5TextDiv.Visible = False
                                GenericField5FreeTextDiv.Visible = False
                                GenericField5PasswordDiv.Visible = True
                                GenericField5SelectDiv.Visible = False
                                GenericField5RadioDiv.Visible = False
                                GenericField5DateDiv.Visible = False
                                GenericField5_RequiredFieldValidator.ControlToValidate = "GenericField5Password"
                            Case 4
                                GenericField5TextDiv.Visible = False
                                GenericField5FreeTextDiv.Visible = False
                                GenericField5PasswordDiv.Visible = False
                                GenericField5SelectDiv.Visible = True
                                GenericField5RadioDiv.Visible = False
                                GenericField5DateDiv.Visible = False
                                Dim pairs() As String = GenericField5_Settings(6).Split(",")
                                For x As Integer = 0 To pairs.Count - 1 Step +1
                                    Dim rcbi As New RadComboBoxItem(pairs(x).ToString, pairs(x).ToString)
                                    GenericField5Select.Items.Add(rcbi)
                                Next
                                GenericField5_RequiredFieldValidator.ControlToValidate = "GenericField5Select"
                            Case 5
                                GenericField5TextDiv.Visible = False
                                GenericField5FreeTextDiv.Visible = False
                                GenericField5PasswordDiv.Visible = False
                                GenericField5SelectDiv.Visible = False
                                GenericField5RadioDiv.Visible = True
                                GenericField5DateDiv.Visible = False
                                ' Example: "Blue" alone yields one radio item, Blue, preselected.
                                ' An empty position 6 gives one preselected item whose text and
                                ' value are both empty.
                                Dim pairs() As String = GenericField5_Settings(6).Split(",")
                                For x As Integer = 0 To pairs.Count - 1 Step +1
                                    Dim rcbi As ListItem = New ListItem
                                    rcbi.Text = pairs(x).ToString
                                    rcbi.Value = pairs(x).ToString
                                    If x = 0 Then
                                        rcbi.Selected = True
                                    End If
                                    GenericField5Radio.Items.Add(rcbi)
                                Next
                                GenericField5_RequiredFieldValidator.ControlToValidate = "GenericField5Radio"
                            Case 6
                                GenericField5TextDiv.Visible = False
                                GenericField5FreeTextDiv.Visible = False
                                GenericField5PasswordDiv.Visible = False
                                GenericField5SelectDiv.Visible = False
                                GenericField5RadioDiv.Visible = False
                                GenericField5DateDiv.Visible = True
                                GenericField5_RequiredFieldValidator.ControlToValidate = "GenericField5Date"
                            Case 7
                                GenericField5TextDiv.Visible = True
                                GenericField5FreeTextDiv.Visible = False
                                GenericField5PasswordDiv.Visible = False
                                GenericField5SelectDiv.Visible = False
                                GenericField5RadioDiv.Visible = False
                                GenericField5DateDiv.Visible = False
                                GenericField5_RequiredFieldValidator.ControlToValidate = "GenericField5"
                        End Select
                    Else
                        GenericField5Div.Visible = False
                        GenericField5_Required.Visible = False
                        GenericField5_RequiredFieldValidator.Enabled = False
                    End If

                    ' GenericField6
                    If GenericField6_Visible.Checked Then
                        ' The same steps as GenericField1, using the GenericField6 controls and
                        ' settings.
                        If GenericField6_Settings(2) = "" Then
                            GenericField6Label.Text = "Generic Field 6"
                        Else
                            GenericField6Label.Text = Web.HttpUtility.HtmlEncode(GenericField6_Settings(2))
                            GenericField6_RequiredFieldValidator.ErrorMessage = Web.HttpUtility.HtmlEncode(GenericField6_Settings(2)) + " is a required field"
                        End If
                        GenericField6Div.Visible = True
                        ' Example: "True;True;Owner;1;;0" makes the field visible, labelled Owner
                        ' and required, with the single-line text input as the validator target.
                        GenericField6_Required.Visible = GenericField6_Settings(1)
                        GenericField6_RequiredFieldValidator.Enabled = GenericField6_Settings(1)
                        Select Case GenericField6FieldType.Text
                            Case 1
                                GenericField6TextDiv.Visible = True
                                GenericField6FreeTextDiv.Visible = False
                                GenericField6PasswordDiv.Visible = False
                                GenericField6SelectDiv.Visible = False
                                GenericField6RadioDiv.Visible = False
                                GenericField6DateDiv.Visible = False
                                GenericField6_RequiredFieldValidator.ControlToValidate = "GenericField6"
                            Case 2
                                GenericField6TextDiv.Visible = False
                                GenericField6FreeTextDiv.Visible = True
                                GenericField6PasswordDiv.Visible = False
                                GenericField6SelectDiv.Visible = False
                                GenericField6RadioDiv.Visible = False
                                GenericField6DateDiv.Visible = False
                                GenericField6_RequiredFieldValidator.ControlToValidate = "GenericField6FreeText"
                            Case 3
                                GenericField6TextDiv.Visible = False
                                GenericField6FreeTextDiv.Visible = False
                                GenericField6PasswordDiv.Visible = True
                                GenericField6SelectDiv.Visible = False
                                GenericField6RadioDiv.Visible = False
                                GenericField6DateDiv.Visible = False
                                GenericField6_RequiredFieldValidator.ControlToValidate = "GenericField6Password"
                            Case 4
                                GenericField6TextDiv.Visible = False
                                GenericField6FreeTextDiv.Visible = False
                                GenericField6PasswordDiv.Visible = False
                                GenericField6SelectDiv.Visible = True
                                GenericField6RadioDiv.Visible = False
                                GenericField6DateDiv.Visible = False
                                ' Example: "Yes" with no comma gives a single drop-down item, Yes.
                                Dim pairs() As String = GenericField6_Settings(6).Split(",")
                                For x As Integer = 0 To pairs.Count - 1 Step +1
                                    Dim rcbi As New RadComboBoxItem(pairs(x).ToString, pairs(x).ToString)
                                    GenericField6Select.Items.Add(rcbi)
                                Next
                                GenericField6_RequiredFieldValidator.ControlToValidate = "GenericField6Select"
                            Case 5
                                GenericField6TextDiv.Visible = False
                                GenericField6FreeTextDiv.Visible = False
                                GenericField6PasswordDiv.Visible = False
                                GenericField6SelectDiv.Visible = False
                                GenericField6RadioDiv.Visible = True
                                GenericField6DateDiv.Visible = False
                                Dim pairs() As String = GenericField6_Settings(6).Split(",")
                                For x As Integer = 0 To pairs.Count - 1 Step +1
                                    Dim rcbi As ListItem = New ListItem
                                    rcbi.Text = pairs(x).ToString
                                    rcbi.Value = pairs(x).ToString
                                    If x = 0 Then
                                        rcbi.Selected = True
                                    End If
                                    GenericField6Radio.Items.Add(rcbi)
                                Next
                                GenericField6_RequiredFieldValidator.ControlToValidate = "GenericField6Radio"
                            Case 6
                                GenericField6TextDiv.Visible = False
                                GenericField6FreeTextDiv.Visible = False
                                GenericField6PasswordDiv.Visible = False
                                GenericField6SelectDiv.Visible = False
                                GenericField6RadioDiv.Visible = False
                                ' Type 6 needs no position 6, so "True;False;Due;6;;0" is a
                                ' complete setting for an optional date field.
                                GenericField6DateDiv.Visible = True
                                GenericField6_RequiredFieldValidator.ControlToValidate = "GenericField6Date"
                            Case 7
                                GenericField6TextDiv.Visible = True
                                GenericField6FreeTextDiv.Visible = False
                                GenericField6PasswordDiv.Visible = False
                                GenericField6SelectDiv.Visible = False
                                GenericField6RadioDiv.Visible = False
                                GenericField6DateDiv.Visible = False
                                GenericField6_RequiredFieldValidator.ControlToValidate = "GenericField6"
                        End Select
                    Else
                        ' A later row that hides field 6 undoes an earlier row that showed it,
                        ' since each row overwrites these three settings.
                        GenericField6Div.Visible = False
                        GenericField6_Required.Visible = False
                        GenericField6_RequiredFieldValidator.Enabled = False
                    End If

                    ' GenericField7
                    If GenericField7_Visible.Checked Then
                        ' The same steps as GenericField1, using the GenericField7 controls and
                        ' settings.
                        If GenericField7_Settings(2) = "" Then
                            GenericField7Label.Text = "Generic Field 7"
                        Else
                            GenericField7Label.Text = Web.HttpUtility.HtmlEncode(GenericField7_Settings(2))
                            GenericField7_RequiredFieldValidator.ErrorMessage = Web.HttpUtility.HtmlEncode(GenericField7_Settings(2)) + " is a required field"
                        End If
                        GenericField7Div.Visible = True
                        GenericField7_Required.Visible = GenericField7_Settings(1)
                        GenericField7_RequiredFieldValidator.Enabled = GenericField7_Settings(1)
                        ' Non-numeric text such as "abc" throws InvalidCastException here, after
                        ' field 7's label, outer div and required state are already applied.
                        ' Fields 8 to 10 then keep their earlier state.
                        Select Case GenericField7FieldType.Text
                            Case 1
                                GenericField7TextDiv.Visible = True
                                GenericField7FreeTextDiv.Visible = False
                                GenericField7PasswordDiv.Visible = False
                                GenericField7SelectDiv.Visible = False
                                GenericField7RadioDiv.Visible = False
                                GenericField7DateDiv.Visible = False
                                GenericField7_RequiredFieldValidator.ControlToValidate = "GenericField7"
                            Case 2
                                GenericField7TextDiv.Visible = False
                                GenericField7FreeTextDiv.Visible = True
                                GenericField7PasswordDiv.Visible = False
                                GenericField7SelectDiv.Visible = False
                                GenericField7RadioDiv.Visible = False
                                GenericField7DateDiv.Visible = False
                                GenericField7_RequiredFieldValidator.ControlToValidate = "GenericField7FreeText"
                            Case 3
                                GenericField7TextDiv.Visible = False
                                GenericField7FreeTextDiv.Visible = False
                                GenericField7PasswordDiv.Visible = True
                                GenericField7SelectDiv.Visible = False
                                GenericField7RadioDiv.Visible = False
                                GenericField7DateDiv.Visible = False
                                GenericField7_RequiredFieldValidator.ControlToValidate = "GenericField7Password"
                            Case 4
                                GenericField7TextDiv.Visible = False
                                GenericField7FreeTextDiv.Visible = False
                                GenericField7PasswordDiv.Visible = False
                                GenericField7SelectDiv.Visible = True
                                GenericField7RadioDiv.Visible = False
                                GenericField7DateDiv.Visible = False
                                ' Example: a row with choices "x,y" followed by a row with "z"
                                ' leaves GenericField7Select holding x, y and z.
                                Dim pairs() As String = GenericField7_Settings(6).Split(",")
                                For x As Integer = 0 To pairs.Count - 1 Step +1
                                    Dim rcbi As New RadComboBoxItem(pairs(x).ToString, pairs(x).ToString)
                                    GenericField7Select.Items.Add(rcbi)
                                Next
                                GenericField7_RequiredFieldValidator.ControlToValidate = "GenericField7Select"
                            Case 5
                                GenericField7TextDiv.Visible = False
                                GenericField7FreeTextDiv.Visible = False
                                GenericField7PasswordDiv.Visible = False
                                GenericField7SelectDiv.Visible = False
                                GenericField7RadioDiv.Visible = True
                                GenericField7DateDiv.Visible = False
                                Dim pairs() As String = GenericField7_Settings(6).Split(",")
                                For x As Integer = 0 To pairs.Count - 1 Step +1
                                    Dim rcbi As ListItem = New ListItem
                                    rcbi.Text = pairs(x).ToString
                                    rcbi.Value = pairs(x).ToString
                                    If x = 0 Then
                                        rcbi.Selected = True
                                    End If
                                    GenericField7Radio.Items.Add(rcbi)
                                Next
                                GenericField7_RequiredFieldValidator.ControlToValidate = "GenericField7Radio"
                            Case 6
                                GenericField7TextDiv.Visible = False
                                GenericField7FreeTextDiv.Visible = False
                                GenericField7PasswordDiv.Visible = False
                                GenericField7SelectDiv.Visible = False
                                GenericField7RadioDiv.Visible = False
                                GenericField7DateDiv.Visible = True
                                GenericField7_RequiredFieldValidator.ControlToValidate = "GenericField7Date"
                            Case 7
                                GenericField7TextDiv.Visible = True
                                GenericField7FreeTextDiv.Visible = False
                                GenericField7PasswordDiv.Visible = False
                                GenericField7SelectDiv.Visible = False
                                GenericField7RadioDiv.Visible = False
                                GenericField7DateDiv.Visible = False
                                GenericField7_RequiredFieldValidator.ControlToValidate = "GenericField7"
                        End Select
                    Else
                        GenericField7Div.Visible = False
                        GenericField7_Required.Visible = False
                        GenericField7_RequiredFieldValidator.Enabled = False
                    End If

                    ' GenericField8
                    If GenericField8_Visible.Checked Then
                        ' The same steps as GenericField1, using the GenericField8 controls and
                        ' settings.
                        If GenericField8_Settings(2) = "" Then
                            GenericField8Label.Text = "Generic Field 8"
                        Else
                            GenericField8Label.Text = Web.HttpUtility.HtmlEncode(GenericField8_Settings(2))
                            GenericField8_RequiredFieldValidator.ErrorMessage = Web.HttpUtility.HtmlEncode(GenericField8_Settings(2)) + " is a required field"
                        End If
                        GenericField8Div.Visible = True
                        ' Position 1 must convert to Boolean. Text such as "yes" throws into the
                        ' Catch, so fields 9 and 10 and the table cleanup are skipped.
                        GenericField8_Required.Visible = GenericField8_Settings(1)
                        GenericField8_RequiredFieldValidator.Enabled = GenericField8_Settings(1)
                        Select Case GenericField8FieldType.Text
                            Case 1
                                GenericField8TextDiv.Visible = True
                                GenericField8FreeTextDiv.Visible = False
                                GenericField8PasswordDiv.Visible = False
                                GenericField8SelectDiv.Visible = False
                                GenericField8RadioDiv.Visible = False
                                GenericField8DateDiv.Visible = False
                                GenericField8_RequiredFieldValidator.ControlToValidate = "GenericField8"
                            Case 2
                                GenericField8TextDiv.Visible = False
                                GenericField8FreeTextDiv.Visible = True
                                GenericField8PasswordDiv.Visible = False
                                GenericField8SelectDiv.Visible = False
                                GenericField8RadioDiv.Visible = False
                                GenericField8DateDiv.Visible = False
                                GenericField8_RequiredFieldValidator.ControlToValidate = "GenericField8FreeText"
                            Case 3
                                GenericField8TextDiv.Visible = False
                                GenericField8FreeTextDiv.Visible = False
                                GenericField8PasswordDiv.Visible = True
                                GenericField8SelectDiv.Visible = False
                                GenericField8RadioDiv.Visible = False
                                GenericField8DateDiv.Visible = False
                                GenericField8_RequiredFieldValidator.ControlToValidate = "GenericField8Password"
                            Case 4
                                GenericField8TextDiv.Visible = False
                                GenericField8FreeTextDiv.Visible = False
                                GenericField8PasswordDiv.Visible = False
                                GenericField8SelectDiv.Visible = True
                                GenericField8RadioDiv.Visible = False
                                GenericField8DateDiv.Visible = False
                                Dim pairs() As String = GenericField8_Settings(6).Split(",")
                                For x As Integer = 0 To pairs.Count - 1 Step +1
                                    Dim rcbi As New RadComboBoxItem(pairs(x).ToString, pairs(x).ToString)
                                    GenericField8Select.Items.Add(rcbi)
                                Next
                                GenericField8_RequiredFieldValidator.ControlToValidate = "GenericField8Select"
                            Case 5
                                GenericField8TextDiv.Visible = False
                                GenericField8FreeTextDiv.Visible = False
                                GenericField8PasswordDiv.Visible = False
                                GenericField8SelectDiv.Visible = False
                                GenericField8RadioDiv.Visible = True
                                GenericField8DateDiv.Visible = False
                                ' The radio list takes ListItem objects, while the drop-down above
                                ' takes RadComboBoxItem objects built from the same pieces.
                                Dim pairs() As String = GenericField8_Settings(6).Split(",")
                                For x As Integer = 0 To pairs.Count - 1 Step +1
                                    Dim rcbi As ListItem = New ListItem
                                    rcbi.Text = pairs(x).ToString
                                    rcbi.Value = pairs(x).ToString
                                    If x = 0 Then
                                        rcbi.Selected = True
                                    End If
                                    GenericField8Radio.Items.Add(rcbi)
                                Next
                                GenericField8_RequiredFieldValidator.ControlToValidate = "GenericField8Radio"
                            Case 6
                                GenericField8TextDiv.Visible = False
                                GenericField8FreeTextDiv.Visible = False
                                GenericField8PasswordDiv.Visible = False
                                GenericField8SelectDiv.Visible = False
                                GenericField8RadioDiv.Visible = False
                                GenericField8DateDiv.Visible = True
                                GenericField8_RequiredFieldValidator.ControlToValidate = "GenericField8Date"
                            Case 7
                                GenericField8TextDiv.Visible = True
                                GenericField8FreeTextDiv.Visible = False
                                GenericField8PasswordDiv.Visible = False
                                GenericField8SelectDiv.Visible = False
                                GenericField8RadioDiv.Visible = False
                                GenericField8DateDiv.Visible = False
                                GenericField8_RequiredFieldValidator.ControlToValidate = "GenericField8"
                        End Select
                    Else
                        GenericField8Div.Visible = False
                        GenericField8_Required.Visible = False
                        GenericField8_RequiredFieldValidator.Enabled = False
                    End If

                    ' GenericField9
                    If GenericField9_Visible.Checked Then
                        ' The same steps as GenericField1, using the GenericField9 controls and
                        ' settings.
                        If GenericField9_Settings(2) = "" Then
                            GenericField9Label.Text = "Generic Field 9"
                        Else
                            GenericField9Label.Text = Web.HttpUtility.HtmlEncode(GenericField9_Settings(2))
                            GenericField9_RequiredFieldValidator.ErrorMessage = Web.HttpUtility.HtmlEncode(GenericField9_Settings(2)) + " is a required field"
                        End If
                        GenericField9Div.Visible = True
                        GenericField9_Required.Visible = GenericField9_Settings(1)
                        GenericField9_RequiredFieldValidator.Enabled = GenericField9_Settings(1)
                        ' Example: "True;False;Env;4;;0;Dev,QA" shows an optional drop-down
                        ' labelled Env with the items Dev and QA.
                        Select Case GenericField9FieldType.Text
                            Case 1
                                GenericField9TextDiv.Visible = True
                                GenericField9FreeTextDiv.Visible = False
                                GenericField9PasswordDiv.Visible = False
                                GenericField9SelectDiv.Visible = False
                                GenericField9RadioDiv.Visible = False
                                GenericField9DateDiv.Visible = False
                                GenericField9_RequiredFieldValidator.ControlToValidate = "GenericField9"
                            Case 2
                                GenericField9TextDiv.Visible = False
                                GenericField9FreeTextDiv.Visible = True
                                GenericField9PasswordDiv.Visible = False
                                GenericField9SelectDiv.Visible = False
                                GenericField9RadioDiv.Visible = False
                                GenericField9DateDiv.Visible = False
                                GenericField9_RequiredFieldValidator.ControlToValidate = "GenericField9FreeText"
                            Case 3
                                GenericField9TextDiv.Visible = False
                                GenericField9FreeTextDiv.Visible = False
                                GenericField9PasswordDiv.Visible = True
                                GenericField9SelectDiv.Visible = False
                                GenericField9RadioDiv.Visible = False
                                GenericField9DateDiv.Visible = False
                                GenericField9_RequiredFieldValidator.ControlToValidate = "GenericField9Password"
                            Case 4
                                GenericField9TextDiv.Visible = False
                                GenericField9FreeTextDiv.Visible = False
                                GenericField9PasswordDiv.Visible = False
                                GenericField9SelectDiv.Visible = True
                                GenericField9RadioDiv.Visible = False
                                GenericField9DateDiv.Visible = False
                                Dim pairs() As String = GenericField9_Settings(6).Split(",")
                                For x As Integer = 0 To pairs.Count - 1 Step +1
                                    Dim rcbi As New RadComboBoxItem(pairs(x).ToString, pairs(x).ToString)
                                    GenericField9Select.Items.Add(rcbi)
                                Next
                                GenericField9_RequiredFieldValidator.ControlToValidate = "GenericField9Select"
                            Case 5
                                GenericField9TextDiv.Visible = False
                                GenericField9FreeTextDiv.Visible = False
                                GenericField9PasswordDiv.Visible = False
                                GenericField9SelectDiv.Visible = False
                                GenericField9RadioDiv.Visible = True
                                GenericField9DateDiv.Visible = False
                                Dim pairs() As String = GenericField9_Settings(6).Split(",")
                                For x As Integer = 0 To pairs.Count - 1 Step +1
                                    Dim rcbi As ListItem = New ListItem
                                    rcbi.Text = pairs(x).ToString
                                    rcbi.Value = pairs(x).ToString
                                    If x = 0 Then
                                        rcbi.Selected = True
                                    End If
                                    GenericField9Radio.Items.Add(rcbi)
                                Next
                                GenericField9_RequiredFieldValidator.ControlToValidate = "GenericField9Radio"
                            Case 6
                                GenericField9TextDiv.Visible = False
                                GenericField9FreeTextDiv.Visible = False
                                GenericField9PasswordDiv.Visible = False
                                GenericField9SelectDiv.Visible = False
                                GenericField9RadioDiv.Visible = False
                                GenericField9DateDiv.Visible = True
                                GenericField9_RequiredFieldValidator.ControlToValidate = "GenericField9Date"
                            Case 7
                                GenericField9TextDiv.Visible = True
                                GenericField9FreeTextDiv.Visible = False
                                GenericField9PasswordDiv.Visible = False
                                GenericField9SelectDiv.Visible = False
                                GenericField9RadioDiv.Visible = False
                                GenericField9DateDiv.Visible = False
                                GenericField9_RequiredFieldValidator.ControlToValidate = "GenericField9"
                        End Select
                    Else
                        GenericField9Div.Visible = False
                        GenericField9_Required.Visible = False
                        GenericField9_RequiredFieldValidator.Enabled = False
                    End If

                    ' GenericField10
                    If GenericField10_Visible.Checked Then
                        ' The same steps as GenericField1, using the GenericField10 controls and
                        ' settings. The fallback label carries the number 10.
                        If GenericField10_Settings(2) = "" Then
                            ' Field 10 is set last in each row, so a failure here leaves fields 1
                            ' to 9 already applied from this row.
                            GenericField10Label.Text = "Generic Field 10"
                        Else
                            GenericField10Label.Text = Web.HttpUtility.HtmlEncode(GenericField10_Settings(2))
                            GenericField10_RequiredFieldValidator.ErrorMessage = Web.HttpUtility.HtmlEncode(GenericField10_Settings(2)) + " is a required field"
                        End If
                        GenericField10Div.Visible = True
                        GenericField10_Required.Visible = GenericField10_Settings(1)
                        GenericField10_RequiredFieldValidator.Enabled = GenericField10_Settings(1)
                        Select Case GenericField10FieldType.Text
                            Case 1
                                GenericField10TextDiv.Visible = True
                                GenericField10FreeTextDiv.Visible = False
                                GenericField10PasswordDiv.Visible = False
                                GenericField10SelectDiv.Visible = False
                                GenericField10RadioDiv.Visible = False
                                GenericField10DateDiv.Visible = False
                                GenericField10_RequiredFieldValidator.ControlToValidate = "GenericField10"
                            Case 2
                                GenericField10TextDiv.Visible = False
                                GenericField10FreeTextDiv.Visible = True
                                GenericField10PasswordDiv.Visible = False
                                GenericField10SelectDiv.Visible = False
                                GenericField10RadioDiv.Visible = False
                                GenericField10DateDiv.Visible = False
                                GenericField10_RequiredFieldValidator.ControlToValidate = "GenericField10FreeText"
                            Case 3
                                GenericField10TextDiv.Visible = False
                                GenericField10FreeTextDiv.Visible = False
                                GenericField10PasswordDiv.Visible = True
                                GenericField10SelectDiv.Visible = False
                                GenericField10RadioDiv.Visible = False
                                GenericField10DateDiv.Visible = False
                                GenericField10_RequiredFieldValidator.ControlToValidate = "GenericField10Password"
                            Case 4
                                GenericField10TextDiv.Visible = False
                                GenericField10FreeTextDiv.Visible = False
                                GenericField10PasswordDiv.Visible = False
                                GenericField10SelectDiv.Visible = True
                                GenericField10RadioDiv.Visible = False
                                GenericField10DateDiv.Visible = False
                                Dim pairs() As String = GenericField10_Settings(6).Split(",")
                                ' The same comma split applies here: "A,,B" gives three items, the
                                ' middle one empty.
                                For x As Integer = 0 To pairs.Count - 1 Step +1
                                    Dim rcbi As New RadComboBoxItem(pairs(x).ToString, pairs(x).ToString)
                                    GenericField10Select.Items.Add(rcbi)
                                Next
                                GenericField10_RequiredFieldValidator.ControlToValidate = "GenericField10Select"
                            Case 5
                                GenericField10TextDiv.Visible = False
                                GenericField10FreeTextDiv.Visible = False
                                GenericField10PasswordDiv.Visible = False
                                GenericField10SelectDiv.Visible = False
                                GenericField10RadioDiv.Visible = True
                                GenericField10DateDiv.Visible = False
                                Dim pairs() As String = GenericField10_Settings(6).Split(",")
                                For x As Integer = 0 To pairs.Count - 1 Step +1
                                    Dim rcbi As ListItem = New ListItem
                                    rcbi.Text = pairs(x).ToString
                                    rcbi.Value = pairs(x).ToString
                                    If x = 0 Then
                                        rcbi.Selected = True
                                    End If
                                    GenericField10Radio.Items.Add(rcbi)
                                Next
                                GenericField10_RequiredFieldValidator.ControlToValidate = "GenericField10Radio"
                            Case 6
                                GenericField10TextDiv.Visible = False
                                GenericField10FreeTextDiv.Visible = False
                                GenericField10PasswordDiv.Visible = False
                                GenericField10SelectDiv.Visible = False
                                GenericField10RadioDiv.Visible = False
                                GenericField10DateDiv.Visible = True
                                GenericField10_RequiredFieldValidator.ControlToValidate = "GenericField10Date"
                            Case 7
                                GenericField10TextDiv.Visible = True
                                GenericField10FreeTextDiv.Visible = False
                                GenericField10PasswordDiv.Visible = False
                                GenericField10SelectDiv.Visible = False
                                GenericField10RadioDiv.Visible = False
                                GenericField10DateDiv.Visible = False
                                GenericField10_RequiredFieldValidator.ControlToValidate = "GenericField10"
                        End Select
                    Else
                        ' For a row that reaches this point, each generic field is either shown,
                        ' with its inner input chosen by its type code when the code is known, or
                        ' hidden with its required check off.
                        GenericField10Div.Visible = False
                        GenericField10_Required.Visible = False
                        GenericField10_RequiredFieldValidator.Enabled = False
                    End If
                Next
            End If

            ' The cleanup is reached only when no exception was thrown. After a failure the table
            ' is simply left unreferenced.
            AdvancedSettings.Clear()
            ' Dispose comes after Clear has emptied the rows, and the table is not used again
            ' after this point.
            AdvancedSettings.Dispose()
            ' From here the method holds no reference to the settings table.
            AdvancedSettings = Nothing

        Catch ex As Exception
            ' The message and stack trace go into the session keys "ErrorCode" and "stacktrace",
            ' replacing any earlier values there. The exception is not rethrown, so the page goes
            ' on with the controls in whatever state they reached before the failing line.
            Current.Session("ErrorCode") = ex.Message.ToString()
            ' Both keys are written through HttpContext.Current, brought in by the Imports at the
            ' top. In a page request this is the same session that the page's own Session property
            ' uses. The message is written first, so the two keys describe the same failure.
            Current.Session("stacktrace") = ex.StackTrace.ToString()
            ' The message and stack trace are also logged, joined into one string.
            Passwordstate.Common.AddDebugInfoData("General Error", "Error Code = " + ex.Message.ToString() + ", StackTrace = " + ex.StackTrace.ToString(), "Error")
        End Try
    End Sub


End Class
