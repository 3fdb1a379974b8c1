Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class admin_users_edit_aspx
    Inherits Global.admin_users_edit

    ''' <summary>
    ''' Each item builder follows the same three steps: it creates the item, applies the page's
    ''' stylesheet skin, and then sets Text and Value, so these explicit settings win over any
    ''' values the skin supplied. The builder does not attach the item to anything; it only returns
    ''' it, and the list builder below adds it to the combo.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control296() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "RSA SecurID Authentication"
        ' Value is a string, so code that reads the chosen method gets text such as "6", not an
        ' integer. The values in this list are not consecutive, so a method cannot be found by
        ' counting.
        item.Value = "6"
        ' The new item and a fixed array go to the trace call. Items and server controls pass
        ' False as the last element, and every literal builder below passes True.
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 44549, 71, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control297() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "ScramblePad Authentication"
        ' Value "7" comes right after "6" here, but the values that follow jump by two or more.
        ' Any code that maps numbers to methods has to use these exact strings.
        item.Value = "7"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 44662, 71, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control298() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Email Temporary Pin Code"
        item.Value = "10"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 44775, 70, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control299() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "AuthAnvil Authentication"
        ' The Text is what the user sees in the menu. Renaming it changes only the label; saved
        ' selections are tied to the Value "12".
        item.Value = "12"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 44887, 70, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control300() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Duo Push Authentication"
        item.Value = "14"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 44999, 69, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control301() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "SafeNet Authentication"
        ' A selection of this item reports "16" through the combo's selected value, whatever its
        ' position in the list.
        item.Value = "16"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 45110, 68, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control302() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "One-Time Password"
        ' Value "18" is followed in the list by Value "8", so menu order and numeric order differ
        ' from this point on.
        item.Value = "18"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 45220, 63, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control303() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Separate Password"
        ' This item is index 21 (zero-based) because the list builder adds it twenty-second. A
        ' lookup by SelectedIndex finds it at 21, while a lookup by SelectedValue finds it as "8".
        ' Sorting the items by value would move it far up the menu.
        item.Value = "8"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 45325, 62, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control304() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "SAML2 Authentication"
        item.Value = "19"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 45429, 66, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control305() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "RADIUS Authentication"
        ' Last entry, at index 23. It carries the highest value, "21".
        item.Value = "21"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 45537, 67, False})
        Return item
    End Function

    ''' <summary>
    ''' Fills the given collection with 24 items in call order, and that order is the order of the
    ''' drop-down. Adding, removing or moving a call shifts the index of every later item but leaves
    ''' each Value unchanged. Code that stores values is unaffected by such a change; code that
    ''' stores indexes is affected.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control281(ByVal items As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        items.Add(Me.__BuildControl__control282())
        items.Add(Me.__BuildControl__control283())
        items.Add(Me.__BuildControl__control284())
        items.Add(Me.__BuildControl__control285())
        items.Add(Me.__BuildControl__control286())
        items.Add(Me.__BuildControl__control287())
        items.Add(Me.__BuildControl__control288())
        items.Add(Me.__BuildControl__control289())
        items.Add(Me.__BuildControl__control290())
        items.Add(Me.__BuildControl__control291())
        items.Add(Me.__BuildControl__control292())
        items.Add(Me.__BuildControl__control293())
        items.Add(Me.__BuildControl__control294())
        items.Add(Me.__BuildControl__control295())
        items.Add(Me.__BuildControl__control296())
        items.Add(Me.__BuildControl__control297())
        items.Add(Me.__BuildControl__control298())
        items.Add(Me.__BuildControl__control299())
        items.Add(Me.__BuildControl__control300())
        items.Add(Me.__BuildControl__control301())
        items.Add(Me.__BuildControl__control302())
        items.Add(Me.__BuildControl__control303())
        items.Add(Me.__BuildControl__control304())
        items.Add(Me.__BuildControl__control305())
    End Sub

    ''' <summary>
    ''' Builds the authentication-method combo. It stores the combo in the page field before
    ''' configuring it, then sets appearance and size, and fills the items last.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlAuthenticationOption() As Global.Telerik.Web.UI.RadComboBox
        Dim combo As New Global.Telerik.Web.UI.RadComboBox()
        ' The field assignment is what lets code-behind read the selected method by name. Without
        ' it, the field would stay unset even though the control renders.
        Me.AuthenticationOption = combo
        ' The skin is applied before the explicit ID, Skin and size settings, so those settings
        ' override any theme values for the same properties.
        combo.ApplyStyleSheetSkin(Me)
        combo.ID = "AuthenticationOption"
        ' Skin selects the Telerik visual skin by name. It is separate from the ASP.NET SkinID
        ' that the buttons below set before applying their skin.
        combo.Skin = "Metro"
        ' AutoPostBack is not set here, unlike OTPType, so a change of method is sent with the
        ' next postback rather than at once.
        combo.CausesValidation = False
        combo.Width = New Global.System.Web.UI.WebControls.Unit(300R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' With MaxHeight at 300 pixels, the open list of 24 items scrolls instead of growing past
        ' that height.
        combo.MaxHeight = New Global.System.Web.UI.WebControls.Unit(300R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' The style is written as a raw attribute through IAttributeAccessor, giving the control
        ' top padding without a CSS class.
        CType(combo, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 5px;")
        ' The combo's own Items collection is passed in, so the items are added directly to the
        ' control that renders them. This happens after the combo's own properties are set.
        Me.__BuildControl__control281(combo.Items)
        Me.__PageInspector_SetTraceData(New Object() {combo, Nothing, 42580, 3130, False})
        Return combo
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control306() As Global.System.Web.UI.LiteralControl
        ' The string closes the table cell that holds the method combo, adds a 25-pixel spacer
        ' cell and a cell with a red note about logging out, and then closes the row, table, inner
        ' div and fieldset that earlier markup opened. Any edit must keep these closing tags
        ' matched with their openers.
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                                </td>" & vbCrLf &
            "                                <td valign=""top"" style=""width: 25px;"">&nbsp;</td>" & vbCrLf &
            "                                <td valign=""top"">" & vbCrLf &
            "                                    <div style=""color: Red;"">Please Note:</div>" & vbCrLf &
            "                                    When using the default Passthrough authentication method, the only true way to expire a user's login credentials after logging out is to close the browser window. Clicking on the " & vbCrLf &
            "                                    'Log Back In' button, or refreshing the page, simply re-authenticates the user. Please make your users aware of this if they log into Passwordstate from different computers to their own." & vbCrLf &
            "                                </td>" & vbCrLf &
            "                            </tr>" & vbCrLf &
            "                            </table>" & vbCrLf &
            "                            <br />" & vbCrLf &
            "                        </div>" & vbCrLf &
            "                    </fieldset>" & vbCrLf &
            vbCrLf &
            "                    <br />" & vbCrLf &
            vbCrLf &
            "                    ")
        ' True as the last trace element marks this entry as a literal, as for every
        ' LiteralControl here.
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 45710, 962, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control307() As Global.System.Web.UI.LiteralControl
        ' Opens the pin fieldset and its padded inner div and ends with the pin label. Both stay
        ' open until the literal built in control312 closes them, so every control added between
        ' the two renders inside the fieldset.
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                        <fieldset style=""width: 900px; height: 100%;"">" & vbCrLf &
            "                        <legend>ScramblePad Pin Number</legend>" & vbCrLf &
            "                            <div style=""padding: 10px;"">" & vbCrLf &
            "                                If you have chosen to use ScramblePad Authentication, please specify a Pin Number for the user to use." & vbCrLf &
            "                                <br /><br />" & vbCrLf &
            vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & "    <strong>ScramblePad Pin Number: </strong>")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 46741, 431, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the pin box and stores it in the page field, so server code can set or read its text
    ''' and its enabled state.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlScramblePadPin() As Global.System.Web.UI.WebControls.TextBox
        Dim textBox As New Global.System.Web.UI.WebControls.TextBox()
        Me.ScramblePadPin = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "ScramblePadPin"
        textBox.Visible = True
        textBox.Width = New Global.System.Web.UI.WebControls.Unit(130R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' Password mode renders a masked input. ASP.NET does not write a password box's Text back
        ' into the page, so a pin set on the server does not appear in the rendered input.
        textBox.TextMode = Global.System.Web.UI.WebControls.TextBoxMode.Password
        ' Disabled, so the user cannot type in it. Browsers leave disabled inputs out of the
        ' posted form, so no typed pin arrives from this box unless it is enabled first.
        textBox.Enabled = False
        Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 47172, 127, False})
        Return textBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control308() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl("&nbsp;&nbsp;" & vbCrLf &
            "                                 ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 47299, 47, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlEmailScramblePadPinButton() As Global.Telerik.Web.UI.RadButton
        Dim button As New Global.Telerik.Web.UI.RadButton()
        Me.EmailScramblePadPinButton = button
        ' SkinID is set before ApplyStyleSheetSkin because the skin is looked up by SkinID.
        ' Setting it afterwards would leave the default skin applied.
        button.SkinID = "Metro"
        button.ApplyStyleSheetSkin(Me)
        button.ID = "EmailScramblePadPinButton"
        button.Text = "Email"
        button.ToolTip = "Email the user their Pin Number"
        ' With CausesValidation off, clicking Email posts back without running the page
        ' validators, so unrelated invalid fields do not block it.
        button.CausesValidation = False
        CType(button, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-top: -2px;")
        Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 47346, 207, False})
        Return button
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control309() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                                 ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 47553, 35, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGeneratePinButton() As Global.Telerik.Web.UI.RadButton
        Dim button As New Global.Telerik.Web.UI.RadButton()
        ' The page field lets code-behind attach a click handler and enable or disable the button.
        Me.GeneratePinButton = button
        button.SkinID = "Metro"
        button.ApplyStyleSheetSkin(Me)
        button.ID = "GeneratePinButton"
        button.Text = "New"
        ' The tooltip tells the user the new pin is saved as soon as it is generated. This text is
        ' the only warning the page gives before the click.
        button.ToolTip = "Click to generate a new ScramblePad Pin Number - this will be saved as soon as you generate the pin."
        ' Like Email, this button posts back without running validators.
        button.CausesValidation = False
        CType(button, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-top: -2px;")
        Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 47588, 266, False})
        Return button
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control310() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                                 ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 47854, 35, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlClearPinButton() As Global.Telerik.Web.UI.RadButton
        Dim button As New Global.Telerik.Web.UI.RadButton()
        Me.ClearPinButton = button
        button.SkinID = "Metro"
        button.ApplyStyleSheetSkin(Me)
        button.ID = "ClearPinButton"
        button.Text = "Clear"
        ' Clear is the only one of the three buttons given a fixed width, 55 pixels; Email and New
        ' set none.
        button.Width = New Global.System.Web.UI.WebControls.Unit(55R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        button.ToolTip = "Click to clear the user's Pin Number"
        ' Unlike Email and New, Clear does not set CausesValidation, so it keeps the control's
        ' default validation behaviour on click.
        CType(button, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-top: -2px;")
        Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 47889, 186, False})
        Return button
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control311() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl("&nbsp;&nbsp;" & vbCrLf &
            vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & "    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 48075, 25, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlScramblePadMinPinLength() As Global.System.Web.UI.WebControls.Label
        Dim label As New Global.System.Web.UI.WebControls.Label()
        Me.ScramblePadMinPinLength = label
        label.ApplyStyleSheetSkin(Me)
        label.ID = "ScramblePadMinPinLength"
        ' The built-in text has no number after the colon, so any minimum length the user sees has
        ' to be written into Text at run time.
        label.Text = "(Minimum length is : )"
        Me.__PageInspector_SetTraceData(New Object() {label, Nothing, 48100, 97, False})
        Return label
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control312() As Global.System.Web.UI.LiteralControl
        ' Closes the inner div and fieldset opened by the literal built in control307. The
        ' trailing br spaces this section from whatever follows.
        Dim literal As New Global.System.Web.UI.LiteralControl("                            " & vbCrLf &
            "                                <br />                   " & vbCrLf &
            "                            </div>" & vbCrLf &
            "                        </fieldset>" & vbCrLf &
            "                        <br />" & vbCrLf &
            "                    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 48197, 214, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the server-side div that wraps the whole pin section, so the section can be shown or
    ''' hidden as one unit.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlScramblePadSettings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim div As New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        ' Because the div is stored in a field and has an ID, server code can change its style or
        ' Visible setting.
        Me.ScramblePadSettings = div
        div.ID = "ScramblePadSettings"
        ' With display: block the section shows by default. Changing the style to none hides it
        ' but keeps it in the page, whereas setting Visible to False leaves it out of the output
        ' entirely.
        CType(div, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: block;")
        ' Children are added through IParserAccessor in render order: opening markup, pin box,
        ' Email, New, Clear, the length label, then closing markup, with literal spacing between
        ' them. Reordering these calls moves controls outside or across the fieldset tags.
        Dim parser As Global.System.Web.UI.IParserAccessor = div
        parser.AddParsedSubObject(Me.__BuildControl__control307())
        parser.AddParsedSubObject(Me.__BuildControlScramblePadPin())
        parser.AddParsedSubObject(Me.__BuildControl__control308())
        parser.AddParsedSubObject(Me.__BuildControlEmailScramblePadPinButton())
        parser.AddParsedSubObject(Me.__BuildControl__control309())
        parser.AddParsedSubObject(Me.__BuildControlGeneratePinButton())
        parser.AddParsedSubObject(Me.__BuildControl__control310())
        parser.AddParsedSubObject(Me.__BuildControlClearPinButton())
        parser.AddParsedSubObject(Me.__BuildControl__control311())
        parser.AddParsedSubObject(Me.__BuildControlScramblePadMinPinLength())
        parser.AddParsedSubObject(Me.__BuildControl__control312())
        Me.__PageInspector_SetTraceData(New Object() {div, Nothing, 46672, 1745, False})
        Return div
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control313() As Global.System.Web.UI.LiteralControl
        ' Only blank lines and indentation, placed between the pin section and the one-time
        ' password section.
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf &
            vbCrLf &
            "                    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 48417, 24, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control314() As Global.System.Web.UI.LiteralControl
        ' Opens the one-time password fieldset, its explanatory text, and a table whose first row
        ' labels Token Type. The value cell is left open, so the next control added renders inside
        ' it.
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                                    <fieldset style=""width: 900px; height: 100%;"">" & vbCrLf &
            "                                    <legend>One-Time Password Settings</legend>" & vbCrLf &
            "                                        <div style=""padding: 10px;"">" & vbCrLf &
            "                                            Select which type of One-Time Password authentication method the user will use, and various settings as appropriate - these settings are only applicable if the One-Time Password Authentication option has been applied to the users account." & vbCrLf &
            "                                            <br /><br />" & vbCrLf &
            vbCrLf &
            "                                            <table style=""padding: 0px; border: 0px;"">" & vbCrLf &
            "                                                <tr>" & vbCrLf &
            "                                                    <td style=""vertical-align: top; height: 20px;""><strong>Token Type:</strong></td>" & vbCrLf &
            "                                                    <td style=""vertical-align: top; height: 20px; width: 3px;""></td>" & vbCrLf &
            "                                                    <td style=""vertical-align: top; height: 20px;"">" & vbCrLf &
            "                                                         ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 48514, 1133, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control316() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Time-Based"
        ' The token-type values run 0, 1, 2 in list order, so here index and value match, unlike
        ' in the authentication list.
        item.Value = "0"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 49915, 55, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control317() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Counter-Based"
        item.Value = "1"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 50032, 58, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control318() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Google Authenticator compatible"
        item.Value = "2"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 50152, 76, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control315(ByVal items As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        ' Adds the three token types in display order. Inserting an item before the end would
        ' break the match between index and value.
        items.Add(Me.__BuildControl__control316())
        items.Add(Me.__BuildControl__control317())
        items.Add(Me.__BuildControl__control318())
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlOTPType() As Global.Telerik.Web.UI.RadComboBox
        Dim combo As New Global.Telerik.Web.UI.RadComboBox()
        ' Stored before configuration, like AuthenticationOption, so handlers can read the chosen
        ' token type.
        Me.OTPType = combo
        combo.ApplyStyleSheetSkin(Me)
        combo.ID = "OTPType"
        combo.Skin = "Metro"
        combo.CausesValidation = False
        ' AutoPostBack makes a token-type change post back at once. With CausesValidation off,
        ' validators do not stop that postback, so the server can update dependent settings right
        ' away.
        combo.AutoPostBack = True
        combo.Width = New Global.System.Web.UI.WebControls.Unit(155R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' The open list is 220 pixels wide while the closed box is 155, so the longest item text
        ' fits when the list is open without widening the box.
        combo.DropDownWidth = New Global.System.Web.UI.WebControls.Unit(220R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control315(combo.Items)
        Me.__PageInspector_SetTraceData(New Object() {combo, Nothing, 49647, 779, False})
        Return combo
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control319() As Global.System.Web.UI.LiteralControl
        ' Closes the Token Type cell and row, then opens a Time Step row and leaves its value cell
        ' open for the control added next. It must pair with the closing markup that follows that
        ' control.
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                                                    </td>" & vbCrLf &
            "                                                </tr>" & vbCrLf &
            "                                                <tr>" & vbCrLf &
            "                                                    <td style=""vertical-align: top; height: 20px;""><strong>Time Step:</strong></td>" & vbCrLf &
            "                                                    <td style=""vertical-align: top; height: 20px; width: 3px;""></td>" & vbCrLf &
            "                                                    <td style=""vertical-align: top; height: 20px;"">" & vbCrLf &
            "                                                         ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 50426, 579, True})
        Return literal
    End Function

End Class
End Namespace
