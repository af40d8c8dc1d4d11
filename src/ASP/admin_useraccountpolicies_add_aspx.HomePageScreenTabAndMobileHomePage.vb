Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class admin_useraccountpolicies_add_aspx
    Inherits Global.admin_useraccountpolicies_add

    ''' <summary>
    ''' Builds the seventh and last entry of the SortHomeFolderGrids list. Text and Value are both
    ''' "ExpiryDate", so whatever reads the selected Value receives exactly the label the user saw.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control270() As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        ' Applies the page's style sheet skin first, so the Text and Value assigned on the next
        ' lines are set after the skin and are the values the item keeps.
        item.ApplyStyleSheetSkin(Me)
        item.Text = "ExpiryDate"
        item.Value = "ExpiryDate"
        ' Hands the finished item to the page's __PageInspector_SetTraceData hook with fixed
        ' numeric arguments and a False flag. Every Function builder here ends with this call, and
        ' only the literal markup blocks pass True.
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 53775, 64, False})
        Return item
    End Function

    ''' <summary>
    ''' Fills the sort combo's item collection. Each builder is called and its result is added
    ''' immediately, so the call order here is the dropdown order, with ExpiryDate from control270
    ''' at zero-based index 6.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Sub __BuildControl__control263(ByVal __ctrl As Telerik.Web.UI.RadComboBoxItemCollection)
        ' The other six builders, 264 to 269, are called the same way. Inserting or reordering a
        ' sort option means changing the matching Add here, because the indexes of all later items
        ' shift by one.
        Dim item1 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control264()
        __ctrl.Add(item1)
        Dim item2 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control265()
        __ctrl.Add(item2)
        Dim item3 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control266()
        __ctrl.Add(item3)
        Dim item4 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control267()
        __ctrl.Add(item4)
        Dim item5 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control268()
        __ctrl.Add(item5)
        Dim item6 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control269()
        __ctrl.Add(item6)
        Dim item7 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control270()
        __ctrl.Add(item7)
    End Sub

    ''' <summary>
    ''' Creates and configures the SortHomeFolderGrids dropdown that sits inside RadPageView3, and
    ''' returns it so the page view can add it as a child.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlSortHomeFolderGrids() As Telerik.Web.UI.RadComboBox
        Dim combo As Telerik.Web.UI.RadComboBox = New Telerik.Web.UI.RadComboBox()
        ' The page field is assigned before any property is set, so page code that refers to
        ' SortHomeFolderGrids reaches this exact instance once building has run.
        SortHomeFolderGrids = combo
        combo.ApplyStyleSheetSkin(Me)
        combo.ID = "SortHomeFolderGrids"
        combo.Skin = "Metro"
        ' The R suffix makes 300.0 a Double, which the Unit constructor takes together with
        ' UnitType.Pixel. This width applies to the closed box.
        combo.Width = New System.Web.UI.WebControls.Unit(300.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ' With AutoPostBack on and CausesValidation off on the next line, each change of selection
        ' sends the form back to the server at once without running the page's validators. Invalid
        ' input elsewhere on the form therefore does not block the round trip.
        combo.AutoPostBack = True
        combo.CausesValidation = False
        ' Caps the height of the open dropdown at 220 pixels, independent of the 300-pixel width
        ' set above.
        combo.MaxHeight = New System.Web.UI.WebControls.Unit(220.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ' Writes the style attribute through IAttributeAccessor, so the padding string is emitted
        ' as a raw attribute on the control's markup rather than through a typed property.
        CType(combo, System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 5px;")
        ' Items are added only after the combo is configured. The collection passed in belongs to
        ' this combo, so the seven items end up under it.
        __BuildControl__control263(combo.Items)
        Me.__PageInspector_SetTraceData(New Object() {combo, Nothing, 52806, 1143, False})
        Return combo
    End Function

    ''' <summary>
    ''' Closes the cell, row, table and div opened around the sort combo. The markup is only
    ''' balanced when this block comes straight after that combo, as RadPageView3 places it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control271() As System.Web.UI.LiteralControl
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf &
            "                                </td>" & vbCrLf &
            "                            </tr>" & vbCrLf &
            "                        </table>" & vbCrLf &
            "                    </div>" & vbCrLf &
            "                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 53949, 154, True})
        Return literal
    End Function

    ''' <summary>
    ''' Assembles RadPageView3 by alternating literal markup blocks with input controls. Each
    ''' literal ends inside an open table cell that the following control fills, so the child order
    ''' below must be kept as it is.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlRadPageView3() As Telerik.Web.UI.RadPageView
        Dim pageView As Telerik.Web.UI.RadPageView = New Telerik.Web.UI.RadPageView()
        RadPageView3 = pageView
        pageView.ApplyStyleSheetSkin(Me)
        pageView.ID = "RadPageView3"
        ' The opening markup is built at declaration, before any other child, because it has to
        ' come first in the page view.
        Dim literal230 As System.Web.UI.LiteralControl = __BuildControl__control230()
        ' The locals are declared in a different order from the one in which they are added. Only
        ' the order of the AddParsedSubObject calls decides where each control appears.
        Dim statisticsGraphStackedCombo As Telerik.Web.UI.RadComboBox
        Dim literal248 As System.Web.UI.LiteralControl
        Dim statisticsGraphThemeCombo As Telerik.Web.UI.RadComboBox
        Dim literal262 As System.Web.UI.LiteralControl
        Dim sortHomeFolderGridsCombo As Telerik.Web.UI.RadComboBox
        Dim literal271 As System.Web.UI.LiteralControl
        Dim dockSettingsTextBox As System.Web.UI.WebControls.TextBox
        Dim literal231 As System.Web.UI.LiteralControl
        Dim dashboardLayoutLink As System.Web.UI.WebControls.LinkButton
        Dim literal232 As System.Web.UI.LiteralControl
        Dim statisticsVisibleCombo As Telerik.Web.UI.RadComboBox
        Dim literal237 As System.Web.UI.LiteralControl
        Dim statisticsGraphTypeCombo As Telerik.Web.UI.RadComboBox
        Dim literal243 As System.Web.UI.LiteralControl
        ' Going through IParserAccessor adds children the same way the page parser does for markup
        ' nested inside the page view tag.
        Dim parser As System.Web.UI.IParserAccessor = pageView
        parser.AddParsedSubObject(literal230)
        ' From here each builder call is paired with an AddParsedSubObject call in a
        ' control-then-literal pattern, ending with literal271 to close the last table.
        dockSettingsTextBox = __BuildControlDockSettings()
        parser.AddParsedSubObject(dockSettingsTextBox)
        literal231 = __BuildControl__control231()
        parser.AddParsedSubObject(literal231)
        dashboardLayoutLink = __BuildControlDashboardLayoutButton()
        parser.AddParsedSubObject(dashboardLayoutLink)
        literal232 = __BuildControl__control232()
        parser.AddParsedSubObject(literal232)
        ' The statistics dropdowns follow the dashboard controls. Each is built by its own method
        ' and placed right after the literal whose open cell it fills.
        statisticsVisibleCombo = __BuildControlStatistics_Visible()
        parser.AddParsedSubObject(statisticsVisibleCombo)
        literal237 = __BuildControl__control237()
        parser.AddParsedSubObject(literal237)
        statisticsGraphTypeCombo = __BuildControlStatisticsGraphType()
        parser.AddParsedSubObject(statisticsGraphTypeCombo)
        literal243 = __BuildControl__control243()
        parser.AddParsedSubObject(literal243)
        statisticsGraphStackedCombo = __BuildControlStatisticsGraphStacked()
        parser.AddParsedSubObject(statisticsGraphStackedCombo)
        literal248 = __BuildControl__control248()
        parser.AddParsedSubObject(literal248)
        statisticsGraphThemeCombo = __BuildControlStatisticsGraphTheme()
        parser.AddParsedSubObject(statisticsGraphThemeCombo)
        literal262 = __BuildControl__control262()
        parser.AddParsedSubObject(literal262)
        ' The sort combo goes between literal262, which leaves its cell open, and literal271,
        ' which closes it.
        sortHomeFolderGridsCombo = __BuildControlSortHomeFolderGrids()
        parser.AddParsedSubObject(sortHomeFolderGridsCombo)
        literal271 = __BuildControl__control271()
        parser.AddParsedSubObject(literal271)
        ' The trace call runs only after all children are in place, and then the finished page
        ' view is returned to its caller.
        Me.__PageInspector_SetTraceData(New Object() {pageView, Nothing, 43332, 10793, False})
        Return pageView
    End Function

    ''' <summary>
    ''' Markup that sits between the two tabs. The HTML comments are sent to the browser as part of
    ''' the page output, marking where the home page options end and the mobile options begin.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control272() As System.Web.UI.LiteralControl
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf &
            "                <!-- End of Home Page Screen Options Tab -->" & vbCrLf &
            vbCrLf &
            "                <!-- Beginning of Mobile Access Options Tab -->" & vbCrLf &
            "                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 54125, 147, True})
        Return literal
    End Function

    ''' <summary>
    ''' Opens the mobile options panel with intro text, a three-column table header, and row D1 up
    ''' to an open value cell that the MobileHomePage combo fills.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control273() As System.Web.UI.LiteralControl
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf &
            "                    <div style=""padding: 15px;"">" & vbCrLf &
            vbCrLf &
            "                        Each of the options below relate to a couple of Mobile Client settings the users sees on their Preferences screen.<br /><br />" & vbCrLf &
            vbCrLf &
            "                         <table cellpadding=""0"" cellspacing=""0"" class=""mystyle"" style=""width: 100%;"">" & vbCrLf &
            "                            <tr>" & vbCrLf &
            "                                <td style=""width: 60px; text-align: center;"">Setting ID</td>" & vbCrLf &
            "                                <td style=""width: 440px;"">Setting</td>" & vbCrLf &
            "                                <td style=""width: 200px;"">Value</td>" & vbCrLf &
            "                            </tr>" & vbCrLf &
            "                            <tr>" & vbCrLf &
            "                                <td style=""text-align: center;"">D1</td>" & vbCrLf &
            "                                <td>" & vbCrLf &
            "                                    <div class=""SettingDescription"">Set the Mobile default home page to</div>" & vbCrLf &
            "                                    <i>Sets the default home page for the user when using the mobile client for Passwordstate</i>" & vbCrLf &
            "                                </td>" & vbCrLf &
            "                                <td>" & vbCrLf &
            "                                    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 54326, 1116, True})
        Return literal
    End Function

    ''' <summary>
    ''' First MobileHomePage entry. Its Value is the empty string while the other two options use
    ''' single letters, so an empty selected value stands for the Ignore choice in this list.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control275() As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Ignore"
        item.Value = ""
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 55681, 50, False})
        Return item
    End Function

    ''' <summary>
    ''' The "Password List Search" choice stores only the letter "L" as its value, so code comparing
    ''' the selected value must check "L", not the label.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control276() As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Password List Search"
        item.Value = "L"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 55777, 65, False})
        Return item
    End Function

    ''' <summary>
    ''' The "Password Search" choice is stored as "P". Renaming its Text changes what the user sees
    ''' but not the value passed on.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control277() As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Password Search"
        item.Value = "P"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 55888, 60, False})
        Return item
    End Function

    ''' <summary>
    ''' Adds the three mobile home page choices in the order Ignore, L, P, which is also their order
    ''' in the dropdown.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Sub __BuildControl__control274(ByVal __ctrl As Telerik.Web.UI.RadComboBoxItemCollection)
        Dim item1 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control275()
        __ctrl.Add(item1)
        Dim item2 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control276()
        __ctrl.Add(item2)
        Dim item3 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control277()
        __ctrl.Add(item3)
    End Sub

    ''' <summary>
    ''' Creates the MobileHomePage dropdown. It is configured like the sort combo above (300 pixels
    ''' wide, 220 pixels maximum height, immediate postback without validation) but without the
    ''' extra padding style.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlMobileHomePage() As Telerik.Web.UI.RadComboBox
        Dim combo As Telerik.Web.UI.RadComboBox = New Telerik.Web.UI.RadComboBox()
        ' The field is assigned before configuration so that the page member points to this
        ' instance from the start.
        MobileHomePage = combo
        combo.ApplyStyleSheetSkin(Me)
        combo.ID = "MobileHomePage"
        combo.Skin = "Metro"
        combo.Width = New System.Web.UI.WebControls.Unit(300.0R, System.Web.UI.WebControls.UnitType.Pixel)
        combo.AutoPostBack = True
        combo.CausesValidation = False
        combo.MaxHeight = New System.Web.UI.WebControls.Unit(220.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ' Fills the combo with the three entries from control274, after its own settings are in
        ' place.
        __BuildControl__control274(combo.Items)
        Me.__PageInspector_SetTraceData(New Object() {combo, Nothing, 55442, 616, False})
        Return combo
    End Function

    ''' <summary>
    ''' Closes row D1 and opens row D2 with alternateRow cells, ending inside the value cell where
    ''' the record limit dropdown is placed.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control278() As System.Web.UI.LiteralControl
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf &
            "                                </td>" & vbCrLf &
            "                            </tr>" & vbCrLf &
            "                            <tr>" & vbCrLf &
            "                                <td class=""alternateRow"" style=""text-align: center;"">D2</td>" & vbCrLf &
            "                                <td class=""alternateRow"">" & vbCrLf &
            "                                    <div class=""SettingDescription"">When searching for Password Lists or Passwords, limit the number of records displayed to</div>" & vbCrLf &
            "                                    <i>Limit the number of records displayed for the user to help with performance on the mobile client</i>" & vbCrLf &
            "                                </td>" & vbCrLf &
            "                                <td class=""alternateRow"">" & vbCrLf &
            "                                    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 56058, 702, True})
        Return literal
    End Function

    ''' <summary>
    ''' First entry of the record limit list. Its Value is empty, following the same pattern as the
    ''' Ignore entry in MobileHomePage.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control280() As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Ignore"
        item.Value = ""
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 57001, 50, False})
        Return item
    End Function

    ''' <summary>
    ''' First numeric limit. Text and Value hold the same digits, so the selected number can be read
    ''' from either. The numeric entries go up in steps of ten: the control number minus 280, times
    ''' ten, gives the value, so control281 is 10.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control281() As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "10"
        item.Value = "10"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 57097, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Each builder from here on differs only in Text and Value. The list is ascending, so the
    ''' dropdown reads from the smallest limit at the top to the largest at the bottom.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control282() As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "20"
        item.Value = "20"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 57191, 48, False})
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control283() As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "30"
        item.Value = "30"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 57285, 48, False})
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control284() As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "40"
        item.Value = "40"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 57379, 48, False})
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control285() As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "50"
        item.Value = "50"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 57473, 48, False})
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control286() As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "60"
        item.Value = "60"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 57567, 48, False})
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control287() As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "70"
        item.Value = "70"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 57661, 48, False})
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control288() As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "80"
        item.Value = "80"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 57755, 48, False})
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control289() As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "90"
        item.Value = "90"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 57849, 48, False})
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control290() As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "100"
        item.Value = "100"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 57943, 50, False})
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control291() As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "110"
        item.Value = "110"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 58039, 50, False})
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control292() As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "120"
        item.Value = "120"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 58135, 50, False})
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control293() As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "130"
        item.Value = "130"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 58231, 50, False})
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control294() As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "140"
        item.Value = "140"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 58327, 50, False})
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control295() As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "150"
        item.Value = "150"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 58423, 50, False})
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control296() As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "160"
        item.Value = "160"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 58519, 50, False})
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control297() As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "170"
        item.Value = "170"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 58615, 50, False})
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control298() As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "180"
        item.Value = "180"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 58711, 50, False})
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control299() As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "190"
        item.Value = "190"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 58807, 50, False})
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control300() As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "200"
        item.Value = "200"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 58903, 50, False})
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control301() As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "210"
        item.Value = "210"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 58999, 50, False})
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control302() As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "220"
        item.Value = "220"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 59095, 50, False})
        Return item
    End Function
End Class
End Namespace
