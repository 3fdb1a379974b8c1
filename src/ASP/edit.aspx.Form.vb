Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class admin_users_edit_aspx
    Inherits Global.admin_users_edit

    ''' <summary>
    ''' Returns the whitespace literal between RequiredFieldValidator6 and ValidationSummary1 inside
    ''' MainPanel. Like every literal builder in the class, it only creates the text, reports it to
    ''' the trace hook and returns it, and the caller decides where it goes.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control399() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "        ")
        ' The trace call does nothing unless the __PageInspector helper was resolved when the
        ' class was loaded, so removing it would not change the rendered page.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 71145, 12, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds ValidationSummary1 and assigns it to the page field before configuring it, so the
    ''' field refers to the same instance that MainPanel later receives as a child.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlValidationSummary1() As ValidationSummary
        Dim ctrl As ValidationSummary = New ValidationSummary()
        ValidationSummary1 = ctrl
        ' The theme's stylesheet skin is applied first, so the ID, Height and display flags set
        ' below override any values the skin supplies.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ValidationSummary1"
        ctrl.Height = New Unit(67.0, UnitType.Pixel)
        ' With ShowMessageBox on and ShowSummary off, validation errors from the page's validators
        ' appear only in a browser message box, not as inline summary text.
        ctrl.ShowMessageBox = True
        ctrl.ShowSummary = False
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 71157, 120, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control400() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "        </div>" & vbCrLf & "        </div>" & vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 71277, 42, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds MainPanel, the RadAjaxPanel that holds the editable content. It contains an image,
    ''' the account policy label, a code block, the tab strip with its multi-page, the Save and
    ''' Cancel link buttons, then the validators and the summary, with literal markup between each.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlMainPanel() As Global.Telerik.Web.UI.RadAjaxPanel
        Dim ctrl As Global.Telerik.Web.UI.RadAjaxPanel = New Global.Telerik.Web.UI.RadAjaxPanel()
        MainPanel = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "MainPanel"
        ctrl.Width = New Unit(100.0, UnitType.Percentage)
        ctrl.Height = New Unit(100.0, UnitType.Percentage)
        ctrl.CssClass = "mainPanel"
        Dim literal100 As LiteralControl = __BuildControl__control100()
        ' Each AddParsedSubObject call appends a child at the end, and that order is the render
        ' order. Moving a pair of build and add calls moves that control's output within the
        ' panel.
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(literal100)
        Dim imageControl2 As WebControls.Image = __BuildControlImage2()
        parser.AddParsedSubObject(imageControl2)
        Dim literal101 As LiteralControl = __BuildControl__control101()
        parser.AddParsedSubObject(literal101)
        Dim policyLabel As HtmlGenericControl = __BuildControlUserAccountPolicyLabel()
        parser.AddParsedSubObject(policyLabel)
        Dim literal104 As LiteralControl = __BuildControl__control104()
        parser.AddParsedSubObject(literal104)
        Dim codeBlock As Global.Telerik.Web.UI.RadCodeBlock = __BuildControlRadCodeBlock2()
        parser.AddParsedSubObject(codeBlock)
        Dim literal107 As LiteralControl = __BuildControl__control107()
        parser.AddParsedSubObject(literal107)
        Dim tabStrip As Global.Telerik.Web.UI.RadTabStrip = __BuildControlRadTabStrip1()
        parser.AddParsedSubObject(tabStrip)
        Dim literal114 As LiteralControl = __BuildControl__control114()
        parser.AddParsedSubObject(literal114)
        Dim multiPage As Global.Telerik.Web.UI.RadMultiPage = __BuildControlRadMultiPage1()
        parser.AddParsedSubObject(multiPage)
        Dim literal385 As LiteralControl = __BuildControl__control385()
        parser.AddParsedSubObject(literal385)
        ' SaveButton and CancelButton come directly after the tab content. The validators and the
        ' summary are added after them, so any inline validator text renders below the buttons.
        Dim saveLink As LinkButton = __BuildControlSaveButton()
        parser.AddParsedSubObject(saveLink)
        Dim literal387 As LiteralControl = __BuildControl__control387()
        parser.AddParsedSubObject(literal387)
        Dim cancelLink As LinkButton = __BuildControlCancelButton()
        parser.AddParsedSubObject(cancelLink)
        Dim literal389 As LiteralControl = __BuildControl__control389()
        parser.AddParsedSubObject(literal389)
        Dim requiredValidator1 As RequiredFieldValidator = __BuildControlRequiredFieldValidator1()
        parser.AddParsedSubObject(requiredValidator1)
        Dim literal390 As LiteralControl = __BuildControl__control390()
        parser.AddParsedSubObject(literal390)
        Dim passwordValidator As RequiredFieldValidator = __BuildControlPassword_RequiredFieldValidator()
        parser.AddParsedSubObject(passwordValidator)
        Dim literal391 As LiteralControl = __BuildControl__control391()
        parser.AddParsedSubObject(literal391)
        Dim expressionValidator3 As RegularExpressionValidator = __BuildControlRegularExpressionValidator3()
        parser.AddParsedSubObject(expressionValidator3)
        Dim literal392 As LiteralControl = __BuildControl__control392()
        parser.AddParsedSubObject(literal392)
        Dim expressionValidator4 As RegularExpressionValidator = __BuildControlRegularExpressionValidator4()
        parser.AddParsedSubObject(expressionValidator4)
        Dim literal393 As LiteralControl = __BuildControl__control393()
        parser.AddParsedSubObject(literal393)
        Dim expressionValidator5 As RegularExpressionValidator = __BuildControlRegularExpressionValidator5()
        parser.AddParsedSubObject(expressionValidator5)
        Dim literal394 As LiteralControl = __BuildControl__control394()
        parser.AddParsedSubObject(literal394)
        Dim expressionValidator6 As RegularExpressionValidator = __BuildControlRegularExpressionValidator6()
        parser.AddParsedSubObject(expressionValidator6)
        Dim literal395 As LiteralControl = __BuildControl__control395()
        parser.AddParsedSubObject(literal395)
        Dim requiredValidator3 As RequiredFieldValidator = __BuildControlRequiredFieldValidator3()
        parser.AddParsedSubObject(requiredValidator3)
        Dim literal396 As LiteralControl = __BuildControl__control396()
        parser.AddParsedSubObject(literal396)
        Dim requiredValidator4 As RequiredFieldValidator = __BuildControlRequiredFieldValidator4()
        parser.AddParsedSubObject(requiredValidator4)
        Dim literal397 As LiteralControl = __BuildControl__control397()
        parser.AddParsedSubObject(literal397)
        Dim requiredValidator5 As RequiredFieldValidator = __BuildControlRequiredFieldValidator5()
        parser.AddParsedSubObject(requiredValidator5)
        Dim literal398 As LiteralControl = __BuildControl__control398()
        parser.AddParsedSubObject(literal398)
        Dim requiredValidator6 As RequiredFieldValidator = __BuildControlRequiredFieldValidator6()
        parser.AddParsedSubObject(requiredValidator6)
        Dim literal399 As LiteralControl = __BuildControl__control399()
        parser.AddParsedSubObject(literal399)
        ' ValidationSummary1 is the last control added to the panel. Only the literal that closes
        ' two div elements follows it.
        Dim summary As ValidationSummary = __BuildControlValidationSummary1()
        parser.AddParsedSubObject(summary)
        Dim literal400 As LiteralControl = __BuildControl__control400()
        parser.AddParsedSubObject(literal400)
        ' The panel reports its own trace data only after all of its children are attached.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 11190, 60152, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Closing literal that ends one more div after MainPanel inside form1.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control401() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "        </div>" & vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 71342, 26, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds HiddenGoogleSecretKey as an ordinary TextBox hidden by an inline display:none style
    ''' rather than Visible=False. A control with Visible=False is not rendered at all, whereas this
    ''' one is still written to the page and its value posts back with the form.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlHiddenGoogleSecretKey() As TextBox
        Dim ctrl As TextBox = New TextBox()
        HiddenGoogleSecretKey = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "HiddenGoogleSecretKey"
        ' The style is set as a raw attribute through IAttributeAccessor and is rendered exactly
        ' as written.
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 71368, 92, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control402() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "         " & vbCrLf & vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 71460, 19, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds form1 in a fixed order: RadScriptManager1 first, then RadAjaxManager1, then MainPanel
    ''' and the hidden text box. The script manager is placed ahead of the AJAX controls that rely
    ''' on one being on the page.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlform1() As HtmlForm
        Dim ctrl As HtmlForm = New HtmlForm()
        form1 = ctrl
        ctrl.ID = "form1"
        Dim literal7 As LiteralControl = __BuildControl__control7()
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(literal7)
        Dim scriptManager As Global.Telerik.Web.UI.RadScriptManager = __BuildControlRadScriptManager1()
        parser.AddParsedSubObject(scriptManager)
        Dim literal8 As LiteralControl = __BuildControl__control8()
        parser.AddParsedSubObject(literal8)
        Dim ajaxManager As Global.Telerik.Web.UI.RadAjaxManager = __BuildControlRadAjaxManager1()
        parser.AddParsedSubObject(ajaxManager)
        Dim literal99 As LiteralControl = __BuildControl__control99()
        parser.AddParsedSubObject(literal99)
        Dim panel As Global.Telerik.Web.UI.RadAjaxPanel = __BuildControlMainPanel()
        parser.AddParsedSubObject(panel)
        Dim literal401 As LiteralControl = __BuildControl__control401()
        parser.AddParsedSubObject(literal401)
        ' The hidden text box is a direct child of form1 placed after MainPanel, so it sits
        ' outside the AJAX panel's markup.
        Dim secretKeyBox As TextBox = __BuildControlHiddenGoogleSecretKey()
        parser.AddParsedSubObject(secretKeyBox)
        Dim literal402 As LiteralControl = __BuildControl__control402()
        parser.AddParsedSubObject(literal402)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 1697, 69789, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Closing literal that ends body and html. It is the last child added by __BuildControlTree.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control403() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 71486, 20, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the page's top-level children in document order: the doctype and opening html
    ''' literal, Head1, the opening body literal, form1 and the closing literal.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As admin_users_edit_aspx)
        ' View state is encrypted on every response, whether or not any control asks for it. This
        ' is set before any child control exists.
        __ctrl.ViewStateEncryptionMode = Global.System.Web.UI.ViewStateEncryptionMode.Always
        ' InitializeCulture runs before the first control is created, so the culture settings it
        ' applies are in effect while the tree is built.
        Me.InitializeCulture()
        Dim literal2 As LiteralControl = __BuildControl__control2()
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(literal2)
        Dim head As HtmlHead = __BuildControlHead1()
        parser.AddParsedSubObject(head)
        Dim literal6 As LiteralControl = __BuildControl__control6()
        parser.AddParsedSubObject(literal6)
        Dim form As HtmlForm = __BuildControlform1()
        parser.AddParsedSubObject(form)
        Dim literal403 As LiteralControl = __BuildControl__control403()
        parser.AddParsedSubObject(literal403)
    End Sub

    ''' <summary>
    ''' Builds the page in a fixed sequence. The base call runs first, then the shared string
    ''' resource is registered, then the tree is built, then file dependencies are attached, and
    ''' finally request validation is switched off.
    ''' </summary>
    <DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        ' The resource is registered at offset 0 before any rendering happens.
        ' __RenderRadCodeBlock1 later writes slices of it by offset and length through
        ' WriteUTF8ResourceString.
        Me.SetStringResourcePointer(__stringResource, 0)
        Me.__BuildControlTree(Me)
        ' __fileDependencies is filled by the first constructed instance and shared by all later
        ' ones.
        Me.AddWrappedFileDependencies(__fileDependencies)
        ' With ValidateRequestMode set to Disabled, ASP.NET does not reject posted form values
        ' that contain markup for this page, so page code receives them as sent.
        Me.ValidateRequestMode = Global.System.Web.UI.ValidateRequestMode.Disabled
    End Sub

    ''' <summary>
    ''' Returns a fixed constant as this page type's hash code, which the framework uses to identify
    ''' the page type.
    ''' </summary>
    <DebuggerNonUserCode()>
    Public Overrides Function GetTypeHashCode() As Integer
        Return 1406003948
    End Function

    ''' <summary>
    ''' Delegates straight to the base page, where all request handling takes place.
    ''' </summary>
    <DebuggerNonUserCode()>
    Public Overrides Sub ProcessRequest(ByVal context As Global.System.Web.HttpContext)
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace
