''' <summary>
''' The program started as the README says (start.sh) on a free loopback port with a fresh
''' database, which holds a security administrator "admin", a user "plain" without the role and
''' two password list templates.
''' </summary>
Public Class AppServer
    Implements IDisposable

    ''' <summary>
    ''' Set once in the constructor from the port picked there; every Browser resolves its request
    ''' paths against it.
    ''' </summary>
    Public ReadOnly BaseUrl As String
    ''' <summary>
    ''' A new file name per AppServer, built from a GUID, so each fixture gets its own database;
    ''' Query opens this file directly and Dispose deletes it.
    ''' </summary>
    Public ReadOnly DbPath As String = Path.Combine(Path.GetTempPath(), "apptests-" & Guid.NewGuid().ToString("N") & ".db")
    ''' <summary>
    ''' Climbs three directories from the folder holding the test assembly; start.sh and the src
    ''' folder read by the tests are looked up under it.
    ''' </summary>
    Public Shared ReadOnly Root As String = Path.GetFullPath(Path.Combine(Path.GetDirectoryName(GetType(AppServer).Assembly.Location), "..", "..", ".."))
    Private ReadOnly Server As Process

    Public Sub New()
        ' Binding to port 0 lets the system pick a free loopback port; the listener is stopped at
        ' once so the program can bind that port itself.
        Dim listener As New Sockets.TcpListener(IPAddress.Loopback, 0)
        listener.Start()
        Dim port = CType(listener.LocalEndpoint, IPEndPoint).Port
        listener.Stop()
        BaseUrl = "http://127.0.0.1:" & port
        ' Redirecting output needs UseShellExecute off, and that setting is also what lets the
        ' EnvironmentVariables below reach the child process.
        Dim start As New ProcessStartInfo("bash", Path.Combine(Root, "start.sh")) With {.UseShellExecute = False, .RedirectStandardOutput = True}
        ' start.sh receives the port and the database path through the PORT and DB variables.
        start.EnvironmentVariables("PORT") = port.ToString()
        start.EnvironmentVariables("DB") = DbPath
        Server = Process.Start(start)
        ' Polls the sign-in page every half second until it answers 200. A refused connection
        ' comes out of .Result as an AggregateException and is swallowed. After 90 seconds, or
        ' once the process has exited, a TimeoutException ends the wait.
        Dim deadline = DateTime.Now.AddSeconds(90)
        Do
            Try
                ' A fresh Browser per attempt, so no cookie from an earlier try is carried along.
                If New Browser(Me).Get("/signin.aspx").StatusCode = HttpStatusCode.OK Then Exit Do
            Catch ex As AggregateException
            End Try
            If DateTime.Now > deadline Or Server.HasExited Then Throw New TimeoutException("The program did not answer on " & BaseUrl)
            Threading.Thread.Sleep(500)
        Loop
        ' Seeding runs only after the program answers, and these inserts assume the
        ' SecurityAdminRoles and PasswordListTemplates tables exist by then; 'plain' gets only a
        ' different role, for the redirect test in PageTests.
        Query("INSERT INTO SecurityAdminRoles (UserID, Role) VALUES ('admin', 'PS User Account Policies'), ('plain', 'PS Other Role');
                 INSERT INTO PasswordListTemplates (PasswordList, Description, ImageFileName) VALUES ('Windows Servers', 'Servers template', ''), ('Network Devices', 'Switches', 'switch.png')")
    End Sub

    ''' <summary>Runs SQL on the program's database, with its values as parameters @p0, @p1, ...</summary>
    Public Function Query(ByVal sql As String, ByVal ParamArray values() As Object) As DataTable
        Dim table As New DataTable
        ' A new connection per call, closed by the Using block. table.Load reads every row, so a
        ' statement such as INSERT gives back an empty table.
        Using connection As New SqliteConnection("Data Source=" & DbPath), command As New SqliteCommand(sql, connection)
            For i = 0 To values.Length - 1
                ' Binds the values in order to @p0, @p1 and so on: Query("... WHERE PolicyName =
                ' @p0", name) binds name to @p0.
                command.Parameters.AddWithValue("@p" & i, values(i))
            Next
            connection.Open()
            table.Load(command.ExecuteReader())
        End Using
        Return table
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Sends SIGTERM through the kill command to the process started for start.sh, then waits
        ' up to ten seconds for it to end before the database file is removed.
        Process.Start("kill", "-TERM " & Server.Id).WaitForExit()
        Server.WaitForExit(10000)
        ' File.Delete does not throw when the file is already gone.
        File.Delete(DbPath)
    End Sub

End Class

''' <summary>
''' xUnit builds one AppServer for all test classes marked Collection("App") and disposes it after
''' the last of them; tests in one collection do not run in parallel.
''' </summary>
<CollectionDefinition("App")>
Public Class AppCollection
    Implements ICollectionFixture(Of AppServer)
End Class

''' <summary>A cookie-keeping client that posts the page's form back as a browser does.</summary>
Public Class Browser

    ''' <summary>
    ''' Every sign-in return and every PostBack targets this page.
    ''' </summary>
    Public Const PagePath As String = "/admin/useraccountpolicies/add.aspx"
    ''' <summary>
    ''' Redirects are not followed, so tests can read Location headers; the CookieContainer carries
    ''' the sign-in cookie across the calls of this Browser.
    ''' </summary>
    Private ReadOnly Client As HttpClient
    ''' <summary>
    ''' Body of the last response, replaced by every Get and Post; FormFields, Tag and Options all
    ''' read it.
    ''' </summary>
    Public Html As String

    Public Sub New(ByVal server As AppServer)
        Client = New HttpClient(New HttpClientHandler With {.AllowAutoRedirect = False, .CookieContainer = New CookieContainer}) With {.BaseAddress = New Uri(server.BaseUrl)}
    End Sub

    Public Function [Get](ByVal path As String) As HttpResponseMessage
        ' .Result blocks until the response arrives, and a connection failure surfaces as an
        ' AggregateException.
        Return Read(Client.GetAsync(path).Result)
    End Function

    Public Function Post(ByVal path As String, ByVal fields As Dictionary(Of String, String)) As HttpResponseMessage
        Return Read(Client.PostAsync(path, New FormUrlEncodedContent(fields)).Result)
    End Function

    Private Function Read(ByVal response As HttpResponseMessage) As HttpResponseMessage
        Html = response.Content.ReadAsStringAsync().Result
        Return response
    End Function

    ''' <summary>Signs in through the sign-in stand-in and opens the page.</summary>
    Public Function SignInAndOpen(ByVal userID As String, Optional ByVal formsBased As Boolean = False, Optional ByVal anonymousAD As Boolean = False) As HttpResponseMessage
        ' Flags are sent only when set, as a browser leaves unchecked boxes out. The sign-in
        ' redirect is not followed, so the page is fetched with a second GET.
        Dim fields As New Dictionary(Of String, String) From {{"UserID", userID}}
        If formsBased Then fields("FormsBasedAuthentication") = "True"
        If anonymousAD Then fields("ADAnonymousEnabled") = "True"
        Post("/signin.aspx?ReturnUrl=" & Uri.EscapeDataString(PagePath), fields)
        Return [Get](PagePath)
    End Function

    ''' <summary>What the browser posts of the page's form as it stands: hidden and text inputs, checked boxes, chosen options.</summary>
    Public Function FormFields() As Dictionary(Of String, String)
        Dim fields As New Dictionary(Of String, String)
        ' Each input needs a name. Submit buttons are left out because only the clicked one posts,
        ' and unchecked boxes post nothing. Checked boxes post on, and other inputs post their
        ' value or an empty string.
        For Each input As Match In Regex.Matches(Html, "<input [^>]*>")
            Dim name = Attribute(input.Value, "name"), type = Attribute(input.Value, "type")
            If name Is Nothing OrElse type = "submit" OrElse (type = "checkbox" AndAlso Attribute(input.Value, "checked") Is Nothing) Then Continue For
            fields(name) = If(type = "checkbox", "on", If(Attribute(input.Value, "value"), ""))
        Next
        ' The selected option is found by a value attribute followed directly by
        ' selected="selected", the order RadComboBox writes them in; a list without such an option
        ' posts an empty string.
        For Each list As Match In Regex.Matches(Html, "<select [^>]*name=""([^""]+)""[^>]*>(.*?)</select>", RegexOptions.Singleline)
            fields(list.Groups(1).Value) = HttpUtility.HtmlDecode(Regex.Match(list.Groups(2).Value, "<option value=""([^""]*)"" selected=""selected""").Groups(1).Value)
        Next
        Return fields
    End Function

    ''' <summary>Posts the form back as the control named by target does, with the given fields changed.</summary>
    Public Function PostBack(ByVal target As String, Optional ByVal changes As Dictionary(Of String, String) = Nothing, Optional ByVal argument As String = "") As HttpResponseMessage
        ' Starts from what the page now holds, so values from earlier postbacks carry over. A
        ' change whose value is Nothing drops that field, as unchecking Enabled does in PageTests.
        ' __EVENTTARGET and __EVENTARGUMENT imitate what __doPostBack fills in.
        Dim fields = FormFields()
        For Each change In If(changes, New Dictionary(Of String, String))
            If change.Value Is Nothing Then fields.Remove(change.Key) Else fields(change.Key) = change.Value
        Next
        fields("__EVENTTARGET") = target
        fields("__EVENTARGUMENT") = argument
        Return Post(PagePath, fields)
    End Function

    ''' <summary>The opening tag of the element with this id, and the options of a list.</summary>
    Public Function Tag(ByVal id As String) As String
        ' The id goes into the pattern unescaped and the first match wins; the tag must have a
        ' space after its name.
        Return Regex.Match(Html, "<\w+ [^>]*id=""" & id & """[^>]*>").Value
    End Function

    Public Function Options(ByVal listID As String) As MatchCollection
        ' In each match, group 1 is the option's attribute text and group 2 its trimmed, still
        ' HTML-encoded text.
        Dim list = Regex.Match(Html, "<select [^>]*id=""" & listID & """[^>]*>(.*?)</select>", RegexOptions.Singleline).Groups(1).Value
        Return Regex.Matches(list, "<option ([^>]*)>\s*(.*?)\s*</option>", RegexOptions.Singleline)
    End Function

    Public Shared Function Attribute(ByVal tag As String, ByVal name As String) As String
        ' The name must follow whitespace, so asking for title does not match inside subtitle. A
        ' missing attribute gives Nothing, and a present one gives its decoded value.
        Dim found = Regex.Match(tag, "\s" & name & "=""([^""]*)""")
        Return If(found.Success, HttpUtility.HtmlDecode(found.Groups(1).Value), Nothing)
    End Function

End Class
