Imports System.Web
Imports System.Web.UI
Imports Passwordstate

''' <summary>The users list that the edit page returns to: each account links to edit.aspx for it.</summary>
Public Class admin_users_default
    Inherits System.Web.UI.Page
    Implements SessionState.IRequiresSessionState

    Protected Overrides Sub OnLoad(e As EventArgs)
        Common.QuerySessionStatus(Request.Url.AbsolutePath)
        ' A ForUserID in the query string is moved into Session, and the browser is sent to
        ' edit.aspx with no query string. Response.Redirect with one argument ends the response,
        ' so Render is not reached on this request.
        If Request.QueryString("ForUserID") IsNot Nothing Then
            Session("ForUserID") = Request.QueryString("ForUserID")
            Response.Redirect("edit.aspx")
        End If
    End Sub

    Protected Overrides Sub Render(writer As HtmlTextWriter)
        writer.Write("<!DOCTYPE html><html><head><title>User Accounts</title></head><body><h1>User Accounts</h1><ul>")
        For Each account As DataRow In Database.Query("SELECT UserID, FirstName, Surname FROM Users ORDER BY UserID").Rows
            ' The UserID is URL-encoded inside the href and HTML-encoded as link text, and the
            ' names are HTML-encoded. Each link comes back to this page, where OnLoad stores the
            ' ID and redirects.
            writer.Write("<li><a href=""default.aspx?ForUserID={0}"">{1}</a> {2}</li>", HttpUtility.UrlEncode(account("UserID").ToString()),
                         HttpUtility.HtmlEncode(account("UserID")), HttpUtility.HtmlEncode(account("FirstName") & " " & account("Surname")))
        Next
        writer.Write("</ul></body></html>")
    End Sub
End Class
