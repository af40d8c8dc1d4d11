Partial Public Class admin_useraccountpolicies_add

    '''<summary>
    '''litHead control.
    '''</summary>
    Protected WithEvents litHead As Global.System.Web.UI.WebControls.Literal

    '''<summary>
    '''RadCodeBlock1 control.
    '''</summary>
    Protected WithEvents RadCodeBlock1 As Global.Telerik.Web.UI.RadCodeBlock

    '''<summary>
    '''Head1 control.
    '''</summary>
    Protected WithEvents Head1 As Global.System.Web.UI.HtmlControls.HtmlHead

    '''<summary>
    '''RadScriptManager1 control.
    '''</summary>
    Protected WithEvents RadScriptManager1 As Global.Telerik.Web.UI.RadScriptManager

    '''<summary>
    '''RadAjaxManager1 control.
    '''</summary>
    Protected WithEvents RadAjaxManager1 As Global.Telerik.Web.UI.RadAjaxManager

    '''<summary>
    '''Image2 control.
    '''</summary>
    Protected WithEvents Image2 As Global.System.Web.UI.WebControls.Image

    '''<summary>
    '''Label1 control.
    '''</summary>
    Protected WithEvents Label1 As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''PolicyName control.
    '''</summary>
    Protected WithEvents PolicyName As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''Label3 control.
    '''</summary>
    Protected WithEvents Label3 As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''PolicyDescription control.
    '''</summary>
    Protected WithEvents PolicyDescription As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''Label2 control.
    '''</summary>
    Protected WithEvents Label2 As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''Enabled control.
    '''</summary>
    Protected WithEvents Enabled As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''RadTabStrip1 control.
    '''</summary>
    Protected WithEvents RadTabStrip1 As Global.Telerik.Web.UI.RadTabStrip

    '''<summary>
    '''PasswordVisibility control.
    '''</summary>
    Protected WithEvents PasswordVisibility As Global.Telerik.Web.UI.RadComboBox

    '''<summary>
    '''AutoGeneratePasswords control.
    '''</summary>
    Protected WithEvents AutoGeneratePasswords As Global.Telerik.Web.UI.RadComboBox

    '''<summary>
    '''EnableSearchStickiness control.
    '''</summary>
    Protected WithEvents EnableSearchStickiness As Global.Telerik.Web.UI.RadComboBox

    '''<summary>
    '''ShowActionsToolbar control.
    '''</summary>
    Protected WithEvents ShowActionsToolbar As Global.Telerik.Web.UI.RadComboBox

    '''<summary>
    '''LocaleComboBox control.
    '''</summary>
    Protected WithEvents LocaleComboBox As Global.Telerik.Web.UI.RadComboBox

    '''<summary>
    '''AuthenticationOption control.
    '''</summary>
    Protected WithEvents AuthenticationOption As Global.Telerik.Web.UI.RadComboBox

    '''<summary>
    '''BaseColor control.
    '''</summary>
    Protected WithEvents BaseColor As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''BackgroundColor control.
    '''</summary>
    Protected WithEvents BackgroundColor As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''CollapseTree control.
    '''</summary>
    Protected WithEvents CollapseTree As Global.Telerik.Web.UI.RadComboBox

    '''<summary>
    '''HideNodes control.
    '''</summary>
    Protected WithEvents HideNodes As Global.Telerik.Web.UI.RadComboBox

    '''<summary>
    '''NavTreeNodeLimit control.
    '''</summary>
    Protected WithEvents NavTreeNodeLimit As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''PasswordsLoadOnDemand control.
    '''</summary>
    Protected WithEvents PasswordsLoadOnDemand As Global.Telerik.Web.UI.RadComboBox

    '''<summary>
    '''HostsNavTreeNodeLimit control.
    '''</summary>
    Protected WithEvents HostsNavTreeNodeLimit As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HostsLoadOnDemand control.
    '''</summary>
    Protected WithEvents HostsLoadOnDemand As Global.Telerik.Web.UI.RadComboBox

    '''<summary>
    '''RadPageView1 control.
    '''</summary>
    Protected WithEvents RadPageView1 As Global.Telerik.Web.UI.RadPageView

    '''<summary>
    '''P_ShowHeader control.
    '''</summary>
    Protected WithEvents P_ShowHeader As Global.Telerik.Web.UI.RadComboBox

    '''<summary>
    '''P_ShowFilters control.
    '''</summary>
    Protected WithEvents P_ShowFilters As Global.Telerik.Web.UI.RadComboBox

    '''<summary>
    '''RA_ShowHeader control.
    '''</summary>
    Protected WithEvents RA_ShowHeader As Global.Telerik.Web.UI.RadComboBox

    '''<summary>
    '''RA_Visible control.
    '''</summary>
    Protected WithEvents RA_Visible As Global.Telerik.Web.UI.RadComboBox

    '''<summary>
    '''PagerStyle control.
    '''</summary>
    Protected WithEvents PagerStyle As Global.Telerik.Web.UI.RadComboBox

    '''<summary>
    '''Charts_Visible control.
    '''</summary>
    Protected WithEvents Charts_Visible As Global.Telerik.Web.UI.RadComboBox

    '''<summary>
    '''SortPasswordListGrids control.
    '''</summary>
    Protected WithEvents SortPasswordListGrids As Global.Telerik.Web.UI.RadComboBox

    '''<summary>
    '''PieChartTheme control.
    '''</summary>
    Protected WithEvents PieChartTheme As Global.Telerik.Web.UI.RadComboBox

    '''<summary>
    '''RadPageView2 control.
    '''</summary>
    Protected WithEvents RadPageView2 As Global.Telerik.Web.UI.RadPageView

    '''<summary>
    '''DockSettings control.
    '''</summary>
    Protected WithEvents DockSettings As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''DashboardLayoutIcon control.
    '''</summary>
    Protected WithEvents DashboardLayoutIcon As Global.System.Web.UI.HtmlControls.HtmlImage

    '''<summary>
    '''DashboardLayoutButton control.
    '''</summary>
    Protected WithEvents DashboardLayoutButton As Global.System.Web.UI.WebControls.LinkButton

    '''<summary>
    '''Statistics_Visible control.
    '''</summary>
    Protected WithEvents Statistics_Visible As Global.Telerik.Web.UI.RadComboBox

    '''<summary>
    '''StatisticsGraphType control.
    '''</summary>
    Protected WithEvents StatisticsGraphType As Global.Telerik.Web.UI.RadComboBox

    '''<summary>
    '''StatisticsGraphStacked control.
    '''</summary>
    Protected WithEvents StatisticsGraphStacked As Global.Telerik.Web.UI.RadComboBox

    '''<summary>
    '''StatisticsGraphTheme control.
    '''</summary>
    Protected WithEvents StatisticsGraphTheme As Global.Telerik.Web.UI.RadComboBox

    '''<summary>
    '''SortHomeFolderGrids control.
    '''</summary>
    Protected WithEvents SortHomeFolderGrids As Global.Telerik.Web.UI.RadComboBox

    '''<summary>
    '''RadPageView3 control.
    '''</summary>
    Protected WithEvents RadPageView3 As Global.Telerik.Web.UI.RadPageView

    '''<summary>
    '''MobileHomePage control.
    '''</summary>
    Protected WithEvents MobileHomePage As Global.Telerik.Web.UI.RadComboBox

    '''<summary>
    '''MobileMaxRecords control.
    '''</summary>
    Protected WithEvents MobileMaxRecords As Global.Telerik.Web.UI.RadComboBox

    '''<summary>
    '''RadPageView4 control.
    '''</summary>
    Protected WithEvents RadPageView4 As Global.Telerik.Web.UI.RadPageView

    '''<summary>
    '''DefaultPasswordListTemplate control.
    '''</summary>
    Protected WithEvents DefaultPasswordListTemplate As Global.Telerik.Web.UI.RadComboBox

    '''<summary>
    '''DefaultPasswordListTemplatePermissions control.
    '''</summary>
    Protected WithEvents DefaultPasswordListTemplatePermissions As Global.Telerik.Web.UI.RadComboBox

    '''<summary>
    '''LinkToTemplate control.
    '''</summary>
    Protected WithEvents LinkToTemplate As Global.Telerik.Web.UI.RadComboBox

    '''<summary>
    '''DefaultPrivatePasswordListTemplate control.
    '''</summary>
    Protected WithEvents DefaultPrivatePasswordListTemplate As Global.Telerik.Web.UI.RadComboBox

    '''<summary>
    '''LinkPrivateToTemplate control.
    '''</summary>
    Protected WithEvents LinkPrivateToTemplate As Global.Telerik.Web.UI.RadComboBox

    '''<summary>
    '''RadPageView5 control.
    '''</summary>
    Protected WithEvents RadPageView5 As Global.Telerik.Web.UI.RadPageView

    '''<summary>
    '''RadMultiPage1 control.
    '''</summary>
    Protected WithEvents RadMultiPage1 As Global.Telerik.Web.UI.RadMultiPage

    '''<summary>
    '''SaveButton control.
    '''</summary>
    Protected WithEvents SaveButton As Global.System.Web.UI.WebControls.LinkButton

    '''<summary>
    '''CancelButton control.
    '''</summary>
    Protected WithEvents CancelButton As Global.System.Web.UI.WebControls.LinkButton

    '''<summary>
    '''RequiredFieldValidator1 control.
    '''</summary>
    Protected WithEvents RequiredFieldValidator1 As Global.System.Web.UI.WebControls.RequiredFieldValidator

    '''<summary>
    '''RequiredFieldValidator2 control.
    '''</summary>
    Protected WithEvents RequiredFieldValidator2 As Global.System.Web.UI.WebControls.RequiredFieldValidator

    '''<summary>
    '''ValidationSummary1 control.
    '''</summary>
    Protected WithEvents ValidationSummary1 As Global.System.Web.UI.WebControls.ValidationSummary

    '''<summary>
    '''MainPanel control.
    '''</summary>
    Protected WithEvents MainPanel As Global.Telerik.Web.UI.RadAjaxPanel

    '''<summary>
    '''form1 control.
    '''</summary>
    Protected WithEvents form1 As Global.System.Web.UI.HtmlControls.HtmlForm

End Class
