Namespace ASP
Partial Public Class admin_users_edit_aspx
    Inherits Global.admin_users_edit

    ''' <summary>
    ''' Builds the "New" button of the mobile access tab and stores it in the page's
    ''' GenerateMobilePinButton field, so event handlers elsewhere in the partial class reach this
    ''' same instance. MobileAccessPage calls it once, between the literals from
    ''' __BuildControl__control380 and __BuildControl__control381, and that call fixes where the
    ''' button renders.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenerateMobilePinButton() As Global.Telerik.Web.UI.RadButton
        Dim ctrl As Global.Telerik.Web.UI.RadButton = New Global.Telerik.Web.UI.RadButton()
        ' The field is assigned first, so the page keeps this exact instance for the rest of the
        ' request; a second call would replace it with a fresh button.
        Me.GenerateMobilePinButton = ctrl
        ' SkinID must be set before ApplyStyleSheetSkin, because the skin applied on the next line
        ' is looked up by this ID in the page's theme. Swapping the two lines would leave the
        ' button on its default skin.
        ctrl.SkinID = "Metro"
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenerateMobilePinButton"
        ctrl.Text = "New"
        ctrl.ToolTip = "Click to generate a new Mobile Pin Number - this will be saved as soon as you generate the pin."
        ' With validation off, a click posts back without running any validator on the page. A new
        ' pin can therefore be generated even while First Name or Password is empty, and the
        ' tooltip tells the user the pin is stored at once rather than on Save.
        ctrl.CausesValidation = False
        ' The style goes through IAttributeAccessor, so it is written as a raw HTML attribute and
        ' moves the button up by two pixels.
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-top: -2px;")
        ' Passes the finished control to the page inspector trace. The last element of the array
        ' is True for each LiteralControl in this file and False for each other control.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 67405, 267, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Holds whitespace between the New and Clear buttons. A literal renders its text unchanged, so
    ''' removing this one changes only spacing, not how either button behaves.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control381() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 67672, 30, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the "Clear" button. Unlike New, it leaves CausesValidation at its default of True, so
    ''' a click first runs every validator in the page's default group, both in the browser where
    ''' client script is enabled and on the server before the click event is raised.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlClearMobilePinButton() As Global.Telerik.Web.UI.RadButton
        Dim ctrl As Global.Telerik.Web.UI.RadButton = New Global.Telerik.Web.UI.RadButton()
        Me.ClearMobilePinButton = ctrl
        ctrl.SkinID = "Metro"
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ClearMobilePinButton"
        ctrl.Text = "Clear"
        ctrl.ToolTip = "Click to clear the user's Mobile Pin Number"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-top: -2px;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 67702, 188, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Holds a line break and seven tabs of indentation between the Clear button and the
    ''' minimum-length label.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control382() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 67890, 9, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the label after the pin buttons, indented 10px by its style attribute. No SkinID is
    ''' set, so ApplyStyleSheetSkin can apply only the theme's default Label skin, if the theme has
    ''' one.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlMobileAccessPinCodeLength() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label = New Global.System.Web.UI.WebControls.Label()
        Me.MobileAccessPinCodeLength = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "MobileAccessPinCodeLength"
        ' As built, the text has nothing between the colon and the closing bracket.
        ' Common.QuerySessionStatus stores a session value under the same name,
        ' MobileAccessPinCodeLength, which it reads from SystemSettings.
        ctrl.Text = "(Minimum length is : )"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-left: 10px;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 67899, 127, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control383() As Global.System.Web.UI.LiteralControl
        ' Closes two div elements and adds a line break, ending the tab's content. The page's HTML
        ' nesting depends on this literal being the last child added to MobileAccessPage.
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                        </div>" & vbCrLf & "                        <br />" & vbCrLf & "                    </div>" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 68026, 110, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Assembles the Mobile Access tab as a RadPageView whose children are added through
    ''' IParserAccessor in the order they render. Literals carrying static HTML alternate with the
    ''' tab's controls, starting with the enabled and disabled DIVs, then the home page, max records
    ''' and pin fields, and ending with the Email, New and Clear buttons and the length label.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlMobileAccessPage() As Global.Telerik.Web.UI.RadPageView
        Dim ctrl As Global.Telerik.Web.UI.RadPageView = New Global.Telerik.Web.UI.RadPageView()
        Me.MobileAccessPage = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "MobileAccessPage"
        Dim literal365 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control365()
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        ' AddParsedSubObject appends each child to the page view's Controls collection, so the
        ' sequence of these calls is the render order. Moving a call moves that control's HTML,
        ' and moving a literal can break the div nesting that __BuildControl__control383 closes.
        parser.AddParsedSubObject(literal365)
        parser.AddParsedSubObject(Me.__BuildControlMobileAccessEnabledDIV())
        parser.AddParsedSubObject(Me.__BuildControl__control367())
        parser.AddParsedSubObject(Me.__BuildControlMobileAccessDisabledDIV())
        parser.AddParsedSubObject(Me.__BuildControl__control370())
        parser.AddParsedSubObject(Me.__BuildControlMobileHomePageAlert())
        parser.AddParsedSubObject(Me.__BuildControl__control371())
        parser.AddParsedSubObject(Me.__BuildControlMobileHomePage())
        parser.AddParsedSubObject(Me.__BuildControl__control375())
        parser.AddParsedSubObject(Me.__BuildControlMobileMaxRecordsAlert())
        parser.AddParsedSubObject(Me.__BuildControl__control376())
        parser.AddParsedSubObject(Me.__BuildControlMobileMaxRecords())
        parser.AddParsedSubObject(Me.__BuildControl__control377())
        parser.AddParsedSubObject(Me.__BuildControlMobilePinNumberAlert())
        parser.AddParsedSubObject(Me.__BuildControl__control378())
        parser.AddParsedSubObject(Me.__BuildControlMobileAccessPin())
        parser.AddParsedSubObject(Me.__BuildControl__control379())
        parser.AddParsedSubObject(Me.__BuildControlEmailMobilePinButton())
        parser.AddParsedSubObject(Me.__BuildControl__control380())
        parser.AddParsedSubObject(Me.__BuildControlGenerateMobilePinButton())
        parser.AddParsedSubObject(Me.__BuildControl__control381())
        parser.AddParsedSubObject(Me.__BuildControlClearMobilePinButton())
        parser.AddParsedSubObject(Me.__BuildControl__control382())
        parser.AddParsedSubObject(Me.__BuildControlMobileAccessPinCodeLength())
        parser.AddParsedSubObject(Me.__BuildControl__control383())
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 64470, 3688, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control384() As Global.System.Web.UI.LiteralControl
        ' Holds static text between the Mobile Access tab and the end of the multipage. The HTML
        ' comment inside it is sent to the browser as-is, since a LiteralControl renders its text
        ' unchanged.
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                <!-- End of Mobile Access Options Tab -->" & vbCrLf & "                                   " & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 68158, 116, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the RadMultiPage that holds the tab pages, 985 pixels wide and styled by the
    ''' multiPage CSS class. Each page view comes from its own builder and is added in tab order,
    ''' with a whitespace literal before, between and after them.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadMultiPage1() As Global.Telerik.Web.UI.RadMultiPage
        Dim ctrl As Global.Telerik.Web.UI.RadMultiPage = New Global.Telerik.Web.UI.RadMultiPage()
        Me.RadMultiPage1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadMultiPage1"
        ' SelectedIndex 0 makes the first page view, AccountDetailsPage, the one shown when the
        ' control is built. Any other tab meant to show first must be selected after this builder
        ' runs.
        ctrl.SelectedIndex = 0
        ' 985.0R is a Double literal. With UnitType.Pixel it renders as width 985px, slightly
        ' narrower than the 990px div written by __BuildControl__control385.
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(985.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.CssClass = "multiPage"
        Dim literal115 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control115()
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(literal115)
        parser.AddParsedSubObject(Me.__BuildControlAccountDetailsPage())
        parser.AddParsedSubObject(Me.__BuildControl__control148())
        parser.AddParsedSubObject(Me.__BuildControlMiscellaneousPage())
        parser.AddParsedSubObject(Me.__BuildControl__control220())
        parser.AddParsedSubObject(Me.__BuildControlColorThemePage())
        parser.AddParsedSubObject(Me.__BuildControl__control278())
        parser.AddParsedSubObject(Me.__BuildControlAuthenticationOptionsPage())
        parser.AddParsedSubObject(Me.__BuildControl__control364())
        parser.AddParsedSubObject(Me.__BuildControlMobileAccessPage())
        parser.AddParsedSubObject(Me.__BuildControl__control384())
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 13480, 54817, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control385() As Global.System.Web.UI.LiteralControl
        ' Closes the table cell, row and table around the tabs and opens a right-aligned div 990px
        ' wide. The literal built by __BuildControl__control389 carries the matching closing div
        ' tag.
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "        </table>" & vbCrLf & vbCrLf & "        <div style=""width: 990px; text-align: right; padding-top: 8px;"">" & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 68297, 150, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Supplies Save's link text as a child literal rather than through the Text property; a
    ''' LinkButton with child controls renders those children as its content.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control386() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl("Save")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 68553, 4, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the Save link. CausesValidation stays at its default of True, so every validator
    ''' below runs on the server before the click event. The link also carries client script whose
    ''' result decides whether the postback starts at all.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSaveButton() As Global.System.Web.UI.WebControls.LinkButton
        Dim ctrl As Global.System.Web.UI.WebControls.LinkButton = New Global.System.Web.UI.WebControls.LinkButton()
        Me.SaveButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SaveButton"
        ctrl.CssClass = "stLink2"
        ' The "return" makes the click handler's result the function's result. If checkPageValid
        ' returns false the postback is cancelled, and only a true value lets the link's own
        ' postback script run.
        ctrl.OnClientClick = "return checkPageValid()"
        Dim literal386 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control386()
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(literal386)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 68447, 127, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control387() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 68574, 14, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control388() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl("Cancel")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 68681, 6, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the Cancel link, whose visible text comes from the child literal "Cancel".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCancelButton() As Global.System.Web.UI.WebControls.LinkButton
        Dim ctrl As Global.System.Web.UI.WebControls.LinkButton = New Global.System.Web.UI.WebControls.LinkButton()
        Me.CancelButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "CancelButton"
        ctrl.CssClass = "stLink2"
        ' With validation off, Cancel posts back even when required fields are empty or numeric
        ' fields hold letters. With it on, the validators below would block leaving an unfinished
        ' form.
        ctrl.CausesValidation = False
        Dim literal388 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control388()
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(literal388)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 68588, 116, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control389() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        </div>" & vbCrLf & "        " & vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 68704, 36, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Requires the FirstName control to hold a non-blank value. RequiredFieldValidator compares
    ''' the trimmed value with its InitialValue, which is empty by default, so a name of only spaces
    ''' fails as well.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator1() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim ctrl As Global.System.Web.UI.WebControls.RequiredFieldValidator = New Global.System.Web.UI.WebControls.RequiredFieldValidator()
        Me.RequiredFieldValidator1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RequiredFieldValidator1"
        ' ControlToValidate is resolved by ID in the same naming container. Renaming the FirstName
        ' control without updating this string makes the validator throw when the page checks its
        ' properties.
        ctrl.ControlToValidate = "FirstName"
        ' Display None renders no visible inline text. The ErrorMessage reaches the user only
        ' through a validation summary or code that reads the validator, while IsValid still
        ' becomes False on failure.
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ErrorMessage = "First Name is a required field"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 68740, 192, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control390() As Global.System.Web.UI.LiteralControl
        ' Holds a line break and indentation between validators; it only affects the layout of the
        ' page source.
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 68932, 10, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Requires a non-blank Password value on every validating postback, which includes Save and
    ''' Clear. New and Cancel skip it because they turn validation off.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPassword_RequiredFieldValidator() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim ctrl As Global.System.Web.UI.WebControls.RequiredFieldValidator = New Global.System.Web.UI.WebControls.RequiredFieldValidator()
        Me.Password_RequiredFieldValidator = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Password_RequiredFieldValidator"
        ctrl.ControlToValidate = "Password"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ErrorMessage = "Password is a required field"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 68942, 197, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control391() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 69139, 12, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Checks the TOTPClockDrift field against a digit pattern. RegularExpressionValidator passes
    ''' blank input, so an empty field is accepted here, which is why RequiredFieldValidator3
    ''' targets the same control.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator3() As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim ctrl As Global.System.Web.UI.WebControls.RegularExpressionValidator = New Global.System.Web.UI.WebControls.RegularExpressionValidator()
        Me.RegularExpressionValidator3 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RegularExpressionValidator3"
        ctrl.ControlToValidate = "TOTPClockDrift"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ' The validator counts a match only when it starts at the first character and covers the
        ' whole value, so this pattern admits digits only. For example, "30" and "0" pass, while
        ' "-5", "3.5", " 30" and "30s" fail.
        ctrl.ValidationExpression = "\b\d+\b"
        ctrl.ErrorMessage = "Please enter a positive integer value for the TOTP Clock Drift setting"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 69151, 280, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control392() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 69431, 10, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Applies the same digits-only check to TOTPTimeStep and pairs with RequiredFieldValidator4
    ''' for the empty case; "30" passes and "30.0" fails.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator4() As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim ctrl As Global.System.Web.UI.WebControls.RegularExpressionValidator = New Global.System.Web.UI.WebControls.RegularExpressionValidator()
        Me.RegularExpressionValidator4 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RegularExpressionValidator4"
        ctrl.ControlToValidate = "TOTPTimeStep"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ValidationExpression = "\b\d+\b"
        ctrl.ErrorMessage = "Please enter a positive integer value for the TOTP Time Step setting"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 69441, 276, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control393() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 69717, 10, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Applies the digits-only check to HOTPUserCounter and pairs with RequiredFieldValidator5. The
    ''' pattern sets no upper bound or length limit, so any run of digits passes.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator5() As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim ctrl As Global.System.Web.UI.WebControls.RegularExpressionValidator = New Global.System.Web.UI.WebControls.RegularExpressionValidator()
        Me.RegularExpressionValidator5 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RegularExpressionValidator5"
        ctrl.ControlToValidate = "HOTPUserCounter"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ValidationExpression = "\b\d+\b"
        ctrl.ErrorMessage = "Please enter a positive integer value for the HOTP Counter field"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 69727, 275, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control394() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 70002, 10, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Applies the digits-only check to HOTPOTPDigits and pairs with RequiredFieldValidator6; "6"
    ''' passes and "six" fails.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator6() As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim ctrl As Global.System.Web.UI.WebControls.RegularExpressionValidator = New Global.System.Web.UI.WebControls.RegularExpressionValidator()
        Me.RegularExpressionValidator6 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RegularExpressionValidator6"
        ctrl.ControlToValidate = "HOTPOTPDigits"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ValidationExpression = "\b\d+\b"
        ctrl.ErrorMessage = "Please enter a positive integer value for the HOTP Number of Digits setting"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 70012, 284, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control395() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 70296, 10, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Covers the empty case for TOTPClockDrift that RegularExpressionValidator3 lets through.
    ''' Together the two require at least one digit and nothing else, because whitespace-only input
    ''' fails here and padded input fails the pattern.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator3() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim ctrl As Global.System.Web.UI.WebControls.RequiredFieldValidator = New Global.System.Web.UI.WebControls.RequiredFieldValidator()
        Me.RequiredFieldValidator3 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RequiredFieldValidator3"
        ctrl.ControlToValidate = "TOTPClockDrift"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ErrorMessage = "TOTP Clock Drift is a required field"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 70306, 203, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control396() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 70509, 10, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Adds the required check for TOTPTimeStep, completing the pair with
    ''' RegularExpressionValidator4.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator4() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim ctrl As Global.System.Web.UI.WebControls.RequiredFieldValidator = New Global.System.Web.UI.WebControls.RequiredFieldValidator()
        Me.RequiredFieldValidator4 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RequiredFieldValidator4"
        ctrl.ControlToValidate = "TOTPTimeStep"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ErrorMessage = "TOTP Time Step is a required field"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 70519, 199, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control397() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 70718, 10, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Adds the required check for HOTPUserCounter, completing the pair with
    ''' RegularExpressionValidator5.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator5() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim ctrl As Global.System.Web.UI.WebControls.RequiredFieldValidator = New Global.System.Web.UI.WebControls.RequiredFieldValidator()
        Me.RequiredFieldValidator5 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RequiredFieldValidator5"
        ctrl.ControlToValidate = "HOTPUserCounter"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ErrorMessage = "HOTP Counter is a required field"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 70728, 200, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control398() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 70928, 10, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Adds the required check for HOTPOTPDigits, completing the pair with
    ''' RegularExpressionValidator6. Among the buttons built in this file, only Save and Clear run
    ''' these validators, since New and Cancel disable validation.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator6() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim ctrl As Global.System.Web.UI.WebControls.RequiredFieldValidator = New Global.System.Web.UI.WebControls.RequiredFieldValidator()
        Me.RequiredFieldValidator6 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RequiredFieldValidator6"
        ctrl.ControlToValidate = "HOTPOTPDigits"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ErrorMessage = "HOTP Number of Digits is a required field"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 70938, 207, False})
        Return ctrl
    End Function
End Class
End Namespace
