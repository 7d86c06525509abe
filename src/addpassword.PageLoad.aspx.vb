' Builds an add-password form on first load and keeps its password fields filled across postbacks.
' Page_Load sets up the domain/host autocomplete on every request. On first load it reads many
' Session settings to set up the strength display, visibility, expiry, one-time password, reset
' and heartbeat sections, then calls the Query helpers to fill the combo boxes. Each helper takes
' a DataTable from the back-end library, inserts RadComboBoxItems in row order and sorts only when
' something was added. Order matters: the visibility mode is set before generated passwords are
' written, and later visibility and checkbox assignments override earlier ones.
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI
Imports System.Web
Imports System.Web.UI

Partial Class passwords_shared_addpassword
    Inherits System.Web.UI.Page

#Region " Page Event Handlers "

    ''' <summary>
    ''' Runs on every request. The autocomplete setup comes before the IsPostBack test, so the
    ''' control gets its data source on postbacks as well as on first load.
    ''' </summary>
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' The autocomplete gets an empty source when the list is not enabled for reset, or when no
        ' image combo item is chosen. Otherwise it gets domains or hosts. Every branch sets the
        ' same filter and the same text and value fields, so only the data source differs.
        If Session("PasswordListEnabledForReset") = False Then
            DomainOrHost.DataSource = New String() {}
            DomainOrHost.Filter = RadAutoCompleteFilter.Contains
            DomainOrHost.DataTextField = "DomainOrHost"
            DomainOrHost.DataValueField = "ID"
        Else
            If ImageComboBox.SelectedValue = "" Or ImageComboBox.SelectedValue = "-" Then
                DomainOrHost.DataSource = New String() {}
                DomainOrHost.Filter = RadAutoCompleteFilter.Contains
                DomainOrHost.DataTextField = "DomainOrHost"
                DomainOrHost.DataValueField = "ID"
            Else
                ' The choice rests on the exact display text "Active Directory". Any other
                ' selected text, whatever its value, loads the host list.
                If ImageComboBox.SelectedItem.Text = "Active Directory" Then
                    DomainOrHost.DataSource = Passwordstate.ActiveDirectory.QueryADDomainsForPasswordScreens()
                    DomainOrHost.Filter = RadAutoCompleteFilter.Contains
                    DomainOrHost.DataTextField = "DomainOrHost"
                    DomainOrHost.DataValueField = "ID"
                Else
                    DomainOrHost.DataSource = Passwordstate.Host.QueryHostsForPasswordScreens()
                    DomainOrHost.Filter = RadAutoCompleteFilter.Contains
                    DomainOrHost.DataTextField = "DomainOrHost"
                    DomainOrHost.DataValueField = "ID"
                End If
            End If
        End If

        If Not Page.IsPostBack Then
            Passwordstate.Common.QuerySessionStatus(Page.Request.Url.AbsolutePath)

            ' A newline is put before the returned styling so the markup injected into the head
            ' literal starts on its own line.
            litHead.Text = System.Environment.NewLine & Passwordstate.Common.ReturnCSSStyling()

            PopulateHiddenFields(Session("PasswordGeneratorID"))

            ' The bad-password list is only loaded when the session indicator holds any value
            ' other than "5".
            If Session("BadPasswordStrengthIndicator") <> "5" Then
                ReturnBadPasswordsArray()
            End If

            'setting all the required settings for password coloring
            PasswordStrength.CalculationWeightings = Session("CalculationWeightings")
            PasswordStrength.MinimumLowerCaseCharacters = Session("MinimumLowerCaseCharacters")
            PasswordStrength.MinimumNumericCharacters = Session("MinimumNumericCharacters")
            PasswordStrength.MinimumSymbolCharacters = Session("MinimumSymbolCharacters")
            PasswordStrength.MinimumUpperCaseCharacters = Session("MinimumUpperCaseCharacters")
            PasswordStrength.PreferredPasswordLength = Session("PreferredPasswordLength")
            PasswordStrength.RequiresUpperAndLowerCaseCharacters = Session("RequiresUpperAndLowerCase")
            ' Only the values "0" to "4" set an image. Any other value leaves whatever ImageUrl
            ' the markup gave the control.
            Select Case Session("PasswordStrengthCompliance")
                Case "0"
                    PasswordComplianceStrengthImage.ImageUrl = "~/images/pstrength0_l.png"
                Case "1"
                    PasswordComplianceStrengthImage.ImageUrl = "~/images/pstrength1_l.png"
                Case "2"
                    PasswordComplianceStrengthImage.ImageUrl = "~/images/pstrength2_l.png"
                Case "3"
                    PasswordComplianceStrengthImage.ImageUrl = "~/images/pstrength3_l.png"
                Case "4"
                    PasswordComplianceStrengthImage.ImageUrl = "~/images/pstrength4_l.png"
            End Select
            If CBool(Session("ComplianceMandatory").ToString()) = True Then
                ComplianceMandatoryImage.ImageUrl = "/images/enabled.png"
            Else
                ComplianceMandatoryImage.ImageUrl = "/images/disabled.png"
            End If
            If CBool(Session("PreventBadPasswordUse").ToString()) = True Then
                PreventBadPasswordUseImage.ImageUrl = "/images/enabled.png"
            Else
                PreventBadPasswordUseImage.ImageUrl = "/images/disabled.png"
            End If

            ' This must run before the generated password is written further down, because that
            ' code picks between setting Text and adding a value attribute based on the TextMode
            ' chosen here.
            If Session("PasswordVisibility") = True Then
                Password.TextMode = TextBoxMode.SingleLine
                ConfirmPassword.TextMode = TextBoxMode.SingleLine
                VisibilityButton.ImageUrl = "~/images/zoomout.png"
            Else
                Password.TextMode = TextBoxMode.Password
                ConfirmPassword.TextMode = TextBoxMode.Password
                VisibilityButton.ImageUrl = "~/images/zoomin.png"
            End If

            ApplyColumnSettings()

            QueryPrivilegedAccounts()

            QueryPasswordGenerators()

            ' An empty user culture falls back to the session's general culture. For example, ""
            ' for the user and "en-GB" for the session gives the date picker en-GB formatting.
            If Session("UserCultureInfo").ToString() <> "" Then
                Dim myCIintl As System.Globalization.CultureInfo = New System.Globalization.CultureInfo(Session("UserCultureInfo").ToString())
                Raddatepicker1.Culture = myCIintl
            Else
                Dim myCIintl As System.Globalization.CultureInfo = New System.Globalization.CultureInfo(Session("CultureInfo").ToString())
                Raddatepicker1.Culture = myCIintl
            End If

            ' The default expiry is only filled when its section is visible and the day count is
            ' non-zero. A value of 30 gives today's date (time dropped by .Date) plus 30 days.
            If ExpiryDateDiv.Visible AndAlso Session("SetExpiryDate") <> 0 Then
                Raddatepicker1.DbSelectedDate = Passwordstate.Common.GetCurrentDateTime().Date.AddDays(Session("SetExpiryDate"))
            End If

            ' When one-time passwords are on, the two TOTP session entries are reset to "-1" and
            ' "30" on every first load, so values left over from an earlier page don't carry into
            ' this form.
            If Session("OneTimePasswords") = "True" Then
                OneTimePasswordDiv.Visible = True

                Session("TOTPStartAt") = "-1"
                Session("TOTPTimeStep") = "30"

                OTPIssuer.Text = "Please click the icon to the right to upload and scan your QR Code."
            Else
                OneTimePasswordDiv.Visible = False
            End If

            ' The tree path is HTML-encoded before it is put into the label text.
            TreePath.Text = "(Tree Path = " & HttpUtility.HtmlEncode(Session("TreePath")) & ")"

            EnablePasswordResetSchedule.Checked = CBool(Session("EnablePasswordResetSchedule"))
            Dim arr1() As String
            ' The schedule is expected in hour:minute form. For example, "13:45" selects hour "13"
            ' and minute "45". A value with no colon leaves arr1 with one element, and reading
            ' arr1(1) then fails.
            arr1 = Session("PasswordResetSchedule").Split(New Char() {":"c})
            AG_HourRadComboBox.SelectedValue = arr1(0)
            AG_MinuteRadComboBox.SelectedValue = arr1(1)

            AddDaysToExpiryDate.Text = Session("AddDaysToExpiryDate")

            ' This reads the validation script selection before QueryValidationScripts fills the
            ' combo further down, so it sees only what markup or view state already holds.
            If ValidationScripts.SelectedValue = "0" Then
                Val_HourRadComboBox.Enabled = False
                Val_MinuteRadComboBox.Enabled = False
            Else
                Val_HourRadComboBox.Enabled = True
                Val_MinuteRadComboBox.Enabled = True
            End If

            Dim HeartbeatTime As String = ""
            Dim HeartbeatHour As String = ""
            Dim HeartbeatMinute As String = ""

            ' The random time is split on the colon and each part is padded to two digits to match
            ' the combo values. For example, "9:05" becomes hour "09" and minute "05".
            HeartbeatTime = Passwordstate.Host.GenerateRandomHeartbeatTime("")
            Dim arr2() As String
            arr2 = HeartbeatTime.Split(":")
            HeartbeatHour = arr2(0)
            HeartbeatMinute = arr2(1)

            Val_HourRadComboBox.SelectedValue = HeartbeatHour.ToString().PadLeft(2, "0")
            Val_MinuteRadComboBox.SelectedValue = HeartbeatMinute.ToString().PadLeft(2, "0")

            ' This applies the same visibility rule as the main password boxes to the ten generic
            ' password fields. There is no Else branch, so they keep their markup TextMode when
            ' visibility is off.
            If Session("PasswordVisibility") = True Then
                GenericField1Password.TextMode = TextBoxMode.SingleLine
                GenericField1VisibilityButton.ImageUrl = "~/images/zoomout.png"
                GenericField2Password.TextMode = TextBoxMode.SingleLine
                GenericField2VisibilityButton.ImageUrl = "~/images/zoomout.png"
                GenericField3Password.TextMode = TextBoxMode.SingleLine
                GenericField3VisibilityButton.ImageUrl = "~/images/zoomout.png"
                GenericField4Password.TextMode = TextBoxMode.SingleLine
                GenericField4VisibilityButton.ImageUrl = "~/images/zoomout.png"
                GenericField5Password.TextMode = TextBoxMode.SingleLine
                GenericField5VisibilityButton.ImageUrl = "~/images/zoomout.png"
                GenericField6Password.TextMode = TextBoxMode.SingleLine
                GenericField6VisibilityButton.ImageUrl = "~/images/zoomout.png"
                GenericField7Password.TextMode = TextBoxMode.SingleLine
                GenericField7VisibilityButton.ImageUrl = "~/images/zoomout.png"
                GenericField8Password.TextMode = TextBoxMode.SingleLine
                GenericField8VisibilityButton.ImageUrl = "~/images/zoomout.png"
                GenericField9Password.TextMode = TextBoxMode.SingleLine
                GenericField9VisibilityButton.ImageUrl = "~/images/zoomout.png"
                GenericField10Password.TextMode = TextBoxMode.SingleLine
                GenericField10VisibilityButton.ImageUrl = "~/images/zoomout.png"
            End If

            ' this force the generator in (either because of user preferences or the password list) 
            If Session("AutoGeneratePasswords") = "True" Then

                Dim Password As String = ""

                ' The generator reads its settings from the generator option controls on the page
                ' and the current list ID. CInt on MinLength and MaxLength throws if those boxes
                ' don't hold whole numbers.
                Password = Passwordstate.RandomPassword.Generate(PG_IncludeAlphaSpecial.Checked, PG_IncludeWordPhrases.Checked, CInt(MinLength.Text), CInt(MaxLength.Text), LowerCaseChars.Checked, UpperCaseChars.Checked, NumberChars.Checked, IncludeHigherAlphaRatio.Checked, IncludeAmbiguousChars.Checked, IncludeSpecialChars.Checked, SpecialChars.Text, IncludeBrackets.Checked, BracketChars.Text, PG_NumberOfWords.Text, PG_MaximumWordLength.Text, PG_PrefixAppendWords.Text, PG_SeparateWordsWith.Text, Session("PasswordListID"), PG_ExcludeChars.Text, PG_GeneratePattern.Checked, PG_Pattern.Text)

                ' A TextBox in Password mode does not render its Text, so in that mode the
                ' generated value goes into a value attribute for both boxes. The copy button
                ' always gets the value in its PasswordValue attribute.
                If Me.Password.TextMode = TextBoxMode.SingleLine Then
                    Me.Password.Text = Password
                    Me.ConfirmPassword.Text = Password
                    CopyClipboard.Attributes("PasswordValue") = Password
                Else
                    Me.Password.Attributes.Add("value", Password)
                    Me.ConfirmPassword.Attributes.Add("value", Password)
                    CopyClipboard.Attributes("PasswordValue") = Password
                End If

                ShowInitialPasswordStrength(Password)

            End If

            ' If the list disallows export, the checkbox is cleared and locked so the user can't
            ' turn it back on.
            If Session("AllowExport") = False Then
                AllowExport.Checked = False
                AllowExport.Enabled = False
                AllowExport.ToolTip = "This Option Is disabled For this Password List."
            End If

            ' Forcing the generator locks both password boxes and produces a new password. If
            ' auto-generate also ran above, this second value replaces the first in the boxes, the
            ' attributes and the strength display.
            If Session("ForcePasswordGenerator") = True Then
                Me.Password.Enabled = False
                ConfirmPassword.Enabled = False

                Dim Password As String = ""

                Password = Passwordstate.RandomPassword.Generate(PG_IncludeAlphaSpecial.Checked, PG_IncludeWordPhrases.Checked, CInt(MinLength.Text), CInt(MaxLength.Text), LowerCaseChars.Checked, UpperCaseChars.Checked, NumberChars.Checked, IncludeHigherAlphaRatio.Checked, IncludeAmbiguousChars.Checked, IncludeSpecialChars.Checked, SpecialChars.Text, IncludeBrackets.Checked, BracketChars.Text, PG_NumberOfWords.Text, PG_MaximumWordLength.Text, PG_PrefixAppendWords.Text, PG_SeparateWordsWith.Text, Session("PasswordListID"), PG_ExcludeChars.Text, PG_GeneratePattern.Checked, PG_Pattern.Text)

                If Me.Password.TextMode = TextBoxMode.SingleLine Then
                    Me.Password.Text = Password
                    Me.ConfirmPassword.Text = Password
                    CopyClipboard.Attributes("PasswordValue") = Password
                Else
                    Me.Password.Attributes.Add("value", Password)
                    Me.ConfirmPassword.Attributes.Add("value", Password)
                    CopyClipboard.Attributes("PasswordValue") = Password
                End If

                ShowInitialPasswordStrength(Password)

            End If

            QueryValidationScripts()

            ' Hiding the password section also hides every password-related section and tab and
            ' turns off the regular expression validator. The reset block below can show the reset
            ' section and its tabs again.
            If Not PasswordDiv.Visible Then
                ValidationScriptDiv.Visible = False
                ConfirmPasswordDiv.Visible = False
                BadPasswordDiv.Visible = False
                PasswordStrengthDiv.Visible = False
                PasswordComplianceStrengthDiv.Visible = False
                PasswordGeneratorDiv.Visible = False

                PasswordResetDiv.Visible = False

                StrengthStatusDiv.Visible = False
                PasswordIconsDiv.Visible = False

                RadTabStrip1.FindTabByText("Security").Visible = False
                RadTabStrip1.FindTabByText("Reset Options").Visible = False
                RadTabStrip1.FindTabByText("Heartbeat Options").Visible = False
                RadTabStrip1.FindTabByText("Browser Form Fields").Visible = False

                RegularExpressionValidator1.Enabled = False
            End If

            ' This runs after the hiding above, so reset visibility always follows the list's
            ' reset setting, even when the password section is hidden.
            If Session("PasswordListEnabledForReset") = True Then
                PasswordResetDiv.Visible = True
                DomainHostDiv.Visible = True
                RadTabStrip1.FindTabByText("Reset Options").Visible = True
                RadTabStrip1.FindTabByText("Heartbeat Options").Visible = True

                ' Password reset and heartbeat are checked by default only when the
                ' managed-settings flag is the string "True".
                If Session("CheckManagedSettings") = "True" Then
                    PasswordResetEnabled.Checked = True
                    HeartbeatEnabled.Checked = True
                Else
                    PasswordResetEnabled.Checked = False
                    HeartbeatEnabled.Checked = False
                End If

                QueryScripts()
            Else
                PasswordResetDiv.Visible = False
                DomainHostDiv.Visible = False
                RadTabStrip1.FindTabByText("Reset Options").Visible = False
                RadTabStrip1.FindTabByText("Heartbeat Options").Visible = False

                PasswordResetEnabled.Checked = False
                HeartbeatEnabled.Checked = False
                RegularExpressionValidator1.Enabled = False
            End If

            QueryAccountTypes()

            ' Called after the reset and heartbeat checkboxes have their defaults, so the enabled
            ' state of their controls reflects them.
            EnabledDisablePasswordResetControls()

            ' The check button is hidden for any site other than "0".
            If Session("SiteID") <> "0" Then
                CheckPasswordButton.Visible = False
            End If

            ' This runs after the managed-settings defaults, so a form whose first two generic
            ' fields are labelled "Private Key" and "Public Key" always ends up with reset and
            ' heartbeat unchecked.
            If GenericField1Label.Text = "Private Key" And GenericField2Label.Text = "Public Key" Then
                PasswordResetEnabled.Checked = False
                HeartbeatEnabled.Checked = False
            End If

            If Session("PwnedCheck") = True Then
                PwnedTD.Visible = True
            Else
                PwnedTD.Visible = False
            End If
        Else
            ' The request parameter named by postEventSourceID is compared with the two button
            ' names. Every other postback copies the posted passwords back into value attributes,
            ' because Password-mode boxes would otherwise render empty and lose what the user
            ' typed.
            Dim controlName As String = Page.Request.Params.Get(postEventSourceID)
            If controlName <> "CancelButton" And controlName <> "SaveButton" Then

                Password.Attributes.Add("value", Password.Text)
                ConfirmPassword.Attributes.Add("value", ConfirmPassword.Text)

                ' PasswordVisible.Text must hold a Boolean string such as "True" or "False" for
                ' CBool. When it is true, the strength display is redrawn from the posted
                ' password.
                If CBool(PasswordVisible.Text) = True Then ShowInitialPasswordStrength(Password.Text.ToString())

                If Session("NavigatedFromAdministration") <> "True" Then
                    Dim str As String = "BeginPasswordCheckCompliance();"
                    ' Queues a client call to BeginPasswordCheckCompliance when the page renders.
                    ' The fixed key means it is registered at most once for each response.
                    System.Web.UI.ScriptManager.RegisterStartupScript(Me, Me.GetType(), "BeginPasswordCheckCompliance1", str.ToString(), True)
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Fills the reset script combo. Items go in at positions 0, 1, 2 and so on, ahead of any items
    ''' already in the control, and are sorted only when at least one row was added.
    ''' </summary>
    Sub QueryScripts()
        Dim dt As DataTable = Passwordstate.Script.QueryScripts("", True, False, True)

        Dim value As Integer = 0
        For Each dr As DataRow In dt.Rows
            Dim item As New RadComboBoxItem

            item.Text = dr("ScriptName").ToString()
            item.Value = dr("ScriptID")
            item.ToolTip = dr("ScriptDescription").ToString()

            Scripts.Items.Insert(value, item)

            value += 1
        Next

        ' because I disable the controls, they don't seem to be able to be .DataBind() and .Sort()
        If value > 0 Then
            Scripts.DataBind()
            Scripts.Sort = RadComboBoxSort.Ascending
            Scripts.SortItems()
        End If

    End Sub

    ''' <summary>
    ''' Fills the generator combo. With no generator rows it records the page path and method name
    ''' in the session and redirects to the record-not-found page.
    ''' </summary>
    Sub QueryPasswordGenerators()
        Dim dt As New DataTable

        Dim OtherFilters(0) As String
        OtherFilters(0) = ""

        dt = Passwordstate.PasswordGenerator.QueryPasswordGenerators(OtherFilters)

        If dt.Rows.Count = 0 Then
            System.Web.HttpContext.Current.Session("FunctionCall") = "Page = " & Me.Page.Request.Url.AbsolutePath & ", Method = " & System.Reflection.MethodInfo.GetCurrentMethod.Name.ToString()
            ' Passing False means the response is not ended, so the rest of this method and of
            ' Page_Load still run after the redirect is set.
            Response.Redirect("/Error/recordnotfound.aspx", False)
        Else
            FillRadComboBox(PasswordGeneratorComboBox, dt, "GeneratorName", "PasswordGeneratorID", "GeneratorDescription")
        End If

        ' The table is released once the combo is filled. FillRadComboBox has already copied the
        ' text, value and tooltip into the items.
        dt.Clear()
        dt.Dispose()
        dt = Nothing

        ' With a forced generator the combo is locked, matching the locked password boxes set in
        ' Page_Load.
        If Session("ForcePasswordGenerator") = True Then
            PasswordGeneratorComboBox.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Adds one item per row using the named text, value and tooltip columns, and selects each row
    ''' whose value equals the session's generator ID. If no row matches, no item is selected here.
    ''' </summary>
    Private Sub FillRadComboBox(ByVal radComboBox As RadComboBox, ByVal dataTable As DataTable, ByVal myText As String, ByVal myValue As String, ByVal myToolTip As String)
        If radComboBox.ID = "PasswordGeneratorComboBox" Or radComboBox.ID = "GenField1PasswordGenerator" Or radComboBox.ID = "GenField2PasswordGenerator" Or radComboBox.ID = "GenField3PasswordGenerator" Or radComboBox.ID = "GenField4PasswordGenerator" Or radComboBox.ID = "GenField4PasswordGenerator" Or radComboBox.ID = "GenField5PasswordGenerator" Or radComboBox.ID = "GenField6PasswordGenerator" Or radComboBox.ID = "GenField7PasswordGenerator" Or radComboBox.ID = "GenField8PasswordGenerator" Or radComboBox.ID = "GenField9PasswordGenerator" Or radComboBox.ID = "GenField10PasswordGenerator" Then
            ' Generator combos get a "My Personal Generator Options" item with value "0" before
            ' the table rows, unless personal generators are prevented. It stays listed but is
            ' disabled when generator changes are prevented and the default generator is not "0".
            If Session("PreventPersonalGenerator") = "False" Then
                Dim item As New RadComboBoxItem
                item.Text = "My Personal Generator Options"
                item.Value = "0"
                item.ToolTip = "Allow the user To use their own Password Generator options For this Password List"
                If Session("PreventGeneratorChange") = "True" And Session("DefaultPasswordGenerator") <> "0" Then
                    item.Enabled = False
                    item.ToolTip = "Your Passwordstate Security Administrator(s) have disabled the use Of this Password Generator Policy"
                End If
                radComboBox.Items.Add(item)
            End If
        End If

        Dim i As Integer = 0
        While i < dataTable.Rows.Count
            Dim DefaultPasswordGenerator As New RadComboBoxItem(dataTable.Rows(i)(myText).ToString(), dataTable.Rows(i)(myValue))
            DefaultPasswordGenerator.ToolTip = dataTable.Rows(i)(myToolTip)

            radComboBox.Items.Add(DefaultPasswordGenerator)

            If dataTable.Rows(i)(myValue) = Session("PasswordGeneratorID") Then
                DefaultPasswordGenerator.Selected = True
            End If

            i += 1
        End While
    End Sub

    ''' <summary>
    ''' Lists privileged accounts for the current site, plus the row with ID "0". An account the
    ''' user has no permission for is listed only if it is the one already assigned, so a saved
    ''' choice still shows.
    ''' </summary>
    Sub QueryPrivilegedAccounts()
        Dim PrivilegedAccountID As String = Me.PrivilegedAccountID.Text

        Dim dt As DataTable = Passwordstate.PrivilegedAccount.QueryUserAccessToPrivilegedAccounts(Session("UserID"), False, True)

        Dim value As Integer = 0
        For Each dr As DataRow In dt.Rows
            If dr("SiteID").ToString() = Session("SiteID") Or dr("PrivilegedAccountID").ToString() = "0" Then
                Dim item As New RadComboBoxItem

                item.Text = dr("Description").ToString()
                item.Value = dr("PrivilegedAccountID")
                item.ToolTip = "UserName = " & dr("UserName").ToString()

                ' The assigned account's permission flag is copied into a hidden text control. A
                ' "False" there disables the combo at the end, so the user can't switch away from
                ' a credential they can't use.
                If dr("PrivilegedAccountID").ToString() = PrivilegedAccountID Then
                    UserHasPermissionsToPrivilegedAccountCredential.Text = dr("UserHasPermissions")
                    item.Selected = True
                End If

                If dr("UserHasPermissions").ToString() = "True" Then
                    PrivilegedAccounts.Items.Insert(value, item)
                    value += 1
                Else
                    If dr("PrivilegedAccountID").ToString() = PrivilegedAccountID Then
                        item.Selected = True
                        PrivilegedAccounts.Items.Insert(value, item)
                        value += 1
                    End If
                End If
            End If
        Next

        ' If the assigned ID did not make it into the list, selection falls back to the item with
        ' value "0".
        If PrivilegedAccounts.FindItemByValue(PrivilegedAccountID) Is Nothing Then
            PrivilegedAccounts.SelectedValue = "0"
        End If

        ' because I disable the controls, they don't seem to be able to be .DataBind() and .Sort()
        If value > 0 Then
            PrivilegedAccounts.DataBind()
            PrivilegedAccounts.Sort = RadComboBoxSort.Ascending
            PrivilegedAccounts.SortItems()
        End If

        If UserHasPermissionsToPrivilegedAccountCredential.Text = "False" Then
            PrivilegedAccounts.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Fills the validation script combo in the same way as QueryScripts: rows are inserted ahead
    ''' of existing items in row order and sorted only when at least one was added.
    ''' </summary>
    Sub QueryValidationScripts()
        Dim dt As DataTable = Passwordstate.Script.QueryValidationScripts("", True, False, True)

        Dim value As Integer = 0
        For Each dr As DataRow In dt.Rows
            Dim item As New RadComboBoxItem

            item.Text = dr("ScriptName").ToString()
            item.Value = dr("ScriptID")
            item.ToolTip = dr("ScriptDescription").ToString()

            ValidationScripts.Items.Insert(value, item)

            value += 1
        Next

        ' because I disable the controls, they don't seem to be able to be .DataBind() and .Sort()
        If value > 0 Then
            ValidationScripts.DataBind()
            ValidationScripts.Sort = RadComboBoxSort.Ascending
            ValidationScripts.SortItems()
        End If
    End Sub

#End Region

End Class
