Imports System.Text.RegularExpressions

''' <summary>One test for each job the page sets out to do, through the running page.</summary>
Public Class JobTests

    <Fact>
    Public Sub OpensTheFormForAList()
        Dim page = PageClient.Open(2)
        Assert.Contains("(Tree Path = \Shared\Infrastructure)", page.Html)
        Assert.Equal({"Web", "Database", "Mail"}, page.Options("GenericField1Select"))
        Assert.Contains("Environment", page.Html)
        Assert.Contains("Validate Password for Linux Account", page.Options("ValidationScripts"))
        Assert.Contains("Reset Linux Password", page.Options("Scripts"))
        Assert.Contains("Linux", page.Options("ImageComboBox"))
        Assert.Equal(Date.Today.AddDays(90).ToString("d", Globalization.CultureInfo.GetCultureInfo("en-US")), page.Value("Raddatepicker1"))
    End Sub

    <Fact>
    Public Sub GeneratesAPasswordFromTheFormsOptions()
        Dim page = PageClient.Open(1)
        Dim first = page.Value("Password")
        page.Click("GeneratePasswordButton")
        Dim generated = page.Value("Password")
        Assert.NotEqual(first, generated)
        Assert.Matches("^(?=.*[a-z])(?=.*[A-Z])(?=.*[0-9])(?=.*[!@#$%^&*])[A-Za-z0-9!@#$%^&*]{16,20}$", generated)
    End Sub

    <Fact>
    Public Sub ChoosingAGeneratorLoadsItsOptions()
        Dim page = PageClient.Open(1)
        page.Change("PasswordGeneratorComboBox", "PasswordGeneratorComboBox", "2")
        page.Click("GeneratePasswordButton")
        Assert.Matches("^[0-9]{8}$", page.Value("Password"))
    End Sub

End Class
