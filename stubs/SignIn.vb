''' <summary>
''' Stand-in for the application's sign-in, which is not part of this code: a form that says who
''' the user is (User ID) and how the site authenticates, puts those three values into the session
''' and returns to the page it was sent from. Whether the user may open a page stays the database's
''' role check.
''' </summary>
Public Class SignIn
    Implements IHttpHandler, IRequiresSessionState

    Public ReadOnly Property IsReusable As Boolean Implements IHttpHandler.IsReusable
        Get
            Return True
        End Get
    End Property

    Public Sub ProcessRequest(ByVal context As HttpContext) Implements IHttpHandler.ProcessRequest
        If context.Request.HttpMethod = "POST" Then
            context.Session("UserID") = context.Request.Form("UserID")
            context.Session("FormsBasedAuthentication") = context.Request.Form("FormsBasedAuthentication") = "True"
            context.Session("ADAnonymousEnabled") = context.Request.Form("ADAnonymousEnabled") = "True"
            context.Response.Redirect(If(context.Request.QueryString("ReturnUrl"), "/"), False)
            Return
        End If
        context.Response.ContentType = "text/html"
        context.Response.Write("<!DOCTYPE html>" & vbCrLf & "<html><head><title>Sign in</title></head><body>" & vbCrLf &
            "<form method=""post"">" & vbCrLf &
            "<p><label>User ID <input name=""UserID"" required=""required"" /></label></p>" & vbCrLf &
            "<p><label><input type=""checkbox"" name=""FormsBasedAuthentication"" value=""True"" /> The site uses forms-based authentication</label></p>" & vbCrLf &
            "<p><label><input type=""checkbox"" name=""ADAnonymousEnabled"" value=""True"" /> The site uses anonymous AD authentication</label></p>" & vbCrLf &
            "<p><input type=""submit"" value=""Sign in"" /></p>" & vbCrLf &
            "</form></body></html>")
    End Sub

End Class
