' Saves a new password record from an add-password web form. SavePasswordRecord reads the form's
' ten configurable fields, choosing each value by a type code held in a companion control. For
' accounts that CheckIfADAccount reports as Active Directory, it refuses the save if the same user
' name already exists in another list set up for password resets. When compliance is mandatory, it
' scores the password against policy values kept in session and blocks a weak or flagged password
' with an alert and a client script. Otherwise it hands every value to
' Passwordstate.Password.AddPassword, clears temporary session entries and registers a script that
' closes the window.
Imports System.Data.SqlClient
Imports Telerik.Web.UI
Imports System.Web.UI
Imports System.Web.UI.WebControls

Partial Class passwords_shared_addpassword
    Inherits Page

    ''' <summary>
    ''' Runs the stages in a fixed order: gather field values, check for a duplicate AD account,
    ''' check strength compliance, then save. A failed check ends the method with an alert and
    ''' nothing is written. The save and its cleanup run only when every earlier check passes.
    ''' </summary>
    Public Sub SavePasswordRecord()

        ' Removes every line feed and carriage return from the notes, so the stored HTML is one
        ' line. It also writes the cleaned text back into the editor, so the page shows the same
        ' text after the postback. The save later keeps only the first 8000 characters of this
        ' content.
        RadEditor1.Content = RadEditor1.Content.Replace(vbLf, "").Replace(vbCr, "")

        ' The strength variables are only used when compliance is mandatory. PasswordStrength
        ' holds the computed score and CompliancePasswordStrength holds the required minimum, both
        ' expected in the range 0 to 4.
        Dim PasswordStrength As Integer = 0
        Dim PasswordStrengthImageUrl As String = ""
        Dim PasswordStrengthDescription As String = ""
        Dim CompliancePasswordStrength As Integer = 0

        ' The fields are Objects so they can hold either text or the value from a date picker. A
        ' field whose type code matches no case stays Nothing and is passed to the save as
        ' Nothing.
        Dim Field1 As Object = Nothing
        Dim Field2 As Object = Nothing
        Dim Field3 As Object = Nothing
        Dim Field4 As Object = Nothing
        Dim Field5 As Object = Nothing
        Dim Field6 As Object = Nothing
        Dim Field7 As Object = Nothing
        Dim Field8 As Object = Nothing
        Dim Field9 As Object = Nothing
        Dim Field10 As Object = Nothing

#Region ".  Get Generic Field Values  "

        ' The type text is compared with integer cases, so it must hold a numeric code; codes 1
        ' and 7 both read the plain text box. For example, a type of "6" takes the date picker's
        ' DbSelectedDate, and a type of "9" leaves Field1 as Nothing. Fields 2 to 10 below repeat
        ' this mapping with their own controls.
        Dim GenericFieldValue1 As String = GenericField1FieldType.Text
        Select Case GenericFieldValue1
            Case 1
                Field1 = GenericField1.Text
            Case 2
                Field1 = GenericField1FreeText.Text
            Case 3
                Field1 = GenericField1Password.Text
            Case 4
                Field1 = GenericField1Select.SelectedValue
            Case 5
                Field1 = GenericField1Radio.SelectedValue
            Case 6
                Field1 = GenericField1Date.DbSelectedDate
            Case 7
                Field1 = GenericField1.Text
        End Select

        Dim GenericFieldValue2 As String = GenericField2FieldType.Text
        Select Case GenericFieldValue2
            Case 1
                Field2 = GenericField2.Text
            Case 2
                Field2 = GenericField2FreeText.Text
            Case 3
                Field2 = GenericField2Password.Text
            Case 4
                Field2 = GenericField2Select.SelectedValue
            Case 5
                Field2 = GenericField2Radio.SelectedValue
            Case 6
                Field2 = GenericField2Date.DbSelectedDate
            Case 7
                Field2 = GenericField2.Text
        End Select

        Dim GenericFieldValue3 As String = GenericField3FieldType.Text
        Select Case GenericFieldValue3
            Case 1
                Field3 = GenericField3.Text
            Case 2
                Field3 = GenericField3FreeText.Text
            Case 3
                Field3 = GenericField3Password.Text
            Case 4
                Field3 = GenericField3Select.SelectedValue
            Case 5
                Field3 = GenericField3Radio.SelectedValue
            Case 6
                Field3 = GenericField3Date.DbSelectedDate
            Case 7
                Field3 = GenericField3.Text
        End Select

        Dim GenericFieldValue4 As String = GenericField4FieldType.Text
        Select Case GenericFieldValue4
            Case 1
                Field4 = GenericField4.Text
            Case 2
                Field4 = GenericField4FreeText.Text
            Case 3
                Field4 = GenericField4Password.Text
            Case 4
                Field4 = GenericField4Select.SelectedValue
            Case 5
                Field4 = GenericField4Radio.SelectedValue
            Case 6
                Field4 = GenericField4Date.DbSelectedDate
            Case 7
                Field4 = GenericField4.Text
        End Select

        Dim GenericFieldValue5 As String = GenericField5FieldType.Text
        Select Case GenericFieldValue5
            Case 1
                Field5 = GenericField5.Text
            Case 2
                Field5 = GenericField5FreeText.Text
            Case 3
                Field5 = GenericField5Password.Text
            Case 4
                Field5 = GenericField5Select.SelectedValue
            Case 5
                Field5 = GenericField5Radio.SelectedValue
            Case 6
                Field5 = GenericField5Date.DbSelectedDate
            Case 7
                Field5 = GenericField5.Text
        End Select

        Dim GenericFieldValue6 As String = GenericField6FieldType.Text
        Select Case GenericFieldValue6
            Case 1
                Field6 = GenericField6.Text
            Case 2
                Field6 = GenericField6FreeText.Text
            Case 3
                Field6 = GenericField6Password.Text
            Case 4
                Field6 = GenericField6Select.SelectedValue
            Case 5
                Field6 = GenericField6Radio.SelectedValue
            Case 6
                Field6 = GenericField6Date.DbSelectedDate
            Case 7
                Field6 = GenericField6.Text
        End Select

        Dim GenericFieldValue7 As String = GenericField7FieldType.Text
        Select Case GenericFieldValue7
            Case 1
                Field7 = GenericField7.Text
            Case 2
                Field7 = GenericField7FreeText.Text
            Case 3
                Field7 = GenericField7Password.Text
            Case 4
                Field7 = GenericField7Select.SelectedValue
            Case 5
                Field7 = GenericField7Radio.SelectedValue
            Case 6
                Field7 = GenericField7Date.DbSelectedDate
            Case 7
                Field7 = GenericField7.Text
        End Select

        Dim GenericFieldValue8 As String = GenericField8FieldType.Text
        Select Case GenericFieldValue8
            Case 1
                Field8 = GenericField8.Text
            Case 2
                Field8 = GenericField8FreeText.Text
            Case 3
                Field8 = GenericField8Password.Text
            Case 4
                Field8 = GenericField8Select.SelectedValue
            Case 5
                Field8 = GenericField8Radio.SelectedValue
            Case 6
                Field8 = GenericField8Date.DbSelectedDate
            Case 7
                Field8 = GenericField8.Text
        End Select

        Dim GenericFieldValue9 As String = GenericField9FieldType.Text
        Select Case GenericFieldValue9
            Case 1
                Field9 = GenericField9.Text
            Case 2
                Field9 = GenericField9FreeText.Text
            Case 3
                Field9 = GenericField9Password.Text
            Case 4
                Field9 = GenericField9Select.SelectedValue
            Case 5
                Field9 = GenericField9Radio.SelectedValue
            Case 6
                Field9 = GenericField9Date.DbSelectedDate
            Case 7
                Field9 = GenericField9.Text
        End Select

        Dim GenericFieldValue10 As String = GenericField10FieldType.Text
        Select Case GenericFieldValue10
            Case 1
                Field10 = GenericField10.Text
            Case 2
                Field10 = GenericField10FreeText.Text
            Case 3
                Field10 = GenericField10Password.Text
            Case 4
                Field10 = GenericField10Select.SelectedValue
            Case 5
                Field10 = GenericField10Radio.SelectedValue
            Case 6
                Field10 = GenericField10Date.DbSelectedDate
            Case 7
                Field10 = GenericField10.Text
        End Select

#End Region

        ' Only the duplicate AD account check below can set this to False. When it is False, no
        ' strength check, save or cleanup takes place.
        Dim ApplyPermissionsOK As Boolean = True

        Dim IsADAccount As Boolean = CheckIfADAccount()
        If IsADAccount Then
            ' Check that account does not already exist in another password list - only concerns Password Lists that are enabled for 'Password Reset'
            Dim Locked As String = "0"
            Dim AccountFound As Boolean = False
            Dim AccountFoundText As String = ""

            ' The first entry of DomainOrHost supplies the lock value for the duplicate query, but
            ' only while the reset panel is visible and has an entry; otherwise "0" is sent.
            If PasswordResetDiv.Visible = True AndAlso DomainOrHost.Entries.Count <> 0 Then
                Locked = DomainOrHost.Entries(0).Value
            End If

            Dim dt As DataTable = New DataTable
            ' Looks for the same user name in other lists, using the current list and site IDs
            ' from session. Any returned row counts as a clash.
            dt = Passwordstate.Password.QueryExistingADAccounts(UserName.Text, Session("PasswordListID"), Locked, Session("SiteID"))
            If dt.Rows.Count > 0 Then
                ' Each row overwrites AccountFoundText, so when several lists clash, the alert
                ' names only the last row's tree path and list.
                For Each dr As DataRow In dt.Rows
                    AccountFound = True
                    AccountFoundText = dr("TreePath").ToString() & "\" & dr("PasswordList").ToString()
                    ' The path is placed inside a JavaScript alert string, so it is encoded to keep
                    ' backslashes and quotes from being read as escapes or ends of the string.
                    AccountFoundText = System.Web.HttpUtility.JavaScriptStringEncode(AccountFoundText)
                Next
            End If
            ' The table is only needed for the flag and text above, so it is emptied and released
            ' before the alert.
            dt.Clear()
            dt.Dispose()
            dt = Nothing

            ' A clash shows the alert and turns off saving. The user stays on the form and can
            ' change the user name and try again.
            If AccountFound Then
                RadAjaxManager1.Alert("This Active Directory account was found in the Password List '" & AccountFoundText & "'. As both of these Password Lists are configured for Password Resets, you cannot have the same Active Directory account existing in more than one Password List.")
                ApplyPermissionsOK = False
            End If
        End If


        If ApplyPermissionsOK = True Then

            ' And evaluates both sides, and PasswordVisible.Text is converted to Boolean, so it
            ' must hold a value such as True or False. If either side is false, the Else branch
            ' saves without any strength check.
            If Session("ComplianceMandatory").ToString() = "True" And PasswordVisible.Text Then

                ' The score is computed from the typed password and the policy values stored in
                ' session: weightings, preferred length, minimum counts of each character class,
                ' and the mixed-case rule.
                PasswordStrength = Passwordstate.Password.getPasswordStrength(Password.Text,
                 Session("CalculationWeightings"),
                                  Session("PreferredPasswordLength"),
                                  Session("MinimumLowerCaseCharacters"),
                                  Session("MinimumNumericCharacters"),
                                  Session("MinimumSymbolCharacters"),
                                  Session("MinimumUpperCaseCharacters"),
                                  Session("RequiresUpperAndLowerCase"))

                CompliancePasswordStrength = Session("PasswordStrengthCompliance")
                ' The save is blocked when the score is below the required level, or when
                ' BadPasswordFound holds "True", even if the score is high enough.
                If PasswordStrength < CompliancePasswordStrength Or BadPasswordFound.Text = "True" Then

                    ' The image shows the score the password reached. A score outside 0 to 4
                    ' leaves the URL empty.
                    Select Case PasswordStrength
                        Case 0 : PasswordStrengthImageUrl = "/images/pstrength0_l.png"
                        Case 1 : PasswordStrengthImageUrl = "/images/pstrength1_l.png"
                        Case 2 : PasswordStrengthImageUrl = "/images/pstrength2_l.png"
                        Case 3 : PasswordStrengthImageUrl = "/images/pstrength3_l.png"
                        Case 4 : PasswordStrengthImageUrl = "/images/pstrength4_l.png"
                    End Select

                    ' The description names the required level, not the achieved one. For example,
                    ' a score of 2 against a requirement of 3 shows the pstrength2 image and an
                    ' alert asking for 'Strong'.
                    Select Case CompliancePasswordStrength
                        Case 0 : PasswordStrengthDescription = "Very Poor"
                        Case 1 : PasswordStrengthDescription = "Poor"
                        Case 2 : PasswordStrengthDescription = "Average"
                        Case 3 : PasswordStrengthDescription = "Strong"
                        Case 4 : PasswordStrengthDescription = "Excellent"
                    End Select

                    MainPasswordStrengthImage.ImageUrl = PasswordStrengthImageUrl
                    RadAjaxManager1.Alert("Mandatory Password Strength Compliance of '" & PasswordStrengthDescription & "' has not met. Please use a stronger Password.")

                    ' Starts the client-side compliance check again after the postback so the
                    ' strength display stays live. The key differs from other scripts registered
                    ' by the page, so neither replaces the other.
                    Dim StrScript2 As String = "BeginPasswordCheckCompliance();"
                    ScriptManager.RegisterStartupScript(Page, [GetType](), "BeginPasswordCheckCompliance2", StrScript2.ToString(), True)

                Else

                    ' Each time is built as "hour:minute" from two combo boxes. For example, 14
                    ' and 30 give "14:30". If nothing is selected, the result is just ":".
                    Dim AutoGenerationTimeInHour As String = AG_HourRadComboBox.SelectedValue & ":" & AG_MinuteRadComboBox.SelectedValue
                    Dim ValidationTimeInHour As String = Val_HourRadComboBox.SelectedValue & ":" & Val_MinuteRadComboBox.SelectedValue

                    Dim CheckInTimeInHour As String = CheckInHour.SelectedValue & ":" & CheckInMin.SelectedValue


                    ' Both lock IDs default to "0". With the reset panel visible and an entry
                    ' present, an "Active Directory" type puts the entry value in the AD group ID.
                    ' "Office 365" and "Azure Active Directory" keep both IDs at "0". Any other
                    ' type puts the entry value in the user ID.
                    Dim LockedByUserID As String = "0"
                    Dim LockedByADGroupID As String = "0"
                    If PasswordResetDiv.Visible = True AndAlso DomainOrHost.Entries.Count <> 0 Then
                        If ImageComboBox.SelectedItem.Text = "Active Directory" Then
                            LockedByADGroupID = DomainOrHost.Entries(0).Value.ToString()
                        Else
                            If ImageComboBox.SelectedItem.Text = "Office 365" Or ImageComboBox.SelectedItem.Text = "Azure Active Directory" Then
                                LockedByUserID = "0"
                            Else
                                LockedByUserID = DomainOrHost.Entries(0).Value.ToString()
                            End If
                        End If
                    End If

                    ' A selected value of "-" or an empty value means no real type was chosen, so
                    ' 0 is passed in its place. Apart from this, the two calls are identical, so
                    ' any argument change must be made in both.
                    If ImageComboBox.SelectedValue <> "-" And ImageComboBox.SelectedValue <> "" Then
                        ' The arguments are positional and must keep their order. The notes are
                        ' cut to 8000 characters, and a fixed True is passed after the list ID.
                        Passwordstate.Password.AddPassword(Title_Field.Text, _
                                                           UserName.Text, Description.Text, Field1, Field2, Field3, Field4, Field5, Field6, Field7, Field8, Field9, Field10, _
                                                           ImageComboBox.SelectedValue, Left(RadEditor1.Content, 8000), URL.Text, Password.Text, Raddatepicker1.DbSelectedDate, AllowExport.Checked, _
                                                           Session("PasswordList"), Session("PasswordListID"), True, PrivilegedAccounts.SelectedValue, _
                                                           EnablePasswordResetSchedule.Checked, AutoGenerationTimeInHour, AddDaysToExpiryDate.Text, PasswordResetEnabled.Checked, _
                                                           WebUser_ID.Text, WebPassword_ID.Text, ValidationScripts.SelectedValue, ValidationTimeInHour, RequiresCheckOut.Checked, _
                                                           ChangeOnCheckin.Checked, CheckInTimeInHour, Scripts.SelectedValue, LockedByUserID, LockedByADGroupID, HeartbeatEnabled.Checked, ValidatewithPrivAccount.Checked)
                    Else
                        Passwordstate.Password.AddPassword(Title_Field.Text, _
                                                           UserName.Text, Description.Text, Field1, Field2, Field3, Field4, Field5, Field6, Field7, Field8, Field9, Field10, _
                                                           0, Left(RadEditor1.Content, 8000), URL.Text, Password.Text, Raddatepicker1.DbSelectedDate, AllowExport.Checked, _
                                                           Session("PasswordList"), Session("PasswordListID"), True, PrivilegedAccounts.SelectedValue, _
                                                           EnablePasswordResetSchedule.Checked, AutoGenerationTimeInHour, AddDaysToExpiryDate.Text, PasswordResetEnabled.Checked, _
                                                           WebUser_ID.Text, WebPassword_ID.Text, ValidationScripts.SelectedValue, ValidationTimeInHour, RequiresCheckOut.Checked, _
                                                           ChangeOnCheckin.Checked, CheckInTimeInHour, Scripts.SelectedValue, LockedByUserID, LockedByADGroupID, HeartbeatEnabled.Checked, ValidatewithPrivAccount.Checked)
                    End If

                    ' These entries are cleared only after a successful save, so a failed
                    ' compliance check keeps the guest permission choices and the temporary
                    ' password for the next attempt.
                    Session("ApplyGuestPermissions") = Nothing
                    Session("GuestPermissionsSecurityGropID") = Nothing
                    Session("ADSecurityGroup") = Nothing
                    Session("SecurityGroupName") = Nothing

                    Session("tmpPassword") = Nothing
                    Session("tmpSpeltOut") = Nothing

                    ' The client function receives 'True' to signal the save. The key CloseWindow1
                    ' keeps this registration apart from the one in the non-compliance branch.
                    Dim StrScript As String = "Close_Window('True');"
                    ScriptManager.RegisterStartupScript(Page, [GetType](), "CloseWindow1", StrScript.ToString(), True)

                End If
            Else

                ' This branch repeats the compliant save path above, time strings and lock IDs
                ' included, without scoring the password. Changes to the save must be mirrored in
                ' both branches.
                Dim AutoGenerationTimeInHour As String = AG_HourRadComboBox.SelectedValue & ":" & AG_MinuteRadComboBox.SelectedValue
                Dim ValidationTimeInHour As String = Val_HourRadComboBox.SelectedValue & ":" & Val_MinuteRadComboBox.SelectedValue

                Dim CheckInTimeInHour As String = CheckInHour.SelectedValue & ":" & CheckInMin.SelectedValue

                Dim LockedByUserID As String = "0"
                Dim LockedByADGroupID As String = "0"
                ' The same lock rules apply as in the compliance path: the first DomainOrHost
                ' entry goes to the AD group ID for "Active Directory". It goes nowhere for Office
                ' 365 or Azure AD, and to the user ID for other types.
                If PasswordResetDiv.Visible = True AndAlso DomainOrHost.Entries.Count <> 0 Then
                    If ImageComboBox.SelectedItem.Text = "Active Directory" Then
                        LockedByADGroupID = DomainOrHost.Entries(0).Value.ToString()
                    Else
                        If ImageComboBox.SelectedItem.Text = "Office 365" Or ImageComboBox.SelectedItem.Text = "Azure Active Directory" Then
                            LockedByUserID = "0"
                        Else
                            LockedByUserID = DomainOrHost.Entries(0).Value.ToString()
                        End If
                    End If
                End If

                ' As above, a "-" or empty type value is sent as 0. The two calls differ only in
                ' that argument.
                If ImageComboBox.SelectedValue <> "-" And ImageComboBox.SelectedValue <> "" Then
                    Passwordstate.Password.AddPassword(Title_Field.Text, _
                                                       UserName.Text, Description.Text, Field1, Field2, Field3, Field4, Field5, Field6, Field7, Field8, Field9, Field10, _
                                                       ImageComboBox.SelectedValue, Left(RadEditor1.Content, 8000), URL.Text, Password.Text, Raddatepicker1.DbSelectedDate, AllowExport.Checked, _
                                                       Session("PasswordList"), Session("PasswordListID"), True, PrivilegedAccounts.SelectedValue, _
                                                       EnablePasswordResetSchedule.Checked, AutoGenerationTimeInHour, AddDaysToExpiryDate.Text, PasswordResetEnabled.Checked, _
                                                       WebUser_ID.Text, WebPassword_ID.Text, ValidationScripts.SelectedValue, ValidationTimeInHour, RequiresCheckOut.Checked, _
                                                       ChangeOnCheckin.Checked, CheckInTimeInHour, Scripts.SelectedValue, LockedByUserID, LockedByADGroupID, HeartbeatEnabled.Checked, ValidatewithPrivAccount.Checked)
                Else
                    Passwordstate.Password.AddPassword(Title_Field.Text, _
                                                       UserName.Text, Description.Text, Field1, Field2, Field3, Field4, Field5, Field6, Field7, Field8, Field9, Field10, _
                                                       0, Left(RadEditor1.Content, 8000), URL.Text, Password.Text, Raddatepicker1.DbSelectedDate, AllowExport.Checked, _
                                                       Session("PasswordList"), Session("PasswordListID"), True, PrivilegedAccounts.SelectedValue, _
                                                       EnablePasswordResetSchedule.Checked, AutoGenerationTimeInHour, AddDaysToExpiryDate.Text, PasswordResetEnabled.Checked, _
                                                       WebUser_ID.Text, WebPassword_ID.Text, ValidationScripts.SelectedValue, ValidationTimeInHour, RequiresCheckOut.Checked, _
                                                       ChangeOnCheckin.Checked, CheckInTimeInHour, Scripts.SelectedValue, LockedByUserID, LockedByADGroupID, HeartbeatEnabled.Checked, ValidatewithPrivAccount.Checked)
                End If

                ' The same session entries are cleared as after the compliant save, so a later add
                ' starts without leftover guest permissions or a temporary password.
                Session("ApplyGuestPermissions") = Nothing
                Session("GuestPermissionsSecurityGropID") = Nothing
                Session("ADSecurityGroup") = Nothing
                Session("SecurityGroupName") = Nothing

                Session("tmpPassword") = Nothing
                Session("tmpSpeltOut") = Nothing

                ' Only this branch removes OTPUri; the compliant-save branch leaves it in session.
                Session.Remove("OTPUri")

                ' Closes the dialog with the success flag. The key CloseWindow2 is distinct from
                ' CloseWindow1, although only one of them is registered per request.
                Dim StrScript As String = "Close_Window('True');"
                ScriptManager.RegisterStartupScript(Page, [GetType](), "CloseWindow2", StrScript.ToString(), True)
            End If

        End If

    End Sub


End Class
