Namespace Passwordstate

    Public Class Email

        ''' <summary>Queues one email from the named template in the email queue; nothing here sends it.</summary>
        Public Shared Sub QueueEmail(templateName As String, userID As String, emailAddress As String, firstName As String,
                                     field5 As String, field6 As String, field7 As String, field8 As String, field9 As String,
                                     details As String, field11 As String, field12 As String)
            ' Copies Subject from every EmailTemplates row with this TemplateName, so an unknown
            ' name queues nothing and raises no error. The body is built here from firstName and
            ' details alone, and the template supplies no body. Example: "Ann" and "Reset" give
            ' "Hi Ann,<br /><br />Reset". Arguments field5 to field12 are not used.
            Database.Execute("INSERT INTO EmailQueue (UserID, EmailAddress, Subject, Body) " &
                             "SELECT @p0, @p1, Subject, @p2 FROM EmailTemplates WHERE TemplateName = @p3",
                             userID, emailAddress, "Hi " & firstName & ",<br /><br />" & details, templateName)
        End Sub
    End Class

End Namespace
