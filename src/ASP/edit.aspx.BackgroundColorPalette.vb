Namespace ASP
Partial Public Class admin_users_edit_aspx
    Inherits Global.admin_users_edit

    '''<summary>
    '''__BuildControl__control266 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control266() As Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ' Applying the page's stylesheet skin before Text and Value are set means these explicit
        ' assignments win over anything the theme supplies for combo box items.
        ctrl.ApplyStyleSheetSkin(Me)
        ' Text is what the user sees, and Value is what the combo box reports as the selection on
        ' postback. Both hold the same palette name, so code that reads the selected value gets
        ' exactly "Opulent". A rename must change both strings, along with any code that compares
        ' against the old one.
        ctrl.Text = "Opulent"
        ctrl.Value = "Opulent"

        ' Passes the new item to the page's trace hook together with Nothing, two fixed integers
        ' and False. The item is then returned unchanged, so the hook does not alter what gets
        ' added to the list.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 38355, 58, False})
        ' Returned to __BuildControl__control254, which adds it as the twelfth entry, at index 11,
        ' of the background palette list.
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control267 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control267() As Telerik.Web.UI.RadComboBoxItem

        ' Same pattern as the Opulent item. Each call builds a fresh RadComboBoxItem, so calling
        ' this builder twice gives two distinct items with equal Text and Value.
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ' "Oriel" becomes the thirteenth entry, at index 12, because of where
        ' __BuildControl__control254 adds it. Nothing in this builder decides its position.
        ctrl.Text = "Oriel"
        ctrl.Value = "Oriel"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 38475, 54, False})
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control268 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control268() As Telerik.Web.UI.RadComboBoxItem

        ' Builds the "Origin" entry. The list's position for it comes only from the Add order in
        ' __BuildControl__control254.
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Origin"
        ' Value and Text must stay identical for the pattern used across this palette list, where
        ' the selected value is the visible palette name.
        ctrl.Value = "Origin"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 38591, 56, False})
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control269 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control269() As Telerik.Web.UI.RadComboBoxItem

        ' Builds the "Paper" entry, the fifteenth item, at index 14.
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ' As in the other item builders, the skin is applied first so the Text and Value assigned
        ' next are not overridden.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Paper"
        ctrl.Value = "Paper"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 38709, 54, False})
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control270 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control270() As Telerik.Web.UI.RadComboBoxItem

        ' Builds the "Solstice" entry, the sixteenth item, at index 15.
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Solstice"
        ctrl.Value = "Solstice"

        ' The two integers in the trace array differ for every control in this file. Nothing shown
        ' here reads them back.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 38825, 60, False})
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control271 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control271() As Telerik.Web.UI.RadComboBoxItem

        ' Builds the "Technic" entry, the seventeenth item, at index 16.
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ' Changing only this Text would leave the Value "Technic" in place, so code matching on
        ' the value would still work while the user sees the new label.
        ctrl.Text = "Technic"
        ctrl.Value = "Technic"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 38947, 58, False})
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control272 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control272() As Telerik.Web.UI.RadComboBoxItem

        ' Builds the "Trek" entry, the eighteenth item, at index 17.
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Trek"
        ctrl.Value = "Trek"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 39067, 52, False})
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control273 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control273() As Telerik.Web.UI.RadComboBoxItem

        ' Builds the "Urban" entry, the nineteenth item, at index 18.
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Urban"
        ctrl.Value = "Urban"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 39181, 54, False})
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control274 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control274() As Telerik.Web.UI.RadComboBoxItem

        ' Builds the "Verve" entry, the last one added, at index 19, so it appears at the bottom
        ' of the drop-down.
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Verve"
        ctrl.Value = "Verve"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 39297, 54, False})
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control254 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control254(ByVal __ctrl As Telerik.Web.UI.RadComboBoxItemCollection)

        ' Fills the palette list in a fixed order. Each builder call creates one item and Add
        ' appends it, so the n-th call becomes the n-th entry. The collection belongs to the combo
        ' box that __BuildControlBackgroundColorPalette has just created, so it is empty on entry.
        Dim __ctrl1 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control255()

        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control256()

        __ctrl.Add(__ctrl2)

        Dim __ctrl3 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control257()

        __ctrl.Add(__ctrl3)

        Dim __ctrl4 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control258()

        __ctrl.Add(__ctrl4)

        Dim __ctrl5 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control259()

        __ctrl.Add(__ctrl5)

        Dim __ctrl6 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control260()

        __ctrl.Add(__ctrl6)

        Dim __ctrl7 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control261()

        __ctrl.Add(__ctrl7)

        Dim __ctrl8 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control262()

        __ctrl.Add(__ctrl8)

        Dim __ctrl9 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control263()

        __ctrl.Add(__ctrl9)

        Dim __ctrl10 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control264()

        __ctrl.Add(__ctrl10)

        Dim __ctrl11 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control265()

        __ctrl.Add(__ctrl11)

        ' From here to the end are the entries built in this file, "Opulent" through "Verve", at
        ' indexes 11 to 19.
        Dim __ctrl12 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control266()

        __ctrl.Add(__ctrl12)

        Dim __ctrl13 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control267()

        __ctrl.Add(__ctrl13)

        Dim __ctrl14 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control268()

        __ctrl.Add(__ctrl14)

        Dim __ctrl15 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control269()

        __ctrl.Add(__ctrl15)

        Dim __ctrl16 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control270()

        __ctrl.Add(__ctrl16)

        Dim __ctrl17 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control271()

        __ctrl.Add(__ctrl17)

        Dim __ctrl18 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control272()

        __ctrl.Add(__ctrl18)

        Dim __ctrl19 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control273()

        __ctrl.Add(__ctrl19)

        Dim __ctrl20 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control274()

        ' After this Add the list holds twenty entries. Nothing here removes or checks for
        ' duplicates, so adding a builder call twice would show that palette twice.
        __ctrl.Add(__ctrl20)

    End Sub

    '''<summary>
    '''__BuildControlBackgroundColorPalette control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlBackgroundColorPalette() As Telerik.Web.UI.RadComboBox

        Dim ctrl As Telerik.Web.UI.RadComboBox
        ctrl = New Telerik.Web.UI.RadComboBox

        ' The instance is stored in the page field before anything else. That field is how the
        ' code-behind reads the selection and handles events. A second build would overwrite it
        ' with the newer instance.
        Me.BackgroundColorPalette = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "BackgroundColorPalette"
        ' Skin is set after ApplyStyleSheetSkin, so this explicit "Metro" skin takes precedence
        ' over any skin the theme assigns to this control.
        ctrl.Skin = "Metro"
        ' Gives a fixed width of 200 pixels, the same width the color picker below uses, so the
        ' two controls line up.
        ctrl.Width = New System.Web.UI.WebControls.Unit(200.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ' AutoPostBack makes each change of selection post back to the server immediately, where
        ' the page can react to the newly chosen palette name.
        ctrl.AutoPostBack = True
        ' With CausesValidation False, this postback does not run the page's validators. An
        ' invalid field elsewhere on the form therefore cannot block a palette change.
        ctrl.CausesValidation = False
        ' Items are added only after the combo box's properties are set, through its own Items
        ' collection. See __BuildControl__control254 for their order.
        Me.__BuildControl__control254(ctrl.Items)

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 36800, 2693, False})
        ' The caller, __BuildControlBackgroundColorPalettePanel, adds this combo box as the second
        ' child of the AJAX panel.
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control275 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control275() As System.Web.UI.LiteralControl

        Dim ctrl As System.Web.UI.LiteralControl
        ' Two line breaks and then a bold caption. In the panel this literal sits between the
        ' palette combo box and the color picker, so the caption labels the picker that follows
        ' it.
        ctrl = New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <strong>Page Background Color:</strong>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    ")

        ' The last slot is True here, as in every literal builder in this file, while the builders
        ' for server controls and combo box items pass False.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 39493, 213, True})
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControlBackgroundPalettePreview control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlBackgroundPalettePreview() As Telerik.Web.UI.RadColorPicker

        Dim ctrl As Telerik.Web.UI.RadColorPicker
        ctrl = New Telerik.Web.UI.RadColorPicker

        ' Storing the picker in the page field lets the code-behind set or read its color, for
        ' example after the palette combo box posts back.
        Me.BackgroundPalettePreview = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "BackgroundPalettePreview"
        ' EnableCustomColor lets the user choose a color outside the preset swatches. Code that
        ' reads the picker's value therefore cannot assume it is one of the preset colors.
        ctrl.EnableCustomColor = True
        ctrl.Skin = "Metro"
        ' The preset is given as the integer 7 cast to ColorPreset. Swapping in a named enum
        ' member keeps the same behaviour only if that member's value is 7.
        ctrl.Preset = CType(7, Telerik.Web.UI.ColorPreset)
        ' The width matches the 200-pixel palette combo box above.
        ctrl.Width = New System.Web.UI.WebControls.Unit(200.0R, System.Web.UI.WebControls.UnitType.Pixel)

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 39706, 212, False})
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control276 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control276() As System.Web.UI.LiteralControl

        Dim ctrl As System.Web.UI.LiteralControl
        ' Only a line break and indentation. It follows the color picker as the panel's last child
        ' and carries no markup.
        ctrl = New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 39918, 58, True})
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControlBackgroundColorPalettePanel control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlBackgroundColorPalettePanel() As Telerik.Web.UI.RadAjaxPanel

        Dim ctrl As Telerik.Web.UI.RadAjaxPanel
        ctrl = New Telerik.Web.UI.RadAjaxPanel

        ' Sets the page field for the AJAX panel first, so the code-behind can reach the panel
        ' that wraps the background palette controls.
        Me.BackgroundColorPalettePanel = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "BackgroundColorPalettePanel"

        ' Children are attached through IParserAccessor.AddParsedSubObject, the same path the page
        ' parser uses. They become the panel's child controls, and render, in the exact order
        ' added below.
        Dim __parser As System.Web.UI.IParserAccessor = ctrl

        Dim __ctrl As System.Web.UI.LiteralControl
        ' The opening literal from __BuildControl__control253 goes first, so its markup comes
        ' before the palette combo box.
        __ctrl = Me.__BuildControl__control253
        __parser.AddParsedSubObject(__ctrl)

        Dim __ctrl1 As Telerik.Web.UI.RadComboBox
        ' The combo box and the color picker are children of the same AJAX panel. The postback
        ' that the combo box's AutoPostBack raises goes through this panel, which lets the picker
        ' be refreshed in place instead of reloading the whole page.
        __ctrl1 = Me.__BuildControlBackgroundColorPalette

        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As System.Web.UI.LiteralControl
        __ctrl2 = Me.__BuildControl__control275
        ' The caption literal has to stay between the combo box and the picker. Otherwise the
        ' "Page Background Color:" label would end up beside the wrong control.
        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As Telerik.Web.UI.RadColorPicker
        __ctrl3 = Me.__BuildControlBackgroundPalettePreview

        ' The picker is added fourth. Because it shares the panel with the combo box, a
        ' server-side handler for the palette selection can update it within the same partial
        ' refresh.
        __parser.AddParsedSubObject(__ctrl3)

        Dim __ctrl4 As System.Web.UI.LiteralControl
        __ctrl4 = Me.__BuildControl__control276
        ' The trailing whitespace literal is the panel's last child. Anything added after it
        ' renders after this whitespace, still inside the panel.
        __parser.AddParsedSubObject(__ctrl4)

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 36672, 3327, False})
        ' Returned to __BuildControlColorThemePage, which adds this panel as one of its last
        ' children.
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control277 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control277() As System.Web.UI.LiteralControl

        Dim ctrl As System.Web.UI.LiteralControl
        ' Closes table cells, adds the note recommending light backgrounds, and then closes a
        ' table, a fieldset, a cell, a row, another table and a div. These closing tags balance
        ' only while the matching opening tags in the earlier literals of this tab stay in place.
        ctrl = New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <td style=""" & _
                "vertical-align: top; width: 30px;""></td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <td style=""" & _
                "vertical-align: top;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                         <strong>Note:</strong>" & _
                " It is recommended you use white or light background colors for better readabili" & _
                "ty." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                " & _
                "                </tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            </table>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "             " & _
                "                           </fieldset>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "           " & _
                "                     </tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            </table>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    ")

        ' This literal is the last child of the color theme page view, so its closing tags end
        ' that tab's HTML.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 39999, 814, True})
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControlColorThemePage control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlColorThemePage() As Telerik.Web.UI.RadPageView

        Dim ctrl As Telerik.Web.UI.RadPageView
        ctrl = New Telerik.Web.UI.RadPageView

        ' Stores the page view in the ColorThemePage field, so the code-behind can refer to this
        ' tab's container.
        Me.ColorThemePage = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ColorThemePage"

        ' Every child below is attached in order through the parser interface. Literal markup and
        ' server controls alternate, so the page view renders them in exactly this sequence.
        Dim __parser As System.Web.UI.IParserAccessor = ctrl

        Dim __ctrl As System.Web.UI.LiteralControl
        ' Opening markup for the tab comes first. The closing tags emitted last by
        ' __BuildControl__control277 rely on it.
        __ctrl = Me.__BuildControl__control221
        __parser.AddParsedSubObject(__ctrl)

        Dim __ctrl2 As System.Web.UI.WebControls.RadioButtonList
        ' The ChooseColorTheme radio button list is placed between literals, so it renders inside
        ' whatever markup __BuildControl__control221 opened.
        __ctrl2 = Me.__BuildControlChooseColorTheme

        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As System.Web.UI.LiteralControl
        __ctrl3 = Me.__BuildControl__control225
        __parser.AddParsedSubObject(__ctrl3)

        Dim __ctrl7 As System.Web.UI.WebControls.Image
        ' The first alert image follows the theme choice. Its visibility is set in the builder for
        ' ColorThemeAlert1, not here.
        __ctrl7 = Me.__BuildControlColorThemeAlert1

        __parser.AddParsedSubObject(__ctrl7)

        Dim __ctrl10 As System.Web.UI.LiteralControl
        __ctrl10 = Me.__BuildControl__control226
        __parser.AddParsedSubObject(__ctrl10)

        Dim __ctrl11 As Telerik.Web.UI.RadAjaxPanel
        ' The base palette gets its own AJAX panel, separate from the background palette panel
        ' added later in this method.
        __ctrl11 = Me.__BuildControlBaseColorPalettePanel

        __parser.AddParsedSubObject(__ctrl11)

        Dim __ctrl36 As System.Web.UI.LiteralControl
        __ctrl36 = Me.__BuildControl__control251
        __parser.AddParsedSubObject(__ctrl36)

        Dim __ctrl37 As System.Web.UI.WebControls.Image
        ' The second alert image sits between the base palette panel and the background palette
        ' panel.
        __ctrl37 = Me.__BuildControlColorThemeAlert2

        __parser.AddParsedSubObject(__ctrl37)

        Dim __ctrl40 As System.Web.UI.LiteralControl
        __ctrl40 = Me.__BuildControl__control252
        __parser.AddParsedSubObject(__ctrl40)

        Dim __ctrl41 As Telerik.Web.UI.RadAjaxPanel
        ' The background palette panel, with its combo box and color picker, is the last server
        ' control in this tab.
        __ctrl41 = Me.__BuildControlBackgroundColorPalettePanel

        __parser.AddParsedSubObject(__ctrl41)

        Dim __ctrl42 As System.Web.UI.LiteralControl
        __ctrl42 = Me.__BuildControl__control277
        ' The closing literal goes last. Moving any child after it would render that child outside
        ' the div and table the literal closes.
        __parser.AddParsedSubObject(__ctrl42)

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 30916, 9919, False})
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control278 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control278() As System.Web.UI.LiteralControl

        Dim ctrl As System.Web.UI.LiteralControl
        ' Emits HTML comments marking the end of the color theme tab and the start of the
        ' authentication options tab. They are visible in the page source but not on screen.
        ctrl = New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                <!-- End of Color Theme Tab -->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "               " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                <!-- Beginning of Authenticati" & _
                "on Options Tab -->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 40835, 152, True})
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control279 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control279() As System.Web.UI.LiteralControl

        Dim ctrl As System.Web.UI.LiteralControl
        ' Introductory text for the authentication tab. It opens a div, a fieldset, another div, a
        ' table, a row and a cell, which later literals must close. It ends with a bold label and
        ' a non-breaking space, so the next control starts on the same line as the label.
        ctrl = New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <div style=""padding: 15px;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         <br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    Please select the preferred " & _
                "Authentication Option for the user for accessing the Passwordstate web site." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <span styl" & _
                "e=""color: Red;"">Please Note:</span> You only need to specify the relevant authent" & _
                "ication settings below if one of the available Authentication options has been a" & _
                "pplied to the users account, or if they have selected a secondary authentication" & _
                " option for a Password List they have access to." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "               " & _
                "     <br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <fieldset style=""width: 900px; height: 100%;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <legend>Web" & _
                " Authentication Option</legend>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <div style=""padding: 10px;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <table cellpadding=""0"" ce" & _
                "llspacing=""0"" border=""0"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                <td valign=""top"" style=""width: 350px;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            " & _
                "        Please specify which Authentication option which will apply to this user when t" & _
                "hey first authenticate to Passwordstate." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    <br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    <strong>Choose Authentication Option:</strong>&nbsp;")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 41054, 1272, True})
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControlAuthenticationOptionAlert control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlAuthenticationOptionAlert() As System.Web.UI.WebControls.Image

        Dim ctrl As System.Web.UI.WebControls.Image
        ctrl = New System.Web.UI.WebControls.Image

        ' The page field lets the code-behind show this alert when the authentication setting is
        ' locked for the user.
        Me.AuthenticationOptionAlert = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AuthenticationOptionAlert"
        ' The leading "~" is resolved against the application root when the control renders, so
        ' the icon path holds no matter how deep the page sits.
        ctrl.ImageUrl = "~/images/red-info-16.png"
        ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.AbsBottom
        ' Hidden by default. A control with Visible False is not rendered at all, so neither the
        ' icon nor its tooltip reaches the browser until page code sets Visible to True.
        ctrl.Visible = False
        ' The tooltip explains why the setting is disabled, so it only makes sense when the
        ' code-behind also disables the authentication option control.
        ctrl.ToolTip = "Setting disabled - set by a Passwordstate Security Administrator."

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 42326, 210, False})
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control280 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control280() As System.Web.UI.LiteralControl

        Dim ctrl As System.Web.UI.LiteralControl
        ' A line break after the label and alert icon, so the control that follows starts on a new
        ' line.
        ctrl = New System.Web.UI.LiteralControl("<br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 42536, 44, True})
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control282 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control282() As Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ' Marks the choice of falling back to the system-wide settings instead of a per-user
        ' option.
        ctrl.Text = "Use the System Wide Authentication Settings"
        ' "-1" lies outside the range the other options use here, which start at "0". Code that
        ' turns the selected value into a number can therefore tell this fallback apart from every
        ' specific option.
        ctrl.Value = "-1"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 42825, 89, False})
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control283 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control283() As Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ' IsSeparator makes this item a divider that cannot be selected. It has no Text or Value,
        ' so it never becomes the combo box's selected value.
        ctrl.IsSeparator = True
        ctrl.CssClass = "BaseColor"
        ' The height is set as a raw style attribute through IAttributeAccessor. The !important
        ' flag makes this 10-pixel height override the height that skin or class rules give to
        ' items.
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "height: 10px !important;")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 42956, 100, False})
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control284 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control284() As Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ' Text and Value differ for these options. The user sees the description, but code reading
        ' the selection gets the numeric string.
        ctrl.Text = "Passthrough AD Authentication"
        ' The value comes back as the string "0", not a number. Any comparison or conversion has
        ' to go through the string.
        ctrl.Value = "0"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 43098, 74, False})
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control285 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control285() As Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Manual AD Authentication"
        ' Builds the option with the value "1". Its position in the list depends only on the order
        ' in which its collection builder adds it.
        ctrl.Value = "1"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 43214, 69, False})
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control286 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control286() As Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Manual AD and Google Authenticator"
        ' The value "2" is unique among these options. Duplicated values would make a lookup by
        ' value return only the first match.
        ctrl.Value = "2"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 43325, 79, False})
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control287 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control287() As Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Manual AD and RSA SecurID Authentication"
        ' Builds the option with the value "3".
        ctrl.Value = "3"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 43446, 85, False})
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control288 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control288() As Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Manual AD and ScramblePad Authentication"
        ' Builds the option with the value "4". The values so far run from "0" to "4", but the
        ' ones that follow skip numbers.
        ctrl.Value = "4"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 43573, 85, False})
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control289 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control289() As Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Manual AD and Email Temporary Pin Code"
        ' The value jumps from "4" to "9". The options' values are not contiguous, so code must
        ' map them by value, never by counting positions.
        ctrl.Value = "9"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 43700, 83, False})
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control290 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control290() As Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Manual AD and AuthAnvil Authentication"
        ' Builds the option with the value "11". Like the others, it is an arbitrary string
        ' identifier, not an index into the list.
        ctrl.Value = "11"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 43825, 84, False})
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control291 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control291() As Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Manual AD and Duo Push Authentication"
        ' Builds the option with the value "13".
        ctrl.Value = "13"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 43951, 83, False})
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control292 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control292() As Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Manual AD and SafeNet Authentication"
        ' Builds the option with the value "15".
        ctrl.Value = "15"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 44076, 82, False})
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control293 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control293() As Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Manual AD and One-Time Password"
        ' Builds the option with the value "17".
        ctrl.Value = "17"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 44200, 77, False})
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control294 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control294() As Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Manual AD and RADIUS Authentication"
        ' Builds the option with the value "20", the largest value defined here.
        ctrl.Value = "20"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 44319, 81, False})
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control295 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control295() As Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Google Authenticator"
        ' The value "5" comes after "20". The options follow neither numeric nor any other value
        ' order, so sorting or range checks on the value would not match the displayed order.
        ctrl.Value = "5"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 44442, 65, False})
        ' Like the other option builders, this returns a new item that the caller must add to the
        ' authentication combo box's Items collection before it appears.
        Return ctrl

    End Function


End Class
End Namespace
