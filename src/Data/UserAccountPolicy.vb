Namespace Passwordstate

    Public Class UserAccountPolicy

        ''' <summary>The columns of UserAccountPolicies, in the order AddUserAccountPolicy takes them.</summary>
        Private Shared ReadOnly Columns() As String = {"PolicyName", "Description", "PasswordVisibility", "AutoGeneratePasswords", "EnableSearchStickiness",
            "ShowActionsToolbar", "Locale", "AuthenticationOption", "P_ShowHeader", "P_ShowFilters", "RA_ShowHeader", "RA_Visible", "PagerStyle",
            "Charts_Visible", "SortPasswordListGrids", "DockSettings", "Statistics_Visible", "StatisticsGraphType", "StatisticsGraphStacked",
            "StatisticsGraphTheme", "SortHomeFolderGrids", "MobileHomePage", "MobileMaxRecords", "Enabled", "BaseColor", "BackgroundColor",
            "PieChartTheme", "DefaultPasswordListTemplate", "DefaultPasswordListTemplatePermissions", "LinkToTemplate",
            "DefaultPrivatePasswordListTemplate", "LinkPrivateToTemplate", "CollapseTree", "HideNodes", "NavTreeNodeLimit",
            "PasswordsLoadOnDemand", "HostsNavTreeNodeLimit", "HostsLoadOnDemand"}

        ''' <summary>Stores one new user account policy, each value as passed.</summary>
        Public Shared Sub AddUserAccountPolicy(ByVal PolicyName As String, ByVal Description As String, ByVal PasswordVisibility As String,
                                               ByVal AutoGeneratePasswords As String, ByVal EnableSearchStickiness As String, ByVal ShowActionsToolbar As String,
                                               ByVal Locale As String, ByVal AuthenticationOption As String, ByVal P_ShowHeader As String,
                                               ByVal P_ShowFilters As String, ByVal RA_ShowHeader As String, ByVal RA_Visible As String,
                                               ByVal PagerStyle As String, ByVal Charts_Visible As String, ByVal SortPasswordListGrids As String,
                                               ByVal DockSettings As String, ByVal Statistics_Visible As String, ByVal StatisticsGraphType As String,
                                               ByVal StatisticsGraphStacked As String, ByVal StatisticsGraphTheme As String, ByVal SortHomeFolderGrids As String,
                                               ByVal MobileHomePage As String, ByVal MobileMaxRecords As String, ByVal Enabled As Boolean,
                                               ByVal BaseColor As String, ByVal BackgroundColor As String, ByVal PieChartTheme As String,
                                               ByVal DefaultPasswordListTemplate As String, ByVal DefaultPasswordListTemplatePermissions As String,
                                               ByVal LinkToTemplate As String, ByVal DefaultPrivatePasswordListTemplate As String,
                                               ByVal LinkPrivateToTemplate As String, ByVal CollapseTree As String, ByVal HideNodes As String,
                                               ByVal NavTreeNodeLimit As String, ByVal PasswordsLoadOnDemand As String, ByVal HostsNavTreeNodeLimit As String,
                                               ByVal HostsLoadOnDemand As String)

            ' Builds the placeholder list from each column's index through the indexed overload of
            ' Select; the column name itself is ignored. With the 38 entries of Columns this
            ' yields "@p0, @p1, ..., @p37", one placeholder per column, so the placeholders grow
            ' or shrink with the array.
            Dim Parameters As String = String.Join(", ", Columns.Select(Function(column, i) "@p" & i))
            ' Only the fixed names from Columns are concatenated into the SQL text, and every
            ' value goes in as a parameter. For example, PolicyName is bound as @p0 into the
            ' PolicyName column, Enabled as @p23 into Enabled, and HostsLoadOnDemand as @p37 into
            ' the last column. Enabled is the only Boolean here and is passed unchanged; every
            ' other value is a String. Each call opens and closes its own connection inside
            ' Database.Execute.
            Database.Execute("INSERT INTO UserAccountPolicies (" & String.Join(", ", Columns) & ") VALUES (" & Parameters & ")",
                             PolicyName, Description, PasswordVisibility, AutoGeneratePasswords, EnableSearchStickiness, ShowActionsToolbar,
                             Locale, AuthenticationOption, P_ShowHeader, P_ShowFilters, RA_ShowHeader, RA_Visible, PagerStyle, Charts_Visible,
                             SortPasswordListGrids, DockSettings, Statistics_Visible, StatisticsGraphType, StatisticsGraphStacked,
                             StatisticsGraphTheme, SortHomeFolderGrids, MobileHomePage, MobileMaxRecords, Enabled, BaseColor, BackgroundColor,
                             PieChartTheme, DefaultPasswordListTemplate, DefaultPasswordListTemplatePermissions, LinkToTemplate,
                             DefaultPrivatePasswordListTemplate, LinkPrivateToTemplate, CollapseTree, HideNodes, NavTreeNodeLimit,
                             PasswordsLoadOnDemand, HostsNavTreeNodeLimit, HostsLoadOnDemand)
        End Sub

    End Class

End Namespace
