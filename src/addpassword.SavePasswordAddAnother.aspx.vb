' Saves a new password record from the add-password form, then resets the form so another record
' can be entered straight away. It first strips line breaks from the notes editor and collects the
' ten generic field values, reading each one from whichever control its field-type setting names.
' For an Active Directory account, a lookup for the same account in other password lists can stop
' the save with an alert. A password strength check runs only when compliance is mandatory and the
' password field is visible; otherwise the record is added directly. Every completed save clears
' the form, returns to the first tab and asks the outer shell frame to refresh its password grid.
Imports System.Web.HttpContext
Imports System.Collections.Generic
Imports Telerik.Web.UI
Imports System.Linq
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI.Calendar
Imports System.Data.SqlClient
Imports System.IO
Imports System.Web.UI.HtmlControls

Partial Class passwords_shared_addpassword
Inherits System.Web.UI.Page

    ''' <summary>
    ''' Everything runs in one pass and reads its settings from Session and page controls, so these
    ''' must be filled before the call. When the duplicate check or the strength check fails, the
    ''' add is skipped and the entered values stay on the form, because ClearFields is never
    ''' reached.
    ''' </summary>
    Public Sub SavePasswordAddAnother()

        ' Both line feed and carriage return are removed, so a note typed as "a", CR LF, "b" is
        ' stored as "ab". This happens before the 8000-character cut passed to AddPassword, so
        ' removed line breaks do not count toward that limit.
        RadEditor1.Content = RadEditor1.Content.Replace(vbLf, "").Replace(vbCr, "")

        ' These two session entries are cleared at the start of every save attempt, before any
        ' check, so they are gone even when the save is later refused.
        Session("tmpPassword") = Nothing
        Session("tmpSpeltOut") = Nothing

        Dim GenericField1_Value As Object = Nothing  'Base on the Password List "Display Field" setting
        Dim GenericField2_Value As Object = Nothing  'Base on the Password List "Display Field" setting
        Dim GenericField3_Value As Object = Nothing  'Base on the Password List "Display Field" setting
        Dim GenericField4_Value As Object = Nothing  'Base on the Password List "Display Field" setting
        Dim GenericField5_Value As Object = Nothing  'Base on the Password List "Display Field" setting
        Dim GenericField6_Value As Object = Nothing  'Base on the Password List "Display Field" setting
        Dim GenericField7_Value As Object = Nothing  'Base on the Password List "Display Field" setting
        Dim GenericField8_Value As Object = Nothing  'Base on the Password List "Display Field" setting
        Dim GenericField9_Value As Object = Nothing  'Base on the Password List "Display Field" setting
        Dim GenericField10_Value As Object = Nothing  'Base on the Password List "Display Field" setting

        ' Stays 0 unless the mandatory compliance check runs; its value picks the strength image
        ' shown at the end.
        Dim PasswordScore As Integer = 0

        Dim imageURL As String = ""
        Dim passwordCompliance As String = ""
        ' Holds the required minimum read from Session, not a score the user typed; it and the two
        ' strings above are filled only on the compliance path.
        Dim userEnteredScore As Integer = 0

        ' The field-type text picks which of the field's controls is read. Types 1 and 7 both read
        ' the plain text box, 2 the free-text box, 3 the password box, 4 and 5 the selected list
        ' or radio value, and 6 the picker's date. Any other type leaves the value as Nothing, and
        ' it is passed to AddPassword as is.
        Select Case GenericField1FieldType.Text
            Case 1
                'Text Box
                GenericField1_Value = GenericField1.Text
            Case 2
                'Free Text
                GenericField1_Value = GenericField1FreeText.Text
            ' A password-type field is read from its own password box and stored with the other
            ' generic values; it does not take part in the strength check below, which uses only
            ' the main Password box.
            Case 3
                'Password TextBox 
                GenericField1_Value = GenericField1Password.Text
            Case 4
                'Dropdown List
                GenericField1_Value = GenericField1Select.SelectedValue
            Case 5
                'Radio Buttons
                GenericField1_Value = GenericField1Radio.SelectedValue
            ' DbSelectedDate is kept in the Object variable as returned, not turned into text
            ' here, so the date reaches AddPassword in its original form.
            Case 6
                'Date Picker
                GenericField1_Value = GenericField1Date.DbSelectedDate
            ' A URL field has no control of its own and shares the plain text box with type 1.
            Case 7
                'URL Picker
                GenericField1_Value = GenericField1.Text
        End Select

        ' Uses the same type-to-control mapping as field 1, applied to the second field's
        ' controls. Fields 3 to 10 below repeat it with their own numbered controls, so a new
        ' field type must be added to all ten blocks.
        Select Case GenericField2FieldType.Text
            Case 1
                'Text Box
                GenericField2_Value = GenericField2.Text
            Case 2
                'Free Text
                GenericField2_Value = GenericField2FreeText.Text
            Case 3
                'Password TextBox 
                GenericField2_Value = GenericField2Password.Text
            Case 4
                'Dropdown List
                GenericField2_Value = GenericField2Select.SelectedValue
            Case 5
                'Radio Buttons
                GenericField2_Value = GenericField2Radio.SelectedValue
            Case 6
                'Date Picker
                GenericField2_Value = GenericField2Date.DbSelectedDate
            Case 7
                'URL Picker
                GenericField2_Value = GenericField2.Text
        End Select

        Select Case GenericField3FieldType.Text
            Case 1
                'Text Box
                GenericField3_Value = GenericField3.Text
            Case 2
                'Free Text
                GenericField3_Value = GenericField3FreeText.Text
            Case 3
                'Password TextBox 
                GenericField3_Value = GenericField3Password.Text
            Case 4
                'Dropdown List
                GenericField3_Value = GenericField3Select.SelectedValue
            Case 5
                'Radio Buttons
                GenericField3_Value = GenericField3Radio.SelectedValue
            Case 6
                'Date Picker
                GenericField3_Value = GenericField3Date.DbSelectedDate
            Case 7
                'URL Picker
                GenericField3_Value = GenericField3.Text
        End Select

        Select Case GenericField4FieldType.Text
            Case 1
                'Text Box
                GenericField4_Value = GenericField4.Text
            Case 2
                'Free Text
                GenericField4_Value = GenericField4FreeText.Text
            Case 3
                'Password TextBox 
                GenericField4_Value = GenericField4Password.Text
            Case 4
                'Dropdown List
                GenericField4_Value = GenericField4Select.SelectedValue
            Case 5
                'Radio Buttons
                GenericField4_Value = GenericField4Radio.SelectedValue
            Case 6
                'Date Picker
                GenericField4_Value = GenericField4Date.DbSelectedDate
            Case 7
                'URL Picker
                GenericField4_Value = GenericField4.Text
        End Select

        Select Case GenericField5FieldType.Text
            Case 1
                'Text Box
                GenericField5_Value = GenericField5.Text
            Case 2
                'Free Text
                GenericField5_Value = GenericField5FreeText.Text
            Case 3
                'Password TextBox 
                GenericField5_Value = GenericField5Password.Text
            Case 4
                'Dropdown List
                GenericField5_Value = GenericField5Select.SelectedValue
            Case 5
                'Radio Buttons
                GenericField5_Value = GenericField5Radio.SelectedValue
            Case 6
                'Date Picker
                GenericField5_Value = GenericField5Date.DbSelectedDate
            Case 7
                'URL Picker
                GenericField5_Value = GenericField5.Text
        End Select

        Select Case GenericField6FieldType.Text
            Case 1
                'Text Box
                GenericField6_Value = GenericField6.Text
            Case 2
                'Free Text
                GenericField6_Value = GenericField6FreeText.Text
            Case 3
                'Password TextBox 
                GenericField6_Value = GenericField6Password.Text
            Case 4
                'Dropdown List
                GenericField6_Value = GenericField6Select.SelectedValue
            Case 5
                'Radio Buttons
                GenericField6_Value = GenericField6Radio.SelectedValue
            Case 6
                'Date Picker
                GenericField6_Value = GenericField6Date.DbSelectedDate
            Case 7
                'URL Picker
                GenericField6_Value = GenericField6.Text
        End Select

        Select Case GenericField7FieldType.Text
            Case 1
                'Text Box
                GenericField7_Value = GenericField7.Text
            Case 2
                'Free Text
                GenericField7_Value = GenericField7FreeText.Text
            Case 3
                'Password TextBox 
                GenericField7_Value = GenericField7Password.Text
            Case 4
                'Dropdown List
                GenericField7_Value = GenericField7Select.SelectedValue
            Case 5
                'Radio Buttons
                GenericField7_Value = GenericField7Radio.SelectedValue
            Case 6
                'Date Picker
                GenericField7_Value = GenericField7Date.DbSelectedDate
            Case 7
                'URL Picker
                GenericField7_Value = GenericField7.Text
        End Select

        Select Case GenericField8FieldType.Text
            Case 1
                'Text Box
                GenericField8_Value = GenericField8.Text
            Case 2
                'Free Text
                GenericField8_Value = GenericField8FreeText.Text
            Case 3
                'Password TextBox 
                GenericField8_Value = GenericField8Password.Text
            Case 4
                'Dropdown List
                GenericField8_Value = GenericField8Select.SelectedValue
            Case 5
                'Radio Buttons
                GenericField8_Value = GenericField8Radio.SelectedValue
            Case 6
                'Date Picker
                GenericField8_Value = GenericField8Date.DbSelectedDate
            Case 7
                'URL Picker
                GenericField8_Value = GenericField8.Text
        End Select

        Select Case GenericField9FieldType.Text
            Case 1
                'Text Box
                GenericField9_Value = GenericField9.Text
            Case 2
                'Free Text
                GenericField9_Value = GenericField9FreeText.Text
            Case 3
                'Password TextBox 
                GenericField9_Value = GenericField9Password.Text
            Case 4
                'Dropdown List
                GenericField9_Value = GenericField9Select.SelectedValue
            Case 5
                'Radio Buttons
                GenericField9_Value = GenericField9Radio.SelectedValue
            Case 6
                'Date Picker
                GenericField9_Value = GenericField9Date.DbSelectedDate
            Case 7
                'URL Picker
                GenericField9_Value = GenericField9.Text
        End Select

        ' Last of the ten matching blocks; this value becomes the thirteenth argument of
        ' AddPassword, after the title, user name, description and fields 1 to 9.
        Select Case GenericField10FieldType.Text
            Case 1
                'Text Box
                GenericField10_Value = GenericField10.Text
            Case 2
                'Free Text
                GenericField10_Value = GenericField10FreeText.Text
            Case 3
                'Password TextBox 
                GenericField10_Value = GenericField10Password.Text
            Case 4
                'Dropdown List
                GenericField10_Value = GenericField10Select.SelectedValue
            Case 5
                'Radio Buttons
                GenericField10_Value = GenericField10Radio.SelectedValue
            Case 6
                'Date Picker
                GenericField10_Value = GenericField10Date.DbSelectedDate
            Case 7
                'URL Picker
                GenericField10_Value = GenericField10.Text
        End Select

        ' Only the duplicate Active Directory account check sets this to False. When it is False,
        ' nothing is saved and the strength image is left unchanged.
        Dim go As Boolean = True

        ' The duplicate lookup below runs only when CheckIfADAccount returns True. For any other
        ' account, go stays True and the code moves straight on to saving.
        Dim isActiveDirectoryAccount As Boolean = CheckIfADAccount()

        If isActiveDirectoryAccount = True Then

            ' "0" is sent to the lookup when the reset section is hidden or the DomainOrHost box
            ' is empty; otherwise the value of its first entry is used.
            Dim DomainOrHostValue As String = "0"
            Dim otherUserInfo As Boolean = False
            Dim listName As String = ""
            If PasswordResetDiv.Visible = True Then

                If DomainOrHost.Entries.Count <> "0" Then
                    DomainOrHostValue = DomainOrHost.Entries(0).Value
                End If

            End If

            Dim dt As New DataTable
            ' The lookup receives the user name, the current list and site from Session, and the
            ' domain or host chosen above.
            dt = Passwordstate.Password.QueryExistingADAccounts(UserName.Text, Session("PasswordListID"), DomainOrHostValue, Session("SiteID"))
            If dt.Rows.Count > 0 Then

                ' Any returned row marks the account as found elsewhere. Because the loop
                ' overwrites listName on each row, the alert names only the last row, for example
                ' tree path "A\B" and list "C" joined as "A\B\C" before encoding.
                For Each dr As DataRow In dt.Rows
                    otherUserInfo = True
                    listName = dr("TreePath").ToString + "\" + dr("PasswordList").ToString
                    ' The name is encoded so the tree path separators and any quotes survive
                    ' inside the script string that the alert is rendered into.
                    listName = System.Web.HttpUtility.JavaScriptStringEncode(listName)
                Next
            End If

            ' The table is cleared and disposed right after the loop, so only listName and
            ' otherUserInfo carry its results forward.
            dt.Clear()
            dt.Dispose()
            dt = Nothing

            If otherUserInfo = True Then
                ' Showing the alert and setting go to False means neither the compliance check nor
                ' AddPassword runs, and the form keeps its values for the user to change.
                RadAjaxManager1.Alert("This Active Directory account was found in another Password List. As both of these Password Lists are configured for Password Resets, you cannot have the same Active Directory account existing in more than one Password List. Record exists in the Password Lists - " + listName)
                go = False
            End If

        End If

        If go = True Then

            'Get Password Strength Score for mandatory compliance checking
            If CBool(Session("ComplianceMandatory").ToString) And CBool(PasswordVisible.Text) Then

                ' Reached only when Session ComplianceMandatory and the PasswordVisible label both
                ' convert to True. The score is computed from the typed password using the
                ' weighting and minimum-character settings held in Session, and the switches below
                ' handle values 0 to 4.
                PasswordScore = Passwordstate.Password.getPasswordStrength(Me.Password.Text, Session("CalculationWeightings"), Session("PreferredPasswordLength"), Session("MinimumLowerCaseCharacters"), Session("MinimumNumericCharacters"), Session("MinimumSymbolCharacters"), Session("MinimumUpperCaseCharacters"), Session("RequiresUpperAndLowerCase"))
                ' The required minimum comes from Session and is converted implicitly to Integer
                ' on assignment.
                userEnteredScore = Session("PasswordStrengthCompliance")

                ' A score below the minimum or a BadPasswordFound text of "True" refuses the save,
                ' so even a score of 4 fails while that flag is set. Example: a score of 2 against
                ' a required 3 fails and shows the level-2 image.
                If PasswordScore < userEnteredScore Or BadPasswordFound.Text = "True" Then

                    ' The image shows the score the password actually reached; a score outside 0
                    ' to 4 leaves imageURL empty.
                    Select Case PasswordScore

                        Case 0
                            imageURL = "/images/pstrength0_l.png"
                        Case 1
                            imageURL = "/images/pstrength1_l.png"
                        Case 2
                            imageURL = "/images/pstrength2_l.png"
                        Case 3
                            imageURL = "/images/pstrength3_l.png"
                        Case 4
                            imageURL = "/images/pstrength4_l.png"

                    End Select

                    ' The message names the required level, not the reached one, so a required 3
                    ' reads "Strong" even when the password scored 1.
                    Select Case userEnteredScore
                        Case 0
                            passwordCompliance = "Very Poor"
                        Case 1
                            passwordCompliance = "Poor"
                        Case 2
                            passwordCompliance = "Average"
                        Case 3
                            passwordCompliance = "Strong"
                        Case 4
                            passwordCompliance = "Excellent"
                    End Select

                    MainPasswordStrengthImage.ImageUrl = imageURL
                    RadAjaxManager1.Alert("Mandatory Password Strength Compliance of '" + passwordCompliance + "' has not met. Please use a stronger Password.")
                    Dim script As String = "BeginPasswordCheckCompliance();"

                    ' Registers a client call to BeginPasswordCheckCompliance that runs after this
                    ' response loads; nothing is added to the database on this path.
                    ScriptManager.RegisterStartupScript(Me, Me.GetType(), "BeginPasswordCheckCompliance5", script.ToString(), True)

                Else

                    ' Each schedule is stored as the two selected values joined by a colon, so
                    ' hour "02" and minute "30" become "02:30".
                    Dim AutoGenerateSchedule As String = AG_HourRadComboBox.SelectedValue + ":" + AG_MinuteRadComboBox.SelectedValue
                    Dim ValidationSchedule As String = Val_HourRadComboBox.SelectedValue + ":" + Val_MinuteRadComboBox.SelectedValue
                    Dim CheckInDateTime As String = CheckInHour.SelectedValue + ":" + CheckInMin.SelectedValue

                    ' Both IDs default to "0", and at most one of them is replaced below,
                    ' depending on whether the selected account type's text is "Active Directory".
                    Dim adminid As String = "0"
                    Dim hostid As String = "0"

                    If PasswordResetDiv.Visible = True Then

                        If DomainOrHost.Entries.Count <> "0" Then

                            ' For Active Directory the chosen entry goes in hostid, the second of
                            ' the two ID arguments to AddPassword; for any other type it goes in
                            ' adminid, the first.
                            If ImageComboBox.SelectedItem.Text = "Active Directory" Then
                                hostid = DomainOrHost.Entries(0).Value.ToString
                            Else
                                adminid = DomainOrHost.Entries(0).Value.ToString
                            End If

                        End If

                    End If

                    ' A selected value of "-" or an empty value means no account type, so 0 is
                    ' passed instead. Any other value goes through CInt and must be numeric, for
                    ' example "5" is passed as 5.
                    If ImageComboBox.SelectedValue <> "-" And ImageComboBox.SelectedValue <> "" Then

                        ' Notes are cut to their first 8000 characters, and the record goes to the
                        ' list named by Session PasswordList and PasswordListID.
                        Passwordstate.Password.AddPassword(Title_Field.Text, UserName.Text, Description.Text, GenericField1_Value, GenericField2_Value, GenericField3_Value, GenericField4_Value, _
                                             GenericField5_Value, GenericField6_Value, GenericField7_Value, GenericField8_Value, GenericField9_Value, GenericField10_Value, _
                                             CInt(ImageComboBox.SelectedValue), Left(RadEditor1.Content, 8000), URL.Text, Password.Text, Raddatepicker1.DbSelectedDate, _
                                             AllowExport.Checked, Session("PasswordList"), Session("PasswordListID"), True, PrivilegedAccounts.SelectedValue, _
                                             EnablePasswordResetSchedule.Checked, AutoGenerateSchedule, AddDaysToExpiryDate.Text, PasswordResetEnabled.Checked, WebUser_ID.Text, WebPassword_ID.Text, _
                                             ValidationScripts.SelectedValue, ValidationSchedule, RequiresCheckOut.Checked, ChangeOnCheckin.Checked, CheckInDateTime, Scripts.SelectedValue, adminid, hostid, HeartbeatEnabled.Checked, ValidatewithPrivAccount.Checked)

                    Else
                        Passwordstate.Password.AddPassword(Title_Field.Text, UserName.Text, Description.Text, GenericField1_Value, GenericField2_Value, GenericField3_Value, GenericField4_Value, _
                                             GenericField5_Value, GenericField6_Value, GenericField7_Value, GenericField8_Value, GenericField9_Value, GenericField10_Value, _
                                             0, Left(RadEditor1.Content, 8000), URL.Text, Password.Text, Raddatepicker1.DbSelectedDate, _
                                             AllowExport.Checked, Session("PasswordList"), Session("PasswordListID"), True, PrivilegedAccounts.SelectedValue, _
                                             EnablePasswordResetSchedule.Checked, AutoGenerateSchedule, AddDaysToExpiryDate.Text, PasswordResetEnabled.Checked, WebUser_ID.Text, WebPassword_ID.Text, _
                                             ValidationScripts.SelectedValue, ValidationSchedule, RequiresCheckOut.Checked, ChangeOnCheckin.Checked, CheckInDateTime, Scripts.SelectedValue, adminid, hostid, HeartbeatEnabled.Checked, ValidatewithPrivAccount.Checked)
                    End If

                    ' Clearing the fields and returning to the first tab only after AddPassword
                    ' returns is what gives the user a blank form for the next record.
                    ClearFields()

                    ' The tab strip and the multi-page are set separately, so both must point at
                    ' the first page for the selected tab and the shown view to match.
                    RadTabStrip1.FindTabByText("Password Details").Selected = True
                    RadMultiPage1.SelectedIndex = 0

                    Title_Field.Focus()

                    ' The grid is reached through the frame named shell_frame at the top of the
                    ' window, so this script expects the page to be loaded inside that frame set.
                    Dim script2 As String = "top.frames['shell_frame'].refreshPasswordsGrid('Password successfully added.');"
                    ' The two add paths register under different keys, refreshPasswordsGrid1 and
                    ' refreshPasswordsGrid2; a startup script is registered once per type and key
                    ' in a response.
                    ScriptManager.RegisterStartupScript(Me, Me.GetType(), "refreshPasswordsGrid1", script2.ToString(), True)

                End If

            Else
                ' Add the record without the mandatory compliance check

                Dim AutoGenerateSchedule As String = AG_HourRadComboBox.SelectedValue + ":" + AG_MinuteRadComboBox.SelectedValue
                ' This path runs when compliance is not mandatory or the password field is hidden;
                ' PasswordScore stays 0 throughout.
                Dim ValidationSchedule As String = Val_HourRadComboBox.SelectedValue + ":" + Val_MinuteRadComboBox.SelectedValue
                Dim CheckInDateTime As String = CheckInHour.SelectedValue + ":" + CheckInMin.SelectedValue

                ' These play the same roles as adminid and hostid above under other names. For
                ' Active Directory the entry goes in domainid, the second ID argument; otherwise
                ' it goes in AutoGenerateScripts, the first.
                Dim AutoGenerateScripts As String = "0"
                Dim domainid As String = "0"
                If PasswordResetDiv.Visible = True Then

                    If DomainOrHost.Entries.Count <> "0" Then

                        If ImageComboBox.SelectedItem.Text = "Active Directory" Then
                            domainid = DomainOrHost.Entries(0).Value.ToString
                        Else
                            AutoGenerateScripts = DomainOrHost.Entries(0).Value.ToString
                        End If

                    End If

                End If

                ' Uses the same account-type rule as the compliance path: "-" or empty gives 0,
                ' and anything else goes through CInt.
                If ImageComboBox.SelectedValue <> "-" And ImageComboBox.SelectedValue <> "" Then

                    Passwordstate.Password.AddPassword(Title_Field.Text, UserName.Text, Description.Text, GenericField1_Value, GenericField2_Value, GenericField3_Value, GenericField4_Value, _
                             GenericField5_Value, GenericField6_Value, GenericField7_Value, GenericField8_Value, GenericField9_Value, GenericField10_Value, _
                             CInt(ImageComboBox.SelectedValue), Left(RadEditor1.Content, 8000), URL.Text, Password.Text, Raddatepicker1.DbSelectedDate, _
                             AllowExport.Checked, Session("PasswordList"), Session("PasswordListID"), True, PrivilegedAccounts.SelectedValue, _
                             EnablePasswordResetSchedule.Checked, AutoGenerateSchedule, AddDaysToExpiryDate.Text, PasswordResetEnabled.Checked, WebUser_ID.Text, WebPassword_ID.Text, _
                             ValidationScripts.SelectedValue, ValidationSchedule, RequiresCheckOut.Checked, ChangeOnCheckin.Checked, CheckInDateTime, Scripts.SelectedValue, AutoGenerateScripts, domainid, HeartbeatEnabled.Checked, ValidatewithPrivAccount.Checked)
                Else
                    Passwordstate.Password.AddPassword(Title_Field.Text, UserName.Text, Description.Text, GenericField1_Value, GenericField2_Value, GenericField3_Value, GenericField4_Value, _
                             GenericField5_Value, GenericField6_Value, GenericField7_Value, GenericField8_Value, GenericField9_Value, GenericField10_Value, _
                             0, Left(RadEditor1.Content, 8000), URL.Text, Password.Text, Raddatepicker1.DbSelectedDate, _
                             AllowExport.Checked, Session("PasswordList"), Session("PasswordListID"), True, PrivilegedAccounts.SelectedValue, _
                             EnablePasswordResetSchedule.Checked, AutoGenerateSchedule, AddDaysToExpiryDate.Text, PasswordResetEnabled.Checked, WebUser_ID.Text, WebPassword_ID.Text, _
                             ValidationScripts.SelectedValue, ValidationSchedule, RequiresCheckOut.Checked, ChangeOnCheckin.Checked, CheckInDateTime, Scripts.SelectedValue, AutoGenerateScripts, domainid, HeartbeatEnabled.Checked, ValidatewithPrivAccount.Checked)
                End If

                ' Uses the same reset steps as after the compliance-checked add, so both success
                ' paths leave the form in the same state.
                ClearFields()

                RadTabStrip1.FindTabByText("Password Details").Selected = True
                RadMultiPage1.SelectedIndex = 0

                Title_Field.Focus()

                Dim script2 As String = "top.frames['shell_frame'].refreshPasswordsGrid('Password successfully added.');"

                ScriptManager.RegisterStartupScript(Me, Me.GetType(), "refreshPasswordsGrid2", script2.ToString(), True)
            End If

            ' Set the Image URL just before we exit this routine.
            Select Case PasswordScore

                ' This final switch runs on every path that passed the duplicate check. On the
                ' path without compliance checking, PasswordScore is still 0, so the lowest
                ' strength image is shown after each such save.
                Case 0
                    imageURL = "/images/pstrength0_l.png"
                Case 1
                    imageURL = "/images/pstrength1_l.png"
                Case 2
                    imageURL = "/images/pstrength2_l.png"
                Case 3
                    imageURL = "/images/pstrength3_l.png"
                Case 4
                    imageURL = "/images/pstrength4_l.png"

            End Select

            ' On a refused compliance check, this sets the same image already set before the
            ' alert; after a save, it replaces whatever image the form showed before.
            MainPasswordStrengthImage.ImageUrl = imageURL

        End If

    End Sub

End Class
