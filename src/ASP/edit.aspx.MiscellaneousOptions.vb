' Builds a user-editing page's account-details tab as a page view, plus the opening controls of a
' miscellaneous-options tab. Each builder method creates one control, stores it in a page field
' where one exists, sets its ID and properties, and returns it. The page-view builder collects its
' children by calling the other builders in a fixed order and passing each result to
' AddParsedSubObject, so call order is render order. Literal controls supply the static HTML
' between server controls, such as tab comment markers, a padding div and bold option captions.
' Each option is a radio-button list filled by a separate Sub and preceded by a hidden red-info
' image whose tooltip says an administrator has set the option.
Namespace ASP
Partial Public Class admin_users_edit_aspx
    Inherits Global.admin_users_edit

    '''<summary>
    '''__BuildControlAccountDetailsPage control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlAccountDetailsPage() As Global.Telerik.Web.UI.RadPageView

        ' __ctrl is the value returned to the caller and is the same object as the
        ' AccountDetailsPage field, so changes made through either name affect one control.
        Dim __ctrl As Global.Telerik.Web.UI.RadPageView

        ' The page view is also handled through IParserAccessor so that children can be attached
        ' with AddParsedSubObject, the same entry point markup parsing uses. For a standard
        ' Control that call appends to Controls.
        Dim __parser As System.Web.UI.IParserAccessor

        ' The field is assigned before any child is built, so any code that reads
        ' Me.AccountDetailsPage while the children are being created already sees this instance
        ' rather than Nothing.
        Me.AccountDetailsPage = New Global.Telerik.Web.UI.RadPageView

        __ctrl = Me.AccountDetailsPage

        ' The stylesheet theme skin is applied first, so every property set explicitly after this
        ' point overrides a value the skin supplied. Moving this call below the assignments would
        ' let the skin win instead.
        Me.AccountDetailsPage.ApplyStyleSheetSkin(Me)

        ' The ID string matches the field name and forms the basis of the rendered client ID and
        ' of FindControl lookups. Renaming the field does not rename the ID.
        Me.AccountDetailsPage.ID = "AccountDetailsPage"

        ' __parser and __ctrl refer to the same page view. Only the interface type differs, so
        ' adding through __parser fills this page view's own child list.
        __parser = __ctrl

        Dim __ctrl1 As System.Web.UI.LiteralControl

        ' Every child follows the same three-step pattern: declare, build through a private
        ' method, add. Literals numbered from 116 upward alternate with server controls. Because
        ' each AddParsedSubObject call appends, moving a pair of lines moves that control in the
        ' rendered output.
        __ctrl1 = Me.__BuildControl__control116

        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As Global.System.Web.UI.WebControls.Label

        __ctrl2 = Me.__BuildControlLabel5

        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As System.Web.UI.LiteralControl

        __ctrl3 = Me.__BuildControl__control117

        __parser.AddParsedSubObject(__ctrl3)

        Dim __ctrl4 As Global.System.Web.UI.WebControls.Label

        ' UserID is a Label and not a TextBox. It renders as plain text and posts no value back,
        ' so the user ID shown on this tab cannot be edited here.
        __ctrl4 = Me.__BuildControlUserID

        __parser.AddParsedSubObject(__ctrl4)

        Dim __ctrl5 As System.Web.UI.LiteralControl

        __ctrl5 = Me.__BuildControl__control118

        __parser.AddParsedSubObject(__ctrl5)

        Dim __ctrl6 As Global.System.Web.UI.WebControls.Label

        __ctrl6 = Me.__BuildControlLabel15

        __parser.AddParsedSubObject(__ctrl6)

        Dim __ctrl7 As System.Web.UI.LiteralControl

        __ctrl7 = Me.__BuildControl__control119

        __parser.AddParsedSubObject(__ctrl7)

        Dim __ctrl8 As Global.Telerik.Web.UI.RadComboBox

        ' Sites is the only Telerik RadComboBox on this tab. Its items and settings come entirely
        ' from __BuildControlSites, while this method only decides where it sits.
        __ctrl8 = Me.__BuildControlSites

        __parser.AddParsedSubObject(__ctrl8)

        Dim __ctrl9 As System.Web.UI.LiteralControl

        __ctrl9 = Me.__BuildControl__control120

        __parser.AddParsedSubObject(__ctrl9)

        Dim __ctrl10 As Global.System.Web.UI.WebControls.Label

        __ctrl10 = Me.__BuildControlLabel1

        __parser.AddParsedSubObject(__ctrl10)

        Dim __ctrl11 As System.Web.UI.LiteralControl

        __ctrl11 = Me.__BuildControl__control121

        __parser.AddParsedSubObject(__ctrl11)

        Dim __ctrl12 As Global.System.Web.UI.WebControls.TextBox

        ' FirstName, Surname, EmailAddress, Department and Office are the TextBoxes of this tab.
        ' They are the only children here that accept typed input, and each is reached afterward
        ' through its own page field.
        __ctrl12 = Me.__BuildControlFirstName

        __parser.AddParsedSubObject(__ctrl12)

        Dim __ctrl13 As System.Web.UI.LiteralControl

        __ctrl13 = Me.__BuildControl__control122

        __parser.AddParsedSubObject(__ctrl13)

        Dim __ctrl14 As Global.System.Web.UI.WebControls.Label

        __ctrl14 = Me.__BuildControlLabel3

        __parser.AddParsedSubObject(__ctrl14)

        Dim __ctrl15 As System.Web.UI.LiteralControl

        __ctrl15 = Me.__BuildControl__control123

        __parser.AddParsedSubObject(__ctrl15)

        Dim __ctrl16 As Global.System.Web.UI.WebControls.TextBox

        __ctrl16 = Me.__BuildControlSurname

        __parser.AddParsedSubObject(__ctrl16)

        Dim __ctrl17 As System.Web.UI.LiteralControl

        __ctrl17 = Me.__BuildControl__control124

        __parser.AddParsedSubObject(__ctrl17)

        Dim __ctrl18 As Global.System.Web.UI.WebControls.Label

        __ctrl18 = Me.__BuildControlLabel4

        __parser.AddParsedSubObject(__ctrl18)

        Dim __ctrl19 As System.Web.UI.LiteralControl

        __ctrl19 = Me.__BuildControl__control125

        __parser.AddParsedSubObject(__ctrl19)

        Dim __ctrl20 As Global.System.Web.UI.WebControls.TextBox

        __ctrl20 = Me.__BuildControlEmailAddress

        __parser.AddParsedSubObject(__ctrl20)

        Dim __ctrl21 As System.Web.UI.LiteralControl

        __ctrl21 = Me.__BuildControl__control126

        __parser.AddParsedSubObject(__ctrl21)

        Dim __ctrl22 As Global.System.Web.UI.WebControls.Label

        __ctrl22 = Me.__BuildControlLabel20

        __parser.AddParsedSubObject(__ctrl22)

        Dim __ctrl23 As System.Web.UI.LiteralControl

        __ctrl23 = Me.__BuildControl__control127

        __parser.AddParsedSubObject(__ctrl23)

        Dim __ctrl24 As Global.System.Web.UI.WebControls.TextBox

        __ctrl24 = Me.__BuildControlDepartment

        __parser.AddParsedSubObject(__ctrl24)

        Dim __ctrl25 As System.Web.UI.LiteralControl

        __ctrl25 = Me.__BuildControl__control128

        __parser.AddParsedSubObject(__ctrl25)

        Dim __ctrl26 As Global.System.Web.UI.WebControls.Label

        __ctrl26 = Me.__BuildControlLabel21

        __parser.AddParsedSubObject(__ctrl26)

        Dim __ctrl27 As System.Web.UI.LiteralControl

        __ctrl27 = Me.__BuildControl__control129

        __parser.AddParsedSubObject(__ctrl27)

        Dim __ctrl28 As Global.System.Web.UI.WebControls.TextBox

        __ctrl28 = Me.__BuildControlOffice

        __parser.AddParsedSubObject(__ctrl28)

        Dim __ctrl29 As System.Web.UI.LiteralControl

        __ctrl29 = Me.__BuildControl__control130

        __parser.AddParsedSubObject(__ctrl29)

        Dim __ctrl30 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' AD_UI1 is an HtmlGenericControl, a plain HTML element made reachable from server code.
        ' The literal after it is __control139, not 131, so the numbers in builder names do not
        ' form a continuous sequence within this method.
        __ctrl30 = Me.__BuildControlAD_UI1

        __parser.AddParsedSubObject(__ctrl30)

        Dim __ctrl31 As System.Web.UI.LiteralControl

        __ctrl31 = Me.__BuildControl__control139

        __parser.AddParsedSubObject(__ctrl31)

        Dim __ctrl32 As Global.System.Web.UI.WebControls.Label

        __ctrl32 = Me.__BuildControlLabel2

        __parser.AddParsedSubObject(__ctrl32)

        Dim __ctrl33 As System.Web.UI.LiteralControl

        __ctrl33 = Me.__BuildControl__control140

        __parser.AddParsedSubObject(__ctrl33)

        Dim __ctrl34 As Global.System.Web.UI.WebControls.Label

        ' CreatedLabel is a separate Label from its caption Label2. The caption text and the value
        ' shown can therefore be changed independently.
        __ctrl34 = Me.__BuildControlCreatedLabel

        __parser.AddParsedSubObject(__ctrl34)

        Dim __ctrl35 As System.Web.UI.LiteralControl

        __ctrl35 = Me.__BuildControl__control141

        __parser.AddParsedSubObject(__ctrl35)

        Dim __ctrl36 As Global.System.Web.UI.WebControls.Label

        __ctrl36 = Me.__BuildControlLabel6

        __parser.AddParsedSubObject(__ctrl36)

        Dim __ctrl37 As System.Web.UI.LiteralControl

        __ctrl37 = Me.__BuildControl__control142

        __parser.AddParsedSubObject(__ctrl37)

        Dim __ctrl38 As Global.System.Web.UI.WebControls.Image

        ' RoleImage and RoleLabel, and later StatusImage and StatusLabel, are added as
        ' image-then-text pairs with a literal between them. Both members of a pair have to be
        ' updated together for the icon and wording to agree.
        __ctrl38 = Me.__BuildControlRoleImage

        __parser.AddParsedSubObject(__ctrl38)

        Dim __ctrl39 As System.Web.UI.LiteralControl

        __ctrl39 = Me.__BuildControl__control143

        __parser.AddParsedSubObject(__ctrl39)

        Dim __ctrl40 As Global.System.Web.UI.WebControls.Label

        __ctrl40 = Me.__BuildControlRoleLabel

        __parser.AddParsedSubObject(__ctrl40)

        Dim __ctrl41 As System.Web.UI.LiteralControl

        __ctrl41 = Me.__BuildControl__control144

        __parser.AddParsedSubObject(__ctrl41)

        Dim __ctrl42 As Global.System.Web.UI.WebControls.Label

        __ctrl42 = Me.__BuildControlLabel8

        __parser.AddParsedSubObject(__ctrl42)

        Dim __ctrl43 As System.Web.UI.LiteralControl

        __ctrl43 = Me.__BuildControl__control145

        __parser.AddParsedSubObject(__ctrl43)

        Dim __ctrl44 As Global.System.Web.UI.WebControls.Image

        __ctrl44 = Me.__BuildControlStatusImage

        __parser.AddParsedSubObject(__ctrl44)

        Dim __ctrl45 As System.Web.UI.LiteralControl

        __ctrl45 = Me.__BuildControl__control146

        __parser.AddParsedSubObject(__ctrl45)

        Dim __ctrl46 As Global.System.Web.UI.WebControls.Label

        __ctrl46 = Me.__BuildControlStatusLabel

        __parser.AddParsedSubObject(__ctrl46)

        Dim __ctrl47 As System.Web.UI.LiteralControl

        ' __control147 is the last child of this page view. The next literal, __control148, is not
        ' added by this method even though its number follows.
        __ctrl47 = Me.__BuildControl__control147

        __parser.AddParsedSubObject(__ctrl47)
        ' Before the return, the finished page view is passed to __PageInspector_SetTraceData
        ' together with fixed values. In this file the last array element is True for every
        ' literal and False for every other control.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 13666, 6447, False})
        ' The page view is returned with all of its children already attached, ready for the
        ' caller to place it inside its own parent.
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control148 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control148() As System.Web.UI.LiteralControl

        ' The literals in this file have no page field. They are reachable only through the object
        ' returned here and through the parent they are added to.
        Dim __ctrl As System.Web.UI.LiteralControl

        ' ChrW(13) and ChrW(10) form a CRLF pair. The string is joined across a line continuation
        ' in the middle of a comment marker: "<!-" followed by "- Beginning" yields "<!--". Only
        ' HTML comments and whitespace are produced, so nothing visible renders.
        __ctrl = New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                <!-- End of Account Details Tab -->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                <!-" & _
            "- Beginning of Miscellaneous Tab -->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                ")
        ' This literal is passed to __PageInspector_SetTraceData with True as the last element, as
        ' every LiteralControl here is.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 20113, 130, True})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control149 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control149() As System.Web.UI.LiteralControl

        ' This literal opens a div with 15px padding, the introductory sentence and the first bold
        ' caption. The later captions of this tab sit inside that div.
        Dim __ctrl As System.Web.UI.LiteralControl

        ' The caption is written directly as static text inside strong tags, unlike the later
        ' options whose captions are Label controls. Changing this caption therefore means editing
        ' this string, not a Label's Text.
        __ctrl = New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <div style=""padding: 15px;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                " & _
                    "    Please select which of the following miscellaneous options within Passwordstate" & _
                    " you would like to enable for the user." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <br /><br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <strong>P" & _
                    "assword Visibility on Add/Edit Pages:</strong>&nbsp;")
        ' After this literal comes the visibility alert image, then a line break, then the radio
        ' list, which places the icon beside the caption and the choices below it.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 20302, 317, True})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlPasswordVisibilityAlert control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlPasswordVisibilityAlert() As Global.System.Web.UI.WebControls.Image

        ' Each option has an alert image built the same way. Only the field and ID differ, so the
        ' four image builders in this file have to be kept in step by hand.
        Dim __ctrl As Global.System.Web.UI.WebControls.Image

        ' The image is stored in the PasswordVisibilityAlert field so that other page code can
        ' show it by setting Visible, which is the only way it ever appears.
        Me.PasswordVisibilityAlert = New Global.System.Web.UI.WebControls.Image

        __ctrl = Me.PasswordVisibilityAlert

        ' As with the page view, the skin is applied before ImageUrl, ImageAlign, Visible and
        ' ToolTip are set, so those explicit values take precedence over any skin value.
        Me.PasswordVisibilityAlert.ApplyStyleSheetSkin(Me)

        ' The ID has to stay unique among siblings in the same naming container, or ASP.NET throws
        ' when the control tree is built.
        Me.PasswordVisibilityAlert.ID = "PasswordVisibilityAlert"

        ' The "~/" prefix is resolved against the application root when the control renders. The
        ' icon path therefore works from any folder depth.
        Me.PasswordVisibilityAlert.ImageUrl = "~/images/red-info-16.png"

        ' AbsBottom aligns the icon's bottom with the lowest point of the surrounding text, which
        ' keeps a 16-pixel icon level with the bold caption.
        Me.PasswordVisibilityAlert.ImageAlign = System.Web.UI.WebControls.ImageAlign.AbsBottom

        ' With Visible False the image produces no HTML at all, so its tooltip cannot appear until
        ' something sets Visible to True during the request.
        Me.PasswordVisibilityAlert.Visible = False

        ' ToolTip renders as the img title attribute, so the administrator notice is shown only on
        ' hover and not as page text.
        Me.PasswordVisibilityAlert.ToolTip = "Setting disabled - set by a Passwordstate Security Administrator."
        ' As a non-literal control, this image is traced with False as the last element.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 20619, 208, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control150 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control150() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        ' This short literal holds a line break and indentation. The same markup appears before
        ' each radio list so the choices start on their own line.
        __ctrl = New System.Web.UI.LiteralControl("<br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 20827, 28, True})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control152 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control152() As System.Web.UI.WebControls.ListItem

        ' ListItems are not traced and have no ID or page field. They live only inside the Items
        ' collection of their list.
        Dim __ctrl As System.Web.UI.WebControls.ListItem

        __ctrl = New System.Web.UI.WebControls.ListItem

        ' Value is the posted string, while Text is what the user sees. The strings "True" and
        ' "False" are ones Boolean.Parse accepts.
        __ctrl.Value = "True"

        ' Visible is the default choice. Before any postback or code change, the list reports
        ' SelectedIndex 0 and SelectedValue "True".
        __ctrl.Selected = True

        ' Text is what renders next to the radio button, so it can be relabelled without affecting
        ' code that reads Value.
        __ctrl.Text = "Visible"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control153 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control153() As System.Web.UI.WebControls.ListItem

        ' This is the second item of the visibility list, at index 1. It carries no Selected flag,
        ' so the earlier Visible item remains the default.
        Dim __ctrl As System.Web.UI.WebControls.ListItem

        __ctrl = New System.Web.UI.WebControls.ListItem

        ' Choosing Mask posts back the Value "False", the opposite string of the first item.
        __ctrl.Value = "False"

        ' The display text "Mask" differs from its posted Value, so any code that compares against
        ' the selection has to test Value, not Text.
        __ctrl.Text = "Mask"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control151 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control151(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)

        ' The Sub fills the collection passed in, not a new one, so it must run after the
        ' RadioButtonList exists. The items appear in the order they are added.
        Dim listItem1 As System.Web.UI.WebControls.ListItem

        listItem1 = Me.__BuildControl__control152

        ' Visible is added first and becomes index 0, which with horizontal layout puts it
        ' leftmost.
        __ctrl.Add(listItem1)

        Dim listItem2 As System.Web.UI.WebControls.ListItem

        listItem2 = Me.__BuildControl__control153

        ' Mask is added second and becomes index 1. Swapping the two Add calls swaps both their
        ' positions and their indexes.
        __ctrl.Add(listItem2)

    End Sub

    '''<summary>
    '''__BuildControlPasswordVisibilityRadio control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlPasswordVisibilityRadio() As Global.System.Web.UI.WebControls.RadioButtonList

        ' Each radio-list builder follows the same order: create, store in the field, apply the
        ' skin, set the ID and layout, then fill the items.
        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList

        Me.PasswordVisibilityRadio = New Global.System.Web.UI.WebControls.RadioButtonList

        __ctrl = Me.PasswordVisibilityRadio

        Me.PasswordVisibilityRadio.ApplyStyleSheetSkin(Me)

        Me.PasswordVisibilityRadio.ID = "PasswordVisibilityRadio"

        ' Horizontal layout places the two choices side by side on one line after the preceding
        ' line break.
        Me.PasswordVisibilityRadio.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal

        ' Items is passed by reference to the filler Sub, so the items land directly in this
        ' control. Calling it twice would add a duplicate pair.
        Me.__BuildControl__control151(Me.PasswordVisibilityRadio.Items)
        ' The list is traced only once its items are in place, so the object handed to the trace
        ' call is complete.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 20855, 302, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control154 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control154() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        ' Each literal of this shape separates two options. It closes the previous one with blank
        ' lines and opens a strong tag that the next caption Label sits inside.
        __ctrl = New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                    "                    <strong>")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 21157, 68, True})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlLabel11 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlLabel11() As Global.System.Web.UI.WebControls.Label

        ' Label11 is the caption of the auto-generate option. The builders that follow add the
        ' closing strong tag, the alert icon, a line break and the radio list.
        Dim __ctrl As Global.System.Web.UI.WebControls.Label

        Me.Label11 = New Global.System.Web.UI.WebControls.Label

        __ctrl = Me.Label11

        Me.Label11.ApplyStyleSheetSkin(Me)

        Me.Label11.ID = "Label11"

        ' This Label renders inside the strong tag opened by the previous literal and closed by
        ' the next, so the caption appears in bold.
        Me.Label11.Text = "Auto Generate New Password When Adding a New Record:"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 21225, 111, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control155 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control155() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        ' The closing strong tag and a non-breaking space keep the alert icon separated from the
        ' caption by one fixed space that the browser will not collapse.
        __ctrl = New System.Web.UI.LiteralControl("</strong>&nbsp;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 21336, 15, True})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlAutoGeneratePasswordAlert control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlAutoGeneratePasswordAlert() As Global.System.Web.UI.WebControls.Image

        ' This image uses the same URL, alignment, hidden state and tooltip as the other alert
        ' images. Only its field and ID tie it to the auto-generate option.
        Dim __ctrl As Global.System.Web.UI.WebControls.Image

        Me.AutoGeneratePasswordAlert = New Global.System.Web.UI.WebControls.Image

        __ctrl = Me.AutoGeneratePasswordAlert

        Me.AutoGeneratePasswordAlert.ApplyStyleSheetSkin(Me)

        Me.AutoGeneratePasswordAlert.ID = "AutoGeneratePasswordAlert"

        Me.AutoGeneratePasswordAlert.ImageUrl = "~/images/red-info-16.png"

        Me.AutoGeneratePasswordAlert.ImageAlign = System.Web.UI.WebControls.ImageAlign.AbsBottom

        ' The image starts hidden, like every alert image here, so the notice appears only when
        ' other page code makes it visible.
        Me.AutoGeneratePasswordAlert.Visible = False

        ' This tooltip text is identical in all four alert images, so changing the wording means
        ' editing each builder.
        Me.AutoGeneratePasswordAlert.ToolTip = "Setting disabled - set by a Passwordstate Security Administrator."
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 21351, 210, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control156 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control156() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        ' This line-break literal has the same content as __control150. Each option has its own
        ' instance because a control can belong to only one parent.
        __ctrl = New System.Web.UI.LiteralControl("<br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 21561, 28, True})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control158 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control158() As System.Web.UI.WebControls.ListItem

        ' Neither Yes nor No sets Selected, so the auto-generate list starts with SelectedIndex -1
        ' until code or a postback selects an item.
        Dim __ctrl As System.Web.UI.WebControls.ListItem

        __ctrl = New System.Web.UI.WebControls.ListItem

        ' Yes posts the string "True", matching the visibility list's convention for the same kind
        ' of two-way choice.
        __ctrl.Value = "True"

        ' The display text is Yes while the Value is "True", so the wording can change without
        ' affecting what is posted.
        __ctrl.Text = "Yes"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control159 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control159() As System.Web.UI.WebControls.ListItem

        ' This is the second auto-generate item, at index 1.
        Dim __ctrl As System.Web.UI.WebControls.ListItem

        __ctrl = New System.Web.UI.WebControls.ListItem

        ' No posts "False". With neither item preselected, a form submitted without a choice posts
        ' no value for this list at all.
        __ctrl.Value = "False"

        __ctrl.Text = "No"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control157 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control157(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)

        ' Yes goes in first at index 0 and No second at index 1, so with horizontal layout Yes
        ' appears leftmost.
        Dim listItem1 As System.Web.UI.WebControls.ListItem

        listItem1 = Me.__BuildControl__control158

        ' Each Add appends, so the order of these calls sets both the indexes and the
        ' left-to-right order of the choices.
        __ctrl.Add(listItem1)

        Dim listItem2 As System.Web.UI.WebControls.ListItem

        listItem2 = Me.__BuildControl__control159

        ' After this Add the collection holds exactly two items, provided it was empty when the
        ' Sub was called.
        __ctrl.Add(listItem2)

    End Sub

    '''<summary>
    '''__BuildControlAutoGeneratePasswordsRadio control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlAutoGeneratePasswordsRadio() As Global.System.Web.UI.WebControls.RadioButtonList

        ' This follows the same build sequence as the visibility list. Only the field, the ID and
        ' the filler Sub differ.
        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList

        Me.AutoGeneratePasswordsRadio = New Global.System.Web.UI.WebControls.RadioButtonList

        __ctrl = Me.AutoGeneratePasswordsRadio

        Me.AutoGeneratePasswordsRadio.ApplyStyleSheetSkin(Me)

        Me.AutoGeneratePasswordsRadio.ID = "AutoGeneratePasswordsRadio"

        ' With horizontal layout the Yes and No choices sit on one line.
        Me.AutoGeneratePasswordsRadio.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal

        ' The filler Sub __BuildControl__control157 is specific to this list. The stickiness list
        ' uses its own copy, __BuildControl__control163, with the same values.
        Me.__BuildControl__control157(Me.AutoGeneratePasswordsRadio.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 21589, 283, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control160 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control160() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        ' This literal has one more space of indentation before the strong tag than its siblings.
        ' Browsers collapse the extra whitespace, so the layout does not change.
        __ctrl = New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                    "                     <strong>")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 21872, 69, True})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlLabel14 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlLabel14() As Global.System.Web.UI.WebControls.Label

        ' Label14 is the caption of the search-stickiness option. It has its own hidden alert
        ' image, built after the closing strong literal.
        Dim __ctrl As Global.System.Web.UI.WebControls.Label

        Me.Label14 = New Global.System.Web.UI.WebControls.Label

        __ctrl = Me.Label14

        Me.Label14.ApplyStyleSheetSkin(Me)

        Me.Label14.ID = "Label14"

        ' The caption sits inside a strong tag opened by the literal before it, so the Label's own
        ' styling is layered within bold text.
        Me.Label14.Text = "Enable Search Criteria Stickiness Across Password Screens:"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 21941, 117, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control161 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control161() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        ' This is the same closing markup as __control155, in a separate instance because each
        ' control can have only one parent.
        __ctrl = New System.Web.UI.LiteralControl("</strong>&nbsp;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 22058, 15, True})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlEnableSearchStickinessAlert control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlEnableSearchStickinessAlert() As Global.System.Web.UI.WebControls.Image

        ' This is the alert image for search stickiness, configured identically to the others
        ' apart from its field and ID.
        Dim __ctrl As Global.System.Web.UI.WebControls.Image

        Me.EnableSearchStickinessAlert = New Global.System.Web.UI.WebControls.Image

        __ctrl = Me.EnableSearchStickinessAlert

        Me.EnableSearchStickinessAlert.ApplyStyleSheetSkin(Me)

        Me.EnableSearchStickinessAlert.ID = "EnableSearchStickinessAlert"

        Me.EnableSearchStickinessAlert.ImageUrl = "~/images/red-info-16.png"

        Me.EnableSearchStickinessAlert.ImageAlign = System.Web.UI.WebControls.ImageAlign.AbsBottom

        ' Hidden by default. Any code that reveals it has to reach it through the
        ' EnableSearchStickinessAlert field.
        Me.EnableSearchStickinessAlert.Visible = False

        ' This is the same tooltip as the other alert images and appears only on hover once the
        ' image is visible.
        Me.EnableSearchStickinessAlert.ToolTip = "Setting disabled - set by a Passwordstate Security Administrator."
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 22073, 212, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control162 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control162() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        ' The line break puts the stickiness choices beneath the caption and icon.
        __ctrl = New System.Web.UI.LiteralControl("<br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 22285, 28, True})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control164 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control164() As System.Web.UI.WebControls.ListItem

        ' Yes posts "True" and carries no Selected flag, so this list also starts with
        ' SelectedIndex -1.
        Dim __ctrl As System.Web.UI.WebControls.ListItem

        __ctrl = New System.Web.UI.WebControls.ListItem

        ' The Value string is what any server-side read of this list receives when Yes is chosen.
        __ctrl.Value = "True"

        __ctrl.Text = "Yes"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control165 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control165() As System.Web.UI.WebControls.ListItem

        ' No is the second item and posts "False".
        Dim __ctrl As System.Web.UI.WebControls.ListItem

        __ctrl = New System.Web.UI.WebControls.ListItem

        __ctrl.Value = "False"

        __ctrl.Text = "No"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control163 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control163(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)

        ' This filler fills the stickiness list in the same order as __control157, with Yes at
        ' index 0 and No at index 1.
        Dim listItem1 As System.Web.UI.WebControls.ListItem

        listItem1 = Me.__BuildControl__control164

        __ctrl.Add(listItem1)

        Dim listItem2 As System.Web.UI.WebControls.ListItem

        listItem2 = Me.__BuildControl__control165

        ' The second Add completes a two-item list. Calling the Sub again would append another Yes
        ' and No.
        __ctrl.Add(listItem2)

    End Sub

    '''<summary>
    '''__BuildControlEnableSearchStickiness control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlEnableSearchStickiness() As Global.System.Web.UI.WebControls.RadioButtonList

        ' The field name EnableSearchStickiness has no Radio suffix, unlike the two lists before
        ' it, yet the control is still a RadioButtonList.
        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList

        Me.EnableSearchStickiness = New Global.System.Web.UI.WebControls.RadioButtonList

        __ctrl = Me.EnableSearchStickiness

        Me.EnableSearchStickiness.ApplyStyleSheetSkin(Me)

        Me.EnableSearchStickiness.ID = "EnableSearchStickiness"

        ' Horizontal layout keeps the two choices on one line.
        Me.EnableSearchStickiness.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal

        ' The items are filled after the ID is set, which does not affect them. The list is only
        ' traced after both items exist.
        Me.__BuildControl__control163(Me.EnableSearchStickiness.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 22313, 279, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control166 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control166() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        ' This literal closes the stickiness option and opens the strong tag for the toolbar
        ' caption that follows.
        __ctrl = New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                    "                    <strong>")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 22592, 68, True})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlLabel12 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlLabel12() As Global.System.Web.UI.WebControls.Label

        ' Label12 is the toolbar caption. Its text ends with "at the:" because the radio choices
        ' that follow complete the sentence.
        Dim __ctrl As Global.System.Web.UI.WebControls.Label

        Me.Label12 = New Global.System.Web.UI.WebControls.Label

        __ctrl = Me.Label12

        Me.Label12.ApplyStyleSheetSkin(Me)

        Me.Label12.ID = "Label12"

        ' The single quotes around Actions are literal characters in the Label text and render as
        ' written.
        Me.Label12.Text = "Show the 'Actions' toolbar on the Passwords pages at the:"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 22660, 116, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control167 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control167() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        ' The closing strong tag and a fixed space come before the toolbar alert icon.
        __ctrl = New System.Web.UI.LiteralControl("</strong>&nbsp;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 22776, 15, True})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlShowActionsToolbarAlert control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlShowActionsToolbarAlert() As Global.System.Web.UI.WebControls.Image

        ' This is the toolbar alert image, built like the others and stored in the
        ' ShowActionsToolbarAlert field.
        Dim __ctrl As Global.System.Web.UI.WebControls.Image

        Me.ShowActionsToolbarAlert = New Global.System.Web.UI.WebControls.Image

        __ctrl = Me.ShowActionsToolbarAlert

        Me.ShowActionsToolbarAlert.ApplyStyleSheetSkin(Me)

        Me.ShowActionsToolbarAlert.ID = "ShowActionsToolbarAlert"

        Me.ShowActionsToolbarAlert.ImageUrl = "~/images/red-info-16.png"

        Me.ShowActionsToolbarAlert.ImageAlign = System.Web.UI.WebControls.ImageAlign.AbsBottom

        ' Hidden by default, so the notice shows only if page code sets Visible to True.
        Me.ShowActionsToolbarAlert.Visible = False

        ' This tooltip is identical to the one on the other alert images.
        Me.ShowActionsToolbarAlert.ToolTip = "Setting disabled - set by a Passwordstate Security Administrator."
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 22791, 208, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control168 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control168() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        ' The line break places the three toolbar choices below the caption.
        __ctrl = New System.Web.UI.LiteralControl("<br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 22999, 28, True})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control170 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control170() As System.Web.UI.WebControls.ListItem

        ' The toolbar list is the only list here with numeric string values and three items. Any
        ' code reading it gets "1", "2" or "3" as a string.
        Dim __ctrl As System.Web.UI.WebControls.ListItem

        __ctrl = New System.Web.UI.WebControls.ListItem

        ' Bottom posts "1".
        __ctrl.Value = "1"

        ' Bottom is preselected, so before any change SelectedIndex is 0 and SelectedValue is "1".
        __ctrl.Selected = True

        ' The text is what the user sees beside the first radio button.
        __ctrl.Text = "Bottom"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control171 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control171() As System.Web.UI.WebControls.ListItem

        ' Top is the second item, at index 1.
        Dim __ctrl As System.Web.UI.WebControls.ListItem

        __ctrl = New System.Web.UI.WebControls.ListItem

        ' Top posts "2". Like the other items it is a string, so any numeric use has to convert
        ' it.
        __ctrl.Value = "2"

        __ctrl.Text = "Top"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control172 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control172() As System.Web.UI.WebControls.ListItem

        ' This third item exists only in the toolbar list, which makes it the only list with an
        ' index 2.
        Dim __ctrl As System.Web.UI.WebControls.ListItem

        __ctrl = New System.Web.UI.WebControls.ListItem

        ' "Bottom & Top" posts "3".
        __ctrl.Value = "3"

        ' The ampersand is part of the display text only and does not appear in the posted Value.
        __ctrl.Text = "Bottom & Top"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control169 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control169(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)

        ' Items are added as Bottom, Top, Bottom & Top at indexes 0, 1 and 2, and render left to
        ' right in that order.
        Dim listItem1 As System.Web.UI.WebControls.ListItem

        listItem1 = Me.__BuildControl__control170

        __ctrl.Add(listItem1)

        Dim listItem2 As System.Web.UI.WebControls.ListItem

        listItem2 = Me.__BuildControl__control171

        __ctrl.Add(listItem2)

        Dim listItem3 As System.Web.UI.WebControls.ListItem

        listItem3 = Me.__BuildControl__control172

        ' After the third Add the list holds three items, and the only preselected one is Bottom
        ' from the first Add.
        __ctrl.Add(listItem3)

    End Sub

    '''<summary>
    '''__BuildControlShowActionsToolbar control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlShowActionsToolbar() As Global.System.Web.UI.WebControls.RadioButtonList

        ' The toolbar list follows the same build sequence as the other radio lists but gets its
        ' items from the three-item filler.
        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList

        Me.ShowActionsToolbar = New Global.System.Web.UI.WebControls.RadioButtonList

        __ctrl = Me.ShowActionsToolbar

        Me.ShowActionsToolbar.ApplyStyleSheetSkin(Me)

        Me.ShowActionsToolbar.ID = "ShowActionsToolbar"

        ' Horizontal layout puts all three choices on one line.
        Me.ShowActionsToolbar.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal

        ' The filler Sub __BuildControl__control169 is used only by this list, so adding a fourth
        ' position means changing that Sub and adding a new item builder.
        Me.__BuildControl__control169(Me.ShowActionsToolbar.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 23027, 365, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control173 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control173() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        ' This literal contains lines made only of spaces. Browsers collapse them, so the visible
        ' result is the same two line breaks and opening strong tag as the other separators.
        __ctrl = New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                    "                                                     " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <strong>")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 23392, 153, True})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlLabel9 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlLabel9() As Global.System.Web.UI.WebControls.Label

        ' Label9 is the caption of the grid-sort option. Its alert image and a line break follow
        ' it in this file.
        Dim __ctrl As Global.System.Web.UI.WebControls.Label

        Me.Label9 = New Global.System.Web.UI.WebControls.Label

        __ctrl = Me.Label9

        Me.Label9.ApplyStyleSheetSkin(Me)

        Me.Label9.ID = "Label9"

        ' The caption text ends with a colon, ready for the choice control that follows the line
        ' break.
        Me.Label9.Text = "On all Password List screens, sort the grid by the following column:"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 23545, 126, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control174 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control174() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        ' The closing strong tag and a non-breaking space come before the sort alert icon.
        __ctrl = New System.Web.UI.LiteralControl("</strong>&nbsp;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 23671, 15, True})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlSortPasswordListGridsAlert control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlSortPasswordListGridsAlert() As Global.System.Web.UI.WebControls.Image

        ' This is the grid-sort alert image, stored in the SortPasswordListGridsAlert field.
        Dim __ctrl As Global.System.Web.UI.WebControls.Image

        Me.SortPasswordListGridsAlert = New Global.System.Web.UI.WebControls.Image

        __ctrl = Me.SortPasswordListGridsAlert

        Me.SortPasswordListGridsAlert.ApplyStyleSheetSkin(Me)

        Me.SortPasswordListGridsAlert.ID = "SortPasswordListGridsAlert"

        ' Visible is set before ImageUrl here, unlike the other images. The properties are
        ' independent, so the resulting control is the same.
        Me.SortPasswordListGridsAlert.Visible = False

        ' This uses the same root-relative icon path as the other alert images.
        Me.SortPasswordListGridsAlert.ImageUrl = "~/images/red-info-16.png"

        Me.SortPasswordListGridsAlert.ImageAlign = System.Web.UI.WebControls.ImageAlign.AbsBottom

        ' The tooltip matches the other alert images exactly.
        Me.SortPasswordListGridsAlert.ToolTip = "Setting disabled - set by a Passwordstate Security Administrator."
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 23686, 211, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control175 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control175() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        ' This is the last literal here. Like __control150 it holds a line break, but with wider
        ' indentation that browsers collapse when rendering.
        __ctrl = New System.Web.UI.LiteralControl("<br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 23897, 40, True})
        Return __ctrl

    End Function

End Class
End Namespace
