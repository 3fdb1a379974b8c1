Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls

Namespace ASP
Partial Public Class admin_users_edit_aspx
    Inherits Global.admin_users_edit

    ''' <summary>
    ''' Builds a whitespace literal that sits between the SeparatePassword text box and the generate
    ''' button inside AuthPassword2. Like every builder in this class, it is marked
    ''' DebuggerNonUserCode, so a debugger using Just My Code steps over it instead of into it.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control359() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                                ")
        ' Every control builder in this class fills a five-slot array in the same layout: the new
        ' control, Nothing, two integer constants, and a Boolean that is True for plain
        ' LiteralControl text and False for server controls. The array then goes to
        ' __PageInspector_SetTraceData before the control is returned, so keep a changed builder
        ' in this same shape.
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 63525
        traceData(3) = 34
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the image button offered for creating a separate password. It stores the button in
    ''' the page's GenerateSeparatePasswordButton field before configuring it, so page code refers
    ''' to the same instance that ends up in the control tree.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlGenerateSeparatePasswordButton() As ImageButton
        Dim ctrl As New ImageButton()
        GenerateSeparatePasswordButton = ctrl
        ' ApplyStyleSheetSkin runs before any property is set, so the stylesheet theme supplies
        ' defaults and the explicit values below override them. Calling it after the assignments
        ' would let the skin's values replace them instead.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenerateSeparatePasswordButton"
        ctrl.ImageUrl = "~/images/generatepassword.png"
        ctrl.ImageAlign = ImageAlign.AbsMiddle
        ' With an empty OnClientClick, no browser script is attached, so a click goes straight to
        ' a postback.
        ctrl.OnClientClick = ""
        ctrl.ToolTip = "Click to generate a separate Password for the user to use."
        ' This button and EmailSeparatePasswordButton share tab index 101. Browsers order elements
        ' with equal tabindex by document position, so the generate button is reached first
        ' because AuthPassword2 adds it first.
        ctrl.TabIndex = 101
        ' Turning off CausesValidation lets a click post back without running the page's
        ' validators, so invalid fields elsewhere on the form do not block this action.
        ctrl.CausesValidation = False
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 63559
        traceData(3) = 260
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    ''' <summary>
    ''' Whitespace literal between the generate and email buttons; the line break and indentation
    ''' collapse to a single space between the two icons.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control360() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                                ")
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 63819
        traceData(3) = 34
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the image button for emailing the user their authentication password and binds it to
    ''' the EmailSeparatePasswordButton field. Its setup mirrors the generate button except for the
    ''' image, tooltip and trace constants.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlEmailSeparatePasswordButton() As ImageButton
        Dim ctrl As New ImageButton()
        EmailSeparatePasswordButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "EmailSeparatePasswordButton"
        ctrl.ImageUrl = "~/images/black-email-templates-16.png"
        ctrl.ImageAlign = ImageAlign.AbsMiddle
        ctrl.OnClientClick = ""
        ctrl.ToolTip = "Email the user their Authentication Password"
        ctrl.TabIndex = 101
        ' Skipping validation matters here for the same reason as on the generate button: the
        ' click has to post back even while other inputs fail validation.
        ctrl.CausesValidation = False
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 63853
        traceData(3) = 251
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    ''' <summary>
    ''' Closing whitespace for AuthPassword2, indented four spaces less than the inner spacer
    ''' literals.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control361() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                            ")
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 64104
        traceData(3) = 30
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    ''' <summary>
    ''' Assembles the AuthPassword2 div from a text box and two image buttons separated by
    ''' whitespace literals. Each child is built and then passed to AddParsedSubObject right away,
    ''' and that call order is the render order: opening literal, SeparatePassword box, spacer,
    ''' generate button, spacer, email button, closing literal.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlAuthPassword2() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        AuthPassword2 = ctrl
        ctrl.ID = "AuthPassword2"
        ' The style is set through IAttributeAccessor as a raw attribute, so the div starts out
        ' shown. Hiding it through its style still sends the markup to the browser, whereas
        ' setting Visible to False stops it from rendering at all.
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: block;")
        ' The opening literal is built before the other locals are declared, but it is still the
        ' first child added, so the order of declarations has no effect on the output.
        Dim openingLiteral As LiteralControl = __BuildControl__control358()
        Dim separatePasswordBox As TextBox
        Dim afterPassword As LiteralControl
        Dim generateButton As ImageButton
        Dim afterGenerate As LiteralControl
        Dim emailButton As ImageButton
        Dim closingLiteral As LiteralControl
        ' AddParsedSubObject on this div appends each child to its Controls collection in call
        ' order, which is the same route the page parser uses for children written in markup.
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(openingLiteral)
        separatePasswordBox = __BuildControlSeparatePassword()
        parser.AddParsedSubObject(separatePasswordBox)
        afterPassword = __BuildControl__control359()
        parser.AddParsedSubObject(afterPassword)
        generateButton = __BuildControlGenerateSeparatePasswordButton()
        parser.AddParsedSubObject(generateButton)
        afterGenerate = __BuildControl__control360()
        parser.AddParsedSubObject(afterGenerate)
        emailButton = __BuildControlEmailSeparatePasswordButton()
        parser.AddParsedSubObject(emailButton)
        closingLiteral = __BuildControl__control361()
        parser.AddParsedSubObject(closingLiteral)
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 63224
        traceData(3) = 916
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    ''' <summary>
    ''' Literal that closes a div and a fieldset. These tags are plain text, so they have to stay
    ''' balanced with tags opened earlier in the rendered output; nothing checks that they pair up.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control362() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                        </div>" & vbCrLf & "                        </fieldset>" & vbCrLf & "                    ")
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 64140
        traceData(3) = 91
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    ''' <summary>
    ''' Wraps AuthPassword2 in the SeparatePasswordSettings div, between an opening and a closing
    ''' literal. The closing literal ends the div and fieldset, so the nested markup is well formed
    ''' only when both literals stay intact.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlSeparatePasswordSettings() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        SeparatePasswordSettings = ctrl
        ctrl.ID = "SeparatePasswordSettings"
        ' This div gets the same raw display:block style as AuthPassword2, so both the outer
        ' settings block and the inner password row start out visible in the browser.
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: block;")
        Dim openingLiteral As LiteralControl = __BuildControl__control357()
        Dim authPasswordDiv As HtmlGenericControl
        Dim closingLiteral As LiteralControl
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(openingLiteral)
        authPasswordDiv = __BuildControlAuthPassword2()
        parser.AddParsedSubObject(authPasswordDiv)
        closingLiteral = __BuildControl__control362()
        parser.AddParsedSubObject(closingLiteral)
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 62742
        traceData(3) = 1495
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    ''' <summary>
    ''' Closing literal for the authentication tab. It ends a div that was opened in the tab's
    ''' earlier markup.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control363() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & vbCrLf & "                    </div>" & vbCrLf & "                ")
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 64237
        traceData(3) = 48
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the Telerik RadPageView for the authentication options tab. It adds an alert image
    ''' and the authentication option combo box first, then one settings div for each authentication
    ''' method, each followed by a spacer literal. The separate-password block and a closing literal
    ''' come last. The add calls, not the order of the local declarations, decide how the panels are
    ''' laid out, so a new panel must be added at its intended point in the sequence.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlAuthenticationOptionsPage() As Global.Telerik.Web.UI.RadPageView
        Dim ctrl As New Global.Telerik.Web.UI.RadPageView()
        ' The field is assigned before any children are built, so AuthenticationOptionsPage
        ' already refers to this view while its panels are being created.
        AuthenticationOptionsPage = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AuthenticationOptionsPage"
        Dim openingLiteral As LiteralControl = __BuildControl__control279()
        Dim radiusSettings As HtmlGenericControl
        Dim afterRadius As LiteralControl
        Dim securIdSettings As HtmlGenericControl
        Dim afterSecurId As LiteralControl
        Dim authAnvilSettings As HtmlGenericControl
        Dim afterAuthAnvil As LiteralControl
        Dim duoSecuritySettings As HtmlGenericControl
        Dim afterDuoSecurity As LiteralControl
        Dim safeNetSettings As HtmlGenericControl
        Dim afterSafeNet As LiteralControl
        Dim authenticationOptionAlert As Image
        Dim emailTempPinCodeSettings As HtmlGenericControl
        Dim afterEmailTempPinCode As LiteralControl
        Dim googleAuthenticatorSettings As HtmlGenericControl
        Dim afterGoogleAuthenticator As LiteralControl
        Dim separatePasswordSettingsDiv As HtmlGenericControl
        ' closingLiteral and afterAlert share one declaration, but they are separate controls
        ' returned by different builders.
        Dim closingLiteral, afterAlert As LiteralControl
        Dim authenticationOptionCombo As Global.Telerik.Web.UI.RadComboBox
        Dim afterAuthenticationOption As LiteralControl
        Dim scramblePadSettings As HtmlGenericControl
        Dim afterScramblePad As LiteralControl
        Dim oneTimePasswordSettings As HtmlGenericControl
        Dim afterOneTimePassword As LiteralControl
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(openingLiteral)
        ' The alert image is added ahead of the combo box, so it renders before the authentication
        ' option selector in document order.
        authenticationOptionAlert = __BuildControlAuthenticationOptionAlert()
        parser.AddParsedSubObject(authenticationOptionAlert)
        afterAlert = __BuildControl__control280()
        parser.AddParsedSubObject(afterAlert)
        authenticationOptionCombo = __BuildControlAuthenticationOption()
        parser.AddParsedSubObject(authenticationOptionCombo)
        afterAuthenticationOption = __BuildControl__control306()
        parser.AddParsedSubObject(afterAuthenticationOption)
        scramblePadSettings = __BuildControlScramblePadSettings()
        parser.AddParsedSubObject(scramblePadSettings)
        afterScramblePad = __BuildControl__control313()
        parser.AddParsedSubObject(afterScramblePad)
        oneTimePasswordSettings = __BuildControlOneTimePasswordSettings()
        parser.AddParsedSubObject(oneTimePasswordSettings)
        afterOneTimePassword = __BuildControl__control330()
        parser.AddParsedSubObject(afterOneTimePassword)
        radiusSettings = __BuildControlRADIUSSettings()
        parser.AddParsedSubObject(radiusSettings)
        afterRadius = __BuildControl__control333()
        parser.AddParsedSubObject(afterRadius)
        securIdSettings = __BuildControlSecurIDSettings()
        parser.AddParsedSubObject(securIdSettings)
        afterSecurId = __BuildControl__control336()
        parser.AddParsedSubObject(afterSecurId)
        authAnvilSettings = __BuildControlAuthAnvilSettings()
        parser.AddParsedSubObject(authAnvilSettings)
        afterAuthAnvil = __BuildControl__control339()
        parser.AddParsedSubObject(afterAuthAnvil)
        duoSecuritySettings = __BuildControlDuoSecuritySettings()
        parser.AddParsedSubObject(duoSecuritySettings)
        afterDuoSecurity = __BuildControl__control342()
        parser.AddParsedSubObject(afterDuoSecurity)
        safeNetSettings = __BuildControlSafeNetSettings()
        parser.AddParsedSubObject(safeNetSettings)
        afterSafeNet = __BuildControl__control345()
        parser.AddParsedSubObject(afterSafeNet)
        emailTempPinCodeSettings = __BuildControlEmailTempPinCodeSettings()
        parser.AddParsedSubObject(emailTempPinCodeSettings)
        afterEmailTempPinCode = __BuildControl__control348()
        parser.AddParsedSubObject(afterEmailTempPinCode)
        googleAuthenticatorSettings = __BuildControlGoogleAuthenticatorSettings()
        parser.AddParsedSubObject(googleAuthenticatorSettings)
        afterGoogleAuthenticator = __BuildControl__control356()
        parser.AddParsedSubObject(afterGoogleAuthenticator)
        ' The separate-password settings are the last panel, followed directly by the literal that
        ' closes the tab's container.
        separatePasswordSettingsDiv = __BuildControlSeparatePasswordSettings()
        parser.AddParsedSubObject(separatePasswordSettingsDiv)
        closingLiteral = __BuildControl__control363()
        parser.AddParsedSubObject(closingLiteral)
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 40987
        traceData(3) = 23320
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    ''' <summary>
    ''' Text between the two tabs. The HTML comments are sent to the browser unchanged and mark, in
    ''' the rendered source, where the authentication tab ends and the mobile access tab begins.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control364() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                <!-- End of Authentication Options Tab -->" & vbCrLf & "                " & vbCrLf & "                <!-- Beginning of Mobile Access Options Tab -->" & vbCrLf & vbCrLf & "                ")
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 64307
        traceData(3) = 163
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    ''' <summary>
    ''' Opens a div with 15 pixels of padding for the mobile access content. Its end tag is not in
    ''' this literal, so a later literal must close it.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control365() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                    <div style=""padding: 15px;"">" & vbCrLf & "                        ")
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 64528
        traceData(3) = 76
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control366() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                        Please select select the user's options below for accessing Passwordstate via a mobile device.<br /><br />" & vbCrLf & "                        ")
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 64667
        traceData(3) = 158
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds MobileAccessEnabledDIV, which holds only the introductory text. It starts with
    ''' Visible set to True while MobileAccessDisabledDIV starts False, so by default the intro
    ''' renders and the disabled notice does not. Visible is a server-side switch, so a hidden div
    ''' sends no markup at all.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlMobileAccessEnabledDIV() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        MobileAccessEnabledDIV = ctrl
        ctrl.ID = "MobileAccessEnabledDIV"
        ctrl.Visible = True
        Dim introLiteral As LiteralControl = __BuildControl__control366()
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(introLiteral)
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 64604
        traceData(3) = 227
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    ''' <summary>
    ''' Literal containing only whitespace and an empty indented line; in the browser it shows as at
    ''' most a single space.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control367() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                                " & vbCrLf & "                        ")
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 64831
        traceData(3) = 60
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    ''' <summary>
    ''' Leading whitespace inside MobileAccessDisabledDIV, before the info icon.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control368() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                            ")
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 64956
        traceData(3) = 30
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the red info icon used in MobileAccessDisabledDIV. It has no tooltip; the explanation
    ''' comes from the text literal that follows it in that div.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlImage3() As Image
        Dim ctrl As New Image()
        Image3 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image3"
        ctrl.ImageUrl = "~/images/red-info-16.png"
        ctrl.ImageAlign = ImageAlign.AbsBottom
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 64986
        traceData(3) = 99
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    ''' <summary>
    ''' Notice text shown next to the icon. It begins with &amp;nbsp; so that a visible space
    ''' separates the icon from the text even though no whitespace literal sits between them. The
    ''' three line breaks leave a gap before whatever follows.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control369() As LiteralControl
        Dim ctrl As New LiteralControl("&nbsp;Please note your Passwordstate Security Administrator(s) have disabled mobile access for all users.<br /><br /><br />" & vbCrLf & "                        ")
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 65085
        traceData(3) = 149
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds MobileAccessDisabledDIV from leading whitespace, the info icon and the notice text,
    ''' added in that order. It starts with Visible set to False, so none of it renders unless code
    ''' switches it on.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlMobileAccessDisabledDIV() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        MobileAccessDisabledDIV = ctrl
        ctrl.ID = "MobileAccessDisabledDIV"
        ctrl.Visible = False
        Dim openingLiteral As LiteralControl = __BuildControl__control368()
        Dim infoImage As Image
        Dim closingLiteral As LiteralControl
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(openingLiteral)
        infoImage = __BuildControlImage3()
        parser.AddParsedSubObject(infoImage)
        closingLiteral = __BuildControl__control369()
        parser.AddParsedSubObject(closingLiteral)
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 64891
        traceData(3) = 349
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    ''' <summary>
    ''' Bold label for the mobile home page choice. The trailing &amp;nbsp; keeps a non-breaking
    ''' space after the label.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control370() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & vbCrLf & "                        <strong>Set the Mobile default home page to:</strong>&nbsp;")
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 65240
        traceData(3) = 87
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the alert icon for the mobile home page setting. It starts hidden and renders only if
    ''' code sets Visible to True; once shown, its tooltip is the only explanation the user sees for
    ''' the disabled setting.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlMobileHomePageAlert() As Image
        Dim ctrl As New Image()
        MobileHomePageAlert = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "MobileHomePageAlert"
        ctrl.ImageUrl = "~/images/red-info-16.png"
        ctrl.ImageAlign = ImageAlign.AbsBottom
        ctrl.Visible = False
        ctrl.ToolTip = "Setting disabled - set by a Passwordstate Security Administrator."
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 65327
        traceData(3) = 204
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    ''' <summary>
    ''' Line break that moves the next control onto its own line after the label.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control371() As LiteralControl
        Dim ctrl As New LiteralControl("<br />" & vbCrLf & "                        ")
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 65531
        traceData(3) = 32
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    ''' <summary>
    ''' First home page option, with value "L". Selected is True, so it is the default choice unless
    ''' something else selects an item.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control373() As ListItem
        Dim item As New ListItem()
        item.Value = "L"
        item.Selected = True
        item.Text = "Password List Search"
        Return item
    End Function

    ''' <summary>
    ''' Second home page option, with value "P" and no default selection.
    ''' MobileHomePage.SelectedValue returns these one-letter values, never the display text.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control374() As ListItem
        Dim item As New ListItem()
        item.Value = "P"
        item.Text = "Password Search"
        Return item
    End Function

    ''' <summary>
    ''' Fills the collection it is given instead of creating one, adding "L" and then "P", so "L" is
    ''' at index 0 and "P" at index 1. Changing the add order changes what each SelectedIndex means,
    ''' but not what SelectedValue returns.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Sub __BuildControl__control372(ByVal items As ListItemCollection)
        Dim listSearchItem As ListItem = __BuildControl__control373()
        items.Add(listSearchItem)
        Dim passwordSearchItem As ListItem = __BuildControl__control374()
        items.Add(passwordSearchItem)
    End Sub

    ''' <summary>
    ''' Builds the MobileHomePage radio list. Horizontal repeat direction puts both options in one
    ''' row, and apart from the first item's Selected flag, nothing here sets a selection.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlMobileHomePage() As RadioButtonList
        Dim ctrl As New RadioButtonList()
        MobileHomePage = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "MobileHomePage"
        ctrl.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control372(ctrl.Items)
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 65563
        traceData(3) = 322
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    ''' <summary>
    ''' Label for the record limit. The leading line breaks put space above it, and the trailing
    ''' &amp;nbsp; keeps a space after the bold text.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control375() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>When searching for Password Lists or Passwords, limit the number of records displayed to:</strong>&nbsp;")
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 65885
        traceData(3) = 178
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    ''' <summary>
    ''' Alert icon for the record limit. It is hidden by default and uses the same administrator
    ''' tooltip as MobileHomePageAlert, so the two icons look and read alike when shown.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlMobileMaxRecordsAlert() As Image
        Dim ctrl As New Image()
        MobileMaxRecordsAlert = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "MobileMaxRecordsAlert"
        ctrl.ImageUrl = "~/images/red-info-16.png"
        ctrl.ImageAlign = ImageAlign.AbsBottom
        ctrl.Visible = False
        ctrl.ToolTip = "Setting disabled - set by a Passwordstate Security Administrator."
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 66063
        traceData(3) = 206
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    ''' <summary>
    ''' Explanatory note on a new line after the label, giving the reason a record limit exists.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control376() As LiteralControl
        Dim ctrl As New LiteralControl("<br />" & vbCrLf & "                        (as mobile devices typically operate on slower networks, limiting the number of records returned can help improve performance)" & vbCrLf & "                        ")
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 66269
        traceData(3) = 184
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the MobileMaxRecords text box. It accepts up to 100 characters of plain text and has
    ''' no numeric constraint here, so code that uses it as a record count has to convert Text
    ''' itself. Its width is fixed at 170 pixels.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlMobileMaxRecords() As TextBox
        Dim ctrl As New TextBox()
        MobileMaxRecords = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "MobileMaxRecords"
        ctrl.MaxLength = 100
        ctrl.Width = New Unit(170.0R, UnitType.Pixel)
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 66453
        traceData(3) = 94
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    ''' <summary>
    ''' Three line breaks separate the record limit block from the pin number label.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control377() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                        <br /><br /><br />" & vbCrLf & vbCrLf & "                        <strong>Mobile Pin Number:</strong>&nbsp;")
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 66547
        traceData(3) = 113
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    ''' <summary>
    ''' Pin alert icon, hidden by default. Unlike the other two alerts, its tooltip gives a
    ''' different mobile authentication method as the reason, not an administrator setting.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlMobilePinNumberAlert() As Image
        Dim ctrl As New Image()
        MobilePinNumberAlert = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "MobilePinNumberAlert"
        ctrl.ImageUrl = "~/images/red-info-16.png"
        ctrl.ImageAlign = ImageAlign.AbsBottom
        ctrl.Visible = False
        ctrl.ToolTip = "This setting is disabled as a different Authentication Method is selected for the Mobile Client."
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 66660
        traceData(3) = 236
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    ''' <summary>
    ''' Opens a div with 5 pixels of top padding around the pin box and its button. Its end tag has
    ''' to come from a later literal.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control378() As LiteralControl
        Dim ctrl As New LiteralControl("&nbsp;<br />" & vbCrLf & "                        <div style=""padding-top: 5px;"">" & vbCrLf & "                            ")
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 66896
        traceData(3) = 99
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the MobileAccessPin text box. Password mode renders a masked input, and ASP.NET does
    ''' not write a password box's Text back into the page, so a value set on the server is not
    ''' shown in the browser. It also starts disabled, so the browser greys it out and leaves it out
    ''' of a postback until code enables it.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlMobileAccessPin() As TextBox
        Dim ctrl As New TextBox()
        MobileAccessPin = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "MobileAccessPin"
        ctrl.Visible = True
        ctrl.Width = New Unit(90.0R, UnitType.Pixel)
        ctrl.Text = ""
        ctrl.TextMode = TextBoxMode.Password
        ctrl.Enabled = False
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 66995
        traceData(3) = 135
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    ''' <summary>
    ''' Non-breaking space between the pin box and the Email button.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control379() As LiteralControl
        Dim ctrl As New LiteralControl("&nbsp;" & vbCrLf & "                            ")
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 67130
        traceData(3) = 36
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the Telerik RadButton that emails the user their mobile pin number.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlEmailMobilePinButton() As Global.Telerik.Web.UI.RadButton
        Dim ctrl As New Global.Telerik.Web.UI.RadButton()
        EmailMobilePinButton = ctrl
        ' SkinID is assigned before ApplyStyleSheetSkin because the skin lookup uses it; if it
        ' were set afterwards, the Metro skin would not be applied.
        ctrl.SkinID = "Metro"
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "EmailMobilePinButton"
        ctrl.Text = "Email"
        ctrl.ToolTip = "Email the user their Mobile Pin Number"
        ' Like the separate-password buttons, this button skips validation, so the email action
        ' can post back while other inputs are invalid.
        ctrl.CausesValidation = False
        ' The negative top margin is a raw style attribute that moves the button up two pixels.
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-top: -2px;")
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 67166
        traceData(3) = 209
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    ''' <summary>
    ''' Whitespace after the Email button inside the padded pin div.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control380() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                            ")
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 67375
        traceData(3) = 30
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function
End Class
End Namespace
