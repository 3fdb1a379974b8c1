Imports System.Net
Imports System.Net.Http
Imports System.Text.RegularExpressions
Imports System.Web
Imports Xunit

''' <summary>Drives the site as a browser does: one cookie session, the form's fields as rendered, a button's name or a list's new value posted back.</summary>
Public Class Browser

    Private ReadOnly site As Site
    Private ReadOnly client As HttpClient
    Public Property Html As String
    Public Property Url As Uri

    Public Sub New(site As Site)
        Me.site = site
        client = New HttpClient(New HttpClientHandler() With {.CookieContainer = New CookieContainer()})
    End Sub

    Public Sub [Get](path As String)
        Receive(client.GetAsync(site.Address & path).Result)
    End Sub

    ''' <summary>Opens the edit page for an account the way the users list does.</summary>
    Public Sub Open(userID As String)
        [Get]("/admin/users/default.aspx?ForUserID=" & HttpUtility.UrlEncode(userID))
    End Sub

    ''' <summary>Posts the form back with some fields changed: a submit button is posted by name, a link button or list by target.</summary>
    Public Sub Post(target As String, ParamArray changes As String())
        Dim form = Fields()
        For i = 0 To changes.Length - 1 Step 2
            form(changes(i)) = changes(i + 1)
        Next
        form("__EVENTTARGET") = target
        Receive(client.PostAsync(site.Address & "/admin/users/edit.aspx", New FormUrlEncodedContent(form)).Result)
    End Sub

    ''' <summary>Clicks a submit button.</summary>
    Public Sub Click(button As String, ParamArray changes As String())
        Post("", changes.Concat({button, "x"}).ToArray())
    End Sub

    Private Sub Receive(response As HttpResponseMessage)
        Url = response.RequestMessage.RequestUri
        Html = response.Content.ReadAsStringAsync().Result
        Assert.True(response.IsSuccessStatusCode, Html)
    End Sub

    ''' <summary>What the browser would post: enabled inputs, checked radios and each list's selected option.</summary>
    Public Function Fields() As Dictionary(Of String, String)
        Dim form As New Dictionary(Of String, String)
        For Each input As Match In Regex.Matches(Html, "<input[^>]*>")
            Dim type = Attribute(input.Value, "type")
            If input.Value.Contains("disabled=") OrElse {"submit", "image", "button"}.Contains(type) Then Continue For
            If type = "radio" AndAlso Not input.Value.Contains("checked=") Then Continue For
            form(Attribute(input.Value, "name")) = Attribute(input.Value, "value")
        Next
        For Each list As Match In Regex.Matches(Html, "<select([^>]*)>(.*?)</select>", RegexOptions.Singleline)
            If list.Groups(1).Value.Contains("disabled=") Then Continue For
            Dim options = Regex.Matches(list.Groups(2).Value, "<option([^>]*)>").Cast(Of Match)().Select(Function(m) m.Value)
            Dim chosen = If(options.FirstOrDefault(Function(o) o.Contains("selected=")), options.FirstOrDefault(Function(o) Not o.Contains("disabled=")))
            If chosen IsNot Nothing Then form(Attribute(list.Groups(1).Value, "name")) = Attribute(chosen, "value")
        Next
        Return form
    End Function

    Private Shared Function Attribute(tag As String, name As String) As String
        Dim found = Regex.Match(tag, "\s" & name & "=""([^""]*)""")
        Return If(found.Success, HttpUtility.HtmlDecode(found.Groups(1).Value), Nothing)
    End Function

    ''' <summary>The opening tag of the element with this id.</summary>
    Public Function Tag(id As String) As String
        Return Regex.Match(Html, "<[a-z]+ (?:[^>""]|""[^""]*"")*id=""" & id & """(?:[^>""]|""[^""]*"")*>").Value
    End Function

    ''' <summary>The text of the element with this id, up to its first child tag.</summary>
    Public Function Text(id As String) As String
        Return HttpUtility.HtmlDecode(Regex.Match(Html, "id=""" & id & """[^>]*>([^<]*)<").Groups(1).Value)
    End Function

    Public Function IsDisabled(id As String) As Boolean
        Return Tag(id).Contains("disabled=") OrElse Tag(id).Contains("aspNetDisabled")
    End Function

    ''' <summary>The options of a list, as value=text.</summary>
    Public Function Options(name As String) As List(Of String)
        Dim list = Regex.Match(Html, "<select[^>]*name=""" & name & """[^>]*>(.*?)</select>", RegexOptions.Singleline).Groups(1).Value
        Return Regex.Matches(list, "<option[^>]*value=""([^""]*)""[^>]*>([^<]*)<").Cast(Of Match)().
            Select(Function(m) HttpUtility.HtmlDecode(m.Groups(1).Value & "=" & m.Groups(2).Value.Trim())).ToList()
    End Function

    ''' <summary>The messages the page shows once loaded: popups and alerts.</summary>
    Public Function Messages() As String
        Return String.Join("|", Regex.Matches(Html, "(?:displayPopupMessage|alert)\('((?:[^'\\]|\\.)*)'\)").Cast(Of Match)().Select(Function(m) m.Groups(1).Value))
    End Function
End Class
