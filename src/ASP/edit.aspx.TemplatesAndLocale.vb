Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP
Partial Public Class admin_users_edit_aspx
    Inherits Global.admin_users_edit

    ''' <summary>
    ''' Builds the entry that lets the user decline a template for the default password list box.
    ''' ApplyStyleSheetSkin runs before any property is set, so the explicit settings below override
    ''' whatever the page's stylesheet theme supplies.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control209() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Do not use template"
        item.Font.Italic = True
        ' Choosing this entry makes the combo box's SelectedValue the string "0". That is a
        ' different value from the empty text of the separator that follows it.
        item.Value = "0"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 28631, 83, False})
        Return item
    End Function

    ''' <summary>
    ''' Builds a blank separator row that sits below the "Do not use template" entry. It visually
    ''' divides that entry from items added to the same list later.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control210() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = ""
        ' Because IsSeparator is set, the row is drawn but cannot be picked. So it never becomes
        ' the selected value.
        item.IsSeparator = True
        item.CssClass = "BaseColor"
        ' The style goes straight into the item's rendered attributes rather than through a typed
        ' property. The !important flag lets the 10px height win over height rules coming from the
        ' skin's CSS.
        CType(item, IAttributeAccessor).SetAttribute("style", "height: 10px !important;")
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 28756, 108, False})
        Return item
    End Function

    ''' <summary>
    ''' Fills the template combo box's item collection. The order matters: the "Do not use template"
    ''' entry goes in at index 0 and the separator at index 1, ahead of anything appended to the
    ''' same collection afterwards.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Sub __BuildControl__control208(ByVal __ctrl As RadComboBoxItemCollection)
        Dim firstItem As RadComboBoxItem = Me.__BuildControl__control209()
        __ctrl.Add(firstItem)
        Dim secondItem As RadComboBoxItem = Me.__BuildControl__control210()
        __ctrl.Add(secondItem)
    End Sub

    ''' <summary>
    ''' Creates the combo box for the default password list template and stores it in the page field
    ''' before configuring it. Code elsewhere on the page therefore reaches this same instance
    ''' through DefaultPasswordListTemplate.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlDefaultPasswordListTemplate() As RadComboBox
        Dim comboBox As New RadComboBox()
        DefaultPasswordListTemplate = comboBox
        comboBox.ApplyStyleSheetSkin(Me)
        comboBox.ID = "DefaultPasswordListTemplate"
        comboBox.Skin = "Metro"
        Dim size As New Unit(420.0R, UnitType.Pixel)
        comboBox.Width = size
        ' With AutoPostBack on, every selection change posts the form back at once.
        ' CausesValidation is off, so validators on other tabs cannot block that postback when
        ' their fields are incomplete.
        comboBox.AutoPostBack = True
        comboBox.CausesValidation = False
        ' Unit is a structure, so assigning it to Width copied the 420px value. Reusing the local
        ' for the 300px MaxHeight leaves the width untouched. The dropdown list scrolls once its
        ' items need more than 300px.
        size = New Unit(300.0R, UnitType.Pixel)
        comboBox.MaxHeight = size
        CType(comboBox, IAttributeAccessor).SetAttribute("style", "padding-top: 5px;")
        ' The item collection is populated only after the box's own properties are set. It is
        ' filled with the template entry and then the separator.
        Me.__BuildControl__control208(comboBox.Items)
        Me.__PageInspector_SetTraceData(New Object() {comboBox, Nothing, 28361, 605, False})
        Return comboBox
    End Function

    ''' <summary>
    ''' Static markup that adds vertical spacing and opens a strong element. The element is closed
    ''' by the literal built two steps later.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control211() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                " & vbCrLf & "                                <br /><br /><br />" & vbCrLf & vbCrLf & "                                <strong>")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 28966, 130, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the caption label and keeps it in the Label16 field. Because it is added between the
    ''' opening and closing strong literals, its text renders in bold.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlLabel16() As Label
        Dim label As New Label()
        Label16 = label
        label.ApplyStyleSheetSkin(Me)
        label.ID = "Label16"
        label.Text = "When creating new Shared Password Lists, base the permissions on the following Template's permissions:"
        Me.__PageInspector_SetTraceData(New Object() {label, Nothing, 29096, 161, False})
        Return label
    End Function

    ''' <summary>
    ''' Closes the strong element opened before Label16 and adds a non-breaking space before the
    ''' alert icon. Moving this literal relative to the label would leave unbalanced markup.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control212() As LiteralControl
        Dim literal As New LiteralControl("</strong>&nbsp;")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 29257, 15, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the warning icon shown beside the permissions template box.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlDefaultPasswordListTemplatePermissionsAlert() As Image
        Dim image As New Image()
        DefaultPasswordListTemplatePermissionsAlert = image
        image.ApplyStyleSheetSkin(Me)
        image.ID = "DefaultPasswordListTemplatePermissionsAlert"
        image.ImageUrl = "~/images/red-info-16.png"
        image.ImageAlign = ImageAlign.AbsBottom
        ' Visible is False, so the image is not rendered at all. It stays hidden until page code
        ' sets Visible to True, and only then does the tooltip explanation reach the browser.
        image.Visible = False
        image.ToolTip = "A User Account Policy setting has set this option for you."
        Me.__PageInspector_SetTraceData(New Object() {image, Nothing, 29272, 221, False})
        Return image
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control213() As LiteralControl
        Dim literal As New LiteralControl("<br />" & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 29493, 40, True})
        Return literal
    End Function

    ''' <summary>
    ''' Same "Do not use template" entry as the first template box, here for the permissions
    ''' template box. Its SelectedValue is also "0".
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control215() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Do not use template"
        item.Font.Italic = True
        item.Value = "0"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 29814, 83, False})
        Return item
    End Function

    ''' <summary>
    ''' Separator for the permissions template box. It cannot be selected and uses the same 10px
    ''' inline height override as the other separator.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control216() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = ""
        item.IsSeparator = True
        item.CssClass = "BaseColor"
        CType(item, IAttributeAccessor).SetAttribute("style", "height: 10px !important;")
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 29939, 108, False})
        Return item
    End Function

    ''' <summary>
    ''' Fills the permissions box's items in the same order as its sibling: the no-template entry
    ''' first, then the separator. Both boxes therefore start with an identical layout.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Sub __BuildControl__control214(ByVal __ctrl As RadComboBoxItemCollection)
        Dim firstItem As RadComboBoxItem = Me.__BuildControl__control215()
        __ctrl.Add(firstItem)
        Dim secondItem As RadComboBoxItem = Me.__BuildControl__control216()
        __ctrl.Add(secondItem)
    End Sub

    ''' <summary>
    ''' Creates the permissions template combo box and keeps it in the page field. Its sizing,
    ''' postback and validation settings mirror the default password list template box, so the two
    ''' render and behave alike.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlDefaultPasswordListTemplatePermissions() As RadComboBox
        Dim comboBox As New RadComboBox()
        DefaultPasswordListTemplatePermissions = comboBox
        comboBox.ApplyStyleSheetSkin(Me)
        comboBox.ID = "DefaultPasswordListTemplatePermissions"
        comboBox.Skin = "Metro"
        Dim size As New Unit(420.0R, UnitType.Pixel)
        comboBox.Width = size
        comboBox.AutoPostBack = True
        comboBox.CausesValidation = False
        size = New Unit(300.0R, UnitType.Pixel)
        comboBox.MaxHeight = size
        CType(comboBox, IAttributeAccessor).SetAttribute("style", "padding-top: 5px;")
        ' Items are added last, after the combo box's own properties are configured.
        Me.__BuildControl__control214(comboBox.Items)
        Me.__PageInspector_SetTraceData(New Object() {comboBox, Nothing, 29533, 616, False})
        Return comboBox
    End Function

    ''' <summary>
    ''' Markup that spaces the next section and prints its heading in bold. The heading ends with a
    ''' non-breaking space so the locale alert icon sits on the same line.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control217() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                " & vbCrLf & "                                <br /><br /><br />" & vbCrLf & vbCrLf & "                    <strong>Locale (Date Format):</strong>&nbsp;")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 30149, 154, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the warning icon for the locale setting. Like the other alert images it starts
    ''' invisible.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlLocaleAlert() As Image
        Dim image As New Image()
        LocaleAlert = image
        image.ApplyStyleSheetSkin(Me)
        image.ID = "LocaleAlert"
        image.ImageUrl = "~/images/red-info-16.png"
        image.ImageAlign = ImageAlign.AbsBottom
        ' The tooltip only matters once page code makes the image visible. While Visible is False
        ' the image and its tooltip are both left out of the output.
        image.Visible = False
        image.ToolTip = "Setting disabled - set by a Passwordstate Security Administrator."
        Me.__PageInspector_SetTraceData(New Object() {image, Nothing, 30303, 196, False})
        Return image
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control218() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                    <br />" & vbCrLf & "                    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 30499, 50, True})
        Return literal
    End Function

    ''' <summary>
    ''' Creates the locale combo box with no items; any entries must be added from page code.
    ''' AutoPostBack is not set here, so a locale choice reaches the server only with the next
    ''' postback made by some other control.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlLocaleComboBox() As RadComboBox
        Dim comboBox As New RadComboBox()
        LocaleComboBox = comboBox
        comboBox.ApplyStyleSheetSkin(Me)
        comboBox.ID = "LocaleComboBox"
        comboBox.Skin = "Metro"
        Dim size As New Unit(420.0R, UnitType.Pixel)
        comboBox.Width = size
        size = New Unit(300.0R, UnitType.Pixel)
        comboBox.MaxHeight = size
        ' Sets the box's sort mode to ascending by item text. This is the only combo box built in
        ' this file with a sort mode.
        comboBox.Sort = RadComboBoxSort.Ascending
        CType(comboBox, IAttributeAccessor).SetAttribute("style", "padding-top: 5px;")
        Me.__PageInspector_SetTraceData(New Object() {comboBox, Nothing, 30549, 166, False})
        Return comboBox
    End Function

    ''' <summary>
    ''' Emits the closing div tag. It must stay after the locale box so that every earlier control
    ''' of the tab lands inside that div.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control219() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                    </div>" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 30715, 48, True})
        Return literal
    End Function

    ''' <summary>
    ''' Assembles the Miscellaneous tab. Each builder call both creates a control and, for named
    ''' controls, stores it in its page field. So calling this method is what populates those fields
    ''' for page code.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlMiscellaneousPage() As RadPageView
        Dim pageView As New RadPageView()
        MiscellaneousPage = pageView
        pageView.ApplyStyleSheetSkin(Me)
        pageView.ID = "MiscellaneousPage"
        Dim firstLiteral As LiteralControl = Me.__BuildControl__control149()
        ' RadPageView is reached through IParserAccessor so that children are added the way parsed
        ' markup adds them. The order of the following calls is exactly the order in which the
        ' controls and literal markup render.
        Dim parser As IParserAccessor = pageView
        parser.AddParsedSubObject(firstLiteral)
        ' Each setting follows the same pattern: a literal, an alert image hidden by default,
        ' another literal, then the input control. Reordering any pair splits an icon from the
        ' setting it belongs to.
        parser.AddParsedSubObject(Me.__BuildControlPasswordVisibilityAlert())
        parser.AddParsedSubObject(Me.__BuildControl__control150())
        parser.AddParsedSubObject(Me.__BuildControlPasswordVisibilityRadio())
        parser.AddParsedSubObject(Me.__BuildControl__control154())
        parser.AddParsedSubObject(Me.__BuildControlLabel11())
        parser.AddParsedSubObject(Me.__BuildControl__control155())
        parser.AddParsedSubObject(Me.__BuildControlAutoGeneratePasswordAlert())
        parser.AddParsedSubObject(Me.__BuildControl__control156())
        parser.AddParsedSubObject(Me.__BuildControlAutoGeneratePasswordsRadio())
        parser.AddParsedSubObject(Me.__BuildControl__control160())
        parser.AddParsedSubObject(Me.__BuildControlLabel14())
        parser.AddParsedSubObject(Me.__BuildControl__control161())
        parser.AddParsedSubObject(Me.__BuildControlEnableSearchStickinessAlert())
        parser.AddParsedSubObject(Me.__BuildControl__control162())
        parser.AddParsedSubObject(Me.__BuildControlEnableSearchStickiness())
        parser.AddParsedSubObject(Me.__BuildControl__control166())
        parser.AddParsedSubObject(Me.__BuildControlLabel12())
        parser.AddParsedSubObject(Me.__BuildControl__control167())
        parser.AddParsedSubObject(Me.__BuildControlShowActionsToolbarAlert())
        parser.AddParsedSubObject(Me.__BuildControl__control168())
        parser.AddParsedSubObject(Me.__BuildControlShowActionsToolbar())
        parser.AddParsedSubObject(Me.__BuildControl__control173())
        parser.AddParsedSubObject(Me.__BuildControlLabel9())
        parser.AddParsedSubObject(Me.__BuildControl__control174())
        parser.AddParsedSubObject(Me.__BuildControlSortPasswordListGridsAlert())
        parser.AddParsedSubObject(Me.__BuildControl__control175())
        parser.AddParsedSubObject(Me.__BuildControlSortPasswordListGrids())
        parser.AddParsedSubObject(Me.__BuildControl__control194())
        parser.AddParsedSubObject(Me.__BuildControlLabel10())
        parser.AddParsedSubObject(Me.__BuildControl__control195())
        parser.AddParsedSubObject(Me.__BuildControlSortHomeFolderGridsAlert())
        parser.AddParsedSubObject(Me.__BuildControl__control196())
        parser.AddParsedSubObject(Me.__BuildControlSortHomeFolderGrids())
        parser.AddParsedSubObject(Me.__BuildControl__control205())
        parser.AddParsedSubObject(Me.__BuildControlLabel13())
        parser.AddParsedSubObject(Me.__BuildControl__control206())
        parser.AddParsedSubObject(Me.__BuildControlDefaultPasswordListTemplateAlert())
        parser.AddParsedSubObject(Me.__BuildControl__control207())
        ' The default password list template box is inserted directly after its own alert image
        ' and spacing literal.
        parser.AddParsedSubObject(Me.__BuildControlDefaultPasswordListTemplate())
        parser.AddParsedSubObject(Me.__BuildControl__control211())
        parser.AddParsedSubObject(Me.__BuildControlLabel16())
        parser.AddParsedSubObject(Me.__BuildControl__control212())
        parser.AddParsedSubObject(Me.__BuildControlDefaultPasswordListTemplatePermissionsAlert())
        parser.AddParsedSubObject(Me.__BuildControl__control213())
        parser.AddParsedSubObject(Me.__BuildControlDefaultPasswordListTemplatePermissions())
        parser.AddParsedSubObject(Me.__BuildControl__control217())
        parser.AddParsedSubObject(Me.__BuildControlLocaleAlert())
        parser.AddParsedSubObject(Me.__BuildControl__control218())
        parser.AddParsedSubObject(Me.__BuildControlLocaleComboBox())
        parser.AddParsedSubObject(Me.__BuildControl__control219())
        ' The trace data is recorded only after every child has been added.
        Me.__PageInspector_SetTraceData(New Object() {pageView, Nothing, 20243, 10542, False})
        Return pageView
    End Function

    ''' <summary>
    ''' Markup between tabs; it contains only HTML comments marking where one tab ends and the next
    ''' begins, plus whitespace.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control220() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                <!-- End of Miscellaneous Tab -->" & vbCrLf & vbCrLf & "                 <!-- Beginning of Color Theme Tab -->" & vbCrLf & "                    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 30785, 131, True})
        Return literal
    End Function

    ''' <summary>
    ''' Opens a padded div for the colour theme content and prints the prompt asking whether to use
    ''' the system-wide theme.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control221() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                " & vbCrLf & "                        <div style=""padding: 15px;"">" & vbCrLf & "                                   " & vbCrLf & "                            <strong>Use the System Wide color theme, or choose a different one for the user:</strong><br />" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 30972, 280, True})
        Return literal
    End Function

    ''' <summary>
    ''' ListItem is not a control, so unlike the combo box items there is no skin to apply and no
    ''' trace call.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control223() As ListItem
        Dim listItem As New ListItem()
        listItem.Value = "SystemWide"
        ' Marking this item Selected makes "System Wide" the checked option when the page first
        ' renders, before any code changes it.
        listItem.Selected = True
        listItem.Text = "System Wide"
        Return listItem
    End Function

    ''' <summary>
    ''' Second radio option; its value "MyOwn" is what SelectedValue returns when the user picks a
    ''' personal theme.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control224() As ListItem
        Dim listItem As New ListItem()
        listItem.Value = "MyOwn"
        listItem.Text = "Choose My Own"
        Return listItem
    End Function

    ''' <summary>
    ''' Adds the two theme options with "System Wide" first, so it renders leftmost in the
    ''' horizontal list.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Sub __BuildControl__control222(ByVal __ctrl As ListItemCollection)
        Dim firstItem As ListItem = Me.__BuildControl__control223()
        __ctrl.Add(firstItem)
        Dim secondItem As ListItem = Me.__BuildControl__control224()
        __ctrl.Add(secondItem)
    End Sub

    ''' <summary>
    ''' Builds the radio list that switches between the system-wide theme and a personal one. It is
    ''' stored in the ChooseColorTheme field for page code.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlChooseColorTheme() As RadioButtonList
        Dim radioList As New RadioButtonList()
        ChooseColorTheme = radioList
        radioList.ApplyStyleSheetSkin(Me)
        radioList.ID = "ChooseColorTheme"
        ' AutoPostBack sends the form to the server as soon as the user switches option.
        radioList.AutoPostBack = True
        radioList.RepeatDirection = RepeatDirection.Horizontal
        ' Items are added after the list is configured; their Selected flags decide the initial
        ' choice.
        Me.__BuildControl__control222(radioList.Items)
        Me.__PageInspector_SetTraceData(New Object() {radioList, Nothing, 31252, 358, False})
        Return radioList
    End Function

    ''' <summary>
    ''' Opens a table, row, cell and a fixed-size fieldset titled Base Color. They are left open so
    ''' the following alert icon and palette controls render inside the fieldset.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control225() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                            <br />" & vbCrLf & vbCrLf & "                            <table style=""border: 0px"">" & vbCrLf & "                                <tr>" & vbCrLf & "                                    <td style=""vertical-align: top;"">" & vbCrLf & "                                        <fieldset style=""width: 400px; height: 310px;"">" & vbCrLf & "                                        <legend class=""title"">Base Color</legend>" & vbCrLf & "                                            Please select the Base Color to use throughout Passwordstate.&nbsp;")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 31610, 491, True})
        Return literal
    End Function

    ''' <summary>
    ''' Alert icon for the base colour setting, hidden until page code makes it visible. It uses the
    ''' same image and tooltip as the locale alert.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlColorThemeAlert1() As Image
        Dim image As New Image()
        ColorThemeAlert1 = image
        image.ApplyStyleSheetSkin(Me)
        image.ID = "ColorThemeAlert1"
        image.ImageUrl = "~/images/red-info-16.png"
        image.ImageAlign = ImageAlign.AbsBottom
        image.Visible = False
        image.ToolTip = "Setting disabled - set by a Passwordstate Security Administrator."
        Me.__PageInspector_SetTraceData(New Object() {image, Nothing, 32101, 201, False})
        Return image
    End Function

    ''' <summary>
    ''' Adds spacing after the base colour text and prints the Color Palette heading above the
    ''' palette chooser.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control226() As LiteralControl
        Dim literal As New LiteralControl("<br /><br />" & vbCrLf & "                                            <strong>Color Palette</strong>" & vbCrLf & "                                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 32302, 134, True})
        Return literal
    End Function

    ''' <summary>
    ''' Whitespace only; it keeps the rendered markup indented between neighbouring controls.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control227() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 32500, 50, True})
        Return literal
    End Function

    ''' <summary>
    ''' Palette entry whose Text and Value are identical. The selected value is the palette name
    ''' itself, with no separate code to translate.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control229() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Apex"
        item.Value = "Apex"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 32789, 52, False})
        Return item
    End Function

    ''' <summary>
    ''' Another palette entry following the same rule: the value equals the displayed name.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control230() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Aspect"
        item.Value = "Aspect"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 32895, 56, False})
        Return item
    End Function

    ''' <summary>
    ''' Palette entry with matching Text and Value, like the two before it.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control231() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Civic"
        item.Value = "Civic"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 33005, 54, False})
        Return item
    End Function

End Class
End Namespace
