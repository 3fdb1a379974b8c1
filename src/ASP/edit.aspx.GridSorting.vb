Option Strict On
Option Explicit On

Imports Telerik.Web.UI

Namespace ASP
Partial Public Class admin_users_edit_aspx
    Inherits Global.admin_users_edit

    ''' <summary>
    ''' Builds the first entry of the SortPasswordListGrids list: an italic "Do not sort by default"
    ''' choice. Its Value is empty, while every other selectable entry in this list has a Value
    ''' equal to its Text, so code reading the selection can tell this choice apart from a column
    ''' choice by its Value alone.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control177() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        ' The page theme's skin is applied before any property is assigned, so the explicit Text,
        ' Font and Value settings that follow take precedence over anything the skin supplies.
        ' Every item, combo, label and image in this class follows the same order.
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Do not sort by default"
        item.Font.Italic = True
        item.Value = ""
        ' Hands the finished item to the page's trace helper together with fixed per-item numbers
        ' before returning it; every builder in this class ends with a call of this shape.
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 24201, 85, False})
        Return item
    End Function

    ''' <summary>
    ''' Builds the divider that sits between the default choice and the column names. It has no Text
    ''' or Value and is flagged as a separator, so it is shown as a visual gap rather than offered
    ''' as a column to sort by.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control178() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = ""
        item.IsSeparator = True
        item.CssClass = "BaseColor"
        ' The style is written as a raw attribute through IAttributeAccessor because it is plain
        ' CSS, not a typed property. The !important keeps the 10px height from being overridden by
        ' the skin's own item rules.
        CType(item, System.Web.UI.IAttributeAccessor).SetAttribute("style", "height: 10px !important;")
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 24328, 108, False})
        Return item
    End Function

    ''' <summary>
    ''' Builds the first column choice. From here to control193 each builder differs only in the
    ''' string used for both Text and Value, so the selected Value is the column name exactly as
    ''' displayed, for example "Title".
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control179() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Title"
        item.Value = "Title"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 24478, 54, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control180() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "UserName"
        item.Value = "UserName"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 24574, 60, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control181() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Description"
        item.Value = "Description"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 24676, 66, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control182() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "URL"
        item.Value = "URL"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 24784, 50, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control183() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "ExpiryDate"
        item.Value = "ExpiryDate"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 24876, 64, False})
        Return item
    End Function

    ''' <summary>
    ''' GenericField1 to GenericField10 follow the same pattern and appear only in the
    ''' SortPasswordListGrids list; the second list built further down stops at ExpiryDate.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control184() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "GenericField1"
        item.Value = "GenericField1"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 24982, 70, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control185() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "GenericField2"
        item.Value = "GenericField2"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 25094, 70, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control186() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "GenericField3"
        item.Value = "GenericField3"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 25206, 70, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control187() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "GenericField4"
        item.Value = "GenericField4"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 25318, 70, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control188() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "GenericField5"
        item.Value = "GenericField5"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 25430, 70, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control189() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "GenericField6"
        item.Value = "GenericField6"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 25542, 70, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control190() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "GenericField7"
        item.Value = "GenericField7"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 25654, 70, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control191() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "GenericField8"
        item.Value = "GenericField8"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 25766, 70, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control192() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "GenericField9"
        item.Value = "GenericField9"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 25878, 70, False})
        Return item
    End Function

    ''' <summary>
    ''' Builds the last column choice of the first list. The Value "GenericField10" is longer than
    ''' the earlier GenericField values, which is the only difference from them.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control193() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "GenericField10"
        item.Value = "GenericField10"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 25990, 72, False})
        Return item
    End Function

    ''' <summary>
    ''' Fills the given collection in display order: index 0 is the default choice, index 1 the
    ''' separator, indexes 2 to 6 Title, UserName, Description, URL and ExpiryDate, and indexes 7 to
    ''' 16 GenericField1 to GenericField10, which makes 17 entries. Inserting a new column item
    ''' anywhere but the end shifts the index of every item after it.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control176(ByVal __ctrl As RadComboBoxItemCollection)
        Dim item1 As RadComboBoxItem = __BuildControl__control177()
        __ctrl.Add(item1)
        Dim item2 As RadComboBoxItem = __BuildControl__control178()
        __ctrl.Add(item2)
        Dim item3 As RadComboBoxItem = __BuildControl__control179()
        __ctrl.Add(item3)
        Dim item4 As RadComboBoxItem = __BuildControl__control180()
        __ctrl.Add(item4)
        Dim item5 As RadComboBoxItem = __BuildControl__control181()
        __ctrl.Add(item5)
        Dim item6 As RadComboBoxItem = __BuildControl__control182()
        __ctrl.Add(item6)
        Dim item7 As RadComboBoxItem = __BuildControl__control183()
        __ctrl.Add(item7)
        Dim item8 As RadComboBoxItem = __BuildControl__control184()
        __ctrl.Add(item8)
        Dim item9 As RadComboBoxItem = __BuildControl__control185()
        __ctrl.Add(item9)
        Dim item10 As RadComboBoxItem = __BuildControl__control186()
        __ctrl.Add(item10)
        Dim item11 As RadComboBoxItem = __BuildControl__control187()
        __ctrl.Add(item11)
        Dim item12 As RadComboBoxItem = __BuildControl__control188()
        __ctrl.Add(item12)
        Dim item13 As RadComboBoxItem = __BuildControl__control189()
        __ctrl.Add(item13)
        Dim item14 As RadComboBoxItem = __BuildControl__control190()
        __ctrl.Add(item14)
        Dim item15 As RadComboBoxItem = __BuildControl__control191()
        __ctrl.Add(item15)
        Dim item16 As RadComboBoxItem = __BuildControl__control192()
        __ctrl.Add(item16)
        Dim item17 As RadComboBoxItem = __BuildControl__control193()
        __ctrl.Add(item17)
    End Sub

    ''' <summary>
    ''' Creates the SortPasswordListGrids combo and stores it in the page field at once, so the
    ''' field refers to this exact instance before any of its settings or items exist.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlSortPasswordListGrids() As RadComboBox
        Dim combo As New RadComboBox()
        Me.SortPasswordListGrids = combo
        combo.ApplyStyleSheetSkin(Me)
        combo.ID = "SortPasswordListGrids"
        combo.Skin = "Metro"
        combo.Width = New System.Web.UI.WebControls.Unit(420, System.Web.UI.WebControls.UnitType.Pixel)
        ' AutoPostBack makes a new selection submit the page straight away, and CausesValidation
        ' False lets that submit go through without running the page's validators, so picking a
        ' sort column is not blocked by invalid input elsewhere on the form.
        combo.AutoPostBack = True
        combo.CausesValidation = False
        ' With 17 entries the drop-down can grow tall; capping it at 300px makes the list scroll
        ' instead of stretching down the page.
        combo.MaxHeight = New System.Web.UI.WebControls.Unit(300, System.Web.UI.WebControls.UnitType.Pixel)
        CType(combo, System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 5px;")
        ' Items are added only after the combo's own properties are set, and they go into
        ' combo.Items directly, so the list is complete when the combo is returned.
        Me.__BuildControl__control176(combo.Items)
        Me.__PageInspector_SetTraceData(New Object() {combo, Nothing, 23937, 2227, False})
        Return combo
    End Function

    ''' <summary>
    ''' Static markup that adds vertical space and then opens a &lt;strong&gt; element. It is
    ''' balanced only by the "&lt;/strong&gt;&amp;nbsp;" literal built by control195, so this
    ''' literal, Label10 and that closing literal have to be rendered together and in that order.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control194() As System.Web.UI.LiteralControl
        Dim literal As New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                                <br /><br /><br />" & vbCrLf & "                                " & vbCrLf & "                                <strong>")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 26164, 130, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel10() As System.Web.UI.WebControls.Label
        Dim label As New System.Web.UI.WebControls.Label()
        Me.Label10 = label
        label.ApplyStyleSheetSkin(Me)
        label.ID = "Label10"
        ' This caption describes the Home and Folder grids, and is followed by
        ' SortHomeFolderGridsAlert and then SortHomeFolderGrids, not by the combo built just
        ' above.
        label.Text = "On the Passwords Home and all Folder screens, sort the Search Results and Favorite Passwords grids by the following column:"
        Me.__PageInspector_SetTraceData(New Object() {label, Nothing, 26294, 182, False})
        Return label
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control195() As System.Web.UI.LiteralControl
        ' Closes the <strong> opened by control194 and adds a non-breaking space, which keeps the
        ' alert icon that follows on the same line as the caption.
        Dim literal As New System.Web.UI.LiteralControl("</strong>&nbsp;")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 26476, 15, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the red info icon beside the Home and Folder sort caption. It starts hidden, so it
    ''' renders only if other code sets Visible to True. Its tooltip says the setting has been
    ''' disabled by an administrator.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlSortHomeFolderGridsAlert() As System.Web.UI.WebControls.Image
        Dim image As New System.Web.UI.WebControls.Image()
        Me.SortHomeFolderGridsAlert = image
        image.ApplyStyleSheetSkin(Me)
        image.ID = "SortHomeFolderGridsAlert"
        image.Visible = False
        image.ImageUrl = "~/images/red-info-16.png"
        ' AbsBottom aligns the 16px icon with the bottom of the surrounding text, so it sits on
        ' the caption's line instead of raising it.
        image.ImageAlign = System.Web.UI.WebControls.ImageAlign.AbsBottom
        image.ToolTip = "Setting disabled - set by a Passwordstate Security Administrator."
        Me.__PageInspector_SetTraceData(New Object() {image, Nothing, 26491, 209, False})
        Return image
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control196() As System.Web.UI.LiteralControl
        ' A line break followed by indentation, which places the SortHomeFolderGrids combo on its
        ' own line under the caption and icon.
        Dim literal As New System.Web.UI.LiteralControl("<br />" & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 26700, 40, True})
        Return literal
    End Function

    ''' <summary>
    ''' Starts the item list for SortHomeFolderGrids. It is built from new item instances with the
    ''' same default entry, also with an empty Value, so the two combos never share item objects.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control198() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Do not sort by default"
        item.Font.Italic = True
        item.Value = ""
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 27002, 85, False})
        Return item
    End Function

    ''' <summary>
    ''' The same separator as control178, built again so that it belongs only to the second list.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control199() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = ""
        item.IsSeparator = True
        item.CssClass = "BaseColor"
        CType(item, System.Web.UI.IAttributeAccessor).SetAttribute("style", "height: 10px !important;")
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 27129, 108, False})
        Return item
    End Function

    ''' <summary>
    ''' Column choices for the second list are limited to Title, UserName, Description, URL and
    ''' ExpiryDate, again with Value equal to Text.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control200() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Title"
        item.Value = "Title"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 27279, 54, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control201() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "UserName"
        item.Value = "UserName"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 27375, 60, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control202() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Description"
        item.Value = "Description"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 27477, 66, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control203() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "URL"
        item.Value = "URL"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 27585, 50, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control204() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "ExpiryDate"
        item.Value = "ExpiryDate"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 27677, 64, False})
        Return item
    End Function

    ''' <summary>
    ''' Adds seven entries in order: the default at index 0, the separator at 1 and the five columns
    ''' at 2 to 6. A Value that is valid in the first list, such as "GenericField3", has no matching
    ''' item here.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control197(ByVal __ctrl As RadComboBoxItemCollection)
        Dim item1 As RadComboBoxItem = __BuildControl__control198()
        __ctrl.Add(item1)
        Dim item2 As RadComboBoxItem = __BuildControl__control199()
        __ctrl.Add(item2)
        Dim item3 As RadComboBoxItem = __BuildControl__control200()
        __ctrl.Add(item3)
        Dim item4 As RadComboBoxItem = __BuildControl__control201()
        __ctrl.Add(item4)
        Dim item5 As RadComboBoxItem = __BuildControl__control202()
        __ctrl.Add(item5)
        Dim item6 As RadComboBoxItem = __BuildControl__control203()
        __ctrl.Add(item6)
        Dim item7 As RadComboBoxItem = __BuildControl__control204()
        __ctrl.Add(item7)
    End Sub

    ''' <summary>
    ''' Same configuration as SortPasswordListGrids: same width, skin, auto-postback without
    ''' validation and 300px cap. Only the field it is stored in, its ID and its item list differ,
    ''' so a layout change meant for both combos has to be made in both builders.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlSortHomeFolderGrids() As RadComboBox
        Dim combo As New RadComboBox()
        Me.SortHomeFolderGrids = combo
        combo.ApplyStyleSheetSkin(Me)
        combo.ID = "SortHomeFolderGrids"
        combo.Skin = "Metro"
        combo.Width = New System.Web.UI.WebControls.Unit(420, System.Web.UI.WebControls.UnitType.Pixel)
        combo.AutoPostBack = True
        combo.CausesValidation = False
        combo.MaxHeight = New System.Web.UI.WebControls.Unit(300, System.Web.UI.WebControls.UnitType.Pixel)
        CType(combo, System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 5px;")
        Me.__BuildControl__control197(combo.Items)
        Me.__PageInspector_SetTraceData(New Object() {combo, Nothing, 26740, 1103, False})
        Return combo
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control205() As System.Web.UI.LiteralControl
        ' Opens the next section with vertical space and another <strong>, which is closed by
        ' control206 after Label13. It differs from control194 only in its whitespace.
        Dim literal As New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                                <br /><br /><br />" & vbCrLf & vbCrLf & "                                <strong>")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 27843, 98, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel13() As System.Web.UI.WebControls.Label
        Dim label As New System.Web.UI.WebControls.Label()
        Me.Label13 = label
        label.ApplyStyleSheetSkin(Me)
        label.ID = "Label13"
        ' Caption for the template setting. The control that shows the template choice is built
        ' elsewhere; this class supplies only the caption, its icon and the spacing after it.
        label.Text = "When creating new Shared Password Lists, base the settings on the following Template's settings:"
        Me.__PageInspector_SetTraceData(New Object() {label, Nothing, 27941, 155, False})
        Return label
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control206() As System.Web.UI.LiteralControl
        Dim literal As New System.Web.UI.LiteralControl("</strong>&nbsp;")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 28096, 15, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the hidden info icon for the template setting. It is set up the same way as
    ''' SortHomeFolderGridsAlert but with its own ID, field and tooltip, and here Visible is
    ''' assigned after the image settings rather than before, which makes no difference to the
    ''' result.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlDefaultPasswordListTemplateAlert() As System.Web.UI.WebControls.Image
        Dim image As New System.Web.UI.WebControls.Image()
        Me.DefaultPasswordListTemplateAlert = image
        image.ApplyStyleSheetSkin(Me)
        image.ID = "DefaultPasswordListTemplateAlert"
        image.ImageUrl = "~/images/red-info-16.png"
        image.ImageAlign = System.Web.UI.WebControls.ImageAlign.AbsBottom
        image.Visible = False
        ' The tooltip credits a User Account Policy, while the sorting icon credits an
        ' administrator, so the two icons are shown for different reasons.
        image.ToolTip = "A User Account Policy setting has set this option for you."
        Me.__PageInspector_SetTraceData(New Object() {image, Nothing, 28111, 210, False})
        Return image
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control207() As System.Web.UI.LiteralControl
        ' Ends the template caption line with a break and indentation, so whatever follows starts
        ' on a new line under the caption and icon.
        Dim literal As New System.Web.UI.LiteralControl("<br />" & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 28321, 40, True})
        Return literal
    End Function
End Class
End Namespace
