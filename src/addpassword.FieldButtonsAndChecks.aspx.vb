' Code-behind for the add-password page that resets the form, loads and matches bad passwords,
' runs an account heartbeat check, and handles the show/hide and generate buttons of ten generic
' fields. ClearFields returns the controls to a blank state and, when the list auto-generates
' passwords, fills the password and confirm boxes with a fresh value. ReturnBadPasswordsArray
' fills the page's badPasswordsArray list from the database, and CheckForBadPasswords matches
' against that list, so the load has to run before any check. Several methods read session flags,
' and every generate path writes the latest value to CopyClipboard's PasswordValue attribute.
Imports System.Data.SqlClient
Imports System.Web.UI
Imports System.Security.Cryptography
Imports System.IO
Imports System.Web
Imports System.Web.UI.WebControls
Imports System.Configuration
Imports Telerik.Web.UI
Imports Microsoft.Security.Application
Imports System.Drawing
Imports System.Web.Configuration
Imports Passwordstate.Security
Imports Passwordstate.GlobalEnums.PasswordTypes

Partial Class passwords_shared_addpassword
    Inherits System.Web.UI.Page


    Public Sub ClearFields()

        Title_Field.Text = ""
        UserName.Text = ""
        Description.Text = ""
        ' The "-" value stands for no account type chosen. The reset-options block below tests for
        ' this same value.
        ImageComboBox.SelectedValue = "-"
        NodeImage.Visible = False
        URL.Text = ""
        WebUser_ID.Text = ""
        WebPassword_ID.Text = ""
        ' An empty string clears the Telerik date picker's bound date.
        Raddatepicker1.DbSelectedDate = ""
        RadEditor1.Content = ""

        ' The session flag is compared as the string "True", not as a Boolean. Any other stored
        ' value hides the one-time password section.
        If Session("OneTimePasswords") = "True" Then
            OneTimePasswordDiv.Visible = True

            ' Added for time-based token
            Session("TOTPStartAt") = "-1"
            ' These session values reset the time-based token state for the new entry: a start
            ' marker of "-1" and a 30-second step.
            Session("TOTPTimeStep") = "30"
            OTPIssuer.Text = "Please click the icon to the right to upload and scan your QR Code."
            OTPPassword.Text = ""
            TimeRemainingLabel.Visible = False
        Else
            OneTimePasswordDiv.Visible = False
        End If

        ' The stored OTP URI is removed whether or not one-time passwords are enabled. This stops
        ' a URI scanned for an earlier record from carrying over to the next one.
        Session.Remove("OTPUri")

        ' When export is off for the list, the box is unchecked, disabled and given a tooltip.
        ' Otherwise it is only checked by default.
        If Session("AllowExport") = False Then
            AllowExport.Checked = False
            AllowExport.Enabled = False
            AllowExport.ToolTip = "This option is disabled for this Password List."
        Else
            AllowExport.Checked = True
        End If

        ' This code resets the look'n'feel of the host/domain text box
        DomainOrHost.Enabled = True
        ' The host/domain box goes back to a white background and the search icon is shown again,
        ' which undoes any locked-down look from an earlier selection.
        DomainOrHost.BackColor = ColorTranslator.FromHtml("#ffffff")
        SearchButtonIcon.Visible = True

        ' This code resets the Host Header and Accounts Options
        If Session("PasswordListEnabledForReset") = True Then
            ' The label follows the selected account type. "Active Directory" gives "Domain",
            ' "Office 365" and "Azure Active Directory" give "Domain Or Host", any other type
            ' gives "Host Name", and no selection gives "Domain Or Host".
            If ImageComboBox.SelectedValue <> "" And ImageComboBox.SelectedValue <> "-" Then
                If ImageComboBox.SelectedItem.Text = "Active Directory" Then
                    DomainHostLabel.Text = "Domain"
                Else
                    If ImageComboBox.SelectedItem.Text = "Office 365" Or ImageComboBox.SelectedItem.Text = "Azure Active Directory" Then
                        DomainHostLabel.Text = "Domain Or Host"
                    Else
                        DomainHostLabel.Text = "Host Name"
                    End If
                End If
            Else
                DomainHostLabel.Text = "Domain Or Host"
            End If

            ' The value "0" is the "none selected" value for these lists.
            ' CheckPasswordButton_Click treats "0" the same way when it validates.
            ValidationScripts.SelectedValue = "0"
            Scripts.SelectedValue = "0"
            PrivilegedAccounts.SelectedValue = "0"
            ' Clearing the entries leaves Entries.Count at 0. The heartbeat check reads that as no
            ' domain or host chosen.
            DomainOrHost.Entries.Clear()

            RadTabStrip1.FindTabByText("Reset Options").Visible = True
            RadTabStrip1.FindTabByText("Heartbeat Options").Visible = True

        Else
            ' On lists that are not enabled for reset, both tabs are hidden and the
            ' regular-expression validator is switched off, so it cannot block a save on fields
            ' the user cannot see.
            RadTabStrip1.FindTabByText("Reset Options").Visible = False
            RadTabStrip1.FindTabByText("Heartbeat Options").Visible = False
            RegularExpressionValidator1.Enabled = False
        End If

        ' Each generic field has text, free-text, password, select, radio and date variants. All
        ' six are cleared here because the shown variant depends on how the field is configured.
        GenericField1.Text = ""
        GenericField1FreeText.Text = ""
        GenericField1Password.Text = ""
        ' A TextBox in password mode does not render its Text, so the value attribute is cleared
        ' as well. Otherwise the browser could show a stale masked value.
        GenericField1Password.Attributes.Add("value", "")
        ' Reset to the first item only when the list has items, so an empty list is left
        ' untouched. The same guard repeats for every select and radio control below.
        If GenericField1Select.Items.Count > 0 Then
            GenericField1Select.SelectedIndex = 0
        End If
        If GenericField1Radio.Items.Count > 0 Then
            GenericField1Radio.SelectedIndex = 0
        End If
        GenericField1Date.DbSelectedDate = ""

        GenericField2.Text = ""
        GenericField2FreeText.Text = ""
        GenericField2Password.Text = ""
        GenericField2Password.Attributes.Add("value", "")
        If GenericField2Select.Items.Count > 0 Then
            GenericField2Select.SelectedIndex = 0
        End If
        If GenericField2Radio.Items.Count > 0 Then
            GenericField2Radio.SelectedIndex = 0
        End If
        GenericField2Date.DbSelectedDate = ""

        GenericField3.Text = ""
        GenericField3FreeText.Text = ""
        GenericField3Password.Text = ""
        GenericField3Password.Attributes.Add("value", "")
        If GenericField3Select.Items.Count > 0 Then
            GenericField3Select.SelectedIndex = 0
        End If
        If GenericField3Radio.Items.Count > 0 Then
            GenericField3Radio.SelectedIndex = 0
        End If
        GenericField3Date.DbSelectedDate = ""

        GenericField4.Text = ""
        GenericField4FreeText.Text = ""
        GenericField4Password.Text = ""
        GenericField4Password.Attributes.Add("value", "")
        If GenericField4Select.Items.Count > 0 Then
            GenericField4Select.SelectedIndex = 0
        End If
        If GenericField4Radio.Items.Count > 0 Then
            GenericField4Radio.SelectedIndex = 0
        End If
        GenericField4Date.DbSelectedDate = ""

        GenericField5.Text = ""
        GenericField5FreeText.Text = ""
        GenericField5Password.Text = ""
        GenericField5Password.Attributes.Add("value", "")
        If GenericField5Select.Items.Count > 0 Then
            GenericField5Select.SelectedIndex = 0
        End If
        If GenericField5Radio.Items.Count > 0 Then
            GenericField5Radio.SelectedIndex = 0
        End If
        GenericField5Date.DbSelectedDate = ""

        GenericField6.Text = ""
        GenericField6FreeText.Text = ""
        GenericField6Password.Text = ""
        GenericField6Password.Attributes.Add("value", "")
        If GenericField6Select.Items.Count > 0 Then
            GenericField6Select.SelectedIndex = 0
        End If
        If GenericField6Radio.Items.Count > 0 Then
            GenericField6Radio.SelectedIndex = 0
        End If
        GenericField6Date.DbSelectedDate = ""

        GenericField7.Text = ""
        GenericField7FreeText.Text = ""
        GenericField7Password.Text = ""
        GenericField7Password.Attributes.Add("value", "")
        If GenericField7Select.Items.Count > 0 Then
            GenericField7Select.SelectedIndex = 0
        End If
        If GenericField7Radio.Items.Count > 0 Then
            GenericField7Radio.SelectedIndex = 0
        End If
        GenericField7Date.DbSelectedDate = ""

        GenericField8.Text = ""
        GenericField8FreeText.Text = ""
        GenericField8Password.Text = ""
        GenericField8Password.Attributes.Add("value", "")
        If GenericField8Select.Items.Count > 0 Then
            GenericField8Select.SelectedIndex = 0
        End If
        If GenericField8Radio.Items.Count > 0 Then
            GenericField8Radio.SelectedIndex = 0
        End If
        GenericField8Date.DbSelectedDate = ""

        GenericField9.Text = ""
        GenericField9FreeText.Text = ""
        GenericField9Password.Text = ""
        GenericField9Password.Attributes.Add("value", "")
        If GenericField9Select.Items.Count > 0 Then
            GenericField9Select.SelectedIndex = 0
        End If
        If GenericField9Radio.Items.Count > 0 Then
            GenericField9Radio.SelectedIndex = 0
        End If
        GenericField9Date.DbSelectedDate = ""

        GenericField10.Text = ""
        GenericField10FreeText.Text = ""
        GenericField10Password.Text = ""
        GenericField10Password.Attributes.Add("value", "")
        If GenericField10Select.Items.Count > 0 Then
            GenericField10Select.SelectedIndex = 0
        End If
        If GenericField10Radio.Items.Count > 0 Then
            GenericField10Radio.SelectedIndex = 0
        End If
        GenericField10Date.DbSelectedDate = ""

        ' If we are generating passwords automatically,  set some properties on the controls
        If Session("AutoGeneratePasswords") = True Then
            Dim newPassword As String = ""

            newPassword = Passwordstate.RandomPassword.Generate(PG_IncludeAlphaSpecial.Checked, PG_IncludeWordPhrases.Checked, MinLength.Text, MaxLength.Text, LowerCaseChars.Checked, _
                                               UpperCaseChars.Checked, NumberChars.Checked, IncludeHigherAlphaRatio.Checked, IncludeAmbiguousChars.Checked, IncludeSpecialChars.Checked, _
                                               SpecialChars.Text, IncludeBrackets.Checked, BracketChars.Text, PG_NumberOfWords.Text, PG_MaximumWordLength.Text, PG_PrefixAppendWords.Text, PG_SeparateWordsWith.Text, Session("PasswordListID"), _
                                               PG_ExcludeChars.Text, PG_GeneratePattern.Checked, PG_Pattern.Text)

            ' A single-line (visible) box takes the value through Text. A masked box only shows it
            ' through the value attribute. Both branches also store the value on CopyClipboard so
            ' it can be copied.
            If Password.TextMode = TextBoxMode.SingleLine Then
                Password.Text = newPassword
                ConfirmPassword.Text = newPassword
                CopyClipboard.Attributes("PasswordValue") = newPassword
            Else
                Password.Attributes.Add("value", newPassword)
                ConfirmPassword.Attributes.Add("value", newPassword)
                CopyClipboard.Attributes("PasswordValue") = newPassword
            End If
        Else
            ' With auto-generation off, both Text and the value attribute are cleared so the boxes
            ' are empty in either text mode.
            Password.Text = ""
            ConfirmPassword.Text = ""
            Password.Attributes.Add("value", "")
            ConfirmPassword.Attributes.Add("value", "")
        End If

    End Sub

    ''' <summary>
    ''' Asks the top-level window to start clearing the user's clipboard after an audit link is
    ''' used.
    ''' </summary>
    Protected Sub AddAuditLink_Click(sender As Object, e As System.EventArgs) Handles AddAuditLink.Click

        ' This code is to remove the text from the users' clipboard using javascript, after x seconds have passed
        Dim sbjavascript As String = "top.initiateClipboardClear();"
        ' Because the script is registered under a fixed key, it is added to a response only once
        ' even if this runs again in the same request.
        ScriptManager.RegisterStartupScript(Me, Me.[GetType](), "initiateClipboardClear1", sbjavascript.ToString(), True)

    End Sub

    ''' <summary>
    ''' Returns "True" if the password matches the bad-password list, and an empty string otherwise,
    ''' not a Boolean. The list must already be filled by ReturnBadPasswordsArray, or nothing will
    ''' match.
    ''' </summary>
    Protected Function CheckForBadPasswords(ByVal strPassword As String) As String

        Dim strReturn As String = ""
        ' The password is lowercased before comparing. In exact mode the list entries are not
        ' lowercased, so only lowercase entries can match there.
        strPassword = LCase(strPassword) ' convert to lowercase in case of mixed case entries in Bad Passwords table

        ' If the session flag is False, the whole password must equal a list entry. For example,
        ' "Summer1" matches only an entry of "summer1". If the flag is set, any entry found inside
        ' the password counts: "mysummer1!" matches an entry "summer1", and the loop stops at the
        ' first hit.
        If Session("UseRegExMatchingBadPasswords") = False Then
            If badPasswordsArray.IndexOf(strPassword) <> -1 Then
                strReturn = "True"
            End If
        Else
            For Each item As String In badPasswordsArray
                If strPassword.Contains(LCase(item)) Then
                    strReturn = "True"
                    Exit For
                End If
            Next
        End If

        Return strReturn

    End Function

    ''' <summary>
    ''' Loads every bad password into badPasswordsArray and into the BadPasswords text control. The
    ''' list is added to, not cleared, so calling this twice on one page instance adds the entries
    ''' twice.
    ''' </summary>
    Public Sub ReturnBadPasswordsArray()

        ' Only the text control is reset here. The array keeps anything already in it.
        BadPasswords.Text = ""

        Using sqlConnection1 As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)

            sqlConnection1.Open()
            Dim cmd As SqlCommand
            Dim reader As SqlDataReader
            ' The query returns the longest entries first, so both the list and the text show them
            ' in descending length.
            Dim sqlQuery As String = "SELECT BadPassword FROM [BadPasswords] ORDER BY LEN(BadPassword) DESC"

            cmd = New SqlCommand(sqlQuery, sqlConnection1)
            reader = cmd.ExecuteReader()

            If reader.HasRows Then
                Do While reader.Read()

                    badPasswordsArray.Add(reader("BadPassword").ToString())
                    ' Each entry is followed by a "¿" character, which separates the entries in
                    ' the concatenated text.
                    BadPasswords.Text += reader("BadPassword").ToString() & "¿"

                Loop
            End If

        End Using

    End Sub

    ''' <summary>
    ''' Checks the entered username and password against the target system with a heartbeat. Any
    ''' missing input is reported in one alert, and the check runs only when everything required is
    ''' present.
    ''' </summary>
    Protected Sub CheckPasswordButton_Click(ByVal sender As Object, ByVal e As System.Web.UI.ImageClickEventArgs) Handles CheckPasswordButton.Click

        Dim bActiveDirectoryAccount As Boolean = True
        Dim strJavascript As String = ""
        Dim strCheck As Boolean = True
        ' Each failed rule below sets strCheck to False and adds its own line to this message, so
        ' the user sees every missing item together.
        Dim strMessage As String = "Please select the following before a Heartbeat is performed:\n\n"
        Dim DomainOrHostToUse As String = ""
        Dim strDomainOrHost As String = ""
        Dim strAccountType As String = ""
        Dim strValidationScript As String = "0"
        Dim strPrivilegedAccount As String = "0"
        Dim bCheckExecutedSuccessfully As Boolean = False

        strAccountType = ImageComboBox.SelectedItem.Text
        strValidationScript = ValidationScripts.SelectedValue

        ' A blank username or a blank password fails this rule.
        If UserName.Text = "" Or Password.Text = "" Then
            strCheck = False
            strMessage += "Username or Password not Specified.\n"
        End If

        If strAccountType = "" Then
            strCheck = False
            strMessage += "No Account Type Selected.\n"
        End If

        ' Count is compared with the string "0", which VB converts for the comparison. Office 365
        ' and Azure Active Directory accounts may have no domain or host entry.
        If DomainOrHost.Entries.Count = "0" Then
            If ImageComboBox.SelectedItem.Text = "Office 365" Or ImageComboBox.SelectedItem.Text = "Azure Active Directory" Then
                ' We don't need to report that a Domain or Host Name was not selected 
            Else
                strCheck = False
                strMessage += "No Domain or Host Selected.\n"
            End If
        End If

        ' "0" is the placeholder value of the script list, so having no script selected blocks the
        ' heartbeat.
        If strValidationScript = "0" Then
            strCheck = False
            strMessage += "No Validation Script Selected.\n"
        End If

        If strCheck = True Then
            ' Active Directory accounts send the first domain entry as the domain. Other types
            ' send it as the host instead, or "0" for Office 365 and Azure Active Directory, where
            ' no entry is needed.
            If strAccountType = "Active Directory" Then
                bActiveDirectoryAccount = True
                DomainOrHostToUse = DomainOrHost.Entries(0).Value.ToString()
            Else
                bActiveDirectoryAccount = False
                If ImageComboBox.SelectedItem.Text = "Office 365" Or ImageComboBox.SelectedItem.Text = "Azure Active Directory" Then
                    strDomainOrHost = "0"
                Else
                    strDomainOrHost = DomainOrHost.Entries(0).Value.ToString()
                End If

                ' The privileged-account rule is checked only for non-Active Directory accounts,
                ' and only after the earlier rules passed. If it fails here, the alert shows just
                ' this one reason.
                If ValidatewithPrivAccount.Checked = True Then
                    strPrivilegedAccount = PrivilegedAccounts.SelectedValue
                    If strPrivilegedAccount = "0" Then
                        strCheck = False
                        strMessage += "You have the option ticked to Validate using a Privileged Account , but no Privileged Account is selected.\n"
                    End If
                End If
            End If
        End If

        If strCheck = False Then
            ' The \n sequences are plain characters in the VB string. The browser-side alert
            ' receives them as line breaks.
            RadAjaxManager1.Alert(strMessage)
        Else
            If bActiveDirectoryAccount = True Then
                ' Active Directory passes the domain in the fourth argument and leaves the host,
                ' privileged account, title and URL empty. The other call passes the host in the
                ' third argument along with the privileged account, title and URL.
                bCheckExecutedSuccessfully = Passwordstate.Password.ProcessAccountHeartbeatFromEditAddScreen("", Session("PasswordListID"), "", DomainOrHostToUse, strAccountType, UserName.Text, Me.Password.Text, strValidationScript, "", "", "")
            Else
                bCheckExecutedSuccessfully = Passwordstate.Password.ProcessAccountHeartbeatFromEditAddScreen("", Session("PasswordListID"), strDomainOrHost, "", strAccountType, UserName.Text, Me.Password.Text, strValidationScript, strPrivilegedAccount, Title_Field.Text, URL.Text)
            End If

            If bCheckExecutedSuccessfully = True Then
                strJavascript = "displayPopupMessage('Username and Password Correct.');"
            Else
                strJavascript = "displayPopupMessage('Failure: Username or Password incorrect. Save the record then try again so failure audit record with more detail can be added.');"
            End If

            ' Set the Image on the page
            CheckPasswordButton.ImageUrl = "~/images/red-heartbeat-16.png"

            ' The heartbeat icon changes and the popup script is registered whether the check
            ' succeeded or failed. Only the message text shows the result.
            ScriptManager.RegisterStartupScript(Me, Me.[GetType](), "displayPopupMessage1", strJavascript.ToString(), True)
        End If

    End Sub

    ''' <summary>
    ''' Switches generic field 1 between masked and visible entry. In both directions the current
    ''' Text is copied into the value attribute so the typed value survives the switch. The zoomin
    ''' icon marks the masked state and zoomout the visible one.
    ''' </summary>
    Protected Sub GenericField1VisibilityButton_Click(sender As Object, e As System.Web.UI.ImageClickEventArgs) Handles GenericField1VisibilityButton.Click

        If GenericField1Password.TextMode = TextBoxMode.SingleLine Then
            GenericField1Password.TextMode = TextBoxMode.Password
            GenericField1VisibilityButton.ImageUrl = "~/images/zoomin.png"
            GenericField1Password.Attributes.Add("value", GenericField1Password.Text)
        Else
            GenericField1Password.TextMode = TextBoxMode.SingleLine
            GenericField1VisibilityButton.ImageUrl = "~/images/zoomout.png"
            GenericField1Password.Attributes.Add("value", GenericField1Password.Text)
        End If

    End Sub

    ''' <summary>
    ''' Builds a password for generic field 1 using that field's own generator ID. It writes through
    ''' Text when the box is visible and through the value attribute when masked, and always updates
    ''' CopyClipboard.
    ''' </summary>
    Protected Sub GenericField1GeneratePasswordButton_Click(sender As Object, e As System.Web.UI.ImageClickEventArgs) Handles GenericField1GeneratePasswordButton.Click

        Dim newPassword As String = GeneratePassword(GenericField1PasswordGeneratorID.Text)

        If GenericField1Password.TextMode = TextBoxMode.SingleLine Then
            GenericField1Password.Text = newPassword
            ' CopyClipboard holds one shared value, so it keeps whichever field or main password
            ' was generated last.
            CopyClipboard.Attributes("PasswordValue") = newPassword
        Else
            GenericField1Password.Attributes.Add("value", newPassword)
            CopyClipboard.Attributes("PasswordValue") = newPassword
        End If

    End Sub

    ''' <summary>
    ''' Generic field 2 show/hide toggle. It follows the same steps as field 1: switch the text
    ''' mode, swap the icon, and carry the current Text into the value attribute.
    ''' </summary>
    Protected Sub GenericField2VisibilityButton_Click(sender As Object, e As System.Web.UI.ImageClickEventArgs) Handles GenericField2VisibilityButton.Click

        If GenericField2Password.TextMode = TextBoxMode.SingleLine Then
            GenericField2Password.TextMode = TextBoxMode.Password
            GenericField2VisibilityButton.ImageUrl = "~/images/zoomin.png"
            GenericField2Password.Attributes.Add("value", GenericField2Password.Text)
        Else
            GenericField2Password.TextMode = TextBoxMode.SingleLine
            GenericField2VisibilityButton.ImageUrl = "~/images/zoomout.png"
            GenericField2Password.Attributes.Add("value", GenericField2Password.Text)
        End If

    End Sub

    ''' <summary>
    ''' Generates for generic field 2 with its own generator ID. The value goes to Text or the value
    ''' attribute depending on the current mode, and it also replaces the shared CopyClipboard
    ''' value.
    ''' </summary>
    Protected Sub GenericField2GeneratePasswordButton_Click(sender As Object, e As System.Web.UI.ImageClickEventArgs) Handles GenericField2GeneratePasswordButton.Click

        Dim newPassword As String = GeneratePassword(GenericField2PasswordGeneratorID.Text)

        If GenericField2Password.TextMode = TextBoxMode.SingleLine Then
            GenericField2Password.Text = newPassword
            CopyClipboard.Attributes("PasswordValue") = newPassword
        Else
            GenericField2Password.Attributes.Add("value", newPassword)
            CopyClipboard.Attributes("PasswordValue") = newPassword
        End If

    End Sub

    ''' <summary>
    ''' Generic field 3 show/hide toggle. The value attribute is refreshed in both branches so the
    ''' entry is not lost when masking switches.
    ''' </summary>
    Protected Sub GenericField3VisibilityButton_Click(sender As Object, e As System.Web.UI.ImageClickEventArgs) Handles GenericField3VisibilityButton.Click

        If GenericField3Password.TextMode = TextBoxMode.SingleLine Then
            GenericField3Password.TextMode = TextBoxMode.Password
            GenericField3VisibilityButton.ImageUrl = "~/images/zoomin.png"
            GenericField3Password.Attributes.Add("value", GenericField3Password.Text)
        Else
            GenericField3Password.TextMode = TextBoxMode.SingleLine
            GenericField3VisibilityButton.ImageUrl = "~/images/zoomout.png"
            GenericField3Password.Attributes.Add("value", GenericField3Password.Text)
        End If

    End Sub

    ''' <summary>
    ''' Generates for generic field 3 from its generator ID. A masked box can only display the value
    ''' through its value attribute.
    ''' </summary>
    Protected Sub GenericField3GeneratePasswordButton_Click(sender As Object, e As System.Web.UI.ImageClickEventArgs) Handles GenericField3GeneratePasswordButton.Click

        Dim newPassword As String = GeneratePassword(GenericField3PasswordGeneratorID.Text)

        If GenericField3Password.TextMode = TextBoxMode.SingleLine Then
            GenericField3Password.Text = newPassword
            CopyClipboard.Attributes("PasswordValue") = newPassword
        Else
            GenericField3Password.Attributes.Add("value", newPassword)
            CopyClipboard.Attributes("PasswordValue") = newPassword
        End If

    End Sub

    ''' <summary>
    ''' Generic field 4 show/hide toggle, with the same steps as the fields above.
    ''' </summary>
    Protected Sub GenericField4VisibilityButton_Click(sender As Object, e As System.Web.UI.ImageClickEventArgs) Handles GenericField4VisibilityButton.Click

        If GenericField4Password.TextMode = TextBoxMode.SingleLine Then
            GenericField4Password.TextMode = TextBoxMode.Password
            GenericField4VisibilityButton.ImageUrl = "~/images/zoomin.png"
            GenericField4Password.Attributes.Add("value", GenericField4Password.Text)
        Else
            GenericField4Password.TextMode = TextBoxMode.SingleLine
            GenericField4VisibilityButton.ImageUrl = "~/images/zoomout.png"
            GenericField4Password.Attributes.Add("value", GenericField4Password.Text)
        End If

    End Sub

    ''' <summary>
    ''' Generates for generic field 4 from its own generator ID and overwrites the shared
    ''' CopyClipboard value.
    ''' </summary>
    Protected Sub GenericField4GeneratePasswordButton_Click(sender As Object, e As System.Web.UI.ImageClickEventArgs) Handles GenericField4GeneratePasswordButton.Click

        Dim newPassword As String = GeneratePassword(GenericField4PasswordGeneratorID.Text)

        If GenericField4Password.TextMode = TextBoxMode.SingleLine Then
            GenericField4Password.Text = newPassword
            CopyClipboard.Attributes("PasswordValue") = newPassword
        Else
            GenericField4Password.Attributes.Add("value", newPassword)
            CopyClipboard.Attributes("PasswordValue") = newPassword
        End If

    End Sub

    ''' <summary>
    ''' Generic field 5 show/hide toggle. Without the value attribute, the entry would vanish when
    ''' the box goes back to password mode.
    ''' </summary>
    Protected Sub GenericField5VisibilityButton_Click(sender As Object, e As System.Web.UI.ImageClickEventArgs) Handles GenericField5VisibilityButton.Click

        If GenericField5Password.TextMode = TextBoxMode.SingleLine Then
            GenericField5Password.TextMode = TextBoxMode.Password
            GenericField5VisibilityButton.ImageUrl = "~/images/zoomin.png"
            GenericField5Password.Attributes.Add("value", GenericField5Password.Text)
        Else
            GenericField5Password.TextMode = TextBoxMode.SingleLine
            GenericField5VisibilityButton.ImageUrl = "~/images/zoomout.png"
            GenericField5Password.Attributes.Add("value", GenericField5Password.Text)
        End If

    End Sub

    ''' <summary>
    ''' Generates for generic field 5 from its generator ID. It writes through Text when visible or
    ''' through the value attribute when masked.
    ''' </summary>
    Protected Sub GenericField5GeneratePasswordButton_Click(sender As Object, e As System.Web.UI.ImageClickEventArgs) Handles GenericField5GeneratePasswordButton.Click

        Dim newPassword As String = GeneratePassword(GenericField5PasswordGeneratorID.Text)

        If GenericField5Password.TextMode = TextBoxMode.SingleLine Then
            GenericField5Password.Text = newPassword
            CopyClipboard.Attributes("PasswordValue") = newPassword
        Else
            GenericField5Password.Attributes.Add("value", newPassword)
            CopyClipboard.Attributes("PasswordValue") = newPassword
        End If

    End Sub

    ''' <summary>
    ''' Generic field 6 show/hide toggle, with the same steps as field 1.
    ''' </summary>
    Protected Sub GenericField6VisibilityButton_Click(sender As Object, e As System.Web.UI.ImageClickEventArgs) Handles GenericField6VisibilityButton.Click

        If GenericField6Password.TextMode = TextBoxMode.SingleLine Then
            GenericField6Password.TextMode = TextBoxMode.Password
            GenericField6VisibilityButton.ImageUrl = "~/images/zoomin.png"
            GenericField6Password.Attributes.Add("value", GenericField6Password.Text)
        Else
            GenericField6Password.TextMode = TextBoxMode.SingleLine
            GenericField6VisibilityButton.ImageUrl = "~/images/zoomout.png"
            GenericField6Password.Attributes.Add("value", GenericField6Password.Text)
        End If

    End Sub

    ''' <summary>
    ''' Generates for generic field 6 from its generator ID and also updates the shared
    ''' CopyClipboard value.
    ''' </summary>
    Protected Sub GenericField6GeneratePasswordButton_Click(sender As Object, e As System.Web.UI.ImageClickEventArgs) Handles GenericField6GeneratePasswordButton.Click

        Dim newPassword As String = GeneratePassword(GenericField6PasswordGeneratorID.Text)

        If GenericField6Password.TextMode = TextBoxMode.SingleLine Then
            GenericField6Password.Text = newPassword
            CopyClipboard.Attributes("PasswordValue") = newPassword
        Else
            GenericField6Password.Attributes.Add("value", newPassword)
            CopyClipboard.Attributes("PasswordValue") = newPassword
        End If

    End Sub

    ''' <summary>
    ''' Generic field 7 show/hide toggle. It swaps the mode and icon and carries the current Text
    ''' into the value attribute.
    ''' </summary>
    Protected Sub GenericField7VisibilityButton_Click(sender As Object, e As System.Web.UI.ImageClickEventArgs) Handles GenericField7VisibilityButton.Click

        If GenericField7Password.TextMode = TextBoxMode.SingleLine Then
            GenericField7Password.TextMode = TextBoxMode.Password
            GenericField7VisibilityButton.ImageUrl = "~/images/zoomin.png"
            GenericField7Password.Attributes.Add("value", GenericField7Password.Text)
        Else
            GenericField7Password.TextMode = TextBoxMode.SingleLine
            GenericField7VisibilityButton.ImageUrl = "~/images/zoomout.png"
            GenericField7Password.Attributes.Add("value", GenericField7Password.Text)
        End If

    End Sub

    ''' <summary>
    ''' Generates for generic field 7 from its generator ID. It is placed into the box according to
    ''' whether the box is currently masked.
    ''' </summary>
    Protected Sub GenericField7GeneratePasswordButton_Click(sender As Object, e As System.Web.UI.ImageClickEventArgs) Handles GenericField7GeneratePasswordButton.Click

        Dim newPassword As String = GeneratePassword(GenericField7PasswordGeneratorID.Text)

        If GenericField7Password.TextMode = TextBoxMode.SingleLine Then
            GenericField7Password.Text = newPassword
            CopyClipboard.Attributes("PasswordValue") = newPassword
        Else
            GenericField7Password.Attributes.Add("value", newPassword)
            CopyClipboard.Attributes("PasswordValue") = newPassword
        End If

    End Sub

    ''' <summary>
    ''' Generic field 8 show/hide toggle, with the same steps as the other fields.
    ''' </summary>
    Protected Sub GenericField8VisibilityButton_Click(sender As Object, e As System.Web.UI.ImageClickEventArgs) Handles GenericField8VisibilityButton.Click

        If GenericField8Password.TextMode = TextBoxMode.SingleLine Then
            GenericField8Password.TextMode = TextBoxMode.Password
            GenericField8VisibilityButton.ImageUrl = "~/images/zoomin.png"
            GenericField8Password.Attributes.Add("value", GenericField8Password.Text)
        Else
            GenericField8Password.TextMode = TextBoxMode.SingleLine
            GenericField8VisibilityButton.ImageUrl = "~/images/zoomout.png"
            GenericField8Password.Attributes.Add("value", GenericField8Password.Text)
        End If

    End Sub

    ''' <summary>
    ''' Generates for generic field 8 from its generator ID and replaces whatever CopyClipboard held
    ''' before.
    ''' </summary>
    Protected Sub GenericField8GeneratePasswordButton_Click(sender As Object, e As System.Web.UI.ImageClickEventArgs) Handles GenericField8GeneratePasswordButton.Click

        Dim newPassword As String = GeneratePassword(GenericField8PasswordGeneratorID.Text)

        If GenericField8Password.TextMode = TextBoxMode.SingleLine Then
            GenericField8Password.Text = newPassword
            CopyClipboard.Attributes("PasswordValue") = newPassword
        Else
            GenericField8Password.Attributes.Add("value", newPassword)
            CopyClipboard.Attributes("PasswordValue") = newPassword
        End If

    End Sub

    ''' <summary>
    ''' Generic field 9 show/hide toggle. The value attribute keeps the entry through the mode
    ''' change.
    ''' </summary>
    Protected Sub GenericField9VisibilityButton_Click(sender As Object, e As System.Web.UI.ImageClickEventArgs) Handles GenericField9VisibilityButton.Click

        If GenericField9Password.TextMode = TextBoxMode.SingleLine Then
            GenericField9Password.TextMode = TextBoxMode.Password
            GenericField9VisibilityButton.ImageUrl = "~/images/zoomin.png"
            GenericField9Password.Attributes.Add("value", GenericField9Password.Text)
        Else
            GenericField9Password.TextMode = TextBoxMode.SingleLine
            GenericField9VisibilityButton.ImageUrl = "~/images/zoomout.png"
            GenericField9Password.Attributes.Add("value", GenericField9Password.Text)
        End If

    End Sub

    ''' <summary>
    ''' Generates for generic field 9 from its generator ID. It writes through Text when visible or
    ''' through the value attribute when masked.
    ''' </summary>
    Protected Sub GenericField9GeneratePasswordButton_Click(sender As Object, e As System.Web.UI.ImageClickEventArgs) Handles GenericField9GeneratePasswordButton.Click

        Dim newPassword As String = GeneratePassword(GenericField9PasswordGeneratorID.Text)

        If GenericField9Password.TextMode = TextBoxMode.SingleLine Then
            GenericField9Password.Text = newPassword
            CopyClipboard.Attributes("PasswordValue") = newPassword
        Else
            GenericField9Password.Attributes.Add("value", newPassword)
            CopyClipboard.Attributes("PasswordValue") = newPassword
        End If

    End Sub

    ''' <summary>
    ''' Generic field 10 show/hide toggle, the last of the ten identical handlers.
    ''' </summary>
    Protected Sub GenericField10VisibilityButton_Click(sender As Object, e As System.Web.UI.ImageClickEventArgs) Handles GenericField10VisibilityButton.Click

        If GenericField10Password.TextMode = TextBoxMode.SingleLine Then
            GenericField10Password.TextMode = TextBoxMode.Password
            GenericField10VisibilityButton.ImageUrl = "~/images/zoomin.png"
            GenericField10Password.Attributes.Add("value", GenericField10Password.Text)
        Else
            GenericField10Password.TextMode = TextBoxMode.SingleLine
            GenericField10VisibilityButton.ImageUrl = "~/images/zoomout.png"
            GenericField10Password.Attributes.Add("value", GenericField10Password.Text)
        End If

    End Sub

    ''' <summary>
    ''' Generates for generic field 10 from its generator ID. Like the others, it makes this the
    ''' value CopyClipboard will copy.
    ''' </summary>
    Protected Sub GenericField10GeneratePasswordButton_Click(sender As Object, e As System.Web.UI.ImageClickEventArgs) Handles GenericField10GeneratePasswordButton.Click

        Dim newPassword As String = GeneratePassword(GenericField10PasswordGeneratorID.Text)

        If GenericField10Password.TextMode = TextBoxMode.SingleLine Then
            GenericField10Password.Text = newPassword
            CopyClipboard.Attributes("PasswordValue") = newPassword
        Else
            GenericField10Password.Attributes.Add("value", newPassword)
            CopyClipboard.Attributes("PasswordValue") = newPassword
        End If

    End Sub

End Class
