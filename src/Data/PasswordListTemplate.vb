Namespace Passwordstate

    Public Class PasswordListTemplate

        ''' <summary>Every password list template; Records(0) gets the number of rows.</summary>
        Public Shared Function QueryAllPasswordListTemplates(ByVal Records() As String) As DataTable
            Dim dt As DataTable = Database.Query("SELECT PasswordListTemplateID, PasswordList, Description, ImageFileName FROM PasswordListTemplates")
            Records(0) = dt.Rows.Count.ToString
            Return dt
        End Function

    End Class

End Namespace
