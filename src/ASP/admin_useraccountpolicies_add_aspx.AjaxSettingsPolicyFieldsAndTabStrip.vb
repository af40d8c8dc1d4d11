Namespace ASP
Partial Public Class admin_useraccountpolicies_add_aspx
    Inherits Global.admin_useraccountpolicies_add

    '''<summary>
    '''Control __BuildControl__control63.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control63() As Global.Telerik.Web.UI.AjaxUpdatedControl
        ' Creates the single entry that control62 places in the StatisticsGraphTheme setting's
        ' list of controls to refresh. The string below must equal the server ID of the control
        ' that is to be redrawn, so renaming that control on the page means changing this string
        ' as well.
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl


        ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl

        ' This is the same ID that control61 uses as the AjaxControlID, so the setting refreshes
        ' the very control that started the request rather than some other part of the page.
        ctrl.ControlID = "StatisticsGraphTheme"

        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control62.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control62(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)

        ' Fills a collection it is given instead of creating one, so the entry lands in the
        ' UpdatedControls list owned by the AjaxSetting that control61 is configuring. Each call
        ' appends one freshly built entry.
        Dim __ctrl1 As Global.Telerik.Web.UI.AjaxUpdatedControl
        __ctrl1 = Me.__BuildControl__control63

        __ctrl.Add(__ctrl1)

    End Sub

    '''<summary>
    '''Control __BuildControl__control61.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control61() As Global.Telerik.Web.UI.AjaxSetting
        ' Builds the AJAX setting for StatisticsGraphTheme. AjaxControlID names the control whose
        ' requests are handled, and the UpdatedControls list names what is redrawn. Both hold the
        ' same ID here, which makes it a self-updating pair. control9 adds the result as the 18th
        ' of the manager's 21 settings.
        Dim ctrl As Global.Telerik.Web.UI.AjaxSetting


        ctrl = New Global.Telerik.Web.UI.AjaxSetting

        ctrl.AjaxControlID = "StatisticsGraphTheme"

        ' The setting's own UpdatedControls collection is passed to the helper, so the setting
        ' already lists its target before it is returned and added to the manager.
        Me.__BuildControl__control62(ctrl.UpdatedControls)

        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control66.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control66() As Global.Telerik.Web.UI.AjaxUpdatedControl
        ' Entry naming SortHomeFolderGrids as the control to refresh. control65 puts it into the
        ' setting that control64 builds for the same ID.
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl


        ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl

        ' Must match both the page control's server ID and the AjaxControlID in control64; if
        ' these strings fall out of step, the setting no longer refreshes the control that raised
        ' the request.
        ctrl.ControlID = "SortHomeFolderGrids"

        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control65.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control65(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)

        ' Appends the SortHomeFolderGrids entry to the UpdatedControls collection handed over by
        ' control64. This makes it the only target of that setting.
        Dim __ctrl1 As Global.Telerik.Web.UI.AjaxUpdatedControl
        __ctrl1 = Me.__BuildControl__control66

        __ctrl.Add(__ctrl1)

    End Sub

    '''<summary>
    '''Control __BuildControl__control64.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control64() As Global.Telerik.Web.UI.AjaxSetting
        ' AJAX setting for SortHomeFolderGrids, again pairing the control with itself. control9
        ' adds it as the 19th setting, directly after StatisticsGraphTheme.
        Dim ctrl As Global.Telerik.Web.UI.AjaxSetting


        ctrl = New Global.Telerik.Web.UI.AjaxSetting

        ctrl.AjaxControlID = "SortHomeFolderGrids"

        ' The target list is filled before the setting is returned, so control9 never receives a
        ' setting whose UpdatedControls is still empty.
        Me.__BuildControl__control65(ctrl.UpdatedControls)

        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control69.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control69() As Global.Telerik.Web.UI.AjaxUpdatedControl
        ' Entry naming MobileHomePage as the control to refresh. control68 places it in the
        ' setting that control67 builds.
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl


        ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl

        ' Same ID as the AjaxControlID in control67, so a request from MobileHomePage redraws
        ' MobileHomePage itself.
        ctrl.ControlID = "MobileHomePage"

        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control68.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control68(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)

        ' Adds the one MobileHomePage entry to the UpdatedControls list of the setting that
        ' control67 is building.
        Dim __ctrl1 As Global.Telerik.Web.UI.AjaxUpdatedControl
        __ctrl1 = Me.__BuildControl__control69

        __ctrl.Add(__ctrl1)

    End Sub

    '''<summary>
    '''Control __BuildControl__control67.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control67() As Global.Telerik.Web.UI.AjaxSetting
        ' AJAX setting for MobileHomePage, added as the 20th entry by control9. The pattern is the
        ' same as control61 and control64: one initiator, one updated control, both with the same
        ' ID.
        Dim ctrl As Global.Telerik.Web.UI.AjaxSetting


        ctrl = New Global.Telerik.Web.UI.AjaxSetting

        ctrl.AjaxControlID = "MobileHomePage"

        ' The helper works on ctrl.UpdatedControls directly, so no separate list is created and
        ' copied.
        Me.__BuildControl__control68(ctrl.UpdatedControls)

        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control72.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control72() As Global.Telerik.Web.UI.AjaxUpdatedControl
        ' Entry naming MobileMaxRecords as the control to refresh. control71 places it in the
        ' setting that control70 builds.
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl


        ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl

        ' Matches the AjaxControlID in control70, keeping this setting self-updating like the
        ' three before it.
        ctrl.ControlID = "MobileMaxRecords"

        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control71.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control71(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)

        ' Appends the MobileMaxRecords entry to the setting's UpdatedControls list. It is the only
        ' target of that setting.
        Dim __ctrl1 As Global.Telerik.Web.UI.AjaxUpdatedControl
        __ctrl1 = Me.__BuildControl__control72

        __ctrl.Add(__ctrl1)

    End Sub

    '''<summary>
    '''Control __BuildControl__control70.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control70() As Global.Telerik.Web.UI.AjaxSetting
        ' AJAX setting for MobileMaxRecords, the 21st and last entry that control9 adds to the
        ' manager.
        Dim ctrl As Global.Telerik.Web.UI.AjaxSetting


        ctrl = New Global.Telerik.Web.UI.AjaxSetting

        ctrl.AjaxControlID = "MobileMaxRecords"

        ' The updated-control list is filled before the return, matching the order used by the
        ' other setting builders.
        Me.__BuildControl__control71(ctrl.UpdatedControls)

        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control9.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control9(ByVal __ctrl As Global.Telerik.Web.UI.AjaxSettingsCollection)

        ' Fills the RadAjaxManager's AjaxSettings collection with 21 settings. They come from
        ' builders control10, control13, and so on up to control70, every third number, added in
        ' that order. Each builder returns a setting whose UpdatedControls list is already filled,
        ' so nothing here edits a setting after it is added.
        Dim __ctrl1 As Global.Telerik.Web.UI.AjaxSetting
        __ctrl1 = Me.__BuildControl__control10

        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Global.Telerik.Web.UI.AjaxSetting
        __ctrl2 = Me.__BuildControl__control13

        __ctrl.Add(__ctrl2)

        Dim __ctrl3 As Global.Telerik.Web.UI.AjaxSetting
        __ctrl3 = Me.__BuildControl__control16

        __ctrl.Add(__ctrl3)

        Dim __ctrl4 As Global.Telerik.Web.UI.AjaxSetting
        __ctrl4 = Me.__BuildControl__control19

        __ctrl.Add(__ctrl4)

        Dim __ctrl5 As Global.Telerik.Web.UI.AjaxSetting
        __ctrl5 = Me.__BuildControl__control22

        __ctrl.Add(__ctrl5)

        Dim __ctrl6 As Global.Telerik.Web.UI.AjaxSetting
        __ctrl6 = Me.__BuildControl__control25

        __ctrl.Add(__ctrl6)

        Dim __ctrl7 As Global.Telerik.Web.UI.AjaxSetting
        __ctrl7 = Me.__BuildControl__control28

        __ctrl.Add(__ctrl7)

        Dim __ctrl8 As Global.Telerik.Web.UI.AjaxSetting
        __ctrl8 = Me.__BuildControl__control31

        __ctrl.Add(__ctrl8)

        Dim __ctrl9 As Global.Telerik.Web.UI.AjaxSetting
        __ctrl9 = Me.__BuildControl__control34

        __ctrl.Add(__ctrl9)

        Dim __ctrl10 As Global.Telerik.Web.UI.AjaxSetting
        __ctrl10 = Me.__BuildControl__control37

        __ctrl.Add(__ctrl10)

        Dim __ctrl11 As Global.Telerik.Web.UI.AjaxSetting
        __ctrl11 = Me.__BuildControl__control40

        __ctrl.Add(__ctrl11)

        Dim __ctrl12 As Global.Telerik.Web.UI.AjaxSetting
        __ctrl12 = Me.__BuildControl__control43

        __ctrl.Add(__ctrl12)

        Dim __ctrl13 As Global.Telerik.Web.UI.AjaxSetting
        __ctrl13 = Me.__BuildControl__control46

        __ctrl.Add(__ctrl13)

        Dim __ctrl14 As Global.Telerik.Web.UI.AjaxSetting
        __ctrl14 = Me.__BuildControl__control49

        __ctrl.Add(__ctrl14)

        Dim __ctrl15 As Global.Telerik.Web.UI.AjaxSetting
        __ctrl15 = Me.__BuildControl__control52

        __ctrl.Add(__ctrl15)

        Dim __ctrl16 As Global.Telerik.Web.UI.AjaxSetting
        __ctrl16 = Me.__BuildControl__control55

        __ctrl.Add(__ctrl16)

        Dim __ctrl17 As Global.Telerik.Web.UI.AjaxSetting
        __ctrl17 = Me.__BuildControl__control58

        __ctrl.Add(__ctrl17)

        Dim __ctrl18 As Global.Telerik.Web.UI.AjaxSetting
        ' The last four settings added here (StatisticsGraphTheme, SortHomeFolderGrids,
        ' MobileHomePage, MobileMaxRecords) each pair a control with itself as both initiator and
        ' refreshed control.
        __ctrl18 = Me.__BuildControl__control61

        __ctrl.Add(__ctrl18)

        Dim __ctrl19 As Global.Telerik.Web.UI.AjaxSetting
        __ctrl19 = Me.__BuildControl__control64

        __ctrl.Add(__ctrl19)

        Dim __ctrl20 As Global.Telerik.Web.UI.AjaxSetting
        __ctrl20 = Me.__BuildControl__control67

        __ctrl.Add(__ctrl20)

        Dim __ctrl21 As Global.Telerik.Web.UI.AjaxSetting
        __ctrl21 = Me.__BuildControl__control70

        __ctrl.Add(__ctrl21)

    End Sub

    '''<summary>
    '''Control RadAjaxManager1.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRadAjaxManager1() As Global.Telerik.Web.UI.RadAjaxManager
        ' Builds the page's RadAjaxManager with its 21 AJAX settings and returns it for placement
        ' in the page's control tree.
        Dim ctrl As Global.Telerik.Web.UI.RadAjaxManager

        ctrl = New Global.Telerik.Web.UI.RadAjaxManager
        ' The page field is assigned before any configuration, so code that uses RadAjaxManager1
        ' works with this same instance.
        Me.RadAjaxManager1 = ctrl
        ' The style-sheet skin is applied first so that the explicit values set afterwards
        ' override any value the skin supplies for the same property.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadAjaxManager1"

        ' The timeout is passed as a plain string attribute through IAttributeAccessor rather than
        ' a typed property, so "3600" reaches the control as text and is not checked as a number
        ' here.
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("AsyncPostBackTimeout", "3600")
        ' The settings are added after the ID and attribute are set. By the time the manager is
        ' returned, all 21 settings are attached.
        Me.__BuildControl__control9(ctrl.AjaxSettings)

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 2272, 5144, false)
        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control73.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control73() As Global.System.Web.UI.LiteralControl
        ' Opens the outerPageContainer div and leaves it open. Its closing tag comes in later
        ' literal text, so the markup stays well formed only if the literals are added in the
        ' order their builders are called.
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "    <div id=""outerPageContainer"" class=""outerPageContainer"">" & vbCrLf & "        ")

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 7416, 72, true)
        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control74.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control74() As Global.System.Web.UI.LiteralControl
        ' Opens innerPageContainer, paddingContainer and a title div, leaving all three open.
        ' Image2 renders inside the title div, and control75 then closes only that title div.
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ' The string is split with & and line continuations only for length. The pieces join back
        ' into one value, so "vi" and "sible" form the single CSS keyword "visible".
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        <div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: vi" & _
                "sible;"">" & vbCrLf & "        <div id=""paddingContainer"" class=""paddingContainer"">" & vbCrLf & "         <div class=""titl" & _
                "e"">")

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 7588, 185, true)
        Return ctrl
    End Function

    '''<summary>
    '''Control Image2.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlImage2() As Global.System.Web.UI.WebControls.Image
        ' Builds the icon shown at the start of the page title, inside the title div that
        ' control74 opened, and stores it in the Image2 field.
        Dim ctrl As Global.System.Web.UI.WebControls.Image

        ctrl = New Global.System.Web.UI.WebControls.Image
        Me.Image2 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image2"

        ' The "~/" prefix is resolved against the application root when the image is rendered, so
        ' the path works whatever folder the page sits in.
        ctrl.ImageUrl = "~/images/black-user-account-policies-16.png"
        ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.Baseline

        ' The margin is written as a raw style attribute through IAttributeAccessor. It is
        ' rendered together with any style the Image control produces itself.
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-right: 7px;")

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 7773, 144, false)
        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control75.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control75() As Global.System.Web.UI.LiteralControl
        ' Closes the title div with the heading text, adds a divider and an instructions row, then
        ' opens a cell that holds the Policy Details fieldset and its inner table. The first label
        ' cell is left open for Label1.
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ' The instructions say that leaving a setting as 'Ignore' keeps it out of effect. The
        ' Ignore choice built by control92 is the option this text refers to.
        ctrl = New Global.System.Web.UI.LiteralControl("Add User Account Policy</div> " & vbCrLf & "         <div class=""line"" style=""width" & _
                ": 250px;""></div>  " & vbCrLf & "        <table>" & vbCrLf & "             <tr>" & vbCrLf & _
                "                <td>Please specify a name and description for your Policy below, and s" & _
                "elect settings as appropriate.<br /><br />" & vbCrLf & "                <strong>Note 1" & _
                ":</strong> Leaving a setting as 'Ignore' will mean this setting will not be" & _
                " in effect. This allows you to have multiple different policies which don't conf" & _
                "lict with each other<br />" & vbCrLf & "                <strong>Note 2:</strong> Once you " & _
                "save this policy, please use the 'Check For Conflicts' button to ensure there are no " & _
                "overlapping settings for users<br /><br />" & vbCrLf & "                </td>" & vbCrLf & "            </tr" & _
                ">" & vbCrLf & "                <tr><td style=""padding-left: 3px;"">" & vbCrLf & vbCrLf & "        " & _
                "            <fieldset class=""fieldset1"" style=""width: 550px; padding-top: 10px;"">" & vbCrLf & "        " & _
                "            <legend>Policy Details</legend>" & vbCrLf & "                    <table cellpaddin" & _
                "g=""0"" cellspacing=""0"">" & vbCrLf & "                        <tr>" & vbCrLf & "                        " & _
                "    <td style=""height: 35px; width: 135px;"">")

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 7917, 1049, true)
        Return ctrl
    End Function

    '''<summary>
    '''Control Label1.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabel1() As Global.System.Web.UI.WebControls.Label
        ' Label for the policy name row, stored in Label1. Its Text is "PolicyName" with no space,
        ' unlike Label3's "Policy Description".
        Dim ctrl As Global.System.Web.UI.WebControls.Label

        ctrl = New Global.System.Web.UI.WebControls.Label
        Me.Label1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label1"

        ctrl.Text = "PolicyName"

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 8966, 68, false)
        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control76.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control76() As Global.System.Web.UI.LiteralControl
        ' Appends the requiredField asterisk after the label, closes the label cell and opens the
        ' value cell where PolicyName renders. The asterisk is only markup and enforces nothing.
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl("<span class=""requiredField"">*</span>" & vbCrLf & "                            </td>" & _
                vbCrLf & "                            <td style=""height: 35px;"">")

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 9034, 127, true)
        Return ctrl
    End Function

    '''<summary>
    '''Control PolicyName.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlPolicyName() As Global.System.Web.UI.WebControls.TextBox
        ' Single-line text box for the policy name, stored in the PolicyName field, 400 pixels
        ' wide like PolicyDescription.
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.PolicyName = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PolicyName"

        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(400, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' MaxLength renders as the input's maxlength attribute, so the 50-character limit is
        ' applied by the browser. The TextBox does not shorten a longer posted value, so any
        ' server-side limit has to be checked separately.
        ctrl.MaxLength = 50

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 9161, 87, false)
        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control77.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control77() As Global.System.Web.UI.LiteralControl
        ' Closes the name row and opens the label cell of the description row. control79 emits
        ' identical markup to open the Enabled row.
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr" & _
                ">" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td style" & _
                "=""height: 35px; width: 135px;"">")

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 9248, 166, true)
        Return ctrl
    End Function

    '''<summary>
    '''Control Label3.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabel3() As Global.System.Web.UI.WebControls.Label
        ' Label for the description row, stored in Label3. It is followed by the same required
        ' marker as the name row.
        Dim ctrl As Global.System.Web.UI.WebControls.Label

        ctrl = New Global.System.Web.UI.WebControls.Label
        Me.Label3 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label3"

        ctrl.Text = "Policy Description"

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 9414, 76, false)
        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control78.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control78() As Global.System.Web.UI.LiteralControl
        ' Same asterisk and cell markup as control76, here placed after Label3 and before
        ' PolicyDescription.
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl("<span class=""requiredField"">*</span>" & vbCrLf & "                            </td>" & _
                vbCrLf & "                            <td style=""height: 35px;"">")

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 9490, 127, true)
        Return ctrl
    End Function

    '''<summary>
    '''Control PolicyDescription.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlPolicyDescription() As Global.System.Web.UI.WebControls.TextBox
        ' Description box, stored in PolicyDescription. Its width matches PolicyName, so both
        ' value columns line up at 400 pixels.
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.PolicyDescription = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PolicyDescription"

        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(400, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' A 100-character browser-side limit, twice the name's. As with PolicyName, the posted
        ' value itself is not limited by the control.
        ctrl.MaxLength = 100

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 9617, 95, false)
        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control79.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control79() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr" & _
                ">" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td style" & _
                "=""height: 35px; width: 135px;"">")

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 9712, 166, true)
        Return ctrl
    End Function

    '''<summary>
    '''Control Label2.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabel2() As Global.System.Web.UI.WebControls.Label
        ' Label for the Enabled row, stored in Label2. Unlike the two rows above it, no required
        ' marker follows it.
        Dim ctrl As Global.System.Web.UI.WebControls.Label

        ctrl = New Global.System.Web.UI.WebControls.Label
        Me.Label2 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label2"

        ctrl.Text = "Enabled"

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 9878, 65, false)
        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control80.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control80() As Global.System.Web.UI.LiteralControl
        ' Closes the label cell and opens the value cell only, without the requiredField span that
        ' control76 and control78 include.
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td style" & _
                "=""height: 35px;"">")

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 9943, 91, true)
        Return ctrl
    End Function

    '''<summary>
    '''Control Enabled.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlEnabled() As Global.System.Web.UI.WebControls.CheckBox
        ' CheckBox that sets whether the new policy is enabled, stored in the Enabled field.
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox

        ctrl = New Global.System.Web.UI.WebControls.CheckBox
        Me.Enabled = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Enabled"

        ' Checked starts true, so a new policy form opens with the box ticked. On postback the
        ' posted state replaces this starting value.
        ctrl.Checked = true
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 10034, 72, false)
        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control81.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control81() As Global.System.Web.UI.LiteralControl
        ' Closes the Enabled row, the inner table and the Policy Details fieldset, then adds a
        ' break. The cell opened in control75 stays open so the tab strip and its pages render
        ' inside it.
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr" & _
                ">" & vbCrLf & "                    </table>" & vbCrLf & "                    </fieldset>" & vbCrLf & "        " & _
                "            <br />" & vbCrLf & vbCrLf & "                    ")

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 10106, 181, true)
        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control83.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control83() As Global.Telerik.Web.UI.RadTab
        ' First of five tabs. It gets no ID and no page field, so other code reaches it only by
        ' position through RadTabStrip1.Tabs.
        Dim ctrl As Global.Telerik.Web.UI.RadTab

        ctrl = New Global.Telerik.Web.UI.RadTab
        ctrl.ApplyStyleSheetSkin(Me)

        ' As the first tab added by control82, this is the one that SelectedIndex 0 on
        ' RadTabStrip1 selects when the page is first shown.
        ctrl.Text = "User Preferences"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 10519, 57, false)
        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control84.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control84() As Global.Telerik.Web.UI.RadTab
        ' Second tab. Like the others, it is skinned before its Text is set, so the Text below
        ' wins over any skin value.
        Dim ctrl As Global.Telerik.Web.UI.RadTab

        ctrl = New Global.Telerik.Web.UI.RadTab
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "Password List Screen Options"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 10602, 69, false)
        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control85.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control85() As Global.Telerik.Web.UI.RadTab
        ' Third tab, added between the password list screen tab and the mobile tab.
        Dim ctrl As Global.Telerik.Web.UI.RadTab

        ctrl = New Global.Telerik.Web.UI.RadTab
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "Home Page Screen Options"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 10697, 65, false)
        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control86.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control86() As Global.Telerik.Web.UI.RadTab
        ' Fourth tab, covering the mobile settings.
        Dim ctrl As Global.Telerik.Web.UI.RadTab

        ctrl = New Global.Telerik.Web.UI.RadTab
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "Mobile Access Options"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 10788, 62, false)
        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control87.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control87() As Global.Telerik.Web.UI.RadTab
        ' Fifth and last tab. Its position at the end decides which page of RadMultiPage1 it
        ' opens.
        Dim ctrl As Global.Telerik.Web.UI.RadTab

        ctrl = New Global.Telerik.Web.UI.RadTab
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "Password List Options"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 10876, 62, false)
        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control82.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control82(ByVal __ctrl As Global.Telerik.Web.UI.RadTabCollection)

        ' Adds the five tabs in a fixed order. The strip is bound to RadMultiPage1 and these tabs
        ' set no page view of their own, so each tab opens the page view at its own index.
        ' Reordering these calls would pair tabs with different pages.
        Dim __ctrl1 As Global.Telerik.Web.UI.RadTab
        __ctrl1 = Me.__BuildControl__control83

        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Global.Telerik.Web.UI.RadTab
        __ctrl2 = Me.__BuildControl__control84

        __ctrl.Add(__ctrl2)

        Dim __ctrl3 As Global.Telerik.Web.UI.RadTab
        __ctrl3 = Me.__BuildControl__control85

        __ctrl.Add(__ctrl3)

        Dim __ctrl4 As Global.Telerik.Web.UI.RadTab
        __ctrl4 = Me.__BuildControl__control86

        __ctrl.Add(__ctrl4)

        Dim __ctrl5 As Global.Telerik.Web.UI.RadTab
        __ctrl5 = Me.__BuildControl__control87

        __ctrl.Add(__ctrl5)

    End Sub

    '''<summary>
    '''Control RadTabStrip1.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRadTabStrip1() As Global.Telerik.Web.UI.RadTabStrip
        ' Builds the horizontal tab strip that switches between the policy setting sections and
        ' stores it in RadTabStrip1.
        Dim ctrl As Global.Telerik.Web.UI.RadTabStrip

        ctrl = New Global.Telerik.Web.UI.RadTabStrip
        Me.RadTabStrip1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadTabStrip1"

        ctrl.Orientation = Global.Telerik.Web.UI.TabStripOrientation.HorizontalTop
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(987, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' Index 0 selects "User Preferences", the first tab that control82 adds. Because the tabs
        ' are added after this line, the index refers to the order they will have once added.
        ctrl.SelectedIndex = 0
        ' Links the strip to the multipage by its server ID, so this string must match
        ' RadMultiPage1's ID for tab clicks to change the visible page.
        ctrl.MultiPageID = "RadMultiPage1"

        ctrl.Skin = "Metro"
        ' Tab clicks do not trigger page validation, so empty required fields such as PolicyName
        ' do not stop the user from moving between tabs.
        ctrl.CausesValidation = false
        ' The tabs are added last, after the skin and the strip's own properties are set.
        Me.__BuildControl__control82(ctrl.Tabs)

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 10287, 720, false)
        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control88.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control88() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ' Outputs a newline, indentation and an HTML comment. The comment is plain page text, so
        ' it is sent to the browser as part of the markup.
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                <!-- no spaces between the tabstrip and multipage, in order to" & _
                " remove unnecessary whitespace -->" & vbCrLf & "                ")

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 11007, 132, true)
        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control89.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control89() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ' Marks the start of the User Preferences tab content with an HTML comment that is also
        ' rendered to the client.
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                <!-- Beginning of User Preferences Tab -->" & vbCrLf & "        " & _
                "        ")

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 11246, 80, true)
        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control90.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control90() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ' Opens the padded container and settings table for the User Preferences tab. It writes a
        ' header row (Setting ID, Setting, Value) and row A1, leaving A1's value cell open for the
        ' combo box that uses control91's items.
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                    <div style=""padding: 15px;"">" & vbCrLf & "            " & _
                "            " & vbCrLf & "                        Each of the options below relate to the setting" & _
                "s the users sees on their Preferences screen.<br /><br />" & vbCrLf & vbCrLf & "            " & _
                "            <table cellpadding=""0"" cellspacing=""0"" class=""mystyle"" style=""width: 100%;"">" & vbCrLf & _
                "                            <tr>" & vbCrLf & "                                <td style=""wid" & _
                "th: 60px; text-align: center;"">Setting ID</td>" & vbCrLf & "                                " & _
                "<td style=""width: 440px;"">Setting</td>" & vbCrLf & "                                <td " & _
                "style=""width: 200px;"">Value</td>" & vbCrLf & "                            </tr>" & vbCrLf & "    " & _
                "                        <tr>" & vbCrLf & "                                <td style=""text-a" & _
                "lign: center;"">A1</td>" & vbCrLf & "                                <td>" & vbCrLf & "            " & _
                "                        <div class=""SettingDescription"">Mask Password Visibility on " & _
                "Add/View/Edit Pages</div>" & vbCrLf & "                                    <i>Whether to Ma" & _
                "sk or Show passwords by default on Add/View/Edit pages</i>" & vbCrLf & "                    " & _
                "            </td>" & vbCrLf & "                                <td>" & vbCrLf & "                " & _
                "                    ")

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 11380, 1110, true)
        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control92.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control92() As Global.Telerik.Web.UI.RadComboBoxItem
        ' First choice of the A1 list. It matches the 'Ignore' option that the page instructions
        ' describe.
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "Ignore"
        ' Unlike the other two items, the Ignore choice carries an empty Value.
        ctrl.Value = ""
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 12733, 50, false)
        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control93.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control93() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Second choice of the A1 list. Code that reads the selection gets the Value string set
        ' here, not the displayed Text.
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "False"
        ctrl.Value = "True"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 12829, 53, false)
        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control94.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control94() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Third choice of the A1 list. As with control93, the item submits its Value, while users
        ' see its Text.
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "True"
        ctrl.Value = "False"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 12928, 53, false)
        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control91.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control91(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)

        ' Adds Ignore, then control93, then control94. Insertion order is display order, so Ignore
        ' sits at the top of the list.
        Dim __ctrl1 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl1 = Me.__BuildControl__control92

        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl2 = Me.__BuildControl__control93

        __ctrl.Add(__ctrl2)

        Dim __ctrl3 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl3 = Me.__BuildControl__control94

        __ctrl.Add(__ctrl3)

    End Sub


End Class
End Namespace
