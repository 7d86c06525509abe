' Code-behind for a page that adds a password record. It generates passwords from either the
' page's own generator options or a stored generator's options. It toggles the reset and heartbeat
' controls and pre-selects reset and validation scripts from the chosen account type. It also
' opens a spell-out popup and shows a one-time code computed from an otpauth URI. State passes
' between requests through Session: PasswordListID, SiteID, OTPUri, TOTPTimeStep, TOTPStartAt and
' the tmp values read by the popup. AnalyseOTPUri must run first, through StartTimerButton, before
' Timer1_Tick, because the tick reads the TOTPTimeStep and OTPUri values that the earlier call
' relies on.
Imports System.Data.SqlClient
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI
Imports System.Web
Imports System.IO
Imports System.Text.RegularExpressions
Imports Passwordstate

Partial Class passwords_shared_addpassword
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Returns a generated password, or an empty string when a stored generator ID has no row and
    ''' the page has been redirected. Any numeric text that CInt cannot convert throws
    ''' InvalidCastException instead of returning.
    ''' </summary>
    Public Function GeneratePassword(PasswordGeneratorID As String) As String
        Dim ReturnStr As String = ""

        ' VB string equality treats Nothing as equal to "", so a Nothing ID also takes this branch
        ' and reads the options from the page's controls.
        If PasswordGeneratorID = "" Then
            ' The list ID comes from Session through CInt, so a missing session value becomes 0
            ' instead of failing.
            ReturnStr = RandomPassword.Generate(PG_IncludeAlphaSpecial.Checked,
                                                PG_IncludeWordPhrases.Checked,
                                                CInt(MinLength.Text),
                                                CInt(MaxLength.Text),
                                                LowerCaseChars.Checked,
                                                UpperCaseChars.Checked,
                                                NumberChars.Checked,
                                                IncludeHigherAlphaRatio.Checked,
                                                IncludeAmbiguousChars.Checked,
                                                IncludeSpecialChars.Checked,
                                                SpecialChars.Text,
                                                IncludeBrackets.Checked,
                                                BracketChars.Text,
                                                CInt(PG_NumberOfWords.Text),
                                                CInt(PG_MaximumWordLength.Text),
                                                PG_PrefixAppendWords.Text,
                                                PG_SeparateWordsWith.Text,
                                                CInt(Session("PasswordListID")),
                                                PG_ExcludeChars.Text,
                                                PG_GeneratePattern.Checked,
                                                PG_Pattern.Text)
        Else
            ' These locals share their names with the page's option controls and shadow them
            ' inside this branch, so from here each PG_ name means a string read from the
            ' database, not a checkbox or textbox.
            Dim dtPasswordGeneratorDetails As New DataTable
            Dim PG_IncludeAlphaSpecial As String = ""
            Dim PG_IncludeWordPhrases As String = ""
            Dim PG_MinLength As String = ""
            Dim PG_MaxLength As String = ""
            Dim PG_LowerCaseChars As String = ""
            Dim PG_UpperCaseChars As String = ""
            Dim PG_NumericChars As String = ""
            Dim PG_HigherAlphaRatio As String = ""
            Dim PG_AmbiguousChars As String = ""
            Dim PG_SpecialChars As String = ""
            Dim PG_SpecialCharsText As String = ""
            Dim PG_BracketChars As String = ""
            Dim PG_BracketCharsText As String = ""
            Dim PG_NumberOfWords As String = ""
            Dim PG_MaximumWordLength As String = ""
            Dim PG_PrefixAppendWords As String = ""
            Dim PG_SeparateWordsWith As String = ""
            Dim PG_ExcludeChars As String = ""
            Dim PG_GeneratePattern As String = ""
            Dim PG_Pattern As String = ""

            dtPasswordGeneratorDetails = PasswordGenerator.QueryPasswordGeneratorOptions(PasswordGeneratorID)

            ' FunctionCall is stored for the error page. Redirect is passed False so the response
            ' is not ended, which is why the method still has to return explicitly.
            If dtPasswordGeneratorDetails.Rows.Count = 0 Then
                HttpContext.Current.Session("FunctionCall") = "Page = " & Page.Request.Url.AbsolutePath & ", Method = " & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString()
                Response.Redirect("/error/recordnotfound.aspx", False)
                Return ReturnStr
            End If

            ' Each row overwrites the previous values, so if the query returns several rows, the
            ' last one wins.
            For Each pg As DataRow In dtPasswordGeneratorDetails.Rows
                PG_IncludeAlphaSpecial = pg("PG_IncludeAlphaSpecial")
                PG_IncludeWordPhrases = pg("PG_IncludeWordPhrases")
                PG_MinLength = pg("PG_MinLength").ToString()
                PG_MaxLength = pg("PG_MaxLength").ToString()
                PG_LowerCaseChars = pg("PG_LowerCaseChars").ToString()
                PG_UpperCaseChars = pg("PG_UpperCaseChars").ToString()
                PG_NumericChars = pg("PG_NumericChars").ToString()
                PG_HigherAlphaRatio = pg("PG_HigherAlphaRatio").ToString()
                PG_AmbiguousChars = pg("PG_AmbiguousChars").ToString()
                PG_SpecialChars = pg("PG_SpecialChars").ToString()
                PG_SpecialCharsText = pg("PG_SpecialCharsText").ToString()
                PG_BracketChars = pg("PG_BracketChars").ToString()
                PG_BracketCharsText = pg("PG_BracketCharsText").ToString()
                PG_GeneratePattern = pg("PG_GeneratePattern").ToString()
                PG_Pattern = pg("PG_Pattern").ToString()
                PG_NumberOfWords = pg("PG_NumberOfWords").ToString()
                PG_MaximumWordLength = pg("PG_MaximumWordLength").ToString()
                PG_PrefixAppendWords = pg("PG_PrefixAppendWords").ToString()
                PG_SeparateWordsWith = pg("PG_SeparateWordsWith").ToString()
                PG_ExcludeChars = pg("PG_ExcludeChars").ToString()
            Next

            ' The values have already been copied into strings, so the table can be released
            ' before generation.
            dtPasswordGeneratorDetails.Clear()
            dtPasswordGeneratorDetails.Dispose()
            dtPasswordGeneratorDetails = Nothing

            ' The stored flags are turned back into Booleans with CBool, which accepts text such
            ' as "True", "False" or a numeric string like "1". The list ID still comes from the
            ' session, not from the generator row.
            ReturnStr = RandomPassword.Generate(CBool(PG_IncludeAlphaSpecial),
                                                CBool(PG_IncludeWordPhrases),
                                                CInt(PG_MinLength),
                                                CInt(PG_MaxLength),
                                                CBool(PG_LowerCaseChars),
                                                CBool(PG_UpperCaseChars),
                                                CBool(PG_NumericChars),
                                                CBool(PG_HigherAlphaRatio),
                                                CBool(PG_AmbiguousChars),
                                                CBool(PG_SpecialChars),
                                                PG_SpecialCharsText,
                                                CBool(PG_BracketChars),
                                                PG_BracketCharsText,
                                                CInt(PG_NumberOfWords),
                                                CInt(PG_MaximumWordLength),
                                                PG_PrefixAppendWords,
                                                PG_SeparateWordsWith,
                                                CInt(Session("PasswordListID")),
                                                PG_ExcludeChars,
                                                CBool(PG_GeneratePattern),
                                                PG_Pattern)
        End If

        Return ReturnStr
    End Function

    ''' <summary>
    ''' The button and indicator rule used here is the same one HeartbeatEnabled_CheckedChanged
    ''' applies: the check button is visible when either reset or heartbeat is on. The domain
    ''' indicator is hidden for the Office 365 and Azure Active Directory types.
    ''' </summary>
    Protected Sub PasswordResetEnabled_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PasswordResetEnabled.CheckedChanged
        EnabledDisablePasswordResetControls()

        If PasswordResetEnabled.Checked = True Or HeartbeatEnabled.Checked = True Then
            CheckPasswordButton.Visible = True
            DomainHostRequiredIndicator.Visible = True

            If ImageComboBox.SelectedItem.Text = "Office 365" Or ImageComboBox.SelectedItem.Text = "Azure Active Directory" Then
                DomainHostRequiredIndicator.Visible = False
            End If
        Else
            DomainHostRequiredIndicator.Visible = False
            CheckPasswordButton.Visible = False
        End If

        ' Scripts are pre-selected only when both panels are shown and an account type is chosen.
        ' Each type is tested separately by exact display text, so renaming an item in either
        ' combo changes what FindItemByText finds.
        If AccountTypeDiv.Visible = True And PasswordResetDiv.Visible = True Then
            If ImageComboBox.SelectedValue <> "" Then

                If ImageComboBox.SelectedItem.Text = "Active Directory" Then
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
                ' The whole Linux and Unix family shares one reset script. Because the user name
                ' is lowered first, "Root" or "ROOT" also skips the validation script.
                If ImageComboBox.SelectedItem.Text = "Linux" Or
                   ImageComboBox.SelectedItem.Text = "Mac OS X" Or
                   ImageComboBox.SelectedItem.Text = "Ubuntu" Or
                   ImageComboBox.SelectedItem.Text = "SUSE Enterprise Desktop" Or
                   ImageComboBox.SelectedItem.Text = "SUSE Enterprise Server" Or
                   ImageComboBox.SelectedItem.Text = "CentOS" Or
                   ImageComboBox.SelectedItem.Text = "Fedora" Or
                   ImageComboBox.SelectedItem.Text = "Mint" Or
                   ImageComboBox.SelectedItem.Text = "Debian" Or
                   ImageComboBox.SelectedItem.Text = "Oracle Linux" Or
                   ImageComboBox.SelectedItem.Text = "Oracle Solaris" Or
                   ImageComboBox.SelectedItem.Text = "RedHat Linux" Or
                   ImageComboBox.SelectedItem.Text = "Scientific Linux" Or
                   ImageComboBox.SelectedItem.Text = "Solaris" Or
                   ImageComboBox.SelectedItem.Text = "Open SUSE" Or
                   ImageComboBox.SelectedItem.Text = "FreeBSD" Then

                    Scripts.FindItemByText("Reset Linux Password").Selected = True

                    'if we are creating a VMware account for root, the SSH validation script will NOT work
                    If UserName.Text.ToLower <> "root" Then
                        ValidationScripts.FindItemByText("Validate Password for Linux Account").Selected = True
                    End If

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
                    Scripts.FindItemByText("Reset Office 365/Azure AD Password").Selected = True
                    ValidationScripts.FindItemByText("Validate Password for Office 365/Azure AD Account").Selected = True
                End If
                If ImageComboBox.SelectedItem.Text = "Oracle DB Server" Then
                    Scripts.FindItemByText("Reset Oracle Password").Selected = True
                    ValidationScripts.FindItemByText("Validate Password for Oracle Account").Selected = True
                End If
                ' VMware ESX uses the Linux scripts and selects the validation script only when the
                ' user name is not root.
                If ImageComboBox.SelectedItem.Text = "VMware ESX" Then
                    Scripts.FindItemByText("Reset Linux Password").Selected = True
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
                ' F5 BIG-IP gets only a validation script, so the reset Scripts combo keeps
                ' whatever it had selected before.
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


                ' A validation value of "0" means no script, so the hour and minute schedule
                ' combos are disabled. This is the same rule
                ' ValidationScripts_SelectedIndexChanged applies when the user changes the script
                ' directly.
                If ValidationScripts.SelectedValue = "0" Then
                    Val_HourRadComboBox.Enabled = False
                    Val_MinuteRadComboBox.Enabled = False
                Else
                    Val_HourRadComboBox.Enabled = True
                    Val_MinuteRadComboBox.Enabled = True
                End If

            End If
            ' Called after script selection, and only when both panels were visible.
            QueryAccountTypes()

            ' When the list is flagged for reset in Session, this overrides the visibility set
            ' near the top. The check button stays only if reset or heartbeat is on and SiteID is
            ' "0". If the flag is not True, the earlier visibility stands.
            If Session("PasswordListEnabledForReset") = True Then
                If PasswordResetEnabled.Checked = True Or HeartbeatEnabled.Checked = True Then
                    If Session("SiteID") = "0" Then
                        CheckPasswordButton.Visible = True
                    Else
                        CheckPasswordButton.Visible = False
                    End If
                Else
                    CheckPasswordButton.Visible = False
                End If
            End If

        End If

    End Sub

    ''' <summary>
    ''' Applies the same check-button and domain-indicator rule as the reset handler but does not
    ''' pre-select scripts. Afterwards any SiteID other than "0" hides the button, whatever the
    ''' checkboxes say.
    ''' </summary>
    Private Sub HeartbeatEnabled_CheckedChanged(sender As Object, e As EventArgs) Handles HeartbeatEnabled.CheckedChanged
        If PasswordResetEnabled.Checked = True Or HeartbeatEnabled.Checked = True Then
            CheckPasswordButton.Visible = True
            DomainHostRequiredIndicator.Visible = True

            If ImageComboBox.SelectedItem.Text = "Office 365" Or ImageComboBox.SelectedItem.Text = "Azure Active Directory" Then
                DomainHostRequiredIndicator.Visible = False
            End If
        Else
            DomainHostRequiredIndicator.Visible = False
            CheckPasswordButton.Visible = False
        End If

        QueryAccountTypes()

        If Session("SiteID") <> "0" Then
            CheckPasswordButton.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' The current password and its spelt-out form are put in Session for the popup page to read.
    ''' The popup is then opened on the top window at 720 by 230 through a startup script.
    ''' </summary>
    Protected Sub SpellButton_Click(sender As Object, e As System.Web.UI.ImageClickEventArgs) Handles SpellButton.Click
        Session("tmpPassword") = Password.Text
        Session("tmpSpeltOut") = Passwordstate.Password.SpeltOutPassword(Password.Text)
        Dim PageToOpen As String = "/passwords/shared/spelloutpassword.aspx"
        Dim script As String = "top.openMyRadWindow('" & PageToOpen & "', 720, 230);"
        ' The fixed key "openMyRadWindow1" lets ScriptManager register this script only once per
        ' response.
        ScriptManager.RegisterStartupScript(Me, Me.GetType(), "openMyRadWindow1", script.ToString, True)
    End Sub

    ''' <summary>
    ''' Keeps the schedule combos in step with the selected validation script, using "0" as the
    ''' no-script value.
    ''' </summary>
    Protected Sub ValidationScripts_SelectedIndexChanged(sender As Object, e As RadComboBoxSelectedIndexChangedEventArgs) Handles ValidationScripts.SelectedIndexChanged
        If ValidationScripts.SelectedValue = "0" Then
            Val_HourRadComboBox.Enabled = False
            Val_MinuteRadComboBox.Enabled = False
        Else
            Val_HourRadComboBox.Enabled = True
            Val_MinuteRadComboBox.Enabled = True
        End If
    End Sub

    Private Sub PasswordGeneratorComboBox_SelectedIndexChanged(sender As Object, e As RadComboBoxSelectedIndexChangedEventArgs) Handles PasswordGeneratorComboBox.SelectedIndexChanged
        ' CInt of an empty or non-numeric selected value throws, so the combo is expected to
        ' always carry a numeric generator ID.
        PopulateHiddenFields(CInt(PasswordGeneratorComboBox.SelectedValue))
    End Sub

    Private Sub StartTimerButton_Click(sender As Object, e As EventArgs) Handles StartTimerButton.Click
        ' Passes FromTimerTick as False so this first call also initialises the client-side
        ' progress bar.
        AnalyseOTPUri(Session("OTPUri"), False)
    End Sub

    ''' <summary>
    ''' Parses an otpauth URI, computes the current code, and schedules Timer1 for the next step
    ''' boundary. Defaults are 6 digits, 30 seconds and SHA1. Input that does not match the pattern
    ''' changes nothing, including the timer.
    ''' </summary>
    Public Sub AnalyseOTPUri(QROutput As String, FromTimerTick As Boolean)
        Dim apps As String = ""
        Dim digits As String = "6"
        Dim period As String = "30"
        Dim account As String = ""
        Dim issuer As String = ""
        Dim algorithm As String = "SHA1"

        Dim otpRegex As System.Text.RegularExpressions.Regex = New Regex("otpauth://([^/]+)/([^?]+)\?(.*)", RegexOptions.IgnoreCase)
        Dim otpMatch As System.Text.RegularExpressions.Match = otpRegex.Match(QROutput)

        If otpMatch.Success Then

            ' ParseQueryString URL-decodes the values, and Get returns Nothing for an absent key.
            ' An absent or empty parameter therefore keeps its default.
            Dim Params = System.Web.HttpUtility.ParseQueryString(otpMatch.Groups(3).Value)

            Dim periodParam = Params.Get("period")

            If Not String.IsNullOrEmpty(periodParam) Then
                period = periodParam
            End If

            Dim secretParam = Params.Get("secret")

            If Not String.IsNullOrEmpty(secretParam) Then
                apps = secretParam
            End If

            Dim digitsParam = Params.Get("digits")

            If Not String.IsNullOrEmpty(digitsParam) Then
                digits = digitsParam
            End If

            Dim algorithmParam = Params.Get("algorithm")

            If Not String.IsNullOrEmpty(algorithmParam) Then
                algorithm = algorithmParam
            End If

            ' The label between the totp prefix and "?" is URL-decoded and used only as the
            ' fallback issuer below.
            account = Server.UrlDecode(Common.GetStringBetween(QROutput, "otpauth://totp/", "?"))

            Dim issuerParam = Params.Get("issuer")

            If Not String.IsNullOrEmpty(issuerParam) Then
                issuer = issuerParam
            Else
                issuer = account
            End If

            ' The step is stored as the original string so Timer1_Tick can size its interval
            ' without reparsing the URI.
            Session("TOTPTimeStep") = period

            Dim Key As Byte() = OtpNet.Base32Encoding.ToBytes(apps)

            Dim modeIndex As Integer = 0

            ' Matching is case-sensitive. Any value other than the three exact names, for example
            ' "sha256", keeps index 0, which is SHA1. The index is cast onto OtpNet.OtpHashMode by
            ' position.
            Select Case algorithm
                Case "SHA1"
                    modeIndex = 0
                Case "SHA256"
                    modeIndex = 1
                Case "SHA512"
                    modeIndex = 2
            End Select

            ' CInt on period or digits throws if the URI carries non-numeric text.
            Dim Totp As New OtpNet.Totp(Key, CInt(period), CType(modeIndex, OtpNet.OtpHashMode), CInt(digits))
            Dim otp As String = Totp.ComputeTotp(DateTime.UtcNow)

            OTPPassword.Text = otp.ToString()
            OTPIssuer.Text = issuer

            ' TOTPStartAt is the number of seconds already elapsed in the current step. For
            ' example, with a period of 30 and 12 seconds remaining, the session string "30" minus
            ' 12 gives 18.
            Dim TotpSecondsRemaining As Integer = Totp.RemainingSeconds()
            Dim TOTPStartAt As Integer = CInt(Session("TOTPTimeStep") - TotpSecondsRemaining)

            Session("TOTPStartAt") = TOTPStartAt

            TimeRemainingLabel.Visible = True
            ' Disabling the timer before setting the interval and re-enabling it restarts the
            ' countdown. With 12 seconds remaining, the next tick fires after 12000 ms, at the
            ' step boundary.
            Timer1.Enabled = False
            Timer1.Interval = TotpSecondsRemaining * 1000
            Timer1.Enabled = True

            ' Only the first call sets up the progress bar, because ticks must not re-register it.
            ' The period comes from the URI, so it is JavaScript-encoded before going into the
            ' script.
            If Not FromTimerTick Then
                Dim script As String = "initialiseProgressBar('" & TOTPStartAt & "', '" & System.Web.HttpUtility.JavaScriptStringEncode(period) & "');"
                ScriptManager.RegisterStartupScript(Me, Me.GetType(), "initProgressBar", script.ToString, True)
            End If

        End If

    End Sub

    Protected Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' The interval is first set to a full step, for example 30 seconds giving 30000 ms.
        ' AnalyseOTPUri then recalculates it from the seconds left in the new step.
        Timer1.Interval = Session("TOTPTimeStep") * 1000
        AnalyseOTPUri(Session("OTPUri"), True)

    End Sub


End Class
