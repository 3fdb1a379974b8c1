Option Strict On
Option Explicit On


Namespace ASP
<Global.System.Runtime.CompilerServices.CompilerGlobalScope()>
Partial Public Class admin_users_edit_aspx
    Inherits Global.admin_users_edit
    Implements Global.System.Web.SessionState.IRequiresSessionState

    ''' <summary>
    ''' Shared by every instance of the page in the AppDomain. The first constructor run sets it
    ''' after filling __stringResource and __fileDependencies, so later instances reuse those
    ''' values.
    ''' </summary>
    Private Shared __initialized As Boolean
    ''' <summary>
    ''' Holds the string resource read once by the constructor. FrameworkInitialize registers it,
    ''' and __RenderRadCodeBlock1 writes slices of it by offset and length.
    ''' </summary>
    Private Shared __stringResource As Object
    ''' <summary>
    ''' Wrapped form of the two dependency paths, handed to AddWrappedFileDependencies in
    ''' FrameworkInitialize for every instance.
    ''' </summary>
    Private Shared __fileDependencies As Object
    ''' <summary>
    ''' These fields are resolved once when the type is initialized. Each is Nothing when the helper
    ''' type or method cannot be found, and the wrapper subs below then skip the call, so tracing
    ''' never changes the output.
    ''' </summary>
    Private Shared __PageInspector_SetTraceDataMethod As Global.System.Reflection.MethodInfo = __PageInspector_LoadHelper("SetTraceData")
    Private Shared __PageInspector_BeginRenderTracingMethod As Global.System.Reflection.MethodInfo = __PageInspector_LoadHelper("BeginRenderTracing")
    Private Shared __PageInspector_EndRenderTracingMethod As Global.System.Reflection.MethodInfo = __PageInspector_LoadHelper("EndRenderTracing")

    ''' <summary>
    ''' Sets the page's app-relative virtual path and performs the one-time shared setup on the
    ''' first instance. It then sets the script timeout each time an instance is constructed.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/admin/users/edit.aspx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            ' Dim with an upper bound of 1 gives a two-element array, indexes 0 and 1: one for the
            ' markup file and one for its code file.
            Dim dependencies(1) As String
            dependencies(0) = "~/admin/users/edit.aspx"
            dependencies(1) = "~/admin/users/edit.aspx.vb"
            ' The flag is set last, after both shared values have been assigned.
            __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
            __initialized = True
        End If
        ' ScriptTimeout is measured in seconds, so 30,000,000 allows about 347 days (30,000,000 /
        ' 86,400). It is reassigned every time an instance is constructed.
        Server.ScriptTimeout = 30000000
    End Sub

    ''' <summary>
    ''' Returning False turns off automatic event wiring. Methods named by convention, such as
    ''' Page_Load, are not hooked up by name, so handlers need Handles or AddHandler.
    ''' </summary>
    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            Return False
        End Get
    End Property

    ''' <summary>
    ''' First literal of the page: blank lines, the doctype and the opening html element, added
    ''' before Head1 by __BuildControlTree.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control2() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 217, 68, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Looks up a public method on the tracing helper type by name. It returns Nothing when the
    ''' type is unavailable or has no method of that name.
    ''' </summary>
    Private Shared Function __PageInspector_LoadHelper(ByVal helperName As String) As Global.System.Reflection.MethodInfo
        ' The two False arguments are throwOnError and ignoreCase. A missing assembly yields
        ' Nothing instead of an exception, and the type name must match exactly.
        Dim helperType As Global.System.Type = Global.System.Type.GetType("Microsoft.VisualStudio.Web.PageInspector.Runtime.WebForms.TraceHelpers, Microsoft.VisualStudio.Web.PageInspector.Tracing, Version=15.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", False, False)
        If helperType IsNot Nothing Then
            Return helperType.GetMethod(helperName)
        Else
            Return Nothing
        End If
    End Function

    ''' <summary>
    ''' The array becomes the argument list of a static helper method, which is why Nothing is
    ''' passed as the target. ParamArray also accepts the New Object() arrays the builders pass.
    ''' </summary>
    Private Sub __PageInspector_SetTraceData(ByVal ParamArray parameters As Object())
        If __PageInspector_SetTraceDataMethod IsNot Nothing Then
            __PageInspector_SetTraceDataMethod.Invoke(Nothing, parameters)
        End If
    End Sub

    ''' <summary>
    ''' Takes an explicit array. In __RenderRadCodeBlock1, each call is paired with
    ''' __PageInspector_EndRenderTracing around one piece of output.
    ''' </summary>
    Private Sub __PageInspector_BeginRenderTracing(ByVal parameters As Object())
        If __PageInspector_BeginRenderTracingMethod IsNot Nothing Then
            __PageInspector_BeginRenderTracingMethod.Invoke(Nothing, parameters)
        End If
    End Sub

    ''' <summary>
    ''' Ends the tracing begun by the preceding Begin call; only the writer is passed.
    ''' </summary>
    Private Sub __PageInspector_EndRenderTracing(ByVal parameters As Object())
        If __PageInspector_EndRenderTracingMethod IsNot Nothing Then
            __PageInspector_EndRenderTracingMethod.Invoke(Nothing, parameters)
        End If
    End Sub

    ''' <summary>
    ''' Builds the stylesheet link for Head1. HtmlLink resolves the app-relative Href that starts
    ''' with ~ against the application root when it renders.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control3() As Global.System.Web.UI.HtmlControls.HtmlLink
        Dim __ctrl As New Global.System.Web.UI.HtmlControls.HtmlLink()
        __ctrl.Href = "~/App_Themes/stylesheet-8000.css"
        ' HtmlLink exposes only Href as a typed property, so rel and type are set as raw
        ' attributes.
        DirectCast(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("rel", "stylesheet")
        DirectCast(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "text/css")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 321, 81, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Literal holding two script tags. Their src paths are fixed root-absolute text, so unlike the
    ''' Href above they are not adjusted when the application runs under a virtual directory.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control4() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/jquery-1.9.1.min.js""></script>" & vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/cs_library-8000.min.js""></script>" & vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 402, 171, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Empty title element. Because Head1 is a server control, a value assigned to Page.Title is
    ''' rendered into it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control5() As Global.System.Web.UI.HtmlControls.HtmlTitle
        Dim __ctrl As New Global.System.Web.UI.HtmlControls.HtmlTitle()
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 573, 15, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds litHead and stores it in the litHead field, placing it after the title in Head1. In
    ''' its default mode, a Literal writes its Text without encoding.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControllitHead() As Global.System.Web.UI.WebControls.Literal
        Dim __ctrl As New Global.System.Web.UI.WebControls.Literal()
        litHead = __ctrl
        __ctrl.ID = "litHead"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 590, 43, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds RadCodeBlock1 with no child controls. Its content comes from __RenderRadCodeBlock1,
    ''' attached as a render delegate, so the output is produced at render time.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadCodeBlock1() As Global.Telerik.Web.UI.RadCodeBlock
        Dim __ctrl As New Global.Telerik.Web.UI.RadCodeBlock()
        RadCodeBlock1 = __ctrl
        __ctrl.ID = "RadCodeBlock1"
        ' The render delegate lets the block embed AuthenticationOption.ClientID as read during
        ' rendering, after the control tree is complete, rather than a value fixed while the tree
        ' is being built.
        __ctrl.SetRenderMethodDelegate(New Global.System.Web.UI.RenderMethod(AddressOf Me.__RenderRadCodeBlock1))
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 639, 1035, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Writes the code block in three pieces: resource bytes 0 to 363, then the ClientID of
    ''' AuthenticationOption, then resource bytes 363 to 1108. Each piece is wrapped in a Begin/End
    ''' tracing pair.
    ''' </summary>
    Private Sub __RenderRadCodeBlock1(ByVal __w As Global.System.Web.UI.HtmlTextWriter, ByVal parameterContainer As Global.System.Web.UI.Control)
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/admin/users/edit.aspx", 695, 323, True})
        ' The arguments are offset, length and an ASCII-only flag. Offset 0 with length 363 ends
        ' exactly where the next slice starts at 363, so the two slices are contiguous in the
        ' resource and the ClientID is inserted between them.
        Me.WriteUTF8ResourceString(__w, 0, 363, True)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/admin/users/edit.aspx", 1018, 34, False})
        ' The ClientID is written without encoding. Renaming AuthenticationOption or moving it
        ' into another naming container changes this value with no edit needed here.
        __w.Write(AuthenticationOption.ClientID)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/admin/users/edit.aspx", 1052, 599, True})
        ' Second slice: its end offset is 363 + 745 = 1108, which has to lie within the string
        ' resource the constructor read.
        Me.WriteUTF8ResourceString(__w, 363, 745, True)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
    End Sub

    ''' <summary>
    ''' Builds Head1 with its children in order: stylesheet link, script literal, title, litHead and
    ''' RadCodeBlock1. The code block therefore renders after the script tags.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHead1() As Global.System.Web.UI.HtmlControls.HtmlHead
        Dim __ctrl As New Global.System.Web.UI.HtmlControls.HtmlHead("head")
        Head1 = __ctrl
        __ctrl.ID = "Head1"
        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlLink = Me.__BuildControl__control3()
        Dim __ctrl2 As Global.System.Web.UI.LiteralControl
        Dim __ctrl3 As Global.System.Web.UI.HtmlControls.HtmlTitle
        Dim __ctrl4 As Global.System.Web.UI.WebControls.Literal
        Dim __ctrl5 As Global.Telerik.Web.UI.RadCodeBlock
        ' Children are added in the order below, which is the order they appear inside the head
        ' element.
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl1)
        __ctrl2 = Me.__BuildControl__control4()
        __parser.AddParsedSubObject(__ctrl2)
        __ctrl3 = Me.__BuildControl__control5()
        __parser.AddParsedSubObject(__ctrl3)
        __ctrl4 = Me.__BuildControllitHead()
        __parser.AddParsedSubObject(__ctrl4)
        __ctrl5 = Me.__BuildControlRadCodeBlock1()
        __parser.AddParsedSubObject(__ctrl5)
        ' Head1 reports its trace data after its five children are attached.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 285, 1398, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Literal with the opening body tag, added between Head1 and form1.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control6() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf & "<body>" & vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 1683, 14, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Leading whitespace inside form1, before RadScriptManager1.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control7() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 1729, 6, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds RadScriptManager1, the first non-literal child of form1.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadScriptManager1() As Global.Telerik.Web.UI.RadScriptManager
        Dim __ctrl As New Global.Telerik.Web.UI.RadScriptManager()
        RadScriptManager1 = __ctrl
        __ctrl.ID = "RadScriptManager1"
        ' AsyncPostBackTimeout is in seconds, so 3600 allows an AJAX postback up to 60 minutes
        ' before the client treats it as timed out.
        __ctrl.AsyncPostBackTimeout = 3600
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 1735, 119, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control8() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 1854, 6, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' When the setting's trigger fires an AJAX request, the control with this ControlID is
    ''' re-rendered. Here the ID equals the trigger set in __BuildControl__control10, so the button
    ''' refreshes itself.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control12() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "GenerateSeparatePasswordButton"
        ' Inline render mode wraps the updated control in a span rather than a div, so refreshing
        ' it adds no block element around it.
        __ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    ''' <summary>
    ''' Second entry for the same trigger, so SeparatePassword is also re-rendered.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control13() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "SeparatePassword"
        __ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills the UpdatedControls collection it is given, in place, with the two entries for
    ''' GenerateSeparatePasswordButton.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control11(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim __ctrl1 As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control12()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control13()
        __ctrl.Add(__ctrl2)
    End Sub

    ''' <summary>
    ''' AJAX setting triggered by GenerateSeparatePasswordButton. The ID is matched against control
    ''' IDs on the page, so renaming the button in markup needs the same change here.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control10() As Global.Telerik.Web.UI.AjaxSetting
        Dim __ctrl As New Global.Telerik.Web.UI.AjaxSetting()
        __ctrl.AjaxControlID = "GenerateSeparatePasswordButton"
        ' The setting's own UpdatedControls collection is passed in to be filled, so these entries
        ' belong to this setting.
        Me.__BuildControl__control11(__ctrl.UpdatedControls)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Same pattern for EmailSeparatePasswordButton: the button itself and SeparatePassword are
    ''' refreshed.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control16() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "EmailSeparatePasswordButton"
        __ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control17() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "SeparatePassword"
        __ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control15(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim __ctrl1 As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control16()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control17()
        __ctrl.Add(__ctrl2)
    End Sub

    ''' <summary>
    ''' AJAX setting triggered by EmailSeparatePasswordButton, built the same way as the
    ''' GenerateSeparatePasswordButton setting.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control14() As Global.Telerik.Web.UI.AjaxSetting
        Dim __ctrl As New Global.Telerik.Web.UI.AjaxSetting()
        __ctrl.AjaxControlID = "EmailSeparatePasswordButton"
        Me.__BuildControl__control15(__ctrl.UpdatedControls)
        Return __ctrl
    End Function

    ''' <summary>
    ''' __BuildControl__control20 through __BuildControl__control24 list the five controls refreshed
    ''' by GeneratePinButton: itself, ScramblePadPin, SeparatePassword, EmailScramblePadPinButton
    ''' and ClearPinButton.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control20() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "GeneratePinButton"
        __ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control21() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "ScramblePadPin"
        __ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control22() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "SeparatePassword"
        __ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control23() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "EmailScramblePadPinButton"
        __ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control24() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "ClearPinButton"
        __ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds the five entries in the order they are built. The list matches the one
    ''' __BuildControl__control40 builds for EmailScramblePadPinButton.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control19(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim __ctrl1 As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control20()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control21()
        __ctrl.Add(__ctrl2)
        Dim __ctrl3 As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control22()
        __ctrl.Add(__ctrl3)
        Dim __ctrl4 As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control23()
        __ctrl.Add(__ctrl4)
        Dim __ctrl5 As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control24()
        __ctrl.Add(__ctrl5)
    End Sub

    ''' <summary>
    ''' Setting triggered by GeneratePinButton, which refreshes the five PIN-related controls.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control18() As Global.Telerik.Web.UI.AjaxSetting
        Dim __ctrl As New Global.Telerik.Web.UI.AjaxSetting()
        __ctrl.AjaxControlID = "GeneratePinButton"
        Me.__BuildControl__control19(__ctrl.UpdatedControls)
        Return __ctrl
    End Function

    ''' <summary>
    ''' __BuildControl__control27 through __BuildControl__control31 list what
    ''' GenerateGoogleKeyButton refreshes: SecretKey, EmailGoogleKeyButton, the button itself,
    ''' ClearGoogleKeyButton and RadBarcode1.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control27() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "SecretKey"
        __ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control28() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "EmailGoogleKeyButton"
        __ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control29() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "GenerateGoogleKeyButton"
        __ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control30() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "ClearGoogleKeyButton"
        __ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control31() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "RadBarcode1"
        __ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control26(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim __ctrl1 As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control27()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control28()
        __ctrl.Add(__ctrl2)
        Dim __ctrl3 As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control29()
        __ctrl.Add(__ctrl3)
        Dim __ctrl4 As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control30()
        __ctrl.Add(__ctrl4)
        Dim __ctrl5 As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control31()
        __ctrl.Add(__ctrl5)
    End Sub

    ''' <summary>
    ''' Setting triggered by GenerateGoogleKeyButton.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control25() As Global.Telerik.Web.UI.AjaxSetting
        Dim __ctrl As New Global.Telerik.Web.UI.AjaxSetting()
        __ctrl.AjaxControlID = "GenerateGoogleKeyButton"
        Me.__BuildControl__control26(__ctrl.UpdatedControls)
        Return __ctrl
    End Function

    ''' <summary>
    ''' The ClearGoogleKeyButton setting refreshes the same five controls as the
    ''' GenerateGoogleKeyButton setting. Each entry is built as a new object rather than shared
    ''' between the settings.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control34() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "SecretKey"
        __ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control35() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "EmailGoogleKeyButton"
        __ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control36() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "GenerateGoogleKeyButton"
        __ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control37() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "ClearGoogleKeyButton"
        __ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control38() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "RadBarcode1"
        __ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control33(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim __ctrl1 As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control34()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control35()
        __ctrl.Add(__ctrl2)
        Dim __ctrl3 As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control36()
        __ctrl.Add(__ctrl3)
        Dim __ctrl4 As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control37()
        __ctrl.Add(__ctrl4)
        Dim __ctrl5 As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control38()
        __ctrl.Add(__ctrl5)
    End Sub

    ''' <summary>
    ''' Setting triggered by ClearGoogleKeyButton. Its list mirrors the generate setting, so both
    ''' actions re-render the same set of key and barcode controls.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control32() As Global.Telerik.Web.UI.AjaxSetting
        Dim __ctrl As New Global.Telerik.Web.UI.AjaxSetting()
        __ctrl.AjaxControlID = "ClearGoogleKeyButton"
        Me.__BuildControl__control33(__ctrl.UpdatedControls)
        Return __ctrl
    End Function

    ''' <summary>
    ''' The EmailScramblePadPinButton setting refreshes the same five PIN controls as the
    ''' GeneratePinButton setting.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control41() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "GeneratePinButton"
        __ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control42() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "ScramblePadPin"
        __ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control43() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "SeparatePassword"
        __ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control44() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "EmailScramblePadPinButton"
        __ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control45() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "ClearPinButton"
        __ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control40(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim __ctrl1 As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control41()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control42()
        __ctrl.Add(__ctrl2)
        Dim __ctrl3 As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control43()
        __ctrl.Add(__ctrl3)
        Dim __ctrl4 As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control44()
        __ctrl.Add(__ctrl4)
        Dim __ctrl5 As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control45()
        __ctrl.Add(__ctrl5)
    End Sub

    ''' <summary>
    ''' Setting triggered by EmailScramblePadPinButton.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control39() As Global.Telerik.Web.UI.AjaxSetting
        Dim __ctrl As New Global.Telerik.Web.UI.AjaxSetting()
        __ctrl.AjaxControlID = "EmailScramblePadPinButton"
        Me.__BuildControl__control40(__ctrl.UpdatedControls)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Another entry for GeneratePinButton, identical to the ones built by
    ''' __BuildControl__control20 and __BuildControl__control41.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control48() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "GeneratePinButton"
        __ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function
End Class
End Namespace
