' Drives the add-password page end to end: each test opens the form for a password list through
' PageClient, posts a click or change with field name and value pairs, and then checks the
' returned markup, field values, or the rows written to the Passwords table. The number given to
' Open is the list the form is for, and saved rows carry it back as PasswordListID, which the save
' tests check with 1 and 2. Each test opens its own page, but saves land in one database and are
' read back by title.
Imports System.Globalization

''' <summary>One test for each job the page sets out to do, through the running page.</summary>
Public Class JobTests

    <Fact>
    Public Sub OpensTheFormForAList()
        Dim page = PageClient.Open(2)
        ' The tree path depends on the list: list 2 shows Infrastructure, and moving to list 3
        ' below shows Directory.
        Assert.Contains("(Tree Path = \Shared\Infrastructure)", page.Html)
        ' Equal over the option texts checks the exact choices and their order for list 2, not
        ' just that one is present.
        Assert.Equal({"Web", "Database", "Mail"}, page.Options("GenericField1Select"))
        Assert.Contains(">Environment<", page.Html)
        Assert.Contains("Validate Password for Linux Account", page.Options("ValidationScripts"))
        Assert.Contains("Reset Linux Password", page.Options("Scripts"))
        Assert.Contains("Linux", page.Options("ImageComboBox"))
        Assert.Contains("Domain Reset Account", page.Options("PrivilegedAccounts"))
        ' Parsing with en-US reads the rendered default expiry as month and day whatever the test
        ' machine's culture; it must be 90 days after today.
        Assert.Equal(Date.Today.AddDays(90), Date.Parse(page.Value("Raddatepicker1"), CultureInfo.GetCultureInfo("en-US")))
        Assert.Contains("pstrength2_l.png", page.Element("PasswordComplianceStrengthImage"))
        page.Go("/passwords/shared/addpassword.aspx?PasswordListID=3")
        Assert.Contains("(Tree Path = \Shared\Directory)", page.Html)
    End Sub

    <Fact>
    Public Sub SavesTheRecordAndClosesTheWindow()
        Dim page = PageClient.Open(1)
        ' Click takes the button name, then alternating field names and values posted with it.
        page.Click("SaveButton2", "Title_Field", "Mail login", "UserName", "jdoe", "Description", "Webmail", "Password", "Tr1cky!Passw0rd", "ConfirmPassword", "Tr1cky!Passw0rd", "RadEditor1", "<p>note</p>")
        Assert.Contains("Close_Window('True');", page.Html)
        ' Rows(0) throws when no matching row exists, so a save that wrote nothing fails here.
        Dim row = PageClient.Query("SELECT * FROM [Passwords] WHERE Title = 'Mail login'").Rows(0)
        ' ToString turns the list id into text so it can sit in one array with the other string
        ' columns; "1" matches Open(1).
        Assert.Equal({"jdoe", "Webmail", "Tr1cky!Passw0rd", "<p>note</p>", "1"}, {row("UserName"), row("Description"), row("Password"), row("Notes"), row("PasswordListID").ToString()})
    End Sub

    <Fact>
    Public Sub SavesAndClearsTheFormForAnother()
        Dim page = PageClient.Open(2)
        page.Click("SaveAddButton2", "Title_Field", "Backup host", "UserName", "backup", "Password", "Str0ng!Enough#1", "ConfirmPassword", "Str0ng!Enough#1",
                   "GenericField1Select", "Database", "GenericField2Radio", "Test", "GenericField3Password", "12345678", "GenericField4Date", "2027-03-01",
                   "GenericField5FreeText", "licence text", "GenericField6", "AT-9")
        Assert.Contains("refreshPasswordsGrid('Password successfully added.')", page.Html)
        ' An empty title shows the form was reset for another entry, unlike SaveButton2, which
        ' closes the window.
        Assert.Equal("", page.Value("Title_Field"))
        Dim row = PageClient.Query("SELECT * FROM [Passwords] WHERE Title = 'Backup host'").Rows(0)
        Assert.Equal({"Database", "Test", "12345678", "licence text", "AT-9", "2"}, {row("GenericField1"), row("GenericField2"), row("GenericField3"), row("GenericField5"), row("GenericField6"), row("PasswordListID").ToString()})
        ' Only the leading date text is compared, so whatever follows it in the stored value's
        ' text is ignored.
        Assert.StartsWith("2027-03-01", row("GenericField4").ToString())
    End Sub

    <Fact>
    Public Sub GeneratesAPasswordFromTheFormsOptions()
        Dim page = PageClient.Open(1)
        Dim first = page.Value("Password")
        page.Click("GeneratePasswordButton")
        Dim generated = page.Value("Password")
        Assert.NotEqual(first, generated)
        ' The lookaheads require at least one lower case letter, upper case letter, digit and
        ' symbol from !@#$%^&*, and the body allows only those characters, 16 to 20 of them.
        Assert.Matches("^(?=.*[a-z])(?=.*[A-Z])(?=.*[0-9])(?=.*[!@#$%^&*])[A-Za-z0-9!@#$%^&*]{16,20}$", generated)
    End Sub

    <Fact>
    Public Sub ChoosingAGeneratorLoadsItsOptions()
        Dim page = PageClient.Open(1)
        ' Picking generator 2 changes the next generated value to exactly eight digits, unlike the
        ' default rule above.
        page.Change("PasswordGeneratorComboBox", "PasswordGeneratorComboBox", "2")
        page.Click("GeneratePasswordButton")
        Assert.Matches("^[0-9]{8}$", page.Value("Password"))
    End Sub

    <Fact>
    Public Sub GeneratesIntoAGenericPasswordField()
        Dim page = PageClient.Open(2)
        ' The generic password field on list 2 generates with the same eight-digit pattern,
        ' independent of the main password field.
        page.Click("GenericField3GeneratePasswordButton")
        Assert.Matches("^[0-9]{8}$", page.Value("GenericField3Password"))
    End Sub

    <Fact>
    Public Sub ShowsAndHidesThePassword()
        Dim page = PageClient.Open(2)
        Assert.Contains("type=""password""", page.Element("Password"))
        ' The values are posted with the toggle so the test can show they survive the switch from
        ' type password to type text.
        page.Click("VisibilityButton", "Password", "Secret#1", "ConfirmPassword", "Secret#1")
        Assert.Contains("type=""text""", page.Element("Password"))
        Assert.Equal("Secret#1", page.Value("Password"))
        page.Click("GenericField3VisibilityButton")
        Assert.Contains("type=""text""", page.Element("GenericField3Password"))
    End Sub

    <Fact>
    Public Sub ChoosingAnAccountTypeSetsLabelsAndScripts()
        Dim page = PageClient.Open(2)
        ' Account type 3 sets the label to Host Name and preselects the Linux scripts; type 5
        ' leaves the reset script at its placeholder, and type 1 restores the Domain label and
        ' disables Scripts.
        page.Change("ImageComboBox", "ImageComboBox", "3")
        Assert.Contains(">Host Name<", page.Html)
        Assert.Equal("Reset Linux Password", page.SelectedText("Scripts"))
        Assert.Equal("Validate Password for Linux Account", page.SelectedText("ValidationScripts"))
        Assert.DoesNotContain("disabled", page.Element("ValidatewithPrivAccount"))
        page.Change("ImageComboBox", "ImageComboBox", "5")
        Assert.Equal("-- Select Password Reset Script --", page.SelectedText("Scripts"))
        page.Change("ImageComboBox", "ImageComboBox", "1")
        Assert.Contains(">Domain<", page.Html)
        Assert.Contains("disabled", page.Element("Scripts"))
    End Sub

    <Fact>
    Public Sub EnablingResetsShowsTheCheckButton()
        Dim page = PageClient.Open(2)
        ' A Null element means the control is not rendered at all until resets are enabled.
        Assert.Null(page.Element("CheckPasswordButton"))
        page.Change("PasswordResetEnabled", "PasswordResetEnabled", "on")
        Assert.NotNull(page.Element("CheckPasswordButton"))
        Assert.NotNull(page.Element("DomainHostRequiredIndicator"))
        ' Passing Nothing as the value stands for clearing the box, which hides the check button
        ' again.
        page.Change("PasswordResetEnabled", "PasswordResetEnabled", Nothing)
        Assert.Null(page.Element("CheckPasswordButton"))
    End Sub

    <Fact>
    Public Sub ChoosingAValidationScriptEnablesTheSchedule()
        Dim page = PageClient.Open(2)
        Assert.Contains("disabled", page.Element("Val_HourRadComboBox"))
        ' Choosing validation script 3 unlocks the hour box, which starts disabled.
        page.Change("ValidationScripts", "ValidationScripts", "3")
        Assert.DoesNotContain("disabled", page.Element("Val_HourRadComboBox"))
    End Sub

    <Fact>
    Public Sub ChecksTheAccountAgainstTheHost()
        Dim page = PageClient.Open(2)
        page.Change("ImageComboBox", "ImageComboBox", "3")
        page.Change("HeartbeatEnabled", "HeartbeatEnabled", "on")
        ' Valid credentials for the host give the success popup; the second click with a wrong
        ' password gives the failure text.
        page.Click("CheckPasswordButton", "UserName", "deploy", "Password", "D3ploy!now", "DomainOrHost", "linux01.corp.local")
        Assert.Contains("displayPopupMessage('Username and Password Correct.');", page.Html)
        page.Click("CheckPasswordButton", "UserName", "deploy", "Password", "wrong", "DomainOrHost", "linux01.corp.local")
        Assert.Contains("displayPopupMessage('Failure: Username or Password incorrect.", page.Html)
    End Sub

    <Fact>
    Public Sub SpellsOutThePassword()
        Dim page = PageClient.Open(1)
        ' The click only emits a script that opens the spell-out window at 720 by 230; the
        ' following Go loads that page, which names each character of Ab1# in order.
        page.Click("SpellButton", "Password", "Ab1#", "ConfirmPassword", "Ab1#")
        Assert.Contains("top.openMyRadWindow('/passwords/shared/spelloutpassword.aspx', 720, 230);", page.Html)
        page.Go("/passwords/shared/spelloutpassword.aspx")
        Assert.Contains("upper case A, lower case b, number 1, hash", page.Html)
    End Sub

    <Fact>
    Public Sub ShowsTheOneTimePasswordAndRefreshesIt()
        Dim page = PageClient.Open(2)
        ' The one-time password is set up in a second window; saving the otpauth URI there makes
        ' its issuer and secret appear on the main page.
        Dim window = page.OpenWindow("/passwords/shared/manualotp.aspx")
        window.Click("SaveButton", "OTPUri", "otpauth://totp/Corp:jdoe?secret=JBFHX9CSUMMI2IFV&issuer=Corp")
        ' The expected code is computed from the same Base32 secret as in the saved URI.
        Dim totp As New OtpNet.Totp(OtpNet.Base32Encoding.ToBytes("JBFHX9CSUMMI2IFV"))
        page.Click("StartTimerButton")
        Assert.Contains("value=""Corp""", page.Element("OTPIssuer"))
        ' Either the current code or the one from two seconds earlier is accepted, so a time step
        ' turning over between render and check does not fail the test.
        Assert.Contains(page.Value("OTPPassword"), {totp.ComputeTotp(Date.UtcNow.AddSeconds(-2)), totp.ComputeTotp()})
        ' Firing the timer postback must leave a code that is still current.
        page.Change("Timer1")
        Assert.Contains(page.Value("OTPPassword"), {totp.ComputeTotp(Date.UtcNow.AddSeconds(-2)), totp.ComputeTotp()})
    End Sub

    <Fact>
    Public Sub RatesTheStrengthOfATypedPassword()
        Dim page = PageClient.Open(1)
        ' Strength starts at image 4 for the prefilled password and drops to 0 once a single
        ' letter is posted with an empty event target.
        Assert.Contains("pstrength4_l.png", page.Element("MainPasswordStrengthImage"))
        page.Post("", {"Password", "a", "ConfirmPassword", "a"})
        Assert.Contains("pstrength0_l.png", page.Element("MainPasswordStrengthImage"))
    End Sub

    <Fact>
    Public Sub LooksUpDomainsOrHostsForTheAccountType()
        Dim page = PageClient.Open(2)
        page.Change("ImageComboBox", "ImageComboBox", "1")
        ' Type 1 fills the list with domains such as CORP and no hosts; type 2 switches to hosts
        ' and keeps the posted host selected.
        Assert.Contains("<option value=""CORP"">", page.Html)
        Assert.DoesNotContain("<option value=""web01.corp.local"">", page.Html)
        page.Change("ImageComboBox", "ImageComboBox", "2", "DomainOrHost", "web01.corp.local")
        Assert.Contains("<option value=""web01.corp.local"">", page.Html)
        Assert.Equal("web01.corp.local", page.Value("DomainOrHost"))
    End Sub

    <Fact>
    Public Sub AuditLinkClearsTheClipboard()
        Dim page = PageClient.Open(1)
        ' Following the audit link must emit the call that starts clearing the clipboard.
        page.Change("AddAuditLink")
        Assert.Contains("top.initiateClipboardClear();", page.Html)
    End Sub

    <Fact>
    Public Sub ChoosingATabShowsItsView()
        Dim page = PageClient.Open(2)
        ' Each pair is the tab index sent as the event argument and the view expected to be
        ' visible; ending at 0 shows the first tab can be returned to.
        For Each tab As String() In {({"1", "NotesPage"}), ({"4", "PasswordValidationTab"}), ({"0", "PasswordDetailsPage"})}
            page.Change("RadTabStrip1", "__EVENTARGUMENT", tab(0))
            Dim views = {"PasswordDetailsPage", "NotesPage", "SecurityPage", "PasswordResetOptionsTab", "PasswordValidationTab", "BrowserPage"}
            ' Exactly one of the six views may lack display:none, and it must be the one at the
            ' chosen tab's index.
            Assert.Equal({tab(1)}, views.Where(Function(v) Not page.Element(v).Contains("display:none")))
        Next
    End Sub

End Class
