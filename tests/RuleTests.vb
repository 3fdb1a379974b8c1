Imports Passwordstate
Imports Passwordstate.TwoFactor
Imports Xunit

''' <summary>The rules, branches and error paths that the jobs rest on.</summary>
<Collection("site")>
Public Class RuleTests

    ''' <summary>
    ''' This shared site and per-test Reset work the same way as in JobTests.
    ''' </summary>
    Private ReadOnly site As Site
    Private ReadOnly browser As Browser

    Public Sub New(site As Site)
        Me.site = site
        site.Reset()
        browser = New Browser(site)
    End Sub

    <Fact>
    Public Sub HexOtpSecretIsRefusedWithAnAlertAndNothingSaved()
        site.AddUser("TEST\hex")
        browser.Open("TEST\hex")
        ' Department is changed in the same post to prove that the refused save wrote nothing.
        browser.Post("SaveButton", "OTPSecretKey", "ABCDEF0123", "Department", "Refused")
        ' The browser stays on edit.aspx because no redirect to the users list happened.
        Assert.EndsWith("/admin/users/edit.aspx", browser.Url.AbsolutePath)
        Assert.Contains("specified in hexidecimal notation", browser.Messages())
        Assert.Equal("", site.UserColumn("TEST\hex", "Department"))
    End Sub

    <Fact>
    Public Sub ScramblePadOptionNeedsAPinOfTheMinimumLengthExceptUnderFormsSignIn()
        site.AddUser("TEST\pin")
        site.SetColumns("TEST\pin", "ScramblePadPin", "4321")
        browser.Open("TEST\pin")
        site.AddUser("TEST\short")
        browser.Open("TEST\short")
        ' Post always goes to edit.aspx with no account in the URL, so the save applies to the
        ' account this session opened last, TEST\short, which has no PIN.
        browser.Post("SaveButton", "AuthenticationOption", "4")
        Assert.Contains("required length", browser.Messages())
        ' "-1" is the value AddUser leaves, so the refused option was not stored.
        Assert.Equal("-1", site.UserColumn("TEST\short", "AuthenticationOption"))

        site.SetColumns(Nothing, "FormsBasedAuthentication", "True")
        Dim forms As New Browser(site)
        forms.Open("TEST\short")
        ' Under forms sign-in, option 7 is saved even though no PIN is set.
        forms.Post("SaveButton", "AuthenticationOption", "7")
        Assert.Equal("7", site.UserColumn("TEST\short", "AuthenticationOption"))
    End Sub

    <Fact>
    Public Sub EmailWithTheTemplateDisabledSaysSoAndQueuesNothing()
        ' Reset turns every template back on for the next test.
        site.Execute("UPDATE EmailTemplates SET Enabled = @p0", "False")
        site.AddUser("TEST\template")
        site.SetColumns("TEST\template", "ScramblePadPin", "1234")
        browser.Open("TEST\template")
        browser.Click("EmailScramblePadPinButton")
        Assert.Equal("Email Template is disabled - email cannot be sent.", browser.Messages())
        ' SQLite returns COUNT(*) as a 64-bit integer, so the expected value must be a Long for
        ' the equality to hold.
        Assert.Equal(0L, site.Scalar("SELECT COUNT(*) FROM EmailQueue"))
    End Sub

    <Fact>
    Public Sub NoMailServerDisablesTheEmailButtons()
        site.SetColumns(Nothing, "MailServer", "")
        site.AddUser("TEST\nomail")
        site.SetColumns("TEST\nomail", "ScramblePadPin", "1234", "MobileAccessPin", "5678")
        browser.Open("TEST\nomail")
        Assert.True(browser.IsDisabled("EmailScramblePadPinButton"))
        Assert.True(browser.IsDisabled("EmailMobilePinButton"))
        Assert.True(browser.IsDisabled("EmailSeparatePasswordButton"))
        ' Tag returns the whole opening tag, so the text being matched sits in one of the button's
        ' attributes.
        Assert.Contains("No email server details", browser.Tag("EmailScramblePadPinButton"))
    End Sub

    <Fact>
    Public Sub PassiveNodeDisablesSave()
        site.SetColumns(Nothing, "PassiveNode", "True")
        site.AddUser("TEST\passive")
        browser.Open("TEST\passive")
        Assert.True(browser.IsDisabled("SaveButton"))
        ' Without an href, the disabled link button has nothing that could post back.
        Assert.DoesNotContain("href=", browser.Tag("SaveButton"))
        ' Tag returns an empty string when no element has the id, so the button is not rendered at
        ' all.
        Assert.Equal("", browser.Tag("GeneratePinButton"))
    End Sub

    <Fact>
    Public Sub AccountPolicyLocksItsSettingsAndShowsItsAlerts()
        site.AddUser("TEST\policy")
        ' The policy row is keyed by UserID and fixes visibility, authentication option and mobile
        ' record count for this account only.
        site.Execute("INSERT INTO UserAccountPolicies (UserID, PasswordVisibility, AuthenticationOption, MobileMaxRecords) VALUES (@p0, @p1, @p2, @p3)", "TEST\policy", "True", "5", "15")
        browser.Open("TEST\policy")
        Assert.True(browser.IsDisabled("PasswordVisibilityRadio_0"))
        Assert.Contains("checked=", browser.Tag("PasswordVisibilityRadio_0"))
        Assert.True(browser.IsDisabled("AuthenticationOption"))
        ' This searches the whole page, so it checks that option 5 is selected in some list, not
        ' in one named list.
        Assert.Contains("value=""5"" selected=", browser.Html)
        Assert.Contains("value=""15""", browser.Tag("MobileMaxRecords"))
        Assert.True(browser.IsDisabled("MobileMaxRecords"))
        Assert.NotEqual("", browser.Tag("PasswordVisibilityAlert"))
        Assert.NotEqual("", browser.Tag("UserAccountPolicyLabel"))
        ' The policy sets no locale, so the locale alert is not rendered.
        Assert.Equal("", browser.Tag("LocaleAlert"))
    End Sub

    <Fact>
    Public Sub MobileAccessOffDisablesTheMobileTab()
        site.SetColumns(Nothing, "MobileAccessEnabled", "False")
        site.AddUser("TEST\nomobile")
        browser.Open("TEST\nomobile")
        Assert.NotEqual("", browser.Tag("MobileAccessDisabledDIV"))
        Assert.Equal("", browser.Tag("MobileAccessEnabledDIV"))
        Assert.True(browser.IsDisabled("GenerateMobilePinButton"))
    End Sub

    <Fact>
    Public Sub AccountOutsideTheDirectorySavesItsPasswordAndHasNoDirectoryOptions()
        site.AddUser("localonly")
        site.SetColumns("localonly", "Password", "0ld-Pass")
        browser.Open("localonly")
        ' Option 0 is the forms-only option seen in JobTests, and it is disabled for an account
        ' without a domain prefix.
        Assert.Contains("value=""0"" disabled=", browser.Html)
        Assert.DoesNotContain("0ld-Pass", browser.Html)
        ' A second session opening another account must not change which account this browser's
        ' later post saves.
        site.AddUser("TEST\other")
        Dim other As New Browser(site)
        other.Open("TEST\other")
        browser.Post("SaveButton", "Password", "l0cal-Pass", "AuthenticationOption", "1")
        Assert.Equal("l0cal-Pass", site.UserColumn("localonly", "Password"))
        Assert.Equal("1", site.UserColumn("localonly", "AuthenticationOption"))

        ' The stored password is never rendered, so this save posts whatever the form holds for
        ' Password, and the stored value must survive it.
        browser.Open("localonly")
        browser.Post("SaveButton", "Office", "York")
        Assert.Equal("l0cal-Pass", site.UserColumn("localonly", "Password"))
        Assert.Equal("York", site.UserColumn("localonly", "Office"))
    End Sub

    <Fact>
    Public Sub AnAdministratorWithoutTheRoleAndAnUnknownAccountAreSentToTheErrorPages()
        site.AddUser("TEST\role")
        ' Removing the row Reset inserts leaves that account without the role.
        site.Execute("DELETE FROM SecurityAdministrators WHERE UserID = @p0", "LOCAL\administrator")
        browser.Open("TEST\role")
        Assert.Equal("/error/nonsecurityadmin.aspx", browser.Url.AbsolutePath)

        ' Reset restores the role, so the second half tests only the unknown account.
        site.Reset()
        Dim other As New Browser(site)
        other.Open("TEST\nobody")
        Assert.Equal("/error/recordnotfound.aspx", other.Url.AbsolutePath)
    End Sub

    <Fact>
    Public Sub RandomPasswordHonoursLengthCharacterSetsAndExcludedCharacters()
        ' Two hundred samples are drawn so that every character class and both length limits, 8
        ' and 12, turn up.
        Dim passwords = Enumerable.Range(0, 200).Select(Function(i) RandomPassword.Generate(True, False, 8, 12, True, True, True, True, False, False, "", False, "", 0, 0, "P", "D", 0, "", False, "")).ToList()
        Assert.All(passwords, Sub(p) Assert.InRange(p.Length, 8, 12))
        Dim characters = String.Concat(passwords)
        Assert.Contains(characters, AddressOf Char.IsLower)
        Assert.Contains(characters, AddressOf Char.IsUpper)
        Assert.Contains(characters, AddressOf Char.IsDigit)
        Assert.Contains(characters, Function(c) Not Char.IsLetterOrDigit(c))
        Assert.Equal({8, 12}, {passwords.Min(Function(p) p.Length), passwords.Max(Function(p) p.Length)})

        ' The expected result uses the base-32 alphabet, which has no 0, 1, 8 or 9.
        Dim secret = RandomPassword.Generate(True, False, 16, 16, False, True, True, False, False, False, "", False, "", 1, 8, "P", "D", 0, "0189", False, "")
        Assert.Matches("^[A-Z2-7]{16}$", secret)
        Assert.Matches("^[0-9]{6}$", RandomPassword.Generate(True, False, 6, 6, False, False, True, False, False, False, "", False, "", 0, 0, "P", "D", 0, "", False, ""))
    End Sub

    <Fact>
    Public Sub Base32EncodesKnownBytesAsRfc4648()
        Dim encode = Function(value As String) Transcoder.Base32Encode(System.Text.Encoding.ASCII.GetBytes(value))
        Assert.Equal("", encode(""))
        ' One byte is 8 bits, which gives two 5-bit digits. Six "=" then pad the output to a block
        ' of eight characters.
        Assert.Equal("MY======", encode("f"))
        ' Six bytes are 48 bits, which gives ten digits. Six "=" pad it to sixteen.
        Assert.Equal("MZXW6YTBOI======", encode("foobar"))
        ' Ten bytes are 80 bits, which is exactly sixteen digits, so no padding is added.
        Assert.Equal("JBSWY3DPEHPK3PXP", Transcoder.Base32Encode({&H48, &H65, &H6C, &H6C, &H6F, &H21, &HDE, &HAD, &HBE, &HEF}))
    End Sub
End Class
