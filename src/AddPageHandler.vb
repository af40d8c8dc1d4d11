''' <summary>
''' Serves the page's path (mapped in web.config): each request gets a new page object from the
''' page's factory, with session state on.
''' </summary>
Public Class AddPageHandler
    Implements IHttpHandler, IRequiresSessionState

    Public ReadOnly Property IsReusable As Boolean Implements IHttpHandler.IsReusable
        Get
            Return False
        End Get
    End Property

    Public Sub ProcessRequest(ByVal context As HttpContext) Implements IHttpHandler.ProcessRequest
        CType(__ASP.FastObjectFactory_app_web_add_aspx_3a995fc7.Create_ASP_admin_useraccountpolicies_add_aspx(), IHttpHandler).ProcessRequest(context)
    End Sub

End Class
