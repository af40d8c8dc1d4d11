Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP
Partial Public Class admin_useraccountpolicies_add_aspx
    Inherits Global.admin_useraccountpolicies_add


    ''' <summary>
    ''' Third entry of the PasswordsLoadOnDemand list. The user sees "No", but SelectedValue returns
    ''' the string "False". That string, unlike the label, is accepted by Boolean.Parse.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control155() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        ' ApplyStyleSheetSkin runs before Text and Value are assigned. Any values from the page's
        ' stylesheet theme skin are applied first, so the explicit assignments below take
        ' precedence over them.
        item.ApplyStyleSheetSkin(Me)
        item.Text = "No"
        item.Value = "False"
        ' Hands the finished item to the page's trace-data routine with fixed arguments and then
        ' returns the item. Nothing in this method reads those arguments back.
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 27583, 51, False})
        Return item
    End Function

    ''' <summary>
    ''' Fills the PasswordsLoadOnDemand item collection. Add appends, so the call order here is the
    ''' order of the drop-down, with control155's "No" at index 2. Swapping calls changes which item
    ''' sits at each index, which matters to any code that picks items by position.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control152(ByVal __ctrl As RadComboBoxItemCollection)
        ' The DebuggerNonUserCode attribute on these builders makes the debugger step over them
        ' when Just My Code is on. A breakpoint is needed to stop inside one.
        Dim firstItem As RadComboBoxItem = Me.__BuildControl__control153()
        __ctrl.Add(firstItem)
        Dim secondItem As RadComboBoxItem = Me.__BuildControl__control154()
        __ctrl.Add(secondItem)
        Dim thirdItem As RadComboBoxItem = Me.__BuildControl__control155()
        __ctrl.Add(thirdItem)
    End Sub

    ''' <summary>
    ''' Builds the PasswordsLoadOnDemand combo and stores it in the page field of the same name, so
    ''' the code-behind reads the same instance that RadPageView1 renders. It is skinned and sized,
    ''' then given its three items, and only then traced.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPasswordsLoadOnDemand() As RadComboBox
        Dim combo As RadComboBox = New RadComboBox()
        ' The field is set before any property, and each call overwrites it with a fresh combo.
        ' Calling this builder twice would leave the field pointing at the second combo, while the
        ' page view holds whichever one was appended.
        Me.PasswordsLoadOnDemand = combo
        combo.ApplyStyleSheetSkin(Me)
        combo.ID = "PasswordsLoadOnDemand"
        combo.Skin = "Metro"
        ' Every combo in these files uses 300 px width and a 220 px MaxHeight, which keeps the
        ' Value column even. MaxHeight caps the height of the opened list.
        combo.Width = New Unit(300.0, UnitType.Pixel)
        ' With AutoPostBack, each selection change posts the page back at once. CausesValidation
        ' False keeps that postback from running the page's validators, so a partly filled form
        ' can still post on every change.
        combo.AutoPostBack = True
        combo.CausesValidation = False
        combo.MaxHeight = New Unit(220.0, UnitType.Pixel)
        Me.__BuildControl__control152(combo.Items)
        Me.__PageInspector_SetTraceData(New Object() {combo, Nothing, 27144, 600, False})
        Return combo
    End Function

    ''' <summary>
    ''' Markup placed after PasswordsLoadOnDemand. It closes that combo's cell and row, opens row
    ''' A13 with its description, and stops inside the A13 value cell so the next child appended,
    ''' HostsNavTreeNodeLimit, renders there. Literals and inputs must keep this alternation, or
    ''' cells nest inside the wrong row.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control156() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                            <tr>" & vbCrLf & "                                <td style=""text-align: center;"">A13</td>" & vbCrLf & "                                <td>" & vbCrLf & "                                    <div class=""SettingDescription"">In the Hosts Navigation Tree, limit the number of displayed Nodes</div>" & vbCrLf & "                                    <i>Setting to 0 will show all Nodes, and if limiting the number of displayed Nodes, use the 'Search Hosts' feature</i>" & vbCrLf & "                                </td>" & vbCrLf & "                                <td>" & vbCrLf & "                                     ")
        ' Literals pass True as the last trace argument, while items, combos, text boxes and page
        ' views pass False. Keep that pattern when adding a new piece.
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 27744, 633, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the A13 text box and stores it in HostsNavTreeNodeLimit. The row's own description
    ''' says 0 shows all nodes. The box holds free text, so SelectedValue-style parsing does not
    ''' apply: whatever reads the field gets a string and must convert it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHostsNavTreeNodeLimit() As TextBox
        Dim textBox As TextBox = New TextBox()
        Me.HostsNavTreeNodeLimit = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "HostsNavTreeNodeLimit"
        ' Width is 296 px here against 300 px for the combos.
        textBox.Width = New Unit(296.0, UnitType.Pixel)
        ' A TextBox with AutoPostBack posts back when its text has changed and it loses focus, not
        ' on each keystroke. CausesValidation False again skips the page validators on that
        ' postback.
        textBox.AutoPostBack = True
        textBox.CausesValidation = False
        Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 28377, 128, False})
        Return textBox
    End Function

    ''' <summary>
    ''' Markup placed after HostsNavTreeNodeLimit. It closes row A13 and opens row A14 down to its
    ''' value cell, where the HostsLoadOnDemand combo is appended next.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control157() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                            <tr>" & vbCrLf & "                                <td style=""text-align: center;"">A14</td>" & vbCrLf & "                                <td>" & vbCrLf & "                                    <div class=""SettingDescription"">In the Hosts Navigation Tree, Use Load On Demand Feature</div>" & vbCrLf & "                                    <i>This will faster loading and expanding of Nodes in the Hosts Navigation Tree if you have thousands of Folders and Host records</i>" & vbCrLf & "                                </td>" & vbCrLf & "                                <td>" & vbCrLf & "                                    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 28505, 638, True})
        Return literal
    End Function

    ''' <summary>
    ''' First HostsLoadOnDemand entry, labelled "Ignore". Its Value differs from the "True" and
    ''' "False" of the other two entries.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control159() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Ignore"
        item.Value = ""
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 29385, 50, False})
        Return item
    End Function

    ''' <summary>
    ''' Second entry, index 1: the label "Yes" posts the value "True".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control160() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Yes"
        item.Value = "True"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 29481, 51, False})
        Return item
    End Function

    ''' <summary>
    ''' Third entry, index 2: the label "No" posts the value "False".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control161() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "No"
        item.Value = "False"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 29578, 51, False})
        Return item
    End Function

    ''' <summary>
    ''' Fills HostsLoadOnDemand in the order Ignore, Yes, No, giving indexes 0, 1 and 2. Any code
    ''' that selects by index depends on this call order.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control158(ByVal __ctrl As RadComboBoxItemCollection)
        Dim firstItem As RadComboBoxItem = Me.__BuildControl__control159()
        __ctrl.Add(firstItem)
        Dim secondItem As RadComboBoxItem = Me.__BuildControl__control160()
        __ctrl.Add(secondItem)
        Dim thirdItem As RadComboBoxItem = Me.__BuildControl__control161()
        __ctrl.Add(thirdItem)
    End Sub

    ''' <summary>
    ''' Same configuration as PasswordsLoadOnDemand, but with its own field and item list. The ID
    ''' "HostsLoadOnDemand" must stay unique within the naming container, or FindControl and
    ''' postback data lookups collide.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHostsLoadOnDemand() As RadComboBox
        Dim combo As RadComboBox = New RadComboBox()
        Me.HostsLoadOnDemand = combo
        combo.ApplyStyleSheetSkin(Me)
        combo.ID = "HostsLoadOnDemand"
        combo.Skin = "Metro"
        combo.Width = New Unit(300.0, UnitType.Pixel)
        combo.AutoPostBack = True
        combo.CausesValidation = False
        combo.MaxHeight = New Unit(220.0, UnitType.Pixel)
        Me.__BuildControl__control158(combo.Items)
        Me.__PageInspector_SetTraceData(New Object() {combo, Nothing, 29143, 596, False})
        Return combo
    End Function

    ''' <summary>
    ''' Last child of RadPageView1. It closes the A14 value cell and row, then the settings table
    ''' and the padded div around it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control162() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                        </table>" & vbCrLf & "                    </div>" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 29739, 154, True})
        Return literal
    End Function

    ''' <summary>
    ''' Assembles RadPageView1 from 29 children: an opening literal, then 14 inputs each followed by
    ''' the literal that closes its row and opens the next, and finally the closing literal. Every
    ''' input builder also sets its page field, so after this call all 14 fields refer to controls
    ''' inside this view.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadPageView1() As RadPageView
        Dim pageView As RadPageView = New RadPageView()
        Me.RadPageView1 = pageView
        pageView.ApplyStyleSheetSkin(Me)
        pageView.ID = "RadPageView1"
        ' The opening literal is built before the parser accessor is taken. It is still the first
        ' child, because children are only attached by the AddParsedSubObject calls, in call
        ' order.
        Dim introLiteral As LiteralControl = Me.__BuildControl__control90()
        ' The locals are declared in a different order from their use. Only the sequence of
        ' AddParsedSubObject calls decides render order.
        Dim localeCombo As RadComboBox
        Dim afterLocaleLiteral As LiteralControl
        Dim authenticationCombo As RadComboBox
        Dim afterAuthenticationLiteral As LiteralControl
        Dim baseColorTextBox As TextBox
        Dim afterBaseColorLiteral As LiteralControl
        Dim backgroundColorTextBox As TextBox
        Dim afterBackgroundColorLiteral As LiteralControl
        Dim collapseTreeCombo As RadComboBox
        Dim afterCollapseTreeLiteral As LiteralControl
        Dim passwordVisibilityCombo As RadComboBox, hideNodesCombo As RadComboBox
        Dim afterHideNodesLiteral As LiteralControl
        Dim navTreeNodeLimitTextBox As TextBox
        Dim afterNavTreeNodeLimitLiteral As LiteralControl
        Dim passwordsLoadOnDemandCombo As RadComboBox
        Dim afterPasswordsLoadOnDemandLiteral As LiteralControl
        Dim hostsNavTreeNodeLimitTextBox As TextBox
        Dim afterHostsNavTreeNodeLimitLiteral As LiteralControl
        Dim hostsLoadOnDemandCombo As RadComboBox
        Dim closingLiteral As LiteralControl, afterPasswordVisibilityLiteral As LiteralControl
        Dim autoGeneratePasswordsCombo As RadComboBox
        Dim afterAutoGeneratePasswordsLiteral As LiteralControl
        Dim enableSearchStickinessCombo As RadComboBox
        Dim afterEnableSearchStickinessLiteral As LiteralControl
        Dim showActionsToolbarCombo As RadComboBox
        Dim afterShowActionsToolbarLiteral As LiteralControl
        ' Going through IParserAccessor appends each child the way parsed markup would, so the
        ' view's child list ends up in exactly the order of the calls below.
        Dim parser As IParserAccessor = pageView
        parser.AddParsedSubObject(introLiteral)
        ' PasswordVisibility is the first input in the table. Each input is immediately followed
        ' by its literal, because that literal closes the input's cell.
        passwordVisibilityCombo = Me.__BuildControlPasswordVisibility()
        parser.AddParsedSubObject(passwordVisibilityCombo)
        afterPasswordVisibilityLiteral = Me.__BuildControl__control95()
        parser.AddParsedSubObject(afterPasswordVisibilityLiteral)
        autoGeneratePasswordsCombo = Me.__BuildControlAutoGeneratePasswords()
        parser.AddParsedSubObject(autoGeneratePasswordsCombo)
        afterAutoGeneratePasswordsLiteral = Me.__BuildControl__control100()
        parser.AddParsedSubObject(afterAutoGeneratePasswordsLiteral)
        enableSearchStickinessCombo = Me.__BuildControlEnableSearchStickiness()
        parser.AddParsedSubObject(enableSearchStickinessCombo)
        afterEnableSearchStickinessLiteral = Me.__BuildControl__control105()
        parser.AddParsedSubObject(afterEnableSearchStickinessLiteral)
        showActionsToolbarCombo = Me.__BuildControlShowActionsToolbar()
        parser.AddParsedSubObject(showActionsToolbarCombo)
        afterShowActionsToolbarLiteral = Me.__BuildControl__control111()
        parser.AddParsedSubObject(afterShowActionsToolbarLiteral)
        ' Locale, authentication, the two colour text boxes, tree collapsing and node hiding
        ' follow in this order. Each pair adds one table row.
        localeCombo = Me.__BuildControlLocaleComboBox()
        parser.AddParsedSubObject(localeCombo)
        afterLocaleLiteral = Me.__BuildControl__control112()
        parser.AddParsedSubObject(afterLocaleLiteral)
        authenticationCombo = Me.__BuildControlAuthenticationOption()
        parser.AddParsedSubObject(authenticationCombo)
        afterAuthenticationLiteral = Me.__BuildControl__control138()
        parser.AddParsedSubObject(afterAuthenticationLiteral)
        baseColorTextBox = Me.__BuildControlBaseColor()
        parser.AddParsedSubObject(baseColorTextBox)
        afterBaseColorLiteral = Me.__BuildControl__control139()
        parser.AddParsedSubObject(afterBaseColorLiteral)
        backgroundColorTextBox = Me.__BuildControlBackgroundColor()
        parser.AddParsedSubObject(backgroundColorTextBox)
        afterBackgroundColorLiteral = Me.__BuildControl__control140()
        parser.AddParsedSubObject(afterBackgroundColorLiteral)
        collapseTreeCombo = Me.__BuildControlCollapseTree()
        parser.AddParsedSubObject(collapseTreeCombo)
        afterCollapseTreeLiteral = Me.__BuildControl__control145()
        parser.AddParsedSubObject(afterCollapseTreeLiteral)
        hideNodesCombo = Me.__BuildControlHideNodes()
        parser.AddParsedSubObject(hideNodesCombo)
        afterHideNodesLiteral = Me.__BuildControl__control150()
        parser.AddParsedSubObject(afterHideNodesLiteral)
        navTreeNodeLimitTextBox = Me.__BuildControlNavTreeNodeLimit()
        parser.AddParsedSubObject(navTreeNodeLimitTextBox)
        afterNavTreeNodeLimitLiteral = Me.__BuildControl__control151()
        parser.AddParsedSubObject(afterNavTreeNodeLimitLiteral)
        ' The last three inputs are added here: PasswordsLoadOnDemand, then HostsNavTreeNodeLimit
        ' in row A13, then HostsLoadOnDemand in row A14.
        passwordsLoadOnDemandCombo = Me.__BuildControlPasswordsLoadOnDemand()
        parser.AddParsedSubObject(passwordsLoadOnDemandCombo)
        afterPasswordsLoadOnDemandLiteral = Me.__BuildControl__control156()
        parser.AddParsedSubObject(afterPasswordsLoadOnDemandLiteral)
        hostsNavTreeNodeLimitTextBox = Me.__BuildControlHostsNavTreeNodeLimit()
        parser.AddParsedSubObject(hostsNavTreeNodeLimitTextBox)
        afterHostsNavTreeNodeLimitLiteral = Me.__BuildControl__control157()
        parser.AddParsedSubObject(afterHostsNavTreeNodeLimitLiteral)
        hostsLoadOnDemandCombo = Me.__BuildControlHostsLoadOnDemand()
        parser.AddParsedSubObject(hostsLoadOnDemandCombo)
        ' The closing literal must be appended last. Anything added after it would render outside
        ' the settings table and div.
        closingLiteral = Me.__BuildControl__control162()
        parser.AddParsedSubObject(closingLiteral)
        ' The page view is traced only after all 29 children are attached.
        Me.__PageInspector_SetTraceData(New Object() {pageView, Nothing, 11326, 18589, False})
        Return pageView
    End Function

    ''' <summary>
    ''' Markup placed between tabs. It holds HTML comments marking the end of User Preferences and
    ''' the start of Password List Screen Options. These comments reach the browser unchanged, so
    ''' they appear in page source but not on screen.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control163() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                <!-- End of User Preferences Tab -->" & vbCrLf & vbCrLf & "                <!-- Beginning of Password List Screen Options Tab -->" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 29915, 146, True})
        Return literal
    End Function

    ''' <summary>
    ''' Opens the Screen Options content: a 15 px padded div, an explanatory sentence, and a
    ''' full-width table. The table's header columns are 60, 440 and 200 px wide (Setting ID,
    ''' Setting, Value). The text ends inside row B1's value cell.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control164() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                    <div style=""padding: 15px;"">" & vbCrLf & "                        " & vbCrLf & "                         Each of the options below relate to the settings the users sees when they click on the 'Screen Options' button for the Password List pages.<br /><br />" & vbCrLf & vbCrLf & "                        <table cellpadding=""0"" cellspacing=""0"" class=""mystyle"" style=""width: 100%;"">" & vbCrLf & "                            <tr>" & vbCrLf & "                                <td style=""width: 60px; text-align: center;"">Setting ID</td>" & vbCrLf & "                                <td style=""width: 440px;"">Setting</td>" & vbCrLf & "                                <td style=""width: 200px;"">Value</td>" & vbCrLf & "                            </tr>" & vbCrLf & "                            <tr>" & vbCrLf & "                                <td style=""text-align: center;"">B1</td>" & vbCrLf & "                                <td>" & vbCrLf & "                                    <div class=""SettingDescription"">Show the 'Header' row on all Passwords Grids</div>" & vbCrLf & "                                    <i>This provides a name for each of the columns</i>" & vbCrLf & "                                </td>" & vbCrLf & "                                <td>" & vbCrLf & "                                    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 30115, 1132, True})
        Return literal
    End Function

    ''' <summary>
    ''' "Ignore" entry at index 0 of P_ShowHeader's list.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control166() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Ignore"
        item.Value = ""
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 31484, 50, False})
        Return item
    End Function

    ''' <summary>
    ''' On this tab the labels read "True" and "False" instead of Yes and No. The Values are the
    ''' same strings as in the A-row lists.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control167() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "True"
        item.Value = "True"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 31580, 52, False})
        Return item
    End Function

    ''' <summary>
    ''' Index 2 of P_ShowHeader's list: "False" shown and posted.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control168() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "False"
        item.Value = "False"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 31678, 54, False})
        Return item
    End Function

    ''' <summary>
    ''' Fills P_ShowHeader's list in the order Ignore, True, False.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control165(ByVal __ctrl As RadComboBoxItemCollection)
        Dim firstItem As RadComboBoxItem = Me.__BuildControl__control166()
        __ctrl.Add(firstItem)
        Dim secondItem As RadComboBoxItem = Me.__BuildControl__control167()
        __ctrl.Add(secondItem)
        Dim thirdItem As RadComboBoxItem = Me.__BuildControl__control168()
        __ctrl.Add(thirdItem)
    End Sub

    ''' <summary>
    ''' Builds the B1 combo and stores it in P_ShowHeader. Its width, height cap and postback
    ''' settings match the A-row combos.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlP_ShowHeader() As RadComboBox
        Dim combo As RadComboBox = New RadComboBox()
        Me.P_ShowHeader = combo
        combo.ApplyStyleSheetSkin(Me)
        combo.ID = "P_ShowHeader"
        combo.Skin = "Metro"
        combo.Width = New Unit(300.0, UnitType.Pixel)
        combo.AutoPostBack = True
        combo.CausesValidation = False
        combo.MaxHeight = New Unit(220.0, UnitType.Pixel)
        Me.__BuildControl__control165(combo.Items)
        Me.__PageInspector_SetTraceData(New Object() {combo, Nothing, 31247, 595, False})
        Return combo
    End Function

    ''' <summary>
    ''' Row B2 markup. All three of its cells carry class "alternateRow", which rows B1 and B3 do
    ''' not, so B2 is styled apart from its neighbours.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control169() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                            <tr>" & vbCrLf & "                                <td class=""alternateRow"" style=""text-align: center;"">B2</td>" & vbCrLf & "                                <td class=""alternateRow"">" & vbCrLf & "                                    <div class=""SettingDescription"">Show the 'Filter' controls in the Header of the Passwords Grids</div>" & vbCrLf & "                                    <i>This allows the user to filter the contents of the Passwords Grids</i>" & vbCrLf & "                                </td>" & vbCrLf & "                                <td class=""alternateRow"">" & vbCrLf & "                                    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 31842, 647, True})
        Return literal
    End Function

    ''' <summary>
    ''' "Ignore" entry at index 0 of P_ShowFilters' list.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control171() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Ignore"
        item.Value = ""
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 32727, 50, False})
        Return item
    End Function

    ''' <summary>
    ''' Index 1 of P_ShowFilters' list: "True" shown and posted.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control172() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "True"
        item.Value = "True"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 32823, 52, False})
        Return item
    End Function

    ''' <summary>
    ''' Index 2 of P_ShowFilters' list: "False" shown and posted.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control173() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "False"
        item.Value = "False"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 32921, 54, False})
        Return item
    End Function

    ''' <summary>
    ''' Fills P_ShowFilters' list in the order Ignore, True, False.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control170(ByVal __ctrl As RadComboBoxItemCollection)
        Dim firstItem As RadComboBoxItem = Me.__BuildControl__control171()
        __ctrl.Add(firstItem)
        Dim secondItem As RadComboBoxItem = Me.__BuildControl__control172()
        __ctrl.Add(secondItem)
        Dim thirdItem As RadComboBoxItem = Me.__BuildControl__control173()
        __ctrl.Add(thirdItem)
    End Sub

    ''' <summary>
    ''' Builds the B2 combo and stores it in P_ShowFilters. The item list is filled after sizing and
    ''' before tracing, as in every combo builder here.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlP_ShowFilters() As RadComboBox
        Dim combo As RadComboBox = New RadComboBox()
        Me.P_ShowFilters = combo
        combo.ApplyStyleSheetSkin(Me)
        combo.ID = "P_ShowFilters"
        combo.Skin = "Metro"
        combo.Width = New Unit(300.0, UnitType.Pixel)
        combo.AutoPostBack = True
        combo.CausesValidation = False
        combo.MaxHeight = New Unit(220.0, UnitType.Pixel)
        Me.__BuildControl__control170(combo.Items)
        Me.__PageInspector_SetTraceData(New Object() {combo, Nothing, 32489, 596, False})
        Return combo
    End Function

    ''' <summary>
    ''' Row B3 markup. It has no alternateRow class and ends inside the B3 value cell.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control174() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                            <tr>" & vbCrLf & "                                <td style=""text-align: center;"">B3</td>" & vbCrLf & "                                <td>" & vbCrLf & "                                    <div class=""SettingDescription"">Show the 'Header' row on all Recent Activity Grids</div>" & vbCrLf & "                                    <i>This provides a name for each of the columns</i>" & vbCrLf & "                                </td>" & vbCrLf & "                                <td>" & vbCrLf & "                                    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 33085, 549, True})
        Return literal
    End Function

    ''' <summary>
    ''' "Ignore" entry, first in the collection filled by control175.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control176() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Ignore"
        item.Value = ""
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 33872, 50, False})
        Return item
    End Function

    ''' <summary>
    ''' Second entry of control175's collection: "True".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control177() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "True"
        item.Value = "True"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 33968, 52, False})
        Return item
    End Function

    ''' <summary>
    ''' Third entry of control175's collection: "False".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control178() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "False"
        item.Value = "False"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 34066, 54, False})
        Return item
    End Function

    ''' <summary>
    ''' Appends Ignore, True and False to whichever collection it is given, in that order. It
    ''' creates new items on each call, so two calls on one collection would add six items.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control175(ByVal __ctrl As RadComboBoxItemCollection)
        Dim firstItem As RadComboBoxItem = Me.__BuildControl__control176()
        __ctrl.Add(firstItem)
        Dim secondItem As RadComboBoxItem = Me.__BuildControl__control177()
        __ctrl.Add(secondItem)
        Dim thirdItem As RadComboBoxItem = Me.__BuildControl__control178()
        __ctrl.Add(thirdItem)
    End Sub
End Class
End Namespace
