' Stand-in for the UI control library's button, colour picker, AJAX manager and containers: plain HTML, full postbacks.
Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace Telerik.Web.UI

    Public Enum ColorPreset
        Apex
        Aspect
        Civic
        Concourse
        Equity
        Flow
        Foundry
        Median
        Metro
        [Module]
        Office
        Opulent
        Oriel
        Origin
        Paper
        Solstice
        Technic
        Trek
        Urban
        Verve
    End Enum

    Public Class RadButton
        Inherits WebControl
        Implements IPostBackEventHandler

        Public Event Click As EventHandler

        Public Property CausesValidation As Boolean = True
        Public Property Skin As String

        Public Property Text As String
            Get
                Return If(CStr(ViewState("Text")), "")
            End Get
            Set(value As String)
                ViewState("Text") = value
            End Set
        End Property

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Input)
        End Sub

        Protected Overrides Sub AddAttributesToRender(writer As HtmlTextWriter)
            writer.AddAttribute(HtmlTextWriterAttribute.Type, "submit")
            writer.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID)
            writer.AddAttribute(HtmlTextWriterAttribute.Value, Text)
            MyBase.AddAttributesToRender(writer)
        End Sub

        Public Sub RaisePostBackEvent(eventArgument As String) Implements IPostBackEventHandler.RaisePostBackEvent
            If CausesValidation Then Page.Validate()
            RaiseEvent Click(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class RadColorPicker
        Inherits WebControl
        Implements IPostBackDataHandler

        Public Property Skin As String
        Public Property EnableCustomColor As Boolean

        Public Property SelectedColor As Drawing.Color
            Get
                Return Drawing.ColorTranslator.FromHtml(If(CStr(ViewState("SelectedColor")), ""))
            End Get
            Set(value As Drawing.Color)
                ViewState("SelectedColor") = If(value.IsEmpty, "", String.Format("#{0:x2}{1:x2}{2:x2}", value.R, value.G, value.B))
            End Set
        End Property

        Public Property Preset As ColorPreset
            Get
                Return If(ViewState("Preset") Is Nothing, ColorPreset.Office, CType(ViewState("Preset"), ColorPreset))
            End Get
            Set(value As ColorPreset)
                ViewState("Preset") = value
            End Set
        End Property

        Public Function LoadPostData(postDataKey As String, postCollection As Specialized.NameValueCollection) As Boolean Implements IPostBackDataHandler.LoadPostData
            SelectedColor = Drawing.ColorTranslator.FromHtml(postCollection(postDataKey))
            Return False
        End Function

        Public Sub RaisePostDataChangedEvent() Implements IPostBackDataHandler.RaisePostDataChangedEvent
        End Sub

        ''' <summary>
        ''' Shows a browser colour input with only the preset's name beside it, where Telerik's
        ''' RadColorPicker draws the palette that Preset selects.
        ''' </summary>
        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            writer.AddAttribute(HtmlTextWriterAttribute.Type, "color")
            writer.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID)
            writer.AddAttribute(HtmlTextWriterAttribute.Value, If(CStr(ViewState("SelectedColor")), ""))
            If Not IsEnabled Then writer.AddAttribute(HtmlTextWriterAttribute.Disabled, "disabled")
            writer.RenderBeginTag(HtmlTextWriterTag.Input)
            writer.RenderEndTag()
            writer.Write(" ")
            writer.WriteEncodedText(Preset.ToString())
        End Sub
    End Class

    Public Class AjaxUpdatedControl
        Public Property ControlID As String
        Public Property UpdatePanelRenderMode As UpdatePanelRenderMode
    End Class

    Public Class AjaxUpdatedControlsCollection
        Inherits List(Of AjaxUpdatedControl)
    End Class

    Public Class AjaxSetting
        Public Property AjaxControlID As String
        Public ReadOnly Property UpdatedControls As New AjaxUpdatedControlsCollection()
    End Class

    Public Class AjaxSettingsCollection
        Inherits List(Of AjaxSetting)
    End Class

    ''' <summary>Holds its settings; postbacks are full ones.</summary>
    Public Class RadAjaxManager
        Inherits WebControl

        Public ReadOnly Property AjaxSettings As New AjaxSettingsCollection()

        Public Sub Alert(message As String)
            ScriptManager.RegisterStartupScript(Page, Page.GetType(), "RadAjaxManagerAlert", "alert('" & message.Replace("'", "\'") & "');", True)
        End Sub

        ''' <summary>
        ''' Renders nothing, and AjaxSettings is never read, so postbacks stay full page loads.
        ''' Telerik's RadAjaxManager turns the listed controls' postbacks into AJAX requests that
        ''' refresh only their UpdatedControls.
        ''' </summary>
        Protected Overrides Sub Render(writer As HtmlTextWriter)
        End Sub
    End Class

    Public Class RadAjaxPanel
        Inherits WebControl

        ''' <summary>
        ''' A plain div here, whereas Telerik's RadAjaxPanel turns postbacks from its contents into
        ''' AJAX updates of itself.
        ''' </summary>
        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Div)
        End Sub
    End Class

    Public Class RadCodeBlock
        Inherits Control
    End Class

    Public Class RadScriptManager
        Inherits ScriptManager
    End Class

End Namespace
