Namespace Passwordstate

    ''' <summary>
    ''' Opens the application's database, named by the "Database" connection string in web.config
    ''' (environment variables in it are expanded), and runs SQL with its values as parameters
    ''' @p0, @p1, ... in the order given.
    ''' </summary>
    Friend Module Database

        Private Function NewCommand(ByVal sql As String, ByVal values() As Object) As SqliteCommand
            Dim ConnectionString As String = Environment.ExpandEnvironmentVariables(WebConfigurationManager.ConnectionStrings("Database").ConnectionString)
            Dim cmd As New SqliteCommand(sql, New SqliteConnection(ConnectionString))
            For i As Integer = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, values(i))
            Next
            cmd.Connection.Open()
            Return cmd
        End Function

        Public Function Query(ByVal sql As String, ByVal ParamArray values() As Object) As DataTable
            Dim dt As New DataTable
            Using cmd As SqliteCommand = NewCommand(sql, values), conn As SqliteConnection = cmd.Connection
                dt.Load(cmd.ExecuteReader())
            End Using
            Return dt
        End Function

        Public Sub Execute(ByVal sql As String, ByVal ParamArray values() As Object)
            Using cmd As SqliteCommand = NewCommand(sql, values), conn As SqliteConnection = cmd.Connection
                cmd.ExecuteNonQuery()
            End Using
        End Sub

    End Module

End Namespace
