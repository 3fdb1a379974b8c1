Namespace ASP
Partial Public Class admin_users_edit_aspx
    Inherits Global.admin_users_edit

    '''<summary>
    '''__BuildControl__control338 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control338() As Global.System.Web.UI.LiteralControl
        ' Builds the closing piece of the AuthAnvilSettings panel. The text ends the padded inner
        ' div and the fieldset, then adds a line break. Those tags are opened by the first child
        ' of the same container, so this literal must be added after the AuthAnvilUsername text
        ' box.
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' The vbCrLf pieces and runs of spaces only indent the emitted HTML. Browsers collapse
        ' that whitespace, so editing it changes the page source but not the layout. The closing
        ' tags are the part that matters.
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                            </div>" & vbCrLf & "                        </fieldset>" & vbCrLf & "                        <br />" & vbCrLf & "                    ")

        ' Each builder in this class makes this call after its properties are set and just before
        ' it returns. Literal pieces pass True as the last argument; the server controls pass
        ' False.
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 57579, 127, True)
        Return __ctrl
    End Function

    '''<summary>
    '''AuthAnvilSettings control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlAuthAnvilSettings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' Builds the AuthAnvilSettings container. It adds three children in a fixed order: an
        ' opening literal, the username text box and the closing literal. The box renders inside
        ' the fieldset only because of that order.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' Passing "div" to HtmlGenericControl makes it render a div element with any attributes
        ' and children added below.
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        ' The page field is set to this instance before any children are attached. Once the method
        ' returns, code elsewhere in the class that reads AuthAnvilSettings sees this same object
        ' with its full child list.
        Me.AuthAnvilSettings = __ctrl

        ' The ID lets FindControl locate the control and is the base of its rendered id. Renaming
        ' it changes both.
        __ctrl.ID = "AuthAnvilSettings"

        ' Attributes.Add writes this inline style onto the tag as given, so the panel starts out
        ' visible.
        __ctrl.Attributes.Add("style", "display: block;")

        Dim ctrl As Global.System.Web.UI.LiteralControl
        Dim ctrl1 As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl2 As Global.System.Web.UI.LiteralControl

        ' The children go in through IParserAccessor.AddParsedSubObject, which on a Control
        ' appends to its Controls collection. The order of these calls is the order in which the
        ' pieces render.
        Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl

        ' The first child supplies the opening markup for this panel.
        ctrl = Me.__BuildControl__control337()
        parser.AddParsedSubObject(ctrl)

        ' The text box sits between the two literals, so it renders inside the open fieldset and
        ' div.
        ctrl1 = Me.__BuildControlAuthAnvilUsername()
        parser.AddParsedSubObject(ctrl1)

        ' The closing literal is added last. If it were added before the text box, the input would
        ' render after the fieldset had already closed.
        ctrl2 = Me.__BuildControl__control338()
        parser.AddParsedSubObject(ctrl2)

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 56972, 740, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control339 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control339() As Global.System.Web.UI.LiteralControl
        ' Builds a literal that holds only two line breaks and indentation. It carries no tags, so
        ' it shapes only the formatting of the response text.
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                    ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 57712, 24, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control340 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control340() As Global.System.Web.UI.LiteralControl
        ' Builds the opening half of the DuoSecuritySettings panel.
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' Opens a fieldset 900px wide with a legend, then an inner div with 10px padding, the
        ' prompt text and a bold caption followed by a non-breaking space. It ends with the div
        ' and fieldset still open, so the DuoUsername box added next renders beside the caption.
        ' Each doubled quote inside the VB string emits one quote in the HTML attribute.
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                        <fieldset style=""width: 900px; height: 100%;"">" & vbCrLf & "                        <legend>Duo Security Username</legend>" & vbCrLf & "                            <div style=""padding: 10px;"">" & vbCrLf & "                                Please specify your Duo Security Username value below." & vbCrLf & "                                <br /><br />" & vbCrLf & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & "    <strong>Duo Username:</strong>&nbsp;" & vbCrLf & "                                    ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 57805, 415, True)
        Return __ctrl
    End Function

    '''<summary>
    '''DuoUsername control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlDuoUsername() As Global.System.Web.UI.WebControls.TextBox

        ' Builds the DuoUsername text box, which the DuoSecuritySettings container places between
        ' its two literals.
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

        __ctrl = New Global.System.Web.UI.WebControls.TextBox

        ' The page field is assigned before any settings, so the field and the control in the tree
        ' are the same object. Its posted Text is read through that field.
        Me.DuoUsername = __ctrl

        ' ApplyStyleSheetSkin runs before the explicit settings below. The Width, MaxLength and
        ' Text set here therefore replace any values a stylesheet-theme skin gives a TextBox.
        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "DuoUsername"

        ' Visible defaults to True and is set explicitly here. If it were False, the box would not
        ' be rendered at all.
        __ctrl.Visible = True

        ' CType from an Integer to Unit uses Unit's implicit conversion, which yields pixels. For
        ' example, 200 renders as a width of 200px.
        __ctrl.Width = CType(200, System.Web.UI.WebControls.Unit)

        ' MaxLength 100 is rendered as a maxlength attribute, which the browser applies while the
        ' user types. Nothing in this method limits what the server accepts.
        __ctrl.MaxLength = 100

        ' The box starts empty. On a postback, the posted value is loaded into Text after the
        ' control tree is built, which replaces this blank.
        __ctrl.Text = ""

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 58220, 112, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control341 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control341() As Global.System.Web.UI.LiteralControl
        ' Builds the closer for the DuoSecuritySettings panel. Its text is the same as the other
        ' section closers: it ends the div and fieldset, then adds a line break.
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                            </div>" & vbCrLf & "                        </fieldset>" & vbCrLf & "                        <br />" & vbCrLf & "                    ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 58332, 127, True)
        Return __ctrl
    End Function

    '''<summary>
    '''DuoSecuritySettings control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlDuoSecuritySettings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' Builds the DuoSecuritySettings container with the same three-child layout as
        ' AuthAnvilSettings. The order __BuildControl__control340, DuoUsername,
        ' __BuildControl__control341 is what makes the fieldset wrap the input.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.DuoSecuritySettings = __ctrl

        ' The rendered id depends on this ID. Renaming it also changes the reference that
        ' FindControl would use.
        __ctrl.ID = "DuoSecuritySettings"

        __ctrl.Attributes.Add("style", "display: block;")

        Dim ctrl As Global.System.Web.UI.LiteralControl
        Dim ctrl1 As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl2 As Global.System.Web.UI.LiteralControl

        Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl

        ' The opening literal comes first, so the legend and caption appear above and before the
        ' input.
        ctrl = Me.__BuildControl__control340()
        parser.AddParsedSubObject(ctrl)

        ctrl1 = Me.__BuildControlDuoUsername()
        parser.AddParsedSubObject(ctrl1)

        ' The closer comes after the text box for the same nesting reason as in the
        ' AuthAnvilSettings panel.
        ctrl2 = Me.__BuildControl__control341()
        parser.AddParsedSubObject(ctrl2)

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 57736, 729, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control342 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control342() As Global.System.Web.UI.LiteralControl
        ' Builds a literal that holds only line breaks and indentation, with no markup.
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                    ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 58465, 24, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control343 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control343() As Global.System.Web.UI.LiteralControl
        ' Builds the opening half of the SafeNetSettings panel.
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' Uses the same fieldset, legend, padded div and bold caption layout as the
        ' DuoSecuritySettings opener, with its own legend and caption. It leaves the div and
        ' fieldset open so the SafeNetUserName box renders inside them.
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                        <fieldset style=""width: 900px; height: 100%;"">" & vbCrLf & "                        <legend>SafeNet Username</legend>" & vbCrLf & "                            <div style=""padding: 10px;"">" & vbCrLf & "                                Please specify your SafeNet Username value below." & vbCrLf & "                                <br /><br />" & vbCrLf & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & "    <strong>SafeNet Username:</strong>&nbsp;" & vbCrLf & "                                    ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 58554, 409, True)
        Return __ctrl
    End Function

    '''<summary>
    '''SafeNetUserName control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlSafeNetUserName() As Global.System.Web.UI.WebControls.TextBox

        ' Builds the SafeNetUserName text box. Its settings are the same as DuoUsername: skin
        ' first, then visible, 200px wide, maxlength 100 and blank text.
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

        __ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.SafeNetUserName = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        ' This ID is spelled with "UserName", unlike the "Username" in the two other ID strings.
        ' FindControl and the rendered id both use the exact spelling.
        __ctrl.ID = "SafeNetUserName"

        __ctrl.Visible = True

        ' The Integer 200 converts to a 200px Unit.
        __ctrl.Width = CType(200, System.Web.UI.WebControls.Unit)

        ' Limits typing in the browser to 100 characters. The limit is carried only as the
        ' rendered attribute.
        __ctrl.MaxLength = 100

        __ctrl.Text = ""

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 58963, 116, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control344 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control344() As Global.System.Web.UI.LiteralControl
        ' Builds the closer for the SafeNetSettings panel. It ends the div and fieldset that
        ' __BuildControl__control343 opened and adds a line break.
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                            </div>" & vbCrLf & "                        </fieldset>" & vbCrLf & "                        <br />" & vbCrLf & "                    ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 59079, 127, True)
        Return __ctrl
    End Function

    '''<summary>
    '''SafeNetSettings control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlSafeNetSettings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' Builds the SafeNetSettings container. It is visible by default and holds its opener, the
        ' SafeNetUserName box and its closer, in that order.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.SafeNetSettings = __ctrl

        __ctrl.ID = "SafeNetSettings"

        ' The inline style starts this panel out as a visible block.
        __ctrl.Attributes.Add("style", "display: block;")

        Dim ctrl As Global.System.Web.UI.LiteralControl
        Dim ctrl1 As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl2 As Global.System.Web.UI.LiteralControl

        Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl

        ctrl = Me.__BuildControl__control343()
        parser.AddParsedSubObject(ctrl)

        ctrl1 = Me.__BuildControlSafeNetUserName()
        parser.AddParsedSubObject(ctrl1)

        ctrl2 = Me.__BuildControl__control344()
        parser.AddParsedSubObject(ctrl2)

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 58489, 723, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control345 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control345() As Global.System.Web.UI.LiteralControl
        ' Builds a literal that holds only line breaks and indentation between sections.
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                    ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 59212, 24, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control346 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control346() As Global.System.Web.UI.LiteralControl
        ' Builds the opening half of the EmailTempPinCodeSettings panel.
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' Opens the fieldset, legend and padded div, then writes the prompt and a bold "Email
        ' Address:" caption. The div and fieldset stay open for the TempPinCodeEmailAddress box
        ' that follows.
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                        <fieldset style=""width: 900px; height: 100%;"">" & vbCrLf & "                        <legend>Email Temporary Pin Code</legend>" & vbCrLf & "                            <div style=""padding: 10px;"">" & vbCrLf & "                                Please specify The email address of where the user would like the temporary Pin Code emailed to." & vbCrLf & "                                <br /><br />" & vbCrLf & "                                <strong>Email Address:</strong>&nbsp;" & vbCrLf & "                                ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 59310, 478, True)
        Return __ctrl
    End Function

    '''<summary>
    '''TempPinCodeEmailAddress control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlTempPinCodeEmailAddress() As Global.System.Web.UI.WebControls.TextBox

        ' Builds the TempPinCodeEmailAddress text box.
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

        __ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.TempPinCodeEmailAddress = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "TempPinCodeEmailAddress"

        __ctrl.Visible = True

        ' Sets the box to 280px, which makes it wider than the 200px username boxes.
        __ctrl.Width = CType(280, System.Web.UI.WebControls.Unit)

        ' No MaxLength or TextMode is set here. It renders as a plain text input with no maxlength
        ' attribute unless the page's skin supplies one, and nothing in this method checks the
        ' address format.
        __ctrl.Text = ""

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 59788, 108, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control347 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control347() As Global.System.Web.UI.LiteralControl
        ' Builds the closer for the EmailTempPinCodeSettings panel. It ends the div and fieldset
        ' and adds a line break.
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                            </div>" & vbCrLf & "                        </fieldset>" & vbCrLf & "                        <br />" & vbCrLf & "                    ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 59896, 127, True)
        Return __ctrl
    End Function

    '''<summary>
    '''EmailTempPinCodeSettings control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlEmailTempPinCodeSettings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' Builds the EmailTempPinCodeSettings container. It holds the opener, the email box and
        ' the closer in that order.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.EmailTempPinCodeSettings = __ctrl

        __ctrl.ID = "EmailTempPinCodeSettings"

        __ctrl.Attributes.Add("style", "display: block;")

        Dim ctrl As Global.System.Web.UI.LiteralControl
        Dim ctrl1 As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl2 As Global.System.Web.UI.LiteralControl

        Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl

        ctrl = Me.__BuildControl__control346()
        parser.AddParsedSubObject(ctrl)

        ctrl1 = Me.__BuildControlTempPinCodeEmailAddress()
        parser.AddParsedSubObject(ctrl1)

        ctrl2 = Me.__BuildControl__control347()
        parser.AddParsedSubObject(ctrl2)

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 59236, 793, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control348 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control348() As Global.System.Web.UI.LiteralControl
        ' Builds a literal that holds only line breaks and indentation.
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                    ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 60029, 24, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control349 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control349() As Global.System.Web.UI.LiteralControl
        ' Builds the opening markup for the GoogleAuthenticatorSettings panel.
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' Opens the fieldset, legend and padded div, then writes the three numbered steps. It then
        ' opens a borderless table with one row and leaves the first cell open. That cell is
        ' top-aligned with 10px of top padding, and the label, key box and three buttons added
        ' next fill it.
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                        <fieldset style=""width: 900px; height: 100%;"">" & vbCrLf & "                        <legend>Google Authenticator</legend>" & vbCrLf & "                            <div style=""padding: 10px;"">" & vbCrLf & vbCrLf & "                                In order for the user to use two-factor authentication with Google Authenticator and their mobile/cell device, you will need do: <br /><br />" & vbCrLf & "                                1. Select the appropriate Google Authenticator option above<br />" & vbCrLf & "                                2. Generate a new Secret Key and email it to them<br />" & vbCrLf & "                                3. Click on the 'Save' button.<br /><br />" & vbCrLf & "                                 " & vbCrLf & "                                    <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf & "                                    <tr>" & vbCrLf & "                                        <td style=""vertical-align: top; padding-top: 10px;"">" & vbCrLf & "                                            ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 60130, 939, True)
        Return __ctrl
    End Function

    '''<summary>
    '''SecretKeyLabel control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlSecretKeyLabel() As Global.System.Web.UI.WebControls.Label

        ' Builds SecretKeyLabel, which the GoogleAuthenticatorSettings container puts first in the
        ' left table cell.
        Dim __ctrl As Global.System.Web.UI.WebControls.Label

        __ctrl = New Global.System.Web.UI.WebControls.Label

        Me.SecretKeyLabel = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "SecretKeyLabel"

        ' Font.Bold is set after the skin is applied, so it overrides the skin and renders as an
        ' inline bold font weight.
        __ctrl.Font.Bold = True

        ' The trailing space in "Secret Key: " keeps the caption from touching the key box beside
        ' it.
        __ctrl.Text = "Secret Key: "

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 61069, 95, False)
        Return __ctrl
    End Function

    '''<summary>
    '''SecretKey control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlSecretKey() As Global.System.Web.UI.WebControls.TextBox

        ' Builds the SecretKey text box, which sits to the right of its label in the left cell.
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

        __ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.SecretKey = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "SecretKey"

        ' Enabled = False renders the input as disabled. Browsers do not submit disabled fields,
        ' so the user cannot change the key through this box. No Text is set here, so the box
        ' shows nothing until server code assigns a value.
        __ctrl.Enabled = False

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 61164, 73, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control350 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control350() As Global.System.Web.UI.LiteralControl
        ' Builds a literal that puts a space and a non-breaking space between the key box and the
        ' Email button, then adds indentation.
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(" &nbsp;" & vbCrLf & "                                            ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 61237, 53, True)
        Return __ctrl
    End Function

    '''<summary>
    '''EmailGoogleKeyButton control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlEmailGoogleKeyButton() As Global.Telerik.Web.UI.RadButton

        ' Builds EmailGoogleKeyButton, the first of three RadButtons laid out in a row after the
        ' key box.
        Dim __ctrl As Global.Telerik.Web.UI.RadButton

        __ctrl = New Global.Telerik.Web.UI.RadButton

        Me.EmailGoogleKeyButton = __ctrl

        ' SkinID is set before ApplyStyleSheetSkin because that call uses the SkinID to pick the
        ' theme skin. If it were set afterwards, this call would not apply the "Metro" skin.
        __ctrl.SkinID = "Metro"

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "EmailGoogleKeyButton"

        __ctrl.Text = "Email"

        ' The ToolTip is hover text only and has no effect on behaviour.
        __ctrl.ToolTip = "Click to email the user their Secret Key & Barcode"

        ' The inline style shifts the button up 2px from where it would otherwise sit. All three
        ' buttons use the same offset, so they stay level with each other.
        __ctrl.Attributes.Add("style", "margin-top: -2px;")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 61290, 195, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control351 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control351() As Global.System.Web.UI.LiteralControl
        ' Builds a literal that holds a line break and indentation between the Email and New
        ' buttons.
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' Between inline elements, this whitespace collapses to a single visible space, so
        ' removing it would put the two buttons flush against each other.
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                            ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 61485, 46, True)
        Return __ctrl
    End Function

    '''<summary>
    '''GenerateGoogleKeyButton control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlGenerateGoogleKeyButton() As Global.Telerik.Web.UI.RadButton

        ' Builds GenerateGoogleKeyButton. The order is the same as the Email button: SkinID first,
        ' then the skin, then the ID, text, tooltip and offset.
        Dim __ctrl As Global.Telerik.Web.UI.RadButton

        __ctrl = New Global.Telerik.Web.UI.RadButton

        Me.GenerateGoogleKeyButton = __ctrl

        ' SkinID comes before ApplyStyleSheetSkin so the "Metro" skin entry is the one that gets
        ' applied.
        __ctrl.SkinID = "Metro"

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "GenerateGoogleKeyButton"

        ' The button's visible caption is "New".
        __ctrl.Text = "New"

        __ctrl.ToolTip = "Click to generate a new Secret Key"

        __ctrl.Attributes.Add("style", "margin-top: -2px;")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 61531, 180, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control352 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control352() As Global.System.Web.UI.LiteralControl
        ' Builds a literal that holds the whitespace between the New and Clear buttons, which
        ' renders as a single space between them.
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                            ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 61711, 46, True)
        Return __ctrl
    End Function

    '''<summary>
    '''ClearGoogleKeyButton control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlClearGoogleKeyButton() As Global.Telerik.Web.UI.RadButton

        ' Builds ClearGoogleKeyButton, the last button in the left cell.
        Dim __ctrl As Global.Telerik.Web.UI.RadButton

        __ctrl = New Global.Telerik.Web.UI.RadButton

        Me.ClearGoogleKeyButton = __ctrl

        __ctrl.SkinID = "Metro"

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "ClearGoogleKeyButton"

        __ctrl.Text = "Clear"

        ' This is the only one of the three buttons given an explicit width. The Integer converts
        ' to a 55px Unit.
        __ctrl.Width = CType(55, System.Web.UI.WebControls.Unit)

        __ctrl.ToolTip = "Click to clear the Secret Key and Barcode"

        ' The same -2px top offset as the other two buttons keeps the row aligned.
        __ctrl.Attributes.Add("style", "margin-top: -2px;")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 61757, 197, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control353 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control353() As Global.System.Web.UI.LiteralControl
        ' Builds the literal that ends the left cell and starts the right one.
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' Adds a line break and a "(not case-sensitive)" note indented 72px under the key. It then
        ' closes the left cell and opens a second cell, top-aligned with 60px of left padding, to
        ' hold the barcode.
        __ctrl = New Global.System.Web.UI.LiteralControl("<br />" & vbCrLf & "                                            <div style=""padding-left: 72px;"">(not case-sensitive)</div>" & vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""vertical-align: top; padding-left: 60px;"">" & vbCrLf & "                                            ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 61954, 299, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control354 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control354(ByVal __ctrl As Global.Telerik.Web.UI.Barcode.QRCodeSettings)

    End Sub

    '''<summary>
    '''RadBarcode1 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlRadBarcode1() As Global.Telerik.Web.UI.RadBarcode

        ' Builds RadBarcode1, the only child placed in the right table cell.
        Dim __ctrl As Global.Telerik.Web.UI.RadBarcode

        __ctrl = New Global.Telerik.Web.UI.RadBarcode

        Me.RadBarcode1 = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "RadBarcode1"

        ' Selects QR code output for this barcode.
        __ctrl.Type = Global.Telerik.Web.UI.BarcodeType.QRCode

        ' Width and height are both 220, which converts to 220px, so the barcode area is square.
        __ctrl.Width = CType(220, System.Web.UI.WebControls.Unit)

        __ctrl.Height = CType(220, System.Web.UI.WebControls.Unit)

        ' The negative top margin pulls the barcode 7px above the top of its cell.
        __ctrl.Attributes.Add("style", "margin-top: -7px;")

        ' Passes the barcode's QRCodeSettings to __BuildControl__control354, whose body is empty.
        ' The QR settings therefore keep the values the RadBarcode already had, and no value to
        ' encode is assigned in this method.
        Me.__BuildControl__control354(__ctrl.QRCodeSettings)

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 62253, 160, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control355 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control355() As Global.System.Web.UI.LiteralControl
        ' Builds the closer for the GoogleAuthenticatorSettings panel.
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' Closes the right cell, the row, the table, the padded div and the fieldset in that
        ' order, then adds a line break. The spaces after the first closing td tag are only
        ' whitespace.
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                        </td>                                        " & vbCrLf & "                                    </tr>" & vbCrLf & "                                </table>" & vbCrLf & "                            </div>" & vbCrLf & "                        </fieldset>" & vbCrLf & "                        <br />" & vbCrLf & "                    ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 62413, 299, True)
        Return __ctrl
    End Function

    '''<summary>
    '''GoogleAuthenticatorSettings control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlGoogleAuthenticatorSettings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' Builds the GoogleAuthenticatorSettings container from twelve children. The opening
        ' literal starts a two-cell table. The label, key box and three buttons go in the left
        ' cell. A literal then switches to the right cell, and the QR barcode and final closer
        ' come after it.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.GoogleAuthenticatorSettings = __ctrl

        __ctrl.ID = "GoogleAuthenticatorSettings"

        __ctrl.Attributes.Add("style", "display: block;")

        Dim ctrl As Global.System.Web.UI.LiteralControl
        ' The local names ctrl through ctrl11 do not follow the add order; ctrl1, ctrl2 and ctrl3
        ' are filled last. The sequence of AddParsedSubObject calls alone decides where each piece
        ' renders.
        Dim ctrl1 As Global.System.Web.UI.LiteralControl
        Dim ctrl2 As Global.Telerik.Web.UI.RadBarcode
        Dim ctrl3 As Global.System.Web.UI.LiteralControl
        Dim ctrl4 As Global.System.Web.UI.WebControls.Label
        Dim ctrl5 As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl6 As Global.System.Web.UI.LiteralControl
        Dim ctrl7 As Global.Telerik.Web.UI.RadButton
        Dim ctrl8 As Global.System.Web.UI.LiteralControl
        Dim ctrl9 As Global.Telerik.Web.UI.RadButton
        Dim ctrl10 As Global.System.Web.UI.LiteralControl
        Dim ctrl11 As Global.Telerik.Web.UI.RadButton

        Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl

        ' The opening literal must come first because every later child is nested inside the
        ' fieldset, div, table, row and first cell it opens.
        ctrl = Me.__BuildControl__control349()
        parser.AddParsedSubObject(ctrl)

        ' The label and then the key box sit side by side at the start of the left cell.
        ctrl4 = Me.__BuildControlSecretKeyLabel()
        parser.AddParsedSubObject(ctrl4)

        ctrl5 = Me.__BuildControlSecretKey()
        parser.AddParsedSubObject(ctrl5)

        ctrl6 = Me.__BuildControl__control350()
        parser.AddParsedSubObject(ctrl6)

        ' The three buttons appear left to right as Email, New and Clear. Each pair is separated
        ' by one of the whitespace literals.
        ctrl7 = Me.__BuildControlEmailGoogleKeyButton()
        parser.AddParsedSubObject(ctrl7)

        ctrl8 = Me.__BuildControl__control351()
        parser.AddParsedSubObject(ctrl8)

        ctrl9 = Me.__BuildControlGenerateGoogleKeyButton()
        parser.AddParsedSubObject(ctrl9)

        ctrl10 = Me.__BuildControl__control352()
        parser.AddParsedSubObject(ctrl10)

        ctrl11 = Me.__BuildControlClearGoogleKeyButton()
        parser.AddParsedSubObject(ctrl11)

        ' This literal must follow the Clear button and come before the barcode. It closes the
        ' left cell, so adding the barcode earlier would put it in the left column.
        ctrl1 = Me.__BuildControl__control353()
        parser.AddParsedSubObject(ctrl1)

        ctrl2 = Me.__BuildControlRadBarcode1()
        parser.AddParsedSubObject(ctrl2)

        ' The closer must be added last. Any child added after it would render outside the
        ' fieldset.
        ctrl3 = Me.__BuildControl__control355()
        parser.AddParsedSubObject(ctrl3)

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 60053, 2665, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control356 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control356() As Global.System.Web.UI.LiteralControl
        ' Builds a literal that holds only line breaks and indentation.
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                    ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 62718, 24, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control357 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control357() As Global.System.Web.UI.LiteralControl
        ' Builds the opening markup for the separate-password section.
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' Opens a fieldset, legend and padded div, then writes the explanatory text and two line
        ' breaks. The fieldset and div are left open, so markup added after this literal renders
        ' inside them.
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                    <fieldset style=""width: 900px; height: 100%;"">" & vbCrLf & "                    <legend>Separate Password</legend>" & vbCrLf & "                        <div style=""padding: 10px;"">" & vbCrLf & "                            Please specify a password to for the user to use if the 'Separate Password' authentication option is selected for their account." & vbCrLf & "                            <br /><br />" & vbCrLf & "                            ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 62816, 408, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control358 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control358() As Global.System.Web.UI.LiteralControl
        ' Builds the literal that puts a line break and a bold "Password:" caption before the
        ' SeparatePassword box. The trailing space separates the caption from the input.
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                <strong>Password:</strong> ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 63287, 61, True)
        Return __ctrl
    End Function

    '''<summary>
    '''SeparatePassword control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlSeparatePassword() As Global.System.Web.UI.WebControls.TextBox

        ' Builds the SeparatePassword input.
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

        __ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.SeparatePassword = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "SeparatePassword"

        ' The Integer 300 converts to a 300px Unit.
        __ctrl.Width = CType(300, System.Web.UI.WebControls.Unit)

        ' MaxLength 100 is rendered as the input's maxlength attribute.
        __ctrl.MaxLength = 100

        ' In Password mode the input renders as type=password, and the TextBox does not write its
        ' Text back into the rendered value. Whatever was typed is cleared whenever the page is
        ' redrawn.
        __ctrl.TextMode = Global.System.Web.UI.WebControls.TextBoxMode.Password

        ' AutoCompleteType.Disabled and the raw autocomplete="off" attribute on the next line both
        ' target the browser's form-fill for this input.
        __ctrl.AutoCompleteType = Global.System.Web.UI.WebControls.AutoCompleteType.Disabled

        __ctrl.Attributes.Add("autocomplete", "off")

        ' The box starts disabled. Browsers do not post disabled inputs, so on a postback
        ' SeparatePassword.Text receives no typed value unless server code enables the box before
        ' it renders.
        __ctrl.Enabled = False

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 63348, 177, False)
        Return __ctrl
    End Function

End Class
End Namespace
