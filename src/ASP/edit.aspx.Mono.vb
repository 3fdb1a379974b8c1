Namespace ASP
Partial Public Class admin_users_edit_aspx

    ' Mono's System.Web has no Control.ValidateRequestMode (.NET 4.5): the page's setting is held here, and web.config
    ' turns request validation off as the page asks.
    Private Shadows Property ValidateRequestMode As Global.System.Web.UI.ValidateRequestMode

End Class
End Namespace
