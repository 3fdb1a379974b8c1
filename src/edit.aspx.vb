Imports System.Globalization
Imports System.Web
Imports System.Web.UI
Imports Telerik.Web.UI
Imports System.Linq
Imports System.Web.UI.WebControls
Imports Passwordstate

Partial Class admin_users_edit
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Keeps the flag in session state so it survives postbacks. PopulateFields sets it from the
    ''' loaded UserID on first load, and Page_Load and SaveUserDetails read it afterwards. An unset
    ''' session entry compares as False.
    ''' </summary>
    Public Property NonADAccount As Boolean
        Get
            Return Session("NonADAccount") = True
        End Get
        Set(value As Boolean)
            Session("NonADAccount") = value
        End Set
    End Property

    ''' <summary>
    ''' All setup runs only on the first request, and postbacks rely on control state. The order
    ''' matters: the template, locale and site combos are filled before PopulateFields so that its
    ''' SelectedValue assignments find matching items. PopulateFields also sets NonADAccount before
    ''' the checks below read it.
    ''' </summary>
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        If Not Page.IsPostBack Then
            Common.QuerySessionStatus(Page.Request.Url.AbsolutePath)

            litHead.Text = Environment.NewLine + Common.ReturnCSSStyling

            If Not SecurityAdmin.QueryIfSecurityAdminRole("PS User Accounts") Then
                ' Passing True ends the response, so none of the code below runs for an account
                ' that lacks the role.
                Response.Redirect("/error/nonsecurityadmin.aspx", True)
            End If

            Populate_PasswordListTemplates_Combo()
            PopulateLocaleCombobox()
            QuerySites()

            PopulateFields()
            FirstName.Focus()

            ' Forms-based auth shows the password block and makes the password required. The
            ' NonADAccount check below then forces the same for non-AD accounts even when forms
            ' auth is off, so it must stay after this one.
            If HttpContext.Current.Session("FormsBasedAuthentication") = True Then
                AD_UI1.Visible = True
                Password_RequiredFieldValidator.Enabled = True
            Else
                AD_UI1.Visible = False
                Password_RequiredFieldValidator.Enabled = False
            End If

            If NonADAccount Then
                AD_UI1.Visible = True
                Password_RequiredFieldValidator.Enabled = True
            End If

            If Request.QueryString("SelectedTab") = "Email Notifications" Then
                ' The tab strip and the multipage get the same index so that the selected tab and
                ' the visible page match. Index 2 is the third tab.
                RadTabStrip1.SelectedIndex = 2
                RadMultiPage1.SelectedIndex = 2
            End If

            ' Some functionality must be hidden if using non-AD account
            If NonADAccount Or Session("ADAnonymousEnabled") = True Then
                ' Items are looked up by their display text, so these strings must match the item
                ' text as it stands at this point, after any relabelling done in PopulateFields.
                ' Only the system-wide option and the Manual AD options stay selectable.
                AuthenticationOption.Items.FindItemByText("Use the System Wide Authentication Settings").Enabled = True
                AuthenticationOption.Items.FindItemByText("Passthrough AD Authentication").Enabled = False
                AuthenticationOption.Items.FindItemByText("Google Authenticator").Enabled = False
                AuthenticationOption.Items.FindItemByText("RSA SecurID Authentication").Enabled = False
                AuthenticationOption.Items.FindItemByText("ScramblePad Authentication").Enabled = False
                AuthenticationOption.Items.FindItemByText("Email Temporary Pin Code").Enabled = False
                AuthenticationOption.Items.FindItemByText("AuthAnvil Authentication").Enabled = False
                AuthenticationOption.Items.FindItemByText("Duo Push Authentication").Enabled = False
                AuthenticationOption.Items.FindItemByText("SafeNet Authentication").Enabled = False
                AuthenticationOption.Items.FindItemByText("One-Time Password").Enabled = False
                AuthenticationOption.Items.FindItemByText("RADIUS Authentication").Enabled = False
                AuthenticationOption.Items.FindItemByText("Manual AD Authentication").Enabled = True
                AuthenticationOption.Items.FindItemByText("Manual AD and Google Authenticator").Enabled = True
                AuthenticationOption.Items.FindItemByText("Manual AD and RSA SecurID Authentication").Enabled = True
                AuthenticationOption.Items.FindItemByText("Manual AD and ScramblePad Authentication").Enabled = True
                AuthenticationOption.Items.FindItemByText("Manual AD and Email Temporary Pin Code").Enabled = True
                AuthenticationOption.Items.FindItemByText("Manual AD and AuthAnvil Authentication").Enabled = True
                AuthenticationOption.Items.FindItemByText("Manual AD and Duo Push Authentication").Enabled = True
                AuthenticationOption.Items.FindItemByText("Manual AD and SafeNet Authentication").Enabled = True
                AuthenticationOption.Items.FindItemByText("Manual AD and One-Time Password").Enabled = True
                AuthenticationOption.Items.FindItemByText("Manual AD and RADIUS Authentication").Enabled = True
                AuthenticationOption.Items.FindItemByText("Separate Password").Enabled = False
                AuthenticationOption.Items.FindItemByText("SAML2 Authentication").Enabled = False
            End If

            ' With no mail server in session, every email button is disabled and its client click
            ' is blocked. The separate-password button has its OnClientClick cleared instead of
            ' getting an onclick attribute.
            If HttpContext.Current.Session("MailServer") = "" Then
                EmailScramblePadPinButton.Enabled = False
                EmailScramblePadPinButton.Attributes("OnClick") = "return false;"
                EmailScramblePadPinButton.ToolTip = "No email server details have been specified on the screen Administration -> Passwordstate Administration -> System Settings"

                EmailGoogleKeyButton.Enabled = False
                EmailGoogleKeyButton.Attributes("OnClick") = "return false;"
                EmailGoogleKeyButton.ToolTip = "No email server details have been specified on the screen Administration -> Passwordstate Administration -> System Settings"

                EmailSeparatePasswordButton.Enabled = False
                EmailSeparatePasswordButton.OnClientClick = Nothing
                EmailSeparatePasswordButton.ToolTip = "No email server details have been specified on the screen Administration -> Passwordstate Administration -> System Settings"

                EmailMobilePinButton.Enabled = False
                EmailMobilePinButton.Attributes("OnClick") = "return false;"
                EmailMobilePinButton.ToolTip = "No email server details have been specified on the screen Administration -> Passwordstate Administration -> System Settings"
            End If

            ' On a passive node, saving is blocked on the client (no client script, disabled
            ' style) and on the server through Enabled = False. The pin generator is hidden
            ' because it writes straight to the database.
            If Session("PassiveNode") = True Then
                SaveButton.Enabled = False
                SaveButton.OnClientClick = Nothing
                SaveButton.CssClass = "stLink2_Disabled"
                GeneratePinButton.Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Appends each site row in query order, then inserts the fixed "Internal" entry with value "0"
    ''' at the top. PopulateFields later selects by the user's SiteID, so a SiteID of 0 selects
    ''' Internal.
    ''' </summary>
    Public Sub QuerySites()

        Dim siteLocations As DataTable
        siteLocations = SiteLocation.QuerySiteLocations(New String() {""})

        Dim insertCounter As Integer = 0
        Dim comboTextBoxItem As RadComboBoxItem
        For Each dr As DataRow In siteLocations.Rows
            comboTextBoxItem = New RadComboBoxItem()
            comboTextBoxItem.Text = dr("SiteLocation").ToString
            comboTextBoxItem.Value = dr("SiteID")
            Sites.Items.Insert(insertCounter, comboTextBoxItem)
            insertCounter += 1
        Next

        comboTextBoxItem = New RadComboBoxItem()
        comboTextBoxItem.Text = "Internal"
        comboTextBoxItem.Value = "0"
        Sites.Items.Insert(0, comboTextBoxItem)

        Sites.DataBind()

        siteLocations.Dispose()
    End Sub

    Protected Sub CancelButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CancelButton.Click
        ' Removes every session key that may hold credentials staged for this user, so none
        ' carries over to the next account edited, then leaves without saving. SaveUserDetails
        ' clears the same list after a save.
        Session.Remove("SeparatePassword")
        Session.Remove("ScramblePadPin")
        Session.Remove("GoogleTFSecretKey")
        Session.Remove("User_ScramblePadPin")
        Session.Remove("User_MobileAccessPin")
        Session.Remove("User_SeparatePassword")
        Session.Remove("APIKey")
        Session.Remove("RemoteSessionAPIKey")
        Session.Remove("OTPSecretKey")
        Response.Redirect("default.aspx")
    End Sub

    Public Sub PopulateLocaleCombobox()

        Dim insertCounter As Integer = 0
        ' Each culture becomes an item whose text pairs its display name with its short date
        ' pattern and whose value is the culture name. For example, the text "English (United
        ' States) - M/d/yyyy" has the value "en-US".
        Dim cultures As CultureInfo() = CultureInfo.GetCultures(CultureTypes.SpecificCultures Or CultureTypes.InstalledWin32Cultures)
        Dim comboTextBoxItem As RadComboBoxItem
        For Each ci As CultureInfo In cultures
            comboTextBoxItem = New RadComboBoxItem()
            comboTextBoxItem.Text = ci.DisplayName + " - " + ci.DateTimeFormat.ShortDatePattern
            comboTextBoxItem.Value = ci.Name
            LocaleComboBox.Items.Insert(insertCounter, comboTextBoxItem)
            insertCounter += 1
        Next
        ' Sorting happens before the two fixed items are inserted, so the system-wide choice and
        ' the separator stay at indexes 0 and 1.
        LocaleComboBox.Items.Sort()

        Dim systemWideItem As New RadComboBoxItem()
        systemWideItem.Text = "Use System Wide Locale Setting"
        ' An empty value stands for the system-wide setting. PopulateFields changes the selection
        ' only when the user's CultureInfo column is non-empty, so otherwise this first item stays
        ' selected.
        systemWideItem.Value = ""
        LocaleComboBox.Items.Insert(0, systemWideItem)

        Dim separatorItem As New RadComboBoxItem()
        separatorItem.Text = ""
        separatorItem.IsSeparator = True
        separatorItem.BackColor = Drawing.Color.FromArgb(134, 146, 158)
        LocaleComboBox.Items.Insert(1, separatorItem)
    End Sub

    ''' <summary>
    ''' Loads the edited user's row, found by the lowercased ForUserID session value, into every
    ''' tab. It then applies the Google key state, then the account policy overrides, and finally
    ''' the global mobile access switch. Because the policy settings are applied after the user's
    ''' own values, they can replace or lock them.
    ''' </summary>
    Public Sub PopulateFields()

        Dim dt As DataTable = Passwordstate.User.QueryUser(New String() {LCase(Session("ForUserID"))})

        If dt.Rows.Count = 0 Then
            ' Records the page path and method name in session for the error page before
            ' redirecting there.
            HttpContext.Current.Session("FunctionCall") = "Page = " + Page.Request.Url.AbsolutePath + ", Method = " + System.Reflection.MethodInfo.GetCurrentMethod.Name
            Response.Redirect("/error/recordnotfound.aspx", False)
        Else
            Authenticate.QueryUsersPasswordsKeys(Session("ForUserID"))

            For Each dr As DataRow In dt.Rows

                ' Populate general tab first
                UserLabel.Text = HttpUtility.HtmlEncode(dr("FirstName").ToString + " " + dr("Surname").ToString + " (" & dr("UserID").ToString + ")")
                UserID.Text = dr("UserID").ToString
                Sites.SelectedValue = dr("SiteID").ToString

                ' Outside forms-based auth, an account counts as non-AD when its UserID has no
                ' backslash: "jsmith" sets True and "DOMAIN\jsmith" sets False. Under forms-based
                ' auth the flag is always False.
                If HttpContext.Current.Session("FormsBasedAuthentication") = False Then
                    If UserID.Text.Contains("\") = False Then
                        NonADAccount = True
                    Else
                        NonADAccount = False
                    End If
                Else
                    NonADAccount = False
                End If

                FirstName.Text = dr("FirstName").ToString
                Surname.Text = dr("Surname").ToString
                EmailAddress.Text = dr("EmailAddress").ToString
                Department.Text = dr("Department").ToString
                Office.Text = dr("Office").ToString

                If Not SecurityAdmin.QueryIfSecurityAdmin(dr("UserID")) Then
                    RoleImage.ImageUrl = "~/images/black-user-accounts-16.png"
                    RoleLabel.Text = "Standard Account"
                Else
                    RoleImage.ImageUrl = "~/images/black-security-admins-16.png"
                    RoleLabel.Text = "Security Administrator"
                End If

                ' The Enabled column is compared with the string "True", so the status follows the
                ' column's text form.
                If dr("Enabled") = "True" Then
                    StatusImage.ImageUrl = "/images/yes.png"
                    StatusLabel.Text = "Enabled"
                Else
                    StatusImage.ImageUrl = "/images/no.png"
                    StatusLabel.Text = "Disabled"
                End If

                ' Account Details Tab
                PasswordVisibilityRadio.SelectedValue = dr("PasswordVisibility")
                AutoGeneratePasswordsRadio.SelectedValue = dr("AutoGeneratePasswords")
                EnableSearchStickiness.SelectedValue = dr("EnableSearchStickiness")
                SortPasswordListGrids.SelectedValue = dr("SortPasswordListGrids").ToString
                SortHomeFolderGrids.SelectedValue = dr("SortHomeFolderGrids").ToString

                ' When the column is empty, the toolbar radio keeps its markup default.
                If Not dr("ShowActionsToolbar").ToString = "" Then
                    ShowActionsToolbar.SelectedValue = dr("ShowActionsToolbar")
                End If

                ' A stored "0" leaves each template combo on its default item instead of selecting
                ' by value.
                If dr("DefaultPasswordListTemplate") <> "0" Then
                    DefaultPasswordListTemplate.SelectedValue = dr("DefaultPasswordListTemplate")
                End If
                If dr("DefaultPasswordListTemplatePermissions") <> "0" Then
                    DefaultPasswordListTemplatePermissions.SelectedValue = dr("DefaultPasswordListTemplatePermissions")
                End If

                ' The creation date uses the viewer's own culture when one is set, and the system
                ' culture otherwise. The two patterns are spliced into a format item; for en-GB
                ' the format becomes "{0:dd/MM/yyyy HH:mm}".
                If Session("UserCultureInfo").ToString <> "" Then
                    Dim dtfi As System.Globalization.DateTimeFormatInfo = New CultureInfo(Session("UserCultureInfo").ToString, False).DateTimeFormat
                    CreatedLabel.Text = String.Format("{0:" + dtfi.ShortDatePattern + " " + dtfi.ShortTimePattern + "}", CType(dr("DateCreated"), DateTime))
                Else
                    Dim dtfi As System.Globalization.DateTimeFormatInfo = New CultureInfo(Session("CultureInfo").ToString, False).DateTimeFormat
                    CreatedLabel.Text = String.Format("{0:" + dtfi.ShortDatePattern + " " + dtfi.ShortTimePattern + "}", CType(dr("DateCreated"), DateTime))
                End If

                If dr("CultureInfo").ToString <> "" Then
                    LocaleComboBox.SelectedValue = dr("CultureInfo")
                End If

                ' Two empty colors mean the system-wide theme, with the pickers disabled.
                ' Otherwise the stored HTML colors, such as "#1f4e79", load into the previews and
                ' "MyOwn" is chosen. SaveUserDetails writes two empty strings for the system-wide
                ' case, so the round trip stays consistent.
                If dr("BaseColor").ToString = "" And dr("BackgroundColor").ToString = "" Then
                    BaseColorPalette.Enabled = False
                    BasePalettePreview.Enabled = False

                    BackgroundColorPalette.Enabled = False
                    BackgroundPalettePreview.Enabled = False

                    ChooseColorTheme.SelectedValue = "SystemWide"
                Else
                    BasePalettePreview.SelectedColor = System.Drawing.ColorTranslator.FromHtml(dr("BaseColor").ToString)
                    BackgroundPalettePreview.SelectedColor = System.Drawing.ColorTranslator.FromHtml(dr("BackgroundColor").ToString)
                    ChooseColorTheme.SelectedValue = "MyOwn"
                End If

                AuthenticationOption.SelectedValue = dr("AuthenticationOption")

                ' General Authentication Options
                SecurIDUserID.Text = dr("SecurIDUserID").ToString
                AuthAnvilUsername.Text = dr("AuthAnvilUsername").ToString
                TempPinCodeEmailAddress.Text = dr("TempPinCodeEmailAddress")
                DuoUsername.Text = dr("DuoUserName").ToString
                SafeNetUserName.Text = dr("SafeNetUserName").ToString
                ' The real secret is kept in session for emailing and saving, while the box gets
                ' only asterisks of the same length. The value goes through the attribute because
                ' a password-mode TextBox does not render its Text.
                Session("User_SeparatePassword") = dr("SeparatePassword").ToString
                SeparatePassword.Attributes.Add("value", MaskPassword(dr("SeparatePassword").ToString))

                ' Authentication Options - custom settings
                ScramblePadMinPinLength.Text = "(Minimum length is : " & Session("ScramblePadMinPinLength") & ")"
                Session("User_ScramblePadPin") = dr("ScramblePadPin").ToString
                ' A stored pin disables Generate. With no pin, Clear and Email are disabled
                ' because there is nothing to clear or send.
                If dr("ScramblePadPin").ToString <> "" Then
                    GeneratePinButton.Enabled = False
                    ScramblePadPin.Attributes.Add("value", MaskPassword(dr("ScramblePadPin").ToString))
                Else
                    ClearPinButton.Enabled = False
                    EmailScramblePadPinButton.Enabled = False
                End If

                ' OTP Authentication stuff
                OTPType.SelectedValue = dr("OTPType").ToString
                TOTPTimeStep.Text = dr("TOTPTimeStep").ToString
                TOTPClockDrift.Text = dr("TOTPClockDrift").ToString
                HOTPUserCounter.Text = dr("HOTPUserCounter").ToString
                HOTPOTPDigits.Text = dr("HOTPOTPDigits").ToString

                OTPBarcode.Visible = False
                ' The empty Then branch shows nothing when there is no OTP secret in session.
                ' Otherwise the secret fills the password-mode box through its value attribute,
                ' and a QR code URI is built for the selected OTP type.
                If Session("OTPSecretKey") = "" Then
                Else

                    OTPSecretKey.Attributes.Add("value", Session("OTPSecretKey").ToString)
                    OTPSecretKey.TextMode = TextBoxMode.Password

                    Dim utf8Name As String = "Passwordstate-" & Session("ForUserID")
                    ' Backslashes in the user ID become hyphens, so "DOMAIN\jsmith" gives a label
                    ' ending in "-DOMAIN-jsmith".
                    utf8Name = utf8Name.Replace("\", "-")
                    Dim barCodeText As String = ""
                    Select Case OTPType.SelectedValue
                        Case Is = "0"
                            barCodeText = String.Format("otpauth://totp/{0}?secret={1}&period={2}", utf8Name, Session("OTPSecretKey").ToString, dr("TOTPTimeStep").ToString)
                        Case Is = "1"
                            barCodeText = String.Format("otpauth://hotp/{0}?secret={1}&counter={2}", utf8Name, Session("OTPSecretKey").ToString, dr("HOTPUserCounter").ToString)
                        Case Is = "2"
                            barCodeText = String.Format("otpauth://totp/{0}?secret={1}", utf8Name, Session("OTPSecretKey").ToString)
                    End Select
                    OTPBarcode.Text = barCodeText

                    ' These QR settings match the ones in GenerateOTPSecretButton_Click and
                    ' GenerateGoogleKeyButton_Click. Version 6 fixes the symbol version.
                    OTPBarcode.QRCodeSettings.ErrorCorrectionLevel = Telerik.Web.UI.Barcode.Modes.ErrorCorrectionLevel.M
                    OTPBarcode.QRCodeSettings.Mode = Telerik.Web.UI.Barcode.Modes.CodeMode.Byte
                    OTPBarcode.QRCodeSettings.Version = 6
                    OTPBarcode.OutputType = BarcodeOutputType.SVG_VML
                    OTPBarcode.QRCodeSettings.DotSize = 5
                End If

                ' The time-based types ("0" and "2") enable the time step and drift fields and
                ' lock the HOTP fields; type "1" does the reverse. OTPType_SelectedIndexChanged
                ' repeats this rule for postbacks, so the two must change together.
                If OTPType.SelectedValue = "0" Or OTPType.SelectedValue = "2" Then
                    TOTPTimeStep.Enabled = True
                    TOTPClockDrift.Enabled = True
                    HOTPUserCounter.Enabled = False
                    HOTPOTPDigits.Enabled = False
                Else
                    TOTPTimeStep.Enabled = False
                    TOTPClockDrift.Enabled = False
                    HOTPUserCounter.Enabled = True
                    HOTPOTPDigits.Enabled = True
                End If

                ' Type "2" leaves the period out of its URI, so the time step box shows the fixed
                ' value 30.
                If OTPType.SelectedValue = "2" Then
                    TOTPTimeStep.Text = "30"
                End If

                RADIUSUserName.Text = dr("RADIUSUserName").ToString

                ' Mobile Access Options
                MobileHomePage.SelectedValue = dr("MobileHomePage")
                MobileMaxRecords.Text = dr("MobileMaxRecords")
                MobileAccessPinCodeLength.Text = "(Minimum length is : " & Session("MobileAccessPinCodeLength") & ")"

                ' Custom Mobile Access Pin
                If dr("MobileAccessPin").ToString <> "" Then
                    GenerateMobilePinButton.Enabled = False
                    Session("User_MobileAccessPin") = dr("MobileAccessPin").ToString
                    MobileAccessPin.Attributes.Add("value", MaskPassword(dr("MobileAccessPin").ToString))
                Else
                    ClearMobilePinButton.Enabled = False
                    EmailMobilePinButton.Enabled = False
                End If

                ' Custom username and password
                If Session("MobileAuthenticationOption") <> "0" Then
                    MobileAccessPin.Enabled = False
                    EmailMobilePinButton.Enabled = False
                    GenerateMobilePinButton.Enabled = False
                    ClearMobilePinButton.Enabled = False
                    MobilePinNumberAlert.Visible = True
                End If

                ' Under forms-based auth, the AD options are relabelled as forms variants and the
                ' Manual AD options are hidden. The relabelling changes item text in place, so any
                ' later lookup by text must use the new wording.
                If HttpContext.Current.Session("FormsBasedAuthentication") = True Then
                    AuthenticationOption.Items.FindItemByText("Passthrough AD Authentication").Text = "Only Forms Based Authentication"
                    AuthenticationOption.Items.FindItemByText("Google Authenticator").Text = "Forms and Google Authenticator"
                    AuthenticationOption.Items.FindItemByText("RSA SecurID Authentication").Text = "Forms and RSA SecurID Authentication"
                    AuthenticationOption.Items.FindItemByText("ScramblePad Authentication").Text = "Forms and ScramblePad Authentication"
                    AuthenticationOption.Items.FindItemByText("Email Temporary Pin Code").Text = "Forms and Email Temporary Pin Code"
                    AuthenticationOption.Items.FindItemByText("AuthAnvil Authentication").Text = "Forms and AuthAnvil Authentication"
                    AuthenticationOption.Items.FindItemByText("Duo Push Authentication").Text = "Forms and Duo Push Authentication"
                    AuthenticationOption.Items.FindItemByText("SafeNet Authentication").Text = "Forms and SafeNet Authentication"
                    AuthenticationOption.Items.FindItemByText("One-Time Password").Text = "Forms and One-Time Password"
                    AuthenticationOption.Items.FindItemByText("RADIUS Authentication").Text = "Forms and RADIUS Authentication"
                    AuthenticationOption.Items.FindItemByText("Manual AD Authentication").Visible = False
                    AuthenticationOption.Items.FindItemByText("Manual AD and Google Authenticator").Visible = False
                    AuthenticationOption.Items.FindItemByText("Manual AD and RSA SecurID Authentication").Visible = False
                    AuthenticationOption.Items.FindItemByText("Manual AD and ScramblePad Authentication").Visible = False
                    AuthenticationOption.Items.FindItemByText("Manual AD and Email Temporary Pin Code").Visible = False
                    AuthenticationOption.Items.FindItemByText("Manual AD and AuthAnvil Authentication").Visible = False
                    AuthenticationOption.Items.FindItemByText("Manual AD and Duo Push Authentication").Visible = False
                    AuthenticationOption.Items.FindItemByText("Manual AD and SafeNet Authentication").Visible = False
                    AuthenticationOption.Items.FindItemByText("Manual AD and One-Time Password").Visible = False
                    AuthenticationOption.Items.FindItemByText("Manual AD and RADIUS Authentication").Visible = False
                    AuthenticationOption.Items.FindItemByText("Separate Password").Visible = False
                    AuthenticationOption.Items.FindItemByText("SAML2 Authentication").Enabled = False

                    ' The real password goes to session and the box gets a mask of equal length.
                    ' SaveUserDetails compares the posted text with that mask to tell an untouched
                    ' field from a new password. The non-AD branch below does the same.
                    Session("User_Password") = dr("Password").ToString
                    Password.Attributes.Add("value", MaskPassword(dr("Password").ToString))
                    Password.TextMode = TextBoxMode.Password
                    Password.Text = dr("Password")
                Else
                    If NonADAccount = True Then
                        Session("User_Password") = dr("Password").ToString
                        Password.Attributes.Add("value", MaskPassword(dr("Password").ToString))
                        Password.TextMode = TextBoxMode.Password
                        Password.Text = dr("Password")
                    End If
                End If

            Next
        End If
        dt.Dispose()

        ' With no Google key in session, the email, clear and barcode controls are turned off.
        ' Otherwise the key is Base32-encoded into a TOTP URI, and the secret is cut back out of
        ' that URI to fill the masked display.
        If Session("GoogleTFSecretKey") Is Nothing OrElse IsDBNull(Session("GoogleTFSecretKey")) Then
            EmailGoogleKeyButton.Enabled = False
            ClearGoogleKeyButton.Enabled = False
            RadBarcode1.Visible = False
        Else
            ' Google Auth Stuff
            HiddenGoogleSecretKey.Text = TwoFactor.Transcoder.Base32Encode(Session("GoogleTFSecretKey"))

            Dim utf8Name As String = "Passwordstate-" & Session("ForUserID")
            utf8Name = utf8Name.Replace("\", "-")

            Dim barCodeText As String = String.Format("otpauth://totp/{0}?secret={1}", utf8Name, HiddenGoogleSecretKey.Text)
            RadBarcode1.Text = barCodeText

            Dim secretStartPos As Integer = RadBarcode1.Text.IndexOf("?")
            Dim secretKeyValue As String = RadBarcode1.Text.Substring(secretStartPos + 8, RadBarcode1.Text.Length - secretStartPos - 8)
            SecretKey.Text = MaskPassword(secretKeyValue)
            HiddenGoogleSecretKey.Text = secretKeyValue

            ' A key already exists, so Generate stays disabled until Clear removes it.
            RadBarcode1.Visible = False
            GenerateGoogleKeyButton.Enabled = False
        End If

        ' Now dealing with any warning settings
        Dim policyAlertShown As Boolean = False

        Dim dtWarningAlert As DataTable = Authenticate.QueryUserAccountPolicySettings(Session("ForUserID"))

        ' Each non-empty policy column forces its value into the control, disables the control and
        ' shows that field's alert. For the two sort settings, only the control is locked and the
        ' alert shown; the value loaded from the user row stays selected.
        For Each dr As DataRow In dtWarningAlert.Rows

            If dr("PasswordVisibility").ToString <> "" Then
                PasswordVisibilityRadio.SelectedValue = dr("PasswordVisibility")
                PasswordVisibilityRadio.Enabled = False
                PasswordVisibilityAlert.Visible = True
                policyAlertShown = True
            End If

            If dr("AutoGeneratePasswords").ToString <> "" Then
                AutoGeneratePasswordsRadio.SelectedValue = dr("AutoGeneratePasswords")
                AutoGeneratePasswordsRadio.Enabled = False
                AutoGeneratePasswordAlert.Visible = True
                policyAlertShown = True
            End If

            If dr("EnableSearchStickiness").ToString <> "" Then
                EnableSearchStickiness.SelectedValue = dr("EnableSearchStickiness")
                EnableSearchStickiness.Enabled = False
                EnableSearchStickinessAlert.Visible = True
                policyAlertShown = True
            End If

            If dr("ShowActionsToolbar").ToString <> "" Then
                ShowActionsToolbar.SelectedValue = dr("ShowActionsToolbar")
                ShowActionsToolbar.Enabled = False
                ShowActionsToolbarAlert.Visible = True
                policyAlertShown = True
            End If
            If dr("CultureInfo").ToString <> "" Then
                LocaleComboBox.SelectedValue = dr("CultureInfo")
                LocaleComboBox.Enabled = False
                LocaleAlert.Visible = True
                policyAlertShown = True
            End If
            If dr("AuthenticationOption").ToString <> "" Then
                AuthenticationOption.SelectedValue = dr("AuthenticationOption")
                AuthenticationOption.Enabled = False
                AuthenticationOptionAlert.Visible = True
                policyAlertShown = True
            End If

            ' Base and background colors are overridden separately, each with its own alert, so a
            ' policy can fix one and leave the other editable.
            If dr("BaseColor").ToString <> "" Then
                BasePalettePreview.SelectedColor = System.Drawing.ColorTranslator.FromHtml(dr("BaseColor").ToString)
                BasePalettePreview.Enabled = False
                BaseColorPalette.Enabled = False
                ColorThemeAlert1.Visible = True
                policyAlertShown = True
            End If
            If dr("BackgroundColor").ToString <> "" Then
                BackgroundPalettePreview.SelectedColor = System.Drawing.ColorTranslator.FromHtml(dr("BackgroundColor").ToString)
                BackgroundPalettePreview.Enabled = False
                BackgroundColorPalette.Enabled = False
                ColorThemeAlert2.Visible = True
                policyAlertShown = True
            End If
            If dr("SortPasswordListGrids").ToString <> "" Then
                SortPasswordListGrids.Enabled = False
                SortPasswordListGridsAlert.Visible = True
                policyAlertShown = True
            End If
            If dr("SortHomeFolderGrids").ToString <> "" Then
                SortHomeFolderGrids.Enabled = False
                SortHomeFolderGridsAlert.Visible = True
                policyAlertShown = True
            End If

            If dr("MobileHomePage").ToString <> "" Then
                MobileHomePage.SelectedValue = dr("MobileHomePage").ToString
                MobileHomePage.Enabled = False
                MobileHomePageAlert.Visible = True
                policyAlertShown = True
            End If
            If dr("MobileMaxRecords").ToString <> "" Then
                MobileMaxRecords.Text = dr("MobileMaxRecords").ToString
                MobileMaxRecords.Enabled = False
                MobileMaxRecordsAlert.Visible = True
                policyAlertShown = True
            End If

            If dr("DefaultPasswordListTemplate").ToString <> "" Then
                DefaultPasswordListTemplateAlert.Visible = True
                policyAlertShown = True
                DefaultPasswordListTemplate.SelectedValue = dr("DefaultPasswordListTemplate").ToString
                DefaultPasswordListTemplate.Enabled = False
            End If
            If dr("DefaultPasswordListTemplatePermissions").ToString <> "" Then
                DefaultPasswordListTemplatePermissionsAlert.Visible = True
                policyAlertShown = True
                DefaultPasswordListTemplatePermissions.SelectedValue = dr("DefaultPasswordListTemplatePermissions").ToString
                DefaultPasswordListTemplatePermissions.Enabled = False
            End If
        Next

        ' When mobile access is switched off globally, the panels swap and every mobile control
        ' and pin button is disabled. This runs after the per-user and policy settings above and
        ' does not depend on them.
        If Session("MobileAccessEnabled") = "False" Then
            MobileAccessEnabledDIV.Visible = False
            MobileAccessDisabledDIV.Visible = True
            MobileHomePage.Enabled = False
            MobileMaxRecords.Enabled = False
            MobileAccessPin.Enabled = False
            GenerateMobilePinButton.Enabled = False
            EmailMobilePinButton.Enabled = False
            ClearMobilePinButton.Enabled = False
            GenerateMobilePinButton.ToolTip = "Disabled by your Passwordstate Security Administrator(s)"
            ClearMobilePinButton.ToolTip = "Disabled by your Passwordstate Security Administrator(s)"
            EmailMobilePinButton.ToolTip = "Disabled by your Passwordstate Security Administrator(s)"
        End If

        If policyAlertShown Then
            UserAccountPolicyLabel.Visible = True
        End If

        ' Clears the MobileAccessPin session key. The pin staged for this user is held under
        ' User_MobileAccessPin and stays in place.
        Session("MobileAccessPin") = Nothing
        dtWarningAlert = Nothing
    End Sub


    ''' <summary>
    ''' Toggles between masked and plain display. The value attribute is added again in both
    ''' branches because a password-mode TextBox does not write its Text back out after a postback.
    ''' The QR code is visible only while the secret is shown.
    ''' </summary>
    Private Sub ShowOTPSecretButton_Click(sender As Object, e As EventArgs) Handles ShowOTPSecretButton.Click
        If OTPSecretKey.TextMode = TextBoxMode.SingleLine Then
            OTPSecretKey.TextMode = TextBoxMode.Password
            OTPSecretKey.Attributes.Add("value", OTPSecretKey.Text)
            ShowOTPSecretButton.Text = "Show"
            OTPBarcode.Visible = False
        Else
            OTPSecretKey.TextMode = TextBoxMode.SingleLine
            OTPSecretKey.Attributes.Add("value", OTPSecretKey.Text)
            ShowOTPSecretButton.Text = "Hide"
            OTPBarcode.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Generates a new secret (16 characters for type "2" and 32 otherwise) and shows it in plain
    ''' text with its QR code. The URI is built from the current form fields, not the stored row.
    ''' Nothing is saved until SaveButton passes OTPSecretKey.Text to the update call.
    ''' </summary>
    Private Sub GenerateOTPSecretButton_Click(sender As Object, e As EventArgs) Handles GenerateOTPSecretButton.Click
        OTPSecretKey.TextMode = TextBoxMode.SingleLine
        ShowOTPSecretButton.Text = "Hide"

        Dim randomKey As String = ""
        If OTPType.SelectedValue = "2" Then
            randomKey = RandomPassword.Generate(True, False, 16, 16, False, True, True, False, False, False, "", False, "", 1, 8, "P", "D", 0, "0189", False, "")
        Else
            randomKey = RandomPassword.Generate(True, False, 32, 32, False, True, True, False, False, False, "", False, "", 1, 8, "P", "D", 0, "0189", False, "")
        End If
        OTPSecretKey.Text = randomKey
        OTPSecretKey.Attributes.Add("value", randomKey)

        Dim utf8Name As String = "Passwordstate-" & Session("ForUserID")
        utf8Name = utf8Name.Replace("\", "-")
        Dim barCodeText As String = ""
        Select Case OTPType.SelectedValue
            Case Is = "0"
                barCodeText = String.Format("otpauth://totp/{0}?secret={1}&period={2}", utf8Name, OTPSecretKey.Text, TOTPTimeStep.Text)
            Case Is = "1"
                barCodeText = String.Format("otpauth://hotp/{0}?secret={1}&counter={2}", utf8Name, OTPSecretKey.Text, HOTPUserCounter.Text)
            Case Is = "2"
                barCodeText = String.Format("otpauth://totp/{0}?secret={1}", utf8Name, OTPSecretKey.Text)
        End Select
        OTPBarcode.Text = barCodeText

        OTPBarcode.QRCodeSettings.ErrorCorrectionLevel = Telerik.Web.UI.Barcode.Modes.ErrorCorrectionLevel.M
        OTPBarcode.QRCodeSettings.Mode = Telerik.Web.UI.Barcode.Modes.CodeMode.Byte
        OTPBarcode.QRCodeSettings.Version = 6
        OTPBarcode.OutputType = BarcodeOutputType.SVG_VML
        OTPBarcode.QRCodeSettings.DotSize = 5
        OTPBarcode.Visible = True
    End Sub
    ''' <summary>
    ''' Returns one asterisk per character: "abc12" gives "*****". An empty string gives an empty
    ''' string, since a loop from 1 to 0 runs zero times. A mask carries only the length of the
    ''' secret.
    ''' </summary>
    Protected Function MaskPassword(strPassword As String) As String
        Dim PassLength As Int32 = strPassword.Length
        Dim i As Int32 = 0
        Dim MaskedPassword As String = ""

        For i = 1 To PassLength
            MaskedPassword = MaskedPassword & "*"
        Next

        Return MaskedPassword
    End Function

    ''' <summary>
    ''' Blocks the save with an alert when a non-empty OTP secret passes Common.IsHex, because the
    ''' secret must be Base32. Otherwise SaveUserDetails runs, with its own validation.
    ''' </summary>
    Protected Sub SaveButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SaveButton.Click
        If Not OTPSecretKey.Text = "" And Common.IsHex(OTPSecretKey.Text) Then
            RadAjaxManager1.Alert("The One-Time Password Secret Key appears to be specified in hexidecimal notation, whereas it must be specified as a Base32 string. Please check this on the 'Authentication Options' tab before proceeding.")
        Else
            SaveUserDetails()
        End If
    End Sub

    ''' <summary>
    ''' Generates a pin with ScramblePadMinPinLength passed as both size arguments and writes it to
    ''' the database at once, unlike the fields that wait for Save. The session copy feeds the email
    ''' button and ValidateScrambleDetails.
    ''' </summary>
    Protected Sub GeneratePinButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GeneratePinButton.Click
        Dim passGen As String = ""
        passGen = RandomPassword.Generate(True, False, Session("ScramblePadMinPinLength"), Session("ScramblePadMinPinLength"), False, False, True, False, False, False, "", False, "", 0, 0, "P", "D", 0, "", False, "")
        Session("User_ScramblePadPin") = passGen
        ScramblePadPin.Attributes.Add("value", MaskPassword(Session("User_ScramblePadPin")))

        ClearPinButton.Enabled = True
        EmailScramblePadPinButton.Enabled = True
        GeneratePinButton.Enabled = False

        Authenticate.UpdateScramblePadPin(Session("User_ScramblePadPin"), LCase(Session("ForUserID")))

        ' The popup runs through a startup script registered with ScriptManager, which also works
        ' for partial postbacks.
        Dim sbMessage As String = "displayPopupMessage('ScramblePad Pin Number Generated and Saved.');"
        ScriptManager.RegisterStartupScript(Me, Page.GetType(), "ShowMessage", sbMessage, True)
    End Sub
    ''' <summary>
    ''' Generates a new separate password and saves it at once, together with the currently selected
    ''' authentication option. Cancel does not undo this.
    ''' </summary>
    Protected Sub GenerateSeparatePasswordButton_Click(ByVal sender As Object, ByVal e As System.Web.UI.ImageClickEventArgs) Handles GenerateSeparatePasswordButton.Click
        Dim passGen As String = ""
        passGen = RandomPassword.Generate(True, False, "8", "12", True, True, True, True, False, False, "", False, "", 0, 0, "P", "D", 0, "", False, "")
        Session("User_SeparatePassword") = passGen
        SeparatePassword.Attributes.Add("value", MaskPassword(Session("User_SeparatePassword")))

        Authenticate.UpdateSeparatePassword(Session("User_SeparatePassword"), LCase(Session("ForUserID")), AuthenticationOption.SelectedValue)

        Dim sbMessage As String = "displayPopupMessage('Password Generated and Saved.');"
        ScriptManager.RegisterStartupScript(Me, Page.GetType(), "ShowMessage", sbMessage, True)
    End Sub

    ''' <summary>
    ''' Colors are sent only for the "MyOwn" theme; otherwise two empty strings go out, which
    ''' PopulateFields reads back as the system-wide theme. Nothing is written when
    ''' ValidateScrambleDetails fails, and the page stays open with its alert.
    ''' </summary>
    Public Sub SaveUserDetails()

        Dim baseColor As String = ""
        Dim backgroundcolor As String = ""
        If ChooseColorTheme.SelectedValue = "MyOwn" Then
            baseColor = System.Drawing.ColorTranslator.ToHtml(BasePalettePreview.SelectedColor)
            backgroundcolor = System.Drawing.ColorTranslator.ToHtml(BackgroundPalettePreview.SelectedColor)
        End If


        If ValidateScrambleDetails() Then

            ' Now update the database record
            If HttpContext.Current.Session("FormsBasedAuthentication") = True Or NonADAccount Then
                ' Forms-based and non-AD accounts go through UpdateUserAccountForms, which carries
                ' the login password and ResetPasswordFirstLogon. AD accounts go through
                ' UpdateUserAccount, which carries the staged separate password instead. If the
                ' password box still equals the mask of the stored password (for example "******"
                ' against "abc123"), the stored value is sent unchanged. Each radio boolean comes
                ' from whether that radio's first item is selected.
                Passwordstate.User.UpdateUserAccountForms(LCase(Session("ForUserID")), FirstName.Text, Surname.Text, EmailAddress.Text, If(Password.Text = MaskPassword(Session("User_Password")), Session("User_Password"), Password.Text), LocaleComboBox.SelectedValue, PasswordVisibilityRadio.Items(0).Selected, AutoGeneratePasswordsRadio.Items(0).Selected, ShowActionsToolbar.SelectedValue, DefaultPasswordListTemplate.SelectedValue, EnableSearchStickiness.SelectedValue, AuthenticationOption.SelectedValue, Session("GoogleTFSecretKey"), MobileHomePage.SelectedValue, MobileMaxRecords.Text, SecurIDUserID.Text, SortPasswordListGrids.SelectedValue, SortHomeFolderGrids.SelectedValue, DefaultPasswordListTemplatePermissions.SelectedValue, TempPinCodeEmailAddress.Text, AuthAnvilUsername.Text, baseColor, backgroundcolor, Department.Text, Office.Text, DuoUsername.Text, SafeNetUserName.Text, ResetPasswordFirstLogon.SelectedValue, OTPType.SelectedValue, TOTPTimeStep.Text, TOTPClockDrift.Text, HOTPUserCounter.Text, HOTPOTPDigits.Text, OTPSecretKey.Text, RADIUSUserName.Text, Sites.SelectedValue)
            Else
                Passwordstate.User.UpdateUserAccount(LCase(Session("ForUserID")), FirstName.Text, Surname.Text, EmailAddress.Text, LocaleComboBox.SelectedValue, PasswordVisibilityRadio.Items(0).Selected, AutoGeneratePasswordsRadio.Items(0).Selected, ShowActionsToolbar.SelectedValue, DefaultPasswordListTemplate.SelectedValue, EnableSearchStickiness.SelectedValue, AuthenticationOption.SelectedValue, Session("User_SeparatePassword"), Session("GoogleTFSecretKey"), MobileHomePage.SelectedValue, MobileMaxRecords.Text, SecurIDUserID.Text, SortPasswordListGrids.SelectedValue, SortHomeFolderGrids.SelectedValue, DefaultPasswordListTemplatePermissions.SelectedValue, TempPinCodeEmailAddress.Text, AuthAnvilUsername.Text, baseColor, backgroundcolor, Department.Text, Office.Text, DuoUsername.Text, SafeNetUserName.Text, OTPType.SelectedValue, TOTPTimeStep.Text, TOTPClockDrift.Text, HOTPUserCounter.Text, HOTPOTPDigits.Text, OTPSecretKey.Text, RADIUSUserName.Text, Sites.SelectedValue)
            End If

            ' After the update, the same session keys as in Cancel are cleared before redirecting.
            Session.Remove("SeparatePassword")
            Session.Remove("ScramblePadPin")
            Session.Remove("GoogleTFSecretKey")
            Session.Remove("User_ScramblePadPin")
            Session.Remove("User_MobileAccessPin")
            Session.Remove("User_SeparatePassword")
            Session.Remove("APIKey")
            Session.Remove("RemoteSessionAPIKey")
            Session.Remove("OTPSecretKey")
            Response.Redirect("default.aspx")
        End If
    End Sub

    ''' <summary>
    ''' Each template row yields a separate item for each of the two combos, so each list holds its
    ''' own instances. Insertion starts at index 2, so each combo must already contain at least two
    ''' items. SortItems then orders each whole list.
    ''' </summary>
    Public Sub Populate_PasswordListTemplates_Combo()

        Dim dtPasswordListTemplates As DataTable = PasswordListTemplate.QueryAllPasswordListTemplates(New String() {""})

        Dim comboTextBoxItem As RadComboBoxItem
        Dim secondComboTextBoxItem As RadComboBoxItem


        Dim insertCounter As Integer = 2
        For Each dr As DataRow In dtPasswordListTemplates.Rows

            comboTextBoxItem = New RadComboBoxItem()
            comboTextBoxItem.Text = dr("PasswordList")
            comboTextBoxItem.Value = dr("PasswordListTemplateID")
            comboTextBoxItem.ToolTip = dr("Description")

            secondComboTextBoxItem = New RadComboBoxItem()
            secondComboTextBoxItem.Text = dr("PasswordList")
            secondComboTextBoxItem.Value = dr("PasswordListTemplateID")
            secondComboTextBoxItem.ToolTip = dr("Description")

            ' An empty image file name falls back to the default key bullet; otherwise the image
            ' comes from the lookup images folder.
            If dr("ImageFileName").ToString = "" Then
                comboTextBoxItem.ImageUrl = "~/images/bullet_key.png"
                secondComboTextBoxItem.ImageUrl = "~/images/bullet_key.png"
            Else
                comboTextBoxItem.ImageUrl = "/images/LookupImages/" + dr("ImageFileName").ToString
                secondComboTextBoxItem.ImageUrl = "/images/LookupImages/" + dr("ImageFileName").ToString
            End If

            DefaultPasswordListTemplate.Items.Insert(insertCounter, comboTextBoxItem)
            DefaultPasswordListTemplatePermissions.Items.Insert(insertCounter, secondComboTextBoxItem)
            insertCounter += 1
        Next

        DefaultPasswordListTemplate.DataBind()
        DefaultPasswordListTemplate.SortItems()

        DefaultPasswordListTemplatePermissions.DataBind()
        DefaultPasswordListTemplatePermissions.SortItems()

    End Sub

    ''' <summary>
    ''' Accepts an optional leading minus followed by one or more digits: "-42" and "007" pass,
    ''' while "4-2", "" and "1.5" fail. Because it is declared on the page, calls inside this class
    ''' resolve to it ahead of the Visual Basic runtime function of the same name.
    ''' </summary>
    Public Shared Function IsNumeric(ByVal strVal As String) As Boolean
        Dim regex As New System.Text.RegularExpressions.Regex("[^0-9-]")
        Dim regex2 As New System.Text.RegularExpressions.Regex("^-[0-9]+$|^[0-9]+$")
        Return (Not regex.IsMatch(strVal)) AndAlso regex2.IsMatch(strVal)
    End Function

    ''' <summary>
    ''' Emails the staged ScramblePad pin in an HTML body, queued only when the "Authentication
    ''' Credentials" session flag is true; otherwise a popup reports that the template is disabled.
    ''' The email buttons for the separate password, the Google key and the mobile pin follow the
    ''' same pattern.
    ''' </summary>
    Protected Sub EmailScramblePadPinButton_Click(sender As Object, e As EventArgs) Handles EmailScramblePadPinButton.Click

        Dim Body As String = ""

        Body = "<strong>Credentials Type:</strong> ScramblePad Pin Number<br />"
        Body += "<strong>ScramblePad Pin Number:</strong> " & Session("User_ScramblePadPin") & "<br />"

        If Session("Authentication Credentials") = True Then
            Email.QueueEmail("Authentication Credentials", UserID.Text, EmailAddress.Text, FirstName.Text, "", "", "", "", "", Body, "", "")

            Dim sbMessage As String = "displayPopupMessage('Email Successfully Sent.');"
            ScriptManager.RegisterStartupScript(Me, Page.GetType(), "ShowMessage", sbMessage, True)
        Else
            Dim sbMessage As String = "displayPopupMessage('Email Template is disabled - email cannot be sent.');"
            ScriptManager.RegisterStartupScript(Me, Page.GetType(), "ShowMessage", sbMessage, True)
        End If
    End Sub
    Protected Sub EmailSeparatePasswordButton_Click(ByVal sender As Object, ByVal e As System.Web.UI.ImageClickEventArgs) Handles EmailSeparatePasswordButton.Click

        Dim body As String = ""

        body = "<strong>Credentials Type:</strong> Secondary Authentication Password<br />"
        ' The password comes from the User_SeparatePassword session value, which is set on load or
        ' by the generate button.
        body += "<strong>Password:</strong> " & Session("User_SeparatePassword") & "<br />"

        If Session("Authentication Credentials") = True Then
            Email.QueueEmail("Authentication Credentials", UserID.Text, EmailAddress.Text, FirstName.Text, "", "", "", "", "", body, "", "")

            Dim sbMessage As String = "displayPopupMessage('Email Successfully Sent.');"
            ScriptManager.RegisterStartupScript(Me, Page.GetType(), "ShowMessage", sbMessage, True)
        Else
            Dim sbMessage As String = "displayPopupMessage('Email Template is disabled - email cannot be sent.');"
            ScriptManager.RegisterStartupScript(Me, Page.GetType(), "ShowMessage", sbMessage, True)
        End If
    End Sub

    ''' <summary>
    ''' For option values 4 and 7, the staged pin must be digits only and at least
    ''' ScramblePadMinPinLength long. With a minimum of 6, "1234" fails the length check and
    ''' "12a456" fails the number check. Each failure replaces theError, so the alert shows the last
    ''' message set. Under forms-based auth, the result is forced to pass and no alert appears.
    ''' </summary>
    Public Function ValidateScrambleDetails() As Boolean

        ' Need to create a custom page validation function here
        Dim Passed As Boolean = True
        Dim theError As String = ""

        If AuthenticationOption.SelectedValue = 4 Or AuthenticationOption.SelectedValue = 7 Then

            If Not IsNumeric(Session("User_ScramblePadPin")) Then
                Passed = False
                theError = "Please enter a valid number for the ScramblePad Pin Number." + "\n"
            End If

            If Session("User_ScramblePadPin").Length < Session("ScramblePadMinPinLength") Then
                Passed = False
                theError = "Please ensure the ScramblePad Pin Number is of the required length." + "\n"
            End If
        End If

        If HttpContext.Current.Session("FormsBasedAuthentication") = True Then
            theError = ""
            Passed = True
        End If

        ' Warning Text
        If theError <> "" Then
            RadAjaxManager1.Alert(theError)
        End If

        ValidateScrambleDetails = Passed
    End Function


    ''' <summary>
    ''' Creates a new key in session only; the database receives it when SaveUserDetails passes
    ''' Session("GoogleTFSecretKey"). The masked display uses the Base32 text, and the QR code stays
    ''' hidden here, as it does on load.
    ''' </summary>
    Protected Sub GenerateGoogleKeyButton_Click(sender As Object, e As EventArgs) Handles GenerateGoogleKeyButton.Click

        Dim gat As New TwoFactor.GoogleTOTP()
        Session("GoogleTFSecretKey") = gat.GenerateEncryptedGoogleTFSecretKey()
        HiddenGoogleSecretKey.Text = TwoFactor.Transcoder.Base32Encode(Session("GoogleTFSecretKey"))

        Dim utf8Name As String = "Passwordstate-" & Session("ForUserID")
        utf8Name = utf8Name.Replace("\", "-")

        Dim barCodeText As String = String.Format("otpauth://totp/{0}?secret={1}", utf8Name, HiddenGoogleSecretKey.Text)
        RadBarcode1.Text = barCodeText

        RadBarcode1.QRCodeSettings.ErrorCorrectionLevel = Telerik.Web.UI.Barcode.Modes.ErrorCorrectionLevel.M
        RadBarcode1.QRCodeSettings.Mode = Telerik.Web.UI.Barcode.Modes.CodeMode.Byte
        RadBarcode1.QRCodeSettings.Version = 6
        RadBarcode1.OutputType = BarcodeOutputType.SVG_VML

        RadBarcode1.QRCodeSettings.DotSize = 5

        SecretKey.Text = MaskPassword(HiddenGoogleSecretKey.Text)

        EmailGoogleKeyButton.Enabled = True
        ClearGoogleKeyButton.Enabled = True
        GenerateGoogleKeyButton.Enabled = False
        RadBarcode1.Visible = False
    End Sub

    Protected Sub ClearGoogleKeyButton_Click(sender As Object, e As EventArgs) Handles ClearGoogleKeyButton.Click

        SecretKey.Text = ""
        ' Once the session key is removed, a later save passes no key for the user; nothing is
        ' written until Save.
        Session.Remove("GoogleTFSecretKey")

        EmailGoogleKeyButton.Enabled = False
        ClearGoogleKeyButton.Enabled = False
        GenerateGoogleKeyButton.Enabled = True
        RadBarcode1.Visible = False
    End Sub

    Protected Sub EmailGoogleKeyButton_Click(sender As Object, e As EventArgs) Handles EmailGoogleKeyButton.Click

        Dim body As String = ""

        Dim secretKeyValue As String = ""
        ' The secret is cut from RadBarcode1.Text after "?secret=", as on load, so the barcode
        ' text must hold a URI set on load or by generation. The email carries the secret and a
        ' link built from SiteURL, with the secret and ForUserID as query values.
        Dim secretStartPos As Integer = RadBarcode1.Text.IndexOf("?")
        secretKeyValue = RadBarcode1.Text.Substring(secretStartPos + 8, RadBarcode1.Text.Length - secretStartPos - 8)

        Dim barcodeGoogleAuthUrl As String = Session("SiteURL") & "/help/viewgooglebarcode.aspx?secret=" & secretKeyValue & "&UserID=" & Session("ForUserID")

        body = "<strong>Credentials Type:</strong> Google Authenticator<br />"
        body += "<strong>Secret Key:</strong> " & secretKeyValue & "<br />"
        body += "<strong>Barcode:</strong> To view your Google Authenticator Barcode, allowing you to scan it into your mobile/cell device, click on this link - <a href='" & barcodeGoogleAuthUrl & "' alt=''>View Barcode</a><br />"

        If Session("Authentication Credentials") = True Then
            Email.QueueEmail("Authentication Credentials", UserID.Text, EmailAddress.Text, FirstName.Text, "", "", "", "", "", body, "", "")

            Dim sbMessage As String = "displayPopupMessage('Email Successfully Sent.');"
            ScriptManager.RegisterStartupScript(Me, Page.GetType(), "ShowMessage", sbMessage, True)
        Else
            Dim sbMessage As String = "displayPopupMessage('Email Template is disabled - email cannot be sent.');"
            ScriptManager.RegisterStartupScript(Me, Page.GetType(), "ShowMessage", sbMessage, True)
        End If
    End Sub


    ''' <summary>
    ''' Clears the pin in the form, the session and the database at once, and makes Generate
    ''' available again.
    ''' </summary>
    Protected Sub ClearPinButton_Click(sender As Object, e As EventArgs) Handles ClearPinButton.Click

        ScramblePadPin.Text = ""
        ScramblePadPin.Attributes.Add("value", "")
        Session("User_ScramblePadPin") = ""

        Authenticate.UpdateScramblePadPin("", LCase(Session("ForUserID")))

        EmailScramblePadPinButton.Enabled = False
        ClearPinButton.Enabled = False
        GeneratePinButton.Enabled = True

        Dim sbMessage As String = "displayPopupMessage('ScramblePad Pin Number Cleared.');"
        ScriptManager.RegisterStartupScript(Me, Page.GetType(), "ShowMessage", sbMessage, True)

    End Sub

    ''' <summary>
    ''' Works like GeneratePinButton_Click but for the mobile pin: MobileAccessPinCodeLength is
    ''' passed as both size arguments, and the pin is saved at once through UpdateMobilePin.
    ''' </summary>
    Protected Sub GenerateMobilePinButton_Click(sender As Object, e As EventArgs) Handles GenerateMobilePinButton.Click

        Dim passGen As String = ""
        passGen = RandomPassword.Generate(True, False, Session("MobileAccessPinCodeLength"), Session("MobileAccessPinCodeLength"), False, False, True, False, False, False, "", False, "", 0, 0, "P", "D", 0, "", False, "")
        Session("User_MobileAccessPin") = passGen
        MobileAccessPin.Attributes.Add("value", MaskPassword(Session("User_MobileAccessPin")))

        ClearMobilePinButton.Enabled = True
        EmailMobilePinButton.Enabled = True
        GenerateMobilePinButton.Enabled = False

        Authenticate.UpdateMobilePin(Session("User_MobileAccessPin"), LCase(Session("ForUserID")))

        Dim sbMessage As String = "displayPopupMessage('Mobile Pin Number Generated and Saved.');"
        ScriptManager.RegisterStartupScript(Me, Page.GetType(), "ShowMessage", sbMessage, True)
    End Sub

    ''' <summary>
    ''' Clears the mobile pin in the form, the session and the database at once.
    ''' </summary>
    Protected Sub ClearMobilePinButton_Click(sender As Object, e As EventArgs) Handles ClearMobilePinButton.Click

        MobileAccessPin.Text = ""
        MobileAccessPin.Attributes.Add("value", "")
        Session("User_MobileAccessPin") = ""

        Authenticate.UpdateMobilePin("", LCase(Session("ForUserID")))

        EmailMobilePinButton.Enabled = False
        ClearMobilePinButton.Enabled = False
        GenerateMobilePinButton.Enabled = True

        Dim sbMessage As String = "displayPopupMessage('Mobile Pin Number Cleared.');"
        ScriptManager.RegisterStartupScript(Me, Page.GetType(), "ShowMessage", sbMessage, True)
    End Sub

    Protected Sub EmailMobilePinButton_Click(sender As Object, e As EventArgs) Handles EmailMobilePinButton.Click

        Dim body As String = ""

        body = "<strong>Credentials Type:</strong> Mobile Pin Number<br />"
        body += "<strong>Mobile Pin Number:</strong> " & Session("User_MobileAccessPin") & "<br />"

        If Session("Authentication Credentials") = True Then
            Email.QueueEmail("Authentication Credentials", UserID.Text, EmailAddress.Text, FirstName.Text, "", "", "", "", "", body, "", "")

            Dim sbMessage As String = "displayPopupMessage('Email Successfully Sent.');"
            ScriptManager.RegisterStartupScript(Me, Page.GetType(), "ShowMessage", sbMessage, True)
        Else
            Dim sbMessage As String = "displayPopupMessage('Email Template is disabled - email cannot be sent.');"
            ScriptManager.RegisterStartupScript(Me, Page.GetType(), "ShowMessage", sbMessage, True)
        End If
    End Sub

    Protected Sub BaseColorPalette_SelectedIndexChanged(sender As Object, e As RadComboBoxSelectedIndexChangedEventArgs) Handles BaseColorPalette.SelectedIndexChanged
        ' The selected value is parsed as a ColorPreset name, so each palette item value must
        ' match an enum member name. Enum.Parse throws for any other text.
        BasePalettePreview.Preset = CType([Enum].Parse(GetType(ColorPreset), BaseColorPalette.SelectedValue), ColorPreset)
    End Sub

    Protected Sub BackgroundColorPalette_SelectedIndexChanged(sender As Object, e As RadComboBoxSelectedIndexChangedEventArgs) Handles BackgroundColorPalette.SelectedIndexChanged
        BackgroundPalettePreview.Preset = CType([Enum].Parse(GetType(ColorPreset), BackgroundColorPalette.SelectedValue), ColorPreset)
    End Sub

    ''' <summary>
    ''' Switching away from "MyOwn" disables the pickers and resets both previews to white.
    ''' SaveUserDetails ignores the previews in that case and sends empty colors.
    ''' </summary>
    Protected Sub ChooseColorTheme_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChooseColorTheme.SelectedIndexChanged
        If ChooseColorTheme.SelectedValue = "MyOwn" Then
            BaseColorPalette.Enabled = True
            BasePalettePreview.Enabled = True

            BackgroundColorPalette.Enabled = True
            BackgroundPalettePreview.Enabled = True
        Else
            BaseColorPalette.Enabled = False
            BasePalettePreview.Enabled = False

            BackgroundColorPalette.Enabled = False
            BackgroundPalettePreview.Enabled = False

            BasePalettePreview.SelectedColor = System.Drawing.ColorTranslator.FromHtml("#ffffff")
            BackgroundPalettePreview.SelectedColor = System.Drawing.ColorTranslator.FromHtml("#ffffff")
        End If
    End Sub

    ''' <summary>
    ''' Applies the same enable rule as PopulateFields when the type changes on postback; choosing
    ''' type "2" also sets the time step box to 30.
    ''' </summary>
    Private Sub OTPType_SelectedIndexChanged(sender As Object, e As RadComboBoxSelectedIndexChangedEventArgs) Handles OTPType.SelectedIndexChanged
        If OTPType.SelectedValue = "0" Or OTPType.SelectedValue = "2" Then
            TOTPTimeStep.Enabled = True
            TOTPClockDrift.Enabled = True
            HOTPUserCounter.Enabled = False
            HOTPOTPDigits.Enabled = False
        Else
            TOTPTimeStep.Enabled = False
            TOTPClockDrift.Enabled = False
            HOTPUserCounter.Enabled = True
            HOTPOTPDigits.Enabled = True
        End If

        If OTPType.SelectedValue = "2" Then
            TOTPTimeStep.Text = "30"
        End If

    End Sub

    ''' <summary>
    ''' Clears the secret in the form only, switching to plain-text mode so a typed replacement is
    ''' visible. The stored secret changes only on Save.
    ''' </summary>
    Private Sub ClearOTPSecretButton_Click(sender As Object, e As EventArgs) Handles ClearOTPSecretButton.Click
        OTPSecretKey.Text = ""
        OTPSecretKey.Attributes.Add("value", "")
        OTPSecretKey.TextMode = TextBoxMode.SingleLine
    End Sub

End Class
