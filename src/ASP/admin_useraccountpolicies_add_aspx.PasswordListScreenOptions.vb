Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class admin_useraccountpolicies_add_aspx
    Inherits Global.admin_useraccountpolicies_add

    ''' <summary>
    ''' Builds the RA_ShowHeader drop-down and returns it to the caller that places it in the page's
    ''' tree. It stores the instance in the page field first, then applies the skin and fixed
    ''' settings, fills the items and records trace data. The marker attribute tells the debugger to
    ''' step over this method rather than into it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRA_ShowHeader() As Global.Telerik.Web.UI.RadComboBox
        Dim combo As Global.Telerik.Web.UI.RadComboBox = New Global.Telerik.Web.UI.RadComboBox()
        ' The field is assigned before any property is set, so page code that reads RA_ShowHeader
        ' gets this exact instance. Swapping it for another combo after this point would leave the
        ' field and the rendered control out of step.
        Me.RA_ShowHeader = combo
        ' Applying the stylesheet skin before the explicit settings means the ID, Skin, sizes and
        ' postback flags set below override any theme values for the same properties.
        combo.ApplyStyleSheetSkin(Me)
        combo.ID = "RA_ShowHeader"
        combo.Skin = "Metro"
        ' Width and MaxHeight use the same pixel units as the other combos in this table, so the
        ' value column stays aligned: 300 pixels wide, with the drop-down list capped at 220
        ' pixels tall.
        combo.Width = New System.Web.UI.WebControls.Unit(300.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ' Each selection change posts the page back at once, and CausesValidation False keeps the
        ' page's validators from running on that postback.
        combo.AutoPostBack = True
        combo.CausesValidation = False
        combo.MaxHeight = New System.Web.UI.WebControls.Unit(220.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ' Items are added only after the combo is configured, into its own Items collection, by
        ' the separate builder named here.
        Me.__BuildControl__control175(combo.Items)
        ' The trace call receives the control, Nothing, two integers and a flag. The flag is False
        ' for every combo and item in this file and True for every literal.
        Me.__PageInspector_SetTraceData(New Object() {combo, Nothing, 33634, 596, False})
        Return combo
    End Function

    ''' <summary>
    ''' Returns the static HTML between the RA_ShowHeader cell and the RA_Visible cell. It closes
    ''' the current cell and row and opens row B4 with the alternateRow class. It then writes the
    ''' description cell and opens the third cell, which the next control fills. The text must stay
    ''' balanced with the fragments on either side, or the table markup breaks.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control179() As System.Web.UI.LiteralControl
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                            <tr>" & vbCrLf & "                                <td class=""alternateRow"" style=""text-align: center;"">B4</td>" & vbCrLf & "                                <td class=""alternateRow"">" & vbCrLf & "                                    <div class=""SettingDescription"">Make the Recent Activity Grid visible to the user</div>" & vbCrLf & "                                    <i>This is all the Auditing data for the selected Password List</i>" & vbCrLf & "                                </td>" & vbCrLf & "                                <td class=""alternateRow"">" & vbCrLf & "                                    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 34230, 627, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the first option for RA_Visible. Its Value is the empty string, while the other two
    ''' options carry "True" and "False", so code that reads SelectedValue can tell this choice
    ''' apart from the two boolean strings.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control181() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Ignore"
        item.Value = ""
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 35092, 50, False})
        Return item
    End Function

    ''' <summary>
    ''' Text and Value are the same string, so the displayed label and the posted value match
    ''' exactly, including their capitalisation.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control182() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "True"
        item.Value = "True"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 35188, 52, False})
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control183() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "False"
        item.Value = "False"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 35286, 54, False})
        Return item
    End Function

    ''' <summary>
    ''' Adds the three options in a fixed order, and that order is the display order: Ignore at
    ''' index 0, True at 1 and False at 2. Code that selects by index depends on this sequence.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control180(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        Dim item1 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control181()
        __ctrl.Add(item1)
        Dim item2 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control182()
        __ctrl.Add(item2)
        Dim item3 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control183()
        __ctrl.Add(item3)
    End Sub

    ''' <summary>
    ''' Same shape as the RA_ShowHeader builder: it assigns the RA_Visible field, applies the skin,
    ''' sets the same 300 by 220 pixel sizing and silent postback, and then fills the options.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRA_Visible() As Global.Telerik.Web.UI.RadComboBox
        Dim combo As Global.Telerik.Web.UI.RadComboBox = New Global.Telerik.Web.UI.RadComboBox()
        Me.RA_Visible = combo
        combo.ApplyStyleSheetSkin(Me)
        combo.ID = "RA_Visible"
        combo.Skin = "Metro"
        combo.Width = New System.Web.UI.WebControls.Unit(300.0R, System.Web.UI.WebControls.UnitType.Pixel)
        combo.AutoPostBack = True
        combo.CausesValidation = False
        combo.MaxHeight = New System.Web.UI.WebControls.Unit(220.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ' Passes the combo's own Items collection, so the three options are owned by RA_Visible
        ' and are not shared with the other combos that have identical options.
        Me.__BuildControl__control180(combo.Items)
        Me.__PageInspector_SetTraceData(New Object() {combo, Nothing, 34857, 593, False})
        Return combo
    End Function

    ''' <summary>
    ''' Closes the RA_Visible cell and row and opens row B5. This row has no alternateRow class, so
    ''' the shading alternates between rows, and the open third cell is where PagerStyle renders.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control184() As System.Web.UI.LiteralControl
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                            <tr>" & vbCrLf & "                                <td style=""text-align: center;"">B5</td>" & vbCrLf & "                                <td>" & vbCrLf & "                                    <div class=""SettingDescription"">Selects the Paging Style controls for Password and Recent Activity grids</div>" & vbCrLf & "                                    <i>Paging controls appear when there are more records to display than currently visible in the Grid</i>" & vbCrLf & "                                </td>" & vbCrLf & "                                <td>" & vbCrLf & "                                    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 35450, 623, True})
        Return literal
    End Function

    ''' <summary>
    ''' Ignore again holds an empty Value. The other pager options use the numeric strings "0", "1"
    ''' and "2", so this is the only non-numeric value in the list.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control186() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Ignore"
        item.Value = ""
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 36308, 50, False})
        Return item
    End Function

    ''' <summary>
    ''' The Value is the string "0", not a number. Any code that treats it as a number must parse
    ''' SelectedValue, and the Ignore entry has no numeric value to parse.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control187() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Next Previous Buttons"
        item.Value = "0"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 36404, 66, False})
        Return item
    End Function

    ''' <summary>
    ''' Slider carries "1". The three pager values are consecutive, "0" to "2", in the same order as
    ''' they appear in the list.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control188() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Slider"
        item.Value = "1"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 36516, 51, False})
        Return item
    End Function

    ''' <summary>
    ''' Numeric Pages carries "2", the last and highest value in the pager list.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control189() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Numeric Pages"
        item.Value = "2"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 36613, 58, False})
        Return item
    End Function

    ''' <summary>
    ''' Adds the four pager options in display order: Ignore first, then the values "0", "1" and
    ''' "2". Inserting a new option anywhere but the end shifts the index of every option after it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control185(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        Dim item1 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control186()
        __ctrl.Add(item1)
        Dim item2 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control187()
        __ctrl.Add(item2)
        Dim item3 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control188()
        __ctrl.Add(item3)
        Dim item4 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control189()
        __ctrl.Add(item4)
    End Sub

    ''' <summary>
    ''' Builds the PagerStyle combo with the same skin, sizing and postback settings as the other
    ''' combos. The only differences are the field it assigns and its four-option list.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPagerStyle() As Global.Telerik.Web.UI.RadComboBox
        Dim combo As Global.Telerik.Web.UI.RadComboBox = New Global.Telerik.Web.UI.RadComboBox()
        Me.PagerStyle = combo
        combo.ApplyStyleSheetSkin(Me)
        combo.ID = "PagerStyle"
        combo.Skin = "Metro"
        combo.Width = New System.Web.UI.WebControls.Unit(300.0R, System.Web.UI.WebControls.UnitType.Pixel)
        combo.AutoPostBack = True
        combo.CausesValidation = False
        combo.MaxHeight = New System.Web.UI.WebControls.Unit(220.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ' The list is filled after the sizing is set. Because MaxHeight is capped at 220 pixels,
        ' longer lists scroll inside the drop-down rather than growing past that height.
        Me.__BuildControl__control185(combo.Items)
        Me.__PageInspector_SetTraceData(New Object() {combo, Nothing, 36073, 708, False})
        Return combo
    End Function

    ''' <summary>
    ''' Closes the PagerStyle cell and opens row B6, which returns to the alternateRow class. This
    ''' keeps the shading alternating with the unclassed B5 row above it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control190() As System.Web.UI.LiteralControl
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                            <tr>" & vbCrLf & "                                <td class=""alternateRow"" style=""text-align: center;"">B6</td>" & vbCrLf & "                                <td class=""alternateRow"">" & vbCrLf & "                                    <div class=""SettingDescription"">Make the Pie Charts visible to the user</div>" & vbCrLf & "                                    <i>Pie Charts on the right-hand side of the page</i>" & vbCrLf & "                                </td>" & vbCrLf & "                                <td class=""alternateRow"">" & vbCrLf & "                                    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 36781, 602, True})
        Return literal
    End Function

    ''' <summary>
    ''' The first Charts_Visible option uses the same empty-Value Ignore pattern as the other option
    ''' lists in this table.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control192() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Ignore"
        item.Value = ""
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 37622, 50, False})
        Return item
    End Function

    ''' <summary>
    ''' The same "True" text and value as the RA_Visible list, but built as a separate instance,
    ''' because one item cannot sit in two collections at once.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control193() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "True"
        item.Value = "True"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 37718, 52, False})
        Return item
    End Function

    ''' <summary>
    ''' "False" completes the same three-way choice used for RA_Visible: an empty value, "True" or
    ''' "False".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control194() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "False"
        item.Value = "False"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 37816, 54, False})
        Return item
    End Function

    ''' <summary>
    ''' The order is Ignore, True, False, matching the other boolean list, so both combos expose the
    ''' same indexes for the same meanings.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control191(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        Dim item1 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control192()
        __ctrl.Add(item1)
        Dim item2 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control193()
        __ctrl.Add(item2)
        Dim item3 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control194()
        __ctrl.Add(item3)
    End Sub

    ''' <summary>
    ''' Assigns the Charts_Visible field and configures that combo with the shared settings. It then
    ''' fills the combo with its own freshly built option set.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCharts_Visible() As Global.Telerik.Web.UI.RadComboBox
        Dim combo As Global.Telerik.Web.UI.RadComboBox = New Global.Telerik.Web.UI.RadComboBox()
        Me.Charts_Visible = combo
        combo.ApplyStyleSheetSkin(Me)
        combo.ID = "Charts_Visible"
        combo.Skin = "Metro"
        combo.Width = New System.Web.UI.WebControls.Unit(300.0R, System.Web.UI.WebControls.UnitType.Pixel)
        combo.AutoPostBack = True
        combo.CausesValidation = False
        combo.MaxHeight = New System.Web.UI.WebControls.Unit(220.0R, System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control191(combo.Items)
        Me.__PageInspector_SetTraceData(New Object() {combo, Nothing, 37383, 597, False})
        Return combo
    End Function

    ''' <summary>
    ''' Closes the Charts_Visible cell and row and opens row B7 without the alternateRow class. The
    ''' open third cell is where the sort-column combo follows.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control195() As System.Web.UI.LiteralControl
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                            </tr> " & vbCrLf & "                            <tr>" & vbCrLf & "                                <td style=""text-align: center;"">B7</td>" & vbCrLf & "                                <td>" & vbCrLf & "                                    <div class=""SettingDescription"">Sort the grid by the following column</div>" & vbCrLf & "                                    <i>Select the default column to sort by when viewing Passwords in the grid</i>" & vbCrLf & "                                </td>" & vbCrLf & "                                <td>" & vbCrLf & "                                    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 37980, 564, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the first sort option. Its Value is the empty string, and its italic font visually
    ''' separates it from the column names listed after the separator.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control197() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Do not sort by default"
        ' The font is set after ApplyStyleSheetSkin, so the italic style wins over any font style
        ' coming from the theme.
        item.Font.Italic = True
        item.Value = ""
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 38816, 85, False})
        Return item
    End Function

    ''' <summary>
    ''' Builds a non-selectable divider with no text and no Value. It sits between the no-sort
    ''' choice and the column names.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control198() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = ""
        item.IsSeparator = True
        ' The BaseColor CSS class styles the divider, and it renders alongside any styles that
        ' come from the combo's skin.
        item.CssClass = "BaseColor"
        ' The inline style is written through IAttributeAccessor as a raw HTML attribute. The
        ' !important flag lets this 10-pixel height override height rules from the skin or the CSS
        ' class.
        CType(item, System.Web.UI.IAttributeAccessor).SetAttribute("style", "height: 10px !important;")
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 38947, 108, False})
        Return item
    End Function

    ''' <summary>
    ''' From this item onward, each sort option's Text and Value are the same column name. The
    ''' posted value is therefore the exact label shown, here "Title".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control199() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Title"
        item.Value = "Title"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 39101, 54, False})
        Return item
    End Function

    ''' <summary>
    ''' UserName follows Title. Text and Value stay identical, so renaming the label also changes
    ''' the value that reaches the code reading the selection.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control200() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "UserName"
        item.Value = "UserName"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 39201, 60, False})
        Return item
    End Function

    ''' <summary>
    ''' Description uses the same identical Text and Value pattern as the other column options.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control201() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Description"
        item.Value = "Description"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 39307, 66, False})
        Return item
    End Function

    ''' <summary>
    ''' URL keeps its upper-case spelling in both Text and Value. Any code comparing the selected
    ''' value with a column name must match that case unless the comparison ignores case.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control202() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "URL"
        item.Value = "URL"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 39419, 50, False})
        Return item
    End Function

    ''' <summary>
    ''' ExpiryDate is written as one word with no space, in both the label and the value.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control203() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "ExpiryDate"
        item.Value = "ExpiryDate"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 39515, 64, False})
        Return item
    End Function

    ''' <summary>
    ''' The first of the numbered generic columns. The digit is part of both strings, so
    ''' "GenericField1" through "GenericField9" are distinct values.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control204() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "GenericField1"
        item.Value = "GenericField1"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 39625, 70, False})
        Return item
    End Function

    ''' <summary>
    ''' GenericField2 follows the same pattern, differing from its neighbours only by the trailing
    ''' digit.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control205() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "GenericField2"
        item.Value = "GenericField2"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 39741, 70, False})
        Return item
    End Function

    ''' <summary>
    ''' GenericField3 uses the same naming, with the digit placed directly after the word.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control206() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "GenericField3"
        item.Value = "GenericField3"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 39857, 70, False})
        Return item
    End Function

    ''' <summary>
    ''' GenericField4 keeps the identical Text and Value pattern of the numbered columns.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control207() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "GenericField4"
        item.Value = "GenericField4"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 39973, 70, False})
        Return item
    End Function

    ''' <summary>
    ''' GenericField5, with the same layout and styling as the other column options.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control208() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "GenericField5"
        item.Value = "GenericField5"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 40089, 70, False})
        Return item
    End Function

    ''' <summary>
    ''' GenericField6. Like the other options, it applies the page skin before setting its text, so
    ''' the theme cannot override the label.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control209() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "GenericField6"
        item.Value = "GenericField6"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 40205, 70, False})
        Return item
    End Function

    ''' <summary>
    ''' GenericField7 uses the same pattern as the rest of the series.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control210() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "GenericField7"
        item.Value = "GenericField7"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 40321, 70, False})
        Return item
    End Function

    ''' <summary>
    ''' GenericField8, built like the other numbered options.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control211() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "GenericField8"
        item.Value = "GenericField8"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 40437, 70, False})
        Return item
    End Function

    ''' <summary>
    ''' GenericField9 is the highest-numbered generic column here. Its text is a single digit, so no
    ''' two names in the series are prefixes of one another with digits.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control212() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "GenericField9"
        item.Value = "GenericField9"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 40553, 70, False})
        Return item
    End Function

End Class
End Namespace
