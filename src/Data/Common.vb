Namespace Passwordstate

    Public Class Common

        ''' <summary>
        ''' Sends the browser to the sign-in page, to come back to ReturnPath, where the session
        ''' holds no signed-in user.
        ''' </summary>
        Public Shared Sub QuerySessionStatus(ByVal ReturnPath As String)
            If HttpContext.Current.Session("UserID") Is Nothing Then
                HttpContext.Current.Response.Redirect("/signin.aspx?ReturnUrl=" & HttpUtility.UrlEncode(ReturnPath), True)
            End If
        End Sub

        ''' <summary>
        ''' The style markup for the page's colour classes, from the site's colour settings.
        ''' </summary>
        Public Shared Function ReturnCSSStyling() As String
            Dim dt As DataTable = Database.Query("SELECT BaseColor, BackgroundColor FROM ColourSettings")
            If dt.Rows.Count = 0 Then Return ""
            Dim BaseColor As String = dt.Rows(0)("BaseColor").ToString
            Dim BackgroundColor As String = dt.Rows(0)("BackgroundColor").ToString
            Return "<style type=""text/css"">" & Environment.NewLine &
                   "    body { background-color: " & BackgroundColor & "; }" & Environment.NewLine &
                   "    .BaseColor, .RadTabStrip .rtsSelected { background-color: " & BaseColor & "; color: #FFFFFF; }" & Environment.NewLine &
                   "    .title, .stLink, .stLink2 { color: " & BaseColor & "; }" & Environment.NewLine &
                   "</style>"
        End Function

    End Class

End Namespace
