Imports System.Web

Namespace Passwordstate

    Public Class Authenticate

        ''' <summary>Puts the account's Google Authenticator key (bytes, or DBNull where none) and OTP secret into the session.</summary>
        Public Shared Sub QueryUsersPasswordsKeys(userID As String)
            Dim keys = Database.Query("SELECT GoogleTFSecretKey, OTPSecretKey FROM Users WHERE UserID = @p0", userID)
            If keys.Rows.Count = 0 Then Return
            HttpContext.Current.Session("GoogleTFSecretKey") = keys.Rows(0)("GoogleTFSecretKey")
            HttpContext.Current.Session("OTPSecretKey") = keys.Rows(0)("OTPSecretKey").ToString()
        End Sub

        ''' <summary>The user account policy that applies to the account; no rows where none does.</summary>
        Public Shared Function QueryUserAccountPolicySettings(userID As String) As DataTable
            Return Database.Query("SELECT * FROM UserAccountPolicies WHERE UserID = @p0", userID)
        End Function

        Public Shared Sub UpdateScramblePadPin(pin As String, userID As String)
            Database.Execute("UPDATE Users SET ScramblePadPin = @p0 WHERE UserID = @p1", pin, userID)
        End Sub

        Public Shared Sub UpdateSeparatePassword(password As String, userID As String, authenticationOption As String)
            Database.Execute("UPDATE Users SET SeparatePassword = @p0, AuthenticationOption = @p1 WHERE UserID = @p2", password, authenticationOption, userID)
        End Sub

        Public Shared Sub UpdateMobilePin(pin As String, userID As String)
            Database.Execute("UPDATE Users SET MobileAccessPin = @p0 WHERE UserID = @p1", pin, userID)
        End Sub
    End Class

End Namespace
