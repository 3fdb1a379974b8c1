Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls

Namespace ASP
Partial Public Class admin_users_edit_aspx
    Inherits Global.admin_users_edit

    ''' <summary>
    ''' Builds the caption for the Department row. Like every Label builder in this file, it stores
    ''' the new control in the page field first, so the page's own code can reach it by name. It
    ''' then calls ApplyStyleSheetSkin before setting ID and Text. Properties set after the skin is
    ''' applied win over skin values, so moving that call below the assignments would let the skin
    ''' overwrite them.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel20() As Label
        Dim ctrl As New Label()
        Me.Label20 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label20"
        ctrl.Text = "Department"
        ' The last element of this array is False for every server control and True for every
        ' LiteralControl in this file. The two numbers differ from control to control, so keep
        ' each array with the control it belongs to when moving code.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 16447, 69, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Holds raw HTML that closes the caption cell and opens the input cell of the same row. It is
    ''' not balanced on its own. The cell it opens is closed by the literal that follows the input
    ''' control.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control127() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td style=""height: 25px;"">")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 16516, 91, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the Department input at a fixed width of 415 pixels. MaxLength 300 is rendered as the
    ''' input's maxlength attribute. It limits what the browser lets a user type, but the value is
    ''' not checked again when the posted Text is read on the server. Width and limit match the
    ''' Office input, so a layout change to one row usually needs the same change in the other.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlDepartment() As TextBox
        Dim ctrl As New TextBox()
        Me.Department = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Department"
        ctrl.Width = New Unit(415.0R, UnitType.Pixel)
        ctrl.MaxLength = 300
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 16607, 88, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Closes the Department row and opens the Office row. Its caption cell is 125 pixels wide,
    ''' while every caption cell after the table break further down is 140 pixels wide.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control128() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td style=""height: 25px; width: 125px;"">")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 16695, 166, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Caption for the Office row. It is built in the same order as the Department caption: field,
    ''' then skin, then ID and Text.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel21() As Label
        Dim ctrl As New Label()
        Me.Label21 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label21"
        ctrl.Text = "Office"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 16861, 65, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control129() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td style=""height: 25px;"">")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 16926, 91, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlOffice() As TextBox
        Dim ctrl As New TextBox()
        Me.Office = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Office"
        ctrl.Width = New Unit(415.0R, UnitType.Pixel)
        ctrl.MaxLength = 300
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 17017, 84, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Ends the Department/Office table. The trailing blank line and indentation are only
    ''' whitespace passed into the response.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control130() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                    </table>" & vbCrLf & vbCrLf & "                    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 17101, 120, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Opens the password table inside the AD_UI1 span. The caption cell is aligned to the top. The
    ''' input cell next to it grows to hold the password box, a line break and the reset choice, and
    ''' top alignment keeps the caption level with the first line.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control131() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                        <table>" & vbCrLf & "                            <tr>" & vbCrLf & "                                <td style=""height: 25px; width: 140px; vertical-align: top;"">")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 17254, 162, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel7() As Label
        Dim ctrl As New Label()
        Me.Label7 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label7"
        ctrl.Text = "Password"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 17416, 66, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Adds an asterisk styled by the requiredField class right after the Password caption, then
    ''' opens the top-aligned input cell. The asterisk is plain markup and does not check anything
    ''' by itself.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control132() As LiteralControl
        Dim ctrl As New LiteralControl("<span class=""requiredField"">*</span></td>" & vbCrLf & "                                <td style=""height: 25px; vertical-align: top;"">")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 17482, 122, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the password box. Password TextMode renders an input of type password, and ASP.NET
    ''' does not write the Text value back into it on postback. A round trip to the server therefore
    ''' shows the box empty again. Autocomplete is switched off twice: through
    ''' AutoCompleteType.Disabled and as a literal autocomplete=off attribute.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlPassword() As TextBox
        Dim ctrl As New TextBox()
        Me.Password = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Password"
        ctrl.Width = New Unit(415.0R, UnitType.Pixel)
        ' The 100-character browser limit is a third of the 300 used for Department and Office.
        ctrl.MaxLength = 100
        ctrl.TextMode = TextBoxMode.Password
        ctrl.AutoCompleteType = AutoCompleteType.Disabled
        CType(ctrl, IAttributeAccessor).SetAttribute("autocomplete", "off")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 17604, 153, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' The line break puts the reset caption and radio list below the password box, inside the same
    ''' cell.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control133() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                                    <br />" & vbCrLf & "                                    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 17757, 82, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel17() As Label
        Dim ctrl As New Label()
        Me.Label17 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label17"
        ctrl.Text = "User must change password at next logon"
        ' Float: left lets the radio list that follows flow beside this caption on one line. The
        ' 3-pixel top padding moves the text down a little next to the buttons.
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "float: left; padding-top: 3px;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 17839, 137, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control134() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                                    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 17976, 38, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' The Yes option carries the string True as its Value, so SelectedValue yields text that
    ''' Boolean.Parse accepts.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control136() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    ''' <summary>
    ''' The No option is the only item that sets Selected, so the list starts on No. It posts back
    ''' the string False unless the user picks Yes.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control137() As ListItem
        Dim item As New ListItem()
        item.Value = "False"
        item.Selected = True
        item.Text = "No"
        Return item
    End Function

    ''' <summary>
    ''' Fills the radio list in display order, Yes first and then No. With the horizontal layout,
    ''' Yes appears on the left. Swapping the two Add calls changes only what the user sees, not the
    ''' values.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control135(ByVal __ctrl As ListItemCollection)
        Dim yesItem As ListItem = Me.__BuildControl__control136()
        __ctrl.Add(yesItem)
        Dim noItem As ListItem = Me.__BuildControl__control137()
        __ctrl.Add(noItem)
    End Sub

    ''' <summary>
    ''' Builds the horizontal Yes/No choice for resetting the password. The items are added through
    ''' the Items collection passed to the filler method after the skin and ID are set, so the list
    ''' holds both options before it is returned to AD_UI1.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlResetPasswordFirstLogon() As RadioButtonList
        Dim ctrl As New RadioButtonList()
        Me.ResetPasswordFirstLogon = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ResetPasswordFirstLogon"
        ctrl.RepeatDirection = RepeatDirection.Horizontal
        Me.__BuildControl__control135(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 18014, 344, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control138() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                        </table>" & vbCrLf & "                    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 18358, 130, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the AD_UI1 span that wraps the whole password block. Its nine children are added in
    ''' rendering order: table-opening literal, Password caption, asterisk literal, password box,
    ''' line break, reset caption, spacer, radio list, and closing literal. The literals open and
    ''' close the table and cells around the controls, so reordering or dropping one leaves
    ''' unbalanced HTML. Because everything is a child of this one server control, setting its
    ''' Visible to False removes the whole block from the output.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlAD_UI1() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("span")
        Me.AD_UI1 = ctrl
        ctrl.ID = "AD_UI1"
        Dim openingLiteral As LiteralControl = Me.__BuildControl__control131()
        ' Children are added through IParserAccessor, so each one becomes a child of the span in
        ' the order added.
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(openingLiteral)
        parser.AddParsedSubObject(Me.__BuildControlLabel7())
        parser.AddParsedSubObject(Me.__BuildControl__control132())
        parser.AddParsedSubObject(Me.__BuildControlPassword())
        parser.AddParsedSubObject(Me.__BuildControl__control133())
        parser.AddParsedSubObject(Me.__BuildControlLabel17())
        parser.AddParsedSubObject(Me.__BuildControl__control134())
        parser.AddParsedSubObject(Me.__BuildControlResetPasswordFirstLogon())
        parser.AddParsedSubObject(Me.__BuildControl__control138())
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 17221, 1274, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control139() As LiteralControl
        ' Opens the table of read-only details (Created, Role, Status). Its caption cells are 140
        ' pixels wide, the same as in the password table.
        Dim ctrl As New LiteralControl(vbCrLf & vbCrLf & "                    <table>                        " & vbCrLf & "                        <tr>" & vbCrLf & "                            <td style=""height: 25px; width: 140px;"">")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 18495, 155, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel2() As Label
        Dim ctrl As New Label()
        Me.Label2 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label2"
        ctrl.Text = "Created"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 18650, 65, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control140() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td style=""height: 25px;"">")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 18715, 91, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' The value label for the creation time starts with empty Text, so its cell renders blank
    ''' until something assigns it.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlCreatedLabel() As Label
        Dim ctrl As New Label()
        Me.CreatedLabel = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "CreatedLabel"
        ctrl.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 18806, 64, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control141() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td style=""height: 25px; width: 140px;"">")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 18870, 166, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel6() As Label
        Dim ctrl As New Label()
        Me.Label6 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label6"
        ctrl.Text = "Role"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 19036, 62, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control142() As LiteralControl
        ' Unlike the plain cell openers, this one ends with a newline and indentation because the
        ' cell holds two controls: an icon and then a text label.
        Dim ctrl As New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td style=""height: 25px;"">" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 19098, 121, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRoleImage() As Image
        ' The role icon has a zero border and baseline alignment. Its ImageUrl starts blank and is
        ' meant to be filled in before the page renders.
        Dim ctrl As New Image()
        Me.RoleImage = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RoleImage"
        ctrl.BorderWidth = New Unit(0.0R, UnitType.Pixel)
        ctrl.ImageUrl = ""
        ctrl.ImageAlign = ImageAlign.Baseline
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 19219, 105, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control143() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 19324, 30, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRoleLabel() As Label
        ' No Text is set here, so the role text stays empty until assigned.
        Dim ctrl As New Label()
        Me.RoleLabel = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RoleLabel"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 19354, 53, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control144() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td style=""height: 25px; width: 140px;"">")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 19407, 166, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel8() As Label
        Dim ctrl As New Label()
        Me.Label8 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label8"
        ctrl.Text = "Status"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 19573, 64, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control145() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td style=""height: 25px;"">" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 19637, 121, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlStatusImage() As Image
        ' Built like RoleImage except for TextTop alignment, which lines the icon's top up with
        ' the top of the adjacent text rather than with its baseline.
        Dim ctrl As New Image()
        Me.StatusImage = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "StatusImage"
        ctrl.BorderWidth = New Unit(0.0R, UnitType.Pixel)
        ctrl.ImageUrl = ""
        ctrl.ImageAlign = ImageAlign.TextTop
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 19758, 106, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control146() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 19864, 30, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlStatusLabel() As Label
        ' No Text is set here, so the status text stays empty until assigned.
        Dim ctrl As New Label()
        Me.StatusLabel = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "StatusLabel"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 19894, 55, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control147() As LiteralControl
        ' Closes the details table and also a div that was opened earlier in the page markup. The
        ' div therefore ends exactly here, and any content meant to sit inside it must be placed
        ' before this literal.
        Dim ctrl As New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                    </table>" & vbCrLf & "                    </div>" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 19949, 142, True})
        Return ctrl
    End Function
End Class
End Namespace
