''' <summary>Each job of the page, driven over HTTP against the running program.</summary>
<Collection("App")>
Public Class PageTests

    ''' <summary>
    ''' Shared by all tests of the collection, so every row a test saves stays for later tests; each
    ''' test therefore looks rows up by a policy name of its own.
    ''' </summary>
    Private ReadOnly Server As AppServer
    Private ReadOnly Browser As Browser

    ''' <summary>
    ''' xUnit makes a new PageTests for each test, so each test gets a new Browser without cookies.
    ''' </summary>
    Public Sub New(ByVal server As AppServer)
        Me.Server = server
        Browser = New Browser(server)
    End Sub

    Private Function PoliciesNamed(ByVal name As String) As DataTable
        Return Server.Query("SELECT * FROM UserAccountPolicies WHERE PolicyName = @p0", name)
    End Function

    <Fact>
    Public Sub OpenShowsTheStyledHeadAndFilledLists()
        Dim response = Browser.SignInAndOpen("admin")
        Assert.Equal(HttpStatusCode.OK, response.StatusCode)
        Assert.Contains(".BaseColor", Browser.Html)
        Assert.NotEmpty(Browser.Tag("form1"))
        ' ASP.NET writes the apostrophes in postback links as &#39;, so this counts the five tab
        ' links of RadTabStrip1.
        Assert.Equal(5, Regex.Matches(Browser.Html, "__doPostBack\(&#39;RadTabStrip1&#39;").Count)
        Dim locales = Browser.Options("LocaleComboBox")
        Assert.Equal("Ignore", locales(0).Groups(2).Value)
        Assert.Contains(locales.Cast(Of Match)(), Function(item) item.Groups(1).Value.StartsWith("value=""en-US"""))
        For Each list In {"DefaultPasswordListTemplate", "DefaultPasswordListTemplatePermissions", "DefaultPrivatePasswordListTemplate"}
            ' Pairs each option's text with its title. A missing title concatenates as an empty
            ' string, giving Ignore|. The seeded templates follow in insert order, with their
            ' descriptions as titles.
            Dim items = Browser.Options(list).Cast(Of Match)().Select(Function(item) item.Groups(2).Value & "|" & Browser.Attribute("<" & item.Groups(1).Value, "title")).ToList()
            Assert.Equal({"Ignore|", "Windows Servers|Servers template", "Network Devices|Switches"}, items)
        Next
        ' Each option's style carries its icon. The template seeded with an empty image name is
        ' expected to show images/bullet_key.png, and switch.png to be resolved under
        ' /images/LookupImages.
        Dim icons = Browser.Options("DefaultPasswordListTemplate").Cast(Of Match)().Select(Function(item) Browser.Attribute("<" & item.Groups(1).Value, "style")).ToList()
        Assert.Contains("images/bullet_key.png", icons(1))
        Assert.Contains("/images/LookupImages/switch.png", icons(2))
    End Sub

    <Fact>
    Public Sub HeadCarriesTheCodeBlockWithPolicyNameClientID()
        Browser.SignInAndOpen("admin")
        Dim script = File.ReadAllText(Path.Combine(AppServer.Root, "src", "ASP", "add.aspx.codeblock.txt"))
        Dim clientID = Browser.Attribute(Browser.Tag("PolicyName"), "id")
        Dim head = Regex.Match(Browser.Html, "<head.*</head>", RegexOptions.Singleline).Value
        ' Expects the head to hold the file's text with the rendered id of PolicyName inserted
        ' after its first 313 characters.
        Assert.Contains(script.Substring(0, 313) & clientID & script.Substring(313), head)
        Assert.Contains("function OpenDashboardLayout()", head)
    End Sub

    <Fact>
    Public Sub UserWithoutTheRoleIsSentToTheErrorPage()
        Dim response = Browser.SignInAndOpen("plain")
        ' Redirects are not followed, so the Location header is compared as sent; the error page
        ' is then fetched on its own.
        Assert.Equal("/error/nonsecurityadmin.aspx", response.Headers.Location.OriginalString)
        Assert.Equal(HttpStatusCode.OK, Browser.Get("/error/nonsecurityadmin.aspx").StatusCode)
        Assert.Contains("not a security administrator", Browser.Html)
    End Sub

    <Fact>
    Public Sub NoSessionIsSentToSignInAndBack()
        Dim response = Browser.Get(Browser.PagePath)
        ' HttpUtility.UrlEncode writes lowercase escapes such as %2f, so the program has to encode
        ' ReturnUrl the same way for this comparison to hold.
        Assert.Equal("/signin.aspx?ReturnUrl=" & HttpUtility.UrlEncode(Browser.PagePath), response.Headers.Location.OriginalString)
        response = Browser.Post(response.Headers.Location.OriginalString, New Dictionary(Of String, String) From {{"UserID", "admin"}})
        ' Signing in answers with a redirect back to ReturnUrl.
        Assert.Equal(Browser.PagePath, response.Headers.Location.OriginalString)
        Assert.Equal(HttpStatusCode.OK, Browser.Get(Browser.PagePath).StatusCode)
    End Sub

    <Fact>
    Public Sub FormsBasedAuthenticationRenamesAndHidesItems()
        Browser.SignInAndOpen("admin", formsBased:=True)
        Dim texts = Browser.Options("AuthenticationOption").Cast(Of Match)().Select(Function(item) item.Groups(2).Value).ToList()
        Assert.Contains("Only Forms Based Authentication", texts)
        Assert.Contains("Forms and RADIUS Authentication", texts)
        Assert.DoesNotContain("Passthrough AD Authentication", texts)
        ' None of the Manual AD items, Separate Password or SAML2 may remain.
        Assert.DoesNotContain(texts, Function(text) text.StartsWith("Manual AD") Or text = "Separate Password" Or text = "SAML2 Authentication")
        ' A postback from another list must leave the renamed and hidden items as they were.
        Browser.PostBack("PasswordVisibility", New Dictionary(Of String, String) From {{"PasswordVisibility", "True"}})
        Assert.Equal(texts, Browser.Options("AuthenticationOption").Cast(Of Match)().Select(Function(item) item.Groups(2).Value).ToList())
    End Sub

    <Fact>
    Public Sub AnonymousADDisablesThePlainItems()
        Browser.SignInAndOpen("admin", anonymousAD:=True)
        ' RadComboBox renders disabled="disabled" on an option that is disabled or a separator,
        ' and this attribute check finds it.
        Dim disabled = Browser.Options("AuthenticationOption").Cast(Of Match)().Where(Function(item) item.Groups(1).Value.Contains("disabled")).Select(Function(item) item.Groups(2).Value).ToList()
        Assert.Contains("Passthrough AD Authentication", disabled)
        Assert.Contains("RADIUS Authentication", disabled)
        Assert.DoesNotContain("Manual AD Authentication", disabled)
        ' SAML2 is left out altogether rather than disabled.
        Assert.DoesNotContain("SAML2 Authentication", Browser.Options("AuthenticationOption").Cast(Of Match)().Select(Function(item) item.Groups(2).Value))
    End Sub

    <Fact>
    Public Sub ChangingASettingHighlightsItAndIgnoreClearsIt()
        Browser.SignInAndOpen("admin")
        ' PolicyName is typed at the same time to check that text survives the postback.
        Browser.PostBack("PasswordVisibility", New Dictionary(Of String, String) From {{"PasswordVisibility", "True"}, {"PolicyName", "typed"}})
        Assert.Contains("color:#FF3333", Browser.Tag("PasswordVisibility"))
        Assert.Equal("True", Browser.FormFields()("PasswordVisibility"))
        Assert.Equal("typed", Browser.FormFields()("PolicyName"))
        Browser.PostBack("NavTreeNodeLimit", New Dictionary(Of String, String) From {{"NavTreeNodeLimit", "40"}})
        Assert.Contains("color:#FF3333", Browser.Tag("NavTreeNodeLimit"))
        ' An earlier highlight stays when another setting changes.
        Assert.Contains("color:#FF3333", Browser.Tag("PasswordVisibility"))
        ' Setting the list back to the empty value returns it to #333333.
        Browser.PostBack("PasswordVisibility", New Dictionary(Of String, String) From {{"PasswordVisibility", ""}})
        Assert.Contains("color:#333333", Browser.Tag("PasswordVisibility"))
        Browser.PostBack("HostsNavTreeNodeLimit", New Dictionary(Of String, String) From {{"HostsNavTreeNodeLimit", "12"}})
        Assert.Contains("color:#FF3333", Browser.Tag("HostsNavTreeNodeLimit"))
    End Sub

    <Fact>
    Public Sub TabsSwitchPageViewsAndKeepHiddenValues()
        Browser.SignInAndOpen("admin")
        ' At first, the first page view is shown and the third is hidden.
        Assert.DoesNotContain("display:none", Browser.Tag("RadPageView1"))
        Assert.Contains("display:none", Browser.Tag("RadPageView3"))
        ' Argument 2 picks the third tab (index 2), while a value is typed into NavTreeNodeLimit
        ' on another view.
        Browser.PostBack("RadTabStrip1", New Dictionary(Of String, String) From {{"NavTreeNodeLimit", "33"}}, "2")
        Assert.Contains("display:none", Browser.Tag("RadPageView1"))
        Assert.DoesNotContain("display:none", Browser.Tag("RadPageView3"))
        ' Finds the link whose postback argument is '2', encoded as &#39;2&#39;, and checks that
        ' it carries rtsSelected.
        Assert.Contains("rtsSelected", Regex.Match(Browser.Html, "<a [^>]*&#39;2&#39;\)"">").Value)
        Assert.Equal("33", Browser.FormFields()("NavTreeNodeLimit"))
    End Sub

    <Fact>
    Public Sub SaveStoresEveryValueAsEnteredThenGoesToDefault()
        Browser.SignInAndOpen("admin")
        Dim fields = Browser.FormFields()
        ' Enabled as Nothing removes the checked box from the post, which unchecks it;
        ' DockSettings reorders the four panels but stays in the valid format.
        Dim entered As New Dictionary(Of String, String) From {
            {"PolicyName", "Saved policy"}, {"PolicyDescription", "All values"}, {"Enabled", Nothing},
            {"BaseColor", "#12AB34"}, {"BackgroundColor", "#FFF"}, {"NavTreeNodeLimit", "50"}, {"HostsNavTreeNodeLimit", "25"},
            {"DockSettings", "Zone1:Recent Passwords:True;Zone2:Search Passwords:False;Zone3:Favorite Password Lists:True;Zone4:Favorite Passwords:False"}}
        ' For every list on the page, the last option that is not disabled is chosen, and its
        ' decoded value is entered.
        For Each list In Regex.Matches(Browser.Html, "<select [^>]*id=""(\w+)""").Cast(Of Match)().Select(Function(found) found.Groups(1).Value)
            entered(list) = HttpUtility.HtmlDecode(Regex.Match(Browser.Options(list).Cast(Of Match)().Last(Function(item) Not item.Groups(1).Value.Contains("disabled")).Groups(1).Value, "value=""([^""]*)""").Groups(1).Value)
        Next
        Dim response = Browser.PostBack("SaveButton", entered)
        ' Save answers with a redirect whose last path part is default.aspx.
        Assert.Equal("default.aspx", response.Headers.Location.OriginalString.Split("/"c).Last())
        Assert.Equal(HttpStatusCode.OK, Browser.Get("/admin/useraccountpolicies/default.aspx").StatusCode)
        Assert.Contains("add.aspx", Browser.Html)
        ' Single fails unless exactly one row has this name.
        Dim row = PoliciesNamed("Saved policy").Rows.Cast(Of DataRow).Single()
        ' These two fields are stored under other column names; every other field name is also its
        ' column name.
        Dim columns As New Dictionary(Of String, String) From {{"PolicyDescription", "Description"}, {"LocaleComboBox", "Locale"}}
        ' Enabled and BackgroundColor are checked separately below. The key is prefixed to both
        ' sides so that a mismatch names its field.
        For Each value In entered.Where(Function(field) Not {"Enabled", "BackgroundColor"}.Contains(field.Key))
            Assert.Equal(value.Key & "=" & value.Value, value.Key & "=" & row(If(columns.ContainsKey(value.Key), columns(value.Key), value.Key)).ToString())
        Next
        ' The entered #FFF is stored as an empty string.
        Assert.Equal("", row("BackgroundColor"))
        ' SQLite hands integers back as Int64, hence 0L for the unchecked box.
        Assert.Equal(0L, row("Enabled"))
        ' DefaultPasswordListTemplate stores a template id; the last option chosen above should
        ' map back to Network Devices, the second seeded template.
        Assert.Equal("Network Devices", Server.Query("SELECT PasswordList FROM PasswordListTemplates WHERE PasswordListTemplateID = @p0", row("DefaultPasswordListTemplate")).Rows(0)(0))
    End Sub

    <Fact>
    Public Sub SaveAllowsEmptyLayoutAndDropsColourWithoutHash()
        Browser.SignInAndOpen("admin")
        ' Only four fields are changed, so every other field posts as the page rendered it.
        Browser.PostBack("SaveButton", New Dictionary(Of String, String) From {{"PolicyName", "No layout"}, {"PolicyDescription", "d"}, {"BaseColor", "1234567"}, {"DockSettings", ""}})
        Dim row = PoliciesNamed("No layout").Rows(0)
        ' 1234567 has no leading #, so it is stored as an empty string, while the empty layout is
        ' accepted.
        Assert.Equal("", row("BaseColor"))
        Assert.Equal("", row("DockSettings"))
        ' Enabled was left as rendered and is stored as 1.
        Assert.Equal(1L, row("Enabled"))
    End Sub

    <Fact>
    Public Sub SaveWithInvalidLayoutAlertsAndStoresNothing()
        Browser.SignInAndOpen("admin")
        Dim response = Browser.PostBack("SaveButton", New Dictionary(Of String, String) From {{"PolicyName", "Bad layout"}, {"PolicyDescription", "d"}, {"DockSettings", "Zone1:Search Passwords:True"}})
        ' No redirect: the page comes back with an alert, and no row is written.
        Assert.Equal(HttpStatusCode.OK, response.StatusCode)
        Assert.Contains("alert(""It appears the Dashboard Layout Settings field is not in the expected format.", Browser.Html)
        Assert.Empty(PoliciesNamed("Bad layout").Rows)
    End Sub

    <Fact>
    Public Sub CancelGoesToDefaultAndStoresNothing()
        Browser.SignInAndOpen("admin")
        ' Fields filled in before Cancel must not be saved.
        Dim response = Browser.PostBack("CancelButton", New Dictionary(Of String, String) From {{"PolicyName", "Cancelled"}, {"PolicyDescription", "d"}})
        Assert.Equal("default.aspx", response.Headers.Location.OriginalString.Split("/"c).Last())
        Assert.Empty(PoliciesNamed("Cancelled").Rows)
    End Sub

End Class
