Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP
    Partial Public Class admin_useraccountpolicies_add_aspx
        Inherits Global.admin_useraccountpolicies_add

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Sub __BuildControl__control334(ByVal __ctrl As RadComboBoxItemCollection)
            Dim item As RadComboBoxItem = Me.__BuildControl__control335()
            __ctrl.Add(item)
        End Sub

        ''' <summary>
        ''' Builds the combo that takes the shared password list template setting. Its row label
        ''' comes from __BuildControl__control333, which RadPageView5 adds just before it.
        ''' DebuggerNonUserCode makes the debugger step over this builder and every other one here.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControlDefaultPasswordListTemplate() As RadComboBox
            Dim comboBox As New RadComboBox()
            ' The page field is set first, so server code reads the selection through the same
            ' instance that RadPageView5 later adds as a child.
            Me.DefaultPasswordListTemplate = comboBox
            ' The stylesheet skin is applied before any explicit property. Skin, Width and the
            ' other values set below therefore override whatever a stylesheet theme supplies.
            comboBox.ApplyStyleSheetSkin(Me)
            comboBox.ID = "DefaultPasswordListTemplate"
            comboBox.Skin = "Metro"
            comboBox.Width = New Unit(300.0R, UnitType.Pixel)
            ' AutoPostBack posts the page back as soon as the selection changes. With
            ' CausesValidation False, validators are skipped on that postback, so an empty
            ' PolicyName (RequiredFieldValidator1) cannot block it.
            comboBox.AutoPostBack = True
            comboBox.CausesValidation = False
            ' MaxHeight caps the open drop-down at 300 px, and a longer item list scrolls inside
            ' that height.
            comboBox.MaxHeight = New Unit(300.0R, UnitType.Pixel)
            ' Items are filled only after the combo is configured. The collection is passed
            ' straight to __BuildControl__control334, so the combo starts with the single item
            ' built there.
            Me.__BuildControl__control334(comboBox.Items)
            Me.__PageInspector_SetTraceData(New Object() {comboBox, Nothing, 63388, 413, False})
            Return comboBox
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control336() As LiteralControl
            ' This markup closes the cell and row holding DefaultPasswordListTemplate, then opens
            ' the shaded row E2. It ends inside that row's third cell, so the next child of
            ' RadPageView5, the permissions combo, renders in that cell.
            Dim literal As New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                             <tr>" & vbCrLf & "                                <td class=""alternateRow"" style=""text-align: center;"">E2</td>" & vbCrLf & "                                <td class=""alternateRow"">" & vbCrLf & "                                    <div class=""SettingDescription"">When creating new Shared Password Lists, base the permissions on the following Template's permissions</div>" & vbCrLf & "                                    <i></i>" & vbCrLf & "                                </td>" & vbCrLf & "                                <td class=""alternateRow"">" & vbCrLf & "                                    ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 63801, 620, True})
            Return literal
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control338() As RadComboBoxItem
            ' Creates the only starting entry of the permissions template combo. Its Value is an
            ' empty string, which keeps it distinct from any other value added to the list.
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Ignore"
            item.Value = ""
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 64685, 50, False})
            Return item
        End Function

        ''' <summary>
        ''' Appends one item to the permissions template combo. A collection with one entry gives
        ''' the user a single visible choice until more items are added.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Sub __BuildControl__control337(ByVal __ctrl As RadComboBoxItemCollection)
            Dim item As RadComboBoxItem = Me.__BuildControl__control338()
            __ctrl.Add(item)
        End Sub

        ''' <summary>
        ''' Builds the E2 combo, configured the same way as DefaultPasswordListTemplate: 300 px
        ''' wide, posts back on change without validating, and a 300 px list cap.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControlDefaultPasswordListTemplatePermissions() As RadComboBox
            Dim comboBox As New RadComboBox()
            ' The field is assigned before configuration for the same reason as the other combos:
            ' server code reaches the selection through it.
            Me.DefaultPasswordListTemplatePermissions = comboBox
            comboBox.ApplyStyleSheetSkin(Me)
            comboBox.ID = "DefaultPasswordListTemplatePermissions"
            comboBox.Skin = "Metro"
            comboBox.Width = New Unit(300.0R, UnitType.Pixel)
            comboBox.AutoPostBack = True
            comboBox.CausesValidation = False
            comboBox.MaxHeight = New Unit(300.0R, UnitType.Pixel)
            Me.__BuildControl__control337(comboBox.Items)
            Me.__PageInspector_SetTraceData(New Object() {comboBox, Nothing, 64421, 424, False})
            Return comboBox
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control339() As LiteralControl
            ' Closes row E2 and opens the unshaded row E3, which asks whether settings copied to a
            ' Shared Password List also link to the template. The italic note limits the link to
            ' settings and excludes permissions. The markup stops inside the third cell, where
            ' LinkToTemplate renders next.
            Dim literal As New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                            <tr>" & vbCrLf & "                                <td style=""text-align: center;"">E3</td>" & vbCrLf & "                                <td>" & vbCrLf & "                                    <div class=""SettingDescription"">If copying settings from a Template to a Shared Password List, also link them</div>" & vbCrLf & "                                    <i>Only settings will be linked to the Template - not permissions</i>" & vbCrLf & "                                </td>" & vbCrLf & "                                <td>" & vbCrLf & "                                    ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 64845, 594, True})
            Return literal
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control341() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Ignore"
            item.Value = ""
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 65678, 50, False})
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control342() As RadComboBoxItem
            ' The Yes and No items carry the strings "True" and "False", which match
            ' Boolean.ToString output. Boolean.Parse can therefore read either value back, but not
            ' the empty value of the Ignore item.
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Yes"
            item.Value = "True"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 65774, 51, False})
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control343() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "No"
            item.Value = "False"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 65871, 51, False})
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Sub __BuildControl__control340(ByVal __ctrl As RadComboBoxItemCollection)
            ' The Add order fixes the display order. Index 0 is Ignore (empty value), 1 is Yes
            ' ("True") and 2 is No ("False").
            Dim ignoreItem As RadComboBoxItem = Me.__BuildControl__control341()
            __ctrl.Add(ignoreItem)
            Dim yesItem As RadComboBoxItem = Me.__BuildControl__control342()
            __ctrl.Add(yesItem)
            Dim noItem As RadComboBoxItem = Me.__BuildControl__control343()
            __ctrl.Add(noItem)
        End Sub

        ''' <summary>
        ''' Builds the E3 Yes/No/Ignore combo for linking copied settings on Shared Password Lists.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControlLinkToTemplate() As RadComboBox
            Dim comboBox As New RadComboBox()
            Me.LinkToTemplate = comboBox
            comboBox.ApplyStyleSheetSkin(Me)
            comboBox.ID = "LinkToTemplate"
            comboBox.Skin = "Metro"
            comboBox.Width = New Unit(300.0R, UnitType.Pixel)
            comboBox.AutoPostBack = True
            comboBox.CausesValidation = False
            ' This three-entry combo gets a 220 px list cap, while the template combos use 300 px.
            comboBox.MaxHeight = New Unit(220.0R, UnitType.Pixel)
            Me.__BuildControl__control340(comboBox.Items)
            Me.__PageInspector_SetTraceData(New Object() {comboBox, Nothing, 65439, 593, False})
            Return comboBox
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control344() As LiteralControl
            ' Closes row E3 and opens the shaded row E4, which picks the template whose settings
            ' seed new Private Password Lists. The third cell is left open for
            ' DefaultPrivatePasswordListTemplate.
            Dim literal As New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                            <tr>" & vbCrLf & "                                <td class=""alternateRow"" style=""text-align: center;"">E4</td>" & vbCrLf & "                                <td class=""alternateRow"" >" & vbCrLf & "                                    <div class=""SettingDescription"">When creating new Private Password Lists, base the settings on the following Template's settings</div>" & vbCrLf & "                                    <i></i>" & vbCrLf & "                                </td>" & vbCrLf & "                                <td class=""alternateRow"" >" & vbCrLf & "                                    ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 66032, 616, True})
            Return literal
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control346() As RadComboBoxItem
            ' As with the other template combos, Ignore is the only starting entry, with an empty
            ' Value.
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Ignore"
            item.Value = ""
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 66908, 50, False})
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Sub __BuildControl__control345(ByVal __ctrl As RadComboBoxItemCollection)
            Dim item As RadComboBoxItem = Me.__BuildControl__control346()
            __ctrl.Add(item)
        End Sub

        ''' <summary>
        ''' Builds the E4 template combo, with the same width, postback, validation and 300 px list
        ''' cap as the shared-list template combo.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControlDefaultPrivatePasswordListTemplate() As RadComboBox
            Dim comboBox As New RadComboBox()
            Me.DefaultPrivatePasswordListTemplate = comboBox
            comboBox.ApplyStyleSheetSkin(Me)
            comboBox.ID = "DefaultPrivatePasswordListTemplate"
            comboBox.Skin = "Metro"
            comboBox.Width = New Unit(300.0R, UnitType.Pixel)
            comboBox.AutoPostBack = True
            comboBox.CausesValidation = False
            comboBox.MaxHeight = New Unit(300.0R, UnitType.Pixel)
            Me.__BuildControl__control345(comboBox.Items)
            Me.__PageInspector_SetTraceData(New Object() {comboBox, Nothing, 66648, 420, False})
            Return comboBox
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control347() As LiteralControl
            ' Closes row E4 and opens the unshaded row E5, the private-list counterpart of E3,
            ' with the same italic note. The row ends in an open cell for LinkPrivateToTemplate.
            Dim literal As New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                             <tr>" & vbCrLf & "                                <td style=""text-align: center;"">E5</td>" & vbCrLf & "                                <td>" & vbCrLf & "                                    <div class=""SettingDescription"">If copying settings from a Template to a Private Password List, also link them</div>" & vbCrLf & "                                    <i>Only settings will be linked to the Template - not permissions</i>" & vbCrLf & "                                </td>" & vbCrLf & "                                <td>" & vbCrLf & "                                    ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 67068, 596, True})
            Return literal
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control349() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Ignore"
            item.Value = ""
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 67910, 50, False})
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control350() As RadComboBoxItem
            ' The Yes item carries "True" and No carries "False", the same pair used by
            ' LinkToTemplate, so both link settings can be read the same way.
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Yes"
            item.Value = "True"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 68006, 51, False})
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control351() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "No"
            item.Value = "False"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 68103, 51, False})
            Return item
        End Function

        ''' <summary>
        ''' Fills LinkPrivateToTemplate in the same order as LinkToTemplate: Ignore at index 0, Yes
        ''' at 1, No at 2.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Sub __BuildControl__control348(ByVal __ctrl As RadComboBoxItemCollection)
            Dim ignoreItem As RadComboBoxItem = Me.__BuildControl__control349()
            __ctrl.Add(ignoreItem)
            Dim yesItem As RadComboBoxItem = Me.__BuildControl__control350()
            __ctrl.Add(yesItem)
            Dim noItem As RadComboBoxItem = Me.__BuildControl__control351()
            __ctrl.Add(noItem)
        End Sub

        ''' <summary>
        ''' Builds the E5 combo, which mirrors LinkToTemplate in every property, including the 220
        ''' px list cap.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControlLinkPrivateToTemplate() As RadComboBox
            Dim comboBox As New RadComboBox()
            Me.LinkPrivateToTemplate = comboBox
            comboBox.ApplyStyleSheetSkin(Me)
            comboBox.ID = "LinkPrivateToTemplate"
            comboBox.Skin = "Metro"
            comboBox.Width = New Unit(300.0R, UnitType.Pixel)
            comboBox.AutoPostBack = True
            comboBox.CausesValidation = False
            comboBox.MaxHeight = New Unit(220.0R, UnitType.Pixel)
            Me.__BuildControl__control348(comboBox.Items)
            Me.__PageInspector_SetTraceData(New Object() {comboBox, Nothing, 67664, 600, False})
            Return comboBox
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control352() As LiteralControl
            ' Closes row E5, the settings table and the enclosing div. It must remain the last
            ' child of RadPageView5, or controls added after it would render outside the table.
            Dim literal As New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                        </table>" & vbCrLf & "                    </div>" & vbCrLf & "                ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 68264, 154, True})
            Return literal
        End Function

        ''' <summary>
        ''' Assembles the tab's content. The tab ends up with eleven children, rendered in the order
        ''' added: leading text, shared template combo, E2 text, permissions combo, E3 text,
        ''' LinkToTemplate, E4 text, private template combo, E5 text, LinkPrivateToTemplate, closing
        ''' text.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControlRadPageView5() As RadPageView
            Dim pageView As New RadPageView()
            Me.RadPageView5 = pageView
            pageView.ApplyStyleSheetSkin(Me)
            pageView.ID = "RadPageView5"
            Dim leadingText As LiteralControl = Me.__BuildControl__control333()
            Dim accessor As IParserAccessor = pageView
            ' AddParsedSubObject appends to the control tree in call order. Each literal opens a
            ' table cell that the following combo fills, so swapping two calls would put a combo
            ' under the wrong label.
            accessor.AddParsedSubObject(leadingText)
            Dim sharedTemplate As RadComboBox = Me.__BuildControlDefaultPasswordListTemplate()
            accessor.AddParsedSubObject(sharedTemplate)
            Dim permissionsText As LiteralControl = Me.__BuildControl__control336()
            accessor.AddParsedSubObject(permissionsText)
            Dim permissionsTemplate As RadComboBox = Me.__BuildControlDefaultPasswordListTemplatePermissions()
            accessor.AddParsedSubObject(permissionsTemplate)
            Dim linkText As LiteralControl = Me.__BuildControl__control339()
            accessor.AddParsedSubObject(linkText)
            Dim linkTemplate As RadComboBox = Me.__BuildControlLinkToTemplate()
            accessor.AddParsedSubObject(linkTemplate)
            Dim privateText As LiteralControl = Me.__BuildControl__control344()
            accessor.AddParsedSubObject(privateText)
            Dim privateTemplate As RadComboBox = Me.__BuildControlDefaultPrivatePasswordListTemplate()
            accessor.AddParsedSubObject(privateTemplate)
            Dim linkPrivateText As LiteralControl = Me.__BuildControl__control347()
            accessor.AddParsedSubObject(linkPrivateText)
            Dim linkPrivateTemplate As RadComboBox = Me.__BuildControlLinkPrivateToTemplate()
            accessor.AddParsedSubObject(linkPrivateTemplate)
            Dim trailingText As LiteralControl = Me.__BuildControl__control352()
            accessor.AddParsedSubObject(trailingText)
            Me.__PageInspector_SetTraceData(New Object() {pageView, Nothing, 62263, 6177, False})
            Return pageView
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control353() As LiteralControl
            ' This marker text follows RadPageView5 and is the last child of the multi-page.
            Dim literal As New LiteralControl(vbCrLf & "                <!-- End of Password List Options Tab -->" & vbCrLf & vbCrLf & "                ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 68440, 79, True})
            Return literal
        End Function

        ''' <summary>
        ''' Builds the tabbed container that holds RadPageView1 through RadPageView5. Literal text
        ''' sits between each pair of page views, giving eleven children in total.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControlRadMultiPage1() As RadMultiPage
            Dim multiPage As New RadMultiPage()
            Me.RadMultiPage1 = multiPage
            multiPage.ApplyStyleSheetSkin(Me)
            multiPage.ID = "RadMultiPage1"
            ' SelectedIndex 0 counts page views only, not the literals between them, so
            ' RadPageView1 is the one shown on first load.
            multiPage.SelectedIndex = 0
            ' Fixed at 985 px. The multiPage CSS class supplies further styling.
            multiPage.Width = New Unit(985.0R, UnitType.Pixel)
            multiPage.CssClass = "multiPage"
            Dim leadingText As LiteralControl = Me.__BuildControl__control89()
            Dim accessor As IParserAccessor = multiPage
            ' Children are added in sequence: __BuildControl__control89 text, then each page view
            ' followed by its separating literal (__BuildControl__control163, 229, 272, 332).
            ' __BuildControl__control353 closes the sequence. RadPageView5 is therefore the fifth
            ' page view, at page index 4.
            accessor.AddParsedSubObject(leadingText)
            Dim pageView1 As RadPageView = Me.__BuildControlRadPageView1()
            accessor.AddParsedSubObject(pageView1)
            Dim text2 As LiteralControl = Me.__BuildControl__control163()
            accessor.AddParsedSubObject(text2)
            Dim pageView2 As RadPageView = Me.__BuildControlRadPageView2()
            accessor.AddParsedSubObject(pageView2)
            Dim text3 As LiteralControl = Me.__BuildControl__control229()
            accessor.AddParsedSubObject(text3)
            Dim pageView3 As RadPageView = Me.__BuildControlRadPageView3()
            accessor.AddParsedSubObject(pageView3)
            Dim text4 As LiteralControl = Me.__BuildControl__control272()
            accessor.AddParsedSubObject(text4)
            Dim pageView4 As RadPageView = Me.__BuildControlRadPageView4()
            accessor.AddParsedSubObject(pageView4)
            Dim text5 As LiteralControl = Me.__BuildControl__control332()
            accessor.AddParsedSubObject(text5)
            Dim pageView5 As RadPageView = Me.__BuildControlRadPageView5()
            accessor.AddParsedSubObject(pageView5)
            Dim trailingText As LiteralControl = Me.__BuildControl__control353()
            accessor.AddParsedSubObject(trailingText)
            Me.__PageInspector_SetTraceData(New Object() {multiPage, Nothing, 11139, 57403, False})
            Return multiPage
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control354() As LiteralControl
            ' Closes the table row that holds the multi-page and opens a right-aligned cell,
            ' padded 8 px at the top, for the Save and Cancel links.
            Dim literal As New LiteralControl(vbCrLf & "                </td></tr>" & vbCrLf & "                <tr><td align=""right"" style=""padding-top: 8px;"">" & vbCrLf & "                    ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 68542, 116, True})
            Return literal
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control355() As LiteralControl
            Dim literal As New LiteralControl("Save")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 68724, 4, True})
            Return literal
        End Function

        ''' <summary>
        ''' Save is a LinkButton whose caption is a child literal rather than its Text property.
        ''' CausesValidation keeps its default of True, so clicking Save runs
        ''' RequiredFieldValidator1 before the postback proceeds.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControlSaveButton() As LinkButton
            Dim button As New LinkButton()
            Me.SaveButton = button
            button.ApplyStyleSheetSkin(Me)
            button.ID = "SaveButton"
            button.CssClass = "stLink2"
            Dim caption As LiteralControl = Me.__BuildControl__control355()
            Dim accessor As IParserAccessor = button
            ' The caption literal is the button's only child, so it is the whole rendered link
            ' text.
            accessor.AddParsedSubObject(caption)
            Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 68658, 87, False})
            Return button
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control356() As LiteralControl
            ' Whitespace between the two links, so Save and Cancel do not render touching each
            ' other.
            Dim literal As New LiteralControl(vbCrLf & "                    ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 68745, 22, True})
            Return literal
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control357() As LiteralControl
            Dim literal As New LiteralControl("Cancel")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 68860, 6, True})
            Return literal
        End Function

        ''' <summary>
        ''' Builds the Cancel link, styled with the same stLink2 class as Save.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControlCancelButton() As LinkButton
            Dim button As New LinkButton()
            Me.CancelButton = button
            button.ApplyStyleSheetSkin(Me)
            button.ID = "CancelButton"
            button.CssClass = "stLink2"
            ' With validation off, Cancel posts back even when PolicyName is empty. Otherwise the
            ' user could not leave the form without filling it in.
            button.CausesValidation = False
            Dim caption As LiteralControl = Me.__BuildControl__control357()
            Dim accessor As IParserAccessor = button
            accessor.AddParsedSubObject(caption)
            Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 68767, 116, False})
            Return button
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control358() As LiteralControl
            ' Closes the button cell, its row and the outer table that was opened before the
            ' multi-page.
            Dim literal As New LiteralControl(" " & vbCrLf & "                </td></tr>" & vbCrLf & "                </table>" & vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 68883, 65, True})
            Return literal
        End Function

        ''' <summary>
        ''' Requires a value in the control with ID PolicyName. The check fails when that control's
        ''' value, trimmed, equals the validator's InitialValue, which is left at its default empty
        ''' string.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControlRequiredFieldValidator1() As RequiredFieldValidator
            Dim validator As New RequiredFieldValidator()
            Me.RequiredFieldValidator1 = validator
            validator.ApplyStyleSheetSkin(Me)
            validator.ID = "RequiredFieldValidator1"
            ' ControlToValidate is resolved by ID at validation time, so renaming the PolicyName
            ' control means changing this string too.
            validator.ControlToValidate = "PolicyName"
            ' Display None renders nothing where the validator sits. The failure text travels only
            ' in ErrorMessage.
            validator.Display = ValidatorDisplay.None
            validator.ErrorMessage = "Policy Name is a required field"
            Me.__PageInspector_SetTraceData(New Object() {validator, Nothing, 68948, 194, False})
            Return validator
        End Function
    End Class
End Namespace
