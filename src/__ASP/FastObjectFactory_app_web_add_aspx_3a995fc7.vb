Option Strict On
Option Explicit On


Namespace __ASP
    Friend Class FastObjectFactory_app_web_add_aspx_3a995fc7

        Private Sub New()
        End Sub

        ''' <summary>
        ''' Creates an instance of the ASP.admin_useraccountpolicies_add_aspx class.
        ''' </summary>
        Public Shared Function Create_ASP_admin_useraccountpolicies_add_aspx() As Object
            Return New ASP.admin_useraccountpolicies_add_aspx()
        End Function

    End Class
End Namespace
