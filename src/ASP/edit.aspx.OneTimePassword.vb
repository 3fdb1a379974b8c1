Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class admin_users_edit_aspx
    Inherits Global.admin_users_edit

    ''' <summary>
    ''' Builds the time-step input. Every builder here follows the same order: create the control,
    ''' store it in the page field before anything else so page code works on the instance that goes
    ''' into the tree, set its properties, then return it to __BuildControlOneTimePasswordSettings,
    ''' which places it. DebuggerNonUserCode makes the debugger step over these methods when Just My
    ''' Code is on.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlTOTPTimeStep() As TextBox
        Dim ctrl As New TextBox()
        TOTPTimeStep = ctrl
        ' ApplyStyleSheetSkin applies the page's stylesheet-theme skin at this point. Because ID,
        ' MaxLength, Width and Text are set after it, those values override any skin values for
        ' the same properties.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "TOTPTimeStep"
        ' MaxLength is rendered as the HTML maxlength attribute, so the limit of 100 applies only
        ' to typing in the browser. On postback, Text receives whatever was posted, even if it is
        ' longer, so code that reads Text cannot count on the limit.
        ctrl.MaxLength = 100
        ' A value of 151.0 with UnitType.Pixel renders as width: 151px. The other three numeric
        ' inputs in this section use the same width, so their column lines up.
        ctrl.Width = New Unit(151.0R, UnitType.Pixel)
        ctrl.Text = ""
        ' Hands the finished control and fixed values to __PageInspector_SetTraceData before
        ' returning. Across this file the last element is False for server controls and True for
        ' literal markup fragments.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 51005, 98, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Static markup that finishes the time-step row. It writes the hint after the textbox, closes
    ''' the cell and row, then opens the clock-drift row up to its open value cell, where the next
    ''' control renders. Its tags balance only together with its neighbours, so its text and its
    ''' position in the add sequence must change together.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control320() As LiteralControl
        Dim ctrl As New LiteralControl(" Generally 30 or 60 seconds" & vbCrLf &
            "                                                    </td>" & vbCrLf &
            "                                                </tr>" & vbCrLf &
            "                                                <tr>" & vbCrLf &
            "                                                    <td style=""vertical-align: top; height: 20px;""><strong>Token Clock Drift:</strong></td>" & vbCrLf &
            "                                                    <td style=""vertical-align: top; height: 20px; width: 3px;""></td>" & vbCrLf &
            "                                                    <td style=""vertical-align: top; height: 20px;"">" & vbCrLf &
            "                                                         ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 51103, 614, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Clock-drift input, built exactly like the time-step box. It renders inside the value cell
    ''' that the preceding literal left open.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlTOTPClockDrift() As TextBox
        Dim ctrl As New TextBox()
        TOTPClockDrift = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "TOTPClockDrift"
        ctrl.MaxLength = 100
        ctrl.Width = New Unit(151.0R, UnitType.Pixel)
        ctrl.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 51717, 100, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Writes the drift hint, closes that row, and opens the Counter row, leaving the value cell
    ''' open for HOTPUserCounter.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control321() As LiteralControl
        Dim ctrl As New LiteralControl(" How many seconds the user's token has drifted over time" & vbCrLf &
            "                                                    </td>" & vbCrLf &
            "                                                </tr>" & vbCrLf &
            "                                                <tr>" & vbCrLf &
            "                                                    <td style=""vertical-align: top; height: 20px;""><strong>Counter:</strong></td>" & vbCrLf &
            "                                                    <td style=""vertical-align: top; height: 20px; width: 3px;""></td>" & vbCrLf &
            "                                                    <td style=""vertical-align: top; height: 20px;"">" & vbCrLf &
            "                                                         ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 51817, 633, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Counter-value input for counter-based codes. It has the same 100-character browser limit and
    ''' 151-pixel width as the other numeric boxes.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlHOTPUserCounter() As TextBox
        Dim ctrl As New TextBox()
        HOTPUserCounter = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "HOTPUserCounter"
        ctrl.MaxLength = 100
        ctrl.Width = New Unit(151.0R, UnitType.Pixel)
        ctrl.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 52450, 101, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Ends the counter row and opens the HOTP Digits row, leaving its value cell open for
    ''' HOTPOTPDigits.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control322() As LiteralControl
        Dim ctrl As New LiteralControl(" What the current Counter is for the user's token" & vbCrLf &
            "                                                    </td>" & vbCrLf &
            "                                                </tr>" & vbCrLf &
            "                                                <tr>" & vbCrLf &
            "                                                    <td style=""vertical-align: top; height: 20px;""><strong>HOTP Digits:</strong></td>" & vbCrLf &
            "                                                    <td style=""vertical-align: top; height: 20px; width: 3px;""></td>" & vbCrLf &
            "                                                    <td style=""vertical-align: top; height: 20px;"">" & vbCrLf &
            "                                                         ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 52551, 630, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Digit-count input. Text starts empty, so the box shows a value only if other page code fills
    ''' it in.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlHOTPOTPDigits() As TextBox
        Dim ctrl As New TextBox()
        HOTPOTPDigits = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "HOTPOTPDigits"
        ctrl.MaxLength = 100
        ctrl.Width = New Unit(151.0R, UnitType.Pixel)
        ctrl.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 53181, 99, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Writes the digits hint, then closes the last settings row and the whole settings table. It
    ''' then opens a second single-row table and its first cell. That cell holds the secret-key
    ''' label, box and buttons, and __BuildControl__control327 closes it.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control323() As LiteralControl
        Dim ctrl As New LiteralControl(" Generally 6 or 8 digits (for Counter-Based authentication)" & vbCrLf &
            "                                                    </td>" & vbCrLf &
            "                                                </tr>" & vbCrLf &
            "                                            </table>" & vbCrLf &
            "                                            <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf &
            "                                                <tr>" & vbCrLf &
            "                                                    <td style=""vertical-align: top; padding-top: 10px;"">" & vbCrLf &
            "                                                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 53280, 541, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Font.Bold is set after the skin is applied, so the "Secret Key: " label renders bold
    ''' whatever the skin says.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel19() As Label
        Dim ctrl As New Label()
        Label19 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label19"
        ctrl.Font.Bold = True
        ctrl.Text = "Secret Key: "
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 53821, 88, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Secret-key box. Unlike the numeric inputs, it sets neither MaxLength nor Text, so no
    ''' maxlength attribute is rendered and Text keeps the TextBox default. Its width is 300 pixels
    ''' rather than 151.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlOTPSecretKey() As TextBox
        Dim ctrl As New TextBox()
        OTPSecretKey = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "OTPSecretKey"
        ctrl.Width = New Unit(300.0R, UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 53909, 74, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Puts one non-breaking space plus indentation between the key box and the Show button.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control324() As LiteralControl
        Dim ctrl As New LiteralControl(" &nbsp;" & vbCrLf &
            "                                                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 53983, 65, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' For each RadButton, SkinID is set before ApplyStyleSheetSkin because the skin lookup reads
    ''' SkinID during that call. Setting it afterwards would leave the Metro skin unapplied.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlShowOTPSecretButton() As Telerik.Web.UI.RadButton
        Dim ctrl As New Telerik.Web.UI.RadButton()
        ShowOTPSecretButton = ctrl
        ctrl.SkinID = "Metro"
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ShowOTPSecretButton"
        ctrl.Text = "Show"
        ctrl.ToolTip = "Click to show your Secret Key"
        ' SetAttribute through IAttributeAccessor writes a raw style attribute onto the rendered
        ' button, here margin-top: -2px. All three buttons use the same value, so they sit level
        ' with one another.
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-top: -2px;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 54048, 172, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Holds only a line break and indentation between the Show and Generate buttons, so it affects
    ''' HTML whitespace only.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control325() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf &
            "                                                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 54220, 58, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Same construction as ShowOTPSecretButton, differing only in ID, Text and ToolTip.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlGenerateOTPSecretButton() As Telerik.Web.UI.RadButton
        Dim ctrl As New Telerik.Web.UI.RadButton()
        GenerateOTPSecretButton = ctrl
        ctrl.SkinID = "Metro"
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenerateOTPSecretButton"
        ctrl.Text = "Generate"
        ctrl.ToolTip = "Click to generate a new random Secret Key"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-top: -2px;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 54278, 192, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Holds only whitespace between the Generate and Clear buttons.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control326() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf &
            "                                                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 54470, 58, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Third button, built the same way. The page field ClearOTPSecretButton is assigned before the
    ''' skin, so it refers to this instance.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlClearOTPSecretButton() As Telerik.Web.UI.RadButton
        Dim ctrl As New Telerik.Web.UI.RadButton()
        ClearOTPSecretButton = ctrl
        ctrl.SkinID = "Metro"
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ClearOTPSecretButton"
        ctrl.Text = "Clear"
        ctrl.ToolTip = "Click to clear the user's Secret Key"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-top: -2px;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 54528, 181, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Adds a line break under the buttons, closes the left cell, and opens the right cell with
    ''' 40px left padding. The barcode renders in that cell.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control327() As LiteralControl
        Dim ctrl As New LiteralControl("<br />" & vbCrLf &
            "                                                    </td>" & vbCrLf &
            "                                                    <td style=""vertical-align: top; padding-left: 40px;"">" & vbCrLf &
            "                                                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 54709, 230, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Receives the barcode's QRCodeSettings object and sets nothing on it, so the QR code keeps
    ''' that object's default values.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control328(ByVal settings As Telerik.Web.UI.Barcode.QRCodeSettings)
    End Sub

    ''' <summary>
    ''' Square QR barcode, 220 by 220 pixels, shown beside the key controls.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlOTPBarcode() As Telerik.Web.UI.RadBarcode
        Dim ctrl As New Telerik.Web.UI.RadBarcode()
        OTPBarcode = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "OTPBarcode"
        ctrl.Type = Telerik.Web.UI.BarcodeType.QRCode
        ctrl.Width = New Unit(220.0R, UnitType.Pixel)
        ctrl.Height = New Unit(220.0R, UnitType.Pixel)
        ' Raw style that moves the barcode up 7 pixels, in the same way the buttons' style moves
        ' them up 2.
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-top: -7px;")
        ' Called after Type is set to QRCode and passes ctrl.QRCodeSettings. Any configuration
        ' made in __BuildControl__control328 therefore lands on this barcode's own settings
        ' object.
        Me.__BuildControl__control328(ctrl.QRCodeSettings)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 54939, 159, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Closes the right cell, the row, the second table, a div and a fieldset, then adds a line
    ''' break. This fragment balances the markup opened earlier in the section, so trimming it
    ''' breaks the page layout below.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control329() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf &
            "                                                    </td>      " & vbCrLf &
            "                                                </tr>" & vbCrLf &
            "                                            </table>" & vbCrLf &
            "                                        </div>" & vbCrLf &
            "                                    </fieldset>" & vbCrLf &
            "                                    <br />" & vbCrLf &
            "                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 55098, 349, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Assembles the one-time-password block as a div. Its children are added through
    ''' AddParsedSubObject in exactly the order they render, alternating markup literals with
    ''' controls: for example TOTPTimeStep, then control320, whose text closes that row and opens
    ''' the clock-drift row, then TOTPClockDrift. Moving, removing or inserting a call without
    ''' adjusting the neighbouring literals leaves table tags unbalanced.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlOneTimePasswordSettings() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        OneTimePasswordSettings = ctrl
        ctrl.ID = "OneTimePasswordSettings"
        ' The div starts with display: block, so the section is shown unless other code changes
        ' its style.
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: block;")
        ' The opening literal is built before the parser cast and added first, so it renders ahead
        ' of the OTPType control.
        Dim introLiteral As LiteralControl = Me.__BuildControl__control314()
        ' Casting to IParserAccessor lets the children be added as parsed content. This is the
        ' same path the page parser uses for markup nested inside a tag.
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(introLiteral)
        parser.AddParsedSubObject(Me.__BuildControlOTPType())
        parser.AddParsedSubObject(Me.__BuildControl__control319())
        parser.AddParsedSubObject(Me.__BuildControlTOTPTimeStep())
        parser.AddParsedSubObject(Me.__BuildControl__control320())
        parser.AddParsedSubObject(Me.__BuildControlTOTPClockDrift())
        parser.AddParsedSubObject(Me.__BuildControl__control321())
        parser.AddParsedSubObject(Me.__BuildControlHOTPUserCounter())
        parser.AddParsedSubObject(Me.__BuildControl__control322())
        parser.AddParsedSubObject(Me.__BuildControlHOTPOTPDigits())
        parser.AddParsedSubObject(Me.__BuildControl__control323())
        parser.AddParsedSubObject(Me.__BuildControlLabel19())
        parser.AddParsedSubObject(Me.__BuildControlOTPSecretKey())
        parser.AddParsedSubObject(Me.__BuildControl__control324())
        parser.AddParsedSubObject(Me.__BuildControlShowOTPSecretButton())
        parser.AddParsedSubObject(Me.__BuildControl__control325())
        parser.AddParsedSubObject(Me.__BuildControlGenerateOTPSecretButton())
        parser.AddParsedSubObject(Me.__BuildControl__control326())
        parser.AddParsedSubObject(Me.__BuildControlClearOTPSecretButton())
        parser.AddParsedSubObject(Me.__BuildControl__control327())
        parser.AddParsedSubObject(Me.__BuildControlOTPBarcode())
        parser.AddParsedSubObject(Me.__BuildControl__control329())
        ' Trace data for the div is recorded only after all 22 children are added, so it refers to
        ' the fully built block.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 48441, 7012, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Contains only two line breaks and spaces, so it affects HTML whitespace only.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control330() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & vbCrLf &
            "                     ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 55453, 25, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Opens the RADIUS Username fieldset, its padded div, the instruction text and the bold label.
    ''' It ends exactly where RADIUSUserName renders. The tabs and spaces in the label line change
    ''' only whitespace.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control331() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf &
            "                        <fieldset style=""width: 900px; height: 100%;"">" & vbCrLf &
            "                        <legend>RADIUS Username</legend>" & vbCrLf &
            "                            <div style=""padding: 10px;"">" & vbCrLf &
            "                                Please specify the user's RADIUS Username value below." & vbCrLf &
            "                                <br /><br />" & vbCrLf &
            vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & "    <strong>RADIUS Username:</strong>&nbsp;" & vbCrLf &
            "                                    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 55542, 412, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' RADIUS username box. Visible is set to True explicitly, which is already the value for a new
    ''' control. Its width is 200 pixels, not the 151 used by the OTP number boxes.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRADIUSUserName() As TextBox
        Dim ctrl As New TextBox()
        RADIUSUserName = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RADIUSUserName"
        ctrl.Visible = True
        ctrl.Width = New Unit(200.0R, UnitType.Pixel)
        ctrl.Text = ""
        ctrl.MaxLength = 100
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 55954, 115, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Closes the div and fieldset opened by __BuildControl__control331 and adds a trailing line
    ''' break.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control332() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf &
            "                            </div>" & vbCrLf &
            "                        </fieldset>" & vbCrLf &
            "                        <br />" & vbCrLf &
            "                    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 56069, 127, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Wraps the RADIUS section in a div in three steps: opening literal, textbox, closing literal.
    ''' The literals must stay paired around the textbox. SecurIDSettings uses the same three-part
    ''' shape.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRADIUSSettings() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        RADIUSSettings = ctrl
        ctrl.ID = "RADIUSSettings"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: block;")
        Dim introLiteral As LiteralControl = Me.__BuildControl__control331()
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(introLiteral)
        parser.AddParsedSubObject(Me.__BuildControlRADIUSUserName())
        parser.AddParsedSubObject(Me.__BuildControl__control332())
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 55478, 724, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Whitespace-only separator, two line breaks and indentation.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control333() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & vbCrLf &
            "                     ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 56202, 25, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Opens the SecurID fieldset, its div, the instructions and the bold label, with the same
    ''' layout as the RADIUS section.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control334() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf &
            "                        <fieldset style=""width: 900px; height: 100%;"">" & vbCrLf &
            "                        <legend>SecurID UserID</legend>" & vbCrLf &
            "                            <div style=""padding: 10px;"">" & vbCrLf &
            "                                Please specify the user's SecurID UserID value below." & vbCrLf &
            "                                <br /><br />" & vbCrLf &
            vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & "    <strong>SecurID UserID:</strong>&nbsp;" & vbCrLf &
            "                                    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 56292, 409, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' SecurID user box, with the same skin, visibility, 200-pixel width, empty Text and
    ''' 100-character browser limit as RADIUSUserName.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlSecurIDUserID() As TextBox
        Dim ctrl As New TextBox()
        SecurIDUserID = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SecurIDUserID"
        ctrl.Visible = True
        ctrl.Width = New Unit(200.0R, UnitType.Pixel)
        ctrl.Text = ""
        ctrl.MaxLength = 100
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 56701, 114, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Closes the SecurID div and fieldset and adds a line break.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control335() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf &
            "                            </div>" & vbCrLf &
            "                        </fieldset>" & vbCrLf &
            "                        <br />" & vbCrLf &
            "                    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 56815, 127, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the SecurID section in the same order as RADIUSSettings: opening literal first, then
    ''' the textbox, then the closing literal, all rendered inside a div that starts with display:
    ''' block.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlSecurIDSettings() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        SecurIDSettings = ctrl
        ctrl.ID = "SecurIDSettings"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: block;")
        Dim introLiteral As LiteralControl = Me.__BuildControl__control334()
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(introLiteral)
        parser.AddParsedSubObject(Me.__BuildControlSecurIDUserID())
        parser.AddParsedSubObject(Me.__BuildControl__control335())
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 56227, 721, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Whitespace-only separator of two line breaks and 20 spaces, one space shorter than the
    ''' earlier separators. This only changes indentation.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control336() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & vbCrLf &
            "                    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 56948, 24, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Opens the AuthAnvil fieldset, padded div, instruction text and bold label, ending where
    ''' AuthAnvilUsername renders.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control337() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf &
            "                        <fieldset style=""width: 900px; height: 100%;"">" & vbCrLf &
            "                        <legend>AuthAnvil Username</legend>" & vbCrLf &
            "                            <div style=""padding: 10px;"">" & vbCrLf &
            "                                Please specify the user's Auth Anvil Username value below." & vbCrLf &
            "                                <br /><br />" & vbCrLf &
            vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & "    <strong>AuthAnvil Username:</strong>&nbsp;" & vbCrLf &
            "                                    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 57039, 422, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' AuthAnvil username box with the same properties as the RADIUS and SecurID boxes. All three
    ''' render as 200-pixel inputs limited to 100 characters in the browser.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlAuthAnvilUsername() As TextBox
        Dim ctrl As New TextBox()
        AuthAnvilUsername = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AuthAnvilUsername"
        ctrl.Visible = True
        ctrl.Width = New Unit(200.0R, UnitType.Pixel)
        ctrl.Text = ""
        ctrl.MaxLength = 100
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 57461, 118, False})
        Return ctrl
    End Function
End Class
End Namespace
