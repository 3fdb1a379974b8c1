Namespace ASP
Partial Public Class admin_users_edit_aspx
    Inherits Global.admin_users_edit

    ''' <summary>
    ''' DebuggerNonUserCode marks this builder as non-user code, so a debugger running with Just My
    ''' Code steps over it instead of stopping inside. Every builder below carries the same
    ''' attribute.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlImage2() As Global.System.Web.UI.WebControls.Image
        Dim ctrl As New Global.System.Web.UI.WebControls.Image()
        ' The new control is stored in the page field before anything else is configured. Once
        ' this builder has run, page code can reach the image through Image2. The field holds
        ' whichever instance was built most recently.
        Me.Image2 = ctrl
        ' The stylesheet skin is applied first, so the explicit ID, ImageUrl and ImageAlign set
        ' afterwards win over any matching skin values instead of being overwritten by them.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image2"
        ' The tilde path is resolved against the application root when the img tag renders, so the
        ' image is found whichever virtual directory hosts the site.
        ctrl.ImageUrl = "~/images/black-user-accounts-16.png"
        ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.Baseline
        ' VB sizes arrays by upper bound, so traceData(4) has five slots, indexes 0 to 4. Every
        ' builder in this class fills them in the same layout: the control, Nothing, two integers
        ' and a Boolean.
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 11479
        traceData(3) = 109
        traceData(4) = False
        ' The array is passed after the control is fully configured but before it is returned. The
        ' receiver therefore gets the finished control before any parent has added it.
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control101() As Global.System.Web.UI.LiteralControl
        ' LiteralControl text is written out verbatim with no HTML encoding, so the &nbsp; entity
        ' and the tags reach the browser as markup. The fragment is not balanced on its own: it
        ' closes a div and leaves a table, row and cell open for the controls that follow.
        Dim ctrl As New Global.System.Web.UI.LiteralControl("&nbsp;Edit User Details</div> " & vbCrLf & "    <div class=""line"" style=""width: 170px;""></div>  " & vbCrLf & "        <table>" & vbCrLf & "             <tr>" & vbCrLf & "                <td>To modify the user's details, please make appropriate changes in each of the tabs below and click on the 'Save' button." & vbCrLf & "                    <br /><br />" & vbCrLf & "                    ")
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 11588
        traceData(3) = 317
        ' Literal builders pass True in the last slot, while the server controls in this class
        ' pass False.
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control102() As Global.System.Web.UI.LiteralControl
        ' This is whitespace only. It becomes the first child of the policy div and keeps the
        ' rendered markup indented before the info image.
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf & "                    ")
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 11969
        traceData(3) = 22
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlImage1() As Global.System.Web.UI.WebControls.Image
        Dim ctrl As New Global.System.Web.UI.WebControls.Image()
        ' Image1 is a different field from Image2. Swapping the two assignments would make page
        ' code address the wrong icon.
        Me.Image1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image1"
        ctrl.ImageUrl = "~/images/red-info-16.png"
        ' AbsBottom lines the image's lower edge up with the lowest element on the line. The
        ' heading icon in Image2 uses Baseline instead.
        ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.AbsBottom
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 11991
        traceData(3) = 99
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control103() As Global.System.Web.UI.LiteralControl
        ' The notice text closes the policy block. Like the image, it reaches the browser only
        ' when its parent div is visible.
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf & "                    &nbsp;Please note the Security Administrators of Passwordstate have set various preferences for this user, which cannot be changed." & vbCrLf & "                    <br />" & vbCrLf & "                ")
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 12090
        traceData(3) = 199
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlUserAccountPolicyLabel() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' HtmlGenericControl renders whatever tag name it is given, here a div, and it is still
        ' addressable from code through UserAccountPolicyLabel.
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.UserAccountPolicyLabel = ctrl
        ctrl.ID = "UserAccountPolicyLabel"
        ' With Visible set to False, neither the div nor any of its three children renders, and no
        ' placeholder markup is emitted. The notice appears only if Visible is set to True later
        ' in the request.
        ctrl.Visible = False
        ' Each child is built just before it is added. The order of the three AddParsedSubObject
        ' calls sets the render order: whitespace, info image, notice text.
        Dim leadingText As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control102()
        Dim infoImage As Global.System.Web.UI.WebControls.Image
        Dim noticeText As Global.System.Web.UI.LiteralControl
        ' The cast exposes AddParsedSubObject. Control's default implementation of it appends the
        ' object to the Controls collection, and children render in the order they were appended.
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(leadingText)
        ' Because Image1 is a child of the hidden div, its visibility follows the div's unless the
        ' div itself is shown.
        infoImage = Me.__BuildControlImage1()
        parser.AddParsedSubObject(infoImage)
        noticeText = Me.__BuildControl__control103()
        parser.AddParsedSubObject(noticeText)
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 11905
        traceData(3) = 390
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control104() As Global.System.Web.UI.LiteralControl
        ' This literal closes the cell and row opened by the first literal. It then opens a new
        ' row and cell, which hold the user heading and the tab strip that follow.
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "            <tr>" & vbCrLf & "                <td>" & vbCrLf & vbCrLf & "                ")
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 12295
        traceData(3) = 102
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control105() As Global.System.Web.UI.LiteralControl
        ' The h3 tags live in two literals, this opening one and the closing one in
        ' __BuildControl__control106. Only the text between them is a server control, so the
        ' heading stays well formed only if both literals are kept together.
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf & "                    <h3 class=""passwordList"" style=""padding-bottom: 5px;"">")
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 12453
        traceData(3) = 76
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlUserLabel() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As New Global.System.Web.UI.WebControls.Label()
        ' UserLabel is the only server control inside the heading.
        Me.UserLabel = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "UserLabel"
        ' With empty Text the label renders as an empty span, so the h3 shows nothing until Text
        ' is assigned after construction.
        ctrl.Text = ""
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 12529
        traceData(3) = 61
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control106() As Global.System.Web.UI.LiteralControl
        ' Closes the h3 opened by __BuildControl__control105.
        Dim ctrl As New Global.System.Web.UI.LiteralControl("</h3>" & vbCrLf & "                ")
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 12590
        traceData(3) = 23
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRadCodeBlock2() As Global.Telerik.Web.UI.RadCodeBlock
        ' The code block takes an ID and a field like the other named controls. Its three children
        ' form the heading.
        Dim ctrl As New Global.Telerik.Web.UI.RadCodeBlock()
        Me.RadCodeBlock2 = ctrl
        ctrl.ID = "RadCodeBlock2"
        Dim headingStart As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control105()
        Dim userLabelControl As Global.System.Web.UI.WebControls.Label
        Dim headingEnd As Global.System.Web.UI.LiteralControl
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        ' The opening literal, UserLabel and the closing literal must be added in exactly this
        ' order. Any other order would leave the rendered h3 tags not enclosing the user label.
        parser.AddParsedSubObject(headingStart)
        userLabelControl = Me.__BuildControlUserLabel()
        parser.AddParsedSubObject(userLabelControl)
        headingEnd = Me.__BuildControl__control106()
        parser.AddParsedSubObject(headingEnd)
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 12397
        traceData(3) = 239
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control107() As Global.System.Web.UI.LiteralControl
        ' Blank lines and indentation placed between the heading block and the tab strip.
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                ")
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 12636
        traceData(3) = 20
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control109() As Global.Telerik.Web.UI.RadTab
        ' Tabs get no ID and no page field. They can be reached only through RadTabStrip1.Tabs, by
        ' position or by text.
        Dim ctrl As New Global.Telerik.Web.UI.RadTab()
        ' The skin is applied before Text, so the caption set next cannot be replaced by a skin
        ' value.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Account Details"
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 12888
        traceData(3) = 56
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control110() As Global.Telerik.Web.UI.RadTab
        Dim ctrl As New Global.Telerik.Web.UI.RadTab()
        ctrl.ApplyStyleSheetSkin(Me)
        ' The same pattern as the first tab, with only the caption changed.
        ctrl.Text = "Miscellaneous"
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 12970
        traceData(3) = 54
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control111() As Global.Telerik.Web.UI.RadTab
        Dim ctrl As New Global.Telerik.Web.UI.RadTab()
        ctrl.ApplyStyleSheetSkin(Me)
        ' Another ID-less tab, reachable only through the strip's Tabs collection.
        ctrl.Text = "Color Theme"
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 13050
        traceData(3) = 52
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control112() As Global.Telerik.Web.UI.RadTab
        Dim ctrl As New Global.Telerik.Web.UI.RadTab()
        ctrl.ApplyStyleSheetSkin(Me)
        ' The caption is the only distinguishing property. Code that finds tabs by text depends on
        ' this exact string.
        ctrl.Text = "Authentication Options"
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 13128
        traceData(3) = 63
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control113() As Global.Telerik.Web.UI.RadTab
        Dim ctrl As New Global.Telerik.Web.UI.RadTab()
        ctrl.ApplyStyleSheetSkin(Me)
        ' The last tab built. Its position in the collection comes from the order of calls in
        ' __BuildControl__control108, not from this method.
        ctrl.Text = "Mobile Access Options"
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 13217
        traceData(3) = 62
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control108(ByVal __ctrl As Global.Telerik.Web.UI.RadTabCollection)
        ' The add order fixes each tab's index: Account Details 0, Miscellaneous 1, Color Theme 2,
        ' Authentication Options 3, Mobile Access Options 4. Reordering these calls changes which
        ' tab each index refers to.
        Dim accountDetailsTab As Global.Telerik.Web.UI.RadTab = Me.__BuildControl__control109()
        __ctrl.Add(accountDetailsTab)
        Dim miscellaneousTab As Global.Telerik.Web.UI.RadTab = Me.__BuildControl__control110()
        __ctrl.Add(miscellaneousTab)
        Dim colorThemeTab As Global.Telerik.Web.UI.RadTab = Me.__BuildControl__control111()
        __ctrl.Add(colorThemeTab)
        Dim authenticationTab As Global.Telerik.Web.UI.RadTab = Me.__BuildControl__control112()
        __ctrl.Add(authenticationTab)
        Dim mobileAccessTab As Global.Telerik.Web.UI.RadTab = Me.__BuildControl__control113()
        __ctrl.Add(mobileAccessTab)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRadTabStrip1() As Global.Telerik.Web.UI.RadTabStrip
        Dim ctrl As New Global.Telerik.Web.UI.RadTabStrip()
        Me.RadTabStrip1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadTabStrip1"
        ' HorizontalTop lays the tabs out in a row above the content area.
        ctrl.Orientation = Global.Telerik.Web.UI.TabStripOrientation.HorizontalTop
        ' The strip is 987 pixels wide, set as an absolute pixel Unit rather than a percentage.
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(987.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' Index 0 selects Account Details on first render, given the add order in
        ' __BuildControl__control108.
        ctrl.SelectedIndex = 0
        ' The strip finds its content panel by this ID string. Telerik pairs tabs with the
        ' multipage's page views by position, so tab 2, Color Theme, shows the third page view.
        ' Renaming the multipage or reordering either side breaks the pairing.
        ctrl.MultiPageID = "RadMultiPage1"
        ' Metro is the same skin the Sites combo box uses, which keeps the two Telerik controls
        ' visually consistent.
        ctrl.Skin = "Metro"
        ' Tab clicks that post back do not run the page's validators, so switching tabs is not
        ' blocked by invalid fields on another tab.
        ctrl.CausesValidation = False
        ' Tabs are added only after the strip's own properties are set. Each tab is still skinned
        ' individually by its own builder.
        Me.__BuildControl__control108(ctrl.Tabs)
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 12656
        traceData(3) = 692
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control114() As Global.System.Web.UI.LiteralControl
        ' An HTML comment inside a literal is sent to the browser as-is. It shows in the page
        ' source but has no visual effect.
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf & "                <!-- no spaces between the tabstrip and multipage, in order to remove unnecessary whitespace -->" & vbCrLf & "                ")
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 13348
        traceData(3) = 132
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control115() As Global.System.Web.UI.LiteralControl
        ' This marker comment is emitted just before the Account Details content begins.
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                <!-- Beginning of Account Details Tab -->" & vbCrLf & "                ")
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 13587
        traceData(3) = 79
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control116() As Global.System.Web.UI.LiteralControl
        ' Opens a padded div and a table for the account fields. It ends inside the first label
        ' cell, which is 140 pixels wide and 25 pixels high, where the UserID caption goes.
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf & "                    <div style=""padding: 15px;"">" & vbCrLf & "                        Please specify appropriate accounts details for the user below." & vbCrLf & "                        <br /><br />" & vbCrLf & "                        <table>" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td style=""height: 25px; width: 140px;"">")
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 13726
        traceData(3) = 310
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlLabel5() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As New Global.System.Web.UI.WebControls.Label()
        Me.Label5 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label5"
        ' This is only a caption. The value itself is shown by the separate UserID label built
        ' next.
        ctrl.Text = "UserID"
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 14036
        traceData(3) = 64
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control117() As Global.System.Web.UI.LiteralControl
        ' Closes the caption cell and opens the value cell for the same row.
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td style=""height: 25px;"">")
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 14100
        traceData(3) = 91
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlUserID() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As New Global.System.Web.UI.WebControls.Label()
        ' The page field UserID holds a Label, so the identifier is displayed as a span and cannot
        ' be edited on this page. It starts empty.
        Me.UserID = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "UserID"
        ctrl.Text = ""
        ' Label has no MaxLength property, so IAttributeAccessor stores the pair in the control's
        ' attribute list, and it is written verbatim onto the rendered span.
        DirectCast(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("MaxLength", "100")
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 14191
        traceData(3) = 74
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control118() As Global.System.Web.UI.LiteralControl
        ' Starts the Site Location row. Its caption cell is 125 pixels wide, unlike the 140 pixels
        ' used by the UserID, name and email rows.
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf & "                              </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td style=""height: 25px; width: 125px;"">")
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 14265
        traceData(3) = 168
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlLabel15() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As New Global.System.Web.UI.WebControls.Label()
        Me.Label15 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label15"
        ' The caption is followed by the required-field asterisk in the next literal.
        ctrl.Text = "Site Location"
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 14433
        traceData(3) = 72
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control119() As Global.System.Web.UI.LiteralControl
        ' The requiredField span marks Site Location as required, as First Name is also marked.
        ' The value cell is top-aligned so the combo box sits at the top of the row.
        Dim ctrl As New Global.System.Web.UI.LiteralControl("<span class=""requiredField"">*</span></td>" & vbCrLf & "                            <td style=""vertical-align: top;"">" & vbCrLf & "                                ")
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 14505
        traceData(3) = 138
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlSites() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As New Global.Telerik.Web.UI.RadComboBox()
        ' Sites is assigned before any options are set, so the page field refers to the fully
        ' configured box by the time the builder returns.
        Me.Sites = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Sites"
        ctrl.Skin = "Metro"
        ' Width and DropDownWidth are both 420 pixels, so the opened list lines up with the input.
        ' MaxHeight caps the list at 300 pixels, and longer lists scroll.
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(420.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(300.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.DropDownWidth = New Global.System.Web.UI.WebControls.Unit(420.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' NoWrap keeps each item's text on one line instead of wrapping inside the 420 pixel
        ' width.
        ctrl.NoWrap = True
        ' Every change of selection posts the page back. CausesValidation False lets that postback
        ' proceed even when other fields on the form are invalid.
        ctrl.AutoPostBack = True
        ctrl.CausesValidation = False
        ' Contains filtering keeps items whose text includes the typed characters anywhere. For
        ' example, typing "ton" keeps both "Boston" and "Tonga".
        ctrl.Filter = Global.Telerik.Web.UI.RadComboBoxFilter.Contains
        ' Only items from the list can be chosen; free text typed into the box is not accepted as
        ' a value.
        ctrl.AllowCustomText = False
        ' MarkFirstMatch is off, so typing does not auto-highlight or complete the first matching
        ' item. The Contains filter alone narrows the list.
        ctrl.MarkFirstMatch = False
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 14643
        traceData(3) = 367
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control120() As Global.System.Web.UI.LiteralControl
        ' Ends the Site Location row and opens the First Name row, with a 140 pixel caption cell.
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td style=""height: 25px; width: 140px;"">")
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 15010
        traceData(3) = 166
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlLabel1() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As New Global.System.Web.UI.WebControls.Label()
        Me.Label1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label1"
        ' Caption for the first-name input. The asterisk added after it marks the field as
        ' required.
        ctrl.Text = "First Name"
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 15176
        traceData(3) = 68
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control121() As Global.System.Web.UI.LiteralControl
        ' The asterisk is written inside the caption cell, so it appears right after the First
        ' Name text.
        Dim ctrl As New Global.System.Web.UI.LiteralControl("<span class=""requiredField"">*</span>" & vbCrLf & "                            </td>" & vbCrLf & "                            <td style=""height: 25px;"">")
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 15244
        traceData(3) = 127
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlFirstName() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As New Global.System.Web.UI.WebControls.TextBox()
        Me.FirstName = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "FirstName"
        ' At 415 pixels, the text boxes are 5 pixels narrower than the 420 pixel Sites box.
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(415.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' MaxLength renders as the input's maxlength attribute, so the browser limits typing to 50
        ' characters. The TextBox itself does not trim posted values to this length.
        ctrl.MaxLength = 50
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 15371
        traceData(3) = 86
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control122() As Global.System.Web.UI.LiteralControl
        ' Same row markup as the previous separator: it ends the First Name row and opens the
        ' Surname caption cell.
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td style=""height: 25px; width: 140px;"">")
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 15457
        traceData(3) = 166
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlLabel3() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As New Global.System.Web.UI.WebControls.Label()
        Me.Label3 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label3"
        ' Surname's caption has no asterisk after it, unlike Site Location and First Name.
        ctrl.Text = "Surname"
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 15623
        traceData(3) = 65
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control123() As Global.System.Web.UI.LiteralControl
        ' Closes the Surname caption cell and opens its value cell, with no required marker
        ' between them.
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td style=""height: 25px;"">")
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 15688
        traceData(3) = 91
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlSurname() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As New Global.System.Web.UI.WebControls.TextBox()
        Me.Surname = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Surname"
        ' Uses the same width and 50-character maxlength as FirstName, so the two name inputs line
        ' up in the table.
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(415.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.MaxLength = 50
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 15779
        traceData(3) = 84
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control124() As Global.System.Web.UI.LiteralControl
        ' Ends the Surname row and opens the Email Address caption cell at 140 pixels.
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td style=""height: 25px; width: 140px;"">")
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 15863
        traceData(3) = 166
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlLabel4() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As New Global.System.Web.UI.WebControls.Label()
        Me.Label4 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label4"
        ' Caption for the email input. Like Surname, it carries no required-field asterisk.
        ctrl.Text = "Email Address"
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 16029
        traceData(3) = 71
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control125() As Global.System.Web.UI.LiteralControl
        ' Closes the email caption cell and opens the value cell for the email text box.
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td style=""height: 25px;"">")
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 16100
        traceData(3) = 91
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlEmailAddress() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As New Global.System.Web.UI.WebControls.TextBox()
        Me.EmailAddress = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "EmailAddress"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(415.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' Email allows 100 characters in the browser, double the 50 allowed for the name fields.
        ctrl.MaxLength = 100
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 16191
        traceData(3) = 90
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control126() As Global.System.Web.UI.LiteralControl
        ' Ends the email row and opens another row whose caption cell is 125 pixels wide, matching
        ' the Site Location row.
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td style=""height: 25px; width: 125px;"">")
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 16281
        traceData(3) = 166
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

End Class
End Namespace
