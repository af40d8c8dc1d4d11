' Builds part of the control tree for the page that adds a user account policy. It produces a run
' of settings rows, each made of a fixed HTML literal followed by a Telerik RadComboBox. The
' literal closes the previous table row and opens the next one, and the combo box renders in that
' row's value cell. Each combo-box builder stores the new control in the page field of the same
' name, applies the page skin, sets a shared Metro, 300 px, auto-postback layout, and then fills
' its Items through a list builder that calls one small factory per item. Item factories set only
' a display Text and a posted Value. The three lists assembled here each start with an Ignore item
' whose Value is empty, while the authentication items use non-contiguous numeric codes.
Namespace ASP
Partial Public Class admin_useraccountpolicies_add_aspx
    Inherits Global.admin_useraccountpolicies_add

    ''' <summary>
    ''' Creates the PasswordVisibility combo box and assigns it to the page field before configuring
    ''' it, so the field already refers to this instance while its items are added. Its entries come
    ''' from __BuildControl__control91, which is called only after the layout properties are set.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlPasswordVisibility() As Telerik.Web.UI.RadComboBox
        Dim _control As New Telerik.Web.UI.RadComboBox()
        Me.PasswordVisibility = _control
        ' The page's style-sheet skin is applied first, so the explicit Skin, Width and MaxHeight
        ' set on the following lines take precedence over any skin values for those properties.
        _control.ApplyStyleSheetSkin(Me)
        _control.ID = "PasswordVisibility"
        _control.Skin = "Metro"
        _control.Width = New System.Web.UI.WebControls.Unit(300.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ' AutoPostBack sends the page back to the server as soon as the selection changes. With
        ' CausesValidation off, that postback skips the page's validators, so changing one setting
        ' is not blocked by other fields that are still invalid.
        _control.AutoPostBack = True
        _control.CausesValidation = False
        ' MaxHeight caps the open drop-down at 220 px, and longer lists scroll inside it.
        _control.MaxHeight = New System.Web.UI.WebControls.Unit(220.0R, System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control91(_control.Items)
        ' The trace call comes after every property and item is in place, so it receives the fully
        ' configured control.
        Me.__PageInspector_SetTraceData(_control, Nothing, 12490, 601, False)
        Return _control
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control95() As System.Web.UI.LiteralControl
        ' Fixed markup between two settings. It closes the previous setting's value cell and row,
        ' then opens row A2 with its code, title and hint. It ends inside an open value cell, so
        ' the next control added to the tree renders there. The alternateRow class gives this row
        ' the shaded style.
        Dim _control As New System.Web.UI.LiteralControl(vbCrLf & _
            "                                </td>" & vbCrLf & _
            "                            </tr>" & vbCrLf & _
             "                            <tr>" & vbCrLf & _
             "                                <td class=""alternateRow"" style=""text-align: center;"">A2</td>" & vbCrLf & _
             "                                <td class=""alternateRow"">" & vbCrLf & _
             "                                    <div class=""SettingDescription"">Generate New Password When A" & _
             "dding a New Record</div>" & vbCrLf & _
             "                                    <i>Will auto generate a new password value when addin" & _
             "g records, based on current Password Generator options</i>" & vbCrLf & _
             "                                </td>" & vbCrLf & _
             "                                <td class=""alternateRow"">" & vbCrLf & _
             "                                    ")
        Me.__PageInspector_SetTraceData(_control, Nothing, 13091, 668, True)
        Return _control
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control97() As Telerik.Web.UI.RadComboBoxItem
        ' Each call returns a new item that is not yet in any collection. The list builder is what
        ' attaches it, so the factory alone has no effect on the page.
        Dim _control As New Telerik.Web.UI.RadComboBoxItem()
        _control.ApplyStyleSheetSkin(Me)
        _control.Text = "Ignore"
        ' Ignore carries an empty Value, so it never collides with True, False or any numeric
        ' code.
        _control.Value = ""
        Me.__PageInspector_SetTraceData(_control, Nothing, 14005, 50, False)
        Return _control
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control98() As Telerik.Web.UI.RadComboBoxItem
        Dim _control As New Telerik.Web.UI.RadComboBoxItem()
        _control.ApplyStyleSheetSkin(Me)
        ' Text is what the user sees and Value is what a selection posts. Here both are the
        ' literal string True, which is kept apart from the empty Ignore value.
        _control.Text = "True"
        _control.Value = "True"
        Me.__PageInspector_SetTraceData(_control, Nothing, 14101, 52, False)
        Return _control
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control99() As Telerik.Web.UI.RadComboBoxItem
        Dim _control As New Telerik.Web.UI.RadComboBoxItem()
        _control.ApplyStyleSheetSkin(Me)
        _control.Text = "False"
        _control.Value = "False"
        Me.__PageInspector_SetTraceData(_control, Nothing, 14199, 54, False)
        Return _control
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control96(ByVal __ctrl As Telerik.Web.UI.RadComboBoxItemCollection)
        Dim __ctrl1 As Telerik.Web.UI.RadComboBoxItem
        __ctrl1 = Me.__BuildControl__control97
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Telerik.Web.UI.RadComboBoxItem
        __ctrl2 = Me.__BuildControl__control98
        __ctrl.Add(__ctrl2)
        Dim __ctrl3 As Telerik.Web.UI.RadComboBoxItem
        __ctrl3 = Me.__BuildControl__control99
        __ctrl.Add(__ctrl3)
    End Sub

    ''' <summary>
    ''' Builds the A2 combo box, AutoGeneratePasswords. It is configured exactly like
    ''' PasswordVisibility and differs only in ID, target field and the list builder it calls.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlAutoGeneratePasswords() As Telerik.Web.UI.RadComboBox
        Dim _control As New Telerik.Web.UI.RadComboBox()
        Me.AutoGeneratePasswords = _control
        _control.ApplyStyleSheetSkin(Me)
        _control.ID = "AutoGeneratePasswords"
        _control.Skin = "Metro"
        _control.Width = New System.Web.UI.WebControls.Unit(300.0R, System.Web.UI.WebControls.UnitType.Pixel)
        _control.AutoPostBack = True
        _control.CausesValidation = False
        _control.MaxHeight = New System.Web.UI.WebControls.Unit(220.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ' The list builder receives the control's own Items collection, so it needs no reference
        ' to the combo box itself.
        Me.__BuildControl__control96(_control.Items)
        Me.__PageInspector_SetTraceData(_control, Nothing, 13759, 604, False)
        Return _control
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control100() As System.Web.UI.LiteralControl
        ' Row A3 markup. It closes the A2 value cell and row, then opens a row without
        ' alternateRow, so this row renders unshaded. It leaves its value cell open for the next
        ' control in the tree.
        Dim _control As New System.Web.UI.LiteralControl(vbCrLf & _
            "                                </td>" & vbCrLf & _
            "                            </tr>" & vbCrLf & _
             "                            <tr>" & vbCrLf & _
             "                                <td style=""text-align: center;"">A3</td>" & vbCrLf & _
             "                                <td>" & vbCrLf & _
             "                                    <div cla" & _
             "ss=""SettingDescription"">Enable Search Criteria Stickiness Across Password Screens</" & _
             "div>" & vbCrLf & _
             "                                    <i>The value you type in a search box will persist across multiple password screens until you clear it</i>" & vbCrLf & _
             "                                </td>" & vbCrLf & _
             "                                <td>" & vbCrLf & _
             "                                    ")
        Me.__PageInspector_SetTraceData(_control, Nothing, 14363, 611, True)
        Return _control
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control102() As Telerik.Web.UI.RadComboBoxItem
        ' Same Text and Value as the A2 Ignore item, but a separate instance built for the A3
        ' list.
        Dim _control As New Telerik.Web.UI.RadComboBoxItem()
        _control.ApplyStyleSheetSkin(Me)
        _control.Text = "Ignore"
        _control.Value = ""
        Me.__PageInspector_SetTraceData(_control, Nothing, 15221, 50, False)
        Return _control
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control103() As Telerik.Web.UI.RadComboBoxItem
        Dim _control As New Telerik.Web.UI.RadComboBoxItem()
        _control.ApplyStyleSheetSkin(Me)
        _control.Text = "True"
        _control.Value = "True"
        Me.__PageInspector_SetTraceData(_control, Nothing, 15317, 52, False)
        Return _control
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control104() As Telerik.Web.UI.RadComboBoxItem
        Dim _control As New Telerik.Web.UI.RadComboBoxItem()
        _control.ApplyStyleSheetSkin(Me)
        _control.Text = "False"
        _control.Value = "False"
        Me.__PageInspector_SetTraceData(_control, Nothing, 15415, 54, False)
        Return _control
    End Function

    ''' <summary>
    ''' Item order for EnableSearchStickiness: Ignore, True, False.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control101(ByVal __ctrl As Telerik.Web.UI.RadComboBoxItemCollection)
        Dim __ctrl1 As Telerik.Web.UI.RadComboBoxItem
        __ctrl1 = Me.__BuildControl__control102
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Telerik.Web.UI.RadComboBoxItem
        __ctrl2 = Me.__BuildControl__control103
        __ctrl.Add(__ctrl2)
        Dim __ctrl3 As Telerik.Web.UI.RadComboBoxItem
        __ctrl3 = Me.__BuildControl__control104
        __ctrl.Add(__ctrl3)
    End Sub

    ''' <summary>
    ''' Builds the A3 combo box, EnableSearchStickiness, and assigns it to the page field. Apart
    ''' from ID, field and list builder, every property matches the A2 builder.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlEnableSearchStickiness() As Telerik.Web.UI.RadComboBox
        Dim _control As New Telerik.Web.UI.RadComboBox()
        Me.EnableSearchStickiness = _control
        _control.ApplyStyleSheetSkin(Me)
        _control.ID = "EnableSearchStickiness"
        _control.Skin = "Metro"
        _control.Width = New System.Web.UI.WebControls.Unit(300.0R, System.Web.UI.WebControls.UnitType.Pixel)
        _control.AutoPostBack = True
        _control.CausesValidation = False
        _control.MaxHeight = New System.Web.UI.WebControls.Unit(220.0R, System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control101(_control.Items)
        Me.__PageInspector_SetTraceData(_control, Nothing, 14974, 605, False)
        Return _control
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control105() As System.Web.UI.LiteralControl
        ' Row A4 markup. Like A2 it uses the alternateRow class, and it ends in an open value cell
        ' for the following control.
        Dim _control As New System.Web.UI.LiteralControl(vbCrLf & _
            "                                </td>" & vbCrLf & _
            "                            </tr>" & vbCrLf & _
             "                            <tr>" & vbCrLf & _
             "                                <td class=""alternateRow"" style=""text-align: center;"">A4</td" & _
             ">" & vbCrLf & _
             "                                <td class=""alternateRow"">" & vbCrLf & _
             "                                    <div class=""SettingDescription"">Show the 'Actions' toolbar" & _
             " on the Passwords pages at the</div>" & vbCrLf & _
             "                                    <i>This is buttons and dropdown lists visible at the bottom of the Passwords Grids by default</i>" & vbCrLf & _
             "                                </td>" & vbCrLf & _
             "                                <td class=""alternateRow"">" & vbCrLf & _
             "                                    ")
        Me.__PageInspector_SetTraceData(_control, Nothing, 15579, 664, True)
        Return _control
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control107() As Telerik.Web.UI.RadComboBoxItem
        ' The toolbar list reuses the empty-Value Ignore entry but, unlike A2 and A3, follows it
        ' with numeric strings rather than True and False.
        Dim _control As New Telerik.Web.UI.RadComboBoxItem()
        _control.ApplyStyleSheetSkin(Me)
        _control.Text = "Ignore"
        _control.Value = ""
        Me.__PageInspector_SetTraceData(_control, Nothing, 16486, 50, False)
        Return _control
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control108() As Telerik.Web.UI.RadComboBoxItem
        Dim _control As New Telerik.Web.UI.RadComboBoxItem()
        _control.ApplyStyleSheetSkin(Me)
        ' Toolbar positions post the codes 1 for Bottom, 2 for Top and 3 for Bottom & Top.
        ' Numerically, 3 equals 1 + 2.
        _control.Text = "Bottom"
        _control.Value = "1"
        Me.__PageInspector_SetTraceData(_control, Nothing, 16582, 51, False)
        Return _control
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control109() As Telerik.Web.UI.RadComboBoxItem
        Dim _control As New Telerik.Web.UI.RadComboBoxItem()
        _control.ApplyStyleSheetSkin(Me)
        _control.Text = "Top"
        _control.Value = "2"
        Me.__PageInspector_SetTraceData(_control, Nothing, 16679, 48, False)
        Return _control
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control110() As Telerik.Web.UI.RadComboBoxItem
        Dim _control As New Telerik.Web.UI.RadComboBoxItem()
        _control.ApplyStyleSheetSkin(Me)
        ' The ampersand is part of the display Text only; the posted Value is just the string 3.
        _control.Text = "Bottom & Top"
        _control.Value = "3"
        Me.__PageInspector_SetTraceData(_control, Nothing, 16773, 57, False)
        Return _control
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control106(ByVal __ctrl As Telerik.Web.UI.RadComboBoxItemCollection)
        Dim __ctrl1 As Telerik.Web.UI.RadComboBoxItem
        __ctrl1 = Me.__BuildControl__control107
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Telerik.Web.UI.RadComboBoxItem
        __ctrl2 = Me.__BuildControl__control108
        __ctrl.Add(__ctrl2)
        Dim __ctrl3 As Telerik.Web.UI.RadComboBoxItem
        __ctrl3 = Me.__BuildControl__control109
        __ctrl.Add(__ctrl3)
        Dim __ctrl4 As Telerik.Web.UI.RadComboBoxItem
        __ctrl4 = Me.__BuildControl__control110
        __ctrl.Add(__ctrl4)
    End Sub

    ''' <summary>
    ''' Builds ShowActionsToolbar for row A4 and assigns it to the page field. Its four-entry list
    ''' comes from __BuildControl__control106, and its layout matches the other combo boxes.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlShowActionsToolbar() As Telerik.Web.UI.RadComboBox
        Dim _control As New Telerik.Web.UI.RadComboBox()
        Me.ShowActionsToolbar = _control
        _control.ApplyStyleSheetSkin(Me)
        _control.ID = "ShowActionsToolbar"
        _control.Skin = "Metro"
        _control.Width = New System.Web.UI.WebControls.Unit(300.0R, System.Web.UI.WebControls.UnitType.Pixel)
        _control.AutoPostBack = True
        _control.CausesValidation = False
        _control.MaxHeight = New System.Web.UI.WebControls.Unit(220.0R, System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control106(_control.Items)
        Me.__PageInspector_SetTraceData(_control, Nothing, 16243, 697, False)
        Return _control
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control111() As System.Web.UI.LiteralControl
        ' Row A5 markup for the locale setting. It is shaded with alternateRow and ends in an open
        ' value cell.
        Dim _control As New System.Web.UI.LiteralControl(vbCrLf & _
            "                                </td>" & vbCrLf & _
            "                            </tr>" & vbCrLf & _
             "                            <tr>" & vbCrLf & _
             "                                <td class=""alternateRow"" style=""text-align: center;"">A5</td>" & vbCrLf & _
             "                                <td class=""alternateRow"">" & vbCrLf & _
             "                                    <div class=""SettingDescription"">Locale (Date Format)<" & _
             "/div>" & vbCrLf & _
             "                                    <i>The Locale is applicable when displaying, exportin" & _
             "g and importing Passwords</i>" & vbCrLf & _
             "                                </td>" & vbCrLf & _
             "                                <td class=""alternateRow"">" & vbCrLf & _
             "                                    ")
        Me.__PageInspector_SetTraceData(_control, Nothing, 16940, 613, True)
        Return _control
    End Function

    ''' <summary>
    ''' Builds LocaleComboBox and assigns it to the page field. Unlike the other combo boxes here,
    ''' this method adds no items, and this is the only combo box with Sort set.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlLocaleComboBox() As Telerik.Web.UI.RadComboBox
        Dim _control As New Telerik.Web.UI.RadComboBox()
        Me.LocaleComboBox = _control
        _control.ApplyStyleSheetSkin(Me)
        _control.ID = "LocaleComboBox"
        _control.Skin = "Metro"
        _control.Width = New System.Web.UI.WebControls.Unit(300.0R, System.Web.UI.WebControls.UnitType.Pixel)
        _control.AutoPostBack = True
        ' An ascending sort orders the combo box items by their text, so entries appear
        ' alphabetically whatever order they are added in.
        _control.Sort = Telerik.Web.UI.RadComboBoxSort.Ascending
        _control.CausesValidation = False
        _control.MaxHeight = New System.Web.UI.WebControls.Unit(220.0R, System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(_control, Nothing, 17553, 320, False)
        Return _control
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control112() As System.Web.UI.LiteralControl
        ' Row A6 markup for the account's authentication option. It is unshaded like A3 and leaves
        ' its value cell open.
        Dim _control As New System.Web.UI.LiteralControl(vbCrLf & _
            "                                </td>" & vbCrLf & _
            "                            </tr>" & vbCrLf & _
             "                            <tr>" & vbCrLf & _
             "                                <td style=""text-align: center;"">A6</td>" & vbCrLf & _
             "                                <td>" & vbCrLf & _
             "                                    <div clas" & _
             "s=""SettingDescription"">Specify which Authentication option will apply to the user'" & _
             "s account</div>" & vbCrLf & _
             "                                    <i>This applies when the user authenticate to Password" & _
             "state itself - not to any Password Lists</i>" & vbCrLf & _
             "                                </td>" & vbCrLf & _
             "                                <td>" & vbCrLf & _
             "                                    ")
        Me.__PageInspector_SetTraceData(_control, Nothing, 17873, 614, True)
        Return _control
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control114() As Telerik.Web.UI.RadComboBoxItem
        ' This Ignore item is distinct from the -1 item that follows. Ignore posts an empty Value,
        ' while -1 is a real code that chooses the system-wide settings.
        Dim _control As New Telerik.Web.UI.RadComboBoxItem()
        _control.ApplyStyleSheetSkin(Me)
        _control.Text = "Ignore"
        _control.Value = ""
        Me.__PageInspector_SetTraceData(_control, Nothing, 18732, 50, False)
        Return _control
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control115() As Telerik.Web.UI.RadComboBoxItem
        Dim _control As New Telerik.Web.UI.RadComboBoxItem()
        _control.ApplyStyleSheetSkin(Me)
        _control.Text = "Use the System Wide Authentication Settings"
        ' -1 lies below every code used by the specific authentication options, all of which are 0
        ' or greater, so it cannot collide with any of them.
        _control.Value = "-1"
        Me.__PageInspector_SetTraceData(_control, Nothing, 18828, 89, False)
        Return _control
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control116() As Telerik.Web.UI.RadComboBoxItem
        Dim _control As New Telerik.Web.UI.RadComboBoxItem()
        _control.ApplyStyleSheetSkin(Me)
        _control.Text = "Passthrough AD Authentication"
        ' Authentication values are codes, not positions, so match on Value. Reordering or
        ' inserting items must leave existing codes unchanged.
        _control.Value = "0"
        Me.__PageInspector_SetTraceData(_control, Nothing, 18963, 74, False)
        Return _control
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control117() As Telerik.Web.UI.RadComboBoxItem
        Dim _control As New Telerik.Web.UI.RadComboBoxItem()
        _control.ApplyStyleSheetSkin(Me)
        _control.Text = "Manual AD Authentication"
        ' Codes 1 to 4 run consecutively from the 0 entry, but the list later jumps to 9, 11, 13,
        ' 15, 17 and 20. An option's code therefore cannot be derived from its position.
        _control.Value = "1"
        Me.__PageInspector_SetTraceData(_control, Nothing, 19083, 69, False)
        Return _control
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control118() As Telerik.Web.UI.RadComboBoxItem
        Dim _control As New Telerik.Web.UI.RadComboBoxItem()
        _control.ApplyStyleSheetSkin(Me)
        _control.Text = "Manual AD and Google Authenticator"
        _control.Value = "2"
        Me.__PageInspector_SetTraceData(_control, Nothing, 19198, 79, False)
        Return _control
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control119() As Telerik.Web.UI.RadComboBoxItem
        Dim _control As New Telerik.Web.UI.RadComboBoxItem()
        _control.ApplyStyleSheetSkin(Me)
        _control.Text = "Manual AD and RSA SecurID Authentication"
        _control.Value = "3"
        Me.__PageInspector_SetTraceData(_control, Nothing, 19323, 85, False)
        Return _control
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control120() As Telerik.Web.UI.RadComboBoxItem
        Dim _control As New Telerik.Web.UI.RadComboBoxItem()
        _control.ApplyStyleSheetSkin(Me)
        _control.Text = "Manual AD and ScramblePad Authentication"
        _control.Value = "4"
        Me.__PageInspector_SetTraceData(_control, Nothing, 19454, 85, False)
        Return _control
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control121() As Telerik.Web.UI.RadComboBoxItem
        Dim _control As New Telerik.Web.UI.RadComboBoxItem()
        _control.ApplyStyleSheetSkin(Me)
        _control.Text = "Manual AD and Email Temporary Pin Code"
        ' Code 9 follows 4 with no items for 5 to 8 in this list. A new option needs a number not
        ' already used here, not simply the next free index.
        _control.Value = "9"
        Me.__PageInspector_SetTraceData(_control, Nothing, 19585, 83, False)
        Return _control
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control122() As Telerik.Web.UI.RadComboBoxItem
        Dim _control As New Telerik.Web.UI.RadComboBoxItem()
        _control.ApplyStyleSheetSkin(Me)
        _control.Text = "Manual AD and AuthAnvil Authentication"
        ' Code 11 skips 10, continuing the odd-numbered gaps that also appear at 13, 15 and 17.
        _control.Value = "11"
        Me.__PageInspector_SetTraceData(_control, Nothing, 19714, 84, False)
        Return _control
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control123() As Telerik.Web.UI.RadComboBoxItem
        Dim _control As New Telerik.Web.UI.RadComboBoxItem()
        _control.ApplyStyleSheetSkin(Me)
        _control.Text = "Manual AD and Duo Push Authentication"
        ' Like every authentication factory here, this one sets only Text and Value. Display order
        ' is decided by the collection the item is added to, not by its code.
        _control.Value = "13"
        Me.__PageInspector_SetTraceData(_control, Nothing, 19844, 83, False)
        Return _control
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control124() As Telerik.Web.UI.RadComboBoxItem
        Dim _control As New Telerik.Web.UI.RadComboBoxItem()
        _control.ApplyStyleSheetSkin(Me)
        _control.Text = "Manual AD and SafeNet Authentication"
        ' Code 15 must stay unique across the whole list, because a posted value that matched two
        ' items would be ambiguous when resolved back to an option.
        _control.Value = "15"
        Me.__PageInspector_SetTraceData(_control, Nothing, 19973, 82, False)
        Return _control
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control125() As Telerik.Web.UI.RadComboBoxItem
        Dim _control As New Telerik.Web.UI.RadComboBoxItem()
        _control.ApplyStyleSheetSkin(Me)
        _control.Text = "Manual AD and One-Time Password"
        ' Code 17 is kept as-is. Changing it would make a previously stored value match a
        ' different option, or none at all.
        _control.Value = "17"
        Me.__PageInspector_SetTraceData(_control, Nothing, 20101, 77, False)
        Return _control
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control126() As Telerik.Web.UI.RadComboBoxItem
        Dim _control As New Telerik.Web.UI.RadComboBoxItem()
        _control.ApplyStyleSheetSkin(Me)
        _control.Text = "Manual AD and RADIUS Authentication"
        ' Code 20 is the largest value in this list. Read as integers, the codes range from -1 to
        ' 20, while Ignore's empty Value is not a number at all.
        _control.Value = "20"
        Me.__PageInspector_SetTraceData(_control, Nothing, 20224, 81, False)
        Return _control
    End Function
End Class
End Namespace
