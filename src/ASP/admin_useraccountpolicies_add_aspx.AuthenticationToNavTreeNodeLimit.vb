Namespace ASP
Partial Public Class admin_useraccountpolicies_add_aspx
    Inherits Global.admin_useraccountpolicies_add

    '''<summary>
    '''__BuildControl__control127 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control127() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ' The page's stylesheet theme skin is applied first, so the Text and Value assigned on the
        ' next lines override anything the skin sets for this item.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Google Authenticator"
        ' Code that handles the selection gets this Value string, not the item's position. Values
        ' in this list are not consecutive (5, 6, 7, 10, 12, 14, 16, 18, then 8, 19, 21), so match
        ' on the string, such as "5", and never on an index.
        __ctrl.Value = "5"
        ' The trace array holds the item, Nothing, two fixed integers and False. Every item and
        ' input builder here passes False in the last slot, while the literal builders pass True.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 20351, 65, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control128 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control128() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "RSA SecurID Authentication"
        ' Value "6" follows "5" directly. The run stays consecutive only as far as "7"; after that
        ' the numbers jump.
        __ctrl.Value = "6"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 20462, 71, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control129 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control129() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "ScramblePad Authentication"
        ' "7" is the last consecutive value. The next item jumps to "10".
        __ctrl.Value = "7"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 20579, 71, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control130 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control130() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Email Temporary Pin Code"
        ' "10" skips 8 and 9. Value 8 is used by an item later in this list, so a gap here does
        ' not mean the number is unused.
        __ctrl.Value = "10"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 20696, 70, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control131 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control131() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "AuthAnvil Authentication"
        ' "12" continues the pattern of even values that the next several items follow (12, 14,
        ' 16, 18).
        __ctrl.Value = "12"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 20812, 70, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control132 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control132() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Duo Push Authentication"
        ' Value "14". Like every item here, it is set after the skin, so a theme cannot change it.
        __ctrl.Value = "14"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 20928, 69, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control133 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control133() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "SafeNet Authentication"
        ' Value "16". It is a plain string; nothing in this builder parses or checks it as a
        ' number.
        __ctrl.Value = "16"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 21043, 68, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control134 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control134() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "One-Time Password"
        ' "18" is the highest value so far. The item built next returns to "8".
        __ctrl.Value = "18"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 21157, 63, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control135 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control135() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Separate Password"
        ' Value "8" breaks the ascending order. This item is added after the "18" item, so its
        ' place in the dropdown and its numeric value disagree, and any sorting by value would
        ' move it.
        __ctrl.Value = "8"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 21266, 62, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control136 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control136() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "SAML2 Authentication"
        ' "19" picks up again above 18, after the out-of-order "8" item.
        __ctrl.Value = "19"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 21374, 66, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control137 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control137() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "RADIUS Authentication"
        ' "21" is the largest value in the list, and its item is the 24th and last entry that
        ' control113 adds.
        __ctrl.Value = "21"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 21486, 67, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control113 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control113(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)

        ' Items are added in call order, and that order becomes the dropdown's order. Each helper
        ' returns a new item, so the 24 Add calls produce 24 separate entries.
        Dim __ctrl1 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl1 = Me.__BuildControl__control114
        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl2 = Me.__BuildControl__control115
        __ctrl.Add(__ctrl2)

        Dim __ctrl3 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl3 = Me.__BuildControl__control116
        __ctrl.Add(__ctrl3)

        Dim __ctrl4 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl4 = Me.__BuildControl__control117
        __ctrl.Add(__ctrl4)

        Dim __ctrl5 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl5 = Me.__BuildControl__control118
        __ctrl.Add(__ctrl5)

        Dim __ctrl6 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl6 = Me.__BuildControl__control119
        __ctrl.Add(__ctrl6)

        Dim __ctrl7 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl7 = Me.__BuildControl__control120
        __ctrl.Add(__ctrl7)

        Dim __ctrl8 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl8 = Me.__BuildControl__control121
        __ctrl.Add(__ctrl8)

        Dim __ctrl9 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl9 = Me.__BuildControl__control122
        __ctrl.Add(__ctrl9)

        Dim __ctrl10 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl10 = Me.__BuildControl__control123
        __ctrl.Add(__ctrl10)

        Dim __ctrl11 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl11 = Me.__BuildControl__control124
        __ctrl.Add(__ctrl11)

        Dim __ctrl12 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl12 = Me.__BuildControl__control125
        __ctrl.Add(__ctrl12)

        Dim __ctrl13 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl13 = Me.__BuildControl__control126
        __ctrl.Add(__ctrl13)

        ' From here on, entries come from the builders above, in this order of values: 5, 6, 7,
        ' 10, 12, 14, 16, 18, 8, 19 and 21.
        Dim __ctrl14 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl14 = Me.__BuildControl__control127
        __ctrl.Add(__ctrl14)

        Dim __ctrl15 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl15 = Me.__BuildControl__control128
        __ctrl.Add(__ctrl15)

        Dim __ctrl16 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl16 = Me.__BuildControl__control129
        __ctrl.Add(__ctrl16)

        Dim __ctrl17 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl17 = Me.__BuildControl__control130
        __ctrl.Add(__ctrl17)

        Dim __ctrl18 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl18 = Me.__BuildControl__control131
        __ctrl.Add(__ctrl18)

        Dim __ctrl19 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl19 = Me.__BuildControl__control132
        __ctrl.Add(__ctrl19)

        Dim __ctrl20 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl20 = Me.__BuildControl__control133
        __ctrl.Add(__ctrl20)

        Dim __ctrl21 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl21 = Me.__BuildControl__control134
        __ctrl.Add(__ctrl21)

        ' The "8" item is added here, between "18" and "19". This is why the list is not sorted by
        ' value.
        Dim __ctrl22 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl22 = Me.__BuildControl__control135
        __ctrl.Add(__ctrl22)

        Dim __ctrl23 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl23 = Me.__BuildControl__control136
        __ctrl.Add(__ctrl23)

        Dim __ctrl24 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl24 = Me.__BuildControl__control137
        __ctrl.Add(__ctrl24)

    End Sub

    '''<summary>
    '''AuthenticationOption control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlAuthenticationOption() As Global.Telerik.Web.UI.RadComboBox
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox
        __ctrl = New Global.Telerik.Web.UI.RadComboBox
        ' The page field is assigned before any property is set, so page code that uses
        ' AuthenticationOption works on this same combo instance.
        Me.AuthenticationOption = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "AuthenticationOption"
        __ctrl.Skin = "Metro"
        ' Combos on this page use a width of 300 pixels, while the text boxes use 296.
        __ctrl.Width = New System.Web.UI.WebControls.Unit(300.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ' AutoPostBack posts the page as soon as the selection changes. With CausesValidation
        ' False, that postback skips validators such as RequiredFieldValidator2, so an empty
        ' policy description does not block it.
        __ctrl.AutoPostBack = True
        __ctrl.CausesValidation = False
        ' MaxHeight caps the open dropdown at 220 pixels. With 24 entries, the list scrolls
        ' instead of growing.
        __ctrl.MaxHeight = New System.Web.UI.WebControls.Unit(220.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ' The items are filled only after the combo's own properties are set. The collection
        ' passed in is this combo's Items, so control113 appends straight into it.
        Me.__BuildControl__control113(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 18487, 3178, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control138 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control138() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        ' Static markup closes the previous row's cell and row, then opens row A7 as far as its
        ' input cell. BaseColor is rendered right after this literal, so the markup ends inside an
        ' open td that the next literal closes.
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                                </td>" & vbCrLf &
            "                            </tr>                                               " & vbCrLf &
            "                            <tr>" & vbCrLf &
            "                                <td style=""text-align: center;"">A7</td>" & vbCrLf &
            "                                <td>" & vbCrLf &
            "                                    <div class=""SettingDescription"">Specify the Base Color to be used throughout Passwordstate</div>" & vbCrLf &
            "                                    <i>Specify color in HEX format i.e. #0080af</i>" & vbCrLf &
            "                                </td>" & vbCrLf &
            "                                <td>" & vbCrLf &
            "                                    ")
        ' Literal builders pass True as the last trace element. Control builders pass False.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 21665, 600, True})
        Return __ctrl
    End Function

    '''<summary>
    '''BaseColor control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlBaseColor() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox
        ' Same pattern as the combos: the field first, then the skin, then ID. "BaseColor" is the
        ' ID used for postback data and lookups, so renaming it affects both.
        Me.BaseColor = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "BaseColor"
        ' The 296-pixel width is set in pixels only. Nothing here limits the length of the text.
        __ctrl.Width = New System.Web.UI.WebControls.Unit(296.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ' A TextBox with AutoPostBack posts back when its text has changed and it loses focus. No
        ' validator is attached in this builder, so any text, including a value not in hex form,
        ' reaches the server.
        __ctrl.AutoPostBack = True
        __ctrl.CausesValidation = False
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 22265, 116, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control139 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control139() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        ' Row A8 puts the alternateRow class on all three cells, so its shading alternates with
        ' rows A7 and A9, which have no class.
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                                </td>" & vbCrLf &
            "                            </tr> " & vbCrLf &
            "                            <tr>" & vbCrLf &
            "                                <td class=""alternateRow"" style=""text-align: center;"">A8</td>" & vbCrLf &
            "                                <td class=""alternateRow"">" & vbCrLf &
            "                                    <div class=""SettingDescription"">Specify the Page Background Color</div>" & vbCrLf &
            "                                    <i>Specify color in HEX format i.e. #ffffff. Note: It is recommended to use a white or light background color for improved readability</i>" & vbCrLf &
            "                                </td>" & vbCrLf &
            "                                <td class=""alternateRow"">" & vbCrLf &
            "                                    ")
        ' Returned unchanged. The literal's text is fixed, so any change to the row wording is
        ' made in the string above.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 22381, 683, True})
        Return __ctrl
    End Function

    '''<summary>
    '''BackgroundColor control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlBackgroundColor() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox
        ' The field is assigned before the ID, following the same order as BaseColor.
        ' BackgroundColor has no validator here either.
        Me.BackgroundColor = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "BackgroundColor"
        __ctrl.Width = New System.Web.UI.WebControls.Unit(296.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ' This box posts back on change and skips validation, exactly like BaseColor.
        __ctrl.AutoPostBack = True
        __ctrl.CausesValidation = False
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 23064, 122, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control140 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control140() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        ' Row A9's label markup, which is followed by the CollapseTree combo that holds its input.
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                                </td>" & vbCrLf &
            "                            </tr> " & vbCrLf &
            "                            <tr>" & vbCrLf &
            "                                <td style=""text-align: center;"">A9</td>" & vbCrLf &
            "                                <td>" & vbCrLf &
            "                                    <div class=""SettingDescription"">In the Passwords Navigation Tree, use the following Expand status for Nodes</div>" & vbCrLf &
            "                                    <i>This will be the default setting when you login to Passwordstate and browse to the Passwords Navigation Tab</i>" & vbCrLf &
            "                                </td>" & vbCrLf &
            "                                <td>" & vbCrLf &
            "                                    ")
        ' As with the other literals, the markup ends inside an open td that CollapseTree renders
        ' into.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 23186, 638, True})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control142 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control142() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Ignore"
        ' An empty Value marks "Ignore". When it is selected, the combo's value is "" rather than
        ' "True" or "False", which lets reading code tell "leave unchanged" apart from either
        ' setting.
        __ctrl.Value = ""
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 24061, 50, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control143 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control143() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Collapse all nodes"
        ' "Collapse all nodes" maps to "True". For example, picking this second entry reads back
        ' as the string "True".
        __ctrl.Value = "True"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 24157, 66, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control144 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control144() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Remember expand status of all nodes"
        ' "Remember expand status" maps to "False", so the value reads as the answer to
        ' "collapse?".
        __ctrl.Value = "False"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 24269, 84, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control141 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control141(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)

        ' Three entries in a fixed order, with Ignore first and its empty value.
        Dim __ctrl1 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl1 = Me.__BuildControl__control142
        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl2 = Me.__BuildControl__control143
        __ctrl.Add(__ctrl2)

        Dim __ctrl3 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl3 = Me.__BuildControl__control144
        __ctrl.Add(__ctrl3)

    End Sub

    '''<summary>
    '''CollapseTree control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlCollapseTree() As Global.Telerik.Web.UI.RadComboBox
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox
        __ctrl = New Global.Telerik.Web.UI.RadComboBox
        ' The field is set first, so page code sees this instance through CollapseTree.
        Me.CollapseTree = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "CollapseTree"
        __ctrl.Skin = "Metro"
        __ctrl.Width = New System.Web.UI.WebControls.Unit(300.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.AutoPostBack = True
        ' As with the other inputs, a selection change posts back without running validators.
        __ctrl.CausesValidation = False
        __ctrl.MaxHeight = New System.Web.UI.WebControls.Unit(220.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ' The items go straight into this combo's Items in the order control141 adds them.
        Me.__BuildControl__control141(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 23824, 639, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control145 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control145() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        ' Row A10's label markup. The HideNodes combo renders into the cell this literal leaves
        ' open.
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                                </td>" & vbCrLf &
            "                            </tr>" & vbCrLf &
            "                            <tr>" & vbCrLf &
            "                                <td style=""text-align: center;"">A10</td>" & vbCrLf &
            "                                <td>" & vbCrLf &
            "                                    <div class=""SettingDescription"">In the Passwords Navigation Tree, show or hide all Nodes</div>" & vbCrLf &
            "                                    <i>This will be the default setting when you login to Passwordstate and browse to the Passwords Navigation Tab</i>" & vbCrLf &
            "                                </td>" & vbCrLf &
            "                                <td>" & vbCrLf &
            "                                    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 24463, 619, True})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control147 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control147() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Ignore"
        __ctrl.Value = ""
        ' The same "Ignore" convention: an empty Value means no choice was made.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 25316, 50, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control148 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control148() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Show all Password List & Folders"
        ' Here the mapping runs against list position. "Show all" is "False" and "Hide all" is
        ' "True", so the value answers "hide?". Choosing the second entry yields "False", and the
        ' third yields "True".
        __ctrl.Value = "False"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 25412, 81, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control149 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control149() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Hide all Password List & Folders"
        __ctrl.Value = "True"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 25539, 79, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control146 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control146(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)

        ' Ignore, Show, Hide, in that order. The values are "", "False", "True", which differs
        ' from CollapseTree, where the second entry is "True".
        Dim __ctrl1 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl1 = Me.__BuildControl__control147
        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl2 = Me.__BuildControl__control148
        __ctrl.Add(__ctrl2)

        Dim __ctrl3 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl3 = Me.__BuildControl__control149
        __ctrl.Add(__ctrl3)

    End Sub

    '''<summary>
    '''HideNodes control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlHideNodes() As Global.Telerik.Web.UI.RadComboBox
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox
        __ctrl = New Global.Telerik.Web.UI.RadComboBox
        ' The field is assigned before properties are set, like the other combos.
        Me.HideNodes = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "HideNodes"
        __ctrl.Skin = "Metro"
        __ctrl.Width = New System.Web.UI.WebControls.Unit(300.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.AutoPostBack = True
        __ctrl.CausesValidation = False
        __ctrl.MaxHeight = New System.Web.UI.WebControls.Unit(220.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ' Fills HideNodes.Items through control146 after all properties are set.
        Me.__BuildControl__control146(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 25082, 646, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control150 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control150() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        ' Row A11's text says 0 shows all nodes. Nothing in this builder or the text box below
        ' enforces a number or a range.
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                                </td>" & vbCrLf &
            "                            </tr>" & vbCrLf &
            "                            <tr>" & vbCrLf &
            "                                <td style=""text-align: center;"">A11</td>" & vbCrLf &
            "                                <td>" & vbCrLf &
            "                                    <div class=""SettingDescription"">In the Passwords Navigation Tree, Limit the number of displayed Nodes</div>" & vbCrLf &
            "                                    <i>Setting to 0 will show all Nodes, and if limiting the number of displayed Nodes, use the 'Search Password Lists' feature</i>" & vbCrLf &
            "                                </td>" & vbCrLf &
            "                                <td>" & vbCrLf &
            "                                    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 25728, 645, True})
        Return __ctrl
    End Function

    '''<summary>
    '''NavTreeNodeLimit control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlNavTreeNodeLimit() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox
        ' The field is assigned before the ID, matching the other text boxes.
        Me.NavTreeNodeLimit = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "NavTreeNodeLimit"
        __ctrl.Width = New System.Web.UI.WebControls.Unit(296.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ' NavTreeNodeLimit accepts free text and posts back on change without validation. Parsing
        ' it to a number, and giving 0 its meaning, is left to code that reads Text.
        __ctrl.AutoPostBack = True
        __ctrl.CausesValidation = False
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 26373, 123, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control151 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control151() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        ' Row A12's label markup. The combo for this row uses the items built below.
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                                </td>" & vbCrLf &
            "                            </tr>" & vbCrLf &
            "                            <tr>" & vbCrLf &
            "                                <td style=""text-align: center;"">A12</td>" & vbCrLf &
            "                                <td>" & vbCrLf &
            "                                    <div class=""SettingDescription"">In the Passwords Navigation Tree, Use Load On Demand Feature</div>" & vbCrLf &
            "                                    <i>This will faster loading and expanding of Nodes in the Passwords Navigation Tree if you have thousands of Folders and Password Lists</i>" & vbCrLf &
            "                                </td>" & vbCrLf &
            "                                <td>" & vbCrLf &
            "                                    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 26496, 648, True})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control153 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control153() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Ignore"
        ' The same empty-value "Ignore" entry as the other tree settings.
        __ctrl.Value = ""
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 27390, 50, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control154 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control154() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Yes"
        ' "Yes" maps to "True", following the same string convention as CollapseTree and
        ' HideNodes.
        __ctrl.Value = "True"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 27486, 51, False})
        Return __ctrl
    End Function

End Class
End Namespace
