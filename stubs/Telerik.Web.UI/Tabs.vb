' Stand-in for the UI control library's tab strip and multi-page: the strip shows one page view at a time and keeps the choice across postbacks.
Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace Telerik.Web.UI

    Public Enum TabStripOrientation
        HorizontalTop
    End Enum

    Public Class RadTab
        Inherits ControlItem
    End Class

    Public Class RadTabCollection
        Inherits List(Of RadTab)
    End Class

    Public Class RadTabStrip
        Inherits WebControl
        Implements IPostBackDataHandler

        Public ReadOnly Property Tabs As New RadTabCollection()
        Public Property MultiPageID As String
        Public Property Orientation As TabStripOrientation
        Public Property CausesValidation As Boolean
        ''' <summary>
        ''' Skin and Orientation are never read, so the strip is drawn unthemed as a row of buttons
        ''' classed rtsSelected or rtsTab. In Telerik, the skin name picks one of the built-in
        ''' themes.
        ''' </summary>
        Public Property Skin As String

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Div)
        End Sub

        Public Property SelectedIndex As Integer
            Get
                Return If(ViewState("SelectedIndex") Is Nothing, 0, CInt(ViewState("SelectedIndex")))
            End Get
            Set(value As Integer)
                ViewState("SelectedIndex") = value
            End Set
        End Property

        Private ReadOnly Property MultiPage As RadMultiPage
            Get
                Return TryCast(NamingContainer.FindControl(MultiPageID), RadMultiPage)
            End Get
        End Property

        Public Function LoadPostData(postDataKey As String, postCollection As Specialized.NameValueCollection) As Boolean Implements IPostBackDataHandler.LoadPostData
            Dim index As Integer
            If Integer.TryParse(postCollection(postDataKey), index) Then
                SelectedIndex = index
                If MultiPage IsNot Nothing Then MultiPage.SelectedIndex = index
            End If
            Return False
        End Function

        Public Sub RaisePostDataChangedEvent() Implements IPostBackDataHandler.RaisePostDataChangedEvent
        End Sub

        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            Dim pageID As String = If(MultiPage Is Nothing, "", MultiPage.ClientID)
            writer.Write("<input type=""hidden"" name=""{0}"" id=""{1}_index"" value=""{2}"" />", UniqueID, ClientID, SelectedIndex)
            For i As Integer = 0 To Tabs.Count - 1
                writer.AddAttribute(HtmlTextWriterAttribute.Type, "button")
                writer.AddAttribute(HtmlTextWriterAttribute.Class, If(i = SelectedIndex, "rtsSelected", "rtsTab"))
                writer.AddAttribute(HtmlTextWriterAttribute.Onclick, String.Format("radShowTab('{0}','{1}',{2})", ClientID, pageID, i))
                writer.RenderBeginTag(HtmlTextWriterTag.Button)
                writer.WriteEncodedText(Tabs(i).Text)
                writer.RenderEndTag()
            Next
            writer.Write("<script type=""text/javascript"">function radShowTab(strip,pages,index){" &
                "document.getElementById(strip+'_index').value=index;" &
                "var tabs=document.getElementById(strip).getElementsByTagName('button');" &
                "for(var i=0;i<tabs.length;i++){tabs[i].className=i==index?'rtsSelected':'rtsTab';}" &
                "var views=document.getElementById(pages).children;" &
                "for(var j=0;j<views.length;j++){views[j].style.display=j==index?'':'none';}}</script>")
        End Sub
    End Class

    Public Class RadMultiPage
        Inherits WebControl

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Div)
        End Sub

        Public Property SelectedIndex As Integer
            Get
                Return If(ViewState("SelectedIndex") Is Nothing, 0, CInt(ViewState("SelectedIndex")))
            End Get
            Set(value As Integer)
                ViewState("SelectedIndex") = value
            End Set
        End Property

        Friend ReadOnly Property PageViews As List(Of RadPageView)
            Get
                Return Controls.OfType(Of RadPageView)().ToList()
            End Get
        End Property
    End Class

    Public Class RadPageView
        Inherits WebControl

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Div)
        End Sub

        Protected Overrides Sub AddAttributesToRender(writer As HtmlTextWriter)
            Dim pages = DirectCast(Parent, RadMultiPage)
            If pages.PageViews.IndexOf(Me) <> pages.SelectedIndex Then writer.AddStyleAttribute(HtmlTextWriterStyle.Display, "none")
            MyBase.AddAttributesToRender(writer)
        End Sub
    End Class

End Namespace
