Namespace Passwordstate

    Public Class PasswordListTemplate

        Public Shared Function QueryAllPasswordListTemplates(parameters As String()) As DataTable
            ' parameters is not read, and every template is returned, ordered by PasswordList.
            Return Database.Query("SELECT PasswordListTemplateID, PasswordList, Description, ImageFileName FROM PasswordListTemplates ORDER BY PasswordList")
        End Function
    End Class

End Namespace
