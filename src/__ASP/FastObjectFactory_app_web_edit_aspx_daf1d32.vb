' Creates a new ASP.admin_users_edit_aspx page object on each call to one shared method.
Namespace __ASP
    Friend Class FastObjectFactory_app_web_edit_aspx_daf1d32

        ''' <summary>
        ''' The private constructor stops outside code from instantiating this factory.
        ''' </summary>
        Private Sub New()
        End Sub

        Public Shared Function Create_ASP_admin_users_edit_aspx() As Object
            Return New Global.ASP.admin_users_edit_aspx()
        End Function
    End Class
End Namespace
