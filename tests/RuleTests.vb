' Exercises the add-password page's validation, field layout, password generation and error
' handling through PageClient postbacks and direct database queries. Tests that change shared rows
' in SystemSettings, PasswordLists, PasswordListColumnSettings or Users undo the change in a
' Finally block. Parallel execution is turned off for the assembly, so one test's temporary rows
' can't affect another test running alongside. ResetPage and Save set up the common starting
' state: a list opened, resets switched on, an account type chosen, then a save with a title, user
' name and matching passwords, returning the alerts the response raised.
Imports System.Globalization

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>The rules, branches and error paths the jobs rest on, related cases grouped.</summary>
Public Class RuleTests

    ''' <summary>
    ''' Serves both as the postback target and as the checkbox's field name.
    ''' </summary>
    Private Const ResetsEnabled As String = "PasswordResetEnabled"

    ''' <summary>List 2 with resets on and the account type chosen.</summary>
    Private Shared Function ResetPage(ByVal accountTypeID As String) As PageClient
        Dim page = PageClient.Open(2)
        ' Two separate postbacks in this order: resets are switched on first, then the account
        ' type is chosen on the page that comes back.
        page.Change(ResetsEnabled, ResetsEnabled, "on")
        page.Change("ImageComboBox", "ImageComboBox", accountTypeID)
        Return page
    End Function

    Private Shared Function Save(ByVal page As PageClient, ByVal password As String, ParamArray changes As Object()) As List(Of String)
        ' Post applies pairs in order, so entries in changes override these defaults, and a
        ' Nothing value drops a field entirely.
        page.Click("SaveButton2", New Object() {"Title_Field", "Rule test", "UserName", "rule.user", "Password", password, "ConfirmPassword", password}.Concat(changes).ToArray())
        Return page.Alerts()
    End Function

    <Fact>
    Public Sub BadPasswordsAreBlockedOnlyUnderTheListsSettings()
        ' List 1 refuses "LetMeIn" but saves "letmein2024!X" without alerts. List 3 accepts
        ' "letmein" with both checkboxes left out of the post.
        Assert.Contains("A 'Bad Password' has been detected", Save(PageClient.Open(1), "LetMeIn").FirstOrDefault())
        Assert.Empty(Save(PageClient.Open(1), "letmein2024!X"))
        ' Passing Nothing removes the checkbox field, which is how an unchecked box is sent.
        Assert.Empty(Save(PageClient.Open(3), "letmein", ResetsEnabled, Nothing, "HeartbeatEnabled", Nothing))
    End Sub

    <Fact>
    Public Sub RegularExpressionMatchingFindsBadPasswordsInside()
        ' The setting is global, so Finally resets it even if the assertion fails. With it on, a
        ' bad word inside a longer password is caught.
        PageClient.Query("UPDATE [SystemSettings] SET UseRegExMatchingBadPasswords = 1")
        Try
            Assert.Contains("A 'Bad Password' has been detected", Save(PageClient.Open(1), "mySummer#Pass9").FirstOrDefault())
        Finally
            PageClient.Query("UPDATE [SystemSettings] SET UseRegExMatchingBadPasswords = 0")
        End Try
    End Sub

    <Fact>
    Public Sub ResetsAndHeartbeatsNeedTheirScriptsAndTarget()
        Dim strong = "Str0ng!Enough#1"
        ' Posting "0" for the script leaves none selected, per the expected alert. Single also
        ' fails if any other validation fired as well.
        Assert.Equal("You must select a Password Reset Script when you have the option 'Enabled for Resets' selected.", Save(ResetPage("2"), strong, "Scripts", "0").Single())
        ' Built by hand because this case needs heartbeat, not resets, switched on.
        Dim page = PageClient.Open(2)
        page.Change("ImageComboBox", "ImageComboBox", "2")
        page.Change("HeartbeatEnabled", "HeartbeatEnabled", "on")
        Assert.Equal("You must select a Heartbeat Validation Script when you have the option 'Enabled for Heartbeat' selected.", Save(page, strong, "ValidationScripts", "0").Single())
        ' Without DomainOrHost, type 2 hits the host check and type 1 the domain check. Giving
        ' type 1 a domain moves the failure to the privileged account. Type 4 saves with no
        ' alerts.
        Assert.Equal("You must select an appropriate Host Name before proceeding.", Save(ResetPage("2"), strong).Single())
        Assert.Equal("You must select an appropriate Active Directory Domain before proceeding.", Save(ResetPage("1"), strong).Single())
        Assert.Equal("You must select an appropriate Privileged Account Credential when resetting Active Directory accounts.", Save(ResetPage("1"), strong, "DomainOrHost", "CORP").Single())
        Assert.Empty(Save(ResetPage("4"), strong))
    End Sub

    <Fact>
    Public Sub ADirectoryAccountIsKeptToOneResetList()
        ' svc_backup under CORP already sits in a reset-enabled list, so the save is refused. The
        ' same name under LAB is accepted, so the check compares the domain too.
        Dim alerts = Save(ResetPage("1"), "Str0ng!Enough#1", "UserName", "svc_backup", "DomainOrHost", "CORP", "PrivilegedAccounts", "1")
        Assert.Equal("This Active Directory account was found in the Password List '\Shared\Directory\Domain Accounts'. As both of these Password Lists are configured for Password Resets, you cannot have the same Active Directory account existing in more than one Password List.", alerts.Single())
        Assert.Empty(Save(ResetPage("1"), "Str0ng!Enough#1", "UserName", "svc_backup", "DomainOrHost", "LAB", "PrivilegedAccounts", "1"))
        ' List 3's name is given double quotes to check that the name reaches the alert script
        ' intact. Save-and-add reports the duplicate with its own wording, so only the ending is
        ' asserted.
        PageClient.Query("UPDATE [PasswordLists] SET PasswordList = @Name WHERE PasswordListID = 3", "@Name", "Domain ""Admin"" Accounts")
        Try
            Dim page = ResetPage("1")
            page.Click("SaveAddButton2", "Title_Field", "Rule test", "UserName", "svc_backup", "Password", "Str0ng!Enough#1", "ConfirmPassword", "Str0ng!Enough#1", "DomainOrHost", "CORP", "PrivilegedAccounts", "1")
            Assert.EndsWith("Record exists in the Password Lists - \Shared\Directory\Domain ""Admin"" Accounts", page.Alerts().Single())
        Finally
            PageClient.Query("UPDATE [PasswordLists] SET PasswordList = 'Domain Accounts' WHERE PasswordListID = 3")
        End Try
    End Sub

    <Fact>
    Public Sub MandatoryStrengthComplianceBlocksWeakPasswords()
        Dim page = PageClient.Open(2)
        ' List 2 requires 'Average'. The refused save still re-renders the strength image at level
        ' l.
        Assert.Equal("Mandatory Password Strength Compliance of 'Average' has not met. Please use a stronger Password.", Save(page, "abc").Single())
        Assert.Contains("pstrength1_l.png", page.Element("MainPasswordStrengthImage"))
        page = PageClient.Open(2)
        ' Save-and-add must refuse too, and the empty query shows no Passwords row titled Weak was
        ' written.
        page.Click("SaveAddButton2", "Title_Field", "Weak", "Password", "abc", "ConfirmPassword", "abc")
        Assert.Equal("Mandatory Password Strength Compliance of 'Average' has not met. Please use a stronger Password.", page.Alerts().Single())
        Assert.Empty(PageClient.Query("SELECT * FROM [Passwords] WHERE Title = 'Weak'").Rows)
    End Sub

    <Fact>
    Public Sub ColumnSettingsLayOutTheFields()
        ' List 1 uses the default layout and list 2 shows generic fields in several control kinds.
        ' List 3 hides URL and expiry. A hidden field's container is not rendered, so Element
        ' returns Nothing.
        Dim defaultLayout = PageClient.Open(1)
        Assert.NotNull(defaultLayout.Element("UserNameDiv"))
        Assert.Null(defaultLayout.Element("AccountTypeDiv"))
        Assert.Null(defaultLayout.Element("GenericField1Div"))
        Dim generic = PageClient.Open(2)
        Assert.NotNull(generic.Element("GenericField1Select"))
        Assert.Contains("checked=""checked""", generic.Element("GenericField2Radio_0"))
        Assert.Contains("type=""password""", generic.Element("GenericField3Password"))
        Assert.NotNull(generic.Element("GenericField4Date"))
        Assert.StartsWith("<textarea", generic.Element("GenericField5FreeText"))
        ' GenericField6 renders as a plain text box rather than a select, and field 7 not at all.
        Assert.Contains("type=""text""", generic.Element("GenericField6"))
        Assert.Null(generic.Element("GenericField6Select"))
        Assert.Null(generic.Element("GenericField7Div"))
        Dim hidden = PageClient.Open(3)
        Assert.Null(hidden.Element("URLDiv"))
        Assert.Null(hidden.Element("ExpiryDateDiv"))
        Assert.NotNull(hidden.Element("AccountTypeDiv"))
    End Sub

    <Fact>
    Public Sub GeneratedPasswordsObeyTheGeneratorsOptions()
        Dim page = PageClient.Open(1)
        ' Generation is random, so three runs give the vowel check more chances to catch a
        ' violation.
        For i = 1 To 3
            page.Click("GeneratePasswordButton")
            Assert.DoesNotMatch("[aeiouAEIOU]", page.Value("Password"))
        Next
        page.Change("PasswordGeneratorComboBox", "PasswordGeneratorComboBox", "4")
        page.Click("GeneratePasswordButton")
        ' Generator 4 gives a fixed shape: one capital, two lower-case letters, two digits, then
        ' "-#".
        Assert.Matches("^[A-Z][a-z]{2}[0-9]{2}-#$", page.Value("Password"))
        page.Change("PasswordGeneratorComboBox", "PasswordGeneratorComboBox", "3")
        page.Click("GeneratePasswordButton")
        Dim words = "apple|river|stone|cloud|maple|tiger|orbit|meadow|copper"
        ' Generator 3 joins three listed words with hyphens and adds four characters from a set
        ' without l, o, 0 and 1.
        Assert.Matches("^((" & words & ")-){3}[a-km-np-z2-9]{4}$", page.Value("Password"))
        page.Change("PasswordGeneratorComboBox", "PasswordGeneratorComboBox", "0")
        page.Click("GeneratePasswordButton")
        ' Generator 0 gives 10 to 14 letters and digits.
        Assert.Matches("^[A-Za-z0-9]{10,14}$", page.Value("Password"))
    End Sub

    <Fact>
    Public Sub StrengthLevelsFollowLengthAndCharacterKinds()
        Dim page = PageClient.Open(1)
        ' Each pair is a password and its expected image level. "a" gives 0, eight lower-case
        ' letters and digits give 2, adding capitals gives 3, and twelve characters with a symbol
        ' give 4.
        For Each c As String() In {({"a", "0"}), ({"abcdef12", "2"}), ({"abcDEF12", "3"}), ({"abcDEF12#xyz", "4"})}
            ' A postback with no event target and no button, so the image reflects the posted
            ' password.
            page.Post("", {"Password", c(0), "ConfirmPassword", c(0)})
            Assert.Contains("pstrength" & c(1) & "_l.png", page.Element("MainPasswordStrengthImage"))
        Next
    End Sub

    <Fact>
    Public Sub TheHeartbeatCheckNamesWhatIsMissing()
        Dim page = PageClient.Open(2)
        page.Change("ImageComboBox", "ImageComboBox", "2")
        page.Change("HeartbeatEnabled", "HeartbeatEnabled", "on")
        page.Click("CheckPasswordButton", "ValidationScripts", "0", "Password", "")
        ' Every missing item is listed on its own line, in this order, after a blank line.
        Assert.Equal("Please select the following before a Heartbeat is performed:" & vbLf & vbLf & "Username or Password not Specified." & vbLf & "No Domain or Host Selected." & vbLf & "No Validation Script Selected." & vbLf, page.Alerts().Single())
    End Sub

    <Fact>
    Public Sub AMissingGeneratorRecordRedirects()
        ' List 90 points at generator 99, for which the test expects no generator row, so opening
        ' it must redirect to the not-found page.
        PageClient.Query("INSERT INTO [PasswordLists] (PasswordListID, PasswordList, TreePath, SiteID, PasswordListEnabledForReset, PasswordGeneratorID, AutoGeneratePasswords, ComplianceMandatory, PreventBadPasswordUse, BadPasswordStrengthIndicator, SetExpiryDate, PasswordResetSchedule, PreventGeneratorChange, ForcePasswordGenerator, OneTimePasswords, AllowExport, CheckManagedSettings, EnablePasswordResetSchedule, AddDaysToExpiryDate, PasswordStrengthCompliance, DefaultPasswordGenerator) VALUES (90, 'Orphan', '\Shared', 0, 0, 99, 0, 0, 0, 5, 0, '01:00', 0, 0, 0, 1, 0, 0, 0, 0, 0)")
        Try
            Dim page = PageClient.Open(90)
            Assert.Equal("/error/recordnotfound.aspx", page.Location)
            ' The redirect is followed by hand because the client does not follow redirects; the
            ' error page names the failing method.
            page.Go(page.Location)
            Assert.Contains("Method = PopulateHiddenFields", page.Html)
        Finally
            PageClient.Query("DELETE FROM [PasswordLists] WHERE PasswordListID = 90")
        End Try
    End Sub

    <Fact>
    Public Sub BrokenColumnSettingsAreLogged()
        ' List 91 copies list 2's column settings but puts a two-part value where
        ' GenericField1_Settings goes, and takes its other settings from list 1.
        PageClient.Query("INSERT INTO [PasswordListColumnSettings] SELECT 91, UserName_Settings, Description_Settings, AccountType_Settings, URL_Settings, Password_Settings, PasswordStrength_Settings, ExpiryDate_Settings, Notes_Settings, 'True;False', GenericField2_Settings, GenericField3_Settings, GenericField4_Settings, GenericField5_Settings, GenericField6_Settings, GenericField7_Settings, GenericField8_Settings, GenericField9_Settings, GenericField10_Settings FROM [PasswordListColumnSettings] WHERE PasswordListID = 2")
        PageClient.Query("INSERT INTO [PasswordLists] SELECT 91, 'Broken', TreePath, SiteID, PasswordListEnabledForReset, PasswordGeneratorID, DefaultPasswordGenerator, PreventGeneratorChange, ForcePasswordGenerator, AutoGeneratePasswords, PasswordStrengthCompliance, ComplianceMandatory, PreventBadPasswordUse, BadPasswordStrengthIndicator, SetExpiryDate, OneTimePasswords, AllowExport, CheckManagedSettings, EnablePasswordResetSchedule, PasswordResetSchedule, AddDaysToExpiryDate FROM [PasswordLists] WHERE PasswordListID = 1")
        Try
            ' Counting before and after makes the check require exactly one new General Error row,
            ' whatever was logged earlier.
            Dim before = PageClient.Query("SELECT COUNT(*) FROM [DebugInfo] WHERE Category = 'General Error' AND Level = 'Error'").Rows(0)(0)
            PageClient.Open(91)
            Assert.Equal(before + 1, PageClient.Query("SELECT COUNT(*) FROM [DebugInfo] WHERE Category = 'General Error' AND Level = 'Error'").Rows(0)(0))
        Finally
            PageClient.Query("DELETE FROM [PasswordLists] WHERE PasswordListID = 91")
            PageClient.Query("DELETE FROM [PasswordListColumnSettings] WHERE PasswordListID = 91")
        End Try
    End Sub

    <Fact>
    Public Sub ASessionWithoutAKnownUserIsRefused()
        ' User 1 is renamed so the session no longer matches a known user. Finally restores the
        ' seeded name.
        PageClient.Query("UPDATE [Users] SET UserName = 'someone else' WHERE UserID = 1")
        Try
            Dim page = PageClient.Open(1)
            Assert.Equal(403, page.Status)
            Assert.Contains("/passwords/shared/addpassword.aspx", page.Html)
        Finally
            PageClient.Query("UPDATE [Users] SET UserName = 'alice' WHERE UserID = 1")
        End Try
    End Sub

    <Fact>
    Public Sub TheOneTimeCodeFollowsTheUrisParameters()
        Dim page = PageClient.Open(2)
        ' The second window shares the session, so the URI saved there is in effect when the first
        ' page starts its timer.
        page.OpenWindow("/passwords/shared/manualotp.aspx").Click("SaveButton", "OTPUri", "otpauth://totp/Corp%20VPN?secret=GEZDGNBVGY3TQOJQGEZDGNBVGY3TQOJQ&digits=8&period=60&algorithm=SHA256")
        page.Click("StartTimerButton")
        ' Same secret, 60-second period, SHA256 and 8 digits as the URI, so its codes should equal
        ' the page's.
        Dim totp As New OtpNet.Totp(OtpNet.Base32Encoding.ToBytes("GEZDGNBVGY3TQOJQGEZDGNBVGY3TQOJQ"), 60, OtpNet.OtpHashMode.Sha256, 8)
        ' Codes for now and for two seconds earlier are both accepted, so crossing a period
        ' boundary during the request does not fail the test.
        Assert.Contains(page.Value("OTPPassword"), {totp.ComputeTotp(Date.UtcNow.AddSeconds(-2)), totp.ComputeTotp()})
        ' The issuer is read from the URI's label, with %20 decoded to a space.
        Assert.Contains("value=""Corp VPN""", page.Element("OTPIssuer"))
    End Sub

End Class
