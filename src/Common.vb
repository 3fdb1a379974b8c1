Imports System.Web

Namespace Passwordstate

    Public Class Common

        ''' <summary>
        ''' Sets a new session up as sign-in would: the signed-in account (named by the SignedInUserID setting, the
        ''' stand-in for directory sign-in), its culture, and the system-wide settings.
        ''' </summary>
        Public Shared Sub QuerySessionStatus(pagePath As String)
            Dim session = HttpContext.Current.Session
            If session("UserID") IsNot Nothing Then Return

            Dim userID As String = System.Configuration.ConfigurationManager.AppSettings("SignedInUserID")
            session("UserID") = userID
            Dim account = Database.Query("SELECT CultureInfo FROM Users WHERE UserID = @p0", userID)
            session("UserCultureInfo") = If(account.Rows.Count = 0, "", account.Rows(0)("CultureInfo").ToString())

            Dim settings = Database.Query("SELECT * FROM SystemSettings").Rows(0)
            For Each name In {"FormsBasedAuthentication", "ADAnonymousEnabled", "MailServer", "PassiveNode", "CultureInfo", "ScramblePadMinPinLength",
                              "MobileAccessPinCodeLength", "MobileAuthenticationOption", "MobileAccessEnabled", "SiteURL"}
                session(name) = settings(name).ToString()
            Next

            Dim template = Database.Query("SELECT Enabled FROM EmailTemplates WHERE TemplateName = @p0", "Authentication Credentials")
            session("Authentication Credentials") = template.Rows.Count > 0 AndAlso template.Rows(0)("Enabled").ToString() = "True"
        End Sub

        ''' <summary>The head's style for the signed-in account's colour theme: its own colours where it chose them, else the system-wide ones.</summary>
        Public Shared Function ReturnCSSStyling() As String
            Dim colours = Database.Query("SELECT CASE WHEN u.BaseColor <> '' THEN u.BaseColor ELSE s.BaseColor END AS BaseColor, " &
                                         "CASE WHEN u.BackgroundColor <> '' THEN u.BackgroundColor ELSE s.BackgroundColor END AS BackgroundColor " &
                                         "FROM SystemSettings s LEFT JOIN Users u ON u.UserID = @p0", HttpContext.Current.Session("UserID")).Rows(0)
            Return String.Format("<style type=""text/css"">body {{ background-color: {1}; }} .BaseColor, .rtsSelected {{ background-color: {0}; }}</style>",
                                 colours("BaseColor"), colours("BackgroundColor"))
        End Function

        Public Shared Function IsHex(text As String) As Boolean
            Return System.Text.RegularExpressions.Regex.IsMatch(text, "^[0-9A-Fa-f]+$")
        End Function
    End Class

End Namespace
