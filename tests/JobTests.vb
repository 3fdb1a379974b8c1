Imports System.Text.RegularExpressions
Imports Passwordstate.TwoFactor
Imports QRCoder
Imports Xunit

''' <summary>One test a job of the edit page, through the running site.</summary>
<Collection("site")>
Public Class JobTests

    ''' <summary>
    ''' One running site is shared by every test class in the "site" collection, so each test
    ''' changes the same database that the next test reads.
    ''' </summary>
    Private ReadOnly site As Site
    Private ReadOnly browser As Browser

    ''' <summary>
    ''' xUnit builds a new instance for each test, so Reset runs before every test and each test
    ''' starts with its own browser and an empty cookie jar.
    ''' </summary>
    Public Sub New(site As Site)
        Me.site = site
        site.Reset()
        browser = New Browser(site)
    End Sub

    <Fact>
    Public Sub OpenFillsEveryTabAndTheLists()
        ' Reset does not clear SiteLocations or PasswordListTemplates, so INSERT OR REPLACE lets
        ' this test run again over rows it already wrote.
        site.Execute("INSERT OR REPLACE INTO SiteLocations (SiteID, SiteLocation) VALUES (@p0, @p1)", 5, "Head Office")
        site.Execute("INSERT OR REPLACE INTO PasswordListTemplates (PasswordListTemplateID, PasswordList, Description) VALUES (@p0, @p1, @p2)", 3, "Servers", "Server lists")
        site.AddUser("TEST\open")
        ' Name and value pairs follow one another. SiteID is given as the number 5, and the Sites
        ' list is expected to select option "5".
        site.SetColumns("TEST\open", "Department", "Finance", "SiteID", 5, "Enabled", "False", "DefaultPasswordListTemplate", "3", "CultureInfo", "en-GB",
                        "PasswordVisibility", "True", "SortPasswordListGrids", "URL", "MobileMaxRecords", "50", "RADIUSUserName", "jdoe-radius")

        browser.Open("TEST\open")

        Dim fields = browser.Fields()
        ' Text returns the element's decoded text up to its first child tag, so any markup inside
        ' the label would end the match early.
        Assert.Equal("Jane Doe (TEST\open)", browser.Text("UserLabel"))
        Assert.Equal("Finance", fields("Department"))
        ' Fields takes the selected option, or the first enabled option if none is selected, so
        ' the Options check below confirms that "5" is a real option.
        Assert.Equal("5", fields("Sites"))
        Assert.Contains("5=Head Office", browser.Options("Sites"))
        Assert.Equal("Standard Account", browser.Text("RoleLabel"))
        Assert.Equal("Disabled", browser.Text("StatusLabel"))
        ' Fields keeps only checked radios, so this is the value of the radio that is checked.
        Assert.Equal("True", fields("PasswordVisibilityRadio"))
        Assert.Equal("3", fields("DefaultPasswordListTemplate"))
        ' Options returns entries as "value=text". The blank entry "=" is filtered out, and the
        ' array comparison also fixes the order.
        Assert.Equal({"0=Do not use template", "3=Servers"}, browser.Options("DefaultPasswordListTemplatePermissions").Where(Function(o) o <> "=").ToArray())
        Assert.Equal("en-GB", fields("LocaleComboBox"))
        Assert.Equal("URL", fields("SortPasswordListGrids"))
        Assert.Equal("jdoe-radius", fields("RADIUSUserName"))
        Assert.Equal("50", fields("MobileMaxRecords"))
    End Sub

    <Fact>
    Public Sub SaveWritesTheAccountOnTheDirectoryAndTheFormsPath()
        site.AddUser("TEST\save")
        browser.Open("TEST\save")
        ' The save is a postback with SaveButton as its target. Every other rendered field goes
        ' back as it was, with these three overridden.
        browser.Post("SaveButton", "Department", "Sales", "AuthenticationOption", "5", "MobileHomePage", "P")
        ' HttpClient follows the redirect, so Url is the page where the save ended up.
        Assert.EndsWith("/admin/users/default.aspx", browser.Url.AbsolutePath)
        Assert.Equal("Sales", site.UserColumn("TEST\save", "Department"))
        Assert.Equal("5", site.UserColumn("TEST\save", "AuthenticationOption"))
        Assert.Equal("P", site.UserColumn("TEST\save", "MobileHomePage"))

        ' With Nothing as the account, SetColumns updates the single SystemSettings row that Reset
        ' leaves.
        site.SetColumns(Nothing, "FormsBasedAuthentication", "True")
        ' The new browser has its own cookie jar, so the page is rendered again under the forms
        ' setting with no earlier session state.
        Dim forms As New Browser(site)
        forms.Open("TEST\save")
        ' Substring(2) drops the "0=" prefix and leaves only the text of option 0.
        Assert.Equal("Only Forms Based Authentication", forms.Options("AuthenticationOption").First(Function(o) o.StartsWith("0=")).Substring(2))
        forms.Post("SaveButton", "Password", "n3w-Passw0rd", "ResetPasswordFirstLogon", "True", "Office", "Leeds")
        Assert.EndsWith("/admin/users/default.aspx", forms.Url.AbsolutePath)
        Assert.Equal("n3w-Passw0rd", site.UserColumn("TEST\save", "Password"))
        Assert.Equal("True", site.UserColumn("TEST\save", "ResetPasswordFirstLogon"))
        Assert.Equal("Leeds", site.UserColumn("TEST\save", "Office"))
    End Sub

    <Fact>
    Public Sub CancelReturnsWithoutSaving()
        site.AddUser("TEST\cancel")
        browser.Open("TEST\cancel")
        browser.Post("CancelButton", "Department", "Changed")
        Assert.EndsWith("/admin/users/default.aspx", browser.Url.AbsolutePath)
        ' The posted change is discarded, and Department keeps the empty value it had after
        ' AddUser.
        Assert.Equal("", site.UserColumn("TEST\cancel", "Department"))
    End Sub

    <Fact>
    Public Sub ScramblePadPinIsGeneratedEmailedAndCleared()
        site.AddUser("TEST\scramble")
        browser.Open("TEST\scramble")
        ' Click posts the button's name with an empty target, which is how a submit button is
        ' sent.
        browser.Click("GeneratePinButton")
        Dim pin = CStr(site.UserColumn("TEST\scramble", "ScramblePadPin"))
        Assert.Matches("^[0-9]{4}$", pin)
        ' Messages joins every popup and alert with "|", so an exact match means only this one
        ' message was shown.
        Assert.Equal("ScramblePad Pin Number Generated and Saved.", browser.Messages())

        browser.Click("EmailScramblePadPinButton")
        ' Reset empties EmailQueue before each test, so the only queued body for this address
        ' belongs to this test.
        Assert.Contains("ScramblePad Pin Number:</strong> " & pin, CStr(site.Scalar("SELECT Body FROM EmailQueue WHERE EmailAddress = @p0", "jane@example.test")))

        browser.Click("ClearPinButton")
        Assert.Equal("", site.UserColumn("TEST\scramble", "ScramblePadPin"))
    End Sub

    <Fact>
    Public Sub SeparatePasswordIsGeneratedAndEmailed()
        site.AddUser("TEST\separate")
        browser.Open("TEST\separate")
        ' An image button is sent as its name plus ".x" and ".y" coordinates. Fields skips image
        ' inputs, so these pairs have to be added by hand.
        browser.Post("", "GenerateSeparatePasswordButton.x", "3", "GenerateSeparatePasswordButton.y", "3")
        Dim password = CStr(site.UserColumn("TEST\separate", "SeparatePassword"))
        Assert.InRange(password.Length, 8, 12)

        browser.Post("", "EmailSeparatePasswordButton.x", "3", "EmailSeparatePasswordButton.y", "3")
        ' Scalar without a WHERE clause reads the first row, and the queue holds only this email.
        Assert.Contains("Password:</strong> " & password, CStr(site.Scalar("SELECT Body FROM EmailQueue")))
    End Sub

    <Fact>
    Public Sub GoogleKeyIsGeneratedSavedReopenedEmailedAndCleared()
        site.AddUser("TEST\google")
        browser.Open("TEST\google")
        browser.Click("GenerateGoogleKeyButton")
        ' The key is read from the hidden field because it reaches the database only when
        ' SaveButton is posted later.
        Dim secret = browser.Fields()("HiddenGoogleSecretKey")
        ' Sixteen base-32 characters carry 80 bits, which is 10 bytes.
        Assert.Matches("^[A-Z2-7]{16}$", secret)
        browser.Click("EmailGoogleKeyButton")
        Dim body = CStr(site.Scalar("SELECT Body FROM EmailQueue"))
        Assert.Contains("Secret Key:</strong> " & secret, body)
        Assert.Contains("/help/viewgooglebarcode.aspx?secret=" & secret & "&UserID=TEST\google", body)
        browser.Post("SaveButton")
        ' The column holds bytes, so they are base-32 encoded again before comparing with the
        ' shown key.
        Assert.Equal(secret, Transcoder.Base32Encode(CType(site.UserColumn("TEST\google", "GoogleTFSecretKey"), Byte())))

        ' A fresh session makes the page load the key from the database instead of from the
        ' earlier postback.
        Dim reopened As New Browser(site)
        reopened.Open("TEST\google")
        Assert.Equal(secret, reopened.Fields()("HiddenGoogleSecretKey"))
        Assert.True(reopened.IsDisabled("GenerateGoogleKeyButton"))
        reopened.Click("ClearGoogleKeyButton")
        reopened.Post("SaveButton")
        ' After clearing and saving, the column is NULL, which reaches the test as DBNull.
        Assert.IsType(Of DBNull)(site.UserColumn("TEST\google", "GoogleTFSecretKey"))
    End Sub

    <Fact>
    Public Sub MobilePinIsGeneratedEmailedAndCleared()
        site.AddUser("TEST\mobile")
        browser.Open("TEST\mobile")
        browser.Click("GenerateMobilePinButton")
        Dim pin = CStr(site.UserColumn("TEST\mobile", "MobileAccessPin"))
        Assert.Matches("^[0-9]{4}$", pin)

        browser.Click("EmailMobilePinButton")
        Assert.Contains("Mobile Pin Number:</strong> " & pin, CStr(site.Scalar("SELECT Body FROM EmailQueue")))

        browser.Click("ClearMobilePinButton")
        Assert.Equal("", site.UserColumn("TEST\mobile", "MobileAccessPin"))
    End Sub

    <Fact>
    Public Sub OtpSecretIsGeneratedShownAsQRCodeHiddenAndClearedAndTheTypeSwitchesFields()
        site.AddUser("TEST\otp")
        browser.Open("TEST\otp")
        browser.Click("GenerateOTPSecretButton")
        Dim secret = browser.Fields()("OTPSecretKey")
        ' Thirty-two base-32 characters carry 160 bits.
        Assert.Matches("^[A-Z2-7]{32}$", secret)
        ' The expected SVG is built with fixed settings: ECC level M, UTF-8 forced, version 6 and
        ' module size 5. The page's markup must contain it exactly, so changing any of these
        ' settings breaks the match.
        Using generator As New QRCodeGenerator(), data = generator.CreateQrCode("otpauth://totp/Passwordstate-TEST-otp?secret=" & secret & "&period=30", QRCodeGenerator.ECCLevel.M, True, False, QRCodeGenerator.EciMode.Default, 6), code As New SvgQRCode(data)
            Assert.Contains(code.GetGraphic(5), browser.Html)
        End Using

        ' The first click hides the secret: the field renders as a password input and the SVG
        ' disappears. The second click brings the SVG back.
        browser.Click("ShowOTPSecretButton")
        Assert.Contains("type=""password""", browser.Tag("OTPSecretKey"))
        Assert.DoesNotContain("<svg", browser.Html)
        browser.Click("ShowOTPSecretButton")
        Assert.Contains("<svg", browser.Html)

        browser.Click("ClearOTPSecretButton")
        ' Attribute returns Nothing when there is no value attribute, so this passes only if the
        ' page renders an empty value.
        Assert.Equal("", browser.Fields()("OTPSecretKey"))

        ' A list posts back with itself as target and its new value. With OTPType 1, the time-step
        ' field becomes disabled and the counter field enabled.
        browser.Post("OTPType", "OTPType", "1")
        Assert.True(browser.IsDisabled("TOTPTimeStep"))
        Assert.False(browser.IsDisabled("HOTPUserCounter"))
    End Sub

    <Fact>
    Public Sub ColourThemeIsChosenAndPutBackToSystemWide()
        site.AddUser("TEST\colour")
        browser.Open("TEST\colour")
        ' The palette stays disabled until the theme choice is changed to MyOwn.
        Assert.True(browser.IsDisabled("BaseColorPalette"))
        browser.Post("ChooseColorTheme", "ChooseColorTheme", "MyOwn")
        browser.Post("BaseColorPalette", "BaseColorPalette", "Urban")
        Assert.Matches("name=""BasePalettePreview""[^>]*/> Urban", browser.Html)
        ' The two preview fields are overridden in the post, and their values are what lands in
        ' the colour columns.
        browser.Post("SaveButton", "BasePalettePreview", "#112233", "BackgroundPalettePreview", "#445566")
        Assert.Equal("#112233", site.UserColumn("TEST\colour", "BaseColor"))
        Assert.Equal("#445566", site.UserColumn("TEST\colour", "BackgroundColor"))

        Dim again As New Browser(site)
        again.Open("TEST\colour")
        Assert.Equal("MyOwn", again.Fields()("ChooseColorTheme"))
        again.Post("ChooseColorTheme", "ChooseColorTheme", "SystemWide")
        again.Post("SaveButton")
        ' Going back to SystemWide and saving stores an empty BaseColor.
        Assert.Equal("", site.UserColumn("TEST\colour", "BaseColor"))
    End Sub
End Class
