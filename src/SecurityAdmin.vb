Imports System.Web

Namespace Passwordstate

    Public Class SecurityAdmin

        ''' <summary>Whether the signed-in account holds the role.</summary>
        Public Shared Function QueryIfSecurityAdminRole(role As String) As Boolean
            ' The account comes from Session("UserID"), so this needs a request with session
            ' state. With no such value the parameter is NULL, UserID = NULL matches no row, and
            ' the result is False.
            Return Database.Query("SELECT 1 FROM SecurityAdministrators WHERE UserID = @p0 AND Role = @p1", HttpContext.Current.Session("UserID"), role).Rows.Count > 0
        End Function

        Public Shared Function QueryIfSecurityAdmin(userID As String) As Boolean
            ' True when the account has at least one row here, whatever its role.
            Return Database.Query("SELECT 1 FROM SecurityAdministrators WHERE UserID = @p0", userID).Rows.Count > 0
        End Function
    End Class

End Namespace
