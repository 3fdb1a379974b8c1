' Stand-in for the UI control library's items and combo box: plain HTML <select>, WebForms postback and view state.
Imports System.Collections.ObjectModel
Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace Telerik.Web.UI

    Public Enum RadComboBoxFilter
        None
        Contains
    End Enum

    Public Enum RadComboBoxSort
        None
        Ascending
    End Enum

    Public Class ControlItem
        Inherits WebControl

        Public Property Text As String = ""
        Public Property Value As String = ""
    End Class

    Public Class RadComboBoxItem
        Inherits ControlItem

        Public Property ImageUrl As String = ""
        Public Property IsSeparator As Boolean
        Public Property Selected As Boolean

        Public Sub New()
        End Sub

        Friend Sub New(text As String, value As String)
            Me.Text = text
            Me.Value = value
        End Sub

        Friend Function StyleText() As String
            Dim css As String = Attributes.CssStyle.Value
            If Font.Italic Then css &= ";font-style:italic"
            If Not BackColor.IsEmpty Then css &= ";background-color:" & Drawing.ColorTranslator.ToHtml(BackColor)
            Return If(css, "").TrimStart(";"c)
        End Function
    End Class

    Public Class RadComboBoxItemCollection
        Inherits Collection(Of RadComboBoxItem)

        Private ReadOnly _owner As RadComboBox

        Public Sub New(owner As RadComboBox)
            _owner = owner
        End Sub

        ''' <summary>Sorts by text when the owner's Sort asks for it.</summary>
        Public Sub Sort()
            If _owner.Sort = RadComboBoxSort.None Then Return
            Dim sorted As New List(Of RadComboBoxItem)(Me)
            sorted.Sort(Function(a, b) String.Compare(a.Text, b.Text, StringComparison.CurrentCulture))
            Clear()
            For Each entry In sorted
                Add(entry)
            Next
        End Sub

        Public Function FindItemByText(text As String) As RadComboBoxItem
            Return Me.FirstOrDefault(Function(i) i.Text = text)
        End Function

        Friend Function FindItemByValue(value As String) As RadComboBoxItem
            Return Me.FirstOrDefault(Function(i) Not i.IsSeparator AndAlso i.Value = value)
        End Function
    End Class

    ''' <summary>
    ''' Carries no data, unlike Telerik's arguments for this event, which expose the old and new
    ''' Text and Value.
    ''' </summary>
    Public Class RadComboBoxSelectedIndexChangedEventArgs
        Inherits EventArgs
    End Class

    Public Class RadComboBox
        Inherits WebControl
        Implements IPostBackDataHandler

        Public Event SelectedIndexChanged(sender As Object, e As RadComboBoxSelectedIndexChangedEventArgs)

        Public ReadOnly Property Items As RadComboBoxItemCollection
        Public Property AutoPostBack As Boolean
        Public Property CausesValidation As Boolean = True
        Public Property Sort As RadComboBoxSort
        Public Property Skin As String
        Public Property MaxHeight As Unit
        Public Property DropDownWidth As Unit
        Public Property NoWrap As Boolean
        ''' <summary>
        ''' Skin, MaxHeight, DropDownWidth, NoWrap, Filter and MarkFirstMatch are stored and never
        ''' read. The list renders as a plain select with no theme, no filtering while typing and no
        ''' first-match highlight, all of which Telerik's RadComboBox provides.
        ''' </summary>
        Public Property Filter As RadComboBoxFilter
        ''' <summary>
        ''' Never read. LoadPostData accepts only a value found among the items, so nothing can be
        ''' typed in, and a posted value that matches no item is dropped. Telerik's AllowCustomText
        ''' lets the user enter text that is not in the list.
        ''' </summary>
        Public Property AllowCustomText As Boolean
        Public Property MarkFirstMatch As Boolean

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Select)
            Items = New RadComboBoxItemCollection(Me)
        End Sub

        Public Sub SortItems()
            Items.Sort()
        End Sub

        Private ReadOnly Property SelectedItem As RadComboBoxItem
            Get
                Dim chosen = Items.FirstOrDefault(Function(i) i.Selected AndAlso Not i.IsSeparator)
                Return If(chosen, Items.FirstOrDefault(Function(i) Not i.IsSeparator AndAlso i.Visible))
            End Get
        End Property

        Public Property SelectedValue As String
            Get
                Dim item = SelectedItem
                Return If(item Is Nothing, "", item.Value)
            End Get
            Set(value As String)
                Dim item = Items.FindItemByValue(value)
                If item Is Nothing Then Return
                For Each other In Items
                    other.Selected = other Is item
                Next
            End Set
        End Property

        Protected Overrides Function SaveViewState() As Object
            Dim state As New List(Of Object())
            For Each item In Items
                state.Add(New Object() {item.Text, item.Value, item.Enabled, item.Visible, item.ToolTip, item.IsSeparator, item.Selected, item.StyleText()})
            Next
            Return New Pair(MyBase.SaveViewState(), state.ToArray())
        End Function

        Protected Overrides Sub LoadViewState(savedState As Object)
            Dim pair = DirectCast(savedState, Pair)
            MyBase.LoadViewState(pair.First)
            Items.Clear()
            For Each values As Object() In DirectCast(pair.Second, Object())
                Dim item As New RadComboBoxItem(CStr(values(0)), CStr(values(1))) With {
                    .Enabled = CBool(values(2)), .Visible = CBool(values(3)), .ToolTip = CStr(values(4)),
                    .IsSeparator = CBool(values(5)), .Selected = CBool(values(6))}
                If CStr(values(7)) <> "" Then item.Attributes("style") = CStr(values(7))
                Items.Add(item)
            Next
        End Sub

        Public Function LoadPostData(postDataKey As String, postCollection As Specialized.NameValueCollection) As Boolean Implements IPostBackDataHandler.LoadPostData
            Dim posted = Items.FindItemByValue(postCollection(postDataKey))
            If posted Is Nothing OrElse posted Is SelectedItem Then Return False
            SelectedValue = posted.Value
            Return True
        End Function

        Public Sub RaisePostDataChangedEvent() Implements IPostBackDataHandler.RaisePostDataChangedEvent
            If AutoPostBack AndAlso CausesValidation Then Page.Validate()
            RaiseEvent SelectedIndexChanged(Me, New RadComboBoxSelectedIndexChangedEventArgs())
        End Sub

        Protected Overrides Sub AddAttributesToRender(writer As HtmlTextWriter)
            writer.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID)
            If AutoPostBack Then writer.AddAttribute(HtmlTextWriterAttribute.Onchange, Page.ClientScript.GetPostBackEventReference(Me, ""))
            MyBase.AddAttributesToRender(writer)
        End Sub

        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            Dim chosen = SelectedItem
            For Each item In Items.Where(Function(i) i.Visible)
                If item.IsSeparator Then
                    writer.AddAttribute(HtmlTextWriterAttribute.Disabled, "disabled")
                Else
                    writer.AddAttribute(HtmlTextWriterAttribute.Value, item.Value)
                    If item Is chosen Then writer.AddAttribute(HtmlTextWriterAttribute.Selected, "selected")
                    If Not item.Enabled Then writer.AddAttribute(HtmlTextWriterAttribute.Disabled, "disabled")
                End If
                If item.ToolTip <> "" Then writer.AddAttribute(HtmlTextWriterAttribute.Title, item.ToolTip)
                If item.StyleText() <> "" Then writer.AddAttribute(HtmlTextWriterAttribute.Style, item.StyleText())
                writer.RenderBeginTag(HtmlTextWriterTag.Option)
                writer.WriteEncodedText(If(item.IsSeparator, "", item.Text))
                writer.RenderEndTag()
            Next
        End Sub
    End Class

End Namespace
