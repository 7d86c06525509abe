' Code-behind for a page that adds a password: it shows or masks the password fields, fills the
' generator option controls from a stored generator, and builds a new password from those
' controls. GeneratePasswordButton_Click reads the values that PopulateHiddenFields writes, so the
' controls need parseable numbers before it runs. Both the visibility toggle and generation branch
' on Password.TextMode, because password-mode text boxes do not render their Text, so values are
' also pushed through the "value" attribute.
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Passwordstate

Partial Public Class passwords_shared_addpassword
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Returns True only when all three hold: the reset section is visible, DomainOrHost has at
    ''' least one entry, and the selected combo item text is exactly "Active Directory".
    ''' </summary>
    Public Function CheckIfADAccount() As Boolean
        Dim ADAccount As Boolean = False

        If PasswordResetDiv.Visible = True AndAlso DomainOrHost.Entries.Count <> "0" AndAlso ImageComboBox.SelectedItem.Text = "Active Directory" Then
            ADAccount = True
        End If

        Return ADAccount
    End Function

    Protected Sub VisibilityButton_Click(sender As Object, e As System.Web.UI.ImageClickEventArgs) Handles VisibilityButton.Click

        ' Single-line means the fields are currently shown, so this branch masks them; the Else
        ' branch reveals them.
        If Password.TextMode = TextBoxMode.SingleLine Then
            Password.TextMode = TextBoxMode.Password
            ConfirmPassword.TextMode = TextBoxMode.Password
            VisibilityButton.ImageUrl = "~/images/zoomin.png"
            ' A password-mode TextBox drops its Text when rendered, so copying the text into the
            ' value attribute keeps both fields filled after the postback.
            Password.Attributes.Add("value", Password.Text)
            ConfirmPassword.Attributes.Add("value", ConfirmPassword.Text)
        Else
            Password.TextMode = TextBoxMode.SingleLine
            ConfirmPassword.TextMode = TextBoxMode.SingleLine
            VisibilityButton.ImageUrl = "~/images/zoomout.png"
            Password.Attributes.Add("value", Password.Text)
            ConfirmPassword.Attributes.Add("value", ConfirmPassword.Text)
        End If

        Dim Script As String = "BeginPasswordCheckCompliance();"

        ' The compliance check script is registered again so it reruns after the postback redraws
        ' the fields.
        ScriptManager.RegisterStartupScript(Me, Me.GetType, "BeginPasswordCheckCompliance3", Script.ToString, True)
    End Sub

    Public Sub PopulateHiddenFields(PasswordGeneratorID As Integer)
        Dim DT As DataTable = New DataTable

        ' Loads the option rows for the given generator ID; a missing generator is handled by the
        ' empty-table check below.
        DT = PasswordGenerator.QueryPasswordGeneratorOptions(PasswordGeneratorID)

        If DT.Rows.Count = 0 Then
            ' The page path and method name are stored in Session("FunctionCall") for the error
            ' page to read.
            HttpContext.Current.Session("FunctionCall") = "Page = " & Page.Request.Url.AbsolutePath & ", Method = " & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString
            ' Passing False does not end the response, so execution still reaches the table
            ' cleanup below.
            Response.Redirect("/error/recordnotfound.aspx", False)
        Else
            ' Every row overwrites the same controls, so if several rows come back, the last row's
            ' values remain.
            For Each R As DataRow In DT.Rows
                PG_IncludeAlphaSpecial.Checked = R.Item("PG_IncludeAlphaSpecial")
                PG_IncludeWordPhrases.Checked = R.Item("PG_IncludeWordPhrases")
                MinLength.Text = R.Item("PG_MinLength").ToString
                MaxLength.Text = R.Item("PG_MaxLength").ToString
                LowerCaseChars.Checked = CBool(R.Item("PG_LowerCaseChars").ToString)
                UpperCaseChars.Checked = CBool(R.Item("PG_UpperCaseChars").ToString)
                NumberChars.Checked = CBool(R.Item("PG_NumericChars").ToString)
                IncludeHigherAlphaRatio.Checked = CBool(R.Item("PG_HigherAlphaRatio").ToString)
                IncludeAmbiguousChars.Checked = CBool(R.Item("PG_AmbiguousChars").ToString)
                IncludeSpecialChars.Checked = CBool(R.Item("PG_SpecialChars").ToString)
                SpecialChars.Text = R.Item("PG_SpecialCharsText").ToString
                IncludeBrackets.Checked = CBool(R.Item("PG_BracketChars").ToString)
                BracketChars.Text = R.Item("PG_BracketCharsText").ToString
                PG_GeneratePattern.Checked = R.Item("PG_GeneratePattern")
                PG_Pattern.Text = R.Item("PG_Pattern").ToString
                PG_NumberOfWords.Text = R.Item("PG_NumberOfWords").ToString
                PG_MaximumWordLength.Text = R.Item("PG_MaximumWordLength").ToString
                PG_PrefixAppendWords.Text = R.Item("PG_PrefixAppendWords").ToString
                PG_SeparateWordsWith.Text = R.Item("PG_SeparateWordsWith").ToString
                PG_ExcludeChars.Text = R.Item("PG_ExcludeChars").ToString
            Next
        End If

        DT.Clear()
        DT.Dispose()
        DT = Nothing
    End Sub

    Protected Sub GeneratePasswordButton_Click(sender As Object, e As System.Web.UI.ImageClickEventArgs) Handles GeneratePasswordButton.Click
        Dim GeneratedPassword As String = ""

        ' CInt throws if any numeric box or Session("PasswordListID") is empty or not a number, so
        ' PopulateHiddenFields must have filled these controls beforehand.
        GeneratedPassword = RandomPassword.Generate(PG_IncludeAlphaSpecial.Checked, PG_IncludeWordPhrases.Checked, CInt(MinLength.Text), CInt(MaxLength.Text), LowerCaseChars.Checked, UpperCaseChars.Checked, NumberChars.Checked, IncludeHigherAlphaRatio.Checked, IncludeAmbiguousChars.Checked, IncludeSpecialChars.Checked,
                                                    SpecialChars.Text, IncludeBrackets.Checked, BracketChars.Text, CInt(PG_NumberOfWords.Text), CInt(PG_MaximumWordLength.Text), PG_PrefixAppendWords.Text, PG_SeparateWordsWith.Text, CInt(Session("PasswordListID")), PG_ExcludeChars.Text, PG_GeneratePattern.Checked, PG_Pattern.Text)

        If Password.TextMode = TextBoxMode.SingleLine Then
            Password.Text = GeneratedPassword
            ConfirmPassword.Text = GeneratedPassword
            ' The generated value is exposed as an attribute on the copy control so it can be
            ' copied in either display mode.
            CopyClipboard.Attributes("PasswordValue") = GeneratedPassword
            Password.Focus()
        Else
            ' In masked mode, assigning Text would not render, so the value attribute carries the
            ' generated password instead.
            Password.Attributes.Add("value", GeneratedPassword)
            ConfirmPassword.Attributes.Add("value", GeneratedPassword)
            CopyClipboard.Attributes("PasswordValue") = GeneratedPassword
            Password.Focus()
        End If
    End Sub
End Class
