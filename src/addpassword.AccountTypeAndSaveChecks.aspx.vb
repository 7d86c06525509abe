' Code-behind for the add-password page that shows a password's strength image and sets up the
' account-type section of the form. When the account type changes, it updates the Domain/Host
' field, enables or disables the reset controls, and preselects reset and validation scripts by
' matching item display text. Both save buttons call PreSaveChecksOkay before any save routine
' runs, and it reports each failure through a RadAjaxManager1 alert. Strength scoring and
' bad-password checking read policy values from Session, so those keys must be filled earlier in
' the session.
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI
Imports System.Drawing

Partial Public Class passwords_shared_addpassword
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Scores MyPassword against the session's password policy and shows one of five strength
    ''' images on MainPasswordStrengthImage.
    ''' </summary>
    Public Sub ShowInitialPasswordStrength(MyPassword As String)
        Dim PasswordStrength = 0
        Dim PasswordStrengthImageURL As String = ""

        ' Every policy setting is passed straight from Session, so a missing key reaches
        ' getPasswordStrength as Nothing rather than a default.
        PasswordStrength = Passwordstate.Password.getPasswordStrength(MyPassword, Session("CalculationWeightings"), Session("PreferredPasswordLength"), Session("MinimumLowerCaseCharacters"), Session("MinimumNumericCharacters"), Session("MinimumSymbolCharacters"), Session("MinimumUpperCaseCharacters"), Session("RequiresUpperAndLowerCase"))

        Select Case PasswordStrength
            Case 0
                PasswordStrengthImageURL = "/images/pstrength0_l.png"
            Case 1
                PasswordStrengthImageURL = "/images/pstrength1_l.png"
            Case 2
                PasswordStrengthImageURL = "/images/pstrength2_l.png"
            Case 3
                PasswordStrengthImageURL = "/images/pstrength3_l.png"
            Case 4
                PasswordStrengthImageURL = "/images/pstrength4_l.png"
        End Select

        MainPasswordStrengthImage.ImageUrl = PasswordStrengthImageURL
    End Sub

    ''' <summary>
    ''' Runs on each account-type change. It sets the icon, then the Domain/Host field and label,
    ''' then the reset controls, and finally the default scripts, so later steps see the enabled
    ''' states chosen by earlier ones.
    ''' </summary>
    Protected Sub ImageComboBox_SelectedIndexChanged(o As Object, e As RadComboBoxSelectedIndexChangedEventArgs) Handles ImageComboBox.SelectedIndexChanged
        ' If the user selects the Choose Image label, it's for no particular account type and therefore we don't display an image
        If ImageComboBox.SelectedValue = "-" Or ImageComboBox.SelectedValue = "" Then
            ' The combo box narrows from 422 to 392 whenever NodeImage is shown beside it, and
            ' widens back when no type is chosen.
            ImageComboBox.Width = "422"
            NodeImage.Visible = False
        Else
            ImageComboBox.Width = "392"
            NodeImage.ImageUrl = ImageComboBox.SelectedItem.ImageUrl
            NodeImage.Visible = True
        End If

        ' First, enable the Domain/Host picker
        DomainOrHost.Enabled = True
        ' The picker is re-enabled and whitened before the branches below, so a greyed-out field
        ' left by an earlier Office 365 or Azure choice is undone when the user switches type.
        DomainOrHost.BackColor = ColorTranslator.FromHtml("#ffffff")
        SearchButtonIcon.Visible = True

        ' Set the Domain or Host field depending on Account Type
        If Not ImageComboBox.SelectedValue = "" And Not ImageComboBox.SelectedValue = "-" Then
            ' Branches match on the item's display Text, not its value, so renaming an item in the
            ' list silently changes which branch runs.
            If ImageComboBox.SelectedItem.Text = "Active Directory" Then
                DomainHostLabel.Text = "Domain"
                ' Active Directory needs no reset script, and PreSaveChecksOkay also skips the
                ' reset-script requirement for this type.
                Scripts.Enabled = False
                Scripts.ToolTip = "You do not need to select a Password Reset Script for Active Directory Accounts"
            ElseIf ImageComboBox.SelectedItem.Text = "Office 365" Or ImageComboBox.SelectedItem.Text = "Azure Active Directory" Then
                DomainHostLabel.Text = "Domain Or Host"
                Scripts.Enabled = True
                Scripts.ToolTip = ""
                ' For Office 365 and Azure AD the host picker is disabled, greyed (#d6d6d6) and
                ' its search icon hidden; PreSaveChecksOkay accepts these types with no host
                ' entry.
                DomainOrHost.Enabled = False
                DomainOrHost.BackColor = ColorTranslator.FromHtml("#d6d6d6")
                SearchButtonIcon.Visible = False
            Else
                DomainHostLabel.Text = "Host Name"
                Scripts.Enabled = True
                Scripts.ToolTip = ""
            End If
        Else
            DomainHostLabel.Text = "Domain Or Host"
            Scripts.Enabled = True
            Scripts.ToolTip = ""
        End If

        ' Set whether the checkbox for Reset Password is enabled/user can set resets
        EnabledDisablePasswordResetControls()

        ' Defaults apply only when both sections are visible. A "-" selection still passes this
        ' test, so both script lists are reset to "0" and, since no text below matches, they stay
        ' at "0".
        If AccountTypeDiv.Visible And PasswordResetDiv.Visible Then
            If Not ImageComboBox.SelectedValue = "" Then
                ' Both lists are cleared to "0" first so a script chosen for the previous account
                ' type does not carry over. Each block below then selects by exact item text, so
                ' every named item must exist in its list.
                Scripts.SelectedValue = "0"
                ValidationScripts.SelectedValue = "0"

                If ImageComboBox.SelectedItem.Text = "Active Directory" Then
                    ' Active Directory gets only a validation script, because Scripts was disabled
                    ' for it above.
                    ValidationScripts.FindItemByText("Validate Password for Active Directory Account").Selected = True
                End If

                If ImageComboBox.SelectedItem.Text = "Windows" Then
                    Scripts.FindItemByText("Reset Windows Password").Selected = True
                    ValidationScripts.FindItemByText("Validate Password for Windows Account").Selected = True
                End If

                If ImageComboBox.SelectedItem.Text = "Cisco IOS" Then
                    Scripts.FindItemByText("Reset Cisco Host Password").Selected = True
                    ValidationScripts.FindItemByText("Validate Password for Cisco Account").Selected = True
                End If

                If ImageComboBox.SelectedItem.Text = "HP H3C" Then
                    Scripts.FindItemByText("Reset HP H3C Password").Selected = True
                    ValidationScripts.FindItemByText("Validate Password for HP H3C Account").Selected = True
                End If

                If ImageComboBox.SelectedItem.Text = "HP Procurve" Then
                    Scripts.FindItemByText("Reset HP Procurve Password").Selected = True
                    ValidationScripts.FindItemByText("Validate Password for HP Procurve Account").Selected = True
                End If

                If ImageComboBox.SelectedItem.Text = "Juniper Junos" Then
                    Scripts.FindItemByText("Reset Juniper Junos Password").Selected = True
                    ValidationScripts.FindItemByText("Validate Password for Juniper Junos Account").Selected = True
                End If

                If ImageComboBox.SelectedItem.Text = "Juniper NetScreen ScreenOS" Then
                    Scripts.FindItemByText("Reset Juniper ScreenOS Password").Selected = True
                    ValidationScripts.FindItemByText("Validate Password for Juniper ScreenOS Account").Selected = True
                End If

                ' This list of Linux and Unix types is the only place ValidatewithPrivAccount is
                ' enabled. Any other type unchecks and disables it; for example, switching from
                ' Ubuntu to Windows clears the box.
                If ImageComboBox.SelectedItem.Text = "Linux" Or ImageComboBox.SelectedItem.Text = "Mac OS X" Or ImageComboBox.SelectedItem.Text = "Ubuntu" Or ImageComboBox.SelectedItem.Text = "SUSE Enterprise Desktop" Or ImageComboBox.SelectedItem.Text = "SUSE Enterprise Server" Or ImageComboBox.SelectedItem.Text = "CentOS" Or ImageComboBox.SelectedItem.Text = "Fedora" Or ImageComboBox.SelectedItem.Text = "Mint" Or ImageComboBox.SelectedItem.Text = "Debian" Or ImageComboBox.SelectedItem.Text = "Oracle Linux" Or ImageComboBox.SelectedItem.Text = "Oracle Solaris" Or ImageComboBox.SelectedItem.Text = "RedHat Linux" Or ImageComboBox.SelectedItem.Text = "Scientific Linux" Or ImageComboBox.SelectedItem.Text = "Solaris" Or ImageComboBox.SelectedItem.Text = "Open SUSE" Or ImageComboBox.SelectedItem.Text = "FreeBSD" Then

                    Scripts.FindItemByText("Reset Linux Password").Selected = True

                    If UserName.Text.ToLower <> "root" Then
                        ValidationScripts.FindItemByText("Validate Password for Linux Account").Selected = True
                    End If

                    ValidatewithPrivAccount.Enabled = True
                Else
                    ValidatewithPrivAccount.Checked = False
                    ValidatewithPrivAccount.Enabled = False
                End If

                If ImageComboBox.SelectedItem.Text = "MS SQL Server" Then
                    Scripts.FindItemByText("Reset SQL Password").Selected = True
                    ValidationScripts.FindItemByText("Validate Password for SQL Account").Selected = True
                End If

                If ImageComboBox.SelectedItem.Text = "MariaDB" Then
                    Scripts.FindItemByText("Reset MariaDB Password").Selected = True
                    ValidationScripts.FindItemByText("Validate Password for MariaDB Account").Selected = True
                End If

                If ImageComboBox.SelectedItem.Text = "PostgreSQL" Then
                    Scripts.FindItemByText("Reset PostgreSQL Password").Selected = True
                    ValidationScripts.FindItemByText("Validate Password for PostgreSQL Account").Selected = True
                End If

                If ImageComboBox.SelectedItem.Text = "MySQL Server" Then
                    Scripts.FindItemByText("Reset MySQL Password").Selected = True
                    ValidationScripts.FindItemByText("Validate Password for MySQL Account").Selected = True
                End If

                If ImageComboBox.SelectedItem.Text = "Azure Active Directory" Or ImageComboBox.SelectedItem.Text = "Office 365" Then
                    ' Both Office 365 and Azure Active Directory share the same reset and
                    ' validation scripts.
                    Scripts.FindItemByText("Reset Office 365/Azure AD Password").Selected = True
                    ValidationScripts.FindItemByText("Validate Password for Office 365/Azure AD Account").Selected = True
                End If

                If ImageComboBox.SelectedItem.Text = "Oracle DB Server" Then
                    Scripts.FindItemByText("Reset Oracle Password").Selected = True
                    ValidationScripts.FindItemByText("Validate Password for Oracle Account").Selected = True
                End If

                If ImageComboBox.SelectedItem.Text = "VMware ESX" Then
                    ' VMware ESX reuses the Linux scripts but is not in the Linux-family list
                    ' above, so ValidatewithPrivAccount stays disabled for it. As for Linux, root
                    ' gets no validation script.
                    Scripts.FindItemByText("Reset Linux Password").Selected = True
                    ' Same root exclusion as the Linux family: "ROOT" or "root" leaves
                    ' ValidationScripts at "0".
                    If UserName.Text.ToLower <> "root" Then
                        ValidationScripts.FindItemByText("Validate Password for Linux Account").Selected = True
                    End If
                End If

                If ImageComboBox.SelectedItem.Text = "HP iLO" Then
                    Scripts.FindItemByText("Reset HP iLO Password").Selected = True
                    ValidationScripts.FindItemByText("Validate Password for HP iLO Account").Selected = True
                End If

                If ImageComboBox.SelectedItem.Text = "Dell iDRAC" Then
                    Scripts.FindItemByText("Reset Dell iDRAC Account Password").Selected = True
                    ValidationScripts.FindItemByText("Validate Password for Dell iDRAC Account").Selected = True
                End If

                If ImageComboBox.SelectedItem.Text = "IBM IMM" Then
                    Scripts.FindItemByText("Reset IBM IMM Account Password").Selected = True
                    ValidationScripts.FindItemByText("Validate Password for IBM IMM Account").Selected = True
                End If

                If ImageComboBox.SelectedItem.Text = "F5 BIG-IP" Then
                    ValidationScripts.FindItemByText("Validate Password for F5 BIG-IP Account").Selected = True
                End If

                If ImageComboBox.SelectedItem.Text = "Fortigate" Then
                    Scripts.FindItemByText("Reset Fortigate Password").Selected = True
                    ValidationScripts.FindItemByText("Validate Password for Fortigate Account").Selected = True
                End If

                If ImageComboBox.SelectedItem.Text = "SonicWALL" Then
                    Scripts.FindItemByText("Reset SonicWALL Password").Selected = True
                    ValidationScripts.FindItemByText("Validate Password for SonicWALL Account").Selected = True
                End If


                ' The validation schedule combos follow whether a validation script was chosen,
                ' with "0" meaning none. For example, Linux with user root gives "0", so the hour
                ' and minute pickers are disabled.
                If ValidationScripts.SelectedValue = "0" Then
                    Val_HourRadComboBox.Enabled = False
                    Val_MinuteRadComboBox.Enabled = False
                Else
                    Val_HourRadComboBox.Enabled = True
                    Val_MinuteRadComboBox.Enabled = True
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' The temporary session password values are cleared before the checks, so they are gone even
    ''' when the save is refused.
    ''' </summary>
    Private Sub SaveButton2_Click(sender As Object, e As EventArgs) Handles SaveButton2.Click
        Session("tmpPassword") = Nothing
        Session("tmpSpeltOut") = Nothing

        If PreSaveChecksOkay() Then
            SavePasswordRecord()
        End If

    End Sub

    ''' <summary>
    ''' Unlike SaveButton2, this handler leaves the temporary session values alone. Timer1 is
    ''' disabled only after a successful pre-save check and save.
    ''' </summary>
    Private Sub SaveAddButton2_Click(sender As Object, e As EventArgs) Handles SaveAddButton2.Click
        If PreSaveChecksOkay() Then
            SavePasswordAddAnother()
            Timer1.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Returns True only when the save may proceed. Each refused case shows one alert and returns
    ''' False, and the two save handlers call their save routines only on True.
    ''' </summary>
    Function PreSaveChecksOkay() As Boolean
        Dim myReturn = False
        Dim passwordOkay = False

        If PasswordDiv.Visible Then
            ' The bad-password lookup runs only when all three session strings match: PwnedCheck
            ' "False", PreventBadPasswordUse "True", and an indicator other than "5". In every
            ' other case the password is accepted at this stage.
            If Session("PwnedCheck") = "False" And Session("PreventBadPasswordUse") = "True" And Session("BadPasswordStrengthIndicator") <> "5" Then
                ' ReturnBadPasswordsArray is called right before the lookup. A non-empty string
                ' from CheckForBadPasswords counts as a match and blocks the save.
                ReturnBadPasswordsArray()
                Dim BadPassword As String = CheckForBadPasswords(Password.Text)
                If Not BadPassword = "" Then
                    RadAjaxManager1.Alert("A 'Bad Password' has been detected, and settings for this Password List are preventing you from saving the record. Please specify a different password.")
                Else
                    passwordOkay = True
                End If
            Else
                passwordOkay = True
            End If
        End If

        If passwordOkay Then
            If Not PasswordResetDiv.Visible Then
                myReturn = True
            Else
                ' Active Directory is exempt from the reset-script requirement, matching the
                ' disabled Scripts list set in the selection handler.
                If Not ImageComboBox.SelectedItem.Text = "Active Directory" And PasswordResetEnabled.Checked And Scripts.SelectedValue = "0" Then
                    RadAjaxManager1.Alert("You must select a Password Reset Script when you have the option 'Enabled for Resets' selected.")
                ElseIf HeartbeatEnabled.Checked And ValidationScripts.SelectedValue = "0" Then
                    RadAjaxManager1.Alert("You must select a Heartbeat Validation Script when you have the option 'Enabled for Heartbeat' selected.")
                Else
                    If DomainHostDiv.Visible Then
                        ' A host or domain is required only when resets or heartbeat are on. With
                        ' both off, an empty picker goes on to the privileged-account check below.
                        ' Entries.Count is compared with the string "0" through implicit
                        ' conversion.
                        If DomainOrHost.Entries.Count = "0" And (PasswordResetEnabled.Checked Or HeartbeatEnabled.Checked) Then
                            If ImageComboBox.SelectedItem.Text = "Active Directory" Then
                                RadAjaxManager1.Alert("You must select an appropriate Active Directory Domain before proceeding.")
                            Else
                                ' Office 365 and Azure AD pass with an empty picker, because their
                                ' picker is disabled when the type is selected.
                                If ImageComboBox.SelectedItem.Text = "Office 365" Or ImageComboBox.SelectedItem.Text = "Azure Active Directory" Then
                                    myReturn = True
                                Else
                                    RadAjaxManager1.Alert("You must select an appropriate Host Name before proceeding.")
                                End If
                            End If
                        Else
                            ' When an entry exists, Active Directory resets also need a privileged
                            ' account; the value "0" means none is selected.
                            If PasswordResetEnabled.Checked And (ImageComboBox.SelectedItem.Text) = "Active Directory" And PrivilegedAccounts.SelectedValue = "0" Then
                                RadAjaxManager1.Alert("You must select an appropriate Privileged Account Credential when resetting Active Directory accounts.")
                            Else
                                myReturn = True
                            End If
                        End If
                    Else
                        ' With the Domain/Host section hidden, no host or privileged-account rule
                        ' applies once the script checks pass.
                        myReturn = True
                    End If

                End If
            End If
        Else
            myReturn = False
        End If

        ' A hidden PasswordDiv forces True, bypassing every reset, heartbeat and host rule above.
        If Not PasswordDiv.Visible Then
            myReturn = True
        End If

        If Not myReturn Then
            ' On any refusal the progress image is replaced with the spacer, so no save indicator
            ' stays on screen.
            SaveProgressImage.ImageUrl = "/images/spacer.gif"
        End If

        Return myReturn

    End Function

End Class
