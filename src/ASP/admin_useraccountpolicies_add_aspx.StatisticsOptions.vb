Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class admin_useraccountpolicies_add_aspx
    Inherits Global.admin_useraccountpolicies_add

    ''' <summary>
    ''' Builds the Statistics_Visible drop-down and returns it to its caller, which places it in the
    ''' page's control tree. The DebuggerNonUserCode attribute makes the debugger step over this
    ''' method, as it does for every builder in this class.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlStatistics_Visible() As Global.Telerik.Web.UI.RadComboBox
        Dim comboBox As New Global.Telerik.Web.UI.RadComboBox()
        ' The field is assigned before any property is set. Page code that reads
        ' Statistics_Visible therefore holds this same instance, and it sees every setting and
        ' item added below.
        Me.Statistics_Visible = comboBox
        ' The stylesheet skin is applied first. The ID, Skin, sizes and postback settings assigned
        ' afterwards then take precedence over any values the theme supplied for them.
        comboBox.ApplyStyleSheetSkin(Me)
        comboBox.ID = "Statistics_Visible"
        ' The Metro skin, the 300-pixel width, the postback settings and the 220-pixel list height
        ' are repeated in each of the four combo box builders here. A layout change has to be made
        ' in every one of them to keep the rows consistent.
        comboBox.Skin = "Metro"
        comboBox.Width = New Global.System.Web.UI.WebControls.Unit(300.0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' AutoPostBack submits the page as soon as the selection changes. Because CausesValidation
        ' is off, that submission skips the page validators, so picking an option is not blocked
        ' by invalid entries elsewhere in the form.
        comboBox.AutoPostBack = True
        comboBox.CausesValidation = False
        ' MaxHeight caps the opened list at 220 pixels, so a list taller than that scrolls instead
        ' of growing.
        comboBox.MaxHeight = New Global.System.Web.UI.WebControls.Unit(220.0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' Items are added only after the box is configured and stored in its field. The box's
        ' Items collection is handed to __BuildControl__control233 to be filled.
        Me.__BuildControl__control233(comboBox.Items)
        ' Registers the finished box through __PageInspector_SetTraceData along with fixed numbers
        ' that differ per control. Nothing in this class reads those numbers back.
        Me.__PageInspector_SetTraceData(New Object() {comboBox, Nothing, 46885, 601, False})
        Return comboBox
    End Function

    ''' <summary>
    ''' Builds a block of static markup that sits between the controls of two settings rows.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control237() As Global.System.Web.UI.LiteralControl
        ' The markup first closes the cell and row left open by the previous setting. It then
        ' opens row C3 with its description and ends inside an open cell. Whatever is rendered
        ' next lands in that cell, and the leading closing tags of the following literal finish
        ' it, so these pieces must keep their relative order.
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "                                </td>" & vbCrLf &
            "                            </tr>" & vbCrLf &
            "                            <tr>" & vbCrLf &
            "                                <td style=""text-align: center;"">C3</td>" & vbCrLf &
            "                                <td>" & vbCrLf &
            "                                    <div class=""SettingDescription"">Choose the Style of the Password Statistics Chart</div>" & vbCrLf &
            "                                    <i>Select the appropriate style for the chart - Area, Line or Bar chart</i>" & vbCrLf &
            "                                </td>" & vbCrLf &
            "                                <td>" & vbCrLf &
            "                                    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 47486, 572, True})
        Return literal
    End Function

    ''' <summary>
    ''' Each item builder creates a new item on every call. That is why each list filler calls each
    ''' builder exactly once, so that no item object is shared between lists.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control239() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Ignore"
        ' The Ignore entry's value differs from every other value in this list. Code reading the
        ' selected value can therefore tell it apart from a real chart style.
        item.Value = ""
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 48302, 50, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control240() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Area"
        ' Text and Value differ in case: users see "Area", but the value read back from the
        ' selection is "area".
        item.Value = "area"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 48398, 52, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control241() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Line"
        ' As with Area, the label is capitalised while the value stays lower case, so comparisons
        ' against the selected value must use "line".
        item.Value = "line"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 48496, 52, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control242() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Bar"
        ' Label and value do not match here. Choosing "Bar" yields the value "column", so code
        ' comparing the selection must test for "column", not "bar".
        item.Value = "column"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 48594, 53, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control238(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        Dim ignoreItem As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control239()
        __ctrl.Add(ignoreItem)
        Dim areaItem As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control240()
        __ctrl.Add(areaItem)
        Dim lineItem As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control241()
        __ctrl.Add(lineItem)
        Dim barItem As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control242()
        __ctrl.Add(barItem)
    End Sub

    ''' <summary>
    ''' Builds the StatisticsGraphType box with the same settings as Statistics_Visible. Only its
    ''' ID, its field and its items differ.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlStatisticsGraphType() As Global.Telerik.Web.UI.RadComboBox
        Dim comboBox As New Global.Telerik.Web.UI.RadComboBox()
        ' Stored in its field before configuration, for the same reason as Statistics_Visible
        ' above.
        Me.StatisticsGraphType = comboBox
        comboBox.ApplyStyleSheetSkin(Me)
        comboBox.ID = "StatisticsGraphType"
        comboBox.Skin = "Metro"
        comboBox.Width = New Global.System.Web.UI.WebControls.Unit(300.0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        comboBox.AutoPostBack = True
        comboBox.CausesValidation = False
        comboBox.MaxHeight = New Global.System.Web.UI.WebControls.Unit(220.0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' Filled from __BuildControl__control238, the four-entry chart style list built above.
        Me.__BuildControl__control238(comboBox.Items)
        Me.__PageInspector_SetTraceData(New Object() {comboBox, Nothing, 48058, 699, False})
        Return comboBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control243() As Global.System.Web.UI.LiteralControl
        ' Follows the same close-then-open pattern as the C3 markup, but for row C4. All three
        ' cells carry the alternateRow class, so the rows in this class alternate: C3 plain, C4
        ' alternate, C5 plain, C6 alternate. Adding a row in between means moving that class to
        ' keep the striping.
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "                                </td>" & vbCrLf &
            "                            </tr>" & vbCrLf &
            "                            <tr>" & vbCrLf &
            "                                <td class=""alternateRow"" style=""text-align: center;"">C4</td>" & vbCrLf &
            "                                <td class=""alternateRow"">" & vbCrLf &
            "                                    <div class=""SettingDescription"">Stack the data points on top of each other for the Password Statistics Chart</div>" & vbCrLf &
            "                                    <i>You can stack the two types of audit queries on top of, or beside each other</i>" & vbCrLf &
            "                                </td>" & vbCrLf &
            "                                <td class=""alternateRow"">" & vbCrLf &
            "                                    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 48757, 670, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control245() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Ignore"
        item.Value = ""
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 49674, 50, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control246() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "True"
        ' The values "True" and "False" are strings that match the output of Boolean.ToString.
        ' Boolean.Parse on the selected value therefore works for these two items. The Ignore
        ' entry's value is neither, so it has to be handled before any such parse.
        item.Value = "True"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 49770, 52, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control247() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "False"
        ' Like True, the value keeps its capitalised form, so case-sensitive string comparisons
        ' must use "False" exactly.
        item.Value = "False"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 49868, 54, False})
        Return item
    End Function

    ''' <summary>
    ''' Fills the stacking option list in a fixed order: Ignore at index 0, True at 1 and False at
    ''' 2.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control244(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        Dim ignoreItem As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control245()
        __ctrl.Add(ignoreItem)
        Dim trueItem As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control246()
        __ctrl.Add(trueItem)
        Dim falseItem As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control247()
        __ctrl.Add(falseItem)
    End Sub

    ''' <summary>
    ''' Builds the StatisticsGraphStacked box, configured identically to the other combo boxes apart
    ''' from its ID, field and items.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlStatisticsGraphStacked() As Global.Telerik.Web.UI.RadComboBox
        Dim comboBox As New Global.Telerik.Web.UI.RadComboBox()
        Me.StatisticsGraphStacked = comboBox
        comboBox.ApplyStyleSheetSkin(Me)
        comboBox.ID = "StatisticsGraphStacked"
        comboBox.Skin = "Metro"
        comboBox.Width = New Global.System.Web.UI.WebControls.Unit(300.0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        comboBox.AutoPostBack = True
        comboBox.CausesValidation = False
        comboBox.MaxHeight = New Global.System.Web.UI.WebControls.Unit(220.0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' Filled from __BuildControl__control244, the three-entry Ignore/True/False list.
        Me.__BuildControl__control244(comboBox.Items)
        Me.__PageInspector_SetTraceData(New Object() {comboBox, Nothing, 49427, 605, False})
        Return comboBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control248() As Global.System.Web.UI.LiteralControl
        ' Row C5 markup uses the same structure as C3 and has no alternateRow class, keeping the
        ' plain/alternate striping intact.
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "                                </td>" & vbCrLf &
            "                            </tr>" & vbCrLf &
            "                            <tr>" & vbCrLf &
            "                                <td style=""text-align: center;"">C5</td>" & vbCrLf &
            "                                <td>" & vbCrLf &
            "                                    <div class=""SettingDescription"">Select the color theme for the Password Statistics Chart</div>" & vbCrLf &
            "                                    <i>Select the color theme for the chart</i>" & vbCrLf &
            "                                </td>" & vbCrLf &
            "                                <td>" & vbCrLf &
            "                                    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 50032, 547, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control250() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Ignore"
        ' Each list builds its own Ignore item with the same text and value, rather than sharing
        ' one item between lists.
        item.Value = ""
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 50824, 50, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control251() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Default"
        ' Theme values are lower case with spaces removed. For example, "Blue Opal" is stored as
        ' "blueopal" and "Metro Black" as "metroblack". Code that selects a theme by value must
        ' use these forms, not the display text.
        item.Value = "default"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 50920, 58, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control252() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Blue Opal"
        item.Value = "blueopal"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 51024, 61, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control253() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Bootstrap"
        item.Value = "bootstrap"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 51131, 62, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control254() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Silver"
        item.Value = "silver"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 51239, 56, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control255() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Uniform"
        item.Value = "uniform"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 51341, 58, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control256() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Metro"
        item.Value = "metro"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 51445, 54, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control257() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Black"
        item.Value = "black"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 51545, 54, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control258() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Metro Black"
        ' Two-word labels collapse to one word in the value, so "Metro Black" and "Metro" stay
        ' distinct as "metroblack" and "metro".
        item.Value = "metroblack"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 51645, 65, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control259() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "High Contrast"
        ' Same rule: "High Contrast" is read back as "highcontrast".
        item.Value = "highcontrast"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 51756, 69, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control260() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Moonlight"
        item.Value = "moonlight"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 51871, 62, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control261() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Flat"
        item.Value = "flat"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 51979, 52, False})
        Return item
    End Function

    ''' <summary>
    ''' Fills the theme list with twelve items in a fixed order: Ignore at index 0, Default at 1,
    ''' Blue Opal at 2, and so on through Flat at 11. Code that selects by index depends on this
    ''' sequence.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control249(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        Dim ignoreItem As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control250()
        __ctrl.Add(ignoreItem)
        Dim defaultItem As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control251()
        __ctrl.Add(defaultItem)
        Dim blueOpalItem As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control252()
        __ctrl.Add(blueOpalItem)
        Dim bootstrapItem As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control253()
        __ctrl.Add(bootstrapItem)
        Dim silverItem As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control254()
        __ctrl.Add(silverItem)
        Dim uniformItem As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control255()
        __ctrl.Add(uniformItem)
        Dim metroItem As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control256()
        __ctrl.Add(metroItem)
        Dim blackItem As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control257()
        __ctrl.Add(blackItem)
        Dim metroBlackItem As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control258()
        __ctrl.Add(metroBlackItem)
        Dim highContrastItem As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control259()
        __ctrl.Add(highContrastItem)
        Dim moonlightItem As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control260()
        __ctrl.Add(moonlightItem)
        Dim flatItem As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control261()
        __ctrl.Add(flatItem)
    End Sub

    ''' <summary>
    ''' Builds the StatisticsGraphTheme box, the longest list in this class. With twelve entries it
    ''' is the one whose open list can reach the 220-pixel MaxHeight cap.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlStatisticsGraphTheme() As Global.Telerik.Web.UI.RadComboBox
        Dim comboBox As New Global.Telerik.Web.UI.RadComboBox()
        Me.StatisticsGraphTheme = comboBox
        comboBox.ApplyStyleSheetSkin(Me)
        comboBox.ID = "StatisticsGraphTheme"
        comboBox.Skin = "Metro"
        comboBox.Width = New Global.System.Web.UI.WebControls.Unit(300.0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        comboBox.AutoPostBack = True
        comboBox.CausesValidation = False
        comboBox.MaxHeight = New Global.System.Web.UI.WebControls.Unit(220.0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' Filled from __BuildControl__control249, the twelve-entry theme list built above.
        Me.__BuildControl__control249(comboBox.Items)
        Me.__PageInspector_SetTraceData(New Object() {comboBox, Nothing, 50579, 1562, False})
        Return comboBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control262() As Global.System.Web.UI.LiteralControl
        ' Row C6 markup for the default sort column, using the alternateRow class like C4 and the
        ' same open-cell ending as the other literals.
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "                                </td>" & vbCrLf &
            "                            </tr>" & vbCrLf &
            "                            <tr>" & vbCrLf &
            "                                <td class=""alternateRow"" style=""text-align: center;"">C6</td>" & vbCrLf &
            "                                <td class=""alternateRow"">" & vbCrLf &
            "                                    <div class=""SettingDescription"">Sort the Search Results and Favorite Passwords grids by the following column</div>" & vbCrLf &
            "                                    <i>Select the default column to sort by when viewing Passwords in the grid</i>" & vbCrLf &
            "                                </td>" & vbCrLf &
            "                                <td class=""alternateRow"">" & vbCrLf &
            "                                    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 52141, 665, True})
        Return literal
    End Function

    ''' <summary>
    ''' First entry of the sort column choices. Like the Ignore items, it has a value distinct from
    ''' every column name, so "no sorting" can be told apart from a real column.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control264() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Do not sort by default"
        ' Only this item is italic, which sets the "Do not sort by default" choice apart visually
        ' from the column names listed below it.
        item.Font.Italic = True
        item.Value = ""
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 53076, 85, False})
        Return item
    End Function

    ''' <summary>
    ''' Builds a separator item. IsSeparator makes the combo box render it as a divider instead of a
    ''' choice. Unlike every other item here, no Value is set.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control265() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = ""
        item.IsSeparator = True
        ' The BaseColor class comes from the page's stylesheets and gives the divider its
        ' appearance.
        item.CssClass = "BaseColor"
        ' RadComboBoxItem is reached through IAttributeAccessor to write a raw style attribute.
        ' The !important flag lets the 10-pixel height override non-important height rules from
        ' the skin's stylesheet.
        DirectCast(item, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "height: 10px !important;")
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 53207, 108, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control266() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Title"
        ' Sort column values equal their displayed text with its exact casing, such as "Title" and
        ' "UserName". Whatever consumes the selected value receives these literal names.
        item.Value = "Title"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 53361, 54, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control267() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "UserName"
        ' UserName keeps its internal capital N in both text and value, so a case-sensitive
        ' comparison must match "UserName" exactly.
        item.Value = "UserName"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 53461, 60, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control268() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Description"
        item.Value = "Description"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 53567, 66, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control269() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "URL"
        ' URL is stored in upper case, matching its label, unlike the lower-cased chart style and
        ' theme values.
        item.Value = "URL"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 53679, 50, False})
        Return item
    End Function

End Class
End Namespace
