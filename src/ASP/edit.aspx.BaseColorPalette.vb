Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class admin_users_edit_aspx
    Inherits Global.admin_users_edit

    '''<summary>
    '''Control __BuildControl__control232.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control232() As Telerik.Web.UI.RadComboBoxItem
        ' Builds the "Concourse" entry, which __BuildControl__control228 adds fourth, so it sits
        ' at index 3 of the BaseColorPalette list. Text and Value hold the same string, so the
        ' value sent back on selection is exactly the name the user sees.
        Dim instance As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem
        ' Applies the page's style sheet theme before Text and Value are set, so these explicit
        ' assignments win over any values the theme supplies.
        instance.ApplyStyleSheetSkin(Me)
        instance.Text = "Concourse"
        instance.Value = "Concourse"
        ' Hands the finished item and a fixed set of values to the page's trace helper. Text and
        ' Value are already set by this point, and the same instance is returned unchanged.
        Me.__PageInspector_SetTraceData(New Object() {instance, Nothing, 33113, 62, False})
        Return instance
    End Function

    '''<summary>
    '''Control __BuildControl__control233.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control233() As Telerik.Web.UI.RadComboBoxItem
        ' Builds the "Equity" entry, added fifth by __BuildControl__control228 (index 4). Text and
        ' Value match, as in every item of this list.
        Dim instance As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem
        instance.ApplyStyleSheetSkin(Me)
        instance.Text = "Equity"
        instance.Value = "Equity"
        ' Records trace data for this item only. The call comes after the properties are set, so
        ' the item is complete when it is recorded.
        Me.__PageInspector_SetTraceData(New Object() {instance, Nothing, 33229, 56, False})
        Return instance
    End Function

    '''<summary>
    '''Control __BuildControl__control234.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control234() As Telerik.Web.UI.RadComboBoxItem
        ' Builds the "Flow" entry, added sixth (index 4 + 1 = 5). Changing Text without changing
        ' Value would make the label and the posted value differ.
        Dim instance As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem
        instance.ApplyStyleSheetSkin(Me)
        instance.Text = "Flow"
        instance.Value = "Flow"
        Me.__PageInspector_SetTraceData(New Object() {instance, Nothing, 33339, 52, False})
        Return instance
    End Function

    '''<summary>
    '''Control __BuildControl__control235.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control235() As Telerik.Web.UI.RadComboBoxItem
        ' Builds the "Foundry" entry at index 6. It keeps the alphabetical order that runs from
        ' Concourse to Verve.
        Dim instance As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem
        instance.ApplyStyleSheetSkin(Me)
        instance.Text = "Foundry"
        instance.Value = "Foundry"
        Me.__PageInspector_SetTraceData(New Object() {instance, Nothing, 33445, 58, False})
        Return instance
    End Function

    '''<summary>
    '''Control __BuildControl__control236.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control236() As Telerik.Web.UI.RadComboBoxItem
        ' Builds the "Median" entry, the eighth Add in __BuildControl__control228 (index 7).
        Dim instance As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem
        instance.ApplyStyleSheetSkin(Me)
        instance.Text = "Median"
        instance.Value = "Median"
        Me.__PageInspector_SetTraceData(New Object() {instance, Nothing, 33557, 56, False})
        Return instance
    End Function

    '''<summary>
    '''Control __BuildControl__control237.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control237() As Telerik.Web.UI.RadComboBoxItem
        ' Builds the "Metro" entry at index 8. This is an item value. The combo's own Skin
        ' property is also "Metro" (see __BuildControlBaseColorPalette), but that skin stays fixed
        ' whichever item is selected.
        Dim instance As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem
        instance.ApplyStyleSheetSkin(Me)
        instance.Text = "Metro"
        instance.Value = "Metro"
        Me.__PageInspector_SetTraceData(New Object() {instance, Nothing, 33667, 54, False})
        Return instance
    End Function

    '''<summary>
    '''Control __BuildControl__control238.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control238() As Telerik.Web.UI.RadComboBoxItem
        ' Builds the "Module" entry, the tenth Add (index 9).
        Dim instance As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem
        instance.ApplyStyleSheetSkin(Me)
        instance.Text = "Module"
        instance.Value = "Module"
        Me.__PageInspector_SetTraceData(New Object() {instance, Nothing, 33775, 56, False})
        Return instance
    End Function

    '''<summary>
    '''Control __BuildControl__control239.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control239() As Telerik.Web.UI.RadComboBoxItem
        ' Builds the "Office" entry at index 10. Its position comes only from the order of the Add
        ' calls in __BuildControl__control228, not from anything set here.
        Dim instance As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem
        instance.ApplyStyleSheetSkin(Me)
        instance.Text = "Office"
        instance.Value = "Office"
        Me.__PageInspector_SetTraceData(New Object() {instance, Nothing, 33885, 56, False})
        Return instance
    End Function

    '''<summary>
    '''Control __BuildControl__control240.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control240() As Telerik.Web.UI.RadComboBoxItem
        ' Builds the "Opulent" entry at index 11. It comes before "Oriel" and "Origin", so the
        ' list stays alphabetical.
        Dim instance As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem
        instance.ApplyStyleSheetSkin(Me)
        instance.Text = "Opulent"
        instance.Value = "Opulent"
        Me.__PageInspector_SetTraceData(New Object() {instance, Nothing, 33995, 58, False})
        Return instance
    End Function

    '''<summary>
    '''Control __BuildControl__control241.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control241() As Telerik.Web.UI.RadComboBoxItem
        ' Builds the "Oriel" entry at index 12. Its neighbour "Origin" differs by one letter, so
        ' any code that compares values must match the full string.
        Dim instance As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem
        instance.ApplyStyleSheetSkin(Me)
        instance.Text = "Oriel"
        instance.Value = "Oriel"
        Me.__PageInspector_SetTraceData(New Object() {instance, Nothing, 34107, 54, False})
        Return instance
    End Function

    '''<summary>
    '''Control __BuildControl__control242.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control242() As Telerik.Web.UI.RadComboBoxItem
        ' Builds the "Origin" entry at index 13. Text and Value are again identical.
        Dim instance As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem
        instance.ApplyStyleSheetSkin(Me)
        instance.Text = "Origin"
        instance.Value = "Origin"
        Me.__PageInspector_SetTraceData(New Object() {instance, Nothing, 34215, 56, False})
        Return instance
    End Function

    '''<summary>
    '''Control __BuildControl__control243.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control243() As Telerik.Web.UI.RadComboBoxItem
        ' Builds the "Paper" entry, the fifteenth Add (index 14).
        Dim instance As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem
        instance.ApplyStyleSheetSkin(Me)
        instance.Text = "Paper"
        instance.Value = "Paper"
        Me.__PageInspector_SetTraceData(New Object() {instance, Nothing, 34325, 54, False})
        Return instance
    End Function

    '''<summary>
    '''Control __BuildControl__control244.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control244() As Telerik.Web.UI.RadComboBoxItem
        ' Builds the "Solstice" entry at index 15.
        Dim instance As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem
        instance.ApplyStyleSheetSkin(Me)
        instance.Text = "Solstice"
        instance.Value = "Solstice"
        Me.__PageInspector_SetTraceData(New Object() {instance, Nothing, 34433, 60, False})
        Return instance
    End Function

    '''<summary>
    '''Control __BuildControl__control245.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control245() As Telerik.Web.UI.RadComboBoxItem
        ' Builds the "Technic" entry at index 16.
        Dim instance As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem
        instance.ApplyStyleSheetSkin(Me)
        instance.Text = "Technic"
        instance.Value = "Technic"
        Me.__PageInspector_SetTraceData(New Object() {instance, Nothing, 34547, 58, False})
        Return instance
    End Function

    '''<summary>
    '''Control __BuildControl__control246.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control246() As Telerik.Web.UI.RadComboBoxItem
        ' Builds the "Trek" entry at index 17.
        Dim instance As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem
        instance.ApplyStyleSheetSkin(Me)
        instance.Text = "Trek"
        instance.Value = "Trek"
        Me.__PageInspector_SetTraceData(New Object() {instance, Nothing, 34659, 52, False})
        Return instance
    End Function

    '''<summary>
    '''Control __BuildControl__control247.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control247() As Telerik.Web.UI.RadComboBoxItem
        ' Builds the "Urban" entry at index 18, second to last in the list.
        Dim instance As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem
        instance.ApplyStyleSheetSkin(Me)
        instance.Text = "Urban"
        instance.Value = "Urban"
        Me.__PageInspector_SetTraceData(New Object() {instance, Nothing, 34765, 54, False})
        Return instance
    End Function

    '''<summary>
    '''Control __BuildControl__control248.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control248() As Telerik.Web.UI.RadComboBoxItem
        ' Builds the "Verve" entry, the twentieth and last Add in __BuildControl__control228
        ' (index 19).
        Dim instance As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem
        instance.ApplyStyleSheetSkin(Me)
        instance.Text = "Verve"
        instance.Value = "Verve"
        Me.__PageInspector_SetTraceData(New Object() {instance, Nothing, 34873, 54, False})
        Return instance
    End Function

    '''<summary>
    '''Control __BuildControl__control228.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control228(ByVal __ctrl As Telerik.Web.UI.RadComboBoxItemCollection)
        ' Fills the item collection passed in by __BuildControlBaseColorPalette. Each builder's
        ' result is added right away, so display order and index follow the order of these calls.
        ' For example, Metro from control237 is the ninth Add and gets index 8. The first three
        ' items come from builders 229 to 231.
        Dim __ctrl1 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control229
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control230
        __ctrl.Add(__ctrl2)
        Dim __ctrl3 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control231
        __ctrl.Add(__ctrl3)
        ' From here on, the items run alphabetically from Concourse to Verve. Any new entry must
        ' be added at the matching place in this sequence to keep that order.
        Dim __ctrl4 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control232
        __ctrl.Add(__ctrl4)
        Dim __ctrl5 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control233
        __ctrl.Add(__ctrl5)
        Dim __ctrl6 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control234
        __ctrl.Add(__ctrl6)
        Dim __ctrl7 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control235
        __ctrl.Add(__ctrl7)
        Dim __ctrl8 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control236
        __ctrl.Add(__ctrl8)
        Dim __ctrl9 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control237
        __ctrl.Add(__ctrl9)
        Dim __ctrl10 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control238
        __ctrl.Add(__ctrl10)
        Dim __ctrl11 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control239
        __ctrl.Add(__ctrl11)
        Dim __ctrl12 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control240
        __ctrl.Add(__ctrl12)
        Dim __ctrl13 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control241
        __ctrl.Add(__ctrl13)
        Dim __ctrl14 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control242
        __ctrl.Add(__ctrl14)
        Dim __ctrl15 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control243
        __ctrl.Add(__ctrl15)
        Dim __ctrl16 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control244
        __ctrl.Add(__ctrl16)
        Dim __ctrl17 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control245
        __ctrl.Add(__ctrl17)
        Dim __ctrl18 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control246
        __ctrl.Add(__ctrl18)
        Dim __ctrl19 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control247
        __ctrl.Add(__ctrl19)
        ' Final Add. If the collection was empty on entry, it now holds 20 items, indexed 0 to 19.
        Dim __ctrl20 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control248
        __ctrl.Add(__ctrl20)
    End Sub

    '''<summary>
    '''Control __BuildControlBaseColorPalette.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlBaseColorPalette() As Telerik.Web.UI.RadComboBox
        ' Creates the base color drop-down and configures it. It fills its items through
        ' __BuildControl__control228 and returns the combo, which
        ' __BuildControlBaseColorPalettePanel then places inside the Ajax panel.
        Dim instance As Telerik.Web.UI.RadComboBox = New Telerik.Web.UI.RadComboBox
        ' The page field is assigned before any configuration, so code-behind that reads
        ' BaseColorPalette refers to this same instance.
        Me.BaseColorPalette = instance
        ' The theme skin is applied before ID, Skin, Width and the postback flags are set, so
        ' those explicit values take priority.
        instance.ApplyStyleSheetSkin(Me)
        instance.ID = "BaseColorPalette"
        instance.Skin = "Metro"
        instance.Width = New System.Web.UI.WebControls.Unit(200.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ' Choosing an item posts the page back at once, with no separate submit button. Because
        ' the combo sits inside a RadAjaxPanel, Telerik sends that postback as an Ajax request.
        instance.AutoPostBack = true
        ' The selection postback skips page validators, so invalid input elsewhere on the form
        ' does not stop a palette change.
        instance.CausesValidation = false
        ' Items are added only after the combo's properties are set. Passing instance.Items lets
        ' __BuildControl__control228 fill this combo's own collection directly.
        Me.__BuildControl__control228(instance.Items)
        ' Trace data is recorded after the items are added, so the recorded combo already holds
        ' its full list.
        Me.__PageInspector_SetTraceData(New Object() {instance, Nothing, 32550, 2503, False})
        Return instance
    End Function

    '''<summary>
    '''Control __BuildControl__control249.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control249() As Global.System.Web.UI.LiteralControl
        ' Static markup placed between the drop-down and the color picker: two line breaks, then a
        ' bold "Base Color:" label. The CR/LF pairs and indentation are written into the HTML
        ' exactly as given.
        Dim instance As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl
        instance.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            <br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
"                                            <strong>Base Color:</strong>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            "
        Me.__PageInspector_SetTraceData(New Object() {instance, Nothing, 35053, 178, True})
        Return instance
    End Function

    '''<summary>
    '''Control __BuildControlBasePalettePreview.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlBasePalettePreview() As Telerik.Web.UI.RadColorPicker
        ' Creates the color picker that follows the "Base Color:" label, and also stores it in the
        ' BasePalettePreview field so code-behind can reach it.
        Dim instance As Telerik.Web.UI.RadColorPicker = New Telerik.Web.UI.RadColorPicker
        ' The field is assigned before configuration, so code-behind always refers to the instance
        ' that is rendered.
        Me.BasePalettePreview = instance
        instance.ApplyStyleSheetSkin(Me)
        instance.ID = "BasePalettePreview"
        ' Lets the user enter a color that is not among the preset swatches.
        instance.EnableCustomColor = true
        instance.Skin = "Metro"
        ' The preset is set by casting the integer 7 to Telerik's ColorPreset enum. Which palette
        ' appears depends on how that library numbers its members, so using a named member instead
        ' keeps the same behaviour only if it has this value.
        instance.Preset = CType(7,Telerik.Web.UI.ColorPreset)
        instance.Width = New System.Web.UI.WebControls.Unit(200.0R, System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {instance, Nothing, 35231, 198, False})
        Return instance
    End Function

    '''<summary>
    '''Control __BuildControl__control250.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control250() As Global.System.Web.UI.LiteralControl
        ' Whitespace-only literal that closes the panel content after the picker. Removing it
        ' changes only the whitespace in the HTML output.
        Dim instance As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl
        instance.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "
        Me.__PageInspector_SetTraceData(New Object() {instance, Nothing, 35429, 50, True})
        Return instance
    End Function

    '''<summary>
    '''Control __BuildControlBaseColorPalettePanel.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlBaseColorPalettePanel() As Telerik.Web.UI.RadAjaxPanel
        ' Builds the RadAjaxPanel that wraps the palette drop-down, its label and the color
        ' picker. Postbacks from controls inside it update only this region, not the whole page.
        Dim instance As Telerik.Web.UI.RadAjaxPanel = New Telerik.Web.UI.RadAjaxPanel
        ' Stored in the BaseColorPalettePanel field before any children are added, so code-behind
        ' can reach the panel itself.
        Me.BaseColorPalettePanel = instance
        instance.ApplyStyleSheetSkin(Me)
        instance.ID = "BaseColorPalettePanel"
        ' Children are added through IParserAccessor.AddParsedSubObject, the same path ASP.NET
        ' uses for content parsed from markup. Each object therefore becomes a child control in
        ' the order of these calls.
        Dim __iParser As System.Web.UI.IParserAccessor = CType(instance,System.Web.UI.IParserAccessor)
        ' Opening literal from __BuildControl__control227. It is added first, so it renders before
        ' the drop-down.
        Dim __parsedTemplateContent1 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control227
        __iParser.AddParsedSubObject(__parsedTemplateContent1)
        ' The drop-down goes in second. Each call here creates a new instance, so this builder
        ' must run only once per page build; otherwise the field would point to a different
        ' control than the one rendered.
        Dim __parsedTemplateContent2 As Telerik.Web.UI.RadComboBox = Me.__BuildControlBaseColorPalette
        __iParser.AddParsedSubObject(__parsedTemplateContent2)
        ' Literal with the "Base Color:" label, placed between the drop-down and the picker.
        Dim __parsedTemplateContent3 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control249
        __iParser.AddParsedSubObject(__parsedTemplateContent3)
        ' The picker is inside the same panel as the drop-down, so the Ajax request started by a
        ' selection change re-renders the picker as well.
        Dim __parsedTemplateContent4 As Telerik.Web.UI.RadColorPicker = Me.__BuildControlBasePalettePreview
        __iParser.AddParsedSubObject(__parsedTemplateContent4)
        ' The trailing whitespace literal goes last, so the panel's markup ends with indentation
        ' only.
        Dim __parsedTemplateContent5 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control250
        __iParser.AddParsedSubObject(__parsedTemplateContent5)
        ' Trace data for the panel is recorded after all five children are attached.
        Me.__PageInspector_SetTraceData(New Object() {instance, Nothing, 32436, 3066, False})
        Return instance
    End Function

    '''<summary>
    '''Control __BuildControl__control251.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control251() As Global.System.Web.UI.LiteralControl
        ' Markup between two settings groups. It closes the fieldset and table cell of the base
        ' color group, adds a 10-pixel spacer cell, then opens a new top-aligned cell holding a
        ' 475 by 310 pixel fieldset titled "Page Background Color", followed by the instruction
        ' sentence. The closing &nbsp; keeps the next element one space after the sentence.
        Dim instance As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl
        instance.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
"                                        </fieldset>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
"                                    <td style=""vertical-align: top; width: 10px""></td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    <td style=""vertical-align: top;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
"                                        <fieldset style=""width: 475px; height: 310px;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
"                                        <legend class=""title"">Page Background Color</legend>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
"                                            Please select the Page Background Color to use throughout Passwordstate.&nbsp;"
        Me.__PageInspector_SetTraceData(New Object() {instance, Nothing, 35502, 604, True})
        Return instance
    End Function

    '''<summary>
    '''Control __BuildControlColorThemeAlert2.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlColorThemeAlert2() As Global.System.Web.UI.WebControls.Image
        ' Builds the info icon shown beside the page background setting. It is stored in the
        ' ColorThemeAlert2 field so server code can change it later.
        Dim instance As Global.System.Web.UI.WebControls.Image = New Global.System.Web.UI.WebControls.Image
        ' The field is assigned before configuration, so toggling Visible from code-behind acts on
        ' the control that is rendered.
        Me.ColorThemeAlert2 = instance
        instance.ApplyStyleSheetSkin(Me)
        instance.ID = "ColorThemeAlert2"
        ' The leading "~" makes ASP.NET resolve the path from the application root, so the image
        ' loads correctly at any URL depth.
        instance.ImageUrl = "~/images/red-info-16.png"
        ' AbsBottom lines the icon's bottom edge up with the lowest point of the surrounding text
        ' line.
        instance.ImageAlign = System.Web.UI.WebControls.ImageAlign.AbsBottom
        ' Hidden by default. With Visible set to false, ASP.NET writes no HTML for the icon at
        ' all, so it appears only if server code sets Visible to true, and client script cannot
        ' reveal it.
        instance.Visible = false
        ' The tooltip explains that the setting is locked by an administrator. It is only seen
        ' when the icon is made visible.
        instance.ToolTip = "Setting disabled - set by a Passwordstate Security Administrator."
        Me.__PageInspector_SetTraceData(New Object() {instance, Nothing, 36106, 201, False})
        Return instance
    End Function

    '''<summary>
    '''Control __BuildControl__control252.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control252() As Global.System.Web.UI.LiteralControl
        ' Opens a borderless table after two line breaks, starts a row and a top-aligned cell, and
        ' writes a bold "Color Palette" heading. The table, row and cell are left open here and
        ' must be closed by markup that renders later.
        Dim instance As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl
        instance.Text = "<br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
"                                            <table style=""border: 0px;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                <tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
"                                                    <td style=""vertical-align: top;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
"                                                    <strong>Color Palette</strong>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    "
        Me.__PageInspector_SetTraceData(New Object() {instance, Nothing, 36307, 365, True})
        Return instance
    End Function

    '''<summary>
    '''Control __BuildControl__control253.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control253() As Global.System.Web.UI.LiteralControl
        ' Whitespace-only literal that keeps the indentation of the markup inside the "Color
        ' Palette" cell.
        Dim instance As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl
        instance.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "
        Me.__PageInspector_SetTraceData(New Object() {instance, Nothing, 36742, 58, True})
        Return instance
    End Function

    '''<summary>
    '''Control __BuildControl__control255.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control255() As Telerik.Web.UI.RadComboBoxItem
        ' Builds an "Apex" item. This group of items, built by control255 to control265, starts
        ' with Apex, Aspect and Civic and then follows the same alphabetical names as the
        ' BaseColorPalette list, with Text equal to Value.
        Dim instance As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem
        instance.ApplyStyleSheetSkin(Me)
        instance.Text = "Apex"
        instance.Value = "Apex"
        ' Records trace data for this item. As elsewhere, it is the last step before the item is
        ' returned.
        Me.__PageInspector_SetTraceData(New Object() {instance, Nothing, 37061, 52, False})
        Return instance
    End Function

    '''<summary>
    '''Control __BuildControl__control256.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control256() As Telerik.Web.UI.RadComboBoxItem
        ' Builds an "Aspect" item. Text and Value match, so the selected value is the visible
        ' name.
        Dim instance As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem
        instance.ApplyStyleSheetSkin(Me)
        instance.Text = "Aspect"
        instance.Value = "Aspect"
        Me.__PageInspector_SetTraceData(New Object() {instance, Nothing, 37175, 56, False})
        Return instance
    End Function

    '''<summary>
    '''Control __BuildControl__control257.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control257() As Telerik.Web.UI.RadComboBoxItem
        ' Builds a "Civic" item. It is the last name in this group that does not also appear in
        ' the BaseColorPalette list.
        Dim instance As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem
        instance.ApplyStyleSheetSkin(Me)
        instance.Text = "Civic"
        instance.Value = "Civic"
        Me.__PageInspector_SetTraceData(New Object() {instance, Nothing, 37293, 54, False})
        Return instance
    End Function

    '''<summary>
    '''Control __BuildControl__control258.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control258() As Telerik.Web.UI.RadComboBoxItem
        Dim instance As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem
        instance.ApplyStyleSheetSkin(Me)
        instance.Text = "Concourse"
        instance.Value = "Concourse"
        Me.__PageInspector_SetTraceData(New Object() {instance, Nothing, 37409, 62, False})
        Return instance
    End Function

    '''<summary>
    '''Control __BuildControl__control259.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control259() As Telerik.Web.UI.RadComboBoxItem
        ' Builds an "Equity" item, with the same string as in the BaseColorPalette list.
        Dim instance As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem
        instance.ApplyStyleSheetSkin(Me)
        instance.Text = "Equity"
        instance.Value = "Equity"
        Me.__PageInspector_SetTraceData(New Object() {instance, Nothing, 37533, 56, False})
        Return instance
    End Function

    '''<summary>
    '''Control __BuildControl__control260.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control260() As Telerik.Web.UI.RadComboBoxItem
        ' Builds a "Flow" item. Text and Value stay identical.
        Dim instance As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem
        instance.ApplyStyleSheetSkin(Me)
        instance.Text = "Flow"
        instance.Value = "Flow"
        Me.__PageInspector_SetTraceData(New Object() {instance, Nothing, 37651, 52, False})
        Return instance
    End Function

    '''<summary>
    '''Control __BuildControl__control261.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control261() As Telerik.Web.UI.RadComboBoxItem
        ' Builds a "Foundry" item, keeping this group in alphabetical order.
        Dim instance As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem
        instance.ApplyStyleSheetSkin(Me)
        instance.Text = "Foundry"
        instance.Value = "Foundry"
        Me.__PageInspector_SetTraceData(New Object() {instance, Nothing, 37765, 58, False})
        Return instance
    End Function

    '''<summary>
    '''Control __BuildControl__control262.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control262() As Telerik.Web.UI.RadComboBoxItem
        ' Builds a "Median" item.
        Dim instance As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem
        instance.ApplyStyleSheetSkin(Me)
        instance.Text = "Median"
        instance.Value = "Median"
        Me.__PageInspector_SetTraceData(New Object() {instance, Nothing, 37885, 56, False})
        Return instance
    End Function

    '''<summary>
    '''Control __BuildControl__control263.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control263() As Telerik.Web.UI.RadComboBoxItem
        ' Builds a "Metro" item. This is item data only, separate from any control's Skin setting.
        Dim instance As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem
        instance.ApplyStyleSheetSkin(Me)
        instance.Text = "Metro"
        instance.Value = "Metro"
        Me.__PageInspector_SetTraceData(New Object() {instance, Nothing, 38003, 54, False})
        Return instance
    End Function

    '''<summary>
    '''Control __BuildControl__control264.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control264() As Telerik.Web.UI.RadComboBoxItem
        ' Builds a "Module" item.
        Dim instance As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem
        instance.ApplyStyleSheetSkin(Me)
        instance.Text = "Module"
        instance.Value = "Module"
        Me.__PageInspector_SetTraceData(New Object() {instance, Nothing, 38119, 56, False})
        Return instance
    End Function

    '''<summary>
    '''Control __BuildControl__control265.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control265() As Telerik.Web.UI.RadComboBoxItem
        ' Builds an "Office" item, the last builder in this group, named in order after "Module".
        Dim instance As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem
        instance.ApplyStyleSheetSkin(Me)
        instance.Text = "Office"
        instance.Value = "Office"
        Me.__PageInspector_SetTraceData(New Object() {instance, Nothing, 38237, 56, False})
        Return instance
    End Function

End Class
End Namespace
