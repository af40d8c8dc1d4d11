Namespace ASP
Partial Public Class admin_useraccountpolicies_add_aspx
    Inherits Global.admin_useraccountpolicies_add

    ''' <summary>
    ''' Builds the last of the seventeen sort options for SortPasswordListGrids. The skin is applied
    ''' before Text and Value are set, so these explicit values win over anything the stylesheet
    ''' theme supplies. Text and Value are the same string, so whatever reads the selected value
    ''' sees exactly the label the user picked.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control213() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "GenericField10"

        __ctrl.Value = "GenericField10"

        ' Called only after every property is set, so the object it receives is fully configured.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 40669, 72, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control196 fills the items of SortPasswordListGrids.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control196(ByVal __ctrl As Telerik.Web.UI.RadComboBoxItemCollection)

        Dim __ctrl1 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control197
        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control198
        __ctrl.Add(__ctrl2)

        Dim __ctrl3 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control199
        __ctrl.Add(__ctrl3)

        Dim __ctrl4 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control200
        __ctrl.Add(__ctrl4)

        Dim __ctrl5 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control201
        __ctrl.Add(__ctrl5)

        Dim __ctrl6 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control202
        __ctrl.Add(__ctrl6)

        Dim __ctrl7 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control203
        __ctrl.Add(__ctrl7)

        Dim __ctrl8 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control204
        __ctrl.Add(__ctrl8)

        Dim __ctrl9 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control205
        __ctrl.Add(__ctrl9)

        Dim __ctrl10 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control206
        __ctrl.Add(__ctrl10)

        Dim __ctrl11 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control207
        __ctrl.Add(__ctrl11)

        Dim __ctrl12 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control208
        __ctrl.Add(__ctrl12)

        Dim __ctrl13 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control209
        __ctrl.Add(__ctrl13)

        Dim __ctrl14 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control210
        __ctrl.Add(__ctrl14)

        Dim __ctrl15 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control211
        __ctrl.Add(__ctrl15)

        Dim __ctrl16 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control212
        __ctrl.Add(__ctrl16)

        Dim __ctrl17 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control213
        __ctrl.Add(__ctrl17)
    End Sub

    '''<summary>
    '''__BuildControlSortPasswordListGrids builds the instance SortPasswordListGrids.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlSortPasswordListGrids() As Telerik.Web.UI.RadComboBox

        Dim __ctrl As Telerik.Web.UI.RadComboBox

        __ctrl = New Telerik.Web.UI.RadComboBox

        ' The page field is assigned before anything else, so other page code referring to
        ' SortPasswordListGrids works with this same instance that is added to the tab.
        Me.SortPasswordListGrids = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "SortPasswordListGrids"

        __ctrl.Skin = "Metro"

        __ctrl.Width = New System.Web.UI.WebControls.Unit(300, System.Web.UI.WebControls.UnitType.Pixel)

        ' With AutoPostBack on, changing the selection posts the page back at once, without a
        ' separate submit.
        __ctrl.AutoPostBack = True

        ' CausesValidation is off, so that automatic postback does not run the page's validators
        ' and is not blocked by invalid fields elsewhere on the form.
        __ctrl.CausesValidation = False

        ' Caps the height of the open dropdown at 220 pixels. With seventeen items, the list can
        ' scroll instead of growing past that height.
        __ctrl.MaxHeight = New System.Web.UI.WebControls.Unit(220, System.Web.UI.WebControls.UnitType.Pixel)

        ' Adds a raw inline style attribute. Unlike the PieChartTheme combo, this one is given 5
        ' pixels of top padding.
        __ctrl.Attributes.Add("style", "padding-top: 5px;")

        ' Items are filled after the control's own properties are set. The builder adds directly
        ' into this control's Items collection, so the combo owns the items it creates.
        Me.__BuildControl__control196(__ctrl.Items)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 38544, 2307, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Closes the value cell of the previous settings row and opens row B8, with its description
    ''' and help text. The markup ends inside an open value cell, so the control added right after
    ''' it (PieChartTheme) is rendered inside that cell.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control214() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(ControlChars.NewLine & "                                </td>" & ControlChars.NewLine & "                            </tr>" & ControlChars.NewLine & "                            <tr>" & ControlChars.NewLine & "                                <td class=""alternateRow"" style=""text-align: center;"">B8</td>" & ControlChars.NewLine & "                                <td class=""alternateRow"">" & ControlChars.NewLine & "                                    <div class=""SettingDescription"">Select the color theme for the Pie Charts</div>" & ControlChars.NewLine & "                                    <i>Select the color theme for the chart</i>" & ControlChars.NewLine & "                                </td>" & ControlChars.NewLine & "                                 <td class=""alternateRow"">" & ControlChars.NewLine & "                                    ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 40851, 596, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' First pie chart theme item. Its Text is "Ignore" and its Value is left empty, unlike every
    ''' other item in the list, whose Value holds a lowercase theme key.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control216() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Ignore"

        __ctrl.Value = ""

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 41685, 50, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item for the "Default" theme. Each theme item follows the same pattern: Text is the display
    ''' label, and Value is that label in lowercase with spaces removed.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control217() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Default"

        __ctrl.Value = "default"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 41781, 58, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' For example, the label "Blue Opal" becomes the value "blueopal". Code comparing the selected
    ''' value must use this lowercase, space-free form, not the label.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control218() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Blue Opal"

        __ctrl.Value = "blueopal"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 41885, 61, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control219() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Bootstrap"

        __ctrl.Value = "bootstrap"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 41992, 62, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control220() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Silver"

        __ctrl.Value = "silver"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 42100, 56, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control221() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Uniform"

        __ctrl.Value = "uniform"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 42202, 58, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control222() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Metro"

        __ctrl.Value = "metro"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 42306, 54, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control223() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Black"

        __ctrl.Value = "black"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 42406, 54, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' The two-word label "Metro Black" maps to "metroblack". The space is dropped rather than
    ''' replaced.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control224() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Metro Black"

        __ctrl.Value = "metroblack"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 42506, 65, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' "High Contrast" likewise maps to "highcontrast".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control225() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "High Contrast"

        __ctrl.Value = "highcontrast"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 42617, 69, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control226() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Moonlight"

        __ctrl.Value = "moonlight"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 42732, 62, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control227() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Flat"

        __ctrl.Value = "flat"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 42840, 52, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control215 fills the items of PieChartTheme.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control215(ByVal __ctrl As Telerik.Web.UI.RadComboBoxItemCollection)

        Dim __ctrl1 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control216
        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control217
        __ctrl.Add(__ctrl2)

        Dim __ctrl3 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control218
        __ctrl.Add(__ctrl3)

        Dim __ctrl4 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control219
        __ctrl.Add(__ctrl4)

        Dim __ctrl5 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control220
        __ctrl.Add(__ctrl5)

        Dim __ctrl6 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control221
        __ctrl.Add(__ctrl6)

        Dim __ctrl7 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control222
        __ctrl.Add(__ctrl7)

        Dim __ctrl8 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control223
        __ctrl.Add(__ctrl8)

        Dim __ctrl9 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control224
        __ctrl.Add(__ctrl9)

        Dim __ctrl10 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control225
        __ctrl.Add(__ctrl10)

        Dim __ctrl11 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control226
        __ctrl.Add(__ctrl11)

        Dim __ctrl12 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control227
        __ctrl.Add(__ctrl12)
    End Sub

    '''<summary>
    '''__BuildControlPieChartTheme builds the instance PieChartTheme.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlPieChartTheme() As Telerik.Web.UI.RadComboBox

        Dim __ctrl As Telerik.Web.UI.RadComboBox

        __ctrl = New Telerik.Web.UI.RadComboBox

        ' Assigned to the page field first, so the page's PieChartTheme member is this instance.
        Me.PieChartTheme = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "PieChartTheme"

        __ctrl.Skin = "Metro"

        __ctrl.Width = New System.Web.UI.WebControls.Unit(300, System.Web.UI.WebControls.UnitType.Pixel)

        ' Posts back as soon as a theme is picked. Because validation is off, the postback is not
        ' stopped by other invalid inputs on the page.
        __ctrl.AutoPostBack = True

        __ctrl.CausesValidation = False

        __ctrl.MaxHeight = New System.Web.UI.WebControls.Unit(220, System.Web.UI.WebControls.UnitType.Pixel)

        ' Fills Items after configuration. The twelve-item list fits under the 220-pixel MaxHeight
        ' or scrolls within it.
        Me.__BuildControl__control215(__ctrl.Items)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 41447, 1555, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Closes the B8 value cell and row, then the settings table and the padding div that wrap this
    ''' tab's content. It is the final child added to RadPageView2.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control228() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(ControlChars.NewLine & "                                </td>" & ControlChars.NewLine & "                            </tr>" & ControlChars.NewLine & "                        </table>" & ControlChars.NewLine & "                    </div>" & ControlChars.NewLine & "                ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 43002, 154, True})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlRadPageView2 builds the instance RadPageView2.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRadPageView2() As Telerik.Web.UI.RadPageView

        Dim __ctrl As Telerik.Web.UI.RadPageView

        __ctrl = New Telerik.Web.UI.RadPageView

        ' The page field is set before any children are built, so RadPageView2 refers to this
        ' instance while its contents are being added.
        Me.RadPageView2 = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "RadPageView2"

        Dim __ctrl1 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control164
        ' Children are added through IParserAccessor.AddParsedSubObject, the same path ASP.NET
        ' uses for markup it parses. Each one is appended to the view's children in call order,
        ' and that is the order in which they render.
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(__ctrl1)

        ' Each combo builder also assigns its own page field, for example P_ShowHeader, so
        ' building the view is what populates those members.
        Dim __ctrl2 As Telerik.Web.UI.RadComboBox = Me.__BuildControlP_ShowHeader
        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control169
        __parser.AddParsedSubObject(__ctrl3)

        Dim __ctrl4 As Telerik.Web.UI.RadComboBox = Me.__BuildControlP_ShowFilters
        __parser.AddParsedSubObject(__ctrl4)

        Dim __ctrl5 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control174
        __parser.AddParsedSubObject(__ctrl5)

        Dim __ctrl6 As Telerik.Web.UI.RadComboBox = Me.__BuildControlRA_ShowHeader
        __parser.AddParsedSubObject(__ctrl6)

        Dim __ctrl7 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control179
        __parser.AddParsedSubObject(__ctrl7)

        Dim __ctrl8 As Telerik.Web.UI.RadComboBox = Me.__BuildControlRA_Visible
        __parser.AddParsedSubObject(__ctrl8)

        Dim __ctrl9 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control184
        __parser.AddParsedSubObject(__ctrl9)

        Dim __ctrl10 As Telerik.Web.UI.RadComboBox = Me.__BuildControlPagerStyle
        __parser.AddParsedSubObject(__ctrl10)

        Dim __ctrl11 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control190
        __parser.AddParsedSubObject(__ctrl11)

        Dim __ctrl12 As Telerik.Web.UI.RadComboBox = Me.__BuildControlCharts_Visible
        __parser.AddParsedSubObject(__ctrl12)

        Dim __ctrl13 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control195
        __parser.AddParsedSubObject(__ctrl13)

        ' The sort selector is placed after the literal from control195 and before control214,
        ' which closes its row and opens row B8.
        Dim __ctrl14 As Telerik.Web.UI.RadComboBox = Me.__BuildControlSortPasswordListGrids
        __parser.AddParsedSubObject(__ctrl14)

        Dim __ctrl15 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control214
        __parser.AddParsedSubObject(__ctrl15)

        ' The theme selector sits between control214, which opens its cell, and control228, which
        ' closes the cell, the table and the tab's wrapper div.
        Dim __ctrl16 As Telerik.Web.UI.RadComboBox = Me.__BuildControlPieChartTheme
        __parser.AddParsedSubObject(__ctrl16)

        Dim __ctrl17 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control228
        __parser.AddParsedSubObject(__ctrl17)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 30061, 13117, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Emits only whitespace and two HTML comments that mark where one tab's markup ends and the
    ''' next begins. These comments are sent to the browser but produce no visible output.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control229() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(ControlChars.NewLine & "                <!-- End of Password List Screen Options Tab -->" & ControlChars.NewLine & ControlChars.NewLine & "                <!-- Beginning of Home Page Screen Options Tab -->" & ControlChars.NewLine & "                ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 43178, 154, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Opens the padded container for the home page options, the intro sentence and the settings
    ''' table with its header row, then row C1 for the dashboard layout. The markup ends inside the
    ''' first cell of a nested 340-pixel layout table, so DockSettings renders there.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control230() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(ControlChars.NewLine & "                    <div style=""padding: 15px;"">" & ControlChars.NewLine & ControlChars.NewLine & "                        Each of the options below relate to the settings the users sees when they click on the 'Screen Options' button for the Password Home page.<br /><br />" & ControlChars.NewLine & ControlChars.NewLine & "                        <table cellpadding=""0"" cellspacing=""0"" class=""mystyle"" style=""width: 100%;"">" & ControlChars.NewLine & "                            <tr>" & ControlChars.NewLine & "                                <td style=""width: 60px; text-align: center;"">Setting ID</td>" & ControlChars.NewLine & "                                <td style=""width: 440px;"">Setting</td>" & ControlChars.NewLine & "                                <td style=""width: 200px;"">Value</td>" & ControlChars.NewLine & "                            </tr>" & ControlChars.NewLine & "                            <tr>" & ControlChars.NewLine & "                                <td style=""text-align: center;"">C1</td>" & ControlChars.NewLine & "                                <td>" & ControlChars.NewLine & "                                    <div class=""SettingDescription"">Dashboard Layout Settings</div>" & ControlChars.NewLine & "                                    <i>Use the icon to the right to organise Zones and Panels. Do not try to modify the data in this textbox manually</i>" & ControlChars.NewLine & "                                </td>" & ControlChars.NewLine & "                                <td>" & ControlChars.NewLine & "                                    <table style=""width: 340px; border: 0px; padding: 0px; border-width: 0px; border-style: none;"">" & ControlChars.NewLine & "                                        <tr>" & ControlChars.NewLine & "                                            <td style=""margin: 0; padding: 0px; border-width: 0px; border-style: none;"">" & ControlChars.NewLine & "                                                ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 43386, 1466, True})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlDockSettings builds the instance DockSettings.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlDockSettings() As Global.System.Web.UI.WebControls.TextBox

        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

        __ctrl = New Global.System.Web.UI.WebControls.TextBox

        ' Stored in the page field before configuration, so page code reading DockSettings gets
        ' this instance.
        Me.DockSettings = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "DockSettings"

        ' A width of 296 pixels plus the 30-pixel icon cell that follows comes to 326 pixels,
        ' which fits inside the 340-pixel nested table the literal opened.
        __ctrl.Width = New System.Web.UI.WebControls.Unit(296, System.Web.UI.WebControls.UnitType.Pixel)

        ' AutoPostBack on a TextBox posts back when the text has changed and the box loses focus.
        ' It does not post back on each keystroke.
        __ctrl.AutoPostBack = True

        ' MaxLength is rendered as the input's maxlength attribute, which the browser enforces.
        ' Server code receiving a longer value through other means is not limited by it.
        __ctrl.MaxLength = 200

        ' Validation is skipped on this box's automatic postback, as with the combo boxes on this
        ' tab.
        __ctrl.CausesValidation = False

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 44852, 135, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Closes the text box cell and opens the 30-pixel, vertically centred icon cell and an inner
    ''' div with 4 pixels of top padding. DashboardLayoutButton is rendered inside that div.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control231() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(ControlChars.NewLine & "                                            </td>" & ControlChars.NewLine & "                                            <td style=""width: 30px; margin: 0; padding: 0; border-width: 0px; border-style: none; vertical-align: middle;"">" & ControlChars.NewLine & "                                                <div style=""padding-top: 4px;"">" & ControlChars.NewLine & "                                                    ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 44987, 343, True})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlDashboardLayoutIcon builds the instance DashboardLayoutIcon.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlDashboardLayoutIcon() As Global.System.Web.UI.HtmlControls.HtmlImage

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlImage

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlImage

        Me.DashboardLayoutIcon = __ctrl

        ' DashboardLayoutButton's hover handlers select this image by the literal selector
        ' '#DashboardLayoutIcon'. Renaming this ID without changing those handler strings stops
        ' the icon from swapping on hover.
        __ctrl.ID = "DashboardLayoutIcon"

        __ctrl.Src = "/images/black-dashboard-layout-16.png"

        __ctrl.Alt = ""

        __ctrl.Attributes.Add("style", "width: 16px; height: 16px; border-style: none;")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 45819, 153, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlDashboardLayoutButton builds the instance DashboardLayoutButton.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlDashboardLayoutButton() As Global.System.Web.UI.WebControls.LinkButton

        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton

        __ctrl = New Global.System.Web.UI.WebControls.LinkButton

        Me.DashboardLayoutButton = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "DashboardLayoutButton"

        __ctrl.CssClass = "stLink"

        ' Validation is turned off for this control's postback, in case one is ever triggered.
        __ctrl.CausesValidation = False

        __ctrl.ToolTip = "Click to organise Zones and Panels"

        ' The client handler calls OpenDashboardLayout and then returns false. Returning false
        ' cancels the link's default postback, so a normal click stays in the browser and does not
        ' reach the server.
        __ctrl.OnClientClick = "OpenDashboardLayout(); return false;"

        ' Uses jQuery's $ to swap the icon to its white version while the pointer is over the
        ' link, so jQuery must be loaded on the page. The path here and the one in onmouseout must
        ' stay in step with the image's initial Src.
        __ctrl.Attributes.Add("onmouseover", "$('#DashboardLayoutIcon').attr('src', '/images/white-dashboard-layout-16.png');")

        __ctrl.Attributes.Add("onmouseout", "$('#DashboardLayoutIcon').attr('src', '/images/black-dashboard-layout-16.png');")

        ' The !important flag lets this padding override any padding set for the stLink CSS class.
        __ctrl.Attributes.Add("style", "padding: 3px 3px 0px 3px !important;")

        ' The image is added as the link's only parsed child, so it renders inside the anchor and
        ' clicking the icon triggers the link.
        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlImage = Me.__BuildControlDashboardLayoutIcon
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(__ctrl1)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 45330, 713, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Closes the icon div, the icon cell, the nested layout table and row C1, then opens row C2
    ''' for the statistics chart setting. The markup ends inside the open value cell, ready for that
    ''' row's selector.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control232() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(ControlChars.NewLine & "                                                </div>" & ControlChars.NewLine & "                                            </td>" & ControlChars.NewLine & "                                        </tr>" & ControlChars.NewLine & "                                    </table>" & ControlChars.NewLine & "                                </td>" & ControlChars.NewLine & "                            </tr>" & ControlChars.NewLine & "                            <tr>" & ControlChars.NewLine & "                                <td class=""alternateRow"" style=""text-align: center;"">C2</td>" & ControlChars.NewLine & "                                <td class=""alternateRow"">" & ControlChars.NewLine & "                                    <div class=""SettingDescription"">Show the Password Statistics Chart</div>" & ControlChars.NewLine & "                                    <i>Show or hide the chart which represents Auditing data, displayed at the bottom of the page</i>" & ControlChars.NewLine & "                                </td>" & ControlChars.NewLine & "                                <td class=""alternateRow"">" & ControlChars.NewLine & "                                    ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 46043, 842, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' First of three choices for the chart visibility setting. As with the other "Ignore" items on
    ''' this page, its Value is left empty while its Text reads "Ignore".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control234() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Ignore"

        __ctrl.Value = ""

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 47128, 50, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Text and Value are both the string "True", so the selected value arrives as text, not as a
    ''' Boolean. Reading it as a flag needs a string comparison or a parse.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control235() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "True"

        __ctrl.Value = "True"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 47224, 52, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Same pattern as the "True" item: the value is the string "False".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control236() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "False"

        __ctrl.Value = "False"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 47322, 54, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds the three visibility choices in order: "Ignore" at index 0, "True" at index 1 and
    ''' "False" at index 2. That order is also the order shown in the dropdown, so reordering these
    ''' calls changes which entry each index refers to.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control233(ByVal __ctrl As Telerik.Web.UI.RadComboBoxItemCollection)

        ' Each item is created and added before the next one is built, so a failure partway
        ' through leaves only the earlier items in the collection.
        Dim __ctrl1 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control234
        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control235
        __ctrl.Add(__ctrl2)

        Dim __ctrl3 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control236
        __ctrl.Add(__ctrl3)
    End Sub

End Class
End Namespace
