Imports Telerik.Web.UI
Imports System.Data
Imports System
Imports System.Data.SqlClient
Imports System.Web
Imports Passwordstate

Partial Class admin_useraccountpolicies_add
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Runs on every request but does all its work on the first load only. It checks the session
    ''' and the security-admin role, fills the locale and template combos, and then adjusts the
    ''' authentication choices from two session flags. Postbacks skip all of this, so the combo
    ''' items and the text, visibility and enabled changes made here must come back from view state.
    ''' </summary>
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        If Page.IsPostBack = False Then

            Common.QuerySessionStatus(Me.Page.Request.Url.AbsolutePath)

            litHead.Text = Environment.NewLine & Common.ReturnCSSStyling()

            ' If the role check fails, the redirect is called with endResponse True, which ends
            ' the request here. For a user without the role, none of the combos below are ever
            ' filled.
            If SecurityAdmin.QueryIfSecurityAdminRole("PS User Account Policies") = False Then
                Response.Redirect("/error/nonsecurityadmin.aspx", True)
            End If
            ' Both fill methods insert items into combos that are already on the page. They must
            ' run before the form is shown, because the save handler reads the SelectedValue of
            ' all these combos.
            PopulateLocaleCombobox()
            Populate_PasswordListTemplates_Combo()

            ' When the session flag is True, the passthrough-style choices are relabelled as
            ' forms-based ones and the manual AD, separate password and SAML2 choices are hidden.
            ' Only the text and visibility change; each item keeps its Value, so the value saved
            ' for a policy is the same under either label.
            If HttpContext.Current.Session("FormsBasedAuthentication") = True Then
                ' FindItemByText matches the item's current display text exactly. Each string here
                ' must match the text in the page markup, and once an item is relabelled it can
                ' only be found again by its new text.
                AuthenticationOption.Items.FindItemByText("Passthrough AD Authentication").Text = "Only Forms Based Authentication"
                AuthenticationOption.Items.FindItemByText("Google Authenticator").Text = "Forms and Google Authenticator"
                AuthenticationOption.Items.FindItemByText("RSA SecurID Authentication").Text = "Forms and RSA SecurID Authentication"
                AuthenticationOption.Items.FindItemByText("ScramblePad Authentication").Text = "Forms and ScramblePad Authentication"
                AuthenticationOption.Items.FindItemByText("Email Temporary Pin Code").Text = "Forms and Email Temporary Pin Code"
                AuthenticationOption.Items.FindItemByText("AuthAnvil Authentication").Text = "Forms and AuthAnvil Authentication"
                AuthenticationOption.Items.FindItemByText("Duo Push Authentication").Text = "Forms and Duo Push Authentication"
                AuthenticationOption.Items.FindItemByText("SafeNet Authentication").Text = "Forms and SafeNet Authentication"
                AuthenticationOption.Items.FindItemByText("One-Time Password").Text = "Forms and One-Time Password"
                AuthenticationOption.Items.FindItemByText("RADIUS Authentication").Text = "Forms and RADIUS Authentication"
                ' Hiding keeps the item in the collection with its value, but it no longer appears
                ' in the drop-down list.
                AuthenticationOption.Items.FindItemByText("Manual AD Authentication").Visible = False
                AuthenticationOption.Items.FindItemByText("Manual AD and Google Authenticator").Visible = False
                AuthenticationOption.Items.FindItemByText("Manual AD and RSA SecurID Authentication").Visible = False
                AuthenticationOption.Items.FindItemByText("Manual AD and ScramblePad Authentication").Visible = False
                AuthenticationOption.Items.FindItemByText("Manual AD and Email Temporary Pin Code").Visible = False
                AuthenticationOption.Items.FindItemByText("Manual AD and AuthAnvil Authentication").Visible = False
                AuthenticationOption.Items.FindItemByText("Manual AD and Duo Push Authentication").Visible = False
                AuthenticationOption.Items.FindItemByText("Manual AD and SafeNet Authentication").Visible = False
                AuthenticationOption.Items.FindItemByText("Manual AD and One-Time Password").Visible = False
                AuthenticationOption.Items.FindItemByText("Manual AD and RADIUS Authentication").Visible = False
                AuthenticationOption.Items.FindItemByText("Separate Password").Visible = False
                AuthenticationOption.Items.FindItemByText("SAML2 Authentication").Visible = False
            End If

            ' When anonymous AD binding is on in the session, the passthrough-based choices are
            ' disabled and the manual AD choices are enabled. An admin can still pick the
            ' system-wide option, or a manual AD option.
            If Session("ADAnonymousEnabled") = True Then

                ' The system-wide option is set to Enabled explicitly, so it stays selectable
                ' whatever the markup says.
                AuthenticationOption.Items.FindItemByText("Use the System Wide Authentication Settings").Enabled = True
                AuthenticationOption.Items.FindItemByText("Passthrough AD Authentication").Enabled = False
                AuthenticationOption.Items.FindItemByText("Google Authenticator").Enabled = False
                AuthenticationOption.Items.FindItemByText("RSA SecurID Authentication").Enabled = False
                AuthenticationOption.Items.FindItemByText("ScramblePad Authentication").Enabled = False
                AuthenticationOption.Items.FindItemByText("Email Temporary Pin Code").Enabled = False
                AuthenticationOption.Items.FindItemByText("AuthAnvil Authentication").Enabled = False
                AuthenticationOption.Items.FindItemByText("Duo Push Authentication").Enabled = False
                AuthenticationOption.Items.FindItemByText("SafeNet Authentication").Enabled = False
                AuthenticationOption.Items.FindItemByText("One-Time Password").Enabled = False
                AuthenticationOption.Items.FindItemByText("RADIUS Authentication").Enabled = False
                AuthenticationOption.Items.FindItemByText("Manual AD Authentication").Enabled = True
                AuthenticationOption.Items.FindItemByText("Manual AD and Google Authenticator").Enabled = True
                AuthenticationOption.Items.FindItemByText("Manual AD and RSA SecurID Authentication").Enabled = True
                AuthenticationOption.Items.FindItemByText("Manual AD and ScramblePad Authentication").Enabled = True
                AuthenticationOption.Items.FindItemByText("Manual AD and Email Temporary Pin Code").Visible = True
                AuthenticationOption.Items.FindItemByText("Manual AD and AuthAnvil Authentication").Enabled = True
                AuthenticationOption.Items.FindItemByText("Manual AD and Duo Push Authentication").Visible = True
                AuthenticationOption.Items.FindItemByText("Manual AD and SafeNet Authentication").Enabled = True
                AuthenticationOption.Items.FindItemByText("Manual AD and One-Time Password").Enabled = True
                AuthenticationOption.Items.FindItemByText("Manual AD and RADIUS Authentication").Enabled = True
                ' SAML2 is hidden in this branch as well as in the forms-based branch, so it stays
                ' hidden whenever either flag is True.
                AuthenticationOption.Items.FindItemByText("SAML2 Authentication").Visible = False

            End If

        End If

    End Sub

    ''' <summary>
    ''' Loads every password list template once and builds three separate but identical items from
    ''' each row, one for each of the three default-template combos. Because each combo gets its own
    ''' item instances, changing an item in one combo leaves the other two untouched.
    ''' </summary>
    Public Sub Populate_PasswordListTemplates_Combo()

        Dim DefaultPasswordListTemplateItem As Telerik.Web.UI.RadComboBoxItem
        Dim DefaultPasswordListTemplatePermissionsItem As Telerik.Web.UI.RadComboBoxItem
        Dim DefaultPrivatePasswordListTemplateItem As Telerik.Web.UI.RadComboBoxItem

        Dim Records() As String = {""}
        ' Each returned row must carry the PasswordList, PasswordListTemplateID, Description and
        ' ImageFileName columns, because all four are read below.
        Dim dt As DataTable = PasswordListTemplate.QueryAllPasswordListTemplates(Records)
        ' The counter starts at 1, so the new items go in after whatever item already sits at
        ' index 0 of each combo. That item stays first among the inserted ones, and each combo
        ' must already hold at least that one item before this runs.
        Dim ctr As Integer = 1

        For Each row As DataRow In dt.Rows
            DefaultPasswordListTemplateItem = New RadComboBoxItem
            DefaultPasswordListTemplateItem.Text = row("PasswordList")
            DefaultPasswordListTemplateItem.Value = row("PasswordListTemplateID")
            DefaultPasswordListTemplateItem.ToolTip = row("Description")

            DefaultPasswordListTemplatePermissionsItem = New RadComboBoxItem
            DefaultPasswordListTemplatePermissionsItem.Text = row("PasswordList")
            DefaultPasswordListTemplatePermissionsItem.Value = row("PasswordListTemplateID")
            DefaultPasswordListTemplatePermissionsItem.ToolTip = row("Description")

            DefaultPrivatePasswordListTemplateItem = New RadComboBoxItem
            DefaultPrivatePasswordListTemplateItem.Text = row("PasswordList")
            DefaultPrivatePasswordListTemplateItem.Value = row("PasswordListTemplateID")
            DefaultPrivatePasswordListTemplateItem.ToolTip = row("Description")

            ' A DBNull value also gives an empty string through ToString, so a row with no image
            ' and a row with an empty image name both get the default bullet icon.
            If row("ImageFileName").ToString = "" Then
                ' The default icon uses an app-relative path with a leading tilde, while custom
                ' icons below use a site-root path under LookupImages.
                DefaultPasswordListTemplateItem.ImageUrl = "~/images/bullet_key.png"
                DefaultPasswordListTemplatePermissionsItem.ImageUrl = "~/images/bullet_key.png"
                DefaultPrivatePasswordListTemplateItem.ImageUrl = "~/images/bullet_key.png"
            Else
                ' The file name is appended as stored. For example, a value of "server.png" gives
                ' the URL "/images/LookupImages/server.png".
                DefaultPasswordListTemplateItem.ImageUrl = "/images/LookupImages/" & row("ImageFileName").ToString
                DefaultPasswordListTemplatePermissionsItem.ImageUrl = "/images/LookupImages/" & row("ImageFileName").ToString
                DefaultPrivatePasswordListTemplateItem.ImageUrl = "/images/LookupImages/" & row("ImageFileName").ToString
            End If

            ' All three combos are filled with the same counter, so item k of the query lands at
            ' index k in each of them.
            DefaultPasswordListTemplate.Items.Insert(ctr, DefaultPasswordListTemplateItem)
            DefaultPasswordListTemplatePermissions.Items.Insert(ctr, DefaultPasswordListTemplatePermissionsItem)
            DefaultPrivatePasswordListTemplate.Items.Insert(ctr, DefaultPrivatePasswordListTemplateItem)

            ctr = ctr + 1
        Next row

        ' Each combo is data bound and then sorted, so the order the user sees comes from
        ' SortItems and not from the order the query returned.
        DefaultPasswordListTemplate.DataBind()
        DefaultPasswordListTemplate.SortItems()
        DefaultPasswordListTemplatePermissions.DataBind()
        DefaultPasswordListTemplatePermissions.SortItems()
        DefaultPrivatePasswordListTemplate.DataBind()
        DefaultPrivatePasswordListTemplate.SortItems()

    End Sub

    ''' <summary>
    ''' Fills the locale combo with the specific cultures and installed Win32 cultures, sorted by
    ''' text. An "Ignore" item with an empty value goes at the top. Only the selected culture name
    ''' reaches the saved policy.
    ''' </summary>
    Public Sub PopulateLocaleCombobox()

        Dim itemIgnore As Telerik.Web.UI.RadComboBoxItem
        Dim itemDisplay As Telerik.Web.UI.RadComboBoxItem
        Dim i As Integer = 0
        Dim ci As System.Globalization.CultureInfo()

        ' The two CultureTypes flags are combined with Or, so a culture that matches either type
        ' is returned.
        ci = System.Globalization.CultureInfo.GetCultures(System.Globalization.CultureTypes.SpecificCultures Or Globalization.CultureTypes.InstalledWin32Cultures)
        For Each c As Globalization.CultureInfo In ci
            itemDisplay = New RadComboBoxItem
            ' The label joins the display name and the short date pattern. For example, en-US
            ' gives "English (United States) - M/d/yyyy" with the value "en-US".
            itemDisplay.Text = c.DisplayName & " - " & c.DateTimeFormat.ShortDatePattern
            itemDisplay.Value = c.Name
            ' Inserting at the running index i always adds at the end, because i equals the item
            ' count on each pass.
            LocaleComboBox.Items.Insert(i, itemDisplay)
            i = i + 1
        Next

        ' The sort runs before "Ignore" is added, so "Ignore" is not sorted in with the cultures.
        LocaleComboBox.Items.Sort()

        itemIgnore = New RadComboBoxItem
        itemIgnore.Text = "Ignore"
        itemIgnore.Value = ""
        ' "Ignore" goes in last at index 0, so it is the first item and is selected by default
        ' unless something else is chosen. Its empty value is the same "nothing set" value the
        ' change handlers test for.
        LocaleComboBox.Items.Insert(0, itemIgnore)

    End Sub

    ''' <summary>
    ''' Normalises the two colour fields and validates the dashboard layout text. Only if the layout
    ''' is valid or empty does it create the policy from every field on the form and go back to the
    ''' list page; otherwise it shows an alert and keeps the form as typed.
    ''' </summary>
    Protected Sub SaveButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SaveButton.Click

        Dim PageOK As Boolean = True
        Dim FinalColor As String = ""
        Dim FinalBackgroundColor As String = ""

        ' A colour is kept only if it starts with "#" and is exactly seven characters long, such
        ' as "#1A2B3C". Anything else, including an empty box, is sent as an empty string. Only
        ' the prefix and the length are checked, so the six characters after "#" are passed on as
        ' typed.
        If Microsoft.VisualBasic.Left(BaseColor.Text, 1) = "#" And BaseColor.Text.Length = 7 Then
            FinalColor = BaseColor.Text
        End If
        If Microsoft.VisualBasic.Left(BackgroundColor.Text, 1) = "#" And BackgroundColor.Text.Length = 7 Then
            FinalBackgroundColor = BackgroundColor.Text
        End If

        ' An empty layout field skips validation and is accepted. A non-empty one must pass
        ' DockSettingsValid before anything is saved.
        If DockSettings.Text <> "" Then
            If DockSettingsValid(DockSettings.Text) = True Then
                PageOK = True
            Else
                PageOK = False
            End If
        Else
            PageOK = True
        End If

        ' Nothing is written unless the layout check passed. A failed check goes to the alert
        ' branch and adds no policy.
        If PageOK = True Then

            ' The session's stored layout value is cleared only on this save path, right before
            ' the policy is added.
            Session("UAP_DockSettings") = Nothing
            ' The order of the arguments must match the parameter order of AddUserAccountPolicy
            ' exactly, because each one is a bare string or Boolean. The node-limit boxes are
            ' passed as raw text, with no number check on this page, and the colours are passed as
            ' the normalised values from above.
            UserAccountPolicy.AddUserAccountPolicy(PolicyName.Text, PolicyDescription.Text, PasswordVisibility.SelectedValue, AutoGeneratePasswords.SelectedValue, EnableSearchStickiness.SelectedValue, ShowActionsToolbar.SelectedValue, LocaleComboBox.SelectedValue, AuthenticationOption.SelectedValue,
                                                    P_ShowHeader.SelectedValue, _
                                                    P_ShowFilters.SelectedValue, _
                                                    RA_ShowHeader.SelectedValue, _
                                                    RA_Visible.SelectedValue, _
                                                    PagerStyle.SelectedValue, _
                                                    Charts_Visible.SelectedValue, _
                                                    SortPasswordListGrids.SelectedValue, _
                                                    DockSettings.Text, _
                                                    Statistics_Visible.SelectedValue, _
                                                    StatisticsGraphType.SelectedValue, _
                                                    StatisticsGraphStacked.SelectedValue, _
                                                    StatisticsGraphTheme.SelectedValue, _
                                                    SortHomeFolderGrids.SelectedValue, _
                                                    MobileHomePage.SelectedValue, _
                                                    MobileMaxRecords.SelectedValue, _
                                                    Enabled.Checked, _
                                                    FinalColor, _
                                                    FinalBackgroundColor, _
                                                    PieChartTheme.SelectedValue, _
                                                    DefaultPasswordListTemplate.SelectedValue, _
                                                    DefaultPasswordListTemplatePermissions.SelectedValue, _
                                                    LinkToTemplate.SelectedValue, _
                                                    DefaultPrivatePasswordListTemplate.SelectedValue, _
                                                    LinkPrivateToTemplate.SelectedValue, _
                                                    CollapseTree.SelectedValue, _
                                                    HideNodes.SelectedValue, _
                                                    NavTreeNodeLimit.Text, _
                                                    PasswordsLoadOnDemand.SelectedValue, _
                                                    HostsNavTreeNodeLimit.Text, _
                                                    HostsLoadOnDemand.SelectedValue)
            ' The relative URL resolves against the folder this page is in, so the browser goes
            ' back to that folder's default.aspx.
            Response.Redirect("default.aspx")

        Else

            ' The alert is raised through the page's AJAX manager, and the request continues
            ' without a redirect. All the values the user entered stay on the form, so the layout
            ' text can be corrected and saved again.
            RadAjaxManager1.Alert("It appears the Dashboard Layout Settings field is not in the expected format. Please use the Popup Window Icon to arrange the Zones and Panels as required.")

        End If

    End Sub

    ''' <summary>
    ''' Leaves without saving anything and goes back to the same list page that a successful save
    ''' redirects to.
    ''' </summary>
    Protected Sub CancelButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CancelButton.Click

        Response.Redirect("default.aspx")

    End Sub

    ''' <summary>
    ''' Every change handler below follows the same rule. An empty value means the field is left
    ''' unset, and it gets the first fore colour. Any other value gets the second colour, so fields
    ''' given an explicit setting stand out from those left blank.
    ''' </summary>
    Protected Sub PasswordVisibility_SelectedIndexChanged(ByVal sender As Object, ByVal e As Telerik.Web.UI.RadComboBoxSelectedIndexChangedEventArgs) Handles PasswordVisibility.SelectedIndexChanged
        If PasswordVisibility.SelectedValue = "" Then
            PasswordVisibility.ForeColor = System.Drawing.Color.FromArgb(&H333333)
        Else
            PasswordVisibility.ForeColor = System.Drawing.Color.FromArgb(&HFF3333)
        End If
    End Sub

    Protected Sub AutoGeneratePasswords_SelectedIndexChanged(ByVal sender As Object, ByVal e As Telerik.Web.UI.RadComboBoxSelectedIndexChangedEventArgs) Handles AutoGeneratePasswords.SelectedIndexChanged
        If AutoGeneratePasswords.SelectedValue = "" Then
            AutoGeneratePasswords.ForeColor = System.Drawing.Color.FromArgb(&H333333)
        Else
            AutoGeneratePasswords.ForeColor = System.Drawing.Color.FromArgb(&HFF3333)
        End If
    End Sub

    Protected Sub EnableSearchStickiness_SelectedIndexChanged(ByVal sender As Object, ByVal e As Telerik.Web.UI.RadComboBoxSelectedIndexChangedEventArgs) Handles EnableSearchStickiness.SelectedIndexChanged
        If EnableSearchStickiness.SelectedValue = "" Then
            EnableSearchStickiness.ForeColor = System.Drawing.Color.FromArgb(&H333333)
        Else
            EnableSearchStickiness.ForeColor = System.Drawing.Color.FromArgb(&HFF3333)
        End If
    End Sub

    Protected Sub ShowActionsToolbar_SelectedIndexChanged(ByVal sender As Object, ByVal e As Telerik.Web.UI.RadComboBoxSelectedIndexChangedEventArgs) Handles ShowActionsToolbar.SelectedIndexChanged
        If ShowActionsToolbar.SelectedValue = "" Then
            ShowActionsToolbar.ForeColor = System.Drawing.Color.FromArgb(&H333333)
        Else
            ShowActionsToolbar.ForeColor = System.Drawing.Color.FromArgb(&HFF3333)
        End If
    End Sub

    ''' <summary>
    ''' Choosing the "Ignore" item gives an empty value, so the combo goes back to the unset colour.
    ''' </summary>
    Protected Sub LocaleComboBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As Telerik.Web.UI.RadComboBoxSelectedIndexChangedEventArgs) Handles LocaleComboBox.SelectedIndexChanged
        If LocaleComboBox.SelectedValue = "" Then
            LocaleComboBox.ForeColor = System.Drawing.Color.FromArgb(&H333333)
        Else
            LocaleComboBox.ForeColor = System.Drawing.Color.FromArgb(&HFF3333)
        End If
    End Sub

    ''' <summary>
    ''' The colour depends only on whether the selected value is empty. Whether the item was
    ''' relabelled or disabled in Page_Load has no effect here.
    ''' </summary>
    Protected Sub AuthenticationOption_SelectedIndexChanged(ByVal sender As Object, ByVal e As Telerik.Web.UI.RadComboBoxSelectedIndexChangedEventArgs) Handles AuthenticationOption.SelectedIndexChanged
        If AuthenticationOption.SelectedValue = "" Then
            AuthenticationOption.ForeColor = System.Drawing.Color.FromArgb(&H333333)
        Else
            AuthenticationOption.ForeColor = System.Drawing.Color.FromArgb(&HFF3333)
        End If
    End Sub

    Protected Sub P_ShowHeader_SelectedIndexChanged(ByVal sender As Object, ByVal e As Telerik.Web.UI.RadComboBoxSelectedIndexChangedEventArgs) Handles P_ShowHeader.SelectedIndexChanged
        If P_ShowHeader.SelectedValue = "" Then
            P_ShowHeader.ForeColor = System.Drawing.Color.FromArgb(&H333333)
        Else
            P_ShowHeader.ForeColor = System.Drawing.Color.FromArgb(&HFF3333)
        End If
    End Sub

    Protected Sub P_ShowFilters_SelectedIndexChanged(ByVal sender As Object, ByVal e As Telerik.Web.UI.RadComboBoxSelectedIndexChangedEventArgs) Handles P_ShowFilters.SelectedIndexChanged
        If P_ShowFilters.SelectedValue = "" Then
            P_ShowFilters.ForeColor = System.Drawing.Color.FromArgb(&H333333)
        Else
            P_ShowFilters.ForeColor = System.Drawing.Color.FromArgb(&HFF3333)
        End If
    End Sub

    Protected Sub RA_ShowHeader_SelectedIndexChanged(ByVal sender As Object, ByVal e As Telerik.Web.UI.RadComboBoxSelectedIndexChangedEventArgs) Handles RA_ShowHeader.SelectedIndexChanged
        If RA_ShowHeader.SelectedValue = "" Then
            RA_ShowHeader.ForeColor = System.Drawing.Color.FromArgb(&H333333)
        Else
            RA_ShowHeader.ForeColor = System.Drawing.Color.FromArgb(&HFF3333)
        End If
    End Sub

    Protected Sub RA_Visible_SelectedIndexChanged(ByVal sender As Object, ByVal e As Telerik.Web.UI.RadComboBoxSelectedIndexChangedEventArgs) Handles RA_Visible.SelectedIndexChanged
        If RA_Visible.SelectedValue = "" Then
            RA_Visible.ForeColor = System.Drawing.Color.FromArgb(&H333333)
        Else
            RA_Visible.ForeColor = System.Drawing.Color.FromArgb(&HFF3333)
        End If
    End Sub

    Protected Sub PagerStyle_SelectedIndexChanged(ByVal sender As Object, ByVal e As Telerik.Web.UI.RadComboBoxSelectedIndexChangedEventArgs) Handles PagerStyle.SelectedIndexChanged
        If PagerStyle.SelectedValue = "" Then
            PagerStyle.ForeColor = System.Drawing.Color.FromArgb(&H333333)
        Else
            PagerStyle.ForeColor = System.Drawing.Color.FromArgb(&HFF3333)
        End If
    End Sub

    Protected Sub Charts_Visible_SelectedIndexChanged(ByVal sender As Object, ByVal e As Telerik.Web.UI.RadComboBoxSelectedIndexChangedEventArgs) Handles Charts_Visible.SelectedIndexChanged
        If Charts_Visible.SelectedValue = "" Then
            Charts_Visible.ForeColor = System.Drawing.Color.FromArgb(&H333333)
        Else
            Charts_Visible.ForeColor = System.Drawing.Color.FromArgb(&HFF3333)
        End If
    End Sub

    Protected Sub SortPasswordListGrids_SelectedIndexChanged(ByVal sender As Object, ByVal e As Telerik.Web.UI.RadComboBoxSelectedIndexChangedEventArgs) Handles SortPasswordListGrids.SelectedIndexChanged
        If SortPasswordListGrids.SelectedValue = "" Then
            SortPasswordListGrids.ForeColor = System.Drawing.Color.FromArgb(&H333333)
        Else
            SortPasswordListGrids.ForeColor = System.Drawing.Color.FromArgb(&HFF3333)
        End If
    End Sub

    ''' <summary>
    ''' Text boxes follow the same empty-versus-set colour rule. The TextChanged event is raised on
    ''' the postback after the text is edited, and it does not check whether the layout text is
    ''' valid.
    ''' </summary>
    Protected Sub DockSettings_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DockSettings.TextChanged
        If DockSettings.Text = "" Then
            DockSettings.ForeColor = System.Drawing.Color.FromArgb(&H333333)
        Else
            DockSettings.ForeColor = System.Drawing.Color.FromArgb(&HFF3333)
        End If
    End Sub

    Protected Sub Statistics_Visible_SelectedIndexChanged(ByVal sender As Object, ByVal e As Telerik.Web.UI.RadComboBoxSelectedIndexChangedEventArgs) Handles Statistics_Visible.SelectedIndexChanged
        If Statistics_Visible.SelectedValue = "" Then
            Statistics_Visible.ForeColor = System.Drawing.Color.FromArgb(&H333333)
        Else
            Statistics_Visible.ForeColor = System.Drawing.Color.FromArgb(&HFF3333)
        End If
    End Sub

    Protected Sub StatisticsGraphType_SelectedIndexChanged(ByVal sender As Object, ByVal e As Telerik.Web.UI.RadComboBoxSelectedIndexChangedEventArgs) Handles StatisticsGraphType.SelectedIndexChanged
        If StatisticsGraphType.SelectedValue = "" Then
            StatisticsGraphType.ForeColor = System.Drawing.Color.FromArgb(&H333333)
        Else
            StatisticsGraphType.ForeColor = System.Drawing.Color.FromArgb(&HFF3333)
        End If
    End Sub

    Protected Sub StatisticsGraphStacked_SelectedIndexChanged(ByVal sender As Object, ByVal e As Telerik.Web.UI.RadComboBoxSelectedIndexChangedEventArgs) Handles StatisticsGraphStacked.SelectedIndexChanged
        If StatisticsGraphStacked.SelectedValue = "" Then
            StatisticsGraphStacked.ForeColor = System.Drawing.Color.FromArgb(&H333333)
        Else
            StatisticsGraphStacked.ForeColor = System.Drawing.Color.FromArgb(&HFF3333)
        End If
    End Sub

    Protected Sub StatisticsGraphTheme_SelectedIndexChanged(ByVal sender As Object, ByVal e As Telerik.Web.UI.RadComboBoxSelectedIndexChangedEventArgs) Handles StatisticsGraphTheme.SelectedIndexChanged
        If StatisticsGraphTheme.SelectedValue = "" Then
            StatisticsGraphTheme.ForeColor = System.Drawing.Color.FromArgb(&H333333)
        Else
            StatisticsGraphTheme.ForeColor = System.Drawing.Color.FromArgb(&HFF3333)
        End If
    End Sub

    Protected Sub SortHomeFolderGrids_SelectedIndexChanged(ByVal sender As Object, ByVal e As Telerik.Web.UI.RadComboBoxSelectedIndexChangedEventArgs) Handles SortHomeFolderGrids.SelectedIndexChanged
        If SortHomeFolderGrids.SelectedValue = "" Then
            SortHomeFolderGrids.ForeColor = System.Drawing.Color.FromArgb(&H333333)
        Else
            SortHomeFolderGrids.ForeColor = System.Drawing.Color.FromArgb(&HFF3333)
        End If
    End Sub

    Protected Sub MobileHomePage_SelectedIndexChanged(ByVal sender As Object, ByVal e As Telerik.Web.UI.RadComboBoxSelectedIndexChangedEventArgs) Handles MobileHomePage.SelectedIndexChanged
        If MobileHomePage.SelectedValue = "" Then
            MobileHomePage.ForeColor = System.Drawing.Color.FromArgb(&H333333)
        Else
            MobileHomePage.ForeColor = System.Drawing.Color.FromArgb(&HFF3333)
        End If
    End Sub

    Protected Sub MobileMaxRecords_SelectedIndexChanged(ByVal sender As Object, ByVal e As Telerik.Web.UI.RadComboBoxSelectedIndexChangedEventArgs) Handles MobileMaxRecords.SelectedIndexChanged
        If MobileMaxRecords.SelectedValue = "" Then
            MobileMaxRecords.ForeColor = System.Drawing.Color.FromArgb(&H333333)
        Else
            MobileMaxRecords.ForeColor = System.Drawing.Color.FromArgb(&HFF3333)
        End If
    End Sub

    ''' <summary>
    ''' The three template combos use the same rule, so only an item whose Value is empty shows in
    ''' the unset colour. Every template item inserted above carries a template ID as its Value.
    ''' </summary>
    Protected Sub DefaultPasswordListTemplate_SelectedIndexChanged(ByVal sender As Object, ByVal e As Telerik.Web.UI.RadComboBoxSelectedIndexChangedEventArgs) Handles DefaultPasswordListTemplate.SelectedIndexChanged
        If DefaultPasswordListTemplate.SelectedValue = "" Then
            DefaultPasswordListTemplate.ForeColor = System.Drawing.Color.FromArgb(&H333333)
        Else
            DefaultPasswordListTemplate.ForeColor = System.Drawing.Color.FromArgb(&HFF3333)
        End If
    End Sub

    Protected Sub DefaultPasswordListTemplatePermissions_SelectedIndexChanged(ByVal sender As Object, ByVal e As Telerik.Web.UI.RadComboBoxSelectedIndexChangedEventArgs) Handles DefaultPasswordListTemplatePermissions.SelectedIndexChanged
        If DefaultPasswordListTemplatePermissions.SelectedValue = "" Then
            DefaultPasswordListTemplatePermissions.ForeColor = System.Drawing.Color.FromArgb(&H333333)
        Else
            DefaultPasswordListTemplatePermissions.ForeColor = System.Drawing.Color.FromArgb(&HFF3333)
        End If
    End Sub

    Protected Sub LinkToTemplate_SelectedIndexChanged(ByVal sender As Object, ByVal e As Telerik.Web.UI.RadComboBoxSelectedIndexChangedEventArgs) Handles LinkToTemplate.SelectedIndexChanged
        If LinkToTemplate.SelectedValue = "" Then
            LinkToTemplate.ForeColor = System.Drawing.Color.FromArgb(&H333333)
        Else
            LinkToTemplate.ForeColor = System.Drawing.Color.FromArgb(&HFF3333)
        End If
    End Sub

    Protected Sub DefaultPrivatePasswordListTemplate_SelectedIndexChanged(ByVal sender As Object, ByVal e As Telerik.Web.UI.RadComboBoxSelectedIndexChangedEventArgs) Handles DefaultPrivatePasswordListTemplate.SelectedIndexChanged
        If DefaultPrivatePasswordListTemplate.SelectedValue = "" Then
            DefaultPrivatePasswordListTemplate.ForeColor = System.Drawing.Color.FromArgb(&H333333)
        Else
            DefaultPrivatePasswordListTemplate.ForeColor = System.Drawing.Color.FromArgb(&HFF3333)
        End If
    End Sub

    Protected Sub LinkPrivateToTemplate_SelectedIndexChanged(ByVal sender As Object, ByVal e As Telerik.Web.UI.RadComboBoxSelectedIndexChangedEventArgs) Handles LinkPrivateToTemplate.SelectedIndexChanged
        If LinkPrivateToTemplate.SelectedValue = "" Then
            LinkPrivateToTemplate.ForeColor = System.Drawing.Color.FromArgb(&H333333)
        Else
            LinkPrivateToTemplate.ForeColor = System.Drawing.Color.FromArgb(&HFF3333)
        End If
    End Sub

    ''' <summary>
    ''' The tree and load-on-demand handlers are Private but still wired through their Handles
    ''' clauses, and they behave like the Protected handlers above.
    ''' </summary>
    Private Sub CollapseTree_SelectedIndexChanged(ByVal sender As Object, ByVal e As Telerik.Web.UI.RadComboBoxSelectedIndexChangedEventArgs) Handles CollapseTree.SelectedIndexChanged
        If CollapseTree.SelectedValue = "" Then
            CollapseTree.ForeColor = System.Drawing.Color.FromArgb(&H333333)
        Else
            CollapseTree.ForeColor = System.Drawing.Color.FromArgb(&HFF3333)
        End If
    End Sub

    Private Sub HideNodes_SelectedIndexChanged(ByVal sender As Object, ByVal e As Telerik.Web.UI.RadComboBoxSelectedIndexChangedEventArgs) Handles HideNodes.SelectedIndexChanged
        If HideNodes.SelectedValue = "" Then
            HideNodes.ForeColor = System.Drawing.Color.FromArgb(&H333333)
        Else
            HideNodes.ForeColor = System.Drawing.Color.FromArgb(&HFF3333)
        End If
    End Sub

    ''' <summary>
    ''' Only emptiness is tested, so any non-empty text, numeric or not, shows in the set colour.
    ''' </summary>
    Private Sub NavTreeNodeLimit_TextChanged(sender As Object, e As EventArgs) Handles NavTreeNodeLimit.TextChanged
        If NavTreeNodeLimit.Text = "" Then
            NavTreeNodeLimit.ForeColor = System.Drawing.Color.FromArgb(&H333333)
        Else
            NavTreeNodeLimit.ForeColor = System.Drawing.Color.FromArgb(&HFF3333)
        End If
    End Sub

    Private Sub PasswordsLoadOnDemand_SelectedIndexChanged(sender As Object, e As RadComboBoxSelectedIndexChangedEventArgs) Handles PasswordsLoadOnDemand.SelectedIndexChanged
        If PasswordsLoadOnDemand.SelectedValue = "" Then
            PasswordsLoadOnDemand.ForeColor = System.Drawing.Color.FromArgb(&H333333)
        Else
            PasswordsLoadOnDemand.ForeColor = System.Drawing.Color.FromArgb(&HFF3333)
        End If
    End Sub

    ''' <summary>
    ''' Same rule as the passwords node limit box, applied to the hosts node limit box.
    ''' </summary>
    Private Sub HostsNavTreeNodeLimit_TextChanged(sender As Object, e As EventArgs) Handles HostsNavTreeNodeLimit.TextChanged
        If HostsNavTreeNodeLimit.Text = "" Then
            HostsNavTreeNodeLimit.ForeColor = System.Drawing.Color.FromArgb(&H333333)
        Else
            HostsNavTreeNodeLimit.ForeColor = System.Drawing.Color.FromArgb(&HFF3333)
        End If
    End Sub

    ''' <summary>
    ''' This is the last of the colour handlers and uses the same empty-versus-set rule.
    ''' </summary>
    Private Sub HostsLoadOnDemand_SelectedIndexChanged(sender As Object, e As RadComboBoxSelectedIndexChangedEventArgs) Handles HostsLoadOnDemand.SelectedIndexChanged
        If HostsLoadOnDemand.SelectedValue = "" Then
            HostsLoadOnDemand.ForeColor = System.Drawing.Color.FromArgb(&H333333)
        Else
            HostsLoadOnDemand.ForeColor = System.Drawing.Color.FromArgb(&HFF3333)
        End If
    End Sub


    ''' <summary>
    ''' Returns True only when the layout text has exactly four zone entries separated by
    ''' semicolons. Each entry must have three colon-separated parts: the zone name, one of four
    ''' panel names, and True or False. For example, "Zone1:Search Passwords:True;Zone2:Favorite
    ''' Passwords:False;Zone3:Recent Passwords:True;Zone4:Favorite Password Lists:True" passes.
    ''' </summary>
    Public Function DockSettingsValid(ByVal DockSettings As String) As Boolean

        ' The result starts as True and any failed check sets it to False. Later checks still run
        ' but cannot set it back, so one bad entry makes the whole string invalid.
        Dim FinalReturn As Boolean = True
        Dim ButtonSplit1() As String = Nothing
        Dim ButtonSplit2() As String = Nothing
        Dim ButtonSplit3() As String = Nothing
        Dim ButtonSplit4() As String = Nothing
        Dim ButtonSplit5() As String = Nothing
        Dim ButtonSplit6() As String = Nothing

        ' The split keeps empty parts. A trailing semicolon gives five parts, and an empty string
        ' gives one part, so both fail the count check below.
        Dim split() As String = DockSettings.Split(";")

        ' Entries are checked by position, so the first part must be Zone1, the second Zone2, and
        ' so on. The zones cannot be listed in a different order.
        If split.Length = 4 Then

            ' Zones
            ButtonSplit1 = split(0).Split(":")

            ' An entry with too few or too many colons fails here. This check also guards the
            ' indexes 0 to 2 that the comparison in the Else branch reads.
            If ButtonSplit1.Length <> 3 Then

                FinalReturn = False

            Else

                ' VB's And and Or evaluate both sides, but all three indexes exist here because
                ' the length is already known to be 3. The comparisons are exact string matches,
                ' so "true" in lower case or an extra space around a part makes the entry fail.
                If ButtonSplit1(0) <> "Zone1" Or (ButtonSplit1(1) <> "Search Passwords" And ButtonSplit1(1) <> "Favorite Passwords" And ButtonSplit1(1) <> "Recent Passwords" And ButtonSplit1(1) <> "Favorite Password Lists") Or (ButtonSplit1(2) <> "True" And ButtonSplit1(2) <> "False") Then
                    FinalReturn = False
                End If

            End If

            ' Zones
            ButtonSplit2 = split(1).Split(":")

            If ButtonSplit2.Length <> 3 Then

                FinalReturn = False

            Else

                ' Zone2 uses the same four allowed panel names as Zone1. Each entry is checked on
                ' its own, so the same panel may appear in more than one zone and still pass.
                If ButtonSplit2(0) <> "Zone2" Or (ButtonSplit2(1) <> "Search Passwords" And ButtonSplit2(1) <> "Favorite Passwords" And ButtonSplit2(1) <> "Recent Passwords" And ButtonSplit2(1) <> "Favorite Password Lists") Or (ButtonSplit2(2) <> "True" And ButtonSplit2(2) <> "False") Then
                    FinalReturn = False
                End If

            End If

            ' Zones
            ButtonSplit3 = split(2).Split(":")

            If ButtonSplit3.Length <> 3 Then

                FinalReturn = False

            Else

                ' The third entry must name Zone3, with the same panel and True/False rules as the
                ' other entries.
                If ButtonSplit3(0) <> "Zone3" Or (ButtonSplit3(1) <> "Search Passwords" And ButtonSplit3(1) <> "Favorite Passwords" And ButtonSplit3(1) <> "Recent Passwords" And ButtonSplit3(1) <> "Favorite Password Lists") Or (ButtonSplit3(2) <> "True" And ButtonSplit3(2) <> "False") Then
                    FinalReturn = False
                End If

            End If

            ' Zones
            ButtonSplit4 = split(3).Split(":")

            If ButtonSplit4.Length <> 3 Then

                FinalReturn = False

            Else

                ' The fourth entry must name Zone4. With this check, each of the four entries has
                ' been tested once.
                If ButtonSplit4(0) <> "Zone4" Or (ButtonSplit4(1) <> "Search Passwords" And ButtonSplit4(1) <> "Favorite Passwords" And ButtonSplit4(1) <> "Recent Passwords" And ButtonSplit4(1) <> "Favorite Password Lists") Or (ButtonSplit4(2) <> "True" And ButtonSplit4(2) <> "False") Then
                    FinalReturn = False
                End If

            End If


        Else
            ' Any count other than four fails at once, and the zone entries are never parsed.
            FinalReturn = False

        End If

        ' The caller treats False as a layout format error and shows the alert instead of saving.
        Return FinalReturn

    End Function

End Class
